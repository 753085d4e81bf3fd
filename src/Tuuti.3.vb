' Builds every data grid of the Tuuti form when it loads, then restores the saved screen settings.
' Load fills small string tables, one row per grid column, and walks each table twice. The first
' run, with akey 0, adds the columns to the per-tab grids 基本G, 成績1G to 成績3G, 学年G and 出欠G. The
' second run, with akey 1, appends the same columns with term-prefixed headers to the combined
' grid 総合G, using FLG as its running column index. Grade columns go through the 成績1SET family into
' 成績列SET, which reads the shared counter K. After 1000 numbered rows are added to each grid, Load
' reads a positional settings file into fields and controls, shows the images through 印鑑表示,
' reapplies the colour theme through 画面TSL_Click and fills the 観点 and 様子 text arrays.
Imports System.IO

Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens, as a single body held together by GoTo labels. Label 90
    ''' starts the basic-table loop, 1090 the grade loop and 1091 the attendance loop. Label 210
    ''' either restarts the column build at 90 for 総合G or falls through to rows and settings. A
    ''' restart jumps back above the ReDim after label 110, so the grade and attendance tables are
    ''' rebuilt fresh for the second run. ARRY11 is reused as the first run left it.
    ''' </summary>
    Private Sub MDIParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the pass flag: 0 while the per-tab grids are built, then set to 1 at label 210
        ' for the second run that fills 総合G. It is an Object, so the comparisons with 0 and 1 are
        ' late-bound.
        Dim akey As Object
        akey = 0
        ' XX selects the grid the grade loop is filling: 1 to 3 for 成績1G to 成績3G, and 4 for 学年G.
        Dim XX As Integer
        ' Each row of this table describes one grid column. (r,0) is the header. (r,1) is the
        ' divider width, and a leading "+" also makes the column read-only. (r,2) is the width,
        ' and a "+" also freezes the column. (r,3) is 0 for left alignment. (r,4) is a colour
        ' name, "" for none, or "-1" to copy the colour of the row above. A row whose colour cell
        ' is "-9" ends the table. Numbers stored here become strings, so "+110" means both width
        ' 110 and frozen.
        Dim ARRAYLIST(20, 4) As String

        Dim windowsDir As String
        空文字セット()
        ' GRA3 must run before the 観点, 様子 and RBTSW arrays are written further down, because it is
        ' what sizes them.
        GRA3()
        ' Disposing the tab page removes it and its controls from TabControl1 for the rest of the
        ' session.
        Tab登録.Dispose()
        ' When 出荷中学名称 is not the one literal name tested here, the certificate and report headings
        ' get generic placeholder text. The same test near the end swaps in the other 観点 and 様子
        ' texts.
        If Menuu.出荷中学名称 <> "埼玉中" Then
            修了証書＿中学名.Text = "埼玉県○○市立○○中学校長"
            通知表＿中学名.Text = "○○市立○○中学校"
        End If
        クラスCB.Items.Clear()
        クラスCB.Items.Add("")
        ' The class picker offers an empty entry first and then classes 1 to 15, so index 0 means
        ' no class is chosen.
        For I = 1 To 15 - 0
            クラスCB.Items.Add(I.ToString)
        Next
        基本G.Columns.Clear()
        基本G.ColumnHeadersHeight = 40

        成績1G.Columns.Clear()
        成績1G.ColumnHeadersHeight = 116
        成績2G.Columns.Clear()
        成績2G.ColumnHeadersHeight = 116
        成績3G.Columns.Clear()
        成績3G.ColumnHeadersHeight = 116
        学年G.Columns.Clear()
        学年G.ColumnHeadersHeight = 116
        出欠G.Columns.Clear()
        出欠G.ColumnHeadersHeight = 116
        総合G.Columns.Clear()
        総合G.ColumnHeadersHeight = 116

        ' FLG is the index of the last column added to 総合G. It stays -1 through the first run and
        ' is reset to -1 before the second, where each added column raises it by one.
        Dim FLG As Integer
        FLG = -1

        ' ARRY11, ARRY12 and ARRY13 keep the basic, grade and attendance tables. Each one is
        ' assigned the array ARRAYLIST points to at that moment. A later ReDim gives ARRAYLIST a
        ' new array, so the earlier table survives under its own name.
        Dim ARRY11(,) As String
        Dim ARRY12(,) As String
        Dim ARRY13(,) As String

        '基本Ｇの列の設定
        ARRAYLIST(0, 0) = "No." : ARRAYLIST(0, 1) = "+0" : ARRAYLIST(0, 2) = 30 : ARRAYLIST(0, 3) = 1 : ARRAYLIST(0, 4) = "WhiteSmoke"
        ' Worked row: 組 has divider 0 and width 34 with no "+", so it is editable and scrolls. Its
        ' LavenderBlush is passed on to 番号 below through "-1".
        ARRAYLIST(1, 0) = "組" : ARRAYLIST(1, 1) = 0 : ARRAYLIST(1, 2) = 34 : ARRAYLIST(1, 3) = 1 : ARRAYLIST(1, 4) = "LavenderBlush"
        ARRAYLIST(2, 0) = "番号" : ARRAYLIST(2, 1) = 2 : ARRAYLIST(2, 2) = 36 : ARRAYLIST(2, 3) = 1 : ARRAYLIST(2, 4) = "-1"
        ARRAYLIST(3, 0) = "氏　　名" : ARRAYLIST(3, 1) = 5 : ARRAYLIST(3, 2) = "+110" : ARRAYLIST(3, 3) = 0 : ARRAYLIST(3, 4) = "Honeydew"
        ARRAYLIST(4, 0) = "生年" : ARRAYLIST(4, 1) = 0 : ARRAYLIST(4, 2) = "40" : ARRAYLIST(4, 3) = 1 : ARRAYLIST(4, 4) = ""
        ARRAYLIST(5, 0) = "生月" : ARRAYLIST(5, 1) = 0 : ARRAYLIST(5, 2) = "40" : ARRAYLIST(5, 3) = 1 : ARRAYLIST(5, 4) = ""
        ARRAYLIST(6, 0) = "生日" : ARRAYLIST(6, 1) = 0 : ARRAYLIST(6, 2) = "40" : ARRAYLIST(6, 3) = 1 : ARRAYLIST(6, 4) = ""
        ARRAYLIST(7, 0) = "担任名" : ARRAYLIST(7, 1) = 3 : ARRAYLIST(7, 2) = 150 : ARRAYLIST(7, 3) = 0 : ARRAYLIST(7, 4) = ""

        ' The twelve activity columns are 300-wide, left-aligned free-text cells. Their "-1"
        ' copies the empty colour of 担任名, so they get no background. Divider 1 closes each term's
        ' group and divider 3 closes the third term's group.
        ARRAYLIST(8, 0) = "特別活動の記録・学級活動(１学期)" : ARRAYLIST(8, 1) = 0 : ARRAYLIST(8, 2) = 300 : ARRAYLIST(8, 3) = 0 : ARRAYLIST(8, 4) = -1
        ARRAYLIST(9, 0) = "特別活動の記録・生徒会活動(１学期)" : ARRAYLIST(9, 1) = 0 : ARRAYLIST(9, 2) = 300 : ARRAYLIST(9, 3) = 0 : ARRAYLIST(9, 4) = -1
        ARRAYLIST(10, 0) = "特別活動の記録・学校行事(１学期)" : ARRAYLIST(10, 1) = 0 : ARRAYLIST(10, 2) = 300 : ARRAYLIST(10, 3) = 0 : ARRAYLIST(10, 4) = -1
        ARRAYLIST(11, 0) = "特別活動の記録・その他(部活動・表彰等)(１学期)" : ARRAYLIST(11, 1) = 1 : ARRAYLIST(11, 2) = 300 : ARRAYLIST(11, 3) = 0 : ARRAYLIST(11, 4) = -1
        ARRAYLIST(12, 0) = "特別活動の記録・学級活動(２学期)" : ARRAYLIST(12, 1) = 0 : ARRAYLIST(12, 2) = 300 : ARRAYLIST(12, 3) = 0 : ARRAYLIST(12, 4) = -1
        ARRAYLIST(13, 0) = "特別活動の記録・生徒会活動(２学期)" : ARRAYLIST(13, 1) = 0 : ARRAYLIST(13, 2) = 300 : ARRAYLIST(13, 3) = 0 : ARRAYLIST(13, 4) = -1
        ARRAYLIST(14, 0) = "特別活動の記録・学校行事(２学期)" : ARRAYLIST(14, 1) = 0 : ARRAYLIST(14, 2) = 300 : ARRAYLIST(14, 3) = 0 : ARRAYLIST(14, 4) = -1
        ARRAYLIST(15, 0) = "特別活動の記録・その他(部活動・表彰等)(２学期)" : ARRAYLIST(15, 1) = 1 : ARRAYLIST(15, 2) = 300 : ARRAYLIST(15, 3) = 0 : ARRAYLIST(15, 4) = -1
        ARRAYLIST(16, 0) = "特別活動の記録・学級活動(３学期)" : ARRAYLIST(16, 1) = 0 : ARRAYLIST(16, 2) = 300 : ARRAYLIST(16, 3) = 0 : ARRAYLIST(16, 4) = -1
        ARRAYLIST(17, 0) = "特別活動の記録・生徒会活動(３学期)" : ARRAYLIST(17, 1) = 0 : ARRAYLIST(17, 2) = 300 : ARRAYLIST(17, 3) = 0 : ARRAYLIST(17, 4) = -1
        ARRAYLIST(18, 0) = "特別活動の記録・学校行事(３学期)" : ARRAYLIST(18, 1) = 0 : ARRAYLIST(18, 2) = 300 : ARRAYLIST(18, 3) = 0 : ARRAYLIST(18, 4) = -1
        ARRAYLIST(19, 0) = "特別活動の記録・その他(部活動・表彰等)(３学期)" : ARRAYLIST(19, 1) = 3 : ARRAYLIST(19, 2) = 300 : ARRAYLIST(19, 3) = 0 : ARRAYLIST(19, 4) = -1


        ' This sentinel row must stay last. The loop at label 100 stops on it, so its index, 20,
        ' is the number of basic columns built.
        ARRAYLIST(20, 0) = -9 : ARRAYLIST(20, 1) = -9 : ARRAYLIST(20, 2) = -9 : ARRAYLIST(20, 3) = -9 : ARRAYLIST(20, 4) = "-9"

        ARRY11 = ARRAYLIST
        GoTo 90
        '------------------------------------------------------------------------------------

90:
        ' K is not declared in this method, so the counter lives outside it. 成績列SET also reads K,
        ' which is why the grade loops keep K equal to the table row being added.
        K = -1
100:
        K = K + 1
        If ARRY11(K, 4) = "-9" Then GoTo 110

        ' In the second run the basic columns go to 総合G at index K. That equals FLG here because
        ' 総合G is empty when this loop starts.
        If akey = 1 Then

            FLG = FLG + 1
            総合G.Columns.Add("", ARRY11(K, 0))
            総合G.Columns(K).DividerWidth = ARRY11(K, 1)
            総合G.Columns(K).Width = ARRY11(K, 2)
            If ARRY11(K, 3) = 0 Then
                総合G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' The copied colour is written back into ARRY11. A chain of "-1" rows therefore
            ' carries one colour down, and the second run, which reuses ARRY11, already sees the
            ' resolved names.
            If ARRY11(K, 4) = "-1" Then ARRY11(K, 4) = ARRY11(K - 1, 4)
            ' Only the colour names tested in this chain are applied, and any other name leaves
            ' the default background. WhiteSmoke also turns the text grey.
            If ARRY11(K, 4) = "WhiteSmoke" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                総合G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If ARRY11(K, 4) = "Honeydew" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If ARRY11(K, 4) = "LavenderBlush" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If ARRY11(K, 4) = "MintCream" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If ARRY11(K, 4) = "LightCyan" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If ARRY11(K, 4) = "Azure" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            総合G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            ' Contains is run on the cell string. "+0" gives a read-only column with divider 0,
            ' while a 0 stored as "0" stays editable.
            If ARRY11(K, 1).Contains("+") Then
                総合G.Columns(K).ReadOnly = True
            End If
            If ARRY11(K, 2).Contains("+") Then
                総合G.Columns(K).Frozen = True
            End If

        Else
            基本G.Columns.Add("", ARRY11(K, 0))
            基本G.Columns(K).DividerWidth = ARRY11(K, 1)
            基本G.Columns(K).Width = ARRY11(K, 2)

            ' This branch repeats the 総合G steps on 基本G. A style rule changed in one branch has to
            ' be changed in the other to keep the grids alike.
            If ARRY11(K, 3) = 0 Then
                基本G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If ARRY11(K, 4) = "-1" Then ARRY11(K, 4) = ARRY11(K - 1, 4)
            If ARRY11(K, 4) = "WhiteSmoke" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                基本G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If ARRY11(K, 4) = "Honeydew" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If ARRY11(K, 4) = "LavenderBlush" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If ARRY11(K, 4) = "MintCream" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream

            End If
            If ARRY11(K, 4) = "LightCyan" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan

            End If
            If ARRY11(K, 4) = "Azure" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.Azure

            End If
            基本G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            If ARRY11(K, 1).Contains("+") Then
                基本G.Columns(K).ReadOnly = True
            End If
            If ARRY11(K, 2).Contains("+") Then
                基本G.Columns(K).Frozen = True
            End If


        End If

        ' Jumps back to label 100 for the next table row. Only the sentinel test leaves the loop.
        GoTo 100
110:

        ' The grade table has one 評定 column per subject followed by its 観点 columns (5 for 国語, 4
        ' for the rest), then two text columns. The same table feeds four grids, so XX starts at 1
        ' and advances each time the sentinel is reached.
        XX = 1
        ' ReDim without Preserve gives ARRAYLIST a fresh array of 53 rows, leaving the basic table
        ' untouched in ARRY11.
        ReDim ARRAYLIST(52, 4)
        ARRAYLIST(0, 0) = "No." : ARRAYLIST(0, 1) = "+0" : ARRAYLIST(0, 2) = 30 : ARRAYLIST(0, 3) = 1 : ARRAYLIST(0, 4) = "WhiteSmoke"
        ' Unlike in the basic table, 組, 番号 and 氏名 have "+" dividers here, so these identity
        ' columns are read-only in every grade grid.
        ARRAYLIST(1, 0) = "組" : ARRAYLIST(1, 1) = "+0" : ARRAYLIST(1, 2) = 34 : ARRAYLIST(1, 3) = 1 : ARRAYLIST(1, 4) = "LavenderBlush"
        ARRAYLIST(2, 0) = "番号" : ARRAYLIST(2, 1) = "+2" : ARRAYLIST(2, 2) = 36 : ARRAYLIST(2, 3) = 1 : ARRAYLIST(2, 4) = "-1"
        ARRAYLIST(3, 0) = "氏　　名" : ARRAYLIST(3, 1) = "+5" : ARRAYLIST(3, 2) = "+110" : ARRAYLIST(3, 3) = 0 : ARRAYLIST(3, 4) = "Honeydew"
        ' 評定 is 26 wide with no colour, and each 観点 column is 22 wide in Azure. A subject's last
        ' 観点 is 24 wide with divider 2, which sets each subject apart (英語 ends with 26 and 4). The
        ' 観点 headers use the ASCII digit 1, so the term passes, which replace the full-width "１"
        ' and "２", leave them unchanged.
        ARRAYLIST(4, 0) = "　国語　評定" : ARRAYLIST(4, 1) = 0 : ARRAYLIST(4, 2) = 26 : ARRAYLIST(4, 3) = 1 : ARRAYLIST(4, 4) = ""
        ARRAYLIST(5, 0) = "国語の観点1" : ARRAYLIST(5, 1) = 0 : ARRAYLIST(5, 2) = 22 : ARRAYLIST(5, 3) = 1 : ARRAYLIST(5, 4) = "Azure"
        ARRAYLIST(6, 0) = "国語の観点2" : ARRAYLIST(6, 1) = 0 : ARRAYLIST(6, 2) = 22 : ARRAYLIST(6, 3) = 1 : ARRAYLIST(6, 4) = "-1"
        ARRAYLIST(7, 0) = "国語の観点3" : ARRAYLIST(7, 1) = 0 : ARRAYLIST(7, 2) = 22 : ARRAYLIST(7, 3) = 1 : ARRAYLIST(7, 4) = "-1"
        ARRAYLIST(8, 0) = "国語の観点4" : ARRAYLIST(8, 1) = 0 : ARRAYLIST(8, 2) = 22 : ARRAYLIST(8, 3) = 1 : ARRAYLIST(8, 4) = "-1"
        ARRAYLIST(9, 0) = "国語の観点5" : ARRAYLIST(9, 1) = 2 : ARRAYLIST(9, 2) = 24 : ARRAYLIST(9, 3) = 1 : ARRAYLIST(9, 4) = "-1"

        ARRAYLIST(10, 0) = "　社会　評定" : ARRAYLIST(10, 1) = 0 : ARRAYLIST(10, 2) = 26 : ARRAYLIST(10, 3) = 1 : ARRAYLIST(10, 4) = ""
        ARRAYLIST(11, 0) = "社会の観点1" : ARRAYLIST(11, 1) = 0 : ARRAYLIST(11, 2) = 22 : ARRAYLIST(11, 3) = 1 : ARRAYLIST(11, 4) = "Azure"
        ARRAYLIST(12, 0) = "社会の観点2" : ARRAYLIST(12, 1) = 0 : ARRAYLIST(12, 2) = 22 : ARRAYLIST(12, 3) = 1 : ARRAYLIST(12, 4) = "-1"
        ARRAYLIST(13, 0) = "社会の観点3" : ARRAYLIST(13, 1) = 0 : ARRAYLIST(13, 2) = 22 : ARRAYLIST(13, 3) = 1 : ARRAYLIST(13, 4) = "-1"
        ARRAYLIST(14, 0) = "社会の観点4" : ARRAYLIST(14, 1) = 2 : ARRAYLIST(14, 2) = 24 : ARRAYLIST(14, 3) = 1 : ARRAYLIST(14, 4) = "-1"

        ARRAYLIST(15, 0) = "　数学　評定" : ARRAYLIST(15, 1) = 0 : ARRAYLIST(15, 2) = 26 : ARRAYLIST(15, 3) = 1 : ARRAYLIST(15, 4) = ""
        ARRAYLIST(16, 0) = "数学の観点1" : ARRAYLIST(16, 1) = 0 : ARRAYLIST(16, 2) = 22 : ARRAYLIST(16, 3) = 1 : ARRAYLIST(16, 4) = "Azure"
        ARRAYLIST(17, 0) = "数学の観点2" : ARRAYLIST(17, 1) = 0 : ARRAYLIST(17, 2) = 22 : ARRAYLIST(17, 3) = 1 : ARRAYLIST(17, 4) = "-1"
        ARRAYLIST(18, 0) = "数学の観点3" : ARRAYLIST(18, 1) = 0 : ARRAYLIST(18, 2) = 22 : ARRAYLIST(18, 3) = 1 : ARRAYLIST(18, 4) = "-1"
        ARRAYLIST(19, 0) = "数学の観点4" : ARRAYLIST(19, 1) = 2 : ARRAYLIST(19, 2) = 24 : ARRAYLIST(19, 3) = 1 : ARRAYLIST(19, 4) = "-1"

        ARRAYLIST(20, 0) = "　理科　評定" : ARRAYLIST(20, 1) = 0 : ARRAYLIST(20, 2) = 26 : ARRAYLIST(20, 3) = 1 : ARRAYLIST(20, 4) = ""
        ARRAYLIST(21, 0) = "理科の観点1" : ARRAYLIST(21, 1) = 0 : ARRAYLIST(21, 2) = 22 : ARRAYLIST(21, 3) = 1 : ARRAYLIST(21, 4) = "Azure"
        ARRAYLIST(22, 0) = "理科の観点2" : ARRAYLIST(22, 1) = 0 : ARRAYLIST(22, 2) = 22 : ARRAYLIST(22, 3) = 1 : ARRAYLIST(22, 4) = "-1"
        ARRAYLIST(23, 0) = "理科の観点3" : ARRAYLIST(23, 1) = 0 : ARRAYLIST(23, 2) = 22 : ARRAYLIST(23, 3) = 1 : ARRAYLIST(23, 4) = "-1"
        ARRAYLIST(24, 0) = "理科の観点4" : ARRAYLIST(24, 1) = 2 : ARRAYLIST(24, 2) = 24 : ARRAYLIST(24, 3) = 1 : ARRAYLIST(24, 4) = "-1"

        ARRAYLIST(25, 0) = "　音楽　評定" : ARRAYLIST(25, 1) = 0 : ARRAYLIST(25, 2) = 26 : ARRAYLIST(25, 3) = 1 : ARRAYLIST(25, 4) = ""
        ARRAYLIST(26, 0) = "音楽の観点1" : ARRAYLIST(26, 1) = 0 : ARRAYLIST(26, 2) = 22 : ARRAYLIST(26, 3) = 1 : ARRAYLIST(26, 4) = "Azure"
        ARRAYLIST(27, 0) = "音楽の観点2" : ARRAYLIST(27, 1) = 0 : ARRAYLIST(27, 2) = 22 : ARRAYLIST(27, 3) = 1 : ARRAYLIST(27, 4) = "-1"
        ARRAYLIST(28, 0) = "音楽の観点3" : ARRAYLIST(28, 1) = 0 : ARRAYLIST(28, 2) = 22 : ARRAYLIST(28, 3) = 1 : ARRAYLIST(28, 4) = "-1"
        ARRAYLIST(29, 0) = "音楽の観点4" : ARRAYLIST(29, 1) = 2 : ARRAYLIST(29, 2) = 24 : ARRAYLIST(29, 3) = 1 : ARRAYLIST(29, 4) = "-1"

        ARRAYLIST(30, 0) = "　美術　評定" : ARRAYLIST(30, 1) = 0 : ARRAYLIST(30, 2) = 26 : ARRAYLIST(30, 3) = 1 : ARRAYLIST(30, 4) = ""
        ARRAYLIST(31, 0) = "美術の観点1" : ARRAYLIST(31, 1) = 0 : ARRAYLIST(31, 2) = 22 : ARRAYLIST(31, 3) = 1 : ARRAYLIST(31, 4) = "Azure"
        ARRAYLIST(32, 0) = "美術の観点2" : ARRAYLIST(32, 1) = 0 : ARRAYLIST(32, 2) = 22 : ARRAYLIST(32, 3) = 1 : ARRAYLIST(32, 4) = "-1"
        ARRAYLIST(33, 0) = "美術の観点3" : ARRAYLIST(33, 1) = 0 : ARRAYLIST(33, 2) = 22 : ARRAYLIST(33, 3) = 1 : ARRAYLIST(33, 4) = "-1"
        ARRAYLIST(34, 0) = "美術の観点4" : ARRAYLIST(34, 1) = 2 : ARRAYLIST(34, 2) = 24 : ARRAYLIST(34, 3) = 1 : ARRAYLIST(34, 4) = "-1"

        ARRAYLIST(35, 0) = "　保健体育　評定" : ARRAYLIST(35, 1) = 0 : ARRAYLIST(35, 2) = 26 : ARRAYLIST(35, 3) = 1 : ARRAYLIST(35, 4) = ""
        ARRAYLIST(36, 0) = "保健体育の観点1" : ARRAYLIST(36, 1) = 0 : ARRAYLIST(36, 2) = 22 : ARRAYLIST(36, 3) = 1 : ARRAYLIST(36, 4) = "Azure"
        ARRAYLIST(37, 0) = "保健体育の観点2" : ARRAYLIST(37, 1) = 0 : ARRAYLIST(37, 2) = 22 : ARRAYLIST(37, 3) = 1 : ARRAYLIST(37, 4) = "-1"
        ARRAYLIST(38, 0) = "保健体育の観点3" : ARRAYLIST(38, 1) = 0 : ARRAYLIST(38, 2) = 22 : ARRAYLIST(38, 3) = 1 : ARRAYLIST(38, 4) = "-1"
        ARRAYLIST(39, 0) = "保健体育の観点4" : ARRAYLIST(39, 1) = 2 : ARRAYLIST(39, 2) = 24 : ARRAYLIST(39, 3) = 1 : ARRAYLIST(39, 4) = "-1"

        ARRAYLIST(40, 0) = "　技術家庭　評定" : ARRAYLIST(40, 1) = 0 : ARRAYLIST(40, 2) = 26 : ARRAYLIST(40, 3) = 1 : ARRAYLIST(40, 4) = ""
        ARRAYLIST(41, 0) = "技術家庭の観点1" : ARRAYLIST(41, 1) = 0 : ARRAYLIST(41, 2) = 22 : ARRAYLIST(41, 3) = 1 : ARRAYLIST(41, 4) = "Azure"
        ARRAYLIST(42, 0) = "技術家庭の観点2" : ARRAYLIST(42, 1) = 0 : ARRAYLIST(42, 2) = 22 : ARRAYLIST(42, 3) = 1 : ARRAYLIST(42, 4) = "-1"
        ARRAYLIST(43, 0) = "技術家庭の観点3" : ARRAYLIST(43, 1) = 0 : ARRAYLIST(43, 2) = 22 : ARRAYLIST(43, 3) = 1 : ARRAYLIST(43, 4) = "-1"
        ARRAYLIST(44, 0) = "技術家庭の観点4" : ARRAYLIST(44, 1) = 2 : ARRAYLIST(44, 2) = 24 : ARRAYLIST(44, 3) = 1 : ARRAYLIST(44, 4) = "-1"

        ARRAYLIST(45, 0) = "　英語　評定" : ARRAYLIST(45, 1) = 0 : ARRAYLIST(45, 2) = 26 : ARRAYLIST(45, 3) = 1 : ARRAYLIST(45, 4) = ""
        ARRAYLIST(46, 0) = "英語の観点1" : ARRAYLIST(46, 1) = 0 : ARRAYLIST(46, 2) = 22 : ARRAYLIST(46, 3) = 1 : ARRAYLIST(46, 4) = "Azure"
        ARRAYLIST(47, 0) = "英語の観点2" : ARRAYLIST(47, 1) = 0 : ARRAYLIST(47, 2) = 22 : ARRAYLIST(47, 3) = 1 : ARRAYLIST(47, 4) = "-1"
        ARRAYLIST(48, 0) = "英語の観点3" : ARRAYLIST(48, 1) = 0 : ARRAYLIST(48, 2) = 22 : ARRAYLIST(48, 3) = 1 : ARRAYLIST(48, 4) = "-1"
        ARRAYLIST(49, 0) = "英語の観点4" : ARRAYLIST(49, 1) = 4 : ARRAYLIST(49, 2) = 26 : ARRAYLIST(49, 3) = 1 : ARRAYLIST(49, 4) = "-1"


        ' These two text columns are the only rows whose headers contain "１", which the term
        ' passes rewrite. They are also kept out of 学年G.
        ARRAYLIST(50, 0) = "総合的な学習の時間・学習のようす(１学期)" : ARRAYLIST(50, 1) = 0 : ARRAYLIST(50, 2) = 300 : ARRAYLIST(50, 3) = 0 : ARRAYLIST(50, 4) = ""
        ARRAYLIST(51, 0) = "担任から(１学期)" : ARRAYLIST(51, 1) = 4 : ARRAYLIST(51, 2) = 300 : ARRAYLIST(51, 3) = 0 : ARRAYLIST(51, 4) = ""


        ' The sentinel at index 52 means each term grid gets 52 columns, 0 to 51.
        ARRAYLIST(52, 0) = -9 : ARRAYLIST(52, 1) = -9 : ARRAYLIST(52, 2) = -9 : ARRAYLIST(52, 3) = -9 : ARRAYLIST(52, 4) = "-9"

        ARRY12 = ARRAYLIST

1090:
        ' Label 1090 restarts the walk over ARRY12 for each grid in turn. ARRY12 is not rebuilt
        ' between passes, so each pass starts from the header edits the previous pass wrote back.
        K = -1
1000:
        K = K + 1

        ' Reaching the sentinel finishes one grid and moves to the next, taking XX from 1 to 2 to
        ' 3 to 4. Each test leaves through GoTo, so a single sentinel hit raises XX by exactly
        ' one.
        If ARRY12(K, 4) = "-9" And XX = 1 Then
            XX = 2
            GoTo 1090
        End If
        If ARRY12(K, 4) = "-9" And XX = 2 Then
            XX = 3
            GoTo 1090
        End If
        If ARRY12(K, 4) = "-9" And XX = 3 Then
            XX = 4
            GoTo 1090
        End If
        ' In the 学年 pass the loop also stops at the first text column, row 50. 学年G therefore gets
        ' rows 0 to 49, which is 50 columns.
        If (ARRY12(K, 4) = "-9" Or CBool(ARRY12(K, 0).Contains("総合的な学習")) Or CBool(ARRY12(K, 0).Contains("担任から"))) And XX = 4 Then GoTo 1100


        If akey = 1 Then

            ' Rows 0 to 3 (No., 組, 番号, 氏名) are already in 総合G from the basic table, so the second
            ' run skips them in every pass.
            If K <= 3 Then GoTo 1000

            ' Each grade column appended to 総合G takes the next index. After the three term passes
            ' FLG has grown by 3 × 48 = 144.
            FLG = FLG + 1
            If ARRY12(K, 4) = "-1" Then ARRY12(K, 4) = ARRY12(K - 1, 4)
            If ARRY12(K, 4) = "LavenderBlush" And XX = 2 And K <= 2 Then ARRY11(K, 4) = "MintCream"
            If ARRY12(K, 4) = "MintCream" And XX = 3 And K <= 2 Then ARRY12(K, 4) = "LightCyan"


            ' A header that is only a circled digit takes a prefix from the header above it. The
            ' prefix is the first 5 characters in this run and the first 9 in the first run.
            If ARRY12(K, 0) = "①" Or ARRY12(K, 0) = "②" Or ARRY12(K, 0) = "③" Or ARRY12(K, 0) = "④" Or ARRY12(K, 0) = "⑤" Then
                ARRY12(K, 0) = Mid(ARRY12(K - 1, 0), 1, 5) & ARRY12(K, 0)
            End If
            ' The rename chains across passes. "担任から(１学期)" is unchanged in pass 1 and becomes
            ' "(２学期)" in pass 2. Because pass 2 wrote that back, the "２" to "３" replace makes it
            ' "(３学期)" in pass 3.
            If XX = 2 Then ARRY12(K, 0) = ARRY12(K, 0).Replace("１", "２")
            If XX = 3 Then ARRY12(K, 0) = ARRY12(K, 0).Replace("２", "３")

            ' XX chooses exactly one of these calls. akey and FLG are passed along so that 成績列SET
            ' puts the column into 総合G at index FLG.
            If XX = 1 Then 成績1SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 2 Then 成績2SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 3 Then 成績3SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 4 Then 学年SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
        Else

            ' In the first run the inherited colour is also written back, so later rows of the
            ' same pass can copy it in turn.
            If ARRY12(K, 4) = "-1" Then ARRY12(K, 4) = ARRY12(K - 1, 4)

            If ARRY12(K, 0) = "①" Or ARRY12(K, 0) = "②" Or ARRY12(K, 0) = "③" Or ARRY12(K, 0) = "④" Or ARRY12(K, 0) = "⑤" Then
                ARRY12(K, 0) = Mid(ARRY12(K - 1, 0), 1, 9) & ARRY12(K, 0)
            End If

            If XX = 2 Then ARRY12(K, 0) = ARRY12(K, 0).Replace("１", "２")
            If XX = 3 Then ARRY12(K, 0) = ARRY12(K, 0).Replace("２", "３")
            If XX = 4 Then ARRY12(K, 0) = ARRY12(K, 0).Replace("３学期", "学年　")
            If CBool(ARRY12(K, 0).Contains("日数")) Or CBool(ARRY12(K, 0).Contains("忌引")) Or CBool(ARRY12(K, 0).Contains("遅刻")) Or CBool(ARRY12(K, 0).Contains("早退")) Then
                ARRY12(K, 0) = ARRY12(K, 0).Replace("学年　", "　計　")

            End If
            If CBool(ARRY12(K, 0).Contains("計")) Then ARRY12(K, 1) = "+0"
            ' In the first run the column lands in the selected term grid at index K through
            ' 成績列SET.
            If XX = 1 Then 成績1SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 2 Then 成績2SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 3 Then 成績3SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)
            If XX = 4 Then 学年SET(ARRY12(K, 0), ARRY12(K, 1), ARRY12(K, 2), ARRY12(K, 3), ARRY12(K, 4), akey, FLG)

        End If


        ' Loops back to label 1000. Leaving happens only through the sentinel or 学年 tests above.
        GoTo 1000

        '----------------------------------------------------------------------------------------------

1100:
        ' The attendance table has six count columns for each month from April to March, then six
        ' 合計 columns and one remarks column. That is 83 columns, with the sentinel at index 83.
        ReDim ARRAYLIST(83, 4)
        ARRAYLIST(0, 0) = "No." : ARRAYLIST(0, 1) = "+0" : ARRAYLIST(0, 2) = 30 : ARRAYLIST(0, 3) = 1 : ARRAYLIST(0, 4) = "WhiteSmoke"
        ARRAYLIST(1, 0) = "組" : ARRAYLIST(1, 1) = "+0" : ARRAYLIST(1, 2) = 34 : ARRAYLIST(1, 3) = 1 : ARRAYLIST(1, 4) = "LavenderBlush"
        ARRAYLIST(2, 0) = "番号" : ARRAYLIST(2, 1) = "+2" : ARRAYLIST(2, 2) = 36 : ARRAYLIST(2, 3) = 1 : ARRAYLIST(2, 4) = "-1"
        ARRAYLIST(3, 0) = "氏　　名" : ARRAYLIST(3, 1) = "+5" : ARRAYLIST(3, 2) = "+110" : ARRAYLIST(3, 3) = 0 : ARRAYLIST(3, 4) = "Honeydew"

        ARRAYLIST(4, 0) = "４月　授業日数" : ARRAYLIST(4, 1) = 0 : ARRAYLIST(4, 2) = 20 : ARRAYLIST(4, 3) = 1 : ARRAYLIST(4, 4) = ""
        ARRAYLIST(5, 0) = "４月　出停・忌引" : ARRAYLIST(5, 1) = 0 : ARRAYLIST(5, 2) = 20 : ARRAYLIST(5, 3) = 1 : ARRAYLIST(5, 4) = ""
        ARRAYLIST(6, 0) = "４月　欠席日数" : ARRAYLIST(6, 1) = 0 : ARRAYLIST(6, 2) = 20 : ARRAYLIST(6, 3) = 1 : ARRAYLIST(6, 4) = ""
        ' Each month's 出席日数 has divider "+0", so it is read-only and shaded LavenderBlush, unlike
        ' the five columns beside it.
        ARRAYLIST(7, 0) = "４月　出席日数" : ARRAYLIST(7, 1) = "+0" : ARRAYLIST(7, 2) = 20 : ARRAYLIST(7, 3) = 1 : ARRAYLIST(7, 4) = "LavenderBlush"
        ARRAYLIST(8, 0) = "４月　遅刻日数" : ARRAYLIST(8, 1) = 0 : ARRAYLIST(8, 2) = 20 : ARRAYLIST(8, 3) = 1 : ARRAYLIST(8, 4) = ""
        ' Divider 2 after each month's 早退日数 marks off the months. March uses 3, which also sets
        ' the monthly block apart from the totals.
        ARRAYLIST(9, 0) = "４月　早退日数" : ARRAYLIST(9, 1) = 2 : ARRAYLIST(9, 2) = 22 : ARRAYLIST(9, 3) = 1 : ARRAYLIST(9, 4) = ""


        ARRAYLIST(10, 0) = "５月　授業日数" : ARRAYLIST(10, 1) = 0 : ARRAYLIST(10, 2) = 20 : ARRAYLIST(10, 3) = 1 : ARRAYLIST(10, 4) = ""
        ARRAYLIST(11, 0) = "５月　出停・忌引" : ARRAYLIST(11, 1) = 0 : ARRAYLIST(11, 2) = 20 : ARRAYLIST(11, 3) = 1 : ARRAYLIST(11, 4) = ""
        ARRAYLIST(12, 0) = "５月　欠席日数" : ARRAYLIST(12, 1) = 0 : ARRAYLIST(12, 2) = 20 : ARRAYLIST(12, 3) = 1 : ARRAYLIST(12, 4) = ""
        ARRAYLIST(13, 0) = "５月　出席日数" : ARRAYLIST(13, 1) = "+0" : ARRAYLIST(13, 2) = 20 : ARRAYLIST(13, 3) = 1 : ARRAYLIST(13, 4) = "LavenderBlush"
        ARRAYLIST(14, 0) = "５月　遅刻日数" : ARRAYLIST(14, 1) = 0 : ARRAYLIST(14, 2) = 20 : ARRAYLIST(14, 3) = 1 : ARRAYLIST(14, 4) = ""
        ARRAYLIST(15, 0) = "５月　早退日数" : ARRAYLIST(15, 1) = 2 : ARRAYLIST(15, 2) = 22 : ARRAYLIST(15, 3) = 1 : ARRAYLIST(15, 4) = ""

        ARRAYLIST(16, 0) = "６月　授業日数" : ARRAYLIST(16, 1) = 0 : ARRAYLIST(16, 2) = 20 : ARRAYLIST(16, 3) = 1 : ARRAYLIST(16, 4) = ""
        ARRAYLIST(17, 0) = "６月　出停・忌引" : ARRAYLIST(17, 1) = 0 : ARRAYLIST(17, 2) = 20 : ARRAYLIST(17, 3) = 1 : ARRAYLIST(17, 4) = ""
        ARRAYLIST(18, 0) = "６月　欠席日数" : ARRAYLIST(18, 1) = 0 : ARRAYLIST(18, 2) = 20 : ARRAYLIST(18, 3) = 1 : ARRAYLIST(18, 4) = ""
        ARRAYLIST(19, 0) = "６月　出席日数" : ARRAYLIST(19, 1) = "+0" : ARRAYLIST(19, 2) = 20 : ARRAYLIST(19, 3) = 1 : ARRAYLIST(19, 4) = "LavenderBlush"
        ARRAYLIST(20, 0) = "６月　遅刻日数" : ARRAYLIST(20, 1) = 0 : ARRAYLIST(20, 2) = 20 : ARRAYLIST(20, 3) = 1 : ARRAYLIST(20, 4) = ""
        ARRAYLIST(21, 0) = "６月　早退日数" : ARRAYLIST(21, 1) = 2 : ARRAYLIST(21, 2) = 22 : ARRAYLIST(21, 3) = 1 : ARRAYLIST(21, 4) = ""

        ARRAYLIST(22, 0) = "７月　授業日数" : ARRAYLIST(22, 1) = 0 : ARRAYLIST(22, 2) = 20 : ARRAYLIST(22, 3) = 1 : ARRAYLIST(22, 4) = ""
        ARRAYLIST(23, 0) = "７月　出停・忌引" : ARRAYLIST(23, 1) = 0 : ARRAYLIST(23, 2) = 20 : ARRAYLIST(23, 3) = 1 : ARRAYLIST(23, 4) = ""
        ARRAYLIST(24, 0) = "７月　欠席日数" : ARRAYLIST(24, 1) = 0 : ARRAYLIST(24, 2) = 20 : ARRAYLIST(24, 3) = 1 : ARRAYLIST(24, 4) = ""
        ARRAYLIST(25, 0) = "７月　出席日数" : ARRAYLIST(25, 1) = "+0" : ARRAYLIST(25, 2) = 20 : ARRAYLIST(25, 3) = 1 : ARRAYLIST(25, 4) = "LavenderBlush"
        ARRAYLIST(26, 0) = "７月　遅刻日数" : ARRAYLIST(26, 1) = 0 : ARRAYLIST(26, 2) = 20 : ARRAYLIST(26, 3) = 1 : ARRAYLIST(26, 4) = ""
        ARRAYLIST(27, 0) = "７月　早退日数" : ARRAYLIST(27, 1) = 2 : ARRAYLIST(27, 2) = 22 : ARRAYLIST(27, 3) = 1 : ARRAYLIST(27, 4) = ""

        ARRAYLIST(28, 0) = "８月　授業日数" : ARRAYLIST(28, 1) = 0 : ARRAYLIST(28, 2) = 20 : ARRAYLIST(28, 3) = 1 : ARRAYLIST(28, 4) = ""
        ARRAYLIST(29, 0) = "８月　出停・忌引" : ARRAYLIST(29, 1) = 0 : ARRAYLIST(29, 2) = 20 : ARRAYLIST(29, 3) = 1 : ARRAYLIST(29, 4) = ""
        ARRAYLIST(30, 0) = "８月　欠席日数" : ARRAYLIST(30, 1) = 0 : ARRAYLIST(30, 2) = 20 : ARRAYLIST(30, 3) = 1 : ARRAYLIST(30, 4) = ""
        ARRAYLIST(31, 0) = "８月　出席日数" : ARRAYLIST(31, 1) = "+0" : ARRAYLIST(31, 2) = 20 : ARRAYLIST(31, 3) = 1 : ARRAYLIST(31, 4) = "LavenderBlush"
        ARRAYLIST(32, 0) = "８月　遅刻日数" : ARRAYLIST(32, 1) = 0 : ARRAYLIST(32, 2) = 20 : ARRAYLIST(32, 3) = 1 : ARRAYLIST(32, 4) = ""
        ARRAYLIST(33, 0) = "８月　早退日数" : ARRAYLIST(33, 1) = 2 : ARRAYLIST(33, 2) = 22 : ARRAYLIST(33, 3) = 1 : ARRAYLIST(33, 4) = ""

        ARRAYLIST(34, 0) = "９月　授業日数" : ARRAYLIST(34, 1) = 0 : ARRAYLIST(34, 2) = 20 : ARRAYLIST(34, 3) = 1 : ARRAYLIST(34, 4) = ""
        ARRAYLIST(35, 0) = "９月　出停・忌引" : ARRAYLIST(35, 1) = 0 : ARRAYLIST(35, 2) = 20 : ARRAYLIST(35, 3) = 1 : ARRAYLIST(35, 4) = ""
        ARRAYLIST(36, 0) = "９月　欠席日数" : ARRAYLIST(36, 1) = 0 : ARRAYLIST(36, 2) = 20 : ARRAYLIST(36, 3) = 1 : ARRAYLIST(36, 4) = ""
        ARRAYLIST(37, 0) = "９月　出席日数" : ARRAYLIST(37, 1) = "+0" : ARRAYLIST(37, 2) = 20 : ARRAYLIST(37, 3) = 1 : ARRAYLIST(37, 4) = "LavenderBlush"
        ARRAYLIST(38, 0) = "９月　遅刻日数" : ARRAYLIST(38, 1) = 0 : ARRAYLIST(38, 2) = 20 : ARRAYLIST(38, 3) = 1 : ARRAYLIST(38, 4) = ""
        ARRAYLIST(39, 0) = "９月　早退日数" : ARRAYLIST(39, 1) = 2 : ARRAYLIST(39, 2) = 22 : ARRAYLIST(39, 3) = 1 : ARRAYLIST(39, 4) = ""

        ARRAYLIST(40, 0) = "10月　授業日数" : ARRAYLIST(40, 1) = 0 : ARRAYLIST(40, 2) = 20 : ARRAYLIST(40, 3) = 1 : ARRAYLIST(40, 4) = ""
        ARRAYLIST(41, 0) = "10月　出停・忌引" : ARRAYLIST(41, 1) = 0 : ARRAYLIST(41, 2) = 20 : ARRAYLIST(41, 3) = 1 : ARRAYLIST(41, 4) = ""
        ARRAYLIST(42, 0) = "10月　欠席日数" : ARRAYLIST(42, 1) = 0 : ARRAYLIST(42, 2) = 20 : ARRAYLIST(42, 3) = 1 : ARRAYLIST(42, 4) = ""
        ARRAYLIST(43, 0) = "10月　出席日数" : ARRAYLIST(43, 1) = "+0" : ARRAYLIST(43, 2) = 20 : ARRAYLIST(43, 3) = 1 : ARRAYLIST(43, 4) = "LavenderBlush"
        ARRAYLIST(44, 0) = "10月　遅刻日数" : ARRAYLIST(44, 1) = 0 : ARRAYLIST(44, 2) = 20 : ARRAYLIST(44, 3) = 1 : ARRAYLIST(44, 4) = ""
        ARRAYLIST(45, 0) = "10月　早退日数" : ARRAYLIST(45, 1) = 2 : ARRAYLIST(45, 2) = 22 : ARRAYLIST(45, 3) = 1 : ARRAYLIST(45, 4) = ""

        ARRAYLIST(46, 0) = "11月　授業日数" : ARRAYLIST(46, 1) = 0 : ARRAYLIST(46, 2) = 20 : ARRAYLIST(46, 3) = 1 : ARRAYLIST(46, 4) = ""
        ARRAYLIST(47, 0) = "11月　出停・忌引" : ARRAYLIST(47, 1) = 0 : ARRAYLIST(47, 2) = 20 : ARRAYLIST(47, 3) = 1 : ARRAYLIST(47, 4) = ""
        ARRAYLIST(48, 0) = "11月　欠席日数" : ARRAYLIST(48, 1) = 0 : ARRAYLIST(48, 2) = 20 : ARRAYLIST(48, 3) = 1 : ARRAYLIST(48, 4) = ""
        ARRAYLIST(49, 0) = "11月　出席日数" : ARRAYLIST(49, 1) = "+0" : ARRAYLIST(49, 2) = 20 : ARRAYLIST(49, 3) = 1 : ARRAYLIST(49, 4) = "LavenderBlush"
        ARRAYLIST(50, 0) = "11月　遅刻日数" : ARRAYLIST(50, 1) = 0 : ARRAYLIST(50, 2) = 20 : ARRAYLIST(50, 3) = 1 : ARRAYLIST(50, 4) = ""
        ARRAYLIST(51, 0) = "11月　早退日数" : ARRAYLIST(51, 1) = 2 : ARRAYLIST(51, 2) = 22 : ARRAYLIST(51, 3) = 1 : ARRAYLIST(51, 4) = ""

        ARRAYLIST(52, 0) = "12月　授業日数" : ARRAYLIST(52, 1) = 0 : ARRAYLIST(52, 2) = 20 : ARRAYLIST(52, 3) = 1 : ARRAYLIST(52, 4) = ""
        ARRAYLIST(53, 0) = "12月　出停・忌引" : ARRAYLIST(53, 1) = 0 : ARRAYLIST(53, 2) = 20 : ARRAYLIST(53, 3) = 1 : ARRAYLIST(53, 4) = ""
        ARRAYLIST(54, 0) = "12月　欠席日数" : ARRAYLIST(54, 1) = 0 : ARRAYLIST(54, 2) = 20 : ARRAYLIST(54, 3) = 1 : ARRAYLIST(54, 4) = ""
        ARRAYLIST(55, 0) = "12月　出席日数" : ARRAYLIST(55, 1) = "+0" : ARRAYLIST(55, 2) = 20 : ARRAYLIST(55, 3) = 1 : ARRAYLIST(55, 4) = "LavenderBlush"
        ARRAYLIST(56, 0) = "12月　遅刻" : ARRAYLIST(56, 1) = 0 : ARRAYLIST(56, 2) = 20 : ARRAYLIST(56, 3) = 1 : ARRAYLIST(56, 4) = ""
        ARRAYLIST(57, 0) = "12月　早退日数" : ARRAYLIST(57, 1) = 2 : ARRAYLIST(57, 2) = 22 : ARRAYLIST(57, 3) = 1 : ARRAYLIST(57, 4) = ""

        ARRAYLIST(58, 0) = "１月　授業日数" : ARRAYLIST(58, 1) = 0 : ARRAYLIST(58, 2) = 20 : ARRAYLIST(58, 3) = 1 : ARRAYLIST(58, 4) = ""
        ARRAYLIST(59, 0) = "１月　出停・忌引" : ARRAYLIST(59, 1) = 0 : ARRAYLIST(59, 2) = 20 : ARRAYLIST(59, 3) = 1 : ARRAYLIST(59, 4) = ""
        ARRAYLIST(60, 0) = "１月　欠席日数" : ARRAYLIST(60, 1) = 0 : ARRAYLIST(60, 2) = 20 : ARRAYLIST(60, 3) = 1 : ARRAYLIST(60, 4) = ""
        ARRAYLIST(61, 0) = "１月　出席日数" : ARRAYLIST(61, 1) = "+0" : ARRAYLIST(61, 2) = 20 : ARRAYLIST(61, 3) = 1 : ARRAYLIST(61, 4) = "LavenderBlush"
        ARRAYLIST(62, 0) = "１月　遅刻" : ARRAYLIST(62, 1) = 0 : ARRAYLIST(62, 2) = 20 : ARRAYLIST(62, 3) = 1 : ARRAYLIST(62, 4) = ""
        ARRAYLIST(63, 0) = "１月　早退日数" : ARRAYLIST(63, 1) = 2 : ARRAYLIST(63, 2) = 22 : ARRAYLIST(63, 3) = 1 : ARRAYLIST(63, 4) = ""

        ARRAYLIST(64, 0) = "２月　授業日数" : ARRAYLIST(64, 1) = 0 : ARRAYLIST(64, 2) = 20 : ARRAYLIST(64, 3) = 1 : ARRAYLIST(64, 4) = ""
        ARRAYLIST(65, 0) = "２月　出停・忌引" : ARRAYLIST(65, 1) = 0 : ARRAYLIST(65, 2) = 20 : ARRAYLIST(65, 3) = 1 : ARRAYLIST(65, 4) = ""
        ARRAYLIST(66, 0) = "２月　欠席日数" : ARRAYLIST(66, 1) = 0 : ARRAYLIST(66, 2) = 20 : ARRAYLIST(66, 3) = 1 : ARRAYLIST(66, 4) = ""
        ARRAYLIST(67, 0) = "２月　出席日数" : ARRAYLIST(67, 1) = "+0" : ARRAYLIST(67, 2) = 20 : ARRAYLIST(67, 3) = 1 : ARRAYLIST(67, 4) = "LavenderBlush"
        ARRAYLIST(68, 0) = "２月　遅刻日数" : ARRAYLIST(68, 1) = 0 : ARRAYLIST(68, 2) = 20 : ARRAYLIST(68, 3) = 1 : ARRAYLIST(68, 4) = ""
        ARRAYLIST(69, 0) = "２月　早退日数" : ARRAYLIST(69, 1) = 2 : ARRAYLIST(69, 2) = 22 : ARRAYLIST(69, 3) = 1 : ARRAYLIST(69, 4) = ""

        ARRAYLIST(70, 0) = "３月　授業日数" : ARRAYLIST(70, 1) = 0 : ARRAYLIST(70, 2) = 20 : ARRAYLIST(70, 3) = 1 : ARRAYLIST(70, 4) = ""
        ARRAYLIST(71, 0) = "３月　出停・忌引" : ARRAYLIST(71, 1) = 0 : ARRAYLIST(71, 2) = 20 : ARRAYLIST(71, 3) = 1 : ARRAYLIST(71, 4) = ""
        ARRAYLIST(72, 0) = "３月　欠席日数" : ARRAYLIST(72, 1) = 0 : ARRAYLIST(72, 2) = 20 : ARRAYLIST(72, 3) = 1 : ARRAYLIST(72, 4) = ""
        ARRAYLIST(73, 0) = "３月　出席日数" : ARRAYLIST(73, 1) = "+0" : ARRAYLIST(73, 2) = 20 : ARRAYLIST(73, 3) = 1 : ARRAYLIST(73, 4) = "LavenderBlush"
        ARRAYLIST(74, 0) = "３月　遅刻日数" : ARRAYLIST(74, 1) = 0 : ARRAYLIST(74, 2) = 20 : ARRAYLIST(74, 3) = 1 : ARRAYLIST(74, 4) = ""
        ARRAYLIST(75, 0) = "３月　早退日数" : ARRAYLIST(75, 1) = 3 : ARRAYLIST(75, 2) = 23 : ARRAYLIST(75, 3) = 1 : ARRAYLIST(75, 4) = ""

        ' Every 合計 column has a "+" divider, so the whole total block is read-only. None has a "+"
        ' width, so nothing after 氏名 is frozen.
        ARRAYLIST(76, 0) = "合計　授業日数" : ARRAYLIST(76, 1) = "+0" : ARRAYLIST(76, 2) = 32 : ARRAYLIST(76, 3) = 1 : ARRAYLIST(76, 4) = ""
        ARRAYLIST(77, 0) = "合計　出停・忌引" : ARRAYLIST(77, 1) = "+0" : ARRAYLIST(77, 2) = 32 : ARRAYLIST(77, 3) = 1 : ARRAYLIST(77, 4) = ""
        ARRAYLIST(78, 0) = "合計　欠席日数" : ARRAYLIST(78, 1) = "+0" : ARRAYLIST(78, 2) = 32 : ARRAYLIST(78, 3) = 1 : ARRAYLIST(78, 4) = ""
        ARRAYLIST(79, 0) = "合計　出席日数" : ARRAYLIST(79, 1) = "+0" : ARRAYLIST(79, 2) = 32 : ARRAYLIST(79, 3) = 1 : ARRAYLIST(79, 4) = "LavenderBlush"
        ARRAYLIST(80, 0) = "合計　遅刻日数" : ARRAYLIST(80, 1) = "+0" : ARRAYLIST(80, 2) = 32 : ARRAYLIST(80, 3) = 1 : ARRAYLIST(80, 4) = ""
        ARRAYLIST(81, 0) = "合計　早退日数" : ARRAYLIST(81, 1) = "+3" : ARRAYLIST(81, 2) = 35 : ARRAYLIST(81, 3) = 1 : ARRAYLIST(81, 4) = ""

        ' The remarks column is a 300-wide, left-aligned text cell, editable because its divider
        ' has no "+".
        ARRAYLIST(82, 0) = "出欠・備考" : ARRAYLIST(82, 1) = 3 : ARRAYLIST(82, 2) = 300 : ARRAYLIST(82, 3) = 0 : ARRAYLIST(82, 4) = ""

        ARRAYLIST(83, 0) = -9 : ARRAYLIST(83, 1) = -9 : ARRAYLIST(83, 2) = -9 : ARRAYLIST(83, 3) = -9 : ARRAYLIST(83, 4) = "-9"

        ARRY13 = ARRAYLIST
1091:
        ' Label 1091 walks ARRY13 once per run. The first run adds to 出欠G at index K, and the
        ' second adds to 総合G at index FLG.
        K = -1
1001:
        K = K + 1
        ' Reaching the sentinel at row 83 ends the attendance walk and jumps to label 1102.
        If ARRY13(K, 4) = "-9" Then GoTo 1102

        If akey = 1 Then

            If K <= 3 Then GoTo 1001

            ' The index here is FLG, not K, because 総合G already holds the basic and grade columns.
            ' Worked case: 4月 授業日数 at K=4 lands at index 20 + 144 + 46 = 210.
            FLG = FLG + 1

            If ARRY13(K, 0) = "①" Or ARRY13(K, 0) = "②" Or ARRY13(K, 0) = "③" Or ARRY13(K, 0) = "④" Or ARRY13(K, 0) = "⑤" Then
                ARRY13(K, 0) = Mid(ARRY13(K - 1, 0), 1, 8) & ARRY13(K, 0)
            End If

            総合G.Columns.Add("", ARRY13(K, 0))
            総合G.Columns(FLG).DividerWidth = ARRY13(K, 1)
            総合G.Columns(FLG).Width = ARRY13(K, 2)
            If ARRY13(K, 3) = 0 Then
                総合G.Columns(FLG).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If ARRY13(K, 4) = "-1" Then ARRY13(K, 4) = ARRY13(K - 1, 4)

            If ARRY13(K, 4) = "WhiteSmoke" Then
                総合G.Columns(FLG).DefaultCellStyle.BackColor = Color.WhiteSmoke
                総合G.Columns(FLG).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If ARRY13(K, 4) = "Honeydew" Then
                総合G.Columns(FLG).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If ARRY13(K, 4) = "LavenderBlush" Then
                総合G.Columns(FLG).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            ' This chain also handles LightYellow, which the basic loop does not. Only WhiteSmoke,
            ' Honeydew and LavenderBlush appear in the attendance table.
            If ARRY13(K, 4) = "LightYellow" Then
                総合G.Columns(FLG).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            総合G.Columns(FLG).SortMode = DataGridViewColumnSortMode.NotSortable
            If ARRY13(K, 1).Contains("+") Then
                総合G.Columns(FLG).ReadOnly = True
            End If
            If ARRY13(K, 2).Contains("+") Then
                総合G.Columns(FLG).Frozen = True
            End If

        Else
            ' In the first run attendance columns go to 出欠G at their table index K, so 出欠G ends
            ' with 83 columns.
            If ARRY13(K, 0) = "①" Or ARRY13(K, 0) = "②" Or ARRY13(K, 0) = "③" Or ARRY13(K, 0) = "④" Or ARRY13(K, 0) = "⑤" Then
                ARRY13(K, 0) = Mid(ARRY13(K - 1, 0), 1, 8) & ARRY13(K, 0)
            End If
            出欠G.Columns.Add("", ARRY13(K, 0))
            出欠G.Columns(K).DividerWidth = ARRY13(K, 1)
            出欠G.Columns(K).Width = ARRY13(K, 2)

            If ARRY13(K, 3) = 0 Then
                出欠G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If ARRY13(K, 4) = "-1" Then ARRY13(K, 4) = ARRY13(K - 1, 4)
            If ARRY13(K, 4) = "WhiteSmoke" Then
                出欠G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                出欠G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If ARRY13(K, 4) = "Honeydew" Then
                出欠G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If ARRY13(K, 4) = "LavenderBlush" Then
                出欠G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If ARRY13(K, 4) = "LightYellow" Then
                出欠G.Columns(K).DefaultCellStyle.BackColor = Color.LightYellow
            End If

            出欠G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            If ARRY13(K, 1).Contains("+") Then
                出欠G.Columns(K).ReadOnly = True
            End If
            If ARRY13(K, 2).Contains("+") Then
                出欠G.Columns(K).Frozen = True
            End If


        End If

        GoTo 1001
1102:
210:

        ' After the first run, akey becomes 1, FLG returns to -1, and control goes back to label
        ' 90 so every table is walked again into 総合G. After the second run this test fails and the
        ' code goes on to the rows. 総合G then has 20 + 3 × 48 + 46 + 79 = 289 columns.
        If akey = 0 Then
            akey = 1
            FLG = -1
            GoTo 90
        End If

        ' Each of the seven grids gets 1000 rows, and Rows.Add puts the row number text into the
        ' first cell, the No. column.
        For J = 1 To 1000 Step 1
            基本G.Rows.Add(J.ToString)
            成績1G.Rows.Add(J.ToString)
            成績2G.Rows.Add(J.ToString)
            成績3G.Rows.Add(J.ToString)
            学年G.Rows.Add(J.ToString)
            出欠G.Rows.Add(J.ToString)
            総合G.Rows.Add(J.ToString)
            ' Every fifth row gets a 1-pixel divider below it, so the rows read in blocks of five.
            ' J = 5 marks row index 4 and J = 10 marks row index 9. The counts stored right after
            ' this keep each grid's size in fields, for example 総合CC 289 and 出欠CC 83.
            If J Mod 5 = 0 Then
                基本G.Rows(J - 1).DividerHeight = 1
                成績1G.Rows(J - 1).DividerHeight = 1
                成績2G.Rows(J - 1).DividerHeight = 1
                成績3G.Rows(J - 1).DividerHeight = 1
                学年G.Rows(J - 1).DividerHeight = 1
                出欠G.Rows(J - 1).DividerHeight = 1
                総合G.Rows(J - 1).DividerHeight = 1
            End If
        Next J

        基CC = 基本G.Columns.Count
        基RC = 基本G.Rows.Count

        成1CC = 成績1G.Columns.Count
        成1RC = 成績1G.Rows.Count
        成2CC = 成績2G.Columns.Count
        成2RC = 成績2G.Rows.Count
        成3CC = 成績3G.Columns.Count
        成3RC = 成績3G.Rows.Count
        学年CC = 学年G.Columns.Count
        学年RC = 学年G.Rows.Count
        出欠CC = 出欠G.Columns.Count
        出欠RC = 出欠G.Rows.Count
        総合CC = 総合G.Columns.Count
        総合RC = 総合G.Rows.Count
        基本G.ContextMenuStrip = ContextMenuStrip1
        成績1G.ContextMenuStrip = ContextMenuStrip1
        成績2G.ContextMenuStrip = ContextMenuStrip1
        成績3G.ContextMenuStrip = ContextMenuStrip1
        学年G.ContextMenuStrip = ContextMenuStrip1
        総合G.ContextMenuStrip = ContextMenuStrip1
        出欠G.ContextMenuStrip = ContextMenuStrip1

        'システムのタイトル名設定
        Me.Text = "通知表"

        ' The drive letter of the Windows folder decides the drive for the settings folder. For
        ' example, WINDIR "C:\Windows" gives WINFOR "C".
        windowsDir = System.Environment.GetEnvironmentVariable("WINDIR")
        WINFOR = Mid(windowsDir, 1, 1)

        ' From here to On Error GoTo 0, a failing statement is skipped and the next one runs. A
        ' missing or short settings file, or an offset outside a NumericUpDown's range, therefore
        ' never stops the form from opening.
        On Error Resume Next
        ' CreateDirectory does nothing when the folder exists. This step makes sure the folder is
        ' present, but not the file.
        System.IO.Directory.CreateDirectory(WINFOR & ":\S4930")

        Dim rFile As System.IO.StreamReader = Nothing
        Dim lineBuf As String
        ' If the file is missing, the constructor fails and rFile stays Nothing. Every ReadLine
        ' below is then skipped, and each target gets lineBuf's Nothing, which the string
        ' comparisons later treat as "".
        rFile = New System.IO.StreamReader(WINFOR + ":\S4930\fileTyuTuutiGunma.txt", System.Text.Encoding.Default)


        ' The file is purely positional with 56 lines: two data-file names, six four-line image
        ' groups (name, size, two offsets), 20 switch lines, six offsets, window state, theme, and
        ' two cut sizes. Inserting or moving a line shifts every later value. A file that ends
        ' early gives Nothing for the remaining lines.
        lineBuf = rFile.ReadLine : FileName1 = lineBuf
        lineBuf = rFile.ReadLine : FileName2 = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME1 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG1 = lineBuf
        lineBuf = rFile.ReadLine : 印鑑校長左右TB.Text = lineBuf
        lineBuf = rFile.ReadLine : 印鑑校長上下TB.Text = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME2 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG2 = lineBuf
        ' This group's offsets are read only to step past them, and MG1 is overwritten at once.
        ' Groups 5 and 6 do the same.
        lineBuf = rFile.ReadLine : MG1 = lineBuf
        lineBuf = rFile.ReadLine : MG1 = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME3 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG3 = lineBuf
        lineBuf = rFile.ReadLine : 校章左右TB.Text = lineBuf
        lineBuf = rFile.ReadLine : 校章上下TB.Text = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME4 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG4 = lineBuf
        lineBuf = rFile.ReadLine : 印鑑担左右TB.Text = lineBuf
        lineBuf = rFile.ReadLine : 印鑑担上下TB.Text = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME5 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG5 = lineBuf
        lineBuf = rFile.ReadLine : MG1 = lineBuf
        lineBuf = rFile.ReadLine : MG1 = lineBuf

        lineBuf = rFile.ReadLine : IMGNAME6 = lineBuf
        lineBuf = rFile.ReadLine : IMGBIG6 = lineBuf
        lineBuf = rFile.ReadLine : MG1 = lineBuf
        lineBuf = rFile.ReadLine : MG1 = lineBuf

        For I = 1 To 20
            lineBuf = rFile.ReadLine : RBTSW(I) = lineBuf
        Next
        lineBuf = rFile.ReadLine : 上下TB.Text = lineBuf
        lineBuf = rFile.ReadLine : 左右TB.Text = lineBuf
        lineBuf = rFile.ReadLine : 上下TB2.Text = lineBuf
        lineBuf = rFile.ReadLine : 左右TB2.Text = lineBuf
        lineBuf = rFile.ReadLine : 上下TB3.Text = lineBuf
        lineBuf = rFile.ReadLine : 左右TB3.Text = lineBuf


        ' MAXMIN 1 opens the window maximized. mecolor is the theme index stored as text and is
        ' used by 画面TSL_Click below.
        lineBuf = rFile.ReadLine : MAXMIN = lineBuf
        lineBuf = rFile.ReadLine : mecolor = lineBuf


        lineBuf = rFile.ReadLine : 横切寸法 = lineBuf

        lineBuf = rFile.ReadLine : 縦切寸法 = lineBuf

        ' The reader is closed before any control reacts, so the settings file is released even
        ' though it is read again on the next start.
        rFile.Close()
        rFile.Dispose()
        If MAXMIN = 1 Then Me.WindowState = FormWindowState.Maximized Else Me.WindowState = FormWindowState.Normal

        上下Num.Value = Val(上下TB.Text)
        左右Num.Value = Val(左右TB.Text)
        ' Val of an empty or non-numeric offset is 0, so the text box is reset to "0.0". Its
        ' NumericUpDown was already set from the same Val just above.
        If Val(上下TB.Text) = 0 Then 上下TB.Text = "0.0"
        If Val(左右TB.Text) = 0 Then 左右TB.Text = "0.0"

        上下Num2.Value = Val(上下TB2.Text)
        左右Num2.Value = Val(左右TB2.Text)
        If Val(上下TB2.Text) = 0 Then 上下TB2.Text = "0.0"
        If Val(左右TB2.Text) = 0 Then 左右TB2.Text = "0.0"

        上下Num3.Value = Val(上下TB3.Text)
        左右Num3.Value = Val(左右TB3.Text)
        If Val(上下TB3.Text) = 0 Then 上下TB3.Text = "0.0"
        If Val(左右TB3.Text) = 0 Then 左右TB3.Text = "0.0"

        校章左右Num.Value = Val(校章左右TB.Text)
        校章上下Num.Value = Val(校章上下TB.Text)
        If Val(校章左右TB.Text) = 0 Then 校章左右TB.Text = "0.0"
        If Val(校章上下TB.Text) = 0 Then 校章上下TB.Text = "0.0"

        印鑑校長左右Num.Value = Val(印鑑校長左右TB.Text)
        印鑑校長上下Num.Value = Val(印鑑校長上下TB.Text)
        If Val(印鑑校長左右TB.Text) = 0 Then 印鑑校長左右TB.Text = "0.0"
        If Val(印鑑校長上下TB.Text) = 0 Then 印鑑校長上下TB.Text = "0.0"

        印鑑担左右Num.Value = Val(印鑑担左右TB.Text)
        印鑑担上下Num.Value = Val(印鑑担上下TB.Text)
        If Val(印鑑担左右TB.Text) = 0 Then 印鑑担左右TB.Text = "0.0"
        If Val(印鑑担上下TB.Text) = 0 Then 印鑑担上下TB.Text = "0.0"

        ' Normal error handling resumes from here. The image display below relies on 印鑑表示 catching
        ' its own failures.
        On Error GoTo 0

        印鑑校長TB.Text = IMGNAME1
        印鑑校長サイズTB.Text = IMGBIG1
        ' The restored offsets are copied into IMGSAYUU1 and IMGUESITA1 before 印鑑表示111 runs. The
        ' same name, size, offsets, display order repeats for the emblem and the second seal.
        IMGSAYUU1 = 印鑑校長左右TB.Text
        IMGUESITA1 = 印鑑校長上下TB.Text
        印鑑表示111()

        校章TB.Text = IMGNAME3
        校章サイズTB.Text = IMGBIG3
        IMGSAYUU3 = 校章左右TB.Text
        IMGUESITA3 = 校章上下TB.Text
        印鑑表示112()

        印鑑担TB.Text = IMGNAME4
        印鑑担サイズTB.Text = IMGBIG4
        IMGSAYUU4 = 印鑑担左右TB.Text
        IMGUESITA4 = 印鑑担上下TB.Text
        印鑑表示212()

        ' A box is checked only when its line is exactly "1"; "0", empty text or a missing line
        ' clears it. The switch index does not follow the box order, since RBTSW(15) drives
        ' 印刷氏名CHB.
        If RBTSW(1) = "1" Then 表紙外枠CHB.Checked = True Else 表紙外枠CHB.Checked = False
        If RBTSW(2) = "1" Then 通知表CHB.Checked = True Else 通知表CHB.Checked = False
        If RBTSW(3) = "1" Then 修了証CHB.Checked = True Else 修了証CHB.Checked = False
        If RBTSW(4) = "1" Then 印刷外枠CHB.Checked = True Else 印刷外枠CHB.Checked = False
        If RBTSW(15) = "1" Then 印刷氏名CHB.Checked = True Else 印刷氏名CHB.Checked = False
        If RBTSW(5) = "1" Then 印刷１学期CHB.Checked = True Else 印刷１学期CHB.Checked = False
        If RBTSW(6) = "1" Then 印刷２学期CHB.Checked = True Else 印刷２学期CHB.Checked = False
        If RBTSW(7) = "1" Then 印刷３学期CHB.Checked = True Else 印刷３学期CHB.Checked = False
        If RBTSW(8) = "1" Then 生徒会前CHB.Checked = True Else 生徒会前CHB.Checked = False
        If RBTSW(9) = "1" Then 生徒会後CHB.Checked = True Else 生徒会後CHB.Checked = False

        If RBTSW(10) = "1" Then 教科CHB.Checked = True Else 教科CHB.Checked = False
        If RBTSW(11) = "1" Then 選択CHB.Checked = True Else 選択CHB.Checked = False
        If RBTSW(12) = "1" Then 出欠備考CHB.Checked = True Else 出欠備考CHB.Checked = False
        If RBTSW(13) = "1" Then 部活動CHB.Checked = True Else 部活動CHB.Checked = False
        If RBTSW(14) = "1" Then その他CHB.Checked = True Else その他CHB.Checked = False

        ' FileName3 and FileName4 keep the two names read from the file. A non-empty name replaces
        ' its menu item's caption, and an empty one leaves the caption as it was.
        FileName3 = FileName1
        FileName4 = FileName2

        If FileName3 <> "" Then なしToolStripMenuItem.Text = FileName3
        If FileName4 <> "" Then なしToolStripMenuItem1.Text = FileName4

        'ユーザー指定の背景色をセッティングする
        mecolor = mecolor - 1
        ' mecolor is first lowered by one because the handler raises it before use, so the saved
        ' theme is reapplied unchanged. For example, a saved "3" becomes 2, and the handler makes
        ' it 3 again and paints DarkSeaGreen.
        Call 画面TSL_Click(画面TSL, e)

        FileName1 = ""
        FileName2 = ""

        画面SW = 1
        If FileName1 <> "" Then
            FileName = FileName1
            Call FILEOPEN()
        End If
        TabControl1.SelectTab(0)

        画面SW = 2
        KN = 1
        NOO = 1

        KNB = 1
        If FileName2 <> "" Then
            FileName = FileName2
            Call FILEOPEN()
        End If
        TabControl1.SelectTab(0)
        Me.Text = "通知表" & " － " & FileName2
        貼付B.Visible = False
        切取B.Visible = False
        コピB.Visible = False
        観点(1) = "国語に関心を持ち、意欲的な態度で学習している。"
        観点(2) = "目的や場面に応じ、筋道を立てて話し、内容を的確に聞き取れる。"
        観点(3) = "相手や目的に応じ工夫して読みやすく分かりやすい文章が書ける。"
        観点(4) = "文章の構成や展開をとらえ内容を的確に理解し、見方、考え方を広げられる。"
        観点(5) = "音声・語句・文法・漢字などの基礎的な事項を身につけ、文字を正しく整えて書ける。"

        観点(6) = "社会の学習に関心を持ち、意欲的に取り組むことができる。"
        観点(7) = "社会的事象を様々な面から考え、判断し、表現することができる。"
        観点(8) = "適切な資料を選び、効果的に活用することができる。"
        観点(9) = "学習内容を理解し、基本的な知識を身につけている。"

        観点(10) = "数学的な事象に関心を持ち、数学を活用して考えようとしている。"
        観点(11) = "論理的に考察し、数学的な見方や考え方を身につけている。"
        観点(12) = "数学的に表現し、処理する技能を身につけている。"
        観点(13) = "概念や原理・法則などについて理解し、知識を身につけている"

        観点(14) = "自然の事物・現象に興味を持ち、意欲的な態度で学習している。。"
        観点(15) = "自然の事物・現象の中に課題を見いだし、観察・実験の結果を科学的、論理的に考察し表現できる。"
        観点(16) = "観察・実験の基本操作を習得し、結果を記録、整理する技能を身につけている。"
        観点(17) = "自然の事物・現象に関する基本的な概念や原理・法則を理解し、知識を身につけている。"

        観点(18) = "音楽に親しみ、興味を持って意欲的に取り組もうとしている。"
        観点(19) = "音楽の諸要素の働きを生かして、創意工夫のある表現をしている。"
        観点(20) = "姿勢や呼吸、運指などの基本的な演奏法や発声法を身につけて演奏している。"
        観点(21) = "多様な音楽に興味・関心を持ち、鑑賞している。"

        観点(22) = "進んで準備をし、意欲的に表現や鑑賞の活動に取り組んでいる。"
        観点(23) = "心豊かに発想をし、創造的な表現の構想ができる。"
        観点(24) = "基礎的技能を身につけ、用具や表し方を工夫して創造的に表している。"
        観点(25) = "美術作品などからよさや美しさなどを感じ取り、味わうことができる。"


        観点(26) = "自ら進んで運動を行い、運動の楽しさや喜びを味わうことができる。"
        観点(27) = "自己の課題解決のために運動の仕方を考え、工夫することができる。"
        観点(28) = "運動の技能を身につけ、さらに身についた技能を高めることができる。"
        観点(29) = "運動の特性や生活における運動の意義を理解し、知識を身につけている。"


        観点(30) = "生活や技術に関心を持ち、意欲的な態度で取り組んでいる。"
        観点(31) = "生活を見直し、課題解決に向けて創意工夫している。"
        観点(32) = "生活に必要な基礎的な技術を習得し、安全に配慮している。"
        観点(33) = "生活や技術について基礎的な事項を理解し、知識を身につけている。"

        観点(34) = "小学校で培った素地を生かし、積極的にコミュニケーションを図ろうとしている。"
        観点(35) = "英語で話したり書いたりして、自分の考えや気持ちなど伝えたいことを表現をしている。"
        観点(36) = "英語を聞いたり読んだりして、話し手や書き手の伝えたいことを理解している。"
        観点(37) = "英語の学習をとおして、言語の使い方や文化などについて理解している。"

        様子(1) = "「共に生きる」－地域を知る－"
        様子(2) = "・行田探検"
        様子(3) = "・行田特別支援学校との交流"

        様子(4) = "「共に生きる」－他地域を知る－"
        様子(5) = "　（スキー林間の取り組み）"
        様子(6) = ""

        様子(7) = "「共に生きる」－地域の特性を知る－"
        様子(8) = "　（スキー林間の取り組み）"
        様子(9) = ""

        様子(10) = "・関心・意欲・態度"
        様子(11) = "・学習計画を適切に立てる力"
        様子(12) = "・調べる力とまとめる力"
        様子(13) = "・表現する力"
        ' The 37 観点 texts match the grade table: 1 to 5 for 国語, then four each for the eight other
        ' subjects, up to 37. 様子 1 to 9 are three groups of three lines and 10 to 13 are four
        ' headings. For any other 出荷中学名称 all of them are replaced, and the first nine 様子 lines are
        ' emptied.
        If Menuu.出荷中学名称 <> "埼玉中" Then
            観点(1) = "国語への関心をもち、意欲的に取り組む態度をもつことができる。"
            観点(2) = "目的に応じて話したり、的確に聞き取ったりすることができる。"
            観点(3) = "相手や目的に応じ、筋道を立てて適切に文章を書くことができる。"
            観点(4) = "目的に応じて、様々な文章を的確に読み取ることができる。"
            観点(5) = "語い、漢字や言葉のきまりを理解し、知識を身に付けている。"

            観点(6) = "社会への関心があり、意欲的に学習しようとしている。"
            観点(7) = "社会的な事柄について､見方･考え方､公正な判断ができ､適切に表現することができる。"
            観点(8) = "適切に資料の収集や選択を行い、効果的に活用して、まとめることができる。"
            観点(9) = "社会の事柄について知識を持ち、よく理解している。"

            観点(10) = "数学的事象に関心をもち、意欲的に追求しようとすることができる。"
            観点(11) = "事象を数学的にとらえ、筋道を立てて考えることができる。"
            観点(12) = "事象を数量、図形などで数学的に表現し処理することができる。"
            観点(13) = "数量、図形など原理・法則を理解することができる。"

            観点(14) = "自然の事物・事象に興味をもち、自主的・積極的に学習しようとする。"
            観点(15) = "科学的な見方や考え方ができ、それを表現することができる。"
            観点(16) = "実験・観察の技能を身に付け、器具・装置の名称・構造・操作に習熟している。"
            観点(17) = "自然の事物・現象についての知識を身に付け、理解している。"

            観点(18) = "音楽に親しみ、意欲的に表現することができる。"
            観点(19) = "音楽のよさ美しさを感じとり、表現を工夫することができる。"
            観点(20) = "音楽を表現するための技能を身に付けている。"
            観点(21) = "音楽を鑑賞し、そのよさや美しさを味わうことができる。"

            観点(22) = "美術に関心をもち、意欲的に学習に取り組むことができる。"
            観点(23) = "独創的な発想を生かし、構想を練ることができる。"
            観点(24) = "表現の意図に応じて、創造的な技能を働かせながら制作することができる。"
            観点(25) = "美術文化や作品などの鑑賞を通して、それらのよさや美しさを味わうことができる。"


            観点(26) = "運動の楽しさを味わい、意欲的に活動することができる。"
            観点(27) = "運動の仕方や健康・安全について考え、工夫することができる。"
            観点(28) = "運動の楽しさを味わい、体力向上のための技能を身に付けている。"
            観点(29) = "運動や健康・安全の基礎的事項を理解し、知識を身に付けている。"


            観点(30) = "生活や技術に関心をもち、意欲的に学習に取り組むことができる。"
            観点(31) = "生活について見直し、その課題解決をめざし、創意工夫することができる。"
            観点(32) = "生活に必要な基礎的な技術を身に付けている。"
            観点(33) = "生活についての基礎的なことを理解し、知識を身に付けている。"

            観点(34) = "積極的にコミュニケーションを図ろうとすることができる。"
            観点(35) = "外国語を用いて自分の考えを話したり、書いたりすることができる。"
            観点(36) = "外国語を聞いたり読んだりし、その内容を理解することができる。"
            観点(37) = "外国の文化やものの考え方等を理解し、知識を身に付けている。"


            様子(1) = ""
            様子(2) = ""
            様子(3) = ""

            様子(4) = ""
            様子(5) = ""
            様子(6) = ""

            様子(7) = ""
            様子(8) = ""
            様子(9) = ""

            様子(10) = "学習への関心・意欲・態度"
            様子(11) = "コミュニケーション能力"
            様子(12) = "課題決定解決活用能力"
            様子(13) = "技能・表現・学び方"

        End If
        観点様子表示()

    End Sub

    ''' <summary>
    ''' Sizes the arrays that Load, the screens and print index, once. CHR344 stands in for a quote
    ''' inside a field, because MYSAVE ends each field with a quote.
    ''' </summary>
    Private Sub GRA3()
        ' These sizes fix the index ranges other code relies on. 観点 1 to 37 and 様子 1 to 13 match
        ' the texts Load assigns, and RBTSW 1 to 20 matches the settings file's switch lines.
        ReDim 観点(37), 様子(13), RBTSW(20), COUNTSTART(1000)
        CHR34 = Chr(34)
        CHR344 = ChrW(&HFF02)
    End Sub

    Private Sub 空文字セット()
        ' X and XH are allocated only once, 1001 × 701 = 701,701 cells each. Every cell is then
        ' set to "" so that no cell holds Nothing. A later call clears the arrays without
        ' reallocating them.
        If X Is Nothing Then ReDim X(1000, 700), XH(1000, 700)
        For K = 0 To 1000
            For I = 0 To 700
                X(K, I) = "" : XH(K, I) = ""
            Next
        Next
    End Sub

    ''' <summary>
    ''' 成績1SET through 学年SET only pick a grid and the term label used as the 総合G header prefix. All
    ''' column work happens in 成績列SET.
    ''' </summary>
    Private Sub 成績1SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        成績列SET(成績1G, "１学期", IJ0, IJ1, IJ2, IJ3, IJ4, 総合SW, KP)
    End Sub

    Private Sub 成績2SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        成績列SET(成績2G, "２学期", IJ0, IJ1, IJ2, IJ3, IJ4, 総合SW, KP)
    End Sub

    Private Sub 成績3SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        成績列SET(成績3G, "３学期", IJ0, IJ1, IJ2, IJ3, IJ4, 総合SW, KP)
    End Sub

    Private Sub 学年SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        成績列SET(学年G, "学年", IJ0, IJ1, IJ2, IJ3, IJ4, 総合SW, KP)
    End Sub

    ''' <summary>
    ''' Adds one column to the term's own grid at index K (総合SW = 0), or to 総合G at KP with the
    ''' term in front of its header (総合SW = 1), styled as the Load tables say.
    ''' </summary>
    Private Sub 成績列SET(ByVal G As DataGridView, ByVal 学期 As String, ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        ' C defaults to the shared counter K, so in the first run a column's index equals its
        ' table row. This holds only because each term grid is empty when its pass starts and the
        ' rows are added in order.
        Dim C As Integer = K
        If 総合SW = 1 Then
            G = 総合G : C = KP
            ' The two long subject names are shortened only for 総合G, where the term prefix already
            ' lengthens every header.
            IJ0 = IJ0.Replace("技術家庭　評定", "技・家　評定").Replace("保健体育　評定", "保・体　評定")
            If IJ0.Contains("評定") Then IJ0 = 学期 & IJ0 Else IJ0 = 学期 & "　" & IJ0
        End If
        G.Columns.Add("", IJ0)
        ' IJ1 and IJ2 arrive as strings such as "+2". Late binding converts them, so "+2" sets
        ' divider 2, and the "+" is tested again below for read-only.
        G.Columns.Item(C).DividerWidth = IJ1
        G.Columns.Item(C).Width = IJ2
        If IJ3 = 0 Then G.Columns.Item(C).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        If IJ4 = "WhiteSmoke" Then
            G.Columns.Item(C).DefaultCellStyle.BackColor = Color.WhiteSmoke
            G.Columns.Item(C).DefaultCellStyle.ForeColor = Color.Gray
        ElseIf IJ4 <> "" And IJ4 <> "-1" Then
            G.Columns.Item(C).DefaultCellStyle.BackColor = Color.FromName(IJ4)
        End If
        G.Columns.Item(C).SortMode = DataGridViewColumnSortMode.NotSortable
        ' Read-only and Frozen come from the same strings as the sizes, so "+0" and "+110" each
        ' give a size and a flag from a single cell.
        If IJ1.Contains("+") Then G.Columns.Item(C).ReadOnly = True
        If IJ2.Contains("+") Then G.Columns.Item(C).Frozen = True
    End Sub

    ''' <summary>
    ''' Each wrapper pairs one PictureBox with the image-name field that Load restores for it:
    ''' IMGNAME1, IMGNAME3 or IMGNAME4.
    ''' </summary>
    Private Sub 印鑑表示111()
        印鑑表示(印鑑校１年PB, IMGNAME1)
    End Sub

    Private Sub 印鑑表示112()
        印鑑表示(校章PB, IMGNAME3)
    End Sub

    Private Sub 印鑑表示212()
        印鑑表示(印鑑担PB, IMGNAME4)
    End Sub

    ''' <summary>
    ''' Shows the image file in the box. The image is read through a copy, so the file stays free; a
    ''' name that is empty or cannot be read clears the box.
    ''' </summary>
    Private Sub 印鑑表示(ByVal PB As PictureBox, ByVal NAME As String)
        ' The previous image is disposed first, so its GDI handle is released before the box is
        ' cleared or refilled.
        If PB.Image IsNot Nothing Then PB.Image.Dispose()
        PB.Image = Nothing
        If NAME = "" OrElse Not File.Exists(NAME) Then Exit Sub
        Try
            Using IMG0 As Image = Image.FromFile(NAME)
                PB.Image = New Bitmap(IMG0)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cycles the screen colour through seven themes, 0 to 6, over the three panels and their tabs.
    ''' </summary>
    Private Sub 画面TSL_Click(sender As Object, e As EventArgs) Handles 画面TSL.Click
        mecolor = mecolor + 1
        ' A value outside 0 to 6, including one read from a bad settings line, falls back to 0,
        ' which is White.
        If mecolor > 6 Or mecolor < 0 Then mecolor = 0
        Dim IRO() As Color = {Color.White, Color.SteelBlue, Color.Linen, Color.DarkSeaGreen, Color.MediumAquamarine, Color.CornflowerBlue, Color.MediumSeaGreen}
        ' All seven controls get the same colour. A panel or tab that should follow the theme has
        ' to be added to this array.
        For Each C As Control In New Control() {Panel1, Panel2, Panel3, Tab表紙, Tab学習状況, Tab出欠活動行動, 印鑑Lb10}
            C.BackColor = IRO(mecolor)
        Next
    End Sub

End Class
