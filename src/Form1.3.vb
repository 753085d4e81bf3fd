' Loads up to 15 personal-data files into the shared table XX and prepares printing of the grade
' list. TORIKOMI parses each file's quoted fields into numbered rows, placing each file's records
' after the rows already loaded. It then splits the total into pages of 30 people, stored in
' NINZU. The preview and print handlers reset the shared page and tally counters before the print
' document runs, and they differ in the SUPERSW value they set.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TORIKOMI()

        ZENNIN = 0

        For I = 1 To 100
            NINZU(I) = 0
        Next

        For I = 1 To 3000
            For J = 1 To 320
                XX(I, J) = ""
            Next
        Next

        ZENNIN = 0
        COUNTNIN = 0
        KEI = 0
        SYOUKEI = 0
        GOUKEI = 0
        PAGE = 0
        JUMPSW = 0

        Dim reader As StreamReader = Nothing
        For K = 1 To 15
            NINZUU = 0
            Dim S, Z As String

            If FILEN(K) = "" Then
                GoTo 3000
            End If
            On Error Resume Next
            ' Errors are ignored from here on, so a failed constructor does not throw. Clearing
            ' the reader first keeps the previous file's reader from hiding that failure from the
            ' Nothing check below.
            reader = Nothing
            reader = New StreamReader(FILEN(K), System.Text.Encoding.Default)
            If reader Is Nothing Then
                MsgBox(FILEN(K) + vbCrLf + Err.Description, MsgBoxStyle.Exclamation)
                ' A file that fails to open is skipped without adding to ZENNIN or setting NINZUH.
                GoTo 3100
            End If

            Z = reader.ReadLine

            If Z <> "個人データ" Then
                MsgBox(FILEN(K) + vbCrLf + "このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
                reader.Close()
                reader.Dispose()
                GoTo 3100
            End If

            ' The second line gives the record count, and parsing stops after that many rows even
            ' if the file holds more.
            NINZUU = reader.ReadLine
            Dim DEC, M, N, GYO As Integer

1507:       GYO = 1
            I = 0
1517:       I = I + 1

            ' The file is read one character at a time. Each row is a run of double-quoted fields
            ' numbered from 1 in I, and ESC (27) ends the row.
            DEC = reader.Read()
            If DEC = -1 Then GoTo 2007
            If DEC = 27 Then
                If GYO >= NINZUU Then GoTo 2007
                ' The two characters after ESC are consumed without being stored.
                M = reader.Read()
                N = reader.Read()
                GYO = GYO + 1
                I = 0
                GoTo 1517
            End If

            S = ""
            ' Any character other than an opening quote ends the parse of this file.
            If DEC <> 34 Then GoTo 2007
1607:       M = reader.Read()
            Select Case M
                Case -1
                    GoTo 2007
                ' A quote closes the field only when CR follows it; otherwise the quote is kept as
                ' part of the text.
                Case 34
                    N = reader.Read()
                    If N <> 13 Then
                        S = S & ChrW(M)
                        GoTo 1607
                    Else
                        GoTo 1617
                    End If
                Case Else
                    S = S & ChrW(M)
                    GoTo 1607
            End Select
1617:       XX(GYO + ZENNIN, I) = S
            ' Consumes the character after the closing CR before the next field starts.
            N = reader.Read()
            GoTo 1517

2007:       reader.Close()
            reader.Dispose()
            On Error GoTo 0

2500:       If NINZUU > 0 AndAlso XX(ZENNIN + NINZUU, 3) = "" Then
                ' Trailing rows whose third field is empty are not counted. For example, a count
                ' of 10 with rows 9 and 10 blank in column 3 becomes 8.
                NINZUU = NINZUU - 1
                GoTo 2500
            End If
            NINZUH(K) = NINZUU

3000:       ZENNIN = ZENNIN + NINZUU
            TB全人数.Text = ZENNIN.ToString
3100:
        Next

        CheckBox全員.Checked = False


        ' The page count is ZENNIN divided by 30, rounded up. 65 people give 3 pages holding 30,
        ' 30 and 5; 60 people give 2 pages of 30.
        ZENMAI = ZENNIN \ 30 + 1
        If ZENNIN Mod 30 = 0 Then ZENMAI = ZENMAI - 1

        For I = 1 To ZENMAI - 1
            NINZU(I) = 30
        Next

        NINZU(ZENMAI) = ZENNIN - (ZENMAI - 1) * 30

    End Sub
    Private Sub 学習PrintPreview(sender As Object, e As EventArgs) Handles 学習成績PreviewButton.Click
        ' There is nothing to preview when the count box holds zero or a non-numeric value.
        If Val(TB該当者.Text) = 0 Then Exit Sub
        学習PrintPreviewDialog.Document = 学習PrintDocument
        学習PrintPreviewDialog.StartPosition = FormStartPosition.CenterScreen
        学習PrintPreviewDialog.Width = 800
        学習PrintPreviewDialog.Height = 700
        ' Counters and tally arrays are reset before each preview, so rendering starts again from
        ' page 1.
        COUNTNIN = 0
        PAGE = 1
        For J = 1 To 11
            For I = 1 To 6
                N54321(J, I) = 0
                G54321(J, I) = 0
            Next I
        Next J
        JUMPSW = 0
        JUMPEND = 0
        学習PrintDocument.DocumentName = "学習成績一覧表"
        ' The preview sets SUPERSW to 1, whereas PRIN1 sets it to 0 for real printing.
        SUPERSW = 1
        SUPERSW2 = 0
        POIP = 0
        学習PrintPreviewDialog.ShowDialog()
    End Sub
    Private Sub 学習Print(sender As Object, e As EventArgs) Handles 学習成績印刷Button.Click
        PRIN1()
    End Sub
    Private Sub PRIN1()
        Dim R As DialogResult

        If Val(TB該当者.Text) = 0 Then Exit Sub

        学習PrintDialog.Document = 学習PrintDocument
        R = 学習PrintDialog.ShowDialog()
        ' Printing proceeds only when both the print dialog and the page setup dialog return OK.
        If R = DialogResult.OK Then
            学習PageSetupDialog.Document = 学習PrintDocument
            R = 学習PageSetupDialog.ShowDialog()
            If R = DialogResult.OK Then
                COUNTNIN = 0
                PAGE = 1
                For J = 1 To 11
                    For I = 1 To 6
                        N54321(J, I) = 0
                        G54321(J, I) = 0
                    Next I
                Next J
                JUMPSW = 0
                JUMPEND = 0
                学習PrintDocument.DocumentName = "学習成績一覧表"
                ' StandardPrintController is assigned next, so the job prints without the default
                ' progress dialog.
                SUPERSW = 0
                SUPERSW2 = 0
                POIP = 0
                学習PrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
                学習PrintDocument.Print()
            End If
        End If
    End Sub
End Class
