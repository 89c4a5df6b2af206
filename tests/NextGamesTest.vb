Imports sport_analyzer

' The "Next Matches" form (next_games_frm), opened from the main form with the English league loaded.
Public Class NextGamesTest
    Inherits JobTest

    ''' <summary>
    ''' Both forms are taken once in the constructor, so each test starts with the fixtures list
    ''' already open over the main form.
    ''' </summary>
    Private ReadOnly main As Stats
    Private ReadOnly frm As next_games_frm

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the base class's fresh folder and database,
    ''' and this league download, come before every test.
    ''' </summary>
    Sub New()
        LoadLeague("England", "Premier League 2012/2013")
        main = sport_analyzer.My.MyProject.Forms.Stats
        ' RadButton4 opens the fixtures form, which already holds the league's six fixtures
        ' without any further click.
        main.RadButton4.PerformClick()
        frm = sport_analyzer.My.MyProject.Forms.next_games_frm
    End Sub

    ' The grid's rows as "time home-away league country".
    Private Function Listed() As String()
        ' Cell values are formatted as they stand, so an empty cell leaves an empty part between
        ' its spaces.
        Return frm.RadGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Format("{0} {1}-{2} {3} {4}", r.Cells("tima").Value, r.Cells("kom1").Value, r.Cells("kom2").Value, r.Cells("league").Value, r.Cells("country").Value)).ToArray()
    End Function

    <Fact>
    Sub NextMatchesListsTheLeaguesFixturesWithOdds()
        Assert.Equal(6, frm.RadGridView1.Rows.Count)
        Dim first = frm.RadGridView1.Rows(0)
        Assert.Equal({"Tottenham", "Arsenal", "England"}, {CStr(first.Cells("kom1").Value), CStr(first.Cells("kom2").Value), CStr(first.Cells("country").Value)})
        Assert.Equal({2.6, 3.3, 2.7}, {CDbl(first.Cells("koef1").Value), CDbl(first.Cells("koefx").Value), CDbl(first.Cells("koef2").Value)})
        ' The fixtures listed for the loaded league are dated today.
        Assert.Equal(Date.Today, first.Cells("dat").Value)
        ' Each team's Avg in the table: Tottenham 1 point of 15, Arsenal 8 of 15.
        Assert.Equal({6.67, 53.33}, {CDbl(first.Cells("t1").Value), CDbl(first.Cells("t2").Value)})
    End Sub

    <Fact>
    Sub ShowMatchesBySelectedDateListsTheDaysFixturesOfEveryLeague()
        ' Choosing tomorrow and pressing RadButton1 lists that day's fixtures from every stored
        ' country and league, in time order, not only the loaded league.
        frm.RadCalendar1.SelectedDate = Date.Today.AddDays(1)
        frm.RadButton1.PerformClick()
        Assert.Equal({"14:00 Hawkes Bay United-Waitakere United Premiership 2012/2013 New Zealand",
                      "16:00 Everton-Liverpool Premier League 2012/2013 England",
                      "16:30 Canterbury United-Team Wellington Premiership 2012/2013 New Zealand",
                      "19:00 Velez Sarsfield-San Lorenzo Clausura Primera Division 2012/2013 Argentina"}, Listed())
        ' Row 1 is Everton-Liverpool, whose home odds come from the day's list rather than the
        ' league's.
        Assert.Equal(3.0, CDbl(frm.RadGridView1.Rows(1).Cells("koef1").Value))
    End Sub

    ' Under a culture that writes decimals with a comma, the league's and the day's odds keep their value.
    <Fact>
    Sub OddsKeepTheirValueUnderACommaDecimalCulture()
        ' The culture is switched after the form is open, and the concatenated text then shows
        ' whether the odds were stored as numbers such as 2.6 or as text written with a comma.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("lt-LT")
        frm.RadButton3.PerformClick()
        Assert.Equal("2.6 3.3 2.7", Execute("SELECT koef1 || ' ' || koefx || ' ' || koef2 FROM next_games WHERE kom1 = 'Tottenham'"))
        frm.RadCalendar1.SelectedDate = Date.Today.AddDays(1)
        frm.RadButton1.PerformClick()
        ' The day's list refills next_games, so the New Zealand fixture's odds are checked in the
        ' same table.
        Assert.Equal("3.4 3.5 2.05", Execute("SELECT koef1 || ' ' || koefx || ' ' || koef2 FROM next_games WHERE kom1 = 'Hawkes Bay United'"))
    End Sub

    <Fact>
    Sub DoubleClickPutsTheFixtureIntoTheMainForm()
        frm.RadCalendar1.SelectedDate = Date.Today.AddDays(1)
        frm.RadButton1.PerformClick()
        ' Setting CurrentCell selects the Everton-Liverpool row that the double click acts on.
        CType(frm.RadGridView1, DataGridView).CurrentCell = frm.RadGridView1.Rows(1).Cells("kom1")
        ' OnDoubleClick is protected, so it is invoked through reflection to raise the grid's
        ' DoubleClick as a user's double click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.RadGridView1, {EventArgs.Empty})
        Assert.Equal({"England", "Premier League 2012/2013", "Everton", "Liverpool"}, {main.cmb_salis.Text, main.cmb_league.Text, main.tms1.Text, main.tms2.Text})
        ' After handing the fixture to the main form, the fixtures form closes itself.
        Assert.True(frm.IsDisposed)
        ' The main form loads the teams' pictures in the background: let it finish.
        Application.DoEvents()
    End Sub

    <Fact>
    Sub NextLeagueGamesListsTheLeaguesFixturesAgain()
        frm.RadCalendar1.SelectedDate = Date.Today.AddDays(1)
        frm.RadButton1.PerformClick()
        ' RadButton3 goes back from a day's list to the loaded league's fixtures and resets the
        ' calendar to today.
        frm.RadButton3.PerformClick()
        Assert.Equal(6, frm.RadGridView1.Rows.Count)
        ' These rows have no league value, which leaves the double space between the teams and the
        ' country.
        Assert.Equal("16:00 Everton-Liverpool  England", Listed()(2))
        Assert.Equal(Date.Today, frm.RadCalendar1.SelectedDate)
    End Sub

    <Fact>
    Sub OverUnderFillsEachFixturesOdds()
        ' PerformClick does nothing on a hidden button, so the button is shown first.
        frm.RadButton5.Visible = True
        frm.RadButton5.PerformClick()
        ' Each of the six fixtures gets both over and under odds above zero.
        Assert.Equal(6L, Execute("SELECT COUNT(*) FROM next_games WHERE td25 > 0 AND tm25 > 0"))
        Assert.Equal("1.8 2.0", Execute("SELECT td25 || ' ' || tm25 FROM next_games WHERE kom1 = 'Tottenham'"))
    End Sub

    <Fact>
    Sub NextHoursListsTheFixturesStartingSoon()
        ' A fixture in two hours and one that began an hour ago, when these fall today.
        Dim t0 = Date.Now
        ' The start times are built from the current clock, so one fixture falls inside the window
        ' the button looks at and one falls before it.
        Site.Add("fixture|premier-league-2012-2013|0|0|" & t0.AddHours(2).ToString("HH:mm") & "|Chelsea|Everton|1.50|4.00|6.00|1.70|2.10")
        Site.Add("fixture|premier-league-2012-2013|0|0|" & t0.AddHours(-1).ToString("HH:mm") & "|Liverpool|Fulham|1.50|4.00|6.00|1.70|2.10")
        frm.RadButton2.Visible = True
        frm.RadButton2.PerformClick()
        ' The time after the click bounds the window's far end, because the listing may take a
        ' while.
        Dim t1 = Date.Now
        Dim homes = frm.RadGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("kom1").Value))
        ' Near midnight the shifted times wrap to the next or previous day, so each check runs
        ' only when its time still falls today. At 22:30 the first fixture would read 00:30, and
        ' at 00:30 the second would read 23:30, which is later than now.
        If t0.Hour < 21 Then Assert.Contains("Chelsea", homes)
        If t0.Hour >= 1 Then Assert.DoesNotContain("Liverpool", homes)
        ' Every row listed starts between now and 4 hours on.
        Assert.All(frm.RadGridView1.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.InRange(TimeSpan.Parse(r.Cells("tima").Value).TotalMinutes, t0.TimeOfDay.TotalMinutes - 1, t1.TimeOfDay.TotalMinutes + 240))
    End Sub
End Class
