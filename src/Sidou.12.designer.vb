Partial Class Sidou
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'BT取消22
        '
        Me.BT取消22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消22.Location = New System.Drawing.Point(596, 562)
        Me.BT取消22.Name = "BT取消22"
        Me.BT取消22.Size = New System.Drawing.Size(74, 20)
        Me.BT取消22.TabIndex = 5170
        Me.BT取消22.Text = "←取消・削除"
        Me.BT取消22.UseVisualStyleBackColor = True
        '
        'BT取消21
        '
        Me.BT取消21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消21.Location = New System.Drawing.Point(596, 538)
        Me.BT取消21.Name = "BT取消21"
        Me.BT取消21.Size = New System.Drawing.Size(74, 20)
        Me.BT取消21.TabIndex = 5169
        Me.BT取消21.Text = "←取消・削除"
        Me.BT取消21.UseVisualStyleBackColor = True
        '
        'BT取消20
        '
        Me.BT取消20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消20.Location = New System.Drawing.Point(596, 514)
        Me.BT取消20.Name = "BT取消20"
        Me.BT取消20.Size = New System.Drawing.Size(74, 20)
        Me.BT取消20.TabIndex = 5168
        Me.BT取消20.Text = "←取消・削除"
        Me.BT取消20.UseVisualStyleBackColor = True
        '
        'BT取消19
        '
        Me.BT取消19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消19.Location = New System.Drawing.Point(596, 490)
        Me.BT取消19.Name = "BT取消19"
        Me.BT取消19.Size = New System.Drawing.Size(74, 20)
        Me.BT取消19.TabIndex = 5167
        Me.BT取消19.Text = "←取消・削除"
        Me.BT取消19.UseVisualStyleBackColor = True
        '
        'BT取消18
        '
        Me.BT取消18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消18.Location = New System.Drawing.Point(596, 466)
        Me.BT取消18.Name = "BT取消18"
        Me.BT取消18.Size = New System.Drawing.Size(74, 20)
        Me.BT取消18.TabIndex = 5166
        Me.BT取消18.Text = "←取消・削除"
        Me.BT取消18.UseVisualStyleBackColor = True
        '
        'BT取消17
        '
        Me.BT取消17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消17.Location = New System.Drawing.Point(596, 442)
        Me.BT取消17.Name = "BT取消17"
        Me.BT取消17.Size = New System.Drawing.Size(74, 20)
        Me.BT取消17.TabIndex = 5165
        Me.BT取消17.Text = "←取消・削除"
        Me.BT取消17.UseVisualStyleBackColor = True
        '
        'BT取消16
        '
        Me.BT取消16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消16.Location = New System.Drawing.Point(596, 418)
        Me.BT取消16.Name = "BT取消16"
        Me.BT取消16.Size = New System.Drawing.Size(74, 20)
        Me.BT取消16.TabIndex = 5164
        Me.BT取消16.Text = "←取消・削除"
        Me.BT取消16.UseVisualStyleBackColor = True
        '
        'BT25
        '
        Me.BT25.Location = New System.Drawing.Point(13, 635)
        Me.BT25.Name = "BT25"
        Me.BT25.Size = New System.Drawing.Size(102, 23)
        Me.BT25.TabIndex = 5143
        Me.BT25.Text = "通知票ファイル名"
        Me.BT25.UseVisualStyleBackColor = True
        '
        'BT24
        '
        Me.BT24.Location = New System.Drawing.Point(13, 612)
        Me.BT24.Name = "BT24"
        Me.BT24.Size = New System.Drawing.Size(102, 23)
        Me.BT24.TabIndex = 5142
        Me.BT24.Text = "通知票ファイル名"
        Me.BT24.UseVisualStyleBackColor = True
        '
        'BT23
        '
        Me.BT23.Location = New System.Drawing.Point(13, 587)
        Me.BT23.Name = "BT23"
        Me.BT23.Size = New System.Drawing.Size(102, 23)
        Me.BT23.TabIndex = 5141
        Me.BT23.Text = "通知票ファイル名"
        Me.BT23.UseVisualStyleBackColor = True
        '
        'BT22
        '
        Me.BT22.Location = New System.Drawing.Point(13, 563)
        Me.BT22.Name = "BT22"
        Me.BT22.Size = New System.Drawing.Size(102, 23)
        Me.BT22.TabIndex = 5140
        Me.BT22.Text = "通知票ファイル名"
        Me.BT22.UseVisualStyleBackColor = True
        '
        'BT21
        '
        Me.BT21.Location = New System.Drawing.Point(13, 539)
        Me.BT21.Name = "BT21"
        Me.BT21.Size = New System.Drawing.Size(102, 23)
        Me.BT21.TabIndex = 5139
        Me.BT21.Text = "通知票ファイル名"
        Me.BT21.UseVisualStyleBackColor = True
        '
        'BT20
        '
        Me.BT20.Location = New System.Drawing.Point(13, 514)
        Me.BT20.Name = "BT20"
        Me.BT20.Size = New System.Drawing.Size(102, 23)
        Me.BT20.TabIndex = 5138
        Me.BT20.Text = "通知票ファイル名"
        Me.BT20.UseVisualStyleBackColor = True
        '
        'BT19
        '
        Me.BT19.Location = New System.Drawing.Point(13, 490)
        Me.BT19.Name = "BT19"
        Me.BT19.Size = New System.Drawing.Size(102, 23)
        Me.BT19.TabIndex = 5137
        Me.BT19.Text = "通知票ファイル名"
        Me.BT19.UseVisualStyleBackColor = True
        '
        'BT18
        '
        Me.BT18.Location = New System.Drawing.Point(13, 466)
        Me.BT18.Name = "BT18"
        Me.BT18.Size = New System.Drawing.Size(102, 23)
        Me.BT18.TabIndex = 5136
        Me.BT18.Text = "通知票ファイル名"
        Me.BT18.UseVisualStyleBackColor = True
        '
        'BT17
        '
        Me.BT17.Location = New System.Drawing.Point(13, 442)
        Me.BT17.Name = "BT17"
        Me.BT17.Size = New System.Drawing.Size(102, 23)
        Me.BT17.TabIndex = 5135
        Me.BT17.Text = "通知票ファイル名"
        Me.BT17.UseVisualStyleBackColor = True
        '
        'BT16
        '
        Me.BT16.Location = New System.Drawing.Point(13, 418)
        Me.BT16.Name = "BT16"
        Me.BT16.Size = New System.Drawing.Size(102, 23)
        Me.BT16.TabIndex = 5134
        Me.BT16.Text = "通知票ファイル名"
        Me.BT16.UseVisualStyleBackColor = True
        '
        'TB一覧クラス25
        '
        Me.TB一覧クラス25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス25.Location = New System.Drawing.Point(121, 636)
        Me.TB一覧クラス25.Name = "TB一覧クラス25"
        Me.TB一覧クラス25.ReadOnly = True
        Me.TB一覧クラス25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス25.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス25.TabIndex = 5158
        Me.TB一覧クラス25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス24
        '
        Me.TB一覧クラス24.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス24.Location = New System.Drawing.Point(121, 612)
        Me.TB一覧クラス24.Name = "TB一覧クラス24"
        Me.TB一覧クラス24.ReadOnly = True
        Me.TB一覧クラス24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス24.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス24.TabIndex = 5157
        Me.TB一覧クラス24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス23
        '
        Me.TB一覧クラス23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス23.Location = New System.Drawing.Point(121, 587)
        Me.TB一覧クラス23.Name = "TB一覧クラス23"
        Me.TB一覧クラス23.ReadOnly = True
        Me.TB一覧クラス23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス23.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス23.TabIndex = 5156
        Me.TB一覧クラス23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス22
        '
        Me.TB一覧クラス22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス22.Location = New System.Drawing.Point(121, 563)
        Me.TB一覧クラス22.Name = "TB一覧クラス22"
        Me.TB一覧クラス22.ReadOnly = True
        Me.TB一覧クラス22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス22.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス22.TabIndex = 5155
        Me.TB一覧クラス22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス21
        '
        Me.TB一覧クラス21.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス21.Location = New System.Drawing.Point(121, 539)
        Me.TB一覧クラス21.Name = "TB一覧クラス21"
        Me.TB一覧クラス21.ReadOnly = True
        Me.TB一覧クラス21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス21.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス21.TabIndex = 5154
        Me.TB一覧クラス21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス20
        '
        Me.TB一覧クラス20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス20.Location = New System.Drawing.Point(121, 515)
        Me.TB一覧クラス20.Name = "TB一覧クラス20"
        Me.TB一覧クラス20.ReadOnly = True
        Me.TB一覧クラス20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス20.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス20.TabIndex = 5153
        Me.TB一覧クラス20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス19
        '
        Me.TB一覧クラス19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス19.Location = New System.Drawing.Point(121, 491)
        Me.TB一覧クラス19.Name = "TB一覧クラス19"
        Me.TB一覧クラス19.ReadOnly = True
        Me.TB一覧クラス19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス19.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス19.TabIndex = 5152
        Me.TB一覧クラス19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス18
        '
        Me.TB一覧クラス18.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス18.Location = New System.Drawing.Point(121, 467)
        Me.TB一覧クラス18.Name = "TB一覧クラス18"
        Me.TB一覧クラス18.ReadOnly = True
        Me.TB一覧クラス18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス18.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス18.TabIndex = 5151
        Me.TB一覧クラス18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス17
        '
        Me.TB一覧クラス17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス17.Location = New System.Drawing.Point(121, 443)
        Me.TB一覧クラス17.Name = "TB一覧クラス17"
        Me.TB一覧クラス17.ReadOnly = True
        Me.TB一覧クラス17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス17.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス17.TabIndex = 5150
        Me.TB一覧クラス17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス16
        '
        Me.TB一覧クラス16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス16.Location = New System.Drawing.Point(121, 419)
        Me.TB一覧クラス16.Name = "TB一覧クラス16"
        Me.TB一覧クラス16.ReadOnly = True
        Me.TB一覧クラス16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス16.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス16.TabIndex = 5149
        Me.TB一覧クラス16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BT取消15
        '
        Me.BT取消15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消15.Location = New System.Drawing.Point(596, 393)
        Me.BT取消15.Name = "BT取消15"
        Me.BT取消15.Size = New System.Drawing.Size(74, 20)
        Me.BT取消15.TabIndex = 5129
        Me.BT取消15.Text = "←取消・削除"
        Me.BT取消15.UseVisualStyleBackColor = True
        '
        'BT取消14
        '
        Me.BT取消14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消14.Location = New System.Drawing.Point(596, 369)
        Me.BT取消14.Name = "BT取消14"
        Me.BT取消14.Size = New System.Drawing.Size(74, 20)
        Me.BT取消14.TabIndex = 5128
        Me.BT取消14.Text = "←取消・削除"
        Me.BT取消14.UseVisualStyleBackColor = True
        '
        'BT取消13
        '
        Me.BT取消13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消13.Location = New System.Drawing.Point(596, 345)
        Me.BT取消13.Name = "BT取消13"
        Me.BT取消13.Size = New System.Drawing.Size(74, 20)
        Me.BT取消13.TabIndex = 5127
        Me.BT取消13.Text = "←取消・削除"
        Me.BT取消13.UseVisualStyleBackColor = True
        '
        'BT取消12
        '
        Me.BT取消12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消12.Location = New System.Drawing.Point(596, 321)
        Me.BT取消12.Name = "BT取消12"
        Me.BT取消12.Size = New System.Drawing.Size(74, 20)
        Me.BT取消12.TabIndex = 5126
        Me.BT取消12.Text = "←取消・削除"
        Me.BT取消12.UseVisualStyleBackColor = True
        '
        'BT取消11
        '
        Me.BT取消11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消11.Location = New System.Drawing.Point(596, 297)
        Me.BT取消11.Name = "BT取消11"
        Me.BT取消11.Size = New System.Drawing.Size(74, 20)
        Me.BT取消11.TabIndex = 5125
        Me.BT取消11.Text = "←取消・削除"
        Me.BT取消11.UseVisualStyleBackColor = True
        '
        'BT15
        '
        Me.BT15.Location = New System.Drawing.Point(13, 394)
        Me.BT15.Name = "BT15"
        Me.BT15.Size = New System.Drawing.Size(102, 23)
        Me.BT15.TabIndex = 5099
        Me.BT15.Text = "通知票ファイル名"
        Me.BT15.UseVisualStyleBackColor = True
        '
        'BT14
        '
        Me.BT14.Location = New System.Drawing.Point(13, 370)
        Me.BT14.Name = "BT14"
        Me.BT14.Size = New System.Drawing.Size(102, 23)
        Me.BT14.TabIndex = 5098
        Me.BT14.Text = "通知票ファイル名"
        Me.BT14.UseVisualStyleBackColor = True
        '
        'BT13
        '
        Me.BT13.Location = New System.Drawing.Point(13, 346)
        Me.BT13.Name = "BT13"
        Me.BT13.Size = New System.Drawing.Size(102, 23)
        Me.BT13.TabIndex = 5097
        Me.BT13.Text = "通知票ファイル名"
        Me.BT13.UseVisualStyleBackColor = True
        '
        'BT12
        '
        Me.BT12.Location = New System.Drawing.Point(13, 322)
        Me.BT12.Name = "BT12"
        Me.BT12.Size = New System.Drawing.Size(102, 23)
        Me.BT12.TabIndex = 5096
        Me.BT12.Text = "通知票ファイル名"
        Me.BT12.UseVisualStyleBackColor = True
        '
        'BT11
        '
        Me.BT11.Location = New System.Drawing.Point(13, 298)
        Me.BT11.Name = "BT11"
        Me.BT11.Size = New System.Drawing.Size(102, 23)
        Me.BT11.TabIndex = 5095
        Me.BT11.Text = "通知票ファイル名"
        Me.BT11.UseVisualStyleBackColor = True
        '
        'TB一覧クラス15
        '
        Me.TB一覧クラス15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス15.Location = New System.Drawing.Point(121, 395)
        Me.TB一覧クラス15.Name = "TB一覧クラス15"
        Me.TB一覧クラス15.ReadOnly = True
        Me.TB一覧クラス15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス15.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス15.TabIndex = 5114
        Me.TB一覧クラス15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス14
        '
        Me.TB一覧クラス14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス14.Location = New System.Drawing.Point(121, 370)
        Me.TB一覧クラス14.Name = "TB一覧クラス14"
        Me.TB一覧クラス14.ReadOnly = True
        Me.TB一覧クラス14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス14.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス14.TabIndex = 5113
        Me.TB一覧クラス14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス13
        '
        Me.TB一覧クラス13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス13.Location = New System.Drawing.Point(121, 346)
        Me.TB一覧クラス13.Name = "TB一覧クラス13"
        Me.TB一覧クラス13.ReadOnly = True
        Me.TB一覧クラス13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス13.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス13.TabIndex = 5112
        Me.TB一覧クラス13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス12
        '
        Me.TB一覧クラス12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス12.Location = New System.Drawing.Point(121, 322)
        Me.TB一覧クラス12.Name = "TB一覧クラス12"
        Me.TB一覧クラス12.ReadOnly = True
        Me.TB一覧クラス12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス12.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス12.TabIndex = 5111
        Me.TB一覧クラス12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス11
        '
        Me.TB一覧クラス11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス11.Location = New System.Drawing.Point(121, 298)
        Me.TB一覧クラス11.Name = "TB一覧クラス11"
        Me.TB一覧クラス11.ReadOnly = True
        Me.TB一覧クラス11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス11.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス11.TabIndex = 5110
        Me.TB一覧クラス11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB該当者
        '
        Me.TB該当者.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB該当者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB該当者.Location = New System.Drawing.Point(818, 208)
        Me.TB該当者.Name = "TB該当者"
        Me.TB該当者.ReadOnly = True
        Me.TB該当者.Size = New System.Drawing.Size(45, 19)
        Me.TB該当者.TabIndex = 5084
        Me.TB該当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB該当者
        '
        Me.LB該当者.AutoSize = True
        Me.LB該当者.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LB該当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB該当者.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB該当者.Location = New System.Drawing.Point(760, 210)
        Me.LB該当者.Name = "LB該当者"
        Me.LB該当者.Size = New System.Drawing.Size(124, 15)
        Me.LB該当者.TabIndex = 5133
        Me.LB該当者.Text = "該当者　　　　　　　人"
        '
        'TB全人数
        '
        Me.TB全人数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB全人数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB全人数.Location = New System.Drawing.Point(818, 323)
        Me.TB全人数.Name = "TB全人数"
        Me.TB全人数.ReadOnly = True
        Me.TB全人数.Size = New System.Drawing.Size(45, 19)
        Me.TB全人数.TabIndex = 5130
        Me.TB全人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB全人数
        '
        Me.LB全人数.AutoSize = True
        Me.LB全人数.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LB全人数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB全人数.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB全人数.Location = New System.Drawing.Point(760, 325)
        Me.LB全人数.Name = "LB全人数"
        Me.LB全人数.Size = New System.Drawing.Size(124, 15)
        Me.LB全人数.TabIndex = 5132
        Me.LB全人数.Text = "全人数　　　　　　　人"
        '
        'BT取消10
        '
        Me.BT取消10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消10.Location = New System.Drawing.Point(596, 273)
        Me.BT取消10.Name = "BT取消10"
        Me.BT取消10.Size = New System.Drawing.Size(74, 20)
        Me.BT取消10.TabIndex = 5124
        Me.BT取消10.Text = "←取消・削除"
        Me.BT取消10.UseVisualStyleBackColor = True
        '
        'BT取消9
        '
        Me.BT取消9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消9.Location = New System.Drawing.Point(596, 250)
        Me.BT取消9.Name = "BT取消9"
        Me.BT取消9.Size = New System.Drawing.Size(74, 20)
        Me.BT取消9.TabIndex = 5123
        Me.BT取消9.Text = "←取消・削除"
        Me.BT取消9.UseVisualStyleBackColor = True
        '
        'BT取消8
        '
        Me.BT取消8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消8.Location = New System.Drawing.Point(596, 225)
        Me.BT取消8.Name = "BT取消8"
        Me.BT取消8.Size = New System.Drawing.Size(74, 20)
        Me.BT取消8.TabIndex = 5122
        Me.BT取消8.Text = "←取消・削除"
        Me.BT取消8.UseVisualStyleBackColor = True
        '
        'BT取消7
        '
        Me.BT取消7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消7.Location = New System.Drawing.Point(596, 201)
        Me.BT取消7.Name = "BT取消7"
        Me.BT取消7.Size = New System.Drawing.Size(74, 20)
        Me.BT取消7.TabIndex = 5121
        Me.BT取消7.Text = "←取消・削除"
        Me.BT取消7.UseVisualStyleBackColor = True
        '
        'BT取消6
        '
        Me.BT取消6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消6.Location = New System.Drawing.Point(596, 177)
        Me.BT取消6.Name = "BT取消6"
        Me.BT取消6.Size = New System.Drawing.Size(74, 20)
        Me.BT取消6.TabIndex = 5120
        Me.BT取消6.Text = "←取消・削除"
        Me.BT取消6.UseVisualStyleBackColor = True
        '
        'BT取消5
        '
        Me.BT取消5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消5.Location = New System.Drawing.Point(596, 153)
        Me.BT取消5.Name = "BT取消5"
        Me.BT取消5.Size = New System.Drawing.Size(74, 20)
        Me.BT取消5.TabIndex = 5119
        Me.BT取消5.Text = "←取消・削除"
        Me.BT取消5.UseVisualStyleBackColor = True
        '
        'BT取消4
        '
        Me.BT取消4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消4.Location = New System.Drawing.Point(596, 129)
        Me.BT取消4.Name = "BT取消4"
        Me.BT取消4.Size = New System.Drawing.Size(74, 20)
        Me.BT取消4.TabIndex = 5118
        Me.BT取消4.Text = "←取消・削除"
        Me.BT取消4.UseVisualStyleBackColor = True
        '
        'BT取消3
        '
        Me.BT取消3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消3.Location = New System.Drawing.Point(596, 105)
        Me.BT取消3.Name = "BT取消3"
        Me.BT取消3.Size = New System.Drawing.Size(74, 20)
        Me.BT取消3.TabIndex = 5117
        Me.BT取消3.Text = "←取消・削除"
        Me.BT取消3.UseVisualStyleBackColor = True
        '
        'BT取消2
        '
        Me.BT取消2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消2.Location = New System.Drawing.Point(596, 81)
        Me.BT取消2.Name = "BT取消2"
        Me.BT取消2.Size = New System.Drawing.Size(74, 20)
        Me.BT取消2.TabIndex = 5116
        Me.BT取消2.Text = "←取消・削除"
        Me.BT取消2.UseVisualStyleBackColor = True
        '
        'BT取消1
        '
        Me.BT取消1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消1.Location = New System.Drawing.Point(596, 57)
        Me.BT取消1.Name = "BT取消1"
        Me.BT取消1.Size = New System.Drawing.Size(74, 20)
        Me.BT取消1.TabIndex = 5115
        Me.BT取消1.Text = "←取消・削除"
        Me.BT取消1.UseVisualStyleBackColor = True
        '
        'LB注意
        '
        Me.LB注意.AutoSize = True
        Me.LB注意.BackColor = System.Drawing.Color.Gainsboro
        Me.LB注意.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB注意.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LB注意.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB注意.Location = New System.Drawing.Point(17, 22)
        Me.LB注意.Name = "LB注意"
        Me.LB注意.Size = New System.Drawing.Size(653, 15)
        Me.LB注意.TabIndex = 5131
        Me.LB注意.Text = "データを取込む通知票のファイル名を重複しないで指定して〔取込み開始〕をクリックしてください。"
        '
        'BT10
        '
        Me.BT10.Location = New System.Drawing.Point(13, 274)
        Me.BT10.Name = "BT10"
        Me.BT10.Size = New System.Drawing.Size(102, 23)
        Me.BT10.TabIndex = 5094
        Me.BT10.Text = "通知票ファイル名"
        Me.BT10.UseVisualStyleBackColor = True
        '
        'BT9
        '
        Me.BT9.Location = New System.Drawing.Point(13, 251)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(102, 23)
        Me.BT9.TabIndex = 5093
        Me.BT9.Text = "通知票ファイル名"
        Me.BT9.UseVisualStyleBackColor = True
        '
        'BT8
        '
        Me.BT8.Location = New System.Drawing.Point(13, 226)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(102, 23)
        Me.BT8.TabIndex = 5092
        Me.BT8.Text = "通知票ファイル名"
        Me.BT8.UseVisualStyleBackColor = True
        '
        'BT7
        '
        Me.BT7.Location = New System.Drawing.Point(13, 202)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(102, 23)
        Me.BT7.TabIndex = 5091
        Me.BT7.Text = "通知票ファイル名"
        Me.BT7.UseVisualStyleBackColor = True
        '
        'BT6
        '
        Me.BT6.Location = New System.Drawing.Point(13, 178)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(102, 23)
        Me.BT6.TabIndex = 5090
        Me.BT6.Text = "通知票ファイル名"
        Me.BT6.UseVisualStyleBackColor = True
        '
        'BT5
        '
        Me.BT5.Location = New System.Drawing.Point(13, 153)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(102, 23)
        Me.BT5.TabIndex = 5089
        Me.BT5.Text = "通知票ファイル名"
        Me.BT5.UseVisualStyleBackColor = True
        '
        'BT4
        '
        Me.BT4.Location = New System.Drawing.Point(13, 129)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(102, 23)
        Me.BT4.TabIndex = 5088
        Me.BT4.Text = "通知票ファイル名"
        Me.BT4.UseVisualStyleBackColor = True
        '
        'BT3
        '
        Me.BT3.Location = New System.Drawing.Point(13, 105)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(102, 23)
        Me.BT3.TabIndex = 5087
        Me.BT3.Text = "通知票ファイル名"
        Me.BT3.UseVisualStyleBackColor = True
        '
        'BT2
        '
        Me.BT2.Location = New System.Drawing.Point(13, 81)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(102, 23)
        Me.BT2.TabIndex = 5086
        Me.BT2.Text = "通知票ファイル名"
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT1
        '
        Me.BT1.Location = New System.Drawing.Point(13, 57)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(102, 23)
        Me.BT1.TabIndex = 5085
        Me.BT1.Text = "通知票ファイル名"
        Me.BT1.UseVisualStyleBackColor = True
        '
        'TB一覧クラス10
        '
        Me.TB一覧クラス10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス10.Location = New System.Drawing.Point(121, 275)
        Me.TB一覧クラス10.Name = "TB一覧クラス10"
        Me.TB一覧クラス10.ReadOnly = True
        Me.TB一覧クラス10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス10.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス10.TabIndex = 5109
        Me.TB一覧クラス10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス9
        '
        Me.TB一覧クラス9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス9.Location = New System.Drawing.Point(121, 251)
        Me.TB一覧クラス9.Name = "TB一覧クラス9"
        Me.TB一覧クラス9.ReadOnly = True
        Me.TB一覧クラス9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス9.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス9.TabIndex = 5108
        Me.TB一覧クラス9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス8
        '
        Me.TB一覧クラス8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス8.Location = New System.Drawing.Point(121, 226)
        Me.TB一覧クラス8.Name = "TB一覧クラス8"
        Me.TB一覧クラス8.ReadOnly = True
        Me.TB一覧クラス8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス8.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス8.TabIndex = 5107
        Me.TB一覧クラス8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス7
        '
        Me.TB一覧クラス7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス7.Location = New System.Drawing.Point(121, 202)
        Me.TB一覧クラス7.Name = "TB一覧クラス7"
        Me.TB一覧クラス7.ReadOnly = True
        Me.TB一覧クラス7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス7.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス7.TabIndex = 5106
        Me.TB一覧クラス7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス6
        '
        Me.TB一覧クラス6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス6.Location = New System.Drawing.Point(121, 178)
        Me.TB一覧クラス6.Name = "TB一覧クラス6"
        Me.TB一覧クラス6.ReadOnly = True
        Me.TB一覧クラス6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス6.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス6.TabIndex = 5105
        Me.TB一覧クラス6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス5
        '
        Me.TB一覧クラス5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス5.Location = New System.Drawing.Point(121, 154)
        Me.TB一覧クラス5.Name = "TB一覧クラス5"
        Me.TB一覧クラス5.ReadOnly = True
        Me.TB一覧クラス5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス5.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス5.TabIndex = 5104
        Me.TB一覧クラス5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス4
        '
        Me.TB一覧クラス4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス4.Location = New System.Drawing.Point(121, 130)
        Me.TB一覧クラス4.Name = "TB一覧クラス4"
        Me.TB一覧クラス4.ReadOnly = True
        Me.TB一覧クラス4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス4.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス4.TabIndex = 5103
        Me.TB一覧クラス4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス3
        '
        Me.TB一覧クラス3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス3.Location = New System.Drawing.Point(121, 106)
        Me.TB一覧クラス3.Name = "TB一覧クラス3"
        Me.TB一覧クラス3.ReadOnly = True
        Me.TB一覧クラス3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス3.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス3.TabIndex = 5102
        Me.TB一覧クラス3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス2
        '
        Me.TB一覧クラス2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス2.Location = New System.Drawing.Point(121, 82)
        Me.TB一覧クラス2.Name = "TB一覧クラス2"
        Me.TB一覧クラス2.ReadOnly = True
        Me.TB一覧クラス2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス2.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス2.TabIndex = 5101
        Me.TB一覧クラス2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス1
        '
        Me.TB一覧クラス1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス1.Location = New System.Drawing.Point(121, 58)
        Me.TB一覧クラス1.Name = "TB一覧クラス1"
        Me.TB一覧クラス1.ReadOnly = True
        Me.TB一覧クラス1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス1.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス1.TabIndex = 5100
        Me.TB一覧クラス1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '学級ﾌｧｲﾙ取込Panel
        '
        Me.学級ﾌｧｲﾙ取込Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.学級ﾌｧｲﾙ取込Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.取込中止BT)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.取込実行BT)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消15)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消14)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消13)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消12)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消11)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT15)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT14)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT13)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT12)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT11)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス15)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス14)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス13)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス12)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス11)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消10)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消9)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消8)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消7)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消6)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消5)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消4)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消3)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消2)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT取消1)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT10)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT9)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT8)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT7)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT6)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT5)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT4)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT3)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT2)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.BBTT1)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス10)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス9)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス8)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス7)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス6)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス5)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス4)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス3)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス2)
        Me.学級ﾌｧｲﾙ取込Panel.Controls.Add(Me.TTBB一覧クラス1)
        Me.学級ﾌｧｲﾙ取込Panel.Location = New System.Drawing.Point(81, 59)
        Me.学級ﾌｧｲﾙ取込Panel.Name = "学級ﾌｧｲﾙ取込Panel"
        Me.学級ﾌｧｲﾙ取込Panel.Size = New System.Drawing.Size(331, 412)
        Me.学級ﾌｧｲﾙ取込Panel.TabIndex = 5195
        '
        '取込中止BT
        '
        Me.取込中止BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.取込中止BT.Location = New System.Drawing.Point(206, 380)
        Me.取込中止BT.Name = "取込中止BT"
        Me.取込中止BT.Size = New System.Drawing.Size(58, 23)
        Me.取込中止BT.TabIndex = 5189
        Me.取込中止BT.Text = "中止"
        Me.取込中止BT.UseVisualStyleBackColor = True
        '
        '取込実行BT
        '
        Me.取込実行BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.取込実行BT.Location = New System.Drawing.Point(34, 380)
        Me.取込実行BT.Name = "取込実行BT"
        Me.取込実行BT.Size = New System.Drawing.Size(143, 23)
        Me.取込実行BT.TabIndex = 5188
        Me.取込実行BT.Text = "取込みの開始・実行"
        Me.取込実行BT.UseVisualStyleBackColor = True
        '
        'BBTT取消15
        '
        Me.BBTT取消15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消15.Location = New System.Drawing.Point(278, 353)
        Me.BBTT取消15.Name = "BBTT取消15"
        Me.BBTT取消15.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消15.TabIndex = 5122
        Me.BBTT取消15.Text = "←取消"
        Me.BBTT取消15.UseVisualStyleBackColor = True
        '
        'BBTT取消14
        '
        Me.BBTT取消14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消14.Location = New System.Drawing.Point(278, 329)
        Me.BBTT取消14.Name = "BBTT取消14"
        Me.BBTT取消14.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消14.TabIndex = 5121
        Me.BBTT取消14.Text = "←取消"
        Me.BBTT取消14.UseVisualStyleBackColor = True
        '
        'BBTT取消13
        '
        Me.BBTT取消13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消13.Location = New System.Drawing.Point(278, 305)
        Me.BBTT取消13.Name = "BBTT取消13"
        Me.BBTT取消13.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消13.TabIndex = 5120
        Me.BBTT取消13.Text = "←取消"
        Me.BBTT取消13.UseVisualStyleBackColor = True
        '
        'BBTT取消12
        '
        Me.BBTT取消12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消12.Location = New System.Drawing.Point(278, 281)
        Me.BBTT取消12.Name = "BBTT取消12"
        Me.BBTT取消12.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消12.TabIndex = 5119
        Me.BBTT取消12.Text = "←取消"
        Me.BBTT取消12.UseVisualStyleBackColor = True
        '
        'BBTT取消11
        '
        Me.BBTT取消11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消11.Location = New System.Drawing.Point(278, 257)
        Me.BBTT取消11.Name = "BBTT取消11"
        Me.BBTT取消11.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消11.TabIndex = 5118
        Me.BBTT取消11.Text = "←取消"
        Me.BBTT取消11.UseVisualStyleBackColor = True
        '
        'BBTT15
        '
        Me.BBTT15.Location = New System.Drawing.Point(10, 351)
        Me.BBTT15.Name = "BBTT15"
        Me.BBTT15.Size = New System.Drawing.Size(98, 23)
        Me.BBTT15.TabIndex = 5092
        Me.BBTT15.Text = "15ｸﾗｽ目のﾌｧｲﾙ"
        Me.BBTT15.UseVisualStyleBackColor = True
        '
        'BBTT14
        '
        Me.BBTT14.Location = New System.Drawing.Point(10, 327)
        Me.BBTT14.Name = "BBTT14"
        Me.BBTT14.Size = New System.Drawing.Size(98, 23)
        Me.BBTT14.TabIndex = 5091
        Me.BBTT14.Text = "14ｸﾗｽ目のﾌｧｲﾙ"
        Me.BBTT14.UseVisualStyleBackColor = True
        '
        'BBTT13
        '
        Me.BBTT13.Location = New System.Drawing.Point(10, 303)
        Me.BBTT13.Name = "BBTT13"
        Me.BBTT13.Size = New System.Drawing.Size(98, 23)
        Me.BBTT13.TabIndex = 5090
        Me.BBTT13.Text = "13ｸﾗｽ目のﾌｧｲﾙ"
        Me.BBTT13.UseVisualStyleBackColor = True
        '
        'BBTT12
        '
        Me.BBTT12.Location = New System.Drawing.Point(10, 279)
        Me.BBTT12.Name = "BBTT12"
        Me.BBTT12.Size = New System.Drawing.Size(98, 23)
        Me.BBTT12.TabIndex = 5089
        Me.BBTT12.Text = "12ｸﾗｽ目のﾌｧｲﾙ"
        Me.BBTT12.UseVisualStyleBackColor = True
        '
        'BBTT11
        '
        Me.BBTT11.Location = New System.Drawing.Point(10, 255)
        Me.BBTT11.Name = "BBTT11"
        Me.BBTT11.Size = New System.Drawing.Size(98, 23)
        Me.BBTT11.TabIndex = 5088
        Me.BBTT11.Text = "11ｸﾗｽ目のﾌｧｲﾙ"
        Me.BBTT11.UseVisualStyleBackColor = True
        '
        'TTBB一覧クラス15
        '
        Me.TTBB一覧クラス15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TTBB一覧クラス15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TTBB一覧クラス15.Location = New System.Drawing.Point(110, 353)
        Me.TTBB一覧クラス15.Name = "TTBB一覧クラス15"
        Me.TTBB一覧クラス15.ReadOnly = True
        Me.TTBB一覧クラス15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TTBB一覧クラス15.Size = New System.Drawing.Size(166, 19)
        Me.TTBB一覧クラス15.TabIndex = 5107
        '
        'TTBB一覧クラス14
        '
        Me.TTBB一覧クラス14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TTBB一覧クラス14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TTBB一覧クラス14.Location = New System.Drawing.Point(110, 329)
        Me.TTBB一覧クラス14.Name = "TTBB一覧クラス14"
        Me.TTBB一覧クラス14.ReadOnly = True
        Me.TTBB一覧クラス14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TTBB一覧クラス14.Size = New System.Drawing.Size(166, 19)
        Me.TTBB一覧クラス14.TabIndex = 5106
        '
        'TTBB一覧クラス13
        '
        Me.TTBB一覧クラス13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TTBB一覧クラス13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TTBB一覧クラス13.Location = New System.Drawing.Point(110, 305)
        Me.TTBB一覧クラス13.Name = "TTBB一覧クラス13"
        Me.TTBB一覧クラス13.ReadOnly = True
        Me.TTBB一覧クラス13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TTBB一覧クラス13.Size = New System.Drawing.Size(166, 19)
        Me.TTBB一覧クラス13.TabIndex = 5105
        '
        'TTBB一覧クラス12
        '
        Me.TTBB一覧クラス12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TTBB一覧クラス12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TTBB一覧クラス12.Location = New System.Drawing.Point(110, 281)
        Me.TTBB一覧クラス12.Name = "TTBB一覧クラス12"
        Me.TTBB一覧クラス12.ReadOnly = True
        Me.TTBB一覧クラス12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TTBB一覧クラス12.Size = New System.Drawing.Size(166, 19)
        Me.TTBB一覧クラス12.TabIndex = 5104
        '
        'TTBB一覧クラス11
        '
        Me.TTBB一覧クラス11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TTBB一覧クラス11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TTBB一覧クラス11.Location = New System.Drawing.Point(110, 257)
        Me.TTBB一覧クラス11.Name = "TTBB一覧クラス11"
        Me.TTBB一覧クラス11.ReadOnly = True
        Me.TTBB一覧クラス11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TTBB一覧クラス11.Size = New System.Drawing.Size(166, 19)
        Me.TTBB一覧クラス11.TabIndex = 5103
        '
        'BBTT取消10
        '
        Me.BBTT取消10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消10.Location = New System.Drawing.Point(278, 233)
        Me.BBTT取消10.Name = "BBTT取消10"
        Me.BBTT取消10.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消10.TabIndex = 5117
        Me.BBTT取消10.Text = "←取消"
        Me.BBTT取消10.UseVisualStyleBackColor = True
        '
        'BBTT取消9
        '
        Me.BBTT取消9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消9.Location = New System.Drawing.Point(278, 209)
        Me.BBTT取消9.Name = "BBTT取消9"
        Me.BBTT取消9.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消9.TabIndex = 5116
        Me.BBTT取消9.Text = "←取消"
        Me.BBTT取消9.UseVisualStyleBackColor = True
        '
        'BBTT取消8
        '
        Me.BBTT取消8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消8.Location = New System.Drawing.Point(278, 185)
        Me.BBTT取消8.Name = "BBTT取消8"
        Me.BBTT取消8.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消8.TabIndex = 5115
        Me.BBTT取消8.Text = "←取消"
        Me.BBTT取消8.UseVisualStyleBackColor = True
        '
        'BBTT取消7
        '
        Me.BBTT取消7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消7.Location = New System.Drawing.Point(278, 161)
        Me.BBTT取消7.Name = "BBTT取消7"
        Me.BBTT取消7.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消7.TabIndex = 5114
        Me.BBTT取消7.Text = "←取消"
        Me.BBTT取消7.UseVisualStyleBackColor = True
        '
        'BBTT取消6
        '
        Me.BBTT取消6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BBTT取消6.Location = New System.Drawing.Point(278, 137)
        Me.BBTT取消6.Name = "BBTT取消6"
        Me.BBTT取消6.Size = New System.Drawing.Size(47, 20)
        Me.BBTT取消6.TabIndex = 5113
        Me.BBTT取消6.Text = "←取消"
        Me.BBTT取消6.UseVisualStyleBackColor = True
        '
        'BBTT取消5
        '
        Me.BBTT取消5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
