Imports System.Globalization
Imports System.Net
Imports System.Threading
Imports System.Drawing
Imports Mono.Data.Sqlite
Imports sport_analyzer

' Each test runs in a fresh folder as current directory, holding a database made from src/dbase.sql,
' with the program's downloads going to the site stand-in (stubs/site) through the default proxy.
Public MustInherit Class JobTest
    Implements IDisposable

    Protected Shared ReadOnly Repo As String = FindRepo()
    Protected ReadOnly Folder As String
    Protected ReadOnly Site As New ResultsSite(Path.Combine(Repo, "stubs", "site", "site-data.txt"))

    Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Folder = Path.Combine(Path.GetTempPath(), "sa-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Execute(File.ReadAllText(Path.Combine(Repo, "src", "dbase.sql")))
        ' The code writes C:\sport-analyzer\database*.txt and reads them back as C:\Sport-Analyzer\...
        For Each name In {"database.txt", "database1.txt", "database2.txt"}
            Process.Start("ln", "-s 'C:\sport-analyzer\" & name & "' 'C:\Sport-Analyzer\" & name & "'").WaitForExit()
        Next
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Site.Start(0))
    End Sub

    Private Shared Function FindRepo() As String
        Dim d = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, "src", "dbase.sql"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    ' Runs SQL on the test's database, returning the first value of the last statement.
    Protected Shared Function Execute(sql As String, ParamArray values() As Object) As Object
        Using con As New SqliteConnection("Data Source=C:\sport-analyzer\dbase.mdb")
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Downloads a country's league through the league manager, as a user does, and goes back to the main form.
    Protected Shared Sub LoadLeague(country As String, league As String)
        sport_analyzer.My.MyProject.Forms.Stats.Show()
        Dim manager = sport_analyzer.My.MyProject.Forms.sport
        manager.Show()
        manager.RadListControl1.SelectedValue = country
        manager.Lygos.SelectedIndex = manager.Lygos.FindStringExact(league)
        manager.Button2.PerformClick()
        manager.Button1.PerformClick()
    End Sub

    ' Runs an action that shows a message box and returns the box's text, closing it.
    Protected Shared Function MessageShownBy(action As Action) As String
        Dim text As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal Then
                                           ' Mono's message box draws its text, which it keeps in a private field.
                                           text = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        Return text
    End Function

    ' The colours a grid cell is painted in, from just inside its top left corner on.
    Protected Shared Function CellColours(grid As DataGridView, column As String, row As Integer) As List(Of Integer)
        Dim bmp As New Bitmap(grid.Width, grid.Height)
        grid.DrawToBitmap(bmp, New Rectangle(0, 0, grid.Width, grid.Height))
        Dim r = grid.GetCellDisplayRectangle(grid.Columns(column).Index, row, False)
        Dim colours As New List(Of Integer)
        For x = r.Left + 1 To r.Right - 2
            For y = r.Top + 1 To r.Bottom - 2
                colours.Add(bmp.GetPixel(x, y).ToArgb())
            Next
        Next
        Return colours
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program's default form instances are disposed, so the next test starts afresh.
        For Each p In GetType(sport_analyzer.My.MyProject.MyForms).GetProperties()
            p.SetValue(sport_analyzer.My.MyProject.Forms, Nothing)
        Next
        Site.Stop()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub
End Class
