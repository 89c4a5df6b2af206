' Colours the cells of two Telerik grids on this form as each cell is formatted, using values from
' the same row and from two text boxes. Both handlers follow the same order. They clear local
' colour settings, colour the iv and Diff columns by the sign of the row's diff, and colour a team
' column by the row's Avg band. They then paint the dat and team columns brown when the row's team
' equals the text of Stats.tms2, and finally colour the T column against RadTotal.Text.
' RadGridView2 keys its team rules on team2 and RadGridView3 on team1; otherwise the rules match.
Imports Telerik.WinControls.UI
Partial Public Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Called for each cell of RadGridView2 as it is formatted. It colours only the columns named
    ''' below and leaves other cells in the grid's own colours. Where two rules hit the same cell,
    ''' the later one in this method sets the final colour.
    ''' </summary>
    Private Sub RadGridView2_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView2.CellFormatting
        ' The grid may reuse a cell element for other cells as it scrolls. Clearing the local back
        ' colour, fore colour, fill and text flags first stops a colour set for one cell from
        ' showing on a cell that matches no rule below.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' The column is used only for its FieldName, which picks the rules that apply. The values
        ' those rules test are read from named cells of the same row, not from this cell.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        If column.FieldName = "iv" Or column.FieldName = "Diff" Then
            ' The test reads the row's diff cell, so iv and Diff always share one colour per row.
            ' For example, diff 3 gives lime green, 0 gives yellow and -2 gives coral. Value is an
            ' Object, so the comparison is late-bound and depends on the cell's runtime type.
            If e.CellElement.RowInfo.Cells("diff").Value > 0 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("diff").Value = 0 Then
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
        If column.FieldName = "team2" Then
            ' Each band excludes its lower bound and includes its upper one. For example, Avg 90
            ' falls in the 80 to 90 band and 90.5 in the top band. Only the last band includes its
            ' lower bound, so 0 to 10 is white. An Avg above 100 or below 0 matches no band, and
            ' the cell keeps the grid's own colours.
            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50 Then
                ' From this band down the text is black. The bands above 50 use white text on the
                ' darker blues.
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value >= 0 And e.CellElement.RowInfo.Cells("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
        ' This runs after the Avg bands, so a matching team2 cell turns brown whatever its band,
        ' and the dat cell in that row turns brown too. Stats.tms2.Text is read each time a cell
        ' is formatted, so a change to that text shows once the grid formats the cells again.
        If (column.FieldName = "dat" Or column.FieldName = "team2") AndAlso e.CellElement.RowInfo.Cells("team2").Value = Stats.tms2.Text Then
            e.CellElement.BackColor = Color.SaddleBrown
            e.CellElement.ForeColor = Color.White
            e.CellElement.DrawFill = True
            e.CellElement.DrawText = True
        End If
        If column.FieldName = "T" Then
            ' T is compared with RadTotal.Text, which is a string. In a late-bound comparison, a
            ' numeric cell value makes the text be converted to a number, while a string cell
            ' value is compared as text. With RadTotal.Text "210", a T of 215 gives pale green,
            ' 205 gives light orange and 210 gives khaki.
            If e.CellElement.RowInfo.Cells("T").Value > RadTotal.Text Then
                e.CellElement.BackColor = Color.PaleGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("T").Value < RadTotal.Text Then
                e.CellElement.BackColor = Color.FromArgb(255, 192, 128)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("T").Value = RadTotal.Text Then
                e.CellElement.BackColor = Color.Khaki
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors RadGridView2_CellFormatting for RadGridView3, with team1 in place of team2 in the
    ''' Avg-band and brown rules; the diff and T rules are the same. As there, a later rule wins
    ''' when two touch the same cell. So a team1 cell that matches Stats.tms2 shows brown rather
    ''' than its band colour.
    ''' </summary>
    Private Sub RadGridView3_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView3.CellFormatting
        ' This is the same reset as in the RadGridView2 handler, and it is needed for the same
        ' reason: reused cell elements would otherwise keep colours from earlier cells.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        If column.FieldName = "iv" Or column.FieldName = "Diff" Then
            ' Both iv and Diff take their colour from the row's diff cell. A positive diff gives
            ' lime green, zero gives yellow, and anything else falls to coral.
            If e.CellElement.RowInfo.Cells("diff").Value > 0 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("diff").Value = 0 Then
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
        If column.FieldName = "team1" Then
            ' The bands match RadGridView2's team2 column, but here they colour team1 from this
            ' row's Avg. For example, Avg 45 falls in the band above 40 up to 50, which gives
            ' light blue with black text. An Avg of 105 or -1 matches no band, so the cell keeps
            ' the grid's own colours.
            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90 Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80 Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70 Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60 Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50 Then
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40 Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30 Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20 Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value >= 0 And e.CellElement.RowInfo.Cells("Avg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
        ' team1 is tested against Stats.tms2, the same text box the other grid tests team2
        ' against. One entry there therefore highlights the matching team in both grids, along
        ' with the dat cell of each matching row.
        If (column.FieldName = "dat" Or column.FieldName = "team1") AndAlso e.CellElement.RowInfo.Cells("team1").Value = Stats.tms2.Text Then
            e.CellElement.BackColor = Color.SaddleBrown
            e.CellElement.ForeColor = Color.White
            e.CellElement.DrawFill = True
            e.CellElement.DrawText = True

        End If
        If column.FieldName = "T" Then
            ' This uses the same three-way comparison with RadTotal.Text as RadGridView2. A T
            ' above it gives pale green, below it light orange, and equal to it khaki.
            If e.CellElement.RowInfo.Cells("T").Value > RadTotal.Text Then
                e.CellElement.BackColor = Color.PaleGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("T").Value < RadTotal.Text Then
                e.CellElement.BackColor = Color.FromArgb(255, 192, 128)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("T").Value = RadTotal.Text Then
                e.CellElement.BackColor = Color.Khaki
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub
End Class
