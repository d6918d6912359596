<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea32 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend32 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title32 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea29 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend29 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title29 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea30 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend30 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title30 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea31 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend31 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title31 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea28 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend28 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title28 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph))
        Me.tmrGraph = New System.Windows.Forms.Timer(Me.components)
        Me.chartAirspeed = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartPitch = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartRoll = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartYaw = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartAltitude = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.chartAirspeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartYaw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrGraph
        '
        Me.tmrGraph.Interval = 750
        '
        'chartAirspeed
        '
        Me.chartAirspeed.BackColor = System.Drawing.Color.Transparent
        Me.chartAirspeed.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.chartAirspeed.BackSecondaryColor = System.Drawing.Color.Transparent
        Me.chartAirspeed.BorderlineColor = System.Drawing.Color.Transparent
        Me.chartAirspeed.BorderSkin.BackColor = System.Drawing.Color.White
        Me.chartAirspeed.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea32.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea32.AxisX.IsLabelAutoFit = False
        ChartArea32.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea32.AxisX.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX.LineColor = System.Drawing.Color.White
        ChartArea32.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisX.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisX.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX.Title = "Time"
        ChartArea32.AxisX.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea32.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea32.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea32.AxisX2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea32.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea32.AxisY.IsLabelAutoFit = False
        ChartArea32.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea32.AxisY.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY.LineColor = System.Drawing.Color.White
        ChartArea32.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisY.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisY.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY.Title = "m/s"
        ChartArea32.AxisY.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea32.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea32.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea32.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea32.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea32.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea32.BackColor = System.Drawing.Color.Transparent
        ChartArea32.BorderColor = System.Drawing.Color.Transparent
        ChartArea32.BorderWidth = 0
        ChartArea32.Name = "ChartArea1"
        ChartArea32.ShadowColor = System.Drawing.Color.Transparent
        Me.chartAirspeed.ChartAreas.Add(ChartArea32)
        Legend32.BackColor = System.Drawing.Color.Transparent
        Legend32.BorderColor = System.Drawing.Color.Transparent
        Legend32.Enabled = False
        Legend32.ForeColor = System.Drawing.Color.White
        Legend32.HeaderSeparatorColor = System.Drawing.Color.White
        Legend32.ItemColumnSeparatorColor = System.Drawing.Color.White
        Legend32.Name = "Legend1"
        Legend32.TitleForeColor = System.Drawing.Color.White
        Legend32.TitleSeparatorColor = System.Drawing.Color.White
        Me.chartAirspeed.Legends.Add(Legend32)
        Me.chartAirspeed.Location = New System.Drawing.Point(506, 7)
        Me.chartAirspeed.Name = "chartAirspeed"
        Me.chartAirspeed.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series32.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series32.BackSecondaryColor = System.Drawing.Color.Transparent
        Series32.BorderColor = System.Drawing.Color.Transparent
        Series32.BorderWidth = 2
        Series32.ChartArea = "ChartArea1"
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series32.Color = System.Drawing.Color.White
        Series32.LabelForeColor = System.Drawing.Color.White
        Series32.Legend = "Legend1"
        Series32.MarkerBorderColor = System.Drawing.Color.White
        Series32.Name = "Airspeed"
        Series32.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series32.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Time
        Me.chartAirspeed.Series.Add(Series32)
        Me.chartAirspeed.Size = New System.Drawing.Size(500, 200)
        Me.chartAirspeed.TabIndex = 51
        Title32.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title32.ForeColor = System.Drawing.Color.White
        Title32.Name = "Title1"
        Title32.Text = "Airspeed"
        Me.chartAirspeed.Titles.Add(Title32)
        '
        'chartPitch
        '
        Me.chartPitch.BackColor = System.Drawing.Color.Transparent
        Me.chartPitch.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.chartPitch.BackSecondaryColor = System.Drawing.Color.Transparent
        Me.chartPitch.BorderlineColor = System.Drawing.Color.Transparent
        Me.chartPitch.BorderSkin.BackColor = System.Drawing.Color.White
        Me.chartPitch.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea29.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea29.AxisX.IsLabelAutoFit = False
        ChartArea29.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea29.AxisX.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX.LineColor = System.Drawing.Color.White
        ChartArea29.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisX.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisX.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX.Title = "Time"
        ChartArea29.AxisX.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea29.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea29.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea29.AxisX2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea29.AxisY.Interval = 60.0R
        ChartArea29.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea29.AxisY.IsLabelAutoFit = False
        ChartArea29.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea29.AxisY.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY.LineColor = System.Drawing.Color.White
        ChartArea29.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisY.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY.Maximum = 180.0R
        ChartArea29.AxisY.Minimum = -180.0R
        ChartArea29.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisY.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY.Title = "degrees"
        ChartArea29.AxisY.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea29.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea29.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea29.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea29.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea29.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea29.BackColor = System.Drawing.Color.Transparent
        ChartArea29.BorderColor = System.Drawing.Color.Transparent
        ChartArea29.BorderWidth = 0
        ChartArea29.Name = "ChartArea1"
        ChartArea29.ShadowColor = System.Drawing.Color.Transparent
        Me.chartPitch.ChartAreas.Add(ChartArea29)
        Legend29.BackColor = System.Drawing.Color.Transparent
        Legend29.BorderColor = System.Drawing.Color.Transparent
        Legend29.Enabled = False
        Legend29.ForeColor = System.Drawing.Color.White
        Legend29.HeaderSeparatorColor = System.Drawing.Color.White
        Legend29.ItemColumnSeparatorColor = System.Drawing.Color.White
        Legend29.Name = "Legend1"
        Legend29.TitleForeColor = System.Drawing.Color.White
        Legend29.TitleSeparatorColor = System.Drawing.Color.White
        Me.chartPitch.Legends.Add(Legend29)
        Me.chartPitch.Location = New System.Drawing.Point(0, 7)
        Me.chartPitch.Name = "chartPitch"
        Me.chartPitch.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series29.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series29.BackSecondaryColor = System.Drawing.Color.Transparent
        Series29.BorderColor = System.Drawing.Color.Transparent
        Series29.BorderWidth = 2
        Series29.ChartArea = "ChartArea1"
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series29.Color = System.Drawing.Color.White
        Series29.LabelForeColor = System.Drawing.Color.White
        Series29.Legend = "Legend1"
        Series29.MarkerBorderColor = System.Drawing.Color.White
        Series29.Name = "Pitch"
        Series29.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series29.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Time
        Me.chartPitch.Series.Add(Series29)
        Me.chartPitch.Size = New System.Drawing.Size(500, 200)
        Me.chartPitch.TabIndex = 52
        Title29.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title29.ForeColor = System.Drawing.Color.White
        Title29.Name = "Title1"
        Title29.Text = "Pitch"
        Me.chartPitch.Titles.Add(Title29)
        '
        'chartRoll
        '
        Me.chartRoll.BackColor = System.Drawing.Color.Transparent
        Me.chartRoll.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.chartRoll.BackSecondaryColor = System.Drawing.Color.Transparent
        Me.chartRoll.BorderlineColor = System.Drawing.Color.Transparent
        Me.chartRoll.BorderSkin.BackColor = System.Drawing.Color.White
        Me.chartRoll.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea30.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea30.AxisX.IsLabelAutoFit = False
        ChartArea30.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea30.AxisX.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX.LineColor = System.Drawing.Color.White
        ChartArea30.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisX.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisX.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX.Title = "Time"
        ChartArea30.AxisX.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea30.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea30.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea30.AxisX2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea30.AxisY.Interval = 60.0R
        ChartArea30.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea30.AxisY.IsLabelAutoFit = False
        ChartArea30.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea30.AxisY.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY.LineColor = System.Drawing.Color.White
        ChartArea30.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisY.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY.Maximum = 180.0R
        ChartArea30.AxisY.Minimum = -180.0R
        ChartArea30.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisY.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY.Title = "degrees"
        ChartArea30.AxisY.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea30.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea30.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea30.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea30.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea30.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea30.BackColor = System.Drawing.Color.Transparent
        ChartArea30.BorderColor = System.Drawing.Color.Transparent
        ChartArea30.BorderWidth = 0
        ChartArea30.Name = "ChartArea1"
        ChartArea30.ShadowColor = System.Drawing.Color.Transparent
        Me.chartRoll.ChartAreas.Add(ChartArea30)
        Legend30.BackColor = System.Drawing.Color.Transparent
        Legend30.BorderColor = System.Drawing.Color.Transparent
        Legend30.Enabled = False
        Legend30.ForeColor = System.Drawing.Color.White
        Legend30.HeaderSeparatorColor = System.Drawing.Color.White
        Legend30.ItemColumnSeparatorColor = System.Drawing.Color.White
        Legend30.Name = "Legend1"
        Legend30.TitleForeColor = System.Drawing.Color.White
        Legend30.TitleSeparatorColor = System.Drawing.Color.White
        Me.chartRoll.Legends.Add(Legend30)
        Me.chartRoll.Location = New System.Drawing.Point(0, 213)
        Me.chartRoll.Name = "chartRoll"
        Me.chartRoll.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series30.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series30.BackSecondaryColor = System.Drawing.Color.Transparent
        Series30.BorderColor = System.Drawing.Color.Transparent
        Series30.BorderWidth = 2
        Series30.ChartArea = "ChartArea1"
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series30.Color = System.Drawing.Color.White
        Series30.LabelForeColor = System.Drawing.Color.White
        Series30.Legend = "Legend1"
        Series30.MarkerBorderColor = System.Drawing.Color.White
        Series30.Name = "Roll"
        Series30.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series30.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Time
        Me.chartRoll.Series.Add(Series30)
        Me.chartRoll.Size = New System.Drawing.Size(500, 200)
        Me.chartRoll.TabIndex = 53
        Title30.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title30.ForeColor = System.Drawing.Color.White
        Title30.Name = "Title1"
        Title30.Text = "Roll"
        Me.chartRoll.Titles.Add(Title30)
        '
        'chartYaw
        '
        Me.chartYaw.BackColor = System.Drawing.Color.Transparent
        Me.chartYaw.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.chartYaw.BackSecondaryColor = System.Drawing.Color.Transparent
        Me.chartYaw.BorderlineColor = System.Drawing.Color.Transparent
        Me.chartYaw.BorderSkin.BackColor = System.Drawing.Color.White
        Me.chartYaw.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea31.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea31.AxisX.IsLabelAutoFit = False
        ChartArea31.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea31.AxisX.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX.LineColor = System.Drawing.Color.White
        ChartArea31.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisX.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisX.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX.Title = "Time"
        ChartArea31.AxisX.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea31.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea31.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea31.AxisX2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea31.AxisY.Interval = 60.0R
        ChartArea31.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea31.AxisY.IsLabelAutoFit = False
        ChartArea31.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea31.AxisY.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY.LineColor = System.Drawing.Color.White
        ChartArea31.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisY.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY.Maximum = 180.0R
        ChartArea31.AxisY.Minimum = -180.0R
        ChartArea31.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisY.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY.Title = "degrees"
        ChartArea31.AxisY.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea31.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea31.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea31.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea31.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea31.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea31.BackColor = System.Drawing.Color.Transparent
        ChartArea31.BorderColor = System.Drawing.Color.Transparent
        ChartArea31.BorderWidth = 0
        ChartArea31.Name = "ChartArea1"
        ChartArea31.ShadowColor = System.Drawing.Color.Transparent
        Me.chartYaw.ChartAreas.Add(ChartArea31)
        Legend31.BackColor = System.Drawing.Color.Transparent
        Legend31.BorderColor = System.Drawing.Color.Transparent
        Legend31.Enabled = False
        Legend31.ForeColor = System.Drawing.Color.White
        Legend31.HeaderSeparatorColor = System.Drawing.Color.White
        Legend31.ItemColumnSeparatorColor = System.Drawing.Color.White
        Legend31.Name = "Legend1"
        Legend31.TitleForeColor = System.Drawing.Color.White
        Legend31.TitleSeparatorColor = System.Drawing.Color.White
        Me.chartYaw.Legends.Add(Legend31)
        Me.chartYaw.Location = New System.Drawing.Point(0, 419)
        Me.chartYaw.Name = "chartYaw"
        Me.chartYaw.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series31.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series31.BackSecondaryColor = System.Drawing.Color.Transparent
        Series31.BorderColor = System.Drawing.Color.Transparent
        Series31.BorderWidth = 2
        Series31.ChartArea = "ChartArea1"
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series31.Color = System.Drawing.Color.White
        Series31.LabelForeColor = System.Drawing.Color.White
        Series31.Legend = "Legend1"
        Series31.MarkerBorderColor = System.Drawing.Color.White
        Series31.Name = "Yaw"
        Series31.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series31.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Time
        Me.chartYaw.Series.Add(Series31)
        Me.chartYaw.Size = New System.Drawing.Size(500, 200)
        Me.chartYaw.TabIndex = 54
        Title31.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title31.ForeColor = System.Drawing.Color.White
        Title31.Name = "Title1"
        Title31.Text = "Yaw"
        Me.chartYaw.Titles.Add(Title31)
        '
        'chartAltitude
        '
        Me.chartAltitude.BackColor = System.Drawing.Color.Transparent
        Me.chartAltitude.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.chartAltitude.BackSecondaryColor = System.Drawing.Color.Transparent
        Me.chartAltitude.BorderlineColor = System.Drawing.Color.Transparent
        Me.chartAltitude.BorderSkin.BackColor = System.Drawing.Color.White
        Me.chartAltitude.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea28.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea28.AxisX.IsLabelAutoFit = False
        ChartArea28.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea28.AxisX.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX.LineColor = System.Drawing.Color.White
        ChartArea28.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisX.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisX.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX.Title = "Time"
        ChartArea28.AxisX.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea28.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea28.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea28.AxisX2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea28.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea28.AxisY.IsLabelAutoFit = False
        ChartArea28.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea28.AxisY.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY.LineColor = System.Drawing.Color.White
        ChartArea28.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisY.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisY.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY.Title = "meters"
        ChartArea28.AxisY.TitleFont = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea28.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea28.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea28.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.WhiteSmoke
        ChartArea28.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea28.BackColor = System.Drawing.Color.Transparent
        ChartArea28.BorderColor = System.Drawing.Color.Transparent
        ChartArea28.BorderWidth = 0
        ChartArea28.Name = "ChartArea1"
        ChartArea28.ShadowColor = System.Drawing.Color.Transparent
        Me.chartAltitude.ChartAreas.Add(ChartArea28)
        Legend28.BackColor = System.Drawing.Color.Transparent
        Legend28.BorderColor = System.Drawing.Color.Transparent
        Legend28.Enabled = False
        Legend28.ForeColor = System.Drawing.Color.White
        Legend28.HeaderSeparatorColor = System.Drawing.Color.White
        Legend28.ItemColumnSeparatorColor = System.Drawing.Color.White
        Legend28.Name = "Legend1"
        Legend28.TitleForeColor = System.Drawing.Color.White
        Legend28.TitleSeparatorColor = System.Drawing.Color.White
        Me.chartAltitude.Legends.Add(Legend28)
        Me.chartAltitude.Location = New System.Drawing.Point(506, 213)
        Me.chartAltitude.Name = "chartAltitude"
        Me.chartAltitude.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series28.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series28.BackSecondaryColor = System.Drawing.Color.Transparent
        Series28.BorderColor = System.Drawing.Color.Transparent
        Series28.BorderWidth = 2
        Series28.ChartArea = "ChartArea1"
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series28.Color = System.Drawing.Color.White
        Series28.LabelForeColor = System.Drawing.Color.White
        Series28.Legend = "Legend1"
        Series28.MarkerBorderColor = System.Drawing.Color.White
        Series28.Name = "Altitude"
        Series28.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series28.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Time
        Me.chartAltitude.Series.Add(Series28)
        Me.chartAltitude.Size = New System.Drawing.Size(500, 200)
        Me.chartAltitude.TabIndex = 55
        Title28.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title28.ForeColor = System.Drawing.Color.White
        Title28.Name = "Title1"
        Title28.Text = "Altitude"
        Me.chartAltitude.Titles.Add(Title28)
        '
        'frmGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.blackbg
        Me.ClientSize = New System.Drawing.Size(1017, 857)
        Me.Controls.Add(Me.chartAltitude)
        Me.Controls.Add(Me.chartYaw)
        Me.Controls.Add(Me.chartRoll)
        Me.Controls.Add(Me.chartPitch)
        Me.Controls.Add(Me.chartAirspeed)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraph"
        Me.Text = "Graphs"
        CType(Me.chartAirspeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartYaw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrGraph As System.Windows.Forms.Timer
    Friend WithEvents chartAirspeed As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chartPitch As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chartRoll As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chartYaw As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chartAltitude As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
