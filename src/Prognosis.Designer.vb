Imports Telerik.WinControls
Imports Telerik.WinControls.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prognosis
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn7 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prognosis))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.PrognosisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrognosisTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.prognosisTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.A1TextBox = New System.Windows.Forms.TextBox()
        Me.A2TextBox = New System.Windows.Forms.TextBox()
        Me.A3TextBox = New System.Windows.Forms.TextBox()
        Me.A4TextBox = New System.Windows.Forms.TextBox()
        Me.A5TextBox = New System.Windows.Forms.TextBox()
        Me.A6TextBox = New System.Windows.Forms.TextBox()
        Me.A7TextBox = New System.Windows.Forms.TextBox()
        Me.A8TextBox = New System.Windows.Forms.TextBox()
        Me.A9TextBox = New System.Windows.Forms.TextBox()
        Me.B1TextBox = New System.Windows.Forms.TextBox()
        Me.B2TextBox = New System.Windows.Forms.TextBox()
        Me.B3TextBox = New System.Windows.Forms.TextBox()
        Me.B4TextBox = New System.Windows.Forms.TextBox()
        Me.B5TextBox = New System.Windows.Forms.TextBox()
        Me.B6TextBox = New System.Windows.Forms.TextBox()
        Me.B7TextBox = New System.Windows.Forms.TextBox()
        Me.B8TextBox = New System.Windows.Forms.TextBox()
        Me.B9TextBox = New System.Windows.Forms.TextBox()
        Me.IV1 = New System.Windows.Forms.TextBox()
        Me.IV2 = New System.Windows.Forms.TextBox()
        Me.koefx = New System.Windows.Forms.TextBox()
        Me.koef1 = New System.Windows.Forms.TextBox()
        Me.koef2 = New System.Windows.Forms.TextBox()
        Me.komanda1 = New System.Windows.Forms.TextBox()
        Me.Komanda2 = New System.Windows.Forms.TextBox()
        Me.unit3 = New System.Windows.Forms.TextBox()
        Me.unit2 = New System.Windows.Forms.TextBox()
        Me.unit1 = New System.Windows.Forms.TextBox()
        Me.Prognosis_rezBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Prognosis_rezTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.prognosis_rezTableAdapter()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.QscoresubBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.A10TextBox = New System.Windows.Forms.TextBox()
        Me.B10TextBox = New System.Windows.Forms.TextBox()
        Me.A11TextBox = New System.Windows.Forms.TextBox()
        Me.B11TextBox = New System.Windows.Forms.TextBox()
        Me.RadProgressBar1 = New Telerik.WinControls.UI.RadProgressBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Next_prognosisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Next_prognosisTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.next_prognosisTableAdapter()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.Q_score_subTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.q_score_subTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrognosisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prognosis_rezBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QscoresubBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Next_prognosisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(214, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(179, 59)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrognosisBindingSource
        '
        Me.PrognosisBindingSource.DataMember = "prognosis"
        Me.PrognosisBindingSource.DataSource = Me.DbaseDataSet
        '
        'PrognosisTableAdapter
        '
        Me.PrognosisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CountrysTableAdapter = Nothing
        Me.TableAdapterManager.countryTableAdapter = Nothing
        Me.TableAdapterManager.filtr1TableAdapter = Nothing
        Me.TableAdapterManager.filtrTableAdapter = Nothing
        Me.TableAdapterManager.leaguesTableAdapter = Nothing
        Me.TableAdapterManager.matrixTableAdapter = Nothing
        Me.TableAdapterManager.next_gamesTableAdapter = Nothing
        Me.TableAdapterManager.next_prognosisTableAdapter = Nothing
        Me.TableAdapterManager.prognosis_rezTableAdapter = Nothing
        Me.TableAdapterManager.prognosisTableAdapter = Me.PrognosisTableAdapter
        Me.TableAdapterManager.rezTableAdapter = Nothing
        Me.TableAdapterManager.teamsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'A1TextBox
        '
        Me.A1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a1", True))
        Me.A1TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A1TextBox.Location = New System.Drawing.Point(15, 255)
        Me.A1TextBox.Name = "A1TextBox"
        Me.A1TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A1TextBox.TabIndex = 3
        '
        'A2TextBox
        '
        Me.A2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a2", True))
        Me.A2TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A2TextBox.Location = New System.Drawing.Point(15, 306)
        Me.A2TextBox.Name = "A2TextBox"
        Me.A2TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A2TextBox.TabIndex = 4
        '
        'A3TextBox
        '
        Me.A3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a3", True))
        Me.A3TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A3TextBox.Location = New System.Drawing.Point(15, 280)
        Me.A3TextBox.Name = "A3TextBox"
        Me.A3TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A3TextBox.TabIndex = 6
        '
        'A4TextBox
        '
        Me.A4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a4", True))
        Me.A4TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A4TextBox.Location = New System.Drawing.Point(15, 332)
        Me.A4TextBox.Name = "A4TextBox"
        Me.A4TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A4TextBox.TabIndex = 8
        '
        'A5TextBox
        '
        Me.A5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a5", True))
        Me.A5TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A5TextBox.Location = New System.Drawing.Point(16, 359)
        Me.A5TextBox.Name = "A5TextBox"
        Me.A5TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A5TextBox.TabIndex = 10
        '
        'A6TextBox
        '
        Me.A6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a6", True))
        Me.A6TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A6TextBox.Location = New System.Drawing.Point(16, 385)
        Me.A6TextBox.Name = "A6TextBox"
        Me.A6TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A6TextBox.TabIndex = 12
        '
        'A7TextBox
        '
        Me.A7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a7", True))
        Me.A7TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A7TextBox.Location = New System.Drawing.Point(15, 410)
        Me.A7TextBox.Name = "A7TextBox"
        Me.A7TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A7TextBox.TabIndex = 14
        '
        'A8TextBox
        '
        Me.A8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a8", True))
        Me.A8TextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.A8TextBox.Location = New System.Drawing.Point(15, 436)
        Me.A8TextBox.Name = "A8TextBox"
        Me.A8TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A8TextBox.TabIndex = 16
        '
        'A9TextBox
        '
        Me.A9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a9", True))
        Me.A9TextBox.ForeColor = System.Drawing.Color.White
        Me.A9TextBox.Location = New System.Drawing.Point(15, 462)
        Me.A9TextBox.Name = "A9TextBox"
        Me.A9TextBox.Size = New System.Drawing.Size(47, 13)
        Me.A9TextBox.TabIndex = 18
        '
        'B1TextBox
        '
        Me.B1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b1", True))
        Me.B1TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B1TextBox.Location = New System.Drawing.Point(536, 254)
        Me.B1TextBox.Name = "B1TextBox"
        Me.B1TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B1TextBox.TabIndex = 20
        '
        'B2TextBox
        '
        Me.B2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b2", True))
        Me.B2TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B2TextBox.Location = New System.Drawing.Point(536, 280)
        Me.B2TextBox.Name = "B2TextBox"
        Me.B2TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B2TextBox.TabIndex = 22
        '
        'B3TextBox
        '
        Me.B3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b3", True))
        Me.B3TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B3TextBox.Location = New System.Drawing.Point(536, 306)
        Me.B3TextBox.Name = "B3TextBox"
        Me.B3TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B3TextBox.TabIndex = 24
        '
        'B4TextBox
        '
        Me.B4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b4", True))
        Me.B4TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B4TextBox.Location = New System.Drawing.Point(536, 332)
        Me.B4TextBox.Name = "B4TextBox"
        Me.B4TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B4TextBox.TabIndex = 26
        '
        'B5TextBox
        '
        Me.B5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b5", True))
        Me.B5TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B5TextBox.Location = New System.Drawing.Point(536, 358)
        Me.B5TextBox.Name = "B5TextBox"
        Me.B5TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B5TextBox.TabIndex = 28
        '
        'B6TextBox
        '
        Me.B6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b6", True))
        Me.B6TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B6TextBox.Location = New System.Drawing.Point(536, 384)
        Me.B6TextBox.Name = "B6TextBox"
        Me.B6TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B6TextBox.TabIndex = 30
        '
        'B7TextBox
        '
        Me.B7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b7", True))
        Me.B7TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B7TextBox.Location = New System.Drawing.Point(536, 410)
        Me.B7TextBox.Name = "B7TextBox"
        Me.B7TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B7TextBox.TabIndex = 32
        '
        'B8TextBox
        '
        Me.B8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b8", True))
        Me.B8TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B8TextBox.Location = New System.Drawing.Point(536, 436)
        Me.B8TextBox.Name = "B8TextBox"
        Me.B8TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B8TextBox.TabIndex = 34
        '
        'B9TextBox
        '
        Me.B9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b9", True))
        Me.B9TextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.B9TextBox.Location = New System.Drawing.Point(536, 462)
        Me.B9TextBox.Name = "B9TextBox"
        Me.B9TextBox.Size = New System.Drawing.Size(44, 13)
        Me.B9TextBox.TabIndex = 36
        '
        'IV1
        '
        Me.IV1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.IV1.Location = New System.Drawing.Point(225, 130)
        Me.IV1.Name = "IV1"
        Me.IV1.Size = New System.Drawing.Size(75, 33)
        Me.IV1.TabIndex = 37
        Me.IV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IV2
        '
        Me.IV2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.IV2.Location = New System.Drawing.Point(306, 130)
        Me.IV2.Name = "IV2"
        Me.IV2.Size = New System.Drawing.Size(75, 33)
        Me.IV2.TabIndex = 38
        Me.IV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'koefx
        '
        Me.koefx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koefx.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.koefx.Location = New System.Drawing.Point(252, 183)
        Me.koefx.Name = "koefx"
        Me.koefx.Size = New System.Drawing.Size(100, 33)
        Me.koefx.TabIndex = 40
        Me.koefx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'koef1
        '
        Me.koef1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koef1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.koef1.Location = New System.Drawing.Point(144, 183)
        Me.koef1.Name = "koef1"
        Me.koef1.Size = New System.Drawing.Size(100, 33)
        Me.koef1.TabIndex = 39
        Me.koef1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'koef2
        '
        Me.koef2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koef2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.koef2.Location = New System.Drawing.Point(358, 183)
        Me.koef2.Name = "koef2"
        Me.koef2.Size = New System.Drawing.Size(100, 33)
        Me.koef2.TabIndex = 41
        Me.koef2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'komanda1
        '
        Me.komanda1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.komanda1.Location = New System.Drawing.Point(15, 130)
        Me.komanda1.Name = "komanda1"
        Me.komanda1.Size = New System.Drawing.Size(206, 33)
        Me.komanda1.TabIndex = 42
        Me.komanda1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Komanda2
        '
        Me.Komanda2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Komanda2.Location = New System.Drawing.Point(387, 130)
        Me.Komanda2.Name = "Komanda2"
        Me.Komanda2.Size = New System.Drawing.Size(206, 33)
        Me.Komanda2.TabIndex = 43
        Me.Komanda2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'unit3
        '
        Me.unit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unit3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.unit3.Location = New System.Drawing.Point(358, 221)
        Me.unit3.Name = "unit3"
        Me.unit3.Size = New System.Drawing.Size(100, 33)
        Me.unit3.TabIndex = 46
        Me.unit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'unit2
        '
        Me.unit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unit2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.unit2.Location = New System.Drawing.Point(252, 221)
        Me.unit2.Name = "unit2"
        Me.unit2.Size = New System.Drawing.Size(100, 33)
        Me.unit2.TabIndex = 45
        Me.unit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'unit1
        '
        Me.unit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unit1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.unit1.Location = New System.Drawing.Point(144, 221)
        Me.unit1.Name = "unit1"
        Me.unit1.Size = New System.Drawing.Size(100, 33)
        Me.unit1.TabIndex = 44
        Me.unit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Prognosis_rezBindingSource
        '
        Me.Prognosis_rezBindingSource.DataMember = "prognosis_rez"
        Me.Prognosis_rezBindingSource.DataSource = Me.DbaseDataSet
        '
        'Prognosis_rezTableAdapter
        '
        Me.Prognosis_rezTableAdapter.ClearBeforeFill = True
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.SystemColors.Control
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadGridView1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(613, 12)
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
        GridViewTextBoxColumn1.FieldName = "SCORE"
        GridViewTextBoxColumn1.HeaderText = "Predicted scores"
        GridViewTextBoxColumn1.IsAutoGenerated = True
        GridViewTextBoxColumn1.Name = "SCORE"
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 100
        GridViewDecimalColumn1.DataType = GetType(Integer)
        GridViewDecimalColumn1.FieldName = "UNITS"
        GridViewDecimalColumn1.HeaderText = "Reliability"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.Name = "UNITS"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.Width = 80
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewDecimalColumn1})
        Me.RadGridView1.MasterTemplate.DataSource = Me.QscoresubBindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.MasterTemplate.EnableSorting = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.Padding = New System.Windows.Forms.Padding(1)
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        '
        '
        Me.RadGridView1.RootElement.Padding = New System.Windows.Forms.Padding(1)
        Me.RadGridView1.Size = New System.Drawing.Size(225, 153)
        Me.RadGridView1.TabIndex = 47
        Me.RadGridView1.Text = "RadGridView1"
        Me.RadGridView1.ThemeName = "Office2007Silver"
        '
        'QscoresubBindingSource
        '
        Me.QscoresubBindingSource.DataMember = "q-score_sub"
        Me.QscoresubBindingSource.DataSource = Me.DbaseDataSet
        '
        'A10TextBox
        '
        Me.A10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a10", True))
        Me.A10TextBox.ForeColor = System.Drawing.Color.White
        Me.A10TextBox.Location = New System.Drawing.Point(27, 471)
        Me.A10TextBox.Name = "A10TextBox"
        Me.A10TextBox.Size = New System.Drawing.Size(100, 13)
        Me.A10TextBox.TabIndex = 48
        '
        'B10TextBox
        '
        Me.B10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b10", True))
        Me.B10TextBox.ForeColor = System.Drawing.Color.White
        Me.B10TextBox.Location = New System.Drawing.Point(493, 471)
        Me.B10TextBox.Name = "B10TextBox"
        Me.B10TextBox.Size = New System.Drawing.Size(100, 13)
        Me.B10TextBox.TabIndex = 49
        '
        'A11TextBox
        '
        Me.A11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "a11", True))
        Me.A11TextBox.ForeColor = System.Drawing.Color.White
        Me.A11TextBox.Location = New System.Drawing.Point(27, 497)
        Me.A11TextBox.Name = "A11TextBox"
        Me.A11TextBox.Size = New System.Drawing.Size(100, 13)
        Me.A11TextBox.TabIndex = 50
        '
        'B11TextBox
        '
        Me.B11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrognosisBindingSource, "b11", True))
        Me.B11TextBox.ForeColor = System.Drawing.Color.White
        Me.B11TextBox.Location = New System.Drawing.Point(493, 497)
        Me.B11TextBox.Name = "B11TextBox"
        Me.B11TextBox.Size = New System.Drawing.Size(100, 13)
        Me.B11TextBox.TabIndex = 51
        '
        'RadProgressBar1
        '
        Me.RadProgressBar1.Dash = False
        Me.RadProgressBar1.Location = New System.Drawing.Point(15, 78)
        Me.RadProgressBar1.Maximum = 10
        Me.RadProgressBar1.Name = "RadProgressBar1"
        Me.RadProgressBar1.SeparatorWidth = 0
        Me.RadProgressBar1.Size = New System.Drawing.Size(578, 22)
        Me.RadProgressBar1.TabIndex = 52
        Me.RadProgressBar1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadProgressBar1.ThemeName = "Windows7"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(690, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 33)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "All prognoze"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Next_prognosisBindingSource
        '
        Me.Next_prognosisBindingSource.DataMember = "next_prognosis"
        Me.Next_prognosisBindingSource.DataSource = Me.DbaseDataSet
        '
        'Next_prognosisTableAdapter
        '
        Me.Next_prognosisTableAdapter.ClearBeforeFill = True
        '
        'RadGridView2
        '
        Me.RadGridView2.AutoSizeRows = True
        Me.RadGridView2.BackColor = System.Drawing.SystemColors.Control
        Me.RadGridView2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadGridView2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadGridView2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView2.Location = New System.Drawing.Point(12, 255)
        '
        '
        '
        Me.RadGridView2.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView2.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView2.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView2.MasterTemplate.AllowColumnResize = False
        Me.RadGridView2.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView2.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView2.MasterTemplate.AllowEditRow = False
        Me.RadGridView2.MasterTemplate.AllowRowResize = False
        GridViewDateTimeColumn1.FieldName = "dat"
        GridViewDateTimeColumn1.HeaderText = "dat"
        GridViewDateTimeColumn1.IsAutoGenerated = True
        GridViewDateTimeColumn1.Name = "dat"
        GridViewTextBoxColumn2.FieldName = "kom1"
        GridViewTextBoxColumn2.HeaderText = "kom1"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "kom1"
        GridViewTextBoxColumn2.Width = 120
        GridViewTextBoxColumn3.FieldName = "kom2"
        GridViewTextBoxColumn3.HeaderText = "kom2"
        GridViewTextBoxColumn3.IsAutoGenerated = True
        GridViewTextBoxColumn3.Name = "kom2"
        GridViewTextBoxColumn3.Width = 120
        GridViewDecimalColumn2.DataType = GetType(Double)
        GridViewDecimalColumn2.FieldName = "koef1"
        GridViewDecimalColumn2.HeaderText = "koef1"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.Name = "koef1"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn3.DataType = GetType(Double)
        GridViewDecimalColumn3.FieldName = "koefx"
        GridViewDecimalColumn3.HeaderText = "koefx"
        GridViewDecimalColumn3.IsAutoGenerated = True
        GridViewDecimalColumn3.Name = "koefx"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn4.DataType = GetType(Double)
        GridViewDecimalColumn4.FieldName = "koef2"
        GridViewDecimalColumn4.HeaderText = "koef2"
        GridViewDecimalColumn4.IsAutoGenerated = True
        GridViewDecimalColumn4.Name = "koef2"
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn4.FieldName = "wdl"
        GridViewTextBoxColumn4.HeaderText = "wdl"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.Name = "wdl"
        GridViewDecimalColumn5.DataType = GetType(Integer)
        GridViewDecimalColumn5.FieldName = "rez1"
        GridViewDecimalColumn5.HeaderText = "rez1"
        GridViewDecimalColumn5.IsAutoGenerated = True
        GridViewDecimalColumn5.Name = "rez1"
        GridViewDecimalColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn6.DataType = GetType(Integer)
        GridViewDecimalColumn6.FieldName = "rez2"
        GridViewDecimalColumn6.HeaderText = "rez2"
        GridViewDecimalColumn6.IsAutoGenerated = True
        GridViewDecimalColumn6.Name = "rez2"
        GridViewDecimalColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn7.DataType = GetType(Integer)
        GridViewDecimalColumn7.FieldName = "units"
        GridViewDecimalColumn7.HeaderText = "units"
        GridViewDecimalColumn7.IsAutoGenerated = True
        GridViewDecimalColumn7.Name = "units"
        GridViewDecimalColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.RadGridView2.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewDateTimeColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewDecimalColumn4, GridViewTextBoxColumn4, GridViewDecimalColumn5, GridViewDecimalColumn6, GridViewDecimalColumn7})
        Me.RadGridView2.MasterTemplate.DataSource = Me.Next_prognosisBindingSource
        Me.RadGridView2.MasterTemplate.EnableGrouping = False
        Me.RadGridView2.MasterTemplate.EnableSorting = False
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.ReadOnly = True
        Me.RadGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView2.Size = New System.Drawing.Size(657, 90)
        Me.RadGridView2.TabIndex = 48
        Me.RadGridView2.Text = "RadGridView2"
        Me.RadGridView2.Visible = False
        '
        'Q_score_subTableAdapter
        '
        Me.Q_score_subTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 248)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 27)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Reliability in units:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 191)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Odds:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(260, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Predicted score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(184, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Home"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "Away"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(282, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Draw"
        '
        'RadButton1
        '
        Me.RadButton1.Image = My.Resources.Resources.close
        Me.RadButton1.Location = New System.Drawing.Point(747, 324)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(101, 32)
        Me.RadButton1.TabIndex = 22
        Me.RadButton1.Text = "Close"
        '
        'prognosis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(850, 360)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.RadGridView2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RadProgressBar1)
        Me.Controls.Add(Me.B11TextBox)
        Me.Controls.Add(Me.A11TextBox)
        Me.Controls.Add(Me.B10TextBox)
        Me.Controls.Add(Me.A10TextBox)
        Me.Controls.Add(Me.B1TextBox)
        Me.Controls.Add(Me.B2TextBox)
        Me.Controls.Add(Me.RadGridView1)
        Me.Controls.Add(Me.B3TextBox)
        Me.Controls.Add(Me.unit3)
        Me.Controls.Add(Me.B4TextBox)
        Me.Controls.Add(Me.unit2)
        Me.Controls.Add(Me.B5TextBox)
        Me.Controls.Add(Me.unit1)
        Me.Controls.Add(Me.B6TextBox)
        Me.Controls.Add(Me.Komanda2)
        Me.Controls.Add(Me.B7TextBox)
        Me.Controls.Add(Me.komanda1)
        Me.Controls.Add(Me.B8TextBox)
        Me.Controls.Add(Me.koef2)
        Me.Controls.Add(Me.B9TextBox)
        Me.Controls.Add(Me.koefx)
        Me.Controls.Add(Me.koef1)
        Me.Controls.Add(Me.A1TextBox)
        Me.Controls.Add(Me.A2TextBox)
        Me.Controls.Add(Me.IV2)
        Me.Controls.Add(Me.A9TextBox)
        Me.Controls.Add(Me.IV1)
        Me.Controls.Add(Me.A3TextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.A8TextBox)
        Me.Controls.Add(Me.A6TextBox)
        Me.Controls.Add(Me.A4TextBox)
        Me.Controls.Add(Me.A5TextBox)
        Me.Controls.Add(Me.A7TextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "prognosis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game score prediction"
        Me.TopMost = True
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrognosisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prognosis_rezBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QscoresubBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Next_prognosisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents PrognosisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrognosisTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.prognosisTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents A1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IV1 As System.Windows.Forms.TextBox
    Friend WithEvents IV2 As System.Windows.Forms.TextBox
    Friend WithEvents koefx As System.Windows.Forms.TextBox
    Friend WithEvents koef1 As System.Windows.Forms.TextBox
    Friend WithEvents koef2 As System.Windows.Forms.TextBox
    Friend WithEvents komanda1 As System.Windows.Forms.TextBox
    Friend WithEvents Komanda2 As System.Windows.Forms.TextBox
    Friend WithEvents unit3 As System.Windows.Forms.TextBox
    Friend WithEvents unit2 As System.Windows.Forms.TextBox
    Friend WithEvents unit1 As System.Windows.Forms.TextBox
    Friend WithEvents Prognosis_rezBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Prognosis_rezTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.prognosis_rezTableAdapter
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents A10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents B11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadProgressBar1 As Telerik.WinControls.UI.RadProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Next_prognosisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Next_prognosisTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.next_prognosisTableAdapter
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents QscoresubBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_score_subTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.q_score_subTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
End Class
