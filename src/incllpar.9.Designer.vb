Partial Class incllpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        '_Picture1_3
        '
        Me._Picture1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Picture1.SetIndex(Me._Picture1_3, CType(3, Short))
        Me._Picture1_3.Location = New System.Drawing.Point(120, 176)
        Me._Picture1_3.Name = "_Picture1_3"
        Me._Picture1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_3.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_3.TabIndex = 47
        '
        '_Option1_3
        '
        Me._Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Option1.SetIndex(Me._Option1_3, CType(3, Short))
        Me._Option1_3.Location = New System.Drawing.Point(0, 8)
        Me._Option1_3.Name = "_Option1_3"
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Size = New System.Drawing.Size(25, 13)
        Me._Option1_3.TabIndex = 49
        Me._Option1_3.TabStop = True
        Me._Option1_3.Text = "Y"
        Me._Option1_3.UseVisualStyleBackColor = False
        '
        '_Option2_3
        '
        Me._Option2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_3.Checked = True
        Me._Option2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Option2.SetIndex(Me._Option2_3, CType(3, Short))
        Me._Option2_3.Location = New System.Drawing.Point(32, 8)
        Me._Option2_3.Name = "_Option2_3"
        Me._Option2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_3.Size = New System.Drawing.Size(33, 13)
        Me._Option2_3.TabIndex = 48
        Me._Option2_3.TabStop = True
        Me._Option2_3.Text = "N"
        Me._Option2_3.UseVisualStyleBackColor = False
        '
        '_Picture1_2
        '
        Me._Picture1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_2.Controls.Add(Me._Option1_2)
        Me._Picture1_2.Controls.Add(Me._Option2_2)
        Me._Picture1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Picture1.SetIndex(Me._Picture1_2, CType(2, Short))
        Me._Picture1_2.Location = New System.Drawing.Point(120, 152)
        Me._Picture1_2.Name = "_Picture1_2"
        Me._Picture1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_2.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_2.TabIndex = 44
        '
        '_Option1_2
        '
        Me._Option1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Option1.SetIndex(Me._Option1_2, CType(2, Short))
        Me._Option1_2.Location = New System.Drawing.Point(0, 8)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(25, 13)
        Me._Option1_2.TabIndex = 46
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "Y"
        Me._Option1_2.UseVisualStyleBackColor = False
        '
        '_Option2_2
        '
        Me._Option2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_2.Checked = True
        Me._Option2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Option2.SetIndex(Me._Option2_2, CType(2, Short))
        Me._Option2_2.Location = New System.Drawing.Point(32, 8)
        Me._Option2_2.Name = "_Option2_2"
        Me._Option2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_2.Size = New System.Drawing.Size(33, 13)
        Me._Option2_2.TabIndex = 45
        Me._Option2_2.TabStop = True
        Me._Option2_2.Text = "N"
        Me._Option2_2.UseVisualStyleBackColor = False
        '
        '_label1_7
        '
        Me._label1_7.AcceptsReturn = True
        Me._label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_7.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_7, CType(7, Short))
        Me._label1_7.Location = New System.Drawing.Point(632, 80)
        Me._label1_7.MaxLength = 80
        Me._label1_7.Name = "_label1_7"
        Me._label1_7.ReadOnly = True
        Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_7.Size = New System.Drawing.Size(73, 18)
        Me._label1_7.TabIndex = 9
        Me._label1_7.TabStop = False
        Me._label1_7.Text = "LPAR Name"
        '
        '_label1_8
        '
        Me._label1_8.AcceptsReturn = True
        Me._label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_8.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_8, CType(8, Short))
        Me._label1_8.Location = New System.Drawing.Point(720, 80)
        Me._label1_8.MaxLength = 80
        Me._label1_8.Name = "_label1_8"
        Me._label1_8.ReadOnly = True
        Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_8.Size = New System.Drawing.Size(73, 18)
        Me._label1_8.TabIndex = 10
        Me._label1_8.TabStop = False
        Me._label1_8.Text = "Include (Y/N)"
        '
        '_label1_5
        '
        Me._label1_5.AcceptsReturn = True
        Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_5.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_5, CType(5, Short))
        Me._label1_5.Location = New System.Drawing.Point(432, 80)
        Me._label1_5.MaxLength = 80
        Me._label1_5.Name = "_label1_5"
        Me._label1_5.ReadOnly = True
        Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_5.Size = New System.Drawing.Size(73, 18)
        Me._label1_5.TabIndex = 7
        Me._label1_5.TabStop = False
        Me._label1_5.Text = "LPAR Name"
        '
        '_label1_6
        '
        Me._label1_6.AcceptsReturn = True
        Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_6.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_6, CType(6, Short))
        Me._label1_6.Location = New System.Drawing.Point(520, 80)
        Me._label1_6.MaxLength = 80
        Me._label1_6.Name = "_label1_6"
        Me._label1_6.ReadOnly = True
        Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_6.Size = New System.Drawing.Size(73, 18)
        Me._label1_6.TabIndex = 8
        Me._label1_6.TabStop = False
        Me._label1_6.Text = "Include (Y/N)"
        '
        '_label1_9
        '
        Me._label1_9.AcceptsReturn = True
        Me._label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_9.ForeColor = System.Drawing.Color.Red
        label1.SetIndex(Me._label1_9, CType(9, Short))
        Me._label1_9.Location = New System.Drawing.Point(104, 32)
        Me._label1_9.MaxLength = 80
        Me._label1_9.Multiline = True
        Me._label1_9.Name = "_label1_9"
        Me._label1_9.ReadOnly = True
        Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_9.Size = New System.Drawing.Size(489, 35)
        Me._label1_9.TabIndex = 2
        Me._label1_9.TabStop = False
        Me._label1_9.Text = "These LPARs will not be modeled. They will be represented as MIPS consumed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not include " & _
        "the same LPAR more than once" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_label1_0
        '
        Me._label1_0.AcceptsReturn = True
        Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_0.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_0, CType(0, Short))
        Me._label1_0.Location = New System.Drawing.Point(120, 104)
        Me._label1_0.MaxLength = 80
        Me._label1_0.Name = "_label1_0"
        Me._label1_0.ReadOnly = True
        Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_0.Size = New System.Drawing.Size(65, 18)
        Me._label1_0.TabIndex = 11
        Me._label1_0.TabStop = False
        Me._label1_0.Text = "by default"
        '
        '_Picture1_0
        '
        Me._Picture1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_0.Controls.Add(Me._Option2_0)
        Me._Picture1_0.Controls.Add(Me._Option1_0)
        Me._Picture1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
        Me._Picture1_0.Location = New System.Drawing.Point(120, 104)
        Me._Picture1_0.Name = "_Picture1_0"
        Me._Picture1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_0.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_0.TabIndex = 41
        Me._Picture1_0.Visible = False
        '
        '_Option2_0
        '
        Me._Option2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_0.Checked = True
        Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Option2.SetIndex(Me._Option2_0, CType(0, Short))
        Me._Option2_0.Location = New System.Drawing.Point(48, 8)
        Me._Option2_0.Name = "_Option2_0"
        Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_0.Size = New System.Drawing.Size(33, 13)
        Me._Option2_0.TabIndex = 43
        Me._Option2_0.TabStop = True
        Me._Option2_0.Text = "N"
        Me._Option2_0.UseVisualStyleBackColor = False
        Me._Option2_0.Visible = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(8, 8)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(25, 13)
        Me._Option1_0.TabIndex = 42
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Y"
        Me._Option1_0.UseVisualStyleBackColor = False
        Me._Option1_0.Visible = False
        '
        '_Picture1_1
        '
        Me._Picture1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_1.Controls.Add(Me._Option2_1)
        Me._Picture1_1.Controls.Add(Me._Option1_1)
        Me._Picture1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
        Me._Picture1_1.Location = New System.Drawing.Point(120, 128)
        Me._Picture1_1.Name = "_Picture1_1"
        Me._Picture1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_1.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_1.TabIndex = 38
        '
        '_Option2_1
        '
        Me._Option2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_1.Checked = True
        Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Option2.SetIndex(Me._Option2_1, CType(1, Short))
        Me._Option2_1.Location = New System.Drawing.Point(32, 8)
        Me._Option2_1.Name = "_Option2_1"
        Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_1.Size = New System.Drawing.Size(33, 13)
        Me._Option2_1.TabIndex = 40
        Me._Option2_1.TabStop = True
        Me._Option2_1.Text = "N"
        Me._Option2_1.UseVisualStyleBackColor = False
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(0, 8)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(25, 13)
        Me._Option1_1.TabIndex = 39
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Y"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        'proctype
        '
        Me.proctype.AcceptsReturn = True
        Me.proctype.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.proctype.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.proctype.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.proctype.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.proctype.ForeColor = System.Drawing.Color.Blue
        Me.proctype.Location = New System.Drawing.Point(520, 8)
        Me.proctype.MaxLength = 80
        Me.proctype.Name = "proctype"
        Me.proctype.ReadOnly = True
        Me.proctype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.proctype.Size = New System.Drawing.Size(137, 18)
        Me.proctype.TabIndex = 1
        Me.proctype.TabStop = False
        Me.proctype.Text = "General Purpose CPs"
        '
        '_label1_4
        '
        Me._label1_4.AcceptsReturn = True
        Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_4.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_4, CType(4, Short))
        Me._label1_4.Location = New System.Drawing.Point(320, 80)
        Me._label1_4.MaxLength = 80
        Me._label1_4.Name = "_label1_4"
        Me._label1_4.ReadOnly = True
        Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_4.Size = New System.Drawing.Size(73, 18)
        Me._label1_4.TabIndex = 6
        Me._label1_4.TabStop = False
        Me._label1_4.Text = "Include (Y/N)"
        '
        '_label1_2
        '
        Me._label1_2.AcceptsReturn = True
        Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_2.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_2, CType(2, Short))
        Me._label1_2.Location = New System.Drawing.Point(120, 80)
        Me._label1_2.MaxLength = 80
        Me._label1_2.Name = "_label1_2"
        Me._label1_2.ReadOnly = True
        Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_2.Size = New System.Drawing.Size(81, 18)
        Me._label1_2.TabIndex = 4
        Me._label1_2.TabStop = False
        Me._label1_2.Text = "Include (Y/N)"
        '
        '_label1_3
        '
        Me._label1_3.AcceptsReturn = True
        Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_3.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_3, CType(3, Short))
        Me._label1_3.Location = New System.Drawing.Point(232, 80)
        Me._label1_3.MaxLength = 80
        Me._label1_3.Name = "_label1_3"
        Me._label1_3.ReadOnly = True
        Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_3.Size = New System.Drawing.Size(73, 18)
        Me._label1_3.TabIndex = 5
        Me._label1_3.TabStop = False
        Me._label1_3.Text = "LPAR Name"
        '
        '_label1_1
        '
        Me._label1_1.AcceptsReturn = True
        Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_1.ForeColor = System.Drawing.Color.Black
        label1.SetIndex(Me._label1_1, CType(1, Short))
        Me._label1_1.Location = New System.Drawing.Point(32, 80)
        Me._label1_1.MaxLength = 80
        Me._label1_1.Name = "_label1_1"
        Me._label1_1.ReadOnly = True
        Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_1.Size = New System.Drawing.Size(81, 18)
        Me._label1_1.TabIndex = 3
        Me._label1_1.TabStop = False
        Me._label1_1.Text = "LPAR Name"
        '
        '_lpnm_0
        '
        Me._lpnm_0.AcceptsReturn = True
        Me._lpnm_0.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_0.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_0, CType(0, Short))
        Me._lpnm_0.Location = New System.Drawing.Point(32, 104)
        Me._lpnm_0.MaxLength = 16
        Me._lpnm_0.Name = "_lpnm_0"
        Me._lpnm_0.ReadOnly = True
        Me._lpnm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_0.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_0.TabIndex = 37
        Me._lpnm_0.Text = "lpar5678"
        '
        '_lpnm_1
        '
        Me._lpnm_1.AcceptsReturn = True
        Me._lpnm_1.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_1.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_1, CType(1, Short))
        Me._lpnm_1.Location = New System.Drawing.Point(32, 128)
        Me._lpnm_1.MaxLength = 16
        Me._lpnm_1.Name = "_lpnm_1"
        Me._lpnm_1.ReadOnly = True
        Me._lpnm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_1.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_1.TabIndex = 36
        Me._lpnm_1.Text = "lparnm"
        '
        '_lpnm_2
        '
        Me._lpnm_2.AcceptsReturn = True
        Me._lpnm_2.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_2.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_2, CType(2, Short))
        Me._lpnm_2.Location = New System.Drawing.Point(32, 152)
        Me._lpnm_2.MaxLength = 16
        Me._lpnm_2.Name = "_lpnm_2"
        Me._lpnm_2.ReadOnly = True
        Me._lpnm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_2.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_2.TabIndex = 35
        Me._lpnm_2.Text = "lparnm"
        '
        '_lpnm_3
        '
        Me._lpnm_3.AcceptsReturn = True
        Me._lpnm_3.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_3.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_3, CType(3, Short))
        Me._lpnm_3.Location = New System.Drawing.Point(32, 176)
        Me._lpnm_3.MaxLength = 16
        Me._lpnm_3.Name = "_lpnm_3"
        Me._lpnm_3.ReadOnly = True
        Me._lpnm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_3.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_3.TabIndex = 34
        Me._lpnm_3.Text = "lparnm"
        '
        '_lpnm_4
        '
        Me._lpnm_4.AcceptsReturn = True
        Me._lpnm_4.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_4.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_4, CType(4, Short))
        Me._lpnm_4.Location = New System.Drawing.Point(32, 200)
        Me._lpnm_4.MaxLength = 16
        Me._lpnm_4.Name = "_lpnm_4"
        Me._lpnm_4.ReadOnly = True
        Me._lpnm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_4.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_4.TabIndex = 33
        Me._lpnm_4.Text = "lparnm"
        '
        '_lpnm_5
        '
        Me._lpnm_5.AcceptsReturn = True
        Me._lpnm_5.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_5.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_5, CType(5, Short))
        Me._lpnm_5.Location = New System.Drawing.Point(32, 224)
        Me._lpnm_5.MaxLength = 16
        Me._lpnm_5.Name = "_lpnm_5"
        Me._lpnm_5.ReadOnly = True
        Me._lpnm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_5.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_5.TabIndex = 32
        Me._lpnm_5.Text = "lparnm"
        '
        '_lpnm_6
        '
        Me._lpnm_6.AcceptsReturn = True
        Me._lpnm_6.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_6.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_6, CType(6, Short))
        Me._lpnm_6.Location = New System.Drawing.Point(32, 248)
        Me._lpnm_6.MaxLength = 16
        Me._lpnm_6.Name = "_lpnm_6"
        Me._lpnm_6.ReadOnly = True
        Me._lpnm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_6.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_6.TabIndex = 31
        Me._lpnm_6.Text = "lparnm"
        '
        '_lpnm_7
        '
        Me._lpnm_7.AcceptsReturn = True
        Me._lpnm_7.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_7.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_7, CType(7, Short))
        Me._lpnm_7.Location = New System.Drawing.Point(32, 272)
        Me._lpnm_7.MaxLength = 16
        Me._lpnm_7.Name = "_lpnm_7"
        Me._lpnm_7.ReadOnly = True
        Me._lpnm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_7.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_7.TabIndex = 30
        Me._lpnm_7.Text = "lparnm"
        '
        '_lpnm_8
        '
        Me._lpnm_8.AcceptsReturn = True
        Me._lpnm_8.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_8.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_8, CType(8, Short))
        Me._lpnm_8.Location = New System.Drawing.Point(32, 296)
        Me._lpnm_8.MaxLength = 16
        Me._lpnm_8.Name = "_lpnm_8"
        Me._lpnm_8.ReadOnly = True
        Me._lpnm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_8.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_8.TabIndex = 29
        Me._lpnm_8.Text = "lparnm"
        '
        '_lpnm_9
        '
        Me._lpnm_9.AcceptsReturn = True
        Me._lpnm_9.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_9.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_9, CType(9, Short))
        Me._lpnm_9.Location = New System.Drawing.Point(32, 320)
        Me._lpnm_9.MaxLength = 16
        Me._lpnm_9.Name = "_lpnm_9"
        Me._lpnm_9.ReadOnly = True
        Me._lpnm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_9.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_9.TabIndex = 28
        Me._lpnm_9.Text = "lparnm"
        '
        '_lpnm_10
        '
        Me._lpnm_10.AcceptsReturn = True
        Me._lpnm_10.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_10.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_10, CType(10, Short))
        Me._lpnm_10.Location = New System.Drawing.Point(32, 344)
        Me._lpnm_10.MaxLength = 16
        Me._lpnm_10.Name = "_lpnm_10"
        Me._lpnm_10.ReadOnly = True
        Me._lpnm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_10.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_10.TabIndex = 27
        Me._lpnm_10.Text = "lparnm"
        '
        '_lpnm_11
        '
        Me._lpnm_11.AcceptsReturn = True
        Me._lpnm_11.BackColor = System.Drawing.SystemColors.Window
        Me._lpnm_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._lpnm_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lpnm_11.ForeColor = System.Drawing.Color.Blue
        lpnm.SetIndex(Me._lpnm_11, CType(11, Short))
        Me._lpnm_11.Location = New System.Drawing.Point(32, 368)
        Me._lpnm_11.MaxLength = 16
        Me._lpnm_11.Name = "_lpnm_11"
        Me._lpnm_11.ReadOnly = True
        Me._lpnm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lpnm_11.Size = New System.Drawing.Size(81, 25)
        Me._lpnm_11.TabIndex = 26
        Me._lpnm_11.Text = "lparnm"
        '
        'title
        '
        Me.title.AcceptsReturn = True
        Me.title.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.title.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.title.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.title.ForeColor = System.Drawing.Color.Black
        Me.title.Location = New System.Drawing.Point(40, 8)
        Me.title.MaxLength = 100
        Me.title.Name = "title"
        Me.title.ReadOnly = True
        Me.title.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.title.Size = New System.Drawing.Size(473, 18)
        Me.title.TabIndex = 0
        Me.title.TabStop = False
        Me.title.Text = "Choose additionaLPARs from Image # 1 to be included in Target Configurations for "
        '
        '_LPNUM_0
        '
        Me._LPNUM_0.AcceptsReturn = True
        Me._LPNUM_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_0.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_0, CType(0, Short))
        Me._LPNUM_0.Location = New System.Drawing.Point(0, 112)
        Me._LPNUM_0.MaxLength = 80
        Me._LPNUM_0.Name = "_LPNUM_0"
        Me._LPNUM_0.ReadOnly = True
        Me._LPNUM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_0.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_0.TabIndex = 25
        Me._LPNUM_0.TabStop = False
        Me._LPNUM_0.Text = "# 1"
        Me._LPNUM_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_1
        '
        Me._LPNUM_1.AcceptsReturn = True
        Me._LPNUM_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_1.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_1, CType(1, Short))
        Me._LPNUM_1.Location = New System.Drawing.Point(0, 136)
        Me._LPNUM_1.MaxLength = 80
        Me._LPNUM_1.Name = "_LPNUM_1"
        Me._LPNUM_1.ReadOnly = True
        Me._LPNUM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_1.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_1.TabIndex = 24
        Me._LPNUM_1.TabStop = False
        Me._LPNUM_1.Text = "# 2"
        Me._LPNUM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_2
        '
        Me._LPNUM_2.AcceptsReturn = True
        Me._LPNUM_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_2.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_2, CType(2, Short))
        Me._LPNUM_2.Location = New System.Drawing.Point(0, 160)
        Me._LPNUM_2.MaxLength = 80
        Me._LPNUM_2.Name = "_LPNUM_2"
        Me._LPNUM_2.ReadOnly = True
        Me._LPNUM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_2.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_2.TabIndex = 23
        Me._LPNUM_2.TabStop = False
        Me._LPNUM_2.Text = "# 3"
        Me._LPNUM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_3
        '
        Me._LPNUM_3.AcceptsReturn = True
        Me._LPNUM_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_3.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_3, CType(3, Short))
        Me._LPNUM_3.Location = New System.Drawing.Point(0, 184)
        Me._LPNUM_3.MaxLength = 80
        Me._LPNUM_3.Name = "_LPNUM_3"
        Me._LPNUM_3.ReadOnly = True
        Me._LPNUM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_3.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_3.TabIndex = 22
        Me._LPNUM_3.TabStop = False
        Me._LPNUM_3.Text = "# 4"
        Me._LPNUM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_4
        '
        Me._LPNUM_4.AcceptsReturn = True
        Me._LPNUM_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_4.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_4, CType(4, Short))
        Me._LPNUM_4.Location = New System.Drawing.Point(0, 208)
        Me._LPNUM_4.MaxLength = 80
        Me._LPNUM_4.Name = "_LPNUM_4"
        Me._LPNUM_4.ReadOnly = True
        Me._LPNUM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_4.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_4.TabIndex = 21
        Me._LPNUM_4.TabStop = False
        Me._LPNUM_4.Text = "# 5"
        Me._LPNUM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_5
        '
        Me._LPNUM_5.AcceptsReturn = True
        Me._LPNUM_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_5.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_5, CType(5, Short))
        Me._LPNUM_5.Location = New System.Drawing.Point(0, 232)
        Me._LPNUM_5.MaxLength = 80
        Me._LPNUM_5.Name = "_LPNUM_5"
        Me._LPNUM_5.ReadOnly = True
        Me._LPNUM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_5.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_5.TabIndex = 20
        Me._LPNUM_5.TabStop = False
        Me._LPNUM_5.Text = "# 6"
        Me._LPNUM_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_6
        '
        Me._LPNUM_6.AcceptsReturn = True
        Me._LPNUM_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_6.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_6, CType(6, Short))
        Me._LPNUM_6.Location = New System.Drawing.Point(0, 256)
        Me._LPNUM_6.MaxLength = 80
        Me._LPNUM_6.Name = "_LPNUM_6"
        Me._LPNUM_6.ReadOnly = True
        Me._LPNUM_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_6.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_6.TabIndex = 19
        Me._LPNUM_6.TabStop = False
        Me._LPNUM_6.Text = "# 7"
        Me._LPNUM_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_7
        '
        Me._LPNUM_7.AcceptsReturn = True
        Me._LPNUM_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_7.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_7, CType(7, Short))
        Me._LPNUM_7.Location = New System.Drawing.Point(0, 280)
        Me._LPNUM_7.MaxLength = 80
        Me._LPNUM_7.Name = "_LPNUM_7"
        Me._LPNUM_7.ReadOnly = True
        Me._LPNUM_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_7.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_7.TabIndex = 18
        Me._LPNUM_7.TabStop = False
        Me._LPNUM_7.Text = "# 8"
        Me._LPNUM_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_8
        '
        Me._LPNUM_8.AcceptsReturn = True
        Me._LPNUM_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_8.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_8, CType(8, Short))
        Me._LPNUM_8.Location = New System.Drawing.Point(0, 304)
        Me._LPNUM_8.MaxLength = 80
        Me._LPNUM_8.Name = "_LPNUM_8"
        Me._LPNUM_8.ReadOnly = True
        Me._LPNUM_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_8.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_8.TabIndex = 17
        Me._LPNUM_8.TabStop = False
        Me._LPNUM_8.Text = "# 9"
        Me._LPNUM_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_9
        '
        Me._LPNUM_9.AcceptsReturn = True
        Me._LPNUM_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_9.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_9, CType(9, Short))
        Me._LPNUM_9.Location = New System.Drawing.Point(0, 328)
        Me._LPNUM_9.MaxLength = 80
        Me._LPNUM_9.Name = "_LPNUM_9"
        Me._LPNUM_9.ReadOnly = True
        Me._LPNUM_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_9.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_9.TabIndex = 16
        Me._LPNUM_9.TabStop = False
        Me._LPNUM_9.Text = "# 10"
        Me._LPNUM_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_10
        '
        Me._LPNUM_10.AcceptsReturn = True
        Me._LPNUM_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_10.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_10, CType(10, Short))
        Me._LPNUM_10.Location = New System.Drawing.Point(0, 352)
        Me._LPNUM_10.MaxLength = 80
        Me._LPNUM_10.Name = "_LPNUM_10"
        Me._LPNUM_10.ReadOnly = True
        Me._LPNUM_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_10.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_10.TabIndex = 15
        Me._LPNUM_10.TabStop = False
        Me._LPNUM_10.Text = "# 11"
        Me._LPNUM_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LPNUM_11
        '
        Me._LPNUM_11.AcceptsReturn = True
        Me._LPNUM_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LPNUM_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LPNUM_11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._LPNUM_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LPNUM_11.ForeColor = System.Drawing.Color.Black
        LPNUM.SetIndex(Me._LPNUM_11, CType(11, Short))
        Me._LPNUM_11.Location = New System.Drawing.Point(0, 376)
        Me._LPNUM_11.MaxLength = 80
        Me._LPNUM_11.Name = "_LPNUM_11"
        Me._LPNUM_11.ReadOnly = True
        Me._LPNUM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LPNUM_11.Size = New System.Drawing.Size(25, 21)
        Me._LPNUM_11.TabIndex = 14
        Me._LPNUM_11.TabStop = False
        Me._LPNUM_11.Text = "# 12"
        Me._LPNUM_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'help
        '
        Me.help.BackColor = System.Drawing.SystemColors.Control
        Me.help.Cursor = System.Windows.Forms.Cursors.Default
        Me.help.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.help.Location = New System.Drawing.Point(416, 488)
        Me.help.Name = "help"
        Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.help.Size = New System.Drawing.Size(73, 33)
        Me.help.TabIndex = 13
        Me.help.Text = "Help"
        Me.help.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(296, 488)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(73, 33)
        Me.Command1.TabIndex = 12
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'incllpar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 579)
        Me.Controls.Add(Me._Picture1_59)
        Me.Controls.Add(Me._lpnm_59)
        Me.Controls.Add(Me._LPNUM_59)
        Me.Controls.Add(Me._Picture1_58)
        Me.Controls.Add(Me._lpnm_58)
        Me.Controls.Add(Me._LPNUM_58)
        Me.Controls.Add(Me._Picture1_57)
        Me.Controls.Add(Me._lpnm_57)
        Me.Controls.Add(Me._LPNUM_57)
        Me.Controls.Add(Me._Picture1_56)
        Me.Controls.Add(Me._lpnm_56)
        Me.Controls.Add(Me._LPNUM_56)
        Me.Controls.Add(Me._Picture1_55)
        Me.Controls.Add(Me._lpnm_55)
        Me.Controls.Add(Me._LPNUM_55)
        Me.Controls.Add(Me._Picture1_54)
        Me.Controls.Add(Me._lpnm_54)
        Me.Controls.Add(Me._LPNUM_54)
        Me.Controls.Add(Me._Picture1_53)
        Me.Controls.Add(Me._lpnm_53)
        Me.Controls.Add(Me._LPNUM_53)
        Me.Controls.Add(Me._Picture1_52)
        Me.Controls.Add(Me._lpnm_52)
        Me.Controls.Add(Me._LPNUM_52)
        Me.Controls.Add(Me._Picture1_51)
        Me.Controls.Add(Me._lpnm_51)
        Me.Controls.Add(Me._LPNUM_51)
        Me.Controls.Add(Me._Picture1_50)
        Me.Controls.Add(Me._lpnm_50)
        Me.Controls.Add(Me._LPNUM_50)
        Me.Controls.Add(Me._Picture1_49)
        Me.Controls.Add(Me._lpnm_49)
        Me.Controls.Add(Me._LPNUM_49)
        Me.Controls.Add(Me._Picture1_48)
        Me.Controls.Add(Me._lpnm_48)
        Me.Controls.Add(Me._LPNUM_48)
        Me.Controls.Add(Me._LPNUM_47)

    End Sub
#End Region 
End Class
