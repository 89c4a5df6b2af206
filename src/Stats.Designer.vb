<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stats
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


    Friend WithEvents DbaseDataSet As dbaseDataSet
    Friend WithEvents All_tableBindingSource As BindingSource
    Friend WithEvents TableAdapterManager As dbaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents MasterTemplate As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents AlltablehomeallBindingSource As BindingSource
    Friend WithEvents RadGridView3 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents AlltableGuestallBindingSource As BindingSource
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents tms1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_salis As System.Windows.Forms.ComboBox
    Friend WithEvents CountryBindingSource As BindingSource
    Friend WithEvents CountryTableAdapter As dbaseDataSetTableAdapters.countryTableAdapter
    Friend WithEvents cmb_league As System.Windows.Forms.ComboBox
    Friend WithEvents LocalleaguesBindingSource As BindingSource
    Friend WithEvents Local_leaguesTableAdapter As dbaseDataSetTableAdapters.local_leaguesTableAdapter
    Friend WithEvents tms2 As System.Windows.Forms.ComboBox
    Friend WithEvents DbaseDataSet1 As dbaseDataSet
    Friend WithEvents Team2BindingSource As BindingSource
    Friend WithEvents FiltrBindingSource As BindingSource
    Friend WithEvents FiltrTableAdapter As dbaseDataSetTableAdapters.filtrTableAdapter
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents KeliasBindingSource As BindingSource
    Friend WithEvents KeliasTableAdapter As dbaseDataSetTableAdapters.keliasTableAdapter
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DbaseDataSetBindingSource As BindingSource
    Friend WithEvents League_statTableAdapter As dbaseDataSetTableAdapters.league_statTableAdapter
    Friend WithEvents All_tableTableAdapter As dbaseDataSetTableAdapters.All_tableTableAdapter
    Friend WithEvents Home_allTableAdapter As dbaseDataSetTableAdapters.Home_allTableAdapter
    Friend WithEvents Guest_allTableAdapter As dbaseDataSetTableAdapters.Guest_allTableAdapter
    Friend WithEvents Office2007SilverTheme1 As Telerik.WinControls.Themes.Office2007SilverTheme
    Friend WithEvents Windows7Theme1 As Telerik.WinControls.Themes.Windows7Theme
    Friend WithEvents AquaTheme1 As Telerik.WinControls.Themes.AquaTheme
    Friend WithEvents BreezeTheme1 As Telerik.WinControls.Themes.BreezeTheme
    Friend WithEvents DesertTheme1 As Telerik.WinControls.Themes.DesertTheme
    Friend WithEvents TelerikTheme1 As Telerik.WinControls.Themes.TelerikTheme
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadMenuItem5 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem7 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadGroupBox2 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton4 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton5 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton6 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton7 As Telerik.WinControls.UI.RadButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton8 As Telerik.WinControls.UI.RadButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RoundsTableAdapter As dbaseDataSetTableAdapters.roundsTableAdapter
    Friend WithEvents RoundasComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RoundsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RadButton11 As Telerik.WinControls.UI.RadButton
    Friend WithEvents paaiskinimas As TextBox
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadMenuItem6 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem8 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem9 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem10 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem11 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem15 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem12 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem13 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem14 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem16 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem17 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem18 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Last_dateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Last_dateTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.last_dateTableAdapter
    Friend WithEvents DdLabel1 As System.Windows.Forms.Label
    Friend WithEvents RadMenuItem19 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents firstHT As System.Windows.Forms.RadioButton
    Friend WithEvents All_table_1HTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents All_table_1HTTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.All_table_1HTTableAdapter
    Friend WithEvents AlltablehomeallBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SecondHalf As System.Windows.Forms.RadioButton
    Friend WithEvents Lyg_countTableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Lyg_countTableAdapter
    Friend WithEvents FillByToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillBy1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lyg_countBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Skaicius As System.Windows.Forms.Label
    Friend WithEvents Team2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Team2TableAdapter As sport_analyzer.dbaseDataSetTableAdapters.Team2TableAdapter
    Friend WithEvents Team2NewBindingSource As BindingSource
    Friend WithEvents Team2NewTableAdapter As dbaseDataSetTableAdapters.Team2NewTableAdapter
    Friend WithEvents Button2 As Button
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
