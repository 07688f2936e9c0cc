Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        ChartG.HeaderText = "View"
        ChartG.Name = "ChartG"
        ChartG.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        ChartG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        ChartG.Width = 33
        '
        'B_SaveSetup
        '
        B_SaveSetup.BackColor = System.Drawing.Color.PeachPuff
        B_SaveSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        B_SaveSetup.Location = New System.Drawing.Point(515, 344)
        B_SaveSetup.Name = "B_SaveSetup"
        B_SaveSetup.Size = New System.Drawing.Size(97, 23)
        B_SaveSetup.TabIndex = 538
        B_SaveSetup.Text = "Save Setup"
        B_SaveSetup.UseVisualStyleBackColor = False
        '
        'P_ViewLogData
        '
        P_ViewLogData.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        P_ViewLogData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_ViewLogData.Controls.Add(Me.B_LoadLogfile)
        P_ViewLogData.Controls.Add(Me.Label99)
        P_ViewLogData.Controls.Add(Me.CB_LogFileName)
        P_ViewLogData.Controls.Add(Me.CB_Chartlist)
        P_ViewLogData.Controls.Add(Me.B_LogChart)
        P_ViewLogData.Controls.Add(Me.CH_LogFile)
        P_ViewLogData.Controls.Add(Me.RTB_ViewLogData)
        P_ViewLogData.Controls.Add(Me.B_CloseDataPanel)
        P_ViewLogData.Location = New System.Drawing.Point(1240, 502)
        P_ViewLogData.Name = "P_ViewLogData"
        P_ViewLogData.Size = New System.Drawing.Size(875, 479)
        P_ViewLogData.TabIndex = 519
        P_ViewLogData.Visible = False
        '
        'B_LoadLogfile
        '
        Me.B_LoadLogfile.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadLogfile.Location = New System.Drawing.Point(352, 1)
        Me.B_LoadLogfile.Name = "B_LoadLogfile"
        Me.B_LoadLogfile.Size = New System.Drawing.Size(47, 23)
        Me.B_LoadLogfile.TabIndex = 532
        Me.B_LoadLogfile.Text = "Load"
        Me.B_LoadLogfile.UseVisualStyleBackColor = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(111, 8)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(44, 13)
        Me.Label99.TabIndex = 532
        Me.Label99.Text = "Log file:"
        '
        'CB_LogFileName
        '
        Me.CB_LogFileName.FormattingEnabled = True
        Me.CB_LogFileName.Location = New System.Drawing.Point(155, 2)
        Me.CB_LogFileName.Name = "CB_LogFileName"
        Me.CB_LogFileName.Size = New System.Drawing.Size(165, 21)
        Me.CB_LogFileName.TabIndex = 532
        '
        'CB_Chartlist
        '
        Me.CB_Chartlist.FormattingEnabled = True
        Me.CB_Chartlist.Location = New System.Drawing.Point(534, 1)
        Me.CB_Chartlist.Name = "CB_Chartlist"
        Me.CB_Chartlist.Size = New System.Drawing.Size(121, 21)
        Me.CB_Chartlist.TabIndex = 531
        Me.CB_Chartlist.Visible = False
        '
        'B_LogChart
        '
        Me.B_LogChart.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LogChart.Location = New System.Drawing.Point(451, 0)
        Me.B_LogChart.Name = "B_LogChart"
        Me.B_LogChart.Size = New System.Drawing.Size(75, 23)
        Me.B_LogChart.TabIndex = 530
        Me.B_LogChart.Text = "Chart"
        Me.B_LogChart.UseVisualStyleBackColor = False
        '
        'CH_LogFile
        '
        ChartArea1.AxisX.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated90
        ChartArea1.Name = "ChartArea1"
        Me.CH_LogFile.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.CH_LogFile.Legends.Add(Legend1)
        Me.CH_LogFile.Location = New System.Drawing.Point(163, 52)
        Me.CH_LogFile.Name = "CH_LogFile"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.CH_LogFile.Series.Add(Series1)
        Me.CH_LogFile.Size = New System.Drawing.Size(686, 316)
        Me.CH_LogFile.TabIndex = 529
        Me.CH_LogFile.Text = "Chart1"
        Me.CH_LogFile.Visible = False
        '
        'RTB_ViewLogData
        '
        Me.RTB_ViewLogData.Location = New System.Drawing.Point(3, 29)
        Me.RTB_ViewLogData.Name = "RTB_ViewLogData"
        Me.RTB_ViewLogData.Size = New System.Drawing.Size(100, 96)
        Me.RTB_ViewLogData.TabIndex = 1
        Me.RTB_ViewLogData.Text = ""
        '
        'B_CloseDataPanel
        '
        Me.B_CloseDataPanel.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CloseDataPanel.Location = New System.Drawing.Point(3, 3)
        Me.B_CloseDataPanel.Name = "B_CloseDataPanel"
        Me.B_CloseDataPanel.Size = New System.Drawing.Size(75, 23)
        Me.B_CloseDataPanel.TabIndex = 0
        Me.B_CloseDataPanel.Text = "CLOSE"
        Me.B_CloseDataPanel.UseVisualStyleBackColor = False
        '
        'P_Setup
        '
        P_Setup.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        P_Setup.BackColor = System.Drawing.Color.SkyBlue
        P_Setup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Setup.Controls.Add(Me.MyGroupBox6)
        P_Setup.Controls.Add(Me.MyGroupBox5)
        P_Setup.Controls.Add(Me.MyGroupBox4)
        P_Setup.Controls.Add(Me.Label65)
        P_Setup.Controls.Add(Me.B_SetupClose)
        P_Setup.Controls.Add(B_SaveSetup)
        P_Setup.Controls.Add(Me.P_RelayDelay)
        P_Setup.Controls.Add(Me.MyGroupBox3)
        P_Setup.Controls.Add(Me.MyGroupBox1)
        P_Setup.Controls.Add(Me.MyGroupBox2)
        P_Setup.Location = New System.Drawing.Point(1590, 210)
        P_Setup.Name = "P_Setup"
        P_Setup.Size = New System.Drawing.Size(714, 397)
        P_Setup.TabIndex = 520
        P_Setup.Visible = False
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(260, 5)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(201, 19)
        Label65.TabIndex = 464
        Label65.Text = "Setup Chart and Logging"
        '
        'B_SetupClose
        '
        Me.B_SetupClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SetupClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SetupClose.Location = New System.Drawing.Point(624, 344)
        Me.B_SetupClose.Name = "B_SetupClose"
        Me.B_SetupClose.Size = New System.Drawing.Size(75, 23)
        Me.B_SetupClose.TabIndex = 539
        Me.B_SetupClose.Text = "Close"
        Me.B_SetupClose.UseVisualStyleBackColor = False
        '
        'P_WarningSensitivity
        '
        P_WarningSensitivity.BackColor = System.Drawing.Color.Yellow
        P_WarningSensitivity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        P_WarningSensitivity.Controls.Add(Me.B_WarningSensitivity)
        P_WarningSensitivity.Controls.Add(Me.Label69)
        P_WarningSensitivity.Location = New System.Drawing.Point(2235, 53)
        P_WarningSensitivity.Name = "P_WarningSensitivity"
        P_WarningSensitivity.Size = New System.Drawing.Size(299, 85)
        P_WarningSensitivity.TabIndex = 521
        P_WarningSensitivity.Visible = False
        '
        'B_WarningSensitivity
        '
        Me.B_WarningSensitivity.BackColor = System.Drawing.Color.PeachPuff
        Me.B_WarningSensitivity.Location = New System.Drawing.Point(106, 45)
        Me.B_WarningSensitivity.Name = "B_WarningSensitivity"
        Me.B_WarningSensitivity.Size = New System.Drawing.Size(80, 23)
        Me.B_WarningSensitivity.TabIndex = 465
        Me.B_WarningSensitivity.Text = "CLOSE"
        Me.B_WarningSensitivity.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 13)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(268, 19)
        Me.Label69.TabIndex = 421
        Me.Label69.Text = "WARNING: Sensitivity set to 100 !!!"
        '
        'Timer5
        '
        Me.Timer5.Interval = 10
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 1000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'B_CopyProduct
        '
        Me.B_CopyProduct.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CopyProduct.Location = New System.Drawing.Point(171, 313)
        Me.B_CopyProduct.Name = "B_CopyProduct"
        Me.B_CopyProduct.Size = New System.Drawing.Size(103, 19)
        Me.B_CopyProduct.TabIndex = 594
        Me.B_CopyProduct.Text = "Copy All Defaults"
        Me.ToolTip1.SetToolTip(Me.B_CopyProduct, "Be careful to copy only product that have the same parameter types.")
        Me.B_CopyProduct.UseVisualStyleBackColor = False
        '
        'P_About
        '
        P_About.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        P_About.BackColor = System.Drawing.Color.SkyBlue
        P_About.Controls.Add(Me.P_Logo)
        P_About.Controls.Add(Me.Label95)
        P_About.Controls.Add(Me.GroupBox12)
        P_About.Controls.Add(Me.B_About)
        P_About.Controls.Add(Me.Label104)
        P_About.Controls.Add(Me.Label105)
        P_About.Location = New System.Drawing.Point(1129, 149)
        P_About.Name = "P_About"
        P_About.Size = New System.Drawing.Size(378, 240)
        P_About.TabIndex = 527
        P_About.Visible = False
        '
        'P_Logo
        '
        Me.P_Logo.Controls.Add(Me.PB_About)
        Me.P_Logo.Controls.Add(Me.Label96)
        Me.P_Logo.Controls.Add(Me.Label92)
        Me.P_Logo.Controls.Add(Me.Label93)
        Me.P_Logo.Controls.Add(Me.Label94)
        Me.P_Logo.Location = New System.Drawing.Point(39, 1)
        Me.P_Logo.Name = "P_Logo"
        Me.P_Logo.Size = New System.Drawing.Size(306, 185)
        Me.P_Logo.TabIndex = 470
        '
        'PB_About
        '
        Me.PB_About.BackColor = System.Drawing.Color.White
        Me.PB_About.Image = My.Resources.Resources.RENLAVIO_logo
        Me.PB_About.InitialImage = My.Resources.Resources.RENLAVIO_logo
        Me.PB_About.Location = New System.Drawing.Point(3, 3)
        Me.PB_About.Name = "PB_About"
        Me.PB_About.Size = New System.Drawing.Size(300, 94)
        Me.PB_About.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_About.TabIndex = 470
        Me.PB_About.TabStop = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(96, 164)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(98, 16)
        Me.Label96.TabIndex = 469
        Me.Label96.Text = "555-010-0199"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(53, 101)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(224, 16)
        Me.Label92.TabIndex = 465
        Me.Label92.Text = "Example Instruments, Ltd."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(75, 122)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(156, 16)
        Me.Label93.TabIndex = 466
        Me.Label93.Text = "100 Sample Street"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(87, 143)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(124, 16)
        Me.Label94.TabIndex = 467
        Me.Label94.Text = "Sampletown, ST 00000"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(159, 190)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(69, 13)
        Me.Label95.TabIndex = 468
        Me.Label95.Text = "Version 1.1.9"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBox3)
        Me.GroupBox12.Controls.Add(Me.CheckBox4)
        Me.GroupBox12.Controls.Add(Me.CheckBox5)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Location = New System.Drawing.Point(401, 39)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(236, 85)
        Me.GroupBox12.TabIndex = 463
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Probe Runner:"
        Me.GroupBox12.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(80, 14)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox3.TabIndex = 445
        Me.CheckBox3.Text = "Auto Print "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(80, 29)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox4.TabIndex = 443
        Me.CheckBox4.Text = "Show Graphic"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(80, 44)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(123, 17)
        Me.CheckBox5.TabIndex = 445
        Me.CheckBox5.Text = "Show Large Graphic"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(80, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox6.TabIndex = 446
        Me.CheckBox6.Text = "Show Large Screen"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        '
        'B_About
        '
        Me.B_About.BackColor = System.Drawing.Color.PeachPuff
        Me.B_About.Location = New System.Drawing.Point(151, 208)
        Me.B_About.Name = "B_About"
        Me.B_About.Size = New System.Drawing.Size(80, 23)
        Me.B_About.TabIndex = 444
        Me.B_About.Text = "CLOSE"
        Me.B_About.UseVisualStyleBackColor = False
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(94, 36)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(194, 55)
        Label104.TabIndex = 471
        Label104.Text = "RS-485"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(94, 101)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(196, 55)
        Label105.TabIndex = 472
        Label105.Text = "Modbus"
        '
        'P_Polynominal
        '
        P_Polynominal.BackColor = System.Drawing.Color.SkyBlue
        P_Polynominal.Controls.Add(Me.Label77)
        P_Polynominal.Controls.Add(Me.TB_RN3)
        P_Polynominal.Controls.Add(Me.TB_RN2)
        P_Polynominal.Controls.Add(Me.TB_RN1)
        P_Polynominal.Controls.Add(Me.TB_RN0)
        P_Polynominal.Controls.Add(Me.B_PolyClear)
        P_Polynominal.Controls.Add(Me.B_SavePolyToSensor)
        P_Polynominal.Controls.Add(Me.B_SavePoly)
        P_Polynominal.Controls.Add(Me.B_LoadPoly)
        P_Polynominal.Controls.Add(Me.TB_Poly_Error)
        P_Polynominal.Controls.Add(Me.B_PolyPast)
        P_Polynominal.Controls.Add(Me.Label97)
        P_Polynominal.Controls.Add(Me.Label91)
        P_Polynominal.Controls.Add(Me.Label90)
        P_Polynominal.Controls.Add(Me.Label89)
        P_Polynominal.Controls.Add(Me.TB_AA3)
        P_Polynominal.Controls.Add(Me.TB_AA2)
        P_Polynominal.Controls.Add(Me.TB_AA1)
        P_Polynominal.Controls.Add(Me.TB_AA0)
        P_Polynominal.Controls.Add(Me.B_PolynominalClose)
        P_Polynominal.Controls.Add(Me.B_PolynominalCal)
        P_Polynominal.Controls.Add(Me.Label88)
        P_Polynominal.Controls.Add(Me.DGV_Polynominal)
        P_Polynominal.Location = New System.Drawing.Point(79, 183)
        P_Polynominal.Name = "P_Polynominal"
        P_Polynominal.Size = New System.Drawing.Size(500, 722)
        P_Polynominal.TabIndex = 528
        P_Polynominal.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(368, 435)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 13)
        Me.Label77.TabIndex = 581
        Me.Label77.Text = "32 Bit number"
        '
        'TB_RN3
        '
        Me.TB_RN3.Location = New System.Drawing.Point(329, 453)
        Me.TB_RN3.Name = "TB_RN3"
        Me.TB_RN3.Size = New System.Drawing.Size(158, 20)
        Me.TB_RN3.TabIndex = 580
        '
        'TB_RN2
        '
        Me.TB_RN2.Location = New System.Drawing.Point(329, 478)
        Me.TB_RN2.Name = "TB_RN2"
        Me.TB_RN2.Size = New System.Drawing.Size(158, 20)
        Me.TB_RN2.TabIndex = 579
        '
        'TB_RN1
        '
        Me.TB_RN1.Location = New System.Drawing.Point(329, 503)
        Me.TB_RN1.Name = "TB_RN1"
        Me.TB_RN1.Size = New System.Drawing.Size(158, 20)
        Me.TB_RN1.TabIndex = 578
        '
        'TB_RN0
        '
        Me.TB_RN0.Location = New System.Drawing.Point(329, 528)
        Me.TB_RN0.Name = "TB_RN0"
        Me.TB_RN0.Size = New System.Drawing.Size(158, 20)
        Me.TB_RN0.TabIndex = 577
        '
        'B_PolyClear
        '
        Me.B_PolyClear.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PolyClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PolyClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PolyClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PolyClear.Location = New System.Drawing.Point(4, 173)
        Me.B_PolyClear.Name = "B_PolyClear"
        Me.B_PolyClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PolyClear.Size = New System.Drawing.Size(52, 25)
        Me.B_PolyClear.TabIndex = 576
        Me.B_PolyClear.Text = "Clear"
        Me.B_PolyClear.UseVisualStyleBackColor = False
        '
        'B_SavePolyToSensor
        '
        Me.B_SavePolyToSensor.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SavePolyToSensor.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SavePolyToSensor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SavePolyToSensor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SavePolyToSensor.Location = New System.Drawing.Point(129, 579)
        Me.B_SavePolyToSensor.Name = "B_SavePolyToSensor"
        Me.B_SavePolyToSensor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SavePolyToSensor.Size = New System.Drawing.Size(116, 25)
        Me.B_SavePolyToSensor.TabIndex = 575
        Me.B_SavePolyToSensor.Text = "Save to Sensor"
        Me.B_SavePolyToSensor.UseVisualStyleBackColor = False
        '
        'B_SavePoly
        '
        Me.B_SavePoly.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SavePoly.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SavePoly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SavePoly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SavePoly.Location = New System.Drawing.Point(4, 135)
        Me.B_SavePoly.Name = "B_SavePoly"
        Me.B_SavePoly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SavePoly.Size = New System.Drawing.Size(51, 25)
        Me.B_SavePoly.TabIndex = 574
        Me.B_SavePoly.Text = "Save"
        Me.B_SavePoly.UseVisualStyleBackColor = False
        '
        'B_LoadPoly
        '
        Me.B_LoadPoly.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadPoly.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LoadPoly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LoadPoly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LoadPoly.Location = New System.Drawing.Point(4, 98)
        Me.B_LoadPoly.Name = "B_LoadPoly"
        Me.B_LoadPoly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LoadPoly.Size = New System.Drawing.Size(51, 25)
        Me.B_LoadPoly.TabIndex = 573
        Me.B_LoadPoly.Text = "Load"
        Me.B_LoadPoly.UseVisualStyleBackColor = False
        '
        'TB_Poly_Error
        '
        Me.TB_Poly_Error.Location = New System.Drawing.Point(4, 553)
        Me.TB_Poly_Error.Name = "TB_Poly_Error"
        Me.TB_Poly_Error.Size = New System.Drawing.Size(315, 20)
        Me.TB_Poly_Error.TabIndex = 572
        Me.TB_Poly_Error.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_PolyPast
        '
        Me.B_PolyPast.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PolyPast.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PolyPast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PolyPast.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PolyPast.Location = New System.Drawing.Point(4, 211)
        Me.B_PolyPast.Name = "B_PolyPast"
        Me.B_PolyPast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PolyPast.Size = New System.Drawing.Size(51, 25)
        Me.B_PolyPast.TabIndex = 571
        Me.B_PolyPast.Text = "Paste"
        Me.B_PolyPast.UseVisualStyleBackColor = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(64, 456)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 13)
        Me.Label97.TabIndex = 570
        Me.Label97.Text = "Strap X^3"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(64, 481)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(54, 13)
        Me.Label91.TabIndex = 569
        Me.Label91.Text = "Strap X^2"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(64, 506)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(54, 13)
        Me.Label90.TabIndex = 568
        Me.Label90.Text = "Strap X^1"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(64, 529)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(54, 13)
        Me.Label89.TabIndex = 567
        Me.Label89.Text = "Strap X^0"
        '
        'TB_AA3
        '
        Me.TB_AA3.Location = New System.Drawing.Point(135, 453)
        Me.TB_AA3.Name = "TB_AA3"
        Me.TB_AA3.Size = New System.Drawing.Size(158, 20)
        Me.TB_AA3.TabIndex = 566
        '
        'TB_AA2
        '
        Me.TB_AA2.Location = New System.Drawing.Point(135, 478)
        Me.TB_AA2.Name = "TB_AA2"
        Me.TB_AA2.Size = New System.Drawing.Size(158, 20)
        Me.TB_AA2.TabIndex = 565
        '
        'TB_AA1
        '
        Me.TB_AA1.Location = New System.Drawing.Point(135, 503)
        Me.TB_AA1.Name = "TB_AA1"
        Me.TB_AA1.Size = New System.Drawing.Size(158, 20)
        Me.TB_AA1.TabIndex = 564
        '
        'TB_AA0
        '
        Me.TB_AA0.Location = New System.Drawing.Point(135, 528)
        Me.TB_AA0.Name = "TB_AA0"
        Me.TB_AA0.Size = New System.Drawing.Size(158, 20)
        Me.TB_AA0.TabIndex = 563
        '
        'B_PolynominalClose
        '
        Me.B_PolynominalClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PolynominalClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PolynominalClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PolynominalClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PolynominalClose.Location = New System.Drawing.Point(235, 422)
        Me.B_PolynominalClose.Name = "B_PolynominalClose"
        Me.B_PolynominalClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PolynominalClose.Size = New System.Drawing.Size(58, 25)
        Me.B_PolynominalClose.TabIndex = 562
        Me.B_PolynominalClose.Text = "CLOSE"
        Me.B_PolynominalClose.UseVisualStyleBackColor = False
        '
        'B_PolynominalCal
        '
        Me.B_PolynominalCal.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PolynominalCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PolynominalCal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PolynominalCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PolynominalCal.Location = New System.Drawing.Point(67, 419)
        Me.B_PolynominalCal.Name = "B_PolynominalCal"
        Me.B_PolynominalCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PolynominalCal.Size = New System.Drawing.Size(98, 25)
        Me.B_PolynominalCal.TabIndex = 561
        Me.B_PolynominalCal.Text = "Calculate"
        Me.B_PolynominalCal.UseVisualStyleBackColor = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(102, 7)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(130, 19)
        Me.Label88.TabIndex = 426
        Me.Label88.Text = "Strapping Chart"
        '
        'DGV_Polynominal
        '
        Me.DGV_Polynominal.AllowDrop = True
        Me.DGV_Polynominal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Polynominal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1X, Me.ColumnY})
        Me.DGV_Polynominal.Location = New System.Drawing.Point(62, 43)
        Me.DGV_Polynominal.Name = "DGV_Polynominal"
        Me.DGV_Polynominal.RowHeadersWidth = 30
        Me.DGV_Polynominal.RowTemplate.Height = 28
        Me.DGV_Polynominal.Size = New System.Drawing.Size(239, 373)
        Me.DGV_Polynominal.TabIndex = 0
        '
        'Column1X
        '
        Me.Column1X.HeaderText = "Measurement"
        Me.Column1X.Name = "Column1X"
        '
        'ColumnY
        '
        Me.ColumnY.HeaderText = "Volume"
        Me.ColumnY.Name = "ColumnY"
        '
        'P_BarChart
        '
        P_BarChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        P_BarChart.Controls.Add(Me.B_BarGraphSensors)
        P_BarChart.Controls.Add(Me.L_ColumnNoneSelect)
        P_BarChart.Controls.Add(Me.B_PDF_Column)
        P_BarChart.Controls.Add(Me.CT_Bar)
        P_BarChart.Location = New System.Drawing.Point(1208, 531)
        P_BarChart.Name = "P_BarChart"
        P_BarChart.Size = New System.Drawing.Size(1295, 609)
        P_BarChart.TabIndex = 530
        P_BarChart.Visible = False
        '
        'B_BarGraphSensors
        '
        Me.B_BarGraphSensors.BackColor = System.Drawing.Color.PeachPuff
        Me.B_BarGraphSensors.Location = New System.Drawing.Point(1044, 6)
        Me.B_BarGraphSensors.Name = "B_BarGraphSensors"
        Me.B_BarGraphSensors.Size = New System.Drawing.Size(97, 23)
        Me.B_BarGraphSensors.TabIndex = 573
        Me.B_BarGraphSensors.Text = "Sensor Viewed"
        Me.B_BarGraphSensors.UseVisualStyleBackColor = False
        '
        'L_ColumnNoneSelect
        '
        Me.L_ColumnNoneSelect.AutoSize = True
        Me.L_ColumnNoneSelect.ForeColor = System.Drawing.Color.Red
        Me.L_ColumnNoneSelect.Location = New System.Drawing.Point(426, 12)
        Me.L_ColumnNoneSelect.Name = "L_ColumnNoneSelect"
        Me.L_ColumnNoneSelect.Size = New System.Drawing.Size(0, 13)
        Me.L_ColumnNoneSelect.TabIndex = 532
        '
        'B_PDF_Column
        '
        Me.B_PDF_Column.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PDF_Column.Location = New System.Drawing.Point(1158, 6)
        Me.B_PDF_Column.Name = "B_PDF_Column"
        Me.B_PDF_Column.Size = New System.Drawing.Size(75, 23)
        Me.B_PDF_Column.TabIndex = 531
        Me.B_PDF_Column.Text = "Create PDF"
        Me.B_PDF_Column.UseVisualStyleBackColor = False
        '
        'CT_Bar
        '
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Angle = 90
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.Transparent
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea2.Name = "ChartArea1"
        Me.CT_Bar.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.CT_Bar.Legends.Add(Legend2)
        Me.CT_Bar.Location = New System.Drawing.Point(4, 34)
        Me.CT_Bar.Name = "CT_Bar"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series2.Color = System.Drawing.Color.DeepSkyBlue
        Series2.IsValueShownAsLabel = True
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series3.Color = System.Drawing.Color.DarkGray
        Series3.IsValueShownAsLabel = True
        Series3.Legend = "Legend1"
        Series3.Name = "Series2"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Me.CT_Bar.Series.Add(Series2)
        Me.CT_Bar.Series.Add(Series3)
        Me.CT_Bar.Size = New System.Drawing.Size(935, 559)
        Me.CT_Bar.TabIndex = 0
        Me.CT_Bar.Text = "Chart2"
        '
        'PB_Numsen
        '
        Me.PB_Numsen.Location = New System.Drawing.Point(933, 0)
        Me.PB_Numsen.Name = "PB_Numsen"
        Me.PB_Numsen.Size = New System.Drawing.Size(100, 23)
        Me.PB_Numsen.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_Numsen.TabIndex = 531
        '
        'P_InternalLogging
        '
        P_InternalLogging.BackColor = System.Drawing.Color.SkyBlue
        P_InternalLogging.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_InternalLogging.Controls.Add(Me.Label9)
        P_InternalLogging.Controls.Add(Me.CB_SelectSensorNum)
        P_InternalLogging.Controls.Add(Me.TB_Int_Loading)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Chart)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Receive6000)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Receive1000)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Load)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Save)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Receive)
        P_InternalLogging.Controls.Add(Me.B_Int_Log_Close)
        P_InternalLogging.Controls.Add(Me.DGV_Int_Log)
        P_InternalLogging.Controls.Add(Me.Label101)
        P_InternalLogging.Location = New System.Drawing.Point(1269, 474)
        P_InternalLogging.Name = "P_InternalLogging"
        P_InternalLogging.Size = New System.Drawing.Size(247, 713)
        P_InternalLogging.TabIndex = 570
        P_InternalLogging.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 557)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 598
        Me.Label9.Text = "Select Sensor:"
        '
        'CB_SelectSensorNum
        '
        Me.CB_SelectSensorNum.DisplayMember = "workorder"
        Me.CB_SelectSensorNum.Location = New System.Drawing.Point(87, 551)
        Me.CB_SelectSensorNum.Name = "CB_SelectSensorNum"
        Me.CB_SelectSensorNum.Size = New System.Drawing.Size(151, 21)
        Me.CB_SelectSensorNum.TabIndex = 597
        Me.CB_SelectSensorNum.ValueMember = "workorder_id"
        '
        'TB_Int_Loading
        '
        Me.TB_Int_Loading.AcceptsReturn = True
        Me.TB_Int_Loading.BackColor = System.Drawing.Color.Yellow
        Me.TB_Int_Loading.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Int_Loading.Enabled = False
        Me.TB_Int_Loading.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Int_Loading.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Int_Loading.Location = New System.Drawing.Point(3, 682)
        Me.TB_Int_Loading.MaxLength = 0
        Me.TB_Int_Loading.Name = "TB_Int_Loading"
        Me.TB_Int_Loading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Int_Loading.Size = New System.Drawing.Size(239, 22)
        Me.TB_Int_Loading.TabIndex = 596
        Me.TB_Int_Loading.Text = "Loading Please Wait !!!"
        Me.TB_Int_Loading.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_Int_Loading.Visible = False
        '
        'B_Int_Log_Chart
        '
        Me.B_Int_Log_Chart.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Chart.Enabled = False
        Me.B_Int_Log_Chart.Location = New System.Drawing.Point(175, 628)
        Me.B_Int_Log_Chart.Name = "B_Int_Log_Chart"
        Me.B_Int_Log_Chart.Size = New System.Drawing.Size(63, 23)
        Me.B_Int_Log_Chart.TabIndex = 442
        Me.B_Int_Log_Chart.Text = "Chart"
        Me.B_Int_Log_Chart.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Receive6000
        '
        Me.B_Int_Log_Receive6000.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Receive6000.Location = New System.Drawing.Point(11, 625)
        Me.B_Int_Log_Receive6000.Name = "B_Int_Log_Receive6000"
        Me.B_Int_Log_Receive6000.Size = New System.Drawing.Size(83, 23)
        Me.B_Int_Log_Receive6000.TabIndex = 441
        Me.B_Int_Log_Receive6000.Text = "Receive 6000"
        Me.B_Int_Log_Receive6000.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Int_Log_Receive6000.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Receive1000
        '
        Me.B_Int_Log_Receive1000.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Receive1000.Location = New System.Drawing.Point(11, 601)
        Me.B_Int_Log_Receive1000.Name = "B_Int_Log_Receive1000"
        Me.B_Int_Log_Receive1000.Size = New System.Drawing.Size(83, 23)
        Me.B_Int_Log_Receive1000.TabIndex = 440
        Me.B_Int_Log_Receive1000.Text = "Receive 1000"
        Me.B_Int_Log_Receive1000.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Int_Log_Receive1000.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Load
        '
        Me.B_Int_Log_Load.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Load.Location = New System.Drawing.Point(175, 603)
        Me.B_Int_Log_Load.Name = "B_Int_Log_Load"
        Me.B_Int_Log_Load.Size = New System.Drawing.Size(63, 23)
        Me.B_Int_Log_Load.TabIndex = 437
        Me.B_Int_Log_Load.Text = "Load"
        Me.B_Int_Log_Load.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Save
        '
        Me.B_Int_Log_Save.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Save.Location = New System.Drawing.Point(175, 578)
        Me.B_Int_Log_Save.Name = "B_Int_Log_Save"
        Me.B_Int_Log_Save.Size = New System.Drawing.Size(63, 23)
        Me.B_Int_Log_Save.TabIndex = 436
        Me.B_Int_Log_Save.Text = "Save"
        Me.B_Int_Log_Save.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Receive
        '
        Me.B_Int_Log_Receive.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Receive.Location = New System.Drawing.Point(11, 577)
        Me.B_Int_Log_Receive.Name = "B_Int_Log_Receive"
        Me.B_Int_Log_Receive.Size = New System.Drawing.Size(83, 23)
        Me.B_Int_Log_Receive.TabIndex = 434
        Me.B_Int_Log_Receive.Text = "Receive 60"
        Me.B_Int_Log_Receive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Int_Log_Receive.UseVisualStyleBackColor = False
        '
        'B_Int_Log_Close
        '
        Me.B_Int_Log_Close.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Int_Log_Close.Location = New System.Drawing.Point(72, 654)
        Me.B_Int_Log_Close.Name = "B_Int_Log_Close"
        Me.B_Int_Log_Close.Size = New System.Drawing.Size(112, 23)
        Me.B_Int_Log_Close.TabIndex = 433
        Me.B_Int_Log_Close.Text = "CLOSE"
        Me.B_Int_Log_Close.UseVisualStyleBackColor = False
        '
        'DGV_Int_Log
        '
        Me.DGV_Int_Log.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Int_Log.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column18})
        Me.DGV_Int_Log.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DGV_Int_Log.Location = New System.Drawing.Point(5, 40)
        Me.DGV_Int_Log.Name = "DGV_Int_Log"
        Me.DGV_Int_Log.RowHeadersWidth = 20
        Me.DGV_Int_Log.ShowEditingIcon = False
        Me.DGV_Int_Log.Size = New System.Drawing.Size(235, 509)
        Me.DGV_Int_Log.TabIndex = 427
        '
        'Column17
        '
        Me.Column17.HeaderText = "Reading"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 80
        '
        'Column18
        '
        Me.Column18.HeaderText = "Date"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 115
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(60, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(134, 19)
        Me.Label101.TabIndex = 426
        Me.Label101.Text = "Internal Logging"
        '
        'TB_Model
        '
        Me.TB_Model.AcceptsReturn = True
        Me.TB_Model.BackColor = System.Drawing.Color.Silver
        Me.TB_Model.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Model.Location = New System.Drawing.Point(1045, 4)
        Me.TB_Model.Name = "TB_Model"
        Me.TB_Model.Size = New System.Drawing.Size(141, 13)
        Me.TB_Model.TabIndex = 562
        Me.TB_Model.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_Model.Visible = False
        '
        'TB_DefaultID
        '
        Me.TB_DefaultID.Enabled = False
        Me.TB_DefaultID.Location = New System.Drawing.Point(32, 118)
        Me.TB_DefaultID.Name = "TB_DefaultID"
        Me.TB_DefaultID.Size = New System.Drawing.Size(35, 18)
        Me.TB_DefaultID.TabIndex = 574
        '
        'P_ParmDefualtsSetup
        '
        P_ParmDefualtsSetup.BackColor = System.Drawing.Color.SkyBlue
        P_ParmDefualtsSetup.Controls.Add(Me.B_StemTest)
        P_ParmDefualtsSetup.Controls.Add(Me.B_HighLoadADB)
        P_ParmDefualtsSetup.Controls.Add(Me.B_LowLoadADB)
        P_ParmDefualtsSetup.Controls.Add(Me.B_DefaultLoadADB)
        P_ParmDefualtsSetup.Controls.Add(Me.B_LoadProductADB)
        P_ParmDefualtsSetup.Controls.Add(Me.Label141)
        P_ParmDefualtsSetup.Controls.Add(Me.Label140)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_ProductIDCopy)
        P_ParmDefualtsSetup.Controls.Add(Me.B_CopyProduct)
        P_ParmDefualtsSetup.Controls.Add(Me.CB_ProductCopy)
        P_ParmDefualtsSetup.Controls.Add(Me.CB_Product)
        P_ParmDefualtsSetup.Controls.Add(Me.Label138)
        P_ParmDefualtsSetup.Controls.Add(Me.CB_ProductEdit)
        P_ParmDefualtsSetup.Controls.Add(Me.Label137)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_ProductIDEdit)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_ParmSetupError)
        P_ParmDefualtsSetup.Controls.Add(Me.B_ParmDefualtsClose)
        P_ParmDefualtsSetup.Controls.Add(Me.Label136)
        P_ParmDefualtsSetup.Controls.Add(Me.B_SaveParmHighTest)
        P_ParmDefualtsSetup.Controls.Add(Me.B_LoadParmHighTest)
        P_ParmDefualtsSetup.Controls.Add(Me.Label107)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_HighID)
        P_ParmDefualtsSetup.Controls.Add(Me.B_SaveParmLowTest)
        P_ParmDefualtsSetup.Controls.Add(Me.B_LoadParmLowTest)
        P_ParmDefualtsSetup.Controls.Add(Me.Label106)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_LowID)
        P_ParmDefualtsSetup.Controls.Add(Me.B_SaveParmDefaults)
        P_ParmDefualtsSetup.Controls.Add(Me.B_LoadParmDefaults)
        P_ParmDefualtsSetup.Controls.Add(Me.Label24)
        P_ParmDefualtsSetup.Controls.Add(Me.TB_DefaultID)
        P_ParmDefualtsSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        P_ParmDefualtsSetup.Location = New System.Drawing.Point(1772, 50)
        P_ParmDefualtsSetup.Name = "P_ParmDefualtsSetup"
        P_ParmDefualtsSetup.Size = New System.Drawing.Size(307, 339)
        P_ParmDefualtsSetup.TabIndex = 575
        P_ParmDefualtsSetup.Visible = False
        '
        'B_StemTest
        '
        Me.B_StemTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_StemTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_StemTest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_StemTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_StemTest.Location = New System.Drawing.Point(408, 229)
        Me.B_StemTest.Margin = New System.Windows.Forms.Padding(1)
        Me.B_StemTest.Name = "B_StemTest"
        Me.B_StemTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_StemTest.Size = New System.Drawing.Size(112, 22)
        Me.B_StemTest.TabIndex = 602
        Me.B_StemTest.Text = "Stem Test"
        Me.B_StemTest.UseVisualStyleBackColor = False
        '
        'B_HighLoadADB
        '
        Me.B_HighLoadADB.BackColor = System.Drawing.Color.PeachPuff
        Me.B_HighLoadADB.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_HighLoadADB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_HighLoadADB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_HighLoadADB.Location = New System.Drawing.Point(410, 153)
        Me.B_HighLoadADB.Margin = New System.Windows.Forms.Padding(1)
        Me.B_HighLoadADB.Name = "B_HighLoadADB"
        Me.B_HighLoadADB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_HighLoadADB.Size = New System.Drawing.Size(112, 22)
        Me.B_HighLoadADB.TabIndex = 601
        Me.B_HighLoadADB.Text = "Load High"
        Me.B_HighLoadADB.UseVisualStyleBackColor = False
        '
        'B_LowLoadADB
        '
        Me.B_LowLoadADB.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LowLoadADB.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LowLoadADB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LowLoadADB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LowLoadADB.Location = New System.Drawing.Point(410, 121)
        Me.B_LowLoadADB.Margin = New System.Windows.Forms.Padding(1)
        Me.B_LowLoadADB.Name = "B_LowLoadADB"
        Me.B_LowLoadADB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LowLoadADB.Size = New System.Drawing.Size(112, 22)
        Me.B_LowLoadADB.TabIndex = 600
        Me.B_LowLoadADB.Text = "Load Low"
        Me.B_LowLoadADB.UseVisualStyleBackColor = False
        '
        'B_DefaultLoadADB
        '
        Me.B_DefaultLoadADB.BackColor = System.Drawing.Color.PeachPuff
        Me.B_DefaultLoadADB.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_DefaultLoadADB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_DefaultLoadADB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_DefaultLoadADB.Location = New System.Drawing.Point(410, 90)
        Me.B_DefaultLoadADB.Margin = New System.Windows.Forms.Padding(1)
        Me.B_DefaultLoadADB.Name = "B_DefaultLoadADB"
        Me.B_DefaultLoadADB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_DefaultLoadADB.Size = New System.Drawing.Size(112, 22)
        Me.B_DefaultLoadADB.TabIndex = 599
        Me.B_DefaultLoadADB.Text = "Load Defaults"
        Me.B_DefaultLoadADB.UseVisualStyleBackColor = False
        '
        'B_LoadProductADB
        '
        Me.B_LoadProductADB.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadProductADB.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LoadProductADB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
