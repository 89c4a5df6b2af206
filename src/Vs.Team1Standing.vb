' Colours the Teams and Avg cells of each row in RadGridView5 by that row's Avg value, on a
' ten-band blue scale that darkens as the average rises. The grid raises CellFormatting whenever
' it paints a cell, so the handler first clears any colours set by an earlier call and then
' applies the band for the current row. Cells in other columns get only the reset.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Partial Public Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    Private Sub RadGridView5_CellFormatting(sender As Object, e As CellFormattingEventArgs) Handles RadGridView5.CellFormatting
        ' The grid reuses cell elements while scrolling, so local colour and drawing settings from
        ' an earlier row would otherwise stay on a cell whose row no longer matches. Clearing all
        ' four first makes each call start from the theme's defaults.
        e.CellElement.ResetValue(LightVisualElement.BackColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.ForeColorProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawFillProperty, ValueResetFlags.Local)
        e.CellElement.ResetValue(LightVisualElement.DrawTextProperty, ValueResetFlags.Local)
        ' Only the column's field name is read, to decide which cells get coloured.
        Dim column As GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, GridViewDataColumn)
        ' The team name and its average share one band colour, and both read the row's Avg cell,
        ' so every row must have an Avg cell.
        If column.FieldName = "Teams" Or column.FieldName = "Avg" Then
            ' Each band excludes its lower bound and includes its upper one: an average of exactly
            ' 90 falls in the 80–90 band, while 90.5 falls here. Values above 100 or below 0 match
            ' no band and leave the cell in the grid's own colours.
            If (e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100) Then
                ' For example, an average of 95 lands here and gets the deepest blue with white
                ' text.
                e.CellElement.BackColor = Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White
                ' Fill and text drawing are switched on again because the reset above removed any
                ' local setting, and without DrawFill the BackColor is not painted.
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90) Then
                e.CellElement.BackColor = Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80) Then
                e.CellElement.BackColor = Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70) Then
                e.CellElement.BackColor = Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60) Then
                e.CellElement.BackColor = Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50) Then
                ' From this band down, the background is light enough that the text turns black.
                ' An average of 45 gets this light blue.
                e.CellElement.BackColor = Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40) Then
                e.CellElement.BackColor = Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30) Then
                e.CellElement.BackColor = Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20) Then
                e.CellElement.BackColor = Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf (e.CellElement.RowInfo.Cells("Avg").Value >= 0 And e.CellElement.RowInfo.Cells("Avg").Value <= 10) Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub
End Class
