''' <summary>
''' Samples frmMain's altitude, airspeed and attitude readings on each timer tick, plots one point
''' per chart against simulated time, and shows the latest value in each chart title.
''' </summary>
Public Class frmGraph

    ''' <summary>
    ''' Uses series 0 and title 0 of each chart; points are never removed, so series keep growing
    ''' while the timer runs.
    ''' </summary>
    Private Sub tmrGraph_Tick(sender As System.Object, e As System.EventArgs) Handles tmrGraph.Tick
        With chartAltitude.Series(0).Points
            .AddXY(SecondsToDateTimeSerial(Val(frmMain.SimTime)), frmMain.Altitude)
        End With
        chartAltitude.Titles(0).Text = "Altitude (" & Format(CSng(Val(frmMain.Altitude)), "0,0.") & "m)"
        ' Airspeed text containing ERR12 gets no point, so the chart plots no false reading for
        ' that tick.
        If InStr(frmMain.AirSpeed, "ERR12") = 0 Then
            With chartAirspeed.Series(0).Points
                .AddXY(SecondsToDateTimeSerial(Val(frmMain.SimTime)), CSng(Val(frmMain.AirSpeed)))
            End With
            chartAirspeed.Titles(0).Text = "Airspeed (" & Format(CSng(Val(frmMain.AirSpeed)), "0,0.") & "m/s)"
        Else
            chartAirspeed.Titles(0).Text = "Airspeed N/A"
        End If
        With chartPitch.Series(0).Points
            ' Val reads unparseable text as 0, which plots as a zero angle.
            .AddXY(SecondsToDateTimeSerial(Val(frmMain.SimTime)), RadiansToDegrees(Val(frmMain.Pitch)))
        End With
        chartPitch.Titles(0).Text = "Pitch (" & Format(RadiansToDegrees(Val(frmMain.Pitch)), "0.00") & "°)"
        With chartRoll.Series(0).Points
            .AddXY(SecondsToDateTimeSerial(Val(frmMain.SimTime)), RadiansToDegrees(Val(frmMain.Roll)))
        End With
        chartRoll.Titles(0).Text = "Roll (" & Format(RadiansToDegrees(Val(frmMain.Roll)), "0.00") & "°)"
        With chartYaw.Series(0).Points
            .AddXY(SecondsToDateTimeSerial(Val(frmMain.SimTime)), RadiansToDegrees(Val(frmMain.Yaw)))
        End With
        chartYaw.Titles(0).Text = "Yaw (" & Format(RadiansToDegrees(Val(frmMain.Yaw)), "0.00") & "°)"
    End Sub
End Class
