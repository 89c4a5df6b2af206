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
