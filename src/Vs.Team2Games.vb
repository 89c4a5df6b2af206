' Colours the cells of two Telerik grids on the Vs form as each cell is formatted, with one
' CellFormatting handler per grid. Both handlers take the same path: clear any local styling left
' on the reused cell element, find the cell's column, then run a series of independent checks
' keyed on the column's field name. Each check reads values from the cell's own row (diff, Avg, a
' team name or T) and compares them with zero, fixed bands, or text held on other controls, namely
' the tms1 text on Stats and RadTotal. RadGridView4 keys its team checks on team2 and RadGridView1
' on team1, and otherwise the rules match.
Imports Telerik.WinControls.UI

Partial Public Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Runs for each visible cell of RadGridView4 every time the grid formats it, so this work
    ''' repeats on scrolling and refresh.
    ''' </summary>
    Private Sub RadGridView4_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView4.CellFormatting
        ' Telerik reuses cell elements as rows scroll, so a colour set for one cell can reappear
        ' on another. Clearing the four local values first means a cell that matches no rule below
        ' falls back to the grid's theme colours instead of carrying a stale highlight.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' The field name decides which blocks below apply. A team2 cell passes both the Avg band
        ' block and the tms1 block, while every other name reaches at most one block.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' The iv and Diff cells are both coloured from the row's diff value, so the two cells of a
        ' row share a colour.
        If column.FieldName = "iv" Or column.FieldName = "Diff" Then
            ' This is a three-way split on diff: above zero gives lime green, exactly zero gives
            ' yellow, and anything else falls to coral. For example, a diff of 3 is green, 0 is
            ' yellow and -2 is coral.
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
            ' Ten bands, each open at the bottom and closed at the top, as (90,100], (80,90] and
            ' so on down to a closed [0,10]. For example, Avg 90 falls in the second band and 90.5
            ' in the top one. An Avg above 100 or below 0 matches no band and leaves the cell in
            ' the grid's own colours.
            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                ' The five bands above 50 pair dark blues with white text, and the five from 50
                ' down pair lighter fills with black text. So Avg 50.5 gets white text, while Avg
                ' 50 gets black.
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

        ' This check runs after the Avg bands, so on a team2 cell whose name equals the tms1 text
        ' on Stats, the saddle-brown fill replaces the band colour; moving it earlier would let
        ' the band win. The dat cell of the same row is tested on the same team2 value, so both
        ' cells of a matching row turn brown together.
        If column.FieldName = "dat" Or column.FieldName = "team2" Then
            ' The match is a direct equality between the cell value and the tms1 text. A row whose
            ' team2 differs keeps what the earlier steps set: the band colour on team2 and default
            ' styling on dat.
            If e.CellElement.RowInfo.Cells("team2").Value = Stats.tms1.Text Then
                e.CellElement.BackColor = Color.SaddleBrown
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        If column.FieldName = "T" Then
            ' RadTotal.Text is a string, and under late binding a numeric T is compared with it as
            ' a number. So T 45.5 against a RadTotal of "44" gives pale green, T 40 gives the
            ' second colour and T 44 gives khaki.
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
    ''' Handles RadGridView1 with the same four rule groups as the RadGridView4 handler, except that
    ''' the Avg band and the brown highlight are keyed on team1. A change to any colour or threshold
    ''' has to be made in both handlers to keep the two grids alike.
    ''' </summary>
    Private Sub RadGridView1_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView1.CellFormatting
        ' This is the same reset as in the other grid; without it, elements reused from a
        ' previously highlighted row would keep that row's colours.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        ' Dispatch works as in the other grid: team1 takes the Avg band and may then be overridden
        ' by the brown highlight, while iv and Diff, dat and T each reach a single block.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' iv and Diff share the colour of the row's diff. For example, diff 1.5 gives lime green
        ' on both cells and diff -1 gives coral.
        If column.FieldName = "iv" Or column.FieldName = "Diff" Then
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
            ' These are the same ten Avg bands as the other grid, applied to the team1 cell.
            ' Values outside 0 to 100 leave the cell in the grid's own colours.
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

        ' Because this block follows the bands, a team1 equal to the tms1 text on Stats shows
        ' saddle brown rather than its band colour, and the dat cell in that row turns brown with
        ' it.
        If column.FieldName = "dat" Or column.FieldName = "team1" Then
            If e.CellElement.RowInfo.Cells("team1").Value = Stats.tms1.Text Then
                e.CellElement.BackColor = Color.SaddleBrown
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' T is compared against RadTotal.Text as in the other grid. The three branches test
        ' greater, smaller and equal in that order, so at most one colour is applied to each T
        ' cell.
        If column.FieldName = "T" Then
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
