Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sidou))
        '
        'LBL1
        '
        Me.LBL1.AutoSize = True
        Me.LBL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBL1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBL1.ForeColor = System.Drawing.Color.Navy
        Me.LBL1.Location = New System.Drawing.Point(46, 5)
        Me.LBL1.Name = "LBL1"
        Me.LBL1.Size = New System.Drawing.Size(749, 864)
        Me.LBL1.TabIndex = 2010
        Me.LBL1.Text = resources.GetString("LBL1.Text")
        '
        'Tab指導表
        '
        Me.Tab指導表.AutoScroll = True
        Me.Tab指導表.BackColor = System.Drawing.Color.White
        Me.Tab指導表.Controls.Add(Me.Panel2)
        Me.Tab指導表.Location = New System.Drawing.Point(4, 24)
        Me.Tab指導表.Name = "Tab指導表"
        Me.Tab指導表.Size = New System.Drawing.Size(928, 566)
        Me.Tab指導表.TabIndex = 11
        Me.Tab指導表.Text = " 指導の記録(表) "
        Me.Tab指導表.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Panel20)
        Me.Panel2.Controls.Add(Me.Panel19)
        Me.Panel2.Controls.Add(Me.Panel18)
        Me.Panel2.Controls.Add(Me.Panel17)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Controls.Add(Me.Panel15)
        Me.Panel2.Controls.Add(Me.印刷生徒名CHB)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.特活全員BT)
        Me.Panel2.Controls.Add(Me.総学全員BT)
        Me.Panel2.Controls.Add(Me.特別活動観点3TB_Multi)
        Me.Panel2.Controls.Add(Me.特別活動観点2TB_Multi)
        Me.Panel2.Controls.Add(Me.特別活動観点1TB_Multi)
        Me.Panel2.Controls.Add(Me.印刷外枠2CHB)
        Me.Panel2.Controls.Add(Me.必観106)
        Me.Panel2.Controls.Add(Me.学校行事1TB)
        Me.Panel2.Controls.Add(Me.選観329)
        Me.Panel2.Controls.Add(Me.生徒会活動1TB)
        Me.Panel2.Controls.Add(Me.選観229)
        Me.Panel2.Controls.Add(Me.選観129)
        Me.Panel2.Controls.Add(Me.選観325)
        Me.Panel2.Controls.Add(Me.学校行事3TB)
        Me.Panel2.Controls.Add(Me.生徒会活動3TB)
        Me.Panel2.Controls.Add(Me.学級活動3TB)
        Me.Panel2.Controls.Add(Me.学校行事2TB)
        Me.Panel2.Controls.Add(Me.生徒会活動2TB)
        Me.Panel2.Controls.Add(Me.学級活動2TB)
        Me.Panel2.Controls.Add(Me.選観225)
        Me.Panel2.Controls.Add(Me.選観125)
        Me.Panel2.Controls.Add(Me.選観321)
        Me.Panel2.Controls.Add(Me.選観221)
        Me.Panel2.Controls.Add(Me.学級活動1TB)
        Me.Panel2.Controls.Add(Me.選観121)
        Me.Panel2.Controls.Add(Me.選観317)
        Me.Panel2.Controls.Add(Me.選観217)
        Me.Panel2.Controls.Add(Me.選観117)
        Me.Panel2.Controls.Add(Me.選観313)
        Me.Panel2.Controls.Add(Me.選観213)
        Me.Panel2.Controls.Add(Me.選観113)
        Me.Panel2.Controls.Add(Me.選観309)
        Me.Panel2.Controls.Add(Me.選観209)
        Me.Panel2.Controls.Add(Me.選観109)
        Me.Panel2.Controls.Add(Me.選観304)
        Me.Panel2.Controls.Add(Me.選観204)
        Me.Panel2.Controls.Add(Me.選観104)
        Me.Panel2.Controls.Add(Me.観点3TB_Multi)
        Me.Panel2.Controls.Add(Me.観点2TB_Multi)
        Me.Panel2.Controls.Add(Me.観点1TB_Multi)
        Me.Panel2.Controls.Add(Me.TextBox19)
        Me.Panel2.Controls.Add(Me.TextBox18)
        Me.Panel2.Controls.Add(Me.TextBox17)
        Me.Panel2.Controls.Add(Me.学級表1TB)
        Me.Panel2.Controls.Add(Me.学級表2TB)
        Me.Panel2.Controls.Add(Me.学級表3TB)
        Me.Panel2.Controls.Add(Me.番号表3TB)
        Me.Panel2.Controls.Add(Me.番号表2TB)
        Me.Panel2.Controls.Add(Me.番号表1TB)
        Me.Panel2.Controls.Add(Me.TextBox21)
        Me.Panel2.Controls.Add(Me.TextBox16)
        Me.Panel2.Controls.Add(Me.評価2TB_Multi)
        Me.Panel2.Controls.Add(Me.評価1TB_Multi)
        Me.Panel2.Controls.Add(Me.学習活動3TB_Multi)
        Me.Panel2.Controls.Add(Me.学習活動2TB_Multi)
        Me.Panel2.Controls.Add(Me.学習活動1TB_Multi)
        Me.Panel2.Controls.Add(Me.必観131)
        Me.Panel2.Controls.Add(Me.必観230)
        Me.Panel2.Controls.Add(Me.選評29)
        Me.Panel2.Controls.Add(Me.必観330)
        Me.Panel2.Controls.Add(Me.必観329)
        Me.Panel2.Controls.Add(Me.選評28)
        Me.Panel2.Controls.Add(Me.必観328)
        Me.Panel2.Controls.Add(Me.必観128)
        Me.Panel2.Controls.Add(Me.選評27)
        Me.Panel2.Controls.Add(Me.必観228)
        Me.Panel2.Controls.Add(Me.選評36)
        Me.Panel2.Controls.Add(Me.必観229)
        Me.Panel2.Controls.Add(Me.選評26)
        Me.Panel2.Controls.Add(Me.必観130)
        Me.Panel2.Controls.Add(Me.選評35)
        Me.Panel2.Controls.Add(Me.必観129)
        Me.Panel2.Controls.Add(Me.選評25)
        Me.Panel2.Controls.Add(Me.必観231)
        Me.Panel2.Controls.Add(Me.選評34)
        Me.Panel2.Controls.Add(Me.必観331)
        Me.Panel2.Controls.Add(Me.選評24)
        Me.Panel2.Controls.Add(Me.必観332)
        Me.Panel2.Controls.Add(Me.選評33)
        Me.Panel2.Controls.Add(Me.必観232)
        Me.Panel2.Controls.Add(Me.選評23)
        Me.Panel2.Controls.Add(Me.必観132)
        Me.Panel2.Controls.Add(Me.選評32)
        Me.Panel2.Controls.Add(Me.必観333)
        Me.Panel2.Controls.Add(Me.選評22)
        Me.Panel2.Controls.Add(Me.必観233)
        Me.Panel2.Controls.Add(Me.選評31)
        Me.Panel2.Controls.Add(Me.必観133)
        Me.Panel2.Controls.Add(Me.選評21)
        Me.Panel2.Controls.Add(Me.必観334)
        Me.Panel2.Controls.Add(Me.必評39)
        Me.Panel2.Controls.Add(Me.必観134)
        Me.Panel2.Controls.Add(Me.必評29)
        Me.Panel2.Controls.Add(Me.必観234)
        Me.Panel2.Controls.Add(Me.必評38)
        Me.Panel2.Controls.Add(Me.必観235)
        Me.Panel2.Controls.Add(Me.必評28)
        Me.Panel2.Controls.Add(Me.必観335)
        Me.Panel2.Controls.Add(Me.必評37)
        Me.Panel2.Controls.Add(Me.必観336)
        Me.Panel2.Controls.Add(Me.必評27)
        Me.Panel2.Controls.Add(Me.必観337)
        Me.Panel2.Controls.Add(Me.必評36)
        Me.Panel2.Controls.Add(Me.必観237)
        Me.Panel2.Controls.Add(Me.必評26)
        Me.Panel2.Controls.Add(Me.必観137)
        Me.Panel2.Controls.Add(Me.必評35)
        Me.Panel2.Controls.Add(Me.必観236)
        Me.Panel2.Controls.Add(Me.必評25)
        Me.Panel2.Controls.Add(Me.必観136)
        Me.Panel2.Controls.Add(Me.必評34)
        Me.Panel2.Controls.Add(Me.必観135)
        Me.Panel2.Controls.Add(Me.必評24)
        Me.Panel2.Controls.Add(Me.必評33)
        Me.Panel2.Controls.Add(Me.必観227)
        Me.Panel2.Controls.Add(Me.必評23)
        Me.Panel2.Controls.Add(Me.必観327)
        Me.Panel2.Controls.Add(Me.必評32)
        Me.Panel2.Controls.Add(Me.必観326)
        Me.Panel2.Controls.Add(Me.必評22)
        Me.Panel2.Controls.Add(Me.必観226)
        Me.Panel2.Controls.Add(Me.必評31)
        Me.Panel2.Controls.Add(Me.必観126)
        Me.Panel2.Controls.Add(Me.必評21)
        Me.Panel2.Controls.Add(Me.必観127)
        Me.Panel2.Controls.Add(Me.評価3TB_Multi)
        Me.Panel2.Controls.Add(Me.必観325)
        Me.Panel2.Controls.Add(Me.必観125)
        Me.Panel2.Controls.Add(Me.必観225)
        Me.Panel2.Controls.Add(Me.必観224)
        Me.Panel2.Controls.Add(Me.必観124)
        Me.Panel2.Controls.Add(Me.必観223)
        Me.Panel2.Controls.Add(Me.必観123)
        Me.Panel2.Controls.Add(Me.必観222)
        Me.Panel2.Controls.Add(Me.必観322)
        Me.Panel2.Controls.Add(Me.必観323)
        Me.Panel2.Controls.Add(Me.必観324)
        Me.Panel2.Controls.Add(Me.選観324)
        Me.Panel2.Controls.Add(Me.選観222)
        Me.Panel2.Controls.Add(Me.選観323)
        Me.Panel2.Controls.Add(Me.選観322)
        Me.Panel2.Controls.Add(Me.選観223)
        Me.Panel2.Controls.Add(Me.選観224)
        Me.Panel2.Controls.Add(Me.選観124)
        Me.Panel2.Controls.Add(Me.選観123)
        Me.Panel2.Controls.Add(Me.選観122)
        Me.Panel2.Controls.Add(Me.選観219)
        Me.Panel2.Controls.Add(Me.選観318)
        Me.Panel2.Controls.Add(Me.選観218)
        Me.Panel2.Controls.Add(Me.選観118)
        Me.Panel2.Controls.Add(Me.選観119)
        Me.Panel2.Controls.Add(Me.選観220)
        Me.Panel2.Controls.Add(Me.選観120)
        Me.Panel2.Controls.Add(Me.選観320)
        Me.Panel2.Controls.Add(Me.選観319)
        Me.Panel2.Controls.Add(Me.選観134)
        Me.Panel2.Controls.Add(Me.選観234)
        Me.Panel2.Controls.Add(Me.選観334)
        Me.Panel2.Controls.Add(Me.選観332)
        Me.Panel2.Controls.Add(Me.選観232)
        Me.Panel2.Controls.Add(Me.選観331)
        Me.Panel2.Controls.Add(Me.選観231)
        Me.Panel2.Controls.Add(Me.選観230)
        Me.Panel2.Controls.Add(Me.選観330)
        Me.Panel2.Controls.Add(Me.選観328)
        Me.Panel2.Controls.Add(Me.選観228)
        Me.Panel2.Controls.Add(Me.選観327)
        Me.Panel2.Controls.Add(Me.選観227)
        Me.Panel2.Controls.Add(Me.選観326)
        Me.Panel2.Controls.Add(Me.選観226)
        Me.Panel2.Controls.Add(Me.選観126)
        Me.Panel2.Controls.Add(Me.選観127)
        Me.Panel2.Controls.Add(Me.選観128)
        Me.Panel2.Controls.Add(Me.選観130)
        Me.Panel2.Controls.Add(Me.選観131)
        Me.Panel2.Controls.Add(Me.選観132)
        Me.Panel2.Controls.Add(Me.選観136)
        Me.Panel2.Controls.Add(Me.選観236)
        Me.Panel2.Controls.Add(Me.選観336)
        Me.Panel2.Controls.Add(Me.選観335)
        Me.Panel2.Controls.Add(Me.選観235)
        Me.Panel2.Controls.Add(Me.選観135)
        Me.Panel2.Controls.Add(Me.必観122)
        Me.Panel2.Controls.Add(Me.必観321)
        Me.Panel2.Controls.Add(Me.必観221)
        Me.Panel2.Controls.Add(Me.必観121)
        Me.Panel2.Controls.Add(Me.必観120)
        Me.Panel2.Controls.Add(Me.必観220)
        Me.Panel2.Controls.Add(Me.必観320)
        Me.Panel2.Controls.Add(Me.必観119)
        Me.Panel2.Controls.Add(Me.必観319)
        Me.Panel2.Controls.Add(Me.必観219)
        Me.Panel2.Controls.Add(Me.必観118)
        Me.Panel2.Controls.Add(Me.必観218)
        Me.Panel2.Controls.Add(Me.必観318)
        Me.Panel2.Controls.Add(Me.必観317)
        Me.Panel2.Controls.Add(Me.必観217)
        Me.Panel2.Controls.Add(Me.必観117)
        Me.Panel2.Controls.Add(Me.必観116)
        Me.Panel2.Controls.Add(Me.必観216)
        Me.Panel2.Controls.Add(Me.必観316)
        Me.Panel2.Controls.Add(Me.必観315)
        Me.Panel2.Controls.Add(Me.必観215)
        Me.Panel2.Controls.Add(Me.必観115)
        Me.Panel2.Controls.Add(Me.必観310)
        Me.Panel2.Controls.Add(Me.必観210)
        Me.Panel2.Controls.Add(Me.必観110)
        Me.Panel2.Controls.Add(Me.選観316)
        Me.Panel2.Controls.Add(Me.選観116)
        Me.Panel2.Controls.Add(Me.選観216)
        Me.Panel2.Controls.Add(Me.選観315)
        Me.Panel2.Controls.Add(Me.選観314)
        Me.Panel2.Controls.Add(Me.選観214)
        Me.Panel2.Controls.Add(Me.選観215)
        Me.Panel2.Controls.Add(Me.選観115)
        Me.Panel2.Controls.Add(Me.選観114)
        Me.Panel2.Controls.Add(Me.選観112)
        Me.Panel2.Controls.Add(Me.選観212)
        Me.Panel2.Controls.Add(Me.選観312)
        Me.Panel2.Controls.Add(Me.選観311)
        Me.Panel2.Controls.Add(Me.選観211)
        Me.Panel2.Controls.Add(Me.選観110)
        Me.Panel2.Controls.Add(Me.選観310)
        Me.Panel2.Controls.Add(Me.選観210)
        Me.Panel2.Controls.Add(Me.選観111)
        Me.Panel2.Controls.Add(Me.必観314)
        Me.Panel2.Controls.Add(Me.必観214)
        Me.Panel2.Controls.Add(Me.必観114)
        Me.Panel2.Controls.Add(Me.必観312)
        Me.Panel2.Controls.Add(Me.必観212)
        Me.Panel2.Controls.Add(Me.必観112)
        Me.Panel2.Controls.Add(Me.必観111)
        Me.Panel2.Controls.Add(Me.必観211)
        Me.Panel2.Controls.Add(Me.必観311)
        Me.Panel2.Controls.Add(Me.必観309)
        Me.Panel2.Controls.Add(Me.必観109)
        Me.Panel2.Controls.Add(Me.必観209)
        Me.Panel2.Controls.Add(Me.必観308)
        Me.Panel2.Controls.Add(Me.必観208)
        Me.Panel2.Controls.Add(Me.必観108)
        Me.Panel2.Controls.Add(Me.必観107)
        Me.Panel2.Controls.Add(Me.必観207)
        Me.Panel2.Controls.Add(Me.必観307)
        Me.Panel2.Controls.Add(Me.必観306)
        Me.Panel2.Controls.Add(Me.必観206)
        Me.Panel2.Controls.Add(Me.必観105)
        Me.Panel2.Controls.Add(Me.必観205)
        Me.Panel2.Controls.Add(Me.必観305)
        Me.Panel2.Controls.Add(Me.必観304)
        Me.Panel2.Controls.Add(Me.必観303)
        Me.Panel2.Controls.Add(Me.必観204)
        Me.Panel2.Controls.Add(Me.必観104)
        Me.Panel2.Controls.Add(Me.選観108)
        Me.Panel2.Controls.Add(Me.選観308)
        Me.Panel2.Controls.Add(Me.選観208)
        Me.Panel2.Controls.Add(Me.選観207)
        Me.Panel2.Controls.Add(Me.選観307)
        Me.Panel2.Controls.Add(Me.選観306)
        Me.Panel2.Controls.Add(Me.選観206)
        Me.Panel2.Controls.Add(Me.選観203)
        Me.Panel2.Controls.Add(Me.選観303)
        Me.Panel2.Controls.Add(Me.選観302)
        Me.Panel2.Controls.Add(Me.選観202)
        Me.Panel2.Controls.Add(Me.選観102)
        Me.Panel2.Controls.Add(Me.選観103)
        Me.Panel2.Controls.Add(Me.選観106)
        Me.Panel2.Controls.Add(Me.選観107)
        Me.Panel2.Controls.Add(Me.必観203)
        Me.Panel2.Controls.Add(Me.必観103)
        Me.Panel2.Controls.Add(Me.必観302)
        Me.Panel2.Controls.Add(Me.必観202)
        Me.Panel2.Controls.Add(Me.必観102)
        Me.Panel2.Controls.Add(Me.学校名TB)
        Me.Panel2.Controls.Add(Me.氏名3TB)
        Me.Panel2.Controls.Add(Me.TextBox20)
        Me.Panel2.Controls.Add(Me.選観301)
        Me.Panel2.Controls.Add(Me.選観201)
        Me.Panel2.Controls.Add(Me.選観101)
        Me.Panel2.Controls.Add(Me.印刷３年表CHB)
        Me.Panel2.Controls.Add(Me.印刷２年表CHB)
        Me.Panel2.Controls.Add(Me.印刷１年表CHB)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.選観337)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.選観237)
        Me.Panel2.Controls.Add(Me.上下TB2)
        Me.Panel2.Controls.Add(Me.選観137)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.選観333)
        Me.Panel2.Controls.Add(Me.左右TB2)
        Me.Panel2.Controls.Add(Me.選観233)
        Me.Panel2.Controls.Add(Me.上下Num2)
        Me.Panel2.Controls.Add(Me.選観133)
        Me.Panel2.Controls.Add(Me.左右Num2)
        Me.Panel2.Controls.Add(Me.必観101)
        Me.Panel2.Controls.Add(Me.選評19)
        Me.Panel2.Controls.Add(Me.選評18)
        Me.Panel2.Controls.Add(Me.選評17)
        Me.Panel2.Controls.Add(Me.選評16)
        Me.Panel2.Controls.Add(Me.選評15)
        Me.Panel2.Controls.Add(Me.選評14)
        Me.Panel2.Controls.Add(Me.選評13)
        Me.Panel2.Controls.Add(Me.選評12)
        Me.Panel2.Controls.Add(Me.選評11)
        Me.Panel2.Controls.Add(Me.必評19)
        Me.Panel2.Controls.Add(Me.必評18)
        Me.Panel2.Controls.Add(Me.必評17)
        Me.Panel2.Controls.Add(Me.必評16)
        Me.Panel2.Controls.Add(Me.必評15)
        Me.Panel2.Controls.Add(Me.必評14)
        Me.Panel2.Controls.Add(Me.必評13)
        Me.Panel2.Controls.Add(Me.必評12)
        Me.Panel2.Controls.Add(Me.必評11)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.必観113)
        Me.Panel2.Controls.Add(Me.必観201)
        Me.Panel2.Controls.Add(Me.必観313)
        Me.Panel2.Controls.Add(Me.必観213)
        Me.Panel2.Controls.Add(Me.必観301)
        Me.Panel2.Controls.Add(Me.LBL2)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(905, 1209)
        Me.Panel2.TabIndex = 5555
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Gray
        Me.Panel20.Controls.Add(Me.道徳3TB_Multi)
        Me.Panel20.Location = New System.Drawing.Point(416, 471)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(379, 54)
        Me.Panel20.TabIndex = 5599
        '
        '道徳3TB_Multi
        '
        Me.道徳3TB_Multi.BackColor = System.Drawing.Color.White
        Me.道徳3TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.道徳3TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.道徳3TB_Multi.Location = New System.Drawing.Point(0, 0)
        Me.道徳3TB_Multi.MaxLength = 3000
        Me.道徳3TB_Multi.Multiline = True
        Me.道徳3TB_Multi.Name = "道徳3TB_Multi"
        Me.道徳3TB_Multi.Size = New System.Drawing.Size(331, 54)
        Me.道徳3TB_Multi.TabIndex = 303
        Me.道徳3TB_Multi.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Gray
        Me.Panel19.Controls.Add(Me.道徳2TB_Multi)
        Me.Panel19.Location = New System.Drawing.Point(416, 415)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(379, 54)
        Me.Panel19.TabIndex = 5598
        '
        '道徳2TB_Multi
        '
        Me.道徳2TB_Multi.BackColor = System.Drawing.Color.White
        Me.道徳2TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.道徳2TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.道徳2TB_Multi.Location = New System.Drawing.Point(0, 0)
        Me.道徳2TB_Multi.MaxLength = 3000
        Me.道徳2TB_Multi.Multiline = True
        Me.道徳2TB_Multi.Name = "道徳2TB_Multi"
        Me.道徳2TB_Multi.Size = New System.Drawing.Size(331, 54)
        Me.道徳2TB_Multi.TabIndex = 302
        Me.道徳2TB_Multi.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gray
        Me.Panel18.Controls.Add(Me.道徳1TB_Multi)
        Me.Panel18.Location = New System.Drawing.Point(416, 359)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(379, 54)
        Me.Panel18.TabIndex = 5597
        '
        '道徳1TB_Multi
        '
        Me.道徳1TB_Multi.BackColor = System.Drawing.Color.White
        Me.道徳1TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.道徳1TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.道徳1TB_Multi.Location = New System.Drawing.Point(0, 0)
        Me.道徳1TB_Multi.MaxLength = 3000
        Me.道徳1TB_Multi.Multiline = True
        Me.道徳1TB_Multi.Name = "道徳1TB_Multi"
        Me.道徳1TB_Multi.Size = New System.Drawing.Size(331, 54)
        Me.道徳1TB_Multi.TabIndex = 301
        Me.道徳1TB_Multi.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.RBT75)
        Me.Panel17.Controls.Add(Me.RBT76)
        Me.Panel17.Location = New System.Drawing.Point(807, 478)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(70, 36)
        Me.Panel17.TabIndex = 5596
        Me.ToolTip.SetToolTip(Me.Panel17, "総合所見の印字大きさ")
        '
        'RBT75
        '
        Me.RBT75.AutoSize = True
        Me.RBT75.ForeColor = System.Drawing.Color.Gray
        Me.RBT75.Location = New System.Drawing.Point(4, 1)
        Me.RBT75.Name = "RBT75"
        Me.RBT75.Size = New System.Drawing.Size(65, 16)
        Me.RBT75.TabIndex = 3
        Me.RBT75.TabStop = True
        Me.RBT75.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT75.UseVisualStyleBackColor = True
        '
        'RBT76
        '
        Me.RBT76.AutoSize = True
        Me.RBT76.ForeColor = System.Drawing.Color.Gray
        Me.RBT76.Location = New System.Drawing.Point(4, 18)
        Me.RBT76.Name = "RBT76"
        Me.RBT76.Size = New System.Drawing.Size(65, 16)
        Me.RBT76.TabIndex = 2
        Me.RBT76.TabStop = True
        Me.RBT76.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT76, "総合所見の印字大きさ")
        Me.RBT76.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.RBT73)
        Me.Panel16.Controls.Add(Me.RBT74)
        Me.Panel16.Location = New System.Drawing.Point(807, 422)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(70, 36)
        Me.Panel16.TabIndex = 5595
        Me.ToolTip.SetToolTip(Me.Panel16, "総合所見の印字大きさ")
        '
        'RBT73
        '
        Me.RBT73.AutoSize = True
        Me.RBT73.ForeColor = System.Drawing.Color.Gray
        Me.RBT73.Location = New System.Drawing.Point(4, 1)
        Me.RBT73.Name = "RBT73"
        Me.RBT73.Size = New System.Drawing.Size(65, 16)
        Me.RBT73.TabIndex = 3
        Me.RBT73.TabStop = True
        Me.RBT73.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT73.UseVisualStyleBackColor = True
        '
        'RBT74
        '
        Me.RBT74.AutoSize = True
        Me.RBT74.ForeColor = System.Drawing.Color.Gray
        Me.RBT74.Location = New System.Drawing.Point(4, 18)
        Me.RBT74.Name = "RBT74"
        Me.RBT74.Size = New System.Drawing.Size(65, 16)
        Me.RBT74.TabIndex = 2
        Me.RBT74.TabStop = True
        Me.RBT74.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT74, "総合所見の印字大きさ")
        Me.RBT74.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.RBT71)
        Me.Panel15.Controls.Add(Me.RBT72)
        Me.Panel15.Location = New System.Drawing.Point(807, 369)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(70, 36)
        Me.Panel15.TabIndex = 5594
        Me.ToolTip.SetToolTip(Me.Panel15, "総合所見の印字大きさ")
        '
        'RBT71
        '
        Me.RBT71.AutoSize = True
        Me.RBT71.ForeColor = System.Drawing.Color.Gray
        Me.RBT71.Location = New System.Drawing.Point(4, 1)
        Me.RBT71.Name = "RBT71"
        Me.RBT71.Size = New System.Drawing.Size(65, 16)
        Me.RBT71.TabIndex = 3
        Me.RBT71.TabStop = True
        Me.RBT71.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT71.UseVisualStyleBackColor = True
        '
        'RBT72
        '
        Me.RBT72.AutoSize = True
        Me.RBT72.ForeColor = System.Drawing.Color.Gray
        Me.RBT72.Location = New System.Drawing.Point(4, 18)
        Me.RBT72.Name = "RBT72"
        Me.RBT72.Size = New System.Drawing.Size(65, 16)
        Me.RBT72.TabIndex = 2
        Me.RBT72.TabStop = True
        Me.RBT72.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT72, "総合所見の印字大きさ")
        Me.RBT72.UseVisualStyleBackColor = True
        '
        '印刷生徒名CHB
        '
        Me.印刷生徒名CHB.AutoSize = True
        Me.印刷生徒名CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷生徒名CHB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷生徒名CHB.ForeColor = System.Drawing.Color.Gray
        Me.印刷生徒名CHB.Location = New System.Drawing.Point(296, 42)
        Me.印刷生徒名CHB.Name = "印刷生徒名CHB"
        Me.印刷生徒名CHB.Size = New System.Drawing.Size(274, 15)
        Me.印刷生徒名CHB.TabIndex = 5592
        Me.印刷生徒名CHB.Text = "この欄(生徒名/学校名/学級/整理番号) 印刷ならﾁｪｯｸ"
        Me.印刷生徒名CHB.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.RBT37)
        Me.Panel7.Controls.Add(Me.RBT38)
        Me.Panel7.Location = New System.Drawing.Point(807, 862)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(70, 36)
        Me.Panel7.TabIndex = 5591
        Me.ToolTip.SetToolTip(Me.Panel7, "総合所見の印字大きさ")
        '
        'RBT37
        '
        Me.RBT37.AutoSize = True
        Me.RBT37.ForeColor = System.Drawing.Color.Gray
        Me.RBT37.Location = New System.Drawing.Point(4, 1)
        Me.RBT37.Name = "RBT37"
        Me.RBT37.Size = New System.Drawing.Size(65, 16)
        Me.RBT37.TabIndex = 3
        Me.RBT37.TabStop = True
        Me.RBT37.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT37.UseVisualStyleBackColor = True
        '
        'RBT38
        '
        Me.RBT38.AutoSize = True
        Me.RBT38.ForeColor = System.Drawing.Color.Gray
        Me.RBT38.Location = New System.Drawing.Point(4, 18)
        Me.RBT38.Name = "RBT38"
        Me.RBT38.Size = New System.Drawing.Size(65, 16)
        Me.RBT38.TabIndex = 2
        Me.RBT38.TabStop = True
        Me.RBT38.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT38, "総合所見の印字大きさ")
        Me.RBT38.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.RBT27)
        Me.Panel6.Controls.Add(Me.RBT28)
        Me.Panel6.Location = New System.Drawing.Point(807, 730)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(70, 36)
        Me.Panel6.TabIndex = 5590
        Me.ToolTip.SetToolTip(Me.Panel6, "総合所見の印字大きさ")
        '
        'RBT27
        '
        Me.RBT27.AutoSize = True
        Me.RBT27.ForeColor = System.Drawing.Color.Gray
        Me.RBT27.Location = New System.Drawing.Point(4, 1)
        Me.RBT27.Name = "RBT27"
        Me.RBT27.Size = New System.Drawing.Size(65, 16)
        Me.RBT27.TabIndex = 3
        Me.RBT27.TabStop = True
        Me.RBT27.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT27.UseVisualStyleBackColor = True
        '
        'RBT28
        '
        Me.RBT28.AutoSize = True
        Me.RBT28.ForeColor = System.Drawing.Color.Gray
        Me.RBT28.Location = New System.Drawing.Point(4, 18)
        Me.RBT28.Name = "RBT28"
        Me.RBT28.Size = New System.Drawing.Size(65, 16)
        Me.RBT28.TabIndex = 2
        Me.RBT28.TabStop = True
        Me.RBT28.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT28, "総合所見の印字大きさ")
        Me.RBT28.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RBT17)
        Me.Panel4.Controls.Add(Me.RBT18)
        Me.Panel4.Location = New System.Drawing.Point(807, 598)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(70, 36)
        Me.Panel4.TabIndex = 5589
        Me.ToolTip.SetToolTip(Me.Panel4, "総合所見の印字大きさ")
        '
        'RBT17
        '
        Me.RBT17.AutoSize = True
        Me.RBT17.ForeColor = System.Drawing.Color.Gray
        Me.RBT17.Location = New System.Drawing.Point(4, 1)
        Me.RBT17.Name = "RBT17"
        Me.RBT17.Size = New System.Drawing.Size(65, 16)
        Me.RBT17.TabIndex = 3
        Me.RBT17.TabStop = True
        Me.RBT17.Text = "7 ﾎﾟｲﾝﾄ"
        Me.RBT17.UseVisualStyleBackColor = True
        '
        'RBT18
        '
        Me.RBT18.AutoSize = True
        Me.RBT18.ForeColor = System.Drawing.Color.Gray
        Me.RBT18.Location = New System.Drawing.Point(4, 18)
        Me.RBT18.Name = "RBT18"
        Me.RBT18.Size = New System.Drawing.Size(65, 16)
        Me.RBT18.TabIndex = 2
        Me.RBT18.TabStop = True
        Me.RBT18.Text = "8 ﾎﾟｲﾝﾄ"
        Me.ToolTip.SetToolTip(Me.RBT18, "総合所見の印字大きさ")
        Me.RBT18.UseVisualStyleBackColor = True
        '
        '特活全員BT
        '
        Me.特活全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.特活全員BT.Location = New System.Drawing.Point(473, 998)
        Me.特活全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.特活全員BT.Name = "特活全員BT"
        Me.特活全員BT.Size = New System.Drawing.Size(22, 17)
        Me.特活全員BT.TabIndex = 5588
        Me.特活全員BT.Text = "全員"
        Me.特活全員BT.UseVisualStyleBackColor = True
        '
        '総学全員BT
        '
        Me.総学全員BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総学全員BT.Location = New System.Drawing.Point(509, 554)
        Me.総学全員BT.Margin = New System.Windows.Forms.Padding(0)
        Me.総学全員BT.Name = "総学全員BT"
        Me.総学全員BT.Size = New System.Drawing.Size(22, 17)
        Me.総学全員BT.TabIndex = 5587
        Me.総学全員BT.Text = "全員"
        Me.総学全員BT.UseVisualStyleBackColor = True
        '
        '特別活動観点3TB_Multi
        '
        Me.特別活動観点3TB_Multi.BackColor = System.Drawing.Color.White
        Me.特別活動観点3TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.特別活動観点3TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.特別活動観点3TB_Multi.Location = New System.Drawing.Point(465, 1093)
        Me.特別活動観点3TB_Multi.MaxLength = 3000
        Me.特別活動観点3TB_Multi.Multiline = True
        Me.特別活動観点3TB_Multi.Name = "特別活動観点3TB_Multi"
        Me.特別活動観点3TB_Multi.Size = New System.Drawing.Size(188, 30)
        Me.特別活動観点3TB_Multi.TabIndex = 166
        Me.特別活動観点3TB_Multi.TabStop = False
        '
        '特別活動観点2TB_Multi
        '
        Me.特別活動観点2TB_Multi.BackColor = System.Drawing.Color.White
        Me.特別活動観点2TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.特別活動観点2TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.特別活動観点2TB_Multi.Location = New System.Drawing.Point(465, 1057)
        Me.特別活動観点2TB_Multi.MaxLength = 3000
        Me.特別活動観点2TB_Multi.Multiline = True
        Me.特別活動観点2TB_Multi.Name = "特別活動観点2TB_Multi"
        Me.特別活動観点2TB_Multi.Size = New System.Drawing.Size(188, 30)
        Me.特別活動観点2TB_Multi.TabIndex = 165
        Me.特別活動観点2TB_Multi.TabStop = False
        '
        '特別活動観点1TB_Multi
        '
        Me.特別活動観点1TB_Multi.BackColor = System.Drawing.Color.White
        Me.特別活動観点1TB_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.特別活動観点1TB_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.特別活動観点1TB_Multi.Location = New System.Drawing.Point(465, 1021)
        Me.特別活動観点1TB_Multi.MaxLength = 3000
        Me.特別活動観点1TB_Multi.Multiline = True
        Me.特別活動観点1TB_Multi.Name = "特別活動観点1TB_Multi"
        Me.特別活動観点1TB_Multi.Size = New System.Drawing.Size(188, 30)
        Me.特別活動観点1TB_Multi.TabIndex = 164
        Me.特別活動観点1TB_Multi.TabStop = False
        '
        '印刷外枠2CHB
        '
        Me.印刷外枠2CHB.AutoSize = True
        Me.印刷外枠2CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷外枠2CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷外枠2CHB.ForeColor = System.Drawing.Color.Gray
        Me.印刷外枠2CHB.Location = New System.Drawing.Point(810, 194)
        Me.印刷外枠2CHB.Name = "印刷外枠2CHB"
        Me.印刷外枠2CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷外枠2CHB.TabIndex = 5586
        Me.印刷外枠2CHB.Text = "外枠・見出し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷外枠2CHB.UseVisualStyleBackColor = False
        '
        '必観106
        '
        Me.必観106.BackColor = System.Drawing.Color.White
        Me.必観106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.必観106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必観106.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.必観106.Location = New System.Drawing.Point(320, 266)
        Me.必観106.MaxLength = 2
        Me.必観106.Name = "必観106"
        Me.必観106.Size = New System.Drawing.Size(20, 12)
        Me.必観106.TabIndex = 10
        Me.必観106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学校行事1TB
        '
        Me.学校行事1TB.BackColor = System.Drawing.Color.White
        Me.学校行事1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学校行事1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学校行事1TB.Location = New System.Drawing.Point(664, 1099)
        Me.学校行事1TB.MaxLength = 2
        Me.学校行事1TB.Name = "学校行事1TB"
        Me.学校行事1TB.Size = New System.Drawing.Size(26, 19)
        Me.学校行事1TB.TabIndex = 172
        Me.学校行事1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観329
        '
        Me.選観329.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観329.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観329.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観329.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観329.Location = New System.Drawing.Point(779, 141)
        Me.選観329.MaxLength = 2
        Me.選観329.Name = "選観329"
        Me.選観329.Size = New System.Drawing.Size(3, 12)
        Me.選観329.TabIndex = 5585
        Me.選観329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観329.Visible = False
        '
        '生徒会活動1TB
        '
        Me.生徒会活動1TB.BackColor = System.Drawing.Color.White
        Me.生徒会活動1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生徒会活動1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.生徒会活動1TB.Location = New System.Drawing.Point(664, 1063)
        Me.生徒会活動1TB.MaxLength = 2
        Me.生徒会活動1TB.Name = "生徒会活動1TB"
        Me.生徒会活動1TB.Size = New System.Drawing.Size(26, 19)
        Me.生徒会活動1TB.TabIndex = 171
        Me.生徒会活動1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観229
        '
        Me.選観229.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観229.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観229.Location = New System.Drawing.Point(62, 1035)
        Me.選観229.MaxLength = 2
        Me.選観229.Name = "選観229"
        Me.選観229.Size = New System.Drawing.Size(241, 12)
        Me.選観229.TabIndex = 5584
        Me.選観229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観229.Visible = False
        '
        '選観129
        '
        Me.選観129.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観129.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.選観129.Location = New System.Drawing.Point(62, 534)
        Me.選観129.MaxLength = 2
        Me.選観129.Name = "選観129"
        Me.選観129.Size = New System.Drawing.Size(241, 12)
        Me.選観129.TabIndex = 5583
        Me.選観129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観129.Visible = False
        '
        '選観325
        '
        Me.選観325.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観325.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観325.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観325.Location = New System.Drawing.Point(798, 205)
        Me.選観325.MaxLength = 2
        Me.選観325.Name = "選観325"
        Me.選観325.Size = New System.Drawing.Size(3, 12)
        Me.選観325.TabIndex = 5582
        Me.選観325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観325.Visible = False
        '
        '学校行事3TB
        '
        Me.学校行事3TB.BackColor = System.Drawing.Color.White
        Me.学校行事3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学校行事3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学校行事3TB.Location = New System.Drawing.Point(762, 1099)
        Me.学校行事3TB.MaxLength = 2
        Me.学校行事3TB.Name = "学校行事3TB"
        Me.学校行事3TB.Size = New System.Drawing.Size(26, 19)
        Me.学校行事3TB.TabIndex = 178
        Me.学校行事3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '生徒会活動3TB
        '
        Me.生徒会活動3TB.BackColor = System.Drawing.Color.White
        Me.生徒会活動3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生徒会活動3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.生徒会活動3TB.Location = New System.Drawing.Point(762, 1063)
        Me.生徒会活動3TB.MaxLength = 2
        Me.生徒会活動3TB.Name = "生徒会活動3TB"
        Me.生徒会活動3TB.Size = New System.Drawing.Size(26, 19)
        Me.生徒会活動3TB.TabIndex = 177
        Me.生徒会活動3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学級活動3TB
        '
        Me.学級活動3TB.BackColor = System.Drawing.Color.White
        Me.学級活動3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級活動3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学級活動3TB.Location = New System.Drawing.Point(762, 1027)
        Me.学級活動3TB.MaxLength = 2
        Me.学級活動3TB.Name = "学級活動3TB"
        Me.学級活動3TB.Size = New System.Drawing.Size(26, 19)
        Me.学級活動3TB.TabIndex = 176
        Me.学級活動3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学校行事2TB
        '
        Me.学校行事2TB.BackColor = System.Drawing.Color.White
        Me.学校行事2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学校行事2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学校行事2TB.Location = New System.Drawing.Point(713, 1099)
        Me.学校行事2TB.MaxLength = 2
        Me.学校行事2TB.Name = "学校行事2TB"
        Me.学校行事2TB.Size = New System.Drawing.Size(26, 19)
        Me.学校行事2TB.TabIndex = 175
        Me.学校行事2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '生徒会活動2TB
        '
        Me.生徒会活動2TB.BackColor = System.Drawing.Color.White
        Me.生徒会活動2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生徒会活動2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.生徒会活動2TB.Location = New System.Drawing.Point(713, 1063)
        Me.生徒会活動2TB.MaxLength = 2
        Me.生徒会活動2TB.Name = "生徒会活動2TB"
        Me.生徒会活動2TB.Size = New System.Drawing.Size(26, 19)
        Me.生徒会活動2TB.TabIndex = 174
        Me.生徒会活動2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学級活動2TB
        '
        Me.学級活動2TB.BackColor = System.Drawing.Color.White
        Me.学級活動2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級活動2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学級活動2TB.Location = New System.Drawing.Point(713, 1027)
        Me.学級活動2TB.MaxLength = 2
        Me.学級活動2TB.Name = "学級活動2TB"
        Me.学級活動2TB.Size = New System.Drawing.Size(26, 19)
        Me.学級活動2TB.TabIndex = 173
        Me.学級活動2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観225
        '
        Me.選観225.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観225.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観225.Location = New System.Drawing.Point(793, 205)
        Me.選観225.MaxLength = 2
        Me.選観225.Name = "選観225"
        Me.選観225.Size = New System.Drawing.Size(3, 12)
        Me.選観225.TabIndex = 5581
        Me.選観225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観225.Visible = False
        '
        '選観125
        '
        Me.選観125.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観125.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観125.Location = New System.Drawing.Point(788, 205)
        Me.選観125.MaxLength = 2
        Me.選観125.Name = "選観125"
        Me.選観125.Size = New System.Drawing.Size(3, 12)
        Me.選観125.TabIndex = 5580
        Me.選観125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観125.Visible = False
        '
        '選観321
        '
        Me.選観321.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観321.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観321.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観321.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観321.Location = New System.Drawing.Point(368, 918)
        Me.選観321.MaxLength = 2
        Me.選観321.Name = "選観321"
        Me.選観321.Size = New System.Drawing.Size(20, 12)
        Me.選観321.TabIndex = 5579
        Me.選観321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観321.Visible = False
        '
        '選観221
        '
        Me.選観221.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.選観221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選観221.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.選観221.Location = New System.Drawing.Point(344, 918)
        Me.選観221.MaxLength = 2
        Me.選観221.Name = "選観221"
        Me.選観221.Size = New System.Drawing.Size(20, 12)
        Me.選観221.TabIndex = 5578
        Me.選観221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.選観221.Visible = False
        '
        '学級活動1TB
        '
        Me.学級活動1TB.BackColor = System.Drawing.Color.White
        Me.学級活動1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級活動1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.学級活動1TB.Location = New System.Drawing.Point(664, 1027)
        Me.学級活動1TB.MaxLength = 2
        Me.学級活動1TB.Name = "学級活動1TB"
        Me.学級活動1TB.Size = New System.Drawing.Size(26, 19)
        Me.学級活動1TB.TabIndex = 170
        Me.学級活動1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '選観121
        '
        Me.選観121.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.選観121.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
