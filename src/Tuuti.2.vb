Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the form see keys before the focused control handles them.
        Me.KeyPreview = True
        AddHandler Me.KeyDown, AddressOf Form1_KeyDown
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs)
        If Not ActiveControl.TabStop Then
            e.Handled = False

        ElseIf ActiveControl.Name.Contains("Multi") Then
            ' Multi-line fields keep Enter for new lines.
            Return

        ElseIf e.KeyCode = Keys.Enter Then
            ' Shift+Enter moves focus backward; plain Enter moves forward.
            ProcessTabKey(Not e.Shift)
            e.Handled = True


        End If
    End Sub

End Class
