Partial Public Class frmMap

    Private FullScreen As Boolean = False

    Public Sub New()
        InitializeComponent()
        AddHandler Me.SizeChanged, AddressOf frmMap_SizeChanged
        AddHandler tmrMap.Tick, AddressOf tmrMap_Tick
    End Sub

    'EVENT HANDLERS-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub btnCapeCanaveral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapeCanaveral.Click
        x = MissionControl.Convert.LongitudeToCoordinates(-80.2249203123135, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(28.7091962734252, Me)
        ' A line drawn through CreateGraphics is not kept, so the next repaint erases it. It
        ' starts at the client origin.
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
    End Sub

    Private Sub btnHawaii_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHawaii.Click
        x = MissionControl.Convert.LongitudeToCoordinates(-155.500488, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(19.601194, Me)
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
    End Sub

    Private Sub btnSriLanka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSriLanka.Click
        x = MissionControl.Convert.LongitudeToCoordinates(80.738525, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(7.612998, Me)
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
    End Sub


    Private Sub tmrGUI_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGUI.Tick
        ' Val gives 0 when SimTime has no leading number, so zero time is shown then.
        lblTime.Text = "SET  " & MissionControl.Convert.SecondsToDateTimeSerial(Val(frmMain.SimTime))

        Dim EarthMoonDistancePx As Object
        ' Scale in distance units per pixel of client width. Every size below is divided by it.
        EarthMoonDistancePx = frmMain.EarthMoonDistance / Me.ClientSize.Width

        Dim Px As Integer
        Px = 200    'Earth Moon Distance in Px


        ' EarthMoonDistance divided by the scale equals ClientSize.Width, so the line is always
        ' width minus 200 px long. At 756 px wide, X2 = 84 + 556 = 640.
        lineEarthMoonDistance.X2 = lineEarthMoonDistance.X1 + ((frmMain.EarthMoonDistance / EarthMoonDistancePx) - Px)

        'resize shapes
        With shapeEarth
            ' Earth diameter in px = EarthSize × width ÷ EarthMoonDistance, so it grows with the
            ' window.
            .Size = New Point(((frmMain.EarthSize) / EarthMoonDistancePx), ((frmMain.EarthSize) / EarthMoonDistancePx))
        End With


        With shapeMoon
            .Size = New Point(((frmMain.MoonSize) / EarthMoonDistancePx), ((frmMain.MoonSize) / EarthMoonDistancePx))
        End With

        'reposition shapes
        With shapeEarth
            ' This must run after resizing because centring uses the new Width and Height. The
            ' Earth is centred on the line's start and the Moon on its end.
            .Location = New Point(lineEarthMoonDistance.X1 - (shapeEarth.Width / 2), (lineEarthMoonDistance.Y1 - (shapeEarth.Height / 2)))
        End With

        With shapeMoon
            .Location = New Point(lineEarthMoonDistance.X2 - (shapeMoon.Width / 2), (lineEarthMoonDistance.Y2 - (shapeMoon.Height / 2)))
        End With


    End Sub

    Private Sub btnFullScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullScreen.Click

        ' FullScreen tracks the active mode. Each click flips it and the button caption.
        If FullScreen = False Then
            Me.WindowState = FormWindowState.Maximized
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            btnFullScreen.Text = "Exit Full Screen"
            FullScreen = True
        ElseIf FullScreen = True Then
            Me.WindowState = FormWindowState.Normal
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            btnFullScreen.Text = "Enter Full Screen"
            FullScreen = False
        End If

    End Sub

    'VARIABLES
    Private Longitude, Latitude As Double
    Private x, y, previousX, previousY As Object
    Private orangePen As Pen = New Pen(Brushes.Orange, 2)
    Private redPen As Pen = New Pen(Brushes.Red, 2)

    Private g As Graphics
    Private blDimensioned As Boolean = False
    Private points As PointF()
    Private oldpoints As PointF() = New PointF(0) {}
End Class
