' Plots the spacecraft's ground track on a map and scales an Earth–Moon diagram. On each tick,
' tmrMap reads longitude and latitude from frmMain and appends them, in degrees, to oldpoints. It
' then calls the size handler, which converts every stored point to pixels for the current client
' size, centres the marker on the newest point and redraws the whole track. tmrGUI updates the
' clock label and sizes the Earth and Moon shapes from frmMain's figures. The site buttons draw
' straight onto the form, outside any Paint handler.
Partial Public Class frmMap

    Private FullScreen As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Resizing reprojects the stored track, but the handler does nothing until the first tick
        ' has stored a point.
        AddHandler Me.SizeChanged, AddressOf frmMap_SizeChanged
        AddHandler tmrMap.Tick, AddressOf tmrMap_Tick
    End Sub

    'EVENT HANDLERS-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub btnCapeCanaveral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapeCanaveral.Click
        ' Each site line runs from the client origin (0, 0) to the projected site.
        x = MissionControl.Convert.LongitudeToCoordinates(-80.2249203123135, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(28.7091962734252, Me)
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
        g.Dispose()
    End Sub

    Private Sub btnHawaii_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHawaii.Click
        x = MissionControl.Convert.LongitudeToCoordinates(-155.500488, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(19.601194, Me)
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
        g.Dispose()
    End Sub

    Private Sub btnSriLanka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSriLanka.Click
        x = MissionControl.Convert.LongitudeToCoordinates(80.738525, Me)
        y = MissionControl.Convert.LatitudeToCoordinates(7.612998, Me)
        g = CreateGraphics()
        g.DrawLine(orangePen, 0, 0, x, y)
        g.Dispose()
    End Sub


    Private Sub tmrMap_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Longitude = frmMain.Longitude
        Latitude = frmMain.Latitude
        ' The track is kept in degrees, so it can be drawn again at any window size.
        If blDimensioned Then ReDim Preserve oldpoints(oldpoints.Length)
        ' On the first tick the unused slot 0 of the initial one-element array is filled. After
        ' that, each tick grows the array by one, so a length of 3 becomes 4 and the new point
        ' lands at index 3.
        oldpoints(oldpoints.Length - 1) = New PointF(Longitude, Latitude)
        blDimensioned = True
        ' The full track is redrawn every tick, so the drawing work grows with the number of
        ' ticks.
        frmMap_SizeChanged(sender, e)
    End Sub

    Private Sub frmMap_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Until the first tick, oldpoints holds only an empty placeholder slot.
        If Not blDimensioned Then Return
        ReDim points(oldpoints.Length - 1)
        For i As Integer = 0 To oldpoints.Length - 1
            points(i) = New PointF(MissionControl.Convert.LongitudeToCoordinates(oldpoints(i).X, Me), MissionControl.Convert.LatitudeToCoordinates(oldpoints(i).Y, Me))
        Next

        ' The ship's marker is centred on the last point.
        x = points(points.Length - 1).X
        y = points(points.Length - 1).Y
        ' For example, a 20 px wide marker at x = 300 is placed at x = 290.
        pictureCSM.Location = New Point(x - pictureCSM.Width / 2, y - pictureCSM.Height / 2)
        pictureCSM.Visible = True

        ' The shapes cover the client area, so the track is drawn on them.
        ShapeContainer1.Refresh()
        g = ShapeContainer1.CreateGraphics()
        ' Starting at the first point makes the first iteration draw a zero-length segment.
        previousX = points(0).X
        previousY = points(0).Y
        For Each point As PointF In points
            ' A jump of more than half the width crosses the 180 degree meridian, so the track goes
            ' on from the other edge instead of across the map.
            If Math.Abs(point.X - previousX) < ClientSize.Width / 2 Then g.DrawLine(redPen, previousX, previousY, point.X, point.Y)
            ' The previous point moves on even when a segment is skipped, so the next segment
            ' starts from the far edge.
            previousX = point.X
            previousY = point.Y
        Next
        g.Dispose()
    End Sub

    Private Sub tmrGUI_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGUI.Tick
        lblTime.Text = "SET  " & MissionControl.Convert.SecondsToDateTimeSerial(Val(frmMain.SimTime))

        Dim DistancePerPx As Object
        ' This is distance per pixel over the full client width.
        DistancePerPx = frmMain.EarthMoonDistance / Me.ClientSize.Width

        Dim MarginPx As Integer
        MarginPx = 200    'Width left beside the Earth Moon line in Px


        ' The division gives back the client width, so the line is the width minus 200; a 1000 px
        ' window gives an 800 px line.
        lineEarthMoonDistance.X2 = lineEarthMoonDistance.X1 + ((frmMain.EarthMoonDistance / DistancePerPx) - MarginPx)

        'resize shapes
        With shapeEarth
            .Size = New Point(((frmMain.EarthSize) / DistancePerPx), ((frmMain.EarthSize) / DistancePerPx))
        End With


        With shapeMoon
            .Size = New Point(((frmMain.MoonSize) / DistancePerPx), ((frmMain.MoonSize) / DistancePerPx))
        End With

        'reposition shapes
        With shapeEarth
            ' Each body is centred on its end of the line.
            .Location = New Point(lineEarthMoonDistance.X1 - (shapeEarth.Width / 2), (lineEarthMoonDistance.Y1 - (shapeEarth.Height / 2)))
        End With

        With shapeMoon
            .Location = New Point(lineEarthMoonDistance.X2 - (shapeMoon.Width / 2), (lineEarthMoonDistance.Y2 - (shapeMoon.Height / 2)))
        End With


    End Sub

    Private Sub btnFullScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullScreen.Click

        ' The flag swaps between a borderless maximised window and a normal sizable one, and the
        ' button caption follows it.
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
