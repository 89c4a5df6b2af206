<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chess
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chess))
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.MatrixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbaseDataSet = New sport_analyzer.dbaseDataSet()
        Me.MatrixTableAdapter = New sport_analyzer.dbaseDataSetTableAdapters.matrixTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatrixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadGridView1
        '
        resources.ApplyResources(Me.RadGridView1, "RadGridView1")
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView1.EnableHotTracking = False
        Me.RadGridView1.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnChooser = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AllowColumnResize = False
        Me.RadGridView1.MasterTemplate.AllowDragToGroup = False
        Me.RadGridView1.MasterTemplate.AllowRowResize = False
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.MasterTemplate.EnableSorting = False
        Me.RadGridView1.MasterTemplate.SelectionMode = Telerik.WinControls.UI.GridViewSelectionMode.FullRowSelect
        Me.RadGridView1.MasterTemplate.ShowRowHeaderColumn = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.ReadOnly = True
        '
        '
        '
        Me.RadGridView1.RootElement.Alignment = CType(resources.GetObject("RadGridView1.RootElement.Alignment"), System.Drawing.ContentAlignment)
        Me.RadGridView1.RootElement.AngleTransform = CType(resources.GetObject("RadGridView1.RootElement.AngleTransform"), Single)
        Me.RadGridView1.RootElement.FlipText = CType(resources.GetObject("RadGridView1.RootElement.FlipText"), Boolean)
        Me.RadGridView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadGridView1.RootElement.Margin = CType(resources.GetObject("RadGridView1.RootElement.Margin"), System.Windows.Forms.Padding)
        Me.RadGridView1.RootElement.Padding = CType(resources.GetObject("RadGridView1.RootElement.Padding"), System.Windows.Forms.Padding)
        Me.RadGridView1.RootElement.StretchHorizontally = False
        Me.RadGridView1.RootElement.StretchVertically = False
        Me.RadGridView1.RootElement.Text = resources.GetString("RadGridView1.RootElement.Text")
        Me.RadGridView1.RootElement.TextOrientation = CType(resources.GetObject("RadGridView1.RootElement.TextOrientation"), System.Windows.Forms.Orientation)
        Me.RadGridView1.ShowGroupPanel = False
        Me.RadGridView1.ThemeName = "Office2007Silver"
        '
        'MatrixBindingSource
        '
        Me.MatrixBindingSource.DataMember = "matrix"
        Me.MatrixBindingSource.DataSource = Me.DbaseDataSet
        '
        'DbaseDataSet
        '
        Me.DbaseDataSet.DataSetName = "dbaseDataSet"
        Me.DbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MatrixTableAdapter
        '
        Me.MatrixTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.RadButton3)
        Me.Panel2.Controls.Add(Me.RadButton2)
        Me.Panel2.Name = "Panel2"
        '
        'RadButton3
        '
        resources.ApplyResources(Me.RadButton3, "RadButton3")
        Me.RadButton3.Image = My.Resources.Resources.close
        Me.RadButton3.Name = "RadButton3"
        '
        'RadButton2
        '
        Me.RadButton2.Image = My.Resources.Resources.close
        resources.ApplyResources(Me.RadButton2, "RadButton2")
        Me.RadButton2.Name = "RadButton2"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.RadGridView1)
        Me.Panel1.Name = "Panel1"
        '
        'Chess
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Chess"
        '
        '
        '
        Me.RootElement.Alignment = CType(resources.GetObject("Chess.RootElement.Alignment"), System.Drawing.ContentAlignment)
        Me.RootElement.AngleTransform = CType(resources.GetObject("Chess.RootElement.AngleTransform"), Single)
        Me.RootElement.ApplyShapeToControl = True
        Me.RootElement.FlipText = CType(resources.GetObject("Chess.RootElement.FlipText"), Boolean)
        Me.RootElement.Margin = CType(resources.GetObject("Chess.RootElement.Margin"), System.Windows.Forms.Padding)
        Me.RootElement.Padding = CType(resources.GetObject("Chess.RootElement.Padding"), System.Windows.Forms.Padding)
        Me.RootElement.Text = resources.GetString("Chess.RootElement.Text")
        Me.RootElement.TextOrientation = CType(resources.GetObject("Chess.RootElement.TextOrientation"), System.Windows.Forms.Orientation)
        Me.TopMost = True
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatrixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents MatrixBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MatrixTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.matrixTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
