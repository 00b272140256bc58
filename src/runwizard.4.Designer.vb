Partial Friend Class runwizard
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.tabldspl = New System.Windows.Forms.Button
		Me._sel_7 = New System.Windows.Forms.Button
		Me._sel_6 = New System.Windows.Forms.Button
		Me._sel_5 = New System.Windows.Forms.Button
		Me._sel_4 = New System.Windows.Forms.Button
		Me._sel_3 = New System.Windows.Forms.Button
		Me._sel_2 = New System.Windows.Forms.Button
		Me._sel_1 = New System.Windows.Forms.Button
		Me.fileptr = New System.Windows.Forms.Button
		Me._sel_0 = New System.Windows.Forms.Button
		Me._del_0 = New System.Windows.Forms.Button
		Me._rep_0 = New System.Windows.Forms.Button
		Me.wruntime = New System.Windows.Forms.TextBox
		Me._HiperRB_7 = New System.Windows.Forms.Panel
		Me._HiperY_7 = New System.Windows.Forms.RadioButton
		Me._HiperN_7 = New System.Windows.Forms.RadioButton
		Me._HiperRB_6 = New System.Windows.Forms.Panel
		Me._HiperY_6 = New System.Windows.Forms.RadioButton
		Me._HiperN_6 = New System.Windows.Forms.RadioButton
		Me._HiperRB_5 = New System.Windows.Forms.Panel
		Me._HiperY_5 = New System.Windows.Forms.RadioButton
		Me._HiperN_5 = New System.Windows.Forms.RadioButton
		Me._HiperRB_4 = New System.Windows.Forms.Panel
		Me._HiperY_4 = New System.Windows.Forms.RadioButton
		Me._HiperN_4 = New System.Windows.Forms.RadioButton
		Me._HiperRB_3 = New System.Windows.Forms.Panel
		Me._HiperY_3 = New System.Windows.Forms.RadioButton
		Me._HiperN_3 = New System.Windows.Forms.RadioButton
		Me._HiperRB_2 = New System.Windows.Forms.Panel
		Me._HiperY_2 = New System.Windows.Forms.RadioButton
		Me._HiperN_2 = New System.Windows.Forms.RadioButton
		Me._HiperRB_1 = New System.Windows.Forms.Panel
		Me._HiperY_1 = New System.Windows.Forms.RadioButton
		Me._HiperN_1 = New System.Windows.Forms.RadioButton
		Me._HiperRB_0 = New System.Windows.Forms.Panel
		Me._HiperN_0 = New System.Windows.Forms.RadioButton
		Me._HiperY_0 = New System.Windows.Forms.RadioButton
		Me._label1_13 = New System.Windows.Forms.TextBox
		Me._cpunum_7 = New System.Windows.Forms.TextBox
		Me._cpunum_6 = New System.Windows.Forms.TextBox
		Me._cpunum_5 = New System.Windows.Forms.TextBox
		Me._cpunum_4 = New System.Windows.Forms.TextBox
		Me._cpunum_3 = New System.Windows.Forms.TextBox
		Me._cpunum_2 = New System.Windows.Forms.TextBox
		Me._cpunum_1 = New System.Windows.Forms.TextBox
		Me._cpunum_0 = New System.Windows.Forms.TextBox
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me.Help = New System.Windows.Forms.Button
		Me.numgr = New System.Windows.Forms.ComboBox
		Me.numyr = New System.Windows.Forms.ComboBox
		Me.period = New System.Windows.Forms.ComboBox
		Me._del_7 = New System.Windows.Forms.Button
		Me._rep_7 = New System.Windows.Forms.Button
		Me._NUMCPUS_7 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_7 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_7 = New System.Windows.Forms.TextBox
		Me._del_6 = New System.Windows.Forms.Button
		Me._rep_6 = New System.Windows.Forms.Button
		Me._NUMCPUS_6 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_6 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_6 = New System.Windows.Forms.TextBox
		Me._del_5 = New System.Windows.Forms.Button
		Me._rep_5 = New System.Windows.Forms.Button
		Me._NUMCPUS_5 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_5 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_5 = New System.Windows.Forms.TextBox
		Me._del_4 = New System.Windows.Forms.Button
		Me._rep_4 = New System.Windows.Forms.Button
		Me._NUMCPUS_4 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_4 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_4 = New System.Windows.Forms.TextBox
		Me._del_3 = New System.Windows.Forms.Button
		Me._rep_3 = New System.Windows.Forms.Button
		Me._NUMCPUS_3 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_3 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_3 = New System.Windows.Forms.TextBox
		Me._del_2 = New System.Windows.Forms.Button
		Me._rep_2 = New System.Windows.Forms.Button
		Me._NUMCPUS_2 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_2 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_2 = New System.Windows.Forms.TextBox
		Me._del_1 = New System.Windows.Forms.Button
		Me._rep_1 = New System.Windows.Forms.Button
		Me._NUMCPUS_1 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_1 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_1 = New System.Windows.Forms.TextBox
		Me.basename = New System.Windows.Forms.TextBox
		Me._NUMCPUS_0 = New System.Windows.Forms.TextBox
		Me._CPUSPEED_0 = New System.Windows.Forms.TextBox
		Me._CPUDESCR_0 = New System.Windows.Forms.TextBox
		Me.Run = New System.Windows.Forms.Button
		Me.cancel = New System.Windows.Forms.Button
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_10 = New System.Windows.Forms.TextBox
		Me._label1_11 = New System.Windows.Forms.TextBox
		Me._label1_12 = New System.Windows.Forms.TextBox
		Me.CPUDESCR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.CPUSPEED = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.HiperN = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.HiperRB = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.HiperY = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.NUMCPUS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.cpunum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.del = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.rep = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.sel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me._HiperRB_7.SuspendLayout()
		Me._HiperRB_6.SuspendLayout()
		Me._HiperRB_5.SuspendLayout()
		Me._HiperRB_4.SuspendLayout()
		Me._HiperRB_3.SuspendLayout()
		Me._HiperRB_2.SuspendLayout()
		Me._HiperRB_1.SuspendLayout()
		Me._HiperRB_0.SuspendLayout()
		CType(Me.CPUDESCR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CPUSPEED, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HiperN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HiperRB, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HiperY, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NUMCPUS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cpunum, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.del, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rep, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'tabldspl
		'
		Me.tabldspl.BackColor = System.Drawing.SystemColors.Control
		Me.tabldspl.Cursor = System.Windows.Forms.Cursors.Default
		Me.tabldspl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabldspl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tabldspl.Location = New System.Drawing.Point(456, 192)
		Me.tabldspl.Name = "tabldspl"
		Me.tabldspl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tabldspl.Size = New System.Drawing.Size(209, 25)
		Me.tabldspl.TabIndex = 19
		Me.tabldspl.Text = "Display/Change Growth Rates"
		Me.ToolTip1.SetToolTip(Me.tabldspl, "Displays and allows changes to Growth Rates")
		Me.tabldspl.UseVisualStyleBackColor = False
		'
		'_sel_7
		'
		Me._sel_7.BackColor = System.Drawing.SystemColors.Control
		Me._sel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_7, CType(7, Short))
		Me._sel_7.Location = New System.Drawing.Point(344, 456)
		Me._sel_7.Name = "_sel_7"
		Me._sel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_7.Size = New System.Drawing.Size(17, 25)
		Me._sel_7.TabIndex = 76
		Me._sel_7.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_7, "Click or press Enter to Select Processor from selection table")
		Me._sel_7.UseVisualStyleBackColor = False
		Me._sel_7.Visible = False
		'
		'_sel_6
		'
		Me._sel_6.BackColor = System.Drawing.SystemColors.Control
		Me._sel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_6, CType(6, Short))
		Me._sel_6.Location = New System.Drawing.Point(344, 432)
		Me._sel_6.Name = "_sel_6"
		Me._sel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_6.Size = New System.Drawing.Size(17, 25)
		Me._sel_6.TabIndex = 73
		Me._sel_6.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_6, "Click or press Enter to Select Processor from selection table")
		Me._sel_6.UseVisualStyleBackColor = False
		Me._sel_6.Visible = False
		'
		'_sel_5
		'
		Me._sel_5.BackColor = System.Drawing.SystemColors.Control
		Me._sel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_5, CType(5, Short))
		Me._sel_5.Location = New System.Drawing.Point(344, 408)
		Me._sel_5.Name = "_sel_5"
		Me._sel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_5.Size = New System.Drawing.Size(17, 25)
		Me._sel_5.TabIndex = 70
		Me._sel_5.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_5, "Click or press Enter to Select Processor from selection table")
		Me._sel_5.UseVisualStyleBackColor = False
		Me._sel_5.Visible = False
		'
		'_sel_4
		'
		Me._sel_4.BackColor = System.Drawing.SystemColors.Control
		Me._sel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_4, CType(4, Short))
		Me._sel_4.Location = New System.Drawing.Point(344, 384)
		Me._sel_4.Name = "_sel_4"
		Me._sel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_4.Size = New System.Drawing.Size(17, 25)
		Me._sel_4.TabIndex = 67
		Me._sel_4.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_4, "Click or press Enter to Select Processor from selection table")
		Me._sel_4.UseVisualStyleBackColor = False
		Me._sel_4.Visible = False
		'
		'_sel_3
		'
		Me._sel_3.BackColor = System.Drawing.SystemColors.Control
		Me._sel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_3, CType(3, Short))
		Me._sel_3.Location = New System.Drawing.Point(344, 360)
		Me._sel_3.Name = "_sel_3"
		Me._sel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_3.Size = New System.Drawing.Size(17, 25)
		Me._sel_3.TabIndex = 64
		Me._sel_3.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_3, "Click or press Enter to Select Processor from selection table")
		Me._sel_3.UseVisualStyleBackColor = False
		Me._sel_3.Visible = False
		'
		'_sel_2
		'
		Me._sel_2.BackColor = System.Drawing.SystemColors.Control
		Me._sel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_2, CType(2, Short))
		Me._sel_2.Location = New System.Drawing.Point(344, 336)
		Me._sel_2.Name = "_sel_2"
		Me._sel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_2.Size = New System.Drawing.Size(17, 25)
		Me._sel_2.TabIndex = 61
		Me._sel_2.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_2, "Click or press Enter to Select Processor from selection table")
		Me._sel_2.UseVisualStyleBackColor = False
		Me._sel_2.Visible = False
		'
		'_sel_1
		'
		Me._sel_1.BackColor = System.Drawing.SystemColors.Control
		Me._sel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_1, CType(1, Short))
		Me._sel_1.Location = New System.Drawing.Point(344, 312)
		Me._sel_1.Name = "_sel_1"
		Me._sel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_1.Size = New System.Drawing.Size(17, 25)
		Me._sel_1.TabIndex = 58
		Me._sel_1.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_1, "Click or press Enter to Select Processor from selection table")
		Me._sel_1.UseVisualStyleBackColor = False
		Me._sel_1.Visible = False
		'
		'fileptr
		'
		Me.fileptr.BackColor = System.Drawing.SystemColors.Control
		Me.fileptr.Cursor = System.Windows.Forms.Cursors.Default
		Me.fileptr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fileptr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.Location = New System.Drawing.Point(336, 88)
		Me.fileptr.Name = "fileptr"
		Me.fileptr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fileptr.Size = New System.Drawing.Size(17, 25)
		Me.fileptr.TabIndex = 3
		Me.fileptr.Text = "S"
		Me.ToolTip1.SetToolTip(Me.fileptr, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me.fileptr.UseVisualStyleBackColor = False
		'
		'_sel_0
		'
		Me._sel_0.BackColor = System.Drawing.SystemColors.Control
		Me._sel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._sel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.SetIndex(Me._sel_0, CType(0, Short))
		Me._sel_0.Location = New System.Drawing.Point(344, 288)
		Me._sel_0.Name = "_sel_0"
		Me._sel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sel_0.Size = New System.Drawing.Size(17, 25)
		Me._sel_0.TabIndex = 55
		Me._sel_0.Text = "S"
		Me.ToolTip1.SetToolTip(Me._sel_0, "Click or press Enter to Select Processor from selection table")
		Me._sel_0.UseVisualStyleBackColor = False
		'
		'_del_0
		'
		Me._del_0.BackColor = System.Drawing.SystemColors.Control
		Me._del_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_0, CType(0, Short))
		Me._del_0.Location = New System.Drawing.Point(32, 288)
		Me._del_0.Name = "_del_0"
		Me._del_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_0.Size = New System.Drawing.Size(17, 25)
		Me._del_0.TabIndex = 54
		Me._del_0.Text = "D"
		Me.ToolTip1.SetToolTip(Me._del_0, "Delete this Processor (except for the first)")
		Me._del_0.UseVisualStyleBackColor = False
		'
		'_rep_0
		'
		Me._rep_0.BackColor = System.Drawing.SystemColors.Control
		Me._rep_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_0, CType(0, Short))
		Me._rep_0.Location = New System.Drawing.Point(56, 288)
		Me._rep_0.Name = "_rep_0"
		Me._rep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_0.Size = New System.Drawing.Size(17, 25)
		Me._rep_0.TabIndex = 53
		Me._rep_0.Text = "R"
		Me.ToolTip1.SetToolTip(Me._rep_0, "Replcate this Processor (except for the last)")
		Me._rep_0.UseVisualStyleBackColor = False
		'
		'wruntime
		'
		Me.wruntime.AcceptsReturn = True
		Me.wruntime.BackColor = System.Drawing.SystemColors.Window
		Me.wruntime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.wruntime.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wruntime.ForeColor = System.Drawing.Color.Blue
		Me.wruntime.Location = New System.Drawing.Point(376, 88)
		Me.wruntime.MaxLength = 8
		Me.wruntime.Name = "wruntime"
		Me.wruntime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.wruntime.Size = New System.Drawing.Size(65, 25)
		Me.wruntime.TabIndex = 5
		Me.wruntime.Text = "200"
		Me.wruntime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.wruntime, "4 character SMFID")
		'
		'_HiperRB_7
		'
		Me._HiperRB_7.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_7.Controls.Add(Me._HiperY_7)
		Me._HiperRB_7.Controls.Add(Me._HiperN_7)
		Me._HiperRB_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_7, CType(7, Short))
		Me._HiperRB_7.Location = New System.Drawing.Point(632, 456)
		Me._HiperRB_7.Name = "_HiperRB_7"
		Me._HiperRB_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_7.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_7.TabIndex = 108
		'
		'_HiperY_7
		'
		Me._HiperY_7.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_7, CType(7, Short))
		Me._HiperY_7.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_7.Name = "_HiperY_7"
		Me._HiperY_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_7.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_7.TabIndex = 110
		Me._HiperY_7.TabStop = True
		Me._HiperY_7.Text = "Y"
		Me._HiperY_7.UseVisualStyleBackColor = False
		'
		'_HiperN_7
		'
		Me._HiperN_7.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_7, CType(7, Short))
		Me._HiperN_7.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_7.Name = "_HiperN_7"
		Me._HiperN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_7.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_7.TabIndex = 109
		Me._HiperN_7.TabStop = True
		Me._HiperN_7.Text = "N"
		Me._HiperN_7.UseVisualStyleBackColor = False
		'
		'_HiperRB_6
		'
		Me._HiperRB_6.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_6.Controls.Add(Me._HiperY_6)
		Me._HiperRB_6.Controls.Add(Me._HiperN_6)
		Me._HiperRB_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_6, CType(6, Short))
		Me._HiperRB_6.Location = New System.Drawing.Point(632, 432)
		Me._HiperRB_6.Name = "_HiperRB_6"
		Me._HiperRB_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_6.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_6.TabIndex = 105
		'
		'_HiperY_6
		'
		Me._HiperY_6.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_6, CType(6, Short))
		Me._HiperY_6.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_6.Name = "_HiperY_6"
		Me._HiperY_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_6.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_6.TabIndex = 107
		Me._HiperY_6.TabStop = True
		Me._HiperY_6.Text = "Y"
		Me._HiperY_6.UseVisualStyleBackColor = False
		'
		'_HiperN_6
		'
		Me._HiperN_6.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_6, CType(6, Short))
		Me._HiperN_6.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_6.Name = "_HiperN_6"
		Me._HiperN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_6.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_6.TabIndex = 106
		Me._HiperN_6.TabStop = True
		Me._HiperN_6.Text = "N"
		Me._HiperN_6.UseVisualStyleBackColor = False
		'
		'_HiperRB_5
		'
		Me._HiperRB_5.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_5.Controls.Add(Me._HiperY_5)
		Me._HiperRB_5.Controls.Add(Me._HiperN_5)
		Me._HiperRB_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_5, CType(5, Short))
		Me._HiperRB_5.Location = New System.Drawing.Point(632, 408)
		Me._HiperRB_5.Name = "_HiperRB_5"
		Me._HiperRB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_5.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_5.TabIndex = 102
		'
		'_HiperY_5
		'
		Me._HiperY_5.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_5, CType(5, Short))
		Me._HiperY_5.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_5.Name = "_HiperY_5"
		Me._HiperY_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_5.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_5.TabIndex = 104
		Me._HiperY_5.TabStop = True
		Me._HiperY_5.Text = "Y"
		Me._HiperY_5.UseVisualStyleBackColor = False
		'
		'_HiperN_5
		'
		Me._HiperN_5.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_5, CType(5, Short))
		Me._HiperN_5.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_5.Name = "_HiperN_5"
		Me._HiperN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_5.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_5.TabIndex = 103
		Me._HiperN_5.TabStop = True
		Me._HiperN_5.Text = "N"
		Me._HiperN_5.UseVisualStyleBackColor = False
		'
		'_HiperRB_4
		'
		Me._HiperRB_4.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_4.Controls.Add(Me._HiperY_4)
		Me._HiperRB_4.Controls.Add(Me._HiperN_4)
		Me._HiperRB_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_4, CType(4, Short))
		Me._HiperRB_4.Location = New System.Drawing.Point(632, 384)
		Me._HiperRB_4.Name = "_HiperRB_4"
		Me._HiperRB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_4.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_4.TabIndex = 99
		'
		'_HiperY_4
		'
		Me._HiperY_4.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_4, CType(4, Short))
		Me._HiperY_4.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_4.Name = "_HiperY_4"
		Me._HiperY_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_4.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_4.TabIndex = 101
		Me._HiperY_4.TabStop = True
		Me._HiperY_4.Text = "Y"
		Me._HiperY_4.UseVisualStyleBackColor = False
		'
		'_HiperN_4
		'
		Me._HiperN_4.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_4, CType(4, Short))
		Me._HiperN_4.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_4.Name = "_HiperN_4"
		Me._HiperN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_4.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_4.TabIndex = 100
		Me._HiperN_4.TabStop = True
		Me._HiperN_4.Text = "N"
		Me._HiperN_4.UseVisualStyleBackColor = False
		'
		'_HiperRB_3
		'
		Me._HiperRB_3.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_3.Controls.Add(Me._HiperY_3)
		Me._HiperRB_3.Controls.Add(Me._HiperN_3)
		Me._HiperRB_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_3, CType(3, Short))
		Me._HiperRB_3.Location = New System.Drawing.Point(632, 360)
		Me._HiperRB_3.Name = "_HiperRB_3"
		Me._HiperRB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_3.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_3.TabIndex = 96
		'
		'_HiperY_3
		'
		Me._HiperY_3.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_3, CType(3, Short))
		Me._HiperY_3.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_3.Name = "_HiperY_3"
		Me._HiperY_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_3.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_3.TabIndex = 98
		Me._HiperY_3.TabStop = True
		Me._HiperY_3.Text = "Y"
		Me._HiperY_3.UseVisualStyleBackColor = False
		'
		'_HiperN_3
		'
		Me._HiperN_3.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_3, CType(3, Short))
		Me._HiperN_3.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_3.Name = "_HiperN_3"
		Me._HiperN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_3.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_3.TabIndex = 97
		Me._HiperN_3.TabStop = True
		Me._HiperN_3.Text = "N"
		Me._HiperN_3.UseVisualStyleBackColor = False
		'
		'_HiperRB_2
		'
		Me._HiperRB_2.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_2.Controls.Add(Me._HiperY_2)
		Me._HiperRB_2.Controls.Add(Me._HiperN_2)
		Me._HiperRB_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_2, CType(2, Short))
		Me._HiperRB_2.Location = New System.Drawing.Point(632, 336)
		Me._HiperRB_2.Name = "_HiperRB_2"
		Me._HiperRB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_2.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_2.TabIndex = 93
		'
		'_HiperY_2
		'
		Me._HiperY_2.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_2, CType(2, Short))
		Me._HiperY_2.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_2.Name = "_HiperY_2"
		Me._HiperY_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_2.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_2.TabIndex = 95
		Me._HiperY_2.TabStop = True
		Me._HiperY_2.Text = "Y"
		Me._HiperY_2.UseVisualStyleBackColor = False
		'
		'_HiperN_2
		'
		Me._HiperN_2.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_2, CType(2, Short))
		Me._HiperN_2.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_2.Name = "_HiperN_2"
		Me._HiperN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_2.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_2.TabIndex = 94
		Me._HiperN_2.TabStop = True
		Me._HiperN_2.Text = "N"
		Me._HiperN_2.UseVisualStyleBackColor = False
		'
		'_HiperRB_1
		'
		Me._HiperRB_1.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_1.Controls.Add(Me._HiperY_1)
		Me._HiperRB_1.Controls.Add(Me._HiperN_1)
		Me._HiperRB_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_1, CType(1, Short))
		Me._HiperRB_1.Location = New System.Drawing.Point(632, 312)
		Me._HiperRB_1.Name = "_HiperRB_1"
		Me._HiperRB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_1.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_1.TabIndex = 90
		'
		'_HiperY_1
		'
		Me._HiperY_1.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_1, CType(1, Short))
		Me._HiperY_1.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_1.Name = "_HiperY_1"
		Me._HiperY_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_1.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_1.TabIndex = 92
		Me._HiperY_1.TabStop = True
		Me._HiperY_1.Text = "Y"
		Me._HiperY_1.UseVisualStyleBackColor = False
		'
		'_HiperN_1
		'
		Me._HiperN_1.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_1, CType(1, Short))
		Me._HiperN_1.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_1.Name = "_HiperN_1"
		Me._HiperN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_1.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_1.TabIndex = 91
		Me._HiperN_1.TabStop = True
		Me._HiperN_1.Text = "N"
		Me._HiperN_1.UseVisualStyleBackColor = False
		'
		'_HiperRB_0
		'
		Me._HiperRB_0.BackColor = System.Drawing.SystemColors.Control
		Me._HiperRB_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._HiperRB_0.Controls.Add(Me._HiperN_0)
		Me._HiperRB_0.Controls.Add(Me._HiperY_0)
		Me._HiperRB_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperRB_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperRB_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperRB.SetIndex(Me._HiperRB_0, CType(0, Short))
		Me._HiperRB_0.Location = New System.Drawing.Point(632, 288)
		Me._HiperRB_0.Name = "_HiperRB_0"
		Me._HiperRB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperRB_0.Size = New System.Drawing.Size(81, 24)
		Me._HiperRB_0.TabIndex = 87
		'
		'_HiperN_0
		'
		Me._HiperN_0.BackColor = System.Drawing.SystemColors.Control
		Me._HiperN_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperN_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperN_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperN.SetIndex(Me._HiperN_0, CType(0, Short))
		Me._HiperN_0.Location = New System.Drawing.Point(40, 0)
		Me._HiperN_0.Name = "_HiperN_0"
		Me._HiperN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperN_0.Size = New System.Drawing.Size(33, 17)
		Me._HiperN_0.TabIndex = 89
		Me._HiperN_0.TabStop = True
		Me._HiperN_0.Text = "N"
		Me._HiperN_0.UseVisualStyleBackColor = False
		'
		'_HiperY_0
		'
		Me._HiperY_0.BackColor = System.Drawing.SystemColors.Control
		Me._HiperY_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._HiperY_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HiperY_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HiperY.SetIndex(Me._HiperY_0, CType(0, Short))
		Me._HiperY_0.Location = New System.Drawing.Point(8, 0)
		Me._HiperY_0.Name = "_HiperY_0"
		Me._HiperY_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HiperY_0.Size = New System.Drawing.Size(33, 17)
		Me._HiperY_0.TabIndex = 88
		Me._HiperY_0.TabStop = True
		Me._HiperY_0.Text = "Y"
		Me._HiperY_0.UseVisualStyleBackColor = False
		'
		'_label1_13
		'
		Me._label1_13.AcceptsReturn = True
		Me._label1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_13.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_13.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_13, CType(13, Short))
		Me._label1_13.Location = New System.Drawing.Point(632, 264)
		Me._label1_13.MaxLength = 80
		Me._label1_13.Name = "_label1_13"
		Me._label1_13.ReadOnly = True
		Me._label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_13.Size = New System.Drawing.Size(105, 18)
		Me._label1_13.TabIndex = 86
		Me._label1_13.TabStop = False
		Me._label1_13.Text = "HiperDispatch"
		'
		'_cpunum_7
		'
		Me._cpunum_7.AcceptsReturn = True
		Me._cpunum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_7.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_7, CType(7, Short))
		Me._cpunum_7.Location = New System.Drawing.Point(96, 464)
		Me._cpunum_7.MaxLength = 80
		Me._cpunum_7.Name = "_cpunum_7"
		Me._cpunum_7.ReadOnly = True
		Me._cpunum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_7.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_7.TabIndex = 85
		Me._cpunum_7.TabStop = False
		Me._cpunum_7.Text = "8"
		Me._cpunum_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_6
		'
		Me._cpunum_6.AcceptsReturn = True
		Me._cpunum_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_6.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_6, CType(6, Short))
		Me._cpunum_6.Location = New System.Drawing.Point(96, 440)
		Me._cpunum_6.MaxLength = 80
		Me._cpunum_6.Name = "_cpunum_6"
		Me._cpunum_6.ReadOnly = True
		Me._cpunum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_6.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_6.TabIndex = 84
		Me._cpunum_6.TabStop = False
		Me._cpunum_6.Text = "7"
		Me._cpunum_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_5
		'
		Me._cpunum_5.AcceptsReturn = True
		Me._cpunum_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_5.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_5, CType(5, Short))
		Me._cpunum_5.Location = New System.Drawing.Point(96, 416)
		Me._cpunum_5.MaxLength = 80
		Me._cpunum_5.Name = "_cpunum_5"
		Me._cpunum_5.ReadOnly = True
		Me._cpunum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_5.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_5.TabIndex = 83
		Me._cpunum_5.TabStop = False
		Me._cpunum_5.Text = "6"
		Me._cpunum_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_4
		'
		Me._cpunum_4.AcceptsReturn = True
		Me._cpunum_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_4.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_4, CType(4, Short))
		Me._cpunum_4.Location = New System.Drawing.Point(96, 392)
		Me._cpunum_4.MaxLength = 80
		Me._cpunum_4.Name = "_cpunum_4"
		Me._cpunum_4.ReadOnly = True
		Me._cpunum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_4.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_4.TabIndex = 82
		Me._cpunum_4.TabStop = False
		Me._cpunum_4.Text = "5"
		Me._cpunum_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_3
		'
		Me._cpunum_3.AcceptsReturn = True
		Me._cpunum_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_3.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_3, CType(3, Short))
		Me._cpunum_3.Location = New System.Drawing.Point(96, 368)
		Me._cpunum_3.MaxLength = 80
		Me._cpunum_3.Name = "_cpunum_3"
		Me._cpunum_3.ReadOnly = True
		Me._cpunum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_3.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_3.TabIndex = 81
		Me._cpunum_3.TabStop = False
		Me._cpunum_3.Text = "4"
		Me._cpunum_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_2
		'
		Me._cpunum_2.AcceptsReturn = True
		Me._cpunum_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_2.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_2, CType(2, Short))
		Me._cpunum_2.Location = New System.Drawing.Point(96, 344)
		Me._cpunum_2.MaxLength = 80
		Me._cpunum_2.Name = "_cpunum_2"
		Me._cpunum_2.ReadOnly = True
		Me._cpunum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_2.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_2.TabIndex = 80
		Me._cpunum_2.TabStop = False
		Me._cpunum_2.Text = "3"
		Me._cpunum_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_1
		'
		Me._cpunum_1.AcceptsReturn = True
		Me._cpunum_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_1.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_1, CType(1, Short))
		Me._cpunum_1.Location = New System.Drawing.Point(96, 320)
		Me._cpunum_1.MaxLength = 80
		Me._cpunum_1.Name = "_cpunum_1"
		Me._cpunum_1.ReadOnly = True
		Me._cpunum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_1.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_1.TabIndex = 79
		Me._cpunum_1.TabStop = False
		Me._cpunum_1.Text = "2"
		Me._cpunum_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_cpunum_0
		'
		Me._cpunum_0.AcceptsReturn = True
		Me._cpunum_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._cpunum_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._cpunum_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._cpunum_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cpunum_0.ForeColor = System.Drawing.Color.Red
		Me.cpunum.SetIndex(Me._cpunum_0, CType(0, Short))
		Me._cpunum_0.Location = New System.Drawing.Point(96, 296)
		Me._cpunum_0.MaxLength = 80
		Me._cpunum_0.Name = "_cpunum_0"
		Me._cpunum_0.ReadOnly = True
		Me._cpunum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cpunum_0.Size = New System.Drawing.Size(33, 18)
		Me._cpunum_0.TabIndex = 78
		Me._cpunum_0.TabStop = False
		Me._cpunum_0.Text = "1"
		Me._cpunum_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label1_9
		'
		Me._label1_9.AcceptsReturn = True
		Me._label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_9.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_9.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_9, CType(9, Short))
		Me._label1_9.Location = New System.Drawing.Point(144, 264)
		Me._label1_9.MaxLength = 80
		Me._label1_9.Name = "_label1_9"
		Me._label1_9.ReadOnly = True
		Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_9.Size = New System.Drawing.Size(121, 18)
		Me._label1_9.TabIndex = 23
		Me._label1_9.TabStop = False
		Me._label1_9.Text = "CPU Description"
		'
		'_label1_8
		'
		Me._label1_8.AcceptsReturn = True
		Me._label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_8.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_8, CType(8, Short))
		Me._label1_8.Location = New System.Drawing.Point(96, 264)
		Me._label1_8.MaxLength = 80
		Me._label1_8.Name = "_label1_8"
		Me._label1_8.ReadOnly = True
		Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_8.Size = New System.Drawing.Size(57, 18)
		Me._label1_8.TabIndex = 22
		Me._label1_8.TabStop = False
		Me._label1_8.Text = "Proc #"
		'
		'_label1_7
		'
		Me._label1_7.AcceptsReturn = True
		Me._label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_7.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_7, CType(7, Short))
		Me._label1_7.Location = New System.Drawing.Point(32, 264)
		Me._label1_7.MaxLength = 80
		Me._label1_7.Name = "_label1_7"
		Me._label1_7.ReadOnly = True
		Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_7.Size = New System.Drawing.Size(57, 18)
		Me._label1_7.TabIndex = 21
		Me._label1_7.TabStop = False
		Me._label1_7.Text = "Del/Rep"
		'
		'_label1_6
		'
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_6, CType(6, Short))
		Me._label1_6.Location = New System.Drawing.Point(32, 232)
		Me._label1_6.MaxLength = 80
		Me._label1_6.Name = "_label1_6"
		Me._label1_6.ReadOnly = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.Size = New System.Drawing.Size(409, 18)
		Me._label1_6.TabIndex = 20
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Step 3: Select up to 8 Processors for Growth Scenarios"
		'
		'_label1_4
		'
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_4, CType(4, Short))
		Me._label1_4.Location = New System.Drawing.Point(144, 168)
		Me._label1_4.MaxLength = 80
		Me._label1_4.Name = "_label1_4"
		Me._label1_4.ReadOnly = True
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.Size = New System.Drawing.Size(113, 18)
		Me._label1_4.TabIndex = 15
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "# of Intervals (0-12)"
		'
		'_label1_3
		'
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(32, 168)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(97, 18)
		Me._label1_3.TabIndex = 13
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "Interval Type"
		'
		'_label1_1
		'
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(32, 56)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(313, 18)
		Me._label1_1.TabIndex = 1
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "Step 1: Select Configuration File for Baseline Model"
		'
		'_label1_0
		'
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(200, 16)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(433, 21)
		Me._label1_0.TabIndex = 0
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "Wizard for Generating Multiple Modeling Run Scenarios"
		'
		'Help
		'
		Me.Help.BackColor = System.Drawing.SystemColors.Control
		Me.Help.Cursor = System.Windows.Forms.Cursors.Default
		Me.Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Help.Location = New System.Drawing.Point(496, 504)
		Me.Help.Name = "Help"
		Me.Help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Help.Size = New System.Drawing.Size(73, 33)
		Me.Help.TabIndex = 52
		Me.Help.Text = "Help"
		Me.Help.UseVisualStyleBackColor = False
		'
		'numgr
		'
		Me.numgr.BackColor = System.Drawing.Color.White
		Me.numgr.Cursor = System.Windows.Forms.Cursors.Default
		Me.numgr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numgr.ForeColor = System.Drawing.Color.Blue
		Me.numgr.Location = New System.Drawing.Point(288, 192)
		Me.numgr.Name = "numgr"
		Me.numgr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numgr.Size = New System.Drawing.Size(41, 24)
		Me.numgr.TabIndex = 18
		Me.numgr.Text = "Combo1"
		'
		'numyr
		'
		Me.numyr.BackColor = System.Drawing.Color.White
		Me.numyr.Cursor = System.Windows.Forms.Cursors.Default
		Me.numyr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numyr.ForeColor = System.Drawing.Color.Blue
		Me.numyr.Location = New System.Drawing.Point(176, 192)
		Me.numyr.Name = "numyr"
		Me.numyr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numyr.Size = New System.Drawing.Size(41, 24)
		Me.numyr.TabIndex = 16
		Me.numyr.Text = "Combo1"
		'
		'period
		'
		Me.period.BackColor = System.Drawing.Color.White
		Me.period.Cursor = System.Windows.Forms.Cursors.Default
		Me.period.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.period.ForeColor = System.Drawing.Color.Blue
		Me.period.Location = New System.Drawing.Point(32, 192)
		Me.period.Name = "period"
		Me.period.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.period.Size = New System.Drawing.Size(89, 24)
		Me.period.TabIndex = 14
		Me.period.Text = "Combo1"
		'
		'_del_7
		'
		Me._del_7.BackColor = System.Drawing.SystemColors.Control
		Me._del_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_7, CType(7, Short))
		Me._del_7.Location = New System.Drawing.Point(32, 456)
		Me._del_7.Name = "_del_7"
		Me._del_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_7.Size = New System.Drawing.Size(17, 25)
		Me._del_7.TabIndex = 75
		Me._del_7.Text = "D"
		Me._del_7.UseVisualStyleBackColor = False
		Me._del_7.Visible = False
		'
		'_rep_7
		'
		Me._rep_7.BackColor = System.Drawing.SystemColors.Control
		Me._rep_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_7, CType(7, Short))
		Me._rep_7.Location = New System.Drawing.Point(56, 456)
		Me._rep_7.Name = "_rep_7"
		Me._rep_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_7.Size = New System.Drawing.Size(17, 25)
		Me._rep_7.TabIndex = 74
		Me._rep_7.Text = "R"
		Me._rep_7.UseVisualStyleBackColor = False
		Me._rep_7.Visible = False
		'
		'_NUMCPUS_7
		'
		Me._NUMCPUS_7.AcceptsReturn = True
		Me._NUMCPUS_7.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_7.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_7, CType(7, Short))
		Me._NUMCPUS_7.Location = New System.Drawing.Point(504, 456)
		Me._NUMCPUS_7.MaxLength = 2
		Me._NUMCPUS_7.Name = "_NUMCPUS_7"
		Me._NUMCPUS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_7.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_7.TabIndex = 49
		Me._NUMCPUS_7.Text = "6"
		Me._NUMCPUS_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_7
		'
		Me._CPUSPEED_7.AcceptsReturn = True
		Me._CPUSPEED_7.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_7.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_7, CType(7, Short))
		Me._CPUSPEED_7.Location = New System.Drawing.Point(376, 456)
		Me._CPUSPEED_7.MaxLength = 8
		Me._CPUSPEED_7.Name = "_CPUSPEED_7"
		Me._CPUSPEED_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_7.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_7.TabIndex = 48
		Me._CPUSPEED_7.Text = "Text1"
		Me._CPUSPEED_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_7
		'
		Me._CPUDESCR_7.AcceptsReturn = True
		Me._CPUDESCR_7.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_7.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_7, CType(7, Short))
		Me._CPUDESCR_7.Location = New System.Drawing.Point(144, 456)
		Me._CPUDESCR_7.MaxLength = 40
		Me._CPUDESCR_7.Name = "_CPUDESCR_7"
		Me._CPUDESCR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_7.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_7.TabIndex = 47
		Me._CPUDESCR_7.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_6
		'
		Me._del_6.BackColor = System.Drawing.SystemColors.Control
		Me._del_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_6, CType(6, Short))
		Me._del_6.Location = New System.Drawing.Point(32, 432)
		Me._del_6.Name = "_del_6"
		Me._del_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_6.Size = New System.Drawing.Size(17, 25)
		Me._del_6.TabIndex = 72
		Me._del_6.Text = "D"
		Me._del_6.UseVisualStyleBackColor = False
		Me._del_6.Visible = False
		'
		'_rep_6
		'
		Me._rep_6.BackColor = System.Drawing.SystemColors.Control
		Me._rep_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_6, CType(6, Short))
		Me._rep_6.Location = New System.Drawing.Point(56, 432)
		Me._rep_6.Name = "_rep_6"
		Me._rep_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_6.Size = New System.Drawing.Size(17, 25)
		Me._rep_6.TabIndex = 71
		Me._rep_6.Text = "R"
		Me._rep_6.UseVisualStyleBackColor = False
		Me._rep_6.Visible = False
		'
		'_NUMCPUS_6
		'
		Me._NUMCPUS_6.AcceptsReturn = True
		Me._NUMCPUS_6.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_6.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_6, CType(6, Short))
		Me._NUMCPUS_6.Location = New System.Drawing.Point(504, 432)
		Me._NUMCPUS_6.MaxLength = 2
		Me._NUMCPUS_6.Name = "_NUMCPUS_6"
		Me._NUMCPUS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_6.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_6.TabIndex = 46
		Me._NUMCPUS_6.Text = "6"
		Me._NUMCPUS_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_6
		'
		Me._CPUSPEED_6.AcceptsReturn = True
		Me._CPUSPEED_6.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_6.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_6, CType(6, Short))
		Me._CPUSPEED_6.Location = New System.Drawing.Point(376, 432)
		Me._CPUSPEED_6.MaxLength = 8
		Me._CPUSPEED_6.Name = "_CPUSPEED_6"
		Me._CPUSPEED_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_6.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_6.TabIndex = 45
		Me._CPUSPEED_6.Text = "Text1"
		Me._CPUSPEED_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_6
		'
		Me._CPUDESCR_6.AcceptsReturn = True
		Me._CPUDESCR_6.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_6.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_6, CType(6, Short))
		Me._CPUDESCR_6.Location = New System.Drawing.Point(144, 432)
		Me._CPUDESCR_6.MaxLength = 40
		Me._CPUDESCR_6.Name = "_CPUDESCR_6"
		Me._CPUDESCR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_6.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_6.TabIndex = 44
		Me._CPUDESCR_6.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_5
		'
		Me._del_5.BackColor = System.Drawing.SystemColors.Control
		Me._del_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_5, CType(5, Short))
		Me._del_5.Location = New System.Drawing.Point(32, 408)
		Me._del_5.Name = "_del_5"
		Me._del_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_5.Size = New System.Drawing.Size(17, 25)
		Me._del_5.TabIndex = 69
		Me._del_5.Text = "D"
		Me._del_5.UseVisualStyleBackColor = False
		Me._del_5.Visible = False
		'
		'_rep_5
		'
		Me._rep_5.BackColor = System.Drawing.SystemColors.Control
		Me._rep_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_5, CType(5, Short))
		Me._rep_5.Location = New System.Drawing.Point(56, 408)
		Me._rep_5.Name = "_rep_5"
		Me._rep_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_5.Size = New System.Drawing.Size(17, 25)
		Me._rep_5.TabIndex = 68
		Me._rep_5.Text = "R"
		Me._rep_5.UseVisualStyleBackColor = False
		Me._rep_5.Visible = False
		'
		'_NUMCPUS_5
		'
		Me._NUMCPUS_5.AcceptsReturn = True
		Me._NUMCPUS_5.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_5.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_5, CType(5, Short))
		Me._NUMCPUS_5.Location = New System.Drawing.Point(504, 408)
		Me._NUMCPUS_5.MaxLength = 2
		Me._NUMCPUS_5.Name = "_NUMCPUS_5"
		Me._NUMCPUS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_5.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_5.TabIndex = 43
		Me._NUMCPUS_5.Text = "6"
		Me._NUMCPUS_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_5
		'
		Me._CPUSPEED_5.AcceptsReturn = True
		Me._CPUSPEED_5.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_5.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_5, CType(5, Short))
		Me._CPUSPEED_5.Location = New System.Drawing.Point(376, 408)
		Me._CPUSPEED_5.MaxLength = 8
		Me._CPUSPEED_5.Name = "_CPUSPEED_5"
		Me._CPUSPEED_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_5.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_5.TabIndex = 42
		Me._CPUSPEED_5.Text = "Text1"
		Me._CPUSPEED_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_5
		'
		Me._CPUDESCR_5.AcceptsReturn = True
		Me._CPUDESCR_5.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_5.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_5, CType(5, Short))
		Me._CPUDESCR_5.Location = New System.Drawing.Point(144, 408)
		Me._CPUDESCR_5.MaxLength = 40
		Me._CPUDESCR_5.Name = "_CPUDESCR_5"
		Me._CPUDESCR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_5.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_5.TabIndex = 41
		Me._CPUDESCR_5.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_4
		'
		Me._del_4.BackColor = System.Drawing.SystemColors.Control
		Me._del_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_4, CType(4, Short))
		Me._del_4.Location = New System.Drawing.Point(32, 384)
		Me._del_4.Name = "_del_4"
		Me._del_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_4.Size = New System.Drawing.Size(17, 25)
		Me._del_4.TabIndex = 66
		Me._del_4.Text = "D"
		Me._del_4.UseVisualStyleBackColor = False
		Me._del_4.Visible = False
		'
		'_rep_4
		'
		Me._rep_4.BackColor = System.Drawing.SystemColors.Control
		Me._rep_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_4, CType(4, Short))
		Me._rep_4.Location = New System.Drawing.Point(56, 384)
		Me._rep_4.Name = "_rep_4"
		Me._rep_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_4.Size = New System.Drawing.Size(17, 25)
		Me._rep_4.TabIndex = 65
		Me._rep_4.Text = "R"
		Me._rep_4.UseVisualStyleBackColor = False
		Me._rep_4.Visible = False
		'
		'_NUMCPUS_4
		'
		Me._NUMCPUS_4.AcceptsReturn = True
		Me._NUMCPUS_4.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_4.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_4, CType(4, Short))
		Me._NUMCPUS_4.Location = New System.Drawing.Point(504, 384)
		Me._NUMCPUS_4.MaxLength = 2
		Me._NUMCPUS_4.Name = "_NUMCPUS_4"
		Me._NUMCPUS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_4.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_4.TabIndex = 40
		Me._NUMCPUS_4.Text = "6"
		Me._NUMCPUS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_4
		'
		Me._CPUSPEED_4.AcceptsReturn = True
		Me._CPUSPEED_4.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_4.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_4, CType(4, Short))
		Me._CPUSPEED_4.Location = New System.Drawing.Point(376, 384)
		Me._CPUSPEED_4.MaxLength = 8
		Me._CPUSPEED_4.Name = "_CPUSPEED_4"
		Me._CPUSPEED_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_4.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_4.TabIndex = 39
		Me._CPUSPEED_4.Text = "Text1"
		Me._CPUSPEED_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_4
		'
		Me._CPUDESCR_4.AcceptsReturn = True
		Me._CPUDESCR_4.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_4.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_4, CType(4, Short))
		Me._CPUDESCR_4.Location = New System.Drawing.Point(144, 384)
		Me._CPUDESCR_4.MaxLength = 40
		Me._CPUDESCR_4.Name = "_CPUDESCR_4"
		Me._CPUDESCR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_4.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_4.TabIndex = 38
		Me._CPUDESCR_4.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_3
		'
		Me._del_3.BackColor = System.Drawing.SystemColors.Control
		Me._del_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_3, CType(3, Short))
		Me._del_3.Location = New System.Drawing.Point(32, 360)
		Me._del_3.Name = "_del_3"
		Me._del_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_3.Size = New System.Drawing.Size(17, 25)
		Me._del_3.TabIndex = 63
		Me._del_3.Text = "D"
		Me._del_3.UseVisualStyleBackColor = False
		Me._del_3.Visible = False
		'
		'_rep_3
		'
		Me._rep_3.BackColor = System.Drawing.SystemColors.Control
		Me._rep_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_3, CType(3, Short))
		Me._rep_3.Location = New System.Drawing.Point(56, 360)
		Me._rep_3.Name = "_rep_3"
		Me._rep_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_3.Size = New System.Drawing.Size(17, 25)
		Me._rep_3.TabIndex = 62
		Me._rep_3.Text = "R"
		Me._rep_3.UseVisualStyleBackColor = False
		Me._rep_3.Visible = False
		'
		'_NUMCPUS_3
		'
		Me._NUMCPUS_3.AcceptsReturn = True
		Me._NUMCPUS_3.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_3.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_3, CType(3, Short))
		Me._NUMCPUS_3.Location = New System.Drawing.Point(504, 360)
		Me._NUMCPUS_3.MaxLength = 2
		Me._NUMCPUS_3.Name = "_NUMCPUS_3"
		Me._NUMCPUS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_3.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_3.TabIndex = 37
		Me._NUMCPUS_3.Text = "6"
		Me._NUMCPUS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_3
		'
		Me._CPUSPEED_3.AcceptsReturn = True
		Me._CPUSPEED_3.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_3.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_3, CType(3, Short))
		Me._CPUSPEED_3.Location = New System.Drawing.Point(376, 360)
		Me._CPUSPEED_3.MaxLength = 8
		Me._CPUSPEED_3.Name = "_CPUSPEED_3"
		Me._CPUSPEED_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_3.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_3.TabIndex = 36
		Me._CPUSPEED_3.Text = "Text1"
		Me._CPUSPEED_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_3
		'
		Me._CPUDESCR_3.AcceptsReturn = True
		Me._CPUDESCR_3.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_3.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_3, CType(3, Short))
		Me._CPUDESCR_3.Location = New System.Drawing.Point(144, 360)
		Me._CPUDESCR_3.MaxLength = 40
		Me._CPUDESCR_3.Name = "_CPUDESCR_3"
		Me._CPUDESCR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_3.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_3.TabIndex = 35
		Me._CPUDESCR_3.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_2
		'
		Me._del_2.BackColor = System.Drawing.SystemColors.Control
		Me._del_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_2, CType(2, Short))
		Me._del_2.Location = New System.Drawing.Point(32, 336)
		Me._del_2.Name = "_del_2"
		Me._del_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_2.Size = New System.Drawing.Size(17, 25)
		Me._del_2.TabIndex = 60
		Me._del_2.Text = "D"
		Me._del_2.UseVisualStyleBackColor = False
		Me._del_2.Visible = False
		'
		'_rep_2
		'
		Me._rep_2.BackColor = System.Drawing.SystemColors.Control
		Me._rep_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_2, CType(2, Short))
		Me._rep_2.Location = New System.Drawing.Point(56, 336)
		Me._rep_2.Name = "_rep_2"
		Me._rep_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_2.Size = New System.Drawing.Size(17, 25)
		Me._rep_2.TabIndex = 59
		Me._rep_2.Text = "R"
		Me._rep_2.UseVisualStyleBackColor = False
		Me._rep_2.Visible = False
		'
		'_NUMCPUS_2
		'
		Me._NUMCPUS_2.AcceptsReturn = True
		Me._NUMCPUS_2.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_2.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_2, CType(2, Short))
		Me._NUMCPUS_2.Location = New System.Drawing.Point(504, 336)
		Me._NUMCPUS_2.MaxLength = 2
		Me._NUMCPUS_2.Name = "_NUMCPUS_2"
		Me._NUMCPUS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_2.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_2.TabIndex = 34
		Me._NUMCPUS_2.Text = "6"
		Me._NUMCPUS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_2
		'
		Me._CPUSPEED_2.AcceptsReturn = True
		Me._CPUSPEED_2.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_2.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_2, CType(2, Short))
		Me._CPUSPEED_2.Location = New System.Drawing.Point(376, 336)
		Me._CPUSPEED_2.MaxLength = 8
		Me._CPUSPEED_2.Name = "_CPUSPEED_2"
		Me._CPUSPEED_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_2.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_2.TabIndex = 33
		Me._CPUSPEED_2.Text = "Text1"
		Me._CPUSPEED_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_2
		'
		Me._CPUDESCR_2.AcceptsReturn = True
		Me._CPUDESCR_2.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_2.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_2, CType(2, Short))
		Me._CPUDESCR_2.Location = New System.Drawing.Point(144, 336)
		Me._CPUDESCR_2.MaxLength = 40
		Me._CPUDESCR_2.Name = "_CPUDESCR_2"
		Me._CPUDESCR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_2.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_2.TabIndex = 32
		Me._CPUDESCR_2.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_del_1
		'
		Me._del_1.BackColor = System.Drawing.SystemColors.Control
		Me._del_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._del_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._del_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.del.SetIndex(Me._del_1, CType(1, Short))
		Me._del_1.Location = New System.Drawing.Point(32, 312)
		Me._del_1.Name = "_del_1"
		Me._del_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._del_1.Size = New System.Drawing.Size(17, 25)
		Me._del_1.TabIndex = 57
		Me._del_1.Text = "D"
		Me._del_1.UseVisualStyleBackColor = False
		Me._del_1.Visible = False
		'
		'_rep_1
		'
		Me._rep_1.BackColor = System.Drawing.SystemColors.Control
		Me._rep_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._rep_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._rep_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rep.SetIndex(Me._rep_1, CType(1, Short))
		Me._rep_1.Location = New System.Drawing.Point(56, 312)
		Me._rep_1.Name = "_rep_1"
		Me._rep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._rep_1.Size = New System.Drawing.Size(17, 25)
		Me._rep_1.TabIndex = 56
		Me._rep_1.Text = "R"
		Me._rep_1.UseVisualStyleBackColor = False
		Me._rep_1.Visible = False
		'
		'_NUMCPUS_1
		'
		Me._NUMCPUS_1.AcceptsReturn = True
		Me._NUMCPUS_1.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_1.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_1, CType(1, Short))
		Me._NUMCPUS_1.Location = New System.Drawing.Point(504, 312)
		Me._NUMCPUS_1.MaxLength = 2
		Me._NUMCPUS_1.Name = "_NUMCPUS_1"
		Me._NUMCPUS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_1.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_1.TabIndex = 31
		Me._NUMCPUS_1.Text = "6"
		Me._NUMCPUS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_1
		'
		Me._CPUSPEED_1.AcceptsReturn = True
		Me._CPUSPEED_1.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_1.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_1, CType(1, Short))
		Me._CPUSPEED_1.Location = New System.Drawing.Point(376, 312)
		Me._CPUSPEED_1.MaxLength = 8
		Me._CPUSPEED_1.Name = "_CPUSPEED_1"
		Me._CPUSPEED_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_1.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_1.TabIndex = 30
		Me._CPUSPEED_1.Text = "Text1"
		Me._CPUSPEED_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_1
		'
		Me._CPUDESCR_1.AcceptsReturn = True
		Me._CPUDESCR_1.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_1.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_1, CType(1, Short))
		Me._CPUDESCR_1.Location = New System.Drawing.Point(144, 312)
		Me._CPUDESCR_1.MaxLength = 40
		Me._CPUDESCR_1.Name = "_CPUDESCR_1"
		Me._CPUDESCR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_1.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_1.TabIndex = 29
		Me._CPUDESCR_1.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'basename
		'
		Me.basename.AcceptsReturn = True
		Me.basename.BackColor = System.Drawing.SystemColors.Window
		Me.basename.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.basename.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.basename.ForeColor = System.Drawing.Color.Blue
		Me.basename.Location = New System.Drawing.Point(32, 88)
		Me.basename.MaxLength = 0
		Me.basename.Name = "basename"
		Me.basename.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.basename.Size = New System.Drawing.Size(305, 25)
		Me.basename.TabIndex = 2
		Me.basename.Text = "Text1"
		'
		'_NUMCPUS_0
		'
		Me._NUMCPUS_0.AcceptsReturn = True
		Me._NUMCPUS_0.BackColor = System.Drawing.SystemColors.Window
		Me._NUMCPUS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._NUMCPUS_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NUMCPUS_0.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.SetIndex(Me._NUMCPUS_0, CType(0, Short))
		Me._NUMCPUS_0.Location = New System.Drawing.Point(504, 288)
		Me._NUMCPUS_0.MaxLength = 2
		Me._NUMCPUS_0.Name = "_NUMCPUS_0"
		Me._NUMCPUS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NUMCPUS_0.Size = New System.Drawing.Size(65, 25)
		Me._NUMCPUS_0.TabIndex = 28
		Me._NUMCPUS_0.Text = "6"
		Me._NUMCPUS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUSPEED_0
		'
		Me._CPUSPEED_0.AcceptsReturn = True
		Me._CPUSPEED_0.BackColor = System.Drawing.SystemColors.Window
		Me._CPUSPEED_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUSPEED_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUSPEED_0.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.SetIndex(Me._CPUSPEED_0, CType(0, Short))
		Me._CPUSPEED_0.Location = New System.Drawing.Point(376, 288)
		Me._CPUSPEED_0.MaxLength = 8
		Me._CPUSPEED_0.Name = "_CPUSPEED_0"
		Me._CPUSPEED_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUSPEED_0.Size = New System.Drawing.Size(65, 25)
		Me._CPUSPEED_0.TabIndex = 27
		Me._CPUSPEED_0.Text = "Text1"
		Me._CPUSPEED_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CPUDESCR_0
		'
		Me._CPUDESCR_0.AcceptsReturn = True
		Me._CPUDESCR_0.BackColor = System.Drawing.SystemColors.Window
		Me._CPUDESCR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._CPUDESCR_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CPUDESCR_0.ForeColor = System.Drawing.Color.Blue
		Me.CPUDESCR.SetIndex(Me._CPUDESCR_0, CType(0, Short))
		Me._CPUDESCR_0.Location = New System.Drawing.Point(144, 288)
		Me._CPUDESCR_0.MaxLength = 40
		Me._CPUDESCR_0.Name = "_CPUDESCR_0"
		Me._CPUDESCR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CPUDESCR_0.Size = New System.Drawing.Size(200, 25)
		Me._CPUDESCR_0.TabIndex = 26
		Me._CPUDESCR_0.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'Run
		'
		Me.Run.BackColor = System.Drawing.SystemColors.Control
		Me.Run.Cursor = System.Windows.Forms.Cursors.Default
		Me.Run.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Run.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Run.Location = New System.Drawing.Point(256, 504)
		Me.Run.Name = "Run"
		Me.Run.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Run.Size = New System.Drawing.Size(73, 33)
		Me.Run.TabIndex = 50
		Me.Run.Text = "Run"
		Me.Run.UseVisualStyleBackColor = False
		'
		'cancel
		'
		Me.cancel.BackColor = System.Drawing.SystemColors.Control
		Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cancel.Location = New System.Drawing.Point(376, 504)
		Me.cancel.Name = "cancel"
		Me.cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cancel.Size = New System.Drawing.Size(73, 33)
		Me.cancel.TabIndex = 51
		Me.cancel.Text = "Cancel"
		Me.cancel.UseVisualStyleBackColor = False
		'
		'_label1_2
		'
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(32, 136)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(409, 18)
		Me._label1_2.TabIndex = 12
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "Step 2: Select Interval Type and Growth Rates for each Interval"
		'
		'_label1_5
		'
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_5, CType(5, Short))
		Me._label1_5.Location = New System.Drawing.Point(272, 168)
		Me._label1_5.MaxLength = 80
		Me._label1_5.Name = "_label1_5"
		Me._label1_5.ReadOnly = True
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.Size = New System.Drawing.Size(153, 18)
		Me._label1_5.TabIndex = 17
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "# of Growth Rates (0-12)"
		'
		'_label1_10
		'
		Me._label1_10.AcceptsReturn = True
		Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_10.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_10.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_10, CType(10, Short))
		Me._label1_10.Location = New System.Drawing.Point(376, 264)
		Me._label1_10.MaxLength = 80
		Me._label1_10.Name = "_label1_10"
		Me._label1_10.ReadOnly = True
		Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_10.Size = New System.Drawing.Size(121, 18)
		Me._label1_10.TabIndex = 24
		Me._label1_10.TabStop = False
		Me._label1_10.Text = "CPU Speeds (mips)"
		'
		'_label1_11
		'
		Me._label1_11.AcceptsReturn = True
		Me._label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_11.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_11.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_11, CType(11, Short))
		Me._label1_11.Location = New System.Drawing.Point(504, 264)
		Me._label1_11.MaxLength = 80
		Me._label1_11.Name = "_label1_11"
		Me._label1_11.ReadOnly = True
		Me._label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_11.Size = New System.Drawing.Size(105, 18)
		Me._label1_11.TabIndex = 25
		Me._label1_11.TabStop = False
		Me._label1_11.Text = "# Of CPUs (1-64)"
		'
		'_label1_12
		'
		Me._label1_12.AcceptsReturn = True
		Me._label1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_12.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_12.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_12, CType(12, Short))
		Me._label1_12.Location = New System.Drawing.Point(376, 64)
		Me._label1_12.MaxLength = 80
		Me._label1_12.Name = "_label1_12"
		Me._label1_12.ReadOnly = True
		Me._label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_12.Size = New System.Drawing.Size(161, 18)
		Me._label1_12.TabIndex = 4
		Me._label1_12.TabStop = False
		Me._label1_12.Text = "Model Run Time (seconds)"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(-2, 43)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(1020, 1)
		Me.Label4.TabIndex = 109
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(-2, 128)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(1020, 1)
		Me.Label2.TabIndex = 110
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(-2, 228)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(1020, 1)
		Me.Label3.TabIndex = 111
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(-2, 500)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(1020, 1)
		Me.Label5.TabIndex = 112
		'
		'runwizard
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1015, 582)
		Me.Controls.Add(Me._HiperRB_7)
		Me.Controls.Add(Me._HiperRB_6)
		Me.Controls.Add(Me._HiperRB_5)
		Me.Controls.Add(Me._HiperRB_4)
		Me.Controls.Add(Me._HiperRB_3)
		Me.Controls.Add(Me._HiperRB_2)
		Me.Controls.Add(Me._HiperRB_1)
		Me.Controls.Add(Me._HiperRB_0)
		Me.Controls.Add(Me._label1_13)
		Me.Controls.Add(Me._cpunum_7)
		Me.Controls.Add(Me._cpunum_6)
		Me.Controls.Add(Me._cpunum_5)
		Me.Controls.Add(Me._cpunum_4)
		Me.Controls.Add(Me._cpunum_3)
		Me.Controls.Add(Me._cpunum_2)
		Me.Controls.Add(Me._cpunum_1)
		Me.Controls.Add(Me._cpunum_0)
		Me.Controls.Add(Me._label1_9)
		Me.Controls.Add(Me._label1_8)
		Me.Controls.Add(Me._label1_7)
		Me.Controls.Add(Me._label1_6)
		Me.Controls.Add(Me._label1_4)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me.Help)
		Me.Controls.Add(Me.numgr)
		Me.Controls.Add(Me.numyr)
		Me.Controls.Add(Me.tabldspl)
		Me.Controls.Add(Me.period)
		Me.Controls.Add(Me._sel_7)
		Me.Controls.Add(Me._del_7)
		Me.Controls.Add(Me._rep_7)
		Me.Controls.Add(Me._NUMCPUS_7)
		Me.Controls.Add(Me._CPUSPEED_7)
		Me.Controls.Add(Me._CPUDESCR_7)
		Me.Controls.Add(Me._sel_6)
		Me.Controls.Add(Me._del_6)
		Me.Controls.Add(Me._rep_6)
		Me.Controls.Add(Me._NUMCPUS_6)
		Me.Controls.Add(Me._CPUSPEED_6)
		Me.Controls.Add(Me._CPUDESCR_6)
		Me.Controls.Add(Me._sel_5)
		Me.Controls.Add(Me._del_5)
		Me.Controls.Add(Me._rep_5)
		Me.Controls.Add(Me._NUMCPUS_5)
		Me.Controls.Add(Me._CPUSPEED_5)
		Me.Controls.Add(Me._CPUDESCR_5)
		Me.Controls.Add(Me._sel_4)
		Me.Controls.Add(Me._del_4)
		Me.Controls.Add(Me._rep_4)
		Me.Controls.Add(Me._NUMCPUS_4)
		Me.Controls.Add(Me._CPUSPEED_4)
		Me.Controls.Add(Me._CPUDESCR_4)
		Me.Controls.Add(Me._sel_3)
		Me.Controls.Add(Me._del_3)
		Me.Controls.Add(Me._rep_3)
		Me.Controls.Add(Me._NUMCPUS_3)
		Me.Controls.Add(Me._CPUSPEED_3)
		Me.Controls.Add(Me._CPUDESCR_3)
		Me.Controls.Add(Me._sel_2)
		Me.Controls.Add(Me._del_2)
		Me.Controls.Add(Me._rep_2)
		Me.Controls.Add(Me._NUMCPUS_2)
		Me.Controls.Add(Me._CPUSPEED_2)
		Me.Controls.Add(Me._CPUDESCR_2)
		Me.Controls.Add(Me._sel_1)
		Me.Controls.Add(Me._del_1)
		Me.Controls.Add(Me._rep_1)
		Me.Controls.Add(Me._NUMCPUS_1)
		Me.Controls.Add(Me._CPUSPEED_1)
		Me.Controls.Add(Me._CPUDESCR_1)
		Me.Controls.Add(Me.basename)
		Me.Controls.Add(Me.fileptr)
		Me.Controls.Add(Me._sel_0)
		Me.Controls.Add(Me._del_0)
		Me.Controls.Add(Me._rep_0)
		Me.Controls.Add(Me._NUMCPUS_0)
		Me.Controls.Add(Me._CPUSPEED_0)
		Me.Controls.Add(Me._CPUDESCR_0)
		Me.Controls.Add(Me.Run)
		Me.Controls.Add(Me.cancel)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me._label1_10)
		Me.Controls.Add(Me._label1_11)
		Me.Controls.Add(Me.wruntime)
		Me.Controls.Add(Me._label1_12)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(83, 72)
		Me.Name = "runwizard"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Run Wizard"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._HiperRB_7.ResumeLayout(False)
		Me._HiperRB_6.ResumeLayout(False)
		Me._HiperRB_5.ResumeLayout(False)
		Me._HiperRB_4.ResumeLayout(False)
		Me._HiperRB_3.ResumeLayout(False)
		Me._HiperRB_2.ResumeLayout(False)
		Me._HiperRB_1.ResumeLayout(False)
		Me._HiperRB_0.ResumeLayout(False)
		CType(Me.CPUDESCR, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CPUSPEED, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HiperN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HiperRB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HiperY, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NUMCPUS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cpunum, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.del, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rep, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sel, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
