Partial Class incllpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._Option2_22.Size = New System.Drawing.Size(33, 13)
		Me._Option2_22.TabIndex = 108
		Me._Option2_22.TabStop = True
		Me._Option2_22.Text = "N"
		Me._Option2_22.UseVisualStyleBackColor = False
		Me._Option1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_22, CType(22, Short))
		Me._Option1_22.Location = New System.Drawing.Point(0, 8)
		Me._Option1_22.Name = "_Option1_22"
		Me._Option1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_22.Size = New System.Drawing.Size(25, 13)
		Me._Option1_22.TabIndex = 107
		Me._Option1_22.TabStop = True
		Me._Option1_22.Text = "Y"
		Me._Option1_22.UseVisualStyleBackColor = False
		Me._Picture1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_21.Controls.Add(_Option2_21)
		Me._Picture1_21.Controls.Add(_Option1_21)
		Me._Picture1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_21, CType(21, Short))
		Me._Picture1_21.Location = New System.Drawing.Point(320, 248)
		Me._Picture1_21.Name = "_Picture1_21"
		Me._Picture1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_21.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_21.TabIndex = 103
		Me._Option2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_21.Checked = True
		Me._Option2_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_21, CType(21, Short))
		Me._Option2_21.Location = New System.Drawing.Point(32, 8)
		Me._Option2_21.Name = "_Option2_21"
		Me._Option2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_21.Size = New System.Drawing.Size(33, 13)
		Me._Option2_21.TabIndex = 105
		Me._Option2_21.TabStop = True
		Me._Option2_21.Text = "N"
		Me._Option2_21.UseVisualStyleBackColor = False
		Me._Option1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_21, CType(21, Short))
		Me._Option1_21.Location = New System.Drawing.Point(0, 8)
		Me._Option1_21.Name = "_Option1_21"
		Me._Option1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_21.Size = New System.Drawing.Size(25, 13)
		Me._Option1_21.TabIndex = 104
		Me._Option1_21.TabStop = True
		Me._Option1_21.Text = "Y"
		Me._Option1_21.UseVisualStyleBackColor = False
		Me._Picture1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_20.Controls.Add(_Option2_20)
		Me._Picture1_20.Controls.Add(_Option1_20)
		Me._Picture1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_20, CType(20, Short))
		Me._Picture1_20.Location = New System.Drawing.Point(320, 224)
		Me._Picture1_20.Name = "_Picture1_20"
		Me._Picture1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_20.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_20.TabIndex = 100
		Me._Option2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_20.Checked = True
		Me._Option2_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_20, CType(20, Short))
		Me._Option2_20.Location = New System.Drawing.Point(32, 8)
		Me._Option2_20.Name = "_Option2_20"
		Me._Option2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_20.Size = New System.Drawing.Size(33, 13)
		Me._Option2_20.TabIndex = 102
		Me._Option2_20.TabStop = True
		Me._Option2_20.Text = "N"
		Me._Option2_20.UseVisualStyleBackColor = False
		Me._Option1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_20, CType(20, Short))
		Me._Option1_20.Location = New System.Drawing.Point(0, 8)
		Me._Option1_20.Name = "_Option1_20"
		Me._Option1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_20.Size = New System.Drawing.Size(25, 13)
		Me._Option1_20.TabIndex = 101
		Me._Option1_20.TabStop = True
		Me._Option1_20.Text = "Y"
		Me._Option1_20.UseVisualStyleBackColor = False
		Me._Picture1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_19.Controls.Add(_Option2_19)
		Me._Picture1_19.Controls.Add(_Option1_19)
		Me._Picture1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_19, CType(19, Short))
		Me._Picture1_19.Location = New System.Drawing.Point(320, 200)
		Me._Picture1_19.Name = "_Picture1_19"
		Me._Picture1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_19.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_19.TabIndex = 97
		Me._Option2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_19.Checked = True
		Me._Option2_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_19, CType(19, Short))
		Me._Option2_19.Location = New System.Drawing.Point(32, 8)
		Me._Option2_19.Name = "_Option2_19"
		Me._Option2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_19.Size = New System.Drawing.Size(33, 13)
		Me._Option2_19.TabIndex = 99
		Me._Option2_19.TabStop = True
		Me._Option2_19.Text = "N"
		Me._Option2_19.UseVisualStyleBackColor = False
		Me._Option1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_19, CType(19, Short))
		Me._Option1_19.Location = New System.Drawing.Point(0, 8)
		Me._Option1_19.Name = "_Option1_19"
		Me._Option1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_19.Size = New System.Drawing.Size(25, 13)
		Me._Option1_19.TabIndex = 98
		Me._Option1_19.TabStop = True
		Me._Option1_19.Text = "Y"
		Me._Option1_19.UseVisualStyleBackColor = False
		Me._Picture1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_18.Controls.Add(_Option1_18)
		Me._Picture1_18.Controls.Add(_Option2_18)
		Me._Picture1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_18, CType(18, Short))
		Me._Picture1_18.Location = New System.Drawing.Point(320, 176)
		Me._Picture1_18.Name = "_Picture1_18"
		Me._Picture1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_18.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_18.TabIndex = 94
		Me._Option1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_18, CType(18, Short))
		Me._Option1_18.Location = New System.Drawing.Point(0, 8)
		Me._Option1_18.Name = "_Option1_18"
		Me._Option1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_18.Size = New System.Drawing.Size(25, 13)
		Me._Option1_18.TabIndex = 96
		Me._Option1_18.TabStop = True
		Me._Option1_18.Text = "Y"
		Me._Option1_18.UseVisualStyleBackColor = False
		Me._Option2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_18.Checked = True
		Me._Option2_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_18, CType(18, Short))
		Me._Option2_18.Location = New System.Drawing.Point(32, 8)
		Me._Option2_18.Name = "_Option2_18"
		Me._Option2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_18.Size = New System.Drawing.Size(33, 13)
		Me._Option2_18.TabIndex = 95
		Me._Option2_18.TabStop = True
		Me._Option2_18.Text = "N"
		Me._Option2_18.UseVisualStyleBackColor = False
		Me._Picture1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_17.Controls.Add(_Option1_17)
		Me._Picture1_17.Controls.Add(_Option2_17)
		Me._Picture1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_17, CType(17, Short))
		Me._Picture1_17.Location = New System.Drawing.Point(320, 152)
		Me._Picture1_17.Name = "_Picture1_17"
		Me._Picture1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_17.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_17.TabIndex = 91
		Me._Option1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_17, CType(17, Short))
		Me._Option1_17.Location = New System.Drawing.Point(0, 8)
		Me._Option1_17.Name = "_Option1_17"
		Me._Option1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_17.Size = New System.Drawing.Size(25, 13)
		Me._Option1_17.TabIndex = 93
		Me._Option1_17.TabStop = True
		Me._Option1_17.Text = "Y"
		Me._Option1_17.UseVisualStyleBackColor = False
		Me._Option2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_17.Checked = True
		Me._Option2_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_17, CType(17, Short))
		Me._Option2_17.Location = New System.Drawing.Point(32, 8)
		Me._Option2_17.Name = "_Option2_17"
		Me._Option2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_17.Size = New System.Drawing.Size(33, 13)
		Me._Option2_17.TabIndex = 92
		Me._Option2_17.TabStop = True
		Me._Option2_17.Text = "N"
		Me._Option2_17.UseVisualStyleBackColor = False
		Me._Picture1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_16.Controls.Add(_Option1_16)
		Me._Picture1_16.Controls.Add(_Option2_16)
		Me._Picture1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_16, CType(16, Short))
		Me._Picture1_16.Location = New System.Drawing.Point(320, 128)
		Me._Picture1_16.Name = "_Picture1_16"
		Me._Picture1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_16.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_16.TabIndex = 88
		Me._Option1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_16, CType(16, Short))
		Me._Option1_16.Location = New System.Drawing.Point(0, 8)
		Me._Option1_16.Name = "_Option1_16"
		Me._Option1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_16.Size = New System.Drawing.Size(25, 13)
		Me._Option1_16.TabIndex = 90
		Me._Option1_16.TabStop = True
		Me._Option1_16.Text = "Y"
		Me._Option1_16.UseVisualStyleBackColor = False
		Me._Option2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_16.Checked = True
		Me._Option2_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_16, CType(16, Short))
		Me._Option2_16.Location = New System.Drawing.Point(32, 8)
		Me._Option2_16.Name = "_Option2_16"
		Me._Option2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_16.Size = New System.Drawing.Size(33, 13)
		Me._Option2_16.TabIndex = 89
		Me._Option2_16.TabStop = True
		Me._Option2_16.Text = "N"
		Me._Option2_16.UseVisualStyleBackColor = False
		Me._Picture1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_15.Controls.Add(_Option2_15)
		Me._Picture1_15.Controls.Add(_Option1_15)
		Me._Picture1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_15, CType(15, Short))
		Me._Picture1_15.Location = New System.Drawing.Point(320, 104)
		Me._Picture1_15.Name = "_Picture1_15"
		Me._Picture1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_15.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_15.TabIndex = 85
		Me._Option2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_15.Checked = True
		Me._Option2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_15, CType(15, Short))
		Me._Option2_15.Location = New System.Drawing.Point(32, 8)
		Me._Option2_15.Name = "_Option2_15"
		Me._Option2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_15.Size = New System.Drawing.Size(33, 13)
		Me._Option2_15.TabIndex = 87
		Me._Option2_15.TabStop = True
		Me._Option2_15.Text = "N"
		Me._Option2_15.UseVisualStyleBackColor = False
		Me._Option1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_15, CType(15, Short))
		Me._Option1_15.Location = New System.Drawing.Point(0, 8)
		Me._Option1_15.Name = "_Option1_15"
		Me._Option1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_15.Size = New System.Drawing.Size(25, 13)
		Me._Option1_15.TabIndex = 86
		Me._Option1_15.TabStop = True
		Me._Option1_15.Text = "Y"
		Me._Option1_15.UseVisualStyleBackColor = False
		Me._Picture1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_14.Controls.Add(_Option1_14)
		Me._Picture1_14.Controls.Add(_Option2_14)
		Me._Picture1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_14, CType(14, Short))
		Me._Picture1_14.Location = New System.Drawing.Point(120, 440)
		Me._Picture1_14.Name = "_Picture1_14"
		Me._Picture1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_14.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_14.TabIndex = 82
		Me._Option1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_14, CType(14, Short))
		Me._Option1_14.Location = New System.Drawing.Point(0, 8)
		Me._Option1_14.Name = "_Option1_14"
		Me._Option1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_14.Size = New System.Drawing.Size(25, 13)
		Me._Option1_14.TabIndex = 84
		Me._Option1_14.TabStop = True
		Me._Option1_14.Text = "Y"
		Me._Option1_14.UseVisualStyleBackColor = False
		Me._Option2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_14.Checked = True
		Me._Option2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_14, CType(14, Short))
		Me._Option2_14.Location = New System.Drawing.Point(32, 8)
		Me._Option2_14.Name = "_Option2_14"
		Me._Option2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_14.Size = New System.Drawing.Size(33, 13)
		Me._Option2_14.TabIndex = 83
		Me._Option2_14.TabStop = True
		Me._Option2_14.Text = "N"
		Me._Option2_14.UseVisualStyleBackColor = False
		Me._Picture1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_13.Controls.Add(_Option1_13)
		Me._Picture1_13.Controls.Add(_Option2_13)
		Me._Picture1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_13, CType(13, Short))
		Me._Picture1_13.Location = New System.Drawing.Point(120, 416)
		Me._Picture1_13.Name = "_Picture1_13"
		Me._Picture1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_13.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_13.TabIndex = 79
		Me._Option1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_13, CType(13, Short))
		Me._Option1_13.Location = New System.Drawing.Point(0, 8)
		Me._Option1_13.Name = "_Option1_13"
		Me._Option1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_13.Size = New System.Drawing.Size(25, 13)
		Me._Option1_13.TabIndex = 81
		Me._Option1_13.TabStop = True
		Me._Option1_13.Text = "Y"
		Me._Option1_13.UseVisualStyleBackColor = False
		Me._Option2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_13.Checked = True
		Me._Option2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_13, CType(13, Short))
		Me._Option2_13.Location = New System.Drawing.Point(32, 8)
		Me._Option2_13.Name = "_Option2_13"
		Me._Option2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_13.Size = New System.Drawing.Size(33, 13)
		Me._Option2_13.TabIndex = 80
		Me._Option2_13.TabStop = True
		Me._Option2_13.Text = "N"
		Me._Option2_13.UseVisualStyleBackColor = False
		Me._LPNUM_12.AcceptsReturn = True
		Me._LPNUM_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_12.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_12, CType(12, Short))
		Me._LPNUM_12.Location = New System.Drawing.Point(0, 400)
		Me._LPNUM_12.MaxLength = 80
		Me._LPNUM_12.Name = "_LPNUM_12"
		Me._LPNUM_12.ReadOnly = True
		Me._LPNUM_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_12.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_12.TabIndex = 78
		Me._LPNUM_12.TabStop = False
		Me._LPNUM_12.Text = "# 2"
		Me._LPNUM_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._lpnm_12.AcceptsReturn = True
		Me._lpnm_12.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_12.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_12, CType(12, Short))
		Me._lpnm_12.Location = New System.Drawing.Point(32, 392)
		Me._lpnm_12.MaxLength = 16
		Me._lpnm_12.Name = "_lpnm_12"
		Me._lpnm_12.ReadOnly = True
		Me._lpnm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_12.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_12.TabIndex = 77
		Me._lpnm_12.Text = "lparnm"
		Me._Picture1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_12.Controls.Add(_Option1_12)
		Me._Picture1_12.Controls.Add(_Option2_12)
		Me._Picture1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_12, CType(12, Short))
		Me._Picture1_12.Location = New System.Drawing.Point(120, 392)
		Me._Picture1_12.Name = "_Picture1_12"
		Me._Picture1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_12.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_12.TabIndex = 74
		Me._Option1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_12, CType(12, Short))
		Me._Option1_12.Location = New System.Drawing.Point(0, 8)
		Me._Option1_12.Name = "_Option1_12"
		Me._Option1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_12.Size = New System.Drawing.Size(25, 13)
		Me._Option1_12.TabIndex = 76
		Me._Option1_12.TabStop = True
		Me._Option1_12.Text = "Y"
		Me._Option1_12.UseVisualStyleBackColor = False
		Me._Option2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_12.Checked = True
		Me._Option2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_12, CType(12, Short))
		Me._Option2_12.Location = New System.Drawing.Point(32, 8)
		Me._Option2_12.Name = "_Option2_12"
		Me._Option2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_12.Size = New System.Drawing.Size(33, 13)
		Me._Option2_12.TabIndex = 75
		Me._Option2_12.TabStop = True
		Me._Option2_12.Text = "N"
		Me._Option2_12.UseVisualStyleBackColor = False
		Me._Picture1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_11.Controls.Add(_Option2_11)
		Me._Picture1_11.Controls.Add(_Option1_11)
		Me._Picture1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_11, CType(11, Short))
		Me._Picture1_11.Location = New System.Drawing.Point(120, 368)
		Me._Picture1_11.Name = "_Picture1_11"
		Me._Picture1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_11.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_11.TabIndex = 71
		Me._Option2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_11.Checked = True
		Me._Option2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_11, CType(11, Short))
		Me._Option2_11.Location = New System.Drawing.Point(32, 8)
		Me._Option2_11.Name = "_Option2_11"
		Me._Option2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_11.Size = New System.Drawing.Size(33, 13)
		Me._Option2_11.TabIndex = 73
		Me._Option2_11.TabStop = True
		Me._Option2_11.Text = "N"
		Me._Option2_11.UseVisualStyleBackColor = False
		Me._Option1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_11, CType(11, Short))
		Me._Option1_11.Location = New System.Drawing.Point(0, 8)
		Me._Option1_11.Name = "_Option1_11"
		Me._Option1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_11.Size = New System.Drawing.Size(25, 13)
		Me._Option1_11.TabIndex = 72
		Me._Option1_11.TabStop = True
		Me._Option1_11.Text = "Y"
		Me._Option1_11.UseVisualStyleBackColor = False
		Me._Picture1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_10.Controls.Add(_Option2_10)
		Me._Picture1_10.Controls.Add(_Option1_10)
		Me._Picture1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_10, CType(10, Short))
		Me._Picture1_10.Location = New System.Drawing.Point(120, 344)
		Me._Picture1_10.Name = "_Picture1_10"
		Me._Picture1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_10.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_10.TabIndex = 68
		Me._Option2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_10.Checked = True
		Me._Option2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_10, CType(10, Short))
		Me._Option2_10.Location = New System.Drawing.Point(32, 8)
		Me._Option2_10.Name = "_Option2_10"
		Me._Option2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_10.Size = New System.Drawing.Size(33, 13)
		Me._Option2_10.TabIndex = 70
		Me._Option2_10.TabStop = True
		Me._Option2_10.Text = "N"
		Me._Option2_10.UseVisualStyleBackColor = False
		Me._Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_10, CType(10, Short))
		Me._Option1_10.Location = New System.Drawing.Point(0, 8)
		Me._Option1_10.Name = "_Option1_10"
		Me._Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_10.Size = New System.Drawing.Size(25, 13)
		Me._Option1_10.TabIndex = 69
		Me._Option1_10.TabStop = True
		Me._Option1_10.Text = "Y"
		Me._Option1_10.UseVisualStyleBackColor = False
		Me._Picture1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_9.Controls.Add(_Option1_9)
		Me._Picture1_9.Controls.Add(_Option2_9)
		Me._Picture1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_9, CType(9, Short))
		Me._Picture1_9.Location = New System.Drawing.Point(120, 320)
		Me._Picture1_9.Name = "_Picture1_9"
		Me._Picture1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_9.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_9.TabIndex = 65
		Me._Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_9, CType(9, Short))
		Me._Option1_9.Location = New System.Drawing.Point(0, 8)
		Me._Option1_9.Name = "_Option1_9"
		Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_9.Size = New System.Drawing.Size(25, 13)
		Me._Option1_9.TabIndex = 67
		Me._Option1_9.TabStop = True
		Me._Option1_9.Text = "Y"
		Me._Option1_9.UseVisualStyleBackColor = False
		Me._Option2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_9.Checked = True
		Me._Option2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_9, CType(9, Short))
		Me._Option2_9.Location = New System.Drawing.Point(32, 8)
		Me._Option2_9.Name = "_Option2_9"
		Me._Option2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_9.Size = New System.Drawing.Size(33, 13)
		Me._Option2_9.TabIndex = 66
		Me._Option2_9.TabStop = True
		Me._Option2_9.Text = "N"
		Me._Option2_9.UseVisualStyleBackColor = False
		Me._Picture1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_8.Controls.Add(_Option2_8)
		Me._Picture1_8.Controls.Add(_Option1_8)
		Me._Picture1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_8, CType(8, Short))
		Me._Picture1_8.Location = New System.Drawing.Point(120, 296)
		Me._Picture1_8.Name = "_Picture1_8"
		Me._Picture1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_8.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_8.TabIndex = 62
		Me._Option2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_8.Checked = True
		Me._Option2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_8, CType(8, Short))
		Me._Option2_8.Location = New System.Drawing.Point(32, 8)
		Me._Option2_8.Name = "_Option2_8"
		Me._Option2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_8.Size = New System.Drawing.Size(33, 13)
		Me._Option2_8.TabIndex = 64
		Me._Option2_8.TabStop = True
		Me._Option2_8.Text = "N"
		Me._Option2_8.UseVisualStyleBackColor = False
		Me._Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_8, CType(8, Short))
		Me._Option1_8.Location = New System.Drawing.Point(0, 8)
		Me._Option1_8.Name = "_Option1_8"
		Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_8.Size = New System.Drawing.Size(25, 13)
		Me._Option1_8.TabIndex = 63
		Me._Option1_8.TabStop = True
		Me._Option1_8.Text = "Y"
		Me._Option1_8.UseVisualStyleBackColor = False
		Me._Picture1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_7.Controls.Add(_Option2_7)
		Me._Picture1_7.Controls.Add(_Option1_7)
		Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_7, CType(7, Short))
		Me._Picture1_7.Location = New System.Drawing.Point(120, 272)
		Me._Picture1_7.Name = "_Picture1_7"
		Me._Picture1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_7.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_7.TabIndex = 59
		Me._Option2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_7.Checked = True
		Me._Option2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_7, CType(7, Short))
		Me._Option2_7.Location = New System.Drawing.Point(32, 8)
		Me._Option2_7.Name = "_Option2_7"
		Me._Option2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_7.Size = New System.Drawing.Size(33, 13)
		Me._Option2_7.TabIndex = 61
		Me._Option2_7.TabStop = True
		Me._Option2_7.Text = "N"
		Me._Option2_7.UseVisualStyleBackColor = False
		Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_7, CType(7, Short))
		Me._Option1_7.Location = New System.Drawing.Point(0, 8)
		Me._Option1_7.Name = "_Option1_7"
		Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_7.Size = New System.Drawing.Size(25, 13)
		Me._Option1_7.TabIndex = 60
		Me._Option1_7.TabStop = True
		Me._Option1_7.Text = "Y"
		Me._Option1_7.UseVisualStyleBackColor = False
		Me._Picture1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_6.Controls.Add(_Option2_6)
		Me._Picture1_6.Controls.Add(_Option1_6)
		Me._Picture1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_6, CType(6, Short))
		Me._Picture1_6.Location = New System.Drawing.Point(120, 248)
		Me._Picture1_6.Name = "_Picture1_6"
		Me._Picture1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_6.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_6.TabIndex = 56
		Me._Option2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_6.Checked = True
		Me._Option2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_6, CType(6, Short))
		Me._Option2_6.Location = New System.Drawing.Point(32, 8)
		Me._Option2_6.Name = "_Option2_6"
		Me._Option2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_6.Size = New System.Drawing.Size(33, 13)
		Me._Option2_6.TabIndex = 58
		Me._Option2_6.TabStop = True
		Me._Option2_6.Text = "N"
		Me._Option2_6.UseVisualStyleBackColor = False
		Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_6, CType(6, Short))
		Me._Option1_6.Location = New System.Drawing.Point(0, 8)
		Me._Option1_6.Name = "_Option1_6"
		Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_6.Size = New System.Drawing.Size(25, 13)
		Me._Option1_6.TabIndex = 57
		Me._Option1_6.TabStop = True
		Me._Option1_6.Text = "Y"
		Me._Option1_6.UseVisualStyleBackColor = False
		Me._Picture1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_5.Controls.Add(_Option1_5)
		Me._Picture1_5.Controls.Add(_Option2_5)
		Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_5, CType(5, Short))
		Me._Picture1_5.Location = New System.Drawing.Point(120, 224)
		Me._Picture1_5.Name = "_Picture1_5"
		Me._Picture1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_5.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_5.TabIndex = 53
		Me._Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_5, CType(5, Short))
		Me._Option1_5.Location = New System.Drawing.Point(0, 8)
		Me._Option1_5.Name = "_Option1_5"
		Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_5.Size = New System.Drawing.Size(25, 13)
		Me._Option1_5.TabIndex = 55
		Me._Option1_5.TabStop = True
		Me._Option1_5.Text = "Y"
		Me._Option1_5.UseVisualStyleBackColor = False
		Me._Option2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_5.Checked = True
		Me._Option2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_5, CType(5, Short))
		Me._Option2_5.Location = New System.Drawing.Point(32, 8)
		Me._Option2_5.Name = "_Option2_5"
		Me._Option2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_5.Size = New System.Drawing.Size(33, 13)
		Me._Option2_5.TabIndex = 54
		Me._Option2_5.TabStop = True
		Me._Option2_5.Text = "N"
		Me._Option2_5.UseVisualStyleBackColor = False
		Me._Picture1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_4.Controls.Add(_Option1_4)
		Me._Picture1_4.Controls.Add(_Option2_4)
		Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_4, CType(4, Short))
		Me._Picture1_4.Location = New System.Drawing.Point(120, 200)
		Me._Picture1_4.Name = "_Picture1_4"
		Me._Picture1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_4.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_4.TabIndex = 50
		Me._Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
		Me._Option1_4.Location = New System.Drawing.Point(0, 8)
		Me._Option1_4.Name = "_Option1_4"
		Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_4.Size = New System.Drawing.Size(25, 13)
		Me._Option1_4.TabIndex = 52
		Me._Option1_4.TabStop = True
		Me._Option1_4.Text = "Y"
		Me._Option1_4.UseVisualStyleBackColor = False
		Me._Option2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_4.Checked = True
		Me._Option2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_4, CType(4, Short))
		Me._Option2_4.Location = New System.Drawing.Point(32, 8)
		Me._Option2_4.Name = "_Option2_4"
		Me._Option2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_4.Size = New System.Drawing.Size(33, 13)
		Me._Option2_4.TabIndex = 51
		Me._Option2_4.TabStop = True
		Me._Option2_4.Text = "N"
		Me._Option2_4.UseVisualStyleBackColor = False
		Me._Picture1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_3.Controls.Add(_Option1_3)
		Me._Picture1_3.Controls.Add(_Option2_3)
		Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region
End Class
