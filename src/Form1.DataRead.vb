' Unpacks one sensor's register reply into InputRegValues and shows it in grid rows and text
' controls, with a separate formatting branch for each sentype. DataRead(sn) first decodes the
' reply buffer modre into InputRegValues(sn, ...). Each sentype branch then walks the eight
' columns of DGV_InputReg row sn - 1, using InputRegHeader to pick the register for each column
' and how it is scaled, signed or labelled. Headers of zero or more are register indexes passed to
' Int2Type, while negative headers are codes for derived columns such as volumes, rates and unit
' labels. HoldRegValues(sn, ...) must already be loaded, because it selects modes, decimal places
' and unit labels.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called once per reply for sensor sn, which counts from 1 because its grid row is sn - 1;
    ''' modre must hold the reply bytes and sentype must name the sensor family. Only a branch whose
    ''' sentype matches writes to DGV_InputReg, and a column whose header matches no case in that
    ''' branch keeps its previous cell value.
    ''' </summary>
    Sub DataRead(sn As Integer)
        Dim reg As Integer
        Dim setpnt As Single
        ' regnum starts at 3, so the first register is built from modre(3) and modre(4), and each
        ' later register takes the next two bytes.
        Dim regnum As Integer = 3

        Dim lng As Integer = 6
        Dim orglng As Integer
        Dim data1, data2 As String
        Dim temp As Integer
        Dim reg1 As Integer
        Dim modeP As Integer
        Dim alarm, mode As Integer

        ' When sentype is 6 and mnuversion is 0, exactly nine registers (0 to 8) are unpacked;
        ' otherwise sensorinfo(1) gives the last register index. Example: register 0 uses bytes 3
        ' and 4 and register 8 uses bytes 19 and 20, so the fixed case needs at least 21 bytes in
        ' modre.
        If sentype = 6 And mnuversion(sennum) = 0 Then
            For reg = 0 To 8
                InputRegValues(sn, reg) = byte2integer(modre(regnum), modre(regnum + 1))
                regnum += 2
            Next
        Else
            For reg = 0 To sensorinfo(1)
                InputRegValues(sn, reg) = byte2integer(modre(regnum), modre(regnum + 1))
                regnum += 2
            Next
        End If

        ' mode, modeP and alarm are snapshots of holding registers 2, 1 and 4; only the sentype 5
        ' branch uses them, to decide on and compute the milli2unit suffix.
        mode = HoldRegValues(sn, 2)
        modeP = HoldRegValues(sn, 1)
        alarm = HoldRegValues(sn, 4)

        'LC1 Scroll Cale Menu
        If sentype = 10 Then
            For reg = 1 To 8
                ' data1 is cleared at the start of each column, so a suffix never carries from one
                ' column into the next in this branch.
                data1 = ""
                ' A header of 0 or more is itself the register index handed to Int2Type; headers
                ' below -1 are codes handled after this block.
                If InputRegHeader(reg) > -1 Then

                    If InputRegHeader(reg) = 1 Then                           'Inputweight
                        temp = Int2Type(0, InputRegHeader(reg), sn)
                        ' Values above 32768 are made negative by subtracting 32768 and flipping
                        ' the sign, so 32778 becomes -10; this differs from the 65536 step used in
                        ' the sentype 7/8 branch.
                        If temp > 32768 Then temp = (temp - 32768) * -1
                        ' Holding register 8 gives the number of decimal places: 12345 with a
                        ' value of 2 displays as 123.45, and any value other than 1, 2 or 3 shows
                        ' the raw integer.
                        If HoldRegValues(sn, 8) = 3 Then
                            data2 = Convert.ToString(temp * 0.001)
                        ElseIf HoldRegValues(sn, 8) = 2 Then
                            data2 = Convert.ToString(temp * 0.01)
                        ElseIf HoldRegValues(sn, 8) = 1 Then
                            data2 = Convert.ToString(temp * 0.1)
                        Else
                            data2 = Convert.ToString(temp)
                        End If
                        DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data2 & data1
                    Else
                        If InputRegHeader(reg) = 3 Then
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                        Else
                            If InputRegHeader(reg) = 4 Then
                                orglng = Math.Abs(InputRegHeader(1))
                                ' Header 4 is not read from a register here; PSI2Units(sn)
                                ' supplies the whole cell text.
                                DGV_InputReg.Rows(sn - 1).Cells(reg).Value = PSI2Units(sn)
                            Else
                                If InputRegHeader(reg) = 7 Then
                                    temp = Int2Type(0, InputRegHeader(reg), sn)
                                    ' Header 7 is shown in tenths with one decimal, so 253
                                    ' displays as 25.3.
                                    data1 = Format(temp * 0.1, "#0.0")
                                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                                Else
                                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                                End If
                            End If
                        End If
                    End If
                End If

                ' Headers -2 through -9 map to register |header| - 1, so -3 shows register 2
                ' passed through Convert2Volume; -1 and -10 fail both header tests and leave the
                ' cell untouched.
                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg

                End If
            Next
        End If

        'Loadcell 1 register scan
        If sentype = 9 Then
            For reg = 1 To 8
                data1 = ""
                If InputRegHeader(reg) > -1 Then
                    If InputRegHeader(reg) = 1 Then                           'Weight
                        DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                    Else
                        If InputRegHeader(reg) = 3 Then
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                        Else
                            If InputRegHeader(reg) = 4 Then                  'Weight rate
                                orglng = Math.Abs(InputRegHeader(1))
                                ' For this family, header 4 is a computed rate from
                                ' CalculateMA(sn, 0) rather than a register value.
                                DGV_InputReg.Rows(sn - 1).Cells(reg).Value = CalculateMA(sn, 0)
                            Else
                                If InputRegHeader(reg) = 7 Then
                                    temp = Int2Type(0, InputRegHeader(reg), sn)
                                    data1 = Format(temp * 0.1, "#0.0")
                                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                                Else
                                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                                End If
                            End If
                        End If
                    End If

                End If

                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg
                End If
            Next
        End If

        'Loadcell 1&2 register scan
        If sentype = 7 Or sentype = 8 Then
            ' Only non-negative headers come straight from Int2Type; each negative code below
            ' reads a fixed register, so registers 16, 17, 23 and 24 must have been unpacked by
            ' the loop at the top.
            For reg = 1 To 8
                data1 = ""
                If InputRegHeader(reg) > -1 Then
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                End If
                If InputRegHeader(reg) = -16 Then                    'PSI Header
                    temp = InputRegValues(sn, 16)
                    ' Values above 32768 lose 65536, so 65526 becomes -10; register 17 then sets
                    ' the decimal places, and -10 with 1 place shows -1.0.
                    If temp > 32768 Then temp = temp - 65536
                    reg1 = InputRegValues(sn, 17)
                    If reg1 = 1 Then
                        data1 = Format(temp * 0.1, "#0.0")
                    ElseIf reg1 = 2 Then
                        data1 = Format(temp * 0.01, "#0.00")
                    ElseIf reg1 = 3 Then
                        data1 = Format(temp * 0.001, "#0.000")
                    Else
                        data1 = Format(temp, "#0")
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    lng = reg
                End If
                If InputRegHeader(reg) = -12 Then           'LbsUnits Header
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' The units index comes from register 2; anything above 20 is replaced by
                    ' index 0 and reported in RTB_Error before psiunits is indexed.
                    temp = Int2Type(0, 2, sn)
                    If temp > 20 Then
                        temp = 0
                        RTB_Error.Text = "Error: Units outside array!!!"
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Module1.psiunits(temp)
                    ' The label is also kept in the form-level displayunits, so it outlives this
                    ' call.
                    displayunits = Module1.psiunits(temp)
                    lng = reg
                End If
                If InputRegHeader(reg) = -23 Then                    'PSI Header
                    ' Same conversion as the -16 column, applied to register 23, with register 17
                    ' again setting the decimal places.
                    temp = InputRegValues(sn, 23)
                    If temp > 32768 Then temp = temp - 65536
                    reg1 = InputRegValues(sn, 17)
                    If reg1 = 1 Then
                        data1 = Format(temp * 0.1, "#0.0")
                    ElseIf reg1 = 2 Then
                        data1 = Format(temp * 0.01, "#0.00")
                    ElseIf reg1 = 3 Then
                        data1 = Format(temp * 0.001, "#0.000")
                    Else
                        data1 = Format(temp, "#0")
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    lng = reg
                End If
                If InputRegHeader(reg) = -24 Then                    'PSI Header
                    temp = InputRegValues(sn, 24)
                    If temp > 32768 Then temp = temp - 65536
                    reg1 = InputRegValues(sn, 17)
                    If reg1 = 1 Then
                        data1 = Format(temp * 0.1, "#0.0")
                    ElseIf reg1 = 2 Then
                        data1 = Format(temp * 0.01, "#0.00")
                    ElseIf reg1 = 3 Then
                        data1 = Format(temp * 0.001, "#0.000")
                    Else
                        data1 = Format(temp, "#0")
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    lng = reg
                End If

            Next
        End If

        If sentype = 5 Then
            ' Cell 1 turns light blue whenever holding register 2 is non-zero and is reset to
            ' white otherwise, so the tint clears once the mode returns to 0.
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                data1 = ""
                If InputRegHeader(reg) > -1 Then
                    ' In mode 11, columns showing registers 0, 1 or 2 get a milli2unit conversion
                    ' appended in parentheses after the raw value.
                    If mode = 11 And InputRegHeader(reg) < 3 Then
                        data1 = milli2unit(modeP, alarm, Int2Type(0, InputRegHeader(reg), sn))
                        data1 = "  (" & data1 & ")"
                    End If

                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                End If

                ' Runs after the generic write above, so for headers 4 and 5 the raw value is
                ' replaced by the convertdecimal form.
                If InputRegHeader(reg) = 4 Or InputRegHeader(reg) = 5 Then
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn)
                End If

                If InputRegHeader(reg) = -11 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' Header -11 ignores the input registers and converts holding registers 7 and
                    ' 6 with 1 as the last argument.
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume((HoldRegValues(sn, 7)), (HoldRegValues(sn, 6)), sn, 1)
                    lng = reg
                End If
            Next

            ' When CBX_MPR_Top is checked, cells 1 and 4 are overwritten with differences: the
            ' register named by header 1 minus the one named by header 2, and likewise headers 4
            ' minus 5 through convertdecimal. For example, 500 and 120 give 380. The headers are
            ' used directly as indexes here, so headers 1, 2, 4 and 5 must be non-negative.
            If CBX_MPR_Top.Checked = True Then
                temp = Int2Type(0, InputRegHeader(1), sn) - Int2Type(0, InputRegHeader(2), sn)
                DGV_InputReg.Rows(sn - 1).Cells(1).Value = temp

                setpnt = convertdecimal((Int2Type(0, InputRegHeader(4), sn) - Int2Type(0, InputRegHeader(5), sn)), sn)
                DGV_InputReg.Rows(sn - 1).Cells(4).Value = setpnt
            End If
        End If

        If sentype = 6 Or sentype = 2 Then
            If sentype = 6 Then
                ' A register 8 value above 255 sets mnuversion(sn) to 1, otherwise 0; the unpack
                ' step at the top of DataRead checks mnuversion to choose between the fixed nine
                ' registers and the sensorinfo(1) count.
                If InputRegValues(sn, 8) > 255 Then
                    mnuversion(sn) = 1
                Else
                    mnuversion(sn) = 0
                End If
            End If
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If

            For reg = 1 To 8
                If InputRegHeader(reg) > -1 Then
                    ' Columns 3 onward clear data1, while columns 1 and 2 append whatever data1
                    ' holds at that moment.
                    If reg > 2 Then data1 = ""
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1

                End If

                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg
                End If

                ' Runs after the generic write, so headers 4 and 5 end up in convertdecimal form.
                If InputRegHeader(reg) = 4 Or InputRegHeader(reg) = 5 Then
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn)
                End If

                If InputRegHeader(reg) = -11 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume((HoldRegValues(sn, 7)), (HoldRegValues(sn, 6)), sn, 1)
                    lng = reg
                End If
                ' Headers -18 to -21 are rate columns from CalculateMA with selectors 0 to 3; -20
                ' and -21 are filled only when holding register 26 or 27 is positive, and
                ' otherwise the cell keeps its previous text.
                If InputRegHeader(reg) = -18 Then             'INbler Rate
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = CalculateMA(sn, 0)
                End If
                If InputRegHeader(reg) = -19 Then             'OUtBoiler Rate
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = CalculateMA(sn, 1)
                End If
                If InputRegHeader(reg) = -20 Then
                    If HoldRegValues(sn, 27) > 0 Or HoldRegValues(sn, 26) > 0 Then       'Boiler
                        DGV_InputReg.Rows(sn - 1).Cells(reg).Value = CalculateMA(sn, 2)
                    End If
                End If
                If InputRegHeader(reg) = -21 Then
                    If HoldRegValues(sn, 27) > 0 Or HoldRegValues(sn, 26) > 0 Then       'Boiler
                        DGV_InputReg.Rows(sn - 1).Cells(reg).Value = CalculateMA(sn, 3)
                    End If
                End If
            Next
        End If

        If sentype = 0 Then
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                If InputRegHeader(reg) > -1 Then
                    If reg > 2 Then data1 = ""
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn) & data1)
                End If

                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg
                End If

                If InputRegHeader(reg) = -11 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume((HoldRegValues(sn, 7)), (HoldRegValues(sn, 6)), sn, 1)
                    lng = reg
                End If
            Next
        End If

        If sentype = 1 Then
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                If InputRegHeader(reg) > -1 Then
                    If reg > 2 Then data1 = ""
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn) & data1)
                End If


                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg
                End If

                'IF Units LBS Header
                If InputRegHeader(reg) = -11 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' DGV_Input is refreshed only at the end of DataRead and only for sensor
                    ' sennumInput, so these cells hold registers 1 and 2 of that sensor from an
                    ' earlier call, not necessarily from this reply; register 2 sets the decimal
                    ' places.
                    temp = DGV_Input.Rows(1).Cells(2).Value
                    reg1 = DGV_Input.Rows(2).Cells(2).Value
                    If reg1 = 1 Then
                        data1 = Format(temp * 0.1, "#0.0")
                    ElseIf reg1 = 2 Then
                        data1 = Format(temp * 0.01, "#0.00")
                    ElseIf reg1 = 3 Then
                        data1 = Format(temp * 0.001, "#0.000")
                    Else
                        data1 = Format(temp, "#0")
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    lng = reg
                End If

                If InputRegHeader(reg) = -12 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' Writes whatever data1 holds at this point, such as text left by a -11 column
                    ' earlier in the loop, then reformats the cell with "0".
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Format(DGV_InputReg.Rows(sn - 1).Cells(reg).Value, "0")
                    lng = reg
                End If
            Next
        End If

        If sentype = 12 Then
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                If InputRegHeader(reg) > -1 Then
                    If reg > 2 Then data1 = ""
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn) & data1)
                End If


                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Convert2Volume(Int2Type(0, orglng, sn), 0, sn, 0)
                    lng = reg
                End If

                'IF Units LBS Header
                If InputRegHeader(reg) = -11 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' Same handling as the sentype 1 branch: these cells hold registers 1 and 2 of
                    ' sennumInput, written at the end of an earlier call.
                    temp = DGV_Input.Rows(1).Cells(2).Value
                    reg1 = DGV_Input.Rows(2).Cells(2).Value
                    If reg1 = 1 Then
                        data1 = Format(temp * 0.1, "#0.0")
                    ElseIf reg1 = 2 Then
                        data1 = Format(temp * 0.01, "#0.00")
                    ElseIf reg1 = 3 Then
                        data1 = Format(temp * 0.001, "#0.000")
                    Else
                        data1 = Format(temp, "#0")
                    End If
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    lng = reg
                End If

                If InputRegHeader(reg) = -12 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = data1
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = Format(DGV_InputReg.Rows(sn - 1).Cells(reg).Value, "0")
                    lng = reg
                End If
            Next
        End If

        If sentype = 3 Then
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                data1 = ""
                If InputRegHeader(reg) > -1 Then
                    ' Only headers 1, 2 and 4 are written for this family; other non-negative
                    ' headers leave their cells unchanged.
                    If InputRegHeader(reg) = 1 Then
                        If reg > 2 Then data1 = ""
                        DGV_InputReg.Rows(sn - 1).Cells(reg).Value = (Int2Type(0, InputRegHeader(reg), sn)) & data1
                    End If
                    If InputRegHeader(reg) = 2 Then                      'Setpoint
                        ' In modes 7 and 11, the unit suffix is read from the holding-register
                        ' grid at row 41, column 3; for modes below 2, unitt is indexed by holding
                        ' register 1, and for any other mode volumet is indexed by holding
                        ' register 3.
                        If HoldRegValues(sn, 2) = 7 Or HoldRegValues(sn, 2) = 11 Then
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn) & " " & DGV_Hold.Rows(41).Cells(3).Value
                        Else
                            If HoldRegValues(sn, 2) < 2 Then
                                data1 = unitt(HoldRegValues(sn, 1))
                            Else
                                data1 = volumet(HoldRegValues(sn, 3))
                            End If
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn) & " " & data1
                        End If

                    End If
                    If InputRegHeader(reg) = 4 Then
                        If HoldRegValues(sn, 2) = 7 Or HoldRegValues(sn, 2) = 11 Then
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn) & " " & DGV_Hold.Rows(41).Cells(3).Value
                        Else
                            If HoldRegValues(sn, 2) < 2 Then
                                data1 = unitt(HoldRegValues(sn, 1))
                            Else
                                data1 = volumet(HoldRegValues(sn, 3))
                            End If
                            DGV_InputReg.Rows(sn - 1).Cells(reg).Value = convertdecimal((Int2Type(0, InputRegHeader(reg), sn)), sn) & " " & data1
                        End If
                    End If
                End If

                If InputRegHeader(reg) < -1 And InputRegHeader(reg) > -10 Then
                    orglng = Math.Abs(InputRegHeader(reg)) - 1
                    ' Volume codes here go through decimalplace with holding register 4 instead of
                    ' Convert2Volume.
                    DGV_InputReg.Rows(sn - 1).Cells(reg).Value = decimalplace(Int2Type(0, orglng, sn), (HoldRegValues(sn, 4)))
                    lng = reg
                End If
            Next
        End If

        If sentype = 3 Then
            If HoldRegValues(sn, 2) > 0 Then
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.LightBlue
            Else
                DGV_InputReg.Rows(sn - 1).Cells(1).Style.BackColor = Color.White
            End If
            For reg = 1 To 8
                data1 = ""
                If InputRegHeader(reg) > -1 Then
                End If
            Next
        End If

        ' Only the sensor selected as sennumInput copies registers 0 to sensorinfo(4) into
        ' DGV_Input and DGV_Read_Big, one row per register index, so both grids need at least
        ' sensorinfo(4) + 1 rows.
        If sn = sennumInput Then
            For reg = 0 To sensorinfo(4)

                DGV_Input.Rows(reg).Cells(2).Value = Int2Type(0, reg, sn)
                DGV_Read_Big.Rows(reg).Cells(2).Value = Int2Type(0, reg, sn)

            Next

        End If
        ' Runs for every sensor polled, not just the selected one, so the last reply with a
        ' positive register 4 sets the text box. The value is scaled by 0.00000004 in single
        ' precision before cft2vol: 50,000,000 gives 2.0.
        If InputRegValues(sn, 4) > 0 Then
            setpnt = CSng(Int2Type(0, 4, sn)) * 0.00000004
            TB_volume_cal.Text = cft2vol(setpnt, 0)
        End If

        ' In Eng test mode, registers 10 and 11 are edge-detected, so a line is appended only when
        ' a register changes between zero and non-zero relative to triptest or triptest2. These
        ' flags are not indexed by sn, so replies from different sensors share one state. The ON
        ' line puts the register value directly after the timestamp.
        If TestMode = "Eng" Then
            If InputRegValues(sn, 10) = 0 And triptest = 1 Then
                RTB_Error.Text = RTB_Error.Text & "Trip1 OFF: " & Now() & vbNewLine
                triptest = 0
            End If
            If InputRegValues(sn, 10) > 0 And triptest = 0 Then
                RTB_Error.Text = RTB_Error.Text & "Trip1 ON: " & Now() & InputRegValues(sn, 10) & vbNewLine
                triptest = 1
            End If
            If InputRegValues(sn, 11) = 0 And triptest2 = 1 Then
                RTB_Error.Text = RTB_Error.Text & "Trip2 OFF: " & Now() & vbNewLine
                triptest2 = 0
            End If
            If InputRegValues(sn, 11) > 0 And triptest2 = 0 Then
                RTB_Error.Text = RTB_Error.Text & "Trip2 ON: " & Now() & InputRegValues(sn, 11) & vbNewLine
                triptest2 = 1


            End If
        End If
    End Sub

    Private Sub CBX_ModeDisable_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_ModeDisable.CheckedChanged
        If mainstarted = 1 Then
            ' SetupDGV rebuilds the grids, but only once mainstarted is 1, so toggling during
            ' startup does nothing.
            SetupDGV()
        End If
    End Sub

    Private Sub CBX_AutoScroll_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_AutoScroll.CheckedChanged
        ' Copies the checkbox state into the form's AutoScroll property.
        If CBX_AutoScroll.Checked = False Then
            AutoScroll = False
        Else
            AutoScroll = True
        End If
    End Sub

End Class
