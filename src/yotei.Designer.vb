Partial Class yotei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(yotei))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バックアップToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.スケジュールデータToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.区分マスターNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.処理マスターPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.レストアRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.旧バージョンデータ取込ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マスター設定SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.区分マスターKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.処理マスターSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マスター表示MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マスター非表示UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.取り扱い説明PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadmeRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.バックアップToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.取扱説明PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadmeRToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.mastertab = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.kubunmasternarabikaebutton = New System.Windows.Forms.Button
        Me.kubunmastersakujyobutton = New System.Windows.Forms.Button
        Me.DataGridViewkubun = New System.Windows.Forms.DataGridView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.syorimastersakujyobutton = New System.Windows.Forms.Button
        Me.syorimasternarabikaebutton = New System.Windows.Forms.Button
        Me.DataGridViewsyori = New System.Windows.Forms.DataGridView
        Me.kubunmastergroup = New System.Windows.Forms.GroupBox
        Me.kubunmasterunviewbutton = New System.Windows.Forms.Button
        Me.kubunmasteraddbutton = New System.Windows.Forms.Button
        Me.kubunmasteradd = New System.Windows.Forms.TextBox
        Me.syorimastergroup = New System.Windows.Forms.GroupBox
        Me.syorimasterunviewbutton = New System.Windows.Forms.Button
        Me.syorimasteraddbutton = New System.Windows.Forms.Button
        Me.syorimasteradd = New System.Windows.Forms.TextBox
        Me.hidukeMonthCalendar = New System.Windows.Forms.MonthCalendar
        Me.hiduke = New System.Windows.Forms.TextBox
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.youbi = New System.Windows.Forms.TextBox
        Me.taitoru = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.kubun = New System.Windows.Forms.ListBox
        Me.KubunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YoteiDataSet = New Global.yotei.yoteiDataSet
        Me.Label2 = New System.Windows.Forms.Label
        Me.memo1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.memo2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.memo3 = New System.Windows.Forms.TextBox
        Me.syori = New System.Windows.Forms.ListBox
        Me.SyoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.touroku = New System.Windows.Forms.Button
        Me.gridsetview = New System.Windows.Forms.DataGridView
        Me.datatab = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.yoteidatagridview2 = New System.Windows.Forms.DataGridView
        Me.yoteidatagridview1 = New System.Windows.Forms.DataGridView
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.dataall = New System.Windows.Forms.DataGridView
        Me.yoteidatagridview2syousai = New System.Windows.Forms.DataGridView
        Me.yoteidatagridview1syousai = New System.Windows.Forms.DataGridView
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.kensaku2 = New System.Windows.Forms.Button
        Me.taitoru2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.syori2 = New System.Windows.Forms.ListBox
        Me.kubun2 = New System.Windows.Forms.ListBox
        Me.kensaku = New System.Windows.Forms.Button
        Me.datakensaku = New System.Windows.Forms.DataGridView
        Me.gridsetviewall = New System.Windows.Forms.DataGridView
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.DataGridViewbackup = New System.Windows.Forms.DataGridView
        Me.KubunTableAdapter = New Global.yotei.yoteiDataSetTableAdapters.kubunTableAdapter
        Me.SyoriTableAdapter = New Global.yotei.yoteiDataSetTableAdapters.syoriTableAdapter
        Me.datarestore = New System.Windows.Forms.DataGridView
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.kanrino = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.mastertab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridViewkubun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridViewsyori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kubunmastergroup.SuspendLayout()
        Me.syorimastergroup.SuspendLayout()
        CType(Me.KubunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YoteiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridsetview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datatab.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.yoteidatagridview2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yoteidatagridview1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.dataall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yoteidatagridview2syousai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yoteidatagridview1syousai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.datakensaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridsetviewall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewbackup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datarestore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(890, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バックアップToolStripMenuItem, Me.レストアRToolStripMenuItem, Me.終了XToolStripMenuItem, Me.旧バージョンデータ取込ToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'バックアップToolStripMenuItem
        '
        Me.バックアップToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.スケジュールデータToolStripMenuItem, Me.区分マスターNToolStripMenuItem, Me.処理マスターPToolStripMenuItem})
        Me.バックアップToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.backup_png
        Me.バックアップToolStripMenuItem.Name = "バックアップToolStripMenuItem"
        Me.バックアップToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.バックアップToolStripMenuItem.Text = "バックアップ(&B)"
        Me.バックアップToolStripMenuItem.ToolTipText = "バックアップ"
        '
        'スケジュールデータToolStripMenuItem
        '
        Me.スケジュールデータToolStripMenuItem.Name = "スケジュールデータToolStripMenuItem"
        Me.スケジュールデータToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.スケジュールデータToolStripMenuItem.Text = "スケジュールデータ(&D)"
        '
        '区分マスターNToolStripMenuItem
        '
        Me.区分マスターNToolStripMenuItem.Name = "区分マスターNToolStripMenuItem"
        Me.区分マスターNToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.区分マスターNToolStripMenuItem.Text = "区分マスター(&A)"
        '
        '処理マスターPToolStripMenuItem
        '
        Me.処理マスターPToolStripMenuItem.Name = "処理マスターPToolStripMenuItem"
        Me.処理マスターPToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.処理マスターPToolStripMenuItem.Text = "処理マスター(&C)"
        '
        'レストアRToolStripMenuItem
        '
        Me.レストアRToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.restore_png
        Me.レストアRToolStripMenuItem.Name = "レストアRToolStripMenuItem"
        Me.レストアRToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.レストアRToolStripMenuItem.Text = "レストア(&R)"
        Me.レストアRToolStripMenuItem.ToolTipText = "レストア"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.end_png
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        Me.終了XToolStripMenuItem.ToolTipText = "終了"
        '
        '旧バージョンデータ取込ToolStripMenuItem
        '
        Me.旧バージョンデータ取込ToolStripMenuItem.Name = "旧バージョンデータ取込ToolStripMenuItem"
        Me.旧バージョンデータ取込ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.旧バージョンデータ取込ToolStripMenuItem.Text = "旧バージョンデータ取込"
        Me.旧バージョンデータ取込ToolStripMenuItem.ToolTipText = "旧バージョンデータ取込"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.マスター設定SToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'マスター設定SToolStripMenuItem
        '
        Me.マスター設定SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.区分マスターKToolStripMenuItem, Me.処理マスターSToolStripMenuItem})
        Me.マスター設定SToolStripMenuItem.Name = "マスター設定SToolStripMenuItem"
        Me.マスター設定SToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.マスター設定SToolStripMenuItem.Text = "マスター設定表示(&M)"
        Me.マスター設定SToolStripMenuItem.ToolTipText = "マスター設定表示"
        '
        '区分マスターKToolStripMenuItem
        '
        Me.区分マスターKToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.kubun_png
        Me.区分マスターKToolStripMenuItem.Name = "区分マスターKToolStripMenuItem"
        Me.区分マスターKToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.区分マスターKToolStripMenuItem.Text = "区分マスター設定表示(&K)"
        Me.区分マスターKToolStripMenuItem.ToolTipText = "区分マスター設定表示"
        '
        '処理マスターSToolStripMenuItem
        '
        Me.処理マスターSToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.syori_png
        Me.処理マスターSToolStripMenuItem.Name = "処理マスターSToolStripMenuItem"
        Me.処理マスターSToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.処理マスターSToolStripMenuItem.Text = "処理マスター設定表示(&S)"
        Me.処理マスターSToolStripMenuItem.ToolTipText = "処理マスター設定表示"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.マスター表示MToolStripMenuItem, Me.マスター非表示UToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        'マスター表示MToolStripMenuItem
        '
        Me.マスター表示MToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.hyouji_png
        Me.マスター表示MToolStripMenuItem.Name = "マスター表示MToolStripMenuItem"
        Me.マスター表示MToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.マスター表示MToolStripMenuItem.Text = "マスター表示(&T)"
        Me.マスター表示MToolStripMenuItem.ToolTipText = "マスター表示"
        '
        'マスター非表示UToolStripMenuItem
        '
        Me.マスター非表示UToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.hihyouji_png
        Me.マスター非表示UToolStripMenuItem.Name = "マスター非表示UToolStripMenuItem"
        Me.マスター非表示UToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.マスター非表示UToolStripMenuItem.Text = "マスター非表示(&U)"
        Me.マスター非表示UToolStripMenuItem.ToolTipText = "マスター非表示"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報VToolStripMenuItem, Me.取り扱い説明PToolStripMenuItem, Me.ReadmeRToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報VToolStripMenuItem
        '
        Me.バージョン情報VToolStripMenuItem.Image = Global.yotei.My.Resources.Resources.version_png
        Me.バージョン情報VToolStripMenuItem.Name = "バージョン情報VToolStripMenuItem"
        Me.バージョン情報VToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.バージョン情報VToolStripMenuItem.Text = "バージョン情報(&I)"
        Me.バージョン情報VToolStripMenuItem.ToolTipText = "バージョン情報"
        '
        '取り扱い説明PToolStripMenuItem
        '
        Me.取り扱い説明PToolStripMenuItem.Name = "取り扱い説明PToolStripMenuItem"
        Me.取り扱い説明PToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.取り扱い説明PToolStripMenuItem.Text = "取扱説明(&P)"
        Me.取り扱い説明PToolStripMenuItem.ToolTipText = "取扱説明"
        '
        'ReadmeRToolStripMenuItem
        '
        Me.ReadmeRToolStripMenuItem.Name = "ReadmeRToolStripMenuItem"
        Me.ReadmeRToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ReadmeRToolStripMenuItem.Text = "readme(&R)"
        Me.ReadmeRToolStripMenuItem.ToolTipText = "readme"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(890, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(110, 17)
        Me.ToolStripStatusLabel1.Text = "スケジュール管理ソフト"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(30, 17)
        Me.ToolStripStatusLabel2.Text = "yotei"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(51, 17)
        Me.ToolStripStatusLabel3.Text = "ver1.1.0.0"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel4.Text = "by BELNELOR"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.バックアップToolStripMenuItem1, Me.ToolStripMenuItem11, Me.ToolStripMenuItem7, Me.取扱説明PToolStripMenuItem, Me.ReadmeRToolStripMenuItem1, Me.ToolStripMenuItem1, Me.ToolStripMenuItem12})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 224)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem2.Text = "マスター設定表示(&M)"
        Me.ToolStripMenuItem2.ToolTipText = "マスター設定表示"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = Global.yotei.My.Resources.Resources.kubun_png
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem3.Text = "区分マスター設定表示(&K)"
        Me.ToolStripMenuItem3.ToolTipText = "区分マスター設定表示"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = Global.yotei.My.Resources.Resources.syori_png
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem4.Text = "処理マスター設定表示(&S)"
        Me.ToolStripMenuItem4.ToolTipText = "処理マスター設定表示"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = Global.yotei.My.Resources.Resources.hyouji_png
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem5.Text = "マスター表示(TL)"
        Me.ToolStripMenuItem5.ToolTipText = "マスター表示"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = Global.yotei.My.Resources.Resources.hihyouji_png
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem6.Text = "マスター非表示(&U)"
        Me.ToolStripMenuItem6.ToolTipText = "マスター非表示"
        '
        'バックアップToolStripMenuItem1
        '
        Me.バックアップToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.バックアップToolStripMenuItem1.Image = Global.yotei.My.Resources.Resources.backup_png
        Me.バックアップToolStripMenuItem1.Name = "バックアップToolStripMenuItem1"
        Me.バックアップToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.バックアップToolStripMenuItem1.Text = "バックアップ(&B)"
        Me.バックアップToolStripMenuItem1.ToolTipText = "バックアップ"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem8.Text = "スケジュールデータ(&D)"
        Me.ToolStripMenuItem8.ToolTipText = "スケジュールデータ"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem9.Text = "区分マスター(&A)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem10.Text = "処理マスター(&C)"
        Me.ToolStripMenuItem10.ToolTipText = "処理マスター"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = Global.yotei.My.Resources.Resources.restore_png
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem11.Text = "レストア(&R)"
        Me.ToolStripMenuItem11.ToolTipText = "レストア"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = Global.yotei.My.Resources.Resources.version_png
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem7.Text = "バージョン情報(&I)"
        Me.ToolStripMenuItem7.ToolTipText = "バージョン情報"
        '
        '取扱説明PToolStripMenuItem
        '
        Me.取扱説明PToolStripMenuItem.Name = "取扱説明PToolStripMenuItem"
        Me.取扱説明PToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.取扱説明PToolStripMenuItem.Text = "取扱説明(&P)"
        Me.取扱説明PToolStripMenuItem.ToolTipText = "取扱説明"
        '
        'ReadmeRToolStripMenuItem1
        '
        Me.ReadmeRToolStripMenuItem1.Name = "ReadmeRToolStripMenuItem1"
        Me.ReadmeRToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ReadmeRToolStripMenuItem1.Text = "readme(&R)"
        Me.ReadmeRToolStripMenuItem1.ToolTipText = "readme"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = Global.yotei.My.Resources.Resources.end_png
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem1.Text = "終了(&X)"
        Me.ToolStripMenuItem1.ToolTipText = "終了"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem12.Text = "旧バージョンデータ取込"
        Me.ToolStripMenuItem12.ToolTipText = "旧バージョンデータ取込"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(150, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = Global.yotei.My.Resources.Resources.end_png
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "終了"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = Global.yotei.My.Resources.Resources.kubun_png
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "区分マスター設定表示"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = Global.yotei.My.Resources.Resources.syori_png
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "処理マスター設定表示"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = Global.yotei.My.Resources.Resources.hyouji_png
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "マスター表示"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = Global.yotei.My.Resources.Resources.hihyouji_png
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "マスター非表示"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = Global.yotei.My.Resources.Resources.version_png
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "バージョン情報"
        '
        'mastertab
        '
        Me.mastertab.Controls.Add(Me.TabPage1)
        Me.mastertab.Controls.Add(Me.TabPage2)
        Me.mastertab.Location = New System.Drawing.Point(12, 274)
        Me.mastertab.Name = "mastertab"
        Me.mastertab.SelectedIndex = 0
        Me.mastertab.Size = New System.Drawing.Size(235, 256)
        Me.mastertab.TabIndex = 4
        Me.mastertab.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.kubunmasternarabikaebutton)
        Me.TabPage1.Controls.Add(Me.kubunmastersakujyobutton)
        Me.TabPage1.Controls.Add(Me.DataGridViewkubun)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(227, 231)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "区分マスター"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'kubunmasternarabikaebutton
        '
        Me.kubunmasternarabikaebutton.Location = New System.Drawing.Point(6, 202)
        Me.kubunmasternarabikaebutton.Name = "kubunmasternarabikaebutton"
        Me.kubunmasternarabikaebutton.Size = New System.Drawing.Size(84, 23)
        Me.kubunmasternarabikaebutton.TabIndex = 12
        Me.kubunmasternarabikaebutton.Text = "並び替え(&G)"
        Me.kubunmasternarabikaebutton.UseVisualStyleBackColor = True
        Me.kubunmasternarabikaebutton.Visible = False
        '
        'kubunmastersakujyobutton
        '
        Me.kubunmastersakujyobutton.Location = New System.Drawing.Point(137, 202)
        Me.kubunmastersakujyobutton.Name = "kubunmastersakujyobutton"
        Me.kubunmastersakujyobutton.Size = New System.Drawing.Size(84, 23)
        Me.kubunmastersakujyobutton.TabIndex = 11
        Me.kubunmastersakujyobutton.Text = "削除(&J)"
        Me.kubunmastersakujyobutton.UseVisualStyleBackColor = True
        Me.kubunmastersakujyobutton.Visible = False
        '
        'DataGridViewkubun
        '
        Me.DataGridViewkubun.AllowUserToAddRows = False
        Me.DataGridViewkubun.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewkubun.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewkubun.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewkubun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewkubun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewkubun.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewkubun.Location = New System.Drawing.Point(6, 6)
        Me.DataGridViewkubun.MultiSelect = False
        Me.DataGridViewkubun.Name = "DataGridViewkubun"
        Me.DataGridViewkubun.ReadOnly = True
        Me.DataGridViewkubun.RowHeadersVisible = False
        Me.DataGridViewkubun.RowTemplate.Height = 21
        Me.DataGridViewkubun.Size = New System.Drawing.Size(215, 219)
        Me.DataGridViewkubun.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.syorimastersakujyobutton)
        Me.TabPage2.Controls.Add(Me.syorimasternarabikaebutton)
        Me.TabPage2.Controls.Add(Me.DataGridViewsyori)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(227, 231)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "処理マスター"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'syorimastersakujyobutton
        '
        Me.syorimastersakujyobutton.Location = New System.Drawing.Point(137, 202)
        Me.syorimastersakujyobutton.Name = "syorimastersakujyobutton"
        Me.syorimastersakujyobutton.Size = New System.Drawing.Size(84, 23)
        Me.syorimastersakujyobutton.TabIndex = 12
        Me.syorimastersakujyobutton.Text = "削除(&N)"
        Me.syorimastersakujyobutton.UseVisualStyleBackColor = True
        Me.syorimastersakujyobutton.Visible = False
        '
        'syorimasternarabikaebutton
        '
        Me.syorimasternarabikaebutton.Location = New System.Drawing.Point(6, 202)
        Me.syorimasternarabikaebutton.Name = "syorimasternarabikaebutton"
        Me.syorimasternarabikaebutton.Size = New System.Drawing.Size(84, 23)
        Me.syorimasternarabikaebutton.TabIndex = 11
        Me.syorimasternarabikaebutton.Text = "並び替え(&L)"
        Me.syorimasternarabikaebutton.UseVisualStyleBackColor = True
        Me.syorimasternarabikaebutton.Visible = False
        '
        'DataGridViewsyori
        '
        Me.DataGridViewsyori.AllowUserToAddRows = False
        Me.DataGridViewsyori.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewsyori.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewsyori.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewsyori.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewsyori.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewsyori.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewsyori.Location = New System.Drawing.Point(6, 6)
        Me.DataGridViewsyori.MultiSelect = False
        Me.DataGridViewsyori.Name = "DataGridViewsyori"
        Me.DataGridViewsyori.ReadOnly = True
        Me.DataGridViewsyori.RowHeadersVisible = False
        Me.DataGridViewsyori.RowTemplate.Height = 21
        Me.DataGridViewsyori.Size = New System.Drawing.Size(215, 219)
        Me.DataGridViewsyori.TabIndex = 10
        '
        'kubunmastergroup
        '
        Me.kubunmastergroup.Controls.Add(Me.kubunmasterunviewbutton)
        Me.kubunmastergroup.Controls.Add(Me.kubunmasteraddbutton)
        Me.kubunmastergroup.Controls.Add(Me.kubunmasteradd)
        Me.kubunmastergroup.Location = New System.Drawing.Point(12, 536)
        Me.kubunmastergroup.Name = "kubunmastergroup"
        Me.kubunmastergroup.Size = New System.Drawing.Size(112, 103)
        Me.kubunmastergroup.TabIndex = 6
        Me.kubunmastergroup.TabStop = False
        Me.kubunmastergroup.Text = "区分マスター設定"
        Me.kubunmastergroup.Visible = False
        '
        'kubunmasterunviewbutton
        '
        Me.kubunmasterunviewbutton.Location = New System.Drawing.Point(6, 71)
        Me.kubunmasterunviewbutton.Name = "kubunmasterunviewbutton"
        Me.kubunmasterunviewbutton.Size = New System.Drawing.Size(84, 23)
        Me.kubunmasterunviewbutton.TabIndex = 8
        Me.kubunmasterunviewbutton.Text = "非表示(&P)"
        Me.kubunmasterunviewbutton.UseVisualStyleBackColor = True
        '
        'kubunmasteraddbutton
        '
        Me.kubunmasteraddbutton.Location = New System.Drawing.Point(6, 43)
        Me.kubunmasteraddbutton.Name = "kubunmasteraddbutton"
        Me.kubunmasteraddbutton.Size = New System.Drawing.Size(84, 23)
        Me.kubunmasteraddbutton.TabIndex = 7
        Me.kubunmasteraddbutton.Text = "追加(&O)"
        Me.kubunmasteraddbutton.UseVisualStyleBackColor = True
        '
        'kubunmasteradd
        '
        Me.kubunmasteradd.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.kubunmasteradd.Location = New System.Drawing.Point(6, 18)
        Me.kubunmasteradd.Name = "kubunmasteradd"
        Me.kubunmasteradd.Size = New System.Drawing.Size(84, 19)
        Me.kubunmasteradd.TabIndex = 6
        '
        'syorimastergroup
        '
        Me.syorimastergroup.Controls.Add(Me.syorimasterunviewbutton)
        Me.syorimastergroup.Controls.Add(Me.syorimasteraddbutton)
        Me.syorimastergroup.Controls.Add(Me.syorimasteradd)
        Me.syorimastergroup.Location = New System.Drawing.Point(136, 536)
        Me.syorimastergroup.Name = "syorimastergroup"
        Me.syorimastergroup.Size = New System.Drawing.Size(107, 103)
        Me.syorimastergroup.TabIndex = 7
        Me.syorimastergroup.TabStop = False
        Me.syorimastergroup.Text = "処理マスター設定"
        Me.syorimastergroup.Visible = False
        '
        'syorimasterunviewbutton
        '
        Me.syorimasterunviewbutton.Location = New System.Drawing.Point(6, 71)
        Me.syorimasterunviewbutton.Name = "syorimasterunviewbutton"
        Me.syorimasterunviewbutton.Size = New System.Drawing.Size(84, 23)
        Me.syorimasterunviewbutton.TabIndex = 8
        Me.syorimasterunviewbutton.Text = "非表示(&W)"
        Me.syorimasterunviewbutton.UseVisualStyleBackColor = True
        '
        'syorimasteraddbutton
        '
        Me.syorimasteraddbutton.Location = New System.Drawing.Point(6, 43)
        Me.syorimasteraddbutton.Name = "syorimasteraddbutton"
        Me.syorimasteraddbutton.Size = New System.Drawing.Size(84, 23)
        Me.syorimasteraddbutton.TabIndex = 7
        Me.syorimasteraddbutton.Text = "追加(&Q)"
        Me.syorimasteraddbutton.UseVisualStyleBackColor = True
        '
        'syorimasteradd
        '
        Me.syorimasteradd.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.syorimasteradd.Location = New System.Drawing.Point(6, 18)
        Me.syorimasteradd.Name = "syorimasteradd"
        Me.syorimasteradd.Size = New System.Drawing.Size(84, 19)
        Me.syorimasteradd.TabIndex = 6
        '
        'hidukeMonthCalendar
        '
        Me.hidukeMonthCalendar.Location = New System.Drawing.Point(12, 58)
        Me.hidukeMonthCalendar.MaxSelectionCount = 1
        Me.hidukeMonthCalendar.Name = "hidukeMonthCalendar"
        Me.hidukeMonthCalendar.TabIndex = 8
        Me.hidukeMonthCalendar.TitleBackColor = System.Drawing.Color.Red
        Me.hidukeMonthCalendar.TrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'hiduke
        '
        Me.hiduke.BackColor = System.Drawing.Color.Blue
        Me.hiduke.ForeColor = System.Drawing.Color.White
        Me.hiduke.Location = New System.Drawing.Point(252, 58)
        Me.hiduke.Name = "hiduke"
        Me.hiduke.ReadOnly = True
        Me.hiduke.Size = New System.Drawing.Size(74, 19)
        Me.hiduke.TabIndex = 9
        Me.hiduke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "スケジュール管理"
        Me.NotifyIcon1.Visible = True
        '
        'youbi
        '
        Me.youbi.BackColor = System.Drawing.Color.Blue
        Me.youbi.ForeColor = System.Drawing.Color.White
        Me.youbi.Location = New System.Drawing.Point(332, 58)
        Me.youbi.Name = "youbi"
        Me.youbi.ReadOnly = True
        Me.youbi.Size = New System.Drawing.Size(26, 19)
        Me.youbi.TabIndex = 10
        Me.youbi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'taitoru
        '
        Me.taitoru.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.taitoru.Location = New System.Drawing.Point(364, 58)
        Me.taitoru.Name = "taitoru"
        Me.taitoru.Size = New System.Drawing.Size(176, 19)
        Me.taitoru.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(362, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "タイトル"
        '
        'kubun
        '
        Me.kubun.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KubunBindingSource, "区分", True))
        Me.kubun.FormattingEnabled = True
        Me.kubun.ItemHeight = 12
        Me.kubun.Location = New System.Drawing.Point(546, 58)
        Me.kubun.Name = "kubun"
        Me.kubun.Size = New System.Drawing.Size(100, 40)
        Me.kubun.TabIndex = 13
        '
        'KubunBindingSource
        '
        Me.KubunBindingSource.DataMember = "kubun"
        Me.KubunBindingSource.DataSource = Me.YoteiDataSet
        '
        'YoteiDataSet
        '
        Me.YoteiDataSet.DataSetName = "yoteiDataSet"
        Me.YoteiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(544, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "区分"
        '
        'memo1
        '
        Me.memo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.memo1.Location = New System.Drawing.Point(252, 116)
        Me.memo1.Multiline = True
        Me.memo1.Name = "memo1"
        Me.memo1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.memo1.Size = New System.Drawing.Size(288, 123)
        Me.memo1.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(250, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "メモ１"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(544, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 12)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "メモ２"
        '
        'memo2
        '
        Me.memo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.memo2.Location = New System.Drawing.Point(546, 116)
        Me.memo2.Multiline = True
        Me.memo2.Name = "memo2"
        Me.memo2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.memo2.Size = New System.Drawing.Size(206, 123)
        Me.memo2.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(756, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 12)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "メモ３"
        '
        'memo3
        '
        Me.memo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.memo3.Location = New System.Drawing.Point(758, 116)
        Me.memo3.Multiline = True
        Me.memo3.Name = "memo3"
        Me.memo3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.memo3.Size = New System.Drawing.Size(120, 123)
        Me.memo3.TabIndex = 19
        '
        'syori
        '
        Me.syori.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SyoriBindingSource, "処理", True))
        Me.syori.FormattingEnabled = True
        Me.syori.ItemHeight = 12
        Me.syori.Location = New System.Drawing.Point(652, 58)
        Me.syori.Name = "syori"
        Me.syori.Size = New System.Drawing.Size(100, 40)
        Me.syori.TabIndex = 21
        '
        'SyoriBindingSource
        '
        Me.SyoriBindingSource.DataMember = "syori"
        Me.SyoriBindingSource.DataSource = Me.YoteiDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(652, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "処理"
        '
        'touroku
        '
        Me.touroku.Location = New System.Drawing.Point(758, 245)
        Me.touroku.Name = "touroku"
        Me.touroku.Size = New System.Drawing.Size(120, 23)
        Me.touroku.TabIndex = 23
        Me.touroku.Text = "登録(&Z)"
        Me.touroku.UseVisualStyleBackColor = True
        '
        'gridsetview
        '
        Me.gridsetview.AllowUserToAddRows = False
        Me.gridsetview.AllowUserToDeleteRows = False
        Me.gridsetview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridsetview.Location = New System.Drawing.Point(793, 45)
        Me.gridsetview.Name = "gridsetview"
        Me.gridsetview.ReadOnly = True
        Me.gridsetview.RowTemplate.Height = 21
        Me.gridsetview.Size = New System.Drawing.Size(10, 10)
        Me.gridsetview.TabIndex = 26
        Me.gridsetview.Visible = False
        '
        'datatab
        '
        Me.datatab.Controls.Add(Me.TabPage3)
        Me.datatab.Controls.Add(Me.TabPage4)
        Me.datatab.Controls.Add(Me.TabPage5)
        Me.datatab.Location = New System.Drawing.Point(253, 274)
        Me.datatab.Name = "datatab"
        Me.datatab.SelectedIndex = 0
        Me.datatab.Size = New System.Drawing.Size(625, 365)
        Me.datatab.TabIndex = 27
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.yoteidatagridview2)
        Me.TabPage3.Controls.Add(Me.yoteidatagridview1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(617, 340)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "スケジュール一覧"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'yoteidatagridview2
        '
        Me.yoteidatagridview2.AllowUserToAddRows = False
        Me.yoteidatagridview2.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.yoteidatagridview2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.yoteidatagridview2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.yoteidatagridview2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yoteidatagridview2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.yoteidatagridview2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.yoteidatagridview2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2.DefaultCellStyle = DataGridViewCellStyle7
        Me.yoteidatagridview2.Location = New System.Drawing.Point(6, 173)
        Me.yoteidatagridview2.Name = "yoteidatagridview2"
        Me.yoteidatagridview2.ReadOnly = True
        Me.yoteidatagridview2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.yoteidatagridview2.RowHeadersVisible = False
        Me.yoteidatagridview2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.yoteidatagridview2.RowTemplate.Height = 21
        Me.yoteidatagridview2.Size = New System.Drawing.Size(603, 161)
        Me.yoteidatagridview2.TabIndex = 26
        '
        'yoteidatagridview1
        '
        Me.yoteidatagridview1.AllowUserToAddRows = False
        Me.yoteidatagridview1.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.yoteidatagridview1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.yoteidatagridview1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.yoteidatagridview1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yoteidatagridview1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.yoteidatagridview1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.yoteidatagridview1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1.DefaultCellStyle = DataGridViewCellStyle11
        Me.yoteidatagridview1.Location = New System.Drawing.Point(6, 6)
        Me.yoteidatagridview1.Name = "yoteidatagridview1"
        Me.yoteidatagridview1.ReadOnly = True
        Me.yoteidatagridview1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.yoteidatagridview1.RowHeadersVisible = False
        Me.yoteidatagridview1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.yoteidatagridview1.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.yoteidatagridview1.RowTemplate.Height = 21
        Me.yoteidatagridview1.Size = New System.Drawing.Size(603, 161)
        Me.yoteidatagridview1.TabIndex = 25
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.dataall)
        Me.TabPage4.Controls.Add(Me.yoteidatagridview2syousai)
        Me.TabPage4.Controls.Add(Me.yoteidatagridview1syousai)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(617, 340)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "詳細"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'dataall
        '
        Me.dataall.AllowUserToAddRows = False
        Me.dataall.AllowUserToDeleteRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.dataall.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dataall.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dataall.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dataall.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dataall.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataall.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dataall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataall.DefaultCellStyle = DataGridViewCellStyle16
        Me.dataall.Location = New System.Drawing.Point(6, 6)
        Me.dataall.Name = "dataall"
        Me.dataall.ReadOnly = True
        Me.dataall.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataall.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dataall.RowHeadersVisible = False
        Me.dataall.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.dataall.RowTemplate.Height = 21
        Me.dataall.Size = New System.Drawing.Size(605, 328)
        Me.dataall.TabIndex = 28
        '
        'yoteidatagridview2syousai
        '
        Me.yoteidatagridview2syousai.AllowUserToAddRows = False
        Me.yoteidatagridview2syousai.AllowUserToDeleteRows = False
        Me.yoteidatagridview2syousai.BackgroundColor = System.Drawing.SystemColors.Control
        Me.yoteidatagridview2syousai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yoteidatagridview2syousai.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.yoteidatagridview2syousai.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2syousai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.yoteidatagridview2syousai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2syousai.DefaultCellStyle = DataGridViewCellStyle19
        Me.yoteidatagridview2syousai.Location = New System.Drawing.Point(6, 173)
        Me.yoteidatagridview2syousai.Name = "yoteidatagridview2syousai"
        Me.yoteidatagridview2syousai.ReadOnly = True
        Me.yoteidatagridview2syousai.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview2syousai.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.yoteidatagridview2syousai.RowHeadersVisible = False
        Me.yoteidatagridview2syousai.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.yoteidatagridview2syousai.RowTemplate.Height = 21
        Me.yoteidatagridview2syousai.Size = New System.Drawing.Size(603, 161)
        Me.yoteidatagridview2syousai.TabIndex = 27
        '
        'yoteidatagridview1syousai
        '
        Me.yoteidatagridview1syousai.AllowUserToAddRows = False
        Me.yoteidatagridview1syousai.AllowUserToDeleteRows = False
        Me.yoteidatagridview1syousai.BackgroundColor = System.Drawing.SystemColors.Control
        Me.yoteidatagridview1syousai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yoteidatagridview1syousai.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.yoteidatagridview1syousai.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1syousai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.yoteidatagridview1syousai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1syousai.DefaultCellStyle = DataGridViewCellStyle22
        Me.yoteidatagridview1syousai.Location = New System.Drawing.Point(6, 6)
        Me.yoteidatagridview1syousai.Name = "yoteidatagridview1syousai"
        Me.yoteidatagridview1syousai.ReadOnly = True
        Me.yoteidatagridview1syousai.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.yoteidatagridview1syousai.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.yoteidatagridview1syousai.RowHeadersVisible = False
        Me.yoteidatagridview1syousai.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.yoteidatagridview1syousai.RowTemplate.Height = 21
        Me.yoteidatagridview1syousai.Size = New System.Drawing.Size(603, 161)
        Me.yoteidatagridview1syousai.TabIndex = 26
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.kensaku2)
        Me.TabPage5.Controls.Add(Me.taitoru2)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.syori2)
        Me.TabPage5.Controls.Add(Me.kubun2)
        Me.TabPage5.Controls.Add(Me.kensaku)
        Me.TabPage5.Controls.Add(Me.datakensaku)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(617, 340)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "検索"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(344, 238)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 12)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "タイトル"
        '
        'kensaku2
        '
        Me.kensaku2.Location = New System.Drawing.Point(346, 306)
        Me.kensaku2.Name = "kensaku2"
        Me.kensaku2.Size = New System.Drawing.Size(265, 23)
        Me.kensaku2.TabIndex = 36
        Me.kensaku2.Text = "タイトル検索"
        Me.kensaku2.UseVisualStyleBackColor = True
        '
        'taitoru2
        '
        Me.taitoru2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.taitoru2.Location = New System.Drawing.Point(346, 253)
        Me.taitoru2.Name = "taitoru2"
        Me.taitoru2.Size = New System.Drawing.Size(265, 19)
        Me.taitoru2.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(110, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "処理"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "区分"
        '
        'syori2
        '
        Me.syori2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SyoriBindingSource, "処理", True))
        Me.syori2.FormattingEnabled = True
        Me.syori2.ItemHeight = 12
        Me.syori2.Location = New System.Drawing.Point(112, 253)
        Me.syori2.Name = "syori2"
        Me.syori2.Size = New System.Drawing.Size(100, 76)
        Me.syori2.TabIndex = 32
        '
        'kubun2
        '
        Me.kubun2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KubunBindingSource, "区分", True))
        Me.kubun2.FormattingEnabled = True
        Me.kubun2.ItemHeight = 12
        Me.kubun2.Location = New System.Drawing.Point(6, 253)
        Me.kubun2.Name = "kubun2"
        Me.kubun2.Size = New System.Drawing.Size(100, 76)
        Me.kubun2.TabIndex = 31
        '
        'kensaku
        '
        Me.kensaku.Location = New System.Drawing.Point(218, 306)
        Me.kensaku.Name = "kensaku"
        Me.kensaku.Size = New System.Drawing.Size(122, 23)
        Me.kensaku.TabIndex = 30
        Me.kensaku.Text = "区分・処理検索(&Y)"
        Me.kensaku.UseVisualStyleBackColor = True
        '
        'datakensaku
        '
        Me.datakensaku.AllowUserToAddRows = False
        Me.datakensaku.AllowUserToDeleteRows = False
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.datakensaku.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.datakensaku.BackgroundColor = System.Drawing.SystemColors.Control
        Me.datakensaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datakensaku.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.datakensaku.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datakensaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.datakensaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datakensaku.DefaultCellStyle = DataGridViewCellStyle26
        Me.datakensaku.Location = New System.Drawing.Point(6, 6)
        Me.datakensaku.Name = "datakensaku"
        Me.datakensaku.ReadOnly = True
        Me.datakensaku.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datakensaku.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.datakensaku.RowHeadersVisible = False
        Me.datakensaku.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.datakensaku.RowTemplate.Height = 21
        Me.datakensaku.Size = New System.Drawing.Size(605, 229)
        Me.datakensaku.TabIndex = 29
        '
        'gridsetviewall
        '
        Me.gridsetviewall.AllowUserToAddRows = False
        Me.gridsetviewall.AllowUserToDeleteRows = False
        Me.gridsetviewall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridsetviewall.Location = New System.Drawing.Point(809, 45)
        Me.gridsetviewall.Name = "gridsetviewall"
        Me.gridsetviewall.ReadOnly = True
        Me.gridsetviewall.RowTemplate.Height = 21
        Me.gridsetviewall.Size = New System.Drawing.Size(10, 10)
        Me.gridsetviewall.TabIndex = 28
        Me.gridsetviewall.Visible = False
        '
        'DataGridViewbackup
        '
        Me.DataGridViewbackup.AllowUserToAddRows = False
        Me.DataGridViewbackup.AllowUserToDeleteRows = False
        Me.DataGridViewbackup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewbackup.Location = New System.Drawing.Point(825, 45)
        Me.DataGridViewbackup.Name = "DataGridViewbackup"
        Me.DataGridViewbackup.ReadOnly = True
        Me.DataGridViewbackup.RowTemplate.Height = 21
        Me.DataGridViewbackup.Size = New System.Drawing.Size(10, 10)
        Me.DataGridViewbackup.TabIndex = 29
        Me.DataGridViewbackup.Visible = False
        '
        'KubunTableAdapter
        '
        Me.KubunTableAdapter.ClearBeforeFill = True
        '
        'SyoriTableAdapter
        '
        Me.SyoriTableAdapter.ClearBeforeFill = True
        '
        'datarestore
        '
        Me.datarestore.AllowUserToAddRows = False
        Me.datarestore.AllowUserToDeleteRows = False
        Me.datarestore.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datarestore.Location = New System.Drawing.Point(841, 45)
        Me.datarestore.Name = "datarestore"
        Me.datarestore.ReadOnly = True
        Me.datarestore.RowTemplate.Height = 21
        Me.datarestore.Size = New System.Drawing.Size(10, 10)
        Me.datarestore.TabIndex = 30
        Me.datarestore.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'kanrino
        '
        Me.kanrino.Location = New System.Drawing.Point(652, 249)
        Me.kanrino.Name = "kanrino"
        Me.kanrino.Size = New System.Drawing.Size(100, 19)
        Me.kanrino.TabIndex = 31
        Me.kanrino.Visible = False
        '
        'yotei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 664)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.kanrino)
        Me.Controls.Add(Me.datarestore)
        Me.Controls.Add(Me.gridsetviewall)
        Me.Controls.Add(Me.DataGridViewbackup)
        Me.Controls.Add(Me.datatab)
        Me.Controls.Add(Me.touroku)
        Me.Controls.Add(Me.gridsetview)
        Me.Controls.Add(Me.syori)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.hidukeMonthCalendar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.memo3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.memo2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.memo1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.kubun)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.taitoru)
        Me.Controls.Add(Me.youbi)
        Me.Controls.Add(Me.hiduke)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.syorimastergroup)
        Me.Controls.Add(Me.kubunmastergroup)
        Me.Controls.Add(Me.mastertab)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "yotei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "スケジュール管理"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.mastertab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridViewkubun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridViewsyori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kubunmastergroup.ResumeLayout(False)
        Me.kubunmastergroup.PerformLayout()
        Me.syorimastergroup.ResumeLayout(False)
        Me.syorimastergroup.PerformLayout()
        CType(Me.KubunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YoteiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridsetview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datatab.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.yoteidatagridview2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yoteidatagridview1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.dataall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yoteidatagridview2syousai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yoteidatagridview1syousai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.datakensaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridsetviewall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewbackup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datarestore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
