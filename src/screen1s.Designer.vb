<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class screen1s
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = mdistart
		mdistart.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			Static fTerminateCalled As Boolean
			If Not fTerminateCalled Then
				Form_Terminate_Renamed()
				fTerminateCalled = True
			End If
			If Not components Is Nothing Then components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents HiperY As System.Windows.Forms.RadioButton
	Public WithEvents HiperN As System.Windows.Forms.RadioButton
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents _label1_12 As System.Windows.Forms.TextBox
	Public WithEvents _label1_11 As System.Windows.Forms.TextBox
	Public WithEvents _label1_10 As System.Windows.Forms.TextBox
	Public WithEvents _label1_9 As System.Windows.Forms.TextBox
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents sel As System.Windows.Forms.Button
	Public WithEvents cpudescr As System.Windows.Forms.TextBox
	Public WithEvents ESRESP As System.Windows.Forms.TextBox
	Public WithEvents PGRESP As System.Windows.Forms.TextBox
	Public WithEvents CPUSPEED As System.Windows.Forms.TextBox
	Public WithEvents REPINTERV As System.Windows.Forms.TextBox
	Public WithEvents INTERVAL As System.Windows.Forms.TextBox
	Public WithEvents TOTIME As System.Windows.Forms.TextBox
	Public WithEvents TITLE As System.Windows.Forms.TextBox
	Public WithEvents numwkl As System.Windows.Forms.ComboBox
	Public WithEvents numlpars As System.Windows.Forms.ComboBox
	Public WithEvents numcpus As System.Windows.Forms.ComboBox
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sel = New System.Windows.Forms.Button
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.HiperY = New System.Windows.Forms.RadioButton
        Me.HiperN = New System.Windows.Forms.RadioButton
        Me._label1_12 = New System.Windows.Forms.TextBox
        Me._label1_11 = New System.Windows.Forms.TextBox
        Me._label1_10 = New System.Windows.Forms.TextBox
        Me._label1_9 = New System.Windows.Forms.TextBox
        Me._label1_8 = New System.Windows.Forms.TextBox
        Me._label1_7 = New System.Windows.Forms.TextBox
        Me._label1_6 = New System.Windows.Forms.TextBox
        Me._label1_5 = New System.Windows.Forms.TextBox
        Me._label1_4 = New System.Windows.Forms.TextBox
        Me._label1_3 = New System.Windows.Forms.TextBox
        Me._label1_2 = New System.Windows.Forms.TextBox
        Me._label1_1 = New System.Windows.Forms.TextBox
        Me.cpudescr = New System.Windows.Forms.TextBox
        Me.ESRESP = New System.Windows.Forms.TextBox
        Me.PGRESP = New System.Windows.Forms.TextBox
        Me.CPUSPEED = New System.Windows.Forms.TextBox
        Me.REPINTERV = New System.Windows.Forms.TextBox
        Me.INTERVAL = New System.Windows.Forms.TextBox
        Me.TOTIME = New System.Windows.Forms.TextBox
        Me.TITLE = New System.Windows.Forms.TextBox
        Me.numwkl = New System.Windows.Forms.ComboBox
        Me.numlpars = New System.Windows.Forms.ComboBox
        Me.numcpus = New System.Windows.Forms.ComboBox
        Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Picture1.SuspendLayout()
        CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sel
        '
        Me.sel.BackColor = System.Drawing.SystemColors.Control
        Me.sel.Cursor = System.Windows.Forms.Cursors.Default
        Me.sel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sel.Location = New System.Drawing.Point(661, 184)
        Me.sel.Name = "sel"
        Me.sel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sel.Size = New System.Drawing.Size(25, 25)
        Me.sel.TabIndex = 10
        Me.sel.Text = "S"
        Me.ToolTip1.SetToolTip(Me.sel, "Click or press Enter to Select Processor from selection table")
        Me.sel.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.HiperY)
        Me.Picture1.Controls.Add(Me.HiperN)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(240, 384)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(97, 33)
        Me.Picture1.TabIndex = 25
        '
        'HiperY
        '
        Me.HiperY.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HiperY.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiperY.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiperY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiperY.Location = New System.Drawing.Point(16, 8)
        Me.HiperY.Name = "HiperY"
        Me.HiperY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiperY.Size = New System.Drawing.Size(25, 13)
        Me.HiperY.TabIndex = 27
        Me.HiperY.TabStop = True
        Me.HiperY.Text = "Y"
        Me.HiperY.UseVisualStyleBackColor = False
        '
        'HiperN
        '
        Me.HiperN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HiperN.Checked = True
        Me.HiperN.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiperN.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiperN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiperN.Location = New System.Drawing.Point(48, 8)
        Me.HiperN.Name = "HiperN"
        Me.HiperN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiperN.Size = New System.Drawing.Size(33, 13)
        Me.HiperN.TabIndex = 26
        Me.HiperN.TabStop = True
        Me.HiperN.Text = "N"
        Me.HiperN.UseVisualStyleBackColor = False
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
        Me._label1_12.Location = New System.Drawing.Point(72, 384)
        Me._label1_12.MaxLength = 80
        Me._label1_12.Name = "_label1_12"
        Me._label1_12.ReadOnly = True
        Me._label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_12.Size = New System.Drawing.Size(153, 14)
        Me._label1_12.TabIndex = 24
        Me._label1_12.TabStop = False
        Me._label1_12.Text = "HiperDispatch:"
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
        Me._label1_11.Location = New System.Drawing.Point(384, 264)
        Me._label1_11.MaxLength = 80
        Me._label1_11.Name = "_label1_11"
        Me._label1_11.ReadOnly = True
        Me._label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_11.Size = New System.Drawing.Size(205, 14)
        Me._label1_11.TabIndex = 18
        Me._label1_11.TabStop = False
        Me._label1_11.Text = "E-Stor. Resp. Time (sec):"
        '
        '_label1_10
        '
        Me._label1_10.AcceptsReturn = True
        Me._label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_10.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_10, CType(10, Short))
        Me._label1_10.Location = New System.Drawing.Point(384, 224)
        Me._label1_10.MaxLength = 80
        Me._label1_10.Name = "_label1_10"
        Me._label1_10.ReadOnly = True
        Me._label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_10.Size = New System.Drawing.Size(145, 14)
        Me._label1_10.TabIndex = 14
        Me._label1_10.TabStop = False
        Me._label1_10.Text = "# Of CPUs (1-141):"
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
        Me._label1_9.Location = New System.Drawing.Point(72, 344)
        Me._label1_9.MaxLength = 80
        Me._label1_9.Name = "_label1_9"
        Me._label1_9.ReadOnly = True
        Me._label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_9.Size = New System.Drawing.Size(153, 14)
        Me._label1_9.TabIndex = 22
        Me._label1_9.TabStop = False
        Me._label1_9.Text = "# Of LPARS (0-60):"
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
        Me._label1_8.Location = New System.Drawing.Point(72, 304)
        Me._label1_8.MaxLength = 80
        Me._label1_8.Name = "_label1_8"
        Me._label1_8.ReadOnly = True
        Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_8.Size = New System.Drawing.Size(145, 14)
        Me._label1_8.TabIndex = 20
        Me._label1_8.TabStop = False
        Me._label1_8.Text = "# Of Workloads (1-40):"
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
        Me._label1_7.Location = New System.Drawing.Point(72, 264)
        Me._label1_7.MaxLength = 80
        Me._label1_7.Name = "_label1_7"
        Me._label1_7.ReadOnly = True
        Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_7.Size = New System.Drawing.Size(161, 14)
        Me._label1_7.TabIndex = 16
        Me._label1_7.TabStop = False
        Me._label1_7.Text = "Page Pack Resp. Time (sec):"
        '
        '_label1_6
        '
        Me._label1_6.AcceptsReturn = True
        Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_6.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_6, CType(6, Short))
        Me._label1_6.Location = New System.Drawing.Point(72, 224)
        Me._label1_6.MaxLength = 80
        Me._label1_6.Name = "_label1_6"
        Me._label1_6.ReadOnly = True
        Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_6.Size = New System.Drawing.Size(161, 14)
        Me._label1_6.TabIndex = 12
        Me._label1_6.TabStop = False
        Me._label1_6.Text = "CPU Speed (mips):"
        '
        '_label1_5
        '
        Me._label1_5.AcceptsReturn = True
        Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_5.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_5, CType(5, Short))
        Me._label1_5.Location = New System.Drawing.Point(72, 184)
        Me._label1_5.MaxLength = 80
        Me._label1_5.Name = "_label1_5"
        Me._label1_5.ReadOnly = True
        Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_5.Size = New System.Drawing.Size(153, 14)
        Me._label1_5.TabIndex = 8
        Me._label1_5.TabStop = False
        Me._label1_5.Text = "CPU Description:"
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
        Me._label1_4.Location = New System.Drawing.Point(72, 144)
        Me._label1_4.MaxLength = 80
        Me._label1_4.Name = "_label1_4"
        Me._label1_4.ReadOnly = True
        Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_4.Size = New System.Drawing.Size(161, 14)
        Me._label1_4.TabIndex = 6
        Me._label1_4.TabStop = False
        Me._label1_4.Text = "# Of Seconds Per Report:"
        '
        '_label1_3
        '
        Me._label1_3.AcceptsReturn = True
        Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1_3.ForeColor = System.Drawing.Color.Black
        Me.label1.SetIndex(Me._label1_3, CType(3, Short))
        Me._label1_3.Location = New System.Drawing.Point(72, 104)
        Me._label1_3.MaxLength = 80
        Me._label1_3.Name = "_label1_3"
        Me._label1_3.ReadOnly = True
        Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_3.Size = New System.Drawing.Size(153, 14)
        Me._label1_3.TabIndex = 4
        Me._label1_3.TabStop = False
        Me._label1_3.Text = "Time Interval (sec):"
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
        Me._label1_2.Location = New System.Drawing.Point(72, 64)
        Me._label1_2.MaxLength = 80
        Me._label1_2.Name = "_label1_2"
        Me._label1_2.ReadOnly = True
        Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_2.Size = New System.Drawing.Size(161, 14)
        Me._label1_2.TabIndex = 2
        Me._label1_2.TabStop = False
        Me._label1_2.Text = "Total Run Time (sec):"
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
        Me._label1_1.Location = New System.Drawing.Point(72, 24)
        Me._label1_1.MaxLength = 80
        Me._label1_1.Name = "_label1_1"
        Me._label1_1.ReadOnly = True
        Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label1_1.Size = New System.Drawing.Size(161, 14)
        Me._label1_1.TabIndex = 0
        Me._label1_1.TabStop = False
        Me._label1_1.Text = "Title For This Run:"
        '
        'cpudescr
        '
        Me.cpudescr.AcceptsReturn = True
        Me.cpudescr.BackColor = System.Drawing.SystemColors.Window
        Me.cpudescr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpudescr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpudescr.ForeColor = System.Drawing.Color.Blue
        Me.cpudescr.Location = New System.Drawing.Point(240, 184)
        Me.cpudescr.MaxLength = 40
        Me.cpudescr.Name = "cpudescr"
        Me.cpudescr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cpudescr.Size = New System.Drawing.Size(425, 21)
        Me.cpudescr.TabIndex = 9
        Me.cpudescr.Text = "Text1"
        '
        'ESRESP
        '
        Me.ESRESP.AcceptsReturn = True
        Me.ESRESP.BackColor = System.Drawing.SystemColors.Window
        Me.ESRESP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRESP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRESP.ForeColor = System.Drawing.Color.Blue
        Me.ESRESP.Location = New System.Drawing.Point(595, 264)
        Me.ESRESP.MaxLength = 8
        Me.ESRESP.Multiline = True
        Me.ESRESP.Name = "ESRESP"
        Me.ESRESP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRESP.Size = New System.Drawing.Size(91, 24)
        Me.ESRESP.TabIndex = 19
        Me.ESRESP.Text = "Text1"
        Me.ESRESP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PGRESP
        '
        Me.PGRESP.AcceptsReturn = True
        Me.PGRESP.BackColor = System.Drawing.SystemColors.Window
        Me.PGRESP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PGRESP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGRESP.ForeColor = System.Drawing.Color.Blue
        Me.PGRESP.Location = New System.Drawing.Point(240, 264)
        Me.PGRESP.MaxLength = 6
        Me.PGRESP.Multiline = True
        Me.PGRESP.Name = "PGRESP"
        Me.PGRESP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGRESP.Size = New System.Drawing.Size(65, 24)
        Me.PGRESP.TabIndex = 17
        Me.PGRESP.Text = "Text1"
        Me.PGRESP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CPUSPEED
        '
        Me.CPUSPEED.AcceptsReturn = True
        Me.CPUSPEED.BackColor = System.Drawing.SystemColors.Window
        Me.CPUSPEED.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CPUSPEED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSPEED.ForeColor = System.Drawing.Color.Blue
        Me.CPUSPEED.Location = New System.Drawing.Point(240, 227)
        Me.CPUSPEED.MaxLength = 8
        Me.CPUSPEED.Multiline = True
        Me.CPUSPEED.Name = "CPUSPEED"
        Me.CPUSPEED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CPUSPEED.Size = New System.Drawing.Size(65, 24)
        Me.CPUSPEED.TabIndex = 13
        Me.CPUSPEED.Text = "Text1"
        Me.CPUSPEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'REPINTERV
        '
        Me.REPINTERV.AcceptsReturn = True
        Me.REPINTERV.BackColor = System.Drawing.SystemColors.Window
        Me.REPINTERV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.REPINTERV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REPINTERV.ForeColor = System.Drawing.Color.Blue
        Me.REPINTERV.Location = New System.Drawing.Point(240, 144)
        Me.REPINTERV.MaxLength = 6
        Me.REPINTERV.Multiline = True
        Me.REPINTERV.Name = "REPINTERV"
        Me.REPINTERV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.REPINTERV.Size = New System.Drawing.Size(65, 24)
        Me.REPINTERV.TabIndex = 7
        Me.REPINTERV.Text = "Text1"
        Me.REPINTERV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'INTERVAL
        '
        Me.INTERVAL.AcceptsReturn = True
        Me.INTERVAL.BackColor = System.Drawing.SystemColors.Window
        Me.INTERVAL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.INTERVAL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INTERVAL.ForeColor = System.Drawing.Color.Blue
        Me.INTERVAL.Location = New System.Drawing.Point(240, 104)
        Me.INTERVAL.MaxLength = 6
        Me.INTERVAL.Multiline = True
        Me.INTERVAL.Name = "INTERVAL"
        Me.INTERVAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.INTERVAL.Size = New System.Drawing.Size(65, 24)
        Me.INTERVAL.TabIndex = 5
        Me.INTERVAL.Text = "Text1"
        Me.INTERVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTIME
        '
        Me.TOTIME.AcceptsReturn = True
        Me.TOTIME.BackColor = System.Drawing.SystemColors.Window
        Me.TOTIME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TOTIME.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTIME.ForeColor = System.Drawing.Color.Blue
        Me.TOTIME.Location = New System.Drawing.Point(240, 67)
        Me.TOTIME.MaxLength = 6
        Me.TOTIME.Multiline = True
        Me.TOTIME.Name = "TOTIME"
        Me.TOTIME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TOTIME.Size = New System.Drawing.Size(65, 24)
        Me.TOTIME.TabIndex = 3
        Me.TOTIME.Text = "Text12"
        Me.TOTIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TITLE
        '
        Me.TITLE.AcceptsReturn = True
        Me.TITLE.BackColor = System.Drawing.SystemColors.Window
        Me.TITLE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TITLE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLE.ForeColor = System.Drawing.Color.Blue
        Me.TITLE.Location = New System.Drawing.Point(240, 24)
        Me.TITLE.MaxLength = 60
        Me.TITLE.Name = "TITLE"
        Me.TITLE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TITLE.Size = New System.Drawing.Size(361, 21)
        Me.TITLE.TabIndex = 1
        Me.TITLE.Text = "Text1"
        '
        'numwkl
        '
        Me.numwkl.BackColor = System.Drawing.Color.White
        Me.numwkl.Cursor = System.Windows.Forms.Cursors.Default
        Me.numwkl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numwkl.ForeColor = System.Drawing.Color.Blue
        Me.numwkl.Location = New System.Drawing.Point(240, 304)
        Me.numwkl.Name = "numwkl"
        Me.numwkl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numwkl.Size = New System.Drawing.Size(33, 22)
        Me.numwkl.TabIndex = 21
        Me.numwkl.Text = "Combo1"
        '
        'numlpars
        '
        Me.numlpars.BackColor = System.Drawing.Color.White
        Me.numlpars.Cursor = System.Windows.Forms.Cursors.Default
        Me.numlpars.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numlpars.ForeColor = System.Drawing.Color.Blue
        Me.numlpars.Location = New System.Drawing.Point(240, 344)
        Me.numlpars.Name = "numlpars"
        Me.numlpars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numlpars.Size = New System.Drawing.Size(33, 22)
        Me.numlpars.TabIndex = 23
        Me.numlpars.Text = "Combo1"
        '
        'numcpus
        '
        Me.numcpus.BackColor = System.Drawing.Color.White
        Me.numcpus.Cursor = System.Windows.Forms.Cursors.Default
        Me.numcpus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcpus.ForeColor = System.Drawing.Color.Blue
        Me.numcpus.Location = New System.Drawing.Point(638, 222)
        Me.numcpus.Name = "numcpus"
        Me.numcpus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numcpus.Size = New System.Drawing.Size(48, 22)
        Me.numcpus.TabIndex = 15
        Me.numcpus.Text = "Combo1"
        '
        'screen1s
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(913, 526)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me._label1_12)
        Me.Controls.Add(Me._label1_11)
        Me.Controls.Add(Me._label1_10)
        Me.Controls.Add(Me._label1_9)
        Me.Controls.Add(Me._label1_8)
        Me.Controls.Add(Me._label1_7)
        Me.Controls.Add(Me._label1_6)
        Me.Controls.Add(Me._label1_5)
        Me.Controls.Add(Me._label1_4)
        Me.Controls.Add(Me._label1_3)
        Me.Controls.Add(Me._label1_2)
        Me.Controls.Add(Me._label1_1)
        Me.Controls.Add(Me.sel)
        Me.Controls.Add(Me.cpudescr)
        Me.Controls.Add(Me.ESRESP)
        Me.Controls.Add(Me.PGRESP)
        Me.Controls.Add(Me.CPUSPEED)
        Me.Controls.Add(Me.REPINTERV)
        Me.Controls.Add(Me.INTERVAL)
        Me.Controls.Add(Me.TOTIME)
        Me.Controls.Add(Me.TITLE)
        Me.Controls.Add(Me.numwkl)
        Me.Controls.Add(Me.numlpars)
        Me.Controls.Add(Me.numcpus)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(109, 88)
        Me.Name = "screen1s"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Configuration Definition Screen (1 of 3) "
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Picture1.ResumeLayout(False)
        CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
