Partial Class Chousa
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.高校G.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.高校G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.高校No, Me.受検高校名, Me.学科名1, Me.学科名2, Me.学科名3, Me.学科名4, Me.学科名5, Me.学科名6, Me.学科名7, Me.学科名8, Me.学科名9, Me.学科名10})
        Me.高校G.Location = New System.Drawing.Point(11, 230)
        Me.高校G.Name = "高校G"
        Me.高校G.RowHeadersVisible = False
        Me.高校G.RowTemplate.Height = 21
        Me.高校G.Size = New System.Drawing.Size(870, 140)
        Me.高校G.TabIndex = 49
        '
        '高校No
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高校No.DefaultCellStyle = DataGridViewCellStyle16
        Me.高校No.Frozen = True
        Me.高校No.HeaderText = "No."
        Me.高校No.MaxInputLength = 3
        Me.高校No.Name = "高校No"
        Me.高校No.ReadOnly = True
        Me.高校No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.高校No.Width = 30
        '
        '受検高校名
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.受検高校名.DefaultCellStyle = DataGridViewCellStyle17
        Me.受検高校名.DividerWidth = 1
        Me.受検高校名.Frozen = True
        Me.受検高校名.HeaderText = "受検高校名"
        Me.受検高校名.MaxInputLength = 20
        Me.受検高校名.Name = "受検高校名"
        Me.受検高校名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.受検高校名.Width = 140
        '
        '学科名1
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        Me.学科名1.DefaultCellStyle = DataGridViewCellStyle18
        Me.学科名1.HeaderText = "①受検科/コース名"
        Me.学科名1.MaxInputLength = 100
        Me.学科名1.Name = "学科名1"
        Me.学科名1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名1.Width = 150
        '
        '学科名2
        '
        Me.学科名2.HeaderText = "②受検科/コース名"
        Me.学科名2.MaxInputLength = 100
        Me.学科名2.Name = "学科名2"
        Me.学科名2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名2.Width = 150
        '
        '学科名3
        '
        Me.学科名3.HeaderText = "③受検科/コース名"
        Me.学科名3.MaxInputLength = 100
        Me.学科名3.Name = "学科名3"
        Me.学科名3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名3.Width = 150
        '
        '学科名4
        '
        Me.学科名4.HeaderText = "④受検科/コース名"
        Me.学科名4.MaxInputLength = 100
        Me.学科名4.Name = "学科名4"
        Me.学科名4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名4.Width = 150
        '
        '学科名5
        '
        Me.学科名5.HeaderText = "⑤受検科/コース名"
        Me.学科名5.MaxInputLength = 100
        Me.学科名5.Name = "学科名5"
        Me.学科名5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名5.Width = 150
        '
        '学科名6
        '
        Me.学科名6.HeaderText = "⑥受検科/コース名"
        Me.学科名6.MaxInputLength = 100
        Me.学科名6.Name = "学科名6"
        Me.学科名6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名6.Width = 150
        '
        '学科名7
        '
        Me.学科名7.HeaderText = "⑦受検科/コース名"
        Me.学科名7.MaxInputLength = 100
        Me.学科名7.Name = "学科名7"
        Me.学科名7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名7.Width = 150
        '
        '学科名8
        '
        Me.学科名8.HeaderText = "⑧受検科/コース名"
        Me.学科名8.MaxInputLength = 100
        Me.学科名8.Name = "学科名8"
        Me.学科名8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名8.Width = 150
        '
        '学科名9
        '
        Me.学科名9.HeaderText = "⑨受検科/コース名"
        Me.学科名9.MaxInputLength = 100
        Me.学科名9.Name = "学科名9"
        Me.学科名9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名9.Width = 150
        '
        '学科名10
        '
        Me.学科名10.HeaderText = "⑩受検科/コース名"
        Me.学科名10.MaxInputLength = 100
        Me.学科名10.Name = "学科名10"
        Me.学科名10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.学科名10.Width = 150
        '
        '登録例LB
        '
        Me.登録例LB.AutoSize = True
        Me.登録例LB.Location = New System.Drawing.Point(408, 212)
        Me.登録例LB.Name = "登録例LB"
        Me.登録例LB.Size = New System.Drawing.Size(467, 12)
        Me.登録例LB.TabIndex = 71
        Me.登録例LB.Text = "受検科/コース名    （ 例：　普通/国際文化　　　普通/一般　　　普通/個性化　）"
        '
        'L0
        '
        Me.L0.AutoSize = True
        Me.L0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L0.Location = New System.Drawing.Point(8, 6)
        Me.L0.Name = "L0"
        Me.L0.Size = New System.Drawing.Size(90, 18)
        Me.L0.TabIndex = 52
        Me.L0.Text = "①　中学校"
        '
        'LＢ注
        '
        Me.LＢ注.AutoSize = True
        Me.LＢ注.Location = New System.Drawing.Point(316, 212)
        Me.LＢ注.Name = "LＢ注"
        Me.LＢ注.Size = New System.Drawing.Size(0, 12)
        Me.LＢ注.TabIndex = 70
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Location = New System.Drawing.Point(26, 38)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(53, 12)
        Me.L1.TabIndex = 53
        Me.L1.Text = "中学校名"
        '
        'L11
        '
        Me.L11.AutoSize = True
        Me.L11.Location = New System.Drawing.Point(222, 425)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(53, 12)
        Me.L11.TabIndex = 63
        Me.L11.Text = "出願種別"
        '
        '中学名
        '
        Me.中学名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.中学名.Location = New System.Drawing.Point(90, 35)
        Me.中学名.MaxLength = 30
        Me.中学名.Name = "中学名"
        Me.中学名.Size = New System.Drawing.Size(167, 19)
        Me.中学名.TabIndex = 41
        '
        'L10
        '
        Me.L10.AutoSize = True
        Me.L10.Location = New System.Drawing.Point(12, 425)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(29, 12)
        Me.L10.TabIndex = 62
        Me.L10.Text = "課程"
        '
        '校長
        '
        Me.校長.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長.Location = New System.Drawing.Point(90, 60)
        Me.校長.MaxLength = 24
        Me.校長.Name = "校長"
        Me.校長.Size = New System.Drawing.Size(167, 19)
        Me.校長.TabIndex = 42
        '
        '出願G
        '
        Me.出願G.AllowUserToAddRows = False
        Me.出願G.AllowUserToDeleteRows = False
        Me.出願G.AllowUserToResizeColumns = False
        Me.出願G.AllowUserToResizeRows = False
        Me.出願G.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出願G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.出願種別No, Me.出願種別})
        Me.出願G.Location = New System.Drawing.Point(224, 440)
        Me.出願G.Name = "出願G"
        Me.出願G.RowHeadersVisible = False
        Me.出願G.RowTemplate.Height = 21
        Me.出願G.Size = New System.Drawing.Size(155, 103)
        Me.出願G.TabIndex = 51
        '
        '出願種別No
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出願種別No.DefaultCellStyle = DataGridViewCellStyle19
        Me.出願種別No.Frozen = True
        Me.出願種別No.HeaderText = "No."
        Me.出願種別No.MaxInputLength = 3
        Me.出願種別No.Name = "出願種別No"
        Me.出願種別No.ReadOnly = True
        Me.出願種別No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.出願種別No.Width = 30
        '
        '出願種別
        '
        Me.出願種別.HeaderText = "出願種別"
        Me.出願種別.MaxInputLength = 16
        Me.出願種別.Name = "出願種別"
        Me.出願種別.ReadOnly = True
        Me.出願種別.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '郵便1
        '
        Me.郵便1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.郵便1.Location = New System.Drawing.Point(90, 85)
        Me.郵便1.MaxLength = 3
        Me.郵便1.Name = "郵便1"
        Me.郵便1.Size = New System.Drawing.Size(38, 19)
        Me.郵便1.TabIndex = 43
        '
        '課程G
        '
        Me.課程G.AllowUserToAddRows = False
        Me.課程G.AllowUserToDeleteRows = False
        Me.課程G.AllowUserToResizeColumns = False
        Me.課程G.AllowUserToResizeRows = False
        Me.課程G.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.課程G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.課程No, Me.課程})
        Me.課程G.Location = New System.Drawing.Point(14, 440)
        Me.課程G.Name = "課程G"
        Me.課程G.RowHeadersVisible = False
        Me.課程G.RowTemplate.Height = 21
        Me.課程G.Size = New System.Drawing.Size(155, 84)
        Me.課程G.TabIndex = 50
        '
        '課程No
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.課程No.DefaultCellStyle = DataGridViewCellStyle20
        Me.課程No.Frozen = True
        Me.課程No.HeaderText = "No."
        Me.課程No.MaxInputLength = 3
        Me.課程No.Name = "課程No"
        Me.課程No.ReadOnly = True
        Me.課程No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.課程No.Width = 30
        '
        '課程
        '
        Me.課程.HeaderText = "課程"
        Me.課程.MaxInputLength = 16
        Me.課程.Name = "課程"
        Me.課程.ReadOnly = True
        Me.課程.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '郵便2
        '
        Me.郵便2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.郵便2.Location = New System.Drawing.Point(148, 85)
        Me.郵便2.MaxLength = 4
        Me.郵便2.Name = "郵便2"
        Me.郵便2.Size = New System.Drawing.Size(41, 19)
        Me.郵便2.TabIndex = 44
        '
        'L16
        '
        Me.L16.AutoSize = True
        Me.L16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L16.Location = New System.Drawing.Point(8, 394)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(152, 18)
        Me.L16.TabIndex = 61
        Me.L16.Text = "③　課程と出願種別"
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Location = New System.Drawing.Point(132, 88)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(11, 12)
        Me.L4.TabIndex = 54
        Me.L4.Text = "-"
        '
        '中学住所1
        '
        Me.中学住所1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.中学住所1.Location = New System.Drawing.Point(90, 111)
        Me.中学住所1.MaxLength = 60
        Me.中学住所1.Name = "中学住所1"
        Me.中学住所1.Size = New System.Drawing.Size(257, 19)
        Me.中学住所1.TabIndex = 45
        '
        'L15
        '
        Me.L15.AutoSize = True
        Me.L15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.L15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L15.Location = New System.Drawing.Point(8, 199)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(107, 18)
        Me.L15.TabIndex = 60
        Me.L15.Text = "②　受検高校"
        '
        '中学住所2
        '
        Me.中学住所2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.中学住所2.Location = New System.Drawing.Point(90, 130)
        Me.中学住所2.MaxLength = 60
        Me.中学住所2.Name = "中学住所2"
        Me.中学住所2.Size = New System.Drawing.Size(257, 19)
        Me.中学住所2.TabIndex = 46
        '
        'L7
        '
        Me.L7.AutoSize = True
        Me.L7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L7.Location = New System.Drawing.Point(415, 20)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(54, 12)
        Me.L7.TabIndex = 59
        Me.L7.Text = "受検クラス"
        '
        '中学電話番号
        '
        Me.中学電話番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.中学電話番号.Location = New System.Drawing.Point(90, 157)
        Me.中学電話番号.MaxLength = 14
        Me.中学電話番号.Name = "中学電話番号"
        Me.中学電話番号.Size = New System.Drawing.Size(128, 19)
        Me.中学電話番号.TabIndex = 47
        '
        'クラスG
        '
        Me.クラスG.AllowUserToAddRows = False
        Me.クラスG.AllowUserToDeleteRows = False
        Me.クラスG.AllowUserToResizeColumns = False
        Me.クラスG.AllowUserToResizeRows = False
        Me.クラスG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.クラスG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.クラスNo, Me.クラス名, Me.人数, Me.担任名})
        Me.クラスG.Location = New System.Drawing.Point(415, 38)
        Me.クラスG.Name = "クラスG"
        Me.クラスG.RowHeadersVisible = False
        Me.クラスG.RowHeadersWidth = 24
        Me.クラスG.RowTemplate.Height = 21
        Me.クラスG.Size = New System.Drawing.Size(354, 123)
        Me.クラスG.TabIndex = 48
        '
        'クラスNo
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.クラスNo.DefaultCellStyle = DataGridViewCellStyle21
        Me.クラスNo.HeaderText = "No."
        Me.クラスNo.MaxInputLength = 5
        Me.クラスNo.Name = "クラスNo"
        Me.クラスNo.ReadOnly = True
        Me.クラスNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.クラスNo.Width = 30
        '
        'クラス名
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.クラス名.DefaultCellStyle = DataGridViewCellStyle22
        Me.クラス名.HeaderText = "クラス名"
        Me.クラス名.MaxInputLength = 16
        Me.クラス名.Name = "クラス名"
        Me.クラス名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.クラス名.Width = 120
        '
        '人数
        '
        Me.人数.FillWeight = 10.0!
        Me.人数.HeaderText = "人数"
        Me.人数.MaxInputLength = 3
        Me.人数.Name = "人数"
        Me.人数.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.人数.Width = 60
        '
        '担任名
        '
        Me.担任名.HeaderText = "担任名"
        Me.担任名.MaxInputLength = 16
        Me.担任名.Name = "担任名"
        Me.担任名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.担任名.Width = 120
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Location = New System.Drawing.Point(20, 64)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(65, 12)
        Me.L2.TabIndex = 55
        Me.L2.Text = "中学校長名"
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.Location = New System.Drawing.Point(8, 160)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(77, 12)
        Me.L6.TabIndex = 58
        Me.L6.Text = "中学電話番号"
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Location = New System.Drawing.Point(54, 87)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(17, 12)
        Me.L3.TabIndex = 56
        Me.L3.Text = "〒"
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Location = New System.Drawing.Point(32, 123)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(53, 12)
        Me.L5.TabIndex = 57
        Me.L5.Text = "中学住所"
        '
        'Tab個人調査書
        '
        Me.Tab個人調査書.AutoScroll = True
        Me.Tab個人調査書.BackColor = System.Drawing.Color.White
        Me.Tab個人調査書.Controls.Add(Me.Panel5)
        Me.Tab個人調査書.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab個人調査書.Location = New System.Drawing.Point(4, 24)
        Me.Tab個人調査書.Name = "Tab個人調査書"
        Me.Tab個人調査書.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab個人調査書.Size = New System.Drawing.Size(928, 566)
        Me.Tab個人調査書.TabIndex = 0
        Me.Tab個人調査書.Text = "　調   査   書　"
        Me.Tab個人調査書.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.平成CHB)
        Me.Panel5.Controls.Add(Me.令和CHB)
        Me.Panel5.Controls.Add(Me.全員4BT)
        Me.Panel5.Controls.Add(Me.全員3BT)
        Me.Panel5.Controls.Add(Me.番TB)
        Me.Panel5.Controls.Add(Me.組TB)
        Me.Panel5.Controls.Add(Me.印鑑上下Num)
        Me.Panel5.Controls.Add(Me.支援CHB)
        Me.Panel5.Controls.Add(Me.印鑑左右Num)
        Me.Panel5.Controls.Add(Me.LL0)
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.TXB)
        Me.Panel5.Controls.Add(Me.左右TB)
        Me.Panel5.Controls.Add(Me.NUD1)
        Me.Panel5.Controls.Add(Me.上下TB)
        Me.Panel5.Controls.Add(Me.様式CHB)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.LL1)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.左右Num)
        Me.Panel5.Controls.Add(Me.T201)
        Me.Panel5.Controls.Add(Me.上下Num)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Controls.Add(Me.SN48)
        Me.Panel5.Controls.Add(Me.T202)
        Me.Panel5.Controls.Add(Me.SN44)
        Me.Panel5.Controls.Add(Me.T203)
        Me.Panel5.Controls.Add(Me.SN40)
        Me.Panel5.Controls.Add(Me.T204)
        Me.Panel5.Controls.Add(Me.SN47)
        Me.Panel5.Controls.Add(Me.T205)
        Me.Panel5.Controls.Add(Me.SN43)
        Me.Panel5.Controls.Add(Me.T206)
        Me.Panel5.Controls.Add(Me.SN39)
        Me.Panel5.Controls.Add(Me.T207)
        Me.Panel5.Controls.Add(Me.SN46)
        Me.Panel5.Controls.Add(Me.T301)
        Me.Panel5.Controls.Add(Me.SN42)
        Me.Panel5.Controls.Add(Me.T302)
        Me.Panel5.Controls.Add(Me.SN38)
        Me.Panel5.Controls.Add(Me.T303)
        Me.Panel5.Controls.Add(Me.SN45)
        Me.Panel5.Controls.Add(Me.T304)
        Me.Panel5.Controls.Add(Me.SN41)
        Me.Panel5.Controls.Add(Me.T305)
        Me.Panel5.Controls.Add(Me.SN37)
        Me.Panel5.Controls.Add(Me.T306)
        Me.Panel5.Controls.Add(Me.K337)
        Me.Panel5.Controls.Add(Me.T307)
        Me.Panel5.Controls.Add(Me.K336)
        Me.Panel5.Controls.Add(Me.ふりがな)
        Me.Panel5.Controls.Add(Me.K335)
        Me.Panel5.Controls.Add(Me.氏名)
        Me.Panel5.Controls.Add(Me.K334)
        Me.Panel5.Controls.Add(Me.現住所TB)
        Me.Panel5.Controls.Add(Me.K333)
        Me.Panel5.Controls.Add(Me.出願校CB)
        Me.Panel5.Controls.Add(Me.K332)
        Me.Panel5.Controls.Add(Me.LL6)
        Me.Panel5.Controls.Add(Me.K331)
        Me.Panel5.Controls.Add(Me.課程CB)
        Me.Panel5.Controls.Add(Me.K330)
        Me.Panel5.Controls.Add(Me.受検学科CB)
        Me.Panel5.Controls.Add(Me.K329)
        Me.Panel5.Controls.Add(Me.転学名TB)
        Me.Panel5.Controls.Add(Me.K237)
        Me.Panel5.Controls.Add(Me.LL7)
        Me.Panel5.Controls.Add(Me.K236)
        Me.Panel5.Controls.Add(Me.転日)
        Me.Panel5.Controls.Add(Me.K235)
        Me.Panel5.Controls.Add(Me.出願種別CB)
        Me.Panel5.Controls.Add(Me.K234)
        Me.Panel5.Controls.Add(Me.転月)
        Me.Panel5.Controls.Add(Me.K233)
        Me.Panel5.Controls.Add(Me.性別CB)
        Me.Panel5.Controls.Add(Me.K232)
        Me.Panel5.Controls.Add(Me.転学CHB)
        Me.Panel5.Controls.Add(Me.K231)
        Me.Panel5.Controls.Add(Me.その他1TB)
        Me.Panel5.Controls.Add(Me.K230)
        Me.Panel5.Controls.Add(Me.転編入学CHB)
        Me.Panel5.Controls.Add(Me.K229)
        Me.Panel5.Controls.Add(Me.コース)
        Me.Panel5.Controls.Add(Me.K137)
        Me.Panel5.Controls.Add(Me.転LB)
        Me.Panel5.Controls.Add(Me.K136)
        Me.Panel5.Controls.Add(Me.学級活動1TB)
        Me.Panel5.Controls.Add(Me.K135)
        Me.Panel5.Controls.Add(Me.卒見込CHB)
        Me.Panel5.Controls.Add(Me.K134)
        Me.Panel5.Controls.Add(Me.生徒会1TB)
        Me.Panel5.Controls.Add(Me.K133)
        Me.Panel5.Controls.Add(Me.卒業CHB)
        Me.Panel5.Controls.Add(Me.K132)
        Me.Panel5.Controls.Add(Me.学校行事1TB)
        Me.Panel5.Controls.Add(Me.K131)
        Me.Panel5.Controls.Add(Me.T107)
        Me.Panel5.Controls.Add(Me.K130)
        Me.Panel5.Controls.Add(Me.T101)
        Me.Panel5.Controls.Add(Me.K129)
        Me.Panel5.Controls.Add(Me.T102)
        Me.Panel5.Controls.Add(Me.SN36)
        Me.Panel5.Controls.Add(Me.T103)
        Me.Panel5.Controls.Add(Me.SN32)
        Me.Panel5.Controls.Add(Me.T104)
        Me.Panel5.Controls.Add(Me.SN28)
        Me.Panel5.Controls.Add(Me.T105)
        Me.Panel5.Controls.Add(Me.SN35)
        Me.Panel5.Controls.Add(Me.T106)
        Me.Panel5.Controls.Add(Me.SN31)
        Me.Panel5.Controls.Add(Me.行動101)
        Me.Panel5.Controls.Add(Me.SN34)
        Me.Panel5.Controls.Add(Me.略称LB)
        Me.Panel5.Controls.Add(Me.SN30)
        Me.Panel5.Controls.Add(Me.K328)
        Me.Panel5.Controls.Add(Me.SN33)
        Me.Panel5.Controls.Add(Me.卒年)
        Me.Panel5.Controls.Add(Me.SN29)
        Me.Panel5.Controls.Add(Me.K327)
        Me.Panel5.Controls.Add(Me.欠理由3)
        Me.Panel5.Controls.Add(Me.一覧表番号TB)
        Me.Panel5.Controls.Add(Me.欠理由2)
        Me.Panel5.Controls.Add(Me.K326)
        Me.Panel5.Controls.Add(Me.学校名CB)
        Me.Panel5.Controls.Add(Me.受検番号TB)
        Me.Panel5.Controls.Add(Me.T108)
        Me.Panel5.Controls.Add(Me.K325)
        Me.Panel5.Controls.Add(Me.T109)
        Me.Panel5.Controls.Add(Me.行動102)
        Me.Panel5.Controls.Add(Me.参考事項TB)
        Me.Panel5.Controls.Add(Me.K324)
        Me.Panel5.Controls.Add(Me.SN17)
        Me.Panel5.Controls.Add(Me.行動103)
        Me.Panel5.Controls.Add(Me.SN13)
        Me.Panel5.Controls.Add(Me.K323)
        Me.Panel5.Controls.Add(Me.SN22)
        Me.Panel5.Controls.Add(Me.行動104)
        Me.Panel5.Controls.Add(Me.SN20)
        Me.Panel5.Controls.Add(Me.K314)
        Me.Panel5.Controls.Add(Me.SN19)
        Me.Panel5.Controls.Add(Me.行動105)
        Me.Panel5.Controls.Add(Me.SN14)
        Me.Panel5.Controls.Add(Me.K322)
        Me.Panel5.Controls.Add(Me.SN27)
        Me.Panel5.Controls.Add(Me.行動109)
        Me.Panel5.Controls.Add(Me.SN26)
        Me.Panel5.Controls.Add(Me.K321)
        Me.Panel5.Controls.Add(Me.SN25)
        Me.Panel5.Controls.Add(Me.行動110)
        Me.Panel5.Controls.Add(Me.SN24)
        Me.Panel5.Controls.Add(Me.K320)
        Me.Panel5.Controls.Add(Me.SN23)
        Me.Panel5.Controls.Add(Me.卒月)
        Me.Panel5.Controls.Add(Me.SN21)
        Me.Panel5.Controls.Add(Me.K319)
        Me.Panel5.Controls.Add(Me.SN12)
        Me.Panel5.Controls.Add(Me.学級活動2TB)
        Me.Panel5.Controls.Add(Me.SN11)
        Me.Panel5.Controls.Add(Me.K318)
        Me.Panel5.Controls.Add(Me.SN10)
        Me.Panel5.Controls.Add(Me.学級活動3TB)
        Me.Panel5.Controls.Add(Me.SN9)
        Me.Panel5.Controls.Add(Me.K317)
        Me.Panel5.Controls.Add(Me.SN8)
        Me.Panel5.Controls.Add(Me.生徒会2TB)
        Me.Panel5.Controls.Add(Me.SN7)
        Me.Panel5.Controls.Add(Me.K316)
        Me.Panel5.Controls.Add(Me.欠数3)
        Me.Panel5.Controls.Add(Me.学校行事2TB)
        Me.Panel5.Controls.Add(Me.欠数2)
        Me.Panel5.Controls.Add(Me.K315)
        Me.Panel5.Controls.Add(Me.欠数1)
        Me.Panel5.Controls.Add(Me.生徒会3TB)
        Me.Panel5.Controls.Add(Me.校長名CB)
        Me.Panel5.Controls.Add(Me.K313)
        Me.Panel5.Controls.Add(Me.欠理由1)
        Me.Panel5.Controls.Add(Me.印鑑TB1)
        Me.Panel5.Controls.Add(Me.学校行事3TB)
        Me.Panel5.Controls.Add(Me.印鑑Lb1)
        Me.Panel5.Controls.Add(Me.K312)
        Me.Panel5.Controls.Add(Me.印鑑Lb2)
        Me.Panel5.Controls.Add(Me.その他2TB)
        Me.Panel5.Controls.Add(Me.印鑑TB2)
        Me.Panel5.Controls.Add(Me.K311)
        Me.Panel5.Controls.Add(Me.印鑑Lb3)
        Me.Panel5.Controls.Add(Me.その他3TB)
        Me.Panel5.Controls.Add(Me.印鑑TB3)
        Me.Panel5.Controls.Add(Me.K310)
        Me.Panel5.Controls.Add(Me.印鑑Lb4)
        Me.Panel5.Controls.Add(Me.総合学習TB)
        Me.Panel5.Controls.Add(Me.印鑑TB4)
        Me.Panel5.Controls.Add(Me.K309)
        Me.Panel5.Controls.Add(Me.印鑑削除BT)
        Me.Panel5.Controls.Add(Me.生年)
        Me.Panel5.Controls.Add(Me.SN6)
        Me.Panel5.Controls.Add(Me.K308)
        Me.Panel5.Controls.Add(Me.SN5)
        Me.Panel5.Controls.Add(Me.生月)
        Me.Panel5.Controls.Add(Me.SN18)
        Me.Panel5.Controls.Add(Me.K307)
        Me.Panel5.Controls.Add(Me.SN3)
        Me.Panel5.Controls.Add(Me.生日)
        Me.Panel5.Controls.Add(Me.SN15)
        Me.Panel5.Controls.Add(Me.K306)
        Me.Panel5.Controls.Add(Me.SN2)
        Me.Panel5.Controls.Add(Me.卒日)
        Me.Panel5.Controls.Add(Me.SN16)
        Me.Panel5.Controls.Add(Me.K305)
        Me.Panel5.Controls.Add(Me.SN4)
        Me.Panel5.Controls.Add(Me.行動106)
        Me.Panel5.Controls.Add(Me.SN1)
        Me.Panel5.Controls.Add(Me.K304)
        Me.Panel5.Controls.Add(Me.記載日)
        Me.Panel5.Controls.Add(Me.行動107)
        Me.Panel5.Controls.Add(Me.記載月)
        Me.Panel5.Controls.Add(Me.K303)
        Me.Panel5.Controls.Add(Me.記載年)
        Me.Panel5.Controls.Add(Me.行動108)
        Me.Panel5.Controls.Add(Me.T309)
        Me.Panel5.Controls.Add(Me.K302)
        Me.Panel5.Controls.Add(Me.T308)
        Me.Panel5.Controls.Add(Me.行動202)
        Me.Panel5.Controls.Add(Me.T209)
        Me.Panel5.Controls.Add(Me.K301)
        Me.Panel5.Controls.Add(Me.T208)
        Me.Panel5.Controls.Add(Me.行動301)
        Me.Panel5.Controls.Add(Me.印鑑PB)
        Me.Panel5.Controls.Add(Me.行動302)
        Me.Panel5.Controls.Add(Me.行動203)
        Me.Panel5.Controls.Add(Me.行動303)
        Me.Panel5.Controls.Add(Me.行動204)
        Me.Panel5.Controls.Add(Me.行動304)
        Me.Panel5.Controls.Add(Me.行動205)
        Me.Panel5.Controls.Add(Me.行動305)
        Me.Panel5.Controls.Add(Me.行動201)
        Me.Panel5.Controls.Add(Me.行動308)
        Me.Panel5.Controls.Add(Me.K228)
        Me.Panel5.Controls.Add(Me.行動208)
        Me.Panel5.Controls.Add(Me.K227)
        Me.Panel5.Controls.Add(Me.行動307)
        Me.Panel5.Controls.Add(Me.K226)
        Me.Panel5.Controls.Add(Me.行動207)
        Me.Panel5.Controls.Add(Me.K225)
        Me.Panel5.Controls.Add(Me.行動306)
        Me.Panel5.Controls.Add(Me.K224)
        Me.Panel5.Controls.Add(Me.行動206)
        Me.Panel5.Controls.Add(Me.K223)
        Me.Panel5.Controls.Add(Me.行動310)
        Me.Panel5.Controls.Add(Me.K222)
        Me.Panel5.Controls.Add(Me.行動210)
        Me.Panel5.Controls.Add(Me.K220)
        Me.Panel5.Controls.Add(Me.行動309)
        Me.Panel5.Controls.Add(Me.K221)
        Me.Panel5.Controls.Add(Me.行動209)
        Me.Panel5.Controls.Add(Me.K219)
        Me.Panel5.Controls.Add(Me.K101)
        Me.Panel5.Controls.Add(Me.K218)
        Me.Panel5.Controls.Add(Me.K102)
        Me.Panel5.Controls.Add(Me.K217)
        Me.Panel5.Controls.Add(Me.K103)
        Me.Panel5.Controls.Add(Me.K216)
        Me.Panel5.Controls.Add(Me.K104)
        Me.Panel5.Controls.Add(Me.K215)
        Me.Panel5.Controls.Add(Me.K105)
        Me.Panel5.Controls.Add(Me.K214)
        Me.Panel5.Controls.Add(Me.K106)
        Me.Panel5.Controls.Add(Me.K213)
        Me.Panel5.Controls.Add(Me.K107)
        Me.Panel5.Controls.Add(Me.K212)
        Me.Panel5.Controls.Add(Me.K108)
        Me.Panel5.Controls.Add(Me.K211)
        Me.Panel5.Controls.Add(Me.K109)
        Me.Panel5.Controls.Add(Me.K210)
        Me.Panel5.Controls.Add(Me.K110)
        Me.Panel5.Controls.Add(Me.K209)
        Me.Panel5.Controls.Add(Me.K111)
        Me.Panel5.Controls.Add(Me.K208)
        Me.Panel5.Controls.Add(Me.K112)
        Me.Panel5.Controls.Add(Me.K207)
        Me.Panel5.Controls.Add(Me.K113)
        Me.Panel5.Controls.Add(Me.K206)
        Me.Panel5.Controls.Add(Me.K114)
        Me.Panel5.Controls.Add(Me.K205)
        Me.Panel5.Controls.Add(Me.K115)
        Me.Panel5.Controls.Add(Me.K204)
        Me.Panel5.Controls.Add(Me.K116)
        Me.Panel5.Controls.Add(Me.K203)
        Me.Panel5.Controls.Add(Me.K117)
        Me.Panel5.Controls.Add(Me.K202)
        Me.Panel5.Controls.Add(Me.K118)
        Me.Panel5.Controls.Add(Me.K201)
        Me.Panel5.Controls.Add(Me.K119)
        Me.Panel5.Controls.Add(Me.K120)
        Me.Panel5.Controls.Add(Me.K121)
        Me.Panel5.Controls.Add(Me.K122)
        Me.Panel5.Controls.Add(Me.K123)
        Me.Panel5.Controls.Add(Me.K124)
        Me.Panel5.Controls.Add(Me.K125)
        Me.Panel5.Controls.Add(Me.K126)
        Me.Panel5.Controls.Add(Me.K127)
        Me.Panel5.Controls.Add(Me.K128)
        Me.Panel5.Controls.Add(Me.LB5)
        Me.Panel5.Controls.Add(Me.LＢ5)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(905, 1665)
        Me.Panel5.TabIndex = 5296
        '
        '平成CHB
        '
        Me.平成CHB.AutoSize = True
        Me.平成CHB.BackColor = System.Drawing.Color.White
        Me.平成CHB.ForeColor = System.Drawing.Color.White
        Me.平成CHB.Location = New System.Drawing.Point(474, 161)
        Me.平成CHB.Name = "平成CHB"
        Me.平成CHB.Size = New System.Drawing.Size(15, 14)
        Me.平成CHB.TabIndex = 5302
        Me.平成CHB.UseVisualStyleBackColor = False
        Me.平成CHB.Visible = False
        '
        '令和CHB
        '
        Me.令和CHB.AutoSize = True
        Me.令和CHB.BackColor = System.Drawing.Color.White
        Me.令和CHB.ForeColor = System.Drawing.Color.White
        Me.令和CHB.Location = New System.Drawing.Point(430, 160)
        Me.令和CHB.Name = "令和CHB"
        Me.令和CHB.Size = New System.Drawing.Size(15, 14)
        Me.令和CHB.TabIndex = 5301
        Me.令和CHB.UseVisualStyleBackColor = False
        Me.令和CHB.Visible = False
        '
        '全員4BT
        '
        Me.全員4BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.全員4BT.Location = New System.Drawing.Point(417, 142)
        Me.全員4BT.Margin = New System.Windows.Forms.Padding(0)
        Me.全員4BT.Name = "全員4BT"
        Me.全員4BT.Size = New System.Drawing.Size(17, 17)
        Me.全員4BT.TabIndex = 5300
        Me.全員4BT.Text = "全"
        Me.全員4BT.UseVisualStyleBackColor = True
        '
        '全員3BT
        '
        Me.全員3BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.全員3BT.Location = New System.Drawing.Point(346, 1275)
        Me.全員3BT.Margin = New System.Windows.Forms.Padding(0)
        Me.全員3BT.Name = "全員3BT"
        Me.全員3BT.Size = New System.Drawing.Size(40, 19)
        Me.全員3BT.TabIndex = 5299
        Me.全員3BT.Text = "全員"
        Me.全員3BT.UseVisualStyleBackColor = True
        '
        '番TB
        '
        Me.番TB.BackColor = System.Drawing.SystemColors.Window
        Me.番TB.Location = New System.Drawing.Point(126, 44)
        Me.番TB.MaxLength = 4
        Me.番TB.Name = "番TB"
        Me.番TB.Size = New System.Drawing.Size(24, 19)
        Me.番TB.TabIndex = 5298
        Me.番TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '組TB
        '
        Me.組TB.Location = New System.Drawing.Point(79, 44)
        Me.組TB.MaxLength = 4
        Me.組TB.Name = "組TB"
        Me.組TB.Size = New System.Drawing.Size(24, 19)
        Me.組TB.TabIndex = 5297
        Me.組TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑上下Num
        '
        Me.印鑑上下Num.DecimalPlaces = 1
        Me.印鑑上下Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑上下Num.Location = New System.Drawing.Point(728, 1362)
        Me.印鑑上下Num.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.印鑑上下Num.Minimum = New Decimal(New Integer() {500000, 0, 0, -2147483648})
        Me.印鑑上下Num.Name = "印鑑上下Num"
        Me.印鑑上下Num.Size = New System.Drawing.Size(19, 19)
        Me.印鑑上下Num.TabIndex = 5295
        Me.印鑑上下Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印鑑左右Num
        '
        Me.印鑑左右Num.DecimalPlaces = 1
        Me.印鑑左右Num.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印鑑左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.印鑑左右Num.Location = New System.Drawing.Point(728, 1340)
        Me.印鑑左右Num.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.印鑑左右Num.Minimum = New Decimal(New Integer() {500000, 0, 0, -2147483648})
        Me.印鑑左右Num.Name = "印鑑左右Num"
        Me.印鑑左右Num.Size = New System.Drawing.Size(19, 19)
        Me.印鑑左右Num.TabIndex = 5294
        Me.印鑑左右Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LL0
        '
        Me.LL0.AutoSize = True
        Me.LL0.BackColor = System.Drawing.Color.Navy
        Me.LL0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LL0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LL0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LL0.Location = New System.Drawing.Point(21, 11)
        Me.LL0.Name = "LL0"
        Me.LL0.Size = New System.Drawing.Size(71, 21)
        Me.LL0.TabIndex = 0
        Me.LL0.Text = "調査書"
        '
        'TXB
        '
        Me.TXB.BackColor = System.Drawing.Color.PaleGreen
        Me.TXB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXB.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXB.Location = New System.Drawing.Point(156, 8)
        Me.TXB.MaxLength = 20
        Me.TXB.Name = "TXB"
        Me.TXB.Size = New System.Drawing.Size(52, 26)
        Me.TXB.TabIndex = 5093
        Me.TXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXB.Visible = False
        '
        '左右TB
        '
        Me.左右TB.BackColor = System.Drawing.SystemColors.Control
        Me.左右TB.Location = New System.Drawing.Point(507, 1424)
        Me.左右TB.MaxLength = 5
        Me.左右TB.Name = "左右TB"
        Me.左右TB.Size = New System.Drawing.Size(42, 19)
        Me.左右TB.TabIndex = 5016
        Me.左右TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD1
        '
        Me.NUD1.BackColor = System.Drawing.Color.PaleGreen
        Me.NUD1.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUD1.Location = New System.Drawing.Point(139, 8)
        Me.NUD1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD1.Name = "NUD1"
        Me.NUD1.Size = New System.Drawing.Size(69, 26)
        Me.NUD1.TabIndex = 1
        Me.NUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NUD1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '上下TB
        '
        Me.上下TB.BackColor = System.Drawing.SystemColors.Control
        Me.上下TB.Location = New System.Drawing.Point(308, 1424)
        Me.上下TB.MaxLength = 5
        Me.上下TB.Name = "上下TB"
        Me.上下TB.Size = New System.Drawing.Size(42, 19)
        Me.上下TB.TabIndex = 5017
        Me.上下TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '様式CHB
        '
        Me.様式CHB.AutoSize = True
        Me.様式CHB.BackColor = System.Drawing.Color.White
        Me.様式CHB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.様式CHB.ForeColor = System.Drawing.Color.Silver
        Me.様式CHB.Location = New System.Drawing.Point(748, 2)
        Me.様式CHB.Name = "様式CHB"
        Me.様式CHB.Size = New System.Drawing.Size(144, 26)
        Me.様式CHB.TabIndex = 5023
        Me.様式CHB.Text = "様式番号を印刷しない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ならチェック"
        Me.様式CHB.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(395, 1420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 34)
        Me.Label1.TabIndex = 5015
        Me.Label1.Text = "印刷位置左右（mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   右(＋)     左(－)"
        '
        'LL1
        '
        Me.LL1.AutoSize = True
        Me.LL1.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LL1.Location = New System.Drawing.Point(106, 11)
        Me.LL1.Name = "LL1"
        Me.LL1.Size = New System.Drawing.Size(29, 19)
        Me.LL1.TabIndex = 0
        Me.LL1.Text = "№"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(196, 1420)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 34)
        Me.Label2.TabIndex = 5014
        Me.Label2.Text = "印刷位置上下（mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上(＋) 　 下(－)"
        '
        '左右Num
        '
        Me.左右Num.DecimalPlaces = 1
        Me.左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.左右Num.Location = New System.Drawing.Point(550, 1424)
        Me.左右Num.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.左右Num.Minimum = New Decimal(New Integer() {500000, 0, 0, -2147483648})
        Me.左右Num.Name = "左右Num"
        Me.左右Num.Size = New System.Drawing.Size(18, 19)
        Me.左右Num.TabIndex = 5018
        Me.左右Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '上下Num
        '
        Me.上下Num.DecimalPlaces = 1
        Me.上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.上下Num.Location = New System.Drawing.Point(351, 1424)
        Me.上下Num.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.上下Num.Minimum = New Decimal(New Integer() {500000, 0, 0, -2147483648})
        Me.上下Num.Name = "上下Num"
        Me.上下Num.Size = New System.Drawing.Size(19, 19)
        Me.上下Num.TabIndex = 5019
        Me.上下Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN45
        '
        Me.SN45.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN45.Location = New System.Drawing.Point(782, 1253)
        Me.SN45.MaxLength = 20
        Me.SN45.Name = "SN45"
        Me.SN45.Size = New System.Drawing.Size(10, 19)
        Me.SN45.TabIndex = 1800
        Me.SN45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SN45.Visible = False
        '
        'SN41
        '
        Me.SN41.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN41.Location = New System.Drawing.Point(782, 1229)
        Me.SN41.MaxLength = 20
        Me.SN41.Name = "SN41"
        Me.SN41.Size = New System.Drawing.Size(10, 19)
        Me.SN41.TabIndex = 1799
        Me.SN41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SN41.Visible = False
        '
        'SN37
        '
        Me.SN37.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN37.Location = New System.Drawing.Point(782, 1205)
        Me.SN37.MaxLength = 20
        Me.SN37.Name = "SN37"
        Me.SN37.Size = New System.Drawing.Size(10, 19)
        Me.SN37.TabIndex = 1798
        Me.SN37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SN37.Visible = False
        '
        'ふりがな
        '
        Me.ふりがな.Location = New System.Drawing.Point(123, 92)
        Me.ふりがな.MaxLength = 100
        Me.ふりがな.Name = "ふりがな"
        Me.ふりがな.Size = New System.Drawing.Size(168, 19)
        Me.ふりがな.TabIndex = 9
        Me.ふりがな.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '氏名
        '
        Me.氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名.Location = New System.Drawing.Point(123, 114)
        Me.氏名.MaxLength = 100
        Me.氏名.Name = "氏名"
        Me.氏名.Size = New System.Drawing.Size(168, 22)
        Me.氏名.TabIndex = 10
        Me.氏名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '現住所TB
        '
        Me.現住所TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.現住所TB.Location = New System.Drawing.Point(420, 92)
        Me.現住所TB.MaxLength = 1000
        Me.現住所TB.Multiline = True
        Me.現住所TB.Name = "現住所TB"
        Me.現住所TB.Size = New System.Drawing.Size(290, 45)
        Me.現住所TB.TabIndex = 15
        '
        '出願校CB
        '
        Me.出願校CB.DropDownWidth = 60
        Me.出願校CB.FormattingEnabled = True
        Me.出願校CB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.出願校CB.Location = New System.Drawing.Point(283, 44)
        Me.出願校CB.Name = "出願校CB"
        Me.出願校CB.Size = New System.Drawing.Size(177, 20)
        Me.出願校CB.TabIndex = 5
        '
        'LL6
        '
        Me.LL6.AutoSize = True
        Me.LL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LL6.ForeColor = System.Drawing.Color.Navy
        Me.LL6.Location = New System.Drawing.Point(233, 14)
        Me.LL6.Name = "LL6"
        Me.LL6.Size = New System.Drawing.Size(29, 12)
    End Sub

End Class
