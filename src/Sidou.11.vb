' Moves data between the shared arrays and the controls of the form. The import handler copies
' rows of XX into each row of X whose field 2 matches, one year block per match. It then clears
' the import state and returns to the grids. A screen change saves the screen being left into X
' (DATASAVE for sheets 2-4, 個人学籍SAVE for grids) before it sets 画面SW and loads the new screen, and
' 列の項目 is the one column-to-field map that both directions of the grid copy use. The grid commands
' keep one undo block in MODO, and the seal, offset and print-size handlers write straight into
' the IMG fields or X(KN, ...).
Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of X's rows 1-1000 is compared with each XX row from 1 to ZENNIN, and the inner loop
    ''' does not stop at a match. One X row can therefore take several XX rows, one per year digit,
    ''' and a later match for the same year overwrites an earlier one.
    ''' </summary>
    Private Sub 取込開始BT_Click(sender As Object, e As EventArgs) Handles 取込開始BT.Click
        Dim WW32 As Integer
        WW32 = 0

        ' KK walks X rows 1 to 1000; the Loop Until test runs after the increment, so row 1000 is
        ' the last one handled.
        KK = 1
        Do
            ' A row whose field 2 is empty or Nothing takes no part (Nothing = "" is True in VB),
            ' so Replace is never called on Nothing.
            If X(KK, 2) = "" Then
            Else
                Dim aaa1 As String
                aaa1 = X(KK, 2).Replace("　", "")
                aaa1 = aaa1.Replace(" ", "")
                For K = 1 To ZENNIN


                    If XX(K, 4) = "" Then
                    Else

                        Dim aaa2 As String
                        aaa2 = XX(K, 4).Replace("　", "")

                        aaa2 = aaa2.Replace(" ", "")

                        ' Equal once spaces are gone: the year digit in XX field 0 then picks
                        ' which block of X receives the data.
                        If aaa1 = aaa2 Then

                            ' An XX row with no year field jumps to ORE1, the label just before
                            ' Next, which moves on to the next K.
                            If XX(K, 0) = "" Then GoTo ORE1

                            ' The tests run in the order 1, 2, 3, and each accepts the half-width
                            ' or the full-width digit. A field holding both 1 and 2 therefore
                            ' counts as year 1, and a field with none of them skips the row.
                            If XX(K, 0).Contains("1") = True Or XX(K, 0).Contains("１") = True Then
                                WW32 = 1
                            ElseIf XX(K, 0).Contains("2") = True Or XX(K, 0).Contains("２") = True Then
                                WW32 = 2
                            ElseIf XX(K, 0).Contains("3") = True Or XX(K, 0).Contains("３") = True Then
                                WW32 = 3
                            Else
                                GoTo ORE1
                            End If

                            ' Worked offsets for WW32 = 2: fields 2 and 3 go to X 6 and 7, and
                            ' fields 66 and 67 go to X 70 and 71. For WW32 = 1 they land on 4, 5,
                            ' 66 and 67. The stride of 2 is the one 列の項目 uses for columns 1-2 of
                            ' 成績1-3G.
                            X(KK, 4 + (WW32 - 1) * 2) = XX(K, 2)
                            X(KK, 5 + (WW32 - 1) * 2) = XX(K, 3)
                            X(KK, 66 + (WW32 - 1) * 4) = XX(K, 66)
                            X(KK, 67 + (WW32 - 1) * 4) = XX(K, 67)

                            ' Year blocks are six wide: for WW32 = 3, XX 479-483 go to X 479-483
                            ' and XX 486 goes to X 484, the sixth slot, set just below. 総合学習G
                            ' shows X 467-484 in its columns 65-82.
                            For I = 0 To 4
                                X(KK, 467 + (WW32 - 1) * 6 + I) = XX(K, 479 + I)
                            Next

                            X(KK, 472 + (WW32 - 1) * 6) = XX(K, 486)
                            ' The ○ marks are derived, not copied. X 411 (+3 per year) is marked
                            ' when XX 535 is non-empty, and X 410 (+3 per year) when XX 536 or 537
                            ' is. Otherwise the mark is cleared, so a repeated import removes an
                            ' old mark.
                            If XX(K, 535) <> "" Then
                                X(KK, 411 + (WW32 - 1) * 3) = "○"
                            Else
                                X(KK, 411 + (WW32 - 1) * 3) = ""
                            End If
                            If XX(K, 536) <> "" Or XX(K, 537) <> "" Then
                                X(KK, 410 + (WW32 - 1) * 3) = "○"
                            Else
                                X(KK, 410 + (WW32 - 1) * 3) = ""
                            End If

                            ' Ten fields per year: WW32 = 2 writes X 429-438 from XX 520-529.
                            For I = 0 To 9
                                X(KK, 419 + (WW32 - 1) * 10 + I) = XX(K, 520 + I)
                            Next

                            ' The stride-3 fields here (401/403, 404/406, 407/409) and the marks
                            ' (410/411, 413/414, 416/417) sit below the 10-wide block that starts
                            ' at 419, so the three years never overlap.
                            X(KK, 401 + (WW32 - 1) * 3) = XX(K, 448)
                            X(KK, 403 + (WW32 - 1) * 3) = XX(K, 449)


                            ' XX 401-446 go to X 101-146, 201-246 or 301-346, the fields that
                            ' 成績1-3G show in their columns 4-49.
                            For I = 1 To 46
                                X(KK, 100 + (WW32 - 1) * 100 + I) = XX(K, 400 + I)
                            Next

                            ' COUNT adds a gap after each group of four. I = 1-4 get 0 and 5-8 get
                            ' 1, up to 29-38, which all get 7 because the step at 34 sets 7 again.
                            ' For WW32 = 1, I = 4 lands on X 150, I = 5 on X 152 (X 151 is not
                            ' written) and I = 38 on X 191.
                            Dim COUNT As Object = 0
                            For I = 1 To 38
                                If I = 5 Then COUNT = 1
                                If I = 9 Then COUNT = 2
                                If I = 13 Then COUNT = 3
                                If I = 17 Then COUNT = 4
                                If I = 21 Then COUNT = 5
                                If I = 25 Then COUNT = 6
                                If I = 29 Then COUNT = 7
                                If I = 34 Then COUNT = 7

                                If XX(K, 146 + I) <> "" And XX(K, 246 + I) <> "" Then
                                    X(KK, 146 + (WW32 - 1) * 100 + I + COUNT) = StrConv(XX(K, 146 + I) + "," + XX(K, 246 + I), VbStrConv.Narrow)
                                Else
                                    X(KK, 146 + (WW32 - 1) * 100 + I + COUNT) = XX(K, 146 + I) + XX(K, 246 + I)
                                End If
                            Next

                            ' COUNTNIN counts matches, not distinct X rows, so one row matched for
                            ' three years adds 3.
                            COUNTNIN = COUNTNIN + 1

                            TB該当者.Text = COUNTNIN.ToString


                        End If
                    End If
ORE1:
                Next
            End If
            KK = KK + 1
        Loop Until KK = 1001


        取込開始BT.Visible = False
        MsgBox("取込みは完了しました。")
        ' With the copy done, the import buffers are reset: NINZU 1-46, FILEN 1-45, and XX rows
        ' 1-3000 in columns 1-550.
        For I = 1 To 46
            NINZU(I) = 0
        Next
        For I = 1 To 45
            FILEN(I) = ""
        Next
        For I = 1 To 3000
            For J = 1 To 550
                XX(I, J) = ""
            Next
        Next

        ' With ZENNIN at 0, running the matching loop again would compare no XX rows.
        ZENNIN = 0
        COUNTNIN = 0
        TB一覧クラス1.Text = ""
        TB一覧クラス2.Text = ""
        TB一覧クラス3.Text = ""
        TB一覧クラス4.Text = ""
        TB一覧クラス5.Text = ""
        TB一覧クラス6.Text = ""
        TB一覧クラス7.Text = ""
        TB一覧クラス8.Text = ""
        TB一覧クラス9.Text = ""
        TB一覧クラス10.Text = ""
        TB一覧クラス11.Text = ""
        TB一覧クラス12.Text = ""
        TB一覧クラス13.Text = ""
        TB一覧クラス14.Text = ""
        TB一覧クラス15.Text = ""
        TB一覧クラス16.Text = ""
        TB一覧クラス17.Text = ""
        TB一覧クラス18.Text = ""
        TB一覧クラス19.Text = ""
        TB一覧クラス20.Text = ""
        TB一覧クラス21.Text = ""
        TB一覧クラス22.Text = ""
        TB一覧クラス23.Text = ""
        TB一覧クラス24.Text = ""
        TB一覧クラス25.Text = ""
        TB一覧クラス26.Text = ""
        TB一覧クラス27.Text = ""
        TB一覧クラス28.Text = ""
        TB一覧クラス29.Text = ""
        TB一覧クラス30.Text = ""
        TB一覧クラス31.Text = ""
        TB一覧クラス32.Text = ""
        TB一覧クラス33.Text = ""
        TB一覧クラス34.Text = ""
        TB一覧クラス35.Text = ""
        TB一覧クラス36.Text = ""
        TB一覧クラス37.Text = ""
        TB一覧クラス38.Text = ""
        TB一覧クラス39.Text = ""
        TB一覧クラス40.Text = ""
        TB一覧クラス41.Text = ""
        TB一覧クラス42.Text = ""
        TB一覧クラス43.Text = ""
        TB一覧クラス44.Text = ""
        TB一覧クラス45.Text = ""
        TBN1.Text = ""
        TBN2.Text = ""
        TBN3.Text = ""
        TBN4.Text = ""
        TBN5.Text = ""
        TBN6.Text = ""
        TBN7.Text = ""
        TBN8.Text = ""
        TBN9.Text = ""
        TBN10.Text = ""
        TBN11.Text = ""
        TBN12.Text = ""
        TBN13.Text = ""
        TBN14.Text = ""
        TBN15.Text = ""
        TBN16.Text = ""
        TBN17.Text = ""
        TBN18.Text = ""
        TBN19.Text = ""
        TBN20.Text = ""
        TBN21.Text = ""
        TBN22.Text = ""
        TBN23.Text = ""
        TBN24.Text = ""
        TBN25.Text = ""
        TBN26.Text = ""
        TBN27.Text = ""
        TBN28.Text = ""
        TBN29.Text = ""
        TBN30.Text = ""
        TBN31.Text = ""
        TBN32.Text = ""
        TBN33.Text = ""
        TBN34.Text = ""
        TBN35.Text = ""
        TBN36.Text = ""
        TBN37.Text = ""
        TBN38.Text = ""
        TBN39.Text = ""
        TBN40.Text = ""
        TBN41.Text = ""
        TBN42.Text = ""
        TBN43.Text = ""
        TBN44.Text = ""
        TBN45.Text = ""
        TB該当者.Text = ""
        TB全人数.Text = ""
        ' KN comes from the spinner's text through Val, so a blank or non-numeric text gives 0.
        KN = Val(NUD1.Text)
        DATALOAD()

        画面SW = 5
        KNB = 0

        基本LOAD()

        ' SelectTab raises SelectedIndexChanged only when the index changes, and 画面チェンジ then saves
        ' the screen it sees as current. Because 画面SW was set to 5 and 基本G was filled from X
        ' first, that save writes back the freshly imported values and not older grid or sheet
        ' contents.
        TabControl1.SelectTab(3)
    End Sub

    ''' <summary>
    ''' Each 取消 button n empties list box n, file name n and count box n, then calls TORIKOMI. The
    ''' 45 handlers differ only in n, so a change to one needs the same change in all of them.
    ''' </summary>
    Private Sub BT取消1_Click(sender As Object, e As EventArgs) Handles BT取消1.Click
        TB一覧クラス1.Text = ""
        FILEN(1) = ""
        TBN1.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消2_Click(sender As Object, e As EventArgs) Handles BT取消2.Click
        TB一覧クラス2.Text = ""
        FILEN(2) = ""
        TBN2.Text = ""
        TORIKOMI()
    End Sub
    Private Sub BT取消3_Click(sender As Object, e As EventArgs) Handles BT取消3.Click
        TB一覧クラス3.Text = ""
        FILEN(3) = ""
        TBN3.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消4_Click(sender As Object, e As EventArgs) Handles BT取消4.Click
        TB一覧クラス4.Text = ""
        FILEN(4) = ""
        TBN4.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消5_Click(sender As Object, e As EventArgs) Handles BT取消5.Click
        TB一覧クラス5.Text = ""
        FILEN(5) = ""
        TBN5.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消6_Click(sender As Object, e As EventArgs) Handles BT取消6.Click
        TB一覧クラス6.Text = ""
        FILEN(6) = ""
        TBN6.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消7_Click(sender As Object, e As EventArgs) Handles BT取消7.Click
        TB一覧クラス7.Text = ""
        FILEN(7) = ""
        TBN7.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消8_Click(sender As Object, e As EventArgs) Handles BT取消8.Click
        TB一覧クラス8.Text = ""
        FILEN(8) = ""
        TBN8.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消9_Click(sender As Object, e As EventArgs) Handles BT取消9.Click
        TB一覧クラス9.Text = ""
        FILEN(9) = ""
        TBN9.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消10_Click(sender As Object, e As EventArgs) Handles BT取消10.Click
        TB一覧クラス10.Text = ""
        FILEN(10) = ""
        TBN10.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消11_Click(sender As Object, e As EventArgs) Handles BT取消11.Click
        TB一覧クラス11.Text = ""
        FILEN(11) = ""
        TBN11.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消12_Click(sender As Object, e As EventArgs) Handles BT取消12.Click
        TB一覧クラス12.Text = ""
        FILEN(12) = ""
        TBN12.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消13_Click(sender As Object, e As EventArgs) Handles BT取消13.Click
        TB一覧クラス13.Text = ""
        FILEN(13) = ""
        TBN13.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消14_Click(sender As Object, e As EventArgs) Handles BT取消14.Click
        TB一覧クラス14.Text = ""
        FILEN(14) = ""
        TBN14.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消15_Click(sender As Object, e As EventArgs) Handles BT取消15.Click
        TB一覧クラス15.Text = ""
        FILEN(15) = ""
        TBN15.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消16_Click(sender As Object, e As EventArgs) Handles BT取消16.Click
        TB一覧クラス16.Text = ""
        FILEN(16) = ""
        TBN16.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消17_Click(sender As Object, e As EventArgs) Handles BT取消17.Click
        TB一覧クラス17.Text = ""
        FILEN(17) = ""
        TBN17.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消18_Click(sender As Object, e As EventArgs) Handles BT取消18.Click
        TB一覧クラス18.Text = ""
        FILEN(18) = ""
        TBN18.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消19_Click(sender As Object, e As EventArgs) Handles BT取消19.Click
        TB一覧クラス19.Text = ""
        FILEN(19) = ""
        TBN19.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消20_Click(sender As Object, e As EventArgs) Handles BT取消20.Click
        TB一覧クラス20.Text = ""
        FILEN(20) = ""
        TBN20.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消21_Click(sender As Object, e As EventArgs) Handles BT取消21.Click
        TB一覧クラス21.Text = ""
        FILEN(21) = ""
        TBN21.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消22_Click(sender As Object, e As EventArgs) Handles BT取消22.Click
        TB一覧クラス22.Text = ""
        FILEN(22) = ""
        TBN22.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消23_Click(sender As Object, e As EventArgs) Handles BT取消23.Click
        TB一覧クラス23.Text = ""
        FILEN(23) = ""
        TBN23.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消24_Click(sender As Object, e As EventArgs) Handles BT取消24.Click
        TB一覧クラス24.Text = ""
        FILEN(24) = ""
        TBN24.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消25_Click(sender As Object, e As EventArgs) Handles BT取消25.Click
        TB一覧クラス25.Text = ""
        FILEN(25) = ""
        TBN25.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消26_Click(sender As Object, e As EventArgs) Handles BT取消26.Click
        TB一覧クラス26.Text = ""
        FILEN(26) = ""
        TBN26.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消27_Click(sender As Object, e As EventArgs) Handles BT取消27.Click
        TB一覧クラス27.Text = ""
        FILEN(27) = ""
        TBN27.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消28_Click(sender As Object, e As EventArgs) Handles BT取消28.Click
        TB一覧クラス28.Text = ""
        FILEN(28) = ""
        TBN28.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消29_Click(sender As Object, e As EventArgs) Handles BT取消29.Click
        TB一覧クラス29.Text = ""
        FILEN(29) = ""
        TBN29.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消30_Click(sender As Object, e As EventArgs) Handles BT取消30.Click
        TB一覧クラス30.Text = ""
        FILEN(30) = ""
        TBN30.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消31_Click(sender As Object, e As EventArgs) Handles BT取消31.Click
        TB一覧クラス31.Text = ""
        FILEN(31) = ""
        TBN31.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消32_Click(sender As Object, e As EventArgs) Handles BT取消32.Click
        TB一覧クラス32.Text = ""
        FILEN(32) = ""
        TBN32.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消33_Click(sender As Object, e As EventArgs) Handles BT取消33.Click
        TB一覧クラス33.Text = ""
        FILEN(33) = ""
        TBN33.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消34_Click(sender As Object, e As EventArgs) Handles BT取消34.Click
        TB一覧クラス34.Text = ""
        FILEN(34) = ""
        TBN34.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消35_Click(sender As Object, e As EventArgs) Handles BT取消35.Click
        TB一覧クラス35.Text = ""
        FILEN(35) = ""
        TBN35.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消36_Click(sender As Object, e As EventArgs) Handles BT取消36.Click
        TB一覧クラス36.Text = ""
        FILEN(36) = ""
        TBN36.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消37_Click(sender As Object, e As EventArgs) Handles BT取消37.Click
        TB一覧クラス37.Text = ""
        FILEN(37) = ""
        TBN37.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消38_Click(sender As Object, e As EventArgs) Handles BT取消38.Click
        TB一覧クラス38.Text = ""
        FILEN(38) = ""
        TBN38.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消39_Click(sender As Object, e As EventArgs) Handles BT取消39.Click
        TB一覧クラス39.Text = ""
        FILEN(39) = ""
        TBN39.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消40_Click(sender As Object, e As EventArgs) Handles BT取消40.Click
        TB一覧クラス40.Text = ""
        FILEN(40) = ""
        TBN40.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消41_Click(sender As Object, e As EventArgs) Handles BT取消41.Click
        TB一覧クラス41.Text = ""
        FILEN(41) = ""
        TBN41.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消42_Click(sender As Object, e As EventArgs) Handles BT取消42.Click
        TB一覧クラス42.Text = ""
        FILEN(42) = ""
        TBN42.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消43_Click(sender As Object, e As EventArgs) Handles BT取消43.Click
        TB一覧クラス43.Text = ""
        FILEN(43) = ""
        TBN43.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消44_Click(sender As Object, e As EventArgs) Handles BT取消44.Click
        TB一覧クラス44.Text = ""
        FILEN(44) = ""
        TBN44.Text = ""
        TORIKOMI()
    End Sub

    Private Sub BT取消45_Click(sender As Object, e As EventArgs) Handles BT取消45.Click
        TB一覧クラス45.Text = ""
        FILEN(45) = ""
        TBN45.Text = ""
        TORIKOMI()
    End Sub

    ''' <summary>
    ''' Each click moves to the next of seven background colours for the three panels, the three
    ''' sheet tabs and the six seal labels. mecolor runs 0-6 and wraps: from 6 the next click gives
    ''' 7, which is reset to 0, White.
    ''' </summary>
    Private Sub 画面TSL_Click(sender As Object, e As EventArgs) Handles 画面TSL.Click

        mecolor = mecolor + 1
        If mecolor > 6 Then mecolor = 0
        If mecolor = 0 Then

            Panel1.BackColor = Color.White
            Panel2.BackColor = Color.White
            Panel3.BackColor = Color.White

            Tab学籍.BackColor = Color.White
            Tab指導表.BackColor = Color.White
            Tab指導裏.BackColor = Color.White
            印鑑Lb9.BackColor = Color.White
            印鑑Lb10.BackColor = Color.White

            印鑑Lb19.BackColor = Color.White
            印鑑Lb20.BackColor = Color.White

            印鑑Lb29.BackColor = Color.White
            印鑑Lb30.BackColor = Color.White
        End If
        If mecolor = 1 Then

            Panel1.BackColor = Color.SteelBlue
            Panel2.BackColor = Color.SteelBlue
            Panel3.BackColor = Color.SteelBlue

            Tab学籍.BackColor = Color.SteelBlue
            Tab指導表.BackColor = Color.SteelBlue
            Tab指導裏.BackColor = Color.SteelBlue
            印鑑Lb9.BackColor = Color.SteelBlue
            印鑑Lb10.BackColor = Color.SteelBlue

            印鑑Lb19.BackColor = Color.SteelBlue
            印鑑Lb20.BackColor = Color.SteelBlue

            印鑑Lb29.BackColor = Color.SteelBlue
            印鑑Lb30.BackColor = Color.SteelBlue
        End If
        If mecolor = 2 Then

            Panel1.BackColor = Color.Linen
            Panel2.BackColor = Color.Linen
            Panel3.BackColor = Color.Linen

            Tab学籍.BackColor = Color.Linen
            Tab指導表.BackColor = Color.Linen
            Tab指導裏.BackColor = Color.Linen
            印鑑Lb9.BackColor = Color.Linen
            印鑑Lb10.BackColor = Color.Linen

            印鑑Lb19.BackColor = Color.Linen
            印鑑Lb20.BackColor = Color.Linen

            印鑑Lb29.BackColor = Color.Linen
            印鑑Lb30.BackColor = Color.Linen

        End If
        If mecolor = 3 Then

            Panel1.BackColor = Color.DarkSeaGreen
            Panel2.BackColor = Color.DarkSeaGreen
            Panel3.BackColor = Color.DarkSeaGreen

            Tab学籍.BackColor = Color.DarkSeaGreen
            Tab指導表.BackColor = Color.DarkSeaGreen
            Tab指導裏.BackColor = Color.DarkSeaGreen
            印鑑Lb9.BackColor = Color.DarkSeaGreen
            印鑑Lb10.BackColor = Color.DarkSeaGreen

            印鑑Lb19.BackColor = Color.DarkSeaGreen
            印鑑Lb20.BackColor = Color.DarkSeaGreen

            印鑑Lb29.BackColor = Color.DarkSeaGreen
            印鑑Lb30.BackColor = Color.DarkSeaGreen

        End If
        If mecolor = 4 Then

            Panel1.BackColor = Color.MediumAquamarine
            Panel2.BackColor = Color.MediumAquamarine
            Panel3.BackColor = Color.MediumAquamarine

            Tab学籍.BackColor = Color.MediumAquamarine
            Tab指導表.BackColor = Color.MediumAquamarine
            Tab指導裏.BackColor = Color.MediumAquamarine
            印鑑Lb9.BackColor = Color.MediumAquamarine
            印鑑Lb10.BackColor = Color.MediumAquamarine

            印鑑Lb19.BackColor = Color.MediumAquamarine
            印鑑Lb20.BackColor = Color.MediumAquamarine

            印鑑Lb29.BackColor = Color.MediumAquamarine
            印鑑Lb30.BackColor = Color.MediumAquamarine

        End If
        If mecolor = 5 Then

            Panel1.BackColor = Color.CornflowerBlue
            Panel2.BackColor = Color.CornflowerBlue
            Panel3.BackColor = Color.CornflowerBlue

            Tab学籍.BackColor = Color.CornflowerBlue
            Tab指導表.BackColor = Color.CornflowerBlue
            Tab指導裏.BackColor = Color.CornflowerBlue
            印鑑Lb9.BackColor = Color.CornflowerBlue
            印鑑Lb10.BackColor = Color.CornflowerBlue

            印鑑Lb19.BackColor = Color.CornflowerBlue
            印鑑Lb20.BackColor = Color.CornflowerBlue

            印鑑Lb29.BackColor = Color.CornflowerBlue
            印鑑Lb30.BackColor = Color.CornflowerBlue
        End If
        If mecolor = 6 Then

            Panel1.BackColor = Color.MediumSeaGreen
            Panel2.BackColor = Color.MediumSeaGreen
            Panel3.BackColor = Color.MediumSeaGreen

            Tab学籍.BackColor = Color.MediumSeaGreen
            Tab指導表.BackColor = Color.MediumSeaGreen
            Tab指導裏.BackColor = Color.MediumSeaGreen
            印鑑Lb9.BackColor = Color.MediumSeaGreen
            印鑑Lb10.BackColor = Color.MediumSeaGreen

            印鑑Lb19.BackColor = Color.MediumSeaGreen
            印鑑Lb20.BackColor = Color.MediumSeaGreen

            印鑑Lb29.BackColor = Color.MediumSeaGreen
            印鑑Lb30.BackColor = Color.MediumSeaGreen
        End If

    End Sub

    ''' <summary>
    ''' Leaving any of the six grids commits the edit in progress in all of them, so a typed value
    ''' reaches the cell's Value before a save reads it. 総合G is not in the list.
    ''' </summary>
    Private Sub 基本GC(sender As Object, e As EventArgs) Handles 基本G.MouseLeave, 成績1G.MouseLeave, 成績2G.MouseLeave, 成績3G.MouseLeave, 選択教科G.MouseLeave, 総合学習G.MouseLeave
        基本G.EndEdit()
        成績1G.EndEdit()
        成績2G.EndEdit()
        成績3G.EndEdit()
        総合学習G.EndEdit()
        選択教科G.EndEdit()
    End Sub

    ''' <summary>
    ''' The X field that column C of the grid on screen SW shows (5 基本G, 6-8 成績1-3G, 10 総合学習G,
    ''' 11 総合G), or 0 for none. The maps follow the column tables of MDIParent_Load.
    ''' </summary>
    Private Function 列の項目(ByVal SW As Integer, ByVal C As Integer) As Integer
        Select Case SW
            Case 5, 11
                ' Worked: column 1 gives X 2, 24 gives 25, 25 gives 27, 31 gives 36, 48 gives 54,
                ' 55 gives 63 and 85 gives 93. X 26, 33-35, 53 and 61-62 are therefore shown in no
                ' column.
                If C >= 1 And C <= 24 Then Return C + 1
                If C >= 25 And C <= 30 Then Return C + 2
                If C >= 31 And C <= 47 Then Return C + 5
                If C >= 48 And C <= 54 Then Return C + 6
                If C >= 55 And C <= 85 Then Return C + 8
                ' Only for 総合G, columns 86-223 are three runs of 46, one per year, mapped as
                ' 成績1-3G map their columns 4-49. Worked: 86 gives 101, 131 gives 146, 132 gives
                ' 201 and 223 gives 346.
                If SW = 11 And C >= 86 And C <= 223 Then Return ((C - 86) \ 46 + 1) * 100 + (C - 86) Mod 46 + 1
                ' Columns from 224 on reuse 総合学習G's map from its column 8: 224 gives 列の項目(10, 8) =
                ' 398. 総合G and 総合学習G therefore share those X fields, and saving either screen
                ' writes them.
                If SW = 11 And C >= 224 Then Return 列の項目(10, C - 216)
            Case 6, 7, 8
                ' For year grid n (SW 6-8 as n = 1-3), columns 1-2 give X 2n+2 and 2n+3, so 成績2G
                ' gives 6 and 7, the pair the import writes for year 2. Column 3 is X 2 on every
                ' year grid, and columns 4-49 give n*100+1 to n*100+46.
                If C = 1 Or C = 2 Then Return 2 * (SW - 5) + C + 1
                If C = 3 Then Return 2
                If C >= 4 And C <= 49 Then Return (SW - 5) * 100 + C - 3
            Case 10
                ' For 総合学習G, columns 1-6 give X 4-9 and 7 gives X 2. Columns 8-19 give 398-409,
                ' 20-22 give 95-97 and 23-61 give 410-448. Columns 62-64 give 449, 455 and 461 (a
                ' stride of 6), and 65-82 give 467-484.
                If C >= 1 And C <= 6 Then Return C + 3
                If C = 7 Then Return 2
                If C >= 8 And C <= 19 Then Return C + 390
                If C >= 20 And C <= 22 Then Return C + 75
                If C >= 23 And C <= 61 Then Return C + 387
                If C >= 62 And C <= 64 Then Return 449 + (C - 62) * 6
                If C >= 65 And C <= 82 Then Return C + 402
        End Select
        ' 0 means the column has no X field, and callers skip such columns. The callers' loops
        ' start at column 1, so column 0 is never asked for.
        Return 0
    End Function

    ''' <summary>
    ''' Screens without a grid, such as the sheets 2-4, give Nothing. 個人学籍SAVE and 編集_Click stop on
    ''' it, but 表LOAD uses the grid without a check, so it needs a screen number that has a grid.
    ''' </summary>
    Private Function 画面の表(ByVal SW As Integer) As DataGridView
        Select Case SW
            Case 5 : Return 基本G
            Case 6 : Return 成績1G
            Case 7 : Return 成績2G
            Case 8 : Return 成績3G
            Case 10 : Return 総合学習G
            Case 11 : Return 総合G
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The grid of the current screen into X, each row a student; ChrW(2) in a cell stands for a line
    ''' break.
    ''' </summary>
    Private Sub 個人学籍SAVE(ByVal E)
        ' The grid must have at least 1000 rows, because row R of X is grid row R-1 (X row 1 is
        ' grid row 0).
        Dim G As DataGridView = 画面の表(画面SW)
        If G Is Nothing Then Exit Sub
        ' EndEdit runs first, so a cell still being typed in is committed before its Value is
        ' read.
        G.EndEdit()
        For R As Integer = 1 To 1000
            Dim Row As DataGridViewRow = G.Rows(R - 1)
            For C As Integer = 1 To G.Columns.Count - 1
                Dim F As Integer = 列の項目(画面SW, C)
                ' Convert.ToString turns an empty cell (Nothing or DBNull) into "", so every
                ' mapped X field is overwritten, blanks included.
                If F > 0 Then X(R, F) = Convert.ToString(Row.Cells(C).Value).Replace(ChrW(2), vbCrLf)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The way back of 個人学籍SAVE: X into the grid of screen SW.
    ''' </summary>
    Private Sub 表LOAD(ByVal SW As Integer)
        ' G is used without a check, so SW must be one of the grid screens 5-8, 10 or 11.
        Dim G As DataGridView = 画面の表(SW)
        For R As Integer = 1 To 1000
            Dim Row As DataGridViewRow = G.Rows(R - 1)
            For C As Integer = 1 To G.Columns.Count - 1
                ' In the test below, & "" makes a Nothing in X read as "", and line breaks become
                ' ChrW(2), so the compare matches the form 個人学籍SAVE turns back into vbCrLf.
                Dim F As Integer = 列の項目(SW, C)
                ' Only changed cells are set: setting a cell costs far more than reading it.
                If F > 0 AndAlso Convert.ToString(Row.Cells(C).Value) <> (X(R, F) & "").Replace(vbCrLf, ChrW(2)) Then Row.Cells(C).Value = (X(R, F) & "").Replace(vbCrLf, ChrW(2))
            Next
        Next
    End Sub

    Private Sub 基本LOAD()
        表LOAD(5)
    End Sub

    ''' <summary>
    ''' Both SelectedIndexChanged and Click are handled, so choosing another tab with the mouse can
    ''' run 画面チェンジ twice, and the second run saves what the first just loaded and loads it again.
    ''' Clicking the tab already shown saves and reloads it.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl1.Click
        画面チェンジ(0)
    End Sub

    ''' <summary>
    ''' Saves the screen being left (not after a file is read, E = -1), sets 画面SW from the tab, loads
    ''' the new screen and shows the commands it uses.
    ''' </summary>
    Private Sub 画面チェンジ(ByVal E)
        ' Nothing runs before X exists or while no tab is selected.
        If X Is Nothing Or TabControl1.SelectedTab Is Nothing Then Exit Sub
        ' Screens 2-4 are saved by DATASAVE and 5-11 by 個人学籍SAVE, which returns at once for a
        ' screen number without a grid, such as 9.
        If E <> -1 Then
            If 画面SW >= 2 And 画面SW <= 4 Then DATASAVE(0)
            If 画面SW >= 5 And 画面SW <= 11 Then 個人学籍SAVE(0)
        End If
        ' A tab name not listed leaves 画面SW as it was, so the screen just saved is loaded back.
        Select Case TabControl1.SelectedTab.Name
            Case "Tab学籍" : 画面SW = 2
            Case "Tab指導表" : 画面SW = 3
            Case "Tab指導裏" : 画面SW = 4
            Case "Tab基本データ" : 画面SW = 5
            Case "Tab1年成績" : 画面SW = 6
            Case "Tab2年成績" : 画面SW = 7
            Case "Tab3年成績" : 画面SW = 8
            Case "Tab総合学習" : 画面SW = 10
            Case "Tab総合" : 画面SW = 11
        End Select
        ' Screens 4 and below are sheets filled by DATALOAD, and the rest are grids filled from X.
        ' The flag then shows print, preview and student selection only on sheets, and the
        ' clipboard buttons only on grids.
        Dim 個人 As Boolean = 画面SW <= 4
        If 個人 Then
            DATALOAD()
        Else
            表LOAD(画面SW)
        End If
        PrintB.Visible = 個人
        PrintTSMI.Visible = 個人
        PreviewB.Visible = 個人
        PreviewTSMI.Visible = 個人
        NUD2.Visible = 個人
        氏名2TB.Visible = 個人
        切取B.Visible = Not 個人
        コピB.Visible = Not 個人
        貼付B.Visible = Not 個人
        学級ﾌｧｲﾙ取込BT.Visible = 画面SW = 11
        学級編成BT.Visible = 画面SW = 11
        新学級ﾌｧｲﾙ作成BT.Visible = 画面SW = 11
        ' The title is rebuilt from FileName2 on every change.
        Me.Text = "指導要録 － " & FileName2
    End Sub

    ''' <summary>
    ''' Cut, copy, paste, delete and undo. In a box being typed in (a cell being edited too) they act
    ''' on its text; else on the selected cells of the grid of the screen on view. Cells go to the
    ''' clipboard as lines of tab-separated values. Before a cut, paste or delete the cells it
    ''' changes are kept in MODO (column, row), with MODOX/MODOY the first column and row and
    ''' MODOH/MODOV the columns and rows, for 元戻.
    ''' </summary>
    Private Sub 編集_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 切取B.Click, コピB.Click, 貼付B.Click, 元戻ToolStripMenuItem.Click, 切り取りToolStripMenuItem.Click, コピーToolStripMenuItem.Click, 貼り付けToolStripMenuItem.Click, 削除ToolStripMenuItem.Click
        Dim G As DataGridView
        Dim TB As TextBoxBase
        Dim C0, C1, R0, R1 As Integer
        Dim STR As String = ""
        Dim GYO() As String
        ' Only the three toolbar buttons act on a focused text box; the menu items always take the
        ' grid path below.
        If TypeOf ActiveControl Is TextBoxBase And (sender Is 切取B Or sender Is コピB Or sender Is 貼付B) Then
            TB = ActiveControl
            If sender Is 切取B Then TB.Cut()
            If sender Is コピB Then TB.Copy()
            If sender Is 貼付B Then TB.Paste()
            Exit Sub
        End If
        G = 画面の表(画面SW)
        If G Is Nothing Then Exit Sub
        ' A cell in edit mode is committed first, so its typed text is part of what is copied, cut
        ' or replaced.
        If G.IsCurrentCellInEditMode Then G.EndEdit()

        If sender Is 元戻ToolStripMenuItem Then
            ' Undo applies only to the grid whose Name was stored with the last change. The block
            ' is written back without recording a new undo, so repeating undo writes the same
            ' values again.
            If G.Name <> MODO(0, 0) Then Exit Sub
            For C0 = MODOX To MODOX + MODOH - 1
                For R0 = MODOY To MODOY + MODOV - 1
                    G.Item(C0, R0).Value = MODO(C0 + 1, R0 + 1)
                Next
            Next
            Exit Sub
        End If

        If sender Is 貼付B Or sender Is 貼り付けToolStripMenuItem Then
            ' A paste needs a current cell and text on the clipboard.
            If G.CurrentCell Is Nothing Or Not Clipboard.ContainsText Then Exit Sub
            ' Trailing CR and LF are trimmed so that the final line break does not add an empty
            ' row. Lines are split on CRLF or on a bare LF.
            GYO = Clipboard.GetText.TrimEnd(vbCr, vbLf).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            ' The paste starts at the top-left of the current cell and all the selected cells.
            C0 = G.CurrentCell.ColumnIndex : R0 = G.CurrentCell.RowIndex
            For Each C As DataGridViewCell In G.SelectedCells
                C0 = Math.Min(C0, C.ColumnIndex) : R0 = Math.Min(R0, C.RowIndex)
            Next
            ' Worked: with the start at (2,5) and clipboard "a<TAB>b<CRLF>c<CRLF>", the lines are
            ' "a<TAB>b" and "c". R1 = min(5+2, RowCount)-1 = 6 and C1 = min(2+2, ColumnCount)-1 =
            ' 3. Cell (3,6) has no value in "c" and keeps its content. Rows and columns past the
            ' edge of the grid are dropped.
            C1 = C0 : R1 = Math.Min(R0 + GYO.Length, G.RowCount) - 1
            For Each STR In GYO
                C1 = Math.Max(C1, Math.Min(C0 + STR.Split(vbTab).Length, G.ColumnCount) - 1)
            Next
        Else
            If G.SelectedCells.Count = 0 Then Exit Sub
            ' Starting C0/R0 at the counts and C1/R1 at -1 lets the Min/Max loop find the bounding
            ' box of the selection.
            C0 = G.ColumnCount : R0 = G.RowCount : C1 = -1 : R1 = -1
            For Each C As DataGridViewCell In G.SelectedCells
                C0 = Math.Min(C0, C.ColumnIndex) : R0 = Math.Min(R0, C.RowIndex)
                C1 = Math.Max(C1, C.ColumnIndex) : R1 = Math.Max(R1, C.RowIndex)
            Next
        End If

        If sender Is コピB Or sender Is コピーToolStripMenuItem Or sender Is 切取B Or sender Is 切り取りToolStripMenuItem Then
            ' The whole bounding box is written, with unselected cells inside it as empty text, so
            ' the tabs and line breaks keep its shape for a later paste. Every line, the last
            ' included, ends with CRLF.
            For R = R0 To R1
                For C = C0 To C1
                    If G.Item(C, R).Selected Then STR &= G.Item(C, R).Value & ""
                    If C < C1 Then STR &= vbTab
                Next
                STR &= vbCrLf
            Next
            Clipboard.SetText(STR)
            ' Copy ends here; cut goes on to record undo and clear cells.
            If sender Is コピB Or sender Is コピーToolStripMenuItem Then Exit Sub
        End If

        ' The whole box is kept for undo, unselected cells too, at MODO(C+1, R+1), which leaves
        ' index 0 for the grid name.
        MODO(0, 0) = G.Name : MODOX = C0 : MODOY = R0 : MODOH = C1 - C0 + 1 : MODOV = R1 - R0 + 1
        For C = C0 To C1
            For R = R0 To R1
                MODO(C + 1, R + 1) = G.Item(C, R).Value & ""
                If sender Is 貼付B Or sender Is 貼り付けToolStripMenuItem Then
                    STR = ""
                    ' A cell gets a value only if its line has that many tab fields. Read-only
                    ' cells are not written, but they are still recorded for undo.
                    If R - R0 < GYO.Length AndAlso C - C0 < GYO(R - R0).Split(vbTab).Length Then
                        STR = GYO(R - R0).Split(vbTab)(C - C0)
                        If Not G.Item(C, R).ReadOnly Then G.Item(C, R).Value = STR
                    End If
                ElseIf G.Item(C, R).Selected And Not G.Item(C, R).ReadOnly Then
                    G.Item(C, R).Value = ""
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The three 外枠 boxes move together: checking or clearing one sets the other two. Setting
    ''' Checked to the value it already has raises no CheckedChanged, so the chain stops once all
    ''' three agree.
    ''' </summary>
    Private Sub c101(sender As Object, e As EventArgs) Handles 印刷外枠CHB.CheckedChanged
        If 印刷外枠CHB.Checked = True Then
            印刷外枠2CHB.Checked = True
            印刷外枠3CHB.Checked = True
        End If
        If 印刷外枠CHB.Checked = False Then
            印刷外枠2CHB.Checked = False
            印刷外枠3CHB.Checked = False
        End If
    End Sub
    Private Sub c102(sender As Object, e As EventArgs) Handles 印刷外枠2CHB.CheckedChanged
        If 印刷外枠2CHB.Checked = True Then
            印刷外枠CHB.Checked = True
            印刷外枠3CHB.Checked = True
        End If
        If 印刷外枠2CHB.Checked = False Then
            印刷外枠CHB.Checked = False
            印刷外枠3CHB.Checked = False
        End If
    End Sub
    Private Sub c103(sender As Object, e As EventArgs) Handles 印刷外枠3CHB.CheckedChanged
        If 印刷外枠3CHB.Checked = True Then
            印刷外枠CHB.Checked = True
            印刷外枠2CHB.Checked = True
        End If
        If 印刷外枠3CHB.Checked = False Then
            印刷外枠CHB.Checked = False
            印刷外枠2CHB.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The two 生徒名 boxes are kept equal in the same way.
    ''' </summary>
    Private Sub c1015(sender As Object, e As EventArgs) Handles 印刷生徒名CHB.CheckedChanged
        If 印刷生徒名CHB.Checked = True Then
            印刷生徒名2CHB.Checked = True
        End If
        If 印刷生徒名CHB.Checked = False Then
            印刷生徒名2CHB.Checked = False
        End If
    End Sub
    Private Sub c1016(sender As Object, e As EventArgs) Handles 印刷生徒名2CHB.CheckedChanged
        If 印刷生徒名2CHB.Checked = True Then
            印刷生徒名CHB.Checked = True
        End If
        If 印刷生徒名2CHB.Checked = False Then
            印刷生徒名CHB.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Picks the image of one of the six seals; the name, the label or the picture of a seal opens the
    ''' file dialog. A size below 3 becomes 10, as on the application sheet.
    ''' </summary>
    Private Sub 印鑑TB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑校１年TB.Click, 印鑑Lb1.Click, 印鑑校１年PB.Click, 印鑑担１年TB.Click, 印鑑Lb5.Click, 印鑑担１年PB.Click, 印鑑校２年TB.Click, 印鑑Lb11.Click, 印鑑校２年PB.Click, 印鑑担２年TB.Click, 印鑑Lb15.Click, 印鑑担２年PB.Click, 印鑑校３年TB.Click, 印鑑Lb21.Click, 印鑑校３年PB.Click, 印鑑担３年TB.Click, 印鑑Lb25.Click, 印鑑担３年PB.Click
        ' Cancelling the dialog changes nothing, and any file name is accepted.
        Dim SFDialog1_csv As New OpenFileDialog
        SFDialog1_csv.Filter = "印鑑画像のファイル (*.*)|*.*"
        If SFDialog1_csv.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' Each seal answers to its name box, its label and its picture. The final Else takes the
        ' 3年担 seal, the only group left among the handled senders.
        If sender Is 印鑑校１年TB Or sender Is 印鑑Lb1 Or sender Is 印鑑校１年PB Then
            ' The name, the box text and the call to 印鑑表示111 happen for every file picked. In the
            ' one-line If after them, every colon-joined statement depends on the test, so the
            ' size box is rewritten only when the size is reset. Worked: a blank size gives Val 0,
            ' which is below 3, so it becomes 10.
            IMGNAME1 = SFDialog1_csv.FileName : 印鑑校１年TB.Text = IMGNAME1 : 印鑑表示111()
            If Val(IMGBIG1) < 3 Then IMGBIG1 = 10 : 印鑑校サイズ１年TB.Text = IMGBIG1
        ElseIf sender Is 印鑑担１年TB Or sender Is 印鑑Lb5 Or sender Is 印鑑担１年PB Then
            IMGNAME2 = SFDialog1_csv.FileName : 印鑑担１年TB.Text = IMGNAME2 : 印鑑表示211()
            If Val(IMGBIG2) < 3 Then IMGBIG2 = 10 : 印鑑担サイズ１年TB.Text = IMGBIG2
        ElseIf sender Is 印鑑校２年TB Or sender Is 印鑑Lb11 Or sender Is 印鑑校２年PB Then
            IMGNAME3 = SFDialog1_csv.FileName : 印鑑校２年TB.Text = IMGNAME3 : 印鑑表示112()
            If Val(IMGBIG3) < 3 Then IMGBIG3 = 10 : 印鑑校サイズ２年TB.Text = IMGBIG3
        ElseIf sender Is 印鑑担２年TB Or sender Is 印鑑Lb15 Or sender Is 印鑑担２年PB Then
            IMGNAME4 = SFDialog1_csv.FileName : 印鑑担２年TB.Text = IMGNAME4 : 印鑑表示212()
            If Val(IMGBIG4) < 3 Then IMGBIG4 = 10 : 印鑑担サイズ２年TB.Text = IMGBIG4
        ElseIf sender Is 印鑑校３年TB Or sender Is 印鑑Lb21 Or sender Is 印鑑校３年PB Then
            IMGNAME5 = SFDialog1_csv.FileName : 印鑑校３年TB.Text = IMGNAME5 : 印鑑表示113()
            If Val(IMGBIG5) < 3 Then IMGBIG5 = 10 : 印鑑校サイズ３年TB.Text = IMGBIG5
        Else
            IMGNAME6 = SFDialog1_csv.FileName : 印鑑担３年TB.Text = IMGNAME6 : 印鑑表示213()
            If Val(IMGBIG6) < 3 Then IMGBIG6 = 10 : 印鑑担サイズ３年TB.Text = IMGBIG6
        End If
        情報保管()
    End Sub

    ''' <summary>
    ''' Each 印削 button clears its seal's name, box and picture. In these one-line Ifs all three
    ''' statements after Then depend on the sender test, and 情報保管 then runs whichever button was
    ''' pressed.
    ''' </summary>
    Private Sub 印削BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印削校１年BT.Click, 印削担１年BT.Click, 印削校２年BT.Click, 印削担２年BT.Click, 印削校３年BT.Click, 印削担３年BT.Click
        If sender Is 印削校１年BT Then IMGNAME1 = "" : 印鑑校１年TB.Text = "" : 印鑑校１年PB.Image = Nothing
        If sender Is 印削担１年BT Then IMGNAME2 = "" : 印鑑担１年TB.Text = "" : 印鑑担１年PB.Image = Nothing
        If sender Is 印削校２年BT Then IMGNAME3 = "" : 印鑑校２年TB.Text = "" : 印鑑校２年PB.Image = Nothing
        If sender Is 印削担２年BT Then IMGNAME4 = "" : 印鑑担２年TB.Text = "" : 印鑑担２年PB.Image = Nothing
        If sender Is 印削校３年BT Then IMGNAME5 = "" : 印鑑校３年TB.Text = "" : 印鑑校３年PB.Image = Nothing
        If sender Is 印削担３年BT Then IMGNAME6 = "" : 印鑑担３年TB.Text = "" : 印鑑担３年PB.Image = Nothing
        情報保管()
    End Sub

    ''' <summary>
    ''' A typed size or offset is kept at once; the spinner beside an offset box follows the text.
    ''' </summary>
    Private Sub 位置TB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 上下TB.KeyUp, 左右TB.KeyUp, 上下TB2.KeyUp, 左右TB2.KeyUp, 上下TB3.KeyUp, 左右TB3.KeyUp, 印鑑校サイズ１年TB.KeyUp, 印鑑校左右１年TB.KeyUp, 印鑑校上下１年TB.KeyUp, 印鑑担サイズ１年TB.KeyUp, 印鑑担左右１年TB.KeyUp, 印鑑担上下１年TB.KeyUp, 印鑑校サイズ２年TB.KeyUp, 印鑑校左右２年TB.KeyUp, 印鑑校上下２年TB.KeyUp, 印鑑担サイズ２年TB.KeyUp, 印鑑担左右２年TB.KeyUp, 印鑑担上下２年TB.KeyUp, 印鑑校サイズ３年TB.KeyUp, 印鑑校左右３年TB.KeyUp, 印鑑校上下３年TB.KeyUp, 印鑑担サイズ３年TB.KeyUp, 印鑑担左右３年TB.KeyUp, 印鑑担上下３年TB.KeyUp
        ' The spinner is found by name, searching all nested controls: 上下TB2 becomes 上下Num2, and
        ' 印鑑校左右１年TB becomes 印鑑校左右１年Num. No match leaves N empty.
        Dim N() As Control = Me.Controls.Find(sender.Name.Replace("TB", "Num"), True)
        ' On Error Resume Next covers a value outside the spinner's range or a match that is not a
        ' NumericUpDown. In either case the spinner keeps its value and the method goes on.
        On Error Resume Next
        ' Changing the spinner raises 位置Num_ValueChanged, which leaves the typed text alone as
        ' long as its Val equals the new value.
        If N.Length > 0 Then CType(N(0), NumericUpDown).Value = Val(sender.Text)
        On Error GoTo 0
        ' All eighteen seal settings are copied from their boxes on every key, whichever box was
        ' typed in, and are then kept by 情報保管.
        IMGBIG1 = 印鑑校サイズ１年TB.Text : IMGSAYUU1 = 印鑑校左右１年TB.Text : IMGUESITA1 = 印鑑校上下１年TB.Text
        IMGBIG2 = 印鑑担サイズ１年TB.Text : IMGSAYUU2 = 印鑑担左右１年TB.Text : IMGUESITA2 = 印鑑担上下１年TB.Text
        IMGBIG3 = 印鑑校サイズ２年TB.Text : IMGSAYUU3 = 印鑑校左右２年TB.Text : IMGUESITA3 = 印鑑校上下２年TB.Text
        IMGBIG4 = 印鑑担サイズ２年TB.Text : IMGSAYUU4 = 印鑑担左右２年TB.Text : IMGUESITA4 = 印鑑担上下２年TB.Text
        IMGBIG5 = 印鑑校サイズ３年TB.Text : IMGSAYUU5 = 印鑑校左右３年TB.Text : IMGUESITA5 = 印鑑校上下３年TB.Text
        IMGBIG6 = 印鑑担サイズ３年TB.Text : IMGSAYUU6 = 印鑑担左右３年TB.Text : IMGUESITA6 = 印鑑担上下３年TB.Text
        情報保管()
    End Sub

    ''' <summary>
    ''' A spinner writes its value into the box beside it (上下Num into 上下TB ...), which print reads.
    ''' </summary>
    Private Sub 位置Num_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 上下Num.ValueChanged, 左右Num.ValueChanged, 上下Num2.ValueChanged, 左右Num2.ValueChanged, 上下Num3.ValueChanged, 左右Num3.ValueChanged, 印鑑校左右１年Num.ValueChanged, 印鑑校上下１年Num.ValueChanged, 印鑑担左右１年Num.ValueChanged, 印鑑担上下１年Num.ValueChanged, 印鑑校左右２年Num.ValueChanged, 印鑑校上下２年Num.ValueChanged, 印鑑担左右２年Num.ValueChanged, 印鑑担上下２年Num.ValueChanged, 印鑑校左右３年Num.ValueChanged, 印鑑校上下３年Num.ValueChanged, 印鑑担左右３年Num.ValueChanged, 印鑑担上下３年Num.ValueChanged
        ' The lookup is the reverse of the one in 位置TB_KeyUp: 上下Num becomes 上下TB.
        Dim T() As Control = Me.Controls.Find(sender.Name.Replace("Num", "TB"), True)
        ' The text is rewritten only when its Val differs, so a value typed as 1 is not
        ' reformatted while the user types. A change made with the arrows writes one decimal, such
        ' as "2.5" for 2.5 and "3.0" for 3.
        If T.Length > 0 AndAlso Val(T(0).Text) <> sender.Value Then T(0).Text = Format(sender.Value, "0.0")
    End Sub

    ''' <summary>
    ''' The choice of 表 only (0) or 表 and 裏 together (1) is 印刷選択SW, which print reads.
    ''' </summary>
    Private Sub 印刷選択BT_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 印刷選択BT.SelectedIndexChanged
        印刷選択SW = 印刷選択BT.SelectedIndex
    End Sub

    ''' <summary>
    ''' A print size chosen for the student on view goes into his codes at once, as DATALOAD reads
    ''' them: X545-547 for 表 of years 1-3, first character from RBT17/18, 27/28, 37/38, second from
    ''' RBT71/72, 73/74, 75/76; X548-550 for 裏 of years 1-3 from RBT47-410, 57-510, 67-610. Only the
    ''' character of the group that changed is written, so DATALOAD, setting the groups one by one,
    ''' reads back what it wrote.
    ''' </summary>
    Private Sub RBT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBT17.CheckedChanged, RBT18.CheckedChanged, RBT27.CheckedChanged, RBT28.CheckedChanged, RBT37.CheckedChanged, RBT38.CheckedChanged, RBT71.CheckedChanged, RBT72.CheckedChanged, RBT73.CheckedChanged, RBT74.CheckedChanged, RBT75.CheckedChanged, RBT76.CheckedChanged, RBT47.CheckedChanged, RBT48.CheckedChanged, RBT49.CheckedChanged, RBT410.CheckedChanged, RBT57.CheckedChanged, RBT58.CheckedChanged, RBT59.CheckedChanged, RBT510.CheckedChanged, RBT67.CheckedChanged, RBT68.CheckedChanged, RBT69.CheckedChanged, RBT610.CheckedChanged
        ' Each change raises CheckedChanged on both the button cleared and the button set, and
        ' only the one set writes. With KN below 1 or no X, nothing is kept.
        If KN < 1 Or X Is Nothing Or Not sender.Checked Then Exit Sub
        ' N is the name after "RBT": RBT17 gives "17", and RBT410 gives "410".
        Dim N As String = sender.Name.Substring(3)
        Dim F As Integer
        Select Case N.Substring(0, 1)
            ' Groups 1-3 set the first character of X545-547 and keep the second. Worked: RBT28
            ' with X546 = "78" gives "88". With X546 empty, Mid gives "" and the result is "8".
            Case "1", "2", "3"
                F = 544 + Val(N.Substring(0, 1))
                X(KN, F) = N.Substring(1) & Mid(X(KN, F), 2, 1)
            ' Group 7 pairs buttons 1/2, 3/4 and 5/6 onto X545, 546 and 547, with odd giving "7"
            ' and even "8", and keeps the first character. Worked: RBT74 gives (4+1)\2 = 2, so F =
            ' 546 and the character is "8"; RBT75 gives F = 547 and "7".
            Case "7"
                F = 544 + (Val(N.Substring(1)) + 1) \ 2
                X(KN, F) = Mid(X(KN, F), 1, 1) & IIf(Val(N.Substring(1)) Mod 2 = 1, "7", "8")
            ' Groups 4-6 replace the whole field with the rest of the name: RBT47 sets X548 to
            ' "7", and RBT510 sets X549 to "10".
            Case Else
                X(KN, 544 + Val(N.Substring(0, 1))) = N.Substring(1)
        End Select
    End Sub
End Class
