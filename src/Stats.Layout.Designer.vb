Partial Class Stats
    Inherits Telerik.WinControls.UI.RadForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CellConditionObject4 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject5 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn26 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewImageColumn3 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn23 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim CellConditionObject10 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject7 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn10 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject8 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn11 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject9 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject27 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn22 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject28 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn23 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject29 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn24 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject30 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn25 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject31 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn26 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject32 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject33 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject34 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn27 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject35 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject36 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject37 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn27 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn28 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn29 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn5 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject14 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn36 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim CellConditionObject16 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject17 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn17 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject18 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn19 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn38 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn6 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim CellConditionObject19 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn20 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject38 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn31 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject39 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn32 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject40 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn40 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim CellConditionObject41 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn34 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim CellConditionObject42 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn41 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim CellConditionObject43 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim CellConditionObject6 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn35 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn44 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim RoundasLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim DdLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stats))
        Me.MasterTemplate = New Telerik.WinControls.UI.RadGridView()
        Me.All_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.AlltablehomeallBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlltablehomeallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadGridView3 = New Telerik.WinControls.UI.RadGridView()
        Me.AlltableGuestallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.paaiskinimas = New System.Windows.Forms.TextBox()
        Me.RadGroupBox2 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tms2 = New System.Windows.Forms.ComboBox()
        Me.Team2NewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tms1 = New System.Windows.Forms.ComboBox()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Skaicius = New System.Windows.Forms.Label()
        Me.Lyg_countBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.DdLabel1 = New System.Windows.Forms.Label()
        Me.Last_dateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SecondHalf = New System.Windows.Forms.RadioButton()
        Me.firstHT = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RoundasComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_league = New System.Windows.Forms.ComboBox()
        Me.LocalleaguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_salis = New System.Windows.Forms.ComboBox()
        Me.CountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadButton11 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton7 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton8 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton4 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton6 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton5 = New Telerik.WinControls.UI.RadButton()
        Me.Team2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbaseDataSet1 = New sport_analyzer.dbaseDataSet()
        Me.Team2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KeliasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt_country = New System.Windows.Forms.TextBox()
        Me.FiltrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.All_tableTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.All_tableTableAdapter()
        Me.Home_allTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Home_allTableAdapter()
        Me.Guest_allTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Guest_allTableAdapter()
        Me.CountryTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.countryTableAdapter()
        Me.Local_leaguesTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.local_leaguesTableAdapter()
        Me.RadMenuItem5 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem7 = New Telerik.WinControls.UI.RadMenuItem()
        Me.FiltrTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.filtrTableAdapter()
        Me.KeliasTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.keliasTableAdapter()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DbaseDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.League_statTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.league_statTableAdapter()
        Me.Office2007SilverTheme1 = New Telerik.WinControls.Themes.Office2007SilverTheme()
        Me.Windows7Theme1 = New Telerik.WinControls.Themes.Windows7Theme()
        Me.AquaTheme1 = New Telerik.WinControls.Themes.AquaTheme()
        Me.BreezeTheme1 = New Telerik.WinControls.Themes.BreezeTheme()
        Me.DesertTheme1 = New Telerik.WinControls.Themes.DesertTheme()
        Me.TelerikTheme1 = New Telerik.WinControls.Themes.TelerikTheme()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RoundsTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.roundsTableAdapter()
        Me.RoundsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadMenuItem6 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem8 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem9 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem10 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem11 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem15 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem12 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem13 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem14 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem18 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem19 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem16 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem17 = New Telerik.WinControls.UI.RadMenuItem()
        Me.Last_dateTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.last_dateTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.All_table_1HTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.All_table_1HTTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.All_table_1HTTableAdapter()
        Me.Lyg_countTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Lyg_countTableAdapter()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillBy1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Team2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Team2TableAdapter()
        Me.Team2NewTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Team2NewTableAdapter()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        RoundasLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        DdLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.All_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlltablehomeallBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlltablehomeallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlltableGuestallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Team2NewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.Lyg_countBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Last_dateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LocalleaguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.RadButton11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Team2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Team2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeliasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiltrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.RoundsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.All_table_1HTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RoundasLabel
        '
        RoundasLabel.AutoSize = True
        RoundasLabel.Location = New System.Drawing.Point(162, 17)
        RoundasLabel.Name = "RoundasLabel"
        RoundasLabel.Size = New System.Drawing.Size(32, 13)
        RoundasLabel.TabIndex = 41
        RoundasLabel.Text = "After"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(226, 17)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(44, 13)
        Label5.TabIndex = 43
        Label5.Text = "rounds"
        '
        'DdLabel
        '
        DdLabel.AutoSize = True
        DdLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        DdLabel.Location = New System.Drawing.Point(290, 104)
        DdLabel.Name = "DdLabel"
        DdLabel.Size = New System.Drawing.Size(47, 12)
        DdLabel.TabIndex = 45
        DdLabel.Text = "Updated:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Label6.Location = New System.Drawing.Point(201, 40)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(38, 12)
        Label6.TabIndex = 49
        Label6.Text = "Games:"
        '
        'MasterTemplate
        '
        Me.MasterTemplate.AutoSize = True
        Me.MasterTemplate.AutoSizeRows = True
        Me.MasterTemplate.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MasterTemplate.Cursor = System.Windows.Forms.Cursors.Default
        Me.MasterTemplate.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.MasterTemplate.ForeColor = System.Drawing.Color.Black
        Me.MasterTemplate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MasterTemplate.Location = New System.Drawing.Point(4, 3)
        '
        'MasterTemplate.MasterTemplate
        '
        Me.MasterTemplate.MasterTemplate.AllowAddNewRow = False
        Me.MasterTemplate.MasterTemplate.AllowColumnChooser = False
        Me.MasterTemplate.MasterTemplate.AllowColumnReorder = False
        Me.MasterTemplate.MasterTemplate.AllowColumnResize = False
        Me.MasterTemplate.MasterTemplate.AllowDeleteRow = False
        Me.MasterTemplate.MasterTemplate.AllowDragToGroup = False
        Me.MasterTemplate.MasterTemplate.AllowEditRow = False
        Me.MasterTemplate.MasterTemplate.AllowRowResize = False
        Me.MasterTemplate.MasterTemplate.AutoGenerateColumns = False
        GridViewTextBoxColumn26.AllowGroup = False
        GridViewTextBoxColumn26.AllowResize = False
        GridViewTextBoxColumn26.AllowSort = False
        CellConditionObject4.CellBackColor = System.Drawing.Color.White
        CellConditionObject4.CellForeColor = System.Drawing.Color.Black
        CellConditionObject4.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject4.Name = "NewCondition"
        CellConditionObject4.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject4.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject4.TValue1 = "a"
        GridViewTextBoxColumn26.ConditionalFormattingObjectList.Add(CellConditionObject4)
        GridViewTextBoxColumn26.DataType = GetType(Single)
        GridViewTextBoxColumn26.FieldName = "Nr"
        GridViewTextBoxColumn26.FormatString = "{0}."
        GridViewTextBoxColumn26.HeaderText = "#"
        GridViewTextBoxColumn26.IsAutoGenerated = True
        GridViewTextBoxColumn26.Name = "Nr"
        GridViewTextBoxColumn26.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn26.Width = 25
        GridViewTextBoxColumn2 = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        GridViewTextBoxColumn2.FieldName = "R3"
        GridViewTextBoxColumn2.HeaderText = "R3"
        GridViewTextBoxColumn2.IsVisible = False
        GridViewTextBoxColumn2.Name = "R3"
        GridViewImageColumn3.FieldName = "IMG"
        GridViewImageColumn3.HeaderText = ""
        GridViewImageColumn3.Name = "IMG"
        GridViewImageColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewImageColumn3.Width = 30
        GridViewTextBoxColumn23.AllowGroup = False
        GridViewTextBoxColumn23.AllowResize = False
        GridViewTextBoxColumn23.AllowSort = False
        CellConditionObject10.CellBackColor = System.Drawing.Color.White
        CellConditionObject10.CellForeColor = System.Drawing.Color.Black
        CellConditionObject10.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject10.Name = "NewCondition"
        CellConditionObject10.RowBackColor = System.Drawing.Color.White
        CellConditionObject10.RowForeColor = System.Drawing.Color.Black
        CellConditionObject10.TValue1 = "a"
        GridViewTextBoxColumn23.ConditionalFormattingObjectList.Add(CellConditionObject10)
        GridViewTextBoxColumn23.FieldName = "Teams"
        GridViewTextBoxColumn23.HeaderText = "Teams"
        GridViewTextBoxColumn23.IsAutoGenerated = True
        GridViewTextBoxColumn23.Name = "Teams"
        GridViewTextBoxColumn23.Width = 120
        GridViewDecimalColumn2.DataType = GetType(Double)
        GridViewDecimalColumn2.FieldName = "Avg%"
        GridViewDecimalColumn2.FormatString = ""
        GridViewDecimalColumn2.HeaderText = "Avg%"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.IsVisible = False
        GridViewDecimalColumn2.Name = "Avg%"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn2.Width = 40
        GridViewDecimalColumn13.AllowGroup = False
        GridViewDecimalColumn13.AllowResize = False
        GridViewDecimalColumn13.AllowSort = False
        CellConditionObject7.CellBackColor = System.Drawing.Color.White
        CellConditionObject7.CellForeColor = System.Drawing.Color.Black
        CellConditionObject7.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject7.Name = "NewCondition"
        CellConditionObject7.RowBackColor = System.Drawing.Color.White
        CellConditionObject7.RowForeColor = System.Drawing.Color.Black
        CellConditionObject7.TValue1 = "a"
        GridViewDecimalColumn13.ConditionalFormattingObjectList.Add(CellConditionObject7)
        GridViewDecimalColumn13.DataType = GetType(Double)
        GridViewDecimalColumn13.FieldName = "Avg"
        GridViewDecimalColumn13.FormatString = ""
        GridViewDecimalColumn13.HeaderText = "Avg%"
        GridViewDecimalColumn13.IsAutoGenerated = True
        GridViewDecimalColumn13.Name = "Avg"
        GridViewDecimalColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn13.Width = 42
        GridViewDecimalColumn10.AllowGroup = False
        GridViewDecimalColumn10.AllowResize = False
        GridViewDecimalColumn10.AllowSort = False
        CellConditionObject8.CellBackColor = System.Drawing.SystemColors.GradientActiveCaption
        CellConditionObject8.CellForeColor = System.Drawing.Color.Black
        CellConditionObject8.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject8.Name = "NewCondition"
        CellConditionObject8.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject8.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject8.TValue1 = "0"
        GridViewDecimalColumn10.ConditionalFormattingObjectList.Add(CellConditionObject8)
        GridViewDecimalColumn10.DataType = GetType(Double)
        GridViewDecimalColumn10.FieldName = "P"
        GridViewDecimalColumn10.HeaderText = "PL"
        GridViewDecimalColumn10.IsAutoGenerated = True
        GridViewDecimalColumn10.Name = "P"
        GridViewDecimalColumn10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn10.Width = 30
        GridViewDecimalColumn11.AllowGroup = False
        GridViewDecimalColumn11.AllowResize = False
        GridViewDecimalColumn11.AllowSort = False
        CellConditionObject9.CellBackColor = System.Drawing.Color.PaleGreen
        CellConditionObject9.CellForeColor = System.Drawing.Color.Black
        CellConditionObject9.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject9.Name = "NewCondition"
        CellConditionObject9.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject9.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject9.TValue1 = "0"
        GridViewDecimalColumn11.ConditionalFormattingObjectList.Add(CellConditionObject9)
        GridViewDecimalColumn11.DataType = GetType(Double)
        GridViewDecimalColumn11.FieldName = "W"
        GridViewDecimalColumn11.HeaderText = "W"
        GridViewDecimalColumn11.IsAutoGenerated = True
        GridViewDecimalColumn11.Name = "W"
        GridViewDecimalColumn11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn11.Width = 30
        GridViewDecimalColumn12.AllowGroup = False
        GridViewDecimalColumn12.AllowResize = False
        GridViewDecimalColumn12.AllowSort = False
        CellConditionObject27.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(139, Byte), Integer))
        CellConditionObject27.CellForeColor = System.Drawing.Color.Black
        CellConditionObject27.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject27.Name = "NewCondition"
        CellConditionObject27.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject27.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject27.TValue1 = "0"
        GridViewDecimalColumn12.ConditionalFormattingObjectList.Add(CellConditionObject27)
        GridViewDecimalColumn12.DataType = GetType(Double)
        GridViewDecimalColumn12.FieldName = "D"
        GridViewDecimalColumn12.HeaderText = "D"
        GridViewDecimalColumn12.IsAutoGenerated = True
        GridViewDecimalColumn12.Name = "D"
        GridViewDecimalColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn12.Width = 30
        GridViewDecimalColumn22.AllowGroup = False
        GridViewDecimalColumn22.AllowResize = False
        GridViewDecimalColumn22.AllowSort = False
        CellConditionObject28.CellBackColor = System.Drawing.Color.Tomato
        CellConditionObject28.CellForeColor = System.Drawing.Color.Black
        CellConditionObject28.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject28.Name = "NewCondition"
        CellConditionObject28.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject28.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject28.TValue1 = "0"
        GridViewDecimalColumn22.ConditionalFormattingObjectList.Add(CellConditionObject28)
        GridViewDecimalColumn22.DataType = GetType(Double)
        GridViewDecimalColumn22.FieldName = "L"
        GridViewDecimalColumn22.HeaderText = "L"
        GridViewDecimalColumn22.IsAutoGenerated = True
        GridViewDecimalColumn22.Name = "L"
        GridViewDecimalColumn22.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn22.Width = 30
        GridViewDecimalColumn23.AllowGroup = False
        GridViewDecimalColumn23.AllowResize = False
        GridViewDecimalColumn23.AllowSort = False
        CellConditionObject29.CellBackColor = System.Drawing.SystemColors.ControlLight
        CellConditionObject29.CellForeColor = System.Drawing.Color.Black
        CellConditionObject29.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject29.Name = "NewCondition"
        CellConditionObject29.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject29.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject29.TValue1 = "a"
        GridViewDecimalColumn23.ConditionalFormattingObjectList.Add(CellConditionObject29)
        GridViewDecimalColumn23.DataType = GetType(Double)
        GridViewDecimalColumn23.FieldName = "F+"
        GridViewDecimalColumn23.HeaderText = "F+"
        GridViewDecimalColumn23.IsAutoGenerated = True
        GridViewDecimalColumn23.Name = "F+"
        GridViewDecimalColumn23.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        GridViewDecimalColumn23.Width = 30
        GridViewDecimalColumn24.AllowGroup = False
        GridViewDecimalColumn24.AllowResize = False
        GridViewDecimalColumn24.AllowSort = False
        CellConditionObject30.CellBackColor = System.Drawing.SystemColors.ControlLight
        CellConditionObject30.CellForeColor = System.Drawing.Color.Black
        CellConditionObject30.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject30.Name = "NewCondition"
        CellConditionObject30.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject30.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject30.TValue1 = "a"
        GridViewDecimalColumn24.ConditionalFormattingObjectList.Add(CellConditionObject30)
        GridViewDecimalColumn24.DataType = GetType(Double)
        GridViewDecimalColumn24.FieldName = "A-"
        GridViewDecimalColumn24.HeaderText = "A-"
        GridViewDecimalColumn24.IsAutoGenerated = True
        GridViewDecimalColumn24.Name = "A-"
        GridViewDecimalColumn24.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn24.Width = 30
        GridViewDecimalColumn25.AllowGroup = False
        GridViewDecimalColumn25.AllowResize = False
        GridViewDecimalColumn25.AllowSort = False
        CellConditionObject31.CellBackColor = System.Drawing.SystemColors.ControlLight
        CellConditionObject31.CellForeColor = System.Drawing.Color.Green
        CellConditionObject31.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotBetween
        CellConditionObject31.Name = "NewCondition"
        CellConditionObject31.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject31.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject31.TValue1 = "0"
        CellConditionObject32.CellBackColor = System.Drawing.SystemColors.ControlLight
        CellConditionObject32.CellForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CellConditionObject32.Name = "NewCondition"
        CellConditionObject32.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject32.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject32.TValue1 = "0"
        CellConditionObject33.CellBackColor = System.Drawing.SystemColors.ControlLight
        CellConditionObject33.CellForeColor = System.Drawing.Color.Red
        CellConditionObject33.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        CellConditionObject33.Name = "NewCondition"
        CellConditionObject33.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject33.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject33.TValue1 = "0"
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(CellConditionObject31)
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(CellConditionObject32)
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(CellConditionObject33)
        GridViewDecimalColumn25.DataType = GetType(Double)
        GridViewDecimalColumn25.FieldName = "Diff"
        GridViewDecimalColumn25.HeaderText = "Diff"
        GridViewDecimalColumn25.IsAutoGenerated = True
        GridViewDecimalColumn25.Name = "Diff"
        GridViewDecimalColumn25.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn25.Width = 30
        GridViewDecimalColumn26.AllowGroup = False
        GridViewDecimalColumn26.AllowResize = False
        GridViewDecimalColumn26.AllowSort = False
        CellConditionObject34.CellBackColor = System.Drawing.Color.PaleGreen
        CellConditionObject34.CellForeColor = System.Drawing.Color.Black
        CellConditionObject34.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject34.Name = "NewCondition"
        CellConditionObject34.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject34.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject34.TValue1 = "2.50"
        CellConditionObject35.CellBackColor = System.Drawing.Color.Khaki
        CellConditionObject35.CellForeColor = System.Drawing.Color.Black
        CellConditionObject35.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        CellConditionObject35.Name = "NewCondition"
        CellConditionObject35.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject35.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject35.TValue1 = "2.50"
        CellConditionObject36.CellBackColor = System.Drawing.Color.Green
        CellConditionObject36.CellForeColor = System.Drawing.Color.White
        CellConditionObject36.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        CellConditionObject36.Name = "NewCondition"
        CellConditionObject36.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject36.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject36.TValue1 = "3.5"
        CellConditionObject37.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        CellConditionObject37.CellForeColor = System.Drawing.Color.Black
        CellConditionObject37.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        CellConditionObject37.Name = "NewCondition"
        CellConditionObject37.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject37.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject37.TValue1 = "1.5"
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(CellConditionObject34)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(CellConditionObject35)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(CellConditionObject36)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(CellConditionObject37)
        GridViewDecimalColumn26.DataType = GetType(Double)
        GridViewDecimalColumn26.FieldName = "T"
        GridViewDecimalColumn26.FormatString = "{0:0.0}"
        GridViewDecimalColumn26.HeaderText = "T"
        GridViewDecimalColumn26.IsAutoGenerated = True
        GridViewDecimalColumn26.Name = "T"
        GridViewDecimalColumn26.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn26.Width = 30
        GridViewDecimalColumn27.AllowGroup = False
        GridViewDecimalColumn27.AllowResize = False
        GridViewDecimalColumn27.AllowSort = False
        CellConditionObject6.CellBackColor = System.Drawing.Color.DarkSlateGray
        CellConditionObject6.CellForeColor = System.Drawing.Color.White
        CellConditionObject6.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject6.Name = "NewCondition"
        CellConditionObject6.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject6.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CellConditionObject6.TValue1 = "a"
        GridViewDecimalColumn27.ConditionalFormattingObjectList.Add(CellConditionObject6)
        GridViewDecimalColumn27.DataType = GetType(Double)
        GridViewDecimalColumn27.FieldName = "PO"
        GridViewDecimalColumn27.HeaderText = "PO"
        GridViewDecimalColumn27.IsAutoGenerated = True
        GridViewDecimalColumn27.Name = "PO"
        GridViewDecimalColumn27.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn27.Width = 30
        GridViewTextBoxColumn27.FieldName = "R1"
        GridViewTextBoxColumn27.HeaderText = "R1"
        GridViewTextBoxColumn27.IsVisible = False
        GridViewTextBoxColumn27.Name = "R1"
        GridViewTextBoxColumn28.FieldName = "R2"
        GridViewTextBoxColumn28.HeaderText = "R2"
        GridViewTextBoxColumn28.IsVisible = False
        GridViewTextBoxColumn28.Name = "R2"
        GridViewTextBoxColumn29.FieldName = "spalva"
        GridViewTextBoxColumn29.HeaderText = "spalva"
        GridViewTextBoxColumn29.IsVisible = False
        GridViewTextBoxColumn29.Name = "spalva"
        Me.MasterTemplate.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn26, GridViewTextBoxColumn2, GridViewImageColumn3, GridViewTextBoxColumn23, GridViewDecimalColumn2, GridViewDecimalColumn13, GridViewDecimalColumn10, GridViewDecimalColumn11, GridViewDecimalColumn12, GridViewDecimalColumn22, GridViewDecimalColumn23, GridViewDecimalColumn24, GridViewDecimalColumn25, GridViewDecimalColumn26, GridViewDecimalColumn27, GridViewTextBoxColumn27, GridViewTextBoxColumn28, GridViewTextBoxColumn29})
        Me.MasterTemplate.MasterTemplate.DataSource = Me.All_tableBindingSource
        Me.MasterTemplate.MasterTemplate.EnableGrouping = False
        Me.MasterTemplate.MasterTemplate.EnableSorting = False
        Me.MasterTemplate.MasterTemplate.ShowRowHeaderColumn = False
        Me.MasterTemplate.Name = "MasterTemplate"
        Me.MasterTemplate.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.MasterTemplate.ReadOnly = True
        Me.MasterTemplate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MasterTemplate.RootElement.ForeColor = System.Drawing.Color.Black
        Me.MasterTemplate.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.MasterTemplate.RootElement.StretchHorizontally = False
        Me.MasterTemplate.RootElement.StretchVertically = False
        Me.MasterTemplate.ShowGroupPanel = False
        Me.MasterTemplate.Size = New System.Drawing.Size(477, 20)
        Me.MasterTemplate.TabIndex = 2
        Me.MasterTemplate.Text = "RadGridView1"
        Me.MasterTemplate.ThemeName = "Office2007Silver"
        '
        'All_tableBindingSource
        '
        Me.All_tableBindingSource.DataMember = "All_table"
        Me.All_tableBindingSource.DataSource = Me.DbaseDataSet
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadGridView2
        '
        Me.RadGridView2.AutoSize = True
        Me.RadGridView2.AutoSizeRows = True
        Me.RadGridView2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadGridView2.ForeColor = System.Drawing.Color.Black
        Me.RadGridView2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView2.Location = New System.Drawing.Point(484, 3)
        '
        'RadGridView2.MasterTemplate
        '
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView2.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView2.MasterTemplate.AllowColumnResize = False
        Me.RadGridView2.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView2.MasterTemplate.AllowRowResize = False
        Me.RadGridView2.MasterTemplate.AutoGenerateColumns = False
        CellConditionObject5.CellBackColor = System.Drawing.Color.Azure
        CellConditionObject5.CellForeColor = System.Drawing.Color.Black
        CellConditionObject5.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject5.Name = "NewCondition"
        CellConditionObject5.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject5.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject5.TValue1 = "a"
        GridViewDateTimeColumn5.ConditionalFormattingObjectList.Add(CellConditionObject5)
        GridViewDateTimeColumn5.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn5.FieldName = "dat"
        GridViewDateTimeColumn5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn5.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn5.HeaderText = "Date"
        GridViewDateTimeColumn5.IsAutoGenerated = True
        GridViewDateTimeColumn5.Name = "dat"
        GridViewDateTimeColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn5.Width = 55
        CellConditionObject14.CellBackColor = System.Drawing.Color.White
        CellConditionObject14.CellForeColor = System.Drawing.Color.Black
        CellConditionObject14.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject14.Name = "NewCondition"
        CellConditionObject14.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject14.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject14.TValue1 = "a"
        GridViewDecimalColumn4.ConditionalFormattingObjectList.Add(CellConditionObject14)
        GridViewDecimalColumn4.DataType = GetType(Double)
        GridViewDecimalColumn4.FieldName = "Avg"
        GridViewDecimalColumn4.HeaderText = "Avg"
        GridViewDecimalColumn4.IsAutoGenerated = True
        GridViewDecimalColumn4.Name = "Avg"
        GridViewDecimalColumn4.ReadOnly = True
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn4.Width = 35
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        CellConditionObject16.CellBackColor = System.Drawing.Color.White
        CellConditionObject16.CellForeColor = System.Drawing.Color.Black
        CellConditionObject16.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject16.Name = "NewCondition"
        CellConditionObject16.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject16.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject16.TValue1 = "a"
        GridViewTextBoxColumn4.ConditionalFormattingObjectList.Add(CellConditionObject16)
        GridViewTextBoxColumn4.FieldName = "team2"
        GridViewTextBoxColumn4.HeaderText = "Home"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.Name = "team2"
        GridViewTextBoxColumn4.Width = 120
        CellConditionObject17.CellBackColor = System.Drawing.Color.White
        CellConditionObject17.CellForeColor = System.Drawing.Color.Black
        CellConditionObject17.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject17.Name = "NewCondition"
        CellConditionObject17.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject17.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject17.TValue1 = "a"
        GridViewTextBoxColumn36.ConditionalFormattingObjectList.Add(CellConditionObject17)
        GridViewTextBoxColumn36.FieldName = "iv"
        GridViewTextBoxColumn36.HeaderText = "Score"
        GridViewTextBoxColumn36.IsAutoGenerated = True
        GridViewTextBoxColumn36.Name = "iv"
        GridViewTextBoxColumn36.ReadOnly = True
        GridViewTextBoxColumn36.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn36.Width = 40
        CellConditionObject18.CellBackColor = System.Drawing.Color.White
        CellConditionObject18.CellForeColor = System.Drawing.Color.Black
        CellConditionObject18.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject18.Name = "NewCondition"
        CellConditionObject18.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject18.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject18.TValue1 = "a"
        GridViewDecimalColumn17.ConditionalFormattingObjectList.Add(CellConditionObject18)
        GridViewDecimalColumn17.DataType = GetType(Double)
        GridViewDecimalColumn17.FieldName = "Diff"
        GridViewDecimalColumn17.HeaderText = "Diff"
        GridViewDecimalColumn17.IsAutoGenerated = True
        GridViewDecimalColumn17.Name = "Diff"
        GridViewDecimalColumn17.ReadOnly = True
        GridViewDecimalColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn17.Width = 30
        CellConditionObject19.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        CellConditionObject19.CellForeColor = System.Drawing.Color.Black
        CellConditionObject19.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject19.Name = "NewCondition"
        CellConditionObject19.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject19.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject19.TValue1 = "a"
        GridViewDecimalColumn19.ConditionalFormattingObjectList.Add(CellConditionObject19)
        GridViewDecimalColumn19.DataType = GetType(Double)
        GridViewDecimalColumn19.FieldName = "T"
        GridViewDecimalColumn19.HeaderText = "T"
        GridViewDecimalColumn19.IsAutoGenerated = True
        GridViewDecimalColumn19.Name = "T"
        GridViewDecimalColumn19.ReadOnly = True
        GridViewDecimalColumn19.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn19.Width = 25
        GridViewDecimalColumn20.DataType = GetType(Double)
        GridViewDecimalColumn20.FieldName = "Avg%"
        GridViewDecimalColumn20.HeaderText = "Avg%"
        GridViewDecimalColumn20.IsAutoGenerated = True
        GridViewDecimalColumn20.IsVisible = False
        GridViewDecimalColumn20.Name = "Avg%"
        GridViewDecimalColumn20.ReadOnly = True
        GridViewDecimalColumn20.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn38.FieldName = "team1"
        GridViewTextBoxColumn38.HeaderText = "team1"
        GridViewTextBoxColumn38.IsAutoGenerated = True
        GridViewTextBoxColumn38.IsVisible = False
        GridViewTextBoxColumn38.Name = "team1"
        Me.RadGridView2.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn5, GridViewDecimalColumn4, GridViewTextBoxColumn4, GridViewTextBoxColumn36, GridViewDecimalColumn17, GridViewDecimalColumn19, GridViewDecimalColumn20, GridViewTextBoxColumn38})
        Me.RadGridView2.MasterTemplate.DataSource = Me.AlltablehomeallBindingSource1
        Me.RadGridView2.MasterTemplate.EnableGrouping = False
        Me.RadGridView2.MasterTemplate.EnableSorting = False
        Me.RadGridView2.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView2.ReadOnly = True
        Me.RadGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView2.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView2.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView2.RootElement.StretchHorizontally = False
        Me.RadGridView2.RootElement.StretchVertically = False
        Me.RadGridView2.Size = New System.Drawing.Size(302, 20)
        Me.RadGridView2.TabIndex = 3
        Me.RadGridView2.Text = "RadGridView2"
        Me.RadGridView2.ThemeName = "Office2007Silver"
        '
        'AlltablehomeallBindingSource1
        '
        Me.AlltablehomeallBindingSource1.DataMember = "All_table_home_all"
        Me.AlltablehomeallBindingSource1.DataSource = Me.All_tableBindingSource
        '
        'AlltablehomeallBindingSource
        '
        Me.AlltablehomeallBindingSource.DataMember = "All_table_home_all"
        Me.AlltablehomeallBindingSource.DataSource = Me.All_tableBindingSource
        '
        'RadGridView3
        '
        Me.RadGridView3.AutoSize = True
        Me.RadGridView3.AutoSizeRows = True
        Me.RadGridView3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadGridView3.ForeColor = System.Drawing.Color.Black
        Me.RadGridView3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView3.Location = New System.Drawing.Point(787, 3)
        '
        'RadGridView3.MasterTemplate
        '
        Me.RadGridView3.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView3.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView3.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView3.MasterTemplate.AllowColumnResize = False
        Me.RadGridView3.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView3.MasterTemplate.AllowRowResize = False
        Me.RadGridView3.MasterTemplate.AutoGenerateColumns = False
        CellConditionObject38.CellBackColor = System.Drawing.Color.Azure
        CellConditionObject38.CellForeColor = System.Drawing.Color.Black
        CellConditionObject38.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject38.Name = "NewCondition"
        CellConditionObject38.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject38.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject38.TValue1 = "a"
        GridViewDateTimeColumn6.ConditionalFormattingObjectList.Add(CellConditionObject38)
        GridViewDateTimeColumn6.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn6.FieldName = "dat"
        GridViewDateTimeColumn6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn6.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn6.HeaderText = "Date"
        GridViewDateTimeColumn6.IsAutoGenerated = True
        GridViewDateTimeColumn6.Name = "dat"
        GridViewDateTimeColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn6.Width = 55
        CellConditionObject39.CellBackColor = System.Drawing.Color.White
        CellConditionObject39.CellForeColor = System.Drawing.Color.Black
        CellConditionObject39.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject39.Name = "NewCondition"
        CellConditionObject39.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject39.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject39.TValue1 = "a"
        GridViewDecimalColumn31.ConditionalFormattingObjectList.Add(CellConditionObject39)
        GridViewDecimalColumn31.DataType = GetType(Double)
        GridViewDecimalColumn31.FieldName = "Avg"
        GridViewDecimalColumn31.HeaderText = "Avg"
        GridViewDecimalColumn31.IsAutoGenerated = True
        GridViewDecimalColumn31.Name = "Avg"
        GridViewDecimalColumn31.ReadOnly = True
        GridViewDecimalColumn31.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn31.Width = 35
        GridViewTextBoxColumn40.AllowGroup = False
        GridViewTextBoxColumn40.AllowResize = False
        GridViewTextBoxColumn40.AllowSort = False
        CellConditionObject40.CellBackColor = System.Drawing.Color.White
        CellConditionObject40.CellForeColor = System.Drawing.Color.Black
        CellConditionObject40.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject40.Name = "NewCondition"
        CellConditionObject40.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject40.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject40.TValue1 = "a"
        GridViewTextBoxColumn40.ConditionalFormattingObjectList.Add(CellConditionObject40)
        GridViewTextBoxColumn40.FieldName = "team1"
        GridViewTextBoxColumn40.HeaderText = "Away"
        GridViewTextBoxColumn40.IsAutoGenerated = True
        GridViewTextBoxColumn40.Name = "team1"
        GridViewTextBoxColumn40.Width = 120
        CellConditionObject41.CellBackColor = System.Drawing.Color.White
        CellConditionObject41.CellForeColor = System.Drawing.Color.Black
        CellConditionObject41.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject41.Name = "NewCondition"
        CellConditionObject41.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject41.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject41.TValue1 = "a"
        GridViewTextBoxColumn41.ConditionalFormattingObjectList.Add(CellConditionObject41)
        GridViewTextBoxColumn41.FieldName = "iv"
        GridViewTextBoxColumn41.HeaderText = "Score"
        GridViewTextBoxColumn41.IsAutoGenerated = True
        GridViewTextBoxColumn41.Name = "iv"
        GridViewTextBoxColumn41.ReadOnly = True
        GridViewTextBoxColumn41.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn41.Width = 40
        CellConditionObject42.CellBackColor = System.Drawing.Color.White
        CellConditionObject42.CellForeColor = System.Drawing.Color.Black
        CellConditionObject42.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject42.Name = "NewCondition"
        CellConditionObject42.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject42.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject42.TValue1 = "a"
        GridViewDecimalColumn32.ConditionalFormattingObjectList.Add(CellConditionObject42)
        GridViewDecimalColumn32.DataType = GetType(Double)
        GridViewDecimalColumn32.FieldName = "Diff"
        GridViewDecimalColumn32.HeaderText = "Diff"
        GridViewDecimalColumn32.IsAutoGenerated = True
        GridViewDecimalColumn32.Name = "Diff"
        GridViewDecimalColumn32.ReadOnly = True
        GridViewDecimalColumn32.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn32.Width = 30
        CellConditionObject43.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        CellConditionObject43.CellForeColor = System.Drawing.Color.Black
        CellConditionObject43.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        CellConditionObject43.Name = "NewCondition"
        CellConditionObject43.RowBackColor = System.Drawing.Color.Empty
        CellConditionObject43.RowForeColor = System.Drawing.Color.Empty
        CellConditionObject43.TValue1 = "a"
        GridViewDecimalColumn34.ConditionalFormattingObjectList.Add(CellConditionObject43)
        GridViewDecimalColumn34.DataType = GetType(Double)
        GridViewDecimalColumn34.FieldName = "T"
        GridViewDecimalColumn34.HeaderText = "T"
        GridViewDecimalColumn34.IsAutoGenerated = True
        GridViewDecimalColumn34.Name = "T"
        GridViewDecimalColumn34.ReadOnly = True
        GridViewDecimalColumn34.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn34.Width = 25
        GridViewDecimalColumn35.DataType = GetType(Double)
        GridViewDecimalColumn35.FieldName = "Avg%"
        GridViewDecimalColumn35.HeaderText = "Avg%"
        GridViewDecimalColumn35.IsAutoGenerated = True
        GridViewDecimalColumn35.IsVisible = False
        GridViewDecimalColumn35.Name = "Avg%"
        GridViewDecimalColumn35.ReadOnly = True
        GridViewDecimalColumn35.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn44 = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        GridViewTextBoxColumn44.FieldName = "team2"
        GridViewTextBoxColumn44.HeaderText = "team2"
        GridViewTextBoxColumn44.IsAutoGenerated = True
        GridViewTextBoxColumn44.IsVisible = False
        GridViewTextBoxColumn44.Name = "team2"
        Me.RadGridView3.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn6, GridViewDecimalColumn31, GridViewTextBoxColumn40, GridViewTextBoxColumn41, GridViewDecimalColumn32, GridViewDecimalColumn34, GridViewDecimalColumn35, GridViewTextBoxColumn44})
        Me.RadGridView3.MasterTemplate.DataSource = Me.AlltableGuestallBindingSource
        Me.RadGridView3.MasterTemplate.EnableGrouping = False
        Me.RadGridView3.MasterTemplate.EnableSorting = False
        Me.RadGridView3.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView3.Name = "RadGridView3"
        Me.RadGridView3.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView3.ReadOnly = True
        Me.RadGridView3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView3.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView3.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView3.RootElement.StretchHorizontally = False
        Me.RadGridView3.RootElement.StretchVertically = False
        Me.RadGridView3.Size = New System.Drawing.Size(302, 20)
        Me.RadGridView3.TabIndex = 4
        Me.RadGridView3.Text = "RadGridView3"
        Me.RadGridView3.ThemeName = "Office2007Silver"
        '
        'AlltableGuestallBindingSource
        '
        Me.AlltableGuestallBindingSource.DataMember = "All_table_Guest_all"
        Me.AlltableGuestallBindingSource.DataSource = Me.All_tableBindingSource
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.TextBox2)
        Me.RadPanel1.Controls.Add(Me.TextBox1)
        Me.RadPanel1.Controls.Add(Me.Button2)
        Me.RadPanel1.Controls.Add(Me.paaiskinimas)
        Me.RadPanel1.Controls.Add(Me.RadGroupBox2)
        Me.RadPanel1.Controls.Add(Me.RadGroupBox1)
        Me.RadPanel1.Controls.Add(Me.RadGroupBox3)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadPanel1.Location = New System.Drawing.Point(0, 28)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(1104, 147)
        Me.RadPanel1.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(132, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Button6"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'paaiskinimas
        '
        Me.paaiskinimas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.paaiskinimas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.paaiskinimas.Location = New System.Drawing.Point(766, 9)
        Me.paaiskinimas.Name = "paaiskinimas"
        Me.paaiskinimas.Size = New System.Drawing.Size(250, 14)
        Me.paaiskinimas.TabIndex = 44
        Me.paaiskinimas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadGroupBox2
        '
        Me.RadGroupBox2.Controls.Add(Me.Label4)
        Me.RadGroupBox2.Controls.Add(Me.Label3)
        Me.RadGroupBox2.Controls.Add(Me.PictureBox2)
        Me.RadGroupBox2.Controls.Add(Me.PictureBox1)
        Me.RadGroupBox2.Controls.Add(Me.tms2)
        Me.RadGroupBox2.Controls.Add(Me.tms1)
        Me.RadGroupBox2.FooterImageIndex = -1
        Me.RadGroupBox2.FooterImageKey = ""
        Me.RadGroupBox2.HeaderImageIndex = -1
        Me.RadGroupBox2.HeaderImageKey = ""
        Me.RadGroupBox2.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox2.HeaderText = ""
        Me.RadGroupBox2.Location = New System.Drawing.Point(405, 15)
        Me.RadGroupBox2.Name = "RadGroupBox2"
        Me.RadGroupBox2.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox2.RootElement.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox2.Size = New System.Drawing.Size(298, 119)
        Me.RadGroupBox2.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(91, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Away team"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(91, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Home team"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(216, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(5, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'tms2
        '
        Me.tms2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tms2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tms2.DataSource = Me.Team2NewBindingSource
        Me.tms2.DisplayMember = "Teams"
        Me.tms2.FormattingEnabled = True
        Me.tms2.Location = New System.Drawing.Point(89, 75)
        Me.tms2.Name = "tms2"
        Me.tms2.Size = New System.Drawing.Size(123, 21)
        Me.tms2.TabIndex = 14
        Me.tms2.ValueMember = "Teams"
        '
        'Team2NewBindingSource
        '
        Me.Team2NewBindingSource.DataMember = "Team2New"
        Me.Team2NewBindingSource.DataSource = Me.DbaseDataSet
        '
        'tms1
        '
        Me.tms1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tms1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tms1.DataSource = Me.All_tableBindingSource
        Me.tms1.DisplayMember = "Teams"
        Me.tms1.FormattingEnabled = True
        Me.tms1.Location = New System.Drawing.Point(89, 37)
        Me.tms1.Name = "tms1"
        Me.tms1.Size = New System.Drawing.Size(123, 21)
        Me.tms1.TabIndex = 6
        Me.tms1.ValueMember = "Teams"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.Controls.Add(Me.Skaicius)
        Me.RadGroupBox1.Controls.Add(DdLabel)
        Me.RadGroupBox1.Controls.Add(Me.RadButton2)
        Me.RadGroupBox1.Controls.Add(Me.DdLabel1)
        Me.RadGroupBox1.Controls.Add(Me.GroupBox1)
        Me.RadGroupBox1.Controls.Add(Me.Label2)
        Me.RadGroupBox1.Controls.Add(Me.cmb_league)
        Me.RadGroupBox1.Controls.Add(Me.Label1)
        Me.RadGroupBox1.Controls.Add(Me.cmb_salis)
        Me.RadGroupBox1.FooterImageIndex = -1
        Me.RadGroupBox1.FooterImageKey = ""
        Me.RadGroupBox1.HeaderImageIndex = -1
        Me.RadGroupBox1.HeaderImageKey = ""
        Me.RadGroupBox1.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox1.HeaderText = ""
        Me.RadGroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox1.RootElement.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox1.Size = New System.Drawing.Size(393, 119)
        Me.RadGroupBox1.TabIndex = 31
        '
        'Skaicius
        '
        Me.Skaicius.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lyg_countBindingSource, "sk", True))
        Me.Skaicius.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Skaicius.ForeColor = System.Drawing.Color.Red
        Me.Skaicius.Location = New System.Drawing.Point(251, 102)
        Me.Skaicius.Name = "Skaicius"
        Me.Skaicius.Size = New System.Drawing.Size(28, 10)
        Me.Skaicius.TabIndex = 48
        Me.Skaicius.Text = "Label6"
        '
        'Lyg_countBindingSource
        '
        Me.Lyg_countBindingSource.DataMember = "Lyg_count"
        Me.Lyg_countBindingSource.DataSource = Me.DbaseDataSet
        '
        'RadButton2
        '
        Me.RadButton2.Image = CType(resources.GetObject("RadButton2.Image"), System.Drawing.Image)
        Me.RadButton2.Location = New System.Drawing.Point(293, 66)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(87, 38)
        Me.RadButton2.TabIndex = 34
        Me.RadButton2.Text = "Update"
        Me.RadButton2.ThemeName = "Office2007Silver"
        '
        'DdLabel1
        '
        Me.DdLabel1.BackColor = System.Drawing.Color.Transparent
        Me.DdLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Last_dateBindingSource, "dd", True))
        Me.DdLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DdLabel1.ForeColor = System.Drawing.Color.Red
        Me.DdLabel1.Location = New System.Drawing.Point(336, 104)
        Me.DdLabel1.Name = "DdLabel1"
        Me.DdLabel1.Size = New System.Drawing.Size(57, 15)
        Me.DdLabel1.TabIndex = 46
        Me.DdLabel1.Text = "Label6"
        Me.DdLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Last_dateBindingSource
        '
        Me.Last_dateBindingSource.DataMember = "last_date"
        Me.Last_dateBindingSource.DataSource = Me.DbaseDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.SecondHalf)
        Me.GroupBox1.Controls.Add(Me.firstHT)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(RoundasLabel)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RoundasComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 54)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Table"
        '
        'SecondHalf
        '
        Me.SecondHalf.AutoSize = True
        Me.SecondHalf.Location = New System.Drawing.Point(107, 31)
        Me.SecondHalf.Name = "SecondHalf"
        Me.SecondHalf.Size = New System.Drawing.Size(84, 17)
        Me.SecondHalf.TabIndex = 45
        Me.SecondHalf.Text = "Second Half"
        Me.SecondHalf.UseVisualStyleBackColor = True
        Me.SecondHalf.Visible = False
        '
        'firstHT
        '
        Me.firstHT.AutoSize = True
        Me.firstHT.Location = New System.Drawing.Point(7, 31)
        Me.firstHT.Name = "firstHT"
        Me.firstHT.Size = New System.Drawing.Size(66, 17)
        Me.firstHT.TabIndex = 44
        Me.firstHT.Text = "First Half"
        Me.firstHT.UseVisualStyleBackColor = True
        Me.firstHT.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(107, 15)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Away"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(49, 15)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Home"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "All"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RoundasComboBox
        '
        Me.RoundasComboBox.DataSource = Me.RoundsBindingSource
        Me.RoundasComboBox.DisplayMember = "roundas"
        Me.RoundasComboBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RoundasComboBox.FormattingEnabled = True
        Me.RoundasComboBox.Location = New System.Drawing.Point(194, 15)
        Me.RoundasComboBox.MaxDropDownItems = 20
        Me.RoundasComboBox.Name = "RoundasComboBox"
        Me.RoundasComboBox.Size = New System.Drawing.Size(35, 19)
        Me.RoundasComboBox.TabIndex = 42
        Me.RoundasComboBox.ValueMember = "roundas"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(124, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "League"
        '
        'cmb_league
        '
        Me.cmb_league.DataSource = Me.LocalleaguesBindingSource
        Me.cmb_league.DisplayMember = "league"
        Me.cmb_league.FormattingEnabled = True
        Me.cmb_league.Location = New System.Drawing.Point(127, 30)
        Me.cmb_league.Name = "cmb_league"
        Me.cmb_league.Size = New System.Drawing.Size(253, 21)
        Me.cmb_league.TabIndex = 13
        Me.cmb_league.ValueMember = "kelias"
        '
        'LocalleaguesBindingSource
        '
        Me.LocalleaguesBindingSource.DataMember = "local_leagues"
        Me.LocalleaguesBindingSource.DataSource = Me.DbaseDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Country"
        '
        'cmb_salis
        '
        Me.cmb_salis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_salis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_salis.DataSource = Me.CountryBindingSource
        Me.cmb_salis.DisplayMember = "name"
        Me.cmb_salis.FormattingEnabled = True
        Me.cmb_salis.Location = New System.Drawing.Point(13, 30)
        Me.cmb_salis.Name = "cmb_salis"
        Me.cmb_salis.Size = New System.Drawing.Size(111, 21)
        Me.cmb_salis.TabIndex = 12
        Me.cmb_salis.ValueMember = "name"
        '
        'CountryBindingSource
        '
        Me.CountryBindingSource.DataMember = "country"
        Me.CountryBindingSource.DataSource = Me.DbaseDataSet
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.Controls.Add(Me.RadButton11)
        Me.RadGroupBox3.Controls.Add(Me.RadButton1)
        Me.RadGroupBox3.Controls.Add(Me.RadButton7)
        Me.RadGroupBox3.Controls.Add(Me.RadButton8)
        Me.RadGroupBox3.Controls.Add(Me.RadButton4)
        Me.RadGroupBox3.Controls.Add(Me.RadButton3)
        Me.RadGroupBox3.Controls.Add(Me.RadButton6)
        Me.RadGroupBox3.Controls.Add(Me.RadButton5)
        Me.RadGroupBox3.FooterImageIndex = -1
        Me.RadGroupBox3.FooterImageKey = ""
        Me.RadGroupBox3.HeaderImageIndex = -1
        Me.RadGroupBox3.HeaderImageKey = ""
        Me.RadGroupBox3.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox3.HeaderText = ""
        Me.RadGroupBox3.Location = New System.Drawing.Point(709, 15)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox3.RootElement.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox3.Size = New System.Drawing.Size(375, 119)
        Me.RadGroupBox3.TabIndex = 45
        '
        'RadButton11
        '
        Me.RadButton11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton11.Location = New System.Drawing.Point(280, 17)
        Me.RadButton11.Name = "RadButton11"
        Me.RadButton11.Size = New System.Drawing.Size(83, 38)
        Me.RadButton11.TabIndex = 34
        Me.RadButton11.Text = "Prediction"
        Me.RadButton11.ThemeName = "Office2007Silver"
        '
        'RadButton1
        '
        Me.RadButton1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton1.Location = New System.Drawing.Point(13, 17)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(83, 38)
        Me.RadButton1.TabIndex = 33
        Me.RadButton1.Text = "H2H"
        Me.RadButton1.ThemeName = "Office2007Silver"
        '
        'RadButton7
        '
        Me.RadButton7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton7.Location = New System.Drawing.Point(191, 69)
        Me.RadButton7.Name = "RadButton7"
        Me.RadButton7.Size = New System.Drawing.Size(83, 38)
        Me.RadButton7.TabIndex = 37
        Me.RadButton7.Text = "Summary"
        Me.RadButton7.ThemeName = "Office2007Silver"
        '
        'RadButton8
        '
        Me.RadButton8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton8.Location = New System.Drawing.Point(280, 69)
        Me.RadButton8.Name = "RadButton8"
        Me.RadButton8.Size = New System.Drawing.Size(83, 38)
        Me.RadButton8.TabIndex = 39
        Me.RadButton8.Text = "Edit Leagues"
        Me.RadButton8.ThemeName = "Office2007Silver"
        '
        'RadButton4
        '
        Me.RadButton4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton4.Location = New System.Drawing.Point(13, 69)
        Me.RadButton4.Name = "RadButton4"
        Me.RadButton4.Size = New System.Drawing.Size(83, 38)
        Me.RadButton4.TabIndex = 34
        Me.RadButton4.Text = "Next Matches"
        Me.RadButton4.ThemeName = "Office2007Silver"
        '
        'RadButton3
        '
        Me.RadButton3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton3.Location = New System.Drawing.Point(102, 69)
        Me.RadButton3.Name = "RadButton3"
        Me.RadButton3.Size = New System.Drawing.Size(83, 38)
        Me.RadButton3.TabIndex = 38
        Me.RadButton3.Text = "Matrix"
        Me.RadButton3.ThemeName = "Office2007Silver"
        '
        'RadButton6
        '
        Me.RadButton6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton6.Location = New System.Drawing.Point(102, 17)
        Me.RadButton6.Name = "RadButton6"
        Me.RadButton6.Size = New System.Drawing.Size(83, 38)
        Me.RadButton6.TabIndex = 36
        Me.RadButton6.Text = "VS"
        Me.RadButton6.ThemeName = "Office2007Silver"
        '
        'RadButton5
        '
        Me.RadButton5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(186, Byte))
        Me.RadButton5.Location = New System.Drawing.Point(191, 17)
        Me.RadButton5.Name = "RadButton5"
        Me.RadButton5.Size = New System.Drawing.Size(83, 38)
        Me.RadButton5.TabIndex = 35
        Me.RadButton5.Text = "Streaks"
        Me.RadButton5.ThemeName = "Office2007Silver"
        '
        'Team2BindingSource
        '
        Me.Team2BindingSource.DataMember = "Team2"
        Me.Team2BindingSource.DataSource = Me.DbaseDataSet1
        '
        'DbaseDataSet1
        '
        Me.DbaseDataSet1.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Team2BindingSource1
        '
        Me.Team2BindingSource1.DataMember = "Team2"
        Me.Team2BindingSource1.DataSource = Me.DbaseDataSet
        '
        'KeliasBindingSource
        '
        Me.KeliasBindingSource.DataMember = "kelias"
        Me.KeliasBindingSource.DataSource = Me.DbaseDataSet
        '
        'txt_country
        '
        Me.txt_country.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FiltrBindingSource, "countryy", True))
        Me.txt_country.Enabled = False
        Me.txt_country.Location = New System.Drawing.Point(1026, 3)
        Me.txt_country.Name = "txt_country"
        Me.txt_country.Size = New System.Drawing.Size(17, 20)
        Me.txt_country.TabIndex = 15
        '
        'FiltrBindingSource
        '
        Me.FiltrBindingSource.DataMember = "filtr"
        Me.FiltrBindingSource.DataSource = Me.DbaseDataSet
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem3})
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Text = "File"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Text = "Exit"
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem4})
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Text = "Edit"
        '
        'RadMenuItem4
        '
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Text = "Updates"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CountrysTableAdapter = Nothing
        Me.TableAdapterManager.countryTableAdapter = Nothing
        Me.TableAdapterManager.filtr1TableAdapter = Nothing
        Me.TableAdapterManager.filtrTableAdapter = Nothing
        Me.TableAdapterManager.leaguesTableAdapter = Nothing
        Me.TableAdapterManager.matrixTableAdapter = Nothing
        Me.TableAdapterManager.next_gamesTableAdapter = Nothing
        Me.TableAdapterManager.next_prognosisTableAdapter = Nothing
        Me.TableAdapterManager.prognosis_rezTableAdapter = Nothing
        Me.TableAdapterManager.prognosisTableAdapter = Nothing
        Me.TableAdapterManager.rezTableAdapter = Nothing
        Me.TableAdapterManager.teamsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'All_tableTableAdapter
        '
        Me.All_tableTableAdapter.ClearBeforeFill = True
        '
        'Home_allTableAdapter
        '
        Me.Home_allTableAdapter.ClearBeforeFill = True
        '
        'Guest_allTableAdapter
        '
        Me.Guest_allTableAdapter.ClearBeforeFill = True
        '
        'CountryTableAdapter
        '
        Me.CountryTableAdapter.ClearBeforeFill = True
        '
        'Local_leaguesTableAdapter
        '
        Me.Local_leaguesTableAdapter.ClearBeforeFill = True
        '
        'RadMenuItem5
        '
        Me.RadMenuItem5.Name = "RadMenuItem5"
        Me.RadMenuItem5.Text = "File"
        '
        'RadMenuItem7
        '
        Me.RadMenuItem7.Name = "RadMenuItem7"
        Me.RadMenuItem7.Text = "Exit"
        '
        'FiltrTableAdapter
        '
        Me.FiltrTableAdapter.ClearBeforeFill = True
        '
        'KeliasTableAdapter
        '
        Me.KeliasTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 622)
        Me.ProgressBar1.Maximum = 300
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1104, 11)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 18
        '
        'DbaseDataSetBindingSource
        '
        Me.DbaseDataSetBindingSource.DataSource = Me.DbaseDataSet
        Me.DbaseDataSetBindingSource.Position = 0
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 550)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1104, 0)
        Me.Panel2.TabIndex = 21
        '
        'League_statTableAdapter
        '
        Me.League_statTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.RadGridView3)
        Me.Panel1.Controls.Add(Me.RadGridView2)
        Me.Panel1.Controls.Add(Me.MasterTemplate)
        Me.Panel1.Controls.Add(Me.txt_country)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 175)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1104, 375)
        Me.Panel1.TabIndex = 22
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(4, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(1100, 64)
        Me.WebBrowser1.TabIndex = 16
        Me.WebBrowser1.Url = New System.Uri("http://www.vendor.example/reklama.aspx", System.UriKind.Absolute)
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.Controls.Add(Me.WebBrowser1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 550)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1104, 72)
        Me.Panel3.TabIndex = 23
        '
        'RoundsTableAdapter
        '
        Me.RoundsTableAdapter.ClearBeforeFill = True
        '
        'RoundsBindingSource
        '
        Me.RoundsBindingSource.DataMember = "rounds"
        Me.RoundsBindingSource.DataSource = Me.DbaseDataSet
        '
        'RadMenuItem6
        '
        Me.RadMenuItem6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem8, Me.RadMenuItem9, Me.RadMenuItem10, Me.RadMenuItem11, Me.RadMenuItem15})
        Me.RadMenuItem6.Name = "RadMenuItem6"
        Me.RadMenuItem6.Text = "Statistics"
        '
        'RadMenuItem8
        '
        Me.RadMenuItem8.Name = "RadMenuItem8"
        Me.RadMenuItem8.Text = "H2H"
        '
        'RadMenuItem9
        '
        Me.RadMenuItem9.Name = "RadMenuItem9"
        Me.RadMenuItem9.Text = "VS"
        '
        'RadMenuItem10
        '
        Me.RadMenuItem10.Name = "RadMenuItem10"
        Me.RadMenuItem10.Text = "Matrix table"
        '
        'RadMenuItem11
        '
        Me.RadMenuItem11.Name = "RadMenuItem11"
        Me.RadMenuItem11.Text = "Summary"
        '
        'RadMenuItem15
        '
        Me.RadMenuItem15.Name = "RadMenuItem15"
        Me.RadMenuItem15.Text = "Streaks"
        '
        'RadMenuItem12
        '
        Me.RadMenuItem12.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem13, Me.RadMenuItem14, Me.RadMenuItem18, Me.RadMenuItem19})
        Me.RadMenuItem12.Name = "RadMenuItem12"
        Me.RadMenuItem12.Text = "Data"
        '
        'RadMenuItem13
        '
        Me.RadMenuItem13.Name = "RadMenuItem13"
        Me.RadMenuItem13.Text = "Next matches"
        '
        'RadMenuItem14
        '
        Me.RadMenuItem14.Name = "RadMenuItem14"
        Me.RadMenuItem14.Text = "Download updates"
        '
        'RadMenuItem18
        '
        Me.RadMenuItem18.Name = "RadMenuItem18"
        Me.RadMenuItem18.Text = "Prediction"
        '
        'RadMenuItem19
        '
        Me.RadMenuItem19.Enabled = False
        Me.RadMenuItem19.Name = "RadMenuItem19"
        Me.RadMenuItem19.Text = "Edit\Add leagues"
        '
        'RadMenuItem16
        '
        Me.RadMenuItem16.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem17})
        Me.RadMenuItem16.Name = "RadMenuItem16"
        Me.RadMenuItem16.Text = "Help"
        '
        'RadMenuItem17
        '
        Me.RadMenuItem17.Name = "RadMenuItem17"
        Me.RadMenuItem17.Text = "About"
        '
        'Last_dateTableAdapter
        '
        Me.Last_dateTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'All_table_1HTBindingSource
        '
        Me.All_table_1HTBindingSource.DataMember = "All_table_1HT"
        Me.All_table_1HTBindingSource.DataSource = Me.DbaseDataSet
        '
        'All_table_1HTTableAdapter
        '
        Me.All_table_1HTTableAdapter.ClearBeforeFill = True
        '
        'Lyg_countTableAdapter
        '
        Me.Lyg_countTableAdapter.ClearBeforeFill = True
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(35, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        '
        'FillBy1ToolStripButton
        '
        Me.FillBy1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy1ToolStripButton.Name = "FillBy1ToolStripButton"
        Me.FillBy1ToolStripButton.Size = New System.Drawing.Size(41, 22)
        Me.FillBy1ToolStripButton.Text = "FillBy1"
        '
        'Team2TableAdapter
        '
        Me.Team2TableAdapter.ClearBeforeFill = True
        '
        'Team2NewTableAdapter
        '
        Me.Team2NewTableAdapter.ClearBeforeFill = True
        '
        'RadMenu1
        '
        Me.RadMenu1.BackColor = System.Drawing.Color.GhostWhite
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.RadMenuItem2, Me.RadMenuItem6, Me.RadMenuItem12, Me.RadMenuItem16})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1104, 28)
        Me.RadMenu1.TabIndex = 7
        Me.RadMenu1.Text = "RadMenu1"
        Me.RadMenu1.ThemeName = "Office2007Silver"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(285, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(392, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 48
        Me.TextBox2.Visible = False
        '
        'Stats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1104, 633)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Stats"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sport Analyzer"
        Me.ThemeName = "Office2007Silver"
        CType(Me.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.All_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlltablehomeallBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlltablehomeallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlltableGuestallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox2.ResumeLayout(False)
        Me.RadGroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Team2NewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.Lyg_countBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Last_dateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LocalleaguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        CType(Me.RadButton11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Team2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Team2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeliasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiltrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.RoundsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.All_table_1HTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
