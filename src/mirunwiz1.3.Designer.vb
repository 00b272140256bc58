Partial Class mirunwiz1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.maxmiss = New System.Windows.Forms.TextBox
		Me.iprocdspl = New System.Windows.Forms.Button
		Me.zprocdspl = New System.Windows.Forms.Button
		Me.procdspl = New System.Windows.Forms.Button
		Me._infptr_9 = New System.Windows.Forms.Button
		Me._infptr_8 = New System.Windows.Forms.Button
		Me._infptr_7 = New System.Windows.Forms.Button
		Me._infptr_6 = New System.Windows.Forms.Button
		Me._infptr_5 = New System.Windows.Forms.Button
		Me._infptr_4 = New System.Windows.Forms.Button
		Me._infptr_3 = New System.Windows.Forms.Button
		Me._infptr_2 = New System.Windows.Forms.Button
		Me._infptr_1 = New System.Windows.Forms.Button
		Me._imdel_0 = New System.Windows.Forms.Button
		Me._imrep_0 = New System.Windows.Forms.Button
		Me._imdel_1 = New System.Windows.Forms.Button
		Me._imrep_1 = New System.Windows.Forms.Button
		Me._imdel_2 = New System.Windows.Forms.Button
		Me._imrep_2 = New System.Windows.Forms.Button
		Me._imdel_3 = New System.Windows.Forms.Button
		Me._imrep_3 = New System.Windows.Forms.Button
		Me._imdel_4 = New System.Windows.Forms.Button
		Me._imrep_4 = New System.Windows.Forms.Button
		Me._imdel_5 = New System.Windows.Forms.Button
		Me._imrep_5 = New System.Windows.Forms.Button
		Me._imdel_6 = New System.Windows.Forms.Button
		Me._imrep_6 = New System.Windows.Forms.Button
		Me._imdel_7 = New System.Windows.Forms.Button
		Me._imrep_7 = New System.Windows.Forms.Button
		Me._imdel_8 = New System.Windows.Forms.Button
		Me._imrep_8 = New System.Windows.Forms.Button
		Me._imdel_9 = New System.Windows.Forms.Button
		Me._imrep_9 = New System.Windows.Forms.Button
		Me._infptr_0 = New System.Windows.Forms.Button
		Me.wruntime = New System.Windows.Forms.TextBox
		Me._label1_11 = New System.Windows.Forms.TextBox
		Me._label1_10 = New System.Windows.Forms.TextBox
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me._inpimage_0 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._imnum_0 = New System.Windows.Forms.TextBox
		Me._imnum_1 = New System.Windows.Forms.TextBox
		Me._imnum_2 = New System.Windows.Forms.TextBox
		Me._imnum_3 = New System.Windows.Forms.TextBox
		Me._imnum_4 = New System.Windows.Forms.TextBox
		Me._imnum_5 = New System.Windows.Forms.TextBox
		Me._imnum_6 = New System.Windows.Forms.TextBox
		Me._imnum_7 = New System.Windows.Forms.TextBox
		Me._imnum_8 = New System.Windows.Forms.TextBox
		Me._imnum_9 = New System.Windows.Forms.TextBox
		Me._inpimage_1 = New System.Windows.Forms.TextBox
		Me._inpimage_2 = New System.Windows.Forms.TextBox
		Me._inpimage_3 = New System.Windows.Forms.TextBox
		Me._inpimage_4 = New System.Windows.Forms.TextBox
		Me._inpimage_5 = New System.Windows.Forms.TextBox
		Me._inpimage_6 = New System.Windows.Forms.TextBox
		Me._inpimage_7 = New System.Windows.Forms.TextBox
		Me._inpimage_8 = New System.Windows.Forms.TextBox
		Me._inpimage_9 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me.Help = New System.Windows.Forms.Button
		Me.numgr = New System.Windows.Forms.ComboBox
		Me.numyr = New System.Windows.Forms.ComboBox
		Me.period = New System.Windows.Forms.ComboBox
		Me.Run = New System.Windows.Forms.Button
		Me.cancel = New System.Windows.Forms.Button
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me.imdel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.imnum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.imrep = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.infptr = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.inpimage = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		CType(Me.imdel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imnum, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imrep, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.infptr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.inpimage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'maxmiss
		'
		Me.maxmiss.AcceptsReturn = True
		Me.maxmiss.BackColor = System.Drawing.SystemColors.Window
		Me.maxmiss.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.maxmiss.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.maxmiss.ForeColor = System.Drawing.Color.Blue
		Me.maxmiss.Location = New System.Drawing.Point(648, 96)
		Me.maxmiss.MaxLength = 8
		Me.maxmiss.Name = "maxmiss"
		Me.maxmiss.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.maxmiss.Size = New System.Drawing.Size(65, 25)
		Me.maxmiss.TabIndex = 53
		Me.maxmiss.Text = "1.25"
		Me.maxmiss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.maxmiss, "Maximum allowed % miss  before ending run")
		'
		'iprocdspl
		'
		Me.iprocdspl.BackColor = System.Drawing.SystemColors.Control
		Me.iprocdspl.Cursor = System.Windows.Forms.Cursors.Default
		Me.iprocdspl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.iprocdspl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.iprocdspl.Location = New System.Drawing.Point(536, 464)
		Me.iprocdspl.Name = "iprocdspl"
		Me.iprocdspl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.iprocdspl.Size = New System.Drawing.Size(185, 25)
		Me.iprocdspl.TabIndex = 66
		Me.iprocdspl.Text = "Display/Change # of ZIIP CPs"
		Me.ToolTip1.SetToolTip(Me.iprocdspl, "Displays and allows changes to Growth Rates")
		Me.iprocdspl.UseVisualStyleBackColor = False
		'
		'zprocdspl
		'
		Me.zprocdspl.BackColor = System.Drawing.SystemColors.Control
		Me.zprocdspl.Cursor = System.Windows.Forms.Cursors.Default
		Me.zprocdspl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.zprocdspl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.zprocdspl.Location = New System.Drawing.Point(328, 464)
		Me.zprocdspl.Name = "zprocdspl"
		Me.zprocdspl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.zprocdspl.Size = New System.Drawing.Size(201, 25)
		Me.zprocdspl.TabIndex = 65
		Me.zprocdspl.Text = "Display/Change # of ZAAP CPs"
		Me.ToolTip1.SetToolTip(Me.zprocdspl, "Displays and allows changes to Growth Rates")
		Me.zprocdspl.UseVisualStyleBackColor = False
		'
		'procdspl
		'
		Me.procdspl.BackColor = System.Drawing.SystemColors.Control
		Me.procdspl.Cursor = System.Windows.Forms.Cursors.Default
		Me.procdspl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.procdspl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.procdspl.Location = New System.Drawing.Point(136, 464)
		Me.procdspl.Name = "procdspl"
		Me.procdspl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.procdspl.Size = New System.Drawing.Size(185, 25)
		Me.procdspl.TabIndex = 64
		Me.procdspl.Text = "Display/Change # of Gen CPs"
		Me.ToolTip1.SetToolTip(Me.procdspl, "Displays and allows changes to Growth Rates")
		Me.procdspl.UseVisualStyleBackColor = False
		'
		'_infptr_9
		'
		Me._infptr_9.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_9, CType(9, Short))
		Me._infptr_9.Location = New System.Drawing.Point(432, 312)
		Me._infptr_9.Name = "_infptr_9"
		Me._infptr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_9.Size = New System.Drawing.Size(17, 25)
		Me._infptr_9.TabIndex = 49
		Me._infptr_9.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_9, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_9.UseVisualStyleBackColor = False
		'
		'_infptr_8
		'
		Me._infptr_8.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_8, CType(8, Short))
		Me._infptr_8.Location = New System.Drawing.Point(432, 288)
		Me._infptr_8.Name = "_infptr_8"
		Me._infptr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_8.Size = New System.Drawing.Size(17, 25)
		Me._infptr_8.TabIndex = 44
		Me._infptr_8.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_8, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_8.UseVisualStyleBackColor = False
		'
		'_infptr_7
		'
		Me._infptr_7.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_7, CType(7, Short))
		Me._infptr_7.Location = New System.Drawing.Point(432, 264)
		Me._infptr_7.Name = "_infptr_7"
		Me._infptr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_7.Size = New System.Drawing.Size(17, 25)
		Me._infptr_7.TabIndex = 80
		Me._infptr_7.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_7, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_7.UseVisualStyleBackColor = False
		'
		'_infptr_6
		'
		Me._infptr_6.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_6, CType(6, Short))
		Me._infptr_6.Location = New System.Drawing.Point(432, 240)
		Me._infptr_6.Name = "_infptr_6"
		Me._infptr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_6.Size = New System.Drawing.Size(17, 25)
		Me._infptr_6.TabIndex = 39
		Me._infptr_6.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_6, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_6.UseVisualStyleBackColor = False
		'
		'_infptr_5
		'
		Me._infptr_5.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_5, CType(5, Short))
		Me._infptr_5.Location = New System.Drawing.Point(432, 216)
		Me._infptr_5.Name = "_infptr_5"
		Me._infptr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_5.Size = New System.Drawing.Size(17, 25)
		Me._infptr_5.TabIndex = 34
		Me._infptr_5.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_5, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_5.UseVisualStyleBackColor = False
		'
		'_infptr_4
		'
		Me._infptr_4.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_4, CType(4, Short))
		Me._infptr_4.Location = New System.Drawing.Point(432, 192)
		Me._infptr_4.Name = "_infptr_4"
		Me._infptr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_4.Size = New System.Drawing.Size(17, 25)
		Me._infptr_4.TabIndex = 29
		Me._infptr_4.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_4, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_4.UseVisualStyleBackColor = False
		'
		'_infptr_3
		'
		Me._infptr_3.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_3, CType(3, Short))
		Me._infptr_3.Location = New System.Drawing.Point(432, 168)
		Me._infptr_3.Name = "_infptr_3"
		Me._infptr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_3.Size = New System.Drawing.Size(17, 25)
		Me._infptr_3.TabIndex = 24
		Me._infptr_3.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_3, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_3.UseVisualStyleBackColor = False
		'
		'_infptr_2
		'
		Me._infptr_2.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_2, CType(2, Short))
		Me._infptr_2.Location = New System.Drawing.Point(432, 144)
		Me._infptr_2.Name = "_infptr_2"
		Me._infptr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_2.Size = New System.Drawing.Size(17, 25)
		Me._infptr_2.TabIndex = 19
		Me._infptr_2.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_2, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_2.UseVisualStyleBackColor = False
		'
		'_infptr_1
		'
		Me._infptr_1.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_1, CType(1, Short))
		Me._infptr_1.Location = New System.Drawing.Point(432, 120)
		Me._infptr_1.Name = "_infptr_1"
		Me._infptr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_1.Size = New System.Drawing.Size(17, 25)
		Me._infptr_1.TabIndex = 14
		Me._infptr_1.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_1, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_1.UseVisualStyleBackColor = False
		'
		'_imdel_0
		'
		Me._imdel_0.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_0, CType(0, Short))
		Me._imdel_0.Location = New System.Drawing.Point(8, 96)
		Me._imdel_0.Name = "_imdel_0"
		Me._imdel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_0.Size = New System.Drawing.Size(17, 25)
		Me._imdel_0.TabIndex = 5
		Me._imdel_0.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_0, "Click or press Enter to Delete this row")
		Me._imdel_0.UseVisualStyleBackColor = False
		'
		'_imrep_0
		'
		Me._imrep_0.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_0, CType(0, Short))
		Me._imrep_0.Location = New System.Drawing.Point(32, 96)
		Me._imrep_0.Name = "_imrep_0"
		Me._imrep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_0.Size = New System.Drawing.Size(17, 25)
		Me._imrep_0.TabIndex = 6
		Me._imrep_0.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_0, "Click or press Enter to Replicate this row")
		Me._imrep_0.UseVisualStyleBackColor = False
		'
		'_imdel_1
		'
		Me._imdel_1.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_1, CType(1, Short))
		Me._imdel_1.Location = New System.Drawing.Point(8, 120)
		Me._imdel_1.Name = "_imdel_1"
		Me._imdel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_1.Size = New System.Drawing.Size(17, 25)
		Me._imdel_1.TabIndex = 10
		Me._imdel_1.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_1, "Click or press Enter to Delete this row")
		Me._imdel_1.UseVisualStyleBackColor = False
		'
		'_imrep_1
		'
		Me._imrep_1.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_1, CType(1, Short))
		Me._imrep_1.Location = New System.Drawing.Point(32, 120)
		Me._imrep_1.Name = "_imrep_1"
		Me._imrep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_1.Size = New System.Drawing.Size(17, 25)
		Me._imrep_1.TabIndex = 11
		Me._imrep_1.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_1, "Click or press Enter to Replicate this row")
		Me._imrep_1.UseVisualStyleBackColor = False
		'
		'_imdel_2
		'
		Me._imdel_2.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_2, CType(2, Short))
		Me._imdel_2.Location = New System.Drawing.Point(8, 144)
		Me._imdel_2.Name = "_imdel_2"
		Me._imdel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_2.Size = New System.Drawing.Size(17, 25)
		Me._imdel_2.TabIndex = 15
		Me._imdel_2.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_2, "Click or press Enter to Delete this row")
		Me._imdel_2.UseVisualStyleBackColor = False
		'
		'_imrep_2
		'
		Me._imrep_2.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_2, CType(2, Short))
		Me._imrep_2.Location = New System.Drawing.Point(32, 144)
		Me._imrep_2.Name = "_imrep_2"
		Me._imrep_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_2.Size = New System.Drawing.Size(17, 25)
		Me._imrep_2.TabIndex = 16
		Me._imrep_2.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_2, "Click or press Enter to Replicate this row")
		Me._imrep_2.UseVisualStyleBackColor = False
		'
		'_imdel_3
		'
		Me._imdel_3.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_3, CType(3, Short))
		Me._imdel_3.Location = New System.Drawing.Point(8, 168)
		Me._imdel_3.Name = "_imdel_3"
		Me._imdel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_3.Size = New System.Drawing.Size(17, 25)
		Me._imdel_3.TabIndex = 20
		Me._imdel_3.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_3, "Click or press Enter to Delete this row")
		Me._imdel_3.UseVisualStyleBackColor = False
		'
		'_imrep_3
		'
		Me._imrep_3.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_3, CType(3, Short))
		Me._imrep_3.Location = New System.Drawing.Point(32, 168)
		Me._imrep_3.Name = "_imrep_3"
		Me._imrep_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_3.Size = New System.Drawing.Size(17, 25)
		Me._imrep_3.TabIndex = 21
		Me._imrep_3.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_3, "Click or press Enter to Replicate this row")
		Me._imrep_3.UseVisualStyleBackColor = False
		'
		'_imdel_4
		'
		Me._imdel_4.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_4, CType(4, Short))
		Me._imdel_4.Location = New System.Drawing.Point(8, 192)
		Me._imdel_4.Name = "_imdel_4"
		Me._imdel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_4.Size = New System.Drawing.Size(17, 25)
		Me._imdel_4.TabIndex = 25
		Me._imdel_4.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_4, "Click or press Enter to Delete this row")
		Me._imdel_4.UseVisualStyleBackColor = False
		'
		'_imrep_4
		'
		Me._imrep_4.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_4, CType(4, Short))
		Me._imrep_4.Location = New System.Drawing.Point(32, 192)
		Me._imrep_4.Name = "_imrep_4"
		Me._imrep_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_4.Size = New System.Drawing.Size(17, 25)
		Me._imrep_4.TabIndex = 26
		Me._imrep_4.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_4, "Click or press Enter to Replicate this row")
		Me._imrep_4.UseVisualStyleBackColor = False
		'
		'_imdel_5
		'
		Me._imdel_5.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_5, CType(5, Short))
		Me._imdel_5.Location = New System.Drawing.Point(8, 216)
		Me._imdel_5.Name = "_imdel_5"
		Me._imdel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_5.Size = New System.Drawing.Size(17, 25)
		Me._imdel_5.TabIndex = 30
		Me._imdel_5.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_5, "Click or press Enter to Delete this row")
		Me._imdel_5.UseVisualStyleBackColor = False
		'
		'_imrep_5
		'
		Me._imrep_5.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_5, CType(5, Short))
		Me._imrep_5.Location = New System.Drawing.Point(32, 216)
		Me._imrep_5.Name = "_imrep_5"
		Me._imrep_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_5.Size = New System.Drawing.Size(17, 25)
		Me._imrep_5.TabIndex = 31
		Me._imrep_5.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_5, "Click or press Enter to Replicate this row")
		Me._imrep_5.UseVisualStyleBackColor = False
		'
		'_imdel_6
		'
		Me._imdel_6.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_6, CType(6, Short))
		Me._imdel_6.Location = New System.Drawing.Point(8, 240)
		Me._imdel_6.Name = "_imdel_6"
		Me._imdel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_6.Size = New System.Drawing.Size(17, 25)
		Me._imdel_6.TabIndex = 35
		Me._imdel_6.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_6, "Click or press Enter to Delete this row")
		Me._imdel_6.UseVisualStyleBackColor = False
		'
		'_imrep_6
		'
		Me._imrep_6.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_6, CType(6, Short))
		Me._imrep_6.Location = New System.Drawing.Point(32, 240)
		Me._imrep_6.Name = "_imrep_6"
		Me._imrep_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_6.Size = New System.Drawing.Size(17, 25)
		Me._imrep_6.TabIndex = 36
		Me._imrep_6.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_6, "Click or press Enter to Replicate this row")
		Me._imrep_6.UseVisualStyleBackColor = False
		'
		'_imdel_7
		'
		Me._imdel_7.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_7, CType(7, Short))
		Me._imdel_7.Location = New System.Drawing.Point(8, 264)
		Me._imdel_7.Name = "_imdel_7"
		Me._imdel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_7.Size = New System.Drawing.Size(17, 25)
		Me._imdel_7.TabIndex = 79
		Me._imdel_7.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_7, "Click or press Enter to Delete this row")
		Me._imdel_7.UseVisualStyleBackColor = False
		'
		'_imrep_7
		'
		Me._imrep_7.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_7, CType(7, Short))
		Me._imrep_7.Location = New System.Drawing.Point(32, 264)
		Me._imrep_7.Name = "_imrep_7"
		Me._imrep_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_7.Size = New System.Drawing.Size(17, 25)
		Me._imrep_7.TabIndex = 78
		Me._imrep_7.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_7, "Click or press Enter to Replicate this row")
		Me._imrep_7.UseVisualStyleBackColor = False
		'
		'_imdel_8
		'
		Me._imdel_8.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_8, CType(8, Short))
		Me._imdel_8.Location = New System.Drawing.Point(8, 288)
		Me._imdel_8.Name = "_imdel_8"
		Me._imdel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_8.Size = New System.Drawing.Size(17, 25)
		Me._imdel_8.TabIndex = 40
		Me._imdel_8.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_8, "Click or press Enter to Delete this row")
		Me._imdel_8.UseVisualStyleBackColor = False
		'
		'_imrep_8
		'
		Me._imrep_8.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_8, CType(8, Short))
		Me._imrep_8.Location = New System.Drawing.Point(32, 288)
		Me._imrep_8.Name = "_imrep_8"
		Me._imrep_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_8.Size = New System.Drawing.Size(17, 25)
		Me._imrep_8.TabIndex = 41
		Me._imrep_8.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_8, "Click or press Enter to Replicate this row")
		Me._imrep_8.UseVisualStyleBackColor = False
		'
		'_imdel_9
		'
		Me._imdel_9.BackColor = System.Drawing.SystemColors.Control
		Me._imdel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._imdel_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imdel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imdel.SetIndex(Me._imdel_9, CType(9, Short))
		Me._imdel_9.Location = New System.Drawing.Point(8, 312)
		Me._imdel_9.Name = "_imdel_9"
		Me._imdel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imdel_9.Size = New System.Drawing.Size(17, 25)
		Me._imdel_9.TabIndex = 45
		Me._imdel_9.Text = "D"
		Me.ToolTip1.SetToolTip(Me._imdel_9, "Click or press Enter to Delete this row")
		Me._imdel_9.UseVisualStyleBackColor = False
		'
		'_imrep_9
		'
		Me._imrep_9.BackColor = System.Drawing.SystemColors.Control
		Me._imrep_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._imrep_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imrep_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.imrep.SetIndex(Me._imrep_9, CType(9, Short))
		Me._imrep_9.Location = New System.Drawing.Point(32, 312)
		Me._imrep_9.Name = "_imrep_9"
		Me._imrep_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imrep_9.Size = New System.Drawing.Size(17, 25)
		Me._imrep_9.TabIndex = 46
		Me._imrep_9.Text = "R"
		Me.ToolTip1.SetToolTip(Me._imrep_9, "Click or press Enter to Replicate this row")
		Me._imrep_9.UseVisualStyleBackColor = False
		'
		'_infptr_0
		'
		Me._infptr_0.BackColor = System.Drawing.SystemColors.Control
		Me._infptr_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._infptr_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._infptr_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.infptr.SetIndex(Me._infptr_0, CType(0, Short))
		Me._infptr_0.Location = New System.Drawing.Point(432, 96)
		Me._infptr_0.Name = "_infptr_0"
		Me._infptr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._infptr_0.Size = New System.Drawing.Size(17, 25)
		Me._infptr_0.TabIndex = 9
		Me._infptr_0.Text = "S"
		Me.ToolTip1.SetToolTip(Me._infptr_0, "Click or press Enter to Select Baseline Configuration File from avaiable files")
		Me._infptr_0.UseVisualStyleBackColor = False
		'
		'wruntime
		'
		Me.wruntime.AcceptsReturn = True
		Me.wruntime.BackColor = System.Drawing.SystemColors.Window
		Me.wruntime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.wruntime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wruntime.ForeColor = System.Drawing.Color.Blue
		Me.wruntime.Location = New System.Drawing.Point(472, 96)
		Me.wruntime.MaxLength = 8
		Me.wruntime.Name = "wruntime"
		Me.wruntime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.wruntime.Size = New System.Drawing.Size(65, 25)
		Me.wruntime.TabIndex = 51
		Me.wruntime.Text = "200"
		Me.wruntime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.wruntime, "Simulator Run Time (seconds)")
		'
		'_label1_11
		'
		Me._label1_11.AcceptsReturn = True
		Me._label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_11.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_11, CType(12, Short))
		Me._label1_11.Location = New System.Drawing.Point(648, 72)
		Me._label1_11.MaxLength = 80
		Me._label1_11.Name = "_label1_11"
		Me._label1_11.ReadOnly = True
		Me._label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_11.Size = New System.Drawing.Size(177, 18)
		Me._label1_11.TabIndex = 52
		Me._label1_11.TabStop = False
		Me._label1_11.Text = "Maximum Miss CPU Busy (%)"
		'
		'_label1_10
		'
		Me._label1_10.AcceptsReturn = True
		Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_10.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_10, CType(11, Short))
		Me._label1_10.Location = New System.Drawing.Point(120, 72)
		Me._label1_10.MaxLength = 80
		Me._label1_10.Name = "_label1_10"
		Me._label1_10.ReadOnly = True
		Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_10.Size = New System.Drawing.Size(225, 18)
		Me._label1_10.TabIndex = 4
		Me._label1_10.TabStop = False
		Me._label1_10.Text = "Input Filename"
		'
		'_label1_9
		'
		Me._label1_9.AcceptsReturn = True
		Me._label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_9.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_9, CType(10, Short))
		Me._label1_9.Location = New System.Drawing.Point(64, 72)
		Me._label1_9.MaxLength = 80
		Me._label1_9.Name = "_label1_9"
		Me._label1_9.ReadOnly = True
		Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_9.Size = New System.Drawing.Size(49, 18)
		Me._label1_9.TabIndex = 3
		Me._label1_9.TabStop = False
		Me._label1_9.Text = "Image #"
		'
		'_label1_7
		'
		Me._label1_7.AcceptsReturn = True
		Me._label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_7.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_7, CType(7, Short))
		Me._label1_7.Location = New System.Drawing.Point(24, 432)
		Me._label1_7.MaxLength = 80
		Me._label1_7.Name = "_label1_7"
		Me._label1_7.ReadOnly = True
		Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_7.Size = New System.Drawing.Size(409, 18)
		Me._label1_7.TabIndex = 61
		Me._label1_7.TabStop = False
		Me._label1_7.Text = "Step 3: Select up to 8 Processor Models for each analysis"
		'
		'_inpimage_0
		'
		Me._inpimage_0.AcceptsReturn = True
		Me._inpimage_0.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_0.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_0, CType(0, Short))
		Me._inpimage_0.Location = New System.Drawing.Point(104, 96)
		Me._inpimage_0.MaxLength = 0
		Me._inpimage_0.Name = "_inpimage_0"
		Me._inpimage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_0.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_0.TabIndex = 8
		'
		'_label1_6
		'
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_6, CType(6, Short))
		Me._label1_6.Location = New System.Drawing.Point(8, 72)
		Me._label1_6.MaxLength = 80
		Me._label1_6.Name = "_label1_6"
		Me._label1_6.ReadOnly = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.Size = New System.Drawing.Size(49, 18)
		Me._label1_6.TabIndex = 2
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Del/Rep"
		'
		'_imnum_0
		'
		Me._imnum_0.AcceptsReturn = True
		Me._imnum_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_0.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_0, CType(0, Short))
		Me._imnum_0.Location = New System.Drawing.Point(72, 104)
		Me._imnum_0.MaxLength = 80
		Me._imnum_0.Name = "_imnum_0"
		Me._imnum_0.ReadOnly = True
		Me._imnum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_0.Size = New System.Drawing.Size(25, 21)
		Me._imnum_0.TabIndex = 7
		Me._imnum_0.TabStop = False
		Me._imnum_0.Text = "1"
		Me._imnum_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_1
		'
		Me._imnum_1.AcceptsReturn = True
		Me._imnum_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_1.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_1, CType(1, Short))
		Me._imnum_1.Location = New System.Drawing.Point(72, 128)
		Me._imnum_1.MaxLength = 80
		Me._imnum_1.Name = "_imnum_1"
		Me._imnum_1.ReadOnly = True
		Me._imnum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_1.Size = New System.Drawing.Size(25, 21)
		Me._imnum_1.TabIndex = 12
		Me._imnum_1.TabStop = False
		Me._imnum_1.Text = "2"
		Me._imnum_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_2
		'
		Me._imnum_2.AcceptsReturn = True
		Me._imnum_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_2.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_2, CType(2, Short))
		Me._imnum_2.Location = New System.Drawing.Point(72, 152)
		Me._imnum_2.MaxLength = 80
		Me._imnum_2.Name = "_imnum_2"
		Me._imnum_2.ReadOnly = True
		Me._imnum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_2.Size = New System.Drawing.Size(25, 21)
		Me._imnum_2.TabIndex = 17
		Me._imnum_2.TabStop = False
		Me._imnum_2.Text = "3"
		Me._imnum_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_3
		'
		Me._imnum_3.AcceptsReturn = True
		Me._imnum_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_3.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_3, CType(3, Short))
		Me._imnum_3.Location = New System.Drawing.Point(64, 176)
		Me._imnum_3.MaxLength = 80
		Me._imnum_3.Name = "_imnum_3"
		Me._imnum_3.ReadOnly = True
		Me._imnum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_3.Size = New System.Drawing.Size(33, 21)
		Me._imnum_3.TabIndex = 22
		Me._imnum_3.TabStop = False
		Me._imnum_3.Text = "4"
		Me._imnum_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_4
		'
		Me._imnum_4.AcceptsReturn = True
		Me._imnum_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_4.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_4, CType(4, Short))
		Me._imnum_4.Location = New System.Drawing.Point(64, 200)
		Me._imnum_4.MaxLength = 80
		Me._imnum_4.Name = "_imnum_4"
		Me._imnum_4.ReadOnly = True
		Me._imnum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_4.Size = New System.Drawing.Size(33, 21)
		Me._imnum_4.TabIndex = 27
		Me._imnum_4.TabStop = False
		Me._imnum_4.Text = "5"
		Me._imnum_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_5
		'
		Me._imnum_5.AcceptsReturn = True
		Me._imnum_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_5.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_5, CType(5, Short))
		Me._imnum_5.Location = New System.Drawing.Point(64, 224)
		Me._imnum_5.MaxLength = 80
		Me._imnum_5.Name = "_imnum_5"
		Me._imnum_5.ReadOnly = True
		Me._imnum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_5.Size = New System.Drawing.Size(33, 21)
		Me._imnum_5.TabIndex = 32
		Me._imnum_5.TabStop = False
		Me._imnum_5.Text = "6"
		Me._imnum_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_6
		'
		Me._imnum_6.AcceptsReturn = True
		Me._imnum_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_6.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_6, CType(6, Short))
		Me._imnum_6.Location = New System.Drawing.Point(64, 248)
		Me._imnum_6.MaxLength = 80
		Me._imnum_6.Name = "_imnum_6"
		Me._imnum_6.ReadOnly = True
		Me._imnum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_6.Size = New System.Drawing.Size(33, 21)
		Me._imnum_6.TabIndex = 37
		Me._imnum_6.TabStop = False
		Me._imnum_6.Text = "7"
		Me._imnum_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_7
		'
		Me._imnum_7.AcceptsReturn = True
		Me._imnum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_7.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_7, CType(7, Short))
		Me._imnum_7.Location = New System.Drawing.Point(64, 272)
		Me._imnum_7.MaxLength = 80
		Me._imnum_7.Name = "_imnum_7"
		Me._imnum_7.ReadOnly = True
		Me._imnum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_7.Size = New System.Drawing.Size(33, 21)
		Me._imnum_7.TabIndex = 76
		Me._imnum_7.TabStop = False
		Me._imnum_7.Text = "8"
		Me._imnum_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_8
		'
		Me._imnum_8.AcceptsReturn = True
		Me._imnum_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_8.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_8, CType(8, Short))
		Me._imnum_8.Location = New System.Drawing.Point(64, 296)
		Me._imnum_8.MaxLength = 80
		Me._imnum_8.Name = "_imnum_8"
		Me._imnum_8.ReadOnly = True
		Me._imnum_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_8.Size = New System.Drawing.Size(33, 21)
		Me._imnum_8.TabIndex = 42
		Me._imnum_8.TabStop = False
		Me._imnum_8.Text = "9"
		Me._imnum_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_imnum_9
		'
		Me._imnum_9.AcceptsReturn = True
		Me._imnum_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._imnum_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._imnum_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._imnum_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._imnum_9.ForeColor = System.Drawing.Color.Red
		Me.imnum.SetIndex(Me._imnum_9, CType(9, Short))
		Me._imnum_9.Location = New System.Drawing.Point(64, 320)
		Me._imnum_9.MaxLength = 80
		Me._imnum_9.Name = "_imnum_9"
		Me._imnum_9.ReadOnly = True
		Me._imnum_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._imnum_9.Size = New System.Drawing.Size(33, 21)
		Me._imnum_9.TabIndex = 47
		Me._imnum_9.TabStop = False
		Me._imnum_9.Text = "10"
		Me._imnum_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_inpimage_1
		'
		Me._inpimage_1.AcceptsReturn = True
		Me._inpimage_1.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_1.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_1, CType(1, Short))
		Me._inpimage_1.Location = New System.Drawing.Point(104, 120)
		Me._inpimage_1.MaxLength = 0
		Me._inpimage_1.Name = "_inpimage_1"
		Me._inpimage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_1.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_1.TabIndex = 13
		'
		'_inpimage_2
		'
		Me._inpimage_2.AcceptsReturn = True
		Me._inpimage_2.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_2.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_2, CType(2, Short))
		Me._inpimage_2.Location = New System.Drawing.Point(104, 144)
		Me._inpimage_2.MaxLength = 0
		Me._inpimage_2.Name = "_inpimage_2"
		Me._inpimage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_2.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_2.TabIndex = 18
		'
		'_inpimage_3
		'
		Me._inpimage_3.AcceptsReturn = True
		Me._inpimage_3.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_3.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_3, CType(3, Short))
		Me._inpimage_3.Location = New System.Drawing.Point(104, 168)
		Me._inpimage_3.MaxLength = 0
		Me._inpimage_3.Name = "_inpimage_3"
		Me._inpimage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_3.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_3.TabIndex = 23
		'
		'_inpimage_4
		'
		Me._inpimage_4.AcceptsReturn = True
		Me._inpimage_4.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_4.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_4, CType(4, Short))
		Me._inpimage_4.Location = New System.Drawing.Point(104, 192)
		Me._inpimage_4.MaxLength = 0
		Me._inpimage_4.Name = "_inpimage_4"
		Me._inpimage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_4.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_4.TabIndex = 28
		'
		'_inpimage_5
		'
		Me._inpimage_5.AcceptsReturn = True
		Me._inpimage_5.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_5.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_5, CType(5, Short))
		Me._inpimage_5.Location = New System.Drawing.Point(104, 216)
		Me._inpimage_5.MaxLength = 0
		Me._inpimage_5.Name = "_inpimage_5"
		Me._inpimage_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_5.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_5.TabIndex = 33
		'
		'_inpimage_6
		'
		Me._inpimage_6.AcceptsReturn = True
		Me._inpimage_6.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_6.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_6, CType(6, Short))
		Me._inpimage_6.Location = New System.Drawing.Point(104, 240)
		Me._inpimage_6.MaxLength = 0
		Me._inpimage_6.Name = "_inpimage_6"
		Me._inpimage_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_6.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_6.TabIndex = 38
		'
		'_inpimage_7
		'
		Me._inpimage_7.AcceptsReturn = True
		Me._inpimage_7.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_7.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_7, CType(7, Short))
		Me._inpimage_7.Location = New System.Drawing.Point(104, 264)
		Me._inpimage_7.MaxLength = 0
		Me._inpimage_7.Name = "_inpimage_7"
		Me._inpimage_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_7.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_7.TabIndex = 74
		'
		'_inpimage_8
		'
		Me._inpimage_8.AcceptsReturn = True
		Me._inpimage_8.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_8.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_8, CType(8, Short))
		Me._inpimage_8.Location = New System.Drawing.Point(104, 288)
		Me._inpimage_8.MaxLength = 0
		Me._inpimage_8.Name = "_inpimage_8"
		Me._inpimage_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_8.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_8.TabIndex = 43
		'
		'_inpimage_9
		'
		Me._inpimage_9.AcceptsReturn = True
		Me._inpimage_9.BackColor = System.Drawing.SystemColors.Window
		Me._inpimage_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._inpimage_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._inpimage_9.ForeColor = System.Drawing.Color.Blue
		Me.inpimage.SetIndex(Me._inpimage_9, CType(9, Short))
		Me._inpimage_9.Location = New System.Drawing.Point(104, 312)
		Me._inpimage_9.MaxLength = 0
		Me._inpimage_9.Name = "_inpimage_9"
		Me._inpimage_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._inpimage_9.Size = New System.Drawing.Size(329, 25)
		Me._inpimage_9.TabIndex = 48
		'
		'_label1_4
		'
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_4, CType(4, Short))
		Me._label1_4.Location = New System.Drawing.Point(136, 376)
		Me._label1_4.MaxLength = 80
		Me._label1_4.Name = "_label1_4"
		Me._label1_4.ReadOnly = True
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.Size = New System.Drawing.Size(113, 18)
		Me._label1_4.TabIndex = 56
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "# of Intervals (0-12)"
		'
		'_label1_3
		'
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(24, 376)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(97, 18)
		Me._label1_3.TabIndex = 55
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "Interval Type"
		'
		'_label1_1
		'
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(24, 40)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(697, 18)
		Me._label1_1.TabIndex = 1
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "Step 1: Select up to 10 Configuration Files for Combined Baseline Model"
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
		Me._label1_0.Location = New System.Drawing.Point(104, 8)
		Me._label1_0.MaxLength = 120
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(625, 21)
		Me._label1_0.TabIndex = 0
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "Wizard for Generating Multiple Modeling Run Scenarios for Multiple Images"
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
		Me.Help.TabIndex = 69
		Me.Help.Text = "Help"
		Me.Help.UseVisualStyleBackColor = False
		'
		'numgr
		'
		Me.numgr.BackColor = System.Drawing.Color.White
		Me.numgr.Cursor = System.Windows.Forms.Cursors.Default
		Me.numgr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numgr.ForeColor = System.Drawing.Color.Blue
		Me.numgr.Location = New System.Drawing.Point(280, 392)
		Me.numgr.Name = "numgr"
		Me.numgr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numgr.Size = New System.Drawing.Size(41, 24)
		Me.numgr.TabIndex = 60
		Me.numgr.Text = "Combo1"
		'
		'numyr
		'
		Me.numyr.BackColor = System.Drawing.Color.White
		Me.numyr.Cursor = System.Windows.Forms.Cursors.Default
		Me.numyr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numyr.ForeColor = System.Drawing.Color.Blue
		Me.numyr.Location = New System.Drawing.Point(168, 392)
		Me.numyr.Name = "numyr"
		Me.numyr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numyr.Size = New System.Drawing.Size(41, 24)
		Me.numyr.TabIndex = 59
		Me.numyr.Text = "Combo1"
		'
		'period
		'
		Me.period.BackColor = System.Drawing.Color.White
		Me.period.Cursor = System.Windows.Forms.Cursors.Default
		Me.period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.period.ForeColor = System.Drawing.Color.Blue
		Me.period.Location = New System.Drawing.Point(24, 392)
		Me.period.Name = "period"
		Me.period.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.period.Size = New System.Drawing.Size(89, 24)
		Me.period.TabIndex = 58
		Me.period.Text = "Combo1"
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
		Me.Run.TabIndex = 67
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
		Me.cancel.TabIndex = 68
		Me.cancel.Text = "Cancel"
		Me.cancel.UseVisualStyleBackColor = False
		'
		'_label1_2
		'
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(24, 352)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(409, 18)
		Me._label1_2.TabIndex = 54
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "Step 2: Select Interval Type and Growth Rates for each Interval"
		'
		'_label1_5
		'
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_5, CType(5, Short))
		Me._label1_5.Location = New System.Drawing.Point(264, 376)
		Me._label1_5.MaxLength = 80
		Me._label1_5.Name = "_label1_5"
		Me._label1_5.ReadOnly = True
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.Size = New System.Drawing.Size(153, 18)
		Me._label1_5.TabIndex = 57
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "# of Growth Rates (0-12)"
		'
		'_label1_8
		'
		Me._label1_8.AcceptsReturn = True
		Me._label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_8.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_8, CType(9, Short))
		Me._label1_8.Location = New System.Drawing.Point(472, 72)
		Me._label1_8.MaxLength = 80
		Me._label1_8.Name = "_label1_8"
		Me._label1_8.ReadOnly = True
		Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_8.Size = New System.Drawing.Size(161, 18)
		Me._label1_8.TabIndex = 50
		Me._label1_8.TabStop = False
		Me._label1_8.Text = "Model Run Time (seconds)"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(-4, 36)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(1020, 1)
		Me.Label5.TabIndex = 113
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(-4, 348)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(1020, 1)
		Me.Label2.TabIndex = 114
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(-4, 428)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(1020, 1)
		Me.Label3.TabIndex = 115
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(-4, 497)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(1020, 1)
		Me.Label4.TabIndex = 116
		'
		'mirunwiz1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1016, 555)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.maxmiss)
		Me.Controls.Add(Me._label1_11)
		Me.Controls.Add(Me.iprocdspl)
		Me.Controls.Add(Me._label1_10)
		Me.Controls.Add(Me._label1_9)
		Me.Controls.Add(Me.zprocdspl)
		Me.Controls.Add(Me.procdspl)
		Me.Controls.Add(Me._label1_7)
		Me.Controls.Add(Me._infptr_9)
		Me.Controls.Add(Me._infptr_8)
		Me.Controls.Add(Me._infptr_7)
		Me.Controls.Add(Me._infptr_6)
		Me.Controls.Add(Me._infptr_5)
		Me.Controls.Add(Me._infptr_4)
		Me.Controls.Add(Me._infptr_3)
		Me.Controls.Add(Me._infptr_2)
		Me.Controls.Add(Me._infptr_1)
		Me.Controls.Add(Me._inpimage_0)
		Me.Controls.Add(Me._label1_6)
		Me.Controls.Add(Me._imdel_0)
		Me.Controls.Add(Me._imrep_0)
		Me.Controls.Add(Me._imnum_0)
		Me.Controls.Add(Me._imdel_1)
		Me.Controls.Add(Me._imrep_1)
		Me.Controls.Add(Me._imnum_1)
		Me.Controls.Add(Me._imdel_2)
		Me.Controls.Add(Me._imrep_2)
		Me.Controls.Add(Me._imnum_2)
		Me.Controls.Add(Me._imdel_3)
		Me.Controls.Add(Me._imrep_3)
		Me.Controls.Add(Me._imnum_3)
		Me.Controls.Add(Me._imdel_4)
		Me.Controls.Add(Me._imrep_4)
		Me.Controls.Add(Me._imnum_4)
		Me.Controls.Add(Me._imdel_5)
		Me.Controls.Add(Me._imrep_5)
		Me.Controls.Add(Me._imnum_5)
		Me.Controls.Add(Me._imdel_6)
		Me.Controls.Add(Me._imrep_6)
		Me.Controls.Add(Me._imnum_6)
		Me.Controls.Add(Me._imdel_7)
		Me.Controls.Add(Me._imrep_7)
		Me.Controls.Add(Me._imnum_7)
		Me.Controls.Add(Me._imdel_8)
		Me.Controls.Add(Me._imrep_8)
		Me.Controls.Add(Me._imnum_8)
		Me.Controls.Add(Me._imdel_9)
		Me.Controls.Add(Me._imrep_9)
		Me.Controls.Add(Me._imnum_9)
		Me.Controls.Add(Me._inpimage_1)
		Me.Controls.Add(Me._inpimage_2)
		Me.Controls.Add(Me._inpimage_3)
		Me.Controls.Add(Me._inpimage_4)
		Me.Controls.Add(Me._inpimage_5)
		Me.Controls.Add(Me._inpimage_6)
		Me.Controls.Add(Me._inpimage_7)
		Me.Controls.Add(Me._inpimage_8)
		Me.Controls.Add(Me._inpimage_9)
		Me.Controls.Add(Me._label1_4)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me.Help)
		Me.Controls.Add(Me.numgr)
		Me.Controls.Add(Me.numyr)
		Me.Controls.Add(Me.period)
		Me.Controls.Add(Me._infptr_0)
		Me.Controls.Add(Me.Run)
		Me.Controls.Add(Me.cancel)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me._label1_8)
		Me.Controls.Add(Me.wruntime)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(83, 72)
		Me.Name = "mirunwiz1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Multi Image Run Wizard"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.imdel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imnum, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imrep, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.infptr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.inpimage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
