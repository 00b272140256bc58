Partial Class zmilpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Option2_6.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_6.Checked = True
		Me._Option2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_6, CType(6, Short))
		Me._Option2_6.Location = New System.Drawing.Point(48, 8)
		Me._Option2_6.Name = "_Option2_6"
		Me._Option2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_6.Size = New System.Drawing.Size(33, 13)
		Me._Option2_6.TabIndex = 46
		Me._Option2_6.TabStop = True
		Me._Option2_6.Text = "N"
		Me._Option2_6.UseVisualStyleBackColor = False
		Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_6, CType(6, Short))
		Me._Option1_6.Location = New System.Drawing.Point(16, 8)
		Me._Option1_6.Name = "_Option1_6"
		Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_6.Size = New System.Drawing.Size(25, 13)
		Me._Option1_6.TabIndex = 45
		Me._Option1_6.TabStop = True
		Me._Option1_6.Text = "Y"
		Me._Option1_6.UseVisualStyleBackColor = False
		Me._Picture1_7.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_7.Controls.Add(Me._Option2_7)
		Me._Picture1_7.Controls.Add(Me._Option1_7)
		Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_7, CType(7, Short))
		Me._Picture1_7.Location = New System.Drawing.Point(564, 319)
		Me._Picture1_7.Name = "_Picture1_7"
		Me._Picture1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_7.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_7.TabIndex = 41
		Me._Option2_7.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_7.Checked = True
		Me._Option2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_7, CType(7, Short))
		Me._Option2_7.Location = New System.Drawing.Point(48, 8)
		Me._Option2_7.Name = "_Option2_7"
		Me._Option2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_7.Size = New System.Drawing.Size(33, 13)
		Me._Option2_7.TabIndex = 43
		Me._Option2_7.TabStop = True
		Me._Option2_7.Text = "N"
		Me._Option2_7.UseVisualStyleBackColor = False
		Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_7, CType(7, Short))
		Me._Option1_7.Location = New System.Drawing.Point(16, 8)
		Me._Option1_7.Name = "_Option1_7"
		Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_7.Size = New System.Drawing.Size(25, 13)
		Me._Option1_7.TabIndex = 42
		Me._Option1_7.TabStop = True
		Me._Option1_7.Text = "Y"
		Me._Option1_7.UseVisualStyleBackColor = False
		Me._Picture1_8.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_8.Controls.Add(Me._Option2_8)
		Me._Picture1_8.Controls.Add(Me._Option1_8)
		Me._Picture1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_8, CType(8, Short))
		Me._Picture1_8.Location = New System.Drawing.Point(564, 343)
		Me._Picture1_8.Name = "_Picture1_8"
		Me._Picture1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_8.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_8.TabIndex = 38
		Me._Option2_8.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_8.Checked = True
		Me._Option2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_8, CType(8, Short))
		Me._Option2_8.Location = New System.Drawing.Point(48, 8)
		Me._Option2_8.Name = "_Option2_8"
		Me._Option2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_8.Size = New System.Drawing.Size(33, 13)
		Me._Option2_8.TabIndex = 40
		Me._Option2_8.TabStop = True
		Me._Option2_8.Text = "N"
		Me._Option2_8.UseVisualStyleBackColor = False
		Me._Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_8, CType(8, Short))
		Me._Option1_8.Location = New System.Drawing.Point(16, 8)
		Me._Option1_8.Name = "_Option1_8"
		Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_8.Size = New System.Drawing.Size(25, 13)
		Me._Option1_8.TabIndex = 39
		Me._Option1_8.TabStop = True
		Me._Option1_8.Text = "Y"
		Me._Option1_8.UseVisualStyleBackColor = False
		Me._Picture1_9.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_9.Controls.Add(Me._Option2_9)
		Me._Picture1_9.Controls.Add(Me._Option1_9)
		Me._Picture1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_9, CType(9, Short))
		Me._Picture1_9.Location = New System.Drawing.Point(564, 367)
		Me._Picture1_9.Name = "_Picture1_9"
		Me._Picture1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_9.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_9.TabIndex = 35
		Me._Option2_9.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_9.Checked = True
		Me._Option2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_9, CType(9, Short))
		Me._Option2_9.Location = New System.Drawing.Point(48, 8)
		Me._Option2_9.Name = "_Option2_9"
		Me._Option2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_9.Size = New System.Drawing.Size(33, 13)
		Me._Option2_9.TabIndex = 37
		Me._Option2_9.TabStop = True
		Me._Option2_9.Text = "N"
		Me._Option2_9.UseVisualStyleBackColor = False
		Me._Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_9, CType(9, Short))
		Me._Option1_9.Location = New System.Drawing.Point(16, 8)
		Me._Option1_9.Name = "_Option1_9"
		Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_9.Size = New System.Drawing.Size(25, 13)
		Me._Option1_9.TabIndex = 36
		Me._Option1_9.TabStop = True
		Me._Option1_9.Text = "Y"
		Me._Option1_9.UseVisualStyleBackColor = False
		Me._Picture1_10.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_10.Controls.Add(Me._Option2_10)
		Me._Picture1_10.Controls.Add(Me._Option1_10)
		Me._Picture1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_10, CType(10, Short))
		Me._Picture1_10.Location = New System.Drawing.Point(564, 391)
		Me._Picture1_10.Name = "_Picture1_10"
		Me._Picture1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_10.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_10.TabIndex = 32
		Me._Option2_10.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_10.Checked = True
		Me._Option2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_10, CType(10, Short))
		Me._Option2_10.Location = New System.Drawing.Point(48, 8)
		Me._Option2_10.Name = "_Option2_10"
		Me._Option2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_10.Size = New System.Drawing.Size(33, 13)
		Me._Option2_10.TabIndex = 34
		Me._Option2_10.TabStop = True
		Me._Option2_10.Text = "N"
		Me._Option2_10.UseVisualStyleBackColor = False
		Me._Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_10, CType(10, Short))
		Me._Option1_10.Location = New System.Drawing.Point(16, 8)
		Me._Option1_10.Name = "_Option1_10"
		Me._Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_10.Size = New System.Drawing.Size(25, 13)
		Me._Option1_10.TabIndex = 33
		Me._Option1_10.TabStop = True
		Me._Option1_10.Text = "Y"
		Me._Option1_10.UseVisualStyleBackColor = False
		Me._Picture1_11.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_11.Controls.Add(Me._Option2_11)
		Me._Picture1_11.Controls.Add(Me._Option1_11)
		Me._Picture1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_11, CType(11, Short))
		Me._Picture1_11.Location = New System.Drawing.Point(564, 415)
		Me._Picture1_11.Name = "_Picture1_11"
		Me._Picture1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_11.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_11.TabIndex = 29
		Me._Option2_11.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_11.Checked = True
		Me._Option2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_11, CType(11, Short))
		Me._Option2_11.Location = New System.Drawing.Point(48, 8)
		Me._Option2_11.Name = "_Option2_11"
		Me._Option2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_11.Size = New System.Drawing.Size(33, 13)
		Me._Option2_11.TabIndex = 31
		Me._Option2_11.TabStop = True
		Me._Option2_11.Text = "N"
		Me._Option2_11.UseVisualStyleBackColor = False
		Me._Option1_11.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_11, CType(11, Short))
		Me._Option1_11.Location = New System.Drawing.Point(16, 8)
		Me._Option1_11.Name = "_Option1_11"
		Me._Option1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_11.Size = New System.Drawing.Size(25, 13)
		Me._Option1_11.TabIndex = 30
		Me._Option1_11.TabStop = True
		Me._Option1_11.Text = "Y"
		Me._Option1_11.UseVisualStyleBackColor = False
		Me._Picture1_12.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_12.Controls.Add(Me._Option2_12)
		Me._Picture1_12.Controls.Add(Me._Option1_12)
		Me._Picture1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_12, CType(12, Short))
		Me._Picture1_12.Location = New System.Drawing.Point(564, 439)
		Me._Picture1_12.Name = "_Picture1_12"
		Me._Picture1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_12.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_12.TabIndex = 26
		Me._Option2_12.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_12.Checked = True
		Me._Option2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_12, CType(12, Short))
		Me._Option2_12.Location = New System.Drawing.Point(48, 8)
		Me._Option2_12.Name = "_Option2_12"
		Me._Option2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_12.Size = New System.Drawing.Size(33, 13)
		Me._Option2_12.TabIndex = 28
		Me._Option2_12.TabStop = True
		Me._Option2_12.Text = "N"
		Me._Option2_12.UseVisualStyleBackColor = False
		Me._Option1_12.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_12, CType(12, Short))
		Me._Option1_12.Location = New System.Drawing.Point(16, 8)
		Me._Option1_12.Name = "_Option1_12"
		Me._Option1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_12.Size = New System.Drawing.Size(25, 13)
		Me._Option1_12.TabIndex = 27
		Me._Option1_12.TabStop = True
		Me._Option1_12.Text = "Y"
		Me._Option1_12.UseVisualStyleBackColor = False
		Me._Picture1_13.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_13.Controls.Add(Me._Option2_13)
		Me._Picture1_13.Controls.Add(Me._Option1_13)
		Me._Picture1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_13, CType(13, Short))
		Me._Picture1_13.Location = New System.Drawing.Point(564, 463)
		Me._Picture1_13.Name = "_Picture1_13"
		Me._Picture1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_13.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_13.TabIndex = 23
		Me._Option2_13.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_13.Checked = True
		Me._Option2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_13, CType(13, Short))
		Me._Option2_13.Location = New System.Drawing.Point(48, 8)
		Me._Option2_13.Name = "_Option2_13"
		Me._Option2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_13.Size = New System.Drawing.Size(33, 13)
		Me._Option2_13.TabIndex = 25
		Me._Option2_13.TabStop = True
		Me._Option2_13.Text = "N"
		Me._Option2_13.UseVisualStyleBackColor = False
		Me._Option1_13.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_13, CType(13, Short))
		Me._Option1_13.Location = New System.Drawing.Point(16, 8)
		Me._Option1_13.Name = "_Option1_13"
		Me._Option1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_13.Size = New System.Drawing.Size(25, 13)
		Me._Option1_13.TabIndex = 24
		Me._Option1_13.TabStop = True
		Me._Option1_13.Text = "Y"
		Me._Option1_13.UseVisualStyleBackColor = False
		Me._Picture1_14.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Picture1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_14.Controls.Add(Me._Option2_14)
		Me._Picture1_14.Controls.Add(Me._Option1_14)
		Me._Picture1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.SetIndex(Me._Picture1_14, CType(14, Short))
		Me._Picture1_14.Location = New System.Drawing.Point(564, 487)
		Me._Picture1_14.Name = "_Picture1_14"
		Me._Picture1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_14.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_14.TabIndex = 20
		Me._Option2_14.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option2_14.Checked = True
		Me._Option2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option2.SetIndex(Me._Option2_14, CType(14, Short))
		Me._Option2_14.Location = New System.Drawing.Point(48, 8)
		Me._Option2_14.Name = "_Option2_14"
		Me._Option2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_14.Size = New System.Drawing.Size(33, 13)
		Me._Option2_14.TabIndex = 22
		Me._Option2_14.TabStop = True
		Me._Option2_14.Text = "N"
		Me._Option2_14.UseVisualStyleBackColor = False
		Me._Option1_14.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._Option1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.SetIndex(Me._Option1_14, CType(14, Short))
		Me._Option1_14.Location = New System.Drawing.Point(16, 8)
		Me._Option1_14.Name = "_Option1_14"
		Me._Option1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_14.Size = New System.Drawing.Size(25, 13)
		Me._Option1_14.TabIndex = 21
		Me._Option1_14.TabStop = True
		Me._Option1_14.Text = "Y"
		Me._Option1_14.UseVisualStyleBackColor = False
		Me.help.BackColor = System.Drawing.SystemColors.Control
		Me.help.Cursor = System.Windows.Forms.Cursors.Default
		Me.help.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.help.Location = New System.Drawing.Point(448, 520)
		Me.help.Name = "help"
		Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.help.Size = New System.Drawing.Size(73, 33)
		Me.help.TabIndex = 19
		Me.help.Text = "Help"
		Me.help.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(216, 520)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(65, 33)
		Me.Command1.TabIndex = 17
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.ClientSize = New System.Drawing.Size(830, 588)
		Me.Controls.Add(Me.back)
		Me.Controls.Add(Me.Next_Renamed)
		Me.Controls.Add(Me.procnum)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._lpnm_14)
		Me.Controls.Add(Me._lpnm_13)
		Me.Controls.Add(Me._lpnm_12)
		Me.Controls.Add(Me._lpnm_11)
		Me.Controls.Add(Me._lpnm_10)
		Me.Controls.Add(Me._lpnm_9)
		Me.Controls.Add(Me._lpnm_8)
		Me.Controls.Add(Me._lpnm_7)
		Me.Controls.Add(Me._lpnm_6)
		Me.Controls.Add(Me._lpnm_5)
		Me.Controls.Add(Me._lpnm_4)
		Me.Controls.Add(Me._lpnm_3)
		Me.Controls.Add(Me._lpnm_2)
		Me.Controls.Add(Me._lpnm_1)
		Me.Controls.Add(Me._lpnm_0)
		Me.Controls.Add(Me._Picture3_14)
		Me.Controls.Add(Me._Picture3_13)
		Me.Controls.Add(Me._Picture3_12)
		Me.Controls.Add(Me._Picture3_11)
		Me.Controls.Add(Me._Picture3_10)
		Me.Controls.Add(Me._Picture3_9)
		Me.Controls.Add(Me._Picture3_8)
		Me.Controls.Add(Me._Picture3_7)
		Me.Controls.Add(Me._Picture3_6)
		Me.Controls.Add(Me._Picture3_5)
		Me.Controls.Add(Me._Picture3_4)
		Me.Controls.Add(Me._Picture3_3)
		Me.Controls.Add(Me._Picture3_2)
		Me.Controls.Add(Me._Picture3_1)
		Me.Controls.Add(Me._Picture3_0)
		Me.Controls.Add(Me._label1_10)
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me._label1_9)
		Me.Controls.Add(Me._label1_8)
		Me.Controls.Add(Me._label1_7)
		Me.Controls.Add(Me.lcpunm)
		Me.Controls.Add(Me.lcpspeed)
		Me.Controls.Add(Me.lcpnums)
		Me.Controls.Add(Me._LCPUNUM_0)
		Me.Controls.Add(Me._lpwt_0)
		Me.Controls.Add(Me._LPMIPS_1)
		Me.Controls.Add(Me.lpohper)
		Me.Controls.Add(Me._LCPUNUM_1)
		Me.Controls.Add(Me._LCPUNUM_2)
		Me.Controls.Add(Me._LCPUNUM_3)
		Me.Controls.Add(Me._LCPUNUM_4)
		Me.Controls.Add(Me._LCPUNUM_5)
		Me.Controls.Add(Me._lpwt_1)
		Me.Controls.Add(Me._lpwt_2)
		Me.Controls.Add(Me._lpwt_3)
		Me.Controls.Add(Me._lpwt_4)
		Me.Controls.Add(Me._lpwt_5)
		Me.Controls.Add(Me._LPMIPS_2)
		Me.Controls.Add(Me._LPMIPS_3)
		Me.Controls.Add(Me._LPMIPS_4)
		Me.Controls.Add(Me._LPMIPS_5)
		Me.Controls.Add(Me._LPMIPS_0)
		Me.Controls.Add(Me._LPMIPS_6)
		Me.Controls.Add(Me._lpwt_6)
		Me.Controls.Add(Me._LCPUNUM_6)
		Me.Controls.Add(Me._LPMIPS_7)
		Me.Controls.Add(Me._lpwt_7)
		Me.Controls.Add(Me._LCPUNUM_7)
		Me.Controls.Add(Me._LPMIPS_8)
		Me.Controls.Add(Me._lpwt_8)
		Me.Controls.Add(Me._LCPUNUM_8)
		Me.Controls.Add(Me._LPMIPS_9)
		Me.Controls.Add(Me._lpwt_9)
		Me.Controls.Add(Me._LCPUNUM_9)
		Me.Controls.Add(Me._LPMIPS_10)
		Me.Controls.Add(Me._lpwt_10)
		Me.Controls.Add(Me._LCPUNUM_10)
		Me.Controls.Add(Me._LPMIPS_11)
		Me.Controls.Add(Me._lpwt_11)
		Me.Controls.Add(Me._LCPUNUM_11)
		Me.Controls.Add(Me._LPMIPS_12)
		Me.Controls.Add(Me._lpwt_12)
		Me.Controls.Add(Me._LCPUNUM_12)
		Me.Controls.Add(Me._LPMIPS_13)
		Me.Controls.Add(Me._lpwt_13)
		Me.Controls.Add(Me._LCPUNUM_13)
		Me.Controls.Add(Me._LPMIPS_14)
		Me.Controls.Add(Me._lpwt_14)
		Me.Controls.Add(Me._LCPUNUM_14)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_4)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me._label1_6)
		Me.Controls.Add(Me._LPNUM_0)
		Me.Controls.Add(Me._LPNUM_1)
		Me.Controls.Add(Me._LPNUM_2)
		Me.Controls.Add(Me._LPNUM_3)
		Me.Controls.Add(Me._LPNUM_4)
		Me.Controls.Add(Me._LPNUM_5)
		Me.Controls.Add(Me._LPNUM_6)
		Me.Controls.Add(Me._LPNUM_7)
		Me.Controls.Add(Me._LPNUM_8)
		Me.Controls.Add(Me._LPNUM_9)
		Me.Controls.Add(Me._LPNUM_10)
		Me.Controls.Add(Me._LPNUM_11)
		Me.Controls.Add(Me._LPNUM_12)
		Me.Controls.Add(Me._LPNUM_13)
		Me.Controls.Add(Me._LPNUM_14)
		Me.Controls.Add(Me._Picture1_0)
		Me.Controls.Add(Me._Picture1_1)
		Me.Controls.Add(Me._Picture1_2)
		Me.Controls.Add(Me._Picture1_3)
		Me.Controls.Add(Me._Picture1_4)
		Me.Controls.Add(Me._Picture1_5)
		Me.Controls.Add(Me._Picture1_6)
		Me.Controls.Add(Me._Picture1_7)
		Me.Controls.Add(Me._Picture1_8)
		Me.Controls.Add(Me._Picture1_9)
		Me.Controls.Add(Me._Picture1_10)
		Me.Controls.Add(Me._Picture1_11)
		Me.Controls.Add(Me._Picture1_12)
		Me.Controls.Add(Me._Picture1_13)
		Me.Controls.Add(Me._Picture1_14)
		Me.Controls.Add(Me.help)
		Me.Controls.Add(Me.Command1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(9, 22)
		Me.Name = "zmilpar"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Multi Image ZAAP LPAR Definition Screen"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._Picture3_14.ResumeLayout(False)
		Me._Picture3_13.ResumeLayout(False)
		Me._Picture3_12.ResumeLayout(False)
		Me._Picture3_11.ResumeLayout(False)
		Me._Picture3_10.ResumeLayout(False)
		Me._Picture3_9.ResumeLayout(False)
		Me._Picture3_8.ResumeLayout(False)
		Me._Picture3_7.ResumeLayout(False)
		Me._Picture3_6.ResumeLayout(False)
		Me._Picture3_5.ResumeLayout(False)
		Me._Picture3_4.ResumeLayout(False)
		Me._Picture3_3.ResumeLayout(False)
		Me._Picture3_2.ResumeLayout(False)
		Me._Picture3_1.ResumeLayout(False)
		Me._Picture3_0.ResumeLayout(False)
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
		CType(Me.LCPUNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPMIPS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
