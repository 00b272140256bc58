Partial Friend Class screen3s
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		_LPMIPS_2.Location = New System.Drawing.Point(496, 184)
		_LPMIPS_2.MaxLength = 8
		_LPMIPS_2.Multiline = True
		_LPMIPS_2.TabIndex = 18
		_LPMIPS_2.Text = "300.0"
		_LPMIPS_2.AcceptsReturn = True
		_LPMIPS_2.BackColor = System.Drawing.SystemColors.Window
		_LPMIPS_2.CausesValidation = True
		_LPMIPS_2.Enabled = True
		_LPMIPS_2.HideSelection = True
		_LPMIPS_2.ReadOnly = False
		_LPMIPS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		_LPMIPS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LPMIPS_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LPMIPS_2.TabStop = True
		_LPMIPS_2.Visible = True
		_LPMIPS_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LPMIPS_2.Name = "_LPMIPS_2"
		_lpwt_5.AutoSize = False
		_lpwt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_5.ForeColor = System.Drawing.Color.Blue
		_lpwt_5.Size = New System.Drawing.Size(57, 25)
		_lpwt_5.Location = New System.Drawing.Point(384, 256)
		_lpwt_5.MaxLength = 7
		_lpwt_5.Multiline = True
		_lpwt_5.TabIndex = 26
		_lpwt_5.Text = " 1000"
		_lpwt_5.AcceptsReturn = True
		_lpwt_5.BackColor = System.Drawing.SystemColors.Window
		_lpwt_5.CausesValidation = True
		_lpwt_5.Enabled = True
		_lpwt_5.HideSelection = True
		_lpwt_5.ReadOnly = False
		_lpwt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_5.TabStop = True
		_lpwt_5.Visible = True
		_lpwt_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_5.Name = "_lpwt_5"
		_lpwt_4.AutoSize = False
		_lpwt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_4.ForeColor = System.Drawing.Color.Blue
		_lpwt_4.Size = New System.Drawing.Size(57, 25)
		_lpwt_4.Location = New System.Drawing.Point(384, 232)
		_lpwt_4.MaxLength = 7
		_lpwt_4.Multiline = True
		_lpwt_4.TabIndex = 23
		_lpwt_4.Text = " 1000"
		_lpwt_4.AcceptsReturn = True
		_lpwt_4.BackColor = System.Drawing.SystemColors.Window
		_lpwt_4.CausesValidation = True
		_lpwt_4.Enabled = True
		_lpwt_4.HideSelection = True
		_lpwt_4.ReadOnly = False
		_lpwt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_4.TabStop = True
		_lpwt_4.Visible = True
		_lpwt_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_4.Name = "_lpwt_4"
		_lpwt_3.AutoSize = False
		_lpwt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_3.ForeColor = System.Drawing.Color.Blue
		_lpwt_3.Size = New System.Drawing.Size(57, 25)
		_lpwt_3.Location = New System.Drawing.Point(384, 208)
		_lpwt_3.MaxLength = 7
		_lpwt_3.Multiline = True
		_lpwt_3.TabIndex = 20
		_lpwt_3.Text = " 1000"
		_lpwt_3.AcceptsReturn = True
		_lpwt_3.BackColor = System.Drawing.SystemColors.Window
		_lpwt_3.CausesValidation = True
		_lpwt_3.Enabled = True
		_lpwt_3.HideSelection = True
		_lpwt_3.ReadOnly = False
		_lpwt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_3.TabStop = True
		_lpwt_3.Visible = True
		_lpwt_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_3.Name = "_lpwt_3"
		_lpwt_2.AutoSize = False
		_lpwt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_2.ForeColor = System.Drawing.Color.Blue
		_lpwt_2.Size = New System.Drawing.Size(57, 25)
		_lpwt_2.Location = New System.Drawing.Point(384, 184)
		_lpwt_2.MaxLength = 7
		_lpwt_2.Multiline = True
		_lpwt_2.TabIndex = 17
		_lpwt_2.Text = " 1000"
		_lpwt_2.AcceptsReturn = True
		_lpwt_2.BackColor = System.Drawing.SystemColors.Window
		_lpwt_2.CausesValidation = True
		_lpwt_2.Enabled = True
		_lpwt_2.HideSelection = True
		_lpwt_2.ReadOnly = False
		_lpwt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_2.TabStop = True
		_lpwt_2.Visible = True
		_lpwt_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_2.Name = "_lpwt_2"
		_lpwt_1.AutoSize = False
		_lpwt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_1.ForeColor = System.Drawing.Color.Blue
		_lpwt_1.Size = New System.Drawing.Size(57, 25)
		_lpwt_1.Location = New System.Drawing.Point(384, 160)
		_lpwt_1.MaxLength = 7
		_lpwt_1.Multiline = True
		_lpwt_1.TabIndex = 14
		_lpwt_1.Text = " 1000"
		_lpwt_1.AcceptsReturn = True
		_lpwt_1.BackColor = System.Drawing.SystemColors.Window
		_lpwt_1.CausesValidation = True
		_lpwt_1.Enabled = True
		_lpwt_1.HideSelection = True
		_lpwt_1.ReadOnly = False
		_lpwt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_1.TabStop = True
		_lpwt_1.Visible = True
		_lpwt_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_1.Name = "_lpwt_1"
		_LCPUNUM_5.AutoSize = False
		_LCPUNUM_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_5.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_5.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_5.Location = New System.Drawing.Point(304, 256)
		_LCPUNUM_5.MaxLength = 5
		_LCPUNUM_5.Multiline = True
		_LCPUNUM_5.TabIndex = 25
		_LCPUNUM_5.Text = " 6"
		_LCPUNUM_5.AcceptsReturn = True
		_LCPUNUM_5.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_5.CausesValidation = True
		_LCPUNUM_5.Enabled = True
		_LCPUNUM_5.HideSelection = True
		_LCPUNUM_5.ReadOnly = False
		_LCPUNUM_5.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_5.TabStop = True
		_LCPUNUM_5.Visible = True
		_LCPUNUM_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_5.Name = "_LCPUNUM_5"
		_LCPUNUM_4.AutoSize = False
		_LCPUNUM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_4.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_4.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_4.Location = New System.Drawing.Point(304, 232)
		_LCPUNUM_4.MaxLength = 5
		_LCPUNUM_4.Multiline = True
		_LCPUNUM_4.TabIndex = 22
		_LCPUNUM_4.Text = " 6"
		_LCPUNUM_4.AcceptsReturn = True
		_LCPUNUM_4.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_4.CausesValidation = True
		_LCPUNUM_4.Enabled = True
		_LCPUNUM_4.HideSelection = True
		_LCPUNUM_4.ReadOnly = False
		_LCPUNUM_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_4.TabStop = True
		_LCPUNUM_4.Visible = True
		_LCPUNUM_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_4.Name = "_LCPUNUM_4"
		_LCPUNUM_3.AutoSize = False
		_LCPUNUM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_3.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_3.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_3.Location = New System.Drawing.Point(304, 208)
		_LCPUNUM_3.MaxLength = 5
		_LCPUNUM_3.Multiline = True
		_LCPUNUM_3.TabIndex = 19
		_LCPUNUM_3.Text = " 6"
		_LCPUNUM_3.AcceptsReturn = True
		_LCPUNUM_3.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_3.CausesValidation = True
		_LCPUNUM_3.Enabled = True
		_LCPUNUM_3.HideSelection = True
		_LCPUNUM_3.ReadOnly = False
		_LCPUNUM_3.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_3.TabStop = True
		_LCPUNUM_3.Visible = True
		_LCPUNUM_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_3.Name = "_LCPUNUM_3"
		_LCPUNUM_2.AutoSize = False
		_LCPUNUM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_2.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_2.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_2.Location = New System.Drawing.Point(304, 184)
		_LCPUNUM_2.MaxLength = 5
		_LCPUNUM_2.Multiline = True
		_LCPUNUM_2.TabIndex = 16
		_LCPUNUM_2.Text = " 6"
		_LCPUNUM_2.AcceptsReturn = True
		_LCPUNUM_2.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_2.CausesValidation = True
		_LCPUNUM_2.Enabled = True
		_LCPUNUM_2.HideSelection = True
		_LCPUNUM_2.ReadOnly = False
		_LCPUNUM_2.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_2.TabStop = True
		_LCPUNUM_2.Visible = True
		_LCPUNUM_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_2.Name = "_LCPUNUM_2"
		_LCPUNUM_1.AutoSize = False
		_LCPUNUM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_1.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_1.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_1.Location = New System.Drawing.Point(304, 160)
		_LCPUNUM_1.MaxLength = 5
		_LCPUNUM_1.Multiline = True
		_LCPUNUM_1.TabIndex = 13
		_LCPUNUM_1.Text = " 6"
		_LCPUNUM_1.AcceptsReturn = True
		_LCPUNUM_1.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_1.CausesValidation = True
		_LCPUNUM_1.Enabled = True
		_LCPUNUM_1.HideSelection = True
		_LCPUNUM_1.ReadOnly = False
		_LCPUNUM_1.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_1.TabStop = True
		_LCPUNUM_1.Visible = True
		_LCPUNUM_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_1.Name = "_LCPUNUM_1"
		lpohper.AutoSize = False
		lpohper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		lpohper.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lpohper.ForeColor = System.Drawing.Color.Blue
		lpohper.Size = New System.Drawing.Size(41, 25)
		lpohper.Location = New System.Drawing.Point(192, 48)
		lpohper.MaxLength = 3
		lpohper.Multiline = True
		lpohper.TabIndex = 1
		lpohper.Text = "5"
		lpohper.AcceptsReturn = True
		lpohper.BackColor = System.Drawing.SystemColors.Window
		lpohper.CausesValidation = True
		lpohper.Enabled = True
		lpohper.HideSelection = True
		lpohper.ReadOnly = False
		lpohper.Cursor = System.Windows.Forms.Cursors.IBeam
		lpohper.RightToLeft = System.Windows.Forms.RightToLeft.No
		lpohper.ScrollBars = System.Windows.Forms.ScrollBars.None
		lpohper.TabStop = True
		lpohper.Visible = True
		lpohper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		lpohper.Name = "lpohper"
		_LPMIPS_1.AutoSize = False
		_LPMIPS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LPMIPS_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LPMIPS_1.ForeColor = System.Drawing.Color.Blue
		_LPMIPS_1.Size = New System.Drawing.Size(65, 25)
		_LPMIPS_1.Location = New System.Drawing.Point(496, 160)
		_LPMIPS_1.MaxLength = 8
		_LPMIPS_1.Multiline = True
		_LPMIPS_1.TabIndex = 15
		_LPMIPS_1.Text = "300.0"
		_LPMIPS_1.AcceptsReturn = True
		_LPMIPS_1.BackColor = System.Drawing.SystemColors.Window
		_LPMIPS_1.CausesValidation = True
		_LPMIPS_1.Enabled = True
		_LPMIPS_1.HideSelection = True
		_LPMIPS_1.ReadOnly = False
		_LPMIPS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		_LPMIPS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LPMIPS_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LPMIPS_1.TabStop = True
		_LPMIPS_1.Visible = True
		_LPMIPS_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LPMIPS_1.Name = "_LPMIPS_1"
		_lpwt_0.AutoSize = False
		_lpwt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_lpwt_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lpwt_0.ForeColor = System.Drawing.Color.Blue
		_lpwt_0.Size = New System.Drawing.Size(57, 25)
		_lpwt_0.Location = New System.Drawing.Point(384, 136)
		_lpwt_0.MaxLength = 7
		_lpwt_0.Multiline = True
		_lpwt_0.TabIndex = 10
		_lpwt_0.Text = " 1000"
		_lpwt_0.AcceptsReturn = True
		_lpwt_0.BackColor = System.Drawing.SystemColors.Window
		_lpwt_0.CausesValidation = True
		_lpwt_0.Enabled = True
		_lpwt_0.HideSelection = True
		_lpwt_0.ReadOnly = False
		_lpwt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		_lpwt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpwt_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		_lpwt_0.TabStop = True
		_lpwt_0.Visible = True
		_lpwt_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_lpwt_0.Name = "_lpwt_0"
		_LCPUNUM_0.AutoSize = False
		_LCPUNUM_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LCPUNUM_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LCPUNUM_0.ForeColor = System.Drawing.Color.Blue
		_LCPUNUM_0.Size = New System.Drawing.Size(49, 25)
		_LCPUNUM_0.Location = New System.Drawing.Point(304, 136)
		_LCPUNUM_0.MaxLength = 5
		_LCPUNUM_0.Multiline = True
		_LCPUNUM_0.TabIndex = 9
		_LCPUNUM_0.Text = " 6"
		_LCPUNUM_0.AcceptsReturn = True
		_LCPUNUM_0.BackColor = System.Drawing.SystemColors.Window
		_LCPUNUM_0.CausesValidation = True
		_LCPUNUM_0.Enabled = True
		_LCPUNUM_0.HideSelection = True
		_LCPUNUM_0.ReadOnly = False
		_LCPUNUM_0.Cursor = System.Windows.Forms.Cursors.IBeam
		_LCPUNUM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LCPUNUM_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		_LCPUNUM_0.TabStop = True
		_LCPUNUM_0.Visible = True
		_LCPUNUM_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_LCPUNUM_0.Name = "_LCPUNUM_0"
		Me.LCPUNUM.SetIndex(_LCPUNUM_14, CType(14, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_13, CType(13, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_12, CType(12, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_11, CType(11, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_10, CType(10, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_9, CType(9, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_8, CType(8, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_7, CType(7, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_6, CType(6, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_5, CType(5, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_4, CType(4, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_3, CType(3, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_2, CType(2, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_1, CType(1, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_0, CType(0, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_14, CType(14, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_13, CType(13, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_12, CType(12, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_11, CType(11, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_10, CType(10, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_9, CType(9, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_8, CType(8, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_7, CType(7, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_6, CType(6, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_0, CType(0, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_5, CType(5, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_4, CType(4, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_3, CType(3, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_2, CType(2, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_1, CType(1, Short))
		Me.LPNUM.SetIndex(_LPNUM_14, CType(14, Short))
		Me.LPNUM.SetIndex(_LPNUM_13, CType(13, Short))
		Me.LPNUM.SetIndex(_LPNUM_12, CType(12, Short))
		Me.LPNUM.SetIndex(_LPNUM_11, CType(11, Short))
		Me.LPNUM.SetIndex(_LPNUM_10, CType(10, Short))
		Me.LPNUM.SetIndex(_LPNUM_9, CType(9, Short))
		Me.LPNUM.SetIndex(_LPNUM_8, CType(8, Short))
		Me.LPNUM.SetIndex(_LPNUM_7, CType(7, Short))
		Me.LPNUM.SetIndex(_LPNUM_6, CType(6, Short))
		Me.LPNUM.SetIndex(_LPNUM_5, CType(5, Short))
		Me.LPNUM.SetIndex(_LPNUM_4, CType(4, Short))
		Me.LPNUM.SetIndex(_LPNUM_3, CType(3, Short))
		Me.LPNUM.SetIndex(_LPNUM_2, CType(2, Short))
		Me.LPNUM.SetIndex(_LPNUM_1, CType(1, Short))
		Me.LPNUM.SetIndex(_LPNUM_0, CType(0, Short))
		Me.Option1.SetIndex(_Option1_14, CType(14, Short))
		Me.Option1.SetIndex(_Option1_13, CType(13, Short))
		Me.Option1.SetIndex(_Option1_12, CType(12, Short))
		Me.Option1.SetIndex(_Option1_11, CType(11, Short))
		Me.Option1.SetIndex(_Option1_10, CType(10, Short))
		Me.Option1.SetIndex(_Option1_9, CType(9, Short))
		Me.Option1.SetIndex(_Option1_8, CType(8, Short))
		Me.Option1.SetIndex(_Option1_7, CType(7, Short))
		Me.Option1.SetIndex(_Option1_6, CType(6, Short))
		Me.Option1.SetIndex(_Option1_5, CType(5, Short))
		Me.Option1.SetIndex(_Option1_4, CType(4, Short))
		Me.Option1.SetIndex(_Option1_3, CType(3, Short))
		Me.Option1.SetIndex(_Option1_2, CType(2, Short))
		Me.Option1.SetIndex(_Option1_1, CType(1, Short))
		Me.Option1.SetIndex(_Option1_0, CType(0, Short))
		Me.Option2.SetIndex(_Option2_14, CType(14, Short))
		Me.Option2.SetIndex(_Option2_13, CType(13, Short))
		Me.Option2.SetIndex(_Option2_12, CType(12, Short))
		Me.Option2.SetIndex(_Option2_11, CType(11, Short))
		Me.Option2.SetIndex(_Option2_10, CType(10, Short))
		Me.Option2.SetIndex(_Option2_9, CType(9, Short))
		Me.Option2.SetIndex(_Option2_8, CType(8, Short))
		Me.Option2.SetIndex(_Option2_7, CType(7, Short))
		Me.Option2.SetIndex(_Option2_6, CType(6, Short))
		Me.Option2.SetIndex(_Option2_5, CType(5, Short))
		Me.Option2.SetIndex(_Option2_4, CType(4, Short))
		Me.Option2.SetIndex(_Option2_3, CType(3, Short))
		Me.Option2.SetIndex(_Option2_2, CType(2, Short))
		Me.Option2.SetIndex(_Option2_1, CType(1, Short))
		Me.Option2.SetIndex(_Option2_0, CType(0, Short))
		Me.Picture1.SetIndex(_Picture1_14, CType(14, Short))
		Me.Picture1.SetIndex(_Picture1_13, CType(13, Short))
		Me.Picture1.SetIndex(_Picture1_12, CType(12, Short))
		Me.Picture1.SetIndex(_Picture1_11, CType(11, Short))
		Me.Picture1.SetIndex(_Picture1_10, CType(10, Short))
		Me.Picture1.SetIndex(_Picture1_9, CType(9, Short))
		Me.Picture1.SetIndex(_Picture1_8, CType(8, Short))
		Me.Picture1.SetIndex(_Picture1_7, CType(7, Short))
		Me.Picture1.SetIndex(_Picture1_6, CType(6, Short))
		Me.Picture1.SetIndex(_Picture1_5, CType(5, Short))
		Me.Picture1.SetIndex(_Picture1_4, CType(4, Short))
		Me.Picture1.SetIndex(_Picture1_3, CType(3, Short))
		Me.Picture1.SetIndex(_Picture1_2, CType(2, Short))
		Me.Picture1.SetIndex(_Picture1_1, CType(1, Short))
		Me.Picture1.SetIndex(_Picture1_0, CType(0, Short))
		Me.label1.SetIndex(_label1_6, CType(6, Short))
		Me.label1.SetIndex(_label1_1, CType(1, Short))
		Me.label1.SetIndex(_label1_5, CType(5, Short))
		Me.label1.SetIndex(_label1_4, CType(4, Short))
		Me.label1.SetIndex(_label1_3, CType(3, Short))
		Me.label1.SetIndex(_label1_2, CType(2, Short))
		Me.label1.SetIndex(_label1_0, CType(0, Short))
		Me.lpdel.SetIndex(_lpdel_14, CType(14, Short))
		Me.lpdel.SetIndex(_lpdel_13, CType(13, Short))
		Me.lpdel.SetIndex(_lpdel_12, CType(12, Short))
		Me.lpdel.SetIndex(_lpdel_11, CType(11, Short))
		Me.lpdel.SetIndex(_lpdel_10, CType(10, Short))
		Me.lpdel.SetIndex(_lpdel_9, CType(9, Short))
		Me.lpdel.SetIndex(_lpdel_8, CType(8, Short))
		Me.lpdel.SetIndex(_lpdel_7, CType(7, Short))
		Me.lpdel.SetIndex(_lpdel_6, CType(6, Short))
		Me.lpdel.SetIndex(_lpdel_0, CType(0, Short))
		Me.lpdel.SetIndex(_lpdel_1, CType(1, Short))
		Me.lpdel.SetIndex(_lpdel_2, CType(2, Short))
		Me.lpdel.SetIndex(_lpdel_3, CType(3, Short))
		Me.lpdel.SetIndex(_lpdel_4, CType(4, Short))
		Me.lpdel.SetIndex(_lpdel_5, CType(5, Short))
		Me.lpnm.SetIndex(_lpnm_14, CType(14, Short))
		Me.lpnm.SetIndex(_lpnm_13, CType(13, Short))
		Me.lpnm.SetIndex(_lpnm_12, CType(12, Short))
		Me.lpnm.SetIndex(_lpnm_11, CType(11, Short))
		Me.lpnm.SetIndex(_lpnm_10, CType(10, Short))
		Me.lpnm.SetIndex(_lpnm_9, CType(9, Short))
		Me.lpnm.SetIndex(_lpnm_8, CType(8, Short))
		Me.lpnm.SetIndex(_lpnm_7, CType(7, Short))
		Me.lpnm.SetIndex(_lpnm_6, CType(6, Short))
		Me.lpnm.SetIndex(_lpnm_5, CType(5, Short))
		Me.lpnm.SetIndex(_lpnm_4, CType(4, Short))
		Me.lpnm.SetIndex(_lpnm_3, CType(3, Short))
		Me.lpnm.SetIndex(_lpnm_2, CType(2, Short))
		Me.lpnm.SetIndex(_lpnm_1, CType(1, Short))
		Me.lpnm.SetIndex(_lpnm_0, CType(0, Short))
		Me.lprep.SetIndex(_lprep_14, CType(14, Short))
		Me.lprep.SetIndex(_lprep_13, CType(13, Short))
		Me.lprep.SetIndex(_lprep_12, CType(12, Short))
		Me.lprep.SetIndex(_lprep_11, CType(11, Short))
		Me.lprep.SetIndex(_lprep_10, CType(10, Short))
		Me.lprep.SetIndex(_lprep_9, CType(9, Short))
		Me.lprep.SetIndex(_lprep_8, CType(8, Short))
		Me.lprep.SetIndex(_lprep_7, CType(7, Short))
		Me.lprep.SetIndex(_lprep_6, CType(6, Short))
		Me.lprep.SetIndex(_lprep_0, CType(0, Short))
		Me.lprep.SetIndex(_lprep_1, CType(1, Short))
		Me.lprep.SetIndex(_lprep_2, CType(2, Short))
		Me.lprep.SetIndex(_lprep_3, CType(3, Short))
		Me.lprep.SetIndex(_lprep_4, CType(4, Short))
		Me.lprep.SetIndex(_lprep_5, CType(5, Short))
		Me.lpsel.SetIndex(_lpsel_14, CType(14, Short))
		Me.lpsel.SetIndex(_lpsel_0, CType(0, Short))
		Me.lpsel.SetIndex(_lpsel_1, CType(1, Short))
		Me.lpsel.SetIndex(_lpsel_2, CType(2, Short))
		Me.lpsel.SetIndex(_lpsel_3, CType(3, Short))
		Me.lpsel.SetIndex(_lpsel_4, CType(4, Short))
		Me.lpsel.SetIndex(_lpsel_5, CType(5, Short))
		Me.lpsel.SetIndex(_lpsel_6, CType(6, Short))
		Me.lpsel.SetIndex(_lpsel_7, CType(7, Short))
		Me.lpsel.SetIndex(_lpsel_8, CType(8, Short))
		Me.lpsel.SetIndex(_lpsel_9, CType(9, Short))
		Me.lpsel.SetIndex(_lpsel_10, CType(10, Short))
		Me.lpsel.SetIndex(_lpsel_11, CType(11, Short))
		Me.lpsel.SetIndex(_lpsel_12, CType(12, Short))
		Me.lpsel.SetIndex(_lpsel_13, CType(13, Short))
		Me.lpwt.SetIndex(_lpwt_14, CType(14, Short))
		Me.lpwt.SetIndex(_lpwt_13, CType(13, Short))
		Me.lpwt.SetIndex(_lpwt_12, CType(12, Short))
		Me.lpwt.SetIndex(_lpwt_11, CType(11, Short))
		Me.lpwt.SetIndex(_lpwt_10, CType(10, Short))
		Me.lpwt.SetIndex(_lpwt_9, CType(9, Short))
		Me.lpwt.SetIndex(_lpwt_8, CType(8, Short))
		Me.lpwt.SetIndex(_lpwt_7, CType(7, Short))
		Me.lpwt.SetIndex(_lpwt_6, CType(6, Short))
		Me.lpwt.SetIndex(_lpwt_5, CType(5, Short))
		Me.lpwt.SetIndex(_lpwt_4, CType(4, Short))
		Me.lpwt.SetIndex(_lpwt_3, CType(3, Short))
		Me.lpwt.SetIndex(_lpwt_2, CType(2, Short))
		Me.lpwt.SetIndex(_lpwt_1, CType(1, Short))
		Me.lpwt.SetIndex(_lpwt_0, CType(0, Short))
		Me.mult.SetIndex(_mult_14, CType(14, Short))
		Me.mult.SetIndex(_mult_13, CType(13, Short))
		Me.mult.SetIndex(_mult_12, CType(12, Short))
		Me.mult.SetIndex(_mult_11, CType(11, Short))
		Me.mult.SetIndex(_mult_10, CType(10, Short))
		Me.mult.SetIndex(_mult_9, CType(9, Short))
		Me.mult.SetIndex(_mult_8, CType(8, Short))
		Me.mult.SetIndex(_mult_7, CType(7, Short))
		Me.mult.SetIndex(_mult_6, CType(6, Short))
		Me.mult.SetIndex(_mult_5, CType(5, Short))
		Me.mult.SetIndex(_mult_4, CType(4, Short))
		Me.mult.SetIndex(_mult_3, CType(3, Short))
		Me.mult.SetIndex(_mult_2, CType(2, Short))
		Me.mult.SetIndex(_mult_1, CType(1, Short))
		Me.mult.SetIndex(_mult_0, CType(0, Short))
		CType(Me.mult, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpsel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lprep, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpdel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPMIPS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LCPUNUM, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Controls.Add(back)
		Me.Controls.Add(_lpnm_14)
		Me.Controls.Add(_lpnm_13)
		Me.Controls.Add(_lpnm_12)
		Me.Controls.Add(_lpnm_11)
		Me.Controls.Add(_lpnm_10)
		Me.Controls.Add(_lpnm_9)
		Me.Controls.Add(_lpnm_8)
		Me.Controls.Add(_lpnm_7)
		Me.Controls.Add(_lpnm_6)
		Me.Controls.Add(_lpnm_5)
		Me.Controls.Add(_lpnm_4)
		Me.Controls.Add(_lpnm_3)
		Me.Controls.Add(_lpnm_2)
		Me.Controls.Add(_lpnm_1)
		Me.Controls.Add(_lpnm_0)
		Me.Controls.Add(Next_Renamed)
		Me.Controls.Add(_lpsel_14)
		Me.Controls.Add(_lpsel_0)
		Me.Controls.Add(_lpsel_1)
		Me.Controls.Add(_lpsel_2)
		Me.Controls.Add(_lpsel_3)
		Me.Controls.Add(_lpsel_4)
		Me.Controls.Add(_lpsel_5)
		Me.Controls.Add(_lpsel_6)
		Me.Controls.Add(_lpsel_7)
		Me.Controls.Add(_lpsel_8)
		Me.Controls.Add(_lpsel_9)
		Me.Controls.Add(_lpsel_10)
		Me.Controls.Add(_lpsel_11)
		Me.Controls.Add(_lpsel_12)
		Me.Controls.Add(_lpsel_13)
		Me.Controls.Add(_label1_6)
		Me.Controls.Add(_label1_1)
		Me.Controls.Add(_lpdel_14)
		Me.Controls.Add(_lprep_14)
		Me.Controls.Add(_lpdel_13)
		Me.Controls.Add(_lprep_13)
		Me.Controls.Add(_lpdel_12)
		Me.Controls.Add(_lprep_12)
		Me.Controls.Add(_lpdel_11)
		Me.Controls.Add(_lprep_11)
		Me.Controls.Add(_lpdel_10)
		Me.Controls.Add(_lpdel_9)
		Me.Controls.Add(_lpdel_8)
		Me.Controls.Add(_lpdel_7)
		Me.Controls.Add(_lpdel_6)
		Me.Controls.Add(_lprep_10)
		Me.Controls.Add(_lprep_9)
		Me.Controls.Add(_lprep_8)
		Me.Controls.Add(_lprep_7)
		Me.Controls.Add(_lprep_6)
		Me.Controls.Add(_lpdel_0)
		Me.Controls.Add(_lprep_0)
		Me.Controls.Add(_lpdel_1)
		Me.Controls.Add(_lprep_1)
		Me.Controls.Add(_lpdel_2)
		Me.Controls.Add(_lprep_2)
		Me.Controls.Add(_lpdel_3)
		Me.Controls.Add(_lprep_3)
		Me.Controls.Add(_lpdel_4)
		Me.Controls.Add(_lprep_4)
		Me.Controls.Add(_lpdel_5)
		Me.Controls.Add(_lprep_5)
		Me.Controls.Add(_Picture1_14)
		Me.Controls.Add(_Picture1_13)
		Me.Controls.Add(_Picture1_12)
		Me.Controls.Add(_Picture1_11)
		Me.Controls.Add(_Picture1_10)
		Me.Controls.Add(_Picture1_9)
		Me.Controls.Add(_Picture1_8)
		Me.Controls.Add(_Picture1_7)
		Me.Controls.Add(_Picture1_6)
		Me.Controls.Add(_Picture1_5)
		Me.Controls.Add(_Picture1_4)
		Me.Controls.Add(_Picture1_3)
		Me.Controls.Add(_Picture1_2)
		Me.Controls.Add(_Picture1_1)
		Me.Controls.Add(_Picture1_0)
		Me.Controls.Add(_LPNUM_14)
		Me.Controls.Add(_LPNUM_13)
		Me.Controls.Add(_LPNUM_12)
		Me.Controls.Add(_LPNUM_11)
		Me.Controls.Add(_LPNUM_10)
		Me.Controls.Add(_LPNUM_9)
		Me.Controls.Add(_LPNUM_8)
		Me.Controls.Add(_LPNUM_7)
		Me.Controls.Add(_LPNUM_6)
		Me.Controls.Add(_LPNUM_5)
		Me.Controls.Add(_LPNUM_4)
		Me.Controls.Add(_LPNUM_3)
		Me.Controls.Add(_LPNUM_2)
		Me.Controls.Add(_LPNUM_1)
		Me.Controls.Add(_LPNUM_0)
		Me.Controls.Add(_label1_5)
		Me.Controls.Add(_label1_4)
		Me.Controls.Add(_label1_3)
		Me.Controls.Add(_label1_2)
		Me.Controls.Add(_label1_0)
		Me.Controls.Add(_LCPUNUM_14)
		Me.Controls.Add(_lpwt_14)
		Me.Controls.Add(_LPMIPS_14)
		Me.Controls.Add(_mult_14)
		Me.Controls.Add(_LCPUNUM_13)
		Me.Controls.Add(_lpwt_13)
		Me.Controls.Add(_LPMIPS_13)
		Me.Controls.Add(_mult_13)
		Me.Controls.Add(_LCPUNUM_12)
		Me.Controls.Add(_lpwt_12)
		Me.Controls.Add(_LPMIPS_12)
		Me.Controls.Add(_mult_12)
		Me.Controls.Add(_LCPUNUM_11)
		Me.Controls.Add(_lpwt_11)
		Me.Controls.Add(_LPMIPS_11)
		Me.Controls.Add(_mult_11)
		Me.Controls.Add(_LCPUNUM_10)
		Me.Controls.Add(_lpwt_10)
		Me.Controls.Add(_LPMIPS_10)
		Me.Controls.Add(_mult_10)
		Me.Controls.Add(_LCPUNUM_9)
		Me.Controls.Add(_lpwt_9)
		Me.Controls.Add(_LPMIPS_9)
		Me.Controls.Add(_mult_9)
		Me.Controls.Add(_LCPUNUM_8)
		Me.Controls.Add(_lpwt_8)
		Me.Controls.Add(_LPMIPS_8)
		Me.Controls.Add(_mult_8)
		Me.Controls.Add(_LCPUNUM_7)
		Me.Controls.Add(_lpwt_7)
		Me.Controls.Add(_LPMIPS_7)
		Me.Controls.Add(_mult_7)
		Me.Controls.Add(_LCPUNUM_6)
		Me.Controls.Add(_lpwt_6)
		Me.Controls.Add(_LPMIPS_6)
		Me.Controls.Add(_mult_6)
		Me.Controls.Add(_mult_5)
		Me.Controls.Add(_mult_4)
		Me.Controls.Add(_mult_3)
		Me.Controls.Add(_mult_2)
		Me.Controls.Add(_mult_1)
		Me.Controls.Add(_mult_0)
		Me.Controls.Add(_LPMIPS_0)
		Me.Controls.Add(_LPMIPS_5)
		Me.Controls.Add(_LPMIPS_4)
		Me.Controls.Add(_LPMIPS_3)
		Me.Controls.Add(_LPMIPS_2)
		Me.Controls.Add(_lpwt_5)
		Me.Controls.Add(_lpwt_4)
		Me.Controls.Add(_lpwt_3)
		Me.Controls.Add(_lpwt_2)
		Me.Controls.Add(_lpwt_1)
		Me.Controls.Add(_LCPUNUM_5)
		Me.Controls.Add(_LCPUNUM_4)
		Me.Controls.Add(_LCPUNUM_3)
		Me.Controls.Add(_LCPUNUM_2)
		Me.Controls.Add(_LCPUNUM_1)
		Me.Controls.Add(lpohper)
		Me.Controls.Add(_LPMIPS_1)
		Me.Controls.Add(_lpwt_0)
		Me.Controls.Add(_LCPUNUM_0)
		_Picture1_14.Controls.Add(_Option1_14)
		_Picture1_14.Controls.Add(_Option2_14)
		_Picture1_13.Controls.Add(_Option1_13)
		_Picture1_13.Controls.Add(_Option2_13)
		_Picture1_12.Controls.Add(_Option1_12)
		_Picture1_12.Controls.Add(_Option2_12)
		_Picture1_11.Controls.Add(_Option1_11)
		_Picture1_11.Controls.Add(_Option2_11)
		_Picture1_10.Controls.Add(_Option1_10)
		_Picture1_10.Controls.Add(_Option2_10)
		_Picture1_9.Controls.Add(_Option1_9)
		_Picture1_9.Controls.Add(_Option2_9)
		_Picture1_8.Controls.Add(_Option1_8)
		_Picture1_8.Controls.Add(_Option2_8)
		_Picture1_7.Controls.Add(_Option1_7)
		_Picture1_7.Controls.Add(_Option2_7)
		_Picture1_6.Controls.Add(_Option1_6)
		_Picture1_6.Controls.Add(_Option2_6)
		_Picture1_5.Controls.Add(_Option1_5)
		_Picture1_5.Controls.Add(_Option2_5)
		_Picture1_4.Controls.Add(_Option1_4)
		_Picture1_4.Controls.Add(_Option2_4)
		_Picture1_3.Controls.Add(_Option1_3)
		_Picture1_3.Controls.Add(_Option2_3)
		_Picture1_2.Controls.Add(_Option1_2)
		_Picture1_2.Controls.Add(_Option2_2)
		_Picture1_1.Controls.Add(_Option1_1)
		_Picture1_1.Controls.Add(_Option2_1)
		_Picture1_0.Controls.Add(_Option2_0)
		_Picture1_0.Controls.Add(_Option1_0)
		_Picture1_14.ResumeLayout(False)
		_Picture1_13.ResumeLayout(False)
		_Picture1_12.ResumeLayout(False)
		_Picture1_11.ResumeLayout(False)
		_Picture1_10.ResumeLayout(False)
		_Picture1_9.ResumeLayout(False)
		_Picture1_8.ResumeLayout(False)
		_Picture1_7.ResumeLayout(False)
		_Picture1_6.ResumeLayout(False)
		_Picture1_5.ResumeLayout(False)
		_Picture1_4.ResumeLayout(False)
		_Picture1_3.ResumeLayout(False)
		_Picture1_2.ResumeLayout(False)
		_Picture1_1.ResumeLayout(False)
		_Picture1_0.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
