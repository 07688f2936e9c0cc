' Runs the sensor polling screen: choosing a sensor type or a sensor count sets visible controls,
' USB identifiers, delays and the sensor ID grid, and the poll cycle sends to one sensor per turn
' and checks the reply. mainloop and Timer5_Tick take turns through the shared delay flag and the
' deadlines time1 and timemain, so each turn is send, wait delayT2R, receive, then wait until
' delayLoop has passed. Timer2_Tick finishes a SendAll and drives the relay power cycle through
' OnOff, ONdelay and OFFdelay; mainloop ends that cycle in one-at-a-time mode. ReceiveCheck
' validates every reply; the remaining functions convert register values for display.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Image
Imports System.Drawing.Printing

Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every type-specific control is hidden first, so only the chosen type's set is shown
    ''' afterwards. The list index is not the sentype code: index 5 gives code 1, index 6 gives 2,
    ''' index 11 gives 16. ChangeSentype maps codes back to indexes.
    ''' </summary>
    Private Sub CB_SenType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_SenType.SelectedIndexChanged
        CBX_MPR_Top.Visible = False
        MI_InternalLoggingM.Visible = False
        P_MPR.Visible = False
        B_LowTest.Visible = False
        B_HighTest.Visible = False
        B_Defaults.Visible = False
        B_7300.Visible = False
        B_BlankingP.Visible = False
        B_BlankingP5.Visible = False
        B_BlankingN5.Visible = False
        CB_TestType.Visible = False
        P_Final.Visible = False
        B_ProductLoad.Visible = False
        Select Case CB_SenType.SelectedIndex
            Case 0
                sentype = 0           ' Default PG4x00
                B_7300.Visible = True
                B_LowTest.Visible = True
                B_HighTest.Visible = True
                B_Defaults.Visible = True

            Case 1
                sentype = 5
                CBX_MPR_Top.Visible = True
                P_Final.Visible = True
                P_MPR.Visible = True
                CB_TestType.Visible = True
                B_ProductLoad.Visible = True

            Case 2
                sentype = 6
                B_LowTest.Visible = True
                B_HighTest.Visible = True
                B_Defaults.Visible = True
                ' The three blanking buttons appear only in engineering test mode.
                If TestMode = "Eng" Then
                    B_BlankingP.Visible = True
                    B_BlankingP5.Visible = True
                    B_BlankingN5.Visible = True
                End If
            Case 3
                sentype = 7           ' Default PG5
                ' The internal logging menu item is offered only while the View menu item is
                ' shown.
                If MI_View.Visible = True Then
                    MI_InternalLoggingM.Visible = True
                End If
            Case 4
                sentype = 8           ' Default PG6
                If MI_View.Visible = True Then
                    MI_InternalLoggingM.Visible = True
                End If
            Case 5
                sentype = 1           ' Default PG2
            Case 6
                sentype = 2           ' Default PG3
                P_Final.Visible = True
                P_MPR.Visible = True
                CB_TestType.Visible = True
                B_ProductLoad.Visible = True
            Case 7
                sentype = 9
            Case 8
                sentype = 10
            Case 9
                sentype = 3          ' Default PG4L
            Case 10
                sentype = 12
            Case 11
                sentype = 16        ' VI_Dist
        End Select


        '''''Change default communication settings based on sensor type
        If sentype = 2 Then         'Sensor type PG3
            ' Type 2 gets fixed USB IDs and fixed 300 and 150 ms delays, and it is locked to one
            ' sensor, whose grid row takes the stored ID of sensor 1 and the first description.
            txtVendorID.Text = "4B4"
            txtProductID.Text = "5500"
            L_RST.Text = "(RST-4100)"
            TB_DelayLoop.Text = "300"
            TB_DelayT2R.Text = "150"
            delayLoop = 300
            delayT2R = 150
            CB_SenNum.SelectedIndex = 0
            CB_SenNum.Enabled = False           ' PG3 can have only one sensor
            DGV_SenNumbers.Enabled = False
            DGV_SenNumbers.Rows(0).Cells(0).Value = sennumid(1)
            DGV_SenNumbers.Rows(0).Cells(1).Value = sendecription(0)
        Else
            CB_SenNum.Enabled = True
            DGV_SenNumbers.Enabled = True
            txtVendorID.Text = "1FC9"
            txtProductID.Text = "0003"
            L_RST.Text = "(RST-6001)"
            ' Delays are only raised to these floors, never lowered: a delayT2R of 150 left by
            ' type 2 becomes 200, while 250 stays 250.
            If delayT2R < 200 Then delayT2R = 200      'PG5  will have delayT2R between 200 and 220
            If delayLoop < 600 Then delayLoop = 600    'PG5  will have delayLoop between 700 and 750
            TB_DelayT2R.Text = CStr(delayT2R)
            TB_DelayLoop.Text = CStr(delayLoop)
        End If
        ' The grid layout depends on sentype, so it is rebuilt after every type change.
        SetupDGV()
    End Sub

    ''' <summary>
    ''' Rebuilds the ID grid and the input-sensor picker with SelectedIndex + 1 rows. sennumid is
    ''' indexed from 1, with element 0 holding the sensor count, while sendecription is indexed from
    ''' 0. For example, index 2 gives three rows for sensors 1 to 3.
    ''' </summary>
    Private Sub CB_SenNum_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_SenNum.SelectedIndexChanged
        Dim k As Integer
        DGV_SenNumbers.Rows.Clear()
        CB_P_SenNumInput.Items.Clear()

        For k = 0 To CB_SenNum.SelectedIndex
            DGV_SenNumbers.Rows.Add()
            Dim senumdes As Integer = k + 1

            CB_P_SenNumInput.Items.Add("Sensor " & senumdes)

            ' A sensor with no stored ID (0 or less) takes its own position as its ID, and that ID
            ' is written back to sennumid.
            If sennumid(senumdes) > 0 Then
                DGV_SenNumbers.Rows(k).Cells(0).Value = sennumid(senumdes)
            Else
                DGV_SenNumbers.Rows(k).Cells(0).Value = senumdes
                sennumid(senumdes) = senumdes
            End If

            ' A description of two characters or fewer is replaced by "Sensor n" and stored, so
            ' later loads show the same text.
            If sendecription(k).Length > 2 Then
                DGV_SenNumbers.Rows(k).Cells(1).Value = sendecription(k)
            Else
                DGV_SenNumbers.Rows(k).Cells(1).Value = "Sensor " & senumdes
                sendecription(k) = "Sensor " & senumdes
            End If

        Next
        ' The picker is shown only when there is more than one sensor.
        If CB_SenNum.SelectedIndex > 0 Then
            CB_P_SenNumInput.SelectedIndex = 0
            CB_P_SenNumInput.Visible = True
        Else
            CB_P_SenNumInput.Visible = False
        End If


        ' Element 0 of sennumid carries the count that loadsennumid, savesennumid and the poll
        ' cycle read.
        sennumid(0) = CB_SenNum.SelectedIndex + 1
        TB_LogInterval.Text = CB_SenNum.SelectedIndex + 1
    End Sub

    ''' <summary>
    ''' Fills the grid from sennumid and sendecription for the sennumid(0) sensors. Row i - 1 holds
    ''' sensor i.
    ''' </summary>
    Public Sub loadsennumid()
        Dim i As Integer
        DGV_SenNumbers.Rows.Clear()
        For i = 1 To sennumid(0)
            DGV_SenNumbers.Rows.Add()
            DGV_SenNumbers.Rows(i - 1).Cells(0).Value = sennumid(i)
            DGV_SenNumbers.Rows(i - 1).Cells(1).Value = sendecription(i - 1)
        Next
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Sub savesennumid()
        Dim i As Integer
        ' Copies the grid back into the arrays. The grid must have at least sennumid(0) rows. A
        ' non-numeric ID cell makes CInt throw.
        For i = 1 To sennumid(0)
            sennumid(i) = CInt(DGV_SenNumbers.Rows(i - 1).Cells(0).Value)
            sendecription(i - 1) = Convert.ToString(DGV_SenNumbers.Rows(i - 1).Cells(1).Value)
        Next
    End Sub

    ''' <summary>
    ''' Inverse of the list-index mapping in CB_SenType_SelectedIndexChanged. Setting SelectedIndex
    ''' to a different value raises that handler, which then re-derives sentype and resets the USB
    ''' IDs and delays. A code with no case here leaves the list unchanged.
    ''' </summary>
    Private Sub ChangeSentype()           'Sensor type
        Select Case sentype
            Case 0
                CB_SenType.SelectedIndex = 0           ' Default PG4x00
            Case 1
                CB_SenType.SelectedIndex = 5           ' Default PG2
            Case 2
                CB_SenType.SelectedIndex = 6           ' Default PG3
            Case 3
                CB_SenType.SelectedIndex = 9       ' PG4L
            Case 5
                CB_SenType.SelectedIndex = 1
            Case 6
                CB_SenType.SelectedIndex = 2
            Case 7
                CB_SenType.SelectedIndex = 3           ' Default PG5
            Case 8
                CB_SenType.SelectedIndex = 4           ' Default PG6
            Case 9
                CB_SenType.SelectedIndex = 7
            Case 10
                CB_SenType.SelectedIndex = 8
            Case 12
                CB_SenType.SelectedIndex = 10
        End Select
        SetupDGV()
    End Sub

    ''' <summary>
    ''' Works only while the type is unknown (-1). It makes up to ten tries, each calling SendMod
    ''' with 4, 299 and 1, then waiting delayLoop. The try log in RTB_Error shows the value held
    ''' after each try.
    ''' </summary>
    Private Sub B_SenTypeDetect_Click(sender As System.Object, e As System.EventArgs) Handles B_SenTypeDetect.Click
        Dim k As Integer
        If sentype = -1 Then
            RTB_Error.Text = ""
            For k = 1 To 10
                SendMod(sennum, 4, 299, 1)
                ReceiveCheck(3)
                ' Only a reply byte above 4 is accepted as a type code.
                If modre(4) > 4 Then
                    sentype = modre(4)
                    ' Setting k to 10 makes Next step past the limit, so this is the last try.
                    k = 10
                    SetupDGV()
                End If
                RTB_Error.Text = RTB_Error.Text & sentype & vbCrLf
                DelayMilSecNc(delayLoop)
            Next

        End If
    End Sub
    ''' <summary>
    ''' The saved settings are the list indexes, not the rates themselves. USB is 0 when the USB box
    ''' is checked and 1 otherwise, then usbcomm applies the settings.
    ''' </summary>
    Private Sub B_ChangeComm_Click(sender As System.Object, e As System.EventArgs) Handles B_ChangeComm.Click
        BDRate = CB_BaudRate.SelectedIndex
        parity = CB_Parity.SelectedIndex
        stopbit = CB_Stopbit.SelectedIndex
        commport = CB_Commport.SelectedIndex
        If CBX_USB.Checked = True Then
            USB = 0
        Else
            USB = 1
        End If
        usbcomm()
    End Sub

    Private Sub B_CommConfig_Click(sender As System.Object, e As System.EventArgs) Handles CommunicationToolStripMenuItem.Click
        P_InputRegisters.Visible = False
        P_Configuration.Visible = True
    End Sub



    ''' <summary>
    ''' One step of the poll state machine, re-entered from Timer5_Tick. With delay 0 it sends a
    ''' request to the next sensor, sets the deadlines and exits. With delay 2 it validates the
    ''' reply and updates the grid. Reading runs only while sennum is above 0 and the type is known.
    ''' </summary>
    Public Sub mainloop()
        Dim k, j As Integer

        ' NumRows runs only on the first call.
        If mainstarted = 0 Then
            mainstarted = 1
            NumRows()
        End If

        ' The traffic list is cleared once TxRXNum passes 100.
        If TxRXNum > 100 Then            'Clear RiHTex box
            TxRXNum = 0
            lstResults.Items.Clear()
        End If

        ' The reply byte is taken as the type whatever ReceiveCheck returned, because j is not
        ' consulted. Any value above 0 ends the three tries.
        If sentype = -1 Then        'Detect sensortype
            RTB_Error.Text = ""
            For k = 1 To 3
                SendMod(sennum, 4, 299, 1)
                j = ReceiveCheck(3)
                sentype = modre(4)
                If sentype > 0 Then
                    k = 3
                    SetupDGV()
                End If
                RTB_Error.Text = RTB_Error.Text & sentype & vbCrLf
                DelayMilSecNc(delayLoop)
            Next
        End If


        If CBX_SensorRead.Checked = True And sentype > -1 And sennum > 0 Then        'Find sensor number
            If delay = 0 Then
                ' Sensors are visited 1, 2 … numofsensors, then back to 1. With writing checked,
                ' the turn after the wrap goes to 0 instead, so the read block is skipped and the
                ' write step below runs. The bar chart is redrawn once per full sweep.
                sennum = sennum + 1
                If sennum > numofsensors Then
                    sennum = 1
                    If CBX_SensorWrite.Checked = True Then
                        sennum = 0
                    End If
                    If P_BarChart.Visible = True Then
                        chartcolumn()
                    End If
                End If
                PB_Numsen.Value = sennum

                If sennum > 0 Then           'Read sensor information
                    ' Type 6 sensors whose mnuversion is 0 are asked for 9 values from 299. Every
                    ' other sensor is asked for sensorinfo(1) + 1 values starting at
                    ' sensorinfo(0).
                    If sentype = 6 And mnuversion(sennum) = 0 Then        'PG3 rev 1 old
                        SendMod(sennumid(sennum), 4, 299, 9)
                    Else
                        SendMod(sennumid(sennum), 4, sensorinfo(0), sensorinfo(1) + 1)           'Status
                    End If

                    ' Moving the current cell marks the row being polled. With a single sensor the
                    ' row never changes, so its selection colour alternates each poll to show
                    ' activity.
                    DGV_InputReg.CurrentCell = DGV_InputReg(0, sennum - 1)
                    If numofsensors = 1 Then
                        If DGV_InputReg.CurrentCell.Style.SelectionBackColor = Color.RoyalBlue Then
                            DGV_InputReg.CurrentCell.Style.SelectionBackColor = Color.DodgerBlue
                        Else
                            DGV_InputReg.CurrentCell.Style.SelectionBackColor = Color.RoyalBlue
                        End If
                    End If
                    ' The status box blinks between the two blues each time the chosen input
                    ' sensor is polled.
                    If sennumInput = sennum Then
                        If TB_CommGoodBad.BackColor = Color.RoyalBlue Then
                            TB_CommGoodBad.BackColor = Color.DodgerBlue
                        Else
                            TB_CommGoodBad.BackColor = Color.RoyalBlue
                        End If
                    End If
                    ' While the relay cycle is in its off phase (OnOff 10), each poll counts
                    ' toward sencount.
                    If OnOff = 10 Then
                        sencount = sencount + 1
                        RTB_Error.Text = "OF=" & OnOff & " " & sencount
                    End If
                    ' In one-at-a-time mode, Timer2 resumes reading without sending the on
                    ' command. This block sends it once sencount passes numofsensors: with 3
                    ' sensors, on the fourth poll. Reading is unchecked first so no poll is sent
                    ' between the two commands. Resetting sencount to -1 lets Timer2 restart the
                    ' count next cycle.
                    If CBX_OnlyOne.Checked = True And sencount > numofsensors And OnOff = 10 Then
                        Dim Addr As Integer = Convert.ToInt16(TB_PG7_ID.Text)
                        CBX_SensorRead.Checked = False
                        DelayMilSec(delayLoop)
                        SendSingle(Addr, 423, 6, "'Reset value'")
                        DelayMilSec(delayT2R)
                        SendSingle(Addr, 423, 6, "'Reset value'")
                        RTB_Error.Text = "OF=" & OnOff & " " & sencount
                        OnOff = 0
                        StartTime = 0
                        sencount = -1
                        If CBX_ForceLog.Checked = True Then
                            lognow()
                            graphDist(0)
                        End If

                    End If
                End If
                ' Deadlines for Timer5: the reply is read after delayT2R, and the next sensor is
                ' sent to after delayLoop. With 200 and 600, a request at t is read at about t +
                ' 200 and the next goes out at about t + 600.
                delay = 1
                timemain = GetTickCount() + delayLoop
                time1 = GetTickCount() + delayT2R
                Timer5.Enabled = True
                Exit Sub
            ElseIf delay = 2 Then
                Dim elapsed As Integer
                ' Clearing delay here means the next send waits for timemain, not for time1.
                delay = 0

                j = ReceiveCheck(3)
                SenGood(sennum) = j

                If j = 0 Then
                    ' Only the first good reply after the power-off command reports start time.
                    ' For example, power off at tick 10000 and a good reply at 13400 shows 3.4 s.
                    ' StartTime 2 stops further updates.
                    If StartTime = 1 Then
                        elapsed = GetTickCount()
                        elapsed = elapsed - onofftime
                        TB_Starttime.Text = Format(elapsed / 1000, "#0.0")
                        StartTime = 2
                    End If

                    commgbad = 1
                    DataRead(sennum)
                    RTB_Error_Data.Text = ""
                    DGV_InputReg.Rows(sennum - 1).Cells(1).Style.BackColor = Color.White
                    If sennum = sennumInput Then
                        TB_CommGoodBad.ForeColor = Color.White
                        TB_CommGoodBad.Text = "Comm Good"
                    End If

                    ' RecAllOnBad is pinned at 5 by failed replies. A sensor at 5 then needs four
                    ' good replies (6, 7, 8, 9) before it passes 8, which stops reading and
                    ' reloads all its parameters through ReceiveAll.
                    If CBX_LoadParms.Checked = True AndAlso RecAllOnBad(sennum) > 4 Then
                        RecAllOnBad(sennum) = RecAllOnBad(sennum) + 1
                        If RecAllOnBad(sennum) > 8 Then
                            RTB_Error.Text = RTB_Error.Text & "Loading parms for sensor " & sennumid(sennum) & " !!!" & vbCrLf
                            RecAllOnBad(sennum) = 0
                            CBX_SensorRead.Checked = False
                            DelayMilSec(delayLoop)
                            ReceiveAll(sennum)
                        End If
                    End If
                    C_Datetime = Convert.ToString(Now)
                Else
                    commgbad = 0
                    If sennum = sennumInput Then
                        TB_CommGoodBad.Text = "Comm BAD"
                        TB_CommGoodBad.ForeColor = Color.Yellow
                    End If

                    DGV_InputReg.Rows(sennum - 1).Cells(1).Style.BackColor = Color.Yellow
                    ' The counter stops at 5. Resetting mnuversion to 0 sends this sensor the
                    ' fixed 299 request on type 6 until it is set again.
                    RecAllOnBad(sennum) = RecAllOnBad(sennum) + 1
                    If RecAllOnBad(sennum) > 5 Then               'Sensor may be off power
                        RecAllOnBad(sennum) = 5
                        mnuversion(sennum) = 0
                    End If
                    If CBX_ZeroOnError.Checked = True Then
                        DGV_InputReg.Rows(sennum - 1).Cells(1).Value = 0
                        DGV_InputReg.Rows(sennum - 1).Cells(2).Value = 0
                        DGV_InputReg.Rows(sennum - 1).Cells(3).Value = 0
                    End If
                    ' USBbad counts failures across all sensors. Every fifth failure searches for
                    ' the HID device again, but only when the USB box is checked.
                    USBbad = USBbad + 1
                    If USBbad = 5 Then
                        USBbad = 0
                        If CBX_USB.Checked = True Then
                            lstResults.Items.Clear()
                            FindTheHid()
                        End If
                    End If
                End If

                ' The automatic test routines run once per sweep, after sensor 1's reply.
                If sennum = 1 Then
                    If AutoTest = 1 Then
                        AutoCal()
                    End If
                    If AutoTest = 2 Then
                        AutoLevel()
                    End If
                    If AutoTest = 3 Then        'Sensi=3
                        CheckSensi()
                    End If
                    If AutoTest = 4 Then
                        SetSensi()
                    End If
                End If
            End If
        End If

        ' Reached on a call where sennum is 0, because the read branch skipped the early exit.
        If CBX_SensorWrite.Checked = True And sennum = 0 Then            ' Write
            writemod(11, 16, sensorinfo(0), sensorinfo(1) + 1)
        End If
        ' Monitor mode pins the cycle to sensor 1 and collects data directly.
        If CBX_monitor.Checked = True Then
            sennum = 1
            If USB > 0 Then
                UsbM.ReadData()
            End If
            GetModData()
        End If

        TB_Time.Text = Convert.ToString(Now)
        Timer5.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs two independent jobs: finishing a SendAll once savetime passes while savedone is 1, and
    ''' the relay power cycle while power-up cycling is checked.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        Dim row As Integer
        Dim Addr As Integer
        Dim time As Integer
        If savedone = 1 Then

            time = GetTickCount()
            If time > savetime Then       ' SendAll is done

                ' If a receive-all is pending, it runs on this tick and returns. savedone stays 1,
                ' so the grid cleanup below runs on the next tick.
                If recAsend = 1 Then
                    Input_ReceiveAll(sennum)
                    recAsend = 0
                    Exit Sub
                End If

                ' Column 3 is reset to white. With mode disable checked, rows whose Holdinfo
                ' column 11 is 1 are marked plum.
                For row = 0 To DGV_Hold.RowCount - 1
                    DGV_Hold.Rows(row).Cells(3).Style.BackColor = Color.White
                    If CBX_ModeDisable.Checked = True Then
                        If Holdinfo(row, 11) = 1 Then
                            DGV_Hold.Rows(row).Cells(3).Style.BackColor = Color.Plum
                        End If
                    End If
                Next
                savedone = 0
                DGV_Hold(4, 1).Style.BackColor = Color.PeachPuff
                DGV_Hold(4, 4).Style.BackColor = Color.PeachPuff
                B_Hold_SendAll.Enabled = True           '******************************************************
                If CBX_AutoStart.Checked = True Then           '******************************************************
                    CBX_SensorRead.Checked = True
                End If
                RTB_Error.Text = ""
            End If
        End If

        If CBX_PowerUp.Checked = True Then
            Dim ms As Integer

            ' The relay's address: with power cycling on, TB_PG7_ID must hold a number in Int16
            ' range or Convert.ToInt16 throws.
            Addr = Convert.ToInt16(TB_PG7_ID.Text)
            ms = GetTickCount()
            ' Off step. It schedules the next off step PowerOFF from now and the on step PowerON
            ' from now. With PowerON 5000 and PowerOFF 60000, power goes off at t, comes on at t +
            ' 5000, and goes off again at t + 60000. Command 8 is sent twice, delayT2R apart, with
            ' reading stopped.
            If OnOff = 0 And ms > OFFdelay Then
                OFFdelay = ms + PowerOFF
                ONdelay = ms + PowerON
                CBX_SensorRead.Checked = False
                DelayMilSec(delayLoop)
                SendSingle(Addr, 423, 8, "'Reset value'")                                      'Turn  Power OFF
                DelayMilSec(delayT2R)
                SendSingle(Addr, 423, 8, "'Reset value'")
                StartTime = 1
                onofftime = GetTickCount()
                OnOff = 10
                RTB_Error.Text = "OF=" & OnOff & " offD=" & OFFdelay & " onD=" & ONdelay
            End If
            If OnOff = 10 And ms > ONdelay Then

                ' In one-at-a-time mode only reading resumes here, and mainloop sends the on
                ' command later. sencount starts at 0 only if the last cycle left it at -1.
                If CBX_OnlyOne.Checked = True Then
                    If sencount = -1 Then
                        sencount = 0
                    End If
                    CBX_SensorRead.Checked = True
                Else

                    ' Otherwise the on command 6 is sent twice and the cycle returns to OnOff 0,
                    ' ready for the next off step.
                    CBX_SensorRead.Checked = False
                    DelayMilSec(delayLoop)
                    SendSingle(Addr, 423, 6, "'Reset value'")                                      'Turn  Power ON
                    DelayMilSec(delayT2R)
                    SendSingle(Addr, 423, 6, "'Reset value'")

                    CBX_SensorRead.Checked = True
                    RTB_Error.Text = "OF=" & OnOff
                    OnOff = 0
                    StartTime = 0
                    If CBX_ForceLog.Checked = True Then

                        lognow()

                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Paces mainloop. Once time1 has passed while the flag is 1, it moves delay to 2 so mainloop
    ''' reads the reply. Once timemain has passed, it sets delay to 0 so mainloop sends the next
    ''' request. The timer is stopped before mainloop runs, and mainloop re-enables it.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        Dim k As Integer = 0
        time2 = GetTickCount
        If time2 > timemain Then
            delay = 0
            k = 1
        End If

        If time2 > time1 And delay = 1 Then
            delay = 2
            k = 1
        End If
        ' USB data is collected while waiting for the reply.
        If delay = 1 Then
            UsbM.ReadData()
        End If

        If k = 1 Then
            Timer5.Enabled = False
            mainloop()
        End If
        ' More than ten USB exceptions counted elsewhere reopen the connection.
        If usbThrow > 10 Then
            usbcomm()
            usbThrow = 0
            lstResults.Items.Clear()
        End If
    End Sub

    '******************************************************************************
    Private Sub CBX_ProbeRunner_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CBX_ProbeRunner.CheckedChanged
        If CBX_ProbeRunner.Checked = True Then
            RTB_Error.Text = "Scaning probe. Please Input."
            proberunner()
        End If
    End Sub

    ''' <summary>
    ''' Runs a blocking poll of sensor sennum with both timers stopped, for at most 120 s. savetime,
    ''' which Timer2 also reads, is reused as the cap. It records each reading in prunner, then
    ''' shows the log, the time and a grid.
    ''' </summary>
    Public Sub proberunner()
        Dim i, p, pp, crun, stry, y As Integer
        Dim prun(10) As Integer
        Dim pstime As Integer
        Dim time As Integer
        Timer1.Enabled = False
        Timer2.Enabled = False

        time = GetTickCount()
        ' With no change of reading before the cap, the time shown is the whole run.
        pstime = time
        TB_Temp.Text = Convert.ToString(DGV_InputReg.Rows(0).Cells(4).Value)
        TB_Date.Text = Convert.ToString(DateTime.Now)
        savetime = GetTickCount() + 120000
        stry = 1                     '1=start 0=stop
        p = 2
        pp = 0
        prunnercount = 0

        RTB_probeinfo.Text = "Start" & vbCrLf
        While (stry = 1)
            SendMod(sennum, 4, sensorinfo(0), sensorinfo(1) + 1)           '0=regnum 1=numofregs'
            i = ReceiveCheck(3)
            y = byte2integer(modre(3), modre(4))
            ' The first reading becomes the baseline.
            If p = 2 Then
                crun = y
                prunner(prunnercount) = y
                prunnercount = 1
                p = 0
            End If
            ' Phase 0 waits for a change of more than 2 from the baseline. For example, with a
            ' baseline of 50, a reading of 53 starts phase 1 and restarts the timer.
            If p = 0 Then
                If y > crun + 2 Or y < crun - 2 Then
                    pstime = GetTickCount()
                    p = 1
                End If
            Else
                ' Phase 1 keeps the last ten readings in slots 0 to 9. Empty slots count as 0 in
                ' the average.
                prun(pp) = y
                pp = pp + 1
                If pp > 9 Then pp = 0

                crun = 0
                For i = 0 To 9
                    crun = crun + prun(i)
                Next
                ' Int floors the average, so a sum of 405 gives 40.
                If crun > 0 Then crun = Convert.ToInt16(Int(crun / 10))
                ' Since the values are integers, the bounds mean y equals the average. For
                ' example, ten readings of 40 stop the run, provided the reading is below 100.
                If y < crun + 1 And y > crun - 1 And y < 100 Then stry = 0

                prunner(prunnercount) = y
                prunnercount = prunnercount + 1
            End If
            time = GetTickCount()
            If time > savetime Then
                stry = 0
            End If
        End While

        ' Time from leaving the baseline (or from the start) to the end, shown in whole seconds.
        pseconds = GetTickCount() - pstime
        TB_PTime.Text = Convert.ToString(Int(pseconds / 1000))


        For i = 0 To prunnercount
            RTB_probeinfo.Text = RTB_probeinfo.Text & i & "=" & prunner(i) & vbCrLf
        Next
        CBX_ProbeRunner.Checked = False
        Timer1.Enabled = True
        Timer2.Enabled = True

        graphicgrid()
    End Sub

    '******************************************************************************

    Public Function ReceiveCheck(ByVal os As Integer) As Integer
        ' Validates the reply in modre and returns 0 if good, 1 if bad. os is the number of header
        ' bytes before the data, so the data length is modre(2) bytes. It also keeps the commgood
        ' and commbad totals and commloop, the run of good replies.
        Dim usbdly As Integer
        Dim CRC As Long
        Dim crcL As Integer
        Dim crcH As Integer
        Dim CRCerror As Integer

        usbdly = 100

        ' When reading is off, no Timer5 wait came before this call, so it waits here: delayT2R
        ' with USB above 0, or 100 ms otherwise.
        If CBX_SensorRead.Checked = False Then
            If USB > 0 Then
                DelayMilSec(delayT2R)
            Else
                DelayMilSec(usbdly)
            End If
        End If

        GetModData()
        ' In mode 3, the reply must repeat the first six bytes of the request in mods.
        If CommNoRec = 3 Then
            Dim Sendsame As Integer
            CRCerror = 0
            For Sendsame = 0 To 5
                If mods(Sendsame) <> modre(Sendsame) Then CRCerror = 1
            Next
        ElseIf modre(2) + os + 1 > UBound(modre) Then
            ' A count too large for the reply buffer comes only from a garbled reply.
            commbad = commbad + 1
            commloop = 0
            CRCerror = 1
        Else
            ' The CRC covers modre(2) + os bytes, and it is stored low byte first just after them.
            ' With 2 data bytes and os 3, the CRC covers bytes 0 to 4, byte 5 must be the low byte
            ' and byte 6 the high byte.
            CRC = CRC16A(modre, modre(2) + os)
            crcH = modre(modre(2) + os + 1)
            crcL = modre(modre(2) + os)

            If crcH = (CRC \ 256) And crcL = CRC - (CRC \ 256) * 256 Then

                commgood = commgood + 1
                commloop = commloop + 1
                CRCerror = 0
            Else
                commbad = commbad + 1
                commloop = 0
                CRCerror = 1
            End If
        End If
        ' The first three bytes of mods are overwritten, so a later echo check without a new
        ' request is not compared with the old frame.
        mods(0) = 255
        mods(1) = 255
        mods(2) = 255
        TB_GoodBad.Text = "Good=" & commgood & "  Bad=" & commbad

        ReceiveCheck = CRCerror
    End Function
    '*******************************************************************************
    Public Function milli(ByVal distm As Double, ByVal app As Double, ByVal ma4 As Double, ByVal ma20 As Double) As String
        ' Maps a distance linearly onto 4–20 mA between the distance set for 4 mA and the one set
        ' for 20 mA, clamped at both ends. The return is the mA value, formatted to two decimals.
        ' For example, 4 mA at 500 and 20 mA at 1500 turn 1000 into 12.00. Reversed, 4 mA at 1500
        ' and 20 mA at 500 turn 750 into 16.00. Equal endpoints match no branch and give 0.00.
        Dim ma As Double
        Dim mil As Double
        ma = 0
        mil = 0
        If app = 0 Then
            If ma20 > ma4 Then
                If distm > ma4 And distm < ma20 Then
                    ma = (distm - ma4) / (ma20 - ma4) * 16 + 4
                    mil = (distm - ma4) / (ma20 - ma4) * 5
                End If
                If distm <= ma4 Then
                    ma = 4
                    mil = 0
                End If
                If distm >= ma20 Then
                    ma = 20
                    mil = 5

                End If
            ElseIf ma20 < ma4 Then
                If distm < ma4 And distm > ma20 Then
                    ma = (ma4 - distm) / (ma4 - ma20) * 16 + 4
                    mil = (ma4 - distm) / (ma4 - ma20) * 5
                End If
                If distm >= ma4 Then
                    ma = 4
                    mil = 0
                End If
                If distm <= ma20 Then
                    ma = 20
                    mil = 5
                End If
            End If
        Else
            If ma20 > ma4 Then
                If distm > ma4 And distm < ma20 Then
                    ma = (distm - ma4) / (ma20 - ma4) * 16 + 4
                End If
                If distm <= ma4 Then
                    ma = 4
                    mil = 0
                End If
                If distm >= ma20 Then
                    ma = 20
                    mil = 5
                End If
            ElseIf ma20 < ma4 Then
                If distm < ma4 And distm > ma20 Then
                    ma = (ma4 - distm) / (ma4 - ma20) * 16 + 4
                    mil = (ma4 - distm) / (ma4 - ma20) * 5
                End If
                If distm >= ma4 Then
                    ma = 4
                    mil = 0
                End If
                If distm <= ma20 Then
                    ma = 20
                    mil = 5
                End If
            End If
        End If
        milli = Format(ma, "0.00")
    End Function

    '*******************************************************************************

    Public Function reg2cntl(ByVal cn As Integer, ByVal h As String) As String
        ' For cn 1, h is taken as millimetres and shown in the unit selected in hold grid row 1.
        ' For example, 1000 shows as 3.28 in feet and as 39.4 in inches. Unit 3 and any other unit
        ' return h as is, and so do other cn values.
        Dim u As Integer
        Dim s As String
        Select Case cn
            Case 1
                ' h must parse as a number. The value is rounded to a whole number before
                ' conversion.
                u = Convert.ToInt32(Convert.ToSingle(h))
                Select Case Convert.ToInt16(DGV_Hold.Rows(1).Cells(3).Value)
                    Case 1              'feet
                        s = Format(u / 304.8, "#0.00")
                    Case 2              'inch
                        s = Format(u / 25.4, "#0.0")
                    Case 3              ' mm
                        s = h
                    Case Else
                        s = h
                End Select
            Case 2            'Alpha
                s = h
            Case Else
                s = h
        End Select
        reg2cntl = s
    End Function
    '************************************************************
    Public Function modre4string(ByVal RT As Integer, ByVal reg As Integer, ByVal sn As Integer) As String
        ' Joins two consecutive registers, reg and reg + 1 of sensor sn, into eight hex digits,
        ' high register first. RT 0 reads input registers and anything else reads hold registers.
        ' For example, 4660 and 171 give 123400AB.
        Dim i As Integer
        Dim modre4(4) As Byte

        Dim s1 As String
        Dim s2 As String
        s2 = ""
        If RT = 0 Then
            ' Each register is split into high and low bytes. A value outside 0–65535 makes
            ' Convert.ToByte throw.
            modre4(1) = Convert.ToByte(Int(InputRegValues(sn, reg) / 256))
            modre4(2) = Convert.ToByte(InputRegValues(sn, reg) - modre4(1) * 256)
            modre4(3) = Convert.ToByte(Int(InputRegValues(sn, reg + 1) / 256))
            modre4(4) = Convert.ToByte(InputRegValues(sn, reg + 1) - modre4(3) * 256)
        Else
            modre4(1) = Convert.ToByte(Int(HoldRegValues(sn, reg) / 256))
            modre4(2) = Convert.ToByte(HoldRegValues(sn, reg) - modre4(1) * 256)
            modre4(3) = Convert.ToByte(Int(HoldRegValues(sn, reg + 1) / 256))
            modre4(4) = Convert.ToByte(HoldRegValues(sn, reg + 1) - modre4(3) * 256)
        End If
        ' Each byte is padded to two digits so the string always has eight.
        For i = 1 To 4
            s1 = Hex(modre4(i))
            If Len(s1) < 2 Then s1 = "0" & s1
            s2 = s2 & s1
        Next
        modre4string = s2
    End Function

End Class
