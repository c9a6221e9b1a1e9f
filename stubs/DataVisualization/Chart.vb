' Stand-in for System.Windows.Forms.DataVisualization.Charting, which is hollow under Mono (its
' BeginInit, ChartAreas.Add and Series.Add throw NotImplementedException): a Chart control with the
' members the parts set, that draws each series' points as lines in its first chart area, scaled
' to that area's X and Y axis minimum and maximum, with the legend of the visible series.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum
    Public Enum ChartColorPalette
        None
        SeaGreen
    End Enum
    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum
    Public Enum ChartValueType
        Auto
        [Double]
    End Enum
    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum
    Public Enum GradientStyle
        None
        Center
    End Enum
    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum
    <Flags> Public Enum LabelAutoFitStyles
        None = 0
        IncreaseFont = 1
        DecreaseFont = 2
        OffsetLabels = 4
        LabelsAngleStep30 = 8
        LabelsAngleStep45 = 16
        LabelsAngleStep90 = 32
        WordWrap = 64
        StaggeredLabels = 128
    End Enum
    Public Enum SeriesChartType
        Point
        Line
    End Enum

    Public Class NamedList(Of T)
        Inherits List(Of T)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Return Find(Function(x) CallByName(x, "Name", CallType.Get) = name)
            End Get
        End Property
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Area3DStyle
        Public Property PointDepth As Integer
        Public Property PointGapDepth As Integer
    End Class

    Public Class Grid
        Public Property Interval As Double
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property Format As String = ""
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
    End Class

    Public Class AxisScaleBreakStyle
        Public Property LineColor As Color
    End Class

    Public Class AxisScaleView
        Public Property MinSize As Double
    End Class

    Public Class StripLine
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property IntervalOffset As Double
        Public Property StripWidth As Double
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IsMarginVisible As Boolean = True
        Public Property LabelAutoFitStyle As LabelAutoFitStyles
        Public Property LineColor As Color = Color.Black
        ''' <summary>
        ''' Minimum 0 and Maximum 100 are fixed defaults here, while in the library both start as
        ''' NaN and the axis scales itself to the data, so an axis left unset here maps 0 to 100
        ''' onto the plot.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double = 100
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property ScaleBreakStyle As New AxisScaleBreakStyle
        Public ReadOnly Property ScaleView As New AxisScaleView
        Public ReadOnly Property StripLines As New List(Of StripLine)
    End Class

    Public Class Cursor
        Public Property IntervalType As DateTimeIntervalType
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
        Public Property LineColor As Color
        Public Property SelectionColor As Color
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color
        Public ReadOnly Property Area3DStyle As New Area3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
        Public ReadOnly Property Position As New ElementPosition
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property BackColor As Color
        Public ReadOnly Property Position As New ElementPosition
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
        Friend Owner As Chart
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = CDbl(xValue), .YValues = Array.ConvertAll(yValue, Function(v) CDbl(v))})
            Owner?.Invalidate()
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Blue
        Public Property Legend As String = ""
        Public Property XValueType As ChartValueType
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedList(Of ChartArea)
        Public ReadOnly Property Legends As New NamedList(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection(Me)
        Public Property BackGradientStyle As GradientStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property Palette As ChartColorPalette
        Private Updating As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Updating = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Updating = False
            Invalidate()
        End Sub

        ''' <summary>
        ''' Unlike the library, this draws every series as lines in the first chart area, whatever
        ''' its ChartType or ChartArea name. It ignores Position, InnerPlotPosition, grids, labels,
        ''' palette and the Legends collection, and puts the plot in a fixed rectangle: a 400 by 300
        ''' control gets one at 40,10 that is 250 wide and 260 high, with the legend text to its
        ''' right.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Updating OrElse ChartAreas.Count = 0 Then Return
            Dim a = ChartAreas(0)
            Dim r As New Rectangle(40, 10, Math.Max(1, Width * 3 \ 4 - 50), Math.Max(1, Height - 40))
            Using p As New Pen(a.AxisX.LineColor)
                e.Graphics.DrawRectangle(p, r)
            End Using
            Dim sx = Function(x As Double) CSng(r.Left + (x - a.AxisX.Minimum) / Math.Max(a.AxisX.Maximum - a.AxisX.Minimum, 0.000001) * r.Width)
            Dim sy = Function(y As Double) CSng(r.Bottom - (y - a.AxisY.Minimum) / Math.Max(a.AxisY.Maximum - a.AxisY.Minimum, 0.000001) * r.Height)
            Dim ly = 10
            For Each s In Series
                Using p As New Pen(s.Color, 2)
                    For i = 1 To s.Points.Count - 1
                        e.Graphics.DrawLine(p, sx(s.Points(i - 1).XValue), sy(s.Points(i - 1).YValues(0)), sx(s.Points(i).XValue), sy(s.Points(i).YValues(0)))
                    Next
                End Using
                If s.IsVisibleInLegend Then
                    Using b As New SolidBrush(s.Color)
                        e.Graphics.DrawString(s.Name, Font, b, r.Right + 10, ly)
                    End Using
                    ly += 16
                End If
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits NamedList(Of Series)
        Private ReadOnly Owner As Chart
        Friend Sub New(ByVal c As Chart)
            Owner = c
        End Sub
        Public Overloads Sub Add(ByVal s As Series)
            s.Points.Owner = Owner
            MyBase.Add(s)
        End Sub
    End Class

End Namespace
