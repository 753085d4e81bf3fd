Imports System.Drawing.Printing
Imports 中学校システム_群馬_.My

''' <summary>
''' The 高校出願 sheet (Form1), with class files (.gun) written in Chousa's MYSAVE format:
''' 個人データ, the count, then per student 300 quoted fields and an ESC line, CRLF.
''' </summary>
Public Class Form1Tests

    Private Const Settings As String = ":\S4930\GUNMA.txt"

    ''' <summary>A student's 300 fields: 3 氏名, 10 課程, 11 受検種別, 12 志望校, then column/value pairs.</summary>
    Private Shared Function Pupil(name As String, round As String, school As String, ParamArray more() As Object) As String()
        Dim f(300) As String
        ' Index 0 is left unused, so field numbers match 1 to 300, and every field starts as "".
        For i = 1 To 300 : f(i) = "" : Next
        ' Fields 5 and 10 get defaults that more can override.
        f(3) = name : f(5) = "男" : f(10) = "全日制" : f(11) = round : f(12) = school
        ' more alternates a field number and a value. For example, 36 followed by "前橋市1,2" sets
        ' field 36.
        For i = 0 To more.Length - 1 Step 2
            f(more(i)) = more(i + 1)
        Next
        Return f
    End Function

    Private Shared Function WriteGun(name As String, ParamArray pupils()() As String) As String
        Dim path = IO.Path.GetFullPath(name)
        ' Default encoding and CRLF match what Chousa writes. Each field is quoted on its own
        ' line, and a Chr(27) line closes the student.
        Using w As New StreamWriter(path, False, Text.Encoding.Default)
            w.NewLine = vbCrLf
            w.WriteLine("個人データ")
            w.WriteLine(pupils.Length)
            For Each p In pupils
                For i = 1 To 300 : w.WriteLine("""" & p(i) & """") : Next
                w.WriteLine(Chr(27))
            Next
        End Using
        Return path
    End Function

    ''' <summary>
    ''' A fresh working folder and Chousa opened from the menu, with a setup file (school 桜, high
    ''' schools 前橋 and 高崎) opened as its Load opens the last one.
    ''' </summary>
    Private Shared Function OpenChousa() As Chousa
        Dim m = NewMenu()
        MyProject.Forms.Chousa = Nothing
        m.Show()
        m.調査書BT.PerformClick()
        Dim c = MyProject.Forms.Chousa
        ' After 68 header lines come 1100 school lines, with entries only at 0 and 11. The sheet
        ' therefore lists exactly 前橋 and 高崎.
        Dim schools = Enumerable.Repeat("", 1100).ToArray()
        schools(0) = "前橋" : schools(11) = "高崎"
        c.FileName1 = IO.Path.GetFullPath("学校.syo")
        File.WriteAllLines(c.FileName1, {"初期登録", "桜", "山田 一郎"}.Concat(Enumerable.Repeat("", 65)).Concat(schools))
        ' FILEOPEN reads a setup file when 画面SW is 1, and 2 is then restored as on the 個人調査書
        ' screen.
        c.画面SW = 1 : c.FileName = c.FileName1
        CallOn(c, "FILEOPEN")
        c.画面SW = 2
        Return c
    End Function

    ''' <summary>Chousa's 学習 menu item: Chousa hides and the sheet shows.</summary>
    Private Shared Function OpenSheet(Optional c As Chousa = Nothing) As Form1
        If c Is Nothing Then c = OpenChousa()
        ' The menu item hides Chousa and shows Form1's default instance, which is read back
        ' through My.Forms.
        CallOn(c, "学習ToolStripMenuItem_Click", c, EventArgs.Empty)
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>What tori does once its dialog gave a file: the slot, GUNMA.txt, then TORIKOMI.</summary>
    Private Shared Sub LoadSlots(f As Form1, ParamArray files() As String)
        ' FILEN counts from 1. 情報保管(0) writes the slots to GUNMA.txt, and TORIKOMI then loads
        ' them.
        For n = 1 To files.Length
            f.FILEN(n) = files(n - 1)
        Next
        CallOn(f, "情報保管", 0)
        CallOn(f, "TORIKOMI")
    End Sub

    Private Shared Function TwoClasses() As String()
        ' There are five pupils in two files. 井上's school has a full-width space, 江口 has a comma
        ' address at 36 and a two-line field at 273, and 大野 is 第２次.
        Return {WriteGun("1組.gun",
                         Pupil("青木", "前期", "前橋"),
                         Pupil("井上", "後期", "前　橋"),
                         Pupil("上田", "前期", "高崎")),
                WriteGun("2組.gun",
                         Pupil("江口", "前期", "前橋", 36, "前橋市1,2", 273, "参考" & vbCrLf & "事項"),
                         Pupil("大野", "第２次", "前橋"))}
    End Function

    Private Shared Sub Tick(f As Form1, box As CheckBox, handler As String)
        ' This checks the box and then calls its mouse handler, the way a click reaches it.
        box.Checked = True
        CallOn(f, handler, box, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Shared Function Render(doc As PrintDocument) As Image()
        Dim pc As New PreviewPrintController()
        doc.PrintController = pc
        doc.Print()
        Return pc.GetPreviewPageInfo().Select(Function(p) p.Image).ToArray()
    End Function

    Private Shared Function Pixels(img As Image) As Byte()
        ' The page is encoded as PNG bytes, so two renders can be compared by content with
        ' Assert.Equal.
        Using b As New Bitmap(img), ms As New MemoryStream()
            b.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Sub Done(f As Form1)
        ' Disposing all three default forms keeps the next test from meeting this one's.
        f.Dispose()
        MyProject.Forms.Chousa.Dispose()
        MyProject.Forms.Menuu.Dispose()
    End Sub

    <Fact>
    Public Sub The_sheet_opens_from_Chousa_with_its_high_schools_and_goes_back()
        Dim c = OpenChousa()
        Dim f = OpenSheet(c)
        Assert.False(c.Visible)
        Assert.True(f.Visible)
        Assert.Equal({"前橋", "高崎"}, f.CB高校名.Items.Cast(Of String)().ToArray())
        ' Back hides the sheet and shows Chousa again.
        f.BackToolStripButton.PerformClick()
        Assert.False(f.Visible)
        Assert.True(c.Visible)
        Done(f)
    End Sub

    <Fact>
    Public Sub Two_class_files_load_into_slots_and_clearing_one_recounts()
        Dim f = OpenSheet()
        Dim files = TwoClasses()
        LoadSlots(f, files)
        ' Three pupils plus two gives 5, with 大野 last at row 5, and GUNMA's first two lines are
        ' the slot paths.
        Assert.Equal("5", f.TB全人数.Text)
        Assert.Equal("大野", f.XX(5, 3))
        Assert.Equal(files, File.ReadAllLines(Settings).Take(2).ToArray())
        f.BT取消1.PerformClick()
        Assert.Equal("2", f.TB全人数.Text)
        Assert.Equal("江口", f.XX(1, 3))
        Assert.Equal("", File.ReadAllLines(Settings)(0))
        Done(f)
    End Sub

    <Fact>
    Public Sub A_class_file_cut_off_inside_a_field_loads_up_to_there()
        Assert.True(Ends(Sub()
                             Dim f = OpenSheet()
                             Dim files = TwoClasses()
                             ' The second file stops right after 大野, in the middle of a field. The
                             ' students before the cut still load, so 江口 is fourth.
                             CutOffAfter(files(1), "大野")
                             LoadSlots(f, files)
                             Assert.Equal("江口", f.XX(4, 3))
                             Done(f)
                         End Sub))
    End Sub

    <Fact>
    Public Sub Applicants_are_chosen_by_school_and_round_or_all()
        Dim f = OpenSheet()
        LoadSlots(f, TwoClasses())
        f.CB高校名.Text = "前橋"
        ' Nobody is chosen until a round is ticked.
        Assert.Equal("0", f.TB該当者.Text)
        Tick(f, f.CheckBox前期, "ChB前期")
        ' 前期 at 前橋 picks rows 1 and 4, 青木 and 江口, because 上田's school is 高崎 and 大野 is 第２次. Column
        ' 0 marks the chosen rows.
        Assert.Equal("2", f.TB該当者.Text)
        Assert.Equal({"1", "", "", "1", ""}, Enumerable.Range(1, 5).Select(Function(k) f.XX(k, 0)).ToArray())
        ' Adding 後期 brings in 井上, whose school with a full-width space still matches, making 3.
        Tick(f, f.CheckBox後期, "ChB後期")
        Assert.Equal("3", f.TB該当者.Text)
        ' 全員 takes all 5, empties the school box and hides the round boxes.
        f.CheckBox全員.Checked = True
        CallOn(f, "ChB全員", f.CheckBox全員, EventArgs.Empty)
        Assert.Equal("5", f.TB該当者.Text)
        Assert.Equal("", f.CB高校名.Text)
        Assert.False(f.CheckBox前期.Visible)
        Done(f)
    End Sub

    <Fact>
    Public Sub Date_and_seal_are_kept_in_GUNMA_txt()
        Dim c = OpenChousa()
        Dim seal = IO.Path.GetFullPath("inkan.png")
        Using b As New Bitmap(20, 20)
            b.Save(seal, Imaging.ImageFormat.Png)
        End Using
        File.WriteAllLines(Settings, Enumerable.Repeat("", 15).Concat({"7", "3", "10", seal, "12", "1.5", "-0.5"}))
        Dim f = OpenSheet(c)
        Assert.Equal({"7", "3", "10"}, {f.TB年.Text, f.TB月.Text, f.TB日.Text})
        Assert.Equal(seal, f.印鑑TB1.Text)
        Assert.NotNull(f.印鑑PB.Image)
        f.TB年.Text = "8"
        ' The handlers are called directly with a key event, and each one rewrites GUNMA.txt
        ' straight away.
        CallOn(f, "TB年_TextChanged", f.TB年, New KeyEventArgs(Keys.D8))
        Assert.Equal("8", File.ReadAllLines(Settings)(15))
        f.印鑑TB2.Text = "15"
        CallOn(f, "印鑑TB2_TextChanged", f.印鑑TB2, New KeyEventArgs(Keys.D5))
        Assert.Equal({"8", "3", "10", seal, "15"}, File.ReadAllLines(Settings).Skip(15).Take(5).ToArray())
        f.印鑑削除BT.PerformClick()
        Assert.Null(f.印鑑PB.Image)
        Assert.Equal("", File.ReadAllLines(Settings)(18))
        f.BackToolStripButton.PerformClick()
        ' Reopening the sheet reads back the saved year and seal size.
        f = OpenSheet(c)
        Assert.Equal("8", f.TB年.Text)
        Assert.Equal("15", f.印鑑TB2.Text)
        Done(f)
    End Sub

    <Fact>
    Public Sub Grade_list_previews_b_pages_of_30_then_the_c_and_a_tables()
        Dim f = OpenSheet()
        ' File a has 20 前期 pupils at 前橋, with field 136 alternating 4 and 5. File b has 11 後期
        ' pupils at 高崎 with a full-width ５, and only the first is marked ○ at 34.
        Dim a = Enumerable.Range(1, 20).Select(Function(n) Pupil("一" & n, "前期", "前橋", 136, If(n Mod 2 = 0, "5", "4"))).ToArray()
        Dim b = Enumerable.Range(1, 11).Select(Function(n) Pupil("二" & n, "後期", "高崎", 136, "５", 34, If(n = 1, "○", ""))).ToArray()
        LoadSlots(f, WriteGun("a.gun", a), WriteGun("b.gun", b))
        f.CheckBox全員.Checked = True
        CallOn(f, "ChB全員", f.CheckBox全員, EventArgs.Empty)
        ' What 学習PrintPreview sets before its dialog shows the pages.
        f.PAGE = 1
        f.SUPERSW = 1
        Dim pages = Render(f.学習PrintDocument)
        ' 31 pupils fill two list pages of up to 30, so ZENMAI is 2, and the two tables follow,
        ' for 4 pages. 21 counts the 10 half-width 5s plus the 11 full-width ５s, and 10 counts the
        ' 4s.
        Assert.Equal(4, pages.Length)
        Assert.Equal(2, f.ZENMAI)
        Assert.Equal(10 + 11, f.G54321(1, 1))
        Assert.Equal(10, f.G54321(1, 2))
        Done(f)
    End Sub

    <Fact>
    Public Sub Receipts_preview_one_slip_per_applicant_with_the_address_of_column_36()
        Dim f = OpenSheet()
        ' Field 28 is 平成 for 青木. The address at 36 is added later to see whether it is drawn.
        Dim gun = WriteGun("1組.gun", Pupil("青木", "前期", "前橋", 28, "平成"), Pupil("上田", "前期", "前橋"))
        LoadSlots(f, gun)
        f.CB高校名.Text = "前橋"
        Tick(f, f.CheckBox前期, "ChB前期")
        f.SUPERSW = 1
        Dim pages = Render(f.領収証PrintDocument)
        Assert.Equal(2, pages.Length)
        Dim plain = Pixels(pages(0))
        ' The file is rewritten with an address at 36, and TORIKOMI reloads it, so the first slip
        ' must change.
        WriteGun("1組.gun", Pupil("青木", "前期", "前橋", 28, "平成", 36, "前橋市大手町一丁目"), Pupil("上田", "前期", "前橋"))
        CallOn(f, "TORIKOMI")
        ' The counters are reset before each render, so the slips restart from the first
        ' applicant.
        f.COUNTNIN = 0 : f.KN = 0
        Dim withAddress = Pixels(Render(f.領収証PrintDocument)(0))
        Assert.NotEqual(plain, withAddress)
        f.COUNTNIN = 0 : f.KN = 0
        ' The same data renders to the same image.
        Assert.Equal(withAddress, Pixels(Render(f.領収証PrintDocument)(0)))
        ' A From-To range of the print dialog (PRIN2): page 2 alone is the second applicant.
        f.COUNTNIN = 0 : f.KN = 0 : f.COUNTP = 0
        ' Exactly one page comes out, and it differs from the first applicant's slip.
        f.POIP = 2 : f.STAP = 2 : f.ENDP = 2
        pages = Render(f.領収証PrintDocument)
        Assert.Single(pages)
        Assert.NotEqual(withAddress, Pixels(pages(0)))
        Done(f)
    End Sub

    <Fact>
    Public Sub Receipts_print_to_the_printer_after_a_preview()
        Dim f = OpenSheet()
        LoadSlots(f, TwoClasses())
        f.CheckBox全員.Checked = True
        CallOn(f, "ChB全員", f.CheckBox全員, EventArgs.Empty)
        f.Show()
        ' The preview window draws its pages, then is closed; 印刷 answers its dialogs with OK.
        Answered(Sub() f.領収証PreviewButton.PerformClick())
        Dim start = Date.Now.AddSeconds(-1)
        Answered(Sub() f.領収証印刷Button.PerformClick())
        Assert.NotNull(PrintedPdf(start))
        Done(f)
    End Sub

    <Fact>
    Public Sub Applicants_CSV_has_the_chosen_students_without_line_breaks()
        Dim f = OpenSheet()
        LoadSlots(f, TwoClasses())
        f.CB高校名.Text = "前橋"
        Tick(f, f.CheckBox前期, "ChB前期")
        f.FileName = IO.Path.GetFullPath("出願.csv")
        ' 出願CSV保存 returns True once the file is written.
        Assert.True(CallOn(f, "出願CSV保存"))
        Dim lines = File.ReadAllLines(f.FileName)
        ' The file holds a header plus 青木 and 江口, each row with 225 columns. 江口's comma address
        ' comes back whole at index 35, and the two-line field arrives without its break at 224.
        Assert.Equal(3, lines.Length)
        Dim csv As New FileIO.TextFieldParser(New StringReader(lines(2))) With {.Delimiters = {","}}
        Dim row = csv.ReadFields()
        Assert.Equal(225, row.Length)
        Assert.Equal("江口", row(2))
        Assert.Equal("前橋市1,2", row(35))
        Assert.Equal("参考事項", row(224))
        Assert.Equal("青木", lines(1).Split(","c)(2))
        Done(f)
    End Sub

    <Fact>
    Public Sub Running_numbers_are_written_into_the_class_files_and_Chousas_open_file()
        Dim c = OpenChousa()
        Dim files = TwoClasses()
        ' Chousa has the second class file open, so the numbering must reach its rows too.
        c.FileName2 = files(1) : c.FileName = files(1)
        CallOn(c, "FILEOPEN")
        Dim f = OpenSheet(c)
        LoadSlots(f, files)
        ' Numbers run across files: 1組 takes 1–3, so 2組's first student gets 4. The "4" is
        ' followed by the empty quotes of field 17.
        CallOn(f, "一連番号保存")
        Assert.Contains("""4""" & vbCrLf & """""" & vbCrLf, File.ReadAllText(files(1)))
        ' After the reload, Chousa's open rows hold 4 and 5, its grid shows 5 in row 1, column 16,
        ' and 一覧表番号TB shows 4 for the shown student.
        CallOn(f, "TORIKOMI")
        Assert.Equal("5", f.TB全人数.Text)
        Assert.Equal({"1", "2", "3", "4", "5"}, Enumerable.Range(1, 5).Select(Function(k) f.XX(k, 16)).ToArray())
        Assert.Equal({"4", "5"}, {c.X(1, 16), c.X(2, 16)})
        Assert.Equal("5", c.基本G.Item(16, 1).Value)
        Assert.Equal("4", c.一覧表番号TB.Text)
        ' A file that cannot be written still counts its students for the files after it.
        File.Delete(files(0)) : Directory.CreateDirectory(files(0))
        Answered(Sub() CallOn(f, "一連番号保存"))
        Assert.Contains("""4""" & vbCrLf & """""" & vbCrLf, File.ReadAllText(files(1)))
        Done(f)
    End Sub
End Class
