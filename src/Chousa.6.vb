' Draws one page of a printed form for each record of the shared two-dimensional array X, where
' KNN selects the record and its columns hold the values to fill in. Each page is built in a fixed
' order: an optional seal image, the static labels in the Data table, the frames in RECT, the
' rules in LINE1 and in a short loop, the single-value fields in BLC handed to PKAN, a circle
' marking graduation status, and the wrapped multi-line text blocks in C1. Every table gives
' positions in tenths of a millimetre, with y counted upward from the bottom. Each draw call
' converts a position with (I2800 - y) / 2.54, so I2800, set from the vertical-offset box, moves
' the whole layout. Paging depends on fields that persist between calls: KNN advances one record
' per page up to ENDP, the RDB印種 filter skips records that do not match and counts matches in
' SYUS, and preview draws only record KN.
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The print framework raises this once per page for as long as HasMorePages is set True. KNN,
    ''' ENDP and SYUS are read before they are assigned in print mode, so they carry the position
    ''' from one call to the next and must hold their starting values before printing begins.
    ''' </summary>
    Private Sub DBPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DBPrintDocument.PrintPage
        Dim f, F2 As Font

        Dim LINE As System.Drawing.Pen
        Dim LINE2 As System.Drawing.Pen

        Dim SIZE, I99 As Single
        Dim HANI As Single
        Dim I4 As Single
        Dim FN As String
        Dim V As Single
        Dim GYOU As Single
        Dim W As Single
        Dim X3, Y3, X4, Y4, Tate, Yoko As Single
        Dim YokoMax As Single
        Dim Fg As Single
        Dim NRET As Single
        Dim KOMA As Single
        Dim l, u, r As Single
        Dim プレビューPG As Integer

        Dim ii As Integer
        Dim XX(,) As Single

        ' In preview only record KN is drawn. ENDP is set equal to it, so the check at the end of
        ' the method never asks for another page.
        If DBPrintDocument.PrintController.IsPreview = True Then
            プレビューPG = 1
            KNN = KN
            ENDP = KNN
        Else
            プレビューPG = 0
        End If

        MAGX = e.MarginBounds.Left
        MAGY = e.MarginBounds.Top

        MAGX = MAGX / 25.4
        MAGY = MAGY / 25.4

        MAGX = 0
        MAGY = 0

        Dim S, ST As String
        S = ""
        ST = ""
        Dim STK, STK2 As String
        STK = ""


        ' When the demo flag is set, real printing (not preview) stops before anything is drawn.
        ' HasMorePages stays False, so the job ends with this empty page.
        If Menuu.調査DEMO = 1 And プレビューPG = 0 Then
            MsgBox("メニュー画面において" & vbCr & "通達されたパスワードを登録しないと印刷できません")
            Exit Sub
        End If

        ' I2800 is the reference height, in tenths of a millimetre, from which every bottom-up y
        ' in the tables is subtracted. Each unit in 上下TB lowers it by 10, which shifts the whole
        ' form up by 1 mm. Example: 上下TB = 3 gives 2720 - 30 = 2690.
        I2800 = (2720 - Val(上下TB.Text) * 10)
        ' MAGX is the horizontal offset added to every x, in the page unit of hundredths of an
        ' inch. It is -50 plus the 左右TB value in millimetres, converted with *10 / 2.54. Example:
        ' 左右TB = 5 gives -50 + 19.69 ≈ -30.3.
        MAGX = (-50 + Val(左右TB.Text) * 10 / 2.54)


        '個人設定

        BAIRITU = 1
        ' L300 and BAIRITU, set just above, enter every vertical coordinate: y is multiplied by
        ' BAIRITU and L300 is subtracted after conversion. With the values 1 and 0, the layout
        ' lands at its table positions.
        L300 = 0
        Dim NP As Long

        ' When a filter other than 全員 is active, KNN advances from the current record to the first
        ' one whose column 11 contains the matching character (前, 後, 中 or 次). Each match adds one
        ' to SYUS, which the end of the method compares with 種別枚数.
        Do
            ' 全員 prints every record, so there is no search and no count.
            If RDB印種 = "全員" Then Exit Do

            If X(KNN, 11).Contains("前") And RDB印種 = "前期" Then
                SYUS = SYUS + 1
                Exit Do
            End If
            If X(KNN, 11).Contains("後") And RDB印種 = "後期" Then
                SYUS = SYUS + 1
                Exit Do
            End If
            If X(KNN, 11).Contains("中") And RDB印種 = "中高" Then
                SYUS = SYUS + 1
                Exit Do
            End If
            If X(KNN, 11).Contains("次") And RDB印種 = "２次" Then
                SYUS = SYUS + 1
                Exit Do
            End If

            ' In preview the search never moves off KN. In print mode it stops at ENDP, and if
            ' that record does not match either, the loop still ends and the record is drawn
            ' without being counted in SYUS.
            If KNN < ENDP And プレビューPG = 0 Then
                KNN = KNN + 1
            Else
                Exit Do
            End If
        Loop

        ''''印鑑

        On Error Resume Next

        Dim Wj, Hj, W1 As Single

        HANI = 0
        I99 = 0
        J = Val(IMGBIG)
        I = 印鑑PB.Image.Width
        If 印鑑PB.Image.Height > I Then
            I = 印鑑PB.Image.Height
        End If
        ' Scales the image so its longer side becomes 230 * J / 55 page units while keeping the
        ' aspect ratio. Example: a 460 x 230 image with IMGBIG = 55 gives Wj = 230 and Hj = 115.
        Wj = (印鑑PB.Image.Width * J) / 55 * (230 / I)
        Hj = (印鑑PB.Image.Height * J) / 55 * (230 / I)
        ' The constant equals 1650 / 2.54, so the seal is centred horizontally on x = 1650 tenths
        ' of a millimetre, near the 職印 label at 1612. The IMGSAYUU offset in millimetres (/0.254
        ' is the same as *10 / 2.54) and MAGX are then added.
        W1 = 649.6062992125984 + Val(IMGSAYUU) / 0.254 + MAGX - Wj / 2
        I = ((I2800 - 235 * BAIRITU) / 2.54) - Val(IMGUESITA) / 0.254 + MAGY - Hj / 2
        ' The image is drawn only when an image name has been set.
        If IMGNAME <> "" Then
            IMG = 印鑑PB.Image
            e.Graphics.DrawImage(IMG, W1, I, Wj, Hj)
        End If


        ' Restores normal error handling, so faults in the rest of the page are raised again.
        On Error GoTo 0

        ' Static label table, one row per label. Column 0 is the left x, column 1 the bottom-up y,
        ' column 2 the nominal character height and column 3 the length the text is spread over,
        ' all in tenths of a millimetre. Column 4 is the text, and the row whose text is "-9" ends
        ' the table.
        Dim Data(143, 4) As String


        ' Row 0 is the only label drawn in the Gothic face, and it is blanked when 様式CHB is
        ' checked.
        Data(0, 0) = 60 : Data(0, 1) = 2814 : Data(0, 2) = 28 : Data(0, 3) = 286 : Data(0, 4) = "（様式３－１）" & "　　"
        Data(1, 0) = 72 : Data(1, 1) = 2742 : Data(1, 2) = 35 : Data(1, 3) = 250 : Data(1, 4) = "成績一覧表番号"
        Data(2, 0) = 1250 : Data(2, 1) = 2742 : Data(2, 2) = 35 : Data(2, 3) = 150 : Data(2, 4) = "受検番号"
        Data(3, 0) = 720 : Data(3, 1) = 2751 : Data(3, 2) = 68 : Data(3, 3) = 400 : Data(3, 4) = "調査書"
        Data(4, 0) = 130 : Data(4, 1) = 2639 : Data(4, 2) = 35 : Data(4, 3) = 130 : Data(4, 4) = "ふりがな"
        Data(5, 0) = 130 : Data(5, 1) = 2571 : Data(5, 2) = 35 : Data(5, 3) = 130 : Data(5, 4) = "氏名"
        Data(6, 0) = 755 : Data(6, 1) = 2602 : Data(6, 2) = 30 : Data(6, 3) = 30 : Data(6, 4) = "性"
        Data(7, 0) = 755 : Data(7, 1) = 2501 : Data(7, 2) = 28 : Data(7, 3) = 30 : Data(7, 4) = "別"
        Data(8, 0) = 61 : Data(8, 1) = 2663 : Data(8, 2) = 30 : Data(8, 3) = 30 : Data(8, 4) = "１"
        Data(9, 0) = 61 : Data(9, 1) = 2605 : Data(9, 2) = 30 : Data(9, 3) = 30 : Data(9, 4) = "学"
        Data(10, 0) = 61 : Data(10, 1) = 2570 : Data(10, 2) = 30 : Data(10, 3) = 30 : Data(10, 4) = "籍"
        Data(11, 0) = 61 : Data(11, 1) = 2535 : Data(11, 2) = 30 : Data(11, 3) = 30 : Data(11, 4) = "の"
        Data(12, 0) = 61 : Data(12, 1) = 2500 : Data(12, 2) = 30 : Data(12, 3) = 30 : Data(12, 4) = "記"
        Data(13, 0) = 61 : Data(13, 1) = 2465 : Data(13, 2) = 30 : Data(13, 3) = 30 : Data(13, 4) = "録"
        Data(14, 0) = 175 : Data(14, 1) = 2463 : Data(14, 2) = 32 : Data(14, 3) = 60 : Data(14, 4) = "平成"
        Data(15, 0) = 350 : Data(15, 1) = 2463 : Data(15, 2) = 32 : Data(15, 3) = 40 : Data(15, 4) = "年"
        Data(16, 0) = 485 : Data(16, 1) = 2463 : Data(16, 2) = 32 : Data(16, 3) = 40 : Data(16, 4) = "月"
        Data(17, 0) = 620 : Data(17, 1) = 2463 : Data(17, 2) = 32 : Data(17, 3) = 60 : Data(17, 4) = "日生"
        Data(18, 0) = 900 : Data(18, 1) = 2640 : Data(18, 2) = 30 : Data(18, 3) = 30 : Data(18, 4) = "現"
        Data(19, 0) = 900 : Data(19, 1) = 2605 : Data(19, 2) = 30 : Data(19, 3) = 30 : Data(19, 4) = "住"
        Data(20, 0) = 900 : Data(20, 1) = 2570 : Data(20, 2) = 30 : Data(20, 3) = 30 : Data(20, 4) = "所"
        Data(21, 0) = 900 : Data(21, 1) = 2495 : Data(21, 2) = 30 : Data(21, 3) = 30 : Data(21, 4) = "卒"
        Data(22, 0) = 900 : Data(22, 1) = 2463 : Data(22, 2) = 30 : Data(22, 3) = 30 : Data(22, 4) = "業"
        Data(23, 0) = 900 : Data(23, 1) = 2431 : Data(23, 2) = 30 : Data(23, 3) = 30 : Data(23, 4) = "等"

        Data(24, 0) = 1480 : Data(24, 1) = 2463 : Data(24, 2) = 35 : Data(24, 3) = 250 : Data(24, 4) = "卒業見込・卒業"
        Data(25, 0) = 980 : Data(25, 1) = 2463 : Data(25, 2) = 35 : Data(25, 3) = 65 : Data(25, 4) = "令和"
        Data(26, 0) = 980 : Data(26, 1) = 2443 : Data(26, 2) = 35 : Data(26, 3) = 65 : Data(26, 4) = ""
        Data(27, 0) = 1150 : Data(27, 1) = 2463 : Data(27, 2) = 35 : Data(27, 3) = 40 : Data(27, 4) = "年"
        Data(28, 0) = 1260 : Data(28, 1) = 2463 : Data(28, 2) = 35 : Data(28, 3) = 40 : Data(28, 4) = "月"
        Data(29, 0) = 1370 : Data(29, 1) = 2463 : Data(29, 2) = 35 : Data(29, 3) = 40 : Data(29, 4) = "日"

        Data(30, 0) = 100 : Data(30, 1) = 2389 : Data(30, 2) = 35 : Data(30, 3) = 40 : Data(30, 4) = "２"
        Data(31, 0) = 200 : Data(31, 1) = 2389 : Data(31, 2) = 35 : Data(31, 3) = 490 : Data(31, 4) = "各教科の学習の記録"
        Data(32, 0) = 860 : Data(32, 1) = 2389 : Data(32, 2) = 35 : Data(32, 3) = 40 : Data(32, 4) = "３"
        Data(33, 0) = 930 : Data(33, 1) = 2389 : Data(33, 2) = 35 : Data(33, 3) = 650 : Data(33, 4) = "総合的な学習の時間の記録"
        Data(34, 0) = 63 : Data(34, 1) = 2326 : Data(34, 2) = 35 : Data(34, 3) = 65 : Data(34, 4) = "教科"
        Data(35, 0) = 210 : Data(35, 1) = 2347 : Data(35, 2) = 32 : Data(35, 3) = 270 : Data(35, 4) = "観点別学習状況"
        Data(36, 0) = 595 : Data(36, 1) = 2347 : Data(36, 2) = 32 : Data(36, 3) = 150 : Data(36, 4) = "評定"
        Data(37, 0) = 166 : Data(37, 1) = 2305 : Data(37, 2) = 30 : Data(37, 3) = 60 : Data(37, 4) = "観点"
        Data(38, 0) = 260 : Data(38, 1) = 2305 : Data(38, 2) = 30 : Data(38, 3) = 60 : Data(38, 4) = "１年"
        Data(39, 0) = 357 : Data(39, 1) = 2305 : Data(39, 2) = 30 : Data(39, 3) = 60 : Data(39, 4) = "２年"
        Data(40, 0) = 454 : Data(40, 1) = 2305 : Data(40, 2) = 30 : Data(40, 3) = 60 : Data(40, 4) = "３年"
        Data(41, 0) = 548 : Data(41, 1) = 2305 : Data(41, 2) = 30 : Data(41, 3) = 60 : Data(41, 4) = "１年"
        Data(42, 0) = 635 : Data(42, 1) = 2305 : Data(42, 2) = 30 : Data(42, 3) = 60 : Data(42, 4) = "２年"
        Data(43, 0) = 722 : Data(43, 1) = 2305 : Data(43, 2) = 30 : Data(43, 3) = 60 : Data(43, 4) = "３年"
        Data(44, 0) = 63 : Data(44, 1) = 2179 : Data(44, 2) = 35 : Data(44, 3) = 65 : Data(44, 4) = "国語"
        Data(45, 0) = 63 : Data(45, 1) = 1990 : Data(45, 2) = 35 : Data(45, 3) = 65 : Data(45, 4) = "社会"
        Data(46, 0) = 63 : Data(46, 1) = 1822 : Data(46, 2) = 35 : Data(46, 3) = 65 : Data(46, 4) = "数学"
        Data(47, 0) = 63 : Data(47, 1) = 1654 : Data(47, 2) = 35 : Data(47, 3) = 65 : Data(47, 4) = "理科"
        Data(48, 0) = 63 : Data(48, 1) = 1507 : Data(48, 2) = 35 : Data(48, 3) = 65 : Data(48, 4) = "外国"
        Data(49, 0) = 64 : Data(49, 1) = 1465 : Data(49, 2) = 35 : Data(49, 3) = 65 : Data(49, 4) = "語　"
        Data(50, 0) = 63 : Data(50, 1) = 1318 : Data(50, 2) = 35 : Data(50, 3) = 65 : Data(50, 4) = "音楽"
        Data(51, 0) = 63 : Data(51, 1) = 1150 : Data(51, 2) = 35 : Data(51, 3) = 65 : Data(51, 4) = "美術"
        Data(52, 0) = 63 : Data(52, 1) = 1003 : Data(52, 2) = 35 : Data(52, 3) = 65 : Data(52, 4) = "保健"
        Data(53, 0) = 63 : Data(53, 1) = 961 : Data(53, 2) = 35 : Data(53, 3) = 65 : Data(53, 4) = "体育"
        Data(54, 0) = 63 : Data(54, 1) = 856 : Data(54, 2) = 35 : Data(54, 3) = 65 : Data(54, 4) = "技術"
        Data(55, 0) = 85 : Data(55, 1) = 814 : Data(55, 2) = 35 : Data(55, 3) = 65 : Data(55, 4) = "・"
        Data(56, 0) = 63 : Data(56, 1) = 772 : Data(56, 2) = 35 : Data(56, 3) = 65 : Data(56, 4) = "家庭"

        Data(57, 0) = 183 : Data(57, 1) = 2263 : Data(57, 2) = 30 : Data(57, 3) = 40 : Data(57, 4) = "ア"
        Data(58, 0) = 183 : Data(58, 1) = 2221 : Data(58, 2) = 30 : Data(58, 3) = 40 : Data(58, 4) = "イ"
        Data(59, 0) = 183 : Data(59, 1) = 2179 : Data(59, 2) = 30 : Data(59, 3) = 40 : Data(59, 4) = "ウ"
        Data(60, 0) = 183 : Data(60, 1) = 2137 : Data(60, 2) = 30 : Data(60, 3) = 40 : Data(60, 4) = "エ"
        Data(61, 0) = 183 : Data(61, 1) = 2095 : Data(61, 2) = 30 : Data(61, 3) = 40 : Data(61, 4) = "オ"
        Data(62, 0) = 183 : Data(62, 1) = 2053 : Data(62, 2) = 30 : Data(62, 3) = 40 : Data(62, 4) = "ア"
        Data(63, 0) = 183 : Data(63, 1) = 2011 : Data(63, 2) = 30 : Data(63, 3) = 40 : Data(63, 4) = "イ"
        Data(64, 0) = 183 : Data(64, 1) = 1969 : Data(64, 2) = 30 : Data(64, 3) = 40 : Data(64, 4) = "ウ"
        Data(65, 0) = 183 : Data(65, 1) = 1927 : Data(65, 2) = 30 : Data(65, 3) = 40 : Data(65, 4) = "エ"
        Data(66, 0) = 183 : Data(66, 1) = 1885 : Data(66, 2) = 30 : Data(66, 3) = 40 : Data(66, 4) = "ア"
        Data(67, 0) = 183 : Data(67, 1) = 1843 : Data(67, 2) = 30 : Data(67, 3) = 40 : Data(67, 4) = "イ"
        Data(68, 0) = 183 : Data(68, 1) = 1801 : Data(68, 2) = 30 : Data(68, 3) = 40 : Data(68, 4) = "ウ"
        Data(69, 0) = 183 : Data(69, 1) = 1759 : Data(69, 2) = 30 : Data(69, 3) = 40 : Data(69, 4) = "エ"
        Data(70, 0) = 183 : Data(70, 1) = 1717 : Data(70, 2) = 30 : Data(70, 3) = 40 : Data(70, 4) = "ア"
        Data(71, 0) = 183 : Data(71, 1) = 1675 : Data(71, 2) = 30 : Data(71, 3) = 40 : Data(71, 4) = "イ"
        Data(72, 0) = 183 : Data(72, 1) = 1633 : Data(72, 2) = 30 : Data(72, 3) = 40 : Data(72, 4) = "ウ"
        Data(73, 0) = 183 : Data(73, 1) = 1591 : Data(73, 2) = 30 : Data(73, 3) = 40 : Data(73, 4) = "エ"
        Data(74, 0) = 183 : Data(74, 1) = 1549 : Data(74, 2) = 30 : Data(74, 3) = 40 : Data(74, 4) = "ア"
        Data(75, 0) = 183 : Data(75, 1) = 1507 : Data(75, 2) = 30 : Data(75, 3) = 40 : Data(75, 4) = "イ"
        Data(76, 0) = 183 : Data(76, 1) = 1465 : Data(76, 2) = 30 : Data(76, 3) = 40 : Data(76, 4) = "ウ"
        Data(77, 0) = 183 : Data(77, 1) = 1423 : Data(77, 2) = 30 : Data(77, 3) = 40 : Data(77, 4) = "エ"
        Data(78, 0) = 183 : Data(78, 1) = 1381 : Data(78, 2) = 30 : Data(78, 3) = 40 : Data(78, 4) = "ア"
        Data(79, 0) = 183 : Data(79, 1) = 1339 : Data(79, 2) = 30 : Data(79, 3) = 40 : Data(79, 4) = "イ"
        Data(80, 0) = 183 : Data(80, 1) = 1297 : Data(80, 2) = 30 : Data(80, 3) = 40 : Data(80, 4) = "ウ"
        Data(81, 0) = 183 : Data(81, 1) = 1255 : Data(81, 2) = 30 : Data(81, 3) = 40 : Data(81, 4) = "エ"
        Data(82, 0) = 183 : Data(82, 1) = 1213 : Data(82, 2) = 30 : Data(82, 3) = 40 : Data(82, 4) = "ア"
        Data(83, 0) = 183 : Data(83, 1) = 1171 : Data(83, 2) = 30 : Data(83, 3) = 40 : Data(83, 4) = "イ"
        Data(84, 0) = 183 : Data(84, 1) = 1129 : Data(84, 2) = 30 : Data(84, 3) = 40 : Data(84, 4) = "ウ"
        Data(85, 0) = 183 : Data(85, 1) = 1087 : Data(85, 2) = 30 : Data(85, 3) = 40 : Data(85, 4) = "エ"
        Data(86, 0) = 183 : Data(86, 1) = 1045 : Data(86, 2) = 30 : Data(86, 3) = 40 : Data(86, 4) = "ア"
        Data(87, 0) = 183 : Data(87, 1) = 1003 : Data(87, 2) = 30 : Data(87, 3) = 40 : Data(87, 4) = "イ"
        Data(88, 0) = 183 : Data(88, 1) = 961 : Data(88, 2) = 30 : Data(88, 3) = 40 : Data(88, 4) = "ウ"
        Data(89, 0) = 183 : Data(89, 1) = 919 : Data(89, 2) = 30 : Data(89, 3) = 40 : Data(89, 4) = "エ"
        Data(90, 0) = 183 : Data(90, 1) = 877 : Data(90, 2) = 30 : Data(90, 3) = 40 : Data(90, 4) = "ア"
        Data(91, 0) = 183 : Data(91, 1) = 835 : Data(91, 2) = 30 : Data(91, 3) = 40 : Data(91, 4) = "イ"
        Data(92, 0) = 183 : Data(92, 1) = 793 : Data(92, 2) = 30 : Data(92, 3) = 40 : Data(92, 4) = "ウ"
        Data(93, 0) = 183 : Data(93, 1) = 751 : Data(93, 2) = 30 : Data(93, 3) = 40 : Data(93, 4) = "エ"

        Data(94, 0) = 860 : Data(94, 1) = 1969 : Data(94, 2) = 35 : Data(94, 3) = 40 : Data(94, 4) = "４"
        Data(95, 0) = 930 : Data(95, 1) = 1969 : Data(95, 2) = 35 : Data(95, 3) = 430 : Data(95, 4) = "特別活動等の記録"

        Data(96, 0) = 825 : Data(96, 1) = 1927 : Data(96, 2) = 32 : Data(96, 3) = 135 : Data(96, 4) = "内容"
        Data(97, 0) = 1065 : Data(97, 1) = 1927 : Data(97, 2) = 32 : Data(97, 3) = 100 : Data(97, 4) = "１年"
        Data(98, 0) = 1350 : Data(98, 1) = 1927 : Data(98, 2) = 32 : Data(98, 3) = 100 : Data(98, 4) = "２年"
        Data(99, 0) = 1605 : Data(99, 1) = 1927 : Data(99, 2) = 32 : Data(99, 3) = 100 : Data(99, 4) = "３年"
        Data(100, 0) = 825 : Data(100, 1) = 1843 : Data(100, 2) = 32 : Data(100, 3) = 135 : Data(100, 4) = "学級活動"
        Data(101, 0) = 825 : Data(101, 1) = 1748 : Data(101, 2) = 32 : Data(101, 3) = 135 : Data(101, 4) = "生徒会"
        Data(102, 0) = 825 : Data(102, 1) = 1686 : Data(102, 2) = 32 : Data(102, 3) = 135 : Data(102, 4) = "活動"
        Data(103, 0) = 825 : Data(103, 1) = 1591 : Data(103, 2) = 32 : Data(103, 3) = 135 : Data(103, 4) = "学校行事"
        Data(104, 0) = 825 : Data(104, 1) = 1465 : Data(104, 2) = 32 : Data(104, 3) = 135 : Data(104, 4) = "その他の"
        Data(105, 0) = 825 : Data(105, 1) = 1423 : Data(105, 2) = 32 : Data(105, 3) = 135 : Data(105, 4) = "活　　動"

        Data(106, 0) = 860 : Data(106, 1) = 1339 : Data(106, 2) = 35 : Data(106, 3) = 40 : Data(106, 4) = "５"
        Data(107, 0) = 930 : Data(107, 1) = 1339 : Data(107, 2) = 35 : Data(107, 3) = 330 : Data(107, 4) = "行動の記録"
        Data(108, 0) = 865 : Data(108, 1) = 1297 : Data(108, 2) = 30 : Data(108, 3) = 100 : Data(108, 4) = "項目"

        Data(109, 0) = 1050 : Data(109, 1) = 1297 : Data(109, 2) = 30 : Data(109, 3) = 55 : Data(109, 4) = "１年"
        Data(110, 0) = 1138 : Data(110, 1) = 1297 : Data(110, 2) = 30 : Data(110, 3) = 55 : Data(110, 4) = "２年"
        Data(111, 0) = 1227 : Data(111, 1) = 1297 : Data(111, 2) = 30 : Data(111, 3) = 55 : Data(111, 4) = "３年"

        Data(112, 0) = 1365 : Data(112, 1) = 1297 : Data(112, 2) = 30 : Data(112, 3) = 100 : Data(112, 4) = "項目"
        Data(113, 0) = 1550 : Data(113, 1) = 1297 : Data(113, 2) = 30 : Data(113, 3) = 55 : Data(113, 4) = "１年"
        Data(114, 0) = 1638 : Data(114, 1) = 1297 : Data(114, 2) = 30 : Data(114, 3) = 55 : Data(114, 4) = "２年"
        Data(115, 0) = 1727 : Data(115, 1) = 1297 : Data(115, 2) = 30 : Data(115, 3) = 55 : Data(115, 4) = "３年"

        Data(116, 0) = 825 : Data(116, 1) = 1255 : Data(116, 2) = 24 : Data(116, 3) = 190 : Data(116, 4) = "基本的な生活習慣"
        Data(117, 0) = 825 : Data(117, 1) = 1213 : Data(117, 2) = 24 : Data(117, 3) = 190 : Data(117, 4) = "健康・体力の向上"
        Data(118, 0) = 825 : Data(118, 1) = 1171 : Data(118, 2) = 24 : Data(118, 3) = 190 : Data(118, 4) = "自主・自律　　　"
        Data(119, 0) = 825 : Data(119, 1) = 1129 : Data(119, 2) = 24 : Data(119, 3) = 190 : Data(119, 4) = "責任感　　　　　"
        Data(120, 0) = 825 : Data(120, 1) = 1087 : Data(120, 2) = 24 : Data(120, 3) = 190 : Data(120, 4) = "創意工夫　　　　"
        Data(121, 0) = 1330 : Data(121, 1) = 1255 : Data(121, 2) = 24 : Data(121, 3) = 200 : Data(121, 4) = "思いやり・協力　"
        Data(122, 0) = 1323 : Data(122, 1) = 1213 : Data(122, 2) = 24 : Data(122, 3) = 200 : Data(122, 4) = "生命尊重・自然愛護"
        Data(123, 0) = 1330 : Data(123, 1) = 1171 : Data(123, 2) = 24 : Data(123, 3) = 200 : Data(123, 4) = "勤労・奉仕　　　"
        Data(124, 0) = 1330 : Data(124, 1) = 1129 : Data(124, 2) = 24 : Data(124, 3) = 200 : Data(124, 4) = "公正・公平　　　"
        Data(125, 0) = 1330 : Data(125, 1) = 1087 : Data(125, 2) = 24 : Data(125, 3) = 200 : Data(125, 4) = "公共心・公徳心　"
        Data(126, 0) = 840 : Data(126, 1) = 1045 : Data(126, 2) = 35 : Data(126, 3) = 40 : Data(126, 4) = "６"
        Data(127, 0) = 930 : Data(127, 1) = 1045 : Data(127, 2) = 35 : Data(127, 3) = 330 : Data(127, 4) = "出欠の記録"
        Data(128, 0) = 850 : Data(128, 1) = 1003 : Data(128, 2) = 30 : Data(128, 3) = 90 : Data(128, 4) = "学年"
        Data(129, 0) = 1007 : Data(129, 1) = 1003 : Data(129, 2) = 30 : Data(129, 3) = 140 : Data(129, 4) = "欠席日数"
        Data(130, 0) = 1330 : Data(130, 1) = 1003 : Data(130, 2) = 30 : Data(130, 3) = 310 : Data(130, 4) = "主な欠席理由"
        Data(131, 0) = 845 : Data(131, 1) = 940 : Data(131, 2) = 35 : Data(131, 3) = 90 : Data(131, 4) = "１年"
        Data(132, 0) = 1125 : Data(132, 1) = 925 : Data(132, 2) = 35 : Data(132, 3) = 40 : Data(132, 4) = "日"
        Data(133, 0) = 845 : Data(133, 1) = 856 : Data(133, 2) = 35 : Data(133, 3) = 90 : Data(133, 4) = "２年"
        Data(134, 0) = 1125 : Data(134, 1) = 841 : Data(134, 2) = 35 : Data(134, 3) = 40 : Data(134, 4) = "日"
        Data(135, 0) = 845 : Data(135, 1) = 772 : Data(135, 2) = 35 : Data(135, 3) = 90 : Data(135, 4) = "３年"
        Data(136, 0) = 1125 : Data(136, 1) = 757 : Data(136, 2) = 35 : Data(136, 3) = 40 : Data(136, 4) = "日"
        Data(137, 0) = 80 : Data(137, 1) = 709 : Data(137, 2) = 35 : Data(137, 3) = 730 : Data(137, 4) = "７参考となる諸事項等の記録"
        Data(138, 0) = 104 : Data(138, 1) = 342 : Data(138, 2) = 35 : Data(138, 3) = 910 : Data(138, 4) = "この調査書の記載事項に誤りがないことを証明する。"
        Data(139, 0) = 1067 : Data(139, 1) = 342 : Data(139, 2) = 35 : Data(139, 3) = 480 : Data(139, 4) = "令和　　年　　月　　日"
        Data(140, 0) = 135 : Data(140, 1) = 235 : Data(140, 2) = 35 : Data(140, 3) = 110 : Data(140, 4) = "学校名"
        Data(141, 0) = 933 : Data(141, 1) = 235 : Data(141, 2) = 35 : Data(141, 3) = 140 : Data(141, 4) = "校長氏名"
        Data(142, 0) = 1612 : Data(142, 1) = 235 : Data(142, 2) = 35 : Data(142, 3) = 65 : Data(142, 4) = "職印"
        ' Sentinel row: the loop at label 100 stops when column 4 is "-9". New labels must go
        ' before it, and the array bound must grow with them.
        Data(143, 0) = -9 : Data(143, 1) = -9 : Data(143, 2) = -9 : Data(143, 3) = -9 : Data(143, 4) = "-9"


        ' ii starts at -1 because each pass of the GoTo loop increments it before using it.
        ii = -1

100:
        ii = ii + 1
        If Data(ii, 4) = "-9" Then GoTo 110
        S = Data(ii, 4)

        ' With 様式CHB checked, the first label becomes a single space, so its slot is left empty.
        If 様式CHB.Checked = True And ii = 0 Then
            S = " "
        End If


        ' Counts the label's width W in full-width units: a character whose Asc code is positive
        ' counts 0.5, and any other character counts 1.
        X3 = S.Length
        NRET = 0
        For Fg = 0 To X3 - 1
            If Asc(S.Substring(Fg, 1)) > 0 Then
                NRET = NRET + 0.5
            Else
                NRET = NRET + 1
            End If
        Next Fg

        W = NRET

        ' In this loop Y3 holds the horizontal position and X4 the vertical one. Five is taken off
        ' x, and y becomes a top-down distance from I2800.
        Y3 = Val(Data(ii, 0)) - 5
        X4 = I2800 - Val(Data(ii, 1)) * BAIRITU

        I4 = Y3
        Y4 = X4
        ' YokoMax, three quarters of the nominal height (truncated), caps the font size. SIZE is
        ' the length the characters are spread over.
        YokoMax = Int(Val(Data(ii, 2)) * 0.75)
        SIZE = Val(Data(ii, 3))

        ' Tate is 95 percent of that length in page units, and Yoko is the share for each
        ' full-width character. A share above the cap is cut to the cap, and a smaller share is
        ' reduced by a further 10 percent.
        Tate = SIZE / 2.54 * 0.95

        Yoko = Tate / (W - 0)

        KOMA = Yoko
        If Yoko > YokoMax / 2.54 Then
            Yoko = YokoMax / 2.54
        Else
            Yoko = Yoko * 0.9
        End If

        ' KOMA is the step between character starts, chosen so the last full-width character ends
        ' at the end of Tate: (Tate - Yoko) / (W - 1). A single character has no gap to spread.
        ' Example: 氏名 (x 130, height 35, length 130) gives W = 2 and Tate ≈ 48.62. The share of
        ' 24.31 is capped to 26 / 2.54 ≈ 10.24, so KOMA ≈ 38.39 and the two characters sit at
        ' either end of the span.
        If (W - 1) = 0 Then
            KOMA = Yoko
        Else
            KOMA = (Tate - Yoko) / (W - 1)
        End If


        ' Every label uses ＭＳ 明朝 except row 0, which uses ＭＳ ゴシック.
        STK2 = "ＭＳ 明朝"

        If ii = 0 Then
            STK2 = "ＭＳ ゴシック"
        End If


        ' Yoko is passed straight to the Font constructor, which reads it as a size in points.
        F2 = New Font(STK2, Yoko, FontStyle.Regular)
        Y3 = Y3 / 2.54
        ' Converts both coordinates to page units and raises the text by half of Yoko plus one.
        ' MAGX and MAGY are added only at the draw call.
        X4 = X4 / 2.54 - Yoko / 2 - 1 - L300
        ' Draws one character at a time, advancing by half a step for half-width characters.
        ' Because this uses the same Asc test as the width count, the characters fill the computed
        ' span.
        For Fg = 0 To X3 - 1
            ST = S.Substring(Fg, 1)
            e.Graphics.DrawString(ST, F2, Brushes.Black, Y3 + MAGX, X4 + MAGY)

            If Asc(ST) > 0 Then
                Y3 = Y3 + KOMA / 2
            Else
                Y3 = Y3 + KOMA
            End If
        Next Fg
        ' Each label gets its own font, which is disposed before the next row.
        F2.Dispose()

        GoTo 100
110:
        ' Frame table. Column 0 is the pen code: a positive code draws a rectangle, a negative one
        ' an ellipse, and the absolute value halved gives the pen width. Columns 1 and 3 are the
        ' left and right x, and columns 2 and 4 the top and bottom y, bottom-up in tenths of a
        ' millimetre. A -9 in column 0 ends the table.
        Dim RECT(3, 4) As Single

        RECT(0, 0) = 3.5 : RECT(0, 1) = 50 : RECT(0, 2) = 2790 : RECT(0, 3) = 620 : RECT(0, 4) = 2693

        RECT(1, 0) = 3.5 : RECT(1, 1) = 50 : RECT(1, 2) = 2693 : RECT(1, 3) = 1800 : RECT(1, 4) = 395

        RECT(2, 0) = 3.5 : RECT(2, 1) = 1210 : RECT(2, 2) = 2790 : RECT(2, 3) = 1800 : RECT(2, 4) = 2693

        RECT(3, 0) = -9 : RECT(3, 1) = -9 : RECT(3, 2) = -9 : RECT(3, 3) = -9 : RECT(3, 4) = -9

        ' One pen serves the frames, the LINE1 rules and the short rules; its width and dash style
        ' are reset for each row.
        LINE = New Pen(Color.Black, 1)
        ii = -1

150:
        ii = ii + 1
        If RECT(ii, 0) = -9 Then GoTo 200

        ' Width = |code| / 2, so a code of 3.5 gives a 1.75-wide pen.
        LINE.Width = Math.Abs(RECT(ii, 0)) / 2
        LINE.DashStyle = Drawing2D.DashStyle.Solid
        ' Example: row 0 spans x 50 to 620 and y 2790 to 2693. It is drawn 224.4 wide and 38.2
        ' high in page units, with its top at (I2800 - 2790) / 2.54.
        X3 = RECT(ii, 1) / 2.54
        Y3 = (I2800 - RECT(ii, 2) * BAIRITU) / 2.54 - L300
        X4 = (RECT(ii, 3) - RECT(ii, 1)) / 2.54
        Y4 = (RECT(ii, 2) - RECT(ii, 4)) * BAIRITU / 2.54

        If RECT(ii, 0) > 0 Then
            e.Graphics.DrawRectangle(LINE, X3 + MAGX, Y3 + MAGY, X4, Y4)
        End If
        If RECT(ii, 0) < 0 Then
            e.Graphics.DrawEllipse(LINE, X3 + MAGX, Y3 + MAGY, X4, Y4)
        End If

        GoTo 150

200:
        ' Rule table. Column 0 is the pen code, columns 1 and 2 the start x and y, and columns 3
        ' and 4 the end x and y. A -1 as end x repeats the start x (a vertical rule), and a -1 as
        ' end y repeats the start y (a horizontal rule).
        Dim LINE1(63, 4) As Single

        LINE1(0, 0) = 1 : LINE1(0, 1) = 340 : LINE1(0, 2) = 2790 : LINE1(0, 3) = -1 : LINE1(0, 4) = 2693

        LINE1(1, 0) = 1 : LINE1(1, 1) = 1440 : LINE1(1, 2) = 2790 : LINE1(1, 3) = -1 : LINE1(1, 4) = 2693

        LINE1(2, 0) = 1 : LINE1(2, 1) = 100 : LINE1(2, 2) = 2693 : LINE1(2, 3) = -1 : LINE1(2, 4) = 2410

        LINE1(3, 0) = 1 : LINE1(3, 1) = 290 : LINE1(3, 2) = 2693 : LINE1(3, 3) = -1 : LINE1(3, 4) = 2517

        LINE1(4, 0) = 1 : LINE1(4, 1) = 745 : LINE1(4, 2) = 2693 : LINE1(4, 3) = -1 : LINE1(4, 4) = 2410
        LINE1(5, 0) = 1 : LINE1(5, 1) = 795 : LINE1(5, 2) = 2693 : LINE1(5, 3) = -1 : LINE1(5, 4) = 2410
        LINE1(6, 0) = 1 : LINE1(6, 1) = 890 : LINE1(6, 2) = 2693 : LINE1(6, 3) = -1 : LINE1(6, 4) = 2410
        LINE1(7, 0) = 1 : LINE1(7, 1) = 940 : LINE1(7, 2) = 2693 : LINE1(7, 3) = -1 : LINE1(7, 4) = 2410

        LINE1(8, 0) = 1 : LINE1(8, 1) = 100 : LINE1(8, 2) = 2517 : LINE1(8, 3) = 745 : LINE1(8, 4) = -1

        LINE1(9, 0) = 1 : LINE1(9, 1) = 890 : LINE1(9, 2) = 2517 : LINE1(9, 3) = 1800 : LINE1(9, 4) = -1

        ' Rows with code 3 (10, 29, 30, 36, 43 and 48) draw the heavier 1.75 rules that separate
        ' the sections; the rest are 1 wide.
        LINE1(10, 0) = 3 : LINE1(10, 1) = 50 : LINE1(10, 2) = 2410 : LINE1(10, 3) = 1800 : LINE1(10, 4) = -1

        LINE1(11, 0) = 1 : LINE1(11, 1) = 50 : LINE1(11, 2) = 2368 : LINE1(11, 3) = 1800 : LINE1(11, 4) = -1

        LINE1(12, 0) = 1 : LINE1(12, 1) = 147 : LINE1(12, 2) = 2326 : LINE1(12, 3) = 795 : LINE1(12, 4) = -1

        LINE1(13, 0) = 1 : LINE1(13, 1) = 50 : LINE1(13, 2) = 2284 : LINE1(13, 3) = 795 : LINE1(13, 4) = -1
        LINE1(14, 0) = 1 : LINE1(14, 1) = 50 : LINE1(14, 2) = 2074 : LINE1(14, 3) = 795 : LINE1(14, 4) = -1
        LINE1(15, 0) = 1 : LINE1(15, 1) = 50 : LINE1(15, 2) = 1906 : LINE1(15, 3) = 795 : LINE1(15, 4) = -1
        LINE1(16, 0) = 1 : LINE1(16, 1) = 50 : LINE1(16, 2) = 1738 : LINE1(16, 3) = 795 : LINE1(16, 4) = -1
        LINE1(17, 0) = 1 : LINE1(17, 1) = 50 : LINE1(17, 2) = 1570 : LINE1(17, 3) = 795 : LINE1(17, 4) = -1
        LINE1(18, 0) = 1 : LINE1(18, 1) = 50 : LINE1(18, 2) = 1402 : LINE1(18, 3) = 795 : LINE1(18, 4) = -1
        LINE1(19, 0) = 1 : LINE1(19, 1) = 50 : LINE1(19, 2) = 1234 : LINE1(19, 3) = 795 : LINE1(19, 4) = -1
        LINE1(20, 0) = 1 : LINE1(20, 1) = 50 : LINE1(20, 2) = 1066 : LINE1(20, 3) = 795 : LINE1(20, 4) = -1
        LINE1(21, 0) = 1 : LINE1(21, 1) = 50 : LINE1(21, 2) = 898 : LINE1(21, 3) = 795 : LINE1(21, 4) = -1

        ' Rows 22 to 28 are the vertical rules of the subject grid. They run from y 2326 (2370 for
        ' rows 22 and 26) down to 730.
        LINE1(22, 0) = 1 : LINE1(22, 1) = 147 : LINE1(22, 2) = 2370 : LINE1(22, 3) = -1 : LINE1(22, 4) = 730
        LINE1(23, 0) = 1 : LINE1(23, 1) = 244 : LINE1(23, 2) = 2326 : LINE1(23, 3) = -1 : LINE1(23, 4) = 730
        LINE1(24, 0) = 1 : LINE1(24, 1) = 341 : LINE1(24, 2) = 2326 : LINE1(24, 3) = -1 : LINE1(24, 4) = 730
        LINE1(25, 0) = 1 : LINE1(25, 1) = 438 : LINE1(25, 2) = 2326 : LINE1(25, 3) = -1 : LINE1(25, 4) = 730
        LINE1(26, 0) = 1 : LINE1(26, 1) = 535 : LINE1(26, 2) = 2370 : LINE1(26, 3) = -1 : LINE1(26, 4) = 730
        LINE1(27, 0) = 1 : LINE1(27, 1) = 622 : LINE1(27, 2) = 2326 : LINE1(27, 3) = -1 : LINE1(27, 4) = 730
        LINE1(28, 0) = 1 : LINE1(28, 1) = 709 : LINE1(28, 2) = 2326 : LINE1(28, 3) = -1 : LINE1(28, 4) = 730

        LINE1(29, 0) = 3 : LINE1(29, 1) = 795 : LINE1(29, 2) = 2410 : LINE1(29, 3) = -1 : LINE1(29, 4) = 730

        LINE1(30, 0) = 3 : LINE1(30, 1) = 795 : LINE1(30, 2) = 1990 : LINE1(30, 3) = 1800 : LINE1(30, 4) = -1
        LINE1(31, 0) = 1 : LINE1(31, 1) = 795 : LINE1(31, 2) = 1948 : LINE1(31, 3) = 1800 : LINE1(31, 4) = -1
        LINE1(32, 0) = 1 : LINE1(32, 1) = 795 : LINE1(32, 2) = 1906 : LINE1(32, 3) = 1800 : LINE1(32, 4) = -1
        LINE1(33, 0) = 1 : LINE1(33, 1) = 795 : LINE1(33, 2) = 1780 : LINE1(33, 3) = 1800 : LINE1(33, 4) = -1
        LINE1(34, 0) = 1 : LINE1(34, 1) = 795 : LINE1(34, 2) = 1654 : LINE1(34, 3) = 1800 : LINE1(34, 4) = -1
        LINE1(35, 0) = 1 : LINE1(35, 1) = 795 : LINE1(35, 2) = 1528 : LINE1(35, 3) = 1800 : LINE1(35, 4) = -1
        LINE1(36, 0) = 3 : LINE1(36, 1) = 795 : LINE1(36, 2) = 1360 : LINE1(36, 3) = 1800 : LINE1(36, 4) = -1
        LINE1(37, 0) = 1 : LINE1(37, 1) = 795 : LINE1(37, 2) = 1318 : LINE1(37, 3) = 1800 : LINE1(37, 4) = -1
        LINE1(38, 0) = 1 : LINE1(38, 1) = 795 : LINE1(38, 2) = 1276 : LINE1(38, 3) = 1800 : LINE1(38, 4) = -1
        LINE1(39, 0) = 1 : LINE1(39, 1) = 795 : LINE1(39, 2) = 1234 : LINE1(39, 3) = 1800 : LINE1(39, 4) = -1
        LINE1(40, 0) = 1 : LINE1(40, 1) = 795 : LINE1(40, 2) = 1192 : LINE1(40, 3) = 1800 : LINE1(40, 4) = -1
        LINE1(41, 0) = 1 : LINE1(41, 1) = 795 : LINE1(41, 2) = 1150 : LINE1(41, 3) = 1800 : LINE1(41, 4) = -1
        LINE1(42, 0) = 1 : LINE1(42, 1) = 795 : LINE1(42, 2) = 1108 : LINE1(42, 3) = 1800 : LINE1(42, 4) = -1
        LINE1(43, 0) = 3 : LINE1(43, 1) = 795 : LINE1(43, 2) = 1066 : LINE1(43, 3) = 1800 : LINE1(43, 4) = -1
        LINE1(44, 0) = 1 : LINE1(44, 1) = 795 : LINE1(44, 2) = 1024 : LINE1(44, 3) = 1800 : LINE1(44, 4) = -1
        LINE1(45, 0) = 1 : LINE1(45, 1) = 795 : LINE1(45, 2) = 982 : LINE1(45, 3) = 1800 : LINE1(45, 4) = -1
        LINE1(46, 0) = 1 : LINE1(46, 1) = 795 : LINE1(46, 2) = 898 : LINE1(46, 3) = 1800 : LINE1(46, 4) = -1
        LINE1(47, 0) = 1 : LINE1(47, 1) = 795 : LINE1(47, 2) = 814 : LINE1(47, 3) = 1800 : LINE1(47, 4) = -1

        LINE1(48, 0) = 3 : LINE1(48, 1) = 50 : LINE1(48, 2) = 730 : LINE1(48, 3) = 1800 : LINE1(48, 4) = -1
        LINE1(49, 0) = 1 : LINE1(49, 1) = 50 : LINE1(49, 2) = 688 : LINE1(49, 3) = 1800 : LINE1(49, 4) = -1

        LINE1(50, 0) = 1 : LINE1(50, 1) = 990 : LINE1(50, 2) = 1948 : LINE1(50, 3) = -1 : LINE1(50, 4) = 1360
        LINE1(51, 0) = 1 : LINE1(51, 1) = 1260 : LINE1(51, 2) = 1948 : LINE1(51, 3) = -1 : LINE1(51, 4) = 1360
        LINE1(52, 0) = 1 : LINE1(52, 1) = 1530 : LINE1(52, 2) = 1948 : LINE1(52, 3) = -1 : LINE1(52, 4) = 1360

        LINE1(53, 0) = 1 : LINE1(53, 1) = 1035 : LINE1(53, 2) = 1318 : LINE1(53, 3) = -1 : LINE1(53, 4) = 1066
        LINE1(54, 0) = 1 : LINE1(54, 1) = 1123 : LINE1(54, 2) = 1318 : LINE1(54, 3) = -1 : LINE1(54, 4) = 1066
        LINE1(55, 0) = 1 : LINE1(55, 1) = 1212 : LINE1(55, 2) = 1318 : LINE1(55, 3) = -1 : LINE1(55, 4) = 1066
        LINE1(56, 0) = 1 : LINE1(56, 1) = 1300 : LINE1(56, 2) = 1318 : LINE1(56, 3) = -1 : LINE1(56, 4) = 1066
        LINE1(57, 0) = 1 : LINE1(57, 1) = 1305 : LINE1(57, 2) = 1318 : LINE1(57, 3) = -1 : LINE1(57, 4) = 1066
        LINE1(58, 0) = 1 : LINE1(58, 1) = 1535 : LINE1(58, 2) = 1318 : LINE1(58, 3) = -1 : LINE1(58, 4) = 1066
        LINE1(59, 0) = 1 : LINE1(59, 1) = 1623 : LINE1(59, 2) = 1318 : LINE1(59, 3) = -1 : LINE1(59, 4) = 1066
        LINE1(60, 0) = 1 : LINE1(60, 1) = 1712 : LINE1(60, 2) = 1318 : LINE1(60, 3) = -1 : LINE1(60, 4) = 1066

        LINE1(61, 0) = 1 : LINE1(61, 1) = 990 : LINE1(61, 2) = 1024 : LINE1(61, 3) = -1 : LINE1(61, 4) = 730
        LINE1(62, 0) = 1 : LINE1(62, 1) = 1165 : LINE1(62, 2) = 1024 : LINE1(62, 3) = -1 : LINE1(62, 4) = 730
        LINE1(63, 0) = -9 : LINE1(63, 1) = -9 : LINE1(63, 2) = -9 : LINE1(63, 3) = -9 : LINE1(63, 4) = -9

        ii = -1
250:
        ii = ii + 1
        If LINE1(ii, 0) = -9 Then GoTo 210
        ' A negative code would draw a dashed rule. Every code in the table is positive, so all
        ' rules come out solid.
        If LINE1(ii, 0) >= 0 Then
            LINE.DashStyle = Drawing2D.DashStyle.Solid
        End If

        If LINE1(ii, 0) < 0 Then
            LINE.DashStyle = Drawing2D.DashStyle.Dash
        End If


        ' Codes 1 and 3 are remapped to 2 and 3.5 before halving, which gives pens 1 and 1.75
        ' wide.
        If LINE1(ii, 0) = 1 Then LINE1(ii, 0) = 2
        If LINE1(ii, 0) = 3 Then LINE1(ii, 0) = 3.5
        LINE.Width = Math.Abs(LINE1(ii, 0)) / 2
        ' Fills the -1 placeholders from the start point, so the line keeps the same x or the same
        ' y at both ends. Example: row 0, (340, 2790) to (-1, 2693), becomes a vertical line at x
        ' 340 from 2790 down to 2693.
        If LINE1(ii, 3) = -1 Then LINE1(ii, 3) = LINE1(ii, 1)
        If LINE1(ii, 4) = -1 Then LINE1(ii, 4) = LINE1(ii, 2)

        ' Unlike the frame loop, the end point here is converted as an absolute position rather
        ' than as a width and height.
        X3 = LINE1(ii, 1) / 2.54
        Y3 = (I2800 - LINE1(ii, 2) * BAIRITU) / 2.54 - L300
        X4 = LINE1(ii, 3) / 2.54
        Y4 = (I2800 - LINE1(ii, 4) * BAIRITU) / 2.54 - L300
        e.Graphics.DrawLine(LINE, X3 + MAGX, Y3 + MAGY, X4 + MAGX, Y4 + MAGY)

        GoTo 250
210:
        '年度

        LINE.Width = 0.75
        ' Draws thin 0.75 rules across x 147 to 535 (57.874 and 210.63 are these values divided by
        ' 2.54), at y = 2284 - 42 * I.
        For I = 1 To 36

            ' I = 5, 9, 13 and so on up to 33 are skipped, because their heights (2074, 1906, …
            ' 898) are the subject borders already drawn full width by LINE1. I = 1 to 4 are
            ' drawn. Example: I = 9 gives 2284 - 378 = 1906, the height of LINE1 row 15.
            If I > 4 And I Mod 4 = 1 Then GoTo 220
            X3 = 57.874016
            Y3 = (I2800 - (2284 - 42 * I) * BAIRITU) / 2.54 - L300
            X4 = 210.62993
            Y4 = Y3
            e.Graphics.DrawLine(LINE, X3 + MAGX, Y3 + MAGY, X4 + MAGX, Y4 + MAGY)
220:
        Next I
        ' Field table. Column 0 is the column of X(KNN, ·) to print, columns 1 and 2 the x and
        ' bottom-up y, column 3 the character size and column 4 the available length. Column 5 is
        ' the value passed first to PKAN: 0.5 in most rows and 0 in three. A -9 in column 0 ends
        ' the table.
        Dim BLC(187, 5) As Single

        ' Keeps KNN within 1 to 1000 before it indexes X. An out-of-range value falls back to
        ' record 1 and also makes it the last page.
        If KNN < 1 Or KNN > 1000 Then
            KNN = 1 : ENDP = 1
        End If


        ' Rows 0 to 10 fill the header. Columns 16 and 15 go in the top row, and columns 4 and 3
        ' on the ふりがな and 氏名 lines. Column 5 goes in the 性別 box, columns 7 to 9 before 年, 月 and
        ' 日生, and columns 18 to 20 before the second 年, 月 and 日.
        BLC(0, 0) = 16 : BLC(0, 1) = 480 : BLC(0, 2) = 2742 : BLC(0, 3) = 40 : BLC(0, 4) = 350 : BLC(0, 5) = 0.5
        BLC(1, 0) = 15 : BLC(1, 1) = 1620 : BLC(1, 2) = 2742 : BLC(1, 3) = 40 : BLC(1, 4) = 350 : BLC(1, 5) = 0.5
        BLC(2, 0) = 4 : BLC(2, 1) = 518 : BLC(2, 2) = 2644 : BLC(2, 3) = 30 : BLC(2, 4) = 380 : BLC(2, 5) = 0.5
        BLC(3, 0) = 3 : BLC(3, 1) = 518 : BLC(3, 2) = 2581 : BLC(3, 3) = 40 : BLC(3, 4) = 380 : BLC(3, 5) = 0.5
        BLC(4, 0) = 5 : BLC(4, 1) = 842 : BLC(4, 2) = 2552 : BLC(4, 3) = 35 : BLC(4, 4) = 70 : BLC(4, 5) = 0.5
        BLC(5, 0) = 7 : BLC(5, 1) = 295 : BLC(5, 2) = 2463 : BLC(5, 3) = 35 : BLC(5, 4) = 70 : BLC(5, 5) = 0.5
        BLC(6, 0) = 8 : BLC(6, 1) = 430 : BLC(6, 2) = 2463 : BLC(6, 3) = 35 : BLC(6, 4) = 70 : BLC(6, 5) = 0.5
        BLC(7, 0) = 9 : BLC(7, 1) = 565 : BLC(7, 2) = 2463 : BLC(7, 3) = 35 : BLC(7, 4) = 70 : BLC(7, 5) = 0.5
        BLC(8, 0) = 18 : BLC(8, 1) = 1110 : BLC(8, 2) = 2463 : BLC(8, 3) = 35 : BLC(8, 4) = 70 : BLC(8, 5) = 0.5
        BLC(9, 0) = 19 : BLC(9, 1) = 1220 : BLC(9, 2) = 2463 : BLC(9, 3) = 35 : BLC(9, 4) = 70 : BLC(9, 5) = 0.5
        BLC(10, 0) = 20 : BLC(10, 1) = 1330 : BLC(10, 2) = 2463 : BLC(10, 3) = 35 : BLC(10, 4) = 70 : BLC(10, 5) = 0.5
        ' Rows 11 to 121 fill the 観点 cells with columns 53 to 89, 99 to 135 and 145 to 181, at x
        ' 293, 390 and 487, one cell per 42-unit row. These are the ranges turned into a mark at
        ' label 300.
        BLC(11, 0) = 53 : BLC(11, 1) = 293 : BLC(11, 2) = 2263 : BLC(11, 3) = 35 : BLC(11, 4) = 70 : BLC(11, 5) = 0.5
        BLC(12, 0) = 54 : BLC(12, 1) = 293 : BLC(12, 2) = 2221 : BLC(12, 3) = 35 : BLC(12, 4) = 70 : BLC(12, 5) = 0.5
        BLC(13, 0) = 55 : BLC(13, 1) = 293 : BLC(13, 2) = 2179 : BLC(13, 3) = 35 : BLC(13, 4) = 50 : BLC(13, 5) = 0.5
        BLC(14, 0) = 56 : BLC(14, 1) = 293 : BLC(14, 2) = 2137 : BLC(14, 3) = 35 : BLC(14, 4) = 40 : BLC(14, 5) = 0.5
        BLC(15, 0) = 57 : BLC(15, 1) = 293 : BLC(15, 2) = 2095 : BLC(15, 3) = 35 : BLC(15, 4) = 70 : BLC(15, 5) = 0.5
        BLC(16, 0) = 58 : BLC(16, 1) = 293 : BLC(16, 2) = 2053 : BLC(16, 3) = 35 : BLC(16, 4) = 70 : BLC(16, 5) = 0.5
        BLC(17, 0) = 59 : BLC(17, 1) = 293 : BLC(17, 2) = 2011 : BLC(17, 3) = 35 : BLC(17, 4) = 70 : BLC(17, 5) = 0.5
        BLC(18, 0) = 60 : BLC(18, 1) = 293 : BLC(18, 2) = 1969 : BLC(18, 3) = 35 : BLC(18, 4) = 70 : BLC(18, 5) = 0.5
        BLC(19, 0) = 61 : BLC(19, 1) = 293 : BLC(19, 2) = 1927 : BLC(19, 3) = 35 : BLC(19, 4) = 70 : BLC(19, 5) = 0.5
        BLC(20, 0) = 62 : BLC(20, 1) = 293 : BLC(20, 2) = 1885 : BLC(20, 3) = 35 : BLC(20, 4) = 70 : BLC(20, 5) = 0.5
        BLC(21, 0) = 63 : BLC(21, 1) = 293 : BLC(21, 2) = 1843 : BLC(21, 3) = 35 : BLC(21, 4) = 70 : BLC(21, 5) = 0.5
        BLC(22, 0) = 64 : BLC(22, 1) = 293 : BLC(22, 2) = 1801 : BLC(22, 3) = 35 : BLC(22, 4) = 70 : BLC(22, 5) = 0.5
        BLC(23, 0) = 65 : BLC(23, 1) = 293 : BLC(23, 2) = 1759 : BLC(23, 3) = 35 : BLC(23, 4) = 70 : BLC(23, 5) = 0.5
        BLC(24, 0) = 66 : BLC(24, 1) = 293 : BLC(24, 2) = 1717 : BLC(24, 3) = 35 : BLC(24, 4) = 70 : BLC(24, 5) = 0.5
        BLC(25, 0) = 67 : BLC(25, 1) = 293 : BLC(25, 2) = 1675 : BLC(25, 3) = 35 : BLC(25, 4) = 70 : BLC(25, 5) = 0.5
        BLC(26, 0) = 68 : BLC(26, 1) = 293 : BLC(26, 2) = 1633 : BLC(26, 3) = 35 : BLC(26, 4) = 70 : BLC(26, 5) = 0.5
        BLC(27, 0) = 69 : BLC(27, 1) = 293 : BLC(27, 2) = 1591 : BLC(27, 3) = 35 : BLC(27, 4) = 70 : BLC(27, 5) = 0.5
        BLC(28, 0) = 70 : BLC(28, 1) = 293 : BLC(28, 2) = 1549 : BLC(28, 3) = 35 : BLC(28, 4) = 70 : BLC(28, 5) = 0.5
        BLC(29, 0) = 71 : BLC(29, 1) = 293 : BLC(29, 2) = 1507 : BLC(29, 3) = 35 : BLC(29, 4) = 70 : BLC(29, 5) = 0.5
        BLC(30, 0) = 72 : BLC(30, 1) = 293 : BLC(30, 2) = 1465 : BLC(30, 3) = 35 : BLC(30, 4) = 70 : BLC(30, 5) = 0.5
        BLC(31, 0) = 73 : BLC(31, 1) = 293 : BLC(31, 2) = 1423 : BLC(31, 3) = 35 : BLC(31, 4) = 70 : BLC(31, 5) = 0.5
        BLC(32, 0) = 74 : BLC(32, 1) = 293 : BLC(32, 2) = 1381 : BLC(32, 3) = 35 : BLC(32, 4) = 70 : BLC(32, 5) = 0.5
        BLC(33, 0) = 75 : BLC(33, 1) = 293 : BLC(33, 2) = 1339 : BLC(33, 3) = 35 : BLC(33, 4) = 70 : BLC(33, 5) = 0.5
        BLC(34, 0) = 76 : BLC(34, 1) = 293 : BLC(34, 2) = 1297 : BLC(34, 3) = 35 : BLC(34, 4) = 70 : BLC(34, 5) = 0.5
        BLC(35, 0) = 77 : BLC(35, 1) = 293 : BLC(35, 2) = 1255 : BLC(35, 3) = 35 : BLC(35, 4) = 70 : BLC(35, 5) = 0.5
        BLC(36, 0) = 78 : BLC(36, 1) = 293 : BLC(36, 2) = 1213 : BLC(36, 3) = 35 : BLC(36, 4) = 70 : BLC(36, 5) = 0.5
        BLC(37, 0) = 79 : BLC(37, 1) = 293 : BLC(37, 2) = 1171 : BLC(37, 3) = 35 : BLC(37, 4) = 70 : BLC(37, 5) = 0.5
        BLC(38, 0) = 80 : BLC(38, 1) = 293 : BLC(38, 2) = 1129 : BLC(38, 3) = 35 : BLC(38, 4) = 70 : BLC(38, 5) = 0.5
        BLC(39, 0) = 81 : BLC(39, 1) = 293 : BLC(39, 2) = 1087 : BLC(39, 3) = 35 : BLC(39, 4) = 70 : BLC(39, 5) = 0.5
        BLC(40, 0) = 82 : BLC(40, 1) = 293 : BLC(40, 2) = 1045 : BLC(40, 3) = 35 : BLC(40, 4) = 70 : BLC(40, 5) = 0.5
        BLC(41, 0) = 83 : BLC(41, 1) = 293 : BLC(41, 2) = 1003 : BLC(41, 3) = 35 : BLC(41, 4) = 70 : BLC(41, 5) = 0.5
        BLC(42, 0) = 84 : BLC(42, 1) = 293 : BLC(42, 2) = 961 : BLC(42, 3) = 35 : BLC(42, 4) = 70 : BLC(42, 5) = 0.5
        BLC(43, 0) = 85 : BLC(43, 1) = 293 : BLC(43, 2) = 919 : BLC(43, 3) = 35 : BLC(43, 4) = 70 : BLC(43, 5) = 0.5
        BLC(44, 0) = 86 : BLC(44, 1) = 293 : BLC(44, 2) = 877 : BLC(44, 3) = 35 : BLC(44, 4) = 70 : BLC(44, 5) = 0.5
        BLC(45, 0) = 87 : BLC(45, 1) = 293 : BLC(45, 2) = 835 : BLC(45, 3) = 35 : BLC(45, 4) = 70 : BLC(45, 5) = 0.5
        BLC(46, 0) = 88 : BLC(46, 1) = 293 : BLC(46, 2) = 793 : BLC(46, 3) = 35 : BLC(46, 4) = 70 : BLC(46, 5) = 0.5
        BLC(47, 0) = 89 : BLC(47, 1) = 293 : BLC(47, 2) = 751 : BLC(47, 3) = 35 : BLC(47, 4) = 70 : BLC(47, 5) = 0.5

        BLC(48, 0) = 99 : BLC(48, 1) = 390 : BLC(48, 2) = 2263 : BLC(48, 3) = 35 : BLC(48, 4) = 70 : BLC(48, 5) = 0.5
        BLC(49, 0) = 100 : BLC(49, 1) = 390 : BLC(49, 2) = 2221 : BLC(49, 3) = 35 : BLC(49, 4) = 70 : BLC(49, 5) = 0.5
        BLC(50, 0) = 101 : BLC(50, 1) = 390 : BLC(50, 2) = 2179 : BLC(50, 3) = 35 : BLC(50, 4) = 50 : BLC(50, 5) = 0.5
        BLC(51, 0) = 102 : BLC(51, 1) = 390 : BLC(51, 2) = 2137 : BLC(51, 3) = 35 : BLC(51, 4) = 40 : BLC(51, 5) = 0.5
        BLC(52, 0) = 103 : BLC(52, 1) = 390 : BLC(52, 2) = 2095 : BLC(52, 3) = 35 : BLC(52, 4) = 70 : BLC(52, 5) = 0.5
        BLC(53, 0) = 104 : BLC(53, 1) = 390 : BLC(53, 2) = 2053 : BLC(53, 3) = 35 : BLC(53, 4) = 70 : BLC(53, 5) = 0.5
        BLC(54, 0) = 105 : BLC(54, 1) = 390 : BLC(54, 2) = 2011 : BLC(54, 3) = 35 : BLC(54, 4) = 70 : BLC(54, 5) = 0.5
        BLC(55, 0) = 106 : BLC(55, 1) = 390 : BLC(55, 2) = 1969 : BLC(55, 3) = 35 : BLC(55, 4) = 70 : BLC(55, 5) = 0.5
        BLC(56, 0) = 107 : BLC(56, 1) = 390 : BLC(56, 2) = 1927 : BLC(56, 3) = 35 : BLC(56, 4) = 70 : BLC(56, 5) = 0.5
        BLC(57, 0) = 108 : BLC(57, 1) = 390 : BLC(57, 2) = 1885 : BLC(57, 3) = 35 : BLC(57, 4) = 70 : BLC(57, 5) = 0.5
        BLC(58, 0) = 109 : BLC(58, 1) = 390 : BLC(58, 2) = 1843 : BLC(58, 3) = 35 : BLC(58, 4) = 70 : BLC(58, 5) = 0.5
        BLC(59, 0) = 110 : BLC(59, 1) = 390 : BLC(59, 2) = 1801 : BLC(59, 3) = 35 : BLC(59, 4) = 70 : BLC(59, 5) = 0.5
        BLC(60, 0) = 111 : BLC(60, 1) = 390 : BLC(60, 2) = 1759 : BLC(60, 3) = 35 : BLC(60, 4) = 70 : BLC(60, 5) = 0.5
        BLC(61, 0) = 112 : BLC(61, 1) = 390 : BLC(61, 2) = 1717 : BLC(61, 3) = 35 : BLC(61, 4) = 70 : BLC(61, 5) = 0.5
        BLC(62, 0) = 113 : BLC(62, 1) = 390 : BLC(62, 2) = 1675 : BLC(62, 3) = 35 : BLC(62, 4) = 70 : BLC(62, 5) = 0.5
        BLC(63, 0) = 114 : BLC(63, 1) = 390 : BLC(63, 2) = 1633 : BLC(63, 3) = 35 : BLC(63, 4) = 70 : BLC(63, 5) = 0.5
        BLC(64, 0) = 115 : BLC(64, 1) = 390 : BLC(64, 2) = 1591 : BLC(64, 3) = 35 : BLC(64, 4) = 70 : BLC(64, 5) = 0.5
        BLC(65, 0) = 116 : BLC(65, 1) = 390 : BLC(65, 2) = 1549 : BLC(65, 3) = 35 : BLC(65, 4) = 70 : BLC(65, 5) = 0.5
        BLC(66, 0) = 117 : BLC(66, 1) = 390 : BLC(66, 2) = 1507 : BLC(66, 3) = 35 : BLC(66, 4) = 70 : BLC(66, 5) = 0.5
        BLC(67, 0) = 118 : BLC(67, 1) = 390 : BLC(67, 2) = 1465 : BLC(67, 3) = 35 : BLC(67, 4) = 70 : BLC(67, 5) = 0.5
        BLC(68, 0) = 119 : BLC(68, 1) = 390 : BLC(68, 2) = 1423 : BLC(68, 3) = 35 : BLC(68, 4) = 70 : BLC(68, 5) = 0.5
        BLC(69, 0) = 120 : BLC(69, 1) = 390 : BLC(69, 2) = 1381 : BLC(69, 3) = 35 : BLC(69, 4) = 70 : BLC(69, 5) = 0.5
        BLC(70, 0) = 121 : BLC(70, 1) = 390 : BLC(70, 2) = 1339 : BLC(70, 3) = 35 : BLC(70, 4) = 70 : BLC(70, 5) = 0.5
        BLC(71, 0) = 122 : BLC(71, 1) = 390 : BLC(71, 2) = 1297 : BLC(71, 3) = 35 : BLC(71, 4) = 70 : BLC(71, 5) = 0.5
        BLC(72, 0) = 123 : BLC(72, 1) = 390 : BLC(72, 2) = 1255 : BLC(72, 3) = 35 : BLC(72, 4) = 70 : BLC(72, 5) = 0.5
        BLC(73, 0) = 124 : BLC(73, 1) = 390 : BLC(73, 2) = 1213 : BLC(73, 3) = 35 : BLC(73, 4) = 70 : BLC(73, 5) = 0.5
        BLC(74, 0) = 125 : BLC(74, 1) = 390 : BLC(74, 2) = 1171 : BLC(74, 3) = 35 : BLC(74, 4) = 70 : BLC(74, 5) = 0.5
        BLC(75, 0) = 126 : BLC(75, 1) = 390 : BLC(75, 2) = 1129 : BLC(75, 3) = 35 : BLC(75, 4) = 70 : BLC(75, 5) = 0.5
        BLC(76, 0) = 127 : BLC(76, 1) = 390 : BLC(76, 2) = 1087 : BLC(76, 3) = 35 : BLC(76, 4) = 70 : BLC(76, 5) = 0.5
        BLC(77, 0) = 128 : BLC(77, 1) = 390 : BLC(77, 2) = 1045 : BLC(77, 3) = 35 : BLC(77, 4) = 70 : BLC(77, 5) = 0.5
        BLC(78, 0) = 129 : BLC(78, 1) = 390 : BLC(78, 2) = 1003 : BLC(78, 3) = 35 : BLC(78, 4) = 70 : BLC(78, 5) = 0.5
        BLC(79, 0) = 130 : BLC(79, 1) = 390 : BLC(79, 2) = 961 : BLC(79, 3) = 35 : BLC(79, 4) = 70 : BLC(79, 5) = 0.5
        BLC(80, 0) = 131 : BLC(80, 1) = 390 : BLC(80, 2) = 919 : BLC(80, 3) = 35 : BLC(80, 4) = 70 : BLC(80, 5) = 0.5
        BLC(81, 0) = 132 : BLC(81, 1) = 390 : BLC(81, 2) = 877 : BLC(81, 3) = 35 : BLC(81, 4) = 70 : BLC(81, 5) = 0.5
        BLC(82, 0) = 133 : BLC(82, 1) = 390 : BLC(82, 2) = 835 : BLC(82, 3) = 35 : BLC(82, 4) = 70 : BLC(82, 5) = 0.5
        BLC(83, 0) = 134 : BLC(83, 1) = 390 : BLC(83, 2) = 793 : BLC(83, 3) = 35 : BLC(83, 4) = 70 : BLC(83, 5) = 0.5
        BLC(84, 0) = 135 : BLC(84, 1) = 390 : BLC(84, 2) = 751 : BLC(84, 3) = 35 : BLC(84, 4) = 70 : BLC(84, 5) = 0.5

        BLC(85, 0) = 145 : BLC(85, 1) = 487 : BLC(85, 2) = 2263 : BLC(85, 3) = 35 : BLC(85, 4) = 70 : BLC(85, 5) = 0.5
        BLC(86, 0) = 146 : BLC(86, 1) = 487 : BLC(86, 2) = 2221 : BLC(86, 3) = 35 : BLC(86, 4) = 70 : BLC(86, 5) = 0.5
        BLC(87, 0) = 147 : BLC(87, 1) = 487 : BLC(87, 2) = 2179 : BLC(87, 3) = 35 : BLC(87, 4) = 50 : BLC(87, 5) = 0.5
        BLC(88, 0) = 148 : BLC(88, 1) = 487 : BLC(88, 2) = 2137 : BLC(88, 3) = 35 : BLC(88, 4) = 40 : BLC(88, 5) = 0.5
        BLC(89, 0) = 149 : BLC(89, 1) = 487 : BLC(89, 2) = 2095 : BLC(89, 3) = 35 : BLC(89, 4) = 70 : BLC(89, 5) = 0.5
        BLC(90, 0) = 150 : BLC(90, 1) = 487 : BLC(90, 2) = 2053 : BLC(90, 3) = 35 : BLC(90, 4) = 70 : BLC(90, 5) = 0.5
        BLC(91, 0) = 151 : BLC(91, 1) = 487 : BLC(91, 2) = 2011 : BLC(91, 3) = 35 : BLC(91, 4) = 70 : BLC(91, 5) = 0.5
        BLC(92, 0) = 152 : BLC(92, 1) = 487 : BLC(92, 2) = 1969 : BLC(92, 3) = 35 : BLC(92, 4) = 70 : BLC(92, 5) = 0.5
        BLC(93, 0) = 153 : BLC(93, 1) = 487 : BLC(93, 2) = 1927 : BLC(93, 3) = 35 : BLC(93, 4) = 70 : BLC(93, 5) = 0.5
        BLC(94, 0) = 154 : BLC(94, 1) = 487 : BLC(94, 2) = 1885 : BLC(94, 3) = 35 : BLC(94, 4) = 70 : BLC(94, 5) = 0.5
        BLC(95, 0) = 155 : BLC(95, 1) = 487 : BLC(95, 2) = 1843 : BLC(95, 3) = 35 : BLC(95, 4) = 70 : BLC(95, 5) = 0.5
        BLC(96, 0) = 156 : BLC(96, 1) = 487 : BLC(96, 2) = 1801 : BLC(96, 3) = 35 : BLC(96, 4) = 70 : BLC(96, 5) = 0.5
        BLC(97, 0) = 157 : BLC(97, 1) = 487 : BLC(97, 2) = 1759 : BLC(97, 3) = 35 : BLC(97, 4) = 70 : BLC(97, 5) = 0.5
        BLC(98, 0) = 158 : BLC(98, 1) = 487 : BLC(98, 2) = 1717 : BLC(98, 3) = 35 : BLC(98, 4) = 70 : BLC(98, 5) = 0.5
        BLC(99, 0) = 159 : BLC(99, 1) = 487 : BLC(99, 2) = 1675 : BLC(99, 3) = 35 : BLC(99, 4) = 70 : BLC(99, 5) = 0.5
        BLC(100, 0) = 160 : BLC(100, 1) = 487 : BLC(100, 2) = 1633 : BLC(100, 3) = 35 : BLC(100, 4) = 70 : BLC(100, 5) = 0.5
        BLC(101, 0) = 161 : BLC(101, 1) = 487 : BLC(101, 2) = 1591 : BLC(101, 3) = 35 : BLC(101, 4) = 70 : BLC(101, 5) = 0.5
        BLC(102, 0) = 162 : BLC(102, 1) = 487 : BLC(102, 2) = 1549 : BLC(102, 3) = 35 : BLC(102, 4) = 70 : BLC(102, 5) = 0.5
        BLC(103, 0) = 163 : BLC(103, 1) = 487 : BLC(103, 2) = 1507 : BLC(103, 3) = 35 : BLC(103, 4) = 70 : BLC(103, 5) = 0.5
        BLC(104, 0) = 164 : BLC(104, 1) = 487 : BLC(104, 2) = 1465 : BLC(104, 3) = 35 : BLC(104, 4) = 70 : BLC(104, 5) = 0.5
        BLC(105, 0) = 165 : BLC(105, 1) = 487 : BLC(105, 2) = 1423 : BLC(105, 3) = 35 : BLC(105, 4) = 70 : BLC(105, 5) = 0.5
        BLC(106, 0) = 166 : BLC(106, 1) = 487 : BLC(106, 2) = 1381 : BLC(106, 3) = 35 : BLC(106, 4) = 70 : BLC(106, 5) = 0.5
        BLC(107, 0) = 167 : BLC(107, 1) = 487 : BLC(107, 2) = 1339 : BLC(107, 3) = 35 : BLC(107, 4) = 70 : BLC(107, 5) = 0.5
        BLC(108, 0) = 168 : BLC(108, 1) = 487 : BLC(108, 2) = 1297 : BLC(108, 3) = 35 : BLC(108, 4) = 70 : BLC(108, 5) = 0.5
        BLC(109, 0) = 169 : BLC(109, 1) = 487 : BLC(109, 2) = 1255 : BLC(109, 3) = 35 : BLC(109, 4) = 70 : BLC(109, 5) = 0.5
        BLC(110, 0) = 170 : BLC(110, 1) = 487 : BLC(110, 2) = 1213 : BLC(110, 3) = 35 : BLC(110, 4) = 70 : BLC(110, 5) = 0.5
        BLC(111, 0) = 171 : BLC(111, 1) = 487 : BLC(111, 2) = 1171 : BLC(111, 3) = 35 : BLC(111, 4) = 70 : BLC(111, 5) = 0.5
        BLC(112, 0) = 172 : BLC(112, 1) = 487 : BLC(112, 2) = 1129 : BLC(112, 3) = 35 : BLC(112, 4) = 70 : BLC(112, 5) = 0.5
        BLC(113, 0) = 173 : BLC(113, 1) = 487 : BLC(113, 2) = 1087 : BLC(113, 3) = 35 : BLC(113, 4) = 70 : BLC(113, 5) = 0.5
        BLC(114, 0) = 174 : BLC(114, 1) = 487 : BLC(114, 2) = 1045 : BLC(114, 3) = 35 : BLC(114, 4) = 70 : BLC(114, 5) = 0.5
        BLC(115, 0) = 175 : BLC(115, 1) = 487 : BLC(115, 2) = 1003 : BLC(115, 3) = 35 : BLC(115, 4) = 70 : BLC(115, 5) = 0.5
        BLC(116, 0) = 176 : BLC(116, 1) = 487 : BLC(116, 2) = 961 : BLC(116, 3) = 35 : BLC(116, 4) = 70 : BLC(116, 5) = 0.5
        BLC(117, 0) = 177 : BLC(117, 1) = 487 : BLC(117, 2) = 919 : BLC(117, 3) = 35 : BLC(117, 4) = 70 : BLC(117, 5) = 0.5
        BLC(118, 0) = 178 : BLC(118, 1) = 487 : BLC(118, 2) = 877 : BLC(118, 3) = 35 : BLC(118, 4) = 70 : BLC(118, 5) = 0.5
        BLC(119, 0) = 179 : BLC(119, 1) = 487 : BLC(119, 2) = 835 : BLC(119, 3) = 35 : BLC(119, 4) = 70 : BLC(119, 5) = 0.5
        BLC(120, 0) = 180 : BLC(120, 1) = 487 : BLC(120, 2) = 793 : BLC(120, 3) = 35 : BLC(120, 4) = 70 : BLC(120, 5) = 0.5
        BLC(121, 0) = 181 : BLC(121, 1) = 487 : BLC(121, 2) = 751 : BLC(121, 3) = 35 : BLC(121, 4) = 70 : BLC(121, 5) = 0.5

        ' Rows 122 to 148 print columns 44 to 52, 90 to 98 and 136 to 144 unchanged, at x 579, 666
        ' and 752, one per subject band.
        BLC(122, 0) = 44 : BLC(122, 1) = 579 : BLC(122, 2) = 2179 : BLC(122, 3) = 40 : BLC(122, 4) = 70 : BLC(122, 5) = 0.5
        BLC(123, 0) = 45 : BLC(123, 1) = 579 : BLC(123, 2) = 1990 : BLC(123, 3) = 40 : BLC(123, 4) = 70 : BLC(123, 5) = 0.5
        BLC(124, 0) = 46 : BLC(124, 1) = 579 : BLC(124, 2) = 1822 : BLC(124, 3) = 40 : BLC(124, 4) = 70 : BLC(124, 5) = 0.5
        BLC(125, 0) = 47 : BLC(125, 1) = 579 : BLC(125, 2) = 1654 : BLC(125, 3) = 40 : BLC(125, 4) = 70 : BLC(125, 5) = 0.5
        BLC(126, 0) = 48 : BLC(126, 1) = 579 : BLC(126, 2) = 1486 : BLC(126, 3) = 40 : BLC(126, 4) = 70 : BLC(126, 5) = 0.5
        BLC(127, 0) = 49 : BLC(127, 1) = 579 : BLC(127, 2) = 1318 : BLC(127, 3) = 40 : BLC(127, 4) = 70 : BLC(127, 5) = 0.5
        BLC(128, 0) = 50 : BLC(128, 1) = 579 : BLC(128, 2) = 1150 : BLC(128, 3) = 40 : BLC(128, 4) = 70 : BLC(128, 5) = 0.5
        BLC(129, 0) = 51 : BLC(129, 1) = 579 : BLC(129, 2) = 982 : BLC(129, 3) = 40 : BLC(129, 4) = 70 : BLC(129, 5) = 0.5
        BLC(130, 0) = 52 : BLC(130, 1) = 579 : BLC(130, 2) = 814 : BLC(130, 3) = 40 : BLC(130, 4) = 70 : BLC(130, 5) = 0.5
        BLC(131, 0) = 90 : BLC(131, 1) = 666 : BLC(131, 2) = 2179 : BLC(131, 3) = 40 : BLC(131, 4) = 70 : BLC(131, 5) = 0.5
        BLC(132, 0) = 91 : BLC(132, 1) = 666 : BLC(132, 2) = 1990 : BLC(132, 3) = 40 : BLC(132, 4) = 70 : BLC(132, 5) = 0.5
        BLC(133, 0) = 92 : BLC(133, 1) = 666 : BLC(133, 2) = 1822 : BLC(133, 3) = 40 : BLC(133, 4) = 70 : BLC(133, 5) = 0.5
        BLC(134, 0) = 93 : BLC(134, 1) = 666 : BLC(134, 2) = 1654 : BLC(134, 3) = 40 : BLC(134, 4) = 70 : BLC(134, 5) = 0.5
        BLC(135, 0) = 94 : BLC(135, 1) = 666 : BLC(135, 2) = 1486 : BLC(135, 3) = 40 : BLC(135, 4) = 70 : BLC(135, 5) = 0.5
        BLC(136, 0) = 95 : BLC(136, 1) = 666 : BLC(136, 2) = 1318 : BLC(136, 3) = 40 : BLC(136, 4) = 70 : BLC(136, 5) = 0.5
        BLC(137, 0) = 96 : BLC(137, 1) = 666 : BLC(137, 2) = 1150 : BLC(137, 3) = 40 : BLC(137, 4) = 70 : BLC(137, 5) = 0.5
        BLC(138, 0) = 97 : BLC(138, 1) = 666 : BLC(138, 2) = 982 : BLC(138, 3) = 40 : BLC(138, 4) = 70 : BLC(138, 5) = 0.5
        BLC(139, 0) = 98 : BLC(139, 1) = 666 : BLC(139, 2) = 814 : BLC(139, 3) = 40 : BLC(139, 4) = 70 : BLC(139, 5) = 0.5
        BLC(140, 0) = 136 : BLC(140, 1) = 752 : BLC(140, 2) = 2179 : BLC(140, 3) = 40 : BLC(140, 4) = 70 : BLC(140, 5) = 0.5
        BLC(141, 0) = 137 : BLC(141, 1) = 752 : BLC(141, 2) = 1990 : BLC(141, 3) = 40 : BLC(141, 4) = 70 : BLC(141, 5) = 0.5
        BLC(142, 0) = 138 : BLC(142, 1) = 752 : BLC(142, 2) = 1822 : BLC(142, 3) = 40 : BLC(142, 4) = 70 : BLC(142, 5) = 0.5
        BLC(143, 0) = 139 : BLC(143, 1) = 752 : BLC(143, 2) = 1654 : BLC(143, 3) = 40 : BLC(143, 4) = 70 : BLC(143, 5) = 0.5
        BLC(144, 0) = 140 : BLC(144, 1) = 752 : BLC(144, 2) = 1486 : BLC(144, 3) = 40 : BLC(144, 4) = 70 : BLC(144, 5) = 0.5
        BLC(145, 0) = 141 : BLC(145, 1) = 752 : BLC(145, 2) = 1318 : BLC(145, 3) = 40 : BLC(145, 4) = 70 : BLC(145, 5) = 0.5
        BLC(146, 0) = 142 : BLC(146, 1) = 752 : BLC(146, 2) = 1150 : BLC(146, 3) = 40 : BLC(146, 4) = 70 : BLC(146, 5) = 0.5
        BLC(147, 0) = 143 : BLC(147, 1) = 752 : BLC(147, 2) = 982 : BLC(147, 3) = 40 : BLC(147, 4) = 70 : BLC(147, 5) = 0.5
        BLC(148, 0) = 144 : BLC(148, 1) = 752 : BLC(148, 2) = 814 : BLC(148, 3) = 40 : BLC(148, 4) = 70 : BLC(148, 5) = 0.5

        ' Rows 149 to 178 are the 行動の記録 cells. Each item owns three consecutive columns, one per
        ' year: columns 243 to 257 at x 1079, 1167 and 1256, and columns 258 to 272 at x 1579,
        ' 1668 and 1756.
        BLC(149, 0) = 243 : BLC(149, 1) = 1079 : BLC(149, 2) = 1255 : BLC(149, 3) = 35 : BLC(149, 4) = 60 : BLC(149, 5) = 0.5
        BLC(150, 0) = 246 : BLC(150, 1) = 1079 : BLC(150, 2) = 1213 : BLC(150, 3) = 35 : BLC(150, 4) = 60 : BLC(150, 5) = 0.5
        BLC(151, 0) = 249 : BLC(151, 1) = 1079 : BLC(151, 2) = 1171 : BLC(151, 3) = 35 : BLC(151, 4) = 60 : BLC(151, 5) = 0.5
        BLC(152, 0) = 252 : BLC(152, 1) = 1079 : BLC(152, 2) = 1129 : BLC(152, 3) = 35 : BLC(152, 4) = 60 : BLC(152, 5) = 0.5
        BLC(153, 0) = 255 : BLC(153, 1) = 1079 : BLC(153, 2) = 1087 : BLC(153, 3) = 35 : BLC(153, 4) = 60 : BLC(153, 5) = 0.5
        BLC(154, 0) = 258 : BLC(154, 1) = 1579 : BLC(154, 2) = 1255 : BLC(154, 3) = 35 : BLC(154, 4) = 60 : BLC(154, 5) = 0.5
        BLC(155, 0) = 261 : BLC(155, 1) = 1579 : BLC(155, 2) = 1213 : BLC(155, 3) = 35 : BLC(155, 4) = 60 : BLC(155, 5) = 0.5
        BLC(156, 0) = 264 : BLC(156, 1) = 1579 : BLC(156, 2) = 1171 : BLC(156, 3) = 35 : BLC(156, 4) = 60 : BLC(156, 5) = 0.5
        BLC(157, 0) = 267 : BLC(157, 1) = 1579 : BLC(157, 2) = 1129 : BLC(157, 3) = 35 : BLC(157, 4) = 60 : BLC(157, 5) = 0.5
        BLC(158, 0) = 270 : BLC(158, 1) = 1579 : BLC(158, 2) = 1087 : BLC(158, 3) = 35 : BLC(158, 4) = 60 : BLC(158, 5) = 0.5
        BLC(159, 0) = 244 : BLC(159, 1) = 1167 : BLC(159, 2) = 1255 : BLC(159, 3) = 35 : BLC(159, 4) = 60 : BLC(159, 5) = 0.5
        BLC(160, 0) = 247 : BLC(160, 1) = 1167 : BLC(160, 2) = 1213 : BLC(160, 3) = 35 : BLC(160, 4) = 60 : BLC(160, 5) = 0.5
        BLC(161, 0) = 250 : BLC(161, 1) = 1167 : BLC(161, 2) = 1171 : BLC(161, 3) = 35 : BLC(161, 4) = 60 : BLC(161, 5) = 0.5
        BLC(162, 0) = 253 : BLC(162, 1) = 1167 : BLC(162, 2) = 1129 : BLC(162, 3) = 35 : BLC(162, 4) = 60 : BLC(162, 5) = 0.5
        BLC(163, 0) = 256 : BLC(163, 1) = 1167 : BLC(163, 2) = 1087 : BLC(163, 3) = 35 : BLC(163, 4) = 60 : BLC(163, 5) = 0.5

        BLC(164, 0) = 259 : BLC(164, 1) = 1668 : BLC(164, 2) = 1255 : BLC(164, 3) = 35 : BLC(164, 4) = 60 : BLC(164, 5) = 0.5
        BLC(165, 0) = 262 : BLC(165, 1) = 1668 : BLC(165, 2) = 1213 : BLC(165, 3) = 35 : BLC(165, 4) = 60 : BLC(165, 5) = 0.5
        BLC(166, 0) = 265 : BLC(166, 1) = 1668 : BLC(166, 2) = 1171 : BLC(166, 3) = 35 : BLC(166, 4) = 60 : BLC(166, 5) = 0.5
        BLC(167, 0) = 268 : BLC(167, 1) = 1668 : BLC(167, 2) = 1129 : BLC(167, 3) = 35 : BLC(167, 4) = 60 : BLC(167, 5) = 0.5
        BLC(168, 0) = 271 : BLC(168, 1) = 1668 : BLC(168, 2) = 1087 : BLC(168, 3) = 35 : BLC(168, 4) = 60 : BLC(168, 5) = 0.5

        BLC(169, 0) = 245 : BLC(169, 1) = 1256 : BLC(169, 2) = 1255 : BLC(169, 3) = 35 : BLC(169, 4) = 60 : BLC(169, 5) = 0.5
        BLC(170, 0) = 248 : BLC(170, 1) = 1256 : BLC(170, 2) = 1213 : BLC(170, 3) = 35 : BLC(170, 4) = 60 : BLC(170, 5) = 0.5
        BLC(171, 0) = 251 : BLC(171, 1) = 1256 : BLC(171, 2) = 1171 : BLC(171, 3) = 35 : BLC(171, 4) = 60 : BLC(171, 5) = 0.5
        BLC(172, 0) = 254 : BLC(172, 1) = 1256 : BLC(172, 2) = 1129 : BLC(172, 3) = 35 : BLC(172, 4) = 60 : BLC(172, 5) = 0.5
        BLC(173, 0) = 257 : BLC(173, 1) = 1256 : BLC(173, 2) = 1087 : BLC(173, 3) = 35 : BLC(173, 4) = 60 : BLC(173, 5) = 0.5

        BLC(174, 0) = 260 : BLC(174, 1) = 1756 : BLC(174, 2) = 1255 : BLC(174, 3) = 35 : BLC(174, 4) = 60 : BLC(174, 5) = 0.5
        BLC(175, 0) = 263 : BLC(175, 1) = 1756 : BLC(175, 2) = 1213 : BLC(175, 3) = 35 : BLC(175, 4) = 60 : BLC(175, 5) = 0.5
        BLC(176, 0) = 266 : BLC(176, 1) = 1756 : BLC(176, 2) = 1171 : BLC(176, 3) = 35 : BLC(176, 4) = 60 : BLC(176, 5) = 0.5
        BLC(177, 0) = 269 : BLC(177, 1) = 1756 : BLC(177, 2) = 1129 : BLC(177, 3) = 35 : BLC(177, 4) = 60 : BLC(177, 5) = 0.5
        BLC(178, 0) = 272 : BLC(178, 1) = 1756 : BLC(178, 2) = 1087 : BLC(178, 3) = 35 : BLC(178, 4) = 60 : BLC(178, 5) = 0.5

        ' Rows 179 to 181 put columns 22 to 24 in the 欠席日数 cells for each year.
        BLC(179, 0) = 22 : BLC(179, 1) = 1070 : BLC(179, 2) = 940 : BLC(179, 3) = 35 : BLC(179, 4) = 100 : BLC(179, 5) = 0.5
        BLC(180, 0) = 23 : BLC(180, 1) = 1070 : BLC(180, 2) = 856 : BLC(180, 3) = 35 : BLC(180, 4) = 100 : BLC(180, 5) = 0.5
        BLC(181, 0) = 24 : BLC(181, 1) = 1070 : BLC(181, 2) = 772 : BLC(181, 3) = 35 : BLC(181, 4) = 100 : BLC(181, 5) = 0.5

        ' Rows 182 and 183 put columns 38 and 40 on the 学校名 and 校長氏名 row at y 235. Rows 184 to 186
        ' put columns 41 to 43 on the date row at 342.
        BLC(182, 0) = 38 : BLC(182, 1) = 300 : BLC(182, 2) = 235 : BLC(182, 3) = 40 : BLC(182, 4) = 500 : BLC(182, 5) = 0
        BLC(183, 0) = 40 : BLC(183, 1) = 1150 : BLC(183, 2) = 235 : BLC(183, 3) = 40 : BLC(183, 4) = 350 : BLC(183, 5) = 0

        BLC(184, 0) = 41 : BLC(184, 1) = 1196 : BLC(184, 2) = 342 : BLC(184, 3) = 35 : BLC(184, 4) = 70 : BLC(184, 5) = 0.5
        BLC(185, 0) = 42 : BLC(185, 1) = 1318 : BLC(185, 2) = 342 : BLC(185, 3) = 35 : BLC(185, 4) = 70 : BLC(185, 5) = 0.5
        BLC(186, 0) = 43 : BLC(186, 1) = 1433 : BLC(186, 2) = 342 : BLC(186, 3) = 35 : BLC(186, 4) = 70 : BLC(186, 5) = 0
        BLC(187, 0) = -9 : BLC(187, 1) = 0 : BLC(187, 2) = 0 : BLC(187, 3) = 0 : BLC(187, 4) = 0 : BLC(187, 5) = 0

        ii = -1
300:
        ii = ii + 1
        If BLC(ii, 0) = -9 Then GoTo 500
        ' Column 0 of the row selects the value, read from the current record only.
        S = X(KNN, BLC(ii, 0))
        J = Val(BLC(ii, 0))
        ' In the 観点 ranges the value is reduced to a mark: anything containing ○, 〇, A or Ａ prints
        ' ○, and anything else prints nothing. Example: "A" and "Ａ" print ○, while "B" prints a
        ' blank.
        If (J >= 53 And J <= 89) Or (J >= 99 And J <= 135) Or (J >= 145 And J <= 181) Then
            If S.Contains("○") Or S.Contains("〇") Or S.Contains("A") Or S.Contains("Ａ") Then S = "○" Else S = ""
        End If

        ' PKAN receives the column-5 value, the text, its box (x, y, size, length), both margins
        ' and the event arguments, with a trailing 0.
        PKAN(BLC(ii, 5), S, BLC(ii, 1), BLC(ii, 2), BLC(ii, 3), BLC(ii, 4), MAGX, MAGY, e, 0)

        GoTo 300
500:
        ' LINE2 is the 1.2-wide pen used for the status circle.
        LINE2 = New Pen(Color.Black, 1)
        LINE2.Width = 1.2

        '欠点記録

526:
        ' An empty column 21 skips the circle entirely.
        If X(KNN, 21) = "" Then GoTo 8

527:
        ' The circle's top is at y 2484, 21 units above the 2463 baseline of the date row, and the
        ' circle is 45 units high.
        Y4 = (I2800 - 2484 * BAIRITU) / 2.54 - L300

        ' A value containing 見 circles the wider span starting at x 1470, 160 long (578.74 and
        ' 62.99 are these values divided by 2.54). This covers the start of the 卒業見込・卒業 label at
        ' 1480.
        If X(KNN, 21).Contains("見") Then
            X4 = 578.7402
            Yoko = 62.992126
            Tate = 45 * BAIRITU / 2.54
            e.Graphics.DrawEllipse(LINE2, X4 + MAGX, Y4 + MAGY, Yoko, Tate)
        End If

        ' 卒 circles the narrower span at x 1652, 85 long, only when 見 is absent, so a value
        ' containing both characters draws a single circle.
        If X(KNN, 21).Contains("卒") And Not X(KNN, 21).Contains("見") Then
            X4 = 650.3937
            Yoko = 33.464565
            Tate = 45 * BAIRITU / 2.54
            e.Graphics.DrawEllipse(LINE2, X4 + MAGX, Y4 + MAGY, Yoko, Tate)
        End If
8:
        ' Text-block table, one row per multi-line field. Column 0 is the column of X(KNN, ·), 1
        ' the line length in full-width units and 2 the maximum number of lines. Columns 3 and 4
        ' are the x and bottom-up y of the first line, and 5 the font size in points. Column 6 is
        ' the step per full-width character and 7 the line spacing, both in tenths of a
        ' millimetre. Rows 1 to 14 are rewritten below from the record's size choices.
        Dim C1(17, 7) As Integer
        C1(0, 0) = 36 : C1(0, 1) = 20 : C1(0, 2) = 3 : C1(0, 3) = 965 : C1(0, 4) = 2645 : C1(0, 5) = 11 : C1(0, 6) = 40 : C1(0, 7) = 46
        C1(1, 0) = 230 : C1(1, 1) = 27 : C1(1, 2) = 8 : C1(1, 3) = 815 : C1(1, 4) = 2339 : C1(1, 5) = 10 : C1(1, 6) = 35 : C1(1, 7) = 41
        C1(2, 0) = 231 : C1(2, 1) = 7 : C1(2, 2) = 3 : C1(2, 3) = 998 : C1(2, 4) = 1881 : C1(2, 5) = 9 : C1(2, 6) = 34 : C1(2, 7) = 38
        C1(3, 0) = 232 : C1(3, 1) = 7 : C1(3, 2) = 3 : C1(3, 3) = 1268 : C1(3, 4) = 1881 : C1(3, 5) = 9 : C1(3, 6) = 34 : C1(3, 7) = 38
        C1(4, 0) = 233 : C1(4, 1) = 7 : C1(4, 2) = 3 : C1(4, 3) = 1538 : C1(4, 4) = 1881 : C1(4, 5) = 9 : C1(4, 6) = 34 : C1(4, 7) = 38
        C1(5, 0) = 234 : C1(5, 1) = 7 : C1(5, 2) = 3 : C1(5, 3) = 998 : C1(5, 4) = 1755 : C1(5, 5) = 9 : C1(5, 6) = 34 : C1(5, 7) = 38
        C1(6, 0) = 235 : C1(6, 1) = 7 : C1(6, 2) = 3 : C1(6, 3) = 1268 : C1(6, 4) = 1755 : C1(6, 5) = 9 : C1(6, 6) = 34 : C1(6, 7) = 38
        C1(7, 0) = 236 : C1(7, 1) = 7 : C1(7, 2) = 3 : C1(7, 3) = 1538 : C1(7, 4) = 1755 : C1(7, 5) = 9 : C1(7, 6) = 34 : C1(7, 7) = 38
        C1(8, 0) = 237 : C1(8, 1) = 7 : C1(8, 2) = 3 : C1(8, 3) = 998 : C1(8, 4) = 1629 : C1(8, 5) = 9 : C1(8, 6) = 34 : C1(8, 7) = 38
        C1(9, 0) = 238 : C1(9, 1) = 7 : C1(9, 2) = 3 : C1(9, 3) = 1268 : C1(9, 4) = 1629 : C1(9, 5) = 9 : C1(9, 6) = 34 : C1(9, 7) = 38
        C1(10, 0) = 239 : C1(10, 1) = 7 : C1(10, 2) = 3 : C1(10, 3) = 1538 : C1(10, 4) = 1629 : C1(10, 5) = 9 : C1(10, 6) = 34 : C1(10, 7) = 38
        C1(11, 0) = 240 : C1(11, 1) = 7 : C1(11, 2) = 4 : C1(11, 3) = 998 : C1(11, 4) = 1503 : C1(11, 5) = 9 : C1(11, 6) = 34 : C1(11, 7) = 38
        C1(12, 0) = 241 : C1(12, 1) = 7 : C1(12, 2) = 4 : C1(12, 3) = 1268 : C1(12, 4) = 1503 : C1(12, 5) = 9 : C1(12, 6) = 34 : C1(12, 7) = 38
        C1(13, 0) = 242 : C1(13, 1) = 7 : C1(13, 2) = 4 : C1(13, 3) = 1538 : C1(13, 4) = 1503 : C1(13, 5) = 9 : C1(13, 6) = 34 : C1(13, 7) = 38
        C1(14, 0) = 273 : C1(14, 1) = 50 : C1(14, 2) = 10 : C1(14, 3) = 70 : C1(14, 4) = 660 : C1(14, 5) = 10 : C1(14, 6) = 36 : C1(14, 7) = 42
        C1(15, 0) = 25 : C1(15, 1) = 19 : C1(15, 2) = 2 : C1(15, 3) = 1185 : C1(15, 4) = 957 : C1(15, 5) = 9 : C1(15, 6) = 31 : C1(15, 7) = 37
        C1(16, 0) = 26 : C1(16, 1) = 19 : C1(16, 2) = 2 : C1(16, 3) = 1185 : C1(16, 4) = 873 : C1(16, 5) = 9 : C1(16, 6) = 31 : C1(16, 7) = 37
        C1(17, 0) = 27 : C1(17, 1) = 19 : C1(17, 2) = 2 : C1(17, 3) = 1185 : C1(17, 4) = 789 : C1(17, 5) = 9 : C1(17, 6) = 31 : C1(17, 7) = 37
        ii = -1
550:
        ii = ii + 1
        ' A CR is appended so every text ends with a line break. The scan at label 600 then always
        ' finds an end, and u reaching that last index stops the block.
        S = X(KNN, C1(ii, 0)) & vbCr
        ' An empty field draws nothing and skips straight to the next row.
        If X(KNN, C1(ii, 0)) = "" Then GoTo 750

        ' A leading CR gets a space in front because r = 0 is read below as "no break found".
        ' Without the space, a text opening with a line break would be printed as one long line.
        If Asc(S.Substring(0, 1)) = 13 Then
            S = " " & S
        End If
        X3 = S.Length

        If Asc(S.Substring(0, 1)) = 13 Then
            S = " " & S
        End If
        X3 = S.Length

        ' Field 230 reads its font choice from column 275: "8" to "12", with anything else treated
        ' as "8". The choice is kept in RBTSW(1), and each value sets size, line length, line
        ' count, step and spacing together; larger type gives fewer characters and fewer lines.
        ' Example: "10" gives size 10, 28 per line, 9 lines, step 34 and spacing 39.
        If C1(ii, 0) = 230 Then
            RBTSW(1) = X(KNN, 275)
            If RBTSW(1) <> "8" And RBTSW(1) <> "9" And RBTSW(1) <> "10" And RBTSW(1) <> "11" And RBTSW(1) <> "12" Then RBTSW(1) = "8"

            If RBTSW(1) = "8" Then
                C1(ii, 5) = 8
                C1(ii, 1) = 33
                C1(ii, 2) = 11
                C1(ii, 6) = 29
                C1(ii, 7) = 33
            End If

            If RBTSW(1) = "9" Then
                C1(ii, 5) = 9
                C1(ii, 1) = 32
                C1(ii, 2) = 10
                C1(ii, 6) = 30
                C1(ii, 7) = 35
            End If
            If RBTSW(1) = "10" Then
                C1(ii, 5) = 10
                C1(ii, 1) = 28
                C1(ii, 2) = 9
                C1(ii, 6) = 34
                C1(ii, 7) = 39
            End If
            If RBTSW(1) = "11" Then
                C1(ii, 5) = 11
                C1(ii, 1) = 25
                C1(ii, 2) = 8
                C1(ii, 6) = 38
                C1(ii, 7) = 45
            End If
            If RBTSW(1) = "12" Then
                C1(ii, 5) = 12
                C1(ii, 1) = 23
                C1(ii, 2) = 7
                C1(ii, 6) = 41
                C1(ii, 7) = 51
            End If
        End If

        ' Fields 231 to 239 share the choice in column 276: "7" to "11", defaulting to "8". Choice
        ' "8" also raises the first line by 2 units, and "11" lowers it by 7.
        If C1(ii, 0) >= 231 And C1(ii, 0) <= 239 Then
            RBTSW(2) = X(KNN, 276)
            If RBTSW(2) <> "7" And RBTSW(2) <> "8" And RBTSW(2) <> "9" And RBTSW(2) <> "10" And RBTSW(2) <> "11" Then RBTSW(2) = "8"

            If RBTSW(2) = "7" Then
                C1(ii, 5) = 7
                C1(ii, 1) = 9
                C1(ii, 2) = 4
                C1(ii, 6) = 28
                C1(ii, 7) = 27
            End If
            If RBTSW(2) = "8" Then
                C1(ii, 5) = 8
                C1(ii, 1) = 8
                C1(ii, 2) = 4
                C1(ii, 4) = C1(ii, 4) + 2
                C1(ii, 6) = 30
                C1(ii, 7) = 30
            End If
            If RBTSW(2) = "9" Then
                C1(ii, 5) = 9
                C1(ii, 1) = 7
                C1(ii, 2) = 3
                C1(ii, 6) = 33
                C1(ii, 7) = 38
            End If
            If RBTSW(2) = "10" Then
                C1(ii, 5) = 10
                C1(ii, 1) = 7
                C1(ii, 2) = 3
                C1(ii, 6) = 35
                C1(ii, 7) = 38
            End If
            If RBTSW(2) = "11" Then
                C1(ii, 5) = 11
                C1(ii, 1) = 6
                C1(ii, 2) = 2
                C1(ii, 4) = C1(ii, 4) - 7
                C1(ii, 6) = 38
                C1(ii, 7) = 48
            End If
        End If
        ' Fields 240 to 242 use the same column-276 choice. They allow more lines at each size (3
        ' to 6, against 2 to 4), use spacing 26 for "7" and have no shift for "8".
        If C1(ii, 0) >= 240 And C1(ii, 0) <= 242 Then
            RBTSW(2) = X(KNN, 276)
            If RBTSW(2) <> "7" And RBTSW(2) <> "8" And RBTSW(2) <> "9" And RBTSW(2) <> "10" And RBTSW(2) <> "11" Then RBTSW(2) = "8"

            If RBTSW(2) = "7" Then
                C1(ii, 5) = 7
                C1(ii, 1) = 9
                C1(ii, 2) = 6
                C1(ii, 6) = 28
                C1(ii, 7) = 26
            End If
            If RBTSW(2) = "8" Then
                C1(ii, 5) = 8
                C1(ii, 1) = 8
                C1(ii, 2) = 5
                C1(ii, 6) = 30
                C1(ii, 7) = 30
            End If
            If RBTSW(2) = "9" Then
                C1(ii, 5) = 9
                C1(ii, 1) = 7
                C1(ii, 2) = 4
                C1(ii, 6) = 33
                C1(ii, 7) = 38
            End If
            If RBTSW(2) = "10" Then
                C1(ii, 5) = 10
                C1(ii, 1) = 7
                C1(ii, 2) = 4
                C1(ii, 6) = 35
                C1(ii, 7) = 38
            End If
            If RBTSW(2) = "11" Then
                C1(ii, 5) = 11
                C1(ii, 1) = 6
                C1(ii, 2) = 3
                C1(ii, 4) = C1(ii, 4) - 7
                C1(ii, 6) = 38
                C1(ii, 7) = 48
            End If
        End If

        ' Field 273 takes its choice from column 277: "8" to "12", defaulting to "8". Choices "11"
        ' and "12" also move the block left to x 65 and 60.
        If C1(ii, 0) = 273 Then
            RBTSW(3) = X(KNN, 277)
            If RBTSW(3) <> "8" And RBTSW(3) <> "9" And RBTSW(3) <> "10" And RBTSW(3) <> "11" And RBTSW(3) <> "12" Then RBTSW(3) = "8"

            If RBTSW(3) = "8" Then
                C1(ii, 5) = 8
                C1(ii, 1) = 57
                C1(ii, 2) = 9
                C1(ii, 6) = 30
                C1(ii, 7) = 31
            End If
            If RBTSW(3) = "9" Then
                C1(ii, 5) = 9
                C1(ii, 1) = 55
                C1(ii, 2) = 8
                C1(ii, 6) = 31
                C1(ii, 7) = 35
            End If

            If RBTSW(3) = "10" Then
                C1(ii, 5) = 10
                C1(ii, 1) = 47
                C1(ii, 2) = 7
                C1(ii, 6) = 36
                C1(ii, 7) = 40
            End If
            If RBTSW(3) = "11" Then
                C1(ii, 5) = 11
                C1(ii, 1) = 43
                C1(ii, 2) = 6
                C1(ii, 6) = 40
                C1(ii, 7) = 46
                C1(ii, 3) = 65
            End If
            If RBTSW(3) = "12" Then
                C1(ii, 5) = 12
                C1(ii, 1) = 41
                C1(ii, 2) = 6
                C1(ii, 6) = 42
                C1(ii, 7) = 46
                C1(ii, 3) = 60
            End If
        End If


        ' l is the start index of the current line, u the index where the next line starts, and v
        ' the number of lines drawn so far.
        l = 0 : v = 0 : u = 0 : v = 0
600:
        ' Scans from l, adding 0.5 per half-width and 1 per full-width character. The line ends at
        ' the first CR, or when the count passes the line length in column 1.
        NRET = 0 : r = 0
        For Fg = l To X3 - 1
            ' At a CR the line ends just before it. The next line starts two characters later,
            ' past the CR and the character after it (the LF of a CR-LF pair).
            If Asc(S.Substring(Fg, 1)) = 13 Then
                r = Fg
                u = Fg + 2
                Exit For

            End If

            If Asc(S.Substring(Fg, 1)) > 0 Then
                NRET = NRET + 0.5
            Else
                NRET = NRET + 1
            End If

            ' When the count passes the limit, the character that overflowed is left off this line
            ' and starts the next one. Example: with a limit of 8 and a run of full-width
            ' characters from l = 0, NRET reaches 9 at Fg = 8, so characters 0 to 7 are drawn and
            ' the next line starts at 8.
            If NRET > C1(ii, 1) Then
                r = Fg : u = Fg
                Exit For
            End If
        Next Fg
        ' r = 0 is taken to mean no break was found. The line then runs up to the character before
        ' the appended CR.
        If r = 0 Then
            r = X3 - 1
            u = r
        End If

        ' A new font is made for each line, sized by column 5 in points.
        f = New Font("ＭＳ 明朝", CInt(C1(ii, 5)), FontStyle.Regular)

        ' KOMA is the step per character from column 6, in page units; half-width characters
        ' advance half of it.
        KOMA = CInt(C1(ii, 6)) / 2.54

        v = v + 1

        X4 = CInt(C1(ii, 3)) / 2.54
        Y4 = (I2800 - (CInt(C1(ii, 4)) - (v - 1) * C1(ii, 7)) * BAIRITU) / 2.54 - 5.5 - 1 - L300

        ' Draws characters l to r - 1, which leaves out the CR at r or the character that
        ' overflowed.
        For I = l To r - 1

            ST = S.Substring(I, 1)
            e.Graphics.DrawString(ST, f, Brushes.Black, X4 + MAGX, Y4 + MAGY)
            If Asc(ST) > 0 Then
                X4 = X4 + KOMA / 2
            Else
                X4 = X4 + KOMA
            End If
        Next I
        ' Stops when the next start reaches the appended CR or when the line count in column 2 is
        ' reached. Text beyond that many lines is not printed.
        If u >= X3 - 1 Or v >= C1(ii, 2) Then GoTo 700
        ' The next line begins where the scan set u. The font is disposed here because a new one
        ' is made at the top of the loop.
        l = u

        f.Dispose()
        GoTo 600
700:
        ' The last line's font is disposed here; skipped empty fields never create one.
        f.Dispose()

750:
        ' Rows 0 to 17 are processed in order, and after row 17 control falls through to the page
        ' end.
        If ii < 17 Then GoTo 550

800:
        ' Both pens are created for each page and disposed before the page is finished.
        LINE.Dispose()
        LINE2.Dispose()
        ' With a filter active, the job ends as soon as SYUS equals the number of pages wanted in
        ' 種別枚数, even if records remain.
        If SYUS = 種別枚数 And SYUS > 0 Then e.HasMorePages = False : Exit Sub

        ' Otherwise, in print mode with records left, another page is requested and KNN moves to
        ' the next record, where the next call's filter starts its search. At ENDP, or in preview,
        ' the job ends.
        If KNN < ENDP And プレビューPG = 0 Then
            e.HasMorePages = True

            KNN = KNN + 1
        Else
            e.HasMorePages = False
        End If
    End Sub
End Class
