<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents RadGridView3 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents DbaseDataSet As sport_analyzer.dbaseDataSet
    Friend WithEvents HomeallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Home_allTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Home_allTableAdapter
    Friend WithEvents GuestallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Guest_allTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Guest_allTableAdapter
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView4 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Homeall2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Home_all2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Home_all2TableAdapter
    Friend WithEvents Guestall2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Guest_all2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Guest_all2TableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Top82BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RadGridView5 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Statsh2hBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stats_h2hTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.stats_h2hTableAdapter
    Friend WithEvents Statsh2h2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stats_h2h2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.stats_h2h2TableAdapter
    Friend WithEvents RadGridView6 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadTotal As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As sport_analyzer.dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GG2 As System.Windows.Forms.TextBox
    Friend WithEvents HH2 As System.Windows.Forms.TextBox
    Friend WithEvents A2 As System.Windows.Forms.TextBox
    Friend WithEvents A1 As System.Windows.Forms.TextBox
End Class
