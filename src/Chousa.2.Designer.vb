Partial Class Chousa
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chousa))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolTip.SetToolTip(Me.K124, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の技能")
        Me.K123.Location = New System.Drawing.Point(108, 765)
        Me.K123.MaxLength = 2
        Me.K123.Name = "K123"
        Me.K123.Size = New System.Drawing.Size(20, 19)
        Me.K123.TabIndex = 41
        Me.K123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K123, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽的な感受や表現の工夫")
        Me.K122.Location = New System.Drawing.Point(108, 741)
        Me.K122.MaxLength = 2
        Me.K122.Name = "K122"
        Me.K122.Size = New System.Drawing.Size(20, 19)
        Me.K122.TabIndex = 40
        Me.K122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K122, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽への関心・意欲・態度")
        Me.K121.Location = New System.Drawing.Point(108, 717)
        Me.K121.MaxLength = 2
        Me.K121.Name = "K121"
        Me.K121.Size = New System.Drawing.Size(20, 19)
        Me.K121.TabIndex = 39
        Me.K121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K121, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語や文化についての知識・理解")
        Me.K120.Location = New System.Drawing.Point(108, 693)
        Me.K120.MaxLength = 2
        Me.K120.Name = "K120"
        Me.K120.Size = New System.Drawing.Size(20, 19)
        Me.K120.TabIndex = 38
        Me.K120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K120, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理解の能力")
        Me.K119.Location = New System.Drawing.Point(108, 669)
        Me.K119.MaxLength = 2
        Me.K119.Name = "K119"
        Me.K119.Size = New System.Drawing.Size(20, 19)
        Me.K119.TabIndex = 37
        Me.K119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K119, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の能力")
        Me.K118.Location = New System.Drawing.Point(108, 645)
        Me.K118.MaxLength = 2
        Me.K118.Name = "K118"
        Me.K118.Size = New System.Drawing.Size(20, 19)
        Me.K118.TabIndex = 36
        Me.K118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K118, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ｺﾐﾆｭﾆｹｰｼｮﾝへの関心・意欲・態度")
        Me.K117.Location = New System.Drawing.Point(108, 621)
        Me.K117.MaxLength = 2
        Me.K117.Name = "K117"
        Me.K117.Size = New System.Drawing.Size(20, 19)
        Me.K117.TabIndex = 35
        Me.K117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K117, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象についての知識・理解")
        Me.K116.Location = New System.Drawing.Point(108, 597)
        Me.K116.MaxLength = 2
        Me.K116.Name = "K116"
        Me.K116.Size = New System.Drawing.Size(20, 19)
        Me.K116.TabIndex = 34
        Me.K116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K116, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "観察・実験の技能・表現")
        Me.K115.Location = New System.Drawing.Point(108, 573)
        Me.K115.MaxLength = 2
        Me.K115.Name = "K115"
        Me.K115.Size = New System.Drawing.Size(20, 19)
        Me.K115.TabIndex = 33
        Me.K115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K115, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科学的な思考")
        Me.K114.Location = New System.Drawing.Point(108, 549)
        Me.K114.MaxLength = 2
        Me.K114.Name = "K114"
        Me.K114.Size = New System.Drawing.Size(20, 19)
        Me.K114.TabIndex = 32
        Me.K114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K114, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象への関心・意欲・態度")
        Me.K113.Location = New System.Drawing.Point(108, 525)
        Me.K113.MaxLength = 2
        Me.K113.Name = "K113"
        Me.K113.Size = New System.Drawing.Size(20, 19)
        Me.K113.TabIndex = 31
        Me.K113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K113, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数量、図形などについての知識・理解")
        Me.K112.Location = New System.Drawing.Point(108, 502)
        Me.K112.MaxLength = 2
        Me.K112.Name = "K112"
        Me.K112.Size = New System.Drawing.Size(20, 19)
        Me.K112.TabIndex = 30
        Me.K112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K112, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な表現・処理")
        Me.K111.Location = New System.Drawing.Point(108, 478)
        Me.K111.MaxLength = 2
        Me.K111.Name = "K111"
        Me.K111.Size = New System.Drawing.Size(20, 19)
        Me.K111.TabIndex = 29
        Me.K111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K111, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な見方や考え方")
        Me.K110.Location = New System.Drawing.Point(108, 453)
        Me.K110.MaxLength = 2
        Me.K110.Name = "K110"
        Me.K110.Size = New System.Drawing.Size(20, 19)
        Me.K110.TabIndex = 28
        Me.K110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K110, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学への関心・意欲・態度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.K109.Location = New System.Drawing.Point(108, 428)
        Me.K109.MaxLength = 2
        Me.K109.Name = "K109"
        Me.K109.Size = New System.Drawing.Size(20, 19)
        Me.K109.TabIndex = 27
        Me.K109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K109, "(A,B,C)社会的事象についての知識・理解")
        Me.K108.Location = New System.Drawing.Point(108, 405)
        Me.K108.MaxLength = 2
        Me.K108.Name = "K108"
        Me.K108.Size = New System.Drawing.Size(20, 19)
        Me.K108.TabIndex = 26
        Me.K108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K108, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "資料活用の技能・表現")
        Me.K107.Location = New System.Drawing.Point(108, 381)
        Me.K107.MaxLength = 2
        Me.K107.Name = "K107"
        Me.K107.Size = New System.Drawing.Size(20, 19)
        Me.K107.TabIndex = 25
        Me.K107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K107, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        Me.K106.Location = New System.Drawing.Point(108, 357)
        Me.K106.MaxLength = 2
        Me.K106.Name = "K106"
        Me.K106.Size = New System.Drawing.Size(20, 19)
        Me.K106.TabIndex = 24
        Me.K106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K106, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象への関心・意欲・態度")
        Me.K105.Location = New System.Drawing.Point(108, 333)
        Me.K105.MaxLength = 2
        Me.K105.Name = "K105"
        Me.K105.Size = New System.Drawing.Size(20, 19)
        Me.K105.TabIndex = 23
        Me.K105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K105, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語についての知識・理解・技能")
        Me.K104.Location = New System.Drawing.Point(108, 309)
        Me.K104.MaxLength = 2
        Me.K104.Name = "K104"
        Me.K104.Size = New System.Drawing.Size(20, 19)
        Me.K104.TabIndex = 22
        Me.K104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K104, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        Me.K103.Location = New System.Drawing.Point(108, 285)
        Me.K103.MaxLength = 2
        Me.K103.Name = "K103"
        Me.K103.Size = New System.Drawing.Size(20, 19)
        Me.K103.TabIndex = 21
        Me.K103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K103, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        Me.K102.Location = New System.Drawing.Point(108, 261)
        Me.K102.MaxLength = 2
        Me.K102.Name = "K102"
        Me.K102.Size = New System.Drawing.Size(20, 19)
        Me.K102.TabIndex = 20
        Me.K102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K102, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "話す・聞く能力")
        Me.K101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K101.Location = New System.Drawing.Point(108, 237)
        Me.K101.MaxLength = 2
        Me.K101.Name = "K101"
        Me.K101.Size = New System.Drawing.Size(20, 19)
        Me.K101.TabIndex = 19
        Me.K101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K101, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国語への関心・意欲・態度")
        Me.SN36.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN36.Location = New System.Drawing.Point(812, 1181)
        Me.SN36.MaxLength = 4
        Me.SN36.Name = "SN36"
        Me.SN36.Size = New System.Drawing.Size(10, 19)
        Me.SN36.TabIndex = 192
        Me.SN36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN36, "A,B,C")
        Me.SN36.Visible = False
        Me.SN32.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN32.Location = New System.Drawing.Point(812, 1157)
        Me.SN32.MaxLength = 4
        Me.SN32.Name = "SN32"
        Me.SN32.Size = New System.Drawing.Size(10, 19)
        Me.SN32.TabIndex = 188
        Me.SN32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN32, "A,B,C")
        Me.SN32.Visible = False
        Me.SN28.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN28.Location = New System.Drawing.Point(812, 1133)
        Me.SN28.MaxLength = 4
        Me.SN28.Name = "SN28"
        Me.SN28.Size = New System.Drawing.Size(10, 19)
        Me.SN28.TabIndex = 184
        Me.SN28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN28, "A,B,C")
        Me.SN28.Visible = False
        Me.SN35.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN35.Location = New System.Drawing.Point(801, 1181)
        Me.SN35.MaxLength = 500
        Me.SN35.Name = "SN35"
        Me.SN35.Size = New System.Drawing.Size(10, 19)
        Me.SN35.TabIndex = 191
        Me.SN35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN35, "特にすぐれた点")
        Me.SN35.Visible = False
        Me.SN31.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN31.Location = New System.Drawing.Point(801, 1157)
        Me.SN31.MaxLength = 500
        Me.SN31.Name = "SN31"
        Me.SN31.Size = New System.Drawing.Size(10, 19)
        Me.SN31.TabIndex = 187
        Me.SN31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN31, "特にすぐれた点")
        Me.SN31.Visible = False
        Me.SN34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN34.Location = New System.Drawing.Point(792, 1181)
        Me.SN34.MaxLength = 20
        Me.SN34.Name = "SN34"
        Me.SN34.Size = New System.Drawing.Size(10, 19)
        Me.SN34.TabIndex = 190
        Me.SN34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN34, "1,2,3,「３年前期」")
        Me.SN34.Visible = False
        Me.SN30.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN30.Location = New System.Drawing.Point(792, 1157)
        Me.SN30.MaxLength = 20
        Me.SN30.Name = "SN30"
        Me.SN30.Size = New System.Drawing.Size(10, 19)
        Me.SN30.TabIndex = 186
        Me.SN30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN30, "1,2,3,「３年前期」")
        Me.SN30.Visible = False
        Me.一覧表番号TB.Location = New System.Drawing.Point(126, 68)
        Me.一覧表番号TB.MaxLength = 20
        Me.一覧表番号TB.Name = "一覧表番号TB"
        Me.一覧表番号TB.Size = New System.Drawing.Size(91, 19)
        Me.一覧表番号TB.TabIndex = 4
        Me.一覧表番号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.一覧表番号TB, "学習成績一覧表の記入者全員の一連番号")
        Me.T106.Location = New System.Drawing.Point(216, 777)
        Me.T106.MaxLength = 2
        Me.T106.Name = "T106"
        Me.T106.Size = New System.Drawing.Size(20, 19)
        Me.T106.TabIndex = 135
        Me.T106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T106, "1,2,3,4,5")
        Me.T105.Location = New System.Drawing.Point(216, 681)
        Me.T105.MaxLength = 2
        Me.T105.Name = "T105"
        Me.T105.Size = New System.Drawing.Size(20, 19)
        Me.T105.TabIndex = 134
        Me.T105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T105, "1,2,3,4,5")
        Me.T104.Location = New System.Drawing.Point(216, 585)
        Me.T104.MaxLength = 2
        Me.T104.Name = "T104"
        Me.T104.Size = New System.Drawing.Size(20, 19)
        Me.T104.TabIndex = 133
        Me.T104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T104, "1,2,3,4,5")
        Me.T103.Location = New System.Drawing.Point(216, 489)
        Me.T103.MaxLength = 2
        Me.T103.Name = "T103"
        Me.T103.Size = New System.Drawing.Size(20, 19)
        Me.T103.TabIndex = 132
        Me.T103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T103, "1,2,3,4,5")
        Me.T102.Location = New System.Drawing.Point(216, 392)
        Me.T102.MaxLength = 2
        Me.T102.Name = "T102"
        Me.T102.Size = New System.Drawing.Size(20, 19)
        Me.T102.TabIndex = 131
        Me.T102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T102, "1,2,3,4,5")
        Me.T101.Location = New System.Drawing.Point(216, 286)
        Me.T101.MaxLength = 2
        Me.T101.Name = "T101"
        Me.T101.Size = New System.Drawing.Size(20, 19)
        Me.T101.TabIndex = 130
        Me.T101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T101, "1,2,3,4,5")
        Me.T107.Location = New System.Drawing.Point(216, 873)
        Me.T107.MaxLength = 2
        Me.T107.Name = "T107"
        Me.T107.Size = New System.Drawing.Size(20, 19)
        Me.T107.TabIndex = 137
        Me.T107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T107, "1,2,3,4,5")
        Me.T108.Location = New System.Drawing.Point(216, 969)
        Me.T108.MaxLength = 2
        Me.T108.Name = "T108"
        Me.T108.Size = New System.Drawing.Size(20, 19)
        Me.T108.TabIndex = 136
        Me.T108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T108, "1,2,3,4,5")
        Me.T109.Location = New System.Drawing.Point(216, 1065)
        Me.T109.MaxLength = 2
        Me.T109.Name = "T109"
        Me.T109.Size = New System.Drawing.Size(20, 19)
        Me.T109.TabIndex = 138
        Me.T109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T109, "1,2,3,4,5")
        Me.SN22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN22.Location = New System.Drawing.Point(792, 1109)
        Me.SN22.MaxLength = 20
        Me.SN22.Name = "SN22"
        Me.SN22.Size = New System.Drawing.Size(10, 19)
        Me.SN22.TabIndex = 178
        Me.SN22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN22, "1,2,3,「３年前期」")
        Me.SN22.Visible = False
        Me.SN20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN20.Location = New System.Drawing.Point(812, 1085)
        Me.SN20.MaxLength = 4
        Me.SN20.Name = "SN20"
        Me.SN20.Size = New System.Drawing.Size(10, 19)
        Me.SN20.TabIndex = 176
        Me.SN20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN20, "A,B,C")
        Me.SN20.Visible = False
        Me.SN19.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN19.Location = New System.Drawing.Point(801, 1085)
        Me.SN19.MaxLength = 500
        Me.SN19.Name = "SN19"
        Me.SN19.Size = New System.Drawing.Size(10, 19)
        Me.SN19.TabIndex = 175
        Me.SN19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN19, "特にすぐれた点")
        Me.SN19.Visible = False
        Me.SN14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN14.Location = New System.Drawing.Point(792, 1061)
        Me.SN14.MaxLength = 20
        Me.SN14.Name = "SN14"
        Me.SN14.Size = New System.Drawing.Size(10, 19)
        Me.SN14.TabIndex = 170
        Me.SN14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN14, "1,2,3,「３年前期」")
        Me.SN14.Visible = False
        Me.SN27.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN27.Location = New System.Drawing.Point(801, 1133)
        Me.SN27.MaxLength = 500
        Me.SN27.Name = "SN27"
        Me.SN27.Size = New System.Drawing.Size(10, 19)
        Me.SN27.TabIndex = 183
        Me.SN27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN27, "特にすぐれた点")
        Me.SN27.Visible = False
        Me.SN26.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN26.Location = New System.Drawing.Point(792, 1133)
        Me.SN26.MaxLength = 20
        Me.SN26.Name = "SN26"
        Me.SN26.Size = New System.Drawing.Size(10, 19)
        Me.SN26.TabIndex = 182
        Me.SN26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN26, "1,2,3,「３年前期」")
        Me.SN26.Visible = False
        Me.SN24.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN24.Location = New System.Drawing.Point(812, 1109)
        Me.SN24.MaxLength = 4
        Me.SN24.Name = "SN24"
        Me.SN24.Size = New System.Drawing.Size(10, 19)
        Me.SN24.TabIndex = 180
        Me.SN24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN24, "A,B,C")
        Me.SN24.Visible = False
        Me.SN23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN23.Location = New System.Drawing.Point(801, 1109)
        Me.SN23.MaxLength = 500
        Me.SN23.Name = "SN23"
        Me.SN23.Size = New System.Drawing.Size(10, 19)
        Me.SN23.TabIndex = 179
        Me.SN23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN23, "特にすぐれた点")
        Me.SN23.Visible = False
        Me.SN12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN12.Location = New System.Drawing.Point(812, 1037)
        Me.SN12.MaxLength = 4
        Me.SN12.Name = "SN12"
        Me.SN12.Size = New System.Drawing.Size(10, 19)
        Me.SN12.TabIndex = 168
        Me.SN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN12, "A,B,C")
        Me.SN12.Visible = False
        Me.SN11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN11.Location = New System.Drawing.Point(801, 1037)
        Me.SN11.MaxLength = 500
        Me.SN11.Name = "SN11"
        Me.SN11.Size = New System.Drawing.Size(10, 19)
        Me.SN11.TabIndex = 167
        Me.SN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN11, "特にすぐれた点")
        Me.SN11.Visible = False
        Me.SN10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN10.Location = New System.Drawing.Point(792, 1036)
        Me.SN10.MaxLength = 20
        Me.SN10.Name = "SN10"
        Me.SN10.Size = New System.Drawing.Size(10, 19)
        Me.SN10.TabIndex = 166
        Me.SN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN10, "1,2,3,「３年前期」")
        Me.SN10.Visible = False
        Me.SN8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN8.Location = New System.Drawing.Point(812, 1013)
        Me.SN8.MaxLength = 4
        Me.SN8.Name = "SN8"
        Me.SN8.Size = New System.Drawing.Size(10, 19)
        Me.SN8.TabIndex = 164
        Me.SN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN8, "A,B,C")
        Me.SN8.Visible = False
        Me.SN7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN7.Location = New System.Drawing.Point(801, 1013)
        Me.SN7.MaxLength = 500
        Me.SN7.Name = "SN7"
        Me.SN7.Size = New System.Drawing.Size(10, 19)
        Me.SN7.TabIndex = 163
        Me.SN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN7, "特にすぐれた点")
        Me.SN7.Visible = False
        Me.印鑑TB3.BackColor = System.Drawing.Color.White
        Me.印鑑TB3.Location = New System.Drawing.Point(678, 1340)
        Me.印鑑TB3.MaxLength = 7
        Me.印鑑TB3.Name = "印鑑TB3"
        Me.印鑑TB3.Size = New System.Drawing.Size(49, 19)
        Me.印鑑TB3.TabIndex = 220
        Me.印鑑TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑TB3, "右(＋)    左(－)")
        Me.印鑑TB4.Location = New System.Drawing.Point(678, 1362)
        Me.印鑑TB4.MaxLength = 7
        Me.印鑑TB4.Name = "印鑑TB4"
        Me.印鑑TB4.Size = New System.Drawing.Size(49, 19)
        Me.印鑑TB4.TabIndex = 221
        Me.印鑑TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.印鑑TB4, "上(＋) 　 下(－)")
        Me.SN6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN6.Location = New System.Drawing.Point(792, 1013)
        Me.SN6.MaxLength = 20
        Me.SN6.Name = "SN6"
        Me.SN6.Size = New System.Drawing.Size(10, 19)
        Me.SN6.TabIndex = 162
        Me.SN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN6, "1,2,3,「３年前期」")
        Me.SN6.Visible = False
        Me.SN18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN18.Location = New System.Drawing.Point(792, 1085)
        Me.SN18.MaxLength = 20
        Me.SN18.Name = "SN18"
        Me.SN18.Size = New System.Drawing.Size(10, 19)
        Me.SN18.TabIndex = 174
        Me.SN18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN18, "1,2,3,「３年前期」")
        Me.SN18.Visible = False
        Me.SN3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN3.Location = New System.Drawing.Point(801, 989)
        Me.SN3.MaxLength = 500
        Me.SN3.Name = "SN3"
        Me.SN3.Size = New System.Drawing.Size(10, 19)
        Me.SN3.TabIndex = 159
        Me.SN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN3, "特にすぐれた点")
        Me.SN3.Visible = False
        Me.SN15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN15.Location = New System.Drawing.Point(801, 1061)
        Me.SN15.MaxLength = 500
        Me.SN15.Name = "SN15"
        Me.SN15.Size = New System.Drawing.Size(10, 19)
        Me.SN15.TabIndex = 171
        Me.SN15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN15, "特にすぐれた点")
        Me.SN15.Visible = False
        Me.SN2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN2.Location = New System.Drawing.Point(792, 989)
        Me.SN2.MaxLength = 20
        Me.SN2.Name = "SN2"
        Me.SN2.Size = New System.Drawing.Size(10, 19)
        Me.SN2.TabIndex = 158
        Me.SN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN2, "1,2,3,「３年前期」")
        Me.SN2.Visible = False
        Me.SN16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN16.Location = New System.Drawing.Point(812, 1061)
        Me.SN16.MaxLength = 4
        Me.SN16.Name = "SN16"
        Me.SN16.Size = New System.Drawing.Size(10, 19)
        Me.SN16.TabIndex = 172
        Me.SN16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN16, "A,B,C")
        Me.SN16.Visible = False
        Me.SN4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN4.Location = New System.Drawing.Point(812, 989)
        Me.SN4.MaxLength = 4
        Me.SN4.Name = "SN4"
        Me.SN4.Size = New System.Drawing.Size(10, 19)
        Me.SN4.TabIndex = 160
        Me.SN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN4, "A,B,C")
        Me.SN4.Visible = False
        Me.T309.Location = New System.Drawing.Point(288, 1065)
        Me.T309.MaxLength = 2
        Me.T309.Name = "T309"
        Me.T309.Size = New System.Drawing.Size(20, 19)
        Me.T309.TabIndex = 156
        Me.T309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T309, "1,2,3,4,5")
        Me.T308.Location = New System.Drawing.Point(288, 969)
        Me.T308.MaxLength = 2
        Me.T308.Name = "T308"
        Me.T308.Size = New System.Drawing.Size(20, 19)
        Me.T308.TabIndex = 154
        Me.T308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T308, "1,2,3,4,5")
        Me.T307.Location = New System.Drawing.Point(288, 873)
        Me.T307.MaxLength = 2
        Me.T307.Name = "T307"
        Me.T307.Size = New System.Drawing.Size(20, 19)
        Me.T307.TabIndex = 155
        Me.T307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T307, "1,2,3,4,5")
        Me.T306.Location = New System.Drawing.Point(288, 777)
        Me.T306.MaxLength = 2
        Me.T306.Name = "T306"
        Me.T306.Size = New System.Drawing.Size(20, 19)
        Me.T306.TabIndex = 153
        Me.T306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T306, "1,2,3,4,5")
        Me.T305.Location = New System.Drawing.Point(288, 681)
        Me.T305.MaxLength = 2
        Me.T305.Name = "T305"
        Me.T305.Size = New System.Drawing.Size(20, 19)
        Me.T305.TabIndex = 152
        Me.T305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T305, "1,2,3,4,5")
        Me.T304.Location = New System.Drawing.Point(288, 585)
        Me.T304.MaxLength = 2
        Me.T304.Name = "T304"
        Me.T304.Size = New System.Drawing.Size(20, 19)
        Me.T304.TabIndex = 151
        Me.T304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T304, "1,2,3,4,5")
        Me.T303.Location = New System.Drawing.Point(288, 489)
        Me.T303.MaxLength = 2
        Me.T303.Name = "T303"
        Me.T303.Size = New System.Drawing.Size(20, 19)
        Me.T303.TabIndex = 150
        Me.T303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T303, "1,2,3,4,5")
        Me.T302.Location = New System.Drawing.Point(288, 392)
        Me.T302.MaxLength = 2
        Me.T302.Name = "T302"
        Me.T302.Size = New System.Drawing.Size(20, 19)
        Me.T302.TabIndex = 149
        Me.T302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T302, "1,2,3,4,5")
        Me.T301.Location = New System.Drawing.Point(288, 286)
        Me.T301.MaxLength = 2
        Me.T301.Name = "T301"
        Me.T301.Size = New System.Drawing.Size(20, 19)
        Me.T301.TabIndex = 148
        Me.T301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T301, "1,2,3,4,5")
        Me.T209.Location = New System.Drawing.Point(253, 1065)
        Me.T209.MaxLength = 2
        Me.T209.Name = "T209"
        Me.T209.Size = New System.Drawing.Size(20, 19)
        Me.T209.TabIndex = 147
        Me.T209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T209, "1,2,3,4,5")
        Me.T208.Location = New System.Drawing.Point(253, 969)
        Me.T208.MaxLength = 2
        Me.T208.Name = "T208"
        Me.T208.Size = New System.Drawing.Size(20, 19)
        Me.T208.TabIndex = 145
        Me.T208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T208, "1,2,3,4,5")
        Me.T207.Location = New System.Drawing.Point(253, 873)
        Me.T207.MaxLength = 2
        Me.T207.Name = "T207"
        Me.T207.Size = New System.Drawing.Size(20, 19)
        Me.T207.TabIndex = 146
        Me.T207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T207, "1,2,3,4,5")
        Me.T206.Location = New System.Drawing.Point(253, 777)
        Me.T206.MaxLength = 2
        Me.T206.Name = "T206"
        Me.T206.Size = New System.Drawing.Size(20, 19)
        Me.T206.TabIndex = 144
        Me.T206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T206, "1,2,3,4,5")
        Me.T205.Location = New System.Drawing.Point(253, 681)
        Me.T205.MaxLength = 2
        Me.T205.Name = "T205"
        Me.T205.Size = New System.Drawing.Size(20, 19)
        Me.T205.TabIndex = 143
        Me.T205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T205, "1,2,3,4,5")
        Me.T204.Location = New System.Drawing.Point(253, 585)
        Me.T204.MaxLength = 2
        Me.T204.Name = "T204"
        Me.T204.Size = New System.Drawing.Size(20, 19)
        Me.T204.TabIndex = 142
        Me.T204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T204, "1,2,3,4,5")
        Me.T203.Location = New System.Drawing.Point(253, 489)
        Me.T203.MaxLength = 2
        Me.T203.Name = "T203"
        Me.T203.Size = New System.Drawing.Size(20, 19)
        Me.T203.TabIndex = 141
        Me.T203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T203, "1,2,3,4,5")
        Me.T202.Location = New System.Drawing.Point(253, 392)
        Me.T202.MaxLength = 2
        Me.T202.Name = "T202"
        Me.T202.Size = New System.Drawing.Size(20, 19)
        Me.T202.TabIndex = 140
        Me.T202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T202, "1,2,3,4,5")
        Me.T201.Location = New System.Drawing.Point(253, 286)
        Me.T201.MaxLength = 2
        Me.T201.Name = "T201"
        Me.T201.Size = New System.Drawing.Size(20, 19)
        Me.T201.TabIndex = 139
        Me.T201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.T201, "1,2,3,4,5")
        Me.ContextMenuStrip1.AutoSize = False
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元戻ToolStripMenuItem, Me.ToolStripSeparator11, Me.切り取りToolStripMenuItem, Me.コピーToolStripMenuItem, Me.貼り付けToolStripMenuItem, Me.ToolStripSeparator12, Me.削除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 136)
        Me.元戻ToolStripMenuItem.Name = "元戻ToolStripMenuItem"
        Me.元戻ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.元戻ToolStripMenuItem.Text = "元に戻す(&U)"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(126, 6)
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り(&T)"
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.コピーToolStripMenuItem.Text = "コピー(&C)"
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け(&P)"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(126, 6)
        Me.削除ToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        Me.削除ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.削除ToolStripMenuItem.Text = "削除(&D)"
        Me.PageSetupDialog1.Document = Me.DBPrintDocument
        Me.PageSetupDialog1.EnableMetric = True
        Me.PrintDialog2.AllowCurrentPage = True
        Me.PrintDialog2.AllowSelection = True
        Me.PrintDialog2.AllowSomePages = True
        Me.PrintDialog2.Document = Me.DBPrintDocument2
        Me.PrintDialog2.PrintToFile = True
        Me.PrintDialog2.ShowHelp = True
        Me.PrintDialog2.UseEXDialog = True
        Me.ToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStrip.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackTSB, Me.NewB, Me.OpenB, Me.SaveB, Me.ToolStripSeparator1, Me.PrintB, Me.PrinTDropDown, Me.PreviewB, Me.切取B, Me.コピB, Me.貼付B, Me.画面TSL})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(936, 27)
        Me.ToolStrip.TabIndex = 19
        Me.ToolStrip.Text = "ToolStrip"
        Me.BackTSB.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BackTSB.Image = CType(resources.GetObject("BackTSB.Image"), System.Drawing.Image)
        Me.BackTSB.ImageTransparentColor = System.Drawing.Color.Black
        Me.BackTSB.Name = "BackTSB"
        Me.BackTSB.Size = New System.Drawing.Size(67, 24)
        Me.BackTSB.Text = "戻る   "
        Me.BackTSB.ToolTipText = "前のアイテムに戻る"
        Me.NewB.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NewB.Image = CType(resources.GetObject("NewB.Image"), System.Drawing.Image)
        Me.NewB.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewB.Name = "NewB"
        Me.NewB.Size = New System.Drawing.Size(72, 24)
        Me.NewB.Text = "新規作成"
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenB.Name = "OpenB"
        Me.OpenB.Size = New System.Drawing.Size(52, 24)
        Me.OpenB.Text = "開く"
        Me.SaveB.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveB.Name = "SaveB"
        Me.SaveB.Size = New System.Drawing.Size(94, 24)
        Me.SaveB.Text = "上書き保存　"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        Me.PrintB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintB.Image = CType(resources.GetObject("PrintB.Image"), System.Drawing.Image)
        Me.PrintB.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintB.Name = "PrintB"
        Me.PrintB.Size = New System.Drawing.Size(23, 24)
        Me.PrintB.Text = "印刷　"
        Me.PrinTDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PrinTDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool全員, Me.Tool前期, Me.Tool後期, Me.Tool中高, Me.Tool２次})
        Me.PrinTDropDown.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PrinTDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrinTDropDown.Name = "PrinTDropDown"
        Me.PrinTDropDown.Size = New System.Drawing.Size(45, 24)
        Me.PrinTDropDown.Text = "印刷"
        Me.Tool全員.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool全員.Name = "Tool全員"
        Me.Tool全員.Size = New System.Drawing.Size(136, 24)
        Me.Tool全員.Text = "全員"
        Me.Tool前期.Name = "Tool前期"
        Me.Tool前期.Size = New System.Drawing.Size(136, 24)
        Me.Tool前期.Text = "前期選抜"
        Me.Tool後期.Name = "Tool後期"
        Me.Tool後期.Size = New System.Drawing.Size(136, 24)
        Me.Tool後期.Text = "後期選抜"
        Me.Tool中高.Name = "Tool中高"
        Me.Tool中高.Size = New System.Drawing.Size(136, 24)
        Me.Tool中高.Text = "中高一貫"
        Me.Tool２次.Name = "Tool２次"
        Me.Tool２次.Size = New System.Drawing.Size(136, 24)
        Me.Tool２次.Text = "第２次募集"
        Me.PreviewB.Image = CType(resources.GetObject("PreviewB.Image"), System.Drawing.Image)
        Me.PreviewB.ImageTransparentColor = System.Drawing.Color.Black
        Me.PreviewB.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.PreviewB.Name = "PreviewB"
        Me.PreviewB.Size = New System.Drawing.Size(106, 24)
        Me.PreviewB.Text = "印刷ﾌﾟﾚﾋﾞｭｰ　"
        Me.切取B.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.切取B.Image = CType(resources.GetObject("切取B.Image"), System.Drawing.Image)
        Me.切取B.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切取B.Name = "切取B"
        Me.切取B.Size = New System.Drawing.Size(23, 24)
        Me.切取B.Text = "切り取り"
        Me.コピB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.コピB.Image = CType(resources.GetObject("コピB.Image"), System.Drawing.Image)
        Me.コピB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピB.Name = "コピB"
        Me.コピB.Size = New System.Drawing.Size(23, 24)
        Me.コピB.Text = "コピー"
        Me.貼付B.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.貼付B.Image = CType(resources.GetObject("貼付B.Image"), System.Drawing.Image)
        Me.貼付B.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼付B.Name = "貼付B"
        Me.貼付B.Size = New System.Drawing.Size(23, 24)
        Me.貼付B.Text = "貼り付け"
        Me.画面TSL.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.画面TSL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.画面TSL.Image = My.Resources.Resources.黄
        Me.画面TSL.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.画面TSL.Name = "画面TSL"
        Me.画面TSL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.画面TSL.Size = New System.Drawing.Size(16, 24)
        Me.画面TSL.Text = "画面TSL"
        Me.TabControl1.Controls.Add(Me.Tab登録)
        Me.TabControl1.Controls.Add(Me.Tab個人調査書)
        Me.TabControl1.Controls.Add(Me.Tab基本データ)
        Me.TabControl1.Controls.Add(Me.Tab1年成績)
        Me.TabControl1.Controls.Add(Me.Tab2年成績)
        Me.TabControl1.Controls.Add(Me.Tab3年成績)
        Me.TabControl1.Controls.Add(Me.Tab選択教科)
        Me.TabControl1.Controls.Add(Me.Tab総合学習)
        Me.TabControl1.Controls.Add(Me.Tab総合)
        Me.TabControl1.Controls.Add(Me.Tab取込)
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 594)
        Me.TabControl1.TabIndex = 20
        Me.Tab登録.AutoScroll = True
        Me.Tab登録.Controls.Add(Me.Panel4)
        Me.Tab登録.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab登録.Location = New System.Drawing.Point(4, 24)
        Me.Tab登録.Name = "Tab登録"
        Me.Tab登録.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab登録.Size = New System.Drawing.Size(928, 566)
        Me.Tab登録.TabIndex = 8
        Me.Tab登録.Text = "　登録　"
        Me.Tab登録.UseVisualStyleBackColor = True
        Me.Panel4.Controls.Add(Me.登録方法LB)
        Me.Panel4.Controls.Add(Me.高校G)
        Me.Panel4.Controls.Add(Me.登録例LB)
        Me.Panel4.Controls.Add(Me.L0)
        Me.Panel4.Controls.Add(Me.LＢ注)
        Me.Panel4.Controls.Add(Me.L1)
        Me.Panel4.Controls.Add(Me.L11)
        Me.Panel4.Controls.Add(Me.中学名)
        Me.Panel4.Controls.Add(Me.L10)
        Me.Panel4.Controls.Add(Me.校長)
        Me.Panel4.Controls.Add(Me.出願G)
        Me.Panel4.Controls.Add(Me.郵便1)
        Me.Panel4.Controls.Add(Me.課程G)
        Me.Panel4.Controls.Add(Me.郵便2)
        Me.Panel4.Controls.Add(Me.L16)
        Me.Panel4.Controls.Add(Me.L4)
        Me.Panel4.Controls.Add(Me.中学住所1)
        Me.Panel4.Controls.Add(Me.L15)
        Me.Panel4.Controls.Add(Me.中学住所2)
        Me.Panel4.Controls.Add(Me.L7)
        Me.Panel4.Controls.Add(Me.中学電話番号)
        Me.Panel4.Controls.Add(Me.クラスG)
        Me.Panel4.Controls.Add(Me.L2)
        Me.Panel4.Controls.Add(Me.L6)
        Me.Panel4.Controls.Add(Me.L3)
        Me.Panel4.Controls.Add(Me.L5)
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(911, 554)
        Me.Panel4.TabIndex = 73
        Me.登録方法LB.AutoSize = True
        Me.登録方法LB.Location = New System.Drawing.Point(132, 194)
        Me.登録方法LB.Name = "登録方法LB"
        Me.登録方法LB.Size = New System.Drawing.Size(395, 12)
        Me.登録方法LB.TabIndex = 72
        Me.登録方法LB.Text = "（登録方法）コースがある場合は、半角/で受験科、　コースを結合する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.高校G.AllowUserToAddRows = False
        Me.高校G.AllowUserToDeleteRows = False
        Me.高校G.AllowUserToResizeColumns = False
        Me.高校G.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.高校G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1

    End Sub

End Class
