Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This part joins the rest of Form1 only because it is Partial Class Form1 in namespace LOTO6.
    ''' A part declared in another namespace would compile as a separate class.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control field is WithEvents, so handlers elsewhere in the class can attach with
    ''' Handles clauses. Assigning a new object to such a field moves those handlers to the new
    ''' object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents SS1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MS1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV22 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label01 and Label1 are two distinct fields.
    ''' </summary>
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Labe1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each suffix from 1 to 48 has one TrackBar, one CheckBox and one Label. The descending,
    ''' blocked order of these declarations has no effect on layout or behavior. Setting a
    ''' TrackBar's Value outside its Minimum to Maximum range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar43 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TrackBar42 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TrackBar41 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TrackBar40 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TrackBar39 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents SSL1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ウィンドウWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintPage is raised once per page, and raised again whenever the handler leaves
    ''' e.HasMorePages True. Anything that must carry from one page to the next has to live in
    ''' fields, not in locals of the handler.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' ShowDialog throws ArgumentException unless Document, PageSettings or PrinterSettings has
    ''' been set first.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo box column raises the grid's DataError event when a cell's value is not among the
    ''' column's Items. Any value written into this column has to match one of its items.
    ''' </summary>
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' DoWork runs off the UI thread, so none of the controls declared here may be read or changed
    ''' there. Results must come back through ReportProgress or RunWorkerCompleted. Those are raised
    ''' on the UI thread when RunWorkerAsync was called from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents チェックツールToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label98 As System.Windows.Forms.Label

    Public saikou As Integer
    ''' <summary>
    ''' Names are case-insensitive, and members of this class are found before imported namespaces.
    ''' So a bare Path in any expression inside Form1 means this String field, not System.IO.Path.
    ''' File-path helpers must be written as IO.Path or System.IO.Path here.
    ''' </summary>
    Public path As String
    Public saisyuuki As Integer
    Public title As Integer
    Public tistr As String
    Public secNo As Integer
    Public kai As Integer
    ''' <summary>
    ''' Size is a structure, so reading win into a variable gives a copy, and changing that copy's
    ''' Width leaves win unchanged. Assigning to win.Width directly changes the field. Before any
    ''' assignment win is 0 by 0.
    ''' </summary>
    Public win As Size
    Public font1 As Font

    Public PW As Integer
    Public PH As Integer
    Public psT As Integer
    Public psB As Integer
    Public psL As Integer
    Public psR As Integer
    Public tate As Boolean
    Public pageP As Integer
    Public pageI As Integer
    Public xp As Integer
    Public yp As Integer

End Class
