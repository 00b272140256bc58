Option Strict Off
Option Explicit On
Partial Class zmilpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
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
        Me._Picture3_14 = New System.Windows.Forms.Panel
        Me._Option5_14 = New System.Windows.Forms.RadioButton
        Me._Option6_14 = New System.Windows.Forms.RadioButton
        Me._Picture3_13 = New System.Windows.Forms.Panel
        Me._Option5_13 = New System.Windows.Forms.RadioButton
        Me._Option6_13 = New System.Windows.Forms.RadioButton
        Me._Picture3_12 = New System.Windows.Forms.Panel
        Me._Option6_12 = New System.Windows.Forms.RadioButton
        Me._Option5_12 = New System.Windows.Forms.RadioButton
        Me._Picture3_11 = New System.Windows.Forms.Panel
        Me._Option5_11 = New System.Windows.Forms.RadioButton
        Me._Option6_11 = New System.Windows.Forms.RadioButton
        Me._Picture3_10 = New System.Windows.Forms.Panel
        Me._Option5_10 = New System.Windows.Forms.RadioButton
        Me._Option6_10 = New System.Windows.Forms.RadioButton
        Me._Picture3_9 = New System.Windows.Forms.Panel
        Me._Option5_9 = New System.Windows.Forms.RadioButton
        Me._Option6_9 = New System.Windows.Forms.RadioButton
        Me._Picture3_8 = New System.Windows.Forms.Panel
        Me._Option6_8 = New System.Windows.Forms.RadioButton
        Me._Option5_8 = New System.Windows.Forms.RadioButton
        Me._Picture3_7 = New System.Windows.Forms.Panel
        Me._Option5_7 = New System.Windows.Forms.RadioButton
        Me._Option6_7 = New System.Windows.Forms.RadioButton
        Me._Picture3_6 = New System.Windows.Forms.Panel
        Me._Option5_6 = New System.Windows.Forms.RadioButton
        Me._Option6_6 = New System.Windows.Forms.RadioButton
        Me._Picture3_5 = New System.Windows.Forms.Panel
        Me._Option5_5 = New System.Windows.Forms.RadioButton
        Me._Option6_5 = New System.Windows.Forms.RadioButton
        Me._Picture3_4 = New System.Windows.Forms.Panel
        Me._Option6_4 = New System.Windows.Forms.RadioButton
        Me._Option5_4 = New System.Windows.Forms.RadioButton
        Me._Picture3_3 = New System.Windows.Forms.Panel
        Me._Option6_3 = New System.Windows.Forms.RadioButton
        Me._Option5_3 = New System.Windows.Forms.RadioButton
        Me._Picture3_2 = New System.Windows.Forms.Panel
        Me._Option6_2 = New System.Windows.Forms.RadioButton
        Me._Option5_2 = New System.Windows.Forms.RadioButton
        Me._Picture3_1 = New System.Windows.Forms.Panel
        Me._Option6_1 = New System.Windows.Forms.RadioButton
        Me._Option5_1 = New System.Windows.Forms.RadioButton
        Me._Picture3_0 = New System.Windows.Forms.Panel
        Me._Option5_0 = New System.Windows.Forms.RadioButton
        Me._Option6_0 = New System.Windows.Forms.RadioButton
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
        Me.Option3 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option4 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option5 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option6 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
        Me.Picture2 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
        Me.Picture3 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
        Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.lpwt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me._Picture3_14.SuspendLayout()
        Me._Picture3_13.SuspendLayout()
        Me._Picture3_12.SuspendLayout()
        Me._Picture3_11.SuspendLayout()
        Me._Picture3_10.SuspendLayout()
        Me._Picture3_9.SuspendLayout()
        Me._Picture3_8.SuspendLayout()
        Me._Picture3_7.SuspendLayout()
        Me._Picture3_6.SuspendLayout()
        Me._Picture3_5.SuspendLayout()
        Me._Picture3_4.SuspendLayout()
        Me._Picture3_3.SuspendLayout()
        Me._Picture3_2.SuspendLayout()
        Me._Picture3_1.SuspendLayout()
        Me._Picture3_0.SuspendLayout()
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
        CType(Me.Option3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lpwt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'back
        '
        Me.back.BackColor = System.Drawing.SystemColors.Control
        Me.back.Cursor = System.Windows.Forms.Cursors.Default
        Me.back.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back.ForeColor = System.Drawing.SystemColors.ControlText
		Me.back.Location = New System.Drawing.Point(88, 520)
		Me.back.Name = "back"
		Me.back.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.back.Size = New System.Drawing.Size(57, 17)
		Me.back.TabIndex = 229
		Me.back.Text = "Back"
		Me.back.UseVisualStyleBackColor = False
		'
		'Next_Renamed
		'
		Me.Next_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Next_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Next_Renamed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Next_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Next_Renamed.Location = New System.Drawing.Point(152, 520)
		Me.Next_Renamed.Name = "Next_Renamed"
		Me.Next_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Next_Renamed.Size = New System.Drawing.Size(57, 17)
		Me.Next_Renamed.TabIndex = 230
		Me.Next_Renamed.Text = "Next"
		Me.Next_Renamed.UseVisualStyleBackColor = False
		'
		'procnum
		'
		Me.procnum.AcceptsReturn = True
		Me.procnum.BackColor = System.Drawing.SystemColors.Window
		Me.procnum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.procnum.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.procnum.ForeColor = System.Drawing.Color.Red
		Me.procnum.Location = New System.Drawing.Point(96, 32)
		Me.procnum.MaxLength = 2
		Me.procnum.Name = "procnum"
		Me.procnum.ReadOnly = True
		Me.procnum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.procnum.Size = New System.Drawing.Size(33, 28)
		Me.procnum.TabIndex = 4
		Me.procnum.TabStop = False
		Me.procnum.Text = "model"
		Me.procnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.procnum.Visible = False
		'
		'_label1_1
		'
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(96, 8)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(57, 21)
		Me._label1_1.TabIndex = 0
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "Proc #"
		Me._label1_1.Visible = False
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
		Me._label1_2.Location = New System.Drawing.Point(88, 104)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Multiline = True
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(137, 36)
		Me._label1_2.TabIndex = 10
		Me._label1_2.TabStop = False
		Me._label1_2.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LPAR Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'_lpnm_14
		'
		Me._lpnm_14.AcceptsReturn = True
		Me._lpnm_14.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_14.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_14, CType(14, Short))
		Me._lpnm_14.Location = New System.Drawing.Point(88, 488)
		Me._lpnm_14.MaxLength = 16
		Me._lpnm_14.Name = "_lpnm_14"
		Me._lpnm_14.ReadOnly = True
		Me._lpnm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_14.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_14.TabIndex = 231
		Me._lpnm_14.Text = "lparnm"
		'
		'_lpnm_13
		'
		Me._lpnm_13.AcceptsReturn = True
		Me._lpnm_13.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_13.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_13, CType(13, Short))
		Me._lpnm_13.Location = New System.Drawing.Point(88, 464)
		Me._lpnm_13.MaxLength = 16
		Me._lpnm_13.Name = "_lpnm_13"
		Me._lpnm_13.ReadOnly = True
		Me._lpnm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_13.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_13.TabIndex = 228
		Me._lpnm_13.Text = "lparnm"
		'
		'_lpnm_12
		'
		Me._lpnm_12.AcceptsReturn = True
		Me._lpnm_12.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_12.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_12, CType(12, Short))
		Me._lpnm_12.Location = New System.Drawing.Point(88, 440)
		Me._lpnm_12.MaxLength = 16
		Me._lpnm_12.Name = "_lpnm_12"
		Me._lpnm_12.ReadOnly = True
		Me._lpnm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_12.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_12.TabIndex = 227
		Me._lpnm_12.Text = "lparnm"
		'
		'_lpnm_11
		'
		Me._lpnm_11.AcceptsReturn = True
		Me._lpnm_11.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_11.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_11, CType(11, Short))
		Me._lpnm_11.Location = New System.Drawing.Point(88, 416)
		Me._lpnm_11.MaxLength = 16
		Me._lpnm_11.Name = "_lpnm_11"
		Me._lpnm_11.ReadOnly = True
		Me._lpnm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_11.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_11.TabIndex = 226
		Me._lpnm_11.Text = "lparnm"
		'
		'_lpnm_10
		'
		Me._lpnm_10.AcceptsReturn = True
		Me._lpnm_10.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_10.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_10, CType(10, Short))
		Me._lpnm_10.Location = New System.Drawing.Point(88, 392)
		Me._lpnm_10.MaxLength = 16
		Me._lpnm_10.Name = "_lpnm_10"
		Me._lpnm_10.ReadOnly = True
		Me._lpnm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_10.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_10.TabIndex = 225
		Me._lpnm_10.Text = "lparnm"
		'
		'_lpnm_9
		'
		Me._lpnm_9.AcceptsReturn = True
		Me._lpnm_9.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_9.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_9, CType(9, Short))
		Me._lpnm_9.Location = New System.Drawing.Point(88, 368)
		Me._lpnm_9.MaxLength = 16
		Me._lpnm_9.Name = "_lpnm_9"
		Me._lpnm_9.ReadOnly = True
		Me._lpnm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_9.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_9.TabIndex = 224
		Me._lpnm_9.Text = "lparnm"
		'
		'_lpnm_8
		'
		Me._lpnm_8.AcceptsReturn = True
		Me._lpnm_8.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_8.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_8, CType(8, Short))
		Me._lpnm_8.Location = New System.Drawing.Point(88, 344)
		Me._lpnm_8.MaxLength = 16
		Me._lpnm_8.Name = "_lpnm_8"
		Me._lpnm_8.ReadOnly = True
		Me._lpnm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_8.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_8.TabIndex = 223
		Me._lpnm_8.Text = "lparnm"
		'
		'_lpnm_7
		'
		Me._lpnm_7.AcceptsReturn = True
		Me._lpnm_7.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_7.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_7, CType(7, Short))
		Me._lpnm_7.Location = New System.Drawing.Point(88, 320)
		Me._lpnm_7.MaxLength = 16
		Me._lpnm_7.Name = "_lpnm_7"
		Me._lpnm_7.ReadOnly = True
		Me._lpnm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_7.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_7.TabIndex = 222
		Me._lpnm_7.Text = "lparnm"
		'
		'_lpnm_6
		'
		Me._lpnm_6.AcceptsReturn = True
		Me._lpnm_6.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_6.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_6, CType(6, Short))
		Me._lpnm_6.Location = New System.Drawing.Point(88, 296)
		Me._lpnm_6.MaxLength = 16
		Me._lpnm_6.Name = "_lpnm_6"
		Me._lpnm_6.ReadOnly = True
		Me._lpnm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_6.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_6.TabIndex = 221
		Me._lpnm_6.Text = "lparnm"
		'
		'_lpnm_5
		'
		Me._lpnm_5.AcceptsReturn = True
		Me._lpnm_5.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_5.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_5, CType(5, Short))
		Me._lpnm_5.Location = New System.Drawing.Point(88, 272)
		Me._lpnm_5.MaxLength = 16
		Me._lpnm_5.Name = "_lpnm_5"
		Me._lpnm_5.ReadOnly = True
		Me._lpnm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_5.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_5.TabIndex = 220
		Me._lpnm_5.Text = "lparnm"
		'
		'_lpnm_4
		'
		Me._lpnm_4.AcceptsReturn = True
		Me._lpnm_4.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_4.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_4, CType(4, Short))
		Me._lpnm_4.Location = New System.Drawing.Point(88, 248)
		Me._lpnm_4.MaxLength = 16
		Me._lpnm_4.Name = "_lpnm_4"
		Me._lpnm_4.ReadOnly = True
		Me._lpnm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_4.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_4.TabIndex = 219
		Me._lpnm_4.Text = "lparnm"
		'
		'_lpnm_3
		'
		Me._lpnm_3.AcceptsReturn = True
		Me._lpnm_3.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_3.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_3, CType(3, Short))
		Me._lpnm_3.Location = New System.Drawing.Point(88, 224)
		Me._lpnm_3.MaxLength = 16
		Me._lpnm_3.Name = "_lpnm_3"
		Me._lpnm_3.ReadOnly = True
		Me._lpnm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_3.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_3.TabIndex = 218
		Me._lpnm_3.Text = "lparnm"
		'
		'_lpnm_2
		'
		Me._lpnm_2.AcceptsReturn = True
		Me._lpnm_2.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_2.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_2, CType(2, Short))
		Me._lpnm_2.Location = New System.Drawing.Point(88, 200)
		Me._lpnm_2.MaxLength = 16
		Me._lpnm_2.Name = "_lpnm_2"
		Me._lpnm_2.ReadOnly = True
		Me._lpnm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_2.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_2.TabIndex = 217
		Me._lpnm_2.Text = "lparnm"
		'
		'_lpnm_1
		'
		Me._lpnm_1.AcceptsReturn = True
		Me._lpnm_1.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_1.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_1, CType(1, Short))
		Me._lpnm_1.Location = New System.Drawing.Point(88, 176)
		Me._lpnm_1.MaxLength = 16
		Me._lpnm_1.Name = "_lpnm_1"
		Me._lpnm_1.ReadOnly = True
		Me._lpnm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_1.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_1.TabIndex = 216
		Me._lpnm_1.Text = "lparnm"
		'
		'_lpnm_0
		'
		Me._lpnm_0.AcceptsReturn = True
		Me._lpnm_0.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_0.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_0, CType(0, Short))
		Me._lpnm_0.Location = New System.Drawing.Point(88, 152)
		Me._lpnm_0.MaxLength = 16
		Me._lpnm_0.Name = "_lpnm_0"
		Me._lpnm_0.ReadOnly = True
		Me._lpnm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_0.Size = New System.Drawing.Size(121, 25)
		Me._lpnm_0.TabIndex = 215
		Me._lpnm_0.Text = "lpar5678"
		'
		'_Picture3_14
		'
		Me._Picture3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_14.Controls.Add(Me._Option5_14)
		Me._Picture3_14.Controls.Add(Me._Option6_14)
		Me._Picture3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_14, CType(14, Short))
		Me._Picture3_14.Location = New System.Drawing.Point(696, 488)
		Me._Picture3_14.Name = "_Picture3_14"
		Me._Picture3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_14.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_14.TabIndex = 212
		'
		'_Option5_14
		'
		Me._Option5_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_14.Checked = True
		Me._Option5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_14, CType(14, Short))
		Me._Option5_14.Location = New System.Drawing.Point(16, 8)
		Me._Option5_14.Name = "_Option5_14"
		Me._Option5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_14.Size = New System.Drawing.Size(25, 13)
		Me._Option5_14.TabIndex = 214
		Me._Option5_14.TabStop = True
		Me._Option5_14.Text = "Y"
		Me._Option5_14.UseVisualStyleBackColor = False
		'
		'_Option6_14
		'
		Me._Option6_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_14, CType(14, Short))
		Me._Option6_14.Location = New System.Drawing.Point(48, 8)
		Me._Option6_14.Name = "_Option6_14"
		Me._Option6_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_14.Size = New System.Drawing.Size(33, 13)
		Me._Option6_14.TabIndex = 213
		Me._Option6_14.TabStop = True
		Me._Option6_14.Text = "N"
		Me._Option6_14.UseVisualStyleBackColor = False
		'
		'_Picture3_13
		'
		Me._Picture3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_13.Controls.Add(Me._Option5_13)
		Me._Picture3_13.Controls.Add(Me._Option6_13)
		Me._Picture3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_13, CType(13, Short))
		Me._Picture3_13.Location = New System.Drawing.Point(696, 464)
		Me._Picture3_13.Name = "_Picture3_13"
		Me._Picture3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_13.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_13.TabIndex = 206
		'
		'_Option5_13
		'
		Me._Option5_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_13.Checked = True
		Me._Option5_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_13, CType(13, Short))
		Me._Option5_13.Location = New System.Drawing.Point(16, 8)
		Me._Option5_13.Name = "_Option5_13"
		Me._Option5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_13.Size = New System.Drawing.Size(25, 13)
		Me._Option5_13.TabIndex = 208
		Me._Option5_13.TabStop = True
		Me._Option5_13.Text = "Y"
		Me._Option5_13.UseVisualStyleBackColor = False
		'
		'_Option6_13
		'
		Me._Option6_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_13, CType(13, Short))
		Me._Option6_13.Location = New System.Drawing.Point(48, 8)
		Me._Option6_13.Name = "_Option6_13"
		Me._Option6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_13.Size = New System.Drawing.Size(33, 13)
		Me._Option6_13.TabIndex = 207
		Me._Option6_13.TabStop = True
		Me._Option6_13.Text = "N"
		Me._Option6_13.UseVisualStyleBackColor = False
		'
		'_Picture3_12
		'
		Me._Picture3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_12.Controls.Add(Me._Option6_12)
		Me._Picture3_12.Controls.Add(Me._Option5_12)
		Me._Picture3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_12, CType(12, Short))
		Me._Picture3_12.Location = New System.Drawing.Point(696, 440)
		Me._Picture3_12.Name = "_Picture3_12"
		Me._Picture3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_12.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_12.TabIndex = 200
		'
		'_Option6_12
		'
		Me._Option6_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_12, CType(12, Short))
		Me._Option6_12.Location = New System.Drawing.Point(48, 8)
		Me._Option6_12.Name = "_Option6_12"
		Me._Option6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_12.Size = New System.Drawing.Size(33, 13)
		Me._Option6_12.TabIndex = 202
		Me._Option6_12.TabStop = True
		Me._Option6_12.Text = "N"
		Me._Option6_12.UseVisualStyleBackColor = False
		'
		'_Option5_12
		'
		Me._Option5_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_12.Checked = True
		Me._Option5_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_12, CType(12, Short))
		Me._Option5_12.Location = New System.Drawing.Point(16, 8)
		Me._Option5_12.Name = "_Option5_12"
		Me._Option5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_12.Size = New System.Drawing.Size(25, 13)
		Me._Option5_12.TabIndex = 201
		Me._Option5_12.TabStop = True
		Me._Option5_12.Text = "Y"
		Me._Option5_12.UseVisualStyleBackColor = False
		'
		'_Picture3_11
		'
		Me._Picture3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_11.Controls.Add(Me._Option5_11)
		Me._Picture3_11.Controls.Add(Me._Option6_11)
		Me._Picture3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_11, CType(11, Short))
		Me._Picture3_11.Location = New System.Drawing.Point(696, 416)
		Me._Picture3_11.Name = "_Picture3_11"
		Me._Picture3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_11.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_11.TabIndex = 194
		'
		'_Option5_11
		'
		Me._Option5_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_11.Checked = True
		Me._Option5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_11, CType(11, Short))
		Me._Option5_11.Location = New System.Drawing.Point(16, 8)
		Me._Option5_11.Name = "_Option5_11"
		Me._Option5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_11.Size = New System.Drawing.Size(25, 13)
		Me._Option5_11.TabIndex = 196
		Me._Option5_11.TabStop = True
		Me._Option5_11.Text = "Y"
		Me._Option5_11.UseVisualStyleBackColor = False
		'
		'_Option6_11
		'
		Me._Option6_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_11, CType(11, Short))
		Me._Option6_11.Location = New System.Drawing.Point(48, 8)
		Me._Option6_11.Name = "_Option6_11"
		Me._Option6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_11.Size = New System.Drawing.Size(33, 13)
		Me._Option6_11.TabIndex = 195
		Me._Option6_11.TabStop = True
		Me._Option6_11.Text = "N"
		Me._Option6_11.UseVisualStyleBackColor = False
		'
		'_Picture3_10
		'
		Me._Picture3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_10.Controls.Add(Me._Option5_10)
		Me._Picture3_10.Controls.Add(Me._Option6_10)
		Me._Picture3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_10, CType(10, Short))
		Me._Picture3_10.Location = New System.Drawing.Point(696, 392)
		Me._Picture3_10.Name = "_Picture3_10"
		Me._Picture3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_10.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_10.TabIndex = 188
		'
		'_Option5_10
		'
		Me._Option5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_10.Checked = True
		Me._Option5_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_10, CType(10, Short))
		Me._Option5_10.Location = New System.Drawing.Point(16, 8)
		Me._Option5_10.Name = "_Option5_10"
		Me._Option5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_10.Size = New System.Drawing.Size(25, 13)
		Me._Option5_10.TabIndex = 190
		Me._Option5_10.TabStop = True
		Me._Option5_10.Text = "Y"
		Me._Option5_10.UseVisualStyleBackColor = False
		'
		'_Option6_10
		'
		Me._Option6_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_10, CType(10, Short))
		Me._Option6_10.Location = New System.Drawing.Point(48, 8)
		Me._Option6_10.Name = "_Option6_10"
		Me._Option6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_10.Size = New System.Drawing.Size(33, 13)
		Me._Option6_10.TabIndex = 189
		Me._Option6_10.TabStop = True
		Me._Option6_10.Text = "N"
		Me._Option6_10.UseVisualStyleBackColor = False
		'
		'_Picture3_9
		'
		Me._Picture3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_9.Controls.Add(Me._Option5_9)
		Me._Picture3_9.Controls.Add(Me._Option6_9)
		Me._Picture3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_9, CType(9, Short))
		Me._Picture3_9.Location = New System.Drawing.Point(696, 368)
		Me._Picture3_9.Name = "_Picture3_9"
		Me._Picture3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_9.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_9.TabIndex = 182
		'
		'_Option5_9
		'
		Me._Option5_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_9.Checked = True
		Me._Option5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_9, CType(9, Short))
		Me._Option5_9.Location = New System.Drawing.Point(16, 8)
		Me._Option5_9.Name = "_Option5_9"
		Me._Option5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_9.Size = New System.Drawing.Size(25, 13)
		Me._Option5_9.TabIndex = 184
		Me._Option5_9.TabStop = True
		Me._Option5_9.Text = "Y"
		Me._Option5_9.UseVisualStyleBackColor = False
		'
		'_Option6_9
		'
		Me._Option6_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_9, CType(9, Short))
		Me._Option6_9.Location = New System.Drawing.Point(48, 8)
		Me._Option6_9.Name = "_Option6_9"
		Me._Option6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_9.Size = New System.Drawing.Size(33, 13)
		Me._Option6_9.TabIndex = 183
		Me._Option6_9.TabStop = True
		Me._Option6_9.Text = "N"
		Me._Option6_9.UseVisualStyleBackColor = False
		'
		'_Picture3_8
		'
		Me._Picture3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_8.Controls.Add(Me._Option6_8)
		Me._Picture3_8.Controls.Add(Me._Option5_8)
		Me._Picture3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_8, CType(8, Short))
		Me._Picture3_8.Location = New System.Drawing.Point(696, 344)
		Me._Picture3_8.Name = "_Picture3_8"
		Me._Picture3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_8.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_8.TabIndex = 176
		'
		'_Option6_8
		'
		Me._Option6_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_8, CType(8, Short))
		Me._Option6_8.Location = New System.Drawing.Point(48, 8)
		Me._Option6_8.Name = "_Option6_8"
		Me._Option6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_8.Size = New System.Drawing.Size(33, 13)
		Me._Option6_8.TabIndex = 178
		Me._Option6_8.TabStop = True
		Me._Option6_8.Text = "N"
		Me._Option6_8.UseVisualStyleBackColor = False
		'
		'_Option5_8
		'
		Me._Option5_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_8.Checked = True
		Me._Option5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_8, CType(8, Short))
		Me._Option5_8.Location = New System.Drawing.Point(16, 8)
		Me._Option5_8.Name = "_Option5_8"
		Me._Option5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_8.Size = New System.Drawing.Size(25, 13)
		Me._Option5_8.TabIndex = 177
		Me._Option5_8.TabStop = True
		Me._Option5_8.Text = "Y"
		Me._Option5_8.UseVisualStyleBackColor = False
		'
		'_Picture3_7
		'
		Me._Picture3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture3_7.Controls.Add(Me._Option5_7)
		Me._Picture3_7.Controls.Add(Me._Option6_7)
		Me._Picture3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture3_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.SetIndex(Me._Picture3_7, CType(7, Short))
		Me._Picture3_7.Location = New System.Drawing.Point(696, 320)
		Me._Picture3_7.Name = "_Picture3_7"
		Me._Picture3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture3_7.Size = New System.Drawing.Size(81, 25)
		Me._Picture3_7.TabIndex = 170
		'
		'_Option5_7
		'
		Me._Option5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option5_7.Checked = True
		Me._Option5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option5_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option5_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.SetIndex(Me._Option5_7, CType(7, Short))
		Me._Option5_7.Location = New System.Drawing.Point(16, 8)
		Me._Option5_7.Name = "_Option5_7"
		Me._Option5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option5_7.Size = New System.Drawing.Size(25, 13)
		Me._Option5_7.TabIndex = 172
		Me._Option5_7.TabStop = True
		Me._Option5_7.Text = "Y"
		Me._Option5_7.UseVisualStyleBackColor = False
		'
		'_Option6_7
		'
		Me._Option6_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option6_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option6_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option6_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.SetIndex(Me._Option6_7, CType(7, Short))
		Me._Option6_7.Location = New System.Drawing.Point(48, 8)
		Me._Option6_7.Name = "_Option6_7"
		Me._Option6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option6_7.Size = New System.Drawing.Size(33, 13)
		Me._Option6_7.TabIndex = 171
		Me._Option6_7.TabStop = True
		Me._Option6_7.Text = "N"
		Me._Option6_7.UseVisualStyleBackColor = False
		'
		'_Picture3_6
		'
		Me._Picture3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
	End Sub
#End Region 
End Class
