' Bulk-fills attendance day counts into every used row of the student array X and keeps the
' derived attendance boxes in step as the user types. It also jumps to the first student of a
' chosen grade and class, and registers up to 45 class files in numbered slots. Each BTn button
' hands its slot number to tori. tori checks the chosen file's first line, records the path in
' FILEN and that slot's display box, then calls TORIKOMI. TORIKOMI rebuilds XX from every filled
' slot in slot order, stacking each file's records after the previous ones through the running
' offset ZENNIN.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Sidou

    Inherits System.Windows.Forms.Form
#Region "授業日数"
    ''' <summary>
    ''' Only on OK does this run DATASAVE(0) and then overwrite X. Each row from 1 to 1000 with a
    ''' non-empty column 2 gets the three textbox values and the differences derived from them. Rows
    ''' with an empty column 2 are left untouched.
    ''' </summary>
    Private Sub 授業日数BT_Click(sender As Object, e As EventArgs) Handles 授業日数BT.Click
        Dim myResult As MsgBoxResult = MsgBox("全員に 授業日数　を一括入力", MsgBoxStyle.OkCancel, "確認")
        If myResult = vbCancel Then

        Else
            DATASAVE(0)
            For I = 1 To 1000
                If X(I, 2) <> "" Then
                    ' Each year uses a block of six columns starting at 467, 473 and 479. Offsets
                    ' 0, 2 and 4 are written, and offsets 1 and 3 are read as deductions. Example:
                    ' total 200 with 3 in column 468 gives 197 in 469, and 5 in 470 then gives 192
                    ' in 471. Val reads a blank or non-numeric cell as 0.
                    X(I, 467) = 授業日数1TB.Text.TrimEnd
                    X(I, 469) = (Val(X(I, 467)) - Val(X(I, 468))).ToString
                    X(I, 471) = (Val(X(I, 469)) - Val(X(I, 470))).ToString
                    X(I, 473) = 授業日数2TB.Text.TrimEnd
                    X(I, 475) = (Val(X(I, 473)) - Val(X(I, 474))).ToString
                    X(I, 477) = (Val(X(I, 475)) - Val(X(I, 476))).ToString
                    X(I, 479) = 授業日数3TB.Text.TrimEnd
                    X(I, 481) = (Val(X(I, 479)) - Val(X(I, 480))).ToString
                    X(I, 483) = (Val(X(I, 481)) - Val(X(I, 482))).ToString
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' A change of 授業日数, 出席停止 or 欠席日数 reckons that year's 出席すべき日数 and 出席日数 as 授業日数BT does.
    ''' </summary>
    Private Sub 出欠計算(sender As Object, e As EventArgs) Handles 授業日数1TB.KeyUp, 出席停止1TB.KeyUp, 欠席日数1TB.KeyUp, 授業日数2TB.KeyUp, 出席停止2TB.KeyUp, 欠席日数2TB.KeyUp, 授業日数3TB.KeyUp, 出席停止3TB.KeyUp, 欠席日数3TB.KeyUp
        ' The year digit is the third character from the end of the sender's name. For "欠席日数2TB"
        ' (7 characters), Mid(name, 5, 1) gives "2", so every handled box must be named with a
        ' digit followed by "TB". sender is late-bound under Option Strict Off.
        Dim Y As String = Mid(sender.Name, Len(sender.Name) - 2, 1)
        ' 欄 builds a name such as "出席べき2TB" and searches all nested controls. Indexing (0) throws
        ' if no such box exists. 出席べき is set before 出席日数 because the second formula reads it.
        Dim 欄 = Function(S As String) Me.Controls.Find(S & Y & "TB", True)(0)
        欄("出席べき").Text = (Val(欄("授業日数").Text) - Val(欄("出席停止").Text)).ToString
        欄("出席日数").Text = (Val(欄("出席べき").Text) - Val(欄("欠席日数").Text)).ToString
    End Sub
#End Region
#Region "先頭者"

    ''' <summary>
    ''' Also fires on every text change of the grade or class combo, so it runs while the user
    ''' types. DATASAVE(0) always runs first, even when the grade is invalid.
    ''' </summary>
    Private Sub 先頭者BT_Click(sender As Object, e As EventArgs) Handles 先頭者BT.Click, クラスCB.TextChanged, 学年CB.TextChanged
        DATASAVE(0)
        ' StrConv Narrow turns full-width digits into half-width so Val can read them, for example
        ' "２" becomes 2. A grade other than 1, 2 or 3 leaves the selection unchanged.
        Dim N As Integer = Val(StrConv(学年CB.Text, VbStrConv.Narrow))
        Dim NN As Integer = Val(StrConv(クラスCB.Text, VbStrConv.Narrow))
        If N <> 1 And N <> 2 And N <> 3 Then
        Else
            For I = 1 To 1000
                ' Grade N selects column 2+2N, that is 4, 6 or 8. A blank class box gives NN = 0,
                ' which matches the first row whose cell holds no leading number. Only the first
                ' match is loaded; with no match nothing changes.
                If NN = Val(StrConv(X(I, 2 + 2 * N), VbStrConv.Narrow)) Then
                    ' Both numeric boxes and KN/KNB are set to the found row before DATALOAD is
                    ' called.
                    NUD1.Text = I.ToString
                    NUD2.Text = I.ToString
                    KN = I
                    KNB = I
                    DATALOAD()
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Each of BT1 to BT45 passes its own number to tori, which uses it to pick the display box and
    ''' the FILEN entry to fill.
    ''' </summary>
    Private Sub BT1_Click(sender As Object, e As EventArgs) Handles BT1.Click
        tori(1)
    End Sub
    Private Sub BT2_Click(sender As Object, e As EventArgs) Handles BT2.Click
        tori(2)
    End Sub
    Private Sub BT3_Click(sender As Object, e As EventArgs) Handles BT3.Click
        tori(3)
    End Sub
    Private Sub BT4_Click(sender As Object, e As EventArgs) Handles BT4.Click
        tori(4)
    End Sub

    Private Sub BT5_Click(sender As Object, e As EventArgs) Handles BT5.Click
        tori(5)
    End Sub
    Private Sub BT6_Click(sender As Object, e As EventArgs) Handles BT6.Click
        tori(6)
    End Sub
    Private Sub BT7_Click(sender As Object, e As EventArgs) Handles BT7.Click
        tori(7)
    End Sub
    Private Sub BT8_Click(sender As Object, e As EventArgs) Handles BT8.Click
        tori(8)
    End Sub
    Private Sub BT9_Click(sender As Object, e As EventArgs) Handles BT9.Click
        tori(9)
    End Sub
    Private Sub BT10_Click(sender As Object, e As EventArgs) Handles BT10.Click
        tori(10)
    End Sub
    Private Sub BT11_Click(sender As Object, e As EventArgs) Handles BT11.Click
        tori(11)
    End Sub
    Private Sub BT12_Click(sender As Object, e As EventArgs) Handles BT12.Click
        tori(12)
    End Sub
    Private Sub BT13_Click(sender As Object, e As EventArgs) Handles BT13.Click
        tori(13)
    End Sub
    Private Sub BT14_Click(sender As Object, e As EventArgs) Handles BT14.Click
        tori(14)
    End Sub
    Private Sub BT15_Click(sender As Object, e As EventArgs) Handles BT15.Click
        tori(15)
    End Sub

    Private Sub BT16_Click(sender As Object, e As EventArgs) Handles BT16.Click
        tori(16)
    End Sub
    Private Sub BT17_Click(sender As Object, e As EventArgs) Handles BT17.Click
        tori(17)
    End Sub
    Private Sub BT18_Click(sender As Object, e As EventArgs) Handles BT18.Click
        tori(18)
    End Sub
    Private Sub BT19_Click(sender As Object, e As EventArgs) Handles BT19.Click
        tori(19)
    End Sub
    Private Sub BT20_Click(sender As Object, e As EventArgs) Handles BT20.Click
        tori(20)
    End Sub
    Private Sub BT21_Click(sender As Object, e As EventArgs) Handles BT21.Click
        tori(21)
    End Sub
    Private Sub BT22_Click(sender As Object, e As EventArgs) Handles BT22.Click
        tori(22)
    End Sub
    Private Sub BT23_Click(sender As Object, e As EventArgs) Handles BT23.Click
        tori(23)
    End Sub
    Private Sub BT24_Click(sender As Object, e As EventArgs) Handles BT24.Click
        tori(24)
    End Sub
    Private Sub BT25_Click(sender As Object, e As EventArgs) Handles BT25.Click
        tori(25)
    End Sub

    Private Sub BT26_Click(sender As Object, e As EventArgs) Handles BT26.Click
        tori(26)
    End Sub
    Private Sub BT27_Click(sender As Object, e As EventArgs) Handles BT27.Click
        tori(27)
    End Sub
    Private Sub BT28_Click(sender As Object, e As EventArgs) Handles BT28.Click
        tori(28)
    End Sub
    Private Sub BT29_Click(sender As Object, e As EventArgs) Handles BT29.Click
        tori(29)
    End Sub
    Private Sub BT30_Click(sender As Object, e As EventArgs) Handles BT30.Click
        tori(30)
    End Sub
    Private Sub BT31_Click(sender As Object, e As EventArgs) Handles BT31.Click
        tori(31)
    End Sub
    Private Sub BT32_Click(sender As Object, e As EventArgs) Handles BT32.Click
        tori(32)
    End Sub
    Private Sub BT33_Click(sender As Object, e As EventArgs) Handles BT33.Click
        tori(33)
    End Sub
    Private Sub BT34_Click(sender As Object, e As EventArgs) Handles BT34.Click
        tori(34)
    End Sub
    Private Sub BT35_Click(sender As Object, e As EventArgs) Handles BT35.Click
        tori(35)
    End Sub

    Private Sub BT36_Click(sender As Object, e As EventArgs) Handles BT36.Click
        tori(36)
    End Sub
    Private Sub BT37_Click(sender As Object, e As EventArgs) Handles BT37.Click
        tori(37)
    End Sub
    Private Sub BT38_Click(sender As Object, e As EventArgs) Handles BT38.Click
        tori(38)
    End Sub
    Private Sub BT39_Click(sender As Object, e As EventArgs) Handles BT39.Click
        tori(39)
    End Sub
    Private Sub BT40_Click(sender As Object, e As EventArgs) Handles BT40.Click
        tori(40)
    End Sub
    Private Sub BT41_Click(sender As Object, e As EventArgs) Handles BT41.Click
        tori(41)
    End Sub
    Private Sub BT42_Click(sender As Object, e As EventArgs) Handles BT42.Click
        tori(42)
    End Sub
    Private Sub BT43_Click(sender As Object, e As EventArgs) Handles BT43.Click
        tori(43)
    End Sub
    Private Sub BT44_Click(sender As Object, e As EventArgs) Handles BT44.Click
        tori(44)
    End Sub
    Private Sub BT45_Click(sender As Object, e As EventArgs) Handles BT45.Click
        tori(45)
    End Sub
    ''' <summary>
    ''' e is untyped and is expected to be 1 to 45. Any value outside that range still sets FILEN(e)
    ''' but changes no display box.
    ''' </summary>
    Private Sub tori(e)
        Dim ofd As New OpenFileDialog()
100:    ofd.Filter = "クラス ファイル (*.tuu)|*.tuu"

        If ofd.ShowDialog(Me) = DialogResult.OK Then
            FileName = ofd.FileName
            ' Once error resumption is on, a file that cannot be opened leaves RDE as Nothing.
            ' Nothing compares unequal to the header text, so the warning is shown.
            On Error Resume Next
            Dim RDE As String
            Dim sr As System.IO.StreamReader = Nothing
            sr = New IO.StreamReader(FileName, System.Text.Encoding.Default)
            RDE = sr.ReadLine
            sr.Close()
            sr.Dispose()

            ' On a wrong header, GoTo 100 returns to the filter line and reopens the dialog. The
            ' user stays in this loop until a valid file is chosen or Cancel is pressed.
            If RDE <> "個人データ" Then
                MsgBox("このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
            Else
                GoTo L0
            End If
            GoTo 100
        Else
            ' Cancel leaves the slot as it was but still runs TORIKOMI, which reloads from the
            ' current FILEN entries.
            GoTo L1
        End If
L0:
        ' The path is shown with two leading spaces in the box for slot e.
        If e = 1 Then TB一覧クラス1.Text = "  " + FileName
        If e = 2 Then TB一覧クラス2.Text = "  " + FileName
        If e = 3 Then TB一覧クラス3.Text = "  " + FileName
        If e = 4 Then TB一覧クラス4.Text = "  " + FileName
        If e = 5 Then TB一覧クラス5.Text = "  " + FileName
        If e = 6 Then TB一覧クラス6.Text = "  " + FileName
        If e = 7 Then TB一覧クラス7.Text = "  " + FileName
        If e = 8 Then TB一覧クラス8.Text = "  " + FileName
        If e = 9 Then TB一覧クラス9.Text = "  " + FileName
        If e = 10 Then TB一覧クラス10.Text = "  " + FileName
        If e = 11 Then TB一覧クラス11.Text = "  " + FileName
        If e = 12 Then TB一覧クラス12.Text = "  " + FileName
        If e = 13 Then TB一覧クラス13.Text = "  " + FileName
        If e = 14 Then TB一覧クラス14.Text = "  " + FileName
        If e = 15 Then TB一覧クラス15.Text = "  " + FileName
        If e = 16 Then TB一覧クラス16.Text = "  " + FileName
        If e = 17 Then TB一覧クラス17.Text = "  " + FileName
        If e = 18 Then TB一覧クラス18.Text = "  " + FileName
        If e = 19 Then TB一覧クラス19.Text = "  " + FileName
        If e = 20 Then TB一覧クラス20.Text = "  " + FileName
        If e = 21 Then TB一覧クラス21.Text = "  " + FileName
        If e = 22 Then TB一覧クラス22.Text = "  " + FileName
        If e = 23 Then TB一覧クラス23.Text = "  " + FileName
        If e = 24 Then TB一覧クラス24.Text = "  " + FileName
        If e = 25 Then TB一覧クラス25.Text = "  " + FileName
        If e = 26 Then TB一覧クラス26.Text = "  " + FileName
        If e = 27 Then TB一覧クラス27.Text = "  " + FileName
        If e = 28 Then TB一覧クラス28.Text = "  " + FileName
        If e = 29 Then TB一覧クラス29.Text = "  " + FileName
        If e = 30 Then TB一覧クラス30.Text = "  " + FileName
        If e = 31 Then TB一覧クラス31.Text = "  " + FileName
        If e = 32 Then TB一覧クラス32.Text = "  " + FileName
        If e = 33 Then TB一覧クラス33.Text = "  " + FileName
        If e = 34 Then TB一覧クラス34.Text = "  " + FileName
        If e = 35 Then TB一覧クラス35.Text = "  " + FileName
        If e = 36 Then TB一覧クラス36.Text = "  " + FileName
        If e = 37 Then TB一覧クラス37.Text = "  " + FileName
        If e = 38 Then TB一覧クラス38.Text = "  " + FileName
        If e = 39 Then TB一覧クラス39.Text = "  " + FileName
        If e = 40 Then TB一覧クラス40.Text = "  " + FileName
        If e = 41 Then TB一覧クラス41.Text = "  " + FileName
        If e = 42 Then TB一覧クラス42.Text = "  " + FileName
        If e = 43 Then TB一覧クラス43.Text = "  " + FileName
        If e = 44 Then TB一覧クラス44.Text = "  " + FileName
        If e = 45 Then TB一覧クラス45.Text = "  " + FileName
        ' FILEN(e) is the list TORIKOMI reads, so the slot only takes part in loading after this
        ' assignment.
        FILEN(e) = FileName
        On Error GoTo 0
L1:
        TORIKOMI()

    End Sub
    ''' <summary>
    ''' Rebuilds XX and all head counts from scratch on every call. Previously loaded records are
    ''' discarded, not merged.
    ''' </summary>
    Private Sub TORIKOMI()
        For I = 1 To 46
            NINZU(I) = 0
        Next
        ' Columns 1 to 550 of rows 1 to 3000 are blanked. Column 0 is not cleared here but is
        ' rewritten for every kept row. The trailing-row trim at label 250 depends on column 4
        ' being blank for rows never read.
        For I = 1 To 3000
            For J = 1 To 550
                XX(I, J) = ""
            Next
        Next
        ' ZENNIN is both the number of records loaded so far and the row offset at which the next
        ' file's records start.
        ZENNIN = 0
        COUNTNIN = 0
        Dim sr As System.IO.StreamReader = Nothing
        For K = 1 To 45
            NINZUU = 0
            ' An empty slot jumps to label 300 with NINZUU = 0. The total is unchanged, but TB全人数
            ' is refreshed.
            If FILEN(K) = "" Then GoTo 300
            On Error Resume Next
            Dim RDE As String
            sr = New IO.StreamReader(FILEN(K), System.Text.Encoding.Default)
            RDE = sr.ReadLine
            If RDE <> "個人データ" Then
                MsgBox(FILEN(K) + vbCrLf + "このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
                sr.Close()
                sr.Dispose()
                ' A bad header jumps straight to Next. The slot's NINZU stays 0, its TBN box keeps
                ' its old text and the total is not advanced.
                GoTo 310
            End If
            ' Header layout: marker line, two skipped lines, the 学年K line, the 校長K line, sixteen
            ' skipped lines, then the record count. The count text is converted implicitly to a
            ' number.
            RDE = sr.ReadLine
            RDE = sr.ReadLine
            学年K = sr.ReadLine
            校長K = sr.ReadLine
            For I = 1 To 16
                RDE = sr.ReadLine
            Next
            NINZUU = sr.ReadLine
210:        Dim H As String
            Dim A, B, C, AA As Integer

            AA = 1
            I = 0
220:        I = I + 1
            A = sr.Read
            If A = -1 Then GoTo 240
            If A = 27 Then
                If AA < NINZUU Then
                    B = sr.Read
                    C = sr.Read
                    AA = AA + 1
                    I = 0
                    GoTo 220
                Else
                    GoTo 240
                End If
            End If
            H = ""
            ' A quoted field runs until a quote followed by character 13. A quote followed by
            ' anything else appends one quote and continues after that character, so a doubled
            ' quote yields one. Example: "a""b" then CR is stored as a"b.
            If A = Asc("""") Then
230:            B = sr.Read
                ' End of file inside a quoted field stops reading without storing the partial
                ' field.
                If B = -1 Then GoTo 240
                If B <> Asc("""") Then
                    H = H + ChrW(B)
                    GoTo 230
                Else
                    C = sr.Read
                    If C <> 13 Then
                        H = H + ChrW(B)
                        GoTo 230
                    End If
                End If
                XX(AA + ZENNIN, I) = H
                ' The character after the closing CR is consumed so the next read starts at the
                ' following field or separator.
                C = sr.Read
            Else
                ' Any character that is neither a quote nor 27 ends reading of this file.
                GoTo 240
            End If
            GoTo 220
240:        sr.Close()
            sr.Dispose()
            On Error GoTo 0
250:        If NINZUU > 0 AndAlso XX(ZENNIN + NINZUU, 4) = "" Then
                NINZUU = NINZUU - 1
                GoTo 250
            End If
            NINZU(K) = NINZUU
            For I = 1 To NINZUU
                ' Every kept row gets the header's 学年K value in column 0 and its 校長K value in
                ' column 66.
                XX(ZENNIN + I, 0) = 学年K
                XX(ZENNIN + I, 66) = 校長K
            Next
            ' The TBN box numbered K shows this slot's kept count followed by 名.
            If K = 1 Then TBN1.Text = NINZUU.ToString + "名"
            If K = 2 Then TBN2.Text = NINZUU.ToString + "名"
            If K = 3 Then TBN3.Text = NINZUU.ToString + "名"
            If K = 4 Then TBN4.Text = NINZUU.ToString + "名"
            If K = 5 Then TBN5.Text = NINZUU.ToString + "名"
            If K = 6 Then TBN6.Text = NINZUU.ToString + "名"
            If K = 7 Then TBN7.Text = NINZUU.ToString + "名"
            If K = 8 Then TBN8.Text = NINZUU.ToString + "名"
            If K = 9 Then TBN9.Text = NINZUU.ToString + "名"
            If K = 10 Then TBN10.Text = NINZUU.ToString + "名"
            If K = 11 Then TBN11.Text = NINZUU.ToString + "名"
            If K = 12 Then TBN12.Text = NINZUU.ToString + "名"
            If K = 13 Then TBN13.Text = NINZUU.ToString + "名"
            If K = 14 Then TBN14.Text = NINZUU.ToString + "名"
            If K = 15 Then TBN15.Text = NINZUU.ToString + "名"
            If K = 16 Then TBN16.Text = NINZUU.ToString + "名"
            If K = 17 Then TBN17.Text = NINZUU.ToString + "名"
            If K = 18 Then TBN18.Text = NINZUU.ToString + "名"
            If K = 19 Then TBN19.Text = NINZUU.ToString + "名"
            If K = 20 Then TBN20.Text = NINZUU.ToString + "名"
            If K = 21 Then TBN21.Text = NINZUU.ToString + "名"
            If K = 22 Then TBN22.Text = NINZUU.ToString + "名"
            If K = 23 Then TBN23.Text = NINZUU.ToString + "名"
            If K = 24 Then TBN24.Text = NINZUU.ToString + "名"
            If K = 25 Then TBN25.Text = NINZUU.ToString + "名"
            If K = 26 Then TBN26.Text = NINZUU.ToString + "名"
            If K = 27 Then TBN27.Text = NINZUU.ToString + "名"
            If K = 28 Then TBN28.Text = NINZUU.ToString + "名"
            If K = 29 Then TBN29.Text = NINZUU.ToString + "名"
            If K = 30 Then TBN30.Text = NINZUU.ToString + "名"
            If K = 31 Then TBN31.Text = NINZUU.ToString + "名"
            If K = 32 Then TBN32.Text = NINZUU.ToString + "名"
            If K = 33 Then TBN33.Text = NINZUU.ToString + "名"
            If K = 34 Then TBN34.Text = NINZUU.ToString + "名"
            If K = 35 Then TBN35.Text = NINZUU.ToString + "名"
            If K = 36 Then TBN36.Text = NINZUU.ToString + "名"
            If K = 37 Then TBN37.Text = NINZUU.ToString + "名"
            If K = 38 Then TBN38.Text = NINZUU.ToString + "名"
            If K = 39 Then TBN39.Text = NINZUU.ToString + "名"
            If K = 40 Then TBN40.Text = NINZUU.ToString + "名"
            If K = 41 Then TBN41.Text = NINZUU.ToString + "名"
            If K = 42 Then TBN42.Text = NINZUU.ToString + "名"
            If K = 43 Then TBN43.Text = NINZUU.ToString + "名"
            If K = 44 Then TBN44.Text = NINZUU.ToString + "名"
            If K = 45 Then TBN45.Text = NINZUU.ToString + "名"
300:        ZENNIN = ZENNIN + NINZUU
            ' After ZENNIN is advanced, the next file's records start right after this one's.
            ' Example: 38 records in slot 1 means slot 2 starts at row 39.
            TB全人数.Text = ZENNIN.ToString
310:    Next
        ' The start button is shown only when at least one record was loaded across all slots.
        If ZENNIN > 0 Then
            取込開始BT.Visible = True
        Else
            取込開始BT.Visible = False
        End If
    End Sub
#End Region
End Class
