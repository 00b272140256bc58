Partial Class milpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Option2_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_9.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_9.Text = "N"
		Me._Option2_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_9.Size = New System.Drawing.Size(33, 13)
		Me._Option2_9.Location = New System.Drawing.Point(48, 8)
		Me._Option2_9.TabIndex = 35
		Me._Option2_9.Checked = True
		Me._Option2_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_9.CausesValidation = True
		Me._Option2_9.Enabled = True
		Me._Option2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_9.TabStop = True
		Me._Option2_9.Visible = True
		Me._Option2_9.Name = "_Option2_9"
		Me._Option1_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_9.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_9.Text = "Y"
		Me._Option1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_9.Size = New System.Drawing.Size(25, 13)
		Me._Option1_9.Location = New System.Drawing.Point(16, 8)
		Me._Option1_9.TabIndex = 34
		Me._Option1_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_9.CausesValidation = True
		Me._Option1_9.Enabled = True
		Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_9.TabStop = True
		Me._Option1_9.Checked = False
		Me._Option1_9.Visible = True
		Me._Option1_9.Name = "_Option1_9"
		Me._Picture1_10.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Picture1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_10.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_10.Location = New System.Drawing.Point(576, 392)
		Me._Picture1_10.TabIndex = 30
		Me._Picture1_10.TabStop = False
		Me._Picture1_10.Dock = System.Windows.Forms.DockStyle.None
		Me._Picture1_10.CausesValidation = True
		Me._Picture1_10.Enabled = True
		Me._Picture1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_10.Visible = True
		Me._Picture1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_10.Name = "_Picture1_10"
		Me._Option2_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_10.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_10.Text = "N"
		Me._Option2_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_10.Size = New System.Drawing.Size(33, 13)
		Me._Option2_10.Location = New System.Drawing.Point(48, 8)
		Me._Option2_10.TabIndex = 32
		Me._Option2_10.Checked = True
		Me._Option2_10.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_10.CausesValidation = True
		Me._Option2_10.Enabled = True
		Me._Option2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_10.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_10.TabStop = True
		Me._Option2_10.Visible = True
		Me._Option2_10.Name = "_Option2_10"
		Me._Option1_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_10.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_10.Text = "Y"
		Me._Option1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_10.Size = New System.Drawing.Size(25, 13)
		Me._Option1_10.Location = New System.Drawing.Point(16, 8)
		Me._Option1_10.TabIndex = 31
		Me._Option1_10.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_10.CausesValidation = True
		Me._Option1_10.Enabled = True
		Me._Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_10.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_10.TabStop = True
		Me._Option1_10.Checked = False
		Me._Option1_10.Visible = True
		Me._Option1_10.Name = "_Option1_10"
		Me._Picture1_11.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Picture1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_11.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_11.Location = New System.Drawing.Point(576, 416)
		Me._Picture1_11.TabIndex = 27
		Me._Picture1_11.TabStop = False
		Me._Picture1_11.Dock = System.Windows.Forms.DockStyle.None
		Me._Picture1_11.CausesValidation = True
		Me._Picture1_11.Enabled = True
		Me._Picture1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_11.Visible = True
		Me._Picture1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_11.Name = "_Picture1_11"
		Me._Option2_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_11.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_11.Text = "N"
		Me._Option2_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_11.Size = New System.Drawing.Size(33, 13)
		Me._Option2_11.Location = New System.Drawing.Point(48, 8)
		Me._Option2_11.TabIndex = 29
		Me._Option2_11.Checked = True
		Me._Option2_11.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_11.CausesValidation = True
		Me._Option2_11.Enabled = True
		Me._Option2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_11.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_11.TabStop = True
		Me._Option2_11.Visible = True
		Me._Option2_11.Name = "_Option2_11"
		Me._Option1_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_11.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_11.Text = "Y"
		Me._Option1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_11.Size = New System.Drawing.Size(25, 13)
		Me._Option1_11.Location = New System.Drawing.Point(16, 8)
		Me._Option1_11.TabIndex = 28
		Me._Option1_11.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_11.CausesValidation = True
		Me._Option1_11.Enabled = True
		Me._Option1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_11.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_11.TabStop = True
		Me._Option1_11.Checked = False
		Me._Option1_11.Visible = True
		Me._Option1_11.Name = "_Option1_11"
		Me._Picture1_12.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Picture1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_12.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_12.Location = New System.Drawing.Point(576, 440)
		Me._Picture1_12.TabIndex = 24
		Me._Picture1_12.TabStop = False
		Me._Picture1_12.Dock = System.Windows.Forms.DockStyle.None
		Me._Picture1_12.CausesValidation = True
		Me._Picture1_12.Enabled = True
		Me._Picture1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_12.Visible = True
		Me._Picture1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_12.Name = "_Picture1_12"
		Me._Option2_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_12.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_12.Text = "N"
		Me._Option2_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_12.Size = New System.Drawing.Size(33, 13)
		Me._Option2_12.Location = New System.Drawing.Point(48, 8)
		Me._Option2_12.TabIndex = 26
		Me._Option2_12.Checked = True
		Me._Option2_12.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_12.CausesValidation = True
		Me._Option2_12.Enabled = True
		Me._Option2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_12.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_12.TabStop = True
		Me._Option2_12.Visible = True
		Me._Option2_12.Name = "_Option2_12"
		Me._Option1_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_12.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_12.Text = "Y"
		Me._Option1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_12.Size = New System.Drawing.Size(25, 13)
		Me._Option1_12.Location = New System.Drawing.Point(16, 8)
		Me._Option1_12.TabIndex = 25
		Me._Option1_12.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_12.CausesValidation = True
		Me._Option1_12.Enabled = True
		Me._Option1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_12.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_12.TabStop = True
		Me._Option1_12.Checked = False
		Me._Option1_12.Visible = True
		Me._Option1_12.Name = "_Option1_12"
		Me._Picture1_13.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Picture1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_13.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_13.Location = New System.Drawing.Point(576, 464)
		Me._Picture1_13.TabIndex = 21
		Me._Picture1_13.TabStop = False
		Me._Picture1_13.Dock = System.Windows.Forms.DockStyle.None
		Me._Picture1_13.CausesValidation = True
		Me._Picture1_13.Enabled = True
		Me._Picture1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_13.Visible = True
		Me._Picture1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_13.Name = "_Picture1_13"
		Me._Option2_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_13.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_13.Text = "N"
		Me._Option2_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_13.Size = New System.Drawing.Size(33, 13)
		Me._Option2_13.Location = New System.Drawing.Point(48, 8)
		Me._Option2_13.TabIndex = 23
		Me._Option2_13.Checked = True
		Me._Option2_13.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_13.CausesValidation = True
		Me._Option2_13.Enabled = True
		Me._Option2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_13.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_13.TabStop = True
		Me._Option2_13.Visible = True
		Me._Option2_13.Name = "_Option2_13"
		Me._Option1_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_13.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_13.Text = "Y"
		Me._Option1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_13.Size = New System.Drawing.Size(25, 13)
		Me._Option1_13.Location = New System.Drawing.Point(16, 8)
		Me._Option1_13.TabIndex = 22
		Me._Option1_13.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_13.CausesValidation = True
		Me._Option1_13.Enabled = True
		Me._Option1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_13.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_13.TabStop = True
		Me._Option1_13.Checked = False
		Me._Option1_13.Visible = True
		Me._Option1_13.Name = "_Option1_13"
		Me._Picture1_14.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Picture1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_14.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_14.Location = New System.Drawing.Point(576, 488)
		Me._Picture1_14.TabIndex = 18
		Me._Picture1_14.TabStop = False
		Me._Picture1_14.Dock = System.Windows.Forms.DockStyle.None
		Me._Picture1_14.CausesValidation = True
		Me._Picture1_14.Enabled = True
		Me._Picture1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_14.Visible = True
		Me._Picture1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_14.Name = "_Picture1_14"
		Me._Option2_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_14.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option2_14.Text = "N"
		Me._Option2_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_14.Size = New System.Drawing.Size(33, 13)
		Me._Option2_14.Location = New System.Drawing.Point(48, 8)
		Me._Option2_14.TabIndex = 20
		Me._Option2_14.Checked = True
		Me._Option2_14.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option2_14.CausesValidation = True
		Me._Option2_14.Enabled = True
		Me._Option2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_14.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option2_14.TabStop = True
		Me._Option2_14.Visible = True
		Me._Option2_14.Name = "_Option2_14"
		Me._Option1_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_14.BackColor = System.Drawing.Color.FromARGB((224), (224), (224))
		Me._Option1_14.Text = "Y"
		Me._Option1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_14.Size = New System.Drawing.Size(25, 13)
		Me._Option1_14.Location = New System.Drawing.Point(16, 8)
		Me._Option1_14.TabIndex = 19
		Me._Option1_14.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Option1_14.CausesValidation = True
		Me._Option1_14.Enabled = True
		Me._Option1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Option1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_14.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Option1_14.TabStop = True
		Me._Option1_14.Checked = False
		Me._Option1_14.Visible = True
		Me._Option1_14.Name = "_Option1_14"
		Me.help.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.help.Text = "Help"
		Me.help.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help.Size = New System.Drawing.Size(73, 33)
		Me.help.Location = New System.Drawing.Point(504, 520)
		Me.help.TabIndex = 17
		Me.help.BackColor = System.Drawing.SystemColors.Control
		Me.help.CausesValidation = True
		Me.help.Enabled = True
		Me.help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.help.Cursor = System.Windows.Forms.Cursors.Default
		Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.help.TabStop = True
		Me.help.Name = "help"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "OK"
		Me.Command1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.Size = New System.Drawing.Size(65, 33)
		Me.Command1.Location = New System.Drawing.Point(272, 520)
		Me.Command1.TabIndex = 15
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.Controls.Add(Next_Renamed)
		Me.Controls.Add(back)
		Me.Controls.Add(procnum)
		Me.Controls.Add(_label1_9)
		Me.Controls.Add(_lpnm_0)
		Me.Controls.Add(_lpnm_1)
		Me.Controls.Add(_lpnm_2)
		Me.Controls.Add(_lpnm_3)
		Me.Controls.Add(_lpnm_4)
		Me.Controls.Add(_lpnm_5)
		Me.Controls.Add(_lpnm_6)
		Me.Controls.Add(_lpnm_7)
		Me.Controls.Add(_lpnm_8)
		Me.Controls.Add(_lpnm_9)
		Me.Controls.Add(_lpnm_10)
		Me.Controls.Add(_lpnm_11)
		Me.Controls.Add(_lpnm_12)
		Me.Controls.Add(_lpnm_13)
		Me.Controls.Add(_lpnm_14)
		Me.Controls.Add(Cancel)
		Me.Controls.Add(_label1_8)
		Me.Controls.Add(_label1_7)
		Me.Controls.Add(_label1_6)
		Me.Controls.Add(lcpunm)
		Me.Controls.Add(lcpspeed)
		Me.Controls.Add(lcpnums)
		Me.Controls.Add(_LCPUNUM_0)
		Me.Controls.Add(_lpwt_0)
		Me.Controls.Add(_LPMIPS_1)
		Me.Controls.Add(lpohper)
		Me.Controls.Add(_LCPUNUM_1)
		Me.Controls.Add(_LCPUNUM_2)
		Me.Controls.Add(_LCPUNUM_3)
		Me.Controls.Add(_LCPUNUM_4)
		Me.Controls.Add(_LCPUNUM_5)
		Me.Controls.Add(_lpwt_1)
		Me.Controls.Add(_lpwt_2)
		Me.Controls.Add(_lpwt_3)
		Me.Controls.Add(_lpwt_4)
		Me.Controls.Add(_lpwt_5)
		Me.Controls.Add(_LPMIPS_2)
		Me.Controls.Add(_LPMIPS_3)
		Me.Controls.Add(_LPMIPS_4)
		Me.Controls.Add(_LPMIPS_5)
		Me.Controls.Add(_LPMIPS_0)
		Me.Controls.Add(_LPMIPS_6)
		Me.Controls.Add(_lpwt_6)
		Me.Controls.Add(_LCPUNUM_6)
		Me.Controls.Add(_LPMIPS_7)
		Me.Controls.Add(_lpwt_7)
		Me.Controls.Add(_LCPUNUM_7)
		Me.Controls.Add(_LPMIPS_8)
		Me.Controls.Add(_lpwt_8)
		Me.Controls.Add(_LCPUNUM_8)
		Me.Controls.Add(_LPMIPS_9)
		Me.Controls.Add(_lpwt_9)
		Me.Controls.Add(_LCPUNUM_9)
		Me.Controls.Add(_LPMIPS_10)
		Me.Controls.Add(_lpwt_10)
		Me.Controls.Add(_LCPUNUM_10)
		Me.Controls.Add(_LPMIPS_11)
		Me.Controls.Add(_lpwt_11)
		Me.Controls.Add(_LCPUNUM_11)
		Me.Controls.Add(_LPMIPS_12)
		Me.Controls.Add(_lpwt_12)
		Me.Controls.Add(_LCPUNUM_12)
		Me.Controls.Add(_LPMIPS_13)
		Me.Controls.Add(_lpwt_13)
		Me.Controls.Add(_LCPUNUM_13)
		Me.Controls.Add(_LPMIPS_14)
		Me.Controls.Add(_lpwt_14)
		Me.Controls.Add(_LCPUNUM_14)
		Me.Controls.Add(_label1_0)
		Me.Controls.Add(_label1_1)
		Me.Controls.Add(_label1_2)
		Me.Controls.Add(_label1_3)
		Me.Controls.Add(_label1_4)
		Me.Controls.Add(_label1_5)
		Me.Controls.Add(_LPNUM_0)
		Me.Controls.Add(_LPNUM_1)
		Me.Controls.Add(_LPNUM_2)
		Me.Controls.Add(_LPNUM_3)
		Me.Controls.Add(_LPNUM_4)
		Me.Controls.Add(_LPNUM_5)
		Me.Controls.Add(_LPNUM_6)
		Me.Controls.Add(_LPNUM_7)
		Me.Controls.Add(_LPNUM_8)
		Me.Controls.Add(_LPNUM_9)
		Me.Controls.Add(_LPNUM_10)
		Me.Controls.Add(_LPNUM_11)
		Me.Controls.Add(_LPNUM_12)
		Me.Controls.Add(_LPNUM_13)
		Me.Controls.Add(_LPNUM_14)
		Me.Controls.Add(_Picture1_0)
		Me.Controls.Add(_Picture1_1)
		Me.Controls.Add(_Picture1_2)
		Me.Controls.Add(_Picture1_3)
		Me.Controls.Add(_Picture1_4)
		Me.Controls.Add(_Picture1_5)
		Me.Controls.Add(_Picture1_6)
		Me.Controls.Add(_Picture1_7)
		Me.Controls.Add(_Picture1_8)
		Me.Controls.Add(_Picture1_9)
		Me.Controls.Add(_Picture1_10)
		Me.Controls.Add(_Picture1_11)
		Me.Controls.Add(_Picture1_12)
		Me.Controls.Add(_Picture1_13)
		Me.Controls.Add(_Picture1_14)
		Me.Controls.Add(help)
		Me.Controls.Add(Command1)
		Me._Picture1_0.Controls.Add(_Option1_0)
		Me._Picture1_0.Controls.Add(_Option2_0)
		Me._Picture1_1.Controls.Add(_Option2_1)
		Me._Picture1_1.Controls.Add(_Option1_1)
		Me._Picture1_2.Controls.Add(_Option2_2)
		Me._Picture1_2.Controls.Add(_Option1_2)
		Me._Picture1_3.Controls.Add(_Option2_3)
		Me._Picture1_3.Controls.Add(_Option1_3)
		Me._Picture1_4.Controls.Add(_Option2_4)
		Me._Picture1_4.Controls.Add(_Option1_4)
		Me._Picture1_5.Controls.Add(_Option2_5)
		Me._Picture1_5.Controls.Add(_Option1_5)
		Me._Picture1_6.Controls.Add(_Option2_6)
		Me._Picture1_6.Controls.Add(_Option1_6)
		Me._Picture1_7.Controls.Add(_Option2_7)
		Me._Picture1_7.Controls.Add(_Option1_7)
		Me._Picture1_8.Controls.Add(_Option2_8)
		Me._Picture1_8.Controls.Add(_Option1_8)
		Me._Picture1_9.Controls.Add(_Option2_9)
		Me._Picture1_9.Controls.Add(_Option1_9)
		Me._Picture1_10.Controls.Add(_Option2_10)
		Me._Picture1_10.Controls.Add(_Option1_10)
		Me._Picture1_11.Controls.Add(_Option2_11)
		Me._Picture1_11.Controls.Add(_Option1_11)
		Me._Picture1_12.Controls.Add(_Option2_12)
		Me._Picture1_12.Controls.Add(_Option1_12)
		Me._Picture1_13.Controls.Add(_Option2_13)
		Me._Picture1_13.Controls.Add(_Option1_13)
		Me._Picture1_14.Controls.Add(_Option2_14)
		Me._Picture1_14.Controls.Add(_Option1_14)
		Me.LCPUNUM.SetIndex(_LCPUNUM_0, CType(0, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_1, CType(1, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_2, CType(2, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_3, CType(3, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_4, CType(4, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_5, CType(5, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_6, CType(6, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_7, CType(7, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_8, CType(8, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_9, CType(9, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_10, CType(10, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_11, CType(11, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_12, CType(12, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_13, CType(13, Short))
		Me.LCPUNUM.SetIndex(_LCPUNUM_14, CType(14, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_1, CType(1, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_2, CType(2, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_3, CType(3, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_4, CType(4, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_5, CType(5, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_0, CType(0, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_6, CType(6, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_7, CType(7, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_8, CType(8, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_9, CType(9, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_10, CType(10, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_11, CType(11, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_12, CType(12, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_13, CType(13, Short))
		Me.LPMIPS.SetIndex(_LPMIPS_14, CType(14, Short))
		Me.LPNUM.SetIndex(_LPNUM_0, CType(0, Short))
		Me.LPNUM.SetIndex(_LPNUM_1, CType(1, Short))
		Me.LPNUM.SetIndex(_LPNUM_2, CType(2, Short))
		Me.LPNUM.SetIndex(_LPNUM_3, CType(3, Short))
		Me.LPNUM.SetIndex(_LPNUM_4, CType(4, Short))
		Me.LPNUM.SetIndex(_LPNUM_5, CType(5, Short))
		Me.LPNUM.SetIndex(_LPNUM_6, CType(6, Short))
		Me.LPNUM.SetIndex(_LPNUM_7, CType(7, Short))
		Me.LPNUM.SetIndex(_LPNUM_8, CType(8, Short))
		Me.LPNUM.SetIndex(_LPNUM_9, CType(9, Short))
		Me.LPNUM.SetIndex(_LPNUM_10, CType(10, Short))
		Me.LPNUM.SetIndex(_LPNUM_11, CType(11, Short))
		Me.LPNUM.SetIndex(_LPNUM_12, CType(12, Short))
		Me.LPNUM.SetIndex(_LPNUM_13, CType(13, Short))
		Me.LPNUM.SetIndex(_LPNUM_14, CType(14, Short))
		Me.Option1.SetIndex(_Option1_0, CType(0, Short))
		Me.Option1.SetIndex(_Option1_1, CType(1, Short))
		Me.Option1.SetIndex(_Option1_2, CType(2, Short))
		Me.Option1.SetIndex(_Option1_3, CType(3, Short))
		Me.Option1.SetIndex(_Option1_4, CType(4, Short))
		Me.Option1.SetIndex(_Option1_5, CType(5, Short))
		Me.Option1.SetIndex(_Option1_6, CType(6, Short))
		Me.Option1.SetIndex(_Option1_7, CType(7, Short))
		Me.Option1.SetIndex(_Option1_8, CType(8, Short))
		Me.Option1.SetIndex(_Option1_9, CType(9, Short))
		Me.Option1.SetIndex(_Option1_10, CType(10, Short))
		Me.Option1.SetIndex(_Option1_11, CType(11, Short))
		Me.Option1.SetIndex(_Option1_12, CType(12, Short))
		Me.Option1.SetIndex(_Option1_13, CType(13, Short))
		Me.Option1.SetIndex(_Option1_14, CType(14, Short))
		Me.Option2.SetIndex(_Option2_0, CType(0, Short))
		Me.Option2.SetIndex(_Option2_1, CType(1, Short))
		Me.Option2.SetIndex(_Option2_2, CType(2, Short))
		Me.Option2.SetIndex(_Option2_3, CType(3, Short))
		Me.Option2.SetIndex(_Option2_4, CType(4, Short))
		Me.Option2.SetIndex(_Option2_5, CType(5, Short))
		Me.Option2.SetIndex(_Option2_6, CType(6, Short))
		Me.Option2.SetIndex(_Option2_7, CType(7, Short))
		Me.Option2.SetIndex(_Option2_8, CType(8, Short))
		Me.Option2.SetIndex(_Option2_9, CType(9, Short))
		Me.Option2.SetIndex(_Option2_10, CType(10, Short))
		Me.Option2.SetIndex(_Option2_11, CType(11, Short))
		Me.Option2.SetIndex(_Option2_12, CType(12, Short))
		Me.Option2.SetIndex(_Option2_13, CType(13, Short))
		Me.Option2.SetIndex(_Option2_14, CType(14, Short))
		Me.Picture1.SetIndex(_Picture1_0, CType(0, Short))
		Me.Picture1.SetIndex(_Picture1_1, CType(1, Short))
		Me.Picture1.SetIndex(_Picture1_2, CType(2, Short))
		Me.Picture1.SetIndex(_Picture1_3, CType(3, Short))
		Me.Picture1.SetIndex(_Picture1_4, CType(4, Short))
		Me.Picture1.SetIndex(_Picture1_5, CType(5, Short))
		Me.Picture1.SetIndex(_Picture1_6, CType(6, Short))
		Me.Picture1.SetIndex(_Picture1_7, CType(7, Short))
		Me.Picture1.SetIndex(_Picture1_8, CType(8, Short))
		Me.Picture1.SetIndex(_Picture1_9, CType(9, Short))
		Me.Picture1.SetIndex(_Picture1_10, CType(10, Short))
		Me.Picture1.SetIndex(_Picture1_11, CType(11, Short))
		Me.Picture1.SetIndex(_Picture1_12, CType(12, Short))
		Me.Picture1.SetIndex(_Picture1_13, CType(13, Short))
		Me.Picture1.SetIndex(_Picture1_14, CType(14, Short))
		Me.label1.SetIndex(_label1_9, CType(9, Short))
		Me.label1.SetIndex(_label1_8, CType(8, Short))
		Me.label1.SetIndex(_label1_7, CType(7, Short))
		Me.label1.SetIndex(_label1_6, CType(6, Short))
		Me.label1.SetIndex(_label1_0, CType(0, Short))
		Me.label1.SetIndex(_label1_1, CType(1, Short))
		Me.label1.SetIndex(_label1_2, CType(2, Short))
		Me.label1.SetIndex(_label1_3, CType(3, Short))
		Me.label1.SetIndex(_label1_4, CType(4, Short))
		Me.label1.SetIndex(_label1_5, CType(5, Short))
		Me.lpnm.SetIndex(_lpnm_0, CType(0, Short))
		Me.lpnm.SetIndex(_lpnm_1, CType(1, Short))
		Me.lpnm.SetIndex(_lpnm_2, CType(2, Short))
		Me.lpnm.SetIndex(_lpnm_3, CType(3, Short))
		Me.lpnm.SetIndex(_lpnm_4, CType(4, Short))
		Me.lpnm.SetIndex(_lpnm_5, CType(5, Short))
		Me.lpnm.SetIndex(_lpnm_6, CType(6, Short))
		Me.lpnm.SetIndex(_lpnm_7, CType(7, Short))
		Me.lpnm.SetIndex(_lpnm_8, CType(8, Short))
		Me.lpnm.SetIndex(_lpnm_9, CType(9, Short))
		Me.lpnm.SetIndex(_lpnm_10, CType(10, Short))
		Me.lpnm.SetIndex(_lpnm_11, CType(11, Short))
		Me.lpnm.SetIndex(_lpnm_12, CType(12, Short))
		Me.lpnm.SetIndex(_lpnm_13, CType(13, Short))
		Me.lpnm.SetIndex(_lpnm_14, CType(14, Short))
		Me.lpwt.SetIndex(_lpwt_0, CType(0, Short))
		Me.lpwt.SetIndex(_lpwt_1, CType(1, Short))
		Me.lpwt.SetIndex(_lpwt_2, CType(2, Short))
		Me.lpwt.SetIndex(_lpwt_3, CType(3, Short))
		Me.lpwt.SetIndex(_lpwt_4, CType(4, Short))
		Me.lpwt.SetIndex(_lpwt_5, CType(5, Short))
		Me.lpwt.SetIndex(_lpwt_6, CType(6, Short))
		Me.lpwt.SetIndex(_lpwt_7, CType(7, Short))
		Me.lpwt.SetIndex(_lpwt_8, CType(8, Short))
		Me.lpwt.SetIndex(_lpwt_9, CType(9, Short))
		Me.lpwt.SetIndex(_lpwt_10, CType(10, Short))
		Me.lpwt.SetIndex(_lpwt_11, CType(11, Short))
		Me.lpwt.SetIndex(_lpwt_12, CType(12, Short))
		Me.lpwt.SetIndex(_lpwt_13, CType(13, Short))
		Me.lpwt.SetIndex(_lpwt_14, CType(14, Short))
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPMIPS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LCPUNUM, System.ComponentModel.ISupportInitialize).EndInit()
		Me._Picture1_0.ResumeLayout(False)
		Me._Picture1_1.ResumeLayout(False)
		Me._Picture1_2.ResumeLayout(False)
		Me._Picture1_3.ResumeLayout(False)
		Me._Picture1_4.ResumeLayout(False)
		Me._Picture1_5.ResumeLayout(False)
		Me._Picture1_6.ResumeLayout(False)
		Me._Picture1_7.ResumeLayout(False)
		Me._Picture1_8.ResumeLayout(False)
		Me._Picture1_9.ResumeLayout(False)
		Me._Picture1_10.ResumeLayout(False)
		Me._Picture1_11.ResumeLayout(False)
		Me._Picture1_12.ResumeLayout(False)
		Me._Picture1_13.ResumeLayout(False)
		Me._Picture1_14.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
