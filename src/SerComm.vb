Imports System.IO.Ports

''' <summary>
''' The serial link to the RS485 bus. Reads are polled through BytesToRead, since Mono never
''' raises DataReceived.
''' </summary>
Public Class SerComm

    Private Shared Port As New SerialPort

    Public Shared ReadOnly Property IsOpen() As Boolean
        Get
            Return Port.IsOpen
        End Get
    End Property

    ''' <summary>
    ''' Opens portName with 8 data bits, closing the link first if it is open.
    ''' </summary>
    Public Shared Sub Open(ByVal portName As String, ByVal baudRate As Integer, ByVal parity As Parity, ByVal stopBits As StopBits)
        Close()
        Port = New SerialPort(portName, baudRate, parity, 8, stopBits)
        Port.Open()
    End Sub

    Public Shared Sub Close()
        If Port.IsOpen Then Port.Close()
    End Sub

    Public Shared Sub Write(ByVal buffer As Byte())
        Port.Write(buffer, 0, buffer.Length)
    End Sub

    ''' <summary>
    ''' Reads up to count bytes that have already arrived and returns how many it read; the last
    ''' of them is left in SerData.
    ''' </summary>
    Public Shared Function Read(ByVal count As Integer) As Integer
        If Not Port.IsOpen OrElse Port.BytesToRead = 0 Then Return 0
        Dim buffer(count - 1) As Byte
        Dim n As Integer = Port.Read(buffer, 0, Math.Min(count, Port.BytesToRead))
        If n > 0 Then SerData = buffer(n - 1)
        Return n
    End Function
End Class
