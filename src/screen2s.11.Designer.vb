Partial Class screen2s
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._pfrate_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._pfrate_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._pfrate_1.ForeColor = System.Drawing.Color.Blue
		Me.pfrate.SetIndex(_pfrate_1, CType(1, Short))
		Me._pfrate_1.Location = New System.Drawing.Point(504, 72)
		Me._pfrate_1.MaxLength = 4
		Me._pfrate_1.Multiline = True
		Me._pfrate_1.Name = "_pfrate_1"
		Me._pfrate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._pfrate_1.Size = New System.Drawing.Size(49, 25)
		Me._pfrate_1.TabIndex = 27
		Me._pfrate_1.Text = "Text"
		Me._pfrate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._pfrate_1.Visible = False
		Me._dskrate_1.AcceptsReturn = True
		Me._dskrate_1.BackColor = System.Drawing.SystemColors.Window
		Me._dskrate_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._dskrate_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._dskrate_1.ForeColor = System.Drawing.Color.Blue
		Me.dskrate.SetIndex(_dskrate_1, CType(1, Short))
		Me._dskrate_1.Location = New System.Drawing.Point(560, 72)
		Me._dskrate_1.MaxLength = 5
		Me._dskrate_1.Multiline = True
		Me._dskrate_1.Name = "_dskrate_1"
		Me._dskrate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._dskrate_1.Size = New System.Drawing.Size(57, 25)
		Me._dskrate_1.TabIndex = 28
		Me._dskrate_1.Text = "Text7"
		Me._dskrate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._dskrate_1.Visible = False
		Me._erate_1.AcceptsReturn = True
		Me._erate_1.BackColor = System.Drawing.SystemColors.Window
		Me._erate_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._erate_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._erate_1.ForeColor = System.Drawing.Color.Blue
		Me.erate.SetIndex(_erate_1, CType(1, Short))
		Me._erate_1.Location = New System.Drawing.Point(624, 72)
		Me._erate_1.MaxLength = 8
		Me._erate_1.Multiline = True
		Me._erate_1.Name = "_erate_1"
		Me._erate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._erate_1.Size = New System.Drawing.Size(57, 25)
		Me._erate_1.TabIndex = 29
		Me._erate_1.Text = "Text7"
		Me._erate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._erate_1.Visible = False
		Me._numterm_1.AcceptsReturn = True
		Me._numterm_1.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_1.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(_numterm_1, CType(1, Short))
		Me._numterm_1.Location = New System.Drawing.Point(688, 72)
		Me._numterm_1.MaxLength = 6
		Me._numterm_1.Multiline = True
		Me._numterm_1.Name = "_numterm_1"
		Me._numterm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_1.Size = New System.Drawing.Size(57, 25)
		Me._numterm_1.TabIndex = 30
		Me._numterm_1.Text = "Text7"
		Me._numterm_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_1.Visible = False
		Me._type_1.AcceptsReturn = True
		Me._type_1.BackColor = System.Drawing.SystemColors.Window
		Me._type_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_1.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(_type_1, CType(1, Short))
		Me._type_1.Location = New System.Drawing.Point(752, 72)
		Me._type_1.MaxLength = 1
		Me._type_1.Name = "_type_1"
		Me._type_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_1.Size = New System.Drawing.Size(25, 26)
		Me._type_1.TabIndex = 31
		Me._type_1.Text = "T"
		Me._type_1.Visible = False
		Me._prty_14.AcceptsReturn = True
		Me._prty_14.BackColor = System.Drawing.SystemColors.Window
		Me._prty_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_14.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_14, CType(14, Short))
		Me._prty_14.Location = New System.Drawing.Point(216, 384)
		Me._prty_14.MaxLength = 3
		Me._prty_14.Multiline = True
		Me._prty_14.Name = "_prty_14"
		Me._prty_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_14.Size = New System.Drawing.Size(33, 27)
		Me._prty_14.TabIndex = 153
		Me._prty_14.Text = "Te"
		Me._prty_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_14.Visible = False
		Me._prty_13.AcceptsReturn = True
		Me._prty_13.BackColor = System.Drawing.SystemColors.Window
		Me._prty_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_13.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_13, CType(13, Short))
		Me._prty_13.Location = New System.Drawing.Point(216, 360)
		Me._prty_13.MaxLength = 3
		Me._prty_13.Multiline = True
		Me._prty_13.Name = "_prty_13"
		Me._prty_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_13.Size = New System.Drawing.Size(33, 27)
		Me._prty_13.TabIndex = 143
		Me._prty_13.Text = "Te"
		Me._prty_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_13.Visible = False
		Me._prty_12.AcceptsReturn = True
		Me._prty_12.BackColor = System.Drawing.SystemColors.Window
		Me._prty_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_12.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_12, CType(12, Short))
		Me._prty_12.Location = New System.Drawing.Point(216, 336)
		Me._prty_12.MaxLength = 3
		Me._prty_12.Multiline = True
		Me._prty_12.Name = "_prty_12"
		Me._prty_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_12.Size = New System.Drawing.Size(33, 25)
		Me._prty_12.TabIndex = 133
		Me._prty_12.Text = "Te"
		Me._prty_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_12.Visible = False
		Me._prty_11.AcceptsReturn = True
		Me._prty_11.BackColor = System.Drawing.SystemColors.Window
		Me._prty_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_11.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_11, CType(11, Short))
		Me._prty_11.Location = New System.Drawing.Point(216, 312)
		Me._prty_11.MaxLength = 3
		Me._prty_11.Multiline = True
		Me._prty_11.Name = "_prty_11"
		Me._prty_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_11.Size = New System.Drawing.Size(33, 25)
		Me._prty_11.TabIndex = 123
		Me._prty_11.Text = "Te"
		Me._prty_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_11.Visible = False
		Me._prty_10.AcceptsReturn = True
		Me._prty_10.BackColor = System.Drawing.SystemColors.Window
		Me._prty_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_10.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_10, CType(10, Short))
		Me._prty_10.Location = New System.Drawing.Point(216, 288)
		Me._prty_10.MaxLength = 3
		Me._prty_10.Multiline = True
		Me._prty_10.Name = "_prty_10"
		Me._prty_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_10.Size = New System.Drawing.Size(33, 25)
		Me._prty_10.TabIndex = 113
		Me._prty_10.Text = "Te"
		Me._prty_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_10.Visible = False
		Me._prty_9.AcceptsReturn = True
		Me._prty_9.BackColor = System.Drawing.SystemColors.Window
		Me._prty_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_9.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_9, CType(9, Short))
		Me._prty_9.Location = New System.Drawing.Point(216, 264)
		Me._prty_9.MaxLength = 3
		Me._prty_9.Multiline = True
		Me._prty_9.Name = "_prty_9"
		Me._prty_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_9.Size = New System.Drawing.Size(33, 25)
		Me._prty_9.TabIndex = 103
		Me._prty_9.Text = "Te"
		Me._prty_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_9.Visible = False
		Me._prty_8.AcceptsReturn = True
		Me._prty_8.BackColor = System.Drawing.SystemColors.Window
		Me._prty_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_8.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_8, CType(8, Short))
		Me._prty_8.Location = New System.Drawing.Point(216, 240)
		Me._prty_8.MaxLength = 3
		Me._prty_8.Multiline = True
		Me._prty_8.Name = "_prty_8"
		Me._prty_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_8.Size = New System.Drawing.Size(33, 25)
		Me._prty_8.TabIndex = 93
		Me._prty_8.Text = "Te"
		Me._prty_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_8.Visible = False
		Me._prty_7.AcceptsReturn = True
		Me._prty_7.BackColor = System.Drawing.SystemColors.Window
		Me._prty_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_7.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_7, CType(7, Short))
		Me._prty_7.Location = New System.Drawing.Point(216, 216)
		Me._prty_7.MaxLength = 3
		Me._prty_7.Multiline = True
		Me._prty_7.Name = "_prty_7"
		Me._prty_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_7.Size = New System.Drawing.Size(33, 25)
		Me._prty_7.TabIndex = 83
		Me._prty_7.Text = "Te"
		Me._prty_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_7.Visible = False
		Me._prty_6.AcceptsReturn = True
		Me._prty_6.BackColor = System.Drawing.SystemColors.Window
		Me._prty_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_6.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_6, CType(6, Short))
		Me._prty_6.Location = New System.Drawing.Point(216, 192)
		Me._prty_6.MaxLength = 3
		Me._prty_6.Multiline = True
		Me._prty_6.Name = "_prty_6"
		Me._prty_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_6.Size = New System.Drawing.Size(33, 25)
		Me._prty_6.TabIndex = 73
		Me._prty_6.Text = "Te"
		Me._prty_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_6.Visible = False
		Me._prty_5.AcceptsReturn = True
		Me._prty_5.BackColor = System.Drawing.SystemColors.Window
		Me._prty_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_5.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_5, CType(5, Short))
		Me._prty_5.Location = New System.Drawing.Point(216, 168)
		Me._prty_5.MaxLength = 3
		Me._prty_5.Multiline = True
		Me._prty_5.Name = "_prty_5"
		Me._prty_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_5.Size = New System.Drawing.Size(33, 25)
		Me._prty_5.TabIndex = 63
		Me._prty_5.Text = "Te"
		Me._prty_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_5.Visible = False
		Me._prty_4.AcceptsReturn = True
		Me._prty_4.BackColor = System.Drawing.SystemColors.Window
		Me._prty_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_4.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_4, CType(4, Short))
		Me._prty_4.Location = New System.Drawing.Point(216, 144)
		Me._prty_4.MaxLength = 3
		Me._prty_4.Multiline = True
		Me._prty_4.Name = "_prty_4"
		Me._prty_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_4.Size = New System.Drawing.Size(33, 25)
		Me._prty_4.TabIndex = 53
		Me._prty_4.Text = "Te"
		Me._prty_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_4.Visible = False
		Me._prty_3.AcceptsReturn = True
		Me._prty_3.BackColor = System.Drawing.SystemColors.Window
		Me._prty_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_3.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_3, CType(3, Short))
		Me._prty_3.Location = New System.Drawing.Point(216, 120)
		Me._prty_3.MaxLength = 3
		Me._prty_3.Multiline = True
		Me._prty_3.Name = "_prty_3"
		Me._prty_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_3.Size = New System.Drawing.Size(33, 25)
		Me._prty_3.TabIndex = 43
		Me._prty_3.Text = "Te"
		Me._prty_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_3.Visible = False
		Me._prty_2.AcceptsReturn = True
		Me._prty_2.BackColor = System.Drawing.SystemColors.Window
		Me._prty_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_2.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_2, CType(2, Short))
		Me._prty_2.Location = New System.Drawing.Point(216, 96)
		Me._prty_2.MaxLength = 3
		Me._prty_2.Multiline = True
		Me._prty_2.Name = "_prty_2"
		Me._prty_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_2.Size = New System.Drawing.Size(33, 25)
		Me._prty_2.TabIndex = 33
		Me._prty_2.Text = "Te"
		Me._prty_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_2.Visible = False
		Me._prty_1.AcceptsReturn = True
		Me._prty_1.BackColor = System.Drawing.SystemColors.Window
		Me._prty_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_1.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_1, CType(1, Short))
		Me._prty_1.Location = New System.Drawing.Point(216, 72)
		Me._prty_1.MaxLength = 3
		Me._prty_1.Multiline = True
		Me._prty_1.Name = "_prty_1"
		Me._prty_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_1.Size = New System.Drawing.Size(33, 25)
		Me._prty_1.TabIndex = 23
		Me._prty_1.Text = "Te"
		Me._prty_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_1.Visible = False
		Me._wklname_14.AcceptsReturn = True
		Me._wklname_14.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_14.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_14, CType(14, Short))
		Me._wklname_14.Location = New System.Drawing.Point(112, 384)
		Me._wklname_14.MaxLength = 8
		Me._wklname_14.Name = "_wklname_14"
		Me._wklname_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_14.Size = New System.Drawing.Size(97, 26)
		Me._wklname_14.TabIndex = 152
		Me._wklname_14.Text = "Text1"
		Me._wklname_14.Visible = False
		Me._wklname_13.AcceptsReturn = True
		Me._wklname_13.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_13.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_13, CType(13, Short))
		Me._wklname_13.Location = New System.Drawing.Point(112, 360)
		Me._wklname_13.MaxLength = 8
		Me._wklname_13.Name = "_wklname_13"
		Me._wklname_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_13.Size = New System.Drawing.Size(97, 26)
		Me._wklname_13.TabIndex = 142
		Me._wklname_13.Text = "Text1"
		Me._wklname_13.Visible = False
		Me._wklname_12.AcceptsReturn = True
		Me._wklname_12.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_12.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_12, CType(12, Short))
		Me._wklname_12.Location = New System.Drawing.Point(112, 336)
		Me._wklname_12.MaxLength = 8
		Me._wklname_12.Name = "_wklname_12"
		Me._wklname_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_12.Size = New System.Drawing.Size(97, 26)
		Me._wklname_12.TabIndex = 132
		Me._wklname_12.Text = "Text1"
		Me._wklname_12.Visible = False
		Me._wklname_11.AcceptsReturn = True
		Me._wklname_11.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_11.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_11, CType(11, Short))
		Me._wklname_11.Location = New System.Drawing.Point(112, 312)
		Me._wklname_11.MaxLength = 8
		Me._wklname_11.Name = "_wklname_11"
		Me._wklname_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_11.Size = New System.Drawing.Size(97, 26)
		Me._wklname_11.TabIndex = 122
		Me._wklname_11.Text = "Text1"
		Me._wklname_11.Visible = False
		Me._wklname_10.AcceptsReturn = True
		Me._wklname_10.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_10.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_10, CType(10, Short))
		Me._wklname_10.Location = New System.Drawing.Point(112, 288)
		Me._wklname_10.MaxLength = 8
		Me._wklname_10.Name = "_wklname_10"
		Me._wklname_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_10.Size = New System.Drawing.Size(97, 26)
		Me._wklname_10.TabIndex = 112
		Me._wklname_10.Text = "Text1"
		Me._wklname_10.Visible = False
		Me._wklname_9.AcceptsReturn = True
		Me._wklname_9.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_9.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_9, CType(9, Short))
		Me._wklname_9.Location = New System.Drawing.Point(112, 264)
		Me._wklname_9.MaxLength = 8
		Me._wklname_9.Name = "_wklname_9"
		Me._wklname_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_9.Size = New System.Drawing.Size(97, 26)
		Me._wklname_9.TabIndex = 102
		Me._wklname_9.Text = "Text1"
		Me._wklname_9.Visible = False
		Me._wklname_8.AcceptsReturn = True
		Me._wklname_8.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_8.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_8, CType(8, Short))
		Me._wklname_8.Location = New System.Drawing.Point(112, 240)
		Me._wklname_8.MaxLength = 8
		Me._wklname_8.Name = "_wklname_8"
		Me._wklname_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_8.Size = New System.Drawing.Size(97, 26)
		Me._wklname_8.TabIndex = 92
		Me._wklname_8.Text = "Text1"
		Me._wklname_8.Visible = False
		Me._wklname_7.AcceptsReturn = True
		Me._wklname_7.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_7.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_7, CType(7, Short))
		Me._wklname_7.Location = New System.Drawing.Point(112, 216)
		Me._wklname_7.MaxLength = 8
		Me._wklname_7.Name = "_wklname_7"
		Me._wklname_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_7.Size = New System.Drawing.Size(97, 26)
		Me._wklname_7.TabIndex = 82
		Me._wklname_7.Text = "Text1"
		Me._wklname_7.Visible = False
		Me._wklname_6.AcceptsReturn = True
		Me._wklname_6.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_6.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_6, CType(6, Short))
		Me._wklname_6.Location = New System.Drawing.Point(112, 192)
		Me._wklname_6.MaxLength = 8
		Me._wklname_6.Name = "_wklname_6"
		Me._wklname_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_6.Size = New System.Drawing.Size(97, 26)
		Me._wklname_6.TabIndex = 72
		Me._wklname_6.Text = "Text1"
		Me._wklname_6.Visible = False
		Me._wklname_5.AcceptsReturn = True
		Me._wklname_5.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_5.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_5, CType(5, Short))
		Me._wklname_5.Location = New System.Drawing.Point(112, 168)
		Me._wklname_5.MaxLength = 8
		Me._wklname_5.Name = "_wklname_5"
		Me._wklname_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_5.Size = New System.Drawing.Size(97, 26)
		Me._wklname_5.TabIndex = 62
		Me._wklname_5.Text = "Text1"
		Me._wklname_5.Visible = False
		Me._wklname_4.AcceptsReturn = True
		Me._wklname_4.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_4.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_4, CType(4, Short))
		Me._wklname_4.Location = New System.Drawing.Point(112, 144)
		Me._wklname_4.MaxLength = 8
		Me._wklname_4.Name = "_wklname_4"
		Me._wklname_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_4.Size = New System.Drawing.Size(97, 26)
		Me._wklname_4.TabIndex = 52
		Me._wklname_4.Text = "Text1"
		Me._wklname_4.Visible = False
		Me._wklname_3.AcceptsReturn = True
		Me._wklname_3.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_3.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_3, CType(3, Short))
		Me._wklname_3.Location = New System.Drawing.Point(112, 120)
		Me._wklname_3.MaxLength = 8
		Me._wklname_3.Name = "_wklname_3"
		Me._wklname_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_3.Size = New System.Drawing.Size(97, 26)
		Me._wklname_3.TabIndex = 42
		Me._wklname_3.Text = "Text1"
		Me._wklname_3.Visible = False
		Me._wklname_2.AcceptsReturn = True
		Me._wklname_2.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_2.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_2, CType(2, Short))
		Me._wklname_2.Location = New System.Drawing.Point(112, 96)
		Me._wklname_2.MaxLength = 8
		Me._wklname_2.Name = "_wklname_2"
		Me._wklname_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_2.Size = New System.Drawing.Size(97, 26)
		Me._wklname_2.TabIndex = 32
		Me._wklname_2.Text = "Text1"
		Me._wklname_2.Visible = False
		Me._wklname_1.AcceptsReturn = True
		Me._wklname_1.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_1.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_1, CType(1, Short))
		Me._wklname_1.Location = New System.Drawing.Point(112, 72)
		Me._wklname_1.MaxLength = 8
		Me._wklname_1.Name = "_wklname_1"
		Me._wklname_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_1.Size = New System.Drawing.Size(97, 26)
		Me._wklname_1.TabIndex = 22
		Me._wklname_1.Text = "Text1"
		Me._wklname_1.Visible = False
		Me._del_0.BackColor = System.Drawing.SystemColors.Control
		Me._del_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(_del_0, CType(0, Short))
		Me._del_0.Location = New System.Drawing.Point(16, 48)
		Me._del_0.Name = "_del_0"
		Me._del_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_0.Size = New System.Drawing.Size(17, 25)
		Me._del_0.TabIndex = 162
		Me._del_0.Text = "D"
		Me._del_0.UseVisualStyleBackColor = False
		Me._del_0.Visible = False
		Me._type_0.AcceptsReturn = True
		Me._type_0.BackColor = System.Drawing.SystemColors.Window
		Me._type_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_0.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(_type_0, CType(0, Short))
		Me._type_0.Location = New System.Drawing.Point(752, 48)
		Me._type_0.MaxLength = 1
		Me._type_0.Name = "_type_0"
		Me._type_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_0.Size = New System.Drawing.Size(25, 26)
		Me._type_0.TabIndex = 21
		Me._type_0.Text = "T"
		Me._type_0.Visible = False
		Me._numterm_0.AcceptsReturn = True
		Me._numterm_0.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_0.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(_numterm_0, CType(0, Short))
		Me._numterm_0.Location = New System.Drawing.Point(688, 48)
		Me._numterm_0.MaxLength = 6
		Me._numterm_0.Multiline = True
		Me._numterm_0.Name = "_numterm_0"
		Me._numterm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_0.Size = New System.Drawing.Size(57, 25)
		Me._numterm_0.TabIndex = 20
		Me._numterm_0.Text = "Text7"
		Me._numterm_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_0.Visible = False
		Me._erate_0.AcceptsReturn = True
		Me._erate_0.BackColor = System.Drawing.SystemColors.Window
		Me._erate_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._erate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._erate_0.ForeColor = System.Drawing.Color.Blue
		Me.erate.SetIndex(_erate_0, CType(0, Short))
		Me._erate_0.Location = New System.Drawing.Point(624, 48)
		Me._erate_0.MaxLength = 8
		Me._erate_0.Multiline = True
		Me._erate_0.Name = "_erate_0"
		Me._erate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._erate_0.Size = New System.Drawing.Size(57, 25)
		Me._erate_0.TabIndex = 19
		Me._erate_0.Text = "Text7"
		Me._erate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._erate_0.Visible = False
		Me._dskrate_0.AcceptsReturn = True
		Me._dskrate_0.BackColor = System.Drawing.SystemColors.Window
		Me._dskrate_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._dskrate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._dskrate_0.ForeColor = System.Drawing.Color.Blue
		Me.dskrate.SetIndex(_dskrate_0, CType(0, Short))
		Me._dskrate_0.Location = New System.Drawing.Point(560, 48)
		Me._dskrate_0.MaxLength = 5
		Me._dskrate_0.Multiline = True
		Me._dskrate_0.Name = "_dskrate_0"
		Me._dskrate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._dskrate_0.Size = New System.Drawing.Size(57, 25)
		Me._dskrate_0.TabIndex = 18
		Me._dskrate_0.Text = "Text7"
		Me._dskrate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._dskrate_0.Visible = False
		Me._pfrate_0.AcceptsReturn = True
		Me._pfrate_0.BackColor = System.Drawing.SystemColors.Window
		Me._pfrate_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._pfrate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._pfrate_0.ForeColor = System.Drawing.Color.Blue
		Me.pfrate.SetIndex(_pfrate_0, CType(0, Short))
		Me._pfrate_0.Location = New System.Drawing.Point(504, 48)
		Me._pfrate_0.MaxLength = 4
		Me._pfrate_0.Multiline = True
		Me._pfrate_0.Name = "_pfrate_0"
		Me._pfrate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._pfrate_0.Size = New System.Drawing.Size(49, 25)
		Me._pfrate_0.TabIndex = 17
		Me._pfrate_0.Text = "Text"
		Me._pfrate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._pfrate_0.Visible = False
		Me._iorate_0.AcceptsReturn = True
		Me._iorate_0.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_0.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(_iorate_0, CType(0, Short))
		Me._iorate_0.Location = New System.Drawing.Point(448, 48)
		Me._iorate_0.MaxLength = 6
		Me._iorate_0.Multiline = True
		Me._iorate_0.Name = "_iorate_0"
		Me._iorate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_0.Size = New System.Drawing.Size(49, 25)
		Me._iorate_0.TabIndex = 16
		Me._iorate_0.Text = "Text"
		Me._iorate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_0.Visible = False
		Me._arriv_0.AcceptsReturn = True
		Me._arriv_0.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_0.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(_arriv_0, CType(0, Short))
		Me._arriv_0.Location = New System.Drawing.Point(376, 48)
		Me._arriv_0.MaxLength = 7
		Me._arriv_0.Multiline = True
		Me._arriv_0.Name = "_arriv_0"
		Me._arriv_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_0.Size = New System.Drawing.Size(65, 25)
		Me._arriv_0.TabIndex = 15
		Me._arriv_0.Text = "Text56"
		Me._arriv_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_0.Visible = False
		Me._plnth_0.AcceptsReturn = True
		Me._plnth_0.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_0.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(_plnth_0, CType(0, Short))
		Me._plnth_0.Location = New System.Drawing.Point(256, 48)
		Me._plnth_0.MaxLength = 9
		Me._plnth_0.Multiline = True
		Me._plnth_0.Name = "_plnth_0"
		Me._plnth_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_0.Size = New System.Drawing.Size(81, 25)
		Me._plnth_0.TabIndex = 14
		Me._plnth_0.Text = "text"
		Me._plnth_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_0.Visible = False
		Me._prty_0.AcceptsReturn = True
		Me._prty_0.BackColor = System.Drawing.SystemColors.Window
		Me._prty_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._prty_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._prty_0.ForeColor = System.Drawing.Color.Blue
		Me.prty.SetIndex(_prty_0, CType(0, Short))
		Me._prty_0.Location = New System.Drawing.Point(216, 48)
		Me._prty_0.MaxLength = 3
		Me._prty_0.Multiline = True
		Me._prty_0.Name = "_prty_0"
		Me._prty_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._prty_0.Size = New System.Drawing.Size(33, 25)
		Me._prty_0.TabIndex = 13
		Me._prty_0.Text = "Te"
		Me._prty_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._prty_0.Visible = False
		Me._wklname_0.AcceptsReturn = True
		Me._wklname_0.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_0.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(_wklname_0, CType(0, Short))
		Me._wklname_0.Location = New System.Drawing.Point(112, 48)
		Me._wklname_0.MaxLength = 8
		Me._wklname_0.Name = "_wklname_0"
		Me._wklname_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_0.Size = New System.Drawing.Size(97, 26)
		Me._wklname_0.TabIndex = 12
		Me._wklname_0.Text = "Text1"
		Me._wklname_0.Visible = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(813, 584)
		Me.Controls.Add(Next_Renamed)
		Me.Controls.Add(_sel_19)
		Me.Controls.Add(_sel_18)
		Me.Controls.Add(_sel_17)
		Me.Controls.Add(_sel_16)
		Me.Controls.Add(_sel_15)
		Me.Controls.Add(_sel_14)
		Me.Controls.Add(_sel_13)
		Me.Controls.Add(_sel_12)
		Me.Controls.Add(_sel_11)
		Me.Controls.Add(_sel_10)
		Me.Controls.Add(_sel_9)
		Me.Controls.Add(_sel_8)
		Me.Controls.Add(_sel_7)
		Me.Controls.Add(_sel_6)
		Me.Controls.Add(_sel_5)
		Me.Controls.Add(_sel_4)
		Me.Controls.Add(_sel_3)
		Me.Controls.Add(_sel_2)
		Me.Controls.Add(_sel_1)
		Me.Controls.Add(_sel_0)
		Me.Controls.Add(_wklnum_19)
		Me.Controls.Add(_wklnum_18)
		Me.Controls.Add(_wklnum_17)
		Me.Controls.Add(_wklnum_16)
		Me.Controls.Add(_wklnum_15)
		Me.Controls.Add(_wklnum_14)
		Me.Controls.Add(_wklnum_13)
		Me.Controls.Add(_wklnum_12)
		Me.Controls.Add(_wklnum_11)
		Me.Controls.Add(_wklnum_10)
		Me.Controls.Add(_wklnum_9)
		Me.Controls.Add(_wklnum_8)
		Me.Controls.Add(_wklnum_7)
		Me.Controls.Add(_wklnum_6)
		Me.Controls.Add(_wklnum_5)
		Me.Controls.Add(_wklnum_4)
		Me.Controls.Add(_wklnum_3)
		Me.Controls.Add(_wklnum_2)
		Me.Controls.Add(_wklnum_1)
		Me.Controls.Add(_wklnum_0)
		Me.Controls.Add(_label1_10)
		Me.Controls.Add(_label1_9)
		Me.Controls.Add(_label1_8)
		Me.Controls.Add(_label1_7)
		Me.Controls.Add(_label1_6)
		Me.Controls.Add(_label1_5)
		Me.Controls.Add(_label1_4)
		Me.Controls.Add(_label1_3)
		Me.Controls.Add(_label1_2)
		Me.Controls.Add(_label1_1)
		Me.Controls.Add(_label1_0)
		Me.Controls.Add(multsys)
		Me.Controls.Add(_mult_19)
		Me.Controls.Add(_mult_18)
		Me.Controls.Add(_mult_17)
		Me.Controls.Add(_mult_16)
		Me.Controls.Add(_mult_15)
		Me.Controls.Add(_mult_14)
		Me.Controls.Add(_mult_13)
		Me.Controls.Add(_mult_12)
		Me.Controls.Add(_mult_11)
		Me.Controls.Add(_mult_10)
		Me.Controls.Add(_mult_9)
		Me.Controls.Add(_mult_8)
		Me.Controls.Add(_mult_7)
		Me.Controls.Add(_mult_6)
		Me.Controls.Add(_mult_5)
		Me.Controls.Add(_mult_4)
		Me.Controls.Add(_mult_3)
		Me.Controls.Add(_mult_2)
		Me.Controls.Add(_mult_1)
		Me.Controls.Add(_mult_0)
		Me.Controls.Add(_wklname_19)
		Me.Controls.Add(_prty_19)
		Me.Controls.Add(_del_19)
		Me.Controls.Add(_rep_19)
		Me.Controls.Add(_type_19)
		Me.Controls.Add(_numterm_19)
		Me.Controls.Add(_erate_19)
		Me.Controls.Add(_dskrate_19)
		Me.Controls.Add(_pfrate_19)
		Me.Controls.Add(_iorate_19)
		Me.Controls.Add(_arriv_19)
		Me.Controls.Add(_plnth_19)
		Me.Controls.Add(_wklname_18)
		Me.Controls.Add(_prty_18)
		Me.Controls.Add(_del_18)
		Me.Controls.Add(_rep_18)
		Me.Controls.Add(_type_18)
		Me.Controls.Add(_numterm_18)
		Me.Controls.Add(_erate_18)
		Me.Controls.Add(_dskrate_18)
		Me.Controls.Add(_pfrate_18)
		Me.Controls.Add(_iorate_18)
		Me.Controls.Add(_arriv_18)
		Me.Controls.Add(_plnth_18)
		Me.Controls.Add(_wklname_17)
		Me.Controls.Add(_prty_17)
		Me.Controls.Add(_del_17)
		Me.Controls.Add(_rep_17)
		Me.Controls.Add(_type_17)
		Me.Controls.Add(_numterm_17)
		Me.Controls.Add(_erate_17)
		Me.Controls.Add(_dskrate_17)
		Me.Controls.Add(_pfrate_17)
		Me.Controls.Add(_iorate_17)
		Me.Controls.Add(_arriv_17)
		Me.Controls.Add(_plnth_17)
		Me.Controls.Add(_wklname_16)
		Me.Controls.Add(_prty_16)
		Me.Controls.Add(_del_16)
		Me.Controls.Add(_rep_16)
		Me.Controls.Add(_type_16)
		Me.Controls.Add(_numterm_16)
		Me.Controls.Add(_erate_16)
		Me.Controls.Add(_dskrate_16)
		Me.Controls.Add(_pfrate_16)
		Me.Controls.Add(_iorate_16)
		Me.Controls.Add(_arriv_16)
		Me.Controls.Add(_plnth_16)
		Me.Controls.Add(_wklname_15)
	End Sub
#End Region 
End Class
