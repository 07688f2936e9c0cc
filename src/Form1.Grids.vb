''' <summary>
''' The sensor grids: their layout per sensor type, and the conversions DataRead (Form1.DataRead.vb)
''' shows the readings with. Registers are read from InputRegValues and HoldRegValues.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' Lays the grids out for sentype. Read1 to Read8 of DGV_InputReg get the header codes
    ''' (InputRegHeader 1 to 8) that DataRead's branch for the type handles; -1 hides a column.
    ''' A poll reads registers 0 to sensorinfo(1), always up to the trip registers 10 and 11, and
    ''' DGV_Input and DGV_Read_Big list registers 0 to sensorinfo(4). DGV_Hold lists holding
    ''' registers 0 to 104 (a parameter set's hd1 to hd104 are registers 1 to 104), the Range from
    ''' Holdinfo columns 0 and 1; with CBX_ModeDisable checked the rows Holdinfo column 11 marks
    ''' sensitive are read-only. The rows of DGV_InputReg, one per sensor, are left as they are.
    ''' </summary>
    Public Sub SetupDGV()
        Dim k As Integer
        Dim hdr() As Integer = {}
        Dim title() As String = {}

        sensorinfo(0) = 0
        sensorinfo(1) = 11
        Select Case sentype
            Case 0
                hdr = {0, 1, 2, 3, -2, -11}
                title = {"Register 0", "Register 1", "Register 2", "Register 3", "Volume", "Volume"}
            Case 1, 12
                hdr = {0, 1, 2, 3, -2, -11, -12}
                title = {"Register 0", "Register 1", "Register 2", "Register 3", "Volume", "LBS", "Units"}
            Case 2, 6
                hdr = {4, 5, -2, -11, -18, -19, -20, -21}
                title = {"Register 4", "Register 5", "Volume", "Volume", "Inboiler Rate", "Outboiler Rate", "Boiler", "Boiler"}
            Case 3
                hdr = {1, 2, 4, -4}
                title = {"Register 1", "Setpoint", "Register 4", "Register 3"}
            Case 5
                hdr = {0, 1, 2, 4, 5, -11}
                title = {"Register 0", "Register 1", "Register 2", "Register 4", "Register 5", "Volume"}
            Case 7, 8
                hdr = {-16, -12, -23, -24}
                title = {"PSI", "Units", "PSI", "PSI"}
                sensorinfo(1) = 24
            Case 9
                hdr = {1, 3, 4, 7, -2}
                title = {"Weight", "Register 3", "Weight rate", "Register 7", "Volume"}
            Case 10
                hdr = {1, 3, 4, 7, -2}
                title = {"Weight", "Register 3", "PSI", "Register 7", "Volume"}
                sensorinfo(1) = 17          ' PSI2Units reads registers 16 and 17
        End Select
        sensorinfo(4) = sensorinfo(1)

        For k = 1 To 8
            InputRegHeader(k) = If(k > hdr.Length, -1, hdr(k - 1))
            DGV_InputReg.Columns(k).HeaderText = If(k > title.Length, "Read" & k, title(k - 1))
            DGV_InputReg.Columns(k).Visible = k <= hdr.Length
        Next

        For Each grid As DataGridView In {DGV_Input, DGV_Read_Big}
            grid.RowCount = sensorinfo(4) + 1
            For k = 0 To sensorinfo(4)
                grid.Rows(k).Cells(0).Value = k
                grid.Rows(k).Cells(1).Value = "Register " & k
            Next
        Next

        DGV_Hold.RowCount = 105
        For k = 0 To 104
            DGV_Hold.Rows(k).Cells(0).Value = k
            DGV_Hold.Rows(k).Cells(1).Value = "Register " & k
            DGV_Hold.Rows(k).Cells(2).Value = Holdinfo(k, 0) & " - " & Holdinfo(k, 1)
            DGV_Hold.Rows(k).ReadOnly = CBX_ModeDisable.Checked And Holdinfo(k, 11) = 1
        Next
    End Sub

    ''' <summary>
    ''' Register reg of sensor sn as last read: an input register for RT 0, else a holding one.
    ''' </summary>
    Public Function Int2Type(ByVal RT As Integer, ByVal reg As Integer, ByVal sn As Integer) As Integer
        If RT = 0 Then Return InputRegValues(sn, reg)
        Return HoldRegValues(sn, reg)
    End Function

    ''' <summary>
    ''' The volume VolumeC gives for a level (mode 0), or in mode 1 for the 32-bit value of holding
    ''' registers 6 (value2, the high word) and 7 (value). Sensor sn's holding registers give the
    ''' rest: 2 the shape (VolumeC's Outtype), 1 the length unit, 3 the volume unit, 8 the decimal
    ''' places and 10 to 14 the dimensions f2 to f6. VolumeC sets displayunits for a volume or weight.
    ''' </summary>
    Public Function Convert2Volume(ByVal value As Integer, ByVal value2 As Integer, ByVal sn As Integer, ByVal mode As Integer) As Single
        Dim level As Single = value
        Dim volume As Single
        If mode = 1 Then level = value2 * 65536.0! + value
        f2 = HoldRegValues(sn, 10)
        f3 = HoldRegValues(sn, 11)
        f4 = HoldRegValues(sn, 12)
        f5 = HoldRegValues(sn, 13)
        f6 = HoldRegValues(sn, 14)
        VolumeC(level, volume, HoldRegValues(sn, 8), HoldRegValues(sn, 1), HoldRegValues(sn, 3), HoldRegValues(sn, 2))
        Return volume
    End Function

    ''' <summary>
    ''' value with the decimal places of sensor sn's holding register 8.
    ''' </summary>
    Public Function convertdecimal(ByVal value As Integer, ByVal sn As Integer) As String
        Return decimalplace(value, HoldRegValues(sn, 8))
    End Function

    ''' <summary>
    ''' value with its decimal point moved left by places (1 to 3), so 1234 with 2 gives "12.34";
    ''' any other places shows the whole number.
    ''' </summary>
    Public Function decimalplace(ByVal value As Integer, ByVal places As Integer) As String
        If places < 1 Or places > 3 Then Return Format(value, "#0")
        Return Format(value / 10 ^ places, "#0." & New String("0"c, places))
    End Function

    ''' <summary>
    ''' The pressure in input register 16 (two's complement) with the decimal places of register
    ''' 17 and the name of the unit register 2 holds (psiunits), e.g. "-0.10 BAR".
    ''' </summary>
    Public Function PSI2Units(ByVal sn As Integer) As String
        Dim psi As Integer = InputRegValues(sn, 16)
        If psi > 32767 Then psi -= 65536
        Return decimalplace(psi, InputRegValues(sn, 17)) & " " & psiunits(InputRegValues(sn, 2))
    End Function

    ''' <summary>
    ''' A reading in hundredths of a mA on a 4-20 mA span of 0 to alarm, in the unit psiunits(modeP)
    ''' names: 1200 (12.00 mA) with alarm 100 and modeP 0 gives "50.00 PSI".
    ''' </summary>
    Public Function milli2unit(ByVal modeP As Integer, ByVal alarm As Integer, ByVal value As Integer) As String
        Return Format((value / 100 - 4) / 16 * alarm, "#0.00") & " " & psiunits(modeP)
    End Function

    ''' <summary>
    ''' The name of a length unit code (holding register 1): 1 feet, 2 inch, 3 mm; else "".
    ''' </summary>
    Public Function unitt(ByVal code As Integer) As String
        Select Case code
            Case 1
                Return "feet"
            Case 2
                Return "inch"
            Case 3
                Return "mm"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The name of a volume unit code (holding register 3), as VolumeUnits names it; else "".
    ''' </summary>
    Public Function volumet(ByVal code As Integer) As String
        Select Case code
            Case 1
                Return "feet^3"
            Case 2
                Return "M. feet^3"
            Case 3
                Return "Gallons"
            Case 4
                Return "Meters^3"
            Case 5
                Return "Liters"
            Case 6
                Return "inches^3"
            Case 7
                Return "Barrels"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The text of a volume in cubic feet: 1.0 with units 0 or 1 gives "1.000 feet^3". Units 2 to 7
    ''' convert it through VolumeUnits, which also sets displayunits.
    ''' </summary>
    Public Function cft2vol(ByVal volume As Single, ByVal units As Integer) As String
        If units > 1 Then
            volume = CSng(volume / 3.5314666721E-08)        ' cubic millimetres, as VolumeUnits takes
            VolumeUnits(volume, units)
        Else
            units = 1
        End If
        Return Format(volume, "#0.000") & " " & volumet(units)
    End Function

End Class
