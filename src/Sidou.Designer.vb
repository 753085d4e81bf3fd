Partial Class Sidou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して修正できます。  
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container
        DBPrintDocument = New Printing.PrintDocument
        MenuStrip = New MenuStrip()
        FileMenu = New ToolStripMenuItem
        NewTSMI = New ToolStripMenuItem
        OpenTSMI = New ToolStripMenuItem
        ToolStripSeparator3 = New ToolStripSeparator
        SaveTSMI = New ToolStripMenuItem
        SaveAsTSMI = New ToolStripMenuItem
        ToolStripSeparator4 = New ToolStripSeparator
        PrintTSMI = New ToolStripMenuItem
        PreviewTSMI = New ToolStripMenuItem
        ToolStripSeparator5 = New ToolStripSeparator
        ExitTSMI = New ToolStripMenuItem
        ToolStripSeparator10 = New ToolStripSeparator
        前回使用ファイルTSMI = New ToolStripMenuItem
        なしToolStripMenuItem = New ToolStripMenuItem
        なしToolStripMenuItem1 = New ToolStripMenuItem
        ToolStripTextBox1 = New ToolStripTextBox
        PageSetupDialog1 = New PageSetupDialog
        DBOpenDialog = New OpenFileDialog
        ToolTip = New ToolTip(components)
        PrintDialog1 = New PrintDialog
        ContextMenuStrip1 = New ContextMenuStrip(components)
        元戻ToolStripMenuItem = New ToolStripMenuItem
        ToolStripSeparator11 = New ToolStripSeparator
        切り取りToolStripMenuItem = New ToolStripMenuItem
        コピーToolStripMenuItem = New ToolStripMenuItem
        貼り付けToolStripMenuItem = New ToolStripMenuItem
        ToolStripSeparator12 = New ToolStripSeparator
        削除ToolStripMenuItem = New ToolStripMenuItem
        DBPrintDocument2 = New Printing.PrintDocument
        DBSaveDialog = New SaveFileDialog
        PageSetupDialog2 = New PageSetupDialog
        PrintDialog2 = New PrintDialog
        StatusStrip = New StatusStrip
        ToolStripStatusLabel = New ToolStripStatusLabel
        ToolStrip = New ToolStrip()
        BackTSB = New ToolStripButton
        NewB = New ToolStripButton
        OpenB = New ToolStripButton
        SaveB = New ToolStripButton
        ToolStripSeparator1 = New ToolStripSeparator
        PrintB = New ToolStripButton
        印刷選択BT = New ToolStripComboBox
        PreviewB = New ToolStripButton
        ToolStripLabel1 = New ToolStripLabel
        切取B = New ToolStripButton
        コピB = New ToolStripButton
        貼付B = New ToolStripButton
        画面TSL = New ToolStripLabel
        学校TSB = New ToolStripButton
        DBPrintPreviewDialog = New PrintPreviewDialog
        NUD2 = New NumericUpDown
        TXB2 = New TextBox
        学級ﾌｧｲﾙ取込BT = New Button
        学級編成BT = New Button
        新学級ﾌｧｲﾙ作成BT = New Button
        氏名2TB = New TextBox
        TabControl1 = New TabControl
        Tab登録 = New TabPage
        Tab学籍 = New TabPage
        Panel1 = New Panel
        退学年号TB = New TextBox
        転学年号TB = New TextBox
        転入学年号TB = New TextBox
        変更住所CHB = New CheckBox
        担任33TB = New TextBox
        担任22TB = New TextBox
        校長33TB = New TextBox
        担任期間33TB = New TextBox
        担任期間3TB = New TextBox
        校長期間33TB = New TextBox
        校長期間3TB = New TextBox
        担任期間22TB = New TextBox
        担任期間2TB = New TextBox
        担任11TB = New TextBox
        担任期間11TB = New TextBox
        担任期間1TB = New TextBox
        転入学事由TB = New TextBox
        転入学所在地TB = New TextBox
        転入学校TB = New TextBox
        校長22TB = New TextBox
        校長期間2TB = New TextBox
        校長期間22TB = New TextBox
        校長期間11TB = New TextBox
        校長11TB = New TextBox
        校長期間1TB = New TextBox
        坦任３全員BT = New Button
        坦任２全員BT = New Button
        坦任１全員BT = New Button
        転学先学年TB = New TextBox
        転学先学校TB = New TextBox
        転学退学所在地TB = New TextBox
        印刷外枠CHB = New CheckBox
        分校住所2TB = New TextBox
        分校住所1TB = New TextBox
        分校名称TB = New TextBox
        印鑑Lb29 = New Label
        TXB = New TextBox
        印鑑Lb10 = New Label
        印鑑Lb20 = New Label
        先頭者BT = New Button
        印鑑Lb9 = New Label
        転入学月TB = New TextBox
        印鑑Lb19 = New Label
        クラスCB = New ComboBox
        印鑑Lb30 = New Label
        生年TB = New TextBox
        印鑑担上下３年Num = New NumericUpDown
        学年CB = New ComboBox
        印鑑担左右３年Num = New NumericUpDown
        卒業日TB = New TextBox
        印鑑担３年TB = New TextBox
        印刷転退CHB = New CheckBox
        印鑑担３年PB = New PictureBox
        卒業年TB = New TextBox
        印鑑Lb25 = New Label
        印刷３年CHB = New CheckBox
        印鑑Lb26 = New Label
        卒業式年TB = New TextBox
        印鑑担サイズ３年TB = New TextBox
        印刷２年CHB = New CheckBox
        印鑑Lb27 = New Label
        転入学日TB = New TextBox
        印鑑担左右３年TB = New TextBox
        印刷１年CHB = New CheckBox
        印鑑Lb28 = New Label
        生月TB = New TextBox
        印鑑担上下３年TB = New TextBox
        生号全員BT = New Button
        印削担３年BT = New Button
        卒業月TB = New TextBox
        印鑑校上下３年Num = New NumericUpDown
        年度全員BT = New Button
        印鑑校左右３年Num = New NumericUpDown
        卒業年号TB = New TextBox
        印鑑校３年TB = New TextBox
        入学全員BT = New Button
        印鑑校３年PB = New PictureBox
        卒業式年号TB = New TextBox
        印鑑Lb21 = New Label
        卒業全員BT = New Button
        印鑑Lb22 = New Label
        氏名TB = New TextBox
        印鑑校サイズ３年TB = New TextBox
        校長全員BT = New Button
        印鑑Lb23 = New Label
        転学日TB = New TextBox
        印鑑校左右３年TB = New TextBox
        生徒住所1TB = New TextBox
        印鑑Lb24 = New Label
        転学月TB = New TextBox
        印鑑校上下３年TB = New TextBox
        性別CB = New ComboBox
        印削校３年BT = New Button
        入学事由TB_Multi = New TextBox
        印鑑担上下２年Num = New NumericUpDown
        印鑑担左右２年Num = New NumericUpDown
        入学式年TB = New TextBox
        印鑑担２年TB = New TextBox
        退学年TB = New TextBox
        印鑑担２年PB = New PictureBox
        保護者住所2TB = New TextBox
        印鑑Lb15 = New Label
        ふりがなTB = New TextBox
        印鑑Lb16 = New Label
        担任2TB = New TextBox
        印鑑担サイズ２年TB = New TextBox
        担任1TB = New TextBox
        印鑑Lb17 = New Label
        校長1TB = New TextBox
        印鑑担左右２年TB = New TextBox
        入学式月TB = New TextBox
        印鑑Lb18 = New Label
        入学年号TB = New TextBox
        印鑑担上下２年TB = New TextBox
        入学年TB = New TextBox
        印削担２年BT = New Button
        卒業式日TB = New TextBox
        印鑑校上下２年Num = New NumericUpDown
        保護者ふりTB = New TextBox
        印鑑校左右２年Num = New NumericUpDown
        生年号TB = New TextBox
        印鑑校２年TB = New TextBox
        退学日TB = New TextBox
        印鑑校２年PB = New PictureBox
        就職先TB = New TextBox
        印鑑Lb11 = New Label
        校長2TB = New TextBox
        印鑑Lb12 = New Label
        印鑑校サイズ２年TB = New TextBox
        担任3TB = New TextBox
        印鑑Lb13 = New Label
        校長3TB = New TextBox
        印鑑校左右２年TB = New TextBox
        進学住所TB = New TextBox
        印鑑Lb14 = New Label
        進学先TB = New TextBox
        印鑑校上下２年TB = New TextBox
        印削校２年BT = New Button
        転学年TB = New TextBox
        印鑑担上下１年Num = New NumericUpDown
        転学退学事由TB = New TextBox
        印鑑担左右１年Num = New NumericUpDown
        転入学年TB = New TextBox
        印鑑担１年TB = New TextBox
        転入学学年TB = New TextBox
        印鑑担１年PB = New PictureBox
        生日TB = New TextBox
        印鑑Lb5 = New Label
        保護者氏名TB = New TextBox
        印鑑Lb6 = New Label
        卒業式月TB = New TextBox
        印鑑担サイズ１年TB = New TextBox
        略称LB = New Label
        印鑑Lb7 = New Label
        退学月TB = New TextBox
        印鑑担左右１年TB = New TextBox
        学級1TB = New TextBox
        印鑑Lb8 = New Label
        学級2TB = New TextBox
        印鑑担上下１年TB = New TextBox
        学級3TB = New TextBox
        印削担１年BT = New Button
        番号3TB = New TextBox
        印鑑校上下１年Num = New NumericUpDown
        番号2TB = New TextBox
        印鑑校左右１年Num = New NumericUpDown
        番号1TB = New TextBox
        印鑑校１年TB = New TextBox
        入学月TB = New TextBox
        印鑑校１年PB = New PictureBox
        入学日TB = New TextBox
        印鑑Lb1 = New Label
        編入学年TB = New TextBox
        印鑑Lb2 = New Label
        入学式日TB = New TextBox
        印鑑校サイズ１年TB = New TextBox
        LB3 = New Label
        印鑑Lb3 = New Label
        印鑑校左右１年TB = New TextBox
        上下TB = New TextBox
        印鑑Lb4 = New Label
        LB2 = New Label
        印鑑校上下１年TB = New TextBox
        左右TB = New TextBox
        印削校１年BT = New Button
        上下Num = New NumericUpDown
        左右Num = New NumericUpDown
        進学就職事由TB_Multi = New TextBox
        NUD1 = New NumericUpDown
        生徒住所2TB = New TextBox
        生徒郵便TB = New TextBox
        保護者郵便TB = New TextBox
        年度年3TB = New TextBox
        保護者住所1TB = New TextBox
        年度年2TB = New TextBox
        入学前経歴TB_Multi = New TextBox
        年度年1TB = New TextBox
        入学前小学校TB = New TextBox
        年度年号3TB = New TextBox
        学校名称TB = New TextBox
        年度年号2TB = New TextBox
        学校住所1TB = New TextBox
        年度年号1TB = New TextBox
        学校住所2TB = New TextBox
        転退CB = New ComboBox
        LBL1 = New Label
        Tab指導表 = New TabPage
        Panel2 = New Panel
        Panel20 = New Panel
        道徳3TB_Multi = New TextBox
        Panel19 = New Panel
        道徳2TB_Multi = New TextBox
        Panel18 = New Panel
        道徳1TB_Multi = New TextBox
        Panel17 = New Panel
        RBT75 = New RadioButton
        RBT76 = New RadioButton
        Panel16 = New Panel
        RBT73 = New RadioButton
        RBT74 = New RadioButton
        Panel15 = New Panel
        RBT71 = New RadioButton
        RBT72 = New RadioButton
        印刷生徒名CHB = New CheckBox
        Panel7 = New Panel
        RBT37 = New RadioButton
        RBT38 = New RadioButton
        Panel6 = New Panel
        RBT27 = New RadioButton
        RBT28 = New RadioButton
        Panel4 = New Panel
        RBT17 = New RadioButton
        RBT18 = New RadioButton
        特活全員BT = New Button
        総学全員BT = New Button
        特別活動観点3TB_Multi = New TextBox
        特別活動観点2TB_Multi = New TextBox
        特別活動観点1TB_Multi = New TextBox
        印刷外枠2CHB = New CheckBox
        必観106 = New TextBox
        学校行事1TB = New TextBox
        選観329 = New TextBox
        生徒会活動1TB = New TextBox
        選観229 = New TextBox
        選観129 = New TextBox
        選観325 = New TextBox
        学校行事3TB = New TextBox
        生徒会活動3TB = New TextBox
        学級活動3TB = New TextBox
        学校行事2TB = New TextBox
        生徒会活動2TB = New TextBox
        学級活動2TB = New TextBox
        選観225 = New TextBox
        選観125 = New TextBox
        選観321 = New TextBox
        選観221 = New TextBox
        学級活動1TB = New TextBox
        選観121 = New TextBox
        選観317 = New TextBox
        選観217 = New TextBox
        選観117 = New TextBox
        選観313 = New TextBox
        選観213 = New TextBox
        選観113 = New TextBox
        選観309 = New TextBox
        選観209 = New TextBox
        選観109 = New TextBox
        選観304 = New TextBox
        選観204 = New TextBox
        選観104 = New TextBox
        観点3TB_Multi = New TextBox
        観点2TB_Multi = New TextBox
        観点1TB_Multi = New TextBox
        TextBox19 = New TextBox
        TextBox18 = New TextBox
        TextBox17 = New TextBox
        学級表1TB = New TextBox
        学級表2TB = New TextBox
        学級表3TB = New TextBox
        番号表3TB = New TextBox
        番号表2TB = New TextBox
        番号表1TB = New TextBox
        TextBox21 = New TextBox
        TextBox16 = New TextBox
        評価2TB_Multi = New TextBox
        評価1TB_Multi = New TextBox
        学習活動3TB_Multi = New TextBox
        学習活動2TB_Multi = New TextBox
        学習活動1TB_Multi = New TextBox
        必観131 = New TextBox
        必観230 = New TextBox
        選評29 = New TextBox
        必観330 = New TextBox
        必観329 = New TextBox
        選評28 = New TextBox
        必観328 = New TextBox
        必観128 = New TextBox
        選評27 = New TextBox
        必観228 = New TextBox
        選評36 = New TextBox
        必観229 = New TextBox
        選評26 = New TextBox
        必観130 = New TextBox
        選評35 = New TextBox
        必観129 = New TextBox
        選評25 = New TextBox
        必観231 = New TextBox
        選評34 = New TextBox
        必観331 = New TextBox
        選評24 = New TextBox
        必観332 = New TextBox
        選評33 = New TextBox
        必観232 = New TextBox
        選評23 = New TextBox
        必観132 = New TextBox
        選評32 = New TextBox
        必観333 = New TextBox
        選評22 = New TextBox
        必観233 = New TextBox
        選評31 = New TextBox
        必観133 = New TextBox
        選評21 = New TextBox
        必観334 = New TextBox
        必評39 = New TextBox
        必観134 = New TextBox
        必評29 = New TextBox
        必観234 = New TextBox
        必評38 = New TextBox
        必観235 = New TextBox
        必評28 = New TextBox
        必観335 = New TextBox
        必評37 = New TextBox
        必観336 = New TextBox
        必評27 = New TextBox
        必観337 = New TextBox
        必評36 = New TextBox
        必観237 = New TextBox
        必評26 = New TextBox
        必観137 = New TextBox
        必評35 = New TextBox
        必観236 = New TextBox
        必評25 = New TextBox
        必観136 = New TextBox
        必評34 = New TextBox
        必観135 = New TextBox
        必評24 = New TextBox
        必評33 = New TextBox
        必観227 = New TextBox
        必評23 = New TextBox
        必観327 = New TextBox
        必評32 = New TextBox
        必観326 = New TextBox
        必評22 = New TextBox
        必観226 = New TextBox
        必評31 = New TextBox
        必観126 = New TextBox
        必評21 = New TextBox
        必観127 = New TextBox
        評価3TB_Multi = New TextBox
        必観325 = New TextBox
        必観125 = New TextBox
        必観225 = New TextBox
        必観224 = New TextBox
        必観124 = New TextBox
        必観223 = New TextBox
        必観123 = New TextBox
        必観222 = New TextBox
        必観322 = New TextBox
        必観323 = New TextBox
        必観324 = New TextBox
        選観324 = New TextBox
        選観222 = New TextBox
        選観323 = New TextBox
        選観322 = New TextBox
        選観223 = New TextBox
        選観224 = New TextBox
        選観124 = New TextBox
        選観123 = New TextBox
        選観122 = New TextBox
        選観219 = New TextBox
        選観318 = New TextBox
        選観218 = New TextBox
        選観118 = New TextBox
        選観119 = New TextBox
        選観220 = New TextBox
        選観120 = New TextBox
        選観320 = New TextBox
        選観319 = New TextBox
        選観134 = New TextBox
        選観234 = New TextBox
        選観334 = New TextBox
        選観332 = New TextBox
        選観232 = New TextBox
        選観331 = New TextBox
        選観231 = New TextBox
        選観230 = New TextBox
        選観330 = New TextBox
        選観328 = New TextBox
        選観228 = New TextBox
        選観327 = New TextBox
        選観227 = New TextBox
        選観326 = New TextBox
        選観226 = New TextBox
        選観126 = New TextBox
        選観127 = New TextBox
        選観128 = New TextBox
        選観130 = New TextBox
        選観131 = New TextBox
        選観132 = New TextBox
        選観136 = New TextBox
        選観236 = New TextBox
        選観336 = New TextBox
        選観335 = New TextBox
        選観235 = New TextBox
        選観135 = New TextBox
        必観122 = New TextBox
        必観321 = New TextBox
        必観221 = New TextBox
        必観121 = New TextBox
        必観120 = New TextBox
        必観220 = New TextBox
        必観320 = New TextBox
        必観119 = New TextBox
        必観319 = New TextBox
        必観219 = New TextBox
        必観118 = New TextBox
        必観218 = New TextBox
        必観318 = New TextBox
        必観317 = New TextBox
        必観217 = New TextBox
        必観117 = New TextBox
        必観116 = New TextBox
        必観216 = New TextBox
        必観316 = New TextBox
        必観315 = New TextBox
        必観215 = New TextBox
        必観115 = New TextBox
        必観310 = New TextBox
        必観210 = New TextBox
        必観110 = New TextBox
        選観316 = New TextBox
        選観116 = New TextBox
        選観216 = New TextBox
        選観315 = New TextBox
        選観314 = New TextBox
        選観214 = New TextBox
        選観215 = New TextBox
        選観115 = New TextBox
        選観114 = New TextBox
        選観112 = New TextBox
        選観212 = New TextBox
        選観312 = New TextBox
        選観311 = New TextBox
        選観211 = New TextBox
        選観110 = New TextBox
        選観310 = New TextBox
        選観210 = New TextBox
        選観111 = New TextBox
        必観314 = New TextBox
        必観214 = New TextBox
        必観114 = New TextBox
        必観312 = New TextBox
        必観212 = New TextBox
        必観112 = New TextBox
        必観111 = New TextBox
        必観211 = New TextBox
        必観311 = New TextBox
        必観309 = New TextBox
        必観109 = New TextBox
        必観209 = New TextBox
        必観308 = New TextBox
        必観208 = New TextBox
        必観108 = New TextBox
        必観107 = New TextBox
        必観207 = New TextBox
        必観307 = New TextBox
        必観306 = New TextBox
        必観206 = New TextBox
        必観105 = New TextBox
        必観205 = New TextBox
        必観305 = New TextBox
        必観304 = New TextBox
        必観303 = New TextBox
        必観204 = New TextBox
        必観104 = New TextBox
        選観108 = New TextBox
        選観308 = New TextBox
        選観208 = New TextBox
        選観207 = New TextBox
        選観307 = New TextBox
        選観306 = New TextBox
        選観206 = New TextBox
        選観203 = New TextBox
        選観303 = New TextBox
        選観302 = New TextBox
        選観202 = New TextBox
        選観102 = New TextBox
        選観103 = New TextBox
        選観106 = New TextBox
        選観107 = New TextBox
        必観203 = New TextBox
        必観103 = New TextBox
        必観302 = New TextBox
        必観202 = New TextBox
        必観102 = New TextBox
        学校名TB = New TextBox
        氏名3TB = New TextBox
        TextBox20 = New TextBox
        選観301 = New TextBox
        選観201 = New TextBox
        選観101 = New TextBox
        印刷３年表CHB = New CheckBox
        印刷２年表CHB = New CheckBox
        印刷１年表CHB = New CheckBox
        Label23 = New Label
        選観337 = New TextBox
        Label22 = New Label
        選観237 = New TextBox
        上下TB2 = New TextBox
        選観137 = New TextBox
        Label21 = New Label
        選観333 = New TextBox
        左右TB2 = New TextBox
        選観233 = New TextBox
        上下Num2 = New NumericUpDown
        選観133 = New TextBox
        左右Num2 = New NumericUpDown
        必観101 = New TextBox
        選評19 = New TextBox
        選評18 = New TextBox
        選評17 = New TextBox
        選評16 = New TextBox
        選評15 = New TextBox
        選評14 = New TextBox
        選評13 = New TextBox
        選評12 = New TextBox
        選評11 = New TextBox
        必評19 = New TextBox
        必評18 = New TextBox
        必評17 = New TextBox
        必評16 = New TextBox
        必評15 = New TextBox
        必評14 = New TextBox
        必評13 = New TextBox
        必評12 = New TextBox
        必評11 = New TextBox
        Label86 = New Label
        Label87 = New Label
        必観113 = New TextBox
        必観201 = New TextBox
        必観313 = New TextBox
        必観213 = New TextBox
        必観301 = New TextBox
        LBL2 = New Label
        Tab指導裏 = New TabPage
        Panel3 = New Panel
        印刷生徒名2CHB = New CheckBox
        Panel12 = New Panel
        総合31_Multi = New TextBox
        Panel11 = New Panel
        総合21_Multi = New TextBox
        Panel10 = New Panel
        総合11_Multi = New TextBox
        縦型RDB = New RadioButton
        氏名裏TB = New TextBox
        横型RDB = New RadioButton
        授業日数BT = New Button
        印刷外枠3CHB = New CheckBox
        出席日数3TB = New TextBox
        印刷３年裏CHB = New CheckBox
        欠席日数3TB = New TextBox
        印刷２年裏CHB = New CheckBox
        出席べき3TB = New TextBox
        出席停止3TB = New TextBox
        印刷１年裏CHB = New CheckBox
        授業日数3TB = New TextBox
        出席日数2TB = New TextBox
        総合12 = New TextBox
        欠席日数2TB = New TextBox
        出席べき2TB = New TextBox
        出席停止2TB = New TextBox
        授業日数2TB = New TextBox
        出席日数1TB = New TextBox
        欠席日数1TB = New TextBox
        出席べき1TB = New TextBox
        出席停止1TB = New TextBox
        授業日数1TB = New TextBox
        行動30 = New TextBox
        備考3TB = New TextBox
        行動20 = New TextBox
        備考2TB = New TextBox
        行動11 = New TextBox
        備考1TB = New TextBox
        Label27 = New Label
        上下TB3 = New TextBox
        Label26 = New Label
        総合36 = New TextBox
        左右TB3 = New TextBox
        総合26 = New TextBox
        上下Num3 = New NumericUpDown
        総合16 = New TextBox
        左右Num3 = New NumericUpDown
        総合35 = New TextBox
        総合13 = New TextBox
        総合34 = New TextBox
        総合33 = New TextBox
        行動12 = New TextBox
        総合32 = New TextBox
        行動21 = New TextBox
        行動31 = New TextBox
        総合25 = New TextBox
        行動13 = New TextBox
        総合24 = New TextBox
        行動22 = New TextBox
        総合23 = New TextBox
        行動32 = New TextBox
        総合22 = New TextBox
        行動14 = New TextBox
        総合15 = New TextBox
        行動23 = New TextBox
        総合14 = New TextBox
        行動33 = New TextBox
        行動39 = New TextBox
        行動15 = New TextBox
        行動29 = New TextBox
        行動24 = New TextBox
        行動10 = New TextBox
        行動34 = New TextBox
        行動38 = New TextBox
        行動16 = New TextBox
        行動28 = New TextBox
        行動25 = New TextBox
        行動19 = New TextBox
        行動35 = New TextBox
        行動37 = New TextBox
        行動17 = New TextBox
        行動27 = New TextBox
        行動26 = New TextBox
        行動18 = New TextBox
        行動36 = New TextBox
        裏面LB = New Label
        Panel9 = New Panel
        RBT67 = New RadioButton
        RBT68 = New RadioButton
        Label2 = New Label
        RBT610 = New RadioButton
        RBT69 = New RadioButton
        Panel8 = New Panel
        RBT57 = New RadioButton
        RBT58 = New RadioButton
        Label1 = New Label
        RBT510 = New RadioButton
        RBT59 = New RadioButton
        Panel5 = New Panel
        RBT47 = New RadioButton
        RBT48 = New RadioButton
        LB102 = New Label
        RBT410 = New RadioButton
        RBT49 = New RadioButton
        Tab基本データ = New TabPage
        基本G = New DataGridView
        番G = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab1年成績 = New TabPage
        成績1G = New DataGridView
        国1 = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab2年成績 = New TabPage
        成績2G = New DataGridView
        No2 = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab3年成績 = New TabPage
        成績3G = New DataGridView
        No3 = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab選択教科 = New TabPage
        選択教科G = New DataGridView
        DataGridViewTextBoxColumn91 = New DataGridViewTextBoxColumn
        Tab総合学習 = New TabPage
        総合学習G = New DataGridView
        総2 = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab総合 = New TabPage
        総合G = New DataGridView
        Column1 = CType(New DataGridViewTextBoxColumn(), DataGridViewTextBoxColumn)
        Tab取込 = New TabPage
        TBN41 = New TextBox
        TBN45 = New TextBox
        TBN44 = New TextBox
        TBN43 = New TextBox
        TBN42 = New TextBox
        TBN40 = New TextBox
        TBN39 = New TextBox
        TBN38 = New TextBox
        TBN37 = New TextBox
        TBN36 = New TextBox
        TBN35 = New TextBox
        TBN34 = New TextBox
        TBN33 = New TextBox
        TBN32 = New TextBox
        TBN31 = New TextBox
        TBN30 = New TextBox
        TBN29 = New TextBox
        TBN28 = New TextBox
        TBN27 = New TextBox
        TBN26 = New TextBox
        TBN25 = New TextBox
        TBN24 = New TextBox
        TBN23 = New TextBox
        TBN21 = New TextBox
        TBN20 = New TextBox
        TBN22 = New TextBox
        TBN19 = New TextBox
        TBN18 = New TextBox
        TBN17 = New TextBox
        TBN16 = New TextBox
        TBN15 = New TextBox
        TBN14 = New TextBox
        TBN13 = New TextBox
        TBN12 = New TextBox
        TBN11 = New TextBox
        TBN10 = New TextBox
        TBN9 = New TextBox
        TBN8 = New TextBox
        TBN7 = New TextBox
        TBN6 = New TextBox
        TBN5 = New TextBox
        TBN4 = New TextBox
        TBN3 = New TextBox
        TBN2 = New TextBox
        TBN1 = New TextBox
        取込開始BT = New Button
        BT取消45 = New Button
        BT取消44 = New Button
        BT取消43 = New Button
        BT取消42 = New Button
        BT取消41 = New Button
        BT45 = New Button
        BT44 = New Button
        BT43 = New Button
        BT42 = New Button
        BT41 = New Button
        TB一覧クラス45 = New TextBox
        TB一覧クラス44 = New TextBox
        TB一覧クラス43 = New TextBox
        TB一覧クラス42 = New TextBox
        TB一覧クラス41 = New TextBox
        BT取消40 = New Button
        BT取消39 = New Button
        BT取消38 = New Button
        BT取消37 = New Button
        BT取消36 = New Button
        BT取消35 = New Button
        BT取消34 = New Button
        BT取消33 = New Button
        BT取消32 = New Button
        BT取消31 = New Button
        BT40 = New Button
        BT39 = New Button
        BT38 = New Button
        BT37 = New Button
        BT36 = New Button
        BT35 = New Button
        BT34 = New Button
        BT33 = New Button
        BT32 = New Button
        BT31 = New Button
        TB一覧クラス40 = New TextBox
        TB一覧クラス39 = New TextBox
        TB一覧クラス38 = New TextBox
        TB一覧クラス37 = New TextBox
        TB一覧クラス36 = New TextBox
        TB一覧クラス35 = New TextBox
        TB一覧クラス34 = New TextBox
        TB一覧クラス33 = New TextBox
        TB一覧クラス32 = New TextBox
        TB一覧クラス31 = New TextBox
        BT取消30 = New Button
        BT取消29 = New Button
        BT取消28 = New Button
        BT取消27 = New Button
        BT取消26 = New Button
        BT30 = New Button
        BT29 = New Button
        BT28 = New Button
        BT27 = New Button
        BT26 = New Button
        TB一覧クラス30 = New TextBox
        TB一覧クラス29 = New TextBox
        TB一覧クラス28 = New TextBox
        TB一覧クラス27 = New TextBox
        TB一覧クラス26 = New TextBox
        BT取消25 = New Button
        BT取消24 = New Button
        BT取消23 = New Button
        BT取消22 = New Button
        BT取消21 = New Button
        BT取消20 = New Button
        BT取消19 = New Button
        BT取消18 = New Button
        BT取消17 = New Button
        BT取消16 = New Button
        BT25 = New Button
        BT24 = New Button
        BT23 = New Button
        BT22 = New Button
        BT21 = New Button
        BT20 = New Button
        BT19 = New Button
        BT18 = New Button
        BT17 = New Button
        BT16 = New Button
        TB一覧クラス25 = New TextBox
        TB一覧クラス24 = New TextBox
        TB一覧クラス23 = New TextBox
        TB一覧クラス22 = New TextBox
        TB一覧クラス21 = New TextBox
        TB一覧クラス20 = New TextBox
        TB一覧クラス19 = New TextBox
        TB一覧クラス18 = New TextBox
        TB一覧クラス17 = New TextBox
        TB一覧クラス16 = New TextBox
        BT取消15 = New Button
        BT取消14 = New Button
        BT取消13 = New Button
        BT取消12 = New Button
        BT取消11 = New Button
        BT15 = New Button
        BT14 = New Button
        BT13 = New Button
        BT12 = New Button
        BT11 = New Button
        TB一覧クラス15 = New TextBox
        TB一覧クラス14 = New TextBox
        TB一覧クラス13 = New TextBox
        TB一覧クラス12 = New TextBox
        TB一覧クラス11 = New TextBox
        TB該当者 = New TextBox
        LB該当者 = New Label
        TB全人数 = New TextBox
        LB全人数 = New Label
        BT取消10 = New Button
        BT取消9 = New Button
        BT取消8 = New Button
        BT取消7 = New Button
        BT取消6 = New Button
        BT取消5 = New Button
        BT取消4 = New Button
        BT取消3 = New Button
        BT取消2 = New Button
        BT取消1 = New Button
        LB注意 = New Label
        BT10 = New Button
        BT9 = New Button
        BT8 = New Button
        BT7 = New Button
        BT6 = New Button
        BT5 = New Button
        BT4 = New Button
        BT3 = New Button
        BT2 = New Button
        BT1 = New Button
        TB一覧クラス10 = New TextBox
        TB一覧クラス9 = New TextBox
        TB一覧クラス8 = New TextBox
        TB一覧クラス7 = New TextBox
        TB一覧クラス6 = New TextBox
        TB一覧クラス5 = New TextBox
        TB一覧クラス4 = New TextBox
        TB一覧クラス3 = New TextBox
        TB一覧クラス2 = New TextBox
        TB一覧クラス1 = New TextBox
        学級ﾌｧｲﾙ取込Panel = New Panel
        取込中止BT = New Button
        取込実行BT = New Button
        BBTT取消15 = New Button
        BBTT取消14 = New Button
        BBTT取消13 = New Button
        BBTT取消12 = New Button
        BBTT取消11 = New Button
        BBTT15 = New Button
        BBTT14 = New Button
        BBTT13 = New Button
        BBTT12 = New Button
        BBTT11 = New Button
        TTBB一覧クラス15 = New TextBox
        TTBB一覧クラス14 = New TextBox
        TTBB一覧クラス13 = New TextBox
        TTBB一覧クラス12 = New TextBox
        TTBB一覧クラス11 = New TextBox
        BBTT取消10 = New Button
        BBTT取消9 = New Button
        BBTT取消8 = New Button
        BBTT取消7 = New Button
        BBTT取消6 = New Button
        BBTT取消5 = New Button
        BBTT取消4 = New Button
        BBTT取消3 = New Button
        BBTT取消2 = New Button
        BBTT取消1 = New Button
        BBTT10 = New Button
        BBTT9 = New Button
        BBTT8 = New Button
        BBTT7 = New Button
        BBTT6 = New Button
        BBTT5 = New Button
        BBTT4 = New Button
        BBTT3 = New Button
        BBTT2 = New Button
        BBTT1 = New Button
        TTBB一覧クラス10 = New TextBox
        TTBB一覧クラス9 = New TextBox
        TTBB一覧クラス8 = New TextBox
        TTBB一覧クラス7 = New TextBox
        TTBB一覧クラス6 = New TextBox
        TTBB一覧クラス5 = New TextBox
        TTBB一覧クラス4 = New TextBox
        TTBB一覧クラス3 = New TextBox
        TTBB一覧クラス2 = New TextBox
        TTBB一覧クラス1 = New TextBox
        編成Panel = New Panel
        編成中止BT = New Button
        編成実行BT = New Button
        Label3 = New Label
        Panel14 = New Panel
        女男順RDB = New RadioButton
        男女順RDB = New RadioButton
        男女区分なしRDB = New RadioButton
        Panel13 = New Panel
        年編成RDB3 = New RadioButton
        年編成RDB2 = New RadioButton
        年編成RDB1 = New RadioButton
        MenuStrip.SuspendLayout()
        ContextMenuStrip1.SuspendLayout()
        StatusStrip.SuspendLayout()
        ToolStrip.SuspendLayout()
        CType(NUD2, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        Tab学籍.SuspendLayout()
        Panel1.SuspendLayout()
        CType(印鑑担上下３年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担左右３年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担３年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校上下３年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校左右３年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校３年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担上下２年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担左右２年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担２年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校上下２年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校左右２年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校２年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担上下１年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担左右１年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担１年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校上下１年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校左右１年Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校１年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(上下Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(左右Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(NUD1, ComponentModel.ISupportInitialize).BeginInit()
        Tab指導表.SuspendLayout()
        Panel2.SuspendLayout()
        Panel20.SuspendLayout()
        Panel19.SuspendLayout()
        Panel18.SuspendLayout()
        Panel17.SuspendLayout()
        Panel16.SuspendLayout()
        Panel15.SuspendLayout()
        Panel7.SuspendLayout()
        Panel6.SuspendLayout()
        Panel4.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sidou))
        Me.Tab指導裏.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Tab基本データ.SuspendLayout()
        Me.Tab1年成績.SuspendLayout()
        Me.Tab2年成績.SuspendLayout()
        Me.Tab3年成績.SuspendLayout()
        Me.Tab選択教科.SuspendLayout()
        Me.Tab総合学習.SuspendLayout()
        Me.Tab総合.SuspendLayout()
        Me.Tab取込.SuspendLayout()
        Me.学級ﾌｧｲﾙ取込Panel.SuspendLayout()
        Me.編成Panel.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.上下Num2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.左右Num2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.上下Num3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.左右Num3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.基本G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.成績1G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.成績2G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.成績3G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.選択教科G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.総合学習G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.総合G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripTextBox1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(936, 26)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTSMI, Me.OpenTSMI, Me.ToolStripSeparator3, Me.SaveTSMI, Me.SaveAsTSMI, Me.ToolStripSeparator4, Me.PrintTSMI, Me.PreviewTSMI, Me.ToolStripSeparator5, Me.前回使用ファイルTSMI, Me.ToolStripSeparator10, Me.ExitTSMI})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(85, 22)
        Me.FileMenu.Text = "ファイル(&F)"
        '
        'NewTSMI
        '
        Me.NewTSMI.Name = "NewTSMI"
        Me.NewTSMI.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewTSMI.Size = New System.Drawing.Size(220, 22)
        Me.NewTSMI.Text = "新規作成(&N)"
        '
        'OpenTSMI
        '
        Me.OpenTSMI.Name = "OpenTSMI"
        Me.OpenTSMI.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenTSMI.Size = New System.Drawing.Size(220, 22)
        Me.OpenTSMI.Text = "開く(&O)"
        '
        'SaveTSMI
        '
        Me.SaveTSMI.Name = "SaveTSMI"
        Me.SaveTSMI.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveTSMI.Size = New System.Drawing.Size(220, 22)
        Me.SaveTSMI.Text = "上書き保存(&S)"
        '
        'SaveAsTSMI
        '
        Me.SaveAsTSMI.Name = "SaveAsTSMI"
        Me.SaveAsTSMI.Size = New System.Drawing.Size(220, 22)
        Me.SaveAsTSMI.Text = "名前を付けて保存(&A)"
        '
        'PrintTSMI
        '
        Me.PrintTSMI.Name = "PrintTSMI"
        Me.PrintTSMI.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintTSMI.Size = New System.Drawing.Size(220, 22)
        Me.PrintTSMI.Text = "印刷(&P)"
        '
        'PreviewTSMI
        '
        Me.PreviewTSMI.Name = "PreviewTSMI"
        Me.PreviewTSMI.Size = New System.Drawing.Size(220, 22)
        Me.PreviewTSMI.Text = "印刷プレビュー(&V)"
        '
        '前回使用ファイルTSMI
        '
        Me.前回使用ファイルTSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.なしToolStripMenuItem, Me.なしToolStripMenuItem1})
        Me.前回使用ファイルTSMI.Name = "前回使用ファイルTSMI"
        Me.前回使用ファイルTSMI.Size = New System.Drawing.Size(220, 22)
        Me.前回使用ファイルTSMI.Text = "前回使用ファイル"
        '
        'ExitTSMI
        '
        Me.ExitTSMI.Name = "ExitTSMI"
        Me.ExitTSMI.Size = New System.Drawing.Size(220, 22)
        Me.ExitTSMI.Text = "メニューに戻る(&X)"
        '
        'なしToolStripMenuItem
        '
        Me.なしToolStripMenuItem.Name = "なしToolStripMenuItem"
        Me.なしToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.なしToolStripMenuItem.Text = "なし"
        '
        'なしToolStripMenuItem1
        '
        Me.なしToolStripMenuItem1.Name = "なしToolStripMenuItem1"
        Me.なしToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.なしToolStripMenuItem1.Text = "なし"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(217, 6)
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripTextBox1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元戻ToolStripMenuItem, Me.ToolStripSeparator11, Me.切り取りToolStripMenuItem, Me.コピーToolStripMenuItem, Me.貼り付けToolStripMenuItem, Me.ToolStripSeparator12, Me.削除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(144, 126)
        Me.元戻ToolStripMenuItem.Name = "元戻ToolStripMenuItem"
        Me.元戻ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.元戻ToolStripMenuItem.Text = "元に戻す(&U)"
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り(&T)"
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.コピーToolStripMenuItem.Text = "コピー(&C)"
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け(&P)"
        Me.削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        Me.削除ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.削除ToolStripMenuItem.Text = "削除(&D)"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(140, 6)
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(140, 6)
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.DBPrintDocument
        Me.PageSetupDialog1.EnableMetric = True
        Me.PageSetupDialog2.Document = Me.DBPrintDocument2
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.DBPrintDocument
        Me.PrintDialog1.UseEXDialog = True
        Me.PrintDialog2.Document = Me.DBPrintDocument2
        Me.DBPrintPreviewDialog.Document = Me.DBPrintDocument
        Me.DBPrintPreviewDialog.Name = "DBPrintPreviewDialog"
        Me.DBPrintPreviewDialog.Visible = False
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 651)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(936, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(29, 17)
        Me.ToolStripStatusLabel.Text = "状態"
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStrip.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackTSB, Me.NewB, Me.OpenB, Me.SaveB, Me.ToolStripSeparator1, Me.PrintB, Me.印刷選択BT, Me.PreviewB, Me.ToolStripLabel1, Me.切取B, Me.コピB, Me.貼付B, Me.画面TSL, Me.学校TSB})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(936, 27)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BackTSB
        '
        Me.BackTSB.Image = CType(resources.GetObject("BackTSB.Image"), System.Drawing.Image)
        Me.BackTSB.Name = "BackTSB"
        Me.BackTSB.Size = New System.Drawing.Size(67, 24)
        Me.BackTSB.Text = "戻る   "
        '
        'NewB
        '
        Me.NewB.Image = CType(resources.GetObject("NewB.Image"), System.Drawing.Image)
        Me.NewB.Name = "NewB"
        Me.NewB.Size = New System.Drawing.Size(72, 24)
        Me.NewB.Text = "新規作成"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.Name = "OpenB"
        Me.OpenB.Size = New System.Drawing.Size(52, 24)
        Me.OpenB.Text = "開く"
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.Name = "SaveB"
        Me.SaveB.Size = New System.Drawing.Size(94, 24)
        Me.SaveB.Text = "上書き保存　"
        '
        'PrintB
        '
        Me.PrintB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintB.Image = CType(resources.GetObject("PrintB.Image"), System.Drawing.Image)
        Me.PrintB.Name = "PrintB"
        Me.PrintB.Size = New System.Drawing.Size(23, 24)
        Me.PrintB.Text = "印刷　"
        '
        'PreviewB
        '
        Me.PreviewB.Image = CType(resources.GetObject("PreviewB.Image"), System.Drawing.Image)
        Me.PreviewB.Name = "PreviewB"
        Me.PreviewB.Size = New System.Drawing.Size(106, 24)
        Me.PreviewB.Text = "印刷ﾌﾟﾚﾋﾞｭｰ　"
        '
        '切取B
        '
        Me.切取B.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.切取B.Image = CType(resources.GetObject("切取B.Image"), System.Drawing.Image)
        Me.切取B.Name = "切取B"
        Me.切取B.Size = New System.Drawing.Size(23, 24)
        Me.切取B.Text = "切り取り"
        '
        'コピB
        '
        Me.コピB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.コピB.Image = CType(resources.GetObject("コピB.Image"), System.Drawing.Image)
        Me.コピB.Name = "コピB"
        Me.コピB.Size = New System.Drawing.Size(23, 24)
        Me.コピB.Text = "コピー"
        '
        '貼付B
        '
        Me.貼付B.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.貼付B.Image = CType(resources.GetObject("貼付B.Image"), System.Drawing.Image)
        Me.貼付B.Name = "貼付B"
        Me.貼付B.Size = New System.Drawing.Size(23, 24)
        Me.貼付B.Text = "貼り付け"
        '
        '学校TSB
        '
        Me.学校TSB.Image = CType(resources.GetObject("学校TSB.Image"), System.Drawing.Image)
        Me.学校TSB.Name = "学校TSB"
        Me.学校TSB.Size = New System.Drawing.Size(80, 24)
        Me.学校TSB.Text = "学校情報"
        Me.BackTSB.ToolTipText = "メニューに戻る"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        '印刷選択BT
        '
        Me.印刷選択BT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.印刷選択BT.Items.AddRange(New Object() {"表のみ", "表と裏"})
        Me.印刷選択BT.Name = "印刷選択BT"
        Me.印刷選択BT.Size = New System.Drawing.Size(75, 27)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(20, 24)
        Me.ToolStripLabel1.Text = "  "
        '
        '画面TSL
        '
        Me.画面TSL.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.画面TSL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.画面TSL.Image = My.Resources.Resources.黄
        Me.画面TSL.Name = "画面TSL"
        Me.画面TSL.Size = New System.Drawing.Size(16, 24)
        Me.画面TSL.Text = "画面TSL"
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
        Me.TXB2.Location = New System.Drawing.Point(517, 30)
        Me.TXB2.Name = "TXB2"
        Me.TXB2.Size = New System.Drawing.Size(52, 23)
        Me.TXB2.TabIndex = 5025
        Me.TXB2.Visible = False
        '
        '氏名2TB
        '
        Me.氏名2TB.BackColor = System.Drawing.Color.Linen
        Me.氏名2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名2TB.Location = New System.Drawing.Point(570, 30)
        Me.氏名2TB.Name = "氏名2TB"
        Me.氏名2TB.ReadOnly = True
        Me.氏名2TB.Size = New System.Drawing.Size(154, 22)
        Me.氏名2TB.TabIndex = 5087
        Me.氏名2TB.TabStop = False
        Me.氏名2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '学級ﾌｧｲﾙ取込BT
        '
        Me.学級ﾌｧｲﾙ取込BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級ﾌｧｲﾙ取込BT.Location = New System.Drawing.Point(728, 29)
        Me.学級ﾌｧｲﾙ取込BT.Name = "学級ﾌｧｲﾙ取込BT"
        Me.学級ﾌｧｲﾙ取込BT.Size = New System.Drawing.Size(70, 23)
        Me.学級ﾌｧｲﾙ取込BT.TabIndex = 5190
        Me.学級ﾌｧｲﾙ取込BT.Text = "学級ﾌｧｲﾙ取込"
        Me.学級ﾌｧｲﾙ取込BT.UseVisualStyleBackColor = True
        Me.学級ﾌｧｲﾙ取込BT.Visible = False
        '
        '学級編成BT
        '
        Me.学級編成BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.学級編成BT.Location = New System.Drawing.Point(800, 29)
        Me.学級編成BT.Name = "学級編成BT"
        Me.学級編成BT.Size = New System.Drawing.Size(58, 23)
        Me.学級編成BT.TabIndex = 5191
        Me.学級編成BT.Text = "学級編成"
        Me.学級編成BT.UseVisualStyleBackColor = True
        Me.学級編成BT.Visible = False
        '
        '新学級ﾌｧｲﾙ作成BT
        '
        Me.新学級ﾌｧｲﾙ作成BT.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.新学級ﾌｧｲﾙ作成BT.Location = New System.Drawing.Point(860, 29)
        Me.新学級ﾌｧｲﾙ作成BT.Name = "新学級ﾌｧｲﾙ作成BT"
        Me.新学級ﾌｧｲﾙ作成BT.Size = New System.Drawing.Size(76, 23)
        Me.新学級ﾌｧｲﾙ作成BT.TabIndex = 5192
        Me.新学級ﾌｧｲﾙ作成BT.Text = "新学級ﾌｧｲﾙ作成"
        Me.新学級ﾌｧｲﾙ作成BT.UseVisualStyleBackColor = True
        Me.新学級ﾌｧｲﾙ作成BT.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab登録)
        Me.TabControl1.Controls.Add(Me.Tab学籍)
        Me.TabControl1.Controls.Add(Me.Tab指導表)
        Me.TabControl1.Controls.Add(Me.Tab指導裏)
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
        '
        'Tab登録
        '
        Me.Tab登録.Location = New System.Drawing.Point(4, 24)
        Me.Tab登録.Name = "Tab登録"
        Me.Tab登録.Size = New System.Drawing.Size(928, 566)
        Me.Tab登録.TabIndex = 0
        Me.Tab登録.Text = "　登録　"
        Me.Tab登録.UseVisualStyleBackColor = True
        '
        'Tab学籍
        '
        Me.Tab学籍.AutoScroll = True
        Me.Tab学籍.BackColor = System.Drawing.Color.White
        Me.Tab学籍.Controls.Add(Me.Panel1)
        Me.Tab学籍.Location = New System.Drawing.Point(4, 24)
        Me.Tab学籍.Name = "Tab学籍"
        Me.Tab学籍.Size = New System.Drawing.Size(928, 566)
        Me.Tab学籍.TabIndex = 10
        Me.Tab学籍.Text = " 学籍の記録 "
        Me.Tab学籍.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.退学年号TB)
        Me.Panel1.Controls.Add(Me.転学年号TB)
        Me.Panel1.Controls.Add(Me.転入学年号TB)
        Me.Panel1.Controls.Add(Me.変更住所CHB)
        Me.Panel1.Controls.Add(Me.担任33TB)
        Me.Panel1.Controls.Add(Me.担任22TB)
        Me.Panel1.Controls.Add(Me.校長33TB)
        Me.Panel1.Controls.Add(Me.担任期間33TB)
        Me.Panel1.Controls.Add(Me.担任期間3TB)
        Me.Panel1.Controls.Add(Me.校長期間33TB)
        Me.Panel1.Controls.Add(Me.校長期間3TB)
        Me.Panel1.Controls.Add(Me.担任期間22TB)
        Me.Panel1.Controls.Add(Me.担任期間2TB)
        Me.Panel1.Controls.Add(Me.担任11TB)
        Me.Panel1.Controls.Add(Me.担任期間11TB)
        Me.Panel1.Controls.Add(Me.担任期間1TB)
        Me.Panel1.Controls.Add(Me.転入学事由TB)
        Me.Panel1.Controls.Add(Me.転入学所在地TB)
        Me.Panel1.Controls.Add(Me.転入学校TB)
        Me.Panel1.Controls.Add(Me.校長22TB)
        Me.Panel1.Controls.Add(Me.校長期間2TB)
        Me.Panel1.Controls.Add(Me.校長期間22TB)
        Me.Panel1.Controls.Add(Me.校長期間11TB)
        Me.Panel1.Controls.Add(Me.校長11TB)
        Me.Panel1.Controls.Add(Me.校長期間1TB)
        Me.Panel1.Controls.Add(Me.坦任３全員BT)
        Me.Panel1.Controls.Add(Me.坦任２全員BT)
        Me.Panel1.Controls.Add(Me.坦任１全員BT)
        Me.Panel1.Controls.Add(Me.転学先学年TB)
        Me.Panel1.Controls.Add(Me.転学先学校TB)
        Me.Panel1.Controls.Add(Me.転学退学所在地TB)
        Me.Panel1.Controls.Add(Me.印刷外枠CHB)
        Me.Panel1.Controls.Add(Me.分校住所2TB)
        Me.Panel1.Controls.Add(Me.分校住所1TB)
        Me.Panel1.Controls.Add(Me.分校名称TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb29)
        Me.Panel1.Controls.Add(Me.TXB)
        Me.Panel1.Controls.Add(Me.印鑑Lb10)
        Me.Panel1.Controls.Add(Me.印鑑Lb20)
        Me.Panel1.Controls.Add(Me.先頭者BT)
        Me.Panel1.Controls.Add(Me.印鑑Lb9)
        Me.Panel1.Controls.Add(Me.転入学月TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb19)
        Me.Panel1.Controls.Add(Me.クラスCB)
        Me.Panel1.Controls.Add(Me.印鑑Lb30)
        Me.Panel1.Controls.Add(Me.生年TB)
        Me.Panel1.Controls.Add(Me.印鑑担上下３年Num)
        Me.Panel1.Controls.Add(Me.学年CB)
        Me.Panel1.Controls.Add(Me.印鑑担左右３年Num)
        Me.Panel1.Controls.Add(Me.卒業日TB)
        Me.Panel1.Controls.Add(Me.印鑑担３年TB)
        Me.Panel1.Controls.Add(Me.印刷転退CHB)
        Me.Panel1.Controls.Add(Me.印鑑担３年PB)
        Me.Panel1.Controls.Add(Me.卒業年TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb25)
        Me.Panel1.Controls.Add(Me.印刷３年CHB)
        Me.Panel1.Controls.Add(Me.印鑑Lb26)
        Me.Panel1.Controls.Add(Me.卒業式年TB)
        Me.Panel1.Controls.Add(Me.印鑑担サイズ３年TB)
        Me.Panel1.Controls.Add(Me.印刷２年CHB)
        Me.Panel1.Controls.Add(Me.印鑑Lb27)
        Me.Panel1.Controls.Add(Me.転入学日TB)
        Me.Panel1.Controls.Add(Me.印鑑担左右３年TB)
        Me.Panel1.Controls.Add(Me.印刷１年CHB)
        Me.Panel1.Controls.Add(Me.印鑑Lb28)
        Me.Panel1.Controls.Add(Me.生月TB)
        Me.Panel1.Controls.Add(Me.印鑑担上下３年TB)
        Me.Panel1.Controls.Add(Me.生号全員BT)
        Me.Panel1.Controls.Add(Me.印削担３年BT)
        Me.Panel1.Controls.Add(Me.卒業月TB)
        Me.Panel1.Controls.Add(Me.印鑑校上下３年Num)
        Me.Panel1.Controls.Add(Me.年度全員BT)
        Me.Panel1.Controls.Add(Me.印鑑校左右３年Num)
        Me.Panel1.Controls.Add(Me.卒業年号TB)
        Me.Panel1.Controls.Add(Me.印鑑校３年TB)
        Me.Panel1.Controls.Add(Me.入学全員BT)
        Me.Panel1.Controls.Add(Me.印鑑校３年PB)
        Me.Panel1.Controls.Add(Me.卒業式年号TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb21)
        Me.Panel1.Controls.Add(Me.卒業全員BT)
        Me.Panel1.Controls.Add(Me.印鑑Lb22)
        Me.Panel1.Controls.Add(Me.氏名TB)
        Me.Panel1.Controls.Add(Me.印鑑校サイズ３年TB)
        Me.Panel1.Controls.Add(Me.校長全員BT)
        Me.Panel1.Controls.Add(Me.印鑑Lb23)
        Me.Panel1.Controls.Add(Me.転学日TB)
        Me.Panel1.Controls.Add(Me.印鑑校左右３年TB)
        Me.Panel1.Controls.Add(Me.生徒住所1TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb24)
        Me.Panel1.Controls.Add(Me.転学月TB)
        Me.Panel1.Controls.Add(Me.印鑑校上下３年TB)
        Me.Panel1.Controls.Add(Me.性別CB)
        Me.Panel1.Controls.Add(Me.印削校３年BT)
        Me.Panel1.Controls.Add(Me.入学事由TB_Multi)
        Me.Panel1.Controls.Add(Me.印鑑担上下２年Num)
        Me.Panel1.Controls.Add(Me.印鑑担左右２年Num)
        Me.Panel1.Controls.Add(Me.入学式年TB)
        Me.Panel1.Controls.Add(Me.印鑑担２年TB)
        Me.Panel1.Controls.Add(Me.退学年TB)
        Me.Panel1.Controls.Add(Me.印鑑担２年PB)
        Me.Panel1.Controls.Add(Me.保護者住所2TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb15)
        Me.Panel1.Controls.Add(Me.ふりがなTB)
        Me.Panel1.Controls.Add(Me.印鑑Lb16)
        Me.Panel1.Controls.Add(Me.担任2TB)
        Me.Panel1.Controls.Add(Me.印鑑担サイズ２年TB)
        Me.Panel1.Controls.Add(Me.担任1TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb17)
        Me.Panel1.Controls.Add(Me.校長1TB)
        Me.Panel1.Controls.Add(Me.印鑑担左右２年TB)
        Me.Panel1.Controls.Add(Me.入学式月TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb18)
        Me.Panel1.Controls.Add(Me.入学年号TB)
        Me.Panel1.Controls.Add(Me.印鑑担上下２年TB)
        Me.Panel1.Controls.Add(Me.入学年TB)
        Me.Panel1.Controls.Add(Me.印削担２年BT)
        Me.Panel1.Controls.Add(Me.卒業式日TB)
        Me.Panel1.Controls.Add(Me.印鑑校上下２年Num)
        Me.Panel1.Controls.Add(Me.保護者ふりTB)
        Me.Panel1.Controls.Add(Me.印鑑校左右２年Num)
        Me.Panel1.Controls.Add(Me.生年号TB)
        Me.Panel1.Controls.Add(Me.印鑑校２年TB)
        Me.Panel1.Controls.Add(Me.退学日TB)
        Me.Panel1.Controls.Add(Me.印鑑校２年PB)
        Me.Panel1.Controls.Add(Me.就職先TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb11)
        Me.Panel1.Controls.Add(Me.校長2TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb12)
        Me.Panel1.Controls.Add(Me.印鑑校サイズ２年TB)
        Me.Panel1.Controls.Add(Me.担任3TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb13)
        Me.Panel1.Controls.Add(Me.校長3TB)
        Me.Panel1.Controls.Add(Me.印鑑校左右２年TB)
        Me.Panel1.Controls.Add(Me.進学住所TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb14)
        Me.Panel1.Controls.Add(Me.進学先TB)
        Me.Panel1.Controls.Add(Me.印鑑校上下２年TB)
        Me.Panel1.Controls.Add(Me.印削校２年BT)
        Me.Panel1.Controls.Add(Me.転学年TB)
        Me.Panel1.Controls.Add(Me.印鑑担上下１年Num)
        Me.Panel1.Controls.Add(Me.転学退学事由TB)
        Me.Panel1.Controls.Add(Me.印鑑担左右１年Num)
        Me.Panel1.Controls.Add(Me.転入学年TB)
        Me.Panel1.Controls.Add(Me.印鑑担１年TB)
        Me.Panel1.Controls.Add(Me.転入学学年TB)
        Me.Panel1.Controls.Add(Me.印鑑担１年PB)
        Me.Panel1.Controls.Add(Me.生日TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb5)
        Me.Panel1.Controls.Add(Me.保護者氏名TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb6)
        Me.Panel1.Controls.Add(Me.卒業式月TB)
        Me.Panel1.Controls.Add(Me.印鑑担サイズ１年TB)
        Me.Panel1.Controls.Add(Me.略称LB)
        Me.Panel1.Controls.Add(Me.印鑑Lb7)
        Me.Panel1.Controls.Add(Me.退学月TB)
        Me.Panel1.Controls.Add(Me.印鑑担左右１年TB)
        Me.Panel1.Controls.Add(Me.学級1TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb8)
        Me.Panel1.Controls.Add(Me.学級2TB)
        Me.Panel1.Controls.Add(Me.印鑑担上下１年TB)
        Me.Panel1.Controls.Add(Me.学級3TB)
        Me.Panel1.Controls.Add(Me.印削担１年BT)
        Me.Panel1.Controls.Add(Me.番号3TB)
        Me.Panel1.Controls.Add(Me.印鑑校上下１年Num)
        Me.Panel1.Controls.Add(Me.番号2TB)
        Me.Panel1.Controls.Add(Me.印鑑校左右１年Num)
        Me.Panel1.Controls.Add(Me.番号1TB)
        Me.Panel1.Controls.Add(Me.印鑑校１年TB)
        Me.Panel1.Controls.Add(Me.入学月TB)
        Me.Panel1.Controls.Add(Me.印鑑校１年PB)
        Me.Panel1.Controls.Add(Me.入学日TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb1)
        Me.Panel1.Controls.Add(Me.編入学年TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb2)
        Me.Panel1.Controls.Add(Me.入学式日TB)
        Me.Panel1.Controls.Add(Me.印鑑校サイズ１年TB)
        Me.Panel1.Controls.Add(Me.LB3)
        Me.Panel1.Controls.Add(Me.印鑑Lb3)
        Me.Panel1.Controls.Add(Me.印鑑校左右１年TB)
        Me.Panel1.Controls.Add(Me.上下TB)
        Me.Panel1.Controls.Add(Me.印鑑Lb4)
        Me.Panel1.Controls.Add(Me.LB2)
        Me.Panel1.Controls.Add(Me.印鑑校上下１年TB)
        Me.Panel1.Controls.Add(Me.左右TB)
        Me.Panel1.Controls.Add(Me.印削校１年BT)
        Me.Panel1.Controls.Add(Me.上下Num)
        Me.Panel1.Controls.Add(Me.左右Num)
        Me.Panel1.Controls.Add(Me.進学就職事由TB_Multi)
        Me.Panel1.Controls.Add(Me.NUD1)
        Me.Panel1.Controls.Add(Me.生徒住所2TB)
        Me.Panel1.Controls.Add(Me.生徒郵便TB)
        Me.Panel1.Controls.Add(Me.保護者郵便TB)
        Me.Panel1.Controls.Add(Me.年度年3TB)
        Me.Panel1.Controls.Add(Me.保護者住所1TB)
        Me.Panel1.Controls.Add(Me.年度年2TB)
        Me.Panel1.Controls.Add(Me.入学前経歴TB_Multi)
        Me.Panel1.Controls.Add(Me.年度年1TB)
        Me.Panel1.Controls.Add(Me.入学前小学校TB)
        Me.Panel1.Controls.Add(Me.年度年号3TB)
        Me.Panel1.Controls.Add(Me.学校名称TB)
        Me.Panel1.Controls.Add(Me.年度年号2TB)
        Me.Panel1.Controls.Add(Me.学校住所1TB)
        Me.Panel1.Controls.Add(Me.年度年号1TB)
        Me.Panel1.Controls.Add(Me.学校住所2TB)
        Me.Panel1.Controls.Add(Me.転退CB)
        Me.Panel1.Controls.Add(Me.LBL1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(905, 1270)
        Me.Panel1.TabIndex = 0
        '
        '転入学年号TB
        '
        Me.転入学年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転入学年号TB.Location = New System.Drawing.Point(504, 217)
        Me.転入学年号TB.MaxLength = 100
        Me.転入学年号TB.Name = "転入学年号TB"
        Me.転入学年号TB.Size = New System.Drawing.Size(34, 19)
        Me.転入学年号TB.TabIndex = 41
        Me.転入学年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '転入学校TB
        '
        Me.転入学校TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.転入学校TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転入学校TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転入学校TB.Location = New System.Drawing.Point(536, 242)
        Me.転入学校TB.MaxLength = 100
        Me.転入学校TB.Name = "転入学校TB"
        Me.転入学校TB.Size = New System.Drawing.Size(231, 12)
        Me.転入学校TB.TabIndex = 46
        '
        '転入学所在地TB
        '
        Me.転入学所在地TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.転入学所在地TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転入学所在地TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転入学所在地TB.Location = New System.Drawing.Point(536, 256)
        Me.転入学所在地TB.MaxLength = 100
        Me.転入学所在地TB.Name = "転入学所在地TB"
        Me.転入学所在地TB.Size = New System.Drawing.Size(231, 12)
        Me.転入学所在地TB.TabIndex = 47
        '
        '転入学事由TB
        '
        Me.転入学事由TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.転入学事由TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転入学事由TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転入学事由TB.Location = New System.Drawing.Point(536, 270)
        Me.転入学事由TB.MaxLength = 100
        Me.転入学事由TB.Name = "転入学事由TB"
        Me.転入学事由TB.Size = New System.Drawing.Size(231, 12)
        Me.転入学事由TB.TabIndex = 48
        '
        '転学年号TB
        '
        Me.転学年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.転学年号TB.Location = New System.Drawing.Point(563, 289)
        Me.転学年号TB.MaxLength = 100
        Me.転学年号TB.Name = "転学年号TB"
        Me.転学年号TB.Size = New System.Drawing.Size(34, 19)
        Me.転学年号TB.TabIndex = 50
        Me.転学年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '退学年号TB
        '
        Me.退学年号TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.退学年号TB.Location = New System.Drawing.Point(563, 313)
        Me.退学年号TB.MaxLength = 100
        Me.退学年号TB.Name = "退学年号TB"
        Me.退学年号TB.Size = New System.Drawing.Size(34, 19)
        Me.退学年号TB.TabIndex = 54
        Me.退学年号TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間1TB
        '
        Me.担任期間1TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間1TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間1TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間1TB.Location = New System.Drawing.Point(181, 799)
        Me.担任期間1TB.MaxLength = 100
        Me.担任期間1TB.Name = "担任期間1TB"
        Me.担任期間1TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間1TB.TabIndex = 96
        Me.担任期間1TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任11TB
        '
        Me.担任11TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任11TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任11TB.Location = New System.Drawing.Point(181, 815)
        Me.担任11TB.MaxLength = 100
        Me.担任11TB.Name = "担任11TB"
        Me.担任11TB.Size = New System.Drawing.Size(150, 12)
        Me.担任11TB.TabIndex = 97
        Me.担任11TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間11TB
        '
        Me.担任期間11TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間11TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間11TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間11TB.Location = New System.Drawing.Point(181, 831)
        Me.担任期間11TB.MaxLength = 100
        Me.担任期間11TB.Name = "担任期間11TB"
        Me.担任期間11TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間11TB.TabIndex = 98
        Me.担任期間11TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長期間2TB
        '
        Me.校長期間2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長期間2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間2TB.Location = New System.Drawing.Point(386, 726)
        Me.校長期間2TB.MaxLength = 100
        Me.校長期間2TB.Name = "校長期間2TB"
        Me.校長期間2TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間2TB.TabIndex = 99
        Me.校長期間2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長22TB
        '
        Me.校長22TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長22TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長22TB.Location = New System.Drawing.Point(386, 747)
        Me.校長22TB.MaxLength = 100
        Me.校長22TB.Name = "校長22TB"
        Me.校長22TB.Size = New System.Drawing.Size(150, 12)
        Me.校長22TB.TabIndex = 100
        Me.校長22TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長期間22TB
        '
        Me.校長期間22TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長期間22TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間22TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間22TB.Location = New System.Drawing.Point(386, 763)
        Me.校長期間22TB.MaxLength = 100
        Me.校長期間22TB.Name = "校長期間22TB"
        Me.校長期間22TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間22TB.TabIndex = 101
        Me.校長期間22TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間2TB
        '
        Me.担任期間2TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間2TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間2TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間2TB.Location = New System.Drawing.Point(386, 799)
        Me.担任期間2TB.MaxLength = 100
        Me.担任期間2TB.Name = "担任期間2TB"
        Me.担任期間2TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間2TB.TabIndex = 102
        Me.担任期間2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任22TB
        '
        Me.担任22TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任22TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任22TB.Location = New System.Drawing.Point(386, 815)
        Me.担任22TB.MaxLength = 100
        Me.担任22TB.Name = "担任22TB"
        Me.担任22TB.Size = New System.Drawing.Size(150, 12)
        Me.担任22TB.TabIndex = 103
        Me.担任22TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間22TB
        '
        Me.担任期間22TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間22TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間22TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間22TB.Location = New System.Drawing.Point(386, 831)
        Me.担任期間22TB.MaxLength = 100
        Me.担任期間22TB.Name = "担任期間22TB"
        Me.担任期間22TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間22TB.TabIndex = 104
        Me.担任期間22TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長期間3TB
        '
        Me.校長期間3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長期間3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間3TB.Location = New System.Drawing.Point(596, 726)
        Me.校長期間3TB.MaxLength = 100
        Me.校長期間3TB.Name = "校長期間3TB"
        Me.校長期間3TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間3TB.TabIndex = 105
        Me.校長期間3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長33TB
        '
        Me.校長33TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長33TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長33TB.Location = New System.Drawing.Point(596, 747)
        Me.校長33TB.MaxLength = 100
        Me.校長33TB.Name = "校長33TB"
        Me.校長33TB.Size = New System.Drawing.Size(150, 12)
        Me.校長33TB.TabIndex = 106
        Me.校長33TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '校長期間33TB
        '
        Me.校長期間33TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.校長期間33TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.校長期間33TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.校長期間33TB.Location = New System.Drawing.Point(596, 763)
        Me.校長期間33TB.MaxLength = 100
        Me.校長期間33TB.Name = "校長期間33TB"
        Me.校長期間33TB.Size = New System.Drawing.Size(150, 11)
        Me.校長期間33TB.TabIndex = 107
        Me.校長期間33TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間3TB
        '
        Me.担任期間3TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間3TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間3TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間3TB.Location = New System.Drawing.Point(596, 799)
        Me.担任期間3TB.MaxLength = 100
        Me.担任期間3TB.Name = "担任期間3TB"
        Me.担任期間3TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間3TB.TabIndex = 108
        Me.担任期間3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任33TB
        '
        Me.担任33TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任33TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任33TB.Location = New System.Drawing.Point(596, 815)
        Me.担任33TB.MaxLength = 100
        Me.担任33TB.Name = "担任33TB"
        Me.担任33TB.Size = New System.Drawing.Size(150, 12)
        Me.担任33TB.TabIndex = 109
        Me.担任33TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '担任期間33TB
        '
        Me.担任期間33TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.担任期間33TB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.担任期間33TB.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.担任期間33TB.Location = New System.Drawing.Point(596, 831)
        Me.担任期間33TB.MaxLength = 100
        Me.担任期間33TB.Name = "担任期間33TB"
        Me.担任期間33TB.Size = New System.Drawing.Size(150, 11)
        Me.担任期間33TB.TabIndex = 110
        Me.担任期間33TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '変更住所CHB
        '
        Me.変更住所CHB.AutoSize = True
        Me.変更住所CHB.Location = New System.Drawing.Point(390, 290)
        Me.変更住所CHB.Name = "変更住所CHB"
        Me.変更住所CHB.Size = New System.Drawing.Size(72, 16)
        Me.変更住所CHB.TabIndex = 19
        Me.変更住所CHB.Text = "変更住所"
        Me.変更住所CHB.UseVisualStyleBackColor = True
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
