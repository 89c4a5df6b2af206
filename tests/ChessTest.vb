Imports sport_analyzer
Imports System.Drawing

Public Class ChessTest
    Inherits JobTest

    ' "Matrix" shows the league's cross table in table order: each team's home scores in its first row and
    ' its away scores in the second (name and place hidden), its own goals first, under the opponent's place.
    <Fact>
    Sub MatrixShowsTheLeaguesCrossTable()
        LoadLeague("England", "Premier League 2012/2013")
        Dim main = sport_analyzer.My.MyProject.Forms.Stats
        main.RadButton3.PerformClick()
        Dim chess = sport_analyzer.My.MyProject.Forms.Chess
        Dim grid = chess.RadGridView1

        Assert.Equal("Chess table: Premier League 2012/2013", chess.Text)
        Assert.Equal({"Pos.", "Teams", "1", "2", "3", "4", "5", "6"}, grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
        Assert.Equal(12, grid.Rows.Count)
        ' Liverpool, first: at home 1:1 with Everton (3rd), 3:1 with Tottenham (5th); away 2:2 at Chelsea,
        ' 2:1 at Arsenal, 3:1 at Fulham.
        Assert.Equal({"1", "Liverpool", "", "", "1:1", "", "3:1", ""}, Cells(grid, 0))
        Assert.Equal({"1", "Liverpool", "", "2:2", "", "2:1", "", "3:1"}, Cells(grid, 1))
        Assert.Equal("Chelsea", grid.Rows(2).Cells("Team1").Value)
        Assert.Contains(Color.DarkGreen.ToArgb(), CellColours(grid, "4", 1))
        Assert.Contains(Color.DarkGoldenrod.ToArgb(), CellColours(grid, "2", 1))
        Assert.Contains(Color.DarkRed.ToArgb(), CellColours(grid, "1", 9))
        Assert.DoesNotContain(Color.Black.ToArgb(), CellColours(grid, "Team1", 1))

        ' Opened again, the table is rebuilt with the new result.
        chess.RadButton3.PerformClick()
        Execute("INSERT INTO ""#England"" (dat, team1, team2, iv1, iv2, lyg, round) VALUES ('2030.01.01', 'Everton', 'Liverpool', 0, 2, 'Premier League 2012/2013', '6')")
        main.RadButton3.PerformClick()
        grid = sport_analyzer.My.MyProject.Forms.Chess.RadGridView1
        Assert.Equal(12, grid.Rows.Count)
        Assert.Equal({"1", "Liverpool", "", "2:2", "2:0", "2:1", "", "3:1"}, Cells(grid, 1))
    End Sub

    ' The row's visible values as text.
    Private Shared Function Cells(grid As DataGridView, row As Integer) As String()
        Return grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) Convert.ToString(grid.Rows(row).Cells(c.Index).Value)).ToArray()
    End Function
End Class
