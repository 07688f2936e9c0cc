Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'P_RelayDelay
        '
        Me.P_RelayDelay.Name = "P_RelayDelay"
        Me.P_RelayDelay.Size = New System.Drawing.Size(493, 64)
        Me.P_RelayDelay.TabIndex = 545
        Me.P_RelayDelay.TabStop = False
        Me.P_RelayDelay.Text = "On/Off test"
        Me.P_RelayDelay.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(350, 40)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(45, 13)
        Me.Label87.TabIndex = 563
        Me.Label87.Text = "PG7 ID:"
        '
        'TB_PG7_ID
        '
        Me.TB_PG7_ID.Location = New System.Drawing.Point(401, 36)
        Me.TB_PG7_ID.Name = "TB_PG7_ID"
        Me.TB_PG7_ID.Size = New System.Drawing.Size(35, 20)
        Me.TB_PG7_ID.TabIndex = 562
        Me.TB_PG7_ID.Text = "11"
        '
        'CBX_ForceLog
        '
        Me.CBX_ForceLog.AutoSize = True
        Me.CBX_ForceLog.Location = New System.Drawing.Point(150, 40)
        Me.CBX_ForceLog.Name = "CBX_ForceLog"
        Me.CBX_ForceLog.Size = New System.Drawing.Size(74, 17)
        Me.CBX_ForceLog.TabIndex = 561
        Me.CBX_ForceLog.Text = "Force Log"
        Me.CBX_ForceLog.UseVisualStyleBackColor = True
        '
        'CBX_OnlyOne
        '
        Me.CBX_OnlyOne.AutoSize = True
        Me.CBX_OnlyOne.Location = New System.Drawing.Point(150, 26)
        Me.CBX_OnlyOne.Name = "CBX_OnlyOne"
        Me.CBX_OnlyOne.Size = New System.Drawing.Size(84, 17)
        Me.CBX_OnlyOne.TabIndex = 560
        Me.CBX_OnlyOne.Text = "One reading"
        Me.CBX_OnlyOne.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(710, -62)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 539
        Me.Button7.Text = "Close"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(601, -62)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(97, 23)
        Me.Button6.TabIndex = 538
        Me.Button6.Text = "Save Setup"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(442, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(29, 13)
        Me.Label74.TabIndex = 559
        Me.Label74.Text = "Sec:"
        '
        'TB_Starttime
        '
        Me.TB_Starttime.Enabled = False
        Me.TB_Starttime.Location = New System.Drawing.Point(401, 14)
        Me.TB_Starttime.Name = "TB_Starttime"
        Me.TB_Starttime.Size = New System.Drawing.Size(35, 20)
        Me.TB_Starttime.TabIndex = 557
        Me.TB_Starttime.Text = "1"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(328, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(69, 13)
        Me.Label75.TabIndex = 558
        Me.Label75.Text = "Start up time:"
        '
        'B_PowerOFF
        '
        Me.B_PowerOFF.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PowerOFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PowerOFF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PowerOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PowerOFF.Location = New System.Drawing.Point(274, 33)
        Me.B_PowerOFF.Name = "B_PowerOFF"
        Me.B_PowerOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PowerOFF.Size = New System.Drawing.Size(37, 22)
        Me.B_PowerOFF.TabIndex = 556
        Me.B_PowerOFF.Text = "OFF"
        Me.B_PowerOFF.UseVisualStyleBackColor = False
        '
        'B_PowerON
        '
        Me.B_PowerON.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PowerON.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_PowerON.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PowerON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_PowerON.Location = New System.Drawing.Point(275, 10)
        Me.B_PowerON.Name = "B_PowerON"
        Me.B_PowerON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_PowerON.Size = New System.Drawing.Size(37, 22)
        Me.B_PowerON.TabIndex = 555
        Me.B_PowerON.Text = "ON"
        Me.B_PowerON.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(115, 38)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 13)
        Me.Label73.TabIndex = 544
        Me.Label73.Text = "Sec:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(115, 16)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(27, 13)
        Me.Label72.TabIndex = 543
        Me.Label72.Text = "Min:"
        '
        'TB_PowerOn
        '
        Me.TB_PowerOn.Location = New System.Drawing.Point(77, 34)
        Me.TB_PowerOn.Name = "TB_PowerOn"
        Me.TB_PowerOn.Size = New System.Drawing.Size(35, 20)
        Me.TB_PowerOn.TabIndex = 541
        Me.TB_PowerOn.Text = "20"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 34)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 13)
        Me.Label70.TabIndex = 542
        Me.Label70.Text = "On Time:"
        '
        'TB_PowerOff
        '
        Me.TB_PowerOff.Location = New System.Drawing.Point(77, 12)
        Me.TB_PowerOff.Name = "TB_PowerOff"
        Me.TB_PowerOff.Size = New System.Drawing.Size(35, 20)
        Me.TB_PowerOff.TabIndex = 539
        Me.TB_PowerOff.Text = "1"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(71, 13)
        Me.Label71.TabIndex = 540
        Me.Label71.Text = "Interval Time:"
        '
        'CBX_PowerUp
        '
        Me.CBX_PowerUp.AutoSize = True
        Me.CBX_PowerUp.Location = New System.Drawing.Point(150, 12)
        Me.CBX_PowerUp.Name = "CBX_PowerUp"
        Me.CBX_PowerUp.Size = New System.Drawing.Size(118, 17)
        Me.CBX_PowerUp.TabIndex = 538
        Me.CBX_PowerUp.Text = "Power Log Sensors"
        Me.CBX_PowerUp.UseVisualStyleBackColor = True
        '
        'MyGroupBox3
        '
        Me.MyGroupBox3.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox3.Controls.Add(Me.Label63)
        Me.MyGroupBox3.Controls.Add(Me.Label62)
        Me.MyGroupBox3.Controls.Add(Me.FileNamePDF)
        Me.MyGroupBox3.ForeColor = System.Drawing.Color.Black
        Me.MyGroupBox3.Location = New System.Drawing.Point(374, 170)
        Me.MyGroupBox3.Name = "MyGroupBox3"
        Me.MyGroupBox3.Size = New System.Drawing.Size(320, 40)
        Me.MyGroupBox3.TabIndex = 537
        Me.MyGroupBox3.TabStop = False
        Me.MyGroupBox3.Text = "PDF"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(261, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(25, 13)
        Me.Label63.TabIndex = 541
        Me.Label63.Text = ".pdf"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(34, 17)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 13)
        Me.Label62.TabIndex = 533
        Me.Label62.Text = "File Name:"
        '
        'FileNamePDF
        '
        Me.FileNamePDF.Location = New System.Drawing.Point(93, 14)
        Me.FileNamePDF.Name = "FileNamePDF"
        Me.FileNamePDF.Size = New System.Drawing.Size(165, 20)
        Me.FileNamePDF.TabIndex = 532
        Me.FileNamePDF.Text = "Testfile"
        '
        'MyGroupBox1
        '
        Me.MyGroupBox1.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox1.Controls.Add(Me.Label98)
        Me.MyGroupBox1.Controls.Add(Me.Label82)
        Me.MyGroupBox1.Controls.Add(Me.CB_LineViewType)
        Me.MyGroupBox1.Controls.Add(Me.CB_LogFile)
        Me.MyGroupBox1.Controls.Add(Me.Label76)
        Me.MyGroupBox1.Controls.Add(Me.CB_LogType)
        Me.MyGroupBox1.Controls.Add(Me.CBX_LogGood)
        Me.MyGroupBox1.Controls.Add(Me.Label20)
        Me.MyGroupBox1.Controls.Add(Me.TB_NumOfLogs)
        Me.MyGroupBox1.Controls.Add(Me.Label60)
        Me.MyGroupBox1.Controls.Add(Me.TB_MaxNumLog)
        Me.MyGroupBox1.Controls.Add(Me.Label18)
        Me.MyGroupBox1.Controls.Add(Me.CBX_Log)
        Me.MyGroupBox1.Controls.Add(Me.Label59)
        Me.MyGroupBox1.Controls.Add(Me.TB_FileName)
        Me.MyGroupBox1.ForeColor = System.Drawing.Color.Black
        Me.MyGroupBox1.Location = New System.Drawing.Point(17, 23)
        Me.MyGroupBox1.Name = "MyGroupBox1"
        Me.MyGroupBox1.Size = New System.Drawing.Size(336, 141)
        Me.MyGroupBox1.TabIndex = 535
        Me.MyGroupBox1.TabStop = False
        Me.MyGroupBox1.Text = "Logging"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(4, 101)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(73, 13)
        Me.Label98.TabIndex = 540
        Me.Label98.Text = "Type Logged:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(32, 76)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(46, 13)
        Me.Label82.TabIndex = 546
        Me.Label82.Text = "File info:"
        '
        'CB_LineViewType
        '
        Me.CB_LineViewType.FormattingEnabled = True
        Me.CB_LineViewType.Items.AddRange(New Object() {"Reading", "Calculated"})
        Me.CB_LineViewType.Location = New System.Drawing.Point(83, 97)
        Me.CB_LineViewType.Name = "CB_LineViewType"
        Me.CB_LineViewType.Size = New System.Drawing.Size(121, 21)
        Me.CB_LineViewType.TabIndex = 539
        '
        'CB_LogFile
        '
        Me.CB_LogFile.FormattingEnabled = True
        Me.CB_LogFile.Items.AddRange(New Object() {"Individual files", "One file"})
        Me.CB_LogFile.Location = New System.Drawing.Point(83, 73)
        Me.CB_LogFile.Name = "CB_LogFile"
        Me.CB_LogFile.Size = New System.Drawing.Size(121, 21)
        Me.CB_LogFile.TabIndex = 545
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(23, 53)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(55, 13)
        Me.Label76.TabIndex = 544
        Me.Label76.Text = "Log Type:"
        '
        'CB_LogType
        '
        Me.CB_LogType.FormattingEnabled = True
        Me.CB_LogType.Items.AddRange(New Object() {"Log Continuous", "Log by Count"})
        Me.CB_LogType.Location = New System.Drawing.Point(83, 50)
        Me.CB_LogType.Name = "CB_LogType"
        Me.CB_LogType.Size = New System.Drawing.Size(121, 21)
        Me.CB_LogType.TabIndex = 543
        '
        'CBX_LogGood
        '
        Me.CBX_LogGood.AutoSize = True
        Me.CBX_LogGood.Location = New System.Drawing.Point(8, 121)
        Me.CBX_LogGood.Name = "CBX_LogGood"
        Me.CBX_LogGood.Size = New System.Drawing.Size(161, 17)
        Me.CBX_LogGood.TabIndex = 541
        Me.CBX_LogGood.Text = "Log on good Communication"
        Me.CBX_LogGood.UseVisualStyleBackColor = True
        Me.CBX_LogGood.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(273, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 540
        Me.Label20.Text = ".txt"
        '
        'TB_NumOfLogs
        '
        Me.TB_NumOfLogs.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.TB_NumOfLogs.Location = New System.Drawing.Point(273, 76)
        Me.TB_NumOfLogs.Name = "TB_NumOfLogs"
        Me.TB_NumOfLogs.ReadOnly = True
        Me.TB_NumOfLogs.Size = New System.Drawing.Size(51, 20)
        Me.TB_NumOfLogs.TabIndex = 538
        Me.TB_NumOfLogs.Text = "1"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(221, 80)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(52, 13)
        Me.Label60.TabIndex = 539
        Me.Label60.Text = "# of Logs"
        '
        'TB_MaxNumLog
        '
        Me.TB_MaxNumLog.Location = New System.Drawing.Point(274, 53)
        Me.TB_MaxNumLog.Name = "TB_MaxNumLog"
        Me.TB_MaxNumLog.Size = New System.Drawing.Size(49, 20)
        Me.TB_MaxNumLog.TabIndex = 535
        Me.TB_MaxNumLog.Text = "1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(210, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 536
        Me.Label18.Text = "Log Count:"
        '
        'CBX_Log
        '
        Me.CBX_Log.AutoSize = True
        Me.CBX_Log.Checked = True
        Me.CBX_Log.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Log.Location = New System.Drawing.Point(83, 9)
        Me.CBX_Log.Name = "CBX_Log"
        Me.CBX_Log.Size = New System.Drawing.Size(128, 17)
        Me.CBX_Log.TabIndex = 443
        Me.CBX_Log.Text = "Enable Logging to file"
        Me.CBX_Log.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(23, 31)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(57, 13)
        Me.Label59.TabIndex = 533
        Me.Label59.Text = "File Name:"
        '
        'TB_FileName
        '
        Me.TB_FileName.Location = New System.Drawing.Point(84, 28)
        Me.TB_FileName.Name = "TB_FileName"
        Me.TB_FileName.Size = New System.Drawing.Size(187, 20)
        Me.TB_FileName.TabIndex = 437
        Me.TB_FileName.Text = "LogFile"
        '
        'MyGroupBox2
        '
        Me.MyGroupBox2.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox2.Controls.Add(Me.Label139)
        Me.MyGroupBox2.Controls.Add(Me.TB_VertText)
        Me.MyGroupBox2.Controls.Add(Me.Label100)
        Me.MyGroupBox2.Controls.Add(Me.L_GraphMPX)
        Me.MyGroupBox2.Controls.Add(Me.CB_GraphMPX)
        Me.MyGroupBox2.Controls.Add(Me.Label86)
        Me.MyGroupBox2.Controls.Add(Me.CBX_GraphicChart)
        Me.MyGroupBox2.Controls.Add(Me.TB_HeaderGraphic)
        Me.MyGroupBox2.Controls.Add(Me.TB_TitleText)
        Me.MyGroupBox2.Controls.Add(Me.Label61)
        Me.MyGroupBox2.ForeColor = System.Drawing.Color.Black
        Me.MyGroupBox2.Location = New System.Drawing.Point(374, 23)
        Me.MyGroupBox2.Name = "MyGroupBox2"
        Me.MyGroupBox2.Size = New System.Drawing.Size(320, 141)
        Me.MyGroupBox2.TabIndex = 536
        Me.MyGroupBox2.TabStop = False
        Me.MyGroupBox2.Text = "Graphic"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(226, 74)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(80, 12)
        Me.Label139.TabIndex = 541
        Me.Label139.Text = "Size 300W x 100H"
        '
        'TB_VertText
        '
        Me.TB_VertText.AcceptsTab = True
        Me.TB_VertText.Location = New System.Drawing.Point(91, 49)
        Me.TB_VertText.Name = "TB_VertText"
        Me.TB_VertText.Size = New System.Drawing.Size(190, 20)
        Me.TB_VertText.TabIndex = 539
        Me.TB_VertText.Text = "PSI"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(29, 52)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(56, 13)
        Me.Label100.TabIndex = 540
        Me.Label100.Text = "Vert. Text:"
        '
        'L_GraphMPX
        '
        Me.L_GraphMPX.AutoSize = True
        Me.L_GraphMPX.ForeColor = System.Drawing.Color.Black
        Me.L_GraphMPX.Location = New System.Drawing.Point(18, 95)
        Me.L_GraphMPX.Name = "L_GraphMPX"
        Me.L_GraphMPX.Size = New System.Drawing.Size(70, 13)
        Me.L_GraphMPX.TabIndex = 538
        Me.L_GraphMPX.Text = "Num of Float:"
        Me.L_GraphMPX.Visible = False
        '
        'CB_GraphMPX
        '
        Me.CB_GraphMPX.FormattingEnabled = True
        Me.CB_GraphMPX.Items.AddRange(New Object() {"Top", "Bottom", "Both"})
        Me.CB_GraphMPX.Location = New System.Drawing.Point(91, 92)
        Me.CB_GraphMPX.Name = "CB_GraphMPX"
        Me.CB_GraphMPX.Size = New System.Drawing.Size(60, 21)
        Me.CB_GraphMPX.TabIndex = 537
        Me.CB_GraphMPX.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(3, 75)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(85, 13)
        Me.Label86.TabIndex = 536
        Me.Label86.Text = "Header Graphic:"
        '
        'CBX_GraphicChart
        '
        Me.CBX_GraphicChart.AutoSize = True
        Me.CBX_GraphicChart.Checked = True
        Me.CBX_GraphicChart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_GraphicChart.Location = New System.Drawing.Point(93, 9)
        Me.CBX_GraphicChart.Name = "CBX_GraphicChart"
        Me.CBX_GraphicChart.Size = New System.Drawing.Size(127, 17)
        Me.CBX_GraphicChart.TabIndex = 535
        Me.CBX_GraphicChart.Text = "Enable Graphic Chart"
        Me.CBX_GraphicChart.UseVisualStyleBackColor = True
        '
        'TB_HeaderGraphic
        '
        Me.TB_HeaderGraphic.Location = New System.Drawing.Point(91, 71)
        Me.TB_HeaderGraphic.Margin = New System.Windows.Forms.Padding(5, 3, 3, 3)
        Me.TB_HeaderGraphic.Name = "TB_HeaderGraphic"
        Me.TB_HeaderGraphic.Size = New System.Drawing.Size(129, 20)
        Me.TB_HeaderGraphic.TabIndex = 534
        Me.TB_HeaderGraphic.Text = "yourlogo.gif"
        '
        'TB_TitleText
        '
        Me.TB_TitleText.AcceptsTab = True
        Me.TB_TitleText.Location = New System.Drawing.Point(92, 28)
        Me.TB_TitleText.Name = "TB_TitleText"
        Me.TB_TitleText.Size = New System.Drawing.Size(190, 20)
        Me.TB_TitleText.TabIndex = 441
        Me.TB_TitleText.Text = "Pressure"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(33, 34)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 13)
        Me.Label61.TabIndex = 442
        Me.Label61.Text = "Title Text:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(3167, 1165)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.P_Quick_Start)
        Me.Controls.Add(Me.P_WorkOrderProduct)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PB_Numsen)
        Me.Controls.Add(Me.P_BarChart)
        Me.Controls.Add(Me.TB_Model)
        Me.Controls.Add(Me.P_InputRegisters)
        Me.Controls.Add(Me.P_ViewLogData)
        Me.Controls.Add(Me.P_TestApp)
        Me.Controls.Add(Me.P_InternalLogging)
        Me.Controls.Add(Me.P_GrapgicLogging)
        Me.Controls.Add(Me.P_Configuration)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.P_ProbeInfo)
        Me.Controls.Add(Me.P_Communication)
        Me.Controls.Add(Me.TB_LogCount)
        Me.Controls.Add(Me.P_test)
        Me.Controls.Add(Me.P_ProbeRunner)
        Me.Controls.Add(Me.TB_Time)
        Me.Controls.Add(Me.P_Input)
        Me.Controls.Add(Me.P_BigView)
        Me.Controls.Add(Me.P_Tank)
        Me.Controls.Add(Me.P_LargeGraphic)
        Me.Controls.Add(Me.P_ReadRegisters)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MS_Main)
        Me.Controls.Add(Me.P_Production)
        Me.Controls.Add(Me.P_Parametrers)
        Me.Controls.Add(Me.P_Setup)
        Me.Controls.Add(Me.P_About)
        Me.Controls.Add(Me.P_Polynominal)
        Me.Controls.Add(Me.P_Loading)
        Me.Controls.Add(Me.P_GetSerialData)
        Me.Controls.Add(Me.P_WorkOrderSerial)
        Me.Controls.Add(Me.P_ShowDefaults)
        Me.Controls.Add(Me.P_ParmDefualtsSetup)
        Me.Controls.Add(Me.P_WarningSensitivity)
        Me.Controls.Add(Me.P_TestProbeRunner)
        Me.Controls.Add(Me.P_TestSenstivity)
        Me.Controls.Add(Me.P_BarGraphSensors)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MS_Main
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuaveRex"
        Me.P_Parametrers.ResumeLayout(False)
        Me.P_Parametrers.PerformLayout()
        CType(Me.DGV_Parm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Hold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_InputReg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_InputRegisters.ResumeLayout(False)
        Me.P_InputRegisters.PerformLayout()
        Me.P_Testing.ResumeLayout(False)
        Me.P_Converter.ResumeLayout(False)
        Me.P_Converter.PerformLayout()
        Me.P_TestParm.ResumeLayout(False)
        CType(Me.DGV_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Setup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_TestApp.ResumeLayout(False)
        Me.P_TestApp.PerformLayout()
        Me.P_ReadRegisters.ResumeLayout(False)
        Me.P_ReadRegisters.PerformLayout()
        Me.P_Configuration.ResumeLayout(False)
        Me.P_Configuration.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DGV_SenNumbers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Serial.ResumeLayout(False)
        Me.GB_Serial.PerformLayout()
        Me.GB_USB.ResumeLayout(False)
        Me.GB_USB.PerformLayout()
        Me.MS_Main.ResumeLayout(False)
        Me.MS_Main.PerformLayout()
        CType(Me.PB_LargeGraphic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_LargeGraphic.ResumeLayout(False)
        Me.P_LargeGraphic.PerformLayout()
        Me.P_Tank.ResumeLayout(False)
        Me.P_Tank.PerformLayout()
        CType(Me.PB_Tank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_BigView.ResumeLayout(False)
        CType(Me.DGV_Read_Big, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_ProbeRunner.ResumeLayout(False)
        Me.P_ProbeRunner.PerformLayout()
        CType(Me.PB_Probrunner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_ProbeRunner_B.ResumeLayout(False)
        Me.P_ProbeRunner_B.PerformLayout()
        Me.P_Production.ResumeLayout(False)
        Me.P_Production.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.P_Input.ResumeLayout(False)
        Me.P_Input.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.P_TestProbeRunner.ResumeLayout(False)
        Me.P_TestProbeRunner.PerformLayout()
        Me.P_test.ResumeLayout(False)
        Me.P_test.PerformLayout()
        Me.P_Final.ResumeLayout(False)
        Me.P_Final.PerformLayout()
        Me.P_MPR.ResumeLayout(False)
        Me.P_MPR.PerformLayout()
        Me.P_TestSenstivity.ResumeLayout(False)
        Me.P_TestSenstivity.PerformLayout()
        Me.P_Communication.ResumeLayout(False)
        Me.P_Communication.PerformLayout()
        Me.P_ProbeInfo.ResumeLayout(False)
        Me.P_ProbeInfo.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PB_Blank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Equation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_LinearTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SphereEnds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Circle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Rect_Weir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_RectC_Weir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Pipe_Weir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Triangle_weir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Trap_Weir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SphereTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Parshall_Flume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_CutThroat_Flume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Rectangle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ConeBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_GrapgicLogging.ResumeLayout(False)
        Me.P_GrapgicLogging.PerformLayout()
        CType(Me.CH_LineMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Control.ResumeLayout(False)
        Me.P_Control.PerformLayout()
        CType(Me.PB_psi_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_GraphicLogging, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_ViewLogData.ResumeLayout(False)
        Me.P_ViewLogData.PerformLayout()
        CType(Me.CH_LogFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Setup.ResumeLayout(False)
        Me.P_Setup.PerformLayout()
        Me.P_WarningSensitivity.ResumeLayout(False)
        Me.P_WarningSensitivity.PerformLayout()
        CType(Me.ProductBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpxDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_About.ResumeLayout(False)
        Me.P_About.PerformLayout()
        Me.P_Logo.ResumeLayout(False)
        Me.P_Logo.PerformLayout()
        CType(Me.PB_About, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.P_Polynominal.ResumeLayout(False)
        Me.P_Polynominal.PerformLayout()
        CType(Me.DGV_Polynominal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_BarChart.ResumeLayout(False)
        Me.P_BarChart.PerformLayout()
        CType(Me.CT_Bar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_InternalLogging.ResumeLayout(False)
        Me.P_InternalLogging.PerformLayout()
        CType(Me.DGV_Int_Log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_ParmDefualtsSetup.ResumeLayout(False)
        Me.P_ParmDefualtsSetup.PerformLayout()
        Me.P_WorkOrderProduct.ResumeLayout(False)
        Me.P_WorkOrderProduct.PerformLayout()
        Me.P_Parm_Pressure.ResumeLayout(False)
        Me.P_Parm_Pressure.PerformLayout()
        Me.P_PartNumberList.ResumeLayout(False)
        Me.P_PartNumberList.PerformLayout()
        Me.P_Workorder.ResumeLayout(False)
        Me.P_Workorder.PerformLayout()
        Me.P_Seriel_Num.ResumeLayout(False)
        CType(Me.DGV_SerialNumbers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_workorder_NE_Load.ResumeLayout(False)
        Me.P_workorder_NE_Load.PerformLayout()
        Me.P_ProductNumber.ResumeLayout(False)
        Me.P_ProductNumber.PerformLayout()
        Me.P_ShowDefaults.ResumeLayout(False)
        Me.P_ShowDefaults.PerformLayout()
        CType(Me.DGV_ShowDefaults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_WorkOrderSerial.ResumeLayout(False)
        Me.P_WorkOrderSerial.PerformLayout()
        CType(Me.DGV_WorkOrderSerial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_GetSerialData.ResumeLayout(False)
        Me.P_GetSerialData.PerformLayout()
        CType(Me.DGV_GetSerialData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Loading.ResumeLayout(False)
        Me.P_Loading.PerformLayout()
        Me.P_BarGraphSensors.ResumeLayout(False)
        Me.P_BarGraphSensors.PerformLayout()
        CType(Me.DGV_BarGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Quick_Start.ResumeLayout(False)
        Me.P_Quick_Start.PerformLayout()
        Me.MyGroupBox6.ResumeLayout(False)
        Me.MyGroupBox6.PerformLayout()
        Me.MyGroupBox5.ResumeLayout(False)
        Me.MyGroupBox4.ResumeLayout(False)
        Me.MyGroupBox4.PerformLayout()
        Me.P_SerialFolder.ResumeLayout(False)
        Me.P_SerialFolder.PerformLayout()
        Me.P_RelayDelay.ResumeLayout(False)
        Me.P_RelayDelay.PerformLayout()
        Me.MyGroupBox3.ResumeLayout(False)
        Me.MyGroupBox3.PerformLayout()
        Me.MyGroupBox1.ResumeLayout(False)
        Me.MyGroupBox1.PerformLayout()
        Me.MyGroupBox2.ResumeLayout(False)
        Me.MyGroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
