Imports System.Drawing.Printing
Imports 中学校システム_群馬_

''' <summary>Issue 5: the 調査書 sheet printed and previewed, one page a student.</summary>
Public Class ChousaPrintTests

    ''' <summary>
    ''' One 受検種別 for each of the five students, in order. 前期 appears twice, so its filter should
    ''' give two pages and every other kind one.
    ''' </summary>
    Private Shared ReadOnly Kinds As String() = {"前期", "後期", "中高", "２次", "前期"}

    ''' <summary>Chousa behind the check, with the seal of the settings file and a class of five students.</summary>
    Private Shared Function OpenClass(ByRef m As MenuuBehindCheck) As Chousa
        ' Each call gets a fresh working folder and a new menu, and 調査DEMO is set to 0 before
        ' Chousa opens.
        m = NewMenu()
        m.調査DEMO = 0
        ' A solid black 40×40 PNG makes the seal easy to find by counting dark pixels, as the 職印
        ' check in the preview test does.
        Dim png = Path.Combine(Environment.CurrentDirectory, "seal.png")
        Using b As New Bitmap(40, 40), g = Graphics.FromImage(b)
            g.Clear(Color.Black)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Directory.CreateDirectory(":\S4930")
        ' The seal path is index 2 and its size "20" is index 3, and the four "0.0" lines keep
        ' text and seal unshifted. Later tests read back indices 2, 3 and 12 after edits.
        File.WriteAllLines(":\S4930\filegun1.txt", {"", "", png, "20", "0.0", "0.0", "0.0", "0.0", "8", "8", "8", "8", "0", "0", "1"})
        中学校システム_群馬_.My.MyProject.Forms.Chousa = Nothing
        ' The menu must be showing before its 調査書 button is clicked. The click opens Chousa, which
        ' is then read back as the default instance.
        m.Show()
        m.調査書BT.PerformClick()
        Dim c = 中学校システム_群馬_.My.MyProject.Forms.Chousa
        For k = 1 To 5
            ' Row k gets "1", the number k and a full-width name, then its kind at 11 and k at 44.
            ' Because the names differ, each page can be told apart.
            c.X(k, 1) = "1" : c.X(k, 2) = k.ToString : c.X(k, 3) = "生徒" & StrConv(k.ToString, VbStrConv.Wide)
            c.X(k, 11) = Kinds(k - 1) : c.X(k, 44) = k.ToString
        Next
        ' DATALOAD runs after the rows are filled, so the screen starts from this data and not
        ' from what the form loaded.
        CallOn(c, "DATALOAD")
        Return c
    End Function

    Private Shared Function Render(c As Chousa, pc As PreviewPrintController) As Bitmap()
        ' Print runs through whichever controller is given. A PreviewPrintController keeps each
        ' page as an Image, which is copied into a Bitmap so GetPixel can read it.
        c.DBPrintDocument.PrintController = pc
        c.DBPrintDocument.Print()
        Return pc.GetPreviewPageInfo().Select(Function(p) New Bitmap(p.Image)).ToArray()
    End Function

    ''' <summary>The preview of student n, as PreviewTSMI shows it (the code below its dialog).</summary>
    Private Shared Function Preview(c As Chousa, n As Integer) As Bitmap
        c.NUD1.Text = n.ToString
        ' Setting NUD1's text and invoking 生徒移動 by reflection moves the form to student n, just as
        ' the number box's own event would.
        CallOn(c, "生徒移動", c.NUD1, EventArgs.Empty)
        ' 全員 together with 印刷位置LOAD(1) repeats the set-up the preview path makes. Assert.Single
        ' then requires exactly one page for the shown student.
        c.RDB印種 = "全員"
        CallOn(c, "印刷位置LOAD", 1)
        Dim pages = Render(c, New PreviewPrintController())
        Assert.Single(pages)
        Return pages(0)
    End Function

    ''' <summary>Prints students 1 to 5 of a kind as PRIN1 goes on below its dialogs.</summary>
    Private Shared Function PrintKind(c As Chousa, kind As String, pc As PrintController) As Bitmap()
        c.RDB印種 = kind
        ' 種別枚数 is how many students share the kind. It is 0 for 全員, 2 for 前期 and 1 for 後期, 中高 or
        ' ２次.
        c.種別枚数 = If(kind = "全員", 0, Kinds.Count(Function(s) s = kind))
        ' The counters are reset on every call, because the filter test prints five times on the
        ' same form.
        c.SYUS = 0 : c.KNN = 1 : c.ENDP = 5 : c.page = 1
        CallOn(c, "印刷位置LOAD", 1)
        ' A preview controller hands the pages back. Any other controller, such as
        ' StandardPrintController, sends the job to the printer, and Nothing is returned.
        If TypeOf pc Is PreviewPrintController Then Return Render(c, pc)
        c.DBPrintDocument.PrintController = pc
        c.DBPrintDocument.Print()
        Return Nothing
    End Function

    ''' <summary>The pixels of a part of the page, in 1/100 inch.</summary>
    Private Shared Function Part(b As Bitmap, x As Integer, y As Integer, w As Integer, h As Integer) As Integer()
        ' The values are ARGB integers in row-major order, so Assert.Equal on two Parts compares
        ' the rectangles pixel by pixel.
        Dim p As New List(Of Integer)
        For j = y To y + h - 1
            For i = x To x + w - 1
                p.Add(b.GetPixel(i, j).ToArgb())
            Next
        Next
        Return p.ToArray()
    End Function

    Private Shared Function Ink(b As Bitmap, x As Integer, y As Integer, w As Integer, h As Integer) As Integer
        ' This counts pixels whose brightness is under 0.5. For example, a 30×30 box gives between
        ' 0 and 900, and the tests compare that count with thresholds.
        Return Part(b, x, y, w, h).Count(Function(v) Color.FromArgb(v).GetBrightness() < 0.5)
    End Function

    ''' <summary>The centre of the pixels where two pages differ.</summary>
    Private Shared Function Spot(a As Bitmap, b As Bitmap) As PointF
        ' The coordinates of every pixel that differs are summed and averaged, so both bitmaps
        ' must be the same size. Comparing a page with and without one item isolates that item.
        Dim sx, sy, n As Double
        For j = 0 To a.Height - 1
            For i = 0 To a.Width - 1
                If a.GetPixel(i, j) <> b.GetPixel(i, j) Then sx += i : sy += j : n += 1
            Next
        Next
        ' With no differing pixel, the division below would be by zero, so the assertion stops
        ' here instead.
        Assert.True(n > 0)
        Return New PointF(CSng(sx / n), CSng(sy / n))
    End Function

    ''' <summary>The name's place on a sheet with no offset.</summary>
    Private Shared Function NameOf_(b As Bitmap) As Integer()
        ' The name sits in the box 170×40 from (70, 35). This holds only while the offsets stay at
        ' the 0.0 written by OpenClass.
        Return Part(b, 70, 35, 170, 40)
    End Function

    <Fact>
    Public Sub The_preview_shows_each_student_on_one_page_with_name_marks_and_seal()
        Dim m As MenuuBehindCheck = Nothing
        Dim c = OpenClass(m)
        ' Two students' previews are compared. Their names differ, so the name areas must differ
        ' too, while each page still has ink in the name, grade and seal areas.
        Dim p1 = Preview(c, 1), p2 = Preview(c, 2)
        Assert.NotEqual(NameOf_(p1), NameOf_(p2))
        For Each p In {p1, p2}
            Assert.True(Ink(p, 70, 35, 170, 40) > 20)      ' 氏名
            ' A 30×30 box with more than 5 dark pixels shows that a grade was drawn.
            Assert.True(Ink(p, 160, 200, 30, 30) > 5)      ' 1年 国語 評定
            ' A threshold of 1000 out of 6400 pixels needs a large solid mark, such as the black
            ' seal.
            Assert.True(Ink(p, 560, 930, 80, 80) > 1000)   ' 職印
        Next
        ' Column 44 of X is headed 1年 国語 評定 and was set to k, so this area must differ between
        ' students 1 and 2.
        Assert.NotEqual(Part(p1, 160, 200, 30, 30), Part(p2, 160, 200, 30, 30))
        c.Dispose()
        m.Dispose()
    End Sub
    <Fact>
    Public Sub Printing_the_class_writes_a_PDF_on_the_stand_in_printer()
        Dim m As MenuuBehindCheck = Nothing
        Dim c = OpenClass(m)
        ' Going one second back keeps a PDF written during this same second inside the
        ' LastWriteTime filter.
        Dim start = Date.Now.AddSeconds(-1)
        PrintKind(c, "全員", New StandardPrintController())
        Dim pdf = PrintedPdf(start)
        Assert.NotNull(pdf)
        ' A PDF file starts with %PDF, so the first four characters show a real document came out.
        Assert.StartsWith("%PDF", File.ReadAllText(pdf.FullName).Substring(0, 4))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_filters_print_only_the_students_of_their_kind()
        Dim m As MenuuBehindCheck = Nothing
        Dim c = OpenClass(m)
        ' Under 全員 the five students give five pages, and their name areas become the reference
        ' list.
        Dim all = PrintKind(c, "全員", New PaperlessController())
        Assert.Equal(5, all.Length)
        Dim names = all.Select(Function(p) NameOf_(p)).ToList()
        For Each kind In {"前期", "後期", "中高", "２次"}
            Dim pages = PrintKind(c, kind, New PaperlessController())
            Dim want = Enumerable.Range(0, 5).Where(Function(k) Kinds(k) = kind).ToArray()
            ' Each filtered page is matched to a 全員 page by its name pixels. For example, 前期 must
            ' give indices {0, 4} and 後期 {1}.
            Assert.Equal(want, pages.Select(Function(p) names.FindIndex(Function(n) n.SequenceEqual(NameOf_(p)))).ToArray())
        Next
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_offsets_move_the_text_and_the_seal_and_the_form_number_can_be_left_out()
        Dim m As MenuuBehindCheck = Nothing
        Dim c = OpenClass(m)
        Dim named = Preview(c, 1)
        c.氏名.Text = ""
        Dim unnamed = Preview(c, 1)
        ' Comparing the named and unnamed previews gives the centre of the name text alone.
        Dim name0 = Spot(named, unnamed)
        ' 20 mm down and right: 78.7 of 1/100 inch.
        c.上下Num.Value = -20
        c.左右Num.Value = 20
        Assert.Equal({"-20.0", "20.0"}, {c.上下TB.Text, c.左右TB.Text})
        Dim unnamed1 = Preview(c, 1)
        c.氏名.Text = "生徒１"
        Dim name1 = Spot(Preview(c, 1), unnamed1)
        ' The window from 77 to 80 leaves room on either side of 78.7 for pixel rounding.
        Assert.InRange(name1.X - name0.X, 77, 80)
        Assert.InRange(name1.Y - name0.Y, 77, 80)
        ' The seal: 5 mm right and up, larger, then deleted.
        Dim sealed0 = Preview(c, 1)
        ' Positive 印鑑上下 moves the seal up, which is why seal0.Y − seal1.Y is checked below. Since
        ' 5 mm ≈ 19.7 hundredths, the window is 18–21.
        c.印鑑左右Num.Value = 5
        c.印鑑上下Num.Value = 5
        Assert.Equal({"5.0", "5.0"}, {c.IMGSAYUU, c.IMGUESITA})
        Dim sealed1 = Preview(c, 1)
        ' Its size, typed in 印鑑TB2, is kept in the settings file.
        c.印鑑TB2.Text = "40"
        ' The handler is invoked directly with a key event. A size of 40 doubles the 20 in the
        ' settings, so the 200×200 area must hold more than three times the ink.
        CallOn(c, "印鑑TB2_TextChanged", c.印鑑TB2, New KeyEventArgs(Keys.D0))
        Assert.Equal("40", File.ReadAllLines(":\S4930\filegun1.txt")(3))
        Assert.True(Ink(Preview(c, 1), 600, 940, 200, 200) > 3 * Ink(sealed1, 600, 940, 200, 200))
        ' Deleting the seal empties its path, which is index 2 of the settings file.
        c.印鑑削除BT.PerformClick()
        Dim bare = Preview(c, 1)
        ' Comparing each seal page with the seal-free page locates that seal's centre, and the
        ' difference between the two centres is the move.
        Dim seal0 = Spot(sealed0, bare), seal1 = Spot(sealed1, bare)
        Assert.InRange(seal1.X - seal0.X, 18, 21)
        Assert.InRange(seal0.Y - seal1.Y, 18, 21)
        Assert.Equal("", File.ReadAllLines(":\S4930\filegun1.txt")(2))
        ' 様式CHB leaves the form number out, and the settings file keeps it.
        Assert.True(Ink(bare, 45, 30, 125, 19) > 20)
        c.様式CHB.Checked = True
        Assert.Equal(0, Ink(Preview(c, 1), 45, 30, 125, 19))
        Assert.Equal("1", File.ReadAllLines(":\S4930\filegun1.txt")(12))
        c.Dispose()
        m.Dispose()
    End Sub
End Class
