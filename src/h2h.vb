' Shows a head-to-head comparison of the two teams picked on the Stats form. On load it fills
' typed datasets, has wins1 and wins2 rebuild the running tallies in series1 and series2, fills
' the series table for the chart, then has stats_h2h read an aggregate query into the win, draw
' and over/under bars. Load also colours the percentage and goal-total text boxes by fixed bands.
' The tots combo holds the goal threshold that stats_h2h and the grids' score colouring share, and
' changing it refills the top-eight and result tables. Rad1 and Rad2 choose between the
' h2h_grp_top and h2h_grp queries.
Imports sport_analyzer.dbaseDataSet
Imports sport_analyzer.dbaseDataSetTableAdapters
Imports Telerik.WinControls.Themes
Imports System.Windows.Forms.DataVisualization.Charting
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Docking
Imports System.Data.OleDb
''' <summary>
''' Each of stats_h2h, wins1 and wins2 opens its own connection and closes it before returning, so
''' no connection is held between calls. Team names are read from Stats.tms1 and Stats.tms2 at each
''' use, not stored in this class.
''' </summary>
Public Class h2h

    ' Bold font of the chosen team's name in the top-eight grids, made on first use from the grids' font.
    Private bold As Font

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls, because it creates the
    ''' grids, bars, text boxes and adapters that the handlers below use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reloads the head-to-head bars and captions from a saved query. It runs at load, after each
    ''' tots change and on every Rad1 or Rad2 toggle, so it overwrites every control it sets instead
    ''' of adding to it. Column 0 of the row is the number of meetings and becomes every bar's
    ''' Maximum, so each bar fills by its count out of that total. For example, 3 wins in 8 meetings
    ''' fills three eighths of win1.
    ''' </summary>
    Private Sub stats_h2h()
        ' The database path is fixed in this connection string, and the same string is repeated in
        ' wins1 and wins2, so moving the file means editing all three.
        Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        conn.Open()

        Dim oledbcommand1, oledbcommand2 As OleDbCommand
        Dim oledbdatareader1 As OleDbDataReader


        ' Rad1 checked reads h2h_grp_top, otherwise h2h_grp. Both are read by column position, so
        ' the two queries must keep the same column order.
        If Rad1.IsChecked = True Then
            oledbcommand1 = New OleDbCommand("SELECT [h2h_grp_top].* FROM [h2h_grp_top]", conn)
        Else
            oledbcommand1 = New OleDbCommand("SELECT [h2h_grp].* FROM [h2h_grp]", conn)
        End If

        oledbdatareader1 = oledbcommand1.ExecuteReader()
        ' Every row overwrites the same controls, so with several rows only the last one shows.
        ' With no rows, the bars and captions keep whatever they showed before.
        While oledbdatareader1.Read()

            ' This caption is replaced in the second loop below when there are more than ten
            ' meetings in total.
            Rad1.Text = "Last (" & oledbdatareader1(0) & ") meetings"
            ' win1, winx and win2 take columns 1, 2 and 3. Going by the captions set at the end of
            ' the loop, these are the first team's wins, the draws and the second team's wins.
            win1.Maximum = oledbdatareader1(0)
            win1.Text = oledbdatareader1(1)
            win1.Value1 = oledbdatareader1(1)

            winx.Maximum = oledbdatareader1(0)
            winx.Text = oledbdatareader1(2)
            winx.Value1 = oledbdatareader1(2)

            win2.Maximum = oledbdatareader1(0)
            win2.Text = oledbdatareader1(3)
            win2.Value1 = oledbdatareader1(3)

            ' The over and under bars share the meetings count as Maximum, whichever threshold is
            ' picked.
            over25.Maximum = oledbdatareader1(0)
            under25.Maximum = oledbdatareader1(0)

            ' tots.Text is compared with a number, so late binding converts the text to Double,
            ' and text that is not numeric throws here. Over counts come from columns 7, 8 and 9
            ' and under counts from 10, 11 and 12, one column per threshold in rising order. A
            ' value other than 1.5, 2.5 or 3.5 leaves both bars and their captions as they were.
            If tots.Text = 2.5 Then

                ' For the 2.5 line the pair is columns 8 and 11. Each bar gets the same value as
                ' its text and as its fill.
                over25.Text = oledbdatareader1(8)
                over25.Value1 = oledbdatareader1(8)
                under25.Text = oledbdatareader1(11)
                under25.Value1 = oledbdatareader1(11)

                txt_o25.Text = "Games Over: >2.5"
                txt_u25.Text = "Games Under: <2.5"
            ElseIf tots.Text = 1.5 Then
                ' For the 1.5 line the pair is columns 7 and 10.
                over25.Text = oledbdatareader1(7)
                over25.Value1 = oledbdatareader1(7)
                under25.Text = oledbdatareader1(10)
                under25.Value1 = oledbdatareader1(10)

                txt_o25.Text = "Games Over: >1.5"
                txt_u25.Text = "Games Under: <1.5"
            ElseIf tots.Text = 3.5 Then
                ' For the 3.5 line the pair is columns 9 and 12.
                over25.Text = oledbdatareader1(9)
                over25.Value1 = oledbdatareader1(9)
                under25.Text = oledbdatareader1(12)
                under25.Value1 = oledbdatareader1(12)

                txt_o25.Text = "Games Over: >3.5"
                txt_u25.Text = "Games Under: <3.5"
            End If

            ' Captions use the Stats team names as they are at the time of this call.
            txt_w1.Text = Stats.tms1.Text & " wins"
            txt_x.Text = "Draw"
            txt_w2.Text = Stats.tms2.Text & " wins"
        End While


        ' The second query always reads the full h2h_grp whatever Rad1's state is. It only decides
        ' how the two radio buttons are labelled and whether Rad2 is offered.
        oledbcommand2 = New OleDbCommand("SELECT [h2h_grp].* FROM [h2h_grp]", conn)
        Dim oledbdatareader2 As OleDbDataReader
        oledbdatareader2 = oledbcommand2.ExecuteReader()
        While oledbdatareader2.Read()
            ' With more than ten meetings, Rad1 becomes the last-ten option and Rad2 shows the
            ' full count. For example, 14 meetings gives "Last (10) meetings" and "All (14)
            ' meetings".
            If oledbdatareader2(0) > 10 Then
                Rad1.Text = "Last (10) meetings"
                Rad2.Text = "All (" & oledbdatareader2(0) & ") meetings"
            Else
                ' With ten or fewer meetings, Rad2 is hidden and Rad1 keeps the caption written in
                ' the first loop.
                Rad2.Visible = False
            End If

        End While

        ' The chart caption names the league currently chosen in Stats.cmb_league.
        leag.Text = "Progress chart - " & Stats.cmb_league.Text

        oledbdatareader1.Close()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds series1 as a running score for the first team. Each row of w_home_u adds one,
    ''' nothing or minus one as its column 3 is greater than, equal to or less than its column 4.
    ''' The running total is stored with the row's position. For rows scored 2-1, 1-1 and 0-3, the
    ''' inserted pairs are (1, 1), (2, 1) and (3, 0).
    ''' </summary>
    Private Sub wins1()

        Dim oledbcommand As OleDbCommand
        Dim conn As OleDbConnection
        Dim oledbdatareader As OleDbDataReader
        ' nom numbers the rows from 1. points is the running total, carried across rows and never
        ' reset inside the loop.
        Dim nom As Integer = 0
        Dim points As Single = 0

        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        conn.Open()

        ' series1 is emptied first, so each call replaces the previous pair's tally instead of
        ' appending to it.
        Dim s As String = "DELETE series1.* FROM series1"
        oledbcommand = New OleDbCommand(s, conn)
        oledbcommand.ExecuteNonQuery()

        ' The team name is written into filtr.team1 before w_home_u is read. The UPDATE has no
        ' WHERE clause, so every row of filtr gets the name.
        s = "UPDATE filtr SET filtr.team1 = ?"
        oledbcommand = New OleDbCommand(s, conn)
        ' OleDb binds ? parameters by position, so the "?" name is only a label. AddWithValue
        ' types the parameter from the text value.
        oledbcommand.Parameters.AddWithValue("?", Stats.tms1.Text)
        oledbcommand.ExecuteNonQuery()

        ' Rows are taken in the order the saved query returns them, and that order becomes the nom
        ' sequence and the shape of the chart line.
        oledbcommand = New OleDbCommand("SELECT [w_home_u].* FROM [w_home_u]", conn)

        oledbdatareader = oledbcommand.ExecuteReader()
        While oledbdatareader.Read()

            nom = nom + 1

            ' The column values are compared late-bound. A draw leaves points unchanged; the
            ' middle branch spells that case out.
            If oledbdatareader(3) > oledbdatareader(4) Then
                points = points + 1
            ElseIf oledbdatareader(3) = oledbdatareader(4) Then
                points = points + 0
            ElseIf oledbdatareader(3) < oledbdatareader(4) Then
                points = points - 1
            End If

            ' One INSERT per row. Parameters must be added in column order, nom first and then
            ' points, because they bind by position.
            s = "INSERT INTO series1 (nom, points) VALUES(?, ?)"
            oledbcommand = New OleDbCommand(s, conn)
            oledbcommand.Parameters.AddWithValue("?", nom)
            oledbcommand.Parameters.AddWithValue("?", points)
            oledbcommand.ExecuteNonQuery()
        End While
        oledbdatareader.Close()
        conn.Close()
    End Sub

    ''' <summary>
    ''' The same running tally as wins1, for the second team. The name goes into filtr.team2, the
    ''' rows come from w_home_u2 and the results go into series2. For rows scored 0-0 and 3-1,
    ''' series2 receives (1, 0) and (2, 1).
    ''' </summary>
    Private Sub wins2()
        Dim oledbcommand As OleDbCommand
        Dim conn As OleDbConnection
        Dim oledbdatareader As OleDbDataReader
        Dim nom As Integer = 0
        Dim points As Single = 0

        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        conn.Open()

        ' As in wins1, the UPDATE has no WHERE clause and writes tms2 into team2 of every filtr
        ' row, before w_home_u2 is read.
        Dim s As String = "UPDATE filtr SET filtr.team2 = ?"
        oledbcommand = New OleDbCommand(s, conn)
        oledbcommand.Parameters.AddWithValue("?", Stats.tms2.Text)
        oledbcommand.ExecuteNonQuery()

        ' series2 is emptied before refilling, so repeated loads do not stack old points under new
        ' ones.
        s = "DELETE series2.* FROM series2"
        oledbcommand = New OleDb.OleDbCommand(s, conn)
        oledbcommand.ExecuteNonQuery()

        oledbcommand = New OleDbCommand("SELECT [w_home_u2].* FROM [w_home_u2]", conn)


        oledbdatareader = oledbcommand.ExecuteReader()
        ' Scoring is identical to wins1: +1 when column 3 is greater than column 4, -1 when it is
        ' less, 0 when they are equal.
        While oledbdatareader.Read()

            nom = nom + 1

            If oledbdatareader(3) > oledbdatareader(4) Then
                points = points + 1
            ElseIf oledbdatareader(3) = oledbdatareader(4) Then
                points = points + 0
            ElseIf oledbdatareader(3) < oledbdatareader(4) Then
                points = points - 1
            End If

            ' Parameter order again follows the column list, nom then points.
            s = "INSERT INTO series2 (nom, points) VALUES(?, ?)"
            oledbcommand = New OleDbCommand(s, conn)
            oledbcommand.Parameters.AddWithValue("?", nom)
            oledbcommand.Parameters.AddWithValue("?", points)
            oledbcommand.ExecuteNonQuery()
        End While
        oledbdatareader.Close()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Runs once when the form opens. It fills the table adapters, sets the team pictures and
    ''' window title, builds the series tallies and chart, loads the bar statistics, then colours
    ''' the percentage and goal boxes. Stats.ProgressBar1 is moved from 4 to 10 as steps finish and
    ''' set back to 0 once the tallies are written.
    ''' </summary>
    Private Sub h2h_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Stats.ProgressBar1.Value = 4
        ' The top8_2sum and top8_1sum tables are filled into both DbaseDataSet2 and DbaseDataSet,
        ' so controls bound to either dataset get the same rows.
        Me.Stats_h2h2TableAdapter.Fill(Me.DbaseDataSet.stats_h2h2)
        Stats.ProgressBar1.Value = 5
        Me.Stats_h2hTableAdapter.Fill(Me.DbaseDataSet.stats_h2h)
        Stats.ProgressBar1.Value = 6
        Me.Top8_2sumTableAdapter.Fill(Me.DbaseDataSet2.top8_2sum)
        Stats.ProgressBar1.Value = 7
        Me.Top8_1sumTableAdapter.Fill(Me.DbaseDataSet2.top8_1sum)
        Stats.ProgressBar1.Value = 8
        Me.Top8_2sumTableAdapter.Fill(Me.DbaseDataSet.top8_2sum)
        Stats.ProgressBar1.Value = 9
        Me.Top8_1sumTableAdapter.Fill(Me.DbaseDataSet.top8_1sum)

        ' Each picture path is built from the folder named by Stats.cmb_salis and the team name
        ' plus ".GIF". If the file is missing, WinForms shows the picture box's error image
        ' instead.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & Stats.cmb_salis.Text & "\" & Stats.tms1.Text + ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & Stats.cmb_salis.Text & "\" & Stats.tms2.Text + ".GIF"

        Stats.ProgressBar1.Value = 10
        ' The window title names both teams in the Stats order, first team then second.
        Me.Text = "Head-to-head: " & Stats.tms1.Text & " - " & Stats.tms2.Text

        ' wins1 and wins2 run before the series table is filled, and each one empties and rewrites
        ' its own table.
        wins1()
        wins2()
        ' The progress bar is reset here, so the chart fill and the statistics that follow are not
        ' reflected on it.
        Stats.ProgressBar1.Value = 0
        Me.SeriesTableAdapter.Fill(Me.DbaseDataSet.series)

        ' Chart series 0 and 1 carry the first and second team names in the legend, in the same
        ' order as wins1 and wins2.
        Chart1.Series(0).LegendText = Stats.tms1.Text
        Chart1.Series(1).LegendText = Stats.tms2.Text
        ' stats_h2h runs after the fills, once the rest of the form has its data.
        stats_h2h()

        ' ProxTextBox's text is compared as a number and coloured in ten bands of 10, darkest blue
        ' above 90. Text is white above 50 and black at 50 or below. The top band runs to 105, so
        ' 100 to 105 still gets the darkest colour, while anything above 105 or below 0 keeps its
        ' current colours. For example, 63.4 falls in (60, 70] and gets RGB 72,118,255 with white
        ' text.
        If ProxTextBox.Text > 90 And ProxTextBox.Text <= 105 Then
            ProxTextBox.BackColor = Color.FromArgb(0, 34, 102)
            ProxTextBox.ForeColor = Color.White

        ElseIf ProxTextBox.Text > 80 And ProxTextBox.Text <= 90 Then
            ProxTextBox.BackColor = Color.FromArgb(39, 64, 139)
            ProxTextBox.ForeColor = Color.White

        ElseIf ProxTextBox.Text > 70 And ProxTextBox.Text <= 80 Then
            ProxTextBox.BackColor = Color.FromArgb(58, 95, 205)
            ProxTextBox.ForeColor = Color.White

        ElseIf ProxTextBox.Text > 60 And ProxTextBox.Text <= 70 Then
            ProxTextBox.BackColor = Color.FromArgb(72, 118, 255)
            ProxTextBox.ForeColor = Color.White

        ElseIf ProxTextBox.Text > 50 And ProxTextBox.Text <= 60 Then
            ProxTextBox.BackColor = Color.FromArgb(108, 166, 205)
            ProxTextBox.ForeColor = Color.White

        ElseIf ProxTextBox.Text > 40 And ProxTextBox.Text <= 50 Then
            ProxTextBox.BackColor = Color.FromArgb(126, 192, 238)
            ProxTextBox.ForeColor = Color.Black
        ElseIf ProxTextBox.Text > 30 And ProxTextBox.Text <= 40 Then
            ProxTextBox.BackColor = Color.FromArgb(174, 238, 238)
            ProxTextBox.ForeColor = Color.Black
        ElseIf ProxTextBox.Text > 20 And ProxTextBox.Text <= 30 Then
            ProxTextBox.BackColor = Color.FromArgb(209, 238, 238)
            ProxTextBox.ForeColor = Color.Black
        ElseIf ProxTextBox.Text > 10 And ProxTextBox.Text <= 20 Then
            ProxTextBox.BackColor = Color.FromArgb(224, 238, 238)
            ProxTextBox.ForeColor = Color.Black
        ElseIf ProxTextBox.Text >= 0 And ProxTextBox.Text <= 10 Then
            ' The lowest band includes 0, so a box showing exactly 0 is white with black text.
            ProxTextBox.BackColor = Color.White
            ProxTextBox.ForeColor = Color.Black

        End If

        ' Same ten bands and the same 105 ceiling for the second team's ProxTextBox1.
        If ProxTextBox1.Text > 90 And ProxTextBox1.Text <= 105 Then
            ProxTextBox1.BackColor = Color.FromArgb(0, 34, 102)
            ProxTextBox1.ForeColor = Color.White

        ElseIf ProxTextBox1.Text > 80 And ProxTextBox1.Text <= 90 Then
            ProxTextBox1.BackColor = Color.FromArgb(39, 64, 139)
            ProxTextBox1.ForeColor = Color.White

        ElseIf ProxTextBox1.Text > 70 And ProxTextBox1.Text <= 80 Then
            ProxTextBox1.BackColor = Color.FromArgb(58, 95, 205)
            ProxTextBox1.ForeColor = Color.White

        ElseIf ProxTextBox1.Text > 60 And ProxTextBox1.Text <= 70 Then
            ProxTextBox1.BackColor = Color.FromArgb(72, 118, 255)
            ProxTextBox1.ForeColor = Color.White

        ElseIf ProxTextBox1.Text > 50 And ProxTextBox1.Text <= 60 Then
            ProxTextBox1.BackColor = Color.FromArgb(108, 166, 205)
            ProxTextBox1.ForeColor = Color.White

        ElseIf ProxTextBox1.Text > 40 And ProxTextBox1.Text <= 50 Then
            ProxTextBox1.BackColor = Color.FromArgb(126, 192, 238)
            ProxTextBox1.ForeColor = Color.Black
        ElseIf ProxTextBox1.Text > 30 And ProxTextBox1.Text <= 40 Then
            ProxTextBox1.BackColor = Color.FromArgb(174, 238, 238)
            ProxTextBox1.ForeColor = Color.Black
        ElseIf ProxTextBox1.Text > 20 And ProxTextBox1.Text <= 30 Then
            ProxTextBox1.BackColor = Color.FromArgb(209, 238, 238)
            ProxTextBox1.ForeColor = Color.Black
        ElseIf ProxTextBox1.Text > 10 And ProxTextBox1.Text <= 20 Then
            ProxTextBox1.BackColor = Color.FromArgb(224, 238, 238)
            ProxTextBox1.ForeColor = Color.Black
        ElseIf ProxTextBox1.Text >= 0 And ProxTextBox1.Text <= 10 Then
            ProxTextBox1.BackColor = Color.White
            ProxTextBox1.ForeColor = Color.Black

        End If

        ' Tot1 is coloured by goal total: up to 1.5 light yellow, above 1.5 and below 2.5 khaki,
        ' from 2.5 to below 3.5 pale green, and 3.5 or more green with white text. The four ranges
        ' cover every number, so any numeric text gets a colour. Exactly 2.5 is pale green, while
        ' 2.49 is khaki.
        If Tot1.Text <= 1.5 Then
            Tot1.BackColor = Color.FromArgb(255, 255, 192)
            Tot1.ForeColor = Color.Black
        ElseIf Tot1.Text > 1.5 And Tot1.Text < 2.5 Then
            Tot1.BackColor = Color.Khaki
            Tot1.ForeColor = Color.Black
        ElseIf Tot1.Text >= 2.5 And Tot1.Text < 3.5 Then
            Tot1.BackColor = Color.PaleGreen
            Tot1.ForeColor = Color.Black
        ElseIf Tot1.Text >= 3.5 Then
            Tot1.BackColor = Color.Green
            Tot1.ForeColor = Color.White
        End If

        ' Same goal-total scale for tot2.
        If tot2.Text <= 1.5 Then
            tot2.BackColor = Color.FromArgb(255, 255, 192)
            tot2.ForeColor = Color.Black
        ElseIf tot2.Text > 1.5 And tot2.Text < 2.5 Then
            tot2.BackColor = Color.Khaki
            tot2.ForeColor = Color.Black
        ElseIf tot2.Text >= 2.5 And tot2.Text < 3.5 Then
            tot2.BackColor = Color.PaleGreen
            tot2.ForeColor = Color.Black
        ElseIf tot2.Text >= 3.5 Then
            tot2.BackColor = Color.Green
            tot2.ForeColor = Color.White
        End If

        ' Each difference is the shown percentage minus the average box times 100, rounded to two
        ' places. For example, ProxTextBox 62.5 and Avg1_TextBox 0.55 give 62.5 - 55 = 7.5. It
        ' uses ProxTextBox's unrounded text, because that box is only rounded at the end of this
        ' method.
        plius1.Text = Math.Round(ProxTextBox.Text - (Avg1_TextBox.Text * 100), 2)
        plius2.Text = Math.Round(ProxTextBox1.Text - (Avg2_TextBox.Text * 100), 2)

        ' Positive differences get a leading "+" and green text, so 7.5 shows as "+7.5".
        If plius1.Text > 0 Then
            plius1.Text = "+" & plius1.Text
            plius1.ForeColor = Color.Green
        Else
            ' Zero counts as not positive, so 0 and negative values such as -3 show unsigned-plus
            ' in red.
            plius1.ForeColor = Color.Red
        End If

        If plius2.Text > 0 Then
            plius2.Text = "+" & plius2.Text
            plius2.ForeColor = Color.Green
        Else
            plius2.ForeColor = Color.Red
        End If

        ' Adding 0 forces the text to a number before rounding to two places, so 66.6667 becomes
        ' 66.67. This comes last so that the band colouring and the differences above used the
        ' full value.
        ProxTextBox.Text = Math.Round(ProxTextBox.Text + 0, 2)
        ProxTextBox1.Text = Math.Round(ProxTextBox1.Text + 0, 2)

    End Sub

    ''' <summary>
    ''' Colours the meetings grid cell by cell from the row's iv1 and iv2 scores. Team and side
    ''' columns show win, draw or loss for their side, odds columns are highlighted when their
    ''' outcome happened, and the iv column shows the score and whether the total passed the tots
    ''' threshold.
    ''' </summary>
    Private Sub RadGridView1_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView1.CellFormatting
        ' Telerik reuses cell elements while scrolling, so local colours and draw flags are
        ' cleared first. Without this, a cell could keep the look of a row it showed earlier.
        ' Cells that match no rule below fall back to the theme.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)

        ' Rules are chosen only by the column's FieldName. Each rule reads the row's iv1 and iv2
        ' cells, not the formatted cell's own value.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' Home-side columns are lime green when iv1 beats iv2, yellow on equal scores and coral
        ' otherwise.
        If column.FieldName = "a" Or column.FieldName = "v1" Or column.FieldName = "team1" Then

            If e.CellElement.RowInfo.Cells("iv1").Value > e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("iv1").Value = e.CellElement.RowInfo.Cells("iv2").Value Then

                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If


        End If

        ' Mirror of the block above for the away side. A 2-1 row shows the home columns lime green
        ' and the away columns coral, and a 1-1 row shows both sides yellow.
        If column.FieldName = "b" Or column.FieldName = "v2" Or column.FieldName = "team2" Then

            If e.CellElement.RowInfo.Cells("iv2").Value > e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("iv2").Value = e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If

        End If

        ' Each odds column is LightCyan only for the outcome that happened: koef_1 on a home win,
        ' koef_x on equal scores, koef_2 on an away win. The other two stay white.
        If column.FieldName = "koef_1" Then
            If e.CellElement.RowInfo.Cells("iv1").Value > e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LightCyan
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If

        End If

        If column.FieldName = "koef_x" Then
            If e.CellElement.RowInfo.Cells("iv1").Value = e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LightCyan
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If

        End If

        If column.FieldName = "koef_2" Then
            If e.CellElement.RowInfo.Cells("iv1").Value < e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LightCyan
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If


        End If


        ' The total goals are compared with tots after converting tots to a number. A 2-1 row
        ' totals 3, which is above 2.5 (pale green) but not above 3.5 (khaki). A total equal to
        ' tots is khaki, because the test is strictly greater.
        If column.FieldName = "iv" Then
            If e.CellElement.RowInfo.Cells("iv1").Value + e.CellElement.RowInfo.Cells("iv2").Value > tots.Text Then
                e.CellElement.BackColor = Color.PaleGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Khaki
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' This changes only the displayed text. The iv cell shows the two scores joined by a
        ' colon, so 2 and 1 display as "2:1".
        If column.FieldName = "iv" Then
            e.CellElement.Text = e.CellElement.RowInfo.Cells("iv1").Value.ToString() & ":" & e.CellElement.RowInfo.Cells("iv2").Value.ToString()
        End If
    End Sub

    ''' <summary>
    ''' A new threshold refills the two top-eight tables and the rez results, then reruns stats_h2h
    ''' so the over/under bars and captions move to the chosen line. rez gets the team names in both
    ''' orders, tms1 and tms2 then tms2 and tms1, as its four FillBy arguments.
    ''' </summary>
    Private Sub tots_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tots.SelectedIndexChanged
        Me.Top8_2TableAdapter.Fill(Me.DbaseDataSet1.top8_2)
        Me.Top8_1TableAdapter.Fill(Me.DbaseDataSet1.top8_1)
        Me.RezTableAdapter.FillBy(Me.DbaseDataSet.rez, Stats.tms1.Text, Stats.tms2.Text, Stats.tms2.Text, Stats.tms1.Text)
        stats_h2h()
    End Sub

    Private Sub RadButtonElement1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub RadRadioButton1_ToggleStateChanged(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs)

    End Sub

    Private Sub RadRadioButton2_ToggleStateChanged(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs)

    End Sub

    Private Sub RadRadioButton1_ToggleStateChanged_1(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs)
        stats_h2h()
    End Sub

    Private Sub RadRadioButton2_ToggleStateChanged_1(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs)
        stats_h2h()
    End Sub

    ''' <summary>
    ''' Every change in Rad1's toggle state reloads the statistics. stats_h2h picks its query from
    ''' Rad1.IsChecked at that moment.
    ''' </summary>
    Private Sub Rad1_ToggleStateChanged(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs) Handles Rad1.ToggleStateChanged
        stats_h2h()
    End Sub

    ''' <summary>
    ''' Rad2 changes reload too. stats_h2h reads only Rad1.IsChecked, so what is loaded here still
    ''' depends on Rad1's state.
    ''' </summary>
    Private Sub Rad2_ToggleStateChanged(ByVal sender As Object, ByVal args As Telerik.WinControls.UI.StateChangedEventArgs) Handles Rad2.ToggleStateChanged
        stats_h2h()
    End Sub

    ''' <summary>
    ''' Results of the first team (Stats.tms1) against top-eight sides, coloured from tms1's point
    ''' of view whether it is listed as team1 or team2. The draw branch is checked last. If neither
    ''' team column equals tms1 and the scores differ, no branch runs and the cell keeps the grid's
    ''' own colours.
    ''' </summary>
    Private Sub RadGridView2_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView2.CellFormatting
        ' The font is reset as well, because this handler sets a bold font that would otherwise
        ' stay on reused cells.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.FontProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' The bold font is built once, from the first formatted cell's font. It is then shared
        ' with RadGridView3, so whichever grid formats first decides its base font.
        If bold Is Nothing Then bold = New Font(e.CellElement.Font, FontStyle.Bold)

        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' The team1, sc and team2 cells of a row share one colour. The branches are tested in
        ' order, so when tms1 is team1 and the scores differ, the first two branches decide.
        If column.FieldName = "team1" Or column.FieldName = "sc" Or column.FieldName = "team2" Then
            ' tms1 listed as team1 and scoring more gives lime green. A 2-0 row with tms1 as team1
            ' colours all three cells lime green, until sc is recoloured below.
            If e.CellElement.RowInfo.Cells("team1").Value = Stats.tms1.Text And e.CellElement.RowInfo.Cells("iv1").Value > e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team1").Value = Stats.tms1.Text And e.CellElement.RowInfo.Cells("iv1").Value < e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team2").Value = Stats.tms1.Text And e.CellElement.RowInfo.Cells("iv2").Value > e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team2").Value = Stats.tms1.Text And e.CellElement.RowInfo.Cells("iv2").Value < e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("iv1").Value = e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' Whichever name cell equals tms1 is drawn bold, so the chosen team stands out on either
        ' side of a row.
        If column.FieldName = "team1" Then
            If e.CellElement.RowInfo.Cells("team1").Value = Stats.tms1.Text Then
                e.CellElement.Font = bold
            End If
        End If
        If column.FieldName = "team2" Then
            If e.CellElement.RowInfo.Cells("team2").Value = Stats.tms1.Text Then
                e.CellElement.Font = bold
            End If
        End If

        ' sc was already coloured by the result above. This later block overwrites it, so sc
        ' always ends pale green or khaki by goal total against tots. For example, 1-1 with tots
        ' at 1.5 totals 2 and is pale green.
        If column.FieldName = "sc" Then
            If e.CellElement.RowInfo.Cells("iv1").Value + e.CellElement.RowInfo.Cells("iv2").Value > tots.Text Then
                e.CellElement.BackColor = Color.PaleGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Khaki
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' Same ten bands as ProxTextBox, but the top band ends at 100. Values above 100 or below 0
        ' keep the grid's own colours.
        If column.FieldName = "avg1" Then
            If e.CellElement.RowInfo.Cells("avg1").Value > 90 And e.CellElement.RowInfo.Cells("avg1").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 80 And e.CellElement.RowInfo.Cells("avg1").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 70 And e.CellElement.RowInfo.Cells("avg1").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 60 And e.CellElement.RowInfo.Cells("avg1").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 50 And e.CellElement.RowInfo.Cells("avg1").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 40 And e.CellElement.RowInfo.Cells("avg1").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 30 And e.CellElement.RowInfo.Cells("avg1").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 20 And e.CellElement.RowInfo.Cells("avg1").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 10 And e.CellElement.RowInfo.Cells("avg1").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value >= 0 And e.CellElement.RowInfo.Cells("avg1").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If


        ' Same ten bands for avg2, also ending at 100.
        If column.FieldName = "avg2" Then
            If e.CellElement.RowInfo.Cells("avg2").Value > 90 And e.CellElement.RowInfo.Cells("avg2").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 80 And e.CellElement.RowInfo.Cells("avg2").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 70 And e.CellElement.RowInfo.Cells("avg2").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 60 And e.CellElement.RowInfo.Cells("avg2").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 50 And e.CellElement.RowInfo.Cells("avg2").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 40 And e.CellElement.RowInfo.Cells("avg2").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 30 And e.CellElement.RowInfo.Cells("avg2").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 20 And e.CellElement.RowInfo.Cells("avg2").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 10 And e.CellElement.RowInfo.Cells("avg2").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value >= 0 And e.CellElement.RowInfo.Cells("avg2").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If



    End Sub

    ''' <summary>
    ''' Colours both the Teams and Avg cells of a row by that row's Avg, in the ten bands from 0 to
    ''' 100, so the team name carries its average's colour. For example, Avg 45 gives RGB
    ''' 126,192,238 with black text. Values outside 0 to 100 keep the theme look after the reset.
    ''' </summary>
    Private Sub MasterTemplate_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles MasterTemplate.CellFormatting
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)

        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        If column.FieldName = "Teams" Or column.FieldName = "Avg" Then

            ' Each band is open at its lower end, so exactly 100 is darkest blue and exactly 90
            ' falls into the next band down.
            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value >= 0 And e.CellElement.RowInfo.Cells("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as RadGridView2, but from the second team's (Stats.tms2) side. Cells are lime
    ''' green or coral when tms2 won or lost as either team1 or team2, yellow on equal scores, and
    ''' tms2's name is drawn bold.
    ''' </summary>
    Private Sub RadGridView3_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView3.CellFormatting
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.FontProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' The bold field is shared with RadGridView2 and is created only if neither grid has made
        ' it yet.
        If bold Is Nothing Then bold = New Font(e.CellElement.Font, FontStyle.Bold)

        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        If column.FieldName = "team1" Or column.FieldName = "sc" Or column.FieldName = "team2" Then
            ' The branch order matches RadGridView2: team1 win, team1 loss, team2 win, team2 loss,
            ' then equal scores.
            If e.CellElement.RowInfo.Cells("team1").Value = Stats.tms2.Text And e.CellElement.RowInfo.Cells("iv1").Value > e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team1").Value = Stats.tms2.Text And e.CellElement.RowInfo.Cells("iv1").Value < e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team2").Value = Stats.tms2.Text And e.CellElement.RowInfo.Cells("iv2").Value > e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("team2").Value = Stats.tms2.Text And e.CellElement.RowInfo.Cells("iv2").Value < e.CellElement.RowInfo.Cells("iv1").Value Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("iv1").Value = e.CellElement.RowInfo.Cells("iv2").Value Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' The name cell equal to tms2 is bold, matching how RadGridView2 marks tms1.
        If column.FieldName = "team1" Then
            If e.CellElement.RowInfo.Cells("team1").Value = Stats.tms2.Text Then
                e.CellElement.Font = bold
            End If
        End If
        If column.FieldName = "team2" Then
            If e.CellElement.RowInfo.Cells("team2").Value = Stats.tms2.Text Then
                e.CellElement.Font = bold
            End If
        End If

        ' As in RadGridView2, this runs after the result colouring and replaces sc's colour with
        ' the goal-total one.
        If column.FieldName = "sc" Then
            If e.CellElement.RowInfo.Cells("iv1").Value + e.CellElement.RowInfo.Cells("iv2").Value > tots.Text Then
                e.CellElement.BackColor = Color.PaleGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Khaki
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' Same avg1 bands as RadGridView2, ending at 100.
        If column.FieldName = "avg1" Then
            If e.CellElement.RowInfo.Cells("avg1").Value > 90 And e.CellElement.RowInfo.Cells("avg1").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 80 And e.CellElement.RowInfo.Cells("avg1").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 70 And e.CellElement.RowInfo.Cells("avg1").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 60 And e.CellElement.RowInfo.Cells("avg1").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 50 And e.CellElement.RowInfo.Cells("avg1").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 40 And e.CellElement.RowInfo.Cells("avg1").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 30 And e.CellElement.RowInfo.Cells("avg1").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 20 And e.CellElement.RowInfo.Cells("avg1").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value > 10 And e.CellElement.RowInfo.Cells("avg1").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg1").Value >= 0 And e.CellElement.RowInfo.Cells("avg1").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If


        If column.FieldName = "avg2" Then
            If e.CellElement.RowInfo.Cells("avg2").Value > 90 And e.CellElement.RowInfo.Cells("avg2").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 80 And e.CellElement.RowInfo.Cells("avg2").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 70 And e.CellElement.RowInfo.Cells("avg2").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 60 And e.CellElement.RowInfo.Cells("avg2").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 50 And e.CellElement.RowInfo.Cells("avg2").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 40 And e.CellElement.RowInfo.Cells("avg2").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 30 And e.CellElement.RowInfo.Cells("avg2").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 20 And e.CellElement.RowInfo.Cells("avg2").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value > 10 And e.CellElement.RowInfo.Cells("avg2").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("avg2").Value >= 0 And e.CellElement.RowInfo.Cells("avg2").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Identical rules to MasterTemplate_CellFormatting, applied to RadGridView4. The Teams and Avg
    ''' cells take the colour band of the row's Avg; Avg 90 lands in (80, 90] and gets RGB 39,64,139
    ''' with white text.
    ''' </summary>
    Private Sub RadGridView4_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView4.CellFormatting
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)

        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        If column.FieldName = "Teams" Or column.FieldName = "Avg" Then

            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value >= 0 And e.CellElement.RowInfo.Cells("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes this head-to-head window.
    ''' </summary>
    Private Sub RadButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton2.Click
        Me.Close()
    End Sub
End Class
