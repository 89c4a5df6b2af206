Imports sport_analyzer

' The main form's menu: each item reaches what its button does.
Public Class MenuTest
    Inherits JobTest

    ' Opens the menu along the captions, as a user does.
    Private Shared Function Item(ParamArray captions() As String) As ToolStripMenuItem
        ' Each caption is searched only among the current level's items, and its drop-down becomes
        ' the next level to search. Single throws if a caption is missing or appears twice at one
        ' level.
        Dim items = sport_analyzer.My.MyProject.Forms.Stats.RadMenu1.Items
        Dim found As ToolStripMenuItem = Nothing
        For Each caption In captions
            found = items.OfType(Of ToolStripMenuItem).Single(Function(i) i.Text = caption)
            items = found.DropDownItems
        Next
        ' This is the last caption's item, or Nothing when no captions are given.
        Return found
    End Function

    <Fact>
    Sub SummaryAboutAndMatrixOpenFromTheMenu()
        LoadLeague("England", "Premier League 2012/2013")
        ' Summary opens the scores form for the league on the main form, and its 15 games are the
        ' league's stored results.
        Item("Statistics", "Summary").PerformClick()
        Dim summary = sport_analyzer.My.MyProject.Forms.scores
        Assert.Equal("Summary: Premier League 2012/2013", summary.Text)
        Assert.Equal("15", summary.games.Text)
        Item("Help", "About").PerformClick()
        Dim about = sport_analyzer.My.MyProject.Forms.SplashScreen1
        Assert.Equal("Sport Analyzer", about.ApplicationTitle.Text)
        Assert.StartsWith("Version 1.", about.Version.Text)
        Item("Statistics", "Matrix table").PerformClick()
        Assert.True(sport_analyzer.My.MyProject.Forms.Chess.Visible)
    End Sub

    <Fact>
    Sub ExitClosesTheMainForm()
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.Show()
        ' Exit disposes the main form rather than only hiding it.
        Item("File", "Exit").PerformClick()
        Assert.True(main.IsDisposed)
    End Sub
End Class
