' Stand-in for the Windows Forms chart control (System.Windows.Forms.DataVisualization.Charting): Mono's
' copy throws NotImplementedException from Chart.BeginInit and no package serves it for net48. It holds
' only the members that frmGraph sets or calls. A chart draws its first title, its axis titles and
' each series as a line through its points, one step along X per point, labelled with the X text and
' scaled on Y to the axis Minimum and Maximum where they are set, else to the points' own range.
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum SeriesChartType
        Spline
    End Enum

    Public Enum ChartValueType
        Time
    End Enum

    Public Enum DateTimeIntervalType
        Number
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ElementCollection(Of ChartArea)(Me)
        Public ReadOnly Property Legends As New ElementCollection(Of Legend)(Me)
        Public ReadOnly Property Series As New ElementCollection(Of Series)(Me)
        Public ReadOnly Property Titles As New ElementCollection(Of Title)(Me)
        Public ReadOnly Property BorderSkin As New BorderSkin()
        Public Property BackImageTransparentColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property Palette As ChartColorPalette

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim top As Integer = 2
            ' Only Titles(0) is drawn here, while the library's chart draws every title in the
            ' collection.
            If Titles.Count > 0 Then
                Dim title As Title = Titles(0)
                Dim font As Font = If(title.Font, Me.Font)
                Using brush As New SolidBrush(title.ForeColor)
                    g.DrawString(title.Text, font, brush, (Width - g.MeasureString(title.Text, font).Width) / 2, top)
                End Using
                top += font.Height + 2
            End If
            If ChartAreas.Count = 0 Then Return

            ' Every series is drawn in the first chart area whatever its ChartArea name holds,
            ' while the library places each series in the area that property names.
            Dim area As ChartArea = ChartAreas(0)
            Dim labelFont As Font = If(area.AxisX.LabelStyle.Font, Me.Font)
            Dim yTitleFont As Font = If(area.AxisY.TitleFont, Me.Font)
            Dim xTitleFont As Font = If(area.AxisX.TitleFont, Me.Font)
            Dim left As Integer = yTitleFont.Height + CInt(g.MeasureString("-0000000", labelFont).Width) + 4
            Dim plot As New Rectangle(left, top + labelFont.Height \ 2, Width - left - 10, Height - top - labelFont.Height * 2 - xTitleFont.Height - 6)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return

            ' The Y title reads upwards along the left edge.
            Using brush As New SolidBrush(area.AxisY.TitleForeColor)
                g.TranslateTransform(0, plot.Top + (plot.Height + g.MeasureString(area.AxisY.Title, yTitleFont).Width) / 2)
                g.RotateTransform(-90)
                g.DrawString(area.AxisY.Title, yTitleFont, brush, 0, 0)
                g.ResetTransform()
            End Using
            Using brush As New SolidBrush(area.AxisX.TitleForeColor)
                g.DrawString(area.AxisX.Title, xTitleFont, brush, plot.Left + (plot.Width - g.MeasureString(area.AxisX.Title, xTitleFont).Width) / 2, Height - xTitleFont.Height - 2)
            End Using
            Using pen As New Pen(area.AxisY.LineColor)
                g.DrawLine(pen, plot.Left, plot.Top, plot.Left, plot.Bottom)
            End Using
            Using pen As New Pen(area.AxisX.LineColor)
                g.DrawLine(pen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End Using

            For Each line As Series In Series
                If line.Points.Count = 0 Then Continue For
                ' With the axis limits unset, each series is scaled to its own minimum and
                ' maximum, and only those two values are labelled. The library works out one range
                ' for all series of an area and labels the axis at intervals.
                Dim minimum As Double = If(Double.IsNaN(area.AxisY.Minimum), line.Points.Min(Function(p) p.YValue), area.AxisY.Minimum)
                Dim maximum As Double = If(Double.IsNaN(area.AxisY.Maximum), line.Points.Max(Function(p) p.YValue), area.AxisY.Maximum)
                If maximum = minimum Then maximum = minimum + 1
                Dim stepX As Single = CSng(plot.Width / Math.Max(line.Points.Count - 1, 1))
                Dim points(line.Points.Count - 1) As PointF
                For i As Integer = 0 To points.Length - 1
                    points(i) = New PointF(plot.Left + i * stepX, CSng(plot.Bottom - (line.Points(i).YValue - minimum) / (maximum - minimum) * plot.Height))
                Next

                Using brush As New SolidBrush(area.AxisY.LabelStyle.ForeColor)
                    g.DrawString(maximum.ToString("0"), labelFont, brush, plot.Left - g.MeasureString(maximum.ToString("0"), labelFont).Width, plot.Top - labelFont.Height \ 2)
                    g.DrawString(minimum.ToString("0"), labelFont, brush, plot.Left - g.MeasureString(minimum.ToString("0"), labelFont).Width, plot.Bottom - labelFont.Height \ 2)
                End Using
                ' X labels go under their points, as many as fit side by side.
                Dim labelWidth As Single = g.MeasureString(line.Points(0).XText, labelFont).Width
                Using brush As New SolidBrush(area.AxisX.LabelStyle.ForeColor)
                    For i As Integer = 0 To points.Length - 1 Step CInt(Math.Ceiling((labelWidth + 8) / stepX))
                        g.DrawString(line.Points(i).XText, labelFont, brush, points(i).X - labelWidth / 2, plot.Bottom + 2)
                    Next
                End Using
                If points.Length > 1 Then
                    Using pen As New Pen(line.Color, Math.Max(line.BorderWidth, 1))
                        ' Straight segments are drawn whatever ChartType holds, while the
                        ' library's Spline type draws a smoothed curve through the points.
                        g.DrawLines(pen, points)
                    End Using
                End If
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A named part of a chart; a change to it draws the chart again.
    ''' </summary>
    Public Class ChartElement
        Friend Owner As Chart

        Public Property Name As String

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class ElementCollection(Of T As ChartElement)
        Inherits ObjectModel.Collection(Of T)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartElement

        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisX2 As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property AxisY2 As New Axis()
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property ShadowColor As Color
    End Class

    Public Class Axis
        Public ReadOnly Property LabelStyle As New LabelStyle()
        ''' <summary>
        ''' The grids and tick marks only hold a colour and are never drawn here, while the library
        ''' draws major grid lines and tick marks by default.
        ''' </summary>
        Public ReadOnly Property MajorGrid As New Grid()
        Public ReadOnly Property MinorGrid As New Grid()
        Public ReadOnly Property MajorTickMark As New Grid()
        Public ReadOnly Property MinorTickMark As New Grid()
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IntervalType As DateTimeIntervalType
        Public Property IsLabelAutoFit As Boolean
        Public Property LineColor As Color = Color.Black
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Grid
        Public Property LineColor As Color
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class Legend
        Inherits ChartElement

        Public Property BackColor As Color
        Public Property BorderColor As Color
        ''' <summary>
        ''' Legends are never drawn in this stub and Enabled starts False, while the library enables
        ''' and draws a legend by default.
        ''' </summary>
        Public Property Enabled As Boolean
        Public Property ForeColor As Color
        Public Property HeaderSeparatorColor As Color
        Public Property ItemColumnSeparatorColor As Color
        Public Property TitleForeColor As Color
        Public Property TitleSeparatorColor As Color
    End Class

    Public Class Title
        Inherits ChartElement

        Private _text As String = ""

        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Series
        Inherits ChartElement

        Public ReadOnly Property Points As DataPointCollection
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle()
        Public Property BackImageTransparentColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Black
        Public Property LabelForeColor As Color
        Public Property Legend As String
        Public Property MarkerBorderColor As Color
        Public Property XValueType As ChartValueType

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class SmartLabelStyle
        Public Property CalloutLineColor As Color
    End Class

    Public Class DataPoint
        Friend XText As String
        Friend YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(ByVal series As Series)
            Me.series = series
        End Sub

        ''' <summary>
        ''' Adds a point after the others: X is kept as its text for the label, Y as a number.
        ''' </summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Add(New DataPoint With {.XText = CStr(xValue), .YValue = CDbl(yValue)})
            series.Changed()
            Return Count - 1
        End Function
    End Class

End Namespace
