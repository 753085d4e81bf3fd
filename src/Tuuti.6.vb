' Prints the pages of a school report booklet and of class summary sheets for a Windows Forms
' print job. The PrintPage handler picks a layout from 画面SW, draws fixed labels, ruled frames,
' seal images and per-student data, and then decides whether another page follows. Positions are
' in 0.1 mm on an upward y axis. The shared helpers (PKAN, 固定文字印刷, 罫線印刷, the frame and
' vertical-text routines) convert them through the fields I2800, BAIRITU, L300, MAGX and MAGY,
' which the handler must set before calling them. Per-student pages read row KNN of X and advance
' KNN up to ENDP, while summary pages walk the grid rows from COUNTNIN through 成績G, one class per
' page. KNN, COUNTNIN, PAGE and the switches SUPERSW2, PAGESW and POIP persist between PrintPage
' calls and carry the job from page to page.
Partial Class Tuuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page per call. 画面SW picks the layout: 3 or 4 go to the inside pages, 6 to 9 to the
    ''' class summary sheets, 10 straight to the page-advance block, and any other value to the
    ''' cover and certificate. Each layout finishes at the shared block that sets e.HasMorePages;
    ''' the cancel and demo-mode paths return early instead.
    ''' </summary>
    Private Sub DBPrintDocument_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles DBPrintDocument.PrintPage
        ' Landscape is set on the document's default settings from inside the handler; only 画面SW 3
        ' prints portrait.
        DBPrintDocument.DefaultPageSettings.Landscape = True
        If 画面SW = 3 Then DBPrintDocument.DefaultPageSettings.Landscape = False
        Dim PS As Integer
        ' PS is 1 while the preview renders pages and 0 for a real print; the paging rules below
        ' differ between the two.
        If DBPrintDocument.PrintController.IsPreview = True Then
            PS = 1
        Else
            PS = 0
        End If
        If 画面SW < 6 Then
            ' In preview a per-student screen shows only the current student KN: KNN and ENDP both
            ' become KN, so the page-advance block stops after one page.
            If PS = 1 Then
                KNN = KN
                ENDP = KNN
            End If
        Else
            ' StartPage is the zero-based page the preview control is showing; it is used when the
            ' user chooses to print only that page.
            Dim STN As Integer = DBPrintPreviewDialog.PrintPreviewControl.StartPage
            ' On the first real-print call after SUPERSW is set, SUPERSW2 latches to 1 and the
            ' summary walk restarts before grid row 1 on page 1.
            If SUPERSW = 1 And PS = 0 And SUPERSW2 = 0 Then
                SUPERSW2 = 1
                COUNTNIN = 0
                PAGE = 1
            End If
            ' During preview MAXPAGE stays one past the current page number.
            If PS = 1 Then
                MAXPAGE = PAGE + 1
            End If
            ' PAGESW makes the question appear once per print job rather than on every page. Yes
            ' restarts from page 1. No prints the previewed page alone: it resumes the grid walk
            ' at the row that COUNTSTART recorded for that page during preview, and POIP 2 ends
            ' the job after it. Cancel clears the switches and returns before anything is drawn,
            ' with HasMorePages left false.
            If SUPERSW2 = 1 And PAGESW = 0 Then
                PAGESW = 1
                Select Case MsgBox("全ページ印刷（はい）　表示ページのみ印刷（いいえ）", vbYesNoCancel, "　")
                    Case vbYes
                        POIP = 0
                        PAGE = 1
                        クラスNO = ""
                    Case vbNo
                        POIP = 2
                        ' Example: the preview shows StartPage 2, the third page, so PAGE becomes
                        ' 3 and COUNTNIN becomes COUNTSTART(3).
                        PAGE = STN + 1
                        COUNTNIN = COUNTSTART(PAGE)
                        クラスNO = ""
                    Case vbCancel
                        SUPERSW2 = 0
                        PAGESW = 0
                        POIP = 0
                        Exit Sub
                End Select
            End If
        End If

        ' MAGX and MAGY are offsets in 1/100 inch that every helper adds to its screen position;
        ' each layout sets MAGX from its own left-right text box.
        MAGX = 0
        MAGY = 0
        Dim C As String = ""
        Dim MJ1 As String = ""
        Dim TXT1 As String = ""
        Dim TXT2 As String = ""
        Dim CX As Integer
        Dim IDX, YY, ImgW, ImgH As Single
        Dim X1, LENG, W1, Y1, Y1E, KARIY As Single
        Dim W0 As Single
        Dim YIX, YIY, YIT As Single
        Dim X3, YOKOM, KARA As Single
        Dim YOK1 As Double
        Dim BAIX As Single

        ' I2800 is the y, in 0.1 mm, that maps to the top of the page. The helpers compute screen
        ' y = (I2800 − y × BAIRITU) / 2.54 − L300, so y grows upward. Each layout replaces this
        ' value with one adjusted by its up-down text box.
        I2800 = 2590

        ' Anchor tables for the current layout, in 0.1 mm before scaling: TATE1 holds x positions,
        ' YOKO1 y positions and KAKUO1 field widths. They are Integer arrays, so scaled values are
        ' rounded to whole units.
        Dim TATE1(50) As Integer
        Dim YOKO1(50) As Integer
        Dim KAKUO1(50) As Integer
        Dim BAII As Single
        Dim TATE As Single

        ' BAII scales every anchor by 1.53. TATE scales font-size caps by 1.53 × 0.73 ≈ 1.117, so
        ' a nominal 60 becomes about 67.
        BAII = 1.53
        TATE = BAII * 0.73

        ' Demo mode blocks only a real print, because the check requires PS 0; preview still
        ' draws.
        If Menuu.通知DEMO = 1 And PS = 0 Then
            MsgBox("メニュー画面において" + vbCr + "通達されたパスワードを登録しないと印刷できません")
            Exit Sub
        End If

        ' BAIRITU (vertical scale) and L300 (vertical offset) enter every helper's y conversion;
        ' they are fixed at 1 and 0 here.
        BAIRITU = 1
        L300 = 0
        If 画面SW = 3 Or 画面SW = 4 Then
            GoTo 2000
        ElseIf 画面SW >= 6 And 画面SW <= 9 Then
            GoTo 3000
        ElseIf 画面SW = 10 Then
            GoTo 7000
        End If
        ' Cover offsets; the text boxes hold millimetres. A value of 2 in 上下TB lowers I2800 by 20,
        ' which moves everything 2 mm up. 左右TB is converted from 0.1 mm to 1/100 inch, so a value
        ' of 3 adds about 11.8 to MAGX and shifts the print 3 mm right.
        I2800 = 2638 - Val(上下TB.Text) * 10
        MAGX = -87 + (Val(左右TB.Text) * 10) / 2.54

        ' Entries 1 to 30 are the cover's label and frame anchors; entries 35 to 50 are the
        ' positions of the typed and per-student fields that line up with them.
        TATE1(1) = 100
        YOKO1(1) = 1780

        TATE1(2) = 1220
        YOKO1(2) = 100

        TATE1(3) = 1500
        YOKO1(3) = 450

        TATE1(4) = 2590
        YOKO1(4) = 275

        TATE1(5) = 1600
        YOKO1(5) = 1030

        TATE1(6) = 2490
        YOKO1(6) = 550

        TATE1(7) = 2460
        YOKO1(7) = 1760

        TATE1(8) = 2660
        YOKO1(8) = 1760

        TATE1(9) = 1780
        YOKO1(9) = 1480

        TATE1(10) = 2300
        YOKO1(10) = 1320

        TATE1(11) = 690
        YOKO1(11) = 1065

        TATE1(12) = 1150
        YOKO1(12) = 1065

        TATE1(13) = 380
        YOKO1(13) = 1415
        KAKUO1(13) = 540

        TATE1(14) = 240
        YOKO1(14) = 630
        KAKUO1(14) = 840

        TATE1(15) = 280
        YOKO1(15) = 430
        KAKUO1(15) = 270

        TATE1(16) = 340
        YOKO1(16) = 330
        KAKUO1(16) = 360

        TATE1(17) = 1940
        YOKO1(17) = 363

        TATE1(18) = 1840
        YOKO1(18) = 950
        KAKUO1(18) = 400

        TATE1(19) = 1700
        YOKO1(19) = 850
        KAKUO1(19) = 80

        TATE1(20) = 1700
        YOKO1(20) = 750
        KAKUO1(20) = 80

        TATE1(21) = 1700
        YOKO1(21) = 650
        KAKUO1(21) = 80

        TATE1(22) = 1860
        YOKO1(22) = 1570
        KAKUO1(22) = 350

        TATE1(23) = 2460
        YOKO1(23) = 1780
        KAKUO1(23) = 50

        TATE1(24) = 690
        YOKO1(24) = 1085
        KAKUO1(24) = 80

        TATE1(25) = 1550
        YOKO1(25) = 407
        KAKUO1(25) = 330

        TATE1(26) = 1550
        YOKO1(26) = 320
        KAKUO1(26) = 60

        TATE1(27) = 1990
        YOKO1(27) = 407
        KAKUO1(27) = 110

        TATE1(28) = 1990
        YOKO1(28) = 320
        KAKUO1(28) = 110

        TATE1(29) = 1810
        YOKO1(29) = 1410
        KAKUO1(29) = 420

        TATE1(30) = 1780
        YOKO1(30) = 150
        KAKUO1(30) = 550

        ' Fields 35 to 45 copy the y or x of their label before the scaling loop, so both are
        ' scaled once and stay aligned. For example, field 40 shares the line of entry 16, where
        ' the principal's title is printed.
        TATE1(35) = 830
        YOKO1(35) = YOKO1(24) + 5
        KAKUO1(35) = 400

        TATE1(36) = 430
        YOKO1(36) = YOKO1(14)
        KAKUO1(36) = 50

        TATE1(37) = 360
        YOKO1(37) = YOKO1(15)
        KAKUO1(37) = 50

        TATE1(38) = 430
        YOKO1(38) = YOKO1(15)
        KAKUO1(38) = 40

        TATE1(39) = 495
        YOKO1(39) = YOKO1(15)
        KAKUO1(39) = 50

        TATE1(40) = 760
        YOKO1(40) = YOKO1(16)
        KAKUO1(40) = 300

        TATE1(41) = 2550
        YOKO1(41) = YOKO1(23)
        KAKUO1(41) = 200

        TATE1(42) = 2040
        YOKO1(42) = YOKO1(22)
        KAKUO1(42) = 100

        TATE1(43) = 1840
        YOKO1(43) = YOKO1(19)
        KAKUO1(43) = 500

        TATE1(44) = 1840
        YOKO1(44) = YOKO1(20)
        KAKUO1(44) = 500

        TATE1(45) = 1840
        YOKO1(45) = YOKO1(21)
        KAKUO1(45) = 500

        TATE1(46) = 1625
        YOKO1(46) = 407
        KAKUO1(46) = 60

        TATE1(47) = 1795
        YOKO1(47) = 407
        KAKUO1(47) = 120

        TATE1(48) = 2170
        YOKO1(48) = 407
        KAKUO1(48) = 400

        TATE1(49) = 1640
        YOKO1(49) = 320
        KAKUO1(49) = 220

        TATE1(50) = 2170
        YOKO1(50) = 320
        KAKUO1(50) = 400

        ' Scales all fifty anchors in place. Example: TATE1(2) = 1220 becomes 1866.6, stored as
        ' 1867. An anchor assigned after this loop would stay unscaled.
        For I = 1 To 50
            TATE1(I) = TATE1(I) * BAII
            YOKO1(I) = YOKO1(I) * BAII
            KAKUO1(I) = KAKUO1(I) * BAII
        Next

        ' With the outer-frame box unchecked, the fixed artwork, frames and typed fields are
        ' skipped and only the per-student data after label 120 is drawn.
        If 表紙外枠CHB.Checked = False Then GoTo 120

        ' Reading .Width of a picture box without an image throws. Resume Next moves on to the
        ' next statement, so an absent image does not stop the page.
        On Error Resume Next
        ImgW = 0
        ImgH = 0
        ' The longer side of the image becomes 230 × J / 55 in 1/100 inch, and the other side
        ' keeps the aspect ratio. Example: a 400 × 200 image with IMGBIG3 = 55 gives ImgW 230 and
        ' ImgH 115.
        J = Val(IMGBIG3)
        I = 校章PB.Image.Width
        If 校章PB.Image.Height > I Then I = 校章PB.Image.Height
        ImgW = (校章PB.Image.Width * J) / 55 * (230 / I)
        ImgH = (校章PB.Image.Height * J) / 55 * (230 / I)
        YY = (2050 * BAII / 2.54) + (Val(校章左右TB.Text) / 0.254) + MAGX - (ImgW / 2)
        I = (I2800 - (1170 * BAII * BAIRITU)) / 2.54 - (Val(校章上下TB.Text) / 0.254) + MAGY - (ImgH / 2) - L300
        ' Drawn only when IMGNAME3 is not empty.
        If IMGNAME3 <> "" Then
            IMG = 校章PB.Image
            e.Graphics.DrawImage(IMG, YY, I, ImgW, ImgH)
        End If

        ' The seal is sized the same way from IMGBIG1 and centred 252 × BAII to the right of field
        ' 40, on the line of the principal's name.
        J = Val(IMGBIG1)
        I = 印鑑校１年PB.Image.Width
        If 印鑑校１年PB.Image.Height > I Then I = 印鑑校１年PB.Image.Height
        ImgW = (印鑑校１年PB.Image.Width * J) / 55 * (230 / I)
        ImgH = (印鑑校１年PB.Image.Height * J) / 55 * (230 / I)
        YY = ((TATE1(40) + 252 * BAII) / 2.54) + (Val(印鑑校長左右TB.Text) / 0.254) + MAGX - (ImgW / 2)
        I = (I2800 - (YOKO1(40) * BAIRITU)) / 2.54 - (Val(印鑑校長上下TB.Text) / 0.254) + MAGY - (ImgH / 2) - L300
        If IMGNAME1 <> "" Then
            IMG = 印鑑校１年PB.Image
            e.Graphics.DrawImage(IMG, YY, I, ImgW, ImgH)
        End If
        ' Later errors raise normally again.
        On Error GoTo 0


        ' Fixed cover text, one row per item. Column 0 indexes the anchor tables, column 1 is the
        ' nominal size before TATE scaling, column 2 the text and column 3 the style passed to
        ' 固定文字印刷. The -9 row ends the walk. The numbers are stored as strings and converted back
        ' on use.
        Dim mojiretsu(17, 3) As String

        mojiretsu(0, 0) = 13
        mojiretsu(0, 1) = 79
        mojiretsu(0, 2) = "修了証書"
        mojiretsu(0, 3) = 4

        mojiretsu(1, 0) = 24
        mojiretsu(1, 1) = 38
        mojiretsu(1, 2) = "氏名"
        mojiretsu(1, 3) = 0

        mojiretsu(2, 0) = 14
        mojiretsu(2, 1) = 45
        mojiretsu(2, 2) = "中学校第　　学年の課程を修了したことを証する"
        mojiretsu(2, 3) = 0

        mojiretsu(3, 0) = 15
        mojiretsu(3, 1) = 33
        mojiretsu(3, 2) = "令和    年  月    日"
        mojiretsu(3, 3) = 0

        mojiretsu(4, 0) = 16
        mojiretsu(4, 1) = 38
        mojiretsu(4, 2) = "見本学園長"
        mojiretsu(4, 3) = 0

        mojiretsu(5, 0) = 23
        mojiretsu(5, 1) = 40
        mojiretsu(5, 2) = "No."
        mojiretsu(5, 3) = 2

        mojiretsu(6, 0) = 22
        mojiretsu(6, 1) = 70
        mojiretsu(6, 2) = "令和　　 年度"
        mojiretsu(6, 3) = 5

        mojiretsu(7, 0) = 29
        mojiretsu(7, 1) = 130
        mojiretsu(7, 2) = "通知表"
        mojiretsu(7, 3) = 5

        mojiretsu(8, 0) = 18
        mojiretsu(8, 1) = 45
        mojiretsu(8, 2) = "学校教育目標"
        mojiretsu(8, 3) = 4

        mojiretsu(9, 0) = 19
        mojiretsu(9, 1) = 60
        mojiretsu(9, 2) = "(1)"
        mojiretsu(9, 3) = 4

        mojiretsu(10, 0) = 20
        mojiretsu(10, 1) = 60
        mojiretsu(10, 2) = "(2)"
        mojiretsu(10, 3) = 4

        mojiretsu(11, 0) = 21
        mojiretsu(11, 1) = 60
        mojiretsu(11, 2) = "(3)"
        mojiretsu(11, 3) = 4

        mojiretsu(12, 0) = 25
        mojiretsu(12, 1) = 43
        mojiretsu(12, 2) = "第    学年     組"
        mojiretsu(12, 3) = 5

        mojiretsu(13, 0) = 27
        mojiretsu(13, 1) = 35
        mojiretsu(13, 2) = "生徒氏名"
        mojiretsu(13, 3) = 5

        mojiretsu(14, 0) = 26
        mojiretsu(14, 1) = 40
        mojiretsu(14, 2) = "校長"
        mojiretsu(14, 3) = 5

        mojiretsu(15, 0) = 28
        mojiretsu(15, 1) = 35
        mojiretsu(15, 2) = "担任"
        mojiretsu(15, 3) = 5

        mojiretsu(16, 0) = 30
        mojiretsu(16, 1) = 65
        mojiretsu(16, 2) = "見本学園"
        mojiretsu(16, 3) = 5

        mojiretsu(17, 0) = -9
        mojiretsu(17, 1) = -9
        mojiretsu(17, 2) = "-9"
        mojiretsu(17, 3) = -9

        ' moji1 refers to the same array, so the name replacements below change mojiretsu as well.
        Dim moji1(,) As String = mojiretsu
        IDX = -1
100:    IDX += 1
        If moji1(IDX, 2) = "-9" Then GoTo 110
        ' Unless the shipped school name equals the built-in one, rows 4 and 16 print the school
        ' name typed on the form instead of the sample text.
        If Menuu.出荷中学名称 <> "埼玉中" And IDX = 4 Then moji1(IDX, 2) = 修了証書＿中学名.Text
        If Menuu.出荷中学名称 <> "埼玉中" And IDX = 16 Then moji1(IDX, 2) = 通知表＿中学名.Text
        固定文字印刷(TATE1(moji1(IDX, 0)), YOKO1(moji1(IDX, 0)), Val(moji1(IDX, 1)) * TATE, KAKUO1(moji1(IDX, 0)), moji1(IDX, 2), moji1(IDX, 3), e)
        GoTo 100
110:
        ' The three school goals go to fields 43 to 45, which share the y of the (1) to (3) labels
        ' and sit to their right.
        PKAN(0, 校是11TB.Text, TATE1(43), YOKO1(43), TATE * 60, 1.2, KAKUO1(43), e, 4)
        PKAN(0, 校是21TB.Text, TATE1(44), YOKO1(44), TATE * 60, 1.2, KAKUO1(44), e, 4)
        PKAN(0, 校是31TB.Text, TATE1(45), YOKO1(45), TATE * 60, 1.2, KAKUO1(45), e, 4)
        '------------罫線----------------

        四角円印刷2(5, TATE1(1), YOKO1(1), TATE1(2), YOKO1(2), 0, 0, e)

        四角円印刷2(1, TATE1(9), YOKO1(9), TATE1(10), YOKO1(10), 0, 0, e)
        四角円印刷2(1, TATE1(9) - 7, YOKO1(9) + 7, TATE1(10) + 7, YOKO1(10) - 7, 0, 0, e)

        四角円印刷2(3, TATE1(5), YOKO1(5), TATE1(6), YOKO1(6), 0, 0, e)
        四角円印刷2(2, TATE1(3), YOKO1(3), TATE1(4), YOKO1(4), 0, 0, e)

        ' Rule table. Column 0 is the pen code for 罫線印刷, and columns 1–4 index TATE1, YOKO1, TATE1
        ' and YOKO1 for the start and end points. Row 2 is a horizontal line at YOKO1(17) from
        ' TATE1(3) to TATE1(4); row 3 is the vertical line at TATE1(17) between YOKO1(3) and
        ' YOKO1(4). The -9 row ends the walk.
        Dim keisenn(4, 4) As Single
        keisenn(0, 0) = 1 : keisenn(0, 1) = 11 : keisenn(0, 2) = 11 : keisenn(0, 3) = 12 : keisenn(0, 4) = 12
        keisenn(1, 0) = 1 : keisenn(1, 1) = 7 : keisenn(1, 2) = 7 : keisenn(1, 3) = 8 : keisenn(1, 4) = 8
        keisenn(2, 0) = 1 : keisenn(2, 1) = 3 : keisenn(2, 2) = 17 : keisenn(2, 3) = 4 : keisenn(2, 4) = 17
        keisenn(3, 0) = 1 : keisenn(3, 1) = 17 : keisenn(3, 2) = 3 : keisenn(3, 3) = 17 : keisenn(3, 4) = 4
        keisenn(4, 0) = -9 : keisenn(4, 1) = -9 : keisenn(4, 2) = -9 : keisenn(4, 3) = -9 : keisenn(4, 4) = -9

        Dim KEI2(,) As Single
        KEI2 = keisenn
        IDX = -1
200:
        IDX += 1
        ' Same sentinel loop as the text table.
        If KEI2(IDX, 0) = -9 Then GoTo 210
        罫線印刷(KEI2(IDX, 0), TATE1(KEI2(IDX, 1)), YOKO1(KEI2(IDX, 2)), TATE1(KEI2(IDX, 3)), YOKO1(KEI2(IDX, 4)), e)
        GoTo 200
210:

        ' TrimEnd writes back into the text boxes, so trailing spaces are removed from the form as
        ' well as from the print; an empty box is left untouched.
        If 学年2TB.Text <> "" Then 学年2TB.Text = 学年2TB.Text.TrimEnd
        If 修了年TB.Text <> "" Then 修了年TB.Text = 修了年TB.Text.TrimEnd
        If 修了月TB.Text <> "" Then 修了月TB.Text = 修了月TB.Text.TrimEnd
        If 修了日TB.Text <> "" Then 修了日TB.Text = 修了日TB.Text.TrimEnd
        If 校長2TB.Text <> "" Then 校長2TB.Text = 校長2TB.Text.TrimEnd

        ' TYUOU 0.5 centres each value on its field. The date parts are widened so that each digit
        ' counts as one full cell in PKAN's width calculation.
        PKAN(0.5, 学年2TB.Text, TATE1(36), YOKO1(36), TATE * 43, 1, KAKUO1(36), e, 4)
        PKAN(0.5, StrConv(修了年TB.Text, vbWide), TATE1(37), YOKO1(37), TATE * 33, 0.9, KAKUO1(37), e, 0)
        PKAN(0.5, StrConv(修了月TB.Text, vbWide), TATE1(38), YOKO1(38), TATE * 33, 1, KAKUO1(38), e, 0)
        PKAN(0.5, StrConv(修了日TB.Text, vbWide), TATE1(39), YOKO1(39), TATE * 33, 0.9, KAKUO1(39), e, 0)
        PKAN(0, 校長2TB.Text, TATE1(40), YOKO1(40), TATE * 45, 1.2, KAKUO1(40), e, 0)

        If 年度TB.Text <> "" Then 年度TB.Text = 年度TB.Text.TrimEnd
        If 学年1TB.Text <> "" Then 学年1TB.Text = 学年1TB.Text.TrimEnd
        If 校長1TB.Text <> "" Then 校長1TB.Text = 校長1TB.Text.TrimEnd

        ' Year and grade for the cover use style 3 and centre on fields 42 and 46.
        PKAN(0.5, 年度TB.Text, TATE1(42), YOKO1(42), TATE * 72, 1, KAKUO1(42), e, 3)
        PKAN(0.5, 学年1TB.Text, TATE1(46), YOKO1(46), TATE * 40, 1, KAKUO1(46), e, 3)

        PKAN(0, 校長1TB.Text, TATE1(49), YOKO1(49), TATE * 45, 1.2, KAKUO1(49), e, 4)

120:
        ' A KNN outside 1–1000 falls back to the first student and a one-page run (ENDP 1), so X
        ' is read at a row between 1 and 1000.
        If KNN < 1 Or KNN > 1000 Then KNN = 1 : ENDP = 1

        ' Student data from row KNN: column 3 beside the No. label, column 2 in the class slot of
        ' the grade line, column 4 beside the pupil-name label and column 67 beside the
        ' homeroom-teacher label.
        If 通知表CHB.Checked = True Then
            PKAN(0.5, X(KNN, 3), TATE1(41), YOKO1(41), TATE * 43, 1, KAKUO1(41), e, 4)
            PKAN(0.5, X(KNN, 2), TATE1(47), YOKO1(47), TATE * 40, 1, KAKUO1(47), e, 3)
            PKAN(0, X(KNN, 4), TATE1(48), YOKO1(48), TATE * 40, 1.2, KAKUO1(48), e, 4)
            PKAN(0, X(KNN, 67), TATE1(50), YOKO1(50), TATE * 40, 1.2, KAKUO1(50), e, 0)
        End If
        ' The certificate repeats the column-4 value on its name line, field 35, beside the 氏名
        ' label.
        If 修了証CHB.Checked = True Then
            PKAN(0, X(KNN, 4), TATE1(35), YOKO1(35), TATE * 43, 1.2, KAKUO1(35), e, 4)
        End If
        ' The cover skips the inside-page and summary code.
        GoTo 7000

2000:
        ' Inside pages use their own base offsets with the second pair of nudge boxes, converted
        ' the same way as for the cover.
        I2800 = 2628 - Val(上下TB2.Text) * 10
        MAGX = -97 + (Val(左右TB2.Text) * 10) / 2.54

        ' Here TATE1 mostly holds column x positions (entries 1–27 and 45) and YOKO1 row y
        ' positions (entries 30–44); the coordinate an entry does not use is 0.
        TATE1(1) = 100
        YOKO1(1) = 1780

        TATE1(2) = 135
        YOKO1(2) = 0

        TATE1(3) = 844
        YOKO1(3) = 0

        TATE1(4) = 1255
        YOKO1(4) = 100

        TATE1(5) = 1495
        YOKO1(5) = 1780

        TATE1(6) = 1840
        YOKO1(6) = 0

        TATE1(7) = 2125
        YOKO1(7) = 0

        TATE1(8) = 2675
        YOKO1(8) = 0

        TATE1(9) = 1720
        YOKO1(9) = 0

        TATE1(10) = 1920
        YOKO1(10) = 0

        TATE1(11) = 2250
        YOKO1(11) = 0

        TATE1(12) = 2515
        YOKO1(12) = 0

        TATE1(13) = 1535
        YOKO1(13) = 0

        TATE1(14) = 2155
        YOKO1(14) = 0

        TATE1(15) = 2195
        YOKO1(15) = 0

        TATE1(16) = 1625
        YOKO1(16) = 0

        TATE1(17) = 1665
        YOKO1(17) = 0

        TATE1(18) = 1795
        YOKO1(18) = 0

        TATE1(19) = 1835
        YOKO1(19) = 0

        TATE1(20) = 1965
        YOKO1(20) = 0

        TATE1(21) = 2005
        YOKO1(21) = 0

        TATE1(22) = 2135
        YOKO1(22) = 0

        TATE1(23) = 2205
        YOKO1(23) = 0

        TATE1(24) = 2335
        YOKO1(24) = 0

        TATE1(25) = 2375
        YOKO1(25) = 0

        TATE1(26) = 2505
        YOKO1(26) = 0

        TATE1(27) = 2545
        YOKO1(27) = 0

        TATE1(30) = 0
        YOKO1(30) = 1680

        TATE1(31) = 0
        YOKO1(31) = 1748

        TATE1(32) = 0
        YOKO1(32) = 1748

        TATE1(33) = 0
        YOKO1(33) = 1430

        TATE1(34) = 0
        YOKO1(34) = 1365

        TATE1(35) = 0
        YOKO1(35) = 1333

        TATE1(36) = 0
        YOKO1(36) = 1055

        TATE1(37) = 0
        YOKO1(37) = 990

        TATE1(38) = 0
        YOKO1(38) = 958

        TATE1(39) = 0
        YOKO1(39) = 590

        TATE1(40) = 0
        YOKO1(40) = 560

        TATE1(41) = 0
        YOKO1(41) = 528

        TATE1(42) = 0
        YOKO1(42) = 200

        TATE1(43) = 0
        YOKO1(43) = 165

        TATE1(44) = 0
        YOKO1(44) = 35

        TATE1(45) = 1558
        YOKO1(45) = 0
        ' Entries 5 to 27 and 45, the right-hand columns, move 36 units left before scaling (about
        ' 55 after it). All fifty entries are then scaled by BAII, as on the cover.
        For I = 1 To 50
            If (I >= 5 And I <= 27) Or I = 45 Then
                TATE1(I) = TATE1(I) - 36
            End If
            TATE1(I) = TATE1(I) * BAII
            YOKO1(I) = YOKO1(I) * BAII
            KAKUO1(I) = KAKUO1(I) * BAII
        Next

        ' Each checked term places the teacher's seal image in that term's 担任印 cell. The x is the
        ' middle of the term's two column anchors (17/18, 19/20, 21/22), and the y is the middle
        ' of rows 43 and 44. Errors from a missing image are skipped as on the cover.
        On Error Resume Next
        If 印刷１学期CHB.Checked = True Then
            J = Val(IMGBIG4)
            I = 印鑑担PB.Image.Width
            If 印鑑担PB.Image.Height > I Then I = 印鑑担PB.Image.Height
            ImgW = (印鑑担PB.Image.Width * J) / 55 * (230 / I)
            ImgH = (印鑑担PB.Image.Height * J) / 55 * (230 / I)
            YY = ((TATE1(17) + TATE1(18)) / 2 / 2.54) + (Val(印鑑担左右TB.Text) / 0.254) + MAGX - (ImgW / 2)
            I = (I2800 - ((YOKO1(43) + YOKO1(44)) / 2 * BAIRITU)) / 2.54 - (Val(印鑑担上下TB.Text) / 0.254) + MAGY - (ImgH / 2) - L300
            If IMGNAME4 <> "" Then
                IMG = 印鑑担PB.Image
                e.Graphics.DrawImage(IMG, YY, I, ImgW, ImgH)
            End If
        End If

        If 印刷２学期CHB.Checked = True Then
            J = Val(IMGBIG4)
            I = 印鑑担PB.Image.Width
            If 印鑑担PB.Image.Height > I Then I = 印鑑担PB.Image.Height
            ImgW = (印鑑担PB.Image.Width * J) / 55 * (230 / I)
            ImgH = (印鑑担PB.Image.Height * J) / 55 * (230 / I)
            YY = ((TATE1(19) + TATE1(20)) / 2 / 2.54) + (Val(印鑑担左右TB.Text) / 0.254) + MAGX - (ImgW / 2)
            I = (I2800 - ((YOKO1(43) + YOKO1(44)) / 2 * BAIRITU)) / 2.54 - (Val(印鑑担上下TB.Text) / 0.254) + MAGY - (ImgH / 2) - L300
            If IMGNAME4 <> "" Then
                IMG = 印鑑担PB.Image
                e.Graphics.DrawImage(IMG, YY, I, ImgW, ImgH)
            End If
        End If

        If 印刷３学期CHB.Checked = True Then
            J = Val(IMGBIG4)
            I = 印鑑担PB.Image.Width
            If 印鑑担PB.Image.Height > I Then I = 印鑑担PB.Image.Height
            ImgW = (印鑑担PB.Image.Width * J) / 55 * (230 / I)
            ImgH = (印鑑担PB.Image.Height * J) / 55 * (230 / I)
            YY = ((TATE1(21) + TATE1(22)) / 2 / 2.54) + (Val(印鑑担左右TB.Text) / 0.254) + MAGX - (ImgW / 2)
            I = (I2800 - ((YOKO1(43) + YOKO1(44)) / 2 * BAIRITU)) / 2.54 - (Val(印鑑担上下TB.Text) / 0.254) + MAGY - (ImgH / 2) - L300
            If IMGNAME4 <> "" Then
                IMG = 印鑑担PB.Image
                e.Graphics.DrawImage(IMG, YY, I, ImgW, ImgH)
            End If
        End If
        On Error GoTo 0

        ' Without the frame option, only the data section from label 2400 on is printed.
        If 印刷外枠CHB.Checked = False Then GoTo 2400
2100:
        BAIX = BAII

        固定文字印刷(TATE1(1), YOKO1(1) + 30, TATE * 35, 220 * BAIX, "学習の記録    年", 5, e)
        固定文字印刷(TATE1(3) - (140 * BAIX), YOKO1(1) + 30, TATE * 35, 175 * BAIX, "№       氏 名", 1, e)

        固定文字印刷((TATE1(2) + TATE1(3)) / 2 - ((220 * BAIX) / 2), (YOKO1(1) + YOKO1(30)) / 2, TATE * 32, 220 * BAIX, "観点項目", 0, e)
        ' X3 is the centre of the subject column. YOKOM is the height of one of the 37 grade rows
        ' between the header line YOKO1(30) and the table bottom YOKO1(4).
        X3 = (TATE1(1) + TATE1(2)) / 2 - 3
        YOKOM = (YOKO1(30) - YOKO1(4)) / 37
        縦文字印刷(X3, YOKO1(1) - 40, YOKO1(30) + 40, TATE * 26, "教科", e)
        ' Subject labels. Columns 0 and 1 are the first and last character positions, counted in
        ' rows down from YOKO1(30). The thick rules fall at row boundaries 0, 5, 9, …, 33, so 国語
        ' spans rows 0–5 and each other subject spans four rows; 外国語 and 英語 share the last block.
        Dim MOJI9(9, 2) As String
        MOJI9(0, 0) = 0.7 : MOJI9(0, 1) = 4.3 : MOJI9(0, 2) = "国語"
        MOJI9(1, 0) = 5.7 : MOJI9(1, 1) = 8.3 : MOJI9(1, 2) = "社会"
        MOJI9(2, 0) = 9.7 : MOJI9(2, 1) = 12.3 : MOJI9(2, 2) = "数学"
        MOJI9(3, 0) = 13.7 : MOJI9(3, 1) = 16.3 : MOJI9(3, 2) = "理科"
        MOJI9(4, 0) = 17.7 : MOJI9(4, 1) = 20.3 : MOJI9(4, 2) = "音楽"
        MOJI9(5, 0) = 21.7 : MOJI9(5, 1) = 24.3 : MOJI9(5, 2) = "美術"
        MOJI9(6, 0) = 25.7 : MOJI9(6, 1) = 28.3 : MOJI9(6, 2) = "保健体育"
        MOJI9(7, 0) = 29.7 : MOJI9(7, 1) = 32.3 : MOJI9(7, 2) = "技術・家庭"
        MOJI9(8, 0) = 33.7 : MOJI9(8, 1) = 34.8 : MOJI9(8, 2) = "外国語"
        MOJI9(9, 0) = 35.6 : MOJI9(9, 1) = 36.1 : MOJI9(9, 2) = "英語"

        Dim MOJI10(,) As String = MOJI9
        IDX = 0
        Do
            縦文字印刷(X3, YOKO1(30) - YOKOM * Val(MOJI10(IDX, 0)), YOKO1(30) - YOKOM * Val(MOJI10(IDX, 1)), TATE * 26, MOJI10(IDX, 2), e)
            IDX = IDX + 1
        Loop Until IDX > 9
        四角円印刷2(1, TATE1(1) + 10, YOKO1(30) - YOKOM * 35.2, TATE1(2) - 10, YOKO1(30) - YOKOM * 35.6, 200, 140, e)
        四角円印刷2(1, TATE1(1) + 10, YOKO1(30) - YOKOM * 36.1, TATE1(2) - 10, YOKO1(30) - YOKOM * 36.5, 20, 140, e)

        固定文字印刷(TATE1(1) + 10, YOKO1(4) - 30, TATE * 23, 740 * BAIX, "＊【観点別】各教科の目的に照らし、その達成状況を評価したものです。　　　　　　　　", 0, e)
        固定文字印刷(TATE1(1) + 10, YOKO1(4) - 70, TATE * 23, 740 * BAIX, "　　　　　　Ａ：十分達成している　　  Ｂ：おおむね達成している　　Ｃ：努力を要する", 0, e)
        固定文字印刷(TATE1(1) + 10, YOKO1(4) - 110, TATE * 23, 740 * BAIX, "＊【評　定】各教科の目的に照らし、その達成状況を５段階で総合的に評価したものです。", 0, e)

        ' Each of the 37 viewpoint texts is centred in its row, with J as the row centre. A text
        ' wider than 40 cells is split into two lines printed 12 units above and below the centre.
        For I = 1 To 37
            J = YOKO1(30) + (YOKOM / 2) - (YOKOM * I)
            MJ1 = 観点(I)
            Dim MJ1N As Integer
            MJ1N = MJ1.Length
            Dim MJ1G As Single
            MJ1G = 0
            TXT1 = ""
            TXT2 = ""
            ' Counts cells as PKAN does (half-width 0.5, full-width 1). When the count passes 40
            ' at index CJ, TXT1 takes the first CJ characters and TXT2 up to 100 more; setting CJ
            ' to the length ends the loop. Example: 42 full-width characters overflow at CJ = 40,
            ' giving lines of 40 and 2 characters.
            For CJ As Single = 0 To MJ1N - 1
                If Asc(MJ1.Substring(CJ, 1)) > 0 Then
                    MJ1G = MJ1G + 0.5
                Else
                    MJ1G = MJ1G + 1
                End If
                If MJ1G > 40 Then
                    TXT1 = Mid(MJ1, 1, CJ)
                    TXT2 = Mid(MJ1, CJ + 1, 100)
                    CJ = MJ1N
                End If
            Next CJ
            ' When only the closing 。 spills over, the text is printed whole on one line.
            If TXT2 = "。" Then
                TXT1 = ""
                TXT2 = ""
            End If
            If TXT1 = "" And TXT2 = "" Then
                PKAN(0, 観点(I), TATE1(2) + 15, J, TATE * 22, 1, 630 * BAIX, e, 0)
            Else
                PKAN(0, TXT1, TATE1(2) + 15, J + 12, TATE * 22, 1, 630 * BAIX, e, 0)
                PKAN(0, TXT2, TATE1(2) + 15, J - 12, TATE * 22, 1, 630 * BAIX, e, 0)
            End If
        Next I

        ' The learning-activity area, from YOKO1(32) down to YOKO1(33), holds nine rows, three per
        ' term. When a term's third line is empty, the group moves down half a row so its lines
        ' stay centred. For the third term this also requires its first line to be present.
        YOKOM = (YOKO1(32) - YOKO1(33)) / 9
        For I = 1 To 3
            J = YOKO1(32) - (I * YOKOM) + (YOKOM / 2)
            If 様子(3) = "" Then J = J - (YOKOM / 2)
            PKAN(0, 様子(I), TATE1(45) + 5, J, TATE * 22, 1, 250 * BAIX, e, 0)
        Next
        For I = 4 To 6
            J = YOKO1(32) - (I * YOKOM) + (YOKOM / 2)
            If 様子(6) = "" Then J = J - (YOKOM / 2)
            PKAN(0, 様子(I), TATE1(45) + 5, J, TATE * 22, 1, 250 * BAIX, e, 0)
        Next
        For I = 7 To 9
            J = YOKO1(32) - (I * YOKOM) + (YOKOM / 2)
            If 様子(9) = "" And 様子(7) <> "" Then J = J - (YOKOM / 2)
            PKAN(0, 様子(I), TATE1(45) + 5, J, TATE * 22, 1, 250 * BAIX, e, 0)
        Next
        ' The right-hand column of that table uses four rows for 様子(10) to 様子(13).
        YOKOM = (YOKO1(32) - YOKO1(33)) / 4
        For I = 1 To 4
            J = YOKO1(32) - (I * YOKOM) + (YOKOM / 2)
            PKAN(0, 様子(I + 9), TATE1(6) + 5, J, TATE * 28, 1, 240 * BAIX, e, 0)
        Next

        ' Header of the grade area. II is the width of one term, made of a 観点 column and a 評定
        ' column; the area is 3.5 terms wide because the year column has only 評定. Term I's label
        ' is centred at TATE1(3) + II × I − II / 2.
        For I = 1 To 4
            TXT1 = StrConv(I.ToString, vbWide) + "学期"
            If I = 4 Then TXT1 = "学年"
            II = (TATE1(4) - TATE1(3)) / 3.5
            If I < 4 Then
                固定文字印刷(TATE1(3) + II * I - II / 2 - (90 * BAIX / 2) - 6, (YOKO1(1) + YOKO1(31)) / 2 - 2, TATE * 26, (90 * BAIX), TXT1, 0, e)
            Else
                固定文字印刷(TATE1(4) - II / 2 + 10, (YOKO1(1) + YOKO1(31)) / 2 - 2, TATE * 26, 40 * BAIX, TXT1, 0, e)
            End If

            ' Each term's 観点 heading sits at the first quarter of its width and 評定 at the third
            ' quarter; the year column's single 評定 is moved back half a term.
            If I < 4 Then 縦文字印刷(TATE1(3) + II * I - II * 3 / 4 - 4, YOKO1(31) - 25, YOKO1(30) + 25, TATE * 26, "観点", e)

            If I < 4 Then
                縦文字印刷(TATE1(3) + II * I - II / 4 - 4, YOKO1(31) - 25, YOKO1(30) + 25, TATE * 26, "評定", e)
            Else
                縦文字印刷(TATE1(3) + II * I - II / 4 - 4 - II / 2, YOKO1(31) - 25, YOKO1(30) + 25, TATE * 26, "評定", e)
            End If
        Next

        '----表の外枠-----

        四角円印刷2(4, TATE1(1), YOKO1(1), TATE1(4), YOKO1(4), 0, 0, e)
        罫線印刷(2, TATE1(3), YOKO1(31), TATE1(4), YOKO1(31), e)
        罫線印刷(2, TATE1(1), YOKO1(30), TATE1(4), YOKO1(30), e)

        罫線印刷(2, TATE1(2), YOKO1(1), TATE1(2), YOKO1(4), e)

        '----横線----

        For I = 0 To 36
            ' JJ is the y of row boundary I. Boundaries 0, 5, 9, …, 33 match the subject blocks
            ' and get a full-width thick rule. The other boundaries get thin rules only across the
            ' viewpoint-name column and the three 観点 columns, so each 評定 cell stays one merged
            ' block. Y1E is one seventh of the grade area, the width of one column.
            JJ = YOKO1(30) - (YOKO1(30) - YOKO1(4)) / 37 * I

            Y1E = (TATE1(4) - TATE1(3)) / 7

            If I = 0 Or I = 5 Or I = 9 Or I = 13 Or I = 17 Or I = 21 Or I = 25 Or I = 29 Or I = 33 Then
                罫線印刷(4, TATE1(1), JJ, TATE1(4), (-1), e)
            Else
                罫線印刷(0.5, TATE1(2), JJ, TATE1(3) + Y1E, (-1), e)
                罫線印刷(0.5, TATE1(3) + Y1E * 2, JJ, TATE1(3) + Y1E * 3, (-1), e)
                罫線印刷(0.5, TATE1(3) + Y1E * 4, JJ, TATE1(3) + Y1E * 5, (-1), e)
            End If
        Next
        '---等間隔線　縦線----

        等間隔線(2, TATE1(3), YOKO1(1), TATE1(4) - ((TATE1(4) - TATE1(3)) / 7), YOKO1(4), 3, 1, 1, e)
        等間隔線(1, TATE1(3) + ((TATE1(4) - TATE1(3)) / 7), YOKO1(31), TATE1(4) - ((TATE1(4) - TATE1(3)) / 7) * 2, YOKO1(4), 2, 1, 1, e)

        固定文字印刷(TATE1(5), YOKO1(1) + 30, TATE * 35, 250 * BAIX, "総合的な学習の時間", 5, e)
        ' JJ is the vertical centre of the integrated-study header row; each heading is centred
        ' between two column anchors by subtracting half its width.
        JJ = (YOKO1(1) + YOKO1(32)) / 2 - 2
        固定文字印刷((TATE1(5) + TATE1(45)) / 2 - (55 * BAIX / 2) - 4, JJ, TATE * 26, 55 * BAIX, "学期等", 0, e)
        固定文字印刷((TATE1(45) + TATE1(6)) / 2 - (170 * BAIX / 2) - 4, JJ, TATE * 26, 170 * BAIX, "学習活動", 0, e)
        固定文字印刷((TATE1(6) + TATE1(7)) / 2 - (170 * BAIX / 2) - 4, JJ, TATE * 26, 170 * BAIX, "観点", 0, e)
        固定文字印刷((TATE1(7) + TATE1(8)) / 2 - (260 * BAIX / 2) - 4, JJ, TATE * 26, 260 * BAIX, "学習のようす", 0, e)

        固定文字印刷((TATE1(5) + TATE1(45)) / 2 - 20, YOKO1(32) - (YOKO1(32) - YOKO1(33)) / 6, TATE * 30, 50, "１", 0, e)
        固定文字印刷((TATE1(5) + TATE1(45)) / 2 - 20, YOKO1(32) - (YOKO1(32) - YOKO1(33)) / 6 * 3, TATE * 30, 50, "２", 0, e)
        固定文字印刷((TATE1(5) + TATE1(45)) / 2 - 20, YOKO1(32) - (YOKO1(32) - YOKO1(33)) / 6 * 5, TATE * 30, 50, "３", 0, e)
        四角円印刷2(4, TATE1(5), YOKO1(1), TATE1(8), YOKO1(33), 0, 0, e)
        罫線印刷(2, TATE1(5), YOKO1(32), TATE1(8), YOKO1(32), e)
        罫線印刷(2, TATE1(45), YOKO1(1), TATE1(45), YOKO1(33), e)
        罫線印刷(2, TATE1(6), YOKO1(1), TATE1(6), YOKO1(33), e)
        罫線印刷(2, TATE1(7), YOKO1(1), TATE1(7), YOKO1(33), e)
        等間隔線(2, TATE1(5), YOKO1(32), TATE1(6), YOKO1(33), -3, 0, 0, e)
        等間隔線(2, TATE1(7), YOKO1(32), TATE1(8), YOKO1(33), -3, 0, 0, e)

        ' Same centring for the special-activities headings, between the column anchors 5, 9, 10,
        ' 11 and 8.
        JJ = (YOKO1(34) + YOKO1(35)) / 2 - 2
        固定文字印刷((TATE1(5) + TATE1(9)) / 2 - (160 * BAIX / 2) - 4, JJ, TATE * 26, 160 * BAIX, "学級活動", 0, e)
        固定文字印刷((TATE1(9) + TATE1(10)) / 2 - (140 * BAIX / 2) - 4, JJ, TATE * 26, 140 * BAIX, "生徒会活動", 0, e)
        固定文字印刷((TATE1(10) + TATE1(11)) / 2 - (160 * BAIX / 2) - 4, JJ, TATE * 26, 160 * BAIX, "学校行事", 0, e)
        固定文字印刷((TATE1(11) + TATE1(8)) / 2 - (235 * BAIX / 2) - 4, JJ, TATE * 26, 235 * BAIX, "その他（部活動・表彰等）", 0, e)

        固定文字印刷(TATE1(5), YOKO1(34) + 30, TATE * 35, 190 * BAIX, "特別活動の記録", 5, e)
        四角円印刷2(4, TATE1(5), YOKO1(34), TATE1(8), YOKO1(36), 0, 0, e)
        罫線印刷(2, TATE1(5), YOKO1(35), TATE1(8), YOKO1(35), e)
        罫線印刷(2, TATE1(9), YOKO1(34), TATE1(9), YOKO1(36), e)
        罫線印刷(2, TATE1(10), YOKO1(34), TATE1(10), YOKO1(36), e)
        罫線印刷(2, TATE1(11), YOKO1(34), TATE1(11), YOKO1(36), e)

        固定文字印刷(TATE1(5), YOKO1(37) + 30, TATE * 35, 190 * BAIX, "出欠席等の記録", 5, e)
        ' Attendance header; 合計 is centred in the last column, between TATE1(12) and TATE1(8).
        JJ = (YOKO1(37) + YOKO1(38)) / 2 - 2
        固定文字印刷((TATE1(12) + TATE1(8)) / 2 - (90 * BAIX / 2) - 4, JJ, TATE * 26, 90 * BAIX, "合計", 0, e)

        ' Row labels of the attendance table. JJ is one of its seven row heights, and each label
        ' is centred in its row from the same left x.
        II = (TATE1(5) + TATE1(9)) / 2 - (160 * BAIX / 2) - 4
        JJ = (YOKO1(38) - YOKO1(39)) / 7
        KARA = 160 * BAIX
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - 2, TATE * 26, KARA, "授業日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - JJ - 2, TATE * 26, KARA, "出停・忌引日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - (JJ * 2) - 2, TATE * 26, KARA, "欠席日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - (JJ * 3) - 2, TATE * 26, KARA, "出席日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - (JJ * 4) - 2, TATE * 26, KARA, "遅刻日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - (JJ * 5) - 2, TATE * 26, KARA, "早退日数", 0, e)
        固定文字印刷(II, YOKO1(38) - (JJ / 2) - (JJ * 6) - 2, TATE * 26, KARA, " 備  考 ", 0, e)

        ' Twelve month columns of width II. I = 1–9 print 4–12 and I = 10–12 print 1–3. Example: I
        ' = 10 gives CX = 1.
        II = (TATE1(12) - TATE1(9)) / 12
        For I = 1 To 12
            CX = I + 3
            TXT1 = StrConv(CX.ToString, vbWide)
            If I >= 10 Then
                CX = I - 9
                TXT1 = StrConv(CX.ToString, vbWide)
            End If
            PKAN(0.5, TXT1, TATE1(9) - (II / 2) + II * I - 4, (YOKO1(37) + YOKO1(38)) / 2 - 2, 26, 0.8, 55, e, 0)
        Next

        ' JJ is again one attendance row; the double rule, 3 units either side, sits under the
        ' fourth row.
        JJ = (YOKO1(38) - YOKO1(39)) / 7
        四角円印刷2(4, TATE1(5), YOKO1(37), TATE1(8), YOKO1(39), 0, 0, e)

        罫線印刷(1, TATE1(5), YOKO1(38) - JJ * 4 + 3, TATE1(8), YOKO1(38) - JJ * 4 + 3, e)
        罫線印刷(1, TATE1(5), YOKO1(38) - JJ * 4 - 3, TATE1(8), YOKO1(38) - JJ * 4 - 3, e)
        罫線印刷(1, TATE1(9), YOKO1(37), TATE1(9), YOKO1(39), e)

        等間隔線(2, TATE1(9), YOKO1(37), TATE1(12), YOKO1(39) + JJ, 12, 0, 1, e)
        等間隔線(2, TATE1(5), YOKO1(38), TATE1(8), YOKO1(38) - JJ * 4, -4, 1, 0, e)
        等間隔線(2, TATE1(5), YOKO1(38) - JJ * 5, TATE1(8), YOKO1(38) - JJ * 6, -1, 1, 1, e)

        ' Comment table headings. Below them, the teacher half splits into nine rows, three per
        ' term, and the guardian half into four rows, two per term.
        JJ = (YOKO1(40) + YOKO1(41)) / 2 - 2

        固定文字印刷((TATE1(5) + TATE1(14)) / 2 - (215 * BAIX / 2) - 4, JJ, TATE * 26, 215 * BAIX, "担任から", 0, e)
        固定文字印刷((TATE1(14) + TATE1(8)) / 2 - (215 * BAIX / 2) - 4, JJ, TATE * 26, 215 * BAIX, "保護者から", 0, e)

        ' X3 centres the term labels in the narrow column between TATE1(5) and TATE1(13). JJ is
        ' one ninth of the table height, so each label runs from 0.9 to 2.1 rows into its group of
        ' three, centred on row 1.5 of the group.
        X3 = (TATE1(5) + TATE1(13)) / 2 - 4
        JJ = (YOKO1(41) - YOKO1(42)) / 9
        縦文字印刷(X3, YOKO1(41) - (JJ * 0.9), YOKO1(41) - (JJ * 2.1), TATE * 26, "一学期", e)
        縦文字印刷(X3, YOKO1(41) - (JJ * 3.9), YOKO1(41) - (JJ * 5.1), TATE * 26, "二学期", e)
        縦文字印刷(X3, YOKO1(41) - (JJ * 6.9), YOKO1(41) - (JJ * 8.1), TATE * 26, "三学期", e)

        ' Guardian terms: JJ is a quarter of the height, and each label is centred on quarter 1 or
        ' quarter 3 with 30 units either side.
        X3 = (TATE1(14) + TATE1(15)) / 2 - 4
        JJ = (YOKO1(41) - YOKO1(42)) / 4
        縦文字印刷(X3, YOKO1(41) - JJ + 30, YOKO1(41) - JJ - 30, TATE * 26, "一学期", e)
        縦文字印刷(X3, YOKO1(41) - (JJ * 3) + 30, YOKO1(41) - (JJ * 3) - 30, TATE * 26, "二学期", e)

        四角円印刷2(4, TATE1(5), YOKO1(40), TATE1(8), YOKO1(42), 0, 0, e)
        罫線印刷(2, TATE1(5), YOKO1(41), TATE1(8), YOKO1(41), e)

        罫線印刷(2, TATE1(13), YOKO1(41), TATE1(13), YOKO1(42), e)
        罫線印刷(2, TATE1(14), YOKO1(40), TATE1(14), YOKO1(42), e)
        罫線印刷(2, TATE1(15), YOKO1(41), TATE1(15), YOKO1(42), e)
        等間隔線(2, TATE1(5), YOKO1(41), TATE1(14), YOKO1(42), -3, 0, 0, e)
        等間隔線(2, TATE1(14), YOKO1(41), TATE1(8), YOKO1(42), -2, 0, 0, e)

        等間隔線(-1, TATE1(13), YOKO1(41), TATE1(14), YOKO1(41) - ((YOKO1(41) - YOKO1(42)) / 9 * 3), -3, 0, 0, e)
        等間隔線(-1, TATE1(13), YOKO1(41) - ((YOKO1(41) - YOKO1(42)) / 9 * 3), TATE1(14), YOKO1(41) - ((YOKO1(41) - YOKO1(42)) / 9 * 6), -3, 0, 0, e)
        等間隔線(-1, TATE1(13), YOKO1(41) - ((YOKO1(41) - YOKO1(42)) / 9 * 6), TATE1(14), YOKO1(42), -3, 0, 0, e)

        ' Seal row: JJ is its vertical centre between rows 43 and 44.
        JJ = (YOKO1(43) + YOKO1(44)) / 2 - 2

        固定文字印刷((TATE1(5) + TATE1(16)) / 2 - (90 * BAIX / 2) - 4, JJ, TATE * 28, 90 * BAIX, "担任印", 0, e)
        固定文字印刷((TATE1(23) + TATE1(24)) / 2 - (90 * BAIX / 2) - 4, JJ, TATE * 28, 90 * BAIX, "保護者印", 0, e)

        ' Term labels in the seal row run 45 units above and below the centre, between the column
        ' pairs that bound each label cell.
        JJ = (YOKO1(43) + YOKO1(44)) / 2
        縦文字印刷((TATE1(16) + TATE1(17)) / 2 - 4, JJ + 45, JJ - 45, TATE * 28, "一学期", e)
        縦文字印刷((TATE1(18) + TATE1(19)) / 2 - 4, JJ + 45, JJ - 45, TATE * 28, "二学期", e)
        縦文字印刷((TATE1(20) + TATE1(21)) / 2 - 4, JJ + 45, JJ - 45, TATE * 28, "三学期", e)

        縦文字印刷((TATE1(24) + TATE1(25)) / 2 - 4, JJ + 45, JJ - 45, TATE * 28, "一学期", e)
        縦文字印刷((TATE1(26) + TATE1(27)) / 2 - 4, JJ + 45, JJ - 45, TATE * 28, "二学期", e)

        四角円印刷2(4, TATE1(5), YOKO1(43), TATE1(22), YOKO1(44), 0, 0, e)
        四角円印刷2(4, TATE1(23), YOKO1(43), TATE1(8), YOKO1(44), 0, 0, e)

        等間隔線(2, TATE1(16), YOKO1(43), TATE1(20), YOKO1(44), 2, 1, 1, e)
        等間隔線(2, TATE1(17), YOKO1(43), TATE1(21), YOKO1(44), 2, 1, 1, e)
        等間隔線(2, TATE1(24), YOKO1(43), TATE1(26), YOKO1(44), 1, 1, 1, e)
        等間隔線(2, TATE1(25), YOKO1(43), TATE1(27), YOKO1(44), 1, 1, 1, e)

        ' With the frame printed, the first attendance row (row 0) is filled for every month and
        ' for the total. Each month owns six consecutive X columns from 465 (465 + 6 × J + row),
        ' and the totals start at 537. Example: July is J = 3, so its first row reads column 483.
        For J = 0 To 12
            For I = 0 To 0
                If J < 12 Then
                    PKAN(0.5, X(KNN, 465 + I + (6 * J)).TrimEnd, TATE1(9) + ((TATE1(12) - TATE1(9)) / 12 * J) + ((TATE1(12) - TATE1(9)) / 24), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1, TATE * 90, e, 3)
                End If
                If J = 12 Then
                    PKAN(0.5, X(KNN, 537 + I).TrimEnd, ((TATE1(12) + TATE1(8)) / 2), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1.2, TATE * 150, e, 3)
                End If
            Next
        Next

2400:

        ' Same guard as on the cover, because this point is also reached directly when the frame
        ' is off.
        If KNN < 1 Or KNN > 1000 Then KNN = 1 : ENDP = 1

        YOK1 = 0
        ' Header: the grade and the student's column-3 and column-4 values sit on the line above
        ' the table, on either side of TATE1(3).
        If 印刷氏名CHB.Checked Then
            If 学年1TB.Text <> "" Then 学年1TB.Text = 学年1TB.Text.TrimEnd
            PKAN(0.5, 学年1TB.Text, TATE1(1) + 165 * BAII, YOKO1(1) + 32, 40, 1, 50, e, 4)
            PKAN(0, X(KNN, 3), TATE1(3) - 126.9, YOKO1(1) + 32, 40, 1, 60, e, 4)
            PKAN(0, X(KNN, 4), TATE1(3) + 126.9, YOKO1(1) + 32, 40, 1.1, 300, e, 4)
        End If
        ' First-term marks. X1 is the centre of the first of seven equal columns, (TATE1(4) −
        ' TATE1(3)) / 14 from the left edge, shifted 10 left. YOK1 starts half a row above the
        ' first row centre and steps one row per drawn mark.
        If 印刷１学期CHB.Checked = True Then

            X1 = TATE1(3) + (TATE1(4) - TATE1(3)) / 14 - 10
            Y1E = (YOKO1(30) - YOKO1(4)) / 37
            YOK1 = YOKO1(30) + (Y1E / 2)

            For I = 1 To 46
                If I = 6 Or (I > 6 And I Mod 5 = 1) Then Continue For
                YOK1 = YOK1 - Y1E
                PKAN(0.5, StrConv(X(KNN, (101 + I)).TrimEnd, vbNarrow), X1, YOK1, 40, 1, 50, e, 3)
            Next

            ' Ratings read columns 101, 107, 112, …, 142: one step of 6 after 国語, then 5 per
            ' subject.
            XS = 101

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 3) - 10
            ' Each rating is centred on its subject block in the second column. Example: I = 1
            ' sits 2.5 rows down, the middle of 国語's five rows; I = 2 sits 7 rows down, the middle
            ' of rows 5–9; each later subject sits four rows lower.
            For I = 1 To 9
                If I = 1 Then
                    YOK1 = YOKO1(30) - Y1E * 2.5
                Else
                    YOK1 = YOKO1(30) - (Y1E * 7) - (Y1E * 4 * (I - 2))
                End If

                PKAN(0.5, StrConv(X(KNN, XS).TrimEnd, vbWide), X1, YOK1, 43, 1, 50, e, 3)
                If I = 1 Then
                    XS = XS + 6
                Else
                    XS = XS + 5
                End If
            Next

        End If

        ' Second term: the same layout with base column 201, in the third and fourth of the seven
        ' columns.
        If 印刷２学期CHB.Checked Then

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 5) - 10
            Y1E = (YOKO1(30) - YOKO1(4)) / 37
            YOK1 = YOKO1(30) + (Y1E / 2)
            For I = 1 To 46
                If I = 6 Or (I > 6 And I Mod 5 = 1) Then Continue For
                YOK1 = YOK1 - Y1E
                PKAN(0.5, StrConv(X(KNN, (201 + I)).TrimEnd, vbNarrow), X1, YOK1, 40, 1, 50, e, 3)
            Next

            XS = 201

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 7) - 10
            For I = 1 To 9
                If I = 1 Then
                    YOK1 = YOKO1(30) - Y1E * 2.5
                Else
                    YOK1 = YOKO1(30) - (Y1E * 7) - (Y1E * 4 * (I - 2))
                End If

                PKAN(0.5, StrConv(X(KNN, XS).TrimEnd, vbWide), X1, YOK1, 43, 1, 50, e, 3)
                If I = 1 Then
                    XS = XS + 6
                Else
                    XS = XS + 5
                End If
            Next

        End If
        ' Third term: base column 301 in columns five and six; the year ratings from base 401
        ' follow in the seventh column.
        If 印刷３学期CHB.Checked Then

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 9) - 10
            Y1E = (YOKO1(30) - YOKO1(4)) / 37
            YOK1 = YOKO1(30) + (Y1E / 2)
            For I = 1 To 46
                If I = 6 Or (I > 6 And I Mod 5 = 1) Then Continue For
                YOK1 = YOK1 - Y1E
                PKAN(0.5, StrConv(X(KNN, (301 + I)).TrimEnd, vbNarrow), X1, YOK1, 40, 1, 50, e, 3)
            Next

            XS = 301

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 11) - 10
            For I = 1 To 9
                If I = 1 Then
                    YOK1 = YOKO1(30) - Y1E * 2.5
                Else
                    YOK1 = YOKO1(30) - (Y1E * 7) - (Y1E * 4 * (I - 2))
                End If

                PKAN(0.5, StrConv(X(KNN, XS).TrimEnd, vbWide), X1, YOK1, 43, 1, 50, e, 3)
                If I = 1 Then
                    XS = XS + 6
                Else
                    XS = XS + 5
                End If
            Next

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 13) - 10
            Y1E = (YOKO1(30) - YOKO1(4)) / 37
            YOK1 = YOKO1(30) + (Y1E / 2)
            For I = 1 To 46
                If I = 6 Or (I > 6 And I Mod 5 = 1) Then Continue For
                YOK1 = YOK1 - Y1E
            Next

            ' Year ratings: columns 401, 407, 412, … in the last column.
            XS = 401

            X1 = (TATE1(3) + (TATE1(4) - TATE1(3)) / 14 * 13) - 10
            For I = 1 To 9
                If I = 1 Then
                    YOK1 = YOKO1(30) - Y1E * 2.5
                Else
                    YOK1 = YOKO1(30) - (Y1E * 7) - (Y1E * 4 * (I - 2))
                End If

                PKAN(0.5, StrConv(X(KNN, XS).TrimEnd, vbWide), X1, YOK1, 43, 1, 50, e, 3)
                If I = 1 Then
                    XS = XS + 6
                Else
                    XS = XS + 5
                End If

            Next
        End If

        ' Attendance for checked terms only; GoTo 3001 skips to the next term. Rows 1–5 of each
        ' month are printed here, since row 0 was printed with the frame. Term 1 covers months J
        ' 0–2, term 2 J 3–7, and term 3 J 8–11 plus the total column, read from 537 + row.
        For IDX = 0 To 2
            If IDX = 0 And 印刷１学期CHB.Checked = False Then GoTo 3001
            If IDX = 1 And 印刷２学期CHB.Checked = False Then GoTo 3001
            If IDX = 2 And 印刷３学期CHB.Checked = False Then GoTo 3001
            If IDX = 0 Then
                For J = 0 To 2
                    For I = 1 To 5
                        PKAN(0.5, X(KNN, 465 + I + (6 * J)).TrimEnd, TATE1(9) + ((TATE1(12) - TATE1(9)) / 12 * J) + ((TATE1(12) - TATE1(9)) / 24), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1, TATE * 90, e, 3)
                    Next
                Next
            End If

            If IDX = 1 Then
                For J = 3 To 7
                    For I = 1 To 5
                        PKAN(0.5, X(KNN, 465 + I + (6 * J)).TrimEnd, TATE1(9) + ((TATE1(12) - TATE1(9)) / 12 * J) + ((TATE1(12) - TATE1(9)) / 24), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1, TATE * 90, e, 3)
                    Next
                Next
            End If

            If IDX = 2 Then
                For J = 8 To 12
                    For I = 1 To 5
                        If J < 12 Then
                            PKAN(0.5, X(KNN, 465 + I + (6 * J)).TrimEnd, TATE1(9) + ((TATE1(12) - TATE1(9)) / 12 * J) + ((TATE1(12) - TATE1(9)) / 24), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1, TATE * 90, e, 3)
                        End If
                        If J = 12 Then
                            PKAN(0.5, X(KNN, 537 + I).TrimEnd, ((TATE1(12) + TATE1(8)) / 2), (YOKO1(38) - ((YOKO1(38) - YOKO1(39)) / 7 * I) - ((YOKO1(38) - YOKO1(39)) / 14)), TATE * 36, 1.2, TATE * 150, e, 3)
                        End If
                    Next
                Next
            End If

3001:
        Next

        ' Remarks from column 543 go into the last row, starting 15 units right of the left edge
        ' of the month columns.
        If 出欠備考CHB.Checked Then PKAN(0, X(KNN, 543).TrimEnd, TATE1(9) + 15, YOKO1(39) + ((YOKO1(38) - YOKO1(39)) / 14), 36, 1, 1198.5, e, 0)

        ' Free-text boxes, one row each. Column 0 is the X column, 1 the line-width limit in
        ' cells, 2 the maximum number of lines, 3 an index into TATE1 for the left edge, 4 an
        ' index into YOKO1 for the top, 5 the font size, 6 the character advance and 7 the line
        ' pitch, both in 0.1 mm. Rows 448–450 go to the integrated-study table, 451–462 to the
        ' four special-activity columns per term, and 545–547 to the teacher comments.
        Dim 椀端(17, 7) As Integer

        椀端(0, 0) = 448 : 椀端(0, 1) = 24 : 椀端(0, 2) = 4 : 椀端(0, 3) = 7 : 椀端(0, 4) = 32 : 椀端(0, 5) = 9 : 椀端(0, 6) = 33 : 椀端(0, 7) = 36
        椀端(1, 0) = 449 : 椀端(1, 1) = 24 : 椀端(1, 2) = 4 : 椀端(1, 3) = 7 : 椀端(1, 4) = 32 : 椀端(1, 5) = 9 : 椀端(1, 6) = 33 : 椀端(1, 7) = 36
        椀端(2, 0) = 450 : 椀端(2, 1) = 24 : 椀端(2, 2) = 4 : 椀端(2, 3) = 7 : 椀端(2, 4) = 32 : 椀端(2, 5) = 9 : 椀端(2, 6) = 33 : 椀端(2, 7) = 36
        椀端(3, 0) = 451 : 椀端(3, 1) = 9 : 椀端(3, 2) = 4 : 椀端(3, 3) = 5 : 椀端(3, 4) = 35 : 椀端(3, 5) = 9 : 椀端(3, 6) = 34 : 椀端(3, 7) = 32
        椀端(4, 0) = 452 : 椀端(4, 1) = 8 : 椀端(4, 2) = 4 : 椀端(4, 3) = 9 : 椀端(4, 4) = 35 : 椀端(4, 5) = 9 : 椀端(4, 6) = 34 : 椀端(4, 7) = 32
        椀端(5, 0) = 453 : 椀端(5, 1) = 14 : 椀端(5, 2) = 4 : 椀端(5, 3) = 10 : 椀端(5, 4) = 35 : 椀端(5, 5) = 9 : 椀端(5, 6) = 33 : 椀端(5, 7) = 32
        椀端(6, 0) = 454 : 椀端(6, 1) = 18 : 椀端(6, 2) = 4 : 椀端(6, 3) = 11 : 椀端(6, 4) = 35 : 椀端(6, 5) = 9 : 椀端(6, 6) = 34 : 椀端(6, 7) = 32
        椀端(7, 0) = 455 : 椀端(7, 1) = 9 : 椀端(7, 2) = 4 : 椀端(7, 3) = 5 : 椀端(7, 4) = 35 : 椀端(7, 5) = 9 : 椀端(7, 6) = 34 : 椀端(7, 7) = 32
        椀端(8, 0) = 456 : 椀端(8, 1) = 8 : 椀端(8, 2) = 4 : 椀端(8, 3) = 9 : 椀端(8, 4) = 35 : 椀端(8, 5) = 9 : 椀端(8, 6) = 34 : 椀端(8, 7) = 32
        椀端(9, 0) = 457 : 椀端(9, 1) = 14 : 椀端(9, 2) = 4 : 椀端(9, 3) = 10 : 椀端(9, 4) = 35 : 椀端(9, 5) = 9 : 椀端(9, 6) = 33 : 椀端(9, 7) = 32
        椀端(10, 0) = 458 : 椀端(10, 1) = 18 : 椀端(10, 2) = 4 : 椀端(10, 3) = 11 : 椀端(10, 4) = 35 : 椀端(10, 5) = 9 : 椀端(10, 6) = 34 : 椀端(10, 7) = 32
        椀端(11, 0) = 459 : 椀端(11, 1) = 9 : 椀端(11, 2) = 4 : 椀端(11, 3) = 5 : 椀端(11, 4) = 35 : 椀端(11, 5) = 9 : 椀端(11, 6) = 34 : 椀端(11, 7) = 32
        椀端(12, 0) = 460 : 椀端(12, 1) = 8 : 椀端(12, 2) = 4 : 椀端(12, 3) = 9 : 椀端(12, 4) = 35 : 椀端(12, 5) = 9 : 椀端(12, 6) = 34 : 椀端(12, 7) = 32
        椀端(13, 0) = 461 : 椀端(13, 1) = 14 : 椀端(13, 2) = 4 : 椀端(13, 3) = 10 : 椀端(13, 4) = 35 : 椀端(13, 5) = 9 : 椀端(13, 6) = 33 : 椀端(13, 7) = 32
        椀端(14, 0) = 462 : 椀端(14, 1) = 18 : 椀端(14, 2) = 4 : 椀端(14, 3) = 11 : 椀端(14, 4) = 35 : 椀端(14, 5) = 9 : 椀端(14, 6) = 34 : 椀端(14, 7) = 32
        椀端(15, 0) = 545 : 椀端(15, 1) = 27 : 椀端(15, 2) = 3 : 椀端(15, 3) = 13 : 椀端(15, 4) = 41 : 椀端(15, 5) = 9 : 椀端(15, 6) = 33 : 椀端(15, 7) = 57
        椀端(16, 0) = 546 : 椀端(16, 1) = 27 : 椀端(16, 2) = 3 : 椀端(16, 3) = 13 : 椀端(16, 4) = 41 : 椀端(16, 5) = 9 : 椀端(16, 6) = 33 : 椀端(16, 7) = 57
        椀端(17, 0) = 547 : 椀端(17, 1) = 27 : 椀端(17, 2) = 3 : 椀端(17, 3) = 13 : 椀端(17, 4) = 41 : 椀端(17, 5) = 9 : 椀端(17, 6) = 33 : 椀端(17, 7) = 57

        ' 販売class is the same array. Columns 3 and 4 are replaced below by the coordinates they
        ' index, once per row, because each row is visited once per call.
        Dim 販売class(,) As Integer = 椀端

        IDX = -1
2550:

        ' Rows 0 to 17 are visited in turn; skipped and empty rows jump straight to the row
        ' counter.
        IDX += 1
        ' Rows that belong to an unchecked term are skipped.
        If 印刷１学期CHB.Checked = False And (販売class(IDX, 0) = 448 Or (販売class(IDX, 0) >= 451 And 販売class(IDX, 0) <= 454) Or 販売class(IDX, 0) = 545) Then GoTo 2750
        If 印刷２学期CHB.Checked = False And (販売class(IDX, 0) = 449 Or (販売class(IDX, 0) >= 455 And 販売class(IDX, 0) <= 458) Or 販売class(IDX, 0) = 546) Then GoTo 2750
        If 印刷３学期CHB.Checked = False And (販売class(IDX, 0) = 450 Or (販売class(IDX, 0) >= 459 And 販売class(IDX, 0) <= 462) Or 販売class(IDX, 0) = 547) Then GoTo 2750
        ' A trailing carriage return marks the end of the last line for the line-breaking scan.
        C = X(KNN, 販売class(IDX, 0)) & vbCr
        ' Empty text draws nothing.
        If X(KNN, 販売class(IDX, 0)) = "" Then GoTo 2750
        ' The term-2 and term-3 rows sit a third and two thirds of the way down the gap between
        ' row anchors k and k + 1. Example for 449: top = YOKO1(32) − (YOKO1(32) − YOKO1(33)) / 3
        ' − 25, and left = TATE1(7) + 15.
        If 販売class(IDX, 0) = 448 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - 25 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15
        If 販売class(IDX, 0) = 449 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3) - 25 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15
        If 販売class(IDX, 0) = 450 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3 * 2) - 25 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15
        If 販売class(IDX, 0) >= 451 And 販売class(IDX, 0) <= 454 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - 23 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15
        If 販売class(IDX, 0) >= 455 And 販売class(IDX, 0) <= 458 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3) - 20 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15
        If 販売class(IDX, 0) >= 459 And 販売class(IDX, 0) <= 462 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3 * 2) - 18 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 15

        If 販売class(IDX, 0) = 545 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - 28 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 20
        If 販売class(IDX, 0) = 546 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3) - 28 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 20
        If 販売class(IDX, 0) = 547 Then 販売class(IDX, 4) = YOKO1(販売class(IDX, 4)) - ((YOKO1(販売class(IDX, 4)) - YOKO1(販売class(IDX, 4) + 1)) / 3 * 2) - 28 : 販売class(IDX, 3) = TATE1(販売class(IDX, 3)) + 20
        ' A text that starts with a line break gets a leading space. Otherwise the scan would find
        ' the break at index 0, and the W1 = 0 fallback would treat the whole text as one line.
        If Asc(C.Substring(0, 1)) = 13 Then C = " " & C
        LENG = C.Length
        Y1 = 0
        KARIY = 0
        Y1E = 0
        KARIY = 0
2600:
        ' Scans one line from Y1. A carriage return ends the line before it, and the next line
        ' starts two characters later, past the CR and LF. Exceeding the width limit ends the line
        ' before the overflowing character, which then starts the next line. Half-width characters
        ' count 0.5.
        W0 = 0
        W1 = 0
        For CJ As Single = Y1 To LENG - 1
            If Asc(C.Substring(CJ, 1)) = 13 Then
                W1 = CJ
                Y1E = CJ + 2
                Exit For
            End If
            If Asc(C.Substring(CJ, 1)) > 0 Then
                W0 = W0 + 0.5
            Else
                W0 = W0 + 1
            End If
            If W0 > 販売class(IDX, 1) Then
                W1 = CJ
                Y1E = CJ
                Exit For
            End If
        Next CJ
        ' No break found: draw up to the last character, leaving out the appended CR.
        If W1 = 0 Then W1 = LENG - 1 : Y1E = W1
        ' The font is created per line and disposed before the next line or at the end of the row.
        Dim fontnt As New System.Drawing.Font("ＭＳ 明朝", 販売class(IDX, 5), FontStyle.Regular)
        ' YIT is the full-width advance in 1/100 inch; half-width characters advance half of it.
        YIT = 販売class(IDX, 6) / 2.54

        KARIY = KARIY + 1

        YIX = 販売class(IDX, 3) / 2.54
        ' Line KARIY sits (KARIY − 1) pitches below the row top; the extra 6.5 units are
        ' subtracted in screen units and lift the text slightly.
        YIY = (I2800 - (販売class(IDX, 4) - (KARIY - 1) * 販売class(IDX, 7)) * BAIRITU) / 2.54 - 5.5 - 1 - L300

        For I = Y1 To W1 - 1
            MJ1 = C.Substring(I, 1)
            e.Graphics.DrawString(MJ1, fontnt, Brushes.Black, YIX + MAGX, YIY + MAGY)
            If Asc(MJ1) > 0 Then
                YIX = YIX + (YIT / 2)
            Else
                YIX = YIX + YIT
            End If
        Next

        ' Stops when the text is used up or the row's line limit is reached; any further lines are
        ' not printed.
        If Y1E >= LENG - 1 Or KARIY >= 販売class(IDX, 2) Then GoTo 2700
        Y1 = Y1E
        fontnt.Dispose()
        GoTo 2600
2700:

        fontnt.Dispose()

2750:

        ' After row 17 the page is finished.
        If IDX >= 17 Then GoTo 7000
        GoTo 2550

3000:
        ' Summary sheet: base offsets for the list, again nudged by the second pair of boxes.
        I2800 = 2680 - Val(上下TB2.Text) * 10
        MAGX = -10 + (Val(左右TB2.Text) * 10) / 2.54

        ' Coordinates are in 0.1 mm with y upward, as elsewhere. YM and YML are the list's bottom
        ' and top y; XM is its left x and YMH its right x. GYOU = (2650 − 300 − 50) / 55 ≈ 41.8.
        ' Below the 300-unit header this leaves 55 rows: five summary rows at the bottom and fifty
        ' student rows above them.
        Dim XM, YM, YML, YMH, GYOU, KAI, 幅, 幅2, KARI As Double
        '上下余白
        YM = 50
        '一覧表終り
        YML = 2650
        '一覧表はじめ
        YMH = 3840
        '左右余白
        XM = 50
        '1番目と2番目の横線間隔
        GYOU = (YML - 300 - YM) / 55
        '一覧表の枠
        四角円印刷(2, 2680, YML + 160, YMH, YML, 0, 0, e)
        '各クラスの最後の線
        等間隔線(1, 2675, YML + 160, YMH, YML, 5, 0, 0, e)

        ' Approval box above the list: five cells of 233 from x 2675. Each gets a thin divider 65
        ' units in, leaving a strip for the vertical titles placed at 2705, 2938 and onward.
        For I = 0 To 4

            罫線印刷(0.5, 2740 + (233 * I), YML + 160, (-1), YML, e)

        Next
        '縦線区切り
        KAI = 60
        幅 = (YMH - XM - 360 - (KAI * 37)) / 16
        '■一覧の枠
        四角円印刷(2, XM, YML, YMH, YM, 0, 0, e)
        '■名前の横線
        罫線印刷(0.5, XM + 70, YML - 48, YMH, (-1), e)
        '評定の段
        罫線印刷(0.5, XM + 70, YML, (-1), YM + (GYOU * 5), e)
        罫線印刷(2, XM + 360, YML, (-1), YM, e)
        '縦線-
        罫線印刷(2, XM, YML - 300, YMH, (-1), e)
        罫線印刷(2, XM, YM + (5 * GYOU), YMH, (-1), e)
        罫線印刷(0.5, XM + 100, YM, (-1), YM + (GYOU * 5), e)
        罫線印刷(1, XM + 180, YM, (-1), YM + (GYOU * 5), e)
        罫線印刷(0.5, XM + 280, YM, (-1), YM + (GYOU * 5), e)
        ' Student row rules; every fifth is heavier.
        For I = 6 To 54
            KARI = 0.5
            If I Mod 5 = 0 Then KARI = 1
            罫線印刷(KARI, XM, YM + (GYOU * I), YMH, (-1), e)
        Next
        ' The five summary rows get thin rules only in the grade-label columns and across the data
        ' area.
        For I = 1 To 4
            罫線印刷(0.5, XM + 100, YM + (GYOU * I), XM + 180, (-1), e)
            罫線印刷(0.5, XM + 280, YM + (GYOU * I), XM + 360, (-1), e)
            罫線印刷(0.5, XM + 360, YM + (GYOU * I), YMH, (-1), e)
        Next
        ' KAI is a viewpoint column, and 幅 = (3840 − 50 − 360 − 37 × 60) / 16 = 75.625 is a rating
        ' or attendance column. Heavy lines close each subject block. 国語 has five viewpoints, so
        ' the first line is at XM + 360 + 幅 + 5 × KAI = 785.6, and the rest follow every 315.6.
        ' The ninth line, at 3310.6, is the left edge of the seven attendance columns.
        For I = 1 To 9
            罫線印刷(2, XM + 360 + (KAI * 1) + (((KAI * 4) + 幅) * (I - 0)), YML, (-1), YM, e)
        Next
        等間隔線(0.5, XM + 360 + 幅, YML - 48, XM + 360 + 幅 + (KAI * 5), YM, 5, 1, 0, e)
        ' KARI is where each later subject's four viewpoint columns begin, after its rating
        ' column; for I = 1 it is 861.25.
        For I = 1 To 8
            KARI = XM + 360 + (KAI * 5) + 幅 + ((I - 1) * ((KAI * 4) + 幅)) + 幅
            等間隔線(0.5, KARI, YML - 48, KARI + (KAI * 4), YM, 4, 1, 0, e)
        Next
        等間隔線(0.5, YMH - (幅 * 7), YML - 48, YMH, YM, 7, 0, 0, e)

        ' Title line; the year, grade, class, term and teacher are printed into its gaps
        ' afterwards.
        PKAN(0, "令和    年度  　第　 学年　 組　     　　  成績一覧表        担任", 220, YML + 70, 46, 1, 2000, e, 0)
        ' The year sheet (画面SW 9) leaves out the word 学期.
        If 画面SW <= 8 Then
            PKAN(0, "学期", 1192, YML + 70, 46, 1, 200, e, 0)
        End If
        幅2 = (KAI * 4) + 幅
        '各レコード＝科目 タテ幅　 角度 はばtate1 左右yoko1

        Dim 成績TT(,) As String : ReDim 成績TT(13, 4)
        成績TT(0, 0) = 200 : 成績TT(0, 1) = YML - 24 : 成績TT(0, 2) = 30 : 成績TT(0, 3) = 120 : 成績TT(0, 4) = "教科"
        成績TT(1, 0) = 170 : 成績TT(1, 1) = YML - 150 : 成績TT(1, 2) = 30 : 成績TT(1, 3) = 170 : 成績TT(1, 4) = "観点名"
        成績TT(2, 0) = 200 : 成績TT(2, 1) = YML - 276 : 成績TT(2, 2) = 30 : 成績TT(2, 3) = 120 : 成績TT(2, 4) = "氏名"

        成績TT(3, 0) = XM + 350 + (KAI * 2) : 成績TT(3, 1) = YML - 24 : 成績TT(3, 2) = 30 : 成績TT(3, 3) = 150 : 成績TT(3, 4) = "国語"
        成績TT(4, 0) = XM + (KAI * 8.3) + 幅2 : 成績TT(4, 1) = YML - 24 : 成績TT(4, 2) = 30 : 成績TT(4, 3) = 150 : 成績TT(4, 4) = "社会"
        成績TT(5, 0) = XM + (KAI * 8.3) + (幅2 * 2) : 成績TT(5, 1) = YML - 24 : 成績TT(5, 2) = 30 : 成績TT(5, 3) = 150 : 成績TT(5, 4) = "数学"
        成績TT(6, 0) = XM + (KAI * 8.3) + (幅2 * 3) : 成績TT(6, 1) = YML - 24 : 成績TT(6, 2) = 30 : 成績TT(6, 3) = 150 : 成績TT(6, 4) = "理科"
        成績TT(7, 0) = XM + (KAI * 8.3) + (幅2 * 4) : 成績TT(7, 1) = YML - 24 : 成績TT(7, 2) = 30 : 成績TT(7, 3) = 150 : 成績TT(7, 4) = "音楽"
        成績TT(8, 0) = XM + (KAI * 8.3) + (幅2 * 5) : 成績TT(8, 1) = YML - 24 : 成績TT(8, 2) = 30 : 成績TT(8, 3) = 150 : 成績TT(8, 4) = "美術"
        成績TT(9, 0) = XM + (KAI * 8) + (幅2 * 6) : 成績TT(9, 1) = YML - 24 : 成績TT(9, 2) = 30 : 成績TT(9, 3) = 180 : 成績TT(9, 4) = "保健体育"
        成績TT(10, 0) = XM + (KAI * 7.9) + (幅2 * 7) : 成績TT(10, 1) = YML - 24 : 成績TT(10, 2) = 30 : 成績TT(10, 3) = 190 : 成績TT(10, 4) = "技術・家庭"
        成績TT(11, 0) = XM + (KAI * 8.3) + (幅2 * 8) : 成績TT(11, 1) = YML - 24 : 成績TT(11, 2) = 30 : 成績TT(11, 3) = 150 : 成績TT(11, 4) = "英語"
        成績TT(12, 0) = YMH - (幅 * 6.5) : 成績TT(12, 1) = YML - 24 : 成績TT(12, 2) = 30 : 成績TT(12, 3) = 415 : 成績TT(12, 4) = "出欠の記録"

        成績TT(13, 0) = -9 : 成績TT(13, 1) = -9 : 成績TT(13, 2) = -9 : 成績TT(13, 3) = -9 : 成績TT(13, 4) = "-9"

        ' 成績TT rows give x, y, size, width and text for 固定文字印刷 and end at the -9 row. 幅2 is one
        ' subject block, so each subject title sits one block further right.
        Dim 出力成績(,) As String = 成績TT

        IDX = -1
4000:
        IDX += 1

        If 出力成績(IDX, 4) = "-9" Then GoTo 4100
        ' A size of 0 would default to 24; II = 0 selects the plain 明朝 style.
        If 出力成績(IDX, 2) = "0" Then 出力成績(IDX, 2) = "24"
        II = 0

        ' The attendance heading names the months of the sheet's term: 6 for April–June, 7 for
        ' July–November, 8 for December–March.
        If 出力成績(IDX, 4) = "出欠の記録" And 画面SW = 6 Then 出力成績(IDX, 4) = "出欠の記録(4月～6月)"
        If 出力成績(IDX, 4) = "出欠の記録" And 画面SW = 7 Then 出力成績(IDX, 4) = "出欠の記録(7月～11月)"
        If 出力成績(IDX, 4) = "出欠の記録" And 画面SW = 8 Then 出力成績(IDX, 4) = "出欠の記録(12月～3月)"
        固定文字印刷(出力成績(IDX, 0), 出力成績(IDX, 1), 出力成績(IDX, 2), 出力成績(IDX, 3), 出力成績(IDX, 4), II, e)
        GoTo 4000
4100:

        ' Vertical labels: x, top y, bottom y, size (0 means the default 28) and text for 縦文字印刷.
        ' The circled-number entries are placeholders for viewpoint names.
        Dim 総括(63, 4) As String

        総括(0, 0) = XM + 30 : 総括(0, 1) = YML - 80 : 総括(0, 2) = YML - 230 : 総括(0, 3) = 0 : 総括(0, 4) = "出席番号"
        総括(1, 0) = 2705 : 総括(1, 1) = YML + 110 : 総括(1, 2) = YML + 45 : 総括(1, 3) = 0 : 総括(1, 4) = "校長"
        総括(2, 0) = 2938 : 総括(2, 1) = YML + 110 : 総括(2, 2) = YML + 45 : 総括(2, 3) = 0 : 総括(2, 4) = "教頭"
        総括(3, 0) = 3171 : 総括(3, 1) = YML + 110 : 総括(3, 2) = YML + 45 : 総括(3, 3) = 0 : 総括(3, 4) = "教務"
        総括(4, 0) = 3404 : 総括(4, 1) = YML + 130 : 総括(4, 2) = YML + 30 : 総括(4, 3) = 0 : 総括(4, 4) = "学年主任"
        総括(5, 0) = 3637 : 総括(5, 1) = YML + 130 : 総括(5, 2) = YML + 30 : 総括(5, 3) = 0 : 総括(5, 4) = "学級担任"

        総括(6, 0) = YMH - (幅 * 6.5) - 5 : 総括(6, 1) = YML - 80 : 総括(6, 2) = YML - 220 : 総括(6, 3) = 0 : 総括(6, 4) = "授業日数"
        総括(7, 0) = YMH - (幅 * 5.5) - 5 : 総括(7, 1) = YML - 80 : 総括(7, 2) = YML - 270 : 総括(7, 3) = 0 : 総括(7, 4) = "出席停止・忌引"
        総括(8, 0) = YMH - (幅 * 4.5) - 5 : 総括(8, 1) = YML - 80 : 総括(8, 2) = YML - 270 : 総括(8, 3) = 0 : 総括(8, 4) = "出席すべき日数"
        総括(9, 0) = YMH - (幅 * 3.5) - 5 : 総括(9, 1) = YML - 80 : 総括(9, 2) = YML - 220 : 総括(9, 3) = 0 : 総括(9, 4) = "欠席日数"
        総括(10, 0) = YMH - (幅 * 2.5) - 5 : 総括(10, 1) = YML - 80 : 総括(10, 2) = YML - 220 : 総括(10, 3) = 0 : 総括(10, 4) = "出席日数"
        総括(11, 0) = YMH - (幅 * 1.5) - 5 : 総括(11, 1) = YML - 80 : 総括(11, 2) = YML - 220 : 総括(11, 3) = 0 : 総括(11, 4) = "遅刻"
        総括(12, 0) = YMH - (幅 * 0.5) - 5 : 総括(12, 1) = YML - 80 : 総括(12, 2) = YML - 220 : 総括(12, 3) = 0 : 総括(12, 4) = "早退"

        総括(13, 0) = XM + 45 : 総括(13, 1) = YM + (GYOU * 3.5) : 総括(13, 2) = YM + (GYOU * 1.5) : 総括(13, 3) = 0 : 総括(13, 4) = "評定"
        総括(14, 0) = XM + 135 : 総括(14, 1) = YM + (GYOU * 4.5) - 1 : 総括(14, 2) = YM + (GYOU * 0.5) - 1 : 総括(14, 3) = 0 : 総括(14, 4) = "５４３２１"
        総括(15, 0) = XM + 227 : 総括(15, 1) = YM + (GYOU * 4.2) : 総括(15, 2) = YM + (GYOU * 0.8) : 総括(15, 3) = 0 : 総括(15, 4) = "観点評価"
        総括(16, 0) = XM + 316 : 総括(16, 1) = YM + (GYOU * 4.5) : 総括(16, 2) = YM + (GYOU * 2.5) : 総括(16, 3) = 0 : 総括(16, 4) = "ＡＢＣ"

        総括(17, 0) = XM + 356 + (幅 * 0.5) : 総括(17, 1) = YML - 75 : 総括(17, 2) = YML - 270 : 総括(17, 3) = 0 : 総括(17, 4) = "　評　定　"

        総括(18, 0) = XM + 357 + 幅 + (KAI * 0.5) : 総括(18, 1) = YML - 75 : 総括(18, 2) = YML - 270 : 総括(18, 3) = 0 : 総括(18, 4) = "国①"
        総括(19, 0) = XM + 357 + 幅 + (KAI * 1.5) : 総括(19, 1) = YML - 75 : 総括(19, 2) = YML - 270 : 総括(19, 3) = 0 : 総括(19, 4) = "国②"
        総括(20, 0) = XM + 357 + 幅 + (KAI * 2.5) : 総括(20, 1) = YML - 75 : 総括(20, 2) = YML - 270 : 総括(20, 3) = 0 : 総括(20, 4) = "国③"
        総括(21, 0) = XM + 357 + 幅 + (KAI * 3.5) : 総括(21, 1) = YML - 75 : 総括(21, 2) = YML - 270 : 総括(21, 3) = 0 : 総括(21, 4) = "国④"
        総括(22, 0) = XM + 357 + 幅 + (KAI * 4.5) : 総括(22, 1) = YML - 75 : 総括(22, 2) = YML - 270 : 総括(22, 3) = 0 : 総括(22, 4) = "国⑤"

        総括(23, 0) = XM + 356 + (KAI * 5) + (幅 * 1.5) : 総括(23, 1) = YML - 75 : 総括(23, 2) = YML - 270 : 総括(23, 3) = 0 : 総括(23, 4) = "　評　定　"
        総括(24, 0) = XM + 357 + (KAI * 5.5) + (幅 * 2) : 総括(24, 1) = YML - 75 : 総括(24, 2) = YML - 270 : 総括(24, 3) = 0 : 総括(24, 4) = "社①"
        総括(25, 0) = XM + 357 + (KAI * 6.5) + (幅 * 2) : 総括(25, 1) = YML - 75 : 総括(25, 2) = YML - 270 : 総括(25, 3) = 0 : 総括(25, 4) = "社②"
        総括(26, 0) = XM + 357 + (KAI * 7.5) + (幅 * 2) : 総括(26, 1) = YML - 75 : 総括(26, 2) = YML - 270 : 総括(26, 3) = 0 : 総括(26, 4) = "社③"
        総括(27, 0) = XM + 357 + (KAI * 8.5) + (幅 * 2) : 総括(27, 1) = YML - 75 : 総括(27, 2) = YML - 270 : 総括(27, 3) = 0 : 総括(27, 4) = "社④"

        総括(28, 0) = XM + 356 + (KAI * 9) + (幅 * 2.5) : 総括(28, 1) = YML - 75 : 総括(28, 2) = YML - 270 : 総括(28, 3) = 0 : 総括(28, 4) = "　評　定　"
        総括(29, 0) = XM + 357 + (KAI * 9.5) + (幅 * 3) : 総括(29, 1) = YML - 75 : 総括(29, 2) = YML - 270 : 総括(29, 3) = 0 : 総括(29, 4) = "数①"
        総括(30, 0) = XM + 357 + (KAI * 10.5) + (幅 * 3) : 総括(30, 1) = YML - 75 : 総括(30, 2) = YML - 270 : 総括(30, 3) = 0 : 総括(30, 4) = "数②"
        総括(31, 0) = XM + 357 + (KAI * 11.5) + (幅 * 3) : 総括(31, 1) = YML - 75 : 総括(31, 2) = YML - 270 : 総括(31, 3) = 0 : 総括(31, 4) = "数③"
        総括(32, 0) = XM + 357 + (KAI * 12.5) + (幅 * 3) : 総括(32, 1) = YML - 75 : 総括(32, 2) = YML - 270 : 総括(32, 3) = 0 : 総括(32, 4) = "数④"

        総括(33, 0) = XM + 356 + (KAI * 13) + (幅 * 3.5) : 総括(33, 1) = YML - 75 : 総括(33, 2) = YML - 270 : 総括(33, 3) = 0 : 総括(33, 4) = "　評　定　"
        総括(34, 0) = XM + 357 + (KAI * 13.5) + (幅 * 4) : 総括(34, 1) = YML - 75 : 総括(34, 2) = YML - 270 : 総括(34, 3) = 0 : 総括(34, 4) = "理①"
        総括(35, 0) = XM + 357 + (KAI * 14.5) + (幅 * 4) : 総括(35, 1) = YML - 75 : 総括(35, 2) = YML - 270 : 総括(35, 3) = 0 : 総括(35, 4) = "理②"
        総括(36, 0) = XM + 357 + (KAI * 15.5) + (幅 * 4) : 総括(36, 1) = YML - 75 : 総括(36, 2) = YML - 270 : 総括(36, 3) = 0 : 総括(36, 4) = "理③"
        総括(37, 0) = XM + 357 + (KAI * 16.5) + (幅 * 4) : 総括(37, 1) = YML - 75 : 総括(37, 2) = YML - 270 : 総括(37, 3) = 0 : 総括(37, 4) = "理④"

        総括(38, 0) = XM + 356 + (KAI * 17) + (幅 * 4.5) : 総括(38, 1) = YML - 75 : 総括(38, 2) = YML - 270 : 総括(38, 3) = 0 : 総括(38, 4) = "　評　定　"
        総括(39, 0) = XM + 357 + (KAI * 17.5) + (幅 * 5) : 総括(39, 1) = YML - 75 : 総括(39, 2) = YML - 270 : 総括(39, 3) = 0 : 総括(39, 4) = "音①"
        総括(40, 0) = XM + 357 + (KAI * 18.5) + (幅 * 5) : 総括(40, 1) = YML - 75 : 総括(40, 2) = YML - 270 : 総括(40, 3) = 0 : 総括(40, 4) = "音②"
        総括(41, 0) = XM + 357 + (KAI * 19.5) + (幅 * 5) : 総括(41, 1) = YML - 75 : 総括(41, 2) = YML - 270 : 総括(41, 3) = 0 : 総括(41, 4) = "音③"
        総括(42, 0) = XM + 357 + (KAI * 20.5) + (幅 * 5) : 総括(42, 1) = YML - 75 : 総括(42, 2) = YML - 270 : 総括(42, 3) = 0 : 総括(42, 4) = "音④"

        総括(43, 0) = XM + 356 + (KAI * 21) + (幅 * 5.5) : 総括(43, 1) = YML - 75 : 総括(43, 2) = YML - 270 : 総括(43, 3) = 0 : 総括(43, 4) = "　評　定　"
        総括(44, 0) = XM + 357 + (KAI * 21.5) + (幅 * 6) : 総括(44, 1) = YML - 75 : 総括(44, 2) = YML - 270 : 総括(44, 3) = 0 : 総括(44, 4) = "美①"
        総括(45, 0) = XM + 357 + (KAI * 22.5) + (幅 * 6) : 総括(45, 1) = YML - 75 : 総括(45, 2) = YML - 270 : 総括(45, 3) = 0 : 総括(45, 4) = "美②"
        総括(46, 0) = XM + 357 + (KAI * 23.5) + (幅 * 6) : 総括(46, 1) = YML - 75 : 総括(46, 2) = YML - 270 : 総括(46, 3) = 0 : 総括(46, 4) = "美③"
        総括(47, 0) = XM + 357 + (KAI * 24.5) + (幅 * 6) : 総括(47, 1) = YML - 75 : 総括(47, 2) = YML - 270 : 総括(47, 3) = 0 : 総括(47, 4) = "美④"


        総括(48, 0) = XM + 356 + (KAI * 25) + (幅 * 6.5) : 総括(48, 1) = YML - 75 : 総括(48, 2) = YML - 270 : 総括(48, 3) = 0 : 総括(48, 4) = "　評　定　"
        総括(49, 0) = XM + 357 + (KAI * 25.5) + (幅 * 7) : 総括(49, 1) = YML - 75 : 総括(49, 2) = YML - 270 : 総括(49, 3) = 0 : 総括(49, 4) = "保①"
        総括(50, 0) = XM + 357 + (KAI * 26.5) + (幅 * 7) : 総括(50, 1) = YML - 75 : 総括(50, 2) = YML - 270 : 総括(50, 3) = 0 : 総括(50, 4) = "保②"
        総括(51, 0) = XM + 357 + (KAI * 27.5) + (幅 * 7) : 総括(51, 1) = YML - 75 : 総括(51, 2) = YML - 270 : 総括(51, 3) = 0 : 総括(51, 4) = "保③"
        総括(52, 0) = XM + 357 + (KAI * 28.5) + (幅 * 7) : 総括(52, 1) = YML - 75 : 総括(52, 2) = YML - 270 : 総括(52, 3) = 0 : 総括(52, 4) = "保④"

        総括(53, 0) = XM + 356 + (KAI * 29) + (幅 * 7.5) : 総括(53, 1) = YML - 75 : 総括(53, 2) = YML - 270 : 総括(53, 3) = 0 : 総括(53, 4) = "　評　定　"
        総括(54, 0) = XM + 357 + (KAI * 29.5) + (幅 * 8) : 総括(54, 1) = YML - 75 : 総括(54, 2) = YML - 270 : 総括(54, 3) = 0 : 総括(54, 4) = "技①"
        総括(55, 0) = XM + 357 + (KAI * 30.5) + (幅 * 8) : 総括(55, 1) = YML - 72 : 総括(55, 2) = YML - 280 : 総括(55, 3) = 0 : 総括(55, 4) = "技②"
        総括(56, 0) = XM + 357 + (KAI * 31.5) + (幅 * 8) : 総括(56, 1) = YML - 75 : 総括(56, 2) = YML - 270 : 総括(56, 3) = 0 : 総括(56, 4) = "技③"
        総括(57, 0) = XM + 357 + (KAI * 32.5) + (幅 * 8) : 総括(57, 1) = YML - 75 : 総括(57, 2) = YML - 270 : 総括(57, 3) = 0 : 総括(57, 4) = "技④"

        総括(58, 0) = XM + 356 + (KAI * 33) + (幅 * 8.5) : 総括(58, 1) = YML - 75 : 総括(58, 2) = YML - 270 : 総括(58, 3) = 0 : 総括(58, 4) = "　評　定　"
        総括(59, 0) = XM + 357 + (KAI * 33.5) + (幅 * 9) : 総括(59, 1) = YML - 75 : 総括(59, 2) = YML - 270 : 総括(59, 3) = 0 : 総括(59, 4) = "英①"
        総括(60, 0) = XM + 357 + (KAI * 34.5) + (幅 * 9) : 総括(60, 1) = YML - 75 : 総括(60, 2) = YML - 270 : 総括(60, 3) = 0 : 総括(60, 4) = "英②"
        総括(61, 0) = XM + 357 + (KAI * 35.5) + (幅 * 9) : 総括(61, 1) = YML - 75 : 総括(61, 2) = YML - 270 : 総括(61, 3) = 0 : 総括(61, 4) = "英③"
        総括(62, 0) = XM + 357 + (KAI * 36.5) + (幅 * 9) : 総括(62, 1) = YML - 75 : 総括(62, 2) = YML - 270 : 総括(62, 3) = 0 : 総括(62, 4) = "英④"

        総括(63, 0) = -9 : 総括(63, 1) = -9 : 総括(63, 2) = -9 : 総括(63, 3) = -9 : 総括(63, 4) = "-9"

        Dim 出力総括(,) As String = 総括

        IDX = -1

4200:
        IDX += 1

        If 出力総括(IDX, 4) = "-9" Then GoTo 4300

        If 出力総括(IDX, 3) = "0" Then 出力総括(IDX, 3) = "28"

        ' The year sheet shows ratings only, so the viewpoint headings and the A/B/C legend are
        ' left out; their columns are still ruled.
        If 画面SW = 9 And (出力総括(IDX, 4).Contains("①") Or 出力総括(IDX, 4).Contains("②") Or 出力総括(IDX, 4).Contains("③") Or 出力総括(IDX, 4).Contains("④") Or 出力総括(IDX, 4).Contains("⑤") Or 出力総括(IDX, 4).Contains("観点評価") Or 出力総括(IDX, 4).Contains("ＡＢＣ")) Then GoTo 4200
        ' Each placeholder becomes the first ten characters of the matching viewpoint text. 国
        ' takes 観点(1) to 観点(5), then each subject takes four, up to 英④ = 観点(37). An empty
        ' viewpoint prints nothing, because 縦文字印刷 returns on an empty string.
        If 出力総括(IDX, 4) = "国①" Then 出力総括(IDX, 4) = Mid(観点(1), 1, 10)
        If 出力総括(IDX, 4) = "国②" Then 出力総括(IDX, 4) = Mid(観点(2), 1, 10)
        If 出力総括(IDX, 4) = "国③" Then 出力総括(IDX, 4) = Mid(観点(3), 1, 10)
        If 出力総括(IDX, 4) = "国④" Then 出力総括(IDX, 4) = Mid(観点(4), 1, 10)
        If 出力総括(IDX, 4) = "国⑤" Then 出力総括(IDX, 4) = Mid(観点(5), 1, 10)
        If 出力総括(IDX, 4) = "社①" Then 出力総括(IDX, 4) = Mid(観点(6), 1, 10)
        If 出力総括(IDX, 4) = "社②" Then 出力総括(IDX, 4) = Mid(観点(7), 1, 10)
        If 出力総括(IDX, 4) = "社③" Then 出力総括(IDX, 4) = Mid(観点(8), 1, 10)
        If 出力総括(IDX, 4) = "社④" Then 出力総括(IDX, 4) = Mid(観点(9), 1, 10)
        If 出力総括(IDX, 4) = "数①" Then 出力総括(IDX, 4) = Mid(観点(10), 1, 10)
        If 出力総括(IDX, 4) = "数②" Then 出力総括(IDX, 4) = Mid(観点(11), 1, 10)
        If 出力総括(IDX, 4) = "数③" Then 出力総括(IDX, 4) = Mid(観点(12), 1, 10)
        If 出力総括(IDX, 4) = "数④" Then 出力総括(IDX, 4) = Mid(観点(13), 1, 10)
        If 出力総括(IDX, 4) = "理①" Then 出力総括(IDX, 4) = Mid(観点(14), 1, 10)
        If 出力総括(IDX, 4) = "理②" Then 出力総括(IDX, 4) = Mid(観点(15), 1, 10)
        If 出力総括(IDX, 4) = "理③" Then 出力総括(IDX, 4) = Mid(観点(16), 1, 10)
        If 出力総括(IDX, 4) = "理④" Then 出力総括(IDX, 4) = Mid(観点(17), 1, 10)
        If 出力総括(IDX, 4) = "音①" Then 出力総括(IDX, 4) = Mid(観点(18), 1, 10)
        If 出力総括(IDX, 4) = "音②" Then 出力総括(IDX, 4) = Mid(観点(19), 1, 10)
        If 出力総括(IDX, 4) = "音③" Then 出力総括(IDX, 4) = Mid(観点(20), 1, 10)
        If 出力総括(IDX, 4) = "音④" Then 出力総括(IDX, 4) = Mid(観点(21), 1, 10)
        If 出力総括(IDX, 4) = "美①" Then 出力総括(IDX, 4) = Mid(観点(22), 1, 10)
        If 出力総括(IDX, 4) = "美②" Then 出力総括(IDX, 4) = Mid(観点(23), 1, 10)
        If 出力総括(IDX, 4) = "美③" Then 出力総括(IDX, 4) = Mid(観点(24), 1, 10)
        If 出力総括(IDX, 4) = "美④" Then 出力総括(IDX, 4) = Mid(観点(25), 1, 10)
        If 出力総括(IDX, 4) = "保①" Then 出力総括(IDX, 4) = Mid(観点(26), 1, 10)
        If 出力総括(IDX, 4) = "保②" Then 出力総括(IDX, 4) = Mid(観点(27), 1, 10)
        If 出力総括(IDX, 4) = "保③" Then 出力総括(IDX, 4) = Mid(観点(28), 1, 10)
        If 出力総括(IDX, 4) = "保④" Then 出力総括(IDX, 4) = Mid(観点(29), 1, 10)
        If 出力総括(IDX, 4) = "技①" Then 出力総括(IDX, 4) = Mid(観点(30), 1, 10)
        If 出力総括(IDX, 4) = "技②" Then 出力総括(IDX, 4) = Mid(観点(31), 1, 10)
        If 出力総括(IDX, 4) = "技③" Then 出力総括(IDX, 4) = Mid(観点(32), 1, 10)
        If 出力総括(IDX, 4) = "技④" Then 出力総括(IDX, 4) = Mid(観点(33), 1, 10)
        If 出力総括(IDX, 4) = "英①" Then 出力総括(IDX, 4) = Mid(観点(34), 1, 10)
        If 出力総括(IDX, 4) = "英②" Then 出力総括(IDX, 4) = Mid(観点(35), 1, 10)
        If 出力総括(IDX, 4) = "英③" Then 出力総括(IDX, 4) = Mid(観点(36), 1, 10)
        If 出力総括(IDX, 4) = "英④" Then 出力総括(IDX, 4) = Mid(観点(37), 1, 10)

        縦文字印刷(出力総括(IDX, 0), 出力総括(IDX, 1), 出力総括(IDX, 2), 出力総括(IDX, 3), 出力総括(IDX, 4), e)
        GoTo 4200

4300:
        ' Header values drop into the gaps of the title line: the year, the grade, then the term
        ' number 1–3 or 学年 for the year sheet.
        PKAN(0.5, StrConv(年度TB.Text.Trim, vbWide), XM + 322, YML + 70, 48, 0.7, 100, e, 0)
        PKAN(0.5, StrConv(学年1TB.Text.Trim, vbWide), XM + 685, YML + 70, 48, 1, 60, e, 0)

        If 画面SW >= 6 And 画面SW <= 8 Then
            CX = 画面SW - 5
            C = CX.ToString
        End If
        If 画面SW = 9 Then C = "学年"

        PKAN(0.5, StrConv(C, vbWide), XM + 1100, YML + 70, 48, 1, 100, e, 0)

        ' Tallies for the summary rows, indexed (column, row). Columns 1 and 7 + 5I hold rating
        ' counts in row 6 − rating, so a 5 lands in row 1. Columns 2–6 and 8 + 5I to 11 + 5I hold
        ' A, B and C counts in rows 1–3. Columns 48, 50, 52 and 53 hold attendance totals in row
        ' 1.
        Dim 途中計(,) As Integer
        ReDim 途中計(53, 5)            '列,行

        Dim CNT As Integer = 0
        Dim I2 As Integer
        ' Each pass reads grid row COUNTNIN through 成績G. COUNTNIN carries over between pages, so
        ' the next page continues where this one stopped. The walk ends past row 1000 or at a
        ' class change; rows with an empty class cell are passed over.
        Do
            COUNTNIN += 1
            J = COUNTNIN
            If COUNTNIN > 1000 Then
                Exit Do
            End If
            成績G(1)

            '■クラスが取れないとCOUNTSTARTがカウントアップしない
            If MG1 = "" Then Continue Do
            ' Half-width and full-width spaces are removed before classes are compared.
            MG1 = MG1.Replace(" ", "")
            MG1 = MG1.Replace("　", "")

            ' The first student fixes the page's class. The class and the teacher from X column 67
            ' go into the header. For a multi-page job, COUNTSTART(PAGE) records the row before
            ' this student, which the display-page-only choice resumes from.
            If クラスNO = "" Then
                クラスNO = MG1
                PKAN(0.5, StrConv(クラスNO.Trim, vbWide), XM + 865, YML + 70, 48, 1, 60, e, 0)
                PKAN(0, X(J, 67), XM + 1930, YML + 70, 48, 1, 960, e, 0)
                If SUPERSW = 1 Then COUNTSTART(PAGE) = COUNTNIN - 1
            End If
            ' A different class ends the page. COUNTNIN steps back so the next page starts with
            ' this student, and クラスNO is cleared so that page takes the new class.
            If MG1 <> クラスNO Then
                クラスNO = ""
                COUNTNIN = COUNTNIN - 1
                Exit Do
            End If

            CNT += 1
            ' Student row centre: row 1 at YML − 300 − GYOU / 2 ≈ 2329.1, and each further student
            ' 41.8 lower.
            YS = (YML - 300 - (GYOU / 2)) - (GYOU * (CNT - 1))
            '■出席番号
            成績G(2)
            ' Grid columns: 2 is the number, 3 the name, 4 the 国語 rating and 5–9 its viewpoints.
            ' Subject I (0–7) then has its rating at 10 + 5I and its viewpoints at 11 + 5I to 14 +
            ' 5I.
            PKAN(0.5, MG1, XM + 30, YS, 30, 1, 50, e, 0)
            '■氏名
            成績G(3)
            PKAN(0, MG1, XM + 90, YS, 30, 1, 250, e, 0)
            '■評定
            成績G(4)
            PKAN(0.5, MG1, XM + 360 + (幅 / 2) - 7, YS, 36, 1, 幅, e, 4)
            ' A rating is counted only when its narrowed numeric value is 1 to 5; other text is
            ' printed but not tallied.
            II = Val(StrConv(MG1, vbNarrow))
            If II >= 1 And II <= 5 Then
                途中計(1, 6 - II) += 1  '総括用
            End If

            For JJ = 1 To 5
                成績G(4 + JJ)
                PKAN(0.5, MG1, XM + 360 + 幅 + (KAI * (JJ - 0.5)) - 5, YS, 30, 1, KAI, e, 0)
                If MG1 <> "" Then
                    MJ1 = MG1
                    ' A cell that contains several of A, B and C adds to each of those counts;
                    ' half-width and full-width letters count alike.
                    If MJ1.Contains("A") Or MJ1.Contains("Ａ") Then
                        途中計(1 + JJ, 1) += 1  '総括用
                    End If
                    If MJ1.Contains("B") Or MJ1.Contains("Ｂ") Then
                        途中計(1 + JJ, 2) += 1
                    End If
                    If MJ1.Contains("C") Or MJ1.Contains("Ｃ") Then
                        途中計(1 + JJ, 3) += 1
                    End If
                End If
            Next JJ
            For I = 0 To 7
                成績G(10 + (5 * I))
                ' Rating x: the start of block I + 1, centred in its 幅-wide column with a 7-unit
                ' shift.
                PKAN(0.5, MG1, XM + 360 + KAI + (幅2 * (I + 1)) + (幅 / 2) - 7, YS, 36, 1, 幅, e, 4)

                II = Val(StrConv(MG1, vbNarrow))
                If II >= 1 And II <= 5 Then
                    途中計(7 + (I * 5), 6 - II) += 1  '総括用
                End If
                For JJ = 1 To 4
                    成績G(10 + (5 * I) + JJ)
                    PKAN(0.5, MG1, XM + 360 + (KAI * 5) + (幅 * 2) + (幅2 * I) + (KAI * (JJ - 0.5)) - 5, YS, 30, 1, KAI, e, 0)
                    If MG1 <> "" Then
                        MJ1 = MG1
                        If MJ1.Contains("A") Or MJ1.Contains("Ａ") Then
                            途中計(7 + (I * 5) + JJ, 1) += 1  '総括用
                        End If
                        If MJ1.Contains("B") Or MJ1.Contains("Ｂ") Then
                            途中計(7 + (I * 5) + JJ, 2) += 1
                        End If
                        If MJ1.Contains("C") Or MJ1.Contains("Ｃ") Then
                            途中計(7 + (I * 5) + JJ, 3) += 1
                        End If
                    End If
                Next
            Next I

            ' Attendance columns from X row J. On a term sheet, each column sums that row over the
            ' term's months (month J's row r is column 465 + 6J + r). The third column is school
            ' days minus suspension days. The year sheet reads the totals from column 537 on
            ' directly. Example: 画面SW 6, JJ 4 adds columns 467, 473 and 479.
            For JJ = 1 To 7
                I2 = 0

                If 画面SW = 6 Then
                    If JJ = 1 Then I2 += Val(X(J, 465)) + Val(X(J, 471)) + Val(X(J, 477))
                    If JJ = 2 Then I2 += Val(X(J, 466)) + Val(X(J, 472)) + Val(X(J, 478))
                    If JJ = 3 Then I2 += Val(X(J, 465)) + Val(X(J, 471)) + Val(X(J, 477)) - (Val(X(J, 466)) + Val(X(J, 472)) + Val(X(J, 478)))
                    If JJ = 4 Then I2 += Val(X(J, 467)) + Val(X(J, 473)) + Val(X(J, 479))
                    If JJ = 5 Then I2 += Val(X(J, 468)) + Val(X(J, 474)) + Val(X(J, 480))
                    If JJ = 6 Then I2 += Val(X(J, 469)) + Val(X(J, 475)) + Val(X(J, 481))
                    If JJ = 7 Then I2 += Val(X(J, 470)) + Val(X(J, 476)) + Val(X(J, 482))
                End If

                If 画面SW = 7 Then
                    If JJ = 1 Then I2 += Val(X(J, 483)) + Val(X(J, 489)) + Val(X(J, 495)) + Val(X(J, 501)) + Val(X(J, 507))
                    If JJ = 2 Then I2 += Val(X(J, 484)) + Val(X(J, 490)) + Val(X(J, 496)) + Val(X(J, 502)) + Val(X(J, 508))
                    If JJ = 3 Then I2 += Val(X(J, 483)) + Val(X(J, 489)) + Val(X(J, 495)) + Val(X(J, 501)) + Val(X(J, 507)) - (Val(X(J, 484)) + Val(X(J, 490)) + Val(X(J, 496)) + Val(X(J, 502)) + Val(X(J, 508)))
                    If JJ = 4 Then I2 += Val(X(J, 485)) + Val(X(J, 491)) + Val(X(J, 497)) + Val(X(J, 503)) + Val(X(J, 509))
                    If JJ = 5 Then I2 += Val(X(J, 486)) + Val(X(J, 492)) + Val(X(J, 498)) + Val(X(J, 504)) + Val(X(J, 510))
                    If JJ = 6 Then I2 += Val(X(J, 487)) + Val(X(J, 493)) + Val(X(J, 499)) + Val(X(J, 505)) + Val(X(J, 511))
                    If JJ = 7 Then I2 += Val(X(J, 488)) + Val(X(J, 494)) + Val(X(J, 500)) + Val(X(J, 506)) + Val(X(J, 512))
                End If
                If 画面SW = 8 Then
                    If JJ = 1 Then I2 += Val(X(J, 513)) + Val(X(J, 519)) + Val(X(J, 525)) + Val(X(J, 531))
                    If JJ = 2 Then I2 += Val(X(J, 514)) + Val(X(J, 520)) + Val(X(J, 526)) + Val(X(J, 532))
                    If JJ = 3 Then I2 += Val(X(J, 513)) + Val(X(J, 519)) + Val(X(J, 525)) + Val(X(J, 531)) - (Val(X(J, 514)) + Val(X(J, 520)) + Val(X(J, 526)) + Val(X(J, 532)))
                    If JJ = 4 Then I2 += Val(X(J, 515)) + Val(X(J, 521)) + Val(X(J, 527)) + Val(X(J, 533))
                    If JJ = 5 Then I2 += Val(X(J, 516)) + Val(X(J, 522)) + Val(X(J, 528)) + Val(X(J, 534))
                    If JJ = 6 Then I2 += Val(X(J, 517)) + Val(X(J, 523)) + Val(X(J, 529)) + Val(X(J, 535))
                    If JJ = 7 Then I2 += Val(X(J, 518)) + Val(X(J, 524)) + Val(X(J, 530)) + Val(X(J, 536))
                End If
                If 画面SW = 9 Then
                    If JJ = 1 Then I2 = Val(X(J, 537))
                    If JJ = 2 Then I2 = Val(X(J, 538))
                    If JJ = 3 Then I2 = Val(X(J, 537)) - Val(X(J, 538))
                    If JJ = 4 Then I2 = Val(X(J, 539))
                    If JJ = 5 Then I2 = Val(X(J, 540))
                    If JJ = 6 Then I2 = Val(X(J, 541))
                    If JJ = 7 Then I2 = Val(X(J, 542))
                End If
                MG1 = I2.ToString
                PKAN(0.5, MG1, XM + 360 + (KAI * 37) + (幅 * 9) + (幅 * (JJ - 0.5)) - 5, YS, 30, 1, 幅 - 10, e, 0)
                ' Only columns 2, 4, 6 and 7 (suspension, absence, late, early leave) are totalled
                ' for the summary row.
                If JJ = 2 Or JJ = 4 Or JJ >= 6 Then
                    途中計(46 + JJ, 1) += Val(MG1)  '総括用
                End If
            Next JJ
        Loop

        '計  タテ、ヨコ幅、角度

        For J = 1 To 5

            ' Summary rows: J is the row, 1 at the top. Zero counts are left blank, and viewpoint
            ' counts exist only for rows 1–3 (A, B, C).
            If 途中計(1, J) > 0 Then
                PKAN(0.5, 途中計(1, J).ToString, XM + 360 + (幅 * 0.5) - 5, YM + (GYOU * 5) - (GYOU * (J - 0.5)), 30, 1, 幅 - 10, e, 4)
            End If
            For I = 1 To 5
                If J <= 3 And 途中計(1 + I, J) > 0 Then
                    PKAN(0.5, 途中計(1 + I, J).ToString, XM + 360 + 幅 + (KAI * (I - 0.5)) - 5, YM + (GYOU * 5) - (GYOU * (J - 0.5)), 30, 1, KAI - 10, e, 0)
                End If
            Next I

            For I = 0 To 7
                If 途中計(7 + (I * 5), J) > 0 Then
                    PKAN(0.5, 途中計(7 + (I * 5), J).ToString, XM + 360 + KAI + ((KAI * 4) + 幅) * (I + 1) + (幅 / 2) - 5, YM + (GYOU * 5) - (GYOU * (J - 0.5)), 30, 1, 幅 - 10, e, 4)
                End If

                For JJ = 1 To 4
                    If J <= 3 And 途中計(7 + (I * 5) + JJ, J) > 0 Then
                        PKAN(0.5, 途中計(7 + (I * 5) + JJ, J).ToString, XM + 360 + 幅 + ((KAI * 4) + 幅) * (I + 1) + KAI * (JJ + 0.5) - 5, YM + (GYOU * 5) - (GYOU * (J - 0.5)), 30, 1, KAI - 10, e, 0)
                    End If
                Next JJ
            Next
        Next J

        ' Attendance totals go into the top summary row, under their columns.
        For J = 1 To 7
            If (J = 2 Or J = 4 Or J >= 6) And 途中計(46 + J, 1) > 0 Then
                PKAN(0.5, 途中計(46 + J, 1).ToString, XM + 360 + KAI * 37 + 幅 * 9 + 幅 * (J - 0.5) - 5, YM + (GYOU * 5) - (GYOU * 0.5), 30, 1, KAI - 10, e, 0)
            End If
        Next J

7000:

        ' A single displayed page ends the job and clears the switches for the next one.
        If POIP = 2 Then
            SUPERSW2 = 0
            PAGESW = 0
            POIP = 0
            e.HasMorePages = False
            Exit Sub
        End If

        ' Per-student pages: a real print moves on to the next student until ENDP, while preview
        ' always stops after one page.
        If 画面SW < 6 Then
            If KNN < ENDP And PS = 0 Then
                e.HasMorePages = True
                KNN += 1
                Exit Sub
            Else
                e.HasMorePages = False
            End If
        End If

        ' Summary pages continue while any X row after COUNTNIN has column 2 filled, and PAGE
        ' counts up for the next call. When none remains, the job switches are cleared.
        If 画面SW >= 6 Then
            For I = COUNTNIN + 1 To 1000
                If X(I, 2) <> "" Then
                    e.HasMorePages = True
                    PAGE += 1
                    Exit Sub
                End If
            Next
            e.HasMorePages = False
            SUPERSW2 = 0
            PAGESW = 0
            POIP = 0
        End If
    End Sub

    ''' <summary>
    ''' One line of text, glyph by glyph. X and Y are in 0.1 mm (Y upward from the I2800 baseline, at the
    ''' text's centre line). The size fits MLEN, capped by SIZE0. TYUOU 0, 0.5 and 1 make X the left edge,
    ''' the centre or the right edge. PITCH widens or narrows the advance. STL picks the face: 0 明朝,
    ''' 1 明朝 bold, 2 ゴシック, 3 ゴシック (marks), 4 明朝 bold (names), 5 ゴシック bold (titles).
    ''' </summary>
    Private Sub PKAN(ByVal TYUOU, ByVal I1, ByVal X1, ByVal Y1, ByVal SIZE0, ByVal PITCH, ByVal MLEN, ByVal e, ByVal STL)
        Dim DES As String
        Dim fnt As System.Drawing.Font
        Dim FS As Single
        Dim FS1 As Single
        Dim GS As Single
        Dim GGS As Single

        ' Nothing is drawn for Nothing or an empty string, and no font is created.
        If I1 Is Nothing OrElse I1 = "" Then Exit Sub

        GGS = I1.Length : GS = 0
        For CI As Integer = 0 To GGS - 1
            ' Asc gives a negative code for double-byte characters; half-width ones take half a cell.
            If Asc(I1.Substring(CI, 1)) > 0 Then
                GS = GS + 0.5
            Else
                GS = GS + 1
            End If
        Next

        ' The cell fits GS cells of PITCH each into 95% of MLEN; the glyph is drawn at 70% of it.
        FS = MLEN / 2.54 * 0.95 / (GS * PITCH)
        ' Example: MLEN 50, one full-width character, PITCH 1 and SIZE0 40. The fit gives 18.7,
        ' above the cap of 15.7, so the font is 15.7 × 0.7 ≈ 11.0.
        If FS > SIZE0 / 2.54 Then
            FS = SIZE0 / 2.54 * 0.7
        Else
            FS = FS * 0.7
        End If
        ' FS1 is the full-width advance: the cell size before the 70% reduction, times PITCH.
        FS1 = FS / 0.7 * PITCH
        fnt = New Font(If(STL = 2 Or STL = 3 Or STL = 5, "ＭＳ ゴシック", "ＭＳ 明朝"), FS, If(STL = 1 Or STL = 4 Or STL = 5, FontStyle.Bold, FontStyle.Regular))
        ' TYUOU shifts X back by that fraction of the run width FS1 × GS, so 0.5 centres the text
        ' on X and 1 ends it at X.
        X1 = X1 / 2.54 - (FS1 * GS * TYUOU)
        ' Y is the centre line of the text.
        Y1 = (I2800 - Y1 * BAIRITU) / 2.54 - L300 - fnt.GetHeight(e.Graphics) / 2
        ' Each glyph is drawn separately and advanced by a full or half cell, so the spacing
        ' follows the cell count rather than the font's own metrics.
        For CI As Integer = 0 To GGS - 1
            DES = I1.Substring(CI, 1)
            e.Graphics.DrawString(DES, fnt, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            If Asc(DES) > 0 Then
                X1 = X1 + FS1 / 2
            Else
                X1 = X1 + FS1
            End If
        Next
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' Fixed text spread evenly over MLEN from X (the left edge), centred on Y. STL as in PKAN.
    ''' </summary>
    Private Sub 固定文字印刷(ByVal X1, ByVal Y1, ByVal SIZE0, ByVal MLEN, ByVal I1, ByVal STL, ByVal E)
        Dim DES2 As String = ""
        Dim KS As Single
        Dim HO As Single
        Dim GGS As Single
        Dim DTH As Single
        Dim HURI As Single
        Dim fnt As Font

        GGS = I1.Length : HO = 0
        For CI As Integer = 0 To GGS - 1
            If Asc(I1.Substring(CI, 1)) > 0 Then
                HO = HO + 0.5
            Else
                HO = HO + 1
            End If
        Next
        ' The size cap is cut to 80% and truncated. Example: 修了証書 on the cover has SIZE0 = 79 ×
        ' 1.117 ≈ 88.2, which gives 70.
        SIZE0 = Int(SIZE0 * 0.8)

        ' KS is 95% of the width in 1/100 inch. DTH is the cell size if the text filled KS; it is
        ' capped at SIZE0, or otherwise reduced to 90%. Example: 修了証書 (4 cells) on KAKUO1(13) =
        ' 826 gives KS ≈ 308.9 and DTH 77.2, which is capped at 27.6.
        KS = MLEN / 2.54 * 0.95
        DTH = KS / HO
        If DTH > SIZE0 / 2.54 Then
            DTH = SIZE0 / 2.54
        Else
            DTH = DTH * 0.9
        End If
        ' Spreads the glyphs so the last one ends at KS. A single character is not spread.
        If (HO - 1) > 0 Then
            ' Continuing the example: HURI = (308.9 − 27.6) / 3 ≈ 93.8 between the four glyphs.
            HURI = (KS - DTH) / (HO - 1)
        Else
            HURI = DTH
        End If

        fnt = New Font(If(STL = 2 Or STL = 3 Or STL = 5, "ＭＳ ゴシック", "ＭＳ 明朝"), DTH, If(STL = 1 Or STL = 4 Or STL = 5, FontStyle.Bold, FontStyle.Regular))
        X1 = X1 / 2.54
        ' Y is the text's centre line, as in PKAN.
        Y1 = (I2800 - Y1 * BAIRITU) / 2.54 - L300 - fnt.GetHeight(E.Graphics) / 2
        For CI As Integer = 0 To GGS - 1
            DES2 = I1.Substring(CI, 1)
            E.Graphics.DrawString(DES2, fnt, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            If Asc(DES2) > 0 Then
                X1 = X1 + HURI / 2
            Else
                X1 = X1 + HURI
            End If
        Next
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' A line from (J1, J2) to (J3, J4); -1 for J3 or J4 repeats the start, for a vertical or
    ''' horizontal rule. |J0| / 2 is the pen width; a negative J0 dots it.
    ''' </summary>
    Private Sub 罫線印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal E)
        Dim d As New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        ' The pen width is half of |J0|, so 2 draws a 1-unit line and 0.5 a quarter-unit line.
        d.Width = Math.Abs(J0) / 2
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        ' Because -1 is the repeat marker, a real coordinate of -1 cannot be passed.
        If J3 = -1 Then J3 = J1
        If J4 = -1 Then J4 = J2
        ' Same conversion as the text routines: x / 2.54 plus MAGX, and y flipped around I2800 and
        ' scaled by BAIRITU.
        Dim 作成2X1 As Single = J1 / 2.54 + MAGX
        Dim 作成2Y1 As Single = (I2800 - J2 * BAIRITU) / 2.54 - L300 + MAGY
        Dim 作成2X2 As Single = J3 / 2.54 + MAGX
        Dim 作成2Y2 As Single = (I2800 - J4 * BAIRITU) / 2.54 - L300 + MAGY
        E.Graphics.DrawLine(d, 作成2X1, 作成2Y1, 作成2X2, 作成2Y2)
        d.Dispose()
    End Sub

    ''' <summary>
    ''' The rectangle from the top-left (J1, J2) to the bottom-right (J3, J4), or, when J6 is positive,
    ''' the arc of the ellipse in that box from angle J5 over J6 degrees.
    ''' </summary>
    Private Sub 四角円印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal J5, ByVal J6, ByVal E)
        Dim d As New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        ' Antialiasing stays on for everything drawn afterwards with this Graphics.
        E.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        d.Width = Math.Abs(J0) / 2
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        Dim 作成2X As Single = J1 / 2.54 + MAGX
        Dim 作成2Y As Single = (I2800 - J2 * BAIRITU) / 2.54 - L300 + MAGY
        ' Width and height come from the corners; J2 must be larger than J4 for a positive height.
        ' Example: J2 = YML + 160 and J4 = YML give a box 160 / 2.54 ≈ 63 units tall.
        Dim 作成2W As Single = (J3 - J1) / 2.54
        Dim 作成2H As Single = (J2 - J4) * BAIRITU / 2.54
        If J6 > 0 Then
            E.Graphics.DrawArc(d, 作成2X, 作成2Y, 作成2W, 作成2H, CSng(J5), CSng(J6))
        Else
            E.Graphics.DrawRectangle(d, 作成2X, 作成2Y, 作成2W, 作成2H)
        End If
        d.Dispose()
    End Sub

    ''' <summary>
    ''' The frames of the cover and the inside pages: as 四角円印刷, with rounded corners (3 mm).
    ''' </summary>
    Private Sub 四角円印刷2(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal J5, ByVal J6, ByVal E)
        ' Arcs are drawn by the plain routine, without rounding.
        If J6 > 0 Then
            四角円印刷(J0, J1, J2, J3, J4, J5, J6, E)
            Exit Sub
        End If
        Dim d As New System.Drawing.Pen(System.Drawing.Color.Black, CSng(Math.Abs(J0) / 2))
        ' R is the bounding size of each corner arc: 60 tenths of a millimetre in 1/100 inch (≈
        ' 23.6), which is a 3 mm radius.
        Dim R As Single = 30 / 2.54 * 2
        Dim X1 As Single = J1 / 2.54 + MAGX
        Dim Y1 As Single = (I2800 - J2 * BAIRITU) / 2.54 - L300 + MAGY
        Dim X2 As Single = J3 / 2.54 + MAGX
        Dim Y2 As Single = (I2800 - J4 * BAIRITU) / 2.54 - L300 + MAGY
        Dim P As New Drawing2D.GraphicsPath
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        E.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Corners are added clockwise from the top-left, and CloseFigure joins them with the
        ' straight sides.
        P.AddArc(X1, Y1, R, R, 180, 90)
        P.AddArc(X2 - R, Y1, R, R, 270, 90)
        P.AddArc(X2 - R, Y2 - R, R, R, 0, 90)
        P.AddArc(X1, Y2 - R, R, R, 90, 90)
        P.CloseFigure()
        E.Graphics.DrawPath(d, P)
        P.Dispose()
        d.Dispose()
    End Sub

    ''' <summary>
    ''' Evenly spaced rules. N &gt; 0: N parts across, vertical lines at X1 + k (X2 - X1) / N from Y1 to Y2.
    ''' N &lt; 0: |N| parts down, horizontal lines at Y1 - k (Y1 - Y2) / |N| from X1 to X2. The line at
    ''' k = 0 is drawn only when FIRST is 1, the one at k = |N| only when LAST is 1.
    ''' </summary>
    Private Sub 等間隔線(ByVal J0, ByVal X1, ByVal Y1, ByVal X2, ByVal Y2, ByVal N, ByVal FIRST, ByVal LAST, ByVal E)
        Dim NN As Integer = Math.Abs(N)
        ' FIRST and LAST choose whether the edge lines at k = 0 and k = |N| are drawn. Example: N
        ' = 3 with both set draws four vertical lines, at 0, 1/3, 2/3 and the full width. N = −3
        ' with neither set draws two horizontal lines.
        For KK As Integer = If(FIRST = 1, 0, 1) To If(LAST = 1, NN, NN - 1)
            If N > 0 Then
                罫線印刷(J0, X1 + KK * (X2 - X1) / NN, Y1, (-1), Y2, E)
            Else
                罫線印刷(J0, X1, Y1 - KK * (Y1 - Y2) / NN, X2, (-1), E)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Vertical text centred on X: the first character at YTOP, the last at YBOTTOM and the others evenly
    ''' between (one character sits midway). The size is SIZE0, shrunk to the spacing.
    ''' </summary>
    Private Sub 縦文字印刷(ByVal X1, ByVal YTOP, ByVal YBOTTOM, ByVal SIZE0, ByVal I1, ByVal E)
        If I1 Is Nothing OrElse I1 = "" Then Exit Sub
        Dim GGS As Integer = I1.Length
        Dim HURI As Single = 0
        Dim FS As Single = SIZE0 / 2.54
        ' HURI is the step between characters, and the font shrinks to the step when the
        ' characters would otherwise overlap. Example: two characters 100 units apart give HURI
        ' 100 and a font of at most 39.4 × 0.7.
        If GGS > 1 Then
            HURI = (YTOP - YBOTTOM) / (GGS - 1)
            If Math.Abs(HURI) / 2.54 < FS Then FS = Math.Abs(HURI) / 2.54
        Else
            YTOP = (YTOP + YBOTTOM) / 2
        End If
        Dim fnt As New Font("ＭＳ 明朝", CSng(FS * 0.7), FontStyle.Regular)
        Dim SF As New StringFormat
        ' Centred alignment puts each character's middle on the computed point, so X1 is the
        ' column centre.
        SF.Alignment = StringAlignment.Center
        SF.LineAlignment = StringAlignment.Center
        For CI As Integer = 0 To GGS - 1
            E.Graphics.DrawString(I1.Substring(CI, 1), fnt, Brushes.Black, X1 / 2.54 + MAGX, (I2800 - (YTOP - HURI * CI) * BAIRITU) / 2.54 - L300 + MAGY, SF)
        Next
        SF.Dispose()
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' MG1 = the text of column COL of the summary grid of this screen (成績1G, 成績2G, 成績3G, 学年G for
    ''' 画面SW 6-9) in the row of student COUNTNIN; "" for an empty cell.
    ''' </summary>
    Private Sub 成績G(ByVal COL)
        ' The grid follows 画面SW: 7, 8 and 9 choose their own grid, and any other value reads 成績1G.
        Dim G As DataGridView = 成績1G
        If 画面SW = 7 Then G = 成績2G
        If 画面SW = 8 Then G = 成績3G
        If 画面SW = 9 Then G = 学年G
        MG1 = ""
        ' COUNTNIN is 1-based, so grid row COUNTNIN − 1 is read; a null cell leaves MG1 empty.
        If G.Rows(COUNTNIN - 1).Cells(COL).Value IsNot Nothing Then MG1 = G.Rows(COUNTNIN - 1).Cells(COL).Value.ToString
    End Sub

End Class
