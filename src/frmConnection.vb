''' <summary>
''' Runs a TCP session with the simulator. Connecting opens the connection and starts a telemetry
''' timer; each tick sends one query string per value, stores each reply on frmMain, and then
''' switches on frmMain's variable timer. Disconnecting stops timers on this form and on frmMain,
''' frmMap and frmGraph before closing the connection, and resets the status text. The other buttons
''' send typed or fixed command strings, and disposing this form closes frmMain.
''' </summary>
Public Class frmConnection

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        TcpConnection.Connect(txtIPAddress.Text, txtPort.Text)
        ' Interval is in milliseconds, so "200" gives five ticks a second. Non-numeric text makes
        ' CInt throw after Connect has already run, which leaves the buttons and timer as they
        ' were.
        tmrTelemetryUpdate.Interval = CInt(txtRate.Text)
        tmrTelemetryUpdate.Enabled = True
        btnConnect.Enabled = False
        btnDisconnect.Enabled = True
        btnSend.Enabled = True
        txtMessage.Enabled = True
    End Sub

    Private Sub btnDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisconnect.Click
        btnConnect.Enabled = True
        btnDisconnect.Enabled = False
        btnSend.Enabled = False
        txtMessage.Enabled = False

        ' Every timer stops before Disconnect runs, so no tick sends a query after the connection
        ' closes.
        tmrTelemetryUpdate.Enabled = False
        frmMain.tmrVariables.Enabled = False
        frmMain.tmrGUI.Enabled = False

        frmMap.tmrMap.Enabled = False
        frmMap.tmrGUI.Enabled = False

        frmGraph.tmrGraph.Enabled = False
        TcpConnection.Disconnect()

        'Reset status bar text
        ToolStripStatusConnection.Text = "Disconnected"
        ToolStripStatusPaused.Text = "N/A"
        ToolStripStatusAccel.Text = "N/A"

    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' Each entry is the message, " - ", then the reply, put in front of the earlier log text
        ' so the newest entry shows first.
        txtLog.Text = txtMessage.Text & " - " & TcpConnection.Send(txtMessage.Text) & txtLog.Text
    End Sub

    Private Sub frmConnection_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Closing this form also closes frmMain.
        frmMain.Close()
    End Sub

    Private Sub btnTimeAccel100x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeAccel100x.Click
        TcpConnection.Send("ORB:SetTimeAccel:100")
    End Sub

    Private Sub btnTimeAccel1x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeAccel1x.Click
        TcpConnection.Send("ORB:SetTimeAccel:1")
    End Sub

    Private Sub tmrTelemetryUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTelemetryUpdate.Tick
        '============================================================================================
        'Update the variables:
        '============================================================================================
        'Focus Vessel
        frmMain.SimName = TcpConnection.Send("FOCUS:Name")
        ' Each reply string is stored unchanged on frmMain, so one tick sends 29 queries in
        ' sequence, the same order as these lines.
        frmMain.ClassName = TcpConnection.Send("SHIP:FOCUS:ClassName")
        frmMain.SimTime = TcpConnection.Send("ORB:SimTime")
        frmMain.SimMJD = TcpConnection.Send("ORB:SimMJD")
        frmMain.ShipCount = TcpConnection.Send("SHIP:Count")
        frmMain.ShipMass = TcpConnection.Send("SHIP:FOCUS:Mass")
        frmMain.PropMass = TcpConnection.Send("SHIP:FOCUS:PropMass")
        frmMain.FuelMass = TcpConnection.Send("SHIP:FOCUS:DfltFuelMass")
        frmMain.PropFlowRate = TcpConnection.Send("SHIP:FOCUS:PropFlowRate")
        frmMain.FuelFlowRate = TcpConnection.Send("SHIP:FOCUS:DfltFuelFlowRate")
        frmMain.FuelMaxMass = TcpConnection.Send("SHIP:FOCUS:DfltMaxFuelMass")
        frmMain.EngineStatus = TcpConnection.Send("FOCUS:EngineStatus")
        frmMain.AtmConditions = TcpConnection.Send("SHIP:FOCUS:AtmConditions")
        frmMain.Altitude = TcpConnection.Send("SHIP:FOCUS:Alt")
        frmMain.AirSpeed = TcpConnection.Send("SHIP:FOCUS:AirSpd")
        frmMain.IndSpeed = TcpConnection.Send("SHIP:FOCUS:IndSpd")
        frmMain.OrbSpeed = TcpConnection.Send("SHIP:FOCUS:OrbSpd")
        frmMain.Accel = TcpConnection.Send("SHIP:FOCUS:Accel")
        frmMain.VAccel = TcpConnection.Send("SHIP:FOCUS:VAccel")
        frmMain.Attitude = TcpConnection.Send("SHIP:FOCUS:Attitude")
        frmMain.Heading = TcpConnection.Send("FOCUS:Heading")
        frmMain.ElementsAndOrbitparam = TcpConnection.Send("NAV:FOCUS:Elements2:Earth:0:0")
        frmMain.Vesselstatus2 = TcpConnection.Send("SHIP:FOCUS:Status2:1:1:0")
        frmMain.EquPos = TcpConnection.Send("FOCUS:EquPos")
        frmMain.EngineGroupLevels = TcpConnection.Send("SHIP:FOCUS:EngineGrpLevels")
        frmMain.GlobalPosEarth = TcpConnection.Send("OBJ:Earth:GlobalPos")
        frmMain.GlobalPosMoon = TcpConnection.Send("OBJ:Moon:GlobalPos")
        frmMain.GlobalPosShip = TcpConnection.Send("NAV:FOCUS:GlobalPos")

        'Sim state
        frmMain.TimeAccel = TcpConnection.Send("ORB:TimeAccel")

        ' frmMain.tmrVariables turns on only after a full set of values has been stored.
        ' Disconnect turns it off again, and the next tick after reconnecting turns it back on.
        If Not frmMain.tmrVariables.Enabled Then
            frmMain.tmrVariables.Enabled = True
        End If

    End Sub

End Class
