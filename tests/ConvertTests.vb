''' <summary>
''' Checks the Convert helpers against fixed values: Julian dates both ways, seconds to clock text,
''' temperature and angle units, and longitude and latitude to map pixels.
''' </summary>
Public Class ConvertTests

    <Fact>
    Public Sub JulianDatesBeginAtNoon()
        Assert.Equal(2451545.0, Convert.toJulian(#1/1/2000 12:00:00 PM#))
        Assert.Equal(#1/1/2000 12:00:00 PM#, Convert.fromJulian(2451545.0))
    End Sub

    <Fact>
    Public Sub JulianDatesCountFebruaryWithThePreviousYear()
        ' Julian days start at noon, so 06:00 lies 0.75 into the day that began at noon on 28
        ' February.
        Assert.Equal(2460369.75, Convert.toJulian(#2/29/2024 6:00:00 AM#))
        Assert.Equal(#2/29/2024 6:00:00 AM#, Convert.fromJulian(2460369.75))
    End Sub

    <Fact>
    Public Sub SecondsDropWholeDaysAndNegativeSecondsDropTheHour()
        ' 90005 s is one day plus 3605 s; the day is dropped, leaving 01:00:05.
        Assert.Equal("01:00:05", Convert.SecondsToDateTimeSerial(90005))
        Assert.Equal("-01:-30", Convert.SecondsToDateTimeSerial(-90))
    End Sub

    <Fact>
    Public Sub TemperaturesAndAnglesConvert()
        Assert.Equal(15.0, Convert.KelvinToCelcius(288.15), 9)
        Assert.Equal(212.0, Convert.KelvinToFahrenheit(373.15), 9)
        Assert.Equal(-90.0, Convert.RadiansToDegrees(-Math.PI / 2), 9)
    End Sub

    <Fact>
    Public Sub CoordinatesScaleWithTheWidth()
        Using map As New Form With {.ClientSize = New Size(720, 400)}
            Assert.Equal(360.0F, Convert.LongitudeToCoordinates(0, map))
            Assert.Equal(720.0F, Convert.LongitudeToCoordinates(180, map))
            Assert.Equal(200.0F, Convert.LatitudeToCoordinates(0, map))
            ' This is a Mercator row: half the height less width × ln(tan(π/4 + lat/2)) / 2π, and
            ' 45° gives tan(3π/8).
            Assert.Equal(CSng(200 - 720 * Math.Log(Math.Tan(Math.PI * 3 / 8)) / (2 * Math.PI)), Convert.LatitudeToCoordinates(45, map))
        End Using
    End Sub

End Class
