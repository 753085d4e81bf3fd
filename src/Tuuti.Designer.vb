Partial Class Tuuti
    Inherits System.Windows.Forms.Form

    Public WithEvents DBPrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents DBPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents DBSaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents DBPrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 前回使用ファイルTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents なしToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents なしToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 元戻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 削除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BackTSB As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewB As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenB As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveB As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintB As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreviewB As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切取B As System.Windows.Forms.ToolStripButton
    Friend WithEvents コピB As System.Windows.Forms.ToolStripButton
    Friend WithEvents 貼付B As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切貼印刷B As System.Windows.Forms.ToolStripButton
    Friend WithEvents 切貼印刷Preview As System.Windows.Forms.ToolStripButton
    Friend WithEvents 切貼寸法B As System.Windows.Forms.ToolStripButton
    Friend WithEvents 画面TSL As System.Windows.Forms.ToolStripLabel

    'Form overrides dispose to clean up the component list.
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Tuuti))
        DBPrintDocument = New Printing.PrintDocument
        DBPrintDocument2 = New Printing.PrintDocument
        DBPrintPreviewDialog = New PrintPreviewDialog
        DBPrintPreviewDialog2 = New PrintPreviewDialog
        PageSetupDialog1 = New PageSetupDialog
        PageSetupDialog2 = New PageSetupDialog
        PrintDialog1 = New PrintDialog
        PrintDialog2 = New PrintDialog
        DBOpenDialog = New OpenFileDialog
        DBSaveDialog = New SaveFileDialog
        MenuStrip = New MenuStrip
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
        ToolStrip = New ToolStrip
        BackTSB = New ToolStripButton
        NewB = New ToolStripButton
        OpenB = New ToolStripButton
        SaveB = New ToolStripButton
        ToolStripSeparator1 = New ToolStripSeparator
        PrintB = New ToolStripButton
        PreviewB = New ToolStripButton
        ToolStripSeparator2 = New ToolStripSeparator
        切取B = New ToolStripButton
        コピB = New ToolStripButton
        貼付B = New ToolStripButton
        ToolStripSeparator6 = New ToolStripSeparator
        切貼印刷B = New ToolStripButton
        切貼印刷Preview = New ToolStripButton
        切貼寸法B = New ToolStripButton
        画面TSL = New ToolStripLabel
        学校TSB = New ToolStripButton
        ContextMenuStrip1 = New ContextMenuStrip(components)
        元戻ToolStripMenuItem = New ToolStripMenuItem
        ToolStripSeparator11 = New ToolStripSeparator
        切り取りToolStripMenuItem = New ToolStripMenuItem
        コピーToolStripMenuItem = New ToolStripMenuItem
        貼り付けToolStripMenuItem = New ToolStripMenuItem
        ToolStripSeparator12 = New ToolStripSeparator
        削除ToolStripMenuItem = New ToolStripMenuItem
        ToolTip = New ToolTip(components)
        StatusStrip = New StatusStrip
        ToolStripStatusLabel = New ToolStripStatusLabel
        TabControl1 = New TabControl
        Tab登録 = New TabPage
        Tab表紙 = New TabPage
        Tab学習状況 = New TabPage
        Tab出欠活動行動 = New TabPage
        Tab基本データ = New TabPage
        Tab1学期成績 = New TabPage
        Tab2学期成績 = New TabPage
        Tab3学期成績 = New TabPage
        Tab学年 = New TabPage
        Tab出欠 = New TabPage
        Tab総合 = New TabPage
        Panel1 = New Panel
        通知表＿中学名 = New Label
        修了証書＿中学名 = New Label
        略称LB = New Label
        Label7 = New Label
        年度TB = New TextBox
        学校名1TB = New TextBox
        学年1TB = New TextBox
        校長1TB = New TextBox
        校是ｻﾝﾌﾟﾙBT = New Button
        学年2TB = New TextBox
        修了年TB = New TextBox
        修了月TB = New TextBox
        修了日TB = New TextBox
        学校名2TB = New TextBox
        校長2TB = New TextBox
        校是11TB = New TextBox
        校是12TB = New TextBox
        校是21TB = New TextBox
        校是22TB = New TextBox
        校是31TB = New TextBox
        校是32TB = New TextBox
        NUD1 = New NumericUpDown
        Label1 = New Label
        学級1TB = New TextBox
        Label2 = New Label
        番号1TB = New TextBox
        氏名TB = New TextBox
        生徒名2TB = New TextBox
        担任1TB = New TextBox
        担任全員BT = New Button
        生年TB = New TextBox
        生月TB = New TextBox
        生日TB = New TextBox
        クラスCB = New ComboBox
        先頭者BT = New Button
        TXB = New TextBox
        LB5 = New Label
        表紙外枠CHB = New CheckBox
        通知表CHB = New CheckBox
        修了証CHB = New CheckBox
        LB2 = New Label
        上下TB = New TextBox
        上下Num = New NumericUpDown
        LB3 = New Label
        左右TB = New TextBox
        左右Num = New NumericUpDown
        印鑑Lb10 = New Label
        印鑑Lb1 = New Label
        印鑑校長TB = New TextBox
        印鑑Lb2 = New Label
        印鑑校長サイズTB = New TextBox
        印鑑Lb3 = New Label
        印鑑校長左右TB = New TextBox
        印鑑校長左右Num = New NumericUpDown
        印鑑Lb4 = New Label
        印鑑校長上下TB = New TextBox
        印鑑校長上下Num = New NumericUpDown
        印鑑校１年PB = New PictureBox
        印削校長BT = New Button
        印鑑Lb11 = New Label
        校章TB = New TextBox
        印鑑Lb12 = New Label
        校章サイズTB = New TextBox
        印鑑Lb13 = New Label
        校章左右TB = New TextBox
        校章左右Num = New NumericUpDown
        印鑑Lb14 = New Label
        校章上下TB = New TextBox
        校章上下Num = New NumericUpDown
        校章PB = New PictureBox
        校章BT = New Button
        Panel2 = New Panel
        標準観点項目の表示BT = New Button
        観点項目取込BT = New Button
        観点項目保存BT = New Button
        印刷外枠CHB = New CheckBox
        印刷氏名CHB = New CheckBox
        印刷１学期CHB = New CheckBox
        印刷２学期CHB = New CheckBox
        印刷３学期CHB = New CheckBox
        選択CHB = New CheckBox
        Label21 = New Label
        上下TB2 = New TextBox
        上下Num2 = New NumericUpDown
        Label22 = New Label
        左右TB2 = New TextBox
        左右Num2 = New NumericUpDown
        LBL2 = New Label
        Label23 = New Label
        必評11 = New TextBox
        必評21 = New TextBox
        必評31 = New TextBox
        必評41 = New TextBox
        観点1TB = New TextBox
        必観101 = New TextBox
        必観201 = New TextBox
        必観301 = New TextBox
        必観401 = New TextBox
        観点2TB = New TextBox
        必観102 = New TextBox
        必観202 = New TextBox
        必観302 = New TextBox
        必観402 = New TextBox
        観点3TB = New TextBox
        必観103 = New TextBox
        必観203 = New TextBox
        必観303 = New TextBox
        必観403 = New TextBox
        観点4TB = New TextBox
        必観104 = New TextBox
        必観204 = New TextBox
        必観304 = New TextBox
        必観404 = New TextBox
        観点5TB = New TextBox
        必観105 = New TextBox
        必観205 = New TextBox
        必観305 = New TextBox
        必観405 = New TextBox
        必評12 = New TextBox
        必評22 = New TextBox
        必評32 = New TextBox
        必評42 = New TextBox
        観点6TB = New TextBox
        必観106 = New TextBox
        必観206 = New TextBox
        必観306 = New TextBox
        必観406 = New TextBox
        観点7TB = New TextBox
        必観107 = New TextBox
        必観207 = New TextBox
        必観307 = New TextBox
        必観407 = New TextBox
        観点8TB = New TextBox
        必観108 = New TextBox
        必観208 = New TextBox
        必観308 = New TextBox
        必観408 = New TextBox
        観点9TB = New TextBox
        必観109 = New TextBox
        必観209 = New TextBox
        必観309 = New TextBox
        必観409 = New TextBox
        必評13 = New TextBox
        必評23 = New TextBox
        必評33 = New TextBox
        必評43 = New TextBox
        観点10TB = New TextBox
        必観110 = New TextBox
        必観210 = New TextBox
        必観310 = New TextBox
        必観410 = New TextBox
        観点11TB = New TextBox
        必観111 = New TextBox
        必観211 = New TextBox
        必観311 = New TextBox
        必観411 = New TextBox
        観点12TB = New TextBox
        必観112 = New TextBox
        必観212 = New TextBox
        必観312 = New TextBox
        必観412 = New TextBox
        観点13TB = New TextBox
        必観113 = New TextBox
        必観213 = New TextBox
        必観313 = New TextBox
        必観413 = New TextBox
        必評14 = New TextBox
        必評24 = New TextBox
        必評34 = New TextBox
        必評44 = New TextBox
        観点14TB = New TextBox
        必観114 = New TextBox
        必観214 = New TextBox
        必観314 = New TextBox
        必観414 = New TextBox
        観点15TB = New TextBox
        必観115 = New TextBox
        必観215 = New TextBox
        必観315 = New TextBox
        必観415 = New TextBox
        観点16TB = New TextBox
        必観116 = New TextBox
        必観216 = New TextBox
        必観316 = New TextBox
        必観416 = New TextBox
        観点17TB = New TextBox
        必観117 = New TextBox
        必観217 = New TextBox
        必観317 = New TextBox
        必観417 = New TextBox
        必評15 = New TextBox
        必評25 = New TextBox
        必評35 = New TextBox
        必評45 = New TextBox
        観点18TB = New TextBox
        必観118 = New TextBox
        必観218 = New TextBox
        必観318 = New TextBox
        必観418 = New TextBox
        観点19TB = New TextBox
        必観119 = New TextBox
        必観219 = New TextBox
        必観319 = New TextBox
        必観419 = New TextBox
        観点20TB = New TextBox
        必観120 = New TextBox
        必観220 = New TextBox
        必観320 = New TextBox
        必観420 = New TextBox
        観点21TB = New TextBox
        必観121 = New TextBox
        必観221 = New TextBox
        必観321 = New TextBox
        必観421 = New TextBox
        必評16 = New TextBox
        必評26 = New TextBox
        必評36 = New TextBox
        必評46 = New TextBox
        観点22TB = New TextBox
        必観122 = New TextBox
        必観222 = New TextBox
        必観322 = New TextBox
        必観422 = New TextBox
        観点23TB = New TextBox
        必観123 = New TextBox
        必観223 = New TextBox
        必観323 = New TextBox
        必観423 = New TextBox
        観点24TB = New TextBox
        必観124 = New TextBox
        必観224 = New TextBox
        必観324 = New TextBox
        必観424 = New TextBox
        観点25TB = New TextBox
        必観125 = New TextBox
        必観225 = New TextBox
        必観325 = New TextBox
        必観425 = New TextBox
        必評17 = New TextBox
        必評27 = New TextBox
        必評37 = New TextBox
        必評47 = New TextBox
        観点26TB = New TextBox
        必観126 = New TextBox
        必観226 = New TextBox
        必観326 = New TextBox
        必観426 = New TextBox
        観点27TB = New TextBox
        必観127 = New TextBox
        必観227 = New TextBox
        必観327 = New TextBox
        必観427 = New TextBox
        観点28TB = New TextBox
        必観128 = New TextBox
        必観228 = New TextBox
        必観328 = New TextBox
        必観428 = New TextBox
        観点29TB = New TextBox
        必観129 = New TextBox
        必観229 = New TextBox
        必観329 = New TextBox
        必観429 = New TextBox
        必評18 = New TextBox
        必評28 = New TextBox
        必評38 = New TextBox
        必評48 = New TextBox
        観点30TB = New TextBox
        必観130 = New TextBox
        必観230 = New TextBox
        必観330 = New TextBox
        必観430 = New TextBox
        観点31TB = New TextBox
        必観131 = New TextBox
        必観231 = New TextBox
        必観331 = New TextBox
        必観431 = New TextBox
        観点32TB = New TextBox
        必観132 = New TextBox
        必観232 = New TextBox
        必観332 = New TextBox
        必観432 = New TextBox
        観点33TB = New TextBox
        必観133 = New TextBox
        必観233 = New TextBox
        必観333 = New TextBox
        必観433 = New TextBox
        必評19 = New TextBox
        必評29 = New TextBox
        必評39 = New TextBox
        必評49 = New TextBox
        観点34TB = New TextBox
        必観134 = New TextBox
        必観234 = New TextBox
        必観334 = New TextBox
        必観434 = New TextBox
        観点35TB = New TextBox
        必観135 = New TextBox
        必観235 = New TextBox
        必観335 = New TextBox
        必観435 = New TextBox
        観点36TB = New TextBox
        必観136 = New TextBox
        必観236 = New TextBox
        必観336 = New TextBox
        必観436 = New TextBox
        観点37TB = New TextBox
        必観137 = New TextBox
        必観237 = New TextBox
        必観337 = New TextBox
        必観437 = New TextBox
        Panel3 = New Panel
        標準項目の表示BT = New Button
        授業日数全員BT = New Button
        活動項目取込BT = New Button
        活動項目保存BT = New Button
        出欠備考CHB = New CheckBox
        生徒会前CHB = New CheckBox
        生徒会後CHB = New CheckBox
        教科CHB = New CheckBox
        部活動CHB = New CheckBox
        その他CHB = New CheckBox
        Label26 = New Label
        上下TB3 = New TextBox
        上下Num3 = New NumericUpDown
        Label27 = New Label
        左右TB3 = New TextBox
        左右Num3 = New NumericUpDown
        様子1TB = New TextBox
        様子2TB = New TextBox
        様子3TB = New TextBox
        様子4TB = New TextBox
        様子5TB = New TextBox
        様子6TB = New TextBox
        様子7TB = New TextBox
        様子8TB = New TextBox
        様子9TB = New TextBox
        様子10TB = New TextBox
        様子11TB = New TextBox
        様子12TB = New TextBox
        様子13TB = New TextBox
        Label4 = New Label
        TB448 = New TextBox
        TB449 = New TextBox
        TB450 = New TextBox
        Label5 = New Label
        TB451 = New TextBox
        TB452 = New TextBox
        TB453 = New TextBox
        TB454 = New TextBox
        TB455 = New TextBox
        TB456 = New TextBox
        TB457 = New TextBox
        TB458 = New TextBox
        TB459 = New TextBox
        TB460 = New TextBox
        TB461 = New TextBox
        TB462 = New TextBox
        Label6 = New Label
        TB465 = New TextBox
        TB466 = New TextBox
        TB467 = New TextBox
        TB468 = New TextBox
        TB469 = New TextBox
        TB470 = New TextBox
        TB471 = New TextBox
        TB472 = New TextBox
        TB473 = New TextBox
        TB474 = New TextBox
        TB475 = New TextBox
        TB476 = New TextBox
        TB477 = New TextBox
        TB478 = New TextBox
        TB479 = New TextBox
        TB480 = New TextBox
        TB481 = New TextBox
        TB482 = New TextBox
        TB483 = New TextBox
        TB484 = New TextBox
        TB485 = New TextBox
        TB486 = New TextBox
        TB487 = New TextBox
        TB488 = New TextBox
        TB489 = New TextBox
        TB490 = New TextBox
        TB491 = New TextBox
        TB492 = New TextBox
        TB493 = New TextBox
        TB494 = New TextBox
        TB495 = New TextBox
        TB496 = New TextBox
        TB497 = New TextBox
        TB498 = New TextBox
        TB499 = New TextBox
        TB500 = New TextBox
        TB501 = New TextBox
        TB502 = New TextBox
        TB503 = New TextBox
        TB504 = New TextBox
        TB505 = New TextBox
        TB506 = New TextBox
        TB507 = New TextBox
        TB508 = New TextBox
        TB509 = New TextBox
        TB510 = New TextBox
        TB511 = New TextBox
        TB512 = New TextBox
        TB513 = New TextBox
        TB514 = New TextBox
        TB515 = New TextBox
        TB516 = New TextBox
        TB517 = New TextBox
        TB518 = New TextBox
        TB519 = New TextBox
        TB520 = New TextBox
        TB521 = New TextBox
        TB522 = New TextBox
        TB523 = New TextBox
        TB524 = New TextBox
        TB525 = New TextBox
        TB526 = New TextBox
        TB527 = New TextBox
        TB528 = New TextBox
        TB529 = New TextBox
        TB530 = New TextBox
        TB531 = New TextBox
        TB532 = New TextBox
        TB533 = New TextBox
        TB534 = New TextBox
        TB535 = New TextBox
        TB536 = New TextBox
        TB537 = New TextBox
        TB538 = New TextBox
        TB539 = New TextBox
        TB540 = New TextBox
        TB541 = New TextBox
        TB542 = New TextBox
        Label29 = New Label
        TB543 = New TextBox
        Label28 = New Label
        TB545 = New TextBox
        TB546 = New TextBox
        TB547 = New TextBox
        印鑑Lb15 = New Label
        印鑑担TB = New TextBox
        印鑑Lb16 = New Label
        印鑑担サイズTB = New TextBox
        印鑑Lb17 = New Label
        印鑑担左右TB = New TextBox
        印鑑担左右Num = New NumericUpDown
        印鑑Lb18 = New Label
        印鑑担上下TB = New TextBox
        印鑑担上下Num = New NumericUpDown
        印鑑担PB = New PictureBox
        印削担BT = New Button
        基本G = New DataGridView
        成績1G = New DataGridView
        成績2G = New DataGridView
        成績3G = New DataGridView
        学年G = New DataGridView
        出欠G = New DataGridView
        総合G = New DataGridView
        番G = New DataGridViewTextBoxColumn
        国1 = New DataGridViewTextBoxColumn
        No2 = New DataGridViewTextBoxColumn
        No3 = New DataGridViewTextBoxColumn
        DataGridViewTextBoxColumn91 = New DataGridViewTextBoxColumn
        総2 = New DataGridViewTextBoxColumn
        Column1 = New DataGridViewTextBoxColumn
        NUD2 = New NumericUpDown
        学級表1TB = New TextBox
        番号表1TB = New TextBox
        氏名2TB = New TextBox
        TXB2 = New TextBox
        TB3 = New TextBox
        TB4 = New TextBox
        MenuStrip.SuspendLayout()
        ToolStrip.SuspendLayout()
        StatusStrip.SuspendLayout()
        ContextMenuStrip1.SuspendLayout()
        TabControl1.SuspendLayout()
        Tab登録.SuspendLayout()
        Tab表紙.SuspendLayout()
        Tab学習状況.SuspendLayout()
        Tab出欠活動行動.SuspendLayout()
        Tab基本データ.SuspendLayout()
        Tab1学期成績.SuspendLayout()
        Tab2学期成績.SuspendLayout()
        Tab3学期成績.SuspendLayout()
        Tab学年.SuspendLayout()
        Tab出欠.SuspendLayout()
        Tab総合.SuspendLayout()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Panel3.SuspendLayout()
        CType(NUD2, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校長上下Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校長左右Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(上下Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(左右Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(NUD1, ComponentModel.ISupportInitialize).BeginInit()
        CType(校章上下Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(校章左右Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(上下Num2, ComponentModel.ISupportInitialize).BeginInit()
        CType(左右Num2, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担上下Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担左右Num, ComponentModel.ISupportInitialize).BeginInit()
        CType(上下Num3, ComponentModel.ISupportInitialize).BeginInit()
        CType(左右Num3, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑校１年PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(校章PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(印鑑担PB, ComponentModel.ISupportInitialize).BeginInit()
        CType(基本G, ComponentModel.ISupportInitialize).BeginInit()
        CType(成績1G, ComponentModel.ISupportInitialize).BeginInit()
        CType(成績2G, ComponentModel.ISupportInitialize).BeginInit()
        CType(成績3G, ComponentModel.ISupportInitialize).BeginInit()
        CType(学年G, ComponentModel.ISupportInitialize).BeginInit()
        CType(出欠G, ComponentModel.ISupportInitialize).BeginInit()
        CType(総合G, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        DBPrintPreviewDialog.Document = DBPrintDocument
        DBPrintPreviewDialog2.Document = DBPrintDocument2
        PageSetupDialog1.Document = DBPrintDocument
        PageSetupDialog1.EnableMetric = True
        PageSetupDialog2.Document = DBPrintDocument2
        PageSetupDialog2.EnableMetric = True
        PrintDialog1.AllowCurrentPage = True
        PrintDialog1.AllowSomePages = True
        PrintDialog1.Document = DBPrintDocument
        PrintDialog1.UseEXDialog = True
        PrintDialog2.AllowCurrentPage = True
        PrintDialog2.AllowSomePages = True
        PrintDialog2.Document = DBPrintDocument2
        PrintDialog2.UseEXDialog = True
        MenuStrip.Items.AddRange(New ToolStripItem() {FileMenu, ToolStripTextBox1})
        MenuStrip.Location = New Point(0, 0)
        MenuStrip.Name = "MenuStrip"
        MenuStrip.Size = New Size(936, 26)
        MenuStrip.TabIndex = 0
        FileMenu.DropDownItems.AddRange(New ToolStripItem() {NewTSMI, OpenTSMI, ToolStripSeparator3, SaveTSMI, SaveAsTSMI, ToolStripSeparator4, PrintTSMI, PreviewTSMI, ToolStripSeparator5, ExitTSMI, ToolStripSeparator10, 前回使用ファイルTSMI})
        FileMenu.Name = "FileMenu"
        FileMenu.Text = "ファイル(&F)"
        NewTSMI.Name = "NewTSMI"
        NewTSMI.Text = "新規作成(&N)"
        OpenTSMI.Name = "OpenTSMI"
        OpenTSMI.Text = "開く(&O)..."
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        SaveTSMI.Name = "SaveTSMI"
        SaveTSMI.Text = "上書き保存(&S)"
        SaveAsTSMI.Name = "SaveAsTSMI"
        SaveAsTSMI.Text = "名前を付けて保存(&A)..."
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        PrintTSMI.Name = "PrintTSMI"
        PrintTSMI.Text = "印刷(&P)..."
        PreviewTSMI.Name = "PreviewTSMI"
        PreviewTSMI.Text = "印刷プレビュー(&V)"
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ExitTSMI.Name = "ExitTSMI"
        ExitTSMI.Text = "メニューに戻る(&X)"
        ToolStripSeparator10.Name = "ToolStripSeparator10"
        前回使用ファイルTSMI.DropDownItems.AddRange(New ToolStripItem() {なしToolStripMenuItem, なしToolStripMenuItem1})
        前回使用ファイルTSMI.Name = "前回使用ファイルTSMI"
        前回使用ファイルTSMI.Text = "前回使用ファイル"
        なしToolStripMenuItem.Name = "なしToolStripMenuItem"
        なしToolStripMenuItem.Text = "なし"
        なしToolStripMenuItem1.Name = "なしToolStripMenuItem1"
        なしToolStripMenuItem1.Text = "なし"
        ToolStripTextBox1.Name = "ToolStripTextBox1"
        ToolStripTextBox1.Size = New Size(100, 22)
        ToolStrip.Items.AddRange(New ToolStripItem() {BackTSB, NewB, OpenB, SaveB, ToolStripSeparator1, PrintB, PreviewB, ToolStripSeparator2, 切取B, コピB, 貼付B, ToolStripSeparator6, 切貼印刷B, 切貼印刷Preview, 切貼寸法B, 画面TSL, 学校TSB})
        ToolStrip.Location = New Point(0, 26)
        ToolStrip.Name = "ToolStrip"
        ToolStrip.Size = New Size(936, 27)
        ToolStrip.TabIndex = 1
        BackTSB.Image = CType(resources.GetObject("BackTSB.Image"), Image)
        BackTSB.Name = "BackTSB"
        BackTSB.Text = "戻る"
        NewB.Image = CType(resources.GetObject("NewB.Image"), Image)
        NewB.Name = "NewB"
        NewB.Text = "新規作成"
        OpenB.Image = CType(resources.GetObject("OpenB.Image"), Image)
        OpenB.Name = "OpenB"
        OpenB.Text = "開く"
        SaveB.Image = CType(resources.GetObject("SaveB.Image"), Image)
        SaveB.Name = "SaveB"
        SaveB.Text = "上書き保存"
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        PrintB.Image = CType(resources.GetObject("PrintB.Image"), Image)
        PrintB.Name = "PrintB"
        PrintB.Text = "印刷"
        PreviewB.Image = CType(resources.GetObject("PreviewB.Image"), Image)
        PreviewB.Name = "PreviewB"
        PreviewB.Text = "印刷ﾌﾟﾚﾋﾞｭｰ"
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        切取B.Image = CType(resources.GetObject("切取B.Image"), Image)
        切取B.Name = "切取B"
        切取B.Text = "切り取り"
        切取B.DisplayStyle = ToolStripItemDisplayStyle.Image
        コピB.Image = CType(resources.GetObject("コピB.Image"), Image)
        コピB.Name = "コピB"
        コピB.Text = "コピー"
        コピB.DisplayStyle = ToolStripItemDisplayStyle.Image
        貼付B.Image = CType(resources.GetObject("貼付B.Image"), Image)
        貼付B.Name = "貼付B"
        貼付B.Text = "貼り付け"
        貼付B.DisplayStyle = ToolStripItemDisplayStyle.Image
        ToolStripSeparator6.Name = "ToolStripSeparator6"
        切貼印刷B.Image = CType(resources.GetObject("切貼印刷B.Image"), Image)
        切貼印刷B.Name = "切貼印刷B"
        切貼印刷B.Text = "切貼印刷"
        切貼印刷Preview.Image = CType(resources.GetObject("切貼印刷Preview.Image"), Image)
        切貼印刷Preview.Name = "切貼印刷Preview"
        切貼印刷Preview.Text = "切貼ﾌﾟﾚﾋﾞｭｰ"
        切貼寸法B.Image = CType(resources.GetObject("切貼寸法B.Image"), Image)
        切貼寸法B.Name = "切貼寸法B"
        切貼寸法B.Text = "切貼寸法"
        画面TSL.Name = "画面TSL"
        画面TSL.Text = "画面TSL"
        画面TSL.Alignment = ToolStripItemAlignment.Right
        画面TSL.DisplayStyle = ToolStripItemDisplayStyle.Image
        画面TSL.Image = My.Resources.Resources.黄
        学校TSB.Image = CType(resources.GetObject("学校TSB.Image"), Image)
        学校TSB.Name = "学校TSB"
        学校TSB.Text = "学校"
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {元戻ToolStripMenuItem, ToolStripSeparator11, 切り取りToolStripMenuItem, コピーToolStripMenuItem, 貼り付けToolStripMenuItem, ToolStripSeparator12, 削除ToolStripMenuItem})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        元戻ToolStripMenuItem.Name = "元戻ToolStripMenuItem"
        元戻ToolStripMenuItem.Text = "元に戻す(&U)"
        ToolStripSeparator11.Name = "ToolStripSeparator11"
        切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        切り取りToolStripMenuItem.Text = "切り取り(&T)"
        コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        コピーToolStripMenuItem.Text = "コピー(&C)"
        貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        貼り付けToolStripMenuItem.Text = "貼り付け(&P)"
        ToolStripSeparator12.Name = "ToolStripSeparator12"
        削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        削除ToolStripMenuItem.Text = "削除(&D)"
        StatusStrip.Items.AddRange(New ToolStripItem() {ToolStripStatusLabel})
        StatusStrip.Location = New Point(0, 651)
        StatusStrip.Name = "StatusStrip"
        StatusStrip.Size = New Size(936, 22)
        StatusStrip.TabIndex = 3
        ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        ToolStripStatusLabel.Text = "準備完了"
        TabControl1.Controls.Add(Tab登録)
        TabControl1.Controls.Add(Tab表紙)
        TabControl1.Controls.Add(Tab学習状況)
        TabControl1.Controls.Add(Tab出欠活動行動)
        TabControl1.Controls.Add(Tab基本データ)
        TabControl1.Controls.Add(Tab1学期成績)
        TabControl1.Controls.Add(Tab2学期成績)
        TabControl1.Controls.Add(Tab3学期成績)
        TabControl1.Controls.Add(Tab学年)
        TabControl1.Controls.Add(Tab出欠)
        TabControl1.Controls.Add(Tab総合)
        TabControl1.Anchor = CType(AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right, AnchorStyles)
        TabControl1.Location = New Point(0, 54)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 1
        TabControl1.Size = New Size(936, 596)
        TabControl1.TabIndex = 2
        Tab登録.Location = New Point(4, 22)
        Tab登録.Name = "Tab登録"
        Tab登録.Text = "登録"
        Tab登録.Size = New Size(928, 570)
        Tab登録.TabIndex = 0
        Tab登録.UseVisualStyleBackColor = True
        Tab表紙.Controls.Add(Panel1)
        Tab表紙.Location = New Point(4, 22)
        Tab表紙.Name = "Tab表紙"
        Tab表紙.Text = "表紙"
        Tab表紙.Size = New Size(928, 570)
        Tab表紙.TabIndex = 1
        Tab表紙.UseVisualStyleBackColor = True
        Tab学習状況.Controls.Add(Panel2)
        Tab学習状況.Location = New Point(4, 22)
        Tab学習状況.Name = "Tab学習状況"
        Tab学習状況.Text = "学習状況"
        Tab学習状況.Size = New Size(928, 570)
        Tab学習状況.TabIndex = 2
        Tab学習状況.UseVisualStyleBackColor = True
        Tab出欠活動行動.Controls.Add(Panel3)
        Tab出欠活動行動.Location = New Point(4, 22)
        Tab出欠活動行動.Name = "Tab出欠活動行動"
        Tab出欠活動行動.Text = "出欠・活動・行動"
        Tab出欠活動行動.Size = New Size(928, 570)
        Tab出欠活動行動.TabIndex = 3
        Tab出欠活動行動.UseVisualStyleBackColor = True
        Tab基本データ.Controls.Add(基本G)
        Tab基本データ.Location = New Point(4, 22)
        Tab基本データ.Name = "Tab基本データ"
        Tab基本データ.Text = "基本データ"
        Tab基本データ.Size = New Size(928, 570)
        Tab基本データ.TabIndex = 4
        Tab基本データ.UseVisualStyleBackColor = True
        Tab1学期成績.Controls.Add(成績1G)
        Tab1学期成績.Location = New Point(4, 22)
        Tab1学期成績.Name = "Tab1学期成績"
        Tab1学期成績.Text = "１学期成績"
        Tab1学期成績.Size = New Size(928, 570)
        Tab1学期成績.TabIndex = 5
        Tab1学期成績.UseVisualStyleBackColor = True
        Tab2学期成績.Controls.Add(成績2G)
        Tab2学期成績.Location = New Point(4, 22)
        Tab2学期成績.Name = "Tab2学期成績"
        Tab2学期成績.Text = "２学期成績"
        Tab2学期成績.Size = New Size(928, 570)
        Tab2学期成績.TabIndex = 6
        Tab2学期成績.UseVisualStyleBackColor = True
        Tab3学期成績.Controls.Add(成績3G)
        Tab3学期成績.Location = New Point(4, 22)
        Tab3学期成績.Name = "Tab3学期成績"
        Tab3学期成績.Text = "３学期成績"
        Tab3学期成績.Size = New Size(928, 570)
        Tab3学期成績.TabIndex = 7
        Tab3学期成績.UseVisualStyleBackColor = True
        Tab学年.Controls.Add(学年G)
        Tab学年.Location = New Point(4, 22)
        Tab学年.Name = "Tab学年"
        Tab学年.Text = "学年"
        Tab学年.Size = New Size(928, 570)
        Tab学年.TabIndex = 8
        Tab学年.UseVisualStyleBackColor = True
        Tab出欠.Controls.Add(出欠G)
        Tab出欠.Location = New Point(4, 22)
        Tab出欠.Name = "Tab出欠"
        Tab出欠.Text = "出欠"
        Tab出欠.Size = New Size(928, 570)
        Tab出欠.TabIndex = 9
        Tab出欠.UseVisualStyleBackColor = True
        Tab総合.Controls.Add(総合G)
        Tab総合.Location = New Point(4, 22)
        Tab総合.Name = "Tab総合"
        Tab総合.Text = "総合"
        Tab総合.Size = New Size(928, 570)
        Tab総合.TabIndex = 10
        Tab総合.UseVisualStyleBackColor = True
        Panel1.AutoScroll = True
        Panel1.Controls.Add(通知表＿中学名)
        Panel1.Controls.Add(修了証書＿中学名)
        Panel1.Controls.Add(略称LB)
        Panel1.Controls.Add(Label7)
        Panel1.Controls.Add(年度TB)
        Panel1.Controls.Add(学校名1TB)
        Panel1.Controls.Add(学年1TB)
        Panel1.Controls.Add(校長1TB)
        Panel1.Controls.Add(校是ｻﾝﾌﾟﾙBT)
        Panel1.Controls.Add(学年2TB)
        Panel1.Controls.Add(修了年TB)
        Panel1.Controls.Add(修了月TB)
        Panel1.Controls.Add(修了日TB)
        Panel1.Controls.Add(学校名2TB)
        Panel1.Controls.Add(校長2TB)
        Panel1.Controls.Add(校是11TB)
        Panel1.Controls.Add(校是12TB)
        Panel1.Controls.Add(校是21TB)
        Panel1.Controls.Add(校是22TB)
        Panel1.Controls.Add(校是31TB)
        Panel1.Controls.Add(校是32TB)
        Panel1.Controls.Add(NUD1)
        Panel1.Controls.Add(Label1)
        Panel1.Controls.Add(学級1TB)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(番号1TB)
        Panel1.Controls.Add(氏名TB)
        Panel1.Controls.Add(生徒名2TB)
        Panel1.Controls.Add(担任1TB)
        Panel1.Controls.Add(担任全員BT)
        Panel1.Controls.Add(生年TB)
        Panel1.Controls.Add(生月TB)
        Panel1.Controls.Add(生日TB)
        Panel1.Controls.Add(クラスCB)
        Panel1.Controls.Add(先頭者BT)
        Panel1.Controls.Add(TXB)
        Panel1.Controls.Add(LB5)
        Panel1.Controls.Add(表紙外枠CHB)
        Panel1.Controls.Add(通知表CHB)
        Panel1.Controls.Add(修了証CHB)
        Panel1.Controls.Add(LB2)
        Panel1.Controls.Add(上下TB)
        Panel1.Controls.Add(上下Num)
        Panel1.Controls.Add(LB3)
        Panel1.Controls.Add(左右TB)
        Panel1.Controls.Add(左右Num)
        Panel1.Controls.Add(印鑑Lb10)
        Panel1.Controls.Add(印鑑Lb1)
        Panel1.Controls.Add(印鑑校長TB)
        Panel1.Controls.Add(印鑑Lb2)
        Panel1.Controls.Add(印鑑校長サイズTB)
        Panel1.Controls.Add(印鑑Lb3)
        Panel1.Controls.Add(印鑑校長左右TB)
        Panel1.Controls.Add(印鑑校長左右Num)
        Panel1.Controls.Add(印鑑Lb4)
        Panel1.Controls.Add(印鑑校長上下TB)
        Panel1.Controls.Add(印鑑校長上下Num)
        Panel1.Controls.Add(印鑑校１年PB)
        Panel1.Controls.Add(印削校長BT)
        Panel1.Controls.Add(印鑑Lb11)
        Panel1.Controls.Add(校章TB)
        Panel1.Controls.Add(印鑑Lb12)
        Panel1.Controls.Add(校章サイズTB)
        Panel1.Controls.Add(印鑑Lb13)
        Panel1.Controls.Add(校章左右TB)
        Panel1.Controls.Add(校章左右Num)
        Panel1.Controls.Add(印鑑Lb14)
        Panel1.Controls.Add(校章上下TB)
        Panel1.Controls.Add(校章上下Num)
        Panel1.Controls.Add(校章PB)
        Panel1.Controls.Add(校章BT)
        Panel1.Dock = DockStyle.Fill
        Panel1.Name = "Panel1"
        Panel1.TabIndex = 0
        通知表＿中学名.Location = New Point(10, 8)
        通知表＿中学名.Name = "通知表＿中学名"
        通知表＿中学名.Size = New Size(260, 16)
        通知表＿中学名.TabIndex = 0
        通知表＿中学名.Text = "○○市立○○中学校"
        通知表＿中学名.TextAlign = ContentAlignment.MiddleLeft
        修了証書＿中学名.Location = New Point(276, 8)
        修了証書＿中学名.Name = "修了証書＿中学名"
        修了証書＿中学名.Size = New Size(300, 16)
        修了証書＿中学名.TabIndex = 1
        修了証書＿中学名.Text = "○○市立○○中学校長"
        修了証書＿中学名.TextAlign = ContentAlignment.MiddleLeft
        略称LB.Location = New Point(582, 8)
        略称LB.Name = "略称LB"
        略称LB.Size = New Size(60, 16)
        略称LB.TabIndex = 2
        略称LB.Text = ""
        略称LB.TextAlign = ContentAlignment.MiddleLeft
        Label7.Location = New Point(648, 8)
        Label7.Name = "Label7"
        Label7.Size = New Size(200, 16)
        Label7.TabIndex = 3
        Label7.Text = "年度・学校名・学年・校長"
        Label7.TextAlign = ContentAlignment.MiddleLeft
        年度TB.Location = New Point(10, 32)
        年度TB.Name = "年度TB"
        年度TB.Size = New Size(50, 19)
        年度TB.TabIndex = 4
        学校名1TB.Location = New Point(66, 32)
        学校名1TB.Name = "学校名1TB"
        学校名1TB.Size = New Size(220, 19)
        学校名1TB.TabIndex = 5
        学校名1TB.ReadOnly = True
        学校名1TB.BackColor = Color.LightGray
        学年1TB.Location = New Point(292, 32)
        学年1TB.Name = "学年1TB"
        学年1TB.Size = New Size(30, 19)
        学年1TB.TabIndex = 6
        校長1TB.Location = New Point(328, 32)
        校長1TB.Name = "校長1TB"
        校長1TB.Size = New Size(140, 19)
        校長1TB.TabIndex = 7
        校是ｻﾝﾌﾟﾙBT.Location = New Point(474, 32)
        校是ｻﾝﾌﾟﾙBT.Name = "校是ｻﾝﾌﾟﾙBT"
        校是ｻﾝﾌﾟﾙBT.Size = New Size(80, 23)
        校是ｻﾝﾌﾟﾙBT.TabIndex = 8
        校是ｻﾝﾌﾟﾙBT.Text = "校是見本"
        校是ｻﾝﾌﾟﾙBT.UseVisualStyleBackColor = True
        学年2TB.Location = New Point(10, 56)
        学年2TB.Name = "学年2TB"
        学年2TB.Size = New Size(30, 19)
        学年2TB.TabIndex = 9
        修了年TB.Location = New Point(46, 56)
        修了年TB.Name = "修了年TB"
        修了年TB.Size = New Size(40, 19)
        修了年TB.TabIndex = 10
        修了月TB.Location = New Point(92, 56)
        修了月TB.Name = "修了月TB"
        修了月TB.Size = New Size(30, 19)
        修了月TB.TabIndex = 11
        修了日TB.Location = New Point(128, 56)
        修了日TB.Name = "修了日TB"
        修了日TB.Size = New Size(30, 19)
        修了日TB.TabIndex = 12
        学校名2TB.Location = New Point(164, 56)
        学校名2TB.Name = "学校名2TB"
        学校名2TB.Size = New Size(220, 19)
        学校名2TB.TabIndex = 13
        学校名2TB.ReadOnly = True
        学校名2TB.BackColor = Color.LightGray
        校長2TB.Location = New Point(390, 56)
        校長2TB.Name = "校長2TB"
        校長2TB.Size = New Size(140, 19)
        校長2TB.TabIndex = 14
        校是11TB.Location = New Point(10, 80)
        校是11TB.Name = "校是11TB"
        校是11TB.Size = New Size(200, 19)
        校是11TB.TabIndex = 15
        校是12TB.Location = New Point(216, 80)
        校是12TB.Name = "校是12TB"
        校是12TB.Size = New Size(200, 19)
        校是12TB.TabIndex = 16
        校是21TB.Location = New Point(422, 80)
        校是21TB.Name = "校是21TB"
        校是21TB.Size = New Size(200, 19)
        校是21TB.TabIndex = 17
        校是22TB.Location = New Point(628, 80)
        校是22TB.Name = "校是22TB"
        校是22TB.Size = New Size(200, 19)
        校是22TB.TabIndex = 18
        校是31TB.Location = New Point(10, 104)
        校是31TB.Name = "校是31TB"
        校是31TB.Size = New Size(200, 19)
        校是31TB.TabIndex = 19
        校是32TB.Location = New Point(216, 104)
        校是32TB.Name = "校是32TB"
        校是32TB.Size = New Size(200, 19)
        校是32TB.TabIndex = 20
        NUD1.Location = New Point(10, 136)
        NUD1.Name = "NUD1"
        NUD1.Size = New Size(60, 19)
        NUD1.TabIndex = 21
        NUD1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NUD1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Label1.Location = New Point(76, 136)
        Label1.Name = "Label1"
        Label1.Size = New Size(20, 16)
        Label1.TabIndex = 22
        Label1.Text = "組"
        Label1.TextAlign = ContentAlignment.MiddleLeft
        学級1TB.Location = New Point(102, 136)
        学級1TB.Name = "学級1TB"
        学級1TB.Size = New Size(30, 19)
        学級1TB.TabIndex = 23
        Label2.Location = New Point(138, 136)
        Label2.Name = "Label2"
        Label2.Size = New Size(20, 16)
        Label2.TabIndex = 24
        Label2.Text = "番"
        Label2.TextAlign = ContentAlignment.MiddleLeft
        番号1TB.Location = New Point(164, 136)
        番号1TB.Name = "番号1TB"
        番号1TB.Size = New Size(30, 19)
        番号1TB.TabIndex = 25
        氏名TB.Location = New Point(200, 136)
        氏名TB.Name = "氏名TB"
        氏名TB.Size = New Size(150, 19)
        氏名TB.TabIndex = 26
        生徒名2TB.Location = New Point(356, 136)
        生徒名2TB.Name = "生徒名2TB"
        生徒名2TB.Size = New Size(100, 19)
        生徒名2TB.TabIndex = 27
        担任1TB.Location = New Point(462, 136)
        担任1TB.Name = "担任1TB"
        担任1TB.Size = New Size(130, 19)
        担任1TB.TabIndex = 28
        担任全員BT.Location = New Point(598, 136)
        担任全員BT.Name = "担任全員BT"
        担任全員BT.Size = New Size(70, 23)
        担任全員BT.TabIndex = 29
        担任全員BT.Text = "担任全員"
        担任全員BT.UseVisualStyleBackColor = True
        生年TB.Location = New Point(674, 136)
        生年TB.Name = "生年TB"
        生年TB.Size = New Size(36, 19)
        生年TB.TabIndex = 30
        生月TB.Location = New Point(716, 136)
        生月TB.Name = "生月TB"
        生月TB.Size = New Size(28, 19)
        生月TB.TabIndex = 31
        生日TB.Location = New Point(750, 136)
        生日TB.Name = "生日TB"
        生日TB.Size = New Size(28, 19)
        生日TB.TabIndex = 32
        クラスCB.Location = New Point(10, 164)
        クラスCB.Name = "クラスCB"
        クラスCB.Size = New Size(50, 20)
        クラスCB.TabIndex = 33
        先頭者BT.Location = New Point(66, 164)
        先頭者BT.Name = "先頭者BT"
        先頭者BT.Size = New Size(80, 23)
        先頭者BT.TabIndex = 34
        先頭者BT.Text = "先頭者へ"
        先頭者BT.UseVisualStyleBackColor = True
        TXB.Location = New Point(152, 164)
        TXB.Name = "TXB"
        TXB.Size = New Size(60, 19)
        TXB.TabIndex = 35
        LB5.Location = New Point(218, 164)
        LB5.Name = "LB5"
        LB5.Size = New Size(300, 16)
        LB5.TabIndex = 36
        LB5.Text = ""
        LB5.TextAlign = ContentAlignment.MiddleLeft
        表紙外枠CHB.Location = New Point(10, 196)
        表紙外枠CHB.Name = "表紙外枠CHB"
        表紙外枠CHB.Size = New Size(100, 18)
        表紙外枠CHB.TabIndex = 37
        表紙外枠CHB.Text = "外枠印刷"
        表紙外枠CHB.UseVisualStyleBackColor = True
        通知表CHB.Location = New Point(116, 196)
        通知表CHB.Name = "通知表CHB"
        通知表CHB.Size = New Size(100, 18)
        通知表CHB.TabIndex = 38
        通知表CHB.Text = "通知表印刷"
        通知表CHB.UseVisualStyleBackColor = True
        修了証CHB.Location = New Point(222, 196)
        修了証CHB.Name = "修了証CHB"
        修了証CHB.Size = New Size(100, 18)
        修了証CHB.TabIndex = 39
        修了証CHB.Text = "修了証印刷"
        修了証CHB.UseVisualStyleBackColor = True
        LB2.Location = New Point(328, 196)
        LB2.Name = "LB2"
        LB2.Size = New Size(80, 16)
        LB2.TabIndex = 40
        LB2.Text = "上(+)下(-)mm"
        LB2.TextAlign = ContentAlignment.MiddleLeft
        上下TB.Location = New Point(414, 196)
        上下TB.Name = "上下TB"
        上下TB.Size = New Size(40, 19)
        上下TB.TabIndex = 41
        上下Num.Location = New Point(460, 196)
        上下Num.Name = "上下Num"
        上下Num.Size = New Size(56, 19)
        上下Num.TabIndex = 42
        上下Num.DecimalPlaces = 1
        上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        上下Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        上下Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        LB3.Location = New Point(522, 196)
        LB3.Name = "LB3"
        LB3.Size = New Size(80, 16)
        LB3.TabIndex = 43
        LB3.Text = "右(+)左(-)mm"
        LB3.TextAlign = ContentAlignment.MiddleLeft
        左右TB.Location = New Point(608, 196)
        左右TB.Name = "左右TB"
        左右TB.Size = New Size(40, 19)
        左右TB.TabIndex = 44
        左右Num.Location = New Point(654, 196)
        左右Num.Name = "左右Num"
        左右Num.Size = New Size(56, 19)
        左右Num.TabIndex = 45
        左右Num.DecimalPlaces = 1
        左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        左右Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        左右Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑Lb10.Location = New Point(10, 226)
        印鑑Lb10.Name = "印鑑Lb10"
        印鑑Lb10.Size = New Size(900, 16)
        印鑑Lb10.TabIndex = 46
        印鑑Lb10.Text = "━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━━"
        印鑑Lb10.TextAlign = ContentAlignment.MiddleLeft
        印鑑Lb1.Location = New Point(10, 250)
        印鑑Lb1.Name = "印鑑Lb1"
        印鑑Lb1.Size = New Size(110, 16)
        印鑑Lb1.TabIndex = 47
        印鑑Lb1.Text = "校長印鑑ﾌｧｲﾙ名"
        印鑑Lb1.TextAlign = ContentAlignment.MiddleLeft
        印鑑校長TB.Location = New Point(126, 250)
        印鑑校長TB.Name = "印鑑校長TB"
        印鑑校長TB.Size = New Size(250, 19)
        印鑑校長TB.TabIndex = 48
        印鑑校長TB.ReadOnly = True
        印鑑Lb2.Location = New Point(382, 250)
        印鑑Lb2.Name = "印鑑Lb2"
        印鑑Lb2.Size = New Size(80, 16)
        印鑑Lb2.TabIndex = 49
        印鑑Lb2.Text = "ｻｲｽﾞ(mm)"
        印鑑Lb2.TextAlign = ContentAlignment.MiddleLeft
        印鑑校長サイズTB.Location = New Point(468, 250)
        印鑑校長サイズTB.Name = "印鑑校長サイズTB"
        印鑑校長サイズTB.Size = New Size(40, 19)
        印鑑校長サイズTB.TabIndex = 50
        印鑑Lb3.Location = New Point(514, 250)
        印鑑Lb3.Name = "印鑑Lb3"
        印鑑Lb3.Size = New Size(80, 16)
        印鑑Lb3.TabIndex = 51
        印鑑Lb3.Text = "右(+)左(-)"
        印鑑Lb3.TextAlign = ContentAlignment.MiddleLeft
        印鑑校長左右TB.Location = New Point(600, 250)
        印鑑校長左右TB.Name = "印鑑校長左右TB"
        印鑑校長左右TB.Size = New Size(40, 19)
        印鑑校長左右TB.TabIndex = 52
        印鑑校長左右Num.Location = New Point(646, 250)
        印鑑校長左右Num.Name = "印鑑校長左右Num"
        印鑑校長左右Num.Size = New Size(56, 19)
        印鑑校長左右Num.TabIndex = 53
        印鑑校長左右Num.DecimalPlaces = 1
        印鑑校長左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        印鑑校長左右Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        印鑑校長左右Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑Lb4.Location = New Point(708, 250)
        印鑑Lb4.Name = "印鑑Lb4"
        印鑑Lb4.Size = New Size(80, 16)
        印鑑Lb4.TabIndex = 54
        印鑑Lb4.Text = "上(+)下(-)"
        印鑑Lb4.TextAlign = ContentAlignment.MiddleLeft
        印鑑校長上下TB.Location = New Point(794, 250)
        印鑑校長上下TB.Name = "印鑑校長上下TB"
        印鑑校長上下TB.Size = New Size(40, 19)
        印鑑校長上下TB.TabIndex = 55
        印鑑校長上下Num.Location = New Point(840, 250)
        印鑑校長上下Num.Name = "印鑑校長上下Num"
        印鑑校長上下Num.Size = New Size(56, 19)
        印鑑校長上下Num.TabIndex = 56
        印鑑校長上下Num.DecimalPlaces = 1
        印鑑校長上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        印鑑校長上下Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        印鑑校長上下Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑校１年PB.Location = New Point(10, 276)
        印鑑校１年PB.Name = "印鑑校１年PB"
        印鑑校１年PB.Size = New Size(80, 80)
        印鑑校１年PB.TabIndex = 57
        印鑑校１年PB.SizeMode = PictureBoxSizeMode.Zoom
        印鑑校１年PB.BorderStyle = BorderStyle.FixedSingle
        印鑑校１年PB.TabStop = False
        印削校長BT.Location = New Point(96, 276)
        印削校長BT.Name = "印削校長BT"
        印削校長BT.Size = New Size(80, 23)
        印削校長BT.TabIndex = 58
        印削校長BT.Text = "校長印削除"
        印削校長BT.UseVisualStyleBackColor = True
        印鑑Lb11.Location = New Point(10, 366)
        印鑑Lb11.Name = "印鑑Lb11"
        印鑑Lb11.Size = New Size(110, 16)
        印鑑Lb11.TabIndex = 59
        印鑑Lb11.Text = "校章ﾌｧｲﾙ名"
        印鑑Lb11.TextAlign = ContentAlignment.MiddleLeft
        校章TB.Location = New Point(126, 366)
        校章TB.Name = "校章TB"
        校章TB.Size = New Size(250, 19)
        校章TB.TabIndex = 60
        校章TB.ReadOnly = True
        印鑑Lb12.Location = New Point(382, 366)
        印鑑Lb12.Name = "印鑑Lb12"
        印鑑Lb12.Size = New Size(80, 16)
        印鑑Lb12.TabIndex = 61
        印鑑Lb12.Text = "ｻｲｽﾞ(mm)"
        印鑑Lb12.TextAlign = ContentAlignment.MiddleLeft
        校章サイズTB.Location = New Point(468, 366)
        校章サイズTB.Name = "校章サイズTB"
        校章サイズTB.Size = New Size(40, 19)
        校章サイズTB.TabIndex = 62
        印鑑Lb13.Location = New Point(514, 366)
        印鑑Lb13.Name = "印鑑Lb13"
        印鑑Lb13.Size = New Size(80, 16)
        印鑑Lb13.TabIndex = 63
        印鑑Lb13.Text = "右(+)左(-)"
        印鑑Lb13.TextAlign = ContentAlignment.MiddleLeft
        校章左右TB.Location = New Point(600, 366)
        校章左右TB.Name = "校章左右TB"
        校章左右TB.Size = New Size(40, 19)
        校章左右TB.TabIndex = 64
        校章左右Num.Location = New Point(646, 366)
        校章左右Num.Name = "校章左右Num"
        校章左右Num.Size = New Size(56, 19)
        校章左右Num.TabIndex = 65
        校章左右Num.DecimalPlaces = 1
        校章左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        校章左右Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        校章左右Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑Lb14.Location = New Point(708, 366)
        印鑑Lb14.Name = "印鑑Lb14"
        印鑑Lb14.Size = New Size(80, 16)
        印鑑Lb14.TabIndex = 66
        印鑑Lb14.Text = "上(+)下(-)"
        印鑑Lb14.TextAlign = ContentAlignment.MiddleLeft
        校章上下TB.Location = New Point(794, 366)
        校章上下TB.Name = "校章上下TB"
        校章上下TB.Size = New Size(40, 19)
        校章上下TB.TabIndex = 67
        校章上下Num.Location = New Point(840, 366)
        校章上下Num.Name = "校章上下Num"
        校章上下Num.Size = New Size(56, 19)
        校章上下Num.TabIndex = 68
        校章上下Num.DecimalPlaces = 1
        校章上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        校章上下Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        校章上下Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        校章PB.Location = New Point(10, 392)
        校章PB.Name = "校章PB"
        校章PB.Size = New Size(80, 80)
        校章PB.TabIndex = 69
        校章PB.SizeMode = PictureBoxSizeMode.Zoom
        校章PB.BorderStyle = BorderStyle.FixedSingle
        校章PB.TabStop = False
        校章BT.Location = New Point(96, 392)
        校章BT.Name = "校章BT"
        校章BT.Size = New Size(80, 23)
        校章BT.TabIndex = 70
        校章BT.Text = "校章選択"
        校章BT.UseVisualStyleBackColor = True
        Panel2.AutoScroll = True
        Panel2.Controls.Add(標準観点項目の表示BT)
        Panel2.Controls.Add(観点項目取込BT)
        Panel2.Controls.Add(観点項目保存BT)
        Panel2.Controls.Add(印刷外枠CHB)
        Panel2.Controls.Add(印刷氏名CHB)
        Panel2.Controls.Add(印刷１学期CHB)
        Panel2.Controls.Add(印刷２学期CHB)
        Panel2.Controls.Add(印刷３学期CHB)
        Panel2.Controls.Add(選択CHB)
        Panel2.Controls.Add(Label21)
        Panel2.Controls.Add(上下TB2)
        Panel2.Controls.Add(上下Num2)
        Panel2.Controls.Add(Label22)
        Panel2.Controls.Add(左右TB2)
        Panel2.Controls.Add(左右Num2)
        Panel2.Controls.Add(LBL2)
        Panel2.Controls.Add(Label23)
        Panel2.Controls.Add(必評11)
        Panel2.Controls.Add(必評21)
        Panel2.Controls.Add(必評31)
        Panel2.Controls.Add(必評41)
        Panel2.Controls.Add(観点1TB)
        Panel2.Controls.Add(必観101)
        Panel2.Controls.Add(必観201)
        Panel2.Controls.Add(必観301)
        Panel2.Controls.Add(必観401)
        Panel2.Controls.Add(観点2TB)
        Panel2.Controls.Add(必観102)
        Panel2.Controls.Add(必観202)
        Panel2.Controls.Add(必観302)
        Panel2.Controls.Add(必観402)
        Panel2.Controls.Add(観点3TB)
        Panel2.Controls.Add(必観103)
        Panel2.Controls.Add(必観203)
        Panel2.Controls.Add(必観303)
        Panel2.Controls.Add(必観403)
        Panel2.Controls.Add(観点4TB)
        Panel2.Controls.Add(必観104)
        Panel2.Controls.Add(必観204)
        Panel2.Controls.Add(必観304)
        Panel2.Controls.Add(必観404)
        Panel2.Controls.Add(観点5TB)
        Panel2.Controls.Add(必観105)
        Panel2.Controls.Add(必観205)
        Panel2.Controls.Add(必観305)
        Panel2.Controls.Add(必観405)
        Panel2.Controls.Add(必評12)
        Panel2.Controls.Add(必評22)
        Panel2.Controls.Add(必評32)
        Panel2.Controls.Add(必評42)
        Panel2.Controls.Add(観点6TB)
        Panel2.Controls.Add(必観106)
        Panel2.Controls.Add(必観206)
        Panel2.Controls.Add(必観306)
        Panel2.Controls.Add(必観406)
        Panel2.Controls.Add(観点7TB)
        Panel2.Controls.Add(必観107)
        Panel2.Controls.Add(必観207)
        Panel2.Controls.Add(必観307)
        Panel2.Controls.Add(必観407)
        Panel2.Controls.Add(観点8TB)
        Panel2.Controls.Add(必観108)
        Panel2.Controls.Add(必観208)
        Panel2.Controls.Add(必観308)
        Panel2.Controls.Add(必観408)
        Panel2.Controls.Add(観点9TB)
        Panel2.Controls.Add(必観109)
        Panel2.Controls.Add(必観209)
        Panel2.Controls.Add(必観309)
        Panel2.Controls.Add(必観409)
        Panel2.Controls.Add(必評13)
        Panel2.Controls.Add(必評23)
        Panel2.Controls.Add(必評33)
        Panel2.Controls.Add(必評43)
        Panel2.Controls.Add(観点10TB)
        Panel2.Controls.Add(必観110)
        Panel2.Controls.Add(必観210)
        Panel2.Controls.Add(必観310)
        Panel2.Controls.Add(必観410)
        Panel2.Controls.Add(観点11TB)
        Panel2.Controls.Add(必観111)
        Panel2.Controls.Add(必観211)
        Panel2.Controls.Add(必観311)
        Panel2.Controls.Add(必観411)
        Panel2.Controls.Add(観点12TB)
        Panel2.Controls.Add(必観112)
        Panel2.Controls.Add(必観212)
        Panel2.Controls.Add(必観312)
        Panel2.Controls.Add(必観412)
        Panel2.Controls.Add(観点13TB)
        Panel2.Controls.Add(必観113)
        Panel2.Controls.Add(必観213)
        Panel2.Controls.Add(必観313)
        Panel2.Controls.Add(必観413)
        Panel2.Controls.Add(必評14)
        Panel2.Controls.Add(必評24)
        Panel2.Controls.Add(必評34)
        Panel2.Controls.Add(必評44)
        Panel2.Controls.Add(観点14TB)
        Panel2.Controls.Add(必観114)
        Panel2.Controls.Add(必観214)
        Panel2.Controls.Add(必観314)
        Panel2.Controls.Add(必観414)
        Panel2.Controls.Add(観点15TB)
        Panel2.Controls.Add(必観115)
        Panel2.Controls.Add(必観215)
        Panel2.Controls.Add(必観315)
        Panel2.Controls.Add(必観415)
        Panel2.Controls.Add(観点16TB)
        Panel2.Controls.Add(必観116)
        Panel2.Controls.Add(必観216)
        Panel2.Controls.Add(必観316)
        Panel2.Controls.Add(必観416)
        Panel2.Controls.Add(観点17TB)
        Panel2.Controls.Add(必観117)
        Panel2.Controls.Add(必観217)
        Panel2.Controls.Add(必観317)
        Panel2.Controls.Add(必観417)
        Panel2.Controls.Add(必評15)
        Panel2.Controls.Add(必評25)
        Panel2.Controls.Add(必評35)
        Panel2.Controls.Add(必評45)
        Panel2.Controls.Add(観点18TB)
        Panel2.Controls.Add(必観118)
        Panel2.Controls.Add(必観218)
        Panel2.Controls.Add(必観318)
        Panel2.Controls.Add(必観418)
        Panel2.Controls.Add(観点19TB)
        Panel2.Controls.Add(必観119)
        Panel2.Controls.Add(必観219)
        Panel2.Controls.Add(必観319)
        Panel2.Controls.Add(必観419)
        Panel2.Controls.Add(観点20TB)
        Panel2.Controls.Add(必観120)
        Panel2.Controls.Add(必観220)
        Panel2.Controls.Add(必観320)
        Panel2.Controls.Add(必観420)
        Panel2.Controls.Add(観点21TB)
        Panel2.Controls.Add(必観121)
        Panel2.Controls.Add(必観221)
        Panel2.Controls.Add(必観321)
        Panel2.Controls.Add(必観421)
        Panel2.Controls.Add(必評16)
        Panel2.Controls.Add(必評26)
        Panel2.Controls.Add(必評36)
        Panel2.Controls.Add(必評46)
        Panel2.Controls.Add(観点22TB)
        Panel2.Controls.Add(必観122)
        Panel2.Controls.Add(必観222)
        Panel2.Controls.Add(必観322)
        Panel2.Controls.Add(必観422)
        Panel2.Controls.Add(観点23TB)
        Panel2.Controls.Add(必観123)
        Panel2.Controls.Add(必観223)
        Panel2.Controls.Add(必観323)
        Panel2.Controls.Add(必観423)
        Panel2.Controls.Add(観点24TB)
        Panel2.Controls.Add(必観124)
        Panel2.Controls.Add(必観224)
        Panel2.Controls.Add(必観324)
        Panel2.Controls.Add(必観424)
        Panel2.Controls.Add(観点25TB)
        Panel2.Controls.Add(必観125)
        Panel2.Controls.Add(必観225)
        Panel2.Controls.Add(必観325)
        Panel2.Controls.Add(必観425)
        Panel2.Controls.Add(必評17)
        Panel2.Controls.Add(必評27)
        Panel2.Controls.Add(必評37)
        Panel2.Controls.Add(必評47)
        Panel2.Controls.Add(観点26TB)
        Panel2.Controls.Add(必観126)
        Panel2.Controls.Add(必観226)
        Panel2.Controls.Add(必観326)
        Panel2.Controls.Add(必観426)
        Panel2.Controls.Add(観点27TB)
        Panel2.Controls.Add(必観127)
        Panel2.Controls.Add(必観227)
        Panel2.Controls.Add(必観327)
        Panel2.Controls.Add(必観427)
        Panel2.Controls.Add(観点28TB)
        Panel2.Controls.Add(必観128)
        Panel2.Controls.Add(必観228)
        Panel2.Controls.Add(必観328)
        Panel2.Controls.Add(必観428)
        Panel2.Controls.Add(観点29TB)
        Panel2.Controls.Add(必観129)
        Panel2.Controls.Add(必観229)
        Panel2.Controls.Add(必観329)
        Panel2.Controls.Add(必観429)
        Panel2.Controls.Add(必評18)
        Panel2.Controls.Add(必評28)
        Panel2.Controls.Add(必評38)
        Panel2.Controls.Add(必評48)
        Panel2.Controls.Add(観点30TB)
        Panel2.Controls.Add(必観130)
        Panel2.Controls.Add(必観230)
        Panel2.Controls.Add(必観330)
        Panel2.Controls.Add(必観430)
        Panel2.Controls.Add(観点31TB)
        Panel2.Controls.Add(必観131)
        Panel2.Controls.Add(必観231)
        Panel2.Controls.Add(必観331)
        Panel2.Controls.Add(必観431)
        Panel2.Controls.Add(観点32TB)
        Panel2.Controls.Add(必観132)
        Panel2.Controls.Add(必観232)
        Panel2.Controls.Add(必観332)
        Panel2.Controls.Add(必観432)
        Panel2.Controls.Add(観点33TB)
        Panel2.Controls.Add(必観133)
        Panel2.Controls.Add(必観233)
        Panel2.Controls.Add(必観333)
        Panel2.Controls.Add(必観433)
        Panel2.Controls.Add(必評19)
        Panel2.Controls.Add(必評29)
        Panel2.Controls.Add(必評39)
        Panel2.Controls.Add(必評49)
        Panel2.Controls.Add(観点34TB)
        Panel2.Controls.Add(必観134)
        Panel2.Controls.Add(必観234)
        Panel2.Controls.Add(必観334)
        Panel2.Controls.Add(必観434)
        Panel2.Controls.Add(観点35TB)
        Panel2.Controls.Add(必観135)
        Panel2.Controls.Add(必観235)
        Panel2.Controls.Add(必観335)
        Panel2.Controls.Add(必観435)
        Panel2.Controls.Add(観点36TB)
        Panel2.Controls.Add(必観136)
        Panel2.Controls.Add(必観236)
        Panel2.Controls.Add(必観336)
        Panel2.Controls.Add(必観436)
        Panel2.Controls.Add(観点37TB)
        Panel2.Controls.Add(必観137)
        Panel2.Controls.Add(必観237)
        Panel2.Controls.Add(必観337)
        Panel2.Controls.Add(必観437)
        Panel2.Dock = DockStyle.Fill
        Panel2.Name = "Panel2"
        Panel2.TabIndex = 0
        標準観点項目の表示BT.Location = New Point(10, 8)
        標準観点項目の表示BT.Name = "標準観点項目の表示BT"
        標準観点項目の表示BT.Size = New Size(150, 23)
        標準観点項目の表示BT.TabIndex = 0
        標準観点項目の表示BT.Text = "標準観点項目の表示"
        標準観点項目の表示BT.UseVisualStyleBackColor = True
        観点項目取込BT.Location = New Point(166, 8)
        観点項目取込BT.Name = "観点項目取込BT"
        観点項目取込BT.Size = New Size(100, 23)
        観点項目取込BT.TabIndex = 1
        観点項目取込BT.Text = "観点項目取込"
        観点項目取込BT.UseVisualStyleBackColor = True
        観点項目保存BT.Location = New Point(272, 8)
        観点項目保存BT.Name = "観点項目保存BT"
        観点項目保存BT.Size = New Size(100, 23)
        観点項目保存BT.TabIndex = 2
        観点項目保存BT.Text = "観点項目保存"
        観点項目保存BT.UseVisualStyleBackColor = True
        印刷外枠CHB.Location = New Point(378, 8)
        印刷外枠CHB.Name = "印刷外枠CHB"
        印刷外枠CHB.Size = New Size(90, 18)
        印刷外枠CHB.TabIndex = 3
        印刷外枠CHB.Text = "外枠・見出し"
        印刷外枠CHB.UseVisualStyleBackColor = True
        印刷氏名CHB.Location = New Point(474, 8)
        印刷氏名CHB.Name = "印刷氏名CHB"
        印刷氏名CHB.Size = New Size(70, 18)
        印刷氏名CHB.TabIndex = 4
        印刷氏名CHB.Text = "氏名"
        印刷氏名CHB.UseVisualStyleBackColor = True
        印刷１学期CHB.Location = New Point(550, 8)
        印刷１学期CHB.Name = "印刷１学期CHB"
        印刷１学期CHB.Size = New Size(70, 18)
        印刷１学期CHB.TabIndex = 5
        印刷１学期CHB.Text = "１学期"
        印刷１学期CHB.UseVisualStyleBackColor = True
        印刷２学期CHB.Location = New Point(626, 8)
        印刷２学期CHB.Name = "印刷２学期CHB"
        印刷２学期CHB.Size = New Size(70, 18)
        印刷２学期CHB.TabIndex = 6
        印刷２学期CHB.Text = "２学期"
        印刷２学期CHB.UseVisualStyleBackColor = True
        印刷３学期CHB.Location = New Point(702, 8)
        印刷３学期CHB.Name = "印刷３学期CHB"
        印刷３学期CHB.Size = New Size(70, 18)
        印刷３学期CHB.TabIndex = 7
        印刷３学期CHB.Text = "３学期"
        印刷３学期CHB.UseVisualStyleBackColor = True
        選択CHB.Location = New Point(778, 8)
        選択CHB.Name = "選択CHB"
        選択CHB.Size = New Size(60, 18)
        選択CHB.TabIndex = 8
        選択CHB.Text = "選択"
        選択CHB.UseVisualStyleBackColor = True
        Label21.Location = New Point(10, 36)
        Label21.Name = "Label21"
        Label21.Size = New Size(80, 16)
        Label21.TabIndex = 9
        Label21.Text = "上(+)下(-)mm"
        Label21.TextAlign = ContentAlignment.MiddleLeft
        上下TB2.Location = New Point(96, 36)
        上下TB2.Name = "上下TB2"
        上下TB2.Size = New Size(40, 19)
        上下TB2.TabIndex = 10
        上下Num2.Location = New Point(142, 36)
        上下Num2.Name = "上下Num2"
        上下Num2.Size = New Size(56, 19)
        上下Num2.TabIndex = 11
        上下Num2.DecimalPlaces = 1
        上下Num2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        上下Num2.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        上下Num2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Label22.Location = New Point(204, 36)
        Label22.Name = "Label22"
        Label22.Size = New Size(80, 16)
        Label22.TabIndex = 12
        Label22.Text = "右(+)左(-)mm"
        Label22.TextAlign = ContentAlignment.MiddleLeft
        左右TB2.Location = New Point(290, 36)
        左右TB2.Name = "左右TB2"
        左右TB2.Size = New Size(40, 19)
        左右TB2.TabIndex = 13
        左右Num2.Location = New Point(336, 36)
        左右Num2.Name = "左右Num2"
        左右Num2.Size = New Size(56, 19)
        左右Num2.TabIndex = 14
        左右Num2.DecimalPlaces = 1
        左右Num2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        左右Num2.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        左右Num2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        LBL2.Location = New Point(398, 36)
        LBL2.Name = "LBL2"
        LBL2.Size = New Size(200, 16)
        LBL2.TabIndex = 15
        LBL2.Text = ""
        LBL2.TextAlign = ContentAlignment.MiddleLeft
        Label23.Location = New Point(604, 36)
        Label23.Name = "Label23"
        Label23.Size = New Size(200, 16)
        Label23.TabIndex = 16
        Label23.Text = "観点　　１学期 ２学期 ３学期 学年"
        Label23.TextAlign = ContentAlignment.MiddleLeft
        必評11.Location = New Point(620, 64)
        必評11.Name = "必評11"
        必評11.Size = New Size(24, 19)
        必評11.TabIndex = 17
        必評11.MaxLength = 2
        必評11.TextAlign = HorizontalAlignment.Center
        必評21.Location = New Point(650, 64)
        必評21.Name = "必評21"
        必評21.Size = New Size(24, 19)
        必評21.TabIndex = 18
        必評21.MaxLength = 2
        必評21.TextAlign = HorizontalAlignment.Center
        必評31.Location = New Point(680, 64)
        必評31.Name = "必評31"
        必評31.Size = New Size(24, 19)
        必評31.TabIndex = 19
        必評31.MaxLength = 2
        必評31.TextAlign = HorizontalAlignment.Center
        必評41.Location = New Point(710, 64)
        必評41.Name = "必評41"
        必評41.Size = New Size(24, 19)
        必評41.TabIndex = 20
        必評41.MaxLength = 2
        必評41.TextAlign = HorizontalAlignment.Center
        観点1TB.Location = New Point(10, 85)
        観点1TB.Name = "観点1TB"
        観点1TB.Size = New Size(600, 19)
        観点1TB.TabIndex = 21
        必観101.Location = New Point(620, 85)
        必観101.Name = "必観101"
        必観101.Size = New Size(24, 19)
        必観101.TabIndex = 22
        必観101.MaxLength = 2
        必観101.TextAlign = HorizontalAlignment.Center
        必観201.Location = New Point(650, 85)
        必観201.Name = "必観201"
        必観201.Size = New Size(24, 19)
        必観201.TabIndex = 23
        必観201.MaxLength = 2
        必観201.TextAlign = HorizontalAlignment.Center
        必観301.Location = New Point(680, 85)
        必観301.Name = "必観301"
        必観301.Size = New Size(24, 19)
        必観301.TabIndex = 24
        必観301.MaxLength = 2
        必観301.TextAlign = HorizontalAlignment.Center
        必観401.Location = New Point(710, 85)
        必観401.Name = "必観401"
        必観401.Size = New Size(24, 19)
        必観401.TabIndex = 25
        必観401.MaxLength = 2
        必観401.TextAlign = HorizontalAlignment.Center
        観点2TB.Location = New Point(10, 106)
        観点2TB.Name = "観点2TB"
        観点2TB.Size = New Size(600, 19)
        観点2TB.TabIndex = 26
        必観102.Location = New Point(620, 106)
        必観102.Name = "必観102"
        必観102.Size = New Size(24, 19)
        必観102.TabIndex = 27
        必観102.MaxLength = 2
        必観102.TextAlign = HorizontalAlignment.Center
        必観202.Location = New Point(650, 106)
        必観202.Name = "必観202"
        必観202.Size = New Size(24, 19)
        必観202.TabIndex = 28
        必観202.MaxLength = 2
        必観202.TextAlign = HorizontalAlignment.Center
        必観302.Location = New Point(680, 106)
        必観302.Name = "必観302"
        必観302.Size = New Size(24, 19)
        必観302.TabIndex = 29
        必観302.MaxLength = 2
        必観302.TextAlign = HorizontalAlignment.Center
        必観402.Location = New Point(710, 106)
        必観402.Name = "必観402"
        必観402.Size = New Size(24, 19)
        必観402.TabIndex = 30
        必観402.MaxLength = 2
        必観402.TextAlign = HorizontalAlignment.Center
        観点3TB.Location = New Point(10, 127)
        観点3TB.Name = "観点3TB"
        観点3TB.Size = New Size(600, 19)
        観点3TB.TabIndex = 31
        必観103.Location = New Point(620, 127)
        必観103.Name = "必観103"
        必観103.Size = New Size(24, 19)
        必観103.TabIndex = 32
        必観103.MaxLength = 2
        必観103.TextAlign = HorizontalAlignment.Center
        必観203.Location = New Point(650, 127)
        必観203.Name = "必観203"
        必観203.Size = New Size(24, 19)
        必観203.TabIndex = 33
        必観203.MaxLength = 2
        必観203.TextAlign = HorizontalAlignment.Center
        必観303.Location = New Point(680, 127)
        必観303.Name = "必観303"
        必観303.Size = New Size(24, 19)
        必観303.TabIndex = 34
        必観303.MaxLength = 2
        必観303.TextAlign = HorizontalAlignment.Center
        必観403.Location = New Point(710, 127)
        必観403.Name = "必観403"
        必観403.Size = New Size(24, 19)
        必観403.TabIndex = 35
        必観403.MaxLength = 2
        必観403.TextAlign = HorizontalAlignment.Center
        観点4TB.Location = New Point(10, 148)
        観点4TB.Name = "観点4TB"
        観点4TB.Size = New Size(600, 19)
        観点4TB.TabIndex = 36
        必観104.Location = New Point(620, 148)
        必観104.Name = "必観104"
        必観104.Size = New Size(24, 19)
        必観104.TabIndex = 37
        必観104.MaxLength = 2
        必観104.TextAlign = HorizontalAlignment.Center
        必観204.Location = New Point(650, 148)
        必観204.Name = "必観204"
        必観204.Size = New Size(24, 19)
        必観204.TabIndex = 38
        必観204.MaxLength = 2
        必観204.TextAlign = HorizontalAlignment.Center
        必観304.Location = New Point(680, 148)
        必観304.Name = "必観304"
        必観304.Size = New Size(24, 19)
        必観304.TabIndex = 39
        必観304.MaxLength = 2
        必観304.TextAlign = HorizontalAlignment.Center
        必観404.Location = New Point(710, 148)
        必観404.Name = "必観404"
        必観404.Size = New Size(24, 19)
        必観404.TabIndex = 40
        必観404.MaxLength = 2
        必観404.TextAlign = HorizontalAlignment.Center
        観点5TB.Location = New Point(10, 169)
        観点5TB.Name = "観点5TB"
        観点5TB.Size = New Size(600, 19)
        観点5TB.TabIndex = 41
        必観105.Location = New Point(620, 169)
        必観105.Name = "必観105"
        必観105.Size = New Size(24, 19)
        必観105.TabIndex = 42
        必観105.MaxLength = 2
        必観105.TextAlign = HorizontalAlignment.Center
        必観205.Location = New Point(650, 169)
        必観205.Name = "必観205"
        必観205.Size = New Size(24, 19)
        必観205.TabIndex = 43
        必観205.MaxLength = 2
        必観205.TextAlign = HorizontalAlignment.Center
        必観305.Location = New Point(680, 169)
        必観305.Name = "必観305"
        必観305.Size = New Size(24, 19)
        必観305.TabIndex = 44
        必観305.MaxLength = 2
        必観305.TextAlign = HorizontalAlignment.Center
        必観405.Location = New Point(710, 169)
        必観405.Name = "必観405"
        必観405.Size = New Size(24, 19)
        必観405.TabIndex = 45
        必観405.MaxLength = 2
        必観405.TextAlign = HorizontalAlignment.Center
        必評12.Location = New Point(620, 190)
        必評12.Name = "必評12"
        必評12.Size = New Size(24, 19)
        必評12.TabIndex = 46
        必評12.MaxLength = 2
        必評12.TextAlign = HorizontalAlignment.Center
        必評22.Location = New Point(650, 190)
        必評22.Name = "必評22"
        必評22.Size = New Size(24, 19)
        必評22.TabIndex = 47
        必評22.MaxLength = 2
        必評22.TextAlign = HorizontalAlignment.Center
        必評32.Location = New Point(680, 190)
        必評32.Name = "必評32"
        必評32.Size = New Size(24, 19)
        必評32.TabIndex = 48
        必評32.MaxLength = 2
        必評32.TextAlign = HorizontalAlignment.Center
        必評42.Location = New Point(710, 190)
        必評42.Name = "必評42"
        必評42.Size = New Size(24, 19)
        必評42.TabIndex = 49
        必評42.MaxLength = 2
        必評42.TextAlign = HorizontalAlignment.Center
        観点6TB.Location = New Point(10, 211)
        観点6TB.Name = "観点6TB"
        観点6TB.Size = New Size(600, 19)
        観点6TB.TabIndex = 50
        必観106.Location = New Point(620, 211)
        必観106.Name = "必観106"
        必観106.Size = New Size(24, 19)
        必観106.TabIndex = 51
        必観106.MaxLength = 2
        必観106.TextAlign = HorizontalAlignment.Center
        必観206.Location = New Point(650, 211)
        必観206.Name = "必観206"
        必観206.Size = New Size(24, 19)
        必観206.TabIndex = 52
        必観206.MaxLength = 2
        必観206.TextAlign = HorizontalAlignment.Center
        必観306.Location = New Point(680, 211)
        必観306.Name = "必観306"
        必観306.Size = New Size(24, 19)
        必観306.TabIndex = 53
        必観306.MaxLength = 2
        必観306.TextAlign = HorizontalAlignment.Center
        必観406.Location = New Point(710, 211)
        必観406.Name = "必観406"
        必観406.Size = New Size(24, 19)
        必観406.TabIndex = 54
        必観406.MaxLength = 2
        必観406.TextAlign = HorizontalAlignment.Center
        観点7TB.Location = New Point(10, 232)
        観点7TB.Name = "観点7TB"
        観点7TB.Size = New Size(600, 19)
        観点7TB.TabIndex = 55
        必観107.Location = New Point(620, 232)
        必観107.Name = "必観107"
        必観107.Size = New Size(24, 19)
        必観107.TabIndex = 56
        必観107.MaxLength = 2
        必観107.TextAlign = HorizontalAlignment.Center
        必観207.Location = New Point(650, 232)
        必観207.Name = "必観207"
        必観207.Size = New Size(24, 19)
        必観207.TabIndex = 57
        必観207.MaxLength = 2
        必観207.TextAlign = HorizontalAlignment.Center
        必観307.Location = New Point(680, 232)
        必観307.Name = "必観307"
        必観307.Size = New Size(24, 19)
        必観307.TabIndex = 58
        必観307.MaxLength = 2
        必観307.TextAlign = HorizontalAlignment.Center
        必観407.Location = New Point(710, 232)
        必観407.Name = "必観407"
        必観407.Size = New Size(24, 19)
        必観407.TabIndex = 59
        必観407.MaxLength = 2
        必観407.TextAlign = HorizontalAlignment.Center
        観点8TB.Location = New Point(10, 253)
        観点8TB.Name = "観点8TB"
        観点8TB.Size = New Size(600, 19)
        観点8TB.TabIndex = 60
        必観108.Location = New Point(620, 253)
        必観108.Name = "必観108"
        必観108.Size = New Size(24, 19)
        必観108.TabIndex = 61
        必観108.MaxLength = 2
        必観108.TextAlign = HorizontalAlignment.Center
        必観208.Location = New Point(650, 253)
        必観208.Name = "必観208"
        必観208.Size = New Size(24, 19)
        必観208.TabIndex = 62
        必観208.MaxLength = 2
        必観208.TextAlign = HorizontalAlignment.Center
        必観308.Location = New Point(680, 253)
        必観308.Name = "必観308"
        必観308.Size = New Size(24, 19)
        必観308.TabIndex = 63
        必観308.MaxLength = 2
        必観308.TextAlign = HorizontalAlignment.Center
        必観408.Location = New Point(710, 253)
        必観408.Name = "必観408"
        必観408.Size = New Size(24, 19)
        必観408.TabIndex = 64
        必観408.MaxLength = 2
        必観408.TextAlign = HorizontalAlignment.Center
        観点9TB.Location = New Point(10, 274)
        観点9TB.Name = "観点9TB"
        観点9TB.Size = New Size(600, 19)
        観点9TB.TabIndex = 65
        必観109.Location = New Point(620, 274)
        必観109.Name = "必観109"
        必観109.Size = New Size(24, 19)
        必観109.TabIndex = 66
        必観109.MaxLength = 2
        必観109.TextAlign = HorizontalAlignment.Center
        必観209.Location = New Point(650, 274)
        必観209.Name = "必観209"
        必観209.Size = New Size(24, 19)
        必観209.TabIndex = 67
        必観209.MaxLength = 2
        必観209.TextAlign = HorizontalAlignment.Center
        必観309.Location = New Point(680, 274)
        必観309.Name = "必観309"
        必観309.Size = New Size(24, 19)
        必観309.TabIndex = 68
        必観309.MaxLength = 2
        必観309.TextAlign = HorizontalAlignment.Center
        必観409.Location = New Point(710, 274)
        必観409.Name = "必観409"
        必観409.Size = New Size(24, 19)
        必観409.TabIndex = 69
        必観409.MaxLength = 2
        必観409.TextAlign = HorizontalAlignment.Center
        必評13.Location = New Point(620, 295)
        必評13.Name = "必評13"
        必評13.Size = New Size(24, 19)
        必評13.TabIndex = 70
        必評13.MaxLength = 2
        必評13.TextAlign = HorizontalAlignment.Center
        必評23.Location = New Point(650, 295)
        必評23.Name = "必評23"
        必評23.Size = New Size(24, 19)
        必評23.TabIndex = 71
        必評23.MaxLength = 2
        必評23.TextAlign = HorizontalAlignment.Center
        必評33.Location = New Point(680, 295)
        必評33.Name = "必評33"
        必評33.Size = New Size(24, 19)
        必評33.TabIndex = 72
        必評33.MaxLength = 2
        必評33.TextAlign = HorizontalAlignment.Center
        必評43.Location = New Point(710, 295)
        必評43.Name = "必評43"
        必評43.Size = New Size(24, 19)
        必評43.TabIndex = 73
        必評43.MaxLength = 2
        必評43.TextAlign = HorizontalAlignment.Center
        観点10TB.Location = New Point(10, 316)
        観点10TB.Name = "観点10TB"
        観点10TB.Size = New Size(600, 19)
        観点10TB.TabIndex = 74
        必観110.Location = New Point(620, 316)
        必観110.Name = "必観110"
        必観110.Size = New Size(24, 19)
        必観110.TabIndex = 75
        必観110.MaxLength = 2
        必観110.TextAlign = HorizontalAlignment.Center
        必観210.Location = New Point(650, 316)
        必観210.Name = "必観210"
        必観210.Size = New Size(24, 19)
        必観210.TabIndex = 76
        必観210.MaxLength = 2
        必観210.TextAlign = HorizontalAlignment.Center
        必観310.Location = New Point(680, 316)
        必観310.Name = "必観310"
        必観310.Size = New Size(24, 19)
        必観310.TabIndex = 77
        必観310.MaxLength = 2
        必観310.TextAlign = HorizontalAlignment.Center
        必観410.Location = New Point(710, 316)
        必観410.Name = "必観410"
        必観410.Size = New Size(24, 19)
        必観410.TabIndex = 78
        必観410.MaxLength = 2
        必観410.TextAlign = HorizontalAlignment.Center
        観点11TB.Location = New Point(10, 337)
        観点11TB.Name = "観点11TB"
        観点11TB.Size = New Size(600, 19)
        観点11TB.TabIndex = 79
        必観111.Location = New Point(620, 337)
        必観111.Name = "必観111"
        必観111.Size = New Size(24, 19)
        必観111.TabIndex = 80
        必観111.MaxLength = 2
        必観111.TextAlign = HorizontalAlignment.Center
        必観211.Location = New Point(650, 337)
        必観211.Name = "必観211"
        必観211.Size = New Size(24, 19)
        必観211.TabIndex = 81
        必観211.MaxLength = 2
        必観211.TextAlign = HorizontalAlignment.Center
        必観311.Location = New Point(680, 337)
        必観311.Name = "必観311"
        必観311.Size = New Size(24, 19)
        必観311.TabIndex = 82
        必観311.MaxLength = 2
        必観311.TextAlign = HorizontalAlignment.Center
        必観411.Location = New Point(710, 337)
        必観411.Name = "必観411"
        必観411.Size = New Size(24, 19)
        必観411.TabIndex = 83
        必観411.MaxLength = 2
        必観411.TextAlign = HorizontalAlignment.Center
        観点12TB.Location = New Point(10, 358)
        観点12TB.Name = "観点12TB"
        観点12TB.Size = New Size(600, 19)
        観点12TB.TabIndex = 84
        必観112.Location = New Point(620, 358)
        必観112.Name = "必観112"
        必観112.Size = New Size(24, 19)
        必観112.TabIndex = 85
        必観112.MaxLength = 2
        必観112.TextAlign = HorizontalAlignment.Center
        必観212.Location = New Point(650, 358)
        必観212.Name = "必観212"
        必観212.Size = New Size(24, 19)
        必観212.TabIndex = 86
        必観212.MaxLength = 2
        必観212.TextAlign = HorizontalAlignment.Center
        必観312.Location = New Point(680, 358)
        必観312.Name = "必観312"
        必観312.Size = New Size(24, 19)
        必観312.TabIndex = 87
        必観312.MaxLength = 2
        必観312.TextAlign = HorizontalAlignment.Center
        必観412.Location = New Point(710, 358)
        必観412.Name = "必観412"
        必観412.Size = New Size(24, 19)
        必観412.TabIndex = 88
        必観412.MaxLength = 2
        必観412.TextAlign = HorizontalAlignment.Center
        観点13TB.Location = New Point(10, 379)
        観点13TB.Name = "観点13TB"
        観点13TB.Size = New Size(600, 19)
        観点13TB.TabIndex = 89
        必観113.Location = New Point(620, 379)
        必観113.Name = "必観113"
        必観113.Size = New Size(24, 19)
        必観113.TabIndex = 90
        必観113.MaxLength = 2
        必観113.TextAlign = HorizontalAlignment.Center
        必観213.Location = New Point(650, 379)
        必観213.Name = "必観213"
        必観213.Size = New Size(24, 19)
        必観213.TabIndex = 91
        必観213.MaxLength = 2
        必観213.TextAlign = HorizontalAlignment.Center
        必観313.Location = New Point(680, 379)
        必観313.Name = "必観313"
        必観313.Size = New Size(24, 19)
        必観313.TabIndex = 92
        必観313.MaxLength = 2
        必観313.TextAlign = HorizontalAlignment.Center
        必観413.Location = New Point(710, 379)
        必観413.Name = "必観413"
        必観413.Size = New Size(24, 19)
        必観413.TabIndex = 93
        必観413.MaxLength = 2
        必観413.TextAlign = HorizontalAlignment.Center
        必評14.Location = New Point(620, 400)
        必評14.Name = "必評14"
        必評14.Size = New Size(24, 19)
        必評14.TabIndex = 94
        必評14.MaxLength = 2
        必評14.TextAlign = HorizontalAlignment.Center
        必評24.Location = New Point(650, 400)
        必評24.Name = "必評24"
        必評24.Size = New Size(24, 19)
        必評24.TabIndex = 95
        必評24.MaxLength = 2
        必評24.TextAlign = HorizontalAlignment.Center
        必評34.Location = New Point(680, 400)
        必評34.Name = "必評34"
        必評34.Size = New Size(24, 19)
        必評34.TabIndex = 96
        必評34.MaxLength = 2
        必評34.TextAlign = HorizontalAlignment.Center
        必評44.Location = New Point(710, 400)
        必評44.Name = "必評44"
        必評44.Size = New Size(24, 19)
        必評44.TabIndex = 97
        必評44.MaxLength = 2
        必評44.TextAlign = HorizontalAlignment.Center
        観点14TB.Location = New Point(10, 421)
        観点14TB.Name = "観点14TB"
        観点14TB.Size = New Size(600, 19)
        観点14TB.TabIndex = 98
        必観114.Location = New Point(620, 421)
        必観114.Name = "必観114"
        必観114.Size = New Size(24, 19)
        必観114.TabIndex = 99
        必観114.MaxLength = 2
        必観114.TextAlign = HorizontalAlignment.Center
        必観214.Location = New Point(650, 421)
        必観214.Name = "必観214"
        必観214.Size = New Size(24, 19)
        必観214.TabIndex = 100
        必観214.MaxLength = 2
        必観214.TextAlign = HorizontalAlignment.Center
        必観314.Location = New Point(680, 421)
        必観314.Name = "必観314"
        必観314.Size = New Size(24, 19)
        必観314.TabIndex = 101
        必観314.MaxLength = 2
        必観314.TextAlign = HorizontalAlignment.Center
        必観414.Location = New Point(710, 421)
        必観414.Name = "必観414"
        必観414.Size = New Size(24, 19)
        必観414.TabIndex = 102
        必観414.MaxLength = 2
        必観414.TextAlign = HorizontalAlignment.Center
        観点15TB.Location = New Point(10, 442)
        観点15TB.Name = "観点15TB"
        観点15TB.Size = New Size(600, 19)
        観点15TB.TabIndex = 103
        必観115.Location = New Point(620, 442)
        必観115.Name = "必観115"
        必観115.Size = New Size(24, 19)
        必観115.TabIndex = 104
        必観115.MaxLength = 2
        必観115.TextAlign = HorizontalAlignment.Center
        必観215.Location = New Point(650, 442)
        必観215.Name = "必観215"
        必観215.Size = New Size(24, 19)
        必観215.TabIndex = 105
        必観215.MaxLength = 2
        必観215.TextAlign = HorizontalAlignment.Center
        必観315.Location = New Point(680, 442)
        必観315.Name = "必観315"
        必観315.Size = New Size(24, 19)
        必観315.TabIndex = 106
        必観315.MaxLength = 2
        必観315.TextAlign = HorizontalAlignment.Center
        必観415.Location = New Point(710, 442)
        必観415.Name = "必観415"
        必観415.Size = New Size(24, 19)
        必観415.TabIndex = 107
        必観415.MaxLength = 2
        必観415.TextAlign = HorizontalAlignment.Center
        観点16TB.Location = New Point(10, 463)
        観点16TB.Name = "観点16TB"
        観点16TB.Size = New Size(600, 19)
        観点16TB.TabIndex = 108
        必観116.Location = New Point(620, 463)
        必観116.Name = "必観116"
        必観116.Size = New Size(24, 19)
        必観116.TabIndex = 109
        必観116.MaxLength = 2
        必観116.TextAlign = HorizontalAlignment.Center
        必観216.Location = New Point(650, 463)
        必観216.Name = "必観216"
        必観216.Size = New Size(24, 19)
        必観216.TabIndex = 110
        必観216.MaxLength = 2
        必観216.TextAlign = HorizontalAlignment.Center
        必観316.Location = New Point(680, 463)
        必観316.Name = "必観316"
        必観316.Size = New Size(24, 19)
        必観316.TabIndex = 111
        必観316.MaxLength = 2
        必観316.TextAlign = HorizontalAlignment.Center
        必観416.Location = New Point(710, 463)
        必観416.Name = "必観416"
        必観416.Size = New Size(24, 19)
        必観416.TabIndex = 112
        必観416.MaxLength = 2
        必観416.TextAlign = HorizontalAlignment.Center
        観点17TB.Location = New Point(10, 484)
        観点17TB.Name = "観点17TB"
        観点17TB.Size = New Size(600, 19)
        観点17TB.TabIndex = 113
        必観117.Location = New Point(620, 484)
        必観117.Name = "必観117"
        必観117.Size = New Size(24, 19)
        必観117.TabIndex = 114
        必観117.MaxLength = 2
        必観117.TextAlign = HorizontalAlignment.Center
        必観217.Location = New Point(650, 484)
        必観217.Name = "必観217"
        必観217.Size = New Size(24, 19)
        必観217.TabIndex = 115
        必観217.MaxLength = 2
        必観217.TextAlign = HorizontalAlignment.Center
        必観317.Location = New Point(680, 484)
        必観317.Name = "必観317"
        必観317.Size = New Size(24, 19)
        必観317.TabIndex = 116
        必観317.MaxLength = 2
        必観317.TextAlign = HorizontalAlignment.Center
        必観417.Location = New Point(710, 484)
        必観417.Name = "必観417"
        必観417.Size = New Size(24, 19)
        必観417.TabIndex = 117
        必観417.MaxLength = 2
        必観417.TextAlign = HorizontalAlignment.Center
        必評15.Location = New Point(620, 505)
        必評15.Name = "必評15"
        必評15.Size = New Size(24, 19)
        必評15.TabIndex = 118
        必評15.MaxLength = 2
        必評15.TextAlign = HorizontalAlignment.Center
        必評25.Location = New Point(650, 505)
        必評25.Name = "必評25"
        必評25.Size = New Size(24, 19)
        必評25.TabIndex = 119
        必評25.MaxLength = 2
        必評25.TextAlign = HorizontalAlignment.Center
        必評35.Location = New Point(680, 505)
        必評35.Name = "必評35"
        必評35.Size = New Size(24, 19)
        必評35.TabIndex = 120
        必評35.MaxLength = 2
        必評35.TextAlign = HorizontalAlignment.Center
        必評45.Location = New Point(710, 505)
        必評45.Name = "必評45"
        必評45.Size = New Size(24, 19)
        必評45.TabIndex = 121
        必評45.MaxLength = 2
        必評45.TextAlign = HorizontalAlignment.Center
        観点18TB.Location = New Point(10, 526)
        観点18TB.Name = "観点18TB"
        観点18TB.Size = New Size(600, 19)
        観点18TB.TabIndex = 122
        必観118.Location = New Point(620, 526)
        必観118.Name = "必観118"
        必観118.Size = New Size(24, 19)
        必観118.TabIndex = 123
        必観118.MaxLength = 2
        必観118.TextAlign = HorizontalAlignment.Center
        必観218.Location = New Point(650, 526)
        必観218.Name = "必観218"
        必観218.Size = New Size(24, 19)
        必観218.TabIndex = 124
        必観218.MaxLength = 2
        必観218.TextAlign = HorizontalAlignment.Center
        必観318.Location = New Point(680, 526)
        必観318.Name = "必観318"
        必観318.Size = New Size(24, 19)
        必観318.TabIndex = 125
        必観318.MaxLength = 2
        必観318.TextAlign = HorizontalAlignment.Center
        必観418.Location = New Point(710, 526)
        必観418.Name = "必観418"
        必観418.Size = New Size(24, 19)
        必観418.TabIndex = 126
        必観418.MaxLength = 2
        必観418.TextAlign = HorizontalAlignment.Center
        観点19TB.Location = New Point(10, 547)
        観点19TB.Name = "観点19TB"
        観点19TB.Size = New Size(600, 19)
        観点19TB.TabIndex = 127
        必観119.Location = New Point(620, 547)
        必観119.Name = "必観119"
        必観119.Size = New Size(24, 19)
        必観119.TabIndex = 128
        必観119.MaxLength = 2
        必観119.TextAlign = HorizontalAlignment.Center
        必観219.Location = New Point(650, 547)
        必観219.Name = "必観219"
        必観219.Size = New Size(24, 19)
        必観219.TabIndex = 129
        必観219.MaxLength = 2
        必観219.TextAlign = HorizontalAlignment.Center
        必観319.Location = New Point(680, 547)
        必観319.Name = "必観319"
        必観319.Size = New Size(24, 19)
        必観319.TabIndex = 130
        必観319.MaxLength = 2
        必観319.TextAlign = HorizontalAlignment.Center
        必観419.Location = New Point(710, 547)
        必観419.Name = "必観419"
        必観419.Size = New Size(24, 19)
        必観419.TabIndex = 131
        必観419.MaxLength = 2
        必観419.TextAlign = HorizontalAlignment.Center
        観点20TB.Location = New Point(10, 568)
        観点20TB.Name = "観点20TB"
        観点20TB.Size = New Size(600, 19)
        観点20TB.TabIndex = 132
        必観120.Location = New Point(620, 568)
        必観120.Name = "必観120"
        必観120.Size = New Size(24, 19)
        必観120.TabIndex = 133
        必観120.MaxLength = 2
        必観120.TextAlign = HorizontalAlignment.Center
        必観220.Location = New Point(650, 568)
        必観220.Name = "必観220"
        必観220.Size = New Size(24, 19)
        必観220.TabIndex = 134
        必観220.MaxLength = 2
        必観220.TextAlign = HorizontalAlignment.Center
        必観320.Location = New Point(680, 568)
        必観320.Name = "必観320"
        必観320.Size = New Size(24, 19)
        必観320.TabIndex = 135
        必観320.MaxLength = 2
        必観320.TextAlign = HorizontalAlignment.Center
        必観420.Location = New Point(710, 568)
        必観420.Name = "必観420"
        必観420.Size = New Size(24, 19)
        必観420.TabIndex = 136
        必観420.MaxLength = 2
        必観420.TextAlign = HorizontalAlignment.Center
        観点21TB.Location = New Point(10, 589)
        観点21TB.Name = "観点21TB"
        観点21TB.Size = New Size(600, 19)
        観点21TB.TabIndex = 137
        必観121.Location = New Point(620, 589)
        必観121.Name = "必観121"
        必観121.Size = New Size(24, 19)
        必観121.TabIndex = 138
        必観121.MaxLength = 2
        必観121.TextAlign = HorizontalAlignment.Center
        必観221.Location = New Point(650, 589)
        必観221.Name = "必観221"
        必観221.Size = New Size(24, 19)
        必観221.TabIndex = 139
        必観221.MaxLength = 2
        必観221.TextAlign = HorizontalAlignment.Center
        必観321.Location = New Point(680, 589)
        必観321.Name = "必観321"
        必観321.Size = New Size(24, 19)
        必観321.TabIndex = 140
        必観321.MaxLength = 2
        必観321.TextAlign = HorizontalAlignment.Center
        必観421.Location = New Point(710, 589)
        必観421.Name = "必観421"
        必観421.Size = New Size(24, 19)
        必観421.TabIndex = 141
        必観421.MaxLength = 2
        必観421.TextAlign = HorizontalAlignment.Center
        必評16.Location = New Point(620, 610)
        必評16.Name = "必評16"
        必評16.Size = New Size(24, 19)
        必評16.TabIndex = 142
        必評16.MaxLength = 2
        必評16.TextAlign = HorizontalAlignment.Center
        必評26.Location = New Point(650, 610)
        必評26.Name = "必評26"
        必評26.Size = New Size(24, 19)
        必評26.TabIndex = 143
        必評26.MaxLength = 2
        必評26.TextAlign = HorizontalAlignment.Center
        必評36.Location = New Point(680, 610)
        必評36.Name = "必評36"
        必評36.Size = New Size(24, 19)
        必評36.TabIndex = 144
        必評36.MaxLength = 2
        必評36.TextAlign = HorizontalAlignment.Center
        必評46.Location = New Point(710, 610)
        必評46.Name = "必評46"
        必評46.Size = New Size(24, 19)
        必評46.TabIndex = 145
        必評46.MaxLength = 2
        必評46.TextAlign = HorizontalAlignment.Center
        観点22TB.Location = New Point(10, 631)
        観点22TB.Name = "観点22TB"
        観点22TB.Size = New Size(600, 19)
        観点22TB.TabIndex = 146
        必観122.Location = New Point(620, 631)
        必観122.Name = "必観122"
        必観122.Size = New Size(24, 19)
        必観122.TabIndex = 147
        必観122.MaxLength = 2
        必観122.TextAlign = HorizontalAlignment.Center
        必観222.Location = New Point(650, 631)
        必観222.Name = "必観222"
        必観222.Size = New Size(24, 19)
        必観222.TabIndex = 148
        必観222.MaxLength = 2
        必観222.TextAlign = HorizontalAlignment.Center
        必観322.Location = New Point(680, 631)
        必観322.Name = "必観322"
        必観322.Size = New Size(24, 19)
        必観322.TabIndex = 149
        必観322.MaxLength = 2
        必観322.TextAlign = HorizontalAlignment.Center
        必観422.Location = New Point(710, 631)
        必観422.Name = "必観422"
        必観422.Size = New Size(24, 19)
        必観422.TabIndex = 150
        必観422.MaxLength = 2
        必観422.TextAlign = HorizontalAlignment.Center
        観点23TB.Location = New Point(10, 652)
        観点23TB.Name = "観点23TB"
        観点23TB.Size = New Size(600, 19)
        観点23TB.TabIndex = 151
        必観123.Location = New Point(620, 652)
        必観123.Name = "必観123"
        必観123.Size = New Size(24, 19)
        必観123.TabIndex = 152
        必観123.MaxLength = 2
        必観123.TextAlign = HorizontalAlignment.Center
        必観223.Location = New Point(650, 652)
        必観223.Name = "必観223"
        必観223.Size = New Size(24, 19)
        必観223.TabIndex = 153
        必観223.MaxLength = 2
        必観223.TextAlign = HorizontalAlignment.Center
        必観323.Location = New Point(680, 652)
        必観323.Name = "必観323"
        必観323.Size = New Size(24, 19)
        必観323.TabIndex = 154
        必観323.MaxLength = 2
        必観323.TextAlign = HorizontalAlignment.Center
        必観423.Location = New Point(710, 652)
        必観423.Name = "必観423"
        必観423.Size = New Size(24, 19)
        必観423.TabIndex = 155
        必観423.MaxLength = 2
        必観423.TextAlign = HorizontalAlignment.Center
        観点24TB.Location = New Point(10, 673)
        観点24TB.Name = "観点24TB"
        観点24TB.Size = New Size(600, 19)
        観点24TB.TabIndex = 156
        必観124.Location = New Point(620, 673)
        必観124.Name = "必観124"
        必観124.Size = New Size(24, 19)
        必観124.TabIndex = 157
        必観124.MaxLength = 2
        必観124.TextAlign = HorizontalAlignment.Center
        必観224.Location = New Point(650, 673)
        必観224.Name = "必観224"
        必観224.Size = New Size(24, 19)
        必観224.TabIndex = 158
        必観224.MaxLength = 2
        必観224.TextAlign = HorizontalAlignment.Center
        必観324.Location = New Point(680, 673)
        必観324.Name = "必観324"
        必観324.Size = New Size(24, 19)
        必観324.TabIndex = 159
        必観324.MaxLength = 2
        必観324.TextAlign = HorizontalAlignment.Center
        必観424.Location = New Point(710, 673)
        必観424.Name = "必観424"
        必観424.Size = New Size(24, 19)
        必観424.TabIndex = 160
        必観424.MaxLength = 2
        必観424.TextAlign = HorizontalAlignment.Center
        観点25TB.Location = New Point(10, 694)
        観点25TB.Name = "観点25TB"
        観点25TB.Size = New Size(600, 19)
        観点25TB.TabIndex = 161
        必観125.Location = New Point(620, 694)
        必観125.Name = "必観125"
        必観125.Size = New Size(24, 19)
        必観125.TabIndex = 162
        必観125.MaxLength = 2
        必観125.TextAlign = HorizontalAlignment.Center
        必観225.Location = New Point(650, 694)
        必観225.Name = "必観225"
        必観225.Size = New Size(24, 19)
        必観225.TabIndex = 163
        必観225.MaxLength = 2
        必観225.TextAlign = HorizontalAlignment.Center
        必観325.Location = New Point(680, 694)
        必観325.Name = "必観325"
        必観325.Size = New Size(24, 19)
        必観325.TabIndex = 164
        必観325.MaxLength = 2
        必観325.TextAlign = HorizontalAlignment.Center
        必観425.Location = New Point(710, 694)
        必観425.Name = "必観425"
        必観425.Size = New Size(24, 19)
        必観425.TabIndex = 165
        必観425.MaxLength = 2
        必観425.TextAlign = HorizontalAlignment.Center
        必評17.Location = New Point(620, 715)
        必評17.Name = "必評17"
        必評17.Size = New Size(24, 19)
        必評17.TabIndex = 166
        必評17.MaxLength = 2
        必評17.TextAlign = HorizontalAlignment.Center
        必評27.Location = New Point(650, 715)
        必評27.Name = "必評27"
        必評27.Size = New Size(24, 19)
        必評27.TabIndex = 167
        必評27.MaxLength = 2
        必評27.TextAlign = HorizontalAlignment.Center
        必評37.Location = New Point(680, 715)
        必評37.Name = "必評37"
        必評37.Size = New Size(24, 19)
        必評37.TabIndex = 168
        必評37.MaxLength = 2
        必評37.TextAlign = HorizontalAlignment.Center
        必評47.Location = New Point(710, 715)
        必評47.Name = "必評47"
        必評47.Size = New Size(24, 19)
        必評47.TabIndex = 169
        必評47.MaxLength = 2
        必評47.TextAlign = HorizontalAlignment.Center
        観点26TB.Location = New Point(10, 736)
        観点26TB.Name = "観点26TB"
        観点26TB.Size = New Size(600, 19)
        観点26TB.TabIndex = 170
        必観126.Location = New Point(620, 736)
        必観126.Name = "必観126"
        必観126.Size = New Size(24, 19)
        必観126.TabIndex = 171
        必観126.MaxLength = 2
        必観126.TextAlign = HorizontalAlignment.Center
        必観226.Location = New Point(650, 736)
        必観226.Name = "必観226"
        必観226.Size = New Size(24, 19)
        必観226.TabIndex = 172
        必観226.MaxLength = 2
        必観226.TextAlign = HorizontalAlignment.Center
        必観326.Location = New Point(680, 736)
        必観326.Name = "必観326"
        必観326.Size = New Size(24, 19)
        必観326.TabIndex = 173
        必観326.MaxLength = 2
        必観326.TextAlign = HorizontalAlignment.Center
        必観426.Location = New Point(710, 736)
        必観426.Name = "必観426"
        必観426.Size = New Size(24, 19)
        必観426.TabIndex = 174
        必観426.MaxLength = 2
        必観426.TextAlign = HorizontalAlignment.Center
        観点27TB.Location = New Point(10, 757)
        観点27TB.Name = "観点27TB"
        観点27TB.Size = New Size(600, 19)
        観点27TB.TabIndex = 175
        必観127.Location = New Point(620, 757)
        必観127.Name = "必観127"
        必観127.Size = New Size(24, 19)
        必観127.TabIndex = 176
        必観127.MaxLength = 2
        必観127.TextAlign = HorizontalAlignment.Center
        必観227.Location = New Point(650, 757)
        必観227.Name = "必観227"
        必観227.Size = New Size(24, 19)
        必観227.TabIndex = 177
        必観227.MaxLength = 2
        必観227.TextAlign = HorizontalAlignment.Center
        必観327.Location = New Point(680, 757)
        必観327.Name = "必観327"
        必観327.Size = New Size(24, 19)
        必観327.TabIndex = 178
        必観327.MaxLength = 2
        必観327.TextAlign = HorizontalAlignment.Center
        必観427.Location = New Point(710, 757)
        必観427.Name = "必観427"
        必観427.Size = New Size(24, 19)
        必観427.TabIndex = 179
        必観427.MaxLength = 2
        必観427.TextAlign = HorizontalAlignment.Center
        観点28TB.Location = New Point(10, 778)
        観点28TB.Name = "観点28TB"
        観点28TB.Size = New Size(600, 19)
        観点28TB.TabIndex = 180
        必観128.Location = New Point(620, 778)
        必観128.Name = "必観128"
        必観128.Size = New Size(24, 19)
        必観128.TabIndex = 181
        必観128.MaxLength = 2
        必観128.TextAlign = HorizontalAlignment.Center
        必観228.Location = New Point(650, 778)
        必観228.Name = "必観228"
        必観228.Size = New Size(24, 19)
        必観228.TabIndex = 182
        必観228.MaxLength = 2
        必観228.TextAlign = HorizontalAlignment.Center
        必観328.Location = New Point(680, 778)
        必観328.Name = "必観328"
        必観328.Size = New Size(24, 19)
        必観328.TabIndex = 183
        必観328.MaxLength = 2
        必観328.TextAlign = HorizontalAlignment.Center
        必観428.Location = New Point(710, 778)
        必観428.Name = "必観428"
        必観428.Size = New Size(24, 19)
        必観428.TabIndex = 184
        必観428.MaxLength = 2
        必観428.TextAlign = HorizontalAlignment.Center
        観点29TB.Location = New Point(10, 799)
        観点29TB.Name = "観点29TB"
        観点29TB.Size = New Size(600, 19)
        観点29TB.TabIndex = 185
        必観129.Location = New Point(620, 799)
        必観129.Name = "必観129"
        必観129.Size = New Size(24, 19)
        必観129.TabIndex = 186
        必観129.MaxLength = 2
        必観129.TextAlign = HorizontalAlignment.Center
        必観229.Location = New Point(650, 799)
        必観229.Name = "必観229"
        必観229.Size = New Size(24, 19)
        必観229.TabIndex = 187
        必観229.MaxLength = 2
        必観229.TextAlign = HorizontalAlignment.Center
        必観329.Location = New Point(680, 799)
        必観329.Name = "必観329"
        必観329.Size = New Size(24, 19)
        必観329.TabIndex = 188
        必観329.MaxLength = 2
        必観329.TextAlign = HorizontalAlignment.Center
        必観429.Location = New Point(710, 799)
        必観429.Name = "必観429"
        必観429.Size = New Size(24, 19)
        必観429.TabIndex = 189
        必観429.MaxLength = 2
        必観429.TextAlign = HorizontalAlignment.Center
        必評18.Location = New Point(620, 820)
        必評18.Name = "必評18"
        必評18.Size = New Size(24, 19)
        必評18.TabIndex = 190
        必評18.MaxLength = 2
        必評18.TextAlign = HorizontalAlignment.Center
        必評28.Location = New Point(650, 820)
        必評28.Name = "必評28"
        必評28.Size = New Size(24, 19)
        必評28.TabIndex = 191
        必評28.MaxLength = 2
        必評28.TextAlign = HorizontalAlignment.Center
        必評38.Location = New Point(680, 820)
        必評38.Name = "必評38"
        必評38.Size = New Size(24, 19)
        必評38.TabIndex = 192
        必評38.MaxLength = 2
        必評38.TextAlign = HorizontalAlignment.Center
        必評48.Location = New Point(710, 820)
        必評48.Name = "必評48"
        必評48.Size = New Size(24, 19)
        必評48.TabIndex = 193
        必評48.MaxLength = 2
        必評48.TextAlign = HorizontalAlignment.Center
        観点30TB.Location = New Point(10, 841)
        観点30TB.Name = "観点30TB"
        観点30TB.Size = New Size(600, 19)
        観点30TB.TabIndex = 194
        必観130.Location = New Point(620, 841)
        必観130.Name = "必観130"
        必観130.Size = New Size(24, 19)
        必観130.TabIndex = 195
        必観130.MaxLength = 2
        必観130.TextAlign = HorizontalAlignment.Center
        必観230.Location = New Point(650, 841)
        必観230.Name = "必観230"
        必観230.Size = New Size(24, 19)
        必観230.TabIndex = 196
        必観230.MaxLength = 2
        必観230.TextAlign = HorizontalAlignment.Center
        必観330.Location = New Point(680, 841)
        必観330.Name = "必観330"
        必観330.Size = New Size(24, 19)
        必観330.TabIndex = 197
        必観330.MaxLength = 2
        必観330.TextAlign = HorizontalAlignment.Center
        必観430.Location = New Point(710, 841)
        必観430.Name = "必観430"
        必観430.Size = New Size(24, 19)
        必観430.TabIndex = 198
        必観430.MaxLength = 2
        必観430.TextAlign = HorizontalAlignment.Center
        観点31TB.Location = New Point(10, 862)
        観点31TB.Name = "観点31TB"
        観点31TB.Size = New Size(600, 19)
        観点31TB.TabIndex = 199
        必観131.Location = New Point(620, 862)
        必観131.Name = "必観131"
        必観131.Size = New Size(24, 19)
        必観131.TabIndex = 200
        必観131.MaxLength = 2
        必観131.TextAlign = HorizontalAlignment.Center
        必観231.Location = New Point(650, 862)
        必観231.Name = "必観231"
        必観231.Size = New Size(24, 19)
        必観231.TabIndex = 201
        必観231.MaxLength = 2
        必観231.TextAlign = HorizontalAlignment.Center
        必観331.Location = New Point(680, 862)
        必観331.Name = "必観331"
        必観331.Size = New Size(24, 19)
        必観331.TabIndex = 202
        必観331.MaxLength = 2
        必観331.TextAlign = HorizontalAlignment.Center
        必観431.Location = New Point(710, 862)
        必観431.Name = "必観431"
        必観431.Size = New Size(24, 19)
        必観431.TabIndex = 203
        必観431.MaxLength = 2
        必観431.TextAlign = HorizontalAlignment.Center
        観点32TB.Location = New Point(10, 883)
        観点32TB.Name = "観点32TB"
        観点32TB.Size = New Size(600, 19)
        観点32TB.TabIndex = 204
        必観132.Location = New Point(620, 883)
        必観132.Name = "必観132"
        必観132.Size = New Size(24, 19)
        必観132.TabIndex = 205
        必観132.MaxLength = 2
        必観132.TextAlign = HorizontalAlignment.Center
        必観232.Location = New Point(650, 883)
        必観232.Name = "必観232"
        必観232.Size = New Size(24, 19)
        必観232.TabIndex = 206
        必観232.MaxLength = 2
        必観232.TextAlign = HorizontalAlignment.Center
        必観332.Location = New Point(680, 883)
        必観332.Name = "必観332"
        必観332.Size = New Size(24, 19)
        必観332.TabIndex = 207
        必観332.MaxLength = 2
        必観332.TextAlign = HorizontalAlignment.Center
        必観432.Location = New Point(710, 883)
        必観432.Name = "必観432"
        必観432.Size = New Size(24, 19)
        必観432.TabIndex = 208
        必観432.MaxLength = 2
        必観432.TextAlign = HorizontalAlignment.Center
        観点33TB.Location = New Point(10, 904)
        観点33TB.Name = "観点33TB"
        観点33TB.Size = New Size(600, 19)
        観点33TB.TabIndex = 209
        必観133.Location = New Point(620, 904)
        必観133.Name = "必観133"
        必観133.Size = New Size(24, 19)
        必観133.TabIndex = 210
        必観133.MaxLength = 2
        必観133.TextAlign = HorizontalAlignment.Center
        必観233.Location = New Point(650, 904)
        必観233.Name = "必観233"
        必観233.Size = New Size(24, 19)
        必観233.TabIndex = 211
        必観233.MaxLength = 2
        必観233.TextAlign = HorizontalAlignment.Center
        必観333.Location = New Point(680, 904)
        必観333.Name = "必観333"
        必観333.Size = New Size(24, 19)
        必観333.TabIndex = 212
        必観333.MaxLength = 2
        必観333.TextAlign = HorizontalAlignment.Center
        必観433.Location = New Point(710, 904)
        必観433.Name = "必観433"
        必観433.Size = New Size(24, 19)
        必観433.TabIndex = 213
        必観433.MaxLength = 2
        必観433.TextAlign = HorizontalAlignment.Center
        必評19.Location = New Point(620, 925)
        必評19.Name = "必評19"
        必評19.Size = New Size(24, 19)
        必評19.TabIndex = 214
        必評19.MaxLength = 2
        必評19.TextAlign = HorizontalAlignment.Center
        必評29.Location = New Point(650, 925)
        必評29.Name = "必評29"
        必評29.Size = New Size(24, 19)
        必評29.TabIndex = 215
        必評29.MaxLength = 2
        必評29.TextAlign = HorizontalAlignment.Center
        必評39.Location = New Point(680, 925)
        必評39.Name = "必評39"
        必評39.Size = New Size(24, 19)
        必評39.TabIndex = 216
        必評39.MaxLength = 2
        必評39.TextAlign = HorizontalAlignment.Center
        必評49.Location = New Point(710, 925)
        必評49.Name = "必評49"
        必評49.Size = New Size(24, 19)
        必評49.TabIndex = 217
        必評49.MaxLength = 2
        必評49.TextAlign = HorizontalAlignment.Center
        観点34TB.Location = New Point(10, 946)
        観点34TB.Name = "観点34TB"
        観点34TB.Size = New Size(600, 19)
        観点34TB.TabIndex = 218
        必観134.Location = New Point(620, 946)
        必観134.Name = "必観134"
        必観134.Size = New Size(24, 19)
        必観134.TabIndex = 219
        必観134.MaxLength = 2
        必観134.TextAlign = HorizontalAlignment.Center
        必観234.Location = New Point(650, 946)
        必観234.Name = "必観234"
        必観234.Size = New Size(24, 19)
        必観234.TabIndex = 220
        必観234.MaxLength = 2
        必観234.TextAlign = HorizontalAlignment.Center
        必観334.Location = New Point(680, 946)
        必観334.Name = "必観334"
        必観334.Size = New Size(24, 19)
        必観334.TabIndex = 221
        必観334.MaxLength = 2
        必観334.TextAlign = HorizontalAlignment.Center
        必観434.Location = New Point(710, 946)
        必観434.Name = "必観434"
        必観434.Size = New Size(24, 19)
        必観434.TabIndex = 222
        必観434.MaxLength = 2
        必観434.TextAlign = HorizontalAlignment.Center
        観点35TB.Location = New Point(10, 967)
        観点35TB.Name = "観点35TB"
        観点35TB.Size = New Size(600, 19)
        観点35TB.TabIndex = 223
        必観135.Location = New Point(620, 967)
        必観135.Name = "必観135"
        必観135.Size = New Size(24, 19)
        必観135.TabIndex = 224
        必観135.MaxLength = 2
        必観135.TextAlign = HorizontalAlignment.Center
        必観235.Location = New Point(650, 967)
        必観235.Name = "必観235"
        必観235.Size = New Size(24, 19)
        必観235.TabIndex = 225
        必観235.MaxLength = 2
        必観235.TextAlign = HorizontalAlignment.Center
        必観335.Location = New Point(680, 967)
        必観335.Name = "必観335"
        必観335.Size = New Size(24, 19)
        必観335.TabIndex = 226
        必観335.MaxLength = 2
        必観335.TextAlign = HorizontalAlignment.Center
        必観435.Location = New Point(710, 967)
        必観435.Name = "必観435"
        必観435.Size = New Size(24, 19)
        必観435.TabIndex = 227
        必観435.MaxLength = 2
        必観435.TextAlign = HorizontalAlignment.Center
        観点36TB.Location = New Point(10, 988)
        観点36TB.Name = "観点36TB"
        観点36TB.Size = New Size(600, 19)
        観点36TB.TabIndex = 228
        必観136.Location = New Point(620, 988)
        必観136.Name = "必観136"
        必観136.Size = New Size(24, 19)
        必観136.TabIndex = 229
        必観136.MaxLength = 2
        必観136.TextAlign = HorizontalAlignment.Center
        必観236.Location = New Point(650, 988)
        必観236.Name = "必観236"
        必観236.Size = New Size(24, 19)
        必観236.TabIndex = 230
        必観236.MaxLength = 2
        必観236.TextAlign = HorizontalAlignment.Center
        必観336.Location = New Point(680, 988)
        必観336.Name = "必観336"
        必観336.Size = New Size(24, 19)
        必観336.TabIndex = 231
        必観336.MaxLength = 2
        必観336.TextAlign = HorizontalAlignment.Center
        必観436.Location = New Point(710, 988)
        必観436.Name = "必観436"
        必観436.Size = New Size(24, 19)
        必観436.TabIndex = 232
        必観436.MaxLength = 2
        必観436.TextAlign = HorizontalAlignment.Center
        観点37TB.Location = New Point(10, 1009)
        観点37TB.Name = "観点37TB"
        観点37TB.Size = New Size(600, 19)
        観点37TB.TabIndex = 233
        必観137.Location = New Point(620, 1009)
        必観137.Name = "必観137"
        必観137.Size = New Size(24, 19)
        必観137.TabIndex = 234
        必観137.MaxLength = 2
        必観137.TextAlign = HorizontalAlignment.Center
        必観237.Location = New Point(650, 1009)
        必観237.Name = "必観237"
        必観237.Size = New Size(24, 19)
        必観237.TabIndex = 235
        必観237.MaxLength = 2
        必観237.TextAlign = HorizontalAlignment.Center
        必観337.Location = New Point(680, 1009)
        必観337.Name = "必観337"
        必観337.Size = New Size(24, 19)
        必観337.TabIndex = 236
        必観337.MaxLength = 2
        必観337.TextAlign = HorizontalAlignment.Center
        必観437.Location = New Point(710, 1009)
        必観437.Name = "必観437"
        必観437.Size = New Size(24, 19)
        必観437.TabIndex = 237
        必観437.MaxLength = 2
        必観437.TextAlign = HorizontalAlignment.Center
        Panel3.AutoScroll = True
        Panel3.Controls.Add(標準項目の表示BT)
        Panel3.Controls.Add(授業日数全員BT)
        Panel3.Controls.Add(活動項目取込BT)
        Panel3.Controls.Add(活動項目保存BT)
        Panel3.Controls.Add(出欠備考CHB)
        Panel3.Controls.Add(生徒会前CHB)
        Panel3.Controls.Add(生徒会後CHB)
        Panel3.Controls.Add(教科CHB)
        Panel3.Controls.Add(部活動CHB)
        Panel3.Controls.Add(その他CHB)
        Panel3.Controls.Add(Label26)
        Panel3.Controls.Add(上下TB3)
        Panel3.Controls.Add(上下Num3)
        Panel3.Controls.Add(Label27)
        Panel3.Controls.Add(左右TB3)
        Panel3.Controls.Add(左右Num3)
        Panel3.Controls.Add(様子1TB)
        Panel3.Controls.Add(様子2TB)
        Panel3.Controls.Add(様子3TB)
        Panel3.Controls.Add(様子4TB)
        Panel3.Controls.Add(様子5TB)
        Panel3.Controls.Add(様子6TB)
        Panel3.Controls.Add(様子7TB)
        Panel3.Controls.Add(様子8TB)
        Panel3.Controls.Add(様子9TB)
        Panel3.Controls.Add(様子10TB)
        Panel3.Controls.Add(様子11TB)
        Panel3.Controls.Add(様子12TB)
        Panel3.Controls.Add(様子13TB)
        Panel3.Controls.Add(Label4)
        Panel3.Controls.Add(TB448)
        Panel3.Controls.Add(TB449)
        Panel3.Controls.Add(TB450)
        Panel3.Controls.Add(Label5)
        Panel3.Controls.Add(TB451)
        Panel3.Controls.Add(TB452)
        Panel3.Controls.Add(TB453)
        Panel3.Controls.Add(TB454)
        Panel3.Controls.Add(TB455)
        Panel3.Controls.Add(TB456)
        Panel3.Controls.Add(TB457)
        Panel3.Controls.Add(TB458)
        Panel3.Controls.Add(TB459)
        Panel3.Controls.Add(TB460)
        Panel3.Controls.Add(TB461)
        Panel3.Controls.Add(TB462)
        Panel3.Controls.Add(Label6)
        Panel3.Controls.Add(TB465)
        Panel3.Controls.Add(TB466)
        Panel3.Controls.Add(TB467)
        Panel3.Controls.Add(TB468)
        Panel3.Controls.Add(TB469)
        Panel3.Controls.Add(TB470)
        Panel3.Controls.Add(TB471)
        Panel3.Controls.Add(TB472)
        Panel3.Controls.Add(TB473)
        Panel3.Controls.Add(TB474)
        Panel3.Controls.Add(TB475)
        Panel3.Controls.Add(TB476)
        Panel3.Controls.Add(TB477)
        Panel3.Controls.Add(TB478)
        Panel3.Controls.Add(TB479)
        Panel3.Controls.Add(TB480)
        Panel3.Controls.Add(TB481)
        Panel3.Controls.Add(TB482)
        Panel3.Controls.Add(TB483)
        Panel3.Controls.Add(TB484)
        Panel3.Controls.Add(TB485)
        Panel3.Controls.Add(TB486)
        Panel3.Controls.Add(TB487)
        Panel3.Controls.Add(TB488)
        Panel3.Controls.Add(TB489)
        Panel3.Controls.Add(TB490)
        Panel3.Controls.Add(TB491)
        Panel3.Controls.Add(TB492)
        Panel3.Controls.Add(TB493)
        Panel3.Controls.Add(TB494)
        Panel3.Controls.Add(TB495)
        Panel3.Controls.Add(TB496)
        Panel3.Controls.Add(TB497)
        Panel3.Controls.Add(TB498)
        Panel3.Controls.Add(TB499)
        Panel3.Controls.Add(TB500)
        Panel3.Controls.Add(TB501)
        Panel3.Controls.Add(TB502)
        Panel3.Controls.Add(TB503)
        Panel3.Controls.Add(TB504)
        Panel3.Controls.Add(TB505)
        Panel3.Controls.Add(TB506)
        Panel3.Controls.Add(TB507)
        Panel3.Controls.Add(TB508)
        Panel3.Controls.Add(TB509)
        Panel3.Controls.Add(TB510)
        Panel3.Controls.Add(TB511)
        Panel3.Controls.Add(TB512)
        Panel3.Controls.Add(TB513)
        Panel3.Controls.Add(TB514)
        Panel3.Controls.Add(TB515)
        Panel3.Controls.Add(TB516)
        Panel3.Controls.Add(TB517)
        Panel3.Controls.Add(TB518)
        Panel3.Controls.Add(TB519)
        Panel3.Controls.Add(TB520)
        Panel3.Controls.Add(TB521)
        Panel3.Controls.Add(TB522)
        Panel3.Controls.Add(TB523)
        Panel3.Controls.Add(TB524)
        Panel3.Controls.Add(TB525)
        Panel3.Controls.Add(TB526)
        Panel3.Controls.Add(TB527)
        Panel3.Controls.Add(TB528)
        Panel3.Controls.Add(TB529)
        Panel3.Controls.Add(TB530)
        Panel3.Controls.Add(TB531)
        Panel3.Controls.Add(TB532)
        Panel3.Controls.Add(TB533)
        Panel3.Controls.Add(TB534)
        Panel3.Controls.Add(TB535)
        Panel3.Controls.Add(TB536)
        Panel3.Controls.Add(TB537)
        Panel3.Controls.Add(TB538)
        Panel3.Controls.Add(TB539)
        Panel3.Controls.Add(TB540)
        Panel3.Controls.Add(TB541)
        Panel3.Controls.Add(TB542)
        Panel3.Controls.Add(Label29)
        Panel3.Controls.Add(TB543)
        Panel3.Controls.Add(Label28)
        Panel3.Controls.Add(TB545)
        Panel3.Controls.Add(TB546)
        Panel3.Controls.Add(TB547)
        Panel3.Controls.Add(印鑑Lb15)
        Panel3.Controls.Add(印鑑担TB)
        Panel3.Controls.Add(印鑑Lb16)
        Panel3.Controls.Add(印鑑担サイズTB)
        Panel3.Controls.Add(印鑑Lb17)
        Panel3.Controls.Add(印鑑担左右TB)
        Panel3.Controls.Add(印鑑担左右Num)
        Panel3.Controls.Add(印鑑Lb18)
        Panel3.Controls.Add(印鑑担上下TB)
        Panel3.Controls.Add(印鑑担上下Num)
        Panel3.Controls.Add(印鑑担PB)
        Panel3.Controls.Add(印削担BT)
        Panel3.Dock = DockStyle.Fill
        Panel3.Name = "Panel3"
        Panel3.TabIndex = 0
        標準項目の表示BT.Location = New Point(10, 8)
        標準項目の表示BT.Name = "標準項目の表示BT"
        標準項目の表示BT.Size = New Size(130, 23)
        標準項目の表示BT.TabIndex = 0
        標準項目の表示BT.Text = "標準項目の表示"
        標準項目の表示BT.UseVisualStyleBackColor = True
        授業日数全員BT.Location = New Point(146, 8)
        授業日数全員BT.Name = "授業日数全員BT"
        授業日数全員BT.Size = New Size(110, 23)
        授業日数全員BT.TabIndex = 1
        授業日数全員BT.Text = "授業日数全員"
        授業日数全員BT.UseVisualStyleBackColor = True
        活動項目取込BT.Location = New Point(262, 8)
        活動項目取込BT.Name = "活動項目取込BT"
        活動項目取込BT.Size = New Size(100, 23)
        活動項目取込BT.TabIndex = 2
        活動項目取込BT.Text = "活動項目取込"
        活動項目取込BT.UseVisualStyleBackColor = True
        活動項目保存BT.Location = New Point(368, 8)
        活動項目保存BT.Name = "活動項目保存BT"
        活動項目保存BT.Size = New Size(100, 23)
        活動項目保存BT.TabIndex = 3
        活動項目保存BT.Text = "活動項目保存"
        活動項目保存BT.UseVisualStyleBackColor = True
        出欠備考CHB.Location = New Point(474, 8)
        出欠備考CHB.Name = "出欠備考CHB"
        出欠備考CHB.Size = New Size(70, 18)
        出欠備考CHB.TabIndex = 4
        出欠備考CHB.Text = "出欠備考"
        出欠備考CHB.UseVisualStyleBackColor = True
        生徒会前CHB.Location = New Point(550, 8)
        生徒会前CHB.Name = "生徒会前CHB"
        生徒会前CHB.Size = New Size(70, 18)
        生徒会前CHB.TabIndex = 5
        生徒会前CHB.Text = "生徒会前"
        生徒会前CHB.UseVisualStyleBackColor = True
        生徒会後CHB.Location = New Point(626, 8)
        生徒会後CHB.Name = "生徒会後CHB"
        生徒会後CHB.Size = New Size(70, 18)
        生徒会後CHB.TabIndex = 6
        生徒会後CHB.Text = "生徒会後"
        生徒会後CHB.UseVisualStyleBackColor = True
        教科CHB.Location = New Point(702, 8)
        教科CHB.Name = "教科CHB"
        教科CHB.Size = New Size(50, 18)
        教科CHB.TabIndex = 7
        教科CHB.Text = "教科"
        教科CHB.UseVisualStyleBackColor = True
        部活動CHB.Location = New Point(758, 8)
        部活動CHB.Name = "部活動CHB"
        部活動CHB.Size = New Size(60, 18)
        部活動CHB.TabIndex = 8
        部活動CHB.Text = "部活動"
        部活動CHB.UseVisualStyleBackColor = True
        その他CHB.Location = New Point(824, 8)
        その他CHB.Name = "その他CHB"
        その他CHB.Size = New Size(60, 18)
        その他CHB.TabIndex = 9
        その他CHB.Text = "その他"
        その他CHB.UseVisualStyleBackColor = True
        Label26.Location = New Point(10, 36)
        Label26.Name = "Label26"
        Label26.Size = New Size(80, 16)
        Label26.TabIndex = 10
        Label26.Text = "上(+)下(-)mm"
        Label26.TextAlign = ContentAlignment.MiddleLeft
        上下TB3.Location = New Point(96, 36)
        上下TB3.Name = "上下TB3"
        上下TB3.Size = New Size(40, 19)
        上下TB3.TabIndex = 11
        上下Num3.Location = New Point(142, 36)
        上下Num3.Name = "上下Num3"
        上下Num3.Size = New Size(56, 19)
        上下Num3.TabIndex = 12
        上下Num3.DecimalPlaces = 1
        上下Num3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        上下Num3.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        上下Num3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Label27.Location = New Point(204, 36)
        Label27.Name = "Label27"
        Label27.Size = New Size(80, 16)
        Label27.TabIndex = 13
        Label27.Text = "右(+)左(-)mm"
        Label27.TextAlign = ContentAlignment.MiddleLeft
        左右TB3.Location = New Point(290, 36)
        左右TB3.Name = "左右TB3"
        左右TB3.Size = New Size(40, 19)
        左右TB3.TabIndex = 14
        左右Num3.Location = New Point(336, 36)
        左右Num3.Name = "左右Num3"
        左右Num3.Size = New Size(56, 19)
        左右Num3.TabIndex = 15
        左右Num3.DecimalPlaces = 1
        左右Num3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        左右Num3.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        左右Num3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        様子1TB.Location = New Point(10, 64)
        様子1TB.Name = "様子1TB"
        様子1TB.Size = New Size(290, 19)
        様子1TB.TabIndex = 16
        様子2TB.Location = New Point(10, 86)
        様子2TB.Name = "様子2TB"
        様子2TB.Size = New Size(290, 19)
        様子2TB.TabIndex = 17
        様子3TB.Location = New Point(10, 108)
        様子3TB.Name = "様子3TB"
        様子3TB.Size = New Size(290, 19)
        様子3TB.TabIndex = 18
        様子4TB.Location = New Point(10, 130)
        様子4TB.Name = "様子4TB"
        様子4TB.Size = New Size(290, 19)
        様子4TB.TabIndex = 19
        様子5TB.Location = New Point(10, 152)
        様子5TB.Name = "様子5TB"
        様子5TB.Size = New Size(290, 19)
        様子5TB.TabIndex = 20
        様子6TB.Location = New Point(10, 174)
        様子6TB.Name = "様子6TB"
        様子6TB.Size = New Size(290, 19)
        様子6TB.TabIndex = 21
        様子7TB.Location = New Point(10, 196)
        様子7TB.Name = "様子7TB"
        様子7TB.Size = New Size(290, 19)
        様子7TB.TabIndex = 22
        様子8TB.Location = New Point(10, 218)
        様子8TB.Name = "様子8TB"
        様子8TB.Size = New Size(290, 19)
        様子8TB.TabIndex = 23
        様子9TB.Location = New Point(10, 240)
        様子9TB.Name = "様子9TB"
        様子9TB.Size = New Size(290, 19)
        様子9TB.TabIndex = 24
        様子10TB.Location = New Point(10, 262)
        様子10TB.Name = "様子10TB"
        様子10TB.Size = New Size(290, 19)
        様子10TB.TabIndex = 25
        様子11TB.Location = New Point(10, 284)
        様子11TB.Name = "様子11TB"
        様子11TB.Size = New Size(290, 19)
        様子11TB.TabIndex = 26
        様子12TB.Location = New Point(10, 306)
        様子12TB.Name = "様子12TB"
        様子12TB.Size = New Size(290, 19)
        様子12TB.TabIndex = 27
        様子13TB.Location = New Point(10, 328)
        様子13TB.Name = "様子13TB"
        様子13TB.Size = New Size(290, 19)
        様子13TB.TabIndex = 28
        Label4.Location = New Point(320, 64)
        Label4.Name = "Label4"
        Label4.Size = New Size(300, 16)
        Label4.TabIndex = 29
        Label4.Text = "総合的な学習の時間（１・２・３学期）"
        TB448.Location = New Point(320, 82)
        TB448.Name = "TB448"
        TB448.Size = New Size(190, 70)
        TB448.TabIndex = 30
        TB448.Multiline = True
        TB448.ScrollBars = ScrollBars.Vertical
        TB449.Location = New Point(520, 82)
        TB449.Name = "TB449"
        TB449.Size = New Size(190, 70)
        TB449.TabIndex = 31
        TB449.Multiline = True
        TB449.ScrollBars = ScrollBars.Vertical
        TB450.Location = New Point(720, 82)
        TB450.Name = "TB450"
        TB450.Size = New Size(190, 70)
        TB450.TabIndex = 32
        TB450.Multiline = True
        TB450.ScrollBars = ScrollBars.Vertical
        Label5.Location = New Point(320, 158)
        Label5.Name = "Label5"
        Label5.Size = New Size(400, 16)
        Label5.TabIndex = 33
        Label5.Text = "特別活動（学級活動・生徒会・学校行事・その他）"
        TB451.Location = New Point(320, 176)
        TB451.Name = "TB451"
        TB451.Size = New Size(190, 40)
        TB451.TabIndex = 34
        TB451.Multiline = True
        TB451.ScrollBars = ScrollBars.Vertical
        TB452.Location = New Point(320, 220)
        TB452.Name = "TB452"
        TB452.Size = New Size(190, 40)
        TB452.TabIndex = 35
        TB452.Multiline = True
        TB452.ScrollBars = ScrollBars.Vertical
        TB453.Location = New Point(320, 264)
        TB453.Name = "TB453"
        TB453.Size = New Size(190, 40)
        TB453.TabIndex = 36
        TB453.Multiline = True
        TB453.ScrollBars = ScrollBars.Vertical
        TB454.Location = New Point(320, 308)
        TB454.Name = "TB454"
        TB454.Size = New Size(190, 40)
        TB454.TabIndex = 37
        TB454.Multiline = True
        TB454.ScrollBars = ScrollBars.Vertical
        TB455.Location = New Point(520, 176)
        TB455.Name = "TB455"
        TB455.Size = New Size(190, 40)
        TB455.TabIndex = 38
        TB455.Multiline = True
        TB455.ScrollBars = ScrollBars.Vertical
        TB456.Location = New Point(520, 220)
        TB456.Name = "TB456"
        TB456.Size = New Size(190, 40)
        TB456.TabIndex = 39
        TB456.Multiline = True
        TB456.ScrollBars = ScrollBars.Vertical
        TB457.Location = New Point(520, 264)
        TB457.Name = "TB457"
        TB457.Size = New Size(190, 40)
        TB457.TabIndex = 40
        TB457.Multiline = True
        TB457.ScrollBars = ScrollBars.Vertical
        TB458.Location = New Point(520, 308)
        TB458.Name = "TB458"
        TB458.Size = New Size(190, 40)
        TB458.TabIndex = 41
        TB458.Multiline = True
        TB458.ScrollBars = ScrollBars.Vertical
        TB459.Location = New Point(720, 176)
        TB459.Name = "TB459"
        TB459.Size = New Size(190, 40)
        TB459.TabIndex = 42
        TB459.Multiline = True
        TB459.ScrollBars = ScrollBars.Vertical
        TB460.Location = New Point(720, 220)
        TB460.Name = "TB460"
        TB460.Size = New Size(190, 40)
        TB460.TabIndex = 43
        TB460.Multiline = True
        TB460.ScrollBars = ScrollBars.Vertical
        TB461.Location = New Point(720, 264)
        TB461.Name = "TB461"
        TB461.Size = New Size(190, 40)
        TB461.TabIndex = 44
        TB461.Multiline = True
        TB461.ScrollBars = ScrollBars.Vertical
        TB462.Location = New Point(720, 308)
        TB462.Name = "TB462"
        TB462.Size = New Size(190, 40)
        TB462.TabIndex = 45
        TB462.Multiline = True
        TB462.ScrollBars = ScrollBars.Vertical
        Label6.Location = New Point(10, 360)
        Label6.Name = "Label6"
        Label6.Size = New Size(300, 16)
        Label6.TabIndex = 46
        Label6.Text = "出欠（授業日数・出停忌引・欠席・出席・遅刻・早退）"
        TB465.Location = New Point(10, 380)
        TB465.Name = "TB465"
        TB465.Size = New Size(36, 19)
        TB465.TabIndex = 47
        TB465.TextAlign = HorizontalAlignment.Center
        TB466.Location = New Point(50, 380)
        TB466.Name = "TB466"
        TB466.Size = New Size(36, 19)
        TB466.TabIndex = 48
        TB466.TextAlign = HorizontalAlignment.Center
        TB467.Location = New Point(90, 380)
        TB467.Name = "TB467"
        TB467.Size = New Size(36, 19)
        TB467.TabIndex = 49
        TB467.TextAlign = HorizontalAlignment.Center
        TB468.Location = New Point(130, 380)
        TB468.Name = "TB468"
        TB468.Size = New Size(36, 19)
        TB468.TabIndex = 50
        TB468.TextAlign = HorizontalAlignment.Center
        TB468.ReadOnly = True
        TB468.TabStop = False
        TB469.Location = New Point(170, 380)
        TB469.Name = "TB469"
        TB469.Size = New Size(36, 19)
        TB469.TabIndex = 51
        TB469.TextAlign = HorizontalAlignment.Center
        TB470.Location = New Point(210, 380)
        TB470.Name = "TB470"
        TB470.Size = New Size(36, 19)
        TB470.TabIndex = 52
        TB470.TextAlign = HorizontalAlignment.Center
        TB471.Location = New Point(10, 401)
        TB471.Name = "TB471"
        TB471.Size = New Size(36, 19)
        TB471.TabIndex = 53
        TB471.TextAlign = HorizontalAlignment.Center
        TB472.Location = New Point(50, 401)
        TB472.Name = "TB472"
        TB472.Size = New Size(36, 19)
        TB472.TabIndex = 54
        TB472.TextAlign = HorizontalAlignment.Center
        TB473.Location = New Point(90, 401)
        TB473.Name = "TB473"
        TB473.Size = New Size(36, 19)
        TB473.TabIndex = 55
        TB473.TextAlign = HorizontalAlignment.Center
        TB474.Location = New Point(130, 401)
        TB474.Name = "TB474"
        TB474.Size = New Size(36, 19)
        TB474.TabIndex = 56
        TB474.TextAlign = HorizontalAlignment.Center
        TB474.ReadOnly = True
        TB474.TabStop = False
        TB475.Location = New Point(170, 401)
        TB475.Name = "TB475"
        TB475.Size = New Size(36, 19)
        TB475.TabIndex = 57
        TB475.TextAlign = HorizontalAlignment.Center
        TB476.Location = New Point(210, 401)
        TB476.Name = "TB476"
        TB476.Size = New Size(36, 19)
        TB476.TabIndex = 58
        TB476.TextAlign = HorizontalAlignment.Center
        TB477.Location = New Point(10, 422)
        TB477.Name = "TB477"
        TB477.Size = New Size(36, 19)
        TB477.TabIndex = 59
        TB477.TextAlign = HorizontalAlignment.Center
        TB478.Location = New Point(50, 422)
        TB478.Name = "TB478"
        TB478.Size = New Size(36, 19)
        TB478.TabIndex = 60
        TB478.TextAlign = HorizontalAlignment.Center
        TB479.Location = New Point(90, 422)
        TB479.Name = "TB479"
        TB479.Size = New Size(36, 19)
        TB479.TabIndex = 61
        TB479.TextAlign = HorizontalAlignment.Center
        TB480.Location = New Point(130, 422)
        TB480.Name = "TB480"
        TB480.Size = New Size(36, 19)
        TB480.TabIndex = 62
        TB480.TextAlign = HorizontalAlignment.Center
        TB480.ReadOnly = True
        TB480.TabStop = False
        TB481.Location = New Point(170, 422)
        TB481.Name = "TB481"
        TB481.Size = New Size(36, 19)
        TB481.TabIndex = 63
        TB481.TextAlign = HorizontalAlignment.Center
        TB482.Location = New Point(210, 422)
        TB482.Name = "TB482"
        TB482.Size = New Size(36, 19)
        TB482.TabIndex = 64
        TB482.TextAlign = HorizontalAlignment.Center
        TB483.Location = New Point(10, 443)
        TB483.Name = "TB483"
        TB483.Size = New Size(36, 19)
        TB483.TabIndex = 65
        TB483.TextAlign = HorizontalAlignment.Center
        TB484.Location = New Point(50, 443)
        TB484.Name = "TB484"
        TB484.Size = New Size(36, 19)
        TB484.TabIndex = 66
        TB484.TextAlign = HorizontalAlignment.Center
        TB485.Location = New Point(90, 443)
        TB485.Name = "TB485"
        TB485.Size = New Size(36, 19)
        TB485.TabIndex = 67
        TB485.TextAlign = HorizontalAlignment.Center
        TB486.Location = New Point(130, 443)
        TB486.Name = "TB486"
        TB486.Size = New Size(36, 19)
        TB486.TabIndex = 68
        TB486.TextAlign = HorizontalAlignment.Center
        TB486.ReadOnly = True
        TB486.TabStop = False
        TB487.Location = New Point(170, 443)
        TB487.Name = "TB487"
        TB487.Size = New Size(36, 19)
        TB487.TabIndex = 69
        TB487.TextAlign = HorizontalAlignment.Center
        TB488.Location = New Point(210, 443)
        TB488.Name = "TB488"
        TB488.Size = New Size(36, 19)
        TB488.TabIndex = 70
        TB488.TextAlign = HorizontalAlignment.Center
        TB489.Location = New Point(10, 464)
        TB489.Name = "TB489"
        TB489.Size = New Size(36, 19)
        TB489.TabIndex = 71
        TB489.TextAlign = HorizontalAlignment.Center
        TB490.Location = New Point(50, 464)
        TB490.Name = "TB490"
        TB490.Size = New Size(36, 19)
        TB490.TabIndex = 72
        TB490.TextAlign = HorizontalAlignment.Center
        TB491.Location = New Point(90, 464)
        TB491.Name = "TB491"
        TB491.Size = New Size(36, 19)
        TB491.TabIndex = 73
        TB491.TextAlign = HorizontalAlignment.Center
        TB492.Location = New Point(130, 464)
        TB492.Name = "TB492"
        TB492.Size = New Size(36, 19)
        TB492.TabIndex = 74
        TB492.TextAlign = HorizontalAlignment.Center
        TB492.ReadOnly = True
        TB492.TabStop = False
        TB493.Location = New Point(170, 464)
        TB493.Name = "TB493"
        TB493.Size = New Size(36, 19)
        TB493.TabIndex = 75
        TB493.TextAlign = HorizontalAlignment.Center
        TB494.Location = New Point(210, 464)
        TB494.Name = "TB494"
        TB494.Size = New Size(36, 19)
        TB494.TabIndex = 76
        TB494.TextAlign = HorizontalAlignment.Center
        TB495.Location = New Point(10, 485)
        TB495.Name = "TB495"
        TB495.Size = New Size(36, 19)
        TB495.TabIndex = 77
        TB495.TextAlign = HorizontalAlignment.Center
        TB496.Location = New Point(50, 485)
        TB496.Name = "TB496"
        TB496.Size = New Size(36, 19)
        TB496.TabIndex = 78
        TB496.TextAlign = HorizontalAlignment.Center
        TB497.Location = New Point(90, 485)
        TB497.Name = "TB497"
        TB497.Size = New Size(36, 19)
        TB497.TabIndex = 79
        TB497.TextAlign = HorizontalAlignment.Center
        TB498.Location = New Point(130, 485)
        TB498.Name = "TB498"
        TB498.Size = New Size(36, 19)
        TB498.TabIndex = 80
        TB498.TextAlign = HorizontalAlignment.Center
        TB498.ReadOnly = True
        TB498.TabStop = False
        TB499.Location = New Point(170, 485)
        TB499.Name = "TB499"
        TB499.Size = New Size(36, 19)
        TB499.TabIndex = 81
        TB499.TextAlign = HorizontalAlignment.Center
        TB500.Location = New Point(210, 485)
        TB500.Name = "TB500"
        TB500.Size = New Size(36, 19)
        TB500.TabIndex = 82
        TB500.TextAlign = HorizontalAlignment.Center
        TB501.Location = New Point(10, 506)
        TB501.Name = "TB501"
        TB501.Size = New Size(36, 19)
        TB501.TabIndex = 83
        TB501.TextAlign = HorizontalAlignment.Center
        TB502.Location = New Point(50, 506)
        TB502.Name = "TB502"
        TB502.Size = New Size(36, 19)
        TB502.TabIndex = 84
        TB502.TextAlign = HorizontalAlignment.Center
        TB503.Location = New Point(90, 506)
        TB503.Name = "TB503"
        TB503.Size = New Size(36, 19)
        TB503.TabIndex = 85
        TB503.TextAlign = HorizontalAlignment.Center
        TB504.Location = New Point(130, 506)
        TB504.Name = "TB504"
        TB504.Size = New Size(36, 19)
        TB504.TabIndex = 86
        TB504.TextAlign = HorizontalAlignment.Center
        TB504.ReadOnly = True
        TB504.TabStop = False
        TB505.Location = New Point(170, 506)
        TB505.Name = "TB505"
        TB505.Size = New Size(36, 19)
        TB505.TabIndex = 87
        TB505.TextAlign = HorizontalAlignment.Center
        TB506.Location = New Point(210, 506)
        TB506.Name = "TB506"
        TB506.Size = New Size(36, 19)
        TB506.TabIndex = 88
        TB506.TextAlign = HorizontalAlignment.Center
        TB507.Location = New Point(10, 527)
        TB507.Name = "TB507"
        TB507.Size = New Size(36, 19)
        TB507.TabIndex = 89
        TB507.TextAlign = HorizontalAlignment.Center
        TB508.Location = New Point(50, 527)
        TB508.Name = "TB508"
        TB508.Size = New Size(36, 19)
        TB508.TabIndex = 90
        TB508.TextAlign = HorizontalAlignment.Center
        TB509.Location = New Point(90, 527)
        TB509.Name = "TB509"
        TB509.Size = New Size(36, 19)
        TB509.TabIndex = 91
        TB509.TextAlign = HorizontalAlignment.Center
        TB510.Location = New Point(130, 527)
        TB510.Name = "TB510"
        TB510.Size = New Size(36, 19)
        TB510.TabIndex = 92
        TB510.TextAlign = HorizontalAlignment.Center
        TB510.ReadOnly = True
        TB510.TabStop = False
        TB511.Location = New Point(170, 527)
        TB511.Name = "TB511"
        TB511.Size = New Size(36, 19)
        TB511.TabIndex = 93
        TB511.TextAlign = HorizontalAlignment.Center
        TB512.Location = New Point(210, 527)
        TB512.Name = "TB512"
        TB512.Size = New Size(36, 19)
        TB512.TabIndex = 94
        TB512.TextAlign = HorizontalAlignment.Center
        TB513.Location = New Point(10, 548)
        TB513.Name = "TB513"
        TB513.Size = New Size(36, 19)
        TB513.TabIndex = 95
        TB513.TextAlign = HorizontalAlignment.Center
        TB514.Location = New Point(50, 548)
        TB514.Name = "TB514"
        TB514.Size = New Size(36, 19)
        TB514.TabIndex = 96
        TB514.TextAlign = HorizontalAlignment.Center
        TB515.Location = New Point(90, 548)
        TB515.Name = "TB515"
        TB515.Size = New Size(36, 19)
        TB515.TabIndex = 97
        TB515.TextAlign = HorizontalAlignment.Center
        TB516.Location = New Point(130, 548)
        TB516.Name = "TB516"
        TB516.Size = New Size(36, 19)
        TB516.TabIndex = 98
        TB516.TextAlign = HorizontalAlignment.Center
        TB516.ReadOnly = True
        TB516.TabStop = False
        TB517.Location = New Point(170, 548)
        TB517.Name = "TB517"
        TB517.Size = New Size(36, 19)
        TB517.TabIndex = 99
        TB517.TextAlign = HorizontalAlignment.Center
        TB518.Location = New Point(210, 548)
        TB518.Name = "TB518"
        TB518.Size = New Size(36, 19)
        TB518.TabIndex = 100
        TB518.TextAlign = HorizontalAlignment.Center
        TB519.Location = New Point(10, 569)
        TB519.Name = "TB519"
        TB519.Size = New Size(36, 19)
        TB519.TabIndex = 101
        TB519.TextAlign = HorizontalAlignment.Center
        TB520.Location = New Point(50, 569)
        TB520.Name = "TB520"
        TB520.Size = New Size(36, 19)
        TB520.TabIndex = 102
        TB520.TextAlign = HorizontalAlignment.Center
        TB521.Location = New Point(90, 569)
        TB521.Name = "TB521"
        TB521.Size = New Size(36, 19)
        TB521.TabIndex = 103
        TB521.TextAlign = HorizontalAlignment.Center
        TB522.Location = New Point(130, 569)
        TB522.Name = "TB522"
        TB522.Size = New Size(36, 19)
        TB522.TabIndex = 104
        TB522.TextAlign = HorizontalAlignment.Center
        TB522.ReadOnly = True
        TB522.TabStop = False
        TB523.Location = New Point(170, 569)
        TB523.Name = "TB523"
        TB523.Size = New Size(36, 19)
        TB523.TabIndex = 105
        TB523.TextAlign = HorizontalAlignment.Center
        TB524.Location = New Point(210, 569)
        TB524.Name = "TB524"
        TB524.Size = New Size(36, 19)
        TB524.TabIndex = 106
        TB524.TextAlign = HorizontalAlignment.Center
        TB525.Location = New Point(10, 590)
        TB525.Name = "TB525"
        TB525.Size = New Size(36, 19)
        TB525.TabIndex = 107
        TB525.TextAlign = HorizontalAlignment.Center
        TB526.Location = New Point(50, 590)
        TB526.Name = "TB526"
        TB526.Size = New Size(36, 19)
        TB526.TabIndex = 108
        TB526.TextAlign = HorizontalAlignment.Center
        TB527.Location = New Point(90, 590)
        TB527.Name = "TB527"
        TB527.Size = New Size(36, 19)
        TB527.TabIndex = 109
        TB527.TextAlign = HorizontalAlignment.Center
        TB528.Location = New Point(130, 590)
        TB528.Name = "TB528"
        TB528.Size = New Size(36, 19)
        TB528.TabIndex = 110
        TB528.TextAlign = HorizontalAlignment.Center
        TB528.ReadOnly = True
        TB528.TabStop = False
        TB529.Location = New Point(170, 590)
        TB529.Name = "TB529"
        TB529.Size = New Size(36, 19)
        TB529.TabIndex = 111
        TB529.TextAlign = HorizontalAlignment.Center
        TB530.Location = New Point(210, 590)
        TB530.Name = "TB530"
        TB530.Size = New Size(36, 19)
        TB530.TabIndex = 112
        TB530.TextAlign = HorizontalAlignment.Center
        TB531.Location = New Point(10, 611)
        TB531.Name = "TB531"
        TB531.Size = New Size(36, 19)
        TB531.TabIndex = 113
        TB531.TextAlign = HorizontalAlignment.Center
        TB532.Location = New Point(50, 611)
        TB532.Name = "TB532"
        TB532.Size = New Size(36, 19)
        TB532.TabIndex = 114
        TB532.TextAlign = HorizontalAlignment.Center
        TB533.Location = New Point(90, 611)
        TB533.Name = "TB533"
        TB533.Size = New Size(36, 19)
        TB533.TabIndex = 115
        TB533.TextAlign = HorizontalAlignment.Center
        TB534.Location = New Point(130, 611)
        TB534.Name = "TB534"
        TB534.Size = New Size(36, 19)
        TB534.TabIndex = 116
        TB534.TextAlign = HorizontalAlignment.Center
        TB534.ReadOnly = True
        TB534.TabStop = False
        TB535.Location = New Point(170, 611)
        TB535.Name = "TB535"
        TB535.Size = New Size(36, 19)
        TB535.TabIndex = 117
        TB535.TextAlign = HorizontalAlignment.Center
        TB536.Location = New Point(210, 611)
        TB536.Name = "TB536"
        TB536.Size = New Size(36, 19)
        TB536.TabIndex = 118
        TB536.TextAlign = HorizontalAlignment.Center
        TB537.Location = New Point(10, 632)
        TB537.Name = "TB537"
        TB537.Size = New Size(36, 19)
        TB537.TabIndex = 119
        TB537.TextAlign = HorizontalAlignment.Center
        TB537.ReadOnly = True
        TB537.TabStop = False
        TB538.Location = New Point(50, 632)
        TB538.Name = "TB538"
        TB538.Size = New Size(36, 19)
        TB538.TabIndex = 120
        TB538.TextAlign = HorizontalAlignment.Center
        TB538.ReadOnly = True
        TB538.TabStop = False
        TB539.Location = New Point(90, 632)
        TB539.Name = "TB539"
        TB539.Size = New Size(36, 19)
        TB539.TabIndex = 121
        TB539.TextAlign = HorizontalAlignment.Center
        TB539.ReadOnly = True
        TB539.TabStop = False
        TB540.Location = New Point(130, 632)
        TB540.Name = "TB540"
        TB540.Size = New Size(36, 19)
        TB540.TabIndex = 122
        TB540.TextAlign = HorizontalAlignment.Center
        TB540.ReadOnly = True
        TB540.TabStop = False
        TB541.Location = New Point(170, 632)
        TB541.Name = "TB541"
        TB541.Size = New Size(36, 19)
        TB541.TabIndex = 123
        TB541.TextAlign = HorizontalAlignment.Center
        TB541.ReadOnly = True
        TB541.TabStop = False
        TB542.Location = New Point(210, 632)
        TB542.Name = "TB542"
        TB542.Size = New Size(36, 19)
        TB542.TabIndex = 124
        TB542.TextAlign = HorizontalAlignment.Center
        TB542.ReadOnly = True
        TB542.TabStop = False
        Label29.Location = New Point(260, 380)
        Label29.Name = "Label29"
        Label29.Size = New Size(50, 16)
        Label29.TabIndex = 125
        Label29.Text = "備考"
        TB543.Location = New Point(260, 398)
        TB543.Name = "TB543"
        TB543.Size = New Size(300, 19)
        TB543.TabIndex = 126
        Label28.Location = New Point(320, 440)
        Label28.Name = "Label28"
        Label28.Size = New Size(300, 16)
        Label28.TabIndex = 127
        Label28.Text = "担任から（１・２・３学期）"
        TB545.Location = New Point(320, 458)
        TB545.Name = "TB545"
        TB545.Size = New Size(190, 70)
        TB545.TabIndex = 128
        TB545.Multiline = True
        TB545.ScrollBars = ScrollBars.Vertical
        TB546.Location = New Point(520, 458)
        TB546.Name = "TB546"
        TB546.Size = New Size(190, 70)
        TB546.TabIndex = 129
        TB546.Multiline = True
        TB546.ScrollBars = ScrollBars.Vertical
        TB547.Location = New Point(720, 458)
        TB547.Name = "TB547"
        TB547.Size = New Size(190, 70)
        TB547.TabIndex = 130
        TB547.Multiline = True
        TB547.ScrollBars = ScrollBars.Vertical
        印鑑Lb15.Location = New Point(10, 660)
        印鑑Lb15.Name = "印鑑Lb15"
        印鑑Lb15.Size = New Size(110, 16)
        印鑑Lb15.TabIndex = 131
        印鑑Lb15.Text = "担任印鑑ﾌｧｲﾙ名"
        印鑑Lb15.TextAlign = ContentAlignment.MiddleLeft
        印鑑担TB.Location = New Point(126, 660)
        印鑑担TB.Name = "印鑑担TB"
        印鑑担TB.Size = New Size(250, 19)
        印鑑担TB.TabIndex = 132
        印鑑担TB.ReadOnly = True
        印鑑Lb16.Location = New Point(382, 660)
        印鑑Lb16.Name = "印鑑Lb16"
        印鑑Lb16.Size = New Size(80, 16)
        印鑑Lb16.TabIndex = 133
        印鑑Lb16.Text = "ｻｲｽﾞ(mm)"
        印鑑Lb16.TextAlign = ContentAlignment.MiddleLeft
        印鑑担サイズTB.Location = New Point(468, 660)
        印鑑担サイズTB.Name = "印鑑担サイズTB"
        印鑑担サイズTB.Size = New Size(40, 19)
        印鑑担サイズTB.TabIndex = 134
        印鑑Lb17.Location = New Point(514, 660)
        印鑑Lb17.Name = "印鑑Lb17"
        印鑑Lb17.Size = New Size(80, 16)
        印鑑Lb17.TabIndex = 135
        印鑑Lb17.Text = "右(+)左(-)"
        印鑑Lb17.TextAlign = ContentAlignment.MiddleLeft
        印鑑担左右TB.Location = New Point(600, 660)
        印鑑担左右TB.Name = "印鑑担左右TB"
        印鑑担左右TB.Size = New Size(40, 19)
        印鑑担左右TB.TabIndex = 136
        印鑑担左右Num.Location = New Point(646, 660)
        印鑑担左右Num.Name = "印鑑担左右Num"
        印鑑担左右Num.Size = New Size(56, 19)
        印鑑担左右Num.TabIndex = 137
        印鑑担左右Num.DecimalPlaces = 1
        印鑑担左右Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        印鑑担左右Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        印鑑担左右Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑Lb18.Location = New Point(708, 660)
        印鑑Lb18.Name = "印鑑Lb18"
        印鑑Lb18.Size = New Size(80, 16)
        印鑑Lb18.TabIndex = 138
        印鑑Lb18.Text = "上(+)下(-)"
        印鑑Lb18.TextAlign = ContentAlignment.MiddleLeft
        印鑑担上下TB.Location = New Point(794, 660)
        印鑑担上下TB.Name = "印鑑担上下TB"
        印鑑担上下TB.Size = New Size(40, 19)
        印鑑担上下TB.TabIndex = 139
        印鑑担上下Num.Location = New Point(840, 660)
        印鑑担上下Num.Name = "印鑑担上下Num"
        印鑑担上下Num.Size = New Size(56, 19)
        印鑑担上下Num.TabIndex = 140
        印鑑担上下Num.DecimalPlaces = 1
        印鑑担上下Num.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        印鑑担上下Num.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        印鑑担上下Num.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        印鑑担PB.Location = New Point(10, 686)
        印鑑担PB.Name = "印鑑担PB"
        印鑑担PB.Size = New Size(80, 80)
        印鑑担PB.TabIndex = 141
        印鑑担PB.SizeMode = PictureBoxSizeMode.Zoom
        印鑑担PB.BorderStyle = BorderStyle.FixedSingle
        印鑑担PB.TabStop = False
        印削担BT.Location = New Point(96, 686)
        印削担BT.Name = "印削担BT"
        印削担BT.Size = New Size(80, 23)
        印削担BT.TabIndex = 142
        印削担BT.Text = "担任印削除"
        印削担BT.UseVisualStyleBackColor = True
        基本G.AllowUserToAddRows = False
        基本G.AllowUserToDeleteRows = False
        基本G.AllowUserToResizeRows = False
        基本G.Columns.AddRange(New DataGridViewColumn() {番G})
        基本G.Dock = DockStyle.Fill
        基本G.Name = "基本G"
        基本G.RowHeadersVisible = False
        基本G.RowTemplate.Height = 21
        基本G.TabIndex = 0
        基本G.TabStop = False
        番G.Name = "番G"
        番G.HeaderText = "No."
        番G.SortMode = DataGridViewColumnSortMode.NotSortable
        番G.Width = 30
        成績1G.AllowUserToAddRows = False
        成績1G.AllowUserToDeleteRows = False
        成績1G.AllowUserToResizeRows = False
        成績1G.Columns.AddRange(New DataGridViewColumn() {国1})
        成績1G.Dock = DockStyle.Fill
        成績1G.Name = "成績1G"
        成績1G.RowHeadersVisible = False
        成績1G.RowTemplate.Height = 21
        成績1G.TabIndex = 0
        成績1G.TabStop = False
        国1.Name = "国1"
        国1.HeaderText = "No."
        国1.SortMode = DataGridViewColumnSortMode.NotSortable
        国1.Width = 30
        成績2G.AllowUserToAddRows = False
        成績2G.AllowUserToDeleteRows = False
        成績2G.AllowUserToResizeRows = False
        成績2G.Columns.AddRange(New DataGridViewColumn() {No2})
        成績2G.Dock = DockStyle.Fill
        成績2G.Name = "成績2G"
        成績2G.RowHeadersVisible = False
        成績2G.RowTemplate.Height = 21
        成績2G.TabIndex = 0
        成績2G.TabStop = False
        No2.Name = "No2"
        No2.HeaderText = "No."
        No2.SortMode = DataGridViewColumnSortMode.NotSortable
        No2.Width = 30
        成績3G.AllowUserToAddRows = False
        成績3G.AllowUserToDeleteRows = False
        成績3G.AllowUserToResizeRows = False
        成績3G.Columns.AddRange(New DataGridViewColumn() {No3})
        成績3G.Dock = DockStyle.Fill
        成績3G.Name = "成績3G"
        成績3G.RowHeadersVisible = False
        成績3G.RowTemplate.Height = 21
        成績3G.TabIndex = 0
        成績3G.TabStop = False
        No3.Name = "No3"
        No3.HeaderText = "No."
        No3.SortMode = DataGridViewColumnSortMode.NotSortable
        No3.Width = 30
        学年G.AllowUserToAddRows = False
        学年G.AllowUserToDeleteRows = False
        学年G.AllowUserToResizeRows = False
        学年G.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn91})
        学年G.Dock = DockStyle.Fill
        学年G.Name = "学年G"
        学年G.RowHeadersVisible = False
        学年G.RowTemplate.Height = 21
        学年G.TabIndex = 0
        学年G.TabStop = False
        DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        DataGridViewTextBoxColumn91.HeaderText = "No."
        DataGridViewTextBoxColumn91.SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn91.Width = 30
        出欠G.AllowUserToAddRows = False
        出欠G.AllowUserToDeleteRows = False
        出欠G.AllowUserToResizeRows = False
        出欠G.Columns.AddRange(New DataGridViewColumn() {総2})
        出欠G.Dock = DockStyle.Fill
        出欠G.Name = "出欠G"
        出欠G.RowHeadersVisible = False
        出欠G.RowTemplate.Height = 21
        出欠G.TabIndex = 0
        出欠G.TabStop = False
        総2.Name = "総2"
        総2.HeaderText = "No."
        総2.SortMode = DataGridViewColumnSortMode.NotSortable
        総2.Width = 30
        総合G.AllowUserToAddRows = False
        総合G.AllowUserToDeleteRows = False
        総合G.AllowUserToResizeRows = False
        総合G.Columns.AddRange(New DataGridViewColumn() {Column1})
        総合G.Dock = DockStyle.Fill
        総合G.Name = "総合G"
        総合G.RowHeadersVisible = False
        総合G.RowTemplate.Height = 21
        総合G.TabIndex = 0
        総合G.TabStop = False
        Column1.Name = "Column1"
        Column1.HeaderText = "No."
        Column1.SortMode = DataGridViewColumnSortMode.NotSortable
        Column1.Width = 30
        NUD2.Location = New Point(420, 2)
        NUD2.Name = "NUD2"
        NUD2.Size = New Size(60, 19)
        NUD2.TabIndex = 4
        NUD2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        学級表1TB.Location = New Point(486, 2)
        学級表1TB.Name = "学級表1TB"
        学級表1TB.Size = New Size(30, 19)
        学級表1TB.TabIndex = 5
        番号表1TB.Location = New Point(522, 2)
        番号表1TB.Name = "番号表1TB"
        番号表1TB.Size = New Size(30, 19)
        番号表1TB.TabIndex = 6
        氏名2TB.Location = New Point(558, 2)
        氏名2TB.Name = "氏名2TB"
        氏名2TB.Size = New Size(140, 19)
        氏名2TB.TabIndex = 7
        TXB2.Location = New Point(704, 2)
        TXB2.Name = "TXB2"
        TXB2.Size = New Size(40, 19)
        TXB2.TabIndex = 8
        TB3.Location = New Point(750, 2)
        TB3.Name = "TB3"
        TB3.Size = New Size(40, 19)
        TB3.TabIndex = 9
        TB4.Location = New Point(796, 2)
        TB4.Name = "TB4"
        TB4.Size = New Size(40, 19)
        TB4.TabIndex = 10
        AutoScaleDimensions = New SizeF(6.0!, 12.0!)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(936, 673)
        Controls.Add(NUD2)
        Controls.Add(学級表1TB)
        Controls.Add(番号表1TB)
        Controls.Add(氏名2TB)
        Controls.Add(TXB2)
        Controls.Add(TB3)
        Controls.Add(TB4)
        Controls.Add(TabControl1)
        Controls.Add(StatusStrip)
        Controls.Add(ToolStrip)
        Controls.Add(MenuStrip)
        MainMenuStrip = MenuStrip
        Name = "Tuuti"
        StartPosition = FormStartPosition.CenterScreen
        Text = "通知表"
        MenuStrip.ResumeLayout(False)
        MenuStrip.PerformLayout()
        ToolStrip.ResumeLayout(False)
        ToolStrip.PerformLayout()
        StatusStrip.ResumeLayout(False)
        StatusStrip.PerformLayout()
        ContextMenuStrip1.ResumeLayout(False)
        TabControl1.ResumeLayout(False)
        Tab登録.ResumeLayout(False)
        Tab表紙.ResumeLayout(False)
        Tab学習状況.ResumeLayout(False)
        Tab出欠活動行動.ResumeLayout(False)
        Tab基本データ.ResumeLayout(False)
        Tab1学期成績.ResumeLayout(False)
        Tab2学期成績.ResumeLayout(False)
        Tab3学期成績.ResumeLayout(False)
        Tab学年.ResumeLayout(False)
        Tab出欠.ResumeLayout(False)
        Tab総合.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        CType(NUD2, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑校長上下Num, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑校長左右Num, ComponentModel.ISupportInitialize).EndInit()
        CType(上下Num, ComponentModel.ISupportInitialize).EndInit()
        CType(左右Num, ComponentModel.ISupportInitialize).EndInit()
        CType(NUD1, ComponentModel.ISupportInitialize).EndInit()
        CType(校章上下Num, ComponentModel.ISupportInitialize).EndInit()
        CType(校章左右Num, ComponentModel.ISupportInitialize).EndInit()
        CType(上下Num2, ComponentModel.ISupportInitialize).EndInit()
        CType(左右Num2, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑担上下Num, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑担左右Num, ComponentModel.ISupportInitialize).EndInit()
        CType(上下Num3, ComponentModel.ISupportInitialize).EndInit()
        CType(左右Num3, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑校１年PB, ComponentModel.ISupportInitialize).EndInit()
        CType(校章PB, ComponentModel.ISupportInitialize).EndInit()
        CType(印鑑担PB, ComponentModel.ISupportInitialize).EndInit()
        CType(基本G, ComponentModel.ISupportInitialize).EndInit()
        CType(成績1G, ComponentModel.ISupportInitialize).EndInit()
        CType(成績2G, ComponentModel.ISupportInitialize).EndInit()
        CType(成績3G, ComponentModel.ISupportInitialize).EndInit()
        CType(学年G, ComponentModel.ISupportInitialize).EndInit()
        CType(出欠G, ComponentModel.ISupportInitialize).EndInit()
        CType(総合G, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
