<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menuu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBox = New System.Windows.Forms.PictureBox()
        Me.LB2 = New System.Windows.Forms.Label()
        Me.調査PassTB = New System.Windows.Forms.TextBox()
        Me.調査PassLB = New System.Windows.Forms.Label()
        Me.指導PassTB = New System.Windows.Forms.TextBox()
        Me.指導PassLB = New System.Windows.Forms.Label()
        Me.通知PassTB = New System.Windows.Forms.TextBox()
        Me.通知PassLB = New System.Windows.Forms.Label()
        Me.学校名TB = New System.Windows.Forms.TextBox()
        Me.出席簿BT = New System.Windows.Forms.Button()
        Me.調査書BT = New System.Windows.Forms.Button()
        Me.指導要録BT = New System.Windows.Forms.Button()
        Me.通知表BT = New System.Windows.Forms.Button()
        Me.パスワード初期化LB = New System.Windows.Forms.Label()
        CType(Me.PBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBox
        '
        Me.PBox.Image = My.Resources.Resources.SYSTEM
        Me.PBox.Location = New System.Drawing.Point(424, 322)
        Me.PBox.Name = "PBox"
        Me.PBox.Size = New System.Drawing.Size(49, 50)
        Me.PBox.TabIndex = 63
        Me.PBox.TabStop = False
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LB2.Location = New System.Drawing.Point(281, 357)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(137, 12)
        Me.LB2.TabIndex = 62
        Me.LB2.Text = "みなと企画"
        '
        '調査PassTB
        '
        Me.調査PassTB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.調査PassTB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.調査PassTB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.調査PassTB.Location = New System.Drawing.Point(391, 161)
        Me.調査PassTB.MaxLength = 5
        Me.調査PassTB.Name = "調査PassTB"
        Me.調査PassTB.Size = New System.Drawing.Size(54, 23)
        Me.調査PassTB.TabIndex = 84
        Me.調査PassTB.TabStop = False
        '
        '調査PassLB
        '
        Me.調査PassLB.AutoSize = True
        Me.調査PassLB.BackColor = System.Drawing.Color.Yellow
        Me.調査PassLB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.調査PassLB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.調査PassLB.ForeColor = System.Drawing.Color.Red
        Me.調査PassLB.Location = New System.Drawing.Point(319, 166)
        Me.調査PassLB.Name = "調査PassLB"
        Me.調査PassLB.Size = New System.Drawing.Size(67, 11)
        Me.調査PassLB.TabIndex = 83
        Me.調査PassLB.Text = "パスワード   →" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '指導PassTB
        '
        Me.指導PassTB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.指導PassTB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.指導PassTB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.指導PassTB.Location = New System.Drawing.Point(391, 104)
        Me.指導PassTB.MaxLength = 5
        Me.指導PassTB.Name = "指導PassTB"
        Me.指導PassTB.Size = New System.Drawing.Size(54, 23)
        Me.指導PassTB.TabIndex = 82
        Me.指導PassTB.TabStop = False
        '
        '指導PassLB
        '
        Me.指導PassLB.AutoSize = True
        Me.指導PassLB.BackColor = System.Drawing.Color.Yellow
        Me.指導PassLB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.指導PassLB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.指導PassLB.ForeColor = System.Drawing.Color.Red
        Me.指導PassLB.Location = New System.Drawing.Point(319, 109)
        Me.指導PassLB.Name = "指導PassLB"
        Me.指導PassLB.Size = New System.Drawing.Size(67, 11)
        Me.指導PassLB.TabIndex = 81
        Me.指導PassLB.Text = "パスワード   →" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '通知PassTB
        '
        Me.通知PassTB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.通知PassTB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.通知PassTB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.通知PassTB.Location = New System.Drawing.Point(391, 47)
        Me.通知PassTB.MaxLength = 5
        Me.通知PassTB.Name = "通知PassTB"
        Me.通知PassTB.Size = New System.Drawing.Size(54, 23)
        Me.通知PassTB.TabIndex = 80
        Me.通知PassTB.TabStop = False
        '
        '通知PassLB
        '
        Me.通知PassLB.AutoSize = True
        Me.通知PassLB.BackColor = System.Drawing.Color.Yellow
        Me.通知PassLB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.通知PassLB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.通知PassLB.ForeColor = System.Drawing.Color.Red
        Me.通知PassLB.Location = New System.Drawing.Point(319, 52)
        Me.通知PassLB.Name = "通知PassLB"
        Me.通知PassLB.Size = New System.Drawing.Size(67, 11)
        Me.通知PassLB.TabIndex = 79
        Me.通知PassLB.Text = "パスワード   →" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '学校名TB
        '
        Me.学校名TB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.学校名TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学校名TB.ForeColor = System.Drawing.Color.Gray
        Me.学校名TB.Location = New System.Drawing.Point(142, 284)
        Me.学校名TB.MaxLength = 50
        Me.学校名TB.Name = "学校名TB"
        Me.学校名TB.Size = New System.Drawing.Size(173, 26)
        Me.学校名TB.TabIndex = 78
        Me.学校名TB.TabStop = False
        Me.学校名TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '出席簿BT
        '
        Me.出席簿BT.BackColor = System.Drawing.Color.Gainsboro
        Me.出席簿BT.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.出席簿BT.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出席簿BT.Location = New System.Drawing.Point(137, 213)
        Me.出席簿BT.Name = "出席簿BT"
        Me.出席簿BT.Size = New System.Drawing.Size(173, 28)
        Me.出席簿BT.TabIndex = 77
        Me.出席簿BT.Text = "出席簿"
        Me.出席簿BT.UseVisualStyleBackColor = False
        '
        '調査書BT
        '
        Me.調査書BT.BackColor = System.Drawing.Color.Gainsboro
        Me.調査書BT.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.調査書BT.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.調査書BT.Location = New System.Drawing.Point(137, 156)
        Me.調査書BT.Name = "調査書BT"
        Me.調査書BT.Size = New System.Drawing.Size(173, 28)
        Me.調査書BT.TabIndex = 76
        Me.調査書BT.Text = "調査書"
        Me.調査書BT.UseVisualStyleBackColor = False
        '
        '指導要録BT
        '
        Me.指導要録BT.BackColor = System.Drawing.Color.Gainsboro
        Me.指導要録BT.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.指導要録BT.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.指導要録BT.Location = New System.Drawing.Point(137, 99)
        Me.指導要録BT.Name = "指導要録BT"
        Me.指導要録BT.Size = New System.Drawing.Size(173, 28)
        Me.指導要録BT.TabIndex = 75
        Me.指導要録BT.Text = "指導要録"
        Me.指導要録BT.UseVisualStyleBackColor = False
        '
        '通知表BT
        '
        Me.通知表BT.BackColor = System.Drawing.Color.Gainsboro
        Me.通知表BT.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.通知表BT.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.通知表BT.Location = New System.Drawing.Point(137, 42)
        Me.通知表BT.Name = "通知表BT"
        Me.通知表BT.Size = New System.Drawing.Size(173, 28)
        Me.通知表BT.TabIndex = 74
        Me.通知表BT.Text = "通知表　成績一覧表"
        Me.通知表BT.UseVisualStyleBackColor = False
        '
        'パスワード初期化LB
        '
        Me.パスワード初期化LB.AutoSize = True
        Me.パスワード初期化LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.パスワード初期化LB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.パスワード初期化LB.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.パスワード初期化LB.ForeColor = System.Drawing.Color.Gray
        Me.パスワード初期化LB.Location = New System.Drawing.Point(12, 358)
        Me.パスワード初期化LB.Name = "パスワード初期化LB"
        Me.パスワード初期化LB.Size = New System.Drawing.Size(80, 11)
        Me.パスワード初期化LB.TabIndex = 85
        Me.パスワード初期化LB.Text = "パスワード初期化"
        '
        'Menuu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(484, 374)
        Me.Controls.Add(Me.パスワード初期化LB)
        Me.Controls.Add(Me.調査PassTB)
        Me.Controls.Add(Me.調査PassLB)
        Me.Controls.Add(Me.指導PassTB)
        Me.Controls.Add(Me.指導PassLB)
        Me.Controls.Add(Me.通知PassTB)
        Me.Controls.Add(Me.通知PassLB)
        Me.Controls.Add(Me.学校名TB)
        Me.Controls.Add(Me.出席簿BT)
        Me.Controls.Add(Me.調査書BT)
        Me.Controls.Add(Me.指導要録BT)
        Me.Controls.Add(Me.通知表BT)
        Me.Controls.Add(Me.PBox)
        Me.Controls.Add(Me.LB2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Menuu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "中学校システム"
        CType(Me.PBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PBox As System.Windows.Forms.PictureBox
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents 調査PassTB As System.Windows.Forms.TextBox
    Friend WithEvents 調査PassLB As System.Windows.Forms.Label
    Friend WithEvents 指導PassTB As System.Windows.Forms.TextBox
    Friend WithEvents 指導PassLB As System.Windows.Forms.Label
    Friend WithEvents 通知PassTB As System.Windows.Forms.TextBox
    Friend WithEvents 通知PassLB As System.Windows.Forms.Label
    Friend WithEvents 学校名TB As System.Windows.Forms.TextBox
    Friend WithEvents 出席簿BT As System.Windows.Forms.Button
    Friend WithEvents 調査書BT As System.Windows.Forms.Button
    Friend WithEvents 指導要録BT As System.Windows.Forms.Button
    Friend WithEvents 通知表BT As System.Windows.Forms.Button
    Friend WithEvents パスワード初期化LB As System.Windows.Forms.Label

End Class
