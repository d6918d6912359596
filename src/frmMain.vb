' Holds simulator telemetry in untyped public fields: raw reply strings are split into separate
' values and derived distances by one timer, then shown by a second. tmrVariables_Tick parses only
' while TcpConnection is connected. On its first such pass it turns on tmrGUI and the graph and
' map timers, so nothing is displayed before it has been parsed. tmrGUI_Tick then formats the
' values onto labels, a fuel gauge and an orbit ellipse. It also polls the pause state, which
' stops or restarts the graph and map timers. Loading the form positions and shows the companion
' forms, and disposing it closes the connection.
Imports Microsoft.VisualBasic

Public Class frmMain
    ''' <summary>
    ''' These fields are declared with no type, so each holds Object; text is turned into numbers
    ''' with Val where it is used.
    ''' </summary>
    Public SimName, ClassName, TimeAccel, SimTime, SimMJD, SimDateTime
    Public ShipCount, ShipMass
    Public EngineStatus, EngineStatusMainLevel
    Public PropMass, PropFlowRate
    Public FuelMass, FuelMaxMass, FuelFlowRate

    ''' <summary>
    ''' AtmConditions is the raw comma-separated reply, and the five fields after it hold its parts.
    ''' </summary>
    Public AtmConditions, Temperature, Density, Pressure, DynPressure, MachNBR
    Public Altitude, AirSpeed, IndSpeed, OrbSpeed, Accel, VAccel

    Public Attitude, AoA, Yaw, Pitch, Roll
    Public Heading

    ''' <summary>
    ''' ElementsAndOrbitparam is split on commas, and only its indexes 0, 1, 2, 9, 10, 11 and 18 are
    ''' read.
    ''' </summary>
    Public ElementsAndOrbitparam, RefBody, SMa, SMi, Eccentricity, PeriapsisDistance, ApoapsisDistance, OrbitPeriod
    Public EquPos, Longitude, Latitude

    Public Vesselstatus2, FuelTankCount, ThrusterCount
    Public EngineGroupLevels, EngineGroupCount

    ''' <summary>
    ''' Each X, Y and Z field holds a Double parsed with Val; the matching un-suffixed field holds
    ''' the raw comma-separated text.
    ''' </summary>
    Public GlobalPosEarth, GlobalPosEarthX, GlobalPosEarthY, GlobalPosEarthZ
    Public GlobalPosMoon, GlobalPosMoonX, GlobalPosMoonY, GlobalPosMoonZ
    Public GlobalPosShip, GlobalPosShipX, GlobalPosShipY, GlobalPosShipZ

    ''' <summary>
    ''' These are recomputed on every parse tick; EarthSize and MoonSize are reassigned the same
    ''' fixed numbers each time.
    ''' </summary>
    Public EarthMoonDistance, EarthShipDistance, MoonShipDistance
    Public EarthSize, MoonSize

    ''' <summary>
    ''' Each Split index below assumes the reply has at least that many fields; a shorter reply
    ''' raises IndexOutOfRangeException.
    ''' </summary>
    Private Sub tmrVariables_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrVariables.Tick
        If TcpConnection.Connected Then
            ' Adding 2400000.5 turns a Modified Julian Date into a Julian Date, for example MJD
            ' 51544.5 gives JD 2451545.0.
            SimDateTime = Convert.fromJulian(Val(SimMJD) + 2400000.5)

            Dim StAtmConditions() As String
            Dim StAttitude() As String
            Dim StElementsAndOrbitparam() As String
            Dim StVesselstatus2() As String
            Dim StEngineGroupLevels() As String
            Dim StEquPos() As String
            Dim StEngineStatus() As String
            Dim StGlobalPosEarth() As String
            Dim StGlobalPosMoon() As String
            Dim StGlobalPosShip() As String

            StEngineStatus = Split(EngineStatus, ",")
            ' Only the first comma field of the engine status is kept.
            EngineStatusMainLevel = StEngineStatus(0)

            StAtmConditions = Split(AtmConditions, ",")
            ' InStr returns 0 when "ERR12" is absent, and 0 equals False, so the fields are
            ' updated only then; on an error reply they keep their previous values.
            If InStr(StAtmConditions(0), "ERR12") = False Then
                Temperature = StAtmConditions(0)
                Density = StAtmConditions(1)
                Pressure = StAtmConditions(2)
                DynPressure = StAtmConditions(3)
                MachNBR = StAtmConditions(4)
            End If


            StAttitude = Split(Attitude, ",")
            AoA = StAttitude(0)
            Yaw = StAttitude(1)
            Pitch = StAttitude(2)
            Roll = StAttitude(3)


            StElementsAndOrbitparam = Split(ElementsAndOrbitparam, ",")
            RefBody = StElementsAndOrbitparam(0)
            SMa = StElementsAndOrbitparam(1)
            Eccentricity = StElementsAndOrbitparam(2)
            ' The semi-minor axis sits at index 9, not next to the semi-major axis at index 1.
            SMi = StElementsAndOrbitparam(9)
            PeriapsisDistance = StElementsAndOrbitparam(10)
            ApoapsisDistance = StElementsAndOrbitparam(11)
            OrbitPeriod = StElementsAndOrbitparam(18)


            StEquPos = Split(EquPos, ",")
            ' The equatorial position is given in radians; only its first two fields are converted
            ' to degrees.
            Longitude = Convert.RadiansToDegrees(Val(StEquPos(0)))
            Latitude = Convert.RadiansToDegrees(Val(StEquPos(1)))

            'The structure of the string has 3 parts seperated by ;
            'On the first array of the string 0 = flt call; 1 = mission time; 2 = total vessel mass
            'On the second array of the string fuel tank variables
            'On the third array of the string thruster variables
            '1 empty array, an array for each propellant tank (fuel tank, propellant tank)
            '1 empty array, an arry for each thruster
            ' The reply is split on ";" into flight, tank and thruster sections. Indexes 1 and 2
            ' below need at least three sections.
            StVesselstatus2 = Split(Vesselstatus2, ";")

            Dim StFueltankCount() As String
            StFueltankCount = Split(StVesselstatus2(1), ",")
            ' The tank count is the first field of the second ";" section, and the thruster count
            ' below is the first field of the third.
            FuelTankCount = StFueltankCount(0)

            Dim StThrusterCount() As String
            StThrusterCount = Split(StVesselstatus2(2), ",")
            ThrusterCount = StThrusterCount(0)

            StEngineGroupLevels = Split(EngineGroupLevels, ",")
            ' The group count is the number of comma fields, so every separator adds one to it.
            EngineGroupCount = Enumerable.Count(StEngineGroupLevels)

            StGlobalPosEarth = Split(GlobalPosEarth, ",")
            ' Val reads the leading numeric text and returns 0 for text that is not a number.
            GlobalPosEarthX = Val(StGlobalPosEarth(0))
            GlobalPosEarthY = Val(StGlobalPosEarth(1))
            GlobalPosEarthZ = Val(StGlobalPosEarth(2))

            StGlobalPosMoon = Split(GlobalPosMoon, ",")
            GlobalPosMoonX = Val(StGlobalPosMoon(0))
            GlobalPosMoonY = Val(StGlobalPosMoon(1))
            GlobalPosMoonZ = Val(StGlobalPosMoon(2))

            StGlobalPosShip = Split(GlobalPosShip, ",")
            GlobalPosShipX = Val(StGlobalPosShip(0))
            GlobalPosShipY = Val(StGlobalPosShip(1))
            GlobalPosShipZ = Val(StGlobalPosShip(2))


            ' Straight-line distances between position pairs, for example a difference of (3, 4,
            ' 0) gives 5.
            EarthMoonDistance = Math.Sqrt((GlobalPosMoonX - GlobalPosEarthX) ^ 2 + (GlobalPosMoonY - GlobalPosEarthY) ^ 2 + (GlobalPosMoonZ - GlobalPosEarthZ) ^ 2)
            EarthShipDistance = Math.Sqrt((GlobalPosShipX - GlobalPosEarthX) ^ 2 + (GlobalPosShipY - GlobalPosEarthY) ^ 2 + (GlobalPosShipZ - GlobalPosEarthZ) ^ 2)
            MoonShipDistance = Math.Sqrt((GlobalPosShipX - GlobalPosMoonX) ^ 2 + (GlobalPosShipY - GlobalPosMoonY) ^ 2 + (GlobalPosShipZ - GlobalPosMoonZ) ^ 2)
            MoonSize = 1738090
            EarthSize = 6371010
            ' Display, graph and map timers start only after the first parse while connected, so
            ' they never show fields before they are filled. After that, a pause stops and restarts
            ' the graph and map timers in tmrGUI_Tick.
            If tmrGUI.Enabled = False Then
                tmrGUI.Enabled = True
                frmGraph.tmrGraph.Enabled = True
                frmMap.tmrMap.Enabled = True
            End If
            ' The map form's own display timer is checked separately, so it is re-enabled even
            ' when tmrGUI is already running.
            If frmMap.tmrGUI.Enabled = False Then frmMap.tmrGUI.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only reads the parsed fields. The labels show the defaults until tmrVariables_Tick has run,
    ''' and it enables this timer.
    ''' </summary>
    Private Sub tmrGUI_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGUI.Tick
        lblName.Text = SimName
        lblClassName.Text = ClassName
        lblSimTime.Text = "SET " & Convert.SecondsToDateTimeSerial(Val(SimTime))

        lblSimDateTime.Text = SimDateTime
        lblShipCount.Text = "Ship cnt " & ShipCount
        ' Masses go through Val and CSng and are shown with two decimals.
        lblShipMass.Text = "Ship ms  " & Format(CSng(Val(ShipMass)), "0.00") & "kg"
        ' FormatPercent multiplies by 100, so a level of 0.5 shows as 50%.
        lblEngineLevel.Text = "Eng lvl    " & FormatPercent(Val(EngineStatusMainLevel))
        lblPropMass.Text = "Prop ms    " & Format(CSng(Val(PropMass)), "0.00") & "kg"
        lblFuelMass.Text = "Fuel ms    " & Format(CSng(Val(FuelMass)), "0.00") & "kg"
        lblFuelMaxMass.Text = "Fuel maxms " & Format(CSng(Val(FuelMaxMass)), "0.00") & "kg"
        lblPropFlowRate.Text = "Prop flwr  " & Format(CSng(Val(PropFlowRate)), "0.00") & "kg/s"
        lblFuelFlowRate.Text = "Fuel flwr  " & Format(CSng(Val(FuelFlowRate)), "0.00") & "kg/s"

        ' The altitude format groups thousands and shows no fractional digits.
        lblAltitude.Text = "Alt       " & Format(CSng(Val(Altitude)), "0,0.") & "m"
        ' The airspeed is checked for "ERR12" directly, because it is not split like
        ' AtmConditions.
        If InStr(AirSpeed, "ERR12") = False Then
            lblAirSpd.Text = "Airspd    " & Format(CSng(Val(AirSpeed)), "0.00") & "m/s"
        Else
            lblAirSpd.Text = "Airspd    " & "N/A"
        End If
        If InStr(IndSpeed, "ERR12") = False Then
            lblIndSpd.Text = "Indspd    " & Format(CSng(Val(IndSpeed)), "0.00") & "m/s"
        Else
            lblIndSpd.Text = "Indspd    " & "N/A"
        End If

        ' Orbital speed is formatted with no unit suffix.
        lblOrbSpd.Text = "Orbspd    " & Format(CSng(Val(OrbSpeed)), "0.00")
        lblAccel.Text = "Accel     " & Format(CSng(Val(Accel)), "0.00") & "m/s²"
        lblVAccel.Text = "VAccel    " & Format(CSng(Val(VAccel)), "0.00") & "m/s²"

        ' Attitude angles and heading are stored in radians and converted to degrees only for
        ' display.
        lblAoA.Text = "AoA        " & Format(Convert.RadiansToDegrees(Val(AoA)), "0.00") & "°"
        lblYaw.Text = "Yaw        " & Format(Convert.RadiansToDegrees(Val(Yaw)), "0.00") & "°"
        lblPitch.Text = "Pitch     " & Format(Convert.RadiansToDegrees(Val(Pitch)), "0.00") & "°"
        lblRoll.Text = "Roll       " & Format(Convert.RadiansToDegrees(Val(Roll)), "0.00") & "°"
        lblHeading.Text = "Heading  " & Format(Convert.RadiansToDegrees(Val(Heading)), "0.00") & "°"

        ' This tests the raw AtmConditions string rather than the parsed fields. On an error reply
        ' the stale values kept by the parser are hidden behind N/A.
        If InStr(AtmConditions, "ERR12") = False Then
            lblTemperature.Text = "Temp      " & Format(Convert.KelvinToCelcius(CSng(Val(Temperature))), "0.00") & "°C"
            lblDensity.Text = "Dnsty     " & Format(CSng(Val(Density)), "0.00") & "kg/m³"
            lblPressure.Text = "Press     " & Format(CSng(Val(Pressure)), "0.00") & "Pa"
            lblDynPressure.Text = "DynPress  " & Format(CSng(Val(DynPressure)), "0.00") & "Pa"
            lblMachNBR.Text = "MachNBR   " & Format(CSng(Val(MachNBR)), "0.00") & "Mach"
        Else
            lblTemperature.Text = "Temp      N/A"
            lblDensity.Text = "Dnsty     N/A"
            lblPressure.Text = "Press     N/A"
            lblDynPressure.Text = "DynPress  N/A"
            lblMachNBR.Text = "MachNBR   N/A"
        End If
        lblRefBody.Text = RefBody
        lblEccentricity.Text = "Ecc " & Eccentricity
        ' Periapsis and apoapsis distances are shown as received, with no formatting.
        lblPerDis.Text = "PeD     " & PeriapsisDistance
        lblApoDis.Text = "ApD     " & ApoapsisDistance
        lblOrbitPeriod.Text = "Orb per " & Convert.SecondsToDateTimeSerial(Val(OrbitPeriod))

        ' Latitude and longitude are already in degrees and are shown unformatted.
        lblLatitude.Text = "Latitude   " & Latitude
        lblLongitude.Text = "Longitude  " & Longitude
        lblFuelTankCount.Text = "Fuel tanks  " & FuelTankCount
        lblThrusterCount.Text = "Thrusters  " & ThrusterCount
        lblEngGrpCount.Text = "Eng grps   " & EngineGroupCount
        lblGlobalPosEarthX.Text = GlobalPosEarthX
        lblGlobalPosEarthY.Text = GlobalPosEarthY
        lblGlobalPosEarthZ.Text = GlobalPosEarthZ
        lblGlobalPosMoonX.Text = GlobalPosMoonX
        lblGlobalPosMoonY.Text = GlobalPosMoonY
        lblGlobalPosMoonZ.Text = GlobalPosMoonZ
        lblGlobalPosShipX.Text = GlobalPosShipX
        lblGlobalPosShipY.Text = GlobalPosShipY
        lblGlobalPosShipZ.Text = GlobalPosShipZ

        ' Each ellipse axis is twice the semi-axis divided by 100000, for example SMa 6700000
        ' gives a width of 134.
        OvalShape1.Width = Val(SMa) * 2 / 100000
        OvalShape1.Height = Val(SMi) * 2 / 100000
        ' The gauge gets the emptied share. For example, 250 of 1000 fuel gives 100 - 25 = 75; no
        ' fuel capacity shows empty.
        gauFuelLevel.SetLevel(If(CInt(Val(FuelMaxMass)) = 0, 100, 100 - CInt(Val(FuelMass)) / CInt(Val(FuelMaxMass)) * 100))

        If TcpConnection.Connected Then
            frmConnection.ToolStripStatusConnection.Text = "Connected"
            ' The pause query is sent on every display tick. A reply of 0 is taken as running.
            ' Pausing stops both graph and map timers, and running restarts them.
            If TcpConnection.Send("orb:pause") = 0 Then
                frmConnection.ToolStripStatusPaused.ForeColor = Color.Black
                frmConnection.ToolStripStatusPaused.Text = "Running"
                If frmGraph.tmrGraph.Enabled = False Then frmGraph.tmrGraph.Enabled = True
                If frmMap.tmrMap.Enabled = False Then frmMap.tmrMap.Enabled = True
            Else
                frmConnection.ToolStripStatusPaused.ForeColor = Color.Red
                frmConnection.ToolStripStatusPaused.Text = "Paused"
                If frmGraph.tmrGraph.Enabled = True Then frmGraph.tmrGraph.Enabled = False
                If frmMap.tmrMap.Enabled = True Then frmMap.tmrMap.Enabled = False
            End If
            ' The time acceleration is rounded to a whole number for the status bar.
            frmConnection.ToolStripStatusAccel.Text = "Acc " & CInt(Val(TimeAccel)) & "x"

        Else
            ' When disconnected, only the status and buttons change; this timer keeps running and
            ' keeps showing the last parsed values.
            frmConnection.ToolStripStatusConnection.Text = "Disconnected"
            frmConnection.btnDisconnect.Enabled = False
            frmConnection.btnConnect.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tracks which of the two window modes is active, so each click switches to the other mode.
    ''' </summary>
    Dim FullScreen As Boolean = False
    Private Sub btnFullScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullScreen.Click
        If FullScreen = False Then
            ' Full screen maximizes the window and removes its border; leaving restores the normal
            ' size and a sizable border.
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

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim width, height As Integer
        ' The offsets put the connection form's bottom-right corner at the bottom-right of the
        ' primary screen's working area.
        width = Screen.PrimaryScreen.WorkingArea.Width - frmConnection.Width
        height = Screen.PrimaryScreen.WorkingArea.Height - frmConnection.Height

        With frmConnection
            .Location = New Point(width, height)
            frmConnection.Show()
            frmMap.Show()
            frmGraph.Show()
        End With
    End Sub

    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Closing the main form also drops the simulator connection.
        TcpConnection.Disconnect()
    End Sub
End Class
