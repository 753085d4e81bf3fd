Imports System.IO


Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form


    Private Sub 活動項目取込BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 活動項目取込BT.Click
        Dim openDialog1 As New OpenFileDialog()
        openDialog1.Title = "学習活動・観点　項目保存用ファイルを開く"
        openDialog1.Filter = "ファイル (*.活動|*.活動"

        If openDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim FileName As String = openDialog1.FileName
            Dim sr As System.IO.StreamReader = Nothing
            On Error Resume Next
            sr = New IO.StreamReader(FileName, System.Text.Encoding.Default)
            ' Reads exactly 13 lines into 様子(1..13), so 様子 must already hold at least 14 slots.
            ' With On Error Resume Next, a file that fails to open, or lines that run out, leaves
            ' entries unchanged or Nothing with no message.
            For I = 1 To 13
                様子(I) = sr.ReadLine
            Next I
            sr.Close()
            sr.Dispose()
            On Error GoTo 0
            観点様子表示()
        End If
    End Sub

    Private Sub 校是11TB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学校名1TB.Leave, 学年1TB.Leave, 学年2TB.Leave, 校長1TB.Leave, 修了年TB.Leave, 修了月TB.Leave, 修了日TB.Leave, 学校名2TB.Leave, 校長2TB.Leave, 校是11TB.Leave, 校是12TB.Leave, 校是21TB.Leave, 校是22TB.Leave, 校是31TB.Leave, 校是32TB.Leave, 年度TB.Leave
        ' Any edited field sets 保存済みSW = 1. Clearing Modified stops a later Leave with no edits
        ' from flagging again.
        If 年度TB.Modified = True Or 学校名1TB.Modified = True Or 学年1TB.Modified = True Or 校長1TB.Modified = True Or 学年2TB.Modified = True Or 修了年TB.Modified = True Or 修了月TB.Modified = True Or 修了日TB.Modified = True Or 学校名2TB.Modified = True Or 校長2TB.Modified = True Or 校是11TB.Modified = True Or 校是12TB.Modified = True Or 校是21TB.Modified = True Or 校是22TB.Modified = True Or 校是31TB.Modified = True Or 校是32TB.Modified = True Then
            保存済みSW = 1 : 年度TB.Modified = False : 学校名1TB.Modified = False : 学年1TB.Modified = False : 校長1TB.Modified = False : 学年2TB.Modified = False : 修了年TB.Modified = False : 修了月TB.Modified = False : 修了日TB.Modified = False : 学校名2TB.Modified = False : 校長2TB.Modified = False : 校是11TB.Modified = False : 校是12TB.Modified = False : 校是21TB.Modified = False : 校是22TB.Modified = False : 校是31TB.Modified = False : 校是32TB.Modified = False : 校是11TB.Modified = False
        End If
    End Sub

    Private Sub 校是ｻﾝﾌﾟﾙBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 校是ｻﾝﾌﾟﾙBT.Click
        ' Sample mottos are filled in only for 見本中. Any other school gets the message and nothing
        ' changes.
        If Menuu.出荷中学名称 = "見本中" Then
        Else
            MsgBox("現在設定されていません。カスタマイズ設定になります。", , "確認")
            Exit Sub
        End If
        保存済みSW = 1
        校是11TB.Text = "思いやりのある生徒"
        校是21TB.Text = "自主的に学ぶ生徒"
        校是31TB.Text = "体を鍛える生徒"
    End Sub

    Private Sub 切貼印刷Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切貼印刷Preview.Click
        DBPrintDocument2.DefaultPageSettings.Landscape = True
        Dim PrintDocument2_PaperSize As System.Drawing.Printing.PaperSize
        Dim counter As Integer
        Dim Tyousei As String
        Dim pkind As System.Drawing.Printing.PaperKind
        pkind = System.Drawing.Printing.PaperKind.A3
        Dim kako As Boolean = False
        ' Picks A3 from the printer's own size list. A printer with no A3 entry keeps its default
        ' size.
        For Each PrintDocument2_PaperSize In DBPrintDocument2.PrinterSettings.PaperSizes
            If PrintDocument2_PaperSize.Kind = pkind Then
                DBPrintDocument2.DefaultPageSettings.PaperSize = PrintDocument2_PaperSize
                kako = True
            End If
        Next
        Dim result As DialogResult = Nothing
        Do
            result = PageSetupDialog2.ShowDialog()
            If result = DialogResult.Cancel Then
                Exit Sub
            End If
            Tyousei = DBPrintPreviewDialog2.Document.DefaultPageSettings.PaperSize.PaperName
            'プレビューのままではNG
            If Tyousei = "custom" Then
                DBPrintPreviewDialog2.Document.DefaultPageSettings.PaperSize.PaperName = "A3"
                Tyousei = "A3"
            End If
            'A3以外は再度指定
            If Mid(Tyousei, 1, 2) <> "A3" Then
                MessageBox.Show("A3サイズに指定し直してください", " ", _
                    MessageBoxButtons.OK)
            Else
                Exit Do
            End If
        Loop
        DBPrintPreviewDialog2.Document = DBPrintDocument2
        DBPrintPreviewDialog2.StartPosition = FormStartPosition.CenterScreen
        DBPrintPreviewDialog2.Width = 800
        DBPrintPreviewDialog2.Height = 700
        印刷位置LOAD2(1)

        COUNTNIN = 0 : PAGE = 1 : クラスNO = ""

        ' Scans rows 1000 down to 1, skipping column 1, for the last row with any character other
        ' than a half-width space, a full-width space, CR or LF. ENDP becomes that row. Setting I
        ' = 700 and J = 1 makes both loops end on their next step. If no row qualifies, ENDP keeps
        ' its earlier value.
        For J = 1000 To 1 Step -1
            For I = 1 To 700
                If X(J, I) = "" Or I = 1 Then Continue For
                For L As Integer = 0 To X(J, I).Length - 1
                    Dim MM As String = X(J, I).Substring(L, 1)
                    If MM <> " " And MM <> "　" And Asc(MM) <> 13 And Asc(MM) <> 10 Then
                        ENDP = J : I = 700 : J = 1 : Exit For
                    End If
                Next L
            Next I
        Next J

        SUPERSW = 1 : SUPERSW2 = 0 : POIP = 0
        DBPrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub 印刷位置LOAD2(ByVal omourasw)
        DATASAVE(0) : 個人学籍SAVE(0)
        If 画面SW = 2 Then DBPrintDocument2.DocumentName = ""

        If 画面SW = 3 Then DBPrintDocument2.DocumentName = ""

        If 画面SW = 4 Then DBPrintDocument2.DocumentName = ""

        If 画面SW = 6 Then DBPrintDocument2.DocumentName = "１学期成績切貼用個人単票"

        If 画面SW = 7 Then DBPrintDocument2.DocumentName = "２学期成績切貼用個人単票"

        If 画面SW = 8 Then DBPrintDocument2.DocumentName = "３学期成績切貼用個人単票"

        If 画面SW = 9 Then DBPrintDocument2.DocumentName = "学年成績切貼用個人単票"

        If omourasw = 1 Then
            PageSetupDialog2.AllowPaper = True
            PageSetupDialog2.AllowOrientation = True
            PageSetupDialog2.AllowMargins = True
        End If

        If omourasw = 1 Then
            PrintDialog2.AllowSelection = True
        End If
        DBPrintDocument2.DefaultPageSettings.Landscape = True

    End Sub

    Private Sub 切貼印刷B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切貼印刷B.Click
        PRIN2()
    End Sub
    Private Sub PRIN2()

        Dim OKT As DialogResult
        印刷位置LOAD2(1)
        PrintDialog2.Document = DBPrintDocument2
        BAIRITU2 = 100
        Dim PrintDocument2_PaperSize As System.Drawing.Printing.PaperSize
        Dim pkind As System.Drawing.Printing.PaperKind
        pkind = System.Drawing.Printing.PaperKind.A3
        Dim kako As Boolean = False
        For Each PrintDocument2_PaperSize In DBPrintDocument2.PrinterSettings.PaperSizes
            If PrintDocument2_PaperSize.Kind = pkind Then
                DBPrintDocument2.DefaultPageSettings.PaperSize = PrintDocument2_PaperSize
                kako = True
            End If
        Next
        OKT = PrintDialog2.ShowDialog()
        If OKT = DialogResult.OK Then
            PageSetupDialog2.Document = DBPrintDocument2
            Dim counter As Integer
            Dim Tyousei As String
            Do
                OKT = PageSetupDialog2.ShowDialog()
                If OKT = DialogResult.OK Then
                    Tyousei = PrintDialog2.Document.DefaultPageSettings.PaperSize.PaperName
                    'プレビューのままではNG
                    If Tyousei = "custom" Then
                        PrintDialog2.Document.DefaultPageSettings.PaperSize.PaperName = "A3"
                        Tyousei = "A3"
                    End If
                    'A3以外は再度指定
                    If Mid(Tyousei, 1, 2) <> "A3" Then
                        MessageBox.Show("A3サイズに指定し直してください", " ", _
                            MessageBoxButtons.OK)
                    Else
                        Exit Do
                    End If
                Else
                    Exit Sub
                End If
            Loop

            STAP = PrintDialog2.PrinterSettings.FromPage
            ENDP = PrintDialog2.PrinterSettings.ToPage
            POIP = PrintDialog2.PrinterSettings.PrintRange

            ' PrintRange values: 1 is Selection and 4194304 is CurrentPage, and both stop at KN. 0
            ' is AllPages, which scans for the last filled row. 2 is SomePages, which needs both
            ' page numbers above zero.
            If POIP = 4194304 Or POIP = 1 Then
                KNN = KN : ENDP = KNN
            ElseIf POIP = 0 Then
                For J = 1000 To 1 Step -1
                    For I = 1 To 700
                        If X(J, I) = "" Or I = 1 Then Continue For
                        For L As Integer = 0 To X(J, I).Length - 1
                            Dim MM As String = X(J, I).Substring(L, 1)
                            If MM <> " " And MM <> "　" And Asc(MM) <> 13 And Asc(MM) <> 10 Then
                                ENDP = J : I = 700 : J = 1 : Exit For
                            End If
                        Next L
                    Next I
                Next J
                Dim YO As String
                YO = InputBox("全員の印刷人数を変更する場合は" & vbCrLf & _
                         "その人数を入力して下さい。", "全員の印刷人数の確認", Str(ENDP))
                ' A blank entry or Cancel gives Val = 0, and printing is aborted.
                ENDP = Val(YO) : If ENDP = 0 Then Exit Sub
                KNN = 1

            ElseIf STAP > 0 And ENDP > 0 And POIP = 2 Then
                KNN = STAP
            Else
                Exit Sub
            End If
            COUNTNIN = 0 : PAGE = 1 : クラスNO = ""
            ' POIP is cleared so the POIP = 2 branch in PrintPage does not stop after the first
            ' page.
            SUPERSW = 0 : SUPERSW2 = 0 : POIP = 0
            DBPrintDocument2.Print()
        End If

        Exit Sub
    End Sub

    Private Sub DBPrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DBPrintDocument2.PrintPage

        DBPrintDocument2.DefaultPageSettings.Landscape = True
        Dim N, I50 As Integer, HIGHT As Integer, Pvs, Pvs2 As String, OJS, OJS2, OJS3 As String
        Dim A, B, C, D, E1, G, H, L, F, J2 As Single, K() As Integer
        Dim IKKA(), DXX(), DYY() As Integer
        Dim Y, Z, ZZ As Single
        Dim UW

        Dim 印刷プレビューW As Integer

        'プレビュー画面かの判定
        If DBPrintDocument2.PrintController.IsPreview = True Then
            印刷プレビューW = 1
        Else
            印刷プレビューW = 0
        End If

        MAGX = 0 : MAGY = 0 : OJS = "" : OJS2 = "" : OJS3 = "" : I2800 = 2590

        ReDim IKKA(50), DYY(50), DXX(50)

        ' Demo mode allows the preview but blocks printing to paper.
        If Menuu.通知DEMO = 1 And 印刷プレビューW = 0 Then
            MsgBox("メニュー画面において" & vbCr & "通達されたパスワードを登録しないと印刷できません")
            Exit Sub
        End If

        BAIRITU = 1 : L300 = 0

        If 学年1TB.Text <> "" Then
            学年1TB.Text = 学年1TB.Text.TrimEnd
        End If
        ' For example, 左右TB2 = 5 gives MAGX = -50 + 50 / 2.54, about -30.3, stored as -30. 上下TB2 =
        ' 5 gives I2800 = 2730.
        I2800 = 2780 - Val(上下TB2.Text) * 10
        MAGX = -50 + Val(左右TB2.Text) * 10 / 2.54

        IKKA(3) = 20 : DYY(3) = 0 : IKKA(4) = 490 : DYY(4) = 100 '縮小率万が一提示と異なっても対応
        IKKA(30) = 0
        DYY(30) = 1680

        'Y座標の調整 

        For I = 1 To 50
            ' The arrays are Integer, so each value is rounded: 20 becomes 28, 490 becomes 691,
            ' 100 becomes 141 and 1680 becomes 2369.
            IKKA(I) = IKKA(I) * 1.41
            DYY(I) = DYY(I) * 1.41
        Next I
        A = IKKA(3) : G = DYY(30)
        C = IKKA(3) + (IKKA(4) - IKKA(3)) / 4
        F = DYY(4)
        ' With the defaults, A = 28, F = 141, G = 141 + 2410 = 2551 and C = 28 + 180 = 208. The
        ' cut sizes 18 and 241 give the same C and G.
        G = F + 2410 : C = A + 180

        If Val(横切寸法) > 0 Then
            C = A + Val(横切寸法) * 10
        End If
        If Val(縦切寸法) > 0 Then
            G = F + Val(縦切寸法) * 10
        End If

        If 画面SW = 9 Then
            ' The year slip is half width, so the default 180 becomes 90.
            C = A + (C - A) / 2
        End If

        ' Row height for 37 rows. The default is (2551 - 141) / 37, about 65.1.
        D = (G - F) / 37
        B = C - A

        ' Strips per page. Widths up to 18 keep 20. A width of 19 gives 19 * 20 = 380 > 360, so N
        ' = Int(360 / 19) = 18. The year slip below doubles N because its strip is half as wide.
        N = 20
        If Val(横切寸法) * 20 > 360 Then
            N = Int(360 / Val(横切寸法))
        End If

        If 画面SW >= 6 And 画面SW <= 8 Then
            ' 画面SW 6 to 8 map to terms 1 to 3, shown in full-width digits.
            PKAN(0, "【 " & StrConv((画面SW - 5), VbStrConv.Wide, 0) & " 学 期 】", A - 30, G + 360, 40, 1, 500, e, 3)
        End If

        If 画面SW = 9 Then
            PKAN(0, "【 学　年 】", A - 30, G + 360, 40, 1, 500, e, 3)
            N = N * 2
        End If

        For J = 1 To N
            COUNTNIN = COUNTNIN + 1
            ' COUNTNIN runs on across pages. Returning here leaves HasMorePages False, which ends
            ' the job.
            If COUNTNIN > ENDP Then
                Exit Sub
            End If

            E1 = A + (C - A) / 2

            PKAN(0.5, 学年1TB.Text & "年" & X(COUNTNIN, 2) & "組", E1, G + 280, 30, 1, B * 0.8, e, 0)
            PKAN(0.5, "№" & X(COUNTNIN, 3), E1, G + 220, 30, 1, 190, e, 0)

            縦文字印刷(E1, G + 170, G + 30, 30, X(COUNTNIN, 4), e)
            四角円印刷(2, A, G, C, F, 0, 0, e)

            If 画面SW <> 9 Then
                罫線印刷(2, E1, G, E1, F, e)
            End If
            ' Only the first strip gets a left edge line. Every strip gets a right edge.
            If J = 1 Then
                罫線印刷(-1, A, G + 300, A, G, e)
            End If
            罫線印刷(-1, C, G + 300, C, G, e)

            For I = 1 To 37

                Z = E1
                ' Rows 5, 9, 13 ... are ruled across the full strip and the rest only to the
                ' centre line. The year slip draws only the full-width ones.
                If I = 5 Or I > 5 And I Mod 4 = 1 Then
                    Z = C
                End If
                ZZ = G - D * I
                If 画面SW <> 9 Or Z = C Then
                    罫線印刷(2, A, ZZ, Z, ZZ, e)
                End If
            Next I
            Z = A + B / 4 - 10 : ZZ = D : UW = G + ZZ / 2

            ' Of I = 1 to 46, the values 6, 11, 16 ... 46 are skipped, leaving 37 item rows to
            ' match the 37 ruled rows. The grade loop below reads base+6 through base+41, the
            ' skipped columns.
            For I = 1 To 46
                If I = 6 Or I > 6 And I Mod 5 = 1 Then
                Else
                    UW = UW - ZZ
                    If 画面SW < 9 Then
                        ' The column block is 100 wide per term. Term 1 (画面SW 6) reads columns 102
                        ' to 147, term 2 reads 202 to 247, and so on.
                        PKAN(0.5, StrConv(X(COUNTNIN, 101 + (画面SW - 6) * 100 + I).TrimEnd, VbStrConv.Narrow), Z, UW, 36, 1, 50, e, 3)
                    End If
                End If
            Next I


            XS = 101 + (画面SW - 6) * 100
            Z = A + B / 4 * 3 - 10
            If 画面SW = 9 Then
                Z = A + B / 2
            End If

            ' Grade columns are the base, then +6, then +5 each time, so term 1 reads 101, 107,
            ' 112 ... 141. The first grade sits 2.5 rows down and the others start 7 rows down, 4
            ' rows apart.
            For I = 1 To 9
                If I = 1 Then
                    UW = G - ZZ * 2.5
                Else
                    UW = G - 7 * ZZ - (ZZ * 4) * (I - 2)
                End If
                PKAN(0.5, StrConv(X(COUNTNIN, XS).TrimEnd, VbStrConv.Wide, 0), Z, UW, 40, 1, 50, e, 3)

                If I = 1 Then
                    XS = XS + 6
                Else
                    XS = XS + 5
                End If

            Next I
            ' Each next strip is placed one strip width plus 2 to the right.
            A = A + B + 2 : C = C + B + 2
        Next J
        If POIP = 2 Then
            SUPERSW2 = 0 : PAGESW = 0 : POIP = 0
            e.HasMorePages = False
        ElseIf COUNTNIN < ENDP Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            SUPERSW2 = 0 : PAGESW = 0 : POIP = 0
        End If
    End Sub


    Private Sub 切貼寸法B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切貼寸法B.Click
        ' The first-time defaults 18 and 241 match the built-in strip size used in PrintPage.
        If 横切寸法 = "" Then
            横切寸法 = "18"
        End If
        If 縦切寸法 = "" Then
            縦切寸法 = "241"
        End If
YOKO:
        Dim YO As String
        YO = InputBox("切り貼り印刷個人単票の横(水平方向)の寸法" & vbCrLf & _
                "初期標準値(18) (単位mm)" & vbCr & vbCr & "変更有効範囲(16～20)", , 横切寸法)
        横切寸法 = YO
        If YO <> "" Then
            If Val(YO) < 16 Or Val(YO) > 20 Then
                GoTo YOKO
            End If
        End If
TATE:
        YO = InputBox("切り貼り印刷個人単票の縦(垂直方向)の寸法" & vbCrLf & _
                "初期標準値(241) (単位mm)" & vbCr & vbCr & "変更有効範囲(236～246)", , 縦切寸法)
        縦切寸法 = YO
        If YO <> "" Then
            If Val(YO) < 236 Or Val(YO) > 246 Then
                GoTo TATE
            End If
        End If
    End Sub
    ''' <summary>
    ''' The two grade boxes mirror each other and set both button captions.
    ''' </summary>
    Private Sub 学年1TB_LEAVE(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学年1TB.Leave
        標準観点項目の表示BT.Text = 学年1TB.Text & "年標準観点項目の表示"
        標準項目の表示BT.Text = 学年1TB.Text & "年標準項目の表示"
        学年2TB.Text = 学年1TB.Text
    End Sub

    Private Sub 学年2TB_LEAVE(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学年2TB.Leave
        標準観点項目の表示BT.Text = 学年2TB.Text & "年標準観点項目の表示"
        標準項目の表示BT.Text = 学年2TB.Text & "年標準項目の表示"
        学年1TB.Text = 学年2TB.Text
    End Sub
End Class
