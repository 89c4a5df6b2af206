Imports sport_analyzer
Imports System.Drawing

Public Class VsTest
    Inherits JobTest

    ' "VS" compares the two teams' standings and home/away points shares, and lists each team's home and
    ' away games against the goal line chosen in "Total:".
    <Fact>
    Sub VsComparesTheTwoTeamsHomeAndAway()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.tms1.SelectedValue = "Chelsea"
        main.tms2.SelectedValue = "Liverpool"
        main.RadButton6.PerformClick()
        Dim vs = sport_analyzer.My.MyProject.Forms.Vs
        ' At its designed size, the standings rows above the percentage boxes.
        Assert.Equal(New Size(1092, 579), vs.ClientSize)
        Assert.Equal(vs.Panel4.Bottom, vs.Panel1.Top)

        Assert.Equal("Chelsea vs Liverpool / Premier League 2012/2013", vs.Text)
        Assert.Equal("Chelsea", vs.RadGridView5.Rows(0).Cells("Teams").Value)
        Assert.Equal("Liverpool", vs.RadGridView6.Rows(0).Cells("Teams").Value)
        ' Home 4 of 6 points, away 5 of 9; Liverpool home 4 of 6, away 7 of 9.
        Assert.Equal({"66.67", "55.56", "66.67", "77.78"}, {vs.HHTextBox.Text, vs.GGTextBox.Text, vs.HH2.Text, vs.GG2.Text})
        Assert.Equal("-11.11", vs.A1.Text)
        Assert.Equal(Color.IndianRed, vs.A1.BackColor)
        Assert.Equal("+11.11", vs.A2.Text)
        Assert.Equal(Color.LimeGreen, vs.A2.BackColor)

        ' Chelsea at home, Chelsea away, Liverpool away, Liverpool at home; latest first, each grid showing all rows.
        Dim grids = {vs.RadGridView2, vs.RadGridView3, vs.RadGridView1, vs.RadGridView4}
        Assert.Equal({2, 3, 3, 2}, grids.Select(Function(g) g.Rows.Count))
        Assert.All(grids, Sub(g) Assert.Equal(g.Rows.Count, g.DisplayedRowCount(False)))
        Assert.Equal({"Liverpool", "2:2"}, {vs.RadGridView2.Rows(0).Cells("team2").Value, vs.RadGridView2.Rows(0).Cells("iv").Value})
        Assert.Equal(Color.PaleGreen.ToArgb(), CellColours(vs.RadGridView2, "T", 0)(0))

        ' A new line refills the grids and colours 4 goals under 4.5.
        Execute("INSERT INTO ""#England"" (dat, team1, team2, iv1, iv2, lyg, round) VALUES ('2030.01.01', 'Chelsea', 'Everton', 4, 0, 'Premier League 2012/2013', '6')")
        vs.RadTotal.SelectedIndex = vs.RadTotal.FindStringExact("4.5")
        Assert.Equal(3, vs.RadGridView2.Rows.Count)
        Assert.Equal(Color.FromArgb(255, 192, 128).ToArgb(), CellColours(vs.RadGridView2, "T", 0)(0))
    End Sub

    ' Arsenal played no away game (away share 0); the form still closes, its difference boxes holding their own values.
    <Fact>
    Sub VsClosesWhenATeamTookNoAwayPoints()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.tms1.SelectedValue = "Arsenal"
        main.tms2.SelectedValue = "Liverpool"
        main.RadButton6.PerformClick()
        Dim vs = sport_analyzer.My.MyProject.Forms.Vs
        Assert.Equal({"0", "-24.45", "+24.45"}, {vs.GGTextBox.Text, vs.A1.Text, vs.A2.Text})
        vs.RadButton2.PerformClick()
        Assert.True(vs.IsDisposed)
    End Sub
End Class
