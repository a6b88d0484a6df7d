' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Chart throws
' NotImplementedException under Mono. Only the members the forms and their designers use: a plain
' control that keeps its series and points and draws them simply (a pie for a Pie series, bars
' otherwise), with the category names beside them.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only three chart types exist here; the real enum has many more.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Bar
        Pie
    End Enum

    Public Enum ChartDashStyle
        NotSet
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
        No
    End Enum

    Public Enum ChartImageAlignmentStyle
        Center
    End Enum

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean
        Public Property AutoFitMinFontSize As Integer
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property BackImageAlignment As ChartImageAlignmentStyle
    End Class

    Public Class SmartLabelStyle
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
        Public Property IsOverlappedHidden As Boolean
    End Class

    ''' <summary>
    ''' The real DataPoint keeps its values in a YValues array and has no YValue property, whereas
    ''' here each point holds a single number.
    ''' </summary>
    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Owner As Series

        ''' <summary>
        ''' The real AddXY takes any number of Y values and returns the new point's index, while
        ''' this one takes one value, converts it with CStr and CDbl, and returns nothing.
        ''' </summary>
        Public Sub AddXY(xValue As Object, yValue As Object)
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValue = CDbl(yValue)})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Owner.Repaint()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Repaint()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartType As SeriesChartType
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property Font As Font
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer
        Public Property IsValueShownAsLabel As Boolean
        Public Property Label As String
        Public Property LabelToolTip As String
        Public Property ShadowColor As Color
        Public Property SmartLabelStyle As New SmartLabelStyle
        Public Property XValueMember As String
        Public Property YValueMembers As String
        Public ReadOnly Property Points As New DataPointCollection With {.Owner = Me}
        Friend Chart As Chart

        Friend Sub Repaint()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Friend Owner As Chart

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Chart = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Titles As New List(Of Title)
        Public ReadOnly Property Series As New SeriesCollection With {.Owner = Me}
        ''' <summary>
        ''' DataSource is only stored and never read, so no points come from it, unlike the real
        ''' Chart, which fills its series from the data source when it binds.
        ''' </summary>
        Public Property DataSource As Object

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed,
            Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.HotPink, Color.SlateGray, Color.YellowGreen,
            Color.Sienna, Color.DeepSkyBlue}

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim top = 0
            For Each t In Titles
                Dim f = If(t.Font, Font)
                g.DrawString(t.Text, f, Brushes.Black, 4, top)
                top += CInt(g.MeasureString(t.Text, f).Height)
            Next
            If Series.Count = 0 Then Return
            ' Only the first series is drawn, and chart areas, legend settings other than the
            ' font, and label options are ignored, whereas the real Chart renders every series.
            Dim s = Series(0)
            Dim plot As New Rectangle(4, top + 4, CInt(Width * 0.6) - 8, Height - top - 8)
            Dim total = s.Points.Sum(Function(p) Math.Max(p.YValue, 0))
            Dim largest = s.Points.Select(Function(p) p.YValue).DefaultIfEmpty(0).Max()
            Dim legendFont = If(Legends.Select(Function(l) l.Font).FirstOrDefault(), Font)
            Dim rowHeight = CInt(legendFont.GetHeight(g)) + 4
            Dim angle As Single = 0
            For i = 0 To s.Points.Count - 1
                Dim p = s.Points(i)
                Using b As New SolidBrush(Palette(i Mod Palette.Length))
                    If s.ChartType = SeriesChartType.Pie Then
                        Dim side = Math.Max(Math.Min(plot.Width, plot.Height), 1)
                        Dim sweep = If(total > 0, CSng(360 * Math.Max(p.YValue, 0) / total), 0)
                        g.FillPie(b, plot.X, plot.Y, side, side, angle, sweep)
                        angle += sweep
                    ElseIf largest > 0 Then
                        Dim w = plot.Width \ s.Points.Count
                        Dim h = CInt(plot.Height * Math.Max(p.YValue, 0) / largest)
                        g.FillRectangle(b, plot.X + i * w + 2, plot.Bottom - h, Math.Max(w - 4, 1), h)
                    End If
                    Dim share = If(total > 0, " (" & Format(Math.Max(p.YValue, 0) / total, "0%") & ")", "")
                    g.FillRectangle(b, plot.Right + 12, plot.Y + i * rowHeight, rowHeight - 4, rowHeight - 4)
                    g.DrawString(p.AxisLabel & share, legendFont, Brushes.Black, plot.Right + 12 + rowHeight, plot.Y + i * rowHeight)
                End Using
            Next
        End Sub
    End Class

End Namespace
