' Maintains tables in a local Access database opened through Jet OLE DB at a fixed path. Two
' methods renumber team rows from source tables into numbering1 and numbering2, and a third
' appends numbering1 to numbering2 when numbering3 asks for it. next_games downloads a league
' page, parses upcoming matches and their odds line by line, and stores them in next_games. Each
' method opens and closes its own connection, so the database is the only state they share. skaic3
' copies whatever numbering1 holds at that moment, so its result depends on whether skaic1 ran
' before it.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports System.Net.WebClient
Imports System.Net
Partial Public Class Stats
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Empties numbering1, then gives each row of All_table a running number from 1, stored as text
    ''' in nr1, with the row's third column (index 2) in team1. A source table of three rows yields
    ''' nr1 values 1, 2 and 3, and an empty All_table leaves numbering1 empty.
    ''' </summary>
    Public Function skaic1()
        Dim skaic = 0
        Dim skaicStr As String
        Dim sConnectionString_1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=C:\sport-analyzer\dbase.mdb;"
        Dim cnn As OleDbConnection = New OleDbConnection(sConnectionString_1)
        cnn.Open()
        Dim strSQL As String
        ' The delete runs first so numbering restarts at 1 on every call instead of following
        ' earlier rows.
        strSQL = "DELETE numbering1.* FROM numbering1"
        Dim cmd As New OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("SELECT [All_table].* FROM [All_table]", cnn)
        Dim readerall_table As OleDbDataReader = cmd.ExecuteReader()
        Do While readerall_table.Read()
            skaic = skaic + 1
            skaicStr = CStr(skaic)

            strSQL = "INSERT INTO numbering1 (nr1, team1) VALUES(?, ?)"
            cmd = New OleDbCommand(strSQL, cnn)
            ' The placeholders are bound by position, so the number must be added before the team.
            cmd.Parameters.AddWithValue("?", skaicStr)
            cmd.Parameters.AddWithValue("?", readerall_table(2).ToString())
            cmd.ExecuteNonQuery()

        Loop
        readerall_table.Close()
        cnn.Close()
    End Function

    ''' <summary>
    ''' Same renumbering as skaic1, but it reads All_table_last, writes numbering2 and takes the
    ''' first column (index 0) as the team.
    ''' </summary>
    Public Function skaic2()
        Dim skaic = 0
        Dim skaicStr As String
        Dim sConnectionString_1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=C:\sport-analyzer\dbase.mdb;"
        Dim cnn As OleDbConnection = New OleDbConnection(sConnectionString_1)
        cnn.Open()
        Dim strSQL As String
        strSQL = "DELETE numbering2.* FROM numbering2"
        Dim cmd As New OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("SELECT [All_table_last].* FROM [All_table_last]", cnn)
        Dim readerall_table As OleDbDataReader = cmd.ExecuteReader()
        Do While readerall_table.Read()
            skaic = skaic + 1
            skaicStr = CStr(skaic)

            strSQL = "INSERT INTO numbering2 (nr1, team1) VALUES(?, ?)"
            cmd = New OleDbCommand(strSQL, cnn)
            cmd.Parameters.AddWithValue("?", skaicStr)
            cmd.Parameters.AddWithValue("?", readerall_table(0).ToString())
            cmd.ExecuteNonQuery()

        Loop
        readerall_table.Close()
        cnn.Close()
    End Function
    ''' <summary>
    ''' For every row of numbering3 whose first column equals 0, appends all of numbering1 to
    ''' numbering2. Two such rows append it twice, and none leaves numbering2 unchanged. numbering2
    ''' is not cleared here, so the copies land after whatever skaic2 left there.
    ''' </summary>
    Public Function skaic3()
        Dim sConnectionString1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=C:\sport-analyzer\dbase.mdb;"
        Dim cnn As New OleDbConnection(sConnectionString1)

        cnn.Open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand("SELECT [numbering3].* FROM [numbering3]", cnn)
        Dim readerfrom As OleDbDataReader = cmd.ExecuteReader()
        Do While readerfrom.Read()
            If readerfrom(0) = 0 Then

                Dim strSQL As String
                strSQL = "INSERT INTO numbering2 SELECT numbering1.* FROM numbering1"
                cmd = New OleDbCommand(strSQL, cnn)
                cmd.ExecuteNonQuery()
            End If

        Loop

        readerfrom.Close()
        cnn.Close()

    End Function
    Public Function next_games()
        Dim strSQL As String
        Dim nuo As String
        Dim daug As String

        '---------------------naujas kvieson------------------------------------------------------------
        Dim dwl As New System.Net.WebClient
        ' The league path is the selected value of cmb_league, appended straight after the host.
        ' The page is saved to a text file that the loop below parses and that is deleted at the
        ' end.
        Dim m_url As String = "http://www.betexplorer.com" & cmb_league.SelectedValue & "?round=200"
        dwl.DownloadFile(m_url, "C:\sport-analyzer\database.txt")

        Dim laikas As String
        Dim str0 As String
        Dim datt As String
        Dim lenta_is_url As String
        Dim shart As String
        Dim komanda1 As String
        Dim komanda2 As String
        Dim koef1 As Double
        Dim koefx As Double
        Dim koef2 As Double

        '-------------------------------------------------------------
        Dim sConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=C:\sport-analyzer\dbase.mdb;"
        Dim cnn As New OleDbConnection(sConnectionString)
        cnn.Open()
        Dim cmd As OleDbCommand
        ' Clears the table before parsing, so it holds only the matches from this download.
        strSQL = "DELETE FROM next_games"
        cmd = New OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()


        Using readerfrom As New StreamReader("C:\Sport-Analyzer\database.txt")
            Try
                Dim line As String = readerfrom.ReadLine()
                ' line holds only the file's first line, which is never parsed. Reading goes on
                ' until ReadLine returns Nothing and the next call on str0 throws, and the empty
                ' Catch turns that into the end of the loop. Any other parse error also stops
                ' reading there, keeping the rows already inserted.
                While line IsNot Nothing

                    str0 = readerfrom.ReadLine()
                    str0.Split(New Char() {":"c})

                    ' Only lines containing "nextmatch" describe a match, and all other lines are
                    ' skipped.
                    If InStr(str0, "nextmatch", CompareMethod.Binary) > 0 Then
                        ' Uses the line's last 26 characters: characters 7–10 give the year, 4–5
                        ' the month and 1–2 the day, so a window starting "DD.MM.YYYY hh:mm"
                        ' becomes "YYYY.MM.DD".
                        datt = Strings.Right(Strings.Left(Strings.Right(str0, 26), 10), 4) + "." + Strings.Right(Strings.Left(Strings.Right(str0, 26), 5), 2) + "." + Strings.Left(Strings.Right(str0, 26), 2)
                        ' Characters 12–16 of the same 26-character window, the "hh:mm" part.
                        laikas = Strings.Right(Strings.Left(Strings.Right(str0, 26), 16), 5)
                        ' Everything before the first " - ", with apostrophes removed; the home
                        ' team's name ends this prefix.
                        lenta_is_url = Replace((Strings.Left(str0, InStr(str0, " - ", CompareMethod.Binary) - 1)), "'", "")

                        ' Takes the last 60 characters of that prefix and keeps what follows the
                        ' first ">" within them, so the name must sit inside those 60 characters
                        ' after a tag.
                        komanda1 = Strings.Right(Strings.Right(lenta_is_url, 60), Len(Strings.Right(lenta_is_url, 60)) - InStr(Strings.Right(lenta_is_url, 60), ">", CompareMethod.Binary))
                        ' Keeps the text between the " -" of the separator and the first "</a>",
                        ' with apostrophes removed. Trim at insert drops the leading space.
                        komanda2 = Replace((Strings.Right(Strings.Left(str0, InStr(str0, "</a>", CompareMethod.Binary) - 1), Len(Strings.Left(str0, InStr(str0, "</a>", CompareMethod.Binary) - 1)) - Len(Strings.Left(str0, InStr(str0, " - ", CompareMethod.Binary) + 1)))), "'", "")


                        '--------------------------koeficientai-------------------------

                        If InStr(str0, "<span>", CompareMethod.Binary) > 0 Then

                            ' Takes the 5 characters before the first "</a></span>" and drops ">",
                            ' so ">1.85" gives 1.85 and "10.50" stays whole. Odds longer than 5
                            ' characters lose their leading digits. The odds are read with a "."
                            ' decimal point, whatever the current culture, and stored as numbers.
                            koef1 = Double.Parse(Replace(Strings.Right(Strings.Left(str0, InStr(str0, "</a></span>", CompareMethod.Binary) - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)

                            ' Cuts the line just after the start of the first "</a></span>", so the
                            ' next "</a></span>" in shart closes the second odds.
                            shart = Strings.Right(str0, Len(str0) - InStr(str0, "</a></span>", CompareMethod.Binary))
                            koef2 = Double.Parse(Replace(Strings.Right(Strings.Left(shart, InStr(shart, "</a></span>", CompareMethod.Binary) - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                            ' The draw odds are the 5 characters starting 74 from the end of the
                            ' line, with ">" removed, so they depend on the trailing markup having
                            ' a fixed length.
                            koefx = Double.Parse(Replace(Strings.Left(Strings.Right(str0, 74), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            ' A match without a "<span>" block is still stored, with all three
                            ' odds set to 0.
                            koef1 = 0.0
                            koef2 = 0.0
                            koefx = 0.0

                        End If

                        ' OleDb binds "?" placeholders by position, not by column name, so the
                        ' order of the AddWithValue calls decides which column receives each
                        ' value.
                        strSQL = "INSERT INTO next_games (dat, tim, kom1, kom2, koef1, koefx, koef2) VALUES(?, ?, ?, ?, ?, ?, ?)"
                        cmd = New OleDbCommand(strSQL, cnn)
                        cmd.Parameters.AddWithValue("?", datt)
                        cmd.Parameters.AddWithValue("?", laikas)
                        cmd.Parameters.AddWithValue("?", Trim(komanda1))
                        cmd.Parameters.AddWithValue("?", Trim(komanda2))
                        cmd.Parameters.AddWithValue("?", koef1)
                        cmd.Parameters.AddWithValue("?", koef2)
                        cmd.Parameters.AddWithValue("?", koefx)

                        cmd.ExecuteNonQuery()
                    End If

                End While


            Catch ex As Exception
                'Try catch isskirtas tam kad perskaityti iki failo pabaigos nes exceptionas reiskia kas faile jau nieko nebeliko to perskaityti
            Finally
                readerfrom.Close()
            End Try
            ' Also reached after an exception, because the Catch swallows it.
            cnn.Close()
            readerfrom.Close()
        End Using

        ' Removes the downloaded page and sub.txt, so the next run starts without them.
        nuo = "C:\sport-analyzer\" + "database" + ".txt"
        If File.Exists(nuo) Then ' Use a breakpoint to inspect the file to see it before it is deleted.
            File.Delete(nuo)
        End If
        daug = "C:\sport-analyzer\sub.txt"
        If File.Exists(daug) Then ' Use a breakpoint to inspect the file to see it before it is deleted.
            File.Delete(daug)
        End If
    End Function

End Class
