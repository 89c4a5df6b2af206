' Works on an Access database at a fixed path through the Jet 4.0 OLE DB provider, turning
' per-team run lengths into the streaks table and copying query results into the prognosis table.
' The three pasikartoja functions each empty streaks and refill it with one row per numbering1
' team. For each team they first write the team name into filtr.streak_team and then scan ztreaks,
' ztreaks_home or ztreaks_away. prognoze reads a series of saved queries into prognosis columns
' and calls pasikartoja_namuos and then pasikartoja_isvykoje between its steps, so streaks holds
' the away rows when it returns. random_sk fills a9 and b9, and DoesTableExist reports whether a
' table named rez exists.
Imports System.Data.OleDb

Module Module1
   ''' <summary>
   ''' Empties streaks and then handles each numbering1 row in turn. It stores field 1 as the team
   ''' name in every filtr row, scans ztreaks, and inserts one streaks row holding the twelve
   ''' counters. Because streaks is emptied first, a later call replaces these rows rather than
   ''' adding to them, and a team listed twice in numbering1 gets two rows. Declared without As and
   ''' never assigned, it returns Nothing, so its result lives only in the table.
   ''' </summary>
   Public Function pasikartoja()
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim rdr, rdr3 As OleDbDataReader
        Dim sql As String


        ' Each function opens its own connection with this same fixed path, so moving the database
        ' file means changing every copy of this string.
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' Clearing streaks before the loop means that, after this function, the table holds only
        ' the rows inserted below.
        sql = "DELETE streaks.*FROM streaks"
        cmd = New OleDbCommand(sql, con)
        cmd.ExecuteNonQuery()
        ' rdr stays open for the whole team loop while the UPDATE, the inner reader and the INSERT
        ' run on the same connection; field 1 of each row is the team name.
        cmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nodraws As Integer = 0
            Dim nolosses As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0
            Dim goal_a_plus As Integer = 0
            Dim goal_a_minus As Integer = 0
            Dim goal_b_plus As Integer = 0
            Dim goal_b_minus As Integer = 0

            ' No WHERE clause, so every filtr row gets the current team's name. This runs before
            ' ztreaks is opened, so if that query reads filtr it sees this team.
            sql = "UPDATE filtr SET filtr.streak_team = ?"
            cmd = New OleDbCommand(sql, con)
            ' Concatenating with an empty string passes the name as text.
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()

            ' Re-run for each team. If it returns no rows, the loop body never runs and the team
            ' is inserted with all twelve counters at 0.
            cmd = New OleDbCommand("SELECT [ztreaks].* FROM [ztreaks]", con)
            rdr3 = cmd.ExecuteReader()
            Do While rdr3.Read = True


                ' Each counter starts at 0 for each team (its Dim is inside the team loop), grows while
                ' its condition holds and drops to zero as soon as it fails. After the loop it holds
                ' the length of this team's run at the end of the rows, in the order the query returns
                ' them, so the query's sort order decides which run
                ' counts as current. Example: field 12 reading 1, 3, 3, 0, 3, 3 leaves wins
                ' at 2, losses at 0, nowins at 0 and nolosses at 2.
                If rdr3(12) = 3 Then wins = wins + 1 Else wins = 0
                ' Field values come back as Object, so these comparisons and the sums below are
                ' resolved at run time, which needs Option Strict Off for this file.
                If rdr3(12) = 1 Then draws = draws + 1 Else draws = 0
                If rdr3(12) = 0 Then losses = losses + 1 Else losses = 0
                ' The no-counters are complements of the three above. After any row, exactly one
                ' of wins and nowins is positive, and the same holds for draws/nodraws and
                ' losses/nolosses, so one kind of run always cuts its pair back to zero.
                If rdr3(12) <> 3 Then nowins = nowins + 1 Else nowins = 0
                If rdr3(12) <> 1 Then nodraws = nodraws + 1 Else nodraws = 0
                If rdr3(12) <> 0 Then nolosses = nolosses + 1 Else nolosses = 0
                ' Fields 3 and 4 are summed and compared with 2.5. With whole numbers, Over grows
                ' on sums of 3 or more and Under on sums of 2 or fewer, so on each row one grows
                ' and the other resets. Example: sums 4, 1, 2 leave count_o at 0 and count_u at 2.
                If rdr3(3) + rdr3(4) > 2.5 Then count_o = count_o + 1 Else count_o = 0
                If rdr3(3) + rdr3(4) < 2.5 Then count_u = count_u + 1 Else count_u = 0
                ' Fields 13 and 14 each split rows into non-zero and zero, and each plus/minus
                ' pair works like wins/nowins. Example: field 13 reading 2, 0, 1, 1 ends with
                ' goal_a_plus at 2 and goal_a_minus at 0.
                If rdr3(13) <> 0 Then goal_a_plus = goal_a_plus + 1 Else goal_a_plus = 0
                If rdr3(13) = 0 Then goal_a_minus = goal_a_minus + 1 Else goal_a_minus = 0
                If rdr3(14) <> 0 Then goal_b_plus = goal_b_plus + 1 Else goal_b_plus = 0
                If rdr3(14) = 0 Then goal_b_minus = goal_b_minus + 1 Else goal_b_minus = 0
            Loop
            ' The inner reader is closed before the INSERT runs and before the next team's reader
            ' is opened on the same connection.
            rdr3.Close()
            ' OLE DB binds ? markers by position, not by name, so the AddWithValue calls below
            ' must stay in the column order listed here.
            sql = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            cmd = New OleDbCommand(sql, con)
            ' The same field 1 value written to filtr becomes team_name.
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.Parameters.AddWithValue("?", wins)
            cmd.Parameters.AddWithValue("?", draws)
            cmd.Parameters.AddWithValue("?", losses)
            cmd.Parameters.AddWithValue("?", nowins)
            cmd.Parameters.AddWithValue("?", nodraws)
            cmd.Parameters.AddWithValue("?", nolosses)
            cmd.Parameters.AddWithValue("?", count_o)
            cmd.Parameters.AddWithValue("?", count_u)
            cmd.Parameters.AddWithValue("?", goal_a_plus)
            cmd.Parameters.AddWithValue("?", goal_a_minus)
            cmd.Parameters.AddWithValue("?", goal_b_plus)
            cmd.Parameters.AddWithValue("?", goal_b_minus)
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
    End Function

    ''' <summary>
    ''' Same steps as pasikartoja, reading ztreaks_home instead of ztreaks. It also empties streaks
    ''' first, so its rows replace any left by the other two functions.
    ''' </summary>
    Public Function pasikartoja_namuos()
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim rdr, rdr3 As OleDbDataReader
        Dim sql As String


        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        sql = "DELETE streaks.*FROM streaks"
        cmd = New OleDbCommand(sql, con)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nodraws As Integer = 0
            Dim nolosses As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0
            Dim goal_a_plus As Integer = 0
            Dim goal_a_minus As Integer = 0
            Dim goal_b_plus As Integer = 0
            Dim goal_b_minus As Integer = 0

            sql = "UPDATE filtr SET filtr.streak_team = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()

            ' This source query is the only difference from pasikartoja; the counting below is the
            ' same in all three functions.
            cmd = New OleDbCommand("SELECT [ztreaks_home].* FROM [ztreaks_home]", con)
            rdr3 = cmd.ExecuteReader()
            Do While rdr3.Read = True


                If rdr3(12) = 3 Then wins = wins + 1 Else wins = 0
                If rdr3(12) = 1 Then draws = draws + 1 Else draws = 0
                If rdr3(12) = 0 Then losses = losses + 1 Else losses = 0
                If rdr3(12) <> 3 Then nowins = nowins + 1 Else nowins = 0
                If rdr3(12) <> 1 Then nodraws = nodraws + 1 Else nodraws = 0
                If rdr3(12) <> 0 Then nolosses = nolosses + 1 Else nolosses = 0
                If rdr3(3) + rdr3(4) > 2.5 Then count_o = count_o + 1 Else count_o = 0
                If rdr3(3) + rdr3(4) < 2.5 Then count_u = count_u + 1 Else count_u = 0
                If rdr3(13) <> 0 Then goal_a_plus = goal_a_plus + 1 Else goal_a_plus = 0
                If rdr3(13) = 0 Then goal_a_minus = goal_a_minus + 1 Else goal_a_minus = 0
                If rdr3(14) <> 0 Then goal_b_plus = goal_b_plus + 1 Else goal_b_plus = 0
                If rdr3(14) = 0 Then goal_b_minus = goal_b_minus + 1 Else goal_b_minus = 0
            Loop
            rdr3.Close()
            sql = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.Parameters.AddWithValue("?", wins)
            cmd.Parameters.AddWithValue("?", draws)
            cmd.Parameters.AddWithValue("?", losses)
            cmd.Parameters.AddWithValue("?", nowins)
            cmd.Parameters.AddWithValue("?", nodraws)
            cmd.Parameters.AddWithValue("?", nolosses)
            cmd.Parameters.AddWithValue("?", count_o)
            cmd.Parameters.AddWithValue("?", count_u)
            cmd.Parameters.AddWithValue("?", goal_a_plus)
            cmd.Parameters.AddWithValue("?", goal_a_minus)
            cmd.Parameters.AddWithValue("?", goal_b_plus)
            cmd.Parameters.AddWithValue("?", goal_b_minus)
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
    End Function
    ''' <summary>
    ''' Same steps as pasikartoja, with ztreaks_away as the source. prognoze calls it after
    ''' pasikartoja_namuos, so its rows are what streaks holds when prognoze finishes.
    ''' </summary>
    Public Function pasikartoja_isvykoje()
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim rdr, rdr3 As OleDbDataReader
        Dim sql As String


        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        sql = "DELETE streaks.*FROM streaks"
        cmd = New OleDbCommand(sql, con)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("SELECT [numbering1].* FROM [numbering1]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            Dim wins As Integer = 0
            Dim draws As Integer = 0
            Dim losses As Integer = 0
            Dim nowins As Integer = 0
            Dim nodraws As Integer = 0
            Dim nolosses As Integer = 0
            Dim count_o As Integer = 0
            Dim count_u As Integer = 0
            Dim goal_a_plus As Integer = 0
            Dim goal_a_minus As Integer = 0
            Dim goal_b_plus As Integer = 0
            Dim goal_b_minus As Integer = 0

            sql = "UPDATE filtr SET filtr.streak_team = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("SELECT [ztreaks_away].* FROM [ztreaks_away]", con)
            rdr3 = cmd.ExecuteReader()
            Do While rdr3.Read = True


                If rdr3(12) = 3 Then wins = wins + 1 Else wins = 0
                If rdr3(12) = 1 Then draws = draws + 1 Else draws = 0
                If rdr3(12) = 0 Then losses = losses + 1 Else losses = 0
                If rdr3(12) <> 3 Then nowins = nowins + 1 Else nowins = 0
                If rdr3(12) <> 1 Then nodraws = nodraws + 1 Else nodraws = 0
                If rdr3(12) <> 0 Then nolosses = nolosses + 1 Else nolosses = 0
                If rdr3(3) + rdr3(4) > 2.5 Then count_o = count_o + 1 Else count_o = 0
                If rdr3(3) + rdr3(4) < 2.5 Then count_u = count_u + 1 Else count_u = 0
                If rdr3(13) <> 0 Then goal_a_plus = goal_a_plus + 1 Else goal_a_plus = 0
                If rdr3(13) = 0 Then goal_a_minus = goal_a_minus + 1 Else goal_a_minus = 0
                If rdr3(14) <> 0 Then goal_b_plus = goal_b_plus + 1 Else goal_b_plus = 0
                If rdr3(14) = 0 Then goal_b_minus = goal_b_minus + 1 Else goal_b_minus = 0
            Loop
            rdr3.Close()
            sql = "INSERT INTO streaks (team_name, wins, draw, lost, nowins, nodraws, nolosses, Over, Under, goal_a_plus, goal_a_minus, goal_b_plus, goal_b_minus) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.Parameters.AddWithValue("?", wins)
            cmd.Parameters.AddWithValue("?", draws)
            cmd.Parameters.AddWithValue("?", losses)
            cmd.Parameters.AddWithValue("?", nowins)
            cmd.Parameters.AddWithValue("?", nodraws)
            cmd.Parameters.AddWithValue("?", nolosses)
            cmd.Parameters.AddWithValue("?", count_o)
            cmd.Parameters.AddWithValue("?", count_u)
            cmd.Parameters.AddWithValue("?", goal_a_plus)
            cmd.Parameters.AddWithValue("?", goal_a_minus)
            cmd.Parameters.AddWithValue("?", goal_b_plus)
            cmd.Parameters.AddWithValue("?", goal_b_minus)
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
    End Function
    ''' <summary>
    ''' Fills prognosis column by column from saved queries, then shows three values from today on
    ''' prognosis. No UPDATE has a WHERE clause, so each one sets the column in every prognosis row.
    ''' Inside a loop each row overwrites the previous one, so the value left comes from the last
    ''' row the query returns. A query with no rows leaves its column unchanged. Each step opens and
    ''' closes its own connection, and declared without As, the function returns Nothing.
    ''' </summary>
    Public Function prognoze()

        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim sql As String

        '1 kom ivertinimas

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' a1 takes field 1 of zz_prognoz_1a as text.
        cmd = New OleDbCommand("SELECT [zz_prognoz_1a].* FROM [zz_prognoz_1a]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.a1 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_1a].* FROM [zz_prognoz_1a]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.a1 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' b1 takes field 1 of zz_prognoz_1b, the counterpart of a1.
        cmd = New OleDbCommand("SELECT [zz_prognoz_1b].* FROM [zz_prognoz_1b]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.b1 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()

        '2 kom vieno matoi 2 nepamatytu rungciu nameu weliau
        pasikartoja_namuos()
        ' streaks was just rebuilt from ztreaks_home by the call above. If zz_prognoz_2a reads
        ' streaks, this block has to stay after that call. Fields 4 to 7 go to a2, a5, a6 and a7,
        ' and fields 0 to 3 are not used.
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_2a].* FROM [zz_prognoz_2a]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.a2 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(4))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.a5 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(5))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.a6 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(6))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.a7 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(7))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
        ' Rebuilds streaks from ztreaks_away, replacing the home rows, before zz_prognoz_2b
        ' supplies b2, b5, b6 and b7 from the same field positions 4 to 7.
        pasikartoja_isvykoje()
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_2b].* FROM [zz_prognoz_2b]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.b2 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(4))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.b5 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(5))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.b6 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(6))
            cmd.ExecuteNonQuery()

            sql = "UPDATE prognosis SET prognosis.b7 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(7))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()

        '3 nepralaimejo puse h2h
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [h2h_grp_top].* FROM [h2h_grp_top]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            ' A null second field ends the loop, and any rows still unread are not used.
            If IsDBNull(rdr(2)) = True Then Exit Do
            ' Field 1 counts twice when it exceeds field 3 by 2 or 3, otherwise once, and field 2
            ' adds half. Example: fields 5, 2, 2 give a difference of 3 and a3 = 5*2 + 2*0.5 = 11.
            ' Fields 4, 2, 3 give a difference of 1 and a3 = 4 + 1 = 5. A difference of 4 or more
            ' also takes the single-weight branch.
            If (rdr(1) - rdr(3)) >= 2 And (rdr(1) - rdr(3)) <= 3 Then
                sql = "UPDATE prognosis SET prognosis.a3 = ?"
                cmd = New OleDbCommand(sql, con)
                cmd.Parameters.AddWithValue("?", "" & (rdr(1) * 2 + rdr(2) * 0.5))
                cmd.ExecuteNonQuery()
            Else
                sql = "UPDATE prognosis SET prognosis.a3 = ?"
                cmd = New OleDbCommand(sql, con)
                ' & binds more loosely than + and *, so the whole sum is computed before it is
                ' turned into text.
                cmd.Parameters.AddWithValue("?", "" & rdr(1) + rdr(2) * 0.5)
                cmd.ExecuteNonQuery()
            End If
        Loop
        con.Close()

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [h2h_grp_top].* FROM [h2h_grp_top]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            If IsDBNull(rdr(2)) = True Then Exit Do
            ' Mirrors the a3 step with fields 1 and 3 swapped, and the result is rounded to one
            ' decimal by Math.Round, which by default rounds halves to even. Example: fields 1, 3,
            ' 4 give a difference of 3 and b3 = 4*2 + 3*0.5 = 9.5.
            If (rdr(3) - rdr(1)) >= 2 And (rdr(3) - rdr(1)) <= 3 Then
                sql = "UPDATE prognosis SET prognosis.b3 = ?"
                cmd = New OleDbCommand(sql, con)
                cmd.Parameters.AddWithValue("?", "" & (Math.Round((rdr(3) * 2 + rdr(2) * 0.5), 1)))
                cmd.ExecuteNonQuery()
            Else
                sql = "UPDATE prognosis SET prognosis.b3 = ?"
                cmd = New OleDbCommand(sql, con)
                cmd.Parameters.AddWithValue("?", "" & (Math.Round((rdr(3) + rdr(2) * 0.5), 1)))
                cmd.ExecuteNonQuery()
            End If
        Loop
        con.Close()

        ' 4 tik gg3
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' a4 and b4 come from fields 0 and 1 of the same query, read in two separate passes.
        cmd = New OleDbCommand("SELECT [zz_prognoz_4b].* FROM [zz_prognoz_4b]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.a4 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(0))
            cmd.ExecuteNonQuery()

        Loop
        con.Close()

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_4b].* FROM [zz_prognoz_4b]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.b4 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(1))
            cmd.ExecuteNonQuery()

        Loop
        con.Close()

        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' Acts as a gate for a10 and b10: a row whose field 0 or field 1 is 0 falls into the empty
        ' branch and is skipped.
        cmd = New OleDbCommand("SELECT [q_kom12_count].* FROM [q_kom12_count]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            If rdr(0) = 0 Or rdr(1) = 0 Then
            Else
                ' rdr is reassigned inside this branch, so the q_kom12_count reader is never read
                ' again. After the inner loops rdr is the exhausted q_kom_iv2_sum reader, so the
                ' outer Do While test fails and the loop ends. As a result, only the first
                ' q_kom12_count row with both fields non-zero triggers these updates.
                con.Close()
                con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
                con.Open()
                cmd = New OleDbCommand("SELECT [q_kom_iv1_sum].* FROM [q_kom_iv1_sum]", con)
                rdr = cmd.ExecuteReader()
                Do While rdr.Read = True
                    ' a10 is written only when field 0 is positive, so a zero or negative sum
                    ' leaves the previous a10 in place. b10 below has no such check.
                    If (rdr(0) > 0) Then
                        sql = "UPDATE prognosis SET prognosis.a10 = ?"
                        cmd = New OleDbCommand(sql, con)
                        cmd.Parameters.AddWithValue("?", "" & rdr(0))
                        cmd.ExecuteNonQuery()
                    End If

                Loop
                con.Close()
                con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
                con.Open()
                cmd = New OleDbCommand("SELECT [q_kom_iv2_sum].* FROM [q_kom_iv2_sum]", con)
                rdr = cmd.ExecuteReader()
                Do While rdr.Read = True
                    sql = "UPDATE prognosis SET prognosis.b10 = ?"
                    cmd = New OleDbCommand(sql, con)
                    cmd.Parameters.AddWithValue("?", "" & rdr(0))
                    cmd.ExecuteNonQuery()
                Loop
            End If
        Loop
        con.Close()
        '9 Ketvirtis
        'Z1
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' a11 and b11 take field 0 of zz_prognoz_9a_11 and zz_prognoz_9b_11.
        cmd = New OleDbCommand("SELECT [zz_prognoz_9a_11].* FROM [zz_prognoz_9a_11]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.a11 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(0))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
        'Z2
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_9b_11].* FROM [zz_prognoz_9b_11]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.b11 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(0))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()

        '10 Tust X
        'Z1
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' a8 and b8 take field 6 of zz_prognoz_8a and zz_prognoz_8b.
        cmd = New OleDbCommand("SELECT [zz_prognoz_8a].* FROM [zz_prognoz_8a]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.a8 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(6))
            cmd.ExecuteNonQuery()

        Loop
        con.Close()
        'Z2
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [zz_prognoz_8b].* FROM [zz_prognoz_8b]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.b8 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(6))
            cmd.ExecuteNonQuery()

        Loop
        con.Close()

        '11
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        ' Fields 5, 6 and 7 of today become the Text of koef1, koefx and koef2 on prognosis. When
        ' there are several rows, the last row's values remain. No database column is written in
        ' this step.
        cmd = New OleDbCommand("SELECT [today].* FROM [today]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            prognosis.koef1.Text = rdr(5)
            prognosis.koefx.Text = rdr(6)
            prognosis.koef2.Text = rdr(7)
        Loop
        con.Close()
    End Function
    ''' <summary>
    ''' Writes field 2 of random_number2 into a9 and then into b9 for every prognosis row. The query
    ''' runs separately for each column, so each column gets whatever its own run returns. Declared
    ''' without As, it returns Nothing.
    ''' </summary>
    Public Function random_sk()
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim sql As String

        'Z1
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [random_number2].* FROM [random_number2]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True
            sql = "UPDATE prognosis SET prognosis.a9 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(2))
            cmd.ExecuteNonQuery()
        Loop
        con.Close()
        'Z2
        con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        con.Open()
        cmd = New OleDbCommand("SELECT [random_number2].* FROM [random_number2]", con)
        rdr = cmd.ExecuteReader()
        Do While rdr.Read = True

            sql = "UPDATE prognosis SET prognosis.b9 = ?"
            cmd = New OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", "" & rdr(2))
            cmd.ExecuteNonQuery()

        Loop
        con.Close()

    End Function
    ''' <summary>
    ''' Asks the provider's schema for tables named rez and returns True when at least one schema
    ''' row matches, otherwise False. The restriction array gives catalog, schema, table name and
    ''' table type, and its Nothing entries leave catalog, schema and type unfiltered. The table
    ''' name is fixed, so the function checks only rez.
    ''' </summary>
    Public Function DoesTableExist() As Boolean

        Dim connection As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        connection.Open()
        Dim schemaTable As DataTable = connection.GetSchema("Tables", New String() {Nothing, Nothing, "rez", Nothing})
        Dim retVal As Boolean
        retVal = If(schemaTable.Rows.Count = 0, False, True)
        schemaTable.Dispose()
        connection.Close()
        connection.Dispose()
        Return retVal
    End Function
End Module
