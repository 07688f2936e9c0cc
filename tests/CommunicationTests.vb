Imports System.IO

''' <summary>
''' Modbus RTU over the serial port, against the sensor stand-in on a pty pair.
''' </summary>
<TestFixture>
Public Class CommunicationTests

    ''' <summary>
    ''' Each line gives slave address, register table, register number and value. The tests below
    ''' read input registers 0 and 1 and holding register 5 of address 1 from it.
    ''' </summary>
    Private Const Registers As String = "1 input 0 1234" & vbLf & "1 input 1 -25" & vbLf & "1 holding 5 7" & vbLf

    ''' <summary>
    ''' Waits for the reply as the program does, then takes it into modre.
    ''' </summary>
    Private Shared Sub TakeReply()
        Form1.DefInstance.DelayMilSec(400)
        Form1.DefInstance.GetModData()
    End Sub

    <Test>
    Public Sub ReadOfTwoInputRegistersComesBackIntoModre()
        Using line As New SensorLine(71, Registers)
            line.OpenInProgram()
            Form1.DefInstance.SendMod(1, 4, 0, 2)
            TakeReply()
            ' A function 4 reply starts with the slave address, the function code and a byte
            ' count. Two registers give a count of 4.
            Assert.That(modre.Take(3), [Is].EqualTo({1, 4, 4}))
            Assert.That(byte2integer(modre(3), modre(4)), [Is].EqualTo(1234))
            ' -25 comes back as &HFFE7 (65536 - 25 = 65511), so byte2integer is expected to take
            ' the high byte first and not sign-extend. In the same way, 04 D2 gives 1234.
            Assert.That(byte2integer(modre(5), modre(6)), [Is].EqualTo(&HFFE7))
            Dim crc = CRC16A(modre, 7)
            ' The CRC over the first seven bytes follows them low byte first, then high byte.
            Assert.That({modre(7), modre(8)}, [Is].EqualTo({crc And 255, crc \ 256}))
            ' The received bytes are also logged to lstResults as hex after "RX: ".
            Assert.That(Form1.DefInstance.lstResults.Items.Cast(Of String).Last(), [Does].StartWith("RX: 01 04 04 04 D2 FF E7"))
        End Using
    End Sub

    <Test>
    Public Sub SendSingleChangesAHoldingRegisterAndItsEchoComesBack()
        Using line As New SensorLine(72, Registers)
            line.OpenInProgram()
            Form1.DefInstance.SendSingle(1, 5, 1500, "'test'")
            ' ToArray copies the eight request bytes now. A bare Take would only be evaluated at
            ' the assertion, after later sends may have changed mods.
            Dim request = mods.Take(8).ToArray()
            TakeReply()
            Assert.That(CommNoRec, [Is].EqualTo(3))
            ' A write-single reply echoes the request, so all eight bytes must match.
            Assert.That(modre.Take(8), [Is].EqualTo(request))
            ' Reading holding register 5 back shows that it moved from 7 to 1500.
            Form1.DefInstance.SendMod(1, 3, 5, 1)
            TakeReply()
            Assert.That(byte2integer(modre(3), modre(4)), [Is].EqualTo(1500))
        End Using
    End Sub

    <Test>
    Public Sub NoReplyFromAnotherAddressLeavesModreEmpty()
        Using line As New SensorLine(73, Registers)
            line.OpenInProgram()
            ' The line holds registers only for address 1, so this request gets no answer and the
            ' first nine bytes of modre must be zero.
            Form1.DefInstance.SendMod(2, 4, 0, 2)
            TakeReply()
            Assert.That(modre.Take(9), [Is].All.EqualTo(0))
        End Using
    End Sub

    <Test>
    Public Sub NetworkLinkCarriesTheRequestAndItsReply()
        ' Port 0 lets the system pick a free loopback port.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Try
            ProductCurrentIndex = 0
            myclient(0) = New Net.Sockets.TcpClient("127.0.0.1", CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
            Using far = listener.AcceptTcpClient(), stream = far.GetStream()
                ' Without this timeout, a request that never arrives would block the read forever.
                stream.ReadTimeout = 2000
                USB = 3
                SerielH = False
                Form1.DefInstance.SendMod(1, 4, 0, 1)
                Dim request(7) As Byte
                Dim n As Integer
                ' A stream Read may return fewer bytes than asked for, so the loop keeps reading
                ' until all eight have arrived.
                Do While n < 8
                    n += stream.Read(request, n, 8 - n)
                Loop
                Assert.That(request, [Is].EqualTo(mods.Take(8)))
                Dim reply As Byte() = {1, 4, 2, 4, &HD2, 0, 0}
                stream.Write(reply, 0, reply.Length)
                TakeReply()
                Assert.That(modre.Take(7), [Is].EqualTo(reply))
            End Using
        Finally
            ' Puts USB back to 1 for the other tests. The client is closed before the listener
            ' stops.
            USB = 1
            myclient(0).Close()
            listener.Stop()
        End Try
    End Sub

    <Test>
    Public Sub WriteDataFrameReachesTheLine()
        Using line As New SensorLine(74)
            line.OpenInProgram()
            Using far As New FileStream(line.FarEnd, FileMode.Open, FileAccess.Read)
                ' The asserted frame is the four arguments placed between &HAA and &H55.
                UsbM.WriteData(1, 2, 3, 4)
                Dim frame(5) As Byte
                Dim n As Integer
                ' The same partial-read loop as above, here for six bytes.
                Do While n < 6
                    n += far.Read(frame, n, 6 - n)
                Loop
                Assert.That(frame, [Is].EqualTo({&HAA, 1, 2, 3, 4, &H55}))
            End Using
        End Using
    End Sub
End Class
