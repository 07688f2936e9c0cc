''' <summary>
''' The 4-20 mA outputs DataRead (Form1.DataRead.vb) shows.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' The 4-20 mA output of channel 0 to 3 for the level in input register 1, as milli gives it
    ''' (Form1.MainLoop.vb) from the channel's 4 mA point (holding register 20 + channel) and 20 mA point
    ''' (holding register 24 + channel).
    ''' </summary>
    Public Function CalculateMA(ByVal sn As Integer, ByVal channel As Integer) As String
        Return milli(InputRegValues(sn, 1), 0, HoldRegValues(sn, 20 + channel), HoldRegValues(sn, 24 + channel))
    End Function

End Class
