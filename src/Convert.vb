''' <summary>
''' Converts calendar dates to and from Julian day numbers, formats a count of seconds as a clock
''' string, converts Kelvin temperatures and radians, and maps longitude and latitude onto a form's
''' client area with a Mercator projection. The functions are independent and share no state.
''' toJulian and fromJulian work in opposite directions on noon-based Julian days, where the
''' fraction carries the time of day.
''' </summary>
Module Convert
    Function toJulian(ByVal aDate As Date) As Double

        Dim Fr As Double = (aDate.Hour * 60 * 60 + aDate.Minute * 60 + aDate.Second) / 86400
        Dim D2, Yr, Mo, GregorianCorrection As Double
        D2 = aDate.Day + Fr
        Mo = aDate.Month
        Yr = aDate.Year
        ' January and February count as months 13 and 14 of the previous year, so any leap day
        ' falls at the end of the counted year.
        If Mo < 3 Then
            Mo = Mo + 12
            Yr = Yr - 1
        End If

        ' For Yr 2000 this is 2 - 20 + 5 = -13 days.
        GregorianCorrection = 2 - Math.Floor(Yr / 100) + Math.Floor(Yr / 400)

        toJulian = Math.Floor(1461 * (Yr + 4716) / 4) + Math.Floor(153 * (Mo + 1) / 5) + D2 + GregorianCorrection - 1524.5

    End Function
    Function fromJulian(ByVal JDt As Double) As Date

        Dim Yr As Double
        Dim Mo, N As Double
        ' Adding 0.5 moves from noon-based Julian days to whole days starting at midnight.
        Dim Z As Double = Math.Floor(JDt + 0.5)
        Dim I As Double
        Dim D0 As Date
        Dim L As Double = Z + 68569
        N = Math.Floor(4 * L / 146097)
        Dim L2 As Double = L - Math.Floor((146097 * N + 3) / 4)
        Dim Y As Double = Math.Floor(4000 * (L2 + 1) / 1461001)
        Dim L3 As Double = L2 - Math.Floor(1461 * Y / 4) + 31
        I = Math.Floor(80 * L3 / 2447)
        Dim D As Double = L3 - Math.Floor(2447 * I / 80)
        Dim K As Double = Math.Floor(I / 11)
        Mo = I + 2 - 12 * K
        Yr = 100 * (N - 49) + Y + K

        ' This adds back the time of day. For JDt 2451545.0, Z is 2451545 and D2 is D + 0.5, so Fr
        ' of 0.5 gives noon.
        Dim D2 As Double = D + JDt - Z + 0.5
        Dim Fr As Double = D2 - Math.Floor(D2)
        D2 = D2 - Fr

        D0 = DateSerial(CInt(Yr), CInt(Mo), CInt(D2))
        D0 = D0.AddDays(Fr)
        fromJulian = D0

    End Function
    Function SecondsToDateTimeSerial(ByVal Sec As Long) As String
        Dim iDay As Long, iHour As Long, iMinute As Long, iSecond As Long, Stemp As Long
        Stemp = Sec
        iDay = Stemp \ 86400
        Stemp = Stemp - (iDay * 86400)
        iHour = Stemp \ 3600
        Stemp = Stemp - (iHour * 3600)
        iMinute = Stemp \ 60
        Stemp = Stemp - (iMinute * 60)
        iSecond = Stemp

        ' Hours appear only for non-negative input, and days are dropped, so the hour count wraps
        ' every 24 hours.
        SecondsToDateTimeSerial = IIf(Sec >= 0, Format(iHour, "0#") & ":", Nothing) & _
                                  Format(iMinute, "0#") & ":" & _
                                  Format(iSecond, "0#")

    End Function
    Function KelvinToCelcius(ByVal Kelvin As Double) As Double

        KelvinToCelcius = Kelvin - 273.15

    End Function
    Function KelvinToFahrenheit(ByVal Kelvin As Double) As Double

        KelvinToFahrenheit = (Kelvin - 273.15) * 1.8 + 32

    End Function
    Function RadiansToDegrees(ByVal Radians As Double) As Double

        RadiansToDegrees = Radians * (180 / Math.PI)

    End Function
    Function LongitudeToCoordinates(ByVal Degrees As Double, ByVal Form As Form) As Single

        ' Longitude -180 to 180 maps onto 0 to the client width, so 0° lands at half the width.
        LongitudeToCoordinates = CSng(Form.ClientSize.Width * (180 + Degrees) / 360)

    End Function
    Function LatitudeToCoordinates(ByVal Degrees As Double, ByVal Form As Form) As Single

        With Form.ClientSize
            ' The Mercator y is scaled by the width so x and y share one scale. The equator sits
            ' at half the height, with north upward.
            LatitudeToCoordinates = CSng(.Height / 2 - Form.ClientSize.Width * Math.Log(Math.Tan(Math.PI * Degrees / 180 / 2 + Math.PI / 4)) / (2 * Math.PI))
        End With

    End Function

End Module
