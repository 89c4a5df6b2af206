' Rebuilds a streaks table of per-team run lengths, copies figures from tot_a1 and tot_a2 into
' total_prognosis, and stores downloaded over/under odds in next_games. pasikartoja1 and its home
' and away variants each empty streaks and then loop over the teams in numbering1. For each team
' they write its name into every filtr row, read a query (ztreaks_, ztreaks_home_ or
' ztreaks_away_) and insert one row of counters. prognoze_total_over calls these rebuilds in a
' fixed order and, after each one, copies the query columns into every total_prognosis row. totals
' works alone on next_games. Each routine opens its own connection to the same database file, and
' none sets a return value.
Imports System.Data.OleDb
Module Module2

    ''' <summary>
    ''' For each team row in numbering1, this finds the length of the run of each outcome kind that
    ''' ends at the last row of ztreaks_, and replaces whatever streaks held before. The team name
    ''' is column 1 of numbering1, and an empty numbering1 leaves streaks empty.
    ''' </summary>
    Function pasikartoja1()
        Dim oCon As OleDbConnection
        Dim oCmd As OleDbCommand
        Dim oDR As OleDbDataReader
        Dim oDR3 As OleDbDataReader
        Dim sqlstr As String

        'atidaro ir isvalo isleista
        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        ' No transaction is used, so each statement takes effect as it runs; an exception partway
        ' through leaves streaks holding only the teams inserted so far.
        oCon.Open()
        'istrina 
        sqlstr = "DELETE streaks.*" _
                  & "FROM streaks"

        ' Emptying streaks first means the table ends with one row per numbering1 row read, so two
        ' numbering1 rows with the same name give two streaks rows.
        oCmd = New OleDbCommand(sqlstr, oCon)
        oCmd.ExecuteNonQuery()

        ' oDR stays open for the whole team loop while the update, the ztreaks_ reader and the
        ' insert run on the same connection.
        oCmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nolosses As Integer = 0
            Dim nodraws As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0

            Dim i_goal As Integer = 0
            Dim i_nogoal As Integer = 0
            Dim i_goal_b As Integer = 0
            Dim i_nogoal_b As Integer = 0
            ' This update has no WHERE, so every filtr row gets the current team's name, and it
            ' runs before ztreaks_ is opened for that team.
            sqlstr = "UPDATE filtr SET filtr.streak_team = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.ExecuteNonQuery()
            ' ztreaks_ is read again in full for every team; it is the only source of the counter
            ' values.
            oCmd = New OleDbCommand("SELECT [ztreaks_].* FROM [ztreaks_]", oCon)
            oDR3 = oCmd.ExecuteReader
            ' Each counter starts at 0 for each team (its Dim is inside the team loop), grows while
            ' its condition holds and resets to 0 otherwise. Its final value is therefore the length
            ' of this team's run at the end of ztreaks_, in the order the query returns rows, not a
            ' total. Example: codes 0, 3, 3 leave wins at 2.
            Do While oDR3.Read
                ' The tests come in pairs (= 3 and <> 3, = 1 and <> 1, = 0 and <> 0) that together
                ' cover every row. After any row exactly one counter of each pair is nonzero.
                ' Example: codes 3, 3, 1 leave wins 0 and nowins 1.
                If oDR3(12) = 3 Then
                    wins = wins + 1
                Else
                    wins = 0
                End If
                If oDR3(12) = 1 Then
                    draws = draws + 1
                Else
                    draws = 0
                End If
                If oDR3(12) = 0 Then
                    losses = losses + 1
                Else
                    losses = 0
                End If
                If oDR3(12) <> 3 Then
                    nowins = nowins + 1
                Else
                    nowins = 0
                End If
                If oDR3(12) <> 1 Then
                    nodraws = nodraws + 1
                Else
                    nodraws = 0
                End If
                If oDR3(12) <> 0 Then
                    nolosses = nolosses + 1
                Else
                    nolosses = 0
                End If
                ' With whole-number goal columns the sum is never 2.5, so exactly one of count_o and
                ' count_u grows on each row. Example: 2 + 1 = 3 extends Over, and 1 + 1 = 2 extends
                ' Under.
                If oDR3(3) + oDR3(4) > 2.5 Then
                    count_o = count_o + 1
                Else
                    count_o = 0
                End If
                If oDR3(3) + oDR3(4) < 2.5 Then
                    count_u = count_u + 1
                Else
                    count_u = 0
                End If
                ' Columns 13 and 14 each feed a pair of counters: a nonzero value extends i_goal
                ' or i_goal_b, and zero extends i_nogoal or i_nogoal_b. Example: column 13 values
                ' 2, 0, 1 end with i_goal 1 and i_nogoal 0.
                If oDR3(13) <> 0 Then
                    i_goal = i_goal + 1
                Else
                    i_goal = 0
                End If
                If oDR3(13) = 0 Then
                    i_nogoal = i_nogoal + 1
                Else
                    i_nogoal = 0
                End If
                If oDR3(14) <> 0 Then
                    i_goal_b = i_goal_b + 1
                Else
                    i_goal_b = 0
                End If
                If oDR3(14) = 0 Then
                    i_nogoal_b = i_nogoal_b + 1
                Else
                    i_nogoal_b = 0
                End If

            Loop
            ' The team's reader is closed before the insert and before the next team's pass opens
            ' ztreaks_ again.
            oDR3.Close()


            ' Counters map in order to team name, the three result runs, the three "no" runs,
            ' Over, Under, then the two goal pairs. A team whose ztreaks_ pass returned no rows
            ' still gets a row of zeros.
            sqlstr = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) " _
                & "VALUES(?,?,?,?,?,?,?,?,?,?,?,?,?)"
            oCmd = New OleDbCommand(sqlstr, oCon)
            ' OleDb binds ? placeholders by position, not by name, so the values must stay in the
            ' listed column order.
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.Parameters.AddWithValue("?", wins)
            oCmd.Parameters.AddWithValue("?", draws)
            oCmd.Parameters.AddWithValue("?", losses)
            oCmd.Parameters.AddWithValue("?", nowins)
            oCmd.Parameters.AddWithValue("?", nodraws)
            oCmd.Parameters.AddWithValue("?", nolosses)
            oCmd.Parameters.AddWithValue("?", count_o)
            oCmd.Parameters.AddWithValue("?", count_u)
            oCmd.Parameters.AddWithValue("?", i_goal)
            oCmd.Parameters.AddWithValue("?", i_nogoal)
            oCmd.Parameters.AddWithValue("?", i_goal_b)
            oCmd.Parameters.AddWithValue("?", i_nogoal_b)
            ' There is one insert per team, issued after its pass, so streaks keeps only the final
            ' run lengths and not one row per match.
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()


    End Function
    ''' <summary>
    ''' Same run counting as pasikartoja1, but the rows come from ztreaks_home_. It also empties
    ''' streaks first, so its rows replace those from any earlier rebuild instead of adding to them.
    ''' </summary>
    Function pasikartoja_namuos1()
        Dim oCon As OleDbConnection
        Dim oCmd As OleDbCommand
        Dim oDR As OleDbDataReader
        Dim oDR3 As OleDbDataReader
        Dim sqlstr As String

        'atidaro ir isvalo isleista
        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        'istrina 
        sqlstr = "DELETE streaks.*" _
                  & "FROM streaks"

        ' Emptying streaks means this routine and the other rebuilds cannot have their results
        ' side by side in the table.
        oCmd = New OleDbCommand(sqlstr, oCon)
        oCmd.ExecuteNonQuery()

        oCmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nolosses As Integer = 0
            Dim nodraws As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0

            Dim i_goal As Integer = 0
            Dim i_nogoal As Integer = 0
            Dim i_goal_b As Integer = 0
            Dim i_nogoal_b As Integer = 0
            ' As in the other rebuilds, every filtr row gets the team name before ztreaks_home_ is
            ' read for that team.
            sqlstr = "UPDATE filtr SET filtr.streak_team = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.ExecuteNonQuery()
            oCmd = New OleDbCommand("SELECT [ztreaks_home_].* FROM [ztreaks_home_]", oCon)
            oDR3 = oCmd.ExecuteReader
            Do While oDR3.Read
                ' Each result code extends one of wins, draws and losses and resets the other two,
                ' while each "no" counter counts rows since that code last appeared. Example:
                ' codes 1, 0, 3 end with wins 1, draws 0, losses 0, nowins 0, nodraws 2, nolosses
                ' 1.
                If oDR3(12) = 3 Then
                    wins = wins + 1
                Else
                    wins = 0
                End If
                If oDR3(12) = 1 Then
                    draws = draws + 1
                Else
                    draws = 0
                End If
                If oDR3(12) = 0 Then
                    losses = losses + 1
                Else
                    losses = 0
                End If
                If oDR3(12) <> 3 Then
                    nowins = nowins + 1
                Else
                    nowins = 0
                End If
                If oDR3(12) <> 1 Then
                    nodraws = nodraws + 1
                Else
                    nodraws = 0
                End If
                If oDR3(12) <> 0 Then
                    nolosses = nolosses + 1
                Else
                    nolosses = 0
                End If
                ' Columns 3 and 4 are added and compared with 2.5. Example: 3 + 0 extends count_o
                ' and resets count_u, and 0 + 0 does the reverse.
                If oDR3(3) + oDR3(4) > 2.5 Then
                    count_o = count_o + 1
                Else
                    count_o = 0
                End If
                If oDR3(3) + oDR3(4) < 2.5 Then
                    count_u = count_u + 1
                Else
                    count_u = 0
                End If
                ' A zero in column 13 resets i_goal and extends i_nogoal, and column 14 drives the
                ' _b pair the same way.
                If oDR3(13) <> 0 Then
                    i_goal = i_goal + 1
                Else
                    i_goal = 0
                End If
                If oDR3(13) = 0 Then
                    i_nogoal = i_nogoal + 1
                Else
                    i_nogoal = 0
                End If
                If oDR3(14) <> 0 Then
                    i_goal_b = i_goal_b + 1
                Else
                    i_goal_b = 0
                End If
                If oDR3(14) = 0 Then
                    i_nogoal_b = i_nogoal_b + 1
                Else
                    i_nogoal_b = 0
                End If

            Loop
            ' Closed before the insert and before the next team's read of ztreaks_home_.
            oDR3.Close()


            sqlstr = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) " _
                & "VALUES(?,?,?,?,?,?,?,?,?,?,?,?,?)"
            oCmd = New OleDbCommand(sqlstr, oCon)
            ' Same positional order as in pasikartoja1; a change to the column list must be
            ' matched in all three rebuild routines.
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.Parameters.AddWithValue("?", wins)
            oCmd.Parameters.AddWithValue("?", draws)
            oCmd.Parameters.AddWithValue("?", losses)
            oCmd.Parameters.AddWithValue("?", nowins)
            oCmd.Parameters.AddWithValue("?", nodraws)
            oCmd.Parameters.AddWithValue("?", nolosses)
            oCmd.Parameters.AddWithValue("?", count_o)
            oCmd.Parameters.AddWithValue("?", count_u)
            oCmd.Parameters.AddWithValue("?", i_goal)
            oCmd.Parameters.AddWithValue("?", i_nogoal)
            oCmd.Parameters.AddWithValue("?", i_goal_b)
            oCmd.Parameters.AddWithValue("?", i_nogoal_b)
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()


    End Function
    ''' <summary>
    ''' Away counterpart of pasikartoja_namuos1. It reads ztreaks_away_ and also empties streaks
    ''' first.
    ''' </summary>
    Function pasikartoja_isvykoje1()
        Dim oCon As OleDbConnection
        Dim oCmd As OleDbCommand
        Dim oDR As OleDbDataReader
        Dim oDR3 As OleDbDataReader
        Dim sqlstr As String

        'atidaro ir isvalo isleista
        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        'istrina 
        sqlstr = "DELETE streaks.*" _
                  & "FROM streaks"

        oCmd = New OleDbCommand(sqlstr, oCon)
        oCmd.ExecuteNonQuery()

        oCmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nolosses As Integer = 0
            Dim nodraws As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0

            Dim i_goal As Integer = 0
            Dim i_nogoal As Integer = 0
            Dim i_goal_b As Integer = 0
            Dim i_nogoal_b As Integer = 0
            ' Every filtr row gets the current team's name before ztreaks_away_ is opened.
            sqlstr = "UPDATE filtr SET filtr.streak_team = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.ExecuteNonQuery()
            ' ztreaks_away_ is the only query that differs from the home and overall rebuilds.
            oCmd = New OleDbCommand("SELECT [ztreaks_away_].* FROM [ztreaks_away_]", oCon)
            oDR3 = oCmd.ExecuteReader
            Do While oDR3.Read
                ' Result codes 3, 1 and 0 drive the same three run counters and three "no"
                ' counters as in the other rebuilds.
                If oDR3(12) = 3 Then
                    wins = wins + 1
                Else
                    wins = 0
                End If
                If oDR3(12) = 1 Then
                    draws = draws + 1
                Else
                    draws = 0
                End If
                If oDR3(12) = 0 Then
                    losses = losses + 1
                Else
                    losses = 0
                End If
                If oDR3(12) <> 3 Then
                    nowins = nowins + 1
                Else
                    nowins = 0
                End If
                If oDR3(12) <> 1 Then
                    nodraws = nodraws + 1
                Else
                    nodraws = 0
                End If
                If oDR3(12) <> 0 Then
                    nolosses = nolosses + 1
                Else
                    nolosses = 0
                End If
                ' The goal total threshold of 2.5 splits rows between count_o and count_u, as in
                ' the other routines.
                If oDR3(3) + oDR3(4) > 2.5 Then
                    count_o = count_o + 1
                Else
                    count_o = 0
                End If
                If oDR3(3) + oDR3(4) < 2.5 Then
                    count_u = count_u + 1
                Else
                    count_u = 0
                End If
                If oDR3(13) <> 0 Then
                    i_goal = i_goal + 1
                Else
                    i_goal = 0
                End If
                If oDR3(13) = 0 Then
                    i_nogoal = i_nogoal + 1
                Else
                    i_nogoal = 0
                End If
                If oDR3(14) <> 0 Then
                    i_goal_b = i_goal_b + 1
                Else
                    i_goal_b = 0
                End If
                If oDR3(14) = 0 Then
                    i_nogoal_b = i_nogoal_b + 1
                Else
                    i_nogoal_b = 0
                End If

            Loop
            ' Closed before the insert and the next team's pass.
            oDR3.Close()


            sqlstr = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) " _
                & "VALUES(?,?,?,?,?,?,?,?,?,?,?,?,?)"
            oCmd = New OleDbCommand(sqlstr, oCon)
            ' Binding order must match the thirteen listed columns, as in the other rebuilds.
            oCmd.Parameters.AddWithValue("?", oDR(1))
            oCmd.Parameters.AddWithValue("?", wins)
            oCmd.Parameters.AddWithValue("?", draws)
            oCmd.Parameters.AddWithValue("?", losses)
            oCmd.Parameters.AddWithValue("?", nowins)
            oCmd.Parameters.AddWithValue("?", nodraws)
            oCmd.Parameters.AddWithValue("?", nolosses)
            oCmd.Parameters.AddWithValue("?", count_o)
            oCmd.Parameters.AddWithValue("?", count_u)
            oCmd.Parameters.AddWithValue("?", i_goal)
            oCmd.Parameters.AddWithValue("?", i_nogoal)
            oCmd.Parameters.AddWithValue("?", i_goal_b)
            oCmd.Parameters.AddWithValue("?", i_nogoal_b)
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()


    End Function
    ''' <summary>
    ''' The order of calls matters: each streaks rebuild is followed at once by a read of tot_a1 or
    ''' tot_a2 on a new connection, and the values are stored under the column set tied to that
    ''' rebuild. Swapping two calls would store one rebuild's figures under another's columns.
    ''' </summary>
    Function prognoze_total_over()
        pasikartoja_namuos1()
        MsgBox(123)

        Dim oCon As OleDbConnection
        Dim oCmd As OleDbCommand
        Dim oDR As OleDbDataReader
        Dim sqlstr As String
        ' A new connection is opened after the rebuild routine has closed its own.
        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        oCmd = New OleDbCommand("SELECT [tot_a1].* FROM [tot_a1]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            ' This update has no WHERE, so every total_prognosis row is overwritten for each
            ' tot_a1 row, and only the last row read remains. Example: column 7 values 4 then 2
            ' leave h_over1 at 2.
            sqlstr = "UPDATE total_prognosis SET total_prognosis.h_over1 = ?, total_prognosis.h_under1 = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            ' Columns 7 and 8 of tot_a1 go to h_over1 and h_under1, matching the order of the SET
            ' list.
            oCmd.Parameters.AddWithValue("?", oDR(7))
            oCmd.Parameters.AddWithValue("?", oDR(8))
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()

        ' pasikartoja_namuos runs before tot_a1 is read a second time, and the figures after it go
        ' into the "2" columns and the scoring columns.
        pasikartoja_namuos()

        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        oCmd = New OleDbCommand("SELECT [tot_a1].* FROM [tot_a1]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            sqlstr = "UPDATE total_prognosis SET total_prognosis.h_over2 = ?, total_prognosis.h_under2 = ?, total_prognosis.h_scored = ?, total_prognosis.h_noscored = ?, total_prognosis.h_cleansheet = ?, total_prognosis.h_missedgoal = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(7))
            oCmd.Parameters.AddWithValue("?", oDR(8))
            oCmd.Parameters.AddWithValue("?", oDR(9))
            oCmd.Parameters.AddWithValue("?", oDR(10))
            ' Binding follows the SET list, so column 12 lands in h_cleansheet and column 11 in
            ' h_missedgoal, even though they appear in the opposite order in the query.
            oCmd.Parameters.AddWithValue("?", oDR(12))
            oCmd.Parameters.AddWithValue("?", oDR(11))
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()
        ' The away half begins here: pasikartoja_isvykoje1 rebuilds streaks, and then tot_a2
        ' supplies the a_ columns.
        pasikartoja_isvykoje1()

        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        oCmd = New OleDbCommand("SELECT [tot_a2].* FROM [tot_a2]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            ' Like the home updates, this has no WHERE, so the last tot_a2 row read sets a_over1
            ' and a_under1 in every row.
            sqlstr = "UPDATE total_prognosis SET total_prognosis.a_over1 = ?, total_prognosis.a_under1 = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(7))
            oCmd.Parameters.AddWithValue("?", oDR(8))
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()
        ' pasikartoja_isvykoje runs before tot_a2 is read again, and its figures fill the a_ "2"
        ' and scoring columns.
        pasikartoja_isvykoje()

        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        oCmd = New OleDbCommand("SELECT [tot_a2].* FROM [tot_a2]", oCon)
        oDR = oCmd.ExecuteReader

        Do While oDR.Read
            sqlstr = "UPDATE total_prognosis SET total_prognosis.a_over2 = ?, total_prognosis.a_under2 = ?, total_prognosis.a_scored = ?, total_prognosis.a_noscored = ?, total_prognosis.a_cleansheet = ?, total_prognosis.a_missedgoal = ?"
            oCmd = New OleDbCommand(sqlstr, oCon)
            oCmd.Parameters.AddWithValue("?", oDR(7))
            oCmd.Parameters.AddWithValue("?", oDR(8))
            oCmd.Parameters.AddWithValue("?", oDR(9))
            oCmd.Parameters.AddWithValue("?", oDR(10))
            ' As on the home side, column 12 goes to a_cleansheet and column 11 to a_missedgoal.
            oCmd.Parameters.AddWithValue("?", oDR(12))
            oCmd.Parameters.AddWithValue("?", oDR(11))
            oCmd.ExecuteNonQuery()
        Loop
        oCon.Close()

    End Function
    ''' <summary>
    ''' For each next_games row, this downloads a page built from column 0 and looks for a line
    ''' holding the 2.50 total and a fixed marker text. It writes the over and under odds, as
    ''' strings, into td25 and tm25 of the rows whose http equals that column 0 value.
    ''' </summary>
    Function totals()
        Dim oCon As OleDbConnection
        Dim oCmd As OleDbCommand
        Dim oDR As OleDbDataReader
        oCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\dbase.mdb;")
        oCon.Open()
        oCmd = New OleDbCommand("SELECT [next_games].* FROM [next_games]", oCon)
        oDR = oCmd.ExecuteReader

        ' The odds, cells and the client are declared inside the loop, so each game starts from
        ' fresh values.
        Do While oDR.Read
            Dim sqlstr, line2 As String
            Dim cells() As String
            Dim oddsOver, oddsUnder As String
            Dim client As System.Net.WebClient
            Dim url As String = String.Empty
            client = New System.Net.WebClient()
            ' A fixed onclick fragment is stripped from column 0 before it is added to the site
            ' address, and the section query string selects the over/under odds page.
            url = "http://www.betexplorer.com/" & Replace(oDR(0), " onclick=win(this.href,500,500,0,1); return false;", "") & "&section=uo-odds"
            ' Every game downloads to the same file, overwriting the last one, so only the current
            ' game's page is read. If the download throws, nothing here catches it and totals
            ' stops.
            client.DownloadFile(url, "C:\sport-analyzer\database1.txt")
            ' These zero defaults are never written to the table, because the update runs only
            ' inside the match branch; a game with no matching line keeps its previous td25 and
            ' tm25.
            oddsUnder = 0
            oddsOver = 0
            Using sr As New System.IO.StreamReader("C:\Sport-Analyzer\database1.txt")
                Try
                    Dim line As String
                    Try
                        ' The first line of the file is read into line only, and the tests below
                        ' apply to line2, read fresh on each pass.
                        line = sr.ReadLine()
                        Do While line IsNot Nothing
                            line2 = sr.ReadLine()
                            ' Splitting on '<' leaves the text after each tag opening in its own
                            ' cell, and the odds are then picked by fixed cell positions.
                            cells = line2.Split("<"c)
                            ' Both texts must be on the same line. If several lines match, each
                            ' one runs the update, and the last match is what remains.
                            If InStr(line2, ">2.50<") > 0 And InStr(line2, "bet365") > 0 Then
                                ' If cells(13) ends in a non-digit, the over odds come from
                                ' cells(18). Right keeps the last four characters, so a cell
                                ' ending "1.85" gives "1.85". A matching line with too few cells
                                ' makes an index throw, and the empty Catch then ends this page's
                                ' scan.
                                If Not IsNumeric(Right(cells(13), 1)) Then
                                    oddsOver = Right(cells(18), 4)
                                Else
                                    oddsOver = Right(cells(13), 4)
                                End If
                                ' A second fallback: if the four characters taken still do not
                                ' read as a number, cells(15) supplies them.
                                If Not IsNumeric(oddsOver) Then
                                    oddsOver = Right(cells(15), 4)
                                End If
                                ' The under odds are the first four of the line's last 21
                                ' characters. Example: a line ending in "1.95" followed by 17 more
                                ' characters gives "1.95".
                                oddsUnder = Left(Right(line2, 21), 4)
                                ' The WHERE compares against the raw column 0, before the onclick
                                ' fragment was removed, so it matches the next_games row being
                                ' read.
                                sqlstr = "UPDATE next_games SET next_games.td25 = ?, next_games.tm25 = ? WHERE (((next_games.http)=?))"
                                oCmd = New OleDbCommand(sqlstr, oCon)
                                oCmd.Parameters.AddWithValue("?", oddsOver)
                                oCmd.Parameters.AddWithValue("?", oddsUnder)
                                oCmd.Parameters.AddWithValue("?", oDR(0))
                                oCmd.ExecuteNonQuery()
                            End If
                        Loop
                    Catch ex As Exception
                    End Try
                Finally
                    ' The reader is closed whether the scan ends normally or through the swallowed
                    ' exception, so the next game's download can overwrite the file.
                    sr.Close()
                End Try
                sr.Close()
            End Using
        Loop
        oCon.Close()
    End Function

End Module
