' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build
' throws NotImplementedException as soon as a chart is built. It holds only the types and members
' that Evredex's forms use, keeps each series' points and paints them plainly: columns, or a line
' for SeriesChartType.Line.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        [Single]
    End Enum

    Public Enum SeriesChartType
        Column
        Line
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum TextOrientation
        Auto
        Horizontal
    End Enum

    Public Class Intervalle
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property Font As Font
    End Class

    Public Class Axis
        Public Property Crossing As Double
        Public Property Enabled As AxisEnabled
        Public Property Interval As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IntervalType As DateTimeIntervalType
        Public Property IsLabelAutoFit As Boolean
        Public Property LabelStyle As New Intervalle
        Public Property MajorGrid As New Intervalle
        Public Property MajorTickMark As New Intervalle
        Public Property MinorGrid As New Intervalle
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public Property Title As String
        Public Property TitleFont As Font
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property Position As New ElementPosition
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Enabled As Boolean = True
        Public Property Docking As Docking
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property Alignment As ContentAlignment
        Public Property TextOrientation As TextOrientation
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        ''' <summary>
        ''' The real DataPoint holds its Y values in a YValues array, while this stub has a single
        ''' YValue property.
        ''' </summary>
        Public Property YValue As Double
    End Class

    ''' <summary>
    ''' A value may be any number or a String holding one in the current culture, as the grids'
    ''' cells are.
    ''' </summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ' The chart that shows these points, repainted when they change.
        Friend Graphique As Control

        ''' <summary>
        ''' Only inserting a point and Clear repaint the chart here; removing or replacing a single
        ''' point does not, whereas the real control redraws on any change to its points.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            If Graphique IsNot Nothing Then Graphique.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Graphique IsNot Nothing Then Graphique.Invalidate()
        End Sub

        ''' <summary>
        ''' AddY here sets X to Count + 1, while the real AddY leaves X at zero.
        ''' </summary>
        Public Sub AddY(ByVal yValue As Object)
            AddXY(Count + 1, yValue)
        End Sub

        Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValue = Convert.ToDouble(yValue)})
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        ''' <summary>
        ''' The real Series.Color defaults to Color.Empty and gets its colour from the chart's
        ''' palette, but this stub uses a fixed SteelBlue.
        ''' </summary>
        Public Property Color As Color = Color.SteelBlue
        Public Property ShadowColor As Color
        Public Property Font As Font
        Public Property Legend As String
        Public Property LegendText As String
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly graphique As Control

        Friend Sub New(ByVal graphique As Control)
            Me.graphique = graphique
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            item.Points.Graphique = graphique
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Titles As New Collection(Of Title)

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Unlike the real control, this paint routine draws no legend, grid, tick marks, axis
        ''' titles or interval labels, and it ignores Title.Alignment. It applies the first
        ''' ChartArea's axes to every series, whatever Series.ChartArea names.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim haut As Integer = 8
            For Each t As Title In Titles
                g.DrawString(t.Text, If(t.Font, Font), Brushes.Black, 8, haut)
                haut += 20
            Next
            Dim zone As New Rectangle(40, haut + 4, Width - 50, Height - haut - 30)
            If zone.Width <= 0 OrElse zone.Height <= 0 Then Return
            g.DrawLine(Pens.Black, zone.Left, zone.Bottom, zone.Right, zone.Bottom)
            g.DrawLine(Pens.Black, zone.Left, zone.Top, zone.Left, zone.Bottom)

            Dim axeX As Axis = If(ChartAreas.Count > 0, ChartAreas(0).AxisX, New Axis)
            Dim axeY As Axis = If(ChartAreas.Count > 0, ChartAreas(0).AxisY, New Axis)
            For Each s As Series In Series
                If s.Points.Count = 0 Then Continue For
                Dim xMin As Double = If(Double.IsNaN(axeX.Minimum), s.Points.Min(Function(p) p.XValue), axeX.Minimum)
                Dim xMax As Double = If(Double.IsNaN(axeX.Maximum), s.Points.Max(Function(p) p.XValue), axeX.Maximum)
                Dim yMin As Double = If(Double.IsNaN(axeY.Minimum), Math.Min(0, s.Points.Min(Function(p) p.YValue)), axeY.Minimum)
                Dim yMax As Double = If(Double.IsNaN(axeY.Maximum), s.Points.Max(Function(p) p.YValue), axeY.Maximum)
                If yMax <= yMin Then yMax = yMin + 1
                g.DrawString(yMax.ToString("0.##"), Font, Brushes.Black, 0, zone.Top)
                g.DrawString(yMin.ToString("0.##"), Font, Brushes.Black, 0, zone.Bottom - 12)
                Dim versY = Function(y As Double) CSng(zone.Bottom - (Math.Min(y, yMax) - yMin) / (yMax - yMin) * zone.Height)
                If s.ChartType = SeriesChartType.Line Then
                    Dim largeurX As Double = If(xMax > xMin, xMax - xMin, 1)
                    Dim trace = s.Points.Where(Function(p) p.XValue >= xMin AndAlso p.XValue <= xMax).Select(Function(p) New PointF(CSng(zone.Left + (p.XValue - xMin) / largeurX * zone.Width), versY(p.YValue))).ToArray()
                    If trace.Length > 1 Then
                        Using crayon As New Pen(s.Color, 2)
                            g.DrawLines(crayon, trace)
                        End Using
                    End If
                Else
                    Dim pas As Single = CSng(zone.Width / s.Points.Count)
                    Using pinceau As New SolidBrush(s.Color)
                        For i As Integer = 0 To s.Points.Count - 1
                            Dim y As Single = versY(s.Points(i).YValue)
                            g.FillRectangle(pinceau, zone.Left + i * pas + pas * 0.15F, y, pas * 0.7F, zone.Bottom - y)
                        Next
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
