Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.BackToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.学習成績印刷Button = New System.Windows.Forms.ToolStripButton()
        Me.学習成績PreviewButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.領収証印刷Button = New System.Windows.Forms.ToolStripButton()
        Me.領収証PreviewButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.出願CSVButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.学習PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.学習PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.学習PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.学習PageSetupDialog = New System.Windows.Forms.PageSetupDialog()
        Me.領収証PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.領収証PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.領収証PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.領収証PageSetupDialog = New System.Windows.Forms.PageSetupDialog()
        Me.DBSaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.DBOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.LB注意 = New System.Windows.Forms.Label()
        Me.BT1 = New System.Windows.Forms.Button()
        Me.TB一覧クラス1 = New System.Windows.Forms.TextBox()
        Me.BT取消1 = New System.Windows.Forms.Button()
        Me.BT2 = New System.Windows.Forms.Button()
        Me.TB一覧クラス2 = New System.Windows.Forms.TextBox()
        Me.BT取消2 = New System.Windows.Forms.Button()
        Me.BT3 = New System.Windows.Forms.Button()
        Me.TB一覧クラス3 = New System.Windows.Forms.TextBox()
        Me.BT取消3 = New System.Windows.Forms.Button()
        Me.BT4 = New System.Windows.Forms.Button()
        Me.TB一覧クラス4 = New System.Windows.Forms.TextBox()
        Me.BT取消4 = New System.Windows.Forms.Button()
        Me.BT5 = New System.Windows.Forms.Button()
        Me.TB一覧クラス5 = New System.Windows.Forms.TextBox()
        Me.BT取消5 = New System.Windows.Forms.Button()
        Me.BT6 = New System.Windows.Forms.Button()
        Me.TB一覧クラス6 = New System.Windows.Forms.TextBox()
        Me.BT取消6 = New System.Windows.Forms.Button()
        Me.BT7 = New System.Windows.Forms.Button()
        Me.TB一覧クラス7 = New System.Windows.Forms.TextBox()
        Me.BT取消7 = New System.Windows.Forms.Button()
        Me.BT8 = New System.Windows.Forms.Button()
        Me.TB一覧クラス8 = New System.Windows.Forms.TextBox()
        Me.BT取消8 = New System.Windows.Forms.Button()
        Me.BT9 = New System.Windows.Forms.Button()
        Me.TB一覧クラス9 = New System.Windows.Forms.TextBox()
        Me.BT取消9 = New System.Windows.Forms.Button()
        Me.BT10 = New System.Windows.Forms.Button()
        Me.TB一覧クラス10 = New System.Windows.Forms.TextBox()
        Me.BT取消10 = New System.Windows.Forms.Button()
        Me.BT11 = New System.Windows.Forms.Button()
        Me.TB一覧クラス11 = New System.Windows.Forms.TextBox()
        Me.BT取消11 = New System.Windows.Forms.Button()
        Me.BT12 = New System.Windows.Forms.Button()
        Me.TB一覧クラス12 = New System.Windows.Forms.TextBox()
        Me.BT取消12 = New System.Windows.Forms.Button()
        Me.BT13 = New System.Windows.Forms.Button()
        Me.TB一覧クラス13 = New System.Windows.Forms.TextBox()
        Me.BT取消13 = New System.Windows.Forms.Button()
        Me.BT14 = New System.Windows.Forms.Button()
        Me.TB一覧クラス14 = New System.Windows.Forms.TextBox()
        Me.BT取消14 = New System.Windows.Forms.Button()
        Me.BT15 = New System.Windows.Forms.Button()
        Me.TB一覧クラス15 = New System.Windows.Forms.TextBox()
        Me.BT取消15 = New System.Windows.Forms.Button()
        Me.LB全人数 = New System.Windows.Forms.Label()
        Me.TB全人数 = New System.Windows.Forms.TextBox()
        Me.LＢ年度 = New System.Windows.Forms.Label()
        Me.TB年 = New System.Windows.Forms.TextBox()
        Me.TB月 = New System.Windows.Forms.TextBox()
        Me.TB日 = New System.Windows.Forms.TextBox()
        Me.LB高校 = New System.Windows.Forms.Label()
        Me.CB高校名 = New System.Windows.Forms.ComboBox()
        Me.CheckBox前期 = New System.Windows.Forms.CheckBox()
        Me.CheckBox後期 = New System.Windows.Forms.CheckBox()
        Me.CheckBox中高 = New System.Windows.Forms.CheckBox()
        Me.CheckBox第二次 = New System.Windows.Forms.CheckBox()
        Me.CheckBox全員 = New System.Windows.Forms.CheckBox()
        Me.LB該当者 = New System.Windows.Forms.Label()
        Me.TB該当者 = New System.Windows.Forms.TextBox()
        Me.一連Button = New System.Windows.Forms.Button()
        Me.印鑑削除BT = New System.Windows.Forms.Button()
        Me.印鑑PB = New System.Windows.Forms.PictureBox()
        Me.印鑑Lb1 = New System.Windows.Forms.Label()
        Me.印鑑TB1 = New System.Windows.Forms.TextBox()
        Me.印鑑Lb2 = New System.Windows.Forms.Label()
        Me.印鑑TB2 = New System.Windows.Forms.TextBox()
        Me.印鑑Lb3 = New System.Windows.Forms.Label()
        Me.印鑑TB3 = New System.Windows.Forms.TextBox()
        Me.印鑑Lb4 = New System.Windows.Forms.Label()
        Me.印鑑TB4 = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip2.SuspendLayout()
        CType(Me.印鑑PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripButton, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip2.TabIndex = 0
        Me.BackToolStripButton.Name = "BackToolStripButton"
        Me.BackToolStripButton.Text = "戻る"
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.学習成績印刷Button, Me.学習成績PreviewButton})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "学習成績一覧表"
        Me.学習成績印刷Button.Name = "学習成績印刷Button"
        Me.学習成績印刷Button.Text = "印刷"
        Me.学習成績PreviewButton.Name = "学習成績PreviewButton"
        Me.学習成績PreviewButton.Text = "プレビュー"
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.領収証印刷Button, Me.領収証PreviewButton})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "領収証紙納付書"
        Me.領収証印刷Button.Name = "領収証印刷Button"
        Me.領収証印刷Button.Text = "印刷"
        Me.領収証PreviewButton.Name = "領収証PreviewButton"
        Me.領収証PreviewButton.Text = "プレビュー"
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.出願CSVButton})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "出願者CSV"
        Me.出願CSVButton.Name = "出願CSVButton"
        Me.出願CSVButton.Text = "CSVファイルに保存"
        Me.学習PrintDocument.OriginAtMargins = True
        Me.学習PrintPreviewDialog.Name = "学習PrintPreviewDialog"
        Me.学習PrintDialog.UseEXDialog = True
        Me.学習PageSetupDialog.EnableMetric = True
        Me.領収証PrintDocument.OriginAtMargins = True
        Me.領収証PrintPreviewDialog.Name = "領収証PrintPreviewDialog"
        Me.領収証PrintDialog.AllowSomePages = True
        Me.領収証PrintDialog.UseEXDialog = True
        Me.領収証PageSetupDialog.EnableMetric = True
        Me.LB注意.AutoSize = True
        Me.LB注意.Location = New System.Drawing.Point(12, 32)
        Me.LB注意.Name = "LB注意"
        Me.LB注意.Size = New System.Drawing.Size(560, 12)
        Me.LB注意.TabIndex = 1
        Me.LB注意.Text = "「参照」でクラスファイル(*.gun)を読み込みます。「取消」で外します。"
        Me.BT1.UseVisualStyleBackColor = True
        Me.BT1.Location = New System.Drawing.Point(12, 50)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(60, 22)
        Me.BT1.TabIndex = 2
        Me.BT1.Text = "参照1"
        Me.TB一覧クラス1.ReadOnly = True
        Me.TB一覧クラス1.Location = New System.Drawing.Point(78, 52)
        Me.TB一覧クラス1.Name = "TB一覧クラス1"
        Me.TB一覧クラス1.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス1.TabIndex = 3
        Me.BT取消1.UseVisualStyleBackColor = True
        Me.BT取消1.Location = New System.Drawing.Point(514, 50)
        Me.BT取消1.Name = "BT取消1"
        Me.BT取消1.Size = New System.Drawing.Size(48, 22)
        Me.BT取消1.TabIndex = 4
        Me.BT取消1.Text = "取消"
        Me.BT2.UseVisualStyleBackColor = True
        Me.BT2.Location = New System.Drawing.Point(12, 76)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(60, 22)
        Me.BT2.TabIndex = 5
        Me.BT2.Text = "参照2"
        Me.TB一覧クラス2.ReadOnly = True
        Me.TB一覧クラス2.Location = New System.Drawing.Point(78, 78)
        Me.TB一覧クラス2.Name = "TB一覧クラス2"
        Me.TB一覧クラス2.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス2.TabIndex = 6
        Me.BT取消2.UseVisualStyleBackColor = True
        Me.BT取消2.Location = New System.Drawing.Point(514, 76)
        Me.BT取消2.Name = "BT取消2"
        Me.BT取消2.Size = New System.Drawing.Size(48, 22)
        Me.BT取消2.TabIndex = 7
        Me.BT取消2.Text = "取消"
        Me.BT3.UseVisualStyleBackColor = True
        Me.BT3.Location = New System.Drawing.Point(12, 102)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(60, 22)
        Me.BT3.TabIndex = 8
        Me.BT3.Text = "参照3"
        Me.TB一覧クラス3.ReadOnly = True
        Me.TB一覧クラス3.Location = New System.Drawing.Point(78, 104)
        Me.TB一覧クラス3.Name = "TB一覧クラス3"
        Me.TB一覧クラス3.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス3.TabIndex = 9
        Me.BT取消3.UseVisualStyleBackColor = True
        Me.BT取消3.Location = New System.Drawing.Point(514, 102)
        Me.BT取消3.Name = "BT取消3"
        Me.BT取消3.Size = New System.Drawing.Size(48, 22)
        Me.BT取消3.TabIndex = 10
        Me.BT取消3.Text = "取消"
        Me.BT4.UseVisualStyleBackColor = True
        Me.BT4.Location = New System.Drawing.Point(12, 128)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(60, 22)
        Me.BT4.TabIndex = 11
        Me.BT4.Text = "参照4"
        Me.TB一覧クラス4.ReadOnly = True
        Me.TB一覧クラス4.Location = New System.Drawing.Point(78, 130)
        Me.TB一覧クラス4.Name = "TB一覧クラス4"
        Me.TB一覧クラス4.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス4.TabIndex = 12
        Me.BT取消4.UseVisualStyleBackColor = True
        Me.BT取消4.Location = New System.Drawing.Point(514, 128)
        Me.BT取消4.Name = "BT取消4"
        Me.BT取消4.Size = New System.Drawing.Size(48, 22)
        Me.BT取消4.TabIndex = 13
        Me.BT取消4.Text = "取消"
        Me.BT5.UseVisualStyleBackColor = True
        Me.BT5.Location = New System.Drawing.Point(12, 154)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(60, 22)
        Me.BT5.TabIndex = 14
        Me.BT5.Text = "参照5"
        Me.TB一覧クラス5.ReadOnly = True
        Me.TB一覧クラス5.Location = New System.Drawing.Point(78, 156)
        Me.TB一覧クラス5.Name = "TB一覧クラス5"
        Me.TB一覧クラス5.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス5.TabIndex = 15
        Me.BT取消5.UseVisualStyleBackColor = True
        Me.BT取消5.Location = New System.Drawing.Point(514, 154)
        Me.BT取消5.Name = "BT取消5"
        Me.BT取消5.Size = New System.Drawing.Size(48, 22)
        Me.BT取消5.TabIndex = 16
        Me.BT取消5.Text = "取消"
        Me.BT6.UseVisualStyleBackColor = True
        Me.BT6.Location = New System.Drawing.Point(12, 180)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(60, 22)
        Me.BT6.TabIndex = 17
        Me.BT6.Text = "参照6"
        Me.TB一覧クラス6.ReadOnly = True
        Me.TB一覧クラス6.Location = New System.Drawing.Point(78, 182)
        Me.TB一覧クラス6.Name = "TB一覧クラス6"
        Me.TB一覧クラス6.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス6.TabIndex = 18
        Me.BT取消6.UseVisualStyleBackColor = True
        Me.BT取消6.Location = New System.Drawing.Point(514, 180)
        Me.BT取消6.Name = "BT取消6"
        Me.BT取消6.Size = New System.Drawing.Size(48, 22)
        Me.BT取消6.TabIndex = 19
        Me.BT取消6.Text = "取消"
        Me.BT7.UseVisualStyleBackColor = True
        Me.BT7.Location = New System.Drawing.Point(12, 206)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(60, 22)
        Me.BT7.TabIndex = 20
        Me.BT7.Text = "参照7"
        Me.TB一覧クラス7.ReadOnly = True
        Me.TB一覧クラス7.Location = New System.Drawing.Point(78, 208)
        Me.TB一覧クラス7.Name = "TB一覧クラス7"
        Me.TB一覧クラス7.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス7.TabIndex = 21
        Me.BT取消7.UseVisualStyleBackColor = True
        Me.BT取消7.Location = New System.Drawing.Point(514, 206)
        Me.BT取消7.Name = "BT取消7"
        Me.BT取消7.Size = New System.Drawing.Size(48, 22)
        Me.BT取消7.TabIndex = 22
        Me.BT取消7.Text = "取消"
        Me.BT8.UseVisualStyleBackColor = True
        Me.BT8.Location = New System.Drawing.Point(12, 232)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(60, 22)
        Me.BT8.TabIndex = 23
        Me.BT8.Text = "参照8"
        Me.TB一覧クラス8.ReadOnly = True
        Me.TB一覧クラス8.Location = New System.Drawing.Point(78, 234)
        Me.TB一覧クラス8.Name = "TB一覧クラス8"
        Me.TB一覧クラス8.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス8.TabIndex = 24
        Me.BT取消8.UseVisualStyleBackColor = True
        Me.BT取消8.Location = New System.Drawing.Point(514, 232)
        Me.BT取消8.Name = "BT取消8"
        Me.BT取消8.Size = New System.Drawing.Size(48, 22)
        Me.BT取消8.TabIndex = 25
        Me.BT取消8.Text = "取消"
        Me.BT9.UseVisualStyleBackColor = True
        Me.BT9.Location = New System.Drawing.Point(12, 258)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(60, 22)
        Me.BT9.TabIndex = 26
        Me.BT9.Text = "参照9"
        Me.TB一覧クラス9.ReadOnly = True
        Me.TB一覧クラス9.Location = New System.Drawing.Point(78, 260)
        Me.TB一覧クラス9.Name = "TB一覧クラス9"
        Me.TB一覧クラス9.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス9.TabIndex = 27
        Me.BT取消9.UseVisualStyleBackColor = True
        Me.BT取消9.Location = New System.Drawing.Point(514, 258)
        Me.BT取消9.Name = "BT取消9"
        Me.BT取消9.Size = New System.Drawing.Size(48, 22)
        Me.BT取消9.TabIndex = 28
        Me.BT取消9.Text = "取消"
        Me.BT10.UseVisualStyleBackColor = True
        Me.BT10.Location = New System.Drawing.Point(12, 284)
        Me.BT10.Name = "BT10"
        Me.BT10.Size = New System.Drawing.Size(60, 22)
        Me.BT10.TabIndex = 29
        Me.BT10.Text = "参照10"
        Me.TB一覧クラス10.ReadOnly = True
        Me.TB一覧クラス10.Location = New System.Drawing.Point(78, 286)
        Me.TB一覧クラス10.Name = "TB一覧クラス10"
        Me.TB一覧クラス10.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス10.TabIndex = 30
        Me.BT取消10.UseVisualStyleBackColor = True
        Me.BT取消10.Location = New System.Drawing.Point(514, 284)
        Me.BT取消10.Name = "BT取消10"
        Me.BT取消10.Size = New System.Drawing.Size(48, 22)
        Me.BT取消10.TabIndex = 31
        Me.BT取消10.Text = "取消"
        Me.BT11.UseVisualStyleBackColor = True
        Me.BT11.Location = New System.Drawing.Point(12, 310)
        Me.BT11.Name = "BT11"
        Me.BT11.Size = New System.Drawing.Size(60, 22)
        Me.BT11.TabIndex = 32
        Me.BT11.Text = "参照11"
        Me.TB一覧クラス11.ReadOnly = True
        Me.TB一覧クラス11.Location = New System.Drawing.Point(78, 312)
        Me.TB一覧クラス11.Name = "TB一覧クラス11"
        Me.TB一覧クラス11.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス11.TabIndex = 33
        Me.BT取消11.UseVisualStyleBackColor = True
        Me.BT取消11.Location = New System.Drawing.Point(514, 310)
        Me.BT取消11.Name = "BT取消11"
        Me.BT取消11.Size = New System.Drawing.Size(48, 22)
        Me.BT取消11.TabIndex = 34
        Me.BT取消11.Text = "取消"
        Me.BT12.UseVisualStyleBackColor = True
        Me.BT12.Location = New System.Drawing.Point(12, 336)
        Me.BT12.Name = "BT12"
        Me.BT12.Size = New System.Drawing.Size(60, 22)
        Me.BT12.TabIndex = 35
        Me.BT12.Text = "参照12"
        Me.TB一覧クラス12.ReadOnly = True
        Me.TB一覧クラス12.Location = New System.Drawing.Point(78, 338)
        Me.TB一覧クラス12.Name = "TB一覧クラス12"
        Me.TB一覧クラス12.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス12.TabIndex = 36
        Me.BT取消12.UseVisualStyleBackColor = True
        Me.BT取消12.Location = New System.Drawing.Point(514, 336)
        Me.BT取消12.Name = "BT取消12"
        Me.BT取消12.Size = New System.Drawing.Size(48, 22)
        Me.BT取消12.TabIndex = 37
        Me.BT取消12.Text = "取消"
        Me.BT13.UseVisualStyleBackColor = True
        Me.BT13.Location = New System.Drawing.Point(12, 362)
        Me.BT13.Name = "BT13"
        Me.BT13.Size = New System.Drawing.Size(60, 22)
        Me.BT13.TabIndex = 38
        Me.BT13.Text = "参照13"
        Me.TB一覧クラス13.ReadOnly = True
        Me.TB一覧クラス13.Location = New System.Drawing.Point(78, 364)
        Me.TB一覧クラス13.Name = "TB一覧クラス13"
        Me.TB一覧クラス13.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス13.TabIndex = 39
        Me.BT取消13.UseVisualStyleBackColor = True
        Me.BT取消13.Location = New System.Drawing.Point(514, 362)
        Me.BT取消13.Name = "BT取消13"
        Me.BT取消13.Size = New System.Drawing.Size(48, 22)
        Me.BT取消13.TabIndex = 40
        Me.BT取消13.Text = "取消"
        Me.BT14.UseVisualStyleBackColor = True
        Me.BT14.Location = New System.Drawing.Point(12, 388)
        Me.BT14.Name = "BT14"
        Me.BT14.Size = New System.Drawing.Size(60, 22)
        Me.BT14.TabIndex = 41
        Me.BT14.Text = "参照14"
        Me.TB一覧クラス14.ReadOnly = True
        Me.TB一覧クラス14.Location = New System.Drawing.Point(78, 390)
        Me.TB一覧クラス14.Name = "TB一覧クラス14"
        Me.TB一覧クラス14.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス14.TabIndex = 42
        Me.BT取消14.UseVisualStyleBackColor = True
        Me.BT取消14.Location = New System.Drawing.Point(514, 388)
        Me.BT取消14.Name = "BT取消14"
        Me.BT取消14.Size = New System.Drawing.Size(48, 22)
        Me.BT取消14.TabIndex = 43
        Me.BT取消14.Text = "取消"
        Me.BT15.UseVisualStyleBackColor = True
        Me.BT15.Location = New System.Drawing.Point(12, 414)
        Me.BT15.Name = "BT15"
        Me.BT15.Size = New System.Drawing.Size(60, 22)
        Me.BT15.TabIndex = 44
        Me.BT15.Text = "参照15"
        Me.TB一覧クラス15.ReadOnly = True
        Me.TB一覧クラス15.Location = New System.Drawing.Point(78, 416)
        Me.TB一覧クラス15.Name = "TB一覧クラス15"
        Me.TB一覧クラス15.Size = New System.Drawing.Size(430, 19)
        Me.TB一覧クラス15.TabIndex = 45
        Me.BT取消15.UseVisualStyleBackColor = True
        Me.BT取消15.Location = New System.Drawing.Point(514, 414)
        Me.BT取消15.Name = "BT取消15"
        Me.BT取消15.Size = New System.Drawing.Size(48, 22)
        Me.BT取消15.TabIndex = 46
        Me.BT取消15.Text = "取消"
        Me.LB全人数.AutoSize = True
        Me.LB全人数.Location = New System.Drawing.Point(12, 447)
        Me.LB全人数.Name = "LB全人数"
        Me.LB全人数.Size = New System.Drawing.Size(53, 12)
        Me.LB全人数.TabIndex = 47
        Me.LB全人数.Text = "全人数"
        Me.TB全人数.ReadOnly = True
        Me.TB全人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TB全人数.Location = New System.Drawing.Point(78, 444)
        Me.TB全人数.Name = "TB全人数"
        Me.TB全人数.Size = New System.Drawing.Size(50, 19)
        Me.TB全人数.TabIndex = 48
        Me.LＢ年度.AutoSize = True
        Me.LＢ年度.Location = New System.Drawing.Point(590, 50)
        Me.LＢ年度.Name = "LＢ年度"
        Me.LＢ年度.Size = New System.Drawing.Size(200, 12)
        Me.LＢ年度.TabIndex = 49
        Me.LＢ年度.Text = "証明日（令和　年・月・日）"
        Me.TB年.MaxLength = 2
        Me.TB年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB年.Location = New System.Drawing.Point(590, 68)
        Me.TB年.Name = "TB年"
        Me.TB年.Size = New System.Drawing.Size(30, 19)
        Me.TB年.TabIndex = 50
        Me.TB月.MaxLength = 2
        Me.TB月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB月.Location = New System.Drawing.Point(630, 68)
        Me.TB月.Name = "TB月"
        Me.TB月.Size = New System.Drawing.Size(30, 19)
        Me.TB月.TabIndex = 51
        Me.TB日.MaxLength = 2
        Me.TB日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB日.Location = New System.Drawing.Point(670, 68)
        Me.TB日.Name = "TB日"
        Me.TB日.Size = New System.Drawing.Size(30, 19)
        Me.TB日.TabIndex = 52
        Me.LB高校.AutoSize = True
        Me.LB高校.Location = New System.Drawing.Point(590, 102)
        Me.LB高校.Name = "LB高校"
        Me.LB高校.Size = New System.Drawing.Size(41, 12)
        Me.LB高校.TabIndex = 53
        Me.LB高校.Text = "高校名"
        Me.CB高校名.FormattingEnabled = True
        Me.CB高校名.Location = New System.Drawing.Point(590, 120)
        Me.CB高校名.Name = "CB高校名"
        Me.CB高校名.Size = New System.Drawing.Size(200, 20)
        Me.CB高校名.TabIndex = 54
        Me.CheckBox前期.AutoSize = True
        Me.CheckBox前期.UseVisualStyleBackColor = True
        Me.CheckBox前期.Location = New System.Drawing.Point(590, 150)
        Me.CheckBox前期.Name = "CheckBox前期"
        Me.CheckBox前期.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox前期.TabIndex = 55
        Me.CheckBox前期.Text = "前期選抜"
        Me.CheckBox後期.AutoSize = True
        Me.CheckBox後期.UseVisualStyleBackColor = True
        Me.CheckBox後期.Location = New System.Drawing.Point(590, 172)
        Me.CheckBox後期.Name = "CheckBox後期"
        Me.CheckBox後期.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox後期.TabIndex = 56
        Me.CheckBox後期.Text = "後期選抜"
        Me.CheckBox中高.AutoSize = True
        Me.CheckBox中高.UseVisualStyleBackColor = True
        Me.CheckBox中高.Location = New System.Drawing.Point(590, 194)
        Me.CheckBox中高.Name = "CheckBox中高"
        Me.CheckBox中高.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox中高.TabIndex = 57
        Me.CheckBox中高.Text = "中高一貫"
        Me.CheckBox第二次.AutoSize = True
        Me.CheckBox第二次.UseVisualStyleBackColor = True
        Me.CheckBox第二次.Location = New System.Drawing.Point(590, 216)
        Me.CheckBox第二次.Name = "CheckBox第二次"
        Me.CheckBox第二次.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox第二次.TabIndex = 58
        Me.CheckBox第二次.Text = "第２次募集"
        Me.CheckBox全員.AutoSize = True
        Me.CheckBox全員.UseVisualStyleBackColor = True
        Me.CheckBox全員.Location = New System.Drawing.Point(590, 238)
        Me.CheckBox全員.Name = "CheckBox全員"
        Me.CheckBox全員.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox全員.TabIndex = 59
        Me.CheckBox全員.Text = "全員"
        Me.LB該当者.AutoSize = True
        Me.LB該当者.Location = New System.Drawing.Point(590, 265)
        Me.LB該当者.Name = "LB該当者"
        Me.LB該当者.Size = New System.Drawing.Size(53, 12)
        Me.LB該当者.TabIndex = 60
        Me.LB該当者.Text = "該当者数"
        Me.TB該当者.ReadOnly = True
        Me.TB該当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TB該当者.Location = New System.Drawing.Point(660, 262)
        Me.TB該当者.Name = "TB該当者"
        Me.TB該当者.Size = New System.Drawing.Size(50, 19)
        Me.TB該当者.TabIndex = 61
        Me.一連Button.UseVisualStyleBackColor = True
        Me.一連Button.Location = New System.Drawing.Point(590, 300)
        Me.一連Button.Name = "一連Button"
        Me.一連Button.Size = New System.Drawing.Size(200, 24)
        Me.一連Button.TabIndex = 62
        Me.一連Button.Text = "一連番号を調査書に保存"
        Me.印鑑削除BT.UseVisualStyleBackColor = True
        Me.印鑑削除BT.Location = New System.Drawing.Point(12, 480)
        Me.印鑑削除BT.Name = "印鑑削除BT"
        Me.印鑑削除BT.Size = New System.Drawing.Size(48, 20)
        Me.印鑑削除BT.TabIndex = 63
        Me.印鑑削除BT.Text = "削除→"
        Me.印鑑PB.BackColor = System.Drawing.Color.White
        Me.印鑑PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.印鑑PB.TabStop = False
        Me.印鑑PB.Location = New System.Drawing.Point(66, 480)
        Me.印鑑PB.Name = "印鑑PB"
        Me.印鑑PB.Size = New System.Drawing.Size(40, 40)
        Me.印鑑PB.TabIndex = 64
        Me.印鑑Lb1.AutoSize = True
        Me.印鑑Lb1.Location = New System.Drawing.Point(117, 479)
        Me.印鑑Lb1.Name = "印鑑Lb1"
        Me.印鑑Lb1.Size = New System.Drawing.Size(113, 12)
        Me.印鑑Lb1.TabIndex = 65
        Me.印鑑Lb1.Text = "印鑑保存ファイル名"
        Me.印鑑TB1.BackColor = System.Drawing.Color.White
        Me.印鑑TB1.MaxLength = 100
        Me.印鑑TB1.ReadOnly = True
        Me.印鑑TB1.Location = New System.Drawing.Point(112, 498)
        Me.印鑑TB1.Name = "印鑑TB1"
        Me.印鑑TB1.Size = New System.Drawing.Size(140, 19)
        Me.印鑑TB1.TabIndex = 66
        Me.印鑑Lb2.AutoSize = True
        Me.印鑑Lb2.Location = New System.Drawing.Point(288, 479)
        Me.印鑑Lb2.Name = "印鑑Lb2"
        Me.印鑑Lb2.Size = New System.Drawing.Size(113, 12)
        Me.印鑑Lb2.TabIndex = 67
        Me.印鑑Lb2.Text = "印鑑印刷サイズ(mm)"
        Me.印鑑TB2.MaxLength = 7
        Me.印鑑TB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.印鑑TB2.Location = New System.Drawing.Point(315, 497)
        Me.印鑑TB2.Name = "印鑑TB2"
        Me.印鑑TB2.Size = New System.Drawing.Size(49, 19)
        Me.印鑑TB2.TabIndex = 68
        Me.印鑑Lb3.AutoSize = True
        Me.印鑑Lb3.Location = New System.Drawing.Point(449, 482)
        Me.印鑑Lb3.Name = "印鑑Lb3"
        Me.印鑑Lb3.Size = New System.Drawing.Size(203, 12)
        Me.印鑑Lb3.TabIndex = 69
        Me.印鑑Lb3.Text = "印鑑印刷位置左右増減量(標準±0mm)"
        Me.印鑑TB3.MaxLength = 7
        Me.印鑑TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.印鑑TB3.Location = New System.Drawing.Point(659, 479)
        Me.印鑑TB3.Name = "印鑑TB3"
        Me.印鑑TB3.Size = New System.Drawing.Size(49, 19)
        Me.印鑑TB3.TabIndex = 70
        Me.ToolTip.SetToolTip(Me.印鑑TB3, "右(＋)    左(－)")
        Me.印鑑Lb4.AutoSize = True
        Me.印鑑Lb4.Location = New System.Drawing.Point(449, 504)
        Me.印鑑Lb4.Name = "印鑑Lb4"
        Me.印鑑Lb4.Size = New System.Drawing.Size(203, 12)
        Me.印鑑Lb4.TabIndex = 71
        Me.印鑑Lb4.Text = "印鑑印刷位置上下増減量(標準±0mm)"
        Me.印鑑TB4.MaxLength = 7
        Me.印鑑TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.印鑑TB4.Location = New System.Drawing.Point(659, 501)
        Me.印鑑TB4.Name = "印鑑TB4"
        Me.印鑑TB4.Size = New System.Drawing.Size(49, 19)
        Me.印鑑TB4.TabIndex = 72
        Me.ToolTip.SetToolTip(Me.印鑑TB4, "上(＋) 　 下(－)")
        Me.ClientSize = New System.Drawing.Size(800, 540)
        Me.Controls.Add(Me.印鑑TB4)
        Me.Controls.Add(Me.印鑑Lb4)
        Me.Controls.Add(Me.印鑑TB3)
        Me.Controls.Add(Me.印鑑Lb3)
        Me.Controls.Add(Me.印鑑TB2)
        Me.Controls.Add(Me.印鑑Lb2)
        Me.Controls.Add(Me.印鑑TB1)
        Me.Controls.Add(Me.印鑑Lb1)
        Me.Controls.Add(Me.印鑑PB)
        Me.Controls.Add(Me.印鑑削除BT)
        Me.Controls.Add(Me.一連Button)
        Me.Controls.Add(Me.TB該当者)
        Me.Controls.Add(Me.LB該当者)
        Me.Controls.Add(Me.CheckBox全員)
        Me.Controls.Add(Me.CheckBox第二次)
        Me.Controls.Add(Me.CheckBox中高)
        Me.Controls.Add(Me.CheckBox後期)
        Me.Controls.Add(Me.CheckBox前期)
        Me.Controls.Add(Me.CB高校名)
        Me.Controls.Add(Me.LB高校)
        Me.Controls.Add(Me.TB日)
        Me.Controls.Add(Me.TB月)
        Me.Controls.Add(Me.TB年)
        Me.Controls.Add(Me.LＢ年度)
        Me.Controls.Add(Me.TB全人数)
        Me.Controls.Add(Me.LB全人数)
        Me.Controls.Add(Me.BT取消15)
        Me.Controls.Add(Me.TB一覧クラス15)
        Me.Controls.Add(Me.BT15)
        Me.Controls.Add(Me.BT取消14)
        Me.Controls.Add(Me.TB一覧クラス14)
        Me.Controls.Add(Me.BT14)
        Me.Controls.Add(Me.BT取消13)
        Me.Controls.Add(Me.TB一覧クラス13)
        Me.Controls.Add(Me.BT13)
        Me.Controls.Add(Me.BT取消12)
        Me.Controls.Add(Me.TB一覧クラス12)
        Me.Controls.Add(Me.BT12)
        Me.Controls.Add(Me.BT取消11)
        Me.Controls.Add(Me.TB一覧クラス11)
        Me.Controls.Add(Me.BT11)
        Me.Controls.Add(Me.BT取消10)
        Me.Controls.Add(Me.TB一覧クラス10)
        Me.Controls.Add(Me.BT10)
        Me.Controls.Add(Me.BT取消9)
        Me.Controls.Add(Me.TB一覧クラス9)
        Me.Controls.Add(Me.BT9)
        Me.Controls.Add(Me.BT取消8)
        Me.Controls.Add(Me.TB一覧クラス8)
        Me.Controls.Add(Me.BT8)
        Me.Controls.Add(Me.BT取消7)
        Me.Controls.Add(Me.TB一覧クラス7)
        Me.Controls.Add(Me.BT7)
        Me.Controls.Add(Me.BT取消6)
        Me.Controls.Add(Me.TB一覧クラス6)
        Me.Controls.Add(Me.BT6)
        Me.Controls.Add(Me.BT取消5)
        Me.Controls.Add(Me.TB一覧クラス5)
        Me.Controls.Add(Me.BT5)
        Me.Controls.Add(Me.BT取消4)
        Me.Controls.Add(Me.TB一覧クラス4)
        Me.Controls.Add(Me.BT4)
        Me.Controls.Add(Me.BT取消3)
        Me.Controls.Add(Me.TB一覧クラス3)
        Me.Controls.Add(Me.BT3)
        Me.Controls.Add(Me.BT取消2)
        Me.Controls.Add(Me.TB一覧クラス2)
        Me.Controls.Add(Me.BT2)
        Me.Controls.Add(Me.BT取消1)
        Me.Controls.Add(Me.TB一覧クラス1)
        Me.Controls.Add(Me.BT1)
        Me.Controls.Add(Me.LB注意)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "高校出願　学習成績一覧表・領収証紙納付書・出願者CSV"
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.印鑑PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DBSaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 学習PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents 学習PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents 領収証PageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents 領収証PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents 領収証PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents 領収証PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents 学習PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 学習PageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents DBOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents BackToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 学習成績印刷Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents 学習成績PreviewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 領収証印刷Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents 領収証PreviewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 出願CSVButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 一連Button As System.Windows.Forms.Button
    Friend WithEvents TB日 As System.Windows.Forms.TextBox
    Friend WithEvents TB月 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox全員 As System.Windows.Forms.CheckBox
    Friend WithEvents TB年 As System.Windows.Forms.TextBox
    Friend WithEvents LＢ年度 As System.Windows.Forms.Label
    Friend WithEvents CB高校名 As System.Windows.Forms.ComboBox
    Friend WithEvents LB高校 As System.Windows.Forms.Label
    Friend WithEvents CheckBox第二次 As System.Windows.Forms.CheckBox
    Friend WithEvents 印鑑削除BT As System.Windows.Forms.Button
    Friend WithEvents 印鑑TB4 As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb4 As System.Windows.Forms.Label
    Friend WithEvents 印鑑TB3 As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb3 As System.Windows.Forms.Label
    Friend WithEvents 印鑑TB2 As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb2 As System.Windows.Forms.Label
    Friend WithEvents 印鑑TB1 As System.Windows.Forms.TextBox
    Friend WithEvents 印鑑Lb1 As System.Windows.Forms.Label
    Friend WithEvents 印鑑PB As System.Windows.Forms.PictureBox
    Friend WithEvents BT取消15 As System.Windows.Forms.Button
    Friend WithEvents BT取消14 As System.Windows.Forms.Button
    Friend WithEvents BT取消13 As System.Windows.Forms.Button
    Friend WithEvents BT取消12 As System.Windows.Forms.Button
    Friend WithEvents BT取消11 As System.Windows.Forms.Button
    Friend WithEvents BT15 As System.Windows.Forms.Button
    Friend WithEvents BT14 As System.Windows.Forms.Button
    Friend WithEvents BT13 As System.Windows.Forms.Button
    Friend WithEvents BT12 As System.Windows.Forms.Button
    Friend WithEvents BT11 As System.Windows.Forms.Button
    Friend WithEvents TB一覧クラス15 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス14 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス13 As System.Windows.Forms.TextBox
End Class
