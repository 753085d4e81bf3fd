' Runs the file and print commands of the form: new, open, recently used file, save, save as,
' close, print preview and print. Record data lives in the shared arrays X and XH, indexed by
' record number K and field number. XH holds the values as last loaded or saved, and a difference
' between X and XH sets 保存済みSW to 1. Files are text in the system default encoding: a marker line,
' seven school lines, 13 placeholder lines, the record count NINZUU, then for each record 550
' quoted field lines and an ESC line, written by MYSAVE and parsed back by FILEOPEN. 画面SW picks
' the file: screen 1 uses FileName1 and *.syo, screens 2 and up use FileName2 and *.tyu.
Option Explicit On
Option Infer Off
Imports System.IO
Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offers to save unsaved changes, then on screens 2 and up clears the record data and
    ''' FileName2 and reloads the empty screen. Every path ends at 500, which resets the title, both
    ''' number boxes, KN and KNB.
    ''' </summary>
    Private Sub NewFile(sender As Object, e As EventArgs) Handles NewTSMI.Click, NewB.Click
        保存済みかどうか確認()
        If 保存済みSW <> 0 Then
            If 画面SW = 1 Then FileName = FileName1
            If 画面SW >= 2 Then FileName = FileName2
            Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認",
MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    If FileName <> "" Then
                        MYSAVE()
                    Else
                        MYSAVE0()
                    End If
                    ' MYSAVE0 leaves FileName unchanged when its dialog is cancelled, so an empty
                    ' name here means nothing was saved, and the data is not cleared.
                    If FileName = "" Then GoTo 500
                Case DialogResult.No
                Case Else
                    ' Closing the prompt without Yes or No also skips the clearing, though the
                    ' lines at 500 still run.
                    GoTo 500
            End Select
        End If
        If 画面SW >= 2 Then
            NINZUU = 0
            空文字セット()
            FileName2 = ""
            KN = 0     ' ***** クラス人数テンスウ
            ' KN is 0 while DATALOAD runs and is set to 1 again at 500.
            DATALOAD()
            画面チェンジ(-1)
            FileName2 = ""
        Else

        End If

500:
        If 画面SW = 1 Then Me.Text = "指導要録 － " & FileName1 Else Me.Text = "指導要録 － " & FileName2
        NUD1.Text = "1"
        NUD2.Text = "1"
        KN = 1
        KNB = 1
    End Sub

    Private Sub OpenFile(sender As Object, e As EventArgs) Handles OpenTSMI.Click, OpenB.Click
        保存済みかどうか確認()
        '保存が必要なら
        If 保存済みSW <> 0 Then
            Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認",
MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' UWASAVE(0) saves without the overwrite confirmation; if that save fails or
                    ' its dialog is cancelled, the open dialog is still shown.
                    UWASAVE(0)
                Case DialogResult.No
                Case Else
                    Exit Sub
            End Select
        End If

        Dim dg As New OpenFileDialog()

        If 画面SW = 1 Then dg.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then dg.Filter = "クラスデータ ファイル (*.tyu)|*.tyu"


        If dg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            FileName = dg.FileName
            FILEOPEN()
        End If
    End Sub


    ' The two items of 前回使用ファイル open the file they show.
    Private Sub 前回使用ファイル_Click(sender As Object, e As EventArgs) Handles なしToolStripMenuItem.Click, なしToolStripMenuItem1.Click
        ' sender is late bound and its Text is used as the path; a missing file ends the click
        ' before any save prompt.
        If Not File.Exists(sender.Text) Then Exit Sub
        保存済みかどうか確認()
        If 保存済みSW <> 0 Then
            Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認",
MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    UWASAVE(0)
                Case DialogResult.No
                Case Else
                    Exit Sub
            End Select
        End If
        FileName = sender.Text
        FILEOPEN()
    End Sub

    Private Sub FILEOPEN()
        NUD1.Text = "1"
        NUD2.Text = "1"
        KN = 1
        KNB = 1
        Dim DK1, DK2 As String
        Dim DK3, DKO4, DKO5 As Integer
        Dim r As StreamReader = Nothing
        ' On Error Resume Next stays in force until the file is closed, so a failed open leaves r
        ' as Nothing, and any later read or conversion error moves on to the next statement.
        On Error Resume Next
        r = New StreamReader(FileName, System.Text.Encoding.Default)
        If r Is Nothing Then
            On Error GoTo 0
            MsgBox("ファイルを開けませんでした。" & vbCrLf & FileName, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If 画面SW < 2 Then

        Else

        End If
100:
        DK2 = r.ReadLine
        ' Only on screens 2 and up must the first line be the 個人データ marker; on screen 1 it is read
        ' and ignored.
        If 画面SW >= 2 And DK2 <> "個人データ" Then
            r.Close()
            MsgBox("このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        学校名称TB.Text = r.ReadLine
        学校住所1TB.Text = r.ReadLine
        学校住所2TB.Text = r.ReadLine
        学年CB.Text = r.ReadLine
        分校名称TB.Text = r.ReadLine
        分校住所1TB.Text = r.ReadLine
        分校住所2TB.Text = r.ReadLine
        For I = 1 To 13 ' *************************************** 個人項目数
            DK2 = r.ReadLine
        Next

        NINZUU = r.ReadLine
        空文字セット()
150:

        K = 1
        I = 0
        Do
151:
            I = I + 1
            DK3 = r.Read
            If DK3 = -1 Then Exit Do
            ' Character 27 ends a record; the next two reads consume the line break that WriteLine
            ' added after it. Reading stops at the record whose number reaches NINZUU.
            If DK3 = 27 Then
                If K < NINZUU Then
                    DKO4 = r.Read
                    DKO5 = r.Read
                    K = K + 1
                    I = 0
                    GoTo 151
                Else
                    Exit Do
                End If
            Else
                DK1 = ""
                ' Each field ends at a quote followed by a carriage return, so line breaks inside
                ' a value are kept. For the line "ab" the loop collects a and b, stops at the
                ' quote and CR, stores "ab" in X and XH, and reads the LF.
                If DK3 = 34 Then
                    Do
160:                    DKO4 = r.Read
                        If DKO4 = -1 Then GoTo 200
                        If DKO4 <> 34 Then
                            DK1 = DK1 & ChrW(DKO4)
                        Else
                            If DKO4 = 34 Then
                                DKO5 = r.Read
                                If DKO5 <> 13 Then
                                    DK1 = DK1 & ChrW(DKO4)
                                Else
                                    Exit Do
                                End If
                            Else
                                GoTo 200
                            End If
                        End If
                    Loop
                    X(K, I) = DK1
                    XH(K, I) = DK1
                    DKO5 = r.Read
                Else
                    ' A field that does not start with a quote ends parsing; the values read
                    ' before it are kept.
                    GoTo 200
                End If
            End If
        Loop
200:
        r.Close()
        r.Dispose()
        On Error GoTo 0
        ' The open file becomes the current name only for the kind of data the screen shows.
        If 画面SW = 1 Then FileName1 = FileName
        If 画面SW >= 2 Then FileName2 = FileName
        If 画面SW >= 2 Then
            KN = 1
            DATALOAD()
            画面チェンジ(-1)
        End If

        Me.Text = "指導要録 － " & FileName
        保存済みSW = 0
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveTSMI.Click, SaveB.Click
        UWASAVE(1)

    End Sub

    ''' <summary>
    ''' With e = 0 the save starts at once. Any other value first shows both file names with OK and
    ''' Cancel. Screens 5 to 11 run 個人学籍SAVE(0) before writing, and an empty name goes to the Save
    ''' As dialog.
    ''' </summary>
    Private Sub UWASAVE(e)
        If e = 0 Then GoTo 2000
        If MsgBox(FileName1 & vbCrLf & FileName2, MsgBoxStyle.OkCancel, "上書き保存確認") = MsgBoxResult.Cancel Then Exit Sub
2000:
        If 画面SW = 1 Then FileName = FileName1
        If 画面SW >= 2 Then FileName = FileName2
        If 画面SW >= 5 And 画面SW <= 11 Then 個人学籍SAVE(0)
        If FileName <> "" Then
            MYSAVE()
        Else
            MYSAVE0()
        End If


    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsTSMI.Click
        MYSAVE0()
    End Sub

    ''' <summary>
    ''' Shows the Save As dialog, titled and filtered by screen and prefilled with the current name.
    ''' On OK it records the new name in FileName and FileName1 or FileName2, then writes through
    ''' MYSAVE. On Cancel nothing changes.
    ''' </summary>
    Private Sub MYSAVE0()
        Dim SD As New SaveFileDialog()

        If 画面SW = 1 Then
            SD.Title = "初期登録用ファイルの名前を付けて保存"
        Else
            SD.Title = "クラス個人データ用ファイルの名前を付けて保存"
        End If
        If 画面SW = 1 Then SD.FileName = FileName1
        If 画面SW >= 2 Then SD.FileName = FileName2
        If 画面SW = 1 Then SD.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then SD.Filter = "クラスデータ ファイル (*.tyu)|*.tyu"

        If SD.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            FileName = SD.FileName
            If 画面SW = 1 Then FileName1 = FileName
            If 画面SW >= 2 Then FileName2 = FileName
            If 画面SW >= 5 And 画面SW <= 11 Then 個人学籍SAVE(0)
            MYSAVE()
        End If
    End Sub
    ''' <summary>
    ''' Writes the data to FileName in the layout FILEOPEN reads. Then it copies X into XH and
    ''' clears 保存済みSW. If the file cannot be opened it returns with 保存済みSW unchanged.
    ''' </summary>
    Private Sub MYSAVE()
10:
        情報保管()
        If 画面SW >= 2 Then DATASAVE(0)
100:
        Dim MOJI As String
        Dim N As Integer
        Dim w As StreamWriter = Nothing
        On Error Resume Next
        ' False replaces any existing file, and Encoding.Default matches the reader in FILEOPEN.
        w = New StreamWriter(FileName, False, System.Text.Encoding.Default)
        If w Is Nothing Then
            On Error GoTo 0
            MsgBox("ファイルを保存できませんでした。" & vbCrLf & FileName, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        w.NewLine = vbCrLf

        If 画面SW < 2 Then

        Else

        End If
200:
        ' Finds the highest record with text in fields 2 to 544. A character other than a
        ' half-width space, a full-width space, CR or LF counts as text. If records 1 to 30 hold
        ' data and record 31 holds only spaces, NINZUU becomes 30. If no record qualifies, NINZUU
        ' keeps its previous value.
        For K = 1000 To 1 Step -1
            For I = 1 To 544
                If X(K, I) = "" Or I = 1 Then GoTo 201
                For N = 0 To X(K, I).Length - 1
                    MOJI = X(K, I).Substring(N, 1)
                    If MOJI <> " " And MOJI <> "　" And Asc(MOJI) <> 13 And Asc(MOJI) <> 10 Then
                        NINZUU = K
                        I = 544
                        K = 1
                        Exit For
                    End If
                Next
201:
            Next
        Next
        w.WriteLine("個人データ")
        w.WriteLine(学校名称TB.Text) ' ********************************** 10008へ追加
        w.WriteLine(学校住所1TB.Text) ' ********************************** 10008へ追加
        w.WriteLine(学校住所2TB.Text) ' ********************************** 10008へ追加
        w.WriteLine(学年CB.Text) ' ********************************** 10008へ追加
        w.WriteLine(分校名称TB.Text) ' ********************************** 10008へ追加
        w.WriteLine(分校住所1TB.Text) ' ********************************** 10008へ追加
        w.WriteLine(分校住所2TB.Text) ' ********************************** 10008へ追加
        ' These 13 placeholder lines match the 13 lines FILEOPEN skips.
        For I = 1 To 13
            w.WriteLine("*")
        Next
        w.WriteLine(NINZUU)

        For K = 1 To NINZUU
            ' Field 1 is rewritten with the record number, so records in the file are numbered 1
            ' to NINZUU. 保存済みかどうか確認 ignores field 1.
            X(K, 1) = K.ToString
            For I = 1 To 550
                If X(K, I) <> "" Then
                    ' Quotes are replaced and trailing spaces trimmed in the file only, so X and
                    ' XH keep the text as the screen shows it. An empty field is still written as
                    ' "", so field positions stay aligned when the file is read back.
                    w.WriteLine("""" & X(K, I).Replace(CHR34, CHR344).TrimEnd & """")
                Else
                    w.WriteLine("""" & X(K, I) & """")
                End If

            Next
            ' FileOpen reads this line as ESC, CR, LF to find the end of a record.
            w.WriteLine(Chr(27))


        Next
300:
        w.Close()

        w.Dispose()
        On Error GoTo 0
        ' After this copy the next comparison finds no change until X is edited again.
        For K = 1 To 1000

            For J = 1 To 550

                XH(K, J) = X(K, J)
            Next
        Next

        If 画面SW = 1 Then
            Me.Text = "指導要録 － " & FileName1
        Else
            Me.Text = "指導要録 － " & FileName2
        End If

        保存済みSW = 0
    End Sub
    ''' <summary>
    ''' Runs DATASAVE(0) on screens 2 to 4 and 個人学籍SAVE(0) on screens 5 to 11, then compares X with
    ''' XH. This method only ever sets 保存済みSW to 1. It is cleared in MYSAVE and FILEOPEN.
    ''' </summary>
    Private Sub 保存済みかどうか確認()


        If 画面SW >= 2 And 画面SW <= 4 Then DATASAVE(0)
        If 画面SW >= 5 And 画面SW <= 11 Then 個人学籍SAVE(0)

        For K = 1 To 1000
            For J = 1 To 550
                ' Field 1 is skipped because MYSAVE renumbers it. Exit For leaves only the field
                ' loop, so the remaining records are still compared.
                If XH(K, J) <> X(K, J) And J <> 1 Then
                    保存済みSW = 1
                    Exit For
                End If
            Next
        Next
    End Sub
    Private Sub ExitToolsStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitTSMI.Click, BackTSB.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When nothing is unsaved, OK hides the form and shows Menuu. When data is unsaved, No does
    ''' the same without saving, and Yes saves through ENDSUB. Cancel keeps the form open in both
    ''' cases.
    ''' </summary>
    Private Sub MAINFORM_FORMCLOSING(SENDER As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim r, W As DialogResult
        情報保管()
        保存済みかどうか確認()

        If 保存済みSW = 0 Then
            r = MessageBox.Show("メニューに戻りますか?", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If r = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
            End If
            If r = Windows.Forms.DialogResult.OK Then
                Me.Hide()
                Menuu.Show()
            End If
        End If
        If 保存済みSW = 1 Then
            W = MessageBox.Show("保存して終了しますか?", "確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If W = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
            End If
            If W = Windows.Forms.DialogResult.No Then
                Me.Hide()
                Menuu.Show()
            End If
            If W = Windows.Forms.DialogResult.Yes Then
                Call ENDSUB()
                ' ENDSUB leaves 保存済みSW at 1 when the write fails or its dialog is cancelled, so
                ' the close is cancelled.
                If 保存済みSW <> 0 Then e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs 個人学籍SAVE(0) on screens 5 to 11, shows FileName2, and switches to screen 2. It saves as
    ''' class data and returns to Menuu only if the save cleared 保存済みSW.
    ''' </summary>
    Private Sub ENDSUB()


        If 画面SW >= 5 And 画面SW <= 11 Then 個人学籍SAVE(0)

        MsgBox(FileName2)
        画面SW = 2
        ' Because 画面SW is now 2, MYSAVE and MYSAVE0 use FileName2 and the *.tyu format.
        FileName = FileName2
        If FileName <> "" Then
            MYSAVE()
        Else
            MYSAVE0()
        End If
        If 保存済みSW <> 0 Then Exit Sub
        Me.Hide()

        Menuu.Show()

    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviewTSMI.Click, PreviewB.Click
        印刷位置LOAD(1)
        Dim ps As System.Drawing.Printing.PaperSize
        Dim printpaper As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Dim dr As DialogResult

        Dim r As Boolean = False
        ' printpaper starts as A4, so the loop ends after its first pass. A4 is chosen when the
        ' printer lists it; otherwise the printer's default paper stays.
        Do
            For Each ps In Me.DBPrintDocument.PrinterSettings.PaperSizes
                If ps.Kind = printpaper Then
                    Me.DBPrintDocument.DefaultPageSettings.PaperSize = ps
                    r = True
                End If
            Next

            If r = False And printpaper <> System.Drawing.Printing.PaperKind.A4 Then
                printpaper = System.Drawing.Printing.PaperKind.A4
            Else
                Exit Do
            End If
        Loop

        Me.DBPrintDocument.DefaultPageSettings.Landscape = False    '横にしたい時この行の"False"を"True"に変更

        dr = PageSetupDialog1.ShowDialog

        ' Cancelling page setup ends the preview before anything is shown.
        If dr = DialogResult.Cancel Then Exit Sub

        pasize = Me.DBPrintPreviewDialog.Document.DefaultPageSettings.PaperSize.PaperName
        DBPrintPreviewDialog.Document = DBPrintDocument
        DBPrintPreviewDialog.StartPosition = FormStartPosition.CenterScreen
        DBPrintPreviewDialog.Width = 800
        DBPrintPreviewDialog.Height = 700
        ' page is set to 1 before every preview and every print run.
        page = 1
        DBPrintPreviewDialog.ShowDialog()

    End Sub
    ''' <summary>
    ''' Runs DATASAVE(0), then names the document by screen: screens 3 and 4 replace the name set
    ''' when omourasw is 1. The page setup dialog allows only a paper choice.
    ''' </summary>
    Private Sub 印刷位置LOAD(omourasw)
        DATASAVE(0)
        If omourasw = 1 Then DBPrintDocument.DocumentName = "学籍の記録"
        If 画面SW = 3 Then
            DBPrintDocument.DocumentName = "指導の記録(表)"
        End If
        If 画面SW = 4 Then
            DBPrintDocument.DocumentName = "指導の記録(裏)"
        End If


        Me.PageSetupDialog1.AllowPaper = True
        Me.PageSetupDialog1.AllowOrientation = False
        Me.PageSetupDialog1.AllowMargins = False
        Me.PrintDialog1.AllowSelection = False

    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintTSMI.Click, PrintB.Click
        PRIN1()
    End Sub

    ''' <summary>
    ''' Shows the print dialog, then page setup, then sets the first record in KNN and the last in
    ''' ENDP before printing. Cancelling either dialog prints nothing.
    ''' </summary>
    Private Sub PRIN1()
        Dim dr As DialogResult
        印刷位置LOAD(1)

        Me.PrintDialog1.Document = DBPrintDocument


        Dim MOJI As String
        Dim N As Integer
        Dim ps As System.Drawing.Printing.PaperSize
        Dim printpaper As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Dim r As Boolean = False
        Do
            For Each ps In Me.DBPrintDocument.PrinterSettings.PaperSizes ' 印刷用PaperSizesコレクションを取得する
                If ps.Kind = printpaper Then
                    Me.DBPrintDocument.DefaultPageSettings.PaperSize = ps
                    r = True
                End If
            Next

            If r = False And printpaper <> System.Drawing.Printing.PaperKind.A4 Then
                printpaper = System.Drawing.Printing.PaperKind.A4
            Else
                Exit Do
            End If

            ' 用紙サイズが存在すればその時点でループを抜ける
        Loop
        dr = PrintDialog1.ShowDialog


        If dr = Windows.Forms.DialogResult.OK Then '印刷ボタンを押された場合 
            PageSetupDialog1.Document = DBPrintDocument
            dr = PageSetupDialog1.ShowDialog()


            If dr = Windows.Forms.DialogResult.OK Then
                pasize = Me.PrintDialog1.Document.DefaultPageSettings.PaperSize.PaperName
                '（From : To）の回数繰り返される PrintPageイベント。
                'From（最初の PageNumber）To（最後の PageNumber） 
                STAP = Me.PrintDialog1.PrinterSettings.FromPage
                ENDP = Me.PrintDialog1.PrinterSettings.ToPage
                POIP = CInt(PrintDialog1.PrinterSettings.PrintRange)
                ' Current page or selection prints only the record KN.
                If POIP = System.Drawing.Printing.PrintRange.CurrentPage Or POIP = System.Drawing.Printing.PrintRange.Selection Then
                    KNN = KN

                    ENDP = KNN
                ElseIf POIP = 0 Then
                    ' With the whole range chosen, ENDP becomes the last record holding text,
                    ' using the same test as MYSAVE. If no record qualifies, ENDP keeps the
                    ' dialog's To page.
                    For J = 1000 To 1 Step -1
                        For I = 1 To 544
                            If X(J, I) = "" Or I = 1 Then GoTo 901
                            For N = 0 To X(J, I).Length - 1
                                MOJI = X(J, I).Substring(N, 1)
                                If MOJI <> " " And MOJI <> "　" And Asc(MOJI) <> 13 And Asc(MOJI) <> 10 Then
                                    ENDP = J
                                    I = 544
                                    J = 1
                                    Exit For
                                End If
                            Next
901:
                        Next
                    Next

                    ' Str gives the count with a leading space, such as " 30", and Val reads it
                    ' back. An empty or non-numeric entry gives 0, which cancels printing.
                    MOJI = InputBox("全員の印刷人数を変更する場合は" & vbCrLf & "その人数を入力して下さい。", "全員の印刷人数の確認", Str(ENDP))

                    ENDP = CInt(Val(MOJI))
                    If ENDP = 0 Then Exit Sub
                    KNN = 1


                ElseIf STAP > 0 And ENDP > 0 And POIP = 2 Then
                    ' Range 2 is a From–To page range, and its From page becomes the first record
                    ' printed.
                    KNN = STAP

                Else
                    Exit Sub
                End If
                page = 1
                ' StandardPrintController prints without the progress dialog that Windows Forms
                ' shows by default.
                DBPrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
                DBPrintDocument.Print()
            End If


        Else
            Exit Sub
        End If

    End Sub

End Class
