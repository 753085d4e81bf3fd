Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every grid's columns from the tables below in two passes, adds 1000 numbered rows,
    ''' then restores print, seal and window settings from the settings file. The first pass fills
    ''' the per-area grids. The second pass appends everything again onto 総合G.
    ''' </summary>
    Private Sub MDIParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Disposing a tab page also takes it off its tab control, so the import page is gone
        ' before any grid is built.
        Tab取込.Dispose() '取込を消す
        空文字セット()
        GRA3()
        ' The registration and elective-subject pages are removed the same way, after GRA3 has
        ' already set the print constants.
        Tab登録.Dispose() '登録を消す
        Tab選択教科.Dispose() '選択教科を消す
        印刷選択BT.SelectedIndex = 0
        印刷選択BT.Visible = False
        学年CB.Items.Clear()
        学年CB.Items.Add("")
        学年CB.Items.Add("1")
        学年CB.Items.Add("2")
        学年CB.Items.Add("3")
        クラスCB.Items.Clear()
        クラスCB.Items.Add("")
        ' The class list holds an empty first item and then 1 to 15, so each class number sits at
        ' the item index equal to it. For example, class 7 is item 7 and the blank is item 0.
        For I = 1 To 15 Step 1
            クラスCB.Items.Add(I.ToString) '2009/4/20
        Next
        性別CB.Items.Clear()
        性別CB.Items.Add("")
        性別CB.Items.Add("男")
        性別CB.Items.Add("女")
        転退CB.Items.Clear()
        転退CB.Items.Add("")
        転退CB.Items.Add("転学")
        転退CB.Items.Add("退学")
        基本G.Columns.Clear()
        成績1G.Columns.Clear()
        成績2G.Columns.Clear()
        成績3G.Columns.Clear()
        選択教科G.Columns.Clear()
        総合学習G.Columns.Clear()
        総合G.Columns.Clear()
        Dim II As Integer
        ' TTYPE 0 is the first pass and TTYPE 1 is the second pass, which targets 総合G. DDD is the
        ' index of the last column appended to 総合G, and -1 means none yet.
        Dim TTYPE As Object = 0
        Dim DDD As Integer = -1
        '↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓
        Dim wwwjs(,) As String '{}の中には一連番号になる数を入れる
        ' Rows 0 to 86; row 86 is the -9 end marker. The walk below has no bound check, so this
        ' table must always end with that marker or K runs past the array.
        ReDim wwwjs(86, 4) '←↑一連番号の最後の数に１を足す数

        ' Field 0 is the header. Field 1 is the divider width, and a leading "+" also makes the
        ' column read-only. Field 2 is the width, and a leading "+" also freezes it. A field 3 of
        ' 0 aligns middle-left. Field 4 is a colour name; "-1" means the colour of the row above,
        ' "" means no colour, and "-9" ends the table.
        wwwjs(0, 0) = "No." : wwwjs(0, 1) = "+0" : wwwjs(0, 2) = 30 : wwwjs(0, 3) = 1 : wwwjs(0, 4) = "WhiteSmoke"
        ' 氏名 carries "+" on its width, so it is frozen. Field 3 = 0 puts its text middle-left, and
        ' it names Honeydew directly rather than inheriting a colour.
        wwwjs(1, 0) = "氏　　名" : wwwjs(1, 1) = 5 : wwwjs(1, 2) = "+110" : wwwjs(1, 3) = 0 : wwwjs(1, 4) = "Honeydew"
        ' An empty colour name matches none of the colour tests, so this column keeps the grid's
        ' default background.
        wwwjs(2, 0) = "ふ り が な" : wwwjs(2, 1) = 3 : wwwjs(2, 2) = 130 : wwwjs(2, 3) = 0 : wwwjs(2, 4) = ""
        ' Each year's class and number pair shares one colour: LavenderBlush for year 1, MintCream
        ' for year 2 and LightCyan for year 3. These are the same year colours used by the grades
        ' and 総合学習 tables.
        wwwjs(3, 0) = "１年の学級" : wwwjs(3, 1) = 0 : wwwjs(3, 2) = 34 : wwwjs(3, 3) = 1 : wwwjs(3, 4) = "LavenderBlush"
        ' Resolves to LavenderBlush from row 3 during the walk. Divider 2 gives a wider gap after
        ' each year's pair than the 0 inside it.
        wwwjs(4, 0) = "１年の整理番号" : wwwjs(4, 1) = 2 : wwwjs(4, 2) = 36 : wwwjs(4, 3) = 1 : wwwjs(4, 4) = "-1"
        wwwjs(5, 0) = "２年の学級" : wwwjs(5, 1) = 0 : wwwjs(5, 2) = 34 : wwwjs(5, 3) = 1 : wwwjs(5, 4) = "MintCream"
        wwwjs(6, 0) = "２年の整理番号" : wwwjs(6, 1) = 2 : wwwjs(6, 2) = 36 : wwwjs(6, 3) = 1 : wwwjs(6, 4) = "-1"
        wwwjs(7, 0) = "３年の学級" : wwwjs(7, 1) = 0 : wwwjs(7, 2) = 34 : wwwjs(7, 3) = 1 : wwwjs(7, 4) = "LightCyan"
        ' The "+" on this width freezes column 8. Freezing a column freezes every column to its
        ' left, so in 基本G and 総合G columns 0 to 8, No. through the year-3 number, stay in view.
        wwwjs(8, 0) = "３年の整理番号" : wwwjs(8, 1) = 2 : wwwjs(8, 2) = "+36" : wwwjs(8, 3) = 1 : wwwjs(8, 4) = "-1"
        ' Divider widths act as group breaks: 0 inside a group, and 3 or 5 at its end. For
        ' example, 3 follows 性別 and 生日, closing the sex and birth-date groups.
        wwwjs(9, 0) = "性　別" : wwwjs(9, 1) = 3 : wwwjs(9, 2) = 28 : wwwjs(9, 3) = 1 : wwwjs(9, 4) = ""
        wwwjs(10, 0) = "生年号" : wwwjs(10, 1) = 0 : wwwjs(10, 2) = 37 : wwwjs(10, 3) = 1 : wwwjs(10, 4) = ""
        wwwjs(11, 0) = "生年" : wwwjs(11, 1) = 0 : wwwjs(11, 2) = 26 : wwwjs(11, 3) = 1 : wwwjs(11, 4) = ""
        wwwjs(12, 0) = "生月" : wwwjs(12, 1) = 0 : wwwjs(12, 2) = 26 : wwwjs(12, 3) = 1 : wwwjs(12, 4) = ""
        ' The birth date is split over four columns: era, year, month and day. Each is narrow, and
        ' field 3 = 1 leaves it at the grid's default alignment.
        wwwjs(13, 0) = "生日" : wwwjs(13, 1) = 3 : wwwjs(13, 2) = 29 : wwwjs(13, 3) = 1 : wwwjs(13, 4) = ""
        ' Address columns are wide and left-aligned through field 3 = 0. The postal code is 100
        ' wide and the address lines are 300.
        wwwjs(14, 0) = "現住所〒" : wwwjs(14, 1) = 0 : wwwjs(14, 2) = 100 : wwwjs(14, 3) = 0 : wwwjs(14, 4) = ""
        wwwjs(15, 0) = "現住所" : wwwjs(15, 1) = 0 : wwwjs(15, 2) = 300 : wwwjs(15, 3) = 0 : wwwjs(15, 4) = ""
        wwwjs(16, 0) = "変更住所" : wwwjs(16, 1) = 3 : wwwjs(16, 2) = 300 : wwwjs(16, 3) = 0 : wwwjs(16, 4) = ""
        wwwjs(17, 0) = "続柄" : wwwjs(17, 1) = 0 : wwwjs(17, 2) = 90 : wwwjs(17, 3) = 1 : wwwjs(17, 4) = ""
        wwwjs(18, 0) = "保護者氏名" : wwwjs(18, 1) = 0 : wwwjs(18, 2) = 130 : wwwjs(18, 3) = 0 : wwwjs(18, 4) = ""
        wwwjs(19, 0) = "保護者ふりがな" : wwwjs(19, 1) = 5 : wwwjs(19, 2) = 150 : wwwjs(19, 3) = 0 : wwwjs(19, 4) = ""


        ' The guardian address rows mirror the student's address rows 14 to 16, with the same
        ' widths and alignment.
        wwwjs(20, 0) = "保護者住所〒" : wwwjs(20, 1) = 0 : wwwjs(20, 2) = 100 : wwwjs(20, 3) = 0 : wwwjs(20, 4) = ""
        wwwjs(21, 0) = "保護者住所" : wwwjs(21, 1) = 0 : wwwjs(21, 2) = 300 : wwwjs(21, 3) = 0 : wwwjs(21, 4) = ""
        wwwjs(22, 0) = "保護者変更住所" : wwwjs(22, 1) = 0 : wwwjs(22, 2) = 300 : wwwjs(22, 3) = 0 : wwwjs(22, 4) = ""
        wwwjs(23, 0) = "保護者連絡先" : wwwjs(23, 1) = 3 : wwwjs(23, 2) = 150 : wwwjs(23, 3) = 0 : wwwjs(23, 4) = ""
        wwwjs(24, 0) = "入学前の経歴" : wwwjs(24, 1) = 3 : wwwjs(24, 2) = 400 : wwwjs(24, 3) = 0 : wwwjs(24, 4) = ""
        ' Dates are stored as separate era, year, month and day columns, each 52 wide. The same
        ' four-column pattern repeats for transfer in, leaving, the day before acceptance, and
        ' graduation.
        wwwjs(25, 0) = "入学・編入学(年号)" : wwwjs(25, 1) = 0 : wwwjs(25, 2) = 52 : wwwjs(25, 3) = 1 : wwwjs(25, 4) = ""
        wwwjs(26, 0) = "入学・編入学（年）" : wwwjs(26, 1) = 0 : wwwjs(26, 2) = 52 : wwwjs(26, 3) = 1 : wwwjs(26, 4) = ""
        wwwjs(27, 0) = "入学・編入学（月）" : wwwjs(27, 1) = 0 : wwwjs(27, 2) = 52 : wwwjs(27, 3) = 1 : wwwjs(27, 4) = ""
        wwwjs(28, 0) = "入学・編入学（日）" : wwwjs(28, 1) = 1 : wwwjs(28, 2) = 52 : wwwjs(28, 3) = 1 : wwwjs(28, 4) = ""
        ' Divider 1 after the day column and after the grade column marks sub-groups inside the
        ' admission block. Divider 3 is kept for the end of a whole block.
        wwwjs(29, 0) = "編入学の学年" : wwwjs(29, 1) = 1 : wwwjs(29, 2) = 52 : wwwjs(29, 3) = 1 : wwwjs(29, 4) = ""
        wwwjs(30, 0) = "入学・編入学の事由" : wwwjs(30, 1) = 1 : wwwjs(30, 2) = 300 : wwwjs(30, 3) = 0 : wwwjs(30, 4) = ""
        wwwjs(31, 0) = "転入学(年号)" : wwwjs(31, 1) = 0 : wwwjs(31, 2) = 52 : wwwjs(31, 3) = 1 : wwwjs(31, 4) = ""
        wwwjs(32, 0) = "転入学（年）" : wwwjs(32, 1) = 0 : wwwjs(32, 2) = 52 : wwwjs(32, 3) = 1 : wwwjs(32, 4) = ""
        wwwjs(33, 0) = "転入学（月）" : wwwjs(33, 1) = 0 : wwwjs(33, 2) = 52 : wwwjs(33, 3) = 1 : wwwjs(33, 4) = ""


        wwwjs(34, 0) = "転入学（日）" : wwwjs(34, 1) = 1 : wwwjs(34, 2) = 52 : wwwjs(34, 3) = 1 : wwwjs(34, 4) = ""
        wwwjs(35, 0) = "転入学の学年" : wwwjs(35, 1) = 1 : wwwjs(35, 2) = 52 : wwwjs(35, 3) = 1 : wwwjs(35, 4) = ""
        wwwjs(36, 0) = "転入学の学校名" : wwwjs(36, 1) = 0 : wwwjs(36, 2) = 200 : wwwjs(36, 3) = 0 : wwwjs(36, 4) = ""
        wwwjs(37, 0) = "転入学の所在地" : wwwjs(37, 1) = 0 : wwwjs(37, 2) = 300 : wwwjs(37, 3) = 0 : wwwjs(37, 4) = ""


        wwwjs(38, 0) = "転入学の事由等" : wwwjs(38, 1) = 3 : wwwjs(38, 2) = 300 : wwwjs(38, 3) = 0 : wwwjs(38, 4) = ""
        ' This column is 80 wide and opens the leaving block, which runs to row 50 and ends with
        ' divider 3.
        wwwjs(39, 0) = "転学／退学" : wwwjs(39, 1) = 0 : wwwjs(39, 2) = 80 : wwwjs(39, 3) = 1 : wwwjs(39, 4) = ""
        wwwjs(40, 0) = "学校を去った(年号)" : wwwjs(40, 1) = 0 : wwwjs(40, 2) = 52 : wwwjs(40, 3) = 1 : wwwjs(40, 4) = ""
        wwwjs(41, 0) = "学校を去った(年)" : wwwjs(41, 1) = 0 : wwwjs(41, 2) = 52 : wwwjs(41, 3) = 1 : wwwjs(41, 4) = ""
        wwwjs(42, 0) = "学校を去った(月)" : wwwjs(42, 1) = 1 : wwwjs(42, 2) = 52 : wwwjs(42, 3) = 1 : wwwjs(42, 4) = ""
        wwwjs(43, 0) = "学校を去った(日)" : wwwjs(43, 1) = 1 : wwwjs(43, 2) = 52 : wwwjs(43, 3) = 1 : wwwjs(43, 4) = ""
        wwwjs(44, 0) = "転学先受け入れた前日の　(年号)" : wwwjs(44, 1) = 0 : wwwjs(44, 2) = 52 : wwwjs(44, 3) = 1 : wwwjs(44, 4) = ""
        wwwjs(45, 0) = "転学先受け入れた前日の　(年)" : wwwjs(45, 1) = 0 : wwwjs(45, 2) = 52 : wwwjs(45, 3) = 1 : wwwjs(45, 4) = ""
        wwwjs(46, 0) = "転学先受け入れた前日の　(月)" : wwwjs(46, 1) = 0 : wwwjs(46, 2) = 52 : wwwjs(46, 3) = 1 : wwwjs(46, 4) = ""
        wwwjs(47, 0) = "転学先受け入れた前日の　(日)" : wwwjs(47, 1) = 1 : wwwjs(47, 2) = 52 : wwwjs(47, 3) = 1 : wwwjs(47, 4) = ""
        wwwjs(48, 0) = "転学先の学校名" : wwwjs(48, 1) = 0 : wwwjs(48, 2) = 200 : wwwjs(48, 3) = 0 : wwwjs(48, 4) = ""
        wwwjs(49, 0) = "転学・退学等の所在地" : wwwjs(49, 1) = 0 : wwwjs(49, 2) = 300 : wwwjs(49, 3) = 0 : wwwjs(49, 4) = ""


        wwwjs(50, 0) = "転学・退学等の事由等" : wwwjs(50, 1) = 3 : wwwjs(50, 2) = 300 : wwwjs(50, 3) = 0 : wwwjs(50, 4) = ""
        ' The graduation date ends with divider 3 on its day column, then the destination column
        ' closes with another 3.
        wwwjs(51, 0) = "卒業　(年号)" : wwwjs(51, 1) = 0 : wwwjs(51, 2) = 52 : wwwjs(51, 3) = 1 : wwwjs(51, 4) = ""
        wwwjs(52, 0) = "卒業　（年）" : wwwjs(52, 1) = 0 : wwwjs(52, 2) = 52 : wwwjs(52, 3) = 1 : wwwjs(52, 4) = ""
        wwwjs(53, 0) = "卒業　（月）" : wwwjs(53, 1) = 0 : wwwjs(53, 2) = 52 : wwwjs(53, 3) = 1 : wwwjs(53, 4) = ""
        wwwjs(54, 0) = "卒業　（日）" : wwwjs(54, 1) = 3 : wwwjs(54, 2) = 52 : wwwjs(54, 3) = 1 : wwwjs(54, 4) = ""
        wwwjs(55, 0) = "進学先・就職先等" : wwwjs(55, 1) = 3 : wwwjs(55, 2) = 300 : wwwjs(55, 3) = 0 : wwwjs(55, 4) = ""
        ' Rows 56 to 65 form the year-1 staff block. Only this row names a colour, and the nine
        ' "-1" rows below copy it in turn, so all ten end as LavenderBlush.
        wwwjs(56, 0) = "１学年の年度(年号)" : wwwjs(56, 1) = 0 : wwwjs(56, 2) = 52 : wwwjs(56, 3) = 1 : wwwjs(56, 4) = "LavenderBlush"
        wwwjs(57, 0) = "１学年の年度（年）" : wwwjs(57, 1) = 1 : wwwjs(57, 2) = 52 : wwwjs(57, 3) = 1 : wwwjs(57, 4) = "-1"
        wwwjs(58, 0) = "１学年の校長名①" : wwwjs(58, 1) = 0 : wwwjs(58, 2) = 100 : wwwjs(58, 3) = 0 : wwwjs(58, 4) = "-1"
        wwwjs(59, 0) = "１学年の校長期間①" : wwwjs(59, 1) = 1 : wwwjs(59, 2) = 150 : wwwjs(59, 3) = 0 : wwwjs(59, 4) = "-1"
        wwwjs(60, 0) = "１学年の校長名②" : wwwjs(60, 1) = 0 : wwwjs(60, 2) = 100 : wwwjs(60, 3) = 0 : wwwjs(60, 4) = "-1"
        wwwjs(61, 0) = "１学年の校長期間②" : wwwjs(61, 1) = 1 : wwwjs(61, 2) = 150 : wwwjs(61, 3) = 0 : wwwjs(61, 4) = "-1"
        wwwjs(62, 0) = "１学年の学級担任者名①" : wwwjs(62, 1) = 0 : wwwjs(62, 2) = 100 : wwwjs(62, 3) = 0 : wwwjs(62, 4) = "-1"
        wwwjs(63, 0) = "１学年の学級担任期間①" : wwwjs(63, 1) = 1 : wwwjs(63, 2) = 150 : wwwjs(63, 3) = 0 : wwwjs(63, 4) = "-1"
        wwwjs(64, 0) = "１学年の学級担任者名②" : wwwjs(64, 1) = 0 : wwwjs(64, 2) = 150 : wwwjs(64, 3) = 0 : wwwjs(64, 4) = "-1"
        wwwjs(65, 0) = "１学年の学級担任期間②" : wwwjs(65, 1) = 3 : wwwjs(65, 2) = 150 : wwwjs(65, 3) = 0 : wwwjs(65, 4) = "-1"
        ' The year-2 block restarts the colour chain with MintCream, and rows 67 to 75 inherit it.
        wwwjs(66, 0) = "２学年の年度(年号)" : wwwjs(66, 1) = 0 : wwwjs(66, 2) = 52 : wwwjs(66, 3) = 1 : wwwjs(66, 4) = "MintCream"
        wwwjs(67, 0) = "２学年の年度（年）" : wwwjs(67, 1) = 1 : wwwjs(67, 2) = 52 : wwwjs(67, 3) = 1 : wwwjs(67, 4) = "-1"

        wwwjs(68, 0) = "２学年の校長名①" : wwwjs(68, 1) = 0 : wwwjs(68, 2) = 100 : wwwjs(68, 3) = 0 : wwwjs(68, 4) = "-1"
        wwwjs(69, 0) = "２学年の校長期間①" : wwwjs(69, 1) = 1 : wwwjs(69, 2) = 150 : wwwjs(69, 3) = 0 : wwwjs(69, 4) = "-1"
        wwwjs(70, 0) = "２学年の校長名②" : wwwjs(70, 1) = 0 : wwwjs(70, 2) = 100 : wwwjs(70, 3) = 0 : wwwjs(70, 4) = "-1"
        wwwjs(71, 0) = "２学年の校長期間②" : wwwjs(71, 1) = 1 : wwwjs(71, 2) = 150 : wwwjs(71, 3) = 0 : wwwjs(71, 4) = "-1"
        wwwjs(72, 0) = "２学年の学級担任者名①" : wwwjs(72, 1) = 0 : wwwjs(72, 2) = 100 : wwwjs(72, 3) = 0 : wwwjs(72, 4) = "-1"
        wwwjs(73, 0) = "２学年の学級担任期間①" : wwwjs(73, 1) = 1 : wwwjs(73, 2) = 150 : wwwjs(73, 3) = 0 : wwwjs(73, 4) = "-1"
        wwwjs(74, 0) = "２学年の学級担任者名②" : wwwjs(74, 1) = 0 : wwwjs(74, 2) = 100 : wwwjs(74, 3) = 0 : wwwjs(74, 4) = "-1"
        wwwjs(75, 0) = "２学年の学級担任期間②" : wwwjs(75, 1) = 3 : wwwjs(75, 2) = 150 : wwwjs(75, 3) = 0 : wwwjs(75, 4) = "-1"
        ' The year-3 block uses LightCyan for rows 76 to 85. Row 85 is the last data row before
        ' the end marker at 86.
        wwwjs(76, 0) = "３学年の年度(年号)" : wwwjs(76, 1) = 0 : wwwjs(76, 2) = 52 : wwwjs(76, 3) = 1 : wwwjs(76, 4) = "LightCyan"
        wwwjs(77, 0) = "３学年の年度（年）" : wwwjs(77, 1) = 1 : wwwjs(77, 2) = 52 : wwwjs(77, 3) = 1 : wwwjs(77, 4) = "-1"
        wwwjs(78, 0) = "３学年の校長名①" : wwwjs(78, 1) = 0 : wwwjs(78, 2) = 100 : wwwjs(78, 3) = 0 : wwwjs(78, 4) = "-1"
        wwwjs(79, 0) = "３学年の校長期間①" : wwwjs(79, 1) = 1 : wwwjs(79, 2) = 150 : wwwjs(79, 3) = 0 : wwwjs(79, 4) = "-1"
        wwwjs(80, 0) = "３学年の校長名②" : wwwjs(80, 1) = 0 : wwwjs(80, 2) = 100 : wwwjs(80, 3) = 0 : wwwjs(80, 4) = "-1"
        wwwjs(81, 0) = "３学年の校長期間②" : wwwjs(81, 1) = 1 : wwwjs(81, 2) = 150 : wwwjs(81, 3) = 0 : wwwjs(81, 4) = "-1"
        wwwjs(82, 0) = "３学年の学級担任者名①" : wwwjs(82, 1) = 0 : wwwjs(82, 2) = 100 : wwwjs(82, 3) = 0 : wwwjs(82, 4) = "-1"
        wwwjs(83, 0) = "３学年の学級担任期間①" : wwwjs(83, 1) = 1 : wwwjs(83, 2) = 150 : wwwjs(83, 3) = 0 : wwwjs(83, 4) = "-1"
        wwwjs(84, 0) = "３学年の学級担任者名②" : wwwjs(84, 1) = 0 : wwwjs(84, 2) = 100 : wwwjs(84, 3) = 0 : wwwjs(84, 4) = "-1"
        wwwjs(85, 0) = "３学年の学級担任期間②" : wwwjs(85, 1) = 3 : wwwjs(85, 2) = 150 : wwwjs(85, 3) = 0 : wwwjs(85, 4) = "-1"
        ' End marker; only field 4 is tested, as the string "-9".
        wwwjs(86, 0) = -9 : wwwjs(86, 1) = -9 : wwwjs(86, 2) = -9 : wwwjs(86, 3) = -9 : wwwjs(86, 4) = "-9"
        '↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑
90:
        ' Both passes start the basic walk here. On the second pass the colour fields already hold
        ' resolved names, so the "-1" test finds nothing left to copy.
        K = -1
100:
        ' In the first pass K equals the column index, because the grid was cleared above and gets
        ' one column per row.
        K += 1 '↓↓↓カラム指定モード↓↓↓
        ' Only field 4 ends the walk; the marker's other fields are never read.
        If wwwjs(K, 4) = "-9" Then
            GoTo 110 '書き込みモードへ
        End If
        ' Second pass: 総合G is empty here and DDD climbs with K, so Columns(K) and Columns(DDD) are
        ' the same column.
        If TTYPE = 1 Then
            ' DDD is incremented before the Add, so after row 0 it is 0 and after row 85 it is 85,
            ' matching K.
            DDD += 1 '総合所見
            総合G.Columns.Add("", wwwjs(K, 0))
            総合G.Columns(K).DividerWidth = wwwjs(K, 1)
            総合G.Columns(K).Width = wwwjs(K, 2)
            ' Field 3 is a string compared with the number 0, so "0" matches by numeric
            ' conversion. Any other value, such as "1", leaves the grid's default alignment.
            If wwwjs(K, 3) = 0 Then
                総合G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' The resolved colour is written back into the row, so a run of "-1" rows all take the
            ' last named colour above them. For example, row 4 takes LavenderBlush from row 3. Row
            ' 0 must never be "-1", since K - 1 would be -1.
            If wwwjs(K, 4) = "-1" Then
                wwwjs(K, 4) = wwwjs(K - 1, 4)
            End If
            ' A colour name not tested here leaves the default background.
            If wwwjs(K, 4) = "WhiteSmoke" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If wwwjs(K, 4) = "Honeydew" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If wwwjs(K, 4) = "LavenderBlush" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If wwwjs(K, 4) = "MintCream" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If wwwjs(K, 4) = "LightCyan" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If wwwjs(K, 4) = "Azure" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            総合G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable '2013/3/22修正
            ' Numeric entries are stored as strings, so "+0" converts to a divider width of 0 and
            ' still marks the column read-only.
            If wwwjs(K, 1).Contains("+") Then
                総合G.Columns(K).ReadOnly = True
            End If
            ' Freezing a column also freezes the columns to its left, so "No." through "氏名" stay
            ' in view while scrolling.
            If wwwjs(K, 2).Contains("+") Then
                総合G.Columns(K).Frozen = True
            End If
        Else
            基本G.Columns.Add("", wwwjs(K, 0))
            基本G.Columns(K).DividerWidth = wwwjs(K, 1)
            基本G.Columns(K).Width = wwwjs(K, 2)
            ' The first-pass branch repeats the 総合G steps on 基本G. K serves as the column index
            ' because 基本G receives exactly one column per row.
            If wwwjs(K, 3) = 0 Then
                基本G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' On the first pass this is where the "-1" names are replaced for good, and the second
            ' pass reads the replaced values.
            If wwwjs(K, 4) = "-1" Then
                wwwjs(K, 4) = wwwjs(K - 1, 4)
            End If
            If wwwjs(K, 4) = "WhiteSmoke" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If wwwjs(K, 4) = "Honeydew" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If wwwjs(K, 4) = "LavenderBlush" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If wwwjs(K, 4) = "MintCream" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If wwwjs(K, 4) = "LightCyan" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If wwwjs(K, 4) = "Azure" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            基本G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable '2013/3/22修正
            If wwwjs(K, 1).Contains("+") Then
                基本G.Columns(K).ReadOnly = True
            End If
            If wwwjs(K, 2).Contains("+") Then
                基本G.Columns(K).Frozen = True
            End If
        End If
        ' The walk loops back until the marker row, adding 86 columns for rows 0 to 85.
        GoTo 100
        '↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑
110:
        ' II is the school year, 1 to 3, that the grades table is being walked for.
        II = 1 '1なら最初l2なら2回裏1年表3回裏2年表4回裏3年表5回裏1年裏6回裏2年裏7回裏3年裏
        ' This is declared after label 110, so the GoTo 90 of the second pass runs this ReDim and
        ' all the assignments below again.
        Dim wwwjsw(,) As String '{}の中には一連番号になる数を入れる
        ' Refilled on every pass, because the year loop below rewrites headers and colours in
        ' place. The second pass needs the year-1 labels again.
        ReDim wwwjsw(50, 4) '←↑一連番号の最後の数に１を足す数

        ' Row 0 must name a colour rather than "-1", because the inheritance step reads row K - 1.
        wwwjsw(0, 0) = "No." : wwwjsw(0, 1) = "+0" : wwwjsw(0, 2) = 30 : wwwjsw(0, 3) = 1 : wwwjsw(0, 4) = "WhiteSmoke"

        ' The identity rows here take "+" on the divider, so class and number are marked
        ' read-only. In the basic table the same headers have plain dividers and stay editable.
        wwwjsw(1, 0) = "１年の学級" : wwwjsw(1, 1) = "+0" : wwwjsw(1, 2) = 34 : wwwjsw(1, 3) = 1 : wwwjsw(1, 4) = "LavenderBlush"
        wwwjsw(2, 0) = "１年の整理番号" : wwwjsw(2, 1) = "+2" : wwwjsw(2, 2) = 36 : wwwjsw(2, 3) = 1 : wwwjsw(2, 4) = "-1"
        ' 氏名 is both read-only through its divider and frozen through its width, like the basic
        ' table's 氏名.
        wwwjsw(3, 0) = "氏　　名" : wwwjsw(3, 1) = "+5" : wwwjsw(3, 2) = "+110" : wwwjsw(3, 3) = 0 : wwwjsw(3, 4) = "Honeydew"
        ' Each subject's rating column has no colour and is 30 wide. The viewpoint columns after
        ' it are Azure.
        wwwjsw(4, 0) = "　国語　　評定　　" : wwwjsw(4, 1) = 0 : wwwjsw(4, 2) = 30 : wwwjsw(4, 3) = 1 : wwwjsw(4, 4) = ""
        ' Only the first viewpoint names Azure, and the "-1" rows after it take Azure when they
        ' are resolved.
        wwwjsw(5, 0) = "国語への関心・意欲・態度" : wwwjsw(5, 1) = 0 : wwwjsw(5, 2) = 26 : wwwjsw(5, 3) = 1 : wwwjsw(5, 4) = "Azure"
        ' Assigning the integer -1 to a String array stores "-1", so the string test in the loop
        ' still matches.
        wwwjsw(6, 0) = "話す・聞く能力" : wwwjsw(6, 1) = 0 : wwwjsw(6, 2) = 26 : wwwjsw(6, 3) = 1 : wwwjsw(6, 4) = -1
        wwwjsw(7, 0) = "書く能力" : wwwjsw(7, 1) = 0 : wwwjsw(7, 2) = 26 : wwwjsw(7, 3) = 1 : wwwjsw(7, 4) = -1
        wwwjsw(8, 0) = "読む能力" : wwwjsw(8, 1) = 0 : wwwjsw(8, 2) = 26 : wwwjsw(8, 3) = 1 : wwwjsw(8, 4) = -1
        ' Divider 2 closes each subject group. The last group, 外国語, closes with 3 instead.
        wwwjsw(9, 0) = "言語についての知識・理解・技能" : wwwjsw(9, 1) = 2 : wwwjsw(9, 2) = 28 : wwwjsw(9, 3) = 1 : wwwjsw(9, 4) = -1

        wwwjsw(10, 0) = "　社会　　評定" : wwwjsw(10, 1) = 0 : wwwjsw(10, 2) = 30 : wwwjsw(10, 3) = 1 : wwwjsw(10, 4) = ""
        ' The rating row before this one names "", so each subject's chain restarts from an
        ' explicit Azure here rather than from a blank.
        wwwjsw(11, 0) = "社会的事象への関心・意欲・態度" : wwwjsw(11, 1) = 0 : wwwjsw(11, 2) = 26 : wwwjsw(11, 3) = 1 : wwwjsw(11, 4) = "Azure"
        wwwjsw(12, 0) = "社会的な思考・判断・表現" : wwwjsw(12, 1) = 0 : wwwjsw(12, 2) = 26 : wwwjsw(12, 3) = 1 : wwwjsw(12, 4) = -1
        wwwjsw(13, 0) = "資料活用の技能" : wwwjsw(13, 1) = 0 : wwwjsw(13, 2) = 26 : wwwjsw(13, 3) = 1 : wwwjsw(13, 4) = -1
        wwwjsw(14, 0) = "社会的事象についての知識・理解" : wwwjsw(14, 1) = 2 : wwwjsw(14, 2) = 28 : wwwjsw(14, 3) = 1 : wwwjsw(14, 4) = -1

        wwwjsw(15, 0) = "　数学　　評定　　" : wwwjsw(15, 1) = 0 : wwwjsw(15, 2) = 30 : wwwjsw(15, 3) = 1 : wwwjsw(15, 4) = ""
        wwwjsw(16, 0) = "数学への関心・意欲・態度" : wwwjsw(16, 1) = 0 : wwwjsw(16, 2) = 26 : wwwjsw(16, 3) = 1 : wwwjsw(16, 4) = "Azure"
        wwwjsw(17, 0) = "数学的な見方や考え方" : wwwjsw(17, 1) = 0 : wwwjsw(17, 2) = 26 : wwwjsw(17, 3) = 1 : wwwjsw(17, 4) = -1
        wwwjsw(18, 0) = "数学的な技能" : wwwjsw(18, 1) = 0 : wwwjsw(18, 2) = 26 : wwwjsw(18, 3) = 1 : wwwjsw(18, 4) = -1
        wwwjsw(19, 0) = "数量や図形などについての知識・理解" : wwwjsw(19, 1) = 2 : wwwjsw(19, 2) = 28 : wwwjsw(19, 3) = 1 : wwwjsw(19, 4) = -1

        wwwjsw(20, 0) = "　理科　　評定　　" : wwwjsw(20, 1) = 0 : wwwjsw(20, 2) = 30 : wwwjsw(20, 3) = 1 : wwwjsw(20, 4) = ""
        wwwjsw(21, 0) = "自然事象への関心・意欲・態度" : wwwjsw(21, 1) = 0 : wwwjsw(21, 2) = 26 : wwwjsw(21, 3) = 1 : wwwjsw(21, 4) = "Azure"
        wwwjsw(22, 0) = "科学的な思考・表現" : wwwjsw(22, 1) = 0 : wwwjsw(22, 2) = 26 : wwwjsw(22, 3) = 1 : wwwjsw(22, 4) = -1
        wwwjsw(23, 0) = "観察・実験の技能" : wwwjsw(23, 1) = 0 : wwwjsw(23, 2) = 26 : wwwjsw(23, 3) = 1 : wwwjsw(23, 4) = -1
        wwwjsw(24, 0) = "自然事象についての知識・理解" : wwwjsw(24, 1) = 2 : wwwjsw(24, 2) = 28 : wwwjsw(24, 3) = 1 : wwwjsw(24, 4) = -1

        wwwjsw(25, 0) = "　音楽　　評定　　" : wwwjsw(25, 1) = 0 : wwwjsw(25, 2) = 30 : wwwjsw(25, 3) = 1 : wwwjsw(25, 4) = ""
        wwwjsw(26, 0) = "音楽への関心・意欲・態度" : wwwjsw(26, 1) = 0 : wwwjsw(26, 2) = 26 : wwwjsw(26, 3) = 1 : wwwjsw(26, 4) = "Azure"
        wwwjsw(27, 0) = "音楽表現の創意工夫" : wwwjsw(27, 1) = 0 : wwwjsw(27, 2) = 26 : wwwjsw(27, 3) = 1 : wwwjsw(27, 4) = -1
        wwwjsw(28, 0) = "音楽表現の技能" : wwwjsw(28, 1) = 0 : wwwjsw(28, 2) = 26 : wwwjsw(28, 3) = 1 : wwwjsw(28, 4) = -1
        wwwjsw(29, 0) = "鑑賞の能力" : wwwjsw(29, 1) = 2 : wwwjsw(29, 2) = 28 : wwwjsw(29, 3) = 1 : wwwjsw(29, 4) = -1

        wwwjsw(30, 0) = "　美術　　評定　　" : wwwjsw(30, 1) = 0 : wwwjsw(30, 2) = 30 : wwwjsw(30, 3) = 1 : wwwjsw(30, 4) = ""
        wwwjsw(31, 0) = "美術への関心・意欲・態度" : wwwjsw(31, 1) = 0 : wwwjsw(31, 2) = 26 : wwwjsw(31, 3) = 1 : wwwjsw(31, 4) = "Azure"
        wwwjsw(32, 0) = "発想や構想の能力" : wwwjsw(32, 1) = 0 : wwwjsw(32, 2) = 26 : wwwjsw(32, 3) = 1 : wwwjsw(32, 4) = -1
        wwwjsw(33, 0) = "創造的な技能" : wwwjsw(33, 1) = 0 : wwwjsw(33, 2) = 26 : wwwjsw(33, 3) = 1 : wwwjsw(33, 4) = -1
        wwwjsw(34, 0) = "鑑賞の能力" : wwwjsw(34, 1) = 2 : wwwjsw(34, 2) = 28 : wwwjsw(34, 3) = 1 : wwwjsw(34, 4) = -1

        wwwjsw(35, 0) = "　保健体育　評定　" : wwwjsw(35, 1) = 0 : wwwjsw(35, 2) = 30 : wwwjsw(35, 3) = 1 : wwwjsw(35, 4) = ""
        wwwjsw(36, 0) = "運動や健康・安全への関心・意欲・態度" : wwwjsw(36, 1) = 0 : wwwjsw(36, 2) = 26 : wwwjsw(36, 3) = 1 : wwwjsw(36, 4) = "Azure"
        wwwjsw(37, 0) = "運動や健康・安全についての思考・判断" : wwwjsw(37, 1) = 0 : wwwjsw(37, 2) = 26 : wwwjsw(37, 3) = 1 : wwwjsw(37, 4) = -1
        wwwjsw(38, 0) = "運動の技能" : wwwjsw(38, 1) = 0 : wwwjsw(38, 2) = 26 : wwwjsw(38, 3) = 1 : wwwjsw(38, 4) = -1
        wwwjsw(39, 0) = "運動や健康・安全についての知識・理解" : wwwjsw(39, 1) = 2 : wwwjsw(39, 2) = 28 : wwwjsw(39, 3) = 1 : wwwjsw(39, 4) = -1

        wwwjsw(40, 0) = "　技術家庭　評定　　" : wwwjsw(40, 1) = 0 : wwwjsw(40, 2) = 30 : wwwjsw(40, 3) = 1 : wwwjsw(40, 4) = ""
        wwwjsw(41, 0) = "生活や技術への関心・意欲・態度" : wwwjsw(41, 1) = 0 : wwwjsw(41, 2) = 26 : wwwjsw(41, 3) = 1 : wwwjsw(41, 4) = "Azure"
        wwwjsw(42, 0) = "生活を工夫し創造する能力" : wwwjsw(42, 1) = 0 : wwwjsw(42, 2) = 26 : wwwjsw(42, 3) = 1 : wwwjsw(42, 4) = -1
        wwwjsw(43, 0) = "生活の技能" : wwwjsw(43, 1) = 0 : wwwjsw(43, 2) = 26 : wwwjsw(43, 3) = 1 : wwwjsw(43, 4) = -1
        wwwjsw(44, 0) = "生活や技術についての知識・理解" : wwwjsw(44, 1) = 2 : wwwjsw(44, 2) = 28 : wwwjsw(44, 3) = 1 : wwwjsw(44, 4) = -1

        ' 外国語 uses width 33 for its rating and its last viewpoint, where the other subjects use 30
        ' and 28.
        wwwjsw(45, 0) = "　外国語　評定　" : wwwjsw(45, 1) = 0 : wwwjsw(45, 2) = 33 : wwwjsw(45, 3) = 1 : wwwjsw(45, 4) = ""
        wwwjsw(46, 0) = "コミュニケ│ションへの関心・意欲・態度" : wwwjsw(46, 1) = 0 : wwwjsw(46, 2) = 26 : wwwjsw(46, 3) = 1 : wwwjsw(46, 4) = "Azure"
        wwwjsw(47, 0) = "外国語表現の能力" : wwwjsw(47, 1) = 0 : wwwjsw(47, 2) = 26 : wwwjsw(47, 3) = 1 : wwwjsw(47, 4) = -1
        wwwjsw(48, 0) = "外国語理解の能力" : wwwjsw(48, 1) = 0 : wwwjsw(48, 2) = 26 : wwwjsw(48, 3) = 1 : wwwjsw(48, 4) = -1
        wwwjsw(49, 0) = "言語や文化についての知識・理解" : wwwjsw(49, 1) = 3 : wwwjsw(49, 2) = 33 : wwwjsw(49, 3) = 1 : wwwjsw(49, 4) = -1
        ' The marker is at index 50, so each year walks K from 0 to 49, which is 50 rows per year.
        wwwjsw(50, 0) = -9 : wwwjsw(50, 1) = -9 : wwwjsw(50, 2) = -9 : wwwjsw(50, 3) = -9 : wwwjsw(50, 4) = "-9"
1090:
        ' The same rows are walked three times. Values changed in one year carry into the next.
        K = -1
1000:
        ' K starts at 0 for each year because label 1090 resets it to -1.
        K += 1
        ' Sentinel handling: after year 1 go to year 2, after year 2 go to year 3, and after year
        ' 3 continue to the next table.
        If wwwjsw(K, 4) = "-9" And II = 1 Then
            ' With three years of 50 rows each, the first pass makes 150 routine calls in all, 50
            ' for each grade routine.
            II = 2 '裏1年表
            GoTo 1090
        End If
        If wwwjsw(K, 4) = "-9" And II = 2 Then
            II = 3 '裏2年表
            GoTo 1090
        End If
        If wwwjsw(K, 4) = "-9" And II = 3 Then
            ' II is left at 3 when the walk leaves for the 総合学習 table.
            GoTo 1100 '裏3年表
        End If
        '裏表
        If TTYPE = 1 Then
            ' Rows 0 to 3 (No., class, number, name) are already in 総合G from the basic table. They
            ' are skipped without bumping DDD.
            If K <= 3 Then GoTo 1000
            ' DDD is bumped once per grade entry, 46 per year (K 4 to 49).
            DDD += 1 '総合所見
            ' On the second pass K starts at 4 here, so copying stays within the subject rows. For
            ' example, row 5's Azure flows to rows 6 to 9.
            If wwwjsw(K, 4) = "-1" Then
                wwwjsw(K, 4) = wwwjsw(K - 1, 4)
            End If
            If wwwjsw(K, 4) = "LavenderBlush" And II = 2 And K <= 2 Then
                wwwjsw(K, 4) = "MintCream"
            End If
            If wwwjsw(K, 4) = "MintCream" And II = 3 And K <= 2 Then
                wwwjsw(K, 4) = "LightCyan"
            End If

            ' A header that is exactly one circled digit gets the first five characters of the
            ' previous row's stored header in front of it. For example, "①" after "１学年の校長名" would
            ' become "１学年の校①".
            If wwwjsw(K, 0) = "①" Or wwwjsw(K, 0) = "②" Or wwwjsw(K, 0) = "③" Or wwwjsw(K, 0) = "④" Or wwwjsw(K, 0) = "⑤" Then
                wwwjsw(K, 0) = Mid(wwwjsw(K - 1, 0), 1, 5) & wwwjsw(K, 0)
            End If

            ' Runs only after year 1 has left "１" in the stored headers. Every full-width "１" in a
            ' header is replaced, not just the year.
            If II = 2 Then
                wwwjsw(K, 0) = wwwjsw(K, 0).Replace("１", "２")
            End If
            ' This works only because year 2 already stored "２". For example, "１年の学級" becomes
            ' "２年の学級" and then "３年の学級".
            If II = 3 Then
                wwwjsw(K, 0) = wwwjsw(K, 0).Replace("２", "３")
            End If

            ' Exactly one of the three calls runs for each row, chosen by II. TTYPE and the
            ' already-bumped DDD are passed along with the row's five fields.
            If II = 1 Then
                ' Each year goes to its own grid routine with the row's fields plus TTYPE and DDD.
                Call 成績1SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If

            If II = 2 Then
                Call 成績2SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If
            If II = 3 Then
                Call 成績3SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If

        Else
            ' Resolved in place; row 2 keeps the colour from year 1 until the lines below recolour
            ' it.
            If wwwjsw(K, 4) = "-1" Then
                wwwjsw(K, 4) = wwwjsw(K - 1, 4)
            End If
            ' This chain relies on the stored value from the previous year. Year 2 turns rows 1
            ' and 2 from LavenderBlush to MintCream, and year 3 turns MintCream to LightCyan. That
            ' matches the year colours of the basic table. K <= 2 keeps 氏名 and the subject colours
            ' unchanged.
            If wwwjsw(K, 4) = "LavenderBlush" And II = 2 And K <= 2 Then
                wwwjsw(K, 4) = "MintCream"
            End If
            If wwwjsw(K, 4) = "MintCream" And II = 3 And K <= 2 Then
                wwwjsw(K, 4) = "LightCyan"
            End If
            ' This applies the same circled-digit prefix rule as the second-pass branch, using the
            ' previous row's header after it has been rewritten.
            If wwwjsw(K, 0) = "①" Or wwwjsw(K, 0) = "②" Or wwwjsw(K, 0) = "③" Or wwwjsw(K, 0) = "④" Or wwwjsw(K, 0) = "⑤" Then
                wwwjsw(K, 0) = Mid(wwwjsw(K - 1, 0), 1, 5) & wwwjsw(K, 0)
            End If

            ' The same in-place header rewrite as the second-pass branch, with the same order
            ' dependency on the previous year.
            If II = 2 Then
                wwwjsw(K, 0) = wwwjsw(K, 0).Replace("１", "２")
            End If
            If II = 3 Then
                wwwjsw(K, 0) = wwwjsw(K, 0).Replace("２", "３")
            End If

            ' On the first pass DDD stays -1 for every call, since only the second-pass branch
            ' bumps it.
            If II = 1 Then
                Call 成績1SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If
            If II = 2 Then
                Call 成績2SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If
            If II = 3 Then
                Call 成績3SET(wwwjsw(K, 0), wwwjsw(K, 1), wwwjsw(K, 2), wwwjsw(K, 3), wwwjsw(K, 4), TTYPE, DDD)
            End If
        End If
        ' The walk loops back here, and the three sentinel tests at the top are its only exits.
        GoTo 1000
        '↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑

1100:
        '↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓
        Dim wwwjsz(,) As String '{}の中には一連番号になる数を入れる
        ' Rows 0 to 83; row 83 is the -9 end marker and must stay last.
        ReDim wwwjsz(83, 4) '←↑一連番号の最後の数に１を足す数

        ' This table is walked once per pass, not once per year, since each year already has its
        ' own rows.
        wwwjsz(0, 0) = "No." : wwwjsz(0, 1) = "+0" : wwwjsz(0, 2) = 30 : wwwjsz(0, 3) = 1 : wwwjsz(0, 4) = "WhiteSmoke"
        ' As in the grades table, the class and number columns are read-only through their "+"
        ' dividers.
        wwwjsz(1, 0) = "１年の学級" : wwwjsz(1, 1) = "+0" : wwwjsz(1, 2) = 34 : wwwjsz(1, 3) = 1 : wwwjsz(1, 4) = "LavenderBlush"
        wwwjsz(2, 0) = "１年の整理番号" : wwwjsz(2, 1) = "+2" : wwwjsz(2, 2) = 36 : wwwjsz(2, 3) = 1 : wwwjsz(2, 4) = "-1"
        wwwjsz(3, 0) = "２年の学級" : wwwjsz(3, 1) = "+0" : wwwjsz(3, 2) = 34 : wwwjsz(3, 3) = 1 : wwwjsz(3, 4) = "MintCream"
        wwwjsz(4, 0) = "２年の整理番号" : wwwjsz(4, 1) = "+2" : wwwjsz(4, 2) = 36 : wwwjsz(4, 3) = 1 : wwwjsz(4, 4) = "-1"
        wwwjsz(5, 0) = "３年の学級" : wwwjsz(5, 1) = "+0" : wwwjsz(5, 2) = 34 : wwwjsz(5, 3) = 1 : wwwjsz(5, 4) = "LightCyan"
        ' The "+36" freezes column 6. With 氏名 at column 7 also frozen, columns 0 to 7 stay in view
        ' in 総合学習G.
        wwwjsz(6, 0) = "３年の整理番号" : wwwjsz(6, 1) = "+2" : wwwjsz(6, 2) = "+36" : wwwjsz(6, 3) = 1 : wwwjsz(6, 4) = "-1"
        wwwjsz(7, 0) = "氏　　名" : wwwjsz(7, 1) = "+5" : wwwjsz(7, 2) = "+110" : wwwjsz(7, 3) = 0 : wwwjsz(7, 4) = "Honeydew"


        ' The free-text columns are 400 wide and left-aligned through field 3 = 0. Divider 3 after
        ' each set of three closes the group.
        wwwjsz(8, 0) = "道徳（１年）" : wwwjsz(8, 1) = 0 : wwwjsz(8, 2) = 400 : wwwjsz(8, 3) = 0 : wwwjsz(8, 4) = ""
        wwwjsz(9, 0) = "道徳（２年）　" : wwwjsz(9, 1) = 0 : wwwjsz(9, 2) = 400 : wwwjsz(9, 3) = 0 : wwwjsz(9, 4) = ""
        wwwjsz(10, 0) = "道徳（３年）" : wwwjsz(10, 1) = 3 : wwwjsz(10, 2) = 400 : wwwjsz(10, 3) = 0 : wwwjsz(10, 4) = ""
        ' 学習活動, 観点 and 評価 come as three rows for each year, with the year digit written into each
        ' header rather than rewritten by the code.
        wwwjsz(11, 0) = "総合的な学習の時間の記録（１年学習活動）" : wwwjsz(11, 1) = 0 : wwwjsz(11, 2) = 400 : wwwjsz(11, 3) = 0 : wwwjsz(11, 4) = ""
        wwwjsz(12, 0) = "総合的な学習の時間の記録（１年観点）　" : wwwjsz(12, 1) = 0 : wwwjsz(12, 2) = 400 : wwwjsz(12, 3) = 0 : wwwjsz(12, 4) = ""
        wwwjsz(13, 0) = "総合的な学習の時間の記録（１年評価）" : wwwjsz(13, 1) = 3 : wwwjsz(13, 2) = 400 : wwwjsz(13, 3) = 0 : wwwjsz(13, 4) = ""

        wwwjsz(14, 0) = "総合的な学習の時間の記録（２年学習活動）" : wwwjsz(14, 1) = 0 : wwwjsz(14, 2) = 400 : wwwjsz(14, 3) = 0 : wwwjsz(14, 4) = ""
        wwwjsz(15, 0) = "総合的な学習の時間の記録（２年観点）　" : wwwjsz(15, 1) = 0 : wwwjsz(15, 2) = 400 : wwwjsz(15, 3) = 0 : wwwjsz(15, 4) = ""
        wwwjsz(16, 0) = "総合的な学習の時間の記録（２年評価）" : wwwjsz(16, 1) = 3 : wwwjsz(16, 2) = 400 : wwwjsz(16, 3) = 0 : wwwjsz(16, 4) = ""
        wwwjsz(17, 0) = "総合的な学習の時間の記録（３年学習活動）" : wwwjsz(17, 1) = 0 : wwwjsz(17, 2) = 400 : wwwjsz(17, 3) = 0 : wwwjsz(17, 4) = ""
        wwwjsz(18, 0) = "総合的な学習の時間の記録（３年観点）　" : wwwjsz(18, 1) = 0 : wwwjsz(18, 2) = 400 : wwwjsz(18, 3) = 0 : wwwjsz(18, 4) = ""
        wwwjsz(19, 0) = "総合的な学習の時間の記録（３年評価）" : wwwjsz(19, 1) = 3 : wwwjsz(19, 2) = 400 : wwwjsz(19, 3) = 0 : wwwjsz(19, 4) = ""
        ' These "-1" rows inherit "" from row 19, so they get no background. So do the rows down
        ' to 61.
        wwwjsz(20, 0) = "特別活動の観点①" : wwwjsz(20, 1) = 0 : wwwjsz(20, 2) = 400 : wwwjsz(20, 3) = 0 : wwwjsz(20, 4) = "-1"
        wwwjsz(21, 0) = "特別活動の観点②" : wwwjsz(21, 1) = 0 : wwwjsz(21, 2) = 400 : wwwjsz(21, 3) = 0 : wwwjsz(21, 4) = "-1"
        wwwjsz(22, 0) = "特別活動の観点③" : wwwjsz(22, 1) = 3 : wwwjsz(22, 2) = 400 : wwwjsz(22, 3) = 0 : wwwjsz(22, 4) = "-1"


        ' Activity marks use narrow 30-wide columns with alignment 1. Divider 3 after each year's
        ' 学校行事 separates the years.
        wwwjsz(23, 0) = "１年　学級活動" : wwwjsz(23, 1) = 0 : wwwjsz(23, 2) = 30 : wwwjsz(23, 3) = 1 : wwwjsz(23, 4) = "-1"
        wwwjsz(24, 0) = "１年　生徒会活動" : wwwjsz(24, 1) = 0 : wwwjsz(24, 2) = 30 : wwwjsz(24, 3) = 1 : wwwjsz(24, 4) = "-1"
        wwwjsz(25, 0) = "１年　学校行事" : wwwjsz(25, 1) = 3 : wwwjsz(25, 2) = 30 : wwwjsz(25, 3) = 1 : wwwjsz(25, 4) = "-1"
        wwwjsz(26, 0) = "２年　学級活動" : wwwjsz(26, 1) = 0 : wwwjsz(26, 2) = 30 : wwwjsz(26, 3) = 1 : wwwjsz(26, 4) = "-1"
        wwwjsz(27, 0) = "２年　生徒会活動" : wwwjsz(27, 1) = 0 : wwwjsz(27, 2) = 30 : wwwjsz(27, 3) = 1 : wwwjsz(27, 4) = "-1"
        wwwjsz(28, 0) = "２年　学校行事" : wwwjsz(28, 1) = 3 : wwwjsz(28, 2) = 30 : wwwjsz(28, 3) = 1 : wwwjsz(28, 4) = "-1"
        wwwjsz(29, 0) = "３年　学級活動" : wwwjsz(29, 1) = 0 : wwwjsz(29, 2) = 30 : wwwjsz(29, 3) = 1 : wwwjsz(29, 4) = "-1"
        wwwjsz(30, 0) = "３年　生徒会活動" : wwwjsz(30, 1) = 0 : wwwjsz(30, 2) = 30 : wwwjsz(30, 3) = 1 : wwwjsz(30, 4) = "-1"
        wwwjsz(31, 0) = "３年　学校行事" : wwwjsz(31, 1) = 3 : wwwjsz(31, 2) = 30 : wwwjsz(31, 3) = 1 : wwwjsz(31, 4) = "-1"

        ' There are ten behaviour items per year, in rows 32 to 41, 42 to 51 and 52 to 61. Each
        ' year's last item is 29 wide with divider 3.
        wwwjsz(32, 0) = "１年　基本生活" : wwwjsz(32, 1) = 0 : wwwjsz(32, 2) = 26 : wwwjsz(32, 3) = 1 : wwwjsz(32, 4) = "-1"
        wwwjsz(33, 0) = "１年　健康・体力の向上" : wwwjsz(33, 1) = 0 : wwwjsz(33, 2) = 26 : wwwjsz(33, 3) = 1 : wwwjsz(33, 4) = "-1"
        wwwjsz(34, 0) = "１年　自主・自律" : wwwjsz(34, 1) = 0 : wwwjsz(34, 2) = 26 : wwwjsz(34, 3) = 1 : wwwjsz(34, 4) = "-1"
        wwwjsz(35, 0) = "１年　責任感" : wwwjsz(35, 1) = 0 : wwwjsz(35, 2) = 26 : wwwjsz(35, 3) = 1 : wwwjsz(35, 4) = "-1"
        wwwjsz(36, 0) = "１年　創意工夫" : wwwjsz(36, 1) = 0 : wwwjsz(36, 2) = 26 : wwwjsz(36, 3) = 1 : wwwjsz(36, 4) = "-1"
        wwwjsz(37, 0) = "１年　思いやり・協力" : wwwjsz(37, 1) = 0 : wwwjsz(37, 2) = 26 : wwwjsz(37, 3) = 1 : wwwjsz(37, 4) = "-1"
        wwwjsz(38, 0) = "１年　生命尊重・自然愛護" : wwwjsz(38, 1) = 0 : wwwjsz(38, 2) = 26 : wwwjsz(38, 3) = 1 : wwwjsz(38, 4) = "-1"
        wwwjsz(39, 0) = "１年　勤労・奉仕" : wwwjsz(39, 1) = 0 : wwwjsz(39, 2) = 26 : wwwjsz(39, 3) = 1 : wwwjsz(39, 4) = "-1"
        wwwjsz(40, 0) = "１年　公正・公平" : wwwjsz(40, 1) = 0 : wwwjsz(40, 2) = 26 : wwwjsz(40, 3) = 1 : wwwjsz(40, 4) = "-1"
        wwwjsz(41, 0) = "１年　公共心・公徳心" : wwwjsz(41, 1) = 3 : wwwjsz(41, 2) = 29 : wwwjsz(41, 3) = 1 : wwwjsz(41, 4) = "-1"
        wwwjsz(42, 0) = "２年　基本生活" : wwwjsz(42, 1) = 0 : wwwjsz(42, 2) = 26 : wwwjsz(42, 3) = 1 : wwwjsz(42, 4) = "-1"
        wwwjsz(43, 0) = "２年　健康・体力の向上" : wwwjsz(43, 1) = 0 : wwwjsz(43, 2) = 26 : wwwjsz(43, 3) = 1 : wwwjsz(43, 4) = "-1"
        wwwjsz(44, 0) = "２年　自主・自律" : wwwjsz(44, 1) = 0 : wwwjsz(44, 2) = 26 : wwwjsz(44, 3) = 1 : wwwjsz(44, 4) = "-1"
        wwwjsz(45, 0) = "２年　責任感" : wwwjsz(45, 1) = 0 : wwwjsz(45, 2) = 26 : wwwjsz(45, 3) = 1 : wwwjsz(45, 4) = "-1"
        wwwjsz(46, 0) = "２年　創意工夫" : wwwjsz(46, 1) = 0 : wwwjsz(46, 2) = 26 : wwwjsz(46, 3) = 1 : wwwjsz(46, 4) = "-1"
        wwwjsz(47, 0) = "２年　思いやり・協力" : wwwjsz(47, 1) = 0 : wwwjsz(47, 2) = 26 : wwwjsz(47, 3) = 1 : wwwjsz(47, 4) = "-1"
        wwwjsz(48, 0) = "２年　生命尊重・自然愛護" : wwwjsz(48, 1) = 0 : wwwjsz(48, 2) = 26 : wwwjsz(48, 3) = 1 : wwwjsz(48, 4) = "-1"
        wwwjsz(49, 0) = "２年　勤労・奉仕" : wwwjsz(49, 1) = 0 : wwwjsz(49, 2) = 26 : wwwjsz(49, 3) = 1 : wwwjsz(49, 4) = "-1"
        wwwjsz(50, 0) = "２年　公正・公平" : wwwjsz(50, 1) = 0 : wwwjsz(50, 2) = 26 : wwwjsz(50, 3) = 1 : wwwjsz(50, 4) = "-1"
        wwwjsz(51, 0) = "２年　公共心・公徳心" : wwwjsz(51, 1) = 3 : wwwjsz(51, 2) = 29 : wwwjsz(51, 3) = 1 : wwwjsz(51, 4) = "-1"
        wwwjsz(52, 0) = "３年　基本生活" : wwwjsz(52, 1) = 0 : wwwjsz(52, 2) = 26 : wwwjsz(52, 3) = 1 : wwwjsz(52, 4) = "-1"
        wwwjsz(53, 0) = "３年　健康・体力の向上" : wwwjsz(53, 1) = 0 : wwwjsz(53, 2) = 26 : wwwjsz(53, 3) = 1 : wwwjsz(53, 4) = "-1"
        wwwjsz(54, 0) = "３年　自主・自律" : wwwjsz(54, 1) = 0 : wwwjsz(54, 2) = 26 : wwwjsz(54, 3) = 1 : wwwjsz(54, 4) = "-1"
        wwwjsz(55, 0) = "３年　責任感" : wwwjsz(55, 1) = 0 : wwwjsz(55, 2) = 26 : wwwjsz(55, 3) = 1 : wwwjsz(55, 4) = "-1"
        wwwjsz(56, 0) = "３年　創意工夫" : wwwjsz(56, 1) = 0 : wwwjsz(56, 2) = 26 : wwwjsz(56, 3) = 1 : wwwjsz(56, 4) = "-1"
        wwwjsz(57, 0) = "３年　思いやり・協力" : wwwjsz(57, 1) = 0 : wwwjsz(57, 2) = 26 : wwwjsz(57, 3) = 1 : wwwjsz(57, 4) = "-1"
        wwwjsz(58, 0) = "３年　生命尊重・自然愛護" : wwwjsz(58, 1) = 0 : wwwjsz(58, 2) = 26 : wwwjsz(58, 3) = 1 : wwwjsz(58, 4) = "-1"
        wwwjsz(59, 0) = "３年　勤労・奉仕" : wwwjsz(59, 1) = 0 : wwwjsz(59, 2) = 26 : wwwjsz(59, 3) = 1 : wwwjsz(59, 4) = "-1"
        wwwjsz(60, 0) = "３年　公正・公平" : wwwjsz(60, 1) = 0 : wwwjsz(60, 2) = 26 : wwwjsz(60, 3) = 1 : wwwjsz(60, 4) = "-1"
        wwwjsz(61, 0) = "３年　公共心・公徳心" : wwwjsz(61, 1) = 3 : wwwjsz(61, 2) = 29 : wwwjsz(61, 3) = 1 : wwwjsz(61, 4) = "-1"

        ' The three overall-remarks rows name "" again, so the attendance rows after them inherit
        ' no colour.
        wwwjsz(62, 0) = "（１年）総合所見及び指導上参考となる諸事項　　　" : wwwjsz(62, 1) = 0 : wwwjsz(62, 2) = 400 : wwwjsz(62, 3) = 0 : wwwjsz(62, 4) = ""
        wwwjsz(63, 0) = "（２年）総合所見及び指導上参考となる諸事項　　　" : wwwjsz(63, 1) = 0 : wwwjsz(63, 2) = 400 : wwwjsz(63, 3) = 0 : wwwjsz(63, 4) = ""
        wwwjsz(64, 0) = "（３年）総合所見及び指導上参考となる諸事項　　　" : wwwjsz(64, 1) = 0 : wwwjsz(64, 2) = 400 : wwwjsz(64, 3) = 0 : wwwjsz(64, 4) = ""

        ' This -1 is stored as "-1" and resolves to "" from row 64. Rows 66, 71, 72, 77 and 78
        ' likewise resolve to "" from the row above.
        wwwjsz(65, 0) = "１年　授業日数" : wwwjsz(65, 1) = 0 : wwwjsz(65, 2) = 32 : wwwjsz(65, 3) = 1 : wwwjsz(65, 4) = -1
        wwwjsz(66, 0) = "１年　出停忌引" : wwwjsz(66, 1) = 0 : wwwjsz(66, 2) = 32 : wwwjsz(66, 3) = 1 : wwwjsz(66, 4) = -1

        ' Read-only columns; these values are not typed in.
        wwwjsz(67, 0) = "１年　出席すべき日数" : wwwjsz(67, 1) = "+0" : wwwjsz(67, 2) = 32 : wwwjsz(67, 3) = 1 : wwwjsz(67, 4) = "LightCyan"
        ' An explicit "" here keeps this column uncoloured between the two coloured read-only
        ' columns.
        wwwjsz(68, 0) = "１年　欠席日数" : wwwjsz(68, 1) = 0 : wwwjsz(68, 2) = 32 : wwwjsz(68, 3) = 1 : wwwjsz(68, 4) = ""
        wwwjsz(69, 0) = "１年　出席日数" : wwwjsz(69, 1) = "+0" : wwwjsz(69, 2) = 32 : wwwjsz(69, 3) = 1 : wwwjsz(69, 4) = "LavenderBlush"
        ' 備考 closes each year with divider 5. The last one, row 82, uses divider 7 and width 302
        ' instead.
        wwwjsz(70, 0) = "備　考（１年）" : wwwjsz(70, 1) = 5 : wwwjsz(70, 2) = 300 : wwwjsz(70, 3) = 0 : wwwjsz(70, 4) = ""

        wwwjsz(71, 0) = "２年　授業日数" : wwwjsz(71, 1) = 0 : wwwjsz(71, 2) = 32 : wwwjsz(71, 3) = 1 : wwwjsz(71, 4) = -1
        wwwjsz(72, 0) = "２年　出停忌引" : wwwjsz(72, 1) = 0 : wwwjsz(72, 2) = 32 : wwwjsz(72, 3) = 1 : wwwjsz(72, 4) = -1

        wwwjsz(73, 0) = "２年　出席すべき日数" : wwwjsz(73, 1) = "+0" : wwwjsz(73, 2) = 32 : wwwjsz(73, 3) = 1 : wwwjsz(73, 4) = "LightCyan"
        wwwjsz(74, 0) = "２年　欠席日数" : wwwjsz(74, 1) = 0 : wwwjsz(74, 2) = 32 : wwwjsz(74, 3) = 1 : wwwjsz(74, 4) = ""
        wwwjsz(75, 0) = "２年　出席日数" : wwwjsz(75, 1) = "+0" : wwwjsz(75, 2) = 32 : wwwjsz(75, 3) = 1 : wwwjsz(75, 4) = "LavenderBlush"
        wwwjsz(76, 0) = "備　考（２年）" : wwwjsz(76, 1) = 5 : wwwjsz(76, 2) = 300 : wwwjsz(76, 3) = 0 : wwwjsz(76, 4) = ""

        wwwjsz(77, 0) = "３年　授業日数" : wwwjsz(77, 1) = 0 : wwwjsz(77, 2) = 32 : wwwjsz(77, 3) = 1 : wwwjsz(77, 4) = -1
        wwwjsz(78, 0) = "３年　出停忌引" : wwwjsz(78, 1) = 0 : wwwjsz(78, 2) = 32 : wwwjsz(78, 3) = 1 : wwwjsz(78, 4) = -1

        wwwjsz(79, 0) = "３年　出席すべき日数" : wwwjsz(79, 1) = "+0" : wwwjsz(79, 2) = 32 : wwwjsz(79, 3) = 1 : wwwjsz(79, 4) = "LightCyan"
        wwwjsz(80, 0) = "３年　欠席日数" : wwwjsz(80, 1) = 0 : wwwjsz(80, 2) = 32 : wwwjsz(80, 3) = 1 : wwwjsz(80, 4) = ""
        wwwjsz(81, 0) = "３年　出席日数" : wwwjsz(81, 1) = "+0" : wwwjsz(81, 2) = 32 : wwwjsz(81, 3) = 1 : wwwjsz(81, 4) = "LavenderBlush"
        wwwjsz(82, 0) = "備　考（３年）" : wwwjsz(82, 1) = 7 : wwwjsz(82, 2) = 302 : wwwjsz(82, 3) = 0 : wwwjsz(82, 4) = ""

        ' The marker is at index 83, so the walk covers rows 0 to 82.
        wwwjsz(83, 0) = -9 : wwwjsz(83, 1) = -9 : wwwjsz(83, 2) = -9 : wwwjsz(83, 3) = -9 : wwwjsz(83, 4) = "-9"
        '↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑
        K = -1
200:
        ' In the first pass K is the 総合学習G column index.
        K += 1
        If wwwjsz(K, 4) = "-9" Then
            GoTo 210 '書き込みモードへ
        End If
        ' The first pass adds all 83 rows to 総合学習G. The second pass adds only rows 8 to 82 to 総合G.
        If TTYPE = 1 Then
            ' Rows 0 to 7 (every year's class and number, plus the name) are already in 総合G. They
            ' are skipped without bumping DDD.
            If K <= 7 Then GoTo 200
            ' DDD continues from where the grade walk left it. Basic rows take it to 85, and 138
            ' grade entries take it to 223, so row 8 gets 224 and row 82 gets 298.
            DDD += 1 '総合所見
            総合G.Columns.Add("", wwwjsz(K, 0))
            総合G.Columns(DDD).DividerWidth = wwwjsz(K, 1)
            総合G.Columns(DDD).Width = wwwjsz(K, 2)
            If wwwjsz(K, 3) = 0 Then
                総合G.Columns(DDD).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If wwwjsz(K, 4) = "-1" Then
                wwwjsz(K, 4) = wwwjsz(K - 1, 4)
            End If
            ' Any name outside these six tests, including "" and "Azure", leaves the default
            ' background.
            If wwwjsz(K, 4) = "WhiteSmoke" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If wwwjsz(K, 4) = "Honeydew" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If wwwjsz(K, 4) = "LavenderBlush" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If wwwjsz(K, 4) = "MintCream" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If wwwjsz(K, 4) = "LightCyan" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            ' This table checks Aqua, not Azure; a row naming Azure here would stay uncoloured.
            If wwwjsz(K, 4) = "Aqua" Then
                総合G.Columns(DDD).DefaultCellStyle.BackColor = Color.Aqua
            End If
            総合G.Columns(DDD).SortMode = DataGridViewColumnSortMode.NotSortable '2013/3/22修正
            ' As in the other walks, a "+" in field 1 marks the column read-only. Here that
            ' applies to the attendance totals.
            If wwwjsz(K, 1).Contains("+") Then
                総合G.Columns(DDD).ReadOnly = True
            End If
            If wwwjsz(K, 2).Contains("+") Then
                総合G.Columns(DDD).Frozen = True
            End If
        Else
            総合学習G.Columns.Add("", wwwjsz(K, 0))
            総合学習G.Columns(K).DividerWidth = wwwjsz(K, 1)
            総合学習G.Columns(K).Width = wwwjsz(K, 2)
            ' In the first pass K is both the row and the column index of 総合学習G.
            If wwwjsz(K, 3) = 0 Then
                総合学習G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If wwwjsz(K, 4) = "-1" Then
                wwwjsz(K, 4) = wwwjsz(K - 1, 4)
            End If
            If wwwjsz(K, 4) = "WhiteSmoke" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If wwwjsz(K, 4) = "Honeydew" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If wwwjsz(K, 4) = "LavenderBlush" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If wwwjsz(K, 4) = "MintCream" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If wwwjsz(K, 4) = "LightCyan" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If wwwjsz(K, 4) = "Aqua" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.Aqua
            End If
            総合学習G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable '2013/3/22修正
            If wwwjsz(K, 1).Contains("+") Then
                総合学習G.Columns(K).ReadOnly = True
            End If
            If wwwjsz(K, 2).Contains("+") Then
                総合学習G.Columns(K).Frozen = True
            End If
        End If
        ' The walk loops back until the marker at row 83.
        GoTo 200
        '↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑
210:
        ' End of the first pass: restart at label 90 for 総合G. Label 90 sits after the basic table
        ' fill, so that table keeps its already-resolved colours. The grade and 総合学習 tables are
        ' refilled.
        If TTYPE = 0 Then
            ' Resetting DDD to -1 makes the second pass number 総合G's columns from 0, matching K on
            ' the basic walk.
            TTYPE = 1 : DDD = -1 : GoTo 90
        End If
        ' Rows are added only after both passes, so every column exists. J goes into the first
        ' cell of each row, which is the "No." column.
        For J = 1 To 1000 Step 1
            基本G.Rows.Add(J.ToString)
            成績1G.Rows.Add(J.ToString)
            成績2G.Rows.Add(J.ToString)
            成績3G.Rows.Add(J.ToString)
            総合学習G.Rows.Add(J.ToString)
            総合G.Rows.Add(J.ToString)
            ' Every fifth row gets a 1-pixel divider to group the rows in fives.
            If (J Mod 5) = 0 Then
                基本G.Rows(J - 1).DividerHeight = 1
                成績1G.Rows(J - 1).DividerHeight = 1
                成績2G.Rows(J - 1).DividerHeight = 1
                成績3G.Rows(J - 1).DividerHeight = 1
                総合学習G.Rows(J - 1).DividerHeight = 1
                総合G.Rows(J - 1).DividerHeight = 1
            Else
            End If
        Next
        基CC = 基本G.Columns.Count
        基RC = 基本G.Rows.Count
        成1CC = 成績1G.Columns.Count
        成1RC = 成績1G.Rows.Count
        成2CC = 成績2G.Columns.Count
        成2RC = 成績2G.Rows.Count
        成3CC = 成績3G.Columns.Count
        成3RC = 成績3G.Rows.Count
        選択CC = 選択教科G.Columns.Count
        選択RC = 選択教科G.Rows.Count
        総合学習CC = 総合学習G.Columns.Count
        総合学習RC = 総合学習G.Rows.Count
        総合CC = 総合G.Columns.Count
        総合RC = 総合G.Rows.Count

        基本G.ContextMenuStrip = ContextMenuStrip1
        成績1G.ContextMenuStrip = ContextMenuStrip1
        成績2G.ContextMenuStrip = ContextMenuStrip1
        成績3G.ContextMenuStrip = ContextMenuStrip1
        選択教科G.ContextMenuStrip = ContextMenuStrip1
        総合G.ContextMenuStrip = ContextMenuStrip1
        総合学習G.ContextMenuStrip = ContextMenuStrip1

        ' The title is first set without a file name, and the last line of this method sets it
        ' again.
        Me.Text = "指導要録"
        Dim strFileName As String
        ' sr starts as Nothing, so if the reader cannot be created, each later read fails on its
        ' own and is skipped.
        Dim sr As System.IO.StreamReader = Nothing
        ' The first character of WINDIR is the system drive letter, for example "C" from
        ' "C:\Windows".
        WINFOR = Mid(Environment.GetEnvironmentVariable("WINDIR"), 1, 1)
        ' From here to the matching On Error GoTo 0, any failing line is skipped. A missing or
        ' short file, or a bad number, leaves the affected variables and controls as they were. A
        ' Num value outside its control's range throws and is skipped too, leaving the previous
        ' value.
        On Error Resume Next
        ' Has no effect if the folder already exists.
        System.IO.Directory.CreateDirectory(WINFOR & ":\S4930")
        ' This is the full path of the settings file, for example
        ' "C:\S4930\fileTyuGakuDormevoSidou.txt" when WINDIR starts with C. 情報保管 writes the same
        ' path.
        strFileName = WINFOR & ":\S4930\fileTyuGakuDormevoSidou.txt"
        ' Read with the system ANSI code page, so the file must be written with the same encoding.
        sr = New System.IO.StreamReader( _
            strFileName, System.Text.Encoding.Default)
        ' The line order is the file format: 2 file names, then 6 seal groups (image, size,
        ' left-right, up-down), then 20 switches, then 3 up-down/left-right pairs, then MAXMIN,
        ' mecolor and 印刷選択SW. That is 55 lines in all. Reading one line out of step shifts every
        ' later value.
        FileName1 = sr.ReadLine()
        ' ReadLine returns Nothing past the end of the file, so a short file leaves the missing
        ' names as Nothing.
        FileName2 = sr.ReadLine()

        ' Each seal group takes four lines: image path, size, left-right offset and up-down
        ' offset. The offsets go straight into text boxes and are copied to the numeric controls
        ' later.
        IMGNAME1 = sr.ReadLine()
        ' The size stays in IMGBIG1 until it is shown in 印鑑校サイズ１年TB after error trapping ends.
        IMGBIG1 = sr.ReadLine()
        印鑑校左右１年TB.Text = sr.ReadLine() : 印鑑校上下１年TB.Text = sr.ReadLine()
        IMGNAME2 = sr.ReadLine()
        IMGBIG2 = sr.ReadLine()
        印鑑担左右１年TB.Text = sr.ReadLine() : 印鑑担上下１年TB.Text = sr.ReadLine()

        IMGNAME3 = sr.ReadLine()
        IMGBIG3 = sr.ReadLine()
        印鑑校左右２年TB.Text = sr.ReadLine() : 印鑑校上下２年TB.Text = sr.ReadLine()
        IMGNAME4 = sr.ReadLine()
        IMGBIG4 = sr.ReadLine()
        印鑑担左右２年TB.Text = sr.ReadLine() : 印鑑担上下２年TB.Text = sr.ReadLine()

        IMGNAME5 = sr.ReadLine()
        IMGBIG5 = sr.ReadLine()
        印鑑校左右３年TB.Text = sr.ReadLine() : 印鑑校上下３年TB.Text = sr.ReadLine()
        IMGNAME6 = sr.ReadLine()
        IMGBIG6 = sr.ReadLine()
        印鑑担左右３年TB.Text = sr.ReadLine() : 印鑑担上下３年TB.Text = sr.ReadLine()

        ' Switches 1 to 20 are stored as text; "1" means on when tested below.
        For I = 1 To 20 Step 1
            ' 空文字セット sized RBTSW to 21 slots, so indexes 1 to 20 fit. Slot 0 is not used here.
            RBTSW(I) = sr.ReadLine()
        Next
        上下TB.Text = sr.ReadLine() : 左右TB.Text = sr.ReadLine()
        上下TB2.Text = sr.ReadLine() : 左右TB2.Text = sr.ReadLine()
        上下TB3.Text = sr.ReadLine() : 左右TB3.Text = sr.ReadLine()
        ' 1 means the window starts maximized; any other value means normal.
        MAXMIN = CInt(sr.ReadLine())
        ' mecolor and 印刷選択SW are converted with CInt. Text that cannot be converted throws, and
        ' under Resume Next the variable keeps its earlier value.
        mecolor = CInt(sr.ReadLine())
        印刷選択SW = CInt(sr.ReadLine())
        印刷選択BT.SelectedIndex = 印刷選択SW

        ' Close and Dispose run whether or not earlier reads failed. If the reader was never made,
        ' both fail and are skipped.
        sr.Close()
        sr.Dispose()
        ' Overrides what the file held for slot 15, so the vertical layout is chosen below on
        ' every start.
        RBTSW(15) = "1"
        ' If its line failed, MAXMIN keeps whatever it held before, and only the value 1 maximizes
        ' the window.
        If MAXMIN = 1 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        上下Num.Value = Val(上下TB.Text) : 左右Num.Value = Val(左右TB.Text)
        ' Val gives 0 for empty or non-numeric text, so such boxes show "0.0". The Num control
        ' above has already been given 0.
        If Val(上下TB.Text) = 0 Then 上下TB.Text = "0.0"
        ' For example, a stored "12.5" sets the Num to 12.5 and keeps the text, while "" sets the
        ' Num to 0 and the text to "0.0".
        If Val(左右TB.Text) = 0 Then 左右TB.Text = "0.0"
        上下Num2.Value = Val(上下TB2.Text) : 左右Num2.Value = Val(左右TB2.Text)
        If Val(上下TB2.Text) = 0 Then 上下TB2.Text = "0.0"
        If Val(左右TB2.Text) = 0 Then 左右TB2.Text = "0.0"
        上下Num3.Value = Val(上下TB3.Text) : 左右Num3.Value = Val(左右TB3.Text)
        If Val(上下TB3.Text) = 0 Then 上下TB3.Text = "0.0"
        If Val(左右TB3.Text) = 0 Then 左右TB3.Text = "0.0"
        印鑑校左右１年Num.Value = Val(印鑑校左右１年TB.Text) : 印鑑校上下１年Num.Value = Val(印鑑校上下１年TB.Text)
        ' The six seal groups follow the same pattern year by year, 校 then 担, for both the
        ' left-right and up-down offsets.
        If Val(印鑑校左右１年TB.Text) = 0 Then 印鑑校左右１年TB.Text = "0.0"
        If Val(印鑑校上下１年TB.Text) = 0 Then 印鑑校上下１年TB.Text = "0.0"
        印鑑担左右１年Num.Value = Val(印鑑担左右１年TB.Text) : 印鑑担上下１年Num.Value = Val(印鑑担上下１年TB.Text)
        If Val(印鑑担左右１年TB.Text) = 0 Then 印鑑担左右１年TB.Text = "0.0"
        If Val(印鑑担上下１年TB.Text) = 0 Then 印鑑担上下１年TB.Text = "0.0"
        印鑑校左右２年Num.Value = Val(印鑑校左右２年TB.Text) : 印鑑校上下２年Num.Value = Val(印鑑校上下２年TB.Text)
        If Val(印鑑校左右２年TB.Text) = 0 Then 印鑑校左右２年TB.Text = "0.0"
        If Val(印鑑校上下２年TB.Text) = 0 Then 印鑑校上下２年TB.Text = "0.0"
        印鑑担左右２年Num.Value = Val(印鑑担左右２年TB.Text) : 印鑑担上下２年Num.Value = Val(印鑑担上下２年TB.Text)
        If Val(印鑑担左右２年TB.Text) = 0 Then 印鑑担左右２年TB.Text = "0.0"
        If Val(印鑑担上下２年TB.Text) = 0 Then 印鑑担上下２年TB.Text = "0.0"
        印鑑校左右３年Num.Value = Val(印鑑校左右３年TB.Text) : 印鑑校上下３年Num.Value = Val(印鑑校上下３年TB.Text)
        If Val(印鑑校左右３年TB.Text) = 0 Then 印鑑校左右３年TB.Text = "0.0"
        If Val(印鑑校上下３年TB.Text) = 0 Then 印鑑校上下３年TB.Text = "0.0"
        印鑑担左右３年Num.Value = Val(印鑑担左右３年TB.Text) : 印鑑担上下３年Num.Value = Val(印鑑担上下３年TB.Text)
        If Val(印鑑担左右３年TB.Text) = 0 Then 印鑑担左右３年TB.Text = "0.0"
        If Val(印鑑担上下３年TB.Text) = 0 Then 印鑑担上下３年TB.Text = "0.0"
        ' Errors after this point are no longer suppressed, including those from the seal display
        ' calls.
        On Error GoTo 0

        印鑑校１年TB.Text = IMGNAME1 : 印鑑校サイズ１年TB.Text = IMGBIG1 : IMGSAYUU1 = 印鑑校左右１年TB.Text : IMGUESITA1 = 印鑑校上下１年TB.Text
        印鑑表示111()
        印鑑担１年TB.Text = IMGNAME2 : 印鑑担サイズ１年TB.Text = IMGBIG2 : IMGSAYUU2 = 印鑑担左右１年TB.Text : IMGUESITA2 = 印鑑担上下１年TB.Text
        印鑑表示211()
        印鑑校２年TB.Text = IMGNAME3 : 印鑑校サイズ２年TB.Text = IMGBIG3 : IMGSAYUU3 = 印鑑校左右２年TB.Text : IMGUESITA3 = 印鑑校上下２年TB.Text
        印鑑表示112()
        印鑑担２年TB.Text = IMGNAME4 : 印鑑担サイズ２年TB.Text = IMGBIG4 : IMGSAYUU4 = 印鑑担左右２年TB.Text : IMGUESITA4 = 印鑑担上下２年TB.Text
        印鑑表示212()
        印鑑校３年TB.Text = IMGNAME5 : 印鑑校サイズ３年TB.Text = IMGBIG5 : IMGSAYUU5 = 印鑑校左右３年TB.Text : IMGUESITA5 = 印鑑校上下３年TB.Text
        印鑑表示113()
        印鑑担３年TB.Text = IMGNAME6 : 印鑑担サイズ３年TB.Text = IMGBIG6 : IMGSAYUU6 = 印鑑担左右３年TB.Text : IMGUESITA6 = 印鑑担上下３年TB.Text
        印鑑表示213()

        ' A single switch controls all three outer-frame boxes.
        If RBTSW(11) = "1" Then
            印刷外枠CHB.Checked = True : 印刷外枠2CHB.Checked = True : 印刷外枠3CHB.Checked = True
        Else
            印刷外枠CHB.Checked = False : 印刷外枠2CHB.Checked = False : 印刷外枠3CHB.Checked = False
        End If
        ' Slots 1 to 12 map onto the print check boxes in the order 情報保管 writes them back. Slot 11
        ' drives all three frame boxes.
        If RBTSW(1) = "1" Then
            印刷１年CHB.Checked = True
        Else : 印刷１年CHB.Checked = False
        End If
        If RBTSW(2) = "1" Then
            印刷２年CHB.Checked = True
        Else : 印刷２年CHB.Checked = False
        End If
        If RBTSW(3) = "1" Then
            印刷３年CHB.Checked = True
        Else : 印刷３年CHB.Checked = False
        End If
        If RBTSW(4) = "1" Then
            印刷転退CHB.Checked = True
        Else : 印刷転退CHB.Checked = False
        End If
        ' Slots 5 to 7 drive the 表 boxes for years 1 to 3, and slots 8 to 10 drive the 裏 boxes.
        If RBTSW(5) = "1" Then
            印刷１年表CHB.Checked = True
        Else : 印刷１年表CHB.Checked = False
        End If
        If RBTSW(6) = "1" Then
            印刷２年表CHB.Checked = True
        Else : 印刷２年表CHB.Checked = False
        End If
        If RBTSW(7) = "1" Then
            印刷３年表CHB.Checked = True
        Else : 印刷３年表CHB.Checked = False
        End If
        If RBTSW(8) = "1" Then
            印刷１年裏CHB.Checked = True
        Else : 印刷１年裏CHB.Checked = False
        End If
        If RBTSW(9) = "1" Then
            印刷２年裏CHB.Checked = True
        Else : 印刷２年裏CHB.Checked = False
        End If
        If RBTSW(10) = "1" Then
            印刷３年裏CHB.Checked = True
        Else : 印刷３年裏CHB.Checked = False
        End If
        ' Slot 12 is the last switch applied to a check box. Slots 13, 14 and 16 to 20 are read
        ' and written back but not applied here.
        If RBTSW(12) = "1" Then
            印刷生徒名CHB.Checked = True
        Else : 印刷生徒名CHB.Checked = False
        End If
        ' These radio buttons are set the same way on every start, whatever the file holds.
        RBT18.Checked = True : RBT28.Checked = True : RBT38.Checked = True : RBT48.Checked = True : RBT58.Checked = True : RBT68.Checked = True
        RBT72.Checked = True : RBT74.Checked = True : RBT76.Checked = True
        If RBTSW(15) = "1" Then
            縦型RDB.Checked = True
        Else
            横型RDB.Checked = True
        End If
        ' Copies are taken before FileName1 and FileName2 are cleared, so the menu items still
        ' show the last saved names.
        FileName3 = FileName1 : FileName4 = FileName2
        ' An empty stored name leaves the menu item's text unchanged.
        If FileName3 <> "" Then
            なしToolStripMenuItem.Text = FileName3
        End If
        ' The second menu item follows the same rule with the second stored name.
        If FileName4 <> "" Then
            なしToolStripMenuItem1.Text = FileName4
        End If
        ' The decrement comes just before 画面TSL_Click runs with this load event's arguments, so
        ' the handler sees the saved value minus one.
        mecolor -= 1 'メニュー２
        画面TSL_Click(画面TSL, e)
        ' The names are cleared after the copies into FileName3 and FileName4. 情報保管 writes
        ' whatever these two hold when it runs.
        FileName1 = "" : FileName2 = ""
        画面SW = 1
        If FileName1 <> "" Then
            FileName = FileName1
            FILEOPEN()
        End If
        ' Tab 0 is selected after each load step, so the form opens on the first page.
        TabControl1.SelectTab(0)
        画面SW = 2
        KN = 1 : NOO = 1 : KNB = 1
        If FileName2 <> "" Then
            FileName = FileName2
            FILEOPEN()
        End If
        TabControl1.SelectTab(0)
        Me.Text = "指導要録 － " & FileName2
        貼付B.Visible = False
        切取B.Visible = False
        コピB.Visible = False
    End Sub
    ''' <summary>
    ''' Makes the arrays on the first call and empties the students (X, XH) on every call, so New and
    ''' Open keep FILEN and RBTSW.
    ''' </summary>
    Private Sub 空文字セット()
        ' RBTSW doubles as the first-call flag. It is Nothing only until this block runs, so these
        ' arrays are made once and keep their contents afterwards.
        If RBTSW Is Nothing Then
            ' RBTSW gets 21 slots, 0 to 20, for the 20 switches that MDIParent_Load reads from the
            ' settings file.
            ReDim RBTSW(20)
            ReDim FILEN(45)
            ReDim NINZU(46)
            ' ReDim bounds are inclusive, so MODO holds 551 × 1001 slots and XX holds 3001 × 551.
            ReDim MODO(550, 1000)
            ReDim XX(3000, 550)
        End If
        ' ReDim without Preserve drops the previous students' data, and the loop below then sets
        ' every cell.
        ReDim X(1000, 550)
        ReDim XH(1000, 550)
        ' The loop bounds match the ReDim bounds, 0 to 1000 and 0 to 550, so all 551,551 cells of
        ' each array become "".
        For K = 0 To 1000
            For J = 0 To 550
                X(K, J) = ""
                XH(K, J) = ""
            Next
        Next
        ' CHR34 holds the ASCII double quote.
        CHR34 = Chr(34)
        ' CHR344 holds U+FF02, the full-width quotation mark, which is the wide counterpart of
        ' CHR34.
        CHR344 = ChrW(&HFF02)
    End Sub

    ' The print code turns 0.1 mm into 1/100 inch with these.
    Private Sub GRA3()
        ' A length in 0.1 mm divided by 2.54 gives 1/100 inch. For example, 254, which is 25.4 mm,
        ' becomes 100, one inch.
        H254 = 2.54
        B254 = 2.54
        ' A scale factor of 1 leaves sizes unchanged.
        BAIRITU = 1
    End Sub

    ''' <summary>
    ''' Each wrapper pairs one picture box with one IMGNAME slot. The 111/211 wrappers cover year 1,
    ''' 112/212 year 2 and 113/213 year 3, with 1xx for the 校 box and 2xx for the 担 box.
    ''' </summary>
    Private Sub 印鑑表示111()
        印鑑表示(印鑑校１年PB, IMGNAME1)
    End Sub

    Private Sub 印鑑表示211()
        印鑑表示(印鑑担１年PB, IMGNAME2)
    End Sub

    Private Sub 印鑑表示112()
        印鑑表示(印鑑校２年PB, IMGNAME3)
    End Sub

    Private Sub 印鑑表示212()
        印鑑表示(印鑑担２年PB, IMGNAME4)
    End Sub

    Private Sub 印鑑表示113()
        印鑑表示(印鑑校３年PB, IMGNAME5)
    End Sub

    Private Sub 印鑑表示213()
        印鑑表示(印鑑担３年PB, IMGNAME6)
    End Sub

    ' Shows the seal image 名前 in PB. If loading fails, the previous image stays shown.
    Private Sub 印鑑表示(ByVal PB As PictureBox, ByVal 名前 As String)
        ' Any failure jumps to label 10, so a missing or unreadable image leaves PB.Image as it
        ' was.
        On Error GoTo 10
        ' Zoom is set before the load, so a box stays in zoom mode even when the load fails.
        PB.SizeMode = PictureBoxSizeMode.Zoom
        ' An empty name skips the load and keeps the current image.
        If 名前 <> "" Then
            ' Bitmap.FromFile is the inherited Image.FromFile, which keeps the file open for as
            ' long as the image is held.
            PB.Image = System.Drawing.Bitmap.FromFile(名前)
        End If
10:
        ' The handler is cleared on both the normal path and the failure path, since both reach
        ' this line.
        On Error GoTo 0
    End Sub

    ' Writes the settings file in the order MDIParent_Load reads it.
    Private Sub 情報保管()
        Dim sw As System.IO.StreamWriter = Nothing
        ' Any failing step is skipped. If the writer cannot be created, every WriteLine fails too
        ' and nothing is written.
        On Error Resume Next
        ' IIf gives "1" or "0", the same strings that MDIParent_Load tests for.
        RBTSW(1) = IIf(印刷１年CHB.Checked, "1", "0")
        RBTSW(2) = IIf(印刷２年CHB.Checked, "1", "0")
        RBTSW(3) = IIf(印刷３年CHB.Checked, "1", "0")
        RBTSW(4) = IIf(印刷転退CHB.Checked, "1", "0")
        RBTSW(5) = IIf(印刷１年表CHB.Checked, "1", "0")
        RBTSW(6) = IIf(印刷２年表CHB.Checked, "1", "0")
        RBTSW(7) = IIf(印刷３年表CHB.Checked, "1", "0")
        RBTSW(8) = IIf(印刷１年裏CHB.Checked, "1", "0")
        RBTSW(9) = IIf(印刷２年裏CHB.Checked, "1", "0")
        RBTSW(10) = IIf(印刷３年裏CHB.Checked, "1", "0")
        ' Only the first frame box is saved, and on load its value is copied to all three.
        RBTSW(11) = IIf(印刷外枠CHB.Checked, "1", "0")
        RBTSW(12) = IIf(印刷生徒名CHB.Checked, "1", "0")
        ' Slot 15 is saved from the layout buttons, although MDIParent_Load sets it to "1" after
        ' reading.
        RBTSW(15) = IIf(縦型RDB.Checked, "1", "0")
        ' Passing False for append truncates the file. The encoding matches the reader's, so
        ' Japanese paths read back unchanged.
        sw = New System.IO.StreamWriter(WINFOR & ":\S4930\fileTyuGakuDormevoSidou.txt", False, System.Text.Encoding.Default)
        sw.WriteLine(FileName1)
        sw.WriteLine(FileName2)
        ' Each seal writes four lines in the order the loader reads them: name, size, left-right,
        ' then up-down.
        sw.WriteLine(IMGNAME1) : sw.WriteLine(IMGBIG1) : sw.WriteLine(印鑑校左右１年TB.Text) : sw.WriteLine(印鑑校上下１年TB.Text)
        sw.WriteLine(IMGNAME2) : sw.WriteLine(IMGBIG2) : sw.WriteLine(印鑑担左右１年TB.Text) : sw.WriteLine(印鑑担上下１年TB.Text)
        sw.WriteLine(IMGNAME3) : sw.WriteLine(IMGBIG3) : sw.WriteLine(印鑑校左右２年TB.Text) : sw.WriteLine(印鑑校上下２年TB.Text)
        sw.WriteLine(IMGNAME4) : sw.WriteLine(IMGBIG4) : sw.WriteLine(印鑑担左右２年TB.Text) : sw.WriteLine(印鑑担上下２年TB.Text)
        sw.WriteLine(IMGNAME5) : sw.WriteLine(IMGBIG5) : sw.WriteLine(印鑑校左右３年TB.Text) : sw.WriteLine(印鑑校上下３年TB.Text)
        sw.WriteLine(IMGNAME6) : sw.WriteLine(IMGBIG6) : sw.WriteLine(印鑑担左右３年TB.Text) : sw.WriteLine(印鑑担上下３年TB.Text)
        ' All 20 slots are written, including those this method doesn't set, so their read values
        ' survive a save.
        For I = 1 To 20
            sw.WriteLine(RBTSW(I))
        Next
        ' The three offset pairs are written as up-down then left-right, the order the loader
        ' assigns them.
        sw.WriteLine(上下TB.Text) : sw.WriteLine(左右TB.Text)
        sw.WriteLine(上下TB2.Text) : sw.WriteLine(左右TB2.Text)
        sw.WriteLine(上下TB3.Text) : sw.WriteLine(左右TB3.Text)
        ' IIf writes 1 or 0, and on the next load only 1 maximizes the window.
        sw.WriteLine(IIf(Me.WindowState = FormWindowState.Maximized, 1, 0))
        ' mecolor is written as it stands now. On the next load it is read back and lowered by one
        ' before 画面TSL_Click runs.
        sw.WriteLine(mecolor)
        sw.WriteLine(印刷選択SW)
        ' Close flushes the buffered lines, so the file holds all 55 lines only once this runs.
        sw.Close()
        sw.Dispose()
        On Error GoTo 0
    End Sub
End Class
