Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''InitializeComponent メソッド
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Me.BT取消10.Location = New System.Drawing.Point(673, 320)
        Me.BT取消10.Name = "BT取消10"
        Me.BT取消10.Size = New System.Drawing.Size(74, 20)
        Me.BT取消10.TabIndex = 5876
        Me.BT取消10.Text = "←取消・削除"
        Me.BT取消10.UseVisualStyleBackColor = True
        '
        'BT取消9
        '
        Me.BT取消9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消9.Location = New System.Drawing.Point(673, 297)
        Me.BT取消9.Name = "BT取消9"
        Me.BT取消9.Size = New System.Drawing.Size(74, 20)
        Me.BT取消9.TabIndex = 5875
        Me.BT取消9.Text = "←取消・削除"
        Me.BT取消9.UseVisualStyleBackColor = True
        '
        'BT取消8
        '
        Me.BT取消8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消8.Location = New System.Drawing.Point(673, 272)
        Me.BT取消8.Name = "BT取消8"
        Me.BT取消8.Size = New System.Drawing.Size(74, 20)
        Me.BT取消8.TabIndex = 5874
        Me.BT取消8.Text = "←取消・削除"
        Me.BT取消8.UseVisualStyleBackColor = True
        '
        'BT取消7
        '
        Me.BT取消7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消7.Location = New System.Drawing.Point(673, 248)
        Me.BT取消7.Name = "BT取消7"
        Me.BT取消7.Size = New System.Drawing.Size(74, 20)
        Me.BT取消7.TabIndex = 5873
        Me.BT取消7.Text = "←取消・削除"
        Me.BT取消7.UseVisualStyleBackColor = True
        '
        'BT取消6
        '
        Me.BT取消6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消6.Location = New System.Drawing.Point(673, 224)
        Me.BT取消6.Name = "BT取消6"
        Me.BT取消6.Size = New System.Drawing.Size(74, 20)
        Me.BT取消6.TabIndex = 5872
        Me.BT取消6.Text = "←取消・削除"
        Me.BT取消6.UseVisualStyleBackColor = True
        '
        'BT取消5
        '
        Me.BT取消5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消5.Location = New System.Drawing.Point(673, 200)
        Me.BT取消5.Name = "BT取消5"
        Me.BT取消5.Size = New System.Drawing.Size(74, 20)
        Me.BT取消5.TabIndex = 5871
        Me.BT取消5.Text = "←取消・削除"
        Me.BT取消5.UseVisualStyleBackColor = True
        '
        'BT取消4
        '
        Me.BT取消4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消4.Location = New System.Drawing.Point(673, 176)
        Me.BT取消4.Name = "BT取消4"
        Me.BT取消4.Size = New System.Drawing.Size(74, 20)
        Me.BT取消4.TabIndex = 5870
        Me.BT取消4.Text = "←取消・削除"
        Me.BT取消4.UseVisualStyleBackColor = True
        '
        'BT取消3
        '
        Me.BT取消3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消3.Location = New System.Drawing.Point(673, 152)
        Me.BT取消3.Name = "BT取消3"
        Me.BT取消3.Size = New System.Drawing.Size(74, 20)
        Me.BT取消3.TabIndex = 5869
        Me.BT取消3.Text = "←取消・削除"
        Me.BT取消3.UseVisualStyleBackColor = True
        '
        'BT取消2
        '
        Me.BT取消2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消2.Location = New System.Drawing.Point(673, 128)
        Me.BT取消2.Name = "BT取消2"
        Me.BT取消2.Size = New System.Drawing.Size(74, 20)
        Me.BT取消2.TabIndex = 5868
        Me.BT取消2.Text = "←取消・削除"
        Me.BT取消2.UseVisualStyleBackColor = True
        '
        'BT取消1
        '
        Me.BT取消1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消1.Location = New System.Drawing.Point(673, 104)
        Me.BT取消1.Name = "BT取消1"
        Me.BT取消1.Size = New System.Drawing.Size(74, 20)
        Me.BT取消1.TabIndex = 5867
        Me.BT取消1.Text = "←取消・削除"
        Me.BT取消1.UseVisualStyleBackColor = True
        '
        'LB注意
        '
        Me.LB注意.AutoSize = True
        Me.LB注意.BackColor = System.Drawing.Color.Gainsboro
        Me.LB注意.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB注意.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LB注意.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB注意.Location = New System.Drawing.Point(21, 69)
        Me.LB注意.Name = "LB注意"
        Me.LB注意.Size = New System.Drawing.Size(779, 15)
        Me.LB注意.TabIndex = 5883
        Me.LB注意.Text = "データを取込む　指導要録または通知票　のファイル名を重複しないで指定して〔取込み開始〕をク" & _
            "リックしてください。"
        '
        'BT10
        '
        Me.BT10.Location = New System.Drawing.Point(17, 321)
        Me.BT10.Name = "BT10"
        Me.BT10.Size = New System.Drawing.Size(102, 23)
        Me.BT10.TabIndex = 5846
        Me.BT10.Text = "取込みファイル名"
        Me.BT10.UseVisualStyleBackColor = True
        '
        'BT9
        '
        Me.BT9.Location = New System.Drawing.Point(17, 298)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(102, 23)
        Me.BT9.TabIndex = 5845
        Me.BT9.Text = "取込みファイル名"
        Me.BT9.UseVisualStyleBackColor = True
        '
        'BT8
        '
        Me.BT8.Location = New System.Drawing.Point(17, 273)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(102, 23)
        Me.BT8.TabIndex = 5844
        Me.BT8.Text = "取込みファイル名"
        Me.BT8.UseVisualStyleBackColor = True
        '
        'BT7
        '
        Me.BT7.Location = New System.Drawing.Point(17, 249)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(102, 23)
        Me.BT7.TabIndex = 5843
        Me.BT7.Text = "取込みファイル名"
        Me.BT7.UseVisualStyleBackColor = True
        '
        'BT6
        '
        Me.BT6.Location = New System.Drawing.Point(17, 225)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(102, 23)
        Me.BT6.TabIndex = 5842
        Me.BT6.Text = "取込みファイル名"
        Me.BT6.UseVisualStyleBackColor = True
        '
        'BT5
        '
        Me.BT5.Location = New System.Drawing.Point(17, 200)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(102, 23)
        Me.BT5.TabIndex = 5841
        Me.BT5.Text = "取込みファイル名"
        Me.BT5.UseVisualStyleBackColor = True
        '
        'BT4
        '
        Me.BT4.Location = New System.Drawing.Point(17, 176)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(102, 23)
        Me.BT4.TabIndex = 5840
        Me.BT4.Text = "取込みファイル名"
        Me.BT4.UseVisualStyleBackColor = True
        '
        'BT3
        '
        Me.BT3.Location = New System.Drawing.Point(17, 152)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(102, 23)
        Me.BT3.TabIndex = 5839
        Me.BT3.Text = "取込みファイル名"
        Me.BT3.UseVisualStyleBackColor = True
        '
        'BT2
        '
        Me.BT2.Location = New System.Drawing.Point(17, 128)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(102, 23)
        Me.BT2.TabIndex = 5838
        Me.BT2.Text = "取込みファイル名"
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT1
        '
        Me.BT1.Location = New System.Drawing.Point(17, 104)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(102, 23)
        Me.BT1.TabIndex = 5837
        Me.BT1.Text = "取込みファイル名"
        Me.BT1.UseVisualStyleBackColor = True
        '
        'TB一覧クラス10
        '
        Me.TB一覧クラス10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス10.Location = New System.Drawing.Point(125, 322)
        Me.TB一覧クラス10.Name = "TB一覧クラス10"
        Me.TB一覧クラス10.ReadOnly = True
        Me.TB一覧クラス10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス10.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス10.TabIndex = 5861
        Me.TB一覧クラス10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス9
        '
        Me.TB一覧クラス9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス9.Location = New System.Drawing.Point(125, 298)
        Me.TB一覧クラス9.Name = "TB一覧クラス9"
        Me.TB一覧クラス9.ReadOnly = True
        Me.TB一覧クラス9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス9.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス9.TabIndex = 5860
        Me.TB一覧クラス9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス8
        '
        Me.TB一覧クラス8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス8.Location = New System.Drawing.Point(125, 273)
        Me.TB一覧クラス8.Name = "TB一覧クラス8"
        Me.TB一覧クラス8.ReadOnly = True
        Me.TB一覧クラス8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス8.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス8.TabIndex = 5859
        Me.TB一覧クラス8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス7
        '
        Me.TB一覧クラス7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス7.Location = New System.Drawing.Point(125, 249)
        Me.TB一覧クラス7.Name = "TB一覧クラス7"
        Me.TB一覧クラス7.ReadOnly = True
        Me.TB一覧クラス7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス7.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス7.TabIndex = 5858
        Me.TB一覧クラス7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス6
        '
        Me.TB一覧クラス6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス6.Location = New System.Drawing.Point(125, 225)
        Me.TB一覧クラス6.Name = "TB一覧クラス6"
        Me.TB一覧クラス6.ReadOnly = True
        Me.TB一覧クラス6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス6.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス6.TabIndex = 5857
        Me.TB一覧クラス6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス5
        '
        Me.TB一覧クラス5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス5.Location = New System.Drawing.Point(125, 201)
        Me.TB一覧クラス5.Name = "TB一覧クラス5"
        Me.TB一覧クラス5.ReadOnly = True
        Me.TB一覧クラス5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス5.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス5.TabIndex = 5856
        Me.TB一覧クラス5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス4
        '
        Me.TB一覧クラス4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス4.Location = New System.Drawing.Point(125, 177)
        Me.TB一覧クラス4.Name = "TB一覧クラス4"
        Me.TB一覧クラス4.ReadOnly = True
        Me.TB一覧クラス4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス4.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス4.TabIndex = 5855
        Me.TB一覧クラス4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス3
        '
        Me.TB一覧クラス3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス3.Location = New System.Drawing.Point(125, 153)
        Me.TB一覧クラス3.Name = "TB一覧クラス3"
        Me.TB一覧クラス3.ReadOnly = True
        Me.TB一覧クラス3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス3.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス3.TabIndex = 5854
        Me.TB一覧クラス3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス2
        '
        Me.TB一覧クラス2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス2.Location = New System.Drawing.Point(125, 129)
        Me.TB一覧クラス2.Name = "TB一覧クラス2"
        Me.TB一覧クラス2.ReadOnly = True
        Me.TB一覧クラス2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス2.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス2.TabIndex = 5853
        Me.TB一覧クラス2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス1
        '
        Me.TB一覧クラス1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス1.Location = New System.Drawing.Point(125, 105)
        Me.TB一覧クラス1.Name = "TB一覧クラス1"
        Me.TB一覧クラス1.ReadOnly = True
        Me.TB一覧クラス1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス1.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス1.TabIndex = 5852
        Me.TB一覧クラス1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD2
        '
        Me.NUD2.BackColor = System.Drawing.Color.PaleGreen
        Me.NUD2.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUD2.Location = New System.Drawing.Point(500, 30)
        Me.NUD2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD2.Name = "NUD2"
        Me.NUD2.Size = New System.Drawing.Size(69, 23)
        Me.NUD2.TabIndex = 1812
        Me.NUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NUD2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TXB2
        '
        Me.TXB2.BackColor = System.Drawing.Color.PaleGreen
        Me.TXB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXB2.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXB2.Location = New System.Drawing.Point(517, 30)
        Me.TXB2.MaxLength = 20
        Me.TXB2.Name = "TXB2"
        Me.TXB2.Size = New System.Drawing.Size(52, 23)
        Me.TXB2.TabIndex = 5025
        Me.TXB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXB2.Visible = False
        '
        '氏名2TB
        '
        Me.氏名2TB.BackColor = System.Drawing.Color.Linen
        Me.氏名2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名2TB.Location = New System.Drawing.Point(570, 30)
        Me.氏名2TB.Name = "氏名2TB"
        Me.氏名2TB.Size = New System.Drawing.Size(154, 22)
        Me.氏名2TB.TabIndex = 5087
        Me.氏名2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chousa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 673)
        Me.Controls.Add(Me.氏名2TB)
        Me.Controls.Add(Me.TXB2)
        Me.Controls.Add(Me.NUD2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Name = "Chousa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "調査書"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Tab登録.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.高校G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.出願G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.課程G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.クラスG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab個人調査書.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.印鑑上下Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.印鑑左右Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.左右Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.上下Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.印鑑PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab基本データ.ResumeLayout(False)
        CType(Me.基本G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab1年成績.ResumeLayout(False)
        CType(Me.成績1年G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab2年成績.ResumeLayout(False)
        CType(Me.成績2年G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab3年成績.ResumeLayout(False)
        CType(Me.成績3年G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab選択教科.ResumeLayout(False)
        CType(Me.選択教科一覧G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab総合学習.ResumeLayout(False)
        CType(Me.総合学習G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab総合.ResumeLayout(False)
        CType(Me.総合G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab取込.ResumeLayout(False)
        Me.Tab取込.PerformLayout()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
