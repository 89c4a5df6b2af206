' The typed DataSet dbaseDataSet and its TableAdapters over dbase.mdb: a DataTable for each table or
' saved query the forms name, the two relations the Stats grids show, and adapters that fill those
' tables with a SELECT (see dbase.sql for the views they read).

Public Class dbaseDataSet
    Inherits DataSet

    ''' <summary>
    ''' Each field initializer runs before the constructor body, in declaration order, so every
    ''' table exists by the time New adds columns and relations. Tables.Add with a name returns the
    ''' new DataTable. Two fields with the same table name would make Tables.Add throw.
    ''' </summary>
    Public ReadOnly All_table As DataTable = Tables.Add("All_table")
    Public ReadOnly All_table_1HT As DataTable = Tables.Add("All_table_1HT")
    Public ReadOnly Home_all As DataTable = Tables.Add("Home_all")
    Public ReadOnly Guest_all As DataTable = Tables.Add("Guest_all")
    Public ReadOnly Home_all2 As DataTable = Tables.Add("Home_all2")
    Public ReadOnly Guest_all2 As DataTable = Tables.Add("Guest_all2")
    Public ReadOnly Lyg_count As DataTable = Tables.Add("Lyg_count")
    Public ReadOnly last_date As DataTable = Tables.Add("last_date")
    Public ReadOnly rounds As DataTable = Tables.Add("rounds")
    Public ReadOnly Team2 As DataTable = Tables.Add("Team2")
    Public ReadOnly Team2New As DataTable = Tables.Add("Team2New")
    Public ReadOnly kelias As DataTable = Tables.Add("kelias")
    Public ReadOnly league_stat As DataTable = Tables.Add("league_stat")
    Public ReadOnly filtr As DataTable = Tables.Add("filtr")
    Public ReadOnly country As DataTable = Tables.Add("country")
    Public ReadOnly leagues As DataTable = Tables.Add("leagues")
    Public ReadOnly leagues_b As DataTable = Tables.Add("leagues_b")
    Public ReadOnly leagues_c As DataTable = Tables.Add("leagues_c")
    Public ReadOnly local_leagues As DataTable = Tables.Add("local_leagues")
    Public ReadOnly rez As DataTable = Tables.Add("rez")
    Public ReadOnly series As DataTable = Tables.Add("series")
    Public ReadOnly top8_1 As DataTable = Tables.Add("top8_1")
    Public ReadOnly top8_2 As DataTable = Tables.Add("top8_2")
    Public ReadOnly top8_1sum As DataTable = Tables.Add("top8_1sum")
    Public ReadOnly top8_2sum As DataTable = Tables.Add("top8_2sum")
    Public ReadOnly stats_h2h As DataTable = Tables.Add("stats_h2h")
    Public ReadOnly stats_h2h2 As DataTable = Tables.Add("stats_h2h2")
    Public ReadOnly matrix As DataTable = Tables.Add("matrix")
    Public ReadOnly ztreakss As DataTable = Tables.Add("ztreakss")
    Public ReadOnly prognosis As DataTable = Tables.Add("prognosis")
    Public ReadOnly prognosis_rez As DataTable = Tables.Add("prognosis_rez")
    Public ReadOnly next_prognosis As DataTable = Tables.Add("next_prognosis")
    ''' <summary>
    ''' The field name drops the hyphen of the table name, because a hyphen cannot appear in an
    ''' identifier. The adapter for this table reads it as [q-score_sub].
    ''' </summary>
    Public ReadOnly _q_score_sub As DataTable = Tables.Add("q-score_sub")
    Public ReadOnly _q_prognoz As DataTable = Tables.Add("q-prognoz")
    Public ReadOnly next_games As DataTable = Tables.Add("next_games")
    Public ReadOnly next_games_ As DataTable = Tables.Add("next_games_")
    Public ReadOnly next_2_hours As DataTable = Tables.Add("next_2_hours")

    ''' <summary>
    ''' Field initializers have already created every table before this body runs.
    ''' </summary>
    Public Sub New()
        DataSetName = "dbaseDataSet"
        ' The relation keys are text.
        All_table.Columns.Add("Teams")
        ' Columns.Add with only a name makes a String column. Because team1 and Teams exist before
        ' Cols runs, Cols skips them and they stay String rather than Object. A DataRelation needs
        ' parent and child columns of one type. Home_all2 and Guest_all2 get no such column here,
        ' so Cols gives their team1 and team2 columns Object.
        Home_all.Columns.Add("team1")
        Guest_all.Columns.Add("team2")
        ' A grid shows only the columns its table has when it is bound, so the columns the forms'
        ' grids show are here from the start; the fills add any others.
        Cols(All_table, "Nr,R1,Teams,R3,IMG,Avg%,Avg,P,W,D,L,F+,A-,Diff,T,PO,R2,spalva")
        ' All four team-record tables get one identical layout, so a grid built for one of them
        ' fits the others.
        For Each t As DataTable In {Home_all, Guest_all, Home_all2, Guest_all2}
            Cols(t, "dat,team1,team2,Avg,iv,Diff,T,Avg%")
        Next
        For Each t As DataTable In {stats_h2h, stats_h2h2}
            Cols(t, "R1,R3,IMG,Teams,Avg%,Avg,hh,gg,P,W,D,L,F+,A-,Diff,T,PO,R2,spalva")
        Next
        ' dat becomes a Date column; the other rez columns stay Object until a fill retypes them.
        Cols(rez, "dat,team1,iv,team2,iv1,iv2,koef_1,koef_x,koef_2")
        For Each t As DataTable In {top8_1, top8_2}
            Cols(t, "dat,avg1,team1,sc,team2,avg2,iv1,iv2")
        Next
        ' Names may contain spaces because only commas split them. Any space next to a comma would
        ' become part of a column name.
        Cols(ztreakss, "Team,Wins,Draws,Losses,No Wins,No Draws,No Losses,Over,Under,Scored,No Scored,Clean Sheet,Missed Goal")
        Cols(_q_score_sub, "SCORE,UNITS")
        Cols(next_prognosis, "dat,kom1,kom2,koef1,koefx,koef2,wdl,rez1,rez2,units")
        Cols(_q_prognoz, "dat,team1,rezz1,team2,iv1,iv2,WDL1,prognoz1,prognoz2,WDL2,koef_1,koef_x,koef_2,rezz2,koof,units,pelnas,A,B")
        For Each t As DataTable In {next_games_, next_2_hours}
            Cols(t, "idis,country,dat,tim,pixx,t1,kom1,kom2,t2,koef1,koefx,koef2,league")
        Next
        Cols(local_leagues, "country,league,y,kelias")
        ' Home_all and Guest_all are filled before All_table, so the relations carry no constraints.
        Relations.Add("All_table_home_all", All_table.Columns("Teams"), Home_all.Columns("team1"), False)
        Relations.Add("All_table_Guest_all", All_table.Columns("Teams"), Guest_all.Columns("team2"), False)
    End Sub

    ' Adds the columns a table lacks: dat a Date, the others untyped until a fill returns rows.
    Private Sub Cols(table As DataTable, names As String)
        ' Each call is idempotent: a name already present is skipped, so repeated or overlapping
        ' lists never throw.
        For Each name As String In names.Split(","c)
            ' An existing column keeps its type here. That is how Teams, team1 and team2 stay
            ' String.
            If Not table.Columns.Contains(name) Then table.Columns.Add(name, If(name = "dat", GetType(Date), GetType(Object)))
        Next
    End Sub
End Class

Namespace dbaseDataSetTableAdapters

    ' What every adapter shares: filling a DataTable from a SELECT on dbase.mdb.
    Public Class TableAdapter
        ''' <summary>
        ''' Being a Const, the string is shared by every adapter, and each call to Run or Save opens
        ''' its own connection with it. The Jet 4.0 OLE DB provider exists only as a 32-bit
        ''' component, so the process must run as 32-bit.
        ''' </summary>
        Public Const Connection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;"

        ''' <summary>
        ''' When False, Run appends, so filling twice with the same query leaves each row in the
        ''' table twice.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ' Runs sql with the values for its "?" markers and adds the rows to table, adding any column
        ' it lacks; an untyped column takes the type of the first rows. The one type rule: a column
        ' dat (text "yyyy.MM.dd") comes out as a Date.
        Protected Function Run(table As DataTable, sql As String, ParamArray values() As Object) As Integer
            ' The connection is never opened here. OleDbDataAdapter.Fill opens a closed connection
            ' and closes it again.
            Dim cmd As New OleDb.OleDbCommand(sql, New OleDb.OleDbConnection(Connection))
            For Each v As Object In values
                ' OLE DB binds parameters by position, not name. The order of values must match
                ' the order of the "?" markers in sql.
                cmd.Parameters.AddWithValue("?", v)
            Next
            ' The query lands in a fresh table first, so that the target's columns can be
            ' reconciled before any row is copied.
            Dim t As New DataTable()
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(t)
            ' Clearing comes after the query has succeeded, so a query that throws leaves the
            ' target's old rows in place.
            If ClearBeforeFill Then table.Clear()
            For Each c As DataColumn In t.Columns
                If Not table.Columns.Contains(c.ColumnName) Then
                    ' Apart from dat, a new column takes the type the provider reported for the
                    ' result.
                    table.Columns.Add(c.ColumnName, If(c.ColumnName = "dat", GetType(Date), c.DataType))
                ElseIf table.Rows.Count = 0 And table.Columns(c.ColumnName).DataType Is GetType(Object) And Not table.ExtendedProperties.Contains("had rows") Then
                    table.Columns(c.ColumnName).DataType = c.DataType
                End If
            Next
            ' Rows are copied by column name. A target column missing from the result stays DBNull
            ' in the new row.
            For Each r As DataRow In t.Rows
                Dim n As DataRow = table.NewRow()
                For Each c As DataColumn In t.Columns
                    ' AndAlso keeps the String test from running on a non-Date column. DBNull and
                    ' values already typed as dates are copied unchanged. Text that does not parse
                    ' throws a FormatException, and rows added before it stay in the table.
                    If table.Columns(c.ColumnName).DataType Is GetType(Date) AndAlso TypeOf r(c) Is String Then
                        n(c.ColumnName) = Date.Parse(Replace(r(c), ".", "-"), Globalization.CultureInfo.InvariantCulture)
                    Else
                        n(c.ColumnName) = r(c)
                    End If
                Next
                ' Adding can only fail on column types, because the relations carry no
                ' constraints.
                table.Rows.Add(n)
            Next
            ' This marks every row Unchanged, so a later edit makes the row Modified, the only
            ' state Save writes. A freshly added row that was edited would stay Added and be
            ' skipped.
            table.AcceptChanges()
            ' Once the table has held rows its columns cannot change type: one untyped then stays untyped.
            If t.Rows.Count > 0 Then table.ExtendedProperties("had rows") = True
            ' The count is the rows this query returned, not the table's total. These differ when
            ' ClearBeforeFill is False.
            Return t.Rows.Count
        End Function

        ' Writes the changed rows of table back to the database table name, found by the key column.
        Protected Function Save(table As DataTable, name As String, key As String) As Integer
            ' ExecuteNonQuery needs an open connection, so Save opens one itself. Run instead
            ' leaves that to the adapter.
            Dim con As New OleDb.OleDbConnection(Connection)
            Dim count As Integer = 0
            con.Open()
            For Each r As DataRow In table.Rows
                ' Rows that are Added, Deleted or Unchanged are passed over, so only edits to rows
                ' that came from a fill reach the database.
                If r.RowState = DataRowState.Modified Then
                    Dim sets As New List(Of String)
                    For Each c As DataColumn In table.Columns
                        ' Every non-key column is written, changed or not. Brackets allow names
                        ' with spaces or hyphens. Example: columns ID, a, b with key ID give
                        ' UPDATE [prognosis] SET [a] = ?, [b] = ? WHERE [ID] = ?.
                        If c.ColumnName <> key Then sets.Add("[" & c.ColumnName & "] = ?")
                    Next
                    Dim cmd As New OleDb.OleDbCommand("UPDATE [" & name & "] SET " & String.Join(", ", sets) & " WHERE [" & key & "] = ?", con)
                    For Each c As DataColumn In table.Columns
                        ' This loop walks the columns in the same order as the SET list, so each
                        ' positional marker receives its own column's value.
                        If c.ColumnName <> key Then cmd.Parameters.AddWithValue("?", r(c))
                    Next
                    ' The key value binds last, filling the WHERE marker.
                    cmd.Parameters.AddWithValue("?", r(key))
                    ' ExecuteNonQuery reports the rows the UPDATE changed, so a key found in no
                    ' database row adds zero.
                    count = count + cmd.ExecuteNonQuery()
                End If
            Next
            con.Close()
            ' This line runs only after every UPDATE succeeded. If one throws, the rows stay
            ' Modified and a later Save writes them all again.
            table.AcceptChanges()
            Return count
        End Function
    End Class

    ' Stats

    Public Class All_tableTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable, league As String) As Integer
            ' The league argument fills the lyg marker. Rows come back ordered by Nr.
            Return Run(t, "SELECT * FROM All_table_all WHERE lyg = ? ORDER BY Nr", league)
        End Function
        Public Function Fill_H(t As DataTable, league As String) As Integer
            Return Run(t, "SELECT * FROM All_table_home WHERE lyg = ? ORDER BY Nr", league)
        End Function
        Public Function Fill_G(t As DataTable, league As String) As Integer
            Return Run(t, "SELECT * FROM All_table_away WHERE lyg = ? ORDER BY Nr", league)
        End Function
        ''' <summary>
        ''' No parameter is taken, so every row of the saved query is loaded.
        ''' </summary>
        Public Function FillBy5(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM All_table_rounds")
        End Function
        Public Function firstHalf1(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM All_table_1HT")
        End Function
        Public Function SecondHalf1(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM All_table_2HT")
        End Function
    End Class

    ''' <summary>
    ''' The Fill and half-time queries take no filter. Fill_vs_home filters by a team name.
    ''' </summary>
    Public Class Home_allTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Home_all")
        End Function
        Public Function HT1A(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Home_all_1HT")
        End Function
        Public Function HT2A(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Home_all_2HT")
        End Function
        ''' <summary>
        ''' team binds to team1, and dat DESC puts the newest record first.
        ''' </summary>
        Public Function Fill_vs_home(t As DataTable, team As String) As Integer
            Return Run(t, "SELECT * FROM Home_all WHERE team1 = ? ORDER BY dat DESC", team)
        End Function
    End Class

    Public Class Guest_allTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Guest_all")
        End Function
        Public Function HT1A(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Guest_all_1HT")
        End Function
        Public Function HT2A(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Guest_all_2HT")
        End Function
        Public Function Fill_vs_guest(t As DataTable, team As String) As Integer
            Return Run(t, "SELECT * FROM Guest_all WHERE team2 = ? ORDER BY dat DESC", team)
        End Function
    End Class

    ''' <summary>
    ''' All queries are inherited, so Home_all2 is filled from Home_all exactly as Home_all is. The
    ''' two differ only in the target table passed in.
    ''' </summary>
    Public Class Home_all2TableAdapter
        Inherits Home_allTableAdapter
    End Class

    ''' <summary>
    ''' Guest_all2 likewise reads the Guest_all queries.
    ''' </summary>
    Public Class Guest_all2TableAdapter
        Inherits Guest_allTableAdapter
    End Class

    Public Class Lyg_countTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Lyg_count")
        End Function
    End Class

    Public Class last_dateTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM last_date")
        End Function
    End Class

    Public Class roundsTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM rounds")
        End Function
    End Class

    Public Class Team2NewTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM Team2New")
        End Function
    End Class

    Public Class keliasTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM kelias")
        End Function
    End Class

    Public Class filtrTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM filtr")
        End Function
    End Class

    Public Class countryTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM country")
        End Function
    End Class

    Public Class local_leaguesTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable, country As String) As Integer
            ' Assigning to Fill sets the return value, and the loop below still runs before the
            ' function returns.
            Fill = Run(t, "SELECT * FROM local_leagues WHERE country = ?", country)
            ' Mono's bound ComboBox reloads its items on each change of the list and selects its binding
            ' source's current row again only while the list holds one row (.NET's always does); so after
            ' the fill each list box on an open form bound to t is set to that row, the first.
            For Each f As Form In Application.OpenForms
                ' Only each open form's top-level collection is passed; SelectCurrent descends
                ' into the nested controls itself.
                SelectCurrent(t, f.Controls)
            Next
        End Function

        Private Shared Sub SelectCurrent(t As DataTable, controls As Control.ControlCollection)
            For Each c As Control In controls
                ' The null-conditional chain yields Nothing for any control that is not a
                ' ListControl or has no BindingSource. TypeOf Nothing is False, so such controls
                ' are skipped.
                Dim source = TryCast(TryCast(c, ListControl)?.DataSource, BindingSource)
                ' The reference comparison limits this to controls bound to exactly table t.
                ' SelectedIndex takes the BindingSource's Position, which is -1 when the list is
                ' empty.
                If TypeOf source?.List Is DataView AndAlso CType(source.List, DataView).Table Is t Then CType(c, ListControl).SelectedIndex = source.Position
                ' Recursion reaches list boxes inside panels and other containers at any depth.
                SelectCurrent(t, c.Controls)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Run and Save are Protected, so an adapter with no methods of its own offers callers only
    ''' ClearBeforeFill.
    ''' </summary>
    Public Class All_table_1HTTableAdapter
        Inherits TableAdapter
    End Class

    Public Class Team2TableAdapter
        Inherits TableAdapter
    End Class

    Public Class league_statTableAdapter
        Inherits TableAdapter
    End Class

    ' sport

    Public Class leaguesTableAdapter
        Inherits TableAdapter
    End Class

    Public Class leagues_bTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM leagues_b")
        End Function
    End Class

    Public Class leagues_cTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM leagues_c")
        End Function
    End Class

    ' h2h and Vs

    Public Class rezTableAdapter
        Inherits TableAdapter
        ''' <summary>
        ''' The four values bind in order, so passing teams A, B, B, A returns matches with A at
        ''' home against B and with B at home against A, newest first.
        ''' </summary>
        Public Function FillBy(t As DataTable, team1 As String, team2 As String, team2b As String, team1b As String) As Integer
            Return Run(t, "SELECT * FROM rez WHERE (team1 = ? AND team2 = ?) OR (team1 = ? AND team2 = ?) ORDER BY dat DESC", team1, team2, team2b, team1b)
        End Function
    End Class

    Public Class seriesTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM series")
        End Function
    End Class

    Public Class top8_1TableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM top8_1")
        End Function
    End Class

    Public Class top8_2TableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM top8_2")
        End Function
    End Class

    Public Class top8_1sumTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM top8_1sum")
        End Function
    End Class

    Public Class top8_2sumTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM top8_2sum")
        End Function
    End Class

    Public Class stats_h2hTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM stats_h2h")
        End Function
    End Class

    Public Class stats_h2h2TableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM stats_h2h2")
        End Function
    End Class

    ' Chess

    Public Class matrixTableAdapter
        Inherits TableAdapter
        ''' <summary>
        ''' Rows come back sorted by k1, then tbl.
        ''' </summary>
        Public Function FillBy(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM matrix ORDER BY k1, tbl")
        End Function
    End Class

    ' Streak

    Public Class ztreakssTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM ztreakss")
        End Function
        Public Function FillBy(t As DataTable, team1 As String, team2 As String) As Integer
            ' One table receives the rows of both teams. Without ORDER BY, their order is whatever
            ' the database returns.
            Return Run(t, "SELECT * FROM ztreakss WHERE Team = ? OR Team = ?", team1, team2)
        End Function
    End Class

    ' prognosis

    Public Class prognosisTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM prognosis")
        End Function
        Public Function Update(t As DataTable) As Integer
            ' Rows are matched on the ID column, and only Modified rows are written.
            Return Save(t, "prognosis", "ID")
        End Function
    End Class

    Public Class prognosis_rezTableAdapter
        Inherits TableAdapter
    End Class

    Public Class next_prognosisTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM next_prognosis")
        End Function
    End Class

    Public Class q_score_subTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            ' Jet SQL needs the brackets because the name contains a hyphen.
            Return Run(t, "SELECT * FROM [q-score_sub]")
        End Function
    End Class

    ' betting

    Public Class q_prognozTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM [q-prognoz]")
        End Function
    End Class

    ' next_games_frm

    Public Class next_gamesTableAdapter
        Inherits TableAdapter
    End Class

    Public Class next_games_TableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM next_games_")
        End Function
    End Class

    Public Class next_2_hoursTableAdapter
        Inherits TableAdapter
        Public Function Fill(t As DataTable) As Integer
            Return Run(t, "SELECT * FROM next_2_hours")
        End Function
    End Class

    ' Named only by TableAdapterManager

    Public Class CountrysTableAdapter
        Inherits TableAdapter
    End Class

    Public Class filtr1TableAdapter
        Inherits TableAdapter
    End Class

    Public Class teamsTableAdapter
        Inherits TableAdapter
    End Class

    ' Saves the data set's changes through the adapters set on it; prognosis is the only table the
    ' forms edit.
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As OleDb.OleDbConnection
        Public Property UpdateOrder As UpdateOrderOption
        Public Property CountrysTableAdapter As CountrysTableAdapter
        Public Property countryTableAdapter As countryTableAdapter
        Public Property filtr1TableAdapter As filtr1TableAdapter
        Public Property filtrTableAdapter As filtrTableAdapter
        Public Property leaguesTableAdapter As leaguesTableAdapter
        Public Property matrixTableAdapter As matrixTableAdapter
        Public Property next_gamesTableAdapter As next_gamesTableAdapter
        Public Property next_prognosisTableAdapter As next_prognosisTableAdapter
        Public Property prognosis_rezTableAdapter As prognosis_rezTableAdapter
        Public Property prognosisTableAdapter As prognosisTableAdapter
        Public Property rezTableAdapter As rezTableAdapter
        Public Property teamsTableAdapter As teamsTableAdapter

        Public Function UpdateAll(dataSet As dbaseDataSet) As Integer
            ' If no prognosis adapter has been set, nothing is saved and 0 is returned.
            If prognosisTableAdapter Is Nothing Then Return 0
            ' The result is the number of database rows that Save's UPDATE statements changed.
            Return prognosisTableAdapter.Update(dataSet.prognosis)
        End Function
    End Class

End Namespace
