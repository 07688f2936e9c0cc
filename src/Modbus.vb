Imports System.IO.Ports

''' <summary>
''' Modbus RTU helpers and the serial port list: the communication part of Module1.
''' </summary>
Partial Module Module1

    ' How much of the reply in CommData lstResults shows
    Friend CommShown As Integer

    ''' <summary>
    ''' The Modbus CRC-16 (polynomial &HA001, start &HFFFF) of the first length bytes of buffer.
    ''' </summary>
    Public Function CRC16A(ByVal buffer() As Byte, ByVal length As Integer) As Long
        Dim crc As Integer = &HFFFF
        Dim i, bit As Integer
        For i = 0 To length - 1
            crc = crc Xor buffer(i)
            For bit = 1 To 8
                If (crc And 1) = 1 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        Return crc
    End Function

    Public Function byte2integer(ByVal high As Integer, ByVal low As Integer) As Integer
        Return high * 256 + low
    End Function

    ''' <summary>
    ''' Milliseconds since the system started.
    ''' </summary>
    Public Function GetTickCount() As Integer
        Return Environment.TickCount
    End Function

    ''' <summary>
    ''' Shows in lstResults the reply bytes that have arrived since it last showed them.
    ''' </summary>
    Public Sub CommMess()
        If CommPoint = CommShown Then Exit Sub
        If CommPoint < CommShown Then CommShown = 0
        Dim text As String = "RX:"
        For i As Integer = CommShown To CommPoint - 1
            text = text & " " & Hex(CommData(i)).PadLeft(2, "0"c)
        Next
        CommShown = CommPoint
        Form1.DefInstance.lstResults.Items.Add(text)
        TxRXNum += 1
    End Sub

    ''' <summary>
    ''' Lists the machine's serial ports into CB_Commport and opens the link again.
    ''' </summary>
    Public Sub FINDCOMM()
        Dim f As Form1 = Form1.DefInstance
        Dim names() As String = SerialPort.GetPortNames()
        f.CB_Commport.Items.Clear()
        f.CB_Commport.Items.AddRange(names)
        If commport >= names.Length Then commport = 0
        If names.Length > 0 Then f.CB_Commport.SelectedIndex = commport
        f.usbcomm()
    End Sub
End Module
