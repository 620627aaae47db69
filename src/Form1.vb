Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares the controls and components of the main window, plus a set of public fields that
    ''' hold state for the whole form. The controls include a menu bar, a status strip, tab pages,
    ''' data grids, list boxes, labelled track bars with check boxes, printing components and a
    ''' background worker. Every control is declared WithEvents, so any event handler that names one
    ''' of these fields in a Handles clause is tied to whatever object the field currently holds.
    ''' The public fields have no initial values, so each one starts at its type's default until
    ''' some code assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Assigning a new control to any WithEvents field here detaches Handles-bound handlers from
    ''' the old object and attaches them to the new one, so replacing a control at runtime keeps its
    ''' handlers working.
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
    ''' <summary>
    ''' DGV1, DGV2, DGV22 and DGV (declared further down) are four separate DataGridView instances;
    ''' their names do not follow one numbering scheme, so check which grid a handler refers to
    ''' before editing it.
    ''' </summary>
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV22 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Labe1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TrackBar, CheckBox and Label fields numbered 39 to 43 come in groups that share a
    ''' numeric suffix, which is the only thing in these declarations that links each trio.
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
    ''' PrintDocument raises its PrintPage event once per page and keeps raising it while the
    ''' handler sets e.HasMorePages to True, so any paging state must live outside the handler.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' PageSetupDialog and PrintDialog only edit settings; printing starts only when
    ''' PrintDocument.Print is called.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Column18 to Column23 are free-text columns, while Column24 is a combo box column whose cell
    ''' values must match an entry in its Items list; otherwise the grid raises DataError.
    ''' </summary>
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread, so that handler must not touch
    ''' controls directly. ProgressChanged and RunWorkerCompleted are raised on the thread that
    ''' called RunWorkerAsync, which is the UI thread when the call comes from a form event.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents チェックツールToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label98 As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields are Public and have no synchronization, so any code holding a reference to the
    ''' form can change them, including code on another thread. saikou starts at 0.
    ''' </summary>
    Public saikou As Integer
    ''' <summary>
    ''' path starts as Nothing, not an empty string, so string methods called on it before
    ''' assignment throw NullReferenceException.
    ''' </summary>
    Public path As String
    Public saisyuuki As Integer
    ''' <summary>
    ''' title is an Integer while tistr is a String, so they hold separate values even though the
    ''' names look related.
    ''' </summary>
    Public title As Integer
    Public tistr As String
    Public secNo As Integer
    Public kai As Integer
    ''' <summary>
    ''' Size is a structure, so reading win gives a copy. Writing win.Width through a copy does not
    ''' change the field; assign a whole new Size to win instead.
    ''' </summary>
    Public win As Size
    ''' <summary>
    ''' font1 holds a Font reference that starts as Nothing. Font is IDisposable, so disposing it
    ''' while other code still uses the same reference would break later drawing with it.
    ''' </summary>
    Public font1 As Font

    ''' <summary>
    ''' PW, PH and the psT, psB, psL and psR group all start at 0 until assigned. Integer division
    ''' by any of them while still 0 throws DivideByZeroException.
    ''' </summary>
    Public PW As Integer
    Public PH As Integer
    Public psT As Integer
    Public psB As Integer
    Public psL As Integer
    Public psR As Integer
    ''' <summary>
    ''' tate starts as False.
    ''' </summary>
    Public tate As Boolean
    ''' <summary>
    ''' pageP, pageI, xp and yp are form-level Integers, so their values carry over between event
    ''' calls, for example from one PrintPage event to the next, until something resets them.
    ''' </summary>
    Public pageP As Integer
    Public pageI As Integer
    Public xp As Integer
    Public yp As Integer

End Class
