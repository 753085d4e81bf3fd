Partial Class Chousa
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.前回使用ファイルTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.なしToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.なしToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.学習ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.DBPrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.DBPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.DBPrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DBSaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.DBOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.元戻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewB = New System.Windows.Forms.ToolStripButton()
        Me.OpenB = New System.Windows.Forms.ToolStripButton()
        Me.SaveB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintB = New System.Windows.Forms.ToolStripButton()
        Me.PreviewB = New System.Windows.Forms.ToolStripButton()
        Me.切取B = New System.Windows.Forms.ToolStripButton()
        Me.コピB = New System.Windows.Forms.ToolStripButton()
        Me.貼付B = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab登録 = New System.Windows.Forms.TabPage()
        Me.登録方法LB = New System.Windows.Forms.Label()
        Me.登録例LB = New System.Windows.Forms.Label()
        Me.LＢ注 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.出願G = New System.Windows.Forms.DataGridView()
        Me.課程G = New System.Windows.Forms.DataGridView()
        Me.L16 = New System.Windows.Forms.Label()
        Me.高校G = New System.Windows.Forms.DataGridView()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.クラスG = New System.Windows.Forms.DataGridView()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.中学電話番号 = New System.Windows.Forms.TextBox()
        Me.中学住所2 = New System.Windows.Forms.TextBox()
        Me.中学住所1 = New System.Windows.Forms.TextBox()
        Me.L4 = New System.Windows.Forms.Label()
        Me.郵便2 = New System.Windows.Forms.TextBox()
        Me.郵便1 = New System.Windows.Forms.TextBox()
        Me.校長 = New System.Windows.Forms.TextBox()
        Me.中学名 = New System.Windows.Forms.TextBox()
        Me.L1 = New System.Windows.Forms.Label()
        Me.L0 = New System.Windows.Forms.Label()
        Me.Tab個人調査書 = New System.Windows.Forms.TabPage()
        Me.TXB = New System.Windows.Forms.TextBox()
        Me.様式CHB = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RBT30 = New System.Windows.Forms.RadioButton()
        Me.LB103 = New System.Windows.Forms.Label()
        Me.RBT34 = New System.Windows.Forms.RadioButton()
        Me.RBT33 = New System.Windows.Forms.RadioButton()
        Me.RBT32 = New System.Windows.Forms.RadioButton()
        Me.RBT31 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RBT20 = New System.Windows.Forms.RadioButton()
        Me.LB102 = New System.Windows.Forms.Label()
        Me.RBT24 = New System.Windows.Forms.RadioButton()
        Me.RBT23 = New System.Windows.Forms.RadioButton()
        Me.RBT22 = New System.Windows.Forms.RadioButton()
        Me.RBT21 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RBT0 = New System.Windows.Forms.RadioButton()
        Me.LB101 = New System.Windows.Forms.Label()
        Me.RBT4 = New System.Windows.Forms.RadioButton()
        Me.RBT3 = New System.Windows.Forms.RadioButton()
        Me.RBT2 = New System.Windows.Forms.RadioButton()
        Me.RBT1 = New System.Windows.Forms.RadioButton()
        Me.左右TB = New System.Windows.Forms.TextBox()
        Me.上下TB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.左右Num = New System.Windows.Forms.NumericUpDown()
        Me.上下Num = New System.Windows.Forms.NumericUpDown()
        Me.支援CHB = New System.Windows.Forms.CheckBox()
        Me.SN48 = New System.Windows.Forms.TextBox()
        Me.SN44 = New System.Windows.Forms.TextBox()
        Me.SN40 = New System.Windows.Forms.TextBox()
        Me.SN47 = New System.Windows.Forms.TextBox()
        Me.SN43 = New System.Windows.Forms.TextBox()
        Me.SN39 = New System.Windows.Forms.TextBox()
        Me.SN46 = New System.Windows.Forms.TextBox()
        Me.SN42 = New System.Windows.Forms.TextBox()
        Me.SN38 = New System.Windows.Forms.TextBox()
        Me.SN45 = New System.Windows.Forms.TextBox()
        Me.SN41 = New System.Windows.Forms.TextBox()
        Me.SN37 = New System.Windows.Forms.TextBox()
        Me.転学名TB = New System.Windows.Forms.TextBox()
        Me.転日 = New System.Windows.Forms.TextBox()
        Me.転月 = New System.Windows.Forms.TextBox()
        Me.転学CHB = New System.Windows.Forms.CheckBox()
        Me.転編入学CHB = New System.Windows.Forms.CheckBox()
        Me.転LB = New System.Windows.Forms.Label()
        Me.卒見込CHB = New System.Windows.Forms.CheckBox()
        Me.卒業CHB = New System.Windows.Forms.CheckBox()
        Me.K337 = New System.Windows.Forms.TextBox()
        Me.K336 = New System.Windows.Forms.TextBox()
        Me.K335 = New System.Windows.Forms.TextBox()
        Me.K334 = New System.Windows.Forms.TextBox()
        Me.K333 = New System.Windows.Forms.TextBox()
        Me.K332 = New System.Windows.Forms.TextBox()
        Me.K331 = New System.Windows.Forms.TextBox()
        Me.K330 = New System.Windows.Forms.TextBox()
        Me.K329 = New System.Windows.Forms.TextBox()
        Me.K328 = New System.Windows.Forms.TextBox()
        Me.K327 = New System.Windows.Forms.TextBox()
        Me.K326 = New System.Windows.Forms.TextBox()
        Me.K325 = New System.Windows.Forms.TextBox()
        Me.K324 = New System.Windows.Forms.TextBox()
        Me.K323 = New System.Windows.Forms.TextBox()
        Me.K314 = New System.Windows.Forms.TextBox()
        Me.K322 = New System.Windows.Forms.TextBox()
        Me.K321 = New System.Windows.Forms.TextBox()
        Me.K320 = New System.Windows.Forms.TextBox()
        Me.K319 = New System.Windows.Forms.TextBox()
        Me.K318 = New System.Windows.Forms.TextBox()
        Me.K317 = New System.Windows.Forms.TextBox()
        Me.K316 = New System.Windows.Forms.TextBox()
        Me.K315 = New System.Windows.Forms.TextBox()
        Me.K313 = New System.Windows.Forms.TextBox()
        Me.K312 = New System.Windows.Forms.TextBox()
        Me.K311 = New System.Windows.Forms.TextBox()
        Me.K310 = New System.Windows.Forms.TextBox()
        Me.K309 = New System.Windows.Forms.TextBox()
        Me.K308 = New System.Windows.Forms.TextBox()
        Me.K307 = New System.Windows.Forms.TextBox()
        Me.K306 = New System.Windows.Forms.TextBox()
        Me.K305 = New System.Windows.Forms.TextBox()
        Me.K304 = New System.Windows.Forms.TextBox()
        Me.K303 = New System.Windows.Forms.TextBox()
        Me.K302 = New System.Windows.Forms.TextBox()
        Me.K301 = New System.Windows.Forms.TextBox()
        Me.K237 = New System.Windows.Forms.TextBox()
        Me.K236 = New System.Windows.Forms.TextBox()
        Me.K235 = New System.Windows.Forms.TextBox()
        Me.K234 = New System.Windows.Forms.TextBox()
        Me.K233 = New System.Windows.Forms.TextBox()
        Me.K232 = New System.Windows.Forms.TextBox()
        Me.K231 = New System.Windows.Forms.TextBox()
        Me.K230 = New System.Windows.Forms.TextBox()
        Me.K229 = New System.Windows.Forms.TextBox()
        Me.K228 = New System.Windows.Forms.TextBox()
        Me.K227 = New System.Windows.Forms.TextBox()
        Me.K226 = New System.Windows.Forms.TextBox()
        Me.K225 = New System.Windows.Forms.TextBox()
        Me.K224 = New System.Windows.Forms.TextBox()
        Me.K223 = New System.Windows.Forms.TextBox()
        Me.K222 = New System.Windows.Forms.TextBox()
        Me.K220 = New System.Windows.Forms.TextBox()
        Me.K221 = New System.Windows.Forms.TextBox()
        Me.K219 = New System.Windows.Forms.TextBox()
        Me.K218 = New System.Windows.Forms.TextBox()
        Me.K217 = New System.Windows.Forms.TextBox()
        Me.K216 = New System.Windows.Forms.TextBox()
        Me.K215 = New System.Windows.Forms.TextBox()
        Me.K214 = New System.Windows.Forms.TextBox()
        Me.K213 = New System.Windows.Forms.TextBox()
        Me.K212 = New System.Windows.Forms.TextBox()
        Me.K211 = New System.Windows.Forms.TextBox()
        Me.K210 = New System.Windows.Forms.TextBox()
        Me.K209 = New System.Windows.Forms.TextBox()
        Me.K208 = New System.Windows.Forms.TextBox()
        Me.K207 = New System.Windows.Forms.TextBox()
        Me.K206 = New System.Windows.Forms.TextBox()
        Me.K205 = New System.Windows.Forms.TextBox()
        Me.K204 = New System.Windows.Forms.TextBox()
        Me.K203 = New System.Windows.Forms.TextBox()
        Me.K202 = New System.Windows.Forms.TextBox()
        Me.K201 = New System.Windows.Forms.TextBox()
        Me.K137 = New System.Windows.Forms.TextBox()
        Me.K136 = New System.Windows.Forms.TextBox()
        Me.K135 = New System.Windows.Forms.TextBox()
        Me.K134 = New System.Windows.Forms.TextBox()
        Me.K133 = New System.Windows.Forms.TextBox()
        Me.K132 = New System.Windows.Forms.TextBox()
        Me.K131 = New System.Windows.Forms.TextBox()
        Me.K130 = New System.Windows.Forms.TextBox()
        Me.K128 = New System.Windows.Forms.TextBox()
        Me.K127 = New System.Windows.Forms.TextBox()
        Me.K129 = New System.Windows.Forms.TextBox()
        Me.K126 = New System.Windows.Forms.TextBox()
        Me.K125 = New System.Windows.Forms.TextBox()
        Me.K124 = New System.Windows.Forms.TextBox()
        Me.K123 = New System.Windows.Forms.TextBox()
        Me.K122 = New System.Windows.Forms.TextBox()
        Me.K121 = New System.Windows.Forms.TextBox()
        Me.K120 = New System.Windows.Forms.TextBox()
        Me.K119 = New System.Windows.Forms.TextBox()
        Me.K118 = New System.Windows.Forms.TextBox()
        Me.K117 = New System.Windows.Forms.TextBox()
        Me.K116 = New System.Windows.Forms.TextBox()
        Me.K115 = New System.Windows.Forms.TextBox()
        Me.K114 = New System.Windows.Forms.TextBox()
        Me.K113 = New System.Windows.Forms.TextBox()
        Me.K112 = New System.Windows.Forms.TextBox()
        Me.K111 = New System.Windows.Forms.TextBox()
        Me.K110 = New System.Windows.Forms.TextBox()
        Me.K109 = New System.Windows.Forms.TextBox()
        Me.K108 = New System.Windows.Forms.TextBox()
        Me.K107 = New System.Windows.Forms.TextBox()
        Me.K106 = New System.Windows.Forms.TextBox()
        Me.K105 = New System.Windows.Forms.TextBox()
        Me.K104 = New System.Windows.Forms.TextBox()
        Me.K103 = New System.Windows.Forms.TextBox()
        Me.K102 = New System.Windows.Forms.TextBox()
        Me.K101 = New System.Windows.Forms.TextBox()
        Me.行動209 = New System.Windows.Forms.CheckBox()
        Me.行動309 = New System.Windows.Forms.CheckBox()
        Me.行動210 = New System.Windows.Forms.CheckBox()
        Me.行動310 = New System.Windows.Forms.CheckBox()
        Me.行動206 = New System.Windows.Forms.CheckBox()
        Me.行動306 = New System.Windows.Forms.CheckBox()
        Me.行動207 = New System.Windows.Forms.CheckBox()
        Me.行動307 = New System.Windows.Forms.CheckBox()
        Me.行動208 = New System.Windows.Forms.CheckBox()
        Me.行動308 = New System.Windows.Forms.CheckBox()
        Me.行動201 = New System.Windows.Forms.CheckBox()
        Me.行動305 = New System.Windows.Forms.CheckBox()
        Me.行動205 = New System.Windows.Forms.CheckBox()
        Me.行動304 = New System.Windows.Forms.CheckBox()
        Me.行動204 = New System.Windows.Forms.CheckBox()
        Me.行動303 = New System.Windows.Forms.CheckBox()
        Me.行動203 = New System.Windows.Forms.CheckBox()
        Me.行動302 = New System.Windows.Forms.CheckBox()
        Me.行動301 = New System.Windows.Forms.CheckBox()
        Me.行動202 = New System.Windows.Forms.CheckBox()
        Me.行動108 = New System.Windows.Forms.CheckBox()
        Me.行動107 = New System.Windows.Forms.CheckBox()
        Me.行動106 = New System.Windows.Forms.CheckBox()
        Me.SN36 = New System.Windows.Forms.TextBox()
        Me.SN32 = New System.Windows.Forms.TextBox()
        Me.SN28 = New System.Windows.Forms.TextBox()
        Me.SN35 = New System.Windows.Forms.TextBox()
        Me.SN31 = New System.Windows.Forms.TextBox()
        Me.SN34 = New System.Windows.Forms.TextBox()
        Me.SN30 = New System.Windows.Forms.TextBox()
        Me.SN33 = New System.Windows.Forms.TextBox()
        Me.SN29 = New System.Windows.Forms.TextBox()
        Me.卒日 = New System.Windows.Forms.TextBox()
        Me.生日 = New System.Windows.Forms.TextBox()
        Me.生月 = New System.Windows.Forms.TextBox()
        Me.生年 = New System.Windows.Forms.TextBox()
        Me.総合学習TB = New System.Windows.Forms.TextBox()
        Me.その他3TB = New System.Windows.Forms.TextBox()
        Me.その他2TB = New System.Windows.Forms.TextBox()
        Me.学校行事3TB = New System.Windows.Forms.TextBox()
        Me.生徒会3TB = New System.Windows.Forms.TextBox()
        Me.学校行事2TB = New System.Windows.Forms.TextBox()
        Me.生徒会2TB = New System.Windows.Forms.TextBox()
        Me.学級活動3TB = New System.Windows.Forms.TextBox()
        Me.学級活動2TB = New System.Windows.Forms.TextBox()
        Me.欠理由3 = New System.Windows.Forms.TextBox()
        Me.欠理由2 = New System.Windows.Forms.TextBox()
        Me.学校名CB = New System.Windows.Forms.ComboBox()
        Me.卒月 = New System.Windows.Forms.TextBox()
        Me.行動110 = New System.Windows.Forms.CheckBox()
        Me.行動109 = New System.Windows.Forms.CheckBox()
        Me.行動105 = New System.Windows.Forms.CheckBox()
        Me.行動104 = New System.Windows.Forms.CheckBox()
        Me.行動103 = New System.Windows.Forms.CheckBox()
        Me.行動102 = New System.Windows.Forms.CheckBox()
        Me.受検番号TB = New System.Windows.Forms.TextBox()
        Me.一覧表番号TB = New System.Windows.Forms.TextBox()
        Me.卒年 = New System.Windows.Forms.TextBox()
        Me.略称LB = New System.Windows.Forms.Label()
        Me.行動101 = New System.Windows.Forms.CheckBox()
        Me.T106 = New System.Windows.Forms.TextBox()
        Me.T105 = New System.Windows.Forms.TextBox()
        Me.T104 = New System.Windows.Forms.TextBox()
        Me.T103 = New System.Windows.Forms.TextBox()
        Me.T102 = New System.Windows.Forms.TextBox()
        Me.T101 = New System.Windows.Forms.TextBox()
        Me.T107 = New System.Windows.Forms.TextBox()
        Me.T108 = New System.Windows.Forms.TextBox()
        Me.T109 = New System.Windows.Forms.TextBox()
        Me.参考事項TB = New System.Windows.Forms.TextBox()
        Me.学校行事1TB = New System.Windows.Forms.TextBox()
        Me.生徒会1TB = New System.Windows.Forms.TextBox()
        Me.学級活動1TB = New System.Windows.Forms.TextBox()
        Me.SN17 = New System.Windows.Forms.TextBox()
        Me.SN13 = New System.Windows.Forms.TextBox()
        Me.SN22 = New System.Windows.Forms.TextBox()
        Me.SN20 = New System.Windows.Forms.TextBox()
        Me.SN19 = New System.Windows.Forms.TextBox()
        Me.SN14 = New System.Windows.Forms.TextBox()
        Me.SN27 = New System.Windows.Forms.TextBox()
        Me.SN26 = New System.Windows.Forms.TextBox()
        Me.SN25 = New System.Windows.Forms.TextBox()
        Me.SN24 = New System.Windows.Forms.TextBox()
        Me.SN23 = New System.Windows.Forms.TextBox()
        Me.SN21 = New System.Windows.Forms.TextBox()
        Me.SN12 = New System.Windows.Forms.TextBox()
        Me.SN11 = New System.Windows.Forms.TextBox()
        Me.SN10 = New System.Windows.Forms.TextBox()
        Me.SN9 = New System.Windows.Forms.TextBox()
        Me.SN8 = New System.Windows.Forms.TextBox()
        Me.SN7 = New System.Windows.Forms.TextBox()
        Me.欠数3 = New System.Windows.Forms.TextBox()
        Me.欠数2 = New System.Windows.Forms.TextBox()
        Me.欠数1 = New System.Windows.Forms.TextBox()
        Me.コース = New System.Windows.Forms.TextBox()
        Me.校長名CB = New System.Windows.Forms.ComboBox()
        Me.欠理由1 = New System.Windows.Forms.TextBox()
        Me.その他1TB = New System.Windows.Forms.TextBox()
        Me.性別CB = New System.Windows.Forms.ComboBox()
        Me.出願種別CB = New System.Windows.Forms.ComboBox()
        Me.LL7 = New System.Windows.Forms.Label()
        Me.受検学科CB = New System.Windows.Forms.ComboBox()
        Me.課程CB = New System.Windows.Forms.ComboBox()
        Me.LL6 = New System.Windows.Forms.Label()
        Me.出願校CB = New System.Windows.Forms.ComboBox()
        Me.印鑑TB1 = New System.Windows.Forms.TextBox()
        Me.印鑑PB = New System.Windows.Forms.PictureBox()
        Me.印鑑Lb1 = New System.Windows.Forms.Label()
        Me.印鑑Lb2 = New System.Windows.Forms.Label()
        Me.印鑑TB2 = New System.Windows.Forms.TextBox()
        Me.印鑑Lb3 = New System.Windows.Forms.Label()
        Me.印鑑TB3 = New System.Windows.Forms.TextBox()
        Me.印鑑Lb4 = New System.Windows.Forms.Label()
        Me.印鑑TB4 = New System.Windows.Forms.TextBox()
        Me.印鑑削除BT = New System.Windows.Forms.Button()
        Me.SN6 = New System.Windows.Forms.TextBox()
        Me.SN5 = New System.Windows.Forms.TextBox()
        Me.SN18 = New System.Windows.Forms.TextBox()
        Me.SN3 = New System.Windows.Forms.TextBox()
        Me.SN15 = New System.Windows.Forms.TextBox()
        Me.SN2 = New System.Windows.Forms.TextBox()
        Me.SN16 = New System.Windows.Forms.TextBox()
        Me.SN4 = New System.Windows.Forms.TextBox()
        Me.SN1 = New System.Windows.Forms.TextBox()
        Me.記載日 = New System.Windows.Forms.TextBox()
        Me.記載月 = New System.Windows.Forms.TextBox()
        Me.記載年 = New System.Windows.Forms.TextBox()
        Me.現住所TB = New System.Windows.Forms.TextBox()
        Me.氏名 = New System.Windows.Forms.TextBox()
        Me.ふりがな = New System.Windows.Forms.TextBox()
        Me.T309 = New System.Windows.Forms.TextBox()
        Me.T308 = New System.Windows.Forms.TextBox()
        Me.T307 = New System.Windows.Forms.TextBox()
        Me.T306 = New System.Windows.Forms.TextBox()
        Me.T305 = New System.Windows.Forms.TextBox()
        Me.T304 = New System.Windows.Forms.TextBox()
        Me.T303 = New System.Windows.Forms.TextBox()
        Me.T302 = New System.Windows.Forms.TextBox()
        Me.T301 = New System.Windows.Forms.TextBox()
        Me.T209 = New System.Windows.Forms.TextBox()
        Me.T208 = New System.Windows.Forms.TextBox()
        Me.T207 = New System.Windows.Forms.TextBox()
        Me.T206 = New System.Windows.Forms.TextBox()
        Me.T205 = New System.Windows.Forms.TextBox()
        Me.T204 = New System.Windows.Forms.TextBox()
        Me.T203 = New System.Windows.Forms.TextBox()
        Me.T202 = New System.Windows.Forms.TextBox()
        Me.T201 = New System.Windows.Forms.TextBox()
        Me.LB5 = New System.Windows.Forms.Label()
        Me.LL1 = New System.Windows.Forms.Label()
        Me.NUD1 = New System.Windows.Forms.NumericUpDown()
        Me.LL0 = New System.Windows.Forms.Label()
        Me.Tab基本データ = New System.Windows.Forms.TabPage()
        Me.基本G = New System.Windows.Forms.DataGridView()
        Me.Tab1年成績 = New System.Windows.Forms.TabPage()
        Me.成績1年G = New System.Windows.Forms.DataGridView()
        Me.Tab2年成績 = New System.Windows.Forms.TabPage()
        Me.成績2年G = New System.Windows.Forms.DataGridView()
        Me.二年1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab3年成績 = New System.Windows.Forms.TabPage()
        Me.成績3年G = New System.Windows.Forms.DataGridView()
        Me.三年1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab選択教科 = New System.Windows.Forms.TabPage()
        Me.選択教科一覧G = New System.Windows.Forms.DataGridView()
        Me.選1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab総合学習 = New System.Windows.Forms.TabPage()
        Me.総合学習G = New System.Windows.Forms.DataGridView()
        Me.総学1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab総合 = New System.Windows.Forms.TabPage()
        Me.総合G = New System.Windows.Forms.DataGridView()
        Me.総1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUD2 = New System.Windows.Forms.NumericUpDown()
        Me.TXB2 = New System.Windows.Forms.TextBox()
        Me.PrinTDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tool全員 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool前期 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool後期 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool中高 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool２次 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackTSB = New System.Windows.Forms.ToolStripButton()
        Me.氏名2TB = New System.Windows.Forms.TextBox()
        Me.Tab取込 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TB15 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TB14 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TB13 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TB12 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TB11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TB10 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TB9 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TB8 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TB7 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TB6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TB5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TB1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TBN15 = New System.Windows.Forms.TextBox()
        Me.TBN14 = New System.Windows.Forms.TextBox()
        Me.TBN13 = New System.Windows.Forms.TextBox()
        Me.TBN12 = New System.Windows.Forms.TextBox()
        Me.TBN11 = New System.Windows.Forms.TextBox()
        Me.TBN10 = New System.Windows.Forms.TextBox()
        Me.TBN9 = New System.Windows.Forms.TextBox()
        Me.TBN8 = New System.Windows.Forms.TextBox()
        Me.TBN7 = New System.Windows.Forms.TextBox()
        Me.TBN6 = New System.Windows.Forms.TextBox()
        Me.TBN5 = New System.Windows.Forms.TextBox()
        Me.TBN4 = New System.Windows.Forms.TextBox()
        Me.TBN3 = New System.Windows.Forms.TextBox()
        Me.TBN2 = New System.Windows.Forms.TextBox()
        Me.TBN1 = New System.Windows.Forms.TextBox()
        Me.取込開始BT = New System.Windows.Forms.Button()
        Me.BT取消15 = New System.Windows.Forms.Button()
        Me.BT取消14 = New System.Windows.Forms.Button()
        Me.BT取消13 = New System.Windows.Forms.Button()
        Me.BT取消12 = New System.Windows.Forms.Button()
        Me.BT取消11 = New System.Windows.Forms.Button()
        Me.BT15 = New System.Windows.Forms.Button()
        Me.BT14 = New System.Windows.Forms.Button()
        Me.BT13 = New System.Windows.Forms.Button()
        Me.BT12 = New System.Windows.Forms.Button()
        Me.BT11 = New System.Windows.Forms.Button()
        Me.TB一覧クラス15 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス14 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス13 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス12 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス11 = New System.Windows.Forms.TextBox()
        Me.TB該当者 = New System.Windows.Forms.TextBox()
        Me.LB該当者 = New System.Windows.Forms.Label()
        Me.TB全人数 = New System.Windows.Forms.TextBox()
        Me.LB全人数 = New System.Windows.Forms.Label()
        Me.BT取消10 = New System.Windows.Forms.Button()
        Me.BT取消9 = New System.Windows.Forms.Button()
        Me.BT取消8 = New System.Windows.Forms.Button()
        Me.BT取消7 = New System.Windows.Forms.Button()
        Me.BT取消6 = New System.Windows.Forms.Button()
        Me.BT取消5 = New System.Windows.Forms.Button()
        Me.BT取消4 = New System.Windows.Forms.Button()
        Me.BT取消3 = New System.Windows.Forms.Button()
        Me.BT取消2 = New System.Windows.Forms.Button()
        Me.BT取消1 = New System.Windows.Forms.Button()
        Me.LB注意 = New System.Windows.Forms.Label()
        Me.BT10 = New System.Windows.Forms.Button()
        Me.BT9 = New System.Windows.Forms.Button()
        Me.BT8 = New System.Windows.Forms.Button()
        Me.BT7 = New System.Windows.Forms.Button()
        Me.BT6 = New System.Windows.Forms.Button()
        Me.BT5 = New System.Windows.Forms.Button()
        Me.BT4 = New System.Windows.Forms.Button()
        Me.BT3 = New System.Windows.Forms.Button()
        Me.BT2 = New System.Windows.Forms.Button()
        Me.BT1 = New System.Windows.Forms.Button()
        Me.TB一覧クラス10 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス9 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス8 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス7 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス6 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス5 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス4 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス3 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス2 = New System.Windows.Forms.TextBox()
        Me.TB一覧クラス1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.印鑑上下Num = New System.Windows.Forms.NumericUpDown()
        Me.印鑑左右Num = New System.Windows.Forms.NumericUpDown()
        Me.画面TSL = New System.Windows.Forms.ToolStripLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LＢ5 = New System.Windows.Forms.Label()
        Me.番TB = New System.Windows.Forms.TextBox()
        Me.組TB = New System.Windows.Forms.TextBox()
        Me.全員4BT = New System.Windows.Forms.Button()
        Me.全員3BT = New System.Windows.Forms.Button()
        Me.組G = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.一年1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.高校No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.受検高校名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.学科名10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出願種別No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出願種別 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.課程No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.課程 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.クラスNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.クラス名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.人数 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担任名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.平成CHB = New System.Windows.Forms.CheckBox()
        Me.令和CHB = New System.Windows.Forms.CheckBox()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab登録.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.高校G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.出願G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.課程G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.クラスG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab個人調査書.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.印鑑上下Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.印鑑左右Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.左右Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.上下Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.印鑑PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab基本データ.SuspendLayout()
        CType(Me.基本G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab1年成績.SuspendLayout()
        CType(Me.成績1年G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab2年成績.SuspendLayout()
        CType(Me.成績2年G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab3年成績.SuspendLayout()
        CType(Me.成績3年G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab選択教科.SuspendLayout()
        CType(Me.選択教科一覧G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab総合学習.SuspendLayout()
        CType(Me.総合学習G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab総合.SuspendLayout()
        CType(Me.総合G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab取込.SuspendLayout()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.学習ToolStripMenuItem, Me.ToolStripTextBox2})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(936, 26)
        Me.MenuStrip.TabIndex = 18
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTSMI, Me.OpenTSMI, Me.ToolStripSeparator3, Me.SaveTSMI, Me.SaveAsTSMI, Me.ToolStripSeparator4, Me.PrintTSMI, Me.PreviewTSMI, Me.ToolStripSeparator5, Me.前回使用ファイルTSMI, Me.ToolStripSeparator10, Me.ExitTSMI})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "ファイル(&F)"
        '
        'NewTSMI
        '
        Me.NewTSMI.Name = "NewTSMI"
        Me.NewTSMI.Text = "新規作成(&N)"
        '
        'OpenTSMI
        '
        Me.OpenTSMI.Name = "OpenTSMI"
        Me.OpenTSMI.Text = "開く(&O)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'SaveTSMI
        '
        Me.SaveTSMI.Name = "SaveTSMI"
        Me.SaveTSMI.Text = "上書き保存(&S)"
        '
        'SaveAsTSMI
        '
        Me.SaveAsTSMI.Name = "SaveAsTSMI"
        Me.SaveAsTSMI.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'PrintTSMI
        '
        Me.PrintTSMI.Name = "PrintTSMI"
        Me.PrintTSMI.Text = "印刷(&P)"
        '
        'PreviewTSMI
        '
        Me.PreviewTSMI.Name = "PreviewTSMI"
        Me.PreviewTSMI.Text = "印刷プレビュー(&V)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        '前回使用ファイルTSMI
        '
        Me.前回使用ファイルTSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.なしToolStripMenuItem, Me.なしToolStripMenuItem1})
        Me.前回使用ファイルTSMI.Name = "前回使用ファイルTSMI"
        Me.前回使用ファイルTSMI.Text = "前回使用ファイル"
        '
        'なしToolStripMenuItem
        '
        Me.なしToolStripMenuItem.Name = "なしToolStripMenuItem"
        Me.なしToolStripMenuItem.Text = "なし"
        '
        'なしToolStripMenuItem1
        '
        Me.なしToolStripMenuItem1.Name = "なしToolStripMenuItem1"
        Me.なしToolStripMenuItem1.Text = "なし"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ExitTSMI
        '
        Me.ExitTSMI.Name = "ExitTSMI"
        Me.ExitTSMI.Text = "終了(&X)"
        '
        '学習ToolStripMenuItem
        '
        Me.学習ToolStripMenuItem.Name = "学習ToolStripMenuItem"
        Me.学習ToolStripMenuItem.Text = "一覧表作成(&L)"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.ReadOnly = True
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 651)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(936, 22)
        Me.StatusStrip.TabIndex = 21
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'DBPrintPreviewDialog
        '
        Me.DBPrintPreviewDialog.Document = Me.DBPrintDocument
        Me.DBPrintPreviewDialog.Name = "DBPrintPreviewDialog"
        Me.DBPrintPreviewDialog.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.DBPrintDocument
        Me.PrintDialog1.UseEXDialog = True
        '
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.DBPrintDocument2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LB101)
        Me.Panel1.Controls.Add(Me.RBT0)
        Me.Panel1.Controls.Add(Me.RBT1)
        Me.Panel1.Controls.Add(Me.RBT2)
        Me.Panel1.Controls.Add(Me.RBT3)
        Me.Panel1.Controls.Add(Me.RBT4)
        Me.Panel1.Location = New System.Drawing.Point(732, 204)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 44)
        Me.Panel1.TabIndex = 1900
        '
        'LB101
        '
        Me.LB101.AutoSize = True
        Me.LB101.Location = New System.Drawing.Point(3, 3)
        Me.LB101.Name = "LB101"
        Me.LB101.Size = New System.Drawing.Size(77, 12)
        Me.LB101.TabIndex = 1901
        Me.LB101.Text = "文字サイズ"
        '
        'RBT0
        '
        Me.RBT0.AutoSize = True
        Me.RBT0.Location = New System.Drawing.Point(3, 20)
        Me.RBT0.Name = "RBT0"
        Me.RBT0.Size = New System.Drawing.Size(29, 16)
        Me.RBT0.TabIndex = 1902
        Me.RBT0.Text = "8"
        '
        'RBT1
        '
        Me.RBT1.AutoSize = True
        Me.RBT1.Location = New System.Drawing.Point(37, 20)
        Me.RBT1.Name = "RBT1"
        Me.RBT1.Size = New System.Drawing.Size(29, 16)
        Me.RBT1.TabIndex = 1903
        Me.RBT1.Text = "9"
        '
        'RBT2
        '
        Me.RBT2.AutoSize = True
        Me.RBT2.Location = New System.Drawing.Point(71, 20)
        Me.RBT2.Name = "RBT2"
        Me.RBT2.Size = New System.Drawing.Size(29, 16)
        Me.RBT2.TabIndex = 1904
        Me.RBT2.Text = "10"
        '
        'RBT3
        '
        Me.RBT3.AutoSize = True
        Me.RBT3.Location = New System.Drawing.Point(105, 20)
        Me.RBT3.Name = "RBT3"
        Me.RBT3.Size = New System.Drawing.Size(29, 16)
        Me.RBT3.TabIndex = 1905
        Me.RBT3.Text = "11"
        '
        'RBT4
        '
        Me.RBT4.AutoSize = True
        Me.RBT4.Location = New System.Drawing.Point(139, 20)
        Me.RBT4.Name = "RBT4"
        Me.RBT4.Size = New System.Drawing.Size(29, 16)
        Me.RBT4.TabIndex = 1906
        Me.RBT4.Text = "12"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LB102)
        Me.Panel2.Controls.Add(Me.RBT20)
        Me.Panel2.Controls.Add(Me.RBT21)
        Me.Panel2.Controls.Add(Me.RBT22)
        Me.Panel2.Controls.Add(Me.RBT23)
        Me.Panel2.Controls.Add(Me.RBT24)
        Me.Panel2.Location = New System.Drawing.Point(732, 444)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 44)
        Me.Panel2.TabIndex = 1910
        '
        'LB102
        '
        Me.LB102.AutoSize = True
        Me.LB102.Location = New System.Drawing.Point(3, 3)
        Me.LB102.Name = "LB102"
        Me.LB102.Size = New System.Drawing.Size(77, 12)
        Me.LB102.TabIndex = 1911
        Me.LB102.Text = "文字サイズ"
        '
        'RBT20
        '
        Me.RBT20.AutoSize = True
        Me.RBT20.Location = New System.Drawing.Point(3, 20)
        Me.RBT20.Name = "RBT20"
        Me.RBT20.Size = New System.Drawing.Size(29, 16)
        Me.RBT20.TabIndex = 1912
        Me.RBT20.Text = "7"
        '
        'RBT21
        '
        Me.RBT21.AutoSize = True
        Me.RBT21.Location = New System.Drawing.Point(37, 20)
        Me.RBT21.Name = "RBT21"
        Me.RBT21.Size = New System.Drawing.Size(29, 16)
        Me.RBT21.TabIndex = 1913
        Me.RBT21.Text = "8"
        '
        'RBT22
        '
        Me.RBT22.AutoSize = True
        Me.RBT22.Location = New System.Drawing.Point(71, 20)
        Me.RBT22.Name = "RBT22"
        Me.RBT22.Size = New System.Drawing.Size(29, 16)
        Me.RBT22.TabIndex = 1914
        Me.RBT22.Text = "9"
        '
        'RBT23
        '
        Me.RBT23.AutoSize = True
        Me.RBT23.Location = New System.Drawing.Point(105, 20)
        Me.RBT23.Name = "RBT23"
        Me.RBT23.Size = New System.Drawing.Size(29, 16)
        Me.RBT23.TabIndex = 1915
        Me.RBT23.Text = "10"
        '
        'RBT24
        '
        Me.RBT24.AutoSize = True
        Me.RBT24.Location = New System.Drawing.Point(139, 20)
        Me.RBT24.Name = "RBT24"
        Me.RBT24.Size = New System.Drawing.Size(29, 16)
        Me.RBT24.TabIndex = 1916
        Me.RBT24.Text = "11"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LB103)
        Me.Panel3.Controls.Add(Me.RBT30)
        Me.Panel3.Controls.Add(Me.RBT31)
        Me.Panel3.Controls.Add(Me.RBT32)
        Me.Panel3.Controls.Add(Me.RBT33)
        Me.Panel3.Controls.Add(Me.RBT34)
        Me.Panel3.Location = New System.Drawing.Point(732, 1150)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(172, 44)
        Me.Panel3.TabIndex = 1920
        '
        'LB103
        '
        Me.LB103.AutoSize = True
        Me.LB103.Location = New System.Drawing.Point(3, 3)
        Me.LB103.Name = "LB103"
        Me.LB103.Size = New System.Drawing.Size(77, 12)
        Me.LB103.TabIndex = 1921
        Me.LB103.Text = "文字サイズ"
        '
        'RBT30
        '
        Me.RBT30.AutoSize = True
        Me.RBT30.Location = New System.Drawing.Point(3, 20)
        Me.RBT30.Name = "RBT30"
        Me.RBT30.Size = New System.Drawing.Size(29, 16)
        Me.RBT30.TabIndex = 1922
        Me.RBT30.Text = "8"
        '
        'RBT31
        '
        Me.RBT31.AutoSize = True
        Me.RBT31.Location = New System.Drawing.Point(37, 20)
        Me.RBT31.Name = "RBT31"
        Me.RBT31.Size = New System.Drawing.Size(29, 16)
        Me.RBT31.TabIndex = 1923
        Me.RBT31.Text = "9"
        '
        'RBT32
        '
        Me.RBT32.AutoSize = True
        Me.RBT32.Location = New System.Drawing.Point(71, 20)
        Me.RBT32.Name = "RBT32"
        Me.RBT32.Size = New System.Drawing.Size(29, 16)
        Me.RBT32.TabIndex = 1924
        Me.RBT32.Text = "10"
        '
        'RBT33
        '
        Me.RBT33.AutoSize = True
        Me.RBT33.Location = New System.Drawing.Point(105, 20)
        Me.RBT33.Name = "RBT33"
        Me.RBT33.Size = New System.Drawing.Size(29, 16)
        Me.RBT33.TabIndex = 1925
        Me.RBT33.Text = "11"
        '
        'RBT34
        '
        Me.RBT34.AutoSize = True
        Me.RBT34.Location = New System.Drawing.Point(139, 20)
        Me.RBT34.Name = "RBT34"
        Me.RBT34.Size = New System.Drawing.Size(29, 16)
        Me.RBT34.TabIndex = 1926
        Me.RBT34.Text = "12"
        '
        '支援CHB
        '
        Me.支援CHB.AutoSize = True
        Me.支援CHB.Location = New System.Drawing.Point(754, 179)
        Me.支援CHB.Name = "支援CHB"
        Me.支援CHB.Size = New System.Drawing.Size(108, 16)
        Me.支援CHB.TabIndex = 1930
        Me.支援CHB.Text = "特別な教育課程"
        Me.ToolTip.SetToolTip(Me.支援CHB, "特別な教育課程による生徒は○")
        '
        'SN48
        '
        Me.SN48.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN48.Location = New System.Drawing.Point(812, 1253)
        Me.SN48.MaxLength = 20
        Me.SN48.Name = "SN48"
        Me.SN48.Size = New System.Drawing.Size(10, 19)
        Me.SN48.TabIndex = 1806
        Me.SN48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN48, "1,2,3,「３年前期」")
        Me.SN48.Visible = False
        '
        'SN44
        '
        Me.SN44.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN44.Location = New System.Drawing.Point(812, 1229)
        Me.SN44.MaxLength = 20
        Me.SN44.Name = "SN44"
        Me.SN44.Size = New System.Drawing.Size(10, 19)
        Me.SN44.TabIndex = 1805
        Me.SN44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN44, "1,2,3,「３年前期」")
        Me.SN44.Visible = False
        '
        'SN40
        '
        Me.SN40.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN40.Location = New System.Drawing.Point(812, 1205)
        Me.SN40.MaxLength = 20
        Me.SN40.Name = "SN40"
        Me.SN40.Size = New System.Drawing.Size(10, 19)
        Me.SN40.TabIndex = 1804
        Me.SN40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN40, "1,2,3,「３年前期」")
        Me.SN40.Visible = False
        '
        'SN47
        '
        Me.SN47.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN47.Location = New System.Drawing.Point(801, 1253)
        Me.SN47.MaxLength = 20
        Me.SN47.Name = "SN47"
        Me.SN47.Size = New System.Drawing.Size(10, 19)
        Me.SN47.TabIndex = 1809
        Me.SN47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN47, "1,2,3,「３年前期」")
        Me.SN47.Visible = False
        '
        'SN43
        '
        Me.SN43.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN43.Location = New System.Drawing.Point(801, 1229)
        Me.SN43.MaxLength = 20
        Me.SN43.Name = "SN43"
        Me.SN43.Size = New System.Drawing.Size(10, 19)
        Me.SN43.TabIndex = 1808
        Me.SN43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN43, "1,2,3,「３年前期」")
        Me.SN43.Visible = False
        '
        'SN39
        '
        Me.SN39.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN39.Location = New System.Drawing.Point(801, 1205)
        Me.SN39.MaxLength = 20
        Me.SN39.Name = "SN39"
        Me.SN39.Size = New System.Drawing.Size(10, 19)
        Me.SN39.TabIndex = 1807
        Me.SN39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN39, "1,2,3,「３年前期」")
        Me.SN39.Visible = False
        '
        'SN46
        '
        Me.SN46.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN46.Location = New System.Drawing.Point(792, 1253)
        Me.SN46.MaxLength = 20
        Me.SN46.Name = "SN46"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SN46
        '
        Me.SN46.Size = New System.Drawing.Size(10, 19)
        Me.SN46.TabIndex = 1803
        Me.SN46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN46, "1,2,3,「３年前期」")
        Me.SN46.Visible = False
        '
        'SN42
        '
        Me.SN42.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN42.Location = New System.Drawing.Point(792, 1229)
        Me.SN42.MaxLength = 20
        Me.SN42.Name = "SN42"
        Me.SN42.Size = New System.Drawing.Size(10, 19)
        Me.SN42.TabIndex = 1802
        Me.SN42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN42, "1,2,3,「３年前期」")
        Me.SN42.Visible = False
        '
        'SN38
        '
        Me.SN38.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN38.Location = New System.Drawing.Point(792, 1205)
        Me.SN38.MaxLength = 20
        Me.SN38.Name = "SN38"
        Me.SN38.Size = New System.Drawing.Size(10, 19)
        Me.SN38.TabIndex = 1801
        Me.SN38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN38, "1,2,3,「３年前期」")
        Me.SN38.Visible = False
        '
        '転学CHB
        '
        Me.転学CHB.AutoSize = True
        Me.転学CHB.BackColor = System.Drawing.Color.White
        Me.転学CHB.ForeColor = System.Drawing.Color.White
        Me.転学CHB.Location = New System.Drawing.Point(838, 97)
        Me.転学CHB.Name = "転学CHB"
        Me.転学CHB.Size = New System.Drawing.Size(15, 14)
        Me.転学CHB.TabIndex = 1793
        Me.ToolTip.SetToolTip(Me.転学CHB, "転学ならチェック")
        Me.転学CHB.UseVisualStyleBackColor = False
        '
        '転編入学CHB
        '
        Me.転編入学CHB.AutoSize = True
        Me.転編入学CHB.BackColor = System.Drawing.Color.White
        Me.転編入学CHB.ForeColor = System.Drawing.Color.White
        Me.転編入学CHB.Location = New System.Drawing.Point(754, 97)
        Me.転編入学CHB.Name = "転編入学CHB"
        Me.転編入学CHB.Size = New System.Drawing.Size(15, 14)
        Me.転編入学CHB.TabIndex = 1792
        Me.ToolTip.SetToolTip(Me.転編入学CHB, "転・編入学ならチェック")
        Me.転編入学CHB.UseVisualStyleBackColor = False
        '
        'K337
        '
        Me.K337.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K337.Location = New System.Drawing.Point(180, 1101)
        Me.K337.MaxLength = 2
        Me.K337.Name = "K337"
        Me.K337.Size = New System.Drawing.Size(20, 19)
        Me.K337.TabIndex = 129
        Me.K337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K337, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K336
        '
        Me.K336.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K336.Location = New System.Drawing.Point(180, 1077)
        Me.K336.MaxLength = 2
        Me.K336.Name = "K336"
        Me.K336.Size = New System.Drawing.Size(20, 19)
        Me.K336.TabIndex = 128
        Me.K336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K336, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K335
        '
        Me.K335.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K335.Location = New System.Drawing.Point(180, 1053)
        Me.K335.MaxLength = 2
        Me.K335.Name = "K335"
        Me.K335.Size = New System.Drawing.Size(20, 19)
        Me.K335.TabIndex = 127
        Me.K335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K335, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K334
        '
        Me.K334.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K334.Location = New System.Drawing.Point(180, 1029)
        Me.K334.MaxLength = 2
        Me.K334.Name = "K334"
        Me.K334.Size = New System.Drawing.Size(20, 19)
        Me.K334.TabIndex = 126
        Me.K334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K334, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K333
        '
        Me.K333.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K333.Location = New System.Drawing.Point(180, 1005)
        Me.K333.MaxLength = 2
        Me.K333.Name = "K333"
        Me.K333.Size = New System.Drawing.Size(20, 19)
        Me.K333.TabIndex = 125
        Me.K333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K333, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K332
        '
        Me.K332.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K332.Location = New System.Drawing.Point(180, 981)
        Me.K332.MaxLength = 2
        Me.K332.Name = "K332"
        Me.K332.Size = New System.Drawing.Size(20, 19)
        Me.K332.TabIndex = 124
        Me.K332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K332, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K331
        '
        Me.K331.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K331.Location = New System.Drawing.Point(180, 957)
        Me.K331.MaxLength = 2
        Me.K331.Name = "K331"
        Me.K331.Size = New System.Drawing.Size(20, 19)
        Me.K331.TabIndex = 123
        Me.K331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K331, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K330
        '
        Me.K330.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K330.Location = New System.Drawing.Point(180, 933)
        Me.K330.MaxLength = 2
        Me.K330.Name = "K330"
        Me.K330.Size = New System.Drawing.Size(20, 19)
        Me.K330.TabIndex = 122
        Me.K330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K330, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K329
        '
        Me.K329.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K329.Location = New System.Drawing.Point(180, 909)
        Me.K329.MaxLength = 2
        Me.K329.Name = "K329"
        Me.K329.Size = New System.Drawing.Size(20, 19)
        Me.K329.TabIndex = 121
        Me.K329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K329, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K328
        '
        Me.K328.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K328.Location = New System.Drawing.Point(180, 885)
        Me.K328.MaxLength = 2
        Me.K328.Name = "K328"
        Me.K328.Size = New System.Drawing.Size(20, 19)
        Me.K328.TabIndex = 120
        Me.K328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K328, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K327
        '
        Me.K327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K327.Location = New System.Drawing.Point(180, 861)
        Me.K327.MaxLength = 2
        Me.K327.Name = "K327"
        Me.K327.Size = New System.Drawing.Size(20, 19)
        Me.K327.TabIndex = 119
        Me.K327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K327, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K326
        '
        Me.K326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K326.Location = New System.Drawing.Point(180, 837)
        Me.K326.MaxLength = 2
        Me.K326.Name = "K326"
        Me.K326.Size = New System.Drawing.Size(20, 19)
        Me.K326.TabIndex = 118
        Me.K326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K326, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K325
        '
        Me.K325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K325.Location = New System.Drawing.Point(180, 813)
        Me.K325.MaxLength = 2
        Me.K325.Name = "K325"
        Me.K325.Size = New System.Drawing.Size(20, 19)
        Me.K325.TabIndex = 117
        Me.K325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K325, "(○又はA,B,C)鑑賞の能力")
        '
        'K324
        '
        Me.K324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K324.Location = New System.Drawing.Point(180, 789)
        Me.K324.MaxLength = 2
        Me.K324.Name = "K324"
        Me.K324.Size = New System.Drawing.Size(20, 19)
        Me.K324.TabIndex = 116
        Me.K324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K324, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の技能")
        '
        'K323
        '
        Me.K323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K323.Location = New System.Drawing.Point(180, 765)
        Me.K323.MaxLength = 2
        Me.K323.Name = "K323"
        Me.K323.Size = New System.Drawing.Size(20, 19)
        Me.K323.TabIndex = 115
        Me.K323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K323, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽的な感受や表現の工夫")
        '
        'K314
        '
        Me.K314.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K314.Location = New System.Drawing.Point(180, 549)
        Me.K314.MaxLength = 2
        Me.K314.Name = "K314"
        Me.K314.Size = New System.Drawing.Size(20, 19)
        Me.K314.TabIndex = 106
        Me.K314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K314, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象への関心・意欲・態度")
        '
        'K322
        '
        Me.K322.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K322.Location = New System.Drawing.Point(180, 741)
        Me.K322.MaxLength = 2
        Me.K322.Name = "K322"
        Me.K322.Size = New System.Drawing.Size(20, 19)
        Me.K322.TabIndex = 114
        Me.K322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K322, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽への関心・意欲・態度")
        '
        'K321
        '
        Me.K321.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K321.Location = New System.Drawing.Point(180, 717)
        Me.K321.MaxLength = 2
        Me.K321.Name = "K321"
        Me.K321.Size = New System.Drawing.Size(20, 19)
        Me.K321.TabIndex = 113
        Me.K321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K321, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語や文化についての知識・理解")
        '
        'K320
        '
        Me.K320.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K320.Location = New System.Drawing.Point(180, 693)
        Me.K320.MaxLength = 2
        Me.K320.Name = "K320"
        Me.K320.Size = New System.Drawing.Size(20, 19)
        Me.K320.TabIndex = 112
        Me.K320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K320, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理解の能力")
        '
        'K319
        '
        Me.K319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K319.Location = New System.Drawing.Point(180, 669)
        Me.K319.MaxLength = 2
        Me.K319.Name = "K319"
        Me.K319.Size = New System.Drawing.Size(20, 19)
        Me.K319.TabIndex = 111
        Me.K319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K319, "(○又はA,B,C)表現の能力")
        '
        'K318
        '
        Me.K318.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K318.Location = New System.Drawing.Point(180, 645)
        Me.K318.MaxLength = 2
        Me.K318.Name = "K318"
        Me.K318.Size = New System.Drawing.Size(20, 19)
        Me.K318.TabIndex = 110
        Me.K318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K318, "(○又はA,B,C)ｺﾐﾆｭﾆｹｰｼｮﾝへの関心・意欲・態度")
        '
        'K317
        '
        Me.K317.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K317.Location = New System.Drawing.Point(180, 621)
        Me.K317.MaxLength = 2
        Me.K317.Name = "K317"
        Me.K317.Size = New System.Drawing.Size(20, 19)
        Me.K317.TabIndex = 109
        Me.K317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K317, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象についての知識・理解")
        '
        'K316
        '
        Me.K316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K316.Location = New System.Drawing.Point(180, 597)
        Me.K316.MaxLength = 2
        Me.K316.Name = "K316"
        Me.K316.Size = New System.Drawing.Size(20, 19)
        Me.K316.TabIndex = 108
        Me.K316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K316, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "観察・実験の技能・表現")
        '
        'K315
        '
        Me.K315.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K315.Location = New System.Drawing.Point(180, 573)
        Me.K315.MaxLength = 2
        Me.K315.Name = "K315"
        Me.K315.Size = New System.Drawing.Size(20, 19)
        Me.K315.TabIndex = 107
        Me.K315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K315, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科学的な思考")
        '
        'K313
        '
        Me.K313.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K313.Location = New System.Drawing.Point(180, 525)
        Me.K313.MaxLength = 2
        Me.K313.Name = "K313"
        Me.K313.Size = New System.Drawing.Size(20, 19)
        Me.K313.TabIndex = 105
        Me.K313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K313, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数量、図形などについての知識・理解")
        '
        'K312
        '
        Me.K312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K312.Location = New System.Drawing.Point(180, 502)
        Me.K312.MaxLength = 2
        Me.K312.Name = "K312"
        Me.K312.Size = New System.Drawing.Size(20, 19)
        Me.K312.TabIndex = 104
        Me.K312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K312, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な表現・処理")
        '
        'K311
        '
        Me.K311.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K311.Location = New System.Drawing.Point(180, 478)
        Me.K311.MaxLength = 2
        Me.K311.Name = "K311"
        Me.K311.Size = New System.Drawing.Size(20, 19)
        Me.K311.TabIndex = 103
        Me.K311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K311, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な見方や考え方")
        '
        'K310
        '
        Me.K310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K310.Location = New System.Drawing.Point(180, 453)
        Me.K310.MaxLength = 2
        Me.K310.Name = "K310"
        Me.K310.Size = New System.Drawing.Size(20, 19)
        Me.K310.TabIndex = 102
        Me.K310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K310, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学への関心・意欲・態度")
        '
        'K309
        '
        Me.K309.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K309.Location = New System.Drawing.Point(180, 429)
        Me.K309.MaxLength = 2
        Me.K309.Name = "K309"
        Me.K309.Size = New System.Drawing.Size(20, 19)
        Me.K309.TabIndex = 101
        Me.K309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K309, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象についての知識・理解")
        '
        'K308
        '
        Me.K308.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K308.Location = New System.Drawing.Point(180, 405)
        Me.K308.MaxLength = 2
        Me.K308.Name = "K308"
        Me.K308.Size = New System.Drawing.Size(20, 19)
        Me.K308.TabIndex = 100
        Me.K308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K308, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K307
        '
        Me.K307.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K307.Location = New System.Drawing.Point(180, 381)
        Me.K307.MaxLength = 2
        Me.K307.Name = "K307"
        Me.K307.Size = New System.Drawing.Size(20, 19)
        Me.K307.TabIndex = 99
        Me.K307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K307, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K306
        '
        Me.K306.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K306.Location = New System.Drawing.Point(180, 357)
        Me.K306.MaxLength = 2
        Me.K306.Name = "K306"
        Me.K306.Size = New System.Drawing.Size(20, 19)
        Me.K306.TabIndex = 98
        Me.K306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K306, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象への関心・意欲・態度")
        '
        'K305
        '
        Me.K305.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K305.Location = New System.Drawing.Point(180, 333)
        Me.K305.MaxLength = 2
        Me.K305.Name = "K305"
        Me.K305.Size = New System.Drawing.Size(20, 19)
        Me.K305.TabIndex = 97
        Me.K305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K305, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語についての知識・理解・技能")
        '
        'K304
        '
        Me.K304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K304.Location = New System.Drawing.Point(180, 309)
        Me.K304.MaxLength = 2
        Me.K304.Name = "K304"
        Me.K304.Size = New System.Drawing.Size(20, 19)
        Me.K304.TabIndex = 96
        Me.K304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K304, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K303
        '
        Me.K303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K303.Location = New System.Drawing.Point(180, 285)
        Me.K303.MaxLength = 2
        Me.K303.Name = "K303"
        Me.K303.Size = New System.Drawing.Size(20, 19)
        Me.K303.TabIndex = 95
        Me.K303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K303, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K302
        '
        Me.K302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K302.Location = New System.Drawing.Point(180, 261)
        Me.K302.MaxLength = 2
        Me.K302.Name = "K302"
        Me.K302.Size = New System.Drawing.Size(20, 19)
        Me.K302.TabIndex = 94
        Me.K302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K302, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "話す・聞く能力")
        '
        'K301
        '
        Me.K301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K301.Location = New System.Drawing.Point(180, 237)
        Me.K301.MaxLength = 2
        Me.K301.Name = "K301"
        Me.K301.Size = New System.Drawing.Size(20, 19)
        Me.K301.TabIndex = 93
        Me.K301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K301, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国語への関心・意欲・態度")
        '
        'K237
        '
        Me.K237.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K237.Location = New System.Drawing.Point(145, 1101)
        Me.K237.MaxLength = 2
        Me.K237.Name = "K237"
        Me.K237.Size = New System.Drawing.Size(20, 19)
        Me.K237.TabIndex = 92
        Me.K237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K237, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K236
        '
        Me.K236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K236.Location = New System.Drawing.Point(145, 1077)
        Me.K236.MaxLength = 2
        Me.K236.Name = "K236"
        Me.K236.Size = New System.Drawing.Size(20, 19)
        Me.K236.TabIndex = 91
        Me.K236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K236, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K235
        '
        Me.K235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K235.Location = New System.Drawing.Point(145, 1053)
        Me.K235.MaxLength = 2
        Me.K235.Name = "K235"
        Me.K235.Size = New System.Drawing.Size(20, 19)
        Me.K235.TabIndex = 90
        Me.K235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K235, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K234
        '
        Me.K234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K234.Location = New System.Drawing.Point(145, 1029)
        Me.K234.MaxLength = 2
        Me.K234.Name = "K234"
        Me.K234.Size = New System.Drawing.Size(20, 19)
        Me.K234.TabIndex = 89
        Me.K234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K234, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K233
        '
        Me.K233.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K233.Location = New System.Drawing.Point(145, 1005)
        Me.K233.MaxLength = 2
        Me.K233.Name = "K233"
        Me.K233.Size = New System.Drawing.Size(20, 19)
        Me.K233.TabIndex = 88
        Me.K233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K233, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K232
        '
        Me.K232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K232.Location = New System.Drawing.Point(145, 981)
        Me.K232.MaxLength = 2
        Me.K232.Name = "K232"
        Me.K232.Size = New System.Drawing.Size(20, 19)
        Me.K232.TabIndex = 87
        Me.K232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K232, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K231
        '
        Me.K231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K231.Location = New System.Drawing.Point(145, 957)
        Me.K231.MaxLength = 2
        Me.K231.Name = "K231"
        Me.K231.Size = New System.Drawing.Size(20, 19)
        Me.K231.TabIndex = 86
        Me.K231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K231, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K230
        '
        Me.K230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K230.Location = New System.Drawing.Point(145, 933)
        Me.K230.MaxLength = 2
        Me.K230.Name = "K230"
        Me.K230.Size = New System.Drawing.Size(20, 19)
        Me.K230.TabIndex = 85
        Me.K230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K230, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K229
        '
        Me.K229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K229.Location = New System.Drawing.Point(145, 909)
        Me.K229.MaxLength = 2
        Me.K229.Name = "K229"
        Me.K229.Size = New System.Drawing.Size(20, 19)
        Me.K229.TabIndex = 84
        Me.K229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K229, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K228
        '
        Me.K228.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K228.Location = New System.Drawing.Point(145, 885)
        Me.K228.MaxLength = 2
        Me.K228.Name = "K228"
        Me.K228.Size = New System.Drawing.Size(20, 19)
        Me.K228.TabIndex = 83
        Me.K228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K228, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K227
        '
        Me.K227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K227.Location = New System.Drawing.Point(145, 861)
        Me.K227.MaxLength = 2
        Me.K227.Name = "K227"
        Me.K227.Size = New System.Drawing.Size(20, 19)
        Me.K227.TabIndex = 82
        Me.K227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K227, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K226
        '
        Me.K226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K226.Location = New System.Drawing.Point(145, 837)
        Me.K226.MaxLength = 2
        Me.K226.Name = "K226"
        Me.K226.Size = New System.Drawing.Size(20, 19)
        Me.K226.TabIndex = 81
        Me.K226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K226, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K225
        '
        Me.K225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K225.Location = New System.Drawing.Point(145, 813)
        Me.K225.MaxLength = 2
        Me.K225.Name = "K225"
        Me.K225.Size = New System.Drawing.Size(20, 19)
        Me.K225.TabIndex = 80
        Me.K225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K225, "(○又はA,B,C)鑑賞の能力")
        '
        'K224
        '
        Me.K224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K224.Location = New System.Drawing.Point(145, 789)
        Me.K224.MaxLength = 2
        Me.K224.Name = "K224"
        Me.K224.Size = New System.Drawing.Size(20, 19)
        Me.K224.TabIndex = 79
        Me.K224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K224, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の技能")
        '
        'K223
        '
        Me.K223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K223.Location = New System.Drawing.Point(145, 765)
        Me.K223.MaxLength = 2
        Me.K223.Name = "K223"
        Me.K223.Size = New System.Drawing.Size(20, 19)
        Me.K223.TabIndex = 78
        Me.K223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K223, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽的な感受や表現の工夫")
        '
        'K222
        '
        Me.K222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K222.Location = New System.Drawing.Point(145, 741)
        Me.K222.MaxLength = 2
        Me.K222.Name = "K222"
        Me.K222.Size = New System.Drawing.Size(20, 19)
        Me.K222.TabIndex = 77
        Me.K222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K222, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽への関心・意欲・態度")
        '
        'K220
        '
        Me.K220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K220.Location = New System.Drawing.Point(145, 693)
        Me.K220.MaxLength = 2
        Me.K220.Name = "K220"
        Me.K220.Size = New System.Drawing.Size(20, 19)
        Me.K220.TabIndex = 75
        Me.K220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K220, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理解の能力")
        '
        'K221
        '
        Me.K221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K221.Location = New System.Drawing.Point(145, 717)
        Me.K221.MaxLength = 2
        Me.K221.Name = "K221"
        Me.K221.Size = New System.Drawing.Size(20, 19)
        Me.K221.TabIndex = 76
        Me.K221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K221, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語や文化についての知識・理解")
        '
        'K219
        '
        Me.K219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K219.Location = New System.Drawing.Point(145, 669)
        Me.K219.MaxLength = 2
        Me.K219.Name = "K219"
        Me.K219.Size = New System.Drawing.Size(20, 19)
        Me.K219.TabIndex = 74
        Me.K219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K219, "(○又はA,B,C)表現の能力")
        '
        'K218
        '
        Me.K218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K218.Location = New System.Drawing.Point(145, 645)
        Me.K218.MaxLength = 2
        Me.K218.Name = "K218"
        Me.K218.Size = New System.Drawing.Size(20, 19)
        Me.K218.TabIndex = 73
        Me.K218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K218, "(○又はA,B,C)ｺﾐﾆｭﾆｹｰｼｮﾝへの関心・意欲・態度")
        '
        'K217
        '
        Me.K217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K217.Location = New System.Drawing.Point(145, 621)
        Me.K217.MaxLength = 2
        Me.K217.Name = "K217"
        Me.K217.Size = New System.Drawing.Size(20, 19)
        Me.K217.TabIndex = 72
        Me.K217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K217, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象についての知識・理解")
        '
        'K216
        '
        Me.K216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K216.Location = New System.Drawing.Point(145, 597)
        Me.K216.MaxLength = 2
        Me.K216.Name = "K216"
        Me.K216.Size = New System.Drawing.Size(20, 19)
        Me.K216.TabIndex = 71
        Me.K216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K216, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "観察・実験の技能・表現")
        '
        'K215
        '
        Me.K215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K215.Location = New System.Drawing.Point(145, 573)
        Me.K215.MaxLength = 2
        Me.K215.Name = "K215"
        Me.K215.Size = New System.Drawing.Size(20, 19)
        Me.K215.TabIndex = 70
        Me.K215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K215, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科学的な思考")
        '
        'K214
        '
        Me.K214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K214.Location = New System.Drawing.Point(145, 549)
        Me.K214.MaxLength = 2
        Me.K214.Name = "K214"
        Me.K214.Size = New System.Drawing.Size(20, 19)
        Me.K214.TabIndex = 69
        Me.K214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K214, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象への関心・意欲・態度")
        '
        'K213
        '
        Me.K213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K213.Location = New System.Drawing.Point(145, 525)
        Me.K213.MaxLength = 2
        Me.K213.Name = "K213"
        Me.K213.Size = New System.Drawing.Size(20, 19)
        Me.K213.TabIndex = 68
        Me.K213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K213, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数量、図形などについての知識・理解")
        '
        'K212
        '
        Me.K212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K212.Location = New System.Drawing.Point(145, 502)
        Me.K212.MaxLength = 2
        Me.K212.Name = "K212"
        Me.K212.Size = New System.Drawing.Size(20, 19)
        Me.K212.TabIndex = 67
        Me.K212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K212, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な表現・処理")
        '
        'K211
        '
        Me.K211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K211.Location = New System.Drawing.Point(145, 478)
        Me.K211.MaxLength = 2
        Me.K211.Name = "K211"
        Me.K211.Size = New System.Drawing.Size(20, 19)
        Me.K211.TabIndex = 66
        Me.K211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K211, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な見方や考え方")
        '
        'K210
        '
        Me.K210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K210.Location = New System.Drawing.Point(145, 453)
        Me.K210.MaxLength = 2
        Me.K210.Name = "K210"
        Me.K210.Size = New System.Drawing.Size(20, 19)
        Me.K210.TabIndex = 65
        Me.K210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K210, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学への関心・意欲・態度")
        '
        'K209
        '
        Me.K209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K209.Location = New System.Drawing.Point(145, 429)
        Me.K209.MaxLength = 2
        Me.K209.Name = "K209"
        Me.K209.Size = New System.Drawing.Size(20, 19)
        Me.K209.TabIndex = 64
        Me.K209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K209, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象についての知識・理解")
        '
        'K208
        '
        Me.K208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K208.Location = New System.Drawing.Point(145, 405)
        Me.K208.MaxLength = 2
        Me.K208.Name = "K208"
        Me.K208.Size = New System.Drawing.Size(20, 19)
        Me.K208.TabIndex = 63
        Me.K208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K208, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K207
        '
        Me.K207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K207.Location = New System.Drawing.Point(145, 381)
        Me.K207.MaxLength = 2
        Me.K207.Name = "K207"
        Me.K207.Size = New System.Drawing.Size(20, 19)
        Me.K207.TabIndex = 62
        Me.K207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K207, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K206
        '
        Me.K206.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K206.Location = New System.Drawing.Point(145, 357)
        Me.K206.MaxLength = 2
        Me.K206.Name = "K206"
        Me.K206.Size = New System.Drawing.Size(20, 19)
        Me.K206.TabIndex = 61
        Me.K206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K206, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象への関心・意欲・態度")
        '
        'K205
        '
        Me.K205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K205.Location = New System.Drawing.Point(145, 333)
        Me.K205.MaxLength = 2
        Me.K205.Name = "K205"
        Me.K205.Size = New System.Drawing.Size(20, 19)
        Me.K205.TabIndex = 60
        Me.K205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K205, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語についての知識・理解・技能")
        '
        'K204
        '
        Me.K204.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K204.Location = New System.Drawing.Point(145, 309)
        Me.K204.MaxLength = 2
        Me.K204.Name = "K204"
        Me.K204.Size = New System.Drawing.Size(20, 19)
        Me.K204.TabIndex = 59
        Me.K204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K204, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K203
        '
        Me.K203.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K203.Location = New System.Drawing.Point(145, 285)
        Me.K203.MaxLength = 2
        Me.K203.Name = "K203"
        Me.K203.Size = New System.Drawing.Size(20, 19)
        Me.K203.TabIndex = 58
        Me.K203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K203, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K202
        '
        Me.K202.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K202.Location = New System.Drawing.Point(145, 261)
        Me.K202.MaxLength = 2
        Me.K202.Name = "K202"
        Me.K202.Size = New System.Drawing.Size(20, 19)
        Me.K202.TabIndex = 57
        Me.K202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K202, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "話す・聞く能力")
        '
        'K201
        '
        Me.K201.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K201.Location = New System.Drawing.Point(145, 237)
        Me.K201.MaxLength = 2
        Me.K201.Name = "K201"
        Me.K201.Size = New System.Drawing.Size(20, 19)
        Me.K201.TabIndex = 56
        Me.K201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K201, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国語への関心・意欲・態度")
        '
        'K137
        '
        Me.K137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K137.Location = New System.Drawing.Point(108, 1101)
        Me.K137.MaxLength = 2
        Me.K137.Name = "K137"
        Me.K137.Size = New System.Drawing.Size(20, 19)
        Me.K137.TabIndex = 55
        Me.K137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K137, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K136
        '
        Me.K136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K136.Location = New System.Drawing.Point(108, 1077)
        Me.K136.MaxLength = 2
        Me.K136.Name = "K136"
        Me.K136.Size = New System.Drawing.Size(20, 19)
        Me.K136.TabIndex = 54
        Me.K136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K136, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K135
        '
        Me.K135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K135.Location = New System.Drawing.Point(108, 1053)
        Me.K135.MaxLength = 2
        Me.K135.Name = "K135"
        Me.K135.Size = New System.Drawing.Size(20, 19)
        Me.K135.TabIndex = 53
        Me.K135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K135, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K134
        '
        Me.K134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K134.Location = New System.Drawing.Point(108, 1029)
        Me.K134.MaxLength = 2
        Me.K134.Name = "K134"
        Me.K134.Size = New System.Drawing.Size(20, 19)
        Me.K134.TabIndex = 52
        Me.K134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K134, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K133
        '
        Me.K133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K133.Location = New System.Drawing.Point(108, 1005)
        Me.K133.MaxLength = 2
        Me.K133.Name = "K133"
        Me.K133.Size = New System.Drawing.Size(20, 19)
        Me.K133.TabIndex = 51
        Me.K133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K133, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K132
        '
        Me.K132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K132.Location = New System.Drawing.Point(108, 981)
        Me.K132.MaxLength = 2
        Me.K132.Name = "K132"
        Me.K132.Size = New System.Drawing.Size(20, 19)
        Me.K132.TabIndex = 50
        Me.K132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K132, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K131
        '
        Me.K131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K131.Location = New System.Drawing.Point(108, 957)
        Me.K131.MaxLength = 2
        Me.K131.Name = "K131"
        Me.K131.Size = New System.Drawing.Size(20, 19)
        Me.K131.TabIndex = 49
        Me.K131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K131, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K130
        '
        Me.K130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K130.Location = New System.Drawing.Point(108, 933)
        Me.K130.MaxLength = 2
        Me.K130.Name = "K130"
        Me.K130.Size = New System.Drawing.Size(20, 19)
        Me.K130.TabIndex = 48
        Me.K130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K130, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K128
        '
        Me.K128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K128.Location = New System.Drawing.Point(108, 885)
        Me.K128.MaxLength = 2
        Me.K128.Name = "K128"
        Me.K128.Size = New System.Drawing.Size(20, 19)
        Me.K128.TabIndex = 46
        Me.K128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K128, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K127
        '
        Me.K127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K127.Location = New System.Drawing.Point(108, 861)
        Me.K127.MaxLength = 2
        Me.K127.Name = "K127"
        Me.K127.Size = New System.Drawing.Size(20, 19)
        Me.K127.TabIndex = 45
        Me.K127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K127, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K129
        '
        Me.K129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K129.Location = New System.Drawing.Point(108, 909)
        Me.K129.MaxLength = 2
        Me.K129.Name = "K129"
        Me.K129.Size = New System.Drawing.Size(20, 19)
        Me.K129.TabIndex = 47
        Me.K129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K129, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K126
        '
        Me.K126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K126.Location = New System.Drawing.Point(108, 837)
        Me.K126.MaxLength = 2
        Me.K126.Name = "K126"
        Me.K126.Size = New System.Drawing.Size(20, 19)
        Me.K126.TabIndex = 44
        Me.K126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K126, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K125
        '
        Me.K125.Location = New System.Drawing.Point(108, 813)
        Me.K125.MaxLength = 2
        Me.K125.Name = "K125"
        Me.K125.Size = New System.Drawing.Size(20, 19)
        Me.K125.TabIndex = 43
        Me.K125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K125, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K124
        '
        Me.K124.Location = New System.Drawing.Point(108, 789)
        Me.K124.MaxLength = 2
        Me.K124.Name = "K124"
        Me.K124.Size = New System.Drawing.Size(20, 19)
        Me.K124.TabIndex = 42
        Me.K124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
