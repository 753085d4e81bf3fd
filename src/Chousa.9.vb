' Moves 1000 records between the array X, whose fields 1 to 273 make one record per row, and the
' grids of screens 3 to 9, and gives those grids clipboard editing with one level of undo.
' 個人調査書SAVE copies the grid of the current screen (画面SW) into that screen's block of X, turning
' the Chr(2) that cells use for line breaks back into CR LF, then calls DATALOAD. The LOAD methods
' copy the other way through セル表示, and 成績列 gives where each grade column sits in X. Grid row R
' pairs with X row R + 1 in every loop here. Paste, cut and delete record each changed cell in 戻し
' against 戻しG, and undo replays that list once.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    Private Sub 個人調査書SAVE(ByVal E As Object)
        ' A caller that passes -1 gets no save; any other value goes on to the screen check.
        If E = -1 Then Exit Sub
        ' Only screens 3 to 9 have a block of X to save into; any other 画面SW returns with X
        ' untouched.
        If 画面SW = 3 Then
        ElseIf 画面SW = 4 Then
        ElseIf 画面SW = 5 Then
        ElseIf 画面SW = 6 Then
        ElseIf 画面SW = 7 Then
        ElseIf 画面SW = 8 Then
        ElseIf 画面SW = 9 Then
        Else
            Exit Sub
        End If

        '保存
        'SAVE
        If 画面SW = 3 Then
            ' X row K comes from grid row K - 1, so the grid needs at least 1000 rows and 44
            ' columns, or Item throws.
            For K = 1 To 1000
                For I = 1 To 43
                    ' With Option Strict Off an empty cell (Nothing) compares equal to "", so it
                    ' takes the Else branch and Replace is only called on a real string.
                    If 基本G.Item(I, K - 1).Value <> "" Then
                        ' Cells show a line break as Chr(2), as セル表示 writes it; X keeps the CR LF.
                        X(K, I) = 基本G.Item(I, K - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 基本G.Item(I, K - 1).Value
                    End If
                Next
            Next
        ElseIf 画面SW = 4 Then
            ' Year 1 fills X 44 to 89: the nine 評定 columns (4, 10, 15 ... 45) go to 44 to 52, and
            ' the 観点 columns, which follow each 評定, go to 53 to 89 in order. For example I = 7
            ' reads column 11 into X 58, and the last loop reads columns 46 to 49 into X 86 to 89.
            For K = 1 To 1000
                X(K, 44) = 成績1年G.Item(4, K - 1).Value
                For I = 2 To 6
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 1, K - 1).Value
                Next
                X(K, 45) = 成績1年G.Item(10, K - 1).Value
                For I = 7 To 10
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 2, K - 1).Value
                Next
                X(K, 46) = 成績1年G.Item(15, K - 1).Value
                For I = 11 To 14
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 3, K - 1).Value
                Next
                X(K, 47) = 成績1年G.Item(20, K - 1).Value
                For I = 15 To 18
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 4, K - 1).Value
                Next
                X(K, 48) = 成績1年G.Item(25, K - 1).Value
                For I = 19 To 22
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 5, K - 1).Value
                Next
                X(K, 49) = 成績1年G.Item(30, K - 1).Value
                For I = 23 To 26
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 6, K - 1).Value
                Next
                X(K, 50) = 成績1年G.Item(35, K - 1).Value
                For I = 27 To 30
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 7, K - 1).Value
                Next
                X(K, 51) = 成績1年G.Item(40, K - 1).Value
                For I = 31 To 34
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 8, K - 1).Value
                Next
                X(K, 52) = 成績1年G.Item(45, K - 1).Value
                For I = 35 To 38
                    X(K, 51 + I) = 成績1年G.Item(I + 2 + 9, K - 1).Value
                Next
            Next
        ElseIf 画面SW = 5 Then
            For K = 1 To 1000
                ' The same layout as year 1, moved on by 46: 評定 in X 90 to 98, 観点 in X 99 to 135.
                ' Columns 1 to 3 of the grade grids are not saved.
                X(K, 90) = 成績2年G.Item(4, K - 1).Value
                For I = 2 To 6
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 1, K - 1).Value
                Next
                X(K, 91) = 成績2年G.Item(10, K - 1).Value
                For I = 7 To 10
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 2, K - 1).Value
                Next
                X(K, 92) = 成績2年G.Item(15, K - 1).Value
                For I = 11 To 14
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 3, K - 1).Value
                Next
                X(K, 93) = 成績2年G.Item(20, K - 1).Value
                For I = 15 To 18
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 4, K - 1).Value
                Next
                X(K, 94) = 成績2年G.Item(25, K - 1).Value
                For I = 19 To 22
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 5, K - 1).Value
                Next
                X(K, 95) = 成績2年G.Item(30, K - 1).Value
                For I = 23 To 26
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 6, K - 1).Value
                Next
                X(K, 96) = 成績2年G.Item(35, K - 1).Value
                For I = 27 To 30
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 7, K - 1).Value
                Next
                X(K, 97) = 成績2年G.Item(40, K - 1).Value
                For I = 31 To 34
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 8, K - 1).Value
                Next
                X(K, 98) = 成績2年G.Item(45, K - 1).Value
                For I = 35 To 38
                    X(K, 97 + I) = 成績2年G.Item(I + 2 + 9, K - 1).Value
                Next
            Next
        ElseIf 画面SW = 6 Then
            For K = 1 To 1000
                ' The same layout again, moved on by 92 from year 1: X 136 to 181.
                X(K, 136) = 成績3年G.Item(4, K - 1).Value
                For I = 2 To 6
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 1, K - 1).Value
                Next
                X(K, 137) = 成績3年G.Item(10, K - 1).Value
                For I = 7 To 10
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 2, K - 1).Value
                Next
                X(K, 138) = 成績3年G.Item(15, K - 1).Value
                For I = 11 To 14
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 3, K - 1).Value
                Next
                X(K, 139) = 成績3年G.Item(20, K - 1).Value
                For I = 15 To 18
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 4, K - 1).Value
                Next
                X(K, 140) = 成績3年G.Item(25, K - 1).Value
                For I = 19 To 22
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 5, K - 1).Value
                Next
                X(K, 141) = 成績3年G.Item(30, K - 1).Value
                For I = 23 To 26
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 6, K - 1).Value
                Next
                X(K, 142) = 成績3年G.Item(35, K - 1).Value
                For I = 27 To 30
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 7, K - 1).Value
                Next
                X(K, 143) = 成績3年G.Item(40, K - 1).Value
                For I = 31 To 34
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 8, K - 1).Value
                Next
                X(K, 144) = 成績3年G.Item(45, K - 1).Value
                For I = 35 To 38
                    X(K, 143 + I) = 成績3年G.Item(I + 2 + 9, K - 1).Value
                Next
            Next
        ElseIf 画面SW = 7 Then
            ' 選択教科一覧G columns 4 to 51 go to X 182 to 229, with no Chr(2) conversion.
            For K = 1 To 1000
                For I = 2 To 49
                    X(K, 180 + I) = 選択教科一覧G.Item(I + 2, K - 1).Value
                Next
            Next
        ElseIf 画面SW = 8 Then
            ' 総合学習G columns 4 to 47 go to X 230 to 273; 総合学習LOAD reads them back with X 226 + C.
            For K = 1 To 1000
                For I = 2 To 45
                    If 総合学習G.Item(I + 2, K - 1).Value <> "" Then
                        X(K, 228 + I) = 総合学習G.Item(I + 2, K - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 228 + I) = 総合学習G.Item(I + 2, K - 1).Value
                    End If

                Next
            Next
        ElseIf 画面SW = 9 Then
            ' 総合G holds every block but 選択教科一覧 on one grid: basic fields in columns 1 to 43, then
            ' each year's grade columns moved right by 40, 86 and 132.
            For K = 1 To 1000
                For I = 1 To 43
                    If 総合G.Item(I, K - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I, K - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I, K - 1).Value
                    End If
                Next
                ' The year 1 grade columns sit 40 to the right of 成績1年G's, so column 44 here is
                ' column 4 there.
                X(K, 44) = 総合G.Item(44, K - 1).Value
                For I = 2 To 6
                    X(K, 51 + I) = 総合G.Item(I + 42 + 1, K - 1).Value
                Next
                X(K, 45) = 総合G.Item(50, K - 1).Value
                For I = 7 To 10
                    X(K, 51 + I) = 総合G.Item(I + 42 + 2, K - 1).Value
                Next
                X(K, 46) = 総合G.Item(55, K - 1).Value
                For I = 11 To 14
                    X(K, 51 + I) = 総合G.Item(I + 42 + 3, K - 1).Value
                Next
                X(K, 47) = 総合G.Item(60, K - 1).Value
                For I = 15 To 18
                    X(K, 51 + I) = 総合G.Item(I + 42 + 4, K - 1).Value
                Next
                X(K, 48) = 総合G.Item(65, K - 1).Value
                For I = 19 To 22
                    X(K, 51 + I) = 総合G.Item(I + 42 + 5, K - 1).Value
                Next
                X(K, 49) = 総合G.Item(70, K - 1).Value
                For I = 23 To 26
                    X(K, 51 + I) = 総合G.Item(I + 42 + 6, K - 1).Value
                Next
                X(K, 50) = 総合G.Item(75, K - 1).Value
                For I = 27 To 30
                    X(K, 51 + I) = 総合G.Item(I + 42 + 7, K - 1).Value
                Next
                X(K, 51) = 総合G.Item(80, K - 1).Value
                For I = 31 To 34
                    X(K, 51 + I) = 総合G.Item(I + 42 + 8, K - 1).Value
                Next
                X(K, 52) = 総合G.Item(85, K - 1).Value
                For I = 35 To 38
                    X(K, 51 + I) = 総合G.Item(I + 42 + 9, K - 1).Value
                Next
                ' Year 2 starts at column 90 (4 + 40 + 46) and fills X 90 to 135.
                X(K, 90) = 総合G.Item(90, K - 1).Value
                For I = 2 To 6
                    X(K, 97 + I) = 総合G.Item(I + 88 + 1, K - 1).Value
                Next
                X(K, 91) = 総合G.Item(96, K - 1).Value
                For I = 7 To 10
                    X(K, 97 + I) = 総合G.Item(I + 88 + 2, K - 1).Value
                Next
                X(K, 92) = 総合G.Item(101, K - 1).Value
                For I = 11 To 14
                    X(K, 97 + I) = 総合G.Item(I + 88 + 3, K - 1).Value
                Next
                X(K, 93) = 総合G.Item(106, K - 1).Value
                For I = 15 To 18
                    X(K, 97 + I) = 総合G.Item(I + 88 + 4, K - 1).Value
                Next
                X(K, 94) = 総合G.Item(111, K - 1).Value
                For I = 19 To 22
                    X(K, 97 + I) = 総合G.Item(I + 88 + 5, K - 1).Value
                Next
                X(K, 95) = 総合G.Item(116, K - 1).Value
                For I = 23 To 26
                    X(K, 97 + I) = 総合G.Item(I + 88 + 6, K - 1).Value
                Next
                X(K, 96) = 総合G.Item(121, K - 1).Value
                For I = 27 To 30
                    X(K, 97 + I) = 総合G.Item(I + 88 + 7, K - 1).Value
                Next
                X(K, 97) = 総合G.Item(126, K - 1).Value
                For I = 31 To 34
                    X(K, 97 + I) = 総合G.Item(I + 88 + 8, K - 1).Value
                Next
                X(K, 98) = 総合G.Item(131, K - 1).Value
                For I = 35 To 38
                    X(K, 97 + I) = 総合G.Item(I + 88 + 9, K - 1).Value
                Next
                ' Year 3 starts at column 136 (4 + 40 + 92) and fills X 136 to 181.
                X(K, 136) = 総合G.Item(136, K - 1).Value
                For I = 2 To 6
                    X(K, 143 + I) = 総合G.Item(I + 134 + 1, K - 1).Value
                Next
                X(K, 137) = 総合G.Item(142, K - 1).Value
                For I = 7 To 10
                    X(K, 143 + I) = 総合G.Item(I + 134 + 2, K - 1).Value
                Next
                X(K, 138) = 総合G.Item(147, K - 1).Value
                For I = 11 To 14
                    X(K, 143 + I) = 総合G.Item(I + 134 + 3, K - 1).Value
                Next
                X(K, 139) = 総合G.Item(152, K - 1).Value
                For I = 15 To 18
                    X(K, 143 + I) = 総合G.Item(I + 134 + 4, K - 1).Value
                Next
                X(K, 140) = 総合G.Item(157, K - 1).Value
                For I = 19 To 22
                    X(K, 143 + I) = 総合G.Item(I + 134 + 5, K - 1).Value
                Next
                X(K, 141) = 総合G.Item(162, K - 1).Value
                For I = 23 To 26
                    X(K, 143 + I) = 総合G.Item(I + 134 + 6, K - 1).Value
                Next
                X(K, 142) = 総合G.Item(167, K - 1).Value
                For I = 27 To 30
                    X(K, 143 + I) = 総合G.Item(I + 134 + 7, K - 1).Value
                Next
                X(K, 143) = 総合G.Item(172, K - 1).Value
                For I = 31 To 34
                    X(K, 143 + I) = 総合G.Item(I + 134 + 8, K - 1).Value
                Next
                X(K, 144) = 総合G.Item(177, K - 1).Value
                For I = 35 To 38
                    X(K, 143 + I) = 総合G.Item(I + 134 + 9, K - 1).Value
                Next
                ' Columns 182 to 225 give X 230 to 273, the fields 総合学習G holds in its columns 4 to
                ' 47.
                For I = 230 To 273
                    If 総合G.Item(I - 48, K - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I - 48, K - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 48, K - 1).Value
                    End If

                Next
            Next
        End If

        ' An empty cell gives Nothing; X keeps "" there, as 空文字セット leaves it, for the readers
        ' that call String members on its fields (printing).
        For K = 1 To 1000
            For I = 1 To 273
                If X(K, I) Is Nothing Then X(K, I) = ""
            Next
        Next
        ' KN is reset to 1 when it lies outside 1 to 1000, the rows of X filled above, and
        ' DATALOAD runs only after X holds no Nothing.
        If KN < 1 Or KN > 1000 Then KN = 1
        DATALOAD()

    End Sub

    ''' <summary>
    ''' Puts a value of X into a grid cell, CR LF shown as Chr(2) as 個人調査書SAVE expects. A cell
    ''' that already shows the value is left alone, so a reload costs only the cells that differ.
    ''' </summary>
    Private Sub セル表示(ByVal G As DataGridView, ByVal C As Integer, ByVal R As Integer, ByVal V As String)
        ' The check keeps Replace off a Nothing V.
        If V <> "" Then V = V.Replace(vbCrLf, Chr(2))
        ' The comparison is late-bound, so a Nothing cell and an empty V compare equal and the
        ' cell is not rewritten.
        If G.Item(C, R).Value <> V Then G.Item(C, R).Value = V
    End Sub

    ''' <summary>
    ''' The offset within a year's 46 fields of grade-grid column C (4 to 49), as 個人調査書SAVE
    ''' lays them out: 評定 at 4, 10, 15 ... 45 give 0 to 8; 国語's five 観点 (5 to 9) give 9 to 13
    ''' and each later subject's four follow from 14.
    ''' </summary>
    Private Function 成績列(ByVal C As Integer) As Integer
        If C = 4 Then Return 0
        If C < 10 Then Return C + 4
        ' Columns 10, 15 ... 45 are the 評定 ones: 45 gives 45 \ 5 - 1 = 8.
        If C Mod 5 = 0 Then Return C \ 5 - 1
        ' Each group of five columns from 11 holds four 観点: column 16 gives 14 + (3 - 2) * 4 + 1 -
        ' 1 = 18, column 49 gives 45, the year's last field.
        Return 14 + (C \ 5 - 2) * 4 + C Mod 5 - 1
    End Function

    ''' <summary>
    ''' Fills 基本G columns 1 to 43 from X 1 to 43, the reverse of 個人調査書SAVE on screen 3.
    ''' </summary>
    Private Sub 基本LOAD()
        For R As Integer = 0 To 999
            For C As Integer = 1 To 43
                セル表示(基本G, C, R, X(R + 1, C))
            Next
        Next
    End Sub

    ''' <summary>
    ''' 学年 is 1 to 3 and picks the year's 46 fields starting at X 44, 90 or 136.
    ''' </summary>
    Private Sub 成績LOAD(ByVal G As DataGridView, ByVal 学年 As Integer)
        For R As Integer = 0 To 999
            ' Columns 1 to 3 show the record's first basic fields; saving a grade screen never
            ' writes them back.
            For C As Integer = 1 To 3
                セル表示(G, C, R, X(R + 1, C))
            Next
            ' For example 学年 = 2 and column 16 read X 44 + 46 + 18 = 108, the field 個人調査書SAVE
            ' writes from that column.
            For C As Integer = 4 To 49
                セル表示(G, C, R, X(R + 1, 44 + (学年 - 1) * 46 + 成績列(C)))
            Next
        Next
    End Sub

    Private Sub 成績1年LOAD()
        成績LOAD(成績1年G, 1)
    End Sub

    Private Sub 成績2年LOAD()
        成績LOAD(成績2年G, 2)
    End Sub

    Private Sub 成績3年LOAD()
        成績LOAD(成績3年G, 3)
    End Sub

    ''' <summary>
    ''' Mirrors screen 8 of 個人調査書SAVE: column 4 shows X 230 and column 47 shows X 273.
    ''' </summary>
    Private Sub 総合学習LOAD()
        For R As Integer = 0 To 999
            For C As Integer = 1 To 3
                セル表示(総合学習G, C, R, X(R + 1, C))
            Next
            For C As Integer = 4 To 47
                セル表示(総合学習G, C, R, X(R + 1, 226 + C))
            Next
        Next
    End Sub

    ''' <summary>
    ''' 総合G: the basic fields in 1 to 43, the three years' grades from 44, 90 and 136, and X 230
    ''' to 273 in 182 to 225.
    ''' </summary>
    Private Sub 総合LOAD()
        For R As Integer = 0 To 999
            For C As Integer = 1 To 43
                セル表示(総合G, C, R, X(R + 1, C))
            Next
            ' The grid column is the year grid's column plus 40 plus 46 per year, so year 3 column
            ' 4 lands on column 136 and reads X 136.
            For 学年 As Integer = 1 To 3
                For C As Integer = 4 To 49
                    セル表示(総合G, C + 40 + (学年 - 1) * 46, R, X(R + 1, 44 + (学年 - 1) * 46 + 成績列(C)))
                Next
            Next
            For C As Integer = 182 To 225
                セル表示(総合G, C, R, X(R + 1, C + 48))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Passes 0, so the target grid follows the current screen rather than the context menu.
    ''' </summary>
    Private Sub 貼付(ByVal sender As Object, ByVal e As System.EventArgs) Handles 貼付B.Click
        貼付実行(0)
    End Sub
    ''' <summary>
    ''' The grid an edit command works on: the one the context menu was opened on (E = 1), else
    ''' the grid of the current screen; on 登録 the one of its two grids that has the focus.
    ''' </summary>
    Private Function 編集G(ByVal E As Object) As DataGridView
        ' Only the context menu passes 1, and it uses the grid it was opened on whatever screen is
        ' shown.
        If E = 1 AndAlso TypeOf ContextMenuStrip1.SourceControl Is DataGridView Then Return ContextMenuStrip1.SourceControl
        If 画面SW = 1 Then
            If 高校G.ContainsFocus Then Return 高校G
            Return クラスG
        End If
        If 画面SW = 3 Then Return 基本G
        If 画面SW = 4 Then Return 成績1年G
        If 画面SW = 5 Then Return 成績2年G
        If 画面SW = 6 Then Return 成績3年G
        If 画面SW = 8 Then Return 総合学習G
        If 画面SW = 9 Then Return 総合G
        ' Screen 7 and any screen not listed give Nothing, and every caller then does nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Pastes the clipboard's text, tab-separated columns and line-separated rows, from the
    ''' current cell on. A value that falls on a read-only column is dropped; rows and columns past
    ''' the grid's end are dropped too. The cells' old values are kept for 元に戻す.
    ''' </summary>
    Private Sub 貼付実行(ByVal E As Object)
        ' 0 picks the grid by screen, 1 the grid the context menu was opened on.
        Dim G As DataGridView = 編集G(E)
        If G Is Nothing OrElse G.CurrentCell Is Nothing Then Exit Sub
        Dim 文 As String = Clipboard.GetText()
        If 文 = "" Then Exit Sub
        ' Trailing line breaks are trimmed so that a final newline adds no empty row that would
        ' blank a cell. "a TAB b CR LF c CR LF" becomes two rows, "a TAB b" and "c".
        Dim 行() As String = 文.Replace(vbCrLf, vbLf).TrimEnd(vbLf).Split(vbLf)
        ' Ends an edit in progress so its value is committed before it is recorded and
        ' overwritten.
        G.EndEdit()
        戻しG = G
        戻し.Clear()
        For N As Integer = 0 To 行.Length - 1
            ' Rows and columns count from the current cell: two rows of three values pasted at
            ' column 5, row 10 fill columns 5 to 7 of rows 10 and 11.
            Dim R As Integer = G.CurrentCell.RowIndex + N
            If R >= G.Rows.Count Then Exit For
            Dim 値() As String = 行(N).Split(vbTab)
            For M As Integer = 0 To 値.Length - 1
                Dim C As Integer = G.CurrentCell.ColumnIndex + M
                ' A read-only column still uses up its value, so the values after it stay in their
                ' own columns.
                If C >= G.Columns.Count Then Exit For
                If G.Columns(C).ReadOnly = False Then
                    戻し.Add(New Object() {C, R, G.Item(C, R).Value})
                    G.Item(C, R).Value = 値(M)
                End If
            Next
        Next
    End Sub

    Private Sub 貼り付けToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 貼り付けToolStripMenuItem.Click
        貼付実行(1)
    End Sub

    ''' <summary>
    ''' Copies the selected cells to the clipboard as tab- and line-separated text.
    ''' </summary>
    Private Sub コピー実行(ByVal E As Object)
        Dim G As DataGridView = 編集G(E)
        ' With nothing selected the clipboard keeps what it had.
        If G Is Nothing OrElse G.GetCellCount(DataGridViewElementStates.Selected) = 0 Then Exit Sub
        G.EndEdit()
        ' Copies the values alone, without header text.
        G.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Clipboard.SetDataObject(G.GetClipboardContent())
    End Sub

    ''' <summary>
    ''' Empties the selected cells that may be edited, keeping their old values for 元に戻す.
    ''' </summary>
    Private Sub 削除実行(ByVal E As Object)
        Dim G As DataGridView = 編集G(E)
        If G Is Nothing Then Exit Sub
        ' Ends an edit in progress so the recorded old value is the committed one.
        G.EndEdit()
        戻しG = G
        戻し.Clear()
        For Each セル As DataGridViewCell In G.SelectedCells
            ' This checks the cell's own ReadOnly rather than its column's, as paste does.
            If セル.ReadOnly = False Then
                戻し.Add(New Object() {セル.ColumnIndex, セル.RowIndex, セル.Value})
                セル.Value = ""
            End If
        Next
    End Sub

    Private Sub コピB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles コピB.Click
        コピー実行(0)
    End Sub

    Private Sub コピーToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles コピーToolStripMenuItem.Click
        コピー実行(1)
    End Sub

    ''' <summary>
    ''' Copy runs first so the clipboard gets the values before they are emptied; both calls pass
    ''' the same E, so they pick the same grid.
    ''' </summary>
    Private Sub 切取B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 切取B.Click
        コピー実行(0)
        削除実行(0)
    End Sub

    ''' <summary>
    ''' The context menu version: both calls use the grid the menu was opened on.
    ''' </summary>
    Private Sub 切り取りToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 切り取りToolStripMenuItem.Click
        コピー実行(1)
        削除実行(1)
    End Sub

    Private Sub 削除ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 削除ToolStripMenuItem.Click
        削除実行(1)
    End Sub

    ''' <summary>
    ''' Puts back the cells that the last paste, cut or delete changed.
    ''' </summary>
    Private Sub 元戻ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 元戻ToolStripMenuItem.Click
        ' Before any paste, cut or delete there is no grid to restore.
        If 戻しG Is Nothing Then Exit Sub
        ' Only grid cells are restored; X changes when the screen is saved again. The list is
        ' cleared afterwards, so a second undo does nothing.
        For Each 値 As Object() In 戻し
            戻しG.Item(値(0), 値(1)).Value = 値(2)
        Next
        戻し.Clear()
    End Sub

End Class
