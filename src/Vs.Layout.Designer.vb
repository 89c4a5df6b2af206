Partial Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim ConditionalFormattingObject1 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject2 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject3 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject4 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject5 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim ConditionalFormattingObject6 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject7 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject8 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject9 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn7 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject10 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn8 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn3 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim ConditionalFormattingObject11 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject12 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn9 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject13 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn10 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject14 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn11 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject15 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn4 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim ConditionalFormattingObject16 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject17 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject18 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn14 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject19 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn15 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject20 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn16 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject21 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewImageColumn1 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject22 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn17 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn18 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject23 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject24 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject25 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn19 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject26 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn20 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject27 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn21 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject28 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn22 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject29 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn23 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject30 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn24 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject31 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn25 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject32 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject33 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject34 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn26 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject35 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject36 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject37 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject38 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn27 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject39 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn19 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn20 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject40 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn21 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewImageColumn2 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn22 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject41 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn28 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn29 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject42 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn23 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject43 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn24 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject44 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn30 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject45 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn31 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject46 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn32 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject47 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn33 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject48 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn34 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject49 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn35 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject50 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn36 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject51 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject52 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject53 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn37 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject54 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject55 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject56 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim ConditionalFormattingObject57 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn38 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ConditionalFormattingObject58 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn25 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn26 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim RadListDataItem1 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem7 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem8 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem9 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem10 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem11 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem12 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem13 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem14 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem16 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vs))
        Me.RadGridView3 = New Telerik.WinControls.UI.RadGridView()
        Me.GuestallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.HomeallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Home_allTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Home_allTableAdapter()
        Me.Guest_allTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Guest_allTableAdapter()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Guestall2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadGridView4 = New Telerik.WinControls.UI.RadGridView()
        Me.Homeall2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Home_all2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Home_all2TableAdapter()
        Me.Guest_all2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Guest_all2TableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Top82BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadGridView5 = New Telerik.WinControls.UI.RadGridView()
        Me.Statsh2hBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stats_h2hTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.stats_h2hTableAdapter()
        Me.Statsh2h2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stats_h2h2TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.stats_h2h2TableAdapter()
        Me.RadGridView6 = New Telerik.WinControls.UI.RadGridView()
        Me.RadTotal = New Telerik.WinControls.UI.RadDropDownList()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.A2 = New System.Windows.Forms.TextBox()
        Me.A1 = New System.Windows.Forms.TextBox()
        Me.GG2 = New System.Windows.Forms.TextBox()
        Me.HH2 = New System.Windows.Forms.TextBox()
        Me.GGTextBox = New System.Windows.Forms.TextBox()
        Me.HHTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guestall2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homeall2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top82BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statsh2hBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statsh2h2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Label4.Location = New System.Drawing.Point(76, 35)
        Label4.Name = "HHLabel"
        Label4.Size = New System.Drawing.Size(62, 17)
        Label4.TabIndex = 24
        Label4.Text = "Home%"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Label2.Location = New System.Drawing.Point(398, 35)
        Label2.Name = "GGLabel"
        Label2.Size = New System.Drawing.Size(65, 17)
        Label2.TabIndex = 25
        Label2.Text = "Guest%"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Label8.Location = New System.Drawing.Point(940, 35)
        Label8.Name = "Label2"
        Label8.Size = New System.Drawing.Size(65, 17)
        Label8.TabIndex = 29
        Label8.Text = "Guest%"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Label6.Location = New System.Drawing.Point(629, 35)
        Label6.Name = "Label3"
        Label6.Size = New System.Drawing.Size(62, 17)
        Label6.TabIndex = 27
        Label6.Text = "Home%"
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
        Me.RadGridView3.Location = New System.Drawing.Point(273, 6)
        '
        'RadGridView3
        '
        Me.RadGridView3.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView3.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView3.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView3.MasterTemplate.AllowColumnResize = False
        Me.RadGridView3.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView3.MasterTemplate.AllowRowResize = False
        Me.RadGridView3.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject1.CellBackColor = System.Drawing.Color.Azure
        ConditionalFormattingObject1.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject1.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject1.Name = "NewCondition"
        ConditionalFormattingObject1.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject1.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject1.TValue1 = "a"
        GridViewDateTimeColumn1.ConditionalFormattingObjectList.Add(ConditionalFormattingObject1)
        GridViewDateTimeColumn1.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn1.FieldName = "dat"
        GridViewDateTimeColumn1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn1.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn1.HeaderText = "Date"
        GridViewDateTimeColumn1.IsAutoGenerated = True
        GridViewDateTimeColumn1.Name = "dat"
        GridViewDateTimeColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn1.Width = 55
        ConditionalFormattingObject2.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject2.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject2.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject2.Name = "NewCondition"
        ConditionalFormattingObject2.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.TValue1 = "a"
        GridViewTextBoxColumn1.ConditionalFormattingObjectList.Add(ConditionalFormattingObject2)
        GridViewTextBoxColumn1.FieldName = "team1"
        GridViewTextBoxColumn1.HeaderText = "Away"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "team1"
        GridViewTextBoxColumn1.Width = 120
        GridViewDecimalColumn1.DataType = GetType(Double)
        GridViewDecimalColumn1.FieldName = "Avg"
        GridViewDecimalColumn1.HeaderText = "Avg"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.Name = "Avg"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn1.Width = 35
        ConditionalFormattingObject3.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject3.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject3.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject3.Name = "NewCondition"
        ConditionalFormattingObject3.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject3.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject3.TValue1 = "a"
        GridViewTextBoxColumn2.ConditionalFormattingObjectList.Add(ConditionalFormattingObject3)
        GridViewTextBoxColumn2.FieldName = "iv"
        GridViewTextBoxColumn2.HeaderText = "Score"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "iv"
        GridViewTextBoxColumn2.ReadOnly = True
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.Width = 40
        ConditionalFormattingObject4.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject4.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject4.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject4.Name = "NewCondition"
        ConditionalFormattingObject4.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject4.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject4.TValue1 = "a"
        GridViewDecimalColumn2.ConditionalFormattingObjectList.Add(ConditionalFormattingObject4)
        GridViewDecimalColumn2.DataType = GetType(Double)
        GridViewDecimalColumn2.FieldName = "Diff"
        GridViewDecimalColumn2.HeaderText = "Diff"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.Name = "Diff"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.Width = 30
        ConditionalFormattingObject5.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        ConditionalFormattingObject5.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject5.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject5.Name = "NewCondition"
        ConditionalFormattingObject5.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject5.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject5.TValue1 = "a"
        GridViewDecimalColumn3.ConditionalFormattingObjectList.Add(ConditionalFormattingObject5)
        GridViewDecimalColumn3.DataType = GetType(Double)
        GridViewDecimalColumn3.FieldName = "T"
        GridViewDecimalColumn3.HeaderText = "T"
        GridViewDecimalColumn3.IsAutoGenerated = True
        GridViewDecimalColumn3.Name = "T"
        GridViewDecimalColumn3.ReadOnly = True
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.Width = 25
        GridViewDecimalColumn4.DataType = GetType(Double)
        GridViewDecimalColumn4.FieldName = "Avg%"
        GridViewDecimalColumn4.HeaderText = "Avg%"
        GridViewDecimalColumn4.IsAutoGenerated = True
        GridViewDecimalColumn4.IsVisible = False
        GridViewDecimalColumn4.Name = "Avg%"
        GridViewDecimalColumn4.ReadOnly = True
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn3.FieldName = "team2"
        GridViewTextBoxColumn3.HeaderText = "team2"
        GridViewTextBoxColumn3.IsAutoGenerated = True
        GridViewTextBoxColumn3.IsVisible = False
        GridViewTextBoxColumn3.Name = "team2"
        Me.RadGridView3.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn1, GridViewTextBoxColumn1, GridViewDecimalColumn1, GridViewTextBoxColumn2, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewDecimalColumn4, GridViewTextBoxColumn3})
        Me.RadGridView3.MasterTemplate.DataSource = Me.GuestallBindingSource
        Me.RadGridView3.MasterTemplate.EnableGrouping = False
        Me.RadGridView3.MasterTemplate.EnableSorting = False
        Me.RadGridView3.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView3.Name = "RadGridView3"
        Me.RadGridView3.ReadOnly = True
        Me.RadGridView3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView3.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView3.RootElement.StretchHorizontally = False
        Me.RadGridView3.RootElement.StretchVertically = False
        Me.RadGridView3.Size = New System.Drawing.Size(268, 17)
        Me.RadGridView3.TabIndex = 6
        Me.RadGridView3.Text = "RadGridView3"
        '
        'GuestallBindingSource
        '
        Me.GuestallBindingSource.DataMember = "Guest_all"
        Me.GuestallBindingSource.DataSource = Me.DbaseDataSet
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
        Me.RadGridView2.Location = New System.Drawing.Point(4, 6)
        '
        'RadGridView2
        '
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView2.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView2.MasterTemplate.AllowColumnResize = False
        Me.RadGridView2.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView2.MasterTemplate.AllowRowResize = False
        Me.RadGridView2.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject6.CellBackColor = System.Drawing.Color.Azure
        ConditionalFormattingObject6.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject6.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject6.Name = "NewCondition"
        ConditionalFormattingObject6.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject6.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject6.TValue1 = "a"
        GridViewDateTimeColumn2.ConditionalFormattingObjectList.Add(ConditionalFormattingObject6)
        GridViewDateTimeColumn2.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn2.FieldName = "dat"
        GridViewDateTimeColumn2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn2.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn2.HeaderText = "Date"
        GridViewDateTimeColumn2.IsAutoGenerated = True
        GridViewDateTimeColumn2.Name = "dat"
        GridViewDateTimeColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn2.Width = 55
        ConditionalFormattingObject7.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject7.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject7.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject7.Name = "NewCondition"
        ConditionalFormattingObject7.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject7.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject7.TValue1 = "a"
        GridViewTextBoxColumn4.ConditionalFormattingObjectList.Add(ConditionalFormattingObject7)
        GridViewTextBoxColumn4.FieldName = "team2"
        GridViewTextBoxColumn4.HeaderText = "Home"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.Name = "team2"
        GridViewTextBoxColumn4.Width = 120
        GridViewDecimalColumn5.DataType = GetType(Double)
        GridViewDecimalColumn5.FieldName = "Avg"
        GridViewDecimalColumn5.HeaderText = "Avg"
        GridViewDecimalColumn5.IsAutoGenerated = True
        GridViewDecimalColumn5.IsVisible = False
        GridViewDecimalColumn5.Name = "Avg"
        GridViewDecimalColumn5.ReadOnly = True
        GridViewDecimalColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn5.Width = 35
        ConditionalFormattingObject8.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject8.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject8.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject8.Name = "NewCondition"
        ConditionalFormattingObject8.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject8.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject8.TValue1 = "a"
        GridViewTextBoxColumn5.ConditionalFormattingObjectList.Add(ConditionalFormattingObject8)
        GridViewTextBoxColumn5.FieldName = "iv"
        GridViewTextBoxColumn5.HeaderText = "Score"
        GridViewTextBoxColumn5.IsAutoGenerated = True
        GridViewTextBoxColumn5.Name = "iv"
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.Width = 40
        ConditionalFormattingObject9.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject9.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject9.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject9.Name = "NewCondition"
        ConditionalFormattingObject9.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject9.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject9.TValue1 = "a"
        GridViewDecimalColumn6.ConditionalFormattingObjectList.Add(ConditionalFormattingObject9)
        GridViewDecimalColumn6.DataType = GetType(Double)
        GridViewDecimalColumn6.FieldName = "Diff"
        GridViewDecimalColumn6.HeaderText = "Diff"
        GridViewDecimalColumn6.IsAutoGenerated = True
        GridViewDecimalColumn6.Name = "Diff"
        GridViewDecimalColumn6.ReadOnly = True
        GridViewDecimalColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn6.Width = 30
        ConditionalFormattingObject10.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        ConditionalFormattingObject10.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject10.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject10.Name = "NewCondition"
        ConditionalFormattingObject10.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject10.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject10.TValue1 = "a"
        GridViewDecimalColumn7.ConditionalFormattingObjectList.Add(ConditionalFormattingObject10)
        GridViewDecimalColumn7.DataType = GetType(Double)
        GridViewDecimalColumn7.FieldName = "T"
        GridViewDecimalColumn7.HeaderText = "T"
        GridViewDecimalColumn7.IsAutoGenerated = True
        GridViewDecimalColumn7.Name = "T"
        GridViewDecimalColumn7.ReadOnly = True
        GridViewDecimalColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn7.Width = 25
        GridViewDecimalColumn8.DataType = GetType(Double)
        GridViewDecimalColumn8.FieldName = "Avg%"
        GridViewDecimalColumn8.HeaderText = "Avg%"
        GridViewDecimalColumn8.IsAutoGenerated = True
        GridViewDecimalColumn8.IsVisible = False
        GridViewDecimalColumn8.Name = "Avg%"
        GridViewDecimalColumn8.ReadOnly = True
        GridViewDecimalColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn6.FieldName = "team1"
        GridViewTextBoxColumn6.HeaderText = "team1"
        GridViewTextBoxColumn6.IsAutoGenerated = True
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.Name = "team1"
        Me.RadGridView2.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn2, GridViewTextBoxColumn4, GridViewDecimalColumn5, GridViewTextBoxColumn5, GridViewDecimalColumn6, GridViewDecimalColumn7, GridViewDecimalColumn8, GridViewTextBoxColumn6})
        Me.RadGridView2.MasterTemplate.DataSource = Me.HomeallBindingSource
        Me.RadGridView2.MasterTemplate.EnableGrouping = False
        Me.RadGridView2.MasterTemplate.EnableSorting = False
        Me.RadGridView2.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.ReadOnly = True
        Me.RadGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView2.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView2.RootElement.StretchHorizontally = False
        Me.RadGridView2.RootElement.StretchVertically = False
        Me.RadGridView2.Size = New System.Drawing.Size(268, 17)
        Me.RadGridView2.TabIndex = 5
        Me.RadGridView2.Text = "a"
        '
        'HomeallBindingSource
        '
        Me.HomeallBindingSource.DataMember = "Home_all"
        Me.HomeallBindingSource.DataSource = Me.DbaseDataSet
        '
        'Home_allTableAdapter
        '
        Me.Home_allTableAdapter.ClearBeforeFill = True
        '
        'Guest_allTableAdapter
        '
        Me.Guest_allTableAdapter.ClearBeforeFill = True
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSize = True
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(815, 6)
        '
        'RadGridView1
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AllowColumnResize = False
        Me.RadGridView1.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView1.MasterTemplate.AllowRowResize = False
        Me.RadGridView1.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject11.CellBackColor = System.Drawing.Color.Azure
        ConditionalFormattingObject11.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject11.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject11.Name = "NewCondition"
        ConditionalFormattingObject11.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject11.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject11.TValue1 = "a"
        GridViewDateTimeColumn3.ConditionalFormattingObjectList.Add(ConditionalFormattingObject11)
        GridViewDateTimeColumn3.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn3.FieldName = "dat"
        GridViewDateTimeColumn3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn3.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn3.HeaderText = "Date"
        GridViewDateTimeColumn3.IsAutoGenerated = True
        GridViewDateTimeColumn3.Name = "dat"
        GridViewDateTimeColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn3.Width = 55
        ConditionalFormattingObject12.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject12.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject12.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject12.Name = "NewCondition"
        ConditionalFormattingObject12.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject12.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject12.TValue1 = "a"
        GridViewTextBoxColumn7.ConditionalFormattingObjectList.Add(ConditionalFormattingObject12)
        GridViewTextBoxColumn7.FieldName = "team1"
        GridViewTextBoxColumn7.HeaderText = "Away"
        GridViewTextBoxColumn7.IsAutoGenerated = True
        GridViewTextBoxColumn7.Name = "team1"
        GridViewTextBoxColumn7.Width = 120
        GridViewDecimalColumn9.DataType = GetType(Double)
        GridViewDecimalColumn9.FieldName = "Avg"
        GridViewDecimalColumn9.HeaderText = "Avg"
        GridViewDecimalColumn9.IsAutoGenerated = True
        GridViewDecimalColumn9.IsVisible = False
        GridViewDecimalColumn9.Name = "Avg"
        GridViewDecimalColumn9.ReadOnly = True
        GridViewDecimalColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn9.Width = 35
        ConditionalFormattingObject13.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject13.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject13.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject13.Name = "NewCondition"
        ConditionalFormattingObject13.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject13.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject13.TValue1 = "a"
        GridViewTextBoxColumn8.ConditionalFormattingObjectList.Add(ConditionalFormattingObject13)
        GridViewTextBoxColumn8.FieldName = "iv"
        GridViewTextBoxColumn8.HeaderText = "Score"
        GridViewTextBoxColumn8.IsAutoGenerated = True
        GridViewTextBoxColumn8.Name = "iv"
        GridViewTextBoxColumn8.ReadOnly = True
        GridViewTextBoxColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn8.Width = 40
        ConditionalFormattingObject14.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject14.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject14.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject14.Name = "NewCondition"
        ConditionalFormattingObject14.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject14.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject14.TValue1 = "a"
        GridViewDecimalColumn10.ConditionalFormattingObjectList.Add(ConditionalFormattingObject14)
        GridViewDecimalColumn10.DataType = GetType(Double)
        GridViewDecimalColumn10.FieldName = "Diff"
        GridViewDecimalColumn10.HeaderText = "Diff"
        GridViewDecimalColumn10.IsAutoGenerated = True
        GridViewDecimalColumn10.Name = "Diff"
        GridViewDecimalColumn10.ReadOnly = True
        GridViewDecimalColumn10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn10.Width = 30
        ConditionalFormattingObject15.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        ConditionalFormattingObject15.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject15.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject15.Name = "NewCondition"
        ConditionalFormattingObject15.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject15.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject15.TValue1 = "a"
        GridViewDecimalColumn11.ConditionalFormattingObjectList.Add(ConditionalFormattingObject15)
        GridViewDecimalColumn11.DataType = GetType(Double)
        GridViewDecimalColumn11.FieldName = "T"
        GridViewDecimalColumn11.HeaderText = "T"
        GridViewDecimalColumn11.IsAutoGenerated = True
        GridViewDecimalColumn11.Name = "T"
        GridViewDecimalColumn11.ReadOnly = True
        GridViewDecimalColumn11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn11.Width = 25
        GridViewDecimalColumn12.DataType = GetType(Double)
        GridViewDecimalColumn12.FieldName = "Avg%"
        GridViewDecimalColumn12.HeaderText = "Avg%"
        GridViewDecimalColumn12.IsAutoGenerated = True
        GridViewDecimalColumn12.IsVisible = False
        GridViewDecimalColumn12.Name = "Avg%"
        GridViewDecimalColumn12.ReadOnly = True
        GridViewDecimalColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn9.FieldName = "team2"
        GridViewTextBoxColumn9.HeaderText = "team2"
        GridViewTextBoxColumn9.IsAutoGenerated = True
        GridViewTextBoxColumn9.IsVisible = False
        GridViewTextBoxColumn9.Name = "team2"
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn3, GridViewTextBoxColumn7, GridViewDecimalColumn9, GridViewTextBoxColumn8, GridViewDecimalColumn10, GridViewDecimalColumn11, GridViewDecimalColumn12, GridViewTextBoxColumn9})
        Me.RadGridView1.MasterTemplate.DataSource = Me.Guestall2BindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.MasterTemplate.EnableSorting = False
        Me.RadGridView1.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.RootElement.StretchHorizontally = False
        Me.RadGridView1.RootElement.StretchVertically = False
        Me.RadGridView1.Size = New System.Drawing.Size(268, 17)
        Me.RadGridView1.TabIndex = 8
        Me.RadGridView1.Text = "RadGridView1"
        '
        'Guestall2BindingSource
        '
        Me.Guestall2BindingSource.DataMember = "Guest_all2"
        Me.Guestall2BindingSource.DataSource = Me.DbaseDataSet
        '
        'RadGridView4
        '
        Me.RadGridView4.AutoSize = True
        Me.RadGridView4.AutoSizeRows = True
        Me.RadGridView4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadGridView4.ForeColor = System.Drawing.Color.Black
        Me.RadGridView4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView4.Location = New System.Drawing.Point(546, 6)
        '
        'RadGridView4
        '
        Me.RadGridView4.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView4.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView4.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView4.MasterTemplate.AllowColumnResize = False
        Me.RadGridView4.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView4.MasterTemplate.AllowRowResize = False
        Me.RadGridView4.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject16.CellBackColor = System.Drawing.Color.Azure
        ConditionalFormattingObject16.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject16.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject16.Name = "NewCondition"
        ConditionalFormattingObject16.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject16.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject16.TValue1 = "a"
        GridViewDateTimeColumn4.ConditionalFormattingObjectList.Add(ConditionalFormattingObject16)
        GridViewDateTimeColumn4.CustomFormat = "{0:yy.MM.dd}"
        GridViewDateTimeColumn4.FieldName = "dat"
        GridViewDateTimeColumn4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        GridViewDateTimeColumn4.FormatString = "{0:yy.MM.dd}"
        GridViewDateTimeColumn4.HeaderText = "Date"
        GridViewDateTimeColumn4.IsAutoGenerated = True
        GridViewDateTimeColumn4.Name = "dat"
        GridViewDateTimeColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn4.Width = 55
        ConditionalFormattingObject17.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject17.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject17.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject17.Name = "NewCondition"
        ConditionalFormattingObject17.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject17.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject17.TValue1 = "a"
        GridViewTextBoxColumn10.ConditionalFormattingObjectList.Add(ConditionalFormattingObject17)
        GridViewTextBoxColumn10.FieldName = "team2"
        GridViewTextBoxColumn10.HeaderText = "Home"
        GridViewTextBoxColumn10.IsAutoGenerated = True
        GridViewTextBoxColumn10.Name = "team2"
        GridViewTextBoxColumn10.Width = 120
        GridViewDecimalColumn13.DataType = GetType(Double)
        GridViewDecimalColumn13.FieldName = "Avg"
        GridViewDecimalColumn13.HeaderText = "Avg"
        GridViewDecimalColumn13.IsAutoGenerated = True
        GridViewDecimalColumn13.IsVisible = False
        GridViewDecimalColumn13.Name = "Avg"
        GridViewDecimalColumn13.ReadOnly = True
        GridViewDecimalColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn13.Width = 35
        ConditionalFormattingObject18.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject18.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject18.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject18.Name = "NewCondition"
        ConditionalFormattingObject18.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject18.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject18.TValue1 = "a"
        GridViewTextBoxColumn11.ConditionalFormattingObjectList.Add(ConditionalFormattingObject18)
        GridViewTextBoxColumn11.FieldName = "iv"
        GridViewTextBoxColumn11.HeaderText = "Score"
        GridViewTextBoxColumn11.IsAutoGenerated = True
        GridViewTextBoxColumn11.Name = "iv"
        GridViewTextBoxColumn11.ReadOnly = True
        GridViewTextBoxColumn11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn11.Width = 40
        ConditionalFormattingObject19.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject19.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject19.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject19.Name = "NewCondition"
        ConditionalFormattingObject19.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject19.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject19.TValue1 = "a"
        GridViewDecimalColumn14.ConditionalFormattingObjectList.Add(ConditionalFormattingObject19)
        GridViewDecimalColumn14.DataType = GetType(Double)
        GridViewDecimalColumn14.FieldName = "Diff"
        GridViewDecimalColumn14.HeaderText = "Diff"
        GridViewDecimalColumn14.IsAutoGenerated = True
        GridViewDecimalColumn14.Name = "Diff"
        GridViewDecimalColumn14.ReadOnly = True
        GridViewDecimalColumn14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn14.Width = 30
        ConditionalFormattingObject20.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        ConditionalFormattingObject20.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject20.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject20.Name = "NewCondition"
        ConditionalFormattingObject20.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject20.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject20.TValue1 = "a"
        GridViewDecimalColumn15.ConditionalFormattingObjectList.Add(ConditionalFormattingObject20)
        GridViewDecimalColumn15.DataType = GetType(Double)
        GridViewDecimalColumn15.FieldName = "T"
        GridViewDecimalColumn15.HeaderText = "T"
        GridViewDecimalColumn15.IsAutoGenerated = True
        GridViewDecimalColumn15.Name = "T"
        GridViewDecimalColumn15.ReadOnly = True
        GridViewDecimalColumn15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn15.Width = 25
        GridViewDecimalColumn16.DataType = GetType(Double)
        GridViewDecimalColumn16.FieldName = "Avg%"
        GridViewDecimalColumn16.HeaderText = "Avg%"
        GridViewDecimalColumn16.IsAutoGenerated = True
        GridViewDecimalColumn16.IsVisible = False
        GridViewDecimalColumn16.Name = "Avg%"
        GridViewDecimalColumn16.ReadOnly = True
        GridViewDecimalColumn16.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn12.FieldName = "team1"
        GridViewTextBoxColumn12.HeaderText = "team1"
        GridViewTextBoxColumn12.IsAutoGenerated = True
        GridViewTextBoxColumn12.IsVisible = False
        GridViewTextBoxColumn12.Name = "team1"
        Me.RadGridView4.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn4, GridViewTextBoxColumn10, GridViewDecimalColumn13, GridViewTextBoxColumn11, GridViewDecimalColumn14, GridViewDecimalColumn15, GridViewDecimalColumn16, GridViewTextBoxColumn12})
        Me.RadGridView4.MasterTemplate.DataSource = Me.Homeall2BindingSource
        Me.RadGridView4.MasterTemplate.EnableGrouping = False
        Me.RadGridView4.MasterTemplate.EnableSorting = False
        Me.RadGridView4.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView4.Name = "RadGridView4"
        Me.RadGridView4.ReadOnly = True
        Me.RadGridView4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView4.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView4.RootElement.StretchHorizontally = False
        Me.RadGridView4.RootElement.StretchVertically = False
        Me.RadGridView4.Size = New System.Drawing.Size(268, 17)
        Me.RadGridView4.TabIndex = 7
        Me.RadGridView4.Text = "RadGridView4"
        '
        'Homeall2BindingSource
        '
        Me.Homeall2BindingSource.DataMember = "Home_all2"
        Me.Homeall2BindingSource.DataSource = Me.DbaseDataSet
        '
        'Home_all2TableAdapter
        '
        Me.Home_all2TableAdapter.ClearBeforeFill = True
        '
        'Guest_all2TableAdapter
        '
        Me.Guest_all2TableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(211, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(753, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Top82BindingSource
        '
        Me.Top82BindingSource.DataMember = "top8_2"
        Me.Top82BindingSource.DataSource = Me.DbaseDataSet
        '
        'RadGridView5
        '
        Me.RadGridView5.AutoSize = True
        Me.RadGridView5.AutoSizeRows = True
        Me.RadGridView5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RadGridView5.ForeColor = System.Drawing.Color.Black
        Me.RadGridView5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView5.Location = New System.Drawing.Point(48, 11)
        '
        'RadGridView5
        '
        Me.RadGridView5.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView5.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView5.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView5.MasterTemplate.AllowColumnResize = False
        Me.RadGridView5.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView5.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView5.MasterTemplate.AllowEditRow = False
        Me.RadGridView5.MasterTemplate.AllowRowResize = False
        Me.RadGridView5.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject21.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject21.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject21.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject21.Name = "NewCondition"
        ConditionalFormattingObject21.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject21.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject21.TValue1 = "a"
        GridViewTextBoxColumn13.ConditionalFormattingObjectList.Add(ConditionalFormattingObject21)
        GridViewTextBoxColumn13.DataType = GetType(Integer)
        GridViewTextBoxColumn13.FieldName = "R1"
        GridViewTextBoxColumn13.FormatString = "{0}."
        GridViewTextBoxColumn13.HeaderText = "Pos."
        GridViewTextBoxColumn13.Name = "R1"
        GridViewTextBoxColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn13.Width = 40
        GridViewTextBoxColumn14.DataType = GetType(Double)
        GridViewTextBoxColumn14.FieldName = "R3"
        GridViewTextBoxColumn14.HeaderText = "R3"
        GridViewTextBoxColumn14.IsVisible = False
        GridViewTextBoxColumn14.Name = "R3"
        GridViewImageColumn1.FieldName = "IMG"
        GridViewImageColumn1.IsVisible = False
        GridViewImageColumn1.Name = "IMG"
        GridViewImageColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewImageColumn1.Width = 30
        GridViewTextBoxColumn15.AllowGroup = False
        GridViewTextBoxColumn15.AllowResize = False
        GridViewTextBoxColumn15.AllowSort = False
        ConditionalFormattingObject22.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject22.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject22.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject22.Name = "NewCondition"
        ConditionalFormattingObject22.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject22.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject22.TValue1 = "a"
        GridViewTextBoxColumn15.ConditionalFormattingObjectList.Add(ConditionalFormattingObject22)
        GridViewTextBoxColumn15.FieldName = "Teams"
        GridViewTextBoxColumn15.HeaderText = "Home"
        GridViewTextBoxColumn15.IsAutoGenerated = True
        GridViewTextBoxColumn15.Name = "Teams"
        GridViewTextBoxColumn15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn15.Width = 220
        GridViewDecimalColumn17.DataType = GetType(Double)
        GridViewDecimalColumn17.FieldName = "Avg%"
        GridViewDecimalColumn17.HeaderText = "Avg%"
        GridViewDecimalColumn17.IsAutoGenerated = True
        GridViewDecimalColumn17.IsVisible = False
        GridViewDecimalColumn17.Name = "Avg%"
        GridViewDecimalColumn17.ReadOnly = True
        GridViewDecimalColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn17.Width = 45
        GridViewDecimalColumn18.AllowGroup = False
        GridViewDecimalColumn18.AllowResize = False
        GridViewDecimalColumn18.AllowSort = False
        ConditionalFormattingObject23.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject23.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject23.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject23.Name = "NewCondition"
        ConditionalFormattingObject23.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject23.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject23.TValue1 = "a"
        GridViewDecimalColumn18.ConditionalFormattingObjectList.Add(ConditionalFormattingObject23)
        GridViewDecimalColumn18.DataType = GetType(Double)
        GridViewDecimalColumn18.FieldName = "Avg"
        GridViewDecimalColumn18.HeaderText = "Avg%"
        GridViewDecimalColumn18.IsAutoGenerated = True
        GridViewDecimalColumn18.Name = "Avg"
        GridViewDecimalColumn18.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject24.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject24.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject24.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject24.Name = "NewCondition"
        ConditionalFormattingObject24.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject24.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject24.RowTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject24.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject24.TValue1 = "a"
        GridViewTextBoxColumn16.ConditionalFormattingObjectList.Add(ConditionalFormattingObject24)
        GridViewTextBoxColumn16.DataType = GetType(Double)
        GridViewTextBoxColumn16.FieldName = "hh"
        GridViewTextBoxColumn16.HeaderText = "H%"
        GridViewTextBoxColumn16.IsVisible = False
        GridViewTextBoxColumn16.Name = "hh"
        GridViewTextBoxColumn16.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn16.Width = 42
        ConditionalFormattingObject25.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject25.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject25.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject25.Name = "NewCondition"
        ConditionalFormattingObject25.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject25.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject25.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject25.TValue1 = "a"
        GridViewTextBoxColumn17.ConditionalFormattingObjectList.Add(ConditionalFormattingObject25)
        GridViewTextBoxColumn17.DataType = GetType(Double)
        GridViewTextBoxColumn17.FieldName = "gg"
        GridViewTextBoxColumn17.HeaderText = "A%"
        GridViewTextBoxColumn17.IsVisible = False
        GridViewTextBoxColumn17.Name = "gg"
        GridViewTextBoxColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn17.Width = 42
        GridViewDecimalColumn19.AllowGroup = False
        GridViewDecimalColumn19.AllowResize = False
        GridViewDecimalColumn19.AllowSort = False
        ConditionalFormattingObject26.CellBackColor = System.Drawing.SystemColors.GradientActiveCaption
        ConditionalFormattingObject26.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject26.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject26.Name = "NewCondition"
        ConditionalFormattingObject26.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject26.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject26.TValue1 = "0"
        GridViewDecimalColumn19.ConditionalFormattingObjectList.Add(ConditionalFormattingObject26)
        GridViewDecimalColumn19.DataType = GetType(Double)
        GridViewDecimalColumn19.FieldName = "P"
        GridViewDecimalColumn19.HeaderText = "PL"
        GridViewDecimalColumn19.IsAutoGenerated = True
        GridViewDecimalColumn19.IsVisible = False
        GridViewDecimalColumn19.Name = "P"
        GridViewDecimalColumn19.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn19.Width = 30
        GridViewDecimalColumn20.AllowGroup = False
        GridViewDecimalColumn20.AllowResize = False
        GridViewDecimalColumn20.AllowSort = False
        ConditionalFormattingObject27.CellBackColor = System.Drawing.Color.LimeGreen
        ConditionalFormattingObject27.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject27.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject27.Name = "NewCondition"
        ConditionalFormattingObject27.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject27.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject27.TValue1 = "0"
        GridViewDecimalColumn20.ConditionalFormattingObjectList.Add(ConditionalFormattingObject27)
        GridViewDecimalColumn20.DataType = GetType(Double)
        GridViewDecimalColumn20.FieldName = "W"
        GridViewDecimalColumn20.HeaderText = "W"
        GridViewDecimalColumn20.IsAutoGenerated = True
        GridViewDecimalColumn20.Name = "W"
        GridViewDecimalColumn20.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn20.Width = 35
        GridViewDecimalColumn21.AllowGroup = False
        GridViewDecimalColumn21.AllowResize = False
        GridViewDecimalColumn21.AllowSort = False
        ConditionalFormattingObject28.CellBackColor = System.Drawing.Color.Yellow
        ConditionalFormattingObject28.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject28.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject28.Name = "NewCondition"
        ConditionalFormattingObject28.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject28.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject28.TValue1 = "0"
        GridViewDecimalColumn21.ConditionalFormattingObjectList.Add(ConditionalFormattingObject28)
        GridViewDecimalColumn21.DataType = GetType(Double)
        GridViewDecimalColumn21.FieldName = "D"
        GridViewDecimalColumn21.HeaderText = "D"
        GridViewDecimalColumn21.IsAutoGenerated = True
        GridViewDecimalColumn21.Name = "D"
        GridViewDecimalColumn21.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn21.Width = 35
        ConditionalFormattingObject29.CellBackColor = System.Drawing.Color.Coral
        ConditionalFormattingObject29.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject29.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject29.Name = "NewCondition"
        ConditionalFormattingObject29.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject29.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject29.TValue1 = "0"
        GridViewDecimalColumn22.ConditionalFormattingObjectList.Add(ConditionalFormattingObject29)
        GridViewDecimalColumn22.DataType = GetType(Double)
        GridViewDecimalColumn22.FieldName = "L"
        GridViewDecimalColumn22.HeaderText = "L"
        GridViewDecimalColumn22.IsAutoGenerated = True
        GridViewDecimalColumn22.Name = "L"
        GridViewDecimalColumn22.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn22.Width = 35
        ConditionalFormattingObject30.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject30.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject30.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject30.Name = "NewCondition"
        ConditionalFormattingObject30.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject30.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject30.TValue1 = "a"
        GridViewDecimalColumn23.ConditionalFormattingObjectList.Add(ConditionalFormattingObject30)
        GridViewDecimalColumn23.DataType = GetType(Double)
        GridViewDecimalColumn23.FieldName = "F+"
        GridViewDecimalColumn23.HeaderText = "F+"
        GridViewDecimalColumn23.IsAutoGenerated = True
        GridViewDecimalColumn23.IsVisible = False
        GridViewDecimalColumn23.Name = "F+"
        GridViewDecimalColumn23.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        GridViewDecimalColumn23.Width = 30
        GridViewDecimalColumn24.AllowGroup = False
        GridViewDecimalColumn24.AllowResize = False
        GridViewDecimalColumn24.AllowSort = False
        ConditionalFormattingObject31.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject31.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject31.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject31.Name = "NewCondition"
        ConditionalFormattingObject31.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject31.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject31.TValue1 = "a"
        GridViewDecimalColumn24.ConditionalFormattingObjectList.Add(ConditionalFormattingObject31)
        GridViewDecimalColumn24.DataType = GetType(Double)
        GridViewDecimalColumn24.FieldName = "A-"
        GridViewDecimalColumn24.HeaderText = "A-"
        GridViewDecimalColumn24.IsAutoGenerated = True
        GridViewDecimalColumn24.IsVisible = False
        GridViewDecimalColumn24.Name = "A-"
        GridViewDecimalColumn24.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn24.Width = 30
        GridViewDecimalColumn25.AllowGroup = False
        GridViewDecimalColumn25.AllowResize = False
        GridViewDecimalColumn25.AllowSort = False
        ConditionalFormattingObject32.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject32.CellForeColor = System.Drawing.Color.Green
        ConditionalFormattingObject32.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        ConditionalFormattingObject32.Name = "NewCondition"
        ConditionalFormattingObject32.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject32.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject32.TValue1 = "0"
        ConditionalFormattingObject33.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject33.CellForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ConditionalFormattingObject33.Name = "NewCondition"
        ConditionalFormattingObject33.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject33.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject33.TValue1 = "0"
        ConditionalFormattingObject34.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject34.CellForeColor = System.Drawing.Color.Red
        ConditionalFormattingObject34.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        ConditionalFormattingObject34.Name = "NewCondition"
        ConditionalFormattingObject34.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject34.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject34.TValue1 = "0"
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(ConditionalFormattingObject32)
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(ConditionalFormattingObject33)
        GridViewDecimalColumn25.ConditionalFormattingObjectList.Add(ConditionalFormattingObject34)
        GridViewDecimalColumn25.DataType = GetType(Double)
        GridViewDecimalColumn25.FieldName = "Diff"
        GridViewDecimalColumn25.HeaderText = "Diff"
        GridViewDecimalColumn25.IsAutoGenerated = True
        GridViewDecimalColumn25.IsVisible = False
        GridViewDecimalColumn25.Name = "Diff"
        GridViewDecimalColumn25.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn25.Width = 30
        GridViewDecimalColumn26.AllowGroup = False
        GridViewDecimalColumn26.AllowResize = False
        GridViewDecimalColumn26.AllowSort = False
        ConditionalFormattingObject35.CellBackColor = System.Drawing.Color.PaleGreen
        ConditionalFormattingObject35.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject35.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject35.Name = "NewCondition"
        ConditionalFormattingObject35.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject35.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject35.TValue1 = "2.50"
        ConditionalFormattingObject36.CellBackColor = System.Drawing.Color.Khaki
        ConditionalFormattingObject36.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject36.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        ConditionalFormattingObject36.Name = "NewCondition"
        ConditionalFormattingObject36.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject36.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject36.TValue1 = "2.50"
        ConditionalFormattingObject37.CellBackColor = System.Drawing.Color.Green
        ConditionalFormattingObject37.CellForeColor = System.Drawing.Color.White
        ConditionalFormattingObject37.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject37.Name = "NewCondition"
        ConditionalFormattingObject37.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject37.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject37.TValue1 = "3.5"
        ConditionalFormattingObject38.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ConditionalFormattingObject38.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject38.ConditionType = Telerik.WinControls.UI.ConditionTypes.LessOrEqual
        ConditionalFormattingObject38.Name = "NewCondition"
        ConditionalFormattingObject38.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject38.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject38.TValue1 = "1.5"
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(ConditionalFormattingObject35)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(ConditionalFormattingObject36)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(ConditionalFormattingObject37)
        GridViewDecimalColumn26.ConditionalFormattingObjectList.Add(ConditionalFormattingObject38)
        GridViewDecimalColumn26.DataType = GetType(Double)
        GridViewDecimalColumn26.FieldName = "T"
        GridViewDecimalColumn26.FormatString = "{0:0.0}"
        GridViewDecimalColumn26.HeaderText = "Tot"
        GridViewDecimalColumn26.IsAutoGenerated = True
        GridViewDecimalColumn26.Name = "T"
        GridViewDecimalColumn26.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn26.Width = 45
        GridViewDecimalColumn27.AllowGroup = False
        GridViewDecimalColumn27.AllowResize = False
        GridViewDecimalColumn27.AllowSort = False
        ConditionalFormattingObject39.CellBackColor = System.Drawing.Color.DarkSlateGray
        ConditionalFormattingObject39.CellForeColor = System.Drawing.Color.White
        ConditionalFormattingObject39.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject39.Name = "NewCondition"
        ConditionalFormattingObject39.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject39.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject39.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject39.TValue1 = "a"
        GridViewDecimalColumn27.ConditionalFormattingObjectList.Add(ConditionalFormattingObject39)
        GridViewDecimalColumn27.DataType = GetType(Double)
        GridViewDecimalColumn27.FieldName = "PO"
        GridViewDecimalColumn27.HeaderText = "PO"
        GridViewDecimalColumn27.IsAutoGenerated = True
        GridViewDecimalColumn27.IsVisible = False
        GridViewDecimalColumn27.Name = "PO"
        GridViewDecimalColumn27.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn27.Width = 40
        GridViewTextBoxColumn18.DataType = GetType(Integer)
        GridViewTextBoxColumn18.FieldName = "R2"
        GridViewTextBoxColumn18.HeaderText = "R2"
        GridViewTextBoxColumn18.IsVisible = False
        GridViewTextBoxColumn18.Name = "R2"
        GridViewTextBoxColumn19.FieldName = "spalva"
        GridViewTextBoxColumn19.HeaderText = "spalva"
        GridViewTextBoxColumn19.IsVisible = False
        GridViewTextBoxColumn19.Name = "spalva"
        Me.RadGridView5.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewImageColumn1, GridViewTextBoxColumn15, GridViewDecimalColumn17, GridViewDecimalColumn18, GridViewTextBoxColumn16, GridViewTextBoxColumn17, GridViewDecimalColumn19, GridViewDecimalColumn20, GridViewDecimalColumn21, GridViewDecimalColumn22, GridViewDecimalColumn23, GridViewDecimalColumn24, GridViewDecimalColumn25, GridViewDecimalColumn26, GridViewDecimalColumn27, GridViewTextBoxColumn18, GridViewTextBoxColumn19})
        Me.RadGridView5.MasterTemplate.DataSource = Me.Statsh2hBindingSource
        Me.RadGridView5.MasterTemplate.EnableGrouping = False
        Me.RadGridView5.MasterTemplate.EnableSorting = False
        Me.RadGridView5.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView5.Name = "RadGridView5"
        Me.RadGridView5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView5.ReadOnly = True
        Me.RadGridView5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView5.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView5.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView5.RootElement.StretchHorizontally = False
        Me.RadGridView5.RootElement.StretchVertically = False
        Me.RadGridView5.ShowGroupPanel = False
        Me.RadGridView5.Size = New System.Drawing.Size(456, 20)
        Me.RadGridView5.TabIndex = 21
        Me.RadGridView5.Text = "RadGridView1"
        Me.RadGridView5.ThemeName = "Office2007Silver"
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
        'RadGridView6
        '
        Me.RadGridView6.AutoSize = True
        Me.RadGridView6.AutoSizeRows = True
        Me.RadGridView6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RadGridView6.ForeColor = System.Drawing.Color.Black
        Me.RadGridView6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView6.Location = New System.Drawing.Point(590, 11)
        '
        'RadGridView6
        '
        Me.RadGridView6.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView6.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView6.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView6.MasterTemplate.AllowColumnResize = False
        Me.RadGridView6.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView6.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView6.MasterTemplate.AllowEditRow = False
        Me.RadGridView6.MasterTemplate.AllowRowResize = False
        Me.RadGridView6.MasterTemplate.AutoGenerateColumns = False
        ConditionalFormattingObject40.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject40.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject40.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject40.Name = "NewCondition"
        ConditionalFormattingObject40.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject40.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject40.TValue1 = "a"
        GridViewTextBoxColumn20.ConditionalFormattingObjectList.Add(ConditionalFormattingObject40)
        GridViewTextBoxColumn20.DataType = GetType(Integer)
        GridViewTextBoxColumn20.FieldName = "R1"
        GridViewTextBoxColumn20.FormatString = "{0}."
        GridViewTextBoxColumn20.HeaderText = "Pos."
        GridViewTextBoxColumn20.Name = "R1"
        GridViewTextBoxColumn20.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn20.Width = 40
        GridViewTextBoxColumn21.DataType = GetType(Double)
        GridViewTextBoxColumn21.FieldName = "R3"
        GridViewTextBoxColumn21.HeaderText = "R3"
        GridViewTextBoxColumn21.IsVisible = False
        GridViewTextBoxColumn21.Name = "R3"
        GridViewImageColumn2.FieldName = "IMG"
        GridViewImageColumn2.IsVisible = False
        GridViewImageColumn2.Name = "IMG"
        GridViewImageColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewImageColumn2.Width = 30
        GridViewTextBoxColumn22.AllowGroup = False
        GridViewTextBoxColumn22.AllowResize = False
        GridViewTextBoxColumn22.AllowSort = False
        ConditionalFormattingObject41.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject41.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject41.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject41.Name = "NewCondition"
        ConditionalFormattingObject41.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject41.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject41.TValue1 = "a"
        GridViewTextBoxColumn22.ConditionalFormattingObjectList.Add(ConditionalFormattingObject41)
        GridViewTextBoxColumn22.FieldName = "Teams"
        GridViewTextBoxColumn22.HeaderText = "Away"
        GridViewTextBoxColumn22.IsAutoGenerated = True
        GridViewTextBoxColumn22.Name = "Teams"
        GridViewTextBoxColumn22.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn22.Width = 220
        GridViewDecimalColumn28.DataType = GetType(Double)
        GridViewDecimalColumn28.FieldName = "Avg%"
        GridViewDecimalColumn28.HeaderText = "Avg%"
        GridViewDecimalColumn28.IsAutoGenerated = True
        GridViewDecimalColumn28.IsVisible = False
        GridViewDecimalColumn28.Name = "Avg%"
        GridViewDecimalColumn28.ReadOnly = True
        GridViewDecimalColumn28.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn28.Width = 45
        GridViewDecimalColumn29.AllowGroup = False
        GridViewDecimalColumn29.AllowResize = False
        GridViewDecimalColumn29.AllowSort = False
        ConditionalFormattingObject42.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject42.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject42.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject42.Name = "NewCondition"
        ConditionalFormattingObject42.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject42.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject42.TValue1 = "a"
        GridViewDecimalColumn29.ConditionalFormattingObjectList.Add(ConditionalFormattingObject42)
        GridViewDecimalColumn29.DataType = GetType(Double)
        GridViewDecimalColumn29.FieldName = "Avg"
        GridViewDecimalColumn29.HeaderText = "Avg%"
        GridViewDecimalColumn29.IsAutoGenerated = True
        GridViewDecimalColumn29.Name = "Avg"
        GridViewDecimalColumn29.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject43.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject43.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject43.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject43.Name = "NewCondition"
        ConditionalFormattingObject43.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject43.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject43.RowTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject43.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject43.TValue1 = "a"
        GridViewTextBoxColumn23.ConditionalFormattingObjectList.Add(ConditionalFormattingObject43)
        GridViewTextBoxColumn23.DataType = GetType(Double)
        GridViewTextBoxColumn23.FieldName = "hh"
        GridViewTextBoxColumn23.HeaderText = "H%"
        GridViewTextBoxColumn23.IsVisible = False
        GridViewTextBoxColumn23.Name = "hh"
        GridViewTextBoxColumn23.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn23.Width = 42
        ConditionalFormattingObject44.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject44.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject44.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject44.Name = "NewCondition"
        ConditionalFormattingObject44.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject44.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject44.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject44.TValue1 = "a"
        GridViewTextBoxColumn24.ConditionalFormattingObjectList.Add(ConditionalFormattingObject44)
        GridViewTextBoxColumn24.DataType = GetType(Double)
        GridViewTextBoxColumn24.FieldName = "gg"
        GridViewTextBoxColumn24.HeaderText = "A%"
        GridViewTextBoxColumn24.IsVisible = False
        GridViewTextBoxColumn24.Name = "gg"
        GridViewTextBoxColumn24.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn24.Width = 42
        GridViewDecimalColumn30.AllowGroup = False
        GridViewDecimalColumn30.AllowResize = False
        GridViewDecimalColumn30.AllowSort = False
        ConditionalFormattingObject45.CellBackColor = System.Drawing.SystemColors.GradientActiveCaption
        ConditionalFormattingObject45.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject45.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject45.Name = "NewCondition"
        ConditionalFormattingObject45.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject45.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject45.TValue1 = "0"
        GridViewDecimalColumn30.ConditionalFormattingObjectList.Add(ConditionalFormattingObject45)
        GridViewDecimalColumn30.DataType = GetType(Double)
        GridViewDecimalColumn30.FieldName = "P"
        GridViewDecimalColumn30.HeaderText = "PL"
        GridViewDecimalColumn30.IsAutoGenerated = True
        GridViewDecimalColumn30.IsVisible = False
        GridViewDecimalColumn30.Name = "P"
        GridViewDecimalColumn30.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn30.Width = 30
        GridViewDecimalColumn31.AllowGroup = False
        GridViewDecimalColumn31.AllowResize = False
        GridViewDecimalColumn31.AllowSort = False
        ConditionalFormattingObject46.CellBackColor = System.Drawing.Color.LimeGreen
        ConditionalFormattingObject46.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject46.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject46.Name = "NewCondition"
        ConditionalFormattingObject46.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject46.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject46.TValue1 = "0"
        GridViewDecimalColumn31.ConditionalFormattingObjectList.Add(ConditionalFormattingObject46)
        GridViewDecimalColumn31.DataType = GetType(Double)
        GridViewDecimalColumn31.FieldName = "W"
        GridViewDecimalColumn31.HeaderText = "W"
        GridViewDecimalColumn31.IsAutoGenerated = True
        GridViewDecimalColumn31.Name = "W"
        GridViewDecimalColumn31.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn31.Width = 35
        GridViewDecimalColumn32.AllowGroup = False
        GridViewDecimalColumn32.AllowResize = False
        GridViewDecimalColumn32.AllowSort = False
        ConditionalFormattingObject47.CellBackColor = System.Drawing.Color.Yellow
        ConditionalFormattingObject47.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject47.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject47.Name = "NewCondition"
        ConditionalFormattingObject47.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject47.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject47.TValue1 = "0"
        GridViewDecimalColumn32.ConditionalFormattingObjectList.Add(ConditionalFormattingObject47)
        GridViewDecimalColumn32.DataType = GetType(Double)
        GridViewDecimalColumn32.FieldName = "D"
        GridViewDecimalColumn32.HeaderText = "D"
        GridViewDecimalColumn32.IsAutoGenerated = True
        GridViewDecimalColumn32.Name = "D"
        GridViewDecimalColumn32.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn32.Width = 35
        ConditionalFormattingObject48.CellBackColor = System.Drawing.Color.Coral
        ConditionalFormattingObject48.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject48.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject48.Name = "NewCondition"
        ConditionalFormattingObject48.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject48.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject48.TValue1 = "0"
        GridViewDecimalColumn33.ConditionalFormattingObjectList.Add(ConditionalFormattingObject48)
        GridViewDecimalColumn33.DataType = GetType(Double)
        GridViewDecimalColumn33.FieldName = "L"
        GridViewDecimalColumn33.HeaderText = "L"
        GridViewDecimalColumn33.IsAutoGenerated = True
        GridViewDecimalColumn33.Name = "L"
        GridViewDecimalColumn33.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn33.Width = 35
        ConditionalFormattingObject49.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject49.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject49.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject49.Name = "NewCondition"
        ConditionalFormattingObject49.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject49.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject49.TValue1 = "a"
        GridViewDecimalColumn34.ConditionalFormattingObjectList.Add(ConditionalFormattingObject49)
        GridViewDecimalColumn34.DataType = GetType(Double)
        GridViewDecimalColumn34.FieldName = "F+"
        GridViewDecimalColumn34.HeaderText = "F+"
        GridViewDecimalColumn34.IsAutoGenerated = True
        GridViewDecimalColumn34.IsVisible = False
        GridViewDecimalColumn34.Name = "F+"
        GridViewDecimalColumn34.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        GridViewDecimalColumn34.Width = 30
        GridViewDecimalColumn35.AllowGroup = False
        GridViewDecimalColumn35.AllowResize = False
        GridViewDecimalColumn35.AllowSort = False
        ConditionalFormattingObject50.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject50.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject50.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject50.Name = "NewCondition"
        ConditionalFormattingObject50.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject50.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject50.TValue1 = "a"
        GridViewDecimalColumn35.ConditionalFormattingObjectList.Add(ConditionalFormattingObject50)
        GridViewDecimalColumn35.DataType = GetType(Double)
        GridViewDecimalColumn35.FieldName = "A-"
        GridViewDecimalColumn35.HeaderText = "A-"
        GridViewDecimalColumn35.IsAutoGenerated = True
        GridViewDecimalColumn35.IsVisible = False
        GridViewDecimalColumn35.Name = "A-"
        GridViewDecimalColumn35.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn35.Width = 30
        GridViewDecimalColumn36.AllowGroup = False
        GridViewDecimalColumn36.AllowResize = False
        GridViewDecimalColumn36.AllowSort = False
        ConditionalFormattingObject51.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject51.CellForeColor = System.Drawing.Color.Green
        ConditionalFormattingObject51.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        ConditionalFormattingObject51.Name = "NewCondition"
        ConditionalFormattingObject51.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject51.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject51.TValue1 = "0"
        ConditionalFormattingObject52.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject52.CellForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ConditionalFormattingObject52.Name = "NewCondition"
        ConditionalFormattingObject52.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject52.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject52.TValue1 = "0"
        ConditionalFormattingObject53.CellBackColor = System.Drawing.SystemColors.ControlLight
        ConditionalFormattingObject53.CellForeColor = System.Drawing.Color.Red
        ConditionalFormattingObject53.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        ConditionalFormattingObject53.Name = "NewCondition"
        ConditionalFormattingObject53.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject53.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject53.TValue1 = "0"
        GridViewDecimalColumn36.ConditionalFormattingObjectList.Add(ConditionalFormattingObject51)
        GridViewDecimalColumn36.ConditionalFormattingObjectList.Add(ConditionalFormattingObject52)
        GridViewDecimalColumn36.ConditionalFormattingObjectList.Add(ConditionalFormattingObject53)
        GridViewDecimalColumn36.DataType = GetType(Double)
        GridViewDecimalColumn36.FieldName = "Diff"
        GridViewDecimalColumn36.HeaderText = "Diff"
        GridViewDecimalColumn36.IsAutoGenerated = True
        GridViewDecimalColumn36.IsVisible = False
        GridViewDecimalColumn36.Name = "Diff"
        GridViewDecimalColumn36.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn36.Width = 30
        GridViewDecimalColumn37.AllowGroup = False
        GridViewDecimalColumn37.AllowResize = False
        GridViewDecimalColumn37.AllowSort = False
        ConditionalFormattingObject54.CellBackColor = System.Drawing.Color.PaleGreen
        ConditionalFormattingObject54.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject54.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject54.Name = "NewCondition"
        ConditionalFormattingObject54.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject54.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject54.TValue1 = "2.50"
        ConditionalFormattingObject55.CellBackColor = System.Drawing.Color.Khaki
        ConditionalFormattingObject55.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject55.ConditionType = Telerik.WinControls.UI.ConditionTypes.Less
        ConditionalFormattingObject55.Name = "NewCondition"
        ConditionalFormattingObject55.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject55.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject55.TValue1 = "2.50"
        ConditionalFormattingObject56.CellBackColor = System.Drawing.Color.Green
        ConditionalFormattingObject56.CellForeColor = System.Drawing.Color.White
        ConditionalFormattingObject56.ConditionType = Telerik.WinControls.UI.ConditionTypes.GreaterOrEqual
        ConditionalFormattingObject56.Name = "NewCondition"
        ConditionalFormattingObject56.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject56.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject56.TValue1 = "3.5"
        ConditionalFormattingObject57.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ConditionalFormattingObject57.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject57.ConditionType = Telerik.WinControls.UI.ConditionTypes.LessOrEqual
        ConditionalFormattingObject57.Name = "NewCondition"
        ConditionalFormattingObject57.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject57.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject57.TValue1 = "1.5"
        GridViewDecimalColumn37.ConditionalFormattingObjectList.Add(ConditionalFormattingObject54)
        GridViewDecimalColumn37.ConditionalFormattingObjectList.Add(ConditionalFormattingObject55)
        GridViewDecimalColumn37.ConditionalFormattingObjectList.Add(ConditionalFormattingObject56)
        GridViewDecimalColumn37.ConditionalFormattingObjectList.Add(ConditionalFormattingObject57)
        GridViewDecimalColumn37.DataType = GetType(Double)
        GridViewDecimalColumn37.FieldName = "T"
        GridViewDecimalColumn37.FormatString = "{0:0.0}"
        GridViewDecimalColumn37.HeaderText = "Tot"
        GridViewDecimalColumn37.IsAutoGenerated = True
        GridViewDecimalColumn37.Name = "T"
        GridViewDecimalColumn37.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn37.Width = 45
        GridViewDecimalColumn38.AllowGroup = False
        GridViewDecimalColumn38.AllowResize = False
        GridViewDecimalColumn38.AllowSort = False
        ConditionalFormattingObject58.CellBackColor = System.Drawing.Color.DarkSlateGray
        ConditionalFormattingObject58.CellForeColor = System.Drawing.Color.White
        ConditionalFormattingObject58.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject58.Name = "NewCondition"
        ConditionalFormattingObject58.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject58.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject58.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject58.TValue1 = "a"
        GridViewDecimalColumn38.ConditionalFormattingObjectList.Add(ConditionalFormattingObject58)
        GridViewDecimalColumn38.DataType = GetType(Double)
        GridViewDecimalColumn38.FieldName = "PO"
        GridViewDecimalColumn38.HeaderText = "PO"
        GridViewDecimalColumn38.IsAutoGenerated = True
        GridViewDecimalColumn38.IsVisible = False
        GridViewDecimalColumn38.Name = "PO"
        GridViewDecimalColumn38.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn38.Width = 40
        GridViewTextBoxColumn25.DataType = GetType(Integer)
        GridViewTextBoxColumn25.FieldName = "R2"
        GridViewTextBoxColumn25.HeaderText = "R2"
        GridViewTextBoxColumn25.IsVisible = False
        GridViewTextBoxColumn25.Name = "R2"
        GridViewTextBoxColumn26.FieldName = "spalva"
        GridViewTextBoxColumn26.HeaderText = "spalva"
        GridViewTextBoxColumn26.IsVisible = False
        GridViewTextBoxColumn26.Name = "spalva"
        Me.RadGridView6.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn20, GridViewTextBoxColumn21, GridViewImageColumn2, GridViewTextBoxColumn22, GridViewDecimalColumn28, GridViewDecimalColumn29, GridViewTextBoxColumn23, GridViewTextBoxColumn24, GridViewDecimalColumn30, GridViewDecimalColumn31, GridViewDecimalColumn32, GridViewDecimalColumn33, GridViewDecimalColumn34, GridViewDecimalColumn35, GridViewDecimalColumn36, GridViewDecimalColumn37, GridViewDecimalColumn38, GridViewTextBoxColumn25, GridViewTextBoxColumn26})
        Me.RadGridView6.MasterTemplate.DataSource = Me.Statsh2h2BindingSource
        Me.RadGridView6.MasterTemplate.EnableGrouping = False
        Me.RadGridView6.MasterTemplate.EnableSorting = False
        Me.RadGridView6.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView6.Name = "RadGridView6"
        Me.RadGridView6.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView6.ReadOnly = True
        Me.RadGridView6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView6.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView6.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView6.RootElement.StretchHorizontally = False
        Me.RadGridView6.RootElement.StretchVertically = False
        Me.RadGridView6.ShowGroupPanel = False
        Me.RadGridView6.Size = New System.Drawing.Size(456, 20)
        Me.RadGridView6.TabIndex = 22
        Me.RadGridView6.Text = "RadGridView1"
        Me.RadGridView6.ThemeName = "Office2007Silver"
        '
        'RadTotal
        '
        Me.RadTotal.DefaultItemsCountInDropDown = 20
        Me.RadTotal.DropDownHeight = 300
        Me.RadTotal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem1.Text = "0"
        RadListDataItem1.TextWrap = True
        RadListDataItem7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem7.Text = "0.5"
        RadListDataItem7.TextWrap = True
        RadListDataItem8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem8.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        RadListDataItem8.Text = "1"
        RadListDataItem8.TextWrap = True
        RadListDataItem9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem9.Text = "1.5"
        RadListDataItem9.TextWrap = True
        RadListDataItem10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem10.Text = "2"
        RadListDataItem10.TextWrap = True
        RadListDataItem11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem11.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        RadListDataItem11.Selected = True
        RadListDataItem11.Text = "2.5"
        RadListDataItem11.TextWrap = True
        RadListDataItem12.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem12.Text = "3"
        RadListDataItem12.TextWrap = True
        RadListDataItem13.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem13.Text = "3.5"
        RadListDataItem13.TextWrap = True
        RadListDataItem14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem14.Text = "4"
        RadListDataItem14.TextWrap = True
        RadListDataItem16.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        RadListDataItem16.Text = "4.5"
        RadListDataItem16.TextWrap = True
        Me.RadTotal.Items.Add(RadListDataItem1)
        Me.RadTotal.Items.Add(RadListDataItem7)
        Me.RadTotal.Items.Add(RadListDataItem8)
        Me.RadTotal.Items.Add(RadListDataItem9)
        Me.RadTotal.Items.Add(RadListDataItem10)
        Me.RadTotal.Items.Add(RadListDataItem11)
        Me.RadTotal.Items.Add(RadListDataItem12)
        Me.RadTotal.Items.Add(RadListDataItem13)
        Me.RadTotal.Items.Add(RadListDataItem14)
        Me.RadTotal.Items.Add(RadListDataItem16)
        Me.RadTotal.Location = New System.Drawing.Point(545, 103)
        Me.RadTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.RadTotal.MaxDropDownItems = 15
        Me.RadTotal.Name = "RadTotal"
        Me.RadTotal.ShowImageInEditorArea = True
        Me.RadTotal.Size = New System.Drawing.Size(54, 23)
        Me.RadTotal.TabIndex = 23
        Me.RadTotal.Text = "2.5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(484, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 19)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Total:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.A2)
        Me.Panel1.Controls.Add(Me.A1)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.GG2)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.HH2)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.GGTextBox)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.HHTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.RadTotal)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1092, 129)
        Me.Panel1.TabIndex = 25
        '
        'A2
        '
        Me.A2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2h2BindingSource, "GG", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.A2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.A2.Location = New System.Drawing.Point(938, 83)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(64, 24)
        Me.A2.TabIndex = 32
        Me.A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A1
        '
        Me.A1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2hBindingSource, "GG", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.A1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.A1.Location = New System.Drawing.Point(74, 83)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(64, 24)
        Me.A1.TabIndex = 31
        Me.A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GG2
        '
        Me.GG2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GG2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2h2BindingSource, "GG", True))
        Me.GG2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.GG2.Location = New System.Drawing.Point(938, 55)
        Me.GG2.Name = "GG2"
        Me.GG2.Size = New System.Drawing.Size(64, 27)
        Me.GG2.TabIndex = 30
        Me.GG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HH2
        '
        Me.HH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HH2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2h2BindingSource, "HH", True))
        Me.HH2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.HH2.Location = New System.Drawing.Point(627, 55)
        Me.HH2.Name = "HH2"
        Me.HH2.Size = New System.Drawing.Size(64, 27)
        Me.HH2.TabIndex = 28
        Me.HH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GGTextBox
        '
        Me.GGTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2hBindingSource, "GG", True))
        Me.GGTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.GGTextBox.Location = New System.Drawing.Point(396, 55)
        Me.GGTextBox.Name = "GGTextBox"
        Me.GGTextBox.Size = New System.Drawing.Size(64, 27)
        Me.GGTextBox.TabIndex = 26
        Me.GGTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HHTextBox
        '
        Me.HHTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Statsh2hBindingSource, "HH", True))
        Me.HHTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.HHTextBox.Location = New System.Drawing.Point(74, 55)
        Me.HHTextBox.Name = "HHTextBox"
        Me.HHTextBox.Size = New System.Drawing.Size(64, 27)
        Me.HHTextBox.TabIndex = 25
        Me.HHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.RadButton2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 540)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1092, 39)
        Me.Panel2.TabIndex = 26
        '
        'RadButton2
        '
        Me.RadButton2.Image = My.Resources.Resources.close
        Me.RadButton2.Location = New System.Drawing.Point(988, 4)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(101, 32)
        Me.RadButton2.TabIndex = 20
        Me.RadButton2.Text = "Close"
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.Controls.Add(Me.RadGridView1)
        Me.Panel3.Controls.Add(Me.RadGridView4)
        Me.Panel3.Controls.Add(Me.RadGridView2)
        Me.Panel3.Controls.Add(Me.RadGridView3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 163)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1092, 26)
        Me.Panel3.TabIndex = 27
        '
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.RadGridView5)
        Me.Panel4.Controls.Add(Me.RadGridView6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1092, 34)
        Me.Panel4.TabIndex = 25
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
        'Vs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 579)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Vs"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vs"
        Me.TopMost = True
        CType(Me.RadGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guestall2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homeall2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top82BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statsh2hBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statsh2h2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
