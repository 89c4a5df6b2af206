' Shows a summary of betting predictions and a grid of the predictions, each cell coloured by
' values in its own row. The load handler first fills the grid's dataset table. It then opens its
' own OleDb connection to the same Access file, copies one summary row into text fields, and
' colours the yield field from the text it just wrote. The cell-formatting handler runs for each
' painted cell. It clears local styles and then applies colours chosen by the column name and
' values in the same row.
Imports System.Data.OleDb

Public Class betting

    Private Sub betting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound to this table, so it is filled before the separate summary query runs.
        Me.Q_prognozTableAdapter.Fill(Me.DbaseDataSet._q_prognoz)
        '...............................wyrażenie do wstawiania danych z pliku db....................
        Dim MyConnection1 As OleDbConnection
        Dim command As OleDbCommand
        MyConnection1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        MyConnection1.Open()
        ' Columns are read by ordinal below: 0 total, 1 wins, 2 lost, 3 stake, 4 profit, 5 yield,
        ' 6 strike rate. Reordering the query's columns would put values into the wrong fields.
        command = New OleDbCommand("SELECT [q-prognoz_total].* FROM [q-prognoz_total]", MyConnection1)
        Dim Reader1 As OleDbDataReader = command.ExecuteReader
        Try
            ' Each returned row overwrites the fields, so the last row wins. If there are no rows,
            ' the fields keep the text they already had.
            While Reader1.Read()
                Me.Total.Text = Reader1(0)
                Me.wins.Text = Reader1(1)
                Me.lost.Text = Reader1(2)
                Me.totalstake.Text = Reader1(3)
                ' Positive values get a leading plus, while zero and negatives are shown as they
                ' are: 12.5 becomes "+12.5" and -3 stays "-3".
                If Reader1(4) > 0 Then
                    Me.profit.Text = "+" & Reader1(4)
                Else
                    Me.profit.Text = Reader1(4)
                End If
                If Reader1(5) > 0 Then
                    Me.yield.Text = "+" & Reader1(5)
                Else
                    Me.yield.Text = Reader1(5)
                End If
                Me.Strikerate.Text = Reader1(6)
            End While
        Finally
            ' Finally closes the reader and connection even if one of the assignments above
            ' throws.
            Reader1.Close()
            MyConnection1.Close()
        End Try
        '...........................................................................................
        If Me.yield.Text <> "" AndAlso Me.yield.Text > 0 Then
            Me.yield.ForeColor = Color.Green
        Else
            Me.yield.ForeColor = Color.Red
        End If
    End Sub

    Private Sub RadGridView1_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGridView1.CellFormatting
        ' Telerik reuses cell elements while the grid scrolls, so local styles left from another
        ' cell would carry over. Resetting them first means only the rules below set the look.
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.BackColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.ForeColorProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawTextProperty, Telerik.WinControls.ValueResetFlags.Local)
        e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.FontProperty, Telerik.WinControls.ValueResetFlags.Local)
        Dim column As Telerik.WinControls.UI.GridViewDataColumn = TryCast(e.CellElement.ColumnInfo, Telerik.WinControls.UI.GridViewDataColumn)
        ' A pelnas value above zero is lime green, exactly 0 is yellow, and below zero is coral.
        ' For example, 2.5 is green and -1 is coral.
        If column.FieldName = "pelnas" Then
            If e.CellElement.RowInfo.Cells("pelnas").Value > 0 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.LimeGreen
            ElseIf e.CellElement.RowInfo.Cells("pelnas").Value = 0 Then
                e.CellElement.BackColor = Color.Yellow
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Yellow
            Else
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Coral
            End If
        End If
        ' A and B hold 1 or 0: 1 gives lime green and 0 gives coral. Any other value keeps the
        ' style that was reset above.
        If column.FieldName = "A" Then
            If e.CellElement.RowInfo.Cells("A").Value = 1 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.LimeGreen
            ElseIf e.CellElement.RowInfo.Cells("A").Value = 0 Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Coral

            End If
        End If
        If column.FieldName = "B" Then
            If e.CellElement.RowInfo.Cells("B").Value = 1 Then
                e.CellElement.BackColor = Color.LimeGreen
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.LimeGreen
            ElseIf e.CellElement.RowInfo.Cells("B").Value = 0 Then
                e.CellElement.BackColor = Color.Coral
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
                e.CellElement.BackColor2 = Color.Coral
            End If
        End If
        ' The rezz2 cell is styled from column A of the same row, not from its own value. A=1
        ' gives bold green, A=0 gives red in the normal font, and any other A value gives bold
        ' text in the default colour.
        If column.FieldName = "rezz2" Then
            If e.CellElement.RowInfo.Cells("A").Value = 1 Then
                e.CellElement.ForeColor = Color.Green
                e.CellElement.Font = New Font(e.CellElement.Font, FontStyle.Bold)
            ElseIf e.CellElement.RowInfo.Cells("A").Value = 0 Then
                e.CellElement.ForeColor = Color.Red
            Else
                e.CellElement.Font = New Font(e.CellElement.Font, FontStyle.Bold)
            End If
        End If
        ' Only one of koef_1, koef_x and koef_2 can match the comparison of iv1 with iv2. Greater
        ' marks koef_1, equal marks koef_x and less marks koef_2, and only when pelnas is not
        ' zero. For example, iv1=2, iv2=1 and pelnas=5 highlights koef_1 sky blue.
        If column.FieldName = "koef_1" Then
            If e.CellElement.RowInfo.Cells("iv1").Value > e.CellElement.RowInfo.Cells("iv2").Value And e.CellElement.RowInfo.Cells("pelnas").Value <> 0 Then
                e.CellElement.BackColor = Color.LightSkyBlue
                e.CellElement.BackColor2 = Color.LightSkyBlue
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
        ' The draw case uses the same rule as koef_1, so a row with pelnas of 0 gets no highlight
        ' in any of the three columns.
        If column.FieldName = "koef_x" Then
            If e.CellElement.RowInfo.Cells("iv1").Value = e.CellElement.RowInfo.Cells("iv2").Value And e.CellElement.RowInfo.Cells("pelnas").Value <> 0 Then
                e.CellElement.BackColor = Color.LightSkyBlue
                e.CellElement.BackColor2 = Color.LightSkyBlue
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
        If column.FieldName = "koef_2" Then
            ' With iv1 below iv2, koef_2 is highlighted, matching the koef_1 rule in reverse.
            If e.CellElement.RowInfo.Cells("iv1").Value < e.CellElement.RowInfo.Cells("iv2").Value And e.CellElement.RowInfo.Cells("pelnas").Value <> 0 Then
                e.CellElement.BackColor = Color.LightSkyBlue
                e.CellElement.BackColor2 = Color.LightSkyBlue
                e.CellElement.ForeColor = Color.Black
                e.CellElement.DrawFill = True
                e.CellElement.DrawText = True
            End If
        End If
    End Sub

End Class
