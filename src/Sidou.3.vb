Partial Public Class Sidou
	Inherits System.Windows.Forms.Form

#Region "生徒数変更"

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Without KeyPreview the form's KeyDown would not see keys aimed at the focused control,
		' so Enter would never be turned into Tab.
		KeyPreview = True
		AddHandler KeyDown, New KeyEventHandler(AddressOf Form1_KeyDown)
	End Sub

	''' <summary>
	''' Makes Enter act like Tab: Enter moves focus forward and Shift+Enter moves it back.
	''' </summary>
	Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
		' With TabStop off the key is passed on untouched, since moving focus from such a control
		' would not follow the tab order.
		If ActiveControl.TabStop = False Then
			e.Handled = False
			Exit Sub
		End If
		' Controls whose name contains "Multi" keep Enter for themselves and are skipped.
		If ActiveControl.Name.Contains("Multi") Then Exit Sub
		Select Case e.KeyCode
			Case Keys.Enter
				' Not e.Shift gives forward=True for a plain Enter and forward=False when Shift is
				' held.
				ProcessTabKey(Not e.Shift)
				' Marks the Enter as consumed so the focused control does not also act on it.
				e.Handled = True
		End Select
	End Sub

#End Region

End Class
