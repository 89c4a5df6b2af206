' Drives the statistics form. Picking a country or a league writes the choice into the filtr
' table, runs further database steps and refills the bound DbaseDataSet tables. Grid, combo and
' radio button changes point the two picture boxes at team logo files and reload All_table. A
' button writes two chosen teams to filtr and opens h2h when h2h_count_all reports games, and a
' formatting handler colors the results grid. All handlers share the progress bar, the combo texts
' and DbaseDataSet, and each database write comes before the fills that follow it.
Imports System.Data.OleDb

Partial Public Class Stats
    Inherits Telerik.WinControls.UI.RadForm

    Private Sub RadGridView3_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView3.CellFormatting
        ' Telerik reuses cell elements as the grid scrolls, so local colors and draw flags are
        ' cleared first; otherwise a cell would keep the colors of whatever row it showed before
        ' when no branch below matches.
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        Dim dataColumn As Telerik.WinControls.UI.GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, Telerik.WinControls.UI.GridViewDataColumn)

        ' The iv and Diff cells are colored from the row's diff value: above zero is lime green,
        ' exactly zero is yellow, and anything below zero is coral.
        If dataColumn.FieldName = "iv" Or dataColumn.FieldName = "Diff" Then
            If e.CellElement.RowInfo.Cells("diff").Value > 0 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("diff").Value = 0 Then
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

        ' Only positive values get an explicit sign: a diff of 3 displays as "+3", while -2 and 0
        ' keep their default text.
        If dataColumn.FieldName = "Diff" Then
            If e.CellElement.RowInfo.Cells("diff").Value > 0 Then
                e.CellElement.Text = "+" & e.CellElement.RowInfo.Cells("diff").Value
            End If
        End If

        ' The team1 and Avg cells are banded in steps of 10 by the row's Avg, each band open at
        ' the bottom and closed at the top. An Avg of 85 falls in the 80 to 90 band and gets the
        ' second darkest blue, while exactly 80 drops to the band below.
        If dataColumn.FieldName = "team1" Or dataColumn.FieldName = "Avg" Then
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
                ' From this band down the backgrounds are light, so the text switches from white
                ' to black.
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
    Private Sub RadMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem3.Click

        Me.Close()


    End Sub

    Private Sub RadMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem4.Click
        ' The form is hidden rather than closed, so it and its loaded data stay alive while sport
        ' is shown.
        Me.Hide()
        sport.Show()



    End Sub

    Private Sub cmb_salis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_salis.SelectedIndexChanged
        ' Reloads local_leagues for the newly chosen cmb_salis text before anything else reads the
        ' league combo.
        Local_leaguesTableAdapter.Fill(DbaseDataSet.local_leagues, cmb_salis.Text)
        Dim lyg As String
        Dim sl As String

        lyg = cmb_league.Text
        sl = cmb_salis.Text
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 10
        ProgressBar1.Value = 0
        ' The fills below use All_table's plain Fill, which is the fill RadioButton1 uses, so the
        ' radio selection is reset to match the data being loaded.
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        RadioButton3.Checked = False

        'request choice query

        If (lyg <> "") Then
            ProgressBar1.Value = 1

            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
            con.Open()


            ' With OleDb the ? placeholders bind by position in the order parameters are added,
            ' not by name. The UPDATE has no WHERE, so every row of filtr receives the current
            ' selection before the later steps run.
            Dim query As String = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
            Dim cmd As OleDbCommand
            cmd = New OleDb.OleDbCommand(query, con)
            cmd.Parameters.AddWithValue("countryy", If(Replace(sl, " ", " "), ""))
            cmd.Parameters.AddWithValue("lygaa", lyg)
            cmd.ExecuteNonQuery()

            ' rez, a table or a saved query, is dropped only when it exists.
            If DoesTableExist() Then
                query = "DROP TABLE rez"
                cmd = New OleDb.OleDbCommand(query, con)
                cmd.ExecuteNonQuery()
            End If

            Dim ccmd As OleDbCommand
            Dim cconn As OleDbConnection
            cconn = New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=C:\sport-analyzer\dbase.mdb;")
            ' The saved query rez is recreated to select everything from the table named "#" plus
            ' the country text, with spaces turned into hyphens and any "]" removed so the name
            ' cannot close the bracket early. For example "New Land" becomes [#New-Land]. The drop
            ' above must come first, because Jet fails to create an object whose name is already
            ' taken.
            ccmd = New OleDbCommand("CREATE PROC rez AS SELECT * FROM [#" & Replace(Replace(sl, " ", "-"), "]", "") & "]", cconn)
            cconn.Open()
            ccmd.ExecuteNonQuery()
            cconn.Close()

            ProgressBar1.Value = 2

            ' Receives the same hyphenated country text used in the table name above, but with "]"
            ' left in.
            sport.cempionatas_sport(Replace(cmb_salis.Text, " ", "-"))
            ProgressBar1.Value = 3

            ' skaic1, skaic2 and skaic3 run after filtr and rez are updated, and before the
            ' dataset fills that follow.
            skaic1()
            ProgressBar1.Value = 4
            skaic2()
            ProgressBar1.Value = 5
            skaic3()
            ProgressBar1.Value = 6
            All_tableTableAdapter.Fill(DbaseDataSet.All_table, cmb_league.Text) ' sql programa
            ProgressBar1.Value = 7
            Guest_allTableAdapter.Fill(DbaseDataSet.Guest_all)      ' sql programa
            ProgressBar1.Value = 8
            Home_allTableAdapter.Fill(DbaseDataSet.Home_all)      ' sql programa
            ProgressBar1.Value = 9
            Team2NewTableAdapter.Fill(DbaseDataSet.Team2New)      ' sql programa
            ProgressBar1.Value = 10
            ' These two fills run after the bar has reached its maximum of 10, so they add no
            ' visible step.
            Lyg_countTableAdapter.Fill(DbaseDataSet.Lyg_count)
            Last_dateTableAdapter.Fill(DbaseDataSet.last_date)

            ProgressBar1.Value = 0
            con.Close()
        End If
        RoundsTableAdapter.Fill(DbaseDataSet.rounds)

        ' From here on, any runtime error jumps to aaa and ends the handler silently. One example
        ' is the grid having no current cell, in which case the pictures keep their previous
        ' images.
        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        ' The logo path is the pix folder, then the country text as a subfolder, then the team
        ' name with a .GIF extension. Country X and team Y gives C:\Sport-Analyzer\pix\X\Y.GIF.
        ' PictureBox1 follows the selected grid row's Teams cell, and PictureBox2 follows tms2.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"

aaa:


    End Sub

    ''' <summary>
    ''' Same flow as the country change, but it does not reload local_leagues, rebuild rez or call
    ''' cempionatas_sport. The bar runs from 0 to 5 instead of 0 to 10.
    ''' </summary>
    Private Sub cmb_league_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_league.SelectedIndexChanged
        Dim lyg As String
        Dim sl As String

        lyg = cmb_league.Text
        sl = cmb_salis.Text
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 5
        ProgressBar1.Value = 0
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        RadioButton3.Checked = False


        If (lyg <> "") Then


            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
            con.Open()


            Dim query As String = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
            Dim cmd As OleDbCommand
            cmd = New OleDb.OleDbCommand(query, con)
            cmd.Parameters.AddWithValue("countryy", If(Replace(sl, " ", " "), ""))
            cmd.Parameters.AddWithValue("lygaa", lyg)
            cmd.ExecuteNonQuery()

            ' Here the filtr connection is closed before the calculations run, and the skaic calls
            ' are not reflected in the progress bar.
            con.Close()
            skaic1()
            skaic2()
            skaic3()

            ProgressBar1.Value = 1
            Guest_allTableAdapter.Fill(DbaseDataSet.Guest_all)      ' sql programa
            ProgressBar1.Value = 2
            Home_allTableAdapter.Fill(DbaseDataSet.Home_all)      ' sql programa
            ProgressBar1.Value = 3
            All_tableTableAdapter.Fill(DbaseDataSet.All_table, cmb_league.Text) ' sql programa
            ProgressBar1.Value = 4
            Team2NewTableAdapter.Fill(DbaseDataSet.Team2New)      ' sql programa
            Last_dateTableAdapter.Fill(DbaseDataSet.last_date)
            Lyg_countTableAdapter.Fill(DbaseDataSet.Lyg_count)
            ProgressBar1.Value = 5


            ProgressBar1.Value = 0
        End If
        RoundsTableAdapter.Fill(DbaseDataSet.rounds)

        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"

aaa:


    End Sub

    ''' <summary>
    ''' Keeps PictureBox1 in step with the selected grid row. Errors, such as a missing current cell
    ''' or a row without a Teams cell, leave the image unchanged.
    ''' </summary>
    Private Sub MasterTemplate_CurrentCellChanged(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CurrentCellChangedEventArgs) Handles MasterTemplate.CurrentCellChanged
        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"

aaa:
    End Sub

    Private Sub tms2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tms2.SelectedIndexChanged
        On Error GoTo aaa
        ' Shares the same path scheme as the other handlers, so the file name must match tms2's
        ' text exactly.
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"

aaa:
    End Sub

    ''' <summary>
    ''' Each radio button reloads All_table for the current league with its own fill: Fill here,
    ''' Fill_H for RadioButton2 and Fill_G for RadioButton3.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4
        ProgressBar1.Value = 1
        All_tableTableAdapter.Fill(DbaseDataSet.All_table, cmb_league.Text) ' sql programa
        ProgressBar1.Value = 2
        Guest_allTableAdapter.Fill(DbaseDataSet.Guest_all)      ' sql programa
        ProgressBar1.Value = 3
        Home_allTableAdapter.Fill(DbaseDataSet.Home_all)      ' sql programa
        ProgressBar1.Value = 4


        ' The error trap is set only after the fills, so a failing fill still raises an error. If
        ' the picture code fails instead, the jump to aaa skips the reset and the bar stays at 4.
        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"

        ProgressBar1.Value = 0
aaa:

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4
        ProgressBar1.Value = 1
        All_tableTableAdapter.Fill_H(DbaseDataSet.All_table, cmb_league.Text) ' sql programa h
        ProgressBar1.Value = 2
        Guest_allTableAdapter.Fill(DbaseDataSet.Guest_all)      ' sql programa
        ProgressBar1.Value = 3
        Home_allTableAdapter.Fill(DbaseDataSet.Home_all)      ' sql programa
        ProgressBar1.Value = 4

        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"


        ProgressBar1.Value = 0
aaa:

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4
        ProgressBar1.Value = 1
        ' Unlike the other two radio buttons, this one leaves Guest_all and Home_all as they are,
        ' so the bar jumps from 1 straight to 4.
        All_tableTableAdapter.Fill_G(DbaseDataSet.All_table, cmb_league.Text) ' sql programa g
        ProgressBar1.Value = 4

        On Error GoTo aaa

        Dim selectedRowIndex As String
        selectedRowIndex = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"


        ProgressBar1.Value = 0
aaa:

    End Sub

    Private Sub tms1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tms1.SelectedIndexChanged
        On Error GoTo aaa
        ' PictureBox1 is also set from the selected grid row, so it shows whichever of tms1 and
        ' the grid selection changed last.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms1.Text & ".GIF"

aaa:
    End Sub

    Private Sub RadMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem7.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Stores the two chosen teams in filtr, then reads the first column of each h2h_count_all row
    ''' as a game count. A count of 0 shows "No games" and resets the bar, while a count above 0
    ''' opens h2h, leaving the bar at 3.
    ''' </summary>
    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 10
        Dim cmd As OleDbCommand
        Dim connn As OleDbConnection
        connn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        connn.Open()
        ProgressBar1.Value = 1
        Dim reader As OleDbDataReader


        ' Two separate UPDATEs with no WHERE each write one column into every filtr row, and both
        ' finish before h2h_count_all is read below.
        Dim query As String = "UPDATE filtr SET filtr.team1 = ?"
        cmd = New OleDb.OleDbCommand(query, connn)
        cmd.Parameters.AddWithValue("team1", tms1.Text)
        cmd.ExecuteNonQuery()
        ProgressBar1.Value = 2
        query = "UPDATE filtr SET filtr.team2 = ?"
        cmd = New OleDb.OleDbCommand(query, connn)
        cmd.Parameters.AddWithValue("team2", tms2.Text)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("SELECT [h2h_count_all].* FROM [h2h_count_all]", connn)
        reader = cmd.ExecuteReader()
        ProgressBar1.Value = 3
        ' The check runs once per returned row, so a result with several rows can show the message
        ' or open h2h more than once, and an empty result does neither.
        While reader.Read()
            If reader(0) = 0 Then
                MsgBox("No games")
                ProgressBar1.Value = 0
            ElseIf reader(0) > 0 Then
                h2h.Show()
            End If
        End While
        reader.Close()
        connn.Close()

    End Sub
End Class
