Imports System.Drawing.Imaging
Imports System.Drawing.Printing

''' <summary>
''' 通知表 print pages, rendered through a PreviewPrintController (no dialog), for a class file of
''' three students in two classes: the code below the print and preview dialogs, as they run it.
''' </summary>
Public Class TuutiPrintTests

    ''' <summary>
    ''' Tuuti opened from the menu behind its check, with three students: 1 組 1-2 and 2 組 1, shown
    ''' from student 1 on.
    ''' </summary>
    Friend Shared Function NewClass() As Tuuti
        ' Opening through the menu's button runs the path a user takes, so the grids and screens
        ' exist before X is filled.
        Dim m = NewMenu()
        m.Show()
        m.通知表BT.PerformClick()
        Dim t = 中学校システム_群馬_.My.MyProject.Forms.Tuuti
        ' X is indexed by student and then by item, and rows 1 to 3 are filled below.
        Dim X As String(,) = FieldOf(t, "X").GetValue(t)
        For K = 1 To 3
            X(K, 2) = If(K < 3, "1", "2") : X(K, 3) = If(K = 2, "2", "1")
            ' Item 4 is 生徒 plus K in full-width digits, so K=3 gives 生徒３, the name the edit tests
            ' expect in grid row 2.
            X(K, 4) = "生徒" & StrConv(K.ToString, VbStrConv.Wide) : X(K, 67) = "担任" & K
            For I = 101 To 146
                ' Items 101 and 107, and every fifth item from 112 to 142, get a digit from 1 to
                ' 5, and the rest get a letter: for K=1, item 101 gets 1+(102 Mod 5)=3 and item
                ' 102 gets "ABC".Substring(103 Mod 3, 1)="B".
                X(K, I) = If(I = 101 Or I = 107 Or (I > 107 And I Mod 5 = 2), CStr(1 + (I + K) Mod 5), "ABC".Substring((I + K) Mod 3, 1))
            Next
            X(K, 465) = "20" : X(K, 467) = CStr(K)
        Next
        t.学年1TB.Text = "1"
        ' DATALOAD runs last, after X and 学年1TB are set.
        CallOn(t, "DATALOAD")
        Return t
    End Function

    Friend Shared Sub Done(t As Form)
        ' Setting the default Tuuti to Nothing makes the next NewClass build a new form; the menu
        ' is disposed as well because each NewClass makes a new one.
        t.Dispose()
        中学校システム_群馬_.My.MyProject.Forms.Tuuti = Nothing
        中学校システム_群馬_.My.MyProject.Forms.m_Menuu.Dispose()
    End Sub

    ''' <summary>Student k on the student screens, as NUD1 moves there.</summary>
    Friend Shared Sub Student(t As Tuuti, k As Integer)
        t.NUD1.Text = k.ToString
        ' Setting Text raises no key event, so the handler that moves to the student is called
        ' directly.
        CallOn(t, "NUD1_KeyUp", t.NUD1, EventArgs.Empty)
    End Sub

    ''' <summary>Shows screen n (2 表紙 ... 9 学年) as a click on its tab does.</summary>
    Friend Shared Sub Screen(t As Tuuti, tab As TabPage)
        t.TabControl1.SelectedTab = tab
        ' DoEvents lets the window messages queued by the tab change run before the test reads or
        ' prints the screen.
        Application.DoEvents()
    End Sub

    ''' <summary>The code below the preview dialog: 印刷位置LOAD and the start values, then the pages.</summary>
    Friend Shared Function Preview(t As Tuuti, doc As PrintDocument) As List(Of Byte())
        ' DBPrintDocument loads its positions with 印刷位置LOAD and any other document uses 印刷位置LOAD2,
        ' both with 1.
        If doc Is t.DBPrintDocument Then CallOn(t, "印刷位置LOAD", 1) Else CallOn(t, "印刷位置LOAD2", 1)
        ' These fields are reset before every print, so a second preview in the same test starts
        ' from the same values as the first.
        For Each f In {"COUNTNIN", "SUPERSW2", "POIP"}
            FieldOf(t, f).SetValue(t, 0)
        Next
        FieldOf(t, "PAGE").SetValue(t, 1) : FieldOf(t, "SUPERSW").SetValue(t, 1) : FieldOf(t, "クラスNO").SetValue(t, "")
        If doc Is t.DBPrintDocument2 Then FieldOf(t, "ENDP").SetValue(t, 3)
        ' A3, as the page setup dialog names it; given landscape measures because Mono's preview page
        ' takes the paper's measures as they are.
        doc.DefaultPageSettings.PaperSize = New PaperSize("A3", 1654, 1169)
        ' 1654 by 1169 are hundredths of an inch, that is 16.54 by 11.69 inches.
        Dim pc As New PreviewPrintController
        ' PreviewPrintController draws each page into an image in memory instead of sending it to
        ' a printer.
        doc.PrintController = pc
        doc.Print()
        ' Each page becomes its raw pixel bytes, so pages can be compared with Assert.Equal and
        ' their ink counted.
        Return pc.GetPreviewPageInfo().Select(Function(p) Pixels(CType(p.Image, Bitmap))).ToList()
    End Function

    Private Shared Function Pixels(b As Bitmap) As Byte()
        ' Locking as 32bppArgb gives 4 bytes a pixel whatever the image's own format, so the
        ' stride is exactly Width*4 and the array holds no padding.
        Dim d = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim a(d.Stride * d.Height - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(d.Scan0, a, 0, a.Length)
        b.UnlockBits(d)
        Return a
    End Function

    ''' <summary>The count of drawn (dark, opaque) pixels.</summary>
    Friend Shared Function Ink(p As Byte()) As Integer
        Dim n = 0
        For i = 0 To p.Length - 4 Step 4
            ' In 32bppArgb memory a pixel is stored as B, G, R, A, so i+3 is alpha and i+2 is red:
            ' opaque black (0,0,0,255) counts, while white and transparent pixels do not.
            If p(i + 3) > 128 And p(i + 2) < 128 Then n += 1
        Next
        Return n
    End Function

    <Fact>
    Public Sub Cover_shows_each_students_name_and_its_frame_and_offsets_follow_the_options()
        Dim t = NewClass()
        Screen(t, t.Tab表紙)
        ' The frame is off at first, so the framed page later differs from this one by the frame
        ' alone.
        t.表紙外枠CHB.Checked = False : t.通知表CHB.Checked = True : t.修了証CHB.Checked = True
        Dim p1 = Preview(t, t.DBPrintDocument)
        Assert.Equal(1, p1.Count)
        Assert.True(Ink(p1(0)) > 0)
        Student(t, 2)
        Dim p2 = Preview(t, t.DBPrintDocument)(0)
        ' Student 2's page differs from student 1's, so the page follows the student on screen.
        Assert.NotEqual(p1(0), p2)
        t.氏名TB.Text = ""
        ' Emptying 氏名TB lowers the ink, so the printed name comes from that box.
        Assert.True(Ink(Preview(t, t.DBPrintDocument)(0)) < Ink(p2))

        t.表紙外枠CHB.Checked = True
        Dim framed = Preview(t, t.DBPrintDocument)(0)
        ' The frame adds far more ink than the name does: more than five times the whole of
        ' student 2's page.
        Assert.True(Ink(framed) > Ink(p2) * 5)
        t.上下Num.Value = 5
        ' Setting the number writes it to the text box with one decimal, so 5 becomes "5.0".
        Assert.Equal("5.0", t.上下TB.Text)
        Dim moved = Preview(t, t.DBPrintDocument)(0)
        Assert.NotEqual(framed, moved)
        Done(t)
    End Sub

    <Fact>
    Public Sub Seals_are_printed_at_their_size_and_go_when_deleted()
        Dim t = NewClass()
        Screen(t, t.Tab表紙)
        t.表紙外枠CHB.Checked = True
        Dim plain = Preview(t, t.DBPrintDocument)(0)
        ' An all-black 40 by 40 seal makes every seal pixel count as ink, so a change in seal size
        ' shows up as a change in ink.
        Dim seal As New Bitmap(40, 40)
        Using g = Graphics.FromImage(seal)
            g.Clear(Color.Black)
        End Using
        seal.Save("seal.png", ImageFormat.Png)
        FieldOf(t, "IMGNAME1").SetValue(t, Path.GetFullPath("seal.png"))
        CallOn(t, "印鑑表示111")
        t.印鑑校長サイズTB.Text = "20"
        CallOn(t, "印鑑校長サイズTB_KeyUp", t.印鑑校長サイズTB, New KeyEventArgs(Keys.D0))
        Dim small = Preview(t, t.DBPrintDocument)(0)
        ' At size 20 the seal adds more than 1000 inked pixels, and going to 40 adds more than
        ' 1000 again.
        Assert.True(Ink(small) > Ink(plain) + 1000)
        t.印鑑校長サイズTB.Text = "40"
        CallOn(t, "印鑑校長サイズTB_KeyUp", t.印鑑校長サイズTB, New KeyEventArgs(Keys.D0))
        Assert.True(Ink(Preview(t, t.DBPrintDocument)(0)) > Ink(small) + 1000)
        t.印鑑校長左右TB.Text = "10"
        ' The same KeyUp handler takes 印鑑校長左右TB as sender and copies its text into 印鑑校長左右Num.
        CallOn(t, "印鑑校長サイズTB_KeyUp", t.印鑑校長左右TB, New KeyEventArgs(Keys.D0))
        Assert.Equal(10D, t.印鑑校長左右Num.Value)
        ' Skip(3).Take(2) reads settings indexes 3 and 4, where the size 40 and the offset 10 are
        ' expected.
        Assert.Equal({"40", "10"}, File.ReadAllLines(":\S4930\fileTyuTuutiGunma.txt").Skip(3).Take(2).ToArray())
        t.印削校長BT.PerformClick()
        ' After the seal is deleted the page matches the seal-less page byte for byte.
        Assert.Equal(plain, Preview(t, t.DBPrintDocument)(0))
        Done(t)
    End Sub

    <Fact>
    Public Sub Inside_page_shows_the_students_marks_of_the_checked_term()
        Dim t = NewClass()
        Screen(t, t.Tab出欠活動行動)
        ' With the first term unchecked, the page has its frame and name but no marks.
        t.印刷外枠CHB.Checked = True : t.印刷氏名CHB.Checked = True : t.印刷１学期CHB.Checked = False
        Dim without = Preview(t, t.DBPrintDocument)
        Assert.Equal(1, without.Count)
        t.印刷１学期CHB.Checked = True
        Dim marks = Preview(t, t.DBPrintDocument)(0)
        Assert.True(Ink(marks) > Ink(without(0)))
        ' Swapping between C and A makes sure the mark really changes, whatever NewClass put
        ' there.
        t.必観101.Text = If(t.必観101.Text = "C", "A", "C")
        Assert.NotEqual(marks, Preview(t, t.DBPrintDocument)(0))
        Done(t)
    End Sub

    <Fact>
    Public Sub Term_summary_prints_a_page_per_class_with_its_marks()
        Dim t = NewClass()
        Screen(t, t.Tab1学期成績)
        Dim pages = Preview(t, t.DBPrintDocument)
        ' The students are in 組 1 and 組 2, so the summary has two pages.
        Assert.Equal(2, pages.Count)
        t.成績1G.Item(5, 0).Value = ""
        Dim changed = Preview(t, t.DBPrintDocument)
        Assert.NotEqual(pages(0), changed(0))
        ' Row 0 is a 組 1 student, so only the first page changes and the second stays equal byte
        ' for byte.
        Assert.Equal(pages(1), changed(1))
        Done(t)
    End Sub

    <Fact>
    Public Sub Strips_hold_each_students_marks_and_follow_the_strip_width()
        Dim t = NewClass()
        Screen(t, t.Tab1学期成績)
        Dim strips = Preview(t, t.DBPrintDocument2)
        Assert.Equal(1, strips.Count)
        ' Row 2 is the 組 2 student, and blanking one of its marks removes ink from the single
        ' strip page.
        t.成績1G.Item(5, 2).Value = ""
        Dim less = Preview(t, t.DBPrintDocument2)(0)
        Assert.True(Ink(less) < Ink(strips(0)))
        ' 横切寸法 holds a string, and "20" changes the drawn layout.
        FieldOf(t, "横切寸法").SetValue(t, "20")
        Assert.NotEqual(less, Preview(t, t.DBPrintDocument2)(0))
        ' 切貼印刷 of students 2 to 3 starts at student 2
        Dim doc = t.DBPrintDocument2
        ' Unlike Preview, this takes the A3 size from the printer's own list, as a real print
        ' does.
        doc.DefaultPageSettings.PaperSize = doc.PrinterSettings.PaperSizes.Cast(Of PaperSize).First(Function(p) p.PaperName = "A3")
        doc.PrinterSettings.PrintRange = PrintRange.SomePages : doc.PrinterSettings.FromPage = 2 : doc.PrinterSettings.ToPage = 3
        Dim first = 0
        AddHandler doc.BeginPrint, Sub(s, e)
                                       ' COUNTNIN is read at BeginPrint and the job is cancelled
                                       ' there, so no page is drawn; a reading of 2 means the job
                                       ' starts after student 1.
                                       first = FieldOf(t, "COUNTNIN").GetValue(t) + 1
                                       e.Cancel = True
                                   End Sub
        Answered(Sub() t.切貼印刷B.PerformClick())
        Assert.Equal(2, first)
        Done(t)
    End Sub

    <Fact>
    Public Sub Printing_the_covers_puts_a_pdf_in_the_printers_folder()
        Dim t = NewClass()
        Screen(t, t.Tab表紙)
        t.通知表CHB.Checked = True
        ' start is taken a second early so that a PDF stamped in the same second as the print
        ' still counts.
        Dim start = Date.Now.AddSeconds(-1)
        CallOn(t, "印刷位置LOAD", 1)
        Dim doc = t.DBPrintDocument
        ' What the page setup dialog does when A3 is chosen there.
        doc.DefaultPageSettings.PaperSize = doc.PrinterSettings.PaperSizes.Cast(Of PaperSize).First(Function(p) p.PaperName = "A3")
        FieldOf(t, "KNN").SetValue(t, 1) : FieldOf(t, "ENDP").SetValue(t, 2)
        ' StandardPrintController sends the pages to the printer instead of to images.
        doc.PrintController = New StandardPrintController
        doc.Print()
        Dim found = PrintedPdf(start)
        Assert.NotNull(found)
        ' Code page 28591 maps each byte to one character, so the PDF's binary bytes read without
        ' loss; "/Count 2" is the page count in the PDF's page tree, expected here with ENDP set
        ' to 2.
        Assert.Contains("/Count 2", File.ReadAllText(found.FullName, Text.Encoding.GetEncoding(28591)))
        Done(t)
    End Sub
End Class
