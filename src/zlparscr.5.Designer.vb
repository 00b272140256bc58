Partial Class zlparscr

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        '_lprep_8
        '
        Me._lprep_8.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me._lprep_8, "Click or press Enter to Replicate this row")
        Me._lprep_8.CausesValidation = True
        Me._lprep_8.Enabled = True
        Me._lprep_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_8.TabStop = True
        Me._lprep_8.Name = "_lprep_8"
        '
        '_lprep_7
        '
        Me._lprep_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_7.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_7.Text = "R"
        Me._lprep_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_7.Size = New System.Drawing.Size(17, 25)
        Me._lprep_7.Location = New System.Drawing.Point(48, 304)
        Me._lprep_7.TabIndex = 141
        Me.ToolTip1.SetToolTip(Me._lprep_7, "Click or press Enter to Replicate this row")
        Me._lprep_7.CausesValidation = True
        Me._lprep_7.Enabled = True
        Me._lprep_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_7.TabStop = True
        Me._lprep_7.Name = "_lprep_7"
        '
        '_lprep_6
        '
        Me._lprep_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_6.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_6.Text = "R"
        Me._lprep_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_6.Size = New System.Drawing.Size(17, 25)
        Me._lprep_6.Location = New System.Drawing.Point(48, 280)
        Me._lprep_6.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me._lprep_6, "Click or press Enter to Replicate this row")
        Me._lprep_6.CausesValidation = True
        Me._lprep_6.Enabled = True
        Me._lprep_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_6.TabStop = True
        Me._lprep_6.Name = "_lprep_6"
        '
        '_lpdel_0
        '
        Me._lpdel_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_0.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_0.Text = "D"
        Me._lpdel_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_0.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_0.Location = New System.Drawing.Point(24, 136)
        Me._lpdel_0.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me._lpdel_0, "Click or press Enter to Delete this row")
        Me._lpdel_0.CausesValidation = True
        Me._lpdel_0.Enabled = True
        Me._lpdel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_0.TabStop = True
        Me._lpdel_0.Name = "_lpdel_0"
        '
        '_lprep_0
        '
        Me._lprep_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_0.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_0.Text = "R"
        Me._lprep_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_0.Size = New System.Drawing.Size(17, 25)
        Me._lprep_0.Location = New System.Drawing.Point(48, 136)
        Me._lprep_0.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me._lprep_0, "Click or press Enter to Replicate this row")
        Me._lprep_0.CausesValidation = True
        Me._lprep_0.Enabled = True
        Me._lprep_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_0.TabStop = True
        Me._lprep_0.Name = "_lprep_0"
        '
        '_lpdel_1
        '
        Me._lpdel_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_1.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_1.Text = "D"
        Me._lpdel_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_1.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_1.Location = New System.Drawing.Point(24, 160)
        Me._lpdel_1.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me._lpdel_1, "Click or press Enter to Delete this row")
        Me._lpdel_1.CausesValidation = True
        Me._lpdel_1.Enabled = True
        Me._lpdel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_1.TabStop = True
        Me._lpdel_1.Name = "_lpdel_1"
        '
        '_lprep_1
        '
        Me._lprep_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_1.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_1.Text = "R"
        Me._lprep_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_1.Size = New System.Drawing.Size(17, 25)
        Me._lprep_1.Location = New System.Drawing.Point(48, 160)
        Me._lprep_1.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me._lprep_1, "Click or press Enter to Replicate this row")
        Me._lprep_1.CausesValidation = True
        Me._lprep_1.Enabled = True
        Me._lprep_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_1.TabStop = True
        Me._lprep_1.Name = "_lprep_1"
        '
        '_lpdel_2
        '
        Me._lpdel_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_2.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_2.Text = "D"
        Me._lpdel_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_2.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_2.Location = New System.Drawing.Point(24, 184)
        Me._lpdel_2.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me._lpdel_2, "Click or press Enter to Delete this row")
        Me._lpdel_2.CausesValidation = True
        Me._lpdel_2.Enabled = True
        Me._lpdel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_2.TabStop = True
        Me._lpdel_2.Name = "_lpdel_2"
        '
        '_lprep_2
        '
        Me._lprep_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_2.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_2.Text = "R"
        Me._lprep_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_2.Size = New System.Drawing.Size(17, 25)
        Me._lprep_2.Location = New System.Drawing.Point(48, 184)
        Me._lprep_2.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me._lprep_2, "Click or press Enter to Replicate this row")
        Me._lprep_2.CausesValidation = True
        Me._lprep_2.Enabled = True
        Me._lprep_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_2.TabStop = True
        Me._lprep_2.Name = "_lprep_2"
        '
        '_lpdel_3
        '
        Me._lpdel_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_3.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_3.Text = "D"
        Me._lpdel_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_3.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_3.Location = New System.Drawing.Point(24, 208)
        Me._lpdel_3.TabIndex = 133
        Me.ToolTip1.SetToolTip(Me._lpdel_3, "Click or press Enter to Delete this row")
        Me._lpdel_3.CausesValidation = True
        Me._lpdel_3.Enabled = True
        Me._lpdel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_3.TabStop = True
        Me._lpdel_3.Name = "_lpdel_3"
        '
        '_lprep_3
        '
        Me._lprep_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_3.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_3.Text = "R"
        Me._lprep_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_3.Size = New System.Drawing.Size(17, 25)
        Me._lprep_3.Location = New System.Drawing.Point(48, 208)
        Me._lprep_3.TabIndex = 132
        Me.ToolTip1.SetToolTip(Me._lprep_3, "Click or press Enter to Replicate this row")
        Me._lprep_3.CausesValidation = True
        Me._lprep_3.Enabled = True
        Me._lprep_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_3.TabStop = True
        Me._lprep_3.Name = "_lprep_3"
        '
        '_lpdel_4
        '
        Me._lpdel_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_4.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_4.Text = "D"
        Me._lpdel_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_4.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_4.Location = New System.Drawing.Point(24, 232)
        Me._lpdel_4.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me._lpdel_4, "Click or press Enter to Delete this row")
        Me._lpdel_4.CausesValidation = True
        Me._lpdel_4.Enabled = True
        Me._lpdel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_4.TabStop = True
        Me._lpdel_4.Name = "_lpdel_4"
        '
        '_lprep_4
        '
        Me._lprep_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_4.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_4.Text = "R"
        Me._lprep_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_4.Size = New System.Drawing.Size(17, 25)
        Me._lprep_4.Location = New System.Drawing.Point(48, 232)
        Me._lprep_4.TabIndex = 130
        Me.ToolTip1.SetToolTip(Me._lprep_4, "Click or press Enter to Replicate this row")
        Me._lprep_4.CausesValidation = True
        Me._lprep_4.Enabled = True
        Me._lprep_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_4.TabStop = True
        Me._lprep_4.Name = "_lprep_4"
        '
        '_lpdel_5
        '
        Me._lpdel_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lpdel_5.BackColor = System.Drawing.SystemColors.Control
        Me._lpdel_5.Text = "D"
        Me._lpdel_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpdel_5.Size = New System.Drawing.Size(17, 25)
        Me._lpdel_5.Location = New System.Drawing.Point(24, 256)
        Me._lpdel_5.TabIndex = 129
        Me.ToolTip1.SetToolTip(Me._lpdel_5, "Click or press Enter to Delete this row")
        Me._lpdel_5.CausesValidation = True
        Me._lpdel_5.Enabled = True
        Me._lpdel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lpdel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lpdel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpdel_5.TabStop = True
        Me._lpdel_5.Name = "_lpdel_5"
        '
        '_lprep_5
        '
        Me._lprep_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lprep_5.BackColor = System.Drawing.SystemColors.Control
        Me._lprep_5.Text = "R"
        Me._lprep_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lprep_5.Size = New System.Drawing.Size(17, 25)
        Me._lprep_5.Location = New System.Drawing.Point(48, 256)
        Me._lprep_5.TabIndex = 128
        Me.ToolTip1.SetToolTip(Me._lprep_5, "Click or press Enter to Replicate this row")
        Me._lprep_5.CausesValidation = True
        Me._lprep_5.Enabled = True
        Me._lprep_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lprep_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lprep_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lprep_5.TabStop = True
        Me._lprep_5.Name = "_lprep_5"
        '
        '_Picture1_14
        '
        Me._Picture1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_14.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_14.Location = New System.Drawing.Point(592, 472)
        Me._Picture1_14.TabIndex = 125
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
        '
        '_Option1_14
        '
        Me._Option1_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_14.Text = "Y"
        Me._Option1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_14.Size = New System.Drawing.Size(25, 13)
        Me._Option1_14.Location = New System.Drawing.Point(16, 8)
        Me._Option1_14.TabIndex = 127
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
        '
        '_Option2_14
        '
        Me._Option2_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_14.Text = "N"
        Me._Option2_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_14.Size = New System.Drawing.Size(33, 13)
        Me._Option2_14.Location = New System.Drawing.Point(48, 8)
        Me._Option2_14.TabIndex = 126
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
        '
        '_Picture1_13
        '
        Me._Picture1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_13.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_13.Location = New System.Drawing.Point(592, 448)
        Me._Picture1_13.TabIndex = 122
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
        '
        '_Option1_13
        '
        Me._Option1_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_13.Text = "Y"
        Me._Option1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_13.Size = New System.Drawing.Size(25, 13)
        Me._Option1_13.Location = New System.Drawing.Point(16, 8)
        Me._Option1_13.TabIndex = 124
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
        '
        '_Option2_13
        '
        Me._Option2_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_13.Text = "N"
        Me._Option2_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_13.Size = New System.Drawing.Size(33, 13)
        Me._Option2_13.Location = New System.Drawing.Point(48, 8)
        Me._Option2_13.TabIndex = 123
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
        '
        '_Picture1_12
        '
        Me._Picture1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_12.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_12.Location = New System.Drawing.Point(592, 424)
        Me._Picture1_12.TabIndex = 119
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
        '
        '_Option1_12
        '
        Me._Option1_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_12.Text = "Y"
        Me._Option1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_12.Size = New System.Drawing.Size(25, 13)
        Me._Option1_12.Location = New System.Drawing.Point(16, 8)
        Me._Option1_12.TabIndex = 121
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
        '
        '_Option2_12
        '
        Me._Option2_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_12.Text = "N"
        Me._Option2_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_12.Size = New System.Drawing.Size(33, 13)
        Me._Option2_12.Location = New System.Drawing.Point(48, 8)
        Me._Option2_12.TabIndex = 120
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
        '
        '_Picture1_11
        '
        Me._Picture1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_11.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_11.Location = New System.Drawing.Point(592, 400)
        Me._Picture1_11.TabIndex = 116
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
        '
        '_Option1_11
        '
        Me._Option1_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_11.Text = "Y"
        Me._Option1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_11.Size = New System.Drawing.Size(25, 13)
        Me._Option1_11.Location = New System.Drawing.Point(16, 8)
        Me._Option1_11.TabIndex = 118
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
        '
        '_Option2_11
        '
        Me._Option2_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_11.Text = "N"
        Me._Option2_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_11.Size = New System.Drawing.Size(33, 13)
        Me._Option2_11.Location = New System.Drawing.Point(48, 8)
        Me._Option2_11.TabIndex = 117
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
        '
        '_Picture1_10
        '
        Me._Picture1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_10.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_10.Location = New System.Drawing.Point(592, 376)
        Me._Picture1_10.TabIndex = 113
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
        '
        '_Option1_10
        '
        Me._Option1_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_10.Text = "Y"
        Me._Option1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_10.Size = New System.Drawing.Size(25, 13)
        Me._Option1_10.Location = New System.Drawing.Point(16, 8)
        Me._Option1_10.TabIndex = 115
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
        '
        '_Option2_10
        '
        Me._Option2_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_10.Text = "N"
        Me._Option2_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_10.Size = New System.Drawing.Size(33, 13)
        Me._Option2_10.Location = New System.Drawing.Point(48, 8)
        Me._Option2_10.TabIndex = 114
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
        '
        '_Picture1_9
        '
        Me._Picture1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_9.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_9.Location = New System.Drawing.Point(592, 352)
        Me._Picture1_9.TabIndex = 110
        Me._Picture1_9.TabStop = False
        Me._Picture1_9.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_9.CausesValidation = True
        Me._Picture1_9.Enabled = True
        Me._Picture1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_9.Visible = True
        Me._Picture1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_9.Name = "_Picture1_9"
        '
        '_Option1_9
        '
        Me._Option1_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_9.Text = "Y"
        Me._Option1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_9.Size = New System.Drawing.Size(25, 13)
        Me._Option1_9.Location = New System.Drawing.Point(16, 8)
        Me._Option1_9.TabIndex = 112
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
        '
        '_Option2_9
        '
        Me._Option2_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_9.Text = "N"
        Me._Option2_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_9.Size = New System.Drawing.Size(33, 13)
        Me._Option2_9.Location = New System.Drawing.Point(48, 8)
        Me._Option2_9.TabIndex = 111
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
        '
        '_Picture1_8
        '
        Me._Picture1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_8.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_8.Location = New System.Drawing.Point(592, 328)
        Me._Picture1_8.TabIndex = 107
        Me._Picture1_8.TabStop = False
        Me._Picture1_8.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_8.CausesValidation = True
        Me._Picture1_8.Enabled = True
        Me._Picture1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_8.Visible = True
        Me._Picture1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_8.Name = "_Picture1_8"
        '
        '_Option1_8
        '
        Me._Option1_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_8.Text = "Y"
        Me._Option1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_8.Size = New System.Drawing.Size(25, 13)
        Me._Option1_8.Location = New System.Drawing.Point(16, 8)
        Me._Option1_8.TabIndex = 109
        Me._Option1_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_8.CausesValidation = True
        Me._Option1_8.Enabled = True
        Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_8.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_8.TabStop = True
        Me._Option1_8.Checked = False
        Me._Option1_8.Visible = True
        Me._Option1_8.Name = "_Option1_8"
        '
        '_Option2_8
        '
        Me._Option2_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_8.Text = "N"
        Me._Option2_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_8.Size = New System.Drawing.Size(33, 13)
        Me._Option2_8.Location = New System.Drawing.Point(48, 8)
        Me._Option2_8.TabIndex = 108
        Me._Option2_8.Checked = True
        Me._Option2_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_8.CausesValidation = True
        Me._Option2_8.Enabled = True
        Me._Option2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_8.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option2_8.TabStop = True
        Me._Option2_8.Visible = True
        Me._Option2_8.Name = "_Option2_8"
        '
        '_Picture1_7
        '
        Me._Picture1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_7.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_7.Location = New System.Drawing.Point(592, 304)
        Me._Picture1_7.TabIndex = 104
        Me._Picture1_7.TabStop = False
        Me._Picture1_7.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_7.CausesValidation = True
        Me._Picture1_7.Enabled = True
        Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_7.Visible = True
        Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_7.Name = "_Picture1_7"
        '
        '_Option1_7
        '
        Me._Option1_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_7.Text = "Y"
        Me._Option1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_7.Size = New System.Drawing.Size(25, 13)
        Me._Option1_7.Location = New System.Drawing.Point(16, 8)
        Me._Option1_7.TabIndex = 106
        Me._Option1_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_7.CausesValidation = True
        Me._Option1_7.Enabled = True
        Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_7.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_7.TabStop = True
        Me._Option1_7.Checked = False
        Me._Option1_7.Visible = True
        Me._Option1_7.Name = "_Option1_7"
        '
        '_Option2_7
        '
        Me._Option2_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_7.Text = "N"
        Me._Option2_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_7.Size = New System.Drawing.Size(33, 13)
        Me._Option2_7.Location = New System.Drawing.Point(48, 8)
        Me._Option2_7.TabIndex = 105
        Me._Option2_7.Checked = True
        Me._Option2_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_7.CausesValidation = True
        Me._Option2_7.Enabled = True
        Me._Option2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_7.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option2_7.TabStop = True
        Me._Option2_7.Visible = True
        Me._Option2_7.Name = "_Option2_7"
        '
        '_Picture1_6
        '
        Me._Picture1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_6.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_6.Location = New System.Drawing.Point(592, 280)
        Me._Picture1_6.TabIndex = 101
        Me._Picture1_6.TabStop = False
        Me._Picture1_6.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_6.CausesValidation = True
        Me._Picture1_6.Enabled = True
        Me._Picture1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_6.Visible = True
        Me._Picture1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_6.Name = "_Picture1_6"
        '
        '_Option1_6
        '
        Me._Option1_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_6.Text = "Y"
        Me._Option1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_6.Size = New System.Drawing.Size(25, 13)
        Me._Option1_6.Location = New System.Drawing.Point(16, 8)
        Me._Option1_6.TabIndex = 103
        Me._Option1_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_6.CausesValidation = True
        Me._Option1_6.Enabled = True
        Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_6.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_6.TabStop = True
        Me._Option1_6.Checked = False
        Me._Option1_6.Visible = True
        Me._Option1_6.Name = "_Option1_6"
        '
        '_Option2_6
        '
        Me._Option2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_6.Text = "N"
        Me._Option2_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_6.Size = New System.Drawing.Size(33, 13)
        Me._Option2_6.Location = New System.Drawing.Point(48, 8)
        Me._Option2_6.TabIndex = 102
        Me._Option2_6.Checked = True
        Me._Option2_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_6.CausesValidation = True
        Me._Option2_6.Enabled = True
        Me._Option2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_6.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option2_6.TabStop = True
        Me._Option2_6.Visible = True
        Me._Option2_6.Name = "_Option2_6"
        '
        '_Picture1_5
        '
        Me._Picture1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_5.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_5.Location = New System.Drawing.Point(592, 256)
        Me._Picture1_5.TabIndex = 98
        Me._Picture1_5.TabStop = False
        Me._Picture1_5.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_5.CausesValidation = True
        Me._Picture1_5.Enabled = True
        Me._Picture1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_5.Visible = True
        Me._Picture1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_5.Name = "_Picture1_5"
        '
        '_Option1_5
        '
        Me._Option1_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_5.Text = "Y"
        Me._Option1_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_5.Size = New System.Drawing.Size(25, 13)
        Me._Option1_5.Location = New System.Drawing.Point(16, 8)
        Me._Option1_5.TabIndex = 100
        Me._Option1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_5.CausesValidation = True
        Me._Option1_5.Enabled = True
        Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_5.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_5.TabStop = True
        Me._Option1_5.Checked = False
        Me._Option1_5.Visible = True
        Me._Option1_5.Name = "_Option1_5"
        '
        '_Option2_5
        '
        Me._Option2_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_5.Text = "N"
        Me._Option2_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_5.Size = New System.Drawing.Size(33, 13)
        Me._Option2_5.Location = New System.Drawing.Point(48, 8)
        Me._Option2_5.TabIndex = 99
        Me._Option2_5.Checked = True
        Me._Option2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_5.CausesValidation = True
        Me._Option2_5.Enabled = True
        Me._Option2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_5.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option2_5.TabStop = True
        Me._Option2_5.Visible = True
        Me._Option2_5.Name = "_Option2_5"
        '
        '_Picture1_4
        '
        Me._Picture1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_4.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_4.Location = New System.Drawing.Point(592, 232)
        Me._Picture1_4.TabIndex = 95
        Me._Picture1_4.TabStop = False
        Me._Picture1_4.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_4.CausesValidation = True
        Me._Picture1_4.Enabled = True
        Me._Picture1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_4.Visible = True
        Me._Picture1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_4.Name = "_Picture1_4"
        '
        '_Option1_4
        '
        Me._Option1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_4.Text = "Y"
        Me._Option1_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_4.Size = New System.Drawing.Size(25, 13)
        Me._Option1_4.Location = New System.Drawing.Point(16, 8)
        Me._Option1_4.TabIndex = 97
        Me._Option1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_4.CausesValidation = True
        Me._Option1_4.Enabled = True
        Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_4.TabStop = True
        Me._Option1_4.Checked = False
        Me._Option1_4.Visible = True
        Me._Option1_4.Name = "_Option1_4"
        '
        '_Option2_4
        '
        Me._Option2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_4.Text = "N"
        Me._Option2_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_4.Size = New System.Drawing.Size(33, 13)
        Me._Option2_4.Location = New System.Drawing.Point(48, 8)
        Me._Option2_4.TabIndex = 96
        Me._Option2_4.Checked = True
        Me._Option2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_4.CausesValidation = True
        Me._Option2_4.Enabled = True
        Me._Option2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option2_4.TabStop = True
        Me._Option2_4.Visible = True
        Me._Option2_4.Name = "_Option2_4"
        '
        '_Picture1_3
        '
        Me._Picture1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_3.Size = New System.Drawing.Size(81, 25)
        Me._Picture1_3.Location = New System.Drawing.Point(592, 208)
        Me._Picture1_3.TabIndex = 92
        Me._Picture1_3.TabStop = False
        Me._Picture1_3.Dock = System.Windows.Forms.DockStyle.None
        Me._Picture1_3.CausesValidation = True
        Me._Picture1_3.Enabled = True
        Me._Picture1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_3.Visible = True
        Me._Picture1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_3.Name = "_Picture1_3"
        '
        '_Option1_3
        '
        Me._Option1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_3.Text = "Y"
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_3.Size = New System.Drawing.Size(25, 13)
        Me._Option1_3.Location = New System.Drawing.Point(16, 8)
        Me._Option1_3.TabIndex = 94
        Me._Option1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option1_3.CausesValidation = True
        Me._Option1_3.Enabled = True
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Option1_3.TabStop = True
        Me._Option1_3.Checked = False
        Me._Option1_3.Visible = True
        Me._Option1_3.Name = "_Option1_3"
        '
        '_Option2_3
        '
        Me._Option2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Option2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_3.Text = "N"
        Me._Option2_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_3.Size = New System.Drawing.Size(33, 13)
        End Sub
    End Class
