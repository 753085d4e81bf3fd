' Prints a three-part grade report with one PrintPage call per page: first per-student grade pages
' of up to 30 students each, then one page of grand totals and percentages with an optional seal
' image, then one page of enrolment counts and transfer lists. The PrintDocument calls this
' handler again for every page, and form-level fields carry state between calls: PAGE and COUNTNIN
' track the current page and the student cursor into XX, N54321 holds one page's grade counts,
' which are folded into G54321, and JUMPSW and JUMPEND switch to the second and third sections.
' Each section draws its fixed layout by walking row tables ended by a -9 row into 固定文字印刷, 四角円印刷
' and 罫線印刷, then places data with PKAN. On a real print the user can choose all pages or only the
' page shown in the preview, and POIP = 2 ends the job after that single page.
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call must leave e.HasMorePages set. It stays True through the student pages and the
    ''' totals page, and becomes False only after the enrolment page or after a single chosen page.
    ''' </summary>
    Private Sub 学習印刷(sender As Object, e As PrintPageEventArgs) Handles 学習PrintDocument.PrintPage

        ' ZOUTAI holds the preview's zero-based start page, so it also equals the number of pages
        ' before the one on screen.
        Dim ZOUTAI As Integer
        Dim X1, Y1 As Integer
        Dim MOJI As String
        Dim MOJI2 As String
        Dim ZNUM As String
        Dim MOJIARR(,) As String
        Dim FUKA(,) As Single
        Dim SEN(,) As Single
        Dim RECTI As System.Drawing.Rectangle

        Dim X, Y, Y2 As Single
        Dim M As Integer
        Dim N As Integer
        Dim PREVIEW As Integer
        Dim ROWCOUNT, JJ, KK, TOTJJ, TOTKK As Integer
        Dim TEMP9 As Single

        Dim OBJWIDTH As Single
        Dim OBJHEIGHT As Single
        Dim PRTWIDTH As Single
        Dim PRTHEIGHT As Single

        ' A preview run is allowed in demo mode; only output to a real printer is blocked by the
        ' check below.
        If 学習PrintDocument.PrintController.IsPreview = True Then
            PREVIEW = 1
        Else
            PREVIEW = 0
        End If
        If Menuu.調査DEMO = 1 And PREVIEW = 0 Then
            MsgBox("メニュー画面において" & vbCr & "通達されたパスワードを登録しないと印刷できません")
            Exit Sub
        End If

        ' If the preview shows the third page, StartPage is 2, so ZOUTAI = 2.
        ZOUTAI = 学習PrintPreviewDialog.PrintPreviewControl.StartPage
        '開始印刷
        If SUPERSW = 1 And PREVIEW = 0 And SUPERSW2 = 0 Then
            ' On the first page of a real print, the job restarts from page 1 with the student
            ' cursor at 0 and both section switches cleared. In preview this handler resets none
            ' of these, so PAGE and COUNTNIN must already be set before the preview starts.
            SUPERSW2 = 1
            COUNTNIN = 0
            PAGE = 1
            JUMPSW = 0
            JUMPEND = 0
        End If
        If PREVIEW = 1 Then
            ' In preview PAGE grows only on student pages, so MAXPAGE ends as the last student
            ' page plus two: MAXPAGE - 1 is the totals page and MAXPAGE is the enrolment page.
            ' With 3 student pages, MAXPAGE = 5.
            MAXPAGE = PAGE + 2
        End If

        ' PAGESW makes the all-or-one question appear once per print job instead of on every page.
        If SUPERSW2 = 1 And PAGESW = 0 Then
            PAGESW = 1
            Select Case MsgBox("全ページ印刷（はい）　表示ページのみ印刷（いいえ）", vbYesNoCancel, "　")
                Case vbYes
                    ' Printing all pages restarts at page 1 with POIP = 0, so each page flows on
                    ' to the next as in preview.
                    POIP = 0
                    PAGE = 1
                    '全ページ：PAGE=1　１ページ：PAGE=表示中のページ
                Case vbNo
                    ' POIP = 2 marks single-page mode; every section checks it and ends the job
                    ' after drawing its one page.
                    POIP = 2
                    ' Students on the pages before the shown one are skipped by adding their
                    ' per-page counts, so the cursor lands on the first student of the chosen
                    ' page. With 30 and 30 on pages 1 and 2 and ZOUTAI = 2, COUNTNIN becomes 60.
                    For I = 1 To ZOUTAI
                        COUNTNIN = COUNTNIN + NINZU(I)
                    Next I

                    ' Converts the zero-based preview index to the one-based PAGE. For example,
                    ' ZOUTAI = 3 gives PAGE = 4.
                    PAGE = ZOUTAI + 1
                    ' With MAXPAGE = 5, choosing page 4 sets JUMPSW and prints the totals page,
                    ' and choosing page 5 sets JUMPEND and prints the enrolment page.
                    If PAGE = MAXPAGE - 1 Then JUMPSW = 1
                    If PAGE = MAXPAGE Then JUMPEND = 1
                Case vbCancel
                    ' Cancel clears every job flag so the next print asks again, and e.Cancel
                    ' stops the whole print job.
                    SUPERSW2 = 0
                    PAGESW = 0
                    POIP = 0
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        RECTI = e.MarginBounds
        X1 = RECTI.Left
        RECTI = e.MarginBounds
        Y1 = RECTI.Top
        ' X1 and Y1 are passed to every drawing helper as the offset for this page's layout. The
        ' student pages use -50, the totals page -20 and the enrolment page -40.
        X1 = -50
        Y1 = 0
        MOJI = ""
        MOJI2 = ""
        ZNUM = ""

        ' JUMPEND is tested before JUMPSW, so once both are set the enrolment page wins. Otherwise
        ' the totals page is drawn, and with neither set a student page is drawn.
        If JUMPEND = 1 Then GoTo 5000
        If JUMPSW = 1 Then GoTo pprint

        ' I2800 is set to 2420 at the start of every section; the totals section also uses it when
        ' placing the seal image.
        I2800 = 2420 '英文縦
        ' Each MOJIARR row describes one fixed text item for 固定文字印刷, with its text in column 4.
        ' The row whose text is "-9" ends the table.
        ReDim MOJIARR(24, 5)

        MOJIARR(0, 0) = 50 : MOJIARR(1, 0) = 65 : MOJIARR(2, 0) = 1540 : MOJIARR(3, 0) = 70 : MOJIARR(4, 0) = 70 : MOJIARR(5, 0) = 405 : MOJIARR(6, 0) = 577 : MOJIARR(7, 0) = 716 : MOJIARR(8, 0) = 855 : MOJIARR(9, 0) = 994 : MOJIARR(10, 0) = 1133 : MOJIARR(11, 0) = 1133 : MOJIARR(12, 0) = 1272 : MOJIARR(13, 0) = 1411 : MOJIARR(14, 0) = 1550 : MOJIARR(15, 0) = 1550 : MOJIARR(16, 0) = 1689 : MOJIARR(17, 0) = 1689 : MOJIARR(18, 0) = 90 : MOJIARR(19, 0) = 290 : MOJIARR(20, 0) = 290 : MOJIARR(21, 0) = 290 : MOJIARR(22, 0) = 290 : MOJIARR(23, 0) = 290 : MOJIARR(24, 0) = -9
        MOJIARR(0, 1) = 2500 : MOJIARR(1, 1) = 2374 : MOJIARR(2, 1) = 2471 : MOJIARR(3, 1) = 2243 : MOJIARR(4, 1) = 2203 : MOJIARR(5, 1) = 2223 : MOJIARR(6, 1) = 2223 : MOJIARR(7, 1) = 2223 : MOJIARR(8, 1) = 2223 : MOJIARR(9, 1) = 2223 : MOJIARR(10, 1) = 2223 : MOJIARR(11, 1) = 2203 : MOJIARR(12, 1) = 2223 : MOJIARR(13, 1) = 2223 : MOJIARR(14, 1) = 2243 : MOJIARR(15, 1) = 2203 : MOJIARR(16, 1) = 2243 : MOJIARR(17, 1) = 2203 : MOJIARR(18, 1) = 200 : MOJIARR(19, 1) = 320 : MOJIARR(20, 1) = 260 : MOJIARR(21, 1) = 200 : MOJIARR(22, 1) = 140 : MOJIARR(23, 1) = 80 : MOJIARR(24, 1) = -9
        MOJIARR(0, 2) = 28 : MOJIARR(1, 2) = 45 : MOJIARR(2, 2) = 35 : MOJIARR(3, 2) = 35 : MOJIARR(4, 2) = 35 : MOJIARR(5, 2) = 37 : MOJIARR(6, 2) = 35 : MOJIARR(7, 2) = 35 : MOJIARR(8, 2) = 35 : MOJIARR(9, 2) = 35 : MOJIARR(10, 2) = 35 : MOJIARR(11, 2) = 35 : MOJIARR(12, 2) = 35 : MOJIARR(13, 2) = 35 : MOJIARR(14, 2) = 35 : MOJIARR(15, 2) = 35 : MOJIARR(16, 2) = 35 : MOJIARR(17, 2) = 35 : MOJIARR(18, 2) = 35 : MOJIARR(19, 2) = 35 : MOJIARR(20, 2) = 35 : MOJIARR(21, 2) = 35 : MOJIARR(22, 2) = 35 : MOJIARR(23, 2) = 35 : MOJIARR(24, 2) = -9
        MOJIARR(0, 3) = 280 : MOJIARR(1, 3) = 340 : MOJIARR(2, 3) = 110 : MOJIARR(3, 3) = 180 : MOJIARR(4, 3) = 180 : MOJIARR(5, 3) = 40 : MOJIARR(6, 3) = 110 : MOJIARR(7, 3) = 110 : MOJIARR(8, 3) = 110 : MOJIARR(9, 3) = 110 : MOJIARR(10, 3) = 110 : MOJIARR(11, 3) = 110 : MOJIARR(12, 3) = 110 : MOJIARR(13, 3) = 110 : MOJIARR(14, 3) = 110 : MOJIARR(15, 3) = 110 : MOJIARR(16, 3) = 110 : MOJIARR(17, 3) = 110 : MOJIARR(18, 3) = 140 : MOJIARR(19, 3) = 260 : MOJIARR(20, 3) = 260 : MOJIARR(21, 3) = 260 : MOJIARR(22, 3) = 260 : MOJIARR(23, 3) = 260 : MOJIARR(24, 3) = -9
        MOJIARR(0, 4) = "（様式４－２）ｂ表" : MOJIARR(1, 4) = "個人別成績一覧" : MOJIARR(2, 4) = "枚中の" : MOJIARR(3, 4) = "成績一覧表" : MOJIARR(4, 4) = "番号" : MOJIARR(5, 4) = "※" : MOJIARR(6, 4) = "国語" : MOJIARR(7, 4) = "社会" : MOJIARR(8, 4) = "数学" : MOJIARR(9, 4) = "理科" : MOJIARR(10, 4) = "外国語" : MOJIARR(11, 4) = "" : MOJIARR(12, 4) = "音楽" : MOJIARR(13, 4) = "美術" : MOJIARR(14, 4) = "保健" : MOJIARR(15, 4) = "体育" : MOJIARR(16, 4) = "技術・" : MOJIARR(17, 4) = "　家庭" : MOJIARR(18, 4) = "小計" : MOJIARR(19, 4) = "５を与えた人数" : MOJIARR(20, 4) = "４を与えた人数" : MOJIARR(21, 4) = "３を与えた人数" : MOJIARR(22, 4) = "２を与えた人数" : MOJIARR(23, 4) = "１を与えた人数" : MOJIARR(24, 4) = "-9"
        MOJIARR(0, 5) = 2 : MOJIARR(1, 5) = 1 : MOJIARR(2, 5) = 2 : MOJIARR(3, 5) = 0 : MOJIARR(4, 5) = 0 : MOJIARR(5, 5) = 0 : MOJIARR(6, 5) = 0 : MOJIARR(7, 5) = 0 : MOJIARR(8, 5) = 0 : MOJIARR(9, 5) = 0 : MOJIARR(10, 5) = 0 : MOJIARR(11, 5) = 0 : MOJIARR(12, 5) = 0 : MOJIARR(13, 5) = 0 : MOJIARR(14, 5) = 0 : MOJIARR(15, 5) = 0 : MOJIARR(16, 5) = 0 : MOJIARR(17, 5) = 0 : MOJIARR(18, 5) = 0 : MOJIARR(19, 5) = 0 : MOJIARR(20, 5) = 0 : MOJIARR(21, 5) = 0 : MOJIARR(22, 5) = 0 : MOJIARR(23, 5) = 0 : MOJIARR(24, 5) = 0

        Y = -1
100:
        Y = Y + 1
        ' The loop walks the rows from 0 and stops at the "-9" row. A row whose text is "-8" is
        ' skipped when there is no next page and otherwise ends the loop.
        If MOJIARR(Y, 4) = "-9" Then
            GoTo 110
        ElseIf MOJIARR(Y, 4) = "-8" Then
            If NINZU(PAGE + 1) = 0 Then
                GoTo 100
            Else
                GoTo 110
            End If
        ElseIf Chousa.様式CHB.Checked = True And Y = 0 Then
            ' When the form-label checkbox is ticked, the first row's heading is replaced by a
            ' blank, so the form number is not printed.
            MOJIARR(Y, 4) = " "
        Else
        End If

        固定文字印刷(MOJIARR(Y, 0), MOJIARR(Y, 1), MOJIARR(Y, 2), MOJIARR(Y, 3), MOJIARR(Y, 4), MOJIARR(Y, 5), X1, Y1, e)
        GoTo 100
110:
        ' Rows stop at this page's head count, which is at most 30.
        For Y = 1 To 30
            If Y > NINZU(PAGE) Then Exit For
            ' Str puts a leading space before positive numbers, and Mid from position 2 drops it.
            ' The number runs on across pages: row 1 of page 2 prints 31, at y = 2198 - 60.5 =
            ' 2137.5.
            MOJI = Mid(Str(Y + (PAGE - 1) * 30), 2, 4)

            PKAN(0.5, MOJI, 168, 2198 - 60.5 * Y, 45, 120, X1, Y1, e)

        Next Y

        ' FUKA rows are passed whole to 四角円印刷, and a row with -9 in column 0 ends the table.
        ReDim FUKA(3, 6)
        FUKA(0, 0) = 2 : FUKA(0, 1) = 50 : FUKA(0, 2) = 2427 : FUKA(0, 3) = 440 : FUKA(0, 4) = 2320 : FUKA(0, 5) = 0 : FUKA(0, 6) = 0
        FUKA(1, 0) = 3.5 : FUKA(1, 1) = 1400 : FUKA(1, 2) = 2512 : FUKA(1, 3) = 1821 : FUKA(1, 4) = 2430 : FUKA(1, 5) = 0 : FUKA(1, 6) = 0
        FUKA(2, 0) = 3.5 : FUKA(2, 1) = 50 : FUKA(2, 2) = 2280 : FUKA(2, 3) = 1821 : FUKA(2, 4) = 50 : FUKA(2, 5) = 0 : FUKA(2, 6) = 0
        FUKA(3, 0) = -9 : FUKA(3, 1) = -9 : FUKA(3, 2) = -9 : FUKA(3, 3) = -9 : FUKA(3, 4) = -9 : FUKA(3, 5) = 0 : FUKA(3, 6) = 0
        ROWCOUNT = -1
150:
        ROWCOUNT = ROWCOUNT + 1
        If FUKA(ROWCOUNT, 0) = -9 Then
            GoTo 200
        ElseIf FUKA(ROWCOUNT, 0) = -8 Then
            If NINZU(PAGE + 1) = 0 Then
                GoTo 150
            Else
                GoTo 200
            End If
        End If
        四角円印刷(FUKA(ROWCOUNT, 0), FUKA(ROWCOUNT, 1), FUKA(ROWCOUNT, 2), FUKA(ROWCOUNT, 3), FUKA(ROWCOUNT, 4), FUKA(ROWCOUNT, 5), FUKA(ROWCOUNT, 6), X1, Y1, e)
        GoTo 150

200:
        ' SEN rows hold a line width in column 0 followed by the values passed to 罫線印刷, with a -9
        ' row as terminator.
        ReDim SEN(6, 4)
        SEN(0, 0) = 2 : SEN(0, 1) = 285 : SEN(0, 2) = 2280 : SEN(0, 3) = -1 : SEN(0, 4) = 50
        SEN(1, 0) = 3.5 : SEN(1, 1) = 50 : SEN(1, 2) = 350 : SEN(1, 3) = 1821 : SEN(1, 4) = -1
        SEN(2, 0) = 2 : SEN(2, 1) = 285 : SEN(2, 2) = 290 : SEN(2, 3) = 1821 : SEN(2, 4) = -1
        SEN(3, 0) = 2 : SEN(3, 1) = 285 : SEN(3, 2) = 230 : SEN(3, 3) = 1821 : SEN(3, 4) = -1
        SEN(4, 0) = 2 : SEN(4, 1) = 285 : SEN(4, 2) = 170 : SEN(4, 3) = 1821 : SEN(4, 4) = -1
        SEN(5, 0) = 2 : SEN(5, 1) = 285 : SEN(5, 2) = 110 : SEN(5, 3) = 1821 : SEN(5, 4) = -1
        SEN(6, 0) = -9 : SEN(6, 1) = -9 : SEN(6, 2) = -9 : SEN(6, 3) = -9 : SEN(6, 4) = -9
        ROWCOUNT = -1
250:
        ROWCOUNT = ROWCOUNT + 1
        If SEN(ROWCOUNT, 0) = -9 Then
            GoTo 500
        ElseIf SEN(ROWCOUNT, 0) = -8 Then
            ' Unlike the other tables, a "-8" row with a next page present jumps to 800 and skips
            ' the ruled student grid.
            If NINZU(PAGE + 1) = 0 Then
                GoTo 250
            Else
                GoTo 800
            End If
        End If
        罫線印刷(SEN(ROWCOUNT, 0), SEN(ROWCOUNT, 1), SEN(ROWCOUNT, 2), SEN(ROWCOUNT, 3), SEN(ROWCOUNT, 4), X1, Y1, e)
        GoTo 250

500:
        For Y = 0 To 29
            Y2 = 2165 - 60.5 * Y
            If Y = 0 Or Y Mod 5 = 0 Then
                罫線印刷(2, 50, Y2, 1821, Y2, X1, Y1, e)
            Else
                罫線印刷(0.5, 50, Y2, 1821, Y2, X1, Y1, e)
            End If
        Next Y

        For X = 0 To 8
            罫線印刷(2, 570 + 139 * X, 2280, 570 + 139 * X, 50, X1, Y1, e)
        Next X

800:
        ' Prints the total sheet count ZENMAI and this page's number as full-width digits.
        MOJI = StrConv(ZENMAI.ToString, vbWide, 0)
        PKAN(0.5, MOJI, 1470, 2475, 48, 60, X1, Y1, e)
        MOJI = StrConv(PAGE.ToString, vbWide, 0)
        PKAN(0.5, MOJI, 1720, 2475, 48, 60, X1, Y1, e)

        Dim SUJI, k As Integer
900:
        ' SUJI counts the footnotes on this page, so each note stacks 40 lower than the previous
        ' one.
        SUJI = 0
        Y = 1
1000:
        ' COUNTNIN is the shared cursor into XX. It advances once per student and is not reset
        ' between pages, so the next page continues with the following student.
        COUNTNIN = COUNTNIN + 1
        J = COUNTNIN

        For II = 1 To 9
            ' XX columns 136 to 144 hold the nine subject grades, drawn 139 apart starting at x =
            ' 639. For example, row Y = 1 sits at y = 2138.5.
            MOJI = StrConv(XX(J, 135 + II), vbWide, 0)

            X = 500 + 139 * II
            Y2 = 2199 - 60.5 * Y
            PKAN(0.5, MOJI, X, Y2, 40, 100, X1, Y1, e)

        Next II
        ' A circle mark in column 34, in either of the two circle characters tested, adds a
        ' footnote with the student's running number. On page 2, row 3, that number is 33.
        If XX(J, 34).Contains("〇") = True Or XX(J, 34).Contains("○") = True Then
            SUJI = SUJI + 1

            k = 30 * (PAGE - 1) + Y

            MOJI = k.ToString & "番は全教科、特別な教育課程による"
            PKAN(0, MOJI, 200, 40 - 40 * SUJI, 35, 1000, X1, Y1, e)
        End If
700:
        ' Tallies this page's grades per subject into N54321(subject, 1..5), where column 1 counts
        ' fives and column 5 counts ones. A grade matches either by its numeric value or by
        ' containing the full-width digit, and empty cells are not counted.
        For I = 1 To 9
            If XX(J, 135 + I) = "" Then
            Else
                If Val(XX(J, 135 + I)) = 5 Or XX(J, 135 + I).Contains("５") = True Then N54321(I, 1) = N54321(I, 1) + 1
                If Val(XX(J, 135 + I)) = 4 Or XX(J, 135 + I).Contains("４") = True Then N54321(I, 2) = N54321(I, 2) + 1
                If Val(XX(J, 135 + I)) = 3 Or XX(J, 135 + I).Contains("３") = True Then N54321(I, 3) = N54321(I, 3) + 1
                If Val(XX(J, 135 + I)) = 2 Or XX(J, 135 + I).Contains("２") = True Then N54321(I, 4) = N54321(I, 4) + 1
                If Val(XX(J, 135 + I)) = 1 Or XX(J, 135 + I).Contains("１") = True Then N54321(I, 5) = N54321(I, 5) + 1
            End If
705:
        Next I


        ' The loop ends after this page's head count NINZU(PAGE) or after 30 rows, whichever comes
        ' first.
        If Y >= NINZU(PAGE) Then         '**** 一枚のA4に収まる人数
            GoTo 7000
        Else
            Y = Y + 1
        End If

        If Y <= 30 Then GoTo 1000
7000:
        ' Prints the five per-grade counts for each subject at y = 326, 266, 206, 146 and 86, and
        ' builds the subject's total in column 6 while doing so.
        For II = 1 To 9
            For Y = 1 To 5
                MOJI = N54321(II, Y).ToString
                X = 500 + 139 * II
                Y2 = 326 - (Y - 1) * 60
                PKAN(0.5, MOJI, X, Y2, 45, 100, X1, Y1, e)
                If Y <= 5 Then N54321(II, 6) = N54321(II, 6) + N54321(II, Y)
            Next Y
        Next II
        ' The grand totals in G54321 are only added to while SUPERSW2 is 0, so they do not grow a
        ' second time during a real print where SUPERSW2 is 1.
        If SUPERSW2 = 0 Then
            For J = 1 To 11
                For I = 1 To 6
                    G54321(J, I) = G54321(J, I) + N54321(J, I)
                Next I
            Next J
            GOUKEI = GOUKEI + SYOUKEI
        End If
7100:

        ' The per-page counts and SYOUKEI are cleared so the next page starts from zero.
        For J = 1 To 11
            For I = 1 To 6
                N54321(J, I) = 0
            Next I
        Next J
        SYOUKEI = 0

9999:
        ' In single-page mode the job ends here and all flags are cleared for the next print.
        If POIP = 2 Then
            SUPERSW2 = 0
            PAGESW = 0
            POIP = 0
            e.HasMorePages = False
            Exit Sub
        End If

        ' When the next page has students, another student page follows. Otherwise JUMPSW makes
        ' the next call draw the totals page.
        If NINZU(PAGE + 1) > 0 Then
            e.HasMorePages = True
            PAGE = PAGE + 1
        Else
            JUMPSW = 1
            e.HasMorePages = True

        End If

        Exit Sub

pprint:
        I2800 = 2420
        X1 = -20
        ' Errors from the seal image, such as a missing image, are ignored until On Error GoTo 0,
        ' so the rest of the page still prints.
        On Error Resume Next
        PRTWIDTH = 0 : PRTHEIGHT = 0
        M = Val(IMGBIG)
        N = 印鑑PB.Image.Width
        If 印鑑PB.Image.Height > N Then
            N = 印鑑PB.Image.Height
        End If

        ' The longer image side is scaled to 230 and then by IMGBIG/55. For example, a 460×230
        ' image with IMGBIG "55" gives 230×115; with IMGBIG "110" it gives 460×230.
        PRTWIDTH = 印鑑PB.Image.Width * M / 55 * (230 / N)
        PRTHEIGHT = 印鑑PB.Image.Height * M / 55 * (230 / N)

        ' The image is centred on a fixed anchor point shifted by the IMGSAYUU and IMGUESITA
        ' offsets. The offsets are divided by 0.254 rather than 2.54, so each offset unit moves
        ' the image ten times as far as a layout unit; the anchor x is 1670/2.54 ≈ 657.5 plus X1.
        OBJWIDTH = 1670 / 2.54 + Val(IMGSAYUU) / 0.254 + X1 - PRTWIDTH / 2
        OBJHEIGHT = (I2800 - 163) / 2.54 - Val(IMGUESITA) / 0.254 + Y1 - PRTHEIGHT / 2
        ' The seal image is drawn only when an image name is set.
        If IMGNAME = "" Then
        Else
            Me.IMG = Me.印鑑PB.Image
            e.Graphics.DrawImage(IMG, OBJWIDTH, OBJHEIGHT, PRTWIDTH, PRTHEIGHT)
        End If
        On Error GoTo 0

        ' The totals-page layout uses the same row format, with rows 22 to 31 pairing the count
        ' and percent labels at the y values used further down.
        ReDim MOJIARR(40, 5)

        MOJIARR(0, 0) = 30 : MOJIARR(1, 0) = 70 : MOJIARR(2, 0) = 90 : MOJIARR(3, 0) = 250 : MOJIARR(4, 0) = 56 : MOJIARR(5, 0) = 56 : MOJIARR(6, 0) = 56 : MOJIARR(7, 0) = 56 : MOJIARR(8, 0) = 56 : MOJIARR(9, 0) = 140 : MOJIARR(10, 0) = 456 : MOJIARR(11, 0) = 585 : MOJIARR(12, 0) = 714 : MOJIARR(13, 0) = 843 : MOJIARR(14, 0) = 967 : MOJIARR(15, 0) = 967 : MOJIARR(16, 0) = 1101 : MOJIARR(17, 0) = 1230 : MOJIARR(18, 0) = 1359 : MOJIARR(19, 0) = 1359 : MOJIARR(20, 0) = 1491 : MOJIARR(21, 0) = 1478 : MOJIARR(22, 0) = 282 : MOJIARR(23, 0) = 265 : MOJIARR(24, 0) = 282 : MOJIARR(25, 0) = 265 : MOJIARR(26, 0) = 282 : MOJIARR(27, 0) = 265 : MOJIARR(28, 0) = 282 : MOJIARR(29, 0) = 265 : MOJIARR(30, 0) = 282 : MOJIARR(31, 0) = 265 : MOJIARR(32, 0) = 60 : MOJIARR(33, 0) = 595 : MOJIARR(34, 0) = 970 : MOJIARR(35, 0) = 60 : MOJIARR(36, 0) = 1127 : MOJIARR(37, 0) = 200 : MOJIARR(38, 0) = 880 : MOJIARR(39, 0) = 1627 : MOJIARR(40, 0) = -9
        MOJIARR(0, 1) = 2500 : MOJIARR(1, 1) = 2335 : MOJIARR(2, 1) = 2060 : MOJIARR(3, 1) = 2170 : MOJIARR(4, 1) = 1889 : MOJIARR(5, 1) = 1647 : MOJIARR(6, 1) = 1405 : MOJIARR(7, 1) = 1163 : MOJIARR(8, 1) = 921 : MOJIARR(9, 1) = 720 : MOJIARR(10, 1) = 2115 : MOJIARR(11, 1) = 2115 : MOJIARR(12, 1) = 2115 : MOJIARR(13, 1) = 2115 : MOJIARR(14, 1) = 2115 : MOJIARR(15, 1) = 2095 : MOJIARR(16, 1) = 2115 : MOJIARR(17, 1) = 2115 : MOJIARR(18, 1) = 2135 : MOJIARR(19, 1) = 2095 : MOJIARR(20, 1) = 2135 : MOJIARR(21, 1) = 2095 : MOJIARR(22, 1) = 1950 : MOJIARR(23, 1) = 1829 : MOJIARR(24, 1) = 1708 : MOJIARR(25, 1) = 1587 : MOJIARR(26, 1) = 1466 : MOJIARR(27, 1) = 1345 : MOJIARR(28, 1) = 1224 : MOJIARR(29, 1) = 1103 : MOJIARR(30, 1) = 982 : MOJIARR(31, 1) = 861 : MOJIARR(32, 1) = 550 : MOJIARR(33, 1) = 550 : MOJIARR(34, 1) = 550 : MOJIARR(35, 1) = 300 : MOJIARR(36, 1) = 300 : MOJIARR(37, 1) = 163 : MOJIARR(38, 1) = 163 : MOJIARR(39, 1) = 163 : MOJIARR(40, 1) = -9
        MOJIARR(0, 2) = 28 : MOJIARR(1, 2) = 45 : MOJIARR(2, 2) = 35 : MOJIARR(3, 2) = 35 : MOJIARR(4, 2) = 35 : MOJIARR(5, 2) = 35 : MOJIARR(6, 2) = 35 : MOJIARR(7, 2) = 35 : MOJIARR(8, 2) = 35 : MOJIARR(9, 2) = 35 : MOJIARR(10, 2) = 35 : MOJIARR(11, 2) = 35 : MOJIARR(12, 2) = 35 : MOJIARR(13, 2) = 35 : MOJIARR(14, 2) = 35 : MOJIARR(15, 2) = 35 : MOJIARR(16, 2) = 35 : MOJIARR(17, 2) = 35 : MOJIARR(18, 2) = 35 : MOJIARR(19, 2) = 35 : MOJIARR(20, 2) = 35 : MOJIARR(21, 2) = 35 : MOJIARR(22, 2) = 35 : MOJIARR(23, 2) = 35 : MOJIARR(24, 2) = 35 : MOJIARR(25, 2) = 35 : MOJIARR(26, 2) = 35 : MOJIARR(27, 2) = 35 : MOJIARR(28, 2) = 35 : MOJIARR(29, 2) = 35 : MOJIARR(30, 2) = 35 : MOJIARR(31, 2) = 35 : MOJIARR(32, 2) = 22 : MOJIARR(33, 2) = 22 : MOJIARR(34, 2) = 22 : MOJIARR(35, 2) = 35 : MOJIARR(36, 2) = 35 : MOJIARR(37, 2) = 35 : MOJIARR(38, 2) = 35 : MOJIARR(39, 2) = 35 : MOJIARR(40, 2) = -9
        MOJIARR(0, 3) = 280 : MOJIARR(1, 3) = 510 : MOJIARR(2, 3) = 110 : MOJIARR(3, 3) = 90 : MOJIARR(4, 3) = 175 : MOJIARR(5, 3) = 175 : MOJIARR(6, 3) = 175 : MOJIARR(7, 3) = 175 : MOJIARR(8, 3) = 175 : MOJIARR(9, 3) = 200 : MOJIARR(10, 3) = 100 : MOJIARR(11, 3) = 100 : MOJIARR(12, 3) = 100 : MOJIARR(13, 3) = 100 : MOJIARR(14, 3) = 110 : MOJIARR(15, 3) = 110 : MOJIARR(16, 3) = 100 : MOJIARR(17, 3) = 100 : MOJIARR(18, 3) = 100 : MOJIARR(19, 3) = 100 : MOJIARR(20, 3) = 110 : MOJIARR(21, 3) = 110 : MOJIARR(22, 3) = 110 : MOJIARR(23, 3) = 150 : MOJIARR(24, 3) = 110 : MOJIARR(25, 3) = 150 : MOJIARR(26, 3) = 110 : MOJIARR(27, 3) = 150 : MOJIARR(28, 3) = 110 : MOJIARR(29, 3) = 150 : MOJIARR(30, 3) = 110 : MOJIARR(31, 3) = 150 : MOJIARR(32, 3) = 550 : MOJIARR(33, 3) = 390 : MOJIARR(34, 3) = 630 : MOJIARR(35, 3) = 1000 : MOJIARR(36, 3) = 415 : MOJIARR(37, 3) = 110 : MOJIARR(38, 3) = 150 : MOJIARR(39, 3) = 70 : MOJIARR(40, 3) = -9
        MOJIARR(0, 4) = "（様式４－３）ｃ表" : MOJIARR(1, 4) = "合　計（評定分布表）" : MOJIARR(2, 4) = "評定" : MOJIARR(3, 4) = "教科" : MOJIARR(4, 4) = "５を与えた" : MOJIARR(5, 4) = "４を与えた" : MOJIARR(6, 4) = "３を与えた" : MOJIARR(7, 4) = "２を与えた" : MOJIARR(8, 4) = "１を与えた" : MOJIARR(9, 4) = "人数合計" : MOJIARR(10, 4) = "国語" : MOJIARR(11, 4) = "社会" : MOJIARR(12, 4) = "数学" : MOJIARR(13, 4) = "理科" : MOJIARR(14, 4) = "外国語" : MOJIARR(15, 4) = "" : MOJIARR(16, 4) = "音楽" : MOJIARR(17, 4) = "美術" : MOJIARR(18, 4) = "保健" : MOJIARR(19, 4) = "体育" : MOJIARR(20, 4) = "技術・" : MOJIARR(21, 4) = "　家庭" : MOJIARR(22, 4) = "人数" : MOJIARR(23, 4) = "割合(％)" : MOJIARR(24, 4) = "人数" : MOJIARR(25, 4) = "割合(％)" : MOJIARR(26, 4) = "人数" : MOJIARR(27, 4) = "割合(％)" : MOJIARR(28, 4) = "人数" : MOJIARR(29, 4) = "割合(％)" : MOJIARR(30, 4) = "人数" : MOJIARR(31, 4) = "割合(％)" : MOJIARR(32, 4) = "備考 ： 割合（％）は、小数第２位を四捨五入し" : MOJIARR(33, 4) = "小数第１位まで示すものとする。" : MOJIARR(34, 4) = "また、割合（％）の計が１００とならない場合もある。" : MOJIARR(35, 4) = "この成績一覧表の記載事項に誤りがないことを証明する。" : MOJIARR(36, 4) = "令和　　年　　月　　日" : MOJIARR(37, 4) = "学校名" : MOJIARR(38, 4) = "校長氏名" : MOJIARR(39, 4) = "職印" : MOJIARR(40, 4) = "-9"
        MOJIARR(0, 5) = 2 : MOJIARR(1, 5) = 1 : MOJIARR(2, 5) = 0 : MOJIARR(3, 5) = 0 : MOJIARR(4, 5) = 0 : MOJIARR(5, 5) = 0 : MOJIARR(6, 5) = 0 : MOJIARR(7, 5) = 0 : MOJIARR(8, 5) = 0 : MOJIARR(9, 5) = 0 : MOJIARR(10, 5) = 0 : MOJIARR(11, 5) = 0 : MOJIARR(12, 5) = 0 : MOJIARR(13, 5) = 0 : MOJIARR(14, 5) = 0 : MOJIARR(15, 5) = 0 : MOJIARR(16, 5) = 0 : MOJIARR(17, 5) = 0 : MOJIARR(18, 5) = 0 : MOJIARR(19, 5) = 0 : MOJIARR(20, 5) = 0 : MOJIARR(21, 5) = 0 : MOJIARR(22, 5) = 0 : MOJIARR(23, 5) = 0 : MOJIARR(24, 5) = 0 : MOJIARR(25, 5) = 0 : MOJIARR(26, 5) = 0 : MOJIARR(27, 5) = 0 : MOJIARR(28, 5) = 0 : MOJIARR(29, 5) = 0 : MOJIARR(30, 5) = 0 : MOJIARR(31, 5) = 0 : MOJIARR(32, 5) = 0 : MOJIARR(33, 5) = 1 : MOJIARR(34, 5) = 0 : MOJIARR(35, 5) = 0 : MOJIARR(36, 5) = 0 : MOJIARR(37, 5) = 0 : MOJIARR(38, 5) = 0 : MOJIARR(39, 5) = 0 : MOJIARR(40, 5) = 0

1050:
        Y = -1
1100:
        Y = Y + 1
        ' There is no "-8" handling here, so every row up to the "-9" terminator is printed.
        If MOJIARR(Y, 4) = "-9" Then
            GoTo 1150
        Else
        End If
        If Chousa.様式CHB.Checked = True And Y = 0 Then
            MOJIARR(Y, 4) = " "
        Else
        End If
        固定文字印刷(MOJIARR(Y, 0), MOJIARR(Y, 1), MOJIARR(Y, 2), MOJIARR(Y, 3), MOJIARR(Y, 4), MOJIARR(Y, 5), X1, Y1, e)
        GoTo 1100

1150:
        ' The boxes for this page are drawn row by row until the -9 row, with no check on further
        ' pages.
        ReDim FUKA(3, 6)
        FUKA(0, 0) = 2 : FUKA(0, 1) = 50 : FUKA(0, 2) = 2390 : FUKA(0, 3) = 577 : FUKA(0, 4) = 2280 : FUKA(0, 5) = 0 : FUKA(0, 6) = 0
        FUKA(1, 0) = 3 : FUKA(1, 1) = 50 : FUKA(1, 2) = 2220 : FUKA(1, 3) = 1609 : FUKA(1, 4) = 640 : FUKA(1, 5) = 0 : FUKA(1, 6) = 0
        FUKA(2, 0) = -1.5 : FUKA(2, 1) = 1605 : FUKA(2, 2) = 225 : FUKA(2, 3) = 1735 : FUKA(2, 4) = 100 : FUKA(2, 5) = 0 : FUKA(2, 6) = 0
        FUKA(3, 0) = -9 : FUKA(3, 1) = -9 : FUKA(3, 2) = -9 : FUKA(3, 3) = -9 : FUKA(3, 4) = -9 : FUKA(3, 5) = 0 : FUKA(3, 6) = 0
        ROWCOUNT = -1
1200:
        ROWCOUNT = ROWCOUNT + 1
        If FUKA(ROWCOUNT, 0) = -9 Then
            GoTo 1220
        Else
        End If
        四角円印刷(FUKA(ROWCOUNT, 0), FUKA(ROWCOUNT, 1), FUKA(ROWCOUNT, 2), FUKA(ROWCOUNT, 3), FUKA(ROWCOUNT, 4), FUKA(ROWCOUNT, 5), FUKA(ROWCOUNT, 6), X1, Y1, e)
        GoTo 1200

1220:
        ' Ruling for the totals grid, walked until the -9 row at index 35.
        ReDim SEN(35, 4)
        SEN(0, 0) = 2 : SEN(0, 1) = 50 : SEN(0, 2) = 2220 : SEN(0, 3) = 440 : SEN(0, 4) = 2010
        SEN(1, 0) = 2 : SEN(1, 1) = 50 : SEN(1, 2) = 2010 : SEN(1, 3) = 440 : SEN(1, 4) = -1
        SEN(2, 0) = 2 : SEN(2, 1) = 50 : SEN(2, 2) = 1768 : SEN(2, 3) = 440 : SEN(2, 4) = -1
        SEN(3, 0) = 2 : SEN(3, 1) = 50 : SEN(3, 2) = 1526 : SEN(3, 3) = 440 : SEN(3, 4) = -1
        SEN(4, 0) = 2 : SEN(4, 1) = 50 : SEN(4, 2) = 1284 : SEN(4, 3) = 440 : SEN(4, 4) = -1
        SEN(5, 0) = 2 : SEN(5, 1) = 50 : SEN(5, 2) = 1042 : SEN(5, 3) = 440 : SEN(5, 4) = -1
        SEN(6, 0) = 3 : SEN(6, 1) = 50 : SEN(6, 2) = 800 : SEN(6, 3) = 440 : SEN(6, 4) = -1
        SEN(7, 0) = 2 : SEN(7, 1) = 448 : SEN(7, 2) = 2010 : SEN(7, 3) = 1609 : SEN(7, 4) = -1
        SEN(8, 0) = 2 : SEN(8, 1) = 448 : SEN(8, 2) = 1768 : SEN(8, 3) = 1609 : SEN(8, 4) = -1
        SEN(9, 0) = 2 : SEN(9, 1) = 448 : SEN(9, 2) = 1526 : SEN(9, 3) = 1609 : SEN(9, 4) = -1
        SEN(10, 0) = 2 : SEN(10, 1) = 448 : SEN(10, 2) = 1284 : SEN(10, 3) = 1609 : SEN(10, 4) = -1
        SEN(11, 0) = 2 : SEN(11, 1) = 448 : SEN(11, 2) = 1042 : SEN(11, 3) = 1609 : SEN(11, 4) = -1
        SEN(12, 0) = 3 : SEN(12, 1) = 448 : SEN(12, 2) = 800 : SEN(12, 3) = 1609 : SEN(12, 4) = -1
        SEN(13, 0) = -1.5 : SEN(13, 1) = 245 : SEN(13, 2) = 2010 : SEN(13, 3) = -1 : SEN(13, 4) = 800
        SEN(14, 0) = -1.5 : SEN(14, 1) = 245 : SEN(14, 2) = 1889 : SEN(14, 3) = 440 : SEN(14, 4) = -1
        SEN(15, 0) = -1.5 : SEN(15, 1) = 448 : SEN(15, 2) = 1889 : SEN(15, 3) = 1609 : SEN(15, 4) = -1
        SEN(16, 0) = -1.5 : SEN(16, 1) = 245 : SEN(16, 2) = 1647 : SEN(16, 3) = 440 : SEN(16, 4) = -1
        SEN(17, 0) = -1.5 : SEN(17, 1) = 448 : SEN(17, 2) = 1647 : SEN(17, 3) = 1609 : SEN(17, 4) = -1
        SEN(18, 0) = -1.5 : SEN(18, 1) = 245 : SEN(18, 2) = 1405 : SEN(18, 3) = 440 : SEN(18, 4) = -1
        SEN(19, 0) = -1.5 : SEN(19, 1) = 448 : SEN(19, 2) = 1405 : SEN(19, 3) = 1609 : SEN(19, 4) = -1
        SEN(20, 0) = -1.5 : SEN(20, 1) = 245 : SEN(20, 2) = 1163 : SEN(20, 3) = 440 : SEN(20, 4) = -1
        SEN(21, 0) = -1.5 : SEN(21, 1) = 448 : SEN(21, 2) = 1163 : SEN(21, 3) = 1609 : SEN(21, 4) = -1
        SEN(22, 0) = -1.5 : SEN(22, 1) = 245 : SEN(22, 2) = 921 : SEN(22, 3) = 440 : SEN(22, 4) = -1
        SEN(23, 0) = -1.5 : SEN(23, 1) = 448 : SEN(23, 2) = 921 : SEN(23, 3) = 1609 : SEN(23, 4) = -1
        SEN(24, 0) = 0.5 : SEN(24, 1) = 600 : SEN(24, 2) = 538 : SEN(24, 3) = 970 : SEN(24, 4) = -1
        SEN(25, 0) = 2 : SEN(25, 1) = 440 : SEN(25, 2) = 2220 : SEN(25, 3) = -1 : SEN(25, 4) = 640
        SEN(26, 0) = 2 : SEN(26, 1) = 448 : SEN(26, 2) = 2220 : SEN(26, 3) = -1 : SEN(26, 4) = 640
        SEN(27, 0) = 2 : SEN(27, 1) = 577 : SEN(27, 2) = 2220 : SEN(27, 3) = -1 : SEN(27, 4) = 640
        SEN(28, 0) = 2 : SEN(28, 1) = 706 : SEN(28, 2) = 2220 : SEN(28, 3) = -1 : SEN(28, 4) = 640
        SEN(29, 0) = 2 : SEN(29, 1) = 835 : SEN(29, 2) = 2220 : SEN(29, 3) = -1 : SEN(29, 4) = 640
        SEN(30, 0) = 2 : SEN(30, 1) = 964 : SEN(30, 2) = 2220 : SEN(30, 3) = -1 : SEN(30, 4) = 640
        SEN(31, 0) = 2 : SEN(31, 1) = 1093 : SEN(31, 2) = 2220 : SEN(31, 3) = -1 : SEN(31, 4) = 640
        SEN(32, 0) = 2 : SEN(32, 1) = 1222 : SEN(32, 2) = 2220 : SEN(32, 3) = -1 : SEN(32, 4) = 640
        SEN(33, 0) = 2 : SEN(33, 1) = 1351 : SEN(33, 2) = 2220 : SEN(33, 3) = -1 : SEN(33, 4) = 640
        SEN(34, 0) = 2 : SEN(34, 1) = 1488 : SEN(34, 2) = 2220 : SEN(34, 3) = -1 : SEN(34, 4) = 640
        SEN(35, 0) = -9 : SEN(35, 1) = -9 : SEN(35, 2) = -9 : SEN(35, 3) = -9 : SEN(35, 4) = -9
        ROWCOUNT = -1
1250:
        ROWCOUNT = ROWCOUNT + 1
        If SEN(ROWCOUNT, 0) = -9 Then
            GoTo 1500
        Else
        End If
        罫線印刷(SEN(ROWCOUNT, 0), SEN(ROWCOUNT, 1), SEN(ROWCOUNT, 2), SEN(ROWCOUNT, 3), SEN(ROWCOUNT, 4), X1, Y1, e)
        GoTo 1250
1500:
        ' The certification date prints from the form's year, month and day text boxes as typed.
        MOJI = TB年.Text
        PKAN(0.5, MOJI, 1238, 303, 45, 60, X1, Y1, e)
        MOJI = TB月.Text
        PKAN(0.5, MOJI, 1350, 303, 45, 60, X1, Y1, e)
        MOJI = TB日.Text
        PKAN(0.5, MOJI, 1455, 303, 45, 60, X1, Y1, e)

        ' The school and principal names come from Chousa.
        MOJI = Chousa.S中学名
        PKAN(0, MOJI, 360, 165, 48, 440, X1, Y1, e)
        MOJI = Chousa.S校長
        PKAN(0, Chousa.S校長, 1150, 165, 48, 350, X1, Y1, e)

1850:

        ' Grand counts for subjects 1 to 9 go in columns 129 apart starting at x = 513, with rows
        ' at 1950, 1708, 1466, 1224 and 982 for fives to ones. The subject total is placed at y =
        ' 720 instead.
        For J = 1 To 9
            For Y = 1 To 6
                MOJI = G54321(J, Y).ToString
                X = 384 + 129 * J
                Y2 = 1950 - 242 * (Y - 1)
                If Y = 6 Then Y2 = 720
                PKAN(0.5, MOJI, X, Y2, 45, 110, X1, Y1, e)
            Next Y
        Next J
        ' Each percentage is count / subject total × 100 with one decimal, or 0 when the total is
        ' 0, so there is no division by zero. For example, 7 of 30 gives 23.333…, printed "23.3",
        ' on the row 121 below its count.
        For J = 1 To 9
            TEMP9 = 0
            For Y = 1 To 5
                If G54321(J, 6) > 0 Then
                    TEMP9 = G54321(J, Y) / G54321(J, 6) * 100
                Else
                    TEMP9 = 0
                End If
                MOJI = TEMP9.ToString("0.0")
                X = 384 + 129 * J
                Y2 = 1829 - 242 * (Y - 1)
                PKAN(0.5, MOJI, X, Y2, 45, 110, X1, Y1, e)
            Next Y
1900:
        Next J


2000:
        ' In single-page mode the job ends after the totals page. Otherwise JUMPEND makes the next
        ' call draw the enrolment page.
        If POIP = 2 Then
            SUPERSW2 = 0
            PAGESW = 0
            POIP = 0
            e.HasMorePages = False
            Exit Sub
        End If
        e.HasMorePages = True
        JUMPEND = 1
        Exit Sub

5000:
        ' Enrolment page: fixed text, boxes and lines, then the school name, head counts and
        ' transfer lists.
        I2800 = 2420
        X1 = -40
        ReDim MOJIARR(17, 5)

        MOJIARR(0, 0) = 30 : MOJIARR(1, 0) = 450 : MOJIARR(2, 0) = 1060 : MOJIARR(3, 0) = 90 : MOJIARR(4, 0) = 120 : MOJIARR(5, 0) = 60 : MOJIARR(6, 0) = 960 : MOJIARR(7, 0) = 620 : MOJIARR(8, 0) = 955 : MOJIARR(9, 0) = 1290 : MOJIARR(10, 0) = 90 : MOJIARR(11, 0) = 90 : MOJIARR(12, 0) = 620 : MOJIARR(13, 0) = 1010 : MOJIARR(14, 0) = 1380 : MOJIARR(15, 0) = 90 : MOJIARR(16, 0) = 90 : MOJIARR(17, 0) = -9
        MOJIARR(0, 1) = 2500 : MOJIARR(1, 1) = 2400 : MOJIARR(2, 1) = 2193 : MOJIARR(3, 1) = 2010 : MOJIARR(4, 1) = 1825 : MOJIARR(5, 1) = 1785 : MOJIARR(6, 1) = 1805 : MOJIARR(7, 1) = 1670 : MOJIARR(8, 1) = 1670 : MOJIARR(9, 1) = 1670 : MOJIARR(10, 1) = 1422 : MOJIARR(11, 1) = 1378 : MOJIARR(12, 1) = 1070 : MOJIARR(13, 1) = 1070 : MOJIARR(14, 1) = 1070 : MOJIARR(15, 1) = 822 : MOJIARR(16, 1) = 778 : MOJIARR(17, 1) = -9
        MOJIARR(0, 2) = 28 : MOJIARR(1, 2) = 52 : MOJIARR(2, 2) = 30 : MOJIARR(3, 2) = 40 : MOJIARR(4, 2) = 34 : MOJIARR(5, 2) = 28 : MOJIARR(6, 2) = 35 : MOJIARR(7, 2) = 34 : MOJIARR(8, 2) = 34 : MOJIARR(9, 2) = 34 : MOJIARR(10, 2) = 34 : MOJIARR(11, 2) = 34 : MOJIARR(12, 2) = 34 : MOJIARR(13, 2) = 34 : MOJIARR(14, 2) = 34 : MOJIARR(15, 2) = 34 : MOJIARR(16, 2) = 34 : MOJIARR(17, 2) = -9
        MOJIARR(0, 3) = 280 : MOJIARR(1, 3) = 900 : MOJIARR(2, 3) = 100 : MOJIARR(3, 3) = 430 : MOJIARR(4, 3) = 310 : MOJIARR(5, 3) = 420 : MOJIARR(6, 3) = 810 : MOJIARR(7, 3) = 150 : MOJIARR(8, 3) = 260 : MOJIARR(9, 3) = 455 : MOJIARR(10, 3) = 350 : MOJIARR(11, 3) = 350 : MOJIARR(12, 3) = 150 : MOJIARR(13, 3) = 160 : MOJIARR(14, 3) = 280 : MOJIARR(15, 3) = 350 : MOJIARR(16, 3) = 350 : MOJIARR(17, 3) = -9
        MOJIARR(0, 4) = "（様式４－１）ａ表" : MOJIARR(1, 4) = "平成２５年度第３学年成績一覧表" : MOJIARR(2, 4) = "学校名" : MOJIARR(3, 4) = "第３学年在籍者数等" : MOJIARR(4, 4) = "第３学年在籍者数" : MOJIARR(5, 4) = "(平成２５年１２月末日現在)" : MOJIARR(6, 4) = "名　（男　　　　名 ・ 女　　　　名）" : MOJIARR(7, 4) = "氏名" : MOJIARR(8, 4) = "転・編入学月日" : MOJIARR(9, 4) = "転・編入学前の在籍学校名" : MOJIARR(10, 4) = "平成２６年１月１日" : MOJIARR(11, 4) = "以降の転・編入学者" : MOJIARR(12, 4) = "氏名" : MOJIARR(13, 4) = "転学月日" : MOJIARR(14, 4) = "転学先の学校名" : MOJIARR(15, 4) = "平成２６年１月１日" : MOJIARR(16, 4) = "以降の転学者　　　" : MOJIARR(17, 4) = "-9"
        MOJIARR(0, 5) = 2 : MOJIARR(1, 5) = 1 : MOJIARR(2, 5) = 0 : MOJIARR(3, 5) = 1 : MOJIARR(4, 5) = 0 : MOJIARR(5, 5) = 0 : MOJIARR(6, 5) = 0 : MOJIARR(7, 5) = 0 : MOJIARR(8, 5) = 0 : MOJIARR(9, 5) = 0 : MOJIARR(10, 5) = 0 : MOJIARR(11, 5) = 0 : MOJIARR(12, 5) = 0 : MOJIARR(13, 5) = 0 : MOJIARR(14, 5) = 0 : MOJIARR(15, 5) = 0 : MOJIARR(16, 5) = 0 : MOJIARR(17, 5) = 0

5050:
        Y = -1
5100:
        Y = Y + 1
        ' Walks the text rows up to "-9", blanking the first row's label when the form-label
        ' checkbox is ticked.
        If MOJIARR(Y, 4) = "-9" Then
            GoTo 5150
        ElseIf Chousa.様式CHB.Checked = True And Y = 0 Then
            MOJIARR(Y, 4) = " "
        Else
            ' Old era years in the labels are rewritten from Menuu.期限DT2. A year of 2025 turns
            ' "平成２５" into "令和６" and "平成２６" into "令和７", with the digits converted to full width.
            If MOJIARR(Y, 4).Contains("平成２５") = True Then MOJIARR(Y, 4) = MOJIARR(Y, 4).Replace("平成２５", "令和" & StrConv((Menuu.期限DT2.Year - 2019).ToString, vbWide, 0))
            If MOJIARR(Y, 4).Contains("平成２６") = True Then MOJIARR(Y, 4) = MOJIARR(Y, 4).Replace("平成２６", "令和" & StrConv((Menuu.期限DT2.Year - 2018).ToString, vbWide, 0))
        End If
5010:
        固定文字印刷(MOJIARR(Y, 0), MOJIARR(Y, 1), MOJIARR(Y, 2), MOJIARR(Y, 3), MOJIARR(Y, 4), MOJIARR(Y, 5), X1, Y1, e)
        GoTo 5100

5150:
        ' Three boxes are drawn, ending at the -9 row.
        ReDim FUKA(3, 6)
        FUKA(0, 0) = 2 : FUKA(0, 1) = 1030 : FUKA(0, 2) = 2255 : FUKA(0, 3) = 1750 : FUKA(0, 4) = 2130 : FUKA(0, 5) = 0 : FUKA(0, 6) = 0
        FUKA(1, 0) = 2 : FUKA(1, 1) = 50 : FUKA(1, 2) = 2060 : FUKA(1, 3) = 565 : FUKA(1, 4) = 1960 : FUKA(1, 5) = 0 : FUKA(1, 6) = 0
        FUKA(2, 0) = 3 : FUKA(2, 1) = 50 : FUKA(2, 2) = 1910 : FUKA(2, 3) = 1750 : FUKA(2, 4) = 500 : FUKA(2, 5) = 0 : FUKA(2, 6) = 0
        FUKA(3, 0) = -9 : FUKA(3, 1) = -9 : FUKA(3, 2) = -9 : FUKA(3, 3) = -9 : FUKA(3, 4) = -9 : FUKA(3, 5) = 0 : FUKA(3, 6) = 0
        ROWCOUNT = -1
5200:
        ROWCOUNT = ROWCOUNT + 1
        If FUKA(ROWCOUNT, 0) = -9 Then
            GoTo 5220
        Else
        End If
        四角円印刷(FUKA(ROWCOUNT, 0), FUKA(ROWCOUNT, 1), FUKA(ROWCOUNT, 2), FUKA(ROWCOUNT, 3), FUKA(ROWCOUNT, 4), FUKA(ROWCOUNT, 5), FUKA(ROWCOUNT, 6), X1, Y1, e)
        GoTo 5200

5220:
        ' Lines that split the transfer-in and transfer-out tables into name, date and school
        ' columns.
        ReDim SEN(7, 4)
        SEN(0, 0) = 2 : SEN(0, 1) = 50 : SEN(0, 2) = 1700 : SEN(0, 3) = 1750 : SEN(0, 4) = -1
        SEN(1, 0) = 2 : SEN(1, 1) = 50 : SEN(1, 2) = 1100 : SEN(1, 3) = 1750 : SEN(1, 4) = -1
        SEN(2, 0) = 2 : SEN(2, 1) = 490 : SEN(2, 2) = 1640 : SEN(2, 3) = 1750 : SEN(2, 4) = -1
        SEN(3, 0) = 2 : SEN(3, 1) = 490 : SEN(3, 2) = 1040 : SEN(3, 3) = 1750 : SEN(3, 4) = -1
        SEN(4, 0) = 2 : SEN(4, 1) = 490 : SEN(4, 2) = 1910 : SEN(4, 3) = -1 : SEN(4, 4) = 500
        SEN(5, 0) = 2 : SEN(5, 1) = 890 : SEN(5, 2) = 1700 : SEN(5, 3) = -1 : SEN(5, 4) = 500
        SEN(6, 0) = 2 : SEN(6, 1) = 1280 : SEN(6, 2) = 1700 : SEN(6, 3) = -1 : SEN(6, 4) = 500
        SEN(7, 0) = -9 : SEN(7, 1) = -9 : SEN(7, 2) = -9 : SEN(7, 3) = -9 : SEN(7, 4) = -9
        ROWCOUNT = -1
5250:
        ROWCOUNT = ROWCOUNT + 1
        If SEN(ROWCOUNT, 0) = -9 Then
            GoTo 5500
        Else
        End If
        罫線印刷(SEN(ROWCOUNT, 0), SEN(ROWCOUNT, 1), SEN(ROWCOUNT, 2), SEN(ROWCOUNT, 3), SEN(ROWCOUNT, 4), X1, Y1, e)
        GoTo 5250
5500:
        MOJI = Chousa.S中学名
        PKAN(0.5, MOJI, 1450, 2196, 48, 500, X1, Y1, e)

5850:
        ' ROWCOUNT counts enrolled students, JJ counts the students whose gender field contains 男
        ' and KK those whose field contains 女. TOTKK and TOTJJ count the listed transfer-ins and
        ' transfer-outs.
        ROWCOUNT = 0
        JJ = 0
        KK = 0
        TOTKK = 0
        TOTJJ = 0
        For J = 1 To ZENNIN
            ' An empty value is replaced with a space before Contains is called. In VB a Nothing
            ' string also equals "", so this replacement also covers Nothing.
            If XX(J, 32) = "" Then XX(J, 32) = " "
            ' A status containing 入 puts the student in the transfer-in list, 60 lower per entry
            ' from y = 1640, and leaves them out of the enrolment counts.
            If XX(J, 32).Contains("入") Then
                TOTKK = TOTKK + 1
                Y2 = 1640 - 60 * TOTKK
                PKAN(0, XX(J, 3), 530, Y2, 45, 320, X1, Y1, e)
                MOJI = StrConv(XX(J, 30) & "月" & XX(J, 31) & "日", vbWide, 0)
                PKAN(0.5, MOJI, 1085, Y2, 45, 320, X1, Y1, e)
                PKAN(0, XX(J, 33), 1310, Y2, 45, 400, X1, Y1, e)
            ElseIf Not XX(J, 32).Contains("入") And XX(J, 32).Contains("転") Then
                TOTJJ = TOTJJ + 1
                Y2 = 1040 - 60 * TOTJJ
                PKAN(0, XX(J, 3), 530, Y2, 45, 320, X1, Y1, e)
                MOJI = StrConv(XX(J, 30) & "月" & XX(J, 31) & "日", vbWide, 0)
                PKAN(0.5, MOJI, 1085, Y2, 45, 320, X1, Y1, e)
                PKAN(0, XX(J, 33), 1310, Y2, 45, 400, X1, Y1, e)
                ROWCOUNT = ROWCOUNT + 1
                If XX(J, 5) = "" Then XX(J, 5) = " "
                If XX(J, 5).Contains("男") Then JJ = JJ + 1
                If XX(J, 5).Contains("女") Then KK = KK + 1
            Else
                ' Everyone else counts only toward enrolment and gender.
                ROWCOUNT = ROWCOUNT + 1
                If XX(J, 5) = "" Then XX(J, 5) = " "
                If XX(J, 5).Contains("男") Then JJ = JJ + 1
                If XX(J, 5).Contains("女") Then KK = KK + 1
            End If
5900:
        Next J
        ' Prints the enrolled total as full-width digits and the two gender counts as plain
        ' digits.
        PKAN(0.5, StrConv(ROWCOUNT.ToString, vbWide, 0), 800, 1812, 60, 200, X1, Y1, e)
        PKAN(0.5, JJ.ToString, 1220, 1812, 60, 150, X1, Y1, e)
        PKAN(0.5, KK.ToString, 1580, 1812, 60, 150, X1, Y1, e)
        ' When no one transferred in, three slanted lines are drawn across the empty transfer-in
        ' table, one per column.
        If TOTKK = 0 Then
            罫線印刷(2, 490, 1640, 890, 1100, X1, Y1, e)
            罫線印刷(2, 890, 1640, 1280, 1100, X1, Y1, e)
            罫線印刷(2, 1280, 1640, 1750, 1100, X1, Y1, e)
        End If
        ' When no one transferred out, the transfer-out table is marked the same way.
        If TOTJJ = 0 Then
            罫線印刷(2, 490, 1040, 890, 500, X1, Y1, e)
            罫線印刷(2, 890, 1040, 1280, 500, X1, Y1, e)
            罫線印刷(2, 1280, 1040, 1750, 500, X1, Y1, e)
        End If

6000:
        ' This is the last page of the job, so all job flags except JUMPSW are cleared here.
        e.HasMorePages = False
        SUPERSW2 = 0
        PAGESW = 0
        POIP = 0
        JUMPEND = 0

    End Sub

End Class
