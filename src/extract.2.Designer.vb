Partial Friend Class extract
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.rep5out = New System.Windows.Forms.Button
        Me.rep4out = New System.Windows.Forms.Button
        Me.out5name = New System.Windows.Forms.TextBox
        Me.out4name = New System.Windows.Forms.TextBox
        Me.dat2yy = New System.Windows.Forms.TextBox
        Me.dat1yy = New System.Windows.Forms.TextBox
        Me.dat1mm = New System.Windows.Forms.TextBox
        Me.dat1dd = New System.Windows.Forms.TextBox
        Me.dat2mm = New System.Windows.Forms.TextBox
        Me.dat2dd = New System.Windows.Forms.TextBox
        Me.out3name = New System.Windows.Forms.TextBox
        Me.rep3out = New System.Windows.Forms.Button
        Me.tim2mm = New System.Windows.Forms.TextBox
        Me.tim2hh = New System.Windows.Forms.TextBox
        Me.tim1mm = New System.Windows.Forms.TextBox
        Me.tim1hh = New System.Windows.Forms.TextBox
        Me.sysidtext = New System.Windows.Forms.TextBox
        Me.rep2out = New System.Windows.Forms.Button
        Me.out2name = New System.Windows.Forms.TextBox
        Me.rep1out = New System.Windows.Forms.Button
        Me.icsin = New System.Windows.Forms.Button
        Me.ipsin = New System.Windows.Forms.Button
        Me.rmfin = New System.Windows.Forms.Button
        Me.out1name = New System.Windows.Forms.TextBox
        Me.icsfname = New System.Windows.Forms.TextBox
        Me.ipsfname = New System.Windows.Forms.TextBox
        Me.rmfinf = New System.Windows.Forms.TextBox
        Me.out5lab = New System.Windows.Forms.TextBox
        Me.out4lab = New System.Windows.Forms.TextBox
        Me._datlab_5 = New System.Windows.Forms.TextBox
        Me._datlab_3 = New System.Windows.Forms.TextBox
        Me.Picture5 = New System.Windows.Forms.Panel
        Me._Option6_1 = New System.Windows.Forms.RadioButton
        Me._Option6_0 = New System.Windows.Forms.RadioButton
        Me._Option4_1 = New System.Windows.Forms.RadioButton
        Me._label1_6 = New System.Windows.Forms.TextBox
        Me._datlab_0 = New System.Windows.Forms.TextBox
        Me._datlab_1 = New System.Windows.Forms.TextBox
        Me._datlab_2 = New System.Windows.Forms.TextBox
        Me._datlab_4 = New System.Windows.Forms.TextBox
        Me.numziiplab = New System.Windows.Forms.TextBox
        Me.numziiptext = New System.Windows.Forms.ComboBox
        Me.out3lab = New System.Windows.Forms.TextBox
        Me.numzaaptext = New System.Windows.Forms.ComboBox
        Me.numcptext = New System.Windows.Forms.ComboBox
        Me.numzaaplab = New System.Windows.Forms.TextBox
        Me._timlab_3 = New System.Windows.Forms.TextBox
        Me._timlab_2 = New System.Windows.Forms.TextBox
        Me.numcplab = New System.Windows.Forms.TextBox
        Me.out2lab = New System.Windows.Forms.TextBox
        Me.out1lab = New System.Windows.Forms.TextBox
        Me.icslabel = New System.Windows.Forms.TextBox
        Me.ipslabel = New System.Windows.Forms.TextBox
        Me._label1_2 = New System.Windows.Forms.TextBox
        Me._timlab_1 = New System.Windows.Forms.TextBox
        Me._timlab_0 = New System.Windows.Forms.TextBox
        Me._label1_5 = New System.Windows.Forms.TextBox
        Me.sysidlab = New System.Windows.Forms.TextBox
        Me._label1_1 = New System.Windows.Forms.TextBox
        Me._label1_4 = New System.Windows.Forms.TextBox
        Me._label1_0 = New System.Windows.Forms.TextBox
        Me._label1_3 = New System.Windows.Forms.TextBox
        Me.Help = New System.Windows.Forms.Button
        Me.Picture4 = New System.Windows.Forms.Panel
        Me._Option4_0 = New System.Windows.Forms.RadioButton
        Me._Option5_0 = New System.Windows.Forms.RadioButton
        Me._Option5_1 = New System.Windows.Forms.RadioButton
        Me.Picture3 = New System.Windows.Forms.Panel
        Me._optformat_1 = New System.Windows.Forms.RadioButton
        Me._optformat_0 = New System.Windows.Forms.RadioButton
        Me.Picture2 = New System.Windows.Forms.Panel
        Me._Option3_1 = New System.Windows.Forms.RadioButton
        Me._Option3_0 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.run = New System.Windows.Forms.Button
        Me._Option1_2 = New System.Windows.Forms.RadioButton
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me.cancel = New System.Windows.Forms.Button
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option3 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option4 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option5 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Option6 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.datlab = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.optformat = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.timlab = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.Picture5.SuspendLayout()
        Me.Picture4.SuspendLayout()
        Me.Picture3.SuspendLayout()
        Me.Picture2.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datlab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optformat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timlab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rep5out
        '
        Me.rep5out.BackColor = System.Drawing.SystemColors.Control
        Me.rep5out.Cursor = System.Windows.Forms.Cursors.Default
        Me.rep5out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rep5out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rep5out.Location = New System.Drawing.Point(632, 440)
        Me.rep5out.Name = "rep5out"
        Me.rep5out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep5out.Size = New System.Drawing.Size(25, 25)
        Me.rep5out.TabIndex = 64
        Me.rep5out.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rep5out, "Click or press Enter to Display File List for second Output Report")
        Me.rep5out.UseVisualStyleBackColor = False
        '
        'rep4out
        '
        Me.rep4out.BackColor = System.Drawing.SystemColors.Control
        Me.rep4out.Cursor = System.Windows.Forms.Cursors.Default
        Me.rep4out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rep4out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rep4out.Location = New System.Drawing.Point(632, 408)
        Me.rep4out.Name = "rep4out"
        Me.rep4out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep4out.Size = New System.Drawing.Size(25, 25)
        Me.rep4out.TabIndex = 61
        Me.rep4out.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rep4out, "Click or press Enter to Display File List for second Output Report")
        Me.rep4out.UseVisualStyleBackColor = False
        '
        'out5name
        '
        Me.out5name.AcceptsReturn = True
        Me.out5name.BackColor = System.Drawing.SystemColors.Window
        Me.out5name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.out5name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out5name.ForeColor = System.Drawing.Color.Blue
        Me.out5name.Location = New System.Drawing.Point(272, 440)
        Me.out5name.MaxLength = 0
        Me.out5name.Name = "out5name"
        Me.out5name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out5name.Size = New System.Drawing.Size(361, 26)
        Me.out5name.TabIndex = 63
        Me.out5name.Text = "ZIIP.RPT"
        Me.ToolTip1.SetToolTip(Me.out5name, "secondary output file")
        '
        'out4name
        '
        Me.out4name.AcceptsReturn = True
        Me.out4name.BackColor = System.Drawing.SystemColors.Window
        Me.out4name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.out4name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out4name.ForeColor = System.Drawing.Color.Blue
        Me.out4name.Location = New System.Drawing.Point(272, 408)
        Me.out4name.MaxLength = 0
        Me.out4name.Name = "out4name"
        Me.out4name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out4name.Size = New System.Drawing.Size(361, 26)
        Me.out4name.TabIndex = 60
        Me.out4name.Text = "ZIIP.RPT"
        Me.ToolTip1.SetToolTip(Me.out4name, "secondary output file")
        '
        'dat2yy
        '
        Me.dat2yy.AcceptsReturn = True
        Me.dat2yy.BackColor = System.Drawing.SystemColors.Window
        Me.dat2yy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat2yy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat2yy.ForeColor = System.Drawing.Color.Blue
        Me.dat2yy.Location = New System.Drawing.Point(744, 168)
        Me.dat2yy.MaxLength = 2
        Me.dat2yy.Name = "dat2yy"
        Me.dat2yy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat2yy.Size = New System.Drawing.Size(25, 22)
        Me.dat2yy.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.dat2yy, "stop year")
        Me.dat2yy.Visible = False
        '
        'dat1yy
        '
        Me.dat1yy.AcceptsReturn = True
        Me.dat1yy.BackColor = System.Drawing.SystemColors.Window
        Me.dat1yy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat1yy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat1yy.ForeColor = System.Drawing.Color.Blue
        Me.dat1yy.Location = New System.Drawing.Point(608, 168)
        Me.dat1yy.MaxLength = 2
        Me.dat1yy.Name = "dat1yy"
        Me.dat1yy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat1yy.Size = New System.Drawing.Size(25, 22)
        Me.dat1yy.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.dat1yy, "start year")
        Me.dat1yy.Visible = False
        '
        'dat1mm
        '
        Me.dat1mm.AcceptsReturn = True
        Me.dat1mm.BackColor = System.Drawing.SystemColors.Window
        Me.dat1mm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat1mm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat1mm.ForeColor = System.Drawing.Color.Blue
        Me.dat1mm.Location = New System.Drawing.Point(528, 168)
        Me.dat1mm.MaxLength = 2
        Me.dat1mm.Name = "dat1mm"
        Me.dat1mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat1mm.Size = New System.Drawing.Size(25, 22)
        Me.dat1mm.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.dat1mm, "start month")
        Me.dat1mm.Visible = False
        '
        'dat1dd
        '
        Me.dat1dd.AcceptsReturn = True
        Me.dat1dd.BackColor = System.Drawing.SystemColors.Window
        Me.dat1dd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat1dd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat1dd.ForeColor = System.Drawing.Color.Blue
        Me.dat1dd.Location = New System.Drawing.Point(568, 168)
        Me.dat1dd.MaxLength = 2
        Me.dat1dd.Name = "dat1dd"
        Me.dat1dd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat1dd.Size = New System.Drawing.Size(25, 22)
        Me.dat1dd.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.dat1dd, "start day")
        Me.dat1dd.Visible = False
        '
        'dat2mm
        '
        Me.dat2mm.AcceptsReturn = True
        Me.dat2mm.BackColor = System.Drawing.SystemColors.Window
        Me.dat2mm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat2mm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat2mm.ForeColor = System.Drawing.Color.Blue
        Me.dat2mm.Location = New System.Drawing.Point(664, 168)
        Me.dat2mm.MaxLength = 2
        Me.dat2mm.Name = "dat2mm"
        Me.dat2mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat2mm.Size = New System.Drawing.Size(25, 22)
        Me.dat2mm.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.dat2mm, "stop month")
        Me.dat2mm.Visible = False
        '
        'dat2dd
        '
        Me.dat2dd.AcceptsReturn = True
        Me.dat2dd.BackColor = System.Drawing.SystemColors.Window
        Me.dat2dd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dat2dd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dat2dd.ForeColor = System.Drawing.Color.Blue
        Me.dat2dd.Location = New System.Drawing.Point(704, 168)
        Me.dat2dd.MaxLength = 2
        Me.dat2dd.Name = "dat2dd"
        Me.dat2dd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dat2dd.Size = New System.Drawing.Size(25, 22)
        Me.dat2dd.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.dat2dd, "stop day")
        Me.dat2dd.Visible = False
        '
        'out3name
        '
        Me.out3name.AcceptsReturn = True
        Me.out3name.BackColor = System.Drawing.SystemColors.Window
        Me.out3name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.out3name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out3name.ForeColor = System.Drawing.Color.Blue
        Me.out3name.Location = New System.Drawing.Point(272, 376)
        Me.out3name.MaxLength = 0
        Me.out3name.Name = "out3name"
        Me.out3name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out3name.Size = New System.Drawing.Size(361, 26)
        Me.out3name.TabIndex = 57
        Me.out3name.Text = "ZIIP.RPT"
        Me.ToolTip1.SetToolTip(Me.out3name, "secondary output file")
        '
        'rep3out
        '
        Me.rep3out.BackColor = System.Drawing.SystemColors.Control
        Me.rep3out.Cursor = System.Windows.Forms.Cursors.Default
        Me.rep3out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rep3out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rep3out.Location = New System.Drawing.Point(632, 376)
        Me.rep3out.Name = "rep3out"
        Me.rep3out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep3out.Size = New System.Drawing.Size(25, 25)
        Me.rep3out.TabIndex = 58
        Me.rep3out.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rep3out, "Click or press Enter to Display File List for second Output Report")
        Me.rep3out.UseVisualStyleBackColor = False
        '
        'tim2mm
        '
        Me.tim2mm.AcceptsReturn = True
        Me.tim2mm.BackColor = System.Drawing.SystemColors.Window
        Me.tim2mm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tim2mm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tim2mm.ForeColor = System.Drawing.Color.Blue
        Me.tim2mm.Location = New System.Drawing.Point(448, 168)
        Me.tim2mm.MaxLength = 2
        Me.tim2mm.Name = "tim2mm"
        Me.tim2mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tim2mm.Size = New System.Drawing.Size(25, 22)
        Me.tim2mm.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.tim2mm, "stop minute")
        Me.tim2mm.Visible = False
        '
        'tim2hh
        '
        Me.tim2hh.AcceptsReturn = True
        Me.tim2hh.BackColor = System.Drawing.SystemColors.Window
        Me.tim2hh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tim2hh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tim2hh.ForeColor = System.Drawing.Color.Blue
        Me.tim2hh.Location = New System.Drawing.Point(408, 168)
        Me.tim2hh.MaxLength = 2
        Me.tim2hh.Name = "tim2hh"
        Me.tim2hh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tim2hh.Size = New System.Drawing.Size(25, 22)
        Me.tim2hh.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.tim2hh, "stop hour")
        Me.tim2hh.Visible = False
        '
        'tim1mm
        '
        Me.tim1mm.AcceptsReturn = True
        Me.tim1mm.BackColor = System.Drawing.SystemColors.Window
        Me.tim1mm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tim1mm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tim1mm.ForeColor = System.Drawing.Color.Blue
        Me.tim1mm.Location = New System.Drawing.Point(344, 168)
        Me.tim1mm.MaxLength = 2
        Me.tim1mm.Name = "tim1mm"
        Me.tim1mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tim1mm.Size = New System.Drawing.Size(25, 22)
        Me.tim1mm.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.tim1mm, "start minute")
        Me.tim1mm.Visible = False
        '
        'tim1hh
        '
        Me.tim1hh.AcceptsReturn = True
        Me.tim1hh.BackColor = System.Drawing.SystemColors.Window
        Me.tim1hh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tim1hh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tim1hh.ForeColor = System.Drawing.Color.Blue
        Me.tim1hh.Location = New System.Drawing.Point(304, 168)
        Me.tim1hh.MaxLength = 2
        Me.tim1hh.Name = "tim1hh"
        Me.tim1hh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tim1hh.Size = New System.Drawing.Size(25, 22)
        Me.tim1hh.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.tim1hh, "start hour")
        Me.tim1hh.Visible = False
        '
        'sysidtext
        '
        Me.sysidtext.AcceptsReturn = True
        Me.sysidtext.BackColor = System.Drawing.SystemColors.Window
        Me.sysidtext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sysidtext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sysidtext.ForeColor = System.Drawing.Color.Blue
        Me.sysidtext.Location = New System.Drawing.Point(168, 168)
        Me.sysidtext.MaxLength = 4
        Me.sysidtext.Name = "sysidtext"
        Me.sysidtext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sysidtext.Size = New System.Drawing.Size(65, 22)
        Me.sysidtext.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.sysidtext, "4 character SMFID")
        Me.sysidtext.Visible = False
        '
        'rep2out
        '
        Me.rep2out.BackColor = System.Drawing.SystemColors.Control
        Me.rep2out.Cursor = System.Windows.Forms.Cursors.Default
        Me.rep2out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rep2out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rep2out.Location = New System.Drawing.Point(632, 344)
        Me.rep2out.Name = "rep2out"
        Me.rep2out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep2out.Size = New System.Drawing.Size(25, 25)
        Me.rep2out.TabIndex = 55
        Me.rep2out.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rep2out, "Click or press Enter to Display File List for second Output Report")
        Me.rep2out.UseVisualStyleBackColor = False
        '
        'out2name
        '
        Me.out2name.AcceptsReturn = True
        Me.out2name.BackColor = System.Drawing.SystemColors.Window
        Me.out2name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.out2name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out2name.ForeColor = System.Drawing.Color.Blue
        Me.out2name.Location = New System.Drawing.Point(272, 344)
        Me.out2name.MaxLength = 0
        Me.out2name.Name = "out2name"
        Me.out2name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out2name.Size = New System.Drawing.Size(361, 26)
        Me.out2name.TabIndex = 54
        Me.out2name.Text = "ZAAP.RPT"
        Me.ToolTip1.SetToolTip(Me.out2name, "secondary output file")
        '
        'rep1out
        '
        Me.rep1out.BackColor = System.Drawing.SystemColors.Control
        Me.rep1out.Cursor = System.Windows.Forms.Cursors.Default
        Me.rep1out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rep1out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rep1out.Location = New System.Drawing.Point(632, 312)
        Me.rep1out.Name = "rep1out"
        Me.rep1out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep1out.Size = New System.Drawing.Size(25, 25)
        Me.rep1out.TabIndex = 52
        Me.rep1out.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rep1out, "Click or press Enter to Display File List for first Output Report")
        Me.rep1out.UseVisualStyleBackColor = False
        '
        'icsin
        '
        Me.icsin.BackColor = System.Drawing.SystemColors.Control
        Me.icsin.Cursor = System.Windows.Forms.Cursors.Default
        Me.icsin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icsin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.icsin.Location = New System.Drawing.Point(632, 272)
        Me.icsin.Name = "icsin"
        Me.icsin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.icsin.Size = New System.Drawing.Size(25, 25)
        Me.icsin.TabIndex = 49
        Me.icsin.Text = "S"
        Me.ToolTip1.SetToolTip(Me.icsin, "Click or press Enter to Display File List for ICS")
        Me.icsin.UseVisualStyleBackColor = False
        Me.icsin.Visible = False
        '
        'ipsin
        '
        Me.ipsin.BackColor = System.Drawing.SystemColors.Control
        Me.ipsin.Cursor = System.Windows.Forms.Cursors.Default
        Me.ipsin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipsin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ipsin.Location = New System.Drawing.Point(632, 240)
        Me.ipsin.Name = "ipsin"
        Me.ipsin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ipsin.Size = New System.Drawing.Size(25, 25)
        Me.ipsin.TabIndex = 46
        Me.ipsin.Text = "S"
        Me.ToolTip1.SetToolTip(Me.ipsin, "Click or press Enter to Display File List for IPS")
        Me.ipsin.UseVisualStyleBackColor = False
        Me.ipsin.Visible = False
        '
        'rmfin
        '
        Me.rmfin.BackColor = System.Drawing.SystemColors.Control
        Me.rmfin.Cursor = System.Windows.Forms.Cursors.Default
        Me.rmfin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rmfin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rmfin.Location = New System.Drawing.Point(632, 208)
        Me.rmfin.Name = "rmfin"
        Me.rmfin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rmfin.Size = New System.Drawing.Size(25, 25)
        Me.rmfin.TabIndex = 43
        Me.rmfin.Text = "S"
        Me.ToolTip1.SetToolTip(Me.rmfin, "Click or press Enter to Display File List for RMF Input")
        Me.rmfin.UseVisualStyleBackColor = False
        '
        'out1name
        '
        Me.out1name.AcceptsReturn = True
        Me.out1name.BackColor = System.Drawing.SystemColors.Window
        Me.out1name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.out1name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out1name.ForeColor = System.Drawing.Color.Blue
        Me.out1name.Location = New System.Drawing.Point(272, 312)
        Me.out1name.MaxLength = 0
        Me.out1name.Name = "out1name"
        Me.out1name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out1name.Size = New System.Drawing.Size(361, 26)
        Me.out1name.TabIndex = 51
        Me.out1name.Text = "LPAR.RPT"
        Me.ToolTip1.SetToolTip(Me.out1name, "primary output file")
        '
        'icsfname
        '
        Me.icsfname.AcceptsReturn = True
        Me.icsfname.BackColor = System.Drawing.SystemColors.Window
        Me.icsfname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.icsfname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icsfname.ForeColor = System.Drawing.Color.Blue
        Me.icsfname.Location = New System.Drawing.Point(272, 272)
        Me.icsfname.MaxLength = 0
        Me.icsfname.Name = "icsfname"
        Me.icsfname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.icsfname.Size = New System.Drawing.Size(361, 26)
        Me.icsfname.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.icsfname, "ICS file name")
        Me.icsfname.Visible = False
        '
        'ipsfname
        '
        Me.ipsfname.AcceptsReturn = True
        Me.ipsfname.BackColor = System.Drawing.SystemColors.Window
        Me.ipsfname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ipsfname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipsfname.ForeColor = System.Drawing.Color.Blue
        Me.ipsfname.Location = New System.Drawing.Point(272, 240)
        Me.ipsfname.MaxLength = 0
        Me.ipsfname.Name = "ipsfname"
        Me.ipsfname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ipsfname.Size = New System.Drawing.Size(361, 26)
        Me.ipsfname.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.ipsfname, "IPS file name")
        Me.ipsfname.Visible = False
        '
        'rmfinf
        '
        Me.rmfinf.AcceptsReturn = True
        Me.rmfinf.BackColor = System.Drawing.SystemColors.Window
        Me.rmfinf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rmfinf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rmfinf.ForeColor = System.Drawing.Color.Blue
        Me.rmfinf.Location = New System.Drawing.Point(272, 208)
        Me.rmfinf.MaxLength = 0
        Me.rmfinf.Name = "rmfinf"
        Me.rmfinf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rmfinf.Size = New System.Drawing.Size(361, 26)
        Me.rmfinf.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.rmfinf, "input file name")
        '
        'out5lab
        '
        Me.out5lab.AcceptsReturn = True
        Me.out5lab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.out5lab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.out5lab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.out5lab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out5lab.ForeColor = System.Drawing.Color.Red
        Me.out5lab.Location = New System.Drawing.Point(88, 440)
        Me.out5lab.MaxLength = 80
        Me.out5lab.Name = "out5lab"
        Me.out5lab.ReadOnly = True
        Me.out5lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out5lab.Size = New System.Drawing.Size(177, 20)
        Me.out5lab.TabIndex = 62
        Me.out5lab.TabStop = False
        Me.out5lab.Text = "ICF Report File Name"
        '
        'out4lab
        '
        Me.out4lab.AcceptsReturn = True
        Me.out4lab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.out4lab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.out4lab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.out4lab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out4lab.ForeColor = System.Drawing.Color.Red
        Me.out4lab.Location = New System.Drawing.Point(88, 408)
        Me.out4lab.MaxLength = 80
        Me.out4lab.Name = "out4lab"
        Me.out4lab.ReadOnly = True
        Me.out4lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out4lab.Size = New System.Drawing.Size(177, 20)
        Me.out4lab.TabIndex = 59
        Me.out4lab.TabStop = False
        Me.out4lab.Text = "IFL Report File Name"
        '
        '_datlab_5
        '
        Me._datlab_5.AcceptsReturn = True
        Me._datlab_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_5.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_5, CType(5, Short))
        Me._datlab_5.Location = New System.Drawing.Point(736, 168)
        Me._datlab_5.MaxLength = 80
        Me._datlab_5.Name = "_datlab_5"
        Me._datlab_5.ReadOnly = True
        Me._datlab_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_5.Size = New System.Drawing.Size(9, 17)
        Me._datlab_5.TabIndex = 87
        Me._datlab_5.TabStop = False
        Me._datlab_5.Text = "/"
        Me._datlab_5.Visible = False
        '
        '_datlab_3
        '
        Me._datlab_3.AcceptsReturn = True
        Me._datlab_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_3.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_3, CType(3, Short))
        Me._datlab_3.Location = New System.Drawing.Point(600, 168)
        Me._datlab_3.MaxLength = 80
        Me._datlab_3.Name = "_datlab_3"
        Me._datlab_3.ReadOnly = True
        Me._datlab_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_3.Size = New System.Drawing.Size(9, 17)
        Me._datlab_3.TabIndex = 86
        Me._datlab_3.TabStop = False
        Me._datlab_3.Text = "/"
        Me._datlab_3.Visible = False
        '
        'Picture5
        '
        Me.Picture5.BackColor = System.Drawing.SystemColors.Control
        Me.Picture5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture5.Controls.Add(Me._Option6_1)
        Me.Picture5.Controls.Add(Me._Option6_0)
        Me.Picture5.Controls.Add(Me._Option4_1)
        Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture5.Location = New System.Drawing.Point(648, 112)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture5.Size = New System.Drawing.Size(81, 33)
        Me.Picture5.TabIndex = 84
        '
        '_Option6_1
        '
        Me._Option6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_1.Checked = True
        Me._Option6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_1, CType(1, Short))
        Me._Option6_1.Location = New System.Drawing.Point(8, 16)
        Me._Option6_1.Name = "_Option6_1"
        Me._Option6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_1.Size = New System.Drawing.Size(65, 17)
        Me._Option6_1.TabIndex = 24
        Me._Option6_1.TabStop = True
        Me._Option6_1.Text = "No"
        Me._Option6_1.UseVisualStyleBackColor = False
        '
        '_Option6_0
        '
        Me._Option6_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_0, CType(0, Short))
        Me._Option6_0.Location = New System.Drawing.Point(8, 0)
        Me._Option6_0.Name = "_Option6_0"
        Me._Option6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_0.Size = New System.Drawing.Size(65, 17)
        Me._Option6_0.TabIndex = 23
        Me._Option6_0.TabStop = True
        Me._Option6_0.Text = "Yes"
        Me._Option6_0.UseVisualStyleBackColor = False
        '
        '_Option4_1
        '
        Me._Option4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_1, CType(1, Short))
        Me._Option4_1.Location = New System.Drawing.Point(47, 112)
        Me._Option4_1.Name = "_Option4_1"
        Me._Option4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_1.Size = New System.Drawing.Size(177, 17)
        Me._Option4_1.TabIndex = 85
        Me._Option4_1.TabStop = True
        Me._Option4_1.Text = "Disk File (text && numeric)"
        Me._Option4_1.UseVisualStyleBackColor = False
        '
        '_label1_6
        '
        Me._label1_6.AcceptsReturn = True
        Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_6.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_6, CType(6, Short))
        Me._label1_6.Location = New System.Drawing.Point(544, 112)
        Me._label1_6.MaxLength = 80
        Me._label1_6.Name = "_label1_6"
        Me._label1_6.ReadOnly = True
        Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_6.Size = New System.Drawing.Size(97, 20)
        Me._label1_6.TabIndex = 22
        Me._label1_6.TabStop = False
        Me._label1_6.Text = "Filter on Date"
        '
        '_datlab_0
        '
        Me._datlab_0.AcceptsReturn = True
        Me._datlab_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_0.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_0, CType(0, Short))
        Me._datlab_0.Location = New System.Drawing.Point(520, 152)
        Me._datlab_0.MaxLength = 80
        Me._datlab_0.Name = "_datlab_0"
        Me._datlab_0.ReadOnly = True
        Me._datlab_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_0.Size = New System.Drawing.Size(121, 17)
        Me._datlab_0.TabIndex = 25
        Me._datlab_0.TabStop = False
        Me._datlab_0.Text = "Start (mm/dd/yy)"
        Me._datlab_0.Visible = False
        '
        '_datlab_1
        '
        Me._datlab_1.AcceptsReturn = True
        Me._datlab_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_1.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_1, CType(1, Short))
        Me._datlab_1.Location = New System.Drawing.Point(656, 152)
        Me._datlab_1.MaxLength = 80
        Me._datlab_1.Name = "_datlab_1"
        Me._datlab_1.ReadOnly = True
        Me._datlab_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_1.Size = New System.Drawing.Size(121, 17)
        Me._datlab_1.TabIndex = 29
        Me._datlab_1.TabStop = False
        Me._datlab_1.Text = "Stop (mm/dd/yy)"
        Me._datlab_1.Visible = False
        '
        '_datlab_2
        '
        Me._datlab_2.AcceptsReturn = True
        Me._datlab_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_2.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_2, CType(2, Short))
        Me._datlab_2.Location = New System.Drawing.Point(560, 168)
        Me._datlab_2.MaxLength = 80
        Me._datlab_2.Name = "_datlab_2"
        Me._datlab_2.ReadOnly = True
        Me._datlab_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_2.Size = New System.Drawing.Size(9, 17)
        Me._datlab_2.TabIndex = 83
        Me._datlab_2.TabStop = False
        Me._datlab_2.Text = "/"
        Me._datlab_2.Visible = False
        '
        '_datlab_4
        '
        Me._datlab_4.AcceptsReturn = True
        Me._datlab_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._datlab_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._datlab_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._datlab_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datlab_4.ForeColor = System.Drawing.Color.Red
        Me.datlab.SetIndex(Me._datlab_4, CType(4, Short))
        Me._datlab_4.Location = New System.Drawing.Point(696, 168)
        Me._datlab_4.MaxLength = 80
        Me._datlab_4.Name = "_datlab_4"
        Me._datlab_4.ReadOnly = True
        Me._datlab_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._datlab_4.Size = New System.Drawing.Size(9, 17)
        Me._datlab_4.TabIndex = 82
        Me._datlab_4.TabStop = False
        Me._datlab_4.Text = "/"
        Me._datlab_4.Visible = False
        '
        'numziiplab
        '
        Me.numziiplab.AcceptsReturn = True
        Me.numziiplab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.numziiplab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numziiplab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.numziiplab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numziiplab.ForeColor = System.Drawing.Color.Red
        Me.numziiplab.Location = New System.Drawing.Point(528, 480)
        Me.numziiplab.MaxLength = 80
        Me.numziiplab.Name = "numziiplab"
        Me.numziiplab.ReadOnly = True
        Me.numziiplab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numziiplab.Size = New System.Drawing.Size(105, 20)
        Me.numziiplab.TabIndex = 69
        Me.numziiplab.TabStop = False
        Me.numziiplab.Text = "# of ZIIP CPUs"
        Me.numziiplab.Visible = False
        '
        'numziiptext
        '
        Me.numziiptext.BackColor = System.Drawing.Color.White
        Me.numziiptext.Cursor = System.Windows.Forms.Cursors.Default
        Me.numziiptext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numziiptext.ForeColor = System.Drawing.Color.Blue
        Me.numziiptext.Location = New System.Drawing.Point(632, 480)
        Me.numziiptext.Name = "numziiptext"
        Me.numziiptext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numziiptext.Size = New System.Drawing.Size(33, 24)
        Me.numziiptext.TabIndex = 70
        Me.numziiptext.Text = "0"
        Me.numziiptext.Visible = False
        '
        'out3lab
        '
        Me.out3lab.AcceptsReturn = True
        Me.out3lab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.out3lab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.out3lab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.out3lab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out3lab.ForeColor = System.Drawing.Color.Red
        Me.out3lab.Location = New System.Drawing.Point(88, 376)
        Me.out3lab.MaxLength = 80
        Me.out3lab.Name = "out3lab"
        Me.out3lab.ReadOnly = True
        Me.out3lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out3lab.Size = New System.Drawing.Size(169, 20)
        Me.out3lab.TabIndex = 56
        Me.out3lab.TabStop = False
        Me.out3lab.Text = "ZIIP Report File Name"
        '
        'numzaaptext
        '
        Me.numzaaptext.BackColor = System.Drawing.Color.White
        Me.numzaaptext.Cursor = System.Windows.Forms.Cursors.Default
        Me.numzaaptext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numzaaptext.ForeColor = System.Drawing.Color.Blue
        Me.numzaaptext.Location = New System.Drawing.Point(456, 480)
        Me.numzaaptext.Name = "numzaaptext"
        Me.numzaaptext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numzaaptext.Size = New System.Drawing.Size(33, 24)
        Me.numzaaptext.TabIndex = 68
        Me.numzaaptext.Text = "0"
        Me.numzaaptext.Visible = False
        '
        'numcptext
        '
        Me.numcptext.BackColor = System.Drawing.Color.White
        Me.numcptext.Cursor = System.Windows.Forms.Cursors.Default
        Me.numcptext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcptext.ForeColor = System.Drawing.Color.Blue
        Me.numcptext.Location = New System.Drawing.Point(272, 480)
        Me.numcptext.Name = "numcptext"
        Me.numcptext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numcptext.Size = New System.Drawing.Size(33, 24)
        Me.numcptext.TabIndex = 66
        Me.numcptext.Text = "0"
        Me.numcptext.Visible = False
        '
        'numzaaplab
        '
        Me.numzaaplab.AcceptsReturn = True
        Me.numzaaplab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.numzaaplab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numzaaplab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.numzaaplab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numzaaplab.ForeColor = System.Drawing.Color.Red
        Me.numzaaplab.Location = New System.Drawing.Point(344, 480)
        Me.numzaaplab.MaxLength = 80
        Me.numzaaplab.Name = "numzaaplab"
        Me.numzaaplab.ReadOnly = True
        Me.numzaaplab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numzaaplab.Size = New System.Drawing.Size(113, 20)
        Me.numzaaplab.TabIndex = 67
        Me.numzaaplab.TabStop = False
        Me.numzaaplab.Text = "# of ZAAP CPUs"
        Me.numzaaplab.Visible = False
        '
        '_timlab_3
        '
        Me._timlab_3.AcceptsReturn = True
        Me._timlab_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._timlab_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._timlab_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._timlab_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timlab_3.ForeColor = System.Drawing.Color.Red
        Me.timlab.SetIndex(Me._timlab_3, CType(3, Short))
        Me._timlab_3.Location = New System.Drawing.Point(440, 168)
        Me._timlab_3.MaxLength = 1
        Me._timlab_3.Name = "_timlab_3"
        Me._timlab_3.ReadOnly = True
        Me._timlab_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._timlab_3.Size = New System.Drawing.Size(7, 17)
        Me._timlab_3.TabIndex = 81
        Me._timlab_3.TabStop = False
        Me._timlab_3.Text = ":"
        Me._timlab_3.Visible = False
        '
        '_timlab_2
        '
        Me._timlab_2.AcceptsReturn = True
        Me._timlab_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._timlab_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._timlab_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._timlab_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timlab_2.ForeColor = System.Drawing.Color.Red
        Me.timlab.SetIndex(Me._timlab_2, CType(2, Short))
        Me._timlab_2.Location = New System.Drawing.Point(336, 168)
        Me._timlab_2.MaxLength = 80
        Me._timlab_2.Name = "_timlab_2"
        Me._timlab_2.ReadOnly = True
        Me._timlab_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._timlab_2.Size = New System.Drawing.Size(7, 17)
        Me._timlab_2.TabIndex = 80
        Me._timlab_2.TabStop = False
        Me._timlab_2.Text = ":"
        Me._timlab_2.Visible = False
        '
        'numcplab
        '
        Me.numcplab.AcceptsReturn = True
        Me.numcplab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.numcplab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numcplab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.numcplab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcplab.ForeColor = System.Drawing.Color.Red
        Me.numcplab.Location = New System.Drawing.Point(136, 480)
        Me.numcplab.MaxLength = 80
        Me.numcplab.Name = "numcplab"
        Me.numcplab.ReadOnly = True
        Me.numcplab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numcplab.Size = New System.Drawing.Size(137, 20)
        Me.numcplab.TabIndex = 65
        Me.numcplab.TabStop = False
        Me.numcplab.Text = "# of General CPUs"
        Me.numcplab.Visible = False
        '
        'out2lab
        '
        Me.out2lab.AcceptsReturn = True
        Me.out2lab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.out2lab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.out2lab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.out2lab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out2lab.ForeColor = System.Drawing.Color.Red
        Me.out2lab.Location = New System.Drawing.Point(88, 344)
        Me.out2lab.MaxLength = 80
        Me.out2lab.Name = "out2lab"
        Me.out2lab.ReadOnly = True
        Me.out2lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out2lab.Size = New System.Drawing.Size(177, 20)
        Me.out2lab.TabIndex = 53
        Me.out2lab.TabStop = False
        Me.out2lab.Text = "ZAAP Report File Name"
        '
        'out1lab
        '
        Me.out1lab.AcceptsReturn = True
        Me.out1lab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.out1lab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.out1lab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.out1lab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out1lab.ForeColor = System.Drawing.Color.Red
        Me.out1lab.Location = New System.Drawing.Point(88, 312)
        Me.out1lab.MaxLength = 80
        Me.out1lab.Name = "out1lab"
        Me.out1lab.ReadOnly = True
        Me.out1lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.out1lab.Size = New System.Drawing.Size(177, 20)
        Me.out1lab.TabIndex = 50
        Me.out1lab.TabStop = False
        Me.out1lab.Text = "LPAR Report File Name"
        '
        'icslabel
        '
        Me.icslabel.AcceptsReturn = True
        Me.icslabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.icslabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.icslabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.icslabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icslabel.ForeColor = System.Drawing.Color.Red
        Me.icslabel.Location = New System.Drawing.Point(88, 280)
        Me.icslabel.MaxLength = 80
        Me.icslabel.Name = "icslabel"
        Me.icslabel.ReadOnly = True
        Me.icslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.icslabel.Size = New System.Drawing.Size(113, 20)
        Me.icslabel.TabIndex = 47
        Me.icslabel.TabStop = False
        Me.icslabel.Text = "ICS File Name"
        Me.icslabel.Visible = False
        '
        'ipslabel
        '
        Me.ipslabel.AcceptsReturn = True
        Me.ipslabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ipslabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ipslabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ipslabel.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipslabel.ForeColor = System.Drawing.Color.Red
        Me.ipslabel.Location = New System.Drawing.Point(88, 248)
        Me.ipslabel.MaxLength = 80
        Me.ipslabel.Name = "ipslabel"
        Me.ipslabel.ReadOnly = True
        Me.ipslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ipslabel.Size = New System.Drawing.Size(113, 20)
        Me.ipslabel.TabIndex = 44
        Me.ipslabel.TabStop = False
        Me.ipslabel.Text = "IPS File Name"
        Me.ipslabel.Visible = False
        '
        '_label1_2
        '
        Me._label1_2.AcceptsReturn = True
        Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_2.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_2, CType(2, Short))
        Me._label1_2.Location = New System.Drawing.Point(88, 216)
        Me._label1_2.MaxLength = 80
        Me._label1_2.Name = "_label1_2"
        Me._label1_2.ReadOnly = True
        Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_2.Size = New System.Drawing.Size(153, 20)
        Me._label1_2.TabIndex = 41
        Me._label1_2.TabStop = False
        Me._label1_2.Text = "RMF Input File Name"
        '
        '_timlab_1
        '
        Me._timlab_1.AcceptsReturn = True
        Me._timlab_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._timlab_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._timlab_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._timlab_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timlab_1.ForeColor = System.Drawing.Color.Red
        Me.timlab.SetIndex(Me._timlab_1, CType(1, Short))
        Me._timlab_1.Location = New System.Drawing.Point(400, 152)
        Me._timlab_1.MaxLength = 80
        Me._timlab_1.Name = "_timlab_1"
        Me._timlab_1.ReadOnly = True
        Me._timlab_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._timlab_1.Size = New System.Drawing.Size(105, 17)
        Me._timlab_1.TabIndex = 19
        Me._timlab_1.TabStop = False
        Me._timlab_1.Text = "Stop (hh:mm)"
        Me._timlab_1.Visible = False
        '
        '_timlab_0
        '
        Me._timlab_0.AcceptsReturn = True
        Me._timlab_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._timlab_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._timlab_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._timlab_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timlab_0.ForeColor = System.Drawing.Color.Red
        Me.timlab.SetIndex(Me._timlab_0, CType(0, Short))
        Me._timlab_0.Location = New System.Drawing.Point(296, 152)
        Me._timlab_0.MaxLength = 80
        Me._timlab_0.Name = "_timlab_0"
        Me._timlab_0.ReadOnly = True
        Me._timlab_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._timlab_0.Size = New System.Drawing.Size(105, 17)
        Me._timlab_0.TabIndex = 16
        Me._timlab_0.TabStop = False
        Me._timlab_0.Text = "Start (hh:mm)"
        Me._timlab_0.Visible = False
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
        Me._label1_5.Location = New System.Drawing.Point(304, 112)
        Me._label1_5.MaxLength = 80
        Me._label1_5.Name = "_label1_5"
        Me._label1_5.ReadOnly = True
        Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_5.Size = New System.Drawing.Size(97, 20)
        Me._label1_5.TabIndex = 13
        Me._label1_5.TabStop = False
        Me._label1_5.Text = "Filter on Time"
        '
        'sysidlab
        '
        Me.sysidlab.AcceptsReturn = True
        Me.sysidlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sysidlab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sysidlab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.sysidlab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sysidlab.ForeColor = System.Drawing.Color.Red
        Me.sysidlab.Location = New System.Drawing.Point(144, 152)
        Me.sysidlab.MaxLength = 80
        Me.sysidlab.Name = "sysidlab"
        Me.sysidlab.ReadOnly = True
        Me.sysidlab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sysidlab.Size = New System.Drawing.Size(113, 20)
        Me.sysidlab.TabIndex = 11
        Me.sysidlab.TabStop = False
        Me.sysidlab.Text = "SYSID (4 Chars)"
        Me.sysidlab.Visible = False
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
        Me._label1_1.Location = New System.Drawing.Point(48, 112)
        Me._label1_1.MaxLength = 80
        Me._label1_1.Name = "_label1_1"
        Me._label1_1.ReadOnly = True
        Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_1.Size = New System.Drawing.Size(113, 20)
        Me._label1_1.TabIndex = 8
        Me._label1_1.TabStop = False
        Me._label1_1.Text = "Filter on SYSID"
        '
        '_label1_4
        '
        Me._label1_4.AcceptsReturn = True
        Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_4.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_4, CType(4, Short))
        Me._label1_4.Location = New System.Drawing.Point(464, 32)
        Me._label1_4.MaxLength = 80
        Me._label1_4.Name = "_label1_4"
        Me._label1_4.ReadOnly = True
        Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_4.Size = New System.Drawing.Size(105, 20)
        Me._label1_4.TabIndex = 5
        Me._label1_4.TabStop = False
        Me._label1_4.Text = "Select Format"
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
        Me._label1_0.Location = New System.Drawing.Point(16, 32)
        Me._label1_0.MaxLength = 80
        Me._label1_0.Name = "_label1_0"
        Me._label1_0.ReadOnly = True
        Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_0.Size = New System.Drawing.Size(137, 20)
        Me._label1_0.TabIndex = 1
        Me._label1_0.TabStop = False
        Me._label1_0.Text = "Select Report Type"
        '
        '_label1_3
        '
        Me._label1_3.AcceptsReturn = True
        Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_3.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_3, CType(3, Short))
        Me._label1_3.Location = New System.Drawing.Point(192, 0)
        Me._label1_3.MaxLength = 80
        Me._label1_3.Name = "_label1_3"
        Me._label1_3.ReadOnly = True
        Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_3.Size = New System.Drawing.Size(225, 20)
        Me._label1_3.TabIndex = 0
        Me._label1_3.TabStop = False
        Me._label1_3.Text = "Extract RMF/CMF Reports"
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.SystemColors.Control
        Me.Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help.Location = New System.Drawing.Point(504, 512)
        Me.Help.Name = "Help"
        Me.Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Help.Size = New System.Drawing.Size(73, 33)
        Me.Help.TabIndex = 73
        Me.Help.Text = "Help"
        Me.Help.UseVisualStyleBackColor = False
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.SystemColors.Control
        Me.Picture4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture4.Controls.Add(Me._Option4_0)
        Me.Picture4.Controls.Add(Me._Option5_0)
        Me.Picture4.Controls.Add(Me._Option5_1)
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture4.Location = New System.Drawing.Point(408, 112)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(81, 33)
        Me.Picture4.TabIndex = 78
        '
        '_Option4_0
        '
        Me._Option4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_0, CType(0, Short))
        Me._Option4_0.Location = New System.Drawing.Point(47, 112)
        Me._Option4_0.Name = "_Option4_0"
        Me._Option4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_0.Size = New System.Drawing.Size(177, 17)
        Me._Option4_0.TabIndex = 79
        Me._Option4_0.TabStop = True
        Me._Option4_0.Text = "Disk File (text && numeric)"
        Me._Option4_0.UseVisualStyleBackColor = False
        '
        '_Option5_0
        '
        Me._Option5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_0, CType(0, Short))
        Me._Option5_0.Location = New System.Drawing.Point(8, 0)
        Me._Option5_0.Name = "_Option5_0"
        Me._Option5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_0.Size = New System.Drawing.Size(65, 17)
        Me._Option5_0.TabIndex = 14
        Me._Option5_0.TabStop = True
        Me._Option5_0.Text = "Yes"
        Me._Option5_0.UseVisualStyleBackColor = False
        '
        '_Option5_1
        '
        Me._Option5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_1.Checked = True
        Me._Option5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_1, CType(1, Short))
        Me._Option5_1.Location = New System.Drawing.Point(8, 16)
        Me._Option5_1.Name = "_Option5_1"
        Me._Option5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_1.Size = New System.Drawing.Size(65, 17)
        Me._Option5_1.TabIndex = 15
        Me._Option5_1.TabStop = True
        Me._Option5_1.Text = "No"
        Me._Option5_1.UseVisualStyleBackColor = False
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.SystemColors.Control
        Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture3.Controls.Add(Me._optformat_1)
        Me.Picture3.Controls.Add(Me._optformat_0)
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture3.Location = New System.Drawing.Point(576, 32)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(81, 33)
        Me.Picture3.TabIndex = 77
        '
        '_optformat_1
        '
        Me._optformat_1.BackColor = System.Drawing.SystemColors.Control
        Me._optformat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optformat_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optformat_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optformat.SetIndex(Me._optformat_1, CType(1, Short))
        Me._optformat_1.Location = New System.Drawing.Point(8, 16)
        Me._optformat_1.Name = "_optformat_1"
        Me._optformat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optformat_1.Size = New System.Drawing.Size(57, 13)
        Me._optformat_1.TabIndex = 7
        Me._optformat_1.TabStop = True
        Me._optformat_1.Text = "CMF"
        Me._optformat_1.UseVisualStyleBackColor = False
        '
        '_optformat_0
        '
        Me._optformat_0.BackColor = System.Drawing.SystemColors.Control
        Me._optformat_0.Checked = True
        Me._optformat_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optformat_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optformat_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optformat.SetIndex(Me._optformat_0, CType(0, Short))
        Me._optformat_0.Location = New System.Drawing.Point(8, 0)
        Me._optformat_0.Name = "_optformat_0"
        Me._optformat_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optformat_0.Size = New System.Drawing.Size(57, 13)
        Me._optformat_0.TabIndex = 6
        Me._optformat_0.TabStop = True
        Me._optformat_0.Text = "RMF"
        Me._optformat_0.UseVisualStyleBackColor = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture2.Controls.Add(Me._Option3_1)
        Me.Picture2.Controls.Add(Me._Option3_0)
        Me.Picture2.Controls.Add(Me.Option2)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.Location = New System.Drawing.Point(168, 112)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(81, 33)
        Me.Picture2.TabIndex = 75
        '
        '_Option3_1
        '
        Me._Option3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_1.Checked = True
        Me._Option3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_1, CType(1, Short))
        Me._Option3_1.Location = New System.Drawing.Point(8, 16)
        Me._Option3_1.Name = "_Option3_1"
        Me._Option3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_1.Size = New System.Drawing.Size(65, 17)
        Me._Option3_1.TabIndex = 10
        Me._Option3_1.TabStop = True
        Me._Option3_1.Text = "No"
        Me._Option3_1.UseVisualStyleBackColor = False
        '
        '_Option3_0
        '
        Me._Option3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_0, CType(0, Short))
        Me._Option3_0.Location = New System.Drawing.Point(8, 0)
        Me._Option3_0.Name = "_Option3_0"
        Me._Option3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_0.Size = New System.Drawing.Size(65, 17)
        Me._Option3_0.TabIndex = 9
        Me._Option3_0.TabStop = True
        Me._Option3_0.Text = "Yes"
        Me._Option3_0.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(47, 112)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(177, 17)
        Me.Option2.TabIndex = 76
        Me.Option2.TabStop = True
        Me.Option2.Text = "Disk File (text && numeric)"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'run
        '
        Me.run.BackColor = System.Drawing.SystemColors.Control
        Me.run.Cursor = System.Windows.Forms.Cursors.Default
        Me.run.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.run.ForeColor = System.Drawing.SystemColors.ControlText
        Me.run.Location = New System.Drawing.Point(264, 512)
        Me.run.Name = "run"
        Me.run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.run.Size = New System.Drawing.Size(73, 33)
        Me.run.TabIndex = 71
        Me.run.Text = "Run"
        Me.run.UseVisualStyleBackColor = False
        '
        '_Option1_2
        '
        Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
        Me._Option1_2.Location = New System.Drawing.Point(176, 72)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(233, 17)
        Me._Option1_2.TabIndex = 4
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "Goal Mode Workload Report"
        Me._Option1_2.UseVisualStyleBackColor = False
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(176, 56)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(233, 17)
        Me._Option1_1.TabIndex = 3
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Compatibility Workload Report"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_0.Checked = True
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(176, 40)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(233, 17)
        Me._Option1_0.TabIndex = 2
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "LPAR Report"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        'cancel
        '
        Me.cancel.BackColor = System.Drawing.SystemColors.Control
        Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cancel.Location = New System.Drawing.Point(384, 512)
        Me.cancel.Name = "cancel"
        Me.cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancel.Size = New System.Drawing.Size(73, 33)
        Me.cancel.TabIndex = 72
        Me.cancel.Text = "Cancel"
        Me.cancel.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(168, 32)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(257, 65)
        Me.Picture1.TabIndex = 74
        Me.Picture1.TabStop = False
        '
        'extract
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(769, 549)
        Me.Controls.Add(Me.rep5out)
        Me.Controls.Add(Me.rep4out)
        Me.Controls.Add(Me.out5name)
        Me.Controls.Add(Me.out4name)
        Me.Controls.Add(Me.out5lab)
        Me.Controls.Add(Me.out4lab)
        Me.Controls.Add(Me.dat2yy)
        Me.Controls.Add(Me.dat1yy)
        Me.Controls.Add(Me._datlab_5)
        Me.Controls.Add(Me._datlab_3)
        Me.Controls.Add(Me.Picture5)
        Me.Controls.Add(Me.dat1mm)
        Me.Controls.Add(Me.dat1dd)
        Me.Controls.Add(Me.dat2mm)
        Me.Controls.Add(Me.dat2dd)
        Me.Controls.Add(Me._label1_6)
        Me.Controls.Add(Me._datlab_0)
        Me.Controls.Add(Me._datlab_1)
        Me.Controls.Add(Me._datlab_2)
        Me.Controls.Add(Me._datlab_4)
        Me.Controls.Add(Me.numziiplab)
        Me.Controls.Add(Me.numziiptext)
        Me.Controls.Add(Me.out3name)
        Me.Controls.Add(Me.rep3out)
        Me.Controls.Add(Me.out3lab)
        Me.Controls.Add(Me.numzaaptext)
        Me.Controls.Add(Me.numcptext)
        Me.Controls.Add(Me.numzaaplab)
        Me.Controls.Add(Me._timlab_3)
        Me.Controls.Add(Me._timlab_2)
        Me.Controls.Add(Me.numcplab)
        Me.Controls.Add(Me.out2lab)
        Me.Controls.Add(Me.out1lab)
        Me.Controls.Add(Me.icslabel)
        Me.Controls.Add(Me.ipslabel)
        Me.Controls.Add(Me._label1_2)
        Me.Controls.Add(Me._timlab_1)
        Me.Controls.Add(Me._timlab_0)
        Me.Controls.Add(Me._label1_5)
        Me.Controls.Add(Me.sysidlab)
        Me.Controls.Add(Me._label1_1)
        Me.Controls.Add(Me._label1_4)
        Me.Controls.Add(Me._label1_0)
        Me.Controls.Add(Me._label1_3)
        Me.Controls.Add(Me.Help)
        Me.Controls.Add(Me.tim2mm)
        Me.Controls.Add(Me.tim2hh)
        Me.Controls.Add(Me.tim1mm)
        Me.Controls.Add(Me.tim1hh)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.sysidtext)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.rep2out)
        Me.Controls.Add(Me.out2name)
        Me.Controls.Add(Me.rep1out)
        Me.Controls.Add(Me.icsin)
        Me.Controls.Add(Me.ipsin)
        Me.Controls.Add(Me.rmfin)
        Me.Controls.Add(Me.run)
        Me.Controls.Add(Me.out1name)
        Me.Controls.Add(Me.icsfname)
        Me.Controls.Add(Me._Option1_2)
        Me.Controls.Add(Me._Option1_1)
        Me.Controls.Add(Me._Option1_0)
        Me.Controls.Add(Me.cancel)
        Me.Controls.Add(Me.ipsfname)
        Me.Controls.Add(Me.rmfinf)
        Me.Controls.Add(Me.Picture1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(83, 72)
        Me.Name = "extract"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RMF Extraction Screen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Picture5.ResumeLayout(False)
        Me.Picture4.ResumeLayout(False)
        Me.Picture3.ResumeLayout(False)
        Me.Picture2.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datlab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optformat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timlab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
