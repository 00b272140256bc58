<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class build2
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
	Public WithEvents HiperN As System.Windows.Forms.RadioButton
	Public WithEvents HiperY As System.Windows.Forms.RadioButton
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents _label1_11 As System.Windows.Forms.TextBox
	Public WithEvents _label1_10 As System.Windows.Forms.TextBox
	Public WithEvents ireport As System.Windows.Forms.Button
	Public WithEvents _label1_9 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents zreport As System.Windows.Forms.Button
	Public WithEvents timlab As System.Windows.Forms.TextBox
	Public WithEvents datlab As System.Windows.Forms.TextBox
	Public WithEvents lpnlab As System.Windows.Forms.TextBox
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents help As System.Windows.Forms.Button
	Public WithEvents sel As System.Windows.Forms.Button
	Public WithEvents cancel As System.Windows.Forms.Button
	Public WithEvents selwkl As System.Windows.Forms.Button
	Public WithEvents seldatim As System.Windows.Forms.Button
	Public WithEvents wklreport As System.Windows.Forms.Button
	Public WithEvents cpureport As System.Windows.Forms.Button
	Public WithEvents cpu As System.Windows.Forms.Button
	Public WithEvents CPUSPEED As System.Windows.Forms.TextBox
	Public WithEvents cpudescr As System.Windows.Forms.TextBox
	Public WithEvents cputext As System.Windows.Forms.TextBox
	Public WithEvents numcpus As System.Windows.Forms.ComboBox
	Public WithEvents wkltext As System.Windows.Forms.TextBox
	Public WithEvents zaaptext As System.Windows.Forms.TextBox
	Public WithEvents ziiptext As System.Windows.Forms.TextBox
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ireport = New System.Windows.Forms.Button
        Me.zreport = New System.Windows.Forms.Button
        Me.sel = New System.Windows.Forms.Button
        Me.selwkl = New System.Windows.Forms.Button
        Me.seldatim = New System.Windows.Forms.Button
        Me.wklreport = New System.Windows.Forms.Button
        Me.cpureport = New System.Windows.Forms.Button
        Me.cpu = New System.Windows.Forms.Button
        Me.CPUSPEED = New System.Windows.Forms.TextBox
        Me.cpudescr = New System.Windows.Forms.TextBox
        Me.cputext = New System.Windows.Forms.TextBox
        Me.wkltext = New System.Windows.Forms.TextBox
        Me.zaaptext = New System.Windows.Forms.TextBox
        Me.ziiptext = New System.Windows.Forms.TextBox
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.HiperN = New System.Windows.Forms.RadioButton
        Me.HiperY = New System.Windows.Forms.RadioButton
        Me._label1_11 = New System.Windows.Forms.TextBox
        Me._label1_10 = New System.Windows.Forms.TextBox
        Me._label1_9 = New System.Windows.Forms.TextBox
        Me._label1_4 = New System.Windows.Forms.TextBox
        Me.timlab = New System.Windows.Forms.TextBox
        Me.datlab = New System.Windows.Forms.TextBox
        Me.lpnlab = New System.Windows.Forms.TextBox
        Me._label1_8 = New System.Windows.Forms.TextBox
        Me._label1_7 = New System.Windows.Forms.TextBox
        Me._label1_6 = New System.Windows.Forms.TextBox
        Me._label1_5 = New System.Windows.Forms.TextBox
        Me._label1_3 = New System.Windows.Forms.TextBox
        Me._label1_2 = New System.Windows.Forms.TextBox
        Me._label1_1 = New System.Windows.Forms.TextBox
        Me._label1_0 = New System.Windows.Forms.TextBox
        Me.help = New System.Windows.Forms.Button
        Me.cancel = New System.Windows.Forms.Button
        Me.numcpus = New System.Windows.Forms.ComboBox
        Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Picture1.SuspendLayout()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ireport
        '
        Me.ireport.BackColor = System.Drawing.SystemColors.Control
        Me.ireport.Cursor = System.Windows.Forms.Cursors.Default
        Me.ireport.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ireport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ireport.Location = New System.Drawing.Point(16, 256)
        Me.ireport.Name = "ireport"
        Me.ireport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ireport.Size = New System.Drawing.Size(281, 25)
        Me.ireport.TabIndex = 15
        Me.ireport.Text = "Step 4 - Select ZIIP Options                   "
        Me.ToolTip1.SetToolTip(Me.ireport, "Click or press Enter to Select ZAAP Options")
        Me.ireport.UseVisualStyleBackColor = False
        '
        'zreport
        '
        Me.zreport.BackColor = System.Drawing.SystemColors.Control
        Me.zreport.Cursor = System.Windows.Forms.Cursors.Default
        Me.zreport.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zreport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.zreport.Location = New System.Drawing.Point(16, 192)
        Me.zreport.Name = "zreport"
        Me.zreport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zreport.Size = New System.Drawing.Size(281, 25)
        Me.zreport.TabIndex = 12
        Me.zreport.Text = "Step 3 - Select ZAAP Options                "
        Me.ToolTip1.SetToolTip(Me.zreport, "Click or press Enter to Select ZAAP Options")
        Me.zreport.UseVisualStyleBackColor = False
        '
        'sel
        '
        Me.sel.BackColor = System.Drawing.SystemColors.Control
        Me.sel.Cursor = System.Windows.Forms.Cursors.Default
        Me.sel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.Location = New System.Drawing.Point(616, 64)
        Me.sel.Name = "sel"
        Me.sel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sel.Size = New System.Drawing.Size(17, 25)
        Me.sel.TabIndex = 4
        Me.sel.Text = "S"
        Me.ToolTip1.SetToolTip(Me.sel, "Click or press Enter to Select Processor from selection table")
        Me.sel.UseVisualStyleBackColor = False
        '
        'selwkl
        '
        Me.selwkl.BackColor = System.Drawing.SystemColors.Control
        Me.selwkl.Cursor = System.Windows.Forms.Cursors.Default
        Me.selwkl.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selwkl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.selwkl.Location = New System.Drawing.Point(16, 472)
        Me.selwkl.Name = "selwkl"
        Me.selwkl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.selwkl.Size = New System.Drawing.Size(281, 25)
        Me.selwkl.TabIndex = 28
        Me.selwkl.Text = "Step 7 - Select Workloads for Modeling"
        Me.ToolTip1.SetToolTip(Me.selwkl, "Click or press Enter to Select the Workloads to be modeled from the Workload Anal" & _
                "ysis Report")
        Me.selwkl.UseVisualStyleBackColor = False
        '
        'seldatim
        '
        Me.seldatim.BackColor = System.Drawing.SystemColors.Control
        Me.seldatim.Cursor = System.Windows.Forms.Cursors.Default
        Me.seldatim.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seldatim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.seldatim.Location = New System.Drawing.Point(16, 392)
        Me.seldatim.Name = "seldatim"
        Me.seldatim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.seldatim.Size = New System.Drawing.Size(281, 25)
        Me.seldatim.TabIndex = 21
        Me.seldatim.Text = "Step 6 - Select LPAR, Date and Time   "
        Me.ToolTip1.SetToolTip(Me.seldatim, "Click or press Enter to Select LPAR, Date and Time Interval to be used for buil" & _
                "ding the model")
        Me.seldatim.UseVisualStyleBackColor = False
        '
        'wklreport
        '
        Me.wklreport.BackColor = System.Drawing.SystemColors.Control
        Me.wklreport.Cursor = System.Windows.Forms.Cursors.Default
        Me.wklreport.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wklreport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.wklreport.Location = New System.Drawing.Point(16, 320)
        Me.wklreport.Name = "wklreport"
        Me.wklreport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wklreport.Size = New System.Drawing.Size(281, 25)
        Me.wklreport.TabIndex = 18
        Me.wklreport.Text = "Step 5 - Select Workload Report File   "
        Me.ToolTip1.SetToolTip(Me.wklreport, "Click or press Enter to Select the Workload Report File (*.RPT) that contains Wo" & _
                "rkload Info for System being modeled")
        Me.wklreport.UseVisualStyleBackColor = False
        '
        'cpureport
        '
        Me.cpureport.BackColor = System.Drawing.SystemColors.Control
        Me.cpureport.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpureport.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpureport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cpureport.Location = New System.Drawing.Point(16, 128)
        Me.cpureport.Name = "cpureport"
        Me.cpureport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cpureport.Size = New System.Drawing.Size(281, 25)
        Me.cpureport.TabIndex = 9
        Me.cpureport.Text = "Step 2 - Select CPU Report File             "
        Me.ToolTip1.SetToolTip(Me.cpureport, "Click or press Enter to Select the CPU Report File (*.RPT) that contains CPU Uti" & _
                "lization for System being modeled")
        Me.cpureport.UseVisualStyleBackColor = False
        '
        'cpu
        '
        Me.cpu.BackColor = System.Drawing.SystemColors.Control
        Me.cpu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpu.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cpu.Location = New System.Drawing.Point(16, 40)
        Me.cpu.Name = "cpu"
        Me.cpu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cpu.Size = New System.Drawing.Size(281, 25)
        Me.cpu.TabIndex = 1
        Me.cpu.Text = "Step 1 - Select Processor                       "
        Me.ToolTip1.SetToolTip(Me.cpu, "Click or press Enter to Select CPU for Modeling")
        Me.cpu.UseVisualStyleBackColor = False
        '
        'CPUSPEED
        '
        Me.CPUSPEED.AcceptsReturn = True
        Me.CPUSPEED.BackColor = System.Drawing.SystemColors.Window
        Me.CPUSPEED.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CPUSPEED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSPEED.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.Location = New System.Drawing.Point(304, 90)
        Me.CPUSPEED.MaxLength = 8
        Me.CPUSPEED.Multiline = True
        Me.CPUSPEED.Name = "CPUSPEED"
        Me.CPUSPEED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CPUSPEED.Size = New System.Drawing.Size(65, 24)
        Me.CPUSPEED.TabIndex = 6
        Me.CPUSPEED.Text = "Text1"
        Me.CPUSPEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.CPUSPEED, "single CPU speed (MIPS)")
        '
        'cpudescr
        '
        Me.cpudescr.AcceptsReturn = True
        Me.cpudescr.BackColor = System.Drawing.SystemColors.Window
        Me.cpudescr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpudescr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpudescr.ForeColor = System.Drawing.Color.Blue
        Me.cpudescr.Location = New System.Drawing.Point(304, 64)
        Me.cpudescr.MaxLength = 40
        Me.cpudescr.Name = "cpudescr"
        Me.cpudescr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cpudescr.Size = New System.Drawing.Size(313, 21)
        Me.cpudescr.TabIndex = 3
        Me.cpudescr.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.cpudescr, "CPU description")
        '
        'cputext
        '
        Me.cputext.AcceptsReturn = True
        Me.cputext.BackColor = System.Drawing.SystemColors.Window
        Me.cputext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cputext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cputext.ForeColor = System.Drawing.Color.Blue
        Me.cputext.Location = New System.Drawing.Point(304, 152)
        Me.cputext.MaxLength = 160
        Me.cputext.Name = "cputext"
        Me.cputext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cputext.Size = New System.Drawing.Size(465, 21)
        Me.cputext.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cputext, "CPU extract file name")
        '
        'wkltext
        '
        Me.wkltext.AcceptsReturn = True
        Me.wkltext.BackColor = System.Drawing.SystemColors.Window
        Me.wkltext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wkltext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wkltext.ForeColor = System.Drawing.Color.Blue
        Me.wkltext.Location = New System.Drawing.Point(304, 344)
        Me.wkltext.MaxLength = 160
        Me.wkltext.Name = "wkltext"
        Me.wkltext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wkltext.Size = New System.Drawing.Size(465, 21)
        Me.wkltext.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.wkltext, "workload extract file name")
        '
        'zaaptext
        '
        Me.zaaptext.AcceptsReturn = True
        Me.zaaptext.BackColor = System.Drawing.SystemColors.Window
        Me.zaaptext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zaaptext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zaaptext.ForeColor = System.Drawing.Color.Blue
        Me.zaaptext.Location = New System.Drawing.Point(304, 216)
        Me.zaaptext.MaxLength = 160
        Me.zaaptext.Name = "zaaptext"
        Me.zaaptext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zaaptext.Size = New System.Drawing.Size(465, 21)
        Me.zaaptext.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.zaaptext, "CPU extract file name")
        '
        'ziiptext
        '
        Me.ziiptext.AcceptsReturn = True
        Me.ziiptext.BackColor = System.Drawing.SystemColors.Window
        Me.ziiptext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ziiptext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ziiptext.ForeColor = System.Drawing.Color.Blue
        Me.ziiptext.Location = New System.Drawing.Point(304, 280)
        Me.ziiptext.MaxLength = 160
        Me.ziiptext.Name = "ziiptext"
        Me.ziiptext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ziiptext.Size = New System.Drawing.Size(465, 21)
        Me.ziiptext.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ziiptext, "CPU extract file name")
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.HiperN)
        Me.Picture1.Controls.Add(Me.HiperY)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(672, 88)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(89, 33)
        Me.Picture1.TabIndex = 41
        Me.Picture1.TabStop = True
        '
        'HiperN
        '
        Me.HiperN.BackColor = System.Drawing.SystemColors.Control
        Me.HiperN.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiperN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiperN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiperN.Location = New System.Drawing.Point(48, 8)
        Me.HiperN.Name = "HiperN"
        Me.HiperN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiperN.Size = New System.Drawing.Size(33, 17)
        Me.HiperN.TabIndex = 43
        Me.HiperN.TabStop = True
        Me.HiperN.Text = "N"
        Me.HiperN.UseVisualStyleBackColor = False
        '
        'HiperY
        '
        Me.HiperY.BackColor = System.Drawing.SystemColors.Control
        Me.HiperY.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiperY.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiperY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiperY.Location = New System.Drawing.Point(8, 8)
        Me.HiperY.Name = "HiperY"
        Me.HiperY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiperY.Size = New System.Drawing.Size(33, 17)
        Me.HiperY.TabIndex = 42
        Me.HiperY.TabStop = True
        Me.HiperY.Text = "Y"
        Me.HiperY.UseVisualStyleBackColor = False
        '
        '_label1_11
        '
        Me._label1_11.AcceptsReturn = True
        Me._label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_11.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_11, CType(11, Short))
        Me._label1_11.Location = New System.Drawing.Point(552, 96)
        Me._label1_11.MaxLength = 80
        Me._label1_11.Name = "_label1_11"
        Me._label1_11.ReadOnly = True
        Me._label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_11.Size = New System.Drawing.Size(121, 17)
        Me._label1_11.TabIndex = 40
        Me._label1_11.TabStop = False
        Me._label1_11.Text = "HiperDispatch........"
        '
        '_label1_10
        '
        Me._label1_10.AcceptsReturn = True
        Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_10.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_10, CType(10, Short))
        Me._label1_10.Location = New System.Drawing.Point(104, 288)
        Me._label1_10.MaxLength = 80
        Me._label1_10.Name = "_label1_10"
        Me._label1_10.ReadOnly = True
        Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_10.Size = New System.Drawing.Size(185, 17)
        Me._label1_10.TabIndex = 16
        Me._label1_10.TabStop = False
        Me._label1_10.Text = "ZIIP Report File Name.........."
        '
        '_label1_9
        '
        Me._label1_9.AcceptsReturn = True
        Me._label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_9.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_9, CType(9, Short))
        Me._label1_9.Location = New System.Drawing.Point(104, 224)
        Me._label1_9.MaxLength = 80
        Me._label1_9.Name = "_label1_9"
        Me._label1_9.ReadOnly = True
        Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_9.Size = New System.Drawing.Size(193, 17)
        Me._label1_9.TabIndex = 13
        Me._label1_9.TabStop = False
        Me._label1_9.Text = "ZAAP Report File Name.........."
        '
        '_label1_4
        '
        Me._label1_4.AcceptsReturn = True
        Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_4.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_4, CType(4, Short))
        Me._label1_4.Location = New System.Drawing.Point(104, 160)
        Me._label1_4.MaxLength = 80
        Me._label1_4.Name = "_label1_4"
        Me._label1_4.ReadOnly = True
        Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_4.Size = New System.Drawing.Size(193, 17)
        Me._label1_4.TabIndex = 10
        Me._label1_4.TabStop = False
        Me._label1_4.Text = "CPU Report File Name................."
        '
        'timlab
        '
        Me.timlab.AcceptsReturn = True
        Me.timlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.timlab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.timlab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timlab.ForeColor = System.Drawing.Color.Blue
        Me.timlab.Location = New System.Drawing.Point(560, 424)
        Me.timlab.MaxLength = 80
        Me.timlab.Name = "timlab"
        Me.timlab.ReadOnly = True
        Me.timlab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.timlab.Size = New System.Drawing.Size(121, 24)
        Me.timlab.TabIndex = 27
        Me.timlab.TabStop = False
        '
        'datlab
        '
        Me.datlab.AcceptsReturn = True
        Me.datlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.datlab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.datlab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datlab.ForeColor = System.Drawing.Color.Blue
        Me.datlab.Location = New System.Drawing.Point(320, 424)
        Me.datlab.MaxLength = 80
        Me.datlab.Name = "datlab"
        Me.datlab.ReadOnly = True
        Me.datlab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datlab.Size = New System.Drawing.Size(121, 24)
        Me.datlab.TabIndex = 25
        Me.datlab.TabStop = False
        '
        'lpnlab
        '
        Me.lpnlab.AcceptsReturn = True
        Me.lpnlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lpnlab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lpnlab.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpnlab.ForeColor = System.Drawing.Color.Blue
        Me.lpnlab.Location = New System.Drawing.Point(80, 424)
        Me.lpnlab.MaxLength = 80
        Me.lpnlab.Name = "lpnlab"
        Me.lpnlab.ReadOnly = True
        Me.lpnlab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lpnlab.Size = New System.Drawing.Size(121, 24)
        Me.lpnlab.TabIndex = 23
        Me.lpnlab.TabStop = False
        '
        '_label1_8
        '
        Me._label1_8.AcceptsReturn = True
        Me._label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_8.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_8, CType(8, Short))
        Me._label1_8.Location = New System.Drawing.Point(504, 424)
        Me._label1_8.MaxLength = 80
        Me._label1_8.Name = "_label1_8"
        Me._label1_8.ReadOnly = True
        Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_8.Size = New System.Drawing.Size(49, 17)
        Me._label1_8.TabIndex = 26
        Me._label1_8.TabStop = False
        Me._label1_8.Text = "Time.."
        '
        '_label1_7
        '
        Me._label1_7.AcceptsReturn = True
        Me._label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_7.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_7, CType(7, Short))
        Me._label1_7.Location = New System.Drawing.Point(264, 424)
        Me._label1_7.MaxLength = 80
        Me._label1_7.Name = "_label1_7"
        Me._label1_7.ReadOnly = True
        Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_7.Size = New System.Drawing.Size(49, 17)
        Me._label1_7.TabIndex = 24
        Me._label1_7.TabStop = False
        Me._label1_7.Text = "Date.."
        '
        '_label1_6
        '
        Me._label1_6.AcceptsReturn = True
        Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_6.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_6, CType(6, Short))
        Me._label1_6.Location = New System.Drawing.Point(24, 424)
        Me._label1_6.MaxLength = 80
        Me._label1_6.Name = "_label1_6"
        Me._label1_6.ReadOnly = True
        Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_6.Size = New System.Drawing.Size(49, 17)
        Me._label1_6.TabIndex = 22
        Me._label1_6.TabStop = False
        Me._label1_6.Text = "LPAR.."
        '
        '_label1_5
        '
        Me._label1_5.AcceptsReturn = True
        Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_5.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_5, CType(5, Short))
        Me._label1_5.Location = New System.Drawing.Point(104, 352)
        Me._label1_5.MaxLength = 80
        Me._label1_5.Name = "_label1_5"
        Me._label1_5.ReadOnly = True
        Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_5.Size = New System.Drawing.Size(193, 17)
        Me._label1_5.TabIndex = 19
        Me._label1_5.TabStop = False
        Me._label1_5.Text = "Workload Report File Name......."
        '
        '_label1_3
        '
        Me._label1_3.AcceptsReturn = True
        Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_3.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_3, CType(3, Short))
        Me._label1_3.Location = New System.Drawing.Point(376, 96)
        Me._label1_3.MaxLength = 80
        Me._label1_3.Name = "_label1_3"
        Me._label1_3.ReadOnly = True
        Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_3.Size = New System.Drawing.Size(129, 17)
        Me._label1_3.TabIndex = 7
        Me._label1_3.TabStop = False
        Me._label1_3.Text = "# Of CPUs (1-141)..........................."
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
        Me._label1_2.Location = New System.Drawing.Point(104, 96)
        Me._label1_2.MaxLength = 80
        Me._label1_2.Name = "_label1_2"
        Me._label1_2.ReadOnly = True
        Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_2.Size = New System.Drawing.Size(191, 17)
        Me._label1_2.TabIndex = 5
        Me._label1_2.TabStop = False
        Me._label1_2.Text = "CPU Speed...................................."
        '
        '_label1_1
        '
        Me._label1_1.AcceptsReturn = True
        Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_1.ForeColor = System.Drawing.Color.Red
        Me.label1.SetIndex(Me._label1_1, CType(1, Short))
        Me._label1_1.Location = New System.Drawing.Point(104, 72)
        Me._label1_1.MaxLength = 80
        Me._label1_1.Name = "_label1_1"
        Me._label1_1.ReadOnly = True
        Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_1.Size = New System.Drawing.Size(193, 17)
        Me._label1_1.TabIndex = 2
        Me._label1_1.TabStop = False
        Me._label1_1.Text = "CPU Description..........................."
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
        Me._label1_0.Location = New System.Drawing.Point(248, 8)
        Me._label1_0.MaxLength = 80
        Me._label1_0.Name = "_label1_0"
        Me._label1_0.ReadOnly = True
        Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_0.Size = New System.Drawing.Size(241, 17)
        Me._label1_0.TabIndex = 0
        Me._label1_0.TabStop = False
        Me._label1_0.Text = "Seven Steps to Building a Model"
        '
        'help
        '
        Me.help.BackColor = System.Drawing.SystemColors.Control
        Me.help.Cursor = System.Windows.Forms.Cursors.Default
        Me.help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.help.Location = New System.Drawing.Point(440, 512)
        Me.help.Name = "help"
        Me.help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.help.Size = New System.Drawing.Size(73, 33)
        Me.help.TabIndex = 30
        Me.help.Text = "Help"
        Me.help.UseVisualStyleBackColor = False
        '
        'cancel
        '
        Me.cancel.BackColor = System.Drawing.SystemColors.Control
        Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cancel.Location = New System.Drawing.Point(312, 512)
        Me.cancel.Name = "cancel"
        Me.cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancel.Size = New System.Drawing.Size(73, 33)
        Me.cancel.TabIndex = 29
        Me.cancel.Text = "Cancel"
        Me.cancel.UseVisualStyleBackColor = False
        '
        'numcpus
        '
        Me.numcpus.BackColor = System.Drawing.Color.White
        Me.numcpus.Cursor = System.Windows.Forms.Cursors.Default
        Me.numcpus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcpus.ForeColor = System.Drawing.Color.Blue
        Me.numcpus.Location = New System.Drawing.Point(512, 90)
        Me.numcpus.Name = "numcpus"
        Me.numcpus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numcpus.Size = New System.Drawing.Size(33, 22)
        Me.numcpus.TabIndex = 8
        Me.numcpus.Text = "Combo1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-3, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(820, 1)
        Me.Label2.TabIndex = 42
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-3, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(820, 1)
        Me.Label3.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(-3, 252)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(820, 1)
        Me.Label4.TabIndex = 44
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-3, 316)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(820, 1)
        Me.Label5.TabIndex = 45
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-3, 388)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(820, 1)
        Me.Label6.TabIndex = 46
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(-3, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(820, 1)
        Me.Label7.TabIndex = 47
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(-3, 468)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(820, 1)
        Me.Label8.TabIndex = 48
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(-3, 508)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(820, 1)
        Me.Label9.TabIndex = 49
        '
        'build2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(813, 578)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me._label1_11)
        Me.Controls.Add(Me._label1_10)
        Me.Controls.Add(Me.ireport)
        Me.Controls.Add(Me._label1_9)
        Me.Controls.Add(Me._label1_4)
        Me.Controls.Add(Me.zreport)
        Me.Controls.Add(Me.timlab)
        Me.Controls.Add(Me.datlab)
        Me.Controls.Add(Me.lpnlab)
        Me.Controls.Add(Me._label1_8)
        Me.Controls.Add(Me._label1_7)
        Me.Controls.Add(Me._label1_6)
        Me.Controls.Add(Me._label1_5)
        Me.Controls.Add(Me._label1_3)
        Me.Controls.Add(Me._label1_2)
        Me.Controls.Add(Me._label1_1)
        Me.Controls.Add(Me._label1_0)
        Me.Controls.Add(Me.help)
        Me.Controls.Add(Me.sel)
        Me.Controls.Add(Me.cancel)
        Me.Controls.Add(Me.selwkl)
        Me.Controls.Add(Me.seldatim)
        Me.Controls.Add(Me.wklreport)
        Me.Controls.Add(Me.cpureport)
        Me.Controls.Add(Me.cpu)
        Me.Controls.Add(Me.CPUSPEED)
        Me.Controls.Add(Me.cpudescr)
        Me.Controls.Add(Me.cputext)
        Me.Controls.Add(Me.numcpus)
        Me.Controls.Add(Me.wkltext)
        Me.Controls.Add(Me.zaaptext)
        Me.Controls.Add(Me.ziiptext)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(83, 72)
        Me.Name = "build2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Model Build Screen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Picture1.ResumeLayout(False)
        CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
#End Region 
End Class
