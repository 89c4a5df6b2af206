<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sport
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.RadListControl1 = New Telerik.WinControls.UI.RadListControl()
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.CountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.countryTableAdapter()
        Me.LeaguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LeaguesTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.leaguesTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Lygos = New System.Windows.Forms.ListBox()
        Me.LeaguesbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Local_leaguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Local_leaguesTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.local_leaguesTableAdapter()
        Me.TableAdapterManager = New sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager()
        Me.Local_leaguesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Leagues_bTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.leagues_bTableAdapter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DbaseDataSet1 = New sport_analyzer.dbaseDataSet()
        Me.LeaguescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Leagues_cTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.leagues_cTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Lyg_countBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lyg_countTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.Lyg_countTableAdapter()
        Me.SkLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaguesbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Local_leaguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Local_leaguesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaguescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lyg_countBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(43, 13)
        Label1.TabIndex = 0
        Label1.Text = "Country"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(200, 9)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(99, 13)
        Label2.TabIndex = 2
        Label2.Text = "Leagues on the site"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(488, 9)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(81, 13)
        Label3.TabIndex = 6
        Label3.Text = "Stored leagues"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(488, 340)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 13)
        Label4.TabIndex = 9
        Label4.Text = "Games:"
        '
        'RadListControl1
        '
        Me.RadListControl1.DataSource = Me.CountryBindingSource
        Me.RadListControl1.DisplayMember = "name"
        Me.RadListControl1.Location = New System.Drawing.Point(12, 28)
        Me.RadListControl1.Name = "RadListControl1"
        Me.RadListControl1.Size = New System.Drawing.Size(176, 368)
        Me.RadListControl1.TabIndex = 1
        Me.RadListControl1.ValueMember = "name"
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CountryBindingSource
        '
        Me.CountryBindingSource.DataMember = "country"
        Me.CountryBindingSource.DataSource = Me.DbaseDataSet
        '
        'CountryTableAdapter
        '
        Me.CountryTableAdapter.ClearBeforeFill = True
        '
        'LeaguesBindingSource
        '
        Me.LeaguesBindingSource.DataMember = "leagues"
        Me.LeaguesBindingSource.DataSource = Me.DbaseDataSet
        '
        'LeaguesTableAdapter
        '
        Me.LeaguesTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(176, 30)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Back to main form"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Lygos
        '
        Me.Lygos.DataSource = Me.LeaguesbBindingSource
        Me.Lygos.DisplayMember = "pav"
        Me.Lygos.FormattingEnabled = True
        Me.Lygos.Location = New System.Drawing.Point(200, 28)
        Me.Lygos.Name = "Lygos"
        Me.Lygos.Size = New System.Drawing.Size(276, 368)
        Me.Lygos.TabIndex = 3
        Me.Lygos.ValueMember = "cemp"
        '
        'LeaguesbBindingSource
        '
        Me.LeaguesbBindingSource.DataMember = "leagues_b"
        Me.LeaguesbBindingSource.DataSource = Me.DbaseDataSet
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(200, 408)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Download league"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Local_leaguesBindingSource
        '
        Me.Local_leaguesBindingSource.DataMember = "local_leagues"
        Me.Local_leaguesBindingSource.DataSource = Me.DbaseDataSet
        '
        'Local_leaguesTableAdapter
        '
        Me.Local_leaguesTableAdapter.ClearBeforeFill = True
        '
        'Local_leaguesDataGridView
        '
        Me.Local_leaguesDataGridView.AutoGenerateColumns = False
        Me.Local_leaguesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Local_leaguesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Local_leaguesDataGridView.DataSource = Me.Local_leaguesBindingSource
        Me.Local_leaguesDataGridView.Location = New System.Drawing.Point(12, 450)
        Me.Local_leaguesDataGridView.Name = "Local_leaguesDataGridView"
        Me.Local_leaguesDataGridView.Size = New System.Drawing.Size(464, 100)
        Me.Local_leaguesDataGridView.TabIndex = 12
        Me.Local_leaguesDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "country"
        Me.DataGridViewTextBoxColumn1.HeaderText = "country"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "league"
        Me.DataGridViewTextBoxColumn2.HeaderText = "league"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "y"
        Me.DataGridViewTextBoxColumn3.HeaderText = "y"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "kelias"
        Me.DataGridViewTextBoxColumn4.HeaderText = "kelias"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Leagues_bTableAdapter
        '
        Me.Leagues_bTableAdapter.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.LeaguescBindingSource
        Me.ListBox1.DisplayMember = "league"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(488, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(276, 303)
        Me.ListBox1.TabIndex = 7
        Me.ListBox1.ValueMember = "league"
        '
        'DbaseDataSet1
        '
        Me.DbaseDataSet1.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LeaguescBindingSource
        '
        Me.LeaguescBindingSource.DataMember = "leagues_c"
        Me.LeaguescBindingSource.DataSource = Me.DbaseDataSet1
        '
        'Leagues_cTableAdapter
        '
        Me.Leagues_cTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(488, 408)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 30)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Delete league"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(341, 408)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 30)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Show stage URLs"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Lyg_countBindingSource
        '
        Me.Lyg_countBindingSource.DataMember = "Lyg_count"
        Me.Lyg_countBindingSource.DataSource = Me.DbaseDataSet
        '
        'Lyg_countTableAdapter
        '
        Me.Lyg_countTableAdapter.ClearBeforeFill = True
        '
        'SkLabel1
        '
        Me.SkLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lyg_countBindingSource, "sk", True))
        Me.SkLabel1.Location = New System.Drawing.Point(535, 340)
        Me.SkLabel1.Name = "SkLabel1"
        Me.SkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.SkLabel1.TabIndex = 10
        '
        'sport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 450)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.RadListControl1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Lygos)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.SkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Local_leaguesDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "sport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit leagues"
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaguesbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Local_leaguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Local_leaguesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaguescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lyg_countBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadListControl1 As Telerik.WinControls.UI.RadListControl
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents CountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountryTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.countryTableAdapter
    Friend WithEvents LeaguesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LeaguesTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.leaguesTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Lygos As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Local_leaguesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Local_leaguesTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.local_leaguesTableAdapter
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Local_leaguesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeaguesbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Leagues_bTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.leagues_bTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DbaseDataSet1 As sport_analyzer.dbaseDataSet
    Friend WithEvents LeaguescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Leagues_cTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.leagues_cTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Lyg_countBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lyg_countTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Lyg_countTableAdapter
    Friend WithEvents SkLabel1 As System.Windows.Forms.Label
End Class
