' Loads the tables behind a statistics form and colours two Telerik grids from their row values.
' When the form loads, it fills the dataset tables through their table adapters and runs one
' UPDATE on the filtr table before filling it. It then fills the league tables using the current
' country and league text, starts Timer1, and points two picture boxes at logo files whose paths
' are built from the country and team names. Two CellFormatting handlers style cells as the grids
' draw them. Each one first clears local style values, then applies arrows, signed differences,
' RGB colours parsed from the spalva column and ten colour bands taken from Avg.
Imports System
Imports Telerik.WinControls
Imports Telerik.WinControls.UI.Data
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Threading
Imports System.Math


Partial Public Class Stats
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Runs once when the form loads. The order matters: the filtr update comes before the filtr
    ''' fill, and the country text is copied before the adapters and logo paths that read it.
    ''' </summary>
    Private Sub Stats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Home_allTableAdapter.Fill(Me.DbaseDataSet.Home_all)

        Me.Last_dateTableAdapter.Fill(Me.DbaseDataSet.last_date)
        Me.Lyg_countTableAdapter.Fill(Me.DbaseDataSet.Lyg_count)

        Dim myConnection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim selRowIndex As String

        ' The provider string names Jet 4.0, and the database sits at a fixed absolute path. The
        ' Jet OLE DB provider can only be loaded in a 32-bit process.
        myConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")

        ' The On Error statement further down does not cover this block. If Open or
        ' ExecuteNonQuery throws, the exception leaves the Load handler and the Close call below
        ' is not reached.
        myConnection.Open()

        ' There is no WHERE clause, so every row of filtr gets h2h set to the same text value.
        Dim sql As String = "UPDATE filtr SET filtr.h2h = '123'"

        myCommand = New OleDbCommand(sql, myConnection)
        myCommand.ExecuteNonQuery()

        myConnection.Close()

        ' Filling filtr after the update means the dataset holds the h2h value just written, not
        ' the value from before the update.
        Me.FiltrTableAdapter.Fill(Me.DbaseDataSet.filtr)
        Me.CountryTableAdapter.Fill(Me.DbaseDataSet.country)
        ' cmb_salis takes the country from txt_country. This step has to come before the
        ' local_leagues fill, which uses cmb_salis.Text as its query parameter, and before the
        ' logo paths below, which use it as a folder name.
        cmb_salis.Text = txt_country.Text

        Me.Local_leaguesTableAdapter.Fill(Me.DbaseDataSet.local_leagues, cmb_salis.Text)

        ' All_table is filtered by whatever text cmb_league holds at this moment in the load.
        Me.All_tableTableAdapter.Fill(Me.DbaseDataSet.All_table, cmb_league.Text)

        Me.Guest_allTableAdapter.Fill(Me.DbaseDataSet.Guest_all)
        Me.Home_allTableAdapter.Fill(Me.DbaseDataSet.Home_all)
        Me.Team2NewTableAdapter.Fill(Me.DbaseDataSet.Team2New)
        Me.RoundsTableAdapter.Fill(Me.DbaseDataSet.rounds)
        ' Timer1 starts only after all the fills above have run.
        Timer1.Start()


        ' Any error from here on jumps to l0 and ends the method. If there is no current grid cell
        ' or a logo line fails, the logos are not set.
        On Error GoTo l0
        ' With no current cell, reading RowIndex raises, which jumps straight to l0.
        selRowIndex = Me.MasterTemplate.CurrentCell.RowIndex
        ' The path is the pix folder, then the country folder, then the value of the Teams cell in
        ' the current row, then .GIF. For example, country X and team Y give
        ' C:\Sport-Analyzer\pix\X\Y.GIF. selRowIndex holds the row index as a String, and it is
        ' converted back to a number when it indexes Rows.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & Me.MasterTemplate.Rows.Item(selRowIndex).Cells.Item("Teams").Value & ".GIF"
        ' The second logo uses the text of tms2 as the file name, in the same country folder.
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & cmb_salis.Text & "\" & tms2.Text & ".GIF"

' Both the normal run and the error jump end here, and nothing reports the error.
l0:
    End Sub

    ''' <summary>
    ''' Colours the main grid per cell. Grid cell elements are reused as rows scroll, so each cell
    ''' first takes back the grid's own style before the handler sets its own.
    ''' </summary>
    Private Sub RadGridView1_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles MasterTemplate.CellFormatting
        ' When a step fails, for example a missing R1 cell, a value that cannot be compared, or an
        ' spalva component above 255, the rest of the formatting for that cell is skipped. The
        ' cell keeps only what was set before the failure.
        On Error GoTo l0
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, ValueResetFlags.Local)
        ' The image is cleared as well, so a reused element does not carry an arrow into a cell
        ' that should not show one.
        e.CellElement.ResetValue(LightVisualElement.ImageProperty, ValueResetFlags.Local)
        ' TryCast gives Nothing for columns that are not data columns. Reading FieldName on
        ' Nothing below then raises, and the On Error jump ends formatting for that cell.
        Dim ColumnInfo As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)

        ' The arrow image, the plus sign and the spalva colour are applied only while RadioButton1
        ' is checked. The Nr numbering and the Avg bands below run either way.
        If Me.RadioButton1.Checked = True Then

            If e.CellElement.ColumnInfo.Name = "IMG" Then
                ' R1 and R2 are compared late-bound. R1 greater shows the down image, equal shows
                ' no, and smaller shows up. For example, R1 = 3 and R2 = 5 show up. If none of the
                ' three comparisons holds, the cell has no image.
                If e.CellElement.RowInfo.Cells.Item("R1").Value > e.CellElement.RowInfo.Cells.Item("R2").Value Then
                    e.CellElement.Image = My.Resources.down
                ElseIf e.CellElement.RowInfo.Cells.Item("R1").Value = e.CellElement.RowInfo.Cells.Item("R2").Value Then
                    e.CellElement.Image = My.Resources.no
                ElseIf e.CellElement.RowInfo.Cells.Item("R1").Value < e.CellElement.RowInfo.Cells.Item("R2").Value Then
                    e.CellElement.Image = My.Resources.up
                End If
            End If

            ' Only positive values get a plus sign. For example, a diff of 4 shows as +4, while 0
            ' and negative values keep their default text.
            If ColumnInfo.FieldName = "Diff" Then
                If e.CellElement.RowInfo.Cells.Item("diff").Value > 0 Then
                    e.CellElement.Text = "+" & e.CellElement.RowInfo.Cells.Item("diff").Value
                End If
            End If

            If e.CellElement.ColumnInfo.Name = "Nr" Then
                ' The Nr cell of a row is filled with the spalva colour only when R3 equals R1.
                If e.CellElement.RowInfo.Cells.Item("R3").Value = e.CellElement.RowInfo.Cells.Item("R1").Value Then

                    Dim r1 As String
                    Dim g1 As String
                    Dim b1 As String

                    ' spalva is read as nine digits: the first three give red, characters 4 to 6
                    ' give green, and the last three give blue. For example, 255128000 gives (255,
                    ' 128, 0). r1, g1 and b1 are Strings, so each CDbl result becomes text and is
                    ' converted again when FromArgb is called.
                    r1 = CDbl(Strings.Left(e.CellElement.RowInfo.Cells.Item("spalva").Value, 3))
                    g1 = CDbl(Strings.Right(Strings.Left(e.CellElement.RowInfo.Cells.Item("spalva").Value, 6), 3))
                    b1 = CDbl(Strings.Right(e.CellElement.RowInfo.Cells.Item("spalva").Value, 3))

                    ' FromArgb throws if any component is outside 0 to 255. That error jumps to
                    ' l0, so this cell gets no fill.
                    e.CellElement.BackColor = Color.FromArgb(r1, g1, b1)
                    e.CellElement.ForeColor = Color.White

                    e.CellElement.DrawFill = True
                    e.CellElement.DrawText = True

                End If
            End If

        End If

        If e.CellElement.ColumnInfo.Name = "Nr" Then
            ' Nr shows the element's RowIndex plus one, so the first row shows 1. The number comes
            ' from the row's position, not from a stored value. This runs after the R3 check
            ' above, which reads other cells, so the check does not depend on this number.
            e.CellElement.Value = e.CellElement.RowIndex + 1
        End If

        ' Avg is split into ten bands of width 10. Each band excludes its lower bound and includes
        ' its upper bound, except the last band, which includes 0. For example Avg 90 falls in the
        ' 80-90 band, and 90.5 falls in the top band. Values above 100 or below 0 match no band
        ' and keep the grid's colours. Bands above 50 use white text; bands at 50 and below
        ' use black.
        If ColumnInfo.FieldName = "Teams" Or ColumnInfo.FieldName = "Avg" Then
            ' Each condition reads Avg again. VB's And evaluates both sides, so an Avg value that
            ' cannot be compared raises on the first test and jumps to l0.
            If e.CellElement.RowInfo.Cells.Item("Avg").Value > 90 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 80 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 70 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 60 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 50 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 40 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 30 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 20 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 10 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value >= 0 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

' Every error jump in this handler ends here without raising the error again.
l0:

    End Sub

    ''' <summary>
    ''' Formats RadGridView2 the same way as the main grid, but with no On Error statement. A
    ''' failure here, such as ColumnInfo being Nothing for a column that is not a data column,
    ''' surfaces from the event instead of being skipped. The Image property is not reset here.
    ''' </summary>
    Private Sub RadGridView2_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView2.CellFormatting
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, ValueResetFlags.Local)
        Dim ColumnInfo As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)

        ' Both the iv and Diff cells are coloured by the sign of diff: greater than 0 is
        ' LimeGreen, equal to 0 is Yellow, and anything else falls to Coral. For example, a diff
        ' of -2 gives Coral.
        If ColumnInfo.FieldName = "iv" Or ColumnInfo.FieldName = "Diff" Then
            If e.CellElement.RowInfo.Cells.Item("diff").Value > 0 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("diff").Value = 0 Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            Else
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        If ColumnInfo.FieldName = "Diff" Then
            If e.CellElement.RowInfo.Cells.Item("diff").Value > 0 Then
                ' A positive difference gets an explicit plus sign, so a diff of 3 shows as +3.
                ' Zero and negative values keep their own text.
                e.CellElement.Text = "+" & e.CellElement.RowInfo.Cells.Item("diff").Value
            End If
        End If

        ' These are the same ten Avg bands as in the main grid, applied to the team2 and Avg
        ' cells. For example, Avg 55 is above 50 and at most 60, so it gets (108, 166, 205) with
        ' white text. Avg above 100 or below 0 keeps the default look.
        If ColumnInfo.FieldName = "team2" Or ColumnInfo.FieldName = "Avg" Then
            If e.CellElement.RowInfo.Cells.Item("Avg").Value > 90 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 80 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 70 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 60 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 50 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 40 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 30 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 20 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value > 10 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells.Item("Avg").Value >= 0 And e.CellElement.RowInfo.Cells.Item("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

    End Sub

End Class
