' Stand-in for System.Windows.Forms.DataVisualization.Charting, the chart control of .NET Framework:
' Mono's copy of that assembly throws NotImplementedException as soon as a chart is set up. Only
' what the forms' designers and code use: a Chart that draws its radar series on the first chart
' area (AxisY from Minimum to Maximum), one spoke per point, labelled with AxisX's custom labels.
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only None is defined here; the library's AreaAlignmentStyles also has Position,
    ''' PlotPosition, AxesView, Cursor and All.
    ''' </summary>
    Public Enum AreaAlignmentStyles
        None
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    ''' <summary>
    ''' Only Auto is defined here; the library's DateTimeIntervalType also has Number, NotSet and
    ''' the time units from Years down to Milliseconds.
    ''' </summary>
    Public Enum DateTimeIntervalType
        Auto
    End Enum

    ''' <summary>
    ''' Only None is defined here; the library also has Straight, Wave and Ragged.
    ''' </summary>
    Public Enum BreakLineStyle
        None
    End Enum

    ''' <summary>
    ''' Only Radar is defined here; the library has many chart types, with Column as the default for
    ''' a series.
    ''' </summary>
    Public Enum SeriesChartType
        Radar
    End Enum

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub New()
            DoubleBuffered = True
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Series.Chart = Me
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' Every series is drawn as a radar on the first chart area, whatever its ChartType or
        ''' ChartArea, and legends, grids and tick marks are never drawn, unlike the library, which
        ''' renders all of these.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim area As ChartArea = ChartAreas(0)
            Dim radius As Single = Math.Min(Width, Height) / 2.0F - 20
            Dim centre As New PointF(Width / 2.0F, Height / 2.0F)
            Using fond As New SolidBrush(area.BackColor)
                e.Graphics.FillEllipse(fond, centre.X - radius, centre.Y - radius, 2 * radius, 2 * radius)
            End Using
            Dim corner = Function(i As Integer, n As Integer, part As Double) New PointF(
                CSng(centre.X + radius * part * Math.Cos(2 * Math.PI * i / n - Math.PI / 2)),
                CSng(centre.Y + radius * part * Math.Sin(2 * Math.PI * i / n - Math.PI / 2)))
            For Each s As Series In Series
                Dim n As Integer = s.Points.Count
                If n < 3 Then Continue For
                Dim corners As PointF() = Enumerable.Range(0, n).Select(Function(i) corner(i, n, Math.Max(0, (s.Points(i).YValues(0) - area.AxisY.Minimum) / (area.AxisY.Maximum - area.AxisY.Minimum)))).ToArray()
                If s.CustomProperties.Contains("RadarDrawingStyle=Line") Then
                    Using pen As New Pen(s.Color)
                        e.Graphics.DrawPolygon(pen, corners)
                    End Using
                Else
                    Using brush As New SolidBrush(s.Color), pen As New Pen(s.BorderColor, s.BorderWidth)
                        e.Graphics.FillPolygon(brush, corners)
                        e.Graphics.DrawPolygon(pen, corners)
                    End Using
                End If
            Next
            Dim labels As List(Of CustomLabel) = area.AxisX.CustomLabels
            Using brush As New SolidBrush(ForeColor)
                For i As Integer = 0 To labels.Count - 1
                    Dim size As SizeF = e.Graphics.MeasureString(labels(i).Text, Font)
                    Dim p As PointF = corner(i, labels.Count, 1 + 10 / radius)
                    e.Graphics.DrawString(labels(i).Text, Font, brush, p.X - size.Width / 2, p.Y - size.Height / 2)
                Next
            End Using
        End Sub
    End Class

    ''' <summary>Its series redraw the chart when their points change.</summary>
    Public Class SeriesCollection
        Inherits ObjectModel.Collection(Of Series)
        Friend Chart As Chart

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Chart = Chart
            MyBase.InsertItem(index, item)
        End Sub

        Public Function FindByName(ByVal name As String) As Series
            Return Me.FirstOrDefault(Function(s) s.Name = name)
        End Function
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property AlignmentStyle As AreaAlignmentStyles
        Public Property BackColor As Color
        Public Property ShadowColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public ReadOnly Property CustomLabels As New List(Of CustomLabel)
        Public Property LineColor As Color
        Public Property Enabled As AxisEnabled
        Public Property IsStartedFromZero As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property LogarithmBase As Double = 10
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        ''' <summary>
        ''' The axis is fixed from 0 to 100 here, unlike the library, where both limits default to
        ''' NaN and the axis scales itself to the data.
        ''' </summary>
        Public Property Maximum As Double = 100
        Public Property Minimum As Double
        Public ReadOnly Property ScaleBreakStyle As New AxisScaleBreakStyle
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
    End Class

    Public Class Grid
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color
    End Class

    Public Class AxisScaleBreakStyle
        Public Property BreakLineStyle As BreakLineStyle
    End Class

    Public Class CustomLabel
        Public Property Text As String = ""
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.RoyalBlue
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Public Property CustomProperties As String = ""
        Public Property IsVisibleInLegend As Boolean = True
        Public Property Legend As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)
        Friend Chart As Chart

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            Chart?.Invalidate()
        End Sub

        Public Function AddY(ByVal yValue As Double) As Integer
            Add(New DataPoint(Count, yValue))
            Return Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

End Namespace
