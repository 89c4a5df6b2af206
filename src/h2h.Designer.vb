Imports sport_analyzer.dbaseDataSet
Imports sport_analyzer.dbaseDataSetTableAdapters
Imports Telerik.WinControls.Themes
Imports System.Windows.Forms.DataVisualization.Charting
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Docking
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class h2h
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn7 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn8 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn9 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn3 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewDecimalColumn10 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn11 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn14 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn15 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn16 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn17 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn18 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn19 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn20 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn21 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn22 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn23 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn24 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn25 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn26 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn27 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.RezBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RezTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.rezTableAdapter()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.seriesTableAdapter()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt_w1 = New System.Windows.Forms.TextBox()
        Me.win1 = New Telerik.WinControls.UI.RadProgressBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.winx = New Telerik.WinControls.UI.RadProgressBar()
        Me.win2 = New Telerik.WinControls.UI.RadProgressBar()
        Me.txt_w2 = New System.Windows.Forms.TextBox()
        Me.txt_x = New System.Windows.Forms.TextBox()
        Me.RadGroupBox4 = New Telerik.WinControls.UI.RadGroupBox()
        Me.leag = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.tots = New System.Windows.Forms.ComboBox()
        Me.txt_u25 = New System.Windows.Forms.TextBox()
        Me.txt_o25 = New System.Windows.Forms.TextBox()
        Me.under25 = New Telerik.WinControls.UI.RadProgressBar()
        Me.over25 = New Telerik.WinControls.UI.RadProgressBar()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.DbaseDataSet1 = New sport_analyzer.dbaseDataSet()
        Me.Top81BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Top8_1TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.top8_1TableAdapter()
        Me.Top82BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Top8_2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.top8_2TableAdapter()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.Top8_1sumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Top8_1sumTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.top8_1sumTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.ProxTextBox = New System.Windows.Forms.TextBox()
        Me.Top8_2sumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Top8_2sumTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.top8_2sumTableAdapter()
        Me.ProxTextBox1 = New System.Windows.Forms.TextBox()
        Me.Tot1 = New System.Windows.Forms.TextBox()
        Me.DbaseDataSet2 = New sport_analyzer.dbaseDataSet()
        Me.Top81sumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tot2 = New System.Windows.Forms.TextBox()
        Me.Top82sumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTemplate = New Telerik.WinControls.UI.RadGridView()
        Me.Statsh2hBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stats_h2hTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.stats_h2hTableAdapter()
        Me.RadGridView4 = New Telerik.WinControls.UI.RadGridView()
        Me.RadGridView3 = New Telerik.WinControls.UI.RadGridView()
        Me.Statsh2h2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stats_h2h2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.stats_h2h2TableAdapter()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.Avg1_TextBox = New System.Windows.Forms.TextBox()
        Me.plius1 = New System.Windows.Forms.TextBox()
        Me.plius2 = New System.Windows.Forms.TextBox()
        Me.Avg2_TextBox = New System.Windows.Forms.TextBox()
        Me.Rad2 = New Telerik.WinControls.UI.RadRadioButton()
        Me.Rad1 = New Telerik.WinControls.UI.RadRadioButton()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RezBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.win1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.win2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox4.SuspendLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.under25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.over25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top81BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top82BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.Top8_1sumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top8_2sumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top81sumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top82sumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statsh2hBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statsh2h2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rad1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RezBindingSource
        '
        Me.RezBindingSource.DataMember = "rez"
        Me.RezBindingSource.DataSource = Me.DbaseDataSet
        '
        'RezTableAdapter
        '
        Me.RezTableAdapter.ClearBeforeFill = True
        '
        'SeriesBindingSource
        '
        Me.SeriesBindingSource.DataMember = "series"
        Me.SeriesBindingSource.DataSource = Me.DbaseDataSet
        '
        'SeriesTableAdapter
        '
        Me.SeriesTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.RadGroupBox4)
        Me.Panel1.Controls.Add(Me.RadGroupBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 170)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'RadGroupBox4
        '
        Me.RadGroupBox4.Controls.Add(Me.Rad1)
        Me.RadGroupBox4.Controls.Add(Me.Rad2)
        Me.RadGroupBox4.Controls.Add(Me.txt_w1)
        Me.RadGroupBox4.Controls.Add(Me.win1)
        Me.RadGroupBox4.Controls.Add(Me.txt_x)
        Me.RadGroupBox4.Controls.Add(Me.winx)
        Me.RadGroupBox4.Controls.Add(Me.txt_w2)
        Me.RadGroupBox4.Controls.Add(Me.win2)
        Me.RadGroupBox4.HeaderText = "Meetings"
        Me.RadGroupBox4.Location = New System.Drawing.Point(80, 5)
        Me.RadGroupBox4.Name = "RadGroupBox4"
        Me.RadGroupBox4.Size = New System.Drawing.Size(420, 160)
        Me.RadGroupBox4.TabIndex = 1
        Me.RadGroupBox4.Text = "Meetings"
        '
        'Rad1
        '
        Me.Rad1.Location = New System.Drawing.Point(15, 25)
        Me.Rad1.Name = "Rad1"
        Me.Rad1.Size = New System.Drawing.Size(190, 18)
        Me.Rad1.TabIndex = 6
        Me.Rad1.Text = "Last meetings"
        '
        'Rad2
        '
        Me.Rad2.Location = New System.Drawing.Point(215, 25)
        Me.Rad2.Name = "Rad2"
        Me.Rad2.Size = New System.Drawing.Size(190, 18)
        Me.Rad2.TabIndex = 7
        Me.Rad2.Text = "All meetings"
        '
        'txt_w1
        '
        Me.txt_w1.BackColor = System.Drawing.Color.White
        Me.txt_w1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_w1.Location = New System.Drawing.Point(15, 60)
        Me.txt_w1.Name = "txt_w1"
        Me.txt_w1.ReadOnly = True
        Me.txt_w1.Size = New System.Drawing.Size(160, 20)
        Me.txt_w1.TabIndex = 0
        Me.txt_w1.TabStop = False
        '
        'win1
        '
        Me.win1.Location = New System.Drawing.Point(180, 56)
        Me.win1.Name = "win1"
        Me.win1.Size = New System.Drawing.Size(225, 24)
        Me.win1.TabIndex = 1
        '
        'txt_x
        '
        Me.txt_x.BackColor = System.Drawing.Color.White
        Me.txt_x.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_x.Location = New System.Drawing.Point(15, 92)
        Me.txt_x.Name = "txt_x"
        Me.txt_x.ReadOnly = True
        Me.txt_x.Size = New System.Drawing.Size(160, 20)
        Me.txt_x.TabIndex = 2
        Me.txt_x.TabStop = False
        '
        'winx
        '
        Me.winx.Location = New System.Drawing.Point(180, 88)
        Me.winx.Name = "winx"
        Me.winx.Size = New System.Drawing.Size(225, 24)
        Me.winx.TabIndex = 3
        '
        'txt_w2
        '
        Me.txt_w2.BackColor = System.Drawing.Color.White
        Me.txt_w2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_w2.Location = New System.Drawing.Point(15, 124)
        Me.txt_w2.Name = "txt_w2"
        Me.txt_w2.ReadOnly = True
        Me.txt_w2.Size = New System.Drawing.Size(160, 20)
        Me.txt_w2.TabIndex = 4
        Me.txt_w2.TabStop = False
        '
        'win2
        '
        Me.win2.Location = New System.Drawing.Point(180, 120)
        Me.win2.Name = "win2"
        Me.win2.Size = New System.Drawing.Size(225, 24)
        Me.win2.TabIndex = 5
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.Controls.Add(Me.tots)
        Me.RadGroupBox1.Controls.Add(Label1)
        Me.RadGroupBox1.Controls.Add(Me.txt_o25)
        Me.RadGroupBox1.Controls.Add(Me.over25)
        Me.RadGroupBox1.Controls.Add(Me.txt_u25)
        Me.RadGroupBox1.Controls.Add(Me.under25)
        Me.RadGroupBox1.HeaderText = "Goals"
        Me.RadGroupBox1.Location = New System.Drawing.Point(510, 5)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(410, 160)
        Me.RadGroupBox1.TabIndex = 2
        Me.RadGroupBox1.Text = "Goals"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(15, 28)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 13)
        Label1.TabIndex = 1
        Label1.Text = "Goal line:"
        '
        'txt_o25
        '
        Me.txt_o25.BackColor = System.Drawing.Color.White
        Me.txt_o25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_o25.Location = New System.Drawing.Point(15, 60)
        Me.txt_o25.Name = "txt_o25"
        Me.txt_o25.ReadOnly = True
        Me.txt_o25.Size = New System.Drawing.Size(150, 20)
        Me.txt_o25.TabIndex = 2
        Me.txt_o25.TabStop = False
        '
        'over25
        '
        Me.over25.Location = New System.Drawing.Point(170, 56)
        Me.over25.Name = "over25"
        Me.over25.Size = New System.Drawing.Size(225, 24)
        Me.over25.TabIndex = 3
        '
        'txt_u25
        '
        Me.txt_u25.BackColor = System.Drawing.Color.White
        Me.txt_u25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_u25.Location = New System.Drawing.Point(15, 92)
        Me.txt_u25.Name = "txt_u25"
        Me.txt_u25.ReadOnly = True
        Me.txt_u25.Size = New System.Drawing.Size(150, 20)
        Me.txt_u25.TabIndex = 4
        Me.txt_u25.TabStop = False
        '
        'under25
        '
        Me.under25.Location = New System.Drawing.Point(170, 88)
        Me.under25.Name = "under25"
        Me.under25.Size = New System.Drawing.Size(225, 24)
        Me.under25.TabIndex = 5
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(930, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.leag)
        Me.Panel2.Controls.Add(Me.Chart1)
        Me.Panel2.Location = New System.Drawing.Point(0, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 270)
        Me.Panel2.TabIndex = 1
        '
        'leag
        '
        Me.leag.BackColor = System.Drawing.Color.White
        Me.leag.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.leag.Location = New System.Drawing.Point(10, 5)
        Me.leag.Name = "leag"
        Me.leag.ReadOnly = True
        Me.leag.Size = New System.Drawing.Size(470, 20)
        Me.leag.TabIndex = 0
        Me.leag.TabStop = False
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.DataSource = Me.SeriesBindingSource
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(10, 28)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.XValueMember = "nom"
        Series1.YValueMembers = "points1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Series2.XValueMember = "nom"
        Series2.YValueMembers = "points2"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(470, 235)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.RadGridView1)
        Me.Panel3.Location = New System.Drawing.Point(490, 170)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(510, 270)
        Me.Panel3.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(0, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(500, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Meetings"
        '
        'RadGridView1
        '
        GridViewDateTimeColumn1.FieldName = "dat"
        GridViewDateTimeColumn1.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn1.HeaderText = "Date"
        GridViewDateTimeColumn1.Name = "dat"
        GridViewDateTimeColumn1.Width = 60
        GridViewTextBoxColumn1.FieldName = "team1"
        GridViewTextBoxColumn1.HeaderText = "Home"
        GridViewTextBoxColumn1.Name = "team1"
        GridViewTextBoxColumn1.Width = 120
        GridViewTextBoxColumn2.FieldName = "iv"
        GridViewTextBoxColumn2.HeaderText = "Score"
        GridViewTextBoxColumn2.Name = "iv"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.Width = 45
        GridViewTextBoxColumn3.FieldName = "team2"
        GridViewTextBoxColumn3.HeaderText = "Away"
        GridViewTextBoxColumn3.Name = "team2"
        GridViewTextBoxColumn3.Width = 120
        GridViewDecimalColumn1.FieldName = "iv1"
        GridViewDecimalColumn1.HeaderText = "iv1"
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.Name = "iv1"
        GridViewDecimalColumn2.FieldName = "iv2"
        GridViewDecimalColumn2.HeaderText = "iv2"
        GridViewDecimalColumn2.IsVisible = False
        GridViewDecimalColumn2.Name = "iv2"
        GridViewDecimalColumn3.FieldName = "koef_1"
        GridViewDecimalColumn3.HeaderText = "1"
        GridViewDecimalColumn3.Name = "koef_1"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.Width = 45
        GridViewDecimalColumn4.FieldName = "koef_x"
        GridViewDecimalColumn4.HeaderText = "X"
        GridViewDecimalColumn4.Name = "koef_x"
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn4.Width = 45
        GridViewDecimalColumn5.FieldName = "koef_2"
        GridViewDecimalColumn5.HeaderText = "2"
        GridViewDecimalColumn5.Name = "koef_2"
        GridViewDecimalColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn5.Width = 45
        Me.RadGridView1.Location = New System.Drawing.Point(0, 28)
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AutoGenerateColumns = False
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn1, GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewDecimalColumn1, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewDecimalColumn4, GridViewDecimalColumn5})
        Me.RadGridView1.MasterTemplate.DataSource = Me.RezBindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(500, 235)
        Me.RadGridView1.TabIndex = 1
        Me.RadGridView1.Text = "RadGridView1"
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.Controls.Add(Me.Panel4)
        Me.RadGroupBox3.Controls.Add(Me.Panel5)
        Me.RadGroupBox3.HeaderText = "Results against the top eight"
        Me.RadGroupBox3.Location = New System.Drawing.Point(5, 440)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Size = New System.Drawing.Size(990, 245)
        Me.RadGroupBox3.TabIndex = 3
        Me.RadGroupBox3.Text = "Results against the top eight"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.MasterTemplate)
        Me.Panel4.Controls.Add(Me.RadGridView2)
        Me.Panel4.Controls.Add(Label2)
        Me.Panel4.Controls.Add(Me.ProxTextBox)
        Me.Panel4.Controls.Add(Label3)
        Me.Panel4.Controls.Add(Me.Tot1)
        Me.Panel4.Controls.Add(Label4)
        Me.Panel4.Controls.Add(Me.Avg1_TextBox)
        Me.Panel4.Controls.Add(Me.plius1)
        Me.Panel4.Location = New System.Drawing.Point(5, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(485, 220)
        Me.Panel4.TabIndex = 0
        '
        'MasterTemplate
        '
        GridViewDecimalColumn6.FieldName = "R1"
        GridViewDecimalColumn6.FormatString = "{0}."
        GridViewDecimalColumn6.HeaderText = "Pos."
        GridViewDecimalColumn6.Name = "R1"
        GridViewDecimalColumn6.Width = 40
        GridViewTextBoxColumn4.FieldName = "Teams"
        GridViewTextBoxColumn4.HeaderText = "Teams"
        GridViewTextBoxColumn4.Name = "Teams"
        GridViewTextBoxColumn4.Width = 180
        GridViewDecimalColumn7.FieldName = "Avg"
        GridViewDecimalColumn7.FormatString = "{0:0.0}"
        GridViewDecimalColumn7.HeaderText = "Avg%"
        GridViewDecimalColumn7.Name = "Avg"
        GridViewDecimalColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn7.Width = 50
        GridViewDecimalColumn8.FieldName = "P"
        GridViewDecimalColumn8.HeaderText = "PL"
        GridViewDecimalColumn8.Name = "P"
        GridViewDecimalColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn8.Width = 40
        GridViewDecimalColumn9.FieldName = "W"
        GridViewDecimalColumn9.HeaderText = "W"
        GridViewDecimalColumn9.Name = "W"
        GridViewDecimalColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn9.Width = 40
        GridViewDecimalColumn10.FieldName = "D"
        GridViewDecimalColumn10.HeaderText = "D"
        GridViewDecimalColumn10.Name = "D"
        GridViewDecimalColumn10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn10.Width = 40
        GridViewDecimalColumn11.FieldName = "L"
        GridViewDecimalColumn11.HeaderText = "L"
        GridViewDecimalColumn11.Name = "L"
        GridViewDecimalColumn11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn11.Width = 40
        GridViewDecimalColumn12.FieldName = "T"
        GridViewDecimalColumn12.FormatString = "{0:0.0}"
        GridViewDecimalColumn12.HeaderText = "Tot"
        GridViewDecimalColumn12.Name = "T"
        GridViewDecimalColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn12.Width = 45
        Me.MasterTemplate.Location = New System.Drawing.Point(0, 0)
        Me.MasterTemplate.MasterTemplate.AllowAddNewRow = False
        Me.MasterTemplate.MasterTemplate.AutoGenerateColumns = False
        Me.MasterTemplate.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDecimalColumn6, GridViewTextBoxColumn4, GridViewDecimalColumn7, GridViewDecimalColumn8, GridViewDecimalColumn9, GridViewDecimalColumn10, GridViewDecimalColumn11, GridViewDecimalColumn12})
        Me.MasterTemplate.MasterTemplate.DataSource = Me.Statsh2hBindingSource
        Me.MasterTemplate.MasterTemplate.EnableGrouping = False
        Me.MasterTemplate.MasterTemplate.ShowRowHeaderColumn = False
        Me.MasterTemplate.Name = "MasterTemplate"
        Me.MasterTemplate.ReadOnly = True
        Me.MasterTemplate.ShowGroupPanel = False
        Me.MasterTemplate.Size = New System.Drawing.Size(485, 48)
        Me.MasterTemplate.TabIndex = 0
        Me.MasterTemplate.Text = "RadGridView1"
        '
        'RadGridView2
        '
        GridViewDateTimeColumn2.FieldName = "dat"
        GridViewDateTimeColumn2.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn2.HeaderText = "Date"
        GridViewDateTimeColumn2.Name = "dat"
        GridViewDateTimeColumn2.Width = 60
        GridViewDecimalColumn13.FieldName = "avg1"
        GridViewDecimalColumn13.FormatString = "{0:0}"
        GridViewDecimalColumn13.HeaderText = "Avg"
        GridViewDecimalColumn13.Name = "avg1"
        GridViewDecimalColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn13.Width = 40
        GridViewTextBoxColumn5.FieldName = "team1"
        GridViewTextBoxColumn5.HeaderText = "Home"
        GridViewTextBoxColumn5.Name = "team1"
        GridViewTextBoxColumn5.Width = 130
        GridViewTextBoxColumn6.FieldName = "sc"
        GridViewTextBoxColumn6.HeaderText = "Score"
        GridViewTextBoxColumn6.Name = "sc"
        GridViewTextBoxColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn6.Width = 45
        GridViewTextBoxColumn7.FieldName = "team2"
        GridViewTextBoxColumn7.HeaderText = "Away"
        GridViewTextBoxColumn7.Name = "team2"
        GridViewTextBoxColumn7.Width = 130
        GridViewDecimalColumn14.FieldName = "avg2"
        GridViewDecimalColumn14.FormatString = "{0:0}"
        GridViewDecimalColumn14.HeaderText = "Avg"
        GridViewDecimalColumn14.Name = "avg2"
        GridViewDecimalColumn14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn14.Width = 40
        GridViewDecimalColumn15.FieldName = "iv1"
        GridViewDecimalColumn15.HeaderText = "iv1"
        GridViewDecimalColumn15.IsVisible = False
        GridViewDecimalColumn15.Name = "iv1"
        GridViewDecimalColumn16.FieldName = "iv2"
        GridViewDecimalColumn16.HeaderText = "iv2"
        GridViewDecimalColumn16.IsVisible = False
        GridViewDecimalColumn16.Name = "iv2"
        Me.RadGridView2.Location = New System.Drawing.Point(0, 52)
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AutoGenerateColumns = False
        Me.RadGridView2.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn2, GridViewDecimalColumn13, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewDecimalColumn14, GridViewDecimalColumn15, GridViewDecimalColumn16})
        Me.RadGridView2.MasterTemplate.DataSource = Me.Top81BindingSource
        Me.RadGridView2.MasterTemplate.EnableGrouping = False
        Me.RadGridView2.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.ReadOnly = True
        Me.RadGridView2.ShowGroupPanel = False
        Me.RadGridView2.Size = New System.Drawing.Size(485, 135)
        Me.RadGridView2.TabIndex = 1
        Me.RadGridView2.Text = "RadGridView2"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(0, 197)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(70, 13)
        Label2.TabIndex = 2
        Label2.Text = "Top 8 points %"
        '
        'ProxTextBox
        '
        Me.ProxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Top8_1sumBindingSource, "prox", True))
        Me.ProxTextBox.Location = New System.Drawing.Point(90, 194)
        Me.ProxTextBox.Name = "ProxTextBox"
        Me.ProxTextBox.ReadOnly = True
        Me.ProxTextBox.Size = New System.Drawing.Size(55, 20)
        Me.ProxTextBox.TabIndex = 3
        Me.ProxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(155, 197)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(60, 13)
        Label3.TabIndex = 4
        Label3.Text = "Goals/game"
        '
        'Tot1
        '
        Me.Tot1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Top81sumBindingSource, "tot", True))
        Me.Tot1.Location = New System.Drawing.Point(225, 194)
        Me.Tot1.Name = "Tot1"
        Me.Tot1.ReadOnly = True
        Me.Tot1.Size = New System.Drawing.Size(45, 20)
        Me.Tot1.TabIndex = 5
        Me.Tot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(280, 197)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(70, 13)
        Label4.TabIndex = 6
        Label4.Text = "Avg / diff"
        '
        'Avg1_TextBox
        '
        Me.Avg1_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2hBindingSource, "Avg%", True))
        Me.Avg1_TextBox.Location = New System.Drawing.Point(345, 194)
        Me.Avg1_TextBox.Name = "Avg1_TextBox"
        Me.Avg1_TextBox.ReadOnly = True
        Me.Avg1_TextBox.Size = New System.Drawing.Size(70, 20)
        Me.Avg1_TextBox.TabIndex = 7
        Me.Avg1_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'plius1
        '
        Me.plius1.Location = New System.Drawing.Point(420, 194)
        Me.plius1.Name = "plius1"
        Me.plius1.ReadOnly = True
        Me.plius1.Size = New System.Drawing.Size(60, 20)
        Me.plius1.TabIndex = 8
        Me.plius1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadGridView4)
        Me.Panel5.Controls.Add(Me.RadGridView3)
        Me.Panel5.Controls.Add(Label5)
        Me.Panel5.Controls.Add(Me.ProxTextBox1)
        Me.Panel5.Controls.Add(Label6)
        Me.Panel5.Controls.Add(Me.tot2)
        Me.Panel5.Controls.Add(Label7)
        Me.Panel5.Controls.Add(Me.Avg2_TextBox)
        Me.Panel5.Controls.Add(Me.plius2)
        Me.Panel5.Location = New System.Drawing.Point(498, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(485, 220)
        Me.Panel5.TabIndex = 1
        '
        'RadGridView4
        '
        GridViewDecimalColumn17.FieldName = "R1"
        GridViewDecimalColumn17.FormatString = "{0}."
        GridViewDecimalColumn17.HeaderText = "Pos."
        GridViewDecimalColumn17.Name = "R1"
        GridViewDecimalColumn17.Width = 40
        GridViewTextBoxColumn10.FieldName = "Teams"
        GridViewTextBoxColumn10.HeaderText = "Teams"
        GridViewTextBoxColumn10.Name = "Teams"
        GridViewTextBoxColumn10.Width = 180
        GridViewDecimalColumn18.FieldName = "Avg"
        GridViewDecimalColumn18.FormatString = "{0:0.0}"
        GridViewDecimalColumn18.HeaderText = "Avg%"
        GridViewDecimalColumn18.Name = "Avg"
        GridViewDecimalColumn18.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn18.Width = 50
        GridViewDecimalColumn19.FieldName = "P"
        GridViewDecimalColumn19.HeaderText = "PL"
        GridViewDecimalColumn19.Name = "P"
        GridViewDecimalColumn19.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn19.Width = 40
        GridViewDecimalColumn20.FieldName = "W"
        GridViewDecimalColumn20.HeaderText = "W"
        GridViewDecimalColumn20.Name = "W"
        GridViewDecimalColumn20.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn20.Width = 40
        GridViewDecimalColumn21.FieldName = "D"
        GridViewDecimalColumn21.HeaderText = "D"
        GridViewDecimalColumn21.Name = "D"
        GridViewDecimalColumn21.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn21.Width = 40
        GridViewDecimalColumn22.FieldName = "L"
        GridViewDecimalColumn22.HeaderText = "L"
        GridViewDecimalColumn22.Name = "L"
        GridViewDecimalColumn22.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn22.Width = 40
        GridViewDecimalColumn23.FieldName = "T"
        GridViewDecimalColumn23.FormatString = "{0:0.0}"
        GridViewDecimalColumn23.HeaderText = "Tot"
        GridViewDecimalColumn23.Name = "T"
        GridViewDecimalColumn23.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn23.Width = 45
        Me.RadGridView4.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView4.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView4.MasterTemplate.AutoGenerateColumns = False
        Me.RadGridView4.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDecimalColumn17, GridViewTextBoxColumn10, GridViewDecimalColumn18, GridViewDecimalColumn19, GridViewDecimalColumn20, GridViewDecimalColumn21, GridViewDecimalColumn22, GridViewDecimalColumn23})
        Me.RadGridView4.MasterTemplate.DataSource = Me.Statsh2h2BindingSource
        Me.RadGridView4.MasterTemplate.EnableGrouping = False
        Me.RadGridView4.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView4.Name = "RadGridView4"
        Me.RadGridView4.ReadOnly = True
        Me.RadGridView4.ShowGroupPanel = False
        Me.RadGridView4.Size = New System.Drawing.Size(485, 48)
        Me.RadGridView4.TabIndex = 0
        Me.RadGridView4.Text = "RadGridView4"
        '
        'RadGridView3
        '
        GridViewDateTimeColumn3.FieldName = "dat"
        GridViewDateTimeColumn3.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn3.HeaderText = "Date"
        GridViewDateTimeColumn3.Name = "dat"
        GridViewDateTimeColumn3.Width = 60
        GridViewDecimalColumn24.FieldName = "avg1"
        GridViewDecimalColumn24.FormatString = "{0:0}"
        GridViewDecimalColumn24.HeaderText = "Avg"
        GridViewDecimalColumn24.Name = "avg1"
        GridViewDecimalColumn24.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn24.Width = 40
        GridViewTextBoxColumn8.FieldName = "team1"
        GridViewTextBoxColumn8.HeaderText = "Home"
        GridViewTextBoxColumn8.Name = "team1"
        GridViewTextBoxColumn8.Width = 130
        GridViewTextBoxColumn9.FieldName = "sc"
        GridViewTextBoxColumn9.HeaderText = "Score"
        GridViewTextBoxColumn9.Name = "sc"
        GridViewTextBoxColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn9.Width = 45
        GridViewTextBoxColumn11.FieldName = "team2"
        GridViewTextBoxColumn11.HeaderText = "Away"
        GridViewTextBoxColumn11.Name = "team2"
        GridViewTextBoxColumn11.Width = 130
        GridViewDecimalColumn25.FieldName = "avg2"
        GridViewDecimalColumn25.FormatString = "{0:0}"
        GridViewDecimalColumn25.HeaderText = "Avg"
        GridViewDecimalColumn25.Name = "avg2"
        GridViewDecimalColumn25.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn25.Width = 40
        GridViewDecimalColumn26.FieldName = "iv1"
        GridViewDecimalColumn26.HeaderText = "iv1"
        GridViewDecimalColumn26.IsVisible = False
        GridViewDecimalColumn26.Name = "iv1"
        GridViewDecimalColumn27.FieldName = "iv2"
        GridViewDecimalColumn27.HeaderText = "iv2"
        GridViewDecimalColumn27.IsVisible = False
        GridViewDecimalColumn27.Name = "iv2"
        Me.RadGridView3.Location = New System.Drawing.Point(0, 52)
        Me.RadGridView3.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView3.MasterTemplate.AutoGenerateColumns = False
        Me.RadGridView3.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn3, GridViewDecimalColumn24, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn11, GridViewDecimalColumn25, GridViewDecimalColumn26, GridViewDecimalColumn27})
        Me.RadGridView3.MasterTemplate.DataSource = Me.Top82BindingSource
        Me.RadGridView3.MasterTemplate.EnableGrouping = False
        Me.RadGridView3.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView3.Name = "RadGridView3"
        Me.RadGridView3.ReadOnly = True
        Me.RadGridView3.ShowGroupPanel = False
        Me.RadGridView3.Size = New System.Drawing.Size(485, 135)
        Me.RadGridView3.TabIndex = 1
        Me.RadGridView3.Text = "RadGridView3"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(0, 197)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(70, 13)
        Label5.TabIndex = 2
        Label5.Text = "Top 8 points %"
        '
        'ProxTextBox1
        '
        Me.ProxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Top8_2sumBindingSource, "prox", True))
        Me.ProxTextBox1.Location = New System.Drawing.Point(90, 194)
        Me.ProxTextBox1.Name = "ProxTextBox1"
        Me.ProxTextBox1.ReadOnly = True
        Me.ProxTextBox1.Size = New System.Drawing.Size(55, 20)
        Me.ProxTextBox1.TabIndex = 3
        Me.ProxTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(155, 197)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(60, 13)
        Label6.TabIndex = 4
        Label6.Text = "Goals/game"
        '
        'tot2
        '
        Me.tot2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Top82sumBindingSource, "tot", True))
        Me.tot2.Location = New System.Drawing.Point(225, 194)
        Me.tot2.Name = "tot2"
        Me.tot2.ReadOnly = True
        Me.tot2.Size = New System.Drawing.Size(45, 20)
        Me.tot2.TabIndex = 5
        Me.tot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(280, 197)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(70, 13)
        Label7.TabIndex = 6
        Label7.Text = "Avg / diff"
        '
        'Avg2_TextBox
        '
        Me.Avg2_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2h2BindingSource, "Avg%", True))
        Me.Avg2_TextBox.Location = New System.Drawing.Point(345, 194)
        Me.Avg2_TextBox.Name = "Avg2_TextBox"
        Me.Avg2_TextBox.ReadOnly = True
        Me.Avg2_TextBox.Size = New System.Drawing.Size(70, 20)
        Me.Avg2_TextBox.TabIndex = 7
        Me.Avg2_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'plius2
        '
        Me.plius2.Location = New System.Drawing.Point(420, 194)
        Me.plius2.Name = "plius2"
        Me.plius2.ReadOnly = True
        Me.plius2.Size = New System.Drawing.Size(60, 20)
        Me.plius2.TabIndex = 8
        Me.plius2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DbaseDataSet1
        '
        Me.DbaseDataSet1.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Top81BindingSource
        '
        Me.Top81BindingSource.DataMember = "top8_1"
        Me.Top81BindingSource.DataSource = Me.DbaseDataSet1
        '
        'Top8_1TableAdapter
        '
        Me.Top8_1TableAdapter.ClearBeforeFill = True
        '
        'Top82BindingSource
        '
        Me.Top82BindingSource.DataMember = "top8_2"
        Me.Top82BindingSource.DataSource = Me.DbaseDataSet1
        '
        'Top8_2TableAdapter
        '
        Me.Top8_2TableAdapter.ClearBeforeFill = True
        '
        'Top8_1sumBindingSource
        '
        Me.Top8_1sumBindingSource.DataMember = "top8_1sum"
        Me.Top8_1sumBindingSource.DataSource = Me.DbaseDataSet
        '
        'Top8_1sumTableAdapter
        '
        Me.Top8_1sumTableAdapter.ClearBeforeFill = True
        '
        'Top8_2sumBindingSource
        '
        Me.Top8_2sumBindingSource.DataMember = "top8_2sum"
        Me.Top8_2sumBindingSource.DataSource = Me.DbaseDataSet
        '
        'Top8_2sumTableAdapter
        '
        Me.Top8_2sumTableAdapter.ClearBeforeFill = True
        '
        'DbaseDataSet2
        '
        Me.DbaseDataSet2.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Top81sumBindingSource
        '
        Me.Top81sumBindingSource.DataMember = "top8_1sum"
        Me.Top81sumBindingSource.DataSource = Me.DbaseDataSet2
        '
        'Top82sumBindingSource
        '
        Me.Top82sumBindingSource.DataMember = "top8_2sum"
        Me.Top82sumBindingSource.DataSource = Me.DbaseDataSet2
        '
        'Statsh2hBindingSource
        '
        Me.Statsh2hBindingSource.DataMember = "stats_h2h"
        Me.Statsh2hBindingSource.DataSource = Me.DbaseDataSet
        '
        'Stats_h2hTableAdapter
        '
        Me.Stats_h2hTableAdapter.ClearBeforeFill = True
        '
        'Statsh2h2BindingSource
        '
        Me.Statsh2h2BindingSource.DataMember = "stats_h2h2"
        Me.Statsh2h2BindingSource.DataSource = Me.DbaseDataSet
        '
        'Stats_h2h2TableAdapter
        '
        Me.Stats_h2h2TableAdapter.ClearBeforeFill = True
        '
        'RadButton2
        '
        Me.RadButton2.Location = New System.Drawing.Point(895, 692)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(100, 26)
        Me.RadButton2.TabIndex = 4
        Me.RadButton2.Text = "Close"
        '
        'tots
        '
        Me.tots.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tots.FormattingEnabled = True
        Me.tots.Items.AddRange(New Object() {"1.5", "2.5", "3.5"})
        Me.tots.Location = New System.Drawing.Point(90, 24)
        Me.tots.Name = "tots"
        Me.tots.Size = New System.Drawing.Size(60, 21)
        Me.tots.TabIndex = 0
        Me.tots.Text = "2.5"
        '
        'Rad1 (checked once tots holds its line, since its handler reads tots)
        '
        Me.Rad1.ToggleState = Telerik.WinControls.Enumerations.ToggleState.On
        '
        'h2h
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1000, 726)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.RadGroupBox3)
        Me.Controls.Add(Me.RadButton2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "h2h"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Head-to-head"
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RezBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.win1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.win2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox4.ResumeLayout(False)
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.under25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.over25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top81BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top82BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top8_1sumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top8_2sumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top81sumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top82sumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statsh2hBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statsh2h2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rad1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents RezBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RezTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.rezTableAdapter
    Friend WithEvents Office2007SilverTheme1 As Telerik.WinControls.Themes.Office2007SilverTheme
    Friend WithEvents SeriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeriesTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.seriesTableAdapter
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txt_w1 As System.Windows.Forms.TextBox
    Friend WithEvents win1 As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents winx As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents win2 As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents txt_w2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_x As System.Windows.Forms.TextBox
    Friend WithEvents RadGroupBox4 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents leag As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadThemeManager1 As Telerik.WinControls.RadThemeManager
    Friend WithEvents object_61fbcce6_269e_4ddf_b63d_5690fa7b3041 As Telerik.WinControls.RootRadElement
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents tots As System.Windows.Forms.ComboBox
    Friend WithEvents txt_u25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_o25 As System.Windows.Forms.TextBox
    Friend WithEvents under25 As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents over25 As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadMenuButtonItem1 As Telerik.WinControls.UI.RadMenuButtonItem
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DbaseDataSet1 As sport_analyzer.dbaseDataSet
    Friend WithEvents Top81BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Top8_1TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.top8_1TableAdapter
    Friend WithEvents Top82BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Top8_2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.top8_2TableAdapter
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Top8_1sumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Top8_1sumTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.top8_1sumTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Top8_2sumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Top8_2sumTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.top8_2sumTableAdapter
    Friend WithEvents ProxTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Tot1 As System.Windows.Forms.TextBox
    Friend WithEvents DbaseDataSet2 As sport_analyzer.dbaseDataSet
    Friend WithEvents Top81sumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tot2 As System.Windows.Forms.TextBox
    Friend WithEvents Top82sumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTemplate As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Statsh2hBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stats_h2hTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.stats_h2hTableAdapter
    Friend WithEvents RadGridView4 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView3 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Statsh2h2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stats_h2h2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.stats_h2h2TableAdapter
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Avg1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents plius1 As System.Windows.Forms.TextBox
    Friend WithEvents plius2 As System.Windows.Forms.TextBox
    Friend WithEvents Avg2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rad2 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents Rad1 As Telerik.WinControls.UI.RadRadioButton
End Class
