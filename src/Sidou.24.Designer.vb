Partial Class Sidou
    Inherits System.Windows.Forms.Form

    Friend WithEvents 必評18 As System.Windows.Forms.TextBox
    Friend WithEvents 必評17 As System.Windows.Forms.TextBox
    Friend WithEvents 必評16 As System.Windows.Forms.TextBox
    Friend WithEvents 必評15 As System.Windows.Forms.TextBox
    Friend WithEvents 必評14 As System.Windows.Forms.TextBox
    Friend WithEvents 必評13 As System.Windows.Forms.TextBox
    Friend WithEvents 必評12 As System.Windows.Forms.TextBox
    Friend WithEvents 必評11 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents 必観113 As System.Windows.Forms.TextBox
    Friend WithEvents 必観201 As System.Windows.Forms.TextBox
    Friend WithEvents 必観313 As System.Windows.Forms.TextBox
    Friend WithEvents 必観213 As System.Windows.Forms.TextBox
    Friend WithEvents 必観301 As System.Windows.Forms.TextBox
    Friend WithEvents LBL2 As System.Windows.Forms.Label
    Friend WithEvents Tab指導裏 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents 印刷生徒名2CHB As System.Windows.Forms.CheckBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents 総合31_Multi As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents 総合21_Multi As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents 総合11_Multi As System.Windows.Forms.TextBox
    Friend WithEvents 縦型RDB As System.Windows.Forms.RadioButton
    Friend WithEvents 氏名裏TB As System.Windows.Forms.TextBox
    Friend WithEvents 横型RDB As System.Windows.Forms.RadioButton
    Friend WithEvents 授業日数BT As System.Windows.Forms.Button
    Friend WithEvents 印刷外枠3CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 出席日数3TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷３年裏CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 欠席日数3TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷２年裏CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 出席べき3TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席停止3TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷１年裏CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 授業日数3TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席日数2TB As System.Windows.Forms.TextBox
    Friend WithEvents 総合12 As System.Windows.Forms.TextBox
    Friend WithEvents 欠席日数2TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席べき2TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席停止2TB As System.Windows.Forms.TextBox
    Friend WithEvents 授業日数2TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席日数1TB As System.Windows.Forms.TextBox

End Class
