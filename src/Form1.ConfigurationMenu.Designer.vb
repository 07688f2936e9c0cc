Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CBX_TestApp.UseVisualStyleBackColor = True
        Me.B_LoadTestApp.Location = New System.Drawing.Point(321, 0)
        Me.B_LoadTestApp.Name = "B_LoadTestApp"
        Me.B_LoadTestApp.Size = New System.Drawing.Size(75, 21)
        Me.B_LoadTestApp.TabIndex = 569
        Me.B_LoadTestApp.Text = "Load"
        Me.B_LoadTestApp.UseVisualStyleBackColor = True
        Me.CB_TestApp.FormattingEnabled = True
        Me.CB_TestApp.Location = New System.Drawing.Point(3, 1)
        Me.CB_TestApp.Name = "CB_TestApp"
        Me.CB_TestApp.Size = New System.Drawing.Size(316, 21)
        Me.CB_TestApp.TabIndex = 568
        Me.TB_LogCount.AcceptsTab = True
        Me.TB_LogCount.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_LogCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_LogCount.Location = New System.Drawing.Point(811, 4)
        Me.TB_LogCount.Name = "TB_LogCount"
        Me.TB_LogCount.ShortcutsEnabled = False
        Me.TB_LogCount.Size = New System.Drawing.Size(116, 13)
        Me.TB_LogCount.TabIndex = 540
        Me.TB_LogCount.Visible = False
        Me.TB_Time.BackColor = System.Drawing.Color.SkyBlue
        Me.TB_Time.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Time.Location = New System.Drawing.Point(678, 4)
        Me.TB_Time.Name = "TB_Time"
        Me.TB_Time.ShortcutsEnabled = False
        Me.TB_Time.Size = New System.Drawing.Size(127, 13)
        Me.TB_Time.TabIndex = 539
        Me.TB_Time.Text = "01/16/2015"
        Me.Timer1.Interval = 500
        Me.P_ReadRegisters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_ReadRegisters.Controls.Add(Me.CBX_Hide_Registers)
        Me.P_ReadRegisters.Controls.Add(Me.DGV_InputReg)
        Me.P_ReadRegisters.Controls.Add(Me.B_GoodBadClear)
        Me.P_ReadRegisters.Controls.Add(Me.CBX_SensorWrite)
        Me.P_ReadRegisters.Controls.Add(Me.L_Level)
        Me.P_ReadRegisters.Controls.Add(Me.CBX_monitor)
        Me.P_ReadRegisters.Controls.Add(Me.CBX_SensorRead)
        Me.P_ReadRegisters.Controls.Add(Me.TB_GoodBad)
        Me.P_ReadRegisters.Controls.Add(Me.L_Input_Registers)
        Me.P_ReadRegisters.Location = New System.Drawing.Point(0, 68)
        Me.P_ReadRegisters.Name = "P_ReadRegisters"
        Me.P_ReadRegisters.Size = New System.Drawing.Size(1040, 92)
        Me.P_ReadRegisters.TabIndex = 421
        Me.CBX_Hide_Registers.AutoSize = True
        Me.CBX_Hide_Registers.Location = New System.Drawing.Point(935, 4)
        Me.CBX_Hide_Registers.Name = "CBX_Hide_Registers"
        Me.CBX_Hide_Registers.Size = New System.Drawing.Size(95, 17)
        Me.CBX_Hide_Registers.TabIndex = 424
        Me.CBX_Hide_Registers.Text = "Hide Registers"
        Me.CBX_Hide_Registers.UseVisualStyleBackColor = True
        Me.B_GoodBadClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_GoodBadClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_GoodBadClear.Location = New System.Drawing.Point(315, 3)
        Me.B_GoodBadClear.Name = "B_GoodBadClear"
        Me.B_GoodBadClear.Size = New System.Drawing.Size(14, 18)
        Me.B_GoodBadClear.TabIndex = 256
        Me.B_GoodBadClear.Text = "C"
        Me.B_GoodBadClear.UseVisualStyleBackColor = True
        Me.B_GoodBadClear.Visible = False
        Me.CBX_SensorWrite.AutoSize = True
        Me.CBX_SensorWrite.Location = New System.Drawing.Point(712, 5)
        Me.CBX_SensorWrite.Name = "CBX_SensorWrite"
        Me.CBX_SensorWrite.Size = New System.Drawing.Size(141, 17)
        Me.CBX_SensorWrite.TabIndex = 423
        Me.CBX_SensorWrite.Text = "Continual Write Reading"
        Me.CBX_SensorWrite.UseVisualStyleBackColor = True
        Me.CBX_SensorWrite.Visible = False
        Me.L_Level.AutoSize = True
        Me.L_Level.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Level.Location = New System.Drawing.Point(8, 5)
        Me.L_Level.Name = "L_Level"
        Me.L_Level.Size = New System.Drawing.Size(25, 14)
        Me.L_Level.TabIndex = 422
        Me.L_Level.Text = "      "
        Me.CBX_monitor.AutoSize = True
        Me.CBX_monitor.Location = New System.Drawing.Point(44, 5)
        Me.CBX_monitor.Name = "CBX_monitor"
        Me.CBX_monitor.Size = New System.Drawing.Size(93, 17)
        Me.CBX_monitor.TabIndex = 421
        Me.CBX_monitor.Text = "Monitor Comm"
        Me.CBX_monitor.UseVisualStyleBackColor = True
        Me.CBX_monitor.Visible = False
        Me.TB_GoodBad.Location = New System.Drawing.Point(158, 1)
        Me.TB_GoodBad.Name = "TB_GoodBad"
        Me.TB_GoodBad.Size = New System.Drawing.Size(151, 20)
        Me.TB_GoodBad.TabIndex = 254
        Me.TB_GoodBad.Visible = False
        Me.P_Configuration.BackColor = System.Drawing.Color.SkyBlue
        Me.P_Configuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Configuration.Controls.Add(Me.GroupBox10)
        Me.P_Configuration.Controls.Add(Me.GroupBox8)
        Me.P_Configuration.Controls.Add(Me.CBX_MPR_Top)
        Me.P_Configuration.Controls.Add(Me.GroupBox7)
        Me.P_Configuration.Controls.Add(Me.GB_Serial)
        Me.P_Configuration.Controls.Add(Me.GB_USB)
        Me.P_Configuration.Controls.Add(Me.B_CommConfigClose)
        Me.P_Configuration.Controls.Add(Me.B_SaveConfig)
        Me.P_Configuration.Controls.Add(Me.Label10)
        Me.P_Configuration.Location = New System.Drawing.Point(1317, 413)
        Me.P_Configuration.Name = "P_Configuration"
        Me.P_Configuration.Size = New System.Drawing.Size(565, 492)
        Me.P_Configuration.TabIndex = 424
        Me.P_Configuration.Visible = False
        Me.GroupBox10.Controls.Add(Me.CBX_AutoScroll)
        Me.GroupBox10.Controls.Add(Me.CBX_ModeDisable)
        Me.GroupBox10.Controls.Add(Me.CBX_ZeroOnError)
        Me.GroupBox10.Controls.Add(Me.CBX_ScaleToWindow)
        Me.GroupBox10.Controls.Add(Me.CBX_AutoStart)
        Me.GroupBox10.Controls.Add(Me.CBX_ShowDecimal)
        Me.GroupBox10.Controls.Add(Me.CBX_Tooltips)
        Me.GroupBox10.Controls.Add(Me.CBX_LoadParms)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 307)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(235, 172)
        Me.GroupBox10.TabIndex = 453
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Options"
        Me.CBX_AutoScroll.AutoSize = True
        Me.CBX_AutoScroll.Location = New System.Drawing.Point(36, 134)
        Me.CBX_AutoScroll.Name = "CBX_AutoScroll"
        Me.CBX_AutoScroll.Size = New System.Drawing.Size(111, 17)
        Me.CBX_AutoScroll.TabIndex = 548
        Me.CBX_AutoScroll.Text = "Small Screen Size"
        Me.CBX_AutoScroll.UseVisualStyleBackColor = True
        Me.CBX_ModeDisable.AutoSize = True
        Me.CBX_ModeDisable.Checked = True
        Me.CBX_ModeDisable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_ModeDisable.Location = New System.Drawing.Point(36, 117)
        Me.CBX_ModeDisable.Name = "CBX_ModeDisable"
        Me.CBX_ModeDisable.Size = New System.Drawing.Size(131, 17)
        Me.CBX_ModeDisable.TabIndex = 427
        Me.CBX_ModeDisable.Text = "Disable Sensitive Info."
        Me.ToolTip1.SetToolTip(Me.CBX_ModeDisable, "Locks sensor parameters that if changed, may " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "affect the overall functionality of the sensor.")
        Me.CBX_ModeDisable.UseVisualStyleBackColor = True
        Me.CBX_ZeroOnError.AutoSize = True
        Me.CBX_ZeroOnError.Checked = True
        Me.CBX_ZeroOnError.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_ZeroOnError.Location = New System.Drawing.Point(36, 100)
        Me.CBX_ZeroOnError.Name = "CBX_ZeroOnError"
        Me.CBX_ZeroOnError.Size = New System.Drawing.Size(132, 17)
        Me.CBX_ZeroOnError.TabIndex = 547
        Me.CBX_ZeroOnError.Text = "Zero on bad Readings"
        Me.ToolTip1.SetToolTip(Me.CBX_ZeroOnError, "Readings that are corrupted will be logged " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as a zero instead of previous reading.")
        Me.CBX_ZeroOnError.UseVisualStyleBackColor = True
        Me.CBX_ScaleToWindow.AutoSize = True
        Me.CBX_ScaleToWindow.Checked = True
        Me.CBX_ScaleToWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_ScaleToWindow.Location = New System.Drawing.Point(36, 83)
        Me.CBX_ScaleToWindow.Name = "CBX_ScaleToWindow"
        Me.CBX_ScaleToWindow.Size = New System.Drawing.Size(100, 17)
        Me.CBX_ScaleToWindow.TabIndex = 453
        Me.CBX_ScaleToWindow.Text = "Scale to screen"
        Me.CBX_ScaleToWindow.UseVisualStyleBackColor = True
        Me.CBX_AutoStart.AutoSize = True
        Me.CBX_AutoStart.Checked = True
        Me.CBX_AutoStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_AutoStart.Location = New System.Drawing.Point(36, 15)
        Me.CBX_AutoStart.Name = "CBX_AutoStart"
        Me.CBX_AutoStart.Size = New System.Drawing.Size(137, 17)
        Me.CBX_AutoStart.TabIndex = 421
        Me.CBX_AutoStart.Text = "Auto Start After change"
        Me.ToolTip1.SetToolTip(Me.CBX_AutoStart, "When changing a value the continual readings will stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If this is checked the continual re" & _
        "ading will start automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after 5 seconds after the send/receive command.")
        Me.CBX_AutoStart.UseVisualStyleBackColor = True
        Me.CBX_ShowDecimal.AutoSize = True
        Me.CBX_ShowDecimal.Checked = True
        Me.CBX_ShowDecimal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_ShowDecimal.Location = New System.Drawing.Point(36, 49)
        Me.CBX_ShowDecimal.Name = "CBX_ShowDecimal"
        Me.CBX_ShowDecimal.Size = New System.Drawing.Size(92, 17)
        Me.CBX_ShowDecimal.TabIndex = 452
        Me.CBX_ShowDecimal.Text = "Show decimal"
        Me.CBX_ShowDecimal.UseVisualStyleBackColor = True
        Me.CBX_Tooltips.AutoSize = True
        Me.CBX_Tooltips.Checked = True
        Me.CBX_Tooltips.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Tooltips.Location = New System.Drawing.Point(36, 66)
        Me.CBX_Tooltips.Name = "CBX_Tooltips"
        Me.CBX_Tooltips.Size = New System.Drawing.Size(65, 17)
        Me.CBX_Tooltips.TabIndex = 425
        Me.CBX_Tooltips.Text = "Tool Tip"
        Me.CBX_Tooltips.UseVisualStyleBackColor = True
        Me.CBX_LoadParms.AutoSize = True
        Me.CBX_LoadParms.Checked = True
        Me.CBX_LoadParms.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_LoadParms.Location = New System.Drawing.Point(36, 32)
        Me.CBX_LoadParms.Name = "CBX_LoadParms"
        Me.CBX_LoadParms.Size = New System.Drawing.Size(132, 17)
        Me.CBX_LoadParms.TabIndex = 435
        Me.CBX_LoadParms.Text = "Load Parms. at startup"
        Me.ToolTip1.SetToolTip(Me.CBX_LoadParms, resources.GetString("CBX_LoadParms.ToolTip"))
        Me.CBX_LoadParms.UseVisualStyleBackColor = True
        Me.GroupBox8.Controls.Add(Me.TB_DelayLoop)
        Me.GroupBox8.Controls.Add(Me.TB_DelayT2R)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Location = New System.Drawing.Point(11, 237)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(233, 63)
        Me.GroupBox8.TabIndex = 449
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Timing Delays"
        Me.TB_DelayLoop.Location = New System.Drawing.Point(148, 14)
        Me.TB_DelayLoop.Name = "TB_DelayLoop"
        Me.TB_DelayLoop.Size = New System.Drawing.Size(56, 20)
        Me.TB_DelayLoop.TabIndex = 429
        Me.TB_DelayLoop.Text = "500"
        Me.TB_DelayT2R.Location = New System.Drawing.Point(148, 37)
        Me.TB_DelayT2R.Name = "TB_DelayT2R"
        Me.TB_DelayT2R.Size = New System.Drawing.Size(56, 20)
        Me.TB_DelayT2R.TabIndex = 423
        Me.TB_DelayT2R.Text = "40"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 433
        Me.Label13.Text = "Main Delay"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 13)
        Me.Label14.TabIndex = 434
        Me.Label14.Text = "Delay Between TX & RX"
        Me.CBX_MPR_Top.AutoSize = True
        Me.CBX_MPR_Top.Location = New System.Drawing.Point(319, 459)
        Me.CBX_MPR_Top.Name = "CBX_MPR_Top"
        Me.CBX_MPR_Top.Size = New System.Drawing.Size(175, 17)
        Me.CBX_MPR_Top.TabIndex = 547
        Me.CBX_MPR_Top.Text = "Top = Top - Bottom (MPR Only)"
        Me.CBX_MPR_Top.UseVisualStyleBackColor = True
        Me.CBX_MPR_Top.Visible = False
        Me.GroupBox7.Controls.Add(Me.CB_SenNum)
        Me.GroupBox7.Controls.Add(Me.DGV_SenNumbers)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.B_SenTypeDetect)
        Me.GroupBox7.Controls.Add(Me.CB_SenType)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Location = New System.Drawing.Point(264, 26)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(279, 383)
        Me.GroupBox7.TabIndex = 448
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Sensor Setup"
        Me.CB_SenNum.FormattingEnabled = True
        Me.CB_SenNum.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.CB_SenNum.Location = New System.Drawing.Point(103, 47)
        Me.CB_SenNum.MaxDropDownItems = 20
        Me.CB_SenNum.Name = "CB_SenNum"
        Me.CB_SenNum.Size = New System.Drawing.Size(63, 21)
        Me.CB_SenNum.TabIndex = 451
        Me.DGV_SenNumbers.AllowUserToAddRows = False
        Me.DGV_SenNumbers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_SenNumbers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column15})
        Me.DGV_SenNumbers.Location = New System.Drawing.Point(2, 72)
        Me.DGV_SenNumbers.Name = "DGV_SenNumbers"
        Me.DGV_SenNumbers.RowHeadersWidth = 4
        Me.DGV_SenNumbers.RowTemplate.Height = 28
        Me.DGV_SenNumbers.Size = New System.Drawing.Size(273, 262)
        Me.DGV_SenNumbers.TabIndex = 450
        Me.Column1.HeaderText = "Senor # ID"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 70
        Me.Column15.HeaderText = "Decription"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 195
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(21, 51)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(67, 13)
        Me.Label64.TabIndex = 449
        Me.Label64.Text = "# of Sensors"
        Me.B_SenTypeDetect.Location = New System.Drawing.Point(88, 334)
        Me.B_SenTypeDetect.Name = "B_SenTypeDetect"
        Me.B_SenTypeDetect.Size = New System.Drawing.Size(119, 26)
        Me.B_SenTypeDetect.TabIndex = 446
        Me.B_SenTypeDetect.Text = "Detect Sensor type"
        Me.B_SenTypeDetect.Visible = False
        Me.CB_SenType.FormattingEnabled = True
        Me.CB_SenType.ItemHeight = 13
        Me.CB_SenType.Items.AddRange(New Object() {"AUS", "MPX-1 RS485", "MNU", "PG7", "PG10", "MND", "MPX-2/3  4-20mA", "PT*-*L31 Level", "PT*-*L5   Pressure", "DCR-1006A", "LPD", "MTM"})
        Me.CB_SenType.Location = New System.Drawing.Point(103, 19)
        Me.CB_SenType.MaxDropDownItems = 11
        Me.CB_SenType.Name = "CB_SenType"
        Me.CB_SenType.Size = New System.Drawing.Size(123, 21)
        Me.CB_SenType.TabIndex = 446
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(21, 25)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 13)
        Me.Label66.TabIndex = 447
        Me.Label66.Text = "Sensor Type"
        Me.GB_Serial.Controls.Add(Me.L_RST6002)
        Me.GB_Serial.Controls.Add(Me.B_SaveRSTComm)
        Me.GB_Serial.Controls.Add(Me.B_LoadRSTComm)
        Me.GB_Serial.Controls.Add(Me.CB_Commport)
        Me.GB_Serial.Controls.Add(Me.Label67)
        Me.GB_Serial.Controls.Add(Me.CB_Stopbit)
        Me.GB_Serial.Controls.Add(Me.L_CommPort)
        Me.GB_Serial.Controls.Add(Me.CB_BaudRate)
        Me.GB_Serial.Controls.Add(Me.Label11)
        Me.GB_Serial.Controls.Add(Me.Label12)
        Me.GB_Serial.Controls.Add(Me.CB_Parity)
        Me.GB_Serial.Controls.Add(Me.B_ChangeComm)
        Me.GB_Serial.Location = New System.Drawing.Point(12, 95)
        Me.GB_Serial.Name = "GB_Serial"
        Me.GB_Serial.Size = New System.Drawing.Size(233, 135)
        Me.GB_Serial.TabIndex = 441
        Me.GB_Serial.TabStop = False
        Me.GB_Serial.Text = "Serial Setup"
        Me.L_RST6002.AutoSize = True
        Me.L_RST6002.Location = New System.Drawing.Point(36, 19)
        Me.L_RST6002.Name = "L_RST6002"
        Me.L_RST6002.Size = New System.Drawing.Size(146, 13)
        Me.L_RST6002.TabIndex = 459
        Me.L_RST6002.Text = "RS-485 Setting for RST-6001"
        Me.L_RST6002.Visible = False
        Me.B_SaveRSTComm.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveRSTComm.Location = New System.Drawing.Point(177, 110)
        Me.B_SaveRSTComm.Name = "B_SaveRSTComm"
        Me.B_SaveRSTComm.Size = New System.Drawing.Size(40, 20)
        Me.B_SaveRSTComm.TabIndex = 458
        Me.B_SaveRSTComm.Text = "Save"
        Me.B_SaveRSTComm.UseVisualStyleBackColor = False
        Me.B_SaveRSTComm.Visible = False
        Me.B_LoadRSTComm.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadRSTComm.Location = New System.Drawing.Point(136, 111)
        Me.B_LoadRSTComm.Name = "B_LoadRSTComm"
        Me.B_LoadRSTComm.Size = New System.Drawing.Size(40, 20)
        Me.B_LoadRSTComm.TabIndex = 457
        Me.B_LoadRSTComm.Text = "Load"
        Me.B_LoadRSTComm.UseVisualStyleBackColor = False
        Me.B_LoadRSTComm.Visible = False
        Me.CB_Commport.FormattingEnabled = True
        Me.CB_Commport.Location = New System.Drawing.Point(139, 15)
        Me.CB_Commport.Name = "CB_Commport"
        Me.CB_Commport.Size = New System.Drawing.Size(73, 21)
        Me.CB_Commport.TabIndex = 436
        Me.CB_Commport.Visible = False
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(28, 90)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 13)
        Me.Label67.TabIndex = 433
        Me.Label67.Text = "Stop Bit"
        Me.CB_Stopbit.FormattingEnabled = True
        Me.CB_Stopbit.Items.AddRange(New Object() {"1", "2"})
        Me.CB_Stopbit.Location = New System.Drawing.Point(139, 87)
        Me.CB_Stopbit.Name = "CB_Stopbit"
        Me.CB_Stopbit.Size = New System.Drawing.Size(73, 21)
        Me.CB_Stopbit.TabIndex = 434
        Me.L_CommPort.AutoSize = True
        Me.L_CommPort.Location = New System.Drawing.Point(14, 18)
        Me.L_CommPort.Name = "L_CommPort"
        Me.L_CommPort.Size = New System.Drawing.Size(58, 13)
        Me.L_CommPort.TabIndex = 424
        Me.L_CommPort.Text = "Comm Port"
        Me.L_CommPort.Visible = False
        Me.CB_BaudRate.FormattingEnabled = True
        Me.CB_BaudRate.Items.AddRange(New Object() {"2400", "9600", "19200", "38400", "57600", "115200"})
        Me.CB_BaudRate.Location = New System.Drawing.Point(139, 39)
        Me.CB_BaudRate.Name = "CB_BaudRate"
        Me.CB_BaudRate.Size = New System.Drawing.Size(73, 21)
        Me.CB_BaudRate.TabIndex = 426
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 427
        Me.Label11.Text = "Baud Rate"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(39, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 428
        Me.Label12.Text = "Parity"
        Me.CB_Parity.FormattingEnabled = True
        Me.CB_Parity.Items.AddRange(New Object() {"NONE", "ODD", "EVEN"})
        Me.CB_Parity.Location = New System.Drawing.Point(139, 63)
        Me.CB_Parity.Name = "CB_Parity"
        Me.CB_Parity.Size = New System.Drawing.Size(73, 21)
        Me.CB_Parity.TabIndex = 430
        Me.B_ChangeComm.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ChangeComm.Location = New System.Drawing.Point(6, 108)
        Me.B_ChangeComm.Name = "B_ChangeComm"
        Me.B_ChangeComm.Size = New System.Drawing.Size(112, 23)
        Me.B_ChangeComm.TabIndex = 432
        Me.B_ChangeComm.Text = "Update Comm Port"
        Me.B_ChangeComm.UseVisualStyleBackColor = False
        Me.B_ChangeComm.Visible = False
        Me.GB_USB.Controls.Add(Me.L_RST)
        Me.GB_USB.Controls.Add(Me.CBX_USB)
        Me.GB_USB.Controls.Add(Me.optHoldOutput)
        Me.GB_USB.Controls.Add(Me.cmdHoldReportBufferSize)
        Me.GB_USB.Controls.Add(Me.chkUseControlTransfersOnly)
        Me.GB_USB.Controls.Add(Me.cmdFindDevice)
        Me.GB_USB.Controls.Add(Me.txtHoldReportBufferSize)
        Me.GB_USB.Controls.Add(Me.txtVendorID)
        Me.GB_USB.Controls.Add(Me.txtProductID)
        Me.GB_USB.Location = New System.Drawing.Point(14, 32)
        Me.GB_USB.Name = "GB_USB"
        Me.GB_USB.Size = New System.Drawing.Size(233, 47)
        Me.GB_USB.TabIndex = 440
        Me.GB_USB.TabStop = False
        Me.GB_USB.Text = "USB Setup"
        Me.L_RST.AutoSize = True
        Me.L_RST.Location = New System.Drawing.Point(134, 19)
        Me.L_RST.Name = "L_RST"
        Me.L_RST.Size = New System.Drawing.Size(59, 13)
        Me.L_RST.TabIndex = 450
        Me.L_RST.Text = "RST_6001"
        Me.L_RST.Visible = False
        Me.CBX_USB.AutoSize = True
        Me.CBX_USB.Checked = True
        Me.CBX_USB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_USB.Location = New System.Drawing.Point(8, 19)
        Me.CBX_USB.Name = "CBX_USB"
        Me.CBX_USB.Size = New System.Drawing.Size(123, 17)
        Me.CBX_USB.TabIndex = 437
        Me.CBX_USB.Text = "USB Communication"
        Me.CBX_USB.UseVisualStyleBackColor = True
        Me.optHoldOutput.Checked = True
        Me.optHoldOutput.Location = New System.Drawing.Point(243, 32)
        Me.optHoldOutput.Name = "optHoldOutput"
        Me.optHoldOutput.Size = New System.Drawing.Size(198, 24)
        Me.optHoldOutput.TabIndex = 439
        Me.optHoldOutput.TabStop = True
        Me.optHoldOutput.Text = "Exchange Hold and Output Reports"
        Me.cmdHoldReportBufferSize.Location = New System.Drawing.Point(244, 97)
        Me.cmdHoldReportBufferSize.Name = "cmdHoldReportBufferSize"
        Me.cmdHoldReportBufferSize.Size = New System.Drawing.Size(119, 26)
        Me.cmdHoldReportBufferSize.TabIndex = 444
        Me.cmdHoldReportBufferSize.Text = "Change Buffer Size"
        Me.chkUseControlTransfersOnly.Checked = True
        Me.chkUseControlTransfersOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseControlTransfersOnly.Location = New System.Drawing.Point(8, 47)
        Me.chkUseControlTransfersOnly.Name = "chkUseControlTransfersOnly"
        Me.chkUseControlTransfersOnly.Size = New System.Drawing.Size(194, 24)
        Me.chkUseControlTransfersOnly.TabIndex = 445
        Me.chkUseControlTransfersOnly.Text = "Use ControlTransfers Only"
        Me.cmdFindDevice.Location = New System.Drawing.Point(245, 69)
        Me.cmdFindDevice.Name = "cmdFindDevice"
        Me.cmdFindDevice.Size = New System.Drawing.Size(119, 30)
        Me.cmdFindDevice.TabIndex = 438
        Me.cmdFindDevice.Text = "Find My Device"
        Me.cmdFindDevice.Visible = False
        Me.txtHoldReportBufferSize.Location = New System.Drawing.Point(366, 72)
        Me.txtHoldReportBufferSize.Name = "txtHoldReportBufferSize"
        Me.txtHoldReportBufferSize.Size = New System.Drawing.Size(44, 20)
        Me.txtHoldReportBufferSize.TabIndex = 442
        Me.txtVendorID.Location = New System.Drawing.Point(257, 70)
        Me.txtVendorID.Name = "txtVendorID"
        Me.txtVendorID.Size = New System.Drawing.Size(42, 20)
        Me.txtVendorID.TabIndex = 442
        Me.txtVendorID.Text = "1FC9"
        Me.txtProductID.Location = New System.Drawing.Point(305, 71)
        Me.txtProductID.Name = "txtProductID"
        Me.txtProductID.Size = New System.Drawing.Size(50, 20)
        Me.txtProductID.TabIndex = 443
        Me.txtProductID.Text = "0003"
        Me.B_CommConfigClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CommConfigClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CommConfigClose.Location = New System.Drawing.Point(432, 421)
        Me.B_CommConfigClose.Name = "B_CommConfigClose"
        Me.B_CommConfigClose.Size = New System.Drawing.Size(80, 23)
        Me.B_CommConfigClose.TabIndex = 436
        Me.B_CommConfigClose.Text = "CLOSE"
        Me.B_CommConfigClose.UseVisualStyleBackColor = False
        Me.B_SaveConfig.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SaveConfig.Location = New System.Drawing.Point(299, 421)
        Me.B_SaveConfig.Name = "B_SaveConfig"
        Me.B_SaveConfig.Size = New System.Drawing.Size(125, 23)
        Me.B_SaveConfig.TabIndex = 435
        Me.B_SaveConfig.Text = "Save Configuration"
        Me.B_SaveConfig.UseVisualStyleBackColor = False
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(159, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(239, 19)
        Me.Label10.TabIndex = 425
        Me.Label10.Text = "Communication Configuration"
        Me.CBX_ProbeRunner.AutoSize = True
        Me.CBX_ProbeRunner.Location = New System.Drawing.Point(12, 14)
        Me.CBX_ProbeRunner.Name = "CBX_ProbeRunner"
        Me.CBX_ProbeRunner.Size = New System.Drawing.Size(149, 17)
        Me.CBX_ProbeRunner.TabIndex = 421
        Me.CBX_ProbeRunner.Text = "Continual Reading Sensor"
        Me.CBX_ProbeRunner.UseVisualStyleBackColor = True
        Me.CBX_ProbeRunner.Visible = False
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1200, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 19)
        Me.Label15.TabIndex = 421
        Me.Label15.Visible = False
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1296, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 19)
        Me.Label16.TabIndex = 426
        Me.Timer2.Interval = 1000
        Me.MS_Main.BackColor = System.Drawing.Color.SkyBlue
        Me.MS_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MI_Configure, Me.ToolsToolStripMenuItem, Me.MI_View, Me.MI_Production, Me.MI_InternalLoggingM, Me.MI_Database, Me.MI_Help, Me.MI_STARTCommunication})
        Me.MS_Main.Location = New System.Drawing.Point(0, 0)
        Me.MS_Main.Name = "MS_Main"
        Me.MS_Main.Size = New System.Drawing.Size(3167, 25)
        Me.MS_Main.Stretch = False
        Me.MS_Main.TabIndex = 434
        Me.MS_Main.Text = "MenuStrip1"
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_LoadValues, Me.MI_SaveValue, Me.ToolStripSeparator1, Me.LoadDataPointsToolStripMenuItem, Me.SaveDataPointsToolStripMenuItem, Me.ToolStripSeparator2, Me.PageSetupToolStripMenuItem, Me.MI_Exit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 21)
        Me.FileToolStripMenuItem.Text = "File"
        Me.MI_LoadValues.Name = "MI_LoadValues"
        Me.MI_LoadValues.Size = New System.Drawing.Size(171, 22)
        Me.MI_LoadValues.Text = "Load Mode Values"
        Me.MI_SaveValue.Name = "MI_SaveValue"
        Me.MI_SaveValue.Size = New System.Drawing.Size(171, 22)
        Me.MI_SaveValue.Text = "Save Mode Values"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        Me.ToolStripSeparator1.Visible = False
        Me.LoadDataPointsToolStripMenuItem.Name = "LoadDataPointsToolStripMenuItem"
        Me.LoadDataPointsToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.LoadDataPointsToolStripMenuItem.Text = "Load Data Points"
        Me.LoadDataPointsToolStripMenuItem.Visible = False
        Me.SaveDataPointsToolStripMenuItem.Name = "SaveDataPointsToolStripMenuItem"
        Me.SaveDataPointsToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveDataPointsToolStripMenuItem.Text = "Save Data Points"
        Me.SaveDataPointsToolStripMenuItem.Visible = False
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        Me.ToolStripSeparator2.Visible = False
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        Me.PageSetupToolStripMenuItem.Visible = False
        Me.MI_Exit.Name = "MI_Exit"
        Me.MI_Exit.Size = New System.Drawing.Size(171, 22)
        Me.MI_Exit.Text = "Exit"
        Me.MI_Configure.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommunicationToolStripMenuItem, Me.MI_ProductionSetup, Me.MI_Setup})
        Me.MI_Configure.Name = "MI_Configure"
        Me.MI_Configure.Size = New System.Drawing.Size(72, 21)
        Me.MI_Configure.Text = "Configure"
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        Me.CommunicationToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CommunicationToolStripMenuItem.Text = "Communication"
        Me.MI_ProductionSetup.Name = "MI_ProductionSetup"
        Me.MI_ProductionSetup.Size = New System.Drawing.Size(206, 22)
        Me.MI_ProductionSetup.Text = "Production"
        Me.MI_ProductionSetup.Visible = False
        Me.MI_Setup.Name = "MI_Setup"
        Me.MI_Setup.Size = New System.Drawing.Size(206, 22)
        Me.MI_Setup.Text = "Setup Chart and Logging"
        Me.MI_Setup.Visible = False
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_RawRegisters, Me.ProbeRunnerToolStripMenuItem, Me.MI_ShowCommunication, Me.MI_MonitorRS485Comm, Me.MI_ShowUnitConverter, Me.MI_Polynomial})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 21)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        Me.MI_RawRegisters.Name = "MI_RawRegisters"
        Me.MI_RawRegisters.Size = New System.Drawing.Size(199, 22)
        Me.MI_RawRegisters.Text = "Raw Registers"
        Me.ProbeRunnerToolStripMenuItem.Name = "ProbeRunnerToolStripMenuItem"
        Me.ProbeRunnerToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ProbeRunnerToolStripMenuItem.Text = "Probe Runner"
        Me.ProbeRunnerToolStripMenuItem.Visible = False
        Me.MI_ShowCommunication.Name = "MI_ShowCommunication"
        Me.MI_ShowCommunication.Size = New System.Drawing.Size(199, 22)
        Me.MI_ShowCommunication.Text = "Show Communication"
        Me.MI_MonitorRS485Comm.Name = "MI_MonitorRS485Comm"
        Me.MI_MonitorRS485Comm.Size = New System.Drawing.Size(199, 22)
        Me.MI_MonitorRS485Comm.Text = "Monitor RS-485 Comm "
        Me.MI_MonitorRS485Comm.Visible = False
        Me.MI_ShowUnitConverter.Name = "MI_ShowUnitConverter"
        Me.MI_ShowUnitConverter.Size = New System.Drawing.Size(199, 22)
        Me.MI_ShowUnitConverter.Text = "Show Unit Converter"
        Me.MI_ShowUnitConverter.Visible = False
        Me.MI_Polynomial.Name = "MI_Polynomial"
        Me.MI_Polynomial.Size = New System.Drawing.Size(199, 22)
        Me.MI_Polynomial.Text = "Strapping Chart"
        Me.MI_View.CheckOnClick = True
        Me.MI_View.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Registers, Me.MI_BarGraph, Me.MI_LoggingChart})
        Me.MI_View.Name = "MI_View"
        Me.MI_View.Size = New System.Drawing.Size(44, 21)
        Me.MI_View.Text = "View"
        Me.MI_View.Visible = False
        Me.MI_Registers.Name = "MI_Registers"
        Me.MI_Registers.Size = New System.Drawing.Size(153, 22)
        Me.MI_Registers.Text = "Sensors"
        Me.MI_BarGraph.Name = "MI_BarGraph"
        Me.MI_BarGraph.Size = New System.Drawing.Size(153, 22)
        Me.MI_BarGraph.Text = "Bar Graphic"
        Me.MI_LoggingChart.Name = "MI_LoggingChart"
        Me.MI_LoggingChart.Size = New System.Drawing.Size(153, 22)
        Me.MI_LoggingChart.Text = "Logging & Chart"
        Me.MI_Production.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_WorkOrderCreate, Me.MI_WorkOrderEdit, Me.MI_ProductCreate, Me.MI_ProductEdit, Me.MI_LoadModesThenSave, Me.MI_AutoCalibrate, Me.MI_SetDefaults, Me.ToolStripMenuItem2, Me.MI_CheckSensitivty, Me.MI_LoadStartupParameters, Me.MI_DefaultTo175Feet})
        Me.MI_Production.Name = "MI_Production"
        Me.MI_Production.Size = New System.Drawing.Size(78, 21)
        Me.MI_Production.Text = "Production"
        Me.MI_Production.Visible = False
        Me.MI_WorkOrderCreate.Name = "MI_WorkOrderCreate"
        Me.MI_WorkOrderCreate.Size = New System.Drawing.Size(243, 22)
        Me.MI_WorkOrderCreate.Text = "Work Order CREATE"
        Me.MI_WorkOrderEdit.Name = "MI_WorkOrderEdit"
        Me.MI_WorkOrderEdit.Size = New System.Drawing.Size(243, 22)
        Me.MI_WorkOrderEdit.Text = "Work Order EDIT"
        Me.MI_ProductCreate.Name = "MI_ProductCreate"
        Me.MI_ProductCreate.Size = New System.Drawing.Size(243, 22)
        Me.MI_ProductCreate.Text = "Product CREATE"
        Me.MI_ProductEdit.Name = "MI_ProductEdit"
        Me.MI_ProductEdit.Size = New System.Drawing.Size(243, 22)
        Me.MI_ProductEdit.Text = "Product EDIT"
        Me.MI_LoadModesThenSave.Enabled = False
        Me.MI_LoadModesThenSave.Name = "MI_LoadModesThenSave"
        Me.MI_LoadModesThenSave.Size = New System.Drawing.Size(243, 22)
        Me.MI_LoadModesThenSave.Text = "Load modes then save to sensor"
        Me.MI_LoadModesThenSave.Visible = False
        Me.MI_AutoCalibrate.Name = "MI_AutoCalibrate"
        Me.MI_AutoCalibrate.Size = New System.Drawing.Size(243, 22)
        Me.MI_AutoCalibrate.Text = "Auto Calibrate"
        Me.MI_AutoCalibrate.Visible = False
        Me.MI_SetDefaults.Name = "MI_SetDefaults"
        Me.MI_SetDefaults.Size = New System.Drawing.Size(243, 22)
        Me.MI_SetDefaults.Text = "Set Defaults"
        Me.MI_SetDefaults.Visible = False
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem2.Text = " "
        Me.ToolStripMenuItem2.Visible = False
        Me.MI_CheckSensitivty.Name = "MI_CheckSensitivty"
        Me.MI_CheckSensitivty.Size = New System.Drawing.Size(243, 22)
        Me.MI_CheckSensitivty.Text = "Check Sensitivty"
        Me.MI_CheckSensitivty.Visible = False
        Me.MI_LoadStartupParameters.Name = "MI_LoadStartupParameters"
        Me.MI_LoadStartupParameters.Size = New System.Drawing.Size(243, 22)
        Me.MI_LoadStartupParameters.Text = "Fast Responce"
        Me.MI_LoadStartupParameters.Visible = False
        Me.MI_DefaultTo175Feet.Name = "MI_DefaultTo175Feet"
        Me.MI_DefaultTo175Feet.Size = New System.Drawing.Size(243, 22)
        Me.MI_DefaultTo175Feet.Text = "Default to 17.5 feet"
        Me.MI_DefaultTo175Feet.Visible = False
        Me.MI_InternalLoggingM.Name = "MI_InternalLoggingM"
        Me.MI_InternalLoggingM.Size = New System.Drawing.Size(106, 21)
        Me.MI_InternalLoggingM.Text = "Internal Logging"
        Me.MI_InternalLoggingM.Visible = False
        Me.MI_Database.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_ProductParms, Me.MI_ShowProductParameters, Me.MI_WorkOrderSerial, Me.MI_GetSerialData})
        Me.MI_Database.Name = "MI_Database"
        Me.MI_Database.Size = New System.Drawing.Size(67, 21)
        Me.MI_Database.Text = "Database"
        Me.MI_Database.Visible = False
        Me.MI_ProductParms.Name = "MI_ProductParms"
        Me.MI_ProductParms.Size = New System.Drawing.Size(307, 22)
        Me.MI_ProductParms.Text = "Product Parmeters Default,LOW,HIGH Setup"
        Me.MI_ProductParms.Visible = False
        Me.MI_ShowProductParameters.Name = "MI_ShowProductParameters"
        Me.MI_ShowProductParameters.Size = New System.Drawing.Size(307, 22)
        Me.MI_ShowProductParameters.Text = "Show Current Product Defaults"
        Me.MI_WorkOrderSerial.Name = "MI_WorkOrderSerial"
        Me.MI_WorkOrderSerial.Size = New System.Drawing.Size(307, 22)
        Me.MI_WorkOrderSerial.Text = "Work Order Serial Numbers"
        Me.MI_GetSerialData.Name = "MI_GetSerialData"
        Me.MI_GetSerialData.Size = New System.Drawing.Size(307, 22)
        Me.MI_GetSerialData.Text = "Serial Number Lookup"
        Me.MI_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_QuickStart, Me.MI_About})
        Me.MI_Help.Name = "MI_Help"
        Me.MI_Help.Size = New System.Drawing.Size(44, 21)
        Me.MI_Help.Text = "Help"
        Me.MI_QuickStart.Name = "MI_QuickStart"
        Me.MI_QuickStart.Size = New System.Drawing.Size(132, 22)
        Me.MI_QuickStart.Text = "Quick Start"
        Me.MI_About.Name = "MI_About"
        Me.MI_About.Size = New System.Drawing.Size(132, 22)
        Me.MI_About.Text = "About"
        Me.MI_STARTCommunication.BackColor = System.Drawing.Color.Green
        Me.MI_STARTCommunication.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MI_STARTCommunication.Name = "MI_STARTCommunication"
        Me.MI_STARTCommunication.Size = New System.Drawing.Size(161, 21)
        Me.MI_STARTCommunication.Text = "START Communication"
        Me.CBX_LargeScreen.AutoSize = True
        Me.CBX_LargeScreen.Location = New System.Drawing.Point(80, 60)
        Me.CBX_LargeScreen.Name = "CBX_LargeScreen"
        Me.CBX_LargeScreen.Size = New System.Drawing.Size(120, 17)
        Me.CBX_LargeScreen.TabIndex = 446
        Me.CBX_LargeScreen.Text = "Show Large Screen"
        Me.CBX_LargeScreen.UseVisualStyleBackColor = True
        Me.CBX_LargeScreen.Visible = False
        Me.CBX_LargeGraphic.AutoSize = True
        Me.CBX_LargeGraphic.Location = New System.Drawing.Point(80, 44)
        Me.CBX_LargeGraphic.Name = "CBX_LargeGraphic"
        Me.CBX_LargeGraphic.Size = New System.Drawing.Size(123, 17)
        Me.CBX_LargeGraphic.TabIndex = 445
        Me.CBX_LargeGraphic.Text = "Show Large Graphic"
        Me.CBX_LargeGraphic.UseVisualStyleBackColor = True
        Me.CBX_LargeGraphic.Visible = False
        Me.CBX_Graphic.AutoSize = True
        Me.CBX_Graphic.Location = New System.Drawing.Point(80, 29)
        Me.CBX_Graphic.Name = "CBX_Graphic"
        Me.CBX_Graphic.Size = New System.Drawing.Size(93, 17)
        Me.CBX_Graphic.TabIndex = 443
        Me.CBX_Graphic.Text = "Show Graphic"
        Me.CBX_Graphic.UseVisualStyleBackColor = True
        Me.CBX_Graphic.Visible = False
        Me.PB_LargeGraphic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_LargeGraphic.Location = New System.Drawing.Point(44, 31)
        Me.PB_LargeGraphic.Name = "PB_LargeGraphic"
        Me.PB_LargeGraphic.Size = New System.Drawing.Size(900, 701)
        Me.PB_LargeGraphic.TabIndex = 446
        Me.PB_LargeGraphic.TabStop = False
        Me.PB_LargeGraphic.UseWaitCursor = True
        Me.P_LargeGraphic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_LargeGraphic.Controls.Add(Me.L_LargeGraphic)
        Me.P_LargeGraphic.Controls.Add(Me.L_LargeMaxGraghic)
        Me.P_LargeGraphic.Controls.Add(Me.Label25)
        Me.P_LargeGraphic.Controls.Add(Me.Label23)
        Me.P_LargeGraphic.Controls.Add(Me.PB_LargeGraphic)
        Me.P_LargeGraphic.Location = New System.Drawing.Point(1484, 298)
        Me.P_LargeGraphic.Name = "P_LargeGraphic"
        Me.P_LargeGraphic.Size = New System.Drawing.Size(948, 742)
        Me.P_LargeGraphic.TabIndex = 447
        Me.P_LargeGraphic.Visible = False
        Me.L_LargeGraphic.AutoSize = True
        Me.L_LargeGraphic.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LargeGraphic.Location = New System.Drawing.Point(377, 7)
        Me.L_LargeGraphic.Name = "L_LargeGraphic"
        Me.L_LargeGraphic.Size = New System.Drawing.Size(189, 19)
        Me.L_LargeGraphic.TabIndex = 544
        Me.L_LargeGraphic.Text = "Sensor 1 Large Graphic"
        Me.L_LargeMaxGraghic.AutoSize = True
        Me.L_LargeMaxGraghic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LargeMaxGraghic.Location = New System.Drawing.Point(4, 31)
        Me.L_LargeMaxGraghic.Name = "L_LargeMaxGraghic"
        Me.L_LargeMaxGraghic.Size = New System.Drawing.Size(37, 14)
        Me.L_LargeMaxGraghic.TabIndex = 545
        Me.L_LargeMaxGraghic.Text = "00000"
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 360)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 14)
        Me.Label25.TabIndex = 544
        Me.Label25.Text = "Range"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(15, 718)
        Me.Label23.Name = "Label23"
    End Sub

End Class
