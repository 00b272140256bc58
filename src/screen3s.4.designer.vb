Partial Class screen3s
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager
		resources = New System.Resources.ResourceManager(GetType(screen3s))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.back = New System.Windows.Forms.Button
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
		Me.Next_Renamed = New System.Windows.Forms.Button
		Me._lpsel_14 = New System.Windows.Forms.Button
		Me._lpsel_0 = New System.Windows.Forms.Button
		Me._lpsel_1 = New System.Windows.Forms.Button
		Me._lpsel_2 = New System.Windows.Forms.Button
		Me._lpsel_3 = New System.Windows.Forms.Button
		Me._lpsel_4 = New System.Windows.Forms.Button
		Me._lpsel_5 = New System.Windows.Forms.Button
		Me._lpsel_6 = New System.Windows.Forms.Button
		Me._lpsel_7 = New System.Windows.Forms.Button
		Me._lpsel_8 = New System.Windows.Forms.Button
		Me._lpsel_9 = New System.Windows.Forms.Button
		Me._lpsel_10 = New System.Windows.Forms.Button
		Me._lpsel_11 = New System.Windows.Forms.Button
		Me._lpsel_12 = New System.Windows.Forms.Button
		Me._lpsel_13 = New System.Windows.Forms.Button
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._lpdel_14 = New System.Windows.Forms.Button
		Me._lprep_14 = New System.Windows.Forms.Button
		Me._lpdel_13 = New System.Windows.Forms.Button
		Me._lprep_13 = New System.Windows.Forms.Button
		Me._lpdel_12 = New System.Windows.Forms.Button
		Me._lprep_12 = New System.Windows.Forms.Button
		Me._lpdel_11 = New System.Windows.Forms.Button
		Me._lprep_11 = New System.Windows.Forms.Button
		Me._lpdel_10 = New System.Windows.Forms.Button
		Me._lpdel_9 = New System.Windows.Forms.Button
		Me._lpdel_8 = New System.Windows.Forms.Button
		Me._lpdel_7 = New System.Windows.Forms.Button
		Me._lpdel_6 = New System.Windows.Forms.Button
		Me._lprep_10 = New System.Windows.Forms.Button
		Me._lprep_9 = New System.Windows.Forms.Button
		Me._lprep_8 = New System.Windows.Forms.Button
		Me._lprep_7 = New System.Windows.Forms.Button
		Me._lprep_6 = New System.Windows.Forms.Button
		Me._lpdel_0 = New System.Windows.Forms.Button
		Me._lprep_0 = New System.Windows.Forms.Button
		Me._lpdel_1 = New System.Windows.Forms.Button
		Me._lprep_1 = New System.Windows.Forms.Button
		Me._lpdel_2 = New System.Windows.Forms.Button
		Me._lprep_2 = New System.Windows.Forms.Button
		Me._lpdel_3 = New System.Windows.Forms.Button
		Me._lprep_3 = New System.Windows.Forms.Button
		Me._lpdel_4 = New System.Windows.Forms.Button
		Me._lprep_4 = New System.Windows.Forms.Button
		Me._lpdel_5 = New System.Windows.Forms.Button
		Me._lprep_5 = New System.Windows.Forms.Button
		Me._Picture1_14 = New System.Windows.Forms.Panel
		Me._Option1_14 = New System.Windows.Forms.RadioButton
		Me._Option2_14 = New System.Windows.Forms.RadioButton
		Me._Picture1_13 = New System.Windows.Forms.Panel
		Me._Option1_13 = New System.Windows.Forms.RadioButton
		Me._Option2_13 = New System.Windows.Forms.RadioButton
		Me._Picture1_12 = New System.Windows.Forms.Panel
		Me._Option1_12 = New System.Windows.Forms.RadioButton
		Me._Option2_12 = New System.Windows.Forms.RadioButton
		Me._Picture1_11 = New System.Windows.Forms.Panel
		Me._Option1_11 = New System.Windows.Forms.RadioButton
		Me._Option2_11 = New System.Windows.Forms.RadioButton
		Me._Picture1_10 = New System.Windows.Forms.Panel
		Me._Option1_10 = New System.Windows.Forms.RadioButton
		Me._Option2_10 = New System.Windows.Forms.RadioButton
		Me._Picture1_9 = New System.Windows.Forms.Panel
		Me._Option1_9 = New System.Windows.Forms.RadioButton
		Me._Option2_9 = New System.Windows.Forms.RadioButton
		Me._Picture1_8 = New System.Windows.Forms.Panel
		Me._Option1_8 = New System.Windows.Forms.RadioButton
		Me._Option2_8 = New System.Windows.Forms.RadioButton
		Me._Picture1_7 = New System.Windows.Forms.Panel
		Me._Option1_7 = New System.Windows.Forms.RadioButton
		Me._Option2_7 = New System.Windows.Forms.RadioButton
		Me._Picture1_6 = New System.Windows.Forms.Panel
		Me._Option1_6 = New System.Windows.Forms.RadioButton
		Me._Option2_6 = New System.Windows.Forms.RadioButton
		Me._Picture1_5 = New System.Windows.Forms.Panel
		Me._Option1_5 = New System.Windows.Forms.RadioButton
		Me._Option2_5 = New System.Windows.Forms.RadioButton
		Me._Picture1_4 = New System.Windows.Forms.Panel
		Me._Option1_4 = New System.Windows.Forms.RadioButton
		Me._Option2_4 = New System.Windows.Forms.RadioButton
		Me._Picture1_3 = New System.Windows.Forms.Panel
		Me._Option1_3 = New System.Windows.Forms.RadioButton
		Me._Option2_3 = New System.Windows.Forms.RadioButton
		Me._Picture1_2 = New System.Windows.Forms.Panel
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._Option2_2 = New System.Windows.Forms.RadioButton
		Me._Picture1_1 = New System.Windows.Forms.Panel
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me._Option2_1 = New System.Windows.Forms.RadioButton
		Me._Picture1_0 = New System.Windows.Forms.Panel
		Me._Option2_0 = New System.Windows.Forms.RadioButton
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me._LPNUM_14 = New System.Windows.Forms.TextBox
		Me._LPNUM_13 = New System.Windows.Forms.TextBox
		Me._LPNUM_12 = New System.Windows.Forms.TextBox
		Me._LPNUM_11 = New System.Windows.Forms.TextBox
		Me._LPNUM_10 = New System.Windows.Forms.TextBox
		Me._LPNUM_9 = New System.Windows.Forms.TextBox
		Me._LPNUM_8 = New System.Windows.Forms.TextBox
		Me._LPNUM_7 = New System.Windows.Forms.TextBox
		Me._LPNUM_6 = New System.Windows.Forms.TextBox
		Me._LPNUM_5 = New System.Windows.Forms.TextBox
		Me._LPNUM_4 = New System.Windows.Forms.TextBox
		Me._LPNUM_3 = New System.Windows.Forms.TextBox
		Me._LPNUM_2 = New System.Windows.Forms.TextBox
		Me._LPNUM_1 = New System.Windows.Forms.TextBox
		Me._LPNUM_0 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_14 = New System.Windows.Forms.TextBox
		Me._lpwt_14 = New System.Windows.Forms.TextBox
		Me._LPMIPS_14 = New System.Windows.Forms.TextBox
		Me._mult_14 = New System.Windows.Forms.Button
		Me._LCPUNUM_13 = New System.Windows.Forms.TextBox
		Me._lpwt_13 = New System.Windows.Forms.TextBox
		Me._LPMIPS_13 = New System.Windows.Forms.TextBox
		Me._mult_13 = New System.Windows.Forms.Button
		Me._LCPUNUM_12 = New System.Windows.Forms.TextBox
		Me._lpwt_12 = New System.Windows.Forms.TextBox
		Me._LPMIPS_12 = New System.Windows.Forms.TextBox
		Me._mult_12 = New System.Windows.Forms.Button
		Me._LCPUNUM_11 = New System.Windows.Forms.TextBox
		Me._lpwt_11 = New System.Windows.Forms.TextBox
		Me._LPMIPS_11 = New System.Windows.Forms.TextBox
		Me._mult_11 = New System.Windows.Forms.Button
		Me._LCPUNUM_10 = New System.Windows.Forms.TextBox
		Me._lpwt_10 = New System.Windows.Forms.TextBox
		Me._LPMIPS_10 = New System.Windows.Forms.TextBox
		Me._mult_10 = New System.Windows.Forms.Button
		Me._LCPUNUM_9 = New System.Windows.Forms.TextBox
		Me._lpwt_9 = New System.Windows.Forms.TextBox
		Me._LPMIPS_9 = New System.Windows.Forms.TextBox
		Me._mult_9 = New System.Windows.Forms.Button
		Me._LCPUNUM_8 = New System.Windows.Forms.TextBox
		Me._lpwt_8 = New System.Windows.Forms.TextBox
		Me._LPMIPS_8 = New System.Windows.Forms.TextBox
		Me._mult_8 = New System.Windows.Forms.Button
		Me._LCPUNUM_7 = New System.Windows.Forms.TextBox
		Me._lpwt_7 = New System.Windows.Forms.TextBox
		Me._LPMIPS_7 = New System.Windows.Forms.TextBox
		Me._mult_7 = New System.Windows.Forms.Button
		Me._LCPUNUM_6 = New System.Windows.Forms.TextBox
		Me._lpwt_6 = New System.Windows.Forms.TextBox
		Me._LPMIPS_6 = New System.Windows.Forms.TextBox
		Me._mult_6 = New System.Windows.Forms.Button
		Me._mult_5 = New System.Windows.Forms.Button
		Me._mult_4 = New System.Windows.Forms.Button
		Me._mult_3 = New System.Windows.Forms.Button
		Me._mult_2 = New System.Windows.Forms.Button
		Me._mult_1 = New System.Windows.Forms.Button
		Me._mult_0 = New System.Windows.Forms.Button
		Me._LPMIPS_0 = New System.Windows.Forms.TextBox
		Me._LPMIPS_5 = New System.Windows.Forms.TextBox
		Me._LPMIPS_4 = New System.Windows.Forms.TextBox
		Me._LPMIPS_3 = New System.Windows.Forms.TextBox
		Me._LPMIPS_2 = New System.Windows.Forms.TextBox
		Me._lpwt_5 = New System.Windows.Forms.TextBox
		Me._lpwt_4 = New System.Windows.Forms.TextBox
		Me._lpwt_3 = New System.Windows.Forms.TextBox
		Me._lpwt_2 = New System.Windows.Forms.TextBox
		Me._lpwt_1 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_5 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_4 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_3 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_2 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_1 = New System.Windows.Forms.TextBox
		Me.lpohper = New System.Windows.Forms.TextBox
		Me._LPMIPS_1 = New System.Windows.Forms.TextBox
		Me._lpwt_0 = New System.Windows.Forms.TextBox
		Me._LCPUNUM_0 = New System.Windows.Forms.TextBox
		Me.LCPUNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.LPMIPS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.LPNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpdel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lprep = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.lpsel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.lpwt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.mult = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me._Picture1_14.SuspendLayout()
		Me._Picture1_13.SuspendLayout()
		Me._Picture1_12.SuspendLayout()
		Me._Picture1_11.SuspendLayout()
		Me._Picture1_10.SuspendLayout()
		Me._Picture1_9.SuspendLayout()
		Me._Picture1_8.SuspendLayout()
		Me._Picture1_7.SuspendLayout()
		Me._Picture1_6.SuspendLayout()
		Me._Picture1_5.SuspendLayout()
		Me._Picture1_4.SuspendLayout()
		Me._Picture1_3.SuspendLayout()
		Me._Picture1_2.SuspendLayout()
		Me._Picture1_1.SuspendLayout()
		Me._Picture1_0.SuspendLayout()
		Me.SuspendLayout()
		'
		'ToolTip1
		'
		Me.ToolTip1.Active = True
		CType(Me.LCPUNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LPMIPS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpdel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lprep, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpsel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpwt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mult, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me.Text = "LPAR Definition Screen (3 of 3)"
		Me.ClientSize = New System.Drawing.Size(726, 560)
		Me.Location = New System.Drawing.Point(141, 161)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.Name = "screen3s"
		'
		'back
		'
		Me.back.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.back.BackColor = System.Drawing.SystemColors.Control
		Me.back.Text = "Back"
		Me.back.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.back.Size = New System.Drawing.Size(57, 17)
		Me.back.Location = New System.Drawing.Point(152, 504)
		Me.back.TabIndex = 173
		Me.back.CausesValidation = True
		Me.back.Enabled = True
		Me.back.ForeColor = System.Drawing.SystemColors.ControlText
		Me.back.Cursor = System.Windows.Forms.Cursors.Default
		Me.back.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.back.TabStop = True
		Me.back.Name = "back"
		'
		'_lpnm_14
		'
		Me._lpnm_14.AutoSize = False
		Me._lpnm_14.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_14.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_14.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_14.Location = New System.Drawing.Point(152, 472)
		Me._lpnm_14.MaxLength = 16
		Me._lpnm_14.TabIndex = 189
		Me._lpnm_14.Text = "lparnm"
		Me._lpnm_14.AcceptsReturn = True
		Me._lpnm_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_14.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_14.CausesValidation = True
		Me._lpnm_14.Enabled = True
		Me._lpnm_14.HideSelection = True
		Me._lpnm_14.ReadOnly = False
		Me._lpnm_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_14.MultiLine = False
		Me._lpnm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_14.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_14.TabStop = True
		Me._lpnm_14.Visible = True
		Me._lpnm_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_14.Name = "_lpnm_14"
		'
		'_lpnm_13
		'
		Me._lpnm_13.AutoSize = False
		Me._lpnm_13.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_13.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_13.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_13.Location = New System.Drawing.Point(152, 448)
		Me._lpnm_13.MaxLength = 16
		Me._lpnm_13.TabIndex = 188
		Me._lpnm_13.Text = "lparnm"
		Me._lpnm_13.AcceptsReturn = True
		Me._lpnm_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_13.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_13.CausesValidation = True
		Me._lpnm_13.Enabled = True
		Me._lpnm_13.HideSelection = True
		Me._lpnm_13.ReadOnly = False
		Me._lpnm_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_13.MultiLine = False
		Me._lpnm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_13.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_13.TabStop = True
		Me._lpnm_13.Visible = True
		Me._lpnm_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_13.Name = "_lpnm_13"
		'
		'_lpnm_12
		'
		Me._lpnm_12.AutoSize = False
		Me._lpnm_12.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_12.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_12.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_12.Location = New System.Drawing.Point(152, 424)
		Me._lpnm_12.MaxLength = 16
		Me._lpnm_12.TabIndex = 187
		Me._lpnm_12.Text = "lparnm"
		Me._lpnm_12.AcceptsReturn = True
		Me._lpnm_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_12.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_12.CausesValidation = True
		Me._lpnm_12.Enabled = True
		Me._lpnm_12.HideSelection = True
		Me._lpnm_12.ReadOnly = False
		Me._lpnm_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_12.MultiLine = False
		Me._lpnm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_12.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_12.TabStop = True
		Me._lpnm_12.Visible = True
		Me._lpnm_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_12.Name = "_lpnm_12"
		'
		'_lpnm_11
		'
		Me._lpnm_11.AutoSize = False
		Me._lpnm_11.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_11.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_11.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_11.Location = New System.Drawing.Point(152, 400)
		Me._lpnm_11.MaxLength = 16
		Me._lpnm_11.TabIndex = 186
		Me._lpnm_11.Text = "lparnm"
		Me._lpnm_11.AcceptsReturn = True
		Me._lpnm_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_11.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_11.CausesValidation = True
		Me._lpnm_11.Enabled = True
		Me._lpnm_11.HideSelection = True
		Me._lpnm_11.ReadOnly = False
		Me._lpnm_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_11.MultiLine = False
		Me._lpnm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_11.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_11.TabStop = True
		Me._lpnm_11.Visible = True
		Me._lpnm_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_11.Name = "_lpnm_11"
		'
		'_lpnm_10
		'
		Me._lpnm_10.AutoSize = False
		Me._lpnm_10.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_10.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_10.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_10.Location = New System.Drawing.Point(152, 376)
		Me._lpnm_10.MaxLength = 16
		Me._lpnm_10.TabIndex = 185
		Me._lpnm_10.Text = "lparnm"
		Me._lpnm_10.AcceptsReturn = True
		Me._lpnm_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_10.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_10.CausesValidation = True
		Me._lpnm_10.Enabled = True
		Me._lpnm_10.HideSelection = True
		Me._lpnm_10.ReadOnly = False
		Me._lpnm_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_10.MultiLine = False
		Me._lpnm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_10.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_10.TabStop = True
		Me._lpnm_10.Visible = True
		Me._lpnm_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_10.Name = "_lpnm_10"
		'
		'_lpnm_9
		'
		Me._lpnm_9.AutoSize = False
		Me._lpnm_9.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_9.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_9.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_9.Location = New System.Drawing.Point(152, 352)
		Me._lpnm_9.MaxLength = 16
		Me._lpnm_9.TabIndex = 184
		Me._lpnm_9.Text = "lparnm"
		Me._lpnm_9.AcceptsReturn = True
		Me._lpnm_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_9.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_9.CausesValidation = True
		Me._lpnm_9.Enabled = True
		Me._lpnm_9.HideSelection = True
		Me._lpnm_9.ReadOnly = False
		Me._lpnm_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_9.MultiLine = False
		Me._lpnm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_9.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_9.TabStop = True
		Me._lpnm_9.Visible = True
		Me._lpnm_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_9.Name = "_lpnm_9"
		'
		'_lpnm_8
		'
		Me._lpnm_8.AutoSize = False
		Me._lpnm_8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_8.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_8.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_8.Location = New System.Drawing.Point(152, 328)
		Me._lpnm_8.MaxLength = 16
		Me._lpnm_8.TabIndex = 183
		Me._lpnm_8.Text = "lparnm"
		Me._lpnm_8.AcceptsReturn = True
		Me._lpnm_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_8.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_8.CausesValidation = True
		Me._lpnm_8.Enabled = True
		Me._lpnm_8.HideSelection = True
		Me._lpnm_8.ReadOnly = False
		Me._lpnm_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_8.MultiLine = False
		Me._lpnm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_8.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_8.TabStop = True
		Me._lpnm_8.Visible = True
		Me._lpnm_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_8.Name = "_lpnm_8"
		'
		'_lpnm_7
		'
		Me._lpnm_7.AutoSize = False
		Me._lpnm_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_7.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_7.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_7.Location = New System.Drawing.Point(152, 304)
		Me._lpnm_7.MaxLength = 16
		Me._lpnm_7.TabIndex = 182
		Me._lpnm_7.Text = "lparnm"
		Me._lpnm_7.AcceptsReturn = True
		Me._lpnm_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_7.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_7.CausesValidation = True
		Me._lpnm_7.Enabled = True
		Me._lpnm_7.HideSelection = True
		Me._lpnm_7.ReadOnly = False
		Me._lpnm_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_7.MultiLine = False
		Me._lpnm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_7.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_7.TabStop = True
		Me._lpnm_7.Visible = True
		Me._lpnm_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_7.Name = "_lpnm_7"
		'
		'_lpnm_6
		'
		Me._lpnm_6.AutoSize = False
		Me._lpnm_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_6.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_6.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_6.Location = New System.Drawing.Point(152, 280)
		Me._lpnm_6.MaxLength = 16
		Me._lpnm_6.TabIndex = 181
		Me._lpnm_6.Text = "lparnm"
		Me._lpnm_6.AcceptsReturn = True
		Me._lpnm_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_6.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_6.CausesValidation = True
		Me._lpnm_6.Enabled = True
		Me._lpnm_6.HideSelection = True
		Me._lpnm_6.ReadOnly = False
		Me._lpnm_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_6.MultiLine = False
		Me._lpnm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_6.TabStop = True
		Me._lpnm_6.Visible = True
		Me._lpnm_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_6.Name = "_lpnm_6"
		'
		'_lpnm_5
		'
		Me._lpnm_5.AutoSize = False
		Me._lpnm_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_5.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_5.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_5.Location = New System.Drawing.Point(152, 256)
		Me._lpnm_5.MaxLength = 16
		Me._lpnm_5.TabIndex = 180
		Me._lpnm_5.Text = "lparnm"
		Me._lpnm_5.AcceptsReturn = True
		Me._lpnm_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_5.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_5.CausesValidation = True
		Me._lpnm_5.Enabled = True
		Me._lpnm_5.HideSelection = True
		Me._lpnm_5.ReadOnly = False
		Me._lpnm_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_5.MultiLine = False
		Me._lpnm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_5.TabStop = True
		Me._lpnm_5.Visible = True
		Me._lpnm_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_5.Name = "_lpnm_5"
		'
		'_lpnm_4
		'
		Me._lpnm_4.AutoSize = False
		Me._lpnm_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_4.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_4.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_4.Location = New System.Drawing.Point(152, 232)
		Me._lpnm_4.MaxLength = 16
		Me._lpnm_4.TabIndex = 179
		Me._lpnm_4.Text = "lparnm"
		Me._lpnm_4.AcceptsReturn = True
		Me._lpnm_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_4.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_4.CausesValidation = True
		Me._lpnm_4.Enabled = True
		Me._lpnm_4.HideSelection = True
		Me._lpnm_4.ReadOnly = False
		Me._lpnm_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_4.MultiLine = False
		Me._lpnm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_4.TabStop = True
		Me._lpnm_4.Visible = True
		Me._lpnm_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_4.Name = "_lpnm_4"
		'
		'_lpnm_3
		'
		Me._lpnm_3.AutoSize = False
		Me._lpnm_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_3.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_3.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_3.Location = New System.Drawing.Point(152, 208)
		Me._lpnm_3.MaxLength = 16
		Me._lpnm_3.TabIndex = 178
		Me._lpnm_3.Text = "lparnm"
		Me._lpnm_3.AcceptsReturn = True
		Me._lpnm_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_3.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_3.CausesValidation = True
		Me._lpnm_3.Enabled = True
		Me._lpnm_3.HideSelection = True
		Me._lpnm_3.ReadOnly = False
		Me._lpnm_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_3.MultiLine = False
		Me._lpnm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_3.TabStop = True
		Me._lpnm_3.Visible = True
		Me._lpnm_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_3.Name = "_lpnm_3"
		'
		'_lpnm_2
		'
		Me._lpnm_2.AutoSize = False
		Me._lpnm_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_2.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_2.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_2.Location = New System.Drawing.Point(152, 184)
		Me._lpnm_2.MaxLength = 16
		Me._lpnm_2.TabIndex = 177
		Me._lpnm_2.Text = "lparnm"
		Me._lpnm_2.AcceptsReturn = True
		Me._lpnm_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_2.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_2.CausesValidation = True
		Me._lpnm_2.Enabled = True
		Me._lpnm_2.HideSelection = True
		Me._lpnm_2.ReadOnly = False
		Me._lpnm_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_2.MultiLine = False
		Me._lpnm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_2.TabStop = True
		Me._lpnm_2.Visible = True
		Me._lpnm_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_2.Name = "_lpnm_2"
		'
		'_lpnm_1
		'
		Me._lpnm_1.AutoSize = False
		Me._lpnm_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_1.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_1.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_1.Location = New System.Drawing.Point(152, 160)
		Me._lpnm_1.MaxLength = 16
		Me._lpnm_1.TabIndex = 176
		Me._lpnm_1.Text = "lparnm"
		Me._lpnm_1.AcceptsReturn = True
		Me._lpnm_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_1.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_1.CausesValidation = True
		Me._lpnm_1.Enabled = True
		Me._lpnm_1.HideSelection = True
		Me._lpnm_1.ReadOnly = False
		Me._lpnm_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_1.MultiLine = False
		Me._lpnm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_1.TabStop = True
		Me._lpnm_1.Visible = True
		Me._lpnm_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_1.Name = "_lpnm_1"
		'
		'_lpnm_0
		'
		Me._lpnm_0.AutoSize = False
		Me._lpnm_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_0.ForeColor = System.Drawing.Color.Blue
		Me._lpnm_0.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_0.Location = New System.Drawing.Point(152, 136)
		Me._lpnm_0.MaxLength = 16
		Me._lpnm_0.TabIndex = 175
		Me._lpnm_0.Text = "lpar5678"
		Me._lpnm_0.AcceptsReturn = True
		Me._lpnm_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._lpnm_0.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_0.CausesValidation = True
		Me._lpnm_0.Enabled = True
		Me._lpnm_0.HideSelection = True
		Me._lpnm_0.ReadOnly = False
		Me._lpnm_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_0.MultiLine = False
		Me._lpnm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._lpnm_0.TabStop = True
		Me._lpnm_0.Visible = True
		Me._lpnm_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lpnm_0.Name = "_lpnm_0"
		'
		'Next_Renamed
		'
		Me.Next_Renamed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Next_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Next_Renamed.Text = "Next"
		Me.Next_Renamed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Next_Renamed.Size = New System.Drawing.Size(57, 17)
		Me.Next_Renamed.Location = New System.Drawing.Point(216, 504)
		Me.Next_Renamed.TabIndex = 174
		Me.Next_Renamed.CausesValidation = True
		Me.Next_Renamed.Enabled = True
		Me.Next_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Next_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Next_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Next_Renamed.TabStop = True
		Me.Next_Renamed.Name = "Next_Renamed"
		'
		'_lpsel_14
		'
		Me._lpsel_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_14.Text = "S"
		Me._lpsel_14.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_14.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_14.Location = New System.Drawing.Point(72, 472)
		Me._lpsel_14.TabIndex = 172
		Me.ToolTip1.SetToolTip(Me._lpsel_14, "Click or press Enter to Replicate this row")
		Me._lpsel_14.Visible = False
		Me._lpsel_14.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_14.CausesValidation = True
		Me._lpsel_14.Enabled = True
		Me._lpsel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_14.TabStop = True
		Me._lpsel_14.Name = "_lpsel_14"
		'
		'_lpsel_0
		'
		Me._lpsel_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_0.Text = "S"
		Me._lpsel_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_0.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_0.Location = New System.Drawing.Point(72, 136)
		Me._lpsel_0.TabIndex = 171
		Me.ToolTip1.SetToolTip(Me._lpsel_0, "Click or press Enter to Select this row")
		Me._lpsel_0.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_0.CausesValidation = True
		Me._lpsel_0.Enabled = True
		Me._lpsel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_0.TabStop = True
		Me._lpsel_0.Name = "_lpsel_0"
		'
		'_lpsel_1
		'
		Me._lpsel_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_1.Text = "S"
		Me._lpsel_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_1.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_1.Location = New System.Drawing.Point(72, 160)
		Me._lpsel_1.TabIndex = 170
		Me.ToolTip1.SetToolTip(Me._lpsel_1, "Click or press Enter to Replicate this row")
		Me._lpsel_1.Visible = False
		Me._lpsel_1.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_1.CausesValidation = True
		Me._lpsel_1.Enabled = True
		Me._lpsel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_1.TabStop = True
		Me._lpsel_1.Name = "_lpsel_1"
		'
		'_lpsel_2
		'
		Me._lpsel_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_2.Text = "S"
		Me._lpsel_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_2.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_2.Location = New System.Drawing.Point(72, 184)
		Me._lpsel_2.TabIndex = 169
		Me.ToolTip1.SetToolTip(Me._lpsel_2, "Click or press Enter to Replicate this row")
		Me._lpsel_2.Visible = False
		Me._lpsel_2.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_2.CausesValidation = True
		Me._lpsel_2.Enabled = True
		Me._lpsel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_2.TabStop = True
		Me._lpsel_2.Name = "_lpsel_2"
		'
		'_lpsel_3
		'
		Me._lpsel_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_3.Text = "S"
		Me._lpsel_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_3.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_3.Location = New System.Drawing.Point(72, 208)
		Me._lpsel_3.TabIndex = 168
		Me.ToolTip1.SetToolTip(Me._lpsel_3, "Click or press Enter to Replicate this row")
		Me._lpsel_3.Visible = False
		Me._lpsel_3.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_3.CausesValidation = True
		Me._lpsel_3.Enabled = True
		Me._lpsel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_3.TabStop = True
		Me._lpsel_3.Name = "_lpsel_3"
		'
		'_lpsel_4
		'
		Me._lpsel_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_4.Text = "S"
		Me._lpsel_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_4.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_4.Location = New System.Drawing.Point(72, 232)
		Me._lpsel_4.TabIndex = 167
		Me.ToolTip1.SetToolTip(Me._lpsel_4, "Click or press Enter to Replicate this row")
		Me._lpsel_4.Visible = False
		Me._lpsel_4.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_4.CausesValidation = True
		Me._lpsel_4.Enabled = True
		Me._lpsel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_4.TabStop = True
		Me._lpsel_4.Name = "_lpsel_4"
		'
		'_lpsel_5
		'
		Me._lpsel_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_5.Text = "S"
		Me._lpsel_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_5.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_5.Location = New System.Drawing.Point(72, 256)
		Me._lpsel_5.TabIndex = 166
		Me.ToolTip1.SetToolTip(Me._lpsel_5, "Click or press Enter to Replicate this row")
		Me._lpsel_5.Visible = False
		Me._lpsel_5.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_5.CausesValidation = True
		Me._lpsel_5.Enabled = True
		Me._lpsel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_5.TabStop = True
		Me._lpsel_5.Name = "_lpsel_5"
		'
		'_lpsel_6
		'
		Me._lpsel_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_6.Text = "S"
		Me._lpsel_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_6.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_6.Location = New System.Drawing.Point(72, 280)
		Me._lpsel_6.TabIndex = 165
		Me.ToolTip1.SetToolTip(Me._lpsel_6, "Click or press Enter to Replicate this row")
		Me._lpsel_6.Visible = False
		Me._lpsel_6.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_6.CausesValidation = True
		Me._lpsel_6.Enabled = True
		Me._lpsel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_6.TabStop = True
		Me._lpsel_6.Name = "_lpsel_6"
		'
		'_lpsel_7
		'
		Me._lpsel_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_7.Text = "S"
		Me._lpsel_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_7.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_7.Location = New System.Drawing.Point(72, 304)
		Me._lpsel_7.TabIndex = 164
		Me.ToolTip1.SetToolTip(Me._lpsel_7, "Click or press Enter to Replicate this row")
		Me._lpsel_7.Visible = False
		Me._lpsel_7.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_7.CausesValidation = True
		Me._lpsel_7.Enabled = True
		Me._lpsel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_7.TabStop = True
		Me._lpsel_7.Name = "_lpsel_7"
		'
		'_lpsel_8
		'
		Me._lpsel_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_8.Text = "S"
		Me._lpsel_8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_8.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_8.Location = New System.Drawing.Point(72, 328)
		Me._lpsel_8.TabIndex = 163
		Me.ToolTip1.SetToolTip(Me._lpsel_8, "Click or press Enter to Replicate this row")
		Me._lpsel_8.Visible = False
		Me._lpsel_8.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_8.CausesValidation = True
		Me._lpsel_8.Enabled = True
		Me._lpsel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_8.TabStop = True
		Me._lpsel_8.Name = "_lpsel_8"
		'
		'_lpsel_9
		'
		Me._lpsel_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_9.Text = "S"
		Me._lpsel_9.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_9.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_9.Location = New System.Drawing.Point(72, 352)
		Me._lpsel_9.TabIndex = 162
		Me.ToolTip1.SetToolTip(Me._lpsel_9, "Click or press Enter to Replicate this row")
		Me._lpsel_9.Visible = False
		Me._lpsel_9.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_9.CausesValidation = True
		Me._lpsel_9.Enabled = True
		Me._lpsel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_9.TabStop = True
		Me._lpsel_9.Name = "_lpsel_9"
		'
		'_lpsel_10
		'
		Me._lpsel_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_10.Text = "S"
		Me._lpsel_10.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_10.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_10.Location = New System.Drawing.Point(72, 376)
		Me._lpsel_10.TabIndex = 161
		Me.ToolTip1.SetToolTip(Me._lpsel_10, "Click or press Enter to Replicate this row")
		Me._lpsel_10.Visible = False
		Me._lpsel_10.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_10.CausesValidation = True
		Me._lpsel_10.Enabled = True
		Me._lpsel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_10.TabStop = True
		Me._lpsel_10.Name = "_lpsel_10"
		'
		'_lpsel_11
		'
		Me._lpsel_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_11.Text = "S"
		Me._lpsel_11.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_11.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_11.Location = New System.Drawing.Point(72, 400)
		Me._lpsel_11.TabIndex = 160
		Me.ToolTip1.SetToolTip(Me._lpsel_11, "Click or press Enter to Replicate this row")
		Me._lpsel_11.Visible = False
		Me._lpsel_11.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_11.CausesValidation = True
		Me._lpsel_11.Enabled = True
		Me._lpsel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_11.TabStop = True
		Me._lpsel_11.Name = "_lpsel_11"
		'
		'_lpsel_12
		'
		Me._lpsel_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_12.Text = "S"
		Me._lpsel_12.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_12.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_12.Location = New System.Drawing.Point(72, 424)
		Me._lpsel_12.TabIndex = 159
		Me.ToolTip1.SetToolTip(Me._lpsel_12, "Click or press Enter to Replicate this row")
		Me._lpsel_12.Visible = False
		Me._lpsel_12.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_12.CausesValidation = True
		Me._lpsel_12.Enabled = True
		Me._lpsel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_12.TabStop = True
		Me._lpsel_12.Name = "_lpsel_12"
		'
		'_lpsel_13
		'
		Me._lpsel_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpsel_13.Text = "S"
		Me._lpsel_13.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpsel_13.Size = New System.Drawing.Size(17, 25)
		Me._lpsel_13.Location = New System.Drawing.Point(72, 448)
		Me._lpsel_13.TabIndex = 158
		Me.ToolTip1.SetToolTip(Me._lpsel_13, "Click or press Enter to Replicate this row")
		Me._lpsel_13.Visible = False
		Me._lpsel_13.BackColor = System.Drawing.SystemColors.Control
		Me._lpsel_13.CausesValidation = True
		Me._lpsel_13.Enabled = True
		Me._lpsel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lpsel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lpsel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpsel_13.TabStop = True
		Me._lpsel_13.Name = "_lpsel_13"
		'
		'_label1_6
		'
		Me._label1_6.AutoSize = False
		Me._label1_6.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me._label1_6.Size = New System.Drawing.Size(73, 33)
		Me._label1_6.Location = New System.Drawing.Point(600, 88)
		Me._label1_6.ReadOnly = True
		Me._label1_6.MaxLength = 80
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.MultiLine = True
		Me._label1_6.TabIndex = 7
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Capping" & ControlChars.CrLf & "Yes    No" & ControlChars.CrLf & ""
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_6.CausesValidation = True
		Me._label1_6.Enabled = True
		Me._label1_6.HideSelection = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_6.Visible = True
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Name = "_label1_6"
		'
		'_label1_1
		'
		Me._label1_1.AutoSize = False
		Me._label1_1.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me._label1_1.Size = New System.Drawing.Size(81, 33)
		Me._label1_1.Location = New System.Drawing.Point(24, 88)
		Me._label1_1.ReadOnly = True
		Me._label1_1.MaxLength = 80
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.MultiLine = True
		Me._label1_1.TabIndex = 2
		Me._label1_1.TabStop = False
		Me._label1_1.Text = ControlChars.CrLf & "Del/Rep/Sel" & ControlChars.CrLf & ""
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_1.CausesValidation = True
		Me._label1_1.Enabled = True
		Me._label1_1.HideSelection = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_1.Visible = True
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Name = "_label1_1"
		'
		'_lpdel_14
		'
		Me._lpdel_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._lpdel_14.BackColor = System.Drawing.SystemColors.Control
		Me._lpdel_14.Text = "D"
		Me._lpdel_14.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpdel_14.Size = New System.Drawing.Size(17, 25)
		Me._lpdel_14.Location = New System.Drawing.Point(24, 472)
		Me._lpdel_14.TabIndex = 157
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region 
End Class
