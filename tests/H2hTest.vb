Imports sport_analyzer

Public Class H2hTest
    Inherits JobTest

    <Fact>
    Sub H2hShowsMeetingsFormAndTopEight()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.tms1.Text = "Arsenal"
        main.tms2.Text = "Tottenham"
        ' RadButton1 opens the head-to-head form for the two team names typed into tms1 and tms2.
        main.RadButton1.PerformClick()
        Dim f = sport_analyzer.My.MyProject.Forms.h2h
        Assert.True(f.Visible)
        ' One meeting, Arsenal 2:1 Tottenham.
        Assert.Equal({1, 0, 0}, {f.win1.Value1, f.winx.Value1, f.win2.Value1})
        ' With the default line of 2.5, the three goals of the 2:1 meeting count as over.
        Assert.Equal({1, 0}, {f.over25.Value1, f.under25.Value1})
        Assert.Equal(1, f.RadGridView1.Rows.Count)
        ' Arsenal: W W D L D, Tottenham: L L L D L; all six sides are in the top eight.
        Assert.Equal({1.0, 2, 2, 1, 1}, f.DbaseDataSet.series.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("points1"))))
        Assert.Equal(-4.0, CDbl(f.DbaseDataSet.series.Rows(4)("points2")))
        Assert.Equal("Arsenal", f.Chart1.Series(0).LegendText)
        Assert.Equal(5, f.RadGridView2.Rows.Count)
        Assert.Equal(5, f.RadGridView3.Rows.Count)
        ' Changing the totals line recounts at once, with no button press: three goals are now
        ' under 3.5, and the label follows the new line.
        f.tots.Text = "3.5"
        Assert.Equal({0, 1}, {f.over25.Value1, f.under25.Value1})
        Assert.Equal("Games Over: >3.5", f.txt_o25.Text)
    End Sub

    <Fact>
    Sub H2hOfTeamsThatNeverMetSaysNoGames()
        ' These lines are added to the site's data before the league is downloaded, so Reading is
        ' stored with a single result against Fulham and never meets Arsenal.
        Site.Add("team|premier-league-2012-2013|1007|Reading")
        Site.Add("result|premier-league-2012-2013|0|5|-7|Reading|Fulham|1:0|2.10|3.30|3.40")
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.tms1.Text = "Reading"
        main.tms2.Text = "Arsenal"
        ' With no meetings, the button shows a message instead of the form, and MessageShownBy
        ' closes the box and returns its text.
        Assert.Equal("No games", MessageShownBy(Sub() main.RadButton1.PerformClick()))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) x.Name = "h2h")
    End Sub
End Class
