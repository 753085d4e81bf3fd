' Builds one data file per new class from the combined student grid 総合G, using the class-number
' column of the chosen year (3, 5 or 7, set by the 年編成 radio buttons). 編成実行 first sorts the grid
' rows by that column. 新学級ﾌｧｲﾙ作成 then walks class numbers 1 to 99. For each class that has rows,
' 新学級X作成 copies them into the shared array X, and 新学級ﾌｧｲﾙ書込 writes X to the file the user names.
' The class number KK, the array X, the count NINZUU and the path FileName are class-level state
' passed between these methods, so X must be filled before each write.
Option Explicit On

Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    '■基本設定(共通情報)定義

    '■新学級ファイル作成BT
    Private Sub 新学級ﾌｧｲﾙ作成BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新学級ﾌｧｲﾙ作成BT.Click
        ' Errors are skipped rather than raised, so a failure while building or writing one class
        ' does not stop the loop.
        On Error Resume Next
        Dim 学級編成年 As Integer
        Dim 学級年 As String = "新"
        Dim SFD As System.Windows.Forms.SaveFileDialog

        学級編成年 = 3
        If 年編成RDB1.Checked = True Then 学級編成年 = 3
        If 年編成RDB2.Checked = True Then 学級編成年 = 5
        If 年編成RDB3.Checked = True Then 学級編成年 = 7
        ' The grade shown is (学級編成年 - 1) \ 2, so columns 3, 5 and 7 read as grades 1, 2 and 3;
        ' column 5 gives 4 \ 2 = 2, shown as 新2年.
        If MsgBox(学級年 + ((学級編成年 - 1) \ 2).ToString + "年を学級編成した後で、" & vbCr & "各学級専用に分散させて各学級ﾌｧｲﾙを作成保存します。", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then Exit Sub
        ' KK is the class-level class number that 新学級X作成 reads; a class with no rows is skipped
        ' without showing a dialog.
        For KK = 1 To 99
            If Not 新学級X作成(学級編成年) Then GoTo NextSkip

            SFD = New SaveFileDialog
            SFD.Title = "クラス個人データ用ファイルの名前を付けて保存"
            ' The suggested name is built the same way, e.g. 新2年3組 for column 5 and KK 3.
            SFD.FileName = "新" + ((学級編成年 - 1) \ 2).ToString + "年" + KK.ToString + "組"
            SFD.Filter = "クラスデータ ファイル (*.tyu)|*.tyu"
            If SFD.ShowDialog(Me) = DialogResult.OK Then
                FileName = SFD.FileName
                FileName2 = FileName
            Else
                ' Cancel ends the whole run, so later classes get no file; files already written
                ' stay.
                Exit Sub
            End If
            新学級ﾌｧｲﾙ書込()
NextSkip:
        Next
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Copies the 総合G rows of class KK (column 学級編成年) into X, one student a row from 1 on.
    ''' False when no row holds the class.
    ''' </summary>
    Private Function 新学級X作成(ByVal 学級編成年 As Integer) As Boolean
        On Error Resume Next
        Dim NN As Integer
        Dim SSS, GYY As Integer
            ' Clearing all of X and resetting NINZUU keeps students of a previous, larger class
            ' from appearing in this class's file.
            For J = 0 To 550
                For I = 0 To 1000
                    X(I, J) = ""
                Next I
            Next J
            NINZUU = 0
            '生徒移動アルゴリズム

            SSS = -1
            GYY = -1

            ' Grid row K-1 is treated as 1-based row K. Val turns an empty cell into 0, which
            ' never matches KK. SSS keeps the first match and GYY the last; class 2 on grid rows
            ' 30..59 gives SSS=31, GYY=60.
            For K = 1 To 1000
                If KK = Val(総合G.Item(学級編成年, K - 1).Value) And SSS = -1 Then SSS = K
                If KK = Val(総合G.Item(学級編成年, K - 1).Value) Then GYY = K
            Next
            If SSS = -1 Then Return False

            '■単票ファイル指定
            For K = 1 To GYY - SSS + 1

                ' Every row from SSS to GYY is copied, whatever its class cell holds; with SSS=31
                ' and GYY=60, K runs 1..30 and NN = 30+K, which reads grid row NN-1.
                NN = SSS + K - 1
                ' Grid columns run without gaps while X uses fixed slots, so each block has its
                ' own offset: grid 1..24 fill X 2..25, grid 25..30 fill X 27..32, grid 31..47 fill
                ' X 36..52. X slot 1 is left for the running number set at write time, and slots
                ' such as 26 and 33..35 stay empty.
                For I = 2 To 25
                    If 総合G.Item(I - 1, NN - 1).Value <> "" Then
                        ' Each Chr(2) in a cell becomes CRLF in X; empty cells are copied
                        ' unchanged.
                        X(K, I) = 総合G.Item(I - 1, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 1, NN - 1).Value
                    End If
                Next
                For I = 27 To 32
                    If 総合G.Item(I - 2, NN - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I - 2, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 2, NN - 1).Value
                    End If
                Next
                For I = 36 To 52
                    If 総合G.Item(I - 5, NN - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I - 5, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 5, NN - 1).Value
                    End If
                Next
                For I = 54 To 60
                    If 総合G.Item(I - 6, NN - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I - 6, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 6, NN - 1).Value
                    End If
                Next
                For I = 63 To 93
                    If 総合G.Item(I - 8, NN - 1).Value <> "" Then
                        X(K, I) = 総合G.Item(I - 8, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, I) = 総合G.Item(I - 8, NN - 1).Value
                    End If
                Next
                ' Grid columns from 86 on go to X in blocks of 46 starting at 101, 201 and 301,
                ' then 12 at 398..409.
                For I = 1 To 46
                    If 総合G.Item(I + 85, NN - 1).Value <> "" Then
                        X(K, 100 + I) = 総合G.Item(I + 85, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 100 + I) = 総合G.Item(I + 85, NN - 1).Value
                    End If
                Next
                For I = 1 To 46
                    If 総合G.Item(I + 131, NN - 1).Value <> "" Then
                        X(K, 200 + I) = 総合G.Item(I + 131, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 200 + I) = 総合G.Item(I + 131, NN - 1).Value
                    End If
                Next
                For I = 1 To 46
                    If 総合G.Item(I + 177, NN - 1).Value <> "" Then
                        X(K, 300 + I) = 総合G.Item(I + 177, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 300 + I) = 総合G.Item(I + 177, NN - 1).Value
                    End If
                Next
                For I = 1 To 12
                    If 総合G.Item(I + 223, NN - 1).Value <> "" Then
                        X(K, 397 + I) = 総合G.Item(I + 223, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 397 + I) = 総合G.Item(I + 223, NN - 1).Value
                    End If
                Next
                '■単票ファイル指定
                For I = 1 To 3
                    ' Grid 236..238 go back to X 95..97, between the earlier blocks, and grid
                    ' 239..278 go to X 410..449.
                    If 総合G.Item(I + 235, NN - 1).Value <> "" Then
                        X(K, 94 + I) = 総合G.Item(I + 235, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 94 + I) = 総合G.Item(I + 235, NN - 1).Value
                    End If
                Next
                For I = 1 To 40
                    If 総合G.Item(I + 238, NN - 1).Value <> "" Then
                        X(K, 409 + I) = 総合G.Item(I + 238, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 409 + I) = 総合G.Item(I + 238, NN - 1).Value
                    End If
                Next
                I = 1
                If 総合G.Item(I + 278, NN - 1).Value <> "" Then
                    X(K, 454 + I) = 総合G.Item(I + 278, NN - 1).Value.Replace(Chr(2), vbCrLf)
                Else
                    X(K, 454 + I) = 総合G.Item(I + 278, NN - 1).Value
                End If
                I = 1 '部活顧問①
                If 総合G.Item(I + 279, NN - 1).Value <> "" Then
                    X(K, 460 + I) = 総合G.Item(I + 279, NN - 1).Value.Replace(Chr(2), vbCrLf)
                Else
                    X(K, 460 + I) = 総合G.Item(I + 279, NN - 1).Value
                End If
                ' Grid 281..298 end at X 484; 298 is the last grid column read.
                For I = 1 To 18
                    If 総合G.Item(I + 280, NN - 1).Value <> "" Then
                        X(K, 466 + I) = 総合G.Item(I + 280, NN - 1).Value.Replace(Chr(2), vbCrLf)
                    Else
                        X(K, 466 + I) = 総合G.Item(I + 280, NN - 1).Value
                    End If
                Next
            Next

            ' True is returned even if some cells failed, because errors are skipped.
            Return True
    End Function

    ''' <summary>
    ''' Writes the students in X to FileName as a class file.
    ''' </summary>
    Private Sub 新学級ﾌｧｲﾙ書込()
        On Error Resume Next
        Dim MM As Integer
        Dim DESTOP As String
        Dim myStream As System.IO.StreamWriter
100:
            ' Clearing myStream first means a failed constructor, skipped by On Error Resume Next,
            ' leaves Nothing for the check below.
            myStream = Nothing
            ' Append is False, so an existing file of that name is overwritten.
            myStream = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
            If myStream Is Nothing Then
                MsgBox("ファイルを保存できませんでした。" & vbCrLf & FileName, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' The readers end a field on a quote followed by CR.
            myStream.NewLine = vbCrLf

200:
            ' Scans from row 1000 down for the last student with a visible character in X columns
            ' 2..544; column 1 and columns after 544 are ignored, and half-width spaces,
            ' full-width spaces, CR and LF don't count. That row number becomes NINZUU, so blank
            ' trailing rows are not written, while blank rows in between are.
            For K = 1000 To 1 Step -1
                For I = 1 To 544
                    If X(K, I) = "" Or I = 1 Then GoTo 201
                    For MM = 0 To X(K, I).Length - 1
                        DESTOP = X(K, I).Substring(MM, 1)
                        '空白判断
                        If DESTOP <> " " And DESTOP <> "　" And Asc(DESTOP) <> 13 And Asc(DESTOP) <> 10 Then '（13.10:改行コード)
                            NINZUU = K '人数カウント
                            I = 544
                            K = 1
                            Exit For
                        End If
                    Next MM
201:
                Next I
            Next K
            'ファイルへの書き込み
            'タイトル
            myStream.WriteLine("個人データ")
            '各文字データの書き込み
            myStream.WriteLine(学校名称TB.Text) '1
            myStream.WriteLine(学校住所1TB.Text) '2
            myStream.WriteLine(学校住所2TB.Text) '3
            myStream.WriteLine(学年CB.Text) '4
            myStream.WriteLine(分校名称TB.Text) '5
            myStream.WriteLine(分校住所1TB.Text) '6
            myStream.WriteLine(分校住所2TB.Text) '7
            ' The header is the title, seven school fields, 13 "*" lines and the count, 22 lines
            ' in all.
            For I = 1 To 13
                myStream.WriteLine("*")
            Next I
            myStream.WriteLine(NINZUU) '8
            For K = 1 To NINZUU
                ' Slot 1 gets the running number 1..NINZUU, replacing whatever was there.
                X(K, 1) = K.ToString
                For I = 1 To 550
                    ' Each of the 550 fields goes on its own line in quotes. CHR34 is replaced by
                    ' CHR344 first, non-empty values lose trailing whitespace, and empty values
                    ' are written as two quotes.
                    If X(K, I) <> "" Then X(K, I) = X(K, I).Replace(CHR34, CHR344)
                    If X(K, I) <> "" Then myStream.WriteLine("""" + X(K, I).TrimEnd + """") Else myStream.WriteLine("""" + X(K, I) + """")
                Next
                ' A Chr(27) line closes each student record, so a record is 551 lines.
                myStream.WriteLine(Chr(27))
            Next
300:
            '開放
            myStream.Close()
            myStream.Dispose()
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Shows the panel where the year and gender order are chosen before 編成実行 runs.
    ''' </summary>
    Private Sub 学級編成BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学級編成BT.Click
        編成Panel.Visible = True
        編成Panel.BringToFront()
    End Sub

    Private Sub 編成中止BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 編成中止BT.Click
        編成Panel.Visible = False
    End Sub

    ''' <summary>
    ''' Sorts the students of 総合G (rows with a name) by the new class of the chosen year, those
    ''' without one last, then 男 before 女 or the reverse as chosen; the order within stays. The
    ''' rows of one class then stand together, as 新学級ﾌｧｲﾙ作成 needs.
    ''' </summary>
    Private Sub 編成実行BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 編成実行BT.Click
        ' 男 and 女 stay 0 if neither order button is checked, and column 9 then has no effect on
        ' the order.
        Dim 学級編成年, 男, 女, NN As Integer
        Dim GYO As New List(Of Object())
        Dim R() As Object
        学級編成年 = 3
        If 年編成RDB2.Checked = True Then 学級編成年 = 5
        If 年編成RDB3.Checked = True Then 学級編成年 = 7
        If 男女順RDB.Checked = True Then 男 = 1 : 女 = 2
        If 女男順RDB.Checked = True Then 男 = 2 : 女 = 1
        For K = 0 To 総合G.RowCount - 1
            ' A row counts as a student when column 1 is non-empty. R(0) is never filled, so
            ' column 0 stays with its grid row and is not moved; NN ends as the last student row
            ' index.
            If 総合G.Item(1, K).Value & "" <> "" Then
                ReDim R(総合G.ColumnCount - 1)
                For J = 1 To 総合G.ColumnCount - 1
                    R(J) = 総合G.Item(J, K).Value
                Next J
                GYO.Add(R)
                NN = K
            End If
        Next K
        ' OrderBy and ThenBy are stable, so equal keys keep grid order. Class cells "2", "" and
        ' "1" end up in the order "1", "2", "". A column 9 value other than 男 or 女 gets key 0 and
        ' comes before both within its class.
        Dim 並 = GYO.OrderBy(Function(S) If(S(学級編成年) & "" = "", 1, 0)).ThenBy(Function(S) Val(S(学級編成年) & "")) _
            .ThenBy(Function(S) If(S(9) & "" = "男", 男, If(S(9) & "" = "女", 女, 0))).ToList()
        ' Rows 0..NN are rewritten, and nameless rows in that range were dropped, so the sorted
        ' rows fill the top and the rest up to NN are cleared. For example, rows 0..5 with row 2
        ' nameless leave five sorted rows in 0..4 and an empty row 5; rows after NN are untouched.
        For K = 0 To NN
            For J = 1 To 総合G.ColumnCount - 1
                If K < 並.Count Then 総合G.Item(J, K).Value = 並(K)(J) Else 総合G.Item(J, K).Value = ""
            Next J
        Next K
        編成Panel.Visible = False
    End Sub
End Class
