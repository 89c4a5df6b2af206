Imports sport_analyzer

Public Class StartupTest
    Inherits JobTest

    <Fact>
    Sub MainFormOpensWithTheCountryList()
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.Show()
        Assert.Equal("Sport Analyzer", main.Text)
        Assert.Contains("New Zealand", main.cmb_salis.Items.Cast(Of Object).Select(Function(i) main.cmb_salis.GetItemText(i)))
        Assert.Equal("England", main.cmb_salis.Text)
    End Sub

    <Fact>
    Sub LeagueManagerLoadsALeague()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        Assert.Equal("Premier League 2012/2013", main.cmb_league.Text)
        Assert.Equal(6, main.MasterTemplate.Rows.Count)
    End Sub
End Class
