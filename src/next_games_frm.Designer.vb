<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class next_games_frm
    Inherits Telerik.WinControls.UI.RadForm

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject8 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim ConditionalFormattingObject9 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject10 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewImageColumn3 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject1 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject2 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject3 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject4 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GroupDescriptor2 As Telerik.WinControls.Data.GroupDescriptor = New Telerik.WinControls.Data.GroupDescriptor()
        Dim SortDescriptor7 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Dim SortDescriptor8 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Dim GroupDescriptor1 As Telerik.WinControls.Data.GroupDescriptor = New Telerik.WinControls.Data.GroupDescriptor()
        Dim SortDescriptor9 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Dim SortDescriptor10 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(next_games_frm))
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.NextgamesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.NextgamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Next_gamesTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.next_gamesTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.RadCalendar1 = New Telerik.WinControls.UI.RadCalendar()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.Next_2_hoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Next_2_hoursTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.next_2_hoursTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.RadButton4 = New Telerik.WinControls.UI.RadButton()
        Me.Next_games_TableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.next_games_TableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadButton5 = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NextgamesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NextgamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadCalendar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Next_2_hoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoScroll = True
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.EnableHotTracking = False
        Me.RadGridView1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(275, 20)
        '
        '
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AllowColumnResize = False
        Me.RadGridView1.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView1.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView1.MasterTemplate.AllowEditRow = False
        Me.RadGridView1.MasterTemplate.AllowRowResize = False
        Me.RadGridView1.MasterTemplate.AutoExpandGroups = True
        GridViewTextBoxColumn4.FieldName = "idis"
        GridViewTextBoxColumn4.HeaderText = "Nr"
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.Name = "idis"
        GridViewTextBoxColumn7.FieldName = "country"
        GridViewTextBoxColumn7.HeaderText = "Country"
        GridViewTextBoxColumn7.IsAutoGenerated = True
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.Name = "country"
        GridViewTextBoxColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn7.Width = 80
        ConditionalFormattingObject8.CellBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject8.CellForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject8.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject8.Name = "NewCondition"
        ConditionalFormattingObject8.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject8.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject8.TValue1 = "a"
        GridViewTextBoxColumn9.ConditionalFormattingObjectList.Add(ConditionalFormattingObject8)
        GridViewTextBoxColumn9.DataType = GetType(Date)
        GridViewTextBoxColumn9.FieldName = "dat"
        GridViewTextBoxColumn9.FormatString = "{0:yyyy.MM.dd}"
        GridViewTextBoxColumn9.HeaderText = "Date"
        GridViewTextBoxColumn9.Name = "column1"
        GridViewTextBoxColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn9.Width = 65
        ConditionalFormattingObject9.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject9.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject9.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject9.Name = "NewCondition"
        ConditionalFormattingObject9.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject9.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject9.TValue1 = "a"
        GridViewDateTimeColumn1.ConditionalFormattingObjectList.Add(ConditionalFormattingObject9)
        GridViewDateTimeColumn1.FieldName = "dat"
        GridViewDateTimeColumn1.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        GridViewDateTimeColumn1.FormatString = "{0:yyyy.MM.dd}"
        GridViewDateTimeColumn1.HeaderText = "Date"
        GridViewDateTimeColumn1.IsAutoGenerated = True
        GridViewDateTimeColumn1.Name = "dat"
        GridViewDateTimeColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn1.Width = 65
        ConditionalFormattingObject10.CellBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject10.CellForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject10.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject10.Name = "122"
        ConditionalFormattingObject10.RowBackColor = System.Drawing.Color.White
        ConditionalFormattingObject10.RowForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject10.RowTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ConditionalFormattingObject10.TValue1 = "a"
        GridViewTextBoxColumn12.ConditionalFormattingObjectList.Add(ConditionalFormattingObject10)
        GridViewTextBoxColumn12.DataType = GetType(Date)
        GridViewTextBoxColumn12.FieldName = "tim"
        GridViewTextBoxColumn12.FormatString = "{0:HH:mm}"
        GridViewTextBoxColumn12.HeaderText = "Time"
        GridViewTextBoxColumn12.Name = "tima"
        GridViewTextBoxColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn2.FieldName = "tim"
        GridViewDateTimeColumn2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        GridViewDateTimeColumn2.FormatString = "{0:HH:mm}"
        GridViewDateTimeColumn2.HeaderText = "Time"
        GridViewDateTimeColumn2.IsAutoGenerated = True
        GridViewDateTimeColumn2.Name = "tim"
        GridViewDateTimeColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn2.Width = 40
        GridViewImageColumn3.DataType = GetType(Byte())
        GridViewImageColumn3.FieldName = "pixx"
        GridViewImageColumn3.Name = "pixx"
        GridViewImageColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewImageColumn3.Width = 30
        ConditionalFormattingObject1.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject1.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject1.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject1.Name = "NewCondition"
        ConditionalFormattingObject1.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject1.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject1.TValue1 = "a"
        GridViewTextBoxColumn1.ConditionalFormattingObjectList.Add(ConditionalFormattingObject1)
        GridViewTextBoxColumn1.DataType = GetType(Double)
        GridViewTextBoxColumn1.FieldName = "t1"
        GridViewTextBoxColumn1.HeaderText = "Avg"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "t1"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 40
        ConditionalFormattingObject2.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject2.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject2.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject2.Name = "NewCondition"
        ConditionalFormattingObject2.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.TValue1 = "a"
        GridViewTextBoxColumn2.ConditionalFormattingObjectList.Add(ConditionalFormattingObject2)
        GridViewTextBoxColumn2.FieldName = "kom1"
        GridViewTextBoxColumn2.HeaderText = "Home"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "kom1"
        GridViewTextBoxColumn2.Width = 120
        ConditionalFormattingObject3.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject3.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject3.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject3.Name = "NewCondition"
        ConditionalFormattingObject3.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject3.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject3.TValue1 = "a"
        GridViewTextBoxColumn3.ConditionalFormattingObjectList.Add(ConditionalFormattingObject3)
        GridViewTextBoxColumn3.FieldName = "kom2"
        GridViewTextBoxColumn3.HeaderText = "Away"
        GridViewTextBoxColumn3.IsAutoGenerated = True
        GridViewTextBoxColumn3.Name = "kom2"
        GridViewTextBoxColumn3.Width = 120
        ConditionalFormattingObject4.CellBackColor = System.Drawing.Color.White
        ConditionalFormattingObject4.CellForeColor = System.Drawing.Color.Black
        ConditionalFormattingObject4.ConditionType = Telerik.WinControls.UI.ConditionTypes.NotEqual
        ConditionalFormattingObject4.Name = "NewCondition"
        ConditionalFormattingObject4.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject4.RowForeColor = System.Drawing.Color.Empty
        ConditionalFormattingObject4.TValue1 = "a"
        GridViewTextBoxColumn5.ConditionalFormattingObjectList.Add(ConditionalFormattingObject4)
        GridViewTextBoxColumn5.DataType = GetType(Double)
        GridViewTextBoxColumn5.FieldName = "t2"
        GridViewTextBoxColumn5.HeaderText = "Avg"
        GridViewTextBoxColumn5.IsVisible = False
        GridViewTextBoxColumn5.Name = "t2"
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.Width = 40
        GridViewDecimalColumn1.DataType = GetType(Double)
        GridViewDecimalColumn1.FieldName = "koef1"
        GridViewDecimalColumn1.HeaderText = "1"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.Name = "koef1"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.DataType = GetType(Double)
        GridViewDecimalColumn2.FieldName = "koefx"
        GridViewDecimalColumn2.HeaderText = "X"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.Name = "koefx"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.DataType = GetType(Double)
        GridViewDecimalColumn3.FieldName = "koef2"
        GridViewDecimalColumn3.HeaderText = "2"
        GridViewDecimalColumn3.IsAutoGenerated = True
        GridViewDecimalColumn3.Name = "koef2"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn6.FieldName = "league"
        GridViewTextBoxColumn6.HeaderText = "league"
        GridViewTextBoxColumn6.IsAutoGenerated = True
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.Name = "league"
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn4, GridViewTextBoxColumn7, GridViewTextBoxColumn9, GridViewDateTimeColumn1, GridViewTextBoxColumn12, GridViewDateTimeColumn2, GridViewImageColumn3, GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn5, GridViewDecimalColumn1, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewTextBoxColumn6})
        Me.RadGridView1.MasterTemplate.DataSource = Me.NextgamesBindingSource1
        GroupDescriptor2.Format = ""
        SortDescriptor7.PropertyName = "dat"
        SortDescriptor8.PropertyName = "Tim"
        GroupDescriptor2.GroupNames.AddRange(New Telerik.WinControls.Data.SortDescriptor() {SortDescriptor7, SortDescriptor8})
        GroupDescriptor1.Format = " {1}"
        SortDescriptor9.PropertyName = "country"
        SortDescriptor10.PropertyName = "league"
        GroupDescriptor1.GroupNames.AddRange(New Telerik.WinControls.Data.SortDescriptor() {SortDescriptor9, SortDescriptor10})
        Me.RadGridView1.MasterTemplate.GroupDescriptors.AddRange(New Telerik.WinControls.Data.GroupDescriptor() {GroupDescriptor2, GroupDescriptor1})
        Me.RadGridView1.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadGridView1.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.RadGridView1.RootElement.FitToSizeMode = Telerik.WinControls.RadFitToSizeMode.FitToParentBounds
        Me.RadGridView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(589, 621)
        Me.RadGridView1.TabIndex = 0
        Me.RadGridView1.Text = "RadGridView1"
        '
        'NextgamesBindingSource1
        '
        Me.NextgamesBindingSource1.DataMember = "next_games_"
        Me.NextgamesBindingSource1.DataSource = Me.DbaseDataSet
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NextgamesBindingSource
        '
        Me.NextgamesBindingSource.DataMember = "next_games"
        Me.NextgamesBindingSource.DataSource = Me.DbaseDataSet
        '
        'Next_gamesTableAdapter
        '
        Me.Next_gamesTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 395)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 41)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Add..."
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.NextgamesBindingSource1
        Me.ComboBox1.DisplayMember = "kom1"
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(22, 274)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.ValueMember = "kom1"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.NextgamesBindingSource1
        Me.ComboBox2.DisplayMember = "kom2"
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(22, 301)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.ValueMember = "kom2"
        '
        'RadCalendar1
        '
        Me.RadCalendar1.CellAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadCalendar1.Culture = New System.Globalization.CultureInfo("lt-LT")
        Me.RadCalendar1.FastNavigationNextImage = CType(resources.GetObject("RadCalendar1.FastNavigationNextImage"), System.Drawing.Image)
        Me.RadCalendar1.FastNavigationPrevImage = CType(resources.GetObject("RadCalendar1.FastNavigationPrevImage"), System.Drawing.Image)
        Me.RadCalendar1.HeaderHeight = 17
        Me.RadCalendar1.HeaderWidth = 17
        Me.RadCalendar1.Location = New System.Drawing.Point(12, 20)
        Me.RadCalendar1.Name = "RadCalendar1"
        Me.RadCalendar1.NavigationNextImage = CType(resources.GetObject("RadCalendar1.NavigationNextImage"), System.Drawing.Image)
        Me.RadCalendar1.NavigationPrevImage = CType(resources.GetObject("RadCalendar1.NavigationPrevImage"), System.Drawing.Image)
        Me.RadCalendar1.RangeMaxDate = New Date(2099, 12, 30, 0, 0, 0, 0)
        Me.RadCalendar1.SelectedDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RadCalendar1.SelectedDates.AddRange(New Date() {New Date(1900, 1, 1, 0, 0, 0, 0)})
        Me.RadCalendar1.Size = New System.Drawing.Size(257, 228)
        Me.RadCalendar1.TabIndex = 4
        Me.RadCalendar1.Text = "RadCalendar1"
        Me.RadCalendar1.TitleAlign = System.Windows.Forms.VisualStyles.ContentAlignment.Center
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(12, 18)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(231, 24)
        Me.RadButton1.TabIndex = 5
        Me.RadButton1.Text = "Show matches by selected Date"
        '
        'RadButton2
        '
        Me.RadButton2.Location = New System.Drawing.Point(12, 48)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(231, 24)
        Me.RadButton2.TabIndex = 6
        Me.RadButton2.Text = "Show matches next 4 hours"
        Me.RadButton2.Visible = False
        '
        'Next_2_hoursBindingSource
        '
        Me.Next_2_hoursBindingSource.DataMember = "next_2_hours"
        Me.Next_2_hoursBindingSource.DataSource = Me.DbaseDataSet
        '
        'Next_2_hoursTableAdapter
        '
        Me.Next_2_hoursTableAdapter.ClearBeforeFill = True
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
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.NextgamesBindingSource1
        Me.ComboBox3.DisplayMember = "league"
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(22, 328)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 7
        Me.ComboBox3.ValueMember = "league"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.NextgamesBindingSource1
        Me.ComboBox4.DisplayMember = "country"
        Me.ComboBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(22, 355)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 8
        Me.ComboBox4.ValueMember = "country"
        '
        'RadButton3
        '
        Me.RadButton3.Location = New System.Drawing.Point(12, 78)
        Me.RadButton3.Name = "RadButton3"
        Me.RadButton3.Size = New System.Drawing.Size(231, 24)
        Me.RadButton3.TabIndex = 7
        Me.RadButton3.Text = "Next league games"
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.RadButton1)
        Me.RadPanel1.Controls.Add(Me.RadButton3)
        Me.RadPanel1.Controls.Add(Me.RadButton2)
        Me.RadPanel1.Location = New System.Drawing.Point(12, 254)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(257, 122)
        Me.RadPanel1.TabIndex = 9
        '
        'RadButton4
        '
        Me.RadButton4.Image = My.Resources.Resources.close
        Me.RadButton4.Location = New System.Drawing.Point(763, 651)
        Me.RadButton4.Name = "RadButton4"
        Me.RadButton4.Size = New System.Drawing.Size(101, 32)
        Me.RadButton4.TabIndex = 3
        Me.RadButton4.Text = "Close"
        '
        'Next_games_TableAdapter
        '
        Me.Next_games_TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "* Double click to add to statistic form"
        '
        'RadButton5
        '
        Me.RadButton5.Location = New System.Drawing.Point(24, 455)
        Me.RadButton5.Name = "RadButton5"
        Me.RadButton5.Size = New System.Drawing.Size(231, 24)
        Me.RadButton5.TabIndex = 6
        Me.RadButton5.Text = "Show matches by selected Date"
        Me.RadButton5.Visible = False
        '
        'next_games_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(878, 691)
        Me.Controls.Add(Me.RadButton5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadButton4)
        Me.Controls.Add(Me.RadCalendar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "next_games_frm"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Next matches"
        Me.TopMost = True
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NextgamesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NextgamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadCalendar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Next_2_hoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents NextgamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Next_gamesTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.next_gamesTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents RadCalendar1 As Telerik.WinControls.UI.RadCalendar
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Next_2_hoursBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Next_2_hoursTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.next_2_hoursTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadButton4 As Telerik.WinControls.UI.RadButton
    Friend WithEvents NextgamesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Next_games_TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.next_games_TableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadButton5 As Telerik.WinControls.UI.RadButton
End Class
