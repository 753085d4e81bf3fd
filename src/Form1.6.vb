' Prints one payment slip per selected record, one record per page, from the PrintPage event. Each
' call moves the shared record cursor KN to the next record to print. It then draws the fixed
' labels, boxes and rules from sentinel-terminated tables, and fills in the school name, column 3
' of the record and a wrapped text field. It circles the matching course and finally sets
' HasMorePages. KN, COUNTNIN and COUNTP, and the flags SUPERSW2 and POIP, keep their values
' between calls, so they are reset when the first non-preview page of a run starts.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "大域宣言"

    'ページをまたいでの使用
#End Region

#Region "帳票印刷関連"
    ''' <summary>
    ''' Layout values are divided by 2.54 and y is measured upward from I2800, so with the print
    ''' Graphics' default hundredths of an inch a table value of 254 spans one inch. For example, y
    ''' 2330 lands (2450-2330)/2.54 ≈ 47.2 below the top.
    ''' </summary>
    Private Sub 領収証印刷(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles 領収証PrintDocument.PrintPage
        Dim 線ペン As Pen
        Dim 位置 As Single
        Dim 文字フォント As Font
        Dim 文字列, 文字列2 As String
        Dim 開始位置 As Single
        Dim 一文字 As String
        Dim 固定文字表(,) As String
        Dim 四角円表(,), 罫線表(,) As Single
        Dim 終了位置, X1, Y1, W1, H1, 行, 文字幅 As Single
        Dim 印字設定(,) As Integer
        Dim LEFTM, TOPM, プレビュー As Integer
        Dim 文字数, 桁数 As Single
        Dim 開始ページ As Integer
        Dim PX, PY As Single

        If 領収証PrintDocument.PrintController.IsPreview Then
            プレビュー = 1
        Else
            プレビュー = 0
        End If
        ' On the first page of a real print with SUPERSW set, SUPERSW2 marks the run as started
        ' and the cursor and counters restart. This lets printing begin at record 1 even after a
        ' preview has moved them.
        If SUPERSW = 1 And プレビュー = 0 And SUPERSW2 = 0 Then
            SUPERSW2 = 1
            COUNTNIN = 0
            KN = 0
            PAGE = 0
            COUNTP = 0
        End If
        開始ページ = 領収証PrintPreviewDialog.PrintPreviewControl.StartPage
        ' This prompt appears only once per run, before any record has been used. "No" prints only
        ' the page shown in the preview: StartPage is zero-based, so page 3 on screen (StartPage
        ' 2) gives STAP = ENDP = 3.
        If SUPERSW2 = 1 And KN = 0 Then
            Select Case MsgBox("全ページ印刷（はい）　表示ページのみ印刷（いいえ）", MsgBoxStyle.YesNoCancel, "　")
                Case MsgBoxResult.Yes
                    POIP = 0
                Case MsgBoxResult.No
                    POIP = 22
                    STAP = 開始ページ + 1
                    ENDP = 開始ページ + 1
                    COUNTP = 0
                Case MsgBoxResult.Cancel
                    POIP = 0
                    ' Cancel stops the whole job and clears SUPERSW2 so the next print asks again.
                    e.Cancel = True
                    SUPERSW2 = 0
                    Exit Sub
            End Select
        End If

        LEFTM = e.MarginBounds.Left
        TOPM = e.MarginBounds.Top
        ' Fixed offsets replace the margin values just read, moving every drawn item 45 units
        ' left.
        LEFTM = -45
        TOPM = 0
        文字列 = ""
        文字列2 = ""
        一文字 = ""
        I2800 = 2450

        ' Moves KN to the next record to print; going past ZENNIN ends the job without drawing.
        ' With 全員 checked, records with an empty column 12 are counted but skipped. Records that
        ' are neither selected nor covered by 全員 are skipped without counting.
        Do
            KN = KN + 1
            If KN > ZENNIN Then
                SUPERSW2 = 0
                Exit Sub
            End If
            If CheckBox全員.Checked And XX(KN, 12) = "" Then
                COUNTNIN = COUNTNIN + 1
            ElseIf XX(KN, 0) = "1" Or (CheckBox全員.Checked And Not XX(KN, 12) = "") Then
                If POIP = 0 Then
                    Exit Do
                End If
                ' In page-range mode a record prints only when the number of selected records
                ' already passed lies between STAP-1 and ENDP-1. Records before that range are
                ' counted as skipped.
                If Not (COUNTP < STAP - 1 Or COUNTP > ENDP - 1) Then
                    Exit Do
                End If
                COUNTNIN = COUNTNIN + 1
                COUNTP = COUNTP + 1
            End If
        Loop

        固定文字表 = {
            {730, 2538, 53, 420, "領収証紙納付書", 2},
            {1540, 2530, 35, 35, "第", 0},
            {1740, 2530, 35, 35, "号", 0},
            {285, 2460, 35, 35, "科", 0},
            {285, 2365, 35, 35, "目", 0},
            {260, 2305, 35, 80, "証紙", 0},
            {260, 2240, 35, 80, "金額", 0},
            {260, 2180, 35, 80, "納入", 0},
            {260, 2120, 35, 80, "義務", 0},
            {260, 2060, 35, 80, "者　", 0},
            {260, 2000, 35, 80, "住所", 0},
            {260, 1940, 35, 80, "氏名", 0},
            {280, 1820, 40, 40, "摘", 0},
            {280, 1690, 40, 40, "要", 0},
            {260, 1565, 35, 80, "受付", 0},
            {260, 1505, 35, 80, "月日", 0},
            {260, 1445, 35, 80, "受付", 0},
            {260, 1325, 35, 80, "者印", 0},
            {400, 2460, 45, 480, "県立学校手数料", 0},
            {380, 2368, 40, 520, "（高等学校入学選考料）", 0},
            {425, 2302, 40, 230, "全日制課程", 0},
            {425, 2243, 40, 230, "定時制課程", 0},
            {700, 2305, 35, 150, "2,100円", 0},
            {700, 2240, 35, 150, "  850円", 0},
            {935, 2455, 24, 240, "証紙はりつけ欄", 0},
            {860, 1220, 24, 110, "キリトリ", 0},
            {10, 2060, 26, 170, "お願い", 2},
            {10, 1998, 26, 220, "納入義務者は", 2},
            {10, 1936, 26, 220, "右の太ワクの", 2},
            {10, 1874, 26, 220, "ところだけを", 2},
            {10, 1812, 26, 220, "記入してくだ", 2},
            {10, 1750, 26, 90, "さい。", 2},
            {-9, -9, -9, -9, "-9", 0}}
        行 = -1
        ' Each table is read up to its -9 sentinel row, so rows can be added above the sentinel
        ' without changing any count.
        Do
            行 = 行 + 1
            If 固定文字表(行, 4) = "-9" Then
                Exit Do
            End If
            固定文字印刷(固定文字表(行, 0), 固定文字表(行, 1), 固定文字表(行, 2), 固定文字表(行, 3), 固定文字表(行, 4), 固定文字表(行, 5), LEFTM, TOPM, e)
        Loop

        四角円表 = {
            {1, 250, 2500, 1805, 1290, 0, 0},
            {2.6, 250, 2210, 920, 1910, 0, 0},
            {-9, -9, -9, -9, -9, 0, 0}}
        行 = -1
        Do
            行 = 行 + 1
            If 四角円表(行, 0) = -9 Then
                Exit Do
            End If
            四角円印刷(四角円表(行, 0), 四角円表(行, 1), 四角円表(行, 2), 四角円表(行, 3), 四角円表(行, 4), 四角円表(行, 5), 四角円表(行, 6), LEFTM, TOPM, e)
        Loop

        罫線表 = {
            {1, 365, 2500, -1, 1290},
            {1, 920, 2500, -1, 1290},
            {1, 250, 2335, 920, -1},
            {1, 250, 1600, 920, -1},
            {1, 250, 1475, 920, -1},
            {-100, 40, 1220, 770, -1},
            {-100, 1050, 1220, 1790, -1},
            {-9, -9, -9, -9, -9}}
        行 = -1
        Do
            行 = 行 + 1
            If 罫線表(行, 0) = -9 Then
                Exit Do
            End If
            罫線印刷(罫線表(行, 0), 罫線表(行, 1), 罫線表(行, 2), 罫線表(行, 3), 罫線表(行, 4), LEFTM, TOPM, e)
        Loop

        PKAN(0.5, My.Forms.Chousa.S中学名 & "中学校", 640, 2160, 45, 500, LEFTM, TOPM, e)
        PKAN(0.5, XX(KN, 3), 640, 1980, 45, 500, LEFTM, TOPM, e)

        線ペン = New Pen(Color.Black, 1.2F)
        線ペン.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        ' The text in column 10 decides which course caption gets circled. A value containing both
        ' words circles both, and a value containing neither circles none.
        If XX(KN, 10).IndexOf("全日") >= 0 Then
            X1 = 400 / 2.54
            Y1 = (I2800 - 2330) / 2.54
            W1 = 500 / 2.54
            H1 = 60 / 2.54
            e.Graphics.DrawEllipse(線ペン, X1 + LEFTM, Y1 + TOPM, W1, H1)
        End If
        If XX(KN, 10).IndexOf("定時") >= 0 Then
            X1 = 400 / 2.54
            Y1 = (I2800 - 2270) / 2.54
            W1 = 500 / 2.54
            H1 = 60 / 2.54
            e.Graphics.DrawEllipse(線ペン, X1 + LEFTM, Y1 + TOPM, W1, H1)
        End If
        線ペン.Dispose()

        印字設定 = {{36, 14, 3, 380, 2100, 11, 37, 50}}
        行 = 0
        文字列 = XX(KN, 印字設定(行, 0)) & vbCr
        文字数 = 文字列.Length
        開始位置 = 0
        Y1 = 0
        X1 = 0
        Y1 = 0
        Do
            桁数 = 0
            終了位置 = 0
            For 位置 = 開始位置 To 文字数 - 1
                ' A carriage return ends the line, and the next line starts two positions later,
                ' skipping the CR and the character after it.
                If Asc(文字列.Substring(位置, 1)) = 13 Then
                    終了位置 = 位置
                    X1 = 位置 + 2
                    Exit For
                End If
                ' Characters with a positive Asc count as half a column and the rest as a full
                ' column. With a limit of 14, the 29th half-width character pushes the count to
                ' 14.5, so a line holds 28 such characters or 14 full-width ones. The character
                ' that overflows starts the next line.
                If Asc(文字列.Substring(位置, 1)) > 0 Then
                    桁数 = 桁数 + 0.5
                Else
                    桁数 = 桁数 + 1
                End If
                If 桁数 > 印字設定(行, 1) Then
                    終了位置 = 位置
                    X1 = 位置
                    Exit For
                End If
            Next
            ' When no break is found the rest fits, so the line ends at the added vbCr.
            If 終了位置 = 0 Then
                終了位置 = 文字数 - 1
                X1 = 終了位置
            End If
            If 文字フォント IsNot Nothing Then 文字フォント.Dispose()
            文字フォント = New Font("ＭＳ 明朝", 印字設定(行, 5), FontStyle.Regular)
            文字幅 = 印字設定(行, 6) / 2.54
            Y1 = Y1 + 1
            PX = 印字設定(行, 3) / 2.54
            PY = (I2800 - (印字設定(行, 4) - (Y1 - 1) * 印字設定(行, 7))) / 2.54
            For I = 開始位置 To 終了位置 - 1
                一文字 = 文字列.Substring(I, 1)
                e.Graphics.DrawString(一文字, 文字フォント, Brushes.Black, PX + LEFTM, PY + TOPM)
                ' The advance matches the column count: half-width characters move 37/2.54/2 ≈
                ' 7.3, others ≈ 14.6.
                If Asc(一文字) > 0 Then
                    PX = PX + 文字幅 / 2
                Else
                    PX = PX + 文字幅
                End If
            Next
            ' Printing stops when the text runs out or the line limit of 3 is reached, and any
            ' remaining text is dropped.
            If X1 >= 文字数 - 1 Or Y1 >= 印字設定(行, 2) Then
                Exit Do
            End If
            開始位置 = X1
        Loop
        文字フォント.Dispose()

        ' Displayed-page mode prints exactly one page and then resets the run flags.
        If POIP = 22 Then
            e.HasMorePages = False
            SUPERSW2 = 0
            POIP = 0
        Else
            ' COUNTNIN counts the records handled so far, and more pages follow while the number
            ' in TB該当者 is larger. Every ending branch clears SUPERSW2 and POIP so the next run
            ' starts fresh.
            COUNTNIN = COUNTNIN + 1
            If POIP = 2 Then COUNTP = COUNTP + 1
            If POIP = 2 And COUNTP = ENDP Then
                e.HasMorePages = False
                SUPERSW2 = 0
                POIP = 0
            ElseIf Val(TB該当者.Text) > COUNTNIN Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                SUPERSW2 = 0
                POIP = 0
            End If
        End If
    End Sub
#End Region
End Class
