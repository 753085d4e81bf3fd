Partial Class Sidou
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '校長期間11TB
        '
        Me.校長期間11TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間11TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間11TB.Location = New System.Drawing.Point(181, 763)
        Me.校長期間11TB.MaxLength = 100
        Me.校長期間11TB.Name = "校長期間11TB"
        Me.校長期間11TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間11TB.TabIndex = 95
        Me.校長期間11TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長11TB
        '
        Me.校長11TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長11TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長11TB.Location = New System.Drawing.Point(181, 747)
        Me.校長11TB.MaxLength = 100
        Me.校長11TB.Name = "校長11TB"
        Me.校長11TB.Size = New System.Drawing.Size(150, 12)
        Me.校長11TB.TabIndex = 94
        Me.校長11TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長期間1TB
        '
        Me.校長期間1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長期間1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間1TB.Location = New System.Drawing.Point(181, 726)
        Me.校長期間1TB.MaxLength = 100
        Me.校長期間1TB.Name = "校長期間1TB"
        Me.校長期間1TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間1TB.TabIndex = 93
        Me.校長期間1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '坦任３全員BT
        '
        Me.坦任３全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.坦任３全員BT.Location = New System.Drawing.Point(760, 844)
        Me.坦任３全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.坦任３全員BT.Name = "坦任３全員BT"
        Me.坦任３全員BT.Size = New System.Drawing.Size(22, 17)
        Me.坦任３全員BT.TabIndex = 5186
        Me.坦任３全員BT.Text = "全員"
        Me.坦任３全員BT.UseVisualStyleBackColor = True
        '
        '坦任２全員BT
        '
        Me.坦任２全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.坦任２全員BT.Location = New System.Drawing.Point(545, 844)
        Me.坦任２全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.坦任２全員BT.Name = "坦任２全員BT"
        Me.坦任２全員BT.Size = New System.Drawing.Size(22, 17)
        Me.坦任２全員BT.TabIndex = 5185
        Me.坦任２全員BT.Text = "全員"
        Me.坦任２全員BT.UseVisualStyleBackColor = True
        '
        '坦任１全員BT
        '
        Me.坦任１全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.坦任１全員BT.Location = New System.Drawing.Point(329, 844)
        Me.坦任１全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.坦任１全員BT.Name = "坦任１全員BT"
        Me.坦任１全員BT.Size = New System.Drawing.Size(22, 17)
        Me.坦任１全員BT.TabIndex = 5184
        Me.坦任１全員BT.Text = "全員"
        Me.坦任１全員BT.UseVisualStyleBackColor = True
        '
        '転学先学年TB
        '
        Me.転学先学年TB.BackColor = System.Drawing.Color.White
        Me.転学先学年TB.Location = New System.Drawing.Point(735, 313)
        Me.転学先学年TB.MaxLength = 2
        Me.転学先学年TB.Name = "転学先学年TB"
        Me.転学先学年TB.Size = New System.Drawing.Size(18, 19)
        Me.転学先学年TB.TabIndex = 74
        Me.転学先学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '転学先学校TB
        '
        Me.転学先学校TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.転学先学校TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転学先学校TB.Location = New System.Drawing.Point(536, 338)
        Me.転学先学校TB.MaxLength = 500
        Me.転学先学校TB.Name = "転学先学校TB"
        Me.転学先学校TB.Size = New System.Drawing.Size(231, 12)
        Me.転学先学校TB.TabIndex = 75
        '
        '転学退学所在地TB
        '
        Me.転学退学所在地TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.転学退学所在地TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転学退学所在地TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転学退学所在地TB.Location = New System.Drawing.Point(536, 352)
        Me.転学退学所在地TB.MaxLength = 3000
        Me.転学退学所在地TB.Name = "転学退学所在地TB"
        Me.転学退学所在地TB.Size = New System.Drawing.Size(231, 12)
        Me.転学退学所在地TB.TabIndex = 76
        '
        '印刷外枠CHB
        '
        Me.印刷外枠CHB.AutoSize = True
        Me.印刷外枠CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷外枠CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷外枠CHB.ForeColor = System.Drawing.Color.Gray
        Me.印刷外枠CHB.Location = New System.Drawing.Point(800, 177)
        Me.印刷外枠CHB.Name = "印刷外枠CHB"
        Me.印刷外枠CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷外枠CHB.TabIndex = 5181
        Me.印刷外枠CHB.Text = "外枠・見出し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷外枠CHB.UseVisualStyleBackColor = False
        '
        '分校住所2TB
        '
        Me.分校住所2TB.BackColor = System.Drawing.Color.LightGray
        Me.分校住所2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分校住所2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.分校住所2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.分校住所2TB.Location = New System.Drawing.Point(502, 643)
        Me.分校住所2TB.MaxLength = 30
        Me.分校住所2TB.Name = "分校住所2TB"
        Me.分校住所2TB.Size = New System.Drawing.Size(271, 11)
        Me.分校住所2TB.TabIndex = 5005
        '
        '分校住所1TB
        '
        Me.分校住所1TB.BackColor = System.Drawing.Color.LightGray
        Me.分校住所1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分校住所1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.分校住所1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.分校住所1TB.Location = New System.Drawing.Point(213, 643)
        Me.分校住所1TB.MaxLength = 30
        Me.分校住所1TB.Name = "分校住所1TB"
        Me.分校住所1TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.分校住所1TB.Size = New System.Drawing.Size(275, 11)
        Me.分校住所1TB.TabIndex = 5004
        '
        '分校名称TB
        '
        Me.分校名称TB.BackColor = System.Drawing.Color.LightGray
        Me.分校名称TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分校名称TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.分校名称TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.分校名称TB.Location = New System.Drawing.Point(213, 629)
        Me.分校名称TB.MaxLength = 500
        Me.分校名称TB.Name = "分校名称TB"
        Me.分校名称TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.分校名称TB.Size = New System.Drawing.Size(275, 11)
        Me.分校名称TB.TabIndex = 5003
        '
        '印鑑Lb29
        '
        Me.印鑑Lb29.AutoSize = True
        Me.印鑑Lb29.BackColor = System.Drawing.Color.White
        Me.印鑑Lb29.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb29.Location = New System.Drawing.Point(10, 1191)
        Me.印鑑Lb29.Name = "印鑑Lb29"
        Me.印鑑Lb29.Size = New System.Drawing.Size(869, 12)
        Me.印鑑Lb29.TabIndex = 5163
        Me.印鑑Lb29.Text = "────────────────────────────────────────────────────────────────────────"
        '
        'TXB
        '
        Me.TXB.BackColor = System.Drawing.Color.PaleGreen
        Me.TXB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXB.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXB.Location = New System.Drawing.Point(79, 64)
        Me.TXB.MaxLength = 20
        Me.TXB.Name = "TXB"
        Me.TXB.Size = New System.Drawing.Size(52, 26)
        Me.TXB.TabIndex = 5177
        Me.TXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXB.Visible = False
        '
        '印鑑Lb10
        '
        Me.印鑑Lb10.AutoSize = True
        Me.印鑑Lb10.BackColor = System.Drawing.Color.White
        Me.印鑑Lb10.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb10.Location = New System.Drawing.Point(0, 1000)
        Me.印鑑Lb10.Name = "印鑑Lb10"
        Me.印鑑Lb10.Size = New System.Drawing.Size(881, 12)
        Me.印鑑Lb10.TabIndex = 5162
        Me.印鑑Lb10.Text = "━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━"
        '
        '印鑑Lb20
        '
        Me.印鑑Lb20.AutoSize = True
        Me.印鑑Lb20.BackColor = System.Drawing.Color.White
        Me.印鑑Lb20.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb20.Location = New System.Drawing.Point(0, 1125)
        Me.印鑑Lb20.Name = "印鑑Lb20"
        Me.印鑑Lb20.Size = New System.Drawing.Size(881, 12)
        Me.印鑑Lb20.TabIndex = 5161
        Me.印鑑Lb20.Text = "━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━"
        '
        '先頭者BT
        '
        Me.先頭者BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.先頭者BT.Location = New System.Drawing.Point(291, 25)
        Me.先頭者BT.Margin = New System.Windows.Forms.Padding(0)
        Me.先頭者BT.Name = "先頭者BT"
        Me.先頭者BT.Size = New System.Drawing.Size(53, 22)
        Me.先頭者BT.TabIndex = 5176
        Me.先頭者BT.Text = "先頭者"
        Me.先頭者BT.UseVisualStyleBackColor = True
        '
        '印鑑Lb9
        '
        Me.印鑑Lb9.AutoSize = True
        Me.印鑑Lb9.BackColor = System.Drawing.Color.White
        Me.印鑑Lb9.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb9.Location = New System.Drawing.Point(10, 941)
        Me.印鑑Lb9.Name = "印鑑Lb9"
        Me.印鑑Lb9.Size = New System.Drawing.Size(869, 12)
        Me.印鑑Lb9.TabIndex = 5160
        Me.印鑑Lb9.Text = "────────────────────────────────────────────────────────────────────────"
        '
        '転入学月TB
        '
        Me.転入学月TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転入学月TB.Location = New System.Drawing.Point(578, 217)
        Me.転入学月TB.MaxLength = 2
        Me.転入学月TB.Name = "転入学月TB"
        Me.転入学月TB.Size = New System.Drawing.Size(20, 19)
        Me.転入学月TB.TabIndex = 57
        Me.転入学月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑Lb19
        '
        Me.印鑑Lb19.AutoSize = True
        Me.印鑑Lb19.BackColor = System.Drawing.Color.White
        Me.印鑑Lb19.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb19.Location = New System.Drawing.Point(10, 1066)
        Me.印鑑Lb19.Name = "印鑑Lb19"
        Me.印鑑Lb19.Size = New System.Drawing.Size(869, 12)
        Me.印鑑Lb19.TabIndex = 5159
        Me.印鑑Lb19.Text = "────────────────────────────────────────────────────────────────────────"
        '
        'クラスCB
        '
        Me.クラスCB.BackColor = System.Drawing.Color.White
        Me.クラスCB.FormattingEnabled = True
        Me.クラスCB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.クラスCB.Location = New System.Drawing.Point(252, 25)
        Me.クラスCB.Name = "クラスCB"
        Me.クラスCB.Size = New System.Drawing.Size(36, 20)
        Me.クラスCB.TabIndex = 5175
        '
        '印鑑Lb30
        '
        Me.印鑑Lb30.AutoSize = True
        Me.印鑑Lb30.BackColor = System.Drawing.Color.White
        Me.印鑑Lb30.ForeColor = System.Drawing.Color.Navy
        Me.印鑑Lb30.Location = New System.Drawing.Point(0, 1253)
        Me.印鑑Lb30.Name = "印鑑Lb30"
        Me.印鑑Lb30.Size = New System.Drawing.Size(881, 12)
        Me.印鑑Lb30.TabIndex = 5158
        Me.印鑑Lb30.Text = "━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━"
        '
        '生年TB
        '
        Me.生年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.生年TB.Location = New System.Drawing.Point(205, 205)
        Me.生年TB.MaxLength = 2
        Me.生年TB.Name = "生年TB"
        Me.生年TB.Size = New System.Drawing.Size(20, 19)
        Me.生年TB.TabIndex = 20
        Me.生年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担上下３年Num
        '
        Me.印鑑担上下３年Num.DecimalPlaces = 1
        Me.印鑑担上下３年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑担上下３年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑担上下３年Num.Location = New System.Drawing.Point(848, 1229)
        Me.印鑑担上下３年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑担上下３年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑担上下３年Num.Name = "印鑑担上下３年Num"
        Me.印鑑担上下３年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑担上下３年Num.TabIndex = 5155
        Me.印鑑担上下３年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学年CB
        '
        Me.学年CB.BackColor = System.Drawing.Color.White
        Me.学年CB.FormattingEnabled = True
        Me.学年CB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.学年CB.Location = New System.Drawing.Point(167, 25)
        Me.学年CB.Name = "学年CB"
        Me.学年CB.Size = New System.Drawing.Size(30, 20)
        Me.学年CB.TabIndex = 5174
        '
        '印鑑担左右３年Num
        '
        Me.印鑑担左右３年Num.DecimalPlaces = 1
        Me.印鑑担左右３年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑担左右３年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑担左右３年Num.Location = New System.Drawing.Point(848, 1206)
        Me.印鑑担左右３年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑担左右３年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑担左右３年Num.Name = "印鑑担左右３年Num"
        Me.印鑑担左右３年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑担左右３年Num.TabIndex = 5154
        Me.印鑑担左右３年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '卒業日TB
        '
        Me.卒業日TB.BackColor = System.Drawing.Color.White
        Me.卒業日TB.ForeColor = System.Drawing.Color.Black
        Me.卒業日TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.卒業日TB.Location = New System.Drawing.Point(668, 397)
        Me.卒業日TB.MaxLength = 2
        Me.卒業日TB.Name = "卒業日TB"
        Me.卒業日TB.Size = New System.Drawing.Size(20, 19)
        Me.卒業日TB.TabIndex = 81
        Me.卒業日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担３年TB
        '
        Me.印鑑担３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担３年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.印鑑担３年TB.Location = New System.Drawing.Point(189, 1226)
        Me.印鑑担３年TB.MaxLength = 100
        Me.印鑑担３年TB.Name = "印鑑担３年TB"
        Me.印鑑担３年TB.ReadOnly = True
        Me.印鑑担３年TB.Size = New System.Drawing.Size(140, 19)
        Me.印鑑担３年TB.TabIndex = 155
        '
        '印刷転退CHB
        '
        Me.印刷転退CHB.AutoSize = True
        Me.印刷転退CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷転退CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷転退CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.印刷転退CHB.Location = New System.Drawing.Point(800, 351)
        Me.印刷転退CHB.Name = "印刷転退CHB"
        Me.印刷転退CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷転退CHB.TabIndex = 5173
        Me.印刷転退CHB.Text = "転学・退学等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷転退CHB.UseVisualStyleBackColor = False
        '
        '印鑑担３年PB
        '
        Me.印鑑担３年PB.BackColor = System.Drawing.Color.White
        Me.印鑑担３年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.印鑑担３年PB.ImageLocation = ""
        Me.印鑑担３年PB.Location = New System.Drawing.Point(132, 1206)
        Me.印鑑担３年PB.Name = "印鑑担３年PB"
        Me.印鑑担３年PB.Size = New System.Drawing.Size(40, 40)
        Me.印鑑担３年PB.TabIndex = 5148
        Me.印鑑担３年PB.TabStop = False
        '
        '卒業年TB
        '
        Me.卒業年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.卒業年TB.Location = New System.Drawing.Point(596, 397)
        Me.卒業年TB.MaxLength = 2
        Me.卒業年TB.Name = "卒業年TB"
        Me.卒業年TB.Size = New System.Drawing.Size(20, 19)
        Me.卒業年TB.TabIndex = 79
        Me.卒業年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑Lb25
        '
        Me.印鑑Lb25.AutoSize = True
        Me.印鑑Lb25.Location = New System.Drawing.Point(196, 1209)
        Me.印鑑Lb25.Name = "印鑑Lb25"
        Me.印鑑Lb25.Size = New System.Drawing.Size(131, 12)
        Me.印鑑Lb25.TabIndex = 5149
        Me.印鑑Lb25.Text = "3年担任印鑑保存ﾌｧｲﾙ名"
        '
        '印刷３年CHB
        '
        Me.印刷３年CHB.AutoSize = True
        Me.印刷３年CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷３年CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷３年CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.印刷３年CHB.Location = New System.Drawing.Point(800, 283)
        Me.印刷３年CHB.Name = "印刷３年CHB"
        Me.印刷３年CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷３年CHB.TabIndex = 5172
        Me.印刷３年CHB.Text = "３年(卒業)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷３年CHB.UseVisualStyleBackColor = False
        '
        '印鑑Lb26
        '
        Me.印鑑Lb26.AutoSize = True
        Me.印鑑Lb26.Location = New System.Drawing.Point(364, 1209)
        Me.印鑑Lb26.Name = "印鑑Lb26"
        Me.印鑑Lb26.Size = New System.Drawing.Size(155, 12)
        Me.印鑑Lb26.TabIndex = 5150
        Me.印鑑Lb26.Text = "3年担任印鑑印刷サイズ(mm)"
        '
        '卒業式年TB
        '
        Me.卒業式年TB.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.卒業式年TB.Location = New System.Drawing.Point(455, 444)
        Me.卒業式年TB.MaxLength = 2
        Me.卒業式年TB.Name = "卒業式年TB"
        Me.卒業式年TB.Size = New System.Drawing.Size(8, 19)
        Me.卒業式年TB.TabIndex = 81
        Me.卒業式年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.卒業式年TB.Visible = False
        '
        '印鑑担サイズ３年TB
        '
        Me.印鑑担サイズ３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担サイズ３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担サイズ３年TB.Location = New System.Drawing.Point(395, 1226)
        Me.印鑑担サイズ３年TB.MaxLength = 7
        Me.印鑑担サイズ３年TB.Name = "印鑑担サイズ３年TB"
        Me.印鑑担サイズ３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑担サイズ３年TB.TabIndex = 156
        Me.印鑑担サイズ３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印刷２年CHB
        '
        Me.印刷２年CHB.AutoSize = True
        Me.印刷２年CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷２年CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷２年CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.印刷２年CHB.Location = New System.Drawing.Point(800, 248)
        Me.印刷２年CHB.Name = "印刷２年CHB"
        Me.印刷２年CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷２年CHB.TabIndex = 5171
        Me.印刷２年CHB.Text = "２年　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷２年CHB.UseVisualStyleBackColor = False
        '
        '印鑑Lb27
        '
        Me.印鑑Lb27.AutoSize = True
        Me.印鑑Lb27.Location = New System.Drawing.Point(554, 1210)
        Me.印鑑Lb27.Name = "印鑑Lb27"
        Me.印鑑Lb27.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb27.TabIndex = 5151
        Me.印鑑Lb27.Text = "3年担任印鑑印刷位置右(+)左(-)(標準±0mm)"
        '
        '転入学日TB
        '
        Me.転入学日TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転入学日TB.Location = New System.Drawing.Point(613, 217)
        Me.転入学日TB.MaxLength = 2
        Me.転入学日TB.Name = "転入学日TB"
        Me.転入学日TB.Size = New System.Drawing.Size(20, 19)
        Me.転入学日TB.TabIndex = 58
        Me.転入学日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担左右３年TB
        '
        Me.印鑑担左右３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担左右３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担左右３年TB.Location = New System.Drawing.Point(799, 1206)
        Me.印鑑担左右３年TB.MaxLength = 5
        Me.印鑑担左右３年TB.Name = "印鑑担左右３年TB"
        Me.印鑑担左右３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑担左右３年TB.TabIndex = 157
        Me.印鑑担左右３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑担左右３年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
        '
        '印刷１年CHB
        '
        Me.印刷１年CHB.AutoSize = True
        Me.印刷１年CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷１年CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷１年CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.印刷１年CHB.Location = New System.Drawing.Point(800, 213)
        Me.印刷１年CHB.Name = "印刷１年CHB"
        Me.印刷１年CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷１年CHB.TabIndex = 5170
        Me.印刷１年CHB.Text = "１年(初年)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷１年CHB.UseVisualStyleBackColor = False
        '
        '印鑑Lb28
        '
        Me.印鑑Lb28.AutoSize = True
        Me.印鑑Lb28.Location = New System.Drawing.Point(554, 1233)
        Me.印鑑Lb28.Name = "印鑑Lb28"
        Me.印鑑Lb28.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb28.TabIndex = 5152
        Me.印鑑Lb28.Text = "3年担任印鑑印刷位置上(+)下(-)(標準±0mm)"
        '
        '生月TB
        '
        Me.生月TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.生月TB.Location = New System.Drawing.Point(242, 205)
        Me.生月TB.MaxLength = 2
        Me.生月TB.Name = "生月TB"
        Me.生月TB.Size = New System.Drawing.Size(20, 19)
        Me.生月TB.TabIndex = 21
        Me.生月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担上下３年TB
        '
        Me.印鑑担上下３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担上下３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担上下３年TB.Location = New System.Drawing.Point(799, 1229)
        Me.印鑑担上下３年TB.MaxLength = 5
        Me.印鑑担上下３年TB.Name = "印鑑担上下３年TB"
        Me.印鑑担上下３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑担上下３年TB.TabIndex = 158
        Me.印鑑担上下３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑担上下３年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
        '
        '生号全員BT
        '
        Me.生号全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生号全員BT.Location = New System.Drawing.Point(336, 204)
        Me.生号全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.生号全員BT.Name = "生号全員BT"
        Me.生号全員BT.Size = New System.Drawing.Size(37, 22)
        Me.生号全員BT.TabIndex = 5169
        Me.生号全員BT.Text = "全員"
        Me.生号全員BT.UseVisualStyleBackColor = True
        '
        '印削担３年BT
        '
        Me.印削担３年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印削担３年BT.Location = New System.Drawing.Point(14, 1209)
        Me.印削担３年BT.Name = "印削担３年BT"
        Me.印削担３年BT.Size = New System.Drawing.Size(115, 20)
        Me.印削担３年BT.TabIndex = 5153
        Me.印削担３年BT.Text = "3年担任印鑑削除→"
        Me.印削担３年BT.UseVisualStyleBackColor = True
        '
        '卒業月TB
        '
        Me.卒業月TB.BackColor = System.Drawing.Color.White
        Me.卒業月TB.ForeColor = System.Drawing.Color.Black
        Me.卒業月TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.卒業月TB.Location = New System.Drawing.Point(632, 397)
        Me.卒業月TB.MaxLength = 2
        Me.卒業月TB.Name = "卒業月TB"
        Me.卒業月TB.Size = New System.Drawing.Size(20, 19)
        Me.卒業月TB.TabIndex = 80
        Me.卒業月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑校上下３年Num
        '
        Me.印鑑校上下３年Num.DecimalPlaces = 1
        Me.印鑑校上下３年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑校上下３年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑校上下３年Num.Location = New System.Drawing.Point(848, 1172)
        Me.印鑑校上下３年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑校上下３年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑校上下３年Num.Name = "印鑑校上下３年Num"
        Me.印鑑校上下３年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑校上下３年Num.TabIndex = 5142
        Me.印鑑校上下３年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '年度全員BT
        '
        Me.年度全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年度全員BT.Location = New System.Drawing.Point(113, 662)
        Me.年度全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.年度全員BT.Name = "年度全員BT"
        Me.年度全員BT.Size = New System.Drawing.Size(22, 17)
        Me.年度全員BT.TabIndex = 5168
        Me.年度全員BT.Text = "全員"
        Me.年度全員BT.UseVisualStyleBackColor = True
        '
        '印鑑校左右３年Num
        '
        Me.印鑑校左右３年Num.DecimalPlaces = 1
        Me.印鑑校左右３年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑校左右３年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑校左右３年Num.Location = New System.Drawing.Point(848, 1149)
        Me.印鑑校左右３年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑校左右３年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑校左右３年Num.Name = "印鑑校左右３年Num"
        Me.印鑑校左右３年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑校左右３年Num.TabIndex = 5141
        Me.印鑑校左右３年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '卒業年号TB
        '
        Me.卒業年号TB.BackColor = System.Drawing.SystemColors.Window
        Me.卒業年号TB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.卒業年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.卒業年号TB.Location = New System.Drawing.Point(558, 397)
        Me.卒業年号TB.MaxLength = 4
        Me.卒業年号TB.Name = "卒業年号TB"
        Me.卒業年号TB.Size = New System.Drawing.Size(34, 19)
        Me.卒業年号TB.TabIndex = 78
        Me.卒業年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑校３年TB
        '
        Me.印鑑校３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑校３年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.印鑑校３年TB.Location = New System.Drawing.Point(189, 1169)
        Me.印鑑校３年TB.MaxLength = 100
        Me.印鑑校３年TB.Name = "印鑑校３年TB"
        Me.印鑑校３年TB.ReadOnly = True
        Me.印鑑校３年TB.Size = New System.Drawing.Size(140, 19)
        Me.印鑑校３年TB.TabIndex = 150
        '
        '入学全員BT
        '
        Me.入学全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入学全員BT.Location = New System.Drawing.Point(417, 168)
        Me.入学全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.入学全員BT.Name = "入学全員BT"
        Me.入学全員BT.Size = New System.Drawing.Size(37, 22)
        Me.入学全員BT.TabIndex = 5167
        Me.入学全員BT.Text = "全員"
        Me.入学全員BT.UseVisualStyleBackColor = True
        '
        '印鑑校３年PB
        '
        Me.印鑑校３年PB.BackColor = System.Drawing.Color.White
        Me.印鑑校３年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.印鑑校３年PB.ImageLocation = ""
        Me.印鑑校３年PB.Location = New System.Drawing.Point(132, 1149)
        Me.印鑑校３年PB.Name = "印鑑校３年PB"
        Me.印鑑校３年PB.Size = New System.Drawing.Size(40, 40)
        Me.印鑑校３年PB.TabIndex = 5135
        Me.印鑑校３年PB.TabStop = False
        '
        '卒業式年号TB
        '
        Me.卒業式年号TB.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.卒業式年号TB.Location = New System.Drawing.Point(446, 444)
        Me.卒業式年号TB.MaxLength = 4
        Me.卒業式年号TB.Name = "卒業式年号TB"
        Me.卒業式年号TB.Size = New System.Drawing.Size(8, 19)
        Me.卒業式年号TB.TabIndex = 80
        Me.卒業式年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.卒業式年号TB.Visible = False
        '
        '印鑑Lb21
        '
        Me.印鑑Lb21.AutoSize = True
        Me.印鑑Lb21.Location = New System.Drawing.Point(194, 1152)
        Me.印鑑Lb21.Name = "印鑑Lb21"
        Me.印鑑Lb21.Size = New System.Drawing.Size(131, 12)
        Me.印鑑Lb21.TabIndex = 5136
        Me.印鑑Lb21.Text = "3年校長印鑑保存ﾌｧｲﾙ名"
        '
        '卒業全員BT
        '
        Me.卒業全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.卒業全員BT.Location = New System.Drawing.Point(736, 405)
        Me.卒業全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.卒業全員BT.Name = "卒業全員BT"
        Me.卒業全員BT.Size = New System.Drawing.Size(37, 22)
        Me.卒業全員BT.TabIndex = 5166
        Me.卒業全員BT.Text = "全員"
        Me.卒業全員BT.UseVisualStyleBackColor = True
        '
        '印鑑Lb22
        '
        Me.印鑑Lb22.AutoSize = True
        Me.印鑑Lb22.Location = New System.Drawing.Point(364, 1152)
        Me.印鑑Lb22.Name = "印鑑Lb22"
        Me.印鑑Lb22.Size = New System.Drawing.Size(155, 12)
        Me.印鑑Lb22.TabIndex = 5137
        Me.印鑑Lb22.Text = "3年校長印鑑印刷サイズ(mm)"
        '
        '氏名TB
        '
        Me.氏名TB.BackColor = System.Drawing.Color.White
        Me.氏名TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.氏名TB.Location = New System.Drawing.Point(145, 154)
        Me.氏名TB.MaxLength = 50
        Me.氏名TB.Name = "氏名TB"
        Me.氏名TB.Size = New System.Drawing.Size(164, 23)
        Me.氏名TB.TabIndex = 17
        '
        '印鑑校サイズ３年TB
        '
        Me.印鑑校サイズ３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑校サイズ３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑校サイズ３年TB.Location = New System.Drawing.Point(395, 1169)
        Me.印鑑校サイズ３年TB.MaxLength = 7
        Me.印鑑校サイズ３年TB.Name = "印鑑校サイズ３年TB"
        Me.印鑑校サイズ３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑校サイズ３年TB.TabIndex = 151
        Me.印鑑校サイズ３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長全員BT
        '
        Me.校長全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長全員BT.Location = New System.Drawing.Point(79, 752)
        Me.校長全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.校長全員BT.Name = "校長全員BT"
        Me.校長全員BT.Size = New System.Drawing.Size(37, 17)
        Me.校長全員BT.TabIndex = 5165
        Me.校長全員BT.Text = "全員"
        Me.校長全員BT.UseVisualStyleBackColor = True
        '
        '印鑑Lb23
        '
        Me.印鑑Lb23.AutoSize = True
        Me.印鑑Lb23.Location = New System.Drawing.Point(554, 1152)
        Me.印鑑Lb23.Name = "印鑑Lb23"
        Me.印鑑Lb23.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb23.TabIndex = 5138
        Me.印鑑Lb23.Text = "3年校長印鑑印刷位置右(+)左(-)(標準±0mm)"
        '
        '転学日TB
        '
        Me.転学日TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転学日TB.Location = New System.Drawing.Point(674, 289)
        Me.転学日TB.MaxLength = 2
        Me.転学日TB.Name = "転学日TB"
        Me.転学日TB.Size = New System.Drawing.Size(20, 19)
        Me.転学日TB.TabIndex = 69
        Me.転学日TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑校左右３年TB
        '
        Me.印鑑校左右３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑校左右３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑校左右３年TB.Location = New System.Drawing.Point(799, 1149)
        Me.印鑑校左右３年TB.MaxLength = 5
        Me.印鑑校左右３年TB.Name = "印鑑校左右３年TB"
        Me.印鑑校左右３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑校左右３年TB.TabIndex = 152
        Me.印鑑校左右３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑校左右３年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
        '
        '生徒住所1TB
        '
        Me.生徒住所1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生徒住所1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.生徒住所1TB.Location = New System.Drawing.Point(143, 242)
        Me.生徒住所1TB.MaxLength = 200
        Me.生徒住所1TB.Name = "生徒住所1TB"
        Me.生徒住所1TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.生徒住所1TB.Size = New System.Drawing.Size(242, 19)
        Me.生徒住所1TB.TabIndex = 26
        Me.ToolTip.SetToolTip(Me.生徒住所1TB, "スぺ－スで改行")
        '
        '印鑑Lb24
        '
        Me.印鑑Lb24.AutoSize = True
        Me.印鑑Lb24.Location = New System.Drawing.Point(554, 1175)
        Me.印鑑Lb24.Name = "印鑑Lb24"
        Me.印鑑Lb24.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb24.TabIndex = 5139
        Me.印鑑Lb24.Text = "3年校長印鑑印刷位置上(+)下(-)(標準±0mm)"
        '
        '転学月TB
        '
        Me.転学月TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転学月TB.Location = New System.Drawing.Point(638, 289)
        Me.転学月TB.MaxLength = 2
        Me.転学月TB.Name = "転学月TB"
        Me.転学月TB.Size = New System.Drawing.Size(20, 19)
        Me.転学月TB.TabIndex = 68
        Me.転学月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑校上下３年TB
        '
        Me.印鑑校上下３年TB.BackColor = System.Drawing.Color.White
        Me.印鑑校上下３年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑校上下３年TB.Location = New System.Drawing.Point(799, 1172)
        Me.印鑑校上下３年TB.MaxLength = 5
        Me.印鑑校上下３年TB.Name = "印鑑校上下３年TB"
        Me.印鑑校上下３年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑校上下３年TB.TabIndex = 153
        Me.印鑑校上下３年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑校上下３年TB, "下 －(ﾏｲﾅｽ)数値 　　 上 +(ﾌﾟﾗｽ)数値")
        '
        '性別CB
        '
        Me.性別CB.BackColor = System.Drawing.Color.White
        Me.性別CB.FormattingEnabled = True
        Me.性別CB.Location = New System.Drawing.Point(344, 145)
        Me.性別CB.Name = "性別CB"
        Me.性別CB.Size = New System.Drawing.Size(43, 20)
        Me.性別CB.TabIndex = 18
        '
        '印削校３年BT
        '
        Me.印削校３年BT.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印削校３年BT.Location = New System.Drawing.Point(14, 1152)
        Me.印削校３年BT.Name = "印削校３年BT"
        Me.印削校３年BT.Size = New System.Drawing.Size(115, 20)
        Me.印削校３年BT.TabIndex = 5140
        Me.印削校３年BT.Text = "3年校長印鑑削除→"
        Me.印削校３年BT.UseVisualStyleBackColor = True
        '
        '入学事由TB_Multi
        '
        Me.入学事由TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.入学事由TB_Multi.Location = New System.Drawing.Point(505, 168)
        Me.入学事由TB_Multi.MaxLength = 3000
        Me.入学事由TB_Multi.Multiline = True
        Me.入学事由TB_Multi.Name = "入学事由TB_Multi"
        Me.入学事由TB_Multi.Size = New System.Drawing.Size(200, 31)
        Me.入学事由TB_Multi.TabIndex = 50
        Me.入学事由TB_Multi.TabStop = False
        '
        '印鑑担上下２年Num
        '
        Me.印鑑担上下２年Num.DecimalPlaces = 1
        Me.印鑑担上下２年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑担上下２年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑担上下２年Num.Location = New System.Drawing.Point(848, 1104)
        Me.印鑑担上下２年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑担上下２年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑担上下２年Num.Name = "印鑑担上下２年Num"
        Me.印鑑担上下２年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑担上下２年Num.TabIndex = 5105
        Me.印鑑担上下２年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担左右２年Num
        '
        Me.印鑑担左右２年Num.DecimalPlaces = 1
        Me.印鑑担左右２年Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑担左右２年Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑担左右２年Num.Location = New System.Drawing.Point(848, 1081)
        Me.印鑑担左右２年Num.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.印鑑担左右２年Num.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.印鑑担左右２年Num.Name = "印鑑担左右２年Num"
        Me.印鑑担左右２年Num.Size = New System.Drawing.Size(19, 18)
        Me.印鑑担左右２年Num.TabIndex = 5104
        Me.印鑑担左右２年Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '入学式年TB
        '
        Me.入学式年TB.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.入学式年TB.Location = New System.Drawing.Point(773, 120)
        Me.入学式年TB.MaxLength = 2
        Me.入学式年TB.Name = "入学式年TB"
        Me.入学式年TB.Size = New System.Drawing.Size(10, 19)
        Me.入学式年TB.TabIndex = 51
        Me.入学式年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.入学式年TB.Visible = False
        '
        '印鑑担２年TB
        '
        Me.印鑑担２年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担２年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.印鑑担２年TB.Location = New System.Drawing.Point(189, 1101)
        Me.印鑑担２年TB.MaxLength = 100
        Me.印鑑担２年TB.Name = "印鑑担２年TB"
        Me.印鑑担２年TB.ReadOnly = True
        Me.印鑑担２年TB.Size = New System.Drawing.Size(140, 19)
        Me.印鑑担２年TB.TabIndex = 145
        '
        '退学年TB
        '
        Me.退学年TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.退学年TB.Location = New System.Drawing.Point(601, 313)
        Me.退学年TB.MaxLength = 2
        Me.退学年TB.Name = "退学年TB"
        Me.退学年TB.Size = New System.Drawing.Size(20, 19)
        Me.退学年TB.TabIndex = 71
        Me.退学年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担２年PB
        '
        Me.印鑑担２年PB.BackColor = System.Drawing.Color.White
        Me.印鑑担２年PB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.印鑑担２年PB.ImageLocation = ""
        Me.印鑑担２年PB.Location = New System.Drawing.Point(132, 1081)
        Me.印鑑担２年PB.Name = "印鑑担２年PB"
        Me.印鑑担２年PB.Size = New System.Drawing.Size(40, 40)
        Me.印鑑担２年PB.TabIndex = 5098
        Me.印鑑担２年PB.TabStop = False
        '
        '保護者住所2TB
        '
        Me.保護者住所2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保護者住所2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.保護者住所2TB.Location = New System.Drawing.Point(143, 431)
        Me.保護者住所2TB.MaxLength = 500
        Me.保護者住所2TB.Name = "保護者住所2TB"
        Me.保護者住所2TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.保護者住所2TB.Size = New System.Drawing.Size(242, 19)
        Me.保護者住所2TB.TabIndex = 32
        Me.ToolTip.SetToolTip(Me.保護者住所2TB, "スぺ－スで改行")
        '
        '印鑑Lb15
        '
        Me.印鑑Lb15.AutoSize = True
        Me.印鑑Lb15.Location = New System.Drawing.Point(196, 1084)
        Me.印鑑Lb15.Name = "印鑑Lb15"
        Me.印鑑Lb15.Size = New System.Drawing.Size(131, 12)
        Me.印鑑Lb15.TabIndex = 5099
        Me.印鑑Lb15.Text = "2年担任印鑑保存ﾌｧｲﾙ名"
        '
        'ふりがなTB
        '
        Me.ふりがなTB.BackColor = System.Drawing.Color.White
        Me.ふりがなTB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ふりがなTB.Location = New System.Drawing.Point(145, 121)
        Me.ふりがなTB.MaxLength = 50
        Me.ふりがなTB.Name = "ふりがなTB"
        Me.ふりがなTB.Size = New System.Drawing.Size(164, 19)
        Me.ふりがなTB.TabIndex = 16
        '
        '印鑑Lb16
        '
        Me.印鑑Lb16.AutoSize = True
        Me.印鑑Lb16.Location = New System.Drawing.Point(364, 1084)
        Me.印鑑Lb16.Name = "印鑑Lb16"
        Me.印鑑Lb16.Size = New System.Drawing.Size(155, 12)
        Me.印鑑Lb16.TabIndex = 5100
        Me.印鑑Lb16.Text = "2年担任印鑑印刷サイズ(mm)"
        '
        '担任2TB
        '
        Me.担任2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任2TB.Location = New System.Drawing.Point(386, 783)
        Me.担任2TB.MaxLength = 100
        Me.担任2TB.Name = "担任2TB"
        Me.担任2TB.Size = New System.Drawing.Size(150, 12)
        Me.担任2TB.TabIndex = 106
        Me.担任2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担サイズ２年TB
        '
        Me.印鑑担サイズ２年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担サイズ２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担サイズ２年TB.Location = New System.Drawing.Point(395, 1101)
        Me.印鑑担サイズ２年TB.MaxLength = 7
        Me.印鑑担サイズ２年TB.Name = "印鑑担サイズ２年TB"
        Me.印鑑担サイズ２年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑担サイズ２年TB.TabIndex = 146
        Me.印鑑担サイズ２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任1TB
        '
        Me.担任1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任1TB.Location = New System.Drawing.Point(181, 783)
        Me.担任1TB.MaxLength = 100
        Me.担任1TB.Name = "担任1TB"
        Me.担任1TB.Size = New System.Drawing.Size(150, 12)
        Me.担任1TB.TabIndex = 96
        Me.担任1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑Lb17
        '
        Me.印鑑Lb17.AutoSize = True
        Me.印鑑Lb17.Location = New System.Drawing.Point(554, 1085)
        Me.印鑑Lb17.Name = "印鑑Lb17"
        Me.印鑑Lb17.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb17.TabIndex = 5101
        Me.印鑑Lb17.Text = "2年担任印鑑印刷位置右(+)左(-)(標準±0mm)"
        '
        '校長1TB
        '
        Me.校長1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長1TB.Location = New System.Drawing.Point(181, 710)
        Me.校長1TB.MaxLength = 100
        Me.校長1TB.Name = "校長1TB"
        Me.校長1TB.Size = New System.Drawing.Size(150, 12)
        Me.校長1TB.TabIndex = 92
        Me.校長1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担左右２年TB
        '
        Me.印鑑担左右２年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担左右２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担左右２年TB.Location = New System.Drawing.Point(799, 1081)
        Me.印鑑担左右２年TB.MaxLength = 5
        Me.印鑑担左右２年TB.Name = "印鑑担左右２年TB"
        Me.印鑑担左右２年TB.Size = New System.Drawing.Size(49, 19)
        Me.印鑑担左右２年TB.TabIndex = 147
        Me.印鑑担左右２年TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑担左右２年TB, "左 －(ﾏｲﾅｽ)数値 　　 右 +(ﾌﾟﾗｽ)数値")
        '
        '入学式月TB
        '
        Me.入学式月TB.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.入学式月TB.Location = New System.Drawing.Point(773, 136)
        Me.入学式月TB.MaxLength = 2
        Me.入学式月TB.Name = "入学式月TB"
        Me.入学式月TB.Size = New System.Drawing.Size(10, 19)
        Me.入学式月TB.TabIndex = 52
        Me.入学式月TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.入学式月TB.Visible = False
        '
        '印鑑Lb18
        '
        Me.印鑑Lb18.AutoSize = True
        Me.印鑑Lb18.Location = New System.Drawing.Point(554, 1108)
        Me.印鑑Lb18.Name = "印鑑Lb18"
        Me.印鑑Lb18.Size = New System.Drawing.Size(245, 12)
        Me.印鑑Lb18.TabIndex = 5102
        Me.印鑑Lb18.Text = "2年担任印鑑印刷位置上(+)下(-)(標準±0mm)"
        '
        '入学年号TB
        '
        Me.入学年号TB.BackColor = System.Drawing.SystemColors.Window
        Me.入学年号TB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.入学年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.入学年号TB.Location = New System.Drawing.Point(504, 121)
        Me.入学年号TB.MaxLength = 4
        Me.入学年号TB.Name = "入学年号TB"
        Me.入学年号TB.Size = New System.Drawing.Size(34, 19)
        Me.入学年号TB.TabIndex = 45
        Me.入学年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑担上下２年TB
        '
        Me.印鑑担上下２年TB.BackColor = System.Drawing.Color.White
        Me.印鑑担上下２年TB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印鑑担上下２年TB.Location = New System.Drawing.Point(799, 1104)
        Me.印鑑担上下２年TB.MaxLength = 5
        Me.印鑑担上下２年TB.Name = "印鑑担上下２年TB"
    End Sub

End Class
