Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'B_LoadProductADB
        '
        Me.B_LoadProductADB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LoadProductADB.Location = New System.Drawing.Point(361, 24)
        Me.B_LoadProductADB.Margin = New System.Windows.Forms.Padding(1)
        Me.B_LoadProductADB.Name = "B_LoadProductADB"
        Me.B_LoadProductADB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LoadProductADB.Size = New System.Drawing.Size(48, 22)
        Me.B_LoadProductADB.TabIndex = 598
        Me.B_LoadProductADB.Text = "Load"
        Me.B_LoadProductADB.UseVisualStyleBackColor = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(11, 274)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(138, 13)
        Me.Label141.TabIndex = 597
        Me.Label141.Text = "Select Product to Copy Too"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(10, 319)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(58, 13)
        Me.Label140.TabIndex = 596
        Me.Label140.Text = "Product ID"
        '
        'TB_ProductIDCopy
        '
        Me.TB_ProductIDCopy.AcceptsReturn = True
        Me.TB_ProductIDCopy.BackColor = System.Drawing.Color.White
        Me.TB_ProductIDCopy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProductIDCopy.Enabled = False
        Me.TB_ProductIDCopy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ProductIDCopy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_ProductIDCopy.Location = New System.Drawing.Point(70, 312)
        Me.TB_ProductIDCopy.MaxLength = 0
        Me.TB_ProductIDCopy.Name = "TB_ProductIDCopy"
        Me.TB_ProductIDCopy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_ProductIDCopy.Size = New System.Drawing.Size(45, 22)
        Me.TB_ProductIDCopy.TabIndex = 595
        Me.TB_ProductIDCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_ProductCopy
        '
        Me.CB_ProductCopy.FormattingEnabled = True
        Me.CB_ProductCopy.Location = New System.Drawing.Point(11, 290)
        Me.CB_ProductCopy.Name = "CB_ProductCopy"
        Me.CB_ProductCopy.Size = New System.Drawing.Size(279, 20)
        Me.CB_ProductCopy.TabIndex = 592
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(5, 30)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(110, 13)
        Me.Label138.TabIndex = 591
        Me.Label138.Text = "Select Product to Edit"
        '
        'CB_ProductEdit
        '
        Me.CB_ProductEdit.FormattingEnabled = True
        Me.CB_ProductEdit.Location = New System.Drawing.Point(8, 46)
        Me.CB_ProductEdit.Name = "CB_ProductEdit"
        Me.CB_ProductEdit.Size = New System.Drawing.Size(282, 20)
        Me.CB_ProductEdit.TabIndex = 574
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(7, 75)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(58, 13)
        Me.Label137.TabIndex = 590
        Me.Label137.Text = "Product ID"
        '
        'TB_ProductIDEdit
        '
        Me.TB_ProductIDEdit.AcceptsReturn = True
        Me.TB_ProductIDEdit.BackColor = System.Drawing.Color.White
        Me.TB_ProductIDEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProductIDEdit.Enabled = False
        Me.TB_ProductIDEdit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ProductIDEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_ProductIDEdit.Location = New System.Drawing.Point(67, 68)
        Me.TB_ProductIDEdit.MaxLength = 0
        Me.TB_ProductIDEdit.Name = "TB_ProductIDEdit"
        Me.TB_ProductIDEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_ProductIDEdit.Size = New System.Drawing.Size(45, 22)
        Me.TB_ProductIDEdit.TabIndex = 589
        Me.TB_ProductIDEdit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ParmSetupError
        '
        Me.TB_ParmSetupError.Location = New System.Drawing.Point(6, 166)
        Me.TB_ParmSetupError.Multiline = True
        Me.TB_ParmSetupError.Name = "TB_ParmSetupError"
        Me.TB_ParmSetupError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_ParmSetupError.Size = New System.Drawing.Size(295, 68)
        Me.TB_ParmSetupError.TabIndex = 588
        '
        'B_ParmDefualtsClose
        '
        Me.B_ParmDefualtsClose.BackColor = System.Drawing.Color.PeachPuff
        Me.B_ParmDefualtsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_ParmDefualtsClose.Location = New System.Drawing.Point(117, 239)
        Me.B_ParmDefualtsClose.Name = "B_ParmDefualtsClose"
        Me.B_ParmDefualtsClose.Size = New System.Drawing.Size(75, 23)
        Me.B_ParmDefualtsClose.TabIndex = 587
        Me.B_ParmDefualtsClose.Text = "CLOSE"
        Me.B_ParmDefualtsClose.UseVisualStyleBackColor = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(40, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(237, 24)
        Me.Label136.TabIndex = 586
        Me.Label136.Text = "Product Parameter Settings"
        '
        'B_SaveParmHighTest
        '
        Me.B_SaveParmHighTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveParmHighTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SaveParmHighTest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SaveParmHighTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SaveParmHighTest.Location = New System.Drawing.Point(258, 139)
        Me.B_SaveParmHighTest.Margin = New System.Windows.Forms.Padding(1)
        Me.B_SaveParmHighTest.Name = "B_SaveParmHighTest"
        Me.B_SaveParmHighTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SaveParmHighTest.Size = New System.Drawing.Size(45, 22)
        Me.B_SaveParmHighTest.TabIndex = 585
        Me.B_SaveParmHighTest.Text = "Save"
        Me.B_SaveParmHighTest.UseVisualStyleBackColor = False
        '
        'B_LoadParmHighTest
        '
        Me.B_LoadParmHighTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadParmHighTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LoadParmHighTest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LoadParmHighTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LoadParmHighTest.Location = New System.Drawing.Point(211, 139)
        Me.B_LoadParmHighTest.Margin = New System.Windows.Forms.Padding(1)
        Me.B_LoadParmHighTest.Name = "B_LoadParmHighTest"
        Me.B_LoadParmHighTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LoadParmHighTest.Size = New System.Drawing.Size(45, 22)
        Me.B_LoadParmHighTest.TabIndex = 584
        Me.B_LoadParmHighTest.Text = "Load"
        Me.B_LoadParmHighTest.UseVisualStyleBackColor = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(223, 102)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(67, 13)
        Me.Label107.TabIndex = 583
        Me.Label107.Text = "High Test ID"
        '
        'TB_HighID
        '
        Me.TB_HighID.Enabled = False
        Me.TB_HighID.Location = New System.Drawing.Point(240, 118)
        Me.TB_HighID.Name = "TB_HighID"
        Me.TB_HighID.Size = New System.Drawing.Size(35, 18)
        Me.TB_HighID.TabIndex = 582
        '
        'B_SaveParmLowTest
        '
        Me.B_SaveParmLowTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveParmLowTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SaveParmLowTest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SaveParmLowTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SaveParmLowTest.Location = New System.Drawing.Point(155, 139)
        Me.B_SaveParmLowTest.Margin = New System.Windows.Forms.Padding(1)
        Me.B_SaveParmLowTest.Name = "B_SaveParmLowTest"
        Me.B_SaveParmLowTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SaveParmLowTest.Size = New System.Drawing.Size(45, 22)
        Me.B_SaveParmLowTest.TabIndex = 581
        Me.B_SaveParmLowTest.Text = "Save"
        Me.B_SaveParmLowTest.UseVisualStyleBackColor = False
        '
        'B_LoadParmLowTest
        '
        Me.B_LoadParmLowTest.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadParmLowTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LoadParmLowTest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LoadParmLowTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LoadParmLowTest.Location = New System.Drawing.Point(108, 139)
        Me.B_LoadParmLowTest.Margin = New System.Windows.Forms.Padding(1)
        Me.B_LoadParmLowTest.Name = "B_LoadParmLowTest"
        Me.B_LoadParmLowTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LoadParmLowTest.Size = New System.Drawing.Size(45, 22)
        Me.B_LoadParmLowTest.TabIndex = 580
        Me.B_LoadParmLowTest.Text = "Load"
        Me.B_LoadParmLowTest.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(120, 102)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(65, 13)
        Me.Label106.TabIndex = 579
        Me.Label106.Text = "Low Test ID"
        '
        'TB_LowID
        '
        Me.TB_LowID.Enabled = False
        Me.TB_LowID.Location = New System.Drawing.Point(137, 118)
        Me.TB_LowID.Name = "TB_LowID"
        Me.TB_LowID.Size = New System.Drawing.Size(35, 18)
        Me.TB_LowID.TabIndex = 578
        '
        'B_SaveParmDefaults
        '
        Me.B_SaveParmDefaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_SaveParmDefaults.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_SaveParmDefaults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SaveParmDefaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_SaveParmDefaults.Location = New System.Drawing.Point(52, 139)
        Me.B_SaveParmDefaults.Margin = New System.Windows.Forms.Padding(1)
        Me.B_SaveParmDefaults.Name = "B_SaveParmDefaults"
        Me.B_SaveParmDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_SaveParmDefaults.Size = New System.Drawing.Size(45, 22)
        Me.B_SaveParmDefaults.TabIndex = 577
        Me.B_SaveParmDefaults.Text = "Save"
        Me.B_SaveParmDefaults.UseVisualStyleBackColor = False
        '
        'B_LoadParmDefaults
        '
        Me.B_LoadParmDefaults.BackColor = System.Drawing.Color.PeachPuff
        Me.B_LoadParmDefaults.Cursor = System.Windows.Forms.Cursors.Default
        Me.B_LoadParmDefaults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LoadParmDefaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_LoadParmDefaults.Location = New System.Drawing.Point(6, 139)
        Me.B_LoadParmDefaults.Margin = New System.Windows.Forms.Padding(1)
        Me.B_LoadParmDefaults.Name = "B_LoadParmDefaults"
        Me.B_LoadParmDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_LoadParmDefaults.Size = New System.Drawing.Size(45, 22)
        Me.B_LoadParmDefaults.TabIndex = 576
        Me.B_LoadParmDefaults.Text = "Load"
        Me.B_LoadParmDefaults.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(22, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 575
        Me.Label24.Text = "Default ID"
        '
        'P_WorkOrderProduct
        '
        Me.P_WorkOrderProduct.BackColor = System.Drawing.Color.SkyBlue
        Me.P_WorkOrderProduct.Controls.Add(Me.Label135)
        Me.P_WorkOrderProduct.Controls.Add(Me.TB_Product_Error)
        Me.P_WorkOrderProduct.Controls.Add(Me.P_Parm_Pressure)
        Me.P_WorkOrderProduct.Controls.Add(Me.P_PartNumberList)
        Me.P_WorkOrderProduct.Controls.Add(Me.B_WP_Close)
        Me.P_WorkOrderProduct.Controls.Add(Me.P_Workorder)
        Me.P_WorkOrderProduct.Controls.Add(Me.Label132)
        Me.P_WorkOrderProduct.Controls.Add(Me.P_ProductNumber)
        Me.P_WorkOrderProduct.Controls.Add(Me.B_Product_Save)
        Me.P_WorkOrderProduct.Controls.Add(Me.B_Product_Update)
        Me.P_WorkOrderProduct.Controls.Add(Me.Label128)
        Me.P_WorkOrderProduct.Controls.Add(Me.TB_Product_CustNum)
        Me.P_WorkOrderProduct.Controls.Add(Me.TB_Product_Model)
        Me.P_WorkOrderProduct.Controls.Add(Me.Label109)
        Me.P_WorkOrderProduct.Location = New System.Drawing.Point(1170, 556)
        Me.P_WorkOrderProduct.Name = "P_WorkOrderProduct"
        Me.P_WorkOrderProduct.Size = New System.Drawing.Size(1039, 664)
        Me.P_WorkOrderProduct.TabIndex = 576
        Me.P_WorkOrderProduct.Visible = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(492, 593)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(403, 13)
        Me.Label135.TabIndex = 576
        Me.Label135.Text = "NOTE: Always select the sensor type in  communications before changing product!!!"
        '
        'TB_Product_Error
        '
        Me.TB_Product_Error.AcceptsReturn = True
        Me.TB_Product_Error.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TB_Product_Error.BackColor = System.Drawing.Color.White
        Me.TB_Product_Error.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_Error.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_Error.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_Error.Location = New System.Drawing.Point(395, 568)
        Me.TB_Product_Error.MaxLength = 0
        Me.TB_Product_Error.Name = "TB_Product_Error"
        Me.TB_Product_Error.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_Error.Size = New System.Drawing.Size(554, 22)
        Me.TB_Product_Error.TabIndex = 575
        Me.TB_Product_Error.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P_Parm_Pressure
        '
        Me.P_Parm_Pressure.Controls.Add(Me.Label129)
        Me.P_Parm_Pressure.Controls.Add(Me.Label130)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_Accuracy)
        Me.P_Parm_Pressure.Controls.Add(Me.TB_Product_Range)
        Me.P_Parm_Pressure.Controls.Add(Me.Label124)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_UnitType)
        Me.P_Parm_Pressure.Controls.Add(Me.Label122)
        Me.P_Parm_Pressure.Controls.Add(Me.Label108)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_PType)
        Me.P_Parm_Pressure.Controls.Add(Me.TB_Product_RangeCust)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_PeakH)
        Me.P_Parm_Pressure.Controls.Add(Me.Label120)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_AutoOff)
        Me.P_Parm_Pressure.Controls.Add(Me.Label110)
        Me.P_Parm_Pressure.Controls.Add(Me.Label117)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_OutputTrip)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_Output)
        Me.P_Parm_Pressure.Controls.Add(Me.Label111)
        Me.P_Parm_Pressure.Controls.Add(Me.Label116)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_Operations)
        Me.P_Parm_Pressure.Controls.Add(Me.Label115)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_TempRange)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_RangeType)
        Me.P_Parm_Pressure.Controls.Add(Me.Label112)
        Me.P_Parm_Pressure.Controls.Add(Me.Label114)
        Me.P_Parm_Pressure.Controls.Add(Me.Label113)
        Me.P_Parm_Pressure.Controls.Add(Me.CB_Product_Defaults)
        Me.P_Parm_Pressure.Controls.Add(Me.TB_Product_Range_PSI)
        Me.P_Parm_Pressure.Location = New System.Drawing.Point(385, 141)
        Me.P_Parm_Pressure.Name = "P_Parm_Pressure"
        Me.P_Parm_Pressure.Size = New System.Drawing.Size(586, 352)
        Me.P_Parm_Pressure.TabIndex = 574
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.PeachPuff
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(10, 5)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(127, 20)
        Me.Label129.TabIndex = 391
        Me.Label129.Text = "Range"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.PeachPuff
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(10, 100)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(127, 20)
        Me.Label130.TabIndex = 393
        Me.Label130.Text = "Accuracy"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_Accuracy
        '
        Me.CB_Product_Accuracy.DisplayMember = "accuracy"
        Me.CB_Product_Accuracy.FormattingEnabled = True
        Me.CB_Product_Accuracy.Location = New System.Drawing.Point(145, 100)
        Me.CB_Product_Accuracy.Name = "CB_Product_Accuracy"
        Me.CB_Product_Accuracy.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_Accuracy.TabIndex = 126
        Me.CB_Product_Accuracy.ValueMember = "accuracy_id"
        '
        'TB_Product_Range
        '
        Me.TB_Product_Range.BackColor = System.Drawing.Color.White
        Me.TB_Product_Range.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_Range.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_Range.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_Range.Location = New System.Drawing.Point(146, 4)
        Me.TB_Product_Range.MaxLength = 0
        Me.TB_Product_Range.Name = "TB_Product_Range"
        Me.TB_Product_Range.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_Range.Size = New System.Drawing.Size(138, 22)
        Me.TB_Product_Range.TabIndex = 123
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.PeachPuff
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(10, 36)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(127, 20)
        Me.Label124.TabIndex = 417
        Me.Label124.Text = "Unit Type"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_UnitType
        '
        Me.CB_Product_UnitType.DisplayMember = "units_id"
        Me.CB_Product_UnitType.FormattingEnabled = True
        Me.CB_Product_UnitType.Items.AddRange(New Object() {"PSI", "BAR", "kPA", "Custom", "mBAR ", "InHg", "InH2O", "mmHg", "kgcm2", "MPA", "ftH2O", "cmHg", "FSW", "InWc", "LBF", "KN", "LBS", "KG", "Newton", "Tons", "Mtons", "MSW", "mmH2O"})
        Me.CB_Product_UnitType.Location = New System.Drawing.Point(145, 36)
        Me.CB_Product_UnitType.Name = "CB_Product_UnitType"
        Me.CB_Product_UnitType.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_UnitType.TabIndex = 124
        Me.CB_Product_UnitType.ValueMember = "units_id"
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.PeachPuff
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(10, 67)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(127, 20)
        Me.Label122.TabIndex = 419
        Me.Label122.Text = "Pressure Type"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.PeachPuff
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(294, 4)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(127, 20)
        Me.Label108.TabIndex = 564
        Me.Label108.Text = "Range Custom"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_PType
        '
        Me.CB_Product_PType.FormattingEnabled = True
        Me.CB_Product_PType.Items.AddRange(New Object() {"G", "S", "CG / CS", "A", "V", "V (Mod 005)"})
        Me.CB_Product_PType.Location = New System.Drawing.Point(145, 67)
        Me.CB_Product_PType.Name = "CB_Product_PType"
        Me.CB_Product_PType.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_PType.TabIndex = 125
        '
        'TB_Product_RangeCust
        '
        Me.TB_Product_RangeCust.BackColor = System.Drawing.Color.White
        Me.TB_Product_RangeCust.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_RangeCust.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_RangeCust.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_RangeCust.Location = New System.Drawing.Point(425, 3)
        Me.TB_Product_RangeCust.MaxLength = 0
        Me.TB_Product_RangeCust.Name = "TB_Product_RangeCust"
        Me.TB_Product_RangeCust.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_RangeCust.Size = New System.Drawing.Size(138, 22)
        Me.TB_Product_RangeCust.TabIndex = 563
        '
        'CB_Product_PeakH
        '
        Me.CB_Product_PeakH.FormattingEnabled = True
        Me.CB_Product_PeakH.Items.AddRange(New Object() {"No", "Yes"})
        Me.CB_Product_PeakH.Location = New System.Drawing.Point(146, 132)
        Me.CB_Product_PeakH.Name = "CB_Product_PeakH"
        Me.CB_Product_PeakH.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_PeakH.TabIndex = 127
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.PeachPuff
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(10, 134)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(127, 20)
        Me.Label120.TabIndex = 424
        Me.Label120.Text = "Peak Hold"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_AutoOff
        '
        Me.CB_Product_AutoOff.FormattingEnabled = True
        Me.CB_Product_AutoOff.Items.AddRange(New Object() {"OFF", "2 Min", "4 Min", "8 Min", "16 Min", "32 Min"})
        Me.CB_Product_AutoOff.Location = New System.Drawing.Point(147, 165)
        Me.CB_Product_AutoOff.Name = "CB_Product_AutoOff"
        Me.CB_Product_AutoOff.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_AutoOff.TabIndex = 128
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.PeachPuff
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(295, 202)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(127, 20)
        Me.Label110.TabIndex = 491
        Me.Label110.Text = "Output Trips"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.PeachPuff
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(10, 167)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(127, 20)
        Me.Label117.TabIndex = 426
        Me.Label117.Text = "Auto Off"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_OutputTrip
        '
        Me.CB_Product_OutputTrip.FormattingEnabled = True
        Me.CB_Product_OutputTrip.Items.AddRange(New Object() {"C0 NO Trips", "C1 One Trip", "C2 Two Trips"})
        Me.CB_Product_OutputTrip.Location = New System.Drawing.Point(429, 201)
        Me.CB_Product_OutputTrip.Name = "CB_Product_OutputTrip"
        Me.CB_Product_OutputTrip.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_OutputTrip.TabIndex = 490
        '
        'CB_Product_Output
        '
        Me.CB_Product_Output.FormattingEnabled = True
        Me.CB_Product_Output.Items.AddRange(New Object() {"Battery", "0-2 V", "0-5 V", "4-20mA", "RS-485", "Ext PWR"})
        Me.CB_Product_Output.Location = New System.Drawing.Point(148, 200)
        Me.CB_Product_Output.Name = "CB_Product_Output"
        Me.CB_Product_Output.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_Output.TabIndex = 129
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.PeachPuff
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(10, 326)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(127, 20)
        Me.Label111.TabIndex = 489
        Me.Label111.Text = "Operations"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.PeachPuff
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(10, 201)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(127, 20)
        Me.Label116.TabIndex = 428
        Me.Label116.Text = "Output"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_Operations
        '
        Me.CB_Product_Operations.FormattingEnabled = True
        Me.CB_Product_Operations.Items.AddRange(New Object() {"L0   Battery Operation ", "L1   4/20 mA output", "L2   0 - 2 VDC output" & Global.Microsoft.VisualBasic.ChrW(9), "L3   0 - 5 VDC output" & Global.Microsoft.VisualBasic.ChrW(9), "L4   External Power", "L5   RS232" & Global.Microsoft.VisualBasic.ChrW(9), "L6   RS485 Modbus with Batt", "L7   Dual Lithium", "L8   Dual Alkaline", "L9   10 mV / V", "L10    0 - 10 VDC output", "L11  1 - 6 VDC output", "L12  1 - 5 VDC output", "L13  3mV / V output", "L14  5mV / V output", "L15  0/20 mA (3wire)", "L16  NA", "L17  NA", "L18  Ext PWR Batt Backuo", "L19  0-2 VDC & Dual Alk", "L20  0.5-4.5 VDC", "L21  1-10 Volt output" & Global.Microsoft.VisualBasic.ChrW(9), "L22  5V in, 50mV out" & Global.Microsoft.VisualBasic.ChrW(9), "L23 NA", "L24  4/20 w/ Cal Shunt", "L25  4/20 w/ temp output / act temp", "L26  4/20 w/ Cal Shunt & Temp" & Global.Microsoft.VisualBasic.ChrW(9), "L27  0-5 V w/ Cal Shunt", "L28  3.3 mV / V", "L29  1-2.5 VDC" & Global.Microsoft.VisualBasic.ChrW(9), "L30  0 - 2 VDC output Lith. Batt." & Global.Microsoft.VisualBasic.ChrW(9), "L31 RS-485 Millimeters"})
        Me.CB_Product_Operations.Location = New System.Drawing.Point(146, 325)
        Me.CB_Product_Operations.Name = "CB_Product_Operations"
        Me.CB_Product_Operations.Size = New System.Drawing.Size(138, 21)
        Me.CB_Product_Operations.TabIndex = 488
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.PeachPuff
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(10, 233)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(127, 20)
        Me.Label115.TabIndex = 429
        Me.Label115.Text = "Range Type"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_TempRange
        '
        Me.CB_Product_TempRange.FormattingEnabled = True
        Me.CB_Product_TempRange.Items.AddRange(New Object() {"PG  >100 PSI", "PG  <=100 PSI", "PT   M0 & S0", "PT   M1 & S0", "PT   M0 & S1", "PT   M1 & S1", "PT-400  S0", "PT-400  S1", "PT-500  M1", "PT   M0 & S2", "PT   M1 & S2", "PT-400    S4"})
        Me.CB_Product_TempRange.Location = New System.Drawing.Point(147, 296)
        Me.CB_Product_TempRange.MaxDropDownItems = 11
        Me.CB_Product_TempRange.Name = "CB_Product_TempRange"
        Me.CB_Product_TempRange.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_TempRange.TabIndex = 441
        '
        'CB_Product_RangeType
        '
        Me.CB_Product_RangeType.DisplayMember = "RangeType"
        Me.CB_Product_RangeType.FormattingEnabled = True
        Me.CB_Product_RangeType.Location = New System.Drawing.Point(148, 233)
        Me.CB_Product_RangeType.Name = "CB_Product_RangeType"
        Me.CB_Product_RangeType.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_RangeType.TabIndex = 130
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.PeachPuff
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(10, 296)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(127, 20)
        Me.Label112.TabIndex = 440
        Me.Label112.Text = "Temp Range"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.PeachPuff
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(10, 264)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(127, 20)
        Me.Label114.TabIndex = 436
        Me.Label114.Text = "Default Type"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.PeachPuff
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(293, 39)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(127, 20)
        Me.Label113.TabIndex = 438
        Me.Label113.Text = "Range in (PSI Only)"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label113.Visible = False
        '
        'CB_Product_Defaults
        '
        Me.CB_Product_Defaults.DisplayMember = "default_name"
        Me.CB_Product_Defaults.FormattingEnabled = True
        Me.CB_Product_Defaults.Location = New System.Drawing.Point(148, 264)
        Me.CB_Product_Defaults.Name = "CB_Product_Defaults"
        Me.CB_Product_Defaults.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_Defaults.TabIndex = 435
        Me.CB_Product_Defaults.ValueMember = "default_ID"
        '
        'TB_Product_Range_PSI
        '
        Me.TB_Product_Range_PSI.BackColor = System.Drawing.Color.White
        Me.TB_Product_Range_PSI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Product_Range_PSI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Product_Range_PSI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_Product_Range_PSI.Location = New System.Drawing.Point(425, 38)
        Me.TB_Product_Range_PSI.MaxLength = 0
        Me.TB_Product_Range_PSI.Name = "TB_Product_Range_PSI"
        Me.TB_Product_Range_PSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_Product_Range_PSI.Size = New System.Drawing.Size(138, 22)
        Me.TB_Product_Range_PSI.TabIndex = 437
        Me.TB_Product_Range_PSI.Text = "0"
        Me.TB_Product_Range_PSI.Visible = False
        '
        'P_PartNumberList
        '
        Me.P_PartNumberList.Controls.Add(Me.Label134)
        Me.P_PartNumberList.Controls.Add(Me.CB_Product_PartNum)
        Me.P_PartNumberList.Controls.Add(Me.TB_ProductID)
        Me.P_PartNumberList.Controls.Add(Me.Label127)
        Me.P_PartNumberList.Location = New System.Drawing.Point(383, 50)
        Me.P_PartNumberList.Name = "P_PartNumberList"
        Me.P_PartNumberList.Size = New System.Drawing.Size(588, 31)
        Me.P_PartNumberList.TabIndex = 572
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.PeachPuff
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(439, 6)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(74, 20)
        Me.Label134.TabIndex = 576
        Me.Label134.Text = "Product ID"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CB_Product_PartNum
        '
        Me.CB_Product_PartNum.DisplayMember = "ROIPartNumber"
        Me.CB_Product_PartNum.FormattingEnabled = True
        Me.CB_Product_PartNum.Location = New System.Drawing.Point(148, 5)
        Me.CB_Product_PartNum.Name = "CB_Product_PartNum"
        Me.CB_Product_PartNum.Size = New System.Drawing.Size(137, 21)
        Me.CB_Product_PartNum.TabIndex = 119
        Me.CB_Product_PartNum.ValueMember = "ProductID"
        '
        'TB_ProductID
        '
        Me.TB_ProductID.AcceptsReturn = True
        Me.TB_ProductID.BackColor = System.Drawing.Color.White
        Me.TB_ProductID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProductID.Enabled = False
        Me.TB_ProductID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ProductID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_ProductID.Location = New System.Drawing.Point(519, 4)
        Me.TB_ProductID.MaxLength = 0
        Me.TB_ProductID.Name = "TB_ProductID"
        Me.TB_ProductID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_ProductID.Size = New System.Drawing.Size(66, 22)
        Me.TB_ProductID.TabIndex = 575
        Me.TB_ProductID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.PeachPuff
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(11, 5)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(127, 20)
        Me.Label127.TabIndex = 381
        Me.Label127.Text = "Part Number"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B_WP_Close
        '
        Me.B_WP_Close.BackColor = System.Drawing.Color.PeachPuff
        Me.B_WP_Close.Location = New System.Drawing.Point(482, 624)
        Me.B_WP_Close.Name = "B_WP_Close"
        Me.B_WP_Close.Size = New System.Drawing.Size(75, 23)
        Me.B_WP_Close.TabIndex = 571
        Me.B_WP_Close.Text = "CLOSE"
        Me.B_WP_Close.UseVisualStyleBackColor = False
        '
        'P_Workorder
        '
        Me.P_Workorder.Controls.Add(Me.TB_WorkOrder)
        Me.P_Workorder.Controls.Add(Me.Label133)
        Me.P_Workorder.Controls.Add(Me.P_Seriel_Num)
        Me.P_Workorder.Controls.Add(Me.P_workorder_NE_Load)
        Me.P_Workorder.Controls.Add(Me.Label126)
        Me.P_Workorder.Controls.Add(Me.Label125)
        Me.P_Workorder.Controls.Add(Me.TB_SalesOrder)
        Me.P_Workorder.Controls.Add(Me.Label123)
        Me.P_Workorder.Controls.Add(Me.TB_CustNum)
        Me.P_Workorder.Controls.Add(Me.Label121)
        Me.P_Workorder.Controls.Add(Me.TB_PONumber)
        Me.P_Workorder.Controls.Add(Me.B_workorder_Save)
        Me.P_Workorder.Controls.Add(Me.TB_WorkOrder_Error)
        Me.P_Workorder.Location = New System.Drawing.Point(7, 4)
        Me.P_Workorder.Name = "P_Workorder"
        Me.P_Workorder.Size = New System.Drawing.Size(370, 602)
        Me.P_Workorder.TabIndex = 570
        '
        'TB_WorkOrder
        '
        Me.TB_WorkOrder.BackColor = System.Drawing.Color.White
        Me.TB_WorkOrder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WorkOrder.Location = New System.Drawing.Point(166, 109)
        Me.TB_WorkOrder.MaxLength = 0
        Me.TB_WorkOrder.Name = "TB_WorkOrder"
        Me.TB_WorkOrder.Size = New System.Drawing.Size(136, 22)
        Me.TB_WorkOrder.TabIndex = 574
        Me.TB_WorkOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(141, 12)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(108, 24)
        Me.Label133.TabIndex = 569
        Me.Label133.Text = "Work Order"
        '
        'P_Seriel_Num
        '
        Me.P_Seriel_Num.Controls.Add(Me.DGV_SerialNumbers)
        Me.P_Seriel_Num.Location = New System.Drawing.Point(101, 232)
        Me.P_Seriel_Num.Name = "P_Seriel_Num"
        Me.P_Seriel_Num.Size = New System.Drawing.Size(187, 289)
        Me.P_Seriel_Num.TabIndex = 573
        '
        'DGV_SerialNumbers
        '
        Me.DGV_SerialNumbers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_SerialNumbers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.DGV_SerialNumbers.Location = New System.Drawing.Point(10, 11)
        Me.DGV_SerialNumbers.Name = "DGV_SerialNumbers"
        Me.DGV_SerialNumbers.Size = New System.Drawing.Size(165, 262)
        Me.DGV_SerialNumbers.TabIndex = 120
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Serial #"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'P_workorder_NE_Load
        '
        Me.P_workorder_NE_Load.Controls.Add(Me.TB_WorkOrderID)
        Me.P_workorder_NE_Load.Controls.Add(Me.Label118)
        Me.P_workorder_NE_Load.Controls.Add(Me.B_workorder_Load)
        Me.P_workorder_NE_Load.Controls.Add(Me.Label119)
        Me.P_workorder_NE_Load.Controls.Add(Me.CB_Workorder)
        Me.P_workorder_NE_Load.Location = New System.Drawing.Point(9, 46)
        Me.P_workorder_NE_Load.Name = "P_workorder_NE_Load"
        Me.P_workorder_NE_Load.Size = New System.Drawing.Size(357, 58)
        Me.P_workorder_NE_Load.TabIndex = 404
        Me.P_workorder_NE_Load.Visible = False
        '
        'TB_WorkOrderID
        '
        Me.TB_WorkOrderID.AcceptsReturn = True
        Me.TB_WorkOrderID.BackColor = System.Drawing.Color.White
        Me.TB_WorkOrderID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_WorkOrderID.Enabled = False
        Me.TB_WorkOrderID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WorkOrderID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_WorkOrderID.Location = New System.Drawing.Point(157, 30)
        Me.TB_WorkOrderID.MaxLength = 0
        Me.TB_WorkOrderID.Name = "TB_WorkOrderID"
        Me.TB_WorkOrderID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_WorkOrderID.Size = New System.Drawing.Size(137, 22)
        Me.TB_WorkOrderID.TabIndex = 114
        Me.TB_WorkOrderID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.PeachPuff
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(56, 34)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(90, 17)
        Me.Label118.TabIndex = 406
        Me.Label118.Text = "Work Order ID"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B_workorder_Load
        '
        Me.B_workorder_Load.BackColor = System.Drawing.Color.PeachPuff
        Me.B_workorder_Load.Location = New System.Drawing.Point(297, 4)
        Me.B_workorder_Load.Name = "B_workorder_Load"
        Me.B_workorder_Load.Size = New System.Drawing.Size(47, 23)
        Me.B_workorder_Load.TabIndex = 401
        Me.B_workorder_Load.Text = "Load"
        Me.B_workorder_Load.UseVisualStyleBackColor = False
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.PeachPuff
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(21, 5)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(126, 20)
        Me.Label119.TabIndex = 403
        Me.Label119.Text = "Select Workorder"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
    End Sub

End Class
