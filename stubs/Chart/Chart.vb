' Stand-in for the Windows Forms chart control (System.Windows.Forms.DataVisualization), whose Mono build throws
' NotImplementedException when chart areas or series are added: Chart with its chart areas, legends and series,
' bound to a data source, drawing each series as a line (X from XValueMember, Y from YValueMembers) with a legend
' at the top. Only the members h2h uses, written from the program's callers.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Docking As Docking
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Legend As String
        Public Property LegendText As String
        Public Property XValueMember As String
        Public Property YValueMembers As String
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Private Source As BindingSource

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        ' The chart redraws whenever the bound list changes.
        Public Property DataSource As Object
            Get
                Return Source
            End Get
            Set(value As Object)
                Source = value
                AddHandler Source.ListChanged, Sub() Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim colors() As Color = {Color.RoyalBlue, Color.OrangeRed, Color.Green, Color.Purple}
            Dim g = e.Graphics
            ' Legend along the top: a colour mark and the legend text (or name) of each series.
            Dim x As Single = 10
            For k = 0 To Series.Count - 1
                Dim text = If(Series(k).LegendText, Series(k).Name)
                g.FillRectangle(New SolidBrush(colors(k Mod 4)), x, 8, 12, 4)
                g.DrawString(text, Font, Brushes.Black, x + 16, 3)
                x += 26 + g.MeasureString(text, Font).Width
            Next
            If Source Is Nothing OrElse Source.Count = 0 Then Return

            ' Ranges over all bound points (0 always on the Y axis).
            Dim points As New List(Of List(Of PointF))
            Dim minX = Single.MaxValue, maxX = Single.MinValue, minY As Single = 0, maxY As Single = 0
            For Each s In Series
                Dim line As New List(Of PointF)
                For Each row As DataRowView In Source
                    If IsDBNull(row(s.XValueMember)) Or IsDBNull(row(s.YValueMembers)) Then Continue For
                    Dim p As New PointF(CSng(row(s.XValueMember)), CSng(row(s.YValueMembers)))
                    line.Add(p)
                    minX = Math.Min(minX, p.X) : maxX = Math.Max(maxX, p.X)
                    minY = Math.Min(minY, p.Y) : maxY = Math.Max(maxY, p.Y)
                Next
                points.Add(line)
            Next
            If minX > maxX Then Return
            If maxX = minX Then maxX = minX + 1
            If maxY = minY Then maxY = minY + 1

            ' Plot area with the axes, the zero line and the Y range written at its left.
            Dim area As New RectangleF(40, 28, Width - 55, Height - 50)
            Dim px = Function(v As Single) area.Left + (v - minX) * area.Width / (maxX - minX)
            Dim py = Function(v As Single) area.Bottom - (v - minY) * area.Height / (maxY - minY)
            g.DrawRectangle(Pens.Gray, area.X, area.Y, area.Width, area.Height)
            g.DrawLine(Pens.LightGray, area.Left, py(0), area.Right, py(0))
            g.DrawString(maxY.ToString(), Font, Brushes.Black, 5, area.Top - 6)
            g.DrawString("0", Font, Brushes.Black, 5, py(0) - 6)
            g.DrawString(minY.ToString(), Font, Brushes.Black, 5, area.Bottom - 6)
            g.DrawString(minX.ToString(), Font, Brushes.Black, area.Left - 3, area.Bottom + 3)
            g.DrawString(maxX.ToString(), Font, Brushes.Black, area.Right - 10, area.Bottom + 3)
            For k = 0 To points.Count - 1
                Dim screen = points(k).Select(Function(p) New PointF(px(p.X), py(p.Y))).ToArray()
                If screen.Length > 1 Then g.DrawLines(New Pen(colors(k Mod 4), 2), screen)
                If screen.Length = 1 Then g.FillEllipse(New SolidBrush(colors(k Mod 4)), screen(0).X - 2, screen(0).Y - 2, 4, 4)
            Next
        End Sub
    End Class
End Namespace
