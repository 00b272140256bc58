Partial Class calibrat
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.sNext = New System.Windows.Forms.Button
		Me.ZIIP = New System.Windows.Forms.Button
		Me.ZAAP = New System.Windows.Forms.Button
		Me.GPZP = New System.Windows.Forms.Button
		Me._wklnam_19 = New System.Windows.Forms.TextBox
		Me._wklnum_19 = New System.Windows.Forms.TextBox
		Me._wklnam_18 = New System.Windows.Forms.TextBox
		Me._wklnum_18 = New System.Windows.Forms.TextBox
		Me._wklnam_17 = New System.Windows.Forms.TextBox
		Me._wklnum_17 = New System.Windows.Forms.TextBox
		Me._wklnam_16 = New System.Windows.Forms.TextBox
		Me._wklnum_16 = New System.Windows.Forms.TextBox
		Me._wklnam_15 = New System.Windows.Forms.TextBox
		Me._wklnum_15 = New System.Windows.Forms.TextBox
		Me._wklnam_14 = New System.Windows.Forms.TextBox
		Me._wklnum_14 = New System.Windows.Forms.TextBox
		Me._wklnam_13 = New System.Windows.Forms.TextBox
		Me._wklnum_13 = New System.Windows.Forms.TextBox
		Me._wklnam_12 = New System.Windows.Forms.TextBox
		Me._wklnum_12 = New System.Windows.Forms.TextBox
		Me._wklnam_11 = New System.Windows.Forms.TextBox
		Me._wklnum_11 = New System.Windows.Forms.TextBox
		Me._wklnam_10 = New System.Windows.Forms.TextBox
		Me._wklnum_10 = New System.Windows.Forms.TextBox
		Me._wklnam_9 = New System.Windows.Forms.TextBox
		Me._wklnum_9 = New System.Windows.Forms.TextBox
		Me._wklnam_8 = New System.Windows.Forms.TextBox
		Me._wklnum_8 = New System.Windows.Forms.TextBox
		Me._wklnam_7 = New System.Windows.Forms.TextBox
		Me._wklnum_7 = New System.Windows.Forms.TextBox
		Me._wklnam_6 = New System.Windows.Forms.TextBox
		Me._wklnum_6 = New System.Windows.Forms.TextBox
		Me._wklnam_5 = New System.Windows.Forms.TextBox
		Me._wklnum_5 = New System.Windows.Forms.TextBox
		Me._wklnam_4 = New System.Windows.Forms.TextBox
		Me._wklnum_4 = New System.Windows.Forms.TextBox
		Me._wklnam_3 = New System.Windows.Forms.TextBox
		Me._wklnum_3 = New System.Windows.Forms.TextBox
		Me._wklnam_2 = New System.Windows.Forms.TextBox
		Me._wklnum_2 = New System.Windows.Forms.TextBox
		Me._wklnam_1 = New System.Windows.Forms.TextBox
		Me._wklnum_1 = New System.Windows.Forms.TextBox
		Me._wklnam_0 = New System.Windows.Forms.TextBox
		Me._wklnum_0 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me.help = New System.Windows.Forms.Button
		Me.Cancel = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.numint = New System.Windows.Forms.TextBox
		Me._ctarg_0 = New System.Windows.Forms.TextBox
		Me._maxd_0 = New System.Windows.Forms.TextBox
		Me._maxd_1 = New System.Windows.Forms.TextBox
		Me._ctarg_1 = New System.Windows.Forms.TextBox
		Me._maxd_2 = New System.Windows.Forms.TextBox
		Me._ctarg_2 = New System.Windows.Forms.TextBox
		Me._maxd_3 = New System.Windows.Forms.TextBox
		Me._ctarg_3 = New System.Windows.Forms.TextBox
		Me._maxd_4 = New System.Windows.Forms.TextBox
		Me._ctarg_4 = New System.Windows.Forms.TextBox
		Me._maxd_5 = New System.Windows.Forms.TextBox
		Me._ctarg_5 = New System.Windows.Forms.TextBox
		Me._maxd_6 = New System.Windows.Forms.TextBox
		Me._ctarg_6 = New System.Windows.Forms.TextBox
		Me._maxd_7 = New System.Windows.Forms.TextBox
		Me._ctarg_7 = New System.Windows.Forms.TextBox
		Me._maxd_8 = New System.Windows.Forms.TextBox
		Me._ctarg_8 = New System.Windows.Forms.TextBox
		Me._maxd_9 = New System.Windows.Forms.TextBox
		Me._ctarg_9 = New System.Windows.Forms.TextBox
		Me._maxd_10 = New System.Windows.Forms.TextBox
		Me._ctarg_10 = New System.Windows.Forms.TextBox
		Me._maxd_11 = New System.Windows.Forms.TextBox
		Me._ctarg_11 = New System.Windows.Forms.TextBox
		Me._maxd_12 = New System.Windows.Forms.TextBox
		Me._ctarg_12 = New System.Windows.Forms.TextBox
		Me._maxd_13 = New System.Windows.Forms.TextBox
		Me._ctarg_13 = New System.Windows.Forms.TextBox
		Me._maxd_14 = New System.Windows.Forms.TextBox
		Me._ctarg_14 = New System.Windows.Forms.TextBox
		Me._ctarg_15 = New System.Windows.Forms.TextBox
		Me._maxd_15 = New System.Windows.Forms.TextBox
		Me._ctarg_16 = New System.Windows.Forms.TextBox
		Me._maxd_16 = New System.Windows.Forms.TextBox
		Me._ctarg_17 = New System.Windows.Forms.TextBox
		Me._maxd_17 = New System.Windows.Forms.TextBox
		Me._ctarg_18 = New System.Windows.Forms.TextBox
		Me._maxd_18 = New System.Windows.Forms.TextBox
		Me._ctarg_19 = New System.Windows.Forms.TextBox
		Me._maxd_19 = New System.Windows.Forms.TextBox
		Me.ctarg = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.maxd = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklnam = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklnum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.interval = New System.Windows.Forms.TextBox
		Me.interval_label = New System.Windows.Forms.TextBox
		CType(Me.ctarg, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.maxd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklnam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklnum, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.sNext.BackColor = System.Drawing.SystemColors.Control
		Me.sNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.sNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sNext.Location = New System.Drawing.Point(48, 512)
		Me.sNext.Name = "sNext"
		Me.sNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sNext.Size = New System.Drawing.Size(57, 17)
		Me.sNext.TabIndex = 91
		Me.sNext.Text = "Next"
		Me.ToolTip1.SetToolTip(Me.sNext, "Click or press Enter to Display Multiplication Screen for All Workloads")
		Me.sNext.UseVisualStyleBackColor = False
		Me.ZIIP.BackColor = System.Drawing.SystemColors.Control
		Me.ZIIP.Cursor = System.Windows.Forms.Cursors.Default
		Me.ZIIP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ZIIP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ZIIP.Location = New System.Drawing.Point(448, 504)
		Me.ZIIP.Name = "ZIIP"
		Me.ZIIP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ZIIP.Size = New System.Drawing.Size(65, 33)
		Me.ZIIP.TabIndex = 48
		Me.ZIIP.Text = "ZIIP"
		Me.ZIIP.UseVisualStyleBackColor = False
		Me.ZAAP.BackColor = System.Drawing.SystemColors.Control
		Me.ZAAP.Cursor = System.Windows.Forms.Cursors.Default
		Me.ZAAP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ZAAP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ZAAP.Location = New System.Drawing.Point(352, 504)
		Me.ZAAP.Name = "ZAAP"
		Me.ZAAP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ZAAP.Size = New System.Drawing.Size(65, 33)
		Me.ZAAP.TabIndex = 47
		Me.ZAAP.Text = "ZAAP"
		Me.ZAAP.UseVisualStyleBackColor = False
		Me.GPZP.BackColor = System.Drawing.SystemColors.Control
		Me.GPZP.Cursor = System.Windows.Forms.Cursors.Default
		Me.GPZP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GPZP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GPZP.Location = New System.Drawing.Point(256, 504)
		Me.GPZP.Name = "GPZP"
		Me.GPZP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GPZP.Size = New System.Drawing.Size(65, 33)
		Me.GPZP.TabIndex = 46
		Me.GPZP.Text = "CP"
		Me.GPZP.UseVisualStyleBackColor = False
		Me._wklnam_19.AcceptsReturn = True
		Me._wklnam_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_19.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_19, CType(19, Short))
		Me._wklnam_19.Location = New System.Drawing.Point(48, 504)
		Me._wklnam_19.MaxLength = 80
		Me._wklnam_19.Name = "_wklnam_19"
		Me._wklnam_19.ReadOnly = True
		Me._wklnam_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_19.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_19.TabIndex = 90
		Me._wklnam_19.TabStop = False
		Me._wklnam_19.Text = "1"
		Me._wklnum_19.AcceptsReturn = True
		Me._wklnum_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_19.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_19, CType(19, Short))
		Me._wklnum_19.Location = New System.Drawing.Point(8, 504)
		Me._wklnum_19.MaxLength = 80
		Me._wklnum_19.Name = "_wklnum_19"
		Me._wklnum_19.ReadOnly = True
		Me._wklnum_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_19.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_19.TabIndex = 89
		Me._wklnum_19.TabStop = False
		Me._wklnum_19.Text = "20"
		Me._wklnum_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_18.AcceptsReturn = True
		Me._wklnam_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_18.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_18, CType(18, Short))
		Me._wklnam_18.Location = New System.Drawing.Point(48, 480)
		Me._wklnam_18.MaxLength = 80
		Me._wklnam_18.Name = "_wklnam_18"
		Me._wklnam_18.ReadOnly = True
		Me._wklnam_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_18.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_18.TabIndex = 88
		Me._wklnam_18.TabStop = False
		Me._wklnam_18.Text = "1"
		Me._wklnum_18.AcceptsReturn = True
		Me._wklnum_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_18.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_18, CType(18, Short))
		Me._wklnum_18.Location = New System.Drawing.Point(8, 480)
		Me._wklnum_18.MaxLength = 80
		Me._wklnum_18.Name = "_wklnum_18"
		Me._wklnum_18.ReadOnly = True
		Me._wklnum_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_18.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_18.TabIndex = 87
		Me._wklnum_18.TabStop = False
		Me._wklnum_18.Text = " 19"
		Me._wklnum_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_17.AcceptsReturn = True
		Me._wklnam_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_17.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_17, CType(17, Short))
		Me._wklnam_17.Location = New System.Drawing.Point(48, 456)
		Me._wklnam_17.MaxLength = 80
		Me._wklnam_17.Name = "_wklnam_17"
		Me._wklnam_17.ReadOnly = True
		Me._wklnam_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_17.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_17.TabIndex = 86
		Me._wklnam_17.TabStop = False
		Me._wklnam_17.Text = "1"
		Me._wklnum_17.AcceptsReturn = True
		Me._wklnum_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_17.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_17, CType(17, Short))
		Me._wklnum_17.Location = New System.Drawing.Point(8, 456)
		Me._wklnum_17.MaxLength = 80
		Me._wklnum_17.Name = "_wklnum_17"
		Me._wklnum_17.ReadOnly = True
		Me._wklnum_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_17.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_17.TabIndex = 85
		Me._wklnum_17.TabStop = False
		Me._wklnum_17.Text = " 18"
		Me._wklnum_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_16.AcceptsReturn = True
		Me._wklnam_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_16.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_16, CType(16, Short))
		Me._wklnam_16.Location = New System.Drawing.Point(48, 432)
		Me._wklnam_16.MaxLength = 80
		Me._wklnam_16.Name = "_wklnam_16"
		Me._wklnam_16.ReadOnly = True
		Me._wklnam_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_16.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_16.TabIndex = 84
		Me._wklnam_16.TabStop = False
		Me._wklnam_16.Text = "1"
		Me._wklnum_16.AcceptsReturn = True
		Me._wklnum_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_16.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_16, CType(16, Short))
		Me._wklnum_16.Location = New System.Drawing.Point(8, 432)
		Me._wklnum_16.MaxLength = 80
		Me._wklnum_16.Name = "_wklnum_16"
		Me._wklnum_16.ReadOnly = True
		Me._wklnum_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_16.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_16.TabIndex = 83
		Me._wklnum_16.TabStop = False
		Me._wklnum_16.Text = " 17"
		Me._wklnum_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_15.AcceptsReturn = True
		Me._wklnam_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_15.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_15, CType(15, Short))
		Me._wklnam_15.Location = New System.Drawing.Point(48, 408)
		Me._wklnam_15.MaxLength = 80
		Me._wklnam_15.Name = "_wklnam_15"
		Me._wklnam_15.ReadOnly = True
		Me._wklnam_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_15.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_15.TabIndex = 82
		Me._wklnam_15.TabStop = False
		Me._wklnam_15.Text = "1"
		Me._wklnum_15.AcceptsReturn = True
		Me._wklnum_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_15.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_15, CType(15, Short))
		Me._wklnum_15.Location = New System.Drawing.Point(8, 408)
		Me._wklnum_15.MaxLength = 80
		Me._wklnum_15.Name = "_wklnum_15"
		Me._wklnum_15.ReadOnly = True
		Me._wklnum_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_15.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_15.TabIndex = 81
		Me._wklnum_15.TabStop = False
		Me._wklnum_15.Text = " 16"
		Me._wklnum_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_14.AcceptsReturn = True
		Me._wklnam_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_14.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_14, CType(14, Short))
		Me._wklnam_14.Location = New System.Drawing.Point(48, 384)
		Me._wklnam_14.MaxLength = 80
		Me._wklnam_14.Name = "_wklnam_14"
		Me._wklnam_14.ReadOnly = True
		Me._wklnam_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_14.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_14.TabIndex = 80
		Me._wklnam_14.TabStop = False
		Me._wklnam_14.Text = "1"
		Me._wklnum_14.AcceptsReturn = True
		Me._wklnum_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_14.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_14, CType(14, Short))
		Me._wklnum_14.Location = New System.Drawing.Point(8, 384)
		Me._wklnum_14.MaxLength = 80
		Me._wklnum_14.Name = "_wklnum_14"
		Me._wklnum_14.ReadOnly = True
		Me._wklnum_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_14.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_14.TabIndex = 79
		Me._wklnum_14.TabStop = False
		Me._wklnum_14.Text = " 15"
		Me._wklnum_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_13.AcceptsReturn = True
		Me._wklnam_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_13.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_13, CType(13, Short))
		Me._wklnam_13.Location = New System.Drawing.Point(48, 360)
		Me._wklnam_13.MaxLength = 80
		Me._wklnam_13.Name = "_wklnam_13"
		Me._wklnam_13.ReadOnly = True
		Me._wklnam_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_13.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_13.TabIndex = 78
		Me._wklnam_13.TabStop = False
		Me._wklnam_13.Text = "1"
		Me._wklnum_13.AcceptsReturn = True
		Me._wklnum_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_13.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_13, CType(13, Short))
		Me._wklnum_13.Location = New System.Drawing.Point(8, 360)
		Me._wklnum_13.MaxLength = 80
		Me._wklnum_13.Name = "_wklnum_13"
		Me._wklnum_13.ReadOnly = True
		Me._wklnum_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_13.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_13.TabIndex = 77
		Me._wklnum_13.TabStop = False
		Me._wklnum_13.Text = " 14"
		Me._wklnum_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_12.AcceptsReturn = True
		Me._wklnam_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_12.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_12, CType(12, Short))
		Me._wklnam_12.Location = New System.Drawing.Point(48, 336)
		Me._wklnam_12.MaxLength = 80
		Me._wklnam_12.Name = "_wklnam_12"
		Me._wklnam_12.ReadOnly = True
		Me._wklnam_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_12.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_12.TabIndex = 76
		Me._wklnam_12.TabStop = False
		Me._wklnam_12.Text = "1"
		Me._wklnum_12.AcceptsReturn = True
		Me._wklnum_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_12.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_12, CType(12, Short))
		Me._wklnum_12.Location = New System.Drawing.Point(8, 336)
		Me._wklnum_12.MaxLength = 80
		Me._wklnum_12.Name = "_wklnum_12"
		Me._wklnum_12.ReadOnly = True
		Me._wklnum_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_12.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_12.TabIndex = 75
		Me._wklnum_12.TabStop = False
		Me._wklnum_12.Text = " 13"
		Me._wklnum_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_11.AcceptsReturn = True
		Me._wklnam_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_11.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_11, CType(11, Short))
		Me._wklnam_11.Location = New System.Drawing.Point(48, 312)
		Me._wklnam_11.MaxLength = 80
		Me._wklnam_11.Name = "_wklnam_11"
		Me._wklnam_11.ReadOnly = True
		Me._wklnam_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_11.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_11.TabIndex = 74
		Me._wklnam_11.TabStop = False
		Me._wklnam_11.Text = "1"
		Me._wklnum_11.AcceptsReturn = True
		Me._wklnum_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_11.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_11, CType(11, Short))
		Me._wklnum_11.Location = New System.Drawing.Point(8, 312)
		Me._wklnum_11.MaxLength = 80
		Me._wklnum_11.Name = "_wklnum_11"
		Me._wklnum_11.ReadOnly = True
		Me._wklnum_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_11.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_11.TabIndex = 73
		Me._wklnum_11.TabStop = False
		Me._wklnum_11.Text = " 12"
		Me._wklnum_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_10.AcceptsReturn = True
		Me._wklnam_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_10.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_10, CType(10, Short))
		Me._wklnam_10.Location = New System.Drawing.Point(48, 288)
		Me._wklnam_10.MaxLength = 80
		Me._wklnam_10.Name = "_wklnam_10"
		Me._wklnam_10.ReadOnly = True
		Me._wklnam_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_10.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_10.TabIndex = 72
		Me._wklnam_10.TabStop = False
		Me._wklnam_10.Text = "1"
		Me._wklnum_10.AcceptsReturn = True
		Me._wklnum_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_10.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_10, CType(10, Short))
		Me._wklnum_10.Location = New System.Drawing.Point(8, 288)
		Me._wklnum_10.MaxLength = 80
		Me._wklnum_10.Name = "_wklnum_10"
		Me._wklnum_10.ReadOnly = True
		Me._wklnum_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_10.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_10.TabIndex = 71
		Me._wklnum_10.TabStop = False
		Me._wklnum_10.Text = " 11"
		Me._wklnum_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_9.AcceptsReturn = True
		Me._wklnam_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_9.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_9, CType(9, Short))
		Me._wklnam_9.Location = New System.Drawing.Point(48, 264)
		Me._wklnam_9.MaxLength = 80
		Me._wklnam_9.Name = "_wklnam_9"
		Me._wklnam_9.ReadOnly = True
		Me._wklnam_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_9.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_9.TabIndex = 70
		Me._wklnam_9.TabStop = False
		Me._wklnam_9.Text = "1"
		Me._wklnum_9.AcceptsReturn = True
		Me._wklnum_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_9.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_9, CType(9, Short))
		Me._wklnum_9.Location = New System.Drawing.Point(8, 264)
		Me._wklnum_9.MaxLength = 80
		Me._wklnum_9.Name = "_wklnum_9"
		Me._wklnum_9.ReadOnly = True
		Me._wklnum_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_9.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_9.TabIndex = 69
		Me._wklnum_9.TabStop = False
		Me._wklnum_9.Text = " 10"
		Me._wklnum_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_8.AcceptsReturn = True
		Me._wklnam_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_8.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_8, CType(8, Short))
		Me._wklnam_8.Location = New System.Drawing.Point(48, 240)
		Me._wklnam_8.MaxLength = 80
		Me._wklnam_8.Name = "_wklnam_8"
		Me._wklnam_8.ReadOnly = True
		Me._wklnam_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_8.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_8.TabIndex = 68
		Me._wklnam_8.TabStop = False
		Me._wklnam_8.Text = "1"
		Me._wklnum_8.AcceptsReturn = True
		Me._wklnum_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_8.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_8, CType(8, Short))
		Me._wklnum_8.Location = New System.Drawing.Point(8, 240)
		Me._wklnum_8.MaxLength = 80
		Me._wklnum_8.Name = "_wklnum_8"
		Me._wklnum_8.ReadOnly = True
		Me._wklnum_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_8.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_8.TabIndex = 67
		Me._wklnum_8.TabStop = False
		Me._wklnum_8.Text = "9"
		Me._wklnum_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_7.AcceptsReturn = True
		Me._wklnam_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_7.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_7, CType(7, Short))
		Me._wklnam_7.Location = New System.Drawing.Point(48, 216)
		Me._wklnam_7.MaxLength = 80
		Me._wklnam_7.Name = "_wklnam_7"
		Me._wklnam_7.ReadOnly = True
		Me._wklnam_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_7.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_7.TabIndex = 66
		Me._wklnam_7.TabStop = False
		Me._wklnam_7.Text = "1"
		Me._wklnum_7.AcceptsReturn = True
		Me._wklnum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_7.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_7, CType(7, Short))
		Me._wklnum_7.Location = New System.Drawing.Point(8, 216)
		Me._wklnum_7.MaxLength = 80
		Me._wklnum_7.Name = "_wklnum_7"
		Me._wklnum_7.ReadOnly = True
		Me._wklnum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_7.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_7.TabIndex = 65
		Me._wklnum_7.TabStop = False
		Me._wklnum_7.Text = "8"
		Me._wklnum_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_6.AcceptsReturn = True
		Me._wklnam_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_6.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_6, CType(6, Short))
		Me._wklnam_6.Location = New System.Drawing.Point(48, 192)
		Me._wklnam_6.MaxLength = 80
		Me._wklnam_6.Name = "_wklnam_6"
		Me._wklnam_6.ReadOnly = True
		Me._wklnam_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_6.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_6.TabIndex = 64
		Me._wklnam_6.TabStop = False
		Me._wklnam_6.Text = "1"
		Me._wklnum_6.AcceptsReturn = True
		Me._wklnum_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_6.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_6, CType(6, Short))
		Me._wklnum_6.Location = New System.Drawing.Point(8, 192)
		Me._wklnum_6.MaxLength = 80
		Me._wklnum_6.Name = "_wklnum_6"
		Me._wklnum_6.ReadOnly = True
		Me._wklnum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_6.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_6.TabIndex = 63
		Me._wklnum_6.TabStop = False
		Me._wklnum_6.Text = "7"
		Me._wklnum_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_5.AcceptsReturn = True
		Me._wklnam_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_5.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_5, CType(5, Short))
		Me._wklnam_5.Location = New System.Drawing.Point(48, 168)
		Me._wklnam_5.MaxLength = 80
		Me._wklnam_5.Name = "_wklnam_5"
		Me._wklnam_5.ReadOnly = True
		Me._wklnam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_5.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_5.TabIndex = 62
		Me._wklnam_5.TabStop = False
		Me._wklnam_5.Text = "1"
		Me._wklnum_5.AcceptsReturn = True
		Me._wklnum_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_5.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_5, CType(5, Short))
		Me._wklnum_5.Location = New System.Drawing.Point(8, 168)
		Me._wklnum_5.MaxLength = 80
		Me._wklnum_5.Name = "_wklnum_5"
		Me._wklnum_5.ReadOnly = True
		Me._wklnum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_5.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_5.TabIndex = 61
		Me._wklnum_5.TabStop = False
		Me._wklnum_5.Text = "6"
		Me._wklnum_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_4.AcceptsReturn = True
		Me._wklnam_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_4.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_4, CType(4, Short))
		Me._wklnam_4.Location = New System.Drawing.Point(48, 144)
		Me._wklnam_4.MaxLength = 80
		Me._wklnam_4.Name = "_wklnam_4"
		Me._wklnam_4.ReadOnly = True
		Me._wklnam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_4.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_4.TabIndex = 60
		Me._wklnam_4.TabStop = False
		Me._wklnam_4.Text = "1"
		Me._wklnum_4.AcceptsReturn = True
		Me._wklnum_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_4.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_4, CType(4, Short))
		Me._wklnum_4.Location = New System.Drawing.Point(8, 144)
		Me._wklnum_4.MaxLength = 80
		Me._wklnum_4.Name = "_wklnum_4"
		Me._wklnum_4.ReadOnly = True
		Me._wklnum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_4.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_4.TabIndex = 59
		Me._wklnum_4.TabStop = False
		Me._wklnum_4.Text = "5"
		Me._wklnum_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_3.AcceptsReturn = True
		Me._wklnam_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_3.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_3, CType(3, Short))
		Me._wklnam_3.Location = New System.Drawing.Point(48, 120)
		Me._wklnam_3.MaxLength = 80
		Me._wklnam_3.Name = "_wklnam_3"
		Me._wklnam_3.ReadOnly = True
		Me._wklnam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_3.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_3.TabIndex = 58
		Me._wklnam_3.TabStop = False
		Me._wklnam_3.Text = "1"
		Me._wklnum_3.AcceptsReturn = True
		Me._wklnum_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_3.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_3, CType(3, Short))
		Me._wklnum_3.Location = New System.Drawing.Point(8, 120)
		Me._wklnum_3.MaxLength = 80
		Me._wklnum_3.Name = "_wklnum_3"
		Me._wklnum_3.ReadOnly = True
		Me._wklnum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_3.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_3.TabIndex = 57
		Me._wklnum_3.TabStop = False
		Me._wklnum_3.Text = "4"
		Me._wklnum_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_2.AcceptsReturn = True
		Me._wklnam_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_2.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_2, CType(2, Short))
		Me._wklnam_2.Location = New System.Drawing.Point(48, 96)
		Me._wklnam_2.MaxLength = 80
		Me._wklnam_2.Name = "_wklnam_2"
		Me._wklnam_2.ReadOnly = True
		Me._wklnam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_2.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_2.TabIndex = 56
		Me._wklnam_2.TabStop = False
		Me._wklnam_2.Text = "1"
		Me._wklnum_2.AcceptsReturn = True
		Me._wklnum_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_2.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_2, CType(2, Short))
		Me._wklnum_2.Location = New System.Drawing.Point(8, 96)
		Me._wklnum_2.MaxLength = 80
		Me._wklnum_2.Name = "_wklnum_2"
		Me._wklnum_2.ReadOnly = True
		Me._wklnum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_2.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_2.TabIndex = 55
		Me._wklnum_2.TabStop = False
		Me._wklnum_2.Text = "3"
		Me._wklnum_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_1.AcceptsReturn = True
		Me._wklnam_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_1.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_1, CType(1, Short))
		Me._wklnam_1.Location = New System.Drawing.Point(48, 72)
		Me._wklnam_1.MaxLength = 80
		Me._wklnam_1.Name = "_wklnam_1"
		Me._wklnam_1.ReadOnly = True
		Me._wklnam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_1.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_1.TabIndex = 54
		Me._wklnam_1.TabStop = False
		Me._wklnam_1.Text = "1"
		Me._wklnum_1.AcceptsReturn = True
		Me._wklnum_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_1.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_1, CType(1, Short))
		Me._wklnum_1.Location = New System.Drawing.Point(8, 72)
		Me._wklnum_1.MaxLength = 80
		Me._wklnum_1.Name = "_wklnum_1"
		Me._wklnum_1.ReadOnly = True
		Me._wklnum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_1.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_1.TabIndex = 53
		Me._wklnum_1.TabStop = False
		Me._wklnum_1.Text = "2"
		Me._wklnum_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnam_0.AcceptsReturn = True
		Me._wklnam_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnam_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnam_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnam_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnam_0.ForeColor = System.Drawing.Color.Blue
		Me.wklnam.SetIndex(Me._wklnam_0, CType(0, Short))
		Me._wklnam_0.Location = New System.Drawing.Point(48, 48)
		Me._wklnam_0.MaxLength = 80
		Me._wklnam_0.Name = "_wklnam_0"
		Me._wklnam_0.ReadOnly = True
		Me._wklnam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnam_0.Size = New System.Drawing.Size(105, 17)
		Me._wklnam_0.TabIndex = 52
		Me._wklnam_0.TabStop = False
		Me._wklnam_0.Text = "1"
		Me._wklnum_0.AcceptsReturn = True
		Me._wklnum_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_0.ForeColor = System.Drawing.Color.Blue
		Me.wklnum.SetIndex(Me._wklnum_0, CType(0, Short))
		Me._wklnum_0.Location = New System.Drawing.Point(8, 48)
		Me._wklnum_0.MaxLength = 80
		Me._wklnum_0.Name = "_wklnum_0"
		Me._wklnum_0.ReadOnly = True
		Me._wklnum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_0.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_0.TabIndex = 51
		Me._wklnum_0.TabStop = False
		Me._wklnum_0.Text = " 1"
		Me._wklnum_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(384, 0)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Multiline = True
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(169, 33)
		Me._label1_3.TabIndex = 3
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "Number of Simulated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seconds per Calibration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(296, 0)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Multiline = True
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(81, 33)
		Me._label1_2.TabIndex = 2
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "  Max %" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Difference" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(168, 0)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Multiline = True
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(105, 33)
		Me._label1_1.TabIndex = 1
		Me._label1_1.TabStop = False
		Me._label1_1.Text = " Single CPU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "% Busy Target" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(16, 0)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Multiline = True
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(81, 33)
		Me._label1_0.TabIndex = 0
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "Workload" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#       Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.help.BackColor = System.Drawing.SystemColors.Control
		Me.help.Cursor = System.Windows.Forms.Cursors.Default
		Me.help.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.help.Location = New System.Drawing.Point(640, 504)
		Me.help.Name = "help"
		Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.help.Size = New System.Drawing.Size(73, 33)
		Me.help.TabIndex = 50
		Me.help.Text = "Help"
		Me.help.UseVisualStyleBackColor = False
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(544, 504)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(65, 33)
		Me.Cancel.TabIndex = 49
		Me.Cancel.Text = "Cancel"
		Me.Cancel.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(160, 504)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(65, 33)
		Me.Command2.TabIndex = 45
		Me.Command2.Text = "OK"
		Me.Command2.UseVisualStyleBackColor = False
		Me.numint.AcceptsReturn = True
		Me.numint.BackColor = System.Drawing.SystemColors.Window
		Me.numint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.numint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numint.ForeColor = System.Drawing.Color.Blue
		Me.numint.Location = New System.Drawing.Point(416, 40)
		Me.numint.MaxLength = 7
		Me.numint.Multiline = True
		Me.numint.Name = "numint"
		Me.numint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numint.Size = New System.Drawing.Size(65, 25)
		Me.numint.TabIndex = 44
		Me.numint.Text = "Text56"
		Me.numint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_0.AcceptsReturn = True
		Me._ctarg_0.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_0.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_0, CType(0, Short))
		Me._ctarg_0.Location = New System.Drawing.Point(168, 40)
		Me._ctarg_0.MaxLength = 9
		Me._ctarg_0.Multiline = True
		Me._ctarg_0.Name = "_ctarg_0"
		Me._ctarg_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_0.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_0.TabIndex = 4
		Me._ctarg_0.Text = "text"
		Me._ctarg_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_0.Visible = False
		Me._maxd_0.AcceptsReturn = True
		Me._maxd_0.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_0.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_0, CType(0, Short))
		Me._maxd_0.Location = New System.Drawing.Point(296, 40)
		Me._maxd_0.MaxLength = 7
		Me._maxd_0.Multiline = True
		Me._maxd_0.Name = "_maxd_0"
		Me._maxd_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_0.Size = New System.Drawing.Size(65, 25)
		Me._maxd_0.TabIndex = 24
		Me._maxd_0.Text = "Text56"
		Me._maxd_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_0.Visible = False
		Me._maxd_1.AcceptsReturn = True
		Me._maxd_1.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_1.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_1, CType(1, Short))
		Me._maxd_1.Location = New System.Drawing.Point(296, 64)
		Me._maxd_1.MaxLength = 7
		Me._maxd_1.Multiline = True
		Me._maxd_1.Name = "_maxd_1"
		Me._maxd_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_1.Size = New System.Drawing.Size(65, 25)
		Me._maxd_1.TabIndex = 25
		Me._maxd_1.Text = "Text56"
		Me._maxd_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_1.Visible = False
		Me._ctarg_1.AcceptsReturn = True
		Me._ctarg_1.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_1.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_1, CType(1, Short))
		Me._ctarg_1.Location = New System.Drawing.Point(168, 64)
		Me._ctarg_1.MaxLength = 9
		Me._ctarg_1.Multiline = True
		Me._ctarg_1.Name = "_ctarg_1"
		Me._ctarg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_1.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_1.TabIndex = 5
		Me._ctarg_1.Text = "text"
		Me._ctarg_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_1.Visible = False
		Me._maxd_2.AcceptsReturn = True
		Me._maxd_2.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_2.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_2, CType(2, Short))
		Me._maxd_2.Location = New System.Drawing.Point(296, 88)
		Me._maxd_2.MaxLength = 7
		Me._maxd_2.Multiline = True
		Me._maxd_2.Name = "_maxd_2"
		Me._maxd_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_2.Size = New System.Drawing.Size(65, 25)
		Me._maxd_2.TabIndex = 26
		Me._maxd_2.Text = "Text56"
		Me._maxd_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_2.Visible = False
		Me._ctarg_2.AcceptsReturn = True
		Me._ctarg_2.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_2.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_2, CType(2, Short))
		Me._ctarg_2.Location = New System.Drawing.Point(168, 88)
		Me._ctarg_2.MaxLength = 9
		Me._ctarg_2.Multiline = True
		Me._ctarg_2.Name = "_ctarg_2"
		Me._ctarg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_2.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_2.TabIndex = 6
		Me._ctarg_2.Text = "text"
		Me._ctarg_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_2.Visible = False
		Me._maxd_3.AcceptsReturn = True
		Me._maxd_3.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_3.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_3, CType(3, Short))
		Me._maxd_3.Location = New System.Drawing.Point(296, 112)
		Me._maxd_3.MaxLength = 7
		Me._maxd_3.Multiline = True
		Me._maxd_3.Name = "_maxd_3"
		Me._maxd_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_3.Size = New System.Drawing.Size(65, 25)
		Me._maxd_3.TabIndex = 27
		Me._maxd_3.Text = "Text56"
		Me._maxd_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_3.Visible = False
		Me._ctarg_3.AcceptsReturn = True
		Me._ctarg_3.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_3.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_3, CType(3, Short))
		Me._ctarg_3.Location = New System.Drawing.Point(168, 112)
		Me._ctarg_3.MaxLength = 9
		Me._ctarg_3.Multiline = True
		Me._ctarg_3.Name = "_ctarg_3"
		Me._ctarg_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_3.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_3.TabIndex = 7
		Me._ctarg_3.Text = "text"
		Me._ctarg_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_3.Visible = False
		Me._maxd_4.AcceptsReturn = True
		Me._maxd_4.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_4.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_4, CType(4, Short))
		Me._maxd_4.Location = New System.Drawing.Point(296, 136)
		Me._maxd_4.MaxLength = 7
		Me._maxd_4.Multiline = True
		Me._maxd_4.Name = "_maxd_4"
		Me._maxd_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_4.Size = New System.Drawing.Size(65, 25)
		Me._maxd_4.TabIndex = 28
		Me._maxd_4.Text = "Text56"
		Me._maxd_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_4.Visible = False
		Me._ctarg_4.AcceptsReturn = True
		Me._ctarg_4.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_4.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_4, CType(4, Short))
		Me._ctarg_4.Location = New System.Drawing.Point(168, 136)
		Me._ctarg_4.MaxLength = 9
		Me._ctarg_4.Multiline = True
		Me._ctarg_4.Name = "_ctarg_4"
		Me._ctarg_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_4.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_4.TabIndex = 8
		Me._ctarg_4.Text = "text"
		Me._ctarg_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_4.Visible = False
		Me._maxd_5.AcceptsReturn = True
		Me._maxd_5.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_5.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_5, CType(5, Short))
		Me._maxd_5.Location = New System.Drawing.Point(296, 160)
		Me._maxd_5.MaxLength = 7
		Me._maxd_5.Multiline = True
		Me._maxd_5.Name = "_maxd_5"
		Me._maxd_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_5.Size = New System.Drawing.Size(65, 25)
		Me._maxd_5.TabIndex = 29
		Me._maxd_5.Text = "Text56"
		Me._maxd_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_5.Visible = False
		Me._ctarg_5.AcceptsReturn = True
		Me._ctarg_5.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_5.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_5, CType(5, Short))
		Me._ctarg_5.Location = New System.Drawing.Point(168, 160)
		Me._ctarg_5.MaxLength = 9
		Me._ctarg_5.Multiline = True
		Me._ctarg_5.Name = "_ctarg_5"
		Me._ctarg_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_5.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_5.TabIndex = 9
		Me._ctarg_5.Text = "text"
		Me._ctarg_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_5.Visible = False
		Me._maxd_6.AcceptsReturn = True
		Me._maxd_6.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_6.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_6, CType(6, Short))
		Me._maxd_6.Location = New System.Drawing.Point(296, 184)
		Me._maxd_6.MaxLength = 7
		Me._maxd_6.Multiline = True
		Me._maxd_6.Name = "_maxd_6"
		Me._maxd_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_6.Size = New System.Drawing.Size(65, 25)
		Me._maxd_6.TabIndex = 30
		Me._maxd_6.Text = "Text56"
		Me._maxd_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_6.Visible = False
		Me._ctarg_6.AcceptsReturn = True
		Me._ctarg_6.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_6.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_6, CType(6, Short))
		Me._ctarg_6.Location = New System.Drawing.Point(168, 184)
		Me._ctarg_6.MaxLength = 9
		Me._ctarg_6.Multiline = True
		Me._ctarg_6.Name = "_ctarg_6"
		Me._ctarg_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_6.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_6.TabIndex = 10
		Me._ctarg_6.Text = "text"
		Me._ctarg_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_6.Visible = False
		Me._maxd_7.AcceptsReturn = True
		Me._maxd_7.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_7.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_7, CType(7, Short))
		Me._maxd_7.Location = New System.Drawing.Point(296, 208)
		Me._maxd_7.MaxLength = 7
		Me._maxd_7.Multiline = True
		Me._maxd_7.Name = "_maxd_7"
		Me._maxd_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_7.Size = New System.Drawing.Size(65, 25)
		Me._maxd_7.TabIndex = 31
		Me._maxd_7.Text = "Text56"
		Me._maxd_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_7.Visible = False
		Me._ctarg_7.AcceptsReturn = True
		Me._ctarg_7.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_7.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_7, CType(7, Short))
		Me._ctarg_7.Location = New System.Drawing.Point(168, 208)
		Me._ctarg_7.MaxLength = 9
		Me._ctarg_7.Multiline = True
		Me._ctarg_7.Name = "_ctarg_7"
		Me._ctarg_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_7.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_7.TabIndex = 11
		Me._ctarg_7.Text = "text"
		Me._ctarg_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_7.Visible = False
		Me._maxd_8.AcceptsReturn = True
		Me._maxd_8.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_8.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_8, CType(8, Short))
		Me._maxd_8.Location = New System.Drawing.Point(296, 232)
		Me._maxd_8.MaxLength = 7
		Me._maxd_8.Multiline = True
		Me._maxd_8.Name = "_maxd_8"
		Me._maxd_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_8.Size = New System.Drawing.Size(65, 25)
		Me._maxd_8.TabIndex = 32
		Me._maxd_8.Text = "Text56"
		Me._maxd_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_8.Visible = False
		Me._ctarg_8.AcceptsReturn = True
		Me._ctarg_8.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_8.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_8, CType(8, Short))
		Me._ctarg_8.Location = New System.Drawing.Point(168, 232)
		Me._ctarg_8.MaxLength = 9
		Me._ctarg_8.Multiline = True
		Me._ctarg_8.Name = "_ctarg_8"
		Me._ctarg_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_8.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_8.TabIndex = 12
		Me._ctarg_8.Text = "text"
		Me._ctarg_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_8.Visible = False
		Me._maxd_9.AcceptsReturn = True
		Me._maxd_9.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_9.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_9, CType(9, Short))
		Me._maxd_9.Location = New System.Drawing.Point(296, 256)
		Me._maxd_9.MaxLength = 7
		Me._maxd_9.Multiline = True
		Me._maxd_9.Name = "_maxd_9"
		Me._maxd_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_9.Size = New System.Drawing.Size(65, 25)
		Me._maxd_9.TabIndex = 33
		Me._maxd_9.Text = "Text56"
		Me._maxd_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_9.Visible = False
		Me._ctarg_9.AcceptsReturn = True
		Me._ctarg_9.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_9.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_9, CType(9, Short))
		Me._ctarg_9.Location = New System.Drawing.Point(168, 256)
		Me._ctarg_9.MaxLength = 9
		Me._ctarg_9.Multiline = True
		Me._ctarg_9.Name = "_ctarg_9"
		Me._ctarg_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_9.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_9.TabIndex = 13
		Me._ctarg_9.Text = "text"
		Me._ctarg_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_9.Visible = False
		Me._maxd_10.AcceptsReturn = True
		Me._maxd_10.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_10.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_10, CType(10, Short))
		Me._maxd_10.Location = New System.Drawing.Point(296, 280)
		Me._maxd_10.MaxLength = 7
		Me._maxd_10.Multiline = True
		Me._maxd_10.Name = "_maxd_10"
		Me._maxd_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_10.Size = New System.Drawing.Size(65, 25)
		Me._maxd_10.TabIndex = 34
		Me._maxd_10.Text = "Text56"
		Me._maxd_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_10.Visible = False
		Me._ctarg_10.AcceptsReturn = True
		Me._ctarg_10.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_10.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_10, CType(10, Short))
		Me._ctarg_10.Location = New System.Drawing.Point(168, 280)
		Me._ctarg_10.MaxLength = 9
		Me._ctarg_10.Multiline = True
		Me._ctarg_10.Name = "_ctarg_10"
		Me._ctarg_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_10.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_10.TabIndex = 14
		Me._ctarg_10.Text = "text"
		Me._ctarg_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_10.Visible = False
		Me._maxd_11.AcceptsReturn = True
		Me._maxd_11.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_11.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_11, CType(11, Short))
		Me._maxd_11.Location = New System.Drawing.Point(296, 304)
		Me._maxd_11.MaxLength = 7
		Me._maxd_11.Multiline = True
		Me._maxd_11.Name = "_maxd_11"
		Me._maxd_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_11.Size = New System.Drawing.Size(65, 25)
		Me._maxd_11.TabIndex = 35
		Me._maxd_11.Text = "Text56"
		Me._maxd_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_11.Visible = False
		Me._ctarg_11.AcceptsReturn = True
		Me._ctarg_11.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_11.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_11, CType(11, Short))
		Me._ctarg_11.Location = New System.Drawing.Point(168, 304)
		Me._ctarg_11.MaxLength = 9
		Me._ctarg_11.Multiline = True
		Me._ctarg_11.Name = "_ctarg_11"
		Me._ctarg_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_11.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_11.TabIndex = 15
		Me._ctarg_11.Text = "text"
		Me._ctarg_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_11.Visible = False
		Me._maxd_12.AcceptsReturn = True
		Me._maxd_12.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_12.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_12, CType(12, Short))
		Me._maxd_12.Location = New System.Drawing.Point(296, 328)
		Me._maxd_12.MaxLength = 7
		Me._maxd_12.Multiline = True
		Me._maxd_12.Name = "_maxd_12"
		Me._maxd_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_12.Size = New System.Drawing.Size(65, 25)
		Me._maxd_12.TabIndex = 36
		Me._maxd_12.Text = "Text56"
		Me._maxd_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_12.Visible = False
		Me._ctarg_12.AcceptsReturn = True
		Me._ctarg_12.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_12.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_12, CType(12, Short))
		Me._ctarg_12.Location = New System.Drawing.Point(168, 328)
		Me._ctarg_12.MaxLength = 9
		Me._ctarg_12.Multiline = True
		Me._ctarg_12.Name = "_ctarg_12"
		Me._ctarg_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_12.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_12.TabIndex = 16
		Me._ctarg_12.Text = "text"
		Me._ctarg_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_12.Visible = False
		Me._maxd_13.AcceptsReturn = True
		Me._maxd_13.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_13.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_13, CType(13, Short))
		Me._maxd_13.Location = New System.Drawing.Point(296, 352)
		Me._maxd_13.MaxLength = 7
		Me._maxd_13.Multiline = True
		Me._maxd_13.Name = "_maxd_13"
		Me._maxd_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_13.Size = New System.Drawing.Size(65, 25)
		Me._maxd_13.TabIndex = 37
		Me._maxd_13.Text = "Text56"
		Me._maxd_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_13.Visible = False
		Me._ctarg_13.AcceptsReturn = True
		Me._ctarg_13.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_13.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_13, CType(13, Short))
		Me._ctarg_13.Location = New System.Drawing.Point(168, 352)
		Me._ctarg_13.MaxLength = 9
		Me._ctarg_13.Multiline = True
		Me._ctarg_13.Name = "_ctarg_13"
		Me._ctarg_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_13.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_13.TabIndex = 17
		Me._ctarg_13.Text = "text"
		Me._ctarg_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_13.Visible = False
		Me._maxd_14.AcceptsReturn = True
		Me._maxd_14.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_14.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_14, CType(14, Short))
		Me._maxd_14.Location = New System.Drawing.Point(296, 376)
		Me._maxd_14.MaxLength = 7
		Me._maxd_14.Multiline = True
		Me._maxd_14.Name = "_maxd_14"
		Me._maxd_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_14.Size = New System.Drawing.Size(65, 25)
		Me._maxd_14.TabIndex = 38
		Me._maxd_14.Text = "Text56"
		Me._maxd_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_14.Visible = False
		Me._ctarg_14.AcceptsReturn = True
		Me._ctarg_14.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_14.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_14, CType(14, Short))
		Me._ctarg_14.Location = New System.Drawing.Point(168, 376)
		Me._ctarg_14.MaxLength = 9
		Me._ctarg_14.Multiline = True
		Me._ctarg_14.Name = "_ctarg_14"
		Me._ctarg_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_14.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_14.TabIndex = 18
		Me._ctarg_14.Text = "text"
		Me._ctarg_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_14.Visible = False
		Me._ctarg_15.AcceptsReturn = True
		Me._ctarg_15.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_15.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_15, CType(15, Short))
		Me._ctarg_15.Location = New System.Drawing.Point(168, 400)
		Me._ctarg_15.MaxLength = 9
		Me._ctarg_15.Multiline = True
		Me._ctarg_15.Name = "_ctarg_15"
		Me._ctarg_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_15.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_15.TabIndex = 19
		Me._ctarg_15.Text = "text"
		Me._ctarg_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_15.Visible = False
		Me._maxd_15.AcceptsReturn = True
		Me._maxd_15.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_15.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_15, CType(15, Short))
		Me._maxd_15.Location = New System.Drawing.Point(296, 400)
		Me._maxd_15.MaxLength = 7
		Me._maxd_15.Multiline = True
		Me._maxd_15.Name = "_maxd_15"
		Me._maxd_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_15.Size = New System.Drawing.Size(65, 25)
		Me._maxd_15.TabIndex = 39
		Me._maxd_15.Text = "Text56"
		Me._maxd_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_15.Visible = False
		Me._ctarg_16.AcceptsReturn = True
		Me._ctarg_16.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_16.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_16, CType(16, Short))
		Me._ctarg_16.Location = New System.Drawing.Point(168, 424)
		Me._ctarg_16.MaxLength = 9
		Me._ctarg_16.Multiline = True
		Me._ctarg_16.Name = "_ctarg_16"
		Me._ctarg_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_16.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_16.TabIndex = 20
		Me._ctarg_16.Text = "text"
		Me._ctarg_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_16.Visible = False
		Me._maxd_16.AcceptsReturn = True
		Me._maxd_16.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_16.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_16, CType(16, Short))
		Me._maxd_16.Location = New System.Drawing.Point(296, 424)
		Me._maxd_16.MaxLength = 7
		Me._maxd_16.Multiline = True
		Me._maxd_16.Name = "_maxd_16"
		Me._maxd_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_16.Size = New System.Drawing.Size(65, 25)
		Me._maxd_16.TabIndex = 40
		Me._maxd_16.Text = "Text56"
		Me._maxd_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_16.Visible = False
		Me._ctarg_17.AcceptsReturn = True
		Me._ctarg_17.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_17.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_17, CType(17, Short))
		Me._ctarg_17.Location = New System.Drawing.Point(168, 448)
		Me._ctarg_17.MaxLength = 9
		Me._ctarg_17.Multiline = True
		Me._ctarg_17.Name = "_ctarg_17"
		Me._ctarg_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_17.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_17.TabIndex = 21
		Me._ctarg_17.Text = "text"
		Me._ctarg_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_17.Visible = False
		Me._maxd_17.AcceptsReturn = True
		Me._maxd_17.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_17.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_17, CType(17, Short))
		Me._maxd_17.Location = New System.Drawing.Point(296, 448)
		Me._maxd_17.MaxLength = 7
		Me._maxd_17.Multiline = True
		Me._maxd_17.Name = "_maxd_17"
		Me._maxd_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_17.Size = New System.Drawing.Size(65, 25)
		Me._maxd_17.TabIndex = 41
		Me._maxd_17.Text = "Text56"
		Me._maxd_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_17.Visible = False
		Me._ctarg_18.AcceptsReturn = True
		Me._ctarg_18.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_18.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_18, CType(18, Short))
		Me._ctarg_18.Location = New System.Drawing.Point(168, 472)
		Me._ctarg_18.MaxLength = 9
		Me._ctarg_18.Multiline = True
		Me._ctarg_18.Name = "_ctarg_18"
		Me._ctarg_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_18.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_18.TabIndex = 22
		Me._ctarg_18.Text = "text"
		Me._ctarg_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_18.Visible = False
		Me._maxd_18.AcceptsReturn = True
		Me._maxd_18.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_18.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_18, CType(18, Short))
		Me._maxd_18.Location = New System.Drawing.Point(296, 472)
		Me._maxd_18.MaxLength = 7
		Me._maxd_18.Multiline = True
		Me._maxd_18.Name = "_maxd_18"
		Me._maxd_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_18.Size = New System.Drawing.Size(65, 25)
		Me._maxd_18.TabIndex = 42
		Me._maxd_18.Text = "Text56"
		Me._maxd_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_18.Visible = False
		Me._ctarg_19.AcceptsReturn = True
		Me._ctarg_19.BackColor = System.Drawing.SystemColors.Window
		Me._ctarg_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ctarg_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctarg_19.ForeColor = System.Drawing.Color.Blue
		Me.ctarg.SetIndex(Me._ctarg_19, CType(19, Short))
		Me._ctarg_19.Location = New System.Drawing.Point(168, 496)
		Me._ctarg_19.MaxLength = 9
		Me._ctarg_19.Multiline = True
		Me._ctarg_19.Name = "_ctarg_19"
		Me._ctarg_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctarg_19.Size = New System.Drawing.Size(81, 25)
		Me._ctarg_19.TabIndex = 23
		Me._ctarg_19.Text = "text"
		Me._ctarg_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ctarg_19.Visible = False
		Me._maxd_19.AcceptsReturn = True
		Me._maxd_19.BackColor = System.Drawing.SystemColors.Window
		Me._maxd_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._maxd_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._maxd_19.ForeColor = System.Drawing.Color.Blue
		Me.maxd.SetIndex(Me._maxd_19, CType(19, Short))
		Me._maxd_19.Location = New System.Drawing.Point(296, 496)
		Me._maxd_19.MaxLength = 7
		Me._maxd_19.Multiline = True
		Me._maxd_19.Name = "_maxd_19"
		Me._maxd_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._maxd_19.Size = New System.Drawing.Size(65, 25)
		Me._maxd_19.TabIndex = 43
		Me._maxd_19.Text = "Text56"
		Me._maxd_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._maxd_19.Visible = False
		Me.interval.AcceptsReturn = True
		Me.interval.BackColor = System.Drawing.SystemColors.Window
		Me.interval.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.interval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.interval.ForeColor = System.Drawing.Color.Blue
		Me.interval.Location = New System.Drawing.Point(557, 40)
		Me.interval.MaxLength = 7
		Me.interval.Multiline = True
		Me.interval.Name = "interval"
		Me.interval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.interval.Size = New System.Drawing.Size(65, 25)
		Me.interval.TabIndex = 92
		Me.interval.Text = "Text56"
		Me.interval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.interval_label.AcceptsReturn = True
		Me.interval_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.interval_label.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.interval_label.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.interval_label.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.interval_label.ForeColor = System.Drawing.Color.Black
		Me.interval_label.Location = New System.Drawing.Point(544, 0)
		Me.interval_label.MaxLength = 80
		Me.interval_label.Multiline = True
		Me.interval_label.Name = "interval_label"
		Me.interval_label.ReadOnly = True
		Me.interval_label.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.interval_label.Size = New System.Drawing.Size(169, 33)
		Me.interval_label.TabIndex = 93
		Me.interval_label.TabStop = False
		Me.interval_label.Text = "Time Interval (sec)"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(772, 586)
		Me.Controls.Add(Me.interval_label)
		Me.Controls.Add(Me.interval)
		Me.Controls.Add(Me.ZIIP)
		Me.Controls.Add(Me.ZAAP)
		Me.Controls.Add(Me.GPZP)
		Me.Controls.Add(Me.sNext)
		Me.Controls.Add(Me._wklnam_19)
		Me.Controls.Add(Me._wklnum_19)
		Me.Controls.Add(Me._wklnam_18)
		Me.Controls.Add(Me._wklnum_18)
		Me.Controls.Add(Me._wklnam_17)
		Me.Controls.Add(Me._wklnum_17)
		Me.Controls.Add(Me._wklnam_16)
		Me.Controls.Add(Me._wklnum_16)
		Me.Controls.Add(Me._wklnam_15)
		Me.Controls.Add(Me._wklnum_15)
		Me.Controls.Add(Me._wklnam_14)
		Me.Controls.Add(Me._wklnum_14)
		Me.Controls.Add(Me._wklnam_13)
		Me.Controls.Add(Me._wklnum_13)
		Me.Controls.Add(Me._wklnam_12)
		Me.Controls.Add(Me._wklnum_12)
		Me.Controls.Add(Me._wklnam_11)
		Me.Controls.Add(Me._wklnum_11)
		Me.Controls.Add(Me._wklnam_10)
		Me.Controls.Add(Me._wklnum_10)
		Me.Controls.Add(Me._wklnam_9)
		Me.Controls.Add(Me._wklnum_9)
		Me.Controls.Add(Me._wklnam_8)
		Me.Controls.Add(Me._wklnum_8)
		Me.Controls.Add(Me._wklnam_7)
		Me.Controls.Add(Me._wklnum_7)
		Me.Controls.Add(Me._wklnam_6)
		Me.Controls.Add(Me._wklnum_6)
		Me.Controls.Add(Me._wklnam_5)
		Me.Controls.Add(Me._wklnum_5)
		Me.Controls.Add(Me._wklnam_4)
		Me.Controls.Add(Me._wklnum_4)
		Me.Controls.Add(Me._wklnam_3)
		Me.Controls.Add(Me._wklnum_3)
		Me.Controls.Add(Me._wklnam_2)
		Me.Controls.Add(Me._wklnum_2)
		Me.Controls.Add(Me._wklnam_1)
		Me.Controls.Add(Me._wklnum_1)
		Me.Controls.Add(Me._wklnam_0)
		Me.Controls.Add(Me._wklnum_0)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me.help)
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.numint)
		Me.Controls.Add(Me._ctarg_0)
		Me.Controls.Add(Me._maxd_0)
		Me.Controls.Add(Me._maxd_1)
		Me.Controls.Add(Me._ctarg_1)
		Me.Controls.Add(Me._maxd_2)
		Me.Controls.Add(Me._ctarg_2)
		Me.Controls.Add(Me._maxd_3)
		Me.Controls.Add(Me._ctarg_3)
		Me.Controls.Add(Me._maxd_4)
		Me.Controls.Add(Me._ctarg_4)
		Me.Controls.Add(Me._maxd_5)
		Me.Controls.Add(Me._ctarg_5)
		Me.Controls.Add(Me._maxd_6)
		Me.Controls.Add(Me._ctarg_6)
		Me.Controls.Add(Me._maxd_7)
		Me.Controls.Add(Me._ctarg_7)
		Me.Controls.Add(Me._maxd_8)
		Me.Controls.Add(Me._ctarg_8)
		Me.Controls.Add(Me._maxd_9)
		Me.Controls.Add(Me._ctarg_9)
		Me.Controls.Add(Me._maxd_10)
		Me.Controls.Add(Me._ctarg_10)
		Me.Controls.Add(Me._maxd_11)
		Me.Controls.Add(Me._ctarg_11)
		Me.Controls.Add(Me._maxd_12)
		Me.Controls.Add(Me._ctarg_12)
		Me.Controls.Add(Me._maxd_13)
		Me.Controls.Add(Me._ctarg_13)
		Me.Controls.Add(Me._maxd_14)
		Me.Controls.Add(Me._ctarg_14)
		Me.Controls.Add(Me._ctarg_15)
		Me.Controls.Add(Me._maxd_15)
		Me.Controls.Add(Me._ctarg_16)
		Me.Controls.Add(Me._maxd_16)
		Me.Controls.Add(Me._ctarg_17)
		Me.Controls.Add(Me._maxd_17)
		Me.Controls.Add(Me._ctarg_18)
		Me.Controls.Add(Me._maxd_18)
		Me.Controls.Add(Me._ctarg_19)
		Me.Controls.Add(Me._maxd_19)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(57, 22)
		Me.Name = "calibrat"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Calibration Screen"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.ctarg, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.maxd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.wklnam, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.wklnum, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
