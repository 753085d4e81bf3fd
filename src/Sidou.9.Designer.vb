Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Tab指導裏
        '
        Me.Tab指導裏.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab指導裏.Location = New System.Drawing.Point(4, 24)
        Me.Tab指導裏.Name = "Tab指導裏"
        Me.Tab指導裏.Size = New System.Drawing.Size(928, 566)
        Me.Tab指導裏.TabIndex = 12
        Me.Tab指導裏.Text = " 指導の記録(裏) "
        Me.Tab指導裏.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.印刷生徒名2CHB)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Controls.Add(Me.Panel11)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.縦型RDB)
        Me.Panel3.Controls.Add(Me.氏名裏TB)
        Me.Panel3.Controls.Add(Me.横型RDB)
        Me.Panel3.Controls.Add(Me.授業日数BT)
        Me.Panel3.Controls.Add(Me.印刷外枠3CHB)
        Me.Panel3.Controls.Add(Me.出席日数3TB)
        Me.Panel3.Controls.Add(Me.印刷３年裏CHB)
        Me.Panel3.Controls.Add(Me.欠席日数3TB)
        Me.Panel3.Controls.Add(Me.印刷２年裏CHB)
        Me.Panel3.Controls.Add(Me.出席べき3TB)
        Me.Panel3.Controls.Add(Me.出席停止3TB)
        Me.Panel3.Controls.Add(Me.印刷１年裏CHB)
        Me.Panel3.Controls.Add(Me.授業日数3TB)
        Me.Panel3.Controls.Add(Me.出席日数2TB)
        Me.Panel3.Controls.Add(Me.総合12)
        Me.Panel3.Controls.Add(Me.欠席日数2TB)
        Me.Panel3.Controls.Add(Me.出席べき2TB)
        Me.Panel3.Controls.Add(Me.出席停止2TB)
        Me.Panel3.Controls.Add(Me.授業日数2TB)
        Me.Panel3.Controls.Add(Me.出席日数1TB)
        Me.Panel3.Controls.Add(Me.欠席日数1TB)
        Me.Panel3.Controls.Add(Me.出席べき1TB)
        Me.Panel3.Controls.Add(Me.出席停止1TB)
        Me.Panel3.Controls.Add(Me.授業日数1TB)
        Me.Panel3.Controls.Add(Me.行動30)
        Me.Panel3.Controls.Add(Me.備考3TB)
        Me.Panel3.Controls.Add(Me.行動20)
        Me.Panel3.Controls.Add(Me.備考2TB)
        Me.Panel3.Controls.Add(Me.行動11)
        Me.Panel3.Controls.Add(Me.備考1TB)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.上下TB3)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.総合36)
        Me.Panel3.Controls.Add(Me.左右TB3)
        Me.Panel3.Controls.Add(Me.総合26)
        Me.Panel3.Controls.Add(Me.上下Num3)
        Me.Panel3.Controls.Add(Me.総合16)
        Me.Panel3.Controls.Add(Me.左右Num3)
        Me.Panel3.Controls.Add(Me.総合35)
        Me.Panel3.Controls.Add(Me.総合13)
        Me.Panel3.Controls.Add(Me.総合34)
        Me.Panel3.Controls.Add(Me.総合33)
        Me.Panel3.Controls.Add(Me.行動12)
        Me.Panel3.Controls.Add(Me.総合32)
        Me.Panel3.Controls.Add(Me.行動21)
        Me.Panel3.Controls.Add(Me.行動31)
        Me.Panel3.Controls.Add(Me.総合25)
        Me.Panel3.Controls.Add(Me.行動13)
        Me.Panel3.Controls.Add(Me.総合24)
        Me.Panel3.Controls.Add(Me.行動22)
        Me.Panel3.Controls.Add(Me.総合23)
        Me.Panel3.Controls.Add(Me.行動32)
        Me.Panel3.Controls.Add(Me.総合22)
        Me.Panel3.Controls.Add(Me.行動14)
        Me.Panel3.Controls.Add(Me.総合15)
        Me.Panel3.Controls.Add(Me.行動23)
        Me.Panel3.Controls.Add(Me.総合14)
        Me.Panel3.Controls.Add(Me.行動33)
        Me.Panel3.Controls.Add(Me.行動39)
        Me.Panel3.Controls.Add(Me.行動15)
        Me.Panel3.Controls.Add(Me.行動29)
        Me.Panel3.Controls.Add(Me.行動24)
        Me.Panel3.Controls.Add(Me.行動10)
        Me.Panel3.Controls.Add(Me.行動34)
        Me.Panel3.Controls.Add(Me.行動38)
        Me.Panel3.Controls.Add(Me.行動16)
        Me.Panel3.Controls.Add(Me.行動28)
        Me.Panel3.Controls.Add(Me.行動25)
        Me.Panel3.Controls.Add(Me.行動19)
        Me.Panel3.Controls.Add(Me.行動35)
        Me.Panel3.Controls.Add(Me.行動37)
        Me.Panel3.Controls.Add(Me.行動17)
        Me.Panel3.Controls.Add(Me.行動27)
        Me.Panel3.Controls.Add(Me.行動26)
        Me.Panel3.Controls.Add(Me.行動18)
        Me.Panel3.Controls.Add(Me.行動36)
        Me.Panel3.Controls.Add(Me.裏面LB)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(911, 1096)
        Me.Panel3.TabIndex = 5251
        '
        '印刷生徒名2CHB
        '
        Me.印刷生徒名2CHB.AutoSize = True
        Me.印刷生徒名2CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷生徒名2CHB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷生徒名2CHB.ForeColor = System.Drawing.Color.Gray
        Me.印刷生徒名2CHB.Location = New System.Drawing.Point(186, 53)
        Me.印刷生徒名2CHB.Name = "印刷生徒名2CHB"
        Me.印刷生徒名2CHB.Size = New System.Drawing.Size(171, 15)
        Me.印刷生徒名2CHB.TabIndex = 5593
        Me.印刷生徒名2CHB.Text = "この欄 (生徒氏名) 印刷ならﾁｪｯｸ"
        Me.印刷生徒名2CHB.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gray
        Me.Panel12.Controls.Add(Me.総合31_Multi)
        Me.Panel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel12.Location = New System.Drawing.Point(57, 621)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(730, 146)
        Me.Panel12.TabIndex = 5263
        '
        '総合31_Multi
        '
        Me.総合31_Multi.BackColor = System.Drawing.Color.White
        Me.総合31_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合31_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.総合31_Multi.Location = New System.Drawing.Point(0, 0)
        Me.総合31_Multi.MaxLength = 5000
        Me.総合31_Multi.Multiline = True
        Me.総合31_Multi.Name = "総合31_Multi"
        Me.総合31_Multi.Size = New System.Drawing.Size(726, 140)
        Me.総合31_Multi.TabIndex = 64
        Me.総合31_Multi.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gray
        Me.Panel11.Controls.Add(Me.総合21_Multi)
        Me.Panel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel11.Location = New System.Drawing.Point(57, 461)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(730, 146)
        Me.Panel11.TabIndex = 5262
        '
        '総合21_Multi
        '
        Me.総合21_Multi.BackColor = System.Drawing.Color.White
        Me.総合21_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合21_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.総合21_Multi.Location = New System.Drawing.Point(0, 0)
        Me.総合21_Multi.MaxLength = 5000
        Me.総合21_Multi.Multiline = True
        Me.総合21_Multi.Name = "総合21_Multi"
        Me.総合21_Multi.Size = New System.Drawing.Size(726, 140)
        Me.総合21_Multi.TabIndex = 57
        Me.総合21_Multi.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gray
        Me.Panel10.Controls.Add(Me.総合11_Multi)
        Me.Panel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.Location = New System.Drawing.Point(57, 301)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(730, 146)
        Me.Panel10.TabIndex = 5261
        '
        '総合11_Multi
        '
        Me.総合11_Multi.BackColor = System.Drawing.Color.White
        Me.総合11_Multi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合11_Multi.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.総合11_Multi.Location = New System.Drawing.Point(0, 0)
        Me.総合11_Multi.MaxLength = 5000
        Me.総合11_Multi.Multiline = True
        Me.総合11_Multi.Name = "総合11_Multi"
        Me.総合11_Multi.Size = New System.Drawing.Size(726, 140)
        Me.総合11_Multi.TabIndex = 50
        Me.総合11_Multi.TabStop = False
        '
        '縦型RDB
        '
        Me.縦型RDB.AutoSize = True
        Me.縦型RDB.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.縦型RDB.Location = New System.Drawing.Point(669, 278)
        Me.縦型RDB.Name = "縦型RDB"
        Me.縦型RDB.Size = New System.Drawing.Size(47, 16)
        Me.縦型RDB.TabIndex = 5256
        Me.縦型RDB.Text = "縦型"
        Me.縦型RDB.UseVisualStyleBackColor = False
        Me.縦型RDB.Visible = False
        '
        '氏名裏TB
        '
        Me.氏名裏TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.氏名裏TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.氏名裏TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名裏TB.Location = New System.Drawing.Point(18, 44)
        Me.氏名裏TB.MaxLength = 50
        Me.氏名裏TB.Name = "氏名裏TB"
        Me.氏名裏TB.ReadOnly = True
        Me.氏名裏TB.Size = New System.Drawing.Size(152, 15)
        Me.氏名裏TB.TabIndex = 5188
        Me.氏名裏TB.TabStop = False
        Me.氏名裏TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '横型RDB
        '
        Me.横型RDB.AutoSize = True
        Me.横型RDB.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.横型RDB.Location = New System.Drawing.Point(607, 278)
        Me.横型RDB.Name = "横型RDB"
        Me.横型RDB.Size = New System.Drawing.Size(47, 16)
        Me.横型RDB.TabIndex = 5255
        Me.横型RDB.Text = "横型"
        Me.横型RDB.UseVisualStyleBackColor = False
        Me.横型RDB.Visible = False
        '
        '授業日数BT
        '
        Me.授業日数BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.授業日数BT.Location = New System.Drawing.Point(77, 831)
        Me.授業日数BT.Margin = New System.Windows.Forms.Padding(0)
        Me.授業日数BT.Name = "授業日数BT"
        Me.授業日数BT.Size = New System.Drawing.Size(22, 17)
        Me.授業日数BT.TabIndex = 5252
        Me.授業日数BT.Text = "全員"
        Me.授業日数BT.UseVisualStyleBackColor = True
        '
        '印刷外枠3CHB
        '
        Me.印刷外枠3CHB.AutoSize = True
        Me.印刷外枠3CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷外枠3CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷外枠3CHB.ForeColor = System.Drawing.Color.Gray
        Me.印刷外枠3CHB.Location = New System.Drawing.Point(813, 152)
        Me.印刷外枠3CHB.Name = "印刷外枠3CHB"
        Me.印刷外枠3CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷外枠3CHB.TabIndex = 5251
        Me.印刷外枠3CHB.Text = "外枠・見出し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷外枠3CHB.UseVisualStyleBackColor = False
        '
        '出席日数3TB
        '
        Me.出席日数3TB.BackColor = System.Drawing.Color.LavenderBlush
        Me.出席日数3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席日数3TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席日数3TB.Location = New System.Drawing.Point(320, 901)
        Me.出席日数3TB.MaxLength = 7
        Me.出席日数3TB.Name = "出席日数3TB"
        Me.出席日数3TB.ReadOnly = True
        Me.出席日数3TB.Size = New System.Drawing.Size(39, 19)
        Me.出席日数3TB.TabIndex = 5247
        Me.出席日数3TB.TabStop = False
        Me.出席日数3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印刷３年裏CHB
        '
        Me.印刷３年裏CHB.AutoSize = True
        Me.印刷３年裏CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷３年裏CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷３年裏CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.印刷３年裏CHB.Location = New System.Drawing.Point(813, 254)
        Me.印刷３年裏CHB.Name = "印刷３年裏CHB"
        Me.印刷３年裏CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷３年裏CHB.TabIndex = 5250
        Me.印刷３年裏CHB.Text = "３年(卒業)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷３年裏CHB.UseVisualStyleBackColor = False
        '
        '欠席日数3TB
        '
        Me.欠席日数3TB.BackColor = System.Drawing.Color.White
        Me.欠席日数3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.欠席日数3TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.欠席日数3TB.Location = New System.Drawing.Point(260, 901)
        Me.欠席日数3TB.MaxLength = 7
        Me.欠席日数3TB.Name = "欠席日数3TB"
        Me.欠席日数3TB.Size = New System.Drawing.Size(39, 19)
        Me.欠席日数3TB.TabIndex = 87
        Me.欠席日数3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印刷２年裏CHB
        '
        Me.印刷２年裏CHB.AutoSize = True
        Me.印刷２年裏CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷２年裏CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷２年裏CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.印刷２年裏CHB.Location = New System.Drawing.Point(813, 220)
        Me.印刷２年裏CHB.Name = "印刷２年裏CHB"
        Me.印刷２年裏CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷２年裏CHB.TabIndex = 5249
        Me.印刷２年裏CHB.Text = "２年　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷２年裏CHB.UseVisualStyleBackColor = False
        '
        '出席べき3TB
        '
        Me.出席べき3TB.BackColor = System.Drawing.Color.LightCyan
        Me.出席べき3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席べき3TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席べき3TB.Location = New System.Drawing.Point(193, 901)
        Me.出席べき3TB.MaxLength = 7
        Me.出席べき3TB.Name = "出席べき3TB"
        Me.出席べき3TB.ReadOnly = True
        Me.出席べき3TB.Size = New System.Drawing.Size(39, 19)
        Me.出席べき3TB.TabIndex = 5245
        Me.出席べき3TB.TabStop = False
        Me.出席べき3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席停止3TB
        '
        Me.出席停止3TB.BackColor = System.Drawing.Color.White
        Me.出席停止3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席停止3TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席停止3TB.Location = New System.Drawing.Point(131, 901)
        Me.出席停止3TB.MaxLength = 7
        Me.出席停止3TB.Name = "出席停止3TB"
        Me.出席停止3TB.Size = New System.Drawing.Size(39, 19)
        Me.出席停止3TB.TabIndex = 86
        Me.出席停止3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印刷１年裏CHB
        '
        Me.印刷１年裏CHB.AutoSize = True
        Me.印刷１年裏CHB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.印刷１年裏CHB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷１年裏CHB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.印刷１年裏CHB.Location = New System.Drawing.Point(813, 186)
        Me.印刷１年裏CHB.Name = "印刷１年裏CHB"
        Me.印刷１年裏CHB.Size = New System.Drawing.Size(91, 28)
        Me.印刷１年裏CHB.TabIndex = 5248
        Me.印刷１年裏CHB.Text = "１年(初年)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷ならﾁｪｯｸ"
        Me.印刷１年裏CHB.UseVisualStyleBackColor = False
        '
        '授業日数3TB
        '
        Me.授業日数3TB.BackColor = System.Drawing.Color.White
        Me.授業日数3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.授業日数3TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.授業日数3TB.Location = New System.Drawing.Point(68, 901)
        Me.授業日数3TB.MaxLength = 7
        Me.授業日数3TB.Name = "授業日数3TB"
        Me.授業日数3TB.Size = New System.Drawing.Size(39, 19)
        Me.授業日数3TB.TabIndex = 85
        Me.授業日数3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席日数2TB
        '
        Me.出席日数2TB.BackColor = System.Drawing.Color.LavenderBlush
        Me.出席日数2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席日数2TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席日数2TB.Location = New System.Drawing.Point(319, 877)
        Me.出席日数2TB.MaxLength = 7
        Me.出席日数2TB.Name = "出席日数2TB"
        Me.出席日数2TB.ReadOnly = True
        Me.出席日数2TB.Size = New System.Drawing.Size(39, 19)
        Me.出席日数2TB.TabIndex = 5242
        Me.出席日数2TB.TabStop = False
        Me.出席日数2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合12
        '
        Me.総合12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合12.Location = New System.Drawing.Point(806, 335)
        Me.総合12.MaxLength = 3000
        Me.総合12.Multiline = True
        Me.総合12.Name = "総合12"
        Me.総合12.Size = New System.Drawing.Size(4, 12)
        Me.総合12.TabIndex = 51
        Me.総合12.Visible = False
        '
        '欠席日数2TB
        '
        Me.欠席日数2TB.BackColor = System.Drawing.Color.White
        Me.欠席日数2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.欠席日数2TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.欠席日数2TB.Location = New System.Drawing.Point(260, 877)
        Me.欠席日数2TB.MaxLength = 7
        Me.欠席日数2TB.Name = "欠席日数2TB"
        Me.欠席日数2TB.Size = New System.Drawing.Size(39, 19)
        Me.欠席日数2TB.TabIndex = 82
        Me.欠席日数2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席べき2TB
        '
        Me.出席べき2TB.BackColor = System.Drawing.Color.LightCyan
        Me.出席べき2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席べき2TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席べき2TB.Location = New System.Drawing.Point(193, 877)
        Me.出席べき2TB.MaxLength = 7
        Me.出席べき2TB.Name = "出席べき2TB"
        Me.出席べき2TB.ReadOnly = True
        Me.出席べき2TB.Size = New System.Drawing.Size(39, 19)
        Me.出席べき2TB.TabIndex = 5240
        Me.出席べき2TB.TabStop = False
        Me.出席べき2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席停止2TB
        '
        Me.出席停止2TB.BackColor = System.Drawing.Color.White
        Me.出席停止2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席停止2TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席停止2TB.Location = New System.Drawing.Point(131, 877)
        Me.出席停止2TB.MaxLength = 7
        Me.出席停止2TB.Name = "出席停止2TB"
        Me.出席停止2TB.Size = New System.Drawing.Size(39, 19)
        Me.出席停止2TB.TabIndex = 81
        Me.出席停止2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '授業日数2TB
        '
        Me.授業日数2TB.BackColor = System.Drawing.Color.White
        Me.授業日数2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.授業日数2TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.授業日数2TB.Location = New System.Drawing.Point(68, 877)
        Me.授業日数2TB.MaxLength = 7
        Me.授業日数2TB.Name = "授業日数2TB"
        Me.授業日数2TB.Size = New System.Drawing.Size(39, 19)
        Me.授業日数2TB.TabIndex = 80
        Me.授業日数2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席日数1TB
        '
        Me.出席日数1TB.BackColor = System.Drawing.Color.LavenderBlush
        Me.出席日数1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席日数1TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席日数1TB.Location = New System.Drawing.Point(319, 853)
        Me.出席日数1TB.MaxLength = 7
        Me.出席日数1TB.Name = "出席日数1TB"
        Me.出席日数1TB.ReadOnly = True
        Me.出席日数1TB.Size = New System.Drawing.Size(39, 19)
        Me.出席日数1TB.TabIndex = 5237
        Me.出席日数1TB.TabStop = False
        Me.出席日数1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '欠席日数1TB
        '
        Me.欠席日数1TB.BackColor = System.Drawing.Color.White
        Me.欠席日数1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.欠席日数1TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.欠席日数1TB.Location = New System.Drawing.Point(260, 853)
        Me.欠席日数1TB.MaxLength = 7
        Me.欠席日数1TB.Name = "欠席日数1TB"
        Me.欠席日数1TB.Size = New System.Drawing.Size(39, 19)
        Me.欠席日数1TB.TabIndex = 77
        Me.欠席日数1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席べき1TB
        '
        Me.出席べき1TB.BackColor = System.Drawing.Color.LightCyan
        Me.出席べき1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席べき1TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席べき1TB.Location = New System.Drawing.Point(193, 853)
        Me.出席べき1TB.MaxLength = 7
        Me.出席べき1TB.Name = "出席べき1TB"
        Me.出席べき1TB.ReadOnly = True
        Me.出席べき1TB.Size = New System.Drawing.Size(39, 19)
        Me.出席べき1TB.TabIndex = 5235
        Me.出席べき1TB.TabStop = False
        Me.出席べき1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席停止1TB
        '
        Me.出席停止1TB.BackColor = System.Drawing.Color.White
        Me.出席停止1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席停止1TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.出席停止1TB.Location = New System.Drawing.Point(131, 853)
        Me.出席停止1TB.MaxLength = 7
        Me.出席停止1TB.Name = "出席停止1TB"
        Me.出席停止1TB.Size = New System.Drawing.Size(39, 19)
        Me.出席停止1TB.TabIndex = 76
        Me.出席停止1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '授業日数1TB
        '
        Me.授業日数1TB.BackColor = System.Drawing.Color.White
        Me.授業日数1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.授業日数1TB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.授業日数1TB.Location = New System.Drawing.Point(68, 853)
        Me.授業日数1TB.MaxLength = 7
        Me.授業日数1TB.Name = "授業日数1TB"
        Me.授業日数1TB.Size = New System.Drawing.Size(39, 19)
        Me.授業日数1TB.TabIndex = 75
        Me.授業日数1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動30
        '
        Me.行動30.BackColor = System.Drawing.Color.White
        Me.行動30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動30.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動30.Location = New System.Drawing.Point(369, 133)
        Me.行動30.MaxLength = 2
        Me.行動30.Name = "行動30"
        Me.行動30.Size = New System.Drawing.Size(26, 19)
        Me.行動30.TabIndex = 35
        Me.行動30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '備考3TB
        '
        Me.備考3TB.BackColor = System.Drawing.Color.White
        Me.備考3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.備考3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.備考3TB.Location = New System.Drawing.Point(376, 901)
        Me.備考3TB.MaxLength = 3000
        Me.備考3TB.Name = "備考3TB"
        Me.備考3TB.Size = New System.Drawing.Size(420, 19)
        Me.備考3TB.TabIndex = 88
        '
        '行動20
        '
        Me.行動20.BackColor = System.Drawing.Color.White
        Me.行動20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動20.Location = New System.Drawing.Point(321, 133)
        Me.行動20.MaxLength = 2
        Me.行動20.Name = "行動20"
        Me.行動20.Size = New System.Drawing.Size(26, 19)
        Me.行動20.TabIndex = 25
        Me.行動20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '備考2TB
        '
        Me.備考2TB.BackColor = System.Drawing.Color.White
        Me.備考2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.備考2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.備考2TB.Location = New System.Drawing.Point(376, 877)
        Me.備考2TB.MaxLength = 3000
        Me.備考2TB.Name = "備考2TB"
        Me.備考2TB.Size = New System.Drawing.Size(420, 19)
        Me.備考2TB.TabIndex = 83
        '
        '行動11
        '
        Me.行動11.BackColor = System.Drawing.Color.White
        Me.行動11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動11.Location = New System.Drawing.Point(273, 157)
        Me.行動11.MaxLength = 2
        Me.行動11.Name = "行動11"
        Me.行動11.Size = New System.Drawing.Size(26, 19)
        Me.行動11.TabIndex = 16
        Me.行動11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '備考1TB
        '
        Me.備考1TB.BackColor = System.Drawing.Color.White
        Me.備考1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.備考1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.備考1TB.Location = New System.Drawing.Point(376, 852)
        Me.備考1TB.MaxLength = 3000
        Me.備考1TB.Name = "備考1TB"
        Me.備考1TB.Size = New System.Drawing.Size(420, 19)
        Me.備考1TB.TabIndex = 78
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(821, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 24)
        Me.Label27.TabIndex = 5184
        Me.Label27.Text = "印刷位置(mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右(+) 左(-)"
        '
        '上下TB3
        '
        Me.上下TB3.BackColor = System.Drawing.SystemColors.Control
        Me.上下TB3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.上下TB3.Location = New System.Drawing.Point(828, 110)
        Me.上下TB3.MaxLength = 5
        Me.上下TB3.Name = "上下TB3"
        Me.上下TB3.Size = New System.Drawing.Size(45, 19)
        Me.上下TB3.TabIndex = 91
        Me.上下TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(821, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 24)
        Me.Label26.TabIndex = 5183
        Me.Label26.Text = "印刷位置(mm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上(+) 下(-)"
        '
        '総合36
        '
        Me.総合36.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合36.Location = New System.Drawing.Point(806, 619)
        Me.総合36.MaxLength = 3000
        Me.総合36.Multiline = True
        Me.総合36.Name = "総合36"
        Me.総合36.Size = New System.Drawing.Size(4, 12)
        Me.総合36.TabIndex = 69
        Me.総合36.Visible = False
        '
        '左右TB3
        '
        Me.左右TB3.BackColor = System.Drawing.SystemColors.Control
        Me.左右TB3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.左右TB3.Location = New System.Drawing.Point(828, 49)
        Me.左右TB3.MaxLength = 5
        Me.左右TB3.Name = "左右TB3"
        Me.左右TB3.Size = New System.Drawing.Size(45, 19)
        Me.左右TB3.TabIndex = 90
        Me.左右TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合26
        '
        Me.総合26.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合26.Location = New System.Drawing.Point(806, 601)
        Me.総合26.MaxLength = 3000
        Me.総合26.Multiline = True
        Me.総合26.Name = "総合26"
        Me.総合26.Size = New System.Drawing.Size(4, 12)
        Me.総合26.TabIndex = 62
        Me.総合26.Visible = False
        '
        '上下Num3
        '
        Me.上下Num3.DecimalPlaces = 1
        Me.上下Num3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.上下Num3.Location = New System.Drawing.Point(874, 110)
        Me.上下Num3.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.上下Num3.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.上下Num3.Name = "上下Num3"
        Me.上下Num3.Size = New System.Drawing.Size(19, 19)
        Me.上下Num3.TabIndex = 5181
        Me.上下Num3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合16
        '
        Me.総合16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合16.Location = New System.Drawing.Point(806, 584)
        Me.総合16.MaxLength = 3000
        Me.総合16.Multiline = True
        Me.総合16.Name = "総合16"
        Me.総合16.Size = New System.Drawing.Size(4, 12)
        Me.総合16.TabIndex = 55
        Me.総合16.Visible = False
        '
        '左右Num3
        '
        Me.左右Num3.DecimalPlaces = 1
        Me.左右Num3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.左右Num3.Location = New System.Drawing.Point(874, 49)
        Me.左右Num3.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.左右Num3.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.左右Num3.Name = "左右Num3"
        Me.左右Num3.Size = New System.Drawing.Size(18, 19)
        Me.左右Num3.TabIndex = 5182
        Me.左右Num3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合35
        '
        Me.総合35.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合35.Location = New System.Drawing.Point(806, 555)
        Me.総合35.MaxLength = 3000
        Me.総合35.Multiline = True
        Me.総合35.Name = "総合35"
        Me.総合35.Size = New System.Drawing.Size(4, 12)
        Me.総合35.TabIndex = 68
        Me.総合35.Visible = False
        '
        '総合13
        '
        Me.総合13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合13.Location = New System.Drawing.Point(806, 390)
        Me.総合13.MaxLength = 3000
        Me.総合13.Multiline = True
        Me.総合13.Name = "総合13"
        Me.総合13.Size = New System.Drawing.Size(4, 12)
        Me.総合13.TabIndex = 52
        Me.総合13.Visible = False
        '
        '総合34
        '
        Me.総合34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合34.Location = New System.Drawing.Point(806, 489)
        Me.総合34.MaxLength = 3000
        Me.総合34.Multiline = True
        Me.総合34.Name = "総合34"
        Me.総合34.Size = New System.Drawing.Size(4, 12)
        Me.総合34.TabIndex = 67
        Me.総合34.Visible = False
        '
        '総合33
        '
        Me.総合33.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合33.Location = New System.Drawing.Point(806, 426)
        Me.総合33.MaxLength = 3000
        Me.総合33.Multiline = True
        Me.総合33.Name = "総合33"
        Me.総合33.Size = New System.Drawing.Size(4, 12)
        Me.総合33.TabIndex = 66
        Me.総合33.Visible = False
        '
        '行動12
        '
        Me.行動12.BackColor = System.Drawing.Color.White
        Me.行動12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動12.Location = New System.Drawing.Point(273, 182)
        Me.行動12.MaxLength = 2
        Me.行動12.Name = "行動12"
        Me.行動12.Size = New System.Drawing.Size(26, 19)
        Me.行動12.TabIndex = 17
        Me.行動12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合32
        '
        Me.総合32.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合32.Location = New System.Drawing.Point(806, 371)
        Me.総合32.MaxLength = 3000
        Me.総合32.Multiline = True
        Me.総合32.Name = "総合32"
        Me.総合32.Size = New System.Drawing.Size(4, 12)
        Me.総合32.TabIndex = 65
        Me.総合32.Visible = False
        '
        '行動21
        '
        Me.行動21.BackColor = System.Drawing.Color.White
        Me.行動21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動21.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動21.Location = New System.Drawing.Point(321, 157)
        Me.行動21.MaxLength = 2
        Me.行動21.Name = "行動21"
        Me.行動21.Size = New System.Drawing.Size(26, 19)
        Me.行動21.TabIndex = 26
        Me.行動21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動31
        '
        Me.行動31.BackColor = System.Drawing.Color.White
        Me.行動31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動31.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動31.Location = New System.Drawing.Point(369, 158)
        Me.行動31.MaxLength = 2
        Me.行動31.Name = "行動31"
        Me.行動31.Size = New System.Drawing.Size(26, 19)
        Me.行動31.TabIndex = 36
        Me.行動31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合25
        '
        Me.総合25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合25.Location = New System.Drawing.Point(806, 537)
        Me.総合25.MaxLength = 3000
        Me.総合25.Multiline = True
        Me.総合25.Name = "総合25"
        Me.総合25.Size = New System.Drawing.Size(4, 12)
        Me.総合25.TabIndex = 61
        Me.総合25.Visible = False
        '
        '行動13
        '
        Me.行動13.BackColor = System.Drawing.Color.White
        Me.行動13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動13.Location = New System.Drawing.Point(273, 206)
        Me.行動13.MaxLength = 2
        Me.行動13.Name = "行動13"
        Me.行動13.Size = New System.Drawing.Size(26, 19)
        Me.行動13.TabIndex = 18
        Me.行動13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合24
        '
        Me.総合24.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合24.Location = New System.Drawing.Point(806, 471)
        Me.総合24.MaxLength = 3000
        Me.総合24.Multiline = True
        Me.総合24.Name = "総合24"
        Me.総合24.Size = New System.Drawing.Size(4, 12)
        Me.総合24.TabIndex = 60
        Me.総合24.Visible = False
        '
        '行動22
        '
        Me.行動22.BackColor = System.Drawing.Color.White
        Me.行動22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動22.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動22.Location = New System.Drawing.Point(321, 182)
        Me.行動22.MaxLength = 2
        Me.行動22.Name = "行動22"
        Me.行動22.Size = New System.Drawing.Size(26, 19)
        Me.行動22.TabIndex = 27
        Me.行動22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合23
        '
        Me.総合23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合23.Location = New System.Drawing.Point(806, 408)
        Me.総合23.MaxLength = 3000
        Me.総合23.Multiline = True
        Me.総合23.Name = "総合23"
        Me.総合23.Size = New System.Drawing.Size(4, 12)
        Me.総合23.TabIndex = 59
        Me.総合23.Visible = False
        '
        '行動32
        '
        Me.行動32.BackColor = System.Drawing.Color.White
        Me.行動32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動32.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動32.Location = New System.Drawing.Point(369, 182)
        Me.行動32.MaxLength = 2
        Me.行動32.Name = "行動32"
        Me.行動32.Size = New System.Drawing.Size(26, 19)
        Me.行動32.TabIndex = 37
        Me.行動32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合22
        '
        Me.総合22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合22.Location = New System.Drawing.Point(806, 353)
        Me.総合22.MaxLength = 3000
        Me.総合22.Multiline = True
        Me.総合22.Name = "総合22"
        Me.総合22.Size = New System.Drawing.Size(4, 12)
        Me.総合22.TabIndex = 58
        Me.総合22.Visible = False
        '
        '行動14
        '
        Me.行動14.BackColor = System.Drawing.Color.White
        Me.行動14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動14.Location = New System.Drawing.Point(273, 230)
        Me.行動14.MaxLength = 2
        Me.行動14.Name = "行動14"
        Me.行動14.Size = New System.Drawing.Size(26, 19)
        Me.行動14.TabIndex = 19
        Me.行動14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合15
        '
        Me.総合15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合15.Location = New System.Drawing.Point(806, 519)
        Me.総合15.MaxLength = 3000
        Me.総合15.Multiline = True
        Me.総合15.Name = "総合15"
        Me.総合15.Size = New System.Drawing.Size(4, 12)
        Me.総合15.TabIndex = 54
        Me.総合15.Visible = False
        '
        '行動23
        '
        Me.行動23.BackColor = System.Drawing.Color.White
        Me.行動23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動23.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動23.Location = New System.Drawing.Point(321, 206)
        Me.行動23.MaxLength = 2
        Me.行動23.Name = "行動23"
        Me.行動23.Size = New System.Drawing.Size(26, 19)
        Me.行動23.TabIndex = 28
        Me.行動23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '総合14
        '
        Me.総合14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.総合14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総合14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合14.Location = New System.Drawing.Point(806, 453)
        Me.総合14.MaxLength = 3000
        Me.総合14.Multiline = True
        Me.総合14.Name = "総合14"
        Me.総合14.Size = New System.Drawing.Size(4, 12)
        Me.総合14.TabIndex = 53
        Me.総合14.Visible = False
        '
        '行動33
        '
        Me.行動33.BackColor = System.Drawing.Color.White
        Me.行動33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動33.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動33.Location = New System.Drawing.Point(369, 206)
        Me.行動33.MaxLength = 2
        Me.行動33.Name = "行動33"
        Me.行動33.Size = New System.Drawing.Size(26, 19)
        Me.行動33.TabIndex = 38
        Me.行動33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動39
        '
        Me.行動39.BackColor = System.Drawing.Color.White
        Me.行動39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動39.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動39.Location = New System.Drawing.Point(766, 229)
        Me.行動39.MaxLength = 2
        Me.行動39.Name = "行動39"
        Me.行動39.Size = New System.Drawing.Size(26, 19)
        Me.行動39.TabIndex = 44
        Me.行動39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動15
        '
        Me.行動15.BackColor = System.Drawing.Color.White
        Me.行動15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動15.Location = New System.Drawing.Point(669, 133)
        Me.行動15.MaxLength = 2
        Me.行動15.Name = "行動15"
        Me.行動15.Size = New System.Drawing.Size(26, 19)
        Me.行動15.TabIndex = 20
        Me.行動15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動29
        '
        Me.行動29.BackColor = System.Drawing.Color.White
        Me.行動29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動29.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動29.Location = New System.Drawing.Point(718, 229)
        Me.行動29.MaxLength = 2
        Me.行動29.Name = "行動29"
        Me.行動29.Size = New System.Drawing.Size(26, 19)
        Me.行動29.TabIndex = 34
        Me.行動29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動24
        '
        Me.行動24.BackColor = System.Drawing.Color.White
        Me.行動24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動24.Location = New System.Drawing.Point(321, 230)
        Me.行動24.MaxLength = 2
        Me.行動24.Name = "行動24"
        Me.行動24.Size = New System.Drawing.Size(26, 19)
        Me.行動24.TabIndex = 29
        Me.行動24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動10
        '
        Me.行動10.BackColor = System.Drawing.Color.White
        Me.行動10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動10.Location = New System.Drawing.Point(273, 133)
        Me.行動10.MaxLength = 2
        Me.行動10.Name = "行動10"
        Me.行動10.Size = New System.Drawing.Size(26, 19)
        Me.行動10.TabIndex = 15
        Me.行動10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動34
        '
        Me.行動34.BackColor = System.Drawing.Color.White
        Me.行動34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.行動34.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.行動34.Location = New System.Drawing.Point(368, 230)
        Me.行動34.MaxLength = 2
        Me.行動34.Name = "行動34"
        Me.行動34.Size = New System.Drawing.Size(26, 19)
        Me.行動34.TabIndex = 39
        Me.行動34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '行動38
        '
        Me.行動38.BackColor = System.Drawing.Color.White
    End Sub

End Class
