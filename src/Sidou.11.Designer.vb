Partial Class Sidou
    Inherits System.Windows.Forms.Form

    '開発時に必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Tab取込.Controls.Add(Me.TB一覧クラス9)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス8)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス7)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス6)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス5)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス4)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス3)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス2)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス1)
        Me.Tab取込.Location = New System.Drawing.Point(4, 24)
        Me.Tab取込.Name = "Tab取込"
        Me.Tab取込.Size = New System.Drawing.Size(928, 566)
        Me.Tab取込.TabIndex = 14
        Me.Tab取込.Text = "★データ取込★"
        Me.Tab取込.UseVisualStyleBackColor = True
        '
        'TBN41
        '
        Me.TBN41.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN41.Location = New System.Drawing.Point(542, 1020)
        Me.TBN41.Name = "TBN41"
        Me.TBN41.ReadOnly = True
        Me.TBN41.Size = New System.Drawing.Size(44, 19)
        Me.TBN41.TabIndex = 5269
        Me.TBN41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN45
        '
        Me.TBN45.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN45.Location = New System.Drawing.Point(542, 1117)
        Me.TBN45.Name = "TBN45"
        Me.TBN45.ReadOnly = True
        Me.TBN45.Size = New System.Drawing.Size(44, 19)
        Me.TBN45.TabIndex = 5268
        Me.TBN45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN44
        '
        Me.TBN44.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN44.Location = New System.Drawing.Point(542, 1092)
        Me.TBN44.Name = "TBN44"
        Me.TBN44.ReadOnly = True
        Me.TBN44.Size = New System.Drawing.Size(44, 19)
        Me.TBN44.TabIndex = 5267
        Me.TBN44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN43
        '
        Me.TBN43.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN43.Location = New System.Drawing.Point(542, 1068)
        Me.TBN43.Name = "TBN43"
        Me.TBN43.ReadOnly = True
        Me.TBN43.Size = New System.Drawing.Size(44, 19)
        Me.TBN43.TabIndex = 5266
        Me.TBN43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN42
        '
        Me.TBN42.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN42.Location = New System.Drawing.Point(542, 1044)
        Me.TBN42.Name = "TBN42"
        Me.TBN42.ReadOnly = True
        Me.TBN42.Size = New System.Drawing.Size(44, 19)
        Me.TBN42.TabIndex = 5265
        Me.TBN42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN40
        '
        Me.TBN40.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN40.Location = New System.Drawing.Point(542, 997)
        Me.TBN40.Name = "TBN40"
        Me.TBN40.ReadOnly = True
        Me.TBN40.Size = New System.Drawing.Size(44, 19)
        Me.TBN40.TabIndex = 5264
        Me.TBN40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN39
        '
        Me.TBN39.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN39.Location = New System.Drawing.Point(542, 973)
        Me.TBN39.Name = "TBN39"
        Me.TBN39.ReadOnly = True
        Me.TBN39.Size = New System.Drawing.Size(44, 19)
        Me.TBN39.TabIndex = 5263
        Me.TBN39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN38
        '
        Me.TBN38.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN38.Location = New System.Drawing.Point(542, 948)
        Me.TBN38.Name = "TBN38"
        Me.TBN38.ReadOnly = True
        Me.TBN38.Size = New System.Drawing.Size(44, 19)
        Me.TBN38.TabIndex = 5262
        Me.TBN38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN37
        '
        Me.TBN37.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN37.Location = New System.Drawing.Point(542, 924)
        Me.TBN37.Name = "TBN37"
        Me.TBN37.ReadOnly = True
        Me.TBN37.Size = New System.Drawing.Size(44, 19)
        Me.TBN37.TabIndex = 5261
        Me.TBN37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN36
        '
        Me.TBN36.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN36.Location = New System.Drawing.Point(542, 900)
        Me.TBN36.Name = "TBN36"
        Me.TBN36.ReadOnly = True
        Me.TBN36.Size = New System.Drawing.Size(44, 19)
        Me.TBN36.TabIndex = 5260
        Me.TBN36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN35
        '
        Me.TBN35.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN35.Location = New System.Drawing.Point(542, 876)
        Me.TBN35.Name = "TBN35"
        Me.TBN35.ReadOnly = True
        Me.TBN35.Size = New System.Drawing.Size(44, 19)
        Me.TBN35.TabIndex = 5259
        Me.TBN35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN34
        '
        Me.TBN34.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN34.Location = New System.Drawing.Point(542, 852)
        Me.TBN34.Name = "TBN34"
        Me.TBN34.ReadOnly = True
        Me.TBN34.Size = New System.Drawing.Size(44, 19)
        Me.TBN34.TabIndex = 5258
        Me.TBN34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN33
        '
        Me.TBN33.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN33.Location = New System.Drawing.Point(542, 828)
        Me.TBN33.Name = "TBN33"
        Me.TBN33.ReadOnly = True
        Me.TBN33.Size = New System.Drawing.Size(44, 19)
        Me.TBN33.TabIndex = 5257
        Me.TBN33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN32
        '
        Me.TBN32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN32.Location = New System.Drawing.Point(542, 804)
        Me.TBN32.Name = "TBN32"
        Me.TBN32.ReadOnly = True
        Me.TBN32.Size = New System.Drawing.Size(44, 19)
        Me.TBN32.TabIndex = 5256
        Me.TBN32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN31
        '
        Me.TBN31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN31.Location = New System.Drawing.Point(542, 780)
        Me.TBN31.Name = "TBN31"
        Me.TBN31.ReadOnly = True
        Me.TBN31.Size = New System.Drawing.Size(44, 19)
        Me.TBN31.TabIndex = 5255
        Me.TBN31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN30
        '
        Me.TBN30.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN30.Location = New System.Drawing.Point(542, 756)
        Me.TBN30.Name = "TBN30"
        Me.TBN30.ReadOnly = True
        Me.TBN30.Size = New System.Drawing.Size(44, 19)
        Me.TBN30.TabIndex = 5254
        Me.TBN30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN29
        '
        Me.TBN29.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN29.Location = New System.Drawing.Point(542, 732)
        Me.TBN29.Name = "TBN29"
        Me.TBN29.ReadOnly = True
        Me.TBN29.Size = New System.Drawing.Size(44, 19)
        Me.TBN29.TabIndex = 5253
        Me.TBN29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN28
        '
        Me.TBN28.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN28.Location = New System.Drawing.Point(542, 707)
        Me.TBN28.Name = "TBN28"
        Me.TBN28.ReadOnly = True
        Me.TBN28.Size = New System.Drawing.Size(44, 19)
        Me.TBN28.TabIndex = 5252
        Me.TBN28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN27
        '
        Me.TBN27.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN27.Location = New System.Drawing.Point(542, 683)
        Me.TBN27.Name = "TBN27"
        Me.TBN27.ReadOnly = True
        Me.TBN27.Size = New System.Drawing.Size(44, 19)
        Me.TBN27.TabIndex = 5251
        Me.TBN27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN26
        '
        Me.TBN26.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN26.Location = New System.Drawing.Point(542, 659)
        Me.TBN26.Name = "TBN26"
        Me.TBN26.ReadOnly = True
        Me.TBN26.Size = New System.Drawing.Size(44, 19)
        Me.TBN26.TabIndex = 5250
        Me.TBN26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN25
        '
        Me.TBN25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN25.Location = New System.Drawing.Point(542, 636)
        Me.TBN25.Name = "TBN25"
        Me.TBN25.ReadOnly = True
        Me.TBN25.Size = New System.Drawing.Size(44, 19)
        Me.TBN25.TabIndex = 5249
        Me.TBN25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN24
        '
        Me.TBN24.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN24.Location = New System.Drawing.Point(542, 612)
        Me.TBN24.Name = "TBN24"
        Me.TBN24.ReadOnly = True
        Me.TBN24.Size = New System.Drawing.Size(44, 19)
        Me.TBN24.TabIndex = 5248
        Me.TBN24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN23
        '
        Me.TBN23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN23.Location = New System.Drawing.Point(542, 587)
        Me.TBN23.Name = "TBN23"
        Me.TBN23.ReadOnly = True
        Me.TBN23.Size = New System.Drawing.Size(44, 19)
        Me.TBN23.TabIndex = 5247
        Me.TBN23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN21
        '
        Me.TBN21.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN21.Location = New System.Drawing.Point(542, 538)
        Me.TBN21.Name = "TBN21"
        Me.TBN21.ReadOnly = True
        Me.TBN21.Size = New System.Drawing.Size(44, 19)
        Me.TBN21.TabIndex = 5246
        Me.TBN21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN20
        '
        Me.TBN20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN20.Location = New System.Drawing.Point(542, 515)
        Me.TBN20.Name = "TBN20"
        Me.TBN20.ReadOnly = True
        Me.TBN20.Size = New System.Drawing.Size(44, 19)
        Me.TBN20.TabIndex = 5245
        Me.TBN20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN22
        '
        Me.TBN22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN22.Location = New System.Drawing.Point(542, 563)
        Me.TBN22.Name = "TBN22"
        Me.TBN22.ReadOnly = True
        Me.TBN22.Size = New System.Drawing.Size(44, 19)
        Me.TBN22.TabIndex = 5244
        Me.TBN22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN19
        '
        Me.TBN19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN19.Location = New System.Drawing.Point(542, 491)
        Me.TBN19.Name = "TBN19"
        Me.TBN19.ReadOnly = True
        Me.TBN19.Size = New System.Drawing.Size(44, 19)
        Me.TBN19.TabIndex = 5243
        Me.TBN19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN18
        '
        Me.TBN18.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN18.Location = New System.Drawing.Point(542, 468)
        Me.TBN18.Name = "TBN18"
        Me.TBN18.ReadOnly = True
        Me.TBN18.Size = New System.Drawing.Size(44, 19)
        Me.TBN18.TabIndex = 5242
        Me.TBN18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN17
        '
        Me.TBN17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN17.Location = New System.Drawing.Point(542, 443)
        Me.TBN17.Name = "TBN17"
        Me.TBN17.ReadOnly = True
        Me.TBN17.Size = New System.Drawing.Size(44, 19)
        Me.TBN17.TabIndex = 5241
        Me.TBN17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN16
        '
        Me.TBN16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN16.Location = New System.Drawing.Point(542, 419)
        Me.TBN16.Name = "TBN16"
        Me.TBN16.ReadOnly = True
        Me.TBN16.Size = New System.Drawing.Size(44, 19)
        Me.TBN16.TabIndex = 5240
        Me.TBN16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN15
        '
        Me.TBN15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN15.Location = New System.Drawing.Point(542, 395)
        Me.TBN15.Name = "TBN15"
        Me.TBN15.ReadOnly = True
        Me.TBN15.Size = New System.Drawing.Size(44, 19)
        Me.TBN15.TabIndex = 5239
        Me.TBN15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN14
        '
        Me.TBN14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN14.Location = New System.Drawing.Point(542, 370)
        Me.TBN14.Name = "TBN14"
        Me.TBN14.ReadOnly = True
        Me.TBN14.Size = New System.Drawing.Size(44, 19)
        Me.TBN14.TabIndex = 5238
        Me.TBN14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN13
        '
        Me.TBN13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN13.Location = New System.Drawing.Point(542, 346)
        Me.TBN13.Name = "TBN13"
        Me.TBN13.ReadOnly = True
        Me.TBN13.Size = New System.Drawing.Size(44, 19)
        Me.TBN13.TabIndex = 5237
        Me.TBN13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN12
        '
        Me.TBN12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN12.Location = New System.Drawing.Point(542, 322)
        Me.TBN12.Name = "TBN12"
        Me.TBN12.ReadOnly = True
        Me.TBN12.Size = New System.Drawing.Size(44, 19)
        Me.TBN12.TabIndex = 5236
        Me.TBN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN11
        '
        Me.TBN11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN11.Location = New System.Drawing.Point(542, 298)
        Me.TBN11.Name = "TBN11"
        Me.TBN11.ReadOnly = True
        Me.TBN11.Size = New System.Drawing.Size(44, 19)
        Me.TBN11.TabIndex = 5235
        Me.TBN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN10
        '
        Me.TBN10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN10.Location = New System.Drawing.Point(542, 275)
        Me.TBN10.Name = "TBN10"
        Me.TBN10.ReadOnly = True
        Me.TBN10.Size = New System.Drawing.Size(44, 19)
        Me.TBN10.TabIndex = 5234
        Me.TBN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN9
        '
        Me.TBN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN9.Location = New System.Drawing.Point(542, 251)
        Me.TBN9.Name = "TBN9"
        Me.TBN9.ReadOnly = True
        Me.TBN9.Size = New System.Drawing.Size(44, 19)
        Me.TBN9.TabIndex = 5233
        Me.TBN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN8
        '
        Me.TBN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN8.Location = New System.Drawing.Point(542, 226)
        Me.TBN8.Name = "TBN8"
        Me.TBN8.ReadOnly = True
        Me.TBN8.Size = New System.Drawing.Size(44, 19)
        Me.TBN8.TabIndex = 5232
        Me.TBN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN7
        '
        Me.TBN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN7.Location = New System.Drawing.Point(542, 202)
        Me.TBN7.Name = "TBN7"
        Me.TBN7.ReadOnly = True
        Me.TBN7.Size = New System.Drawing.Size(44, 19)
        Me.TBN7.TabIndex = 5231
        Me.TBN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN6
        '
        Me.TBN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN6.Location = New System.Drawing.Point(542, 178)
        Me.TBN6.Name = "TBN6"
        Me.TBN6.ReadOnly = True
        Me.TBN6.Size = New System.Drawing.Size(44, 19)
        Me.TBN6.TabIndex = 5230
        Me.TBN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN5
        '
        Me.TBN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN5.Location = New System.Drawing.Point(542, 154)
        Me.TBN5.Name = "TBN5"
        Me.TBN5.ReadOnly = True
        Me.TBN5.Size = New System.Drawing.Size(44, 19)
        Me.TBN5.TabIndex = 5229
        Me.TBN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN4
        '
        Me.TBN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN4.Location = New System.Drawing.Point(542, 130)
        Me.TBN4.Name = "TBN4"
        Me.TBN4.ReadOnly = True
        Me.TBN4.Size = New System.Drawing.Size(44, 19)
        Me.TBN4.TabIndex = 5228
        Me.TBN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN3
        '
        Me.TBN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN3.Location = New System.Drawing.Point(542, 106)
        Me.TBN3.Name = "TBN3"
        Me.TBN3.ReadOnly = True
        Me.TBN3.Size = New System.Drawing.Size(44, 19)
        Me.TBN3.TabIndex = 5227
        Me.TBN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN2
        '
        Me.TBN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN2.Location = New System.Drawing.Point(542, 82)
        Me.TBN2.Name = "TBN2"
        Me.TBN2.ReadOnly = True
        Me.TBN2.Size = New System.Drawing.Size(44, 19)
        Me.TBN2.TabIndex = 5226
        Me.TBN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN1
        '
        Me.TBN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN1.Location = New System.Drawing.Point(542, 58)
        Me.TBN1.Name = "TBN1"
        Me.TBN1.ReadOnly = True
        Me.TBN1.Size = New System.Drawing.Size(44, 19)
        Me.TBN1.TabIndex = 5225
        Me.TBN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '取込開始BT
        '
        Me.取込開始BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.取込開始BT.Location = New System.Drawing.Point(760, 71)
        Me.取込開始BT.Name = "取込開始BT"
        Me.取込開始BT.Size = New System.Drawing.Size(102, 46)
        Me.取込開始BT.TabIndex = 5224
        Me.取込開始BT.Text = "取込み開始"
        Me.取込開始BT.UseVisualStyleBackColor = True
        Me.取込開始BT.Visible = False
        '
        'BT取消45
        '
        Me.BT取消45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消45.Location = New System.Drawing.Point(596, 1115)
        Me.BT取消45.Name = "BT取消45"
        Me.BT取消45.Size = New System.Drawing.Size(74, 20)
        Me.BT取消45.TabIndex = 5223
        Me.BT取消45.Text = "←取消・削除"
        Me.BT取消45.UseVisualStyleBackColor = True
        '
        'BT取消44
        '
        Me.BT取消44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消44.Location = New System.Drawing.Point(596, 1091)
        Me.BT取消44.Name = "BT取消44"
        Me.BT取消44.Size = New System.Drawing.Size(74, 20)
        Me.BT取消44.TabIndex = 5222
        Me.BT取消44.Text = "←取消・削除"
        Me.BT取消44.UseVisualStyleBackColor = True
        '
        'BT取消43
        '
        Me.BT取消43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消43.Location = New System.Drawing.Point(596, 1067)
        Me.BT取消43.Name = "BT取消43"
        Me.BT取消43.Size = New System.Drawing.Size(74, 20)
        Me.BT取消43.TabIndex = 5221
        Me.BT取消43.Text = "←取消・削除"
        Me.BT取消43.UseVisualStyleBackColor = True
        '
        'BT取消42
        '
        Me.BT取消42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消42.Location = New System.Drawing.Point(596, 1043)
        Me.BT取消42.Name = "BT取消42"
        Me.BT取消42.Size = New System.Drawing.Size(74, 20)
        Me.BT取消42.TabIndex = 5220
        Me.BT取消42.Text = "←取消・削除"
        Me.BT取消42.UseVisualStyleBackColor = True
        '
        'BT取消41
        '
        Me.BT取消41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消41.Location = New System.Drawing.Point(596, 1019)
        Me.BT取消41.Name = "BT取消41"
        Me.BT取消41.Size = New System.Drawing.Size(74, 20)
        Me.BT取消41.TabIndex = 5219
        Me.BT取消41.Text = "←取消・削除"
        Me.BT取消41.UseVisualStyleBackColor = True
        '
        'BT45
        '
        Me.BT45.Location = New System.Drawing.Point(13, 1116)
        Me.BT45.Name = "BT45"
        Me.BT45.Size = New System.Drawing.Size(102, 23)
        Me.BT45.TabIndex = 5193
        Me.BT45.Text = "通知票ファイル名"
        Me.BT45.UseVisualStyleBackColor = True
        '
        'BT44
        '
        Me.BT44.Location = New System.Drawing.Point(13, 1092)
        Me.BT44.Name = "BT44"
        Me.BT44.Size = New System.Drawing.Size(102, 23)
        Me.BT44.TabIndex = 5192
        Me.BT44.Text = "通知票ファイル名"
        Me.BT44.UseVisualStyleBackColor = True
        '
        'BT43
        '
        Me.BT43.Location = New System.Drawing.Point(13, 1068)
        Me.BT43.Name = "BT43"
        Me.BT43.Size = New System.Drawing.Size(102, 23)
        Me.BT43.TabIndex = 5191
        Me.BT43.Text = "通知票ファイル名"
        Me.BT43.UseVisualStyleBackColor = True
        '
        'BT42
        '
        Me.BT42.Location = New System.Drawing.Point(13, 1044)
        Me.BT42.Name = "BT42"
        Me.BT42.Size = New System.Drawing.Size(102, 23)
        Me.BT42.TabIndex = 5190
        Me.BT42.Text = "通知票ファイル名"
        Me.BT42.UseVisualStyleBackColor = True
        '
        'BT41
        '
        Me.BT41.Location = New System.Drawing.Point(13, 1020)
        Me.BT41.Name = "BT41"
        Me.BT41.Size = New System.Drawing.Size(102, 23)
        Me.BT41.TabIndex = 5189
        Me.BT41.Text = "通知票ファイル名"
        Me.BT41.UseVisualStyleBackColor = True
        '
        'TB一覧クラス45
        '
        Me.TB一覧クラス45.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス45.Location = New System.Drawing.Point(121, 1117)
        Me.TB一覧クラス45.Name = "TB一覧クラス45"
        Me.TB一覧クラス45.ReadOnly = True
        Me.TB一覧クラス45.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス45.TabIndex = 5208
        Me.TB一覧クラス45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス44
        '
        Me.TB一覧クラス44.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス44.Location = New System.Drawing.Point(121, 1092)
        Me.TB一覧クラス44.Name = "TB一覧クラス44"
        Me.TB一覧クラス44.ReadOnly = True
        Me.TB一覧クラス44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス44.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス44.TabIndex = 5207
        Me.TB一覧クラス44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス43
        '
        Me.TB一覧クラス43.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス43.Location = New System.Drawing.Point(121, 1068)
        Me.TB一覧クラス43.Name = "TB一覧クラス43"
        Me.TB一覧クラス43.ReadOnly = True
        Me.TB一覧クラス43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス43.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス43.TabIndex = 5206
        Me.TB一覧クラス43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス42
        '
        Me.TB一覧クラス42.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス42.Location = New System.Drawing.Point(121, 1044)
        Me.TB一覧クラス42.Name = "TB一覧クラス42"
        Me.TB一覧クラス42.ReadOnly = True
        Me.TB一覧クラス42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス42.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス42.TabIndex = 5205
        Me.TB一覧クラス42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス41
        '
        Me.TB一覧クラス41.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス41.Location = New System.Drawing.Point(121, 1020)
        Me.TB一覧クラス41.Name = "TB一覧クラス41"
        Me.TB一覧クラス41.ReadOnly = True
        Me.TB一覧クラス41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス41.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス41.TabIndex = 5204
        Me.TB一覧クラス41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BT取消40
        '
        Me.BT取消40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消40.Location = New System.Drawing.Point(596, 995)
        Me.BT取消40.Name = "BT取消40"
        Me.BT取消40.Size = New System.Drawing.Size(74, 20)
        Me.BT取消40.TabIndex = 5218
        Me.BT取消40.Text = "←取消・削除"
        Me.BT取消40.UseVisualStyleBackColor = True
        '
        'BT取消39
        '
        Me.BT取消39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消39.Location = New System.Drawing.Point(596, 972)
        Me.BT取消39.Name = "BT取消39"
        Me.BT取消39.Size = New System.Drawing.Size(74, 20)
        Me.BT取消39.TabIndex = 5217
        Me.BT取消39.Text = "←取消・削除"
        Me.BT取消39.UseVisualStyleBackColor = True
        '
        'BT取消38
        '
        Me.BT取消38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消38.Location = New System.Drawing.Point(596, 947)
        Me.BT取消38.Name = "BT取消38"
        Me.BT取消38.Size = New System.Drawing.Size(74, 20)
        Me.BT取消38.TabIndex = 5216
        Me.BT取消38.Text = "←取消・削除"
        Me.BT取消38.UseVisualStyleBackColor = True
        '
        'BT取消37
        '
        Me.BT取消37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消37.Location = New System.Drawing.Point(596, 923)
        Me.BT取消37.Name = "BT取消37"
        Me.BT取消37.Size = New System.Drawing.Size(74, 20)
        Me.BT取消37.TabIndex = 5215
        Me.BT取消37.Text = "←取消・削除"
        Me.BT取消37.UseVisualStyleBackColor = True
        '
        'BT取消36
        '
        Me.BT取消36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消36.Location = New System.Drawing.Point(596, 899)
        Me.BT取消36.Name = "BT取消36"
        Me.BT取消36.Size = New System.Drawing.Size(74, 20)
        Me.BT取消36.TabIndex = 5214
        Me.BT取消36.Text = "←取消・削除"
        Me.BT取消36.UseVisualStyleBackColor = True
        '
        'BT取消35
        '
        Me.BT取消35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消35.Location = New System.Drawing.Point(596, 875)
        Me.BT取消35.Name = "BT取消35"
        Me.BT取消35.Size = New System.Drawing.Size(74, 20)
        Me.BT取消35.TabIndex = 5213
        Me.BT取消35.Text = "←取消・削除"
        Me.BT取消35.UseVisualStyleBackColor = True
        '
        'BT取消34
        '
        Me.BT取消34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消34.Location = New System.Drawing.Point(596, 851)
        Me.BT取消34.Name = "BT取消34"
        Me.BT取消34.Size = New System.Drawing.Size(74, 20)
        Me.BT取消34.TabIndex = 5212
        Me.BT取消34.Text = "←取消・削除"
        Me.BT取消34.UseVisualStyleBackColor = True
        '
        'BT取消33
        '
        Me.BT取消33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消33.Location = New System.Drawing.Point(596, 827)
        Me.BT取消33.Name = "BT取消33"
        Me.BT取消33.Size = New System.Drawing.Size(74, 20)
        Me.BT取消33.TabIndex = 5211
        Me.BT取消33.Text = "←取消・削除"
        Me.BT取消33.UseVisualStyleBackColor = True
        '
        'BT取消32
        '
        Me.BT取消32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消32.Location = New System.Drawing.Point(596, 803)
        Me.BT取消32.Name = "BT取消32"
        Me.BT取消32.Size = New System.Drawing.Size(74, 20)
        Me.BT取消32.TabIndex = 5210
        Me.BT取消32.Text = "←取消・削除"
        Me.BT取消32.UseVisualStyleBackColor = True
        '
        'BT取消31
        '
        Me.BT取消31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消31.Location = New System.Drawing.Point(596, 779)
        Me.BT取消31.Name = "BT取消31"
        Me.BT取消31.Size = New System.Drawing.Size(74, 20)
        Me.BT取消31.TabIndex = 5209
        Me.BT取消31.Text = "←取消・削除"
        Me.BT取消31.UseVisualStyleBackColor = True
        '
        'BT40
        '
        Me.BT40.Location = New System.Drawing.Point(13, 996)
        Me.BT40.Name = "BT40"
        Me.BT40.Size = New System.Drawing.Size(102, 23)
        Me.BT40.TabIndex = 5188
        Me.BT40.Text = "通知票ファイル名"
        Me.BT40.UseVisualStyleBackColor = True
        '
        'BT39
        '
        Me.BT39.Location = New System.Drawing.Point(13, 973)
        Me.BT39.Name = "BT39"
        Me.BT39.Size = New System.Drawing.Size(102, 23)
        Me.BT39.TabIndex = 5187
        Me.BT39.Text = "通知票ファイル名"
        Me.BT39.UseVisualStyleBackColor = True
        '
        'BT38
        '
        Me.BT38.Location = New System.Drawing.Point(13, 948)
        Me.BT38.Name = "BT38"
        Me.BT38.Size = New System.Drawing.Size(102, 23)
        Me.BT38.TabIndex = 5186
        Me.BT38.Text = "通知票ファイル名"
        Me.BT38.UseVisualStyleBackColor = True
        '
        'BT37
        '
        Me.BT37.Location = New System.Drawing.Point(13, 924)
        Me.BT37.Name = "BT37"
        Me.BT37.Size = New System.Drawing.Size(102, 23)
        Me.BT37.TabIndex = 5185
        Me.BT37.Text = "通知票ファイル名"
        Me.BT37.UseVisualStyleBackColor = True
        '
        'BT36
        '
        Me.BT36.Location = New System.Drawing.Point(13, 900)
        Me.BT36.Name = "BT36"
        Me.BT36.Size = New System.Drawing.Size(102, 23)
        Me.BT36.TabIndex = 5184
        Me.BT36.Text = "通知票ファイル名"
        Me.BT36.UseVisualStyleBackColor = True
        '
        'BT35
        '
        Me.BT35.Location = New System.Drawing.Point(13, 875)
        Me.BT35.Name = "BT35"
        Me.BT35.Size = New System.Drawing.Size(102, 23)
        Me.BT35.TabIndex = 5183
        Me.BT35.Text = "通知票ファイル名"
        Me.BT35.UseVisualStyleBackColor = True
        '
        'BT34
        '
        Me.BT34.Location = New System.Drawing.Point(13, 851)
        Me.BT34.Name = "BT34"
        Me.BT34.Size = New System.Drawing.Size(102, 23)
        Me.BT34.TabIndex = 5182
        Me.BT34.Text = "通知票ファイル名"
        Me.BT34.UseVisualStyleBackColor = True
        '
        'BT33
        '
        Me.BT33.Location = New System.Drawing.Point(13, 827)
        Me.BT33.Name = "BT33"
        Me.BT33.Size = New System.Drawing.Size(102, 23)
        Me.BT33.TabIndex = 5181
        Me.BT33.Text = "通知票ファイル名"
        Me.BT33.UseVisualStyleBackColor = True
        '
        'BT32
        '
        Me.BT32.Location = New System.Drawing.Point(13, 803)
        Me.BT32.Name = "BT32"
        Me.BT32.Size = New System.Drawing.Size(102, 23)
        Me.BT32.TabIndex = 5180
        Me.BT32.Text = "通知票ファイル名"
        Me.BT32.UseVisualStyleBackColor = True
        '
        'BT31
        '
        Me.BT31.Location = New System.Drawing.Point(13, 779)
        Me.BT31.Name = "BT31"
        Me.BT31.Size = New System.Drawing.Size(102, 23)
        Me.BT31.TabIndex = 5179
        Me.BT31.Text = "通知票ファイル名"
        Me.BT31.UseVisualStyleBackColor = True
        '
        'TB一覧クラス40
        '
        Me.TB一覧クラス40.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス40.Location = New System.Drawing.Point(121, 997)
        Me.TB一覧クラス40.Name = "TB一覧クラス40"
        Me.TB一覧クラス40.ReadOnly = True
        Me.TB一覧クラス40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス40.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス40.TabIndex = 5203
        Me.TB一覧クラス40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス39
        '
        Me.TB一覧クラス39.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス39.Location = New System.Drawing.Point(121, 973)
        Me.TB一覧クラス39.Name = "TB一覧クラス39"
        Me.TB一覧クラス39.ReadOnly = True
        Me.TB一覧クラス39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス39.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス39.TabIndex = 5202
        Me.TB一覧クラス39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス38
        '
        Me.TB一覧クラス38.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス38.Location = New System.Drawing.Point(121, 948)
        Me.TB一覧クラス38.Name = "TB一覧クラス38"
        Me.TB一覧クラス38.ReadOnly = True
        Me.TB一覧クラス38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス38.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス38.TabIndex = 5201
        Me.TB一覧クラス38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス37
        '
        Me.TB一覧クラス37.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス37.Location = New System.Drawing.Point(121, 924)
        Me.TB一覧クラス37.Name = "TB一覧クラス37"
        Me.TB一覧クラス37.ReadOnly = True
        Me.TB一覧クラス37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス37.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス37.TabIndex = 5200
        Me.TB一覧クラス37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス36
        '
        Me.TB一覧クラス36.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス36.Location = New System.Drawing.Point(121, 900)
        Me.TB一覧クラス36.Name = "TB一覧クラス36"
        Me.TB一覧クラス36.ReadOnly = True
        Me.TB一覧クラス36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス36.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス36.TabIndex = 5199
        Me.TB一覧クラス36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス35
        '
        Me.TB一覧クラス35.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス35.Location = New System.Drawing.Point(121, 876)
        Me.TB一覧クラス35.Name = "TB一覧クラス35"
        Me.TB一覧クラス35.ReadOnly = True
        Me.TB一覧クラス35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス35.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス35.TabIndex = 5198
        Me.TB一覧クラス35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス34
        '
        Me.TB一覧クラス34.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス34.Location = New System.Drawing.Point(121, 852)
        Me.TB一覧クラス34.Name = "TB一覧クラス34"
        Me.TB一覧クラス34.ReadOnly = True
        Me.TB一覧クラス34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス34.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス34.TabIndex = 5197
        Me.TB一覧クラス34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス33
        '
        Me.TB一覧クラス33.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス33.Location = New System.Drawing.Point(121, 828)
        Me.TB一覧クラス33.Name = "TB一覧クラス33"
        Me.TB一覧クラス33.ReadOnly = True
        Me.TB一覧クラス33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス33.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス33.TabIndex = 5196
        Me.TB一覧クラス33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス32
        '
        Me.TB一覧クラス32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス32.Location = New System.Drawing.Point(121, 804)
        Me.TB一覧クラス32.Name = "TB一覧クラス32"
        Me.TB一覧クラス32.ReadOnly = True
        Me.TB一覧クラス32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス32.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス32.TabIndex = 5195
        Me.TB一覧クラス32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス31
        '
        Me.TB一覧クラス31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス31.Location = New System.Drawing.Point(121, 780)
        Me.TB一覧クラス31.Name = "TB一覧クラス31"
        Me.TB一覧クラス31.ReadOnly = True
        Me.TB一覧クラス31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス31.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス31.TabIndex = 5194
        Me.TB一覧クラス31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BT取消30
        '
        Me.BT取消30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消30.Location = New System.Drawing.Point(596, 754)
        Me.BT取消30.Name = "BT取消30"
        Me.BT取消30.Size = New System.Drawing.Size(74, 20)
        Me.BT取消30.TabIndex = 5178
        Me.BT取消30.Text = "←取消・削除"
        Me.BT取消30.UseVisualStyleBackColor = True
        '
        'BT取消29
        '
        Me.BT取消29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消29.Location = New System.Drawing.Point(596, 730)
        Me.BT取消29.Name = "BT取消29"
        Me.BT取消29.Size = New System.Drawing.Size(74, 20)
        Me.BT取消29.TabIndex = 5177
        Me.BT取消29.Text = "←取消・削除"
        Me.BT取消29.UseVisualStyleBackColor = True
        '
        'BT取消28
        '
        Me.BT取消28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消28.Location = New System.Drawing.Point(596, 706)
        Me.BT取消28.Name = "BT取消28"
        Me.BT取消28.Size = New System.Drawing.Size(74, 20)
        Me.BT取消28.TabIndex = 5176
        Me.BT取消28.Text = "←取消・削除"
        Me.BT取消28.UseVisualStyleBackColor = True
        '
        'BT取消27
        '
        Me.BT取消27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消27.Location = New System.Drawing.Point(596, 682)
        Me.BT取消27.Name = "BT取消27"
        Me.BT取消27.Size = New System.Drawing.Size(74, 20)
        Me.BT取消27.TabIndex = 5175
        Me.BT取消27.Text = "←取消・削除"
        Me.BT取消27.UseVisualStyleBackColor = True
        '
        'BT取消26
        '
        Me.BT取消26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消26.Location = New System.Drawing.Point(596, 658)
        Me.BT取消26.Name = "BT取消26"
        Me.BT取消26.Size = New System.Drawing.Size(74, 20)
        Me.BT取消26.TabIndex = 5174
        Me.BT取消26.Text = "←取消・削除"
        Me.BT取消26.UseVisualStyleBackColor = True
        '
        'BT30
        '
        Me.BT30.Location = New System.Drawing.Point(13, 755)
        Me.BT30.Name = "BT30"
        Me.BT30.Size = New System.Drawing.Size(102, 23)
        Me.BT30.TabIndex = 5148
        Me.BT30.Text = "通知票ファイル名"
        Me.BT30.UseVisualStyleBackColor = True
        '
        'BT29
        '
        Me.BT29.Location = New System.Drawing.Point(13, 731)
        Me.BT29.Name = "BT29"
        Me.BT29.Size = New System.Drawing.Size(102, 23)
        Me.BT29.TabIndex = 5147
        Me.BT29.Text = "通知票ファイル名"
        Me.BT29.UseVisualStyleBackColor = True
        '
        'BT28
        '
        Me.BT28.Location = New System.Drawing.Point(13, 707)
        Me.BT28.Name = "BT28"
        Me.BT28.Size = New System.Drawing.Size(102, 23)
        Me.BT28.TabIndex = 5146
        Me.BT28.Text = "通知票ファイル名"
        Me.BT28.UseVisualStyleBackColor = True
        '
        'BT27
        '
        Me.BT27.Location = New System.Drawing.Point(13, 683)
        Me.BT27.Name = "BT27"
        Me.BT27.Size = New System.Drawing.Size(102, 23)
        Me.BT27.TabIndex = 5145
        Me.BT27.Text = "通知票ファイル名"
        Me.BT27.UseVisualStyleBackColor = True
        '
        'BT26
        '
        Me.BT26.Location = New System.Drawing.Point(13, 659)
        Me.BT26.Name = "BT26"
        Me.BT26.Size = New System.Drawing.Size(102, 23)
        Me.BT26.TabIndex = 5144
        Me.BT26.Text = "通知票ファイル名"
        Me.BT26.UseVisualStyleBackColor = True
        '
        'TB一覧クラス30
        '
        Me.TB一覧クラス30.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス30.Location = New System.Drawing.Point(121, 756)
        Me.TB一覧クラス30.Name = "TB一覧クラス30"
        Me.TB一覧クラス30.ReadOnly = True
        Me.TB一覧クラス30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス30.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス30.TabIndex = 5163
        Me.TB一覧クラス30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス29
        '
        Me.TB一覧クラス29.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス29.Location = New System.Drawing.Point(121, 731)
        Me.TB一覧クラス29.Name = "TB一覧クラス29"
        Me.TB一覧クラス29.ReadOnly = True
        Me.TB一覧クラス29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス29.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス29.TabIndex = 5162
        Me.TB一覧クラス29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス28
        '
        Me.TB一覧クラス28.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス28.Location = New System.Drawing.Point(121, 707)
        Me.TB一覧クラス28.Name = "TB一覧クラス28"
        Me.TB一覧クラス28.ReadOnly = True
        Me.TB一覧クラス28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス28.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス28.TabIndex = 5161
        Me.TB一覧クラス28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス27
        '
        Me.TB一覧クラス27.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス27.Location = New System.Drawing.Point(121, 683)
        Me.TB一覧クラス27.Name = "TB一覧クラス27"
        Me.TB一覧クラス27.ReadOnly = True
        Me.TB一覧クラス27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス27.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス27.TabIndex = 5160
        Me.TB一覧クラス27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス26
        '
        Me.TB一覧クラス26.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス26.Location = New System.Drawing.Point(121, 659)
        Me.TB一覧クラス26.Name = "TB一覧クラス26"
        Me.TB一覧クラス26.ReadOnly = True
        Me.TB一覧クラス26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス26.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス26.TabIndex = 5159
        Me.TB一覧クラス26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BT取消25
        '
        Me.BT取消25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消25.Location = New System.Drawing.Point(596, 634)
        Me.BT取消25.Name = "BT取消25"
        Me.BT取消25.Size = New System.Drawing.Size(74, 20)
        Me.BT取消25.TabIndex = 5173
        Me.BT取消25.Text = "←取消・削除"
        Me.BT取消25.UseVisualStyleBackColor = True
        '
        'BT取消24
        '
        Me.BT取消24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消24.Location = New System.Drawing.Point(596, 611)
        Me.BT取消24.Name = "BT取消24"
        Me.BT取消24.Size = New System.Drawing.Size(74, 20)
        Me.BT取消24.TabIndex = 5172
        Me.BT取消24.Text = "←取消・削除"
        Me.BT取消24.UseVisualStyleBackColor = True
        '
        'BT取消23
        '
        Me.BT取消23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消23.Location = New System.Drawing.Point(596, 586)
        Me.BT取消23.Name = "BT取消23"
        Me.BT取消23.Size = New System.Drawing.Size(74, 20)
        Me.BT取消23.TabIndex = 5171
        Me.BT取消23.Text = "←取消・削除"
        Me.BT取消23.UseVisualStyleBackColor = True
    End Sub

End Class
