Partial Class incllpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Option1_33.Name = "_Option1_33"
		Me._Option1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_33.Size = New System.Drawing.Size(25, 13)
		Me._Option1_33.TabIndex = 165
		Me._Option1_33.TabStop = True
		Me._Option1_33.Text = "Y"
		Me._Option1_33.UseVisualStyleBackColor = False
		Me._Option2_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_33.Checked = True
		Me._Option2_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_33.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_33, CType(33, Short))
		Me._Option2_33.Location = New System.Drawing.Point(32, 8)
		Me._Option2_33.Name = "_Option2_33"
		Me._Option2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_33.Size = New System.Drawing.Size(33, 13)
		Me._Option2_33.TabIndex = 164
		Me._Option2_33.TabStop = True
		Me._Option2_33.Text = "N"
		Me._Option2_33.UseVisualStyleBackColor = False
		Me._Picture1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_32.Controls.Add(_Option1_32)
		Me._Picture1_32.Controls.Add(_Option2_32)
		Me._Picture1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_32, CType(32, Short))
		Me._Picture1_32.Location = New System.Drawing.Point(520, 152)
		Me._Picture1_32.Name = "_Picture1_32"
		Me._Picture1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_32.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_32.TabIndex = 160
		Me._Option1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_32.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_32, CType(32, Short))
		Me._Option1_32.Location = New System.Drawing.Point(0, 8)
		Me._Option1_32.Name = "_Option1_32"
		Me._Option1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_32.Size = New System.Drawing.Size(25, 13)
		Me._Option1_32.TabIndex = 162
		Me._Option1_32.TabStop = True
		Me._Option1_32.Text = "Y"
		Me._Option1_32.UseVisualStyleBackColor = False
		Me._Option2_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_32.Checked = True
		Me._Option2_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_32.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_32, CType(32, Short))
		Me._Option2_32.Location = New System.Drawing.Point(32, 8)
		Me._Option2_32.Name = "_Option2_32"
		Me._Option2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_32.Size = New System.Drawing.Size(33, 13)
		Me._Option2_32.TabIndex = 161
		Me._Option2_32.TabStop = True
		Me._Option2_32.Text = "N"
		Me._Option2_32.UseVisualStyleBackColor = False
		Me._Picture1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_31.Controls.Add(_Option1_31)
		Me._Picture1_31.Controls.Add(_Option2_31)
		Me._Picture1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_31, CType(31, Short))
		Me._Picture1_31.Location = New System.Drawing.Point(520, 128)
		Me._Picture1_31.Name = "_Picture1_31"
		Me._Picture1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_31.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_31.TabIndex = 157
		Me._Option1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_31.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_31, CType(31, Short))
		Me._Option1_31.Location = New System.Drawing.Point(0, 8)
		Me._Option1_31.Name = "_Option1_31"
		Me._Option1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_31.Size = New System.Drawing.Size(25, 13)
		Me._Option1_31.TabIndex = 159
		Me._Option1_31.TabStop = True
		Me._Option1_31.Text = "Y"
		Me._Option1_31.UseVisualStyleBackColor = False
		Me._Option2_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_31.Checked = True
		Me._Option2_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_31.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_31, CType(31, Short))
		Me._Option2_31.Location = New System.Drawing.Point(32, 8)
		Me._Option2_31.Name = "_Option2_31"
		Me._Option2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_31.Size = New System.Drawing.Size(33, 13)
		Me._Option2_31.TabIndex = 158
		Me._Option2_31.TabStop = True
		Me._Option2_31.Text = "N"
		Me._Option2_31.UseVisualStyleBackColor = False
		Me._Picture1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_30.Controls.Add(_Option2_30)
		Me._Picture1_30.Controls.Add(_Option1_30)
		Me._Picture1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_30, CType(30, Short))
		Me._Picture1_30.Location = New System.Drawing.Point(520, 104)
		Me._Picture1_30.Name = "_Picture1_30"
		Me._Picture1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_30.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_30.TabIndex = 154
		Me._Option2_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_30.Checked = True
		Me._Option2_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_30.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_30, CType(30, Short))
		Me._Option2_30.Location = New System.Drawing.Point(32, 8)
		Me._Option2_30.Name = "_Option2_30"
		Me._Option2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_30.Size = New System.Drawing.Size(33, 13)
		Me._Option2_30.TabIndex = 156
		Me._Option2_30.TabStop = True
		Me._Option2_30.Text = "N"
		Me._Option2_30.UseVisualStyleBackColor = False
		Me._Option1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_30.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_30, CType(30, Short))
		Me._Option1_30.Location = New System.Drawing.Point(0, 8)
		Me._Option1_30.Name = "_Option1_30"
		Me._Option1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_30.Size = New System.Drawing.Size(25, 13)
		Me._Option1_30.TabIndex = 155
		Me._Option1_30.TabStop = True
		Me._Option1_30.Text = "Y"
		Me._Option1_30.UseVisualStyleBackColor = False
		Me._Picture1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_29.Controls.Add(_Option2_29)
		Me._Picture1_29.Controls.Add(_Option1_29)
		Me._Picture1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_29, CType(29, Short))
		Me._Picture1_29.Location = New System.Drawing.Point(320, 440)
		Me._Picture1_29.Name = "_Picture1_29"
		Me._Picture1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_29.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_29.TabIndex = 151
		Me._Option2_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_29.Checked = True
		Me._Option2_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_29.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_29, CType(29, Short))
		Me._Option2_29.Location = New System.Drawing.Point(32, 8)
		Me._Option2_29.Name = "_Option2_29"
		Me._Option2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_29.Size = New System.Drawing.Size(33, 13)
		Me._Option2_29.TabIndex = 153
		Me._Option2_29.TabStop = True
		Me._Option2_29.Text = "N"
		Me._Option2_29.UseVisualStyleBackColor = False
		Me._Option1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_29.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_29, CType(29, Short))
		Me._Option1_29.Location = New System.Drawing.Point(0, 8)
		Me._Option1_29.Name = "_Option1_29"
		Me._Option1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_29.Size = New System.Drawing.Size(25, 13)
		Me._Option1_29.TabIndex = 152
		Me._Option1_29.TabStop = True
		Me._Option1_29.Text = "Y"
		Me._Option1_29.UseVisualStyleBackColor = False
		Me._Picture1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_28.Controls.Add(_Option2_28)
		Me._Picture1_28.Controls.Add(_Option1_28)
		Me._Picture1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_28, CType(28, Short))
		Me._Picture1_28.Location = New System.Drawing.Point(320, 416)
		Me._Picture1_28.Name = "_Picture1_28"
		Me._Picture1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_28.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_28.TabIndex = 148
		Me._Option2_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_28.Checked = True
		Me._Option2_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_28.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_28, CType(28, Short))
		Me._Option2_28.Location = New System.Drawing.Point(32, 8)
		Me._Option2_28.Name = "_Option2_28"
		Me._Option2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_28.Size = New System.Drawing.Size(33, 13)
		Me._Option2_28.TabIndex = 150
		Me._Option2_28.TabStop = True
		Me._Option2_28.Text = "N"
		Me._Option2_28.UseVisualStyleBackColor = False
		Me._Option1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_28.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_28, CType(28, Short))
		Me._Option1_28.Location = New System.Drawing.Point(0, 8)
		Me._Option1_28.Name = "_Option1_28"
		Me._Option1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_28.Size = New System.Drawing.Size(25, 13)
		Me._Option1_28.TabIndex = 149
		Me._Option1_28.TabStop = True
		Me._Option1_28.Text = "Y"
		Me._Option1_28.UseVisualStyleBackColor = False
		Me._Picture1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_27.Controls.Add(_Option1_27)
		Me._Picture1_27.Controls.Add(_Option2_27)
		Me._Picture1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_27, CType(27, Short))
		Me._Picture1_27.Location = New System.Drawing.Point(320, 392)
		Me._Picture1_27.Name = "_Picture1_27"
		Me._Picture1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_27.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_27.TabIndex = 145
		Me._Option1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_27.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_27, CType(27, Short))
		Me._Option1_27.Location = New System.Drawing.Point(0, 8)
		Me._Option1_27.Name = "_Option1_27"
		Me._Option1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_27.Size = New System.Drawing.Size(25, 13)
		Me._Option1_27.TabIndex = 147
		Me._Option1_27.TabStop = True
		Me._Option1_27.Text = "Y"
		Me._Option1_27.UseVisualStyleBackColor = False
		Me._Option2_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_27.Checked = True
		Me._Option2_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_27.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_27, CType(27, Short))
		Me._Option2_27.Location = New System.Drawing.Point(32, 8)
		Me._Option2_27.Name = "_Option2_27"
		Me._Option2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_27.Size = New System.Drawing.Size(33, 13)
		Me._Option2_27.TabIndex = 146
		Me._Option2_27.TabStop = True
		Me._Option2_27.Text = "N"
		Me._Option2_27.UseVisualStyleBackColor = False
		Me._Picture1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_26.Controls.Add(_Option2_26)
		Me._Picture1_26.Controls.Add(_Option1_26)
		Me._Picture1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_26, CType(26, Short))
		Me._Picture1_26.Location = New System.Drawing.Point(320, 368)
		Me._Picture1_26.Name = "_Picture1_26"
		Me._Picture1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_26.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_26.TabIndex = 142
		Me._Option2_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_26.Checked = True
		Me._Option2_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_26.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_26, CType(26, Short))
		Me._Option2_26.Location = New System.Drawing.Point(32, 8)
		Me._Option2_26.Name = "_Option2_26"
		Me._Option2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_26.Size = New System.Drawing.Size(33, 13)
		Me._Option2_26.TabIndex = 144
		Me._Option2_26.TabStop = True
		Me._Option2_26.Text = "N"
		Me._Option2_26.UseVisualStyleBackColor = False
		Me._Option1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_26.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_26, CType(26, Short))
		Me._Option1_26.Location = New System.Drawing.Point(0, 8)
		Me._Option1_26.Name = "_Option1_26"
		Me._Option1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_26.Size = New System.Drawing.Size(25, 13)
		Me._Option1_26.TabIndex = 143
		Me._Option1_26.TabStop = True
		Me._Option1_26.Text = "Y"
		Me._Option1_26.UseVisualStyleBackColor = False
		Me._Picture1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_25.Controls.Add(_Option2_25)
		Me._Picture1_25.Controls.Add(_Option1_25)
		Me._Picture1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_25, CType(25, Short))
		Me._Picture1_25.Location = New System.Drawing.Point(320, 344)
		Me._Picture1_25.Name = "_Picture1_25"
		Me._Picture1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_25.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_25.TabIndex = 139
		Me._Option2_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_25.Checked = True
		Me._Option2_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_25.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_25, CType(25, Short))
		Me._Option2_25.Location = New System.Drawing.Point(32, 8)
		Me._Option2_25.Name = "_Option2_25"
		Me._Option2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_25.Size = New System.Drawing.Size(33, 13)
		Me._Option2_25.TabIndex = 141
		Me._Option2_25.TabStop = True
		Me._Option2_25.Text = "N"
		Me._Option2_25.UseVisualStyleBackColor = False
		Me._Option1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_25.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_25, CType(25, Short))
		Me._Option1_25.Location = New System.Drawing.Point(0, 8)
		Me._Option1_25.Name = "_Option1_25"
		Me._Option1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_25.Size = New System.Drawing.Size(25, 13)
		Me._Option1_25.TabIndex = 140
		Me._Option1_25.TabStop = True
		Me._Option1_25.Text = "Y"
		Me._Option1_25.UseVisualStyleBackColor = False
		Me._LPNUM_24.AcceptsReturn = True
		Me._LPNUM_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_24.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_24.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_24.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_24, CType(24, Short))
		Me._LPNUM_24.Location = New System.Drawing.Point(200, 328)
		Me._LPNUM_24.MaxLength = 80
		Me._LPNUM_24.Name = "_LPNUM_24"
		Me._LPNUM_24.ReadOnly = True
		Me._LPNUM_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_24.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_24.TabIndex = 138
		Me._LPNUM_24.TabStop = False
		Me._LPNUM_24.Text = "# 2"
		Me._LPNUM_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._lpnm_24.AcceptsReturn = True
		Me._lpnm_24.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_24.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_24, CType(24, Short))
		Me._lpnm_24.Location = New System.Drawing.Point(232, 320)
		Me._lpnm_24.MaxLength = 16
		Me._lpnm_24.Name = "_lpnm_24"
		Me._lpnm_24.ReadOnly = True
		Me._lpnm_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_24.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_24.TabIndex = 137
		Me._lpnm_24.Text = "lparnm"
		Me._Picture1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_24.Controls.Add(_Option2_24)
		Me._Picture1_24.Controls.Add(_Option1_24)
		Me._Picture1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_24, CType(24, Short))
		Me._Picture1_24.Location = New System.Drawing.Point(320, 320)
		Me._Picture1_24.Name = "_Picture1_24"
		Me._Picture1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_24.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_24.TabIndex = 134
		Me._Option2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_24.Checked = True
		Me._Option2_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_24.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_24, CType(24, Short))
		Me._Option2_24.Location = New System.Drawing.Point(32, 8)
		Me._Option2_24.Name = "_Option2_24"
		Me._Option2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_24.Size = New System.Drawing.Size(33, 13)
		Me._Option2_24.TabIndex = 136
		Me._Option2_24.TabStop = True
		Me._Option2_24.Text = "N"
		Me._Option2_24.UseVisualStyleBackColor = False
		Me._Option1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_24.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_24, CType(24, Short))
		Me._Option1_24.Location = New System.Drawing.Point(0, 8)
		Me._Option1_24.Name = "_Option1_24"
		Me._Option1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_24.Size = New System.Drawing.Size(25, 13)
		Me._Option1_24.TabIndex = 135
		Me._Option1_24.TabStop = True
		Me._Option1_24.Text = "Y"
		Me._Option1_24.UseVisualStyleBackColor = False
		Me._LPNUM_23.AcceptsReturn = True
		Me._LPNUM_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_23.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_23.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_23.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_23, CType(23, Short))
		Me._LPNUM_23.Location = New System.Drawing.Point(200, 304)
		Me._LPNUM_23.MaxLength = 80
		Me._LPNUM_23.Name = "_LPNUM_23"
		Me._LPNUM_23.ReadOnly = True
		Me._LPNUM_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_23.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_23.TabIndex = 133
		Me._LPNUM_23.TabStop = False
		Me._LPNUM_23.Text = "# 12"
		Me._LPNUM_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_22.AcceptsReturn = True
		Me._LPNUM_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_22.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_22.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_22.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_22, CType(22, Short))
		Me._LPNUM_22.Location = New System.Drawing.Point(200, 280)
		Me._LPNUM_22.MaxLength = 80
		Me._LPNUM_22.Name = "_LPNUM_22"
		Me._LPNUM_22.ReadOnly = True
		Me._LPNUM_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_22.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_22.TabIndex = 132
		Me._LPNUM_22.TabStop = False
		Me._LPNUM_22.Text = "# 11"
		Me._LPNUM_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_21.AcceptsReturn = True
		Me._LPNUM_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_21.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_21.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_21.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_21, CType(21, Short))
		Me._LPNUM_21.Location = New System.Drawing.Point(200, 256)
		Me._LPNUM_21.MaxLength = 80
		Me._LPNUM_21.Name = "_LPNUM_21"
		Me._LPNUM_21.ReadOnly = True
		Me._LPNUM_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_21.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_21.TabIndex = 131
		Me._LPNUM_21.TabStop = False
		Me._LPNUM_21.Text = "# 10"
		Me._LPNUM_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_20.AcceptsReturn = True
		Me._LPNUM_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_20.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_20.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_20.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_20, CType(20, Short))
		Me._LPNUM_20.Location = New System.Drawing.Point(200, 232)
		Me._LPNUM_20.MaxLength = 80
		Me._LPNUM_20.Name = "_LPNUM_20"
		Me._LPNUM_20.ReadOnly = True
		Me._LPNUM_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_20.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_20.TabIndex = 130
		Me._LPNUM_20.TabStop = False
		Me._LPNUM_20.Text = "# 9"
		Me._LPNUM_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_19.AcceptsReturn = True
		Me._LPNUM_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_19.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_19, CType(19, Short))
		Me._LPNUM_19.Location = New System.Drawing.Point(200, 208)
		Me._LPNUM_19.MaxLength = 80
		Me._LPNUM_19.Name = "_LPNUM_19"
		Me._LPNUM_19.ReadOnly = True
		Me._LPNUM_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_19.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_19.TabIndex = 129
		Me._LPNUM_19.TabStop = False
		Me._LPNUM_19.Text = "# 8"
		Me._LPNUM_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_18.AcceptsReturn = True
		Me._LPNUM_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_18.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_18, CType(18, Short))
		Me._LPNUM_18.Location = New System.Drawing.Point(200, 184)
		Me._LPNUM_18.MaxLength = 80
		Me._LPNUM_18.Name = "_LPNUM_18"
		Me._LPNUM_18.ReadOnly = True
		Me._LPNUM_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_18.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_18.TabIndex = 128
		Me._LPNUM_18.TabStop = False
		Me._LPNUM_18.Text = "# 7"
		Me._LPNUM_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_17.AcceptsReturn = True
		Me._LPNUM_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_17.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_17, CType(17, Short))
		Me._LPNUM_17.Location = New System.Drawing.Point(200, 160)
		Me._LPNUM_17.MaxLength = 80
		Me._LPNUM_17.Name = "_LPNUM_17"
		Me._LPNUM_17.ReadOnly = True
		Me._LPNUM_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_17.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_17.TabIndex = 127
		Me._LPNUM_17.TabStop = False
		Me._LPNUM_17.Text = "# 6"
		Me._LPNUM_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_16.AcceptsReturn = True
		Me._LPNUM_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_16.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_16, CType(16, Short))
		Me._LPNUM_16.Location = New System.Drawing.Point(200, 136)
		Me._LPNUM_16.MaxLength = 80
		Me._LPNUM_16.Name = "_LPNUM_16"
		Me._LPNUM_16.ReadOnly = True
		Me._LPNUM_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_16.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_16.TabIndex = 126
		Me._LPNUM_16.TabStop = False
		Me._LPNUM_16.Text = "# 5"
		Me._LPNUM_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_15.AcceptsReturn = True
		Me._LPNUM_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_15.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_15, CType(15, Short))
		Me._LPNUM_15.Location = New System.Drawing.Point(200, 112)
		Me._LPNUM_15.MaxLength = 80
		Me._LPNUM_15.Name = "_LPNUM_15"
		Me._LPNUM_15.ReadOnly = True
		Me._LPNUM_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_15.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_15.TabIndex = 125
		Me._LPNUM_15.TabStop = False
		Me._LPNUM_15.Text = "# 4"
		Me._LPNUM_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_14.AcceptsReturn = True
		Me._LPNUM_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_14.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_14, CType(14, Short))
		Me._LPNUM_14.Location = New System.Drawing.Point(0, 448)
		Me._LPNUM_14.MaxLength = 80
		Me._LPNUM_14.Name = "_LPNUM_14"
		Me._LPNUM_14.ReadOnly = True
		Me._LPNUM_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_14.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_14.TabIndex = 124
		Me._LPNUM_14.TabStop = False
		Me._LPNUM_14.Text = "# 3"
		Me._LPNUM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LPNUM_13.AcceptsReturn = True
		Me._LPNUM_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_13.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(_LPNUM_13, CType(13, Short))
		Me._LPNUM_13.Location = New System.Drawing.Point(0, 424)
		Me._LPNUM_13.MaxLength = 80
		Me._LPNUM_13.Name = "_LPNUM_13"
		Me._LPNUM_13.ReadOnly = True
		Me._LPNUM_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_13.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_13.TabIndex = 123
		Me._LPNUM_13.TabStop = False
		Me._LPNUM_13.Text = "# 2"
		Me._LPNUM_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._lpnm_23.AcceptsReturn = True
		Me._lpnm_23.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_23.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_23, CType(23, Short))
		Me._lpnm_23.Location = New System.Drawing.Point(232, 296)
		Me._lpnm_23.MaxLength = 16
		Me._lpnm_23.Name = "_lpnm_23"
		Me._lpnm_23.ReadOnly = True
		Me._lpnm_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_23.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_23.TabIndex = 122
		Me._lpnm_23.Text = "lparnm"
		Me._lpnm_22.AcceptsReturn = True
		Me._lpnm_22.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_22.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_22, CType(22, Short))
		Me._lpnm_22.Location = New System.Drawing.Point(232, 272)
		Me._lpnm_22.MaxLength = 16
		Me._lpnm_22.Name = "_lpnm_22"
		Me._lpnm_22.ReadOnly = True
		Me._lpnm_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_22.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_22.TabIndex = 121
		Me._lpnm_22.Text = "lparnm"
		Me._lpnm_21.AcceptsReturn = True
		Me._lpnm_21.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_21.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_21, CType(21, Short))
		Me._lpnm_21.Location = New System.Drawing.Point(232, 248)
		Me._lpnm_21.MaxLength = 16
		Me._lpnm_21.Name = "_lpnm_21"
		Me._lpnm_21.ReadOnly = True
		Me._lpnm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_21.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_21.TabIndex = 120
		Me._lpnm_21.Text = "lparnm"
		Me._lpnm_20.AcceptsReturn = True
		Me._lpnm_20.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_20.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_20, CType(20, Short))
		Me._lpnm_20.Location = New System.Drawing.Point(232, 224)
		Me._lpnm_20.MaxLength = 16
		Me._lpnm_20.Name = "_lpnm_20"
		Me._lpnm_20.ReadOnly = True
		Me._lpnm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_20.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_20.TabIndex = 119
		Me._lpnm_20.Text = "lparnm"
		Me._lpnm_19.AcceptsReturn = True
		Me._lpnm_19.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_19.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_19, CType(19, Short))
		Me._lpnm_19.Location = New System.Drawing.Point(232, 200)
		Me._lpnm_19.MaxLength = 16
		Me._lpnm_19.Name = "_lpnm_19"
		Me._lpnm_19.ReadOnly = True
		Me._lpnm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_19.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_19.TabIndex = 118
		Me._lpnm_19.Text = "lparnm"
		Me._lpnm_18.AcceptsReturn = True
		Me._lpnm_18.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_18.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_18, CType(18, Short))
		Me._lpnm_18.Location = New System.Drawing.Point(232, 176)
		Me._lpnm_18.MaxLength = 16
		Me._lpnm_18.Name = "_lpnm_18"
		Me._lpnm_18.ReadOnly = True
		Me._lpnm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_18.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_18.TabIndex = 117
		Me._lpnm_18.Text = "lparnm"
		Me._lpnm_17.AcceptsReturn = True
		Me._lpnm_17.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_17.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_17, CType(17, Short))
		Me._lpnm_17.Location = New System.Drawing.Point(232, 152)
		Me._lpnm_17.MaxLength = 16
		Me._lpnm_17.Name = "_lpnm_17"
		Me._lpnm_17.ReadOnly = True
		Me._lpnm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_17.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_17.TabIndex = 116
		Me._lpnm_17.Text = "lparnm"
		Me._lpnm_16.AcceptsReturn = True
		Me._lpnm_16.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_16.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_16, CType(16, Short))
		Me._lpnm_16.Location = New System.Drawing.Point(232, 128)
		Me._lpnm_16.MaxLength = 16
		Me._lpnm_16.Name = "_lpnm_16"
		Me._lpnm_16.ReadOnly = True
		Me._lpnm_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_16.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_16.TabIndex = 115
		Me._lpnm_16.Text = "lparnm"
		Me._lpnm_15.AcceptsReturn = True
		Me._lpnm_15.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_15.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_15, CType(15, Short))
		Me._lpnm_15.Location = New System.Drawing.Point(232, 104)
		Me._lpnm_15.MaxLength = 16
		Me._lpnm_15.Name = "_lpnm_15"
		Me._lpnm_15.ReadOnly = True
		Me._lpnm_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_15.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_15.TabIndex = 114
		Me._lpnm_15.Text = "lparnm"
		Me._lpnm_14.AcceptsReturn = True
		Me._lpnm_14.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_14.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_14, CType(14, Short))
		Me._lpnm_14.Location = New System.Drawing.Point(32, 440)
		Me._lpnm_14.MaxLength = 16
		Me._lpnm_14.Name = "_lpnm_14"
		Me._lpnm_14.ReadOnly = True
		Me._lpnm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_14.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_14.TabIndex = 113
		Me._lpnm_14.Text = "lparnm"
		Me._lpnm_13.AcceptsReturn = True
		Me._lpnm_13.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_13.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(_lpnm_13, CType(13, Short))
		Me._lpnm_13.Location = New System.Drawing.Point(32, 416)
		Me._lpnm_13.MaxLength = 16
		Me._lpnm_13.Name = "_lpnm_13"
		Me._lpnm_13.ReadOnly = True
		Me._lpnm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_13.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_13.TabIndex = 112
		Me._lpnm_13.Text = "lparnm"
		Me._Picture1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_23.Controls.Add(_Option1_23)
		Me._Picture1_23.Controls.Add(_Option2_23)
		Me._Picture1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_23, CType(23, Short))
		Me._Picture1_23.Location = New System.Drawing.Point(320, 296)
		Me._Picture1_23.Name = "_Picture1_23"
		Me._Picture1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_23.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_23.TabIndex = 109
		Me._Option1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_23.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(_Option1_23, CType(23, Short))
		Me._Option1_23.Location = New System.Drawing.Point(0, 8)
		Me._Option1_23.Name = "_Option1_23"
		Me._Option1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_23.Size = New System.Drawing.Size(25, 13)
		Me._Option1_23.TabIndex = 111
		Me._Option1_23.TabStop = True
		Me._Option1_23.Text = "Y"
		Me._Option1_23.UseVisualStyleBackColor = False
		Me._Option2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_23.Checked = True
		Me._Option2_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_23.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_23, CType(23, Short))
		Me._Option2_23.Location = New System.Drawing.Point(32, 8)
		Me._Option2_23.Name = "_Option2_23"
		Me._Option2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_23.Size = New System.Drawing.Size(33, 13)
		Me._Option2_23.TabIndex = 110
		Me._Option2_23.TabStop = True
		Me._Option2_23.Text = "N"
		Me._Option2_23.UseVisualStyleBackColor = False
		Me._Picture1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_22.Controls.Add(_Option2_22)
		Me._Picture1_22.Controls.Add(_Option1_22)
		Me._Picture1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(_Picture1_22, CType(22, Short))
		Me._Picture1_22.Location = New System.Drawing.Point(320, 272)
		Me._Picture1_22.Name = "_Picture1_22"
		Me._Picture1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_22.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_22.TabIndex = 106
		Me._Option2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_22.Checked = True
		Me._Option2_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(_Option2_22, CType(22, Short))
		Me._Option2_22.Location = New System.Drawing.Point(32, 8)
		Me._Option2_22.Name = "_Option2_22"
		Me._Option2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
