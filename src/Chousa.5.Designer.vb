Partial Class Chousa
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.成績3年G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.成績3年G.ColumnHeadersHeight = 106
        Me.成績3年G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.三年1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.成績3年G.DefaultCellStyle = DataGridViewCellStyle2
        Me.成績3年G.Location = New System.Drawing.Point(0, 0)
        Me.成績3年G.Name = "成績3年G"
        Me.成績3年G.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.成績3年G.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.成績3年G.RowTemplate.Height = 21
        Me.成績3年G.Size = New System.Drawing.Size(932, 580)
        Me.成績3年G.TabIndex = 3
        '
        '三年1
        '
        Me.三年1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.三年1.DefaultCellStyle = DataGridViewCellStyle4
        Me.三年1.Frozen = True
        Me.三年1.HeaderText = "№"
        Me.三年1.MaxInputLength = 4
        Me.三年1.Name = "三年1"
        Me.三年1.ReadOnly = True
        Me.三年1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.三年1.Width = 36
        '
        'Tab選択教科
        '
        Me.Tab選択教科.Controls.Add(Me.選択教科一覧G)
        Me.Tab選択教科.Location = New System.Drawing.Point(4, 24)
        Me.Tab選択教科.Name = "Tab選択教科"
        Me.Tab選択教科.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab選択教科.Size = New System.Drawing.Size(928, 566)
        Me.Tab選択教科.TabIndex = 5
        Me.Tab選択教科.Text = "選択教科"
        Me.Tab選択教科.UseVisualStyleBackColor = True
        '
        '選択教科一覧G
        '
        Me.選択教科一覧G.AllowUserToAddRows = False
        Me.選択教科一覧G.AllowUserToDeleteRows = False
        Me.選択教科一覧G.AllowUserToResizeRows = False
        Me.選択教科一覧G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.選択教科一覧G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.選択教科一覧G.ColumnHeadersHeight = 106
        Me.選択教科一覧G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.選1})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.選択教科一覧G.DefaultCellStyle = DataGridViewCellStyle6
        Me.選択教科一覧G.Location = New System.Drawing.Point(0, 0)
        Me.選択教科一覧G.Name = "選択教科一覧G"
        Me.選択教科一覧G.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選択教科一覧G.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.選択教科一覧G.RowTemplate.Height = 21
        Me.選択教科一覧G.Size = New System.Drawing.Size(932, 580)
        Me.選択教科一覧G.TabIndex = 1
        '
        '選1
        '
        Me.選1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.選1.DefaultCellStyle = DataGridViewCellStyle8
        Me.選1.Frozen = True
        Me.選1.HeaderText = "№"
        Me.選1.MaxInputLength = 4
        Me.選1.Name = "選1"
        Me.選1.ReadOnly = True
        Me.選1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.選1.Width = 36
        '
        'Tab総合学習
        '
        Me.Tab総合学習.Controls.Add(Me.総合学習G)
        Me.Tab総合学習.Location = New System.Drawing.Point(4, 24)
        Me.Tab総合学習.Name = "Tab総合学習"
        Me.Tab総合学習.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab総合学習.Size = New System.Drawing.Size(928, 566)
        Me.Tab総合学習.TabIndex = 6
        Me.Tab総合学習.Text = "総合学習等"
        Me.Tab総合学習.UseVisualStyleBackColor = True
        '
        '総合学習G
        '
        Me.総合学習G.AllowUserToAddRows = False
        Me.総合学習G.AllowUserToDeleteRows = False
        Me.総合学習G.AllowUserToResizeRows = False
        Me.総合学習G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.総合学習G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.総合学習G.ColumnHeadersHeight = 152
        Me.総合学習G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.総学1})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総合学習G.DefaultCellStyle = DataGridViewCellStyle10
        Me.総合学習G.Location = New System.Drawing.Point(0, 0)
        Me.総合学習G.Name = "総合学習G"
        Me.総合学習G.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合学習G.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.総合学習G.RowTemplate.Height = 21
        Me.総合学習G.Size = New System.Drawing.Size(932, 580)
        Me.総合学習G.TabIndex = 1
        '
        '総学1
        '
        Me.総学1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総学1.DefaultCellStyle = DataGridViewCellStyle12
        Me.総学1.HeaderText = "№"
        Me.総学1.MaxInputLength = 4
        Me.総学1.Name = "総学1"
        Me.総学1.ReadOnly = True
        Me.総学1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.総学1.Width = 36
        '
        'Tab総合
        '
        Me.Tab総合.Controls.Add(Me.総合G)
        Me.Tab総合.Location = New System.Drawing.Point(4, 24)
        Me.Tab総合.Name = "Tab総合"
        Me.Tab総合.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab総合.Size = New System.Drawing.Size(928, 566)
        Me.Tab総合.TabIndex = 7
        Me.Tab総合.Text = "総合ファイル"
        Me.Tab総合.UseVisualStyleBackColor = True
        '
        '総合G
        '
        Me.総合G.AllowUserToAddRows = False
        Me.総合G.AllowUserToDeleteRows = False
        Me.総合G.AllowUserToResizeRows = False
        Me.総合G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.総合G.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.総合G.ColumnHeadersHeight = 120
        Me.総合G.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.総1})
        Me.総合G.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.総合G.DefaultCellStyle = DataGridViewCellStyle14
        Me.総合G.Location = New System.Drawing.Point(0, 0)
        Me.総合G.Name = "総合G"
        Me.総合G.RowHeadersVisible = False
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総合G.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.総合G.RowTemplate.Height = 21
        Me.総合G.Size = New System.Drawing.Size(932, 580)
        Me.総合G.TabIndex = 1
        '
        '総1
        '
        Me.総1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.総1.DefaultCellStyle = DataGridViewCellStyle16
        Me.総1.Frozen = True
        Me.総1.HeaderText = "組"
        Me.総1.MaxInputLength = 4
        Me.総1.Name = "総1"
        Me.総1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.総1.Width = 30
        '
        'Tab取込
        '
        Me.Tab取込.Controls.Add(Me.Label19)
        Me.Tab取込.Controls.Add(Me.TB15)
        Me.Tab取込.Controls.Add(Me.Label18)
        Me.Tab取込.Controls.Add(Me.TB14)
        Me.Tab取込.Controls.Add(Me.Label17)
        Me.Tab取込.Controls.Add(Me.TB13)
        Me.Tab取込.Controls.Add(Me.Label16)
        Me.Tab取込.Controls.Add(Me.TB12)
        Me.Tab取込.Controls.Add(Me.Label15)
        Me.Tab取込.Controls.Add(Me.TB11)
        Me.Tab取込.Controls.Add(Me.Label14)
        Me.Tab取込.Controls.Add(Me.TB10)
        Me.Tab取込.Controls.Add(Me.Label13)
        Me.Tab取込.Controls.Add(Me.TB9)
        Me.Tab取込.Controls.Add(Me.Label12)
        Me.Tab取込.Controls.Add(Me.TB8)
        Me.Tab取込.Controls.Add(Me.Label11)
        Me.Tab取込.Controls.Add(Me.TB7)
        Me.Tab取込.Controls.Add(Me.Label10)
        Me.Tab取込.Controls.Add(Me.TB6)
        Me.Tab取込.Controls.Add(Me.Label9)
        Me.Tab取込.Controls.Add(Me.TB5)
        Me.Tab取込.Controls.Add(Me.Label8)
        Me.Tab取込.Controls.Add(Me.TB4)
        Me.Tab取込.Controls.Add(Me.Label7)
        Me.Tab取込.Controls.Add(Me.TB3)
        Me.Tab取込.Controls.Add(Me.Label6)
        Me.Tab取込.Controls.Add(Me.TB2)
        Me.Tab取込.Controls.Add(Me.Label5)
        Me.Tab取込.Controls.Add(Me.TB1)
        Me.Tab取込.Controls.Add(Me.Label4)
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
        Me.Tab取込.Controls.Add(Me.TB一覧クラス9)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス8)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス7)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス6)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス5)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス4)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス3)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス2)
        Me.Tab取込.Controls.Add(Me.TB一覧クラス1)
        Me.Tab取込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab取込.Location = New System.Drawing.Point(4, 24)
        Me.Tab取込.Name = "Tab取込"
        Me.Tab取込.Size = New System.Drawing.Size(928, 566)
        Me.Tab取込.TabIndex = 10
        Me.Tab取込.Text = "★データ取込★"
        Me.Tab取込.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(390, 486)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(441, 13)
        Me.Label19.TabIndex = 5932
        Me.Label19.Text = "(注)少なくとも生徒氏名欄は入力しておいてから取込んでください。"
        '
        'TB15
        '
        Me.TB15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB15.Location = New System.Drawing.Point(548, 441)
        Me.TB15.Name = "TB15"
        Me.TB15.Size = New System.Drawing.Size(15, 19)
        Me.TB15.TabIndex = 5931
        Me.TB15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(542, 444)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 14)
        Me.Label18.TabIndex = 5930
        Me.Label18.Text = "(  )年成績"
        '
        'TB14
        '
        Me.TB14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB14.Location = New System.Drawing.Point(548, 417)
        Me.TB14.Name = "TB14"
        Me.TB14.Size = New System.Drawing.Size(15, 19)
        Me.TB14.TabIndex = 5929
        Me.TB14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(542, 420)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 14)
        Me.Label17.TabIndex = 5928
        Me.Label17.Text = "(  )年成績"
        '
        'TB13
        '
        Me.TB13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB13.Location = New System.Drawing.Point(548, 393)
        Me.TB13.Name = "TB13"
        Me.TB13.Size = New System.Drawing.Size(15, 19)
        Me.TB13.TabIndex = 5927
        Me.TB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Gainsboro
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(542, 396)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 14)
        Me.Label16.TabIndex = 5926
        Me.Label16.Text = "(  )年成績"
        '
        'TB12
        '
        Me.TB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB12.Location = New System.Drawing.Point(548, 369)
        Me.TB12.Name = "TB12"
        Me.TB12.Size = New System.Drawing.Size(15, 19)
        Me.TB12.TabIndex = 5925
        Me.TB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(542, 372)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 14)
        Me.Label15.TabIndex = 5924
        Me.Label15.Text = "(  )年成績"
        '
        'TB11
        '
        Me.TB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB11.Location = New System.Drawing.Point(548, 345)
        Me.TB11.Name = "TB11"
        Me.TB11.Size = New System.Drawing.Size(15, 19)
        Me.TB11.TabIndex = 5923
        Me.TB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(542, 348)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 14)
        Me.Label14.TabIndex = 5922
        Me.Label14.Text = "(  )年成績"
        '
        'TB10
        '
        Me.TB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB10.Location = New System.Drawing.Point(548, 322)
        Me.TB10.Name = "TB10"
        Me.TB10.Size = New System.Drawing.Size(15, 19)
        Me.TB10.TabIndex = 5921
        Me.TB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(542, 325)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 14)
        Me.Label13.TabIndex = 5920
        Me.Label13.Text = "(  )年成績"
        '
        'TB9
        '
        Me.TB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB9.Location = New System.Drawing.Point(548, 298)
        Me.TB9.Name = "TB9"
        Me.TB9.Size = New System.Drawing.Size(15, 19)
        Me.TB9.TabIndex = 5919
        Me.TB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(542, 301)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 14)
        Me.Label12.TabIndex = 5918
        Me.Label12.Text = "(  )年成績"
        '
        'TB8
        '
        Me.TB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB8.Location = New System.Drawing.Point(548, 275)
        Me.TB8.Name = "TB8"
        Me.TB8.Size = New System.Drawing.Size(15, 19)
        Me.TB8.TabIndex = 5917
        Me.TB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(542, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 14)
        Me.Label11.TabIndex = 5916
        Me.Label11.Text = "(  )年成績"
        '
        'TB7
        '
        Me.TB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB7.Location = New System.Drawing.Point(548, 250)
        Me.TB7.Name = "TB7"
        Me.TB7.Size = New System.Drawing.Size(15, 19)
        Me.TB7.TabIndex = 5915
        Me.TB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(542, 253)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 14)
        Me.Label10.TabIndex = 5914
        Me.Label10.Text = "(  )年成績"
        '
        'TB6
        '
        Me.TB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB6.Location = New System.Drawing.Point(548, 225)
        Me.TB6.Name = "TB6"
        Me.TB6.Size = New System.Drawing.Size(15, 19)
        Me.TB6.TabIndex = 5913
        Me.TB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(542, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 14)
        Me.Label9.TabIndex = 5912
        Me.Label9.Text = "(  )年成績"
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB5.Location = New System.Drawing.Point(548, 202)
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(15, 19)
        Me.TB5.TabIndex = 5911
        Me.TB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(542, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 14)
        Me.Label8.TabIndex = 5910
        Me.Label8.Text = "(  )年成績"
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB4.Location = New System.Drawing.Point(548, 177)
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(15, 19)
        Me.TB4.TabIndex = 5909
        Me.TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(542, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 14)
        Me.Label7.TabIndex = 5908
        Me.Label7.Text = "(  )年成績"
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB3.Location = New System.Drawing.Point(548, 153)
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(15, 19)
        Me.TB3.TabIndex = 5907
        Me.TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(542, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 14)
        Me.Label6.TabIndex = 5906
        Me.Label6.Text = "(  )年成績"
        '
        'TB2
        '
        Me.TB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB2.Location = New System.Drawing.Point(548, 130)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(15, 19)
        Me.TB2.TabIndex = 5905
        Me.TB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(542, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 14)
        Me.Label5.TabIndex = 5904
        Me.Label5.Text = "(  )年成績"
        '
        'TB1
        '
        Me.TB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB1.Location = New System.Drawing.Point(548, 104)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(15, 19)
        Me.TB1.TabIndex = 5903
        Me.TB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(542, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 14)
        Me.Label4.TabIndex = 5902
        Me.Label4.Text = "(  )年成績"
        '
        'TBN15
        '
        Me.TBN15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN15.Location = New System.Drawing.Point(619, 442)
        Me.TBN15.Name = "TBN15"
        Me.TBN15.ReadOnly = True
        Me.TBN15.Size = New System.Drawing.Size(44, 19)
        Me.TBN15.TabIndex = 5901
        Me.TBN15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN14
        '
        Me.TBN14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN14.Location = New System.Drawing.Point(619, 417)
        Me.TBN14.Name = "TBN14"
        Me.TBN14.ReadOnly = True
        Me.TBN14.Size = New System.Drawing.Size(44, 19)
        Me.TBN14.TabIndex = 5900
        Me.TBN14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN13
        '
        Me.TBN13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN13.Location = New System.Drawing.Point(619, 393)
        Me.TBN13.Name = "TBN13"
        Me.TBN13.ReadOnly = True
        Me.TBN13.Size = New System.Drawing.Size(44, 19)
        Me.TBN13.TabIndex = 5899
        Me.TBN13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN12
        '
        Me.TBN12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN12.Location = New System.Drawing.Point(619, 369)
        Me.TBN12.Name = "TBN12"
        Me.TBN12.ReadOnly = True
        Me.TBN12.Size = New System.Drawing.Size(44, 19)
        Me.TBN12.TabIndex = 5898
        Me.TBN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN11
        '
        Me.TBN11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN11.Location = New System.Drawing.Point(619, 345)
        Me.TBN11.Name = "TBN11"
        Me.TBN11.ReadOnly = True
        Me.TBN11.Size = New System.Drawing.Size(44, 19)
        Me.TBN11.TabIndex = 5897
        Me.TBN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN10
        '
        Me.TBN10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN10.Location = New System.Drawing.Point(619, 322)
        Me.TBN10.Name = "TBN10"
        Me.TBN10.ReadOnly = True
        Me.TBN10.Size = New System.Drawing.Size(44, 19)
        Me.TBN10.TabIndex = 5896
        Me.TBN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN9
        '
        Me.TBN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN9.Location = New System.Drawing.Point(619, 298)
        Me.TBN9.Name = "TBN9"
        Me.TBN9.ReadOnly = True
        Me.TBN9.Size = New System.Drawing.Size(44, 19)
        Me.TBN9.TabIndex = 5895
        Me.TBN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN8
        '
        Me.TBN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN8.Location = New System.Drawing.Point(619, 273)
        Me.TBN8.Name = "TBN8"
        Me.TBN8.ReadOnly = True
        Me.TBN8.Size = New System.Drawing.Size(44, 19)
        Me.TBN8.TabIndex = 5894
        Me.TBN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN7
        '
        Me.TBN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN7.Location = New System.Drawing.Point(619, 249)
        Me.TBN7.Name = "TBN7"
        Me.TBN7.ReadOnly = True
        Me.TBN7.Size = New System.Drawing.Size(44, 19)
        Me.TBN7.TabIndex = 5893
        Me.TBN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN6
        '
        Me.TBN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN6.Location = New System.Drawing.Point(619, 225)
        Me.TBN6.Name = "TBN6"
        Me.TBN6.ReadOnly = True
        Me.TBN6.Size = New System.Drawing.Size(44, 19)
        Me.TBN6.TabIndex = 5892
        Me.TBN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN5
        '
        Me.TBN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN5.Location = New System.Drawing.Point(619, 201)
        Me.TBN5.Name = "TBN5"
        Me.TBN5.ReadOnly = True
        Me.TBN5.Size = New System.Drawing.Size(44, 19)
        Me.TBN5.TabIndex = 5891
        Me.TBN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN4
        '
        Me.TBN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN4.Location = New System.Drawing.Point(619, 177)
        Me.TBN4.Name = "TBN4"
        Me.TBN4.ReadOnly = True
        Me.TBN4.Size = New System.Drawing.Size(44, 19)
        Me.TBN4.TabIndex = 5890
        Me.TBN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN3
        '
        Me.TBN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN3.Location = New System.Drawing.Point(619, 153)
        Me.TBN3.Name = "TBN3"
        Me.TBN3.ReadOnly = True
        Me.TBN3.Size = New System.Drawing.Size(44, 19)
        Me.TBN3.TabIndex = 5889
        Me.TBN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN2
        '
        Me.TBN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN2.Location = New System.Drawing.Point(619, 129)
        Me.TBN2.Name = "TBN2"
        Me.TBN2.ReadOnly = True
        Me.TBN2.Size = New System.Drawing.Size(44, 19)
        Me.TBN2.TabIndex = 5888
        Me.TBN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBN1
        '
        Me.TBN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBN1.Location = New System.Drawing.Point(619, 105)
        Me.TBN1.Name = "TBN1"
        Me.TBN1.ReadOnly = True
        Me.TBN1.Size = New System.Drawing.Size(44, 19)
        Me.TBN1.TabIndex = 5887
        Me.TBN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '取込開始BT
        '
        Me.取込開始BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.取込開始BT.Location = New System.Drawing.Point(800, 104)
        Me.取込開始BT.Name = "取込開始BT"
        Me.取込開始BT.Size = New System.Drawing.Size(102, 46)
        Me.取込開始BT.TabIndex = 5886
        Me.取込開始BT.Text = "取込み開始"
        Me.取込開始BT.UseVisualStyleBackColor = True
        Me.取込開始BT.Visible = False
        '
        'BT取消15
        '
        Me.BT取消15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消15.Location = New System.Drawing.Point(673, 440)
        Me.BT取消15.Name = "BT取消15"
        Me.BT取消15.Size = New System.Drawing.Size(74, 20)
        Me.BT取消15.TabIndex = 5881
        Me.BT取消15.Text = "←取消・削除"
        Me.BT取消15.UseVisualStyleBackColor = True
        '
        'BT取消14
        '
        Me.BT取消14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消14.Location = New System.Drawing.Point(673, 416)
        Me.BT取消14.Name = "BT取消14"
        Me.BT取消14.Size = New System.Drawing.Size(74, 20)
        Me.BT取消14.TabIndex = 5880
        Me.BT取消14.Text = "←取消・削除"
        Me.BT取消14.UseVisualStyleBackColor = True
        '
        'BT取消13
        '
        Me.BT取消13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消13.Location = New System.Drawing.Point(673, 392)
        Me.BT取消13.Name = "BT取消13"
        Me.BT取消13.Size = New System.Drawing.Size(74, 20)
        Me.BT取消13.TabIndex = 5879
        Me.BT取消13.Text = "←取消・削除"
        Me.BT取消13.UseVisualStyleBackColor = True
        '
        'BT取消12
        '
        Me.BT取消12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消12.Location = New System.Drawing.Point(673, 368)
        Me.BT取消12.Name = "BT取消12"
        Me.BT取消12.Size = New System.Drawing.Size(74, 20)
        Me.BT取消12.TabIndex = 5878
        Me.BT取消12.Text = "←取消・削除"
        Me.BT取消12.UseVisualStyleBackColor = True
        '
        'BT取消11
        '
        Me.BT取消11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT取消11.Location = New System.Drawing.Point(673, 344)
        Me.BT取消11.Name = "BT取消11"
        Me.BT取消11.Size = New System.Drawing.Size(74, 20)
        Me.BT取消11.TabIndex = 5877
        Me.BT取消11.Text = "←取消・削除"
        Me.BT取消11.UseVisualStyleBackColor = True
        '
        'BT15
        '
        Me.BT15.Location = New System.Drawing.Point(17, 441)
        Me.BT15.Name = "BT15"
        Me.BT15.Size = New System.Drawing.Size(102, 23)
        Me.BT15.TabIndex = 5851
        Me.BT15.Text = "取込みファイル名"
        Me.BT15.UseVisualStyleBackColor = True
        '
        'BT14
        '
        Me.BT14.Location = New System.Drawing.Point(17, 417)
        Me.BT14.Name = "BT14"
        Me.BT14.Size = New System.Drawing.Size(102, 23)
        Me.BT14.TabIndex = 5850
        Me.BT14.Text = "取込みファイル名"
        Me.BT14.UseVisualStyleBackColor = True
        '
        'BT13
        '
        Me.BT13.Location = New System.Drawing.Point(17, 393)
        Me.BT13.Name = "BT13"
        Me.BT13.Size = New System.Drawing.Size(102, 23)
        Me.BT13.TabIndex = 5849
        Me.BT13.Text = "取込みファイル名"
        Me.BT13.UseVisualStyleBackColor = True
        '
        'BT12
        '
        Me.BT12.Location = New System.Drawing.Point(17, 369)
        Me.BT12.Name = "BT12"
        Me.BT12.Size = New System.Drawing.Size(102, 23)
        Me.BT12.TabIndex = 5848
        Me.BT12.Text = "取込みファイル名"
        Me.BT12.UseVisualStyleBackColor = True
        '
        'BT11
        '
        Me.BT11.Location = New System.Drawing.Point(17, 345)
        Me.BT11.Name = "BT11"
        Me.BT11.Size = New System.Drawing.Size(102, 23)
        Me.BT11.TabIndex = 5847
        Me.BT11.Text = "取込みファイル名"
        Me.BT11.UseVisualStyleBackColor = True
        '
        'TB一覧クラス15
        '
        Me.TB一覧クラス15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス15.Location = New System.Drawing.Point(125, 442)
        Me.TB一覧クラス15.Name = "TB一覧クラス15"
        Me.TB一覧クラス15.ReadOnly = True
        Me.TB一覧クラス15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス15.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス15.TabIndex = 5866
        Me.TB一覧クラス15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス14
        '
        Me.TB一覧クラス14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス14.Location = New System.Drawing.Point(125, 417)
        Me.TB一覧クラス14.Name = "TB一覧クラス14"
        Me.TB一覧クラス14.ReadOnly = True
        Me.TB一覧クラス14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス14.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス14.TabIndex = 5865
        Me.TB一覧クラス14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス13
        '
        Me.TB一覧クラス13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス13.Location = New System.Drawing.Point(125, 393)
        Me.TB一覧クラス13.Name = "TB一覧クラス13"
        Me.TB一覧クラス13.ReadOnly = True
        Me.TB一覧クラス13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス13.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス13.TabIndex = 5864
        Me.TB一覧クラス13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス12
        '
        Me.TB一覧クラス12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス12.Location = New System.Drawing.Point(125, 369)
        Me.TB一覧クラス12.Name = "TB一覧クラス12"
        Me.TB一覧クラス12.ReadOnly = True
        Me.TB一覧クラス12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス12.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス12.TabIndex = 5863
        Me.TB一覧クラス12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB一覧クラス11
        '
        Me.TB一覧クラス11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB一覧クラス11.Location = New System.Drawing.Point(125, 345)
        Me.TB一覧クラス11.Name = "TB一覧クラス11"
        Me.TB一覧クラス11.ReadOnly = True
        Me.TB一覧クラス11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB一覧クラス11.Size = New System.Drawing.Size(411, 19)
        Me.TB一覧クラス11.TabIndex = 5862
        Me.TB一覧クラス11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB該当者
        '
        Me.TB該当者.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB該当者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB該当者.Location = New System.Drawing.Point(840, 198)
        Me.TB該当者.Name = "TB該当者"
        Me.TB該当者.ReadOnly = True
        Me.TB該当者.Size = New System.Drawing.Size(45, 19)
        Me.TB該当者.TabIndex = 5836
        Me.TB該当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB該当者
        '
        Me.LB該当者.AutoSize = True
        Me.LB該当者.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LB該当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB該当者.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB該当者.Location = New System.Drawing.Point(788, 200)
        Me.LB該当者.Name = "LB該当者"
        Me.LB該当者.Size = New System.Drawing.Size(124, 15)
        Me.LB該当者.TabIndex = 5885
        Me.LB該当者.Text = "該当者" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "人"
        '
        'TB全人数
        '
        Me.TB全人数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB全人数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB全人数.Location = New System.Drawing.Point(840, 313)
        Me.TB全人数.Name = "TB全人数"
        Me.TB全人数.ReadOnly = True
        Me.TB全人数.Size = New System.Drawing.Size(45, 19)
        Me.TB全人数.TabIndex = 5882
        Me.TB全人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB全人数
        '
        Me.LB全人数.AutoSize = True
        Me.LB全人数.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LB全人数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB全人数.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB全人数.Location = New System.Drawing.Point(788, 315)
        Me.LB全人数.Name = "LB全人数"
        Me.LB全人数.Size = New System.Drawing.Size(124, 15)
        Me.LB全人数.TabIndex = 5884
        Me.LB全人数.Text = "全人数" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "人"
        '
        'BT取消10
        '
        Me.BT取消10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
