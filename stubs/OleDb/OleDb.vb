' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) and its .mdb engine, which Mono lacks:
' the classes and members the program calls, handing on to SQLite through Mono.Data.Sqlite. The file the
' connection string's Data Source names is opened as a SQLite database, and the few Jet-only forms of the
' program's own SQL are rewritten before they run.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Private ReadOnly path As String
        Friend db As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New(connectionString As String)
            path = Text.RegularExpressions.Regex.Match(connectionString, "data source\s*=\s*([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value.Trim()
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            db = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            db.Open()
        End Sub

        Public Sub Close()
            If db IsNot Nothing Then db.Close()
            db = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function GetSchema(collectionName As String, restrictionValues As String()) As DataTable
            Return Tables(restrictionValues)
        End Function

        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            Return Tables(restrictions)
        End Function

        ' Jet lists its tables as TABLE and its saved select queries as VIEW. Restrictions: catalog, schema,
        ' name, type; Nothing matches anything.
        Private Function Tables(restrictions As Object()) As DataTable
            Dim cmd As New OleDbCommand("SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, name AS TABLE_NAME, t AS TABLE_TYPE FROM " &
                "(SELECT name, CASE type WHEN 'table' THEN 'TABLE' ELSE 'VIEW' END AS t FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite%') " &
                "WHERE IFNULL(name = ? COLLATE NOCASE, 1) AND IFNULL(t = ? COLLATE NOCASE, 1)", Me)
            cmd.Parameters.AddWithValue("?", restrictions(2))
            cmd.Parameters.AddWithValue("?", restrictions(3))
            Return cmd.ExecuteReader().table
        End Function
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = Guid.NewGuid()
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly values As New List(Of Object)

        ' Jet binds the "?" markers by position and ignores the names.
        Public Sub AddWithValue(parameterName As String, value As Object)
            values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c = Sqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        ' The whole result is read here and the SQLite statement finished at once: the program keeps
        ' readers open while it writes through the same or another connection, which Jet allowed.
        ' Values come back as SQLite holds them (whole numbers as Integer or Long, others as Double,
        ' text as String, NULL as DBNull), each column with one type like a Jet field.
        Public Function ExecuteReader() As OleDbDataReader
            Dim rows As New List(Of Object())
            Dim t As New DataTable
            Using c = Sqlite(), r = c.ExecuteReader()
                Dim types(r.FieldCount - 1) As Type
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For i = 0 To r.FieldCount - 1
                        row(i) = Value(r, i)
                        If row(i) IsNot DBNull.Value Then types(i) = Unite(types(i), row(i).GetType())
                    Next
                    rows.Add(row)
                End While
                For i = 0 To r.FieldCount - 1
                    t.Columns.Add(If(t.Columns.Contains(r.GetName(i)), r.GetName(i) & "_" & i, r.GetName(i)), If(types(i), GetType(Object)))
                Next
            End Using
            For Each row In rows
                t.Rows.Add(row)
            Next
            Return New OleDbDataReader(t)
        End Function

        ' The storage class of the value, whatever the column's declared type says.
        Private Shared Function Value(r As Global.Mono.Data.Sqlite.SqliteDataReader, i As Integer) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Dim t = r.GetFieldType(i)
            If t Is GetType(Byte()) Then Return r.GetValue(i)
            Dim order = If(t Is GetType(String) OrElse t Is GetType(Date), "sld", If(t Is GetType(Double) OrElse t Is GetType(Single), "ds", "lds"))
            For Each k In order
                Try
                    Select Case k
                        Case "s"c : Return r.GetString(i)
                        Case "d"c : Return r.GetDouble(i)
                        Case Else
                            Dim n = r.GetInt64(i)
                            Return If(n >= Integer.MinValue AndAlso n <= Integer.MaxValue, CObj(CInt(n)), n)
                    End Select
                Catch ex As InvalidCastException
                End Try
            Next
            Return r.GetString(i)
        End Function

        Private Shared Function Unite(a As Type, b As Type) As Type
            If a Is Nothing OrElse a Is b Then Return b
            Dim numbers = {GetType(Integer), GetType(Long), GetType(Double)}
            If Not numbers.Contains(a) OrElse Not numbers.Contains(b) Then Return GetType(Object)
            Return If(a Is GetType(Double) OrElse b Is GetType(Double), GetType(Double), GetType(Long))
        End Function

        Private Function Sqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim c = Connection.db.CreateCommand()
            c.CommandText = Jet(CommandText)
            For Each v In Parameters.values
                If TypeOf v Is Date Then v = CDate(v).ToString(If(CDate(v).TimeOfDay.Ticks = 0, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"))
                c.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter With {.Value = If(v, DBNull.Value)})
            Next
            Return c
        End Function

        ' Rewrites the Jet-only forms the program's SQL uses into SQLite's.
        Private Function Jet(sql As String) As String
            Const Name = "(\[[^\]]+\]|\w+)"
            Const opt = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline
            ' DELETE t.* FROM t, DELETE t.*FROM t, DELETE * FROM t
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*DELETE\s+(" & Name & "\.)?\*\s*FROM\b", "DELETE FROM", opt)
            ' a saved query is a view
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*CREATE\s+PROC(EDURE)?\b", "CREATE VIEW", opt)
            ' make-table query
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*SELECT\s+(.+?)\s+INTO\s+" & Name & "\s+FROM\b", "CREATE TABLE $2 AS SELECT $1 FROM", opt)
            ' UPDATE t SET t.c = ?: SQLite takes no table name before a SET column
            Dim m = Text.RegularExpressions.Regex.Match(sql, "^\s*UPDATE\s+" & Name & "\s+SET\b", opt)
            If m.Success Then sql = Text.RegularExpressions.Regex.Replace(sql, "(?<![\w\]])" & Text.RegularExpressions.Regex.Escape(m.Groups(1).Value) & "\.", "", opt)
            ' DROP TABLE of a saved query
            m = Text.RegularExpressions.Regex.Match(sql, "^\s*DROP\s+TABLE\s+" & Name, opt)
            If m.Success AndAlso Connection.GetSchema("Tables", {Nothing, Nothing, m.Groups(1).Value.Trim("["c, "]"c), "VIEW"}).Rows.Count > 0 Then
                sql = "DROP VIEW " & m.Groups(1).Value
            End If
            ' INSERT INTO t SELECT q.* FROM ...: Jet fills the columns the two share by name, SQLite by position
            m = Text.RegularExpressions.Regex.Match(sql, "^\s*INSERT\s+INTO\s+" & Name & "\s+SELECT\s+" & Name & "\.\*(\s+FROM\b.*)$", opt)
            If m.Success Then
                Dim source = Columns(m.Groups(2).Value)
                Dim common = Columns(m.Groups(1).Value).Where(Function(c) source.Contains(c, StringComparer.OrdinalIgnoreCase)).ToList()
                If common.Count > 0 Then sql = "INSERT INTO " & m.Groups(1).Value & " ([" & String.Join("], [", common) & "]) SELECT " &
                    String.Join(", ", common.Select(Function(c) m.Groups(2).Value & ".[" & c & "]")) & m.Groups(3).Value
            End If
            Return sql
        End Function

        Private Function Columns(table As String) As List(Of String)
            Return New OleDbCommand("PRAGMA table_info(" & table & ")", Connection).ExecuteReader().table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("name"))).ToList()
        End Function
    End Class

    Public Class OleDbDataReader
        Friend ReadOnly table As DataTable
        Private row As Integer = -1

        Friend Sub New(table As DataTable)
            Me.table = table
        End Sub

        Public Function Read() As Boolean
            row += 1
            Return row < table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return table.Rows(row)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return table.Rows(row)(name)
            End Get
        End Property

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ' Opens a closed connection for the fill and closes it again; rows are added unchanged.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim closed = SelectCommand.Connection.State = ConnectionState.Closed
            If closed Then SelectCommand.Connection.Open()
            Dim t = SelectCommand.ExecuteReader().table
            If closed Then SelectCommand.Connection.Close()
            dataTable.Load(t.CreateDataReader())
            Return t.Rows.Count
        End Function
    End Class

End Namespace
