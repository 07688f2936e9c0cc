Imports System.IO
Imports System.Reflection

''' <summary>
''' The poll (mainloop on Timer5), Timer2 and the form's handlers, run as the program wires
''' them up, against the sensor stand-in.
''' </summary>
<TestFixture>
Public Class PollingTests

    ''' <summary>
    ''' Each line gives address, register kind, register and value. Sensor 1 also answers register
    ''' 299 with 9, which type detection reads, and no sensor 3 is defined.
    ''' </summary>
    Private Const TwoSensors As String = "1 input 0 1234" & vbLf & "1 input 1 11" & vbLf & "1 input 299 9" & vbLf &
                                         "2 input 0 2345" & vbLf & "2 input 1 22" & vbLf
    Private form As Form1

    ''' <summary>
    ''' Raises a control's event as a click or a tick does.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String)
        ' The protected On… methods raise the event itself, so every handler attached to it runs;
        ' a name that matches no method makes GetMethod return Nothing and the call throw.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Chooses count sensors in CB_SenNum, as a change of selection does.
    ''' </summary>
    Private Sub ChooseSensors(ByVal count As Integer)
        ' Setting -1 first makes the later index a change even when count equals the current
        ' choice, since assigning the same SelectedIndex raises no SelectedIndexChanged.
        form.CB_SenNum.SelectedIndex = -1
        form.CB_SenNum.SelectedIndex = count - 1
    End Sub

    ''' <summary>
    ''' Chooses the sensor type and count as the configuration does and picks sensor shown, then
    ''' STARTs Communication and lets the poll that the start keeps going (Timer5) run for ms
    ''' milliseconds.
    ''' </summary>
    Private Sub Poll(ByVal senType As Integer, ByVal count As Integer, ByVal shown As Integer, ByVal ms As Integer)
        form.CB_SenType.SelectedIndex = senType
        ChooseSensors(count)
        form.CB_P_SenNumInput.SelectedIndex = shown - 1
        Raise(form.MI_STARTCommunication, "OnClick")
        form.Timer5.Enabled = True
        form.DelayMilSecNc(ms)
        form.CBX_SensorRead.Checked = False
    End Sub

    <SetUp>
    Public Sub SetUp()
        form = Form1.DefInstance
        USB = 1
        sennumInput = 1
        ' Sensor addresses chosen by an earlier test would otherwise carry into this one.
        Array.Clear(sennumid, 0, sennumid.Length)
    End Sub

    <OneTimeTearDown>
    Public Sub CloseForm()
        mainstarted = 0
        form.Dispose()
    End Sub

    <TearDown>
    Public Sub TearDown()
        ' Unticking the boxes and stopping both timers keeps a poll or Timer2 tick from running
        ' into the next test after its line is closed.
        form.CBX_SensorRead.Checked = False
        form.CBX_PowerUp.Checked = False
        form.CBX_OnlyOne.Checked = False
        form.Timer2.Enabled = False
        form.Timer5.Enabled = False
    End Sub

    <Test>
    Public Sub StartPollsTheChosenSensorsAndShowsThePickedOne()
        Using line As New SensorLine(81, TwoSensors)
            line.OpenInProgram()
            Poll(5, 1, 1, 1000)
            Assert.That(form.DGV_InputReg.RowCount, [Is].EqualTo(1))
            ' Then three sensors, of which the third doesn't answer and is picked.
            Array.Clear(InputRegValues, 0, InputRegValues.Length)
            Dim good = commgood
            Poll(5, 3, 3, 4000)
            Assert.That(form.DGV_InputReg.RowCount, [Is].EqualTo(3))
            Assert.That({InputRegValues(1, 0), InputRegValues(2, 0)}, [Is].EqualTo({1234, 2345}))
            Assert.That(commgood - good, [Is].GreaterThanOrEqualTo(2))
            ' Here 0 marks a sensor that answered and 1 one that did not; a single silent sensor
            ' is enough for Comm BAD.
            Assert.That({SenGood(1), SenGood(2), SenGood(3)}, [Is].EqualTo({0, 0, 1}))
            Assert.That(form.TB_CommGoodBad.Text, [Is].EqualTo("Comm BAD"))
        End Using
    End Sub

    <Test>
    Public Sub SensorThatStopsAnsweringTurnsYellowAndIsZeroed()
        ' Only sensor 1 is defined, so sensor 2 of the two polled never answers.
        Using line As New SensorLine(82, "1 input 0 1234" & vbLf)
            line.OpenInProgram()
            form.CBX_ZeroOnError.Checked = True
            Dim bad = commbad
            Poll(5, 2, 2, 3000)
            Assert.That(SenGood(2), [Is].EqualTo(1))
            Assert.That(commbad, [Is].GreaterThan(bad))
            Assert.That(form.DGV_InputReg.Rows(1).Cells(1).Style.BackColor, [Is].EqualTo(Color.Yellow))
            Assert.That(form.DGV_InputReg.Rows(0).Cells(1).Style.BackColor, [Is].EqualTo(Color.White))
            Assert.That(form.TB_CommGoodBad.Text, [Is].EqualTo("Comm BAD"))
            ' With CBX_ZeroOnError ticked, the silent sensor's cells 1 to 3 hold the number 0, not
            ' text.
            Assert.That({1, 2, 3}.Select(Function(c) form.DGV_InputReg.Rows(1).Cells(c).Value), [Is].All.EqualTo(0))
        End Using
    End Sub

    <Test>
    Public Sub PollWithUsbTickedAndNoBridgeIsCountedBad()
        Using line As New SensorLine(88, TwoSensors)
            line.OpenInProgram()
            Poll(5, 1, 1, 1500)
            Assert.That(form.TB_CommGoodBad.Text, [Is].EqualTo("Comm Good"))
            ' Ticking CBX_USB, which OpenInProgram had unticked, makes the same sensor fail, while
            ' the good run before shows that the line itself works.
            form.CBX_USB.Checked = True
            Poll(5, 1, 1, 1500)
            Assert.That(SenGood(1), [Is].EqualTo(1))
            Assert.That(form.TB_CommGoodBad.Text, [Is].EqualTo("Comm BAD"))
            Assert.That(form.DGV_InputReg.Rows(0).Cells(1).Style.BackColor, [Is].EqualTo(Color.Yellow))
        End Using
    End Sub

    <Test>
    Public Sub ReceiveCheckCountsReplies()
        form.CBX_SensorRead.Checked = True
        ' A read reply: address 1, function 4, two data bytes, CRC low byte first.
        Dim reply As Byte() = {1, 4, 2, 4, &HD2, 0, 0}
        Dim crc = CRC16A(reply, 5)
        reply(5) = CByte(crc And 255)
        reply(6) = CByte(crc \ 256)
        Dim good = commgood, bad = commbad
        ' CommNoRec 0 selects the check of a read reply. ReceiveCheck returns 0 for good and 1 for
        ' bad, and counts each result once.
        CommNoRec = 0
        reply.CopyTo(CommData, 0)
        Assert.That(form.ReceiveCheck(3), [Is].EqualTo(0))
        CommData(6) = CommData(6) Xor CByte(1)
        Assert.That(form.ReceiveCheck(3), [Is].EqualTo(1))
        Assert.That({commgood - good, commbad - bad}, [Is].EqualTo({1, 1}))
        Assert.That(form.TB_GoodBad.Text, [Is].EqualTo("Good=" & commgood & "  Bad=" & commbad))
        ' An echoed write is good when it equals the request; each check spoils the request, so
        ' the same echo checked again is bad.
        CommNoRec = 3
        reply.CopyTo(mods, 0)
        Assert.That(form.ReceiveCheck(3), [Is].EqualTo(0))
        Assert.That(mods.Take(3), [Is].All.EqualTo(255))
        Assert.That(form.ReceiveCheck(3), [Is].EqualTo(1))
        ' A garbled count byte, too large for the buffer, is a bad reply.
        CommNoRec = 0
        ' A count byte of 255 claims more data than CommData holds.
        CommData(2) = 255
        Assert.That(form.ReceiveCheck(3), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub SenTypeDetectReadsRegister299AndLaysTheGridsOut()
        Using line As New SensorLine(83, TwoSensors)
            line.OpenInProgram()
            ' Starting from -1 shows that the detection itself set sentype. The 9 comes from
            ' sensor 1's register 299, and the Weight header matches the type 9 layout in
            ' GridTests.
            sentype = -1
            sennum = 1
            Raise(form.B_SenTypeDetect, "OnClick")
            Assert.That(sentype, [Is].EqualTo(9))
            Assert.That(form.DGV_InputReg.Columns(1).HeaderText, [Is].EqualTo("Weight"))
            Assert.That(form.RTB_Error.Text, [Does].StartWith("9"))
        End Using
    End Sub

    <Test>
    Public Sub FindIDFindsTheStandInsAddress()
        ' Only address 3 answers; the button reading Start again shows that the search ended
        ' before the click returned.
        Using line As New SensorLine(84, "3 input 300 1" & vbLf)
            line.OpenInProgram()
            Raise(form.B_FindID, "OnClick")
            Assert.That(form.TB_IDfound.Text, [Is].EqualTo("3"))
            Assert.That(form.TB_FindID.Text, [Is].EqualTo("2"))
            Assert.That(form.B_FindID.Text, [Is].EqualTo("Start"))
        End Using
    End Sub

    <Test>
    Public Sub SensorTypeAndCountSetTypeCommDefaultsAndSensorList()
        form.CB_SenType.SelectedIndex = 6
        ' List index 6 selects type 2 and index 1 selects type 5, so positions in CB_SenType are
        ' not type numbers. Each choice also sets the delays, the vendor ID text and whether
        ' CB_SenNum is enabled.
        Assert.That({sentype, delayLoop, delayT2R}, [Is].EqualTo({2, 300, 150}))
        Assert.That(form.txtVendorID.Text, [Is].EqualTo("4B4"))
        Assert.That(form.CB_SenNum.Enabled, [Is].False)
        form.CB_SenType.SelectedIndex = 1
        Assert.That({sentype, delayLoop, delayT2R}, [Is].EqualTo({5, 600, 200}))
        Assert.That(form.txtVendorID.Text, [Is].EqualTo("1FC9"))
        form.CB_SenNum.SelectedIndex = 2
        Assert.That(form.DGV_SenNumbers.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value), [Is].EqualTo({"Sensor 1", "Sensor 2", "Sensor 3"}))
        Assert.That(form.CB_P_SenNumInput.Items.Count, [Is].EqualTo(3))
        ' sennumid(0) holds the sensor count, and entries 1 to 3 hold the addresses 1, 2 and 3.
        Assert.That(sennumid.Take(4), [Is].EqualTo({3, 1, 2, 3}))
        ' A cleared cell holds DBNull, which savesennumid must store as an empty description.
        form.DGV_SenNumbers.Rows(1).Cells(1).Value = DBNull.Value     ' a description cleared
        form.savesennumid()
        Assert.That(sendecription(1), [Is].Empty)
    End Sub

    ''' <summary>
    ''' Reads the relay's register 423 as the program reads a register.
    ''' </summary>
    Private Function Relay() As Integer
        form.DelayMilSec(300)
        ' The request names address 11, function 3 (read holding registers), register 423 and one
        ' register. The reply's first register sits in modre(3) and modre(4), as in GridTests'
        ' Poll.
        form.SendMod(11, 3, 423, 1)
        form.DelayMilSec(300)
        form.GetModData()
        Return byte2integer(modre(3), modre(4))
    End Function

    <Test>
    Public Sub PowerCycleSwitchesTheRelayAndShowsTheStartUpTime()
        Using line As New SensorLine(85, "1 input 0 5" & vbLf & "11 holding 423 0" & vbLf)
            line.OpenInProgram()
            form.CB_SenType.SelectedIndex = 5
            ChooseSensors(1)
            form.NumRows()
            form.TB_PG7_ID.Text = "11"
            ' Clearing the start time means a value above 0 at the end must have been written
            ' during this cycle.
            form.TB_Starttime.Text = ""
            form.CBX_OnlyOne.Checked = True
            form.CBX_PowerUp.Checked = True
            OnOff = 0
            OFFdelay = 0
            PowerON = 0
            sencount = -1
            sennum = 1
            delay = 0
            ' The first tick sets OnOff to 10 and writes 8 to the relay's register 423, as
            ' lstResults shows.
            Raise(form.Timer2, "OnTick")
            Assert.That(OnOff, [Is].EqualTo(10))
            Assert.That(form.lstResults.Items, [Has].Member("Write 11:423 = 8 'Reset value'"))
            ' Power comes back later, the last echo unread: polling resumes, the first poll reads
            ' the sensor, and once it has answered the relay is switched on.
            form.DelayMilSecNc(300)
            ' Zeroing the reading makes the later 5 proof of a poll after power returns.
            InputRegValues(1, 0) = 0
            Dim bad = commbad
            form.Timer5.Enabled = True
            Raise(form.Timer2, "OnTick")
            form.CBX_PowerUp.Checked = False
            Assert.That(form.CBX_SensorRead.Checked, [Is].True)
            form.DelayMilSecNc(3000)
            Assert.That(OnOff, [Is].EqualTo(0))
            Assert.That(InputRegValues(1, 0), [Is].EqualTo(5))
            ' The unread echo left from the relay write must not count as a bad reply.
            Assert.That(commbad, [Is].EqualTo(bad))
            Assert.That(Relay(), [Is].EqualTo(6))
            Assert.That(Val(form.TB_Starttime.Text), [Is].GreaterThan(0))
        End Using
    End Sub

    <Test>
    Public Sub ProbeRunnerRecordsAChangeOfReadingAndShowsItsTime()
        Using line As New SensorLine(86, "1 input 0 500" & vbLf)
            line.OpenInProgram()
            form.CB_SenType.SelectedIndex = 5
            sennum = 1
            ' The reading drops while the probe runs; the run ends when it has settled below 100.
            Dim change = Task.Run(Sub()
                                      Thread.Sleep(1500)
                                      File.WriteAllText(line.RegisterFile, "1 input 0 50" & vbLf)
                                  End Sub)
            form.CBX_ProbeRunner.Checked = True
            change.Wait()
            Assert.That(form.CBX_ProbeRunner.Checked, [Is].False)
            ' The first sample is the 500 read before the change, and every later one up to
            ' prunnercount is 50, with at least 10 samples taken.
            Assert.That(prunner(0), [Is].EqualTo(500))
            Assert.That(prunner.Skip(1).Take(prunnercount - 1), [Is].All.EqualTo(50))
            Assert.That(prunnercount, [Is].GreaterThanOrEqualTo(10))
            ' pseconds is in milliseconds and Int drops the fraction, so 2750 ms shows "2".
            Assert.That(form.TB_PTime.Text, [Is].EqualTo(CStr(Int(pseconds / 1000))))
            Assert.That(form.PB_Probrunner.Image, [Is].Not.Null)
            Assert.That(form.Timer2.Enabled, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub GraphDistAddsOnePointPerSensorPerCall()
        form.CB_SenType.SelectedIndex = 5
        ChooseSensors(2)
        form.NumRows()
        log_line_count = 0
        ' Each call adds one point to every sensor's series and 1 to log_line_count, so two calls
        ' on two sensors give two series of two points each and a count of 2.
        form.graphDist(0)
        form.graphDist(0)
        Assert.That(form.CH_LineMain.Series.Cast(Of Object).Count(), [Is].EqualTo(2))
        Assert.That(form.CH_LineMain.Series("Sensor 2").Points.Count, [Is].EqualTo(2))
        Assert.That(log_line_count, [Is].EqualTo(2))
    End Sub

    ''' <summary>
    ''' With 100 at 4 mA and 500 at 20 mA, a reading of 300 gives 4 + 16 × 200 / 400 = 12. The
    ''' reversed span, 500 to 100, puts 200 at 4 + 16 × 300 / 400 = 16. Readings past an end give
    ''' that end's current, and equal ends give 0.00.
    ''' </summary>
    <TestCase(300, 0, 100, 500, "12.00")>
    <TestCase(50, 0, 100, 500, "4.00")>
    <TestCase(600, 1, 100, 500, "20.00")>
    <TestCase(200, 0, 500, 100, "16.00")>
    <TestCase(50, 1, 500, 100, "20.00")>
    <TestCase(200, 0, 100, 100, "0.00")>
    Public Sub MilliScalesDistanceToFourToTwentyMilliamps(distm As Double, app As Double, ma4 As Double, ma20 As Double, expected As String)
        Assert.That(form.milli(distm, app, ma4, ma20), [Is].EqualTo(expected))
    End Sub

    <Test>
    Public Sub Reg2cntlShowsMillimetresInTheChosenUnitAndModre4stringTheRegistersInHex()
        form.CB_SenType.SelectedIndex = 5
        For Each unit In {1, 2, 3}
            form.DGV_Hold.Rows(1).Cells(3).Value = unit
            ' Row 1's unit cell picks feet, inches or millimetres: 1000 mm is 3.28 ft, 1000 / 25.4
            ' = 39.37 rounds to 39.4 in, and 1000 mm stays 1000.
            Assert.That(form.reg2cntl(1, "1000"), [Is].EqualTo({"3.28", "39.4", "1000"}(unit - 1)))
        Next
        ' The call with 2 and non-numeric text returns the text unchanged.
        Assert.That(form.reg2cntl(2, "abc"), [Is].EqualTo("abc"))
        InputRegValues(1, 5) = &H1234
        InputRegValues(1, 6) = &HAB
        HoldRegValues(1, 5) = 1
        HoldRegValues(1, 6) = &HFFFF
        ' Each register becomes four zero-padded hex digits, in register order, so &HAB gives
        ' 00AB; the first argument picks input (0) or holding (1) values.
        Assert.That(form.modre4string(0, 5, 1), [Is].EqualTo("123400AB"))
        Assert.That(form.modre4string(1, 5, 1), [Is].EqualTo("0001FFFF"))
    End Sub

    <Test>
    Public Sub Timer2ReadsTheHoldingRegistersBackAfterASendAll()
        Using line As New SensorLine(87, "1 holding 5 321" & vbLf & "1 holding 104 9" & vbLf)
            line.OpenInProgram()
            form.CB_SenType.SelectedIndex = 5
            sennum = 1
            sennumid(1) = 1
            ' These flags mark a send-all whose read-back is due, and the tick clears recAsend
            ' once the holding registers are read back and shown.
            savedone = 1
            savetime = 0
            recAsend = 1
            form.TB_PG7_ID.Text = ""       ' no relay address, as power cycling is off
            Raise(form.Timer2, "OnTick")
            Assert.That(recAsend, [Is].EqualTo(0))
            Assert.That({HoldRegValues(1, 5), HoldRegValues(1, 104)}, [Is].EqualTo({321, 9}))
            Assert.That(form.DGV_Hold.Rows(5).Cells(3).Value, [Is].EqualTo(321))
        End Using
    End Sub

    <Test>
    Public Sub LognowAppendsTheReadingsToTheLogFile()
        ChooseSensors(2)
        form.NumRows()
        form.DGV_InputReg.Rows(1).Cells(1).Value = 77
        form.TB_FileDataPath.Text = Path.GetTempPath()
        form.TB_FileName.Text = "rs485-log-test"
        form.TB_LogCount.Text = ""
        Dim logFile = Path.Combine(Path.GetTempPath(), "rs485-log-test.csv")
        ' File.Delete ignores a missing file; deleting first makes the line count cover only these
        ' two calls.
        File.Delete(logFile)
        form.lognow()
        ' Each call appends one line carrying every sensor's reading, so 77 follows Sensor 2 in
        ' the first line.
        form.lognow()
        Dim lines = File.ReadAllLines(logFile)
        File.Delete(logFile)
        Assert.That(lines.Length, [Is].EqualTo(2))
        Assert.That(lines(0), [Does].Contain(",Sensor 1,").And.Contain(",Sensor 2,77,"))
        Assert.That(form.TB_LogCount.Text, [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub ChartcolumnDrawsTheTickedSensors()
        form.CB_SenType.SelectedIndex = 5
        ChooseSensors(2)
        form.NumRows()
        ' Unticking sensor 1's bar row leaves only sensor 2 drawn.
        form.DGV_BarGraph.Rows(0).Cells(1).Value = False
        form.chartcolumn()
        Assert.That(form.CT_Bar.Series("Series1").Points.Count, [Is].EqualTo(1))
    End Sub
End Class
