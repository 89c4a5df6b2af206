' Colors the cells of a Telerik grid by sorting a 0–100 score into ten shades, reloads four data
' tables for two teams when the RadTotal selection changes, and closes the form on a button click.
' The formatting handler runs each time the grid formats a cell element. It first clears any local
' styling, then colors the Teams/Avg, hh and gg columns from values in the same row. The reload
' handler reads two team names from text boxes on the Stats form. It moves Stats.ProgressBar1
' forward one step after each of four table adapter fills, then sets it back to zero.
Imports Telerik.WinControls.UI.Localization

Partial Public Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Picks a back and fore color for a cell from one numeric cell in its row. The three column
    ''' groups use the same ten bands and colors, written out three times, so a change to a band or
    ''' a color must be made in all three blocks to keep them matching.
    ''' </summary>
    Private Sub RadGridView6_CellFormatting_1(ByVal sender As System.Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView6.CellFormatting
        ' Telerik reuses cell elements as rows scroll, so styling set for one cell can show up on
        ' another. Clearing the four local values first means any cell that matches no branch
        ' below draws with the theme defaults and not with leftover colors.
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        Dim col As Telerik.WinControls.UI.GridViewDataColumn

        ' The column is read by field name below, so the branch taken depends on the bound
        ' FieldName and not on the header text.
        col = TryCast(e.CellElement.ColumnInfo, Telerik.WinControls.UI.GridViewDataColumn)
        ' The Teams cell is colored from the row's Avg value, not its own, so a team name and its
        ' average always share one shade.
        If (col.FieldName = "Teams") Or (col.FieldName = "Avg") Then

            ' Each band is open at the bottom and closed at the top, so a value on a boundary
            ' falls into the lower band. For example, 90 fails "> 90" and lands in the 80–90
            ' branch, while 90.5 lands here. The Value is an Object compared late-bound, and "And"
            ' evaluates both sides.
            If e.CellElement.RowInfo.Cells("Avg").Value > 90 And e.CellElement.RowInfo.Cells("Avg").Value <= 100 Then
                ' Darkest shade, for the top band above 90 up to 100. It pairs with white text, as
                ' do the four bands below it down to 50.
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 80 And e.CellElement.RowInfo.Cells("Avg").Value <= 90 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 70 And e.CellElement.RowInfo.Cells("Avg").Value <= 80 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 60 And e.CellElement.RowInfo.Cells("Avg").Value <= 70 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 50 And e.CellElement.RowInfo.Cells("Avg").Value <= 60 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 40 And e.CellElement.RowInfo.Cells("Avg").Value <= 50 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(126, 192, 238)
                ' From 50 and below, the fills are light enough that the text switches to black.
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 30 And e.CellElement.RowInfo.Cells("Avg").Value <= 40 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 20 And e.CellElement.RowInfo.Cells("Avg").Value <= 30 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("Avg").Value > 10 And e.CellElement.RowInfo.Cells("Avg").Value <= 20 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(224, 238, 238)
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

        ' Same ladder as Avg, but the hh cell is colored only from its own value. Teams is not
        ' affected here.
        If (col.FieldName = "hh") Then

            If e.CellElement.RowInfo.Cells("hh").Value > 90 And e.CellElement.RowInfo.Cells("hh").Value <= 100 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 80 And e.CellElement.RowInfo.Cells("hh").Value <= 90 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 70 And e.CellElement.RowInfo.Cells("hh").Value <= 80 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 60 And e.CellElement.RowInfo.Cells("hh").Value <= 70 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 50 And e.CellElement.RowInfo.Cells("hh").Value <= 60 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 40 And e.CellElement.RowInfo.Cells("hh").Value <= 50 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 30 And e.CellElement.RowInfo.Cells("hh").Value <= 40 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 20 And e.CellElement.RowInfo.Cells("hh").Value <= 30 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value > 10 And e.CellElement.RowInfo.Cells("hh").Value <= 20 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("hh").Value >= 0 And e.CellElement.RowInfo.Cells("hh").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If

        ' Same ladder again for gg, driven by the gg cell's own value.
        If (col.FieldName = "gg") Then

            If e.CellElement.RowInfo.Cells("gg").Value > 90 And e.CellElement.RowInfo.Cells("gg").Value <= 100 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(0, 34, 102)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 80 And e.CellElement.RowInfo.Cells("gg").Value <= 90 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(39, 64, 139)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 70 And e.CellElement.RowInfo.Cells("gg").Value <= 80 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(58, 95, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 60 And e.CellElement.RowInfo.Cells("gg").Value <= 70 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(72, 118, 255)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 50 And e.CellElement.RowInfo.Cells("gg").Value <= 60 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(108, 166, 205)
                e.CellElement.ForeColor = Color.White

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 40 And e.CellElement.RowInfo.Cells("gg").Value <= 50 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(126, 192, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 30 And e.CellElement.RowInfo.Cells("gg").Value <= 40 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(174, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True

            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 20 And e.CellElement.RowInfo.Cells("gg").Value <= 30 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(209, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value > 10 And e.CellElement.RowInfo.Cells("gg").Value <= 20 Then
                e.CellElement.BackColor = System.Drawing.Color.FromArgb(224, 238, 238)
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            ElseIf e.CellElement.RowInfo.Cells("gg").Value >= 0 And e.CellElement.RowInfo.Cells("gg").Value <= 10 Then
                e.CellElement.BackColor = Color.White
                e.CellElement.ForeColor = Color.Black

                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on any selection change in RadTotal and refills all four tables. The event arguments
    ''' and the selected position are never read, so every change triggers the same full reload.
    ''' </summary>
    Private Sub RadTotal_SelectedIndexChanged(sender As System.Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadTotal.SelectedIndexChanged
        ' Four steps, one for each fill below. The bar is set to a step number after the fill
        ' before it finishes, so 1 shows before any fill and 4 shows once three fills are done.
        Stats.ProgressBar1.Minimum = 0
        Stats.ProgressBar1.Maximum = 4
        Stats.ProgressBar1.Value = 1
        ' The first team's name from Stats.tms1 filters its home rows into Home_all.
        Me.Home_allTableAdapter.Fill_vs_home(Me.DbaseDataSet.Home_all, Stats.tms1.Text)
        Stats.ProgressBar1.Value = 2
        ' The first team's guest rows go into Guest_all, using the same text as the home fill.
        Me.Guest_allTableAdapter.Fill_vs_guest(Me.DbaseDataSet.Guest_all, Stats.tms1.Text)

        Stats.ProgressBar1.Value = 3
        ' The second team, from Stats.tms2, fills the "2" tables in the opposite order, guest
        ' before home. The resulting data is the same either way, since each fill targets its own
        ' table.
        Me.Guest_all2TableAdapter.Fill_vs_guest(Me.DbaseDataSet.Guest_all2, Stats.tms2.Text)
        Stats.ProgressBar1.Value = 4
        Me.Home_all2TableAdapter.Fill_vs_home(Me.DbaseDataSet.Home_all2, Stats.tms2.Text)

        ' Sets the bar back to empty once all four tables are filled. Because the fills run on the
        ' UI thread, the steps between may not visibly repaint.
        Stats.ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' Closes this form. The four tables stay in DbaseDataSet, and the Stats form and its progress
    ''' bar are left as they are.
    ''' </summary>
    Private Sub RadButton2_Click(sender As System.Object, e As System.EventArgs) Handles RadButton2.Click
        Me.Close()
    End Sub
End Class
