Partial Class screen2s
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._sel_19 = New System.Windows.Forms.Button
		Me._sel_18 = New System.Windows.Forms.Button
		Me._sel_17 = New System.Windows.Forms.Button
		Me._sel_16 = New System.Windows.Forms.Button
		Me._sel_15 = New System.Windows.Forms.Button
		Me._sel_14 = New System.Windows.Forms.Button
		Me._sel_13 = New System.Windows.Forms.Button
		Me._sel_12 = New System.Windows.Forms.Button
		Me._sel_11 = New System.Windows.Forms.Button
		Me._sel_10 = New System.Windows.Forms.Button
		Me._sel_9 = New System.Windows.Forms.Button
		Me._sel_8 = New System.Windows.Forms.Button
		Me._sel_7 = New System.Windows.Forms.Button
		Me._sel_6 = New System.Windows.Forms.Button
		Me._sel_5 = New System.Windows.Forms.Button
		Me._sel_4 = New System.Windows.Forms.Button
		Me._sel_3 = New System.Windows.Forms.Button
		Me._sel_2 = New System.Windows.Forms.Button
		Me._sel_1 = New System.Windows.Forms.Button
		Me._sel_0 = New System.Windows.Forms.Button
		Me.multsys = New System.Windows.Forms.Button
		Me._mult_19 = New System.Windows.Forms.Button
		Me._mult_18 = New System.Windows.Forms.Button
		Me._mult_17 = New System.Windows.Forms.Button
		Me._mult_16 = New System.Windows.Forms.Button
		Me._mult_15 = New System.Windows.Forms.Button
		Me._mult_14 = New System.Windows.Forms.Button
		Me._mult_13 = New System.Windows.Forms.Button
		Me._mult_12 = New System.Windows.Forms.Button
		Me._mult_11 = New System.Windows.Forms.Button
		Me._mult_10 = New System.Windows.Forms.Button
		Me._mult_9 = New System.Windows.Forms.Button
		Me._mult_8 = New System.Windows.Forms.Button
		Me._mult_7 = New System.Windows.Forms.Button
		Me._mult_6 = New System.Windows.Forms.Button
		Me._mult_5 = New System.Windows.Forms.Button
		Me._mult_4 = New System.Windows.Forms.Button
		Me._mult_3 = New System.Windows.Forms.Button
		Me._mult_2 = New System.Windows.Forms.Button
		Me._mult_1 = New System.Windows.Forms.Button
		Me._mult_0 = New System.Windows.Forms.Button
		Me._del_19 = New System.Windows.Forms.Button
		Me._rep_19 = New System.Windows.Forms.Button
		Me._del_18 = New System.Windows.Forms.Button
		Me._rep_18 = New System.Windows.Forms.Button
		Me._del_17 = New System.Windows.Forms.Button
		Me._rep_17 = New System.Windows.Forms.Button
		Me._del_16 = New System.Windows.Forms.Button
		Me._rep_16 = New System.Windows.Forms.Button
		Me._del_15 = New System.Windows.Forms.Button
		Me._rep_15 = New System.Windows.Forms.Button
		Me._rep_14 = New System.Windows.Forms.Button
		Me._rep_13 = New System.Windows.Forms.Button
		Me._rep_12 = New System.Windows.Forms.Button
		Me._rep_11 = New System.Windows.Forms.Button
		Me._rep_10 = New System.Windows.Forms.Button
		Me._rep_9 = New System.Windows.Forms.Button
		Me._rep_8 = New System.Windows.Forms.Button
		Me._rep_7 = New System.Windows.Forms.Button
		Me._rep_6 = New System.Windows.Forms.Button
		Me._rep_5 = New System.Windows.Forms.Button
		Me._rep_4 = New System.Windows.Forms.Button
		Me._rep_3 = New System.Windows.Forms.Button
		Me._rep_2 = New System.Windows.Forms.Button
		Me._rep_1 = New System.Windows.Forms.Button
		Me._del_14 = New System.Windows.Forms.Button
		Me._del_13 = New System.Windows.Forms.Button
		Me._del_12 = New System.Windows.Forms.Button
		Me._del_11 = New System.Windows.Forms.Button
		Me._del_10 = New System.Windows.Forms.Button
		Me._del_9 = New System.Windows.Forms.Button
		Me._del_8 = New System.Windows.Forms.Button
		Me._del_7 = New System.Windows.Forms.Button
		Me._del_6 = New System.Windows.Forms.Button
		Me._del_5 = New System.Windows.Forms.Button
		Me._del_4 = New System.Windows.Forms.Button
		Me._del_3 = New System.Windows.Forms.Button
		Me._del_2 = New System.Windows.Forms.Button
		Me._del_1 = New System.Windows.Forms.Button
		Me._rep_0 = New System.Windows.Forms.Button
		Me.Next_Renamed = New System.Windows.Forms.Button
		Me._wklnum_19 = New System.Windows.Forms.TextBox
		Me._wklnum_18 = New System.Windows.Forms.TextBox
		Me._wklnum_17 = New System.Windows.Forms.TextBox
		Me._wklnum_16 = New System.Windows.Forms.TextBox
		Me._wklnum_15 = New System.Windows.Forms.TextBox
		Me._wklnum_14 = New System.Windows.Forms.TextBox
		Me._wklnum_13 = New System.Windows.Forms.TextBox
		Me._wklnum_12 = New System.Windows.Forms.TextBox
		Me._wklnum_11 = New System.Windows.Forms.TextBox
		Me._wklnum_10 = New System.Windows.Forms.TextBox
		Me._wklnum_9 = New System.Windows.Forms.TextBox
		Me._wklnum_8 = New System.Windows.Forms.TextBox
		Me._wklnum_7 = New System.Windows.Forms.TextBox
		Me._wklnum_6 = New System.Windows.Forms.TextBox
		Me._wklnum_5 = New System.Windows.Forms.TextBox
		Me._wklnum_4 = New System.Windows.Forms.TextBox
		Me._wklnum_3 = New System.Windows.Forms.TextBox
		Me._wklnum_2 = New System.Windows.Forms.TextBox
		Me._wklnum_1 = New System.Windows.Forms.TextBox
		Me._wklnum_0 = New System.Windows.Forms.TextBox
		Me._label1_10 = New System.Windows.Forms.TextBox
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._wklname_19 = New System.Windows.Forms.TextBox
		Me._prty_19 = New System.Windows.Forms.TextBox
		Me._type_19 = New System.Windows.Forms.TextBox
		Me._numterm_19 = New System.Windows.Forms.TextBox
		Me._erate_19 = New System.Windows.Forms.TextBox
		Me._dskrate_19 = New System.Windows.Forms.TextBox
		Me._pfrate_19 = New System.Windows.Forms.TextBox
		Me._iorate_19 = New System.Windows.Forms.TextBox
		Me._arriv_19 = New System.Windows.Forms.TextBox
		Me._plnth_19 = New System.Windows.Forms.TextBox
		Me._wklname_18 = New System.Windows.Forms.TextBox
		Me._prty_18 = New System.Windows.Forms.TextBox
		Me._type_18 = New System.Windows.Forms.TextBox
		Me._numterm_18 = New System.Windows.Forms.TextBox
		Me._erate_18 = New System.Windows.Forms.TextBox
		Me._dskrate_18 = New System.Windows.Forms.TextBox
		Me._pfrate_18 = New System.Windows.Forms.TextBox
		Me._iorate_18 = New System.Windows.Forms.TextBox
		Me._arriv_18 = New System.Windows.Forms.TextBox
		Me._plnth_18 = New System.Windows.Forms.TextBox
		Me._wklname_17 = New System.Windows.Forms.TextBox
		Me._prty_17 = New System.Windows.Forms.TextBox
		Me._type_17 = New System.Windows.Forms.TextBox
		Me._numterm_17 = New System.Windows.Forms.TextBox
		Me._erate_17 = New System.Windows.Forms.TextBox
		Me._dskrate_17 = New System.Windows.Forms.TextBox
		Me._pfrate_17 = New System.Windows.Forms.TextBox
		Me._iorate_17 = New System.Windows.Forms.TextBox
		Me._arriv_17 = New System.Windows.Forms.TextBox
		Me._plnth_17 = New System.Windows.Forms.TextBox
		Me._wklname_16 = New System.Windows.Forms.TextBox
		Me._prty_16 = New System.Windows.Forms.TextBox
		Me._type_16 = New System.Windows.Forms.TextBox
		Me._numterm_16 = New System.Windows.Forms.TextBox
		Me._erate_16 = New System.Windows.Forms.TextBox
		Me._dskrate_16 = New System.Windows.Forms.TextBox
		Me._pfrate_16 = New System.Windows.Forms.TextBox
		Me._iorate_16 = New System.Windows.Forms.TextBox
		Me._arriv_16 = New System.Windows.Forms.TextBox
		Me._plnth_16 = New System.Windows.Forms.TextBox
		Me._wklname_15 = New System.Windows.Forms.TextBox
		Me._prty_15 = New System.Windows.Forms.TextBox
		Me._type_15 = New System.Windows.Forms.TextBox
		Me._numterm_15 = New System.Windows.Forms.TextBox
		Me._erate_15 = New System.Windows.Forms.TextBox
		Me._dskrate_15 = New System.Windows.Forms.TextBox
		Me._pfrate_15 = New System.Windows.Forms.TextBox
		Me._iorate_15 = New System.Windows.Forms.TextBox
		Me._arriv_15 = New System.Windows.Forms.TextBox
		Me._plnth_15 = New System.Windows.Forms.TextBox
		Me._plnth_14 = New System.Windows.Forms.TextBox
		Me._arriv_14 = New System.Windows.Forms.TextBox
		Me._iorate_14 = New System.Windows.Forms.TextBox
		Me._pfrate_14 = New System.Windows.Forms.TextBox
		Me._dskrate_14 = New System.Windows.Forms.TextBox
		Me._erate_14 = New System.Windows.Forms.TextBox
		Me._numterm_14 = New System.Windows.Forms.TextBox
		Me._type_14 = New System.Windows.Forms.TextBox
		Me._plnth_13 = New System.Windows.Forms.TextBox
		Me._arriv_13 = New System.Windows.Forms.TextBox
		Me._iorate_13 = New System.Windows.Forms.TextBox
		Me._pfrate_13 = New System.Windows.Forms.TextBox
		Me._dskrate_13 = New System.Windows.Forms.TextBox
		Me._erate_13 = New System.Windows.Forms.TextBox
		Me._numterm_13 = New System.Windows.Forms.TextBox
		Me._type_13 = New System.Windows.Forms.TextBox
		Me._plnth_12 = New System.Windows.Forms.TextBox
		Me._arriv_12 = New System.Windows.Forms.TextBox
		Me._iorate_12 = New System.Windows.Forms.TextBox
		Me._pfrate_12 = New System.Windows.Forms.TextBox
		Me._dskrate_12 = New System.Windows.Forms.TextBox
		Me._erate_12 = New System.Windows.Forms.TextBox
		Me._numterm_12 = New System.Windows.Forms.TextBox
		Me._type_12 = New System.Windows.Forms.TextBox
		Me._plnth_11 = New System.Windows.Forms.TextBox
		Me._arriv_11 = New System.Windows.Forms.TextBox
		Me._iorate_11 = New System.Windows.Forms.TextBox
		Me._pfrate_11 = New System.Windows.Forms.TextBox
		Me._dskrate_11 = New System.Windows.Forms.TextBox
		Me._erate_11 = New System.Windows.Forms.TextBox
		Me._numterm_11 = New System.Windows.Forms.TextBox
		Me._type_11 = New System.Windows.Forms.TextBox
		Me._plnth_10 = New System.Windows.Forms.TextBox
		Me._arriv_10 = New System.Windows.Forms.TextBox
		Me._iorate_10 = New System.Windows.Forms.TextBox
		Me._pfrate_10 = New System.Windows.Forms.TextBox
		Me._dskrate_10 = New System.Windows.Forms.TextBox
		Me._erate_10 = New System.Windows.Forms.TextBox
		Me._numterm_10 = New System.Windows.Forms.TextBox
		Me._type_10 = New System.Windows.Forms.TextBox
		Me._plnth_9 = New System.Windows.Forms.TextBox
		Me._arriv_9 = New System.Windows.Forms.TextBox
		Me._iorate_9 = New System.Windows.Forms.TextBox
		Me._pfrate_9 = New System.Windows.Forms.TextBox
		Me._dskrate_9 = New System.Windows.Forms.TextBox
		Me._erate_9 = New System.Windows.Forms.TextBox
		Me._numterm_9 = New System.Windows.Forms.TextBox
		Me._type_9 = New System.Windows.Forms.TextBox
		Me._plnth_8 = New System.Windows.Forms.TextBox
		Me._arriv_8 = New System.Windows.Forms.TextBox
		Me._iorate_8 = New System.Windows.Forms.TextBox
		Me._pfrate_8 = New System.Windows.Forms.TextBox
		Me._dskrate_8 = New System.Windows.Forms.TextBox
		Me._erate_8 = New System.Windows.Forms.TextBox
		Me._numterm_8 = New System.Windows.Forms.TextBox
		Me._type_8 = New System.Windows.Forms.TextBox
		Me._plnth_7 = New System.Windows.Forms.TextBox
		Me._arriv_7 = New System.Windows.Forms.TextBox
		Me._iorate_7 = New System.Windows.Forms.TextBox
		Me._pfrate_7 = New System.Windows.Forms.TextBox
		Me._dskrate_7 = New System.Windows.Forms.TextBox
		Me._erate_7 = New System.Windows.Forms.TextBox
		Me._numterm_7 = New System.Windows.Forms.TextBox
		Me._type_7 = New System.Windows.Forms.TextBox
		Me._plnth_6 = New System.Windows.Forms.TextBox
		Me._arriv_6 = New System.Windows.Forms.TextBox
		Me._iorate_6 = New System.Windows.Forms.TextBox
		Me._pfrate_6 = New System.Windows.Forms.TextBox
		Me._dskrate_6 = New System.Windows.Forms.TextBox
		Me._erate_6 = New System.Windows.Forms.TextBox
		Me._numterm_6 = New System.Windows.Forms.TextBox
		Me._type_6 = New System.Windows.Forms.TextBox
		Me._plnth_5 = New System.Windows.Forms.TextBox
		Me._arriv_5 = New System.Windows.Forms.TextBox
		Me._iorate_5 = New System.Windows.Forms.TextBox
		Me._pfrate_5 = New System.Windows.Forms.TextBox
		Me._dskrate_5 = New System.Windows.Forms.TextBox
		Me._erate_5 = New System.Windows.Forms.TextBox
		Me._numterm_5 = New System.Windows.Forms.TextBox
		Me._type_5 = New System.Windows.Forms.TextBox
		Me._plnth_4 = New System.Windows.Forms.TextBox
		Me._arriv_4 = New System.Windows.Forms.TextBox
		Me._iorate_4 = New System.Windows.Forms.TextBox
		Me._pfrate_4 = New System.Windows.Forms.TextBox
		Me._dskrate_4 = New System.Windows.Forms.TextBox
		Me._erate_4 = New System.Windows.Forms.TextBox
		Me._numterm_4 = New System.Windows.Forms.TextBox
		Me._type_4 = New System.Windows.Forms.TextBox
		Me._plnth_3 = New System.Windows.Forms.TextBox
		Me._arriv_3 = New System.Windows.Forms.TextBox
		Me._iorate_3 = New System.Windows.Forms.TextBox
		Me._pfrate_3 = New System.Windows.Forms.TextBox
		Me._dskrate_3 = New System.Windows.Forms.TextBox
		Me._erate_3 = New System.Windows.Forms.TextBox
		Me._numterm_3 = New System.Windows.Forms.TextBox
		Me._type_3 = New System.Windows.Forms.TextBox
		Me._plnth_2 = New System.Windows.Forms.TextBox
		Me._arriv_2 = New System.Windows.Forms.TextBox
		Me._iorate_2 = New System.Windows.Forms.TextBox
		Me._pfrate_2 = New System.Windows.Forms.TextBox
		Me._dskrate_2 = New System.Windows.Forms.TextBox
		Me._erate_2 = New System.Windows.Forms.TextBox
		Me._numterm_2 = New System.Windows.Forms.TextBox
		Me._type_2 = New System.Windows.Forms.TextBox
		Me._plnth_1 = New System.Windows.Forms.TextBox
		Me._arriv_1 = New System.Windows.Forms.TextBox
		Me._iorate_1 = New System.Windows.Forms.TextBox
		Me._pfrate_1 = New System.Windows.Forms.TextBox
		Me._dskrate_1 = New System.Windows.Forms.TextBox
		Me._erate_1 = New System.Windows.Forms.TextBox
		Me._numterm_1 = New System.Windows.Forms.TextBox
		Me._type_1 = New System.Windows.Forms.TextBox
		Me._prty_14 = New System.Windows.Forms.TextBox
		Me._prty_13 = New System.Windows.Forms.TextBox
		Me._prty_12 = New System.Windows.Forms.TextBox
		Me._prty_11 = New System.Windows.Forms.TextBox
		Me._prty_10 = New System.Windows.Forms.TextBox
		Me._prty_9 = New System.Windows.Forms.TextBox
		Me._prty_8 = New System.Windows.Forms.TextBox
		Me._prty_7 = New System.Windows.Forms.TextBox
		Me._prty_6 = New System.Windows.Forms.TextBox
		Me._prty_5 = New System.Windows.Forms.TextBox
		Me._prty_4 = New System.Windows.Forms.TextBox
		Me._prty_3 = New System.Windows.Forms.TextBox
		Me._prty_2 = New System.Windows.Forms.TextBox
		Me._prty_1 = New System.Windows.Forms.TextBox
		Me._wklname_14 = New System.Windows.Forms.TextBox
		Me._wklname_13 = New System.Windows.Forms.TextBox
		Me._wklname_12 = New System.Windows.Forms.TextBox
		Me._wklname_11 = New System.Windows.Forms.TextBox
		Me._wklname_10 = New System.Windows.Forms.TextBox
		Me._wklname_9 = New System.Windows.Forms.TextBox
		Me._wklname_8 = New System.Windows.Forms.TextBox
		Me._wklname_7 = New System.Windows.Forms.TextBox
		Me._wklname_6 = New System.Windows.Forms.TextBox
		Me._wklname_5 = New System.Windows.Forms.TextBox
		Me._wklname_4 = New System.Windows.Forms.TextBox
		Me._wklname_3 = New System.Windows.Forms.TextBox
		Me._wklname_2 = New System.Windows.Forms.TextBox
		Me._wklname_1 = New System.Windows.Forms.TextBox
		Me._del_0 = New System.Windows.Forms.Button
		Me._type_0 = New System.Windows.Forms.TextBox
		Me._numterm_0 = New System.Windows.Forms.TextBox
		Me._erate_0 = New System.Windows.Forms.TextBox
		Me._dskrate_0 = New System.Windows.Forms.TextBox
		Me._pfrate_0 = New System.Windows.Forms.TextBox
		Me._iorate_0 = New System.Windows.Forms.TextBox
		Me._arriv_0 = New System.Windows.Forms.TextBox
		Me._plnth_0 = New System.Windows.Forms.TextBox
		Me._prty_0 = New System.Windows.Forms.TextBox
		Me._wklname_0 = New System.Windows.Forms.TextBox
		Me.arriv = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.del = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.dskrate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.erate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.iorate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.mult = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.numterm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.pfrate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.plnth = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.prty = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.rep = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.sel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.type = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklname = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklnum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.arriv, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.del, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dskrate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.erate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.iorate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mult, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numterm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pfrate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.plnth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.prty, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rep, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.type, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklname, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklnum, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me._sel_19.BackColor = System.Drawing.SystemColors.Control
		Me._sel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_19, CType(19, Short))
		Me._sel_19.Location = New System.Drawing.Point(64, 504)
		Me._sel_19.Name = "_sel_19"
		Me._sel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_19.Size = New System.Drawing.Size(17, 25)
		Me._sel_19.TabIndex = 268
		Me._sel_19.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_19, "Click or press Enter to Replicate this row")
		Me._sel_19.UseVisualStyleBackColor = False
		Me._sel_19.Visible = False
		Me._sel_18.BackColor = System.Drawing.SystemColors.Control
		Me._sel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_18, CType(18, Short))
		Me._sel_18.Location = New System.Drawing.Point(64, 480)
		Me._sel_18.Name = "_sel_18"
		Me._sel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_18.Size = New System.Drawing.Size(17, 25)
		Me._sel_18.TabIndex = 255
		Me._sel_18.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_18, "Click or press Enter to Replicate this row")
		Me._sel_18.UseVisualStyleBackColor = False
		Me._sel_18.Visible = False
		Me._sel_17.BackColor = System.Drawing.SystemColors.Control
		Me._sel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_17, CType(17, Short))
		Me._sel_17.Location = New System.Drawing.Point(64, 456)
		Me._sel_17.Name = "_sel_17"
		Me._sel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_17.Size = New System.Drawing.Size(17, 25)
		Me._sel_17.TabIndex = 242
		Me._sel_17.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_17, "Click or press Enter to Replicate this row")
		Me._sel_17.UseVisualStyleBackColor = False
		Me._sel_17.Visible = False
		Me._sel_16.BackColor = System.Drawing.SystemColors.Control
		Me._sel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_16, CType(16, Short))
		Me._sel_16.Location = New System.Drawing.Point(64, 432)
		Me._sel_16.Name = "_sel_16"
		Me._sel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_16.Size = New System.Drawing.Size(17, 25)
		Me._sel_16.TabIndex = 229
		Me._sel_16.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_16, "Click or press Enter to Replicate this row")
		Me._sel_16.UseVisualStyleBackColor = False
		Me._sel_16.Visible = False
		Me._sel_15.BackColor = System.Drawing.SystemColors.Control
		Me._sel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_15, CType(15, Short))
		Me._sel_15.Location = New System.Drawing.Point(64, 408)
		Me._sel_15.Name = "_sel_15"
		Me._sel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_15.Size = New System.Drawing.Size(17, 25)
		Me._sel_15.TabIndex = 216
		Me._sel_15.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_15, "Click or press Enter to Replicate this row")
		Me._sel_15.UseVisualStyleBackColor = False
		Me._sel_15.Visible = False
		Me._sel_14.BackColor = System.Drawing.SystemColors.Control
		Me._sel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_14, CType(14, Short))
		Me._sel_14.Location = New System.Drawing.Point(64, 384)
		Me._sel_14.Name = "_sel_14"
		Me._sel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_14.Size = New System.Drawing.Size(17, 25)
		Me._sel_14.TabIndex = 206
		Me._sel_14.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_14, "Click or press Enter to Replicate this row")
		Me._sel_14.UseVisualStyleBackColor = False
		Me._sel_14.Visible = False
		Me._sel_13.BackColor = System.Drawing.SystemColors.Control
		Me._sel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_13, CType(13, Short))
		Me._sel_13.Location = New System.Drawing.Point(64, 360)
		Me._sel_13.Name = "_sel_13"
		Me._sel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_13.Size = New System.Drawing.Size(17, 25)
		Me._sel_13.TabIndex = 203
		Me._sel_13.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_13, "Click or press Enter to Replicate this row")
		Me._sel_13.UseVisualStyleBackColor = False
		Me._sel_13.Visible = False
		Me._sel_12.BackColor = System.Drawing.SystemColors.Control
		Me._sel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_12, CType(12, Short))
		Me._sel_12.Location = New System.Drawing.Point(64, 336)
		Me._sel_12.Name = "_sel_12"
		Me._sel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_12.Size = New System.Drawing.Size(17, 25)
		Me._sel_12.TabIndex = 200
		Me._sel_12.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_12, "Click or press Enter to Replicate this row")
		Me._sel_12.UseVisualStyleBackColor = False
		Me._sel_12.Visible = False
		Me._sel_11.BackColor = System.Drawing.SystemColors.Control
		Me._sel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_11, CType(11, Short))
		Me._sel_11.Location = New System.Drawing.Point(64, 312)
		Me._sel_11.Name = "_sel_11"
		Me._sel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_11.Size = New System.Drawing.Size(17, 25)
		Me._sel_11.TabIndex = 197
		Me._sel_11.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_11, "Click or press Enter to Replicate this row")
		Me._sel_11.UseVisualStyleBackColor = False
		Me._sel_11.Visible = False
		Me._sel_10.BackColor = System.Drawing.SystemColors.Control
		Me._sel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_10, CType(10, Short))
		Me._sel_10.Location = New System.Drawing.Point(64, 288)
		Me._sel_10.Name = "_sel_10"
		Me._sel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_10.Size = New System.Drawing.Size(17, 25)
		Me._sel_10.TabIndex = 194
		Me._sel_10.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_10, "Click or press Enter to Replicate this row")
		Me._sel_10.UseVisualStyleBackColor = False
		Me._sel_10.Visible = False
		Me._sel_9.BackColor = System.Drawing.SystemColors.Control
		Me._sel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_9, CType(9, Short))
		Me._sel_9.Location = New System.Drawing.Point(64, 264)
		Me._sel_9.Name = "_sel_9"
		Me._sel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_9.Size = New System.Drawing.Size(17, 25)
		Me._sel_9.TabIndex = 191
		Me._sel_9.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_9, "Click or press Enter to Replicate this row")
		Me._sel_9.UseVisualStyleBackColor = False
		Me._sel_9.Visible = False
		Me._sel_8.BackColor = System.Drawing.SystemColors.Control
		Me._sel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_8, CType(8, Short))
		Me._sel_8.Location = New System.Drawing.Point(64, 240)
		Me._sel_8.Name = "_sel_8"
		Me._sel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_8.Size = New System.Drawing.Size(17, 25)
		Me._sel_8.TabIndex = 188
		Me._sel_8.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_8, "Click or press Enter to Replicate this row")
		Me._sel_8.UseVisualStyleBackColor = False
		Me._sel_8.Visible = False
		Me._sel_7.BackColor = System.Drawing.SystemColors.Control
		Me._sel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_7, CType(7, Short))
		Me._sel_7.Location = New System.Drawing.Point(64, 216)
		Me._sel_7.Name = "_sel_7"
		Me._sel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_7.Size = New System.Drawing.Size(17, 25)
		Me._sel_7.TabIndex = 185
		Me._sel_7.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_7, "Click or press Enter to Replicate this row")
		Me._sel_7.UseVisualStyleBackColor = False
		Me._sel_7.Visible = False
		Me._sel_6.BackColor = System.Drawing.SystemColors.Control
		Me._sel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_6, CType(6, Short))
		Me._sel_6.Location = New System.Drawing.Point(64, 192)
		Me._sel_6.Name = "_sel_6"
		Me._sel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_6.Size = New System.Drawing.Size(17, 25)
		Me._sel_6.TabIndex = 182
		Me._sel_6.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_6, "Click or press Enter to Replicate this row")
		Me._sel_6.UseVisualStyleBackColor = False
		Me._sel_6.Visible = False
		Me._sel_5.BackColor = System.Drawing.SystemColors.Control
		Me._sel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_5, CType(5, Short))
		Me._sel_5.Location = New System.Drawing.Point(64, 168)
		Me._sel_5.Name = "_sel_5"
		Me._sel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_5.Size = New System.Drawing.Size(17, 25)
		Me._sel_5.TabIndex = 179
		Me._sel_5.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_5, "Click or press Enter to Replicate this row")
		Me._sel_5.UseVisualStyleBackColor = False
		Me._sel_5.Visible = False
		Me._sel_4.BackColor = System.Drawing.SystemColors.Control
		Me._sel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_4, CType(4, Short))
		Me._sel_4.Location = New System.Drawing.Point(64, 144)
		Me._sel_4.Name = "_sel_4"
		Me._sel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_4.Size = New System.Drawing.Size(17, 25)
		Me._sel_4.TabIndex = 176
		Me._sel_4.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_4, "Click or press Enter to Replicate this row")
		Me._sel_4.UseVisualStyleBackColor = False
		Me._sel_4.Visible = False
		Me._sel_3.BackColor = System.Drawing.SystemColors.Control
		Me._sel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_3, CType(3, Short))
		Me._sel_3.Location = New System.Drawing.Point(64, 120)
		Me._sel_3.Name = "_sel_3"
		Me._sel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_3.Size = New System.Drawing.Size(17, 25)
		Me._sel_3.TabIndex = 173
		Me._sel_3.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_3, "Click or press Enter to Replicate this row")
		Me._sel_3.UseVisualStyleBackColor = False
		Me._sel_3.Visible = False
		Me._sel_2.BackColor = System.Drawing.SystemColors.Control
		Me._sel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_2, CType(2, Short))
		Me._sel_2.Location = New System.Drawing.Point(64, 96)
		Me._sel_2.Name = "_sel_2"
		Me._sel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_2.Size = New System.Drawing.Size(17, 25)
		Me._sel_2.TabIndex = 170
		Me._sel_2.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_2, "Click or press Enter to Replicate this row")
		Me._sel_2.UseVisualStyleBackColor = False
		Me._sel_2.Visible = False
		Me._sel_1.BackColor = System.Drawing.SystemColors.Control
		Me._sel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_1, CType(1, Short))
		Me._sel_1.Location = New System.Drawing.Point(64, 72)
		Me._sel_1.Name = "_sel_1"
		Me._sel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_1.Size = New System.Drawing.Size(17, 25)
		Me._sel_1.TabIndex = 167
		Me._sel_1.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_1, "Click or press Enter to Replicate this row")
		Me._sel_1.UseVisualStyleBackColor = False
		Me._sel_1.Visible = False
		Me._sel_0.BackColor = System.Drawing.SystemColors.Control
		Me._sel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(_sel_0, CType(0, Short))
		Me._sel_0.Location = New System.Drawing.Point(64, 48)
		Me._sel_0.Name = "_sel_0"
		Me._sel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_0.Size = New System.Drawing.Size(17, 25)
		Me._sel_0.TabIndex = 164
		Me._sel_0.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_0, "Click or press Enter to Replicate this row")
		Me._sel_0.UseVisualStyleBackColor = False
		Me._sel_0.Visible = False
		Me.multsys.BackColor = System.Drawing.SystemColors.Control
		Me.multsys.Cursor = System.Windows.Forms.Cursors.Default
		Me.multsys.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.multsys.ForeColor = System.Drawing.SystemColors.ControlText
		Me.multsys.Location = New System.Drawing.Point(344, 8)
		Me.multsys.Name = "multsys"
		Me.multsys.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.multsys.Size = New System.Drawing.Size(33, 33)
		Me.multsys.TabIndex = 4
		Me.multsys.Text = "x"
		Me.ToolTip1.SetToolTip(Me.multsys, "Click or press Enter to Display Multiplication Screen for All Workloads")
		Me.multsys.UseVisualStyleBackColor = False
		Me._mult_19.BackColor = System.Drawing.SystemColors.Control
		Me._mult_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_19, CType(19, Short))
		Me._mult_19.Location = New System.Drawing.Point(352, 504)
		Me._mult_19.Name = "_mult_19"
		Me._mult_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_19.Size = New System.Drawing.Size(17, 25)
		Me._mult_19.TabIndex = 291
		Me._mult_19.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_19, "Click or press Enter to Display Multiplication Screen")
		Me._mult_19.UseVisualStyleBackColor = False
		Me._mult_19.Visible = False
		Me._mult_18.BackColor = System.Drawing.SystemColors.Control
		Me._mult_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_18, CType(18, Short))
		Me._mult_18.Location = New System.Drawing.Point(352, 480)
		Me._mult_18.Name = "_mult_18"
		Me._mult_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_18.Size = New System.Drawing.Size(17, 25)
		Me._mult_18.TabIndex = 290
		Me._mult_18.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_18, "Click or press Enter to Display Multiplication Screen")
		Me._mult_18.UseVisualStyleBackColor = False
		Me._mult_18.Visible = False
		Me._mult_17.BackColor = System.Drawing.SystemColors.Control
		Me._mult_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_17, CType(17, Short))
		Me._mult_17.Location = New System.Drawing.Point(352, 456)
		Me._mult_17.Name = "_mult_17"
		Me._mult_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_17.Size = New System.Drawing.Size(17, 25)
		Me._mult_17.TabIndex = 289
		Me._mult_17.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_17, "Click or press Enter to Display Multiplication Screen")
		Me._mult_17.UseVisualStyleBackColor = False
		Me._mult_17.Visible = False
		Me._mult_16.BackColor = System.Drawing.SystemColors.Control
		Me._mult_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_16, CType(16, Short))
		Me._mult_16.Location = New System.Drawing.Point(352, 432)
		Me._mult_16.Name = "_mult_16"
		Me._mult_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_16.Size = New System.Drawing.Size(17, 25)
		Me._mult_16.TabIndex = 288
		Me._mult_16.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_16, "Click or press Enter to Display Multiplication Screen")
		Me._mult_16.UseVisualStyleBackColor = False
		Me._mult_16.Visible = False
		Me._mult_15.BackColor = System.Drawing.SystemColors.Control
		Me._mult_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_15, CType(15, Short))
		Me._mult_15.Location = New System.Drawing.Point(352, 408)
		Me._mult_15.Name = "_mult_15"
		Me._mult_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_15.Size = New System.Drawing.Size(17, 25)
		Me._mult_15.TabIndex = 287
		Me._mult_15.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_15, "Click or press Enter to Display Multiplication Screen")
		Me._mult_15.UseVisualStyleBackColor = False
		Me._mult_15.Visible = False
		Me._mult_14.BackColor = System.Drawing.SystemColors.Control
		Me._mult_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_14, CType(14, Short))
		Me._mult_14.Location = New System.Drawing.Point(352, 384)
		Me._mult_14.Name = "_mult_14"
		Me._mult_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_14.Size = New System.Drawing.Size(17, 25)
		Me._mult_14.TabIndex = 286
		Me._mult_14.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_14, "Click or press Enter to Display Multiplication Screen")
		Me._mult_14.UseVisualStyleBackColor = False
		Me._mult_14.Visible = False
		Me._mult_13.BackColor = System.Drawing.SystemColors.Control
		Me._mult_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_13, CType(13, Short))
		Me._mult_13.Location = New System.Drawing.Point(352, 360)
		Me._mult_13.Name = "_mult_13"
		Me._mult_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_13.Size = New System.Drawing.Size(17, 25)
		Me._mult_13.TabIndex = 285
		Me._mult_13.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_13, "Click or press Enter to Display Multiplication Screen")
		Me._mult_13.UseVisualStyleBackColor = False
		Me._mult_13.Visible = False
		Me._mult_12.BackColor = System.Drawing.SystemColors.Control
		Me._mult_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_12, CType(12, Short))
		Me._mult_12.Location = New System.Drawing.Point(352, 336)
		Me._mult_12.Name = "_mult_12"
		Me._mult_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_12.Size = New System.Drawing.Size(17, 25)
		Me._mult_12.TabIndex = 284
		Me._mult_12.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_12, "Click or press Enter to Display Multiplication Screen")
		Me._mult_12.UseVisualStyleBackColor = False
		Me._mult_12.Visible = False
		Me._mult_11.BackColor = System.Drawing.SystemColors.Control
		Me._mult_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_11, CType(11, Short))
		Me._mult_11.Location = New System.Drawing.Point(352, 312)
		Me._mult_11.Name = "_mult_11"
		Me._mult_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_11.Size = New System.Drawing.Size(17, 25)
		Me._mult_11.TabIndex = 283
		Me._mult_11.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_11, "Click or press Enter to Display Multiplication Screen")
		Me._mult_11.UseVisualStyleBackColor = False
		Me._mult_11.Visible = False
		Me._mult_10.BackColor = System.Drawing.SystemColors.Control
		Me._mult_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_10, CType(10, Short))
		Me._mult_10.Location = New System.Drawing.Point(352, 288)
		Me._mult_10.Name = "_mult_10"
		Me._mult_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_10.Size = New System.Drawing.Size(17, 25)
		Me._mult_10.TabIndex = 282
		Me._mult_10.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_10, "Click or press Enter to Display Multiplication Screen")
		Me._mult_10.UseVisualStyleBackColor = False
		Me._mult_10.Visible = False
		Me._mult_9.BackColor = System.Drawing.SystemColors.Control
		Me._mult_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_9, CType(9, Short))
		Me._mult_9.Location = New System.Drawing.Point(352, 264)
		Me._mult_9.Name = "_mult_9"
		Me._mult_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_9.Size = New System.Drawing.Size(17, 25)
		Me._mult_9.TabIndex = 281
		Me._mult_9.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_9, "Click or press Enter to Display Multiplication Screen")
		Me._mult_9.UseVisualStyleBackColor = False
		Me._mult_9.Visible = False
		Me._mult_8.BackColor = System.Drawing.SystemColors.Control
		Me._mult_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_8, CType(8, Short))
		Me._mult_8.Location = New System.Drawing.Point(352, 240)
		Me._mult_8.Name = "_mult_8"
		Me._mult_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_8.Size = New System.Drawing.Size(17, 25)
		Me._mult_8.TabIndex = 280
		Me._mult_8.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_8, "Click or press Enter to Display Multiplication Screen")
		Me._mult_8.UseVisualStyleBackColor = False
		Me._mult_8.Visible = False
		Me._mult_7.BackColor = System.Drawing.SystemColors.Control
		Me._mult_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_7, CType(7, Short))
		Me._mult_7.Location = New System.Drawing.Point(352, 216)
		Me._mult_7.Name = "_mult_7"
		Me._mult_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_7.Size = New System.Drawing.Size(17, 25)
		Me._mult_7.TabIndex = 279
		Me._mult_7.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_7, "Click or press Enter to Display Multiplication Screen")
		Me._mult_7.UseVisualStyleBackColor = False
		Me._mult_7.Visible = False
		Me._mult_6.BackColor = System.Drawing.SystemColors.Control
		Me._mult_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_6, CType(6, Short))
		Me._mult_6.Location = New System.Drawing.Point(352, 192)
		Me._mult_6.Name = "_mult_6"
		Me._mult_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_6.Size = New System.Drawing.Size(17, 25)
		Me._mult_6.TabIndex = 278
		Me._mult_6.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_6, "Click or press Enter to Display Multiplication Screen")
		Me._mult_6.UseVisualStyleBackColor = False
		Me._mult_6.Visible = False
		Me._mult_5.BackColor = System.Drawing.SystemColors.Control
		Me._mult_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_5, CType(5, Short))
		Me._mult_5.Location = New System.Drawing.Point(352, 168)
		Me._mult_5.Name = "_mult_5"
		Me._mult_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_5.Size = New System.Drawing.Size(17, 25)
		Me._mult_5.TabIndex = 277
		Me._mult_5.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_5, "Click or press Enter to Display Multiplication Screen")
		Me._mult_5.UseVisualStyleBackColor = False
		Me._mult_5.Visible = False
		Me._mult_4.BackColor = System.Drawing.SystemColors.Control
		Me._mult_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_4, CType(4, Short))
		Me._mult_4.Location = New System.Drawing.Point(352, 144)
		Me._mult_4.Name = "_mult_4"
		Me._mult_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_4.Size = New System.Drawing.Size(17, 25)
		Me._mult_4.TabIndex = 276
		Me._mult_4.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_4, "Click or press Enter to Display Multiplication Screen")
		Me._mult_4.UseVisualStyleBackColor = False
		Me._mult_4.Visible = False
		Me._mult_3.BackColor = System.Drawing.SystemColors.Control
		Me._mult_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_3, CType(3, Short))
		Me._mult_3.Location = New System.Drawing.Point(352, 120)
		Me._mult_3.Name = "_mult_3"
		Me._mult_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_3.Size = New System.Drawing.Size(17, 25)
		Me._mult_3.TabIndex = 275
		Me._mult_3.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_3, "Click or press Enter to Display Multiplication Screen")
		Me._mult_3.UseVisualStyleBackColor = False
		Me._mult_3.Visible = False
		Me._mult_2.BackColor = System.Drawing.SystemColors.Control
		Me._mult_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._mult_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mult_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mult.SetIndex(_mult_2, CType(2, Short))
		Me._mult_2.Location = New System.Drawing.Point(352, 96)
		Me._mult_2.Name = "_mult_2"
		Me._mult_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mult_2.Size = New System.Drawing.Size(17, 25)
		Me._mult_2.TabIndex = 274
		Me._mult_2.Text = "x"
		Me.ToolTip1.SetToolTip(Me._mult_2, "Click or press Enter to Display Multiplication Screen")
		Me._mult_2.UseVisualStyleBackColor = False
		Me._mult_2.Visible = False
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
	End Sub
#End Region 
End Class
