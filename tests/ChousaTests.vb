Imports 中学校システム_群馬_

''' <summary>
''' Each test opens Chousa through a fresh menu and disposes both forms at the end, so a later test
''' starts from new default instances.
''' </summary>
Public Class ChousaTests

    ''' <summary>
    ''' This is the same settings file the print tests write. Its indices 2, 3, 6, 7 and 12 are read
    ''' back here.
    ''' </summary>
    Private Shared ReadOnly SettingsFile As String = ":\S4930\filegun1.txt"

    ''' <summary>Opens Chousa as the menu's 調査書 button does, behind the expiry check.</summary>
    Private Shared Function OpenChousa(m As MenuuBehindCheck) As Chousa
        ' A form left by a failed test would stand in for the new one.
        中学校システム_群馬_.My.MyProject.Forms.Chousa = Nothing
        ' Clicking the menu's button opens Chousa and hides the menu, as the first test asserts.
        m.Show()
        m.調査書BT.PerformClick()
        Return 中学校システム_群馬_.My.MyProject.Forms.Chousa
    End Function

    Private Shared Function Header(g As DataGridView, c As Integer) As String
        Return g.Columns(c).HeaderText
    End Function

    <Fact>
    Public Sub The_menu_opens_Chousa_with_its_grids_built_and_the_settings_read()
        Dim m = NewMenu()
        Dim png = Path.Combine(Environment.CurrentDirectory, "seal.png")
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Directory.CreateDirectory(":\S4930")
        ' Among the fifteen lines, index 2 is the seal path, 6 goes to 上下TB, 7 to 左右Num and 12 to
        ' 様式CHB. The assertions below check each of these.
        File.WriteAllLines(SettingsFile, {"", "", png, "12", "1.5", "2.5", "3.0", "-1.0", "10", "9", "11", "8", "1", "0", "2"})
        Dim c = OpenChousa(m)
        ' Opening Chousa hides the menu.
        Assert.False(m.Visible)
        Assert.True(c.Visible)
        ' Column counts pin the layout that the index-based code depends on: 44 basic fields and
        ' 50 columns in each year's grid.
        Assert.Equal(44, c.基本G.Columns.Count)
        Assert.Equal(50, c.成績1年G.Columns.Count)
        Assert.Equal(50, c.成績2年G.Columns.Count)
        Assert.Equal(50, c.成績3年G.Columns.Count)
        Assert.Equal(48, c.総合学習G.Columns.Count)
        Assert.Equal(226, c.総合G.Columns.Count)
        ' 総合G has 1000 rows, one per student row, matching the far bound checked in X below.
        Assert.Equal(1000, c.総合G.Rows.Count)
        ' 成績nSET: each year's grid gets its own headers, and 総合G the three years after the basic fields.
        Assert.Equal("３年　国語　評定", Header(c.成績3年G, 4))
        Assert.True(c.成績1年G.Columns(1).ReadOnly)
        Assert.True(c.成績1年G.Columns(3).Frozen)
        Assert.Equal(Color.LightCyan, c.成績2年G.Columns(5).DefaultCellStyle.BackColor)
        ' In 総合G the year blocks start at 44 and step by 46, since 90 = 44 + 46. So the 3年 block
        ' ends at 181, 182 begins the 総合学習 part, and the total is 226 = 44 + 3 × 46 + 44.
        Assert.Equal("１年　国語　評定", Header(c.総合G, 44))
        Assert.Equal("２年　国語　評定", Header(c.総合G, 90))
        Assert.Equal("　技術家庭観点エ", Header(c.総合G, 181))
        Assert.Equal("総合的な学習の時間の記録", Header(c.総合G, 182))
        ' filegun1.txt
        Assert.Equal("3.0", c.上下TB.Text)
        ' The -1.0 at index 7 arrives as a Decimal, hence -1D.
        Assert.Equal(-1D, c.左右Num.Value)
        ' RBT2, RBT22 and 様式CHB come out checked from this settings file. Index 12's "1" belongs
        ' to 様式CHB, as the save test shows.
        Assert.True(c.RBT2.Checked)
        Assert.True(c.RBT22.Checked)
        Assert.True(c.様式CHB.Checked)
        Assert.Equal(Color.Linen, c.Panel5.BackColor)
        Assert.NotNull(c.印鑑PB.Image)
        Assert.Equal("　群馬県　１年度版　", c.ToolStripTextBox2.Text)
        ' 空文字セット
        Assert.Equal("", c.X(1000, 300))
        Assert.Equal("", c.XH(0, 0))
        Assert.Equal(20, c.Hクラス.GetUpperBound(0))
        ' H課程(1, 1) starts as 全日制 before any setup file is opened.
        Assert.Equal("全日制", c.H課程(1, 1))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_screen_colour_label_cycles_the_colours()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        Assert.Equal(Color.White, c.Panel4.BackColor)
        ' The first click turns Panel4 and the 個人調査書 tab SteelBlue.
        c.画面TSL.PerformClick()
        Assert.Equal(Color.SteelBlue, c.Panel4.BackColor)
        Assert.Equal(Color.SteelBlue, c.Tab個人調査書.BackColor)
        ' Together with the first click, seven clicks in all leave Panel5 White.
        For n = 2 To 7
            c.画面TSL.PerformClick()
        Next
        Assert.Equal(Color.White, c.Panel5.BackColor)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_grids_follow_the_window_size()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        ' At a client width of 1200, the tab control fills the width, 総合G is 4 pixels narrower,
        ' and 基本G is 14 pixels shorter than the tab.
        c.ClientSize = New Size(1200, 900)
        Assert.Equal(1200, c.TabControl1.Width)
        Assert.Equal(1196, c.総合G.Width)
        Assert.Equal(c.TabControl1.Height - 14, c.基本G.Height)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Back_returns_to_the_menu_and_saves_the_settings()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        ' Both changes must reach the file: 上下TB goes to index 6, and the checked 様式CHB becomes
        ' "1" at index 12.
        c.上下TB.Text = "4.5"
        c.様式CHB.Checked = True
        ' Closing asks "メニューに戻りますか?"; the saving branch below the dialog goes back to the menu.
        CallOn(c, "情報保管")
        CallOn(c, "ENDSUB")
        Assert.False(c.Visible)
        Assert.True(m.Visible)
        Dim lines = File.ReadAllLines(SettingsFile)
        ' The saved file keeps the same fifteen lines it was read from.
        Assert.Equal(15, lines.Length)
        Assert.Equal("4.5", lines(6))
        Assert.Equal("1", lines(12))
        c.Dispose()
        Assert.True(c.IsDisposed)
        ' Once the form is disposed, reading My.Forms.Chousa gives a new instance, not the old
        ' one.
        Assert.NotSame(c, 中学校システム_群馬_.My.MyProject.Forms.Chousa)
        m.Dispose()
    End Sub
    ' ---- issue 4: data, screens, files, editing ----

    Private Const Tab登録 As Integer = 0, Tab個人 As Integer = 1, Tab基本 As Integer = 2, Tab1年 As Integer = 3, Tab総合学習 As Integer = 6, Tab総合 As Integer = 7

    Private Shared Sub Move(c As Chousa, n As Integer)
        ' This moves students through the same path the number box takes. As the transcript test
        ' shows, screen edits are kept in X when leaving a student.
        c.NUD1.Text = n.ToString
        CallOn(c, "生徒移動", c.NUD1, EventArgs.Empty)
    End Sub

    Private Shared Function Unsaved(c As Chousa) As Integer
        ' 保存済みかどうか確認 runs first, then 保存済みSW is read. These tests treat 1 as unsaved and 0 as
        ' saved.
        CallOn(c, "保存済みかどうか確認")
        Return c.保存済みSW
    End Function

    <Fact>
    Public Sub Setup_data_is_saved_to_a_syo_file_and_opened_again()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.TabControl1.SelectTab(Tab登録)
        ' The 登録 tab sets 画面SW to 1, 個人調査書 gives 2 and 基本 gives 3. Which file FILEOPEN and UWASAVE
        ' act on follows this value.
        Assert.Equal(1, c.画面SW)
        c.中学名.Text = "桜中学校"
        c.校長.Text = "山田 一郎"
        ' Grid cells are indexed (column, row). The 高校G cell at (2, 1) holds a 学科 and a コース joined
        ' by "/".
        c.クラスG(1, 0).Value = "3年1組"
        c.クラスG(3, 0).Value = "佐藤"
        c.高校G(1, 1).Value = "前橋高校"
        c.高校G(2, 1).Value = "理数/科学コース"
        Assert.Equal(1, Unsaved(c))
        Dim f = Path.Combine(Environment.CurrentDirectory, "学校.syo")
        ' FileName1 is the setup file. UWASAVE(0) writes it and clears the unsaved flag.
        c.FileName1 = f
        CallOn(c, "UWASAVE", 0)
        Assert.Equal(0, Unsaved(c))
        ' NewFile empties the screen, so the values read back below can only come from the file.
        CallOn(c, "NewFile", c, EventArgs.Empty)
        Assert.Equal("", c.中学名.Text)
        Assert.Equal("", c.高校G(1, 1).Value)
        c.FileName = f
        CallOn(c, "FILEOPEN")
        Assert.Equal("桜中学校", c.中学名.Text)
        Assert.Equal("佐藤", c.クラスG(3, 0).Value)
        ' H高校 counts from 1, so grid cell (2, 1) reads back as H高校(2, 2), with the "/" text still
        ' whole.
        Assert.Equal("理数/科学コース", c.H高校(2, 2))
        Assert.Equal(0, Unsaved(c))
        ' The school's data fills the combo boxes of 個人調査書.
        c.TabControl1.SelectTab(Tab個人)
        Assert.Equal("桜中学校", c.S中学名)
        ' Each combo fills its items when clicked, from the school data that was opened.
        CallOn(c, "学校名CB_Click", c.学校名CB, EventArgs.Empty)
        Assert.Equal({"桜中学校"}, c.学校名CB.Items.Cast(Of String).ToArray())
        CallOn(c, "出願校CB_Click", c.出願校CB, EventArgs.Empty)
        Assert.Equal({"前橋高校"}, c.出願校CB.Items.Cast(Of String).ToArray())
        c.出願校CB.Text = "前橋高校"
        CallOn(c, "受検学科CB_Click", c.受検学科CB, EventArgs.Empty)
        ' Choosing the first 学科 splits "理数/科学コース" at "/". 理数 stays in the combo and 科学コース goes to
        ' コース.
        c.受検学科CB.SelectedIndex = 0
        Assert.Equal("理数", c.受検学科CB.Text)
        Assert.Equal("科学コース", c.コース.Text)
        CallOn(c, "課程CB_Click", c.課程CB, EventArgs.Empty)
        ' 課程CB offers three choices.
        Assert.Equal(3, c.課程CB.Items.Count)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub A_class_file_of_two_students_is_saved_opened_and_checked_for_changes()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        ' Chousa opens on 個人調査書, so 画面SW is 2 and saving goes to FileName2, a class file.
        Assert.Equal(2, c.画面SW)
        c.氏名.Text = "青木 一"
        c.卒見込CHB.Checked = True
        c.RBT2.Checked = True
        ' Moving to student 2 stores student 1's screen values, and moving back later stores
        ' student 2's.
        Move(c, 2)
        c.氏名.Text = "井上 二"
        ' This text contains a CRLF and ASCII quotes, and both must survive inside one quoted
        ' field of the file.
        c.総合学習TB.Text = "調べ学習" & vbCrLf & "発表 ""良"""
        c.行動203.Checked = True
        Move(c, 1)
        ' a quote on the shown student: saved twice, it still counts as saved
        c.総合学習TB.Text = "発表 ""優"""
        Dim f = Path.Combine(Environment.CurrentDirectory, "組.gun")
        c.FileName2 = f
        ' The first save replaces the ASCII quotes with U+201D and writes in the default encoding,
        ' which is how the Contains below reads the file.
        CallOn(c, "UWASAVE", 0)
        CallOn(c, "UWASAVE", 0)
        Assert.Contains("""発表 " & ChrW(&H201D) & "優" & ChrW(&H201D) & """", File.ReadAllText(f, Text.Encoding.Default))
        ' Each field is written quoted on its own line and ends with CRLF.
        Assert.Contains("""青木 一""" & vbCrLf, File.ReadAllText(f))
        Assert.Equal(0, Unsaved(c))
        CallOn(c, "NewFile", c, EventArgs.Empty)
        Assert.Equal("", c.X(1, 3))
        Assert.Equal("", c.氏名.Text)
        c.FileName = f
        CallOn(c, "FILEOPEN")
        ' NINZUU reads back 2 students.
        Assert.Equal(2, c.NINZUU)
        Assert.Equal("青木 一", c.氏名.Text)
        ' The line break survives inside the field, and the quotes come back as U+201D.
        Assert.Equal("調べ学習" & vbCrLf & "発表 " & ChrW(&H201D) & "良" & ChrW(&H201D), c.X(2, 230))
        ' The checked box is stored as 卒業見込 at field 21. After RBT2 was checked, field 275 holds
        ' "10", and 行動203 gives student 2 a ○ at 250.
        Assert.Equal("卒業見込", c.X(1, 21))
        Assert.Equal("10", c.X(1, 275))
        Assert.Equal("○", c.X(2, 250))
        Assert.Equal(0, Unsaved(c))
        c.欠数1.Text = "3"
        ' Any edit after opening marks the data as unsaved again.
        Assert.Equal(1, Unsaved(c))
        ' a file that cannot be written is told, and the data stays unsaved
        c.FileName2 = Environment.CurrentDirectory
        Assert.Equal(1, Answered(Sub() CallOn(c, "UWASAVE", 0)))
        Assert.Equal(1, Unsaved(c))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub A_file_refused_by_FILEOPEN_is_closed_so_the_next_save_writes_into_it()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        Dim syo = Path.Combine(Environment.CurrentDirectory, "学校.syo")
        Dim gun = Path.Combine(Environment.CurrentDirectory, "組.gun")
        File.WriteAllLines(syo, {"初期登録", "桜中学校"})
        File.WriteAllLines(gun, {"個人データ", "1"})
        ' 個人調査書 refuses the setup file, then 上書き保存 (OK) writes the class into it.
        c.氏名.Text = "青木 一"
        c.FileName2 = syo : c.FileName = syo
        ' FILEOPEN shows a dialog for a file of the other kind, and Answered presses OK on it.
        Answered(Sub() CallOn(c, "FILEOPEN"))
        ' The save replaces the whole file, which now starts with 個人データ.
        CallOn(c, "UWASAVE", 0)
        Assert.StartsWith("個人データ", File.ReadAllText(syo))
        Assert.Contains("""青木 一""", File.ReadAllText(syo))
        ' 登録 refuses the class file, then writes the school into it.
        c.TabControl1.SelectTab(Tab登録)
        c.中学名.Text = "桜中学校"
        c.FileName1 = gun : c.FileName = gun
        Answered(Sub() CallOn(c, "FILEOPEN"))
        CallOn(c, "UWASAVE", 0)
        ' Take(2) checks the header and the school name at the top of the rewritten file.
        Assert.Equal({"初期登録", "桜中学校"}, File.ReadAllLines(gun).Take(2))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub DATASAVE_keeps_a_field_that_the_screen_shows_as_DATALOAD_derived_it()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        ' These are stored spellings that the boxes cannot show as written, plus 99 at 276 and an
        ' empty 17. DATALOAD still sets the boxes from them.
        c.X(1, 21) = "卒業見込み"
        c.X(1, 32) = "転入"
        c.X(1, 34) = "〇"
        c.X(1, 276) = "99"
        c.X(1, 17) = ""
        CallOn(c, "DATALOAD")
        Assert.True(c.卒見込CHB.Checked)
        Assert.True(c.RBT21.Checked)
        ' With no box changed, DATASAVE(0) leaves all five fields exactly as stored.
        CallOn(c, "DATASAVE", 0)
        Assert.Equal({"卒業見込み", "転入", "〇", "99", ""}, {c.X(1, 21), c.X(1, 32), c.X(1, 34), c.X(1, 276), c.X(1, 17)})
        ' Each pair keeps one box checked; a changed box writes its field.
        c.卒業CHB.Checked = True
        Assert.False(c.卒見込CHB.Checked)
        c.転学CHB.Checked = True
        c.平成CHB.Checked = True
        c.令和CHB.Checked = True
        c.RBT24.Checked = True
        ' With -1, the changed 卒業 box is not written, so field 21 still reads 卒業見込み.
        CallOn(c, "DATASAVE", -1)
        Assert.Equal("卒業見込み", c.X(1, 21))
        CallOn(c, "DATASAVE", 0)
        ' With 0, each changed box writes its field: 卒業, 転学 and 令和, and RBT24 becomes "11".
        Assert.Equal({"卒業", "転学", "令和", "11"}, {c.X(1, 21), c.X(1, 32), c.X(1, 17), c.X(1, 276)})
        ' Checking 令和 after 平成 leaves only 令和 checked.
        Assert.False(c.平成CHB.Checked)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub A_student_edited_on_the_transcript_screen_moves_to_the_next_and_back()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.氏名.Text = "青木 一"
        ' 氏名2TB follows 氏名 as soon as it is typed.
        Assert.Equal("青木 一", c.氏名2TB.Text)
        ' These transcript boxes map to fields 144, 181 and 229 of student 1, as the assertion
        ' after the move back shows.
        c.T309.Text = "4"
        c.K337.Text = "A"
        c.SN48.Text = "2"
        Move(c, 2)
        Assert.Equal(2, c.KN)
        ' NUD2 follows to 2, and 氏名 is empty for the new student.
        Assert.Equal(2D, c.NUD2.Value)
        Assert.Equal("", c.氏名.Text)
        c.氏名.Text = "井上 二"
        Move(c, 1)
        Assert.Equal("青木 一", c.氏名.Text)
        Assert.Equal({"4", "A", "2", "井上 二"}, {c.X(1, 144), c.X(1, 181), c.X(1, 229), c.X(2, 3)})
        ' Enter moves on to the next field.
        c.TabControl1.SelectTab(Tab個人)
        ' Focus needs the tab to be shown. On Enter, 次欄KD moves the focus from T101 to T102.
        c.T101.Focus()
        Assert.Same(c.T101, c.ActiveControl)
        CallOn(c, "次欄KD", c.T101, New KeyEventArgs(Keys.Enter))
        Assert.Same(c.T102, c.ActiveControl)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub A_value_edited_on_one_screen_shows_on_the_others()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.氏名.Text = "青木 一"
        ' Edits on 個人調査書 are read into each grid when its tab is selected, and grid edits come
        ' back the same way.
        c.T101.Text = "5"
        c.K102.Text = "B"
        c.T309.Text = "3"
        c.その他3TB.Text = "部活動" & vbCrLf & "部長"
        c.TabControl1.SelectTab(Tab基本)
        Assert.Equal(3, c.画面SW)
        ' Grid row 0 is student 1. Column 3 is 氏名 and column 4 is ふりがな.
        Assert.Equal("青木 一", c.基本G(3, 0).Value)
        c.基本G(4, 0).Value = "あおき はじめ"
        c.TabControl1.SelectTab(Tab1年)
        ' In 成績1年G, T101 sits at column 4 and K102 at column 6, and column 49 maps back to K137.
        Assert.Equal("5", c.成績1年G(4, 0).Value)
        Assert.Equal("B", c.成績1年G(6, 0).Value)
        c.成績1年G(49, 0).Value = "C"
        c.TabControl1.SelectTab(Tab総合学習)
        ' A CRLF in a text box shows in grid cells as ChrW(2).
        Assert.Equal("部活動" & ChrW(2) & "部長", c.総合学習G(16, 0).Value)
        c.TabControl1.SelectTab(Tab総合)
        Assert.Equal("あおき はじめ", c.総合G(4, 0).Value)
        ' Column c of the 1年 grid lands at 総合G column 40 + c, so 4 → 44 and 49 → 89.
        Assert.Equal("C", c.総合G(89, 0).Value)
        Assert.Equal("3", c.総合G(177, 0).Value)
        Assert.Equal("部活動" & ChrW(2) & "部長", c.総合G(194, 0).Value)
        ' An edit to 総合G column 182 reaches 総合学習TB on return to 個人調査書.
        c.総合G(182, 0).Value = "福祉"
        c.TabControl1.SelectTab(Tab個人)
        Assert.Equal("あおき はじめ", c.ふりがな.Text)
        Assert.Equal("C", c.K137.Text)
        Assert.Equal("福祉", c.総合学習TB.Text)
        ' Empty cells leave "" in X, which printing reads with String members.
        Assert.Equal("", c.X(2, 12))
        ' New on a grid screen empties the grid too, so leaving it keeps the new file empty.
        c.TabControl1.SelectTab(Tab基本)
        c.XH = CType(c.X.Clone(), String(,))
        CallOn(c, "NewFile", c, EventArgs.Empty)
        ' Both the grid and the stored first row are empty after NewFile and after leaving the
        ' grid tab.
        Assert.Equal("", c.基本G(3, 0).Value)
        c.TabControl1.SelectTab(Tab個人)
        Assert.Equal("", c.X(1, 3))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Grid_cells_are_pasted_cut_copied_and_put_back()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.TabControl1.SelectTab(Tab1年)
        Dim g = c.成績1年G
        ' Two rows of three tab-separated values are pasted at cell (2, 0).
        Clipboard.SetText("1" & vbTab & "2" & vbTab & "3" & vbCrLf & "4" & vbTab & "5" & vbTab & "6" & vbCrLf)
        g.CurrentCell = g(2, 0)
        CallOn(c, "貼付", c.貼付B, EventArgs.Empty)
        ' 番 is read-only: its value is dropped.
        Assert.Null(g(2, 0).Value)
        ' Each value keeps its column. "1" and "4" fall on 番 and are dropped, while 2/3 and 5/6
        ' land in columns 3 and 4.
        Assert.Equal({"2", "3", "5", "6"}, {g(3, 0).Value, g(4, 0).Value, g(3, 1).Value, g(4, 1).Value})
        ' 元戻 undoes the paste, leaving (4, 0) empty again.
        CallOn(c, "元戻ToolStripMenuItem_Click", c, EventArgs.Empty)
        Assert.Null(g(4, 0).Value)
        g(4, 0).Value = "5"
        g(5, 0).Value = "A"
        g.ClearSelection()
        g(4, 0).Selected = True
        g(5, 0).Selected = True
        ' Cutting copies the two selected cells as tab-separated text and leaves "" in both.
        CallOn(c, "切取B_Click", c.切取B, EventArgs.Empty)
        Assert.Equal("5" & vbTab & "A", Clipboard.GetText().TrimEnd())
        Assert.Equal("", g(4, 0).Value)
        ' Pasting at (4, 2) puts "5" there and "A" in column 5. Row 2 is student 3 and column 4 is
        ' T101, so "5" shows there after the move.
        g.CurrentCell = g(4, 2)
        CallOn(c, "貼付", c.貼付B, EventArgs.Empty)
        Assert.Equal("A", g(5, 2).Value)
        c.TabControl1.SelectTab(Tab個人)
        Move(c, 3)
        Assert.Equal("5", c.T101.Text)
        ' On 登録 the commands work on the grid that has the focus.
        c.TabControl1.SelectTab(Tab登録)
        c.高校G.Focus()
        c.高校G.CurrentCell = c.高校G(1, 4)
        ' On 登録, "5<Tab>A" pasted at (1, 4) of the focused 高校G puts A in column 2 and leaves クラスG
        ' untouched.
        c.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("A", c.高校G(2, 4).Value)
        Assert.Null(c.クラスG(2, 4).Value)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_all_students_buttons_copy_the_dates()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        ' Student 2 has a name and student 3 has none. 全員4BT copies the era, year, month and day
        ' into fields 17–20 only for named students.
        c.X(2, 3) = "井上 二"
        c.X(3, 3) = ""
        c.氏名.Text = "青木 一"
        c.令和CHB.Checked = True
        c.卒年.Text = "7"
        c.卒月.Text = "3"
        c.卒日.Text = "13"
        c.記載年.Text = "7"
        c.全員4BT.PerformClick()
        Assert.Equal({"令和", "7", "3", "13"}, {c.X(2, 17), c.X(2, 18), c.X(2, 19), c.X(2, 20)})
        ' 全員4BT leaves field 41 alone, and 全員3BT then copies 記載年's 7 into it.
        Assert.Equal("", c.X(2, 41))
        Assert.Equal("", c.X(3, 18))
        c.全員3BT.PerformClick()
        Assert.Equal("7", c.X(2, 41))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_recent_file_item_opens_the_class_file_used_last()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.氏名.Text = "青木 一"
        Dim f = Path.Combine(Environment.CurrentDirectory, "前回.gun")
        c.FileName2 = f
        ' UWASAVE followed by 情報保管 records FileName2 as the last file, so the next Chousa shows it
        ' on the recent-file item.
        CallOn(c, "UWASAVE", 0)
        CallOn(c, "情報保管")
        c.Dispose()
        Dim c2 = OpenChousa(m)
        Assert.Equal(f, c2.なしToolStripMenuItem1.Text)
        Assert.Equal("", c2.氏名.Text)
        ' Clicking the item opens the file and sets FileName2 back to it.
        c2.なしToolStripMenuItem1.PerformClick()
        Assert.Equal("青木 一", c2.氏名.Text)
        Assert.Equal(f, c2.FileName2)
        c2.Dispose()
        m.Dispose()
    End Sub
End Class
