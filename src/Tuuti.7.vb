' Handles several tools on one form: it saves and reloads the 観点 and 様子 item texts as plain line
' files, flags edits to the school details through 保存済みSW, keeps the seal images and offsets in
' the settings file, and gives the grids copy, cut, paste, delete and undo. Most of it prints
' cut-and-paste strips, one per student, on landscape A3. 切貼印刷Preview and PRIN2 set the student
' range in COUNTNIN, KNN and ENDP, and DBPrintDocument2_PrintPage then reads each student's row of
' X, with 画面SW choosing the term columns. Delete and paste store the cells they overwrite in MODO,
' which undo writes back.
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
            ' From here to On Error GoTo 0 a failing statement is passed over and the next one
            ' runs, so an entry whose read fails keeps its old text and 観点様子表示 is still called.
            On Error Resume Next
            sr = New IO.StreamReader(FileName, System.Text.Encoding.Default)
            ' Takes 13 lines in file order, the order in which 項目保存 writes 様子1TB to 様子13TB; past
            ' the end of the file ReadLine gives Nothing.
            For I = 1 To 13
                様子(I) = sr.ReadLine
            Next I
            sr.Close()
            sr.Dispose()
            On Error GoTo 0
            観点様子表示()
        End If
    End Sub

    ''' <summary>
    ''' Reads the 37 観点 texts from a file that 観点項目保存BT wrote, one a line.
    ''' </summary>
    Private Sub 観点項目取込BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 観点項目取込BT.Click
        Dim openDialog1 As New OpenFileDialog()
        openDialog1.Title = "観点　項目保存用ファイルを開く"
        openDialog1.Filter = "ファイル (*.観点)|*.観点"
        If openDialog1.ShowDialog(Me) = DialogResult.OK Then 観点項目取込(openDialog1.FileName)
    End Sub

    Private Sub 観点項目取込(ByVal FileName As String)
        Dim sr As New IO.StreamReader(FileName, System.Text.Encoding.Default)
        For I = 1 To 37
            観点(I) = sr.ReadLine
            ' A file shorter than 37 lines leaves the remaining 観点 empty, not Nothing.
            If 観点(I) Is Nothing Then 観点(I) = ""
        Next I
        sr.Close()
        sr.Dispose()
        観点様子表示()
    End Sub

    ''' <summary>
    ''' Both save buttons share this handler; the sender picks the title, the extension and which
    ''' set of boxes is written, 観点 with 37 or 様子 with 13.
    ''' </summary>
    Private Sub 観点項目保存BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 観点項目保存BT.Click, 活動項目保存BT.Click
        Dim saveDialog1 As New SaveFileDialog()
        If sender Is 観点項目保存BT Then
            saveDialog1.Title = "観点　項目保存用ファイルの名前を付けて保存"
            saveDialog1.Filter = "ファイル (*.観点)|*.観点"
        Else
            saveDialog1.Title = "学習活動・観点　項目保存用ファイルの名前を付けて保存"
            saveDialog1.Filter = "ファイル (*.活動)|*.活動"
        End If
        If saveDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        If sender Is 観点項目保存BT Then 項目保存(saveDialog1.FileName, "観点", 37) Else 項目保存(saveDialog1.FileName, "様子", 13)
    End Sub

    ''' <summary>
    ''' Writes the texts of the boxes 名1TB .. 名NTB (観点 37, 様子 13), one a line, as the readers take them.
    ''' </summary>
    Private Sub 項目保存(ByVal FileName As String, ByVal 名 As String, ByVal N As Integer)
        ' False overwrites any existing file, and Encoding.Default matches the encoding the two
        ' readers use.
        Dim sw As New IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
        sw.NewLine = vbCrLf
        For I = 1 To N
            ' The box is found by name across all nested containers: for 名 "観点" and I 5 it is
            ' 観点5TB.
            sw.WriteLine(Controls.Find(名 & I & "TB", True)(0).Text)
        Next I
        sw.Close()
        sw.Dispose()
    End Sub

    Private Sub 校是11TB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学校名1TB.Leave, 学年1TB.Leave, 学年2TB.Leave, 校長1TB.Leave, 修了年TB.Leave, 修了月TB.Leave, 修了日TB.Leave, 学校名2TB.Leave, 校長2TB.Leave, 校是11TB.Leave, 校是12TB.Leave, 校是21TB.Leave, 校是22TB.Leave, 校是31TB.Leave, 校是32TB.Leave, 年度TB.Leave
        ' Any box typed into since the last check sets 保存済みSW to 1. All the Modified flags are
        ' then cleared, so a later Leave counts only new typing.
        If 年度TB.Modified = True Or 学校名1TB.Modified = True Or 学年1TB.Modified = True Or 校長1TB.Modified = True Or 学年2TB.Modified = True Or 修了年TB.Modified = True Or 修了月TB.Modified = True Or 修了日TB.Modified = True Or 学校名2TB.Modified = True Or 校長2TB.Modified = True Or 校是11TB.Modified = True Or 校是12TB.Modified = True Or 校是21TB.Modified = True Or 校是22TB.Modified = True Or 校是31TB.Modified = True Or 校是32TB.Modified = True Then
            保存済みSW = 1 : 年度TB.Modified = False : 学校名1TB.Modified = False : 学年1TB.Modified = False : 校長1TB.Modified = False : 学年2TB.Modified = False : 修了年TB.Modified = False : 修了月TB.Modified = False : 修了日TB.Modified = False : 学校名2TB.Modified = False : 校長2TB.Modified = False : 校是11TB.Modified = False : 校是12TB.Modified = False : 校是21TB.Modified = False : 校是22TB.Modified = False : 校是31TB.Modified = False : 校是32TB.Modified = False : 校是11TB.Modified = False
        End If
    End Sub

    Private Sub 校是ｻﾝﾌﾟﾙBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 校是ｻﾝﾌﾟﾙBT.Click
        ' The sample mottos are filled in only when Menuu.出荷中学名称 is "見本中"; otherwise a message
        ' shows and nothing changes.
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
        ' If the printer lists an A3 size it becomes the default; otherwise the paper stays as it
        ' was.
        For Each PrintDocument2_PaperSize In DBPrintDocument2.PrinterSettings.PaperSizes
            If PrintDocument2_PaperSize.Kind = pkind Then
                DBPrintDocument2.DefaultPageSettings.PaperSize = PrintDocument2_PaperSize
                kako = True
            End If
        Next
        Dim result As DialogResult = Nothing
        ' Repeats the page setup until the paper name begins with "A3"; Cancel leaves without
        ' previewing.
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

        ' COUNTNIN is the last student printed, so 0 makes the first page start at student 1.
        COUNTNIN = 0 : PAGE = 1 : クラスNO = ""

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

        ' The preview sets SUPERSW to 1 where PRIN2 sets 0; POIP 0 keeps PrintPage going until
        ' ENDP.
        SUPERSW = 1 : SUPERSW2 = 0 : POIP = 0
        DBPrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub 印刷位置LOAD2(ByVal omourasw)
        ' DATASAVE and 個人学籍SAVE run first, before anything is printed.
        DATASAVE(0) : 個人学籍SAVE(0)
        If 画面SW = 2 Then DBPrintDocument2.DocumentName = ""

        If 画面SW = 3 Then DBPrintDocument2.DocumentName = ""

        If 画面SW = 4 Then DBPrintDocument2.DocumentName = ""

        ' DocumentName is the job name shown for the print; screens 6 to 9 name the term or the
        ' year.
        If 画面SW = 6 Then DBPrintDocument2.DocumentName = "１学期成績切貼用個人単票"

        If 画面SW = 7 Then DBPrintDocument2.DocumentName = "２学期成績切貼用個人単票"

        If 画面SW = 8 Then DBPrintDocument2.DocumentName = "３学期成績切貼用個人単票"

        If 画面SW = 9 Then DBPrintDocument2.DocumentName = "学年成績切貼用個人単票"

        ' With omourasw 1, page setup lets the user change paper, orientation and margins, and the
        ' print dialog offers Selection.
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
        ' BAIRITU2 is reset to 100 before each print.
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
        ' Both the print dialog and then the page setup must end with OK for anything to print.
        OKT = PrintDialog2.ShowDialog()
        If OKT = DialogResult.OK Then
            PageSetupDialog2.Document = DBPrintDocument2
            Dim counter As Integer
            Dim Tyousei As String
            Do
                ' Same A3 check as the preview; Cancel in page setup stops the print.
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

            ' FromPage and ToPage are read as student numbers, not sheet numbers.
            STAP = PrintDialog2.PrinterSettings.FromPage
            ENDP = PrintDialog2.PrinterSettings.ToPage
            POIP = PrintDialog2.PrinterSettings.PrintRange

            ' PrintRange values: 1 is Selection and 4194304 is CurrentPage, and both print KN alone. 0
            ' is AllPages, which scans for the last filled row. 2 is SomePages, which needs both
            ' page numbers above zero.
            If POIP = System.Drawing.Printing.PrintRange.CurrentPage Or POIP = System.Drawing.Printing.PrintRange.Selection Then
                KNN = KN : ENDP = KNN
            ElseIf POIP = 0 Then
                ' Same scan as the preview: ENDP becomes the last row of X holding visible text.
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
                ' The scanned count is offered as the default. Cancel gives an empty string, and
                ' Val of it is 0, so the print stops; typing 30 prints students 1 to 30.
                YO = InputBox("全員の印刷人数を変更する場合は" & vbCrLf & _
                         "その人数を入力して下さい。", "全員の印刷人数の確認", Str(ENDP))
                ENDP = Val(YO) : If ENDP = 0 Then Exit Sub
                KNN = 1

            ElseIf STAP > 0 And ENDP > 0 And POIP = 2 Then
                ' Pages 3 to 10 give KNN 3 and ENDP 10, so COUNTNIN starts at 2 and the first
                ' strip is student 3.
                KNN = STAP
            Else
                Exit Sub
            End If
            ' The strips start at student KNN, the first of the chosen range.
            COUNTNIN = KNN - 1 : PAGE = 1 : クラスNO = ""
            SUPERSW = 0 : SUPERSW2 = 0 : POIP = 0
            ' StandardPrintController prints without the page-progress dialog.
            DBPrintDocument2.PrintController = New System.Drawing.Printing.StandardPrintController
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

        ' Each page starts from fixed offsets; I2800 and MAGX are set again below from the
        ' adjustment boxes.
        MAGX = 0 : MAGY = 0 : OJS = "" : OJS2 = "" : OJS3 = "" : I2800 = 2590

        ReDim IKKA(50), DYY(50), DXX(50)

        ' In demo mode only the preview draws; a real print leaves the page empty.
        If Menuu.通知DEMO = 1 And 印刷プレビューW = 0 Then
            MsgBox("メニュー画面において" & vbCr & "通達されたパスワードを登録しないと印刷できません")
            Exit Sub
        End If

        BAIRITU = 1 : L300 = 0

        ' Trailing spaces are removed from the grade so the "年" printed after it sits close.
        If 学年1TB.Text <> "" Then
            学年1TB.Text = 学年1TB.Text.TrimEnd
        End If
        ' 上下TB2 "3" gives I2800 2750; 左右TB2 "2" gives MAGX -50 + 20/2.54, about -42.1.
        I2800 = 2780 - Val(上下TB2.Text) * 10
        MAGX = -50 + Val(左右TB2.Text) * 10 / 2.54

        ' Only entries 3, 4 and 30 of the tables are nonzero; all are scaled by 1.41 below.
        IKKA(3) = 20 : DYY(3) = 0 : IKKA(4) = 490 : DYY(4) = 100 '縮小率万が一提示と異なっても対応
        IKKA(30) = 0
        DYY(30) = 1680

        'Y座標の調整 

        For I = 1 To 50
            ' The arrays are Integer, so the scaled values are rounded: 20 becomes 28, 100 becomes
            ' 141 and 1680 becomes 2369.
            IKKA(I) = IKKA(I) * 1.41
            DYY(I) = DYY(I) * 1.41
        Next I
        ' With those numbers A is 28 and F is 141. The first C and G are then overwritten, giving
        ' G = 141 + 2410 = 2551 and C = 28 + 180 = 208.
        A = IKKA(3) : G = DYY(30)
        C = IKKA(3) + (IKKA(4) - IKKA(3)) / 4
        F = DYY(4)
        G = F + 2410 : C = A + 180

        ' 横切寸法 "18" and 縦切寸法 "241" give the same C and G as the built-in values; empty sizes keep
        ' the built-in ones.
        If Val(横切寸法) > 0 Then
            C = A + Val(横切寸法) * 10
        End If
        If Val(縦切寸法) > 0 Then
            G = F + Val(縦切寸法) * 10
        End If

        ' The year sheet has strips half as wide: by default C - A becomes 90.
        If 画面SW = 9 Then
            C = A + (C - A) / 2
        End If

        ' D is the height of one of 37 rows between F and G, about 65.1 with the defaults.
        D = (G - F) / 37
        B = C - A

        ' Twenty strips fit a page unless they would pass 360 in total: width 19 gives 380, so N =
        ' Int(360 / 19) = 18, while 18 gives exactly 360 and keeps 20.
        N = 20
        If Val(横切寸法) * 20 > 360 Then
            N = Int(360 / Val(横切寸法))
        End If

        ' Screens 6 to 8 print the term number in full width, so 画面SW 7 prints "２".
        If 画面SW >= 6 And 画面SW <= 8 Then
            PKAN(0, "【 " & StrConv((画面SW - 5), VbStrConv.Wide, 0) & " 学 期 】", A - 30, G + 360, 40, 1, 500, e, 3)
        End If

        ' The year sheet's half-width strips allow twice as many per page.
        If 画面SW = 9 Then
            PKAN(0, "【 学　年 】", A - 30, G + 360, 40, 1, 500, e, 3)
            N = N * 2
        End If

        For J = 1 To N
            COUNTNIN = COUNTNIN + 1
            ' Past the last student the page ends here; HasMorePages is still False, so printing
            ' stops.
            If COUNTNIN > ENDP Then
                Exit Sub
            End If

            E1 = A + (C - A) / 2

            ' Beneath the strip: grade and class from column 2, the number from column 3, then the
            ' name from column 4 written vertically.
            PKAN(0.5, 学年1TB.Text & "年" & X(COUNTNIN, 2) & "組", E1, G + 280, 30, 1, B * 0.8, e, 0)
            PKAN(0.5, "№" & X(COUNTNIN, 3), E1, G + 220, 30, 1, 190, e, 0)

            縦文字印刷(E1, G + 170, G + 30, 30, X(COUNTNIN, 4), e)
            四角円印刷(2, A, G, C, F, 0, 0, e)

            ' The centre line that splits a strip into two columns is not drawn on the year sheet.
            If 画面SW <> 9 Then
                罫線印刷(2, E1, G, E1, F, e)
            End If
            ' Only the first strip gets a left edge line; each strip draws its right edge.
            If J = 1 Then
                罫線印刷(-1, A, G + 300, A, G, e)
            End If
            罫線印刷(-1, C, G + 300, C, G, e)

            For I = 1 To 37

                Z = E1
                ' Rules 5, 9, 13 and so on up to 37 cross the whole strip and close a block: the
                ' first block has 5 rows and each later one 4, 5 + 8 × 4 = 37. The other rules
                ' span only the left half.
                If I = 5 Or I > 5 And I Mod 4 = 1 Then
                    Z = C
                End If
                ZZ = G - D * I
                ' The year sheet draws only the block rules.
                If 画面SW <> 9 Or Z = C Then
                    罫線印刷(2, A, ZZ, Z, ZZ, e)
                End If
            Next I
            ' UW starts half a row below G and goes up one row for each printed item, so every
            ' text sits in the middle of its row.
            Z = A + B / 4 - 10 : ZZ = D : UW = G + ZZ / 2

            For I = 1 To 46
                ' Indices 6, 11, 16 and so on up to 46 are skipped, nine in all, leaving 37 items,
                ' one for each row. The skipped columns are the block values printed on the right.
                If I = 6 Or I > 6 And I Mod 5 = 1 Then
                Else
                    UW = UW - ZZ
                    If 画面SW < 9 Then
                        ' Screen 7 reads columns 201 + I, from 202 up; the year sheet has no left
                        ' column.
                        PKAN(0.5, StrConv(X(COUNTNIN, 101 + (画面SW - 6) * 100 + I).TrimEnd, VbStrConv.Narrow), Z, UW, 36, 1, 50, e, 3)
                    End If
                End If
            Next I


            ' On screen 7 XS starts at 201, then steps 6 and then 5: 201, 207, 212 … 242, the
            ' columns the left loop skipped.
            XS = 101 + (画面SW - 6) * 100
            Z = A + B / 4 * 3 - 10
            If 画面SW = 9 Then
                Z = A + B / 2
            End If

            ' The first block value is centred 2.5 rows below G, across its 5 rows. Later ones are
            ' centred 7 rows and then 11, 15 … rows below G, the middle of each 4-row block.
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
            ' The next strip begins 2 units to the right of this one's right edge.
            A = A + B + 2 : C = C + B + 2
        Next J
        ' POIP 2 ends the job after this page; otherwise more pages follow while students remain
        ' up to ENDP.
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
        ' Empty sizes show the standard values, 18 and 241, as the dialog defaults.
        If 横切寸法 = "" Then
            横切寸法 = "18"
        End If
        If 縦切寸法 = "" Then
            縦切寸法 = "241"
        End If
YOKO:
        Dim YO As String
        ' Values outside 16 to 20 ask again. An empty answer, as Cancel gives, is stored as empty,
        ' which print treats as the standard width.
        YO = InputBox("切り貼り印刷個人単票の横(水平方向)の寸法" & vbCrLf & _
                "初期標準値(18) (単位mm)" & vbCr & vbCr & "変更有効範囲(16～20)", , 横切寸法)
        横切寸法 = YO
        If YO <> "" Then
            If Val(YO) < 16 Or Val(YO) > 20 Then
                GoTo YOKO
            End If
        End If
TATE:
        ' Same rule for the height: 236 to 246 is accepted and empty falls back to the standard
        ' 241.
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
    ''' Picks the image of the 校長 seal, the 校章 or the 担任 seal, shows it and keeps its name in the
    ''' settings file. A size below 3 becomes 10, as in Form1.
    ''' </summary>
    Private Sub 印鑑校長TB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑校長TB.Click, 印鑑Lb1.Click, 印鑑校１年PB.Click, 校章BT.Click, 校章TB.Click, 校章PB.Click, 印鑑Lb11.Click, 印鑑担TB.Click, 印鑑Lb15.Click, 印鑑担PB.Click
        Dim SFDialog1 As New OpenFileDialog
        SFDialog1.Filter = "印鑑画像のファイル (*.*)|*.*"
        If SFDialog1.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The 校章 controls and 印鑑Lb11 set the emblem, the 担任 controls the class-teacher seal, and
        ' any other sender the principal's seal.
        If sender Is 校章BT Or sender Is 校章TB Or sender Is 校章PB Or sender Is 印鑑Lb11 Then
            IMGNAME3 = SFDialog1.FileName
            校章TB.Text = IMGNAME3
            印鑑表示112()
            If Val(IMGBIG3) < 3 Then IMGBIG3 = 10 : 校章サイズTB.Text = IMGBIG3
        ElseIf sender Is 印鑑担TB Or sender Is 印鑑担PB Or sender Is 印鑑Lb15 Then
            IMGNAME4 = SFDialog1.FileName
            印鑑担TB.Text = IMGNAME4
            印鑑表示212()
            If Val(IMGBIG4) < 3 Then IMGBIG4 = 10 : 印鑑担サイズTB.Text = IMGBIG4
        Else
            IMGNAME1 = SFDialog1.FileName
            印鑑校長TB.Text = IMGNAME1
            印鑑表示111()
            If Val(IMGBIG1) < 3 Then IMGBIG1 = 10 : 印鑑校長サイズTB.Text = IMGBIG1
        End If
        情報保管()
    End Sub

    ''' <summary>
    ''' Size and offsets typed into the seal boxes, and the print offsets: print reads IMGBIGn and the
    ''' boxes; the box's Num follows it, and the settings file keeps them.
    ''' </summary>
    Private Sub 印鑑校長サイズTB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 印鑑校長サイズTB.KeyUp, 印鑑校長左右TB.KeyUp, 印鑑校長上下TB.KeyUp, 校章サイズTB.KeyUp, 校章左右TB.KeyUp, 校章上下TB.KeyUp, 印鑑担サイズTB.KeyUp, 印鑑担左右TB.KeyUp, 印鑑担上下TB.KeyUp, 上下TB.KeyUp, 左右TB.KeyUp, 上下TB2.KeyUp, 左右TB2.KeyUp, 上下TB3.KeyUp, 左右TB3.KeyUp
        ' Every key press takes all nine seal values from their boxes, not only the box being
        ' typed in.
        IMGBIG1 = 印鑑校長サイズTB.Text : IMGSAYUU1 = 印鑑校長左右TB.Text : IMGUESITA1 = 印鑑校長上下TB.Text
        IMGBIG3 = 校章サイズTB.Text : IMGSAYUU3 = 校章左右TB.Text : IMGUESITA3 = 校章上下TB.Text
        IMGBIG4 = 印鑑担サイズTB.Text : IMGSAYUU4 = 印鑑担左右TB.Text : IMGUESITA4 = 印鑑担上下TB.Text
        ' The matching Num is found by name: 上下TB2 gives 上下Num2. A box with no such control is
        ' skipped.
        Dim NUM() As Control = Controls.Find(sender.Name.Replace("TB", "Num"), True)
        ' A value outside the Num's range leaves the Num as it was.
        On Error Resume Next
        If NUM.Length > 0 Then CType(NUM(0), NumericUpDown).Value = Val(sender.Text)
        On Error GoTo 0
        情報保管()
    End Sub

    ''' <summary>
    ''' The Num beside each offset box sets the box (上下Num2 sets 上下TB2, 校章左右Num sets 校章左右TB ...),
    ''' which print reads.
    ''' </summary>
    Private Sub 上下Num_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 上下Num.ValueChanged, 左右Num.ValueChanged, 上下Num2.ValueChanged, 左右Num2.ValueChanged, 上下Num3.ValueChanged, 左右Num3.ValueChanged, 校章左右Num.ValueChanged, 校章上下Num.ValueChanged, 印鑑校長左右Num.ValueChanged, 印鑑校長上下Num.ValueChanged, 印鑑担左右Num.ValueChanged, 印鑑担上下Num.ValueChanged
        Dim TB As Control = Controls.Find(sender.Name.Replace("Num", "TB"), True)(0)
        ' Text is rewritten only when its value differs, so typing "2" is not turned into "2.0"
        ' while the user is still typing; a Num change of 1.5 shows "1.5".
        If Val(TB.Text) <> sender.Value Then TB.Text = Format(sender.Value, "0.0")
    End Sub

    Private Sub 印削校長BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印削校長BT.Click
        印鑑校長TB.Text = ""
        IMGNAME1 = ""
        印鑑校１年PB.Image = Nothing
        情報保管()
    End Sub

    Private Sub 印削担BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印削担BT.Click
        印鑑担TB.Text = ""
        IMGNAME4 = ""
        印鑑担PB.Image = Nothing
        情報保管()
    End Sub

    ''' <summary>
    ''' The grid of the screen shown (基本G on 5 .. 総合G on 11) takes the edit commands.
    ''' </summary>
    Private Function 編集G() As DataGridView
        ' Screens outside 5 to 11 have no grid, and every edit command then does nothing.
        Select Case 画面SW
            Case 5 : Return 基本G
            Case 6 : Return 成績1G
            Case 7 : Return 成績2G
            Case 8 : Return 成績3G
            Case 9 : Return 学年G
            Case 10 : Return 出欠G
            Case 11 : Return 総合G
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The block of the selected cells (or the current cell) of G: rows R1-R2, columns C1-C2.
    ''' With SAVE = 1 its texts go to MODO first (MODOY, MODOX its top-left, MODOV rows, MODOH columns).
    ''' </summary>
    Private Sub 選択範囲(ByVal G As DataGridView, ByRef R1 As Integer, ByRef C1 As Integer, ByRef R2 As Integer, ByRef C2 As Integer, ByVal SAVE As Integer)
        ' Starts from the current cell and widens to the bounding box of all selected cells. B2
        ' and D5 selected give rows 1 to 4 and columns 1 to 3, including cells between them that
        ' are not selected.
        R1 = G.CurrentCell.RowIndex : C1 = G.CurrentCell.ColumnIndex : R2 = R1 : C2 = C1
        For Each CE As DataGridViewCell In G.SelectedCells
            R1 = Math.Min(R1, CE.RowIndex) : R2 = Math.Max(R2, CE.RowIndex)
            C1 = Math.Min(C1, CE.ColumnIndex) : C2 = Math.Max(C2, CE.ColumnIndex)
        Next
        If SAVE <> 1 Then Exit Sub
        ' The snapshot keeps its grid, its top-left corner and its size. MODOV 4 by MODOH 3 holds
        ' 12 texts, and "" & turns a Nothing value into an empty text.
        MODOG = G : MODOY = R1 : MODOX = C1 : MODOV = R2 - R1 + 1 : MODOH = C2 - C1 + 1
        ReDim MODO(MODOV - 1, MODOH - 1)
        For RR = 0 To MODOV - 1
            For CC = 0 To MODOH - 1
                MODO(RR, CC) = "" & G.Item(C1 + CC, R1 + RR).Value
            Next
        Next
    End Sub

    Dim MODOG As DataGridView

    Private Sub コピB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピB.Click, コピーToolStripMenuItem.Click, 切取B.Click, 切り取りToolStripMenuItem.Click
        Dim G As DataGridView = 編集G()
        Dim R1, C1, R2, C2 As Integer
        Dim TXT As String = ""
        If G Is Nothing OrElse G.CurrentCell Is Nothing Then Exit Sub
        ' EndEdit first, so a cell still being typed into is copied with its new text.
        G.EndEdit()
        選択範囲(G, R1, C1, R2, C2, 0)
        ' Rows end with CR LF and cells are parted by tabs, as spreadsheets take them.
        For RR = R1 To R2
            For CC = C1 To C2
                TXT = TXT & G.Item(CC, RR).Value & If(CC < C2, vbTab, "")
            Next
            TXT = TXT & vbCrLf
        Next
        Clipboard.SetText(TXT)
        ' Cut copies first, then runs delete, which also saves the cells for undo.
        If sender Is 切取B Or sender Is 切り取りToolStripMenuItem Then 削除ToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Empties the selected cells that can be edited; read-only columns keep their text.
    ''' </summary>
    Private Sub 削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ToolStripMenuItem.Click
        Dim G As DataGridView = 編集G()
        Dim R1, C1, R2, C2 As Integer
        If G Is Nothing OrElse G.CurrentCell Is Nothing Then Exit Sub
        G.EndEdit()
        選択範囲(G, R1, C1, R2, C2, 1)
        For Each CE As DataGridViewCell In G.SelectedCells
            If Not CE.ReadOnly Then CE.Value = ""
        Next
    End Sub

    ''' <summary>
    ''' Pastes the clipboard's rows and tab-parted cells from the current cell down and right, within
    ''' the grid; read-only cells are left alone.
    ''' </summary>
    Private Sub 貼付B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼付B.Click, 貼り付けToolStripMenuItem.Click
        Dim G As DataGridView = 編集G()
        If G Is Nothing OrElse G.CurrentCell Is Nothing OrElse Not Clipboard.ContainsText Then Exit Sub
        G.EndEdit()
        ' CR LF becomes LF and trailing LFs are cut, so the line break after the last copied row
        ' does not add an empty row.
        Dim GYO() As String = Clipboard.GetText.Replace(vbCrLf, vbLf).TrimEnd(vbLf).Split(vbLf)
        Dim R1 As Integer = G.CurrentCell.RowIndex
        Dim C1 As Integer = G.CurrentCell.ColumnIndex
        ' The block is clipped to the grid. Three lines pasted at row 10 of an 11-row grid give R2
        ' = 10, so only one row is written.
        Dim R2 As Integer = Math.Min(R1 + GYO.Length - 1, G.RowCount - 1)
        Dim C2 As Integer = C1
        For Each L In GYO
            C2 = Math.Max(C2, Math.Min(C1 + L.Split(vbTab).Length - 1, G.ColumnCount - 1))
        Next
        ' Selecting the two corners makes 選択範囲 compute exactly the paste block, so the undo
        ' snapshot covers every cell that may change.
        G.ClearSelection()
        G.Item(C1, R1).Selected = True
        G.Item(C2, R2).Selected = True
        選択範囲(G, R1, C1, R2, C2, 1)
        For RR = R1 To R2
            Dim CELL() As String = GYO(RR - R1).Split(vbTab)
            ' A line with fewer cells than the widest one leaves the rest of its row untouched.
            For CC = C1 To Math.Min(C2, C1 + CELL.Length - 1)
                If Not G.Item(CC, RR).ReadOnly Then G.Item(CC, RR).Value = CELL(CC - C1)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Puts back the cells that the last cut, paste or delete changed, while their grid is shown.
    ''' </summary>
    Private Sub 元戻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元戻ToolStripMenuItem.Click
        ' Undo works only while the grid it was saved from is the one shown; the cut, delete or
        ' paste snapshot is written back cell by cell.
        If MODOG Is Nothing OrElse MODOG IsNot 編集G() Then Exit Sub
        For RR = 0 To MODOV - 1
            For CC = 0 To MODOH - 1
                MODOG.Item(MODOX + CC, MODOY + RR).Value = MODO(RR, CC)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Leaving a grid commits its pending cell edit.
    ''' </summary>
    Private Sub 基本GC(ByVal sender As Object, ByVal e As EventArgs) Handles 基本G.MouseLeave, 成績1G.MouseLeave, 成績2G.MouseLeave, 成績3G.MouseLeave, 学年G.MouseLeave, 出欠G.MouseLeave
        ' A pending cell edit is committed when the mouse leaves the grid.
        CType(sender, DataGridView).EndEdit()
    End Sub

    ''' <summary>
    ''' The school name boxes unlock for editing.
    ''' </summary>
    Private Sub 学校TSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学校TSB.Click
        保存済みSW = 1
        学校名1TB.ReadOnly = False
        学校名2TB.ReadOnly = False
        学校名1TB.BackColor = Color.White
        学校名2TB.BackColor = Color.White
        学校名1TB.Focus()
    End Sub
    ''' <summary>
    ''' The two grade boxes copy each other on leaving, and both button captions follow the grade:
    ''' "2" gives "2年標準観点項目の表示".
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
