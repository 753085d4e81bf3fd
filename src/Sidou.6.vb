' Prints one page of a pupil record per PrintPage event, in one of three layouts: the enrolment
' sheet (様式１), the front of the guidance sheet (画面SW 3) and its back (画面SW 4). Each layout can
' draw its fixed frame from tables of labels and rules, then places the current pupil's fields
' X(KNN, n) with PKAN and wraps long free text in an inline line-breaking loop. Every drawing
' helper turns layout units into page units through H254, B254, BAIRITU and the baseline I2800,
' then adds MAGX and MAGY, so a layout branch must set I2800 and MAGX before it draws. The
' page-end logic advances KNN towards ENDP. When 印刷選択SW is 1 it also switches 画面SW between 3 and
' 4, so each pupil gets a front page and then a back page.
Partial Public Class Sidou
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The print system calls this once per page and calls it again while e.HasMorePages is left
    ''' True. State that has to last from page to page (KNN, ENDP, 画面SW, H画面SW) is kept outside the
    ''' method. The layout tables Z, ZW, Y, Z1, Z2 and Z4 are rebuilt on every call.
    ''' </summary>
    Private Sub DBPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DBPrintDocument.PrintPage
        Dim ZZ(), ST As String
        Dim XY(), STR, STR1, STR2 As String
        Dim SW As Single
        Dim XP, YP As Single
        Dim APF, APF2, APF4 As System.Drawing.Font
        Dim Z(,), ZW(,) As String
        Dim Y(,) As Single
        Dim X1, Y1, X2, Y2 As Single
        Dim K, L, J2, JJ2, WIDTH1 As Single
        Dim SX, SY, BAI, GAMBAI As Single
        Dim ZS As Double
        Dim KZS As Object
        Dim SW2 As Integer

        ' A preview prints only the pupil selected on screen, because KNN and ENDP are both set to
        ' KN. SW2 = 1 also sends the page-end logic to its no-more-pages branch, so a preview is
        ' always one page.
        If DBPrintDocument.PrintController.IsPreview Then
            SW2 = 1
            KNN = KN
            ENDP = KNN
        Else
            SW2 = 0
        End If

        '2013/7/20
        MAGX = e.MarginBounds.Left '左のマージン
        MAGY = e.MarginBounds.Top '上のマージン
        MAGX = MAGX / 25.4 '100でインチ√
        MAGY = MAGY / 25.4 '100でインチ√

        ' Both offsets start from zero whatever margins the printer reports. The enrolment and
        ' guidance branches then set MAGX from their own text boxes.
        MAGX = 0 '左マージンが0になっているので人為的に取る
        MAGY = 0 '左マージンが0になっているので人為的に取る
        STR = ""
        STR1 = ""
        STR2 = ""
        ' I2800 is the baseline the helpers measure from. A layout y becomes (I2800 − y·BAIRITU) /
        ' B254 on the page, so layout y counts upward and a larger I2800 moves everything down.
        ' The value 2590 survives only on the path that skips the enrolment frame; every other
        ' branch overwrites it.
        I2800 = 2590

        ' A real print is refused while demo mode is on. A preview (SW2 = 1) still renders, so the
        ' layout can be checked without a registered password.
        If Menuu.指導DEMO = 1 And SW2 = 0 Then
            MsgBox("メニュー画面において" + vbCr + _
            "通達されたパスワードを登録しないと印刷できません", vbOKOnly, )
            Exit Sub
        End If


        MAGY = 0

        ' The helpers subtract L300 from every page y. It is zero here, so nothing is shifted.
        L300 = 0
        ' The checks run in order. On a real print of the enrolment page with WAKUNASI at 1 the
        ' empty branch is taken, so no seals or frame are drawn. The enrolment data below then
        ' prints with the default baseline 2590 and zero offset.
        If 画面SW = 3 Then
            ' 画面SW 3 jumps to the guidance-record front at label 3 and 画面SW 4 to its back at label
            ' 900. Neither path returns to the enrolment code, since both finish at label 800.
            GoTo 3
        ElseIf 画面SW = 4 Then
            GoTo 900
        ElseIf WAKUNASI = 1 And SW2 = 0 Then
        Else
            ' Each step of 上下TB lowers I2800 by 10 layout units and so raises the whole printout;
            ' for example 上下TB = 2 gives I2800 = 2630. MAGX starts at −29, and each step of 左右TB
            ' shifts the print right by 10 / H254 page units.
            I2800 = 2650 - Val(上下TB.Text) * 10
            MAGX = -29 + (Val(左右TB.Text) * 10 / H254) '2012.10.23ADD
            ' The seal block runs under On Error Resume Next. A statement that fails, such as
            ' reading the size of a picture box with no image, is passed over and does not abort
            ' the page.
            On Error Resume Next
            X1 = 0 : X2 = 0
            ' Each checked year draws two seals in its own column: x 680, 1200 and 1720 for years
            ' 1–3. The school seal is centred on layout y 470 and the teacher seal on y 280, both
            ' scaled by BAIRITU and moved by their own offset text boxes.
            If (印刷１年CHB.Checked) Then
                J = Val(IMGBIG1)
                I = 印鑑校１年PB.Image.Width
                If 印鑑校１年PB.Image.Height > I Then
                    I = 印鑑校１年PB.Image.Height
                End If
                ' The longer side becomes J·230/55 and the other side shrinks in proportion.
                ' Example: a 400 × 200 image with J = 55 gives 230 × 115; with J = 44 it gives 184
                ' × 92.
                X1 = 印鑑校１年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑校１年PB.Image.Height * J / 55 * (230 / I)
                ' Subtracting X1/2 here, and X2/2 for the height, centres the image on the column
                ' point instead of putting its corner there. The offset boxes are divided by
                ' H254/10 and B254/10, which means ten layout units per step.
                XP = 680 / H254 + (Val(印鑑校左右１年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (470 * BAIRITU)) / B254 - (Val(印鑑校上下１年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                ' A seal is drawn only when an image name is registered for it. Its size and
                ' position are worked out either way.
                If (IMGNAME1 <> "") Then
                    IMG = 印鑑校１年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If

                J = Val(IMGBIG2)
                I = 印鑑担１年PB.Image.Width
                If 印鑑担１年PB.Image.Height > I Then
                    I = 印鑑担１年PB.Image.Height
                End If
                X1 = 印鑑担１年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑担１年PB.Image.Height * J / 55 * (230 / I)
                XP = 680 / H254 + (Val(印鑑担左右１年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (280 * BAIRITU)) / B254 - (Val(印鑑担上下１年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                If (IMGNAME2 <> "") Then
                    IMG = 印鑑担１年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If
            End If
            ' Year 2 repeats the year-1 seal steps at column x 1200, with IMGBIG3 and IMGBIG4 and
            ' its own offset boxes.
            If (印刷２年CHB.Checked) Then
                J = Val(IMGBIG3)
                I = 印鑑校２年PB.Image.Width
                If 印鑑校２年PB.Image.Height > I Then
                    I = 印鑑校２年PB.Image.Height
                End If
                X1 = 印鑑校２年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑校２年PB.Image.Height * J / 55 * (230 / I)
                XP = 1200 / H254 + (Val(印鑑校左右２年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (470 * BAIRITU)) / B254 - (Val(印鑑校上下２年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                If (IMGNAME3 <> "") Then
                    IMG = 印鑑校２年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If

                J = Val(IMGBIG4)
                I = 印鑑担２年PB.Image.Width
                If 印鑑担２年PB.Image.Height > I Then
                    I = 印鑑担２年PB.Image.Height
                End If
                X1 = 印鑑担２年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑担２年PB.Image.Height * J / 55 * (230 / I)
                XP = 1200 / H254 + (Val(印鑑担左右２年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (280 * BAIRITU)) / B254 - (Val(印鑑担上下２年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                If (IMGNAME4 <> "") Then
                    IMG = 印鑑担２年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If
            End If
            ' Year 3 repeats the same steps at column x 1720, with IMGBIG5 and IMGBIG6.
            If (印刷３年CHB.Checked) Then
                J = Val(IMGBIG5)
                I = 印鑑校３年PB.Image.Width
                If 印鑑校３年PB.Image.Height > I Then
                    I = 印鑑校３年PB.Image.Height
                End If
                X1 = 印鑑校３年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑校３年PB.Image.Height * J / 55 * (230 / I)
                XP = 1720 / H254 + (Val(印鑑校左右３年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (470 * BAIRITU)) / B254 - (Val(印鑑校上下３年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                If (IMGNAME5 <> "") Then
                    IMG = 印鑑校３年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If

                J = Val(IMGBIG6)
                I = 印鑑担３年PB.Image.Width
                If 印鑑担３年PB.Image.Height > I Then
                    I = 印鑑担３年PB.Image.Height
                End If
                X1 = 印鑑担３年PB.Image.Width * J / 55 * (230 / I)
                X2 = 印鑑担３年PB.Image.Height * J / 55 * (230 / I)
                XP = 1720 / H254 + (Val(印鑑担左右３年TB.Text) / (H254 / 10)) + MAGX - X1 / 2
                I = (I2800 - (280 * BAIRITU)) / B254 - (Val(印鑑担上下３年TB.Text) / (B254 / 10)) + MAGY - X2 / 2 - L300
                If (IMGNAME6 <> "") Then
                    IMG = 印鑑担３年PB.Image
                    e.Graphics.DrawImage(IMG, XP, I, X1, X2)
                End If
            End If
            ' From here on, errors are raised normally again. The frame and data code below is not
            ' covered by Resume Next.
            On Error GoTo 0

            ' Enrolment frame. Each Z row holds x, layout y, letter size, target length and text.
            ' The row whose text is "-9" ends the table, so new rows go before it and the ReDim
            ' bound must grow with them.
            If (印刷外枠CHB.Checked) Then '外枠印刷 2100/8/3
                ' Z is a String array. The numbers are stored as text, compared as text ("0") and
                ' passed on to 固定文字印刷2 that way.
                ReDim Z(105, 4)
                Z(0, 0) = 165 : Z(0, 1) = 2500 : Z(0, 2) = 55 : Z(0, 3) = 740
                Z(0, 4) = "中学校生徒指導要録"
                Z(1, 0) = 50 : Z(1, 1) = 2645 : Z(1, 2) = 0 : Z(1, 3) = 440
                Z(1, 4) = "様式１（学籍に関する記録）"
                Z(2, 0) = 1395 : Z(2, 1) = 2560 : Z(2, 2) = 24 : Z(2, 3) = 50
                Z(2, 4) = "区分"
                Z(3, 0) = 1495 : Z(3, 1) = 2590 : Z(3, 2) = 24 : Z(3, 3) = 50
                Z(3, 4) = "学年"
                Z(4, 0) = 1400 : Z(4, 1) = 2505 : Z(4, 2) = 0 : Z(4, 3) = 140
                Z(4, 4) = "学級"
                Z(5, 0) = 1400 : Z(5, 1) = 2435 : Z(5, 2) = 0 : Z(5, 3) = 140
                Z(5, 4) = "整理番号"
                Z(6, 0) = 1590 : Z(6, 1) = 2575 : Z(6, 2) = 27 : Z(6, 3) = 30
                Z(6, 4) = "1"
                Z(7, 0) = 1680 : Z(7, 1) = 2575 : Z(7, 2) = 27 : Z(7, 3) = 30
                Z(7, 4) = "2"
                Z(8, 0) = 1770 : Z(8, 1) = 2575 : Z(8, 2) = 27 : Z(8, 3) = 30
                Z(8, 4) = "3"
                Z(9, 0) = 640 : Z(9, 1) = 2315 : Z(9, 2) = 0 : Z(9, 3) = 600
                Z(9, 4) = "学籍の記録"
                Z(10, 0) = 792 : Z(10, 1) = 2200 : Z(10, 2) = 0 : Z(10, 3) = 0
                Z(10, 4) = "性"
                Z(11, 0) = 792 : Z(11, 1) = 2130 : Z(11, 2) = 0 : Z(11, 3) = 0
                Z(11, 4) = "別"
                Z(12, 0) = 140 : Z(12, 1) = 2180 : Z(12, 2) = 0 : Z(12, 3) = 100
                Z(12, 4) = "ふりがな"
                Z(13, 0) = 140 : Z(13, 1) = 2145 : Z(13, 2) = 0 : Z(13, 3) = 100
                Z(13, 4) = "氏名"
                Z(14, 0) = 140 : Z(14, 1) = 1880 : Z(14, 2) = 0 : Z(14, 3) = 100
                Z(14, 4) = "現住所"
                Z(15, 0) = 140 : Z(15, 1) = 1700 : Z(15, 2) = 0 : Z(15, 3) = 100
                Z(15, 4) = "ふりがな"
                Z(16, 0) = 140 : Z(16, 1) = 1665 : Z(16, 2) = 0 : Z(16, 3) = 100
                Z(16, 4) = "氏名"
                Z(17, 0) = 140 : Z(17, 1) = 1445 : Z(17, 2) = 0 : Z(17, 3) = 100
                Z(17, 4) = "現住所"
                Z(18, 0) = 340 : Z(18, 1) = 2015 : Z(18, 2) = 0 : Z(18, 3) = 60
                Z(18, 4) = "平成"
                Z(19, 0) = 515 : Z(19, 1) = 2015 : Z(19, 2) = 0 : Z(19, 3) = 30
                Z(19, 4) = "年"
                Z(20, 0) = 655 : Z(20, 1) = 2015 : Z(20, 2) = 0 : Z(20, 3) = 30
                Z(20, 4) = "月"
                Z(21, 0) = 795 : Z(21, 1) = 2015 : Z(21, 2) = 0 : Z(21, 3) = 90
                Z(21, 4) = "日生"
                Z(22, 0) = 70 : Z(22, 1) = 1215 : Z(22, 2) = 0 : Z(22, 3) = 165
                Z(22, 4) = "入学前の"
                Z(23, 0) = 70 : Z(23, 1) = 1175 : Z(23, 2) = 0 : Z(23, 3) = 165
                Z(23, 4) = "経歴"
                Z(24, 0) = 70 : Z(24, 1) = 970 : Z(24, 2) = 0 : Z(24, 3) = 165
                Z(24, 4) = "学校名"
                Z(25, 0) = 70 : Z(25, 1) = 930 : Z(25, 2) = 0 : Z(25, 3) = 165
                Z(25, 4) = "及び"
                Z(26, 0) = 70 : Z(26, 1) = 890 : Z(26, 2) = 0 : Z(26, 3) = 165
                Z(26, 4) = "所在地"
                Z(27, 0) = 85 : Z(27, 1) = 740 : Z(27, 2) = 0 : Z(27, 3) = 140
                Z(27, 4) = "分校名・"
                Z(28, 0) = 85 : Z(28, 1) = 700 : Z(28, 2) = 0 : Z(28, 3) = 140
                Z(28, 4) = "所在地等"
                Z(29, 0) = 1000 : Z(29, 1) = 2175 : Z(29, 2) = 0 : Z(29, 3) = 100
                Z(29, 4) = "入学・"
                Z(30, 0) = 1000 : Z(30, 1) = 2135 : Z(30, 2) = 0 : Z(30, 3) = 100
                Z(30, 4) = "編入学"
                Z(31, 0) = 1000 : Z(31, 1) = 2095 : Z(31, 2) = 0 : Z(31, 3) = 100
                Z(31, 4) = "等　　"
                Z(32, 0) = 1000 : Z(32, 1) = 1790 : Z(32, 2) = 0 : Z(32, 3) = 100
                Z(32, 4) = "転入学"
                Z(33, 0) = 1000 : Z(33, 1) = 1240 : Z(33, 2) = 0 : Z(33, 3) = 100
                Z(33, 4) = "転学・"
                Z(34, 0) = 1000 : Z(34, 1) = 1200 : Z(34, 2) = 0 : Z(34, 3) = 100
                Z(34, 4) = "退学等"
                Z(35, 0) = 1000 : Z(35, 1) = 745 : Z(35, 2) = 0 : Z(35, 3) = 100
                Z(35, 4) = "進学先"
                Z(36, 0) = 1000 : Z(36, 1) = 705 : Z(36, 2) = 0 : Z(36, 3) = 100
                Z(36, 4) = "・就職"
                Z(37, 0) = 1000 : Z(37, 1) = 665 : Z(37, 2) = 0 : Z(37, 3) = 100
                Z(37, 4) = "先等　"
                Z(38, 0) = 1150 : Z(38, 1) = 2225 : Z(38, 2) = 0 : Z(38, 3) = 60
                Z(38, 4) = "　　"
                Z(39, 0) = 1290 : Z(39, 1) = 2225 : Z(39, 2) = 0 : Z(39, 3) = 0
                Z(39, 4) = "年"
                Z(40, 0) = 1400 : Z(40, 1) = 2225 : Z(40, 2) = 0 : Z(40, 3) = 0
                Z(40, 4) = "月"
                Z(41, 0) = 1510 : Z(41, 1) = 2225 : Z(41, 2) = 0 : Z(41, 3) = 0
                Z(41, 4) = "日"
                Z(42, 0) = 1567 : Z(42, 1) = 2225 : Z(42, 2) = 0 : Z(42, 3) = 240
                Z(42, 4) = "第１学年入学"
                Z(43, 0) = 1567 : Z(43, 1) = 2145 : Z(43, 2) = 0 : Z(43, 3) = 240
                Z(43, 4) = "第　学年編入学"
                Z(44, 0) = 1150 : Z(44, 1) = 2145 : Z(44, 2) = 0 : Z(44, 3) = 60
                Z(44, 4) = "　　"
                Z(45, 0) = 1290 : Z(45, 1) = 2145 : Z(45, 2) = 0 : Z(45, 3) = 0
                Z(45, 4) = "年"
                Z(46, 0) = 1400 : Z(46, 1) = 2145 : Z(46, 2) = 0 : Z(46, 3) = 0
                Z(46, 4) = "月"
                Z(47, 0) = 1510 : Z(47, 1) = 2145 : Z(47, 2) = 0 : Z(47, 3) = 0
                Z(47, 4) = "日"
                Z(48, 0) = 1145 : Z(48, 1) = 1955 : Z(48, 2) = 0 : Z(48, 3) = 240
                Z(48, 4) = "転入学年月日"
                Z(49, 0) = 1430 : Z(49, 1) = 1955 : Z(49, 2) = 0 : Z(49, 3) = 60
                Z(49, 4) = "　　"
                Z(50, 0) = 1575 : Z(50, 1) = 1955 : Z(50, 2) = 0 : Z(50, 3) = 0
                Z(50, 4) = "年"
                Z(51, 0) = 1675 : Z(51, 1) = 1955 : Z(51, 2) = 0 : Z(51, 3) = 0
                Z(51, 4) = "月"
                Z(52, 0) = 1780 : Z(52, 1) = 1955 : Z(52, 2) = 0 : Z(52, 3) = 0
                Z(52, 4) = "日"
                Z(53, 0) = 1145 : Z(53, 1) = 1870 : Z(53, 2) = 0 : Z(53, 3) = 240
                Z(53, 4) = "転入学年"
                Z(54, 0) = 1430 : Z(54, 1) = 1870 : Z(54, 2) = 0 : Z(54, 3) = 0
                Z(54, 4) = "第"
                Z(55, 0) = 1575 : Z(55, 1) = 1870 : Z(55, 2) = 0 : Z(55, 3) = 60
                Z(55, 4) = "学年"
                Z(56, 0) = 1145 : Z(56, 1) = 1770 : Z(56, 2) = 0 : Z(56, 3) = 240
                Z(56, 4) = "転入前在学校名"
                Z(57, 0) = 1145 : Z(57, 1) = 1650 : Z(57, 2) = 0 : Z(57, 3) = 240
                Z(57, 4) = "同上所在地"
                Z(58, 0) = 1145 : Z(58, 1) = 1550 : Z(58, 2) = 0 : Z(58, 3) = 240
                Z(58, 4) = "転学するため学校を"
                Z(59, 0) = 1145 : Z(59, 1) = 1510 : Z(59, 2) = 0 : Z(59, 3) = 240
                Z(59, 4) = "去 っ た 年 月 日"
                Z(60, 0) = 1430 : Z(60, 1) = 1530 : Z(60, 2) = 0 : Z(60, 3) = 60
                Z(60, 4) = "　　"

                Z(61, 0) = 1575 : Z(61, 1) = 1530 : Z(61, 2) = 0 : Z(61, 3) = 0
                Z(61, 4) = "年"
                Z(62, 0) = 1675 : Z(62, 1) = 1530 : Z(62, 2) = 0 : Z(62, 3) = 0
                Z(62, 4) = "月"
                Z(63, 0) = 1780 : Z(63, 1) = 1530 : Z(63, 2) = 0 : Z(63, 3) = 0
                Z(63, 4) = "日"
                Z(64, 0) = 1145 : Z(64, 1) = 1430 : Z(64, 2) = 0 : Z(64, 3) = 240
                Z(64, 4) = "転学先の学校が受け"
                Z(65, 0) = 1145 : Z(65, 1) = 1390 : Z(65, 2) = 0 : Z(65, 3) = 240
                Z(65, 4) = "入れた年月日の前日"
                Z(66, 0) = 1430 : Z(66, 1) = 1410 : Z(66, 2) = 0 : Z(66, 3) = 60
                Z(66, 4) = "　　"
                Z(67, 0) = 1575 : Z(67, 1) = 1410 : Z(67, 2) = 0 : Z(67, 3) = 0
                Z(67, 4) = "年"
                Z(68, 0) = 1675 : Z(68, 1) = 1410 : Z(68, 2) = 0 : Z(68, 3) = 0
                Z(68, 4) = "月"
                Z(69, 0) = 1780 : Z(69, 1) = 1410 : Z(69, 2) = 0 : Z(69, 3) = 0
                Z(69, 4) = "日"
                Z(70, 0) = 1145 : Z(70, 1) = 1288 : Z(70, 2) = 0 : Z(70, 3) = 240
                Z(70, 4) = "転学先学校名"
                Z(71, 0) = 1145 : Z(71, 1) = 1165 : Z(71, 2) = 0 : Z(71, 3) = 240
                Z(71, 4) = "同上所在地"
                Z(72, 0) = 1145 : Z(72, 1) = 1063 : Z(72, 2) = 0 : Z(72, 3) = 240
                Z(72, 4) = "転入学年"
                Z(73, 0) = 1430 : Z(73, 1) = 1063 : Z(73, 2) = 0 : Z(73, 3) = 0
                Z(73, 4) = "第"
                Z(74, 0) = 1575 : Z(74, 1) = 1063 : Z(74, 2) = 0 : Z(74, 3) = 60
                Z(74, 4) = "学年"
                Z(75, 0) = 1145 : Z(75, 1) = 935 : Z(75, 2) = 0 : Z(75, 3) = 240
                Z(75, 4) = "退学等年月日"
                Z(76, 0) = 1430 : Z(76, 1) = 980 : Z(76, 2) = 0 : Z(76, 3) = 60
                Z(76, 4) = "　　"
                Z(77, 0) = 1575 : Z(77, 1) = 980 : Z(77, 2) = 0 : Z(77, 3) = 0
                Z(77, 4) = "年"
                Z(78, 0) = 1675 : Z(78, 1) = 980 : Z(78, 2) = 0 : Z(78, 3) = 0
                Z(78, 4) = "月"
                Z(79, 0) = 1780 : Z(79, 1) = 980 : Z(79, 2) = 0 : Z(79, 3) = 0
                Z(79, 4) = "日"
                Z(80, 0) = 1000 : Z(80, 1) = 810 : Z(80, 2) = 0 : Z(80, 3) = 110
                Z(80, 4) = "卒業"
                Z(81, 0) = 1150 : Z(81, 1) = 810 : Z(81, 2) = 0 : Z(81, 3) = 60
                Z(81, 4) = "　　"
                Z(82, 0) = 1325 : Z(82, 1) = 810 : Z(82, 2) = 0 : Z(82, 3) = 0
                Z(82, 4) = "年"
                Z(83, 0) = 1465 : Z(83, 1) = 810 : Z(83, 2) = 0 : Z(83, 3) = 0
                Z(83, 4) = "月"
                Z(84, 0) = 1610 : Z(84, 1) = 810 : Z(84, 2) = 0 : Z(84, 3) = 0
                Z(84, 4) = "日"
                Z(85, 0) = 208 : Z(85, 1) = 610 : Z(85, 2) = 24 : Z(85, 3) = 50
                Z(85, 4) = "年度"
                Z(86, 0) = 58 : Z(86, 1) = 545 : Z(86, 2) = 24 : Z(86, 3) = 50
                Z(86, 4) = "区分"
                Z(87, 0) = 208 : Z(87, 1) = 560 : Z(87, 2) = 24 : Z(87, 3) = 50
                Z(87, 4) = "学年"
                Z(88, 0) = 410 : Z(88, 1) = 608 : Z(88, 2) = 0 : Z(88, 3) = 60
                Z(88, 4) = "　　"
                Z(89, 0) = 930 : Z(89, 1) = 608 : Z(89, 2) = 0 : Z(89, 3) = 60
                Z(89, 4) = "　　"
                Z(90, 0) = 1450 : Z(90, 1) = 608 : Z(90, 2) = 0 : Z(90, 3) = 60
                Z(90, 4) = "　　"
                Z(91, 0) = 585 : Z(91, 1) = 608 : Z(91, 2) = 0 : Z(91, 3) = 60
                Z(91, 4) = "年度"
                Z(92, 0) = 1105 : Z(92, 1) = 608 : Z(92, 2) = 0 : Z(92, 3) = 60
                Z(92, 4) = "年度"
                Z(93, 0) = 1625 : Z(93, 1) = 608 : Z(93, 2) = 0 : Z(93, 3) = 60
                Z(93, 4) = "年度"
                Z(94, 0) = 520 : Z(94, 1) = 548 : Z(94, 2) = 27 : Z(94, 3) = 30
                Z(94, 4) = "1"
                Z(95, 0) = 1040 : Z(95, 1) = 548 : Z(95, 2) = 27 : Z(95, 3) = 30
                Z(95, 4) = "2"
                Z(96, 0) = 1560 : Z(96, 1) = 548 : Z(96, 2) = 27 : Z(96, 3) = 30
                Z(96, 4) = "3"
                Z(97, 0) = 70 : Z(97, 1) = 430 : Z(97, 2) = 0 : Z(97, 3) = 170
                Z(97, 4) = "校長氏名印"
                Z(98, 0) = 70 : Z(98, 1) = 240 : Z(98, 2) = 0 : Z(98, 3) = 170
                Z(98, 4) = "学級担任者"
                Z(99, 0) = 70 : Z(99, 1) = 200 : Z(99, 2) = 0 : Z(99, 3) = 170
                Z(99, 4) = "氏名印"
                Z(100, 0) = 63 : Z(100, 1) = 2150 : Z(100, 2) = 0 : Z(100, 3) = 0
                Z(100, 4) = "生"
                Z(101, 0) = 63 : Z(101, 1) = 1905 : Z(101, 2) = 0 : Z(101, 3) = 0
                Z(101, 4) = "徒"
                Z(102, 0) = 63 : Z(102, 1) = 1705 : Z(102, 2) = 0 : Z(102, 3) = 0
                Z(102, 4) = "保"
                Z(103, 0) = 63 : Z(103, 1) = 1550 : Z(103, 2) = 0 : Z(103, 3) = 0
                Z(103, 4) = "護"
                Z(104, 0) = 63 : Z(104, 1) = 1420 : Z(104, 2) = 0 : Z(104, 3) = 0
                Z(104, 4) = "者"
                Z(105, 0) = -9 : Z(105, 1) = -9 : Z(105, 2) = -9 : Z(105, 3) = -9
                Z(105, 4) = "-9"
                ' K starts at −1 because the loop increments before it reads a row.
                K = -1
100:            K = K + 1
                ' The loop stops at the "-9" sentinel row and draws nothing for it.
                If Z(K, 4) = "-9" Then GoTo 110
                ' A size of "0" becomes 30 and a length of "0" becomes 35. Rows that give only a
                ' position and a character, such as 性 and 別, therefore still get a usable size.
                If Z(K, 2) = "0" Then Z(K, 2) = "30"
                If Z(K, 3) = "0" Then Z(K, 3) = "35"
                II = 0
                ' Only row 0, the sheet title, is drawn in style 3 (bold). Every other label uses
                ' the regular style.
                If K = 0 Then
                    II = 3 '右縦印刷 2100/7/30
                End If
                固定文字印刷2(Z(K, 0), Z(K, 1), Z(K, 2), Z(K, 3), Z(K, 4), II, e) 'モジサイズ50
                GoTo 100
110:
                四角円印刷(3.2, 1390, 2610, 1830, 2400, , , e) '四角
                四角円印刷(3.2, 50, 2360, 1830, 100, , , e) '四角

                'sollerexは罫線が異なる
                If Menuu.出荷中学名称 = "sollerex" Then
                    罫線印刷(1, 270, 220, 280, , e)
                    罫線印刷(1, 780, 220, 800, , e)
                    罫線印刷(1, 1300, 220, 1320, , e)
                    罫線印刷(1, 1820, 220, 1830, , e)
                End If

                ' Frame rules. Each Y row holds pen, x1, y1, x2, y2 in layout units. A −1 in x2 or
                ' y2 gives a vertical or horizontal rule (see 罫線印刷). The row with −9 in its first
                ' column ends the table.
                ReDim Y(50, 4)
                ' A row that gives both end points draws a slanted line, such as this one from
                ' (1390, 2610) to (1560, 2540) across the 区分/学年 header cell.
                Y(0, 0) = 1 : Y(0, 1) = 1390 : Y(0, 2) = 2610 : Y(0, 3) = 1560 : Y(0, 4) = 2540
                Y(1, 0) = 1 : Y(1, 1) = 1390 : Y(1, 2) = 2540 : Y(1, 3) = 1830 : Y(1, 4) = -1
                Y(2, 0) = 1 : Y(2, 1) = 1390 : Y(2, 2) = 2470 : Y(2, 3) = 1830 : Y(2, 4) = -1
                Y(3, 0) = 1 : Y(3, 1) = 1560 : Y(3, 2) = 2610 : Y(3, 3) = -1
                Y(3, 4) = 2400
                Y(4, 0) = 1 : Y(4, 1) = 1650 : Y(4, 2) = 2610 : Y(4, 3) = -1
                Y(4, 4) = 2400
                Y(5, 0) = 1 : Y(5, 1) = 1740 : Y(5, 2) = 2610 : Y(5, 3) = -1
                Y(5, 4) = 2400
                Y(6, 0) = 1 : Y(6, 1) = 50 : Y(6, 2) = 2270 : Y(6, 3) = 1830
                Y(6, 4) = -1
                Y(7, 0) = 1 : Y(7, 1) = 270 : Y(7, 2) = 2060 : Y(7, 3) = 980
                Y(7, 4) = -1
                Y(8, 0) = 1 : Y(8, 1) = 120 : Y(8, 2) = 1970 : Y(8, 3) = 980
                Y(8, 4) = -1
                Y(9, 0) = 1 : Y(9, 1) = 50 : Y(9, 2) = 1790 : Y(9, 3) = 980
                Y(9, 4) = -1
                Y(10, 0) = 1 : Y(10, 1) = 120 : Y(10, 2) = 1550 : Y(10, 3) = 980
                Y(10, 4) = -1
                Y(11, 0) = 1 : Y(11, 1) = 50 : Y(11, 2) = 1340 : Y(11, 3) = 980
                Y(11, 4) = -1
                Y(12, 0) = 1 : Y(12, 1) = 50 : Y(12, 2) = 1055 : Y(12, 3) = 980
                Y(12, 4) = -1
                Y(13, 0) = -1 : Y(13, 1) = 50 : Y(13, 2) = 805 : Y(13, 3) = 980
                Y(13, 4) = -1

                Y(14, 0) = -1 : Y(14, 1) = 1130 : Y(14, 2) = 2180 : Y(14, 3) = 1830
                Y(14, 4) = -1
                Y(15, 0) = 1 : Y(15, 1) = 980 : Y(15, 2) = 2000 : Y(15, 3) = 1830
                Y(15, 4) = -1
                Y(16, 0) = -1 : Y(16, 1) = 1130 : Y(16, 2) = 1910 : Y(16, 3) = 1830
                Y(16, 4) = -1
                Y(17, 0) = -1 : Y(17, 1) = 1130 : Y(17, 2) = 1830 : Y(17, 3) = 1830
                Y(17, 4) = -1
                Y(18, 0) = -1 : Y(18, 1) = 1130 : Y(18, 2) = 1710 : Y(18, 3) = 1830
                Y(18, 4) = -1
                Y(19, 0) = 1 : Y(19, 1) = 980 : Y(19, 2) = 1590 : Y(19, 3) = 1830
                Y(19, 4) = -1
                Y(20, 0) = -1 : Y(20, 1) = 1130 : Y(20, 2) = 1470 : Y(20, 3) = 1830
                Y(20, 4) = -1
                Y(21, 0) = -1 : Y(21, 1) = 1130 : Y(21, 2) = 1350 : Y(21, 3) = 1830
                Y(21, 4) = -1
                Y(22, 0) = -1 : Y(22, 1) = 1130 : Y(22, 2) = 1225 : Y(22, 3) = 1830
                Y(22, 4) = -1
                Y(23, 0) = -1 : Y(23, 1) = 1130 : Y(23, 2) = 1105 : Y(23, 3) = 1830
                Y(23, 4) = -1
                Y(24, 0) = -1 : Y(24, 1) = 1130 : Y(24, 2) = 1020 : Y(24, 3) = 1830
                Y(24, 4) = -1
                Y(25, 0) = 1 : Y(25, 1) = 980 : Y(25, 2) = 850 : Y(25, 3) = 1830
                Y(25, 4) = -1
                Y(26, 0) = 1 : Y(26, 1) = 980 : Y(26, 2) = 770 : Y(26, 3) = 1830
                Y(26, 4) = -1
                Y(27, 0) = 1 : Y(27, 1) = 50 : Y(27, 2) = 642 : Y(27, 3) = 1830
                Y(27, 4) = -1
                Y(28, 0) = 1 : Y(28, 1) = 50 : Y(28, 2) = 638 : Y(28, 3) = 1830
                Y(28, 4) = -1
                Y(29, 0) = 1 : Y(29, 1) = 50 : Y(29, 2) = 628 : Y(29, 3) = 270
                Y(29, 4) = 575
                Y(30, 0) = 1 : Y(30, 1) = 50 : Y(30, 2) = 628 : Y(30, 3) = 190
                Y(30, 4) = 545
                Y(31, 0) = 1 : Y(31, 1) = 190 : Y(31, 2) = 545 : Y(31, 3) = 270
                Y(31, 4) = 520
                Y(32, 0) = 1 : Y(32, 1) = 270 : Y(32, 2) = 575 : Y(32, 3) = 1830
                Y(32, 4) = -1
                Y(33, 0) = 1 : Y(33, 1) = 50 : Y(33, 2) = 520 : Y(33, 3) = 1830
                Y(33, 4) = -1
                Y(34, 0) = 1 : Y(34, 1) = 50 : Y(34, 2) = 340 : Y(34, 3) = 1830
                Y(34, 4) = -1
                Y(35, 0) = 1 : Y(35, 1) = 120 : Y(35, 2) = 2270 : Y(35, 3) = -1
                Y(35, 4) = 1340
                Y(36, 0) = 1 : Y(36, 1) = 270 : Y(36, 2) = 2270 : Y(36, 3) = -1
                Y(36, 4) = 100
                Y(37, 0) = 1 : Y(37, 1) = 790 : Y(37, 2) = 2270 : Y(37, 3) = -1
                Y(37, 4) = 2060
                Y(38, 0) = 1 : Y(38, 1) = 840 : Y(38, 2) = 2270 : Y(38, 3) = -1
                Y(38, 4) = 2060
                Y(39, 0) = 1 : Y(39, 1) = 980 : Y(39, 2) = 2270 : Y(39, 3) = -1
                Y(39, 4) = 642
                Y(40, 0) = 1 : Y(40, 1) = 1130 : Y(40, 2) = 2270 : Y(40, 3) = -1
                Y(40, 4) = 642
                Y(41, 0) = -1 : Y(41, 1) = 1410 : Y(41, 2) = 2000 : Y(41, 3) = -1
                Y(41, 4) = 850
                Y(42, 0) = 1 : Y(42, 1) = 790 : Y(42, 2) = 638 : Y(42, 3) = -1
                Y(42, 4) = 100
                Y(43, 0) = 1 : Y(43, 1) = 1310 : Y(43, 2) = 638 : Y(43, 3) = -1
                Y(43, 4) = 100
                Y(44, 0) = 1 : Y(44, 1) = 75 : Y(44, 2) = 750 : Y(44, 3) = -1
                Y(44, 4) = 690
                Y(45, 0) = 1 : Y(45, 1) = 245 : Y(45, 2) = 750 : Y(45, 3) = -1
                Y(45, 4) = 690
                Y(46, 0) = 1 : Y(46, 1) = 75 : Y(46, 2) = 750 : Y(46, 3) = 85
                Y(46, 4) = 765
                Y(47, 0) = 1 : Y(47, 1) = 75 : Y(47, 2) = 690 : Y(47, 3) = 85
                Y(47, 4) = 675
                Y(48, 0) = 1 : Y(48, 1) = 245 : Y(48, 2) = 750 : Y(48, 3) = 235
                Y(48, 4) = 765
                Y(49, 0) = 1 : Y(49, 1) = 245 : Y(49, 2) = 690 : Y(49, 3) = 235
                Y(49, 4) = 675
                Y(50, 0) = -9 : Y(50, 1) = -9 : Y(50, 2) = -9 : Y(50, 3) = -9
                Y(50, 4) = -9
                K = -1
200:            K = K + 1
                If Y(K, 0) = -9 Then GoTo 210
                If Y(K, 0) = 1 Then Y(K, 0) = 0.5
                罫線印刷(Y(K, 0), Y(K, 1), Y(K, 2), Y(K, 3), Y(K, 4), e)
                GoTo 200
210:
            End If '外枠印刷ここまで
        End If

        ' An index outside 1–1000 prints pupil 1. ENDP is reset with it, so pupil 1 is also
        ' treated as the last pupil.
        If KNN < 1 Or KNN > 1000 Then
            KNN = 1 : ENDP = 1
        End If
        ' Fields 17 and 23 print only when field 501 is "1". Full-width spaces become half-width.
        ' The first word goes on the upper line and the remaining words are joined without spaces
        ' on the lower line, so "A B C" prints "A" and then "BC". A field with no space leaves the
        ' lower line empty, and PKAN skips it.
        STR = X(KNN, 17) '通学学校校区
        If STR <> "" And X(KNN, 501) = "1" Then '2013/10/15
            STR = STR.Replace("　", " ")
            ZZ = Split(STR, " ")
            I = ZZ.Length
            Call PKAN(0, ZZ(0), 300, 1840, 30, 1, 620, e) '1行名称
            STR = ""
            For J = 1 To I - 1
                STR = STR + ZZ(J)
            Next
            Call PKAN(0, STR, 300, 1810, 30, 1, 600, e) '1行名称
        End If
20:     STR = X(KNN, 23) '整
        ' Field 23 is split the same way, into lines at y 1390 and 1360.
        If STR <> "" And X(KNN, 501) = "1" Then '2013/10/15
            STR = STR.Replace("　", " ")
            XY = Split(STR, " ")
            I = XY.Length
            Call PKAN(0, XY(0), 300, 1390, 30, 1, 600, e) '2行名称
            STR = ""
            For J = 1 To I - 1
                STR = STR + XY(J)
            Next
            Call PKAN(0, STR, 320, 1360, 30, 1, 600, e) '2行名称
        End If
40:     If (印刷１年CHB.Checked) Then '１年学籍
            ' Year-1 enrolment data is centred in its cells: class, pupil name (size 40, glyphs
            ' widened by 1.1), sex, and the three parts of the birth date next to the 年, 月 and 日
            ' labels.
            Call PKAN(0.5, X(KNN, 3), 530, 2220, 30, 1, 450, e) '学級
            Call PKAN(0.5, X(KNN, 2), 530, 2150, 40, 1.1, 450, e) '生徒名
            Call PKAN(0.5, X(KNN, 10), 910, 2160, 35, 1, 100, e) '性
            Call PKAN(0.5, X(KNN, 12), 470, 2015, 30, 1, 100, e) '年月日
            Call PKAN(0.5, X(KNN, 13), 610, 2015, 30, 1, 100, e) '年月日
            Call PKAN(0.5, X(KNN, 14), 750, 2015, 30, 1, 100, e) '年月日
            STR = X(KNN, 16)
            ' An empty field 16 jumps to label 10, so the guardian data still prints. Otherwise
            ' field 16 is split into two lines like field 17.
            If STR = "" Then GoTo 10
            STR = STR.Replace("　", " ")
            XY = Split(STR, " ")
            I = XY.Length
            Call PKAN(0, XY(0), 300, 1920, 30, 1, 600, e) '2行名称
            STR = ""
            For J = 1 To I - 1
                STR = STR + XY(J)
            Next
            Call PKAN(0, STR, 300, 1880, 30, 1, 600, e) '2行名称
10:         Call PKAN(0.5, X(KNN, 20), 530, 1730, 30, 1, 450, e) '学級
            Call PKAN(0.5, X(KNN, 19), 530, 1660, 40, 1.1, 450, e) '生徒名
            STR = X(KNN, 22)
            ' An empty field 22 jumps to label 30, past its split, so the school and branch-school
            ' lines still print.
            If STR = "" Then GoTo 30
            STR = STR.Replace("　", " ")
            XY = Split(STR, " ")
            I = XY.Length
            Call PKAN(0, XY(0), 300, 1500, 30, 1, 600, e) '2行名称
            STR = ""
            For J = 1 To I - 1
                STR = STR + XY(J)
            Next
            Call PKAN(0, STR, 300, 1460, 30, 1, 600, e) '2行名称
30:         Call PKAN(0, 学校名称TB.Text, 300, 980, 36, 1.2, 520, e) '2行名称
            Call PKAN(0, 学校住所1TB.Text, 300, 930, 36, 1.2, 520, e) '2行名称
            Call PKAN(0, 学校住所2TB.Text, 300, 890, 36, 1.2, 520, e) '2行名称
            Call PKAN(0, 分校名称TB.Text, 300, 760, 36, 1.2, 520, e) '2行名称
            Call PKAN(0, 分校住所1TB.Text, 300, 710, 36, 1.2, 520, e) '2行名称
            Call PKAN(0, 分校住所2TB.Text, 300, 670, 36, 1.2, 520, e) '2行名称
            Call PKAN(0.5, X(KNN, 4), 1605, 2505, 33, 1, 80, e) '整理番号
            Call PKAN(0.5, X(KNN, 5), 1605, 2435, 33, 1, 80, e) '整理番号

            ' Field 31 decides which entry row holds the date. When field 31 is set, the date goes
            ' on the 編入学 row (y 2145), and two rules at y 2230 and 2220 strike out the 第１学年入学 row.
            ' When field 31 is empty, the date goes on the 入学 row (y 2225), and the rules at 2150
            ' and 2140 strike out the other row. Field 31 itself is printed on the 2145 row at x
            ' 1625.
            If X(KNN, 31) <> "" Then
                YS = 2145
                罫線印刷(1.2, 1140, 2230, 1820, , e) '罫線印刷（外罫線）

                罫線印刷(1.2, 1140, 2220, 1820, , e) '罫線印刷（外罫線）
            End If
            If X(KNN, 31) = "" Then
                YS = 2225
                罫線印刷(1.2, 1140, 2150, 1820, , e) '罫線印刷（外罫線）
                罫線印刷(1.2, 1140, 2140, 1820, , e) '罫線印刷（外罫線）
            End If
            ' Fields 27–30 fill the chosen row. Field 27 is right-aligned so it ends at x 1230.
            ' Fields 28, 29 and 30 are centred just before the 年, 月 and 日 labels at 1290, 1400 and
            ' 1510.
            Call PKAN(1, X(KNN, 27), 1230, YS, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 28), 1260, YS, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 29), 1370, YS, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 30), 1470, YS, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 31), 1625, 2145, 30, 1, 50, e) '
            ' Fields 36–39 fill the 転入学年月日 row in the same right-aligned-then-centred pattern.
            ' Field 40 goes on the 転入学年 row, and fields 41 and 42 go on the previous-school rows.
            Call PKAN(1, X(KNN, 36), 1510, 1955, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 37), 1540, 1955, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 38), 1650, 1955, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 39), 1750, 1955, 30, 1, 70, e) '
            Call PKAN(0.5, X(KNN, 40), 1530, 1870, 30, 1, 50, e) '
            Call PKAN(0, X(KNN, 41), 1430, 1770, 30, 1, 360, e) '
            Call PKAN(0, X(KNN, 42), 1430, 1650, 30, 1, 360, e) '
            ' Year-1 cells of the lower block. Field 64 is right-aligned before x 480 and field 65
            ' is centred at 530 on the 年度 row (y 608). Fields 66–73 then alternate size-30 and
            ' size-26 lines under the 校長氏名印 and 学級担任者 labels.
            Call PKAN(1, X(KNN, 64), 480, 608, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 65), 530, 608, 30, 1, 50, e) '
            Call PKAN(0.5, X(KNN, 66), 530, 470, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 67), 530, 435, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 68), 530, 390, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 69), 530, 360, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 70), 530, 280, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 71), 530, 240, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 72), 530, 170, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 73), 530, 130, 26, 1, 440, e) '
        End If
        ' Year 2 fills its 整理番号 pair and the same lower-block cells, 520 units to the right (x
        ' 1000 and 1050).
        If (印刷２年CHB.Checked) Then '2年学籍
            Call PKAN(0.5, X(KNN, 6), 1695, 2505, 33, 1, 80, e) '整理番号
            Call PKAN(0.5, X(KNN, 7), 1695, 2435, 33, 1, 80, e) '整理番号
            Call PKAN(1, X(KNN, 74), 1000, 608, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 75), 1050, 608, 30, 1, 50, e) '
            Call PKAN(0.5, X(KNN, 76), 1050, 470, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 77), 1050, 435, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 78), 1050, 390, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 79), 1050, 360, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 80), 1050, 280, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 81), 1050, 240, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 82), 1050, 170, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 83), 1050, 130, 26, 1, 440, e) '
        End If
        ' Year 3 also fills the 卒業 date on the y 810 row from fields 57–60, before its lower-block
        ' cells at x 1520 and 1570.
        If (印刷３年CHB.Checked) Then '3年学籍
            Call PKAN(0.5, X(KNN, 8), 1785, 2505, 33, 1, 80, e) '整理番号
            Call PKAN(0.5, X(KNN, 9), 1785, 2435, 33, 1, 80, e) '整理番号
            Call PKAN(1, X(KNN, 57), 1240, 810, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 58), 1270, 810, 30, 1, 60, e) '
            Call PKAN(0.5, X(KNN, 59), 1420, 810, 30, 1, 60, e) '
            Call PKAN(0.5, X(KNN, 60), 1560, 810, 30, 1, 60, e) '
            Call PKAN(1, X(KNN, 84), 1520, 608, 30, 1, 100, e) '
            Call PKAN(0.5, X(KNN, 85), 1570, 608, 30, 1, 50, e) '
            Call PKAN(0.5, X(KNN, 86), 1570, 470, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 87), 1570, 435, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 88), 1570, 390, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 89), 1570, 360, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 90), 1570, 280, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 91), 1570, 240, 26, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 92), 1570, 170, 30, 1, 440, e) '
            Call PKAN(0.5, X(KNN, 93), 1570, 130, 26, 1, 440, e) '
        End If
        ' Field 44 is searched for both 転 and 退. The shared date fields 45–48 therefore go on the
        ' 転学 row (y 1530), the 退学 row (y 980), both rows or neither. Fields 49–56 always print
        ' when this box is checked.
        If (印刷転退CHB.Checked) Then '転退印刷

            If X(KNN, 44).Contains("転") Then '転学
                Call PKAN(1, X(KNN, 45), 1510, 1530, 30, 1, 100, e) '転学
                Call PKAN(0.5, X(KNN, 46), 1540, 1530, 30, 1, 60, e) '転学
                Call PKAN(0.5, X(KNN, 47), 1650, 1530, 30, 1, 60, e) '転学
                Call PKAN(0.5, X(KNN, 48), 1750, 1530, 30, 1, 60, e) '転学

            End If
            If X(KNN, 44).Contains("退") Then '退学
                Call PKAN(1, X(KNN, 45), 1510, 980, 30, 1, 100, e) '退学
                Call PKAN(0.5, X(KNN, 46), 1540, 980, 30, 1, 60, e) '退学
                Call PKAN(0.5, X(KNN, 47), 1650, 980, 30, 1, 60, e) '退学
                Call PKAN(0.5, X(KNN, 48), 1750, 980, 30, 1, 60, e) '退学
            End If

            Call PKAN(1, X(KNN, 49), 1510, 1410, 30, 1, 100, e) '転学
            Call PKAN(0.5, X(KNN, 50), 1540, 1410, 30, 1, 60, e) '転学
            Call PKAN(0.5, X(KNN, 51), 1650, 1410, 30, 1, 60, e) '転学
            Call PKAN(0.5, X(KNN, 52), 1750, 1410, 30, 1, 60, e) '転学

            Call PKAN(0.5, X(KNN, 53), 1530, 1063, 30, 1, 70, e) '年月日
            Call PKAN(0, X(KNN, 54), 1430, 1288, 30, 1, 360, e) '
            Call PKAN(0, X(KNN, 55), 1430, 1165, 30, 1, 360, e) '
            Call PKAN(0, X(KNN, 56), 1430, 900, 30, 1, 360, e) '
        End If
        ' Free-text boxes of the enrolment sheet, one row each. Columns are: field number in X,
        ' line width in full-width characters, line limit, x, layout y of the first line, font
        ' size, full-width advance and line spacing. Rows 0 and 1 (fields 25 and 32) belong to
        ' year 1 and row 2 (field 63) to year 3.
        Dim Z1(,) As Integer = New Integer(2, 7) {}
        Z1(0, 0) = 25 : Z1(0, 1) = 17 : Z1(0, 2) = 5 : Z1(0, 3) = 300
        Z1(0, 4) = 1280 : Z1(0, 5) = 9 : Z1(0, 6) = 33 : Z1(0, 7) = 45
        Z1(1, 0) = 32 : Z1(1, 1) = 16 : Z1(1, 2) = 2 : Z1(1, 3) = 1160
        Z1(1, 4) = 2080 : Z1(1, 5) = 9 : Z1(1, 6) = 33 : Z1(1, 7) = 45
        Z1(2, 0) = 63 : Z1(2, 1) = 16 : Z1(2, 2) = 4 : Z1(2, 3) = 1160
        Z1(2, 4) = 720 : Z1(2, 5) = 9 : Z1(2, 6) = 33 : Z1(2, 7) = 45

        K = -1
550:    K = K + 1
        ' Rows 0 and 1 are skipped when year 1 is not printed, and row 2 when year 3 is not. Row 2
        ' is the last row, so skipping it goes straight to the end check.
        If 印刷１年CHB.Checked = False And K <= 1 Then GoTo 550
        If 印刷３年CHB.Checked = False And K = 2 Then GoTo 750
        ' A CR is appended so the last line ends like every other line. A leading CR gets a space
        ' in front, because the scan below uses Y1 = 0 to mean "no break found" and would misread
        ' a break at index 0.
        STR = X(KNN, Z1(K, 0)) + vbCr
        ' An empty field draws nothing; the appended CR on its own is never printed.
        If X(KNN, Z1(K, 0)) = "" Then GoTo 750
        If Asc(STR.Substring(0, 1)) = 13 Then STR = " " + STR
        JJ2 = CInt(STR.Length)
        L = 0 : SW = 0 : Y2 = 0 : SW = 0
600:    X1 = 0 : Y1 = 0
        ' The scan measures from L in full-width units: a character whose Asc is above zero counts
        ' 0.5, any other counts 1. A CR ends the line, and the next line starts two characters on,
        ' past a CR LF pair. Going over Z1(K,1) ends the line before that character. Example: with
        ' a width of 17, the 18th full-width character makes X1 = 18 and starts the next line.
        For J2 = L To JJ2 - 1
            If Asc(STR.Substring(J2, 1)) = 13 Then
                Y1 = J2 : Y2 = J2 + 2 : Exit For
            ElseIf Asc(STR.Substring(J2, 1)) > 0 Then
                X1 = X1 + 0.5
            Else
                X1 = X1 + 1
            End If
            If X1 > Z1(K, 1) Then Y1 = J2 : Y2 = J2 : Exit For
        Next
        ' When no break is found, the line runs to the end of the text and leaves out the appended
        ' CR.
        If Y1 = 0 Then Y1 = JJ2 - 1 : Y2 = Y1
        ' A new font is created for each line. It is disposed before the next line, or at label
        ' 700 after the last one.
        APF = New System.Drawing.Font("ＭＳ 明朝", Z1(K, 5), Drawing.FontStyle.Regular)
        WIDTH1 = Z1(K, 6) / H254
        SW = SW + 1
        X1 = Z1(K, 3) / H254
        ' Line SW sits (SW − 1) × spacing below the first line. For row 0 (y 1280, spacing 45) the
        ' lines fall at 1280, 1235, 1190 and so on, for at most 5 lines.
        YP = (I2800 - (Z1(K, 4) - (SW - 1) * Z1(K, 7))) * BAIRITU / B254 - 5.5 - 1 - L300
        ' Characters are drawn one at a time. A half-width character advances by WIDTH1 / 2, so a
        ' full-width advance of 33 layout units becomes 16.5.
        For I = L To Y1 - 1
            STR1 = STR.Substring(I, 1)
            e.Graphics.DrawString(STR1, APF, Brushes.Black, X1 + MAGX, YP + MAGY)
            If Asc(STR1) > 0 Then

                X1 = X1 + WIDTH1 / 2
            Else
                X1 = X1 + WIDTH1
            End If
        Next
        ' Drawing stops when the scan has passed the last real character or the line limit is
        ' reached. Text beyond the limit is dropped.
        If Y2 >= JJ2 - 1 Or SW >= Z1(K, 2) Then GoTo 700
        L = Y2
        APF.Dispose()
        GoTo 600
700:
        APF.Dispose()
750:
        ' After row 2, control goes to the page-end logic at label 800; otherwise the next row is
        ' drawn.
        If K >= 2 Then GoTo 800
        GoTo 550

3:      I2800 = 2665 - Val(上下TB2.Text) * 10
        ' Guidance-record front. Its baseline starts from 2665 and its offsets come from the
        ' second pair of text boxes, with the same ten layout units per step as the enrolment
        ' page.
        MAGX = -29 + (Val(左右TB2.Text) * 10 / H254) '2012.10.23ADD

        If Mid(pasize, 1, 2) = "A4" Then
        End If

        If Mid(pasize, 1, 2) = "B4" Then
        End If

        If Mid(pasize, 1, 2) = "A3" Then
        End If


        ' Labels of the front. As with Z, the "-9" text ends the table.
        ReDim ZW(86, 4)
        ZW(0, 0) = 50 : ZW(0, 1) = 2745 : ZW(0, 2) = 30 : ZW(0, 3) = 450
        ZW(0, 4) = "様式２（指導に関する記録）"
        ZW(1, 0) = 100 : ZW(1, 1) = 2632 : ZW(1, 2) = 40 : ZW(1, 3) = 130
        ZW(1, 4) = "生徒氏名"
        ZW(2, 0) = 763 : ZW(2, 1) = 2632 : ZW(2, 2) = 40 : ZW(2, 3) = 108
        ZW(2, 4) = "学校名"
        ZW(3, 0) = 1338 : ZW(3, 1) = 2677 : ZW(3, 2) = 24 : ZW(3, 3) = 50
        ZW(3, 4) = "区分"
        ZW(4, 0) = 1490 : ZW(4, 1) = 2697 : ZW(4, 2) = 24 : ZW(4, 3) = 50
        ZW(4, 4) = "学年"
        ZW(5, 0) = 1367 : ZW(5, 1) = 2633 : ZW(5, 2) = 40 : ZW(5, 3) = 140
        ZW(5, 4) = "学級"
        ZW(6, 0) = 1367 : ZW(6, 1) = 2578 : ZW(6, 2) = 40 : ZW(6, 3) = 140
        ZW(6, 4) = "整理番号"
        ZW(7, 0) = 1580 : ZW(7, 1) = 2688 : ZW(7, 2) = 40 : ZW(7, 3) = 30
        ZW(7, 4) = "1"
        ZW(8, 0) = 1680 : ZW(8, 1) = 2688 : ZW(8, 2) = 40 : ZW(8, 3) = 30
        ZW(8, 4) = "2"
        ZW(9, 0) = 1780 : ZW(9, 1) = 2688 : ZW(9, 2) = 40 : ZW(9, 3) = 30
        ZW(9, 4) = "3"
        ZW(10, 0) = 600 : ZW(10, 1) = 2467 : ZW(10, 2) = 33 : ZW(10, 3) = 710
        ZW(10, 4) = "各教科の学習の記録"
        ZW(11, 0) = 240 : ZW(11, 1) = 2423 : ZW(11, 2) = 33 : ZW(11, 3) = 550
        ZW(11, 4) = "Ⅰ  観点別学習状況"
        ZW(12, 0) = 58 : ZW(12, 1) = 2378 : ZW(12, 2) = 28 : ZW(12, 3) = 50
        ZW(12, 4) = "教科"
        ZW(13, 0) = 135 : ZW(13, 1) = 2378 : ZW(13, 2) = 26 : ZW(13, 3) = 60
        ZW(13, 4) = "観点"
        ZW(14, 0) = 620 : ZW(14, 1) = 2378 : ZW(14, 2) = 26 : ZW(14, 3) = 60
        ZW(14, 4) = "学年"
        ZW(15, 0) = 734 : ZW(15, 1) = 2378 : ZW(15, 2) = 35 : ZW(15, 3) = 35
        ZW(15, 4) = "1"
        ZW(16, 0) = 834 : ZW(16, 1) = 2378 : ZW(16, 2) = 35 : ZW(16, 3) = 35
        ZW(16, 4) = "2"
        ZW(17, 0) = 934 : ZW(17, 1) = 2378 : ZW(17, 2) = 35 : ZW(17, 3) = 35
        ZW(17, 4) = "3"
        ZW(18, 0) = 67 : ZW(18, 1) = 2287.2 : ZW(18, 2) = 3 : ZW(18, 3) = 50
        ZW(18, 4) = "国"
        ZW(19, 0) = 67 : ZW(19, 1) = 2151.6 : ZW(19, 2) = 3 : ZW(19, 3) = 50
        ZW(19, 4) = "語"
        ZW(20, 0) = 67 : ZW(20, 1) = 2038.6 : ZW(20, 2) = 3 : ZW(20, 3) = 50
        ZW(20, 4) = "社"
        ZW(21, 0) = 67 : ZW(21, 1) = 1903 : ZW(21, 2) = 3 : ZW(21, 3) = 50
        ZW(21, 4) = "会"
        ZW(22, 0) = 67 : ZW(22, 1) = 1812.6 : ZW(22, 2) = 3 : ZW(22, 3) = 50
        ZW(22, 4) = "数"
        ZW(23, 0) = 67 : ZW(23, 1) = 1677 : ZW(23, 2) = 3 : ZW(23, 3) = 50
        ZW(23, 4) = "学"
        ZW(24, 0) = 67 : ZW(24, 1) = 1586.6 : ZW(24, 2) = 3 : ZW(24, 3) = 50
        ZW(24, 4) = "理"
        ZW(25, 0) = 67 : ZW(25, 1) = 1451 : ZW(25, 2) = 3 : ZW(25, 3) = 50
        ZW(25, 4) = "科"
        ZW(26, 0) = 67 : ZW(26, 1) = 1360.6 : ZW(26, 2) = 3 : ZW(26, 3) = 50
        ZW(26, 4) = "音"
        ZW(27, 0) = 67 : ZW(27, 1) = 1225 : ZW(27, 2) = 3 : ZW(27, 3) = 50
        ZW(27, 4) = "楽"
        ZW(28, 0) = 67 : ZW(28, 1) = 1134.6 : ZW(28, 2) = 3 : ZW(28, 3) = 50
        ZW(28, 4) = "美"
        ZW(29, 0) = 67 : ZW(29, 1) = 999 : ZW(29, 2) = 3 : ZW(29, 3) = 50
        ZW(29, 4) = "術"
        ZW(30, 0) = 67 : ZW(30, 1) = 908.5999999999999 : ZW(30, 2) = 3 : ZW(30, 3) = 50
        ZW(30, 4) = "保"
        ZW(31, 0) = 67 : ZW(31, 1) = 863.3999999999999 : ZW(31, 2) = 3 : ZW(31, 3) = 50
        ZW(31, 4) = "健"
        ZW(32, 0) = 67 : ZW(32, 1) = 818.1999999999998 : ZW(32, 2) = 3 : ZW(32, 3) = 50
        ZW(32, 4) = "体"
        ZW(33, 0) = 67 : ZW(33, 1) = 773 : ZW(33, 2) = 3 : ZW(33, 3) = 50
        ZW(33, 4) = "育"
        ZW(34, 0) = 67 : ZW(34, 1) = 693.8999999999999 : ZW(34, 2) = 3 : ZW(34, 3) = 50
        ZW(34, 4) = "技"
        ZW(35, 0) = 67 : ZW(35, 1) = 654.3499999999999 : ZW(35, 2) = 3 : ZW(35, 3) = 50
        ZW(35, 4) = "術"
        ZW(36, 0) = 67 : ZW(36, 1) = 614.8 : ZW(36, 2) = 3 : ZW(36, 3) = 50
        ZW(36, 4) = "・"
        ZW(37, 0) = 67 : ZW(37, 1) = 575.25 : ZW(37, 2) = 3 : ZW(37, 3) = 50
        ZW(37, 4) = "家"
        ZW(38, 0) = 67 : ZW(38, 1) = 535.6999999999998 : ZW(38, 2) = 3 : ZW(38, 3) = 50
        ZW(38, 4) = "庭"
        ZW(39, 0) = 67 : ZW(39, 1) = 456.5999999999999 : ZW(39, 2) = 3 : ZW(39, 3) = 50
        ZW(39, 4) = "外"
        ZW(40, 0) = 67 : ZW(40, 1) = 388.79999999999995 : ZW(40, 2) = 3 : ZW(40, 3) = 50
        ZW(40, 4) = "国"
        ZW(41, 0) = 67 : ZW(41, 1) = 320.9999999999998 : ZW(41, 2) = 3 : ZW(41, 3) = 50
        ZW(41, 4) = "語"
        ZW(42, 0) = 1300 : ZW(42, 1) = 2423 : ZW(42, 2) = 33 : ZW(42, 3) = 250
        ZW(42, 4) = "Ⅱ 評  定"
        ZW(43, 0) = 1002 : ZW(43, 1) = 2367 : ZW(43, 2) = 20 : ZW(43, 3) = 30
        ZW(43, 4) = "学年"
        ZW(44, 0) = 1035 : ZW(44, 1) = 2385 : ZW(44, 2) = 20 : ZW(44, 3) = 30
        ZW(44, 4) = "教科"
        ZW(45, 0) = 1020 : ZW(45, 1) = 2332.4 : ZW(45, 2) = 30 : ZW(45, 3) = 30
        ZW(45, 4) = "1"
        ZW(46, 0) = 1020 : ZW(46, 1) = 2287.2 : ZW(46, 2) = 30 : ZW(46, 3) = 30
        ZW(46, 4) = "2"
        ZW(47, 0) = 1020 : ZW(47, 1) = 2242 : ZW(47, 2) = 30 : ZW(47, 3) = 30
        ZW(47, 4) = "3"
        ZW(48, 0) = 1002 : ZW(48, 1) = 2186 : ZW(48, 2) = 20 : ZW(48, 3) = 30
        ZW(48, 4) = "学年"
        ZW(49, 0) = 1035 : ZW(49, 1) = 2204 : ZW(49, 2) = 20 : ZW(49, 3) = 30
        ZW(49, 4) = "教科"
        ZW(50, 0) = 1020 : ZW(50, 1) = 2151.6 : ZW(50, 2) = 30 : ZW(50, 3) = 30
        ZW(50, 4) = "1"
        ZW(51, 0) = 1020 : ZW(51, 1) = 2106.4 : ZW(51, 2) = 30 : ZW(51, 3) = 30
        ZW(51, 4) = "2"
        ZW(52, 0) = 1020 : ZW(52, 1) = 2061.2 : ZW(52, 2) = 30 : ZW(52, 3) = 30
        ZW(52, 4) = "3"
        ZW(53, 0) = 1105 : ZW(53, 1) = 2377 : ZW(53, 2) = 34 : ZW(53, 3) = 70
        ZW(53, 4) = "国語"
        ZW(54, 0) = 1261 : ZW(54, 1) = 2377 : ZW(54, 2) = 34 : ZW(54, 3) = 70
        ZW(54, 4) = "社会"
        ZW(55, 0) = 1417 : ZW(55, 1) = 2377 : ZW(55, 2) = 34 : ZW(55, 3) = 70
        ZW(55, 4) = "数学"
        ZW(56, 0) = 1573 : ZW(56, 1) = 2377 : ZW(56, 2) = 34 : ZW(56, 3) = 70
        ZW(56, 4) = "理科"
        ZW(57, 0) = 1729 : ZW(57, 1) = 2377 : ZW(57, 2) = 34 : ZW(57, 3) = 70
        ZW(57, 4) = "音楽"
        ZW(58, 0) = 1105 : ZW(58, 1) = 2196 : ZW(58, 2) = 34 : ZW(58, 3) = 70
        ZW(58, 4) = "美術"
        ZW(59, 0) = 1230 : ZW(59, 1) = 2196 : ZW(59, 2) = 34 : ZW(59, 3) = 130
        ZW(59, 4) = "保健体育"
        ZW(60, 0) = 1386 : ZW(60, 1) = 2196 : ZW(60, 2) = 34 : ZW(60, 3) = 135
        ZW(60, 4) = "技術･家庭"
        ZW(61, 0) = 1553 : ZW(61, 1) = 2196 : ZW(61, 2) = 34 : ZW(61, 3) = 110
        ZW(61, 4) = "外国語"
        ZW(62, 0) = 1180 : ZW(62, 1) = 2015 : ZW(62, 2) = 34 : ZW(62, 3) = 450
        ZW(62, 4) = "特 別 の 教 科  道 徳"
        ZW(63, 0) = 1006 : ZW(63, 1) = 1970.8 : ZW(63, 2) = 34 : ZW(63, 3) = 50
        ZW(63, 4) = "学年"
        ZW(64, 0) = 1150 : ZW(64, 1) = 1970.8 : ZW(64, 2) = 34 : ZW(64, 3) = 540
        ZW(64, 4) = "学習状況及び道徳性に係る成長の様子"

        ZW(65, 0) = 1020 : ZW(65, 1) = 1865.258 : ZW(65, 2) = 34 : ZW(65, 3) = 35
        ZW(65, 4) = "1"
        ZW(66, 0) = 1020 : ZW(66, 1) = 1699.6 : ZW(66, 2) = 34 : ZW(66, 3) = 35
        ZW(66, 4) = "2"
        ZW(67, 0) = 1020 : ZW(67, 1) = 1533.4899999999998 : ZW(67, 2) = 34 : ZW(67, 3) = 35
        ZW(67, 4) = "3"
        ZW(68, 0) = 1180 : ZW(68, 1) = 1427.2 : ZW(68, 2) = 33 : ZW(68, 3) = 500
        ZW(68, 4) = "総合的な学習の時間の記録"
        ZW(69, 0) = 1006 : ZW(69, 1) = 1383 : ZW(69, 2) = 34 : ZW(69, 3) = 50
        ZW(69, 4) = "学年"
        ZW(70, 0) = 1095 : ZW(70, 1) = 1383 : ZW(70, 2) = 34 : ZW(70, 3) = 140
        ZW(70, 4) = "学習活動"
        ZW(71, 0) = 1310 : ZW(71, 1) = 1383 : ZW(71, 2) = 34 : ZW(71, 3) = 100
        ZW(71, 4) = "観点"
        ZW(72, 0) = 1575 : ZW(72, 1) = 1383 : ZW(72, 2) = 34 : ZW(72, 3) = 140
        ZW(72, 4) = "評価"

        ZW(73, 0) = 1020 : ZW(73, 1) = 1202.3999999999999 : ZW(73, 2) = 34 : ZW(73, 3) = 50
        ZW(73, 4) = "1"
        ZW(74, 0) = 1020 : ZW(74, 1) = 886 : ZW(74, 2) = 34 : ZW(74, 3) = 50
        ZW(74, 4) = "2"
        ZW(75, 0) = 1020 : ZW(75, 1) = 569.5999999999999 : ZW(75, 2) = 34 : ZW(75, 3) = 50
        ZW(75, 4) = "3"

        ZW(76, 0) = 1150 : ZW(76, 1) = 387.2 : ZW(76, 2) = 34 : ZW(76, 3) = 540
        ZW(76, 4) = "特別活動の記録"

        ZW(77, 0) = 1055 : ZW(77, 1) = 343 : ZW(77, 2) = 34 : ZW(77, 3) = 105
        ZW(77, 4) = "内容"
        ZW(78, 0) = 1265 : ZW(78, 1) = 343 : ZW(78, 2) = 34 : ZW(78, 3) = 70
        ZW(78, 4) = "観点"
        ZW(79, 0) = 1470 : ZW(79, 1) = 343 : ZW(79, 2) = 34 : ZW(79, 3) = 70
        ZW(79, 4) = "学年"
        ZW(80, 0) = 1610 : ZW(80, 1) = 343 : ZW(80, 2) = 34 : ZW(80, 3) = 50
        ZW(80, 4) = "1"
        ZW(81, 0) = 1700 : ZW(81, 1) = 343 : ZW(81, 2) = 34 : ZW(81, 3) = 50
        ZW(81, 4) = "2"
        ZW(82, 0) = 1790 : ZW(82, 1) = 343 : ZW(82, 2) = 34 : ZW(82, 3) = 50
        ZW(82, 4) = "3"
        ZW(83, 0) = 1020 : ZW(83, 1) = 276 : ZW(83, 2) = 34 : ZW(83, 3) = 170
        ZW(83, 4) = "学級活動　"
        ZW(84, 0) = 1020 : ZW(84, 1) = 185 : ZW(84, 2) = 34 : ZW(84, 3) = 170
        ZW(84, 4) = "生徒会活動"
        ZW(85, 0) = 1020 : ZW(85, 1) = 95 : ZW(85, 2) = 34 : ZW(85, 3) = 170
        ZW(85, 4) = "学校行事　"

        ZW(86, 0) = -9 : ZW(86, 1) = -9 : ZW(86, 2) = -9 : ZW(86, 3) = -9
        ZW(86, 4) = "-9"
        K = -1
1000:   K = K + 1
        If ZW(K, 4) = "-9" Then GoTo 1100
        ' Size code 3, used for the single characters of the subject names down the left edge,
        ' becomes 32.
        If ZW(K, 2) = "3" Then ZW(K, 2) = "32"
        II = 0
        ' The loop walks the whole table either way, but draws labels only when 印刷外枠2CHB is
        ' checked.
        If 印刷外枠2CHB.Checked Then 固定文字印刷2(ZW(K, 0), ZW(K, 1), ZW(K, 2), ZW(K, 3), ZW(K, 4), II, e)
        GoTo 1000
1100:
        ' Without the frame, the rules are skipped. Label 2200 still runs, but its viewpoint
        ' labels check the same box again.
        If Not (印刷外枠2CHB.Checked) Then GoTo 2200
        四角円印刷(3.2, 50, 2715, 1850, 2550, , , e) '四角
        四角円印刷(3.2, 50, 2490, 1850, 50, , , e) '四角

        ' Front rules use the same row format as the enrolment frame. Here the pens are used as
        ' given: 0.5 for thin lines and 3.2 for thick ones, with no thinning in the loop.
        ReDim Y(40, 4)
        Y(0, 0) = 0.5 : Y(0, 1) = 290 : Y(0, 2) = 2715 : Y(0, 3) = -1 : Y(0, 4) = 2550
        Y(1, 0) = 0.5 : Y(1, 1) = 700 : Y(1, 2) = 2715 : Y(1, 3) = -1 : Y(1, 4) = 2550
        Y(2, 0) = 0.5 : Y(2, 1) = 940 : Y(2, 2) = 2715 : Y(2, 3) = -1 : Y(2, 4) = 2550
        Y(3, 0) = 0.5 : Y(3, 1) = 1335 : Y(3, 2) = 2715 : Y(3, 3) = -1 : Y(3, 4) = 2550
        Y(4, 0) = 0.5 : Y(4, 1) = 1550 : Y(4, 2) = 2715 : Y(4, 3) = -1 : Y(4, 4) = 2550
        Y(5, 0) = 0.5 : Y(5, 1) = 1650 : Y(5, 2) = 2715 : Y(5, 3) = -1 : Y(5, 4) = 2550
        Y(6, 0) = 0.5 : Y(6, 1) = 1750 : Y(6, 2) = 2715 : Y(6, 3) = -1 : Y(6, 4) = 2550
        Y(7, 0) = 0.5 : Y(7, 1) = 1335 : Y(7, 2) = 2660 : Y(7, 3) = 1850 : Y(7, 4) = -1
        Y(8, 0) = 0.5 : Y(8, 1) = 1335 : Y(8, 2) = 2605 : Y(8, 3) = 1850 : Y(8, 4) = -1
        Y(9, 0) = 0.5 : Y(9, 1) = 1335 : Y(9, 2) = 2715 : Y(9, 3) = 1550
        Y(9, 4) = 2660
        Y(10, 0) = 3.2 : Y(10, 1) = 50 : Y(10, 2) = 2445 : Y(10, 3) = 1850
        Y(10, 4) = -1
        Y(11, 0) = 3.2 : Y(11, 1) = 50 : Y(11, 2) = 2400 : Y(11, 3) = 1850
        Y(11, 4) = -1
        Y(12, 0) = 3.2 : Y(12, 1) = 50 : Y(12, 2) = 2355 : Y(12, 3) = 1000
        Y(12, 4) = -1
        Y(13, 0) = 0.5 : Y(13, 1) = 130 : Y(13, 2) = 2400 : Y(13, 3) = 700
        Y(13, 4) = 2355
        Y(14, 0) = 0.5 : Y(14, 1) = 130 : Y(14, 2) = 2400 : Y(14, 3) = -1
        Y(14, 4) = 50
        Y(15, 0) = 0.5 : Y(15, 1) = 700 : Y(15, 2) = 2400 : Y(15, 3) = -1
        Y(15, 4) = 50
        Y(16, 0) = 0.5 : Y(16, 1) = 800 : Y(16, 2) = 2400 : Y(16, 3) = -1
        Y(16, 4) = 50
        Y(17, 0) = 0.5 : Y(17, 1) = 900 : Y(17, 2) = 2400 : Y(17, 3) = -1
        Y(17, 4) = 50
        Y(18, 0) = 3.2 : Y(18, 1) = 1000 : Y(18, 2) = 2445 : Y(18, 3) = -1
        Y(18, 4) = 50
        Y(19, 0) = 3.2 : Y(19, 1) = 1000 : Y(19, 2) = 2219.4 : Y(19, 3) = 1850
        Y(19, 4) = -1
        Y(20, 0) = 3.2 : Y(20, 1) = 1000 : Y(20, 2) = 2038.6 : Y(20, 3) = 1850
        Y(20, 4) = -1
        Y(21, 0) = 0.5 : Y(21, 1) = 1000 : Y(21, 2) = 2032.6 : Y(21, 3) = 1850
        Y(21, 4) = -1
        Y(22, 0) = 0.5 : Y(22, 1) = 1000 : Y(22, 2) = 1445 : Y(22, 3) = 1850
        Y(22, 4) = -1
        Y(23, 0) = 0.5 : Y(23, 1) = 1070 : Y(23, 2) = 2400.4 : Y(23, 3) = -1
        Y(23, 4) = 2038.6
        Y(24, 0) = 0.5 : Y(24, 1) = 1226 : Y(24, 2) = 2400.4 : Y(24, 3) = -1
        Y(24, 4) = 2038.6
        Y(25, 0) = 0.5 : Y(25, 1) = 1382 : Y(25, 2) = 2400.4 : Y(25, 3) = -1
        Y(25, 4) = 2038.6
        Y(26, 0) = 0.5 : Y(26, 1) = 1538 : Y(26, 2) = 2400.4 : Y(26, 3) = -1
        Y(26, 4) = 2038.6
        Y(27, 0) = 0.5 : Y(27, 1) = 1694 : Y(27, 2) = 2400.4 : Y(27, 3) = -1
        Y(27, 4) = 2038.6
        Y(28, 0) = 0.5 : Y(28, 1) = 1070 : Y(28, 2) = 1405.8 : Y(28, 3) = -1
        Y(28, 4) = 411.4
        Y(29, 0) = 0.5 : Y(29, 1) = 1270 : Y(29, 2) = 1405.8 : Y(29, 3) = -1
        Y(29, 4) = 411.4
        Y(30, 0) = 0.5 : Y(30, 1) = 1465 : Y(30, 2) = 1405.8 : Y(30, 3) = -1
        Y(30, 4) = 411.4
        Y(31, 0) = 0.5 : Y(31, 1) = 1220 : Y(31, 2) = 366.2 : Y(31, 3) = -1
        Y(31, 4) = 50
        Y(32, 0) = 0.5 : Y(32, 1) = 1580 : Y(32, 2) = 366.2 : Y(32, 3) = -1
        Y(32, 4) = 50
        Y(33, 0) = 0.5 : Y(33, 1) = 1670 : Y(33, 2) = 366.2 : Y(33, 3) = -1
        Y(33, 4) = 50
        Y(34, 0) = 0.5 : Y(34, 1) = 1760 : Y(34, 2) = 366.2 : Y(34, 3) = -1
        Y(34, 4) = 50
        Y(35, 0) = 0.5 : Y(35, 1) = 1000 : Y(35, 2) = 405.4 : Y(35, 3) = 1850
        Y(35, 4) = -1
        Y(36, 0) = 0.5 : Y(36, 1) = 1000 : Y(36, 2) = 2400.4 : Y(36, 3) = 1070
        Y(36, 4) = 2355.2
        Y(37, 0) = 0.5 : Y(37, 1) = 1000 : Y(37, 2) = 2219.4 : Y(37, 3) = 1070
        Y(37, 4) = 2174.2
        Y(38, 0) = 0.5 : Y(38, 1) = 1380 : Y(38, 2) = 366.2 : Y(38, 3) = 1440
        Y(38, 4) = 321
        Y(39, 0) = 0.5 : Y(39, 1) = 1070 : Y(39, 2) = 1993.4 : Y(39, 3) = -1
        Y(39, 4) = 1451
        Y(40, 0) = -9 : Y(40, 1) = -9 : Y(40, 2) = -9 : Y(40, 3) = -9
        Y(40, 4) = -9

        K = -1
2000:   K = K + 1
        If Y(K, 0) = -9 Then GoTo 2100
        罫線印刷(Y(K, 0), Y(K, 1), Y(K, 2), Y(K, 3), Y(K, 4), e)
        GoTo 2000
2100:   For I = 1 To 50
            ' The viewpoint grid has rows 45.2 units high, counted down from y 2355. Rows 6, 11,
            ' 16 … 46 close a subject and get a thick rule that starts at x 50, across the
            ' subject-name column. The other rows get thin rules from x 130. Example: I = 11 draws
            ' at 2355 − 497.2 = 1857.8.
            KZS = 130 : GAMBAI = 0.5
            ' And binds tighter than Or, so this test reads I = 6 Or (I > 10 And (I − 6) Mod 5 =
            ' 0).
            If I = 6 Or I > 10 And (I - 6) Mod 5 = 0 Then
                GAMBAI = 3.2 : KZS = 50
            End If
            罫線印刷(GAMBAI, KZS, 2355 - 45.2 * I, 1000, , e) '罫線印刷（外罫線）
        Next
        ' The first ten rows of the right-hand 評定 area use the same 45.2 pitch. The two fixed
        ' rules that follow divide the 道徳 box into its three year rows.
        For I = 0 To 9
            罫線印刷(0.5, 1000, 2355 - 45.2 * I, 1850, , e) '罫線印刷（外罫線）
        Next
        罫線印刷(0.5, 1000, 1782.3159999999998, 1850, , e) '罫線印刷（外罫線）
        罫線印刷(0.5, 1000, 1616.432, 1850, , e) '罫線印刷（外罫線）

        ' Further right-hand rules fall on selected rows of the same grid. J is the y of row I.
        For I = 11 To 49
            J = 2355 - 45.2 * I
            If I = 21 Or I = 22 Or I = 29 Or I = 36 Or I = 44 _
            Or I = 43 Or I = 45 Then '罫線印刷（外罫線）
                罫線印刷(0.5, 1000, J, 1850, , e) '罫線印刷（外罫線）
            End If

            ' When 出荷中学名称 is "sollerex", rows 13–38 also get short ticks at x 1070–1090 and
            ' 1830–1850.
            If Menuu.出荷中学名称 = "sollerex" And I > 12 And I < 39 Then
                罫線印刷(0.5, 1070, J, 1090, , e) '罫線印刷（外罫線）
                罫線印刷(0.5, 1830, J, 1850, , e) '罫線印刷（外罫線）
            End If
            ' Rows 47 and 49 get rules only over 1000–1220 and 1580–1850, which leaves the middle
            ' of the box open.
            If I = 47 Or I = 49 Then '罫線印刷（外罫線）
                罫線印刷(0.5, 1000, J, 1220, , e) '罫線印刷（外罫線）
                罫線印刷(0.5, 1580, J, 1850, , e) '罫線印刷（外罫線）
            End If
            ' Rows 20 and 43 get a thick rule across the whole right-hand area.
            If I = 20 Or I = 43 Then '罫線印刷（外罫線）
                罫線印刷(3.2, 1000, J, 1850, , e) '罫線印刷（外罫線）
            End If
        Next
2200:
        For I = 1 To 45

            STR = "" : STR1 = "" : BAI = 0.96
            If I = 1 Then STR = "国語への関心・意欲・態度"
            If I = 2 Then STR = "話す・聞く能力"
            If I = 3 Then STR = "書く能力"
            If I = 4 Then STR = "読む能力"
            If I = 5 Then STR = "言語についての知識・理解・技能"
            If I = 7 Then STR = "社会的事象への関心・意欲・態度"
            If I = 8 Then STR = "社会的な思考・判断・表現"
            If I = 9 Then STR = "資料活用の技能"
            If I = 10 Then STR = "社会的事象についての知識・理解"
            If I = 12 Then STR = "数学への関心・意欲・態度"
            If I = 13 Then STR = "数学的な見方や考え方"
            If I = 14 Then STR = "数学的な技能"
            If I = 15 Then STR = "数量や図形などについての知識・理解"
            If I = 17 Then STR = "自然事象への関心・意欲・態度"
            If I = 18 Then STR = "科学的な思考・表現"
            If I = 19 Then STR = "観察・実験の技能"
            If I = 20 Then STR = "自然事象についての知識・理解"
            If I = 22 Then STR = "音楽への関心・意欲・態度"
            If I = 23 Then STR = "音楽表現の創意工夫"
            If I = 24 Then STR = "音楽表現の技能"
            If I = 25 Then STR = "鑑賞の能力"
            If I = 27 Then STR = "美術への関心・意欲・態度"
            If I = 28 Then STR = "発想や構想の能力"
            If I = 29 Then STR = "創造的な技能"
            If I = 30 Then STR = "鑑賞の能力"
            If I = 32 Then STR = "運動や健康・安全への関心・意欲・態度"
            If I = 33 Then STR = "運動や健康・安全についての思考・判断"
            If I = 34 Then STR = "運動の技能"
            If I = 35 Then STR = "運動や健康・安全についての知識・理解"
            If I = 37 Then STR = "生活や技術への関心・意欲・態度 "
            If I = 38 Then STR = "生活を工夫し創造する能力 "
            If I = 39 Then STR = "生活の技能"
            If I = 40 Then STR = "生活や技術についての知識・理解"
            If I = 42 Then STR = "コミュニケーションへの関心・意欲・態度"
            If I = 43 Then STR = "外国語表現の能力"
            If I = 44 Then STR = "外国語理解の能力"
            If I = 45 Then STR = "言語や文化についての知識・理解"
            ' BAI 0.98 slightly narrows the glyphs without changing their advance, so the label
            ' still spans the same width.
            If STR <> "" And 印刷外枠2CHB.Checked Then
                BAI = 0.98
                Call PKAN(0, STR, 150, 2355 - 45.2 * (I - 0.5), 30, BAI, 500, e) '
            End If
        Next


        ' Same index guard as on the enrolment path.
        If KNN < 1 Or KNN > 1000 Then
            KNN = 1 : ENDP = 1
        End If

        ' Year-1 data on the front. It prints whether or not the frame was drawn.
        If (印刷１年表CHB.Checked) Then '表面　１年

            ZS = 0
            If (印刷生徒名CHB.Checked) Then '生徒名
                Call PKAN(0.5, X(KNN, 2), 495, 2632, 40, 1.1, 330, e) '生徒名
                ST = 学校名称TB.Text
                JJ = ST.Length
                If JJ <= 8 Then
                    Call PKAN(0.5, 学校名称TB.Text, 1138, 2632, 40, 1, 330, e) '生徒名
                Else
                    II = ST.IndexOf("市立")
                    If II > 0 Then
                        Call PKAN(0, Mid(ST, 1, II + 2), 958, 2659, 40, 1, 330, e) '生徒名
                        Call PKAN(0, "　" + Mid(ST, II + 3, 100), 958, 2605, 40, 1, 330, e) '生徒名
                    End If
                End If

                Call PKAN(0.5, X(KNN, 4), 1600, 2633, 33, 1, 80, e) '整理番号
                Call PKAN(0.5, X(KNN, 5), 1600, 2578, 33, 1, 80, e) '整理番号
            End If
            For I = 1 To 46
                If I = 6 Or I > 6 And I Mod 5 = 1 Then GoTo 50
                Call PKAN(0.5, X(KNN, 101 + I), 750, 2355 - 45.2 * (I - 0.5), 33, 1, 70, e) '
50:         Next
            ' The 評定 values come from fields 101, 107, 112, … 142, one per subject. The first five
            ' go on the table's first band at x 1070 + 156·(I − 0.5). The last four move 780 to
            ' the left and 180.8 down to the second band. For example, I = 7 lands at x 1304, y
            ' 2151.6.
            XS = 101
            For I = 1 To 9
                SX = 1070 + 156 * (I - 0.5) : SY = 2332.4
                If I >= 6 Then SX = SX - 780 : SY = SY - 180.8

                Call PKAN(0.5, X(KNN, XS), SX, SY, 33, 1, 70, e) '
                If I = 1 Then XS = XS + 6 Else XS = XS + 5
            Next
            ' There are three 特別活動 marks per year, fields 410–412 for year 1 at x 1625. They sit
            ' on grid rows 46, 48 and 50, which is y 275.8, 185.4 and 95, level with 学級活動, 生徒会活動
            ' and 学校行事.
            For I = 1 To 3
                XS = 410 + (I - 1)
                SX = 1625 : SY = 2355 - 45.2 * (46 + 2 * (I - 1))
                Call PKAN(0.5, X(KNN, XS), SX, SY, 35, 1, 70, e) '
            Next
        End If
        If (印刷２年表CHB.Checked) Then '表面　2年
            If (印刷生徒名CHB.Checked) Then '生徒名
                Call PKAN(0.5, X(KNN, 6), 1700, 2633, 33, 1, 80, e) '整理番号
                Call PKAN(0.5, X(KNN, 7), 1700, 2578, 33, 1, 80, e) '整理番号
            End If
            For I = 1 To 46
                If I = 6 Or I > 6 And I Mod 5 = 1 Then GoTo 60
                Call PKAN(0.5, X(KNN, 201 + I), 850, 2355 - 45.2 * (I - 0.5), 33, 1, 70, e) '
60:         Next
            XS = 201
            For I = 1 To 9
                SX = 1070 + 156 * (I - 0.5) : SY = 2287.2
                If I >= 6 Then SX = SX - 780 : SY = SY - 180.8
                Call PKAN(0.5, X(KNN, XS), SX, SY, 33, 1, 70, e) '
                If I = 1 Then XS = XS + 6 Else XS = XS + 5
            Next
            For I = 1 To 3
                XS = 413 + (I - 1)
                SX = 1715 : SY = 2355 - 45.2 * (46 + 2 * (I - 1))
                Call PKAN(0.5, X(KNN, XS), SX, SY, 35, 1, 70, e) '
            Next
        End If
        If (印刷３年表CHB.Checked) Then '表面　3年
            If (印刷生徒名CHB.Checked) Then '生徒名
                Call PKAN(0.5, X(KNN, 8), 1800, 2633, 33, 1, 80, e) '整理番号
                Call PKAN(0.5, X(KNN, 9), 1800, 2578, 33, 1, 80, e) '整理番号
            End If
            For I = 1 To 46
                If I = 6 Or I > 6 And I Mod 5 = 1 Then GoTo 70
                Call PKAN(0.5, X(KNN, 301 + I), 950, 2355 - 45.2 * (I - 0.5), 33, 1, 70, e) '
70:         Next
            XS = 301
            For I = 1 To 9
                SX = 1070 + 156 * (I - 0.5) : SY = 2242
                If I >= 6 Then SX = SX - 780 : SY = SY - 180.8
                Call PKAN(0.5, X(KNN, XS), SX, SY, 33, 1, 70, e) '
                If I = 1 Then XS = XS + 6 Else XS = XS + 5
            Next
            For I = 1 To 3
                XS = 416 + (I - 1)
                SX = 1805 : SY = 2355 - 45.2 * (46 + 2 * (I - 1))
                Call PKAN(0.5, X(KNN, XS), SX, SY, 35, 1, 70, e) '
            Next
        End If


        ' Free-text boxes of the front, with the same columns as Z1. Rows 0–2, 6–8 and 9–11 hold
        ' fields 401–409: the three columns starting at x 1075, 1275 and 1470/1475 for years 1, 2
        ' and 3. Rows 3–5 are fields 95–97 at x 1224 in the 特別活動 box. Rows 12–14 are the 道徳 text
        ' of each year, fields 398–400.
        Dim Z2(,) As Integer = New Integer(14, 7) {}
        Z2(0, 0) = 401 : Z2(0, 1) = 8 : Z2(0, 2) = 10 : Z2(0, 3) = 1075
        Z2(0, 4) = 1333 : Z2(0, 5) = 7 : Z2(0, 6) = 23
        Z2(0, 7) = 45
        Z2(1, 0) = 402 : Z2(1, 1) = 7 : Z2(1, 2) = 10 : Z2(1, 3) = 1275
        Z2(1, 4) = 1333 : Z2(1, 5) = 7 : Z2(1, 6) = 25
        Z2(1, 7) = 45
        Z2(2, 0) = 403 : Z2(2, 1) = 15 : Z2(2, 2) = 10 : Z2(2, 3) = 1475
        Z2(2, 4) = 1333 : Z2(2, 5) = 7 : Z2(2, 6) = 24
        Z2(2, 7) = 45
        Z2(3, 0) = 95 : Z2(3, 1) = 15 : Z2(3, 2) = 4 : Z2(3, 3) = 1224
        Z2(3, 4) = 298 : Z2(3, 5) = 7 : Z2(3, 6) = 23
        Z2(3, 7) = 40
        Z2(4, 0) = 96 : Z2(4, 1) = 15 : Z2(4, 2) = 4 : Z2(4, 3) = 1224
        Z2(4, 4) = 208 : Z2(4, 5) = 7 : Z2(4, 6) = 23
        Z2(4, 7) = 40
        Z2(5, 0) = 97 : Z2(5, 1) = 15 : Z2(5, 2) = 4 : Z2(5, 3) = 1224
        Z2(5, 4) = 118 : Z2(5, 5) = 7 : Z2(5, 6) = 23
        Z2(5, 7) = 40
        Z2(6, 0) = 404 : Z2(6, 1) = 8 : Z2(6, 2) = 10 : Z2(6, 3) = 1075
        Z2(6, 4) = 1016 : Z2(6, 5) = 7 : Z2(6, 6) = 23
        Z2(6, 7) = 45
        Z2(7, 0) = 405 : Z2(7, 1) = 7 : Z2(7, 2) = 10 : Z2(7, 3) = 1275
        Z2(7, 4) = 1016 : Z2(7, 5) = 7 : Z2(7, 6) = 25
        Z2(7, 7) = 45
        Z2(8, 0) = 406 : Z2(8, 1) = 15 : Z2(8, 2) = 10 : Z2(8, 3) = 1470
        Z2(8, 4) = 1016 : Z2(8, 5) = 7 : Z2(8, 6) = 24
        Z2(8, 7) = 45
        Z2(9, 0) = 407 : Z2(9, 1) = 8 : Z2(9, 2) = 10 : Z2(9, 3) = 1075
        Z2(9, 4) = 700 : Z2(9, 5) = 7 : Z2(9, 6) = 23
        Z2(9, 7) = 45
        Z2(10, 0) = 408 : Z2(10, 1) = 7 : Z2(10, 2) = 10 : Z2(10, 3) = 1275
        Z2(10, 4) = 700 : Z2(10, 5) = 7 : Z2(10, 6) = 25
        Z2(10, 7) = 45
        Z2(11, 0) = 409 : Z2(11, 1) = 15 : Z2(11, 2) = 10 : Z2(11, 3) = 1470
        Z2(11, 4) = 700 : Z2(11, 5) = 7 : Z2(11, 6) = 24
        Z2(11, 7) = 45
        Z2(12, 0) = 398 : Z2(12, 1) = 30 : Z2(12, 2) = 6 : Z2(12, 3) = 1080
        Z2(12, 4) = 1926 : Z2(12, 5) = 7 : Z2(12, 6) = 25
        Z2(12, 7) = 27
        Z2(13, 0) = 399 : Z2(13, 1) = 30 : Z2(13, 2) = 6 : Z2(13, 3) = 1080
        Z2(13, 4) = 1760 : Z2(13, 5) = 7 : Z2(13, 6) = 25
        Z2(13, 7) = 27
        Z2(14, 0) = 400 : Z2(14, 1) = 30 : Z2(14, 2) = 6 : Z2(14, 3) = 1080
        Z2(14, 4) = 1595 : Z2(14, 5) = 7 : Z2(14, 6) = 25
        Z2(14, 7) = 27

        K = -1
2550:
        K = K + 1
        ' A skipped row jumps back to 2550. The year-3 rows jump to 2750, which also just moves on
        ' unless K has reached 14. Rows 3–5 follow the year-1 checkbox.
        If 印刷１年表CHB.Checked = False _
            And (K >= 0 And K <= 5) Then GoTo 2550
        If 印刷２年表CHB.Checked = False _
         And (K >= 6 And K <= 8) Then GoTo 2550
        If 印刷３年表CHB.Checked = False _
         And (K >= 9 And K <= 11) Then GoTo 2750

        ' The 道徳 rows 12–14 follow the year checkboxes one to one.
        If 印刷１年表CHB.Checked = False And K = 12 Then GoTo 2550
        If 印刷２年表CHB.Checked = False And K = 13 Then GoTo 2550
        If 印刷３年表CHB.Checked = False And K = 14 Then GoTo 2750

        ' The CR handling and empty-field rule are the same as in the enrolment loop.
        STR = X(KNN, Z2(K, 0)) + vbCr
        If X(KNN, Z2(K, 0)) = "" Then GoTo 2750

        If Asc(STR.Substring(0, 1)) = 13 Then STR = " " + STR
        JJ2 = CInt(STR.Length)
        ' When 出荷中学名称 is "sollerex", line limits shrink: by four for rows 0–2 and 6–14, and by one
        ' for rows 3–5. Otherwise rows 0–11 keep their line count but their spacing shrinks by 15
        ' (45 to 30, 40 to 25). Z2 is rebuilt on each call, so these changes never build up across
        ' pages.
        If Menuu.出荷中学名称 = "sollerex" Then
            If K <= 2 Or K >= 6 Then
                Z2(K, 2) = Z2(K, 2) - 4
            Else
                Z2(K, 2) = Z2(K, 2) - 1
            End If
        End If

        If Menuu.出荷中学名称 <> "sollerex" Then
            If K <= 11 Then Z2(K, 7) = Z2(K, 7) - 15
        End If

        If K = 2 Then
            If Mid(X(KNN, 545), 1, 1) <> "7" And Mid(X(KNN, 545), 1, 1) <> "8" Then X(KNN, 545) = "7" + Mid(X(KNN, 545), 2, 1)
            If Mid(X(KNN, 545), 1, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 13 : Z2(K, 2) = 9
                Z2(K, 6) = 27 : Z2(K, 7) = 45
            End If
            If Mid(X(KNN, 545), 1, 1) = "8" And Menuu.出荷中学名称 <> "sollerex" Then
                Z2(K, 2) = 10 : Z2(K, 7) = 31
                Z2(K, 4) = Z2(K, 4) + 4
            End If
        End If
        If K = 8 Then
            If Mid(X(KNN, 546), 1, 1) <> "7" And Mid(X(KNN, 546), 1, 1) <> "8" Then X(KNN, 546) = "7" + Mid(X(KNN, 546), 2, 1)
            If Mid(X(KNN, 546), 1, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 13 : Z2(K, 2) = 9
                Z2(K, 6) = 27 : Z2(K, 7) = 45
            End If
            If Mid(X(KNN, 546), 1, 1) = "8" And Menuu.出荷中学名称 <> "sollerex" Then
                Z2(K, 2) = 10 : Z2(K, 7) = 31
                Z2(K, 4) = Z2(K, 4) + 4
            End If
        End If
        If K = 11 Then
            If Mid(X(KNN, 547), 1, 1) <> "7" And Mid(X(KNN, 547), 1, 1) <> "8" Then X(KNN, 547) = "7" + Mid(X(KNN, 547), 2, 1)
            If Mid(X(KNN, 547), 1, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 13 : Z2(K, 2) = 9
                Z2(K, 6) = 27 : Z2(K, 7) = 45
            End If
            If Mid(X(KNN, 547), 1, 1) = "8" And Menuu.出荷中学名称 <> "sollerex" Then
                Z2(K, 2) = 10 : Z2(K, 7) = 31
                Z2(K, 4) = Z2(K, 4) + 4
            End If
        End If
        If K = 12 Then
            If Mid(X(KNN, 545), 2, 1) <> "7" And Mid(X(KNN, 545), 2, 1) <> "8" Then X(KNN, 545) = Mid(X(KNN, 545), 1, 1) + "8"
            If Mid(X(KNN, 545), 2, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 27 : Z2(K, 2) = 5
                Z2(K, 6) = 28 : Z2(K, 7) = 32
            End If
        End If
        If K = 13 Then
            If Mid(X(KNN, 546), 2, 1) <> "7" And Mid(X(KNN, 546), 2, 1) <> "8" Then X(KNN, 546) = Mid(X(KNN, 546), 1, 1) + "8"
            If Mid(X(KNN, 546), 2, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 27 : Z2(K, 2) = 5
                Z2(K, 6) = 28 : Z2(K, 7) = 32
            End If
        End If
        If K = 14 Then
            If Mid(X(KNN, 547), 2, 1) <> "7" And Mid(X(KNN, 547), 2, 1) <> "8" Then X(KNN, 547) = Mid(X(KNN, 547), 1, 1) + "8"
            If Mid(X(KNN, 547), 2, 1) = "8" Then
                Z2(K, 5) = 8 : Z2(K, 1) = 27 : Z2(K, 2) = 5
                Z2(K, 6) = 28 : Z2(K, 7) = 32
            End If
        End If
        ' The line breaking and per-character drawing are the same as in the enrolment loop,
        ' driven by Z2 instead.
        L = 0 : SW = 0 : Y2 = 0 : SW = 0
2600:   X1 = 0 : Y1 = 0
        For J2 = L To JJ2 - 1
            If Asc(STR.Substring(J2, 1)) = 13 Then
                Y1 = J2 : Y2 = J2 + 2 : Exit For
            ElseIf Asc(STR.Substring(J2, 1)) > 0 Then
                X1 = X1 + 0.5
            Else
                X1 = X1 + 1
            End If
            If X1 > Z2(K, 1) Then Y1 = J2 : Y2 = J2 : Exit For
        Next
        If Y1 = 0 Then Y1 = JJ2 - 1 : Y2 = Y1
        APF2 = New System.Drawing.Font("ＭＳ 明朝", Z2(K, 5), Drawing.FontStyle.Regular)
        WIDTH1 = Z2(K, 6) / H254
        SW = SW + 1
        X1 = Z2(K, 3) / H254
        ' The same formula as the enrolment loop: line SW is placed (SW − 1) × Z2(K,7) below the
        ' first line.
        YP = (I2800 - (Z2(K, 4) - (SW - 1) * Z2(K, 7))) * BAIRITU / B254 - 5.5 - 1 - L300
        For I = L To Y1 - 1
            STR1 = STR.Substring(I, 1)
            e.Graphics.DrawString(STR1, APF2, Brushes.Black, X1 + MAGX, YP + MAGY)
            If Asc(STR1) > 0 Then

                X1 = X1 + WIDTH1 / 2
            Else
                X1 = X1 + WIDTH1
            End If
        Next
        If Y2 >= JJ2 - 1 Or SW >= Z2(K, 2) Then GoTo 2700
        L = Y2
        APF2.Dispose()
        GoTo 2600
2700:
        APF2.Dispose()
2750:
        ' After row 14, control goes to the page-end logic.
        If K >= 14 Then GoTo 800
        GoTo 2550


900:    I2800 = 2615 - Val(上下TB3.Text) * 10
        ' Back page. Its baseline starts from 2615 and it has its own offset boxes; MAGX starts at
        ' −82 rather than −29.
        MAGX = -82 + (Val(左右TB3.Text) * 10 / H254)

        ' The back's frame is drawn only when 印刷外枠3CHB is checked. The pupil data after it prints
        ' either way.
        If (印刷外枠3CHB.Checked) Then '2015/11/8 ADD
            ' The label table has the same layout and "-9" sentinel as the enrolment frame, but
            ' column 2 here holds a size code.
            ReDim Z(66, 4)
            Z(0, 0) = 85 : Z(0, 1) = 2493 : Z(0, 2) = 1 : Z(0, 3) = 135
            Z(0, 4) = "生徒氏名"
            Z(1, 0) = 590 : Z(1, 1) = 2375 : Z(1, 2) = 1 : Z(1, 3) = 720
            Z(1, 4) = "行動の記録"

            Z(2, 0) = 90 : Z(2, 1) = 2333 : Z(2, 2) = 3 : Z(2, 3) = 45
            Z(2, 4) = "項目"

            Z(3, 0) = 52 : Z(3, 1) = 2277 : Z(3, 2) = 3 : Z(3, 3) = 45
            Z(3, 4) = "学年"

            Z(4, 0) = 85 : Z(4, 1) = 2225 : Z(4, 2) = 0 : Z(4, 3) = 40
            Z(4, 4) = "1"
            Z(5, 0) = 85 : Z(5, 1) = 2155 : Z(5, 2) = 0 : Z(5, 3) = 40
            Z(5, 4) = "2"
            Z(6, 0) = 85 : Z(6, 1) = 2085 : Z(6, 2) = 0 : Z(6, 3) = 40
            Z(6, 4) = "3"

            Z(7, 0) = 160 : Z(7, 1) = 2325 : Z(7, 2) = 2 : Z(7, 3) = 115
            Z(7, 4) = "基本的な"
            Z(8, 0) = 160 : Z(8, 1) = 2285 : Z(8, 2) = 2 : Z(8, 3) = 115
            Z(8, 4) = "生活習慣"
            Z(9, 0) = 310 : Z(9, 1) = 2325 : Z(9, 2) = 2 : Z(9, 3) = 120
            Z(9, 4) = "健康・体"
            Z(10, 0) = 310 : Z(10, 1) = 2285 : Z(10, 2) = 2 : Z(10, 3) = 120
            Z(10, 4) = "力の向上"
            Z(11, 0) = 485 : Z(11, 1) = 2325 : Z(11, 2) = 2 : Z(11, 3) = 80
            Z(11, 4) = "自主・"
            Z(12, 0) = 485 : Z(12, 1) = 2285 : Z(12, 2) = 2 : Z(12, 3) = 80
            Z(12, 4) = "自律　"
            Z(13, 0) = 640 : Z(13, 1) = 2305 : Z(13, 2) = 2 : Z(13, 3) = 80
            Z(13, 4) = "責任感"
            Z(14, 0) = 800 : Z(14, 1) = 2325 : Z(14, 2) = 2 : Z(14, 3) = 80
            Z(14, 4) = "創意"
            Z(15, 0) = 800 : Z(15, 1) = 2285 : Z(15, 2) = 2 : Z(15, 3) = 80
            Z(15, 4) = "工夫"
            Z(16, 0) = 935 : Z(16, 1) = 2325 : Z(16, 2) = 2 : Z(16, 3) = 115
            Z(16, 4) = "思いやり"
            Z(17, 0) = 935 : Z(17, 1) = 2285 : Z(17, 2) = 3 : Z(17, 3) = 120
            Z(17, 4) = " ・協力 "
            Z(18, 0) = 1082 : Z(18, 1) = 2325 : Z(18, 2) = 2 : Z(18, 3) = 140
            Z(18, 4) = "生命尊重・"
            Z(19, 0) = 1082 : Z(19, 1) = 2285 : Z(19, 2) = 2 : Z(19, 3) = 140
            Z(19, 4) = "自然愛護　"
            Z(20, 0) = 1260 : Z(20, 1) = 2325 : Z(20, 2) = 2 : Z(20, 3) = 80
            Z(20, 4) = "勤労・"
            Z(21, 0) = 1260 : Z(21, 1) = 2285 : Z(21, 2) = 2 : Z(21, 3) = 80
            Z(21, 4) = "奉仕　"
            Z(22, 0) = 1420 : Z(22, 1) = 2325 : Z(22, 2) = 2 : Z(22, 3) = 80
            Z(22, 4) = "公正・"
            Z(23, 0) = 1420 : Z(23, 1) = 2285 : Z(23, 2) = 2 : Z(23, 3) = 80
            Z(23, 4) = "公平　"
            Z(24, 0) = 1560 : Z(24, 1) = 2325 : Z(24, 2) = 2 : Z(24, 3) = 115
            Z(24, 4) = "公共心・"
            Z(25, 0) = 1560 : Z(25, 1) = 2285 : Z(25, 2) = 2 : Z(25, 3) = 115
            Z(25, 4) = "公徳心　"
            Z(26, 0) = 315 : Z(26, 1) = 2015 : Z(26, 2) = 1 : Z(26, 3) = 1200
            Z(26, 4) = "総合所見及び指導上参考となる諸事項"
            Z(27, 0) = 58 : Z(27, 1) = 1545 : Z(27, 2) = 1 : Z(27, 3) = 40
            Z(27, 4) = "第"
            Z(28, 0) = 67 : Z(28, 1) = 1440 : Z(28, 2) = 1 : Z(28, 3) = 40
            Z(28, 4) = "1"
            Z(29, 0) = 58 : Z(29, 1) = 1335 : Z(29, 2) = 1 : Z(29, 3) = 40
            Z(29, 4) = "学"
            Z(30, 0) = 58 : Z(30, 1) = 1230 : Z(30, 2) = 1 : Z(30, 3) = 40
            Z(30, 4) = "年"
            Z(31, 0) = 658 : Z(31, 1) = 1545 : Z(31, 2) = 1 : Z(31, 3) = 40
            Z(31, 4) = "第"
            Z(32, 0) = 667 : Z(32, 1) = 1440 : Z(32, 2) = 1 : Z(32, 3) = 40
            Z(32, 4) = "2"
            Z(33, 0) = 658 : Z(33, 1) = 1335 : Z(33, 2) = 1 : Z(33, 3) = 40
            Z(33, 4) = "学"
            Z(34, 0) = 658 : Z(34, 1) = 1230 : Z(34, 2) = 1 : Z(34, 3) = 40
            Z(34, 4) = "年"
            Z(35, 0) = 1263 : Z(35, 1) = 1545 : Z(35, 2) = 1 : Z(35, 3) = 40
            Z(35, 4) = "第"
            Z(36, 0) = 1272 : Z(36, 1) = 1440 : Z(36, 2) = 1 : Z(36, 3) = 40
            Z(36, 4) = "3"
            Z(37, 0) = 1263 : Z(37, 1) = 1335 : Z(37, 2) = 1 : Z(37, 3) = 40
            Z(37, 4) = "学"
            Z(38, 0) = 1263 : Z(38, 1) = 1230 : Z(38, 2) = 1 : Z(38, 3) = 40
            Z(38, 4) = "年"
            Z(39, 0) = 790 : Z(39, 1) = 747 : Z(39, 2) = 1 : Z(39, 3) = 320
            Z(39, 4) = "出欠の記録"
            Z(40, 0) = 110 : Z(40, 1) = 700 : Z(40, 2) = 3 : Z(40, 3) = 50
            Z(40, 4) = "区分"
            Z(41, 0) = 56 : Z(41, 1) = 620 : Z(41, 2) = 3 : Z(41, 3) = 50
            Z(41, 4) = "学年"
            Z(42, 0) = 190 : Z(42, 1) = 660 : Z(42, 2) = 1 : Z(42, 3) = 130
            Z(42, 4) = "授業日数"
            Z(43, 0) = 365 : Z(43, 1) = 690 : Z(43, 2) = 1 : Z(43, 3) = 140
            Z(43, 4) = "出席停止"
            Z(44, 0) = 365 : Z(44, 1) = 660 : Z(44, 2) = 1 : Z(44, 3) = 140
            Z(44, 4) = "・忌引等"
            Z(45, 0) = 365 : Z(45, 1) = 630 : Z(45, 2) = 1 : Z(45, 3) = 140
            Z(45, 4) = "の日数　"
            Z(46, 0) = 536 : Z(46, 1) = 690 : Z(46, 2) = 1 : Z(46, 3) = 150
            Z(46, 4) = "出席しなけ"
            Z(47, 0) = 536 : Z(47, 1) = 660 : Z(47, 2) = 1 : Z(47, 3) = 150
            Z(47, 4) = "ればならな"
            Z(48, 0) = 536 : Z(48, 1) = 630 : Z(48, 2) = 1 : Z(48, 3) = 150
            Z(48, 4) = "い日数　　"
            Z(49, 0) = 728 : Z(49, 1) = 660 : Z(49, 2) = 1 : Z(49, 3) = 130
            Z(49, 4) = "欠席日数"
            Z(50, 0) = 910 : Z(50, 1) = 660 : Z(50, 2) = 1 : Z(50, 3) = 130
            Z(50, 4) = "出席日数"
            Z(51, 0) = 1095 : Z(51, 1) = 660 : Z(51, 2) = 1 : Z(51, 3) = 60
            Z(51, 4) = "備考"
            Z(52, 0) = 96 : Z(52, 1) = 550 : Z(52, 2) = 0 : Z(52, 3) = 40
            Z(52, 4) = "1"
            Z(53, 0) = 96 : Z(53, 1) = 450 : Z(53, 2) = 0 : Z(53, 3) = 40
            Z(53, 4) = "2"
            Z(54, 0) = 96 : Z(54, 1) = 350 : Z(54, 2) = 0 : Z(54, 3) = 40
            Z(54, 4) = "3"
            Z(55, 0) = 1200 : Z(55, 1) = 690 : Z(55, 2) = 3 : Z(55, 3) = 630
            Z(55, 4) = "1. 出席停止、忌引等の特記事項　2. 欠席の主な事由"
            Z(56, 0) = 1200 : Z(56, 1) = 660 : Z(56, 2) = 3 : Z(56, 3) = 630
            Z(56, 4) = "3. 遅刻、早退等の状況　4. 転入学生徒の前在学校に"
            Z(57, 0) = 1200 : Z(57, 1) = 630 : Z(57, 2) = 3 : Z(57, 3) = 630
            Z(57, 4) = "おける出欠概要など　　　　　　　　　　　　　　　"
            Z(58, 0) = 50 : Z(58, 1) = 265 : Z(58, 2) = 3 : Z(58, 3) = 1800
            Z(58, 4) = "（注）「総合所見及び指導上参考となる諸事項」の欄には、以下のような事項などを記録する。　　　　　　　　　　　　　　　　　　　"
            Z(59, 0) = 50 : Z(59, 1) = 226 : Z(59, 2) = 3 : Z(59, 3) = 1800
            Z(59, 4) = "　　　①各教科や総合的な学習の時間に関する所見　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Z(60, 0) = 50 : Z(60, 1) = 187 : Z(60, 2) = 3 : Z(60, 3) = 1800
            Z(60, 4) = "　　　②特別活動に関する事実及び所見　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Z(61, 0) = 50 : Z(61, 1) = 148 : Z(61, 2) = 3 : Z(61, 3) = 1800
            Z(61, 4) = "　　　③行動に関する所見　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Z(62, 0) = 50 : Z(62, 1) = 109 : Z(62, 2) = 3 : Z(62, 3) = 1800
            Z(62, 4) = "　　　④進路指導に関する記録　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Z(63, 0) = 50 : Z(63, 1) = 70 : Z(63, 2) = 3 : Z(63, 3) = 1800
            Z(63, 4) = "　　　⑤生徒の特徴・特技、部活動、学校内外におけるボランティア活動など社会奉仕体験活動、表彰を受けた行為や活動、学力について"
            Z(64, 0) = 50 : Z(64, 1) = 31 : Z(64, 2) = 3 : Z(64, 3) = 1800
            Z(64, 4) = "　　　　標準化された検査の結果など指導上参考となる諸事項　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            Z(65, 0) = 50 : Z(65, 1) = -8 : Z(65, 2) = 3 : Z(65, 3) = 1800
            Z(65, 4) = "　　　⑥生徒の成長の状況にかかわる総合的な所見　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            Z(66, 0) = -9 : Z(66, 1) = -9 : Z(66, 2) = -9 : Z(66, 3) = -9
            Z(66, 4) = "-9"
            K = -1
3000:       K = K + 1

            If Z(K, 4) = "-9" Then GoTo 3100
            ' Size codes 1, 0, 2, 3 and 4 become 30, 32, 26, 24 and 25. Each result is two digits,
            ' so no later test in the chain can match it again.
            If Z(K, 2) = "1" Then Z(K, 2) = "30"
            If Z(K, 2) = "0" Then Z(K, 2) = "32"
            If Z(K, 2) = "2" Then Z(K, 2) = "26"
            If Z(K, 2) = "3" Then Z(K, 2) = "24"
            If Z(K, 2) = "4" Then Z(K, 2) = "25"
            II = 0
            固定文字印刷2(Z(K, 0), Z(K, 1), Z(K, 2), Z(K, 3), Z(K, 4), II, e) 'モジサイズ50

            GoTo 3000
3100:
            四角円印刷(3.2, 50, 2543, 700, 2443, , , e) '四角
            四角円印刷(3.2, 50, 2400, 1860, 300, , , e) '四角


            ReDim Y(39, 4)
            Y(0, 0) = 1 : Y(0, 1) = 260 : Y(0, 2) = 2443 : Y(0, 3) = -1 : Y(0, 4) = 2543
            Y(1, 0) = 2 : Y(1, 1) = 50 : Y(1, 2) = 2350 : Y(1, 3) = 1860 : Y(1, 4) = -1
            Y(2, 0) = 2 : Y(2, 1) = 50 : Y(2, 2) = 2350 : Y(2, 3) = 1860 : Y(2, 4) = -1
            Y(3, 0) = 1 : Y(3, 1) = 50 : Y(3, 2) = 2260 : Y(3, 3) = 1860 : Y(3, 4) = -1
            Y(4, 0) = 1 : Y(4, 1) = 50 : Y(4, 2) = 2190 : Y(4, 3) = 1860 : Y(4, 4) = -1
            Y(5, 0) = 1 : Y(5, 1) = 50 : Y(5, 2) = 2120 : Y(5, 3) = 1860 : Y(5, 4) = -1
            Y(6, 0) = 2 : Y(6, 1) = 50 : Y(6, 2) = 2050 : Y(6, 3) = 1860 : Y(6, 4) = -1
            Y(7, 0) = 2 : Y(7, 1) = 50 : Y(7, 2) = 2040 : Y(7, 3) = 1860 : Y(7, 4) = -1
            Y(8, 0) = 2 : Y(8, 1) = 50 : Y(8, 2) = 1990 : Y(8, 3) = 1860 : Y(8, 4) = -1
            Y(9, 0) = 2 : Y(9, 1) = 50 : Y(9, 2) = 783 : Y(9, 3) = 1860 : Y(9, 4) = -1
            Y(10, 0) = 2 : Y(10, 1) = 50 : Y(10, 2) = 773 : Y(10, 3) = 1860 : Y(10, 4) = -1
            Y(11, 0) = 2 : Y(11, 1) = 50 : Y(11, 2) = 720 : Y(11, 3) = 1860 : Y(11, 4) = -1
            Y(12, 0) = 1 : Y(12, 1) = 50 : Y(12, 2) = 600 : Y(12, 3) = 1860 : Y(12, 4) = -1
            Y(13, 0) = 1 : Y(13, 1) = 50 : Y(13, 2) = 500 : Y(13, 3) = 1860 : Y(13, 4) = -1
            Y(14, 0) = 1 : Y(14, 1) = 50 : Y(14, 2) = 400 : Y(14, 3) = 1860 : Y(14, 4) = -1
            Y(15, 0) = 1 : Y(15, 1) = 50 : Y(15, 2) = 2350 : Y(15, 3) = 145
            Y(15, 4) = 2260
            Y(16, 0) = 1 : Y(16, 1) = 145 : Y(16, 2) = 2350 : Y(16, 3) = -1
            Y(16, 4) = 2050
            Y(17, 0) = 1 : Y(17, 1) = 300 : Y(17, 2) = 2350 : Y(17, 3) = -1
            Y(17, 4) = 2050
            Y(18, 0) = 1 : Y(18, 1) = 455 : Y(18, 2) = 2350 : Y(18, 3) = -1
            Y(18, 4) = 2050
            Y(19, 0) = 1 : Y(19, 1) = 610 : Y(19, 2) = 2350 : Y(19, 3) = -1
            Y(19, 4) = 2050
            Y(20, 0) = 1 : Y(20, 1) = 765 : Y(20, 2) = 2350 : Y(20, 3) = -1
            Y(20, 4) = 2050
            Y(21, 0) = 1 : Y(21, 1) = 922 : Y(21, 2) = 2350 : Y(21, 3) = -1
            Y(21, 4) = 2050
            Y(22, 0) = 1 : Y(22, 1) = 1080 : Y(22, 2) = 2350 : Y(22, 3) = -1
            Y(22, 4) = 2050
            Y(23, 0) = 1 : Y(23, 1) = 1235 : Y(23, 2) = 2350 : Y(23, 3) = -1
            Y(23, 4) = 2050
            Y(24, 0) = 1 : Y(24, 1) = 1390 : Y(24, 2) = 2350 : Y(24, 3) = -1
            Y(24, 4) = 2050
            Y(25, 0) = 1 : Y(25, 1) = 1548 : Y(25, 2) = 2350 : Y(25, 3) = -1
            Y(25, 4) = 2050
            Y(26, 0) = 1 : Y(26, 1) = 1700 : Y(26, 2) = 2350 : Y(26, 3) = -1
            Y(26, 4) = 2050
            Y(27, 0) = 2 : Y(27, 1) = 110 : Y(27, 2) = 1990 : Y(27, 3) = -1
            Y(27, 4) = 783
            Y(28, 0) = 2 : Y(28, 1) = 650 : Y(28, 2) = 1990 : Y(28, 3) = -1
            Y(28, 4) = 783
            Y(29, 0) = 2 : Y(29, 1) = 710 : Y(29, 2) = 1990 : Y(29, 3) = -1
            Y(29, 4) = 783
            Y(30, 0) = 2 : Y(30, 1) = 1255 : Y(30, 2) = 1990 : Y(30, 3) = -1
            Y(30, 4) = 783
            Y(31, 0) = 2 : Y(31, 1) = 1315 : Y(31, 2) = 1990 : Y(31, 3) = -1
            Y(31, 4) = 783
            Y(32, 0) = 1 : Y(32, 1) = 50 : Y(32, 2) = 720 : Y(32, 3) = 170
            Y(32, 4) = 600
            Y(33, 0) = 1 : Y(33, 1) = 170 : Y(33, 2) = 720 : Y(33, 3) = -1
            Y(33, 4) = 300
            Y(34, 0) = 1 : Y(34, 1) = 350 : Y(34, 2) = 720 : Y(34, 3) = -1
            Y(34, 4) = 300
            Y(35, 0) = 1 : Y(35, 1) = 530 : Y(35, 2) = 720 : Y(35, 3) = -1
            Y(35, 4) = 300
            Y(36, 0) = 1 : Y(36, 1) = 710 : Y(36, 2) = 720 : Y(36, 3) = -1
            Y(36, 4) = 300
            Y(37, 0) = 1 : Y(37, 1) = 892 : Y(37, 2) = 720 : Y(37, 3) = -1
            Y(37, 4) = 300
            Y(38, 0) = 1 : Y(38, 1) = 1075 : Y(38, 2) = 720 : Y(38, 3) = -1
            Y(38, 4) = 300
            Y(39, 0) = -9 : Y(39, 1) = -9 : Y(39, 2) = -9 : Y(39, 3) = -9
            Y(39, 4) = -9
            K = -1
4000:       K = K + 1
            If Y(K, 0) = -9 Then GoTo 4100
            罫線印刷(Y(K, 0), Y(K, 1), Y(K, 2), Y(K, 3), Y(K, 4), e)
            GoTo 4000
4100:

            ' When 出荷中学名称 is "sollerex", 19 ticks 60.35 apart mark text lines at the edges of the
            ' three 所見 boxes. This matches the line pitch that setting gives the comment text
            ' below.
            If Menuu.出荷中学名称 = "sollerex" Then
                For I = 1 To 19
                    罫線印刷(1, 110, 1990 - (60.35 * I), 120, , e)
                    罫線印刷(1, 640, 1990 - (60.35 * I), 650, , e)
                    罫線印刷(1, 710, 1990 - (60.35 * I), 720, , e)
                    罫線印刷(1, 1245, 1990 - (60.35 * I), 1255, , e)
                    罫線印刷(1, 1315, 1990 - (60.35 * I), 1325, , e)
                    罫線印刷(1, 1850, 1990 - (60.35 * I), 1860, , e)
                Next
            End If


        End If

        ' Same index guard again, for the back page.
        If KNN < 1 Or KNN > 1000 Then
            KNN = 1 : ENDP = 1
        End If

        ' The pupil name is printed on the back only when both year 1's back and the name box are
        ' checked.
        If (印刷１年裏CHB.Checked And 印刷生徒名CHB.Checked) Then '裏面　１年
            Call PKAN(0.5, X(KNN, 2), 480, 2493, 35, 1.1, 360, e) '２年等生徒名
        End If

        For I = 0 To 9
            For J = 0 To 2
                If 印刷１年裏CHB.Checked = False And J = 0 Then
                    GoTo 7
                ElseIf 印刷２年裏CHB.Checked = False And J = 1 Then
                    GoTo 7
                ElseIf 印刷３年裏CHB.Checked = False And J = 2 Then
                    GoTo 7
                End If
                XS = 223 + 155 * I : YS = 2225 - 70 * J
                Call PKAN(0.5, X(KNN, 419 + I + 10 * J), XS, YS, 32, 1, 100, e) '
7:          Next
        Next
        ' There are five attendance counts per year, from field 467 + I + 6·J at x 260 + 180·I, y
        ' 550 − 100·J. The stride of 6 leaves the sixth field of each year (472, 478, 484) for the
        ' remark printed at x 1095 below.
        For I = 0 To 4
            For J = 0 To 2
                If 印刷１年裏CHB.Checked = False And J = 0 Then
                    GoTo 1003
                ElseIf 印刷２年裏CHB.Checked = False And J = 1 Then
                    GoTo 1003
                ElseIf 印刷３年裏CHB.Checked = False And J = 2 Then
                    GoTo 1003
                End If

                Call PKAN(0.5, X(KNN, 467 + I + 6 * J), 260 + 180 * I, 550 - 100 * J, 32, 1, 100, e) '
1003:       Next
        Next
        ' Each remark is left-aligned and fitted into 700 units on its year's row.
        If (印刷１年裏CHB.Checked) Then '裏面　１年
            Call PKAN(0, X(KNN, 472), 1095, 550, 28, 1, 700, e) '
        End If
        If (印刷２年裏CHB.Checked) Then '裏面  2年
            Call PKAN(0, X(KNN, 478), 1095, 450, 28, 1, 700, e) '
        End If
        If (印刷３年裏CHB.Checked) Then '裏面  3年
            Call PKAN(0, X(KNN, 484), 1095, 350, 28, 1, 700, e) '
        End If
        Dim Z4(,) As Single = New Single(2, 7) {}
        Z4(0, 0) = 449 : Z4(0, 1) = 21 : Z4(0, 2) = 39 : Z4(0, 3) = 125
        Z4(0, 4) = 1955 : Z4(0, 5) = 7 : Z4(0, 6) = 24
        Z4(0, 7) = 30.35
        Z4(1, 0) = 455 : Z4(1, 1) = 21 : Z4(1, 2) = 39 : Z4(1, 3) = 725
        Z4(1, 4) = 1955 : Z4(1, 5) = 7 : Z4(1, 6) = 24
        Z4(1, 7) = 30.35
        Z4(2, 0) = 461 : Z4(2, 1) = 21 : Z4(2, 2) = 39 : Z4(2, 3) = 1330
        Z4(2, 4) = 1955 : Z4(2, 5) = 7 : Z4(2, 6) = 24
        Z4(2, 7) = 30.35
        K = -1
4550:   K = K + 1
        If 印刷１年裏CHB.Checked = False And K = 0 Then
            GoTo 4550
        ElseIf 印刷２年裏CHB.Checked = False And K = 1 Then
            GoTo 4550
        ElseIf 印刷３年裏CHB.Checked = False And K = 2 Then
            GoTo 4750
        End If
        ' The CR handling and empty-field rule are the same as in the other free-text loops.
        STR = X(KNN, CInt(Z4(K, 0))) + vbCr
        If X(KNN, CInt(Z4(K, 0))) = "" Then GoTo 4750

        If Asc(STR.Substring(0, 1)) = 13 Then STR = " " + STR
        JJ2 = CInt(STR.Length)
        If Menuu.出荷中学名称 = "sollerex" Then
            Z4(K, 2) = Z4(K, 2) - 19
            Z4(K, 7) = Z4(K, 7) + 30
        End If

        If K = 0 Then
            If X(KNN, 548) <> "7" And X(KNN, 548) <> "8" And X(KNN, 548) <> "9" And X(KNN, 548) <> "10" Then X(KNN, 548) = "7"
            If Menuu.出荷中学名称 = "sollerex" Then
                If (X(KNN, 548) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19
                    Z4(K, 6) = 27 : Z4(K, 3) -= 5
                End If
                If (X(KNN, 548) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17
                    Z4(K, 6) = 30 : Z4(K, 3) -= 5
                End If
                If (X(KNN, 548) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15
                    Z4(K, 6) = 33
                End If
            End If
            If Menuu.出荷中学名称 <> "sollerex" Then
                If (X(KNN, 548) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19 : Z4(K, 2) = 36 : Z4(K, 3) -= 5
                    Z4(K, 6) = 27 : Z4(K, 7) = 33
                End If
                If (X(KNN, 548) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17 : Z4(K, 2) = 31 : Z4(K, 3) -= 5
                    Z4(K, 6) = 30 : Z4(K, 7) = 38
                End If
                If (X(KNN, 548) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15 : Z4(K, 2) = 28
                    Z4(K, 6) = 33 : Z4(K, 7) = 42
                End If
            End If
        End If
        If K = 1 Then
            If X(KNN, 549) <> "7" And X(KNN, 549) <> "8" And X(KNN, 549) <> "9" And X(KNN, 549) <> "10" Then X(KNN, 549) = "7"
            If Menuu.出荷中学名称 = "sollerex" Then
                If (X(KNN, 549) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19 : Z4(K, 6) = 27 : Z4(K, 3) -= 5
                End If
                If (X(KNN, 549) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17 : Z4(K, 6) = 30 : Z4(K, 3) -= 5
                End If
                If (X(KNN, 549) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15
                    Z4(K, 6) = 33
                End If
            End If
            If Menuu.出荷中学名称 <> "sollerex" Then
                If (X(KNN, 549) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19 : Z4(K, 2) = 36 : Z4(K, 3) -= 5
                    Z4(K, 6) = 27 : Z4(K, 7) = 33
                End If
                If (X(KNN, 549) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17 : Z4(K, 2) = 31 : Z4(K, 3) -= 5
                    Z4(K, 6) = 30 : Z4(K, 7) = 38
                End If
                If (X(KNN, 549) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15 : Z4(K, 2) = 28
                    Z4(K, 6) = 33 : Z4(K, 7) = 42
                End If
            End If
        End If
        If K = 2 Then
            If X(KNN, 550) <> "7" And X(KNN, 550) <> "8" And X(KNN, 550) <> "9" And X(KNN, 550) <> "10" Then X(KNN, 550) = "7"
            If Menuu.出荷中学名称 = "sollerex" Then
                If (X(KNN, 550) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19 : Z4(K, 6) = 27 : Z4(K, 3) -= 5

                End If
                If (X(KNN, 550) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17 : Z4(K, 6) = 30 : Z4(K, 3) -= 5

                End If
                If (X(KNN, 550) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15
                    Z4(K, 6) = 33

                End If
            End If
            If Menuu.出荷中学名称 <> "sollerex" Then
                If (X(KNN, 550) = "8") Then
                    Z4(K, 5) = 8 : Z4(K, 1) = 19 : Z4(K, 2) = 36 : Z4(K, 3) -= 5
                    Z4(K, 6) = 27 : Z4(K, 7) = 33
                End If
                If (X(KNN, 550) = "9") Then
                    Z4(K, 5) = 9 : Z4(K, 1) = 17 : Z4(K, 2) = 31 : Z4(K, 3) -= 5
                    Z4(K, 6) = 30 : Z4(K, 7) = 38
                End If
                If (X(KNN, 550) = "10") Then
                    Z4(K, 5) = 10 : Z4(K, 1) = 15 : Z4(K, 2) = 28
                    Z4(K, 6) = 33 : Z4(K, 7) = 42
                End If
            End If
        End If
        ' This uses the same line-breaking and drawing loop as Z1 and Z2.
        L = 0 : SW = 0 : Y2 = 0 : SW = 0
4600:   X1 = 0 : Y1 = 0
        For J2 = L To JJ2 - 1
            If Asc(STR.Substring(J2, 1)) = 13 Then
                Y1 = J2 : Y2 = J2 + 2 : Exit For
            ElseIf Asc(STR.Substring(J2, 1)) > 0 Then
                X1 = X1 + 0.5
            Else
                X1 = X1 + 1
            End If
            If X1 > Z4(K, 1) Then Y1 = J2 : Y2 = J2 : Exit For
        Next
        If Y1 = 0 Then Y1 = JJ2 - 1 : Y2 = Y1
        APF4 = New System.Drawing.Font("ＭＳ 明朝", Z4(K, 5), Drawing.FontStyle.Regular)
        WIDTH1 = Z4(K, 6) / H254
        SW = SW + 1
        X1 = Z4(K, 3) / H254
        YP = (I2800 - (Z4(K, 4) - (SW - 1) * Z4(K, 7))) * BAIRITU / B254 - 5.5 - 1 - L300
        For I = L To Y1 - 1
            STR1 = STR.Substring(I, 1)
            e.Graphics.DrawString(STR1, APF4, Brushes.Black, X1 + MAGX, YP + MAGY)
            If Asc(STR1) > 0 Then

                X1 = X1 + WIDTH1 / 2
            Else
                X1 = X1 + WIDTH1
            End If
        Next
        If Y2 >= JJ2 - 1 Or SW >= Z4(K, 2) Then GoTo 4700
        L = Y2
        APF4.Dispose()
        GoTo 4600
4700:
        APF4.Dispose()
4750:
        ' After the year-3 box, control reaches the page-end logic at label 800.
        If K >= 2 Then GoTo 800
        GoTo 4550
800:

        ' Page-end logic for a real print. KNN is advanced only here, and ENDP is set only for a
        ' preview or by the range guard. A real print therefore relies on both already holding the
        ' first and last pupil when printing starts.
        If KNN <= ENDP And SW2 = 0 Then
            ' On pupil ENDP the job ends here, before any page switch, unless a 表 page waits for
            ' its 裏 page.
            If KNN = ENDP And (印刷選択SW = 0 Or (画面SW <> 3 And H画面SW = 0)) Then
                e.HasMorePages = False '制御プロパティ印刷しおわったかどうCHB
                Exit Sub
            ElseIf 印刷選択SW = 1 And 画面SW = 3 Then
                H画面SW = 画面SW
                画面SW = 4
                e.HasMorePages = True '制御プロパティ印刷しおわったかどうCHB
                Exit Sub
            ElseIf H画面SW = 3 And 画面SW = 4 Then
                画面SW = 3
                ' After a back page, 画面SW returns to 3 for the next pupil's front. On pupil ENDP
                ' the job ends; otherwise control falls through and advances KNN. Example: KNN 5
                ' and ENDP 6 print front 5, back 5, front 6, back 6.
                H画面SW = 0
                If KNN = ENDP Then
                    e.HasMorePages = False '制御プロパティ印刷しおわったかどうCHB
                    H画面SW = 0
                    Exit Sub
                End If
            End If
            ' A single-layout job, or a finished back page, continues with the next pupil.
            e.HasMorePages = True '制御プロパティ印刷しおわったかどうCHB
            KNN = KNN + 1
        Else
            ' A preview, or a KNN already past ENDP, ends the job and clears H画面SW.
            e.HasMorePages = False '制御プロパティ印刷しおわったかどうCHB
            H画面SW = 0
        End If
    End Sub

    ''' <summary>
    ''' Draws I1 one character at a time in ＭＳ 明朝, fitted into MLEN layout units and capped by SIZE0.
    ''' TYUOU 0 left-aligns at X1, 0.5 centres and 1 right-aligns. BAI scales the glyphs, not the
    ''' advance. Layout y counts up from the bottom: the page position is I2800 minus Y1.
    ''' </summary>
    Private Sub PKAN(ByVal TYUOU, ByVal I1, ByVal X1, ByVal Y1, ByVal SIZE0, ByVal BAI, ByVal MLEN, ByVal e)
        Dim DES As String
        Dim fnt As System.Drawing.Font
        Dim FS As Single
        Dim FS1 As Single
        Dim GS As Single
        Dim GGS As Single
        Dim S1 As Integer

        ' An empty string returns at once. This also keeps GS from being zero in the size division
        ' below.
        If I1 = "" Then Exit Sub

        ' GS is the width of the text in full-width units, with characters whose Asc is above zero
        ' counting half.
        GGS = I1.Length : GS = 0
        For S1 = 0 To GGS - 1
            If Asc(I1.Substring(S1, 1)) > 0 Then
                GS = GS + 0.5
            Else
                GS = GS + 1
            End If
        Next

        ' The size per full-width character is chosen so the text fills 95 % of MLEN. It is capped
        ' at SIZE0 and then cut to 70 % for the glyph. Example: "12" (GS 1) with MLEN 70 and SIZE0
        ' 33 would get 66.5 / H254, so the cap gives a 23.1 / H254 glyph on a 33 / H254 advance.
        FS = MLEN / H254 * 0.95 / GS
        If FS > SIZE0 / H254 Then
            FS = SIZE0 / H254 * 0.7
        Else
            FS = FS * 0.7
        End If
        ' FS1 is the advance before the 70 % and BAI reductions. BAI therefore changes the glyph
        ' size but not the spacing or the alignment.
        FS1 = FS / 0.7
        FS = FS * BAI
        fnt = New Font("ＭＳ 明朝", FS, FontStyle.Regular)
        ' The text is shifted left by TYUOU times its full width FS1 × GS: 0.5 centres it on X1,
        ' and 1 makes it end there.
        X1 = X1 / H254 - (FS1 * GS * TYUOU)
        ' Half the glyph size is taken off, so the text sits around Y1 rather than wholly below
        ' it.
        Y1 = (I2800 - Y1 * BAIRITU) / B254 - FS / 2 - L300
        For S1 = 0 To GGS - 1
            DES = I1.Substring(S1, 1)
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
    ''' Form labels, spread evenly so the last glyph ends at MLEN. STL 0 is regular, 1 bold, 2 gothic
    ''' and 3, the title of the sheet, bold.
    ''' </summary>
    Private Sub 固定文字印刷2(ByVal X1, ByVal Y1, ByVal SIZE0, ByVal MLEN, ByVal I1, ByVal STL, ByVal E)
        Dim S1 As Integer
        Dim DES2 As String = ""
        Dim KS As Single
        Dim HO As Single
        Dim GS As Single
        Dim GGS As Single
        Dim DTH As Single
        Dim HURI As Single
        Dim fnt As Font

        ' The width is counted the same way as in PKAN, in full-width units.
        GGS = I1.Length : GS = 0
        For S1 = 0 To GGS - 1
            If Asc(I1.Substring(S1, 1)) > 0 Then
                GS = GS + 0.5
            Else
                GS = GS + 1
            End If
        Next
        HO = GS
        ' SIZE0 is cut to 80 % and truncated, so 24 becomes 19 and 30 becomes 24.
        SIZE0 = Int(SIZE0 * 0.8)

        ' KS is 95 % of MLEN. DTH is the glyph size: the per-character share, capped at SIZE0 or
        ' otherwise reduced to 90 %. HURI then spreads the characters so the last glyph ends at
        ' KS. Example: "学年" with SIZE0 24 and MLEN 50 gives KS 47.5, DTH capped at 19 and HURI
        ' 28.5, so the second glyph spans 28.5 to 47.5 (all divided by H254).
        KS = MLEN / H254 * 0.95
        DTH = KS / HO
        If DTH > SIZE0 / H254 Then
            DTH = SIZE0 / H254
        Else
            DTH = DTH * 0.9
        End If
        ' A label one unit wide has no gap to spread, so its step is simply its own size.
        If (HO - 1) <> 0 Then
            HURI = (KS - DTH) / (HO - 1)
        Else
            HURI = DTH
        End If

        ' Style 1 and style 3 both give bold Mincho. Style 2 switches to Gothic, and any other
        ' value gives regular Mincho.
        If STL = 1 Or STL = 3 Then
            fnt = New Font("ＭＳ 明朝", DTH, FontStyle.Bold)
        ElseIf STL = 2 Then
            fnt = New Font("ＭＳ ゴシック", DTH, FontStyle.Regular)
        Else
            fnt = New Font("ＭＳ 明朝", DTH, FontStyle.Regular)
        End If
        X1 = X1 / H254
        ' Like PKAN's placement, but one more unit higher.
        Y1 = (I2800 - Y1 * BAIRITU) / B254 - DTH / 2 - 1 - L300
        For S1 = 0 To GGS - 1
            DES2 = I1.Substring(S1, 1)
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
    ''' A rectangle from (J1, J2) to (J3, J4), or an arc from angle J5 over J6 degrees when J6 is
    ''' positive. The pen is |J0| / 2 wide and dotted when J0 is negative.
    ''' </summary>
    Private Sub 四角円印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, Optional ByVal J5 = 0, Optional ByVal J6 = 0, Optional ByVal E = Nothing)
        Dim 作成2X As Single
        Dim 作成2Y As Single
        Dim 作成2W As Single
        Dim 作成2H As Single
        Dim d As System.Drawing.Pen
        d = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        ' Antialiasing is set on the page's Graphics and stays on for everything drawn after it on
        ' that page, text included.
        E.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The pen width is half of |J0|, so the 3.2 frames are 1.6 wide.
        d.Width = Math.Abs(J0) / 2
        d.DashStyle = Drawing2D.DashStyle.Solid
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        作成2W = (J3 - J1) / H254
        作成2H = (J2 - J4) * BAIRITU / B254
        作成2X = J1 / H254
        作成2Y = (I2800 - J2 * BAIRITU) / B254 - L300
        ' Layout y counts upward, so J2 is the top edge: it gives the corner, and the height is J2
        ' − J4. With J6 at its default of 0, a rectangle is drawn unless J0 is −1000 or less, in
        ' which case nothing is drawn.
        If J6 > 0 Then
            E.Graphics.DrawArc(d, 作成2X + MAGX, 作成2Y + MAGY, 作成2W, 作成2H, J5, J6)
        ElseIf J0 > -1000 Then
            E.Graphics.DrawRectangle(d, 作成2X + MAGX, 作成2Y + MAGY, 作成2W, 作成2H)
        End If
        d.Dispose()
    End Sub

    ''' <summary>
    ''' A rule from (J1, J2) to (J3, J4). J3 = -1 repeats J1 and J4 = -1 repeats J2, so an omitted
    ''' J4 gives a horizontal rule. J0 below -99 is a thin dash-dot-dot rule.
    ''' </summary>
    Private Sub 罫線印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, Optional ByVal J4 = -1, Optional ByVal E = Nothing)
        Dim 作成2X1 As Single
        Dim 作成2X2 As Single
        Dim 作成2Y1 As Single
        Dim 作成2Y2 As Single
        Dim d As System.Drawing.Pen
        d = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        ' The pen width is half of |J0|. A negative J0 gives a dotted pen of the same width.
        d.Width = Math.Abs(J0) / 2
        d.DashStyle = Drawing2D.DashStyle.Solid
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        If J0 < -99 Then
            d.DashStyle = Drawing2D.DashStyle.DashDotDot
            d.Width = 0.5
        End If
        ' Example: (1, 1560, 2610, −1, 2400) becomes a vertical rule at x 1560 from y 2610 down to
        ' 2400. A call with only J0–J3 gives a horizontal rule at height J2 from J1 to J3.
        If J3 = -1 Then J3 = J1
        If J4 = -1 Then J4 = J2
        作成2X1 = J1 / H254
        作成2Y1 = (I2800 - J2 * BAIRITU) / B254 - L300
        作成2X2 = J3 / H254
        作成2Y2 = (I2800 - J4 * BAIRITU) / B254 - L300
        ' MAGX and MAGY are added exactly as for text, so rules and text move together with the
        ' offset boxes.
        E.Graphics.DrawLine(d, 作成2X1 + MAGX, 作成2Y1 + MAGY, 作成2X2 + MAGX, 作成2Y2 + MAGY)
        d.Dispose()
    End Sub

End Class
