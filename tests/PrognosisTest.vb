Imports sport_analyzer

' The prediction form (prognosis) and the bets record (betting), with the English league
' loaded; today's fixtures are Tottenham-Arsenal (2.60 3.30 2.70) and Fulham-Chelsea.
Public Class PrognosisTest
    Inherits JobTest

    ''' <summary>
    ''' RadButton11 on the main form opens the prognosis form for the teams typed into tms1 and
    ''' tms2. Button1 then runs the prediction, which the asserts below check as ten stored passes.
    ''' </summary>
    <Fact>
    Sub PredictionRunsTenPassesWithTheFixturesOdds()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.tms1.Text = "Tottenham"
        main.tms2.Text = "Arsenal"
        main.RadButton11.PerformClick()
        Dim f = sport_analyzer.My.MyProject.Forms.prognosis
        Assert.Equal("Game score prediction for Tottenham : Arsenal", f.Text)
        f.Button1.PerformClick()
        ' Tottenham scored 0.5 a game at home (a8); Arsenal won the one meeting (b3); a9/b9 are random.
        Assert.Equal({0.5, 1.0}, {CDbl(f.A8TextBox.Text), CDbl(f.B3TextBox.Text)})
        ' B9 is random, so only its range is checked.
        Assert.InRange(CDbl(f.B9TextBox.Text), 0, 3)
        Assert.Equal(10L, Execute("SELECT COUNT(*) FROM prognosis_rez"))
        ' unit1 must equal the number of the ten stored passes marked as a home win ('W').
        Assert.Equal(Execute("SELECT COUNT(*) FROM prognosis_rez WHERE wdlost = 'W'"), CLng(f.unit1.Text))
        ' Together the three unit boxes account for all ten passes.
        Assert.Equal(10, CInt(f.unit1.Text) + CInt(f.unit2.Text) + CInt(f.unit3.Text))
        ' The UNITS column of _q_score_sub sums to the same ten passes.
        Assert.Equal(10, f.DbaseDataSet._q_score_sub.Rows.Cast(Of DataRow).Sum(Function(r) CInt(r("UNITS"))))
        ' The odds come from today's fixture and print as numbers, so 2.60 becomes "2.6".
        Assert.Equal({"2.6", "3.3", "2.7"}, {f.koef1.Text, f.koefx.Text, f.koef2.Text})
    End Sub

    <Fact>
    Sub AllPrognozePredictsTodaysFixturesAndSaveKeepsNewOnes()
        LoadLeague("England", "Premier League 2012/2013")
        Dim f = sport_analyzer.My.MyProject.Forms.prognosis
        f.Show()
        ' Both buttons are hidden (only the switched-off timer would click them); a hidden button takes no click.
        f.Button2.Visible = True
        f.Button3.Visible = True
        f.Button2.PerformClick()
        Assert.Equal({"Fulham", "Tottenham"}, f.DbaseDataSet.next_prognosis.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("kom1"))).OrderBy(Function(s) s))
        ' In SQLite, BETWEEN yields 1 or 0. This one string checks both the home odds and that
        ' units lie in 1..10.
        Assert.Equal("2.6 1", Execute("SELECT koef1 || ' ' || (units BETWEEN 1 AND 10) FROM next_prognosis WHERE kom1 = 'Tottenham'"))
        ' Fixtures are stamped with today's date.
        Assert.Equal(Date.Today, f.DbaseDataSet.next_prognosis.Rows(0)("dat"))
        f.Button3.PerformClick()
        ' A second Save still leaves two rows, so fixtures that are already saved are not added
        ' again.
        f.Button3.PerformClick()
        Assert.Equal(2L, Execute("SELECT COUNT(*) FROM next_prognosis_save"))
    End Sub

    <Fact>
    Sub BettingShowsSavedBetsAndTotalsOfThosePlayed()
        LoadLeague("England", "Premier League 2012/2013")
        ' Won: Arsenal-Chelsea 1:1 picked 1:1 (X at 3.30, stake 6); lost: Liverpool-Tottenham 3:1 picked 1:2
        ' (stake 4); not played yet: Tottenham-Arsenal.
        Dim bet = "INSERT INTO next_prognosis_save (dat, tim, kom1, kom2, koef1, koefx, koef2, rez1, rez2, units, lyga, country) " &
                  "SELECT dat, '15:00', team1, team2, koef_1, koef_x, koef_2, ?, ?, ?, lyg, 'England' FROM ""#England"" WHERE team1 = ? AND team2 = ?"
        Execute(bet, 1, 1, 6, "Arsenal", "Chelsea")
        Execute(bet, 1, 2, 4, "Liverpool", "Tottenham")
        ' strftime writes today's local date in the yyyy.MM.dd form of the stored games, so this
        ' bet counts as not played yet.
        Execute("INSERT INTO next_prognosis_save (dat, kom1, kom2, koef1, koefx, koef2, rez1, rez2, units, country) VALUES (strftime('%Y.%m.%d', 'now', 'localtime'), 'Tottenham', 'Arsenal', 2.6, 3.3, 2.7, 1, 1, 5, 'England')")
        Dim b = sport_analyzer.My.MyProject.Forms.betting
        b.Show()
        Assert.Equal(3, b.RadGridView1.Rows.Count)
        ' Only the two played bets count. Stake 6+4=10. The win returns 6×3.3=19.8, so profit is
        ' 19.8−10=+9.8. Yield is 9.8/10=98%, and the strike rate is 1 of 2, or 50.
        Assert.Equal({"2", "1", "1", "10", "+9.8", "+98", "50"}, {b.Total.Text, b.wins.Text, b.lost.Text, b.totalstake.Text, b.profit.Text, b.yield.Text, b.Strikerate.Text})
    End Sub

    ' Fixtures of pairs that met before at the same ground are still listed, by date, and predicted with their odds.
    <Fact>
    Sub FixturesOfPairsThatMetBeforeAreListedAndPredicted()
        ' Teams get ids 4001..4004 by their position in this array.
        Dim teams = {"Hamburg", "Bayern Munich", "Schalke", "Dortmund"}
        Site.Add("league|Germany|bundesliga-2012-2013|Bundesliga|2012/2013")
        Dim n = 0
        For Each home In teams
            Site.Add("team|bundesliga-2012-2013|" & (4001 + Array.IndexOf(teams, home)) & "|" & home)
            For Each away In teams.Where(Function(t) t <> home)
                ' Home and away over six rounds of two games, a week apart.
                Site.Add(String.Format("result|bundesliga-2012-2013|0|{0}|{1}|{2}|{3}|{4}:{5}|2.00|3.30|3.50", n \ 2 + 1, 7 * (n \ 2 - 6), home, away, n Mod 3, n Mod 2))
                n += 1
            Next
        Next
        ' The fourth field is the day offset, as choosing tomorrow in the calendar later shows.
        ' Odds follow the team names.
        Site.Add("fixture|bundesliga-2012-2013|0|0|18:30|Hamburg|Bayern Munich|4.50|3.80|1.70|1.60|2.30")
        Site.Add("fixture|bundesliga-2012-2013|0|0|20:30|Schalke|Dortmund|2.60|3.40|2.60|1.70|2.10")
        Site.Add("fixture|bundesliga-2012-2013|0|1|15:30|Bayern Munich|Schalke|1.50|4.20|6.00|1.55|2.40")
        Site.Add("fixture|bundesliga-2012-2013|0|2|15:30|Dortmund|Hamburg|1.60|4.00|5.50|1.65|2.20")
        LoadLeague("Germany", "Bundesliga 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.RadButton4.PerformClick()
        Dim nextGames = sport_analyzer.My.MyProject.Forms.next_games_frm
        ' All four fixtures are listed, with today's earliest kick-off first.
        Assert.Equal(4, nextGames.RadGridView1.Rows.Count)
        Dim first = nextGames.RadGridView1.Rows(0)
        Assert.Equal({"18:30", "Hamburg", "Bayern Munich", "4.5"}, {CStr(first.Cells("tima").Value), CStr(first.Cells("kom1").Value), CStr(first.Cells("kom2").Value), CStr(first.Cells("koef1").Value)})
        ' The offset 0 fixture carries today's date.
        Assert.Equal(Date.Today, first.Cells("dat").Value)
        main.tms1.Text = "Hamburg"
        main.tms2.Text = "Bayern Munich"
        main.RadButton11.PerformClick()
        Dim f = sport_analyzer.My.MyProject.Forms.prognosis
        f.Button1.PerformClick()
        ' Hamburg already hosted Bayern Munich in the results, yet the prediction still uses the
        ' fixture's odds.
        Assert.Equal({"4.5", "3.8", "1.7"}, {f.koef1.Text, f.koefx.Text, f.koef2.Text})
        nextGames.RadCalendar1.SelectedDate = Date.Today.AddDays(1)
        ' Choosing tomorrow and pressing RadButton1 reloads the grid for that date, where the
        ' offset 1 fixture appears.
        nextGames.RadButton1.PerformClick()
        Assert.Contains(nextGames.RadGridView1.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("kom1").Value) = "Bayern Munich" And CStr(r.Cells("kom2").Value) = "Schalke")
    End Sub
End Class
