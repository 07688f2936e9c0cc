''' <summary>
''' The start: what the program sets going when its window loads.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' Lists the serial ports, shows the sensor type and count, runs mainloop once (it keeps
    ''' Timer5 going) and starts Timer2.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FINDCOMM()
        ChangeSentype()
        CB_SenNum.SelectedIndex = numofsensors - 1
        mainloop()
        Timer2.Enabled = True
    End Sub
End Class
