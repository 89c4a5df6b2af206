' Handles the buttons, menu items, hover hints and clock timer of the Stats form. The data
' handlers all open the same Jet/Access file. They write the current selection (country, league,
' round or teams) into the filtr table, sometimes rebuild the rez saved query over a per-country
' table, refill typed table adapters of DbaseDataSet and then open another form. Menu items
' forward to the buttons through PerformClick, so both paths run the same code. Button2, which
' Timer1 can also click, repeats the country-and-league setup for every row of countrys and
' fetches results for each one through sport.results.
Imports System.Data.OleDb
Imports Telerik.WinControls.Styles
Imports System.Windows.Forms.ComboBox
Imports System.Threading.Thread
Imports System.IO
Partial Public Class Stats
    Inherits Telerik.WinControls.UI.RadForm

#Region "RadS"
#End Region

    ''' <summary>
    ''' Fetches results for the selected league first. Then, when a league name is shown, it stores
    ''' country and league in filtr, rebuilds rez, runs the three skaic steps and refills the grids.
    ''' A league value that already contains "?" is passed unchanged; any other gets "/results/"
    ''' appended, so "x" becomes "x/results/".
    ''' </summary>
    Private Sub RadButton2_Click(sender As System.Object, e As System.EventArgs) Handles RadButton2.Click
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        RadioButton3.Checked = False

        If InStr(cmb_league.SelectedValue, "?") > 0 Then
            sport.results(cmb_salis.SelectedValue, cmb_league.Text, cmb_league.SelectedValue, 1)
        Else
            sport.results(cmb_salis.SelectedValue, cmb_league.Text, cmb_league.SelectedValue & "/results/", 1)
        End If


        Dim sStrn As String

        Dim tekstas3 As String = cmb_league.Text

        ' With an empty league text nothing in the database changes, and only the rounds list
        ' below is refilled.
        If tekstas3 <> "" Then

            Dim myConnection2 As OleDbConnection
            myConnection2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

            myConnection2.Open()

            ' There is no WHERE clause, so every row of filtr receives the new country and league.
            sStrn = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
            Dim myCommand3 As New OleDbCommand(sStrn, myConnection2)
            myCommand3.Parameters.AddWithValue("@countryy", Replace(cmb_salis.Text, " ", " "))
            myCommand3.Parameters.AddWithValue("@lygaa", tekstas3)

            myCommand3.ExecuteNonQuery()


            ' rez, a table or a saved query, is dropped when it exists and then created again as a
            ' saved query over the selected country's table. The CREATE below would fail if the old
            ' rez were still there.
            If DoesTableExist() Then
                sStrn = "DROP TABLE rez"

                Dim myCommand4 As New OleDbCommand(sStrn, myConnection2)
                myCommand4.ExecuteNonQuery()
            End If

            ' The CREATE runs on a second connection while the first one is still open; both are
            ' closed before the skaic steps.
            Dim myConnection3 As OleDbConnection
            myConnection3 = New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=C:\sport-analyzer\dbase.mdb;")

            ' The table name is the country text with spaces turned into hyphens and a leading #.
            ' For example, "South Korea" becomes [#South-Korea].
            Dim myCommand33 As New OleDbCommand("CREATE PROC rez AS SELECT * FROM [#" & Replace(cmb_salis.Text, " ", "-") & "]", myConnection3)

            myConnection3.Open()

            myCommand33.ExecuteNonQuery()

            myConnection3.Close()

            myConnection2.Close()

            ' These steps and the fills below run only after filtr holds the new selection and rez
            ' points at the new country's table.
            skaic1()
            skaic2()
            skaic3()

            Me.Guest_allTableAdapter.Fill(Me.DbaseDataSet.Guest_all)

            Me.Home_allTableAdapter.Fill(Me.DbaseDataSet.Home_all)

            ' All_table is the only fill here that takes the league name as an argument.
            Me.All_tableTableAdapter.Fill(Me.DbaseDataSet.All_table, cmb_league.Text)

            Me.Team2NewTableAdapter.Fill(Me.DbaseDataSet.Team2New)

            Me.Last_dateTableAdapter.Fill(Me.DbaseDataSet.last_date)

            Me.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)
        End If
        ' Runs whether or not a league name was shown.
        Me.RoundsTableAdapter.Fill(Me.DbaseDataSet.rounds)
        ' From here on, any error jumps to myerr and the rest of the handler is skipped. With no
        ' current grid cell, neither picture changes.
        On Error GoTo myerr
        Dim selectedRowIndex As String = MasterTemplate.CurrentCell.RowIndex

        ' Team pictures are GIF files in a folder per country. The first is named after the Teams
        ' cell of the current grid row, and the second after the tms2 text.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"

        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" + tms2.Text + ".GIF"


myerr:
    End Sub

    ''' <summary>
    ''' For each row of filtr, compares its fifth column (index 4) with the league now shown. On a
    ''' match the next-games form opens at once. Otherwise h2h is first set from lygaa in every
    ''' filtr row and kelias is refilled, with the progress bar stepped up to 4 and then reset to 0.
    ''' The form is shown once per filtr row read.
    ''' </summary>
    Private Sub RadButton4_Click(sender As System.Object, e As System.EventArgs) Handles RadButton4.Click
        Dim myConnection3 As OleDbConnection
        myConnection3 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        myConnection3.Open()

        Dim myCommand3 As New OleDbCommand("SELECT [filtr].* FROM [filtr]", myConnection3)
        Dim myReader1 As OleDbDataReader
        myReader1 = myCommand3.ExecuteReader()

        While (myReader1.Read())


            If myReader1(4) = cmb_league.Text Then
                next_games_frm.Show()
            ElseIf myReader1(4) <> cmb_league.Text Then
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 4
                Dim sStrn As String

                ' The UPDATE runs on the same connection while the reader over filtr is still
                ' open.
                sStrn = "UPDATE filtr SET filtr.h2h = [lygaa];"

                Dim myCommand_11 As New OleDbCommand(sStrn, myConnection3)
                myCommand_11.ExecuteNonQuery()
                ProgressBar1.Value = 1

                Me.KeliasTableAdapter.Fill(Me.DbaseDataSet.kelias)
                ProgressBar1.Value = 2


                ProgressBar1.Value = 4
                next_games_frm.Show()
                ProgressBar1.Value = 0
            End If

        End While
        myReader1.Close()

        myConnection3.Close()
    End Sub

    Private Sub RadButton5_Click(sender As System.Object, e As System.EventArgs) Handles RadButton5.Click


        ' pasikartoja runs to completion before the Streak form is shown.
        pasikartoja()
        Streak.Show()

    End Sub

    ''' <summary>
    ''' Stores both team names in every filtr row with one UPDATE each, then reads h2h_count_all.
    ''' The Vs form is shown for each returned row, whether its count is zero or positive. An empty
    ''' result opens nothing.
    ''' </summary>
    Private Sub RadButton6_Click(sender As System.Object, e As System.EventArgs) Handles RadButton6.Click

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 10
        Dim myConnection2 As OleDbConnection
        myConnection2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

        myConnection2.Open()
        ProgressBar1.Value = 1
        Dim sStrn As String
        sStrn = "UPDATE filtr SET filtr.team1 = ?"

        Dim myCommand3 As New OleDbCommand(sStrn, myConnection2)
        myCommand3.Parameters.AddWithValue("@team1", tms1.Text)
        myCommand3.ExecuteNonQuery()
        ProgressBar1.Value = 2

        sStrn = "UPDATE filtr SET filtr.team2 = ?"

        myCommand3 = New OleDbCommand(sStrn, myConnection2)
        myCommand3.Parameters.AddWithValue("@team2", tms2.Text)
        myCommand3.ExecuteNonQuery()

        Dim myCommand4 As New OleDbCommand("SELECT [h2h_count_all].* FROM [h2h_count_all]", myConnection2)
        Dim myReader4 As OleDbDataReader
        myReader4 = myCommand4.ExecuteReader()
        ' The bar stops at 3 of 10 and is not reset at the end of this handler.
        ProgressBar1.Value = 3
        While (myReader4.Read())
            If myReader4(0) = 0 Then
                Vs.Show()
            ElseIf myReader4(0) > 0 Then
                Vs.Show()
            End If
        End While

        myReader4.Close()

        myConnection2.Close()

    End Sub
    Private Sub RadButton7_Click(sender As System.Object, e As System.EventArgs) Handles RadButton7.Click
        scores.Show()
    End Sub

    Private Sub RadButton3_Click(sender As System.Object, e As System.EventArgs) Handles RadButton3.Click
        Chess.Show()
    End Sub

    Private Sub RadButton8_Click(sender As System.Object, e As System.EventArgs) Handles RadButton8.Click
        sport.Show()
    End Sub

    ''' <summary>
    ''' Writes the chosen round into every filtr row, closes that connection and then refills
    ''' All_table with FillBy5. RadioButton1 is cleared so the first option no longer shows as
    ''' selected.
    ''' </summary>
    Private Sub RoundasComboBox_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles RoundasComboBox.SelectionChangeCommitted
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4

        ProgressBar1.Value = 1
        Dim myConnection2 As OleDbConnection
        myConnection2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

        myConnection2.Open()

        Dim sStrn As String
        sStrn = "UPDATE filtr SET filtr.roundss = ?"

        Dim myCommand3 As New OleDbCommand(sStrn, myConnection2)
        myCommand3.Parameters.AddWithValue("@roundss", RoundasComboBox.SelectedValue)
        myCommand3.ExecuteNonQuery()
        myConnection2.Close()
        RadioButton1.Checked = False

        Me.All_tableTableAdapter.FillBy5(Me.DbaseDataSet.All_table)
        ProgressBar1.Value = 2


        ProgressBar1.Value = 3

        ProgressBar1.Value = 4

        ' If an error jumps to myerr, the reset to 0 below is skipped and the bar stays at 4.
        On Error GoTo myerr
        Dim selectedRowIndex As String = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"

        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" + tms2.Text + ".GIF"

        ProgressBar1.Value = 0
myerr:
    End Sub

    ''' <summary>
    ''' Both branches write h2h from lygaa and the two team names into every filtr row before
    ''' prognosis opens. When the fifth filtr column differs from the shown league, the handler also
    ''' refills kelias and then runs next_games, in that order, before showing the form. As with
    ''' RadButton4, the work repeats for each filtr row read.
    ''' </summary>
    Private Sub RadButton11_Click(sender As System.Object, e As System.EventArgs) Handles RadButton11.Click
        Dim myConnection3 As OleDbConnection
        myConnection3 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        myConnection3.Open()

        Dim myCommand3 As New OleDbCommand("SELECT [filtr].* FROM [filtr]", myConnection3)
        Dim myReader1 As OleDbDataReader
        myReader1 = myCommand3.ExecuteReader()

        While (myReader1.Read())


            If myReader1(4) = cmb_league.Text Then
                Dim sStrn As String
                sStrn = "UPDATE filtr SET filtr.h2h = [lygaa];"

                Dim myCommand_11 As New OleDbCommand(sStrn, myConnection3)
                myCommand_11.ExecuteNonQuery()


                sStrn = "UPDATE filtr SET filtr.team1 = ?"

                Dim myCommand3_1 As New OleDbCommand(sStrn, myConnection3)
                myCommand3_1.Parameters.AddWithValue("@team1", tms1.Text)
                myCommand3_1.ExecuteNonQuery()


                sStrn = "UPDATE filtr SET filtr.team2 = ?"

                Dim myCommand3_2 As New OleDbCommand(sStrn, myConnection3)
                myCommand3_2.Parameters.AddWithValue("@team2", tms2.Text)
                myCommand3_2.ExecuteNonQuery()

                prognosis.Show()
            ElseIf myReader1(4) <> cmb_league.Text Then
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 4
                Dim sStrn As String


                sStrn = "UPDATE filtr SET filtr.h2h = [lygaa];"

                Dim myCommand_11 As New OleDbCommand(sStrn, myConnection3)
                myCommand_11.ExecuteNonQuery()


                sStrn = "UPDATE filtr SET filtr.team1 = ?"

                Dim myCommand11 As New OleDbCommand(sStrn, myConnection3)
                myCommand11.Parameters.AddWithValue("@team1", tms1.Text)
                myCommand11.ExecuteNonQuery()

                sStrn = "UPDATE filtr SET filtr.team2 = ?"

                Dim myCommand12 As New OleDbCommand(sStrn, myConnection3)
                myCommand12.Parameters.AddWithValue("@team2", tms2.Text)
                myCommand12.ExecuteNonQuery()

                ProgressBar1.Value = 1
                Me.KeliasTableAdapter.Fill(Me.DbaseDataSet.kelias)
                ProgressBar1.Value = 2

                next_games()
                ProgressBar1.Value = 4
                prognosis.Show()
                ProgressBar1.Value = 0
            End If

        End While
        myReader1.Close()

        myConnection3.Close()
    End Sub


    ''' <summary>
    ''' Each hover handler shows a short hint in paaiskinimas. The matching leave handler blanks it
    ''' and hides it again.
    ''' </summary>
    Private Sub RadButton1_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton1.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "Head to head teams statistics and graphics"
    End Sub

    Private Sub RadButton6_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton6.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "Home/Away/Total team statistics"
    End Sub

    Private Sub RadButton1_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton1.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton6_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton6.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton5_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton5.MouseHover
        paaiskinimas.Text = "Streaks and sequences statistics"
        paaiskinimas.Visible = True
    End Sub

    Private Sub RadButton5_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton5.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton7_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton7.MouseHover
        paaiskinimas.Text = "League summary statistics"
        paaiskinimas.Visible = True
    End Sub

    Private Sub RadButton7_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton7.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton4_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton4.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "Next soccer matches"
    End Sub

    Private Sub RadButton4_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton4.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton3_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton3.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "League matrix table"
    End Sub

    Private Sub RadButton8_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton8.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "Download/Edit leagues"
    End Sub

    Private Sub RadButton8_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton8.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False

    End Sub

    Private Sub RadButton11_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton11.MouseHover
        paaiskinimas.Text = "Game prediction by statistics"
        paaiskinimas.Visible = True
    End Sub

    Private Sub RadButton11_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton11.MouseLeave
        paaiskinimas.Visible = False
        paaiskinimas.Text = ""
    End Sub

    ''' <summary>
    ''' Menu items call PerformClick on a button, so the menu and the button share one handler and
    ''' one set of side effects.
    ''' </summary>
    Private Sub RadMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem8.Click
        RadButton1.PerformClick()
    End Sub

    Private Sub RadMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem9.Click
        RadButton6.PerformClick()
    End Sub

    Private Sub RadMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem10.Click
        RadButton3.PerformClick()
    End Sub

    Private Sub RadMenuItem15_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem15.Click
        RadButton5.PerformClick()
    End Sub

    Private Sub RadMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem11.Click
        RadButton7.PerformClick()
    End Sub

    Private Sub RadMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem13.Click
        RadButton4.PerformClick()
    End Sub

    Private Sub RadMenuItem14_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem14.Click
        RadButton2.PerformClick()
    End Sub

    Private Sub RadMenuItem17_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem17.Click
        SplashScreen1.Show()
    End Sub

    Private Sub RadButton2_MouseHover(sender As System.Object, e As System.EventArgs) Handles RadButton2.MouseHover
        paaiskinimas.Visible = True
        paaiskinimas.Text = "Start online league results updates"
    End Sub

    Private Sub RadButton2_MouseLeave(sender As Object, e As System.EventArgs) Handles RadButton2.MouseLeave
        paaiskinimas.Text = ""
        paaiskinimas.Visible = False
    End Sub

    Private Sub RadMenuItem18_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem18.Click
        RadButton11.PerformClick()
    End Sub

    ''' <summary>
    ''' Builds a clock string on each tick. Minutes and seconds below 10 get a leading zero, but
    ''' hours do not: 9:05:07 gives "9:05:07" and 14:20:00 gives "14:20:00".
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Dim laikas1 As String = My.Computer.Clock.LocalTime.Hour
        Dim laikas2 As String = My.Computer.Clock.LocalTime.Minute
        Dim laikas3 As String = My.Computer.Clock.LocalTime.Second

        ' laikas2 and laikas3 are strings. The comparison converts them to numbers, and "0" +
        ' joins them as text, so "5" becomes "05".
        If laikas2 < 10 Then
            laikas2 = "0" + laikas2

        End If
        If laikas3 < 10 Then
            laikas3 = "0" + laikas3

        End If
        TextBox1.Text = laikas1 & ":" & laikas2 & ":" & laikas3

        ' An exact match shows prognosis, clicks its Button2 and closes the form again, all within
        ' one tick.
        If TextBox1.Text = "x0:01:00" Then

            prognosis.Show()
            prognosis.Button2.PerformClick()
            prognosis.Close()

        End If


        ' Each matching clock text clicks this form's Button2, which refreshes every country in
        ' turn.
        If TextBox1.Text = "x9:00:00" Then
            Button2.PerformClick()

        End If

        If TextBox1.Text = "x1:00:00" Then
            Button2.PerformClick()

        End If


        If TextBox1.Text = "x10:00:00" Then
            Button2.PerformClick()

        End If
        If TextBox1.Text = "x14:20:00" Then
            Button2.PerformClick()

        End If

        If TextBox1.Text = "x16:53:00" Then
            Button2.PerformClick()

        End If
        If TextBox1.Text = "x21:20:00" Then
            Button2.PerformClick()

        End If
    End Sub


    ''' <summary>
    ''' Switches the home, guest and overall tables to their first-half queries (HT1A and
    ''' firstHalf1). The bar jumps from 1 straight to 4.
    ''' </summary>
    Private Sub firstHT_Click(sender As Object, e As System.EventArgs) Handles firstHT.Click
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4
        ProgressBar1.Value = 1

        Me.Home_allTableAdapter.HT1A(Me.DbaseDataSet.Home_all)

        Me.Guest_allTableAdapter.HT1A(Me.DbaseDataSet.Guest_all)


        Me.All_tableTableAdapter.firstHalf1(Me.DbaseDataSet.All_table)

        ProgressBar1.Value = 4

        ' As in the round handler, an error here leaves the bar at 4 instead of resetting it.
        On Error GoTo myerr
        Dim selectedRowIndex As String = MasterTemplate.CurrentCell.RowIndex

        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"

        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" + tms2.Text + ".GIF"

        ProgressBar1.Value = 0
myerr:
    End Sub

    ''' <summary>
    ''' Works like firstHT_Click, but uses the second-half queries HT2A and SecondHalf1.
    ''' </summary>
    Private Sub SecondHalf_Click(sender As Object, e As System.EventArgs) Handles SecondHalf.Click
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 4
        ProgressBar1.Value = 1
        Me.Home_allTableAdapter.HT2A(Me.DbaseDataSet.Home_all)

        Me.Guest_allTableAdapter.HT2A(Me.DbaseDataSet.Guest_all)


        Me.All_tableTableAdapter.SecondHalf1(Me.DbaseDataSet.All_table)

        ProgressBar1.Value = 4

        On Error GoTo myerr
        Dim selectedRowIndex As String = MasterTemplate.CurrentCell.RowIndex
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" & MasterTemplate.Rows(selectedRowIndex).Cells("Teams").Value & ".GIF"

        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" + cmb_salis.Text + "\" + tms2.Text + ".GIF"

        ProgressBar1.Value = 0
myerr:
    End Sub

    ''' <summary>
    ''' Walks every row of countrys, using column 1 as the country, column 2 as the league and
    ''' column 3 as the results address. For each row it rebuilds rez over that country's table,
    ''' points filtr at the row's country and league, refills Lyg_count and calls sport.results. The
    ''' reader stays open on con while other connections do the writes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click



        Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        Dim con2 As OleDbConnection
        con.Open()

        Dim myCommand2 As New OleDbCommand("SELECT [countrys].* FROM [countrys]", con)

        Dim myReader2 As OleDbDataReader
        myReader2 = myCommand2.ExecuteReader()

        Dim sTaip As String

        While myReader2.Read

            ' Each pass drops the rez left by the previous country before creating its own; a
            ' fresh connection is used for the drop.
            If DoesTableExist() Then

                con2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

                sTaip = "DROP TABLE rez"

                Dim myCommand22 As New OleDbCommand(sTaip, con2)
                con2.Open()
                myCommand22.ExecuteNonQuery()
                con2.Close()

            End If
            Dim myConnection3 As OleDbConnection
            myConnection3 = New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=C:\sport-analyzer\dbase.mdb;")

            ' Uses the same name rule as RadButton2: spaces in the country become hyphens and a #
            ' is put in front.
            Dim myCommand33 As New OleDbCommand("CREATE PROC rez AS SELECT * FROM [#" & Replace(myReader2(1), " ", "-") & "]", myConnection3)

            myConnection3.Open()

            myCommand33.ExecuteNonQuery()

            ' The filtr update shares myConnection3 with the CREATE, so it runs after rez exists
            ' for this country.
            sTaip = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
            Dim myCommand3 As New OleDbCommand(sTaip, myConnection3)
            myCommand3.Parameters.AddWithValue("@countryy", Replace(myReader2(1), " ", " "))
            ' Appending an empty string passes the league to the parameter as text rather than as
            ' the raw cell object.
            myCommand3.Parameters.AddWithValue("@lygaa", myReader2(2) & "")

            myCommand3.ExecuteNonQuery()


            myConnection3.Close()


            ' Lyg_count is refilled after filtr is updated, inside the loop, once per country.
            Me.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)

            ' Same address rule as RadButton2: a value containing "?" is passed unchanged, and any
            ' other gets "/results/" appended.
            If InStr(myReader2(3), "?") > 0 Then
                sport.results(myReader2(1), myReader2(2), myReader2(3), 1)
            Else
                sport.results(myReader2(1), myReader2(2), myReader2(3) & "/results/", 1)
            End If


        End While

        con.Close()

        ' After all countries are processed, database.txt and sub.txt are deleted if present. The
        ' Exists checks skip a file that is already gone.
        Dim fileName As String

        fileName = "C:\sport-analyzer\database.txt"

        If System.IO.File.Exists(fileName) Then

            System.IO.File.Delete(fileName)

        End If

        Dim failas As String

        failas = "C:\sport-analyzer\sub.txt"

        If System.IO.File.Exists(failas) Then

            System.IO.File.Delete(failas)

        End If
    End Sub
End Class
