''' <summary>
''' Displays a level by setting the white picture box's height directly to it, without scaling.
''' </summary>
Public Class VerticalGauge0to100
    Public Function SetLevel(ByVal Level As Integer)
        Me.PictureBoxWhite.Height = Level
    End Function

End Class
