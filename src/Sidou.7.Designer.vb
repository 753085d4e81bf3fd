Partial Class Sidou
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        '選観128
        '
        Me.選観128.Location = New System.Drawing.Point(62, 437)
        Me.選観128.MaxLength = 2
        Me.選観128.Name = "選観128"
        Me.選観128.Size = New System.Drawing.Size(241, 12)
        Me.選観128.TabIndex = 182
        Me.選観128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観128.Visible = False
        '
        '選観130
        '
        Me.選観130.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観130.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観130.Location = New System.Drawing.Point(62, 630)
        Me.選観130.MaxLength = 2
        Me.選観130.Name = "選観130"
        Me.選観130.Size = New System.Drawing.Size(241, 12)
        Me.選観130.TabIndex = 184
        Me.選観130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観130.Visible = False
        '
        '選観131
        '
        Me.選観131.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観131.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観131.Location = New System.Drawing.Point(62, 726)
        Me.選観131.MaxLength = 2
        Me.選観131.Name = "選観131"
        Me.選観131.Size = New System.Drawing.Size(241, 12)
        Me.選観131.TabIndex = 185
        Me.選観131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観131.Visible = False
        '
        '選観132
        '
        Me.選観132.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観132.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観132.Location = New System.Drawing.Point(62, 823)
        Me.選観132.MaxLength = 2
        Me.選観132.Name = "選観132"
        Me.選観132.Size = New System.Drawing.Size(241, 12)
        Me.選観132.TabIndex = 186
        Me.選観132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観132.Visible = False
        '
        '選観136
        '
        Me.選観136.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観136.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観136.Location = New System.Drawing.Point(26, 1053)
        Me.選観136.MaxLength = 2
        Me.選観136.Name = "選観136"
        Me.選観136.Size = New System.Drawing.Size(20, 12)
        Me.選観136.TabIndex = 190
        Me.選観136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観136.Visible = False
        '
        '選観236
        '
        Me.選観236.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観236.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観236.Location = New System.Drawing.Point(783, 93)
        Me.選観236.MaxLength = 2
        Me.選観236.Name = "選観236"
        Me.選観236.Size = New System.Drawing.Size(3, 12)
        Me.選観236.TabIndex = 230
        Me.選観236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観236.Visible = False
        '
        '選観336
        '
        Me.選観336.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観336.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観336.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観336.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観336.Location = New System.Drawing.Point(783, 189)
        Me.選観336.MaxLength = 2
        Me.選観336.Name = "選観336"
        Me.選観336.Size = New System.Drawing.Size(3, 12)
        Me.選観336.TabIndex = 270
        Me.選観336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観336.Visible = False
        '
        '選観335
        '
        Me.選観335.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観335.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観335.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観335.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観335.Location = New System.Drawing.Point(783, 173)
        Me.選観335.MaxLength = 2
        Me.選観335.Name = "選観335"
        Me.選観335.Size = New System.Drawing.Size(3, 12)
        Me.選観335.TabIndex = 269
        Me.選観335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観335.Visible = False
        '
        '選観235
        '
        Me.選観235.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観235.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観235.Location = New System.Drawing.Point(783, 77)
        Me.選観235.MaxLength = 2
        Me.選観235.Name = "選観235"
        Me.選観235.Size = New System.Drawing.Size(3, 12)
        Me.選観235.TabIndex = 229
        Me.選観235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観235.Visible = False
        '
        '選観135
        '
        Me.選観135.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観135.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観135.Location = New System.Drawing.Point(26, 1035)
        Me.選観135.MaxLength = 2
        Me.選観135.Name = "選観135"
        Me.選観135.Size = New System.Drawing.Size(20, 12)
        Me.選観135.TabIndex = 189
        Me.選観135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観135.Visible = False
        '
        '必観122
        '
        Me.必観122.BackColor = System.Drawing.Color.White
        Me.必観122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観122.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観122.Location = New System.Drawing.Point(320, 651)
        Me.必観122.MaxLength = 2
        Me.必観122.Name = "必観122"
        Me.必観122.Size = New System.Drawing.Size(20, 12)
        Me.必観122.TabIndex = 26
        Me.必観122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観321
        '
        Me.必観321.BackColor = System.Drawing.Color.White
        Me.必観321.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観321.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観321.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観321.Location = New System.Drawing.Point(368, 612)
        Me.必観321.MaxLength = 2
        Me.必観321.Name = "必観321"
        Me.必観321.Size = New System.Drawing.Size(20, 12)
        Me.必観321.TabIndex = 105
        Me.必観321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観221
        '
        Me.必観221.BackColor = System.Drawing.Color.White
        Me.必観221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観221.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観221.Location = New System.Drawing.Point(344, 612)
        Me.必観221.MaxLength = 2
        Me.必観221.Name = "必観221"
        Me.必観221.Size = New System.Drawing.Size(20, 12)
        Me.必観221.TabIndex = 65
        Me.必観221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観121
        '
        Me.必観121.BackColor = System.Drawing.Color.White
        Me.必観121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観121.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観121.Location = New System.Drawing.Point(320, 612)
        Me.必観121.MaxLength = 2
        Me.必観121.Name = "必観121"
        Me.必観121.Size = New System.Drawing.Size(20, 12)
        Me.必観121.TabIndex = 25
        Me.必観121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観120
        '
        Me.必観120.BackColor = System.Drawing.Color.White
        Me.必観120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観120.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観120.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観120.Location = New System.Drawing.Point(320, 592)
        Me.必観120.MaxLength = 2
        Me.必観120.Name = "必観120"
        Me.必観120.Size = New System.Drawing.Size(20, 12)
        Me.必観120.TabIndex = 24
        Me.必観120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観220
        '
        Me.必観220.BackColor = System.Drawing.Color.White
        Me.必観220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観220.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観220.Location = New System.Drawing.Point(344, 592)
        Me.必観220.MaxLength = 2
        Me.必観220.Name = "必観220"
        Me.必観220.Size = New System.Drawing.Size(20, 12)
        Me.必観220.TabIndex = 64
        Me.必観220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観320
        '
        Me.必観320.BackColor = System.Drawing.Color.White
        Me.必観320.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観320.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観320.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観320.Location = New System.Drawing.Point(368, 592)
        Me.必観320.MaxLength = 2
        Me.必観320.Name = "必観320"
        Me.必観320.Size = New System.Drawing.Size(20, 12)
        Me.必観320.TabIndex = 104
        Me.必観320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観119
        '
        Me.必観119.BackColor = System.Drawing.Color.White
        Me.必観119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観119.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観119.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観119.Location = New System.Drawing.Point(320, 573)
        Me.必観119.MaxLength = 2
        Me.必観119.Name = "必観119"
        Me.必観119.Size = New System.Drawing.Size(20, 12)
        Me.必観119.TabIndex = 23
        Me.必観119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観319
        '
        Me.必観319.BackColor = System.Drawing.Color.White
        Me.必観319.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観319.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観319.Location = New System.Drawing.Point(368, 573)
        Me.必観319.MaxLength = 2
        Me.必観319.Name = "必観319"
        Me.必観319.Size = New System.Drawing.Size(20, 12)
        Me.必観319.TabIndex = 103
        Me.必観319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観219
        '
        Me.必観219.BackColor = System.Drawing.Color.White
        Me.必観219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観219.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観219.Location = New System.Drawing.Point(344, 573)
        Me.必観219.MaxLength = 2
        Me.必観219.Name = "必観219"
        Me.必観219.Size = New System.Drawing.Size(20, 12)
        Me.必観219.TabIndex = 63
        Me.必観219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観118
        '
        Me.必観118.BackColor = System.Drawing.Color.White
        Me.必観118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観118.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観118.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観118.Location = New System.Drawing.Point(320, 554)
        Me.必観118.MaxLength = 2
        Me.必観118.Name = "必観118"
        Me.必観118.Size = New System.Drawing.Size(20, 12)
        Me.必観118.TabIndex = 22
        Me.必観118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観218
        '
        Me.必観218.BackColor = System.Drawing.Color.White
        Me.必観218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観218.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観218.Location = New System.Drawing.Point(344, 554)
        Me.必観218.MaxLength = 2
        Me.必観218.Name = "必観218"
        Me.必観218.Size = New System.Drawing.Size(20, 12)
        Me.必観218.TabIndex = 62
        Me.必観218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観318
        '
        Me.必観318.BackColor = System.Drawing.Color.White
        Me.必観318.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観318.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観318.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観318.Location = New System.Drawing.Point(368, 554)
        Me.必観318.MaxLength = 2
        Me.必観318.Name = "必観318"
        Me.必観318.Size = New System.Drawing.Size(20, 12)
        Me.必観318.TabIndex = 102
        Me.必観318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観317
        '
        Me.必観317.BackColor = System.Drawing.Color.White
        Me.必観317.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観317.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観317.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観317.Location = New System.Drawing.Point(368, 516)
        Me.必観317.MaxLength = 2
        Me.必観317.Name = "必観317"
        Me.必観317.Size = New System.Drawing.Size(20, 12)
        Me.必観317.TabIndex = 101
        Me.必観317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観217
        '
        Me.必観217.BackColor = System.Drawing.Color.White
        Me.必観217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観217.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観217.Location = New System.Drawing.Point(344, 516)
        Me.必観217.MaxLength = 2
        Me.必観217.Name = "必観217"
        Me.必観217.Size = New System.Drawing.Size(20, 12)
        Me.必観217.TabIndex = 61
        Me.必観217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観117
        '
        Me.必観117.BackColor = System.Drawing.Color.White
        Me.必観117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観117.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観117.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観117.Location = New System.Drawing.Point(320, 516)
        Me.必観117.MaxLength = 2
        Me.必観117.Name = "必観117"
        Me.必観117.Size = New System.Drawing.Size(20, 12)
        Me.必観117.TabIndex = 21
        Me.必観117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観116
        '
        Me.必観116.BackColor = System.Drawing.Color.White
        Me.必観116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観116.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観116.Location = New System.Drawing.Point(320, 496)
        Me.必観116.MaxLength = 2
        Me.必観116.Name = "必観116"
        Me.必観116.Size = New System.Drawing.Size(20, 12)
        Me.必観116.TabIndex = 20
        Me.必観116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観216
        '
        Me.必観216.BackColor = System.Drawing.Color.White
        Me.必観216.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観216.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観216.Location = New System.Drawing.Point(344, 496)
        Me.必観216.MaxLength = 2
        Me.必観216.Name = "必観216"
        Me.必観216.Size = New System.Drawing.Size(20, 12)
        Me.必観216.TabIndex = 60
        Me.必観216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観316
        '
        Me.必観316.BackColor = System.Drawing.Color.White
        Me.必観316.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観316.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観316.Location = New System.Drawing.Point(368, 496)
        Me.必観316.MaxLength = 2
        Me.必観316.Name = "必観316"
        Me.必観316.Size = New System.Drawing.Size(20, 12)
        Me.必観316.TabIndex = 100
        Me.必観316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観315
        '
        Me.必観315.BackColor = System.Drawing.Color.White
        Me.必観315.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観315.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観315.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観315.Location = New System.Drawing.Point(368, 477)
        Me.必観315.MaxLength = 2
        Me.必観315.Name = "必観315"
        Me.必観315.Size = New System.Drawing.Size(20, 12)
        Me.必観315.TabIndex = 99
        Me.必観315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観215
        '
        Me.必観215.BackColor = System.Drawing.Color.White
        Me.必観215.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観215.Location = New System.Drawing.Point(344, 477)
        Me.必観215.MaxLength = 2
        Me.必観215.Name = "必観215"
        Me.必観215.Size = New System.Drawing.Size(20, 12)
        Me.必観215.TabIndex = 59
        Me.必観215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観115
        '
        Me.必観115.BackColor = System.Drawing.Color.White
        Me.必観115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観115.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観115.Location = New System.Drawing.Point(320, 477)
        Me.必観115.MaxLength = 2
        Me.必観115.Name = "必観115"
        Me.必観115.Size = New System.Drawing.Size(20, 12)
        Me.必観115.TabIndex = 19
        Me.必観115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観310
        '
        Me.必観310.BackColor = System.Drawing.Color.White
        Me.必観310.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観310.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観310.Location = New System.Drawing.Point(368, 362)
        Me.必観310.MaxLength = 2
        Me.必観310.Name = "必観310"
        Me.必観310.Size = New System.Drawing.Size(20, 12)
        Me.必観310.TabIndex = 94
        Me.必観310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観210
        '
        Me.必観210.BackColor = System.Drawing.Color.White
        Me.必観210.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観210.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観210.Location = New System.Drawing.Point(344, 362)
        Me.必観210.MaxLength = 2
        Me.必観210.Name = "必観210"
        Me.必観210.Size = New System.Drawing.Size(20, 12)
        Me.必観210.TabIndex = 54
        Me.必観210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観110
        '
        Me.必観110.BackColor = System.Drawing.Color.White
        Me.必観110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観110.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観110.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観110.Location = New System.Drawing.Point(320, 362)
        Me.必観110.MaxLength = 2
        Me.必観110.Name = "必観110"
        Me.必観110.Size = New System.Drawing.Size(20, 12)
        Me.必観110.TabIndex = 14
        Me.必観110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観316
        '
        Me.選観316.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観316.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観316.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観316.Location = New System.Drawing.Point(368, 437)
        Me.選観316.MaxLength = 2
        Me.選観316.Name = "選観316"
        Me.選観316.Size = New System.Drawing.Size(20, 12)
        Me.選観316.TabIndex = 250
        Me.選観316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観316.Visible = False
        '
        '選観116
        '
        Me.選観116.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観116.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観116.Location = New System.Drawing.Point(320, 437)
        Me.選観116.MaxLength = 2
        Me.選観116.Name = "選観116"
        Me.選観116.Size = New System.Drawing.Size(20, 12)
        Me.選観116.TabIndex = 170
        Me.選観116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観116.Visible = False
        '
        '選観216
        '
        Me.選観216.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観216.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観216.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観216.Location = New System.Drawing.Point(344, 437)
        Me.選観216.MaxLength = 2
        Me.選観216.Name = "選観216"
        Me.選観216.Size = New System.Drawing.Size(20, 12)
        Me.選観216.TabIndex = 210
        Me.選観216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観216.Visible = False
        '
        '選観315
        '
        Me.選観315.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観315.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観315.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観315.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観315.Location = New System.Drawing.Point(368, 342)
        Me.選観315.MaxLength = 2
        Me.選観315.Name = "選観315"
        Me.選観315.Size = New System.Drawing.Size(20, 12)
        Me.選観315.TabIndex = 249
        Me.選観315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観315.Visible = False
        '
        '選観314
        '
        Me.選観314.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観314.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観314.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観314.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観314.Location = New System.Drawing.Point(368, 246)
        Me.選観314.MaxLength = 2
        Me.選観314.Name = "選観314"
        Me.選観314.Size = New System.Drawing.Size(20, 12)
        Me.選観314.TabIndex = 248
        Me.選観314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観314.Visible = False
        '
        '選観214
        '
        Me.選観214.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観214.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観214.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観214.Location = New System.Drawing.Point(344, 246)
        Me.選観214.MaxLength = 2
        Me.選観214.Name = "選観214"
        Me.選観214.Size = New System.Drawing.Size(20, 12)
        Me.選観214.TabIndex = 208
        Me.選観214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観214.Visible = False
        '
        '選観215
        '
        Me.選観215.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観215.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観215.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観215.Location = New System.Drawing.Point(344, 342)
        Me.選観215.MaxLength = 2
        Me.選観215.Name = "選観215"
        Me.選観215.Size = New System.Drawing.Size(20, 12)
        Me.選観215.TabIndex = 209
        Me.選観215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観215.Visible = False
        '
        '選観115
        '
        Me.選観115.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観115.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観115.Location = New System.Drawing.Point(320, 342)
        Me.選観115.MaxLength = 2
        Me.選観115.Name = "選観115"
        Me.選観115.Size = New System.Drawing.Size(20, 12)
        Me.選観115.TabIndex = 169
        Me.選観115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観115.Visible = False
        '
        '選観114
        '
        Me.選観114.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観114.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観114.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観114.Location = New System.Drawing.Point(320, 246)
        Me.選観114.MaxLength = 2
        Me.選観114.Name = "選観114"
        Me.選観114.Size = New System.Drawing.Size(20, 12)
        Me.選観114.TabIndex = 168
        Me.選観114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観114.Visible = False
        '
        '選観112
        '
        Me.選観112.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観112.Location = New System.Drawing.Point(788, 173)
        Me.選観112.MaxLength = 2
        Me.選観112.Name = "選観112"
        Me.選観112.Size = New System.Drawing.Size(3, 12)
        Me.選観112.TabIndex = 166
        Me.選観112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観112.Visible = False
        '
        '選観212
        '
        Me.選観212.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観212.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観212.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観212.Location = New System.Drawing.Point(793, 173)
        Me.選観212.MaxLength = 2
        Me.選観212.Name = "選観212"
        Me.選観212.Size = New System.Drawing.Size(3, 12)
        Me.選観212.TabIndex = 206
        Me.選観212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観212.Visible = False
        '
        '選観312
        '
        Me.選観312.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観312.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観312.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観312.Location = New System.Drawing.Point(798, 173)
        Me.選観312.MaxLength = 2
        Me.選観312.Name = "選観312"
        Me.選観312.Size = New System.Drawing.Size(3, 12)
        Me.選観312.TabIndex = 246
        Me.選観312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観312.Visible = False
        '
        '選観311
        '
        Me.選観311.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観311.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観311.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観311.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観311.Location = New System.Drawing.Point(798, 157)
        Me.選観311.MaxLength = 2
        Me.選観311.Name = "選観311"
        Me.選観311.Size = New System.Drawing.Size(3, 12)
        Me.選観311.TabIndex = 245
        Me.選観311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観311.Visible = False
        '
        '選観211
        '
        Me.選観211.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観211.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観211.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観211.Location = New System.Drawing.Point(793, 157)
        Me.選観211.MaxLength = 2
        Me.選観211.Name = "選観211"
        Me.選観211.Size = New System.Drawing.Size(3, 12)
        Me.選観211.TabIndex = 205
        Me.選観211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観211.Visible = False
        '
        '選観110
        '
        Me.選観110.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観110.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観110.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観110.Location = New System.Drawing.Point(788, 141)
        Me.選観110.MaxLength = 2
        Me.選観110.Name = "選観110"
        Me.選観110.Size = New System.Drawing.Size(3, 12)
        Me.選観110.TabIndex = 164
        Me.選観110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観110.Visible = False
        '
        '選観310
        '
        Me.選観310.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観310.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観310.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観310.Location = New System.Drawing.Point(798, 141)
        Me.選観310.MaxLength = 2
        Me.選観310.Name = "選観310"
        Me.選観310.Size = New System.Drawing.Size(3, 12)
        Me.選観310.TabIndex = 244
        Me.選観310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観310.Visible = False
        '
        '選観210
        '
        Me.選観210.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観210.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観210.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観210.Location = New System.Drawing.Point(793, 141)
        Me.選観210.MaxLength = 2
        Me.選観210.Name = "選観210"
        Me.選観210.Size = New System.Drawing.Size(3, 12)
        Me.選観210.TabIndex = 204
        Me.選観210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観210.Visible = False
        '
        '選観111
        '
        Me.選観111.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観111.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観111.Location = New System.Drawing.Point(788, 157)
        Me.選観111.MaxLength = 2
        Me.選観111.Name = "選観111"
        Me.選観111.Size = New System.Drawing.Size(3, 12)
        Me.選観111.TabIndex = 165
        Me.選観111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観111.Visible = False
        '
        '必観314
        '
        Me.必観314.BackColor = System.Drawing.Color.White
        Me.必観314.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観314.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観314.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観314.Location = New System.Drawing.Point(368, 458)
        Me.必観314.MaxLength = 2
        Me.必観314.Name = "必観314"
        Me.必観314.Size = New System.Drawing.Size(20, 12)
        Me.必観314.TabIndex = 98
        Me.必観314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観214
        '
        Me.必観214.BackColor = System.Drawing.Color.White
        Me.必観214.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観214.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観214.Location = New System.Drawing.Point(344, 458)
        Me.必観214.MaxLength = 2
        Me.必観214.Name = "必観214"
        Me.必観214.Size = New System.Drawing.Size(20, 12)
        Me.必観214.TabIndex = 58
        Me.必観214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観114
        '
        Me.必観114.BackColor = System.Drawing.Color.White
        Me.必観114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観114.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観114.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観114.Location = New System.Drawing.Point(320, 458)
        Me.必観114.MaxLength = 2
        Me.必観114.Name = "必観114"
        Me.必観114.Size = New System.Drawing.Size(20, 12)
        Me.必観114.TabIndex = 18
        Me.必観114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観312
        '
        Me.必観312.BackColor = System.Drawing.Color.White
        Me.必観312.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観312.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観312.Location = New System.Drawing.Point(368, 400)
        Me.必観312.MaxLength = 2
        Me.必観312.Name = "必観312"
        Me.必観312.Size = New System.Drawing.Size(20, 12)
        Me.必観312.TabIndex = 96
        Me.必観312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観212
        '
        Me.必観212.BackColor = System.Drawing.Color.White
        Me.必観212.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観212.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観212.Location = New System.Drawing.Point(344, 400)
        Me.必観212.MaxLength = 2
        Me.必観212.Name = "必観212"
        Me.必観212.Size = New System.Drawing.Size(20, 12)
        Me.必観212.TabIndex = 56
        Me.必観212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観112
        '
        Me.必観112.BackColor = System.Drawing.Color.White
        Me.必観112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観112.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観112.Location = New System.Drawing.Point(320, 400)
        Me.必観112.MaxLength = 2
        Me.必観112.Name = "必観112"
        Me.必観112.Size = New System.Drawing.Size(20, 12)
        Me.必観112.TabIndex = 16
        Me.必観112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観111
        '
        Me.必観111.BackColor = System.Drawing.Color.White
        Me.必観111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観111.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観111.Location = New System.Drawing.Point(320, 381)
        Me.必観111.MaxLength = 2
        Me.必観111.Name = "必観111"
        Me.必観111.Size = New System.Drawing.Size(20, 12)
        Me.必観111.TabIndex = 15
        Me.必観111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観211
        '
        Me.必観211.BackColor = System.Drawing.Color.White
        Me.必観211.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観211.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観211.Location = New System.Drawing.Point(344, 382)
        Me.必観211.MaxLength = 2
        Me.必観211.Name = "必観211"
        Me.必観211.Size = New System.Drawing.Size(20, 12)
        Me.必観211.TabIndex = 55
        Me.必観211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観311
        '
        Me.必観311.BackColor = System.Drawing.Color.White
        Me.必観311.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観311.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観311.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観311.Location = New System.Drawing.Point(368, 382)
        Me.必観311.MaxLength = 2
        Me.必観311.Name = "必観311"
        Me.必観311.Size = New System.Drawing.Size(20, 12)
        Me.必観311.TabIndex = 95
        Me.必観311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観309
        '
        Me.必観309.BackColor = System.Drawing.Color.White
        Me.必観309.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観309.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観309.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観309.Location = New System.Drawing.Point(368, 324)
        Me.必観309.MaxLength = 2
        Me.必観309.Name = "必観309"
        Me.必観309.Size = New System.Drawing.Size(20, 12)
        Me.必観309.TabIndex = 93
        Me.必観309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観109
        '
        Me.必観109.BackColor = System.Drawing.Color.White
        Me.必観109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観109.Location = New System.Drawing.Point(320, 324)
        Me.必観109.MaxLength = 2
        Me.必観109.Name = "必観109"
        Me.必観109.Size = New System.Drawing.Size(20, 12)
        Me.必観109.TabIndex = 13
        Me.必観109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観209
        '
        Me.必観209.BackColor = System.Drawing.Color.White
        Me.必観209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観209.Location = New System.Drawing.Point(344, 324)
        Me.必観209.MaxLength = 2
        Me.必観209.Name = "必観209"
        Me.必観209.Size = New System.Drawing.Size(20, 12)
        Me.必観209.TabIndex = 53
        Me.必観209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観308
        '
        Me.必観308.BackColor = System.Drawing.Color.White
        Me.必観308.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観308.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観308.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観308.Location = New System.Drawing.Point(368, 304)
        Me.必観308.MaxLength = 2
        Me.必観308.Name = "必観308"
        Me.必観308.Size = New System.Drawing.Size(20, 12)
        Me.必観308.TabIndex = 92
        Me.必観308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観208
        '
        Me.必観208.BackColor = System.Drawing.Color.White
        Me.必観208.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観208.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観208.Location = New System.Drawing.Point(344, 304)
        Me.必観208.MaxLength = 2
        Me.必観208.Name = "必観208"
        Me.必観208.Size = New System.Drawing.Size(20, 12)
        Me.必観208.TabIndex = 52
        Me.必観208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観108
        '
        Me.必観108.BackColor = System.Drawing.Color.White
        Me.必観108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観108.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観108.Location = New System.Drawing.Point(320, 304)
        Me.必観108.MaxLength = 2
        Me.必観108.Name = "必観108"
        Me.必観108.Size = New System.Drawing.Size(20, 12)
        Me.必観108.TabIndex = 12
        Me.必観108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観107
        '
        Me.必観107.BackColor = System.Drawing.Color.White
        Me.必観107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観107.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観107.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観107.Location = New System.Drawing.Point(320, 285)
        Me.必観107.MaxLength = 2
        Me.必観107.Name = "必観107"
        Me.必観107.Size = New System.Drawing.Size(20, 12)
        Me.必観107.TabIndex = 11
        Me.必観107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観207
        '
        Me.必観207.BackColor = System.Drawing.Color.White
        Me.必観207.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観207.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観207.Location = New System.Drawing.Point(344, 285)
        Me.必観207.MaxLength = 2
        Me.必観207.Name = "必観207"
        Me.必観207.Size = New System.Drawing.Size(20, 12)
        Me.必観207.TabIndex = 51
        Me.必観207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観307
        '
        Me.必観307.BackColor = System.Drawing.Color.White
        Me.必観307.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観307.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観307.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観307.Location = New System.Drawing.Point(368, 285)
        Me.必観307.MaxLength = 2
        Me.必観307.Name = "必観307"
        Me.必観307.Size = New System.Drawing.Size(20, 12)
        Me.必観307.TabIndex = 91
        Me.必観307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観306
        '
        Me.必観306.BackColor = System.Drawing.Color.White
        Me.必観306.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観306.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観306.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観306.Location = New System.Drawing.Point(368, 266)
        Me.必観306.MaxLength = 2
        Me.必観306.Name = "必観306"
        Me.必観306.Size = New System.Drawing.Size(20, 12)
        Me.必観306.TabIndex = 90
        Me.必観306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観206
        '
        Me.必観206.BackColor = System.Drawing.Color.White
        Me.必観206.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観206.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観206.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観206.Location = New System.Drawing.Point(344, 266)
        Me.必観206.MaxLength = 2
        Me.必観206.Name = "必観206"
        Me.必観206.Size = New System.Drawing.Size(20, 12)
        Me.必観206.TabIndex = 50
        Me.必観206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観105
        '
        Me.必観105.BackColor = System.Drawing.Color.White
        Me.必観105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観105.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観105.Location = New System.Drawing.Point(320, 226)
        Me.必観105.MaxLength = 2
        Me.必観105.Name = "必観105"
        Me.必観105.Size = New System.Drawing.Size(20, 12)
        Me.必観105.TabIndex = 9
        Me.必観105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観205
        '
        Me.必観205.BackColor = System.Drawing.Color.White
        Me.必観205.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観205.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観205.Location = New System.Drawing.Point(344, 226)
        Me.必観205.MaxLength = 2
        Me.必観205.Name = "必観205"
    End Sub
End Class
