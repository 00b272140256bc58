<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ziipopt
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
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Picture3 As System.Windows.Forms.Panel
	Public WithEvents zreport As System.Windows.Forms.Button
	Public WithEvents ziiptext As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents CPUSPEED As System.Windows.Forms.TextBox
	Public WithEvents cpudescr As System.Windows.Forms.TextBox
	Public WithEvents sel As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents help As System.Windows.Forms.Button
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents numcpus As System.Windows.Forms.ComboBox
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.zreport = New System.Windows.Forms.Button
		Me.ziiptext = New System.Windows.Forms.TextBox
		Me.sel = New System.Windows.Forms.Button
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me.Picture3 = New System.Windows.Forms.Panel
		Me.Option6 = New System.Windows.Forms.RadioButton
		Me.Option5 = New System.Windows.Forms.RadioButton
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me.CPUSPEED = New System.Windows.Forms.TextBox
		Me.cpudescr = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me.Picture1 = New System.Windows.Forms.Panel
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me.help = New System.Windows.Forms.Button
		Me.OK = New System.Windows.Forms.Button
		Me.numcpus = New System.Windows.Forms.ComboBox
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Picture3.SuspendLayout()
		Me.Picture1.SuspendLayout()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.zreport.BackColor = System.Drawing.SystemColors.Control
		Me.zreport.Cursor = System.Windows.Forms.Cursors.Default
		Me.zreport.Enabled = False
		Me.zreport.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.zreport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.zreport.Location = New System.Drawing.Point(24, 296)
		Me.zreport.Name = "zreport"
		Me.zreport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.zreport.Size = New System.Drawing.Size(281, 33)
		Me.zreport.TabIndex = 11
		Me.zreport.Text = "Select ZIIP Report File                 "
		Me.ToolTip1.SetToolTip(Me.zreport, "Click or press Enter to Select the ZAAP Report File")
		Me.zreport.UseVisualStyleBackColor = False
		Me.ziiptext.AcceptsReturn = True
		Me.ziiptext.BackColor = System.Drawing.SystemColors.Window
		Me.ziiptext.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ziiptext.Enabled = False
		Me.ziiptext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ziiptext.ForeColor = System.Drawing.Color.Blue
		Me.ziiptext.Location = New System.Drawing.Point(384, 328)
		Me.ziiptext.MaxLength = 160
		Me.ziiptext.Name = "ziiptext"
		Me.ziiptext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ziiptext.Size = New System.Drawing.Size(377, 25)
		Me.ziiptext.TabIndex = 13
		Me.ToolTip1.SetToolTip(Me.ziiptext, "CPU extract file name")
		Me.sel.BackColor = System.Drawing.SystemColors.Control
		Me.sel.Cursor = System.Windows.Forms.Cursors.Default
		Me.sel.Enabled = False
		Me.sel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sel.Location = New System.Drawing.Point(536, 128)
		Me.sel.Name = "sel"
		Me.sel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sel.Size = New System.Drawing.Size(17, 25)
		Me.sel.TabIndex = 6
		Me.sel.Text = "S"
		Me.ToolTip1.SetToolTip(Me.sel, "Click or press Enter to Select Processor from selection table")
		Me.sel.UseVisualStyleBackColor = False
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.Enabled = False
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_6, CType(6, Short))
		Me._label1_6.Location = New System.Drawing.Point(248, 432)
		Me._label1_6.MaxLength = 80
		Me._label1_6.Name = "_label1_6"
		Me._label1_6.ReadOnly = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.Size = New System.Drawing.Size(121, 18)
		Me._label1_6.TabIndex = 14
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "IIPHonorPriority="
		Me.Picture3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture3.Controls.Add(Me.Option6)
		Me.Picture3.Controls.Add(Me.Option5)
		Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture3.Enabled = False
		Me.Picture3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture3.Location = New System.Drawing.Point(384, 424)
		Me.Picture3.Name = "Picture3"
		Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture3.Size = New System.Drawing.Size(97, 33)
		Me.Picture3.TabIndex = 29
		Me.Option6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option6.Enabled = False
		Me.Option6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.Location = New System.Drawing.Point(48, 8)
		Me.Option6.Name = "Option6"
		Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option6.Size = New System.Drawing.Size(33, 13)
		Me.Option6.TabIndex = 16
		Me.Option6.TabStop = True
		Me.Option6.Text = "N"
		Me.Option6.UseVisualStyleBackColor = False
		Me.Option5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option5.Checked = True
		Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option5.Enabled = False
		Me.Option5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.Location = New System.Drawing.Point(16, 8)
		Me.Option5.Name = "Option5"
		Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option5.Size = New System.Drawing.Size(25, 13)
		Me.Option5.TabIndex = 15
		Me.Option5.TabStop = True
		Me.Option5.Text = "Y"
		Me.Option5.UseVisualStyleBackColor = False
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.Enabled = False
		Me._label1_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_5, CType(5, Short))
		Me._label1_5.Location = New System.Drawing.Point(208, 336)
		Me._label1_5.MaxLength = 80
		Me._label1_5.Name = "_label1_5"
		Me._label1_5.ReadOnly = True
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.Size = New System.Drawing.Size(193, 21)
		Me._label1_5.TabIndex = 12
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "ZIIP Report File Name..............."
		Me.CPUSPEED.AcceptsReturn = True
		Me.CPUSPEED.BackColor = System.Drawing.SystemColors.Window
		Me.CPUSPEED.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CPUSPEED.Enabled = False
		Me.CPUSPEED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPUSPEED.ForeColor = System.Drawing.Color.Blue
		Me.CPUSPEED.Location = New System.Drawing.Point(224, 168)
		Me.CPUSPEED.MaxLength = 8
		Me.CPUSPEED.Multiline = True
		Me.CPUSPEED.Name = "CPUSPEED"
		Me.CPUSPEED.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPUSPEED.Size = New System.Drawing.Size(65, 24)
		Me.CPUSPEED.TabIndex = 8
		Me.CPUSPEED.Text = "Text1"
		Me.CPUSPEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cpudescr.AcceptsReturn = True
		Me.cpudescr.BackColor = System.Drawing.SystemColors.Window
		Me.cpudescr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cpudescr.Enabled = False
		Me.cpudescr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cpudescr.ForeColor = System.Drawing.Color.Blue
		Me.cpudescr.Location = New System.Drawing.Point(224, 128)
		Me.cpudescr.MaxLength = 40
		Me.cpudescr.Name = "cpudescr"
		Me.cpudescr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cpudescr.Size = New System.Drawing.Size(313, 25)
		Me.cpudescr.TabIndex = 5
		Me.cpudescr.Text = "Text1"
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Enabled = False
		Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(48, 128)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(153, 18)
		Me._label1_2.TabIndex = 4
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "ZIIP CPU Description:"
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Enabled = False
		Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(48, 168)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(153, 18)
		Me._label1_3.TabIndex = 7
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "CPU Speed (mips):"
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.Enabled = False
		Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_4, CType(4, Short))
		Me._label1_4.Location = New System.Drawing.Point(384, 168)
		Me._label1_4.MaxLength = 80
		Me._label1_4.Name = "_label1_4"
		Me._label1_4.ReadOnly = True
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.Size = New System.Drawing.Size(105, 18)
		Me._label1_4.TabIndex = 9
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "# Of CPUs (1-64):"
		Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Controls.Add(Me.Option2)
		Me.Picture1.Controls.Add(Me.Option1)
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Location = New System.Drawing.Point(224, 56)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(97, 33)
		Me.Picture1.TabIndex = 19
		Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option2.Checked = True
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(48, 8)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(33, 13)
		Me.Option2.TabIndex = 3
		Me.Option2.TabStop = True
		Me.Option2.Text = "N"
		Me.Option2.UseVisualStyleBackColor = False
		Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Location = New System.Drawing.Point(16, 8)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(25, 13)
		Me.Option1.TabIndex = 2
		Me.Option1.TabStop = True
		Me.Option1.Text = "Y"
		Me.Option1.UseVisualStyleBackColor = False
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(48, 56)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(161, 18)
		Me._label1_1.TabIndex = 1
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "ZIIP CPs are available"
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(128, 8)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(401, 21)
		Me._label1_0.TabIndex = 0
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "Select ZIIP Options for this Processor"
		Me.help.BackColor = System.Drawing.SystemColors.Control
		Me.help.Cursor = System.Windows.Forms.Cursors.Default
		Me.help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help.ForeColor = System.Drawing.SystemColors.ControlText
		Me.help.Location = New System.Drawing.Point(408, 504)
		Me.help.Name = "help"
		Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.help.Size = New System.Drawing.Size(73, 33)
		Me.help.TabIndex = 18
		Me.help.Text = "Help"
		Me.help.UseVisualStyleBackColor = False
		Me.OK.BackColor = System.Drawing.SystemColors.Control
		Me.OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.OK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OK.Location = New System.Drawing.Point(272, 504)
		Me.OK.Name = "OK"
		Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OK.Size = New System.Drawing.Size(65, 33)
		Me.OK.TabIndex = 17
		Me.OK.Text = "OK"
		Me.OK.UseVisualStyleBackColor = False
		Me.numcpus.BackColor = System.Drawing.Color.White
		Me.numcpus.Cursor = System.Windows.Forms.Cursors.Default
		Me.numcpus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.numcpus.ForeColor = System.Drawing.Color.Blue
		Me.numcpus.Location = New System.Drawing.Point(520, 168)
		Me.numcpus.Name = "numcpus"
		Me.numcpus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numcpus.Size = New System.Drawing.Size(33, 24)
		Me.numcpus.TabIndex = 10
		Me.numcpus.Text = "Combo1"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(813, 588)
		Me.Controls.Add(Me._label1_6)
		Me.Controls.Add(Me.Picture3)
		Me.Controls.Add(Me.zreport)
		Me.Controls.Add(Me.ziiptext)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me.CPUSPEED)
		Me.Controls.Add(Me.cpudescr)
		Me.Controls.Add(Me.sel)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_4)
		Me.Controls.Add(Me.Picture1)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me.help)
		Me.Controls.Add(Me.OK)
		Me.Controls.Add(Me.numcpus)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(9, 22)
		Me.Name = "ziipopt"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "ZIIP Option Selection Screen"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Picture3.ResumeLayout(False)
		Me.Picture1.ResumeLayout(False)
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
