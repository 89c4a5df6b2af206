' Scrapes football league, results and standings pages from a results website into text files
' under C:\sport-analyzer, parses them line by line with plain string matching, and stores the
' data in a Jet OLE DB Access database. Choosing a country runs cempionatas_sport, which rebuilds
' the leagues table. Button2 then finds the stages of the chosen league, calls results for each
' stage to refill the country's results table, records each stage in local_leagues, calls teams,
' and copies the results table into rez. The leagues table must be filled before Button2, because
' its local_leagues inserts copy columns from the leagues row whose pav equals Lygos.Text. The
' methods share fixed temporary files, the single filtr table and controls on the default Stats
' form instance.
Imports System.Net
Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Works through the default instance of the Stats form: results reads Stats.Skaicius and drives
''' Stats.ProgressBar1, and Button1 hands the chosen country back to Stats.cmb_salis.
''' </summary>
Public Class sport

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole leagues table from one country page; x is the country as a path segment,
    ''' with spaces already turned into dashes by the caller. Nothing is downloaded or deleted when
    ''' RadListControl1.Text is empty.
    ''' </summary>
    Public Sub cempionatas_sport(ByVal x As String)

        ' Holds the heading text of the current section and is kept across lines, so every league
        ' row below a heading gets that text; it stays Nothing if a league row comes before any
        ' heading, which leaves a trailing space in the name and empty y and y2.
        Dim izoliacija As String
        ' Position of a league row within its section; reset to 0 at each heading and stored as
        ' nr.
        Dim i As Integer
        Dim ivarciusnr As String
        Dim htmlCode As String = String.Empty
        Dim myWebClient As WebClient = New WebClient


        If RadListControl1.Text = "" Then : Exit Sub
        Else


            htmlCode = "http://www.betexplorer.com/soccer/" + x + "/"
            ' Overwrites database.txt on every call; results and Button4 write and read the same
            ' file.
            myWebClient.DownloadFile(htmlCode, "C:\sport-analyzer\database.txt")

            Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

            conn.Open()
            ' Removes every row of leagues, not just this country's, so the table only ever holds
            ' the country loaded last.
            Dim sqklas As String = "DELETE FROM leagues"
            Dim trinkimo_komanda As New OleDbCommand(sqklas, conn)
            trinkimo_komanda.ExecuteNonQuery()

            Dim eilute As String
            Dim temp() As String
            Dim tempa() As String


            Using reader As StreamReader = New StreamReader("C:\Sport-Analyzer\database.txt")


                ' At end of file ReadLine returns Nothing and the Split that follows throws, so
                ' the parse normally finishes through the empty Catch; any other exception ends it
                ' the same way, and rows already inserted stay.
                Try

                    ' The first line read is never examined, because each pass reads the next line
                    ' before testing anything.
                    eilute = reader.ReadLine
                    Do Until eilute Is Nothing

                        eilute = reader.ReadLine
                        temp = eilute.Split("/")
                        tempa = eilute.Split("<")


                        ' A section heading: with quotes removed, "<tr><th
                        ' colspan="2"><strong>X</strong></th></tr>" reduces to "X", and the row
                        ' counter restarts.
                        If InStr(eilute, "</strong></th></tr>") > 0 Then
                            izoliacija = Replace(Replace(Replace(eilute, """", ""), "<tr><th colspan=2><strong>", ""), "</strong></th></tr>", "")
                            i = 0
                        End If

                        ' vbBinaryCompare makes this test case-sensitive.
                        If InStr(eilute, "first-", vbBinaryCompare) > 0 Then

                            ' The counter goes up before the cup filter below, so a skipped row
                            ' still uses a number and nr can have gaps within a section.
                            i = i + 1
                            ' Takes the fourth "<" piece, drops quotes and keeps the text after
                            ' its first ">": for a piece a href="/a/b/c/">Liga, the name becomes
                            ' "Liga" plus a space plus the section heading.
                            ivarciusnr = Replace(tempa(3), """", "").Split(">")(1) + " " + izoliacija

                            ' The first six substrings are looked for in the third path piece
                            ' only, the rest anywhere in the line; any hit skips the row without
                            ' an insert.
                            If InStr(temp(3), "All") > 0 Or InStr(temp(3), "Tipsport") > 0 Or InStr(temp(3), "Super Cup") > 0 Or InStr(temp(3), "ligapokal") > 0 Or InStr(temp(3), "coppa") > 0 Or InStr(temp(3), "-cup") > 0 Or InStr(eilute, "shield") > 0 Or InStr(eilute, "trophy") > 0 Or InStr(eilute, "beker") > 0 Or InStr(eilute, "copa") > 0 Or InStr(eilute, "torneo") > 0 Or InStr(eilute, "trofeo") > 0 Or InStr(eilute, "liguilla") > 0 Then : Continue Do
                            Else

                                Dim hyperlink As String
                                ' For a line whose first slashes come from href="/a/b/c/",
                                ' temp(1..3) are "a", "b" and "c", giving "/a/b/c" with
                                ' apostrophes removed from the last piece.
                                hyperlink = "/" + temp(1) + "/" + temp(2) + "/" + Replace(temp(3), "'", "") + ""


                                ' nr is inlined as a quoted literal; the five markers bind by
                                ' position to pav, cemp, country, y and y2.
                                sqklas = "INSERT INTO leagues (pav, cemp, nr, country, y, y2) VALUES(?,?, '" & i & "', ?, ?, ?)"
                                trinkimo_komanda = New OleDbCommand(sqklas, conn)
                                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(ivarciusnr, "'", ""), ""))
                                trinkimo_komanda.Parameters.AddWithValue("?", hyperlink)
                                trinkimo_komanda.Parameters.AddWithValue("?", RadListControl1.Text)
                                ' For a heading "AAAA/BBBB", y gets the last four characters
                                ' "BBBB" and y2 the first four "AAAA"; a shorter heading is stored
                                ' whole in both.
                                trinkimo_komanda.Parameters.AddWithValue("?", Microsoft.VisualBasic.Right(izoliacija, 4))
                                trinkimo_komanda.Parameters.AddWithValue("?", Microsoft.VisualBasic.Left(izoliacija, 4))
                                trinkimo_komanda.ExecuteNonQuery()
                            End If


                        End If

                    Loop

                Catch ex As Exception
                Finally
                    reader.Close()


                End Try

                ' Reached after the Catch as well, so the connection is closed whichever way the
                ' parse ended.
                conn.Close()
                reader.Close()
            End Using


        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the teams and places rows of the league chosen in Lygos: SelectedValue supplies the
    ''' site path and Text the league name used as the delete key.
    ''' </summary>
    Public Sub teams()
        Dim country As String

        ' LIGOS KOMANDOS

        Dim htmlCode As String = String.Empty
        Dim myWebClient As WebClient = New WebClient

        htmlCode = "http://www.betexplorer.com" & Lygos.SelectedValue & "/"
        myWebClient.DownloadFile(htmlCode, "C:\sport-analyzer\database2.txt")

        Dim eilute As String
        Dim country_name As String = Lygos.Text


        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        conn.Open()
        ' Both deletes use Lygos.Text, while the inserts below may use a league name read from the
        ' page, so rows stored under another name are not removed here.
        Dim sqklas As String = "DELETE FROM teams WHERE (league =?)"
        Dim trinkimo_komanda As New OleDbCommand(sqklas, conn)
        trinkimo_komanda.Parameters.AddWithValue("?", country_name)
        trinkimo_komanda.ExecuteNonQuery()

        sqklas = "DELETE FROM [places] WHERE (lyga =?)"
        trinkimo_komanda = New OleDbCommand(sqklas, conn)
        trinkimo_komanda.Parameters.AddWithValue("?", country_name)
        trinkimo_komanda.ExecuteNonQuery()


        ' First pass: looks for a stage link and, if found, replaces database2.txt with that
        ' stage's page; reaching ">Away<" first keeps the page already downloaded.
        Using reader As StreamReader = New StreamReader("C:\Sport-Analyzer\database2.txt")


            eilute = reader.ReadLine
            Do Until eilute Is Nothing

                eilute = reader.ReadLine
                If InStr(eilute, ">Away<") > 0 Then
                    Exit Do
                Else
                    If InStr(eilute, ">Main<") > 0 Or InStr(eilute, ">Torneo de Invierno<") > 0 Or InStr(eilute, ">First stage<") > 0 Or InStr(eilute, ">Apertura<") > 0 Then

                        ' Appends the fourth ">" piece of the line, with quotes and "<a href="
                        ' removed, to the league path as a relative part.
                        htmlCode = "http://www.betexplorer.com" & Lygos.SelectedValue & "/" & Replace(Replace(eilute.Split(">")(3), """", ""), "<a href=", "")
                        ' The file is closed before DownloadFile overwrites it, since this reader
                        ' still holds it open.
                        reader.Close()
                        myWebClient.DownloadFile(htmlCode, "C:\sport-analyzer\database2.txt")

                        Exit Do

                    End If

                End If
            Loop
        End Using

        ' Second pass over whichever page database2.txt now holds, the stage page or the original
        ' one.
        Using readeris As StreamReader = New StreamReader("C:\Sport-Analyzer\database2.txt")


            Try

                eilute = readeris.ReadLine

                ' Declared outside the loop, so a rank row with none of the markers below keeps
                ' the previous row's code, or "" if none has been set.
                Dim spalva As String

                Do Until eilute Is Nothing

                    eilute = readeris.ReadLine
                    Dim tempd() As String
                    Dim tempf() As String
                    tempd = eilute.Split(">")
                    tempf = eilute.Split("""")

                    If InStr(eilute, "<title>") > 0 Then

                        ' Takes the second comma piece of the title, then its second dash piece,
                        ' trimmed: "<title>A, B - C - D</title>" gives "C". A title with no comma
                        ' throws and ends the parse in the Catch.
                        country = RTrim(LTrim(eilute.Split(",")(1).Split("-")(1)))

                    End If


                    Dim place As Integer


                    ' Rank rows; the q1 to r3 markers are tested in order and the first hit sets
                    ' the code, r2 and r3 giving the same one.
                    If InStr(eilute, " col_rank hastooltip") > 0 Then

                        If InStr(eilute, "q1 ") > 0 Then
                            spalva = "F9F766"
                        ElseIf InStr(eilute, "q2 ") > 0 Then
                            spalva = "F9F7A6"
                        ElseIf InStr(eilute, "q3 ") > 0 Then
                            spalva = "CCFF66"
                        ElseIf InStr(eilute, "r1 ") > 0 Then
                            spalva = "FFCC99"
                        ElseIf InStr(eilute, "r2 ") > 0 Then
                            spalva = "FFCCB1"
                        ElseIf InStr(eilute, "r3 ") > 0 Then
                            spalva = "FFCCB1"
                        End If

                        ' These sequences are removed before the split below, so the place is read
                        ' from the remaining text.
                        eilute = Replace(Replace(Replace(eilute, " 1.", ""), " 2.", ""), " 3.", "")

                        ' Last two characters before the first "." with ">" removed: ">7." gives 7
                        ' and "12." gives 12. The value is converted to Integer, so non-numeric
                        ' text throws and ends the parse.
                        place = Replace(Microsoft.VisualBasic.Right(eilute.Split(".")(0), 2), ">", "")

                        ' The place is inlined; the four markers bind by position to lyga, spalva,
                        ' saliss and salis2.
                        sqklas = "INSERT INTO [places+] ( vieta, lyga, spalva, saliss, salis2 ) SELECT '" & place & "', ?, ?, ?, ?"
                        trinkimo_komanda = New OleDbCommand(sqklas, conn)
                        trinkimo_komanda.Parameters.AddWithValue("?", If(country_name, ""))
                        trinkimo_komanda.Parameters.AddWithValue("?", If(spalva, ""))
                        ' saliss gets the country with dashes as spaces and salis2 with spaces as
                        ' dashes, so "A B" is stored as "A B" and "A-B".
                        trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(country, "-", " "), ""))
                        trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(country, " ", "-"), ""))
                        trinkimo_komanda.ExecuteNonQuery()
                    End If


                    If InStr(eilute, "raquo; <a href=") > 0 Then
                        ' A breadcrumb line replaces the league name with the text of its second
                        ' ">" piece minus "</a"; only rows read after it use the new name.
                        country_name = Replace(tempd(1), "</a", "")

                    End If


                    ' The second table marks the end of the standings, so parsing stops there.
                    If InStr(eilute, "box-table-type-2") > 0 Then
                        Exit Do
                    Else
                        If InStr(eilute, "team_name_span""") > 0 Then

                            Dim team_ID As String
                            Dim team As String
                            Dim countryis As String


                            ' Keeps the last seven characters of the sixth quote-delimited piece
                            ' and strips d, =, i, _, m and a from them: "m_id=42" becomes "42".
                            team_ID = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(tempf(5), 7), "d", ""), "=", ""), "i", ""), "_", ""), "m", ""), "a", "")
                            ' Team name from the fourth ">" piece with the closing tag, quotes,
                            ' the shortname span prefix and apostrophes removed, and "/" turned
                            ' into "-".
                            team = Replace(Replace(Replace(Replace(Replace(tempd(3), "</a", ""), """", ""), "<span class=shortname title=", ""), "'", ""), "/", "-")
                            countryis = country_name

                            ' sport is always the literal 'Soccer'; ID, team_name, league and
                            ' country bind by position.
                            sqklas = "INSERT INTO teams (ID, team_name, league, country, sport) VALUES(?,?,?,?,'Soccer')"
                            trinkimo_komanda = New OleDbCommand(sqklas, conn)
                            trinkimo_komanda.Parameters.AddWithValue("?", If(team_ID, ""))
                            trinkimo_komanda.Parameters.AddWithValue("?", Trim(team))
                            trinkimo_komanda.Parameters.AddWithValue("?", If(countryis, ""))
                            trinkimo_komanda.Parameters.AddWithValue("?", If(country, ""))
                            trinkimo_komanda.ExecuteNonQuery()
                        End If

                    End If

                Loop

            Catch ex As Exception

            Finally
                readeris.Close()
            End Try

            conn.Close()
            readeris.Close()
        End Using

    End Sub


    ''' <summary>
    ''' Reloads one league's matches into the country's results table. salx names the table, lygax
    ''' is stored in its lyg column, keliasx is the path after the host, and numberis 0 forces a
    ''' reload while any other value allows skipping it.
    ''' </summary>
    Public Sub results(ByVal salx As String, ByVal lygax As String, ByVal keliasx As String, ByVal numberis As Integer)

        Dim sqklas As String

        Dim htmlCode1 As String = String.Empty
        Dim myWebClient As WebClient = New WebClient

        htmlCode1 = "http://www.betexplorer.com" + keliasx
        ' database.txt is shared with cempionatas_sport and Button4 and is deleted at pabaiga.
        myWebClient.DownloadFile(htmlCode1, "C:\sport-analyzer\database.txt")


        Dim HT1IV1, HT1IV2, HT2IV1, HT2IV2 As Single
        Dim POS1, POS2 As Single
        Dim koef_1, koef_x, koef_2 As Double
        Dim data_, komanda1, komanda2 As String
        Dim conn As OleDbConnection
        Dim trinkimo_komanda As OleDbCommand

        Dim ivarciu_skaicius As Integer
        Dim filein As StreamReader
        Dim eil As String
        Dim testis, temp As String
        Dim status As String = ""


        temp = salx

        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        conn.Open()

        ivarciu_skaicius = 0


        Stats.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)
        filein = New StreamReader("C:\sport-analyzer\database.txt")

        ' Counts match rows by their link marker; the count is the progress bar maximum and the
        ' value compared with Stats.Skaicius.
        Do While filein.Peek() <> -1
            If InStr(filein.ReadLine, "href, 500, 500, 0, 1") > 0 Then

                ivarciu_skaicius = ivarciu_skaicius + 1
            End If
        Loop
        filein.Close()
        Stats.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)


        ' With a non-zero numberis, a blank Skaicius forces the reload, and a value equal to the
        ' count, compared numerically, jumps to pabaiga and leaves the table as it is; any other
        ' value also reloads.
        If numberis <> 0 Then
            If Stats.Skaicius.Text = "" Then : GoTo point
            ElseIf Stats.Skaicius.Text = ivarciu_skaicius Then : GoTo pabaiga
            End If
        End If

point:

        ' The table name is "#" plus the country with spaces as dashes, so "A B" gives [#A-B];
        ' only this league's rows are removed before the reload.
        sqklas = "DELETE FROM [#" + Replace(temp, " ", "-") + "] WHERE (lyg =?)"
        trinkimo_komanda = New OleDbCommand(sqklas, conn)
        trinkimo_komanda.Parameters.AddWithValue("?", If(lygax, ""))
        trinkimo_komanda.ExecuteNonQuery()

        Stats.ProgressBar1.Minimum = 0
        Stats.ProgressBar1.Maximum = ivarciu_skaicius


        Using reader As StreamReader = New StreamReader("C:\Sport-Analyzer\database.txt")
            ' Counts match rows seen in this pass. The first line is never examined here, so it
            ' can't exceed the count above, and ProgressBar1.Value stays within Maximum.
            Dim testint As Integer = 0
            ' Any exception, such as a Double.Parse failure or the Split of the Nothing returned
            ' at end of file, ends the whole parse in the empty Catch; rows inserted so far stay.
            Try


                eil = reader.ReadLine
                Do Until eil Is Nothing
                    testis = reader.ReadLine
                    ' The text before the first ":" ends with the home score.
                    Dim temp5() As String = testis.Split(":")

                    ' Heading lines set status, which carries over to every match row until the
                    ' next heading. "Final " is tested first but excludes "4 Final " and "8 Final
                    ' ", so those rows reach their own branches; "Semifinal" has a lowercase f and
                    ' never matches "Final ".
                    If InStr(testis, "Final ") > 0 And InStr(testis, "4 Final ") = 0 And InStr(testis, "8 Final ") = 0 Then
                        status = "Final round"
                    ElseIf InStr(testis, "Semifinal") > 0 Then
                        status = "Semifinal"
                    ElseIf InStr(testis, "4 Final") > 0 Then
                        status = "1/4 Final round"
                    ElseIf InStr(testis, "8 Final") > 0 Then
                        status = "1/8 Final round"
                    ElseIf InStr(testis, "Play Offs") > 0 And InStr(testis, ">Main<") = 0 Then
                        status = "Final Play Offs"
                    ElseIf InStr(testis, " Round") > 0 Then
                        ' Takes the text between the 15-character "left first-cell" marker plus
                        ' the two characters after it and the first "</th>".
                        status = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(testis, InStr(testis, "</th>") - 1), Len(Microsoft.VisualBasic.Left(testis, InStr(testis, "</th>") - 1)) - Len(Microsoft.VisualBasic.Left(testis, InStr(testis, "left first-cell") + 16)))
                    End If

                    ' A match row needs both the link marker and a ":" from the score.
                    If InStr(testis, "href, 500, 500, 0, 1") > 0 And InStr(testis, ":") > 0 Then
                        testint = testint + 1

                        ' Rows with these markers jump to p, the end of this If, so they are
                        ' counted in testint but never inserted.
                        If InStr(testis, "postp") > 0 Or InStr(testis, "can.") > 0 Or InStr(testis, "postp.") > 0 Or InStr(testis, "abn.") > 0 Or InStr(testis, ">&nbsp;&nbsp;<") > 0 Then
                            GoTo p
                        End If

                        ' These markers are removed before the fixed-offset slices below read the
                        ' line.
                        If InStr(testis, "AET") > 0 Then
                            testis = Replace(testis, "AET", "")
                        End If

                        If InStr(testis, "abn.") > 0 Then
                            testis = Replace(testis, "<span title=""Abandoned"">abn.</span>", "")
                        End If

                        If InStr(testis, "awa.") > 0 Then
                            testis = Replace(testis, "<span title=""Awarded"">awa.</span>", "")
                        End If

                        ' Reads the 20th-last to 11th-last characters as DD.MM.YYYY and rebuilds
                        ' them as YYYY.MM.DD.
                        data_ = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(testis, 20), 10), 4) & "." & Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(testis, 20), 5), 2) & "." & Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(testis, 20), 2)

                        ' Home team: the text starting eight characters after the "f" of "false"
                        ' up to just before " - ", with apostrophes removed and "/" turned into
                        ' "-".
                        komanda1 = Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(testis, InStr(testis, " - ") - 1), Len(Microsoft.VisualBasic.Left(testis, InStr(testis, " - ") - 1)) - Len(Microsoft.VisualBasic.Left(testis, InStr(testis, "false") + 7))), "'", ""), "/", "-")
                        ' Away team: the text starting at the second space of " - " up to "</a>";
                        ' the leading space is removed by Trim at insert.
                        komanda2 = Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(testis, InStr(testis, "</a>") - 1), Len(Microsoft.VisualBasic.Left(testis, InStr(testis, "</a>") - 1)) - Len(Microsoft.VisualBasic.Left(testis, InStr(testis, " - ") + 1))), "'", ""), "/", "-")

                        ' Last three characters before the colon with ">", "d" and quotes removed:
                        ' a piece ending in ">2" gives 2 and one ending in "d>12" gives 12.
                        POS1 = Replace(Replace(Replace(Microsoft.VisualBasic.Right(temp5(0), 3), ">", ""), "d", ""), """", "")
                        ' The three characters after the colon with "<", "/", "&" and "n" removed:
                        ' ":1</" gives 1, ":10<" gives 10.
                        POS2 = Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(testis, Len(temp5(0)) + 4), 3), "<", ""), "/", ""), "&", ""), "n", "")

                        HT1IV1 = 0
                        HT1IV2 = 0
                        HT2IV1 = 0
                        HT2IV2 = 0


                        ' The odds are the 9th, 11th and 13th "<" pieces. Only the last four
                        ' characters of each are read, with a "." decimal point whatever the
                        ' current culture; for example, ">2.15" becomes 2.15. If the first odds
                        ' cell ends in "/td", the row has no odds and all three are stored as 0.
                        If Replace(Replace(Microsoft.VisualBasic.Right(testis.Split("<")(8), 4), ">", ""), "bsp;", "0") = "/td" Then

                            koef_1 = 0
                            koef_x = 0
                            koef_2 = 0
                        Else
                            koef_1 = Double.Parse(Replace(Replace(Microsoft.VisualBasic.Right(testis.Split("<")(8), 4), ">", ""), "bsp;", "0"), System.Globalization.CultureInfo.InvariantCulture)
                            koef_x = Double.Parse(Replace(Replace(Microsoft.VisualBasic.Right(testis.Split("<")(10), 4), ">", ""), "bsp;", "0"), System.Globalization.CultureInfo.InvariantCulture)
                            koef_2 = Double.Parse(Replace(Replace(Microsoft.VisualBasic.Right(testis.Split("<")(12), 4), ">", ""), "bsp;", "0"), System.Globalization.CultureInfo.InvariantCulture)
                        End If


                        ' The numbers are inlined as quoted literals, the odds with a "." decimal
                        ' point. The text values bind by position: dat, team1, team2, lyg, round.
                        ' The half-time fields are always 0 here.
                        sqklas = "INSERT INTO [#" + Replace(temp, " ", "-") + "] (dat, team1, team2, iv1, iv2, koef_1, koef_x, koef_2, lyg, round, HT1IV1, HT1IV2, HT2IV1, HT2IV2) VALUES(?,?,?,'" & POS1 & "','" & POS2 & "','" & koef_1.ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & koef_x.ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & koef_2.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',?,?,'" & HT1IV1 & "','" & HT1IV2 & "','" & HT2IV1 & "','" & HT2IV2 & "')"
                        ' Set only for inserted rows, so skipped rows advance the bar on the next
                        ' insert.
                        Stats.ProgressBar1.Value = testint
                        trinkimo_komanda = New OleDbCommand(sqklas, conn)
                        trinkimo_komanda.Parameters.AddWithValue("?", data_)
                        trinkimo_komanda.Parameters.AddWithValue("?", Trim(komanda1))
                        trinkimo_komanda.Parameters.AddWithValue("?", Trim(komanda2))
                        trinkimo_komanda.Parameters.AddWithValue("?", If(lygax, ""))
                        trinkimo_komanda.Parameters.AddWithValue("?", If(status, ""))
                        trinkimo_komanda.ExecuteNonQuery()

p:
                    End If
                Loop
            Catch ex As Exception


            Finally
                reader.Close()


            End Try


            conn.Close()
            reader.Close()
            ' The bar is reset once the file is done, even when the parse ended through the Catch.
            Stats.ProgressBar1.Value = 0
        End Using

' Reached both after a reload and when the reload was skipped; it removes the temporary files so
' the next call starts from a fresh download.
pabaiga:
        Dim lygarasa As String = "C:\sport-analyzer\database.txt"

        If System.IO.File.Exists(lygarasa) = True Then
            System.IO.File.Delete(lygarasa)
        End If

        Dim lygarasa_2 As String = "C:\sport-analyzer\sub.txt"

        If System.IO.File.Exists(lygarasa_2) = True Then
            System.IO.File.Delete(lygarasa_2)
        End If

    End Sub

    ''' <summary>
    ''' The country text goes to the site path with spaces as dashes; the two league adapters are
    ''' refilled afterwards so their lists show the rebuilt leagues table.
    ''' </summary>
    Private Sub RadListControl1_SelectedIndexChanged(sender As System.Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadListControl1.SelectedIndexChanged


        cempionatas_sport(Replace(RadListControl1.Text, " ", "-"))
        Leagues_bTableAdapter.Fill(Me.DbaseDataSet.leagues_b)
        Leagues_cTableAdapter.Fill(Me.DbaseDataSet1.leagues_c)

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)
        Me.CountryTableAdapter.Fill(Me.DbaseDataSet.country)
        ' Preselects the country chosen on Stats; if this changes the selection, the handler above
        ' runs and downloads that country's leagues.
        RadListControl1.SelectedValue = Stats.cmb_salis.SelectedValue
        Leagues_cTableAdapter.Fill(Me.DbaseDataSet1.leagues_c)

        Leagues_bTableAdapter.Fill(Me.DbaseDataSet.leagues_b)
    End Sub


    ''' <summary>
    ''' Passes the selected country back to Stats before closing this form and showing Stats.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Stats.CountryTableAdapter.Fill(Stats.DbaseDataSet.country)
        Stats.cmb_salis.Text = RadListControl1.SelectedValue
        Me.Close()
        Stats.Show()


    End Sub

    ''' <summary>
    ''' For each stage marker on the league's results page: points filtr at the stage, reloads its
    ''' matches with results, and adds a local_leagues row. Without markers, the whole results page
    ''' is loaded instead. Teams and the rez copy follow.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        Dim htmlCode As String = String.Empty
        Dim myWebClient As WebClient = New WebClient
        Dim countrys As String = Lygos.SelectedValue


        ' Holds the text "0" until a stage id is found; the fallback below runs while it still
        ' equals 0.
        Dim lyg As String = 0

        Dim trinkimo_komanda As OleDbCommand
        Dim sqlGetSchema As String

        Dim reader As StreamReader
        Dim lin As String
        Dim connGetSchema As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

        htmlCode = "http://www.betexplorer.com" & Lygos.SelectedValue & "/results/"
        myWebClient.DownloadFile(htmlCode, "C:\sport-analyzer\database1.txt")
        reader = File.OpenText("C:\sport-analyzer\database1.txt")
        Do While reader.Peek() >= 0
            lin = reader.ReadLine

            ' Each marker ends in "<", so ">Apertura<" never matches a line holding ">Apertura -
            ' Play Offs<". The Ifs are independent, so a line with several markers handles each in
            ' turn.
            If InStr(lin, ">Apertura<") > 0 Then
                ' Keeps the seven characters before the quote that closes the link and strips "=",
                ' e, g, a, t and s: "stage=1234" leaves "ge=1234", which becomes "1234".
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Apertura<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")

                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg
                connGetSchema.Open()
                ' The UPDATE has no WHERE, so every filtr row gets this country and stage label.
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "Apertura " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                ' Opened before results, which uses its own connection, and used by the insert
                ' after it.
                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "Apertura " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                ' Copies country, y, y2 and nr from each leagues row whose pav equals Lygos.Text,
                ' with the stage label as league and the stage path as kelias; no matching row
                ' means nothing is inserted.
                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "Apertura " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            If InStr(lin, ">Clausura<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Clausura<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "Clausura " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()


                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "Clausura " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "Clausura " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            If InStr(lin, ">Apertura - Play Offs<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Apertura - Play Offs<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg
                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "Apertura - Play Offs " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()


                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "Apertura - Play Offs " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "Apertura - Play Offs " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()
            End If

            If InStr(lin, ">Clausura - Play Offs<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Clausura - Play Offs<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "Clausura - Play Offs " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()


                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "Clausura - Play Offs " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)
                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "Clausura - Play Offs " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            'in lygos suskaldytos į pusmetčius

            If InStr(lin, ">First stage<") > 0 Then
                ' The stored label is "First Stage" with a capital S, unlike the page marker.
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">First stage<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg
                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "First Stage " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "First Stage " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)
                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "First Stage " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            If InStr(lin, ">Second stage<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Second stage<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "Second Stage " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "Second Stage " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "Second Stage " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            ' The North and South stages are stored with the region name before the league name.
            If InStr(lin, ">North<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">North<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "North " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                connGetSchema.Open()
                results(RadListControl1.SelectedValue, "North " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "North " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()

                connGetSchema.Close()

            End If

            If InStr(lin, ">South<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">South<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", "South " + Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                connGetSchema.Open()

                results(RadListControl1.SelectedValue, "South " + Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", "South " + Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If

            'irasas prasidedantis main

            If InStr(lin, ">Main<") > 0 Or InStr(lin, ">Torneo de Invierno<") > 0 Then
                ' Main and Torneo de Invierno stages are stored under the plain league name, with
                ' no prefix.
                If InStr(lin, ">Main<") > 0 Then
                    lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Main<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                ElseIf InStr(lin, ">Torneo de Invierno<") > 0 Then
                    lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Torneo de Invierno<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                End If

                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg

                connGetSchema.Open()
                sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

                connGetSchema.Open()
                results(RadListControl1.SelectedValue, Lygos.Text, Lygos.SelectedValue & "/results/?stage=" & lyg, 0)

                sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, ?, leagues.y, leagues.y2, leagues.nr, ? FROM leagues WHERE (((leagues.pav)=?))"
                trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.Parameters.AddWithValue("?", CStr(Lygos.SelectedValue & "/results/?stage=" & lyg))
                trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
                trinkimo_komanda.ExecuteNonQuery()
                connGetSchema.Close()

            End If
        Loop
        reader.Close()

        ' No stage marker was found, so the whole results page is loaded and local_leagues gets
        ' the league's own pav and cemp values.
        If lyg = 0 Then
            connGetSchema.Open()
            sqlGetSchema = "UPDATE    filtr SET countryy =  ?, lygaa =  ?"
            trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
            trinkimo_komanda.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
            trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
            trinkimo_komanda.ExecuteNonQuery()
            connGetSchema.Close()

            connGetSchema.Open()
            results(RadListControl1.SelectedValue, Lygos.Text, Lygos.SelectedValue & "/results/", 0)


            sqlGetSchema = "INSERT INTO local_leagues (sport, country, league, y, y2, numer, kelias )  SELECT 'soccer' AS Expr1, leagues.country, leagues.pav, leagues.y, leagues.y2, leagues.nr, leagues.cemp FROM leagues WHERE (((leagues.pav)=?))"
            trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
            trinkimo_komanda.Parameters.AddWithValue("?", Lygos.Text)
            trinkimo_komanda.ExecuteNonQuery()

            connGetSchema.Close()

        End If

        ' Runs after the results loads, so it downloads the standings of the same league.
        teams()

        connGetSchema.Open()
        ' rez, a table or a saved query, is dropped only when it exists.
        If DoesTableExist() Then
            sqlGetSchema = "DROP TABLE rez"
            trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
            trinkimo_komanda.ExecuteNonQuery()
        End If



        ' Copies every row of the country's results table, all its leagues, into a new rez table.
        sqlGetSchema = "SELECT [#" & Replace(RadListControl1.SelectedValue, " ", "-") & "].* INTO rez FROM [#" & Replace(RadListControl1.SelectedValue, " ", "-") & "]"
        trinkimo_komanda = New OleDbCommand(sqlGetSchema, connGetSchema)
        trinkimo_komanda.ExecuteNonQuery()


        connGetSchema.Close()

        Leagues_bTableAdapter.Fill(Me.DbaseDataSet.leagues_b)
        Leagues_cTableAdapter.Fill(Me.DbaseDataSet1.leagues_c)
        Stats.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)
    End Sub

    ''' <summary>
    ''' Deletes the league chosen in ListBox1 from the country's results table and from
    ''' local_leagues, then clears the league part of filtr.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Dim lyg_1 As String
        Dim komanda_1 As OleDbCommand
        Dim konektas As OleDbConnection


        lyg_1 = ListBox1.Text

        konektas = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        Dim SQL As String

        ' DELETE * is accepted by Jet SQL; the parameter is the league label stored in lyg.
        SQL = "DELETE * FROM [#" & Replace(RadListControl1.SelectedValue, " ", "-") & "] WHERE (lyg=?)"
        komanda_1 = New OleDbCommand(SQL, konektas)
        komanda_1.Parameters.AddWithValue("?", lyg_1)

        konektas.Open()
        komanda_1.ExecuteNonQuery()
        konektas.Close()

        SQL = "DELETE * FROM local_leagues WHERE ((country=?) AND (league=?))"
        komanda_1 = New OleDbCommand(SQL, konektas)
        komanda_1.Parameters.AddWithValue("?", If(CStr(RadListControl1.SelectedValue), ""))
        komanda_1.Parameters.AddWithValue("?", lyg_1)
        konektas.Open()
        komanda_1.ExecuteNonQuery()

        ' Every filtr row keeps the country but gets 0 as its league.
        SQL = "UPDATE    filtr SET countryy =  ?, lygaa = 0"
        komanda_1 = New OleDbCommand(SQL, konektas)
        komanda_1.Parameters.AddWithValue("?", If(Replace(RadListControl1.SelectedValue, " ", " "), ""))
        komanda_1.ExecuteNonQuery()

        konektas.Close()

        Stats.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)
        Leagues_bTableAdapter.Fill(Me.DbaseDataSet.leagues_b)
        Leagues_cTableAdapter.Fill(Me.DbaseDataSet1.leagues_c)


    End Sub

    ''' <summary>
    ''' Shows the stage URLs found for Apertura and Clausura in message boxes without loading
    ''' anything; it overwrites database.txt, which results also uses.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim htmlCode As String = String.Empty
        Dim myWebClient As WebClient = New WebClient
        Dim countrys As String = Lygos.SelectedValue

        Dim lyg As String = 0

        htmlCode = "http://www.betexplorer.com" & Lygos.SelectedValue & "/results/"
        myWebClient.DownloadFile(htmlCode, "C:\sport-analyzer\database.txt")
        Dim reader As StreamReader = File.OpenText("C:\sport-analyzer\database.txt")

        Do While reader.Peek() >= 0
            Dim lin As String = reader.ReadLine

            If InStr(lin, ">Apertura<") > 0 Then
                ' Builds the stage id the same way as Button2, from the seven characters before
                ' the closing quote of the link.
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Apertura<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")

                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg


                MsgBox(htmlCode)
            End If


            If InStr(lin, ">Clausura<") > 0 Then
                lyg = Replace(Replace(Replace(Replace(Replace(Replace(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lin, InStr(lin, ">Clausura<") - 2), 7), "=", ""), "e", ""), "g", ""), "a", ""), "t", ""), "s", "")
                htmlCode = "http://www.betexplorer.com" + countrys + "/results/?stage=" + lyg
                MsgBox(htmlCode)
            End If

        Loop
        reader.Close()
        If lyg = 0 Then

            htmlCode = 0
        End If
    End Sub
End Class
