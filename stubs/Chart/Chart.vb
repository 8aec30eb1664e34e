' Stand-in for System.Windows.Forms.DataVisualization's Chart, whose Mono build throws
' NotImplementedException from BeginInit. Only the members this program uses are here; each
' series is drawn as plain lines joining its points, scaled to the control.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Spline
    End Enum

    Public Enum GradientStyle
        None
        VerticalCenter
    End Enum

    ''' <summary>
    ''' The background, gradient and shadow settings are only stored; nothing draws them, unlike the
    ''' library's Chart, which paints the area with them.
    ''' </summary>
    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color = Color.White
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageTransparentColor As Color
        Public Property BackSecondaryColor As Color
        Public Property ShadowColor As Color
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property ShadowColor As Color
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Owner As Chart

        ''' <summary>Adds a point; text values are read as numbers, as the grid's cells hold text.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Dim point As New DataPoint With {.XValue = ToDouble(xValue), .YValues = Array.ConvertAll(yValue, AddressOf ToDouble)}
            Add(point)
            If Owner IsNot Nothing Then Owner.Invalidate()
            Return Count - 1
        End Function

        Private Shared Function ToDouble(ByVal value As Object) As Double
            If value Is Nothing OrElse IsDBNull(value) Then Return 0
            Return Microsoft.VisualBasic.Val(value.ToString())
        End Function

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        ''' <summary>
        ''' ChartType is only stored: a Spline series is drawn with straight segments like a Line
        ''' series, where the library draws a smoothed curve.
        ''' </summary>
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Black
        Public Property Legend As String
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Friend Owner As Chart

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Owner = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection With {.Owner = Me}
        Public ReadOnly Property BorderSkin As New BorderSkin

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' All series share one plot whatever ChartArea they name, while the library draws each
            ' series in the area it names.
            Dim points = Series.SelectMany(Function(s) s.Points).ToList()
            Dim plot As New Rectangle(40, 8, Math.Max(1, Width - 160), Math.Max(1, Height - 24))
            e.Graphics.DrawRectangle(Pens.Gray, plot)
            Dim legendY = 8
            ' A legend entry is drawn for every series even when Legends is empty, whereas the
            ' library shows a legend only for a Legend in that collection.
            For Each s In Series
                Using brush As New SolidBrush(s.Color)
                    e.Graphics.FillRectangle(brush, plot.Right + 8, legendY + 4, 12, 4)
                    e.Graphics.DrawString(s.Name, Font, Brushes.Black, plot.Right + 24, legendY)
                End Using
                legendY += Font.Height + 2
            Next
            If points.Count = 0 Then Return
            Dim minX = points.Min(Function(p) p.XValue), maxX = points.Max(Function(p) p.XValue)
            Dim minY = points.Min(Function(p) p.YValues(0)), maxY = points.Max(Function(p) p.YValues(0))
            If maxX = minX Then maxX = minX + 1
            If maxY = minY Then maxY = minY + 1
            e.Graphics.DrawString(maxY.ToString("0.##"), Font, Brushes.Black, 2, plot.Top)
            e.Graphics.DrawString(minY.ToString("0.##"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            For Each s In Series
                Dim screen = s.Points.Select(Function(p) New PointF(CSng(plot.Left + (p.XValue - minX) / (maxX - minX) * plot.Width),
                                                                    CSng(plot.Bottom - (p.YValues(0) - minY) / (maxY - minY) * plot.Height))).ToArray()
                Using pen As New Pen(s.Color, 2)
                    If screen.Length > 1 Then e.Graphics.DrawLines(pen, screen)
                    For Each p In screen
                        e.Graphics.FillEllipse(pen.Brush, p.X - 3, p.Y - 3, 6, 6)
                    Next
                End Using
            Next
        End Sub
    End Class

End Namespace
