Partial Friend Class zlparwiz
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.sel = New System.Windows.Forms.Button
		Me.back = New System.Windows.Forms.Button
		Me.Next_Renamed = New System.Windows.Forms.Button
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._lpnm_0 = New System.Windows.Forms.TextBox
		Me._lpnm_1 = New System.Windows.Forms.TextBox
		Me._lpnm_2 = New System.Windows.Forms.TextBox
		Me._lpnm_3 = New System.Windows.Forms.TextBox
		Me._lpnm_4 = New System.Windows.Forms.TextBox
		Me._lpnm_5 = New System.Windows.Forms.TextBox
		Me._lpnm_6 = New System.Windows.Forms.TextBox
		Me._lpnm_7 = New System.Windows.Forms.TextBox
		Me._lpnm_8 = New System.Windows.Forms.TextBox
		Me._lpnm_9 = New System.Windows.Forms.TextBox
		Me._lpnm_10 = New System.Windows.Forms.TextBox
		Me._lpnm_11 = New System.Windows.Forms.TextBox
		Me._lpnm_12 = New System.Windows.Forms.TextBox
		Me._lpnm_13 = New System.Windows.Forms.TextBox
		Me._lpnm_14 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me.lcpu = New System.Windows.Forms.TextBox
		Me._label1_12 = New System.Windows.Forms.TextBox
		Me._label1_11 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me.cpudescr = New System.Windows.Forms.TextBox
		Me.NUMCPUS = New System.Windows.Forms.TextBox
		Me.CPUSPEED = New System.Windows.Forms.TextBox
		Me.Pict3 = New System.Windows.Forms.Panel
		Me.Opt5 = New System.Windows.Forms.RadioButton
		Me.Opt6 = New System.Windows.Forms.RadioButton
		Me._label1_10 = New System.Windows.Forms.TextBox
		Me.Cancel = New System.Windows.Forms.Button
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me.lcpunm = New System.Windows.Forms.TextBox
		Me.lcpspeed = New System.Windows.Forms.TextBox
		Me.lcpnums = New System.Windows.Forms.TextBox
		Me._LCPUNUM_0 = New System.Windows.Forms.TextBox
		Me._lpwt_0 = New System.Windows.Forms.TextBox
		Me.lpohper = New System.Windows.Forms.TextBox
		Me._LCPUNUM_1 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_2 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_3 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_4 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_5 = New System.Windows.Forms.TextBox
		Me._lpwt_1 = New System.Windows.Forms.TextBox
		Me._lpwt_2 = New System.Windows.Forms.TextBox
		Me._lpwt_3 = New System.Windows.Forms.TextBox
		Me._lpwt_4 = New System.Windows.Forms.TextBox
		Me._lpwt_5 = New System.Windows.Forms.TextBox
		Me._lpwt_6 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_6 = New System.Windows.Forms.TextBox
		Me._lpwt_7 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_7 = New System.Windows.Forms.TextBox
		Me._lpwt_8 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_8 = New System.Windows.Forms.TextBox
		Me._lpwt_9 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_9 = New System.Windows.Forms.TextBox
		Me._lpwt_10 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_10 = New System.Windows.Forms.TextBox
		Me._lpwt_11 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_11 = New System.Windows.Forms.TextBox
		Me._lpwt_12 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_12 = New System.Windows.Forms.TextBox
		Me._lpwt_13 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_13 = New System.Windows.Forms.TextBox
		Me._lpwt_14 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_14 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._LPNUM_0 = New System.Windows.Forms.TextBox
		Me._LPNUM_1 = New System.Windows.Forms.TextBox
		Me._LPNUM_2 = New System.Windows.Forms.TextBox
		Me._LPNUM_3 = New System.Windows.Forms.TextBox
		Me._LPNUM_4 = New System.Windows.Forms.TextBox
		Me._LPNUM_5 = New System.Windows.Forms.TextBox
		Me._LPNUM_6 = New System.Windows.Forms.TextBox
		Me._LPNUM_7 = New System.Windows.Forms.TextBox
		Me._LPNUM_8 = New System.Windows.Forms.TextBox
		Me._LPNUM_9 = New System.Windows.Forms.TextBox
		Me._LPNUM_10 = New System.Windows.Forms.TextBox
		Me._LPNUM_11 = New System.Windows.Forms.TextBox
		Me._LPNUM_12 = New System.Windows.Forms.TextBox
		Me._LPNUM_13 = New System.Windows.Forms.TextBox
		Me._LPNUM_14 = New System.Windows.Forms.TextBox
		Me._Picture1_0 = New System.Windows.Forms.Panel
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me._Option2_0 = New System.Windows.Forms.RadioButton
		Me._Picture1_1 = New System.Windows.Forms.Panel
		Me._Option2_1 = New System.Windows.Forms.RadioButton
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me._Picture1_2 = New System.Windows.Forms.Panel
		Me._Option2_2 = New System.Windows.Forms.RadioButton
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._Picture1_3 = New System.Windows.Forms.Panel
		Me._Option2_3 = New System.Windows.Forms.RadioButton
		Me._Option1_3 = New System.Windows.Forms.RadioButton
		Me._Picture1_4 = New System.Windows.Forms.Panel
		Me._Option2_4 = New System.Windows.Forms.RadioButton
		Me._Option1_4 = New System.Windows.Forms.RadioButton
		Me._Picture1_5 = New System.Windows.Forms.Panel
		Me._Option2_5 = New System.Windows.Forms.RadioButton
		Me._Option1_5 = New System.Windows.Forms.RadioButton
		Me._Picture1_6 = New System.Windows.Forms.Panel
		Me._Option2_6 = New System.Windows.Forms.RadioButton
		Me._Option1_6 = New System.Windows.Forms.RadioButton
		Me._Picture1_7 = New System.Windows.Forms.Panel
		Me._Option2_7 = New System.Windows.Forms.RadioButton
		Me._Option1_7 = New System.Windows.Forms.RadioButton
		Me._Picture1_8 = New System.Windows.Forms.Panel
		Me._Option2_8 = New System.Windows.Forms.RadioButton
		Me._Option1_8 = New System.Windows.Forms.RadioButton
		Me._Picture1_9 = New System.Windows.Forms.Panel
		Me._Option2_9 = New System.Windows.Forms.RadioButton
		Me._Option1_9 = New System.Windows.Forms.RadioButton
		Me._Picture1_10 = New System.Windows.Forms.Panel
		Me._Option2_10 = New System.Windows.Forms.RadioButton
		Me._Option1_10 = New System.Windows.Forms.RadioButton
		Me._Picture1_11 = New System.Windows.Forms.Panel
		Me._Option2_11 = New System.Windows.Forms.RadioButton
		Me._Option1_11 = New System.Windows.Forms.RadioButton
		Me._Picture1_12 = New System.Windows.Forms.Panel
		Me._Option2_12 = New System.Windows.Forms.RadioButton
		Me._Option1_12 = New System.Windows.Forms.RadioButton
		Me._Picture1_13 = New System.Windows.Forms.Panel
		Me._Option2_13 = New System.Windows.Forms.RadioButton
		Me._Option1_13 = New System.Windows.Forms.RadioButton
		Me._Picture1_14 = New System.Windows.Forms.Panel
		Me._Option2_14 = New System.Windows.Forms.RadioButton
		Me._Option1_14 = New System.Windows.Forms.RadioButton
		Me.help = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.LCPUNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.LPNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpwt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Pict3.SuspendLayout()
		Me._Picture1_0.SuspendLayout()
		Me._Picture1_1.SuspendLayout()
		Me._Picture1_2.SuspendLayout()
		Me._Picture1_3.SuspendLayout()
		Me._Picture1_4.SuspendLayout()
		Me._Picture1_5.SuspendLayout()
		Me._Picture1_6.SuspendLayout()
		Me._Picture1_7.SuspendLayout()
		Me._Picture1_8.SuspendLayout()
		Me._Picture1_9.SuspendLayout()
		Me._Picture1_10.SuspendLayout()
		Me._Picture1_11.SuspendLayout()
		Me._Picture1_12.SuspendLayout()
		Me._Picture1_13.SuspendLayout()
		Me._Picture1_14.SuspendLayout()
		CType(Me.LCPUNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'sel
		'
		Me.sel.BackColor = System.Drawing.SystemColors.Control
		Me.sel.Cursor = System.Windows.Forms.Cursors.Default
		Me.sel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.Location = New System.Drawing.Point(400, 40)
		Me.sel.Name = "sel"
		Me.sel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sel.Size = New System.Drawing.Size(17, 25)
		Me.sel.TabIndex = 7
		Me.sel.Text = "S"
		Me.ToolTip1.SetToolTip(Me.sel, "Click or press Enter to Select Processor from selection table")
		Me.sel.UseVisualStyleBackColor = False
		'
		'back
		'
		Me.back.BackColor = System.Drawing.SystemColors.Control
		Me.back.Cursor = System.Windows.Forms.Cursors.Default
		Me.back.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.back.ForeColor = System.Drawing.SystemColors.ControlText
		Me.back.Location = New System.Drawing.Point(128, 512)
		Me.back.Name = "back"
		Me.back.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.back.Size = New System.Drawing.Size(57, 17)
		Me.back.TabIndex = 138
		Me.back.Text = "Back"
		Me.back.UseVisualStyleBackColor = False
		'
		'Next_Renamed
		'
		Me.Next_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Next_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Next_Renamed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Next_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Next_Renamed.Location = New System.Drawing.Point(192, 512)
		Me.Next_Renamed.Name = "Next_Renamed"
		Me.Next_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Next_Renamed.Size = New System.Drawing.Size(57, 17)
		Me.Next_Renamed.TabIndex = 139
		Me.Next_Renamed.Text = "Next"
		Me.Next_Renamed.UseVisualStyleBackColor = False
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
		Me._label1_2.Location = New System.Drawing.Point(128, 104)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Multiline = True
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(121, 43)
		Me._label1_2.TabIndex = 137
		Me._label1_2.TabStop = False
		Me._label1_2.Text = " " & vbCrLf & "LPAR Name" & vbCrLf
		'
		'_lpnm_0
		'
		Me._lpnm_0.AcceptsReturn = True
		Me._lpnm_0.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_0.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_0, CType(0, Short))
		Me._lpnm_0.Location = New System.Drawing.Point(128, 152)
		Me._lpnm_0.MaxLength = 16
		Me._lpnm_0.Name = "_lpnm_0"
		Me._lpnm_0.ReadOnly = True
		Me._lpnm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_0.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_0.TabIndex = 136
		Me._lpnm_0.Text = "lpar5678"
		'
		'_lpnm_1
		'
		Me._lpnm_1.AcceptsReturn = True
		Me._lpnm_1.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_1.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_1, CType(1, Short))
		Me._lpnm_1.Location = New System.Drawing.Point(128, 176)
		Me._lpnm_1.MaxLength = 16
		Me._lpnm_1.Name = "_lpnm_1"
		Me._lpnm_1.ReadOnly = True
		Me._lpnm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_1.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_1.TabIndex = 135
		Me._lpnm_1.Text = "lparnm"
		'
		'_lpnm_2
		'
		Me._lpnm_2.AcceptsReturn = True
		Me._lpnm_2.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_2.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_2, CType(2, Short))
		Me._lpnm_2.Location = New System.Drawing.Point(128, 200)
		Me._lpnm_2.MaxLength = 16
		Me._lpnm_2.Name = "_lpnm_2"
		Me._lpnm_2.ReadOnly = True
		Me._lpnm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_2.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_2.TabIndex = 134
		Me._lpnm_2.Text = "lparnm"
		'
		'_lpnm_3
		'
		Me._lpnm_3.AcceptsReturn = True
		Me._lpnm_3.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_3.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_3, CType(3, Short))
		Me._lpnm_3.Location = New System.Drawing.Point(128, 224)
		Me._lpnm_3.MaxLength = 16
		Me._lpnm_3.Name = "_lpnm_3"
		Me._lpnm_3.ReadOnly = True
		Me._lpnm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_3.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_3.TabIndex = 133
		Me._lpnm_3.Text = "lparnm"
		'
		'_lpnm_4
		'
		Me._lpnm_4.AcceptsReturn = True
		Me._lpnm_4.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_4.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_4, CType(4, Short))
		Me._lpnm_4.Location = New System.Drawing.Point(128, 248)
		Me._lpnm_4.MaxLength = 16
		Me._lpnm_4.Name = "_lpnm_4"
		Me._lpnm_4.ReadOnly = True
		Me._lpnm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_4.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_4.TabIndex = 132
		Me._lpnm_4.Text = "lparnm"
		'
		'_lpnm_5
		'
		Me._lpnm_5.AcceptsReturn = True
		Me._lpnm_5.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_5.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_5, CType(5, Short))
		Me._lpnm_5.Location = New System.Drawing.Point(128, 272)
		Me._lpnm_5.MaxLength = 16
		Me._lpnm_5.Name = "_lpnm_5"
		Me._lpnm_5.ReadOnly = True
		Me._lpnm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_5.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_5.TabIndex = 131
		Me._lpnm_5.Text = "lparnm"
		'
		'_lpnm_6
		'
		Me._lpnm_6.AcceptsReturn = True
		Me._lpnm_6.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_6.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_6, CType(6, Short))
		Me._lpnm_6.Location = New System.Drawing.Point(128, 296)
		Me._lpnm_6.MaxLength = 16
		Me._lpnm_6.Name = "_lpnm_6"
		Me._lpnm_6.ReadOnly = True
		Me._lpnm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_6.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_6.TabIndex = 130
		Me._lpnm_6.Text = "lparnm"
		'
		'_lpnm_7
		'
		Me._lpnm_7.AcceptsReturn = True
		Me._lpnm_7.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_7.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_7, CType(7, Short))
		Me._lpnm_7.Location = New System.Drawing.Point(128, 320)
		Me._lpnm_7.MaxLength = 16
		Me._lpnm_7.Name = "_lpnm_7"
		Me._lpnm_7.ReadOnly = True
		Me._lpnm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_7.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_7.TabIndex = 129
		Me._lpnm_7.Text = "lparnm"
		'
		'_lpnm_8
		'
		Me._lpnm_8.AcceptsReturn = True
		Me._lpnm_8.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_8.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_8, CType(8, Short))
		Me._lpnm_8.Location = New System.Drawing.Point(128, 344)
		Me._lpnm_8.MaxLength = 16
		Me._lpnm_8.Name = "_lpnm_8"
		Me._lpnm_8.ReadOnly = True
		Me._lpnm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_8.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_8.TabIndex = 128
		Me._lpnm_8.Text = "lparnm"
		'
		'_lpnm_9
		'
		Me._lpnm_9.AcceptsReturn = True
		Me._lpnm_9.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_9.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_9, CType(9, Short))
		Me._lpnm_9.Location = New System.Drawing.Point(128, 368)
		Me._lpnm_9.MaxLength = 16
		Me._lpnm_9.Name = "_lpnm_9"
		Me._lpnm_9.ReadOnly = True
		Me._lpnm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_9.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_9.TabIndex = 127
		Me._lpnm_9.Text = "lparnm"
		'
		'_lpnm_10
		'
		Me._lpnm_10.AcceptsReturn = True
		Me._lpnm_10.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_10.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_10, CType(10, Short))
		Me._lpnm_10.Location = New System.Drawing.Point(128, 392)
		Me._lpnm_10.MaxLength = 16
		Me._lpnm_10.Name = "_lpnm_10"
		Me._lpnm_10.ReadOnly = True
		Me._lpnm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_10.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_10.TabIndex = 126
		Me._lpnm_10.Text = "lparnm"
		'
		'_lpnm_11
		'
		Me._lpnm_11.AcceptsReturn = True
		Me._lpnm_11.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_11.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_11, CType(11, Short))
		Me._lpnm_11.Location = New System.Drawing.Point(128, 416)
		Me._lpnm_11.MaxLength = 16
		Me._lpnm_11.Name = "_lpnm_11"
		Me._lpnm_11.ReadOnly = True
		Me._lpnm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_11.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_11.TabIndex = 125
		Me._lpnm_11.Text = "lparnm"
		'
		'_lpnm_12
		'
		Me._lpnm_12.AcceptsReturn = True
		Me._lpnm_12.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_12.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_12, CType(12, Short))
		Me._lpnm_12.Location = New System.Drawing.Point(128, 440)
		Me._lpnm_12.MaxLength = 16
		Me._lpnm_12.Name = "_lpnm_12"
		Me._lpnm_12.ReadOnly = True
		Me._lpnm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_12.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_12.TabIndex = 124
		Me._lpnm_12.Text = "lparnm"
		'
		'_lpnm_13
		'
		Me._lpnm_13.AcceptsReturn = True
		Me._lpnm_13.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_13.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_13, CType(13, Short))
		Me._lpnm_13.Location = New System.Drawing.Point(128, 464)
		Me._lpnm_13.MaxLength = 16
		Me._lpnm_13.Name = "_lpnm_13"
		Me._lpnm_13.ReadOnly = True
		Me._lpnm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_13.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_13.TabIndex = 123
		Me._lpnm_13.Text = "lparnm"
		'
		'_lpnm_14
		'
		Me._lpnm_14.AcceptsReturn = True
		Me._lpnm_14.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_14.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_14, CType(14, Short))
		Me._lpnm_14.Location = New System.Drawing.Point(128, 488)
		Me._lpnm_14.MaxLength = 16
		Me._lpnm_14.Name = "_lpnm_14"
		Me._lpnm_14.ReadOnly = True
		Me._lpnm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_14.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_14.TabIndex = 122
		Me._lpnm_14.Text = "lparnm"
		'
		'_label1_5
		'
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_5, CType(5, Short))
		Me._label1_5.Location = New System.Drawing.Point(424, 8)
		Me._label1_5.MaxLength = 80
		Me._label1_5.Name = "_label1_5"
		Me._label1_5.ReadOnly = True
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.Size = New System.Drawing.Size(49, 21)
		Me._label1_5.TabIndex = 3
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "Proc #"
		'
		'lcpu
		'
		Me.lcpu.AcceptsReturn = True
		Me.lcpu.BackColor = System.Drawing.SystemColors.Window
		Me.lcpu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lcpu.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lcpu.ForeColor = System.Drawing.Color.Red
		Me.lcpu.Location = New System.Drawing.Point(560, 8)
		Me.lcpu.MaxLength = 5
		Me.lcpu.Name = "lcpu"
		Me.lcpu.ReadOnly = True
		Me.lcpu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lcpu.Size = New System.Drawing.Size(33, 28)
		Me.lcpu.TabIndex = 4
		Me.lcpu.TabStop = False
		Me.lcpu.Text = "model"
		Me.lcpu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label1_12
		'
		Me._label1_12.AcceptsReturn = True
		Me._label1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_12.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_12, CType(12, Short))
		Me._label1_12.Location = New System.Drawing.Point(248, 72)
		Me._label1_12.MaxLength = 80
		Me._label1_12.Name = "_label1_12"
		Me._label1_12.ReadOnly = True
		Me._label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_12.Size = New System.Drawing.Size(73, 18)
		Me._label1_12.TabIndex = 12
		Me._label1_12.TabStop = False
		Me._label1_12.Text = "# Of CPUs:"
		'
		'_label1_11
		'
		Me._label1_11.AcceptsReturn = True
		Me._label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_11.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_11, CType(11, Short))
		Me._label1_11.Location = New System.Drawing.Point(8, 72)
		Me._label1_11.MaxLength = 80
		Me._label1_11.Name = "_label1_11"
		Me._label1_11.ReadOnly = True
		Me._label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_11.Size = New System.Drawing.Size(121, 18)
		Me._label1_11.TabIndex = 10
		Me._label1_11.TabStop = False
		Me._label1_11.Text = "CPU Speed (mips):"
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
		Me._label1_1.Location = New System.Drawing.Point(8, 40)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(137, 18)
		Me._label1_1.TabIndex = 5
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "ZAAP CPU Description:"
		'
		'cpudescr
		'
		Me.cpudescr.AcceptsReturn = True
		Me.cpudescr.BackColor = System.Drawing.SystemColors.Window
		Me.cpudescr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cpudescr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cpudescr.ForeColor = System.Drawing.Color.Blue
		Me.cpudescr.Location = New System.Drawing.Point(152, 40)
		Me.cpudescr.MaxLength = 40
		Me.cpudescr.Name = "cpudescr"
		Me.cpudescr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cpudescr.Size = New System.Drawing.Size(249, 25)
		Me.cpudescr.TabIndex = 6
		Me.cpudescr.Text = "Text1"
		'
		'NUMCPUS
		'
		Me.NUMCPUS.AcceptsReturn = True
		Me.NUMCPUS.BackColor = System.Drawing.SystemColors.Window
		Me.NUMCPUS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NUMCPUS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NUMCPUS.ForeColor = System.Drawing.Color.Blue
		Me.NUMCPUS.Location = New System.Drawing.Point(344, 72)
		Me.NUMCPUS.MaxLength = 2
		Me.NUMCPUS.Multiline = True
		Me.NUMCPUS.Name = "NUMCPUS"
		Me.NUMCPUS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NUMCPUS.Size = New System.Drawing.Size(57, 24)
		Me.NUMCPUS.TabIndex = 13
		Me.NUMCPUS.Text = "6"
		Me.NUMCPUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CPUSPEED
		'
		Me.CPUSPEED.AcceptsReturn = True
		Me.CPUSPEED.BackColor = System.Drawing.SystemColors.Window
		Me.CPUSPEED.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CPUSPEED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPUSPEED.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.Location = New System.Drawing.Point(152, 72)
		Me.CPUSPEED.MaxLength = 8
		Me.CPUSPEED.Multiline = True
		Me.CPUSPEED.Name = "CPUSPEED"
		Me.CPUSPEED.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPUSPEED.Size = New System.Drawing.Size(65, 24)
		Me.CPUSPEED.TabIndex = 11
		Me.CPUSPEED.Text = "Text1"
		Me.CPUSPEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Pict3
		'
		Me.Pict3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Pict3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Pict3.Controls.Add(Me.Opt5)
		Me.Pict3.Controls.Add(Me.Opt6)
		Me.Pict3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Pict3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pict3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Pict3.Location = New System.Drawing.Point(656, 152)
		Me.Pict3.Name = "Pict3"
		Me.Pict3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pict3.Size = New System.Drawing.Size(81, 25)
		Me.Pict3.TabIndex = 118
		'
		'Opt5
		'
		Me.Opt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Opt5.Checked = True
		Me.Opt5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt5.Location = New System.Drawing.Point(16, 8)
		Me.Opt5.Name = "Opt5"
		Me.Opt5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt5.Size = New System.Drawing.Size(25, 13)
		Me.Opt5.TabIndex = 120
		Me.Opt5.TabStop = True
		Me.Opt5.Text = "Y"
		Me.Opt5.UseVisualStyleBackColor = False
		'
		'Opt6
		'
		Me.Opt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Opt6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt6.Location = New System.Drawing.Point(48, 8)
		Me.Opt6.Name = "Opt6"
		Me.Opt6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt6.Size = New System.Drawing.Size(33, 13)
		Me.Opt6.TabIndex = 119
		Me.Opt6.TabStop = True
		Me.Opt6.Text = "N"
		Me.Opt6.UseVisualStyleBackColor = False
		'
		'_label1_10
		'
		Me._label1_10.AcceptsReturn = True
		Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_10.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_10, CType(10, Short))
		Me._label1_10.Location = New System.Drawing.Point(643, 102)
		Me._label1_10.MaxLength = 80
		Me._label1_10.Multiline = True
		Me._label1_10.Name = "_label1_10"
		Me._label1_10.ReadOnly = True
		Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_10.Size = New System.Drawing.Size(142, 43)
		Me._label1_10.TabIndex = 22
		Me._label1_10.TabStop = False
		Me._label1_10.Text = "IFAHonorPriority" & vbCrLf & "Yes       No" & vbCrLf
		'
		'Cancel
		'
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(392, 520)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(73, 33)
		Me.Cancel.TabIndex = 23
		Me.Cancel.Text = "Cancel"
		Me.Cancel.UseVisualStyleBackColor = False
		'
		'_label1_9
		'
		Me._label1_9.AcceptsReturn = True
		Me._label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_9.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_9, CType(9, Short))
		Me._label1_9.Location = New System.Drawing.Point(424, 40)
		Me._label1_9.MaxLength = 80
		Me._label1_9.Name = "_label1_9"
		Me._label1_9.ReadOnly = True
		Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_9.Size = New System.Drawing.Size(129, 18)
		Me._label1_9.TabIndex = 8
		Me._label1_9.TabStop = False
		Me._label1_9.Text = "Gen CPU Description:"
		'
		'_label1_8
		'
		Me._label1_8.AcceptsReturn = True
		Me._label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_8.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_8, CType(8, Short))
		Me._label1_8.Location = New System.Drawing.Point(424, 72)
		Me._label1_8.MaxLength = 80
		Me._label1_8.Name = "_label1_8"
		Me._label1_8.ReadOnly = True
		Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_8.Size = New System.Drawing.Size(121, 18)
		Me._label1_8.TabIndex = 14
		Me._label1_8.TabStop = False
		Me._label1_8.Text = "CPU Speed (mips):"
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
		Me._label1_7.Location = New System.Drawing.Point(648, 72)
		Me._label1_7.MaxLength = 80
		Me._label1_7.Name = "_label1_7"
		Me._label1_7.ReadOnly = True
		Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_7.Size = New System.Drawing.Size(65, 18)
		Me._label1_7.TabIndex = 16
		Me._label1_7.TabStop = False
		Me._label1_7.Text = "# Of CPUs:"
		'
		'lcpunm
		'
		Me.lcpunm.AcceptsReturn = True
		Me.lcpunm.BackColor = System.Drawing.SystemColors.Window
		Me.lcpunm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lcpunm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lcpunm.ForeColor = System.Drawing.Color.Red
		Me.lcpunm.Location = New System.Drawing.Point(560, 40)
		Me.lcpunm.MaxLength = 20
		Me.lcpunm.Name = "lcpunm"
		Me.lcpunm.ReadOnly = True
		Me.lcpunm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lcpunm.Size = New System.Drawing.Size(225, 25)
		Me.lcpunm.TabIndex = 9
		Me.lcpunm.TabStop = False
		Me.lcpunm.Text = "model"
		'
		'lcpspeed
		'
		Me.lcpspeed.AcceptsReturn = True
		Me.lcpspeed.BackColor = System.Drawing.SystemColors.Window
		Me.lcpspeed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lcpspeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lcpspeed.ForeColor = System.Drawing.Color.Red
		Me.lcpspeed.Location = New System.Drawing.Point(560, 72)
		Me.lcpspeed.MaxLength = 10
		Me.lcpspeed.Name = "lcpspeed"
		Me.lcpspeed.ReadOnly = True
		Me.lcpspeed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lcpspeed.Size = New System.Drawing.Size(65, 25)
		Me.lcpspeed.TabIndex = 15
		Me.lcpspeed.TabStop = False
		Me.lcpspeed.Text = "model"
		Me.lcpspeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lcpnums
		'
		Me.lcpnums.AcceptsReturn = True
		Me.lcpnums.BackColor = System.Drawing.SystemColors.Window
		Me.lcpnums.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lcpnums.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lcpnums.ForeColor = System.Drawing.Color.Red
		Me.lcpnums.Location = New System.Drawing.Point(728, 72)
		Me.lcpnums.MaxLength = 5
		Me.lcpnums.Name = "lcpnums"
		Me.lcpnums.ReadOnly = True
		Me.lcpnums.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lcpnums.Size = New System.Drawing.Size(57, 25)
		Me.lcpnums.TabIndex = 17
		Me.lcpnums.TabStop = False
		Me.lcpnums.Text = "model"
		Me.lcpnums.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_0
		'
		Me._LCPUNUM_0.AcceptsReturn = True
		Me._LCPUNUM_0.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_0.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_0, CType(0, Short))
		Me._LCPUNUM_0.Location = New System.Drawing.Point(305, 150)
		Me._LCPUNUM_0.MaxLength = 5
		Me._LCPUNUM_0.Multiline = True
		Me._LCPUNUM_0.Name = "_LCPUNUM_0"
		Me._LCPUNUM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_0.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_0.TabIndex = 114
		Me._LCPUNUM_0.Text = " 6"
		Me._LCPUNUM_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_0
		'
		Me._lpwt_0.AcceptsReturn = True
		Me._lpwt_0.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_0.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_0, CType(0, Short))
		Me._lpwt_0.Location = New System.Drawing.Point(400, 151)
		Me._lpwt_0.MaxLength = 7
		Me._lpwt_0.Multiline = True
		Me._lpwt_0.Name = "_lpwt_0"
		Me._lpwt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_0.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_0.TabIndex = 113
		Me._lpwt_0.Text = " 1000"
		Me._lpwt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lpohper
		'
		Me.lpohper.AcceptsReturn = True
		Me.lpohper.BackColor = System.Drawing.SystemColors.Window
		Me.lpohper.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lpohper.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lpohper.ForeColor = System.Drawing.Color.Blue
		Me.lpohper.Location = New System.Drawing.Point(152, 8)
		Me.lpohper.MaxLength = 3
		Me.lpohper.Multiline = True
		Me.lpohper.Name = "lpohper"
		Me.lpohper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lpohper.Size = New System.Drawing.Size(41, 25)
		Me.lpohper.TabIndex = 2
		Me.lpohper.Text = "5"
		Me.lpohper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_1
		'
		Me._LCPUNUM_1.AcceptsReturn = True
		Me._LCPUNUM_1.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_1.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_1, CType(1, Short))
		Me._LCPUNUM_1.Location = New System.Drawing.Point(305, 174)
		Me._LCPUNUM_1.MaxLength = 5
		Me._LCPUNUM_1.Multiline = True
		Me._LCPUNUM_1.Name = "_LCPUNUM_1"
		Me._LCPUNUM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_1.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_1.TabIndex = 112
		Me._LCPUNUM_1.Text = " 6"
		Me._LCPUNUM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_2
		'
		Me._LCPUNUM_2.AcceptsReturn = True
		Me._LCPUNUM_2.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_2.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_2, CType(2, Short))
		Me._LCPUNUM_2.Location = New System.Drawing.Point(305, 198)
		Me._LCPUNUM_2.MaxLength = 5
		Me._LCPUNUM_2.Multiline = True
		Me._LCPUNUM_2.Name = "_LCPUNUM_2"
		Me._LCPUNUM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_2.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_2.TabIndex = 111
		Me._LCPUNUM_2.Text = " 6"
		Me._LCPUNUM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_3
		'
		Me._LCPUNUM_3.AcceptsReturn = True
		Me._LCPUNUM_3.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_3.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_3, CType(3, Short))
		Me._LCPUNUM_3.Location = New System.Drawing.Point(305, 222)
		Me._LCPUNUM_3.MaxLength = 5
		Me._LCPUNUM_3.Multiline = True
		Me._LCPUNUM_3.Name = "_LCPUNUM_3"
		Me._LCPUNUM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_3.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_3.TabIndex = 110
		Me._LCPUNUM_3.Text = " 6"
		Me._LCPUNUM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_4
		'
		Me._LCPUNUM_4.AcceptsReturn = True
		Me._LCPUNUM_4.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_4.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_4, CType(4, Short))
		Me._LCPUNUM_4.Location = New System.Drawing.Point(305, 246)
		Me._LCPUNUM_4.MaxLength = 5
		Me._LCPUNUM_4.Multiline = True
		Me._LCPUNUM_4.Name = "_LCPUNUM_4"
		Me._LCPUNUM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_4.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_4.TabIndex = 109
		Me._LCPUNUM_4.Text = " 6"
		Me._LCPUNUM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_5
		'
		Me._LCPUNUM_5.AcceptsReturn = True
		Me._LCPUNUM_5.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_5.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_5, CType(5, Short))
		Me._LCPUNUM_5.Location = New System.Drawing.Point(305, 270)
		Me._LCPUNUM_5.MaxLength = 5
		Me._LCPUNUM_5.Multiline = True
		Me._LCPUNUM_5.Name = "_LCPUNUM_5"
		Me._LCPUNUM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_5.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_5.TabIndex = 108
		Me._LCPUNUM_5.Text = " 6"
		Me._LCPUNUM_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_1
		'
		Me._lpwt_1.AcceptsReturn = True
		Me._lpwt_1.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_1.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_1, CType(1, Short))
		Me._lpwt_1.Location = New System.Drawing.Point(400, 175)
		Me._lpwt_1.MaxLength = 7
		Me._lpwt_1.Multiline = True
		Me._lpwt_1.Name = "_lpwt_1"
		Me._lpwt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_1.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_1.TabIndex = 107
		Me._lpwt_1.Text = " 1000"
		Me._lpwt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_2
		'
		Me._lpwt_2.AcceptsReturn = True
		Me._lpwt_2.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_2.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_2, CType(2, Short))
		Me._lpwt_2.Location = New System.Drawing.Point(400, 199)
		Me._lpwt_2.MaxLength = 7
		Me._lpwt_2.Multiline = True
		Me._lpwt_2.Name = "_lpwt_2"
		Me._lpwt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_2.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_2.TabIndex = 106
		Me._lpwt_2.Text = " 1000"
		Me._lpwt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_3
		'
		Me._lpwt_3.AcceptsReturn = True
		Me._lpwt_3.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_3.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_3, CType(3, Short))
		Me._lpwt_3.Location = New System.Drawing.Point(400, 223)
		Me._lpwt_3.MaxLength = 7
		Me._lpwt_3.Multiline = True
		Me._lpwt_3.Name = "_lpwt_3"
		Me._lpwt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_3.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_3.TabIndex = 105
		Me._lpwt_3.Text = " 1000"
		Me._lpwt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_4
		'
		Me._lpwt_4.AcceptsReturn = True
		Me._lpwt_4.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_4.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_4, CType(4, Short))
		Me._lpwt_4.Location = New System.Drawing.Point(400, 247)
		Me._lpwt_4.MaxLength = 7
		Me._lpwt_4.Multiline = True
		Me._lpwt_4.Name = "_lpwt_4"
		Me._lpwt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_4.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_4.TabIndex = 104
		Me._lpwt_4.Text = " 1000"
		Me._lpwt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_5
		'
		Me._lpwt_5.AcceptsReturn = True
		Me._lpwt_5.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_5.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_5, CType(5, Short))
		Me._lpwt_5.Location = New System.Drawing.Point(400, 271)
		Me._lpwt_5.MaxLength = 7
		Me._lpwt_5.Multiline = True
		Me._lpwt_5.Name = "_lpwt_5"
		Me._lpwt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_5.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_5.TabIndex = 103
		Me._lpwt_5.Text = " 1000"
		Me._lpwt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_6
		'
		Me._lpwt_6.AcceptsReturn = True
		Me._lpwt_6.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_6.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_6, CType(6, Short))
		Me._lpwt_6.Location = New System.Drawing.Point(400, 295)
		Me._lpwt_6.MaxLength = 7
		Me._lpwt_6.Multiline = True
		Me._lpwt_6.Name = "_lpwt_6"
		Me._lpwt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_6.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_6.TabIndex = 102
		Me._lpwt_6.Text = " 1000"
		Me._lpwt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_6
		'
		Me._LCPUNUM_6.AcceptsReturn = True
		Me._LCPUNUM_6.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_6.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_6, CType(6, Short))
		Me._LCPUNUM_6.Location = New System.Drawing.Point(305, 294)
		Me._LCPUNUM_6.MaxLength = 5
		Me._LCPUNUM_6.Multiline = True
		Me._LCPUNUM_6.Name = "_LCPUNUM_6"
		Me._LCPUNUM_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_6.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_6.TabIndex = 101
		Me._LCPUNUM_6.Text = " 6"
		Me._LCPUNUM_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_7
		'
		Me._lpwt_7.AcceptsReturn = True
		Me._lpwt_7.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_7.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_7, CType(7, Short))
		Me._lpwt_7.Location = New System.Drawing.Point(400, 319)
		Me._lpwt_7.MaxLength = 7
		Me._lpwt_7.Multiline = True
		Me._lpwt_7.Name = "_lpwt_7"
		Me._lpwt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_7.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_7.TabIndex = 100
		Me._lpwt_7.Text = " 1000"
		Me._lpwt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_7
		'
		Me._LCPUNUM_7.AcceptsReturn = True
		Me._LCPUNUM_7.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_7.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_7, CType(7, Short))
		Me._LCPUNUM_7.Location = New System.Drawing.Point(305, 318)
		Me._LCPUNUM_7.MaxLength = 5
		Me._LCPUNUM_7.Multiline = True
		Me._LCPUNUM_7.Name = "_LCPUNUM_7"
		Me._LCPUNUM_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_7.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_7.TabIndex = 99
		Me._LCPUNUM_7.Text = " 6"
		Me._LCPUNUM_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_8
		'
		Me._lpwt_8.AcceptsReturn = True
		Me._lpwt_8.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_8.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_8, CType(8, Short))
		Me._lpwt_8.Location = New System.Drawing.Point(400, 343)
		Me._lpwt_8.MaxLength = 7
		Me._lpwt_8.Multiline = True
		Me._lpwt_8.Name = "_lpwt_8"
		Me._lpwt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_8.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_8.TabIndex = 98
		Me._lpwt_8.Text = " 1000"
		Me._lpwt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_8
		'
		Me._LCPUNUM_8.AcceptsReturn = True
		Me._LCPUNUM_8.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_8.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_8, CType(8, Short))
		Me._LCPUNUM_8.Location = New System.Drawing.Point(305, 342)
		Me._LCPUNUM_8.MaxLength = 5
		Me._LCPUNUM_8.Multiline = True
		Me._LCPUNUM_8.Name = "_LCPUNUM_8"
		Me._LCPUNUM_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_8.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_8.TabIndex = 97
		Me._LCPUNUM_8.Text = " 6"
		Me._LCPUNUM_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_9
		'
		Me._lpwt_9.AcceptsReturn = True
		Me._lpwt_9.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_9.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_9, CType(9, Short))
		Me._lpwt_9.Location = New System.Drawing.Point(400, 367)
		Me._lpwt_9.MaxLength = 7
		Me._lpwt_9.Multiline = True
		Me._lpwt_9.Name = "_lpwt_9"
		Me._lpwt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_9.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_9.TabIndex = 96
		Me._lpwt_9.Text = " 1000"
		Me._lpwt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_9
		'
		Me._LCPUNUM_9.AcceptsReturn = True
		Me._LCPUNUM_9.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_9.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_9, CType(9, Short))
		Me._LCPUNUM_9.Location = New System.Drawing.Point(305, 366)
		Me._LCPUNUM_9.MaxLength = 5
		Me._LCPUNUM_9.Multiline = True
		Me._LCPUNUM_9.Name = "_LCPUNUM_9"
		Me._LCPUNUM_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_9.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_9.TabIndex = 95
		Me._LCPUNUM_9.Text = " 6"
		Me._LCPUNUM_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_10
		'
		Me._lpwt_10.AcceptsReturn = True
		Me._lpwt_10.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_10.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_10, CType(10, Short))
		Me._lpwt_10.Location = New System.Drawing.Point(400, 391)
		Me._lpwt_10.MaxLength = 7
		Me._lpwt_10.Multiline = True
		Me._lpwt_10.Name = "_lpwt_10"
		Me._lpwt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_10.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_10.TabIndex = 94
		Me._lpwt_10.Text = " 1000"
		Me._lpwt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_10
		'
		Me._LCPUNUM_10.AcceptsReturn = True
		Me._LCPUNUM_10.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_10.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_10, CType(10, Short))
		Me._LCPUNUM_10.Location = New System.Drawing.Point(305, 390)
		Me._LCPUNUM_10.MaxLength = 5
		Me._LCPUNUM_10.Multiline = True
		Me._LCPUNUM_10.Name = "_LCPUNUM_10"
		Me._LCPUNUM_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_10.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_10.TabIndex = 93
		Me._LCPUNUM_10.Text = " 6"
		Me._LCPUNUM_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_11
		'
		Me._lpwt_11.AcceptsReturn = True
		Me._lpwt_11.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_11.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_11, CType(11, Short))
		Me._lpwt_11.Location = New System.Drawing.Point(400, 415)
		Me._lpwt_11.MaxLength = 7
		Me._lpwt_11.Multiline = True
		Me._lpwt_11.Name = "_lpwt_11"
		Me._lpwt_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_11.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_11.TabIndex = 92
		Me._lpwt_11.Text = " 1000"
		Me._lpwt_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_11
		'
		Me._LCPUNUM_11.AcceptsReturn = True
		Me._LCPUNUM_11.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_11.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_11, CType(11, Short))
		Me._LCPUNUM_11.Location = New System.Drawing.Point(305, 414)
		Me._LCPUNUM_11.MaxLength = 5
		Me._LCPUNUM_11.Multiline = True
		Me._LCPUNUM_11.Name = "_LCPUNUM_11"
		Me._LCPUNUM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_11.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_11.TabIndex = 91
		Me._LCPUNUM_11.Text = " 6"
		Me._LCPUNUM_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_12
		'
		Me._lpwt_12.AcceptsReturn = True
		Me._lpwt_12.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_12.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_12, CType(12, Short))
		Me._lpwt_12.Location = New System.Drawing.Point(400, 439)
		Me._lpwt_12.MaxLength = 7
		Me._lpwt_12.Multiline = True
		Me._lpwt_12.Name = "_lpwt_12"
		Me._lpwt_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_12.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_12.TabIndex = 90
		Me._lpwt_12.Text = " 1000"
		Me._lpwt_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_12
		'
		Me._LCPUNUM_12.AcceptsReturn = True
		Me._LCPUNUM_12.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_12.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_12, CType(12, Short))
		Me._LCPUNUM_12.Location = New System.Drawing.Point(305, 438)
		Me._LCPUNUM_12.MaxLength = 5
		Me._LCPUNUM_12.Multiline = True
		Me._LCPUNUM_12.Name = "_LCPUNUM_12"
		Me._LCPUNUM_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_12.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_12.TabIndex = 89
		Me._LCPUNUM_12.Text = " 6"
		Me._LCPUNUM_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_13
		'
		Me._lpwt_13.AcceptsReturn = True
		Me._lpwt_13.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_13.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_13, CType(13, Short))
		Me._lpwt_13.Location = New System.Drawing.Point(400, 463)
		Me._lpwt_13.MaxLength = 7
		Me._lpwt_13.Multiline = True
		Me._lpwt_13.Name = "_lpwt_13"
		Me._lpwt_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_13.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_13.TabIndex = 88
		Me._lpwt_13.Text = " 1000"
		Me._lpwt_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_13
		'
		Me._LCPUNUM_13.AcceptsReturn = True
		Me._LCPUNUM_13.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_13.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_13, CType(13, Short))
		Me._LCPUNUM_13.Location = New System.Drawing.Point(305, 462)
		Me._LCPUNUM_13.MaxLength = 5
		Me._LCPUNUM_13.Multiline = True
		Me._LCPUNUM_13.Name = "_LCPUNUM_13"
		Me._LCPUNUM_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_13.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_13.TabIndex = 87
		Me._LCPUNUM_13.Text = " 6"
		Me._LCPUNUM_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpwt_14
		'
		Me._lpwt_14.AcceptsReturn = True
		Me._lpwt_14.BackColor = System.Drawing.SystemColors.Window
		Me._lpwt_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpwt_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpwt_14.ForeColor = System.Drawing.Color.Blue
		Me.lpwt.SetIndex(Me._lpwt_14, CType(14, Short))
		Me._lpwt_14.Location = New System.Drawing.Point(400, 487)
		Me._lpwt_14.MaxLength = 7
		Me._lpwt_14.Multiline = True
		Me._lpwt_14.Name = "_lpwt_14"
		Me._lpwt_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpwt_14.Size = New System.Drawing.Size(57, 25)
		Me._lpwt_14.TabIndex = 86
		Me._lpwt_14.Text = " 1000"
		Me._lpwt_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LCPUNUM_14
		'
		Me._LCPUNUM_14.AcceptsReturn = True
		Me._LCPUNUM_14.BackColor = System.Drawing.SystemColors.Window
		Me._LCPUNUM_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LCPUNUM_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LCPUNUM_14.ForeColor = System.Drawing.Color.Blue
		Me.LCPUNUM.SetIndex(Me._LCPUNUM_14, CType(14, Short))
		Me._LCPUNUM_14.Location = New System.Drawing.Point(305, 486)
		Me._LCPUNUM_14.MaxLength = 5
		Me._LCPUNUM_14.Multiline = True
		Me._LCPUNUM_14.Name = "_LCPUNUM_14"
		Me._LCPUNUM_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LCPUNUM_14.Size = New System.Drawing.Size(49, 25)
		Me._LCPUNUM_14.TabIndex = 85
		Me._LCPUNUM_14.Text = " 6"
		Me._LCPUNUM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_label1_0
		'
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(8, 8)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(137, 19)
		Me._label1_0.TabIndex = 1
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "LPAR Overhead (%):"
		'
		'_label1_3
		'
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(272, 104)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Multiline = True
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(73, 35)
		Me._label1_3.TabIndex = 18
		Me._label1_3.TabStop = False
		Me._label1_3.Text = " " & vbCrLf & "#  LCPUs" & vbCrLf
		'
		'_label1_4
		'
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_4, CType(4, Short))
		Me._label1_4.Location = New System.Drawing.Point(400, 103)
		Me._label1_4.MaxLength = 80
		Me._label1_4.Multiline = True
		Me._label1_4.Name = "_label1_4"
		Me._label1_4.ReadOnly = True
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.Size = New System.Drawing.Size(89, 33)
		Me._label1_4.TabIndex = 19
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "Weighting" & vbCrLf & "Factor" & vbCrLf
		'
		'_label1_6
		'
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_6, CType(6, Short))
		Me._label1_6.Location = New System.Drawing.Point(523, 102)
		Me._label1_6.MaxLength = 80
		Me._label1_6.Multiline = True
		Me._label1_6.Name = "_label1_6"
		Me._label1_6.ReadOnly = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.Size = New System.Drawing.Size(81, 41)
		Me._label1_6.TabIndex = 20
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Capping" & vbCrLf & "Yes    No" & vbCrLf
		'
		'_LPNUM_0
		'
		Me._LPNUM_0.AcceptsReturn = True
		Me._LPNUM_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_0.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_0, CType(0, Short))
		Me._LPNUM_0.Location = New System.Drawing.Point(80, 160)
		Me._LPNUM_0.MaxLength = 80
		Me._LPNUM_0.Name = "_LPNUM_0"
		Me._LPNUM_0.ReadOnly = True
		Me._LPNUM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_0.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_0.TabIndex = 84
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
		Me._LPNUM_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_1.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_1, CType(1, Short))
		Me._LPNUM_1.Location = New System.Drawing.Point(80, 184)
		Me._LPNUM_1.MaxLength = 80
		Me._LPNUM_1.Name = "_LPNUM_1"
		Me._LPNUM_1.ReadOnly = True
		Me._LPNUM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_1.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_1.TabIndex = 83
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
		Me._LPNUM_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_2.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_2, CType(2, Short))
		Me._LPNUM_2.Location = New System.Drawing.Point(80, 208)
		Me._LPNUM_2.MaxLength = 80
		Me._LPNUM_2.Name = "_LPNUM_2"
		Me._LPNUM_2.ReadOnly = True
		Me._LPNUM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_2.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_2.TabIndex = 82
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
		Me._LPNUM_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_3.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_3, CType(3, Short))
		Me._LPNUM_3.Location = New System.Drawing.Point(80, 232)
		Me._LPNUM_3.MaxLength = 80
		Me._LPNUM_3.Name = "_LPNUM_3"
		Me._LPNUM_3.ReadOnly = True
		Me._LPNUM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_3.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_3.TabIndex = 81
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
		Me._LPNUM_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_4.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_4, CType(4, Short))
		Me._LPNUM_4.Location = New System.Drawing.Point(80, 256)
		Me._LPNUM_4.MaxLength = 80
		Me._LPNUM_4.Name = "_LPNUM_4"
		Me._LPNUM_4.ReadOnly = True
		Me._LPNUM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_4.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_4.TabIndex = 80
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
		Me._LPNUM_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_5.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_5, CType(5, Short))
		Me._LPNUM_5.Location = New System.Drawing.Point(80, 280)
		Me._LPNUM_5.MaxLength = 80
		Me._LPNUM_5.Name = "_LPNUM_5"
		Me._LPNUM_5.ReadOnly = True
		Me._LPNUM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_5.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_5.TabIndex = 79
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
		Me._LPNUM_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_6.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_6, CType(6, Short))
		Me._LPNUM_6.Location = New System.Drawing.Point(80, 304)
		Me._LPNUM_6.MaxLength = 80
		Me._LPNUM_6.Name = "_LPNUM_6"
		Me._LPNUM_6.ReadOnly = True
		Me._LPNUM_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_6.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_6.TabIndex = 78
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
		Me._LPNUM_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_7.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_7, CType(7, Short))
		Me._LPNUM_7.Location = New System.Drawing.Point(80, 328)
		Me._LPNUM_7.MaxLength = 80
		Me._LPNUM_7.Name = "_LPNUM_7"
		Me._LPNUM_7.ReadOnly = True
		Me._LPNUM_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_7.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_7.TabIndex = 77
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
		Me._LPNUM_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_8.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_8, CType(8, Short))
		Me._LPNUM_8.Location = New System.Drawing.Point(80, 352)
		Me._LPNUM_8.MaxLength = 80
		Me._LPNUM_8.Name = "_LPNUM_8"
		Me._LPNUM_8.ReadOnly = True
		Me._LPNUM_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_8.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_8.TabIndex = 76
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
		Me._LPNUM_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_9.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_9, CType(9, Short))
		Me._LPNUM_9.Location = New System.Drawing.Point(80, 376)
		Me._LPNUM_9.MaxLength = 80
		Me._LPNUM_9.Name = "_LPNUM_9"
		Me._LPNUM_9.ReadOnly = True
		Me._LPNUM_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_9.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_9.TabIndex = 75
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
		Me._LPNUM_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_10.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_10, CType(10, Short))
		Me._LPNUM_10.Location = New System.Drawing.Point(80, 400)
		Me._LPNUM_10.MaxLength = 80
		Me._LPNUM_10.Name = "_LPNUM_10"
		Me._LPNUM_10.ReadOnly = True
		Me._LPNUM_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_10.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_10.TabIndex = 74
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
		Me._LPNUM_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_11.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_11, CType(11, Short))
		Me._LPNUM_11.Location = New System.Drawing.Point(80, 424)
		Me._LPNUM_11.MaxLength = 80
		Me._LPNUM_11.Name = "_LPNUM_11"
		Me._LPNUM_11.ReadOnly = True
		Me._LPNUM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_11.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_11.TabIndex = 73
		Me._LPNUM_11.TabStop = False
		Me._LPNUM_11.Text = "# 12"
		Me._LPNUM_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_12
		'
		Me._LPNUM_12.AcceptsReturn = True
		Me._LPNUM_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_12.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_12, CType(12, Short))
		Me._LPNUM_12.Location = New System.Drawing.Point(80, 448)
		Me._LPNUM_12.MaxLength = 80
		Me._LPNUM_12.Name = "_LPNUM_12"
		Me._LPNUM_12.ReadOnly = True
		Me._LPNUM_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_12.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_12.TabIndex = 72
		Me._LPNUM_12.TabStop = False
		Me._LPNUM_12.Text = "# 13"
		Me._LPNUM_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_13
		'
		Me._LPNUM_13.AcceptsReturn = True
		Me._LPNUM_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_13.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_13, CType(13, Short))
		Me._LPNUM_13.Location = New System.Drawing.Point(80, 472)
		Me._LPNUM_13.MaxLength = 80
		Me._LPNUM_13.Name = "_LPNUM_13"
		Me._LPNUM_13.ReadOnly = True
		Me._LPNUM_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_13.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_13.TabIndex = 71
		Me._LPNUM_13.TabStop = False
		Me._LPNUM_13.Text = "# 14"
		Me._LPNUM_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_14
		'
		Me._LPNUM_14.AcceptsReturn = True
		Me._LPNUM_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_14.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_14, CType(14, Short))
		Me._LPNUM_14.Location = New System.Drawing.Point(80, 496)
		Me._LPNUM_14.MaxLength = 80
		Me._LPNUM_14.Name = "_LPNUM_14"
		Me._LPNUM_14.ReadOnly = True
		Me._LPNUM_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_14.Size = New System.Drawing.Size(33, 19)
		Me._LPNUM_14.TabIndex = 70
		Me._LPNUM_14.TabStop = False
		Me._LPNUM_14.Text = "# 15"
		Me._LPNUM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_0
		'
		Me._Picture1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_0.Controls.Add(Me._Option1_0)
		Me._Picture1_0.Controls.Add(Me._Option2_0)
		Me._Picture1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
		Me._Picture1_0.Location = New System.Drawing.Point(515, 150)
		Me._Picture1_0.Name = "_Picture1_0"
		Me._Picture1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_0.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_0.TabIndex = 67
		'
		'_Option1_0
		'
		Me._Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
		Me._Option1_0.Location = New System.Drawing.Point(16, 8)
		Me._Option1_0.Name = "_Option1_0"
		Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_0.Size = New System.Drawing.Size(25, 13)
		Me._Option1_0.TabIndex = 69
		Me._Option1_0.TabStop = True
		Me._Option1_0.Text = "Y"
		Me._Option1_0.UseVisualStyleBackColor = False
		'
		'_Option2_0
		'
		Me._Option2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_0.Checked = True
		Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_0, CType(0, Short))
		Me._Option2_0.Location = New System.Drawing.Point(48, 8)
		Me._Option2_0.Name = "_Option2_0"
		Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_0.Size = New System.Drawing.Size(33, 13)
		Me._Option2_0.TabIndex = 68
		Me._Option2_0.TabStop = True
		Me._Option2_0.Text = "N"
		Me._Option2_0.UseVisualStyleBackColor = False
		'
		'_Picture1_1
		'
		Me._Picture1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_1.Controls.Add(Me._Option2_1)
		Me._Picture1_1.Controls.Add(Me._Option1_1)
		Me._Picture1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
		Me._Picture1_1.Location = New System.Drawing.Point(515, 174)
		Me._Picture1_1.Name = "_Picture1_1"
		Me._Picture1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_1.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_1.TabIndex = 64
		'
		'_Option2_1
		'
		Me._Option2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_1.Checked = True
		Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_1, CType(1, Short))
		Me._Option2_1.Location = New System.Drawing.Point(48, 8)
		Me._Option2_1.Name = "_Option2_1"
		Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_1.Size = New System.Drawing.Size(33, 13)
		Me._Option2_1.TabIndex = 66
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
		Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
		Me._Option1_1.Location = New System.Drawing.Point(16, 8)
		Me._Option1_1.Name = "_Option1_1"
		Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_1.Size = New System.Drawing.Size(25, 13)
		Me._Option1_1.TabIndex = 65
		Me._Option1_1.TabStop = True
		Me._Option1_1.Text = "Y"
		Me._Option1_1.UseVisualStyleBackColor = False
		'
		'_Picture1_2
		'
		Me._Picture1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_2.Controls.Add(Me._Option2_2)
		Me._Picture1_2.Controls.Add(Me._Option1_2)
		Me._Picture1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_2, CType(2, Short))
		Me._Picture1_2.Location = New System.Drawing.Point(515, 198)
		Me._Picture1_2.Name = "_Picture1_2"
		Me._Picture1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_2.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_2.TabIndex = 61
		'
		'_Option2_2
		'
		Me._Option2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_2.Checked = True
		Me._Option2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_2, CType(2, Short))
		Me._Option2_2.Location = New System.Drawing.Point(48, 8)
		Me._Option2_2.Name = "_Option2_2"
		Me._Option2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_2.Size = New System.Drawing.Size(33, 13)
		Me._Option2_2.TabIndex = 63
		Me._Option2_2.TabStop = True
		Me._Option2_2.Text = "N"
		Me._Option2_2.UseVisualStyleBackColor = False
		'
		'_Option1_2
		'
		Me._Option1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
		Me._Option1_2.Location = New System.Drawing.Point(16, 8)
		Me._Option1_2.Name = "_Option1_2"
		Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_2.Size = New System.Drawing.Size(25, 13)
		Me._Option1_2.TabIndex = 62
		Me._Option1_2.TabStop = True
		Me._Option1_2.Text = "Y"
		Me._Option1_2.UseVisualStyleBackColor = False
		'
		'_Picture1_3
		'
		Me._Picture1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_3.Controls.Add(Me._Option2_3)
		Me._Picture1_3.Controls.Add(Me._Option1_3)
		Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_3, CType(3, Short))
		Me._Picture1_3.Location = New System.Drawing.Point(515, 222)
		Me._Picture1_3.Name = "_Picture1_3"
		Me._Picture1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_3.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_3.TabIndex = 58
		'
		'_Option2_3
		'
		Me._Option2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_3.Checked = True
		Me._Option2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_3, CType(3, Short))
		Me._Option2_3.Location = New System.Drawing.Point(48, 8)
		Me._Option2_3.Name = "_Option2_3"
		Me._Option2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_3.Size = New System.Drawing.Size(33, 13)
		Me._Option2_3.TabIndex = 60
		Me._Option2_3.TabStop = True
		Me._Option2_3.Text = "N"
		Me._Option2_3.UseVisualStyleBackColor = False
		'
		'_Option1_3
		'
		Me._Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_3, CType(3, Short))
		Me._Option1_3.Location = New System.Drawing.Point(16, 8)
		Me._Option1_3.Name = "_Option1_3"
		Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_3.Size = New System.Drawing.Size(25, 13)
		Me._Option1_3.TabIndex = 59
		Me._Option1_3.TabStop = True
		Me._Option1_3.Text = "Y"
		Me._Option1_3.UseVisualStyleBackColor = False
		'
		'_Picture1_4
		'
		Me._Picture1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_4.Controls.Add(Me._Option2_4)
		Me._Picture1_4.Controls.Add(Me._Option1_4)
		Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_4, CType(4, Short))
		Me._Picture1_4.Location = New System.Drawing.Point(515, 246)
		Me._Picture1_4.Name = "_Picture1_4"
		Me._Picture1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_4.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_4.TabIndex = 55
		'
		'_Option2_4
		'
		Me._Option2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_4.Checked = True
		Me._Option2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_4, CType(4, Short))
		Me._Option2_4.Location = New System.Drawing.Point(48, 8)
		Me._Option2_4.Name = "_Option2_4"
		Me._Option2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_4.Size = New System.Drawing.Size(33, 13)
		Me._Option2_4.TabIndex = 57
		Me._Option2_4.TabStop = True
		Me._Option2_4.Text = "N"
		Me._Option2_4.UseVisualStyleBackColor = False
		'
		'_Option1_4
		'
		Me._Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
		Me._Option1_4.Location = New System.Drawing.Point(16, 8)
		Me._Option1_4.Name = "_Option1_4"
		Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_4.Size = New System.Drawing.Size(25, 13)
		Me._Option1_4.TabIndex = 56
		Me._Option1_4.TabStop = True
		Me._Option1_4.Text = "Y"
		Me._Option1_4.UseVisualStyleBackColor = False
		'
		'_Picture1_5
		'
		Me._Picture1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_5.Controls.Add(Me._Option2_5)
		Me._Picture1_5.Controls.Add(Me._Option1_5)
		Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_5, CType(5, Short))
		Me._Picture1_5.Location = New System.Drawing.Point(515, 270)
		Me._Picture1_5.Name = "_Picture1_5"
		Me._Picture1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_5.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_5.TabIndex = 52
		'
		'_Option2_5
		'
		Me._Option2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_5.Checked = True
		Me._Option2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_5, CType(5, Short))
		Me._Option2_5.Location = New System.Drawing.Point(48, 8)
		Me._Option2_5.Name = "_Option2_5"
		Me._Option2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_5.Size = New System.Drawing.Size(33, 13)
		Me._Option2_5.TabIndex = 54
		Me._Option2_5.TabStop = True
		Me._Option2_5.Text = "N"
		Me._Option2_5.UseVisualStyleBackColor = False
		'
		'_Option1_5
		'
		Me._Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_5, CType(5, Short))
		Me._Option1_5.Location = New System.Drawing.Point(16, 8)
		Me._Option1_5.Name = "_Option1_5"
		Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_5.Size = New System.Drawing.Size(25, 13)
		Me._Option1_5.TabIndex = 53
		Me._Option1_5.TabStop = True
		Me._Option1_5.Text = "Y"
		Me._Option1_5.UseVisualStyleBackColor = False
		'
		'_Picture1_6
		'
		Me._Picture1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_6.Controls.Add(Me._Option2_6)
		Me._Picture1_6.Controls.Add(Me._Option1_6)
		Me._Picture1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_6, CType(6, Short))
		Me._Picture1_6.Location = New System.Drawing.Point(515, 294)
		Me._Picture1_6.Name = "_Picture1_6"
		Me._Picture1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_6.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_6.TabIndex = 49
		'
		'_Option2_6
		'
		Me._Option2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_6.Checked = True
		Me._Option2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_6, CType(6, Short))
		Me._Option2_6.Location = New System.Drawing.Point(48, 8)
		Me._Option2_6.Name = "_Option2_6"
		Me._Option2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_6.Size = New System.Drawing.Size(33, 13)
		Me._Option2_6.TabIndex = 51
		Me._Option2_6.TabStop = True
		Me._Option2_6.Text = "N"
		Me._Option2_6.UseVisualStyleBackColor = False
		'
		'_Option1_6
		'
		Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_6, CType(6, Short))
		Me._Option1_6.Location = New System.Drawing.Point(16, 8)
		Me._Option1_6.Name = "_Option1_6"
		Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_6.Size = New System.Drawing.Size(25, 13)
		Me._Option1_6.TabIndex = 50
		Me._Option1_6.TabStop = True
		Me._Option1_6.Text = "Y"
		Me._Option1_6.UseVisualStyleBackColor = False
		'
		'_Picture1_7
		'
		Me._Picture1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_7.Controls.Add(Me._Option2_7)
		Me._Picture1_7.Controls.Add(Me._Option1_7)
		Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_7, CType(7, Short))
		Me._Picture1_7.Location = New System.Drawing.Point(515, 318)
		Me._Picture1_7.Name = "_Picture1_7"
		Me._Picture1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_7.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_7.TabIndex = 46
		'
		'_Option2_7
		'
		Me._Option2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_7.Checked = True
		Me._Option2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_7, CType(7, Short))
		Me._Option2_7.Location = New System.Drawing.Point(48, 8)
		Me._Option2_7.Name = "_Option2_7"
		Me._Option2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_7.Size = New System.Drawing.Size(33, 13)
		Me._Option2_7.TabIndex = 48
		Me._Option2_7.TabStop = True
		Me._Option2_7.Text = "N"
		Me._Option2_7.UseVisualStyleBackColor = False
		'
		'_Option1_7
		'
		Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_7, CType(7, Short))
		Me._Option1_7.Location = New System.Drawing.Point(16, 8)
		Me._Option1_7.Name = "_Option1_7"
		Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_7.Size = New System.Drawing.Size(25, 13)
		Me._Option1_7.TabIndex = 47
		Me._Option1_7.TabStop = True
		Me._Option1_7.Text = "Y"
		Me._Option1_7.UseVisualStyleBackColor = False
		'
		'_Picture1_8
		'
		Me._Picture1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_8.Controls.Add(Me._Option2_8)
		Me._Picture1_8.Controls.Add(Me._Option1_8)
		Me._Picture1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_8, CType(8, Short))
		Me._Picture1_8.Location = New System.Drawing.Point(515, 342)
		Me._Picture1_8.Name = "_Picture1_8"
		Me._Picture1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_8.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_8.TabIndex = 43
		'
		'_Option2_8
		'
		Me._Option2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_8.Checked = True
		Me._Option2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_8, CType(8, Short))
		Me._Option2_8.Location = New System.Drawing.Point(48, 8)
		Me._Option2_8.Name = "_Option2_8"
		Me._Option2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_8.Size = New System.Drawing.Size(33, 13)
		Me._Option2_8.TabIndex = 45
		Me._Option2_8.TabStop = True
		Me._Option2_8.Text = "N"
		Me._Option2_8.UseVisualStyleBackColor = False
		'
		'_Option1_8
		'
		Me._Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_8, CType(8, Short))
		Me._Option1_8.Location = New System.Drawing.Point(16, 8)
		Me._Option1_8.Name = "_Option1_8"
		Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_8.Size = New System.Drawing.Size(25, 13)
		Me._Option1_8.TabIndex = 44
		Me._Option1_8.TabStop = True
		Me._Option1_8.Text = "Y"
		Me._Option1_8.UseVisualStyleBackColor = False
		'
		'_Picture1_9
		'
		Me._Picture1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_9.Controls.Add(Me._Option2_9)
		Me._Picture1_9.Controls.Add(Me._Option1_9)
		Me._Picture1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_9, CType(9, Short))
		Me._Picture1_9.Location = New System.Drawing.Point(515, 366)
		Me._Picture1_9.Name = "_Picture1_9"
		Me._Picture1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_9.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_9.TabIndex = 40
		'
		'_Option2_9
		'
		Me._Option2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_9.Checked = True
		Me._Option2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_9, CType(9, Short))
		Me._Option2_9.Location = New System.Drawing.Point(48, 8)
		Me._Option2_9.Name = "_Option2_9"
		Me._Option2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_9.Size = New System.Drawing.Size(33, 13)
		Me._Option2_9.TabIndex = 42
		Me._Option2_9.TabStop = True
		Me._Option2_9.Text = "N"
		Me._Option2_9.UseVisualStyleBackColor = False
		'
		'_Option1_9
		'
		Me._Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_9, CType(9, Short))
		Me._Option1_9.Location = New System.Drawing.Point(16, 8)
		Me._Option1_9.Name = "_Option1_9"
		Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_9.Size = New System.Drawing.Size(25, 13)
		Me._Option1_9.TabIndex = 41
		Me._Option1_9.TabStop = True
		Me._Option1_9.Text = "Y"
		Me._Option1_9.UseVisualStyleBackColor = False
		'
		'_Picture1_10
		'
		Me._Picture1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_10.Controls.Add(Me._Option2_10)
		Me._Picture1_10.Controls.Add(Me._Option1_10)
		Me._Picture1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_10, CType(10, Short))
		Me._Picture1_10.Location = New System.Drawing.Point(515, 390)
		Me._Picture1_10.Name = "_Picture1_10"
		Me._Picture1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_10.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_10.TabIndex = 37
		'
		'_Option2_10
		'
		Me._Option2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_10.Checked = True
		Me._Option2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_10, CType(10, Short))
		Me._Option2_10.Location = New System.Drawing.Point(48, 8)
		Me._Option2_10.Name = "_Option2_10"
		Me._Option2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_10.Size = New System.Drawing.Size(33, 13)
		Me._Option2_10.TabIndex = 39
		Me._Option2_10.TabStop = True
		Me._Option2_10.Text = "N"
		Me._Option2_10.UseVisualStyleBackColor = False
		'
		'_Option1_10
		'
		Me._Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_10, CType(10, Short))
		Me._Option1_10.Location = New System.Drawing.Point(16, 8)
		Me._Option1_10.Name = "_Option1_10"
		Me._Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_10.Size = New System.Drawing.Size(25, 13)
		Me._Option1_10.TabIndex = 38
		Me._Option1_10.TabStop = True
		Me._Option1_10.Text = "Y"
		Me._Option1_10.UseVisualStyleBackColor = False
		'
		'_Picture1_11
		'
		Me._Picture1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_11.Controls.Add(Me._Option2_11)
		Me._Picture1_11.Controls.Add(Me._Option1_11)
		Me._Picture1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_11, CType(11, Short))
		Me._Picture1_11.Location = New System.Drawing.Point(515, 414)
		Me._Picture1_11.Name = "_Picture1_11"
		Me._Picture1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_11.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_11.TabIndex = 34
		'
		'_Option2_11
		'
		Me._Option2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_11.Checked = True
		Me._Option2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_11, CType(11, Short))
		Me._Option2_11.Location = New System.Drawing.Point(48, 8)
		Me._Option2_11.Name = "_Option2_11"
		Me._Option2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_11.Size = New System.Drawing.Size(33, 13)
		Me._Option2_11.TabIndex = 36
		Me._Option2_11.TabStop = True
		Me._Option2_11.Text = "N"
		Me._Option2_11.UseVisualStyleBackColor = False
		'
		'_Option1_11
		'
		Me._Option1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_11, CType(11, Short))
		Me._Option1_11.Location = New System.Drawing.Point(16, 8)
		Me._Option1_11.Name = "_Option1_11"
		Me._Option1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_11.Size = New System.Drawing.Size(25, 13)
		Me._Option1_11.TabIndex = 35
		Me._Option1_11.TabStop = True
		Me._Option1_11.Text = "Y"
		Me._Option1_11.UseVisualStyleBackColor = False
		'
		'_Picture1_12
		'
		Me._Picture1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_12.Controls.Add(Me._Option2_12)
		Me._Picture1_12.Controls.Add(Me._Option1_12)
		Me._Picture1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_12, CType(12, Short))
		Me._Picture1_12.Location = New System.Drawing.Point(515, 438)
		Me._Picture1_12.Name = "_Picture1_12"
		Me._Picture1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_12.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_12.TabIndex = 31
		'
		'_Option2_12
		'
		Me._Option2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_12.Checked = True
		Me._Option2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_12, CType(12, Short))
		Me._Option2_12.Location = New System.Drawing.Point(48, 8)
		Me._Option2_12.Name = "_Option2_12"
		Me._Option2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_12.Size = New System.Drawing.Size(33, 13)
		Me._Option2_12.TabIndex = 33
		Me._Option2_12.TabStop = True
		Me._Option2_12.Text = "N"
		Me._Option2_12.UseVisualStyleBackColor = False
		'
		'_Option1_12
		'
		Me._Option1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_12, CType(12, Short))
		Me._Option1_12.Location = New System.Drawing.Point(16, 8)
		Me._Option1_12.Name = "_Option1_12"
		Me._Option1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_12.Size = New System.Drawing.Size(25, 13)
		Me._Option1_12.TabIndex = 32
		Me._Option1_12.TabStop = True
		Me._Option1_12.Text = "Y"
		Me._Option1_12.UseVisualStyleBackColor = False
		'
		'_Picture1_13
		'
		Me._Picture1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_13.Controls.Add(Me._Option2_13)
		Me._Picture1_13.Controls.Add(Me._Option1_13)
		Me._Picture1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_13, CType(13, Short))
		Me._Picture1_13.Location = New System.Drawing.Point(515, 462)
		Me._Picture1_13.Name = "_Picture1_13"
		Me._Picture1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_13.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_13.TabIndex = 28
		'
		'_Option2_13
		'
		Me._Option2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_13.Checked = True
		Me._Option2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_13, CType(13, Short))
		Me._Option2_13.Location = New System.Drawing.Point(48, 8)
		Me._Option2_13.Name = "_Option2_13"
		Me._Option2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_13.Size = New System.Drawing.Size(33, 13)
		Me._Option2_13.TabIndex = 30
		Me._Option2_13.TabStop = True
		Me._Option2_13.Text = "N"
		Me._Option2_13.UseVisualStyleBackColor = False
		'
		'_Option1_13
		'
		Me._Option1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_13, CType(13, Short))
		Me._Option1_13.Location = New System.Drawing.Point(16, 8)
		Me._Option1_13.Name = "_Option1_13"
		Me._Option1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_13.Size = New System.Drawing.Size(25, 13)
		Me._Option1_13.TabIndex = 29
		Me._Option1_13.TabStop = True
		Me._Option1_13.Text = "Y"
		Me._Option1_13.UseVisualStyleBackColor = False
		'
		'_Picture1_14
		'
		Me._Picture1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_14.Controls.Add(Me._Option2_14)
		Me._Picture1_14.Controls.Add(Me._Option1_14)
		Me._Picture1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_14, CType(14, Short))
		Me._Picture1_14.Location = New System.Drawing.Point(515, 486)
		Me._Picture1_14.Name = "_Picture1_14"
		Me._Picture1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_14.Size = New System.Drawing.Size(81, 25)
		Me._Picture1_14.TabIndex = 24
		'
		'_Option2_14
		'
		Me._Option2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_14.Checked = True
		Me._Option2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_14, CType(14, Short))
		Me._Option2_14.Location = New System.Drawing.Point(48, 8)
		Me._Option2_14.Name = "_Option2_14"
		Me._Option2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_14.Size = New System.Drawing.Size(33, 13)
		Me._Option2_14.TabIndex = 27
		Me._Option2_14.TabStop = True
		Me._Option2_14.Text = "N"
		Me._Option2_14.UseVisualStyleBackColor = False
		'
		'_Option1_14
		'
		Me._Option1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_14, CType(14, Short))
		Me._Option1_14.Location = New System.Drawing.Point(16, 8)
		Me._Option1_14.Name = "_Option1_14"
		Me._Option1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_14.Size = New System.Drawing.Size(25, 13)
		Me._Option1_14.TabIndex = 26
		Me._Option1_14.TabStop = True
		Me._Option1_14.Text = "Y"
		Me._Option1_14.UseVisualStyleBackColor = False
		'
		'help
		'
		Me.help.BackColor = System.Drawing.SystemColors.Control
		Me.help.Cursor = System.Windows.Forms.Cursors.Default
		Me.help.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.help.Location = New System.Drawing.Point(512, 520)
		Me.help.Name = "help"
		Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.help.Size = New System.Drawing.Size(73, 33)
		Me.help.TabIndex = 25
		Me.help.Text = "Help"
		Me.help.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(280, 520)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(65, 33)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'zlparwiz
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(830, 588)
		Me.Controls.Add(Me.back)
		Me.Controls.Add(Me.Next_Renamed)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._lpnm_0)
		Me.Controls.Add(Me._lpnm_1)
		Me.Controls.Add(Me._lpnm_2)
		Me.Controls.Add(Me._lpnm_3)
		Me.Controls.Add(Me._lpnm_4)
		Me.Controls.Add(Me._lpnm_5)
		Me.Controls.Add(Me._lpnm_6)
		Me.Controls.Add(Me._lpnm_7)
		Me.Controls.Add(Me._lpnm_8)
		Me.Controls.Add(Me._lpnm_9)
		Me.Controls.Add(Me._lpnm_10)
		Me.Controls.Add(Me._lpnm_11)
		Me.Controls.Add(Me._lpnm_12)
		Me.Controls.Add(Me._lpnm_13)
		Me.Controls.Add(Me._lpnm_14)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me.lcpu)
		Me.Controls.Add(Me._label1_12)
		Me.Controls.Add(Me._label1_11)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me.sel)
		Me.Controls.Add(Me.cpudescr)
		Me.Controls.Add(Me.NUMCPUS)
		Me.Controls.Add(Me.CPUSPEED)
		Me.Controls.Add(Me.Pict3)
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
		Me.Controls.Add(Me._lpwt_6)
		Me.Controls.Add(Me._LCPUNUM_6)
		Me.Controls.Add(Me._lpwt_7)
		Me.Controls.Add(Me._LCPUNUM_7)
		Me.Controls.Add(Me._lpwt_8)
		Me.Controls.Add(Me._LCPUNUM_8)
		Me.Controls.Add(Me._lpwt_9)
		Me.Controls.Add(Me._LCPUNUM_9)
		Me.Controls.Add(Me._lpwt_10)
		Me.Controls.Add(Me._LCPUNUM_10)
		Me.Controls.Add(Me._lpwt_11)
		Me.Controls.Add(Me._LCPUNUM_11)
		Me.Controls.Add(Me._lpwt_12)
		Me.Controls.Add(Me._LCPUNUM_12)
		Me.Controls.Add(Me._lpwt_13)
		Me.Controls.Add(Me._LCPUNUM_13)
		Me.Controls.Add(Me._lpwt_14)
		Me.Controls.Add(Me._LCPUNUM_14)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_4)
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
		Me.Name = "zlparwiz"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "ZAAP LPAR Definition Screen for Run Wizard- Change LPAR Definitions for each proc" & _
		"essor"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Pict3.ResumeLayout(False)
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
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
