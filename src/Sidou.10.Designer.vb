Partial Class Sidou
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sidou))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()


        Me.行動38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動38.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動38.Location = New System.Drawing.Point(766, 206)
        Me.行動38.MaxLength = 2
        Me.行動38.Name = "行動38"
        Me.行動38.Size = New System.Drawing.Size(26, 19)
        Me.行動38.TabIndex = 43
        Me.行動38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動16
        '
        Me.行動16.BackColor = System.Drawing.Color.White
        Me.行動16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動16.Location = New System.Drawing.Point(669, 157)
        Me.行動16.MaxLength = 2
        Me.行動16.Name = "行動16"
        Me.行動16.Size = New System.Drawing.Size(26, 19)
        Me.行動16.TabIndex = 21
        Me.行動16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動28
        '
        Me.行動28.BackColor = System.Drawing.Color.White
        Me.行動28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動28.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動28.Location = New System.Drawing.Point(718, 206)
        Me.行動28.MaxLength = 2
        Me.行動28.Name = "行動28"
        Me.行動28.Size = New System.Drawing.Size(26, 19)
        Me.行動28.TabIndex = 33
        Me.行動28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動25
        '
        Me.行動25.BackColor = System.Drawing.Color.White
        Me.行動25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動25.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動25.Location = New System.Drawing.Point(718, 133)
        Me.行動25.MaxLength = 2
        Me.行動25.Name = "行動25"
        Me.行動25.Size = New System.Drawing.Size(26, 19)
        Me.行動25.TabIndex = 30
        Me.行動25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動19
        '
        Me.行動19.BackColor = System.Drawing.Color.White
        Me.行動19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動19.Location = New System.Drawing.Point(669, 229)
        Me.行動19.MaxLength = 2
        Me.行動19.Name = "行動19"
        Me.行動19.Size = New System.Drawing.Size(26, 19)
        Me.行動19.TabIndex = 24
        Me.行動19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動35
        '
        Me.行動35.BackColor = System.Drawing.Color.White
        Me.行動35.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動35.Location = New System.Drawing.Point(766, 133)
        Me.行動35.MaxLength = 2
        Me.行動35.Name = "行動35"
        Me.行動35.Size = New System.Drawing.Size(26, 19)
        Me.行動35.TabIndex = 40
        Me.行動35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動37
        '
        Me.行動37.BackColor = System.Drawing.Color.White
        Me.行動37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動37.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動37.Location = New System.Drawing.Point(766, 182)
        Me.行動37.MaxLength = 2
        Me.行動37.Name = "行動37"
        Me.行動37.Size = New System.Drawing.Size(26, 19)
        Me.行動37.TabIndex = 42
        Me.行動37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動17
        '
        Me.行動17.BackColor = System.Drawing.Color.White
        Me.行動17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動17.Location = New System.Drawing.Point(669, 182)
        Me.行動17.MaxLength = 2
        Me.行動17.Name = "行動17"
        Me.行動17.Size = New System.Drawing.Size(26, 19)
        Me.行動17.TabIndex = 22
        Me.行動17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動27
        '
        Me.行動27.BackColor = System.Drawing.Color.White
        Me.行動27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動27.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動27.Location = New System.Drawing.Point(718, 182)
        Me.行動27.MaxLength = 2
        Me.行動27.Name = "行動27"
        Me.行動27.Size = New System.Drawing.Size(26, 19)
        Me.行動27.TabIndex = 32
        Me.行動27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動26
        '
        Me.行動26.BackColor = System.Drawing.Color.White
        Me.行動26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動26.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動26.Location = New System.Drawing.Point(718, 157)
        Me.行動26.MaxLength = 2
        Me.行動26.Name = "行動26"
        Me.行動26.Size = New System.Drawing.Size(26, 19)
        Me.行動26.TabIndex = 31
        Me.行動26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動18
        '
        Me.行動18.BackColor = System.Drawing.Color.White
        Me.行動18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動18.Location = New System.Drawing.Point(669, 206)
        Me.行動18.MaxLength = 2
        Me.行動18.Name = "行動18"
        Me.行動18.Size = New System.Drawing.Size(26, 19)
        Me.行動18.TabIndex = 23
        Me.行動18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動36
        '
        Me.行動36.BackColor = System.Drawing.Color.White
        Me.行動36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動36.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動36.Location = New System.Drawing.Point(766, 157)
        Me.行動36.MaxLength = 2
        Me.行動36.Name = "行動36"
        Me.行動36.Size = New System.Drawing.Size(26, 19)
        Me.行動36.TabIndex = 41
        Me.行動36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '裏面LB
        '
        Me.裏面LB.AutoSize = True
        Me.裏面LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.裏面LB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.裏面LB.ForeColor = System.Drawing.Color.Navy
        Me.裏面LB.Location = New System.Drawing.Point(3, 5)
        Me.裏面LB.Name = "裏面LB"
        Me.裏面LB.Size = New System.Drawing.Size(809, 924)
        Me.裏面LB.TabIndex = 5257
        Me.裏面LB.Text = resources.GetString("裏面LB.Text")
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.RBT67)
        Me.Panel9.Controls.Add(Me.RBT68)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.RBT610)
        Me.Panel9.Controls.Add(Me.RBT69)
        Me.Panel9.ForeColor = System.Drawing.Color.Gray
        Me.Panel9.Location = New System.Drawing.Point(812, 648)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(57, 74)
        Me.Panel9.TabIndex = 5260
        Me.ToolTip.SetToolTip(Me.Panel9, "総合所見の印字大きさ")
        '
        'RBT67
        '
        Me.RBT67.AutoSize = True
        Me.RBT67.Location = New System.Drawing.Point(4, 14)
        Me.RBT67.Name = "RBT67"
        Me.RBT67.Size = New System.Drawing.Size(29, 16)
        Me.RBT67.TabIndex = 1593
        Me.RBT67.TabStop = True
        Me.RBT67.Text = "7"
        Me.ToolTip.SetToolTip(Me.RBT67, "総合所見の印字大きさ")
        Me.RBT67.UseVisualStyleBackColor = True
        '
        'RBT68
        '
        Me.RBT68.AutoSize = True
        Me.RBT68.Location = New System.Drawing.Point(4, 28)
        Me.RBT68.Name = "RBT68"
        Me.RBT68.Size = New System.Drawing.Size(29, 16)
        Me.RBT68.TabIndex = 1592
        Me.RBT68.TabStop = True
        Me.RBT68.Text = "8"
        Me.ToolTip.SetToolTip(Me.RBT68, "総合所見の印字大きさ")
        Me.RBT68.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1590
        Me.Label2.Text = "3年ﾎﾟｲﾝﾄ"
        '
        'RBT610
        '
        Me.RBT610.AutoSize = True
        Me.RBT610.Location = New System.Drawing.Point(4, 56)
        Me.RBT610.Name = "RBT610"
        Me.RBT610.Size = New System.Drawing.Size(35, 16)
        Me.RBT610.TabIndex = 1
        Me.RBT610.TabStop = True
        Me.RBT610.Text = "10"
        Me.ToolTip.SetToolTip(Me.RBT610, "総合所見の印字大きさ")
        Me.RBT610.UseVisualStyleBackColor = True
        '
        'RBT69
        '
        Me.RBT69.AutoSize = True
        Me.RBT69.Location = New System.Drawing.Point(4, 42)
        Me.RBT69.Name = "RBT69"
        Me.RBT69.Size = New System.Drawing.Size(29, 16)
        Me.RBT69.TabIndex = 0
        Me.RBT69.TabStop = True
        Me.RBT69.Text = "9"
        Me.ToolTip.SetToolTip(Me.RBT69, "総合所見の印字大きさ")
        Me.RBT69.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.RBT57)
        Me.Panel8.Controls.Add(Me.RBT58)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.RBT510)
        Me.Panel8.Controls.Add(Me.RBT59)
        Me.Panel8.ForeColor = System.Drawing.Color.Gray
        Me.Panel8.Location = New System.Drawing.Point(812, 490)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(57, 74)
        Me.Panel8.TabIndex = 5259
        Me.ToolTip.SetToolTip(Me.Panel8, "総合所見の印字大きさ")
        '
        'RBT57
        '
        Me.RBT57.AutoSize = True
        Me.RBT57.Location = New System.Drawing.Point(4, 14)
        Me.RBT57.Name = "RBT57"
        Me.RBT57.Size = New System.Drawing.Size(29, 16)
        Me.RBT57.TabIndex = 1593
        Me.RBT57.TabStop = True
        Me.RBT57.Text = "7"
        Me.ToolTip.SetToolTip(Me.RBT57, "総合所見の印字大きさ")
        Me.RBT57.UseVisualStyleBackColor = True
        '
        'RBT58
        '
        Me.RBT58.AutoSize = True
        Me.RBT58.Location = New System.Drawing.Point(4, 28)
        Me.RBT58.Name = "RBT58"
        Me.RBT58.Size = New System.Drawing.Size(29, 16)
        Me.RBT58.TabIndex = 1592
        Me.RBT58.TabStop = True
        Me.RBT58.Text = "8"
        Me.ToolTip.SetToolTip(Me.RBT58, "総合所見の印字大きさ")
        Me.RBT58.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1590
        Me.Label1.Text = "2年ﾎﾟｲﾝﾄ"
        '
        'RBT510
        '
        Me.RBT510.AutoSize = True
        Me.RBT510.Location = New System.Drawing.Point(4, 56)
        Me.RBT510.Name = "RBT510"
        Me.RBT510.Size = New System.Drawing.Size(35, 16)
        Me.RBT510.TabIndex = 1
        Me.RBT510.TabStop = True
        Me.RBT510.Text = "10"
        Me.ToolTip.SetToolTip(Me.RBT510, "総合所見の印字大きさ")
        Me.RBT510.UseVisualStyleBackColor = True
        '
        'RBT59
        '
        Me.RBT59.AutoSize = True
        Me.RBT59.Location = New System.Drawing.Point(4, 42)
        Me.RBT59.Name = "RBT59"
        Me.RBT59.Size = New System.Drawing.Size(29, 16)
        Me.RBT59.TabIndex = 0
        Me.RBT59.TabStop = True
        Me.RBT59.Text = "9"
        Me.ToolTip.SetToolTip(Me.RBT59, "総合所見の印字大きさ")
        Me.RBT59.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.RBT47)
        Me.Panel5.Controls.Add(Me.RBT48)
        Me.Panel5.Controls.Add(Me.LB102)
        Me.Panel5.Controls.Add(Me.RBT410)
        Me.Panel5.Controls.Add(Me.RBT49)
        Me.Panel5.ForeColor = System.Drawing.Color.Gray
        Me.Panel5.Location = New System.Drawing.Point(812, 335)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(57, 74)
        Me.Panel5.TabIndex = 5258
        Me.ToolTip.SetToolTip(Me.Panel5, "総合所見の印字大きさ")
        '
        'RBT47
        '
        Me.RBT47.AutoSize = True
        Me.RBT47.Location = New System.Drawing.Point(4, 14)
        Me.RBT47.Name = "RBT47"
        Me.RBT47.Size = New System.Drawing.Size(29, 16)
        Me.RBT47.TabIndex = 1593
        Me.RBT47.TabStop = True
        Me.RBT47.Text = "7"
        Me.ToolTip.SetToolTip(Me.RBT47, "総合所見の印字大きさ")
        Me.RBT47.UseVisualStyleBackColor = True
        '
        'RBT48
        '
        Me.RBT48.AutoSize = True
        Me.RBT48.Location = New System.Drawing.Point(4, 28)
        Me.RBT48.Name = "RBT48"
        Me.RBT48.Size = New System.Drawing.Size(29, 16)
        Me.RBT48.TabIndex = 1592
        Me.RBT48.TabStop = True
        Me.RBT48.Text = "8"
        Me.ToolTip.SetToolTip(Me.RBT48, "総合所見の印字大きさ")
        Me.RBT48.UseVisualStyleBackColor = True
        '
        'LB102
        '
        Me.LB102.AutoSize = True
        Me.LB102.Location = New System.Drawing.Point(3, 3)
        Me.LB102.Name = "LB102"
        Me.LB102.Size = New System.Drawing.Size(53, 12)
        Me.LB102.TabIndex = 1590
        Me.LB102.Text = "1年ﾎﾟｲﾝﾄ"
        '
        'RBT410
        '
        Me.RBT410.AutoSize = True
        Me.RBT410.Location = New System.Drawing.Point(4, 56)
        Me.RBT410.Name = "RBT410"
        Me.RBT410.Size = New System.Drawing.Size(35, 16)
        Me.RBT410.TabIndex = 1
        Me.RBT410.TabStop = True
        Me.RBT410.Text = "10"
        Me.ToolTip.SetToolTip(Me.RBT410, "総合所見の印字大きさ")
        Me.RBT410.UseVisualStyleBackColor = True
        '
        'RBT49
        '
        Me.RBT49.AutoSize = True
        Me.RBT49.Location = New System.Drawing.Point(4, 42)
        Me.RBT49.Name = "RBT49"
        Me.RBT49.Size = New System.Drawing.Size(29, 16)
        Me.RBT49.TabIndex = 0
        Me.RBT49.TabStop = True
        Me.RBT49.Text = "9"
        Me.ToolTip.SetToolTip(Me.RBT49, "総合所見の印字大きさ")
        Me.RBT49.UseVisualStyleBackColor = True
        '
        'Tab基本データ
        '
        Me.Tab基本データ.Controls.Add(Me.基本G)
        Me.Tab基本データ.Location = New System.Drawing.Point(4, 24)
        Me.Tab基本データ.Name = "Tab基本データ"
        Me.Tab基本データ.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab基本データ.Size = New System.Drawing.Size(928, 566)
        Me.Tab基本データ.TabIndex = 1
        Me.Tab基本データ.Text = " 基本データ "
        Me.Tab基本データ.UseVisualStyleBackColor = True
        '
        '基本G
        '
        Me.基本G.AllowUserToAddRows = False
        Me.基本G.AllowUserToDeleteRows = False
        Me.基本G.AllowUserToResizeRows = False
        Me.基本G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.基本G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.基本G.ColumnHeadersHeight = 116
        Me.基本G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番G})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.基本G.DefaultCellStyle = DataGridViewCellStyle12
        Me.基本G.Location = New System.Drawing.Point(0, 0)
        Me.基本G.Name = "基本G"
        Me.基本G.RowHeadersVisible = False
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.基本G.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.基本G.RowTemplate.Height = 21
        Me.基本G.Size = New System.Drawing.Size(932, 580)
        Me.基本G.TabIndex = 0
        Me.基本G.TabStop = False
        '
        '番G
        '
        Me.番G.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.番G.DefaultCellStyle = DataGridViewCellStyle1
        Me.番G.Frozen = True
        Me.番G.HeaderText = "No"
        Me.番G.MaxInputLength = 4
        Me.番G.Name = "番G"
        Me.番G.ReadOnly = True
        Me.番G.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.番G.Width = 30
        '
        'Tab1年成績
        '
        Me.Tab1年成績.Controls.Add(Me.成績1G)
        Me.Tab1年成績.Location = New System.Drawing.Point(4, 24)
        Me.Tab1年成績.Name = "Tab1年成績"
        Me.Tab1年成績.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab1年成績.Size = New System.Drawing.Size(928, 566)
        Me.Tab1年成績.TabIndex = 9
        Me.Tab1年成績.Text = " １年成績 "
        Me.Tab1年成績.UseVisualStyleBackColor = True
        '
        '成績1G
        '
        Me.成績1G.AllowUserToAddRows = False
        Me.成績1G.AllowUserToDeleteRows = False
        Me.成績1G.AllowUserToResizeRows = False
        Me.成績1G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.成績1G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.成績1G.ColumnHeadersHeight = 116
        Me.成績1G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.国1})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.成績1G.DefaultCellStyle = DataGridViewCellStyle15
        Me.成績1G.Location = New System.Drawing.Point(0, 0)
        Me.成績1G.Name = "成績1G"
        Me.成績1G.RowHeadersVisible = False
        Me.成績1G.RowTemplate.Height = 21
        Me.成績1G.Size = New System.Drawing.Size(932, 580)
        Me.成績1G.TabIndex = 2
        Me.成績1G.TabStop = False
        '
        '国1
        '
        Me.国1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.国1.DefaultCellStyle = DataGridViewCellStyle16
        Me.国1.Frozen = True
        Me.国1.HeaderText = "№"
        Me.国1.MaxInputLength = 4
        Me.国1.Name = "国1"
        Me.国1.ReadOnly = True
        Me.国1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.国1.Width = 30
        '
        'Tab2年成績
        '
        Me.Tab2年成績.Controls.Add(Me.成績2G)
        Me.Tab2年成績.Location = New System.Drawing.Point(4, 24)
        Me.Tab2年成績.Name = "Tab2年成績"
        Me.Tab2年成績.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab2年成績.Size = New System.Drawing.Size(928, 566)
        Me.Tab2年成績.TabIndex = 3
        Me.Tab2年成績.Text = " ２年成績 "
        Me.Tab2年成績.UseVisualStyleBackColor = True
        '
        '成績2G
        '
        Me.成績2G.AllowUserToAddRows = False
        Me.成績2G.AllowUserToDeleteRows = False
        Me.成績2G.AllowUserToResizeRows = False
        Me.成績2G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.成績2G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.成績2G.ColumnHeadersHeight = 116
        Me.成績2G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No2})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.成績2G.DefaultCellStyle = DataGridViewCellStyle18
        Me.成績2G.Location = New System.Drawing.Point(0, 0)
        Me.成績2G.Name = "成績2G"
        Me.成績2G.RowHeadersVisible = False
        Me.成績2G.RowTemplate.Height = 21
        Me.成績2G.Size = New System.Drawing.Size(932, 580)
        Me.成績2G.TabIndex = 1
        Me.成績2G.TabStop = False
        '
        'No2
        '
        Me.No2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.No2.DefaultCellStyle = DataGridViewCellStyle19
        Me.No2.Frozen = True
        Me.No2.HeaderText = "№"
        Me.No2.MaxInputLength = 4
        Me.No2.Name = "No2"
        Me.No2.ReadOnly = True
        Me.No2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.No2.Width = 30
        '
        'Tab3年成績
        '
        Me.Tab3年成績.Controls.Add(Me.成績3G)
        Me.Tab3年成績.Location = New System.Drawing.Point(4, 24)
        Me.Tab3年成績.Name = "Tab3年成績"
        Me.Tab3年成績.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab3年成績.Size = New System.Drawing.Size(928, 566)
        Me.Tab3年成績.TabIndex = 4
        Me.Tab3年成績.Text = " ３年成績 "
        Me.Tab3年成績.UseVisualStyleBackColor = True
        '
        '成績3G
        '
        Me.成績3G.AllowUserToAddRows = False
        Me.成績3G.AllowUserToDeleteRows = False
        Me.成績3G.AllowUserToResizeRows = False
        Me.成績3G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.成績3G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.成績3G.ColumnHeadersHeight = 116
        Me.成績3G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No3})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.成績3G.DefaultCellStyle = DataGridViewCellStyle2
        Me.成績3G.Location = New System.Drawing.Point(0, 0)
        Me.成績3G.Name = "成績3G"
        Me.成績3G.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.成績3G.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.成績3G.RowTemplate.Height = 21
        Me.成績3G.Size = New System.Drawing.Size(932, 580)
        Me.成績3G.TabIndex = 1
        Me.成績3G.TabStop = False
        '
        'No3
        '
        Me.No3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.No3.DefaultCellStyle = DataGridViewCellStyle4
        Me.No3.Frozen = True
        Me.No3.HeaderText = "№"
        Me.No3.MaxInputLength = 4
        Me.No3.Name = "No3"
        Me.No3.ReadOnly = True
        Me.No3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.No3.Width = 30
        '
        'Tab選択教科
        '
        Me.Tab選択教科.Controls.Add(Me.選択教科G)
        Me.Tab選択教科.Location = New System.Drawing.Point(4, 24)
        Me.Tab選択教科.Name = "Tab選択教科"
        Me.Tab選択教科.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab選択教科.Size = New System.Drawing.Size(928, 566)
        Me.Tab選択教科.TabIndex = 5
        Me.Tab選択教科.Text = " 選択教科 "
        Me.Tab選択教科.UseVisualStyleBackColor = True
        '
        '選択教科G
        '
        Me.選択教科G.AllowUserToAddRows = False
        Me.選択教科G.AllowUserToDeleteRows = False
        Me.選択教科G.AllowUserToResizeRows = False
        Me.選択教科G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.選択教科G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.選択教科G.ColumnHeadersHeight = 116
        Me.選択教科G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn91})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.選択教科G.DefaultCellStyle = DataGridViewCellStyle6
        Me.選択教科G.Location = New System.Drawing.Point(0, 0)
        Me.選択教科G.Name = "選択教科G"
        Me.選択教科G.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選択教科G.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.選択教科G.RowTemplate.Height = 21
        Me.選択教科G.Size = New System.Drawing.Size(932, 580)
        Me.選択教科G.TabIndex = 2
        Me.選択教科G.TabStop = False
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn91.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn91.Frozen = True
        Me.DataGridViewTextBoxColumn91.HeaderText = "№"
        Me.DataGridViewTextBoxColumn91.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn91.Width = 30
        '
        'Tab総合学習
        '
        Me.Tab総合学習.Controls.Add(Me.総合学習G)
        Me.Tab総合学習.Location = New System.Drawing.Point(4, 24)
        Me.Tab総合学習.Name = "Tab総合学習"
        Me.Tab総合学習.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab総合学習.Size = New System.Drawing.Size(928, 566)
        Me.Tab総合学習.TabIndex = 7
        Me.Tab総合学習.Text = " 総合学習等・出欠 "
        Me.Tab総合学習.UseVisualStyleBackColor = True
        '
        '総合学習G
        '
        Me.総合学習G.AllowUserToAddRows = False
        Me.総合学習G.AllowUserToDeleteRows = False
        Me.総合学習G.AllowUserToResizeRows = False
        Me.総合学習G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.総合学習G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.総合学習G.ColumnHeadersHeight = 116
        Me.総合学習G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.総2})
        Me.総合学習G.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総合学習G.DefaultCellStyle = DataGridViewCellStyle21
        Me.総合学習G.Location = New System.Drawing.Point(0, 0)
        Me.総合学習G.Name = "総合学習G"
        Me.総合学習G.RowHeadersVisible = False
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合学習G.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.総合学習G.RowTemplate.Height = 21
        Me.総合学習G.Size = New System.Drawing.Size(932, 580)
        Me.総合学習G.TabIndex = 1
        Me.総合学習G.TabStop = False
        '
        '総2
        '
        Me.総2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総2.DefaultCellStyle = DataGridViewCellStyle10
        Me.総2.Frozen = True
        Me.総2.HeaderText = "№"
        Me.総2.MaxInputLength = 4
        Me.総2.Name = "総2"
        Me.総2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.総2.Width = 30
        '
        'Tab総合
        '
        Me.Tab総合.Controls.Add(Me.総合G)
        Me.Tab総合.Location = New System.Drawing.Point(4, 24)
        Me.Tab総合.Name = "Tab総合"
        Me.Tab総合.Size = New System.Drawing.Size(928, 566)
        Me.Tab総合.TabIndex = 13
        Me.Tab総合.Text = " 総合ファイル "
        Me.Tab総合.UseVisualStyleBackColor = True
        '
        '総合G
        '
        Me.総合G.AllowUserToAddRows = False
        Me.総合G.AllowUserToDeleteRows = False
        Me.総合G.AllowUserToResizeRows = False
        Me.総合G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.総合G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.総合G.ColumnHeadersHeight = 116
        Me.総合G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総合G.DefaultCellStyle = DataGridViewCellStyle24
        Me.総合G.Location = New System.Drawing.Point(0, 0)
        Me.総合G.Name = "総合G"
        Me.総合G.RowHeadersVisible = False
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総合G.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.総合G.RowTemplate.Height = 21
        Me.総合G.Size = New System.Drawing.Size(932, 580)
        Me.総合G.TabIndex = 2
        Me.総合G.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DividerWidth = 2
        Me.Column1.HeaderText = "No"
        Me.Column1.MaxInputLength = 4
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 30
        '
        'Tab取込
        '
        Me.Tab取込.AutoScroll = True
        Me.Tab取込.Controls.Add(Me.TBN41)
        Me.Tab取込.Controls.Add(Me.TBN45)
        Me.Tab取込.Controls.Add(Me.TBN44)
        Me.Tab取込.Controls.Add(Me.TBN43)
        Me.Tab取込.Controls.Add(Me.TBN42)
        Me.Tab取込.Controls.Add(Me.TBN40)
        Me.Tab取込.Controls.Add(Me.TBN39)
        Me.Tab取込.Controls.Add(Me.TBN38)
        Me.Tab取込.Controls.Add(Me.TBN37)
        Me.Tab取込.Controls.Add(Me.TBN36)
        Me.Tab取込.Controls.Add(Me.TBN35)
        Me.Tab取込.Controls.Add(Me.TBN34)
        Me.Tab取込.Controls.Add(Me.TBN33)
        Me.Tab取込.Controls.Add(Me.TBN32)
        Me.Tab取込.Controls.Add(Me.TBN31)
        Me.Tab取込.Controls.Add(Me.TBN30)
        Me.Tab取込.Controls.Add(Me.TBN29)
        Me.Tab取込.Controls.Add(Me.TBN28)
        Me.Tab取込.Controls.Add(Me.TBN27)
        Me.Tab取込.Controls.Add(Me.TBN26)
        Me.Tab取込.Controls.Add(Me.TBN25)
        Me.Tab取込.Controls.Add(Me.TBN24)
        Me.Tab取込.Controls.Add(Me.TBN23)
        Me.Tab取込.Controls.Add(Me.TBN21)
        Me.Tab取込.Controls.Add(Me.TBN20)
        Me.Tab取込.Controls.Add(Me.TBN22)
        Me.Tab取込.Controls.Add(Me.TBN19)
        Me.Tab取込.Controls.Add(Me.TBN18)
        Me.Tab取込.Controls.Add(Me.TBN17)
        Me.Tab取込.Controls.Add(Me.TBN16)
        Me.Tab取込.Controls.Add(Me.TBN15)
        Me.Tab取込.Controls.Add(Me.TBN14)
        Me.Tab取込.Controls.Add(Me.TBN13)
        Me.Tab取込.Controls.Add(Me.TBN12)
        Me.Tab取込.Controls.Add(Me.TBN11)
        Me.Tab取込.Controls.Add(Me.TBN10)
        Me.Tab取込.Controls.Add(Me.TBN9)
        Me.Tab取込.Controls.Add(Me.TBN8)
        Me.Tab取込.Controls.Add(Me.TBN7)
        Me.Tab取込.Controls.Add(Me.TBN6)
        Me.Tab取込.Controls.Add(Me.TBN5)
        Me.Tab取込.Controls.Add(Me.TBN4)
        Me.Tab取込.Controls.Add(Me.TBN3)
        Me.Tab取込.Controls.Add(Me.TBN2)
        Me.Tab取込.Controls.Add(Me.TBN1)
        Me.Tab取込.Controls.Add(Me.取込開始BT)
        Me.Tab取込.Controls.Add(Me.BT取消45)
        Me.Tab取込.Controls.Add(Me.BT取消44)
        Me.Tab取込.Controls.Add(Me.BT取消43)
        Me.Tab取込.Controls.Add(Me.BT取消42)
        Me.Tab取込.Controls.Add(Me.BT取消41)
        Me.Tab取込.Controls.Add(Me.BT45)
        Me.Tab取込.Controls.Add(Me.BT44)
        Me.Tab取込.Controls.Add(Me.BT43)
        Me.Tab取込.Controls.Add(Me.BT42)
        Me.Tab取込.Controls.Add(Me.BT41)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス45)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス44)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス43)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス42)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス41)
        Me.Tab取込.Controls.Add(Me.BT取消40)
        Me.Tab取込.Controls.Add(Me.BT取消39)
        Me.Tab取込.Controls.Add(Me.BT取消38)
        Me.Tab取込.Controls.Add(Me.BT取消37)
        Me.Tab取込.Controls.Add(Me.BT取消36)
        Me.Tab取込.Controls.Add(Me.BT取消35)
        Me.Tab取込.Controls.Add(Me.BT取消34)
        Me.Tab取込.Controls.Add(Me.BT取消33)
        Me.Tab取込.Controls.Add(Me.BT取消32)
        Me.Tab取込.Controls.Add(Me.BT取消31)
        Me.Tab取込.Controls.Add(Me.BT40)
        Me.Tab取込.Controls.Add(Me.BT39)
        Me.Tab取込.Controls.Add(Me.BT38)
        Me.Tab取込.Controls.Add(Me.BT37)
        Me.Tab取込.Controls.Add(Me.BT36)
        Me.Tab取込.Controls.Add(Me.BT35)
        Me.Tab取込.Controls.Add(Me.BT34)
        Me.Tab取込.Controls.Add(Me.BT33)
        Me.Tab取込.Controls.Add(Me.BT32)
        Me.Tab取込.Controls.Add(Me.BT31)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス40)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス39)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス38)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス37)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス36)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス35)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス34)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス33)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス32)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス31)
        Me.Tab取込.Controls.Add(Me.BT取消30)
        Me.Tab取込.Controls.Add(Me.BT取消29)
        Me.Tab取込.Controls.Add(Me.BT取消28)
        Me.Tab取込.Controls.Add(Me.BT取消27)
        Me.Tab取込.Controls.Add(Me.BT取消26)
        Me.Tab取込.Controls.Add(Me.BT30)
        Me.Tab取込.Controls.Add(Me.BT29)
        Me.Tab取込.Controls.Add(Me.BT28)
        Me.Tab取込.Controls.Add(Me.BT27)
        Me.Tab取込.Controls.Add(Me.BT26)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス30)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス29)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス28)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス27)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス26)
        Me.Tab取込.Controls.Add(Me.BT取消25)
        Me.Tab取込.Controls.Add(Me.BT取消24)
        Me.Tab取込.Controls.Add(Me.BT取消23)
        Me.Tab取込.Controls.Add(Me.BT取消22)
        Me.Tab取込.Controls.Add(Me.BT取消21)
        Me.Tab取込.Controls.Add(Me.BT取消20)
        Me.Tab取込.Controls.Add(Me.BT取消19)
        Me.Tab取込.Controls.Add(Me.BT取消18)
        Me.Tab取込.Controls.Add(Me.BT取消17)
        Me.Tab取込.Controls.Add(Me.BT取消16)
        Me.Tab取込.Controls.Add(Me.BT25)
        Me.Tab取込.Controls.Add(Me.BT24)
        Me.Tab取込.Controls.Add(Me.BT23)
        Me.Tab取込.Controls.Add(Me.BT22)
        Me.Tab取込.Controls.Add(Me.BT21)
        Me.Tab取込.Controls.Add(Me.BT20)
        Me.Tab取込.Controls.Add(Me.BT19)
        Me.Tab取込.Controls.Add(Me.BT18)
        Me.Tab取込.Controls.Add(Me.BT17)
        Me.Tab取込.Controls.Add(Me.BT16)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス25)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス24)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス23)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス22)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス21)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス20)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス19)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス18)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス17)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス16)
        Me.Tab取込.Controls.Add(Me.BT取消15)
        Me.Tab取込.Controls.Add(Me.BT取消14)
        Me.Tab取込.Controls.Add(Me.BT取消13)
        Me.Tab取込.Controls.Add(Me.BT取消12)
        Me.Tab取込.Controls.Add(Me.BT取消11)
        Me.Tab取込.Controls.Add(Me.BT15)
        Me.Tab取込.Controls.Add(Me.BT14)
        Me.Tab取込.Controls.Add(Me.BT13)
        Me.Tab取込.Controls.Add(Me.BT12)
        Me.Tab取込.Controls.Add(Me.BT11)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス15)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス14)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス13)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス12)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス11)
        Me.Tab取込.Controls.Add(Me.TB該当者)
        Me.Tab取込.Controls.Add(Me.LB該当者)
        Me.Tab取込.Controls.Add(Me.TB全人数)
        Me.Tab取込.Controls.Add(Me.LB全人数)
        Me.Tab取込.Controls.Add(Me.BT取消10)
        Me.Tab取込.Controls.Add(Me.BT取消9)
        Me.Tab取込.Controls.Add(Me.BT取消8)
        Me.Tab取込.Controls.Add(Me.BT取消7)
        Me.Tab取込.Controls.Add(Me.BT取消6)
        Me.Tab取込.Controls.Add(Me.BT取消5)
        Me.Tab取込.Controls.Add(Me.BT取消4)
        Me.Tab取込.Controls.Add(Me.BT取消3)
        Me.Tab取込.Controls.Add(Me.BT取消2)
        Me.Tab取込.Controls.Add(Me.BT取消1)
        Me.Tab取込.Controls.Add(Me.LB注意)
        Me.Tab取込.Controls.Add(Me.BT10)
        Me.Tab取込.Controls.Add(Me.BT9)
        Me.Tab取込.Controls.Add(Me.BT8)
        Me.Tab取込.Controls.Add(Me.BT7)
        Me.Tab取込.Controls.Add(Me.BT6)
        Me.Tab取込.Controls.Add(Me.BT5)
        Me.Tab取込.Controls.Add(Me.BT4)
        Me.Tab取込.Controls.Add(Me.BT3)
        Me.Tab取込.Controls.Add(Me.BT2)
        Me.Tab取込.Controls.Add(Me.BT1)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス10)
    End Sub
End Class
