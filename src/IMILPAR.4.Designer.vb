Partial Class imilpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.zAAPonzIIPCB = New System.Windows.Forms.CheckBox
		Me._label1_10 = New System.Windows.Forms.TextBox
		Me._Picture3_0 = New System.Windows.Forms.Panel
		Me._Option6_0 = New System.Windows.Forms.RadioButton
		Me._Option5_0 = New System.Windows.Forms.RadioButton
		Me._Picture3_1 = New System.Windows.Forms.Panel
		Me._Option5_1 = New System.Windows.Forms.RadioButton
		Me._Option6_1 = New System.Windows.Forms.RadioButton
		Me._Picture3_2 = New System.Windows.Forms.Panel
		Me._Option5_2 = New System.Windows.Forms.RadioButton
		Me._Option6_2 = New System.Windows.Forms.RadioButton
		Me._Picture3_3 = New System.Windows.Forms.Panel
		Me._Option5_3 = New System.Windows.Forms.RadioButton
		Me._Option6_3 = New System.Windows.Forms.RadioButton
		Me._Picture3_4 = New System.Windows.Forms.Panel
		Me._Option5_4 = New System.Windows.Forms.RadioButton
		Me._Option6_4 = New System.Windows.Forms.RadioButton
		Me._Picture3_5 = New System.Windows.Forms.Panel
		Me._Option6_5 = New System.Windows.Forms.RadioButton
		Me._Option5_5 = New System.Windows.Forms.RadioButton
		Me._Picture3_6 = New System.Windows.Forms.Panel
		Me._Option6_6 = New System.Windows.Forms.RadioButton
		Me._Option5_6 = New System.Windows.Forms.RadioButton
		Me._Picture3_7 = New System.Windows.Forms.Panel
		Me._Option6_7 = New System.Windows.Forms.RadioButton
		Me._Option5_7 = New System.Windows.Forms.RadioButton
		Me._Picture3_8 = New System.Windows.Forms.Panel
		Me._Option5_8 = New System.Windows.Forms.RadioButton
		Me._Option6_8 = New System.Windows.Forms.RadioButton
		Me._Picture3_9 = New System.Windows.Forms.Panel
		Me._Option6_9 = New System.Windows.Forms.RadioButton
		Me._Option5_9 = New System.Windows.Forms.RadioButton
		Me._Picture3_10 = New System.Windows.Forms.Panel
		Me._Option6_10 = New System.Windows.Forms.RadioButton
		Me._Option5_10 = New System.Windows.Forms.RadioButton
		Me._Picture3_11 = New System.Windows.Forms.Panel
		Me._Option6_11 = New System.Windows.Forms.RadioButton
		Me._Option5_11 = New System.Windows.Forms.RadioButton
		Me._Picture3_12 = New System.Windows.Forms.Panel
		Me._Option5_12 = New System.Windows.Forms.RadioButton
		Me._Option6_12 = New System.Windows.Forms.RadioButton
		Me._Picture3_13 = New System.Windows.Forms.Panel
		Me._Option6_13 = New System.Windows.Forms.RadioButton
		Me._Option5_13 = New System.Windows.Forms.RadioButton
		Me._Picture3_14 = New System.Windows.Forms.Panel
		Me._Option6_14 = New System.Windows.Forms.RadioButton
		Me._Option5_14 = New System.Windows.Forms.RadioButton
		Me.back = New System.Windows.Forms.Button
		Me.Next_Renamed = New System.Windows.Forms.Button
		Me.procnum = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._lpnm_14 = New System.Windows.Forms.TextBox
		Me._lpnm_13 = New System.Windows.Forms.TextBox
		Me._lpnm_12 = New System.Windows.Forms.TextBox
		Me._lpnm_11 = New System.Windows.Forms.TextBox
		Me._lpnm_10 = New System.Windows.Forms.TextBox
		Me._lpnm_9 = New System.Windows.Forms.TextBox
		Me._lpnm_8 = New System.Windows.Forms.TextBox
		Me._lpnm_7 = New System.Windows.Forms.TextBox
		Me._lpnm_6 = New System.Windows.Forms.TextBox
		Me._lpnm_5 = New System.Windows.Forms.TextBox
		Me._lpnm_4 = New System.Windows.Forms.TextBox
		Me._lpnm_3 = New System.Windows.Forms.TextBox
		Me._lpnm_2 = New System.Windows.Forms.TextBox
		Me._lpnm_1 = New System.Windows.Forms.TextBox
		Me._lpnm_0 = New System.Windows.Forms.TextBox
		Me.Cancel = New System.Windows.Forms.Button
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me.lcpunm = New System.Windows.Forms.TextBox
		Me.lcpspeed = New System.Windows.Forms.TextBox
		Me.lcpnums = New System.Windows.Forms.TextBox
		Me._LCPUNUM_0 = New System.Windows.Forms.TextBox
		Me._lpwt_0 = New System.Windows.Forms.TextBox
		Me._LPMIPS_1 = New System.Windows.Forms.TextBox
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
		Me._LPMIPS_2 = New System.Windows.Forms.TextBox
		Me._LPMIPS_3 = New System.Windows.Forms.TextBox
		Me._LPMIPS_4 = New System.Windows.Forms.TextBox
		Me._LPMIPS_5 = New System.Windows.Forms.TextBox
		Me._LPMIPS_0 = New System.Windows.Forms.TextBox
		Me._LPMIPS_6 = New System.Windows.Forms.TextBox
		Me._lpwt_6 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_6 = New System.Windows.Forms.TextBox
		Me._LPMIPS_7 = New System.Windows.Forms.TextBox
		Me._lpwt_7 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_7 = New System.Windows.Forms.TextBox
		Me._LPMIPS_8 = New System.Windows.Forms.TextBox
		Me._lpwt_8 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_8 = New System.Windows.Forms.TextBox
		Me._LPMIPS_9 = New System.Windows.Forms.TextBox
		Me._lpwt_9 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_9 = New System.Windows.Forms.TextBox
		Me._LPMIPS_10 = New System.Windows.Forms.TextBox
		Me._lpwt_10 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_10 = New System.Windows.Forms.TextBox
		Me._LPMIPS_11 = New System.Windows.Forms.TextBox
		Me._lpwt_11 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_11 = New System.Windows.Forms.TextBox
		Me._LPMIPS_12 = New System.Windows.Forms.TextBox
		Me._lpwt_12 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_12 = New System.Windows.Forms.TextBox
		Me._LPMIPS_13 = New System.Windows.Forms.TextBox
		Me._lpwt_13 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_13 = New System.Windows.Forms.TextBox
		Me._LPMIPS_14 = New System.Windows.Forms.TextBox
		Me._lpwt_14 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_14 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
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
		Me.LPMIPS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.LPNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option5 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option6 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.Picture3 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpwt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me._Picture3_0.SuspendLayout()
		Me._Picture3_1.SuspendLayout()
		Me._Picture3_2.SuspendLayout()
		Me._Picture3_3.SuspendLayout()
		Me._Picture3_4.SuspendLayout()
		Me._Picture3_5.SuspendLayout()
		Me._Picture3_6.SuspendLayout()
		Me._Picture3_7.SuspendLayout()
		Me._Picture3_8.SuspendLayout()
		Me._Picture3_9.SuspendLayout()
		Me._Picture3_10.SuspendLayout()
		Me._Picture3_11.SuspendLayout()
		Me._Picture3_12.SuspendLayout()
		Me._Picture3_13.SuspendLayout()
		Me._Picture3_14.SuspendLayout()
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
		CType(Me.LPMIPS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'zAAPonzIIPCB
		'
		Me.zAAPonzIIPCB.BackColor = System.Drawing.SystemColors.Control
		Me.zAAPonzIIPCB.Cursor = System.Windows.Forms.Cursors.Default
		Me.zAAPonzIIPCB.Enabled = False
		Me.zAAPonzIIPCB.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.zAAPonzIIPCB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.zAAPonzIIPCB.Location = New System.Drawing.Point(432, 72)
		Me.zAAPonzIIPCB.Name = "zAAPonzIIPCB"
		Me.zAAPonzIIPCB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.zAAPonzIIPCB.Size = New System.Drawing.Size(137, 25)
		Me.zAAPonzIIPCB.TabIndex = 186
		Me.zAAPonzIIPCB.Text = "zAAP on zIIP"
		Me.zAAPonzIIPCB.UseVisualStyleBackColor = False
		'
		'_label1_10
		'
		Me._label1_10.AcceptsReturn = True
		Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_10.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(_label1_10, CType(10, Short))
		Me._label1_10.Location = New System.Drawing.Point(600, 104)
		Me._label1_10.MaxLength = 80
		Me._label1_10.Multiline = True
		Me._label1_10.Name = "_label1_10"
		Me._label1_10.ReadOnly = True
		Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_10.Size = New System.Drawing.Size(105, 43)
		Me._label1_10.TabIndex = 185
		Me._label1_10.TabStop = False
		Me._label1_10.Text = "IIPHonorPriority" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yes       No" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_Picture3_0
		'
		Me._Picture3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_0.Controls.Add(Me._Option6_0)
		Me._Picture3_0.Controls.Add(Me._Option5_0)
		Me._Picture3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_0, CType(0, Short))
		Me._Picture3_0.Location = New System.Drawing.Point(592, 152)
		Me._Picture3_0.Name = "_Picture3_0"
		Me._Picture3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_0.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_0.TabIndex = 182
		'
		'_Option6_0
		'
		Me._Option6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_0, CType(0, Short))
		Me._Option6_0.Location = New System.Drawing.Point(48, 8)
		Me._Option6_0.Name = "_Option6_0"
		Me._Option6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_0.Size = New System.Drawing.Size(33, 13)
		Me._Option6_0.TabIndex = 184
		Me._Option6_0.TabStop = True
		Me._Option6_0.Text = "N"
		Me._Option6_0.UseVisualStyleBackColor = False
		'
		'_Option5_0
		'
		Me._Option5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_0.Checked = True
		Me._Option5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_0, CType(0, Short))
		Me._Option5_0.Location = New System.Drawing.Point(16, 8)
		Me._Option5_0.Name = "_Option5_0"
		Me._Option5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_0.Size = New System.Drawing.Size(25, 13)
		Me._Option5_0.TabIndex = 183
		Me._Option5_0.TabStop = True
		Me._Option5_0.Text = "Y"
		Me._Option5_0.UseVisualStyleBackColor = False
		'
		'_Picture3_1
		'
		Me._Picture3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_1.Controls.Add(Me._Option5_1)
		Me._Picture3_1.Controls.Add(Me._Option6_1)
		Me._Picture3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_1, CType(1, Short))
		Me._Picture3_1.Location = New System.Drawing.Point(592, 176)
		Me._Picture3_1.Name = "_Picture3_1"
		Me._Picture3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_1.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_1.TabIndex = 179
		'
		'_Option5_1
		'
		Me._Option5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_1.Checked = True
		Me._Option5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_1, CType(1, Short))
		Me._Option5_1.Location = New System.Drawing.Point(16, 8)
		Me._Option5_1.Name = "_Option5_1"
		Me._Option5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_1.Size = New System.Drawing.Size(25, 13)
		Me._Option5_1.TabIndex = 181
		Me._Option5_1.TabStop = True
		Me._Option5_1.Text = "Y"
		Me._Option5_1.UseVisualStyleBackColor = False
		'
		'_Option6_1
		'
		Me._Option6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_1, CType(1, Short))
		Me._Option6_1.Location = New System.Drawing.Point(48, 8)
		Me._Option6_1.Name = "_Option6_1"
		Me._Option6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_1.Size = New System.Drawing.Size(33, 13)
		Me._Option6_1.TabIndex = 180
		Me._Option6_1.TabStop = True
		Me._Option6_1.Text = "N"
		Me._Option6_1.UseVisualStyleBackColor = False
		'
		'_Picture3_2
		'
		Me._Picture3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_2.Controls.Add(Me._Option5_2)
		Me._Picture3_2.Controls.Add(Me._Option6_2)
		Me._Picture3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_2, CType(2, Short))
		Me._Picture3_2.Location = New System.Drawing.Point(592, 200)
		Me._Picture3_2.Name = "_Picture3_2"
		Me._Picture3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_2.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_2.TabIndex = 176
		'
		'_Option5_2
		'
		Me._Option5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_2.Checked = True
		Me._Option5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_2, CType(2, Short))
		Me._Option5_2.Location = New System.Drawing.Point(16, 8)
		Me._Option5_2.Name = "_Option5_2"
		Me._Option5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_2.Size = New System.Drawing.Size(25, 13)
		Me._Option5_2.TabIndex = 178
		Me._Option5_2.TabStop = True
		Me._Option5_2.Text = "Y"
		Me._Option5_2.UseVisualStyleBackColor = False
		'
		'_Option6_2
		'
		Me._Option6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_2, CType(2, Short))
		Me._Option6_2.Location = New System.Drawing.Point(48, 8)
		Me._Option6_2.Name = "_Option6_2"
		Me._Option6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_2.Size = New System.Drawing.Size(33, 13)
		Me._Option6_2.TabIndex = 177
		Me._Option6_2.TabStop = True
		Me._Option6_2.Text = "N"
		Me._Option6_2.UseVisualStyleBackColor = False
		'
		'_Picture3_3
		'
		Me._Picture3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_3.Controls.Add(Me._Option5_3)
		Me._Picture3_3.Controls.Add(Me._Option6_3)
		Me._Picture3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_3, CType(3, Short))
		Me._Picture3_3.Location = New System.Drawing.Point(592, 224)
		Me._Picture3_3.Name = "_Picture3_3"
		Me._Picture3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_3.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_3.TabIndex = 173
		'
		'_Option5_3
		'
		Me._Option5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_3.Checked = True
		Me._Option5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_3, CType(3, Short))
		Me._Option5_3.Location = New System.Drawing.Point(16, 8)
		Me._Option5_3.Name = "_Option5_3"
		Me._Option5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_3.Size = New System.Drawing.Size(25, 13)
		Me._Option5_3.TabIndex = 175
		Me._Option5_3.TabStop = True
		Me._Option5_3.Text = "Y"
		Me._Option5_3.UseVisualStyleBackColor = False
		'
		'_Option6_3
		'
		Me._Option6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_3, CType(3, Short))
		Me._Option6_3.Location = New System.Drawing.Point(48, 8)
		Me._Option6_3.Name = "_Option6_3"
		Me._Option6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_3.Size = New System.Drawing.Size(33, 13)
		Me._Option6_3.TabIndex = 174
		Me._Option6_3.TabStop = True
		Me._Option6_3.Text = "N"
		Me._Option6_3.UseVisualStyleBackColor = False
		'
		'_Picture3_4
		'
		Me._Picture3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_4.Controls.Add(Me._Option5_4)
		Me._Picture3_4.Controls.Add(Me._Option6_4)
		Me._Picture3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_4, CType(4, Short))
		Me._Picture3_4.Location = New System.Drawing.Point(592, 248)
		Me._Picture3_4.Name = "_Picture3_4"
		Me._Picture3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_4.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_4.TabIndex = 170
		'
		'_Option5_4
		'
		Me._Option5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_4.Checked = True
		Me._Option5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_4, CType(4, Short))
		Me._Option5_4.Location = New System.Drawing.Point(16, 8)
		Me._Option5_4.Name = "_Option5_4"
		Me._Option5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_4.Size = New System.Drawing.Size(25, 13)
		Me._Option5_4.TabIndex = 172
		Me._Option5_4.TabStop = True
		Me._Option5_4.Text = "Y"
		Me._Option5_4.UseVisualStyleBackColor = False
		'
		'_Option6_4
		'
		Me._Option6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_4, CType(4, Short))
		Me._Option6_4.Location = New System.Drawing.Point(48, 8)
		Me._Option6_4.Name = "_Option6_4"
		Me._Option6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_4.Size = New System.Drawing.Size(33, 13)
		Me._Option6_4.TabIndex = 171
		Me._Option6_4.TabStop = True
		Me._Option6_4.Text = "N"
		Me._Option6_4.UseVisualStyleBackColor = False
		'
		'_Picture3_5
		'
		Me._Picture3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_5.Controls.Add(Me._Option6_5)
		Me._Picture3_5.Controls.Add(Me._Option5_5)
		Me._Picture3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_5, CType(5, Short))
		Me._Picture3_5.Location = New System.Drawing.Point(592, 272)
		Me._Picture3_5.Name = "_Picture3_5"
		Me._Picture3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_5.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_5.TabIndex = 167
		'
		'_Option6_5
		'
		Me._Option6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_5, CType(5, Short))
		Me._Option6_5.Location = New System.Drawing.Point(48, 8)
		Me._Option6_5.Name = "_Option6_5"
		Me._Option6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_5.Size = New System.Drawing.Size(33, 13)
		Me._Option6_5.TabIndex = 169
		Me._Option6_5.TabStop = True
		Me._Option6_5.Text = "N"
		Me._Option6_5.UseVisualStyleBackColor = False
		'
		'_Option5_5
		'
		Me._Option5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_5.Checked = True
		Me._Option5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_5, CType(5, Short))
		Me._Option5_5.Location = New System.Drawing.Point(16, 8)
		Me._Option5_5.Name = "_Option5_5"
		Me._Option5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_5.Size = New System.Drawing.Size(25, 13)
		Me._Option5_5.TabIndex = 168
		Me._Option5_5.TabStop = True
		Me._Option5_5.Text = "Y"
		Me._Option5_5.UseVisualStyleBackColor = False
		'
		'_Picture3_6
		'
		Me._Picture3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_6.Controls.Add(Me._Option6_6)
		Me._Picture3_6.Controls.Add(Me._Option5_6)
		Me._Picture3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_6, CType(6, Short))
		Me._Picture3_6.Location = New System.Drawing.Point(592, 296)
		Me._Picture3_6.Name = "_Picture3_6"
		Me._Picture3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_6.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_6.TabIndex = 164
		'
		'_Option6_6
		'
		Me._Option6_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_6, CType(6, Short))
		Me._Option6_6.Location = New System.Drawing.Point(48, 8)
		Me._Option6_6.Name = "_Option6_6"
		Me._Option6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_6.Size = New System.Drawing.Size(33, 13)
		Me._Option6_6.TabIndex = 166
		Me._Option6_6.TabStop = True
		Me._Option6_6.Text = "N"
		Me._Option6_6.UseVisualStyleBackColor = False
		'
		'_Option5_6
		'
		Me._Option5_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_6.Checked = True
		Me._Option5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_6, CType(6, Short))
		Me._Option5_6.Location = New System.Drawing.Point(16, 8)
		Me._Option5_6.Name = "_Option5_6"
		Me._Option5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_6.Size = New System.Drawing.Size(25, 13)
		Me._Option5_6.TabIndex = 165
		Me._Option5_6.TabStop = True
		Me._Option5_6.Text = "Y"
		Me._Option5_6.UseVisualStyleBackColor = False
		'
		'_Picture3_7
		'
		Me._Picture3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_7.Controls.Add(Me._Option6_7)
		Me._Picture3_7.Controls.Add(Me._Option5_7)
		Me._Picture3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_7, CType(7, Short))
		Me._Picture3_7.Location = New System.Drawing.Point(592, 320)
		Me._Picture3_7.Name = "_Picture3_7"
		Me._Picture3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_7.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_7.TabIndex = 161
		'
		'_Option6_7
		'
		Me._Option6_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_7, CType(7, Short))
		Me._Option6_7.Location = New System.Drawing.Point(48, 8)
		Me._Option6_7.Name = "_Option6_7"
		Me._Option6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_7.Size = New System.Drawing.Size(33, 13)
		Me._Option6_7.TabIndex = 163
		Me._Option6_7.TabStop = True
		Me._Option6_7.Text = "N"
		Me._Option6_7.UseVisualStyleBackColor = False
		'
		'_Option5_7
		'
		Me._Option5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_7.Checked = True
		Me._Option5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_7, CType(7, Short))
		Me._Option5_7.Location = New System.Drawing.Point(16, 8)
		Me._Option5_7.Name = "_Option5_7"
		Me._Option5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_7.Size = New System.Drawing.Size(25, 13)
		Me._Option5_7.TabIndex = 162
		Me._Option5_7.TabStop = True
		Me._Option5_7.Text = "Y"
		Me._Option5_7.UseVisualStyleBackColor = False
		'
		'_Picture3_8
		'
		Me._Picture3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_8.Controls.Add(Me._Option5_8)
		Me._Picture3_8.Controls.Add(Me._Option6_8)
		Me._Picture3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_8, CType(8, Short))
		Me._Picture3_8.Location = New System.Drawing.Point(592, 344)
		Me._Picture3_8.Name = "_Picture3_8"
		Me._Picture3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_8.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_8.TabIndex = 158
		'
		'_Option5_8
		'
		Me._Option5_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_8.Checked = True
		Me._Option5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_8, CType(8, Short))
		Me._Option5_8.Location = New System.Drawing.Point(16, 8)
		Me._Option5_8.Name = "_Option5_8"
		Me._Option5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_8.Size = New System.Drawing.Size(25, 13)
		Me._Option5_8.TabIndex = 160
		Me._Option5_8.TabStop = True
		Me._Option5_8.Text = "Y"
		Me._Option5_8.UseVisualStyleBackColor = False
		'
		'_Option6_8
		'
		Me._Option6_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_8, CType(8, Short))
		Me._Option6_8.Location = New System.Drawing.Point(48, 8)
		Me._Option6_8.Name = "_Option6_8"
		Me._Option6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_8.Size = New System.Drawing.Size(33, 13)
		Me._Option6_8.TabIndex = 159
		Me._Option6_8.TabStop = True
		Me._Option6_8.Text = "N"
		Me._Option6_8.UseVisualStyleBackColor = False
		'
		'_Picture3_9
		'
		Me._Picture3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_9.Controls.Add(Me._Option6_9)
		Me._Picture3_9.Controls.Add(Me._Option5_9)
		Me._Picture3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_9, CType(9, Short))
		Me._Picture3_9.Location = New System.Drawing.Point(592, 368)
		Me._Picture3_9.Name = "_Picture3_9"
		Me._Picture3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_9.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_9.TabIndex = 155
		'
		'_Option6_9
		'
		Me._Option6_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_9, CType(9, Short))
		Me._Option6_9.Location = New System.Drawing.Point(48, 8)
		Me._Option6_9.Name = "_Option6_9"
		Me._Option6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_9.Size = New System.Drawing.Size(33, 13)
		Me._Option6_9.TabIndex = 157
		Me._Option6_9.TabStop = True
		Me._Option6_9.Text = "N"
		Me._Option6_9.UseVisualStyleBackColor = False
		'
		'_Option5_9
		'
		Me._Option5_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_9.Checked = True
		Me._Option5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_9, CType(9, Short))
		Me._Option5_9.Location = New System.Drawing.Point(16, 8)
		Me._Option5_9.Name = "_Option5_9"
		Me._Option5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_9.Size = New System.Drawing.Size(25, 13)
		Me._Option5_9.TabIndex = 156
		Me._Option5_9.TabStop = True
		Me._Option5_9.Text = "Y"
		Me._Option5_9.UseVisualStyleBackColor = False
		'
		'_Picture3_10
		'
		Me._Picture3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_10.Controls.Add(Me._Option6_10)
		Me._Picture3_10.Controls.Add(Me._Option5_10)
		Me._Picture3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_10, CType(10, Short))
		Me._Picture3_10.Location = New System.Drawing.Point(592, 392)
		Me._Picture3_10.Name = "_Picture3_10"
		Me._Picture3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_10.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_10.TabIndex = 152
		'
		'_Option6_10
		'
		Me._Option6_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_10, CType(10, Short))
		Me._Option6_10.Location = New System.Drawing.Point(48, 8)
		Me._Option6_10.Name = "_Option6_10"
		Me._Option6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_10.Size = New System.Drawing.Size(33, 13)
		Me._Option6_10.TabIndex = 154
		Me._Option6_10.TabStop = True
		Me._Option6_10.Text = "N"
		Me._Option6_10.UseVisualStyleBackColor = False
		'
		'_Option5_10
		'
		Me._Option5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_10.Checked = True
		Me._Option5_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_10, CType(10, Short))
		Me._Option5_10.Location = New System.Drawing.Point(16, 8)
		Me._Option5_10.Name = "_Option5_10"
		Me._Option5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_10.Size = New System.Drawing.Size(25, 13)
		Me._Option5_10.TabIndex = 153
		Me._Option5_10.TabStop = True
		Me._Option5_10.Text = "Y"
		Me._Option5_10.UseVisualStyleBackColor = False
		'
		'_Picture3_11
		'
		Me._Picture3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_11.Controls.Add(Me._Option6_11)
		Me._Picture3_11.Controls.Add(Me._Option5_11)
		Me._Picture3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_11, CType(11, Short))
		Me._Picture3_11.Location = New System.Drawing.Point(592, 416)
		Me._Picture3_11.Name = "_Picture3_11"
		Me._Picture3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_11.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_11.TabIndex = 149
		'
		'_Option6_11
		'
		Me._Option6_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_11, CType(11, Short))
		Me._Option6_11.Location = New System.Drawing.Point(48, 8)
		Me._Option6_11.Name = "_Option6_11"
		Me._Option6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_11.Size = New System.Drawing.Size(33, 13)
		Me._Option6_11.TabIndex = 151
		Me._Option6_11.TabStop = True
		Me._Option6_11.Text = "N"
		Me._Option6_11.UseVisualStyleBackColor = False
		'
		'_Option5_11
		'
		Me._Option5_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_11.Checked = True
		Me._Option5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_11, CType(11, Short))
		Me._Option5_11.Location = New System.Drawing.Point(16, 8)
		Me._Option5_11.Name = "_Option5_11"
		Me._Option5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_11.Size = New System.Drawing.Size(25, 13)
		Me._Option5_11.TabIndex = 150
		Me._Option5_11.TabStop = True
		Me._Option5_11.Text = "Y"
		Me._Option5_11.UseVisualStyleBackColor = False
		'
		'_Picture3_12
		'
		Me._Picture3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_12.Controls.Add(Me._Option5_12)
		Me._Picture3_12.Controls.Add(Me._Option6_12)
		Me._Picture3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_12, CType(12, Short))
		Me._Picture3_12.Location = New System.Drawing.Point(592, 440)
		Me._Picture3_12.Name = "_Picture3_12"
		Me._Picture3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_12.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_12.TabIndex = 146
		'
		'_Option5_12
		'
		Me._Option5_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_12.Checked = True
		Me._Option5_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(_Option5_12, CType(12, Short))
		Me._Option5_12.Location = New System.Drawing.Point(16, 8)
		Me._Option5_12.Name = "_Option5_12"
		Me._Option5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_12.Size = New System.Drawing.Size(25, 13)
		Me._Option5_12.TabIndex = 148
		Me._Option5_12.TabStop = True
		Me._Option5_12.Text = "Y"
		Me._Option5_12.UseVisualStyleBackColor = False
		'
		'_Option6_12
		'
		Me._Option6_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_12, CType(12, Short))
		Me._Option6_12.Location = New System.Drawing.Point(48, 8)
		Me._Option6_12.Name = "_Option6_12"
		Me._Option6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_12.Size = New System.Drawing.Size(33, 13)
		Me._Option6_12.TabIndex = 147
		Me._Option6_12.TabStop = True
		Me._Option6_12.Text = "N"
		Me._Option6_12.UseVisualStyleBackColor = False
		'
		'_Picture3_13
		'
		Me._Picture3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_13.Controls.Add(Me._Option6_13)
		Me._Picture3_13.Controls.Add(Me._Option5_13)
		Me._Picture3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(_Picture3_13, CType(13, Short))
		Me._Picture3_13.Location = New System.Drawing.Point(592, 464)
		Me._Picture3_13.Name = "_Picture3_13"
		Me._Picture3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_13.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_13.TabIndex = 143
		'
		'_Option6_13
		'
		Me._Option6_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(_Option6_13, CType(13, Short))
		Me._Option6_13.Location = New System.Drawing.Point(48, 8)
		Me._Option6_13.Name = "_Option6_13"
		Me._Option6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_13.Size = New System.Drawing.Size(33, 13)
		Me._Option6_13.TabIndex = 145
		Me._Option6_13.TabStop = True
		Me._Option6_13.Text = "N"
		Me._Option6_13.UseVisualStyleBackColor = False
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
	End Sub
#End Region 
End Class
