' Sets up and starts a print run. It loads the print position data, preselects A3 paper (A4 when
' 画面SW is 3) and shows the print dialog, then repeats the page setup dialog until the paper
' matches. It then turns the chosen print range into STAP, ENDP and KNN, resets the shared
' counters and calls Print, which raises DBPrintDocument's PrintPage events that read these
' fields.
Imports System.Drawing.Printing

Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    '
    '
    'プリント用設定
    '
    Private Sub PRIN1()
        '連結された子の印刷位置設定データをＬＯＡＤ 
        印刷位置LOAD(1)
        'ダイアログボックスのリンク
        PrintDialog1.Document = DBPrintDocument
        'プリントアウト用比率
        BAIRITU2 = 100
        'ダイアログボックスを開く
        Dim PRC As System.Drawing.Printing.PaperKind = _
            System.Drawing.Printing.PaperKind.A3
        ' A 画面SW of 3 selects A4, and every other value keeps A3.
        If (画面SW = 3) Then
            PRC = System.Drawing.Printing.PaperKind.A4
        End If
        Dim Flag As Boolean = False
        ' If no paper size of the printer matches the wanted kind, the document's default paper
        ' size is left as it was.
        For Each ps As System.Drawing.Printing.PaperSize _
           In DBPrintDocument.PrinterSettings.PaperSizes
            If ps.Kind = PRC Then
                DBPrintDocument.DefaultPageSettings.PaperSize = ps
                Flag = True
            End If
        Next
        Dim dlgResult As DialogResult = PrintDialog1.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            'ダイアログボックスのリンク
            PageSetupDialog1.Document = DBPrintDocument
            ' Cancelling page setup leaves the sub without printing, and a paper name with the
            ' wrong prefix reopens the dialog.
            Do
                'ページ設定
                dlgResult = PageSetupDialog1.ShowDialog()
                If dlgResult = Windows.Forms.DialogResult.OK Then
                    Dim PPName As String
                    PPName = PrintDialog1.Document.DefaultPageSettings.PaperSize.PaperName
                    ' A paper named "custom" is renamed to A3, so it passes the A3 check below.
                    If (PPName = "custom") Then
                        PrintDialog1.Document.DefaultPageSettings.PaperSize.PaperName = "A3"
                        PPName = "A3"
                    End If
                    If (Mid(PPName, 1, 2) <> "A4") And 画面SW = 3 Then
                        MessageBox.Show("A4サイズに指定し直してください", " ", MessageBoxButtons.OK)
                    ElseIf (Mid(PPName, 1, 2) <> "A3") And (画面SW <> 3) Then
                        MessageBox.Show("A3サイズに指定し直してください", " ", MessageBoxButtons.OK)
                    Else
                        Exit Do
                    End If
                Else
                    Exit Sub
                End If
            Loop
            STAP = PrintDialog1.PrinterSettings.FromPage
            ENDP = PrintDialog1.PrinterSettings.ToPage
            POIP = PrintDialog1.PrinterSettings.PrintRange
            ' When 画面SW is 6 or more, the From and To pages read from the dialog are used
            ' unchanged.
            If 画面SW >= 6 Then
            ElseIf POIP = PrintRange.CurrentPage Or POIP = PrintRange.Selection Then
                ' Current page and selection both print only record KN, as the start and the end.
                KNN = KN
                ENDP = KNN
            ElseIf (POIP = PrintRange.AllPages) Then
                For J = 1000 To 1 Step -1
                    For I = 1 To 700 Step 1
                        If X(J, I) <> "" And I <> 1 Then
                            For KC As Integer = 0 To X(J, I).Length - 1
                                Dim STR As String
                                STR = X(J, I).Substring(KC, 1)
                                If STR <> " " And STR <> "　" And Asc(STR) <> 13 And Asc(STR) <> 10 Then
                                    ENDP = J
                                    I = 700
                                    J = 1
                                    Exit For
                                End If
                            Next KC
                        End If
                    Next I
                Next J
                Dim str2 As String
                str2 = InputBox("全員の印刷人数を変更する場合は" & vbCrLf & _
                               "その人数を入力して下さい。", _
                                "全員の印刷人数の確認", Str(ENDP))
                ' Val gives 0 for a blank or non-numeric entry, and also when the box is
                ' cancelled, so nothing is printed.
                ENDP = Val(str2)
                If ENDP = 0 Then
                    Exit Sub
                End If

                KNN = 1
            ElseIf STAP > 0 And ENDP > 0 And POIP = PrintRange.SomePages Then
                KNN = STAP
            Else
                ' A SomePages range needs both From and To above zero; otherwise nothing prints.
                Exit Sub
            End If
            'プリントアウト枚数を数えるカウンター
            COUNTNIN = 0
            'プリントアウトページの番号
            PAGE = 1
            'クラスナンバー
            クラスNO = ""
            SUPERSW = 0
            SUPERSW2 = 0
            POIP = 0
            ' StandardPrintController prints without showing the page progress dialog.
            DBPrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            DBPrintDocument.Print()
        Else
        End If
    End Sub
End Class
