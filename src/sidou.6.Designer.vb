Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.必評37.Location = New System.Drawing.Point(488, 292)
        Me.必評37.MaxLength = 2
        Me.必評37.Name = "必評37"
        Me.必評37.Size = New System.Drawing.Size(20, 12)
        Me.必評37.TabIndex = 151
        Me.必評37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観336
        '
        Me.必観336.BackColor = System.Drawing.Color.White
        Me.必観336.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観336.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観336.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観336.Location = New System.Drawing.Point(368, 976)
        Me.必観336.MaxLength = 2
        Me.必観336.Name = "必観336"
        Me.必観336.Size = New System.Drawing.Size(20, 12)
        Me.必観336.TabIndex = 120
        Me.必観336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評27
        '
        Me.必評27.BackColor = System.Drawing.Color.White
        Me.必評27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評27.Location = New System.Drawing.Point(488, 269)
        Me.必評27.MaxLength = 2
        Me.必評27.Name = "必評27"
        Me.必評27.Size = New System.Drawing.Size(20, 12)
        Me.必評27.TabIndex = 141
        Me.必評27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観337
        '
        Me.必観337.BackColor = System.Drawing.Color.White
        Me.必観337.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観337.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観337.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観337.Location = New System.Drawing.Point(368, 996)
        Me.必観337.MaxLength = 2
        Me.必観337.Name = "必観337"
        Me.必観337.Size = New System.Drawing.Size(20, 12)
        Me.必観337.TabIndex = 121
        Me.必観337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評36
        '
        Me.必評36.BackColor = System.Drawing.Color.White
        Me.必評36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評36.Location = New System.Drawing.Point(728, 197)
        Me.必評36.MaxLength = 2
        Me.必評36.Name = "必評36"
        Me.必評36.Size = New System.Drawing.Size(20, 12)
        Me.必評36.TabIndex = 150
        Me.必評36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観237
        '
        Me.必観237.BackColor = System.Drawing.Color.White
        Me.必観237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観237.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観237.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観237.Location = New System.Drawing.Point(344, 996)
        Me.必観237.MaxLength = 2
        Me.必観237.Name = "必観237"
        Me.必観237.Size = New System.Drawing.Size(20, 12)
        Me.必観237.TabIndex = 81
        Me.必観237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評26
        '
        Me.必評26.BackColor = System.Drawing.Color.White
        Me.必評26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評26.Location = New System.Drawing.Point(728, 173)
        Me.必評26.MaxLength = 2
        Me.必評26.Name = "必評26"
        Me.必評26.Size = New System.Drawing.Size(20, 12)
        Me.必評26.TabIndex = 140
        Me.必評26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観137
        '
        Me.必観137.BackColor = System.Drawing.Color.White
        Me.必観137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観137.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観137.Location = New System.Drawing.Point(320, 996)
        Me.必観137.MaxLength = 2
        Me.必観137.Name = "必観137"
        Me.必観137.Size = New System.Drawing.Size(20, 12)
        Me.必観137.TabIndex = 41
        Me.必観137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評35
        '
        Me.必評35.BackColor = System.Drawing.Color.White
        Me.必評35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評35.Location = New System.Drawing.Point(682, 197)
        Me.必評35.MaxLength = 2
        Me.必評35.Name = "必評35"
        Me.必評35.Size = New System.Drawing.Size(20, 12)
        Me.必評35.TabIndex = 149
        Me.必評35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観236
        '
        Me.必観236.BackColor = System.Drawing.Color.White
        Me.必観236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観236.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観236.Location = New System.Drawing.Point(344, 976)
        Me.必観236.MaxLength = 2
        Me.必観236.Name = "必観236"
        Me.必観236.Size = New System.Drawing.Size(20, 12)
        Me.必観236.TabIndex = 80
        Me.必観236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評25
        '
        Me.必評25.BackColor = System.Drawing.Color.White
        Me.必評25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評25.Location = New System.Drawing.Point(682, 173)
        Me.必評25.MaxLength = 2
        Me.必評25.Name = "必評25"
        Me.必評25.Size = New System.Drawing.Size(20, 12)
        Me.必評25.TabIndex = 139
        Me.必評25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観136
        '
        Me.必観136.BackColor = System.Drawing.Color.White
        Me.必観136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観136.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観136.Location = New System.Drawing.Point(320, 976)
        Me.必観136.MaxLength = 2
        Me.必観136.Name = "必観136"
        Me.必観136.Size = New System.Drawing.Size(20, 12)
        Me.必観136.TabIndex = 40
        Me.必観136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評34
        '
        Me.必評34.BackColor = System.Drawing.Color.White
        Me.必評34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評34.Location = New System.Drawing.Point(634, 197)
        Me.必評34.MaxLength = 2
        Me.必評34.Name = "必評34"
        Me.必評34.Size = New System.Drawing.Size(20, 12)
        Me.必評34.TabIndex = 148
        Me.必評34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観135
        '
        Me.必観135.BackColor = System.Drawing.Color.White
        Me.必観135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観135.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観135.Location = New System.Drawing.Point(320, 957)
        Me.必観135.MaxLength = 2
        Me.必観135.Name = "必観135"
        Me.必観135.Size = New System.Drawing.Size(20, 12)
        Me.必観135.TabIndex = 39
        Me.必観135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評24
        '
        Me.必評24.BackColor = System.Drawing.Color.White
        Me.必評24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評24.Location = New System.Drawing.Point(634, 173)
        Me.必評24.MaxLength = 2
        Me.必評24.Name = "必評24"
        Me.必評24.Size = New System.Drawing.Size(20, 12)
        Me.必評24.TabIndex = 138
        Me.必評24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評33
        '
        Me.必評33.BackColor = System.Drawing.Color.White
        Me.必評33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評33.Location = New System.Drawing.Point(586, 197)
        Me.必評33.MaxLength = 2
        Me.必評33.Name = "必評33"
        Me.必評33.Size = New System.Drawing.Size(20, 12)
        Me.必評33.TabIndex = 147
        Me.必評33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観227
        '
        Me.必観227.BackColor = System.Drawing.Color.White
        Me.必観227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観227.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観227.Location = New System.Drawing.Point(344, 765)
        Me.必観227.MaxLength = 2
        Me.必観227.Name = "必観227"
        Me.必観227.Size = New System.Drawing.Size(20, 12)
        Me.必観227.TabIndex = 71
        Me.必観227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評23
        '
        Me.必評23.BackColor = System.Drawing.Color.White
        Me.必評23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評23.Location = New System.Drawing.Point(586, 173)
        Me.必評23.MaxLength = 2
        Me.必評23.Name = "必評23"
        Me.必評23.Size = New System.Drawing.Size(20, 12)
        Me.必評23.TabIndex = 137
        Me.必評23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観327
        '
        Me.必観327.BackColor = System.Drawing.Color.White
        Me.必観327.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観327.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観327.Location = New System.Drawing.Point(368, 765)
        Me.必観327.MaxLength = 2
        Me.必観327.Name = "必観327"
        Me.必観327.Size = New System.Drawing.Size(20, 12)
        Me.必観327.TabIndex = 111
        Me.必観327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評32
        '
        Me.必評32.BackColor = System.Drawing.Color.White
        Me.必評32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評32.Location = New System.Drawing.Point(537, 197)
        Me.必評32.MaxLength = 2
        Me.必評32.Name = "必評32"
        Me.必評32.Size = New System.Drawing.Size(20, 12)
        Me.必評32.TabIndex = 146
        Me.必評32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観326
        '
        Me.必観326.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観326.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観326.Location = New System.Drawing.Point(368, 746)
        Me.必観326.MaxLength = 2
        Me.必観326.Name = "必観326"
        Me.必観326.Size = New System.Drawing.Size(20, 12)
        Me.必観326.TabIndex = 110
        Me.必観326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評22
        '
        Me.必評22.BackColor = System.Drawing.Color.White
        Me.必評22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評22.Location = New System.Drawing.Point(537, 173)
        Me.必評22.MaxLength = 2
        Me.必評22.Name = "必評22"
        Me.必評22.Size = New System.Drawing.Size(20, 12)
        Me.必評22.TabIndex = 136
        Me.必評22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観226
        '
        Me.必観226.BackColor = System.Drawing.Color.White
        Me.必観226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観226.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観226.Location = New System.Drawing.Point(344, 746)
        Me.必観226.MaxLength = 2
        Me.必観226.Name = "必観226"
        Me.必観226.Size = New System.Drawing.Size(20, 12)
        Me.必観226.TabIndex = 70
        Me.必観226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評31
        '
        Me.必評31.BackColor = System.Drawing.Color.White
        Me.必評31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評31.Location = New System.Drawing.Point(488, 197)
        Me.必評31.MaxLength = 2
        Me.必評31.Name = "必評31"
        Me.必評31.Size = New System.Drawing.Size(20, 12)
        Me.必評31.TabIndex = 145
        Me.必評31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観126
        '
        Me.必観126.BackColor = System.Drawing.Color.White
        Me.必観126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観126.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観126.Location = New System.Drawing.Point(320, 746)
        Me.必観126.MaxLength = 2
        Me.必観126.Name = "必観126"
        Me.必観126.Size = New System.Drawing.Size(20, 12)
        Me.必観126.TabIndex = 30
        Me.必観126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評21
        '
        Me.必評21.BackColor = System.Drawing.Color.White
        Me.必評21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評21.Location = New System.Drawing.Point(488, 173)
        Me.必評21.MaxLength = 2
        Me.必評21.Name = "必評21"
        Me.必評21.Size = New System.Drawing.Size(20, 12)
        Me.必評21.TabIndex = 135
        Me.必評21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観127
        '
        Me.必観127.BackColor = System.Drawing.Color.White
        Me.必観127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観127.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観127.Location = New System.Drawing.Point(320, 765)
        Me.必観127.MaxLength = 2
        Me.必観127.Name = "必観127"
        Me.必観127.Size = New System.Drawing.Size(20, 12)
        Me.必観127.TabIndex = 31
        Me.必観127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '評価3TB_Multi
        '
        Me.評価3TB_Multi.BackColor = System.Drawing.Color.White
        Me.評価3TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価3TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.評価3TB_Multi.Location = New System.Drawing.Point(611, 840)
        Me.評価3TB_Multi.MaxLength = 3000
        Me.評価3TB_Multi.Multiline = True
        Me.評価3TB_Multi.Name = "評価3TB_Multi"
        Me.評価3TB_Multi.Size = New System.Drawing.Size(150, 127)
        Me.評価3TB_Multi.TabIndex = 163
        Me.評価3TB_Multi.TabStop = False
        '
        '必観325
        '
        Me.必観325.BackColor = System.Drawing.Color.White
        Me.必観325.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観325.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観325.Location = New System.Drawing.Point(368, 709)
        Me.必観325.MaxLength = 2
        Me.必観325.Name = "必観325"
        Me.必観325.Size = New System.Drawing.Size(20, 12)
        Me.必観325.TabIndex = 109
        Me.必観325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観125
        '
        Me.必観125.BackColor = System.Drawing.Color.White
        Me.必観125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観125.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観125.Location = New System.Drawing.Point(320, 709)
        Me.必観125.MaxLength = 2
        Me.必観125.Name = "必観125"
        Me.必観125.Size = New System.Drawing.Size(20, 12)
        Me.必観125.TabIndex = 29
        Me.必観125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観225
        '
        Me.必観225.BackColor = System.Drawing.Color.White
        Me.必観225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観225.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観225.Location = New System.Drawing.Point(344, 709)
        Me.必観225.MaxLength = 2
        Me.必観225.Name = "必観225"
        Me.必観225.Size = New System.Drawing.Size(20, 12)
        Me.必観225.TabIndex = 69
        Me.必観225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観224
        '
        Me.必観224.BackColor = System.Drawing.Color.White
        Me.必観224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観224.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観224.Location = New System.Drawing.Point(344, 689)
        Me.必観224.MaxLength = 2
        Me.必観224.Name = "必観224"
        Me.必観224.Size = New System.Drawing.Size(20, 12)
        Me.必観224.TabIndex = 68
        Me.必観224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観124
        '
        Me.必観124.BackColor = System.Drawing.Color.White
        Me.必観124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観124.Location = New System.Drawing.Point(320, 689)
        Me.必観124.MaxLength = 2
        Me.必観124.Name = "必観124"
        Me.必観124.Size = New System.Drawing.Size(20, 12)
        Me.必観124.TabIndex = 28
        Me.必観124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観223
        '
        Me.必観223.BackColor = System.Drawing.Color.White
        Me.必観223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観223.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観223.Location = New System.Drawing.Point(344, 670)
        Me.必観223.MaxLength = 2
        Me.必観223.Name = "必観223"
        Me.必観223.Size = New System.Drawing.Size(20, 12)
        Me.必観223.TabIndex = 67
        Me.必観223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観123
        '
        Me.必観123.BackColor = System.Drawing.Color.White
        Me.必観123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観123.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観123.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観123.Location = New System.Drawing.Point(320, 670)
        Me.必観123.MaxLength = 2
        Me.必観123.Name = "必観123"
        Me.必観123.Size = New System.Drawing.Size(20, 12)
        Me.必観123.TabIndex = 27
        Me.必観123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観222
        '
        Me.必観222.BackColor = System.Drawing.Color.White
        Me.必観222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観222.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観222.Location = New System.Drawing.Point(344, 651)
        Me.必観222.MaxLength = 2
        Me.必観222.Name = "必観222"
        Me.必観222.Size = New System.Drawing.Size(20, 12)
        Me.必観222.TabIndex = 66
        Me.必観222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観322
        '
        Me.必観322.BackColor = System.Drawing.Color.White
        Me.必観322.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観322.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観322.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観322.Location = New System.Drawing.Point(368, 651)
        Me.必観322.MaxLength = 2
        Me.必観322.Name = "必観322"
        Me.必観322.Size = New System.Drawing.Size(20, 12)
        Me.必観322.TabIndex = 106
        Me.必観322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観323
        '
        Me.必観323.BackColor = System.Drawing.Color.White
        Me.必観323.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観323.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観323.Location = New System.Drawing.Point(368, 670)
        Me.必観323.MaxLength = 2
        Me.必観323.Name = "必観323"
        Me.必観323.Size = New System.Drawing.Size(20, 12)
        Me.必観323.TabIndex = 107
        Me.必観323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観324
        '
        Me.必観324.BackColor = System.Drawing.Color.White
        Me.必観324.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観324.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観324.Location = New System.Drawing.Point(368, 689)
        Me.必観324.MaxLength = 2
        Me.必観324.Name = "必観324"
        Me.必観324.Size = New System.Drawing.Size(20, 12)
        Me.必観324.TabIndex = 108
        Me.必観324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観324
        '
        Me.選観324.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観324.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観324.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観324.Location = New System.Drawing.Point(798, 125)
        Me.選観324.MaxLength = 2
        Me.選観324.Name = "選観324"
        Me.選観324.Size = New System.Drawing.Size(3, 12)
        Me.選観324.TabIndex = 258
        Me.選観324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観324.Visible = False
        '
        '選観222
        '
        Me.選観222.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観222.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観222.Location = New System.Drawing.Point(344, 1014)
        Me.選観222.MaxLength = 2
        Me.選観222.Name = "選観222"
        Me.選観222.Size = New System.Drawing.Size(20, 12)
        Me.選観222.TabIndex = 216
        Me.選観222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観222.Visible = False
        '
        '選観323
        '
        Me.選観323.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観323.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観323.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観323.Location = New System.Drawing.Point(368, 1110)
        Me.選観323.MaxLength = 2
        Me.選観323.Name = "選観323"
        Me.選観323.Size = New System.Drawing.Size(20, 12)
        Me.選観323.TabIndex = 257
        Me.選観323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観323.Visible = False
        '
        '選観322
        '
        Me.選観322.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観322.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観322.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観322.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観322.Location = New System.Drawing.Point(368, 1014)
        Me.選観322.MaxLength = 2
        Me.選観322.Name = "選観322"
        Me.選観322.Size = New System.Drawing.Size(20, 12)
        Me.選観322.TabIndex = 256
        Me.選観322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観322.Visible = False
        '
        '選観223
        '
        Me.選観223.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観223.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観223.Location = New System.Drawing.Point(344, 1110)
        Me.選観223.MaxLength = 2
        Me.選観223.Name = "選観223"
        Me.選観223.Size = New System.Drawing.Size(20, 12)
        Me.選観223.TabIndex = 217
        Me.選観223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観223.Visible = False
        '
        '選観224
        '
        Me.選観224.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観224.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観224.Location = New System.Drawing.Point(793, 125)
        Me.選観224.MaxLength = 2
        Me.選観224.Name = "選観224"
        Me.選観224.Size = New System.Drawing.Size(3, 12)
        Me.選観224.TabIndex = 218
        Me.選観224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観224.Visible = False
        '
        '選観124
        '
        Me.選観124.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観124.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観124.Location = New System.Drawing.Point(788, 125)
        Me.選観124.MaxLength = 2
        Me.選観124.Name = "選観124"
        Me.選観124.Size = New System.Drawing.Size(3, 12)
        Me.選観124.TabIndex = 178
        Me.選観124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観124.Visible = False
        '
        '選観123
        '
        Me.選観123.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観123.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観123.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観123.Location = New System.Drawing.Point(320, 1110)
        Me.選観123.MaxLength = 2
        Me.選観123.Name = "選観123"
        Me.選観123.Size = New System.Drawing.Size(20, 12)
        Me.選観123.TabIndex = 177
        Me.選観123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観123.Visible = False
        '
        '選観122
        '
        Me.選観122.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観122.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観122.Location = New System.Drawing.Point(320, 1014)
        Me.選観122.MaxLength = 2
        Me.選観122.Name = "選観122"
        Me.選観122.Size = New System.Drawing.Size(20, 12)
        Me.選観122.TabIndex = 176
        Me.選観122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観122.Visible = False
        '
        '選観219
        '
        Me.選観219.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観219.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観219.Location = New System.Drawing.Point(344, 726)
        Me.選観219.MaxLength = 2
        Me.選観219.Name = "選観219"
        Me.選観219.Size = New System.Drawing.Size(20, 12)
        Me.選観219.TabIndex = 213
        Me.選観219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観219.Visible = False
        '
        '選観318
        '
        Me.選観318.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観318.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観318.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観318.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観318.Location = New System.Drawing.Point(368, 630)
        Me.選観318.MaxLength = 2
        Me.選観318.Name = "選観318"
        Me.選観318.Size = New System.Drawing.Size(20, 12)
        Me.選観318.TabIndex = 252
        Me.選観318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観318.Visible = False
        '
        '選観218
        '
        Me.選観218.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観218.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観218.Location = New System.Drawing.Point(344, 630)
        Me.選観218.MaxLength = 2
        Me.選観218.Name = "選観218"
        Me.選観218.Size = New System.Drawing.Size(20, 12)
        Me.選観218.TabIndex = 212
        Me.選観218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観218.Visible = False
        '
        '選観118
        '
        Me.選観118.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観118.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観118.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観118.Location = New System.Drawing.Point(320, 630)
        Me.選観118.MaxLength = 2
        Me.選観118.Name = "選観118"
        Me.選観118.Size = New System.Drawing.Size(20, 12)
        Me.選観118.TabIndex = 172
        Me.選観118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観118.Visible = False
        '
        '選観119
        '
        Me.選観119.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観119.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観119.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観119.Location = New System.Drawing.Point(320, 726)
        Me.選観119.MaxLength = 2
        Me.選観119.Name = "選観119"
        Me.選観119.Size = New System.Drawing.Size(20, 12)
        Me.選観119.TabIndex = 173
        Me.選観119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観119.Visible = False
        '
        '選観220
        '
        Me.選観220.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観220.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観220.Location = New System.Drawing.Point(344, 822)
        Me.選観220.MaxLength = 2
        Me.選観220.Name = "選観220"
        Me.選観220.Size = New System.Drawing.Size(20, 12)
        Me.選観220.TabIndex = 214
        Me.選観220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観220.Visible = False
        '
        '選観120
        '
        Me.選観120.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観120.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観120.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観120.Location = New System.Drawing.Point(320, 822)
        Me.選観120.MaxLength = 2
        Me.選観120.Name = "選観120"
        Me.選観120.Size = New System.Drawing.Size(20, 12)
        Me.選観120.TabIndex = 174
        Me.選観120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観120.Visible = False
        '
        '選観320
        '
        Me.選観320.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観320.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観320.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観320.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観320.Location = New System.Drawing.Point(368, 822)
        Me.選観320.MaxLength = 2
        Me.選観320.Name = "選観320"
        Me.選観320.Size = New System.Drawing.Size(20, 12)
        Me.選観320.TabIndex = 254
        Me.選観320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観320.Visible = False
        '
        '選観319
        '
        Me.選観319.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観319.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観319.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観319.Location = New System.Drawing.Point(368, 726)
        Me.選観319.MaxLength = 2
        Me.選観319.Name = "選観319"
        Me.選観319.Size = New System.Drawing.Size(20, 12)
        Me.選観319.TabIndex = 253
        Me.選観319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観319.Visible = False
        '
        '選観134
        '
        Me.選観134.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観134.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観134.Location = New System.Drawing.Point(62, 1014)
        Me.選観134.MaxLength = 2
        Me.選観134.Name = "選観134"
        Me.選観134.Size = New System.Drawing.Size(241, 12)
        Me.選観134.TabIndex = 188
        Me.選観134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観134.Visible = False
        '
        '選観234
        '
        Me.選観234.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観234.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観234.Location = New System.Drawing.Point(783, 61)
        Me.選観234.MaxLength = 2
        Me.選観234.Name = "選観234"
        Me.選観234.Size = New System.Drawing.Size(3, 12)
        Me.選観234.TabIndex = 228
        Me.選観234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観234.Visible = False
        '
        '選観334
        '
        Me.選観334.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観334.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観334.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観334.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観334.Location = New System.Drawing.Point(783, 157)
        Me.選観334.MaxLength = 2
        Me.選観334.Name = "選観334"
        Me.選観334.Size = New System.Drawing.Size(3, 12)
        Me.選観334.TabIndex = 268
        Me.選観334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観334.Visible = False
        '
        '選観332
        '
        Me.選観332.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観332.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観332.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観332.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観332.Location = New System.Drawing.Point(779, 189)
        Me.選観332.MaxLength = 2
        Me.選観332.Name = "選観332"
        Me.選観332.Size = New System.Drawing.Size(3, 12)
        Me.選観332.TabIndex = 266
        Me.選観332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観332.Visible = False
        '
        '選観232
        '
        Me.選観232.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観232.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観232.Location = New System.Drawing.Point(779, 93)
        Me.選観232.MaxLength = 2
        Me.選観232.Name = "選観232"
        Me.選観232.Size = New System.Drawing.Size(3, 12)
        Me.選観232.TabIndex = 226
        Me.選観232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観232.Visible = False
        '
        '選観331
        '
        Me.選観331.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観331.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観331.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観331.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観331.Location = New System.Drawing.Point(779, 173)
        Me.選観331.MaxLength = 2
        Me.選観331.Name = "選観331"
        Me.選観331.Size = New System.Drawing.Size(3, 12)
        Me.選観331.TabIndex = 265
        Me.選観331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観331.Visible = False
        '
        '選観231
        '
        Me.選観231.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観231.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観231.Location = New System.Drawing.Point(779, 77)
        Me.選観231.MaxLength = 2
        Me.選観231.Name = "選観231"
        Me.選観231.Size = New System.Drawing.Size(3, 12)
        Me.選観231.TabIndex = 225
        Me.選観231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観231.Visible = False
        '
        '選観230
        '
        Me.選観230.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観230.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観230.Location = New System.Drawing.Point(779, 61)
        Me.選観230.MaxLength = 2
        Me.選観230.Name = "選観230"
        Me.選観230.Size = New System.Drawing.Size(3, 12)
        Me.選観230.TabIndex = 224
        Me.選観230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観230.Visible = False
        '
        '選観330
        '
        Me.選観330.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観330.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観330.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観330.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観330.Location = New System.Drawing.Point(779, 157)
        Me.選観330.MaxLength = 2
        Me.選観330.Name = "選観330"
        Me.選観330.Size = New System.Drawing.Size(3, 12)
        Me.選観330.TabIndex = 264
        Me.選観330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観330.Visible = False
        '
        '選観328
        '
        Me.選観328.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観328.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観328.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観328.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観328.Location = New System.Drawing.Point(783, 125)
        Me.選観328.MaxLength = 2
        Me.選観328.Name = "選観328"
        Me.選観328.Size = New System.Drawing.Size(3, 12)
        Me.選観328.TabIndex = 262
        Me.選観328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観328.Visible = False
        '
        '選観228
        '
        Me.選観228.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観228.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観228.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観228.Location = New System.Drawing.Point(26, 1091)
        Me.選観228.MaxLength = 2
        Me.選観228.Name = "選観228"
        Me.選観228.Size = New System.Drawing.Size(20, 12)
        Me.選観228.TabIndex = 222
        Me.選観228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観228.Visible = False
        '
        '選観327
        '
        Me.選観327.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観327.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観327.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観327.Location = New System.Drawing.Point(62, 1110)
        Me.選観327.MaxLength = 2
        Me.選観327.Name = "選観327"
        Me.選観327.Size = New System.Drawing.Size(241, 12)
        Me.選観327.TabIndex = 261
        Me.選観327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観327.Visible = False
        '
        '選観227
        '
        Me.選観227.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観227.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観227.Location = New System.Drawing.Point(62, 1073)
        Me.選観227.MaxLength = 2
        Me.選観227.Name = "選観227"
        Me.選観227.Size = New System.Drawing.Size(241, 12)
        Me.選観227.TabIndex = 221
        Me.選観227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観227.Visible = False
        '
        '選観326
        '
        Me.選観326.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観326.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観326.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観326.Location = New System.Drawing.Point(62, 1091)
        Me.選観326.MaxLength = 2
        Me.選観326.Name = "選観326"
        Me.選観326.Size = New System.Drawing.Size(241, 12)
        Me.選観326.TabIndex = 260
        Me.選観326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観326.Visible = False
        '
        '選観226
        '
        Me.選観226.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観226.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観226.Location = New System.Drawing.Point(62, 1053)
        Me.選観226.MaxLength = 2
        Me.選観226.Name = "選観226"
        Me.選観226.Size = New System.Drawing.Size(241, 12)
        Me.選観226.TabIndex = 220
        Me.選観226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観226.Visible = False
        '
        '選観126
        '
        Me.選観126.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観126.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観126.Location = New System.Drawing.Point(62, 245)
        Me.選観126.MaxLength = 2
        Me.選観126.Name = "選観126"
        Me.選観126.Size = New System.Drawing.Size(241, 12)
        Me.選観126.TabIndex = 180
        Me.選観126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観126.Visible = False
        '
        '選観127
        '
        Me.選観127.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観127.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観127.Location = New System.Drawing.Point(62, 342)
        Me.選観127.MaxLength = 2
        Me.選観127.Name = "選観127"
        Me.選観127.Size = New System.Drawing.Size(241, 12)
        Me.選観127.TabIndex = 181
        Me.選観127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観127.Visible = False
        '
        '選観128
        '
        Me.選観128.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観128.ImeMode = System.Windows.Forms.ImeMode.[On]
    End Sub

End Class
