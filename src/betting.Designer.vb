<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class betting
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
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn15 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn16 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn17 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn18 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn19 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn7 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(betting))
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.Q_prognozBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q_prognozTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.q_prognozTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.Total = New Telerik.WinControls.UI.RadTextBox()
        Me.wins = New Telerik.WinControls.UI.RadTextBox()
        Me.lost = New Telerik.WinControls.UI.RadTextBox()
        Me.profit = New Telerik.WinControls.UI.RadTextBox()
        Me.yield = New Telerik.WinControls.UI.RadTextBox()
        Me.totalstake = New Telerik.WinControls.UI.RadTextBox()
        Me.Strikerate = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_prognozBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.profit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalstake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Strikerate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q_prognozBindingSource
        '
        Me.Q_prognozBindingSource.DataMember = "q-prognoz"
        Me.Q_prognozBindingSource.DataSource = Me.DbaseDataSet
        '
        'Q_prognozTableAdapter
        '
        Me.Q_prognozTableAdapter.ClearBeforeFill = True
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
        Me.RadGridView1.BackColor = System.Drawing.Color.White
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView1.Location = New System.Drawing.Point(12, 12)
        '
        '
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AllowDeleteRow = False
        Me.RadGridView1.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView1.MasterTemplate.AllowEditRow = False
        Me.RadGridView1.MasterTemplate.AllowRowResize = False
        Me.RadGridView1.MasterTemplate.AutoGenerateColumns = False
        GridViewTextBoxColumn1.DataType = GetType(Date)
        GridViewTextBoxColumn1.FieldName = "dat"
        GridViewTextBoxColumn1.FormatString = "{0:yy.MM.dd}"
        GridViewTextBoxColumn1.HeaderText = "Date"
        GridViewTextBoxColumn1.Name = "dat"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 65
        GridViewTextBoxColumn2.FieldName = "team1"
        GridViewTextBoxColumn2.HeaderText = "Home"
        GridViewTextBoxColumn2.IsAutoGenerated = True
        GridViewTextBoxColumn2.Name = "team1"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.Width = 120
        GridViewTextBoxColumn3.FieldName = "rezz1"
        GridViewTextBoxColumn3.HeaderText = "Score"
        GridViewTextBoxColumn3.Name = "rezz1"
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.FieldName = "team2"
        GridViewTextBoxColumn4.HeaderText = "Away"
        GridViewTextBoxColumn4.IsAutoGenerated = True
        GridViewTextBoxColumn4.Name = "team2"
        GridViewTextBoxColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.Width = 120
        GridViewDecimalColumn1.DataType = GetType(Single)
        GridViewDecimalColumn1.FieldName = "iv1"
        GridViewDecimalColumn1.HeaderText = "iv1"
        GridViewDecimalColumn1.IsAutoGenerated = True
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.Name = "iv1"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn4.DataType = GetType(Single)
        GridViewDecimalColumn4.FieldName = "iv2"
        GridViewDecimalColumn4.HeaderText = "iv2"
        GridViewDecimalColumn4.IsAutoGenerated = True
        GridViewDecimalColumn4.IsVisible = False
        GridViewDecimalColumn4.Name = "iv2"
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn5.FieldName = "WDL1"
        GridViewTextBoxColumn5.HeaderText = "WDL1"
        GridViewTextBoxColumn5.IsAutoGenerated = True
        GridViewTextBoxColumn5.IsVisible = False
        GridViewTextBoxColumn5.Name = "WDL1"
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn5.DataType = GetType(Integer)
        GridViewDecimalColumn5.FieldName = "prognoz1"
        GridViewDecimalColumn5.HeaderText = "prognoz1"
        GridViewDecimalColumn5.IsAutoGenerated = True
        GridViewDecimalColumn5.IsVisible = False
        GridViewDecimalColumn5.Name = "prognoz1"
        GridViewDecimalColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn6.DataType = GetType(Integer)
        GridViewDecimalColumn6.FieldName = "prognoz2"
        GridViewDecimalColumn6.HeaderText = "prognoz2"
        GridViewDecimalColumn6.IsAutoGenerated = True
        GridViewDecimalColumn6.IsVisible = False
        GridViewDecimalColumn6.Name = "prognoz2"
        GridViewDecimalColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn6.FieldName = "WDL2"
        GridViewTextBoxColumn6.HeaderText = "WDL2"
        GridViewTextBoxColumn6.IsAutoGenerated = True
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.Name = "WDL2"
        GridViewTextBoxColumn6.ReadOnly = True
        GridViewTextBoxColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn15.DataType = GetType(Double)
        GridViewDecimalColumn15.FieldName = "koef_1"
        GridViewDecimalColumn15.HeaderText = "Win 1"
        GridViewDecimalColumn15.IsAutoGenerated = True
        GridViewDecimalColumn15.Name = "koef_1"
        GridViewDecimalColumn15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn16.DataType = GetType(Double)
        GridViewDecimalColumn16.FieldName = "koef_x"
        GridViewDecimalColumn16.HeaderText = "Draw"
        GridViewDecimalColumn16.IsAutoGenerated = True
        GridViewDecimalColumn16.Name = "koef_x"
        GridViewDecimalColumn16.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn17.DataType = GetType(Double)
        GridViewDecimalColumn17.FieldName = "koef_2"
        GridViewDecimalColumn17.HeaderText = "Win 2"
        GridViewDecimalColumn17.IsAutoGenerated = True
        GridViewDecimalColumn17.Name = "koef_2"
        GridViewDecimalColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn7.FieldName = "rezz2"
        GridViewTextBoxColumn7.HeaderText = "Pick"
        GridViewTextBoxColumn7.Name = "rezz2"
        GridViewTextBoxColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn18.DataType = GetType(Double)
        GridViewDecimalColumn18.FieldName = "koof"
        GridViewDecimalColumn18.HeaderText = "koof"
        GridViewDecimalColumn18.IsAutoGenerated = True
        GridViewDecimalColumn18.IsVisible = False
        GridViewDecimalColumn18.Name = "koof"
        GridViewDecimalColumn18.ReadOnly = True
        GridViewDecimalColumn18.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewDecimalColumn19.DataType = GetType(Integer)
        GridViewDecimalColumn19.FieldName = "units"
        GridViewDecimalColumn19.HeaderText = "Stake"
        GridViewDecimalColumn19.IsAutoGenerated = True
        GridViewDecimalColumn19.Name = "units"
        GridViewDecimalColumn19.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.DataType = GetType(Double)
        GridViewDecimalColumn2.FieldName = "pelnas"
        GridViewDecimalColumn2.HeaderText = "Profit"
        GridViewDecimalColumn2.IsAutoGenerated = True
        GridViewDecimalColumn2.Name = "pelnas"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.Width = 75
        GridViewDecimalColumn3.DataType = GetType(Integer)
        GridViewDecimalColumn3.FieldName = "A"
        GridViewDecimalColumn3.HeaderText = ""
        GridViewDecimalColumn3.IsAutoGenerated = True
        GridViewDecimalColumn3.Name = "A"
        GridViewDecimalColumn3.ReadOnly = True
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.Width = 30
        GridViewDecimalColumn7.DataType = GetType(Integer)
        GridViewDecimalColumn7.FieldName = "B"
        GridViewDecimalColumn7.HeaderText = ""
        GridViewDecimalColumn7.IsAutoGenerated = True
        GridViewDecimalColumn7.Name = "B"
        GridViewDecimalColumn7.ReadOnly = True
        GridViewDecimalColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn7.Width = 30
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewDecimalColumn1, GridViewDecimalColumn4, GridViewTextBoxColumn5, GridViewDecimalColumn5, GridViewDecimalColumn6, GridViewTextBoxColumn6, GridViewDecimalColumn15, GridViewDecimalColumn16, GridViewDecimalColumn17, GridViewTextBoxColumn7, GridViewDecimalColumn18, GridViewDecimalColumn19, GridViewDecimalColumn2, GridViewDecimalColumn3, GridViewDecimalColumn7})
        Me.RadGridView1.MasterTemplate.DataSource = Me.Q_prognozBindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        Me.RadGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadGridView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.Size = New System.Drawing.Size(887, 399)
        Me.RadGridView1.TabIndex = 0
        Me.RadGridView1.Text = "RadGridView1"
        '
        'Total
        '
        Me.Total.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Total.Location = New System.Drawing.Point(12, 446)
        Me.Total.Name = "Total"
        Me.Total.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Total.Size = New System.Drawing.Size(70, 25)
        Me.Total.TabIndex = 1
        Me.Total.TabStop = False
        Me.Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wins
        '
        Me.wins.BackColor = System.Drawing.Color.Green
        Me.wins.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.wins.ForeColor = System.Drawing.Color.Green
        Me.wins.Location = New System.Drawing.Point(88, 446)
        Me.wins.Name = "wins"
        Me.wins.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.wins.RootElement.ForeColor = System.Drawing.Color.Green
        Me.wins.Size = New System.Drawing.Size(70, 25)
        Me.wins.TabIndex = 2
        Me.wins.TabStop = False
        Me.wins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lost
        '
        Me.lost.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.lost.ForeColor = System.Drawing.Color.OrangeRed
        Me.lost.Location = New System.Drawing.Point(164, 446)
        Me.lost.Name = "lost"
        Me.lost.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lost.RootElement.ForeColor = System.Drawing.Color.OrangeRed
        Me.lost.Size = New System.Drawing.Size(70, 25)
        Me.lost.TabIndex = 2
        Me.lost.TabStop = False
        Me.lost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'profit
        '
        Me.profit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.profit.Location = New System.Drawing.Point(390, 446)
        Me.profit.Name = "profit"
        Me.profit.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.profit.Size = New System.Drawing.Size(70, 25)
        Me.profit.TabIndex = 4
        Me.profit.TabStop = False
        Me.profit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yield
        '
        Me.yield.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.yield.Location = New System.Drawing.Point(466, 446)
        Me.yield.Name = "yield"
        Me.yield.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.yield.Size = New System.Drawing.Size(70, 25)
        Me.yield.TabIndex = 5
        Me.yield.TabStop = False
        Me.yield.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'totalstake
        '
        Me.totalstake.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.totalstake.Location = New System.Drawing.Point(314, 446)
        Me.totalstake.Name = "totalstake"
        Me.totalstake.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.totalstake.Size = New System.Drawing.Size(70, 25)
        Me.totalstake.TabIndex = 3
        Me.totalstake.TabStop = False
        Me.totalstake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Strikerate
        '
        Me.Strikerate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Strikerate.Location = New System.Drawing.Point(240, 446)
        Me.Strikerate.Name = "Strikerate"
        Me.Strikerate.RootElement.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Strikerate.Size = New System.Drawing.Size(70, 25)
        Me.Strikerate.TabIndex = 6
        Me.Strikerate.TabStop = False
        Me.Strikerate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 430)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Total"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 430)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Win"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(179, 430)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Lost"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 430)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Strike Rate"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(318, 430)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Total Stake"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(394, 430)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Total Profit"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(484, 430)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Yield"
        '
        'betting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(908, 482)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Strikerate)
        Me.Controls.Add(Me.profit)
        Me.Controls.Add(Me.wins)
        Me.Controls.Add(Me.yield)
        Me.Controls.Add(Me.lost)
        Me.Controls.Add(Me.totalstake)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.RadGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "betting"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadForm1"
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_prognozBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.profit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalstake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Strikerate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents Q_prognozBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q_prognozTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.q_prognozTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Total As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents wins As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lost As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents profit As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents yield As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents totalstake As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Strikerate As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
