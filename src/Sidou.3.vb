' Makes a large data-entry form easier to fill in and lets the user move between numbered records.
' Enter moves focus like Tab and Shift+Enter moves it back, except in boxes whose name contains
' "Multi", where Enter is left alone. Two numeric pickers choose the record: the record on show is
' saved with DATASAVE while KN still holds its number, then KN changes and DATALOAD fills the
' form. KN is shared state: it also picks the row of X that the address checkbox writes its flag
' into. The name box is copied to three other boxes as it is typed, and some long text boxes show
' a scroll bar only while they have focus.
Partial Public Class Sidou
	Inherits System.Windows.Forms.Form

#Region "生徒数変更"

	''' <summary>
	''' KeyPreview lets the form see keys before the focused control does. The added handler links
	''' the form's own KeyDown to Sidou_KeyDown, alongside the controls listed in its Handles
	''' clause.
	''' </summary>
	Private Sub Sidou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		KeyPreview = True
		AddHandler KeyDown, New KeyEventHandler(AddressOf Sidou_KeyDown)
	End Sub

	Private Sub Sidou_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
		ふりがなTB.KeyDown, 保護者ふりTB.KeyDown, 保護者住所1TB.KeyDown, 保護者住所2TB.KeyDown, 保護者氏名TB.KeyDown, 保護者郵便TB.KeyDown, 備考1TB.KeyDown, 備考2TB.KeyDown, 備考3TB.KeyDown, _
		入学事由TB_Multi.KeyDown, 入学前小学校TB.KeyDown, 入学前経歴TB_Multi.KeyDown, 入学年TB.KeyDown, 入学年号TB.KeyDown, 入学日TB.KeyDown, 入学月TB.KeyDown, 出席べき1TB.KeyDown, _
		出席べき2TB.KeyDown, 出席べき3TB.KeyDown, 出席停止1TB.KeyDown, 出席停止2TB.KeyDown, 出席停止3TB.KeyDown, 出席日数1TB.KeyDown, 出席日数2TB.KeyDown, 出席日数3TB.KeyDown, _
		分校住所1TB.KeyDown, 分校住所2TB.KeyDown, 分校名称TB.KeyDown, 卒業年TB.KeyDown, 卒業年号TB.KeyDown, 卒業日TB.KeyDown, 卒業月TB.KeyDown, 学校住所1TB.KeyDown, 学校住所2TB.KeyDown, _
		学校名称TB.KeyDown, 学校行事1TB.KeyDown, 学校行事2TB.KeyDown, 学校行事3TB.KeyDown, 学級1TB.KeyDown, 学級2TB.KeyDown, 学級3TB.KeyDown, 学級活動1TB.KeyDown, 学級活動2TB.KeyDown, _
		学級活動3TB.KeyDown, 学級表1TB.KeyDown, 学級表2TB.KeyDown, 学級表3TB.KeyDown, 就職先TB.KeyDown, 年度年1TB.KeyDown, 年度年2TB.KeyDown, 年度年3TB.KeyDown, 年度年号1TB.KeyDown, _
		年度年号2TB.KeyDown, 年度年号3TB.KeyDown, 必観101.KeyDown, 必観102.KeyDown, 必観103.KeyDown, 必観104.KeyDown, 必観105.KeyDown, 必観106.KeyDown, 必観107.KeyDown, _
		必観108.KeyDown, 必観109.KeyDown, 必観110.KeyDown, 必観111.KeyDown, 必観112.KeyDown, 必観113.KeyDown, 必観114.KeyDown, 必観115.KeyDown, 必観116.KeyDown, 必観117.KeyDown, _
		必観118.KeyDown, 必観119.KeyDown, 必観120.KeyDown, 必観121.KeyDown, 必観122.KeyDown, 必観123.KeyDown, 必観124.KeyDown, 必観125.KeyDown, 必観126.KeyDown, 必観127.KeyDown, _
		必観128.KeyDown, 必観129.KeyDown, 必観130.KeyDown, 必観131.KeyDown, 必観132.KeyDown, 必観133.KeyDown, 必観134.KeyDown, 必観135.KeyDown, 必観136.KeyDown, 必観137.KeyDown, _
		必観201.KeyDown, 必観202.KeyDown, 必観203.KeyDown, 必観204.KeyDown, 必観205.KeyDown, 必観206.KeyDown, 必観207.KeyDown, 必観208.KeyDown, 必観209.KeyDown, 必観210.KeyDown, _
		必観211.KeyDown, 必観212.KeyDown, 必観213.KeyDown, 必観214.KeyDown, 必観215.KeyDown, 必観216.KeyDown, 必観217.KeyDown, 必観218.KeyDown, 必観219.KeyDown, 必観220.KeyDown, _
		必観221.KeyDown, 必観222.KeyDown, 必観223.KeyDown, 必観224.KeyDown, 必観225.KeyDown, 必観226.KeyDown, 必観227.KeyDown, 必観228.KeyDown, 必観229.KeyDown, 必観230.KeyDown, _
		必観231.KeyDown, 必観232.KeyDown, 必観233.KeyDown, 必観234.KeyDown, 必観235.KeyDown, 必観236.KeyDown, 必観237.KeyDown, 必観301.KeyDown, 必観302.KeyDown, 必観303.KeyDown, _
		必観304.KeyDown, 必観305.KeyDown, 必観306.KeyDown, 必観307.KeyDown, 必観308.KeyDown, 必観309.KeyDown, 必観310.KeyDown, 必観311.KeyDown, 必観312.KeyDown, 必観313.KeyDown, _
		必観314.KeyDown, 必観315.KeyDown, 必観316.KeyDown, 必観317.KeyDown, 必観318.KeyDown, 必観319.KeyDown, 必観320.KeyDown, 必観321.KeyDown, 必観322.KeyDown, 必観323.KeyDown, _
		必観324.KeyDown, 必観325.KeyDown, 必観326.KeyDown, 必観327.KeyDown, 必観328.KeyDown, 必観329.KeyDown, 必観330.KeyDown, 必観331.KeyDown, 必観332.KeyDown, 必観333.KeyDown, _
		必観334.KeyDown, 必観335.KeyDown, 必観336.KeyDown, 必観337.KeyDown, 必評11.KeyDown, 必評12.KeyDown, 必評13.KeyDown, 必評14.KeyDown, 必評15.KeyDown, 必評16.KeyDown, _
		必評17.KeyDown, 必評18.KeyDown, 必評19.KeyDown, 必評21.KeyDown, 必評22.KeyDown, 必評23.KeyDown, 必評24.KeyDown, 必評25.KeyDown, 必評26.KeyDown, 必評27.KeyDown, _
		必評28.KeyDown, 必評29.KeyDown, 必評31.KeyDown, 必評32.KeyDown, 必評33.KeyDown, 必評34.KeyDown, 必評35.KeyDown, 必評36.KeyDown, 必評37.KeyDown, 必評38.KeyDown, _
		必評39.KeyDown, 性別CB.KeyDown, 担任11TB.KeyDown, 担任1TB.KeyDown, 担任22TB.KeyDown, 担任2TB.KeyDown, 担任33TB.KeyDown, 担任3TB.KeyDown, 担任期間11TB.KeyDown, _
		担任期間1TB.KeyDown, 担任期間22TB.KeyDown, 担任期間2TB.KeyDown, 担任期間33TB.KeyDown, 担任期間3TB.KeyDown, 授業日数1TB.KeyDown, 授業日数2TB.KeyDown, 授業日数3TB.KeyDown, _
		校長11TB.KeyDown, 校長1TB.KeyDown, 校長22TB.KeyDown, 校長2TB.KeyDown, 校長33TB.KeyDown, 校長3TB.KeyDown, 校長期間11TB.KeyDown, 校長期間1TB.KeyDown, 校長期間22TB.KeyDown, _
		校長期間2TB.KeyDown, 校長期間33TB.KeyDown, 校長期間3TB.KeyDown, 欠席日数1TB.KeyDown, 欠席日数2TB.KeyDown, 欠席日数3TB.KeyDown, 氏名TB.KeyDown, 生年TB.KeyDown, 生年号TB.KeyDown, _
		生徒会活動1TB.KeyDown, 生徒会活動2TB.KeyDown, 生徒会活動3TB.KeyDown, 生徒住所1TB.KeyDown, 生徒住所2TB.KeyDown, 生日TB.KeyDown, 生月TB.KeyDown, 番号1TB.KeyDown, 番号2TB.KeyDown, _
		番号3TB.KeyDown, 番号表1TB.KeyDown, 番号表2TB.KeyDown, 番号表3TB.KeyDown, 編入学年TB.KeyDown, 行動10.KeyDown, 行動11.KeyDown, 行動12.KeyDown, 行動13.KeyDown, 行動14.KeyDown, _
		行動15.KeyDown, 行動16.KeyDown, 行動17.KeyDown, 行動18.KeyDown, 行動19.KeyDown, 行動20.KeyDown, 行動21.KeyDown, 行動22.KeyDown, 行動23.KeyDown, 行動24.KeyDown, _
		行動25.KeyDown, 行動26.KeyDown, 行動27.KeyDown, 行動28.KeyDown, 行動29.KeyDown, 行動30.KeyDown, 行動31.KeyDown, 行動32.KeyDown, 行動33.KeyDown, 行動34.KeyDown, _
		行動35.KeyDown, 行動36.KeyDown, 行動37.KeyDown, 行動38.KeyDown, 行動39.KeyDown, 転入学事由TB.KeyDown, 転入学学年TB.KeyDown, 転入学年TB.KeyDown, 転入学年号TB.KeyDown, _
		転入学所在地TB.KeyDown, 転入学日TB.KeyDown, 転入学月TB.KeyDown, 転入学校TB.KeyDown, 転学先学校TB.KeyDown, 転学年TB.KeyDown, 転学年号TB.KeyDown, 転学日TB.KeyDown, 転学月TB.KeyDown, _
		転学退学事由TB.KeyDown, 転学退学所在地TB.KeyDown, 転退CB.KeyDown, 退学年TB.KeyDown, 退学年号TB.KeyDown, 退学日TB.KeyDown, 退学月TB.KeyDown, 進学住所TB.KeyDown, 進学先TB.KeyDown
		' If the focused control is not a tab stop, the key is left unhandled and Enter keeps its
		' normal effect there.
		If ActiveControl.TabStop = False Then
			e.Handled = False
			Exit Sub
		End If
		' Multi-line boxes need Enter to start a new line, so they are skipped before the Enter
		' case.
		If ActiveControl.Name.Contains("Multi") Then Exit Sub
		Select Case e.KeyCode
			Case Keys.Enter
				' ProcessTabKey(True) moves focus forward in tab order and False moves it back.
				' For example, Shift+Enter passes False and goes to the previous field.
				ProcessTabKey(Not e.Shift)
				' Suppressing the key press stops the control from also getting the Enter as
				' input.
				e.SuppressKeyPress = True
		End Select
	End Sub

	''' <summary>
	''' NUD1 (学籍) and NUD2 (form) pick the student: the one on show is saved, the one picked is loaded.
	''' </summary>
	Private Sub NUD1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD1.KeyUp, NUD1.Leave, NUD1.MouseUp, NUD2.KeyUp, NUD2.Leave, NUD2.MouseUp
		' Val reads the leading number in the text. Empty or non-numeric text gives 0, which the
		' next check rejects.
		Dim N As Integer = Val(sender.Text)
		' Leave and MouseUp fire even when the value has not changed. The N = KN test stops those
		' events from saving and reloading the same record. Numbers outside 1 to 1000 are ignored.
		If N < 1 Or N > 1000 Or N = KN Then Exit Sub
		' The save must come before KN changes, because KN says which record the form's data
		' belongs to. Saving after the change would write the old record's data into the new
		' record's slot.
		DATASAVE(0)
		' Both pickers are set to the same number, so switching with either one keeps the other in
		' step.
		NUD1.Text = N.ToString
		NUD2.Text = N.ToString
		KN = N
		KNB = N
		DATALOAD()
	End Sub

	' The name typed on 学籍 shows at once in the other name boxes.
	Private Sub 氏名TB_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles 氏名TB.KeyUp
		氏名2TB.Text = 氏名TB.Text
		氏名3TB.Text = 氏名TB.Text
		氏名裏TB.Text = 氏名TB.Text
	End Sub

	''' <summary>
	''' When the checkbox is clicked, Checked already holds its new state. Column 501 of the current
	''' record's row gets "1" when the box is checked and an empty string when it is not.
	''' </summary>
	Private Sub 変更住所CHB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 変更住所CHB.Click
		X(KN, 501) = IIf(変更住所CHB.Checked, "1", "")
	End Sub

	' A long text box shows its scroll bar while it is being written in.
	Private Sub Multi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 総合11_Multi.Enter, 総合11_Multi.Click, 総合21_Multi.Enter, 総合21_Multi.Click, 総合31_Multi.Enter, 総合31_Multi.Click, 道徳1TB_Multi.Enter, 道徳1TB_Multi.Click, 道徳2TB_Multi.Enter, 道徳2TB_Multi.Click, 道徳3TB_Multi.Enter, 道徳3TB_Multi.Click
		' sender is typed as Object, so ScrollBars is reached by late binding at run time.
		sender.ScrollBars = ScrollBars.Vertical
	End Sub

	''' <summary>
	''' Leaving the box hides the scroll bar again, so it shows only while the box has focus.
	''' </summary>
	Private Sub Multi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 総合11_Multi.Leave, 総合21_Multi.Leave, 総合31_Multi.Leave, 道徳1TB_Multi.Leave, 道徳2TB_Multi.Leave, 道徳3TB_Multi.Leave
		sender.ScrollBars = ScrollBars.None
	End Sub

#End Region

End Class
