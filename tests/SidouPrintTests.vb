Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class SidouPrintTests

    ''' <summary>Sidou opened as the menu opens it, with a class of two students on the 学籍 screen.</summary>
    Private Shared Function OpenClass(m As MenuuBehindCheck) As Sidou
        m.Show()
        CallOn(m, "BC2", m.指導要録BT, EventArgs.Empty)
        Dim s = 中学校システム_群馬_.My.MyProject.Forms.Sidou
        ' X is filled directly and DATALOAD then puts it on the screens; only rows 1 and 2 get
        ' data.
        Dim x = CType(FieldOf(s, "X").GetValue(s), String(,))
        For k = 1 To 2
            x(k, 2) = If(k = 1, "上野一郎", "高崎花子")   ' name
            x(k, 4) = "1" : x(k, 5) = k.ToString           ' 1年 class and number
            x(k, 10) = If(k = 1, "男", "女")
            x(k, 17) = "前橋市 大手町一丁目"
            x(k, 101) = "A" : x(k, 102) = "B" : x(k, 141) = "5"   ' 1年 marks
            x(k, 419) = "○" : x(k, 449) = "明るく元気" : x(k, 467) = "200"
        Next
        FieldOf(s, "KN").SetValue(s, 1)
        CallOn(s, "DATALOAD")
        Return s
    End Function

    Private Shared Sub Screen(s As Sidou, sw As Integer)
        ' Only the field changes, not the selected tab, so the chosen sheet is drawn while the
        ' form stays where it is.
        FieldOf(s, "画面SW").SetValue(s, sw)
    End Sub

    ''' <summary>The pages that one run of DBPrintDocument draws (preview or paperless print).</summary>
    Private Shared Function Pages(s As Sidou, Optional preview As Boolean = True) As Bitmap()
        ' PaperlessController is held as a PreviewPrintController, so both kinds keep the pages in
        ' memory for GetPreviewPageInfo.
        Dim pc As PreviewPrintController = If(preview, New PreviewPrintController(), New PaperlessController())
        s.DBPrintDocument.PrintController = pc
        s.DBPrintDocument.Print()
        Return pc.GetPreviewPageInfo().Select(Function(p)
                                                   ' Each page is drawn onto a white bitmap first.
                                                   ' Transparent pixels have a low byte of 0 and would
                                                   ' otherwise count as ink.
                                                   Dim b As New Bitmap(p.Image.Width, p.Image.Height)
                                                   Using g = Graphics.FromImage(b)
                                                       g.Clear(Color.White)
                                                       g.DrawImage(p.Image, 0, 0, b.Width, b.Height)
                                                   End Using
                                                   Return b
                                               End Function).ToArray()
    End Function

    ''' <summary>The number of dark pixels, and the last row that has one.</summary>
    Private Shared Function Ink(b As Bitmap, Optional ByRef bottom As Integer = 0) As Integer
        Dim d = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        ' At 32 bits a pixel is one Integer, so stride × height ÷ 4 Integers cover the whole
        ' locked image, padding included.
        Dim px(d.Stride * b.Height \ 4 - 1) As Integer
        Marshal.Copy(d.Scan0, px, 0, px.Length)
        b.UnlockBits(d)
        Dim n = 0
        For i = 0 To px.Length - 1
            ' The low byte of a Format32bppArgb pixel is blue; a value below 128 counts as ink, so
            ' black counts and white does not.
            If (px(i) And &HFF) < 128 Then
                n += 1
                ' Row = index ÷ (stride ÷ 4): with a stride of 400 bytes, index 250 is in row 2.
                ' bottom keeps the caller's value when no pixel is dark.
                bottom = i \ (d.Stride \ 4)
            End If
        Next
        Return n
    End Function

    Private Shared Function InkOf(s As Sidou, kn As Integer) As Integer
        FieldOf(s, "KN").SetValue(s, kn)
        Dim p = Pages(s)
        ' Every check made through InkOf expects exactly one page.
        Assert.Single(p)
        Return Ink(p(0))
    End Function

    <Fact>
    Public Sub Preview_draws_each_sheet_of_the_student_on_view_with_the_data_and_the_seals()
        Dim m = NewMenu()
        Dim s = OpenClass(m)
        s.印刷外枠CHB.Checked = True
        s.印刷１年CHB.Checked = True : s.印刷１年表CHB.Checked = True : s.印刷１年裏CHB.Checked = True
        CallOn(s, "印刷位置LOAD", 1)
        Assert.Equal("学籍の記録", s.DBPrintDocument.DocumentName)
        For Each sw In {2, 3, 4}
            Screen(s, sw)
            ' Row 3 of X holds no data, so KN at 3 draws only the frame; KN at 2 must add the
            ' second student's text.
            Dim frameOnly = InkOf(s, 3)
            Assert.True(frameOnly > 1000, "sheet " & sw & " has its frame")
            Assert.True(InkOf(s, 2) > frameOnly, "sheet " & sw & " shows the student's data")
        Next
        ' a seal of 1年 校長 on 様式1
        Screen(s, 2)
        Dim before = InkOf(s, 2)
        Dim seal = Path.GetFullPath("seal.png")
        ' A solid black 40 × 40 image makes any drawn seal add many dark pixels.
        Using b As New Bitmap(40, 40)
            Using g = Graphics.FromImage(b) : g.Clear(Color.Black) : End Using
            b.Save(seal)
        End Using
        FieldOf(s, "IMGNAME1").SetValue(s, seal)
        FieldOf(s, "IMGBIG1").SetValue(s, "30")
        CallOn(s, "印鑑表示111")
        ' IMGNAME1 and IMGBIG1 are set before 印鑑表示111, and the seal must add more than 500 dark
        ' pixels.
        Assert.True(InkOf(s, 2) > before + 500)
        ' deleted, it is drawn no more
        CallOn(s, "印削BT_Click", s.印削校１年BT, EventArgs.Empty)
        Assert.Null(s.印鑑校１年PB.Image)
        Assert.Equal("", s.印鑑校１年TB.Text)
        ' After deletion the page matches the seal-less count exactly.
        Assert.Equal(before, InkOf(s, 2))
        s.Dispose() : m.Dispose()
    End Sub

    <Fact>
    Public Sub Print_gives_a_page_a_student_and_表_with_裏_when_印刷選択_says_so()
        Dim m = NewMenu()
        ' the settings file asks for 表 and 裏 together
        Directory.CreateDirectory(":\S4930")
        File.WriteAllLines(":\S4930\fileTyuGakuDormevoSidou.txt", Enumerable.Repeat("", 54).Concat({"1"}))
        Dim s = OpenClass(m)
        Assert.Equal(1, s.印刷選択BT.SelectedIndex)
        Screen(s, 3)
        FieldOf(s, "KNN").SetValue(s, 1) : FieldOf(s, "ENDP").SetValue(s, 2)
        ' On sheet 3 with choice 1, two students give 2 × 2 = 4 pages, and 画面SW is back at 3 after
        ' the run.
        Assert.Equal(4, Pages(s, False).Length)
        Assert.Equal(3, FieldOf(s, "画面SW").GetValue(s))
        s.印刷選択BT.SelectedIndex = 0
        ' KNN and ENDP are set again before each run.
        FieldOf(s, "KNN").SetValue(s, 1) : FieldOf(s, "ENDP").SetValue(s, 2)
        ' Choice 0 gives one page per student.
        Assert.Equal(2, Pages(s, False).Length)
        ' on 学籍 the choice adds no page
        Screen(s, 2)
        s.印刷選択BT.SelectedIndex = 1
        FieldOf(s, "KNN").SetValue(s, 1) : FieldOf(s, "ENDP").SetValue(s, 2)
        Assert.Equal(2, Pages(s, False).Length)
        ' the choice is kept in the settings file
        CallOn(s, "情報保管")
        Assert.Equal("1", File.ReadAllLines(":\S4930\fileTyuGakuDormevoSidou.txt")(54))
        s.Dispose() : m.Dispose()
    End Sub

    <Fact>
    Public Sub Print_to_the_printer_writes_a_PDF()
        Dim m = NewMenu()
        Dim s = OpenClass(m)
        ' Starting one second before now lets a PDF stamped in the same second still be found.
        Dim start = Date.Now.AddSeconds(-1)
        Screen(s, 2)
        FieldOf(s, "KNN").SetValue(s, 1) : FieldOf(s, "ENDP").SetValue(s, 2)
        s.DBPrintDocument.PrintController = New StandardPrintController()
        s.DBPrintDocument.Print()
        Dim found = PrintedPdf(start)
        Assert.NotNull(found)
        ' Code page 28591 maps each byte to one character, so the PDF can be searched as text;
        ' /Count 2 means two pages, one per student.
        Assert.Contains("/Count 2", File.ReadAllText(found.FullName, Text.Encoding.GetEncoding(28591)))
        s.Dispose() : m.Dispose()
    End Sub

    <Fact>
    Public Sub Print_options_and_offsets_change_what_is_drawn()
        Dim m = NewMenu()
        Dim s = OpenClass(m)
        Screen(s, 2)
        s.印刷外枠CHB.Checked = True
        s.印刷１年CHB.Checked = True
        Dim bottom0, bottom1 As Integer
        Dim framed = Ink(Pages(s)(0), bottom0)
        ' the spinner writes the offset box that print reads: 5 mm up
        s.上下Num.Value = 5
        ' The spinner writes one decimal place into the box.
        Assert.Equal("5.0", s.上下TB.Text)
        Ink(Pages(s)(0), bottom1)
        ' A 5 mm shift must lift the lowest dark row by more than 10 pixels.
        Assert.True(bottom1 < bottom0 - 10, "moved up from " & bottom0 & " to " & bottom1)
        CallOn(s, "情報保管")
        Assert.Equal("5.0", File.ReadAllLines(":\S4930\fileTyuGakuDormevoSidou.txt")(46))
        ' the frame box goes with its two siblings
        s.印刷外枠CHB.Checked = False
        Assert.False(s.印刷外枠3CHB.Checked)
        ' Without the frame, the page has less than half the ink.
        Assert.True(Ink(Pages(s)(0)) < framed \ 2)
        ' a seal's size, typed, is kept and printed
        Dim seal = Path.GetFullPath("seal.png")
        Using b As New Bitmap(40, 40)
            Using g = Graphics.FromImage(b) : g.Clear(Color.Black) : End Using
            b.Save(seal)
        End Using
        FieldOf(s, "IMGNAME1").SetValue(s, seal)
        CallOn(s, "印鑑表示111")
        s.印鑑校サイズ１年TB.Text = "20"
        ' Setting Text alone is not enough; the KeyUp handler is what reads the box.
        CallOn(s, "位置TB_KeyUp", s.印鑑校サイズ１年TB, New KeyEventArgs(Keys.D0))
        Dim small = Ink(Pages(s)(0))
        s.印鑑校サイズ１年TB.Text = "40"
        CallOn(s, "位置TB_KeyUp", s.印鑑校サイズ１年TB, New KeyEventArgs(Keys.D0))
        Assert.True(Ink(Pages(s)(0)) > small + 300)
        Assert.Equal("40", File.ReadAllLines(":\S4930\fileTyuGakuDormevoSidou.txt")(3))
        ' a size for the student's text: the code that print reads follows the choice
        Dim x = CType(FieldOf(s, "X").GetValue(s), String(,))
        s.RBT17.Checked = True : s.RBT74.Checked = True : s.RBT410.Checked = True
        ' Each chosen button writes a code into a field of student 1: RBT17, RBT74 and RBT410 give
        ' 78, 88 and 10 in fields 545, 546 and 548, and RBT71 then replaces 78 with 77.
        Assert.Equal({"78", "88", "10"}, {x(1, 545), x(1, 546), x(1, 548)})
        s.RBT71.Checked = True
        Assert.Equal("77", x(1, 545))
        s.Dispose() : m.Dispose()
    End Sub
End Class
