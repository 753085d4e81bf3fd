Partial Public Class Sidou
	Inherits System.Windows.Forms.Form


	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart14()
		Me.BBTT取消5.Location = New System.Drawing.Point(278, 113)
		Me.BBTT取消5.Name = "BBTT取消5"
		Me.BBTT取消5.Size = New System.Drawing.Size(47, 20)
		Me.BBTT取消5.TabIndex = 5112
		Me.BBTT取消5.Text = "←取消"
		Me.BBTT取消5.UseVisualStyleBackColor = True
		'
		'BBTT取消4
		'
		Me.BBTT取消4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BBTT取消4.Location = New System.Drawing.Point(278, 89)
		Me.BBTT取消4.Name = "BBTT取消4"
		Me.BBTT取消4.Size = New System.Drawing.Size(47, 20)
		Me.BBTT取消4.TabIndex = 5111
		Me.BBTT取消4.Text = "←取消"
		Me.BBTT取消4.UseVisualStyleBackColor = True
		'
		'BBTT取消3
		'
		Me.BBTT取消3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BBTT取消3.Location = New System.Drawing.Point(278, 65)
		Me.BBTT取消3.Name = "BBTT取消3"
		Me.BBTT取消3.Size = New System.Drawing.Size(47, 20)
		Me.BBTT取消3.TabIndex = 5110
		Me.BBTT取消3.Text = "←取消"
		Me.BBTT取消3.UseVisualStyleBackColor = True
		'
		'BBTT取消2
		'
		Me.BBTT取消2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BBTT取消2.Location = New System.Drawing.Point(278, 41)
		Me.BBTT取消2.Name = "BBTT取消2"
		Me.BBTT取消2.Size = New System.Drawing.Size(47, 20)
		Me.BBTT取消2.TabIndex = 5109
		Me.BBTT取消2.Text = "←取消"
		Me.BBTT取消2.UseVisualStyleBackColor = True
		'
		'BBTT取消1
		'
		Me.BBTT取消1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BBTT取消1.Location = New System.Drawing.Point(278, 17)
		Me.BBTT取消1.Name = "BBTT取消1"
		Me.BBTT取消1.Size = New System.Drawing.Size(47, 20)
		Me.BBTT取消1.TabIndex = 5108
		Me.BBTT取消1.Text = "←取消"
		Me.BBTT取消1.UseVisualStyleBackColor = True
		'
		'BBTT10
		'
		Me.BBTT10.Location = New System.Drawing.Point(10, 231)
		Me.BBTT10.Name = "BBTT10"
		Me.BBTT10.Size = New System.Drawing.Size(98, 23)
		Me.BBTT10.TabIndex = 5087
		Me.BBTT10.Text = "10ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT10.UseVisualStyleBackColor = True
		'
		'BBTT9
		'
		Me.BBTT9.Location = New System.Drawing.Point(10, 207)
		Me.BBTT9.Name = "BBTT9"
		Me.BBTT9.Size = New System.Drawing.Size(98, 23)
		Me.BBTT9.TabIndex = 5086
		Me.BBTT9.Text = "9ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT9.UseVisualStyleBackColor = True
		'
		'BBTT8
		'
		Me.BBTT8.Location = New System.Drawing.Point(10, 183)
		Me.BBTT8.Name = "BBTT8"
		Me.BBTT8.Size = New System.Drawing.Size(98, 23)
		Me.BBTT8.TabIndex = 5085
		Me.BBTT8.Text = "8ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT8.UseVisualStyleBackColor = True
		'
		'BBTT7
		'
		Me.BBTT7.Location = New System.Drawing.Point(10, 159)
		Me.BBTT7.Name = "BBTT7"
		Me.BBTT7.Size = New System.Drawing.Size(98, 23)
		Me.BBTT7.TabIndex = 5084
		Me.BBTT7.Text = "7ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT7.UseVisualStyleBackColor = True
		'
		'BBTT6
		'
		Me.BBTT6.Location = New System.Drawing.Point(10, 135)
		Me.BBTT6.Name = "BBTT6"
		Me.BBTT6.Size = New System.Drawing.Size(98, 23)
		Me.BBTT6.TabIndex = 5083
		Me.BBTT6.Text = "6ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT6.UseVisualStyleBackColor = True
		'
		'BBTT5
		'
		Me.BBTT5.Location = New System.Drawing.Point(10, 111)
		Me.BBTT5.Name = "BBTT5"
		Me.BBTT5.Size = New System.Drawing.Size(98, 23)
		Me.BBTT5.TabIndex = 5082
		Me.BBTT5.Text = "5ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT5.UseVisualStyleBackColor = True
		'
		'BBTT4
		'
		Me.BBTT4.Location = New System.Drawing.Point(10, 87)
		Me.BBTT4.Name = "BBTT4"
		Me.BBTT4.Size = New System.Drawing.Size(98, 23)
		Me.BBTT4.TabIndex = 5081
		Me.BBTT4.Text = "4ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT4.UseVisualStyleBackColor = True
		'
		'BBTT3
		'
		Me.BBTT3.Location = New System.Drawing.Point(10, 63)
		Me.BBTT3.Name = "BBTT3"
		Me.BBTT3.Size = New System.Drawing.Size(98, 23)
		Me.BBTT3.TabIndex = 5080
		Me.BBTT3.Text = "3ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT3.UseVisualStyleBackColor = True
		'
		'BBTT2
		'
		Me.BBTT2.Location = New System.Drawing.Point(10, 39)
		Me.BBTT2.Name = "BBTT2"
		Me.BBTT2.Size = New System.Drawing.Size(98, 23)
		Me.BBTT2.TabIndex = 5079
		Me.BBTT2.Text = "2ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT2.UseVisualStyleBackColor = True
		'
		'BBTT1
		'
		Me.BBTT1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BBTT1.Location = New System.Drawing.Point(10, 15)
		Me.BBTT1.Name = "BBTT1"
		Me.BBTT1.Size = New System.Drawing.Size(98, 23)
		Me.BBTT1.TabIndex = 5078
		Me.BBTT1.Text = "１ｸﾗｽ目のﾌｧｲﾙ"
		Me.BBTT1.UseVisualStyleBackColor = True
		'
		'TTBB一覧クラス10
		'
		Me.TTBB一覧クラス10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス10.Location = New System.Drawing.Point(110, 233)
		Me.TTBB一覧クラス10.Name = "TTBB一覧クラス10"
		Me.TTBB一覧クラス10.ReadOnly = True
		Me.TTBB一覧クラス10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス10.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス10.TabIndex = 5102
		'
		'TTBB一覧クラス9
		'
		Me.TTBB一覧クラス9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス9.Location = New System.Drawing.Point(110, 209)
		Me.TTBB一覧クラス9.Name = "TTBB一覧クラス9"
		Me.TTBB一覧クラス9.ReadOnly = True
		Me.TTBB一覧クラス9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス9.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス9.TabIndex = 5101
		'
		'TTBB一覧クラス8
		'
		Me.TTBB一覧クラス8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス8.Location = New System.Drawing.Point(110, 185)
		Me.TTBB一覧クラス8.Name = "TTBB一覧クラス8"
		Me.TTBB一覧クラス8.ReadOnly = True
		Me.TTBB一覧クラス8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス8.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス8.TabIndex = 5100
		'
		'TTBB一覧クラス7
		'
		Me.TTBB一覧クラス7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス7.Location = New System.Drawing.Point(110, 161)
		Me.TTBB一覧クラス7.Name = "TTBB一覧クラス7"
		Me.TTBB一覧クラス7.ReadOnly = True
		Me.TTBB一覧クラス7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス7.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス7.TabIndex = 5099
		'
		'TTBB一覧クラス6
		'
		Me.TTBB一覧クラス6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス6.Location = New System.Drawing.Point(110, 137)
		Me.TTBB一覧クラス6.Name = "TTBB一覧クラス6"
		Me.TTBB一覧クラス6.ReadOnly = True
		Me.TTBB一覧クラス6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス6.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス6.TabIndex = 5098
		'
		'TTBB一覧クラス5
		'
		Me.TTBB一覧クラス5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス5.Location = New System.Drawing.Point(110, 113)
		Me.TTBB一覧クラス5.Name = "TTBB一覧クラス5"
		Me.TTBB一覧クラス5.ReadOnly = True
		Me.TTBB一覧クラス5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス5.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス5.TabIndex = 5097
		'
		'TTBB一覧クラス4
		'
		Me.TTBB一覧クラス4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス4.Location = New System.Drawing.Point(110, 89)
		Me.TTBB一覧クラス4.Name = "TTBB一覧クラス4"
		Me.TTBB一覧クラス4.ReadOnly = True
		Me.TTBB一覧クラス4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス4.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス4.TabIndex = 5096
		'
		'TTBB一覧クラス3
		'
		Me.TTBB一覧クラス3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス3.Location = New System.Drawing.Point(110, 65)
		Me.TTBB一覧クラス3.Name = "TTBB一覧クラス3"
		Me.TTBB一覧クラス3.ReadOnly = True
		Me.TTBB一覧クラス3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス3.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス3.TabIndex = 5095
		'
		'TTBB一覧クラス2
		'
		Me.TTBB一覧クラス2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス2.Location = New System.Drawing.Point(110, 41)
		Me.TTBB一覧クラス2.Name = "TTBB一覧クラス2"
		Me.TTBB一覧クラス2.ReadOnly = True
		Me.TTBB一覧クラス2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス2.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス2.TabIndex = 5094
		'
		'TTBB一覧クラス1
		'
		Me.TTBB一覧クラス1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TTBB一覧クラス1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TTBB一覧クラス1.Location = New System.Drawing.Point(110, 17)
		Me.TTBB一覧クラス1.Name = "TTBB一覧クラス1"
		Me.TTBB一覧クラス1.ReadOnly = True
		Me.TTBB一覧クラス1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.TTBB一覧クラス1.Size = New System.Drawing.Size(166, 19)
		Me.TTBB一覧クラス1.TabIndex = 5093
		Me.TTBB一覧クラス1.TabStop = False
		'
		'編成Panel
		'
		Me.編成Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.編成Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.編成Panel.Controls.Add(Me.編成中止BT)
		Me.編成Panel.Controls.Add(Me.編成実行BT)
		Me.編成Panel.Controls.Add(Me.Label3)
		Me.編成Panel.Controls.Add(Me.Panel14)
		Me.編成Panel.Controls.Add(Me.Panel13)
		Me.編成Panel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.編成Panel.Location = New System.Drawing.Point(418, 59)
		Me.編成Panel.Name = "編成Panel"
		Me.編成Panel.Size = New System.Drawing.Size(368, 125)
		Me.編成Panel.TabIndex = 5196
		Me.編成Panel.Visible = False
		'
		'編成中止BT
		'
		Me.編成中止BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.編成中止BT.Location = New System.Drawing.Point(237, 93)
		Me.編成中止BT.Name = "編成中止BT"
		Me.編成中止BT.Size = New System.Drawing.Size(58, 23)
		Me.編成中止BT.TabIndex = 5187
		Me.編成中止BT.Text = "中止"
		Me.編成中止BT.UseVisualStyleBackColor = True
		'
		'編成実行BT
		'
		Me.編成実行BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.編成実行BT.Location = New System.Drawing.Point(42, 93)
		Me.編成実行BT.Name = "編成実行BT"
		Me.編成実行BT.Size = New System.Drawing.Size(143, 23)
		Me.編成実行BT.TabIndex = 5186
		Me.編成実行BT.Text = "並べ替えの開始・実行"
		Me.編成実行BT.UseVisualStyleBackColor = True
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(12, 73)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(203, 12)
		Me.Label3.TabIndex = 2
		Me.Label3.Text = "※学級は1,2,3,4…の半角数字で入力"
		'
		'Panel14
		'
		Me.Panel14.BackColor = System.Drawing.Color.MistyRose
		Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel14.Controls.Add(Me.女男順RDB)
		Me.Panel14.Controls.Add(Me.男女順RDB)
		Me.Panel14.Controls.Add(Me.男女区分なしRDB)
		Me.Panel14.Location = New System.Drawing.Point(231, 6)
		Me.Panel14.Name = "Panel14"
		Me.Panel14.Size = New System.Drawing.Size(117, 62)
		Me.Panel14.TabIndex = 1
		'
		'女男順RDB
		'
		Me.女男順RDB.AutoSize = True
		Me.女男順RDB.Location = New System.Drawing.Point(5, 42)
		Me.女男順RDB.Name = "女男順RDB"
		Me.女男順RDB.Size = New System.Drawing.Size(107, 16)
		Me.女男順RDB.TabIndex = 3
		Me.女男順RDB.Text = "女子→男子の順"
		Me.女男順RDB.UseVisualStyleBackColor = True
		'
		'男女順RDB
		'
		Me.男女順RDB.AutoSize = True
		Me.男女順RDB.Location = New System.Drawing.Point(5, 23)
		Me.男女順RDB.Name = "男女順RDB"
		Me.男女順RDB.Size = New System.Drawing.Size(107, 16)
		Me.男女順RDB.TabIndex = 2
		Me.男女順RDB.Text = "男子→女子の順"
		Me.男女順RDB.UseVisualStyleBackColor = True
		'
		'男女区分なしRDB
		'
		Me.男女区分なしRDB.AutoSize = True
		Me.男女区分なしRDB.Checked = True
		Me.男女区分なしRDB.Location = New System.Drawing.Point(5, 4)
		Me.男女区分なしRDB.Name = "男女区分なしRDB"
		Me.男女区分なしRDB.Size = New System.Drawing.Size(95, 16)
		Me.男女区分なしRDB.TabIndex = 1
		Me.男女区分なしRDB.TabStop = True
		Me.男女区分なしRDB.Text = "男女区分なし"
		Me.男女区分なしRDB.UseVisualStyleBackColor = True
		'
		'Panel13
		'
		Me.Panel13.BackColor = System.Drawing.Color.PaleTurquoise
		Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel13.Controls.Add(Me.年編成RDB3)
		Me.Panel13.Controls.Add(Me.年編成RDB2)
		Me.Panel13.Controls.Add(Me.年編成RDB1)
		Me.Panel13.Location = New System.Drawing.Point(15, 6)
		Me.Panel13.Name = "Panel13"
		Me.Panel13.Size = New System.Drawing.Size(184, 62)
		Me.Panel13.TabIndex = 0
		'
		'年編成RDB3
		'
		Me.年編成RDB3.AutoSize = True
		Me.年編成RDB3.Location = New System.Drawing.Point(9, 42)
		Me.年編成RDB3.Name = "年編成RDB3"
		Me.年編成RDB3.Size = New System.Drawing.Size(173, 16)
		Me.年編成RDB3.TabIndex = 2
		Me.年編成RDB3.Text = "3年の新しい学級で並べ替え"
		Me.年編成RDB3.UseVisualStyleBackColor = True
		'
		'年編成RDB2
		'
		Me.年編成RDB2.AutoSize = True
		Me.年編成RDB2.Location = New System.Drawing.Point(9, 23)
		Me.年編成RDB2.Name = "年編成RDB2"
		Me.年編成RDB2.Size = New System.Drawing.Size(173, 16)
		Me.年編成RDB2.TabIndex = 1
		Me.年編成RDB2.Text = "2年の新しい学級で並べ替え"
		Me.年編成RDB2.UseVisualStyleBackColor = True
		'
		'年編成RDB1
		'
		Me.年編成RDB1.AutoSize = True
		Me.年編成RDB1.Checked = True
		Me.年編成RDB1.Location = New System.Drawing.Point(9, 4)
		Me.年編成RDB1.Name = "年編成RDB1"
		Me.年編成RDB1.Size = New System.Drawing.Size(173, 16)
		Me.年編成RDB1.TabIndex = 0
		Me.年編成RDB1.TabStop = True
		Me.年編成RDB1.Text = "1年の新しい学級で並べ替え"
		Me.年編成RDB1.UseVisualStyleBackColor = True
		'
		'Sidou
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(936, 673)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.氏名2TB)
		Me.Controls.Add(Me.新学級ﾌｧｲﾙ作成BT)
		Me.Controls.Add(Me.学級編成BT)
		Me.Controls.Add(Me.学級ﾌｧｲﾙ取込BT)
		Me.Controls.Add(Me.TXB2)
		Me.Controls.Add(Me.NUD2)
		Me.Controls.Add(Me.StatusStrip)
		Me.Controls.Add(Me.ToolStrip)
		Me.Controls.Add(Me.MenuStrip)
		Me.Controls.Add(Me.学級ﾌｧｲﾙ取込Panel)
		Me.Controls.Add(Me.編成Panel)
		Me.Name = "Sidou"
		Me.Text = "指導要録"
		Me.MenuStrip.ResumeLayout(False)
		Me.MenuStrip.PerformLayout()
		Me.ContextMenuStrip1.ResumeLayout(False)
		Me.StatusStrip.ResumeLayout(False)
		Me.StatusStrip.PerformLayout()
		Me.ToolStrip.ResumeLayout(False)
		Me.ToolStrip.PerformLayout()
		CType(Me.NUD2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl1.ResumeLayout(False)
		Me.Tab学籍.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		CType(Me.印鑑担上下３年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担左右３年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担３年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校上下３年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校左右３年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校３年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担上下２年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担左右２年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担２年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校上下２年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校左右２年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校２年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担上下１年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担左右１年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑担１年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校上下１年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校左右１年Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.印鑑校１年PB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.上下Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.左右Num, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NUD1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab指導表.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel20.ResumeLayout(False)
		Me.Panel20.PerformLayout()
		Me.Panel19.ResumeLayout(False)
		Me.Panel19.PerformLayout()
		Me.Panel18.ResumeLayout(False)
		Me.Panel18.PerformLayout()
		Me.Panel17.ResumeLayout(False)
		Me.Panel17.PerformLayout()
		Me.Panel16.ResumeLayout(False)
		Me.Panel16.PerformLayout()
		Me.Panel15.ResumeLayout(False)
		Me.Panel15.PerformLayout()
		Me.Panel7.ResumeLayout(False)
		Me.Panel7.PerformLayout()
		Me.Panel6.ResumeLayout(False)
		Me.Panel6.PerformLayout()
		Me.Panel4.ResumeLayout(False)
		Me.Panel4.PerformLayout()
		CType(Me.上下Num2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.左右Num2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab指導裏.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel3.PerformLayout()
		Me.Panel12.ResumeLayout(False)
		Me.Panel12.PerformLayout()
		Me.Panel11.ResumeLayout(False)
		Me.Panel11.PerformLayout()
		Me.Panel10.ResumeLayout(False)
		Me.Panel10.PerformLayout()
		CType(Me.上下Num3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.左右Num3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel9.ResumeLayout(False)
		Me.Panel9.PerformLayout()
		Me.Panel8.ResumeLayout(False)
		Me.Panel8.PerformLayout()
		Me.Panel5.ResumeLayout(False)
		Me.Panel5.PerformLayout()
		Me.Tab基本データ.ResumeLayout(False)
		CType(Me.基本G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab1年成績.ResumeLayout(False)
		CType(Me.成績1G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab2年成績.ResumeLayout(False)
		CType(Me.成績2G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab3年成績.ResumeLayout(False)
		CType(Me.成績3G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab選択教科.ResumeLayout(False)
		CType(Me.選択教科G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab総合学習.ResumeLayout(False)
		CType(Me.総合学習G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab総合.ResumeLayout(False)
		CType(Me.総合G, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab取込.ResumeLayout(False)
		Me.Tab取込.PerformLayout()
		Me.学級ﾌｧｲﾙ取込Panel.ResumeLayout(False)
		Me.学級ﾌｧｲﾙ取込Panel.PerformLayout()
		Me.編成Panel.ResumeLayout(False)
		Me.編成Panel.PerformLayout()
		Me.Panel14.ResumeLayout(False)
		Me.Panel14.PerformLayout()
		Me.Panel13.ResumeLayout(False)
		Me.Panel13.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub


End Class
