''' <summary>
''' The sensor grids: a poll's reply decoded by DataRead into sensor 1's row of DGV_InputReg, the
''' layout SetupDGV gives each type, and the volume and elimination rules of Module2 and Module1.
''' </summary>
<TestFixture>
Public Class GridTests

    Private f As Form1

    <SetUp>
    Public Sub Reset()
        f = Form1.DefInstance
        ' The register arrays and flags are shared module state, so an earlier test's values would
        ' otherwise leak into decoded rows.
        Array.Clear(InputRegValues, 0, InputRegValues.Length)
        Array.Clear(HoldRegValues, 0, HoldRegValues.Length)
        Array.Clear(Holdinfo, 0, Holdinfo.Length)
        TestMode = ""
        triptest = 0
        sennum = 1
        sennumInput = 1
        f.RTB_Error.Text = ""
        ' Poll returns Rows(0), so one row must exist before any layout is applied.
        If f.DGV_InputReg.RowCount = 0 Then f.DGV_InputReg.Rows.Add()
    End Sub

    ' The window the start test opens must become the default instance in its turn.
    <OneTimeTearDown>
    Public Sub CloseForm()
        Form1.DefInstance.Dispose()
    End Sub

    ''' <summary>
    ''' Sets up the grids for type, then lets DataRead decode a reply holding value at register
    ''' reg for each (reg, value) pair, the other registers 0; returns sensor 1's row.
    ''' </summary>
    Private Function Poll(type As Integer, ParamArray regValue() As Integer) As DataGridViewRow
        sentype = type
        f.SetupDGV()
        ' Registers not named in regValue then read 0, with nothing left from the previous call.
        Array.Clear(modre, 0, modre.Length)
        ' regValue holds (register, value) pairs, and each value is split big-endian after the
        ' three header bytes. For example, register 1 = 500 puts 1 at modre(5) and 244 at
        ' modre(6). Values outside 0 to 65535 make CByte throw.
        For i = 0 To regValue.Length - 1 Step 2
            modre(3 + 2 * regValue(i)) = CByte(regValue(i + 1) \ 256)
            modre(4 + 2 * regValue(i)) = CByte(regValue(i + 1) Mod 256)
        Next
        f.DataRead(1)
        Return f.DGV_InputReg.Rows(0)
    End Function

    <Test>
    Public Sub LevelTypeShowsRegistersAndVolume()
        HoldRegValues(1, 2) = 6            ' spherical tank
        HoldRegValues(1, 3) = 5            ' litres
        HoldRegValues(1, 10) = 1000        ' diameter
        Dim row = Poll(0, 0, 11, 1, 500, 2, 22, 3, 33)
        Assert.That({row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value, row.Cells(4).Value}, [Is].EqualTo({"11", "500", "22", "33"}))
        ' Half of a 1000 mm sphere: pi / 12 cubic metres
        Assert.That(row.Cells(5).Value, [Is].EqualTo(261.799).Within(0.001))
        Assert.That(displayunits, [Is].EqualTo("Liters"))
    End Sub

    <Test>
    Public Sub PressureTypeShowsSignedPsiWithDecimalsAndUnit()
        ' Register 16's 65526, read as signed 16 bits, is 65526 − 65536 = −10, and register 17's 2
        ' decimals make it −0.10; register 2 = 1 is what the test expects to select BAR.
        Dim row = Poll(7, 16, 65526, 17, 2, 2, 1)
        Assert.That(row.Cells(1).Value, [Is].EqualTo((-0.1).ToString("0.00")))
        Assert.That(row.Cells(2).Value, [Is].EqualTo("BAR"))
        Assert.That(displayunits, [Is].EqualTo("BAR"))
    End Sub

    <Test>
    Public Sub Mode11ShowsConvertedValueInBrackets()
        HoldRegValues(1, 2) = 11
        HoldRegValues(1, 4) = 100          ' span at 20 mA; holding register 1 (0) names PSI
        ' The expected 50 fits 1200 read as 12.00 mA on a 4 to 20 mA span of 0 to 100: (12 − 4) /
        ' 16 × 100 = 50.
        Dim row = Poll(5, 0, 1200)
        Assert.That(row.Cells(1).Value, [Is].EqualTo("1200  (" & 50.ToString("0.00") & " PSI)"))
    End Sub

    <Test>
    Public Sub Type3ShowsSetpointsWithTheirUnitAndRegister3WithItsDecimals()
        HoldRegValues(1, 1) = 3            ' mm
        HoldRegValues(1, 4) = 2            ' decimal places of the register 3 column
        HoldRegValues(1, 8) = 1            ' decimal places of the setpoints
        ' Registers 2 (1234) and 4 (89) take one decimal and mm, giving 123.4 mm and 8.9 mm;
        ' register 3 (4567) takes two decimals and comes last.
        Dim row = Poll(3, 1, 11, 2, 1234, 3, 4567, 4, 89)
        Assert.That({row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value, row.Cells(4).Value},
                    [Is].EqualTo({"11", 123.4.ToString("0.0") & " mm", 8.9.ToString("0.0") & " mm", 45.67.ToString("0.00")}))
    End Sub

    <Test>
    Public Sub EngineeringModeLogsEachTripChangeOnce()
        TestMode = "Eng"
        ' Register 10 carries trip 1, and each state is polled twice, so logging on every poll
        ' would write each marker twice.
        Poll(0, 10, 5)
        Poll(0, 10, 5)
        Poll(0, 10, 0)
        Poll(0, 10, 0)
        Dim log = f.RTB_Error.Text
        ' Dividing the length lost, once a marker is removed, by that marker's length (10 or 11
        ' characters) counts its occurrences; neither marker contains the other.
        Assert.That((log.Length - log.Replace("Trip1 ON: ", "").Length) \ 10, [Is].EqualTo(1))
        Assert.That((log.Length - log.Replace("Trip1 OFF: ", "").Length) \ 11, [Is].EqualTo(1))
    End Sub

    ''' <summary>
    ''' codes is InputRegHeader from index 1, and titles are the visible Read headers in order; in
    ''' every case each -1 code has no column.
    ''' </summary>
    <TestCase(3, "1 2 4 -4 -1 -1 -1 -1", "Register 1|Setpoint|Register 4|Register 3", 11)>
    <TestCase(6, "4 5 -2 -11 -18 -19 -20 -21", "Register 4|Register 5|Volume|Volume|Inboiler Rate|Outboiler Rate|Boiler|Boiler", 11)>
    <TestCase(9, "1 3 4 7 -2 -1 -1 -1", "Weight|Register 3|Weight rate|Register 7|Volume", 11)>
    <TestCase(10, "1 3 4 7 -2 -1 -1 -1", "Weight|Register 3|PSI|Register 7|Volume", 17)>
    Public Sub SetupDGVLaysOutColumnsAndRegistersPerType(type As Integer, codes As String, titles As String, lastReg As Integer)
        ' Type 7 lays out more first, so the assertions show that SetupDGV drops what the smaller
        ' type doesn't use instead of only adding.
        sentype = 7                        ' a type with more registers first
        f.SetupDGV()
        sentype = type
        f.SetupDGV()
        Assert.That(String.Join(" ", InputRegHeader.Skip(1)), [Is].EqualTo(codes))
        Dim shown = f.DGV_InputReg.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.Name.StartsWith("Read"))
        Assert.That(String.Join("|", shown.Select(Function(c) c.HeaderText)), [Is].EqualTo(titles))
        ' The two register grids get one row per register from 0 to lastReg, so type 10 has 18
        ' rows.
        Assert.That({sensorinfo(0), sensorinfo(1), f.DGV_Input.RowCount, f.DGV_Read_Big.RowCount}, [Is].EqualTo({0, lastReg, lastReg + 1, lastReg + 1}))
    End Sub

    <Test>
    Public Sub ModeDisableMakesSensitiveHoldRowsReadOnly()
        Holdinfo(5, 11) = 1
        f.CBX_ModeDisable.Checked = True
        f.SetupDGV()
        Assert.That({f.DGV_Hold.RowCount, f.DGV_Hold.Rows(5).ReadOnly, f.DGV_Hold.Rows(6).ReadOnly}, [Is].EqualTo({105, True, False}))
        f.CBX_ModeDisable.Checked = False
        ' A second SetupDGV with the box unticked must clear ReadOnly again, while the row count
        ' stays 105.
        f.SetupDGV()
        Assert.That({f.DGV_Hold.RowCount, f.DGV_Hold.Rows(5).ReadOnly}, [Is].EqualTo({105, False}))
    End Sub

    ' dims are f2 to f6; a Nothing name means displayunits is left as it was.
    <TestCase(0, 1000, 0, 1, 0, "", 3.2808399, Nothing)>
    <TestCase(1, 12345, 2, 0, 0, "", 123.45, Nothing)>
    <TestCase(1, -5, 0, 0, 0, "", 0, Nothing)>
    <TestCase(7, 500, 0, 0, 0, "2000", 1000, "Pounds")>
    <TestCase(2, 1000, 0, 0, 4, "2000 600", 2.5132741, "Meters^3")>
    <TestCase(3, 500, 0, 0, 5, "2000 0 1000", 130.89969, "Liters")>
    <TestCase(4, 1000, 0, 0, 4, "1000 1000 1000 1000 500", 1, "Meters^3")>
    <TestCase(5, 500, 0, 0, 5, "2000 1000 0", 785.39816, "Liters")>
    <TestCase(6, 500, 0, 0, 5, "1000", 261.79939, "Liters")>
    <TestCase(9, 1000, 0, 0, 5, "1000 2000 1000", 892.69908, "Liters")>
    <TestCase(10, 500, 0, 0, 5, "1000 1000 2000", 892.69908, "Liters")>
    <TestCase(11, 2000, 0, 3, 0, "1 2 3 4", 26, Nothing)>
    <TestCase(8, 500, 0, 0, 5, "1000", 0, "Liters")>
    <TestCase(12, 500, 0, 0, 5, "1000", 0, Nothing)>
    Public Sub VolumeCGivesLevelWeightShapeAndPolynomial(outtype As Integer, level As Single, dp As Integer, lengthUnit As Integer, volUnit As Integer, dims As String, expected As Double, name As String)
        ' The appended zeros give d at least five entries, so "1000" sets f2 = 1000 and f3 to f6 =
        ' 0.
        Dim d = (dims & " 0 0 0 0 0").Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) CSng(s)).ToArray()
        Module2.f2 = d(0) : Module2.f3 = d(1) : Module2.f4 = d(2) : Module2.f5 = d(3) : Module2.f6 = d(4)
        displayunits = Nothing
        Dim volume As Single
        ' The result comes back through the ByRef volume. For example, outtype 0 with lengthUnit 1
        ' turns 1000 mm into 1000 / 304.8 = 3.2808399 ft, and a level of −5 gives 0. The tolerance
        ' is 0.001 percent of expected, so an expected 0 must be met exactly.
        VolumeC(level, volume, dp, lengthUnit, volUnit, outtype)
        Assert.That(volume, [Is].EqualTo(expected).Within(0.001).Percent)
        Assert.That(displayunits, [Is].EqualTo(name))
    End Sub

    <Test>
    Public Sub SwapRowZeroSwapsLargestPivotUpAndEliminatesBelow()
        ' Column 0's largest magnitude is 4, in row 2, so rows 0 and 2 of xx and yy swap first.
        xx = New Double(,) {{1, 1, 1, 1}, {2, 1, 0, 0}, {4, 2, 2, 2}, {-1, 0, 3, 1}}
        yy = {1, 2, 3, 4}
        aa = New Double(3) {}
        SwapRow_Zero(0, 0)
        ' Row 1 becomes {2,1,0,0} − 0.5·{4,2,2,2} = {0,0,−1,−1}, and the old row 0 becomes
        ' {1,1,1,1} − 0.25·{4,2,2,2} = {0,0.5,0.5,0.5}.
        Assert.That(xx, [Is].EqualTo(New Double(,) {{4, 2, 2, 2}, {0, 0, -1, -1}, {0, 0.5, 0.5, 0.5}, {0, 0.5, 3.5, 1.5}}))
        ' yy follows the same factors: 2 − 0.5·3 = 0.5, 1 − 0.25·3 = 0.25 and 4 + 0.25·3 = 4.75.
        Assert.That(yy, [Is].EqualTo({3, 0.5, 0.25, 4.75}))
    End Sub
End Class
