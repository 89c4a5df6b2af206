Imports sport_analyzer

' The Streak form's current runs of each team (stubs/site/site-data.txt, Premier League 2012/2013, oldest
' first): Liverpool D D W W W and Chelsea W D W D D lead the table, Everton D W D D W comes third.
Public Class StreakTest
    Inherits JobTest

    ' The grid's rows as "Team Wins Draws Losses NoWins NoDraws NoLosses Over Under Scored NoScored CleanSheet Missed".
    Private Shared Function Rows() As String()
        Return sport_analyzer.My.MyProject.Forms.Streak.RadGridView1.Rows.Cast(Of DataGridViewRow).Select(
            Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    <Fact>
    Sub StreaksShowEachTeamsCurrentRuns()
        LoadLeague("England", "Premier League 2012/2013")
        sport_analyzer.My.MyProject.Forms.Stats.RadButton5.PerformClick()
        Assert.Equal(6, Rows().Length)
        ' Everton's unbeaten run is its own 5 games, not added to those of the teams before it.
        Assert.Contains("Everton 1 0 0 0 1 5 0 3 2 0 1 0", Rows())
    End Sub

    <Fact>
    Sub HomeCountsOnlyHomeGames()
        LoadLeague("England", "Premier League 2012/2013")
        sport_analyzer.My.MyProject.Forms.Stats.RadButton5.PerformClick()
        sport_analyzer.My.MyProject.Forms.Streak.RadRadioButton2.PerformClick()
        ' Everton at home: 1:1 Chelsea, 2:0 Fulham.
        Assert.Contains("Everton 1 0 0 0 1 2 0 2 2 0 1 0", Rows())
    End Sub

    <Fact>
    Sub H2HShowsTheTwoSelectedTeams()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.RadButton5.PerformClick()
        main.tms1.Text = "Fulham"
        main.tms2.Text = "Arsenal"
        sport_analyzer.My.MyProject.Forms.Streak.RadButton1.PerformClick()
        Assert.Equal({"Arsenal 0 1 0 3 0 1 0 1 2 0 0 2", "Fulham 0 0 1 5 1 0 0 1 0 1 0 5"}, Rows())
    End Sub
End Class
