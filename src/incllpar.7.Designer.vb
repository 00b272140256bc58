Partial Class incllpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        '
        '_Option1_44
        '
        Me._Option1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_44, CType(44, Short))
        Me._Option1_44.Location = New System.Drawing.Point(0, 8)
        Me._Option1_44.Name = "_Option1_44"
        Me._Option1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_44.Size = New System.Drawing.Size(25, 13)
        Me._Option1_44.TabIndex = 222
        Me._Option1_44.TabStop = True
        Me._Option1_44.Text = "Y"
        Me._Option1_44.UseVisualStyleBackColor = False
        '
        '_Option2_44
        '
        Me._Option2_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_44.Checked = True
        Me._Option2_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_44.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_44, CType(44, Short))
        Me._Option2_44.Location = New System.Drawing.Point(32, 8)
        Me._Option2_44.Name = "_Option2_44"
        Me._Option2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_44.Size = New System.Drawing.Size(33, 13)
        Me._Option2_44.TabIndex = 221
        Me._Option2_44.TabStop = True
        Me._Option2_44.Text = "N"
        Me._Option2_44.UseVisualStyleBackColor = False
        '
        '_Picture1_43
        '
        Me._Picture1_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_43.Controls.Add(Me._Option1_43)
        Me._Picture1_43.Controls.Add(Me._Option2_43)
        Me._Picture1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_43, CType(43, Short))
        Me._Picture1_43.Location = New System.Drawing.Point(520, 416)
        Me._Picture1_43.Name = "_Picture1_43"
        Me._Picture1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_43.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_43.TabIndex = 217
        '
        '_Option1_43
        '
        Me._Option1_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_43, CType(43, Short))
        Me._Option1_43.Location = New System.Drawing.Point(0, 8)
        Me._Option1_43.Name = "_Option1_43"
        Me._Option1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_43.Size = New System.Drawing.Size(25, 13)
        Me._Option1_43.TabIndex = 219
        Me._Option1_43.TabStop = True
        Me._Option1_43.Text = "Y"
        Me._Option1_43.UseVisualStyleBackColor = False
        '
        '_Option2_43
        '
        Me._Option2_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_43.Checked = True
        Me._Option2_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_43, CType(43, Short))
        Me._Option2_43.Location = New System.Drawing.Point(32, 8)
        Me._Option2_43.Name = "_Option2_43"
        Me._Option2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_43.Size = New System.Drawing.Size(33, 13)
        Me._Option2_43.TabIndex = 218
        Me._Option2_43.TabStop = True
        Me._Option2_43.Text = "N"
        Me._Option2_43.UseVisualStyleBackColor = False
        '
        '_Picture1_42
        '
        Me._Picture1_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_42.Controls.Add(Me._Option2_42)
        Me._Picture1_42.Controls.Add(Me._Option1_42)
        Me._Picture1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_42, CType(42, Short))
        Me._Picture1_42.Location = New System.Drawing.Point(520, 392)
        Me._Picture1_42.Name = "_Picture1_42"
        Me._Picture1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_42.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_42.TabIndex = 214
        '
        '_Option2_42
        '
        Me._Option2_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_42.Checked = True
        Me._Option2_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_42, CType(42, Short))
        Me._Option2_42.Location = New System.Drawing.Point(32, 8)
        Me._Option2_42.Name = "_Option2_42"
        Me._Option2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_42.Size = New System.Drawing.Size(33, 13)
        Me._Option2_42.TabIndex = 216
        Me._Option2_42.TabStop = True
        Me._Option2_42.Text = "N"
        Me._Option2_42.UseVisualStyleBackColor = False
        '
        '_Option1_42
        '
        Me._Option1_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_42, CType(42, Short))
        Me._Option1_42.Location = New System.Drawing.Point(0, 8)
        Me._Option1_42.Name = "_Option1_42"
        Me._Option1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_42.Size = New System.Drawing.Size(25, 13)
        Me._Option1_42.TabIndex = 215
        Me._Option1_42.TabStop = True
        Me._Option1_42.Text = "Y"
        Me._Option1_42.UseVisualStyleBackColor = False
        '
        '_Picture1_41
        '
        Me._Picture1_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_41.Controls.Add(Me._Option2_41)
        Me._Picture1_41.Controls.Add(Me._Option1_41)
        Me._Picture1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_41, CType(41, Short))
        Me._Picture1_41.Location = New System.Drawing.Point(520, 368)
        Me._Picture1_41.Name = "_Picture1_41"
        Me._Picture1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_41.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_41.TabIndex = 211
        '
        '_Option2_41
        '
        Me._Option2_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_41.Checked = True
        Me._Option2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_41, CType(41, Short))
        Me._Option2_41.Location = New System.Drawing.Point(32, 8)
        Me._Option2_41.Name = "_Option2_41"
        Me._Option2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_41.Size = New System.Drawing.Size(33, 13)
        Me._Option2_41.TabIndex = 213
        Me._Option2_41.TabStop = True
        Me._Option2_41.Text = "N"
        Me._Option2_41.UseVisualStyleBackColor = False
        '
        '_Option1_41
        '
        Me._Option1_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_41, CType(41, Short))
        Me._Option1_41.Location = New System.Drawing.Point(0, 8)
        Me._Option1_41.Name = "_Option1_41"
        Me._Option1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_41.Size = New System.Drawing.Size(25, 13)
        Me._Option1_41.TabIndex = 212
        Me._Option1_41.TabStop = True
        Me._Option1_41.Text = "Y"
        Me._Option1_41.UseVisualStyleBackColor = False
        '
        '_Picture1_40
        '
        Me._Picture1_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_40.Controls.Add(Me._Option2_40)
        Me._Picture1_40.Controls.Add(Me._Option1_40)
        Me._Picture1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_40, CType(40, Short))
        Me._Picture1_40.Location = New System.Drawing.Point(520, 344)
        Me._Picture1_40.Name = "_Picture1_40"
        Me._Picture1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_40.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_40.TabIndex = 208
        '
        '_Option2_40
        '
        Me._Option2_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_40.Checked = True
        Me._Option2_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_40, CType(40, Short))
        Me._Option2_40.Location = New System.Drawing.Point(32, 8)
        Me._Option2_40.Name = "_Option2_40"
        Me._Option2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_40.Size = New System.Drawing.Size(33, 13)
        Me._Option2_40.TabIndex = 210
        Me._Option2_40.TabStop = True
        Me._Option2_40.Text = "N"
        Me._Option2_40.UseVisualStyleBackColor = False
        '
        '_Option1_40
        '
        Me._Option1_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_40, CType(40, Short))
        Me._Option1_40.Location = New System.Drawing.Point(0, 8)
        Me._Option1_40.Name = "_Option1_40"
        Me._Option1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_40.Size = New System.Drawing.Size(25, 13)
        Me._Option1_40.TabIndex = 209
        Me._Option1_40.TabStop = True
        Me._Option1_40.Text = "Y"
        Me._Option1_40.UseVisualStyleBackColor = False
        '
        '_Picture1_39
        '
        Me._Picture1_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_39.Controls.Add(Me._Option1_39)
        Me._Picture1_39.Controls.Add(Me._Option2_39)
        Me._Picture1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_39, CType(39, Short))
        Me._Picture1_39.Location = New System.Drawing.Point(520, 320)
        Me._Picture1_39.Name = "_Picture1_39"
        Me._Picture1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_39.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_39.TabIndex = 205
        '
        '_Option1_39
        '
        Me._Option1_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_39, CType(39, Short))
        Me._Option1_39.Location = New System.Drawing.Point(0, 8)
        Me._Option1_39.Name = "_Option1_39"
        Me._Option1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_39.Size = New System.Drawing.Size(25, 13)
        Me._Option1_39.TabIndex = 207
        Me._Option1_39.TabStop = True
        Me._Option1_39.Text = "Y"
        Me._Option1_39.UseVisualStyleBackColor = False
        '
        '_Option2_39
        '
        Me._Option2_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_39.Checked = True
        Me._Option2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_39, CType(39, Short))
        Me._Option2_39.Location = New System.Drawing.Point(32, 8)
        Me._Option2_39.Name = "_Option2_39"
        Me._Option2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_39.Size = New System.Drawing.Size(33, 13)
        Me._Option2_39.TabIndex = 206
        Me._Option2_39.TabStop = True
        Me._Option2_39.Text = "N"
        Me._Option2_39.UseVisualStyleBackColor = False
        '
        '_Picture1_38
        '
        Me._Picture1_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_38.Controls.Add(Me._Option2_38)
        Me._Picture1_38.Controls.Add(Me._Option1_38)
        Me._Picture1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_38, CType(38, Short))
        Me._Picture1_38.Location = New System.Drawing.Point(520, 296)
        Me._Picture1_38.Name = "_Picture1_38"
        Me._Picture1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_38.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_38.TabIndex = 202
        '
        '_Option2_38
        '
        Me._Option2_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_38.Checked = True
        Me._Option2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_38, CType(38, Short))
        Me._Option2_38.Location = New System.Drawing.Point(32, 8)
        Me._Option2_38.Name = "_Option2_38"
        Me._Option2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_38.Size = New System.Drawing.Size(33, 13)
        Me._Option2_38.TabIndex = 204
        Me._Option2_38.TabStop = True
        Me._Option2_38.Text = "N"
        Me._Option2_38.UseVisualStyleBackColor = False
        '
        '_Option1_38
        '
        Me._Option1_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_38, CType(38, Short))
        Me._Option1_38.Location = New System.Drawing.Point(0, 8)
        Me._Option1_38.Name = "_Option1_38"
        Me._Option1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_38.Size = New System.Drawing.Size(25, 13)
        Me._Option1_38.TabIndex = 203
        Me._Option1_38.TabStop = True
        Me._Option1_38.Text = "Y"
        Me._Option1_38.UseVisualStyleBackColor = False
        '
        '_Picture1_37
        '
        Me._Picture1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_37.Controls.Add(Me._Option2_37)
        Me._Picture1_37.Controls.Add(Me._Option1_37)
        Me._Picture1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_37, CType(37, Short))
        Me._Picture1_37.Location = New System.Drawing.Point(520, 272)
        Me._Picture1_37.Name = "_Picture1_37"
        Me._Picture1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_37.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_37.TabIndex = 199
        '
        '_Option2_37
        '
        Me._Option2_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_37.Checked = True
        Me._Option2_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_37, CType(37, Short))
        Me._Option2_37.Location = New System.Drawing.Point(32, 8)
        Me._Option2_37.Name = "_Option2_37"
        Me._Option2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_37.Size = New System.Drawing.Size(33, 13)
        Me._Option2_37.TabIndex = 201
        Me._Option2_37.TabStop = True
        Me._Option2_37.Text = "N"
        Me._Option2_37.UseVisualStyleBackColor = False
        '
        '_Option1_37
        '
        Me._Option1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_37, CType(37, Short))
        Me._Option1_37.Location = New System.Drawing.Point(0, 8)
        Me._Option1_37.Name = "_Option1_37"
        Me._Option1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_37.Size = New System.Drawing.Size(25, 13)
        Me._Option1_37.TabIndex = 200
        Me._Option1_37.TabStop = True
        Me._Option1_37.Text = "Y"
        Me._Option1_37.UseVisualStyleBackColor = False
        '
        '_LPNUM_36
        '
        Me._LPNUM_36.AcceptsReturn = True
        Me._LPNUM_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_36.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_36.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_36, CType(36, Short))
        Me._LPNUM_36.Location = New System.Drawing.Point(400, 256)
        Me._LPNUM_36.MaxLength = 80
        Me._LPNUM_36.Name = "_LPNUM_36"
        Me._LPNUM_36.ReadOnly = True
        Me._LPNUM_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_36.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_36.TabIndex = 198
        Me._LPNUM_36.TabStop = False
        Me._LPNUM_36.Text = "# 2"
        Me._LPNUM_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_lpnm_36
        '
        Me._lpnm_36.AcceptsReturn = True
        Me._lpnm_36.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_36.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_36, CType(36, Short))
        Me._lpnm_36.Location = New System.Drawing.Point(432, 248)
        Me._lpnm_36.MaxLength = 16
        Me._lpnm_36.Name = "_lpnm_36"
        Me._lpnm_36.ReadOnly = True
        Me._lpnm_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_36.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_36.TabIndex = 197
        Me._lpnm_36.Text = "lparnm"
        '
        '_Picture1_36
        '
        Me._Picture1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_36.Controls.Add(Me._Option2_36)
        Me._Picture1_36.Controls.Add(Me._Option1_36)
        Me._Picture1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_36, CType(36, Short))
        Me._Picture1_36.Location = New System.Drawing.Point(520, 248)
        Me._Picture1_36.Name = "_Picture1_36"
        Me._Picture1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_36.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_36.TabIndex = 194
        '
        '_Option2_36
        '
        Me._Option2_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_36.Checked = True
        Me._Option2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_36, CType(36, Short))
        Me._Option2_36.Location = New System.Drawing.Point(32, 8)
        Me._Option2_36.Name = "_Option2_36"
        Me._Option2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_36.Size = New System.Drawing.Size(33, 13)
        Me._Option2_36.TabIndex = 196
        Me._Option2_36.TabStop = True
        Me._Option2_36.Text = "N"
        Me._Option2_36.UseVisualStyleBackColor = False
        '
        '_Option1_36
        '
        Me._Option1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_36, CType(36, Short))
        Me._Option1_36.Location = New System.Drawing.Point(0, 8)
        Me._Option1_36.Name = "_Option1_36"
        Me._Option1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_36.Size = New System.Drawing.Size(25, 13)
        Me._Option1_36.TabIndex = 195
        Me._Option1_36.TabStop = True
        Me._Option1_36.Text = "Y"
        Me._Option1_36.UseVisualStyleBackColor = False
        '
        '_LPNUM_35
        '
        Me._LPNUM_35.AcceptsReturn = True
        Me._LPNUM_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_35.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_35.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_35, CType(35, Short))
        Me._LPNUM_35.Location = New System.Drawing.Point(400, 232)
        Me._LPNUM_35.MaxLength = 80
        Me._LPNUM_35.Name = "_LPNUM_35"
        Me._LPNUM_35.ReadOnly = True
        Me._LPNUM_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_35.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_35.TabIndex = 193
        Me._LPNUM_35.TabStop = False
        Me._LPNUM_35.Text = "# 12"
        Me._LPNUM_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_34
        '
        Me._LPNUM_34.AcceptsReturn = True
        Me._LPNUM_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_34.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_34.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_34, CType(34, Short))
        Me._LPNUM_34.Location = New System.Drawing.Point(400, 208)
        Me._LPNUM_34.MaxLength = 80
        Me._LPNUM_34.Name = "_LPNUM_34"
        Me._LPNUM_34.ReadOnly = True
        Me._LPNUM_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_34.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_34.TabIndex = 192
        Me._LPNUM_34.TabStop = False
        Me._LPNUM_34.Text = "# 11"
        Me._LPNUM_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_33
        '
        Me._LPNUM_33.AcceptsReturn = True
        Me._LPNUM_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_33.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_33.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_33, CType(33, Short))
        Me._LPNUM_33.Location = New System.Drawing.Point(400, 184)
        Me._LPNUM_33.MaxLength = 80
        Me._LPNUM_33.Name = "_LPNUM_33"
        Me._LPNUM_33.ReadOnly = True
        Me._LPNUM_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_33.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_33.TabIndex = 191
        Me._LPNUM_33.TabStop = False
        Me._LPNUM_33.Text = "# 10"
        Me._LPNUM_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_32
        '
        Me._LPNUM_32.AcceptsReturn = True
        Me._LPNUM_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_32.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_32.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_32, CType(32, Short))
        Me._LPNUM_32.Location = New System.Drawing.Point(400, 160)
        Me._LPNUM_32.MaxLength = 80
        Me._LPNUM_32.Name = "_LPNUM_32"
        Me._LPNUM_32.ReadOnly = True
        Me._LPNUM_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_32.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_32.TabIndex = 190
        Me._LPNUM_32.TabStop = False
        Me._LPNUM_32.Text = "# 9"
        Me._LPNUM_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_31
        '
        Me._LPNUM_31.AcceptsReturn = True
        Me._LPNUM_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_31.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_31, CType(31, Short))
        Me._LPNUM_31.Location = New System.Drawing.Point(400, 136)
        Me._LPNUM_31.MaxLength = 80
        Me._LPNUM_31.Name = "_LPNUM_31"
        Me._LPNUM_31.ReadOnly = True
        Me._LPNUM_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_31.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_31.TabIndex = 189
        Me._LPNUM_31.TabStop = False
        Me._LPNUM_31.Text = "# 8"
        Me._LPNUM_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_30
        '
        Me._LPNUM_30.AcceptsReturn = True
        Me._LPNUM_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_30.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_30.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_30, CType(30, Short))
        Me._LPNUM_30.Location = New System.Drawing.Point(400, 112)
        Me._LPNUM_30.MaxLength = 80
        Me._LPNUM_30.Name = "_LPNUM_30"
        Me._LPNUM_30.ReadOnly = True
        Me._LPNUM_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_30.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_30.TabIndex = 188
        Me._LPNUM_30.TabStop = False
        Me._LPNUM_30.Text = "# 7"
        Me._LPNUM_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_29
        '
        Me._LPNUM_29.AcceptsReturn = True
        Me._LPNUM_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_29.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_29.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_29, CType(29, Short))
        Me._LPNUM_29.Location = New System.Drawing.Point(200, 448)
        Me._LPNUM_29.MaxLength = 80
        Me._LPNUM_29.Name = "_LPNUM_29"
        Me._LPNUM_29.ReadOnly = True
        Me._LPNUM_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_29.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_29.TabIndex = 187
        Me._LPNUM_29.TabStop = False
        Me._LPNUM_29.Text = "# 6"
        Me._LPNUM_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_28
        '
        Me._LPNUM_28.AcceptsReturn = True
        Me._LPNUM_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_28.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_28.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_28, CType(28, Short))
        Me._LPNUM_28.Location = New System.Drawing.Point(200, 424)
        Me._LPNUM_28.MaxLength = 80
        Me._LPNUM_28.Name = "_LPNUM_28"
        Me._LPNUM_28.ReadOnly = True
        Me._LPNUM_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_28.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_28.TabIndex = 186
        Me._LPNUM_28.TabStop = False
        Me._LPNUM_28.Text = "# 5"
        Me._LPNUM_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_27
        '
        Me._LPNUM_27.AcceptsReturn = True
        Me._LPNUM_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_27.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_27.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_27, CType(27, Short))
        Me._LPNUM_27.Location = New System.Drawing.Point(200, 400)
        Me._LPNUM_27.MaxLength = 80
        Me._LPNUM_27.Name = "_LPNUM_27"
        Me._LPNUM_27.ReadOnly = True
        Me._LPNUM_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_27.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_27.TabIndex = 185
        Me._LPNUM_27.TabStop = False
        Me._LPNUM_27.Text = "# 4"
        Me._LPNUM_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_26
        '
        Me._LPNUM_26.AcceptsReturn = True
        Me._LPNUM_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_26.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_26.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_26, CType(26, Short))
        Me._LPNUM_26.Location = New System.Drawing.Point(200, 376)
        Me._LPNUM_26.MaxLength = 80
        Me._LPNUM_26.Name = "_LPNUM_26"
        Me._LPNUM_26.ReadOnly = True
        Me._LPNUM_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_26.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_26.TabIndex = 184
        Me._LPNUM_26.TabStop = False
        Me._LPNUM_26.Text = "# 3"
        Me._LPNUM_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_25
        '
        Me._LPNUM_25.AcceptsReturn = True
        Me._LPNUM_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_25.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_25.ForeColor = System.Drawing.Color.Black
        Me.LPNUM.SetIndex(Me._LPNUM_25, CType(25, Short))
        Me._LPNUM_25.Location = New System.Drawing.Point(200, 352)
        Me._LPNUM_25.MaxLength = 80
        Me._LPNUM_25.Name = "_LPNUM_25"
        Me._LPNUM_25.ReadOnly = True
        Me._LPNUM_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_25.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_25.TabIndex = 183
        Me._LPNUM_25.TabStop = False
        Me._LPNUM_25.Text = "# 2"
        Me._LPNUM_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_lpnm_35
        '
        Me._lpnm_35.AcceptsReturn = True
        Me._lpnm_35.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_35.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_35, CType(35, Short))
        Me._lpnm_35.Location = New System.Drawing.Point(432, 224)
        Me._lpnm_35.MaxLength = 16
        Me._lpnm_35.Name = "_lpnm_35"
        Me._lpnm_35.ReadOnly = True
        Me._lpnm_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_35.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_35.TabIndex = 182
        Me._lpnm_35.Text = "lparnm"
        '
        '_lpnm_34
        '
        Me._lpnm_34.AcceptsReturn = True
        Me._lpnm_34.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_34.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_34, CType(34, Short))
        Me._lpnm_34.Location = New System.Drawing.Point(432, 200)
        Me._lpnm_34.MaxLength = 16
        Me._lpnm_34.Name = "_lpnm_34"
        Me._lpnm_34.ReadOnly = True
        Me._lpnm_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_34.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_34.TabIndex = 181
        Me._lpnm_34.Text = "lparnm"
        '
        '_lpnm_33
        '
        Me._lpnm_33.AcceptsReturn = True
        Me._lpnm_33.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_33.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_33, CType(33, Short))
        Me._lpnm_33.Location = New System.Drawing.Point(432, 176)
        Me._lpnm_33.MaxLength = 16
        Me._lpnm_33.Name = "_lpnm_33"
        Me._lpnm_33.ReadOnly = True
        Me._lpnm_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_33.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_33.TabIndex = 180
        Me._lpnm_33.Text = "lparnm"
        '
        '_lpnm_32
        '
        Me._lpnm_32.AcceptsReturn = True
        Me._lpnm_32.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_32.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_32, CType(32, Short))
        Me._lpnm_32.Location = New System.Drawing.Point(432, 152)
        Me._lpnm_32.MaxLength = 16
        Me._lpnm_32.Name = "_lpnm_32"
        Me._lpnm_32.ReadOnly = True
        Me._lpnm_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_32.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_32.TabIndex = 179
        Me._lpnm_32.Text = "lparnm"
        '
        '_lpnm_31
        '
        Me._lpnm_31.AcceptsReturn = True
        Me._lpnm_31.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_31.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_31, CType(31, Short))
        Me._lpnm_31.Location = New System.Drawing.Point(432, 128)
        Me._lpnm_31.MaxLength = 16
        Me._lpnm_31.Name = "_lpnm_31"
        Me._lpnm_31.ReadOnly = True
        Me._lpnm_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_31.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_31.TabIndex = 178
        Me._lpnm_31.Text = "lparnm"
        '
        '_lpnm_30
        '
        Me._lpnm_30.AcceptsReturn = True
        Me._lpnm_30.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_30.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_30, CType(30, Short))
        Me._lpnm_30.Location = New System.Drawing.Point(432, 104)
        Me._lpnm_30.MaxLength = 16
        Me._lpnm_30.Name = "_lpnm_30"
        Me._lpnm_30.ReadOnly = True
        Me._lpnm_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_30.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_30.TabIndex = 177
        Me._lpnm_30.Text = "lparnm"
        '
        '_lpnm_29
        '
        Me._lpnm_29.AcceptsReturn = True
        Me._lpnm_29.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_29.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_29, CType(29, Short))
        Me._lpnm_29.Location = New System.Drawing.Point(232, 440)
        Me._lpnm_29.MaxLength = 16
        Me._lpnm_29.Name = "_lpnm_29"
        Me._lpnm_29.ReadOnly = True
        Me._lpnm_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_29.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_29.TabIndex = 176
        Me._lpnm_29.Text = "lparnm"
        '
        '_lpnm_28
        '
        Me._lpnm_28.AcceptsReturn = True
        Me._lpnm_28.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_28.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_28, CType(28, Short))
        Me._lpnm_28.Location = New System.Drawing.Point(232, 416)
        Me._lpnm_28.MaxLength = 16
        Me._lpnm_28.Name = "_lpnm_28"
        Me._lpnm_28.ReadOnly = True
        Me._lpnm_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_28.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_28.TabIndex = 175
        Me._lpnm_28.Text = "lparnm"
        '
        '_lpnm_27
        '
        Me._lpnm_27.AcceptsReturn = True
        Me._lpnm_27.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_27.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_27, CType(27, Short))
        Me._lpnm_27.Location = New System.Drawing.Point(232, 392)
        Me._lpnm_27.MaxLength = 16
        Me._lpnm_27.Name = "_lpnm_27"
        Me._lpnm_27.ReadOnly = True
        Me._lpnm_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_27.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_27.TabIndex = 174
        Me._lpnm_27.Text = "lparnm"
        '
        '_lpnm_26
        '
        Me._lpnm_26.AcceptsReturn = True
        Me._lpnm_26.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_26.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_26, CType(26, Short))
        Me._lpnm_26.Location = New System.Drawing.Point(232, 368)
        Me._lpnm_26.MaxLength = 16
        Me._lpnm_26.Name = "_lpnm_26"
        Me._lpnm_26.ReadOnly = True
        Me._lpnm_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_26.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_26.TabIndex = 173
        Me._lpnm_26.Text = "lparnm"
        '
        '_lpnm_25
        '
        Me._lpnm_25.AcceptsReturn = True
        Me._lpnm_25.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_25.ForeColor = System.Drawing.Color.Blue
        Me.lpnm.SetIndex(Me._lpnm_25, CType(25, Short))
        Me._lpnm_25.Location = New System.Drawing.Point(232, 344)
        Me._lpnm_25.MaxLength = 16
        Me._lpnm_25.Name = "_lpnm_25"
        Me._lpnm_25.ReadOnly = True
        Me._lpnm_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_25.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_25.TabIndex = 172
        Me._lpnm_25.Text = "lparnm"
        '
        '_Picture1_35
        '
        Me._Picture1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_35.Controls.Add(Me._Option2_35)
        Me._Picture1_35.Controls.Add(Me._Option1_35)
        Me._Picture1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_35, CType(35, Short))
        Me._Picture1_35.Location = New System.Drawing.Point(520, 224)
        Me._Picture1_35.Name = "_Picture1_35"
        Me._Picture1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_35.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_35.TabIndex = 169
        '
        '_Option2_35
        '
        Me._Option2_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_35.Checked = True
        Me._Option2_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_35, CType(35, Short))
        Me._Option2_35.Location = New System.Drawing.Point(32, 8)
        Me._Option2_35.Name = "_Option2_35"
        Me._Option2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_35.Size = New System.Drawing.Size(33, 13)
        Me._Option2_35.TabIndex = 171
        Me._Option2_35.TabStop = True
        Me._Option2_35.Text = "N"
        Me._Option2_35.UseVisualStyleBackColor = False
        '
        '_Option1_35
        '
        Me._Option1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_35, CType(35, Short))
        Me._Option1_35.Location = New System.Drawing.Point(0, 8)
        Me._Option1_35.Name = "_Option1_35"
        Me._Option1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_35.Size = New System.Drawing.Size(25, 13)
        Me._Option1_35.TabIndex = 170
        Me._Option1_35.TabStop = True
        Me._Option1_35.Text = "Y"
        Me._Option1_35.UseVisualStyleBackColor = False
        '
        '_Picture1_34
        '
        Me._Picture1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_34.Controls.Add(Me._Option1_34)
        Me._Picture1_34.Controls.Add(Me._Option2_34)
        Me._Picture1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_34, CType(34, Short))
        Me._Picture1_34.Location = New System.Drawing.Point(520, 200)
        Me._Picture1_34.Name = "_Picture1_34"
        Me._Picture1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_34.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_34.TabIndex = 166
        '
        '_Option1_34
        '
        Me._Option1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_34, CType(34, Short))
        Me._Option1_34.Location = New System.Drawing.Point(0, 8)
        Me._Option1_34.Name = "_Option1_34"
        Me._Option1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_34.Size = New System.Drawing.Size(25, 13)
        Me._Option1_34.TabIndex = 168
        Me._Option1_34.TabStop = True
        Me._Option1_34.Text = "Y"
        Me._Option1_34.UseVisualStyleBackColor = False
        '
        '_Option2_34
        '
        Me._Option2_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_34.Checked = True
        Me._Option2_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_34, CType(34, Short))
        Me._Option2_34.Location = New System.Drawing.Point(32, 8)
        Me._Option2_34.Name = "_Option2_34"
        Me._Option2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_34.Size = New System.Drawing.Size(33, 13)
        Me._Option2_34.TabIndex = 167
        Me._Option2_34.TabStop = True
        Me._Option2_34.Text = "N"
        Me._Option2_34.UseVisualStyleBackColor = False
        '
        '_Picture1_33
        '
        Me._Picture1_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_33.Controls.Add(Me._Option1_33)
        Me._Picture1_33.Controls.Add(Me._Option2_33)
        Me._Picture1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_33, CType(33, Short))
        Me._Picture1_33.Location = New System.Drawing.Point(520, 176)
        Me._Picture1_33.Name = "_Picture1_33"
        Me._Picture1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_33.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_33.TabIndex = 163
        '
        '_Option1_33
        '
        Me._Option1_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_33.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_33, CType(33, Short))
        Me._Option1_33.Location = New System.Drawing.Point(0, 8)
    End Sub
#End Region 
End Class
