Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(67, 26)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(112, 19)
        Me.Label81.TabIndex = 421
        Me.Label81.Text = "Please Wait !!!"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(6, 4)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(203, 19)
        Me.Label146.TabIndex = 420
        Me.Label146.Text = "Start Probe Runner (now)"
        '
        'P_TestProbeRunner
        '
        Me.P_TestProbeRunner.BackColor = System.Drawing.Color.Yellow
        Me.P_TestProbeRunner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_TestProbeRunner.Controls.Add(Me.Label49)
        Me.P_TestProbeRunner.Controls.Add(Me.Label50)
        Me.P_TestProbeRunner.Location = New System.Drawing.Point(2254, 40)
        Me.P_TestProbeRunner.Name = "P_TestProbeRunner"
        Me.P_TestProbeRunner.Size = New System.Drawing.Size(230, 49)
        Me.P_TestProbeRunner.TabIndex = 453
        Me.P_TestProbeRunner.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(67, 26)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 19)
        Me.Label49.TabIndex = 421
        Me.Label49.Text = "Please Wait !!!"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(6, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(203, 19)
        Me.Label50.TabIndex = 420
        Me.Label50.Text = "Start Probe Runner (now)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(14, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(82, 13)
        Me.Label44.TabIndex = 493
        Me.Label44.Text = "Max. Difference"
        '
        'P_test
        '
        Me.P_test.BackColor = System.Drawing.Color.Silver
        Me.P_test.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_test.Controls.Add(Me.P_Final)
        Me.P_test.Controls.Add(Me.CB_WorkOrders)
        Me.P_test.Controls.Add(Me.P_MPR)
        Me.P_test.Controls.Add(Me.CB_Products)
        Me.P_test.Controls.Add(Me.Label19)
        Me.P_test.Controls.Add(Me.CB_TestType)
        Me.P_test.Controls.Add(Me.Label78)
        Me.P_test.Controls.Add(Me.B_ProductLoad)
        Me.P_test.Location = New System.Drawing.Point(0, 26)
        Me.P_test.Name = "P_test"
        Me.P_test.Size = New System.Drawing.Size(1040, 42)
        Me.P_test.TabIndex = 494
        Me.P_test.Visible = False
        '
        'P_Final
        '
        Me.P_Final.Controls.Add(Me.Label103)
        Me.P_Final.Controls.Add(Me.B_SaveSerial)
        Me.P_Final.Controls.Add(Me.B_ChangeSennum)
        Me.P_Final.Controls.Add(Me.Label52)
        Me.P_Final.Controls.Add(Me.Label102)
        Me.P_Final.Controls.Add(Me.B_Default)
        Me.P_Final.Controls.Add(Me.TB_ChangeSennum)
        Me.P_Final.Controls.Add(Me.TB_SernumSave)
        Me.P_Final.Location = New System.Drawing.Point(719, -1)
        Me.P_Final.Name = "P_Final"
        Me.P_Final.Size = New System.Drawing.Size(313, 40)
        Me.P_Final.TabIndex = 565
        Me.P_Final.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(237, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(61, 13)
        Me.Label103.TabIndex = 561
        Me.Label103.Text = "Change S#"
        '
        'B_SaveSerial
        '
        Me.B_SaveSerial.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveSerial.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SaveSerial.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SaveSerial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SaveSerial.Location = New System.Drawing.Point(159, 3)
        Me.B_SaveSerial.Name = "B_SaveSerial"
        Me.B_SaveSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SaveSerial.Size = New System.Drawing.Size(73, 31)
        Me.B_SaveSerial.TabIndex = 552
        Me.B_SaveSerial.Text = "Save Serial Number"
        Me.B_SaveSerial.UseVisualStyleBackColor = False
        '
        'B_ChangeSennum
        '
        Me.B_ChangeSennum.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ChangeSennum.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_ChangeSennum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ChangeSennum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_ChangeSennum.Location = New System.Drawing.Point(294, 13)
        Me.B_ChangeSennum.Name = "B_ChangeSennum"
        Me.B_ChangeSennum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_ChangeSennum.Size = New System.Drawing.Size(15, 20)
        Me.B_ChangeSennum.TabIndex = 568
        Me.B_ChangeSennum.Text = "C"
        Me.B_ChangeSennum.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(74, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(73, 13)
        Me.Label52.TabIndex = 454
        Me.Label52.Text = "Serial Number"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(266, 18)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(25, 13)
        Me.Label102.TabIndex = 561
        Me.Label102.Text = "to 1"
        '
        'B_Default
        '
        Me.B_Default.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Default.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Default.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Default.Location = New System.Drawing.Point(5, 7)
        Me.B_Default.Name = "B_Default"
        Me.B_Default.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Default.Size = New System.Drawing.Size(57, 25)
        Me.B_Default.TabIndex = 560
        Me.B_Default.Text = "Default"
        Me.B_Default.UseVisualStyleBackColor = False
        '
        'TB_ChangeSennum
        '
        Me.TB_ChangeSennum.AcceptsReturn = True
        Me.TB_ChangeSennum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_ChangeSennum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ChangeSennum.Location = New System.Drawing.Point(240, 17)
        Me.TB_ChangeSennum.Name = "TB_ChangeSennum"
        Me.TB_ChangeSennum.Size = New System.Drawing.Size(20, 15)
        Me.TB_ChangeSennum.TabIndex = 567
        Me.TB_ChangeSennum.Text = "10"
        Me.TB_ChangeSennum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_SernumSave
        '
        Me.TB_SernumSave.AcceptsReturn = True
        Me.TB_SernumSave.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_SernumSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SernumSave.Location = New System.Drawing.Point(67, 16)
        Me.TB_SernumSave.Name = "TB_SernumSave"
        Me.TB_SernumSave.Size = New System.Drawing.Size(91, 15)
        Me.TB_SernumSave.TabIndex = 455
        Me.TB_SernumSave.Text = "MPR0000001"
        Me.TB_SernumSave.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_WorkOrders
        '
        Me.CB_WorkOrders.FormattingEnabled = True
        Me.CB_WorkOrders.Location = New System.Drawing.Point(103, 16)
        Me.CB_WorkOrders.Name = "CB_WorkOrders"
        Me.CB_WorkOrders.Size = New System.Drawing.Size(79, 21)
        Me.CB_WorkOrders.TabIndex = 573
        '
        'P_MPR
        '
        Me.P_MPR.BackColor = System.Drawing.Color.Silver
        Me.P_MPR.Controls.Add(Me.B_TempCal)
        Me.P_MPR.Controls.Add(Me.B_AutoCalibrate)
        Me.P_MPR.Controls.Add(Me.Label79)
        Me.P_MPR.Controls.Add(Me.Label80)
        Me.P_MPR.Controls.Add(Me.TB_RoomTemp)
        Me.P_MPR.Location = New System.Drawing.Point(494, -1)
        Me.P_MPR.Name = "P_MPR"
        Me.P_MPR.Size = New System.Drawing.Size(226, 40)
        Me.P_MPR.TabIndex = 571
        '
        'B_TempCal
        '
        Me.B_TempCal.BackColor = System.Drawing.Color.PeachPuff
        Me.B_TempCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_TempCal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_TempCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_TempCal.Location = New System.Drawing.Point(148, 7)
        Me.B_TempCal.Name = "B_TempCal"
        Me.B_TempCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_TempCal.Size = New System.Drawing.Size(73, 25)
        Me.B_TempCal.TabIndex = 544
        Me.B_TempCal.Text = "Set Temp."
        Me.B_TempCal.UseVisualStyleBackColor = False
        '
        'B_AutoCalibrate
        '
        Me.B_AutoCalibrate.BackColor = System.Drawing.Color.PeachPuff
        Me.B_AutoCalibrate.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_AutoCalibrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_AutoCalibrate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_AutoCalibrate.Location = New System.Drawing.Point(7, 9)
        Me.B_AutoCalibrate.Name = "B_AutoCalibrate"
        Me.B_AutoCalibrate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_AutoCalibrate.Size = New System.Drawing.Size(77, 23)
        Me.B_AutoCalibrate.TabIndex = 553
        Me.B_AutoCalibrate.Text = "Calibrate"
        Me.B_AutoCalibrate.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(90, 2)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(58, 13)
        Me.Label79.TabIndex = 558
        Me.Label79.Text = "Tempature"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(125, 17)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 13)
        Me.Label80.TabIndex = 561
        Me.Label80.Text = "°c"
        '
        'TB_RoomTemp
        '
        Me.TB_RoomTemp.AcceptsReturn = True
        Me.TB_RoomTemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_RoomTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_RoomTemp.Location = New System.Drawing.Point(93, 16)
        Me.TB_RoomTemp.Name = "TB_RoomTemp"
        Me.TB_RoomTemp.Size = New System.Drawing.Size(30, 15)
        Me.TB_RoomTemp.TabIndex = 559
        Me.TB_RoomTemp.Text = "24"
        Me.TB_RoomTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_Products
        '
        Me.CB_Products.Enabled = False
        Me.CB_Products.FormattingEnabled = True
        Me.CB_Products.Location = New System.Drawing.Point(191, 16)
        Me.CB_Products.Name = "CB_Products"
        Me.CB_Products.Size = New System.Drawing.Size(235, 21)
        Me.CB_Products.TabIndex = 572
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(277, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 562
        Me.Label19.Text = "Products"
        '
        'CB_TestType
        '
        Me.CB_TestType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_TestType.FormattingEnabled = True
        Me.CB_TestType.Items.AddRange(New Object() {"Final Test", "Stem Test"})
        Me.CB_TestType.Location = New System.Drawing.Point(5, 14)
        Me.CB_TestType.Name = "CB_TestType"
        Me.CB_TestType.Size = New System.Drawing.Size(95, 24)
        Me.CB_TestType.TabIndex = 566
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(114, 1)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(62, 13)
        Me.Label78.TabIndex = 556
        Me.Label78.Text = "Work Order"
        '
        'B_ProductLoad
        '
        Me.B_ProductLoad.BackColor = System.Drawing.Color.Aqua
        Me.B_ProductLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_ProductLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ProductLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_ProductLoad.Location = New System.Drawing.Point(432, 8)
        Me.B_ProductLoad.Name = "B_ProductLoad"
        Me.B_ProductLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_ProductLoad.Size = New System.Drawing.Size(56, 25)
        Me.B_ProductLoad.TabIndex = 555
        Me.B_ProductLoad.Text = "Load"
        Me.B_ProductLoad.UseVisualStyleBackColor = False
        '
        'CB_Product
        '
        Me.CB_Product.FormattingEnabled = True
        Me.CB_Product.Location = New System.Drawing.Point(361, 55)
        Me.CB_Product.Name = "CB_Product"
        Me.CB_Product.Size = New System.Drawing.Size(199, 20)
        Me.CB_Product.TabIndex = 554
        '
        'TB_CalDiff
        '
        Me.TB_CalDiff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_CalDiff.Location = New System.Drawing.Point(7, 29)
        Me.TB_CalDiff.Name = "TB_CalDiff"
        Me.TB_CalDiff.Size = New System.Drawing.Size(40, 13)
        Me.TB_CalDiff.TabIndex = 548
        '
        'TB_Diff
        '
        Me.TB_Diff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Diff.Location = New System.Drawing.Point(7, 44)
        Me.TB_Diff.Name = "TB_Diff"
        Me.TB_Diff.Size = New System.Drawing.Size(40, 13)
        Me.TB_Diff.TabIndex = 547
        '
        'B_Stop
        '
        Me.B_Stop.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Stop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Stop.Location = New System.Drawing.Point(88, 31)
        Me.B_Stop.Name = "B_Stop"
        Me.B_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Stop.Size = New System.Drawing.Size(46, 25)
        Me.B_Stop.TabIndex = 550
        Me.B_Stop.Text = "Stop"
        Me.B_Stop.UseVisualStyleBackColor = False
        '
        'P_TestSenstivity
        '
        Me.P_TestSenstivity.BackColor = System.Drawing.Color.Yellow
        Me.P_TestSenstivity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_TestSenstivity.Controls.Add(Me.TB_CalDiff)
        Me.P_TestSenstivity.Controls.Add(Me.TB_Diff)
        Me.P_TestSenstivity.Controls.Add(Me.Label51)
        Me.P_TestSenstivity.Controls.Add(Me.B_Stop)
        Me.P_TestSenstivity.Location = New System.Drawing.Point(2271, 28)
        Me.P_TestSenstivity.Name = "P_TestSenstivity"
        Me.P_TestSenstivity.Size = New System.Drawing.Size(230, 65)
        Me.P_TestSenstivity.TabIndex = 495
        Me.P_TestSenstivity.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(26, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(172, 19)
        Me.Label51.TabIndex = 421
        Me.Label51.Text = "Testing Please Wait !!!"
        '
        'P_Communication
        '
        Me.P_Communication.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.P_Communication.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Communication.Controls.Add(Me.B_ClearComm)
        Me.P_Communication.Controls.Add(Me.B_RawData)
        Me.P_Communication.Controls.Add(Me.RTB_RawData)
        Me.P_Communication.Controls.Add(Me.TB_CommInfo)
        Me.P_Communication.Controls.Add(Me.B_TXRX_Size)
        Me.P_Communication.Controls.Add(Me.RTB_TXRX)
        Me.P_Communication.Location = New System.Drawing.Point(1047, 23)
        Me.P_Communication.MinimumSize = New System.Drawing.Size(330, 58)
        Me.P_Communication.Name = "P_Communication"
        Me.P_Communication.Size = New System.Drawing.Size(594, 102)
        Me.P_Communication.TabIndex = 500
        Me.P_Communication.Visible = False
        '
        'B_ClearComm
        '
        Me.B_ClearComm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_ClearComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ClearComm.Location = New System.Drawing.Point(292, 1)
        Me.B_ClearComm.Name = "B_ClearComm"
        Me.B_ClearComm.Size = New System.Drawing.Size(38, 18)
        Me.B_ClearComm.TabIndex = 505
        Me.B_ClearComm.Text = "Clear"
        Me.B_ClearComm.UseVisualStyleBackColor = True
        '
        'B_RawData
        '
        Me.B_RawData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_RawData.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_RawData.Location = New System.Drawing.Point(348, 43)
        Me.B_RawData.Name = "B_RawData"
        Me.B_RawData.Size = New System.Drawing.Size(85, 27)
        Me.B_RawData.TabIndex = 504
        Me.B_RawData.Text = "Raw Data"
        Me.B_RawData.UseVisualStyleBackColor = True
        '
        'RTB_RawData
        '
        Me.RTB_RawData.Location = New System.Drawing.Point(348, 72)
        Me.RTB_RawData.Name = "RTB_RawData"
        Me.RTB_RawData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTB_RawData.Size = New System.Drawing.Size(217, 442)
        Me.RTB_RawData.TabIndex = 503
        Me.RTB_RawData.Text = ""
        '
        'TB_CommInfo
        '
        Me.TB_CommInfo.Location = New System.Drawing.Point(45, 2)
        Me.TB_CommInfo.Name = "TB_CommInfo"
        Me.TB_CommInfo.Size = New System.Drawing.Size(246, 20)
        Me.TB_CommInfo.TabIndex = 255
        '
        'B_TXRX_Size
        '
        Me.B_TXRX_Size.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_TXRX_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_TXRX_Size.Location = New System.Drawing.Point(1, 1)
        Me.B_TXRX_Size.Name = "B_TXRX_Size"
        Me.B_TXRX_Size.Size = New System.Drawing.Size(38, 18)
        Me.B_TXRX_Size.TabIndex = 1
        Me.B_TXRX_Size.Text = "Full"
        Me.B_TXRX_Size.UseVisualStyleBackColor = True
        '
        'RTB_TXRX
        '
        Me.RTB_TXRX.Location = New System.Drawing.Point(8, 23)
        Me.RTB_TXRX.Name = "RTB_TXRX"
        Me.RTB_TXRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTB_TXRX.Size = New System.Drawing.Size(320, 32)
        Me.RTB_TXRX.TabIndex = 0
        Me.RTB_TXRX.Text = ""
        '
        'P_ProbeInfo
        '
        Me.P_ProbeInfo.Controls.Add(Me.B_ProbeInfo_Close)
        Me.P_ProbeInfo.Controls.Add(Me.RTB_probeinfo)
        Me.P_ProbeInfo.Controls.Add(Me.TB_DiffL)
        Me.P_ProbeInfo.Controls.Add(Me.Label44)
        Me.P_ProbeInfo.Location = New System.Drawing.Point(1357, 394)
        Me.P_ProbeInfo.Name = "P_ProbeInfo"
        Me.P_ProbeInfo.Size = New System.Drawing.Size(429, 700)
        Me.P_ProbeInfo.TabIndex = 501
        Me.P_ProbeInfo.Visible = False
        '
        'B_ProbeInfo_Close
        '
        Me.B_ProbeInfo_Close.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ProbeInfo_Close.Location = New System.Drawing.Point(329, 3)
        Me.B_ProbeInfo_Close.Name = "B_ProbeInfo_Close"
        Me.B_ProbeInfo_Close.Size = New System.Drawing.Size(80, 23)
        Me.B_ProbeInfo_Close.TabIndex = 464
        Me.B_ProbeInfo_Close.Text = "CLOSE"
        Me.B_ProbeInfo_Close.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PB_Blank)
        Me.Panel1.Controls.Add(Me.PB_Equation)
        Me.Panel1.Controls.Add(Me.PB_LinearTable)
        Me.Panel1.Controls.Add(Me.PB_SphereEnds)
        Me.Panel1.Controls.Add(Me.PB_Circle)
        Me.Panel1.Controls.Add(Me.PB_Rect_Weir)
        Me.Panel1.Controls.Add(Me.PB_RectC_Weir)
        Me.Panel1.Controls.Add(Me.PB_Pipe_Weir)
        Me.Panel1.Controls.Add(Me.PB_Triangle_weir)
        Me.Panel1.Controls.Add(Me.PB_Trap_Weir)
        Me.Panel1.Controls.Add(Me.PB_SphereTank)
        Me.Panel1.Controls.Add(Me.PB_Parshall_Flume)
        Me.Panel1.Controls.Add(Me.PB_Level)
        Me.Panel1.Controls.Add(Me.PB_Distance)
        Me.Panel1.Controls.Add(Me.PB_CutThroat_Flume)
        Me.Panel1.Controls.Add(Me.PB_Rectangle)
        Me.Panel1.Controls.Add(Me.PB_ConeBottom)
        Me.Panel1.Location = New System.Drawing.Point(2540, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1102, 977)
        Me.Panel1.TabIndex = 502
        Me.Panel1.Visible = False
        '
        'PB_Blank
        '
        Me.PB_Blank.BackColor = System.Drawing.Color.White
        Me.PB_Blank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB_Blank.Image = CType(resources.GetObject("PB_Blank.Image"), System.Drawing.Image)
        Me.PB_Blank.Location = New System.Drawing.Point(456, 602)
        Me.PB_Blank.Name = "PB_Blank"
        Me.PB_Blank.Size = New System.Drawing.Size(300, 94)
        Me.PB_Blank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Blank.TabIndex = 465
        Me.PB_Blank.TabStop = False
        '
        'PB_Equation
        '
        Me.PB_Equation.Image = CType(resources.GetObject("PB_Equation.Image"), System.Drawing.Image)
        Me.PB_Equation.Location = New System.Drawing.Point(247, 606)
        Me.PB_Equation.Name = "PB_Equation"
        Me.PB_Equation.Size = New System.Drawing.Size(185, 185)
        Me.PB_Equation.TabIndex = 149
        Me.PB_Equation.TabStop = False
        '
        'PB_LinearTable
        '
        Me.PB_LinearTable.Image = CType(resources.GetObject("PB_LinearTable.Image"), System.Drawing.Image)
        Me.PB_LinearTable.Location = New System.Drawing.Point(470, 406)
        Me.PB_LinearTable.Name = "PB_LinearTable"
        Me.PB_LinearTable.Size = New System.Drawing.Size(185, 185)
        Me.PB_LinearTable.TabIndex = 148
        Me.PB_LinearTable.TabStop = False
        '
        'PB_SphereEnds
        '
        Me.PB_SphereEnds.Image = CType(resources.GetObject("PB_SphereEnds.Image"), System.Drawing.Image)
        Me.PB_SphereEnds.Location = New System.Drawing.Point(50, 398)
        Me.PB_SphereEnds.Name = "PB_SphereEnds"
        Me.PB_SphereEnds.Size = New System.Drawing.Size(185, 185)
        Me.PB_SphereEnds.TabIndex = 146
        Me.PB_SphereEnds.TabStop = False
        '
        'PB_Circle
        '
        Me.PB_Circle.Image = CType(resources.GetObject("PB_Circle.Image"), System.Drawing.Image)
        Me.PB_Circle.Location = New System.Drawing.Point(32, 610)
        Me.PB_Circle.Name = "PB_Circle"
        Me.PB_Circle.Size = New System.Drawing.Size(185, 185)
        Me.PB_Circle.TabIndex = 145
        Me.PB_Circle.TabStop = False
        '
        'PB_Rect_Weir
        '
        Me.PB_Rect_Weir.Image = CType(resources.GetObject("PB_Rect_Weir.Image"), System.Drawing.Image)
        Me.PB_Rect_Weir.Location = New System.Drawing.Point(686, 390)
        Me.PB_Rect_Weir.Name = "PB_Rect_Weir"
        Me.PB_Rect_Weir.Size = New System.Drawing.Size(185, 185)
        Me.PB_Rect_Weir.TabIndex = 144
        Me.PB_Rect_Weir.TabStop = False
        '
        'PB_RectC_Weir
        '
        Me.PB_RectC_Weir.Image = CType(resources.GetObject("PB_RectC_Weir.Image"), System.Drawing.Image)
        Me.PB_RectC_Weir.Location = New System.Drawing.Point(686, 199)
        Me.PB_RectC_Weir.Name = "PB_RectC_Weir"
        Me.PB_RectC_Weir.Size = New System.Drawing.Size(185, 185)
        Me.PB_RectC_Weir.TabIndex = 143
        Me.PB_RectC_Weir.TabStop = False
        '
        'PB_Pipe_Weir
        '
        Me.PB_Pipe_Weir.Image = CType(resources.GetObject("PB_Pipe_Weir.Image"), System.Drawing.Image)
        Me.PB_Pipe_Weir.Location = New System.Drawing.Point(686, 11)
        Me.PB_Pipe_Weir.Name = "PB_Pipe_Weir"
        Me.PB_Pipe_Weir.Size = New System.Drawing.Size(185, 185)
        Me.PB_Pipe_Weir.TabIndex = 142
        Me.PB_Pipe_Weir.TabStop = False
        '
        'PB_Triangle_weir
        '
        Me.PB_Triangle_weir.Image = CType(resources.GetObject("PB_Triangle_weir.Image"), System.Drawing.Image)
        Me.PB_Triangle_weir.Location = New System.Drawing.Point(883, 200)
        Me.PB_Triangle_weir.Name = "PB_Triangle_weir"
        Me.PB_Triangle_weir.Size = New System.Drawing.Size(185, 185)
        Me.PB_Triangle_weir.TabIndex = 141
        Me.PB_Triangle_weir.TabStop = False
        '
        'PB_Trap_Weir
        '
        Me.PB_Trap_Weir.Image = CType(resources.GetObject("PB_Trap_Weir.Image"), System.Drawing.Image)
        Me.PB_Trap_Weir.Location = New System.Drawing.Point(883, 7)
        Me.PB_Trap_Weir.Name = "PB_Trap_Weir"
        Me.PB_Trap_Weir.Size = New System.Drawing.Size(185, 185)
        Me.PB_Trap_Weir.TabIndex = 140
        Me.PB_Trap_Weir.TabStop = False
        '
        'PB_SphereTank
        '
        Me.PB_SphereTank.Image = CType(resources.GetObject("PB_SphereTank.Image"), System.Drawing.Image)
        Me.PB_SphereTank.Location = New System.Drawing.Point(247, 5)
        Me.PB_SphereTank.Name = "PB_SphereTank"
        Me.PB_SphereTank.Size = New System.Drawing.Size(185, 185)
        Me.PB_SphereTank.TabIndex = 139
        Me.PB_SphereTank.TabStop = False
        '
        'PB_Parshall_Flume
        '
        Me.PB_Parshall_Flume.Image = CType(resources.GetObject("PB_Parshall_Flume.Image"), System.Drawing.Image)
        Me.PB_Parshall_Flume.Location = New System.Drawing.Point(467, 205)
        Me.PB_Parshall_Flume.Name = "PB_Parshall_Flume"
        Me.PB_Parshall_Flume.Size = New System.Drawing.Size(185, 185)
        Me.PB_Parshall_Flume.TabIndex = 138
        Me.PB_Parshall_Flume.TabStop = False
        '
        'PB_Level
        '
        Me.PB_Level.Image = CType(resources.GetObject("PB_Level.Image"), System.Drawing.Image)
        Me.PB_Level.Location = New System.Drawing.Point(3, 194)
        Me.PB_Level.Name = "PB_Level"
        Me.PB_Level.Size = New System.Drawing.Size(185, 185)
        Me.PB_Level.TabIndex = 137
        Me.PB_Level.TabStop = False
        '
        'PB_Distance
        '
        Me.PB_Distance.Image = CType(resources.GetObject("PB_Distance.Image"), System.Drawing.Image)
        Me.PB_Distance.Location = New System.Drawing.Point(3, 7)
        Me.PB_Distance.Name = "PB_Distance"
        Me.PB_Distance.Size = New System.Drawing.Size(185, 185)
        Me.PB_Distance.TabIndex = 136
        Me.PB_Distance.TabStop = False
        '
        'PB_CutThroat_Flume
        '
        Me.PB_CutThroat_Flume.Image = CType(resources.GetObject("PB_CutThroat_Flume.Image"), System.Drawing.Image)
        Me.PB_CutThroat_Flume.Location = New System.Drawing.Point(467, 15)
        Me.PB_CutThroat_Flume.Name = "PB_CutThroat_Flume"
        Me.PB_CutThroat_Flume.Size = New System.Drawing.Size(185, 185)
        Me.PB_CutThroat_Flume.TabIndex = 135
        Me.PB_CutThroat_Flume.TabStop = False
        '
        'PB_Rectangle
        '
        Me.PB_Rectangle.Image = CType(resources.GetObject("PB_Rectangle.Image"), System.Drawing.Image)
        Me.PB_Rectangle.Location = New System.Drawing.Point(247, 406)
        Me.PB_Rectangle.Name = "PB_Rectangle"
        Me.PB_Rectangle.Size = New System.Drawing.Size(185, 185)
        Me.PB_Rectangle.TabIndex = 134
        Me.PB_Rectangle.TabStop = False
        '
        'PB_ConeBottom
        '
        Me.PB_ConeBottom.Image = CType(resources.GetObject("PB_ConeBottom.Image"), System.Drawing.Image)
        Me.PB_ConeBottom.Location = New System.Drawing.Point(247, 199)
        Me.PB_ConeBottom.Name = "PB_ConeBottom"
        Me.PB_ConeBottom.Size = New System.Drawing.Size(185, 185)
        Me.PB_ConeBottom.TabIndex = 147
        Me.PB_ConeBottom.TabStop = False
        '
        'P_GrapgicLogging
        '
        Me.P_GrapgicLogging.Controls.Add(Me.CH_LineMain)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data1)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox28)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox29)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox30)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox25)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox26)
        Me.P_GrapgicLogging.Controls.Add(Me.TextBox27)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data5)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data7)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data6)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp20)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp21)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp16)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp17)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp18)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp19)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp15)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp14)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp13)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp12)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp11)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp10)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp9)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp8)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp7)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp6)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp5)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp4)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp3)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp2)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_TimeStamp1)
        Me.P_GrapgicLogging.Controls.Add(Me.LR_LeftGraphic)
        Me.P_GrapgicLogging.Controls.Add(Me.P_Control)
        Me.P_GrapgicLogging.Controls.Add(Me.L_PSI_Range)
        Me.P_GrapgicLogging.Controls.Add(Me.PB_psi_time)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data2)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data4)
        Me.P_GrapgicLogging.Controls.Add(Me.TB_S_data3)
        Me.P_GrapgicLogging.Controls.Add(Me.PB_Logo)
        Me.P_GrapgicLogging.Controls.Add(Me.DGV_GraphicLogging)
        Me.P_GrapgicLogging.Location = New System.Drawing.Point(1296, 442)
        Me.P_GrapgicLogging.Name = "P_GrapgicLogging"
        Me.P_GrapgicLogging.Size = New System.Drawing.Size(1040, 813)
        Me.P_GrapgicLogging.TabIndex = 518
        Me.P_GrapgicLogging.Visible = False
        '
        'CH_LineMain
        '
        ChartArea2.Name = "ChartArea1"
        Me.CH_LineMain.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.CH_LineMain.Legends.Add(Legend2)
        Me.CH_LineMain.Location = New System.Drawing.Point(3, 285)
        Me.CH_LineMain.Name = "CH_LineMain"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series3.Color = System.Drawing.Color.DeepSkyBlue
        Series3.Legend = "Legend1"
        Series3.Name = "Bottom"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series4.Color = System.Drawing.Color.DarkGray
        Series4.Legend = "Legend1"
        Series4.Name = "Top"
        Me.CH_LineMain.Series.Add(Series3)
        Me.CH_LineMain.Series.Add(Series4)
        Me.CH_LineMain.Size = New System.Drawing.Size(779, 517)
        Me.CH_LineMain.TabIndex = 531
        Me.CH_LineMain.Text = "Chart2"
        '
        'TB_S_data1
        '
        Me.TB_S_data1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data1.Location = New System.Drawing.Point(190, 162)
        Me.TB_S_data1.Name = "TB_S_data1"
        Me.TB_S_data1.Size = New System.Drawing.Size(400, 19)
        Me.TB_S_data1.TabIndex = 567
        Me.TB_S_data1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(531, 194)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(200, 19)
        Me.TextBox28.TabIndex = 566
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(531, 258)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(200, 19)
        Me.TextBox29.TabIndex = 565
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(531, 226)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(200, 19)
        Me.TextBox30.TabIndex = 564
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(193, 194)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(200, 19)
        Me.TextBox25.TabIndex = 563
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(193, 258)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(200, 19)
        Me.TextBox26.TabIndex = 562
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(193, 226)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(200, 19)
        Me.TextBox27.TabIndex = 561
        '
        'TB_S_data5
        '
        Me.TB_S_data5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data5.Location = New System.Drawing.Point(431, 194)
        Me.TB_S_data5.Name = "TB_S_data5"
        Me.TB_S_data5.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data5.TabIndex = 560
        Me.TB_S_data5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_S_data7
        '
        Me.TB_S_data7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data7.Location = New System.Drawing.Point(431, 258)
        Me.TB_S_data7.Name = "TB_S_data7"
        Me.TB_S_data7.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data7.TabIndex = 559
        Me.TB_S_data7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_S_data6
        '
        Me.TB_S_data6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data6.Location = New System.Drawing.Point(431, 226)
        Me.TB_S_data6.Name = "TB_S_data6"
        Me.TB_S_data6.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data6.TabIndex = 558
        Me.TB_S_data6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P_Control
        '
        Me.P_Control.Controls.Add(Me.TB_LoggingGraphError)
        Me.P_Control.Controls.Add(Me.TB_NumOgLogsView)
        Me.P_Control.Controls.Add(Me.CB_MinMax)
        Me.P_Control.Controls.Add(Me.B_Setup)
        Me.P_Control.Controls.Add(Me.B_Pause)
        Me.P_Control.Controls.Add(Me.B_ViewLogData)
        Me.P_Control.Controls.Add(Me.B_StopGraph)
        Me.P_Control.Controls.Add(Me.B_Start)
        Me.P_Control.Controls.Add(Me.B_PDF)
        Me.P_Control.Controls.Add(Me.B_Printer)
        Me.P_Control.Location = New System.Drawing.Point(18, 6)
        Me.P_Control.Name = "P_Control"
        Me.P_Control.Size = New System.Drawing.Size(915, 46)
        Me.P_Control.TabIndex = 531
        '
        'TB_LoggingGraphError
        '
        Me.TB_LoggingGraphError.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.TB_LoggingGraphError.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_LoggingGraphError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_LoggingGraphError.Location = New System.Drawing.Point(225, 27)
        Me.TB_LoggingGraphError.Name = "TB_LoggingGraphError"
        Me.TB_LoggingGraphError.Size = New System.Drawing.Size(502, 13)
        Me.TB_LoggingGraphError.TabIndex = 541
        Me.TB_LoggingGraphError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_NumOgLogsView
        '
        Me.TB_NumOgLogsView.BackColor = System.Drawing.Color.White
        Me.TB_NumOgLogsView.Location = New System.Drawing.Point(5, 3)
        Me.TB_NumOgLogsView.Name = "TB_NumOgLogsView"
        Me.TB_NumOgLogsView.Size = New System.Drawing.Size(100, 20)
        Me.TB_NumOgLogsView.TabIndex = 540
        Me.TB_NumOgLogsView.Visible = False
        '
        'CB_MinMax
        '
        Me.CB_MinMax.FormattingEnabled = True
        Me.CB_MinMax.Items.AddRange(New Object() {"Select to Reset", "Min", "Max ", "MIn & MAX "})
        Me.CB_MinMax.Location = New System.Drawing.Point(532, 5)
        Me.CB_MinMax.Name = "CB_MinMax"
        Me.CB_MinMax.Size = New System.Drawing.Size(121, 21)
        Me.CB_MinMax.TabIndex = 539
        Me.CB_MinMax.Visible = False
        '
        'B_Setup
        '
        Me.B_Setup.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Setup.Location = New System.Drawing.Point(755, 3)
        Me.B_Setup.Name = "B_Setup"
        Me.B_Setup.Size = New System.Drawing.Size(75, 23)
        Me.B_Setup.TabIndex = 538
        Me.B_Setup.Text = "Setup"
        Me.B_Setup.UseVisualStyleBackColor = False
        '
        'B_Pause
        '
        Me.B_Pause.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Pause.Location = New System.Drawing.Point(192, 3)
        Me.B_Pause.Name = "B_Pause"
        Me.B_Pause.Size = New System.Drawing.Size(75, 23)
        Me.B_Pause.TabIndex = 537
        Me.B_Pause.Text = "Pause"
        Me.B_Pause.UseVisualStyleBackColor = False
        '
        'B_ViewLogData
        '
        Me.B_ViewLogData.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ViewLogData.Location = New System.Drawing.Point(659, 3)
        Me.B_ViewLogData.Name = "B_ViewLogData"
        Me.B_ViewLogData.Size = New System.Drawing.Size(90, 23)
        Me.B_ViewLogData.TabIndex = 2
        Me.B_ViewLogData.Text = "View Log File"
        Me.B_ViewLogData.UseVisualStyleBackColor = False
        '
        'B_StopGraph
        '
        Me.B_StopGraph.BackColor = System.Drawing.Color.PeachPuff
        Me.B_StopGraph.Location = New System.Drawing.Point(273, 3)
        Me.B_StopGraph.Name = "B_StopGraph"
        Me.B_StopGraph.Size = New System.Drawing.Size(75, 23)
        Me.B_StopGraph.TabIndex = 531
        Me.B_StopGraph.Text = "Stop"
        Me.B_StopGraph.UseVisualStyleBackColor = False
        '
        'B_Start
        '
        Me.B_Start.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Start.Location = New System.Drawing.Point(111, 3)
        Me.B_Start.Name = "B_Start"
        Me.B_Start.Size = New System.Drawing.Size(75, 23)
        Me.B_Start.TabIndex = 529
        Me.B_Start.Text = "Start"
        Me.B_Start.UseVisualStyleBackColor = False
        '
        'B_PDF
        '
        Me.B_PDF.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PDF.Location = New System.Drawing.Point(432, 3)
        Me.B_PDF.Name = "B_PDF"
        Me.B_PDF.Size = New System.Drawing.Size(75, 23)
        Me.B_PDF.TabIndex = 530
        Me.B_PDF.Text = "Create PDF"
        Me.B_PDF.UseVisualStyleBackColor = False
        '
        'L_PSI_Range
        '
        Me.L_PSI_Range.BackColor = System.Drawing.Color.AntiqueWhite
        Me.L_PSI_Range.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.L_PSI_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_PSI_Range.Location = New System.Drawing.Point(35, 310)
        Me.L_PSI_Range.Multiline = True
        Me.L_PSI_Range.Name = "L_PSI_Range"
        Me.L_PSI_Range.Size = New System.Drawing.Size(50, 346)
        Me.L_PSI_Range.TabIndex = 517
        Me.L_PSI_Range.Text = "10000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.L_PSI_Range.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L_PSI_Range.Visible = False
        '
        'PB_psi_time
        '
        Me.PB_psi_time.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_psi_time.Location = New System.Drawing.Point(93, 318)
        Me.PB_psi_time.Name = "PB_psi_time"
        Me.PB_psi_time.Size = New System.Drawing.Size(640, 325)
        Me.PB_psi_time.TabIndex = 514
        Me.PB_psi_time.TabStop = False
        Me.PB_psi_time.Visible = False
        '
        'TB_S_data2
        '
        Me.TB_S_data2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data2.Location = New System.Drawing.Point(93, 194)
        Me.TB_S_data2.Name = "TB_S_data2"
        Me.TB_S_data2.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data2.TabIndex = 508
        Me.TB_S_data2.Tag = ""
        Me.TB_S_data2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_S_data4
        '
        Me.TB_S_data4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data4.Location = New System.Drawing.Point(93, 258)
        Me.TB_S_data4.Name = "TB_S_data4"
        Me.TB_S_data4.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data4.TabIndex = 502
        Me.TB_S_data4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_S_data3
        '
        Me.TB_S_data3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_S_data3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_S_data3.Location = New System.Drawing.Point(93, 226)
        Me.TB_S_data3.Name = "TB_S_data3"
        Me.TB_S_data3.Size = New System.Drawing.Size(90, 19)
        Me.TB_S_data3.TabIndex = 500
        Me.TB_S_data3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PB_Logo
        '
        Me.PB_Logo.Location = New System.Drawing.Point(243, 54)
        Me.PB_Logo.Name = "PB_Logo"
        Me.PB_Logo.Size = New System.Drawing.Size(300, 100)
        Me.PB_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Logo.TabIndex = 568
        Me.PB_Logo.TabStop = False
        '
        'DGV_GraphicLogging
        '
        Me.DGV_GraphicLogging.AllowUserToAddRows = False
        Me.DGV_GraphicLogging.AllowUserToDeleteRows = False
        Me.DGV_GraphicLogging.AllowUserToResizeColumns = False
        Me.DGV_GraphicLogging.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_GraphicLogging.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.ChartG})
        Me.DGV_GraphicLogging.Location = New System.Drawing.Point(788, 288)
        Me.DGV_GraphicLogging.Name = "DGV_GraphicLogging"
        Me.DGV_GraphicLogging.RowHeadersWidth = 5
        Me.DGV_GraphicLogging.RowTemplate.Height = 28
        Me.DGV_GraphicLogging.Size = New System.Drawing.Size(240, 463)
        Me.DGV_GraphicLogging.TabIndex = 570
        '
        'Column16
        '
        Me.Column16.HeaderText = "Description"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 200
    End Sub

End Class
