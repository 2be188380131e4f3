' Declares the controls and data holders of a Windows Forms window: grids, tab pages, list boxes,
' text boxes, buttons, menu and toolbar items, open and save dialogs and a toolbar progress bar.
' Six pairs of an OleDb data adapter and a DataSet are shared by the rest of the class, one pair
' per data set it works with. Each DataSet exists from construction, but each adapter stays
' Nothing until code assigns one. Six Date fields hold one date per day of a six-day view and read
' as Date.MinValue until set. Construction runs InitializeComponent, and disposal releases the
' component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class yotei

    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any of these fields carry Handles clauses elsewhere in the class. Assigning
    ''' a different control to such a field moves those handlers onto the new object and off the old
    ''' one.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gridsetview As System.Windows.Forms.DataGridView
    Friend WithEvents datatab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents yoteidatagridview1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents yoteidatagridview2syousai As System.Windows.Forms.DataGridView
    Friend WithEvents yoteidatagridview1syousai As System.Windows.Forms.DataGridView
    Friend WithEvents gridsetviewall As System.Windows.Forms.DataGridView
    Friend WithEvents yoteidatagridview2 As System.Windows.Forms.DataGridView
    Friend WithEvents dataall As System.Windows.Forms.DataGridView
    Friend WithEvents kubunmasternarabikaebutton As System.Windows.Forms.Button
    Friend WithEvents kubunmastersakujyobutton As System.Windows.Forms.Button
    Friend WithEvents syorimastersakujyobutton As System.Windows.Forms.Button
    Friend WithEvents syorimasternarabikaebutton As System.Windows.Forms.Button
    ''' <summary>
    ''' This item and the one named with a trailing 1 below are separate fields, so each has its own
    ''' handlers. Renaming either one breaks any Handles clause bound to it.
    ''' </summary>
    Friend WithEvents バックアップToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataGridViewbackup As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents スケジュールデータToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 区分マスターNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 処理マスターPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バックアップToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents syori2 As System.Windows.Forms.ListBox
    Friend WithEvents kubun2 As System.Windows.Forms.ListBox
    Friend WithEvents kensaku As System.Windows.Forms.Button
    Friend WithEvents datakensaku As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents レストアRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents datarestore As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents kanrino As System.Windows.Forms.TextBox
    Friend WithEvents 取り扱い説明PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 取扱説明PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadmeRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadmeRToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kensaku2 As System.Windows.Forms.Button
    Friend WithEvents taitoru2 As System.Windows.Forms.TextBox
    Friend WithEvents 旧バージョンデータ取込ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The adapter has no New, so it is Nothing until assigned, and calling Fill or Update on it
    ''' before then raises NullReferenceException. The DataSet beside it is created with the form,
    ''' so it can be bound or cleared at any time.
    ''' </summary>
    Dim oledbadpkubun As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetkubun As New DataSet

    Dim oledbadpsyori As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetsyori As New DataSet

    Dim oledbadpgridset As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetgridset As New DataSet

    ''' <summary>
    ''' This pair is kept apart from the gridset pair. Filling or clearing one DataSet leaves the
    ''' other's tables untouched, so the two grids can show different row sets.
    ''' </summary>
    Dim oledbadpgridsetall As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetgridsetall As New DataSet

    Dim oledbadpbackup As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetbackup As New DataSet

    Dim oledbadpkensaku As System.Data.OleDb.OleDbDataAdapter
    Dim dtsetkensaku As New DataSet

    '六日間表示の各日付(yoteiset で設定し、gridset の検索条件に使う)
    Dim SELECTG1, SELECTG2, SELECTG3, SELECTG4, SELECTG5, SELECTG6 As Date

    ''' <summary>
    ''' Code added to this constructor belongs after InitializeComponent, the designer method that
    ''' builds the form's controls. The control fields are only usable once it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, so the
        ' container is released only then. The Nothing check covers forms where no container was
        ' ever assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, after the container is handled, so the form's own
        ' cleanup happens whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
