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

    ' The main form opens on the country and league of the last session, with the date of the
    ' latest game and the number of games.
    <Fact>
    Sub StartUpRestoresTheLastCountry()
        LoadLeague("New Zealand", "Premiership 2012/2013")
        sport_analyzer.My.MyProject.Forms.Stats.Close()
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.Show()
        Assert.Equal("New Zealand", main.cmb_salis.Text)
        Assert.Equal("Premiership 2012/2013", main.cmb_league.Text)
        Assert.Equal(Date.Today.AddDays(-6).ToString("yyyy.MM.dd"), main.DdLabel1.Text)
        Assert.Equal("15", main.Skaicius.Text)
        Assert.Equal("Auckland City", main.MasterTemplate.Rows(0).Cells("Teams").Value)
        ' Auckland City played all five games at home.
        Assert.Equal(5, main.RadGridView2.Rows.Count)
        Assert.Equal({"Waitakere United", "1:0"}, {main.RadGridView2.Rows(0).Cells("team2").Value, main.RadGridView2.Rows(0).Cells("iv").Value})
    End Sub

    ' Another country lists its leagues, and rez and the table follow it.
    <Fact>
    Sub ChoosingACountryListsItsLeagues()
        LoadLeague("New Zealand", "Premiership 2012/2013")
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.cmb_salis.SelectedValue = "New Zealand"
        Assert.Equal({"Premiership 2012/2013"}, main.cmb_league.Items.Cast(Of Object).Select(Function(i) main.cmb_league.GetItemText(i)))
        Assert.Equal("Premiership 2012/2013", Execute("SELECT group_concat(DISTINCT lyg) FROM rez"))
        Assert.Equal("Auckland City", main.MasterTemplate.Rows(0).Cells("Teams").Value)
        Assert.Equal("15", main.Skaicius.Text)
    End Sub

    ' Where the database has no rez, choosing a country makes it.
    <Fact>
    Sub ChoosingACountryMakesAMissingRez()
        LoadLeague("New Zealand", "Premiership 2012/2013")
        LoadLeague("England", "Premier League 2012/2013")
        Execute("DROP VIEW rez")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.cmb_salis.SelectedValue = "New Zealand"
        Assert.Equal("Premiership 2012/2013", Execute("SELECT group_concat(DISTINCT lyg) FROM rez"))
        Assert.Equal("Auckland City", main.MasterTemplate.Rows(0).Cells("Teams").Value)
    End Sub

    ' A country whose league has no games yet lists no rounds, not those of the league before.
    <Fact>
    Sub ALeagueWithNoGamesListsNoRounds()
        LoadLeague("England", "Premier League 2012/2013")
        Site.Add("league|Italy|serie-a-2012-2013|Serie A|2012/2013")
        LoadLeague("Italy", "Serie A 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        Assert.Equal("Serie A 2012/2013", main.cmb_league.Text)
        Assert.Equal(0, main.RoundasComboBox.Items.Count)
    End Sub

    ' A league's table, and beside it the home and away games of the team chosen in it.
    <Fact>
    Sub ChoosingALeagueShowsItsTableAndATeamsGames()
        LoadLeague("Argentina", "Primera Division 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.cmb_league.SelectedIndex = main.cmb_league.FindStringExact("Clausura Primera Division 2012/2013")
        Assert.Equal("9", main.Skaicius.Text)
        ' Boca Juniors 7 points, River Plate 7 with fewer goals.
        Assert.Equal({"Boca Juniors", "River Plate"}, {main.MasterTemplate.Rows(0).Cells("Teams").Value, main.MasterTemplate.Rows(1).Cells("Teams").Value})
        Dim grid As DataGridView = main.MasterTemplate
        grid.CurrentCell = grid.Rows(1).Cells("Teams")
        Assert.Equal("River Plate", main.tms1.Text)
        Assert.Equal(1, main.RadGridView2.Rows.Count)
        Assert.Equal({"Velez Sarsfield", "2:0"}, {main.RadGridView2.Rows(0).Cells("team2").Value, main.RadGridView2.Rows(0).Cells("iv").Value})
        Assert.Equal(2, main.RadGridView3.Rows.Count)
        Assert.Equal({"Racing Club", "2:2"}, {main.RadGridView3.Rows(0).Cells("team1").Value, main.RadGridView3.Rows(0).Cells("iv").Value})
    End Sub

    ' The table of home games, of away games, of the first and second halves, and after N rounds.
    <Fact>
    Sub TableViewsReloadTheTable()
        LoadLeague("England", "Premier League 2012/2013")
        Execute("UPDATE ""#England"" SET HT1IV1 = 1 WHERE team1 = 'Fulham' AND team2 = 'Tottenham'")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        Dim top = Function() {main.MasterTemplate.Rows(0).Cells("Teams").Value, main.MasterTemplate.Rows(0).Cells("PO").Value}
        ' Arsenal played all five games at home, Liverpool won three away.
        main.RadioButton2.PerformClick()
        Assert.Equal({"Arsenal", 8}, top())
        main.RadioButton3.PerformClick()
        Assert.Equal({"Liverpool", 7}, top())
        Assert.Equal(5, main.MasterTemplate.Rows.Count)
        ' Only Fulham - Tottenham had a goal in the first half; no second half had one.
        main.firstHT.PerformClick()
        Assert.Equal({"Fulham", 7}, top())
        main.SecondHalf.PerformClick()
        Assert.Equal(5, main.MasterTemplate.Rows(0).Cells("PO").Value)
        ' After two rounds: a user's pick in the combo commits the selection.
        main.RoundasComboBox.SelectedIndex = 1
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.RoundasComboBox, {EventArgs.Empty})
        Assert.Equal({"Arsenal", 6}, top())
        main.RadioButton1.PerformClick()
        Assert.Equal({"Liverpool", 11}, top())
    End Sub

    ' The team chosen in the table or as home team, and the away team, show their logos.
    <Fact>
    Sub PickingTeamsShowsTheirLogos()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        Dim grid As DataGridView = main.MasterTemplate
        grid.CurrentCell = grid.Rows(2).Cells("Teams")
        Assert.Equal("Everton", main.tms1.Text)
        Assert.Equal("C:\Sport-Analyzer\pix\England\Everton.GIF", main.PictureBox1.ImageLocation)
        main.tms1.SelectedValue = "Fulham"
        Assert.Equal("Fulham", grid.CurrentRow.Cells("Teams").Value)
        Assert.Equal("C:\Sport-Analyzer\pix\England\Fulham.GIF", main.PictureBox1.ImageLocation)
        main.tms2.SelectedValue = "Chelsea"
        Assert.Equal("C:\Sport-Analyzer\pix\England\Chelsea.GIF", main.PictureBox2.ImageLocation)
    End Sub
End Class
