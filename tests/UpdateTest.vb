Imports sport_analyzer

Public Class UpdateTest
    Inherits JobTest

    ' "Update" brings the league's new results from the site; with none new it changes nothing.
    <Fact>
    Sub UpdateDownloadsTheLeaguesNewResults()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.RadButton2.PerformClick()
        Assert.Equal("15", main.Skaicius.Text)
        Site.Add("result|premier-league-2012-2013|0|6|-1|Tottenham|Arsenal|3:0|2.60|3.30|2.70")
        main.RadButton2.PerformClick()
        Assert.Equal(16L, Execute("SELECT COUNT(*) FROM ""#England"""))
        Assert.Equal("16", main.Skaicius.Text)
        Assert.Equal(Date.Today.AddDays(-1).ToString("yyyy.MM.dd"), main.DdLabel1.Text)
        Dim tottenham = main.MasterTemplate.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Teams").Value = "Tottenham")
        Assert.Equal(4, tottenham.Cells("PO").Value)
    End Sub

    ' A country with two stored leagues selects the first it shows, whose new results "Update" brings.
    <Fact>
    Sub UpdateAfterSwitchingToATwoLeagueCountry()
        LoadLeague("Argentina", "Primera Division 2012/2013")
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.cmb_salis.SelectedValue = "Argentina"
        Site.Add("result|primera-division-2012-2013|12345|6|-115|River Plate|Boca Juniors|0:1|2.20|3.10|3.40")
        main.RadButton2.PerformClick()
        Assert.Equal(16L, Execute("SELECT COUNT(*) FROM ""#Argentina"" WHERE lyg = 'Apertura Primera Division 2012/2013'"))
    End Sub

    ' The hidden "update all" brings every stored league's new results into its country's table.
    <Fact>
    Sub UpdateAllBringsEveryStoredLeaguesNewResults()
        LoadLeague("New Zealand", "Premiership 2012/2013")
        LoadLeague("England", "Premier League 2012/2013")
        Site.Add("result|premier-league-2012-2013|0|6|-1|Tottenham|Arsenal|3:0|2.60|3.30|2.70")
        Site.Add("result|premiership-2012-2013|0|6|-1|Waikato FC|Auckland City|1:0|6.50|4.60|1.40")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        ' A hidden button ignores PerformClick, so it is shown for the click.
        main.Button2.Visible = True
        main.Button2.PerformClick()
        Assert.Equal(16L, Execute("SELECT COUNT(*) FROM ""#England"" WHERE lyg = 'Premier League 2012/2013'"))
        Assert.Equal(16L, Execute("SELECT COUNT(*) FROM ""#New-Zealand"" WHERE lyg = 'Premiership 2012/2013'"))
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM ""#New-Zealand"" WHERE team1 = 'Waikato FC' AND team2 = 'Auckland City' AND iv1 = 1"))
    End Sub
End Class
