Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SS1 = New System.Windows.Forms.StatusStrip
        Me.SSL1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MS1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.上書き保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.印刷PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷プレビューVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.データダウンロードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.チェックツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ウィンドウWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.内容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label01 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.B18 = New System.Windows.Forms.Button
        Me.B17 = New System.Windows.Forms.Button
        Me.B16 = New System.Windows.Forms.Button
        Me.B15 = New System.Windows.Forms.Button
        Me.B14 = New System.Windows.Forms.Button
        Me.B13 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.B12 = New System.Windows.Forms.Button
        Me.B11 = New System.Windows.Forms.Button
        Me.B10 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.B9 = New System.Windows.Forms.Button
        Me.B8 = New System.Windows.Forms.Button
        Me.B7 = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.B6 = New System.Windows.Forms.Button
        Me.B5 = New System.Windows.Forms.Button
        Me.B4 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.B3 = New System.Windows.Forms.Button
        Me.B2 = New System.Windows.Forms.Button
        Me.B1 = New System.Windows.Forms.Button
        Me.Label51 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Labe52 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Labe51 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Labe50 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CB1 = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TrackBar48 = New System.Windows.Forms.TrackBar
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TrackBar47 = New System.Windows.Forms.TrackBar
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TrackBar46 = New System.Windows.Forms.TrackBar
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TrackBar45 = New System.Windows.Forms.TrackBar
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TrackBar44 = New System.Windows.Forms.TrackBar
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Labe56 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TrackBar43 = New System.Windows.Forms.TrackBar
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TrackBar42 = New System.Windows.Forms.TrackBar
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TrackBar41 = New System.Windows.Forms.TrackBar
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TrackBar40 = New System.Windows.Forms.TrackBar
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TrackBar39 = New System.Windows.Forms.TrackBar
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TrackBar38 = New System.Windows.Forms.TrackBar
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TrackBar37 = New System.Windows.Forms.TrackBar
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TrackBar36 = New System.Windows.Forms.TrackBar
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TrackBar35 = New System.Windows.Forms.TrackBar
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TrackBar34 = New System.Windows.Forms.TrackBar
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TrackBar33 = New System.Windows.Forms.TrackBar
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TrackBar32 = New System.Windows.Forms.TrackBar
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TrackBar31 = New System.Windows.Forms.TrackBar
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TrackBar30 = New System.Windows.Forms.TrackBar
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TrackBar29 = New System.Windows.Forms.TrackBar
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TrackBar28 = New System.Windows.Forms.TrackBar
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TrackBar27 = New System.Windows.Forms.TrackBar
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TrackBar26 = New System.Windows.Forms.TrackBar
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TrackBar25 = New System.Windows.Forms.TrackBar
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TrackBar24 = New System.Windows.Forms.TrackBar
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TrackBar23 = New System.Windows.Forms.TrackBar
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TrackBar22 = New System.Windows.Forms.TrackBar
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TrackBar21 = New System.Windows.Forms.TrackBar
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TrackBar20 = New System.Windows.Forms.TrackBar
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TrackBar19 = New System.Windows.Forms.TrackBar
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TrackBar18 = New System.Windows.Forms.TrackBar
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TrackBar17 = New System.Windows.Forms.TrackBar
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TrackBar16 = New System.Windows.Forms.TrackBar
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TrackBar15 = New System.Windows.Forms.TrackBar
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TrackBar14 = New System.Windows.Forms.TrackBar
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TrackBar13 = New System.Windows.Forms.TrackBar
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TrackBar12 = New System.Windows.Forms.TrackBar
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TrackBar11 = New System.Windows.Forms.TrackBar
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TrackBar10 = New System.Windows.Forms.TrackBar
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TrackBar9 = New System.Windows.Forms.TrackBar
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TrackBar7 = New System.Windows.Forms.TrackBar
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Labe1 = New System.Windows.Forms.Label
        Me.Labe2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BT3 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.COB3 = New System.Windows.Forms.ComboBox
        Me.DGV4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BT2 = New System.Windows.Forms.Button
        Me.Label62 = New System.Windows.Forms.Label
        Me.COB2 = New System.Windows.Forms.ComboBox
        Me.DGV3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BT1 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.COB1 = New System.Windows.Forms.ComboBox
        Me.DGV2 = New System.Windows.Forms.DataGridView
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.DGV32 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.DGV31 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.BT4 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.COB4 = New System.Windows.Forms.ComboBox
        Me.DGV21 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.DGV22 = New System.Windows.Forms.DataGridView
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.DGV51 = New System.Windows.Forms.DataGridView
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TL92 = New System.Windows.Forms.Label
        Me.TL82 = New System.Windows.Forms.Label
        Me.TL72 = New System.Windows.Forms.Label
        Me.TL62 = New System.Windows.Forms.Label
        Me.TL52 = New System.Windows.Forms.Label
        Me.TL42 = New System.Windows.Forms.Label
        Me.TL32 = New System.Windows.Forms.Label
        Me.TL22 = New System.Windows.Forms.Label
        Me.TL12 = New System.Windows.Forms.Label
        Me.TL91 = New System.Windows.Forms.Label
        Me.TL9 = New System.Windows.Forms.Label
        Me.TL8 = New System.Windows.Forms.Label
        Me.TL7 = New System.Windows.Forms.Label
        Me.TL6 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.TL51 = New System.Windows.Forms.Label
        Me.TL41 = New System.Windows.Forms.Label
        Me.TL31 = New System.Windows.Forms.Label
        Me.TL21 = New System.Windows.Forms.Label
        Me.TL11 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TL5 = New System.Windows.Forms.Label
        Me.TL4 = New System.Windows.Forms.Label
        Me.TL3 = New System.Windows.Forms.Label
        Me.TL2 = New System.Windows.Forms.Label
        Me.TL1 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.PB1 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.SFD1 = New System.Windows.Forms.SaveFileDialog
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog
        Me.DGV23 = New System.Windows.Forms.DataGridView
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.SS1.SuspendLayout()
        Me.MS1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DGV4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DGV3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.DGV32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.DGV31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DGV21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DGV22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.DGV51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.DGV23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SS1
        '
        Me.SS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSL1})
        Me.SS1.Location = New System.Drawing.Point(0, 544)
        Me.SS1.Name = "SS1"
        Me.SS1.Padding = New System.Windows.Forms.Padding(2, 0, 14, 0)
        Me.SS1.Size = New System.Drawing.Size(792, 22)
        Me.SS1.TabIndex = 0
        Me.SS1.Text = "StatusStrip1"
        '
        'SSL1
        '
        Me.SSL1.Name = "SSL1"
        Me.SSL1.Size = New System.Drawing.Size(0, 17)
        '
        'MS1
        '
        Me.MS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ToolStripMenuItem1, Me.ウィンドウWToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MS1.Location = New System.Drawing.Point(0, 0)
        Me.MS1.Name = "MS1"
        Me.MS1.Size = New System.Drawing.Size(792, 24)
        Me.MS1.TabIndex = 2
        Me.MS1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.toolStripSeparator2, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator3, Me.印刷PToolStripMenuItem, Me.印刷プレビューVToolStripMenuItem, Me.toolStripSeparator4, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        Me.新規作成NToolStripMenuItem.Visible = False
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        Me.開くOToolStripMenuItem.Visible = False
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        Me.toolStripSeparator2.Visible = False
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        Me.上書き保存SToolStripMenuItem.Visible = False
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        Me.名前を付けて保存AToolStripMenuItem.Visible = False
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(176, 6)
        Me.toolStripSeparator3.Visible = False
        '
        '印刷PToolStripMenuItem
        '
        Me.印刷PToolStripMenuItem.Image = CType(resources.GetObject("印刷PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷PToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷PToolStripMenuItem.Name = "印刷PToolStripMenuItem"
        Me.印刷PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷PToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.印刷PToolStripMenuItem.Text = "印刷(&P)"
        Me.印刷PToolStripMenuItem.Visible = False
        '
        '印刷プレビューVToolStripMenuItem
        '
        Me.印刷プレビューVToolStripMenuItem.Image = CType(resources.GetObject("印刷プレビューVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷プレビューVToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷プレビューVToolStripMenuItem.Name = "印刷プレビューVToolStripMenuItem"
        Me.印刷プレビューVToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.印刷プレビューVToolStripMenuItem.Text = "印刷プレビュー(&V)"
        Me.印刷プレビューVToolStripMenuItem.Visible = False
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(176, 6)
        Me.toolStripSeparator4.Visible = False
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.データダウンロードToolStripMenuItem, Me.VerUPToolStripMenuItem, Me.チェックツールToolStripMenuItem, Me.終了設定ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem1.Text = "ツール(&T)"
        '
        'データダウンロードToolStripMenuItem
        '
        Me.データダウンロードToolStripMenuItem.Image = My.Resources.Resources.dw
        Me.データダウンロードToolStripMenuItem.Name = "データダウンロードToolStripMenuItem"
        Me.データダウンロードToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.データダウンロードToolStripMenuItem.Text = "データダウンロード"
        '
        'VerUPToolStripMenuItem
        '
        Me.VerUPToolStripMenuItem.Image = My.Resources.Resources.title1
        Me.VerUPToolStripMenuItem.Name = "VerUPToolStripMenuItem"
        Me.VerUPToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.VerUPToolStripMenuItem.Text = "最新版チェック"
        '
        'チェックツールToolStripMenuItem
        '
        Me.チェックツールToolStripMenuItem.Name = "チェックツールToolStripMenuItem"
        Me.チェックツールToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.チェックツールToolStripMenuItem.Text = "チェックツール"
        Me.チェックツールToolStripMenuItem.Visible = False
        '
        '終了設定ToolStripMenuItem
        '
        Me.終了設定ToolStripMenuItem.Name = "終了設定ToolStripMenuItem"
        Me.終了設定ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.終了設定ToolStripMenuItem.Text = "オプション設定"
        '
        'ウィンドウWToolStripMenuItem
        '
        Me.ウィンドウWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.ウィンドウWToolStripMenuItem.Name = "ウィンドウWToolStripMenuItem"
        Me.ウィンドウWToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ウィンドウWToolStripMenuItem.Text = "ウィンドウ（&W）"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem3.Text = "640×480"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Checked = True
        Me.ToolStripMenuItem4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem4.Text = "800×600"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem5.Text = "1024×768"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem, Me.toolStripSeparator7, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem
        '
        Me.内容CToolStripMenuItem.Image = My.Resources.Resources.mokuji
        Me.内容CToolStripMenuItem.Name = "内容CToolStripMenuItem"
        Me.内容CToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.内容CToolStripMenuItem.Text = "目次(&C)"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(158, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 520)
        Me.Panel1.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage0)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 520)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.Color.Transparent
        Me.TabPage0.Controls.Add(Me.GroupBox17)
        Me.TabPage0.Controls.Add(Me.GroupBox13)
        Me.TabPage0.Controls.Add(Me.GroupBox12)
        Me.TabPage0.Controls.Add(Me.GroupBox11)
        Me.TabPage0.Controls.Add(Me.GroupBox7)
        Me.TabPage0.Controls.Add(Me.GroupBox8)
        Me.TabPage0.Controls.Add(Me.GroupBox6)
        Me.TabPage0.Controls.Add(Me.GroupBox5)
        Me.TabPage0.Controls.Add(Me.Panel4)
        Me.TabPage0.Location = New System.Drawing.Point(4, 21)
        Me.TabPage0.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage0.Size = New System.Drawing.Size(784, 495)
        Me.TabPage0.TabIndex = 2
        Me.TabPage0.Text = "予想計算"
        Me.TabPage0.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ComboBox11)
        Me.GroupBox17.Location = New System.Drawing.Point(396, 440)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(144, 48)
        Me.GroupBox17.TabIndex = 274
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "予想方式"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"全組合せランク付け", "出やすい数字優先", "出にくい数字優先", "出やすさ両極優先", "ランダム"})
        Me.ComboBox11.Location = New System.Drawing.Point(8, 20)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox11.TabIndex = 270
        Me.ComboBox11.Text = "出やすい数字優先"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button6)
        Me.GroupBox13.Controls.Add(Me.Button7)
        Me.GroupBox13.Controls.Add(Me.Button4)
        Me.GroupBox13.Location = New System.Drawing.Point(546, 440)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(232, 48)
        Me.GroupBox13.TabIndex = 273
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "予想数字結果"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(154, 18)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 22)
        Me.Button6.TabIndex = 270
        Me.Button6.Text = "リセット"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(80, 18)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(70, 22)
        Me.Button7.TabIndex = 272
        Me.Button7.Text = "結果保存"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 18)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 22)
        Me.Button4.TabIndex = 267
        Me.Button4.Text = "計算開始"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox1)
        Me.GroupBox12.Controls.Add(Me.Panel5)
        Me.GroupBox12.Location = New System.Drawing.Point(246, 440)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(144, 48)
        Me.GroupBox12.TabIndex = 272
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "予想計算設定"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(66, 23)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 12)
        Me.TextBox1.TabIndex = 269
        Me.TextBox1.Text = "10"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label01)
        Me.Panel5.Location = New System.Drawing.Point(2, 14)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(138, 30)
        Me.Panel5.TabIndex = 270
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.White
        Me.Label01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label01.Location = New System.Drawing.Point(2, 5)
        Me.Label01.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(134, 20)
        Me.Label01.TabIndex = 268
        Me.Label01.Text = "予想口数　　　　　　　口"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.B18)
        Me.GroupBox11.Controls.Add(Me.B17)
        Me.GroupBox11.Controls.Add(Me.B16)
        Me.GroupBox11.Controls.Add(Me.B15)
        Me.GroupBox11.Controls.Add(Me.B14)
        Me.GroupBox11.Controls.Add(Me.B13)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.B12)
        Me.GroupBox11.Controls.Add(Me.B11)
        Me.GroupBox11.Controls.Add(Me.B10)
        Me.GroupBox11.Controls.Add(Me.Label54)
        Me.GroupBox11.Controls.Add(Me.B9)
        Me.GroupBox11.Controls.Add(Me.B8)
        Me.GroupBox11.Controls.Add(Me.B7)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Controls.Add(Me.B6)
        Me.GroupBox11.Controls.Add(Me.B5)
        Me.GroupBox11.Controls.Add(Me.B4)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Controls.Add(Me.B3)
        Me.GroupBox11.Controls.Add(Me.B2)
        Me.GroupBox11.Controls.Add(Me.B1)
        Me.GroupBox11.Controls.Add(Me.Label51)
        Me.GroupBox11.Controls.Add(Me.Panel3)
        Me.GroupBox11.Location = New System.Drawing.Point(438, 258)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(182, 178)
        Me.GroupBox11.TabIndex = 271
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "優先度一括変更"
        '
        'B18
        '
        Me.B18.Location = New System.Drawing.Point(118, 136)
        Me.B18.Margin = New System.Windows.Forms.Padding(2)
        Me.B18.Name = "B18"
        Me.B18.Size = New System.Drawing.Size(56, 22)
        Me.B18.TabIndex = 296
        Me.B18.Text = "お任せ"
        Me.B18.UseVisualStyleBackColor = True
        '
        'B17
        '
        Me.B17.Location = New System.Drawing.Point(62, 136)
        Me.B17.Margin = New System.Windows.Forms.Padding(2)
        Me.B17.Name = "B17"
        Me.B17.Size = New System.Drawing.Size(56, 22)
        Me.B17.TabIndex = 295
        Me.B17.Text = "ランダム"
        Me.B17.UseVisualStyleBackColor = True
        '
        'B16
        '
        Me.B16.Location = New System.Drawing.Point(6, 136)
        Me.B16.Margin = New System.Windows.Forms.Padding(2)
        Me.B16.Name = "B16"
        Me.B16.Size = New System.Drawing.Size(56, 22)
        Me.B16.TabIndex = 294
        Me.B16.Text = "リセット"
        Me.B16.UseVisualStyleBackColor = True
        '
        'B15
        '
        Me.B15.Location = New System.Drawing.Point(136, 112)
        Me.B15.Margin = New System.Windows.Forms.Padding(2)
        Me.B15.Name = "B15"
        Me.B15.Size = New System.Drawing.Size(38, 22)
        Me.B15.TabIndex = 293
        Me.B15.Text = "+1"
        Me.B15.UseVisualStyleBackColor = True
        '
        'B14
        '
        Me.B14.Location = New System.Drawing.Point(98, 112)
        Me.B14.Margin = New System.Windows.Forms.Padding(2)
        Me.B14.Name = "B14"
        Me.B14.Size = New System.Drawing.Size(38, 22)
        Me.B14.TabIndex = 292
        Me.B14.Text = "±0"
        Me.B14.UseVisualStyleBackColor = True
        '
        'B13
        '
        Me.B13.Location = New System.Drawing.Point(60, 112)
        Me.B13.Margin = New System.Windows.Forms.Padding(2)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(38, 22)
        Me.B13.TabIndex = 291
        Me.B13.Text = "-1"
        Me.B13.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(10, 112)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 22)
        Me.Label55.TabIndex = 290
        Me.Label55.Text = " 41～43"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B12
        '
        Me.B12.Location = New System.Drawing.Point(136, 90)
        Me.B12.Margin = New System.Windows.Forms.Padding(2)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(38, 22)
        Me.B12.TabIndex = 289
        Me.B12.Text = "+1"
        Me.B12.UseVisualStyleBackColor = True
        '
        'B11
        '
        Me.B11.Location = New System.Drawing.Point(98, 90)
        Me.B11.Margin = New System.Windows.Forms.Padding(2)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(38, 22)
        Me.B11.TabIndex = 288
        Me.B11.Text = "±0"
        Me.B11.UseVisualStyleBackColor = True
        '
        'B10
        '
        Me.B10.Location = New System.Drawing.Point(60, 90)
        Me.B10.Margin = New System.Windows.Forms.Padding(2)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(38, 22)
        Me.B10.TabIndex = 287
        Me.B10.Text = "-1"
        Me.B10.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(10, 90)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 22)
        Me.Label54.TabIndex = 286
        Me.Label54.Text = " 31～40"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B9
        '
        Me.B9.Location = New System.Drawing.Point(136, 66)
        Me.B9.Margin = New System.Windows.Forms.Padding(2)
        Me.B9.Name = "B9"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
