<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zcputablwiz
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Option2_7 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_7 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_7 As System.Windows.Forms.Panel
	Public WithEvents _Option1_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_6 As System.Windows.Forms.Panel
	Public WithEvents _Option2_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_5 As System.Windows.Forms.Panel
	Public WithEvents _Option1_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_4 As System.Windows.Forms.Panel
	Public WithEvents _Option2_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_3 As System.Windows.Forms.Panel
	Public WithEvents _Option1_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_2 As System.Windows.Forms.Panel
	Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_1 As System.Windows.Forms.Panel
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_0 As System.Windows.Forms.Panel
	Public WithEvents _cpunum_7 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_6 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_5 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_4 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_3 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_2 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_1 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _sel_7 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_7 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_7 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_7 As System.Windows.Forms.TextBox
	Public WithEvents _sel_6 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_6 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_6 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_6 As System.Windows.Forms.TextBox
	Public WithEvents _sel_5 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_5 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_5 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_5 As System.Windows.Forms.TextBox
	Public WithEvents _sel_4 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_4 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_4 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_4 As System.Windows.Forms.TextBox
	Public WithEvents _sel_3 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_3 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_3 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_3 As System.Windows.Forms.TextBox
	Public WithEvents _sel_2 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_2 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_2 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_2 As System.Windows.Forms.TextBox
	Public WithEvents _sel_1 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_1 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_1 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_1 As System.Windows.Forms.TextBox
	Public WithEvents _sel_0 As System.Windows.Forms.Button
	Public WithEvents _NUMCPUS_0 As System.Windows.Forms.TextBox
	Public WithEvents _CPUSPEED_0 As System.Windows.Forms.TextBox
	Public WithEvents _CPUDESCR_0 As System.Windows.Forms.TextBox
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents CPUDESCR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CPUSPEED As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents NUMCPUS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents cpunum As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents sel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._sel_7 = New System.Windows.Forms.Button
        Me._sel_6 = New System.Windows.Forms.Button
        Me._sel_5 = New System.Windows.Forms.Button
        Me._sel_4 = New System.Windows.Forms.Button
        Me._sel_3 = New System.Windows.Forms.Button
        Me._sel_2 = New System.Windows.Forms.Button
        Me._sel_1 = New System.Windows.Forms.Button
        Me._sel_0 = New System.Windows.Forms.Button
        Me._Picture1_7 = New System.Windows.Forms.Panel
        Me._Option2_7 = New System.Windows.Forms.RadioButton
        Me._Option1_7 = New System.Windows.Forms.RadioButton
        Me._Picture1_6 = New System.Windows.Forms.Panel
        Me._Option1_6 = New System.Windows.Forms.RadioButton
        Me._Option2_6 = New System.Windows.Forms.RadioButton
        Me._Picture1_5 = New System.Windows.Forms.Panel
        Me._Option2_5 = New System.Windows.Forms.RadioButton
        Me._Option1_5 = New System.Windows.Forms.RadioButton
        Me._Picture1_4 = New System.Windows.Forms.Panel
        Me._Option1_4 = New System.Windows.Forms.RadioButton
        Me._Option2_4 = New System.Windows.Forms.RadioButton
        Me._Picture1_3 = New System.Windows.Forms.Panel
        Me._Option2_3 = New System.Windows.Forms.RadioButton
        Me._Option1_3 = New System.Windows.Forms.RadioButton
        Me._Picture1_2 = New System.Windows.Forms.Panel
        Me._Option1_2 = New System.Windows.Forms.RadioButton
        Me._Option2_2 = New System.Windows.Forms.RadioButton
        Me._Picture1_1 = New System.Windows.Forms.Panel
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option2_1 = New System.Windows.Forms.RadioButton
        Me._label1_5 = New System.Windows.Forms.TextBox
        Me._Picture1_0 = New System.Windows.Forms.Panel
        Me._Option2_0 = New System.Windows.Forms.RadioButton
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me._cpunum_7 = New System.Windows.Forms.TextBox
        Me._cpunum_6 = New System.Windows.Forms.TextBox
        Me._cpunum_5 = New System.Windows.Forms.TextBox
        Me._cpunum_4 = New System.Windows.Forms.TextBox
        Me._cpunum_3 = New System.Windows.Forms.TextBox
        Me._cpunum_2 = New System.Windows.Forms.TextBox
        Me._cpunum_1 = New System.Windows.Forms.TextBox
        Me._cpunum_0 = New System.Windows.Forms.TextBox
        Me._label1_2 = New System.Windows.Forms.TextBox
        Me._label1_1 = New System.Windows.Forms.TextBox
        Me._label1_4 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_7 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_7 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_7 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_6 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_6 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_6 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_5 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_5 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_5 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_4 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_4 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_4 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_3 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_3 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_3 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_2 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_2 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_2 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_1 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_1 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_1 = New System.Windows.Forms.TextBox
        Me._NUMCPUS_0 = New System.Windows.Forms.TextBox
        Me._CPUSPEED_0 = New System.Windows.Forms.TextBox
        Me._CPUDESCR_0 = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me._label1_3 = New System.Windows.Forms.TextBox
        Me._label1_0 = New System.Windows.Forms.TextBox
        Me.CPUDESCR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CPUSPEED = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.NUMCPUS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.cpunum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.sel = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me._Picture1_7.SuspendLayout()
        Me._Picture1_6.SuspendLayout()
        Me._Picture1_5.SuspendLayout()
        Me._Picture1_4.SuspendLayout()
        Me._Picture1_3.SuspendLayout()
        Me._Picture1_2.SuspendLayout()
        Me._Picture1_1.SuspendLayout()
        Me._Picture1_0.SuspendLayout()
        CType(Me.CPUDESCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPUSPEED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUMCPUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpunum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_sel_7
        '
        Me._sel_7.BackColor = System.Drawing.SystemColors.Control
        Me._sel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_7.Enabled = False
        Me._sel_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_7, CType(7, Short))
        Me._sel_7.Location = New System.Drawing.Point(464, 296)
        Me._sel_7.Name = "_sel_7"
        Me._sel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_7.Size = New System.Drawing.Size(17, 25)
        Me._sel_7.TabIndex = 38
        Me._sel_7.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_7, "Click or press Enter to Select Processor from selection table")
        Me._sel_7.UseVisualStyleBackColor = False
        Me._sel_7.Visible = False
        '
        '_sel_6
        '
        Me._sel_6.BackColor = System.Drawing.SystemColors.Control
        Me._sel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_6.Enabled = False
        Me._sel_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_6, CType(6, Short))
        Me._sel_6.Location = New System.Drawing.Point(464, 272)
        Me._sel_6.Name = "_sel_6"
        Me._sel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_6.Size = New System.Drawing.Size(17, 25)
        Me._sel_6.TabIndex = 37
        Me._sel_6.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_6, "Click or press Enter to Select Processor from selection table")
        Me._sel_6.UseVisualStyleBackColor = False
        Me._sel_6.Visible = False
        '
        '_sel_5
        '
        Me._sel_5.BackColor = System.Drawing.SystemColors.Control
        Me._sel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_5.Enabled = False
        Me._sel_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_5, CType(5, Short))
        Me._sel_5.Location = New System.Drawing.Point(464, 248)
        Me._sel_5.Name = "_sel_5"
        Me._sel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_5.Size = New System.Drawing.Size(17, 25)
        Me._sel_5.TabIndex = 36
        Me._sel_5.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_5, "Click or press Enter to Select Processor from selection table")
        Me._sel_5.UseVisualStyleBackColor = False
        Me._sel_5.Visible = False
        '
        '_sel_4
        '
        Me._sel_4.BackColor = System.Drawing.SystemColors.Control
        Me._sel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_4.Enabled = False
        Me._sel_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_4, CType(4, Short))
        Me._sel_4.Location = New System.Drawing.Point(464, 224)
        Me._sel_4.Name = "_sel_4"
        Me._sel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_4.Size = New System.Drawing.Size(17, 25)
        Me._sel_4.TabIndex = 35
        Me._sel_4.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_4, "Click or press Enter to Select Processor from selection table")
        Me._sel_4.UseVisualStyleBackColor = False
        Me._sel_4.Visible = False
        '
        '_sel_3
        '
        Me._sel_3.BackColor = System.Drawing.SystemColors.Control
        Me._sel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_3.Enabled = False
        Me._sel_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_3, CType(3, Short))
        Me._sel_3.Location = New System.Drawing.Point(464, 200)
        Me._sel_3.Name = "_sel_3"
        Me._sel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_3.Size = New System.Drawing.Size(17, 25)
        Me._sel_3.TabIndex = 34
        Me._sel_3.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_3, "Click or press Enter to Select Processor from selection table")
        Me._sel_3.UseVisualStyleBackColor = False
        Me._sel_3.Visible = False
        '
        '_sel_2
        '
        Me._sel_2.BackColor = System.Drawing.SystemColors.Control
        Me._sel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_2.Enabled = False
        Me._sel_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_2, CType(2, Short))
        Me._sel_2.Location = New System.Drawing.Point(464, 176)
        Me._sel_2.Name = "_sel_2"
        Me._sel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_2.Size = New System.Drawing.Size(17, 25)
        Me._sel_2.TabIndex = 33
        Me._sel_2.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_2, "Click or press Enter to Select Processor from selection table")
        Me._sel_2.UseVisualStyleBackColor = False
        Me._sel_2.Visible = False
        '
        '_sel_1
        '
        Me._sel_1.BackColor = System.Drawing.SystemColors.Control
        Me._sel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_1.Enabled = False
        Me._sel_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_1, CType(1, Short))
        Me._sel_1.Location = New System.Drawing.Point(464, 152)
        Me._sel_1.Name = "_sel_1"
        Me._sel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_1.Size = New System.Drawing.Size(17, 25)
        Me._sel_1.TabIndex = 32
        Me._sel_1.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_1, "Click or press Enter to Select Processor from selection table")
        Me._sel_1.UseVisualStyleBackColor = False
        Me._sel_1.Visible = False
        '
        '_sel_0
        '
        Me._sel_0.BackColor = System.Drawing.SystemColors.Control
        Me._sel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._sel_0.Enabled = False
        Me._sel_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.SetIndex(Me._sel_0, CType(0, Short))
        Me._sel_0.Location = New System.Drawing.Point(464, 128)
        Me._sel_0.Name = "_sel_0"
        Me._sel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._sel_0.Size = New System.Drawing.Size(17, 25)
        Me._sel_0.TabIndex = 31
        Me._sel_0.Text = "S"
        Me.ToolTip1.SetToolTip(Me._sel_0, "Click or press Enter to Select Processor from selection table")
        Me._sel_0.UseVisualStyleBackColor = False
        '
        '_Picture1_7
        '
        Me._Picture1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_7.Controls.Add(Me._Option2_7)
        Me._Picture1_7.Controls.Add(Me._Option1_7)
        Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_7, CType(7, Short))
        Me._Picture1_7.Location = New System.Drawing.Point(64, 296)
        Me._Picture1_7.Name = "_Picture1_7"
        Me._Picture1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_7.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_7.TabIndex = 68
        '
        '_Option2_7
        '
        Me._Option2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_7.Checked = True
        Me._Option2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_7, CType(7, Short))
        Me._Option2_7.Location = New System.Drawing.Point(32, 8)
        Me._Option2_7.Name = "_Option2_7"
        Me._Option2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_7.Size = New System.Drawing.Size(33, 13)
        Me._Option2_7.TabIndex = 70
        Me._Option2_7.TabStop = True
        Me._Option2_7.Text = "N"
        Me._Option2_7.UseVisualStyleBackColor = False
        '
        '_Option1_7
        '
        Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_7, CType(7, Short))
        Me._Option1_7.Location = New System.Drawing.Point(0, 8)
        Me._Option1_7.Name = "_Option1_7"
        Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_7.Size = New System.Drawing.Size(25, 13)
        Me._Option1_7.TabIndex = 69
        Me._Option1_7.TabStop = True
        Me._Option1_7.Text = "Y"
        Me._Option1_7.UseVisualStyleBackColor = False
        '
        '_Picture1_6
        '
        Me._Picture1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_6.Controls.Add(Me._Option1_6)
        Me._Picture1_6.Controls.Add(Me._Option2_6)
        Me._Picture1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_6, CType(6, Short))
        Me._Picture1_6.Location = New System.Drawing.Point(64, 272)
        Me._Picture1_6.Name = "_Picture1_6"
        Me._Picture1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_6.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_6.TabIndex = 65
        '
        '_Option1_6
        '
        Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_6, CType(6, Short))
        Me._Option1_6.Location = New System.Drawing.Point(0, 8)
        Me._Option1_6.Name = "_Option1_6"
        Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_6.Size = New System.Drawing.Size(25, 13)
        Me._Option1_6.TabIndex = 67
        Me._Option1_6.TabStop = True
        Me._Option1_6.Text = "Y"
        Me._Option1_6.UseVisualStyleBackColor = False
        '
        '_Option2_6
        '
        Me._Option2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_6.Checked = True
        Me._Option2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_6, CType(6, Short))
        Me._Option2_6.Location = New System.Drawing.Point(32, 8)
        Me._Option2_6.Name = "_Option2_6"
        Me._Option2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_6.Size = New System.Drawing.Size(33, 13)
        Me._Option2_6.TabIndex = 66
        Me._Option2_6.TabStop = True
        Me._Option2_6.Text = "N"
        Me._Option2_6.UseVisualStyleBackColor = False
        '
        '_Picture1_5
        '
        Me._Picture1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_5.Controls.Add(Me._Option2_5)
        Me._Picture1_5.Controls.Add(Me._Option1_5)
        Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_5, CType(5, Short))
        Me._Picture1_5.Location = New System.Drawing.Point(64, 248)
        Me._Picture1_5.Name = "_Picture1_5"
        Me._Picture1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_5.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_5.TabIndex = 62
        '
        '_Option2_5
        '
        Me._Option2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_5.Checked = True
        Me._Option2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_5, CType(5, Short))
        Me._Option2_5.Location = New System.Drawing.Point(32, 8)
        Me._Option2_5.Name = "_Option2_5"
        Me._Option2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_5.Size = New System.Drawing.Size(33, 13)
        Me._Option2_5.TabIndex = 64
        Me._Option2_5.TabStop = True
        Me._Option2_5.Text = "N"
        Me._Option2_5.UseVisualStyleBackColor = False
        '
        '_Option1_5
        '
        Me._Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_5, CType(5, Short))
        Me._Option1_5.Location = New System.Drawing.Point(0, 8)
        Me._Option1_5.Name = "_Option1_5"
        Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_5.Size = New System.Drawing.Size(25, 13)
        Me._Option1_5.TabIndex = 63
        Me._Option1_5.TabStop = True
        Me._Option1_5.Text = "Y"
        Me._Option1_5.UseVisualStyleBackColor = False
        '
        '_Picture1_4
        '
        Me._Picture1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_4.Controls.Add(Me._Option1_4)
        Me._Picture1_4.Controls.Add(Me._Option2_4)
        Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_4, CType(4, Short))
        Me._Picture1_4.Location = New System.Drawing.Point(64, 224)
        Me._Picture1_4.Name = "_Picture1_4"
        Me._Picture1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_4.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_4.TabIndex = 59
        '
        '_Option1_4
        '
        Me._Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
        Me._Option1_4.Location = New System.Drawing.Point(0, 8)
        Me._Option1_4.Name = "_Option1_4"
        Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_4.Size = New System.Drawing.Size(25, 13)
        Me._Option1_4.TabIndex = 61
        Me._Option1_4.TabStop = True
        Me._Option1_4.Text = "Y"
        Me._Option1_4.UseVisualStyleBackColor = False
        '
        '_Option2_4
        '
        Me._Option2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_4.Checked = True
        Me._Option2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_4, CType(4, Short))
        Me._Option2_4.Location = New System.Drawing.Point(32, 8)
        Me._Option2_4.Name = "_Option2_4"
        Me._Option2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_4.Size = New System.Drawing.Size(33, 13)
        Me._Option2_4.TabIndex = 60
        Me._Option2_4.TabStop = True
        Me._Option2_4.Text = "N"
        Me._Option2_4.UseVisualStyleBackColor = False
        '
        '_Picture1_3
        '
        Me._Picture1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_3.Controls.Add(Me._Option2_3)
        Me._Picture1_3.Controls.Add(Me._Option1_3)
        Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_3, CType(3, Short))
        Me._Picture1_3.Location = New System.Drawing.Point(64, 200)
        Me._Picture1_3.Name = "_Picture1_3"
        Me._Picture1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_3.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_3.TabIndex = 56
        '
        '_Option2_3
        '
        Me._Option2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_3.Checked = True
        Me._Option2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_3, CType(3, Short))
        Me._Option2_3.Location = New System.Drawing.Point(32, 8)
        Me._Option2_3.Name = "_Option2_3"
        Me._Option2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_3.Size = New System.Drawing.Size(33, 13)
        Me._Option2_3.TabIndex = 58
        Me._Option2_3.TabStop = True
        Me._Option2_3.Text = "N"
        Me._Option2_3.UseVisualStyleBackColor = False
        '
        '_Option1_3
        '
        Me._Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_3, CType(3, Short))
        Me._Option1_3.Location = New System.Drawing.Point(0, 8)
        Me._Option1_3.Name = "_Option1_3"
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Size = New System.Drawing.Size(25, 13)
        Me._Option1_3.TabIndex = 57
        Me._Option1_3.TabStop = True
        Me._Option1_3.Text = "Y"
        Me._Option1_3.UseVisualStyleBackColor = False
        '
        '_Picture1_2
        '
        Me._Picture1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_2.Controls.Add(Me._Option1_2)
        Me._Picture1_2.Controls.Add(Me._Option2_2)
        Me._Picture1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_2, CType(2, Short))
        Me._Picture1_2.Location = New System.Drawing.Point(64, 176)
        Me._Picture1_2.Name = "_Picture1_2"
        Me._Picture1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_2.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_2.TabIndex = 53
        '
        '_Option1_2
        '
        Me._Option1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
        Me._Option1_2.Location = New System.Drawing.Point(0, 8)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(25, 13)
        Me._Option1_2.TabIndex = 55
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "Y"
        Me._Option1_2.UseVisualStyleBackColor = False
        '
        '_Option2_2
        '
        Me._Option2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_2.Checked = True
        Me._Option2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_2, CType(2, Short))
        Me._Option2_2.Location = New System.Drawing.Point(32, 8)
        Me._Option2_2.Name = "_Option2_2"
        Me._Option2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_2.Size = New System.Drawing.Size(33, 13)
        Me._Option2_2.TabIndex = 54
        Me._Option2_2.TabStop = True
        Me._Option2_2.Text = "N"
        Me._Option2_2.UseVisualStyleBackColor = False
        '
        '_Picture1_1
        '
        Me._Picture1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_1.Controls.Add(Me._Option1_1)
        Me._Picture1_1.Controls.Add(Me._Option2_1)
        Me._Picture1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
        Me._Picture1_1.Location = New System.Drawing.Point(64, 152)
        Me._Picture1_1.Name = "_Picture1_1"
        Me._Picture1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_1.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_1.TabIndex = 50
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(0, 8)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(25, 13)
        Me._Option1_1.TabIndex = 52
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Y"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option2_1
        '
        Me._Option2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_1.Checked = True
        Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_1, CType(1, Short))
        Me._Option2_1.Location = New System.Drawing.Point(32, 8)
        Me._Option2_1.Name = "_Option2_1"
        Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_1.Size = New System.Drawing.Size(33, 13)
        Me._Option2_1.TabIndex = 51
        Me._Option2_1.TabStop = True
        Me._Option2_1.Text = "N"
        Me._Option2_1.UseVisualStyleBackColor = False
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
        Me._label1_5.Location = New System.Drawing.Point(64, 104)
        Me._label1_5.MaxLength = 80
        Me._label1_5.Name = "_label1_5"
        Me._label1_5.ReadOnly = True
        Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_5.Size = New System.Drawing.Size(65, 18)
        Me._label1_5.TabIndex = 1
        Me._label1_5.TabStop = False
        Me._label1_5.Text = "ZAAP CPs"
        '
        '_Picture1_0
        '
        Me._Picture1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Picture1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_0.Controls.Add(Me._Option2_0)
        Me._Picture1_0.Controls.Add(Me._Option1_0)
        Me._Picture1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Picture1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
        Me._Picture1_0.Location = New System.Drawing.Point(64, 128)
        Me._Picture1_0.Name = "_Picture1_0"
        Me._Picture1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_0.Size = New System.Drawing.Size(65, 25)
        Me._Picture1_0.TabIndex = 47
        '
        '_Option2_0
        '
        Me._Option2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option2_0.Checked = True
        Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_0, CType(0, Short))
        Me._Option2_0.Location = New System.Drawing.Point(32, 8)
        Me._Option2_0.Name = "_Option2_0"
        Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_0.Size = New System.Drawing.Size(33, 13)
        Me._Option2_0.TabIndex = 49
        Me._Option2_0.TabStop = True
        Me._Option2_0.Text = "N"
        Me._Option2_0.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(0, 8)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(25, 13)
        Me._Option1_0.TabIndex = 48
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Y"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        '_cpunum_7
        '
        Me._cpunum_7.AcceptsReturn = True
        Me._cpunum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._cpunum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._cpunum_7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._cpunum_7.Enabled = False
        Me._cpunum_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_7.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_7, CType(7, Short))
        Me._cpunum_7.Location = New System.Drawing.Point(136, 304)
        Me._cpunum_7.MaxLength = 80
        Me._cpunum_7.Name = "_cpunum_7"
        Me._cpunum_7.ReadOnly = True
        Me._cpunum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_7.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_7.TabIndex = 46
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
        Me._cpunum_6.Enabled = False
        Me._cpunum_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_6.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_6, CType(6, Short))
        Me._cpunum_6.Location = New System.Drawing.Point(136, 280)
        Me._cpunum_6.MaxLength = 80
        Me._cpunum_6.Name = "_cpunum_6"
        Me._cpunum_6.ReadOnly = True
        Me._cpunum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_6.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_6.TabIndex = 45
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
        Me._cpunum_5.Enabled = False
        Me._cpunum_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_5.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_5, CType(5, Short))
        Me._cpunum_5.Location = New System.Drawing.Point(136, 256)
        Me._cpunum_5.MaxLength = 80
        Me._cpunum_5.Name = "_cpunum_5"
        Me._cpunum_5.ReadOnly = True
        Me._cpunum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_5.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_5.TabIndex = 44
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
        Me._cpunum_4.Enabled = False
        Me._cpunum_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_4.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_4, CType(4, Short))
        Me._cpunum_4.Location = New System.Drawing.Point(136, 232)
        Me._cpunum_4.MaxLength = 80
        Me._cpunum_4.Name = "_cpunum_4"
        Me._cpunum_4.ReadOnly = True
        Me._cpunum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_4.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_4.TabIndex = 43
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
        Me._cpunum_3.Enabled = False
        Me._cpunum_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_3.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_3, CType(3, Short))
        Me._cpunum_3.Location = New System.Drawing.Point(136, 208)
        Me._cpunum_3.MaxLength = 80
        Me._cpunum_3.Name = "_cpunum_3"
        Me._cpunum_3.ReadOnly = True
        Me._cpunum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_3.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_3.TabIndex = 42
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
        Me._cpunum_2.Enabled = False
        Me._cpunum_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_2.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_2, CType(2, Short))
        Me._cpunum_2.Location = New System.Drawing.Point(136, 184)
        Me._cpunum_2.MaxLength = 80
        Me._cpunum_2.Name = "_cpunum_2"
        Me._cpunum_2.ReadOnly = True
        Me._cpunum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_2.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_2.TabIndex = 41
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
        Me._cpunum_1.Enabled = False
        Me._cpunum_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_1.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_1, CType(1, Short))
        Me._cpunum_1.Location = New System.Drawing.Point(136, 160)
        Me._cpunum_1.MaxLength = 80
        Me._cpunum_1.Name = "_cpunum_1"
        Me._cpunum_1.ReadOnly = True
        Me._cpunum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_1.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_1.TabIndex = 40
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
        Me._cpunum_0.Enabled = False
        Me._cpunum_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cpunum_0.ForeColor = System.Drawing.Color.Red
        Me.cpunum.SetIndex(Me._cpunum_0, CType(0, Short))
        Me._cpunum_0.Location = New System.Drawing.Point(136, 136)
        Me._cpunum_0.MaxLength = 80
        Me._cpunum_0.Name = "_cpunum_0"
        Me._cpunum_0.ReadOnly = True
        Me._cpunum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cpunum_0.Size = New System.Drawing.Size(33, 18)
        Me._cpunum_0.TabIndex = 39
        Me._cpunum_0.TabStop = False
        Me._cpunum_0.Text = "1"
        Me._cpunum_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_label1_2
        '
        Me._label1_2.AcceptsReturn = True
        Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_2.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_2, CType(2, Short))
        Me._label1_2.Location = New System.Drawing.Point(184, 104)
        Me._label1_2.MaxLength = 80
        Me._label1_2.Name = "_label1_2"
        Me._label1_2.ReadOnly = True
        Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_2.Size = New System.Drawing.Size(121, 18)
        Me._label1_2.TabIndex = 3
        Me._label1_2.TabStop = False
        Me._label1_2.Text = "Proc Description"
        '
        '_label1_1
        '
        Me._label1_1.AcceptsReturn = True
        Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_1.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_1, CType(1, Short))
        Me._label1_1.Location = New System.Drawing.Point(136, 104)
        Me._label1_1.MaxLength = 80
        Me._label1_1.Name = "_label1_1"
        Me._label1_1.ReadOnly = True
        Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_1.Size = New System.Drawing.Size(57, 18)
        Me._label1_1.TabIndex = 2
        Me._label1_1.TabStop = False
        Me._label1_1.Text = "Proc #"
        '
        '_label1_4
        '
        Me._label1_4.AcceptsReturn = True
        Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_4.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_4, CType(4, Short))
        Me._label1_4.Location = New System.Drawing.Point(216, 56)
        Me._label1_4.MaxLength = 80
        Me._label1_4.Name = "_label1_4"
        Me._label1_4.ReadOnly = True
        Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_4.Size = New System.Drawing.Size(313, 18)
        Me._label1_4.TabIndex = 0
        Me._label1_4.TabStop = False
        Me._label1_4.Text = "Select up to 8 Processors (ZAAP CPs)"
        '
        '_NUMCPUS_7
        '
        Me._NUMCPUS_7.AcceptsReturn = True
        Me._NUMCPUS_7.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_7.Enabled = False
        Me._NUMCPUS_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_7.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_7, CType(7, Short))
        Me._NUMCPUS_7.Location = New System.Drawing.Point(624, 296)
        Me._NUMCPUS_7.MaxLength = 2
        Me._NUMCPUS_7.Name = "_NUMCPUS_7"
        Me._NUMCPUS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_7.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_7.TabIndex = 29
        Me._NUMCPUS_7.Text = "6"
        Me._NUMCPUS_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_7
        '
        Me._CPUSPEED_7.AcceptsReturn = True
        Me._CPUSPEED_7.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_7.Enabled = False
        Me._CPUSPEED_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_7.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_7, CType(7, Short))
        Me._CPUSPEED_7.Location = New System.Drawing.Point(496, 296)
        Me._CPUSPEED_7.MaxLength = 8
        Me._CPUSPEED_7.Name = "_CPUSPEED_7"
        Me._CPUSPEED_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_7.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_7.TabIndex = 28
        Me._CPUSPEED_7.Text = "Text1"
        Me._CPUSPEED_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_7
        '
        Me._CPUDESCR_7.AcceptsReturn = True
        Me._CPUDESCR_7.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_7.Enabled = False
        Me._CPUDESCR_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_7.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_7, CType(7, Short))
        Me._CPUDESCR_7.Location = New System.Drawing.Point(184, 296)
        Me._CPUDESCR_7.MaxLength = 40
        Me._CPUDESCR_7.Name = "_CPUDESCR_7"
        Me._CPUDESCR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_7.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_7.TabIndex = 27
        Me._CPUDESCR_7.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_6
        '
        Me._NUMCPUS_6.AcceptsReturn = True
        Me._NUMCPUS_6.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_6.Enabled = False
        Me._NUMCPUS_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_6.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_6, CType(6, Short))
        Me._NUMCPUS_6.Location = New System.Drawing.Point(624, 272)
        Me._NUMCPUS_6.MaxLength = 2
        Me._NUMCPUS_6.Name = "_NUMCPUS_6"
        Me._NUMCPUS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_6.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_6.TabIndex = 26
        Me._NUMCPUS_6.Text = "6"
        Me._NUMCPUS_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_6
        '
        Me._CPUSPEED_6.AcceptsReturn = True
        Me._CPUSPEED_6.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_6.Enabled = False
        Me._CPUSPEED_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_6.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_6, CType(6, Short))
        Me._CPUSPEED_6.Location = New System.Drawing.Point(496, 272)
        Me._CPUSPEED_6.MaxLength = 8
        Me._CPUSPEED_6.Name = "_CPUSPEED_6"
        Me._CPUSPEED_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_6.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_6.TabIndex = 25
        Me._CPUSPEED_6.Text = "Text1"
        Me._CPUSPEED_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_6
        '
        Me._CPUDESCR_6.AcceptsReturn = True
        Me._CPUDESCR_6.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_6.Enabled = False
        Me._CPUDESCR_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_6.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_6, CType(6, Short))
        Me._CPUDESCR_6.Location = New System.Drawing.Point(184, 272)
        Me._CPUDESCR_6.MaxLength = 40
        Me._CPUDESCR_6.Name = "_CPUDESCR_6"
        Me._CPUDESCR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_6.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_6.TabIndex = 24
        Me._CPUDESCR_6.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_5
        '
        Me._NUMCPUS_5.AcceptsReturn = True
        Me._NUMCPUS_5.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_5.Enabled = False
        Me._NUMCPUS_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_5.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_5, CType(5, Short))
        Me._NUMCPUS_5.Location = New System.Drawing.Point(624, 248)
        Me._NUMCPUS_5.MaxLength = 2
        Me._NUMCPUS_5.Name = "_NUMCPUS_5"
        Me._NUMCPUS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_5.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_5.TabIndex = 23
        Me._NUMCPUS_5.Text = "6"
        Me._NUMCPUS_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_5
        '
        Me._CPUSPEED_5.AcceptsReturn = True
        Me._CPUSPEED_5.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_5.Enabled = False
        Me._CPUSPEED_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_5.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_5, CType(5, Short))
        Me._CPUSPEED_5.Location = New System.Drawing.Point(496, 248)
        Me._CPUSPEED_5.MaxLength = 8
        Me._CPUSPEED_5.Name = "_CPUSPEED_5"
        Me._CPUSPEED_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_5.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_5.TabIndex = 22
        Me._CPUSPEED_5.Text = "Text1"
        Me._CPUSPEED_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_5
        '
        Me._CPUDESCR_5.AcceptsReturn = True
        Me._CPUDESCR_5.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_5.Enabled = False
        Me._CPUDESCR_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_5.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_5, CType(5, Short))
        Me._CPUDESCR_5.Location = New System.Drawing.Point(184, 248)
        Me._CPUDESCR_5.MaxLength = 40
        Me._CPUDESCR_5.Name = "_CPUDESCR_5"
        Me._CPUDESCR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_5.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_5.TabIndex = 21
        Me._CPUDESCR_5.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_4
        '
        Me._NUMCPUS_4.AcceptsReturn = True
        Me._NUMCPUS_4.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_4.Enabled = False
        Me._NUMCPUS_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_4.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_4, CType(4, Short))
        Me._NUMCPUS_4.Location = New System.Drawing.Point(624, 224)
        Me._NUMCPUS_4.MaxLength = 2
        Me._NUMCPUS_4.Name = "_NUMCPUS_4"
        Me._NUMCPUS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_4.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_4.TabIndex = 20
        Me._NUMCPUS_4.Text = "6"
        Me._NUMCPUS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_4
        '
        Me._CPUSPEED_4.AcceptsReturn = True
        Me._CPUSPEED_4.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_4.Enabled = False
        Me._CPUSPEED_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_4.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_4, CType(4, Short))
        Me._CPUSPEED_4.Location = New System.Drawing.Point(496, 224)
        Me._CPUSPEED_4.MaxLength = 8
        Me._CPUSPEED_4.Name = "_CPUSPEED_4"
        Me._CPUSPEED_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_4.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_4.TabIndex = 19
        Me._CPUSPEED_4.Text = "Text1"
        Me._CPUSPEED_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_4
        '
        Me._CPUDESCR_4.AcceptsReturn = True
        Me._CPUDESCR_4.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_4.Enabled = False
        Me._CPUDESCR_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_4.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_4, CType(4, Short))
        Me._CPUDESCR_4.Location = New System.Drawing.Point(184, 224)
        Me._CPUDESCR_4.MaxLength = 40
        Me._CPUDESCR_4.Name = "_CPUDESCR_4"
        Me._CPUDESCR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_4.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_4.TabIndex = 18
        Me._CPUDESCR_4.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_3
        '
        Me._NUMCPUS_3.AcceptsReturn = True
        Me._NUMCPUS_3.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_3.Enabled = False
        Me._NUMCPUS_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_3.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_3, CType(3, Short))
        Me._NUMCPUS_3.Location = New System.Drawing.Point(624, 200)
        Me._NUMCPUS_3.MaxLength = 2
        Me._NUMCPUS_3.Name = "_NUMCPUS_3"
        Me._NUMCPUS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_3.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_3.TabIndex = 17
        Me._NUMCPUS_3.Text = "6"
        Me._NUMCPUS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_3
        '
        Me._CPUSPEED_3.AcceptsReturn = True
        Me._CPUSPEED_3.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_3.Enabled = False
        Me._CPUSPEED_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_3.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_3, CType(3, Short))
        Me._CPUSPEED_3.Location = New System.Drawing.Point(496, 200)
        Me._CPUSPEED_3.MaxLength = 8
        Me._CPUSPEED_3.Name = "_CPUSPEED_3"
        Me._CPUSPEED_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_3.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_3.TabIndex = 16
        Me._CPUSPEED_3.Text = "Text1"
        Me._CPUSPEED_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_3
        '
        Me._CPUDESCR_3.AcceptsReturn = True
        Me._CPUDESCR_3.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_3.Enabled = False
        Me._CPUDESCR_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_3.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_3, CType(3, Short))
        Me._CPUDESCR_3.Location = New System.Drawing.Point(184, 200)
        Me._CPUDESCR_3.MaxLength = 40
        Me._CPUDESCR_3.Name = "_CPUDESCR_3"
        Me._CPUDESCR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_3.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_3.TabIndex = 15
        Me._CPUDESCR_3.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_2
        '
        Me._NUMCPUS_2.AcceptsReturn = True
        Me._NUMCPUS_2.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_2.Enabled = False
        Me._NUMCPUS_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_2.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_2, CType(2, Short))
        Me._NUMCPUS_2.Location = New System.Drawing.Point(624, 176)
        Me._NUMCPUS_2.MaxLength = 2
        Me._NUMCPUS_2.Name = "_NUMCPUS_2"
        Me._NUMCPUS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_2.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_2.TabIndex = 14
        Me._NUMCPUS_2.Text = "6"
        Me._NUMCPUS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_2
        '
        Me._CPUSPEED_2.AcceptsReturn = True
        Me._CPUSPEED_2.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_2.Enabled = False
        Me._CPUSPEED_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_2.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_2, CType(2, Short))
        Me._CPUSPEED_2.Location = New System.Drawing.Point(496, 176)
        Me._CPUSPEED_2.MaxLength = 8
        Me._CPUSPEED_2.Name = "_CPUSPEED_2"
        Me._CPUSPEED_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_2.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_2.TabIndex = 13
        Me._CPUSPEED_2.Text = "Text1"
        Me._CPUSPEED_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_2
        '
        Me._CPUDESCR_2.AcceptsReturn = True
        Me._CPUDESCR_2.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_2.Enabled = False
        Me._CPUDESCR_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_2.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_2, CType(2, Short))
        Me._CPUDESCR_2.Location = New System.Drawing.Point(184, 176)
        Me._CPUDESCR_2.MaxLength = 40
        Me._CPUDESCR_2.Name = "_CPUDESCR_2"
        Me._CPUDESCR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_2.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_2.TabIndex = 12
        Me._CPUDESCR_2.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_1
        '
        Me._NUMCPUS_1.AcceptsReturn = True
        Me._NUMCPUS_1.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_1.Enabled = False
        Me._NUMCPUS_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_1.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_1, CType(1, Short))
        Me._NUMCPUS_1.Location = New System.Drawing.Point(624, 152)
        Me._NUMCPUS_1.MaxLength = 2
        Me._NUMCPUS_1.Name = "_NUMCPUS_1"
        Me._NUMCPUS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_1.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_1.TabIndex = 11
        Me._NUMCPUS_1.Text = "6"
        Me._NUMCPUS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_1
        '
        Me._CPUSPEED_1.AcceptsReturn = True
        Me._CPUSPEED_1.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_1.Enabled = False
        Me._CPUSPEED_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_1.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_1, CType(1, Short))
        Me._CPUSPEED_1.Location = New System.Drawing.Point(496, 152)
        Me._CPUSPEED_1.MaxLength = 8
        Me._CPUSPEED_1.Name = "_CPUSPEED_1"
        Me._CPUSPEED_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_1.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_1.TabIndex = 10
        Me._CPUSPEED_1.Text = "Text1"
        Me._CPUSPEED_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_1
        '
        Me._CPUDESCR_1.AcceptsReturn = True
        Me._CPUDESCR_1.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_1.Enabled = False
        Me._CPUDESCR_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_1.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_1, CType(1, Short))
        Me._CPUDESCR_1.Location = New System.Drawing.Point(184, 152)
        Me._CPUDESCR_1.MaxLength = 40
        Me._CPUDESCR_1.Name = "_CPUDESCR_1"
        Me._CPUDESCR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_1.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_1.TabIndex = 9
        Me._CPUDESCR_1.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '_NUMCPUS_0
        '
        Me._NUMCPUS_0.AcceptsReturn = True
        Me._NUMCPUS_0.BackColor = System.Drawing.SystemColors.Window
        Me._NUMCPUS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NUMCPUS_0.Enabled = False
        Me._NUMCPUS_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NUMCPUS_0.ForeColor = System.Drawing.Color.Blue
        Me.NUMCPUS.SetIndex(Me._NUMCPUS_0, CType(0, Short))
        Me._NUMCPUS_0.Location = New System.Drawing.Point(624, 128)
        Me._NUMCPUS_0.MaxLength = 2
        Me._NUMCPUS_0.Name = "_NUMCPUS_0"
        Me._NUMCPUS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NUMCPUS_0.Size = New System.Drawing.Size(65, 25)
        Me._NUMCPUS_0.TabIndex = 8
        Me._NUMCPUS_0.Text = "6"
        Me._NUMCPUS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUSPEED_0
        '
        Me._CPUSPEED_0.AcceptsReturn = True
        Me._CPUSPEED_0.BackColor = System.Drawing.SystemColors.Window
        Me._CPUSPEED_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUSPEED_0.Enabled = False
        Me._CPUSPEED_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUSPEED_0.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.SetIndex(Me._CPUSPEED_0, CType(0, Short))
        Me._CPUSPEED_0.Location = New System.Drawing.Point(496, 128)
        Me._CPUSPEED_0.MaxLength = 8
        Me._CPUSPEED_0.Name = "_CPUSPEED_0"
        Me._CPUSPEED_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUSPEED_0.Size = New System.Drawing.Size(65, 25)
        Me._CPUSPEED_0.TabIndex = 7
        Me._CPUSPEED_0.Text = "Text1"
        Me._CPUSPEED_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CPUDESCR_0
        '
        Me._CPUDESCR_0.AcceptsReturn = True
        Me._CPUDESCR_0.BackColor = System.Drawing.SystemColors.Window
        Me._CPUDESCR_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CPUDESCR_0.Enabled = False
        Me._CPUDESCR_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CPUDESCR_0.ForeColor = System.Drawing.Color.Blue
        Me.CPUDESCR.SetIndex(Me._CPUDESCR_0, CType(0, Short))
        Me._CPUDESCR_0.Location = New System.Drawing.Point(184, 128)
        Me._CPUDESCR_0.MaxLength = 40
        Me._CPUDESCR_0.Name = "_CPUDESCR_0"
        Me._CPUDESCR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CPUDESCR_0.Size = New System.Drawing.Size(281, 25)
        Me._CPUDESCR_0.TabIndex = 6
        Me._CPUDESCR_0.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.Control
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(296, 368)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(73, 33)
        Me.OK.TabIndex = 30
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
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
        Me._label1_3.Location = New System.Drawing.Point(496, 104)
        Me._label1_3.MaxLength = 80
        Me._label1_3.Name = "_label1_3"
        Me._label1_3.ReadOnly = True
        Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_3.Size = New System.Drawing.Size(121, 18)
        Me._label1_3.TabIndex = 4
        Me._label1_3.TabStop = False
        Me._label1_3.Text = "CPU Speed (mips)"
        '
        '_label1_0
        '
        Me._label1_0.AcceptsReturn = True
        Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_0.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_0, CType(0, Short))
        Me._label1_0.Location = New System.Drawing.Point(624, 104)
        Me._label1_0.MaxLength = 80
        Me._label1_0.Name = "_label1_0"
        Me._label1_0.ReadOnly = True
        Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_0.Size = New System.Drawing.Size(105, 18)
        Me._label1_0.TabIndex = 5
        Me._label1_0.TabStop = False
        Me._label1_0.Text = "# Of CPUs (1-64)"
        '
        'zcputablwiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(725, 417)
        Me.Controls.Add(Me._Picture1_7)
        Me.Controls.Add(Me._Picture1_6)
        Me.Controls.Add(Me._Picture1_5)
        Me.Controls.Add(Me._Picture1_4)
        Me.Controls.Add(Me._Picture1_3)
        Me.Controls.Add(Me._Picture1_2)
        Me.Controls.Add(Me._Picture1_1)
        Me.Controls.Add(Me._label1_5)
        Me.Controls.Add(Me._Picture1_0)
        Me.Controls.Add(Me._cpunum_7)
        Me.Controls.Add(Me._cpunum_6)
        Me.Controls.Add(Me._cpunum_5)
        Me.Controls.Add(Me._cpunum_4)
        Me.Controls.Add(Me._cpunum_3)
        Me.Controls.Add(Me._cpunum_2)
        Me.Controls.Add(Me._cpunum_1)
        Me.Controls.Add(Me._cpunum_0)
        Me.Controls.Add(Me._label1_2)
        Me.Controls.Add(Me._label1_1)
        Me.Controls.Add(Me._label1_4)
        Me.Controls.Add(Me._sel_7)
        Me.Controls.Add(Me._NUMCPUS_7)
        Me.Controls.Add(Me._CPUSPEED_7)
        Me.Controls.Add(Me._CPUDESCR_7)
        Me.Controls.Add(Me._sel_6)
        Me.Controls.Add(Me._NUMCPUS_6)
        Me.Controls.Add(Me._CPUSPEED_6)
        Me.Controls.Add(Me._CPUDESCR_6)
        Me.Controls.Add(Me._sel_5)
        Me.Controls.Add(Me._NUMCPUS_5)
        Me.Controls.Add(Me._CPUSPEED_5)
        Me.Controls.Add(Me._CPUDESCR_5)
        Me.Controls.Add(Me._sel_4)
        Me.Controls.Add(Me._NUMCPUS_4)
        Me.Controls.Add(Me._CPUSPEED_4)
        Me.Controls.Add(Me._CPUDESCR_4)
        Me.Controls.Add(Me._sel_3)
        Me.Controls.Add(Me._NUMCPUS_3)
        Me.Controls.Add(Me._CPUSPEED_3)
        Me.Controls.Add(Me._CPUDESCR_3)
        Me.Controls.Add(Me._sel_2)
        Me.Controls.Add(Me._NUMCPUS_2)
        Me.Controls.Add(Me._CPUSPEED_2)
        Me.Controls.Add(Me._CPUDESCR_2)
        Me.Controls.Add(Me._sel_1)
        Me.Controls.Add(Me._NUMCPUS_1)
        Me.Controls.Add(Me._CPUSPEED_1)
        Me.Controls.Add(Me._CPUDESCR_1)
        Me.Controls.Add(Me._sel_0)
        Me.Controls.Add(Me._NUMCPUS_0)
        Me.Controls.Add(Me._CPUSPEED_0)
        Me.Controls.Add(Me._CPUDESCR_0)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me._label1_3)
        Me.Controls.Add(Me._label1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(83, 72)
        Me.Name = "zcputablwiz"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Spec Purpose CPU Selection Form"
        Me._Picture1_7.ResumeLayout(False)
        Me._Picture1_6.ResumeLayout(False)
        Me._Picture1_5.ResumeLayout(False)
        Me._Picture1_4.ResumeLayout(False)
        Me._Picture1_3.ResumeLayout(False)
        Me._Picture1_2.ResumeLayout(False)
        Me._Picture1_1.ResumeLayout(False)
        Me._Picture1_0.ResumeLayout(False)
        CType(Me.CPUDESCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPUSPEED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUMCPUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpunum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
