''' <summary>
''' Drives Tuuti end to end through the menu's button, through its own methods called by name with
''' CallOn, and through its fields read or set by name with FieldOf, then checks screens, grids, the
''' settings file and saved class files. Each test opens the form from a new menu, either inline or
''' through OpenTuuti, and ends in Done, which disposes the form and menu and clears the default
''' Tuuti so the next test builds a new one. The settings file is one value a line at SettingsFile:
''' the first test writes it before opening, and others read lines back after 情報保管 or a close. Class
''' files are written by UWASAVE to FileName2 and read by FILEOPEN from FileName, and 保存済みSW, as
''' 保存済みかどうか確認 sets it, shows whether edits are unsaved.
''' </summary>
Public Class TuutiTests

    ''' <summary>
    ''' Every test here shares this one settings path, so each test that reads it sees what the form
    ''' wrote last.
    ''' </summary>
    Private Shared ReadOnly SettingsFile As String = ":\S4930\fileTyuTuutiGunma.txt"

    ''' <summary>A menu behind the check opens Tuuti through 通知表BT, as the user does.</summary>
    Private Shared Function OpenTuuti() As 中学校システム_群馬_.Tuuti
        Dim m = NewMenu()
        m.Show()
        m.通知表BT.PerformClick()
        Return 中学校システム_群馬_.My.MyProject.Forms.Tuuti
    End Function

    Private Shared Sub Done(t As Form)
        t.Dispose()
        中学校システム_群馬_.My.MyProject.Forms.Tuuti = Nothing
        中学校システム_群馬_.My.MyProject.Forms.m_Menuu.Dispose()
    End Sub

    <Fact>
    Public Sub Menu_button_opens_the_form_with_its_screens_and_grids_and_reads_the_settings()
        Dim m = NewMenu()
        ' s holds 56 entries, indexes 0 to 55, the line count the closing test expects back;
        ' entries left unset are written as empty lines.
        Dim s(55) As String
        s(1) = "前回.tuu" : s(24) = "3" : s(26) = "1" : s(46) = "5"
        ' Three real 8 by 8 images are written so the picture boxes can load the paths that the
        ' settings name.
        s(2) = Path.GetFullPath("校長.png") : s(10) = Path.GetFullPath("校章.png") : s(14) = Path.GetFullPath("担任.png")
        For Each f In {s(2), s(10), s(14)}
            Using b As New Bitmap(8, 8)
                b.Save(f)
            End Using
        Next
        File.WriteAllLines(SettingsFile, s)
        m.Show()
        m.通知表BT.PerformClick()
        Dim t = 中学校システム_群馬_.My.MyProject.Forms.Tuuti
        ' The menu hides itself once it has opened Tuuti.
        Assert.False(m.Visible)
        Assert.True(t.Visible)
        Assert.Equal({"Tab表紙", "Tab学習状況", "Tab出欠活動行動", "Tab基本データ", "Tab1学期成績", "Tab2学期成績", "Tab3学期成績", "Tab学年", "Tab出欠", "Tab総合"},
                     t.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray())
        Assert.Equal({20, 52, 52, 52, 50, 83, 289}, {t.基本G, t.成績1G, t.成績2G, t.成績3G, t.学年G, t.出欠G, t.総合G}.Select(Function(g) g.Columns.Count).ToArray())
        ' 総合G has 1000 rows even though no student has been loaded.
        Assert.Equal(1000, t.総合G.Rows.Count)
        Assert.Equal("２学期　国語の観点1", t.総合G.Columns(69).HeaderText)
        ' 成績1G column 5 takes its header from 観点1TB.
        Assert.Equal(t.観点1TB.Text, t.成績1G.Columns(5).HeaderText)
        Assert.True(t.成績1G.Columns(3).Frozen And t.成績1G.Columns(3).ReadOnly)
        Assert.Equal("前回.tuu", t.なしToolStripMenuItem1.Text)
        Assert.True(t.表紙外枠CHB.Checked)
        Assert.False(t.通知表CHB.Checked)
        Assert.Equal(5D, t.上下Num.Value)
        Assert.Equal(s(2), t.印鑑校長TB.Text)
        Assert.True({t.印鑑校１年PB, t.校章PB, t.印鑑担PB}.All(Function(p) p.Image IsNot Nothing))
        File.Delete(s(14))
        Assert.Equal(2, FieldOf(t, "画面SW").GetValue(t))
        Done(t)
    End Sub

    <Fact>
    Public Sub Enter_moves_to_the_next_field_and_shift_enter_back()
        Dim t = OpenTuuti()
        t.Activate()
        t.年度TB.Select()
        ' The handler is called directly with the form as sender; Keys.Enter Or Keys.Shift stands
        ' for Shift+Enter.
        CallOn(t, "Tuuti_KeyDown", t, New KeyEventArgs(Keys.Enter))
        Assert.Same(t.学校名1TB, t.ActiveControl)
        CallOn(t, "Tuuti_KeyDown", t, New KeyEventArgs(Keys.Enter Or Keys.Shift))
        Assert.Same(t.年度TB, t.ActiveControl)
        t.TabControl1.SelectedTab = t.Tab出欠活動行動
        t.TB467.Select()
        CallOn(t, "Tuuti_KeyDown", t, New KeyEventArgs(Keys.Enter))
        ' Enter from TB467 passes over TB468, the box the attendance test shows being recomputed
        ' from TB467.
        Assert.Same(t.TB469, t.ActiveControl)
        Done(t)
    End Sub

    <Fact>
    Public Sub Screen_colour_cycles_and_is_kept_in_the_settings()
        Dim t = OpenTuuti()
        Assert.Equal(Color.White, t.Panel1.BackColor)
        ' One click turns Panel2 SteelBlue and seven in all turn Panel3 White; after an eighth
        ' click, 情報保管 writes "1" at index 53.
        t.画面TSL.PerformClick()
        Assert.Equal(Color.SteelBlue, t.Panel2.BackColor)
        For i = 1 To 6
            t.画面TSL.PerformClick()
        Next
        Assert.Equal(Color.White, t.Panel3.BackColor)
        t.画面TSL.PerformClick()
        CallOn(t, "情報保管")
        Assert.Equal("1", File.ReadAllLines(SettingsFile)(53))
        Done(t)
    End Sub

    <Fact>
    Public Sub Back_closes_the_form_through_its_closing_check_which_keeps_the_settings()
        Dim t = OpenTuuti()
        t.印刷外枠CHB.Checked = True
        ' Neither 0 nor 1: nothing unsaved and no question, so the close ends without a dialog.
        FieldOf(t, "保存済みSW").SetValue(t, 2)
        t.BackTSB.PerformClick()
        Assert.True(t.IsDisposed)
        Dim lines = File.ReadAllLines(SettingsFile)
        ' Closing writes all 56 settings lines, and the checked 印刷外枠CHB comes back as "1" at index
        ' 29.
        Assert.Equal(56, lines.Length)
        Assert.Equal("1", lines(29))
        Done(t)
    End Sub

    Private Shared Function XOf(t As Form) As String(,)
        Return FieldOf(t, "X").GetValue(t)
    End Function

    Private Shared Function Sw(t As Form) As Integer
        Return FieldOf(t, "保存済みSW").GetValue(t)
    End Function

    ''' <summary>Types a student on the 表紙 screen and moves on to the next one with NUD1.</summary>
    Private Shared Sub Student(t As 中学校システム_群馬_.Tuuti, kumi As String, ban As String, name As String)
        t.学級1TB.Text = kumi : t.番号1TB.Text = ban : t.氏名TB.Text = name
        ' NUD1 is set to KN+1, one past the current student, and its KeyUp handler is called so
        ' the typed student is kept and the next one shown.
        t.NUD1.Text = (FieldOf(t, "KN").GetValue(t) + 1).ToString
        CallOn(t, "NUD1_KeyUp", t.NUD1, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub New_save_and_open_a_class_file_with_its_header_and_texts()
        Dim t = OpenTuuti()
        t.年度TB.Text = "令和7" : t.学校名1TB.Text = "桜中学校" : t.校是32TB.Text = "誠実"
        t.観点1TB.Text = "国語の観点" : t.様子13TB.Text = "表現する力"
        t.TB545.Text = "よく頑張りました。"
        Student(t, "1", "1", "青木　一郎")
        ' The file quotes each field with ASCII quotes, as the 井上 assert shows, and a typed quote
        ' comes back as the full-width ＂ (U+FF02).
        t.TB547.Text = "三学期も""元気""で"
        Student(t, "1", "2", "井上　花子")
        ' 保存済みかどうか確認 sets 保存済みSW to 1 with unsaved edits and to 0 after a save or an open.
        CallOn(t, "保存済みかどうか確認")
        Assert.Equal(1, Sw(t))
        Dim f = Path.GetFullPath("1組.tuu")
        FieldOf(t, "FileName2").SetValue(t, f)
        ' UWASAVE writes to FileName2, and the title then becomes "通知表 － " followed by that path.
        CallOn(t, "UWASAVE", 0)
        Assert.Equal(0, Sw(t))
        Assert.Contains("""井上　花子""" & vbCrLf, File.ReadAllText(f))
        Assert.Equal("通知表 － " & f, t.Text)

        t.TabControl1.SelectedTab = t.Tab基本データ
        Assert.Equal("井上　花子", t.基本G.Item(3, 1).Value)
        ' NewB empties the grids, the shown student and X, so the opened file has to bring all of
        ' them back.
        t.NewB.PerformClick()
        Assert.Equal("", "" & t.基本G.Item(3, 1).Value)
        t.TabControl1.SelectedTab = t.Tab表紙
        Assert.Equal("", t.氏名TB.Text)
        Assert.Equal("", XOf(t)(2, 4))
        t.観点1TB.Text = "" : t.年度TB.Text = ""
        FieldOf(t, "FileName").SetValue(t, f)
        ' FILEOPEN reads FileName, and NINZUU then counts the students read, 2 here.
        CallOn(t, "FILEOPEN")
        Assert.Equal(2, FieldOf(t, "NINZUU").GetValue(t))
        Assert.Equal({"令和7", "桜中学校", "誠実", "国語の観点", "表現する力", "青木　一郎", "よく頑張りました。"}, {t.年度TB.Text, t.学校名1TB.Text, t.校是32TB.Text, t.観点1TB.Text, t.様子13TB.Text, t.氏名TB.Text, t.TB545.Text})
        Assert.Equal("三学期も" & ChrW(&HFF02) & "元気" & ChrW(&HFF02) & "で", XOf(t)(2, 547))
        Assert.Equal("井上　花子", XOf(t)(2, 4))
        CallOn(t, "保存済みかどうか確認")
        Assert.Equal(0, Sw(t))
        ' a quote on the shown student, saved, counts as saved
        t.TB545.Text = "よく""頑張り""ました。"
        CallOn(t, "UWASAVE", 0)
        CallOn(t, "保存済みかどうか確認")
        Assert.Equal(0, Sw(t))
        Done(t)
    End Sub

    <Fact>
    Public Sub A_class_file_cut_off_inside_a_field_loads_up_to_there_and_counts_as_saved()
        Assert.True(Ends(Sub()
                             Dim t = OpenTuuti()
                             Student(t, "1", "1", "青木　一郎")
                             Student(t, "1", "2", "井上　花子")
                             Dim f = Path.GetFullPath("1組.tuu")
                             FieldOf(t, "FileName2").SetValue(t, f)
                             CallOn(t, "UWASAVE", 0)
                             ' The file is cut right after "井上", inside student 2's name field, so
                             ' only student 1 is whole.
                             CutOffAfter(f, "井上")
                             ' 保存済みSW is forced to 1 first, so reading 0 afterwards shows that
                             ' opening the cut file resets it.
                             FieldOf(t, "保存済みSW").SetValue(t, 1)
                             FieldOf(t, "FileName").SetValue(t, f)
                             CallOn(t, "FILEOPEN")
                             Assert.Equal("青木　一郎", XOf(t)(1, 4))
                             Assert.Equal(0, Sw(t))
                             Done(t)
                         End Sub))
    End Sub

    <Fact>
    Public Sub Student_screens_keep_each_student_and_move_to_a_class_first_student()
        Dim t = OpenTuuti()
        Student(t, "1", "1", "青木　一郎")
        t.TabControl1.SelectedTab = t.Tab学習状況
        t.必評11.Text = "5" : t.必観101.Text = "A" : t.必評49.Text = "4" : t.必観437.Text = "B"
        t.TabControl1.SelectedTab = t.Tab出欠活動行動
        t.TB448.Text = "調べ学習" : t.TB462.Text = "表彰"
        t.TabControl1.SelectedTab = t.Tab表紙
        t.学級1TB.Text = "2" : t.番号1TB.Text = "1" : t.氏名TB.Text = "井上　花子"
        t.NUD2.Text = "1"
        CallOn(t, "NUD1_KeyUp", t.NUD2, EventArgs.Empty)
        Assert.Equal("", t.TB448.Text)
        Assert.Equal("青木　一郎", t.氏名2TB.Text)
        ' Choosing class 2 moves to that class's first student, KN 2, the 井上 student typed second.
        t.クラスCB.Text = "2"
        Assert.Equal(2, FieldOf(t, "KN").GetValue(t))
        Assert.Equal({"調べ学習", "表彰", "井上　花子", "2"}, {t.TB448.Text, t.TB462.Text, t.氏名2TB.Text, t.NUD1.Text})
        Dim x = XOf(t)
        ' Screen boxes map to X items: 必評11 to 101, 必観101 to 102, 必評49 to 442 and 必観437 to 446, so
        ' a box's number is not its X index.
        Assert.Equal({"5", "A", "4", "B"}, {x(2, 101), x(2, 102), x(2, 442), x(2, 446)})
        t.NUD1.Text = "1"
        CallOn(t, "NUD1_KeyUp", t.NUD1, EventArgs.Empty)
        ' From student 1, 先頭者BT goes back to KN 2, the first student of class 2 chosen above.
        t.先頭者BT.PerformClick()
        Assert.Equal(2, FieldOf(t, "KN").GetValue(t))
        Done(t)
    End Sub

    <Fact>
    Public Sub Grids_show_the_student_screens_and_edits_come_back_with_the_attendance_totals()
        Dim t = OpenTuuti()
        Student(t, "1", "1", "青木　一郎")
        t.NUD1.Text = "1"
        CallOn(t, "NUD1_KeyUp", t.NUD1, EventArgs.Empty)
        t.TabControl1.SelectedTab = t.Tab学習状況
        t.必評12.Text = "3"
        t.TabControl1.SelectedTab = t.Tab2学期成績
        Assert.Equal(7, FieldOf(t, "画面SW").GetValue(t))
        Assert.Equal("", "" & t.成績2G.Item(10, 0).Value)
        t.TabControl1.SelectedTab = t.Tab1学期成績
        ' The mark typed into 必評12 on the student screen shows in 成績1G column 10, row 0, and not
        ' in 成績2G.
        Assert.Equal("3", t.成績1G.Item(10, 0).Value)
        Assert.Equal("青木　一郎", t.成績1G.Item(3, 0).Value)
        Assert.True(t.切貼印刷B.Visible)
        ' Chr(2) marks a line break inside a grid cell: it is kept as it is in 総合G and becomes
        ' vbCrLf in X item 448.
        t.成績1G.Item(50, 0).Value = "一行目" & Chr(2) & "二行目"
        t.TabControl1.SelectedTab = t.Tab総合
        Assert.Equal("一行目" & Chr(2) & "二行目", t.総合G.Item(66, 0).Value)
        Assert.Equal("3", t.総合G.Item(26, 0).Value)
        Assert.False(t.切貼印刷B.Visible)
        t.総合G.Item(7, 1).Value = "佐藤"
        t.TabControl1.SelectedTab = t.Tab出欠
        Assert.False(t.PrintB.Visible)
        t.出欠G.Item(4, 0).Value = "20" : t.出欠G.Item(6, 0).Value = "2" : t.出欠G.Item(10, 0).Value = "18"
        t.TabControl1.SelectedTab = t.Tab基本データ
        Assert.Equal("佐藤", t.基本G.Item(7, 1).Value)
        Assert.Equal("一行目" & vbCrLf & "二行目", XOf(t)(1, 448))
        t.TabControl1.SelectedTab = t.Tab出欠
        ' With 20 in column 4, 2 in column 6 and 18 in column 10, columns 7 and 13 show 18, column
        ' 76 shows 38 (20+18), column 78 shows 2 and column 79 shows 36 (38−2), while row 1 has no
        ' student and stays blank.
        Assert.Equal({"18", "18", "38", "2", "36"}, {7, 13, 76, 78, 79}.Select(Function(c) CStr(t.出欠G.Item(c, 0).Value)).ToArray())
        Assert.Equal("", "" & t.出欠G.Item(76, 1).Value)
        t.TabControl1.SelectedTab = t.Tab出欠活動行動
        Assert.Equal({"20", "18", "36"}, {t.TB465.Text, t.TB468.Text, t.TB540.Text})
        t.TB467.Text = "5"
        CallOn(t, "出欠TB_KeyUp", t.TB467, EventArgs.Empty)
        ' Typing 5 into TB467 recomputes the totals: TB468 becomes 20−5=15, TB539 becomes 5 and
        ' TB540 becomes 38−5=33.
        Assert.Equal({"15", "5", "33"}, {t.TB468.Text, t.TB539.Text, t.TB540.Text})
        Done(t)
    End Sub

    <Fact>
    Public Sub Fill_for_everyone_sets_the_teacher_and_school_days_of_each_named_student()
        Dim t = OpenTuuti()
        Student(t, "1", "1", "青木　一郎")
        Student(t, "1", "2", "井上　花子")
        t.NUD1.Text = "1"
        CallOn(t, "NUD1_KeyUp", t.NUD1, EventArgs.Empty)
        t.担任1TB.Text = "佐藤　先生"
        t.TabControl1.SelectedTab = t.Tab出欠活動行動
        t.TB465.Text = "18" : t.TB471.Text = "20"
        ' 全員入力 copies item 67 to each student who has a name; student 3 has none and stays empty.
        CallOn(t, "全員入力", 67)
        For m = 0 To 11
            ' 465+6m for m from 0 to 11 gives the twelve items 465, 471, up to 531, each six
            ' apart.
            CallOn(t, "全員入力", 465 + 6 * m)
        Next
        Dim x = XOf(t)
        ' Items 537 and 540 both come to 38, which is 18+20.
        Assert.Equal({"佐藤　先生", "18", "20", "38", "38"}, {x(2, 67), x(2, 465), x(2, 471), x(2, 537), x(2, 540)})
        Assert.Equal("", x(3, 67))
        Assert.Equal("", x(3, 465))
        Done(t)
    End Sub

    <Fact>
    Public Sub A_recent_file_item_opens_its_file_and_edited_texts_reach_the_headers()
        Dim t = OpenTuuti()
        t.観点6TB.Text = "社会への関心"
        ' Setting Text from code leaves Modified False, so it is set by hand before the Leave
        ' handler is called directly.
        t.観点6TB.Modified = True
        CallOn(t, "観点TB_Leave", t.観点6TB, EventArgs.Empty)
        ' The 観点6 text reaches column 11 of 成績3G, and later of 学年G after the reopen, and it marks
        ' the form unsaved.
        Assert.Equal("社会への関心", t.成績3G.Columns(11).HeaderText)
        Assert.Equal(1, Sw(t))
        Student(t, "3", "1", "上田　三郎")
        Dim f = Path.GetFullPath("3組.tuu")
        FieldOf(t, "FileName2").SetValue(t, f)
        CallOn(t, "UWASAVE", 0)
        t.NewB.PerformClick()
        ' The first recent-file item is pointed at the saved file, and its click opens that file
        ' over the empty form that NewB left.
        t.なしToolStripMenuItem1.Text = f
        t.なしToolStripMenuItem1.PerformClick()
        Assert.Equal("上田　三郎", t.氏名TB.Text)
        Assert.Equal("社会への関心", t.学年G.Columns(11).HeaderText)
        CallOn(t, "情報保管")
        ' 情報保管 writes the last opened file at index 1, the line the first test seeds with 前回.tuu.
        Assert.Equal(f, File.ReadAllLines(SettingsFile)(1))
        Done(t)
    End Sub
End Class
