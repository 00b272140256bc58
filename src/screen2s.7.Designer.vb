Partial Class screen2s
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._mult_1.BackColor = System.Drawing.SystemColors.Control
		Me._mult_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(Me._mult_1, CType(1, Short))
		Me._mult_1.Location = New System.Drawing.Point(352, 72)
		Me._mult_1.Name = "_mult_1"
		Me._mult_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_1.Size = New System.Drawing.Size(17, 25)
		Me._mult_1.TabIndex = 273
		Me._mult_1.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_1, "Click or press Enter to Display Multiplication Screen")
		Me._mult_1.UseVisualStyleBackColor = False
		Me._mult_1.Visible = False
		Me._mult_0.BackColor = System.Drawing.SystemColors.Control
		Me._mult_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(Me._mult_0, CType(0, Short))
		Me._mult_0.Location = New System.Drawing.Point(352, 48)
		Me._mult_0.Name = "_mult_0"
		Me._mult_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_0.Size = New System.Drawing.Size(17, 25)
		Me._mult_0.TabIndex = 272
		Me._mult_0.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_0, "Click or press Enter to Display Multiplication Screen")
		Me._mult_0.UseVisualStyleBackColor = False
		Me._mult_0.Visible = False
		Me._del_19.BackColor = System.Drawing.SystemColors.Control
		Me._del_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_19, CType(19, Short))
		Me._del_19.Location = New System.Drawing.Point(16, 504)
		Me._del_19.Name = "_del_19"
		Me._del_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_19.Size = New System.Drawing.Size(17, 25)
		Me._del_19.TabIndex = 269
		Me._del_19.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_19, "Click or press Enter to Delete this row")
		Me._del_19.UseVisualStyleBackColor = False
		Me._del_19.Visible = False
		Me._rep_19.BackColor = System.Drawing.SystemColors.Control
		Me._rep_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_19, CType(19, Short))
		Me._rep_19.Location = New System.Drawing.Point(40, 504)
		Me._rep_19.Name = "_rep_19"
		Me._rep_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_19.Size = New System.Drawing.Size(17, 25)
		Me._rep_19.TabIndex = 267
		Me._rep_19.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_19, "Click or press Enter to Replicate this row")
		Me._rep_19.UseVisualStyleBackColor = False
		Me._rep_19.Visible = False
		Me._del_18.BackColor = System.Drawing.SystemColors.Control
		Me._del_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_18, CType(18, Short))
		Me._del_18.Location = New System.Drawing.Point(16, 480)
		Me._del_18.Name = "_del_18"
		Me._del_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_18.Size = New System.Drawing.Size(17, 25)
		Me._del_18.TabIndex = 256
		Me._del_18.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_18, "Click or press Enter to Delete this row")
		Me._del_18.UseVisualStyleBackColor = False
		Me._del_18.Visible = False
		Me._rep_18.BackColor = System.Drawing.SystemColors.Control
		Me._rep_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_18, CType(18, Short))
		Me._rep_18.Location = New System.Drawing.Point(40, 480)
		Me._rep_18.Name = "_rep_18"
		Me._rep_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_18.Size = New System.Drawing.Size(17, 25)
		Me._rep_18.TabIndex = 254
		Me._rep_18.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_18, "Click or press Enter to Replicate this row")
		Me._rep_18.UseVisualStyleBackColor = False
		Me._rep_18.Visible = False
		Me._del_17.BackColor = System.Drawing.SystemColors.Control
		Me._del_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_17, CType(17, Short))
		Me._del_17.Location = New System.Drawing.Point(16, 456)
		Me._del_17.Name = "_del_17"
		Me._del_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_17.Size = New System.Drawing.Size(17, 25)
		Me._del_17.TabIndex = 243
		Me._del_17.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_17, "Click or press Enter to Delete this row")
		Me._del_17.UseVisualStyleBackColor = False
		Me._del_17.Visible = False
		Me._rep_17.BackColor = System.Drawing.SystemColors.Control
		Me._rep_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_17, CType(17, Short))
		Me._rep_17.Location = New System.Drawing.Point(40, 456)
		Me._rep_17.Name = "_rep_17"
		Me._rep_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_17.Size = New System.Drawing.Size(17, 25)
		Me._rep_17.TabIndex = 241
		Me._rep_17.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_17, "Click or press Enter to Replicate this row")
		Me._rep_17.UseVisualStyleBackColor = False
		Me._rep_17.Visible = False
		Me._del_16.BackColor = System.Drawing.SystemColors.Control
		Me._del_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_16, CType(16, Short))
		Me._del_16.Location = New System.Drawing.Point(16, 432)
		Me._del_16.Name = "_del_16"
		Me._del_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_16.Size = New System.Drawing.Size(17, 25)
		Me._del_16.TabIndex = 230
		Me._del_16.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_16, "Click or press Enter to Delete this row")
		Me._del_16.UseVisualStyleBackColor = False
		Me._del_16.Visible = False
		Me._rep_16.BackColor = System.Drawing.SystemColors.Control
		Me._rep_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_16, CType(16, Short))
		Me._rep_16.Location = New System.Drawing.Point(40, 432)
		Me._rep_16.Name = "_rep_16"
		Me._rep_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_16.Size = New System.Drawing.Size(17, 25)
		Me._rep_16.TabIndex = 228
		Me._rep_16.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_16, "Click or press Enter to Replicate this row")
		Me._rep_16.UseVisualStyleBackColor = False
		Me._rep_16.Visible = False
		Me._del_15.BackColor = System.Drawing.SystemColors.Control
		Me._del_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_15, CType(15, Short))
		Me._del_15.Location = New System.Drawing.Point(16, 408)
		Me._del_15.Name = "_del_15"
		Me._del_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_15.Size = New System.Drawing.Size(17, 25)
		Me._del_15.TabIndex = 217
		Me._del_15.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_15, "Click or press Enter to Delete this row")
		Me._del_15.UseVisualStyleBackColor = False
		Me._del_15.Visible = False
		Me._rep_15.BackColor = System.Drawing.SystemColors.Control
		Me._rep_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_15, CType(15, Short))
		Me._rep_15.Location = New System.Drawing.Point(40, 408)
		Me._rep_15.Name = "_rep_15"
		Me._rep_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_15.Size = New System.Drawing.Size(17, 25)
		Me._rep_15.TabIndex = 215
		Me._rep_15.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_15, "Click or press Enter to Replicate this row")
		Me._rep_15.UseVisualStyleBackColor = False
		Me._rep_15.Visible = False
		Me._rep_14.BackColor = System.Drawing.SystemColors.Control
		Me._rep_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_14, CType(14, Short))
		Me._rep_14.Location = New System.Drawing.Point(40, 384)
		Me._rep_14.Name = "_rep_14"
		Me._rep_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_14.Size = New System.Drawing.Size(17, 25)
		Me._rep_14.TabIndex = 205
		Me._rep_14.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_14, "Click or press Enter to Replicate this row")
		Me._rep_14.UseVisualStyleBackColor = False
		Me._rep_14.Visible = False
		Me._rep_13.BackColor = System.Drawing.SystemColors.Control
		Me._rep_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_13, CType(13, Short))
		Me._rep_13.Location = New System.Drawing.Point(40, 360)
		Me._rep_13.Name = "_rep_13"
		Me._rep_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_13.Size = New System.Drawing.Size(17, 25)
		Me._rep_13.TabIndex = 202
		Me._rep_13.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_13, "Click or press Enter to Replicate this row")
		Me._rep_13.UseVisualStyleBackColor = False
		Me._rep_13.Visible = False
		Me._rep_12.BackColor = System.Drawing.SystemColors.Control
		Me._rep_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_12, CType(12, Short))
		Me._rep_12.Location = New System.Drawing.Point(40, 336)
		Me._rep_12.Name = "_rep_12"
		Me._rep_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_12.Size = New System.Drawing.Size(17, 25)
		Me._rep_12.TabIndex = 199
		Me._rep_12.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_12, "Click or press Enter to Replicate this row")
		Me._rep_12.UseVisualStyleBackColor = False
		Me._rep_12.Visible = False
		Me._rep_11.BackColor = System.Drawing.SystemColors.Control
		Me._rep_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_11, CType(11, Short))
		Me._rep_11.Location = New System.Drawing.Point(40, 312)
		Me._rep_11.Name = "_rep_11"
		Me._rep_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_11.Size = New System.Drawing.Size(17, 25)
		Me._rep_11.TabIndex = 196
		Me._rep_11.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_11, "Click or press Enter to Replicate this row")
		Me._rep_11.UseVisualStyleBackColor = False
		Me._rep_11.Visible = False
		Me._rep_10.BackColor = System.Drawing.SystemColors.Control
		Me._rep_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_10, CType(10, Short))
		Me._rep_10.Location = New System.Drawing.Point(40, 288)
		Me._rep_10.Name = "_rep_10"
		Me._rep_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_10.Size = New System.Drawing.Size(17, 25)
		Me._rep_10.TabIndex = 193
		Me._rep_10.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_10, "Click or press Enter to Replicate this row")
		Me._rep_10.UseVisualStyleBackColor = False
		Me._rep_10.Visible = False
		Me._rep_9.BackColor = System.Drawing.SystemColors.Control
		Me._rep_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_9, CType(9, Short))
		Me._rep_9.Location = New System.Drawing.Point(40, 264)
		Me._rep_9.Name = "_rep_9"
		Me._rep_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_9.Size = New System.Drawing.Size(17, 25)
		Me._rep_9.TabIndex = 190
		Me._rep_9.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_9, "Click or press Enter to Replicate this row")
		Me._rep_9.UseVisualStyleBackColor = False
		Me._rep_9.Visible = False
		Me._rep_8.BackColor = System.Drawing.SystemColors.Control
		Me._rep_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_8, CType(8, Short))
		Me._rep_8.Location = New System.Drawing.Point(40, 240)
		Me._rep_8.Name = "_rep_8"
		Me._rep_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_8.Size = New System.Drawing.Size(17, 25)
		Me._rep_8.TabIndex = 187
		Me._rep_8.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_8, "Click or press Enter to Replicate this row")
		Me._rep_8.UseVisualStyleBackColor = False
		Me._rep_8.Visible = False
		Me._rep_7.BackColor = System.Drawing.SystemColors.Control
		Me._rep_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_7, CType(7, Short))
		Me._rep_7.Location = New System.Drawing.Point(40, 216)
		Me._rep_7.Name = "_rep_7"
		Me._rep_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_7.Size = New System.Drawing.Size(17, 25)
		Me._rep_7.TabIndex = 184
		Me._rep_7.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_7, "Click or press Enter to Replicate this row")
		Me._rep_7.UseVisualStyleBackColor = False
		Me._rep_7.Visible = False
		Me._rep_6.BackColor = System.Drawing.SystemColors.Control
		Me._rep_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_6, CType(6, Short))
		Me._rep_6.Location = New System.Drawing.Point(40, 192)
		Me._rep_6.Name = "_rep_6"
		Me._rep_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_6.Size = New System.Drawing.Size(17, 25)
		Me._rep_6.TabIndex = 181
		Me._rep_6.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_6, "Click or press Enter to Replicate this row")
		Me._rep_6.UseVisualStyleBackColor = False
		Me._rep_6.Visible = False
		Me._rep_5.BackColor = System.Drawing.SystemColors.Control
		Me._rep_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_5, CType(5, Short))
		Me._rep_5.Location = New System.Drawing.Point(40, 168)
		Me._rep_5.Name = "_rep_5"
		Me._rep_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_5.Size = New System.Drawing.Size(17, 25)
		Me._rep_5.TabIndex = 178
		Me._rep_5.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_5, "Click or press Enter to Replicate this row")
		Me._rep_5.UseVisualStyleBackColor = False
		Me._rep_5.Visible = False
		Me._rep_4.BackColor = System.Drawing.SystemColors.Control
		Me._rep_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_4, CType(4, Short))
		Me._rep_4.Location = New System.Drawing.Point(40, 144)
		Me._rep_4.Name = "_rep_4"
		Me._rep_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_4.Size = New System.Drawing.Size(17, 25)
		Me._rep_4.TabIndex = 175
		Me._rep_4.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_4, "Click or press Enter to Replicate this row")
		Me._rep_4.UseVisualStyleBackColor = False
		Me._rep_4.Visible = False
		Me._rep_3.BackColor = System.Drawing.SystemColors.Control
		Me._rep_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_3, CType(3, Short))
		Me._rep_3.Location = New System.Drawing.Point(40, 120)
		Me._rep_3.Name = "_rep_3"
		Me._rep_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_3.Size = New System.Drawing.Size(17, 25)
		Me._rep_3.TabIndex = 172
		Me._rep_3.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_3, "Click or press Enter to Replicate this row")
		Me._rep_3.UseVisualStyleBackColor = False
		Me._rep_3.Visible = False
		Me._rep_2.BackColor = System.Drawing.SystemColors.Control
		Me._rep_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_2, CType(2, Short))
		Me._rep_2.Location = New System.Drawing.Point(40, 96)
		Me._rep_2.Name = "_rep_2"
		Me._rep_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_2.Size = New System.Drawing.Size(17, 25)
		Me._rep_2.TabIndex = 169
		Me._rep_2.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_2, "Click or press Enter to Replicate this row")
		Me._rep_2.UseVisualStyleBackColor = False
		Me._rep_2.Visible = False
		Me._rep_1.BackColor = System.Drawing.SystemColors.Control
		Me._rep_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_1, CType(1, Short))
		Me._rep_1.Location = New System.Drawing.Point(40, 72)
		Me._rep_1.Name = "_rep_1"
		Me._rep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_1.Size = New System.Drawing.Size(17, 25)
		Me._rep_1.TabIndex = 166
		Me._rep_1.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_1, "Click or press Enter to Replicate this row")
		Me._rep_1.UseVisualStyleBackColor = False
		Me._rep_1.Visible = False
		Me._del_14.BackColor = System.Drawing.SystemColors.Control
		Me._del_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_14, CType(14, Short))
		Me._del_14.Location = New System.Drawing.Point(16, 384)
		Me._del_14.Name = "_del_14"
		Me._del_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_14.Size = New System.Drawing.Size(17, 25)
		Me._del_14.TabIndex = 204
		Me._del_14.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_14, "Click or press Enter to Delete this row")
		Me._del_14.UseVisualStyleBackColor = False
		Me._del_14.Visible = False
		Me._del_13.BackColor = System.Drawing.SystemColors.Control
		Me._del_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_13, CType(13, Short))
		Me._del_13.Location = New System.Drawing.Point(16, 360)
		Me._del_13.Name = "_del_13"
		Me._del_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_13.Size = New System.Drawing.Size(17, 25)
		Me._del_13.TabIndex = 201
		Me._del_13.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_13, "Click or press Enter to Delete this row")
		Me._del_13.UseVisualStyleBackColor = False
		Me._del_13.Visible = False
		Me._del_12.BackColor = System.Drawing.SystemColors.Control
		Me._del_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_12, CType(12, Short))
		Me._del_12.Location = New System.Drawing.Point(16, 336)
		Me._del_12.Name = "_del_12"
		Me._del_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_12.Size = New System.Drawing.Size(17, 25)
		Me._del_12.TabIndex = 198
		Me._del_12.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_12, "Click or press Enter to Delete this row")
		Me._del_12.UseVisualStyleBackColor = False
		Me._del_12.Visible = False
		Me._del_11.BackColor = System.Drawing.SystemColors.Control
		Me._del_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_11, CType(11, Short))
		Me._del_11.Location = New System.Drawing.Point(16, 312)
		Me._del_11.Name = "_del_11"
		Me._del_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_11.Size = New System.Drawing.Size(17, 25)
		Me._del_11.TabIndex = 195
		Me._del_11.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_11, "Click or press Enter to Delete this row")
		Me._del_11.UseVisualStyleBackColor = False
		Me._del_11.Visible = False
		Me._del_10.BackColor = System.Drawing.SystemColors.Control
		Me._del_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_10, CType(10, Short))
		Me._del_10.Location = New System.Drawing.Point(16, 288)
		Me._del_10.Name = "_del_10"
		Me._del_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_10.Size = New System.Drawing.Size(17, 25)
		Me._del_10.TabIndex = 192
		Me._del_10.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_10, "Click or press Enter to Delete this row")
		Me._del_10.UseVisualStyleBackColor = False
		Me._del_10.Visible = False
		Me._del_9.BackColor = System.Drawing.SystemColors.Control
		Me._del_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_9, CType(9, Short))
		Me._del_9.Location = New System.Drawing.Point(16, 264)
		Me._del_9.Name = "_del_9"
		Me._del_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_9.Size = New System.Drawing.Size(17, 25)
		Me._del_9.TabIndex = 189
		Me._del_9.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_9, "Click or press Enter to Delete this row")
		Me._del_9.UseVisualStyleBackColor = False
		Me._del_9.Visible = False
		Me._del_8.BackColor = System.Drawing.SystemColors.Control
		Me._del_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_8, CType(8, Short))
		Me._del_8.Location = New System.Drawing.Point(16, 240)
		Me._del_8.Name = "_del_8"
		Me._del_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_8.Size = New System.Drawing.Size(17, 25)
		Me._del_8.TabIndex = 186
		Me._del_8.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_8, "Click or press Enter to Delete this row")
		Me._del_8.UseVisualStyleBackColor = False
		Me._del_8.Visible = False
		Me._del_7.BackColor = System.Drawing.SystemColors.Control
		Me._del_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_7, CType(7, Short))
		Me._del_7.Location = New System.Drawing.Point(16, 216)
		Me._del_7.Name = "_del_7"
		Me._del_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_7.Size = New System.Drawing.Size(17, 25)
		Me._del_7.TabIndex = 183
		Me._del_7.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_7, "Click or press Enter to Delete this row")
		Me._del_7.UseVisualStyleBackColor = False
		Me._del_7.Visible = False
		Me._del_6.BackColor = System.Drawing.SystemColors.Control
		Me._del_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_6, CType(6, Short))
		Me._del_6.Location = New System.Drawing.Point(16, 192)
		Me._del_6.Name = "_del_6"
		Me._del_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_6.Size = New System.Drawing.Size(17, 25)
		Me._del_6.TabIndex = 180
		Me._del_6.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_6, "Click or press Enter to Delete this row")
		Me._del_6.UseVisualStyleBackColor = False
		Me._del_6.Visible = False
		Me._del_5.BackColor = System.Drawing.SystemColors.Control
		Me._del_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_5, CType(5, Short))
		Me._del_5.Location = New System.Drawing.Point(16, 168)
		Me._del_5.Name = "_del_5"
		Me._del_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_5.Size = New System.Drawing.Size(17, 25)
		Me._del_5.TabIndex = 177
		Me._del_5.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_5, "Click or press Enter to Delete this row")
		Me._del_5.UseVisualStyleBackColor = False
		Me._del_5.Visible = False
		Me._del_4.BackColor = System.Drawing.SystemColors.Control
		Me._del_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_4, CType(4, Short))
		Me._del_4.Location = New System.Drawing.Point(16, 144)
		Me._del_4.Name = "_del_4"
		Me._del_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_4.Size = New System.Drawing.Size(17, 25)
		Me._del_4.TabIndex = 174
		Me._del_4.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_4, "Click or press Enter to Delete this row")
		Me._del_4.UseVisualStyleBackColor = False
		Me._del_4.Visible = False
		Me._del_3.BackColor = System.Drawing.SystemColors.Control
		Me._del_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_3, CType(3, Short))
		Me._del_3.Location = New System.Drawing.Point(16, 120)
		Me._del_3.Name = "_del_3"
		Me._del_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_3.Size = New System.Drawing.Size(17, 25)
		Me._del_3.TabIndex = 171
		Me._del_3.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_3, "Click or press Enter to Delete this row")
		Me._del_3.UseVisualStyleBackColor = False
		Me._del_3.Visible = False
		Me._del_2.BackColor = System.Drawing.SystemColors.Control
		Me._del_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_2, CType(2, Short))
		Me._del_2.Location = New System.Drawing.Point(16, 96)
		Me._del_2.Name = "_del_2"
		Me._del_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_2.Size = New System.Drawing.Size(17, 25)
		Me._del_2.TabIndex = 168
		Me._del_2.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_2, "Click or press Enter to Delete this row")
		Me._del_2.UseVisualStyleBackColor = False
		Me._del_2.Visible = False
		Me._del_1.BackColor = System.Drawing.SystemColors.Control
		Me._del_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_1, CType(1, Short))
		Me._del_1.Location = New System.Drawing.Point(16, 72)
		Me._del_1.Name = "_del_1"
		Me._del_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_1.Size = New System.Drawing.Size(17, 25)
		Me._del_1.TabIndex = 165
		Me._del_1.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_1, "Click or press Enter to Delete this row")
		Me._del_1.UseVisualStyleBackColor = False
		Me._del_1.Visible = False
		Me._rep_0.BackColor = System.Drawing.SystemColors.Control
		Me._rep_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_0, CType(0, Short))
		Me._rep_0.Location = New System.Drawing.Point(40, 48)
		Me._rep_0.Name = "_rep_0"
		Me._rep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_0.Size = New System.Drawing.Size(17, 25)
		Me._rep_0.TabIndex = 163
		Me._rep_0.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_0, "Click or press Enter to Replicate this row")
		Me._rep_0.UseVisualStyleBackColor = False
		Me._rep_0.Visible = False
		Me.Next_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Next_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Next_Renamed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Next_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Next_Renamed.Location = New System.Drawing.Point(112, 528)
		Me.Next_Renamed.Name = "Next_Renamed"
		Me.Next_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Next_Renamed.Size = New System.Drawing.Size(57, 17)
		Me.Next_Renamed.TabIndex = 312
		Me.Next_Renamed.Text = "Next"
		Me.Next_Renamed.UseVisualStyleBackColor = False
		Me._wklnum_19.AcceptsReturn = True
		Me._wklnum_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_19.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_19, CType(19, Short))
		Me._wklnum_19.Location = New System.Drawing.Point(80, 512)
		Me._wklnum_19.MaxLength = 80
		Me._wklnum_19.Name = "_wklnum_19"
		Me._wklnum_19.ReadOnly = True
		Me._wklnum_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_19.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_19.TabIndex = 311
		Me._wklnum_19.TabStop = False
		Me._wklnum_19.Text = "20"
		Me._wklnum_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_18.AcceptsReturn = True
		Me._wklnum_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_18.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_18, CType(18, Short))
		Me._wklnum_18.Location = New System.Drawing.Point(80, 488)
		Me._wklnum_18.MaxLength = 80
		Me._wklnum_18.Name = "_wklnum_18"
		Me._wklnum_18.ReadOnly = True
		Me._wklnum_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_18.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_18.TabIndex = 310
		Me._wklnum_18.TabStop = False
		Me._wklnum_18.Text = "19"
		Me._wklnum_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_17.AcceptsReturn = True
		Me._wklnum_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_17.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_17, CType(17, Short))
		Me._wklnum_17.Location = New System.Drawing.Point(80, 464)
		Me._wklnum_17.MaxLength = 80
		Me._wklnum_17.Name = "_wklnum_17"
		Me._wklnum_17.ReadOnly = True
		Me._wklnum_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_17.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_17.TabIndex = 309
		Me._wklnum_17.TabStop = False
		Me._wklnum_17.Text = "18"
		Me._wklnum_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_16.AcceptsReturn = True
		Me._wklnum_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_16.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_16, CType(16, Short))
		Me._wklnum_16.Location = New System.Drawing.Point(80, 440)
		Me._wklnum_16.MaxLength = 80
		Me._wklnum_16.Name = "_wklnum_16"
		Me._wklnum_16.ReadOnly = True
		Me._wklnum_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_16.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_16.TabIndex = 308
		Me._wklnum_16.TabStop = False
		Me._wklnum_16.Text = "17"
		Me._wklnum_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_15.AcceptsReturn = True
		Me._wklnum_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_15.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_15, CType(15, Short))
		Me._wklnum_15.Location = New System.Drawing.Point(80, 416)
		Me._wklnum_15.MaxLength = 80
		Me._wklnum_15.Name = "_wklnum_15"
		Me._wklnum_15.ReadOnly = True
		Me._wklnum_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_15.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_15.TabIndex = 307
		Me._wklnum_15.TabStop = False
		Me._wklnum_15.Text = "16"
		Me._wklnum_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_14.AcceptsReturn = True
		Me._wklnum_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_14.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_14, CType(14, Short))
		Me._wklnum_14.Location = New System.Drawing.Point(80, 392)
		Me._wklnum_14.MaxLength = 80
		Me._wklnum_14.Name = "_wklnum_14"
		Me._wklnum_14.ReadOnly = True
		Me._wklnum_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_14.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_14.TabIndex = 306
		Me._wklnum_14.TabStop = False
		Me._wklnum_14.Text = "15"
		Me._wklnum_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_13.AcceptsReturn = True
		Me._wklnum_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_13.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_13, CType(13, Short))
		Me._wklnum_13.Location = New System.Drawing.Point(80, 368)
		Me._wklnum_13.MaxLength = 80
		Me._wklnum_13.Name = "_wklnum_13"
		Me._wklnum_13.ReadOnly = True
		Me._wklnum_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_13.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_13.TabIndex = 305
		Me._wklnum_13.TabStop = False
		Me._wklnum_13.Text = "14"
		Me._wklnum_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_12.AcceptsReturn = True
		Me._wklnum_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_12.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_12, CType(12, Short))
		Me._wklnum_12.Location = New System.Drawing.Point(80, 344)
		Me._wklnum_12.MaxLength = 80
		Me._wklnum_12.Name = "_wklnum_12"
		Me._wklnum_12.ReadOnly = True
		Me._wklnum_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_12.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_12.TabIndex = 304
		Me._wklnum_12.TabStop = False
		Me._wklnum_12.Text = "13"
		Me._wklnum_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_11.AcceptsReturn = True
		Me._wklnum_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_11.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_11, CType(11, Short))
		Me._wklnum_11.Location = New System.Drawing.Point(80, 320)
		Me._wklnum_11.MaxLength = 80
		Me._wklnum_11.Name = "_wklnum_11"
		Me._wklnum_11.ReadOnly = True
		Me._wklnum_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_11.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_11.TabIndex = 303
		Me._wklnum_11.TabStop = False
		Me._wklnum_11.Text = "12"
		Me._wklnum_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_10.AcceptsReturn = True
		Me._wklnum_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_10.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_10, CType(10, Short))
		Me._wklnum_10.Location = New System.Drawing.Point(80, 296)
		Me._wklnum_10.MaxLength = 80
		Me._wklnum_10.Name = "_wklnum_10"
		Me._wklnum_10.ReadOnly = True
		Me._wklnum_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_10.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_10.TabIndex = 302
		Me._wklnum_10.TabStop = False
		Me._wklnum_10.Text = "11"
		Me._wklnum_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_9.AcceptsReturn = True
		Me._wklnum_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_9.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_9, CType(9, Short))
		Me._wklnum_9.Location = New System.Drawing.Point(80, 272)
		Me._wklnum_9.MaxLength = 80
		Me._wklnum_9.Name = "_wklnum_9"
		Me._wklnum_9.ReadOnly = True
		Me._wklnum_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_9.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_9.TabIndex = 301
		Me._wklnum_9.TabStop = False
		Me._wklnum_9.Text = "10"
		Me._wklnum_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_8.AcceptsReturn = True
		Me._wklnum_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_8.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_8, CType(8, Short))
		Me._wklnum_8.Location = New System.Drawing.Point(80, 248)
		Me._wklnum_8.MaxLength = 80
		Me._wklnum_8.Name = "_wklnum_8"
		Me._wklnum_8.ReadOnly = True
		Me._wklnum_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_8.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_8.TabIndex = 300
		Me._wklnum_8.TabStop = False
		Me._wklnum_8.Text = "9"
		Me._wklnum_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_7.AcceptsReturn = True
		Me._wklnum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_7.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_7, CType(7, Short))
		Me._wklnum_7.Location = New System.Drawing.Point(80, 224)
		Me._wklnum_7.MaxLength = 80
		Me._wklnum_7.Name = "_wklnum_7"
		Me._wklnum_7.ReadOnly = True
		Me._wklnum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_7.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_7.TabIndex = 299
		Me._wklnum_7.TabStop = False
		Me._wklnum_7.Text = "8"
		Me._wklnum_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_6.AcceptsReturn = True
		Me._wklnum_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_6.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_6, CType(6, Short))
		Me._wklnum_6.Location = New System.Drawing.Point(80, 200)
		Me._wklnum_6.MaxLength = 80
		Me._wklnum_6.Name = "_wklnum_6"
		Me._wklnum_6.ReadOnly = True
		Me._wklnum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_6.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_6.TabIndex = 298
		Me._wklnum_6.TabStop = False
		Me._wklnum_6.Text = "7"
		Me._wklnum_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_5.AcceptsReturn = True
		Me._wklnum_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_5.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_5, CType(5, Short))
		Me._wklnum_5.Location = New System.Drawing.Point(80, 176)
		Me._wklnum_5.MaxLength = 80
		Me._wklnum_5.Name = "_wklnum_5"
		Me._wklnum_5.ReadOnly = True
		Me._wklnum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_5.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_5.TabIndex = 297
		Me._wklnum_5.TabStop = False
		Me._wklnum_5.Text = "6"
		Me._wklnum_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_4.AcceptsReturn = True
		Me._wklnum_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_4.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_4, CType(4, Short))
		Me._wklnum_4.Location = New System.Drawing.Point(80, 152)
		Me._wklnum_4.MaxLength = 80
		Me._wklnum_4.Name = "_wklnum_4"
		Me._wklnum_4.ReadOnly = True
		Me._wklnum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_4.Size = New System.Drawing.Size(25, 15)
		Me._wklnum_4.TabIndex = 296
		Me._wklnum_4.TabStop = False
		Me._wklnum_4.Text = "5"
		Me._wklnum_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_3.AcceptsReturn = True
	End Sub
#End Region 
End Class
