Partial Class merge
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._fileptr_49 = New System.Windows.Forms.Button
		Me._fileptr_48 = New System.Windows.Forms.Button
		Me._fileptr_47 = New System.Windows.Forms.Button
		Me._fileptr_46 = New System.Windows.Forms.Button
		Me._fileptr_45 = New System.Windows.Forms.Button
		Me._fileptr_44 = New System.Windows.Forms.Button
		Me._fileptr_43 = New System.Windows.Forms.Button
		Me._fileptr_42 = New System.Windows.Forms.Button
		Me._fileptr_41 = New System.Windows.Forms.Button
		Me._fileptr_40 = New System.Windows.Forms.Button
		Me._fileptr_39 = New System.Windows.Forms.Button
		Me._fileptr_38 = New System.Windows.Forms.Button
		Me._fileptr_37 = New System.Windows.Forms.Button
		Me._fileptr_36 = New System.Windows.Forms.Button
		Me._fileptr_35 = New System.Windows.Forms.Button
		Me._fileptr_34 = New System.Windows.Forms.Button
		Me._fileptr_33 = New System.Windows.Forms.Button
		Me._fileptr_32 = New System.Windows.Forms.Button
		Me._fileptr_31 = New System.Windows.Forms.Button
		Me._fileptr_30 = New System.Windows.Forms.Button
		Me._fileptr_29 = New System.Windows.Forms.Button
		Me._fileptr_28 = New System.Windows.Forms.Button
		Me._fileptr_27 = New System.Windows.Forms.Button
		Me._fileptr_26 = New System.Windows.Forms.Button
		Me._fileptr_25 = New System.Windows.Forms.Button
		Me._fileptr_24 = New System.Windows.Forms.Button
		Me._fileptr_23 = New System.Windows.Forms.Button
		Me._fileptr_22 = New System.Windows.Forms.Button
		Me._fileptr_21 = New System.Windows.Forms.Button
		Me._fileptr_20 = New System.Windows.Forms.Button
		Me.outptr = New System.Windows.Forms.Button
		Me._fileptr_19 = New System.Windows.Forms.Button
		Me._fileptr_18 = New System.Windows.Forms.Button
		Me._fileptr_17 = New System.Windows.Forms.Button
		Me._fileptr_16 = New System.Windows.Forms.Button
		Me._fileptr_15 = New System.Windows.Forms.Button
		Me._fileptr_14 = New System.Windows.Forms.Button
		Me._fileptr_13 = New System.Windows.Forms.Button
		Me._fileptr_12 = New System.Windows.Forms.Button
		Me._fileptr_11 = New System.Windows.Forms.Button
		Me._fileptr_10 = New System.Windows.Forms.Button
		Me._fileptr_9 = New System.Windows.Forms.Button
		Me._fileptr_8 = New System.Windows.Forms.Button
		Me._fileptr_7 = New System.Windows.Forms.Button
		Me._fileptr_6 = New System.Windows.Forms.Button
		Me._fileptr_5 = New System.Windows.Forms.Button
		Me._fileptr_4 = New System.Windows.Forms.Button
		Me._fileptr_3 = New System.Windows.Forms.Button
		Me._fileptr_2 = New System.Windows.Forms.Button
		Me._fileptr_1 = New System.Windows.Forms.Button
		Me._fileptr_0 = New System.Windows.Forms.Button
		Me._mcnames_49 = New System.Windows.Forms.TextBox
		Me._label2_49 = New System.Windows.Forms.TextBox
		Me._mcnames_48 = New System.Windows.Forms.TextBox
		Me._label2_48 = New System.Windows.Forms.TextBox
		Me._mcnames_47 = New System.Windows.Forms.TextBox
		Me._label2_47 = New System.Windows.Forms.TextBox
		Me._mcnames_46 = New System.Windows.Forms.TextBox
		Me._label2_46 = New System.Windows.Forms.TextBox
		Me._mcnames_45 = New System.Windows.Forms.TextBox
		Me._label2_45 = New System.Windows.Forms.TextBox
		Me._mcnames_44 = New System.Windows.Forms.TextBox
		Me._label2_44 = New System.Windows.Forms.TextBox
		Me._mcnames_43 = New System.Windows.Forms.TextBox
		Me._label2_43 = New System.Windows.Forms.TextBox
		Me._mcnames_42 = New System.Windows.Forms.TextBox
		Me._label2_42 = New System.Windows.Forms.TextBox
		Me._mcnames_41 = New System.Windows.Forms.TextBox
		Me._label2_41 = New System.Windows.Forms.TextBox
		Me._mcnames_40 = New System.Windows.Forms.TextBox
		Me._label2_40 = New System.Windows.Forms.TextBox
		Me._mcnames_39 = New System.Windows.Forms.TextBox
		Me._label2_39 = New System.Windows.Forms.TextBox
		Me._mcnames_38 = New System.Windows.Forms.TextBox
		Me._label2_38 = New System.Windows.Forms.TextBox
		Me._mcnames_37 = New System.Windows.Forms.TextBox
		Me._label2_37 = New System.Windows.Forms.TextBox
		Me._mcnames_36 = New System.Windows.Forms.TextBox
		Me._label2_36 = New System.Windows.Forms.TextBox
		Me._mcnames_35 = New System.Windows.Forms.TextBox
		Me._label2_35 = New System.Windows.Forms.TextBox
		Me._mcnames_34 = New System.Windows.Forms.TextBox
		Me._label2_34 = New System.Windows.Forms.TextBox
		Me._mcnames_33 = New System.Windows.Forms.TextBox
		Me._label2_33 = New System.Windows.Forms.TextBox
		Me._mcnames_32 = New System.Windows.Forms.TextBox
		Me._label2_32 = New System.Windows.Forms.TextBox
		Me._mcnames_31 = New System.Windows.Forms.TextBox
		Me._label2_31 = New System.Windows.Forms.TextBox
		Me._mcnames_30 = New System.Windows.Forms.TextBox
		Me._label2_30 = New System.Windows.Forms.TextBox
		Me._mcnames_29 = New System.Windows.Forms.TextBox
		Me._label2_29 = New System.Windows.Forms.TextBox
		Me._mcnames_28 = New System.Windows.Forms.TextBox
		Me._label2_28 = New System.Windows.Forms.TextBox
		Me._mcnames_27 = New System.Windows.Forms.TextBox
		Me._label2_27 = New System.Windows.Forms.TextBox
		Me._mcnames_26 = New System.Windows.Forms.TextBox
		Me._label2_26 = New System.Windows.Forms.TextBox
		Me._mcnames_25 = New System.Windows.Forms.TextBox
		Me._label2_25 = New System.Windows.Forms.TextBox
		Me._mcnames_24 = New System.Windows.Forms.TextBox
		Me._label2_24 = New System.Windows.Forms.TextBox
		Me._mcnames_23 = New System.Windows.Forms.TextBox
		Me._label2_23 = New System.Windows.Forms.TextBox
		Me._mcnames_22 = New System.Windows.Forms.TextBox
		Me._label2_22 = New System.Windows.Forms.TextBox
		Me._mcnames_21 = New System.Windows.Forms.TextBox
		Me._label2_21 = New System.Windows.Forms.TextBox
		Me._mcnames_20 = New System.Windows.Forms.TextBox
		Me._label2_20 = New System.Windows.Forms.TextBox
		Me._label2_19 = New System.Windows.Forms.TextBox
		Me._label2_18 = New System.Windows.Forms.TextBox
		Me._label2_17 = New System.Windows.Forms.TextBox
		Me._label2_16 = New System.Windows.Forms.TextBox
		Me._label2_15 = New System.Windows.Forms.TextBox
		Me._label2_14 = New System.Windows.Forms.TextBox
		Me._label2_13 = New System.Windows.Forms.TextBox
		Me._label2_12 = New System.Windows.Forms.TextBox
		Me._label2_11 = New System.Windows.Forms.TextBox
		Me._label2_10 = New System.Windows.Forms.TextBox
		Me._label2_9 = New System.Windows.Forms.TextBox
		Me._label2_8 = New System.Windows.Forms.TextBox
		Me._label2_7 = New System.Windows.Forms.TextBox
		Me._label2_6 = New System.Windows.Forms.TextBox
		Me._label2_5 = New System.Windows.Forms.TextBox
		Me._label2_4 = New System.Windows.Forms.TextBox
		Me._label2_3 = New System.Windows.Forms.TextBox
		Me._label2_2 = New System.Windows.Forms.TextBox
		Me._label2_1 = New System.Windows.Forms.TextBox
		Me._label2_0 = New System.Windows.Forms.TextBox
		Me.label3 = New System.Windows.Forms.TextBox
		Me.label1 = New System.Windows.Forms.TextBox
		Me.Help = New System.Windows.Forms.Button
		Me.mcout = New System.Windows.Forms.TextBox
		Me._mcnames_19 = New System.Windows.Forms.TextBox
		Me._mcnames_18 = New System.Windows.Forms.TextBox
		Me._mcnames_17 = New System.Windows.Forms.TextBox
		Me._mcnames_16 = New System.Windows.Forms.TextBox
		Me._mcnames_15 = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me._mcnames_14 = New System.Windows.Forms.TextBox
		Me._mcnames_13 = New System.Windows.Forms.TextBox
		Me._mcnames_12 = New System.Windows.Forms.TextBox
		Me._mcnames_11 = New System.Windows.Forms.TextBox
		Me._mcnames_10 = New System.Windows.Forms.TextBox
		Me._mcnames_9 = New System.Windows.Forms.TextBox
		Me._mcnames_8 = New System.Windows.Forms.TextBox
		Me._mcnames_7 = New System.Windows.Forms.TextBox
		Me._mcnames_6 = New System.Windows.Forms.TextBox
		Me._mcnames_5 = New System.Windows.Forms.TextBox
		Me._mcnames_4 = New System.Windows.Forms.TextBox
		Me._mcnames_3 = New System.Windows.Forms.TextBox
		Me._mcnames_2 = New System.Windows.Forms.TextBox
		Me._mcnames_1 = New System.Windows.Forms.TextBox
		Me._mcnames_0 = New System.Windows.Forms.TextBox
		Me.fileptr = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.mcnames = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.fileptr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mcnames, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_fileptr_49
		'
		Me._fileptr_49.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_49, CType(49, Short))
		Me._fileptr_49.Location = New System.Drawing.Point(768, 424)
		Me._fileptr_49.Name = "_fileptr_49"
		Me._fileptr_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_49.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_49.TabIndex = 163
		Me._fileptr_49.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_49, "Click or press Enter to Display Input File List")
		Me._fileptr_49.UseVisualStyleBackColor = False
		'
		'_fileptr_48
		'
		Me._fileptr_48.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_48, CType(48, Short))
		Me._fileptr_48.Location = New System.Drawing.Point(768, 408)
		Me._fileptr_48.Name = "_fileptr_48"
		Me._fileptr_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_48.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_48.TabIndex = 160
		Me._fileptr_48.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_48, "Click or press Enter to Display Input File List")
		Me._fileptr_48.UseVisualStyleBackColor = False
		'
		'_fileptr_47
		'
		Me._fileptr_47.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_47, CType(47, Short))
		Me._fileptr_47.Location = New System.Drawing.Point(768, 392)
		Me._fileptr_47.Name = "_fileptr_47"
		Me._fileptr_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_47.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_47.TabIndex = 157
		Me._fileptr_47.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_47, "Click or press Enter to Display Input File List")
		Me._fileptr_47.UseVisualStyleBackColor = False
		'
		'_fileptr_46
		'
		Me._fileptr_46.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_46, CType(46, Short))
		Me._fileptr_46.Location = New System.Drawing.Point(768, 376)
		Me._fileptr_46.Name = "_fileptr_46"
		Me._fileptr_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_46.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_46.TabIndex = 154
		Me._fileptr_46.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_46, "Click or press Enter to Display Input File List")
		Me._fileptr_46.UseVisualStyleBackColor = False
		'
		'_fileptr_45
		'
		Me._fileptr_45.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_45, CType(45, Short))
		Me._fileptr_45.Location = New System.Drawing.Point(768, 360)
		Me._fileptr_45.Name = "_fileptr_45"
		Me._fileptr_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_45.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_45.TabIndex = 151
		Me._fileptr_45.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_45, "Click or press Enter to Display Input File List")
		Me._fileptr_45.UseVisualStyleBackColor = False
		'
		'_fileptr_44
		'
		Me._fileptr_44.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_44, CType(44, Short))
		Me._fileptr_44.Location = New System.Drawing.Point(768, 344)
		Me._fileptr_44.Name = "_fileptr_44"
		Me._fileptr_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_44.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_44.TabIndex = 148
		Me._fileptr_44.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_44, "Click or press Enter to Display Input File List")
		Me._fileptr_44.UseVisualStyleBackColor = False
		'
		'_fileptr_43
		'
		Me._fileptr_43.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_43, CType(43, Short))
		Me._fileptr_43.Location = New System.Drawing.Point(768, 328)
		Me._fileptr_43.Name = "_fileptr_43"
		Me._fileptr_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_43.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_43.TabIndex = 145
		Me._fileptr_43.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_43, "Click or press Enter to Display Input File List")
		Me._fileptr_43.UseVisualStyleBackColor = False
		'
		'_fileptr_42
		'
		Me._fileptr_42.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_42, CType(42, Short))
		Me._fileptr_42.Location = New System.Drawing.Point(768, 312)
		Me._fileptr_42.Name = "_fileptr_42"
		Me._fileptr_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_42.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_42.TabIndex = 142
		Me._fileptr_42.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_42, "Click or press Enter to Display Input File List")
		Me._fileptr_42.UseVisualStyleBackColor = False
		'
		'_fileptr_41
		'
		Me._fileptr_41.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_41, CType(41, Short))
		Me._fileptr_41.Location = New System.Drawing.Point(768, 296)
		Me._fileptr_41.Name = "_fileptr_41"
		Me._fileptr_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_41.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_41.TabIndex = 139
		Me._fileptr_41.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_41, "Click or press Enter to Display Input File List")
		Me._fileptr_41.UseVisualStyleBackColor = False
		'
		'_fileptr_40
		'
		Me._fileptr_40.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_40, CType(40, Short))
		Me._fileptr_40.Location = New System.Drawing.Point(768, 280)
		Me._fileptr_40.Name = "_fileptr_40"
		Me._fileptr_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_40.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_40.TabIndex = 136
		Me._fileptr_40.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_40, "Click or press Enter to Display Input File List")
		Me._fileptr_40.UseVisualStyleBackColor = False
		'
		'_fileptr_39
		'
		Me._fileptr_39.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_39, CType(39, Short))
		Me._fileptr_39.Location = New System.Drawing.Point(768, 264)
		Me._fileptr_39.Name = "_fileptr_39"
		Me._fileptr_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_39.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_39.TabIndex = 133
		Me._fileptr_39.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_39, "Click or press Enter to Display Input File List")
		Me._fileptr_39.UseVisualStyleBackColor = False
		'
		'_fileptr_38
		'
		Me._fileptr_38.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_38, CType(38, Short))
		Me._fileptr_38.Location = New System.Drawing.Point(768, 248)
		Me._fileptr_38.Name = "_fileptr_38"
		Me._fileptr_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_38.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_38.TabIndex = 130
		Me._fileptr_38.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_38, "Click or press Enter to Display Input File List")
		Me._fileptr_38.UseVisualStyleBackColor = False
		'
		'_fileptr_37
		'
		Me._fileptr_37.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_37, CType(37, Short))
		Me._fileptr_37.Location = New System.Drawing.Point(768, 232)
		Me._fileptr_37.Name = "_fileptr_37"
		Me._fileptr_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_37.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_37.TabIndex = 127
		Me._fileptr_37.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_37, "Click or press Enter to Display Input File List")
		Me._fileptr_37.UseVisualStyleBackColor = False
		'
		'_fileptr_36
		'
		Me._fileptr_36.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_36, CType(36, Short))
		Me._fileptr_36.Location = New System.Drawing.Point(768, 216)
		Me._fileptr_36.Name = "_fileptr_36"
		Me._fileptr_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_36.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_36.TabIndex = 124
		Me._fileptr_36.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_36, "Click or press Enter to Display Input File List")
		Me._fileptr_36.UseVisualStyleBackColor = False
		'
		'_fileptr_35
		'
		Me._fileptr_35.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_35, CType(35, Short))
		Me._fileptr_35.Location = New System.Drawing.Point(768, 200)
		Me._fileptr_35.Name = "_fileptr_35"
		Me._fileptr_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_35.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_35.TabIndex = 121
		Me._fileptr_35.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_35, "Click or press Enter to Display Input File List")
		Me._fileptr_35.UseVisualStyleBackColor = False
		'
		'_fileptr_34
		'
		Me._fileptr_34.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_34, CType(34, Short))
		Me._fileptr_34.Location = New System.Drawing.Point(768, 184)
		Me._fileptr_34.Name = "_fileptr_34"
		Me._fileptr_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_34.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_34.TabIndex = 118
		Me._fileptr_34.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_34, "Click or press Enter to Display Input File List")
		Me._fileptr_34.UseVisualStyleBackColor = False
		'
		'_fileptr_33
		'
		Me._fileptr_33.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_33, CType(33, Short))
		Me._fileptr_33.Location = New System.Drawing.Point(768, 168)
		Me._fileptr_33.Name = "_fileptr_33"
		Me._fileptr_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_33.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_33.TabIndex = 115
		Me._fileptr_33.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_33, "Click or press Enter to Display Input File List")
		Me._fileptr_33.UseVisualStyleBackColor = False
		'
		'_fileptr_32
		'
		Me._fileptr_32.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_32, CType(32, Short))
		Me._fileptr_32.Location = New System.Drawing.Point(768, 152)
		Me._fileptr_32.Name = "_fileptr_32"
		Me._fileptr_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_32.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_32.TabIndex = 112
		Me._fileptr_32.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_32, "Click or press Enter to Display Input File List")
		Me._fileptr_32.UseVisualStyleBackColor = False
		'
		'_fileptr_31
		'
		Me._fileptr_31.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_31, CType(31, Short))
		Me._fileptr_31.Location = New System.Drawing.Point(768, 136)
		Me._fileptr_31.Name = "_fileptr_31"
		Me._fileptr_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_31.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_31.TabIndex = 109
		Me._fileptr_31.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_31, "Click or press Enter to Display Input File List")
		Me._fileptr_31.UseVisualStyleBackColor = False
		'
		'_fileptr_30
		'
		Me._fileptr_30.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_30, CType(30, Short))
		Me._fileptr_30.Location = New System.Drawing.Point(768, 120)
		Me._fileptr_30.Name = "_fileptr_30"
		Me._fileptr_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_30.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_30.TabIndex = 106
		Me._fileptr_30.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_30, "Click or press Enter to Display Input File List")
		Me._fileptr_30.UseVisualStyleBackColor = False
		'
		'_fileptr_29
		'
		Me._fileptr_29.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_29, CType(29, Short))
		Me._fileptr_29.Location = New System.Drawing.Point(768, 104)
		Me._fileptr_29.Name = "_fileptr_29"
		Me._fileptr_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_29.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_29.TabIndex = 103
		Me._fileptr_29.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_29, "Click or press Enter to Display Input File List")
		Me._fileptr_29.UseVisualStyleBackColor = False
		'
		'_fileptr_28
		'
		Me._fileptr_28.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_28, CType(28, Short))
		Me._fileptr_28.Location = New System.Drawing.Point(768, 88)
		Me._fileptr_28.Name = "_fileptr_28"
		Me._fileptr_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_28.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_28.TabIndex = 100
		Me._fileptr_28.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_28, "Click or press Enter to Display Input File List")
		Me._fileptr_28.UseVisualStyleBackColor = False
		'
		'_fileptr_27
		'
		Me._fileptr_27.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_27, CType(27, Short))
		Me._fileptr_27.Location = New System.Drawing.Point(768, 72)
		Me._fileptr_27.Name = "_fileptr_27"
		Me._fileptr_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_27.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_27.TabIndex = 97
		Me._fileptr_27.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_27, "Click or press Enter to Display Input File List")
		Me._fileptr_27.UseVisualStyleBackColor = False
		'
		'_fileptr_26
		'
		Me._fileptr_26.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_26, CType(26, Short))
		Me._fileptr_26.Location = New System.Drawing.Point(768, 56)
		Me._fileptr_26.Name = "_fileptr_26"
		Me._fileptr_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_26.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_26.TabIndex = 94
		Me._fileptr_26.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_26, "Click or press Enter to Display Input File List")
		Me._fileptr_26.UseVisualStyleBackColor = False
		'
		'_fileptr_25
		'
		Me._fileptr_25.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_25, CType(25, Short))
		Me._fileptr_25.Location = New System.Drawing.Point(768, 40)
		Me._fileptr_25.Name = "_fileptr_25"
		Me._fileptr_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_25.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_25.TabIndex = 91
		Me._fileptr_25.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_25, "Click or press Enter to Display Input File List")
		Me._fileptr_25.UseVisualStyleBackColor = False
		'
		'_fileptr_24
		'
		Me._fileptr_24.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_24, CType(24, Short))
		Me._fileptr_24.Location = New System.Drawing.Point(376, 424)
		Me._fileptr_24.Name = "_fileptr_24"
		Me._fileptr_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_24.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_24.TabIndex = 88
		Me._fileptr_24.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_24, "Click or press Enter to Display Input File List")
		Me._fileptr_24.UseVisualStyleBackColor = False
		'
		'_fileptr_23
		'
		Me._fileptr_23.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_23, CType(23, Short))
		Me._fileptr_23.Location = New System.Drawing.Point(376, 408)
		Me._fileptr_23.Name = "_fileptr_23"
		Me._fileptr_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_23.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_23.TabIndex = 85
		Me._fileptr_23.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_23, "Click or press Enter to Display Input File List")
		Me._fileptr_23.UseVisualStyleBackColor = False
		'
		'_fileptr_22
		'
		Me._fileptr_22.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_22, CType(22, Short))
		Me._fileptr_22.Location = New System.Drawing.Point(376, 392)
		Me._fileptr_22.Name = "_fileptr_22"
		Me._fileptr_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_22.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_22.TabIndex = 82
		Me._fileptr_22.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_22, "Click or press Enter to Display Input File List")
		Me._fileptr_22.UseVisualStyleBackColor = False
		'
		'_fileptr_21
		'
		Me._fileptr_21.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_21, CType(21, Short))
		Me._fileptr_21.Location = New System.Drawing.Point(376, 376)
		Me._fileptr_21.Name = "_fileptr_21"
		Me._fileptr_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_21.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_21.TabIndex = 79
		Me._fileptr_21.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_21, "Click or press Enter to Display Input File List")
		Me._fileptr_21.UseVisualStyleBackColor = False
		'
		'_fileptr_20
		'
		Me._fileptr_20.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_20, CType(20, Short))
		Me._fileptr_20.Location = New System.Drawing.Point(376, 360)
		Me._fileptr_20.Name = "_fileptr_20"
		Me._fileptr_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_20.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_20.TabIndex = 76
		Me._fileptr_20.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_20, "Click or press Enter to Display Input File List")
		Me._fileptr_20.UseVisualStyleBackColor = False
		'
		'outptr
		'
		Me.outptr.BackColor = System.Drawing.SystemColors.Control
		Me.outptr.Cursor = System.Windows.Forms.Cursors.Default
		Me.outptr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.outptr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.outptr.Location = New System.Drawing.Point(592, 480)
		Me.outptr.Name = "outptr"
		Me.outptr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.outptr.Size = New System.Drawing.Size(17, 17)
		Me.outptr.TabIndex = 57
		Me.outptr.Text = "S"
		Me.ToolTip1.SetToolTip(Me.outptr, "Click or press Enter to Display Output File List")
		Me.outptr.UseVisualStyleBackColor = False
		'
		'_fileptr_19
		'
		Me._fileptr_19.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_19, CType(19, Short))
		Me._fileptr_19.Location = New System.Drawing.Point(376, 344)
		Me._fileptr_19.Name = "_fileptr_19"
		Me._fileptr_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_19.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_19.TabIndex = 40
		Me._fileptr_19.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_19, "Click or press Enter to Display Input File List")
		Me._fileptr_19.UseVisualStyleBackColor = False
		'
		'_fileptr_18
		'
		Me._fileptr_18.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_18, CType(18, Short))
		Me._fileptr_18.Location = New System.Drawing.Point(376, 328)
		Me._fileptr_18.Name = "_fileptr_18"
		Me._fileptr_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_18.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_18.TabIndex = 38
		Me._fileptr_18.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_18, "Click or press Enter to Display Input File List")
		Me._fileptr_18.UseVisualStyleBackColor = False
		'
		'_fileptr_17
		'
		Me._fileptr_17.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_17, CType(17, Short))
		Me._fileptr_17.Location = New System.Drawing.Point(376, 312)
		Me._fileptr_17.Name = "_fileptr_17"
		Me._fileptr_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_17.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_17.TabIndex = 36
		Me._fileptr_17.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_17, "Click or press Enter to Display Input File List")
		Me._fileptr_17.UseVisualStyleBackColor = False
		'
		'_fileptr_16
		'
		Me._fileptr_16.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_16, CType(16, Short))
		Me._fileptr_16.Location = New System.Drawing.Point(376, 296)
		Me._fileptr_16.Name = "_fileptr_16"
		Me._fileptr_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_16.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_16.TabIndex = 34
		Me._fileptr_16.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_16, "Click or press Enter to Display Input File List")
		Me._fileptr_16.UseVisualStyleBackColor = False
		'
		'_fileptr_15
		'
		Me._fileptr_15.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_15, CType(15, Short))
		Me._fileptr_15.Location = New System.Drawing.Point(376, 280)
		Me._fileptr_15.Name = "_fileptr_15"
		Me._fileptr_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_15.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_15.TabIndex = 32
		Me._fileptr_15.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_15, "Click or press Enter to Display Input File List")
		Me._fileptr_15.UseVisualStyleBackColor = False
		'
		'_fileptr_14
		'
		Me._fileptr_14.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_14, CType(14, Short))
		Me._fileptr_14.Location = New System.Drawing.Point(376, 264)
		Me._fileptr_14.Name = "_fileptr_14"
		Me._fileptr_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_14.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_14.TabIndex = 30
		Me._fileptr_14.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_14, "Click or press Enter to Display Input File List")
		Me._fileptr_14.UseVisualStyleBackColor = False
		'
		'_fileptr_13
		'
		Me._fileptr_13.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_13, CType(13, Short))
		Me._fileptr_13.Location = New System.Drawing.Point(376, 248)
		Me._fileptr_13.Name = "_fileptr_13"
		Me._fileptr_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_13.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_13.TabIndex = 28
		Me._fileptr_13.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_13, "Click or press Enter to Display Input File List")
		Me._fileptr_13.UseVisualStyleBackColor = False
		'
		'_fileptr_12
		'
		Me._fileptr_12.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_12, CType(12, Short))
		Me._fileptr_12.Location = New System.Drawing.Point(376, 232)
		Me._fileptr_12.Name = "_fileptr_12"
		Me._fileptr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_12.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_12.TabIndex = 26
		Me._fileptr_12.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_12, "Click or press Enter to Display Input File List")
		Me._fileptr_12.UseVisualStyleBackColor = False
		'
		'_fileptr_11
		'
		Me._fileptr_11.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_11, CType(11, Short))
		Me._fileptr_11.Location = New System.Drawing.Point(376, 216)
		Me._fileptr_11.Name = "_fileptr_11"
		Me._fileptr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_11.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_11.TabIndex = 24
		Me._fileptr_11.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_11, "Click or press Enter to Display Input File List")
		Me._fileptr_11.UseVisualStyleBackColor = False
		'
		'_fileptr_10
		'
		Me._fileptr_10.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_10, CType(10, Short))
		Me._fileptr_10.Location = New System.Drawing.Point(376, 200)
		Me._fileptr_10.Name = "_fileptr_10"
		Me._fileptr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_10.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_10.TabIndex = 22
		Me._fileptr_10.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_10, "Click or press Enter to Display Input File List")
		Me._fileptr_10.UseVisualStyleBackColor = False
		'
		'_fileptr_9
		'
		Me._fileptr_9.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_9, CType(9, Short))
		Me._fileptr_9.Location = New System.Drawing.Point(376, 184)
		Me._fileptr_9.Name = "_fileptr_9"
		Me._fileptr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_9.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_9.TabIndex = 20
		Me._fileptr_9.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_9, "Click or press Enter to Display Input File List")
		Me._fileptr_9.UseVisualStyleBackColor = False
		'
		'_fileptr_8
		'
		Me._fileptr_8.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_8, CType(8, Short))
		Me._fileptr_8.Location = New System.Drawing.Point(376, 168)
		Me._fileptr_8.Name = "_fileptr_8"
		Me._fileptr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_8.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_8.TabIndex = 18
		Me._fileptr_8.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_8, "Click or press Enter to Display Input File List")
		Me._fileptr_8.UseVisualStyleBackColor = False
		'
		'_fileptr_7
		'
		Me._fileptr_7.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_7, CType(7, Short))
		Me._fileptr_7.Location = New System.Drawing.Point(376, 152)
		Me._fileptr_7.Name = "_fileptr_7"
		Me._fileptr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_7.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_7.TabIndex = 16
		Me._fileptr_7.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_7, "Click or press Enter to Display Input File List")
		Me._fileptr_7.UseVisualStyleBackColor = False
		'
		'_fileptr_6
		'
		Me._fileptr_6.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_6, CType(6, Short))
		Me._fileptr_6.Location = New System.Drawing.Point(376, 136)
		Me._fileptr_6.Name = "_fileptr_6"
		Me._fileptr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_6.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_6.TabIndex = 14
		Me._fileptr_6.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_6, "Click or press Enter to Display Input File List")
		Me._fileptr_6.UseVisualStyleBackColor = False
		'
		'_fileptr_5
		'
		Me._fileptr_5.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_5, CType(5, Short))
		Me._fileptr_5.Location = New System.Drawing.Point(376, 120)
		Me._fileptr_5.Name = "_fileptr_5"
		Me._fileptr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_5.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_5.TabIndex = 12
		Me._fileptr_5.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_5, "Click or press Enter to Display Input File List")
		Me._fileptr_5.UseVisualStyleBackColor = False
		'
		'_fileptr_4
		'
		Me._fileptr_4.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_4, CType(4, Short))
		Me._fileptr_4.Location = New System.Drawing.Point(376, 104)
		Me._fileptr_4.Name = "_fileptr_4"
		Me._fileptr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_4.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_4.TabIndex = 10
		Me._fileptr_4.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_4, "Click or press Enter to Display Input File List")
		Me._fileptr_4.UseVisualStyleBackColor = False
		'
		'_fileptr_3
		'
		Me._fileptr_3.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_3, CType(3, Short))
		Me._fileptr_3.Location = New System.Drawing.Point(376, 88)
		Me._fileptr_3.Name = "_fileptr_3"
		Me._fileptr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_3.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_3.TabIndex = 8
		Me._fileptr_3.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_3, "Click or press Enter to Display Input File List")
		Me._fileptr_3.UseVisualStyleBackColor = False
		'
		'_fileptr_2
		'
		Me._fileptr_2.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_2, CType(2, Short))
		Me._fileptr_2.Location = New System.Drawing.Point(376, 72)
		Me._fileptr_2.Name = "_fileptr_2"
		Me._fileptr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_2.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_2.TabIndex = 6
		Me._fileptr_2.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_2, "Click or press Enter to Display Input File List")
		Me._fileptr_2.UseVisualStyleBackColor = False
		'
		'_fileptr_1
		'
		Me._fileptr_1.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_1, CType(1, Short))
		Me._fileptr_1.Location = New System.Drawing.Point(376, 56)
		Me._fileptr_1.Name = "_fileptr_1"
		Me._fileptr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_1.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_1.TabIndex = 4
		Me._fileptr_1.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_1, "Click or press Enter to Display Input File List")
		Me._fileptr_1.UseVisualStyleBackColor = False
		'
		'_fileptr_0
		'
		Me._fileptr_0.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(Me._fileptr_0, CType(0, Short))
		Me._fileptr_0.Location = New System.Drawing.Point(376, 40)
		Me._fileptr_0.Name = "_fileptr_0"
		Me._fileptr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_0.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_0.TabIndex = 2
		Me._fileptr_0.Text = "S"
		Me.ToolTip1.SetToolTip(Me._fileptr_0, "Click or press Enter to Display Input File List")
		Me._fileptr_0.UseVisualStyleBackColor = False
		'
		'_mcnames_49
		'
		Me._mcnames_49.AcceptsReturn = True
		Me._mcnames_49.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_49.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_49.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_49.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_49, CType(49, Short))
		Me._mcnames_49.Location = New System.Drawing.Point(464, 424)
		Me._mcnames_49.MaxLength = 0
		Me._mcnames_49.Name = "_mcnames_49"
		Me._mcnames_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_49.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_49.TabIndex = 164
		Me._mcnames_49.Text = "Text1"
		'
		'_label2_49
		'
		Me._label2_49.AcceptsReturn = True
		Me._label2_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_49.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_49.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_49.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_49.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_49, CType(49, Short))
		Me._label2_49.Location = New System.Drawing.Point(416, 424)
		Me._label2_49.MaxLength = 80
		Me._label2_49.Name = "_label2_49"
		Me._label2_49.ReadOnly = True
		Me._label2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_49.Size = New System.Drawing.Size(33, 17)
		Me._label2_49.TabIndex = 162
		Me._label2_49.TabStop = False
		Me._label2_49.Text = "1"
		Me._label2_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_48
		'
		Me._mcnames_48.AcceptsReturn = True
		Me._mcnames_48.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_48.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_48.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_48.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_48, CType(48, Short))
		Me._mcnames_48.Location = New System.Drawing.Point(464, 408)
		Me._mcnames_48.MaxLength = 0
		Me._mcnames_48.Name = "_mcnames_48"
		Me._mcnames_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_48.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_48.TabIndex = 161
		Me._mcnames_48.Text = "Text1"
		'
		'_label2_48
		'
		Me._label2_48.AcceptsReturn = True
		Me._label2_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_48.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_48.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_48.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_48.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_48, CType(48, Short))
		Me._label2_48.Location = New System.Drawing.Point(416, 408)
		Me._label2_48.MaxLength = 80
		Me._label2_48.Name = "_label2_48"
		Me._label2_48.ReadOnly = True
		Me._label2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_48.Size = New System.Drawing.Size(33, 17)
		Me._label2_48.TabIndex = 159
		Me._label2_48.TabStop = False
		Me._label2_48.Text = "1"
		Me._label2_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_47
		'
		Me._mcnames_47.AcceptsReturn = True
		Me._mcnames_47.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_47.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_47.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_47.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_47, CType(47, Short))
		Me._mcnames_47.Location = New System.Drawing.Point(464, 392)
		Me._mcnames_47.MaxLength = 0
		Me._mcnames_47.Name = "_mcnames_47"
		Me._mcnames_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_47.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_47.TabIndex = 158
		Me._mcnames_47.Text = "Text1"
		'
		'_label2_47
		'
		Me._label2_47.AcceptsReturn = True
		Me._label2_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_47.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_47.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_47.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_47.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_47, CType(47, Short))
		Me._label2_47.Location = New System.Drawing.Point(416, 392)
		Me._label2_47.MaxLength = 80
		Me._label2_47.Name = "_label2_47"
		Me._label2_47.ReadOnly = True
		Me._label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_47.Size = New System.Drawing.Size(33, 17)
		Me._label2_47.TabIndex = 156
		Me._label2_47.TabStop = False
		Me._label2_47.Text = "1"
		Me._label2_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_46
		'
		Me._mcnames_46.AcceptsReturn = True
		Me._mcnames_46.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_46.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_46.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_46.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_46, CType(46, Short))
		Me._mcnames_46.Location = New System.Drawing.Point(464, 376)
		Me._mcnames_46.MaxLength = 0
		Me._mcnames_46.Name = "_mcnames_46"
		Me._mcnames_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_46.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_46.TabIndex = 155
		Me._mcnames_46.Text = "Text1"
		'
		'_label2_46
		'
		Me._label2_46.AcceptsReturn = True
		Me._label2_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_46.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_46.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_46.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_46.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_46, CType(46, Short))
		Me._label2_46.Location = New System.Drawing.Point(416, 376)
		Me._label2_46.MaxLength = 80
		Me._label2_46.Name = "_label2_46"
		Me._label2_46.ReadOnly = True
		Me._label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_46.Size = New System.Drawing.Size(33, 17)
		Me._label2_46.TabIndex = 153
		Me._label2_46.TabStop = False
		Me._label2_46.Text = "1"
		Me._label2_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_45
		'
		Me._mcnames_45.AcceptsReturn = True
		Me._mcnames_45.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_45.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_45.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_45.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_45, CType(45, Short))
		Me._mcnames_45.Location = New System.Drawing.Point(464, 360)
		Me._mcnames_45.MaxLength = 0
		Me._mcnames_45.Name = "_mcnames_45"
		Me._mcnames_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_45.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_45.TabIndex = 152
		Me._mcnames_45.Text = "Text1"
		'
		'_label2_45
		'
		Me._label2_45.AcceptsReturn = True
		Me._label2_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_45.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_45.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_45.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_45.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_45, CType(45, Short))
		Me._label2_45.Location = New System.Drawing.Point(416, 360)
		Me._label2_45.MaxLength = 80
		Me._label2_45.Name = "_label2_45"
		Me._label2_45.ReadOnly = True
		Me._label2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_45.Size = New System.Drawing.Size(33, 17)
		Me._label2_45.TabIndex = 150
		Me._label2_45.TabStop = False
		Me._label2_45.Text = "1"
		Me._label2_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_44
		'
		Me._mcnames_44.AcceptsReturn = True
		Me._mcnames_44.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_44.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_44.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_44.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_44, CType(44, Short))
		Me._mcnames_44.Location = New System.Drawing.Point(464, 344)
		Me._mcnames_44.MaxLength = 0
		Me._mcnames_44.Name = "_mcnames_44"
		Me._mcnames_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_44.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_44.TabIndex = 149
		Me._mcnames_44.Text = "Text1"
		'
		'_label2_44
		'
		Me._label2_44.AcceptsReturn = True
		Me._label2_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_44.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_44.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_44.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_44.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_44, CType(44, Short))
		Me._label2_44.Location = New System.Drawing.Point(416, 344)
		Me._label2_44.MaxLength = 80
		Me._label2_44.Name = "_label2_44"
		Me._label2_44.ReadOnly = True
		Me._label2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_44.Size = New System.Drawing.Size(33, 17)
		Me._label2_44.TabIndex = 147
		Me._label2_44.TabStop = False
		Me._label2_44.Text = "1"
		Me._label2_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_43
		'
		Me._mcnames_43.AcceptsReturn = True
		Me._mcnames_43.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_43.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_43.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_43, CType(43, Short))
		Me._mcnames_43.Location = New System.Drawing.Point(464, 328)
		Me._mcnames_43.MaxLength = 0
		Me._mcnames_43.Name = "_mcnames_43"
		Me._mcnames_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_43.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_43.TabIndex = 146
		Me._mcnames_43.Text = "Text1"
		'
		'_label2_43
		'
		Me._label2_43.AcceptsReturn = True
		Me._label2_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_43.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_43.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_43.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_43.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_43, CType(43, Short))
		Me._label2_43.Location = New System.Drawing.Point(416, 328)
		Me._label2_43.MaxLength = 80
		Me._label2_43.Name = "_label2_43"
		Me._label2_43.ReadOnly = True
		Me._label2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_43.Size = New System.Drawing.Size(33, 17)
		Me._label2_43.TabIndex = 144
		Me._label2_43.TabStop = False
		Me._label2_43.Text = "1"
		Me._label2_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_42
		'
		Me._mcnames_42.AcceptsReturn = True
		Me._mcnames_42.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_42.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_42.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_42, CType(42, Short))
		Me._mcnames_42.Location = New System.Drawing.Point(464, 312)
		Me._mcnames_42.MaxLength = 0
		Me._mcnames_42.Name = "_mcnames_42"
		Me._mcnames_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_42.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_42.TabIndex = 143
		Me._mcnames_42.Text = "Text1"
		'
		'_label2_42
		'
		Me._label2_42.AcceptsReturn = True
		Me._label2_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_42.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_42.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_42.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_42.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_42, CType(42, Short))
		Me._label2_42.Location = New System.Drawing.Point(416, 312)
		Me._label2_42.MaxLength = 80
		Me._label2_42.Name = "_label2_42"
		Me._label2_42.ReadOnly = True
		Me._label2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_42.Size = New System.Drawing.Size(33, 17)
		Me._label2_42.TabIndex = 141
		Me._label2_42.TabStop = False
		Me._label2_42.Text = "1"
		Me._label2_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_41
		'
		Me._mcnames_41.AcceptsReturn = True
		Me._mcnames_41.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_41.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_41.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_41, CType(41, Short))
		Me._mcnames_41.Location = New System.Drawing.Point(464, 296)
		Me._mcnames_41.MaxLength = 0
		Me._mcnames_41.Name = "_mcnames_41"
		Me._mcnames_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_41.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_41.TabIndex = 140
		Me._mcnames_41.Text = "Text1"
		'
		'_label2_41
		'
		Me._label2_41.AcceptsReturn = True
		Me._label2_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_41.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_41.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_41.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_41.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_41, CType(41, Short))
		Me._label2_41.Location = New System.Drawing.Point(416, 296)
		Me._label2_41.MaxLength = 80
		Me._label2_41.Name = "_label2_41"
		Me._label2_41.ReadOnly = True
		Me._label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_41.Size = New System.Drawing.Size(33, 17)
		Me._label2_41.TabIndex = 138
		Me._label2_41.TabStop = False
		Me._label2_41.Text = "1"
		Me._label2_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_40
		'
		Me._mcnames_40.AcceptsReturn = True
		Me._mcnames_40.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_40.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_40.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_40, CType(40, Short))
		Me._mcnames_40.Location = New System.Drawing.Point(464, 280)
		Me._mcnames_40.MaxLength = 0
		Me._mcnames_40.Name = "_mcnames_40"
		Me._mcnames_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_40.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_40.TabIndex = 137
		Me._mcnames_40.Text = "Text1"
		'
		'_label2_40
		'
		Me._label2_40.AcceptsReturn = True
		Me._label2_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_40.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_40.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_40.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_40.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_40, CType(40, Short))
		Me._label2_40.Location = New System.Drawing.Point(416, 280)
		Me._label2_40.MaxLength = 80
		Me._label2_40.Name = "_label2_40"
		Me._label2_40.ReadOnly = True
		Me._label2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_40.Size = New System.Drawing.Size(33, 17)
		Me._label2_40.TabIndex = 135
		Me._label2_40.TabStop = False
		Me._label2_40.Text = "1"
		Me._label2_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_39
		'
		Me._mcnames_39.AcceptsReturn = True
		Me._mcnames_39.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_39.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_39, CType(39, Short))
		Me._mcnames_39.Location = New System.Drawing.Point(464, 264)
		Me._mcnames_39.MaxLength = 0
		Me._mcnames_39.Name = "_mcnames_39"
		Me._mcnames_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_39.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_39.TabIndex = 134
		Me._mcnames_39.Text = "Text1"
		'
		'_label2_39
		'
		Me._label2_39.AcceptsReturn = True
		Me._label2_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_39.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_39.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_39.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_39, CType(39, Short))
		Me._label2_39.Location = New System.Drawing.Point(416, 264)
		Me._label2_39.MaxLength = 80
		Me._label2_39.Name = "_label2_39"
		Me._label2_39.ReadOnly = True
		Me._label2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_39.Size = New System.Drawing.Size(33, 17)
		Me._label2_39.TabIndex = 132
		Me._label2_39.TabStop = False
		Me._label2_39.Text = "1"
		Me._label2_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_38
		'
		Me._mcnames_38.AcceptsReturn = True
		Me._mcnames_38.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_38.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_38, CType(38, Short))
		Me._mcnames_38.Location = New System.Drawing.Point(464, 248)
		Me._mcnames_38.MaxLength = 0
		Me._mcnames_38.Name = "_mcnames_38"
		Me._mcnames_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_38.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_38.TabIndex = 131
		Me._mcnames_38.Text = "Text1"
		'
		'_label2_38
		'
		Me._label2_38.AcceptsReturn = True
		Me._label2_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_38.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_38.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_38.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_38.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_38, CType(38, Short))
		Me._label2_38.Location = New System.Drawing.Point(416, 248)
		Me._label2_38.MaxLength = 80
		Me._label2_38.Name = "_label2_38"
		Me._label2_38.ReadOnly = True
		Me._label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_38.Size = New System.Drawing.Size(33, 17)
		Me._label2_38.TabIndex = 129
		Me._label2_38.TabStop = False
		Me._label2_38.Text = "1"
		Me._label2_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_37
		'
		Me._mcnames_37.AcceptsReturn = True
		Me._mcnames_37.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_37.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_37, CType(37, Short))
		Me._mcnames_37.Location = New System.Drawing.Point(464, 232)
		Me._mcnames_37.MaxLength = 0
		Me._mcnames_37.Name = "_mcnames_37"
		Me._mcnames_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_37.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_37.TabIndex = 128
		Me._mcnames_37.Text = "Text1"
		'
		'_label2_37
		'
		Me._label2_37.AcceptsReturn = True
		Me._label2_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_37.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_37.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_37.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_37.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_37, CType(37, Short))
		Me._label2_37.Location = New System.Drawing.Point(416, 232)
		Me._label2_37.MaxLength = 80
		Me._label2_37.Name = "_label2_37"
		Me._label2_37.ReadOnly = True
		Me._label2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_37.Size = New System.Drawing.Size(33, 17)
		Me._label2_37.TabIndex = 126
		Me._label2_37.TabStop = False
		Me._label2_37.Text = "1"
		Me._label2_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_36
		'
		Me._mcnames_36.AcceptsReturn = True
		Me._mcnames_36.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_36.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_36, CType(36, Short))
		Me._mcnames_36.Location = New System.Drawing.Point(464, 216)
		Me._mcnames_36.MaxLength = 0
		Me._mcnames_36.Name = "_mcnames_36"
		Me._mcnames_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_36.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_36.TabIndex = 125
		Me._mcnames_36.Text = "Text1"
		'
		'_label2_36
		'
		Me._label2_36.AcceptsReturn = True
		Me._label2_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_36.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_36.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_36.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_36.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_36, CType(36, Short))
		Me._label2_36.Location = New System.Drawing.Point(416, 216)
		Me._label2_36.MaxLength = 80
		Me._label2_36.Name = "_label2_36"
		Me._label2_36.ReadOnly = True
		Me._label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_36.Size = New System.Drawing.Size(33, 17)
		Me._label2_36.TabIndex = 123
		Me._label2_36.TabStop = False
		Me._label2_36.Text = "1"
		Me._label2_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_35
		'
		Me._mcnames_35.AcceptsReturn = True
		Me._mcnames_35.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_35.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_35, CType(35, Short))
		Me._mcnames_35.Location = New System.Drawing.Point(464, 200)
		Me._mcnames_35.MaxLength = 0
		Me._mcnames_35.Name = "_mcnames_35"
		Me._mcnames_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_35.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_35.TabIndex = 122
		Me._mcnames_35.Text = "Text1"
		'
		'_label2_35
		'
		Me._label2_35.AcceptsReturn = True
		Me._label2_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_35.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_35.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_35.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_35.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_35, CType(35, Short))
		Me._label2_35.Location = New System.Drawing.Point(416, 200)
		Me._label2_35.MaxLength = 80
		Me._label2_35.Name = "_label2_35"
		Me._label2_35.ReadOnly = True
		Me._label2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_35.Size = New System.Drawing.Size(33, 17)
		Me._label2_35.TabIndex = 120
		Me._label2_35.TabStop = False
		Me._label2_35.Text = "1"
		Me._label2_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_34
		'
		Me._mcnames_34.AcceptsReturn = True
		Me._mcnames_34.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_34.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_34, CType(34, Short))
		Me._mcnames_34.Location = New System.Drawing.Point(464, 184)
		Me._mcnames_34.MaxLength = 0
		Me._mcnames_34.Name = "_mcnames_34"
		Me._mcnames_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_34.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_34.TabIndex = 119
		Me._mcnames_34.Text = "Text1"
		'
		'_label2_34
		'
		Me._label2_34.AcceptsReturn = True
		Me._label2_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_34.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_34.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_34.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_34.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_34, CType(34, Short))
		Me._label2_34.Location = New System.Drawing.Point(416, 184)
		Me._label2_34.MaxLength = 80
		Me._label2_34.Name = "_label2_34"
		Me._label2_34.ReadOnly = True
		Me._label2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_34.Size = New System.Drawing.Size(33, 17)
		Me._label2_34.TabIndex = 117
		Me._label2_34.TabStop = False
		Me._label2_34.Text = "1"
		Me._label2_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_33
		'
		Me._mcnames_33.AcceptsReturn = True
		Me._mcnames_33.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_33.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_33.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_33, CType(33, Short))
		Me._mcnames_33.Location = New System.Drawing.Point(464, 168)
		Me._mcnames_33.MaxLength = 0
		Me._mcnames_33.Name = "_mcnames_33"
		Me._mcnames_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_33.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_33.TabIndex = 116
		Me._mcnames_33.Text = "Text1"
		'
		'_label2_33
		'
		Me._label2_33.AcceptsReturn = True
		Me._label2_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_33.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_33.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_33.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_33, CType(33, Short))
		Me._label2_33.Location = New System.Drawing.Point(416, 168)
		Me._label2_33.MaxLength = 80
		Me._label2_33.Name = "_label2_33"
		Me._label2_33.ReadOnly = True
		Me._label2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_33.Size = New System.Drawing.Size(33, 17)
		Me._label2_33.TabIndex = 114
		Me._label2_33.TabStop = False
		Me._label2_33.Text = "1"
		Me._label2_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_32
		'
		Me._mcnames_32.AcceptsReturn = True
		Me._mcnames_32.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_32.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_32.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_32, CType(32, Short))
		Me._mcnames_32.Location = New System.Drawing.Point(464, 152)
		Me._mcnames_32.MaxLength = 0
		Me._mcnames_32.Name = "_mcnames_32"
		Me._mcnames_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_32.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_32.TabIndex = 113
		Me._mcnames_32.Text = "Text1"
		'
		'_label2_32
		'
		Me._label2_32.AcceptsReturn = True
		Me._label2_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_32.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_32.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_32.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_32, CType(32, Short))
		Me._label2_32.Location = New System.Drawing.Point(416, 152)
		Me._label2_32.MaxLength = 80
		Me._label2_32.Name = "_label2_32"
		Me._label2_32.ReadOnly = True
		Me._label2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_32.Size = New System.Drawing.Size(33, 17)
		Me._label2_32.TabIndex = 111
		Me._label2_32.TabStop = False
		Me._label2_32.Text = "1"
		Me._label2_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_31
		'
		Me._mcnames_31.AcceptsReturn = True
		Me._mcnames_31.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_31.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_31.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_31, CType(31, Short))
		Me._mcnames_31.Location = New System.Drawing.Point(464, 136)
		Me._mcnames_31.MaxLength = 0
		Me._mcnames_31.Name = "_mcnames_31"
		Me._mcnames_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_31.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_31.TabIndex = 110
		Me._mcnames_31.Text = "Text1"
		'
		'_label2_31
		'
		Me._label2_31.AcceptsReturn = True
		Me._label2_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_31.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_31.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_31, CType(31, Short))
		Me._label2_31.Location = New System.Drawing.Point(416, 136)
		Me._label2_31.MaxLength = 80
		Me._label2_31.Name = "_label2_31"
		Me._label2_31.ReadOnly = True
		Me._label2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_31.Size = New System.Drawing.Size(33, 17)
		Me._label2_31.TabIndex = 108
		Me._label2_31.TabStop = False
		Me._label2_31.Text = "1"
		Me._label2_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_30
		'
		Me._mcnames_30.AcceptsReturn = True
		Me._mcnames_30.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_30.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_30.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_30, CType(30, Short))
		Me._mcnames_30.Location = New System.Drawing.Point(464, 120)
		Me._mcnames_30.MaxLength = 0
		Me._mcnames_30.Name = "_mcnames_30"
		Me._mcnames_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_30.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_30.TabIndex = 107
		Me._mcnames_30.Text = "Text1"
		'
		'_label2_30
		'
		Me._label2_30.AcceptsReturn = True
		Me._label2_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_30.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_30.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_30.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_30, CType(30, Short))
		Me._label2_30.Location = New System.Drawing.Point(416, 120)
		Me._label2_30.MaxLength = 80
		Me._label2_30.Name = "_label2_30"
		Me._label2_30.ReadOnly = True
		Me._label2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_30.Size = New System.Drawing.Size(33, 17)
		Me._label2_30.TabIndex = 105
		Me._label2_30.TabStop = False
		Me._label2_30.Text = "1"
		Me._label2_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_29
		'
		Me._mcnames_29.AcceptsReturn = True
		Me._mcnames_29.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_29.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_29.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_29, CType(29, Short))
		Me._mcnames_29.Location = New System.Drawing.Point(464, 104)
		Me._mcnames_29.MaxLength = 0
		Me._mcnames_29.Name = "_mcnames_29"
		Me._mcnames_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_29.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_29.TabIndex = 104
		Me._mcnames_29.Text = "Text1"
		'
		'_label2_29
		'
		Me._label2_29.AcceptsReturn = True
		Me._label2_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_29.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_29.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_29.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_29, CType(29, Short))
		Me._label2_29.Location = New System.Drawing.Point(416, 104)
		Me._label2_29.MaxLength = 80
		Me._label2_29.Name = "_label2_29"
		Me._label2_29.ReadOnly = True
		Me._label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_29.Size = New System.Drawing.Size(33, 17)
		Me._label2_29.TabIndex = 102
		Me._label2_29.TabStop = False
		Me._label2_29.Text = "1"
		Me._label2_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_28
		'
		Me._mcnames_28.AcceptsReturn = True
		Me._mcnames_28.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_28.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_28.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_28, CType(28, Short))
		Me._mcnames_28.Location = New System.Drawing.Point(464, 88)
		Me._mcnames_28.MaxLength = 0
		Me._mcnames_28.Name = "_mcnames_28"
		Me._mcnames_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_28.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_28.TabIndex = 101
		Me._mcnames_28.Text = "Text1"
		'
		'_label2_28
		'
		Me._label2_28.AcceptsReturn = True
		Me._label2_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_28.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_28.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_28.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_28, CType(28, Short))
		Me._label2_28.Location = New System.Drawing.Point(416, 88)
		Me._label2_28.MaxLength = 80
		Me._label2_28.Name = "_label2_28"
		Me._label2_28.ReadOnly = True
		Me._label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_28.Size = New System.Drawing.Size(33, 17)
		Me._label2_28.TabIndex = 99
		Me._label2_28.TabStop = False
		Me._label2_28.Text = "1"
		Me._label2_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_27
		'
		Me._mcnames_27.AcceptsReturn = True
		Me._mcnames_27.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_27.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_27.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_27, CType(27, Short))
		Me._mcnames_27.Location = New System.Drawing.Point(464, 72)
		Me._mcnames_27.MaxLength = 0
		Me._mcnames_27.Name = "_mcnames_27"
		Me._mcnames_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_27.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_27.TabIndex = 98
		Me._mcnames_27.Text = "Text1"
		'
		'_label2_27
		'
		Me._label2_27.AcceptsReturn = True
		Me._label2_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_27.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_27.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_27.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_27, CType(27, Short))
		Me._label2_27.Location = New System.Drawing.Point(416, 72)
		Me._label2_27.MaxLength = 80
		Me._label2_27.Name = "_label2_27"
		Me._label2_27.ReadOnly = True
		Me._label2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_27.Size = New System.Drawing.Size(33, 17)
		Me._label2_27.TabIndex = 96
		Me._label2_27.TabStop = False
		Me._label2_27.Text = "1"
		Me._label2_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_26
		'
		Me._mcnames_26.AcceptsReturn = True
		Me._mcnames_26.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_26.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_26.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_26, CType(26, Short))
		Me._mcnames_26.Location = New System.Drawing.Point(464, 56)
		Me._mcnames_26.MaxLength = 0
		Me._mcnames_26.Name = "_mcnames_26"
		Me._mcnames_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_26.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_26.TabIndex = 95
		Me._mcnames_26.Text = "Text1"
		'
		'_label2_26
		'
		Me._label2_26.AcceptsReturn = True
		Me._label2_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_26.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_26.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_26.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_26, CType(26, Short))
		Me._label2_26.Location = New System.Drawing.Point(416, 56)
		Me._label2_26.MaxLength = 80
		Me._label2_26.Name = "_label2_26"
		Me._label2_26.ReadOnly = True
		Me._label2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_26.Size = New System.Drawing.Size(33, 17)
		Me._label2_26.TabIndex = 93
		Me._label2_26.TabStop = False
		Me._label2_26.Text = "1"
		Me._label2_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_25
		'
		Me._mcnames_25.AcceptsReturn = True
		Me._mcnames_25.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_25.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_25.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_25, CType(25, Short))
		Me._mcnames_25.Location = New System.Drawing.Point(464, 40)
		Me._mcnames_25.MaxLength = 0
		Me._mcnames_25.Name = "_mcnames_25"
		Me._mcnames_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_25.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_25.TabIndex = 92
		Me._mcnames_25.Text = "Text1"
		'
		'_label2_25
		'
		Me._label2_25.AcceptsReturn = True
		Me._label2_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_25.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_25.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_25.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_25, CType(25, Short))
		Me._label2_25.Location = New System.Drawing.Point(416, 40)
		Me._label2_25.MaxLength = 80
		Me._label2_25.Name = "_label2_25"
		Me._label2_25.ReadOnly = True
		Me._label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_25.Size = New System.Drawing.Size(33, 17)
		Me._label2_25.TabIndex = 90
		Me._label2_25.TabStop = False
		Me._label2_25.Text = "1"
		Me._label2_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_24
		'
		Me._mcnames_24.AcceptsReturn = True
		Me._mcnames_24.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_24.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_24.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_24, CType(24, Short))
		Me._mcnames_24.Location = New System.Drawing.Point(72, 424)
		Me._mcnames_24.MaxLength = 0
		Me._mcnames_24.Name = "_mcnames_24"
		Me._mcnames_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_24.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_24.TabIndex = 89
		Me._mcnames_24.Text = "Text1"
		'
		'_label2_24
		'
		Me._label2_24.AcceptsReturn = True
		Me._label2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_24.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_24.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_24.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_24, CType(24, Short))
		Me._label2_24.Location = New System.Drawing.Point(24, 424)
		Me._label2_24.MaxLength = 80
		Me._label2_24.Name = "_label2_24"
		Me._label2_24.ReadOnly = True
		Me._label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_24.Size = New System.Drawing.Size(33, 17)
		Me._label2_24.TabIndex = 87
		Me._label2_24.TabStop = False
		Me._label2_24.Text = "25"
		Me._label2_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_23
		'
		Me._mcnames_23.AcceptsReturn = True
		Me._mcnames_23.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_23.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_23.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_23, CType(23, Short))
		Me._mcnames_23.Location = New System.Drawing.Point(72, 408)
		Me._mcnames_23.MaxLength = 0
		Me._mcnames_23.Name = "_mcnames_23"
		Me._mcnames_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_23.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_23.TabIndex = 86
		Me._mcnames_23.Text = "Text1"
		'
		'_label2_23
		'
		Me._label2_23.AcceptsReturn = True
		Me._label2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_23.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_23.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_23.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_23, CType(23, Short))
		Me._label2_23.Location = New System.Drawing.Point(24, 408)
		Me._label2_23.MaxLength = 80
		Me._label2_23.Name = "_label2_23"
		Me._label2_23.ReadOnly = True
		Me._label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_23.Size = New System.Drawing.Size(33, 17)
		Me._label2_23.TabIndex = 84
		Me._label2_23.TabStop = False
		Me._label2_23.Text = "24"
		Me._label2_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_22
		'
		Me._mcnames_22.AcceptsReturn = True
		Me._mcnames_22.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_22.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_22, CType(22, Short))
		Me._mcnames_22.Location = New System.Drawing.Point(72, 392)
		Me._mcnames_22.MaxLength = 0
		Me._mcnames_22.Name = "_mcnames_22"
		Me._mcnames_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_22.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_22.TabIndex = 83
		Me._mcnames_22.Text = "Text1"
		'
		'_label2_22
		'
		Me._label2_22.AcceptsReturn = True
		Me._label2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_22.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_22.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_22.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_22, CType(22, Short))
		Me._label2_22.Location = New System.Drawing.Point(24, 392)
		Me._label2_22.MaxLength = 80
		Me._label2_22.Name = "_label2_22"
		Me._label2_22.ReadOnly = True
		Me._label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_22.Size = New System.Drawing.Size(33, 17)
		Me._label2_22.TabIndex = 81
		Me._label2_22.TabStop = False
		Me._label2_22.Text = "23"
		Me._label2_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_21
		'
		Me._mcnames_21.AcceptsReturn = True
		Me._mcnames_21.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_21.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_21, CType(21, Short))
		Me._mcnames_21.Location = New System.Drawing.Point(72, 376)
		Me._mcnames_21.MaxLength = 0
		Me._mcnames_21.Name = "_mcnames_21"
		Me._mcnames_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_21.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_21.TabIndex = 80
		Me._mcnames_21.Text = "Text1"
		'
		'_label2_21
		'
		Me._label2_21.AcceptsReturn = True
		Me._label2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_21.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_21.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_21.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_21, CType(21, Short))
		Me._label2_21.Location = New System.Drawing.Point(24, 376)
		Me._label2_21.MaxLength = 80
		Me._label2_21.Name = "_label2_21"
		Me._label2_21.ReadOnly = True
		Me._label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_21.Size = New System.Drawing.Size(33, 17)
		Me._label2_21.TabIndex = 78
		Me._label2_21.TabStop = False
		Me._label2_21.Text = "22"
		Me._label2_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_mcnames_20
		'
		Me._mcnames_20.AcceptsReturn = True
		Me._mcnames_20.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_20.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_20, CType(20, Short))
		Me._mcnames_20.Location = New System.Drawing.Point(72, 360)
		Me._mcnames_20.MaxLength = 0
		Me._mcnames_20.Name = "_mcnames_20"
		Me._mcnames_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_20.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_20.TabIndex = 77
		Me._mcnames_20.Text = "Text1"
		'
		'_label2_20
		'
		Me._label2_20.AcceptsReturn = True
		Me._label2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_20.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_20.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_20.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_20, CType(20, Short))
		Me._label2_20.Location = New System.Drawing.Point(24, 360)
		Me._label2_20.MaxLength = 80
		Me._label2_20.Name = "_label2_20"
		Me._label2_20.ReadOnly = True
		Me._label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_20.Size = New System.Drawing.Size(33, 17)
		Me._label2_20.TabIndex = 75
		Me._label2_20.TabStop = False
		Me._label2_20.Text = "21"
		Me._label2_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_19
		'
		Me._label2_19.AcceptsReturn = True
		Me._label2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_19.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_19, CType(19, Short))
		Me._label2_19.Location = New System.Drawing.Point(24, 344)
		Me._label2_19.MaxLength = 80
		Me._label2_19.Name = "_label2_19"
		Me._label2_19.ReadOnly = True
		Me._label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_19.Size = New System.Drawing.Size(33, 17)
		Me._label2_19.TabIndex = 74
		Me._label2_19.TabStop = False
		Me._label2_19.Text = "20"
		Me._label2_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_18
		'
		Me._label2_18.AcceptsReturn = True
		Me._label2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_18.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_18, CType(18, Short))
		Me._label2_18.Location = New System.Drawing.Point(24, 328)
		Me._label2_18.MaxLength = 80
		Me._label2_18.Name = "_label2_18"
		Me._label2_18.ReadOnly = True
		Me._label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_18.Size = New System.Drawing.Size(33, 17)
		Me._label2_18.TabIndex = 73
		Me._label2_18.TabStop = False
		Me._label2_18.Text = "19"
		Me._label2_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_17
		'
		Me._label2_17.AcceptsReturn = True
		Me._label2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_17.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_17, CType(17, Short))
		Me._label2_17.Location = New System.Drawing.Point(24, 312)
		Me._label2_17.MaxLength = 80
		Me._label2_17.Name = "_label2_17"
		Me._label2_17.ReadOnly = True
		Me._label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_17.Size = New System.Drawing.Size(33, 17)
		Me._label2_17.TabIndex = 69
		Me._label2_17.TabStop = False
		Me._label2_17.Text = "18"
		Me._label2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_16
		'
		Me._label2_16.AcceptsReturn = True
		Me._label2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_16.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_16, CType(16, Short))
		Me._label2_16.Location = New System.Drawing.Point(24, 296)
		Me._label2_16.MaxLength = 80
		Me._label2_16.Name = "_label2_16"
		Me._label2_16.ReadOnly = True
		Me._label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_16.Size = New System.Drawing.Size(33, 17)
		Me._label2_16.TabIndex = 68
		Me._label2_16.TabStop = False
		Me._label2_16.Text = "17"
		Me._label2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_15
		'
		Me._label2_15.AcceptsReturn = True
		Me._label2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_15.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_15, CType(15, Short))
		Me._label2_15.Location = New System.Drawing.Point(24, 280)
		Me._label2_15.MaxLength = 80
		Me._label2_15.Name = "_label2_15"
		Me._label2_15.ReadOnly = True
		Me._label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_15.Size = New System.Drawing.Size(33, 17)
		Me._label2_15.TabIndex = 67
		Me._label2_15.TabStop = False
		Me._label2_15.Text = "16"
		Me._label2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_14
		'
		Me._label2_14.AcceptsReturn = True
		Me._label2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_14.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_14, CType(14, Short))
		Me._label2_14.Location = New System.Drawing.Point(24, 264)
		Me._label2_14.MaxLength = 80
		Me._label2_14.Name = "_label2_14"
		Me._label2_14.ReadOnly = True
		Me._label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_14.Size = New System.Drawing.Size(33, 17)
		Me._label2_14.TabIndex = 66
		Me._label2_14.TabStop = False
		Me._label2_14.Text = "15"
		Me._label2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_13
		'
		Me._label2_13.AcceptsReturn = True
		Me._label2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_13.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_13, CType(13, Short))
		Me._label2_13.Location = New System.Drawing.Point(24, 248)
		Me._label2_13.MaxLength = 80
		Me._label2_13.Name = "_label2_13"
		Me._label2_13.ReadOnly = True
		Me._label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_13.Size = New System.Drawing.Size(33, 17)
		Me._label2_13.TabIndex = 54
		Me._label2_13.TabStop = False
		Me._label2_13.Text = "14"
		Me._label2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_12
		'
		Me._label2_12.AcceptsReturn = True
		Me._label2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_12.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_12, CType(12, Short))
		Me._label2_12.Location = New System.Drawing.Point(24, 232)
		Me._label2_12.MaxLength = 80
		Me._label2_12.Name = "_label2_12"
		Me._label2_12.ReadOnly = True
		Me._label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_12.Size = New System.Drawing.Size(33, 17)
		Me._label2_12.TabIndex = 53
		Me._label2_12.TabStop = False
		Me._label2_12.Text = "13"
		Me._label2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_11
		'
		Me._label2_11.AcceptsReturn = True
		Me._label2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_11.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_11, CType(11, Short))
		Me._label2_11.Location = New System.Drawing.Point(24, 216)
		Me._label2_11.MaxLength = 80
		Me._label2_11.Name = "_label2_11"
		Me._label2_11.ReadOnly = True
		Me._label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_11.Size = New System.Drawing.Size(33, 17)
		Me._label2_11.TabIndex = 52
		Me._label2_11.TabStop = False
		Me._label2_11.Text = "12"
		Me._label2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_10
		'
		Me._label2_10.AcceptsReturn = True
		Me._label2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_10.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_10, CType(10, Short))
		Me._label2_10.Location = New System.Drawing.Point(24, 200)
		Me._label2_10.MaxLength = 80
		Me._label2_10.Name = "_label2_10"
		Me._label2_10.ReadOnly = True
		Me._label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_10.Size = New System.Drawing.Size(33, 17)
		Me._label2_10.TabIndex = 51
		Me._label2_10.TabStop = False
		Me._label2_10.Text = "11"
		Me._label2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_9
		'
		Me._label2_9.AcceptsReturn = True
		Me._label2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_9.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_9, CType(9, Short))
		Me._label2_9.Location = New System.Drawing.Point(24, 184)
		Me._label2_9.MaxLength = 80
		Me._label2_9.Name = "_label2_9"
		Me._label2_9.ReadOnly = True
		Me._label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_9.Size = New System.Drawing.Size(33, 17)
		Me._label2_9.TabIndex = 50
		Me._label2_9.TabStop = False
		Me._label2_9.Text = "10"
		Me._label2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_8
		'
		Me._label2_8.AcceptsReturn = True
		Me._label2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_8.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_8, CType(8, Short))
		Me._label2_8.Location = New System.Drawing.Point(24, 168)
		Me._label2_8.MaxLength = 80
		Me._label2_8.Name = "_label2_8"
		Me._label2_8.ReadOnly = True
		Me._label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_8.Size = New System.Drawing.Size(33, 17)
		Me._label2_8.TabIndex = 49
		Me._label2_8.TabStop = False
		Me._label2_8.Text = "9"
		Me._label2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_7
		'
		Me._label2_7.AcceptsReturn = True
		Me._label2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_7.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_7, CType(7, Short))
		Me._label2_7.Location = New System.Drawing.Point(24, 152)
		Me._label2_7.MaxLength = 80
		Me._label2_7.Name = "_label2_7"
		Me._label2_7.ReadOnly = True
		Me._label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_7.Size = New System.Drawing.Size(33, 17)
		Me._label2_7.TabIndex = 48
		Me._label2_7.TabStop = False
		Me._label2_7.Text = "8"
		Me._label2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_6
		'
		Me._label2_6.AcceptsReturn = True
		Me._label2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_6.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_6, CType(6, Short))
		Me._label2_6.Location = New System.Drawing.Point(24, 136)
		Me._label2_6.MaxLength = 80
		Me._label2_6.Name = "_label2_6"
		Me._label2_6.ReadOnly = True
		Me._label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_6.Size = New System.Drawing.Size(33, 17)
		Me._label2_6.TabIndex = 47
		Me._label2_6.TabStop = False
		Me._label2_6.Text = "7"
		Me._label2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_5
		'
		Me._label2_5.AcceptsReturn = True
		Me._label2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_5.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_5, CType(5, Short))
		Me._label2_5.Location = New System.Drawing.Point(24, 120)
		Me._label2_5.MaxLength = 80
		Me._label2_5.Name = "_label2_5"
		Me._label2_5.ReadOnly = True
		Me._label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_5.Size = New System.Drawing.Size(33, 17)
		Me._label2_5.TabIndex = 46
		Me._label2_5.TabStop = False
		Me._label2_5.Text = "6"
		Me._label2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_4
		'
		Me._label2_4.AcceptsReturn = True
		Me._label2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_4.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_4, CType(4, Short))
		Me._label2_4.Location = New System.Drawing.Point(24, 104)
		Me._label2_4.MaxLength = 80
		Me._label2_4.Name = "_label2_4"
		Me._label2_4.ReadOnly = True
		Me._label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_4.Size = New System.Drawing.Size(33, 17)
		Me._label2_4.TabIndex = 45
		Me._label2_4.TabStop = False
		Me._label2_4.Text = "5"
		Me._label2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_3
		'
		Me._label2_3.AcceptsReturn = True
		Me._label2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_3.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_3, CType(3, Short))
		Me._label2_3.Location = New System.Drawing.Point(24, 88)
		Me._label2_3.MaxLength = 80
		Me._label2_3.Name = "_label2_3"
		Me._label2_3.ReadOnly = True
		Me._label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_3.Size = New System.Drawing.Size(33, 17)
		Me._label2_3.TabIndex = 44
		Me._label2_3.TabStop = False
		Me._label2_3.Text = "4"
		Me._label2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_2
		'
		Me._label2_2.AcceptsReturn = True
		Me._label2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_2.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_2, CType(2, Short))
		Me._label2_2.Location = New System.Drawing.Point(24, 72)
		Me._label2_2.MaxLength = 80
		Me._label2_2.Name = "_label2_2"
		Me._label2_2.ReadOnly = True
		Me._label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_2.Size = New System.Drawing.Size(33, 17)
		Me._label2_2.TabIndex = 43
		Me._label2_2.TabStop = False
		Me._label2_2.Text = "3"
		Me._label2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_1
		'
		Me._label2_1.AcceptsReturn = True
		Me._label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_1.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_1, CType(1, Short))
		Me._label2_1.Location = New System.Drawing.Point(24, 56)
		Me._label2_1.MaxLength = 80
		Me._label2_1.Name = "_label2_1"
		Me._label2_1.ReadOnly = True
		Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_1.Size = New System.Drawing.Size(33, 17)
		Me._label2_1.TabIndex = 42
		Me._label2_1.TabStop = False
		Me._label2_1.Text = "2"
		Me._label2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label2_0
		'
		Me._label2_0.AcceptsReturn = True
		Me._label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_0.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(Me._label2_0, CType(0, Short))
		Me._label2_0.Location = New System.Drawing.Point(24, 40)
		Me._label2_0.MaxLength = 80
		Me._label2_0.Name = "_label2_0"
		Me._label2_0.ReadOnly = True
		Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_0.Size = New System.Drawing.Size(33, 17)
		Me._label2_0.TabIndex = 41
		Me._label2_0.TabStop = False
		Me._label2_0.Text = "1"
		Me._label2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'label3
		'
		Me.label3.AcceptsReturn = True
		Me.label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.label3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.label3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label3.ForeColor = System.Drawing.Color.Black
		Me.label3.Location = New System.Drawing.Point(288, 456)
		Me.label3.MaxLength = 80
		Me.label3.Name = "label3"
		Me.label3.ReadOnly = True
		Me.label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label3.Size = New System.Drawing.Size(217, 17)
		Me.label3.TabIndex = 55
		Me.label3.TabStop = False
		Me.label3.Text = "Output File"
		'
		'label1
		'
		Me.label1.AcceptsReturn = True
		Me.label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.label1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.label1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label1.ForeColor = System.Drawing.Color.Black
		Me.label1.Location = New System.Drawing.Point(72, 16)
		Me.label1.MaxLength = 80
		Me.label1.Name = "label1"
		Me.label1.ReadOnly = True
		Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label1.Size = New System.Drawing.Size(217, 17)
		Me.label1.TabIndex = 0
		Me.label1.TabStop = False
		Me.label1.Text = "Input Files"
		'
		'Help
		'
		Me.Help.BackColor = System.Drawing.SystemColors.Control
		Me.Help.Cursor = System.Windows.Forms.Cursors.Default
		Me.Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Help.Location = New System.Drawing.Point(432, 512)
		Me.Help.Name = "Help"
		Me.Help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Help.Size = New System.Drawing.Size(73, 33)
		Me.Help.TabIndex = 72
		Me.Help.Text = "Help"
		Me.Help.UseVisualStyleBackColor = False
		'
		'mcout
		'
		Me.mcout.AcceptsReturn = True
		Me.mcout.BackColor = System.Drawing.SystemColors.Window
		Me.mcout.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mcout.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mcout.ForeColor = System.Drawing.Color.Red
		Me.mcout.Location = New System.Drawing.Point(288, 480)
		Me.mcout.MaxLength = 0
		Me.mcout.Name = "mcout"
		Me.mcout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mcout.Size = New System.Drawing.Size(305, 19)
		Me.mcout.TabIndex = 56
		'
		'_mcnames_19
		'
		Me._mcnames_19.AcceptsReturn = True
		Me._mcnames_19.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_19.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_19, CType(19, Short))
		Me._mcnames_19.Location = New System.Drawing.Point(72, 344)
		Me._mcnames_19.MaxLength = 0
		Me._mcnames_19.Name = "_mcnames_19"
		Me._mcnames_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_19.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_19.TabIndex = 39
		Me._mcnames_19.Text = "Text1"
		'
		'_mcnames_18
		'
		Me._mcnames_18.AcceptsReturn = True
		Me._mcnames_18.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_18.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_18, CType(18, Short))
		Me._mcnames_18.Location = New System.Drawing.Point(72, 328)
		Me._mcnames_18.MaxLength = 0
		Me._mcnames_18.Name = "_mcnames_18"
		Me._mcnames_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_18.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_18.TabIndex = 37
		Me._mcnames_18.Text = "Text1"
		'
		'_mcnames_17
		'
		Me._mcnames_17.AcceptsReturn = True
		Me._mcnames_17.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_17.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_17, CType(17, Short))
		Me._mcnames_17.Location = New System.Drawing.Point(72, 312)
		Me._mcnames_17.MaxLength = 0
		Me._mcnames_17.Name = "_mcnames_17"
		Me._mcnames_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_17.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_17.TabIndex = 35
		Me._mcnames_17.Text = "Text1"
		'
		'_mcnames_16
		'
		Me._mcnames_16.AcceptsReturn = True
		Me._mcnames_16.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_16.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_16, CType(16, Short))
		Me._mcnames_16.Location = New System.Drawing.Point(72, 296)
		Me._mcnames_16.MaxLength = 0
		Me._mcnames_16.Name = "_mcnames_16"
		Me._mcnames_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_16.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_16.TabIndex = 33
		Me._mcnames_16.Text = "Text1"
		'
		'_mcnames_15
		'
		Me._mcnames_15.AcceptsReturn = True
		Me._mcnames_15.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_15.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_15, CType(15, Short))
		Me._mcnames_15.Location = New System.Drawing.Point(72, 280)
		Me._mcnames_15.MaxLength = 0
		Me._mcnames_15.Name = "_mcnames_15"
		Me._mcnames_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_15.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_15.TabIndex = 31
		Me._mcnames_15.Text = "Text1"
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(320, 512)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(73, 33)
		Me.Command2.TabIndex = 71
		Me.Command2.Text = "Cancel"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(208, 512)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(73, 33)
		Me.Command1.TabIndex = 70
		Me.Command1.Text = "Run"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_mcnames_14
		'
		Me._mcnames_14.AcceptsReturn = True
		Me._mcnames_14.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_14.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_14, CType(14, Short))
		Me._mcnames_14.Location = New System.Drawing.Point(72, 264)
		Me._mcnames_14.MaxLength = 0
		Me._mcnames_14.Name = "_mcnames_14"
		Me._mcnames_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_14.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_14.TabIndex = 29
		Me._mcnames_14.Text = "Text1"
		'
		'_mcnames_13
		'
		Me._mcnames_13.AcceptsReturn = True
		Me._mcnames_13.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_13.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_13, CType(13, Short))
		Me._mcnames_13.Location = New System.Drawing.Point(72, 248)
		Me._mcnames_13.MaxLength = 0
		Me._mcnames_13.Name = "_mcnames_13"
		Me._mcnames_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_13.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_13.TabIndex = 27
		Me._mcnames_13.Text = "Text1"
		'
		'_mcnames_12
		'
		Me._mcnames_12.AcceptsReturn = True
		Me._mcnames_12.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_12.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_12, CType(12, Short))
		Me._mcnames_12.Location = New System.Drawing.Point(72, 232)
		Me._mcnames_12.MaxLength = 0
		Me._mcnames_12.Name = "_mcnames_12"
		Me._mcnames_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_12.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_12.TabIndex = 25
		Me._mcnames_12.Text = "Text1"
		'
		'_mcnames_11
		'
		Me._mcnames_11.AcceptsReturn = True
		Me._mcnames_11.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_11.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_11, CType(11, Short))
		Me._mcnames_11.Location = New System.Drawing.Point(72, 216)
		Me._mcnames_11.MaxLength = 0
		Me._mcnames_11.Name = "_mcnames_11"
		Me._mcnames_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_11.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_11.TabIndex = 23
		Me._mcnames_11.Text = "Text1"
		'
		'_mcnames_10
		'
		Me._mcnames_10.AcceptsReturn = True
		Me._mcnames_10.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_10.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_10, CType(10, Short))
		Me._mcnames_10.Location = New System.Drawing.Point(72, 200)
		Me._mcnames_10.MaxLength = 0
		Me._mcnames_10.Name = "_mcnames_10"
		Me._mcnames_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_10.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_10.TabIndex = 21
		Me._mcnames_10.Text = "Text1"
		'
		'_mcnames_9
		'
		Me._mcnames_9.AcceptsReturn = True
		Me._mcnames_9.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_9.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_9, CType(9, Short))
		Me._mcnames_9.Location = New System.Drawing.Point(72, 184)
		Me._mcnames_9.MaxLength = 0
		Me._mcnames_9.Name = "_mcnames_9"
		Me._mcnames_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_9.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_9.TabIndex = 19
		Me._mcnames_9.Text = "Text1"
		'
		'_mcnames_8
		'
		Me._mcnames_8.AcceptsReturn = True
		Me._mcnames_8.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_8.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_8, CType(8, Short))
		Me._mcnames_8.Location = New System.Drawing.Point(72, 168)
		Me._mcnames_8.MaxLength = 0
		Me._mcnames_8.Name = "_mcnames_8"
		Me._mcnames_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_8.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_8.TabIndex = 17
		Me._mcnames_8.Text = "Text1"
		'
		'_mcnames_7
		'
		Me._mcnames_7.AcceptsReturn = True
		Me._mcnames_7.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_7.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_7, CType(7, Short))
		Me._mcnames_7.Location = New System.Drawing.Point(72, 152)
		Me._mcnames_7.MaxLength = 0
		Me._mcnames_7.Name = "_mcnames_7"
		Me._mcnames_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_7.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_7.TabIndex = 15
		Me._mcnames_7.Text = "Text1"
		'
		'_mcnames_6
		'
		Me._mcnames_6.AcceptsReturn = True
		Me._mcnames_6.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_6.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_6, CType(6, Short))
		Me._mcnames_6.Location = New System.Drawing.Point(72, 136)
		Me._mcnames_6.MaxLength = 0
		Me._mcnames_6.Name = "_mcnames_6"
		Me._mcnames_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_6.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_6.TabIndex = 13
		Me._mcnames_6.Text = "Text1"
		'
		'_mcnames_5
		'
		Me._mcnames_5.AcceptsReturn = True
		Me._mcnames_5.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_5.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_5, CType(5, Short))
		Me._mcnames_5.Location = New System.Drawing.Point(72, 120)
		Me._mcnames_5.MaxLength = 0
		Me._mcnames_5.Name = "_mcnames_5"
		Me._mcnames_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_5.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_5.TabIndex = 11
		Me._mcnames_5.Text = "Text1"
		'
		'_mcnames_4
		'
		Me._mcnames_4.AcceptsReturn = True
		Me._mcnames_4.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_4.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_4, CType(4, Short))
		Me._mcnames_4.Location = New System.Drawing.Point(72, 104)
		Me._mcnames_4.MaxLength = 0
		Me._mcnames_4.Name = "_mcnames_4"
		Me._mcnames_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_4.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_4.TabIndex = 9
		Me._mcnames_4.Text = "Text1"
		'
		'_mcnames_3
		'
		Me._mcnames_3.AcceptsReturn = True
		Me._mcnames_3.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_3.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_3, CType(3, Short))
		Me._mcnames_3.Location = New System.Drawing.Point(72, 88)
		Me._mcnames_3.MaxLength = 0
		Me._mcnames_3.Name = "_mcnames_3"
		Me._mcnames_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_3.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_3.TabIndex = 7
		Me._mcnames_3.Text = "Text1"
		'
		'_mcnames_2
		'
		Me._mcnames_2.AcceptsReturn = True
		Me._mcnames_2.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_2.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_2, CType(2, Short))
		Me._mcnames_2.Location = New System.Drawing.Point(72, 72)
		Me._mcnames_2.MaxLength = 0
		Me._mcnames_2.Name = "_mcnames_2"
		Me._mcnames_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_2.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_2.TabIndex = 5
		Me._mcnames_2.Text = "Text1"
		'
		'_mcnames_1
		'
		Me._mcnames_1.AcceptsReturn = True
		Me._mcnames_1.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_1.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_1, CType(1, Short))
		Me._mcnames_1.Location = New System.Drawing.Point(72, 56)
		Me._mcnames_1.MaxLength = 0
		Me._mcnames_1.Name = "_mcnames_1"
		Me._mcnames_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_1.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_1.TabIndex = 3
		Me._mcnames_1.Text = "Text1"
		'
		'_mcnames_0
		'
		Me._mcnames_0.AcceptsReturn = True
		Me._mcnames_0.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_0.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(Me._mcnames_0, CType(0, Short))
		Me._mcnames_0.Location = New System.Drawing.Point(72, 40)
		Me._mcnames_0.MaxLength = 0
		Me._mcnames_0.Name = "_mcnames_0"
		Me._mcnames_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_0.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_0.TabIndex = 1
		Me._mcnames_0.Text = "Text1"
		'
		'merge
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(813, 589)
		Me.Controls.Add(Me._mcnames_49)
		Me.Controls.Add(Me._fileptr_49)
		Me.Controls.Add(Me._label2_49)
		Me.Controls.Add(Me._mcnames_48)
		Me.Controls.Add(Me._fileptr_48)
		Me.Controls.Add(Me._label2_48)
		Me.Controls.Add(Me._mcnames_47)
		Me.Controls.Add(Me._fileptr_47)
		Me.Controls.Add(Me._label2_47)
		Me.Controls.Add(Me._mcnames_46)
		Me.Controls.Add(Me._fileptr_46)
		Me.Controls.Add(Me._label2_46)
		Me.Controls.Add(Me._mcnames_45)
		Me.Controls.Add(Me._fileptr_45)
		Me.Controls.Add(Me._label2_45)
		Me.Controls.Add(Me._mcnames_44)
		Me.Controls.Add(Me._fileptr_44)
		Me.Controls.Add(Me._label2_44)
		Me.Controls.Add(Me._mcnames_43)
		Me.Controls.Add(Me._fileptr_43)
		Me.Controls.Add(Me._label2_43)
		Me.Controls.Add(Me._mcnames_42)
		Me.Controls.Add(Me._fileptr_42)
		Me.Controls.Add(Me._label2_42)
		Me.Controls.Add(Me._mcnames_41)
		Me.Controls.Add(Me._fileptr_41)
		Me.Controls.Add(Me._label2_41)
		Me.Controls.Add(Me._mcnames_40)
		Me.Controls.Add(Me._fileptr_40)
		Me.Controls.Add(Me._label2_40)
		Me.Controls.Add(Me._mcnames_39)
		Me.Controls.Add(Me._fileptr_39)
		Me.Controls.Add(Me._label2_39)
		Me.Controls.Add(Me._mcnames_38)
		Me.Controls.Add(Me._fileptr_38)
		Me.Controls.Add(Me._label2_38)
		Me.Controls.Add(Me._mcnames_37)
		Me.Controls.Add(Me._fileptr_37)
		Me.Controls.Add(Me._label2_37)
		Me.Controls.Add(Me._mcnames_36)
		Me.Controls.Add(Me._fileptr_36)
		Me.Controls.Add(Me._label2_36)
		Me.Controls.Add(Me._mcnames_35)
		Me.Controls.Add(Me._fileptr_35)
		Me.Controls.Add(Me._label2_35)
		Me.Controls.Add(Me._mcnames_34)
		Me.Controls.Add(Me._fileptr_34)
		Me.Controls.Add(Me._label2_34)
		Me.Controls.Add(Me._mcnames_33)
		Me.Controls.Add(Me._fileptr_33)
		Me.Controls.Add(Me._label2_33)
		Me.Controls.Add(Me._mcnames_32)
		Me.Controls.Add(Me._fileptr_32)
		Me.Controls.Add(Me._label2_32)
		Me.Controls.Add(Me._mcnames_31)
		Me.Controls.Add(Me._fileptr_31)
		Me.Controls.Add(Me._label2_31)
		Me.Controls.Add(Me._mcnames_30)
		Me.Controls.Add(Me._fileptr_30)
		Me.Controls.Add(Me._label2_30)
		Me.Controls.Add(Me._mcnames_29)
		Me.Controls.Add(Me._fileptr_29)
		Me.Controls.Add(Me._label2_29)
		Me.Controls.Add(Me._mcnames_28)
		Me.Controls.Add(Me._fileptr_28)
		Me.Controls.Add(Me._label2_28)
		Me.Controls.Add(Me._mcnames_27)
		Me.Controls.Add(Me._fileptr_27)
		Me.Controls.Add(Me._label2_27)
		Me.Controls.Add(Me._mcnames_26)
		Me.Controls.Add(Me._fileptr_26)
		Me.Controls.Add(Me._label2_26)
		Me.Controls.Add(Me._mcnames_25)
		Me.Controls.Add(Me._fileptr_25)
		Me.Controls.Add(Me._label2_25)
		Me.Controls.Add(Me._mcnames_24)
		Me.Controls.Add(Me._fileptr_24)
		Me.Controls.Add(Me._label2_24)
		Me.Controls.Add(Me._mcnames_23)
		Me.Controls.Add(Me._fileptr_23)
		Me.Controls.Add(Me._label2_23)
		Me.Controls.Add(Me._mcnames_22)
		Me.Controls.Add(Me._fileptr_22)
		Me.Controls.Add(Me._label2_22)
		Me.Controls.Add(Me._mcnames_21)
		Me.Controls.Add(Me._fileptr_21)
		Me.Controls.Add(Me._label2_21)
		Me.Controls.Add(Me._mcnames_20)
		Me.Controls.Add(Me._fileptr_20)
		Me.Controls.Add(Me._label2_20)
		Me.Controls.Add(Me._label2_19)
		Me.Controls.Add(Me._label2_18)
		Me.Controls.Add(Me._label2_17)
		Me.Controls.Add(Me._label2_16)
		Me.Controls.Add(Me._label2_15)
		Me.Controls.Add(Me._label2_14)
		Me.Controls.Add(Me._label2_13)
		Me.Controls.Add(Me._label2_12)
		Me.Controls.Add(Me._label2_11)
		Me.Controls.Add(Me._label2_10)
		Me.Controls.Add(Me._label2_9)
		Me.Controls.Add(Me._label2_8)
		Me.Controls.Add(Me._label2_7)
		Me.Controls.Add(Me._label2_6)
		Me.Controls.Add(Me._label2_5)
		Me.Controls.Add(Me._label2_4)
		Me.Controls.Add(Me._label2_3)
		Me.Controls.Add(Me._label2_2)
		Me.Controls.Add(Me._label2_1)
		Me.Controls.Add(Me._label2_0)
		Me.Controls.Add(Me.label3)
		Me.Controls.Add(Me.label1)
		Me.Controls.Add(Me.Help)
		Me.Controls.Add(Me.outptr)
		Me.Controls.Add(Me.mcout)
		Me.Controls.Add(Me._fileptr_19)
		Me.Controls.Add(Me._fileptr_18)
		Me.Controls.Add(Me._fileptr_17)
		Me.Controls.Add(Me._fileptr_16)
		Me.Controls.Add(Me._fileptr_15)
		Me.Controls.Add(Me._mcnames_19)
		Me.Controls.Add(Me._mcnames_18)
		Me.Controls.Add(Me._mcnames_17)
		Me.Controls.Add(Me._mcnames_16)
		Me.Controls.Add(Me._mcnames_15)
		Me.Controls.Add(Me._fileptr_14)
		Me.Controls.Add(Me._fileptr_13)
		Me.Controls.Add(Me._fileptr_12)
		Me.Controls.Add(Me._fileptr_11)
		Me.Controls.Add(Me._fileptr_10)
		Me.Controls.Add(Me._fileptr_9)
		Me.Controls.Add(Me._fileptr_8)
		Me.Controls.Add(Me._fileptr_7)
		Me.Controls.Add(Me._fileptr_6)
		Me.Controls.Add(Me._fileptr_5)
		Me.Controls.Add(Me._fileptr_4)
		Me.Controls.Add(Me._fileptr_3)
		Me.Controls.Add(Me._fileptr_2)
		Me.Controls.Add(Me._fileptr_1)
		Me.Controls.Add(Me._fileptr_0)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._mcnames_14)
		Me.Controls.Add(Me._mcnames_13)
		Me.Controls.Add(Me._mcnames_12)
		Me.Controls.Add(Me._mcnames_11)
		Me.Controls.Add(Me._mcnames_10)
		Me.Controls.Add(Me._mcnames_9)
		Me.Controls.Add(Me._mcnames_8)
		Me.Controls.Add(Me._mcnames_7)
		Me.Controls.Add(Me._mcnames_6)
		Me.Controls.Add(Me._mcnames_5)
		Me.Controls.Add(Me._mcnames_4)
		Me.Controls.Add(Me._mcnames_3)
		Me.Controls.Add(Me._mcnames_2)
		Me.Controls.Add(Me._mcnames_1)
		Me.Controls.Add(Me._mcnames_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "merge"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Merge Multiple  Input Text Files into One Output File"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.fileptr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mcnames, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
