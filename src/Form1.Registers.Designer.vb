Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TB_NumReg
        '
        Me.TB_NumReg.Size = New System.Drawing.Size(57, 22)
        Me.TB_NumReg.TabIndex = 189
        Me.TB_NumReg.Text = "16"
        Me.TB_NumReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Receive
        '
        Me.Receive.BackColor = System.Drawing.Color.PeachPuff
        Me.Receive.Cursor = System.Windows.Forms.Cursors.Default
        Me.Receive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Receive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Receive.Location = New System.Drawing.Point(382, 227)
        Me.Receive.Name = "Receive"
        Me.Receive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Receive.Size = New System.Drawing.Size(64, 25)
        Me.Receive.TabIndex = 19
        Me.Receive.Text = "Receive"
        Me.Receive.UseVisualStyleBackColor = False
        '
        'TB_Address_R
        '
        Me.TB_Address_R.AcceptsReturn = True
        Me.TB_Address_R.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Address_R.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Address_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Address_R.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Address_R.Location = New System.Drawing.Point(461, 123)
        Me.TB_Address_R.MaxLength = 0
        Me.TB_Address_R.Name = "TB_Address_R"
        Me.TB_Address_R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Address_R.Size = New System.Drawing.Size(57, 22)
        Me.TB_Address_R.TabIndex = 2
        Me.TB_Address_R.Text = "400"
        Me.TB_Address_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B_ClosePanel
        '
        Me.B_ClosePanel.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ClosePanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_ClosePanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ClosePanel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_ClosePanel.Location = New System.Drawing.Point(454, 227)
        Me.B_ClosePanel.Name = "B_ClosePanel"
        Me.B_ClosePanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_ClosePanel.Size = New System.Drawing.Size(64, 25)
        Me.B_ClosePanel.TabIndex = 178
        Me.B_ClosePanel.Text = "CLOSE"
        Me.B_ClosePanel.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(341, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(116, 17)
        Me.Label5.TabIndex = 187
        Me.Label5.Text = "Send Command"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Sennum
        '
        Me.TB_Sennum.AcceptsReturn = True
        Me.TB_Sennum.BackColor = System.Drawing.Color.White
        Me.TB_Sennum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Sennum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Sennum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Sennum.Location = New System.Drawing.Point(461, 51)
        Me.TB_Sennum.MaxLength = 0
        Me.TB_Sennum.Name = "TB_Sennum"
        Me.TB_Sennum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Sennum.Size = New System.Drawing.Size(57, 22)
        Me.TB_Sennum.TabIndex = 0
        Me.TB_Sennum.Text = "1"
        Me.TB_Sennum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Send
        '
        Me.Send.BackColor = System.Drawing.Color.PeachPuff
        Me.Send.Cursor = System.Windows.Forms.Cursors.Default
        Me.Send.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Send.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Send.Location = New System.Drawing.Point(330, 227)
        Me.Send.Name = "Send"
        Me.Send.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Send.Size = New System.Drawing.Size(48, 25)
        Me.Send.TabIndex = 18
        Me.Send.Text = "Send"
        Me.Send.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(341, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(116, 17)
        Me.Label6.TabIndex = 190
        Me.Label6.Text = "# of Registers"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Command_S
        '
        Me.TB_Command_S.AcceptsReturn = True
        Me.TB_Command_S.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Command_S.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Command_S.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Command_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Command_S.Location = New System.Drawing.Point(461, 75)
        Me.TB_Command_S.MaxLength = 0
        Me.TB_Command_S.Name = "TB_Command_S"
        Me.TB_Command_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Command_S.Size = New System.Drawing.Size(57, 22)
        Me.TB_Command_S.TabIndex = 185
        Me.TB_Command_S.Text = "16"
        Me.TB_Command_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Command_R
        '
        Me.TB_Command_R.AcceptsReturn = True
        Me.TB_Command_R.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Command_R.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Command_R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Command_R.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Command_R.Location = New System.Drawing.Point(461, 99)
        Me.TB_Command_R.MaxLength = 0
        Me.TB_Command_R.Name = "TB_Command_R"
        Me.TB_Command_R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Command_R.Size = New System.Drawing.Size(57, 22)
        Me.TB_Command_R.TabIndex = 1
        Me.TB_Command_R.Text = "3"
        Me.TB_Command_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_Sen_Input
        '
        Me.L_Sen_Input.AutoSize = True
        Me.L_Sen_Input.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Sen_Input.Location = New System.Drawing.Point(579, 22)
        Me.L_Sen_Input.Name = "L_Sen_Input"
        Me.L_Sen_Input.Size = New System.Drawing.Size(168, 19)
        Me.L_Sen_Input.TabIndex = 177
        Me.L_Sen_Input.Text = "Sensor 1 Parameters"
        '
        'DGV_Hold
        '
        Me.DGV_Hold.AllowUserToAddRows = False
        Me.DGV_Hold.AllowUserToDeleteRows = False
        Me.DGV_Hold.AllowUserToResizeColumns = False
        Me.DGV_Hold.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Hold.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Hold.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.DGV_Hold.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Hold.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.Col1, Me.Range, Me.Col2, Me.RegSend, Me.RegRead})
        Me.DGV_Hold.GridColor = System.Drawing.Color.PeachPuff
        Me.DGV_Hold.Location = New System.Drawing.Point(324, 58)
        Me.DGV_Hold.MultiSelect = False
        Me.DGV_Hold.Name = "DGV_Hold"
        Me.DGV_Hold.RowHeadersWidth = 5
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Hold.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Hold.RowTemplate.Height = 28
        Me.DGV_Hold.Size = New System.Drawing.Size(709, 585)
        Me.DGV_Hold.TabIndex = 176
        '
        'Address
        '
        Me.Address.HeaderText = "Addr*"
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        Me.Address.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Address.Width = 40
        '
        'Col1
        '
        Me.Col1.HeaderText = "Description"
        Me.Col1.Name = "Col1"
        Me.Col1.ReadOnly = True
        Me.Col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col1.Width = 180
        '
        'Range
        '
        Me.Range.HeaderText = "Range"
        Me.Range.Name = "Range"
        Me.Range.ReadOnly = True
        Me.Range.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Range.Width = 220
        '
        'Col2
        '
        Me.Col2.HeaderText = "Value (Programmable)"
        Me.Col2.Name = "Col2"
        Me.Col2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col2.Width = 155
        '
        'RegSend
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PeachPuff
        Me.RegSend.DefaultCellStyle = DataGridViewCellStyle1
        Me.RegSend.HeaderText = "Send"
        Me.RegSend.Name = "RegSend"
        Me.RegSend.Text = "SEND"
        Me.RegSend.Width = 45
        '
        'RegRead
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.PeachPuff
        Me.RegRead.DefaultCellStyle = DataGridViewCellStyle2
        Me.RegRead.HeaderText = "Read"
        Me.RegRead.Name = "RegRead"
        Me.RegRead.Text = "READ"
        Me.RegRead.Width = 45
        '
        'B_Exit
        '
        Me.B_Exit.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Exit.Location = New System.Drawing.Point(247, 678)
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(78, 25)
        Me.B_Exit.TabIndex = 417
        Me.B_Exit.Text = "EXIT"
        Me.B_Exit.UseVisualStyleBackColor = False
        Me.B_Exit.Visible = False
        '
        'RTB_Error
        '
        Me.RTB_Error.Location = New System.Drawing.Point(11, 537)
        Me.RTB_Error.Name = "RTB_Error"
        Me.RTB_Error.Size = New System.Drawing.Size(304, 104)
        Me.RTB_Error.TabIndex = 407
        Me.RTB_Error.Text = ""
        '
        'CBX_SensorRead
        '
        Me.CBX_SensorRead.AutoSize = True
        Me.CBX_SensorRead.Location = New System.Drawing.Point(557, 5)
        Me.CBX_SensorRead.Name = "CBX_SensorRead"
        Me.CBX_SensorRead.Size = New System.Drawing.Size(149, 17)
        Me.CBX_SensorRead.TabIndex = 420
        Me.CBX_SensorRead.Text = "Continual Reading Sensor"
        Me.ToolTip1.SetToolTip(Me.CBX_SensorRead, "If CHECKED the program will talk to the sensors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If UNCHECKED the program will stop talking to sense" & _
        "rs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will unclick if a hold cell is edited or if the main " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menu is being used.")
        Me.CBX_SensorRead.UseVisualStyleBackColor = True
        Me.CBX_SensorRead.Visible = False
        '
        'L_Input_Registers
        '
        Me.L_Input_Registers.AutoSize = True
        Me.L_Input_Registers.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Input_Registers.Location = New System.Drawing.Point(413, 4)
        Me.L_Input_Registers.Name = "L_Input_Registers"
        Me.L_Input_Registers.Size = New System.Drawing.Size(141, 19)
        Me.L_Input_Registers.TabIndex = 419
        Me.L_Input_Registers.Text = "Sensor Readings"
        '
        'DGV_InputReg
        '
        Me.DGV_InputReg.AllowUserToAddRows = False
        Me.DGV_InputReg.AllowUserToDeleteRows = False
        Me.DGV_InputReg.AllowUserToResizeRows = False
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_InputReg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_InputReg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.DGV_InputReg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_InputReg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_InputReg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.Read1, Me.Read2, Me.Read3, Me.Read4, Me.Read5, Me.Read6, Me.Read7, Me.Read8, Me.Addr, Me.Register})
        Me.DGV_InputReg.Location = New System.Drawing.Point(3, 27)
        Me.DGV_InputReg.Name = "DGV_InputReg"
        Me.DGV_InputReg.RowHeadersWidth = 5
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_InputReg.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_InputReg.RowTemplate.Height = 28
        Me.DGV_InputReg.Size = New System.Drawing.Size(1025, 61)
        Me.DGV_InputReg.TabIndex = 418
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 200
        '
        'Read1
        '
        Me.Read1.HeaderText = "Read1"
        Me.Read1.Name = "Read1"
        Me.Read1.ReadOnly = True
        Me.Read1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Read1.ToolTipText = "YELLOW is Bad Communication"
        Me.Read1.Width = 120
        '
        'Read2
        '
        Me.Read2.HeaderText = "Read2"
        Me.Read2.Name = "Read2"
        Me.Read2.ReadOnly = True
        Me.Read2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Read2.Width = 110
        '
        'Read3
        '
        Me.Read3.HeaderText = "Read3"
        Me.Read3.Name = "Read3"
        Me.Read3.ReadOnly = True
        Me.Read3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Read3.Width = 110
        '
        'Read4
        '
        Me.Read4.HeaderText = "Read4"
        Me.Read4.Name = "Read4"
        Me.Read4.ReadOnly = True
        Me.Read4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Read5
        '
        Me.Read5.HeaderText = "Read5"
        Me.Read5.Name = "Read5"
        Me.Read5.ReadOnly = True
        Me.Read5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Read6
        '
        Me.Read6.HeaderText = "Read6"
        Me.Read6.Name = "Read6"
        Me.Read6.ReadOnly = True
        '
        'Read7
        '
        Me.Read7.HeaderText = "Read7"
        Me.Read7.Name = "Read7"
        '
        'Read8
        '
        Me.Read8.HeaderText = "Read8"
        Me.Read8.Name = "Read8"
        '
        'Addr
        '
        Me.Addr.HeaderText = "Addr"
        Me.Addr.Name = "Addr"
        Me.Addr.ReadOnly = True
        Me.Addr.ToolTipText = "Device Address"
        Me.Addr.Width = 40
        '
        'Register
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.PeachPuff
        Me.Register.DefaultCellStyle = DataGridViewCellStyle17
        Me.Register.HeaderText = "Register"
        Me.Register.Name = "Register"
        Me.Register.Width = 50
        '
        'P_InputRegisters
        '
        Me.P_InputRegisters.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.P_InputRegisters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_InputRegisters.Controls.Add(Me.Label156)
        Me.P_InputRegisters.Controls.Add(Me.Label157)
        Me.P_InputRegisters.Controls.Add(Me.Label158)
        Me.P_InputRegisters.Controls.Add(Me.Label159)
        Me.P_InputRegisters.Controls.Add(Me.Label154)
        Me.P_InputRegisters.Controls.Add(Me.Label153)
        Me.P_InputRegisters.Controls.Add(Me.CBX_InputFull)
        Me.P_InputRegisters.Controls.Add(Me.B_PrintDGV)
        Me.P_InputRegisters.Controls.Add(Me.B_DeviceInfo)
        Me.P_InputRegisters.Controls.Add(Me.P_Testing)
        Me.P_InputRegisters.Controls.Add(Me.DGV_Hold)
        Me.P_InputRegisters.Controls.Add(Me.TB_CommGoodBad)
        Me.P_InputRegisters.Controls.Add(Me.TB_InputRegisterHeader)
        Me.P_InputRegisters.Controls.Add(Me.B_Input_Receive_Close)
        Me.P_InputRegisters.Controls.Add(Me.P_Converter)
        Me.P_InputRegisters.Controls.Add(Me.P_TestParm)
        Me.P_InputRegisters.Controls.Add(Me.TB_RX_USB)
        Me.P_InputRegisters.Controls.Add(Me.TB_TX_USB)
        Me.P_InputRegisters.Controls.Add(Me.RTB_Error_Data)
        Me.P_InputRegisters.Controls.Add(Me.B_Input_SendAll)
        Me.P_InputRegisters.Controls.Add(Me.Button1)
        Me.P_InputRegisters.Controls.Add(Me.LB_data)
        Me.P_InputRegisters.Controls.Add(Me.lstResults)
        Me.P_InputRegisters.Controls.Add(Me.Label58)
        Me.P_InputRegisters.Controls.Add(Me.TB_volume_cal)
        Me.P_InputRegisters.Controls.Add(Me.TB_Application)
        Me.P_InputRegisters.Controls.Add(Me.L_Sen_Read)
        Me.P_InputRegisters.Controls.Add(Me.DGV_Input)
        Me.P_InputRegisters.Controls.Add(Me.L_Sen_Input)
        Me.P_InputRegisters.Controls.Add(Me.B_Exit)
        Me.P_InputRegisters.Controls.Add(Me.RTB_Error)
        Me.P_InputRegisters.Controls.Add(Me.B_Input_ReceiveAll)
        Me.P_InputRegisters.Controls.Add(Me.B_Hold_SendAll)
        Me.P_InputRegisters.Controls.Add(Me.Label150)
        Me.P_InputRegisters.Controls.Add(Me.Label151)
        Me.P_InputRegisters.Controls.Add(Me.PB_Setup2)
        Me.P_InputRegisters.Controls.Add(Me.Label155)
        Me.P_InputRegisters.Location = New System.Drawing.Point(6, 166)
        Me.P_InputRegisters.Name = "P_InputRegisters"
        Me.P_InputRegisters.Size = New System.Drawing.Size(1040, 776)
        Me.P_InputRegisters.TabIndex = 386
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Plum
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(928, 42)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(41, 12)
        Me.Label156.TabIndex = 605
        Me.Label156.Text = "Disabled"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.LightGreen
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(885, 42)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(45, 12)
        Me.Label157.TabIndex = 606
        Me.Label157.Text = "Received"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(847, 42)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(38, 12)
        Me.Label158.TabIndex = 607
        Me.Label158.Text = "Sending"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Red
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(809, 42)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(43, 12)
        Me.Label159.TabIndex = 608
        Me.Label159.Text = "Min/Max"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(609, 39)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(122, 13)
        Me.Label154.TabIndex = 603
        Me.Label154.Text = "Holding Registers (0x03)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(88, 40)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(110, 13)
        Me.Label153.TabIndex = 602
        Me.Label153.Text = "Input Registers (0x04)"
        '
        'CBX_InputFull
        '
        Me.CBX_InputFull.AutoSize = True
        Me.CBX_InputFull.Location = New System.Drawing.Point(5, 27)
        Me.CBX_InputFull.Name = "CBX_InputFull"
        Me.CBX_InputFull.Size = New System.Drawing.Size(42, 17)
        Me.CBX_InputFull.TabIndex = 601
        Me.CBX_InputFull.Text = "Full"
        Me.CBX_InputFull.UseVisualStyleBackColor = True
        '
        'B_PrintDGV
        '
        Me.B_PrintDGV.BackColor = System.Drawing.Color.PeachPuff
        Me.B_PrintDGV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_PrintDGV.Location = New System.Drawing.Point(987, 644)
        Me.B_PrintDGV.Name = "B_PrintDGV"
        Me.B_PrintDGV.Size = New System.Drawing.Size(45, 23)
        Me.B_PrintDGV.TabIndex = 428
        Me.B_PrintDGV.Text = "PDF"
        Me.B_PrintDGV.UseVisualStyleBackColor = False
        '
        'B_DeviceInfo
        '
        Me.B_DeviceInfo.BackColor = System.Drawing.Color.PeachPuff
        Me.B_DeviceInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_DeviceInfo.Location = New System.Drawing.Point(11, 501)
        Me.B_DeviceInfo.Name = "B_DeviceInfo"
        Me.B_DeviceInfo.Size = New System.Drawing.Size(45, 23)
        Me.B_DeviceInfo.TabIndex = 428
        Me.B_DeviceInfo.Text = "Info"
        Me.B_DeviceInfo.UseVisualStyleBackColor = False
        Me.B_DeviceInfo.Visible = False
        '
        'P_Testing
        '
        Me.P_Testing.Controls.Add(Me.CB_P_SenNumInput)
        Me.P_Testing.Controls.Add(Me.B_SetIDtoTwo)
        Me.P_Testing.Controls.Add(Me.B_SetIDtoOne)
        Me.P_Testing.Controls.Add(Me.B_BlankingN5)
        Me.P_Testing.Controls.Add(Me.B_ZeroHoldColor)
        Me.P_Testing.Controls.Add(Me.B_ZeroHold)
        Me.P_Testing.Controls.Add(Me.B_BlankingP5)
        Me.P_Testing.Controls.Add(Me.B_BlankingP)
        Me.P_Testing.Location = New System.Drawing.Point(764, 0)
        Me.P_Testing.Name = "P_Testing"
        Me.P_Testing.Size = New System.Drawing.Size(269, 41)
        Me.P_Testing.TabIndex = 600
        Me.P_Testing.Visible = False
        '
        'CB_P_SenNumInput
        '
        Me.CB_P_SenNumInput.FormattingEnabled = True
        Me.CB_P_SenNumInput.Location = New System.Drawing.Point(133, 0)
        Me.CB_P_SenNumInput.Name = "CB_P_SenNumInput"
        Me.CB_P_SenNumInput.Size = New System.Drawing.Size(121, 21)
        Me.CB_P_SenNumInput.TabIndex = 590
        '
        'B_SetIDtoTwo
        '
        Me.B_SetIDtoTwo.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SetIDtoTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SetIDtoTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SetIDtoTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SetIDtoTwo.Location = New System.Drawing.Point(49, 0)
        Me.B_SetIDtoTwo.Name = "B_SetIDtoTwo"
        Me.B_SetIDtoTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SetIDtoTwo.Size = New System.Drawing.Size(36, 22)
        Me.B_SetIDtoTwo.TabIndex = 589
        Me.B_SetIDtoTwo.Text = "ID 2"
        Me.B_SetIDtoTwo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B_SetIDtoTwo.UseVisualStyleBackColor = False
        '
        'B_SetIDtoOne
        '
        Me.B_SetIDtoOne.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SetIDtoOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SetIDtoOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SetIDtoOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SetIDtoOne.Location = New System.Drawing.Point(7, 0)
        Me.B_SetIDtoOne.Name = "B_SetIDtoOne"
        Me.B_SetIDtoOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SetIDtoOne.Size = New System.Drawing.Size(36, 22)
        Me.B_SetIDtoOne.TabIndex = 588
        Me.B_SetIDtoOne.Text = "ID 1"
        Me.B_SetIDtoOne.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B_SetIDtoOne.UseVisualStyleBackColor = False
        '
        'B_BlankingN5
        '
        Me.B_BlankingN5.BackColor = System.Drawing.Color.PeachPuff
        Me.B_BlankingN5.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_BlankingN5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_BlankingN5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_BlankingN5.Location = New System.Drawing.Point(228, 21)
        Me.B_BlankingN5.Name = "B_BlankingN5"
        Me.B_BlankingN5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_BlankingN5.Size = New System.Drawing.Size(38, 22)
        Me.B_BlankingN5.TabIndex = 585
        Me.B_BlankingN5.Text = "B-5"
        Me.B_BlankingN5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B_BlankingN5.UseVisualStyleBackColor = False
        Me.B_BlankingN5.Visible = False
        '
        'B_ZeroHoldColor
        '
        Me.B_ZeroHoldColor.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ZeroHoldColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_ZeroHoldColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ZeroHoldColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_ZeroHoldColor.Location = New System.Drawing.Point(60, 21)
        Me.B_ZeroHoldColor.Name = "B_ZeroHoldColor"
        Me.B_ZeroHoldColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_ZeroHoldColor.Size = New System.Drawing.Size(19, 22)
        Me.B_ZeroHoldColor.TabIndex = 582
        Me.B_ZeroHoldColor.Text = "C"
        Me.B_ZeroHoldColor.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.B_ZeroHoldColor, "Clear Color")
        Me.B_ZeroHoldColor.UseVisualStyleBackColor = False
        '
        'B_ZeroHold
        '
        Me.B_ZeroHold.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ZeroHold.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_ZeroHold.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ZeroHold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_ZeroHold.Location = New System.Drawing.Point(25, 19)
        Me.B_ZeroHold.Name = "B_ZeroHold"
        Me.B_ZeroHold.Size = New System.Drawing.Size(19, 22)
        Me.B_ZeroHold.TabIndex = 556
        Me.B_ZeroHold.Text = "0"
        Me.B_ZeroHold.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.B_ZeroHold, "Zero all readings")
        Me.B_ZeroHold.UseVisualStyleBackColor = False
        '
        'B_BlankingP5
        '
        Me.B_BlankingP5.BackColor = System.Drawing.Color.PeachPuff
        Me.B_BlankingP5.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_BlankingP5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_BlankingP5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_BlankingP5.Location = New System.Drawing.Point(191, 20)
        Me.B_BlankingP5.Name = "B_BlankingP5"
        Me.B_BlankingP5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_BlankingP5.Size = New System.Drawing.Size(37, 22)
        Me.B_BlankingP5.TabIndex = 584
        Me.B_BlankingP5.Text = "B+5"
        Me.B_BlankingP5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B_BlankingP5.UseVisualStyleBackColor = False
        Me.B_BlankingP5.Visible = False
        '
        'B_BlankingP
        '
        Me.B_BlankingP.BackColor = System.Drawing.Color.PeachPuff
        Me.B_BlankingP.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_BlankingP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_BlankingP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_BlankingP.Location = New System.Drawing.Point(160, 20)
        Me.B_BlankingP.Name = "B_BlankingP"
        Me.B_BlankingP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_BlankingP.Size = New System.Drawing.Size(30, 22)
        Me.B_BlankingP.TabIndex = 583
        Me.B_BlankingP.Text = "B+"
        Me.B_BlankingP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B_BlankingP.UseVisualStyleBackColor = False
        Me.B_BlankingP.Visible = False
        '
        'TB_CommGoodBad
        '
        Me.TB_CommGoodBad.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_CommGoodBad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_CommGoodBad.Location = New System.Drawing.Point(3, 3)
        Me.TB_CommGoodBad.Name = "TB_CommGoodBad"
        Me.TB_CommGoodBad.Size = New System.Drawing.Size(65, 13)
        Me.TB_CommGoodBad.TabIndex = 567
        Me.TB_CommGoodBad.Text = "Comm Good"
        '
        'TB_InputRegisterHeader
        '
        Me.TB_InputRegisterHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.TB_InputRegisterHeader.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_InputRegisterHeader.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_InputRegisterHeader.Location = New System.Drawing.Point(289, 3)
        Me.TB_InputRegisterHeader.Name = "TB_InputRegisterHeader"
        Me.TB_InputRegisterHeader.Size = New System.Drawing.Size(391, 22)
        Me.TB_InputRegisterHeader.TabIndex = 566
        Me.TB_InputRegisterHeader.Text = "Tank"
        Me.TB_InputRegisterHeader.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Input_Receive_Close
        '
        Me.B_Input_Receive_Close.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Input_Receive_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Input_Receive_Close.Location = New System.Drawing.Point(854, 644)
        Me.B_Input_Receive_Close.Name = "B_Input_Receive_Close"
        Me.B_Input_Receive_Close.Size = New System.Drawing.Size(88, 25)
        Me.B_Input_Receive_Close.TabIndex = 564
        Me.B_Input_Receive_Close.Text = "CLOSE"
        Me.B_Input_Receive_Close.UseVisualStyleBackColor = False
        '
        'P_Converter
        '
        Me.P_Converter.Controls.Add(Me.B_Convert)
        Me.P_Converter.Controls.Add(Me.Label85)
        Me.P_Converter.Controls.Add(Me.TB_ValueTo)
        Me.P_Converter.Controls.Add(Me.TB_ValueFrom)
        Me.P_Converter.Controls.Add(Me.Label84)
        Me.P_Converter.Controls.Add(Me.CB_Convert)
        Me.P_Converter.Controls.Add(Me.Label83)
        Me.P_Converter.Location = New System.Drawing.Point(349, 673)
        Me.P_Converter.Name = "P_Converter"
        Me.P_Converter.Size = New System.Drawing.Size(592, 32)
        Me.P_Converter.TabIndex = 563
        Me.P_Converter.Visible = False
        '
        'B_Convert
        '
        Me.B_Convert.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Convert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Convert.Location = New System.Drawing.Point(339, 6)
        Me.B_Convert.Name = "B_Convert"
        Me.B_Convert.Size = New System.Drawing.Size(80, 23)
        Me.B_Convert.TabIndex = 428
        Me.B_Convert.Text = "Convert"
        Me.B_Convert.UseVisualStyleBackColor = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(297, 10)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(23, 13)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "mm"
        '
        'TB_ValueTo
        '
        Me.TB_ValueTo.Location = New System.Drawing.Point(227, 10)
        Me.TB_ValueTo.Name = "TB_ValueTo"
        Me.TB_ValueTo.Size = New System.Drawing.Size(69, 20)
        Me.TB_ValueTo.TabIndex = 4
        '
        'TB_ValueFrom
        '
        Me.TB_ValueFrom.Location = New System.Drawing.Point(56, 8)
        Me.TB_ValueFrom.Name = "TB_ValueFrom"
        Me.TB_ValueFrom.Size = New System.Drawing.Size(69, 20)
        Me.TB_ValueFrom.TabIndex = 3
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(188, 12)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(20, 13)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "To"
        '
        'CB_Convert
        '
        Me.CB_Convert.FormattingEnabled = True
        Me.CB_Convert.Items.AddRange(New Object() {"FT", "In"})
        Me.CB_Convert.Location = New System.Drawing.Point(131, 8)
        Me.CB_Convert.Name = "CB_Convert"
        Me.CB_Convert.Size = New System.Drawing.Size(48, 21)
        Me.CB_Convert.TabIndex = 1
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 10)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(44, 13)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Convert"
        '
        'P_TestParm
        '
        Me.P_TestParm.Controls.Add(Me.B_7300)
        Me.P_TestParm.Controls.Add(Me.B_Defaults)
        Me.P_TestParm.Controls.Add(Me.B_LowTest)
        Me.P_TestParm.Controls.Add(Me.B_HighTest)
        Me.P_TestParm.Location = New System.Drawing.Point(347, 644)
        Me.P_TestParm.Name = "P_TestParm"
        Me.P_TestParm.Size = New System.Drawing.Size(267, 27)
        Me.P_TestParm.TabIndex = 427
        Me.P_TestParm.Visible = False
        '
        'B_7300
        '
        Me.B_7300.BackColor = System.Drawing.Color.PeachPuff
        Me.B_7300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_7300.Location = New System.Drawing.Point(2, 1)
        Me.B_7300.Name = "B_7300"
        Me.B_7300.Size = New System.Drawing.Size(45, 23)
        Me.B_7300.TabIndex = 427
        Me.B_7300.Text = "7300"
        Me.B_7300.UseVisualStyleBackColor = False
        '
        'B_Defaults
        '
        Me.B_Defaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Defaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Defaults.Location = New System.Drawing.Point(197, 1)
        Me.B_Defaults.Name = "B_Defaults"
        Me.B_Defaults.Size = New System.Drawing.Size(70, 23)
        Me.B_Defaults.TabIndex = 426
        Me.B_Defaults.Text = "Defaults"
        Me.B_Defaults.UseVisualStyleBackColor = False
        '
        'B_LowTest
        '
        Me.B_LowTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LowTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LowTest.Location = New System.Drawing.Point(51, 1)
        Me.B_LowTest.Name = "B_LowTest"
        Me.B_LowTest.Size = New System.Drawing.Size(70, 23)
        Me.B_LowTest.TabIndex = 424
        Me.B_LowTest.Text = "Low Test"
        Me.B_LowTest.UseVisualStyleBackColor = False
        '
        'B_HighTest
        '
        Me.B_HighTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_HighTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_HighTest.Location = New System.Drawing.Point(125, 1)
        Me.B_HighTest.Name = "B_HighTest"
        Me.B_HighTest.Size = New System.Drawing.Size(70, 23)
        Me.B_HighTest.TabIndex = 425
        Me.B_HighTest.Text = "High Test"
        Me.B_HighTest.UseVisualStyleBackColor = False
        '
        'TB_RX_USB
        '
        Me.TB_RX_USB.Location = New System.Drawing.Point(-2, 730)
        Me.TB_RX_USB.Name = "TB_RX_USB"
        Me.TB_RX_USB.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TB_RX_USB.Size = New System.Drawing.Size(946, 20)
        Me.TB_RX_USB.TabIndex = 561
        Me.TB_RX_USB.Visible = False
        '
        'TB_TX_USB
        '
        Me.TB_TX_USB.Location = New System.Drawing.Point(-5, 709)
        Me.TB_TX_USB.Name = "TB_TX_USB"
        Me.TB_TX_USB.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TB_TX_USB.Size = New System.Drawing.Size(949, 20)
        Me.TB_TX_USB.TabIndex = 560
        Me.TB_TX_USB.Visible = False
        '
        'RTB_Error_Data
        '
        Me.RTB_Error_Data.Location = New System.Drawing.Point(11, 647)
        Me.RTB_Error_Data.Name = "RTB_Error_Data"
        Me.RTB_Error_Data.ShortcutsEnabled = False
        Me.RTB_Error_Data.Size = New System.Drawing.Size(304, 20)
        Me.RTB_Error_Data.TabIndex = 557
        Me.RTB_Error_Data.Text = ""
        Me.RTB_Error_Data.Visible = False
        '
        'B_Input_SendAll
        '
        Me.B_Input_SendAll.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Input_SendAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Input_SendAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Input_SendAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Input_SendAll.Location = New System.Drawing.Point(79, 678)
        Me.B_Input_SendAll.Name = "B_Input_SendAll"
        Me.B_Input_SendAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Input_SendAll.Size = New System.Drawing.Size(72, 25)
        Me.B_Input_SendAll.TabIndex = 554
        Me.B_Input_SendAll.Text = "Send ALL"
        Me.B_Input_SendAll.UseVisualStyleBackColor = False
        Me.B_Input_SendAll.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PeachPuff
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(157, 678)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(88, 25)
        Me.Button1.TabIndex = 553
        Me.Button1.Text = "Single Send"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'LB_data
        '
        Me.LB_data.BackColor = System.Drawing.SystemColors.Window
        Me.LB_data.Cursor = System.Windows.Forms.Cursors.Default
        Me.LB_data.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LB_data.HorizontalScrollbar = True
        Me.LB_data.ItemHeight = 14
        Me.LB_data.Location = New System.Drawing.Point(0, 751)
        Me.LB_data.Name = "LB_data"
        Me.LB_data.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LB_data.Size = New System.Drawing.Size(313, 116)
        Me.LB_data.TabIndex = 552
        Me.LB_data.Visible = False
        '
        'lstResults
        '
        Me.lstResults.BackColor = System.Drawing.SystemColors.Window
        Me.lstResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstResults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstResults.HorizontalScrollbar = True
        Me.lstResults.ItemHeight = 14
        Me.lstResults.Location = New System.Drawing.Point(349, 752)
        Me.lstResults.Name = "lstResults"
        Me.lstResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstResults.Size = New System.Drawing.Size(578, 116)
        Me.lstResults.TabIndex = 551
        Me.lstResults.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 521)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(66, 13)
        Me.Label58.TabIndex = 550
        Me.Label58.Text = "From Sensor"
        '
        'TB_volume_cal
        '
        Me.TB_volume_cal.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_volume_cal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_volume_cal.Location = New System.Drawing.Point(78, 521)
        Me.TB_volume_cal.Name = "TB_volume_cal"
        Me.TB_volume_cal.Size = New System.Drawing.Size(187, 13)
        Me.TB_volume_cal.TabIndex = 549
        Me.TB_volume_cal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Application
        '
        Me.TB_Application.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TB_Application.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Application.Location = New System.Drawing.Point(78, 506)
        Me.TB_Application.Name = "TB_Application"
        Me.TB_Application.Size = New System.Drawing.Size(187, 13)
        Me.TB_Application.TabIndex = 547
        Me.TB_Application.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Sen_Read
        '
        Me.L_Sen_Read.AutoSize = True
        Me.L_Sen_Read.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Sen_Read.Location = New System.Drawing.Point(67, 22)
        Me.L_Sen_Read.Name = "L_Sen_Read"
        Me.L_Sen_Read.Size = New System.Drawing.Size(154, 19)
        Me.L_Sen_Read.TabIndex = 538
        Me.L_Sen_Read.Text = "Sensor 1 Readings"
        '
        'DGV_Input
        '
        Me.DGV_Input.AllowUserToAddRows = False
        Me.DGV_Input.AllowUserToDeleteRows = False
        Me.DGV_Input.AllowUserToResizeColumns = False
        Me.DGV_Input.AllowUserToResizeRows = False
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Input.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DGV_Input.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.DGV_Input.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Input.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6})
        Me.DGV_Input.GridColor = System.Drawing.Color.PeachPuff
        Me.DGV_Input.Location = New System.Drawing.Point(5, 57)
        Me.DGV_Input.MultiSelect = False
        Me.DGV_Input.Name = "DGV_Input"
        Me.DGV_Input.RowHeadersWidth = 5
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Input.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DGV_Input.RowTemplate.Height = 28
        Me.DGV_Input.Size = New System.Drawing.Size(313, 243)
        Me.DGV_Input.TabIndex = 537
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Addr*"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Value (Read Only)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 115
        '
        'B_Input_ReceiveAll
        '
        Me.B_Input_ReceiveAll.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Input_ReceiveAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Input_ReceiveAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Input_ReceiveAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Input_ReceiveAll.Location = New System.Drawing.Point(746, 644)
        Me.B_Input_ReceiveAll.Name = "B_Input_ReceiveAll"
        Me.B_Input_ReceiveAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Input_ReceiveAll.Size = New System.Drawing.Size(88, 25)
        Me.B_Input_ReceiveAll.TabIndex = 536
        Me.B_Input_ReceiveAll.Text = "Receive ALL"
        Me.ToolTip1.SetToolTip(Me.B_Input_ReceiveAll, "Read Holding Registers (0x03)")
        Me.B_Input_ReceiveAll.UseVisualStyleBackColor = False
        '
        'B_Hold_SendAll
        '
        Me.B_Hold_SendAll.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Hold_SendAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_Hold_SendAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Hold_SendAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Hold_SendAll.Location = New System.Drawing.Point(645, 644)
        Me.B_Hold_SendAll.Name = "B_Hold_SendAll"
        Me.B_Hold_SendAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Hold_SendAll.Size = New System.Drawing.Size(88, 25)
        Me.B_Hold_SendAll.TabIndex = 535
        Me.B_Hold_SendAll.Text = "Send ALL"
        Me.ToolTip1.SetToolTip(Me.B_Hold_SendAll, "Write Multiple Registers (0x10)")
        Me.B_Hold_SendAll.UseVisualStyleBackColor = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(341, 29)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(130, 13)
        Me.Label150.TabIndex = 586
        Me.Label150.Text = " = Mouse over Information"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(327, 30)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(15, 20)
        Me.Label151.TabIndex = 587
        Me.Label151.Text = "*"
        '
        'PB_Setup2
        '
        Me.PB_Setup2.Location = New System.Drawing.Point(62, 302)
        Me.PB_Setup2.Name = "PB_Setup2"
        Me.PB_Setup2.Size = New System.Drawing.Size(200, 200)
        Me.PB_Setup2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Setup2.TabIndex = 503
        Me.PB_Setup2.TabStop = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Yellow
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(756, 43)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(54, 12)
        Me.Label155.TabIndex = 604
        Me.Label155.Text = "Bad Comm."
        '
        'P_TestApp
        '
        Me.P_TestApp.Controls.Add(Me.CBX_TestApp)
        Me.P_TestApp.Controls.Add(Me.B_LoadTestApp)
        Me.P_TestApp.Controls.Add(Me.CB_TestApp)
        Me.P_TestApp.Location = New System.Drawing.Point(1200, 0)
        Me.P_TestApp.Name = "P_TestApp"
        Me.P_TestApp.Size = New System.Drawing.Size(435, 25)
        Me.P_TestApp.TabIndex = 569
        Me.P_TestApp.Visible = False
        '
        'CBX_TestApp
        '
        Me.CBX_TestApp.AutoSize = True
        Me.CBX_TestApp.Location = New System.Drawing.Point(400, 4)
        Me.CBX_TestApp.Name = "CBX_TestApp"
        Me.CBX_TestApp.Size = New System.Drawing.Size(15, 14)
        Me.CBX_TestApp.TabIndex = 570
    End Sub

End Class
