' Builds the form's six data grids and restores the saved session when the form loads. Each column
' table holds one row per column: header, divider width, width, alignment flag and colour code. A
' small loop per table turns those rows into grid columns. The whole build runs twice: first into
' the per-topic grids with 総合SW = 0, then, with 総合SW = 1, appending the same columns into 総合G,
' where the running offset 追K places each one after those already added. After that, every grid
' gets 1000 numbered rows, settings are read line by line from a text file on the system drive,
' the controls are set from them and the remembered files are reopened. 空文字セット must run before
' anything reads X, XH or the setup arrays.
Option Strict Off
Option Explicit On
Partial Public Class Chousa
	Inherits System.Windows.Forms.Form

    

    Private Sub MDIParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Disposing these two tab pages takes them off the tab control before anything else is
        ' built, so later tab indexes count without them.
        Tab取込.Dispose()
        Tab選択教科.Dispose()
        '======================
        Call 空文字セット()
        Dim ROWC As Integer

        ' Each reference grid starts with numbered rows, 20 for クラスG and 100 for 高校G. Str puts a
        ' leading space before a positive number, so the first cell of row 7 reads " 7".
        For K = 1 To 20
            クラスG.Rows.Add(New Object() {Str(K)})
        Next K
        For K = 1 To 100
            高校G.Rows.Add(New Object() {Str(K)})
        Next K

        課程G.Rows.Add(New Object() {Str(1), "全日制"})
        課程G.Rows.Add(New Object() {Str(2), "定時制"})
        課程G.Rows.Add(New Object() {Str(3), "通信制"})

        出願G.Rows.Add(New Object() {Str(1), "前期選抜"})
        出願G.Rows.Add(New Object() {Str(2), "後期選抜"})
        出願G.Rows.Add(New Object() {Str(3), "中高一貫"})
        出願G.Rows.Add(New Object() {Str(4), "第２次募集"})
        出願G.Rows.Add(New Object() {Str(5), ""})

        ' The grid indexer takes the column first, so this reads the label in column 1 of row K-1:
        ' H課程(1, 1) = 全日制 through H課程(3, 1) = 通信制. The inner loop runs once.
        For K = 1 To 3
            For I = 1 To 1
                H課程(K, I) = 課程G(I, K - 1).Value
            Next I
        Next K
        ' The same copy is done for the five 出願 rows, so H出願(5, 1) ends up as an empty string.
        For K = 1 To 5
            For I = 1 To 1
                H出願(K, I) = 出願G(I, K - 1).Value
            Next I
        Next K

        基本G.Columns.Clear()
        基本G.ColumnHeadersHeight = 105

        基本G.ColumnHeadersHeight = 105
        成績1年G.Columns.Clear()
        成績1年G.ColumnHeadersHeight = 105
        成績2年G.Columns.Clear()
        成績2年G.ColumnHeadersHeight = 105
        成績3年G.Columns.Clear()
        成績3年G.ColumnHeadersHeight = 105
        総合学習G.Columns.Clear()
        総合学習G.ColumnHeadersHeight = 105
        総合G.Columns.Clear()
        総合G.ColumnHeadersHeight = 105

150:
        ' Every column table uses this layout. Field 0 is the header. Field 1 is the divider
        ' width, and a leading + also makes the column read-only. Field 2 is the width, and a
        ' leading + also freezes the column. Field 3 is the alignment, where 0 means left-aligned.
        ' Field 4 is a colour code, where -1 copies the row above. A row of -9 ends the table.
        Dim BBB(,) As String = New String(44, 4) {}
        ' The literal replaces the array sized on the line above, so the table's length comes from
        ' its 44 data rows. This statement runs again on the second pass, so that pass starts from
        ' the original values.
        BBB = New String(,) {
                                           {"No.", "+0", "30", "1", "WhiteSmoke"},
                                                {"組", "0", "34", "1", "Lav"},
                                                {"番", "2", "36", "1", "Lav"},
                                                {"氏　　名", "4", "+130", "0", "Honeydew"},
                                                {"ふ  り が な", "2", "150", "0", ""},
                                                {"性別", "2", "24", "1", ""},
                                                {"生年号", "2", "35", "1", ""},
                                                {"生年", "0", "24", "1", ""},
                                                {"生月", "0", "24", "1", ""},
                                                {"生日", "3", "24", "1", ""},
                                                {"課程", "3", "70", "1", ""},
                                                {"受検種別", "3", "90", "1", ""},
                                                {"志望校", "3", "130", "1", ""},
                                                {"受検学科", "2", "100", "1", ""},
                                                {"受検コース", "3", "100", "1", ""},
                                                {"受検番号", "2", "80", "1", ""},
                                                {"成績一覧表番号", "3", "100", "1", ""},
                                                {"卒年号", "0", "35", "1", ""},
                                                {"卒年", "0", "24", "1", ""},
                                                {"卒月", "0", "24", "1", ""},
                                                {"卒日", "0", "24", "1", ""},
                                                {"卒業／　卒業見込", "3", "68", "1", ""},
                                                {"１年欠席日数", "0", "30", "1", ""},
                                                {"２年欠席日数", "0", "30", "1", ""},
                                                {"３年欠席日数", "2", "32", "1", ""},
                                                {"１年　欠席の理由", "0", "200", "0", ""},
                                                {"２年　欠席の理由", "0", "200", "0", ""},
                                                {"３年　欠席の理由", "3", "200", "0", ""},
                                                {"転･編入学/転学の　年号", "1", "66", "1", ""},
                                                {"転･編入学/転学の年", "1", "66", "1", ""},
                                                {"転･編入学/転学の月", "1", "66", "1", ""},
                                                {"転･編入学/転学の日", "3", "71", "1", ""},
                                                {"「転･編入学」又は「転学」", "2", "100", "1", ""},
                                                {"「転･編入学前の在籍学校名」又は「転学先の学校名」", "3", "180", "0", ""},
                                                {"特別な教育課程による生徒は○", "3", "80", "1", ""},
                                                {"〒", "1", "60", "1", ""},
                                                {"現住所1", "1", "300", "0", ""},
                                                {"現住所2", "3", "300", "0", ""},
                                                {"中学校名", "0", "160", "1", ""},
                                                {"記載責任者氏名", "0", "120", "1", ""},
                                                {"校長氏名 ", "2", "120", "1", ""},
                                                {"証明年", "0", "24", "1", ""},
                                                {"証明月", "0", "24", "1", ""},
                                                {"証明日", "5", "29", "1", ""},
                                                {"-9", "-9", "-9", "-9", "-9"}
                                                }
        ' K is shared with 成績SET, which uses it as the column index. The GoTo at the end of the
        ' body loops back to the increment, and only the -9 row leaves the loop.
        K = -1
100:
        K = K + 1
        ' At the sentinel K equals the data row count, 44, so 追K = 40, the 基本 columns after the
        ' four leading ones. Later tables skip their first four rows in 総合G and add column K + 追K,
        ' so a grade row with K = 4 lands at column 44, right after the 44 基本 columns.
        If BBB(K, 4) = "-9" Then
            追K = K - 2 - 2
            GoTo 110
        End If

        ' The first pass fills 基本G. On the second pass 総合G is still empty, so index K is right and
        ' all 44 columns, the leading four included, open 総合G.
        If 総合SW = 0 Then
            基本G.Columns.Add("", BBB(K, 0))
            基本G.Columns(K).DividerWidth = BBB(K, 1)
            基本G.Columns(K).Width = BBB(K, 2)
            ' Field 3 is compared as a number under Option Strict Off. "0" left-aligns the column,
            ' and "1" keeps the grid's default alignment.
            If BBB(K, 3) = 0 Then
                基本G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If

            ' The row is overwritten with the inherited code, so in a run of -1 rows each one
            ' passes the first concrete colour down to the next.
            If BBB(K, 4) = "-1" Then BBB(K, 4) = BBB(K - 1, 4)
            If BBB(K, 4) = "WhiteSmoke" Then
                基本G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                基本G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If BBB(K, 4) = "Honeydew" Then 基本G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            If BBB(K, 4) = "Lav" Then 基本G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush

            基本G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            ' In this table only No. has a + divider, so only it becomes read-only. Only 氏名 has a
            ' + width, and freezing a column also freezes the columns to its left, so number and
            ' name stay in view while the rest scrolls.
            If BBB(K, 1).Contains("+") Then 基本G.Columns(K).ReadOnly = True
            If BBB(K, 2).Contains("+") Then 基本G.Columns(K).Frozen = True
        Else
            総合G.Columns.Add("", BBB(K, 0))
            総合G.Columns(K).DividerWidth = BBB(K, 1)
            総合G.Columns(K).Width = BBB(K, 2)
            If BBB(K, 3) = 0 Then 総合G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            If BBB(K, 4) = "-1" Then BBB(K, 4) = BBB(K - 1, 4)
            ' These branches know WhiteSmoke, Honeydew and Lav but not Cyan. Cyan is handled only
            ' in 成績SET.
            If BBB(K, 4) = "WhiteSmoke" Then
                総合G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                総合G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If BBB(K, 4) = "Honeydew" Then 総合G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            If BBB(K, 4) = "Lav" Then 総合G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush

            総合G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            If BBB(K, 1).Contains("+") Then 総合G.Columns(K).ReadOnly = True
            If BBB(K, 2).Contains("+") Then 総合G.Columns(K).Frozen = True
        End If
        GoTo 100

110:
        ' aaa says which year the grade table is being written for: 1, 2, then 3.
        Dim aaa As Integer = 1
        ' The grade table has four leading columns, then nine subjects, each a rating column
        ' followed by viewpoint columns. The first viewpoint is Cyan and the others -1, so each
        ' subject gets one light-cyan block. There are 50 data rows, with the sentinel at index
        ' 50.
        Dim CCC(,) As String = New String(50, 4) {}

        CCC = New String(,) {
                             {"No.", "+0", "30", "1", "WhiteSmoke"},
                                                {"組", "+0", "34", "1", "Lav"},
                                                {"番", "+2", "36", "1", "Lav"},
                                                {"氏　　名", "4", "+130", "0", "Honeydew"},
                                                {"１年　国語　評定", "1", "30", "1", ""},
                                                {"　国語　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　国語　　観点イ", "0", "24", "1", "-1"},
                                                {"　国語　　観点ウ", "0", "24", "1", "-1"},
                                                {"　国語　　観点エ", "0", "24", "1", "-1"},
                                                {"　国語　　観点オ", "2", "26", "1", "-1"},
                                                {"１年　社会　評定", "1", "30", "1", ""},
                                                {"　社会　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　社会　　観点イ", "0", "24", "1", "-1"},
                                                {"　社会　　観点ウ", "0", "24", "1", "-1"},
                                                {"　社会　　観点エ", "2", "26", "1", "-1"},
                                                {"１年　数学　評定", "1", "30", "1", ""},
                                                {"　数学　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　数学　　観点イ", "0", "24", "1", "-1"},
                                                {"　数学　　観点ウ", "0", "24", "1", "-1"},
                                                {"　数学　　観点エ", "2", "26", "1", "-1"},
                            {"１年　理科　評定", "1", "30", "1", ""},
                                                {"　理科　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　理科　　観点イ", "0", "24", "1", "-1"},
                                                {"　理科　　観点ウ", "0", "24", "1", "-1"},
                                                {"　理科　　観点エ", "2", "26", "1", "-1"},
                            {"１年　外国語評定", "1", "30", "1", ""},
                                                {"　外国語　観点ア", "0", "24", "1", "Cyan"},
                                                {"　外国語　観点イ", "0", "24", "1", "-1"},
                                                {"　外国語　観点ウ", "0", "24", "1", "-1"},
                                                {"　外国語　観点エ", "2", "26", "1", "-1"},
                            {"１年　音楽　評定", "1", "30", "1", ""},
                                                {"　音楽　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　音楽　　観点イ", "0", "24", "1", "-1"},
                                                {"　音楽　　観点ウ", "0", "24", "1", "-1"},
                                                {"　音楽　　観点エ", "2", "26", "1", "-1"},
                            {"１年　美術　評定", "1", "30", "1", ""},
                                                {"　美術　　観点ア", "0", "24", "1", "Cyan"},
                                                {"　美術　　観点イ", "0", "24", "1", "-1"},
                                                {"　美術　　観点ウ", "0", "24", "1", "-1"},
                                                {"　美術　　観点エ", "2", "26", "1", "-1"},
                            {"１年　保体　評定", "1", "30", "1", ""},
                                                {"　保健体育観点ア", "0", "24", "1", "Cyan"},
                                                {"　保健体育観点イ", "0", "24", "1", "-1"},
                                                {"　保健体育観点ウ", "0", "24", "1", "-1"},
                                                {"　保健体育観点エ", "2", "26", "1", "-1"},
                            {"１年　技家　評定", "1", "30", "1", ""},
                                                {"　技術家庭観点ア", "0", "24", "1", "Cyan"},
                                                {"　技術家庭観点イ", "0", "24", "1", "-1"},
                                                {"　技術家庭観点ウ", "0", "24", "1", "-1"},
                                                {"　技術家庭観点エ", "7", "30", "1", "-1"},
                                                {"-9", "-9", "-9", "-9", "-9"}
                                                }

        ' CCA is the same array as CCC, not a copy, so header and colour rewrites made in one pass
        ' are still there in the next.
        Dim CCA As String(,) = CCC

1090:
        ' Each pass returns here through GoTo 1090 and starts again from row 0.
        K = -1
1000:
        K = K + 1
        ' At each sentinel K = 50, so 追K grows by 46. During the 総合G build 追K goes 40, 86, 132,
        ' 178, and row K = 4 of year 2 lands at column 4 + 86 = 90, just after 44 基本 columns and
        ' 46 year-1 columns.
        If CCA(K, 4) = "-9" And aaa = 1 Then
            aaa = 2
            追K = 追K + K - 2 - 2
            GoTo 1090
        End If
        ' Each sentinel test also checks aaa, so exactly one of the three matches. After the third
        ' pass control leaves for 1100.
        If CCA(K, 4) = "-9" And aaa = 2 Then
            aaa = 3
            追K = 追K + K - 2 - 2
            GoTo 1090
        End If
        If CCA(K, 4) = "-9" And aaa = 3 Then
            追K = 追K + K - 2 - 2
            GoTo 1100
        End If
        ' On the first pass each -1 becomes the Cyan of its subject's first viewpoint. Later
        ' passes find that code already stored.
        If CCA(K, 4) = "-1" Then CCA(K, 4) = CCA(K - 1, 4)
        ' Year 2 changes １ to ２ in every header.
        If aaa = 2 Then
            CCA(K, 0) = CCA(K, 0).Replace("１", "２")
        End If
        If aaa = 3 Then
            CCA(K, 0) = CCA(K, 0).Replace("２", "３")
        End If
        ' The wrappers pass only the row's fields; the target column comes from the shared K, so K
        ' must not change before these calls.
        If aaa = 1 Then 成績1SET(CCA(K, 0), CCA(K, 1), CCA(K, 2), CCA(K, 3), CCA(K, 4))
        If aaa = 2 Then 成績2SET(CCA(K, 0), CCA(K, 1), CCA(K, 2), CCA(K, 3), CCA(K, 4))
        If aaa = 3 Then 成績3SET(CCA(K, 0), CCA(K, 1), CCA(K, 2), CCA(K, 3), CCA(K, 4))
        GoTo 1000
1100:
        ' This table uses the same five-field layout: the four leading columns, then twelve groups
        ' of subject, year taken, viewpoint status and rating, ending in the -9 row.
        Dim DDD(,) As String = New String(52, 4) {}

        DDD = New String(,) {
                          {"No.", "+0", "30", "1", "WhiteSmoke"},
                                                {"組", "+0", "34", "1", "Lav"},
                                                {"番", "+2", "36", "1", "Lav"},
                                                {"氏　　名", "4", "+130", "0", "Honeydew"},
                                                {"①選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"②選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"③選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"④選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑤選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑥選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑦選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑧選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑨選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑩選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑪選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "5", "40", "1", ""},
                                                {"⑫選択教科", "1", "80", "1", ""},
                                                {"履修学年", "1", "60", "1", ""},
                                                {"観点別学習状況", "1", "130", "1", ""},
                                                {"評定", "8", "43", "1", ""},
                                                {"-9", "-9", "-9", "-9", "-9"}
                                                }

        ' CC is first sized from DDD's row count, then made to refer to DDD itself, so both names
        ' share one array.
        Dim CC(,) As String = New String(DDD.GetLength(0) - 1, 4) {}
        CC = DDD

1210:
        '===========
        Dim EEE(,) As String = New String(48, 4) {}
        ' The record table has the four leading columns, one wide 総合的な学習 column, the four activity
        ' records for years 1 to 3, ten conduct items for years 1 to 3 as narrow columns, and a
        ' final wide remarks column. That makes 48 data rows.
        EEE = New String(,) {
                          {"No.", "+0", "30", "1", "WhiteSmoke"},
                                                {"組", "+0", "34", "1", "Lav"},
                                                {"番", "+2", "36", "1", "Lav"},
                                                {"氏　　名", "4", "+130", "0", "Honeydew"},
                                                {"総合的な学習の時間の記録", "7", "400", "0", ""},
                                                {"１年　学級活動の記録", "2", "400", "0", ""},
                                                {"２年　学級活動の記録", "2", "400", "0", ""},
                                                {"３年　学級活動の記録", "7", "400", "0", ""},
                                                {"１年　生徒会活動の記録", "2", "400", "0", ""},
                                                {"２年　生徒会活動の記録", "2", "400", "0", ""},
                                                {"３年　生徒会活動の記録", "7", "400", "0", ""},
                                                {"１年　学校行事の記録", "2", "400", "0", ""},
                                                {"２年　学校行事の記録", "2", "400", "0", ""},
                                                {"３年　学校行事の記録", "7", "400", "0", ""},
                                                {"１年　その他の活動の記録", "2", "400", "0", ""},
                                                {"２年　その他の活動の記録", "2", "400", "0", ""},
                                                {"３年　その他の活動の記録", "7", "400", "0", ""},
                                                {"１年　基本的な生活習慣　", "0", "30", "1", ""},
                                                {"２年　基本的な生活習慣　", "0", "30", "1", ""},
                                                {"３年　基本的な生活習慣　", "3", "33", "1", ""},
                                                {"１年　健康・体力の向上　", "0", "30", "1", ""},
                                                {"２年　健康・体力の向上　", "0", "30", "1", ""},
                                                {"３年　健康・体力の向上　", "3", "33", "1", ""},
                                                {"１年　自主・自律　　　　", "0", "30", "1", ""},
                                                {"２年　自主・自律　　　　", "0", "30", "1", ""},
                                                {"３年　自主・自律　　　　", "3", "33", "1", ""},
                                                {"１年　責任感　　　　　　", "0", "30", "1", ""},
                                                {"２年　責任感　　　　　　", "0", "30", "1", ""},
                                                {"３年　責任感　　　　　　", "3", "33", "1", ""},
                                                {"１年　創意工夫　　　　　", "0", "30", "1", ""},
                                                {"２年　創意工夫　　　　　", "0", "30", "1", ""},
                                                {"３年　創意工夫　　　　　", "3", "33", "1", ""},
                                                {"１年　思いやり・協力　　", "0", "30", "1", ""},
                                                {"２年　思いやり・協力　　", "0", "30", "1", ""},
                                                {"３年　思いやり・協力　　", "3", "33", "1", ""},
                                                {"１年　生命尊重・自然愛護", "0", "30", "1", ""},
                                                {"２年　生命尊重・自然愛護", "0", "30", "1", ""},
                                                {"３年　生命尊重・自然愛護", "3", "33", "1", ""},
                                                {"１年　勤労・奉仕　　　　", "0", "30", "1", ""},
                                                {"２年　勤労・奉仕　　　　", "0", "30", "1", ""},
                                                {"３年　勤労・奉仕　　　　", "3", "33", "1", ""},
                                                {"１年　公正・公平　　　　", "0", "30", "1", ""},
                                                {"２年　公正・公平　　　　", "0", "30", "1", ""},
                                                {"３年　公正・公平　　　　", "3", "33", "1", ""},
                                                {"１年　公共心・公徳心　　", "0", "30", "1", ""},
                                                {"２年　公共心・公徳心　　", "0", "30", "1", ""},
                                                {"３年　公共心・公徳心　　", "3", "33", "1", ""},
                                                {"参考となる諸事項等の記録", "7", "400", "0", ""},
                                                {"-9", "-9", "-9", "-9", "-9"}
                                                }
        ' FF refers to the same array as EEE.
        Dim FF(,) As String = New String(EEE.GetLength(0) - 1, 4) {}
        FF = EEE

        K = -1
1300:
        K = K + 1

        ' At the sentinel K = 48, so 追K grows by 44.
        If FF(K, 4) = "-9" Then
            追K = 追K + K - 2 - 2
            GoTo 1310
        End If

        ' The first pass builds 総合学習G, where K is the column index because the grid starts empty.
        If 総合SW = 0 Then
            総合学習G.Columns.Add("", FF(K, 0))
            総合学習G.Columns(K).DividerWidth = FF(K, 1)
            総合学習G.Columns(K).Width = FF(K, 2)
            If FF(K, 3) = 0 Then 総合学習G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            If FF(K, 4) = "-1" Then FF(K, 4) = FF(K - 1, 4)
            If FF(K, 4) = "WhiteSmoke" Then
                総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                総合学習G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
            End If
            If FF(K, 4) = "Honeydew" Then 総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            If FF(K, 4) = "Lav" Then 総合学習G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush

            総合学習G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable
            If FF(K, 1).Contains("+") Then 総合学習G.Columns(K).ReadOnly = True
            If FF(K, 2).Contains("+") Then 総合学習G.Columns(K).Frozen = True
        Else
            ' The second pass skips rows 0 to 3, which 総合G already has from the 基本 table, and
            ' appends the rest at K + 追K. With 追K = 178, row 4 goes to column 182, since 44 + 3 ×
            ' 46 columns already exist.
            If K > 3 Then
                総合G.Columns.Add("", FF(K, 0))
                総合G.Columns(K + 追K).DividerWidth = FF(K, 1)
                総合G.Columns(K + 追K).Width = FF(K, 2)
                If FF(K, 3) = 0 Then 総合G.Columns(K + 追K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                If FF(K, 4) = "-1" Then FF(K, 4) = FF(K - 1, 4)
                If FF(K, 4) = "WhiteSmoke" Then
                    総合G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
                    総合G.Columns(K).DefaultCellStyle.ForeColor = Color.Gray
                End If
                If FF(K, 4) = "Honeydew" Then 総合G.Columns(K + 追K).DefaultCellStyle.BackColor = Color.Honeydew
                If FF(K, 4) = "Lav" Then 総合G.Columns(K + 追K).DefaultCellStyle.BackColor = Color.LavenderBlush

                総合G.Columns(K + 追K).SortMode = DataGridViewColumnSortMode.NotSortable
            End If
1301:
        End If
        ' This loops back to the increment until the -9 row is reached.
        GoTo 1300
1310:
        '===========
        If 総合SW = 0 Then
            追K = 0
            総合SW = 1
            ' After the first pass 追K is cleared, 総合SW becomes 1 and the whole build reruns from
            ' 150. On the second arrival 総合SW is already 1, so control falls through to the row
            ' fill.
            GoTo 150
        End If
        ' Every grid gets 1000 rows whose first cell is the row number. Rows 5, 10, 15 and so on
        ' (index J - 1) get a 1-pixel divider, which shows the rows in groups of five.
        For J = 1 To 1000
            基本G.Rows.Add(New Object() {J.ToString})
            成績1年G.Rows.Add(New Object() {J.ToString})
            成績2年G.Rows.Add(New Object() {J.ToString})
            成績3年G.Rows.Add(New Object() {J.ToString})
            総合学習G.Rows.Add(New Object() {J.ToString})
            総合G.Rows.Add(New Object() {J.ToString})
            If J Mod 5 = 0 Then
                基本G.Rows(J - 1).DividerHeight = 1
                成績1年G.Rows(J - 1).DividerHeight = 1
                成績2年G.Rows(J - 1).DividerHeight = 1
                成績3年G.Rows(J - 1).DividerHeight = 1
                総合学習G.Rows(J - 1).DividerHeight = 1
                総合G.Rows(J - 1).DividerHeight = 1
            End If
        Next
        基CC = 基本G.Columns.Count
        基RC = 基本G.Rows.Count
        成1CC = 成績1年G.Columns.Count
        成1RC = 成績1年G.Rows.Count
        成2CC = 成績2年G.Columns.Count
        成2RC = 成績2年G.Rows.Count
        成3CC = 成績3年G.Columns.Count
        成3RC = 成績3年G.Rows.Count
        総学CC = 総合学習G.Columns.Count
        総学RC = 総合学習G.Rows.Count
        総合CC = 総合G.Columns.Count
        総合RC = 総合G.Rows.Count
        クCC = クラスG.Columns.Count
        クRC = クラスG.Rows.Count
        高CC = 高校G.Columns.Count
        高RC = 高校G.Rows.Count
        基本G.ContextMenuStrip = ContextMenuStrip1
        成績1年G.ContextMenuStrip = ContextMenuStrip1
        成績2年G.ContextMenuStrip = ContextMenuStrip1
        成績3年G.ContextMenuStrip = ContextMenuStrip1
        総合学習G.ContextMenuStrip = ContextMenuStrip1
        総合G.ContextMenuStrip = ContextMenuStrip1
        クラスG.ContextMenuStrip = ContextMenuStrip1
        高校G.ContextMenuStrip = ContextMenuStrip1

        Me.Text = "調査書作成"
        ' SelectTab(1) picks the second page as the pages stand after the two disposals at the
        ' top.
        TabControl1.SelectTab(1)
        ' WINFOR is the first character of the WINDIR path, the system drive letter. Settings are
        ' kept in the S4930 folder on that drive.
        WINFOR = Mid(System.Environment.GetEnvironmentVariable("WINDIR"), 1, 1)
        ' Until On Error GoTo 0, any failing statement is skipped. If the folder or file is
        ' missing, sr stays Nothing, every ReadLine fails and each field keeps its earlier value.
        On Error Resume Next
        IO.Directory.CreateDirectory(WINFOR & ":\S4930")
        Dim sr As System.IO.StreamReader = Nothing
        ' The file is decoded with Encoding.Default, the system's default code page, so it must be
        ' written the same way.
        sr = New System.IO.StreamReader(WINFOR &
            ":\S4930\filegun1.txt", System.Text.Encoding.Default)
        ' The file is read by position: two file names, four seal-image values, the two offset
        ' texts, five switch values, the window flag and mecolor, 15 lines in all. A shorter file
        ' gives Nothing for the lines it lacks.
        FileName1 = sr.ReadLine()
        FileName2 = sr.ReadLine()
        IMGNAME = sr.ReadLine()
        IMGBIG = sr.ReadLine()
        IMGSAYUU = sr.ReadLine()
        IMGUESITA = sr.ReadLine()
        上下TB.Text = sr.ReadLine()
        左右TB.Text = sr.ReadLine()
        For I = 1 To 5
            RBTSW(I) = sr.ReadLine()
        Next
        MAXMIN = sr.ReadLine()
        mecolor = sr.ReadLine()
        sr.Close()
        sr.Dispose()
        On Error GoTo 0
        ' Only a MAXMIN of 1 opens the window maximised. Any other value, a missing line included,
        ' opens it normal.
        If MAXMIN = 1 Then
            WindowState = FormWindowState.Maximized
        Else
            WindowState = FormWindowState.Normal
        End If

        画面拡縮サイズ反応(Me, e)
        印鑑TB1.Text = IMGNAME
        印鑑TB2.Text = IMGBIG
        印鑑TB3.Text = IMGSAYUU
        印鑑TB4.Text = IMGUESITA
        印鑑表示()
        上下Num.Value = Val(上下TB.Text)
        左右Num.Value = Val(左右TB.Text)
        ' Val reads the leading number and gives 0 for empty or non-numeric text. A zero offset is
        ' shown as 0.0, so these boxes never stay blank.
        If Val(上下TB.Text) = 0 Then 上下TB.Text = "0.0"
        If Val(左右TB.Text) = 0 Then 左右TB.Text = "0.0"
        印鑑左右Num.Value = Val(IMGSAYUU)
        印鑑上下Num.Value = Val(IMGUESITA)
        ' The seal offsets follow the same rule.
        If Val(IMGSAYUU) = 0 Then 印鑑TB3.Text = "0.0"
        If Val(IMGUESITA) = 0 Then 印鑑TB4.Text = "0.0"

        ' Switches 1 to 4 default to "8" when empty. Switch 5 has no default, and only "1" ticks
        ' 様式CHB.
        For I = 1 To 4
            If RBTSW(I) = "" Then RBTSW(I) = "8"
        Next
        ' Each switch checks one radio button in its group. Group 2 maps 7 to 11 and groups 1 and
        ' 3 map 8 to 12, so the default "8" selects RBT0, RBT21 and RBT30. A value outside its
        ' range checks none of the group's buttons.
        If RBTSW(1) = "8" Then RBT0.Checked = True
        If RBTSW(1) = "9" Then RBT1.Checked = True
        If RBTSW(1) = "10" Then RBT2.Checked = True
        If RBTSW(1) = "11" Then RBT3.Checked = True
        If RBTSW(1) = "12" Then RBT4.Checked = True
        If RBTSW(2) = "7" Then RBT20.Checked = True
        If RBTSW(2) = "8" Then RBT21.Checked = True
        If RBTSW(2) = "9" Then RBT22.Checked = True
        If RBTSW(2) = "10" Then RBT23.Checked = True
        If RBTSW(2) = "11" Then RBT24.Checked = True
        If RBTSW(3) = "8" Then RBT30.Checked = True
        If RBTSW(3) = "9" Then RBT31.Checked = True
        If RBTSW(3) = "10" Then RBT32.Checked = True
        If RBTSW(3) = "11" Then RBT33.Checked = True
        If RBTSW(3) = "12" Then RBT34.Checked = True

        If RBTSW(5) = "1" Then 様式CHB.Checked = True

        ' FileName3 and FileName4 keep the two remembered names. When a name is not empty, its
        ' menu entry shows the name in place of its default text.
        FileName3 = FileName1
        FileName4 = FileName2
        If FileName3 <> "" Then なしToolStripMenuItem.Text = FileName3
        If FileName4 <> "" Then なしToolStripMenuItem1.Text = FileName4
        ' From here on, FileName2 is non-empty at the second open only if a call in between
        ' assigns it.
        FileName2 = ""
        mecolor = mecolor - 1
        Call 画面TSL_CLick(画面TSL, e)
        画面SW = 1
        ' FileName is set just before each FILEOPEN call, which takes no argument. 画面SW is 1
        ' during the first open and 2 after it.
        If FileName1 <> "" Then
            FileName = FileName1
            FILEOPEN()
            なしToolStripMenuItem.Visible = False
        End If
        画面SW = 2

        ' KN, NOO and KNB are reset to 1 before the second file can be opened.
        KN = 1
        NOO = 1
        KNB = 1
        If FileName2 <> "" Then
            FileName = FileName2
            FILEOPEN()
        End If
        Me.Text = "調査書作成 － " & FileName2

        貼付B.Visible = False
        切取B.Visible = False
        コピB.Visible = False
        ' The year of Menuu.期限DT2 is shown in full-width digits through StrConv Wide, so 2025
        ' becomes ２０２５. On the next line 転LB's 令和** placeholder becomes year minus 2018, so 2025
        ' gives 令和7.
        ToolStripTextBox2.Text = "　群馬県　" & StrConv(Menuu.期限DT2.Year.ToString, VbStrConv.Wide) & "年度版　"
        転LB.Text = 転LB.Text.Replace("令和**", "令和" & (Menuu.期限DT2.Year - 2018).ToString)
    End Sub


    ''' <summary>
    ''' Sizes the arrays the loops index, empties every student (X and XH, row 0 too) and sets the
    ''' quote and its stand-in that MYSAVE swaps. The setup arrays are sized only once, so a new or
    ''' opened class file keeps the school's setup data.
    ''' </summary>
    Private Sub 空文字セット()
        ' ReDim bounds are inclusive, so X and XH each hold 1001 by 301 strings, indices 0 to 1000
        ' and 0 to 300.
        ReDim X(1000, 300)
        ReDim XH(1000, 300)
        ' Every element is set to an empty string instead of being left as Nothing, so string
        ' methods called on any element do not fail.
        For R As Integer = 0 To 1000
            For C As Integer = 0 To 300
                X(R, C) = ""
                XH(R, C) = ""
            Next
        Next
        ' Hクラス is Nothing only before the first call. ReDim without Preserve would wipe the
        ' contents, so later calls leave these arrays as they are.
        If Hクラス Is Nothing Then
            ReDim Hクラス(20, 3)
            ReDim HクラスH(20, 3)
            ReDim H高校(100, 11)
            ReDim H高校H(100, 11)
            ReDim H課程(3, 1)
            ReDim H出願(5, 1)
            ReDim RBTSW(5)
            ReDim FILEN(15)
            ReDim NINZU(16)
            ' XX is 3001 by 551, indices 0 to 3000 and 0 to 550.
            ReDim XX(3000, 550)
        End If
        CHR34 = Chr(34)
        CHR344 = ChrW(&H201D) ' ”, the full-width stand-in for the quote
    End Sub

    ''' <summary>
    ''' Each wrapper passes a grade-table row to 成績SET with its own year's grid. The load loop picks
    ''' which wrapper runs from aaa.
    ''' </summary>
    Private Sub 成績1SET(ByVal 見出し As String, ByVal 区切 As String, ByVal 幅 As String, ByVal 寄せ As String, ByVal 色 As String)
        成績SET(成績1年G, 見出し, 区切, 幅, 寄せ, 色)
    End Sub
    Private Sub 成績2SET(ByVal 見出し As String, ByVal 区切 As String, ByVal 幅 As String, ByVal 寄せ As String, ByVal 色 As String)
        成績SET(成績2年G, 見出し, 区切, 幅, 寄せ, 色)
    End Sub
    Private Sub 成績3SET(ByVal 見出し As String, ByVal 区切 As String, ByVal 幅 As String, ByVal 寄せ As String, ByVal 色 As String)
        成績SET(成績3年G, 見出し, 区切, 幅, 寄せ, 色)
    End Sub

    ''' <summary>
    ''' Adds row K of the grade table as a column, with the rules of the 基本 loop: to the year's
    ''' grid on the first pass, and on the second (総合SW = 1) to 総合G at K + 追K, leaving out the
    ''' four leading columns that 総合G already has.
    ''' </summary>
    Private Sub 成績SET(ByVal G As DataGridView, ByVal 見出し As String, ByVal 区切 As String, ByVal 幅 As String, ByVal 寄せ As String, ByVal 色 As String)
        ' C starts as K. On a per-year grid, which is filled from an empty column list, the row
        ' index equals the new column's index.
        Dim C As Integer = K
        If 総合SW = 1 Then
            If K <= 3 Then Exit Sub
            G = 総合G
            C = K + 追K
        End If
        ' Columns.Add appends, so the lines below style the right column only if C equals the
        ' column count before the add. On the 総合G pass the 追K offsets keep that true.
        G.Columns.Add("", 見出し)
        ' 区切 and 幅 are strings converted implicitly under Option Strict Off. The conversion
        ' accepts a leading +, so "+130" gives a width of 130.
        G.Columns(C).DividerWidth = 区切
        G.Columns(C).Width = 幅
        ' 寄せ is compared as a number, and "0" left-aligns the column.
        If 寄せ = 0 Then G.Columns(C).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        If 色 = "WhiteSmoke" Then
            G.Columns(C).DefaultCellStyle.BackColor = Color.WhiteSmoke
            G.Columns(C).DefaultCellStyle.ForeColor = Color.Gray
        End If
        If 色 = "Honeydew" Then G.Columns(C).DefaultCellStyle.BackColor = Color.Honeydew
        If 色 = "Lav" Then G.Columns(C).DefaultCellStyle.BackColor = Color.LavenderBlush
        ' Among the shown tables only the grade table uses Cyan, and it is painted as LightCyan.
        If 色 = "Cyan" Then G.Columns(C).DefaultCellStyle.BackColor = Color.LightCyan
        G.Columns(C).SortMode = DataGridViewColumnSortMode.NotSortable
        ' Here + marks the 組 and 番 dividers as well as No., so all three are read-only on the year
        ' grids. On 総合G they come from the 基本 table, where only No. is.
        If 区切.Contains("+") Then G.Columns(C).ReadOnly = True
        If 幅.Contains("+") Then G.Columns(C).Frozen = True
    End Sub

    ''' <summary>
    ''' Fits the tab control to the window and every grid to its tab, keeping the margins the
    ''' designer gave them.
    ''' </summary>
    Private Sub 画面拡縮サイズ反応(sender As Object, e As EventArgs) Handles Me.Resize
        ' The height leaves room for the tab control's top offset, the status strip and 3 pixels.
        ' A 1000 × 700 client area with Top 30 and a 22-pixel status strip gives 1000 × 645.
        TabControl1.Size = New Size(ClientSize.Width, ClientSize.Height - TabControl1.Top - StatusStrip.Height - 3)
        ' Each grid is 4 pixels narrower and 14 shorter than the tab control, so in that example
        ' each grid is 996 × 631.
        For Each G As DataGridView In {基本G, 成績1年G, 成績2年G, 成績3年G, 総合学習G, 総合G}
            G.Size = New Size(TabControl1.Width - 4, TabControl1.Height - 14)
        Next
    End Sub

    Private Sub 印鑑表示()
        ' Any error while loading the image, such as a missing or unreadable file, jumps to 10 and
        ' leaves 印鑑PB's image as it was.
        On Error GoTo 10
        印鑑PB.SizeMode = PictureBoxSizeMode.Zoom
        ' An empty IMGNAME also leaves the current image in place. Zoom scales the image to fit
        ' while keeping its proportions.
        If IMGNAME <> "" Then
            印鑑PB.Image = System.Drawing.Bitmap.FromFile(IMGNAME)
        End If
10:
        On Error GoTo 0
    End Sub


End Class
