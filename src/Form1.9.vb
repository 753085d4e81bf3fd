Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when students exist and the user answers Yes; Cancel and No both leave without
    ''' writing anything.
    ''' </summary>
    Private Sub 一連Button_Click(sender As Object, e As EventArgs) Handles 一連Button.Click
        If ZENNIN = 0 Then
            MessageBox.Show("人数が0です")
            Exit Sub
        End If
        Select Case MsgBox("一連番号を各生徒の調査書へ保存しますか。", MsgBoxStyle.YesNoCancel, "　")
            Case MsgBoxResult.Cancel
                Exit Sub
            Case MsgBoxResult.No
                Exit Sub
        End Select
        If 一連番号保存() Then
            MessageBox.Show("調査書に一連番号をを保存しました")
        Else
            MessageBox.Show("一部の調査書に一連番号を保存できませんでした")
        End If
    End Sub
    ''' <summary>
    ''' Rewrites every slot file with the running numbers, without asking. False when a file could
    ''' not be written.
    ''' </summary>
    Private Function 一連番号保存() As Boolean
        Dim wkNo As Integer
        Dim saveFailed As Boolean = False
        Dim MYF As System.IO.StreamWriter
100:        MYF = Nothing
        ' wkNo counts the students in earlier slot files, so numbers run on across files: if slot
        ' 1 holds 40 students, slot 2 starts at 41.
        wkNo = 0
        For K = 1 To 15
            ' An empty slot is skipped without advancing wkNo.
            If FILEN(K) = "" Then GoTo Jump1
            Try
                MYF = New System.IO.StreamWriter(FILEN(K), False, System.Text.Encoding.Default)
                MYF.NewLine = vbCrLf
                MYF.WriteLine("個人データ")
                MYF.WriteLine(NINZUH(K))
                For J = 1 + wkNo To NINZUH(K) + wkNo
                    ' Column 16 is set before the row is written, so the file stores the new
                    ' number.
                    XX(J, 16) = J.ToString
                    For I = 1 To 300
                        MYF.WriteLine(Chr(34) & XX(J, I) & Chr(34))
                    Next I
                    ' Chr(27) closes each student's 300 quoted fields.
                    MYF.WriteLine(Chr(27))
                    ' When this file is the one open in Chousa, its local row J - wkNo is updated
                    ' too; grid rows are zero-based, hence the extra -1.
                    If FILEN(K) = Chousa.FileName2 Then
                        Chousa.X(J - wkNo, 16) = J.ToString
                        Chousa.基本G.Item(16, J - wkNo - 1).Value = J.ToString
                        Chousa.総合G.Item(16, J - wkNo - 1).Value = J.ToString
                        If Chousa.NUD1.Value = J - wkNo Then
                            Chousa.一覧表番号TB.Text = J.ToString
                        End If
                    End If
                Next J
300:
            Catch ex As Exception
                ' The failure is recorded, but the remaining slot files are still written.
                saveFailed = True
                MessageBox.Show("次のエラーが発生したため保存できません。" & vbCrLf & ex.Message, "調査書")
            Finally
                If MYF IsNot Nothing Then MYF.Close() : MYF.Dispose()
            End Try
            ' Advanced even after a failure, so later files keep the same numbers.
            wkNo = wkNo + NINZUH(K)
Jump1:
3000:
        Next K
        Return Not saveFailed
    End Function
End Class
