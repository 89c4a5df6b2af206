<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Streak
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
        Dim GridViewDataColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDataColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition14 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition15 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition7 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition13 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn14 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition8 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition16 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn15 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition1 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition17 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn8 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition2 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition3 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition4 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition9 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition10 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition11 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn16 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition18 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition19 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn9 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition20 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition21 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn17 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition22 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition23 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn18 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition6 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition12 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDataColumn7 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim NewCondition24 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim NewCondition25 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim SortDescriptor1 As Telerik.WinControls.Data.SortDescriptor = New Telerik.WinControls.Data.SortDescriptor()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Streak))
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.ZtreakssBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZtreakssTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.ztreakssTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.RadRadioButton3 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton2 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton1 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadReminder1 = New Telerik.WinControls.UI.RadReminder(Me.components)
        Me.RadReminder2 = New Telerik.WinControls.UI.RadReminder(Me.components)
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZtreakssBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZtreakssBindingSource
        '
        Me.ZtreakssBindingSource.DataMember = "ztreakss"
        Me.ZtreakssBindingSource.DataSource = Me.DbaseDataSet
        '
        'ZtreakssTableAdapter
        '
        Me.ZtreakssTableAdapter.ClearBeforeFill = True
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
        'RadGridView1
        '
        Me.RadGridView1.AutoSize = True
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(8, 73)
        '
        '
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AllowColumnResize = False
        Me.RadGridView1.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView1.MasterTemplate.AllowRowResize = False
        GridViewDataColumn2.FieldName = "Team"
        GridViewDataColumn2.HeaderText = "Team"
        GridViewDataColumn2.IsAutoGenerated = True
        GridViewDataColumn2.Name = "Team"
        GridViewDataColumn2.Width = 140
        NewCondition14.CellBackColor = System.Drawing.Color.White
        NewCondition14.CellForeColor = System.Drawing.Color.White
        NewCondition14.Name = "NewCondition"
        NewCondition14.RowBackColor = System.Drawing.Color.Empty
        NewCondition14.RowForeColor = System.Drawing.Color.Empty
        NewCondition14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        NewCondition14.TValue1 = "0"
        NewCondition15.CellBackColor = System.Drawing.Color.LimeGreen
        NewCondition15.CellForeColor = System.Drawing.Color.Black
        NewCondition15.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition15.Name = "3"
        NewCondition15.RowBackColor = System.Drawing.Color.Empty
        NewCondition15.RowForeColor = System.Drawing.Color.Empty
        NewCondition15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        NewCondition15.TValue1 = "3"
        GridViewDataColumn12.ConditionalFormattingObjectList.Add(NewCondition14)
        GridViewDataColumn12.ConditionalFormattingObjectList.Add(NewCondition15)
        GridViewDataColumn12.DataType = GetType(Single)
        GridViewDataColumn12.FieldName = "Wins"
        GridViewDataColumn12.HeaderText = "Wins"
        GridViewDataColumn12.IsAutoGenerated = True
        GridViewDataColumn12.Name = "Wins"
        GridViewDataColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn12.Width = 70
        NewCondition7.CellBackColor = System.Drawing.Color.White
        NewCondition7.CellForeColor = System.Drawing.Color.White
        NewCondition7.Name = "NewCondition"
        NewCondition7.RowBackColor = System.Drawing.Color.Empty
        NewCondition7.RowForeColor = System.Drawing.Color.Empty
        NewCondition7.TValue1 = "0"
        NewCondition13.CellBackColor = System.Drawing.Color.Yellow
        NewCondition13.CellForeColor = System.Drawing.Color.Black
        NewCondition13.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition13.Name = "3"
        NewCondition13.RowBackColor = System.Drawing.Color.Empty
        NewCondition13.RowForeColor = System.Drawing.Color.Empty
        NewCondition13.TValue1 = "3"
        GridViewDataColumn13.ConditionalFormattingObjectList.Add(NewCondition7)
        GridViewDataColumn13.ConditionalFormattingObjectList.Add(NewCondition13)
        GridViewDataColumn13.DataType = GetType(Single)
        GridViewDataColumn13.FieldName = "Draws"
        GridViewDataColumn13.HeaderText = "Draws"
        GridViewDataColumn13.IsAutoGenerated = True
        GridViewDataColumn13.Name = "Draws"
        GridViewDataColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn13.Width = 70
        NewCondition8.CellBackColor = System.Drawing.Color.White
        NewCondition8.CellForeColor = System.Drawing.Color.White
        NewCondition8.Name = "NewCondition"
        NewCondition8.RowBackColor = System.Drawing.Color.Empty
        NewCondition8.RowForeColor = System.Drawing.Color.Empty
        NewCondition8.TValue1 = "0"
        NewCondition16.CellBackColor = System.Drawing.Color.Coral
        NewCondition16.CellForeColor = System.Drawing.Color.Black
        NewCondition16.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition16.Name = "3"
        NewCondition16.RowBackColor = System.Drawing.Color.Empty
        NewCondition16.RowForeColor = System.Drawing.Color.Empty
        NewCondition16.TValue1 = "3"
        GridViewDataColumn14.ConditionalFormattingObjectList.Add(NewCondition8)
        GridViewDataColumn14.ConditionalFormattingObjectList.Add(NewCondition16)
        GridViewDataColumn14.DataType = GetType(Single)
        GridViewDataColumn14.FieldName = "Losses"
        GridViewDataColumn14.HeaderText = "Losses"
        GridViewDataColumn14.IsAutoGenerated = True
        GridViewDataColumn14.Name = "Losses"
        GridViewDataColumn14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn14.Width = 70
        NewCondition1.CellBackColor = System.Drawing.Color.White
        NewCondition1.CellForeColor = System.Drawing.Color.White
        NewCondition1.Name = "NewCondition"
        NewCondition1.RowBackColor = System.Drawing.Color.Empty
        NewCondition1.RowForeColor = System.Drawing.Color.Empty
        NewCondition1.TValue1 = "0"
        NewCondition17.CellBackColor = System.Drawing.Color.Coral
        NewCondition17.CellForeColor = System.Drawing.Color.Black
        NewCondition17.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition17.Name = "3"
        NewCondition17.RowBackColor = System.Drawing.Color.Empty
        NewCondition17.RowForeColor = System.Drawing.Color.Empty
        NewCondition17.TValue1 = "3"
        GridViewDataColumn15.ConditionalFormattingObjectList.Add(NewCondition1)
        GridViewDataColumn15.ConditionalFormattingObjectList.Add(NewCondition17)
        GridViewDataColumn15.DataType = GetType(Single)
        GridViewDataColumn15.FieldName = "No Wins"
        GridViewDataColumn15.HeaderText = "No Wins"
        GridViewDataColumn15.IsAutoGenerated = True
        GridViewDataColumn15.Name = "No Wins"
        GridViewDataColumn15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn15.Width = 70
        NewCondition2.CellBackColor = System.Drawing.Color.White
        NewCondition2.CellForeColor = System.Drawing.Color.White
        NewCondition2.Name = "NewCondition"
        NewCondition2.RowBackColor = System.Drawing.Color.Empty
        NewCondition2.RowForeColor = System.Drawing.Color.Empty
        NewCondition2.TValue1 = "0"
        NewCondition3.CellBackColor = System.Drawing.Color.Yellow
        NewCondition3.CellForeColor = System.Drawing.Color.Black
        NewCondition3.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition3.Name = "3"
        NewCondition3.RowBackColor = System.Drawing.Color.Empty
        NewCondition3.RowForeColor = System.Drawing.Color.Empty
        NewCondition3.TValue1 = "3"
        GridViewDataColumn8.ConditionalFormattingObjectList.Add(NewCondition2)
        GridViewDataColumn8.ConditionalFormattingObjectList.Add(NewCondition3)
        GridViewDataColumn8.DataType = GetType(Single)
        GridViewDataColumn8.FieldName = "No Draws"
        GridViewDataColumn8.HeaderText = "No Draws"
        GridViewDataColumn8.IsAutoGenerated = True
        GridViewDataColumn8.Name = "No Draws"
        GridViewDataColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn8.Width = 70
        NewCondition4.CellBackColor = System.Drawing.Color.White
        NewCondition4.CellForeColor = System.Drawing.Color.White
        NewCondition4.Name = "NewCondition"
        NewCondition4.RowBackColor = System.Drawing.Color.Empty
        NewCondition4.RowForeColor = System.Drawing.Color.Empty
        NewCondition4.TValue1 = "0"
        NewCondition9.CellBackColor = System.Drawing.Color.PaleGreen
        NewCondition9.CellForeColor = System.Drawing.Color.Black
        NewCondition9.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition9.Name = "3"
        NewCondition9.RowBackColor = System.Drawing.Color.Empty
        NewCondition9.RowForeColor = System.Drawing.Color.Empty
        NewCondition9.TValue1 = "3"
        GridViewDataColumn5.ConditionalFormattingObjectList.Add(NewCondition4)
        GridViewDataColumn5.ConditionalFormattingObjectList.Add(NewCondition9)
        GridViewDataColumn5.DataType = GetType(Single)
        GridViewDataColumn5.FieldName = "No Losses"
        GridViewDataColumn5.HeaderText = "No Losses"
        GridViewDataColumn5.IsAutoGenerated = True
        GridViewDataColumn5.Name = "No Losses"
        GridViewDataColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn5.Width = 70
        NewCondition10.CellBackColor = System.Drawing.Color.White
        NewCondition10.CellForeColor = System.Drawing.Color.White
        NewCondition10.Name = "NewCondition"
        NewCondition10.RowBackColor = System.Drawing.Color.Empty
        NewCondition10.RowForeColor = System.Drawing.Color.Empty
        NewCondition10.TValue1 = "0"
        NewCondition11.CellBackColor = System.Drawing.Color.PaleGreen
        NewCondition11.CellForeColor = System.Drawing.Color.Black
        NewCondition11.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition11.Name = "NewCondition"
        NewCondition11.RowBackColor = System.Drawing.Color.Empty
        NewCondition11.RowForeColor = System.Drawing.Color.Empty
        NewCondition11.TValue1 = "3"
        GridViewDataColumn6.ConditionalFormattingObjectList.Add(NewCondition10)
        GridViewDataColumn6.ConditionalFormattingObjectList.Add(NewCondition11)
        GridViewDataColumn6.DataType = GetType(Single)
        GridViewDataColumn6.FieldName = "Over"
        GridViewDataColumn6.HeaderText = "Over"
        GridViewDataColumn6.IsAutoGenerated = True
        GridViewDataColumn6.Name = "Over"
        GridViewDataColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn6.Width = 70
        NewCondition18.CellBackColor = System.Drawing.Color.White
        NewCondition18.CellForeColor = System.Drawing.Color.White
        NewCondition18.Name = "NewCondition"
        NewCondition18.RowBackColor = System.Drawing.Color.Empty
        NewCondition18.RowForeColor = System.Drawing.Color.Empty
        NewCondition18.TValue1 = "0"
        NewCondition19.CellBackColor = System.Drawing.Color.Khaki
        NewCondition19.CellForeColor = System.Drawing.Color.Black
        NewCondition19.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition19.Name = "3"
        NewCondition19.RowBackColor = System.Drawing.Color.Empty
        NewCondition19.RowForeColor = System.Drawing.Color.Empty
        NewCondition19.TValue1 = "3"
        GridViewDataColumn16.ConditionalFormattingObjectList.Add(NewCondition18)
        GridViewDataColumn16.ConditionalFormattingObjectList.Add(NewCondition19)
        GridViewDataColumn16.DataType = GetType(Single)
        GridViewDataColumn16.FieldName = "Under"
        GridViewDataColumn16.HeaderText = "Under"
        GridViewDataColumn16.IsAutoGenerated = True
        GridViewDataColumn16.Name = "Under"
        GridViewDataColumn16.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn16.Width = 70
        NewCondition20.CellBackColor = System.Drawing.Color.White
        NewCondition20.CellForeColor = System.Drawing.Color.White
        NewCondition20.Name = "NewCondition"
        NewCondition20.RowBackColor = System.Drawing.Color.Empty
        NewCondition20.RowForeColor = System.Drawing.Color.Empty
        NewCondition20.TValue1 = "0"
        NewCondition21.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        NewCondition21.CellForeColor = System.Drawing.Color.White
        NewCondition21.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition21.Name = "3"
        NewCondition21.RowBackColor = System.Drawing.Color.Empty
        NewCondition21.RowForeColor = System.Drawing.Color.Empty
        NewCondition21.TValue1 = "3"
        GridViewDataColumn9.ConditionalFormattingObjectList.Add(NewCondition20)
        GridViewDataColumn9.ConditionalFormattingObjectList.Add(NewCondition21)
        GridViewDataColumn9.DataType = GetType(Single)
        GridViewDataColumn9.FieldName = "Scored"
        GridViewDataColumn9.HeaderText = "Scored"
        GridViewDataColumn9.IsAutoGenerated = True
        GridViewDataColumn9.Name = "Scored"
        GridViewDataColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn9.Width = 85
        NewCondition22.CellBackColor = System.Drawing.Color.White
        NewCondition22.CellForeColor = System.Drawing.Color.White
        NewCondition22.Name = "NewCondition"
        NewCondition22.RowBackColor = System.Drawing.Color.Empty
        NewCondition22.RowForeColor = System.Drawing.Color.Empty
        NewCondition22.TValue1 = "0"
        NewCondition23.CellBackColor = System.Drawing.Color.Red
        NewCondition23.CellForeColor = System.Drawing.Color.White
        NewCondition23.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition23.Name = "3"
        NewCondition23.RowBackColor = System.Drawing.Color.Empty
        NewCondition23.RowForeColor = System.Drawing.Color.Empty
        NewCondition23.TValue1 = "3"
        GridViewDataColumn17.ConditionalFormattingObjectList.Add(NewCondition22)
        GridViewDataColumn17.ConditionalFormattingObjectList.Add(NewCondition23)
        GridViewDataColumn17.DataType = GetType(Single)
        GridViewDataColumn17.FieldName = "No Scored"
        GridViewDataColumn17.HeaderText = "No Scored"
        GridViewDataColumn17.IsAutoGenerated = True
        GridViewDataColumn17.Name = "No Scored"
        GridViewDataColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn17.Width = 85
        NewCondition6.CellBackColor = System.Drawing.Color.White
        NewCondition6.CellForeColor = System.Drawing.Color.White
        NewCondition6.Name = "NewCondition"
        NewCondition6.RowBackColor = System.Drawing.Color.Empty
        NewCondition6.RowForeColor = System.Drawing.Color.Empty
        NewCondition6.TValue1 = "0"
        NewCondition12.CellBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        NewCondition12.CellForeColor = System.Drawing.Color.White
        NewCondition12.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition12.Name = "3"
        NewCondition12.RowBackColor = System.Drawing.Color.Empty
        NewCondition12.RowForeColor = System.Drawing.Color.Empty
        NewCondition12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        NewCondition12.TValue1 = "3"
        GridViewDataColumn18.ConditionalFormattingObjectList.Add(NewCondition6)
        GridViewDataColumn18.ConditionalFormattingObjectList.Add(NewCondition12)
        GridViewDataColumn18.DataType = GetType(Single)
        GridViewDataColumn18.FieldName = "Clean Sheet"
        GridViewDataColumn18.HeaderText = "Clean Sheet"
        GridViewDataColumn18.IsAutoGenerated = True
        GridViewDataColumn18.Name = "Clean Sheet"
        GridViewDataColumn18.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn18.Width = 85
        NewCondition24.CellBackColor = System.Drawing.Color.White
        NewCondition24.CellForeColor = System.Drawing.Color.White
        NewCondition24.Name = "NewCondition"
        NewCondition24.RowBackColor = System.Drawing.Color.Empty
        NewCondition24.RowForeColor = System.Drawing.Color.Empty
        NewCondition24.TValue1 = "0"
        NewCondition25.CellBackColor = System.Drawing.Color.Red
        NewCondition25.CellForeColor = System.Drawing.Color.White
        NewCondition25.ConditionType = Telerik.WinControls.UI.ConditionTypes.Greater
        NewCondition25.Name = "3"
        NewCondition25.RowBackColor = System.Drawing.Color.Empty
        NewCondition25.RowForeColor = System.Drawing.Color.Empty
        NewCondition25.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        NewCondition25.TValue1 = "3"
        GridViewDataColumn7.ConditionalFormattingObjectList.Add(NewCondition24)
        GridViewDataColumn7.ConditionalFormattingObjectList.Add(NewCondition25)
        GridViewDataColumn7.DataType = GetType(Single)
        GridViewDataColumn7.FieldName = "Missed Goal"
        GridViewDataColumn7.HeaderText = "Missed Goal"
        GridViewDataColumn7.IsAutoGenerated = True
        GridViewDataColumn7.Name = "Missed Goal"
        GridViewDataColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDataColumn7.Width = 85
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDataColumn2, GridViewDataColumn12, GridViewDataColumn13, GridViewDataColumn14, GridViewDataColumn15, GridViewDataColumn8, GridViewDataColumn5, GridViewDataColumn6, GridViewDataColumn16, GridViewDataColumn9, GridViewDataColumn17, GridViewDataColumn18, GridViewDataColumn7})
        Me.RadGridView1.MasterTemplate.DataSource = Me.ZtreakssBindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.MasterTemplate.SelectionMode = Telerik.WinControls.UI.GridViewSelectionMode.FullRowSelect
        Me.RadGridView1.MasterTemplate.ShowRowHeaderColumn = False
        SortDescriptor1.PropertyName = "Team"
        Me.RadGridView1.MasterTemplate.SortDescriptors.AddRange(New Telerik.WinControls.Data.SortDescriptor() {SortDescriptor1})
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RadGridView1.RootElement.StretchHorizontally = False
        Me.RadGridView1.RootElement.StretchVertically = False
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(1030, 20)
        Me.RadGridView1.TabIndex = 0
        Me.RadGridView1.Text = "RadGridView1"
        Me.RadGridView1.ThemeName = "Office2007Silver"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.Controls.Add(Me.RadButton1)
        Me.RadGroupBox1.Controls.Add(Me.RadRadioButton3)
        Me.RadGroupBox1.Controls.Add(Me.RadRadioButton2)
        Me.RadGroupBox1.Controls.Add(Me.RadRadioButton1)
        Me.RadGroupBox1.FooterImageIndex = -1
        Me.RadGroupBox1.FooterImageKey = ""
        Me.RadGroupBox1.HeaderImageIndex = -1
        Me.RadGroupBox1.HeaderImageKey = ""
        Me.RadGroupBox1.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox1.HeaderText = "Streaks & Sequences "
        Me.RadGroupBox1.Location = New System.Drawing.Point(8, 13)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox1.RootElement.Padding = New System.Windows.Forms.Padding(10, 20, 10, 10)
        Me.RadGroupBox1.Size = New System.Drawing.Size(514, 54)
        Me.RadGroupBox1.TabIndex = 1
        Me.RadGroupBox1.Text = "Streaks & Sequences "
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(371, 20)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(130, 24)
        Me.RadButton1.TabIndex = 3
        Me.RadButton1.Text = "H2H"
        '
        'RadRadioButton3
        '
        Me.RadRadioButton3.Location = New System.Drawing.Point(282, 24)
        Me.RadRadioButton3.Name = "RadRadioButton3"
        Me.RadRadioButton3.Size = New System.Drawing.Size(110, 18)
        Me.RadRadioButton3.TabIndex = 2
        Me.RadRadioButton3.Text = "Away"
        '
        'RadRadioButton2
        '
        Me.RadRadioButton2.Location = New System.Drawing.Point(156, 24)
        Me.RadRadioButton2.Name = "RadRadioButton2"
        Me.RadRadioButton2.Size = New System.Drawing.Size(110, 18)
        Me.RadRadioButton2.TabIndex = 1
        Me.RadRadioButton2.Text = "Home"
        '
        'RadRadioButton1
        '
        Me.RadRadioButton1.Location = New System.Drawing.Point(14, 24)
        Me.RadRadioButton1.Name = "RadRadioButton1"
        Me.RadRadioButton1.Size = New System.Drawing.Size(110, 18)
        Me.RadRadioButton1.TabIndex = 0
        Me.RadRadioButton1.Text = "Home/Away"
        Me.RadRadioButton1.ToggleState = Telerik.WinControls.Enumerations.ToggleState.On
        '
        'RadReminder1
        '
        Me.RadReminder1.StartNotification = System.TimeSpan.Parse("00:15:00")
        Me.RadReminder1.ThemeName = Nothing
        Me.RadReminder1.TimeInterval = 60000
        '
        'RadReminder2
        '
        Me.RadReminder2.StartNotification = System.TimeSpan.Parse("00:15:00")
        Me.RadReminder2.ThemeName = Nothing
        Me.RadReminder2.TimeInterval = 60000
        '
        'RadButton2
        '
        Me.RadButton2.Image = My.Resources.Resources.close
        Me.RadButton2.Location = New System.Drawing.Point(938, 3)
        Me.RadButton2.Name = "RadButton2"
        Me.RadButton2.Size = New System.Drawing.Size(101, 32)
        Me.RadButton2.TabIndex = 2
        Me.RadButton2.Text = "Close"
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.Controls.Add(Me.RadButton2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 291)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1043, 38)
        Me.Panel2.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.RadGroupBox1)
        Me.Panel1.Controls.Add(Me.RadGridView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1043, 291)
        Me.Panel1.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(759, 33)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(677, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(595, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Streak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1043, 329)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Streak"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Streaks and Sequences "
        Me.TopMost = True
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZtreakssBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents ZtreakssBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZtreakssTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.ztreakssTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadRadioButton3 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton2 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton1 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadReminder1 As Telerik.WinControls.UI.RadReminder
    Friend WithEvents RadReminder2 As Telerik.WinControls.UI.RadReminder
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
