Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
      Me.印鑑担上下２年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑担上下２年TB.TabIndex = 148
      Me.印鑑担上下２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑担上下２年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
      '
      '入学年TB
      '
      Me.入学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.入学年TB.Location = New System.Drawing.Point(542, 121)
      Me.入学年TB.MaxLength = 2
      Me.入学年TB.Name = "入学年TB"
      Me.入学年TB.Size = New System.Drawing.Size(20, 19)
      Me.入学年TB.TabIndex = 46
      Me.入学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印削担２年BT
      '
      Me.印削担２年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印削担２年BT.Location = New System.Drawing.Point(14, 1084)
      Me.印削担２年BT.Name = "印削担２年BT"
      Me.印削担２年BT.Size = New System.Drawing.Size(115, 20)
      Me.印削担２年BT.TabIndex = 5103
      Me.印削担２年BT.TabStop = False
      Me.印削担２年BT.Text = "2年担任印鑑削除→"
      Me.印削担２年BT.UseVisualStyleBackColor = True
      '
      '卒業式日TB
      '
      Me.卒業式日TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.卒業式日TB.Location = New System.Drawing.Point(469, 444)
      Me.卒業式日TB.MaxLength = 2
      Me.卒業式日TB.Name = "卒業式日TB"
      Me.卒業式日TB.Size = New System.Drawing.Size(10, 19)
      Me.卒業式日TB.TabIndex = 83
      Me.卒業式日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.卒業式日TB.Visible = False
      '
      '印鑑校上下２年Num
      '
      Me.印鑑校上下２年Num.DecimalPlaces = 1
      Me.印鑑校上下２年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑校上下２年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑校上下２年Num.Location = New System.Drawing.Point(848, 1047)
      Me.印鑑校上下２年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑校上下２年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑校上下２年Num.Name = "印鑑校上下２年Num"
      Me.印鑑校上下２年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑校上下２年Num.TabIndex = 5092
      Me.印鑑校上下２年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '保護者ふりTB
      '
      Me.保護者ふりTB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.保護者ふりTB.Location = New System.Drawing.Point(178, 313)
      Me.保護者ふりTB.MaxLength = 50
      Me.保護者ふりTB.Name = "保護者ふりTB"
      Me.保護者ふりTB.Size = New System.Drawing.Size(164, 19)
      Me.保護者ふりTB.TabIndex = 28
      '
      '印鑑校左右２年Num
      '
      Me.印鑑校左右２年Num.DecimalPlaces = 1
      Me.印鑑校左右２年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑校左右２年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑校左右２年Num.Location = New System.Drawing.Point(848, 1024)
      Me.印鑑校左右２年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑校左右２年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑校左右２年Num.Name = "印鑑校左右２年Num"
      Me.印鑑校左右２年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑校左右２年Num.TabIndex = 5091
      Me.印鑑校左右２年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '生年号TB
      '
      Me.生年号TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
      Me.生年号TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.生年号TB.ForeColor = System.Drawing.Color.Navy
      Me.生年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.生年号TB.Location = New System.Drawing.Point(170, 209)
      Me.生年号TB.MaxLength = 4
      Me.生年号TB.Name = "生年号TB"
      Me.生年号TB.ReadOnly = True
      Me.生年号TB.Size = New System.Drawing.Size(34, 12)
      Me.生年号TB.TabIndex = 19
      Me.生年号TB.TabStop = False
      Me.生年号TB.Text = "平成"
      Me.生年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校２年TB
      '
      Me.印鑑校２年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校２年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.印鑑校２年TB.Location = New System.Drawing.Point(189, 1044)
      Me.印鑑校２年TB.MaxLength = 100
      Me.印鑑校２年TB.Name = "印鑑校２年TB"
      Me.印鑑校２年TB.ReadOnly = True
      Me.印鑑校２年TB.Size = New System.Drawing.Size(140, 19)
      Me.印鑑校２年TB.TabIndex = 140
      '
      '退学日TB
      '
      Me.退学日TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.退学日TB.Location = New System.Drawing.Point(674, 313)
      Me.退学日TB.MaxLength = 2
      Me.退学日TB.Name = "退学日TB"
      Me.退学日TB.Size = New System.Drawing.Size(20, 19)
      Me.退学日TB.TabIndex = 73
      Me.退学日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校２年PB
      '
      Me.印鑑校２年PB.BackColor = System.Drawing.Color.White
      Me.印鑑校２年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.印鑑校２年PB.ImageLocation = ""
      Me.印鑑校２年PB.Location = New System.Drawing.Point(132, 1024)
      Me.印鑑校２年PB.Name = "印鑑校２年PB"
      Me.印鑑校２年PB.Size = New System.Drawing.Size(40, 40)
      Me.印鑑校２年PB.TabIndex = 5085
      Me.印鑑校２年PB.TabStop = False
      '
      '就職先TB
      '
      Me.就職先TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.就職先TB.Location = New System.Drawing.Point(457, 500)
      Me.就職先TB.MaxLength = 200
      Me.就職先TB.Name = "就職先TB"
      Me.就職先TB.Size = New System.Drawing.Size(10, 19)
      Me.就職先TB.TabIndex = 88
      Me.就職先TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.就職先TB.Visible = False
      '
      '印鑑Lb11
      '
      Me.印鑑Lb11.AutoSize = True
      Me.印鑑Lb11.Location = New System.Drawing.Point(194, 1027)
      Me.印鑑Lb11.Name = "印鑑Lb11"
      Me.印鑑Lb11.Size = New System.Drawing.Size(131, 12)
      Me.印鑑Lb11.TabIndex = 5086
      Me.印鑑Lb11.Text = "2年校長印鑑保存ﾌｧｲﾙ名"
      '
      '校長2TB
      '
      Me.校長2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.校長2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.校長2TB.Location = New System.Drawing.Point(386, 710)
      Me.校長2TB.MaxLength = 100
      Me.校長2TB.Name = "校長2TB"
      Me.校長2TB.Size = New System.Drawing.Size(150, 12)
      Me.校長2TB.TabIndex = 102
      Me.校長2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb12
      '
      Me.印鑑Lb12.AutoSize = True
      Me.印鑑Lb12.Location = New System.Drawing.Point(364, 1027)
      Me.印鑑Lb12.Name = "印鑑Lb12"
      Me.印鑑Lb12.Size = New System.Drawing.Size(155, 12)
      Me.印鑑Lb12.TabIndex = 5087
      Me.印鑑Lb12.Text = "2年校長印鑑印刷サイズ(mm)"
      '
      '印鑑校サイズ２年TB
      '
      Me.印鑑校サイズ２年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校サイズ２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校サイズ２年TB.Location = New System.Drawing.Point(395, 1044)
      Me.印鑑校サイズ２年TB.MaxLength = 7
      Me.印鑑校サイズ２年TB.Name = "印鑑校サイズ２年TB"
      Me.印鑑校サイズ２年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校サイズ２年TB.TabIndex = 141
      Me.印鑑校サイズ２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '担任3TB
      '
      Me.担任3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.担任3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.担任3TB.Location = New System.Drawing.Point(596, 783)
      Me.担任3TB.MaxLength = 100
      Me.担任3TB.Name = "担任3TB"
      Me.担任3TB.Size = New System.Drawing.Size(150, 12)
      Me.担任3TB.TabIndex = 116
      Me.担任3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb13
      '
      Me.印鑑Lb13.AutoSize = True
      Me.印鑑Lb13.Location = New System.Drawing.Point(554, 1028)
      Me.印鑑Lb13.Name = "印鑑Lb13"
      Me.印鑑Lb13.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb13.TabIndex = 5088
      Me.印鑑Lb13.Text = "2年校長印鑑印刷位置右(+)左(-)(標準±0mm)"
      '
      '校長3TB
      '
      Me.校長3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.校長3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.校長3TB.Location = New System.Drawing.Point(596, 710)
      Me.校長3TB.MaxLength = 100
      Me.校長3TB.Name = "校長3TB"
      Me.校長3TB.Size = New System.Drawing.Size(150, 12)
      Me.校長3TB.TabIndex = 112
      Me.校長3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校左右２年TB
      '
      Me.印鑑校左右２年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校左右２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校左右２年TB.Location = New System.Drawing.Point(799, 1024)
      Me.印鑑校左右２年TB.MaxLength = 5
      Me.印鑑校左右２年TB.Name = "印鑑校左右２年TB"
      Me.印鑑校左右２年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校左右２年TB.TabIndex = 142
      Me.印鑑校左右２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑校左右２年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
      '
      '進学住所TB
      '
      Me.進学住所TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.進学住所TB.Location = New System.Drawing.Point(469, 500)
      Me.進学住所TB.MaxLength = 200
      Me.進学住所TB.Name = "進学住所TB"
      Me.進学住所TB.Size = New System.Drawing.Size(10, 19)
      Me.進学住所TB.TabIndex = 86
      Me.進学住所TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.進学住所TB.Visible = False
      '
      '印鑑Lb14
      '
      Me.印鑑Lb14.AutoSize = True
      Me.印鑑Lb14.Location = New System.Drawing.Point(554, 1051)
      Me.印鑑Lb14.Name = "印鑑Lb14"
      Me.印鑑Lb14.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb14.TabIndex = 5089
      Me.印鑑Lb14.Text = "2年校長印鑑印刷位置上(+)下(-)(標準±0mm)"
      '
      '進学先TB
      '
      Me.進学先TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.進学先TB.Location = New System.Drawing.Point(444, 500)
      Me.進学先TB.MaxLength = 200
      Me.進学先TB.Name = "進学先TB"
      Me.進学先TB.Size = New System.Drawing.Size(10, 19)
      Me.進学先TB.TabIndex = 85
      Me.進学先TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.進学先TB.Visible = False
      '
      '印鑑校上下２年TB
      '
      Me.印鑑校上下２年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校上下２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校上下２年TB.Location = New System.Drawing.Point(799, 1047)
      Me.印鑑校上下２年TB.MaxLength = 5
      Me.印鑑校上下２年TB.Name = "印鑑校上下２年TB"
      Me.印鑑校上下２年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校上下２年TB.TabIndex = 143
      Me.印鑑校上下２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑校上下２年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
      '
      '印削校２年BT
      '
      Me.印削校２年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印削校２年BT.Location = New System.Drawing.Point(14, 1027)
      Me.印削校２年BT.Name = "印削校２年BT"
      Me.印削校２年BT.Size = New System.Drawing.Size(115, 20)
      Me.印削校２年BT.TabIndex = 5090
      Me.印削校２年BT.TabStop = False
      Me.印削校２年BT.Text = "2年校長印鑑削除→"
      Me.印削校２年BT.UseVisualStyleBackColor = True
      '
      '転学年TB
      '
      Me.転学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.転学年TB.Location = New System.Drawing.Point(601, 289)
      Me.転学年TB.MaxLength = 2
      Me.転学年TB.Name = "転学年TB"
      Me.転学年TB.Size = New System.Drawing.Size(20, 19)
      Me.転学年TB.TabIndex = 67
      Me.転学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑担上下１年Num
      '
      Me.印鑑担上下１年Num.DecimalPlaces = 1
      Me.印鑑担上下１年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑担上下１年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑担上下１年Num.Location = New System.Drawing.Point(848, 979)
      Me.印鑑担上下１年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑担上下１年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑担上下１年Num.Name = "印鑑担上下１年Num"
      Me.印鑑担上下１年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑担上下１年Num.TabIndex = 5059
      Me.印鑑担上下１年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '転学退学事由TB
      '
      Me.転学退学事由TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.転学退学事由TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.転学退学事由TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.転学退学事由TB.Location = New System.Drawing.Point(536, 366)
      Me.転学退学事由TB.MaxLength = 3000
      Me.転学退学事由TB.Name = "転学退学事由TB"
      Me.転学退学事由TB.Size = New System.Drawing.Size(231, 12)
      Me.転学退学事由TB.TabIndex = 77
      '
      '印鑑担左右１年Num
      '
      Me.印鑑担左右１年Num.DecimalPlaces = 1
      Me.印鑑担左右１年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑担左右１年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑担左右１年Num.Location = New System.Drawing.Point(848, 956)
      Me.印鑑担左右１年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑担左右１年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑担左右１年Num.Name = "印鑑担左右１年Num"
      Me.印鑑担左右１年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑担左右１年Num.TabIndex = 5058
      Me.印鑑担左右１年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '転入学年TB
      '
      Me.転入学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.転入学年TB.Location = New System.Drawing.Point(542, 217)
      Me.転入学年TB.MaxLength = 2
      Me.転入学年TB.Name = "転入学年TB"
      Me.転入学年TB.Size = New System.Drawing.Size(20, 19)
      Me.転入学年TB.TabIndex = 56
      Me.転入学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑担１年TB
      '
      Me.印鑑担１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑担１年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.印鑑担１年TB.Location = New System.Drawing.Point(189, 976)
      Me.印鑑担１年TB.MaxLength = 100
      Me.印鑑担１年TB.Name = "印鑑担１年TB"
      Me.印鑑担１年TB.ReadOnly = True
      Me.印鑑担１年TB.Size = New System.Drawing.Size(140, 19)
      Me.印鑑担１年TB.TabIndex = 135
      '
      '転入学学年TB
      '
      Me.転入学学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.転入学学年TB.Location = New System.Drawing.Point(673, 217)
      Me.転入学学年TB.MaxLength = 2
      Me.転入学学年TB.Name = "転入学学年TB"
      Me.転入学学年TB.Size = New System.Drawing.Size(16, 19)
      Me.転入学学年TB.TabIndex = 59
      Me.転入学学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑担１年PB
      '
      Me.印鑑担１年PB.BackColor = System.Drawing.Color.White
      Me.印鑑担１年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.印鑑担１年PB.ImageLocation = ""
      Me.印鑑担１年PB.Location = New System.Drawing.Point(132, 956)
      Me.印鑑担１年PB.Name = "印鑑担１年PB"
      Me.印鑑担１年PB.Size = New System.Drawing.Size(40, 40)
      Me.印鑑担１年PB.TabIndex = 5052
      Me.印鑑担１年PB.TabStop = False
      '
      '生日TB
      '
      Me.生日TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.生日TB.Location = New System.Drawing.Point(279, 205)
      Me.生日TB.MaxLength = 2
      Me.生日TB.Name = "生日TB"
      Me.生日TB.Size = New System.Drawing.Size(18, 19)
      Me.生日TB.TabIndex = 22
      Me.生日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb5
      '
      Me.印鑑Lb5.AutoSize = True
      Me.印鑑Lb5.Location = New System.Drawing.Point(196, 959)
      Me.印鑑Lb5.Name = "印鑑Lb5"
      Me.印鑑Lb5.Size = New System.Drawing.Size(131, 12)
      Me.印鑑Lb5.TabIndex = 5053
      Me.印鑑Lb5.Text = "1年担任印鑑保存ﾌｧｲﾙ名"
      '
      '保護者氏名TB
      '
      Me.保護者氏名TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.保護者氏名TB.Location = New System.Drawing.Point(178, 350)
      Me.保護者氏名TB.MaxLength = 50
      Me.保護者氏名TB.Name = "保護者氏名TB"
      Me.保護者氏名TB.Size = New System.Drawing.Size(164, 19)
      Me.保護者氏名TB.TabIndex = 29
      '
      '印鑑Lb6
      '
      Me.印鑑Lb6.AutoSize = True
      Me.印鑑Lb6.Location = New System.Drawing.Point(364, 959)
      Me.印鑑Lb6.Name = "印鑑Lb6"
      Me.印鑑Lb6.Size = New System.Drawing.Size(155, 12)
      Me.印鑑Lb6.TabIndex = 5054
      Me.印鑑Lb6.Text = "1年担任印鑑印刷サイズ(mm)"
      '
      '卒業式月TB
      '
      Me.卒業式月TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.卒業式月TB.Location = New System.Drawing.Point(460, 444)
      Me.卒業式月TB.MaxLength = 2
      Me.卒業式月TB.Name = "卒業式月TB"
      Me.卒業式月TB.Size = New System.Drawing.Size(10, 19)
      Me.卒業式月TB.TabIndex = 82
      Me.卒業式月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.卒業式月TB.Visible = False
      '
      '印鑑担サイズ１年TB
      '
      Me.印鑑担サイズ１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑担サイズ１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑担サイズ１年TB.Location = New System.Drawing.Point(395, 976)
      Me.印鑑担サイズ１年TB.MaxLength = 7
      Me.印鑑担サイズ１年TB.Name = "印鑑担サイズ１年TB"
      Me.印鑑担サイズ１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑担サイズ１年TB.TabIndex = 136
      Me.印鑑担サイズ１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '略称LB
      '
      Me.略称LB.AutoSize = True
      Me.略称LB.BackColor = System.Drawing.Color.Cyan
      Me.略称LB.ForeColor = System.Drawing.Color.Black
      Me.略称LB.Location = New System.Drawing.Point(488, 5)
      Me.略称LB.Name = "略称LB"
      Me.略称LB.Size = New System.Drawing.Size(0, 12)
      Me.略称LB.TabIndex = 1579
      '
      '印鑑Lb7
      '
      Me.印鑑Lb7.AutoSize = True
      Me.印鑑Lb7.Location = New System.Drawing.Point(554, 960)
      Me.印鑑Lb7.Name = "印鑑Lb7"
      Me.印鑑Lb7.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb7.TabIndex = 5055
      Me.印鑑Lb7.Text = "1年担任印鑑印刷位置右(+)左(-)(標準±0mm)"
      '
      '退学月TB
      '
      Me.退学月TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.退学月TB.Location = New System.Drawing.Point(638, 313)
      Me.退学月TB.MaxLength = 2
      Me.退学月TB.Name = "退学月TB"
      Me.退学月TB.Size = New System.Drawing.Size(20, 19)
      Me.退学月TB.TabIndex = 72
      Me.退学月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑担左右１年TB
      '
      Me.印鑑担左右１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑担左右１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑担左右１年TB.Location = New System.Drawing.Point(799, 956)
      Me.印鑑担左右１年TB.MaxLength = 5
      Me.印鑑担左右１年TB.Name = "印鑑担左右１年TB"
      Me.印鑑担左右１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑担左右１年TB.TabIndex = 137
      Me.印鑑担左右１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑担左右１年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
      '
      '学級1TB
      '
      Me.学級1TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.学級1TB.Location = New System.Drawing.Point(652, 37)
      Me.学級1TB.MaxLength = 10
      Me.学級1TB.Name = "学級1TB"
      Me.学級1TB.Size = New System.Drawing.Size(26, 19)
      Me.学級1TB.TabIndex = 10
      Me.学級1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb8
      '
      Me.印鑑Lb8.AutoSize = True
      Me.印鑑Lb8.Location = New System.Drawing.Point(554, 983)
      Me.印鑑Lb8.Name = "印鑑Lb8"
      Me.印鑑Lb8.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb8.TabIndex = 5056
      Me.印鑑Lb8.Text = "1年担任印鑑印刷位置上(+)下(-)(標準±0mm)"
      '
      '学級2TB
      '
      Me.学級2TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.学級2TB.Location = New System.Drawing.Point(699, 37)
      Me.学級2TB.MaxLength = 10
      Me.学級2TB.Name = "学級2TB"
      Me.学級2TB.Size = New System.Drawing.Size(26, 19)
      Me.学級2TB.TabIndex = 12
      Me.学級2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑担上下１年TB
      '
      Me.印鑑担上下１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑担上下１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑担上下１年TB.Location = New System.Drawing.Point(799, 979)
      Me.印鑑担上下１年TB.MaxLength = 5
      Me.印鑑担上下１年TB.Name = "印鑑担上下１年TB"
      Me.印鑑担上下１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑担上下１年TB.TabIndex = 138
      Me.印鑑担上下１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑担上下１年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
      '
      '学級3TB
      '
      Me.学級3TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.学級3TB.Location = New System.Drawing.Point(747, 37)
      Me.学級3TB.MaxLength = 10
      Me.学級3TB.Name = "学級3TB"
      Me.学級3TB.Size = New System.Drawing.Size(26, 19)
      Me.学級3TB.TabIndex = 14
      Me.学級3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印削担１年BT
      '
      Me.印削担１年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印削担１年BT.Location = New System.Drawing.Point(14, 959)
      Me.印削担１年BT.Name = "印削担１年BT"
      Me.印削担１年BT.Size = New System.Drawing.Size(115, 20)
      Me.印削担１年BT.TabIndex = 5057
      Me.印削担１年BT.TabStop = False
      Me.印削担１年BT.Text = "1年担任印鑑削除→"
      Me.印削担１年BT.UseVisualStyleBackColor = True
      '
      '番号3TB
      '
      Me.番号3TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.番号3TB.Location = New System.Drawing.Point(747, 62)
      Me.番号3TB.MaxLength = 10
      Me.番号3TB.Name = "番号3TB"
      Me.番号3TB.Size = New System.Drawing.Size(26, 19)
      Me.番号3TB.TabIndex = 15
      Me.番号3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校上下１年Num
      '
      Me.印鑑校上下１年Num.DecimalPlaces = 1
      Me.印鑑校上下１年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑校上下１年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑校上下１年Num.Location = New System.Drawing.Point(848, 922)
      Me.印鑑校上下１年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑校上下１年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑校上下１年Num.Name = "印鑑校上下１年Num"
      Me.印鑑校上下１年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑校上下１年Num.TabIndex = 5040
      Me.印鑑校上下１年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '番号2TB
      '
      Me.番号2TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.番号2TB.Location = New System.Drawing.Point(699, 62)
      Me.番号2TB.MaxLength = 10
      Me.番号2TB.Name = "番号2TB"
      Me.番号2TB.Size = New System.Drawing.Size(26, 19)
      Me.番号2TB.TabIndex = 13
      Me.番号2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校左右１年Num
      '
      Me.印鑑校左右１年Num.DecimalPlaces = 1
      Me.印鑑校左右１年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印鑑校左右１年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.印鑑校左右１年Num.Location = New System.Drawing.Point(848, 899)
      Me.印鑑校左右１年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.印鑑校左右１年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.印鑑校左右１年Num.Name = "印鑑校左右１年Num"
      Me.印鑑校左右１年Num.Size = New System.Drawing.Size(19, 18)
      Me.印鑑校左右１年Num.TabIndex = 5039
      Me.印鑑校左右１年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '番号1TB
      '
      Me.番号1TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.番号1TB.Location = New System.Drawing.Point(652, 62)
      Me.番号1TB.MaxLength = 10
      Me.番号1TB.Name = "番号1TB"
      Me.番号1TB.Size = New System.Drawing.Size(26, 19)
      Me.番号1TB.TabIndex = 11
      Me.番号1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校１年TB
      '
      Me.印鑑校１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校１年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.印鑑校１年TB.Location = New System.Drawing.Point(189, 919)
      Me.印鑑校１年TB.MaxLength = 100
      Me.印鑑校１年TB.Name = "印鑑校１年TB"
      Me.印鑑校１年TB.ReadOnly = True
      Me.印鑑校１年TB.Size = New System.Drawing.Size(140, 19)
      Me.印鑑校１年TB.TabIndex = 130
      '
      '入学月TB
      '
      Me.入学月TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.入学月TB.Location = New System.Drawing.Point(578, 121)
      Me.入学月TB.MaxLength = 2
      Me.入学月TB.Name = "入学月TB"
      Me.入学月TB.Size = New System.Drawing.Size(20, 19)
      Me.入学月TB.TabIndex = 47
      Me.入学月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑校１年PB
      '
      Me.印鑑校１年PB.BackColor = System.Drawing.Color.White
      Me.印鑑校１年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.印鑑校１年PB.ImageLocation = ""
      Me.印鑑校１年PB.Location = New System.Drawing.Point(132, 899)
      Me.印鑑校１年PB.Name = "印鑑校１年PB"
      Me.印鑑校１年PB.Size = New System.Drawing.Size(40, 40)
      Me.印鑑校１年PB.TabIndex = 496
      Me.印鑑校１年PB.TabStop = False
      '
      '入学日TB
      '
      Me.入学日TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.入学日TB.Location = New System.Drawing.Point(613, 121)
      Me.入学日TB.MaxLength = 2
      Me.入学日TB.Name = "入学日TB"
      Me.入学日TB.Size = New System.Drawing.Size(20, 19)
      Me.入学日TB.TabIndex = 48
      Me.入学日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb1
      '
      Me.印鑑Lb1.AutoSize = True
      Me.印鑑Lb1.Location = New System.Drawing.Point(194, 902)
      Me.印鑑Lb1.Name = "印鑑Lb1"
      Me.印鑑Lb1.Size = New System.Drawing.Size(131, 12)
      Me.印鑑Lb1.TabIndex = 2017
      Me.印鑑Lb1.Text = "1年校長印鑑保存ﾌｧｲﾙ名"
      '
      '編入学年TB
      '
      Me.編入学年TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.編入学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.編入学年TB.Location = New System.Drawing.Point(673, 145)
      Me.編入学年TB.MaxLength = 2
      Me.編入学年TB.Name = "編入学年TB"
      Me.編入学年TB.Size = New System.Drawing.Size(16, 19)
      Me.編入学年TB.TabIndex = 49
      Me.編入学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb2
      '
      Me.印鑑Lb2.AutoSize = True
      Me.印鑑Lb2.Location = New System.Drawing.Point(364, 902)
      Me.印鑑Lb2.Name = "印鑑Lb2"
      Me.印鑑Lb2.Size = New System.Drawing.Size(155, 12)
      Me.印鑑Lb2.TabIndex = 2018
      Me.印鑑Lb2.Text = "1年校長印鑑印刷サイズ(mm)"
      '
      '入学式日TB
      '
      Me.入学式日TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.入学式日TB.Location = New System.Drawing.Point(773, 155)
      Me.入学式日TB.MaxLength = 2
      Me.入学式日TB.Name = "入学式日TB"
      Me.入学式日TB.Size = New System.Drawing.Size(10, 19)
      Me.入学式日TB.TabIndex = 53
      Me.入学式日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.入学式日TB.Visible = False
      '
      '印鑑校サイズ１年TB
      '
      Me.印鑑校サイズ１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校サイズ１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校サイズ１年TB.Location = New System.Drawing.Point(395, 919)
      Me.印鑑校サイズ１年TB.MaxLength = 7
      Me.印鑑校サイズ１年TB.Name = "印鑑校サイズ１年TB"
      Me.印鑑校サイズ１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校サイズ１年TB.TabIndex = 131
      Me.印鑑校サイズ１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'LB3
      '
      Me.LB3.AutoSize = True
      Me.LB3.BackColor = System.Drawing.Color.WhiteSmoke
      Me.LB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.LB3.ForeColor = System.Drawing.Color.Gray
      Me.LB3.Location = New System.Drawing.Point(808, 59)
      Me.LB3.Name = "LB3"
      Me.LB3.Size = New System.Drawing.Size(77, 24)
      Me.LB3.TabIndex = 5046
      Me.LB3.Text = "印刷位置(mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右(+) 左(-)"
      '
      '印鑑Lb3
      '
      Me.印鑑Lb3.AutoSize = True
      Me.印鑑Lb3.Location = New System.Drawing.Point(554, 903)
      Me.印鑑Lb3.Name = "印鑑Lb3"
      Me.印鑑Lb3.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb3.TabIndex = 2019
      Me.印鑑Lb3.Text = "1年校長印鑑印刷位置右(+)左(-)(標準±0mm)"
      '
      '印鑑校左右１年TB
      '
      Me.印鑑校左右１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校左右１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校左右１年TB.Location = New System.Drawing.Point(799, 899)
      Me.印鑑校左右１年TB.MaxLength = 5
      Me.印鑑校左右１年TB.Name = "印鑑校左右１年TB"
      Me.印鑑校左右１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校左右１年TB.TabIndex = 132
      Me.印鑑校左右１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑校左右１年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
      '
      '上下TB
      '
      Me.上下TB.BackColor = System.Drawing.SystemColors.Control
      Me.上下TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.上下TB.Location = New System.Drawing.Point(815, 147)
      Me.上下TB.MaxLength = 5
      Me.上下TB.Name = "上下TB"
      Me.上下TB.Size = New System.Drawing.Size(45, 19)
      Me.上下TB.TabIndex = 135
      Me.上下TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印鑑Lb4
      '
      Me.印鑑Lb4.AutoSize = True
      Me.印鑑Lb4.Location = New System.Drawing.Point(554, 926)
      Me.印鑑Lb4.Name = "印鑑Lb4"
      Me.印鑑Lb4.Size = New System.Drawing.Size(245, 12)
      Me.印鑑Lb4.TabIndex = 2020
      Me.印鑑Lb4.Text = "1年校長印鑑印刷位置上(+)下(-)(標準±0mm)"
      '
      'LB2
      '
      Me.LB2.AutoSize = True
      Me.LB2.BackColor = System.Drawing.Color.WhiteSmoke
      Me.LB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.LB2.ForeColor = System.Drawing.Color.Gray
      Me.LB2.Location = New System.Drawing.Point(808, 120)
      Me.LB2.Name = "LB2"
      Me.LB2.Size = New System.Drawing.Size(77, 24)
      Me.LB2.TabIndex = 5045
      Me.LB2.Text = "印刷位置(mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上(+) 下(-)"
      '
      '印鑑校上下１年TB
      '
      Me.印鑑校上下１年TB.BackColor = System.Drawing.Color.White
      Me.印鑑校上下１年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.印鑑校上下１年TB.Location = New System.Drawing.Point(799, 922)
      Me.印鑑校上下１年TB.MaxLength = 5
      Me.印鑑校上下１年TB.Name = "印鑑校上下１年TB"
      Me.印鑑校上下１年TB.Size = New System.Drawing.Size(49, 19)
      Me.印鑑校上下１年TB.TabIndex = 133
      Me.印鑑校上下１年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.ToolTip.SetToolTip(Me.印鑑校上下１年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
      '
      '左右TB
      '
      Me.左右TB.BackColor = System.Drawing.SystemColors.Control
      Me.左右TB.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.左右TB.Location = New System.Drawing.Point(815, 86)
      Me.左右TB.MaxLength = 5
      Me.左右TB.Name = "左右TB"
      Me.左右TB.Size = New System.Drawing.Size(45, 19)
      Me.左右TB.TabIndex = 134
      Me.左右TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '印削校１年BT
      '
      Me.印削校１年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.印削校１年BT.Location = New System.Drawing.Point(14, 902)
      Me.印削校１年BT.Name = "印削校１年BT"
      Me.印削校１年BT.Size = New System.Drawing.Size(115, 20)
      Me.印削校１年BT.TabIndex = 2020
      Me.印削校１年BT.TabStop = False
      Me.印削校１年BT.Text = "1年校長印鑑削除→"
      Me.印削校１年BT.UseVisualStyleBackColor = True
      '
      '上下Num
      '
      Me.上下Num.DecimalPlaces = 1
      Me.上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.上下Num.Location = New System.Drawing.Point(861, 147)
      Me.上下Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.上下Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.上下Num.Name = "上下Num"
      Me.上下Num.Size = New System.Drawing.Size(19, 19)
      Me.上下Num.TabIndex = 5043
      Me.上下Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '左右Num
      '
      Me.左右Num.DecimalPlaces = 1
      Me.左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.左右Num.Location = New System.Drawing.Point(861, 86)
      Me.左右Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
      Me.左右Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
      Me.左右Num.Name = "左右Num"
      Me.左右Num.Size = New System.Drawing.Size(18, 19)
      Me.左右Num.TabIndex = 5044
      Me.左右Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '進学就職事由TB_Multi
      '
      Me.進学就職事由TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.進学就職事由TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.進学就職事由TB_Multi.Location = New System.Drawing.Point(524, 448)
      Me.進学就職事由TB_Multi.MaxLength = 3000
      Me.進学就職事由TB_Multi.Multiline = True
      Me.進学就職事由TB_Multi.Name = "進学就職事由TB_Multi"
      Me.進学就職事由TB_Multi.Size = New System.Drawing.Size(200, 80)
      Me.進学就職事由TB_Multi.TabIndex = 82
      Me.進学就職事由TB_Multi.TabStop = False
      '
      'NUD1
      '
      Me.NUD1.BackColor = System.Drawing.Color.PaleGreen
      Me.NUD1.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.NUD1.Location = New System.Drawing.Point(62, 64)
      Me.NUD1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
      Me.NUD1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.NUD1.Name = "NUD1"
      Me.NUD1.Size = New System.Drawing.Size(69, 26)
      Me.NUD1.TabIndex = 1
      Me.NUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.NUD1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
      Me.NUD1.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      '生徒住所2TB
      '
      Me.生徒住所2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.生徒住所2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.生徒住所2TB.Location = New System.Drawing.Point(143, 288)
      Me.生徒住所2TB.MaxLength = 200
      Me.生徒住所2TB.Name = "生徒住所2TB"
      Me.生徒住所2TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.生徒住所2TB.Size = New System.Drawing.Size(242, 19)
      Me.生徒住所2TB.TabIndex = 27
      Me.ToolTip.SetToolTip(Me.生徒住所2TB, "スぺ－スで改行")
      '
      '生徒郵便TB
      '
      Me.生徒郵便TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.生徒郵便TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.生徒郵便TB.Location = New System.Drawing.Point(121, 239)
      Me.生徒郵便TB.MaxLength = 20
      Me.生徒郵便TB.Name = "生徒郵便TB"
      Me.生徒郵便TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.生徒郵便TB.Size = New System.Drawing.Size(10, 19)
      Me.生徒郵便TB.TabIndex = 25
      Me.生徒郵便TB.Visible = False
      '
      '保護者郵便TB
      '
      Me.保護者郵便TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.保護者郵便TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.保護者郵便TB.Location = New System.Drawing.Point(121, 385)
      Me.保護者郵便TB.MaxLength = 20
      Me.保護者郵便TB.Name = "保護者郵便TB"
      Me.保護者郵便TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.保護者郵便TB.Size = New System.Drawing.Size(10, 19)
      Me.保護者郵便TB.TabIndex = 30
      Me.保護者郵便TB.Visible = False
      '
      '年度年3TB
      '
      Me.年度年3TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.年度年3TB.Location = New System.Drawing.Point(667, 661)
      Me.年度年3TB.MaxLength = 2
      Me.年度年3TB.Name = "年度年3TB"
      Me.年度年3TB.Size = New System.Drawing.Size(20, 19)
      Me.年度年3TB.TabIndex = 111
      Me.年度年3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '保護者住所1TB
      '
      Me.保護者住所1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.保護者住所1TB.Location = New System.Drawing.Point(143, 387)
      Me.保護者住所1TB.MaxLength = 500
      Me.保護者住所1TB.Name = "保護者住所1TB"
      Me.保護者住所1TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.保護者住所1TB.Size = New System.Drawing.Size(242, 19)
      Me.保護者住所1TB.TabIndex = 31
      Me.ToolTip.SetToolTip(Me.保護者住所1TB, "スぺ－スで改行")
      '
      '年度年2TB
      '
      Me.年度年2TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.年度年2TB.Location = New System.Drawing.Point(452, 661)
      Me.年度年2TB.MaxLength = 2
      Me.年度年2TB.Name = "年度年2TB"
      Me.年度年2TB.Size = New System.Drawing.Size(20, 19)
      Me.年度年2TB.TabIndex = 101
      Me.年度年2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '入学前経歴TB_Multi
      '
      Me.入学前経歴TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.入学前経歴TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.入学前経歴TB_Multi.Location = New System.Drawing.Point(156, 469)
      Me.入学前経歴TB_Multi.MaxLength = 3000
      Me.入学前経歴TB_Multi.Multiline = True
      Me.入学前経歴TB_Multi.Name = "入学前経歴TB_Multi"
      Me.入学前経歴TB_Multi.Size = New System.Drawing.Size(211, 67)
      Me.入学前経歴TB_Multi.TabIndex = 35
      Me.入学前経歴TB_Multi.TabStop = False
      '
      '年度年1TB
      '
      Me.年度年1TB.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.年度年1TB.Location = New System.Drawing.Point(238, 661)
      Me.年度年1TB.MaxLength = 2
      Me.年度年1TB.Name = "年度年1TB"
      Me.年度年1TB.Size = New System.Drawing.Size(20, 19)
      Me.年度年1TB.TabIndex = 91
      Me.年度年1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '入学前小学校TB
      '
      Me.入学前小学校TB.BackColor = System.Drawing.SystemColors.InactiveCaption
      Me.入学前小学校TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.入学前小学校TB.Location = New System.Drawing.Point(119, 540)
      Me.入学前小学校TB.MaxLength = 200
      Me.入学前小学校TB.Name = "入学前小学校TB"
      Me.入学前小学校TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.入学前小学校TB.Size = New System.Drawing.Size(10, 19)
      Me.入学前小学校TB.TabIndex = 36
      Me.入学前小学校TB.Visible = False
      '
      '年度年号3TB
      '
      Me.年度年号3TB.BackColor = System.Drawing.SystemColors.Window
      Me.年度年号3TB.ForeColor = System.Drawing.SystemColors.WindowText
      Me.年度年号3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.年度年号3TB.Location = New System.Drawing.Point(628, 661)
      Me.年度年号3TB.MaxLength = 4
      Me.年度年号3TB.Name = "年度年号3TB"
      Me.年度年号3TB.Size = New System.Drawing.Size(34, 19)
      Me.年度年号3TB.TabIndex = 110
      Me.年度年号3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '学校名称TB
      '
      Me.学校名称TB.BackColor = System.Drawing.Color.LightGray
      Me.学校名称TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.学校名称TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.学校名称TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.学校名称TB.Location = New System.Drawing.Point(199, 581)
      Me.学校名称TB.MaxLength = 500
      Me.学校名称TB.Name = "学校名称TB"
      Me.学校名称TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.学校名称TB.Size = New System.Drawing.Size(289, 12)
      Me.学校名称TB.TabIndex = 5000
      '
      '年度年号2TB
      '
      Me.年度年号2TB.BackColor = System.Drawing.SystemColors.Window
      Me.年度年号2TB.ForeColor = System.Drawing.SystemColors.WindowText
      Me.年度年号2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.年度年号2TB.Location = New System.Drawing.Point(414, 661)
      Me.年度年号2TB.MaxLength = 4
      Me.年度年号2TB.Name = "年度年号2TB"
      Me.年度年号2TB.Size = New System.Drawing.Size(34, 19)
      Me.年度年号2TB.TabIndex = 100
      Me.年度年号2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '学校住所1TB
      '
      Me.学校住所1TB.BackColor = System.Drawing.Color.LightGray
      Me.学校住所1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.学校住所1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.学校住所1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.学校住所1TB.Location = New System.Drawing.Point(199, 604)
      Me.学校住所1TB.MaxLength = 30
      Me.学校住所1TB.Name = "学校住所1TB"
      Me.学校住所1TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.学校住所1TB.Size = New System.Drawing.Size(289, 12)
      Me.学校住所1TB.TabIndex = 5001
      '
      '年度年号1TB
      '
      Me.年度年号1TB.BackColor = System.Drawing.SystemColors.Window
      Me.年度年号1TB.ForeColor = System.Drawing.SystemColors.WindowText
      Me.年度年号1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.年度年号1TB.Location = New System.Drawing.Point(200, 661)
      Me.年度年号1TB.MaxLength = 4
      Me.年度年号1TB.Name = "年度年号1TB"
      Me.年度年号1TB.Size = New System.Drawing.Size(34, 19)
      Me.年度年号1TB.TabIndex = 90
      Me.年度年号1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      '学校住所2TB
      '
      Me.学校住所2TB.BackColor = System.Drawing.Color.LightGray
      Me.学校住所2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.学校住所2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.学校住所2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.学校住所2TB.Location = New System.Drawing.Point(502, 604)
      Me.学校住所2TB.MaxLength = 3000
      Me.学校住所2TB.Name = "学校住所2TB"
      Me.学校住所2TB.Size = New System.Drawing.Size(271, 12)
      Me.学校住所2TB.TabIndex = 5002
      '
      '転退CB
      '
      Me.転退CB.BackColor = System.Drawing.Color.White
      Me.転退CB.FormattingEnabled = True
      Me.転退CB.Location = New System.Drawing.Point(411, 334)
      Me.転退CB.Name = "転退CB"
      Me.転退CB.Size = New System.Drawing.Size(52, 20)
      Me.転退CB.TabIndex = 65
    End Sub

End Class
