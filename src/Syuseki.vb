'出席簿
Public Class Syuseki

    ''' <summary>
    ''' Closing this form shows the menu's default instance again.
    ''' </summary>
    Private Sub MAINFORM_FORMCLOSED(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Menuu.Show()
    End Sub
End Class
