Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The connected jobs, through the program's windows joined to the simulator stand-in.
''' </summary>
Public Class ConnectedTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own simulator, StartFresh
    ''' runs before each one, and Dispose releases the simulator afterwards.
    ''' </summary>
    Private ReadOnly simulator As New Simulator()

    Public Sub New()
        StartFresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        simulator.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the program's windows, connects as a user does and polls the telemetry once.
    ''' </summary>
    Private Sub Connect(Optional ByVal port As String = Nothing)
        ' frmMain is shown first because FormsTests expects showing it to bring up frmConnection,
        ' whose controls are filled in next.
        App.Forms.frmMain.Show()
        With App.Forms.frmConnection
            .txtIPAddress.Text = "127.0.0.1"
            ' A port passed by the caller replaces the simulator's, so a test can aim the connect
            ' at a port where nothing listens.
            .txtPort.Text = If(port, simulator.Port)
            .btnConnect.PerformClick()
            ' One tick of the telemetry timer makes the first poll, so the stored answers the
            ' tests check exist before any variables tick.
            Tick(.tmrTelemetryUpdate)
        End With
    End Sub

    Private Function Status() As String()
        ' These are the strip's texts in order: the tests read item 0 as the link state, item 1 as
        ' Running or Paused, and item 2 as the time acceleration.
        Return App.Forms.frmConnection.StatusStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text).ToArray()
    End Function

    <Fact>
    Public Sub ConnectPollsAndStoresEachAnswerInMain()
        Connect()

        Assert.True(TcpConnection.Connected)
        Assert.False(App.Forms.frmConnection.btnConnect.Enabled)
        Assert.True(App.Forms.frmConnection.tmrTelemetryUpdate.Enabled)
        ' Stored answers keep the CRLF that ends each line from the simulator.
        Assert.Equal("Apollo" & vbCrLf, App.Forms.frmMain.SimName)
        Assert.Equal("0,0,0" & vbCrLf, App.Forms.frmMain.EngineGroupLevels)
        Assert.True(App.Forms.frmMain.tmrVariables.Enabled)
    End Sub

    <Fact>
    Public Sub ParseDerivesTheValuesAndKeepsAirDataOnERR12()
        Connect()
        Dim main = App.Forms.frmMain
        ' A known temperature is planted before the variables tick, and the test expects it to
        ' survive, which its name ties to an ERR12 air-data answer.
        main.Temperature = "288.15"

        Tick(main.tmrVariables)

        Assert.Equal(#1/1/2000 12:00:00 PM#, main.SimDateTime)
        Assert.Equal(30.0, CDbl(main.Longitude), 6)
        Assert.Equal(-45.0, CDbl(main.Latitude), 6)
        Assert.Equal({"2", "16", "3"}, {main.FuelTankCount, main.ThrusterCount, CStr(main.EngineGroupCount)})
        Assert.Equal({500.0, 12.0}, {main.EarthMoonDistance, main.EarthShipDistance})
        Assert.Equal("288.15", main.Temperature)
        ' After a parse, the display timer and the graph and map timers are all expected to run.
        Assert.True(main.tmrGUI.Enabled AndAlso App.Forms.frmGraph.tmrGraph.Enabled AndAlso App.Forms.frmMap.tmrMap.Enabled)
    End Sub

    <Fact>
    Public Sub DisplayFillsLabelsGaugeAndStatusAndFollowsPause()
        Connect()
        Dim main = App.Forms.frmMain
        Tick(main.tmrVariables)

        Tick(main.tmrGUI)
        Assert.Equal("Alt       250,000m", main.lblAltitude.Text)
        Assert.Equal("Temp      N/A", main.lblTemperature.Text)
        Assert.Equal("Pitch     30.00°", main.lblPitch.Text)
        Assert.Equal(New Size(134, 132), main.OvalShape1.Size)
        Assert.Equal(75, main.gauFuelLevel.PictureBoxWhite.Height)
        Assert.Equal({"Connected", "Running", "Acc 1x"}, Status())

        ' A new answer reaches the labels only through the same three ticks in order: telemetry
        ' polls it, variables parses it, and GUI shows it.
        simulator.SetAnswer("SHIP:FOCUS:AtmConditions", "288.15,1.225,101325,0,0")
        Tick(App.Forms.frmConnection.tmrTelemetryUpdate)
        Tick(main.tmrVariables)
        Tick(main.tmrGUI)
        ' 288.15 K less 273.15 gives the 15.00°C shown.
        Assert.Equal("Temp      15.00°C", main.lblTemperature.Text)

        ' An orbit around the Sun, and a ship with no fuel capacity.
        simulator.SetAnswer("NAV:FOCUS:Elements2:Earth:0:0", "Sun,149600000000,0.01,0,0,0,0,0,0,149590000000,0,0,0,0,0,0,0,0,0")
        simulator.SetAnswer("SHIP:FOCUS:DfltMaxFuelMass", "0")
        Tick(App.Forms.frmConnection.tmrTelemetryUpdate)
        Tick(main.tmrVariables)
        Tick(main.tmrGUI)
        ' Each side is twice a distance from the answer divided by 100,000: 2 × 149,600,000,000 /
        ' 100,000 = 2,992,000 and 2 × 149,590,000,000 / 100,000 = 2,991,800.
        Assert.Equal(New Size(2992000, 2991800), main.OvalShape1.Size)
        ' With no fuel capacity, the gauge's white cover is expected at a height of 100, against
        ' 75 earlier.
        Assert.Equal(100, main.gauFuelLevel.PictureBoxWhite.Height)

        ' Only a GUI tick follows, so the pause state is expected to be asked of the simulator on
        ' that tick rather than taken from the last telemetry poll.
        simulator.SetAnswer("ORB:Pause", "1")
        Tick(main.tmrGUI)
        Assert.Equal("Paused", Status()(1))
        Assert.False(App.Forms.frmGraph.tmrGraph.Enabled OrElse App.Forms.frmMap.tmrMap.Enabled)

        simulator.SetAnswer("ORB:Pause", "0")
        Tick(main.tmrGUI)
        Assert.Equal("Running", Status()(1))
        ' Resuming is expected to start the graph timer again; the map timer is not checked here.
        Assert.True(App.Forms.frmGraph.tmrGraph.Enabled)
    End Sub

    <Fact>
    Public Sub SendPutsCommandAndAnswerOnTopOfTheLog()
        Connect()
        With App.Forms.frmConnection
            .txtLog.Text = "earlier"
            .txtMessage.Text = "SHIP:Count"

            .btnSend.PerformClick()

            Assert.Equal("SHIP:Count - 3" & vbCrLf & "earlier", .txtLog.Text)
        End With

        ' A reply of exactly 256 bytes, the size of one read.
        simulator.SetAnswer("FOCUS:Name", New String("A"c, 243))
        ' "FOCUS:Name=" is 11 bytes, the 243 letters bring it to 254 and CRLF to 256. Send runs on
        ' another task so that, if it blocks waiting for more data, Wait fails the test after five
        ' seconds instead of hanging it.
        Dim reply = Threading.Tasks.Task.Run(Function() TcpConnection.Send("FOCUS:Name"))
        Assert.True(reply.Wait(5000), "Send waits for more of a 256-byte reply")
        ' Send is expected to return only what follows the request and its "=", CRLF included.
        Assert.Equal(New String("A"c, 243) & vbCrLf, reply.Result)
    End Sub

    <Fact>
    Public Sub TimeAcceleration100xShowsInTheStatus()
        Connect()

        ' Both the telemetry tick after the click and the GUI tick are needed before the status
        ' shows the new rate.
        App.Forms.frmConnection.btnTimeAccel100x.PerformClick()
        Tick(App.Forms.frmConnection.tmrTelemetryUpdate)
        Tick(App.Forms.frmMain.tmrGUI)

        Assert.Equal("Acc 100x", Status()(2))
    End Sub

    <Fact>
    Public Sub DisconnectStopsEveryTimerResetsStatusAndClosesTheLink()
        Connect()
        Tick(App.Forms.frmMain.tmrVariables)
        Tick(App.Forms.frmMain.tmrGUI)
        ' Waiting for the connect line first keeps the later wait from matching it, so that wait
        ' must see the close caused by Disconnect.
        Assert.Equal("client connected", simulator.WaitFor("client"))

        App.Forms.frmConnection.btnDisconnect.PerformClick()

        Dim timers = {App.Forms.frmConnection.tmrTelemetryUpdate, App.Forms.frmMain.tmrVariables, App.Forms.frmMain.tmrGUI,
                      App.Forms.frmMap.tmrMap, App.Forms.frmMap.tmrGUI, App.Forms.frmGraph.tmrGraph}
        Assert.All(timers, Sub(timer) Assert.False(timer.Enabled))
        Assert.Equal({"Disconnected", "N/A", "N/A"}, Status())
        Assert.False(App.Forms.frmConnection.btnSend.Enabled)
        Assert.Equal("client closed", simulator.WaitFor("client"))
    End Sub

    <Fact>
    Public Sub ClosingMainWhileConnectedDropsTheLink()
        Connect()
        Assert.Equal("client connected", simulator.WaitFor("client"))

        App.Forms.frmMain.Close()

        Assert.Equal("client closed", simulator.WaitFor("client"))
    End Sub

    <Fact>
    Public Sub ConnectWhereNothingListensStaysDisconnected()
        ' Port 0 has the system pick a free port, and stopping the listener at once leaves that
        ' port with nothing expected to listen on it.
        Dim unused As New TcpListener(IPAddress.Loopback, 0)
        unused.Start()
        Dim port = CType(unused.LocalEndpoint, IPEndPoint).Port
        unused.Stop()

        Connect(CStr(port))
        ' A variables tick after the failed connect must not bring the link up.
        Tick(App.Forms.frmMain.tmrVariables)

        Assert.False(TcpConnection.Connected)
        Assert.Equal("Disconnected", Status()(0))
    End Sub

End Class
