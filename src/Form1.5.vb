' Handles the receipt preview and print buttons, and both do nothing unless TB該当者 holds a nonzero
' number. Each resets the shared counters COUNTNIN, KN, PAGE and COUNTP before handing
' 領収証PrintDocument to a dialog. Preview sets SUPERSW to 1 and opens the preview window. Printing
' goes through PRIN2, which needs OK on the print and page-setup dialogs and then prints with
' SUPERSW at 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub 領収証PrintPreview(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 領収証PreviewButton.Click

        ' Val returns 0 for empty or non-numeric text, so nothing is previewed until a number is
        ' entered.
        If Val(TB該当者.Text) = 0 Then
            Exit Sub
        End If

        領収証PrintPreviewDialog.Document = 領収証PrintDocument

        領収証PrintPreviewDialog.StartPosition = FormStartPosition.CenterScreen
        領収証PrintPreviewDialog.Width = 800
        領収証PrintPreviewDialog.Height = 700

        COUNTNIN = 0
        KN = 0
        PAGE = 0
        領収証PrintDocument.DocumentName = "納付書"
        SUPERSW = 1
        SUPERSW2 = 0
        COUNTNIN = 0
        KN = 0
        PAGE = 0
        COUNTP = 0

        領収証PrintPreviewDialog.ShowDialog()
    End Sub

    Private Sub 領収証Print(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 領収証印刷Button.Click
        If Val(TB該当者.Text) = 0 Then
            Exit Sub
        End If
        PRIN2()
    End Sub
    Private Sub PRIN2()
        領収証PrintDialog.Document = 領収証PrintDocument

        'プリンタオプションの取得・設定
        'プリンタオプション←設定値
        Dim btnResult As System.Windows.Forms.DialogResult = 領収証PrintDialog.ShowDialog()
        If (btnResult = System.Windows.Forms.DialogResult.OK) Then

            領収証PageSetupDialog.Document = 領収証PrintDocument

            ' Page setup opens only after the print dialog returns OK, and cancelling either
            ' dialog prints nothing.
            btnResult = 領収証PageSetupDialog.ShowDialog()
            If (btnResult = System.Windows.Forms.DialogResult.OK) Then

                'プリンタ設定のページ指定?
                'ページ指定のデータを変数に設定
                STAP = 領収証PrintDialog.PrinterSettings.FromPage
                ENDP = 領収証PrintDialog.PrinterSettings.ToPage
                POIP = 領収証PrintDialog.PrinterSettings.PrintRange
                '領収書

                If POIP = System.Drawing.Printing.PrintRange.CurrentPage Or POIP = System.Drawing.Printing.PrintRange.Selection Then
                    MsgBox("すべて印刷　か　ページ指定　を　選択してください")
                    Exit Sub
                Else
                    ' PrintRange 0 is AllPages and needs no check, while 2 is SomePages and is
                    ' accepted only when both page numbers are positive, e.g. pages 1 to 3.
                    If POIP = 0 Then

                    Else
                        If STAP > 0 And ENDP > 0 And POIP = 2 Then
                            COUNTP = 0
                        Else
                            Exit Sub
                        End If
                    End If
                End If

                COUNTNIN = 0
                KN = 0
                PAGE = 0
                COUNTP = 0
                SUPERSW = 0
                SUPERSW2 = 0
                領収証PrintDocument.DocumentName = "納付書"
                領収証PrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
                領収証PrintDocument.Print()

            End If
        End If
    End Sub

End Class
