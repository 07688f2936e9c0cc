Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'CB_Workorder
        '
        Me.CB_Workorder.DisplayMember = "workorder"
        Me.CB_Workorder.Location = New System.Drawing.Point(157, 3)
        Me.CB_Workorder.Name = "CB_Workorder"
        Me.CB_Workorder.Size = New System.Drawing.Size(137, 21)
        Me.CB_Workorder.TabIndex = 113
        Me.CB_Workorder.ValueMember = "workorder_id"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.PeachPuff
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(29, 107)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(127, 20)
        Me.Label126.TabIndex = 379
        Me.Label126.Text = "Work Order Number"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.PeachPuff
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(29, 138)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(127, 20)
        Me.Label125.TabIndex = 385
        Me.Label125.Text = "Sales Order /RMA"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_SalesOrder
        '
        Me.TB_SalesOrder.AcceptsReturn = True
        Me.TB_SalesOrder.BackColor = System.Drawing.Color.White
        Me.TB_SalesOrder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SalesOrder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SalesOrder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_SalesOrder.Location = New System.Drawing.Point(166, 136)
        Me.TB_SalesOrder.MaxLength = 0
        Me.TB_SalesOrder.Name = "TB_SalesOrder"
        Me.TB_SalesOrder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_SalesOrder.Size = New System.Drawing.Size(137, 22)
        Me.TB_SalesOrder.TabIndex = 116
        Me.TB_SalesOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.PeachPuff
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(29, 167)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(127, 20)
        Me.Label123.TabIndex = 397
        Me.Label123.Text = "Cust. Ref Number"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_CustNum
        '
        Me.TB_CustNum.AcceptsReturn = True
        Me.TB_CustNum.BackColor = System.Drawing.Color.White
        Me.TB_CustNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_CustNum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_CustNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_CustNum.Location = New System.Drawing.Point(166, 165)
        Me.TB_CustNum.MaxLength = 0
        Me.TB_CustNum.Name = "TB_CustNum"
        Me.TB_CustNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_CustNum.Size = New System.Drawing.Size(137, 22)
        Me.TB_CustNum.TabIndex = 117
        Me.TB_CustNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.PeachPuff
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(28, 196)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(127, 20)
        Me.Label121.TabIndex = 399
        Me.Label121.Text = "PO Number"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_PONumber
        '
        Me.TB_PONumber.AcceptsReturn = True
        Me.TB_PONumber.BackColor = System.Drawing.Color.White
        Me.TB_PONumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PONumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_PONumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_PONumber.Location = New System.Drawing.Point(165, 194)
        Me.TB_PONumber.MaxLength = 0
        Me.TB_PONumber.Name = "TB_PONumber"
        Me.TB_PONumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_PONumber.Size = New System.Drawing.Size(137, 22)
        Me.TB_PONumber.TabIndex = 118
        Me.TB_PONumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_workorder_Save
        '
        Me.B_workorder_Save.BackColor = System.Drawing.Color.PeachPuff
        Me.B_workorder_Save.Location = New System.Drawing.Point(145, 527)
        Me.B_workorder_Save.Name = "B_workorder_Save"
        Me.B_workorder_Save.Size = New System.Drawing.Size(104, 23)
        Me.B_workorder_Save.TabIndex = 121
        Me.B_workorder_Save.Text = "Save Work Order"
        Me.B_workorder_Save.UseVisualStyleBackColor = False
        '
        'TB_WorkOrder_Error
        '
        Me.TB_WorkOrder_Error.AcceptsReturn = True
        Me.TB_WorkOrder_Error.BackColor = System.Drawing.Color.White
        Me.TB_WorkOrder_Error.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_WorkOrder_Error.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WorkOrder_Error.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_WorkOrder_Error.Location = New System.Drawing.Point(3, 549)
        Me.TB_WorkOrder_Error.MaxLength = 0
        Me.TB_WorkOrder_Error.Multiline = True
        Me.TB_WorkOrder_Error.Name = "TB_WorkOrder_Error"
        Me.TB_WorkOrder_Error.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_WorkOrder_Error.Size = New System.Drawing.Size(363, 43)
        Me.TB_WorkOrder_Error.TabIndex = 405
        Me.TB_WorkOrder_Error.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(593, 13)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(75, 24)
        Me.Label132.TabIndex = 568
        Me.Label132.Text = "Product"
        '
        'P_ProductNumber
        '
        Me.P_ProductNumber.Controls.Add(Me.TB_Product_PartNum)
        Me.P_ProductNumber.Controls.Add(Me.Label131)
        Me.P_ProductNumber.Location = New System.Drawing.Point(382, 81)
        Me.P_ProductNumber.Name = "P_ProductNumber"
        Me.P_ProductNumber.Size = New System.Drawing.Size(319, 31)
        Me.P_ProductNumber.TabIndex = 569
        '
        'TB_Product_PartNum
        '
        Me.TB_Product_PartNum.AcceptsReturn = True
        Me.TB_Product_PartNum.BackColor = System.Drawing.Color.White
        Me.TB_Product_PartNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_PartNum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_PartNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_PartNum.Location = New System.Drawing.Point(149, 5)
        Me.TB_Product_PartNum.MaxLength = 0
        Me.TB_Product_PartNum.Name = "TB_Product_PartNum"
        Me.TB_Product_PartNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_PartNum.Size = New System.Drawing.Size(137, 22)
        Me.TB_Product_PartNum.TabIndex = 566
        Me.TB_Product_PartNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.PeachPuff
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(13, 5)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(127, 20)
        Me.Label131.TabIndex = 567
        Me.Label131.Text = "Part Number"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B_Product_Save
        '
        Me.B_Product_Save.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Product_Save.Location = New System.Drawing.Point(558, 530)
        Me.B_Product_Save.Name = "B_Product_Save"
        Me.B_Product_Save.Size = New System.Drawing.Size(100, 23)
        Me.B_Product_Save.TabIndex = 565
        Me.B_Product_Save.Text = "Save Product"
        Me.B_Product_Save.UseVisualStyleBackColor = False
        '
        'B_Product_Update
        '
        Me.B_Product_Update.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Product_Update.Location = New System.Drawing.Point(714, 530)
        Me.B_Product_Update.Name = "B_Product_Update"
        Me.B_Product_Update.Size = New System.Drawing.Size(96, 23)
        Me.B_Product_Update.TabIndex = 131
        Me.B_Product_Update.Text = "Update Product"
        Me.B_Product_Update.UseVisualStyleBackColor = False
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.PeachPuff
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(395, 117)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(127, 20)
        Me.Label128.TabIndex = 408
        Me.Label128.Text = "Model Number"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Product_CustNum
        '
        Me.TB_Product_CustNum.BackColor = System.Drawing.Color.White
        Me.TB_Product_CustNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_CustNum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_CustNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_CustNum.Location = New System.Drawing.Point(529, 496)
        Me.TB_Product_CustNum.MaxLength = 0
        Me.TB_Product_CustNum.Name = "TB_Product_CustNum"
        Me.TB_Product_CustNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_CustNum.Size = New System.Drawing.Size(138, 22)
        Me.TB_Product_CustNum.TabIndex = 492
        '
        'TB_Product_Model
        '
        Me.TB_Product_Model.BackColor = System.Drawing.Color.White
        Me.TB_Product_Model.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_Model.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_Model.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_Model.Location = New System.Drawing.Point(530, 117)
        Me.TB_Product_Model.MaxLength = 0
        Me.TB_Product_Model.Name = "TB_Product_Model"
        Me.TB_Product_Model.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_Model.Size = New System.Drawing.Size(418, 22)
        Me.TB_Product_Model.TabIndex = 122
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.PeachPuff
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(394, 497)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(127, 20)
        Me.Label109.TabIndex = 493
        Me.Label109.Text = "Customer Part #"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'P_ShowDefaults
        '
        Me.P_ShowDefaults.BackColor = System.Drawing.Color.SkyBlue
        Me.P_ShowDefaults.Controls.Add(Me.B_ShowDefaults)
        Me.P_ShowDefaults.Controls.Add(Me.Label142)
        Me.P_ShowDefaults.Controls.Add(Me.DGV_ShowDefaults)
        Me.P_ShowDefaults.Location = New System.Drawing.Point(1745, 77)
        Me.P_ShowDefaults.Name = "P_ShowDefaults"
        Me.P_ShowDefaults.Size = New System.Drawing.Size(380, 185)
        Me.P_ShowDefaults.TabIndex = 578
        Me.P_ShowDefaults.Visible = False
        '
        'B_ShowDefaults
        '
        Me.B_ShowDefaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ShowDefaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ShowDefaults.Location = New System.Drawing.Point(8, 3)
        Me.B_ShowDefaults.Name = "B_ShowDefaults"
        Me.B_ShowDefaults.Size = New System.Drawing.Size(75, 23)
        Me.B_ShowDefaults.TabIndex = 588
        Me.B_ShowDefaults.Text = "CLOSE"
        Me.B_ShowDefaults.UseVisualStyleBackColor = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(149, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(137, 19)
        Me.Label142.TabIndex = 439
        Me.Label142.Text = "Product Defaults"
        '
        'DGV_ShowDefaults
        '
        Me.DGV_ShowDefaults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ShowDefaults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column23, Me.Column22, Me.Column19, Me.Column20, Me.Column21})
        Me.DGV_ShowDefaults.Enabled = False
        Me.DGV_ShowDefaults.Location = New System.Drawing.Point(4, 31)
        Me.DGV_ShowDefaults.Name = "DGV_ShowDefaults"
        Me.DGV_ShowDefaults.RowHeadersWidth = 4
        Me.DGV_ShowDefaults.RowTemplate.Height = 18
        Me.DGV_ShowDefaults.Size = New System.Drawing.Size(371, 145)
        Me.DGV_ShowDefaults.TabIndex = 0
        '
        'Column23
        '
        Me.Column23.HeaderText = "Addr"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 35
        '
        'Column22
        '
        Me.Column22.HeaderText = "Parameters"
        Me.Column22.Name = "Column22"
        Me.Column22.Width = 120
        '
        'Column19
        '
        Me.Column19.HeaderText = "Defaults"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 65
        '
        'Column20
        '
        Me.Column20.HeaderText = "Low "
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 65
        '
        'Column21
        '
        Me.Column21.HeaderText = "High"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 65
        '
        'P_WorkOrderSerial
        '
        Me.P_WorkOrderSerial.BackColor = System.Drawing.Color.SkyBlue
        Me.P_WorkOrderSerial.Controls.Add(Me.RTB_WorkOrderSerial)
        Me.P_WorkOrderSerial.Controls.Add(Me.DGV_WorkOrderSerial)
        Me.P_WorkOrderSerial.Controls.Add(Me.B_WorkOrderSerial)
        Me.P_WorkOrderSerial.Controls.Add(Me.Label143)
        Me.P_WorkOrderSerial.Location = New System.Drawing.Point(1702, 107)
        Me.P_WorkOrderSerial.Name = "P_WorkOrderSerial"
        Me.P_WorkOrderSerial.Size = New System.Drawing.Size(1259, 413)
        Me.P_WorkOrderSerial.TabIndex = 579
        Me.P_WorkOrderSerial.Visible = False
        '
        'RTB_WorkOrderSerial
        '
        Me.RTB_WorkOrderSerial.Location = New System.Drawing.Point(6, 369)
        Me.RTB_WorkOrderSerial.Name = "RTB_WorkOrderSerial"
        Me.RTB_WorkOrderSerial.Size = New System.Drawing.Size(413, 32)
        Me.RTB_WorkOrderSerial.TabIndex = 591
        Me.RTB_WorkOrderSerial.Text = ""
        '
        'DGV_WorkOrderSerial
        '
        Me.DGV_WorkOrderSerial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_WorkOrderSerial.Location = New System.Drawing.Point(6, 28)
        Me.DGV_WorkOrderSerial.Name = "DGV_WorkOrderSerial"
        Me.DGV_WorkOrderSerial.Size = New System.Drawing.Size(1232, 335)
        Me.DGV_WorkOrderSerial.TabIndex = 590
        '
        'B_WorkOrderSerial
        '
        Me.B_WorkOrderSerial.BackColor = System.Drawing.Color.PeachPuff
        Me.B_WorkOrderSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_WorkOrderSerial.Location = New System.Drawing.Point(573, 376)
        Me.B_WorkOrderSerial.Name = "B_WorkOrderSerial"
        Me.B_WorkOrderSerial.Size = New System.Drawing.Size(75, 23)
        Me.B_WorkOrderSerial.TabIndex = 588
        Me.B_WorkOrderSerial.Text = "CLOSE"
        Me.B_WorkOrderSerial.UseVisualStyleBackColor = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(487, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(217, 19)
        Me.Label143.TabIndex = 439
        Me.Label143.Text = "Work Order Serial Numbers"
        '
        'P_GetSerialData
        '
        Me.P_GetSerialData.BackColor = System.Drawing.Color.SkyBlue
        Me.P_GetSerialData.Controls.Add(Me.B_GetSerialDataLoad)
        Me.P_GetSerialData.Controls.Add(Me.Label145)
        Me.P_GetSerialData.Controls.Add(Me.TB_SerialEnter)
        Me.P_GetSerialData.Controls.Add(Me.RTB_GetSerialData)
        Me.P_GetSerialData.Controls.Add(Me.DGV_GetSerialData)
        Me.P_GetSerialData.Controls.Add(Me.B_GetSerialDataClose)
        Me.P_GetSerialData.Controls.Add(Me.Label144)
        Me.P_GetSerialData.Location = New System.Drawing.Point(1672, 134)
        Me.P_GetSerialData.Name = "P_GetSerialData"
        Me.P_GetSerialData.Size = New System.Drawing.Size(1259, 284)
        Me.P_GetSerialData.TabIndex = 580
        Me.P_GetSerialData.Visible = False
        '
        'B_GetSerialDataLoad
        '
        Me.B_GetSerialDataLoad.BackColor = System.Drawing.Color.PeachPuff
        Me.B_GetSerialDataLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_GetSerialDataLoad.Location = New System.Drawing.Point(253, 3)
        Me.B_GetSerialDataLoad.Name = "B_GetSerialDataLoad"
        Me.B_GetSerialDataLoad.Size = New System.Drawing.Size(75, 23)
        Me.B_GetSerialDataLoad.TabIndex = 594
        Me.B_GetSerialDataLoad.Text = "LOAD"
        Me.B_GetSerialDataLoad.UseVisualStyleBackColor = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(36, 8)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(104, 13)
        Me.Label145.TabIndex = 593
        Me.Label145.Text = "Enter Serial Number:"
        '
        'TB_SerialEnter
        '
        Me.TB_SerialEnter.Location = New System.Drawing.Point(147, 4)
        Me.TB_SerialEnter.Name = "TB_SerialEnter"
        Me.TB_SerialEnter.Size = New System.Drawing.Size(100, 20)
        Me.TB_SerialEnter.TabIndex = 592
        '
        'RTB_GetSerialData
        '
        Me.RTB_GetSerialData.Location = New System.Drawing.Point(6, 243)
        Me.RTB_GetSerialData.Name = "RTB_GetSerialData"
        Me.RTB_GetSerialData.Size = New System.Drawing.Size(413, 32)
        Me.RTB_GetSerialData.TabIndex = 591
        Me.RTB_GetSerialData.Text = ""
        '
        'DGV_GetSerialData
        '
        Me.DGV_GetSerialData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_GetSerialData.Location = New System.Drawing.Point(6, 28)
        Me.DGV_GetSerialData.Name = "DGV_GetSerialData"
        Me.DGV_GetSerialData.Size = New System.Drawing.Size(1232, 206)
        Me.DGV_GetSerialData.TabIndex = 590
        '
        'B_GetSerialDataClose
        '
        Me.B_GetSerialDataClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_GetSerialDataClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_GetSerialDataClose.Location = New System.Drawing.Point(582, 250)
        Me.B_GetSerialDataClose.Name = "B_GetSerialDataClose"
        Me.B_GetSerialDataClose.Size = New System.Drawing.Size(75, 23)
        Me.B_GetSerialDataClose.TabIndex = 588
        Me.B_GetSerialDataClose.Text = "CLOSE"
        Me.B_GetSerialDataClose.UseVisualStyleBackColor = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(510, 4)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(232, 19)
        Me.Label144.TabIndex = 439
        Me.Label144.Text = "List of Data for Serial Number"
        '
        'P_Loading
        '
        Me.P_Loading.BackColor = System.Drawing.Color.Yellow
        Me.P_Loading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Loading.Controls.Add(Me.TB_LoadingRows)
        Me.P_Loading.Controls.Add(Me.Label147)
        Me.P_Loading.Controls.Add(Me.Label148)
        Me.P_Loading.Location = New System.Drawing.Point(2219, 69)
        Me.P_Loading.Name = "P_Loading"
        Me.P_Loading.Size = New System.Drawing.Size(230, 71)
        Me.P_Loading.TabIndex = 581
        Me.P_Loading.Visible = False
        '
        'TB_LoadingRows
        '
        Me.TB_LoadingRows.BackColor = System.Drawing.Color.Yellow
        Me.TB_LoadingRows.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_LoadingRows.Location = New System.Drawing.Point(14, 44)
        Me.TB_LoadingRows.Name = "TB_LoadingRows"
        Me.TB_LoadingRows.Size = New System.Drawing.Size(199, 13)
        Me.TB_LoadingRows.TabIndex = 422
        Me.TB_LoadingRows.Text = "0"
        Me.TB_LoadingRows.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(52, 22)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(112, 19)
        Me.Label147.TabIndex = 421
        Me.Label147.Text = "Please Wait !!!"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(55, 3)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(103, 19)
        Me.Label148.TabIndex = 420
        Me.Label148.Text = "Loading File"
        '
        'P_BarGraphSensors
        '
        Me.P_BarGraphSensors.BackColor = System.Drawing.Color.SkyBlue
        Me.P_BarGraphSensors.Controls.Add(Me.Label149)
        Me.P_BarGraphSensors.Controls.Add(Me.B_BarGraphClose)
        Me.P_BarGraphSensors.Controls.Add(Me.DGV_BarGraph)
        Me.P_BarGraphSensors.Location = New System.Drawing.Point(1827, 27)
        Me.P_BarGraphSensors.Name = "P_BarGraphSensors"
        Me.P_BarGraphSensors.Size = New System.Drawing.Size(255, 514)
        Me.P_BarGraphSensors.TabIndex = 599
        Me.P_BarGraphSensors.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(42, 5)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(181, 16)
        Me.Label149.TabIndex = 573
        Me.Label149.Text = "Bar Chart Select Sensors"
        '
        'B_BarGraphClose
        '
        Me.B_BarGraphClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_BarGraphClose.Location = New System.Drawing.Point(173, 488)
        Me.B_BarGraphClose.Name = "B_BarGraphClose"
        Me.B_BarGraphClose.Size = New System.Drawing.Size(75, 23)
        Me.B_BarGraphClose.TabIndex = 572
        Me.B_BarGraphClose.Text = "CLOSE"
        Me.B_BarGraphClose.UseVisualStyleBackColor = False
        '
        'DGV_BarGraph
        '
        Me.DGV_BarGraph.AllowUserToAddRows = False
        Me.DGV_BarGraph.AllowUserToDeleteRows = False
        Me.DGV_BarGraph.AllowUserToResizeColumns = False
        Me.DGV_BarGraph.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_BarGraph.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn1})
        Me.DGV_BarGraph.Location = New System.Drawing.Point(8, 23)
        Me.DGV_BarGraph.Name = "DGV_BarGraph"
        Me.DGV_BarGraph.RowHeadersWidth = 5
        Me.DGV_BarGraph.RowTemplate.Height = 28
        Me.DGV_BarGraph.Size = New System.Drawing.Size(240, 463)
        Me.DGV_BarGraph.TabIndex = 571
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 200
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "View"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 33
        '
        'P_Quick_Start
        '
        Me.P_Quick_Start.BackColor = System.Drawing.Color.SkyBlue
        Me.P_Quick_Start.Controls.Add(Me.RTB_QuickStart)
        Me.P_Quick_Start.Controls.Add(Me.B_CloseQS)
        Me.P_Quick_Start.Controls.Add(Me.Label152)
        Me.P_Quick_Start.Location = New System.Drawing.Point(2196, 33)
        Me.P_Quick_Start.Name = "P_Quick_Start"
        Me.P_Quick_Start.Size = New System.Drawing.Size(307, 812)
        Me.P_Quick_Start.TabIndex = 600
        Me.P_Quick_Start.Visible = False
        '
        'RTB_QuickStart
        '
        Me.RTB_QuickStart.Location = New System.Drawing.Point(3, 25)
        Me.RTB_QuickStart.Name = "RTB_QuickStart"
        Me.RTB_QuickStart.Size = New System.Drawing.Size(301, 741)
        Me.RTB_QuickStart.TabIndex = 589
        Me.RTB_QuickStart.Text = resources.GetString("RTB_QuickStart.Text")
        '
        'B_CloseQS
        '
        Me.B_CloseQS.BackColor = System.Drawing.Color.PeachPuff
        Me.B_CloseQS.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CloseQS.Location = New System.Drawing.Point(246, 1)
        Me.B_CloseQS.Name = "B_CloseQS"
        Me.B_CloseQS.Size = New System.Drawing.Size(50, 21)
        Me.B_CloseQS.TabIndex = 588
        Me.B_CloseQS.Text = "CLOSE"
        Me.B_CloseQS.UseVisualStyleBackColor = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(97, 3)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(93, 19)
        Me.Label152.TabIndex = 427
        Me.Label152.Text = "Quick Start"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1053, 172)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 601
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'LR_TimeStamp20
        '
        Me.LR_TimeStamp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp20.Location = New System.Drawing.Point(691, 649)
        Me.LR_TimeStamp20.Name = "LR_TimeStamp20"
        Me.LR_TimeStamp20.Rotation = 90
        Me.LR_TimeStamp20.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp20.TabIndex = 557
        Me.LR_TimeStamp20.Text = "Time stamp"
        Me.LR_TimeStamp20.Visible = False
        '
        'LR_TimeStamp21
        '
        Me.LR_TimeStamp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp21.Location = New System.Drawing.Point(723, 649)
        Me.LR_TimeStamp21.Name = "LR_TimeStamp21"
        Me.LR_TimeStamp21.Rotation = 90
        Me.LR_TimeStamp21.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp21.TabIndex = 556
        Me.LR_TimeStamp21.Text = "Time stamp"
        Me.LR_TimeStamp21.Visible = False
        '
        'LR_TimeStamp16
        '
        Me.LR_TimeStamp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp16.Location = New System.Drawing.Point(563, 649)
        Me.LR_TimeStamp16.Name = "LR_TimeStamp16"
        Me.LR_TimeStamp16.Rotation = 90
        Me.LR_TimeStamp16.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp16.TabIndex = 555
        Me.LR_TimeStamp16.Text = "Time stamp"
        Me.LR_TimeStamp16.Visible = False
        '
        'LR_TimeStamp17
        '
        Me.LR_TimeStamp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp17.Location = New System.Drawing.Point(595, 649)
        Me.LR_TimeStamp17.Name = "LR_TimeStamp17"
        Me.LR_TimeStamp17.Rotation = 90
        Me.LR_TimeStamp17.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp17.TabIndex = 554
        Me.LR_TimeStamp17.Text = "Time stamp"
        Me.LR_TimeStamp17.Visible = False
        '
        'LR_TimeStamp18
        '
        Me.LR_TimeStamp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp18.Location = New System.Drawing.Point(627, 649)
        Me.LR_TimeStamp18.Name = "LR_TimeStamp18"
        Me.LR_TimeStamp18.Rotation = 90
        Me.LR_TimeStamp18.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp18.TabIndex = 553
        Me.LR_TimeStamp18.Text = "Time stamp"
        Me.LR_TimeStamp18.Visible = False
        '
        'LR_TimeStamp19
        '
        Me.LR_TimeStamp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp19.Location = New System.Drawing.Point(659, 649)
        Me.LR_TimeStamp19.Name = "LR_TimeStamp19"
        Me.LR_TimeStamp19.Rotation = 90
        Me.LR_TimeStamp19.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp19.TabIndex = 552
        Me.LR_TimeStamp19.Text = "Time stamp"
        Me.LR_TimeStamp19.Visible = False
        '
        'LR_TimeStamp15
        '
        Me.LR_TimeStamp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp15.Location = New System.Drawing.Point(531, 649)
        Me.LR_TimeStamp15.Name = "LR_TimeStamp15"
        Me.LR_TimeStamp15.Rotation = 90
        Me.LR_TimeStamp15.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp15.TabIndex = 551
        Me.LR_TimeStamp15.Text = "Time stamp"
        Me.LR_TimeStamp15.Visible = False
        '
        'LR_TimeStamp14
        '
        Me.LR_TimeStamp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp14.Location = New System.Drawing.Point(499, 649)
        Me.LR_TimeStamp14.Name = "LR_TimeStamp14"
        Me.LR_TimeStamp14.Rotation = 90
        Me.LR_TimeStamp14.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp14.TabIndex = 550
        Me.LR_TimeStamp14.Text = "Time stamp"
        Me.LR_TimeStamp14.Visible = False
        '
        'LR_TimeStamp13
        '
        Me.LR_TimeStamp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp13.Location = New System.Drawing.Point(467, 649)
        Me.LR_TimeStamp13.Name = "LR_TimeStamp13"
        Me.LR_TimeStamp13.Rotation = 90
        Me.LR_TimeStamp13.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp13.TabIndex = 549
        Me.LR_TimeStamp13.Text = "Time stamp"
        Me.LR_TimeStamp13.Visible = False
        '
        'LR_TimeStamp12
        '
        Me.LR_TimeStamp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp12.Location = New System.Drawing.Point(435, 649)
        Me.LR_TimeStamp12.Name = "LR_TimeStamp12"
        Me.LR_TimeStamp12.Rotation = 90
        Me.LR_TimeStamp12.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp12.TabIndex = 548
        Me.LR_TimeStamp12.Text = "Time stamp"
        Me.LR_TimeStamp12.Visible = False
        '
        'LR_TimeStamp11
        '
        Me.LR_TimeStamp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp11.Location = New System.Drawing.Point(403, 649)
        Me.LR_TimeStamp11.Name = "LR_TimeStamp11"
        Me.LR_TimeStamp11.Rotation = 90
        Me.LR_TimeStamp11.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp11.TabIndex = 547
        Me.LR_TimeStamp11.Text = "Time stamp"
        Me.LR_TimeStamp11.Visible = False
        '
        'LR_TimeStamp10
        '
        Me.LR_TimeStamp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp10.Location = New System.Drawing.Point(371, 649)
        Me.LR_TimeStamp10.Name = "LR_TimeStamp10"
        Me.LR_TimeStamp10.Rotation = 90
        Me.LR_TimeStamp10.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp10.TabIndex = 546
        Me.LR_TimeStamp10.Text = "Time stamp"
        Me.LR_TimeStamp10.Visible = False
        '
        'LR_TimeStamp9
        '
        Me.LR_TimeStamp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp9.Location = New System.Drawing.Point(339, 649)
        Me.LR_TimeStamp9.Name = "LR_TimeStamp9"
        Me.LR_TimeStamp9.Rotation = 90
        Me.LR_TimeStamp9.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp9.TabIndex = 545
        Me.LR_TimeStamp9.Text = "Time stamp"
        Me.LR_TimeStamp9.Visible = False
        '
        'LR_TimeStamp8
        '
        Me.LR_TimeStamp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp8.Location = New System.Drawing.Point(307, 649)
        Me.LR_TimeStamp8.Name = "LR_TimeStamp8"
        Me.LR_TimeStamp8.Rotation = 90
        Me.LR_TimeStamp8.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp8.TabIndex = 544
        Me.LR_TimeStamp8.Text = "Time stamp"
        Me.LR_TimeStamp8.Visible = False
        '
        'LR_TimeStamp7
        '
        Me.LR_TimeStamp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp7.Location = New System.Drawing.Point(275, 649)
        Me.LR_TimeStamp7.Name = "LR_TimeStamp7"
        Me.LR_TimeStamp7.Rotation = 90
        Me.LR_TimeStamp7.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp7.TabIndex = 543
        Me.LR_TimeStamp7.Text = "Time stamp"
        Me.LR_TimeStamp7.Visible = False
        '
        'LR_TimeStamp6
        '
        Me.LR_TimeStamp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp6.Location = New System.Drawing.Point(243, 649)
        Me.LR_TimeStamp6.Name = "LR_TimeStamp6"
        Me.LR_TimeStamp6.Rotation = 90
        Me.LR_TimeStamp6.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp6.TabIndex = 542
        Me.LR_TimeStamp6.Text = "Time stamp"
        Me.LR_TimeStamp6.Visible = False
        '
        'LR_TimeStamp5
        '
        Me.LR_TimeStamp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp5.Location = New System.Drawing.Point(211, 649)
        Me.LR_TimeStamp5.Name = "LR_TimeStamp5"
        Me.LR_TimeStamp5.Rotation = 90
        Me.LR_TimeStamp5.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp5.TabIndex = 541
        Me.LR_TimeStamp5.Text = "Time stamp"
        Me.LR_TimeStamp5.Visible = False
        '
        'LR_TimeStamp4
        '
        Me.LR_TimeStamp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp4.Location = New System.Drawing.Point(179, 649)
        Me.LR_TimeStamp4.Name = "LR_TimeStamp4"
        Me.LR_TimeStamp4.Rotation = 90
        Me.LR_TimeStamp4.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp4.TabIndex = 540
        Me.LR_TimeStamp4.Text = "Time stamp"
        Me.LR_TimeStamp4.Visible = False
        '
        'LR_TimeStamp3
        '
        Me.LR_TimeStamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp3.Location = New System.Drawing.Point(147, 649)
        Me.LR_TimeStamp3.Name = "LR_TimeStamp3"
        Me.LR_TimeStamp3.Rotation = 90
        Me.LR_TimeStamp3.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp3.TabIndex = 539
        Me.LR_TimeStamp3.Text = "Time stamp"
        Me.LR_TimeStamp3.Visible = False
        '
        'LR_TimeStamp2
        '
        Me.LR_TimeStamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp2.Location = New System.Drawing.Point(115, 649)
        Me.LR_TimeStamp2.Name = "LR_TimeStamp2"
        Me.LR_TimeStamp2.Rotation = 90
        Me.LR_TimeStamp2.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp2.TabIndex = 538
        Me.LR_TimeStamp2.Text = "Time stamp"
        Me.LR_TimeStamp2.Visible = False
        '
        'LR_TimeStamp1
        '
        Me.LR_TimeStamp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_TimeStamp1.Location = New System.Drawing.Point(83, 649)
        Me.LR_TimeStamp1.Name = "LR_TimeStamp1"
        Me.LR_TimeStamp1.Rotation = 90
        Me.LR_TimeStamp1.Size = New System.Drawing.Size(22, 143)
        Me.LR_TimeStamp1.TabIndex = 537
        Me.LR_TimeStamp1.Text = "Time stamp"
        Me.LR_TimeStamp1.Visible = False
        '
        'LR_LeftGraphic
        '
        Me.LR_LeftGraphic.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LR_LeftGraphic.Location = New System.Drawing.Point(7, 318)
        Me.LR_LeftGraphic.Name = "LR_LeftGraphic"
        Me.LR_LeftGraphic.Rotation = 90
        Me.LR_LeftGraphic.Size = New System.Drawing.Size(22, 325)
        Me.LR_LeftGraphic.TabIndex = 536
        Me.LR_LeftGraphic.Text = "Pressure"
        Me.LR_LeftGraphic.Visible = False
        '
        'MyGroupBox6
        '
        Me.MyGroupBox6.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox6.Controls.Add(Me.TB_LogInterval)
        Me.MyGroupBox6.Controls.Add(Me.Label21)
        Me.MyGroupBox6.Controls.Add(Me.Label7)
        Me.MyGroupBox6.ForeColor = System.Drawing.Color.Black
        Me.MyGroupBox6.Location = New System.Drawing.Point(16, 170)
        Me.MyGroupBox6.Name = "MyGroupBox6"
        Me.MyGroupBox6.Size = New System.Drawing.Size(336, 40)
        Me.MyGroupBox6.TabIndex = 542
        Me.MyGroupBox6.TabStop = False
        Me.MyGroupBox6.Text = "Time"
        '
        'TB_LogInterval
        '
        Me.TB_LogInterval.Location = New System.Drawing.Point(81, 14)
        Me.TB_LogInterval.Name = "TB_LogInterval"
        Me.TB_LogInterval.Size = New System.Drawing.Size(49, 20)
        Me.TB_LogInterval.TabIndex = 441
        Me.TB_LogInterval.Text = "1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(31, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 442
        Me.Label21.Text = "Interval:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(136, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 13)
        Me.Label7.TabIndex = 534
        Me.Label7.Text = "sec   ( 1 to 86400 Seconds)"
        '
        'MyGroupBox5
        '
        Me.MyGroupBox5.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox5.Controls.Add(Me.B_Load_Defaults)
        Me.MyGroupBox5.Controls.Add(Me.CB_Default_Sensor)
        Me.MyGroupBox5.Location = New System.Drawing.Point(515, 213)
        Me.MyGroupBox5.Name = "MyGroupBox5"
        Me.MyGroupBox5.Size = New System.Drawing.Size(179, 103)
        Me.MyGroupBox5.TabIndex = 544
        Me.MyGroupBox5.TabStop = False
        Me.MyGroupBox5.Text = "Sensor Defaults"
        Me.MyGroupBox5.Visible = False
        '
        'B_Load_Defaults
        '
        Me.B_Load_Defaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Load_Defaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load_Defaults.Location = New System.Drawing.Point(28, 46)
        Me.B_Load_Defaults.Name = "B_Load_Defaults"
        Me.B_Load_Defaults.Size = New System.Drawing.Size(121, 23)
        Me.B_Load_Defaults.TabIndex = 540
        Me.B_Load_Defaults.Text = "Load Defaults"
        Me.B_Load_Defaults.UseVisualStyleBackColor = False
        '
        'CB_Default_Sensor
        '
        Me.CB_Default_Sensor.FormattingEnabled = True
        Me.CB_Default_Sensor.Items.AddRange(New Object() {"AUS", "NET-6424", "NET-2424", "NET-3434"})
        Me.CB_Default_Sensor.Location = New System.Drawing.Point(28, 19)
        Me.CB_Default_Sensor.Name = "CB_Default_Sensor"
        Me.CB_Default_Sensor.Size = New System.Drawing.Size(121, 21)
        Me.CB_Default_Sensor.TabIndex = 0
        '
        'MyGroupBox4
        '
        Me.MyGroupBox4.BorderColor = System.Drawing.Color.Black
        Me.MyGroupBox4.Controls.Add(Me.TB_ParamFile)
        Me.MyGroupBox4.Controls.Add(Me.Label68)
        Me.MyGroupBox4.Controls.Add(Me.P_SerialFolder)
        Me.MyGroupBox4.Controls.Add(Me.TB_FileDataPath)
        Me.MyGroupBox4.Controls.Add(Me.B_Folder)
        Me.MyGroupBox4.Controls.Add(Me.Label38)
        Me.MyGroupBox4.Location = New System.Drawing.Point(16, 213)
        Me.MyGroupBox4.Name = "MyGroupBox4"
        Me.MyGroupBox4.Size = New System.Drawing.Size(493, 103)
        Me.MyGroupBox4.TabIndex = 543
        Me.MyGroupBox4.TabStop = False
        Me.MyGroupBox4.Text = "File Folder "
        '
        'TB_ParamFile
        '
        Me.TB_ParamFile.AcceptsTab = True
        Me.TB_ParamFile.Location = New System.Drawing.Point(126, 41)
        Me.TB_ParamFile.Name = "TB_ParamFile"
        Me.TB_ParamFile.Size = New System.Drawing.Size(292, 20)
        Me.TB_ParamFile.TabIndex = 545
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(38, 47)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(87, 13)
        Me.Label68.TabIndex = 546
        Me.Label68.Text = "Mode File Name:"
        '
        'P_SerialFolder
        '
        Me.P_SerialFolder.Controls.Add(Me.TB_FileSerialPath)
        Me.P_SerialFolder.Controls.Add(Me.B_Serial_Folder)
        Me.P_SerialFolder.Controls.Add(Me.Label57)
        Me.P_SerialFolder.Location = New System.Drawing.Point(6, 63)
        Me.P_SerialFolder.Name = "P_SerialFolder"
        Me.P_SerialFolder.Size = New System.Drawing.Size(482, 30)
        Me.P_SerialFolder.TabIndex = 544
        Me.P_SerialFolder.Visible = False
        '
        'TB_FileSerialPath
        '
        Me.TB_FileSerialPath.AcceptsTab = True
        Me.TB_FileSerialPath.Location = New System.Drawing.Point(91, 5)
        Me.TB_FileSerialPath.Name = "TB_FileSerialPath"
        Me.TB_FileSerialPath.Size = New System.Drawing.Size(322, 20)
        Me.TB_FileSerialPath.TabIndex = 543
        Me.TB_FileSerialPath.Text = "C:\"
        '
        'B_Serial_Folder
        '
        Me.B_Serial_Folder.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Serial_Folder.Location = New System.Drawing.Point(424, 5)
        Me.B_Serial_Folder.Name = "B_Serial_Folder"
        Me.B_Serial_Folder.Size = New System.Drawing.Size(48, 23)
        Me.B_Serial_Folder.TabIndex = 545
        Me.B_Serial_Folder.Text = "Folder"
        Me.B_Serial_Folder.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 10)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(68, 13)
        Me.Label57.TabIndex = 544
        Me.Label57.Text = "Serial Folder:"
        '
        'TB_FileDataPath
        '
        Me.TB_FileDataPath.AcceptsTab = True
        Me.TB_FileDataPath.Location = New System.Drawing.Point(96, 16)
        Me.TB_FileDataPath.Name = "TB_FileDataPath"
        Me.TB_FileDataPath.Size = New System.Drawing.Size(322, 20)
        Me.TB_FileDataPath.TabIndex = 437
        Me.TB_FileDataPath.Text = "C:\"
        '
        'B_Folder
        '
        Me.B_Folder.BackColor = System.Drawing.Color.PeachPuff
        Me.B_Folder.Location = New System.Drawing.Point(429, 14)
        Me.B_Folder.Name = "B_Folder"
        Me.B_Folder.Size = New System.Drawing.Size(48, 23)
        Me.B_Folder.TabIndex = 542
        Me.B_Folder.Text = "Folder"
        Me.B_Folder.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(38, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 13)
        Me.Label38.TabIndex = 440
        Me.Label38.Text = "Folder:"
        '
        'P_RelayDelay
        '
        Me.P_RelayDelay.BorderColor = System.Drawing.Color.Black
        Me.P_RelayDelay.Controls.Add(Me.Label87)
        Me.P_RelayDelay.Controls.Add(Me.TB_PG7_ID)
        Me.P_RelayDelay.Controls.Add(Me.CBX_ForceLog)
        Me.P_RelayDelay.Controls.Add(Me.CBX_OnlyOne)
        Me.P_RelayDelay.Controls.Add(Me.Button7)
        Me.P_RelayDelay.Controls.Add(Me.Button6)
        Me.P_RelayDelay.Controls.Add(Me.Label74)
        Me.P_RelayDelay.Controls.Add(Me.TB_Starttime)
        Me.P_RelayDelay.Controls.Add(Me.Label75)
        Me.P_RelayDelay.Controls.Add(Me.B_PowerOFF)
        Me.P_RelayDelay.Controls.Add(Me.B_PowerON)
        Me.P_RelayDelay.Controls.Add(Me.Label73)
        Me.P_RelayDelay.Controls.Add(Me.Label72)
        Me.P_RelayDelay.Controls.Add(Me.TB_PowerOn)
        Me.P_RelayDelay.Controls.Add(Me.Label70)
        Me.P_RelayDelay.Controls.Add(Me.TB_PowerOff)
        Me.P_RelayDelay.Controls.Add(Me.Label71)
        Me.P_RelayDelay.Controls.Add(Me.CBX_PowerUp)
        Me.P_RelayDelay.Location = New System.Drawing.Point(16, 322)
    End Sub

End Class
