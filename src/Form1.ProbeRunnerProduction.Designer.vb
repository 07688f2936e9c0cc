Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label23.Size = New System.Drawing.Size(13, 14)
        Label23.TabIndex = 542
        Label23.Text = "0"
        P_Tank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Tank.Controls.Add(Me.TB_Tank_Bot)
        P_Tank.Controls.Add(Me.TB_Tank_Top)
        P_Tank.Controls.Add(Me.L_TankMax)
        P_Tank.Controls.Add(Me.Label26)
        P_Tank.Controls.Add(Me.PB_Tank)
        P_Tank.Location = New System.Drawing.Point(1452, 323)
        P_Tank.Name = "P_Tank"
        P_Tank.Size = New System.Drawing.Size(200, 644)
        P_Tank.TabIndex = 448
        P_Tank.Visible = False
        '
        'TB_Tank_Bot
        '
        Me.TB_Tank_Bot.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_Tank_Bot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Tank_Bot.Location = New System.Drawing.Point(56, 289)
        Me.TB_Tank_Bot.Name = "TB_Tank_Bot"
        Me.TB_Tank_Bot.Size = New System.Drawing.Size(30, 13)
        Me.TB_Tank_Bot.TabIndex = 431
        Me.TB_Tank_Bot.Text = "5000"
        '
        'TB_Tank_Top
        '
        Me.TB_Tank_Top.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_Tank_Top.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Tank_Top.Location = New System.Drawing.Point(56, 15)
        Me.TB_Tank_Top.Name = "TB_Tank_Top"
        Me.TB_Tank_Top.Size = New System.Drawing.Size(30, 13)
        Me.TB_Tank_Top.TabIndex = 430
        Me.TB_Tank_Top.Text = "5000"
        '
        'L_TankMax
        '
        Me.L_TankMax.AutoSize = True
        Me.L_TankMax.Location = New System.Drawing.Point(120, 9)
        Me.L_TankMax.Name = "L_TankMax"
        Me.L_TankMax.Size = New System.Drawing.Size(13, 13)
        Me.L_TankMax.TabIndex = 2
        Me.L_TankMax.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(138, 629)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "0"
        '
        'PB_Tank
        '
        Me.PB_Tank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Tank.Location = New System.Drawing.Point(92, 26)
        Me.PB_Tank.Name = "PB_Tank"
        Me.PB_Tank.Size = New System.Drawing.Size(100, 600)
        Me.PB_Tank.TabIndex = 0
        Me.PB_Tank.TabStop = False
        P_BigView.Controls.Add(Me.DGV_Read_Big)
        P_BigView.Location = New System.Drawing.Point(1423, 345)
        P_BigView.Name = "P_BigView"
        P_BigView.Size = New System.Drawing.Size(952, 681)
        P_BigView.TabIndex = 449
        P_BigView.Visible = False
        '
        'DGV_Read_Big
        '
        Me.DGV_Read_Big.AllowUserToAddRows = False
        Me.DGV_Read_Big.AllowUserToDeleteRows = False
        Me.DGV_Read_Big.AllowUserToResizeColumns = False
        Me.DGV_Read_Big.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Read_Big.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Read_Big.BackgroundColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Read_Big.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_Read_Big.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Read_Big.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DGV_Read_Big.GridColor = System.Drawing.Color.PeachPuff
        Me.DGV_Read_Big.Location = New System.Drawing.Point(7, 6)
        Me.DGV_Read_Big.Name = "DGV_Read_Big"
        Me.DGV_Read_Big.RowHeadersWidth = 5
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Read_Big.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Read_Big.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Read_Big.RowTemplate.Height = 48
        Me.DGV_Read_Big.Size = New System.Drawing.Size(931, 608)
        Me.DGV_Read_Big.TabIndex = 538
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "Addr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 170
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Function"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 500
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn8.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 300
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'RTB_probeinfo
        '
        Me.RTB_probeinfo.Location = New System.Drawing.Point(9, 26)
        Me.RTB_probeinfo.MaximumSize = New System.Drawing.Size(400, 1200)
        Me.RTB_probeinfo.MinimumSize = New System.Drawing.Size(82, 100)
        Me.RTB_probeinfo.Name = "RTB_probeinfo"
        Me.RTB_probeinfo.Size = New System.Drawing.Size(400, 640)
        Me.RTB_probeinfo.TabIndex = 450
        Me.RTB_probeinfo.Text = ""
        P_ProbeRunner.Controls.Add(Me.Label43)
        P_ProbeRunner.Controls.Add(Me.Label42)
        P_ProbeRunner.Controls.Add(Me.TB_PTime)
        P_ProbeRunner.Controls.Add(Me.Label39)
        P_ProbeRunner.Controls.Add(Me.TB_Temp)
        P_ProbeRunner.Controls.Add(Me.TextBox23)
        P_ProbeRunner.Controls.Add(Me.TextBox18)
        P_ProbeRunner.Controls.Add(Me.TextBox19)
        P_ProbeRunner.Controls.Add(Me.TextBox20)
        P_ProbeRunner.Controls.Add(Me.TextBox21)
        P_ProbeRunner.Controls.Add(Me.TextBox22)
        P_ProbeRunner.Controls.Add(Me.TextBox17)
        P_ProbeRunner.Controls.Add(Me.TextBox16)
        P_ProbeRunner.Controls.Add(Me.TextBox15)
        P_ProbeRunner.Controls.Add(Me.TextBox14)
        P_ProbeRunner.Controls.Add(Me.TextBox13)
        P_ProbeRunner.Controls.Add(Me.TextBox12)
        P_ProbeRunner.Controls.Add(Me.TextBox11)
        P_ProbeRunner.Controls.Add(Me.TextBox10)
        P_ProbeRunner.Controls.Add(Me.TextBox9)
        P_ProbeRunner.Controls.Add(Me.TextBox8)
        P_ProbeRunner.Controls.Add(Me.TextBox7)
        P_ProbeRunner.Controls.Add(Me.PB_Probrunner)
        P_ProbeRunner.Controls.Add(Me.P_ProbeRunner_B)
        P_ProbeRunner.Controls.Add(Me.Label36)
        P_ProbeRunner.Controls.Add(Me.Label32)
        P_ProbeRunner.Controls.Add(Me.Label35)
        P_ProbeRunner.Controls.Add(Me.TB_Technician)
        P_ProbeRunner.Controls.Add(Me.TB_Date)
        P_ProbeRunner.Controls.Add(Me.Label31)
        P_ProbeRunner.Controls.Add(Me.Label33)
        P_ProbeRunner.Controls.Add(Me.Label34)
        P_ProbeRunner.Controls.Add(Me.TB_ModelNum)
        P_ProbeRunner.Controls.Add(Me.Label30)
        P_ProbeRunner.Controls.Add(Me.TB_SerialNum)
        P_ProbeRunner.Controls.Add(Me.Label29)
        P_ProbeRunner.Controls.Add(Me.TB_PartNum)
        P_ProbeRunner.Controls.Add(Me.Label28)
        P_ProbeRunner.Controls.Add(Me.TB_WorkOrderOld)
        P_ProbeRunner.Controls.Add(Me.Label27)
        P_ProbeRunner.Location = New System.Drawing.Point(1391, 370)
        P_ProbeRunner.Name = "P_ProbeRunner"
        P_ProbeRunner.Size = New System.Drawing.Size(995, 926)
        P_ProbeRunner.TabIndex = 451
        P_ProbeRunner.Visible = False
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(388, 35)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(27, 13)
        Label43.TabIndex = 492
        Label43.Text = "sec."
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(273, 30)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(47, 20)
        Label42.TabIndex = 491
        Label42.Text = "Time:"
        '
        'TB_PTime
        '
        Me.TB_PTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_PTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_PTime.Location = New System.Drawing.Point(332, 31)
        Me.TB_PTime.Name = "TB_PTime"
        Me.TB_PTime.Size = New System.Drawing.Size(49, 19)
        Me.TB_PTime.TabIndex = 490
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(140, 30)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(53, 20)
        Label39.TabIndex = 489
        Label39.Text = "Temp:"
        '
        'TB_Temp
        '
        Me.TB_Temp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Temp.Location = New System.Drawing.Point(210, 31)
        Me.TB_Temp.Name = "TB_Temp"
        Me.TB_Temp.Size = New System.Drawing.Size(50, 19)
        Me.TB_Temp.TabIndex = 488
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Location = New System.Drawing.Point(885, 710)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(51, 13)
        Me.TextBox23.TabIndex = 487
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Location = New System.Drawing.Point(490, 711)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(51, 13)
        Me.TextBox18.TabIndex = 486
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Location = New System.Drawing.Point(569, 711)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(51, 13)
        Me.TextBox19.TabIndex = 485
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Location = New System.Drawing.Point(648, 710)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(51, 13)
        Me.TextBox20.TabIndex = 484
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Location = New System.Drawing.Point(727, 711)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(51, 13)
        Me.TextBox21.TabIndex = 483
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Location = New System.Drawing.Point(806, 711)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(51, 13)
        Me.TextBox22.TabIndex = 482
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Location = New System.Drawing.Point(411, 711)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(51, 13)
        Me.TextBox17.TabIndex = 481
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Location = New System.Drawing.Point(332, 711)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(51, 13)
        Me.TextBox16.TabIndex = 480
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Location = New System.Drawing.Point(253, 711)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(51, 13)
        Me.TextBox15.TabIndex = 479
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Location = New System.Drawing.Point(174, 711)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(51, 13)
        Me.TextBox14.TabIndex = 478
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Location = New System.Drawing.Point(95, 711)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(51, 13)
        Me.TextBox13.TabIndex = 477
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Location = New System.Drawing.Point(59, 689)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(51, 13)
        Me.TextBox12.TabIndex = 476
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(59, 571)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(51, 13)
        Me.TextBox11.TabIndex = 475
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Location = New System.Drawing.Point(59, 453)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(51, 13)
        Me.TextBox10.TabIndex = 474
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Location = New System.Drawing.Point(59, 335)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(51, 13)
        Me.TextBox9.TabIndex = 473
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(59, 217)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(51, 13)
        Me.TextBox8.TabIndex = 472
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(59, 99)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(51, 13)
        Me.TextBox7.TabIndex = 471
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PB_Probrunner
        '
        Me.PB_Probrunner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Probrunner.Location = New System.Drawing.Point(116, 105)
        Me.PB_Probrunner.Name = "PB_Probrunner"
        Me.PB_Probrunner.Size = New System.Drawing.Size(800, 600)
        Me.PB_Probrunner.TabIndex = 470
        Me.PB_Probrunner.TabStop = False
        '
        'P_ProbeRunner_B
        '
        Me.P_ProbeRunner_B.Controls.Add(Me.B_Proberunner)
        Me.P_ProbeRunner_B.Controls.Add(Me.B_Testgraphic)
        Me.P_ProbeRunner_B.Controls.Add(Me.B_ProbeRunnerClose)
        Me.P_ProbeRunner_B.Controls.Add(Me.CBX_ProbeRunner)
        Me.P_ProbeRunner_B.Location = New System.Drawing.Point(115, 750)
        Me.P_ProbeRunner_B.Name = "P_ProbeRunner_B"
        Me.P_ProbeRunner_B.Size = New System.Drawing.Size(821, 42)
        Me.P_ProbeRunner_B.TabIndex = 469
        '
        'B_Proberunner
        '
        Me.B_Proberunner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Proberunner.Location = New System.Drawing.Point(242, 6)
        Me.B_Proberunner.Name = "B_Proberunner"
        Me.B_Proberunner.Size = New System.Drawing.Size(130, 31)
        Me.B_Proberunner.TabIndex = 470
        Me.B_Proberunner.Text = "Probe Runner"
        Me.B_Proberunner.UseVisualStyleBackColor = True
        '
        'B_Testgraphic
        '
        Me.B_Testgraphic.Location = New System.Drawing.Point(482, 8)
        Me.B_Testgraphic.Name = "B_Testgraphic"
        Me.B_Testgraphic.Size = New System.Drawing.Size(102, 23)
        Me.B_Testgraphic.TabIndex = 469
        Me.B_Testgraphic.Text = "Clear Graphic"
        Me.B_Testgraphic.UseVisualStyleBackColor = True
        '
        'B_ProbeRunnerClose
        '
        Me.B_ProbeRunnerClose.Location = New System.Drawing.Point(706, 8)
        Me.B_ProbeRunnerClose.Name = "B_ProbeRunnerClose"
        Me.B_ProbeRunnerClose.Size = New System.Drawing.Size(75, 23)
        Me.B_ProbeRunnerClose.TabIndex = 468
        Me.B_ProbeRunnerClose.Text = "CLOSE"
        Me.B_ProbeRunnerClose.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.Location = New System.Drawing.Point(123, 746)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(292, 24)
        Label36.TabIndex = 467
        Label36.Text = "HIPOT:______________________"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(658, 746)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(258, 24)
        Label32.TabIndex = 466
        Label32.Text = "FINAL:___________________"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(459, 729)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(153, 24)
        Label35.TabIndex = 465
        Label35.Text = "Time in Seconds"
        '
        'TB_Technician
        '
        Me.TB_Technician.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Technician.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Technician.Location = New System.Drawing.Point(212, 81)
        Me.TB_Technician.Name = "TB_Technician"
        Me.TB_Technician.Size = New System.Drawing.Size(171, 19)
        Me.TB_Technician.TabIndex = 462
        Me.TB_Technician.Text = "Jordan Sample"
        '
        'TB_Date
        '
        Me.TB_Date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Date.Location = New System.Drawing.Point(210, 56)
        Me.TB_Date.Name = "TB_Date"
        Me.TB_Date.Size = New System.Drawing.Size(171, 19)
        Me.TB_Date.TabIndex = 461
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(145, 56)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(48, 20)
        Label31.TabIndex = 460
        Label31.Text = "Date:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.Location = New System.Drawing.Point(135, 81)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(58, 20)
        Label33.TabIndex = 458
        Label33.Text = "Tester:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.Location = New System.Drawing.Point(139, 5)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(258, 20)
        Label34.TabIndex = 457
        Label34.Text = "Example Instruments,Inc."
        '
        'TB_ModelNum
        '
        Me.TB_ModelNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_ModelNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ModelNum.Location = New System.Drawing.Point(663, 31)
        Me.TB_ModelNum.Name = "TB_ModelNum"
        Me.TB_ModelNum.Size = New System.Drawing.Size(263, 19)
        Me.TB_ModelNum.TabIndex = 456
        Me.TB_ModelNum.Text = "MPR-1500-P-N-EX1-011-0-02"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.Location = New System.Drawing.Point(522, 30)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(112, 20)
        Label30.TabIndex = 455
        Label30.Text = "Model Number"
        '
        'TB_SerialNum
        '
        Me.TB_SerialNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_SerialNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SerialNum.Location = New System.Drawing.Point(663, 81)
        Me.TB_SerialNum.Name = "TB_SerialNum"
        Me.TB_SerialNum.Size = New System.Drawing.Size(152, 19)
        Me.TB_SerialNum.TabIndex = 453
        Me.TB_SerialNum.Text = "MPR0000001"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(522, 81)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(109, 20)
        Label29.TabIndex = 452
        Label29.Text = "Serial Number"
        '
        'TB_PartNum
        '
        Me.TB_PartNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_PartNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_PartNum.Location = New System.Drawing.Point(663, 56)
        Me.TB_PartNum.Name = "TB_PartNum"
        Me.TB_PartNum.Size = New System.Drawing.Size(152, 19)
        Me.TB_PartNum.TabIndex = 451
        Me.TB_PartNum.Text = "125000"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(522, 56)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(98, 20)
        Label28.TabIndex = 450
        Label28.Text = "Part Number"
        '
        'TB_WorkOrderOld
        '
        Me.TB_WorkOrderOld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_WorkOrderOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WorkOrderOld.Location = New System.Drawing.Point(663, 6)
        Me.TB_WorkOrderOld.Name = "TB_WorkOrderOld"
        Me.TB_WorkOrderOld.Size = New System.Drawing.Size(152, 19)
        Me.TB_WorkOrderOld.TabIndex = 449
        Me.TB_WorkOrderOld.Text = "200000"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(522, 5)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(90, 20)
        Label27.TabIndex = 448
        Label27.Text = "Work Order"
        '
        'B_Printer
        '
        Me.B_Printer.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Printer.Location = New System.Drawing.Point(351, 3)
        Me.B_Printer.Name = "B_Printer"
        Me.B_Printer.Size = New System.Drawing.Size(75, 23)
        Me.B_Printer.TabIndex = 454
        Me.B_Printer.Text = "Print"
        Me.B_Printer.UseVisualStyleBackColor = False
        Me.B_Printer.Visible = False
        '
        'TB_DiffL
        '
        Me.TB_DiffL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_DiffL.Location = New System.Drawing.Point(102, 7)
        Me.TB_DiffL.Name = "TB_DiffL"
        Me.TB_DiffL.Size = New System.Drawing.Size(95, 13)
        Me.TB_DiffL.TabIndex = 493
        Me.TB_DiffL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'P_Production
        '
        Me.P_Production.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.P_Production.BackColor = System.Drawing.Color.SkyBlue
        Me.P_Production.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Production.Controls.Add(Me.GroupBox11)
        Me.P_Production.Controls.Add(Me.GroupBox9)
        Me.P_Production.Controls.Add(Me.GroupBox4)
        Me.P_Production.Controls.Add(Me.GroupBox3)
        Me.P_Production.Controls.Add(Me.GroupBox2)
        Me.P_Production.Controls.Add(Me.GroupBox1)
        Me.P_Production.Controls.Add(Me.B_Production_Close)
        Me.P_Production.Controls.Add(Me.Label37)
        Me.P_Production.Location = New System.Drawing.Point(1513, 270)
        Me.P_Production.Name = "P_Production"
        Me.P_Production.Size = New System.Drawing.Size(400, 416)
        Me.P_Production.TabIndex = 447
        Me.P_Production.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TB_IDfound)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.B_ResetID)
        Me.GroupBox11.Controls.Add(Me.TB_FindID)
        Me.GroupBox11.Controls.Add(Me.B_FindID)
        Me.GroupBox11.Location = New System.Drawing.Point(23, 295)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(360, 77)
        Me.GroupBox11.TabIndex = 464
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Find Sensor ID"
        '
        'TB_IDfound
        '
        Me.TB_IDfound.AcceptsTab = True
        Me.TB_IDfound.Location = New System.Drawing.Point(174, 18)
        Me.TB_IDfound.Name = "TB_IDfound"
        Me.TB_IDfound.Size = New System.Drawing.Size(35, 20)
        Me.TB_IDfound.TabIndex = 466
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(113, 23)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(54, 13)
        Label22.TabIndex = 461
        Label22.Text = "Sensor ID"
        '
        'B_ResetID
        '
        Me.B_ResetID.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ResetID.Location = New System.Drawing.Point(112, 48)
        Me.B_ResetID.Name = "B_ResetID"
        Me.B_ResetID.Size = New System.Drawing.Size(143, 23)
        Me.B_ResetID.TabIndex = 465
        Me.B_ResetID.Text = "Reset Sensor ID's to 1"
        Me.B_ResetID.UseVisualStyleBackColor = False
        '
        'TB_FindID
        '
        Me.TB_FindID.AcceptsTab = True
        Me.TB_FindID.Location = New System.Drawing.Point(63, 18)
        Me.TB_FindID.Name = "TB_FindID"
        Me.TB_FindID.Size = New System.Drawing.Size(35, 20)
        Me.TB_FindID.TabIndex = 462
        Me.TB_FindID.Text = "1"
        '
        'B_FindID
        '
        Me.B_FindID.BackColor = System.Drawing.Color.PeachPuff
        Me.B_FindID.Location = New System.Drawing.Point(237, 18)
        Me.B_FindID.Name = "B_FindID"
        Me.B_FindID.Size = New System.Drawing.Size(80, 23)
        Me.B_FindID.TabIndex = 465
        Me.B_FindID.Text = "Start"
        Me.B_FindID.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CBX_SaveList)
        Me.GroupBox9.Controls.Add(Me.CBX_SernumAutoInc)
        Me.GroupBox9.Location = New System.Drawing.Point(23, 245)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(360, 46)
        Me.GroupBox9.TabIndex = 463
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Serialization"
        '
        'CBX_SaveList
        '
        Me.CBX_SaveList.AutoSize = True
        Me.CBX_SaveList.Checked = True
        Me.CBX_SaveList.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SaveList.Location = New System.Drawing.Point(89, 27)
        Me.CBX_SaveList.Name = "CBX_SaveList"
        Me.CBX_SaveList.Size = New System.Drawing.Size(124, 17)
        Me.CBX_SaveList.TabIndex = 444
        Me.CBX_SaveList.Text = "Save Data to List file"
        Me.CBX_SaveList.UseVisualStyleBackColor = True
        '
        'CBX_SernumAutoInc
        '
        Me.CBX_SernumAutoInc.AutoSize = True
        Me.CBX_SernumAutoInc.Checked = True
        Me.CBX_SernumAutoInc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SernumAutoInc.Location = New System.Drawing.Point(89, 11)
        Me.CBX_SernumAutoInc.Name = "CBX_SernumAutoInc"
        Me.CBX_SernumAutoInc.Size = New System.Drawing.Size(173, 17)
        Me.CBX_SernumAutoInc.TabIndex = 443
        Me.CBX_SernumAutoInc.Text = "Serial Number Auto Increament"
        Me.CBX_SernumAutoInc.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Location = New System.Drawing.Point(23, 193)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 48)
        Me.GroupBox4.TabIndex = 462
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "mm to time (uncal.)"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PeachPuff
        Me.Button3.Location = New System.Drawing.Point(115, 26)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 19)
        Me.Button3.TabIndex = 461
        Me.Button3.Text = "<-"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(149, 20)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(30, 13)
        Label47.TabIndex = 460
        Label47.Text = "Time"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PeachPuff
        Me.Button2.Location = New System.Drawing.Point(115, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 19)
        Me.Button2.TabIndex = 459
        Me.Button2.Text = "-->"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(244, 24)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(30, 13)
        Label48.TabIndex = 458
        Label48.Text = "usec"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsTab = True
        Me.TextBox2.Location = New System.Drawing.Point(184, 17)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(58, 20)
        Me.TextBox2.TabIndex = 456
        Me.TextBox2.Text = "400"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(89, 24)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(23, 13)
        Label55.TabIndex = 455
        Label55.Text = "mm"
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsTab = True
        Me.TextBox3.Location = New System.Drawing.Point(53, 17)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(35, 20)
        Me.TextBox3.TabIndex = 453
        Me.TextBox3.Text = "1"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(6, 19)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(47, 13)
        Label56.TabIndex = 454
        Label56.Text = "Reading"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CBX_PrintAuto)
        Me.GroupBox3.Controls.Add(Me.CBX_Graphic)
        Me.GroupBox3.Controls.Add(Me.CBX_LargeGraphic)
        Me.GroupBox3.Controls.Add(Me.CBX_LargeScreen)
        Me.GroupBox3.Location = New System.Drawing.Point(401, 39)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 85)
        Me.GroupBox3.TabIndex = 463
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Probe Runner:"
        Me.GroupBox3.Visible = False
        '
        'CBX_PrintAuto
        '
        Me.CBX_PrintAuto.AutoSize = True
        Me.CBX_PrintAuto.Checked = True
        Me.CBX_PrintAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_PrintAuto.Location = New System.Drawing.Point(80, 14)
        Me.CBX_PrintAuto.Name = "CBX_PrintAuto"
        Me.CBX_PrintAuto.Size = New System.Drawing.Size(75, 17)
        Me.CBX_PrintAuto.TabIndex = 445
        Me.CBX_PrintAuto.Text = "Auto Print "
        Me.CBX_PrintAuto.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CBX_AutoCalAfterSen)
        Me.GroupBox2.Controls.Add(Me.CBX_SaveDefaults)
        Me.GroupBox2.Controls.Add(Label45)
        Me.GroupBox2.Controls.Add(Me.TB_ZeroToFloat)
        Me.GroupBox2.Controls.Add(Label46)
        Me.GroupBox2.Controls.Add(Me.CBX_SetupLevel)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 109)
        Me.GroupBox2.TabIndex = 462
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Probe Setup:"
        '
        'CBX_AutoCalAfterSen
        '
        Me.CBX_AutoCalAfterSen.AutoSize = True
        Me.CBX_AutoCalAfterSen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CBX_AutoCalAfterSen.Checked = True
        Me.CBX_AutoCalAfterSen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_AutoCalAfterSen.Location = New System.Drawing.Point(89, 88)
        Me.CBX_AutoCalAfterSen.Name = "CBX_AutoCalAfterSen"
        Me.CBX_AutoCalAfterSen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBX_AutoCalAfterSen.Size = New System.Drawing.Size(197, 17)
        Me.CBX_AutoCalAfterSen.TabIndex = 451
        Me.CBX_AutoCalAfterSen.Text = "Auto calibrate after setting sensitivity"
        Me.CBX_AutoCalAfterSen.UseVisualStyleBackColor = True
        '
        'CBX_SaveDefaults
        '
        Me.CBX_SaveDefaults.AutoSize = True
        Me.CBX_SaveDefaults.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CBX_SaveDefaults.Checked = True
        Me.CBX_SaveDefaults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SaveDefaults.Location = New System.Drawing.Point(89, 66)
        Me.CBX_SaveDefaults.Name = "CBX_SaveDefaults"
        Me.CBX_SaveDefaults.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBX_SaveDefaults.Size = New System.Drawing.Size(215, 17)
        Me.CBX_SaveDefaults.TabIndex = 450
        Me.CBX_SaveDefaults.Text = "Save defaults before save serial number"
        Me.CBX_SaveDefaults.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(86, 16)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(111, 13)
        Label45.TabIndex = 447
        Label45.Text = "Dist.  From 0 To Float "
        '
        'TB_ZeroToFloat
        '
        Me.TB_ZeroToFloat.AcceptsTab = True
        Me.TB_ZeroToFloat.Location = New System.Drawing.Point(202, 14)
        Me.TB_ZeroToFloat.Name = "TB_ZeroToFloat"
        Me.TB_ZeroToFloat.Size = New System.Drawing.Size(28, 20)
        Me.TB_ZeroToFloat.TabIndex = 446
        Me.TB_ZeroToFloat.Text = "400"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(236, 21)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(23, 13)
        Label46.TabIndex = 448
        Label46.Text = "mm"
        '
        'CBX_SetupLevel
        '
        Me.CBX_SetupLevel.AutoSize = True
        Me.CBX_SetupLevel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CBX_SetupLevel.Checked = True
        Me.CBX_SetupLevel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SetupLevel.Location = New System.Drawing.Point(89, 43)
        Me.CBX_SetupLevel.Name = "CBX_SetupLevel"
        Me.CBX_SetupLevel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBX_SetupLevel.Size = New System.Drawing.Size(125, 17)
        Me.CBX_SetupLevel.TabIndex = 449
        Me.CBX_SetupLevel.Text = "Setup In Level Mode"
        Me.CBX_SetupLevel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.B_Reading2Blanking)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.TB_BlankingV)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.TB_ReadingB)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 147)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 43)
        Me.GroupBox1.TabIndex = 461
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Blanking Calculation"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(149, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 13)
        Me.Label54.TabIndex = 460
        Me.Label54.Text = "Blanking"
        '
        'B_Reading2Blanking
        '
        Me.B_Reading2Blanking.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Reading2Blanking.Location = New System.Drawing.Point(112, 15)
        Me.B_Reading2Blanking.Name = "B_Reading2Blanking"
        Me.B_Reading2Blanking.Size = New System.Drawing.Size(31, 23)
        Me.B_Reading2Blanking.TabIndex = 459
        Me.B_Reading2Blanking.Text = "TO"
        Me.B_Reading2Blanking.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(244, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 13)
        Me.Label53.TabIndex = 458
        Me.Label53.Text = "mm"
        '
        'TB_BlankingV
        '
        Me.TB_BlankingV.AcceptsTab = True
        Me.TB_BlankingV.Location = New System.Drawing.Point(203, 17)
        Me.TB_BlankingV.Name = "TB_BlankingV"
        Me.TB_BlankingV.Size = New System.Drawing.Size(39, 20)
        Me.TB_BlankingV.TabIndex = 456
        Me.TB_BlankingV.Text = "400"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(89, 24)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(23, 13)
        Label4.TabIndex = 455
        Label4.Text = "mm"
        '
        'TB_ReadingB
        '
        Me.TB_ReadingB.AcceptsTab = True
        Me.TB_ReadingB.Location = New System.Drawing.Point(53, 17)
        Me.TB_ReadingB.Name = "TB_ReadingB"
        Me.TB_ReadingB.Size = New System.Drawing.Size(35, 20)
        Me.TB_ReadingB.TabIndex = 453
        Me.TB_ReadingB.Text = "400"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(6, 19)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(47, 13)
        Label17.TabIndex = 454
        Label17.Text = "Reading"
        '
        'B_Production_Close
        '
        Me.B_Production_Close.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Production_Close.Location = New System.Drawing.Point(156, 379)
        Me.B_Production_Close.Name = "B_Production_Close"
        Me.B_Production_Close.Size = New System.Drawing.Size(80, 23)
        Me.B_Production_Close.TabIndex = 444
        Me.B_Production_Close.Text = "CLOSE"
        Me.B_Production_Close.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(171, 10)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(94, 19)
        Label37.TabIndex = 438
        Label37.Text = "Production"
        '
        'P_Input
        '
        Me.P_Input.BackColor = System.Drawing.Color.Yellow
        Me.P_Input.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Input.Controls.Add(Me.Label41)
        Me.P_Input.Controls.Add(Me.Label40)
        Me.P_Input.Location = New System.Drawing.Point(2207, 83)
        Me.P_Input.Name = "P_Input"
        Me.P_Input.Size = New System.Drawing.Size(230, 49)
        Me.P_Input.TabIndex = 452
        Me.P_Input.Visible = False
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(67, 26)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(112, 19)
        Label41.TabIndex = 421
        Label41.Text = "Please Wait !!!"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(6, 4)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(203, 19)
        Label40.TabIndex = 420
        Label40.Text = "Start Probe Runner (now)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Yellow
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label146)
        Me.Panel2.Location = New System.Drawing.Point(2196, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(230, 49)
        Me.Panel2.TabIndex = 453
        Me.Panel2.Visible = False
        '
        'Label81
        '
        Label81.AutoSize = True
    End Sub

End Class
