Partial Class Chousa
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SN46
        '
        Me.SN46.Size = New System.Drawing.Size(10, 19)
        Me.SN46.TabIndex = 1803
        Me.SN46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN46, "1,2,3,「３年前期」")
        Me.SN46.Visible = False
        '
        'SN42
        '
        Me.SN42.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN42.Location = New System.Drawing.Point(792, 1229)
        Me.SN42.MaxLength = 20
        Me.SN42.Name = "SN42"
        Me.SN42.Size = New System.Drawing.Size(10, 19)
        Me.SN42.TabIndex = 1802
        Me.SN42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN42, "1,2,3,「３年前期」")
        Me.SN42.Visible = False
        '
        'SN38
        '
        Me.SN38.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SN38.Location = New System.Drawing.Point(792, 1205)
        Me.SN38.MaxLength = 20
        Me.SN38.Name = "SN38"
        Me.SN38.Size = New System.Drawing.Size(10, 19)
        Me.SN38.TabIndex = 1801
        Me.SN38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.SN38, "1,2,3,「３年前期」")
        Me.SN38.Visible = False
        '
        '転学CHB
        '
        Me.転学CHB.AutoSize = True
        Me.転学CHB.BackColor = System.Drawing.Color.White
        Me.転学CHB.ForeColor = System.Drawing.Color.White
        Me.転学CHB.Location = New System.Drawing.Point(838, 97)
        Me.転学CHB.Name = "転学CHB"
        Me.転学CHB.Size = New System.Drawing.Size(15, 14)
        Me.転学CHB.TabIndex = 1793
        Me.ToolTip.SetToolTip(Me.転学CHB, "転学ならチェック")
        Me.転学CHB.UseVisualStyleBackColor = False
        '
        '転編入学CHB
        '
        Me.転編入学CHB.AutoSize = True
        Me.転編入学CHB.BackColor = System.Drawing.Color.White
        Me.転編入学CHB.ForeColor = System.Drawing.Color.White
        Me.転編入学CHB.Location = New System.Drawing.Point(754, 97)
        Me.転編入学CHB.Name = "転編入学CHB"
        Me.転編入学CHB.Size = New System.Drawing.Size(15, 14)
        Me.転編入学CHB.TabIndex = 1792
        Me.ToolTip.SetToolTip(Me.転編入学CHB, "転・編入学ならチェック")
        Me.転編入学CHB.UseVisualStyleBackColor = False
        '
        'K337
        '
        Me.K337.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K337.Location = New System.Drawing.Point(180, 1101)
        Me.K337.MaxLength = 2
        Me.K337.Name = "K337"
        Me.K337.Size = New System.Drawing.Size(20, 19)
        Me.K337.TabIndex = 129
        Me.K337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K337, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K336
        '
        Me.K336.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K336.Location = New System.Drawing.Point(180, 1077)
        Me.K336.MaxLength = 2
        Me.K336.Name = "K336"
        Me.K336.Size = New System.Drawing.Size(20, 19)
        Me.K336.TabIndex = 128
        Me.K336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K336, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K335
        '
        Me.K335.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K335.Location = New System.Drawing.Point(180, 1053)
        Me.K335.MaxLength = 2
        Me.K335.Name = "K335"
        Me.K335.Size = New System.Drawing.Size(20, 19)
        Me.K335.TabIndex = 127
        Me.K335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K335, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K334
        '
        Me.K334.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K334.Location = New System.Drawing.Point(180, 1029)
        Me.K334.MaxLength = 2
        Me.K334.Name = "K334"
        Me.K334.Size = New System.Drawing.Size(20, 19)
        Me.K334.TabIndex = 126
        Me.K334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K334, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K333
        '
        Me.K333.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K333.Location = New System.Drawing.Point(180, 1005)
        Me.K333.MaxLength = 2
        Me.K333.Name = "K333"
        Me.K333.Size = New System.Drawing.Size(20, 19)
        Me.K333.TabIndex = 125
        Me.K333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K333, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K332
        '
        Me.K332.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K332.Location = New System.Drawing.Point(180, 981)
        Me.K332.MaxLength = 2
        Me.K332.Name = "K332"
        Me.K332.Size = New System.Drawing.Size(20, 19)
        Me.K332.TabIndex = 124
        Me.K332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K332, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K331
        '
        Me.K331.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K331.Location = New System.Drawing.Point(180, 957)
        Me.K331.MaxLength = 2
        Me.K331.Name = "K331"
        Me.K331.Size = New System.Drawing.Size(20, 19)
        Me.K331.TabIndex = 123
        Me.K331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K331, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K330
        '
        Me.K330.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K330.Location = New System.Drawing.Point(180, 933)
        Me.K330.MaxLength = 2
        Me.K330.Name = "K330"
        Me.K330.Size = New System.Drawing.Size(20, 19)
        Me.K330.TabIndex = 122
        Me.K330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K330, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K329
        '
        Me.K329.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K329.Location = New System.Drawing.Point(180, 909)
        Me.K329.MaxLength = 2
        Me.K329.Name = "K329"
        Me.K329.Size = New System.Drawing.Size(20, 19)
        Me.K329.TabIndex = 121
        Me.K329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K329, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K328
        '
        Me.K328.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K328.Location = New System.Drawing.Point(180, 885)
        Me.K328.MaxLength = 2
        Me.K328.Name = "K328"
        Me.K328.Size = New System.Drawing.Size(20, 19)
        Me.K328.TabIndex = 120
        Me.K328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K328, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K327
        '
        Me.K327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K327.Location = New System.Drawing.Point(180, 861)
        Me.K327.MaxLength = 2
        Me.K327.Name = "K327"
        Me.K327.Size = New System.Drawing.Size(20, 19)
        Me.K327.TabIndex = 119
        Me.K327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K327, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K326
        '
        Me.K326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K326.Location = New System.Drawing.Point(180, 837)
        Me.K326.MaxLength = 2
        Me.K326.Name = "K326"
        Me.K326.Size = New System.Drawing.Size(20, 19)
        Me.K326.TabIndex = 118
        Me.K326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K326, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K325
        '
        Me.K325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K325.Location = New System.Drawing.Point(180, 813)
        Me.K325.MaxLength = 2
        Me.K325.Name = "K325"
        Me.K325.Size = New System.Drawing.Size(20, 19)
        Me.K325.TabIndex = 117
        Me.K325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K325, "(○又はA,B,C)鑑賞の能力")
        '
        'K324
        '
        Me.K324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K324.Location = New System.Drawing.Point(180, 789)
        Me.K324.MaxLength = 2
        Me.K324.Name = "K324"
        Me.K324.Size = New System.Drawing.Size(20, 19)
        Me.K324.TabIndex = 116
        Me.K324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K324, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の技能")
        '
        'K323
        '
        Me.K323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K323.Location = New System.Drawing.Point(180, 765)
        Me.K323.MaxLength = 2
        Me.K323.Name = "K323"
        Me.K323.Size = New System.Drawing.Size(20, 19)
        Me.K323.TabIndex = 115
        Me.K323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K323, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽的な感受や表現の工夫")
        '
        'K314
        '
        Me.K314.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K314.Location = New System.Drawing.Point(180, 549)
        Me.K314.MaxLength = 2
        Me.K314.Name = "K314"
        Me.K314.Size = New System.Drawing.Size(20, 19)
        Me.K314.TabIndex = 106
        Me.K314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K314, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象への関心・意欲・態度")
        '
        'K322
        '
        Me.K322.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K322.Location = New System.Drawing.Point(180, 741)
        Me.K322.MaxLength = 2
        Me.K322.Name = "K322"
        Me.K322.Size = New System.Drawing.Size(20, 19)
        Me.K322.TabIndex = 114
        Me.K322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K322, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽への関心・意欲・態度")
        '
        'K321
        '
        Me.K321.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K321.Location = New System.Drawing.Point(180, 717)
        Me.K321.MaxLength = 2
        Me.K321.Name = "K321"
        Me.K321.Size = New System.Drawing.Size(20, 19)
        Me.K321.TabIndex = 113
        Me.K321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K321, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語や文化についての知識・理解")
        '
        'K320
        '
        Me.K320.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K320.Location = New System.Drawing.Point(180, 693)
        Me.K320.MaxLength = 2
        Me.K320.Name = "K320"
        Me.K320.Size = New System.Drawing.Size(20, 19)
        Me.K320.TabIndex = 112
        Me.K320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K320, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理解の能力")
        '
        'K319
        '
        Me.K319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K319.Location = New System.Drawing.Point(180, 669)
        Me.K319.MaxLength = 2
        Me.K319.Name = "K319"
        Me.K319.Size = New System.Drawing.Size(20, 19)
        Me.K319.TabIndex = 111
        Me.K319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K319, "(○又はA,B,C)表現の能力")
        '
        'K318
        '
        Me.K318.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K318.Location = New System.Drawing.Point(180, 645)
        Me.K318.MaxLength = 2
        Me.K318.Name = "K318"
        Me.K318.Size = New System.Drawing.Size(20, 19)
        Me.K318.TabIndex = 110
        Me.K318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K318, "(○又はA,B,C)ｺﾐﾆｭﾆｹｰｼｮﾝへの関心・意欲・態度")
        '
        'K317
        '
        Me.K317.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K317.Location = New System.Drawing.Point(180, 621)
        Me.K317.MaxLength = 2
        Me.K317.Name = "K317"
        Me.K317.Size = New System.Drawing.Size(20, 19)
        Me.K317.TabIndex = 109
        Me.K317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K317, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象についての知識・理解")
        '
        'K316
        '
        Me.K316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K316.Location = New System.Drawing.Point(180, 597)
        Me.K316.MaxLength = 2
        Me.K316.Name = "K316"
        Me.K316.Size = New System.Drawing.Size(20, 19)
        Me.K316.TabIndex = 108
        Me.K316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K316, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "観察・実験の技能・表現")
        '
        'K315
        '
        Me.K315.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K315.Location = New System.Drawing.Point(180, 573)
        Me.K315.MaxLength = 2
        Me.K315.Name = "K315"
        Me.K315.Size = New System.Drawing.Size(20, 19)
        Me.K315.TabIndex = 107
        Me.K315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K315, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科学的な思考")
        '
        'K313
        '
        Me.K313.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K313.Location = New System.Drawing.Point(180, 525)
        Me.K313.MaxLength = 2
        Me.K313.Name = "K313"
        Me.K313.Size = New System.Drawing.Size(20, 19)
        Me.K313.TabIndex = 105
        Me.K313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K313, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数量、図形などについての知識・理解")
        '
        'K312
        '
        Me.K312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K312.Location = New System.Drawing.Point(180, 502)
        Me.K312.MaxLength = 2
        Me.K312.Name = "K312"
        Me.K312.Size = New System.Drawing.Size(20, 19)
        Me.K312.TabIndex = 104
        Me.K312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K312, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な表現・処理")
        '
        'K311
        '
        Me.K311.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K311.Location = New System.Drawing.Point(180, 478)
        Me.K311.MaxLength = 2
        Me.K311.Name = "K311"
        Me.K311.Size = New System.Drawing.Size(20, 19)
        Me.K311.TabIndex = 103
        Me.K311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K311, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な見方や考え方")
        '
        'K310
        '
        Me.K310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K310.Location = New System.Drawing.Point(180, 453)
        Me.K310.MaxLength = 2
        Me.K310.Name = "K310"
        Me.K310.Size = New System.Drawing.Size(20, 19)
        Me.K310.TabIndex = 102
        Me.K310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K310, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学への関心・意欲・態度")
        '
        'K309
        '
        Me.K309.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K309.Location = New System.Drawing.Point(180, 429)
        Me.K309.MaxLength = 2
        Me.K309.Name = "K309"
        Me.K309.Size = New System.Drawing.Size(20, 19)
        Me.K309.TabIndex = 101
        Me.K309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K309, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象についての知識・理解")
        '
        'K308
        '
        Me.K308.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K308.Location = New System.Drawing.Point(180, 405)
        Me.K308.MaxLength = 2
        Me.K308.Name = "K308"
        Me.K308.Size = New System.Drawing.Size(20, 19)
        Me.K308.TabIndex = 100
        Me.K308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K308, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K307
        '
        Me.K307.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K307.Location = New System.Drawing.Point(180, 381)
        Me.K307.MaxLength = 2
        Me.K307.Name = "K307"
        Me.K307.Size = New System.Drawing.Size(20, 19)
        Me.K307.TabIndex = 99
        Me.K307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K307, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K306
        '
        Me.K306.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K306.Location = New System.Drawing.Point(180, 357)
        Me.K306.MaxLength = 2
        Me.K306.Name = "K306"
        Me.K306.Size = New System.Drawing.Size(20, 19)
        Me.K306.TabIndex = 98
        Me.K306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K306, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象への関心・意欲・態度")
        '
        'K305
        '
        Me.K305.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K305.Location = New System.Drawing.Point(180, 333)
        Me.K305.MaxLength = 2
        Me.K305.Name = "K305"
        Me.K305.Size = New System.Drawing.Size(20, 19)
        Me.K305.TabIndex = 97
        Me.K305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K305, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語についての知識・理解・技能")
        '
        'K304
        '
        Me.K304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K304.Location = New System.Drawing.Point(180, 309)
        Me.K304.MaxLength = 2
        Me.K304.Name = "K304"
        Me.K304.Size = New System.Drawing.Size(20, 19)
        Me.K304.TabIndex = 96
        Me.K304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K304, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K303
        '
        Me.K303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K303.Location = New System.Drawing.Point(180, 285)
        Me.K303.MaxLength = 2
        Me.K303.Name = "K303"
        Me.K303.Size = New System.Drawing.Size(20, 19)
        Me.K303.TabIndex = 95
        Me.K303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K303, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K302
        '
        Me.K302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K302.Location = New System.Drawing.Point(180, 261)
        Me.K302.MaxLength = 2
        Me.K302.Name = "K302"
        Me.K302.Size = New System.Drawing.Size(20, 19)
        Me.K302.TabIndex = 94
        Me.K302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K302, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "話す・聞く能力")
        '
        'K301
        '
        Me.K301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K301.Location = New System.Drawing.Point(180, 237)
        Me.K301.MaxLength = 2
        Me.K301.Name = "K301"
        Me.K301.Size = New System.Drawing.Size(20, 19)
        Me.K301.TabIndex = 93
        Me.K301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K301, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国語への関心・意欲・態度")
        '
        'K237
        '
        Me.K237.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K237.Location = New System.Drawing.Point(145, 1101)
        Me.K237.MaxLength = 2
        Me.K237.Name = "K237"
        Me.K237.Size = New System.Drawing.Size(20, 19)
        Me.K237.TabIndex = 92
        Me.K237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K237, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K236
        '
        Me.K236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K236.Location = New System.Drawing.Point(145, 1077)
        Me.K236.MaxLength = 2
        Me.K236.Name = "K236"
        Me.K236.Size = New System.Drawing.Size(20, 19)
        Me.K236.TabIndex = 91
        Me.K236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K236, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K235
        '
        Me.K235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K235.Location = New System.Drawing.Point(145, 1053)
        Me.K235.MaxLength = 2
        Me.K235.Name = "K235"
        Me.K235.Size = New System.Drawing.Size(20, 19)
        Me.K235.TabIndex = 90
        Me.K235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K235, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K234
        '
        Me.K234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K234.Location = New System.Drawing.Point(145, 1029)
        Me.K234.MaxLength = 2
        Me.K234.Name = "K234"
        Me.K234.Size = New System.Drawing.Size(20, 19)
        Me.K234.TabIndex = 89
        Me.K234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K234, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K233
        '
        Me.K233.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K233.Location = New System.Drawing.Point(145, 1005)
        Me.K233.MaxLength = 2
        Me.K233.Name = "K233"
        Me.K233.Size = New System.Drawing.Size(20, 19)
        Me.K233.TabIndex = 88
        Me.K233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K233, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K232
        '
        Me.K232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K232.Location = New System.Drawing.Point(145, 981)
        Me.K232.MaxLength = 2
        Me.K232.Name = "K232"
        Me.K232.Size = New System.Drawing.Size(20, 19)
        Me.K232.TabIndex = 87
        Me.K232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K232, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K231
        '
        Me.K231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K231.Location = New System.Drawing.Point(145, 957)
        Me.K231.MaxLength = 2
        Me.K231.Name = "K231"
        Me.K231.Size = New System.Drawing.Size(20, 19)
        Me.K231.TabIndex = 86
        Me.K231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K231, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K230
        '
        Me.K230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K230.Location = New System.Drawing.Point(145, 933)
        Me.K230.MaxLength = 2
        Me.K230.Name = "K230"
        Me.K230.Size = New System.Drawing.Size(20, 19)
        Me.K230.TabIndex = 85
        Me.K230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K230, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K229
        '
        Me.K229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K229.Location = New System.Drawing.Point(145, 909)
        Me.K229.MaxLength = 2
        Me.K229.Name = "K229"
        Me.K229.Size = New System.Drawing.Size(20, 19)
        Me.K229.TabIndex = 84
        Me.K229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K229, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K228
        '
        Me.K228.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K228.Location = New System.Drawing.Point(145, 885)
        Me.K228.MaxLength = 2
        Me.K228.Name = "K228"
        Me.K228.Size = New System.Drawing.Size(20, 19)
        Me.K228.TabIndex = 83
        Me.K228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K228, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K227
        '
        Me.K227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K227.Location = New System.Drawing.Point(145, 861)
        Me.K227.MaxLength = 2
        Me.K227.Name = "K227"
        Me.K227.Size = New System.Drawing.Size(20, 19)
        Me.K227.TabIndex = 82
        Me.K227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K227, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K226
        '
        Me.K226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K226.Location = New System.Drawing.Point(145, 837)
        Me.K226.MaxLength = 2
        Me.K226.Name = "K226"
        Me.K226.Size = New System.Drawing.Size(20, 19)
        Me.K226.TabIndex = 81
        Me.K226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K226, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K225
        '
        Me.K225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K225.Location = New System.Drawing.Point(145, 813)
        Me.K225.MaxLength = 2
        Me.K225.Name = "K225"
        Me.K225.Size = New System.Drawing.Size(20, 19)
        Me.K225.TabIndex = 80
        Me.K225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K225, "(○又はA,B,C)鑑賞の能力")
        '
        'K224
        '
        Me.K224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K224.Location = New System.Drawing.Point(145, 789)
        Me.K224.MaxLength = 2
        Me.K224.Name = "K224"
        Me.K224.Size = New System.Drawing.Size(20, 19)
        Me.K224.TabIndex = 79
        Me.K224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K224, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表現の技能")
        '
        'K223
        '
        Me.K223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K223.Location = New System.Drawing.Point(145, 765)
        Me.K223.MaxLength = 2
        Me.K223.Name = "K223"
        Me.K223.Size = New System.Drawing.Size(20, 19)
        Me.K223.TabIndex = 78
        Me.K223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K223, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽的な感受や表現の工夫")
        '
        'K222
        '
        Me.K222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K222.Location = New System.Drawing.Point(145, 741)
        Me.K222.MaxLength = 2
        Me.K222.Name = "K222"
        Me.K222.Size = New System.Drawing.Size(20, 19)
        Me.K222.TabIndex = 77
        Me.K222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K222, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽への関心・意欲・態度")
        '
        'K220
        '
        Me.K220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K220.Location = New System.Drawing.Point(145, 693)
        Me.K220.MaxLength = 2
        Me.K220.Name = "K220"
        Me.K220.Size = New System.Drawing.Size(20, 19)
        Me.K220.TabIndex = 75
        Me.K220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K220, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理解の能力")
        '
        'K221
        '
        Me.K221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K221.Location = New System.Drawing.Point(145, 717)
        Me.K221.MaxLength = 2
        Me.K221.Name = "K221"
        Me.K221.Size = New System.Drawing.Size(20, 19)
        Me.K221.TabIndex = 76
        Me.K221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K221, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語や文化についての知識・理解")
        '
        'K219
        '
        Me.K219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K219.Location = New System.Drawing.Point(145, 669)
        Me.K219.MaxLength = 2
        Me.K219.Name = "K219"
        Me.K219.Size = New System.Drawing.Size(20, 19)
        Me.K219.TabIndex = 74
        Me.K219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K219, "(○又はA,B,C)表現の能力")
        '
        'K218
        '
        Me.K218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K218.Location = New System.Drawing.Point(145, 645)
        Me.K218.MaxLength = 2
        Me.K218.Name = "K218"
        Me.K218.Size = New System.Drawing.Size(20, 19)
        Me.K218.TabIndex = 73
        Me.K218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K218, "(○又はA,B,C)ｺﾐﾆｭﾆｹｰｼｮﾝへの関心・意欲・態度")
        '
        'K217
        '
        Me.K217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K217.Location = New System.Drawing.Point(145, 621)
        Me.K217.MaxLength = 2
        Me.K217.Name = "K217"
        Me.K217.Size = New System.Drawing.Size(20, 19)
        Me.K217.TabIndex = 72
        Me.K217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K217, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象についての知識・理解")
        '
        'K216
        '
        Me.K216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K216.Location = New System.Drawing.Point(145, 597)
        Me.K216.MaxLength = 2
        Me.K216.Name = "K216"
        Me.K216.Size = New System.Drawing.Size(20, 19)
        Me.K216.TabIndex = 71
        Me.K216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K216, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "観察・実験の技能・表現")
        '
        'K215
        '
        Me.K215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K215.Location = New System.Drawing.Point(145, 573)
        Me.K215.MaxLength = 2
        Me.K215.Name = "K215"
        Me.K215.Size = New System.Drawing.Size(20, 19)
        Me.K215.TabIndex = 70
        Me.K215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K215, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科学的な思考")
        '
        'K214
        '
        Me.K214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K214.Location = New System.Drawing.Point(145, 549)
        Me.K214.MaxLength = 2
        Me.K214.Name = "K214"
        Me.K214.Size = New System.Drawing.Size(20, 19)
        Me.K214.TabIndex = 69
        Me.K214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K214, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自然事象への関心・意欲・態度")
        '
        'K213
        '
        Me.K213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K213.Location = New System.Drawing.Point(145, 525)
        Me.K213.MaxLength = 2
        Me.K213.Name = "K213"
        Me.K213.Size = New System.Drawing.Size(20, 19)
        Me.K213.TabIndex = 68
        Me.K213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K213, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数量、図形などについての知識・理解")
        '
        'K212
        '
        Me.K212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K212.Location = New System.Drawing.Point(145, 502)
        Me.K212.MaxLength = 2
        Me.K212.Name = "K212"
        Me.K212.Size = New System.Drawing.Size(20, 19)
        Me.K212.TabIndex = 67
        Me.K212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K212, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な表現・処理")
        '
        'K211
        '
        Me.K211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K211.Location = New System.Drawing.Point(145, 478)
        Me.K211.MaxLength = 2
        Me.K211.Name = "K211"
        Me.K211.Size = New System.Drawing.Size(20, 19)
        Me.K211.TabIndex = 66
        Me.K211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K211, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学的な見方や考え方")
        '
        'K210
        '
        Me.K210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K210.Location = New System.Drawing.Point(145, 453)
        Me.K210.MaxLength = 2
        Me.K210.Name = "K210"
        Me.K210.Size = New System.Drawing.Size(20, 19)
        Me.K210.TabIndex = 65
        Me.K210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K210, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数学への関心・意欲・態度")
        '
        'K209
        '
        Me.K209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K209.Location = New System.Drawing.Point(145, 429)
        Me.K209.MaxLength = 2
        Me.K209.Name = "K209"
        Me.K209.Size = New System.Drawing.Size(20, 19)
        Me.K209.TabIndex = 64
        Me.K209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K209, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象についての知識・理解")
        '
        'K208
        '
        Me.K208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K208.Location = New System.Drawing.Point(145, 405)
        Me.K208.MaxLength = 2
        Me.K208.Name = "K208"
        Me.K208.Size = New System.Drawing.Size(20, 19)
        Me.K208.TabIndex = 63
        Me.K208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K208, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K207
        '
        Me.K207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K207.Location = New System.Drawing.Point(145, 381)
        Me.K207.MaxLength = 2
        Me.K207.Name = "K207"
        Me.K207.Size = New System.Drawing.Size(20, 19)
        Me.K207.TabIndex = 62
        Me.K207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K207, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的な思考・判断")
        '
        'K206
        '
        Me.K206.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K206.Location = New System.Drawing.Point(145, 357)
        Me.K206.MaxLength = 2
        Me.K206.Name = "K206"
        Me.K206.Size = New System.Drawing.Size(20, 19)
        Me.K206.TabIndex = 61
        Me.K206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K206, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社会的事象への関心・意欲・態度")
        '
        'K205
        '
        Me.K205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K205.Location = New System.Drawing.Point(145, 333)
        Me.K205.MaxLength = 2
        Me.K205.Name = "K205"
        Me.K205.Size = New System.Drawing.Size(20, 19)
        Me.K205.TabIndex = 60
        Me.K205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K205, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "言語についての知識・理解・技能")
        '
        'K204
        '
        Me.K204.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K204.Location = New System.Drawing.Point(145, 309)
        Me.K204.MaxLength = 2
        Me.K204.Name = "K204"
        Me.K204.Size = New System.Drawing.Size(20, 19)
        Me.K204.TabIndex = 59
        Me.K204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K204, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K203
        '
        Me.K203.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K203.Location = New System.Drawing.Point(145, 285)
        Me.K203.MaxLength = 2
        Me.K203.Name = "K203"
        Me.K203.Size = New System.Drawing.Size(20, 19)
        Me.K203.TabIndex = 58
        Me.K203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K203, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書く能力")
        '
        'K202
        '
        Me.K202.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K202.Location = New System.Drawing.Point(145, 261)
        Me.K202.MaxLength = 2
        Me.K202.Name = "K202"
        Me.K202.Size = New System.Drawing.Size(20, 19)
        Me.K202.TabIndex = 57
        Me.K202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K202, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "話す・聞く能力")
        '
        'K201
        '
        Me.K201.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K201.Location = New System.Drawing.Point(145, 237)
        Me.K201.MaxLength = 2
        Me.K201.Name = "K201"
        Me.K201.Size = New System.Drawing.Size(20, 19)
        Me.K201.TabIndex = 56
        Me.K201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K201, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国語への関心・意欲・態度")
        '
        'K137
        '
        Me.K137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K137.Location = New System.Drawing.Point(108, 1101)
        Me.K137.MaxLength = 2
        Me.K137.Name = "K137"
        Me.K137.Size = New System.Drawing.Size(20, 19)
        Me.K137.TabIndex = 55
        Me.K137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K137, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術についての知識・理解")
        '
        'K136
        '
        Me.K136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K136.Location = New System.Drawing.Point(108, 1077)
        Me.K136.MaxLength = 2
        Me.K136.Name = "K136"
        Me.K136.Size = New System.Drawing.Size(20, 19)
        Me.K136.TabIndex = 54
        Me.K136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K136, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活の技能")
        '
        'K135
        '
        Me.K135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K135.Location = New System.Drawing.Point(108, 1053)
        Me.K135.MaxLength = 2
        Me.K135.Name = "K135"
        Me.K135.Size = New System.Drawing.Size(20, 19)
        Me.K135.TabIndex = 53
        Me.K135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K135, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活を工夫し創造する能力")
        '
        'K134
        '
        Me.K134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K134.Location = New System.Drawing.Point(108, 1029)
        Me.K134.MaxLength = 2
        Me.K134.Name = "K134"
        Me.K134.Size = New System.Drawing.Size(20, 19)
        Me.K134.TabIndex = 52
        Me.K134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K134, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "生活や技術への関心・意欲・態度")
        '
        'K133
        '
        Me.K133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K133.Location = New System.Drawing.Point(108, 1005)
        Me.K133.MaxLength = 2
        Me.K133.Name = "K133"
        Me.K133.Size = New System.Drawing.Size(20, 19)
        Me.K133.TabIndex = 51
        Me.K133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K133, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての知識・理解")
        '
        'K132
        '
        Me.K132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K132.Location = New System.Drawing.Point(108, 981)
        Me.K132.MaxLength = 2
        Me.K132.Name = "K132"
        Me.K132.Size = New System.Drawing.Size(20, 19)
        Me.K132.TabIndex = 50
        Me.K132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K132, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動の技能")
        '
        'K131
        '
        Me.K131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K131.Location = New System.Drawing.Point(108, 957)
        Me.K131.MaxLength = 2
        Me.K131.Name = "K131"
        Me.K131.Size = New System.Drawing.Size(20, 19)
        Me.K131.TabIndex = 49
        Me.K131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K131, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全についての思考・判断")
        '
        'K130
        '
        Me.K130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K130.Location = New System.Drawing.Point(108, 933)
        Me.K130.MaxLength = 2
        Me.K130.Name = "K130"
        Me.K130.Size = New System.Drawing.Size(20, 19)
        Me.K130.TabIndex = 48
        Me.K130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K130, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "運動や健康・安全への関心・意欲・態度")
        '
        'K128
        '
        Me.K128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K128.Location = New System.Drawing.Point(108, 885)
        Me.K128.MaxLength = 2
        Me.K128.Name = "K128"
        Me.K128.Size = New System.Drawing.Size(20, 19)
        Me.K128.TabIndex = 46
        Me.K128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K128, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "創造的な技能")
        '
        'K127
        '
        Me.K127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K127.Location = New System.Drawing.Point(108, 861)
        Me.K127.MaxLength = 2
        Me.K127.Name = "K127"
        Me.K127.Size = New System.Drawing.Size(20, 19)
        Me.K127.TabIndex = 45
        Me.K127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K127, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発想や構想の能力")
        '
        'K129
        '
        Me.K129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K129.Location = New System.Drawing.Point(108, 909)
        Me.K129.MaxLength = 2
        Me.K129.Name = "K129"
        Me.K129.Size = New System.Drawing.Size(20, 19)
        Me.K129.TabIndex = 47
        Me.K129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K129, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K126
        '
        Me.K126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K126.Location = New System.Drawing.Point(108, 837)
        Me.K126.MaxLength = 2
        Me.K126.Name = "K126"
        Me.K126.Size = New System.Drawing.Size(20, 19)
        Me.K126.TabIndex = 44
        Me.K126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K126, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "美術への関心・意欲・態度")
        '
        'K125
        '
        Me.K125.Location = New System.Drawing.Point(108, 813)
        Me.K125.MaxLength = 2
        Me.K125.Name = "K125"
        Me.K125.Size = New System.Drawing.Size(20, 19)
        Me.K125.TabIndex = 43
        Me.K125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.K125, "(○又はA,B,C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "鑑賞の能力")
        '
        'K124
        '
        Me.K124.Location = New System.Drawing.Point(108, 789)
        Me.K124.MaxLength = 2
        Me.K124.Name = "K124"
        Me.K124.Size = New System.Drawing.Size(20, 19)
        Me.K124.TabIndex = 42
        Me.K124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
