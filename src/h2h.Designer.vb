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
