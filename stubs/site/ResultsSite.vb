' Stand-in for the results web site www.betexplorer.com that the program downloads from (sport.vb,
' Stats.vb, next_games_frm.vb, Module2.vb). It listens on 127.0.0.1, where the program's WebClient
' reaches it as an HTTP proxy ("GET http://www.betexplorer.com/soccer/england/ HTTP/1.1"), and renders
' each page from the data in site-data.txt, in the line layouts the program's parsers read.
' Run: mono site.exe PORT [DATAFILE]. Tests: New ResultsSite(), Start(port), Add(line), Stop().
Public Class ResultsSite

    Class League
        Public Country, Slug, Name, Season As String
        Public Stages As New List(Of String())   ' {id, label}
        Public Teams As New List(Of String())    ' {id, name}
    End Class

    Class Match
        Public Id, Stage, Round, Day As Integer
        Public League As League
        Public Time, Home, Away, Score As String ' Score is Nothing for a fixture
        Public Odds() As String                  ' 1, X, 2, and for a fixture over 2.5, under 2.5
    End Class

    Private Leagues As New List(Of League)
    Private Matches As New List(Of Match)
    Private Listener As TcpListener

    Public Shared Sub Main(args() As String)
        Dim site As New ResultsSite(If(args.Length > 1, args(1), Nothing))
        Console.WriteLine("listening on 127.0.0.1:" & site.Start(If(args.Length > 0, CInt(args(0)), 0)))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Reads the data file, by default site-data.txt beside this program.</summary>
    Public Sub New(Optional dataFile As String = Nothing)
        For Each line In File.ReadAllLines(If(dataFile, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site-data.txt")))
            If line <> "" And Not line.StartsWith("#") Then Add(line)
        Next
    End Sub

    ''' <summary>Adds one line written as in the data file, for example a result played since the last
    ''' download: "result|premier-league-2012-2013|0|6|0|Tottenham|Arsenal|1:1|2.60|3.30|2.70".</summary>
    Public Sub Add(line As String)
        Dim f() As String = line.Split("|"c)
        SyncLock Matches
            Select Case f(0)
                Case "league"
                    Leagues.Add(New League With {.Country = f(1), .Slug = f(2), .Name = f(3), .Season = f(4)})
                Case "stage"
                    Find(f(1)).Stages.Add({f(2), f(3)})
                Case "team"
                    Find(f(1)).Teams.Add({f(2), f(3)})
                Case "result"
                    Matches.Add(New Match With {.Id = Matches.Count + 1, .League = Find(f(1)), .Stage = f(2), .Round = f(3), .Day = f(4), .Home = f(5), .Away = f(6), .Score = f(7), .Odds = {f(8), f(9), f(10)}})
                Case "fixture"
                    Matches.Add(New Match With {.Id = Matches.Count + 1, .League = Find(f(1)), .Stage = f(2), .Day = f(3), .Time = f(4), .Home = f(5), .Away = f(6), .Odds = {f(7), f(8), f(9), f(10), f(11)}})
            End Select
        End SyncLock
    End Sub

    ''' <summary>Listens on 127.0.0.1:port (0 takes a free port) and returns the port.</summary>
    Public Function Start(port As Integer) As Integer
        Listener = New TcpListener(IPAddress.Loopback, port)
        Listener.Start()
        Dim serving As New Thread(AddressOf Serve)
        serving.IsBackground = True
        serving.Start()
        Return CType(Listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        Listener.Stop()
    End Sub

    ' One connection at a time, one request each.
    Private Sub Serve()
        Do
            Dim client As TcpClient
            Try
                client = Listener.AcceptTcpClient()
            Catch ex As Exception
                Return ' Stop() ends the wait.
            End Try
            Try
                Answer(client.GetStream())
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
            client.Close()
        Loop
    End Sub

    ' The request line names the page; the headers are read and ignored.
    Private Sub Answer(stream As NetworkStream)
        Dim reader As New StreamReader(stream)
        Dim request As String = reader.ReadLine()
        Do While reader.ReadLine() <> ""
        Loop
        Dim body As String = Page(request.Split(" "c)(1))
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(If(body, "Not found"))
        Dim head As String = If(body Is Nothing, "HTTP/1.1 404 Not Found", "HTTP/1.1 200 OK") & vbCrLf &
            "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        stream.Write(Encoding.ASCII.GetBytes(head), 0, head.Length)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    ' The site's routes: the path is matched in lower case, with empty pieces ("//", a
    ' trailing "/") dropped; the query may hold a second "?" (".../results/?stage=12345?round=200").
    Private Function Page(url As String) As String
        If url.StartsWith("http://") Then url = url.Substring(url.IndexOf("/"c, 7))
        Dim query As String = ""
        If url.Contains("?") Then
            query = url.Substring(url.IndexOf("?"c) + 1)
            url = url.Remove(url.IndexOf("?"c))
        End If
        Dim p() As String = url.ToLower().Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
        Dim q As New Dictionary(Of String, String)
        For Each pair In query.Replace("?", "&").Split("&"c)
            If pair.Contains("=") Then q(pair.Remove(pair.IndexOf("="c))) = pair.Substring(pair.IndexOf("="c) + 1)
        Next
        Dim stage As Integer = 0
        If q.ContainsKey("stage") Then stage = q("stage")

        SyncLock Matches
            If p.Length = 2 AndAlso p(0) = "next" AndAlso p(1) = "soccer" Then Return DayPage(New Date(q("year"), q("month"), q("day")))
            If p.Length < 2 OrElse p(0) <> "soccer" Then Return Nothing
            If p.Length = 2 Then Return CountryPage(p(1))
            Dim lg As League = Leagues.Find(Function(l) Slug(l.Country) = p(1) And l.Slug = p(2))
            If lg Is Nothing Then Return Nothing
            If q.ContainsKey("section") Then Return OverUnderPage(Matches(q("id") - 1))
            If q.ContainsKey("round") Then Return Lines(FixtureLines(lg, stage, "right datecell"))
            If p.Length = 3 Then Return LeaguePage(lg, stage)
            If p(3) = "results" Then Return ResultsPage(lg, stage)
        End SyncLock
        Return Nothing
    End Function

    ' A country's leagues under their season headers (an unknown country has none).
    Private Function CountryPage(country As String) As String
        Dim s As New List(Of String)
        Dim season As String = Nothing
        For Each lg In Leagues.Where(Function(l) Slug(l.Country) = country)
            If lg.Season <> season Then s.Add("<tr><th colspan=""2""><strong>" & lg.Season & "</strong></th></tr>")
            season = lg.Season
            s.Add("<tr><td class=""first-cell""><a href=""" & LeaguePath(lg) & "/"">" & lg.Name & "</a></td></tr>")
        Next
        Return Lines(s)
    End Function

    ' The league page (stage 0) or a stage's page: title, breadcrumb, stage menu, the standings computed
    ' from the results, then on the league page its fixtures.
    Private Function LeaguePage(lg As League, stage As Integer) As String
        Dim s As New List(Of String) From {
            "<title>" & Pav(lg) & ", Soccer - " & lg.Country & " - results and standings</title>",
            "<a href=""" & LeaguePath(lg) & "/"">" & Pav(lg) & "</a> &raquo; <a href=""/soccer/" & Slug(lg.Country) & "/"">" & lg.Country & "</a>"}
        If lg.Stages.Count > 0 Then s.Add(StageMenu(lg))
        s.Add("<table class=""table-main""><tr><th class=""rank"">#</th><th>Team</th><th>Played</th><th>Goals</th><th>Points</th><th>Home</th><th>Away</th></tr>")
        ' Each row: team index, played, goals for, goals against, points.
        Dim rows As New List(Of Integer())
        For t = 0 To lg.Teams.Count - 1
            Dim name As String = lg.Teams(t)(1)
            Dim row() As Integer = {t, 0, 0, 0, 0}
            For Each m In Played(lg, stage).Where(Function(x) x.Home = name Or x.Away = name)
                Dim g() As String = m.Score.Split(":"c)
                Dim goals As Integer = If(m.Home = name, g(0), g(1)), against As Integer = If(m.Home = name, g(1), g(0))
                row(1) += 1 : row(2) += goals : row(3) += against
                row(4) += If(goals > against, 3, If(goals = against, 1, 0))
            Next
            rows.Add(row)
        Next
        rows = rows.OrderByDescending(Function(r) r(4)).ThenByDescending(Function(r) r(2) - r(3)).ThenByDescending(Function(r) r(2)).ToList()
        For i = 0 To rows.Count - 1
            Dim r() As Integer = rows(i)
            Dim team() As String = lg.Teams(r(0))
            Dim mark As String = If(i < 3, "q" & (i + 1), If(i = rows.Count - 1, "r1", "n"))
            s.Add("<tr><td class=""" & mark & " col_rank hastooltip"">" & (i + 1) & ".</td></tr>")
            s.Add("<tr><td class=""team_name_span""><a target=""_top"" href=""/soccer/team/" & Slug(team(1)) & "/?team_id=" & team(0) & """>" & team(1) & "</a></td><td>" & r(1) & "</td><td>" & r(2) & ":" & r(3) & "</td><td>" & r(4) & "</td></tr>")
        Next
        s.Add("</table><table class=""box-table-type-2"">")
        If stage = 0 Then s.AddRange(FixtureLines(lg, 0, "right datecell main"))
        Return Lines(s)
    End Function

    ' The results page: the stage menu of a league with stages, or the played matches of the league
    ' (stage 0) or of one stage, under their round headers, latest round first.
    Private Function ResultsPage(lg As League, stage As Integer) As String
        Dim s As New List(Of String)
        If stage = 0 And lg.Stages.Count > 0 Then s.Add(StageMenu(lg))
        Dim round As Integer = -1
        For Each m In Matches.Where(Function(x) x.League Is lg And x.Score IsNot Nothing And x.Stage = stage).OrderByDescending(Function(x) x.Round).ThenByDescending(Function(x) x.Day)
            If m.Round <> round Then s.Add("<tr><th class=""left first-cell"">" & m.Round & ". Round</th><th>1</th><th>X</th><th>2</th><th>Date</th></tr>")
            round = m.Round
            s.Add("<tr><td class=""first-cell""><a href=""" & MatchPath(m) & """ onclick=""win(this.href, 500, 500, 0, 1); return false;"">" & m.Home & " - " & m.Away & "</a></td><td>" & m.Score & "</td><td>" & m.Odds(0) & "</td><td>" & m.Odds(1) & "</td><td>" & m.Odds(2) & "</td><td>" & DateOf(m).ToString("dd.MM.yyyy") & "</td></tr>")
        Next
        Return Lines(s)
    End Function

    ' Upcoming matches of a league or stage; the date cell's class sets the line's tail length that
    ' each of the program's two fixture parsers expects.
    Private Function FixtureLines(lg As League, stage As Integer, dateClass As String) As List(Of String)
        Dim s As New List(Of String)
        For Each m In Fixtures(lg, stage)
            s.Add("<tr><td class=""nextmatch""><a href=""" & MatchPath(m) & """ onclick=""win(this.href,500,500,0,1); return false;"">" & m.Home & " - " & m.Away & "</a></td>" & OddsCells(m) & "<td class=""" & dateClass & """>" & DateOf(m).ToString("dd.MM.yyyy") & " " & m.Time & "</td></tr>")
        Next
        Return s
    End Function

    ' All matches on one day, under a title line per league (or stage).
    Private Function DayPage(day As Date) As String
        Dim s As New List(Of String)
        For Each lg In Leagues
            Dim title As String = Nothing
            For Each m In Fixtures(lg, 0).Where(Function(x) DateOf(x) = day)
                ' A stage's matches go under the stage's league name: "Clausura Primera Division 2012/2013".
                Dim t As String = If(m.Stage = 0, "", lg.Stages.Find(Function(x) x(0) = m.Stage)(1) & " ") & Pav(lg)
                If t <> title Then s.Add("<tr><th class=""league-title"" colspan=""6""><span>" & lg.Country & "</span><a href=""#"">" & t & "</a></th></tr>")
                title = t
                s.Add("<tr><td class=""first-cell"">" & m.Time & "</td><td class=""match""><a href=""" & MatchPath(m) & """ onclick=""win(this.href,500,500,0,1); return false;"">" & m.Home & " - " & m.Away & "</a></td>" & OddsCells(m) & "</tr>")
            Next
        Next
        Return Lines(s)
    End Function

    ' A fixture's over/under 2.5 odds.
    Private Function OverUnderPage(m As Match) As String
        If m.Score IsNot Nothing Then Return Nothing
        Return Lines(New List(Of String) From {"<tr><td class=""first-cell""><a href=""#""><span>bet365</span></a></td><td class=""doublepar"">2.50</td><td>&nbsp;</td><td class=""odds""><span>" & m.Odds(3) & "</span></td><td class=""odds""><span>" & m.Odds(4) & "</span></td></tr>"})
    End Function

    Private Function Played(lg As League, stage As Integer) As IEnumerable(Of Match)
        Return Matches.Where(Function(m) m.League Is lg And m.Score IsNot Nothing And (stage = 0 Or m.Stage = stage))
    End Function

    ' Fixtures from today on, by date and time; a fixture that has a result is no longer listed: a result of
    ' its pair added after it (an earlier meeting of the pair does not hide it).
    Private Function Fixtures(lg As League, stage As Integer) As IEnumerable(Of Match)
        Return Matches.Where(Function(m) m.League Is lg And m.Score Is Nothing And m.Day >= 0 And (stage = 0 Or m.Stage = stage) And
            Not Played(lg, 0).Any(Function(r) r.Home = m.Home And r.Away = m.Away And r.Id > m.Id)).OrderBy(Function(m) m.Day).ThenBy(Function(m) m.Time)
    End Function

    Private Function StageMenu(lg As League) As String
        Return "<div class=""stages""><ul>" & String.Concat(lg.Stages.Select(Function(x) "<li><a href=""?stage=" & x(0) & """>" & x(1) & "</a></li>")) & "</ul></div>"
    End Function

    Private Function OddsCells(m As Match) As String
        Return String.Concat(m.Odds.Take(3).Select(Function(o) "<td class=""odds""><span><a href=""#"">" & o & "</a></span></td>"))
    End Function

    ' Every page starts with a line the parsers skip.
    Private Function Lines(s As List(Of String)) As String
        Return "<!DOCTYPE html>" & vbLf & String.Concat(s.Select(Function(x) x & vbLf))
    End Function

    Private Function Find(slug As String) As League
        Return Leagues.Find(Function(l) l.Slug = slug)
    End Function

    Private Function Slug(name As String) As String
        Return name.ToLower().Replace(" ", "-")
    End Function

    ' The program's league name: "Premier League 2012/2013".
    Private Function Pav(lg As League) As String
        Return lg.Name & " " & lg.Season
    End Function

    Private Function LeaguePath(lg As League) As String
        Return "/soccer/" & Slug(lg.Country) & "/" & lg.Slug
    End Function

    Private Function MatchPath(m As Match) As String
        Return LeaguePath(m.League) & "/match/?id=" & m.Id
    End Function

    Private Function DateOf(m As Match) As Date
        Return Date.Today.AddDays(m.Day)
    End Function
End Class
