' Downloads upcoming-match listings from a sports web site into a temporary text file, cuts team
' names, kick-off date and time and three odds out of each HTML line by fixed text offsets, and
' stores one row per match in the next_games table of a local Access database. next_games reads
' the league page chosen on the Stats form, and nextt reads the listing for one calendar day and
' also records country and league. Both empty the table, parse, insert and then delete their
' temporary files. The form's handlers run one of them, rebind the grid and four combo boxes and
' refill the dataset. Confirming a row copies its country, league and teams back to Stats.
Imports System.Data.OleDb
Imports System.Resources
Imports VB = Microsoft.VisualBasic
Imports System.Net
Imports System.IO

Public Class next_games_frm
    ''' <summary>
    ''' Rebuilds next_games from the page of the league currently selected in Stats.cmb_league. The
    ''' file download happens before the DELETE, so if it throws, the old rows stay.
    ''' </summary>
    Private Sub next_games()
        Dim matcha As String = String.Empty
        Dim myWebClient As WebClient = New WebClient
        ' The league's SelectedValue is a site-relative path, so it is appended straight to the
        ' host, and a trailing "/" is added.
        Dim tekstas0 As String = "http://www.betexplorer.com" & Stats.cmb_league.SelectedValue & "/"
        If InStr(tekstas0, "?") > 0 Then
            tekstas0 = tekstas0.Split("/")(0) & "/" & tekstas0.Split("/")(1) & "/" & tekstas0.Split("/")(2) & "/" & tekstas0.Split("/")(3) & "/" & tekstas0.Split("/")(4) & "/" & tekstas0.Split("/")(5)
        End If
        ' DownloadFile overwrites any earlier database.txt, and a network or HTTP error ends the
        ' method here with an exception.
        myWebClient.DownloadFile(tekstas0, "C:\sport-analyzer\database.txt")
        Dim Datblc, laikas, Kom1, kom2 As String
        Dim koef1, koefx, koef2 As Double
        ' Jet 4.0 OLE DB provider over the Access file. The same connection is used for the DELETE
        ' and every INSERT.
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\" & "dbase.mdb;")
        cn.Open()
        Dim sql As String = "DELETE FROM next_games"
        Dim sqlCMD As OleDbCommand
        sqlCMD = New OleDbCommand(sql, cn)
        sqlCMD.ExecuteNonQuery()
        ' Windows paths ignore case, so this opens the same database.txt that was just downloaded.
        Dim streamReader1 As StreamReader = New StreamReader("C:\Sport-Analyzer\database.txt")
        Using streamReader1
            Dim contents As String
            Try
                contents = streamReader1.ReadLine()
                ' The first line of the file is read once above and never parsed. Each pass reads
                ' and handles the following line.
                Do While (contents Is Nothing) = False
                    Dim nnn() As String
                    matcha = streamReader1.ReadLine()
                    ' nnn splits on ">" and is used only to take the link from its third piece.
                    nnn = matcha.Split(">")
                    ' Only lines containing "nextmatch" become rows, and every other line is
                    ' skipped.
                    If InStr(matcha, "nextmatch") > 0 Then
                        Dim href As String
                        ' Third ">"-separated piece with double quotes and "<a href=" removed,
                        ' leaving the bare link target. It is also used below to strip the anchor
                        ' tag out of the team-1 text.
                        href = Replace(Replace(nnn(2), """", ""), "<a href=", "")
                        'date
                        Datblc = VB.Right(VB.Left(VB.Right(matcha, 26), 10), 4) & "." & VB.Right(VB.Left(VB.Right(matcha, 26), 5), 2) & "." & VB.Left(VB.Right(matcha, 26), 2)
                        ' Date and time are cut from the last 26 characters, which must start as
                        ' "dd.MM.yyyy HH:mm". Characters 1–2 give the day, 4–5 the month, 7–10 the
                        ' year and 12–16 the time, so Datblc comes out as "yyyy.MM.dd" and laikas
                        ' as "HH:mm".
                        laikas = VB.Right(VB.Left(VB.Right(matcha, 26), 16), 5)
                        '1
                        kom1 = Replace(VB.Left(matcha, InStr(matcha, " - ") - 1), "'", "")
                        Dim vard As String
                        ' Team 1 is the text before " - ". Of its last 60 characters, the part
                        ' after the first ">" is kept, and any remaining anchor tag for this href
                        ' is removed.
                        vard = Replace(VB.Right(VB.Right(kom1, 60), Len(VB.Right(kom1, 60)) - InStr(VB.Right(kom1, 60), ">")), "<a href=""" & href & """>", "")
                        '2
                        kom2 = Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a>") - 1), Len(VB.Left(matcha, InStr(matcha, "</a>") - 1)) - Len(VB.Left(matcha, InStr(matcha, " - ") + 1))), "'", "")
                        'koefi
                        If InStr(matcha, "<span>") > 0 Then
                            ' Takes the 5 characters before the first "</a></span>" and drops ">",
                            ' so ">2.10" gives 2.1. The odds are read with a "." decimal point,
                            ' whatever the current culture, and stored as numbers.
                            koef1 = Double.Parse(Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a></span>") - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                            Dim vard1 As String
                            ' Starts just after the start of the first "</a></span>", so the next
                            ' "</a></span>" search finds the X odds.
                            vard1 = VB.Right(matcha, Len(matcha) - InStr(matcha, "</a></span>"))
                            ' The X odds are read the same way as koef1, but from vard1, so the
                            ' search finds the second "</a></span>".
                            koefx = Double.Parse(Replace(VB.Right(VB.Left(vard1, InStr(vard1, "</a></span>") - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                            ' The away odds are the 5 characters starting 79 characters from the
                            ' end of the line, with ">" removed, so this depends on the exact
                            ' length of the line's tail.
                            koef2 = Double.Parse(Replace(VB.Left(VB.Right(matcha, 79), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            ' A match line without "<span>" is still stored, with all three odds
                            ' as 0.
                            koef1 = 0
                            koefx = 0
                            koef2 = 0
                        End If
                        ' OleDb binds "?" placeholders by position, so the AddWithValue calls
                        ' below must stay in the column order of this list.
                        Dim sqlString As String = "INSERT INTO next_games (http, dat, tim, kom1, kom2, koef1, koefx, koef2, country) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?)"
                        sqlCMD = New OleDbCommand(sqlString, cn)
                        ' If(…, "") sends an empty string instead of Nothing for the link.
                        sqlCMD.Parameters.AddWithValue("?", If(href, ""))
                        sqlCMD.Parameters.AddWithValue("?", Datblc)
                        sqlCMD.Parameters.AddWithValue("?", laikas)
                        sqlCMD.Parameters.AddWithValue("?", Trim(vard))
                        sqlCMD.Parameters.AddWithValue("?", Trim(kom2))
                        sqlCMD.Parameters.AddWithValue("?", koef1)
                        sqlCMD.Parameters.AddWithValue("?", koefx)
                        sqlCMD.Parameters.AddWithValue("?", koef2)
                        ' Country is not parsed from the page. It is the text currently shown in
                        ' Stats.cmb_salis.
                        sqlCMD.Parameters.AddWithValue("?", Stats.cmb_salis.Text)
                        sqlCMD.ExecuteNonQuery()

                    End If

                Loop
            Catch e As Exception
            Finally
                ' Reached once the loop stops on any exception, which the Catch above discards.
                ' Rows already inserted stay in next_games.
                streamReader1.Close()
            End Try
            cn.Close()
            streamReader1.Close()
        End Using
        Dim filePath As String = "C:\sport-analyzer\database.txt"
        If System.IO.File.Exists(filePath) = True Then
            System.IO.File.Delete(filePath)
        End If
        ' sub.txt is not written in this method, but it is removed too if present.
        Dim filePath1 As String = "C:\sport-analyzer\sub.txt"
        If System.IO.File.Exists(filePath1) = True Then
            System.IO.File.Delete(filePath1)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds next_games from the day listing for dd1's year, month and day, stamping every row
    ''' with dd2 as its date. The return value is not assigned, and both callers here ignore it.
    ''' </summary>
    Public Function nextt(ByVal dd1 As Date, ByVal dd2 As Date) As Object
        Dim tekstas As String = String.Empty
        Dim matcha As String = String.Empty
        Dim myWebClient As WebClient = New WebClient
        ' Year, month and day go in as plain numbers, such as month=3 and not 03.
        tekstas = "http://www.betexplorer.com/next/soccer/?year=" & Year(dd1) & "&month=" & Month(dd1) & "&day=" & DateAndTime.Day(dd1) & "&sortby=1"
        myWebClient.DownloadFile(tekstas, "C:\sport-analyzer\database.txt")
        ' These locals live outside the loop. A "league-title" line sets league for every
        ' following match line until the next title line, and laikas and vard also carry over
        ' between lines.
        Dim country, laikas, Kom1, kom2, league As String
        Dim koef1, koefx, koef2 As Double
        Dim dateText As String
        Dim vard As String
        ' As in next_games, the table is emptied only after the download has succeeded.
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\sport-analyzer\" & "dbase.mdb;")
        cn.Open()
        Dim sql As String = "DELETE FROM next_games"
        Dim sqlCMD As OleDbCommand
        sqlCMD = New OleDbCommand(sql, cn)
        sqlCMD.ExecuteNonQuery()
        ' The first line is consumed here and never parsed. The loop then reads and handles one
        ' line per pass, and any exception ends it through the empty Catch.
        Dim streamReader1 As StreamReader = New StreamReader("C:\Sport-Analyzer\database.txt")
        Using streamReader1
            Dim contents As String
            Try
                contents = streamReader1.ReadLine()
                Do While (contents Is Nothing) = False
                    Dim nnn() As String
                    matcha = streamReader1.ReadLine()
                    ' Here nnn splits on "/" and only its fourth piece is used, as the country
                    ' slug.
                    nnn = matcha.Split("/")
                    If InStr(matcha, "league-title") > 0 Then
                        ' League name is the sixth "<"-separated piece with its first 11
                        ' characters dropped. It is kept for all following match lines.
                        league = VB.Right(matcha.Split("<")(5), (Len(matcha.Split("<")(5)) - 11))
                    End If
                    ' Lines containing "first-" are match lines. laikas is the last 5 characters
                    ' of their third "<" piece, the "HH:mm" kick-off time.
                    If InStr(matcha, "first-") > 0 Then
                        laikas = VB.Right(matcha.Split("<")(2), 5)
                        Dim href As String
                        ' The link is the fifth ">"-separated piece with quotes and the "<a
                        ' href=/" prefix removed, so it is stored without the leading slash.
                        href = Replace(Replace(matcha.Split(">")(4), """", ""), "<a href=/", "")
                        ' Match lines whose extracted link contains "span" produce no row.
                        If InStr(href, "span") <= 0 Then
                            ' When a team name carries a title span, its "<span title=\"" opener
                            ' is removed from team 1, and team 2 is cut at its first double quote.
                            If InStr(matcha, "<span title=") > 0 Then
                                '1
                                kom1 = Replace(VB.Left(matcha, InStr(matcha, " - ") - 1), "'", "")
                                vard = VB.Right(VB.Right(kom1, 60), Len(VB.Right(kom1, 60)) - InStr(VB.Right(kom1, 60), ">"))
                                vard = Replace(vard, "<span title=""", "")
                                '2
                                kom2 = Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a>") - 1), Len(VB.Left(matcha, InStr(matcha, "</a>") - 1)) - Len(VB.Left(matcha, InStr(matcha, " - ") + 1))), "'", "")
                                kom2 = kom2.Split("""")(0)
                            Else
                                '1
                                kom1 = Replace(VB.Left(matcha, InStr(matcha, " - ") - 1), "'", "")
                                vard = VB.Right(VB.Right(kom1, 60), Len(VB.Right(kom1, 60)) - InStr(VB.Right(kom1, 60), ">"))
                                '2
                                kom2 = Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a>") - 1), Len(VB.Left(matcha, InStr(matcha, "</a>") - 1)) - Len(VB.Left(matcha, InStr(matcha, " - ") + 1))), "'", "")
                            End If
                            ' This line sets kom2 for both branches above, using the same " - " to
                            ' "</a>" cut. The quote cut further down still applies to it.
                            kom2 = Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a>") - 1), Len(VB.Left(matcha, InStr(matcha, "</a>") - 1)) - Len(VB.Left(matcha, InStr(matcha, " - ") + 1))), "'", "")
                            'koefi
                            If InStr(matcha, "<span>") > 0 Then
                                koef1 = Double.Parse(Replace(VB.Right(VB.Left(matcha, InStr(matcha, "</a></span>") - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                                Dim vard1 As String
                                vard1 = VB.Right(matcha, Len(matcha) - InStr(matcha, "</a></span>"))
                                koefx = Double.Parse(Replace(VB.Right(VB.Left(vard1, InStr(vard1, "</a></span>") - 1), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                                ' Unlike next_games, the away odds here start 26 characters from
                                ' the end of the line.
                                koef2 = Double.Parse(Replace(VB.Left(VB.Right(matcha, 26), 5), ">", ""), System.Globalization.CultureInfo.InvariantCulture)
                            Else
                                koef1 = 0
                                koefx = 0
                                koef2 = 0
                            End If
                            ' The stored date is dd2, not the dd1 used in the URL. Converting a
                            ' Date to String uses the current culture's short date, and the time
                            ' is added when it is not midnight.
                            dateText = dd2
                            ' Hyphens become spaces and each word is capitalised, so "south-korea"
                            ' gives "South Korea". The replacements after this restore "1st",
                            ' "2nd", "3rd" and the "C1/A" and "C1/B" forms.
                            country = StrConv(Replace(nnn(3), "-", " "), VbStrConv.ProperCase)
                            country = Replace(country, "1St", "1st")
                            country = Replace(country, "2Nd", "2nd")
                            country = Replace(country, "3Rd", "3rd")
                            country = Replace(country, "C1 A", "C1/A")
                            country = Replace(country, "C1 B", "C1/B")
                            ' Only "&amp;" is decoded. Other HTML entities are stored as they
                            ' appear.
                            vard = Replace(vard, "&amp;", "&")
                            kom2 = Replace(kom2, "&amp;", "&")
                            ' Text after the first double quote is dropped from both names, so
                            ' leftover attribute text does not reach the table.
                            If InStr(vard, """") > 0 Then
                                vard = vard.Split("""")(0)
                            End If
                            If InStr(kom2, """") > 0 Then
                                kom2 = kom2.Split("""")(0)
                            End If
                            ' league is the last title line seen.
                            Dim sqlString As String = "INSERT INTO next_games (http, dat, tim, kom1, kom2, koef1, koefx, koef2, country, league) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                            sqlCMD = New OleDbCommand(sqlString, cn)
                            sqlCMD.Parameters.AddWithValue("?", If(href, ""))
                            sqlCMD.Parameters.AddWithValue("?", dateText)
                            sqlCMD.Parameters.AddWithValue("?", laikas)
                            sqlCMD.Parameters.AddWithValue("?", Trim(vard))
                            sqlCMD.Parameters.AddWithValue("?", Trim(kom2))
                            sqlCMD.Parameters.AddWithValue("?", koef1)
                            sqlCMD.Parameters.AddWithValue("?", koefx)
                            sqlCMD.Parameters.AddWithValue("?", koef2)
                            ' country and league start as Nothing until set, so empty strings are
                            ' sent instead.
                            sqlCMD.Parameters.AddWithValue("?", If(country, ""))
                            sqlCMD.Parameters.AddWithValue("?", If(league, ""))
                            sqlCMD.ExecuteNonQuery()
                        End If
                    End If

                Loop
            Catch e As Exception
            Finally
                streamReader1.Close()
            End Try
            cn.Close()
            streamReader1.Close()
        End Using
        Dim filePath As String = "C:\sport-analyzer\database.txt"
        If System.IO.File.Exists(filePath) = True Then
            System.IO.File.Delete(filePath)
        End If
        ' database1.txt and database2.txt are not written in this method, but they are removed if
        ' present.
        Dim filePath2 As String = "C:\sport-analyzer\database1.txt"
        If System.IO.File.Exists(filePath2) = True Then
            System.IO.File.Delete(filePath2)
        End If
        Dim filePath3 As String = "C:\sport-analyzer\database2.txt"
        If System.IO.File.Exists(filePath3) = True Then
            System.IO.File.Delete(filePath3)
        End If
    End Function

    ''' <summary>
    ''' Loads the selected league's next matches before the dataset fill, so the grid shows the
    ''' fresh next_games rows.
    ''' </summary>
    Private Sub next_games_frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        next_games()
        ' The grid and all four combo boxes share one binding source. The combos therefore follow
        ' the grid's current row, and their text is what the buttons copy to Stats.
        RadGridView1.DataSource = NextgamesBindingSource1
        ComboBox1.DataSource = NextgamesBindingSource1
        ComboBox2.DataSource = NextgamesBindingSource1
        ComboBox3.DataSource = NextgamesBindingSource1
        ComboBox4.DataSource = NextgamesBindingSource1
        Me.Next_games_TableAdapter.Fill(Me.DbaseDataSet.next_games_)
        ' Format gives today's short-date text, which converts back to today's date at midnight.
        RadCalendar1.SelectedDate = Format(VB.DateAndTime.Now, "short date")
    End Sub

    ''' <summary>
    ''' Colours team and score cells by the t1/t2 value in ten-point bands, and date/time cells by
    ''' how near the match day is.
    ''' </summary>
    Private Sub RadGridView1_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView1.CellFormatting
        ' Cell elements are reused across rows, so local colour and fill settings from a previous
        ' row are cleared before new ones are applied.
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        Dim column As Telerik.WinControls.UI.GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, Telerik.WinControls.UI.GridViewDataColumn)
        ' Both the kom1 cell and the t1 cell are coloured from t1. Higher bands are darker blue
        ' with white text down to 51, and lighter with black text from 50. For example, t1 = 73
        ' falls in (70, 80] and gets RGB(58, 95, 205) with white text. Values below 0 or above 100
        ' keep default colours.
        If column.FieldName = "kom1" Or column.FieldName = "t1" Then
            ' A DBNull t1 leaves the cell uncoloured, because the comparisons below would fail on
            ' it.
            If (IsDBNull(e.CellElement.RowInfo.Cells("t1").Value) = False) Then
                If (e.CellElement.RowInfo.Cells("t1").Value > 90) And (e.CellElement.RowInfo.Cells("t1").Value <= 100) Then
                    e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 80) And (e.CellElement.RowInfo.Cells("t1").Value <= 90) Then
                    e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 70) And (e.CellElement.RowInfo.Cells("t1").Value <= 80) Then
                    e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 60) And (e.CellElement.RowInfo.Cells("t1").Value <= 70) Then

                    e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 50) And (e.CellElement.RowInfo.Cells("t1").Value <= 60) Then

                    e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 40) And (e.CellElement.RowInfo.Cells("t1").Value <= 50) Then

                    e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 30) And (e.CellElement.RowInfo.Cells("t1").Value <= 40) Then
                    e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 20) And (e.CellElement.RowInfo.Cells("t1").Value <= 30) Then

                    e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value > 10) And (e.CellElement.RowInfo.Cells("t1").Value <= 20) Then
                    e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t1").Value >= 0) And (e.CellElement.RowInfo.Cells("t1").Value <= 10) Then
                    e.CellElement.BackColor = Color.White
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                End If
            End If
        End If
        ' Same banding as for team 1, driven by t2 for the kom2 and t2 cells.
        If column.FieldName = "kom2" Or column.FieldName = "t2" Then
            If (IsDBNull(e.CellElement.RowInfo.Cells("t2").Value) = False) Then
                If (e.CellElement.RowInfo.Cells("t2").Value > 90) And (e.CellElement.RowInfo.Cells("t2").Value <= 100) Then
                    e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 80) And (e.CellElement.RowInfo.Cells("t2").Value <= 90) Then
                    e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 70) And (e.CellElement.RowInfo.Cells("t2").Value <= 80) Then
                    e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 60) And (e.CellElement.RowInfo.Cells("t2").Value <= 70) Then

                    e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 50) And (e.CellElement.RowInfo.Cells("t2").Value <= 60) Then

                    e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                    e.CellElement.ForeColor = Color.White
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 40) And (e.CellElement.RowInfo.Cells("t2").Value <= 50) Then

                    e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 30) And (e.CellElement.RowInfo.Cells("t2").Value <= 40) Then
                    e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 20) And (e.CellElement.RowInfo.Cells("t2").Value <= 30) Then

                    e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value > 10) And (e.CellElement.RowInfo.Cells("t2").Value <= 20) Then
                    e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                ElseIf (e.CellElement.RowInfo.Cells("t2").Value >= 0) And (e.CellElement.RowInfo.Cells("t2").Value <= 10) Then
                    e.CellElement.BackColor = Color.White
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True
                End If

            End If
        End If
        ' dat is compared with today's date at midnight: today is green, tomorrow green-yellow and
        ' the day after yellow, with later days left plain. BackColor2 is set to the same colour
        ' so any gradient fill stays solid.
        If column.FieldName = "dat" Or column.FieldName = "tim" Then
            If e.CellElement.RowInfo.Cells("dat").Value = Now.Date Then
                e.CellElement.BackColor = Color.Green
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Green
            ElseIf e.CellElement.RowInfo.Cells("dat").Value = DateAdd(DateInterval.Day, 1, Now.Date) Then
                e.CellElement.BackColor = Color.GreenYellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.GreenYellow
            ElseIf e.CellElement.RowInfo.Cells("dat").Value = DateAdd(DateInterval.Day, 2, Now.Date) Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Yellow
            End If

        End If
    End Sub

    ''' <summary>
    ''' An empty league combo means the row has no league, so only the two teams are sent to Stats.
    ''' Otherwise country, league and teams are set in that order, each through both SelectedValue
    ''' and Text.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox3.Text = "" Then
            Stats.tms1.SelectedValue = ComboBox1.Text
            Stats.tms1.Text = ComboBox1.Text
            Stats.tms2.SelectedValue = ComboBox2.Text
            Stats.tms2.Text = ComboBox2.Text
            Me.Close()
        Else
            Stats.cmb_salis.SelectedValue = ComboBox4.Text
            Stats.cmb_salis.Text = ComboBox4.Text
            Stats.cmb_league.SelectedValue = ComboBox3.Text
            Stats.cmb_league.Text = ComboBox3.Text
            Stats.tms1.SelectedValue = ComboBox1.Text
            Stats.tms1.Text = ComboBox1.Text
            Stats.tms2.SelectedValue = ComboBox2.Text
            Stats.tms2.Text = ComboBox2.Text
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Reloads next_games for the calendar date, stamping rows with that same date, then rebinds
    ''' and refills.
    ''' </summary>
    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        nextt(RadCalendar1.SelectedDate, RadCalendar1.SelectedDate)
        RadGridView1.DataSource = NextgamesBindingSource1
        ComboBox1.DataSource = NextgamesBindingSource1
        ComboBox2.DataSource = NextgamesBindingSource1
        ComboBox3.DataSource = NextgamesBindingSource1
        ComboBox4.DataSource = NextgamesBindingSource1
        Me.Next_games_TableAdapter.Fill(Me.DbaseDataSet.next_games_)
    End Sub

    Private Sub RadButton2_Click(sender As Object, e As EventArgs) Handles RadButton2.Click
        ' Each nextt call empties next_games first, so only the rows from the second call, stamped
        ' with tomorrow, remain when next_2_hours is filled.
        nextt(RadCalendar1.SelectedDate, VB.DateAdd("d", 0, VB.Now))
        nextt(RadCalendar1.SelectedDate, VB.DateAdd("d", 1, VB.Now))
        ' This view binds to the next_2_hours source instead of next_games, and the combos follow
        ' it so the buttons copy from this view's current row.
        RadGridView1.DataSource = Next_2_hoursBindingSource
        ComboBox1.DataSource = Next_2_hoursBindingSource
        ComboBox2.DataSource = Next_2_hoursBindingSource
        ComboBox3.DataSource = Next_2_hoursBindingSource
        ComboBox4.DataSource = Next_2_hoursBindingSource
        Me.Next_2_hoursTableAdapter.Fill(Me.DbaseDataSet.next_2_hours)
    End Sub

    ''' <summary>
    ''' Does the same as the form's Load: reloads the selected league and resets the calendar to
    ''' today.
    ''' </summary>
    Private Sub RadButton3_Click(sender As Object, e As EventArgs) Handles RadButton3.Click
        next_games()
        RadGridView1.DataSource = NextgamesBindingSource1
        ComboBox1.DataSource = NextgamesBindingSource1
        ComboBox2.DataSource = NextgamesBindingSource1
        ComboBox3.DataSource = NextgamesBindingSource1
        ComboBox4.DataSource = NextgamesBindingSource1
        Me.Next_games_TableAdapter.Fill(Me.DbaseDataSet.next_games_)
        RadCalendar1.SelectedDate = Format(VB.DateAndTime.Now, "short date")
    End Sub

    ''' <summary>
    ''' Same hand-off to Stats as Button1, for a double-clicked row. In the league branch the form
    ''' is hidden before Stats is updated.
    ''' </summary>
    Private Sub RadGridView1_DoubleClick(sender As Object, e As EventArgs) Handles RadGridView1.DoubleClick
        If ComboBox3.Text = "" Then
            Stats.tms1.SelectedValue = ComboBox1.Text
            Stats.tms1.Text = ComboBox1.Text
            Stats.tms2.SelectedValue = ComboBox2.Text
            Stats.tms2.Text = ComboBox2.Text
            Me.Close()
        Else
            Me.Hide()
            Stats.cmb_salis.SelectedValue = ComboBox4.Text
            Stats.cmb_salis.Text = ComboBox4.Text
            Stats.cmb_league.SelectedValue = ComboBox3.Text
            Stats.cmb_league.Text = ComboBox3.Text
            Stats.tms1.SelectedValue = ComboBox1.Text
            Stats.tms1.Text = ComboBox1.Text
            Stats.tms2.SelectedValue = ComboBox2.Text
            Stats.tms2.Text = ComboBox2.Text
            Me.Close()

        End If

    End Sub

    Private Sub RadButton4_Click_1(sender As Object, e As EventArgs) Handles RadButton4.Click
        Me.Close()
    End Sub

    Private Sub RadButton5_Click(sender As Object, e As EventArgs) Handles RadButton5.Click
        Module2.totals()
    End Sub
End Class
