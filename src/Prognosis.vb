' Runs a ten-pass score prediction for the two teams chosen on the Stats form and processes a
' batch of upcoming games, all through one Access database opened by a fixed path. prognoze2
' clears prognosis_rez, calls prognoze, then on each pass calls random_sk, reloads the prognosis
' table into the bound text boxes, turns the A and B values into a predicted score and W/D/L mark,
' and appends one result row. Button2 goes through the upcoming games one by one: it loads each
' game into filtr, rebuilds the rez query, runs the Stats steps and prognoze2, and copies q-score
' rows into next_prognosis. Button3 then appends those rows to next_prognosis_save.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports Telerik.WinControls.UI

Public Class prognosis
    ''' <summary>
    ''' unit1, unit2 and unit3 tally how many of the ten passes came out home win, draw and away
    ''' win, so they are zeroed before the first pass.
    ''' </summary>
    Function prognoze2()
        Dim i As Integer = 0
        unit1.Text = Convert.ToInt16(0)
        unit2.Text = Convert.ToInt16(0)
        unit3.Text = Convert.ToInt16(0)
        Dim myConnection As System.Data.OleDb.OleDbConnection
        Dim SQL As String
        Dim myCommand As OleDbCommand
        myConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        myConnection.Open()
        ' Empties prognosis_rez so that after the loop it holds only this run's ten rows, numbered
        ' 1 to 10.
        SQL = "DELETE prognosis_rez.*FROM prognosis_rez"
        myCommand = New OleDbCommand(SQL, myConnection)
        myCommand.ExecuteNonQuery()
        myConnection.Close()
        prognoze()
        i = 0

        Dim k1 As Double
        Dim k2 As Double
        Dim w As String
        ' i runs from 0 to 9 and Loop Until i > 9 stops after the tenth pass. Each pass opens its
        ' own connection and closes it after the insert.
        Do
            myConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
            myConnection.Open()
            random_sk()
            Me.PrognosisTableAdapter.Fill(Me.DbaseDataSet.prognosis)
            ' Each side's score is the mean of ten bound values rounded to a whole number, with
            ' the fourth box left out. For example, values summing to 14 give 1.4, shown as 1.
            IV1.Text = Math.Round((Convert.ToDouble(A1TextBox.Text) + Convert.ToDouble(A2TextBox.Text) + Convert.ToDouble(A3TextBox.Text) + Convert.ToDouble(A5TextBox.Text) + Convert.ToDouble(A6TextBox.Text) + Convert.ToDouble(A7TextBox.Text) + Convert.ToDouble(A8TextBox.Text) + Convert.ToDouble(A9TextBox.Text) + Convert.ToDouble(A10TextBox.Text) + Convert.ToDouble(A11TextBox.Text)) / 10, 0)
            IV2.Text = Math.Round((Convert.ToDouble(B1TextBox.Text) + Convert.ToDouble(B2TextBox.Text) + Convert.ToDouble(B3TextBox.Text) + Convert.ToDouble(B5TextBox.Text) + Convert.ToDouble(B6TextBox.Text) + Convert.ToDouble(B7TextBox.Text) + Convert.ToDouble(B8TextBox.Text) + Convert.ToDouble(B9TextBox.Text) + Convert.ToDouble(B10TextBox.Text) + Convert.ToDouble(B11TextBox.Text)) / 10, 0)

            ' k1 and k2 keep the unrounded sums and are stored alongside the rounded scores.
            k1 = Convert.ToDouble(A1TextBox.Text) + Convert.ToDouble(A2TextBox.Text) + Convert.ToDouble(A3TextBox.Text) + Convert.ToDouble(A5TextBox.Text) + Convert.ToDouble(A6TextBox.Text) + Convert.ToDouble(A7TextBox.Text) + Convert.ToDouble(A8TextBox.Text) + Convert.ToDouble(A9TextBox.Text) + Convert.ToDouble(A10TextBox.Text) + Convert.ToDouble(A11TextBox.Text)
            k2 = Convert.ToDouble(B1TextBox.Text) + Convert.ToDouble(B2TextBox.Text) + Convert.ToDouble(B3TextBox.Text) + Convert.ToDouble(B5TextBox.Text) + Convert.ToDouble(B6TextBox.Text) + Convert.ToDouble(B7TextBox.Text) + Convert.ToDouble(B8TextBox.Text) + Convert.ToDouble(B9TextBox.Text) + Convert.ToDouble(B10TextBox.Text) + Convert.ToDouble(B11TextBox.Text)
            ' A negative score is moved to the other side when that side is below 2. For example,
            ' IV1 = -2 and IV2 = 1 become 0 and 3. When the other side is already 2 or more, a
            ' score under -1 is just set to 0. Comparing text with numbers here relies on
            ' late-bound conversion to Double.
            If IV1.Text <= -1 And IV2.Text < 2 Then
                IV2.Text = IV1.Text * (-1) + IV2.Text
                IV1.Text = 0
            ElseIf IV1.Text < -1 And IV2.Text >= 2 Then
                IV1.Text = 0
            End If
            ' Same adjustment with the sides swapped. It runs after the first block, so it sees
            ' IV1 as already changed.
            If IV2.Text <= -1 And IV1.Text < 2 Then
                IV1.Text = IV2.Text * (-1) + IV1.Text
                IV2.Text = 0
            ElseIf IV2.Text < -1 And IV1.Text >= 2 Then
                IV2.Text = 0
            End If

            ' This equality test compares the two texts, and the branches below compare them as
            ' Double. The chosen outcome's cell is highlighted green, the other two are reset, its
            ' counter goes up by one, and w gets D, W or L for the result row.
            If IV1.Text = IV2.Text Then
                koefx.BackColor = Color.Green
                koefx.ForeColor = Color.White
                koef1.BackColor = Color.White
                koef2.BackColor = Color.White
                koef1.ForeColor = Color.Black
                koef2.ForeColor = Color.Black
                unit2.Text = Convert.ToDouble(unit2.Text) + 1
                w = "D"
            ElseIf CDbl(IV1.Text) > CDbl(IV2.Text) Then
                koef1.BackColor = Color.Green
                koef1.ForeColor = Color.White
                koefx.BackColor = Color.White
                koefx.ForeColor = Color.Black
                koef2.BackColor = Color.White
                koef2.ForeColor = Color.Black
                unit1.Text = Convert.ToDouble(unit1.Text) + 1
                w = "W"
            ElseIf CDbl(IV1.Text) < CDbl(IV2.Text) Then

                koef2.BackColor = Color.Green
                koef2.ForeColor = Color.White
                koefx.ForeColor = Color.Black
                koefx.BackColor = Color.White
                koef1.ForeColor = Color.Black
                koef1.BackColor = Color.White
                unit3.Text = Convert.ToDouble(unit3.Text) + 1
                w = "L"
            End If


            ' Team names come from the Stats form, which this form reads directly.
            komanda1.Text = Stats.tms1.Text
            Komanda2.Text = Stats.tms2.Text
            Me.TableAdapterManager.UpdateAll(DbaseDataSet)
            ' Catches cases the blocks above leave alone. For example, IV1 = -1 with IV2 = 3 fits
            ' neither branch and is only zeroed here.
            If IV1.Text < 0 Then IV1.Text = 0
            If IV2.Text < 0 Then IV2.Text = 0


            ' OleDb binds ? placeholders by position, so the order of AddWithValue calls must
            ' match the column list. The @ names play no part in binding.
            SQL = "INSERT INTO prognosis_rez (numbr, iv1, iv2, k1, k2, wdlost) VALUES(?, ?, ?, ?, ?, ?)"
            myCommand = New OleDbCommand(SQL, myConnection)
            myCommand.Parameters.AddWithValue("@numbr", CStr(i + 1))
            myCommand.Parameters.AddWithValue("@iv1", IV1.Text)
            myCommand.Parameters.AddWithValue("@iv2", IV2.Text)
            myCommand.Parameters.AddWithValue("@k1", CStr(k1))
            myCommand.Parameters.AddWithValue("@k2", CStr(k2))
            myCommand.Parameters.AddWithValue("@wdlost", w)
            myCommand.ExecuteNonQuery()
            myConnection.Close()

            ' The progress bar goes from 1 to 10 during the loop and is reset to 0 afterwards.
            RadProgressBar1.Value1 = i + 1
            i = i + 1
        Loop Until i > 9
        myConnection.Close()

        RadProgressBar1.Value1 = 0
    End Function

    ''' <summary>
    ''' After the ten passes, the q_score_sub grid is reloaded so it shows the new results.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        prognoze2()
        Q_score_subTableAdapter.Fill(Me.DbaseDataSet._q_score_sub)
    End Sub

    Private Sub prognosis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Game score prediction for " & Stats.tms1.Text & " : " & Stats.tms2.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim myCommand As OleDbCommand
        Dim rs As OleDbDataReader
        Dim sql3 As String
        Dim datt As String
        Dim ss As String

        Dim myConnection As System.Data.OleDb.OleDbConnection
        myConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        myConnection.Open()
        ' next_prognosis is emptied first, so after this handler it holds only the games handled
        ' in this run.
        sql3 = "DELETE next_prognosis.*FROM next_prognosis"
        myCommand = New OleDbCommand(sql3, myConnection)
        myCommand.ExecuteNonQuery()
        ' Called before the query below is opened, presumably to fill next_games_by_date with
        ' games for the current date.
        next_games_frm.nextt(Date.Now, Date.Now)
        myCommand = New OleDbCommand("SELECT [next_games_by_date].* FROM [next_games_by_date]", myConnection)
        rs = myCommand.ExecuteReader
        Do While rs.Read
            ' Column 7 of each game row is used both as countryy in filtr and as part of the table
            ' name for the rez query.
            datt = rs.Item(7)
            ' The UPDATE has no WHERE clause, so every filtr row gets this game's teams. Column 8
            ' is written to both h2h and lygaa, and yn is set to 0.
            sql3 = "UPDATE filtr SET filtr.team1 = ?, filtr.team2 = ?, filtr.h2h = ?, filtr.lygaa = ?, filtr.countryy = ?, filtr.yn = ?"
            myCommand = New OleDbCommand(sql3, myConnection)
            myCommand.Parameters.AddWithValue("@team1", rs.Item(2))
            myCommand.Parameters.AddWithValue("@team2", rs.Item(3))
            myCommand.Parameters.AddWithValue("@h2h", rs.Item(8))
            myCommand.Parameters.AddWithValue("@lygaa", rs.Item(8))
            myCommand.Parameters.AddWithValue("@countryy", datt)
            myCommand.Parameters.AddWithValue("@yn", 0)
            myCommand.ExecuteNonQuery()

            ' From here to the end of the handler, any runtime error is skipped, including a
            ' failed DROP when rez does not exist yet.
            On Error Resume Next
            ' rez is dropped on each game so that CREATE PROC can define it again over this game's
            ' table.
            sql3 = "DROP TABLE rez"
            myCommand = New OleDbCommand(sql3, myConnection)
            myCommand.ExecuteNonQuery()

            Dim conCreateView As OleDb.OleDbConnection = New OleDb.OleDbConnection( _
                "Provider=Microsoft.jet.oledb.4.0;data source=C:\sport-analyzer\dbase.mdb;")
            Dim cmdCreateView As OleDb.OleDbCommand = New OleDb.OleDbCommand( _
                "CREATE PROC rez AS SELECT * FROM [#" & datt & "]", conCreateView)

            ' The query is created only when datt contains no "]", since that character would
            ' close the bracketed table name early.
            If InStr(datt, "]") = 0 Then
                conCreateView.Open()
                cmdCreateView.ExecuteNonQuery()
                conCreateView.Close()
            End If
            ' The Stats steps run in this order before prognoze2, which then reads the data they
            ' prepared.
            Stats.skaic1()
            Stats.skaic2()
            Stats.skaic3()
            prognoze2()
            myCommand = New OleDbCommand("SELECT [q-score].* FROM [q-score]", myConnection)
            Dim rw As OleDbDataReader = myCommand.ExecuteReader
            ' Each q-score row is appended to next_prognosis, with its columns taken by position
            ' in the order the parameters are listed.
            Do While rw.Read
                ss = "INSERT INTO next_prognosis (dat, tim, kom1, kom2, koef1,koefx, koef2, rez1, rez2, units, lyga, country) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                myCommand = New OleDbCommand(ss, myConnection)
                myCommand.Parameters.AddWithValue("@dat", rw.Item(11))
                myCommand.Parameters.AddWithValue("@tim", rw.Item(12))
                myCommand.Parameters.AddWithValue("@kom1", rw.Item(0))
                myCommand.Parameters.AddWithValue("@kom2", rw.Item(1))
                myCommand.Parameters.AddWithValue("@koef1", rw.Item(8))
                myCommand.Parameters.AddWithValue("@koefx", rw.Item(9))
                myCommand.Parameters.AddWithValue("@koef2", rw.Item(10))
                myCommand.Parameters.AddWithValue("@rez1", rw.Item(2))
                myCommand.Parameters.AddWithValue("@rez2", rw.Item(3))
                myCommand.Parameters.AddWithValue("@units", rw.Item(4))
                myCommand.Parameters.AddWithValue("@lyga", rw.Item(5))
                myCommand.Parameters.AddWithValue("@country", rw.Item(7))
                myCommand.ExecuteNonQuery()
            Loop
            rw.Close()
        Loop
        rs.Close()
        myConnection.Close()


        ' Both grids are reloaded once, after every game has been handled.
        Me.Next_prognosisTableAdapter.Fill(Me.DbaseDataSet.next_prognosis)

        Me.Q_score_subTableAdapter.Fill(Me.DbaseDataSet._q_score_sub)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim myConnection As System.Data.OleDb.OleDbConnection
        myConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        myConnection.Open()
        Dim myCommand As OleDbCommand
        Dim s As String
        ' The LEFT JOIN with an Is Null test keeps only rows with no saved match on kom1, kom2 and
        ' dat. Clicking again therefore does not add the same game twice.
        s = "INSERT INTO next_prognosis_save SELECT next_prognosis.* FROM next_prognosis LEFT JOIN next_prognosis_save ON (next_prognosis.kom1 = next_prognosis_save.kom1) AND (next_prognosis.kom2 = next_prognosis_save.kom2) AND (next_prognosis.dat = next_prognosis_save.dat) WHERE (((next_prognosis_save.dat) Is Null))"
        myCommand = New OleDbCommand(s, myConnection)
        myCommand.ExecuteNonQuery()
        myConnection.Close()

    End Sub

    Private Sub RadButton1_Click(sender As System.Object, e As System.EventArgs) Handles RadButton1.Click
        Me.Close()
    End Sub
End Class
