Imports sport_analyzer

Public Class LeagueManagerTest
    Inherits JobTest

    ' "Edit Leagues" opens the league manager on the main form's country; another country lists
    ' its leagues; a league split into stages comes down stage by stage, and the main form shows it.
    <Fact>
    Sub DownloadsALeagueWithItsStages()
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.Show()
        main.RadButton8.PerformClick()
        Dim manager = sport_analyzer.My.MyProject.Forms.sport
        Assert.Equal("England", manager.RadListControl1.SelectedValue)
        Assert.Equal("Premier League 2012/2013", manager.Lygos.GetItemText(manager.Lygos.Items(0)))

        manager.RadListControl1.SelectedValue = "Argentina"
        manager.Lygos.SelectedIndex = manager.Lygos.FindStringExact("Primera Division 2012/2013")
        manager.Button2.PerformClick()
        Assert.Equal({"Apertura Primera Division 2012/2013", "Clausura Primera Division 2012/2013"}, manager.ListBox1.Items.Cast(Of Object).Select(Function(i) manager.ListBox1.GetItemText(i)))
        Assert.Equal(15L, Execute("SELECT COUNT(*) FROM ""#Argentina"" WHERE lyg = 'Apertura Primera Division 2012/2013'"))
        Assert.Equal(9L, Execute("SELECT COUNT(*) FROM ""#Argentina"" WHERE lyg = 'Clausura Primera Division 2012/2013'"))
        Assert.Equal(24L, Execute("SELECT COUNT(*) FROM rez"))
        Assert.Equal(6L, Execute("SELECT COUNT(*) FROM teams WHERE country = 'Argentina'"))
        Assert.Equal(6L, Execute("SELECT COUNT(*) FROM places WHERE saliss = 'Argentina'"))
        ' Stored by its stages, the league leaves "Leagues on the site".
        Assert.Equal(-1, manager.Lygos.FindStringExact("Primera Division 2012/2013"))

        manager.Button1.PerformClick()
        Assert.True(main.Visible)
        Assert.Equal("Argentina", main.cmb_salis.Text)
        Assert.Equal("Apertura Primera Division 2012/2013", main.cmb_league.Text)
        ' Boca Juniors won four of five.
        Assert.Equal("Boca Juniors", main.MasterTemplate.Rows(0).Cells("Teams").Value)
        Assert.Equal(13, main.MasterTemplate.Rows(0).Cells("PO").Value)
    End Sub

    ' Under a culture that writes decimals with a comma, a league's results keep their odds.
    <Fact>
    Sub DownloadsOddsUnderACommaDecimalCulture()
        ' Mono's Windows Forms fails to start under lt-LT, so the main form is made first.
        sport_analyzer.My.MyProject.Forms.Stats.Show()
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("lt-LT")
        LoadLeague("England", "Premier League 2012/2013")
        Assert.Equal(15L, Execute("SELECT COUNT(*) FROM ""#England"""))
        Assert.Equal("1.85 3.6 4.2", Execute("SELECT koef_1 || ' ' || koef_x || ' ' || koef_2 FROM ""#England"" WHERE team1 = 'Arsenal' AND team2 = 'Tottenham'"))
    End Sub

    ' The menu's "Updates" opens the league manager in the main form's place; "Delete league"
    ' removes a stored league's results, and it can be downloaded again.
    <Fact>
    Sub DeletesAStoredLeague()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.RadMenuItem4.PerformClick()
        Assert.False(main.Visible)
        Dim manager = sport_analyzer.My.MyProject.Forms.sport
        Assert.Equal("England", manager.RadListControl1.SelectedValue)
        manager.ListBox1.SelectedIndex = manager.ListBox1.FindStringExact("Premier League 2012/2013")
        manager.Button3.PerformClick()
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM ""#England"""))
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM local_leagues"))
        Assert.Equal("0", Execute("SELECT lygaa FROM filtr"))
        Assert.Equal(0, manager.ListBox1.Items.Count)
        Assert.NotEqual(-1, manager.Lygos.FindStringExact("Premier League 2012/2013"))

        manager.Button1.PerformClick()
        Assert.True(main.Visible)
        Assert.Equal("England", main.cmb_salis.Text)
    End Sub
End Class
