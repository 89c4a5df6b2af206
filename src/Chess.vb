Imports System.Data.OleDb
Imports Telerik.WinControls.UI

''' <summary>
''' Dialog that rebuilds the matrix table from w_chess_sub_cross_a and w_chess_sub_cross_b on every
''' load and shows it with one result column per team. The table is dropped and recreated each time,
''' so nothing written into matrix outlives one opening of the form.
''' </summary>
Public Class Chess

    ''' <summary>
    ''' Rebuilds matrix in dbase.mdb in four steps. It drops the table if present, creates the three
    ''' fixed columns, adds one TEXT(10) column per row of w_chess_sub_cross_a, and then appends the
    ''' rows of both cross queries. It must finish before sk2, which builds the grid from this
    ''' table.
    ''' </summary>
    Private Sub sk1()
        ' My_cmd is replaced by a new command for each statement below, and every one of them runs
        ' on the single connection opened in this method, so they all see the same database file.
        Dim My_cmd As OleDbCommand
        Dim My_Conn As OleDbConnection
        Dim table As DataTable
        ' Only one reader is used, for the team query; it is opened in the column loop and stays
        ' open until the very end of the method.
        Dim SrcReader As System.Data.OleDb.OleDbDataReader
        Dim My_cmd_str As String
        ' sTableName is used only in the schema lookup. The DROP, CREATE, ALTER and INSERT
        ' statements spell matrix out themselves, so renaming the table means changing every one
        ' of them together.
        Dim sTableName As String = "matrix"
        ' The Jet 4.0 OLE DB provider exists only for 32-bit processes, so this connection cannot
        ' open from a 64-bit process.
        My_Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        ' Nothing in this method catches errors. If the file or provider cannot be opened, the
        ' exception leaves sk1 at once, and Chess_Load never reaches sk2, so the grid gets no
        ' columns.
        My_Conn.Open()

        'drop the old matrix table
        table = My_Conn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, sTableName, "TABLE"})
        ' The restriction array is catalog, schema, table name and table type, so only a user
        ' table named matrix is counted. DROP TABLE raises an error when the table is missing,
        ' which is why the count is checked first.
        If table.Rows.Count > 0 Then
            ' Dropping removes both the old rows and the team columns added on the previous load.
            ' The team columns therefore always follow the current query and never pile up from
            ' one opening to the next.
            My_cmd_str = "DROP TABLE matrix"
            My_cmd = New OleDbCommand(My_cmd_str, My_Conn)
            ' ExecuteNonQuery runs the DROP at once; the CREATE below would fail if a table named
            ' matrix were still there.
            My_cmd.ExecuteNonQuery()
        End If

        'create bew table
        My_cmd_str = "CREATE TABLE matrix ([tbl] single, [k1] single, [team1] TEXT(80))"
        ' tbl and k1 are single-precision numbers, and team1 holds up to 80 characters. These
        ' three come first, and the team columns are appended after them in the loop below.
        My_cmd = New OleDbCommand(My_cmd_str, My_Conn)
        ' After this statement matrix has exactly three columns, tbl, k1 and team1, and no key.
        ' Every further column comes from the loop that follows.
        My_cmd.ExecuteNonQuery()

        'count teams and add columns
        My_cmd = New OleDbCommand("SELECT [w_chess_sub_cross_a].* FROM [w_chess_sub_cross_a]", My_Conn)
        ' One column is added per row, so the number of team columns equals the row count of
        ' w_chess_sub_cross_a. sk2 walks the same query to add the same number of grid columns, so
        ' the two loops must stay in step.
        SrcReader = My_cmd.ExecuteReader
        ' Each Read moves to the next row and returns False after the last. An empty query adds no
        ' team columns, leaving only the three fixed ones. For example, a query with four rows
        ' adds four TEXT(10) columns after team1, seven columns in all.
        Do While SrcReader.Read()
            ' The new column is named from the second field (index 1) of each row. The grid in sk2
            ' binds its team columns to "1", "2", ... in row order, so this field must yield
            ' exactly those names in that order for the cells to show data. Each result cell holds
            ' up to 10 characters.
            My_cmd_str = "ALTER TABLE matrix Add Column [" & SrcReader(1).ToString & "] TEXT(10)"
            ' Square brackets let Jet accept a purely numeric column name such as 1, which would
            ' not be valid bare in the ALTER statement.
            My_cmd = New OleDbCommand(My_cmd_str, My_Conn)
            ' Each ALTER runs immediately inside the loop, so the table gains its columns one at a
            ' time in the row order of the query.
            My_cmd.ExecuteNonQuery()
        Loop
        'add data to matrix table

        My_cmd_str = "INSERT INTO matrix SELECT w_chess_sub_cross_a.* FROM w_chess_sub_cross_a"
        ' Appends every field of the query into matrix. The columns built above have to fit the
        ' fields of w_chess_sub_cross_a, or the insert fails.
        My_cmd = New OleDbCommand(My_cmd_str, My_Conn)
        ' This runs only after the loop has finished, because the team columns must exist before
        ' data can be written into them.
        My_cmd.ExecuteNonQuery()

        ' The second query goes into the same columns, so it must return a field set that fits
        ' matrix just as w_chess_sub_cross_a does.
        My_cmd_str = "INSERT INTO matrix SELECT w_chess_sub_cross_b.* FROM w_chess_sub_cross_b"
        ' Rows of w_chess_sub_cross_b go in after those of w_chess_sub_cross_a. Since matrix has
        ' no key, both sets are kept as written, duplicates included.
        My_cmd = New OleDbCommand(My_cmd_str, My_Conn)
        ' This is the last write of sk1. Once it returns, matrix holds the rows that sk2 loads
        ' through the table adapter.
        My_cmd.ExecuteNonQuery()

        ' The reader from the column loop stays open through both inserts and is closed only here.
        SrcReader.Close()

        ' sk1 releases its connection here, and sk2 opens a separate one of its own afterwards.
        My_Conn.Close()

    End Sub

    ''' <summary>
    ''' Sets up the grid columns by hand and then fills the typed matrix table. AutoGenerateColumns
    ''' is off, so only the columns added here are shown. A field of matrix with no matching grid
    ''' column stays hidden.
    ''' </summary>
    Private Sub sk2()


        ' This is set before DataSource is assigned, so the binding does not create columns from
        ' the schema of matrix. Only the columns added by hand below appear.
        Me.RadGridView1.AutoGenerateColumns = False
        ' The grid is bound before its columns exist and before the fill. Rows appear once FillBy
        ' loads matrix.
        RadGridView1.DataSource = Me.MatrixBindingSource
        'id-col, pre-set invisible
        Dim tcol As New GridViewTextBoxColumn

        ' Name and FieldName are both tbl. FieldName binds the value to the tbl field, and Name is
        ' what Cells("tbl") in CellFormatting looks up.
        tcol.Name = "tbl"
        tcol.HeaderText = "No."
        tcol.FieldName = "tbl"
        ' MaxLength limits the text that can be typed into this cell and is unrelated to the
        ' 40-pixel width set below.
        tcol.MaxLength = 40
        tcol.TextAlignment = ContentAlignment.MiddleCenter
        tcol.Width = 40
        ' Columns show in the order they are added, so tbl, k1 and Team1 always come before the
        ' numbered result columns.
        RadGridView1.MasterTemplate.Columns.Add(tcol)
        ' The column is hidden after being added rather than left out, because CellFormatting
        ' reads Cells("tbl") on every row to decide whether to blank the name and position.
        tcol.IsVisible = False

        'position col
        Dim tcol2 As New GridViewTextBoxColumn
        ' k1 is a single in matrix but is shown as text here.
        tcol2.DataType = GetType(System.String)
        ' The Name and FieldName k1 match the matrix field exactly. FieldName binds the data, and
        ' Name is the key CellFormatting compares against through FieldName.
        tcol2.Name = "k1"
        tcol2.FieldName = "k1"
        tcol2.HeaderText = "Pos."
        tcol2.TextAlignment = ContentAlignment.MiddleCenter
        tcol2.Width = 35
        ' Position is the first visible column because tbl is hidden, and it is only 35 wide, the
        ' same as each result column.
        RadGridView1.MasterTemplate.Columns.Add(tcol2)

        'Col-3
        Dim tcol3 As New GridViewTextBoxColumn
        tcol3.DataType = GetType(System.String)
        ' CellFormatting matches the FieldNames "Team1" and "k1" literally. Renaming either one
        ' stops the blanking of rows where tbl is 1.
        tcol3.Name = "Team1"
        tcol3.FieldName = "Team1"
        tcol3.HeaderText = "Teams"
        ' At 150 this is the only wide column. Each result column added below is 35 wide, so the
        ' team names carry most of the table's width.
        tcol3.Width = 150
        RadGridView1.MasterTemplate.Columns.Add(tcol3)

        'teams
        Dim t_col_name As Integer = 0
        ' These locals mirror those in sk1, because each method opens, uses and closes its own
        ' connection.
        Dim My_cmd As OleDbCommand
        Dim My_Conn As OleDbConnection
        Dim SrcReader As System.Data.OleDb.OleDbDataReader

        ' This must open the same database file as sk1, or the number of team columns will not
        ' match the table sk1 just built.
        My_Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        ' sk1 has closed its connection by now, so this one opens fresh against the file sk1 has
        ' just rebuilt.
        My_Conn.Open()

        'count teams and add columns
        My_cmd = New OleDbCommand("SELECT [w_chess_sub_cross_a].* FROM [w_chess_sub_cross_a]", My_Conn)
        ' The SQL text is the same as in sk1's column loop. The query runs again here, so it gives
        ' the same row count only if its data has not changed between the two calls.
        SrcReader = My_cmd.ExecuteReader
        ' For example, three rows in the query give grid columns "1", "2" and "3" after Teams. In
        ' sk1 those same three rows gave matrix three columns named from their second field.
        Do While SrcReader.Read()

            ' Grid columns are numbered 1, 2, 3 ... in row order, not named from the query data.
            ' The integer is turned into the string "1", "2", ... for Name, FieldName and
            ' HeaderText. CellFormatting recognises only these strings, up to "32".
            t_col_name += 1
            Dim tcl As New GridViewTextBoxColumn
            tcl.DataType = GetType(System.String)
            ' Under implicit conversion the Integer becomes its decimal text, so the first pass
            ' sets "1", the second "2", and so on.
            tcl.Name = t_col_name
            tcl.FieldName = t_col_name
            tcl.HeaderText = t_col_name
            tcl.TextAlignment = ContentAlignment.MiddleCenter
            tcl.Width = 35
            ' Each column is appended to MasterTemplate in loop order, so column "1" sits left of
            ' "2" and so on across the grid.
            RadGridView1.MasterTemplate.Columns.Add(tcl)
        Loop
        ' Reader and connection both close before FillBy, so no reader from this method is open
        ' while the adapter loads matrix.
        SrcReader.Close()
        My_Conn.Close()

        ' The fill runs after all columns are added. ClearBeforeFill is True on this adapter, so
        ' rows already in the dataset's matrix table are replaced, not added to.
        Me.MatrixTableAdapter.FillBy(Me.DbaseDataSet.matrix)

        ' Refresh redraws the grid now that it has both its full column set and the filled rows.
        RadGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' The order matters. sk1 rebuilds matrix, and only then can sk2 count the teams and fill the
    ''' grid from it.
    ''' </summary>
    Private Sub Chess_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If sk1 throws, sk2 never runs and the form has no grid columns. The two calls cannot be
        ' swapped, because sk2 counts teams against a table sk1 must already have rebuilt.
        sk1()
        ' sk2 runs even when the queries return no rows, which leaves a grid with only its three
        ' fixed columns and no data.
        sk2()
        ' The title takes the text of cmb_league on Stats at load time. A later change there does
        ' not update it.
        Me.Text = "Chess table: " & Stats.cmb_league.Text
    End Sub

    ''' <summary>
    ''' This only closes the form. The matrix table and its rows stay in dbase.mdb until the next
    ''' load drops them.
    ''' </summary>
    Private Sub RadButtonElement1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the dialog is all this button does. Nothing is saved or cleared, because matrix is
    ''' rebuilt from the queries on every load.
    ''' </summary>
    Private Sub RadButton3_Click(sender As Object, e As EventArgs) Handles RadButton3.Click
        Me.Close()
    End Sub

    'great cell color.......
    Private Sub RadGridView1_CellFormatting(ByVal sender As Object, ByVal e As CellFormattingEventArgs) Handles RadGridView1.CellFormatting
        ' Telerik reuses cell elements as the grid scrolls, so local styles set on an earlier call
        ' would carry over to another cell. Resetting these four properties first returns each
        ' cell to the theme before the rules below run again.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' DrawText is reset as well because the tbl rule switches it off for the name and position
        ' cells. Without this reset, a reused element could keep hiding text in a different
        ' column.
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)


        ' Colours each result cell by comparing the two sides of a score written around a colon.
        ' The left side higher gives dark green, the right side higher gives dark red, and equal
        ' sides give dark goldenrod. Every branch turns the fill off, so only the text colour
        ' shows. A column this handler does not name keeps the grid's own style.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' Rows whose hidden tbl value is 1 get their position and team name neither filled nor
        ' drawn, so those two cells look empty. The lookup of Cells("tbl") relies on the tbl grid
        ' column existing, even though it is hidden.
        If (column.FieldName = "Team1" Or column.FieldName = "k1") AndAlso e.CellElement.RowInfo.Cells("tbl").Value = 1 Then

            ' AndAlso means Cells("tbl") is read only for the Team1 and k1 columns. tbl is a
            ' single in matrix, so a stored 1 compares equal to the integer 1.
            e.CellElement.BackColor = Color.White
            e.CellElement.ForeColor = Color.White
            e.CellElement.DrawFill = False
            ' Turning off both drawing flags is what blanks these cells. The White colours set
            ' above have no visible effect while neither fill nor text is painted.
            e.CellElement.DrawText = False
        End If


        ' Only columns named "1" to "32" are handled, each in its own block with the same rules. A
        ' change to the colours or the score test has to be repeated in every block.
        If column.FieldName = "1" Then
            ' Left(..., 2) and Right(..., 2) with the colon removed give the two sides of the
            ' score. For "2:1" that is "2" and "1", and a draw "1:1" gives "1" and "1". The check
            ' on Left(..., 1) keeps an empty cell out of the draw branch, since two empty sides
            ' would otherwise count as equal.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("1").Value.ToString, 1) <> "" Then
                ' In the draw branch DrawText is set to True explicitly, so the result text shows
                ' even though the fill stays off.
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") Then
                ' This branch is reached only when the sides differ and the left one compares
                ' higher. For "3:0" the test sees "3" against "0" and colours the text dark green.
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("1").Value.ToString, 2), ":", "") Then
                ' This branch is reached when the left side compares lower, as in "0:2", where "0"
                ' is below "2". An empty cell fails all three tests, because "" is neither above
                ' nor below "", so it keeps the reset style.
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            End If
        End If


        If column.FieldName = "2" Then
            ' From this block on, Left takes a length equal to the column number instead of 1. Any
            ' positive length still yields "" only for an empty cell, so the draw test works the
            ' same as in column "1".
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("2").Value.ToString, 2) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") Then
                ' A cell holding "2:1" fails the equality test, since "2" and "1" differ, and
                ' lands here because "2" is above "1".
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("2").Value.ToString, 2), ":", "") Then
                ' A DBNull cell value turns into "" through ToString, so every test in this block
                ' fails and no colour is set for that cell.
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "3" Then
            ' Column "3" example: "0:0" gives "0" and "0", and Left of length 3 returns the whole
            ' "0:0", so the empty check passes and the draw colour applies.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("3").Value.ToString, 3) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") Then
                ' Each branch sets all four properties, so whichever branch fires, the cell ends
                ' with its fill off and its text on, whatever an earlier call left there.
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("3").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "4" Then
            ' For "1:4" in column "4" the sides are "1" and "4". They are neither equal nor is the
            ' left higher, so only the last branch fires and the text turns dark red.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("4").Value.ToString, 4) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("4").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "5" Then
            ' Column "5" follows the same rules as column "1". A result "4:2" gives left "4" and
            ' right "2", fails the equality test and turns dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("5").Value.ToString, 5) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("5").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "6" Then
            ' For a one-digit left side, Left(..., 2) returns the digit and the colon, and Replace
            ' then drops the colon. Right(..., 2) does the same from the other end, so "3:1"
            ' becomes "3" and "1".
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("6").Value.ToString, 6) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("6").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "7" Then
            ' Column "7" example: Left of length 7 on a short score such as "2:2" returns the
            ' whole text, because Strings.Left stops at the end of the string instead of failing.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("7").Value.ToString, 7) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("7").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "8" Then
            ' The three tests read the score through RowInfo.Cells("8"), the bound row value for
            ' this column, and not through the displayed text of the element.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("8").Value.ToString, 8) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("8").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "9" Then
            ' Every test here reads Cells("9") by name, so this block depends on sk2 having given
            ' the ninth team column exactly the Name "9".
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("9").Value.ToString, 9) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("9").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "10" Then
            ' "10" is the first two-character name. FieldName is compared as a whole string, so
            ' "10" matches only this block and never the one for "1".
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("10").Value.ToString, 10) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("10").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "11" Then
            ' A draw in column "11", such as "3:3", gives "3" on each side. Left of length 11
            ' returns "3:3", so the empty check passes and the cell is dark goldenrod.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("11").Value.ToString, 11) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("11").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "12" Then
            ' The three tests rule each other out, because two values cannot be equal, greater and
            ' smaller at once. So at most one branch sets the colours for a given cell.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("12").Value.ToString, 12) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("12").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "13" Then
            ' In column "13", "1:0" gives "1" against "0". The equality test fails, and the
            ' greater-than branch colours the text dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("13").Value.ToString, 13) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("13").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "14" Then
            ' For "0:1" in column "14" the left side "0" is below "1", so only the third branch
            ' applies and the text turns dark red.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("14").Value.ToString, 14) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("14").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "15" Then
            ' Each block is a separate If and not part of one ElseIf chain, so every call to this
            ' handler runs all 32 FieldName tests even though only one can match.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("15").Value.ToString, 15) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("15").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If


        If column.FieldName = "16" Then
            ' Column "16" uses the same three text colours as every other result column: dark
            ' goldenrod for equal sides, dark green when the left is higher, and dark red when it
            ' is lower.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("16").Value.ToString, 16) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("16").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "17" Then
            ' The cell value is converted with ToString separately for each comparison. A red cell
            ' in column "17" is read seven times: three times for the first test, whose And
            ' evaluates all of its parts, and twice each for the two ElseIf tests.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("17").Value.ToString, 17) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("17").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "18" Then
            ' By the same count, a green cell in column "18" needs five reads: three for the
            ' equality test and two for the greater-than test. A draw needs only three.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("18").Value.ToString, 18) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("18").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "19" Then
            ' Column "19" example: "2:0" gives "2" against "0". The sides differ and the left is
            ' higher, so the text is dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("19").Value.ToString, 19) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("19").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "20" Then
            ' For an empty cell in column "20" both sides are "" and so match. But Left of length
            ' 20 is also "", so the draw branch is skipped, and the two ordering tests fail as
            ' well.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("20").Value.ToString, 20) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("20").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "21" Then
            ' Column "21" example: "1:2" gives "1" against "2". The left side is lower, so the
            ' cell reaches the last branch and turns dark red.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("21").Value.ToString, 21) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("21").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "22" Then
            ' Column "22" example: "4:4" gives "4" on each side. Left of length 22 returns the
            ' whole "4:4", which is not empty, so the cell is dark goldenrod.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("22").Value.ToString, 22) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("22").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "23" Then
            ' The block for "23" mirrors those around it. Changing a colour here alone would make
            ' this one column differ from its neighbours.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("23").Value.ToString, 23) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("23").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "24" Then
            ' Column "24" example: "3:1" fails the equality test because "3" differs from "1",
            ' then passes the greater-than test, so the text is dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("24").Value.ToString, 24) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("24").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "25" Then
            ' Column "25" example: "0:3" gives "0" against "3". Neither of the first two tests
            ' holds, so the cell turns dark red.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("25").Value.ToString, 25) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("25").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "26" Then
            ' Cells("26") finds the grid column that sk2 named "26". That column stands for the
            ' 26th row of w_chess_sub_cross_a in the order the query returned it.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("26").Value.ToString, 26) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("26").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "27" Then
            ' Column "27" example: "2:2" gives equal sides. Left of length 27 returns the whole
            ' "2:2", so the draw branch sets dark goldenrod.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("27").Value.ToString, 27) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("27").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "28" Then
            ' Column "28" example: "5:1" is tested for equality first, which fails. It then passes
            ' the greater-than test with "5" against "1" and turns dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("28").Value.ToString, 28) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("28").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "29" Then
            ' Column "29" exists only when sk2 added at least 29 team columns. With fewer rows in
            ' the query, no cell has this FieldName and the block never matches.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("29").Value.ToString, 29) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("29").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If


        If column.FieldName = "30" Then
            ' Column "30" example: "1:3" gives "1" against "3". The left side is lower, so the
            ' last branch colours the text dark red.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("30").Value.ToString, 30) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("30").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "31" Then
            ' Column "31" example: an empty cell gets no colour, while "2:1" passes the
            ' greater-than test and turns dark green.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("31").Value.ToString, 31) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("31").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

        ' This is the last column handled. A grid with more than 32 team columns shows the extra
        ' results as plain text.
        If column.FieldName = "32" Then
            ' For "32", Left of length 32 is longer than any TEXT(10) value that matrix can hold,
            ' so it always returns the whole cell text.
            If Replace(Strings.Left(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") = Replace(Strings.Right(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") And Strings.Left(e.CellElement.RowInfo.Cells("32").Value.ToString, 32) <> "" Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGoldenrod
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True

            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") > Replace(Strings.Right(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkGreen
                e.CellElement.DrawFill = False
                ' This is the last assignment the handler can make. After this block the method
                ' ends, and any cell not matched above keeps the style restored by the resets at
                ' the top.
                e.CellElement.DrawText = True
            ElseIf Replace(Strings.Left(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") < Replace(Strings.Right(e.CellElement.RowInfo.Cells("32").Value.ToString, 2), ":", "") Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.DarkRed
                e.CellElement.DrawFill = False
                e.CellElement.DrawText = True
            End If
        End If

    End Sub
End Class
