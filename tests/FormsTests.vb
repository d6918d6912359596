Imports System.Reflection

Public Class FormsTests

    Public Sub New()
        ' This runs before each test, since xUnit makes a new instance per test.
        StartFresh()
    End Sub

    <Fact>
    Public Sub StartShowsConnectionAtBottomRightMapAndGraphs()
        App.Forms.frmMain.Show()

        Dim connection = App.Forms.frmConnection
        Assert.True(connection.Visible)
        Assert.True(App.Forms.frmMap.Visible)
        Assert.True(App.Forms.frmGraph.Visible)
        Dim area = Screen.PrimaryScreen.WorkingArea
        Assert.Equal(New Point(area.Width - connection.Width, area.Height - connection.Height), connection.Location)
    End Sub

    <Fact>
    Public Sub MapTickCentresTheMarkerOnTheShip()
        Dim map = App.Forms.frmMap
        map.Show()
        App.Forms.frmMain.Longitude = -80.0
        App.Forms.frmMain.Latitude = 28.5

        Tick(map.tmrMap)

        Dim marker = map.pictureCSM
        Assert.True(marker.Visible)
        ' The marker's centre must land within one pixel of the projected point, because halving
        ' an odd size leaves half a pixel.
        Assert.InRange(marker.Left + marker.Width / 2 - Convert.LongitudeToCoordinates(-80.0, map), -1, 1)
        Assert.InRange(marker.Top + marker.Height / 2 - Convert.LatitudeToCoordinates(28.5, map), -1, 1)

        ' No tick runs after the resize, so the marker is expected to follow the new client size
        ' on its own.
        map.ClientSize = New Size(500, 300)
        Assert.InRange(marker.Left + marker.Width / 2 - Convert.LongitudeToCoordinates(-80.0, map), -1, 1)
    End Sub

    <Fact>
    Public Sub MapDisplayShowsTheClockAndScalesEarthAndMoonToTheWidth()
        Dim map = App.Forms.frmMap
        map.ClientSize = New Size(700, 400)
        With App.Forms.frmMain
            ' 3725 s is 1 h 2 min 5 s, shown as 01:02:05.
            .SimTime = "3725"
            .EarthMoonDistance = 385000000.0
            .EarthSize = 6371010
            .MoonSize = 1738090
        End With

        Tick(map.tmrGUI)

        Assert.Equal("SET  01:02:05", map.lblTime.Text)
        ' The Earth–Moon line is expected to be 500 pixels long in a window 700 pixels wide.
        Assert.Equal(map.lineEarthMoonDistance.X1 + 500, map.lineEarthMoonDistance.X2)
        Assert.Equal(12, map.shapeEarth.Width)
        Assert.Equal(3, map.shapeMoon.Width)
    End Sub

    ''' <summary>
    ''' The window state itself is left to the window manager, which the test display lacks.
    ''' </summary>
    <Fact>
    Public Sub FullScreenButtonsToggleTheirWindows()
        App.Forms.frmMain.Show()
        Dim toggles = Sub(window As Form, button As Button)
                          button.PerformClick()
                          Assert.Equal(FormBorderStyle.None, window.FormBorderStyle)
                          Assert.Equal("Exit Full Screen", button.Text)

                          button.PerformClick()
                          Assert.Equal(FormBorderStyle.Sizable, window.FormBorderStyle)
                          Assert.Equal("Enter Full Screen", button.Text)
                      End Sub
        ' The same on-off-on check runs for both windows, each with its own button.
        toggles(App.Forms.frmMain, App.Forms.frmMain.btnFullScreen)
        toggles(App.Forms.frmMap, App.Forms.frmMap.btnFullScreen)
    End Sub

    <Fact>
    Public Sub GraphTickAddsAPointToEachChartAndTitlesIt()
        Dim graph = App.Forms.frmGraph
        Dim charts = {graph.chartAltitude, graph.chartAirspeed, graph.chartPitch, graph.chartRoll, graph.chartYaw}
        Dim before = charts.Select(Function(c) c.Series(0).Points.Count).ToArray()
        With App.Forms.frmMain
            .SimTime = "100"
            .Altitude = "250000"
            ' 7800.4 is expected to appear as 7,800m/s, so the title shows whole metres per
            ' second.
            .AirSpeed = "7800.4"
            ' Angles are given in radians: 0.5236 is π/6 and shows as 30.00°, −π/2 as −90.00° and
            ' π as 180.00°.
            .Pitch = "0.5235987756"
            .Roll = "-1.5707963268"
            .Yaw = "3.1415926536"
        End With

        Tick(graph.tmrGraph)

        Assert.Equal(before.Select(Function(n) n + 1), charts.Select(Function(c) c.Series(0).Points.Count))
        Assert.Equal("Altitude (250,000m)", graph.chartAltitude.Titles(0).Text)
        Assert.Equal("Airspeed (7,800m/s)", graph.chartAirspeed.Titles(0).Text)
        Assert.Equal("Pitch (30.00°)", graph.chartPitch.Titles(0).Text)
        Assert.Equal("Roll (-90.00°)", graph.chartRoll.Titles(0).Text)
        Assert.Equal("Yaw (180.00°)", graph.chartYaw.Titles(0).Text)
    End Sub

    <Fact>
    Public Sub GraphTickWithoutAirspeedAddsNoAirspeedPoint()
        Dim graph = App.Forms.frmGraph
        Dim before = graph.chartAirspeed.Series(0).Points.Count
        App.Forms.frmMain.SimTime = "100"
        ' Only the airspeed chart is checked, so the other charts may still gain a point on this
        ' tick.
        App.Forms.frmMain.AirSpeed = "ERR12"

        Tick(graph.tmrGraph)

        Assert.Equal(before, graph.chartAirspeed.Series(0).Points.Count)
        Assert.Equal("Airspeed N/A", graph.chartAirspeed.Titles(0).Text)
    End Sub

    <Fact>
    Public Sub ClosingConnectionWindowBeforeAnyConnectClosesMain()
        ' This clears TcpConnection's private static tnSocket through reflection, so the close
        ' runs as if no connection had ever been made, whatever an earlier test left there.
        GetType(TcpConnection).GetField("tnSocket", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
        Dim main = App.Forms.frmMain
        main.Show()

        App.Forms.frmConnection.Close()

        ' Closing the connection window is expected to dispose the main form too.
        Assert.True(main.IsDisposed)
    End Sub

End Class
