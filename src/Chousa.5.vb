' Runs the form's print and preview commands and keeps the seal image settings in step with its
' controls. Preview and print both clear 種別枚数 and SYUS, then call 印刷位置LOAD, which saves through
' DATASAVE(0) and sets the document name and dialog options. Printing starts from a drop-down
' category item; PRIN1 counts matching rows, shows the print and page setup dialogs, works out KNN
' and ENDP, and sets page to 1 before printing DBPrintDocument. The seal controls write IMGNAME,
' IMGBIG, IMGSAYUU and IMGUESITA, then store them with 情報保管.
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preview always uses "全員" and clears both counters, so a category chosen in an earlier print
    ''' run does not carry over into the preview.
    ''' </summary>
    Private Sub PrintPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviewTSMI.Click, PreviewB.Click


        種別枚数 = 0
        SYUS = 0
        RDB印種 = "全員"
        DBPrintPreviewDialog.Document = DBPrintDocument
        DBPrintPreviewDialog.StartPosition = FormStartPosition.CenterScreen
        DBPrintPreviewDialog.Width = 800
        DBPrintPreviewDialog.Height = 700
        ' Runs before ShowDialog so the data is saved and the document named before the preview
        ' renders.
        Call 印刷位置LOAD(1)

        page = 1

        DBPrintPreviewDialog.ShowDialog()
    End Sub


    ''' <summary>
    ''' omourasw has no type, so it is Object; DATASAVE(0) runs for any value, but only 1 sets the
    ''' name and dialog options.
    ''' </summary>
    Private Sub 印刷位置LOAD(omourasw)
        Call DATASAVE(0)

        If omourasw = 1 Then
            DBPrintDocument.DocumentName = "個人調査書"
        End If

        If omourasw = 1 Then
            PageSetupDialog1.AllowPaper = True
            PageSetupDialog1.AllowOrientation = True
            PageSetupDialog1.AllowMargins = True

        End If
        If omourasw = 1 Then
            PrintDialog1.AllowSelection = True

        End If
    End Sub

    ''' <summary>
    ''' The spin boxes set the offsets in millimetres that the print code reads: 上下TB and 左右TB
    ''' for the sheet, IMGSAYUU and IMGUESITA (shown in 印鑑TB3 and 印鑑TB4) for the seal.
    ''' </summary>
    Private Sub 上下Num_ValueChanged(sender As Object, e As EventArgs) Handles 上下Num.ValueChanged, 左右Num.ValueChanged, 印鑑左右Num.ValueChanged, 印鑑上下Num.ValueChanged
        ' sender is late-bound, so each wired control must expose Value; one decimal is kept, e.g.
        ' 3 becomes "3.0".
        Dim T As String = Format(sender.Value, "0.0")
        If sender Is 上下Num Then 上下TB.Text = T
        If sender Is 左右Num Then 左右TB.Text = T
        If sender Is 印鑑左右Num Then 印鑑TB3.Text = T : IMGSAYUU = T
        If sender Is 印鑑上下Num Then 印鑑TB4.Text = T : IMGUESITA = T
    End Sub

    Private Sub 様式CHB_CheckedChanged(sender As Object, e As EventArgs) Handles 様式CHB.CheckedChanged
        情報保管()
    End Sub

    ''' <summary>
    ''' Any file type is offered; cancelling leaves IMGNAME and the picture unchanged.
    ''' </summary>
    Private Sub 印鑑TB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑TB1.Click, 印鑑Lb1.Click, 印鑑PB.Click
        Dim SFDialog1_csv As New OpenFileDialog
        '印鑑を取り込む
        SFDialog1_csv.Filter = "印鑑画像のファイル (*.*)|*.*"
        If SFDialog1_csv.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            IMGNAME = SFDialog1_csv.FileName
            印鑑TB1.Text = IMGNAME
            印鑑表示()
            調整IMGBIG()
            情報保管()
        End If
    End Sub

    ''' <summary>
    ''' Any key in any of the three boxes copies all three texts unchanged, so the fields can hold
    ''' non-numeric text.
    ''' </summary>
    Private Sub 印鑑TB2_TextChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 印鑑TB4.KeyUp, 印鑑TB3.KeyUp, 印鑑TB2.KeyUp
        IMGBIG = 印鑑TB2.Text
        IMGSAYUU = 印鑑TB3.Text
        IMGUESITA = 印鑑TB4.Text

        情報保管()
    End Sub

    ''' <summary>
    ''' Only the image is cleared; size and offsets stay as they were.
    ''' </summary>
    Private Sub 印鑑削除BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑削除BT.Click
        印鑑TB1.Text = ""
        IMGNAME = ""
        印鑑PB.Image = Nothing
        情報保管()
    End Sub

    Private Sub 調整IMGBIG()
        ' Val reads the leading number and gives 0 for empty or non-numeric text, so "" or "2"
        ' becomes 10, while "3" is kept.
        If Val(IMGBIG) < 3 Then
            IMGBIG = 10
            印鑑TB2.Text = IMGBIG
        End If
    End Sub


    Private Sub PrinTDropDown_Click(sender As Object, e As EventArgs) Handles PrinTDropDown.Click

    End Sub

    Private Sub Tool全員_Click(sender As Object, e As EventArgs) Handles Tool全員.Click
        RDB印種 = "全員"
        Call PRIN1()
    End Sub

    Private Sub Tool前期_Click(sender As Object, e As EventArgs) Handles Tool前期.Click
        RDB印種 = "前期"
        Call PRIN1()
    End Sub

    ''' <summary>
    ''' This handler is wired to Tool後期, and Tool後期_Click below is wired to Tool中高.
    ''' </summary>
    Private Sub Tool推薦_Click(sender As Object, e As EventArgs) Handles Tool後期.Click
        RDB印種 = "後期"

        Call PRIN1()
    End Sub

    Private Sub Tool後期_Click(sender As Object, e As EventArgs) Handles Tool中高.Click
        RDB印種 = "中高"

        Call PRIN1()
    End Sub

    Private Sub Tool２次_Click(sender As Object, e As EventArgs) Handles Tool２次.Click
        RDB印種 = "２次"

        Call PRIN1()
    End Sub

    ''' <summary>
    ''' Printing only starts when a category item is picked from this drop-down.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintTSMI.Click, PrintB.Click
        PrinTDropDown.ShowDropDown()
    End Sub
    Private Sub PRIN1()
        種別枚数 = 0
        SYUS = 0

        Call 印刷位置LOAD(1)
        If RDB印種 = "全員" Then

        Else
            ' Entries 1 to 1000 are tested for the selected category's marker in column 11, so
            ' each entry counts at most once, e.g. "前後" counts in a 前期 run and in a 後期 run.
            KNN = 1
            Do
                If X(KNN, 11) <> "" Then
                    If X(KNN, 11).Contains("前") And RDB印種 = "前期" Then
                        種別枚数 = 種別枚数 + 1
                    End If

                    If X(KNN, 11).Contains("後") And RDB印種 = "後期" Then
                        種別枚数 = 種別枚数 + 1
                    End If

                    If X(KNN, 11).Contains("中") And RDB印種 = "中高" Then
                        種別枚数 = 種別枚数 + 1
                    End If

                    If X(KNN, 11).Contains("次") And RDB印種 = "２次" Then
                        種別枚数 = 種別枚数 + 1
                    End If
                End If
                KNN = KNN + 1
            Loop Until KNN > 1000
            ' The count only stops an empty run; it does not limit what is printed.
            If RDB印種 <> "全員" And 種別枚数 = 0 Then
                MsgBox("該当者なし")
                Exit Sub

            End If
        End If
        PrintDialog1.Document = DBPrintDocument

        BAIRITU2 = 100

        Dim result As DialogResult = PrintDialog1.ShowDialog()

        If (result = DialogResult.OK) Then

            PageSetupDialog1.Document = DBPrintDocument

            ' Cancelling either dialog ends without printing.
            Dim result2 As DialogResult = PageSetupDialog1.ShowDialog()
            If (result2 = DialogResult.OK) Then


                STAP = PrintDialog1.PrinterSettings.FromPage
                ENDP = PrintDialog1.PrinterSettings.ToPage
                POIP = PrintDialog1.PrinterSettings.PrintRange
                ' Current page or selection prints only record KN, as the single page from KN to KN.
                If POIP = System.Drawing.Printing.PrintRange.CurrentPage Or POIP = System.Drawing.Printing.PrintRange.Selection Then  '選択の時
                    KNN = KN
                    ENDP = KNN
                ElseIf POIP = 0 Then  '全員
                    J = 1000
                    Do
                        I = 1
                        Do
                            If X(J, I) = "" Or I = 2 Then


                            Else
                                Dim winic As Integer
                                Dim kai As String
                                For winic = 0 To X(J, I).Length - 1
                                    kai = X(J, I).Substring(winic, 1)
                                    If kai <> " " And kai <> "　" And Asc(kai) <> 13 And Asc(kai) <> 10 Then
                                        ENDP = J
                                        I = 300
                                        J = 1

                                        Exit For

                                    End If
                                Next
                            End If


                            I = I + 1
                        Loop Until I > 300
                        J = J - 1
                    Loop Until J < 1
                    If RDB印種 = "全員" Then

                        Dim kai As String
                        ' The found count is offered as the default; cancel, 0 or non-numeric
                        ' input gives Val 0 and ends without printing.
                        kai = InputBox("全員の印刷人数を変更する場合は" & Chr(13) & Chr(10) & "その人数を入力して下さい。", "全員の印刷人数の確認", Str(ENDP))

                        ENDP = Val(kai)
                        If ENDP = 0 Then Exit Sub
                    End If
                    KNN = 1
                ElseIf STAP > 0 And ENDP > 0 And POIP = 2 Then  'ページ
                    KNN = STAP

                Else
                    ' Any other range, such as SomePages with a zero page number, ends without
                    ' printing.
                    Exit Sub

                End If
                page = 1

                ' StandardPrintController prints without showing a progress dialog.
                DBPrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
                DBPrintDocument.Print()

            End If
        End If
    End Sub

End Class
