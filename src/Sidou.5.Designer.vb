Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.選観121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観121.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観121.Location = New System.Drawing.Point(320, 918)
        Me.選観121.MaxLength = 2
        Me.選観121.Name = "選観121"
        Me.選観121.Size = New System.Drawing.Size(20, 12)
        Me.選観121.TabIndex = 5577
        Me.選観121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観121.Visible = False
        '
        '選観317
        '
        Me.選観317.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観317.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観317.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観317.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観317.Location = New System.Drawing.Point(368, 534)
        Me.選観317.MaxLength = 2
        Me.選観317.Name = "選観317"
        Me.選観317.Size = New System.Drawing.Size(20, 12)
        Me.選観317.TabIndex = 5576
        Me.選観317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観317.Visible = False
        '
        '選観217
        '
        Me.選観217.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観217.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観217.Location = New System.Drawing.Point(344, 534)
        Me.選観217.MaxLength = 2
        Me.選観217.Name = "選観217"
        Me.選観217.Size = New System.Drawing.Size(20, 12)
        Me.選観217.TabIndex = 5575
        Me.選観217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観217.Visible = False
        '
        '選観117
        '
        Me.選観117.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観117.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観117.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観117.Location = New System.Drawing.Point(320, 534)
        Me.選観117.MaxLength = 2
        Me.選観117.Name = "選観117"
        Me.選観117.Size = New System.Drawing.Size(20, 12)
        Me.選観117.TabIndex = 5574
        Me.選観117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観117.Visible = False
        '
        '選観313
        '
        Me.選観313.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観313.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観313.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観313.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観313.Location = New System.Drawing.Point(798, 189)
        Me.選観313.MaxLength = 2
        Me.選観313.Name = "選観313"
        Me.選観313.Size = New System.Drawing.Size(3, 12)
        Me.選観313.TabIndex = 5573
        Me.選観313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観313.Visible = False
        '
        '選観213
        '
        Me.選観213.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観213.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観213.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観213.Location = New System.Drawing.Point(793, 189)
        Me.選観213.MaxLength = 2
        Me.選観213.Name = "選観213"
        Me.選観213.Size = New System.Drawing.Size(3, 12)
        Me.選観213.TabIndex = 5572
        Me.選観213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観213.Visible = False
        '
        '選観113
        '
        Me.選観113.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観113.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観113.Location = New System.Drawing.Point(788, 189)
        Me.選観113.MaxLength = 2
        Me.選観113.Name = "選観113"
        Me.選観113.Size = New System.Drawing.Size(3, 12)
        Me.選観113.TabIndex = 5571
        Me.選観113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観113.Visible = False
        '
        '選観309
        '
        Me.選観309.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観309.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観309.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観309.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観309.Location = New System.Drawing.Point(798, 109)
        Me.選観309.MaxLength = 2
        Me.選観309.Name = "選観309"
        Me.選観309.Size = New System.Drawing.Size(3, 12)
        Me.選観309.TabIndex = 5570
        Me.選観309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観309.Visible = False
        '
        '選観209
        '
        Me.選観209.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観209.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観209.Location = New System.Drawing.Point(793, 109)
        Me.選観209.MaxLength = 2
        Me.選観209.Name = "選観209"
        Me.選観209.Size = New System.Drawing.Size(3, 12)
        Me.選観209.TabIndex = 5569
        Me.選観209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観209.Visible = False
        '
        '選観109
        '
        Me.選観109.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観109.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観109.Location = New System.Drawing.Point(788, 109)
        Me.選観109.MaxLength = 2
        Me.選観109.Name = "選観109"
        Me.選観109.Size = New System.Drawing.Size(3, 12)
        Me.選観109.TabIndex = 5568
        Me.選観109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観109.Visible = False
        '
        '選観304
        '
        Me.選観304.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観304.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観304.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観304.Location = New System.Drawing.Point(368, 1092)
        Me.選観304.MaxLength = 2
        Me.選観304.Name = "選観304"
        Me.選観304.Size = New System.Drawing.Size(20, 12)
        Me.選観304.TabIndex = 5567
        Me.選観304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観304.Visible = False
        '
        '選観204
        '
        Me.選観204.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観204.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観204.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観204.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観204.Location = New System.Drawing.Point(344, 1092)
        Me.選観204.MaxLength = 2
        Me.選観204.Name = "選観204"
        Me.選観204.Size = New System.Drawing.Size(20, 12)
        Me.選観204.TabIndex = 5566
        Me.選観204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観204.Visible = False
        '
        '選観104
        '
        Me.選観104.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観104.Location = New System.Drawing.Point(320, 1092)
        Me.選観104.MaxLength = 2
        Me.選観104.Name = "選観104"
        Me.選観104.Size = New System.Drawing.Size(20, 12)
        Me.選観104.TabIndex = 5565
        Me.選観104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観104.Visible = False
        '
        '観点3TB_Multi
        '
        Me.観点3TB_Multi.BackColor = System.Drawing.Color.White
        Me.観点3TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.観点3TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.観点3TB_Multi.Location = New System.Drawing.Point(520, 840)
        Me.観点3TB_Multi.MaxLength = 3000
        Me.観点3TB_Multi.Multiline = True
        Me.観点3TB_Multi.Name = "観点3TB_Multi"
        Me.観点3TB_Multi.Size = New System.Drawing.Size(90, 127)
        Me.観点3TB_Multi.TabIndex = 162
        Me.観点3TB_Multi.TabStop = False
        '
        '観点2TB_Multi
        '
        Me.観点2TB_Multi.BackColor = System.Drawing.Color.White
        Me.観点2TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.観点2TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.観点2TB_Multi.Location = New System.Drawing.Point(520, 708)
        Me.観点2TB_Multi.MaxLength = 3000
        Me.観点2TB_Multi.Multiline = True
        Me.観点2TB_Multi.Name = "観点2TB_Multi"
        Me.観点2TB_Multi.Size = New System.Drawing.Size(90, 127)
        Me.観点2TB_Multi.TabIndex = 159
        Me.観点2TB_Multi.TabStop = False
        '
        '観点1TB_Multi
        '
        Me.観点1TB_Multi.BackColor = System.Drawing.Color.White
        Me.観点1TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.観点1TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.観点1TB_Multi.Location = New System.Drawing.Point(520, 577)
        Me.観点1TB_Multi.MaxLength = 3000
        Me.観点1TB_Multi.Multiline = True
        Me.観点1TB_Multi.Name = "観点1TB_Multi"
        Me.観点1TB_Multi.Size = New System.Drawing.Size(90, 127)
        Me.観点1TB_Multi.TabIndex = 156
        Me.観点1TB_Multi.TabStop = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(739, 13)
        Me.TextBox19.MaxLength = 2
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(18, 12)
        Me.TextBox19.TabIndex = 5263
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "３"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(702, 13)
        Me.TextBox18.MaxLength = 2
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(18, 12)
        Me.TextBox18.TabIndex = 5262
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "２"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(666, 13)
        Me.TextBox17.MaxLength = 2
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(18, 12)
        Me.TextBox17.TabIndex = 5261
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "１"
        '
        '学級表1TB
        '
        Me.学級表1TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.学級表1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.学級表1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級表1TB.Location = New System.Drawing.Point(657, 29)
        Me.学級表1TB.MaxLength = 2
        Me.学級表1TB.Name = "学級表1TB"
        Me.学級表1TB.Size = New System.Drawing.Size(30, 12)
        Me.学級表1TB.TabIndex = 5374
        Me.学級表1TB.TabStop = False
        Me.学級表1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学級表2TB
        '
        Me.学級表2TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.学級表2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.学級表2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級表2TB.Location = New System.Drawing.Point(693, 29)
        Me.学級表2TB.MaxLength = 2
        Me.学級表2TB.Name = "学級表2TB"
        Me.学級表2TB.Size = New System.Drawing.Size(30, 12)
        Me.学級表2TB.TabIndex = 5377
        Me.学級表2TB.TabStop = False
        Me.学級表2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学級表3TB
        '
        Me.学級表3TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.学級表3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.学級表3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級表3TB.Location = New System.Drawing.Point(729, 29)
        Me.学級表3TB.MaxLength = 2
        Me.学級表3TB.Name = "学級表3TB"
        Me.学級表3TB.Size = New System.Drawing.Size(30, 12)
        Me.学級表3TB.TabIndex = 5376
        Me.学級表3TB.TabStop = False
        Me.学級表3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '番号表3TB
        '
        Me.番号表3TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.番号表3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.番号表3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.番号表3TB.Location = New System.Drawing.Point(729, 45)
        Me.番号表3TB.MaxLength = 2
        Me.番号表3TB.Name = "番号表3TB"
        Me.番号表3TB.Size = New System.Drawing.Size(30, 12)
        Me.番号表3TB.TabIndex = 5379
        Me.番号表3TB.TabStop = False
        Me.番号表3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '番号表2TB
        '
        Me.番号表2TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.番号表2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.番号表2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.番号表2TB.Location = New System.Drawing.Point(693, 45)
        Me.番号表2TB.MaxLength = 2
        Me.番号表2TB.Name = "番号表2TB"
        Me.番号表2TB.Size = New System.Drawing.Size(30, 12)
        Me.番号表2TB.TabIndex = 5378
        Me.番号表2TB.TabStop = False
        Me.番号表2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '番号表1TB
        '
        Me.番号表1TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.番号表1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.番号表1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.番号表1TB.Location = New System.Drawing.Point(657, 45)
        Me.番号表1TB.MaxLength = 2
        Me.番号表1TB.Name = "番号表1TB"
        Me.番号表1TB.Size = New System.Drawing.Size(30, 12)
        Me.番号表1TB.TabIndex = 5375
        Me.番号表1TB.TabStop = False
        Me.番号表1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.Navy
        Me.TextBox21.Location = New System.Drawing.Point(587, 45)
        Me.TextBox21.MaxLength = 2
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(57, 12)
        Me.TextBox21.TabIndex = 5265
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "整理番号"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Navy
        Me.TextBox16.Location = New System.Drawing.Point(582, 13)
        Me.TextBox16.MaxLength = 2
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(57, 12)
        Me.TextBox16.TabIndex = 5260
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "区分＼学年"
        '
        '評価2TB_Multi
        '
        Me.評価2TB_Multi.BackColor = System.Drawing.Color.White
        Me.評価2TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価2TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.評価2TB_Multi.Location = New System.Drawing.Point(611, 708)
        Me.評価2TB_Multi.MaxLength = 3000
        Me.評価2TB_Multi.Multiline = True
        Me.評価2TB_Multi.Name = "評価2TB_Multi"
        Me.評価2TB_Multi.Size = New System.Drawing.Size(150, 127)
        Me.評価2TB_Multi.TabIndex = 160
        Me.評価2TB_Multi.TabStop = False
        '
        '評価1TB_Multi
        '
        Me.評価1TB_Multi.BackColor = System.Drawing.Color.White
        Me.評価1TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価1TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.評価1TB_Multi.Location = New System.Drawing.Point(611, 577)
        Me.評価1TB_Multi.MaxLength = 3000
        Me.評価1TB_Multi.Multiline = True
        Me.評価1TB_Multi.Name = "評価1TB_Multi"
        Me.評価1TB_Multi.Size = New System.Drawing.Size(150, 127)
        Me.評価1TB_Multi.TabIndex = 157
        Me.評価1TB_Multi.TabStop = False
        '
        '学習活動3TB_Multi
        '
        Me.学習活動3TB_Multi.BackColor = System.Drawing.Color.White
        Me.学習活動3TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学習活動3TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学習活動3TB_Multi.Location = New System.Drawing.Point(416, 840)
        Me.学習活動3TB_Multi.MaxLength = 3000
        Me.学習活動3TB_Multi.Multiline = True
        Me.学習活動3TB_Multi.Name = "学習活動3TB_Multi"
        Me.学習活動3TB_Multi.Size = New System.Drawing.Size(102, 127)
        Me.学習活動3TB_Multi.TabIndex = 161
        Me.学習活動3TB_Multi.TabStop = False
        '
        '学習活動2TB_Multi
        '
        Me.学習活動2TB_Multi.BackColor = System.Drawing.Color.White
        Me.学習活動2TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学習活動2TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学習活動2TB_Multi.Location = New System.Drawing.Point(416, 708)
        Me.学習活動2TB_Multi.MaxLength = 3000
        Me.学習活動2TB_Multi.Multiline = True
        Me.学習活動2TB_Multi.Name = "学習活動2TB_Multi"
        Me.学習活動2TB_Multi.Size = New System.Drawing.Size(102, 127)
        Me.学習活動2TB_Multi.TabIndex = 158
        Me.学習活動2TB_Multi.TabStop = False
        '
        '学習活動1TB_Multi
        '
        Me.学習活動1TB_Multi.BackColor = System.Drawing.Color.White
        Me.学習活動1TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学習活動1TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学習活動1TB_Multi.Location = New System.Drawing.Point(416, 577)
        Me.学習活動1TB_Multi.MaxLength = 3000
        Me.学習活動1TB_Multi.Multiline = True
        Me.学習活動1TB_Multi.Name = "学習活動1TB_Multi"
        Me.学習活動1TB_Multi.Size = New System.Drawing.Size(102, 127)
        Me.学習活動1TB_Multi.TabIndex = 155
        Me.学習活動1TB_Multi.TabStop = False
        '
        '必観131
        '
        Me.必観131.BackColor = System.Drawing.Color.White
        Me.必観131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観131.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観131.Location = New System.Drawing.Point(320, 861)
        Me.必観131.MaxLength = 2
        Me.必観131.Name = "必観131"
        Me.必観131.Size = New System.Drawing.Size(20, 12)
        Me.必観131.TabIndex = 35
        Me.必観131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観230
        '
        Me.必観230.BackColor = System.Drawing.Color.White
        Me.必観230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観230.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観230.Location = New System.Drawing.Point(344, 842)
        Me.必観230.MaxLength = 2
        Me.必観230.Name = "必観230"
        Me.必観230.Size = New System.Drawing.Size(20, 12)
        Me.必観230.TabIndex = 74
        Me.必観230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評29
        '
        Me.選評29.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評29.Location = New System.Drawing.Point(795, 293)
        Me.選評29.MaxLength = 2
        Me.選評29.Name = "選評29"
        Me.選評29.Size = New System.Drawing.Size(4, 12)
        Me.選評29.TabIndex = 293
        Me.選評29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評29.Visible = False
        '
        '必観330
        '
        Me.必観330.BackColor = System.Drawing.Color.White
        Me.必観330.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観330.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観330.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観330.Location = New System.Drawing.Point(368, 842)
        Me.必観330.MaxLength = 2
        Me.必観330.Name = "必観330"
        Me.必観330.Size = New System.Drawing.Size(20, 12)
        Me.必観330.TabIndex = 114
        Me.必観330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観329
        '
        Me.必観329.BackColor = System.Drawing.Color.White
        Me.必観329.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観329.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観329.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観329.Location = New System.Drawing.Point(368, 804)
        Me.必観329.MaxLength = 2
        Me.必観329.Name = "必観329"
        Me.必観329.Size = New System.Drawing.Size(20, 12)
        Me.必観329.TabIndex = 113
        Me.必観329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評28
        '
        Me.選評28.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評28.Location = New System.Drawing.Point(789, 293)
        Me.選評28.MaxLength = 2
        Me.選評28.Name = "選評28"
        Me.選評28.Size = New System.Drawing.Size(4, 12)
        Me.選評28.TabIndex = 292
        Me.選評28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評28.Visible = False
        '
        '必観328
        '
        Me.必観328.BackColor = System.Drawing.Color.White
        Me.必観328.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観328.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観328.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観328.Location = New System.Drawing.Point(368, 784)
        Me.必観328.MaxLength = 2
        Me.必観328.Name = "必観328"
        Me.必観328.Size = New System.Drawing.Size(20, 12)
        Me.必観328.TabIndex = 112
        Me.必観328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観128
        '
        Me.必観128.BackColor = System.Drawing.Color.White
        Me.必観128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観128.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観128.Location = New System.Drawing.Point(320, 784)
        Me.必観128.MaxLength = 2
        Me.必観128.Name = "必観128"
        Me.必観128.Size = New System.Drawing.Size(20, 12)
        Me.必観128.TabIndex = 32
        Me.必観128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評27
        '
        Me.選評27.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評27.Location = New System.Drawing.Point(782, 293)
        Me.選評27.MaxLength = 2
        Me.選評27.Name = "選評27"
        Me.選評27.Size = New System.Drawing.Size(4, 12)
        Me.選評27.TabIndex = 291
        Me.選評27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評27.Visible = False
        '
        '必観228
        '
        Me.必観228.BackColor = System.Drawing.Color.White
        Me.必観228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観228.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観228.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観228.Location = New System.Drawing.Point(344, 784)
        Me.必観228.MaxLength = 2
        Me.必観228.Name = "必観228"
        Me.必観228.Size = New System.Drawing.Size(20, 12)
        Me.必観228.TabIndex = 72
        Me.必観228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評36
        '
        Me.選評36.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評36.Location = New System.Drawing.Point(775, 316)
        Me.選評36.MaxLength = 2
        Me.選評36.Name = "選評36"
        Me.選評36.Size = New System.Drawing.Size(4, 12)
        Me.選評36.TabIndex = 300
        Me.選評36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評36.Visible = False
        '
        '必観229
        '
        Me.必観229.BackColor = System.Drawing.Color.White
        Me.必観229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観229.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観229.Location = New System.Drawing.Point(344, 804)
        Me.必観229.MaxLength = 2
        Me.必観229.Name = "必観229"
        Me.必観229.Size = New System.Drawing.Size(20, 12)
        Me.必観229.TabIndex = 73
        Me.必観229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評26
        '
        Me.選評26.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評26.Location = New System.Drawing.Point(776, 293)
        Me.選評26.MaxLength = 2
        Me.選評26.Name = "選評26"
        Me.選評26.Size = New System.Drawing.Size(4, 12)
        Me.選評26.TabIndex = 290
        Me.選評26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評26.Visible = False
        '
        '必観130
        '
        Me.必観130.BackColor = System.Drawing.Color.White
        Me.必観130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観130.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観130.Location = New System.Drawing.Point(320, 842)
        Me.必観130.MaxLength = 2
        Me.必観130.Name = "必観130"
        Me.必観130.Size = New System.Drawing.Size(20, 12)
        Me.必観130.TabIndex = 34
        Me.必観130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評35
        '
        Me.選評35.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評35.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選評35.Location = New System.Drawing.Point(769, 316)
        Me.選評35.MaxLength = 2
        Me.選評35.Name = "選評35"
        Me.選評35.Size = New System.Drawing.Size(3, 12)
        Me.選評35.TabIndex = 299
        Me.選評35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評35.Visible = False
        '
        '必観129
        '
        Me.必観129.BackColor = System.Drawing.Color.White
        Me.必観129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観129.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観129.Location = New System.Drawing.Point(320, 804)
        Me.必観129.MaxLength = 2
        Me.必観129.Name = "必観129"
        Me.必観129.Size = New System.Drawing.Size(20, 12)
        Me.必観129.TabIndex = 33
        Me.必観129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評25
        '
        Me.選評25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評25.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選評25.Location = New System.Drawing.Point(769, 293)
        Me.選評25.MaxLength = 2
        Me.選評25.Name = "選評25"
        Me.選評25.Size = New System.Drawing.Size(3, 12)
        Me.選評25.TabIndex = 289
        Me.選評25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評25.Visible = False
        '
        '必観231
        '
        Me.必観231.BackColor = System.Drawing.Color.White
        Me.必観231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観231.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観231.Location = New System.Drawing.Point(344, 861)
        Me.必観231.MaxLength = 2
        Me.必観231.Name = "必観231"
        Me.必観231.Size = New System.Drawing.Size(20, 12)
        Me.必観231.TabIndex = 75
        Me.必観231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評34
        '
        Me.選評34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評34.Location = New System.Drawing.Point(717, 221)
        Me.選評34.MaxLength = 2
        Me.選評34.Name = "選評34"
        Me.選評34.Size = New System.Drawing.Size(41, 12)
        Me.選評34.TabIndex = 298
        Me.選評34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評34.Visible = False
        '
        '必観331
        '
        Me.必観331.BackColor = System.Drawing.Color.White
        Me.必観331.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観331.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観331.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観331.Location = New System.Drawing.Point(368, 861)
        Me.必観331.MaxLength = 2
        Me.必観331.Name = "必観331"
        Me.必観331.Size = New System.Drawing.Size(20, 12)
        Me.必観331.TabIndex = 115
        Me.必観331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評24
        '
        Me.選評24.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評24.Location = New System.Drawing.Point(670, 221)
        Me.選評24.MaxLength = 2
        Me.選評24.Name = "選評24"
        Me.選評24.Size = New System.Drawing.Size(42, 12)
        Me.選評24.TabIndex = 288
        Me.選評24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評24.Visible = False
        '
        '必観332
        '
        Me.必観332.BackColor = System.Drawing.Color.White
        Me.必観332.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観332.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観332.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観332.Location = New System.Drawing.Point(368, 880)
        Me.必観332.MaxLength = 2
        Me.必観332.Name = "必観332"
        Me.必観332.Size = New System.Drawing.Size(20, 12)
        Me.必観332.TabIndex = 116
        Me.必観332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評33
        '
        Me.選評33.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評33.Location = New System.Drawing.Point(728, 292)
        Me.選評33.MaxLength = 2
        Me.選評33.Name = "選評33"
        Me.選評33.Size = New System.Drawing.Size(20, 12)
        Me.選評33.TabIndex = 297
        Me.選評33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評33.Visible = False
        '
        '必観232
        '
        Me.必観232.BackColor = System.Drawing.Color.White
        Me.必観232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観232.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観232.Location = New System.Drawing.Point(344, 880)
        Me.必観232.MaxLength = 2
        Me.必観232.Name = "必観232"
        Me.必観232.Size = New System.Drawing.Size(20, 12)
        Me.必観232.TabIndex = 76
        Me.必観232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評23
        '
        Me.選評23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評23.Location = New System.Drawing.Point(728, 269)
        Me.選評23.MaxLength = 2
        Me.選評23.Name = "選評23"
        Me.選評23.Size = New System.Drawing.Size(20, 12)
        Me.選評23.TabIndex = 287
        Me.選評23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評23.Visible = False
        '
        '必観132
        '
        Me.必観132.BackColor = System.Drawing.Color.White
        Me.必観132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観132.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観132.Location = New System.Drawing.Point(320, 880)
        Me.必観132.MaxLength = 2
        Me.必観132.Name = "必観132"
        Me.必観132.Size = New System.Drawing.Size(20, 12)
        Me.必観132.TabIndex = 36
        Me.必観132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評32
        '
        Me.選評32.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評32.Location = New System.Drawing.Point(682, 292)
        Me.選評32.MaxLength = 2
        Me.選評32.Name = "選評32"
        Me.選評32.Size = New System.Drawing.Size(20, 12)
        Me.選評32.TabIndex = 296
        Me.選評32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評32.Visible = False
        '
        '必観333
        '
        Me.必観333.BackColor = System.Drawing.Color.White
        Me.必観333.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観333.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観333.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観333.Location = New System.Drawing.Point(368, 900)
        Me.必観333.MaxLength = 2
        Me.必観333.Name = "必観333"
        Me.必観333.Size = New System.Drawing.Size(20, 12)
        Me.必観333.TabIndex = 117
        Me.必観333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評22
        '
        Me.選評22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評22.Location = New System.Drawing.Point(682, 268)
        Me.選評22.MaxLength = 2
        Me.選評22.Name = "選評22"
        Me.選評22.Size = New System.Drawing.Size(20, 12)
        Me.選評22.TabIndex = 286
        Me.選評22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評22.Visible = False
        '
        '必観233
        '
        Me.必観233.BackColor = System.Drawing.Color.White
        Me.必観233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観233.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観233.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観233.Location = New System.Drawing.Point(344, 900)
        Me.必観233.MaxLength = 2
        Me.必観233.Name = "必観233"
        Me.必観233.Size = New System.Drawing.Size(20, 12)
        Me.必観233.TabIndex = 77
        Me.必観233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評31
        '
        Me.選評31.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評31.Location = New System.Drawing.Point(634, 292)
        Me.選評31.MaxLength = 2
        Me.選評31.Name = "選評31"
        Me.選評31.Size = New System.Drawing.Size(20, 12)
        Me.選評31.TabIndex = 295
        Me.選評31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評31.Visible = False
        '
        '必観133
        '
        Me.必観133.BackColor = System.Drawing.Color.White
        Me.必観133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観133.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観133.Location = New System.Drawing.Point(320, 900)
        Me.必観133.MaxLength = 2
        Me.必観133.Name = "必観133"
        Me.必観133.Size = New System.Drawing.Size(20, 12)
        Me.必観133.TabIndex = 37
        Me.必観133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選評21
        '
        Me.選評21.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選評21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選評21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選評21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選評21.Location = New System.Drawing.Point(634, 269)
        Me.選評21.MaxLength = 2
        Me.選評21.Name = "選評21"
        Me.選評21.Size = New System.Drawing.Size(20, 12)
        Me.選評21.TabIndex = 285
        Me.選評21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選評21.Visible = False
        '
        '必観334
        '
        Me.必観334.BackColor = System.Drawing.Color.White
        Me.必観334.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観334.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観334.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観334.Location = New System.Drawing.Point(368, 938)
        Me.必観334.MaxLength = 2
        Me.必観334.Name = "必観334"
        Me.必観334.Size = New System.Drawing.Size(20, 12)
        Me.必観334.TabIndex = 118
        Me.必観334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評39
        '
        Me.必評39.BackColor = System.Drawing.Color.White
        Me.必評39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評39.Location = New System.Drawing.Point(586, 292)
        Me.必評39.MaxLength = 2
        Me.必評39.Name = "必評39"
        Me.必評39.Size = New System.Drawing.Size(20, 12)
        Me.必評39.TabIndex = 153
        Me.必評39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観134
        '
        Me.必観134.BackColor = System.Drawing.Color.White
        Me.必観134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観134.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観134.Location = New System.Drawing.Point(320, 938)
        Me.必観134.MaxLength = 2
        Me.必観134.Name = "必観134"
        Me.必観134.Size = New System.Drawing.Size(20, 12)
        Me.必観134.TabIndex = 38
        Me.必観134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評29
        '
        Me.必評29.BackColor = System.Drawing.Color.White
        Me.必評29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評29.Location = New System.Drawing.Point(586, 269)
        Me.必評29.MaxLength = 2
        Me.必評29.Name = "必評29"
        Me.必評29.Size = New System.Drawing.Size(20, 12)
        Me.必評29.TabIndex = 143
        Me.必評29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観234
        '
        Me.必観234.BackColor = System.Drawing.Color.White
        Me.必観234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観234.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観234.Location = New System.Drawing.Point(344, 938)
        Me.必観234.MaxLength = 2
        Me.必観234.Name = "必観234"
        Me.必観234.Size = New System.Drawing.Size(20, 12)
        Me.必観234.TabIndex = 78
        Me.必観234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評38
        '
        Me.必評38.BackColor = System.Drawing.Color.White
        Me.必評38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評38.Location = New System.Drawing.Point(537, 292)
        Me.必評38.MaxLength = 2
        Me.必評38.Name = "必評38"
        Me.必評38.Size = New System.Drawing.Size(20, 12)
        Me.必評38.TabIndex = 152
        Me.必評38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観235
        '
        Me.必観235.BackColor = System.Drawing.Color.White
        Me.必観235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観235.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観235.Location = New System.Drawing.Point(344, 957)
        Me.必観235.MaxLength = 2
        Me.必観235.Name = "必観235"
        Me.必観235.Size = New System.Drawing.Size(20, 12)
        Me.必観235.TabIndex = 79
        Me.必観235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評28
        '
        Me.必評28.BackColor = System.Drawing.Color.White
        Me.必評28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必評28.Location = New System.Drawing.Point(537, 269)
        Me.必評28.MaxLength = 2
        Me.必評28.Name = "必評28"
        Me.必評28.Size = New System.Drawing.Size(20, 12)
        Me.必評28.TabIndex = 142
        Me.必評28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必観335
        '
        Me.必観335.BackColor = System.Drawing.Color.White
        Me.必観335.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観335.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観335.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観335.Location = New System.Drawing.Point(368, 957)
        Me.必観335.MaxLength = 2
        Me.必観335.Name = "必観335"
        Me.必観335.Size = New System.Drawing.Size(20, 12)
        Me.必観335.TabIndex = 119
        Me.必観335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '必評37
        '
        Me.必評37.BackColor = System.Drawing.Color.White
        Me.必評37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必評37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必評37.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

End Class
