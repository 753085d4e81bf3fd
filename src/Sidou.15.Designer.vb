Partial Class Sidou
    Inherits System.Windows.Forms.Form

    Friend WithEvents 先頭者BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑Lb9 As System.Windows.Forms.Label
    Friend WithEvents 転入学月TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb19 As System.Windows.Forms.Label
    Friend WithEvents クラスCB As System.Windows.Forms.ComboBox
    Friend WithEvents 印鑑Lb30 As System.Windows.Forms.Label
    Friend WithEvents 生年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑担上下３年Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents 学年CB As System.Windows.Forms.ComboBox
    Friend WithEvents 印鑑担左右３年Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents 卒業日TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑担３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷転退CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 印鑑担３年PB As System.Windows.Forms.PictureBox
    Friend WithEvents 卒業年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb25 As System.Windows.Forms.Label
    Friend WithEvents 印刷３年CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 印鑑Lb26 As System.Windows.Forms.Label
    Friend WithEvents 卒業式年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑担サイズ３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷２年CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 印鑑Lb27 As System.Windows.Forms.Label
    Friend WithEvents 転入学日TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑担左右３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 印刷１年CHB As System.Windows.Forms.CheckBox
    Friend WithEvents 印鑑Lb28 As System.Windows.Forms.Label
    Friend WithEvents 生月TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑担上下３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 生号全員BT As System.Windows.Forms.Button
    Friend WithEvents 印削担３年BT As System.Windows.Forms.Button
    Friend WithEvents 卒業月TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑校上下３年Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents 年度全員BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑校左右３年Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents 卒業年号TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑校３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 入学全員BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑校３年PB As System.Windows.Forms.PictureBox
    Friend WithEvents 卒業式年号TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb21 As System.Windows.Forms.Label
    Friend WithEvents 卒業全員BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑Lb22 As System.Windows.Forms.Label
    Friend WithEvents 氏名TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑校サイズ３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 校長全員BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑Lb23 As System.Windows.Forms.Label
    Friend WithEvents 転学日TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑校左右３年TB As System.Windows.Forms.TextBox
    Friend WithEvents 生徒住所1TB As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb24 As System.Windows.Forms.Label

End Class
