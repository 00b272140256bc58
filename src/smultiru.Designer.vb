<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class smultiru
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
    Public WithEvents _mcnames_24 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_24 As System.Windows.Forms.Button
    Public WithEvents _label2_24 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_23 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_23 As System.Windows.Forms.Button
    Public WithEvents _label2_23 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_22 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_22 As System.Windows.Forms.Button
    Public WithEvents _label2_22 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_21 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_21 As System.Windows.Forms.Button
    Public WithEvents _label2_21 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_20 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_20 As System.Windows.Forms.Button
    Public WithEvents _label2_20 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_19 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_19 As System.Windows.Forms.Button
    Public WithEvents _label2_19 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_18 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_18 As System.Windows.Forms.Button
    Public WithEvents _label2_18 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_17 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_17 As System.Windows.Forms.Button
    Public WithEvents _label2_17 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_16 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_16 As System.Windows.Forms.Button
    Public WithEvents _label2_16 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_15 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_15 As System.Windows.Forms.Button
    Public WithEvents _label2_15 As System.Windows.Forms.TextBox
	Public WithEvents label1 As System.Windows.Forms.TextBox
	Public WithEvents _label2_0 As System.Windows.Forms.TextBox
	Public WithEvents _label2_1 As System.Windows.Forms.TextBox
	Public WithEvents _label2_2 As System.Windows.Forms.TextBox
	Public WithEvents _label2_3 As System.Windows.Forms.TextBox
	Public WithEvents _label2_4 As System.Windows.Forms.TextBox
	Public WithEvents _label2_5 As System.Windows.Forms.TextBox
	Public WithEvents _label2_6 As System.Windows.Forms.TextBox
	Public WithEvents _label2_7 As System.Windows.Forms.TextBox
	Public WithEvents _label2_8 As System.Windows.Forms.TextBox
	Public WithEvents _label2_9 As System.Windows.Forms.TextBox
	Public WithEvents _label2_10 As System.Windows.Forms.TextBox
	Public WithEvents _label2_11 As System.Windows.Forms.TextBox
	Public WithEvents _label2_12 As System.Windows.Forms.TextBox
	Public WithEvents _label2_13 As System.Windows.Forms.TextBox
	Public WithEvents _label2_14 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_14 As System.Windows.Forms.Button
    Public WithEvents _fileptr_13 As System.Windows.Forms.Button
    Public WithEvents _fileptr_12 As System.Windows.Forms.Button
    Public WithEvents _fileptr_11 As System.Windows.Forms.Button
    Public WithEvents _fileptr_10 As System.Windows.Forms.Button
    Public WithEvents _fileptr_9 As System.Windows.Forms.Button
    Public WithEvents _fileptr_8 As System.Windows.Forms.Button
    Public WithEvents _fileptr_7 As System.Windows.Forms.Button
    Public WithEvents _fileptr_6 As System.Windows.Forms.Button
    Public WithEvents _fileptr_5 As System.Windows.Forms.Button
    Public WithEvents _fileptr_4 As System.Windows.Forms.Button
    Public WithEvents _fileptr_3 As System.Windows.Forms.Button
    Public WithEvents _fileptr_2 As System.Windows.Forms.Button
    Public WithEvents _fileptr_1 As System.Windows.Forms.Button
    Public WithEvents _fileptr_0 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _mcnames_14 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_13 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_12 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_11 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_10 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_9 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_8 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_7 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_6 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_5 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_4 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_3 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_2 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_1 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_0 As System.Windows.Forms.TextBox
	Public WithEvents fileptr As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents mcnames As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    '**********************************************************************
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    '**********************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._mcnames_24 = New System.Windows.Forms.TextBox
		Me._fileptr_24 = New System.Windows.Forms.Button
		Me._label2_24 = New System.Windows.Forms.TextBox
		Me._mcnames_23 = New System.Windows.Forms.TextBox
		Me._fileptr_23 = New System.Windows.Forms.Button
		Me._label2_23 = New System.Windows.Forms.TextBox
		Me._mcnames_22 = New System.Windows.Forms.TextBox
		Me._fileptr_22 = New System.Windows.Forms.Button
		Me._label2_22 = New System.Windows.Forms.TextBox
		Me._mcnames_21 = New System.Windows.Forms.TextBox
		Me._fileptr_21 = New System.Windows.Forms.Button
		Me._label2_21 = New System.Windows.Forms.TextBox
		Me._mcnames_20 = New System.Windows.Forms.TextBox
		Me._fileptr_20 = New System.Windows.Forms.Button
		Me._label2_20 = New System.Windows.Forms.TextBox
		Me._mcnames_19 = New System.Windows.Forms.TextBox
		Me._fileptr_19 = New System.Windows.Forms.Button
		Me._label2_19 = New System.Windows.Forms.TextBox
		Me._mcnames_18 = New System.Windows.Forms.TextBox
		Me._fileptr_18 = New System.Windows.Forms.Button
		Me._label2_18 = New System.Windows.Forms.TextBox
		Me._mcnames_17 = New System.Windows.Forms.TextBox
		Me._fileptr_17 = New System.Windows.Forms.Button
		Me._label2_17 = New System.Windows.Forms.TextBox
		Me._mcnames_16 = New System.Windows.Forms.TextBox
		Me._fileptr_16 = New System.Windows.Forms.Button
		Me._label2_16 = New System.Windows.Forms.TextBox
		Me._mcnames_15 = New System.Windows.Forms.TextBox
		Me._fileptr_15 = New System.Windows.Forms.Button
		Me._label2_15 = New System.Windows.Forms.TextBox
		Me.label1 = New System.Windows.Forms.TextBox
		Me._label2_0 = New System.Windows.Forms.TextBox
		Me._label2_1 = New System.Windows.Forms.TextBox
		Me._label2_2 = New System.Windows.Forms.TextBox
		Me._label2_3 = New System.Windows.Forms.TextBox
		Me._label2_4 = New System.Windows.Forms.TextBox
		Me._label2_5 = New System.Windows.Forms.TextBox
		Me._label2_6 = New System.Windows.Forms.TextBox
		Me._label2_7 = New System.Windows.Forms.TextBox
		Me._label2_8 = New System.Windows.Forms.TextBox
		Me._label2_9 = New System.Windows.Forms.TextBox
		Me._label2_10 = New System.Windows.Forms.TextBox
		Me._label2_11 = New System.Windows.Forms.TextBox
		Me._label2_12 = New System.Windows.Forms.TextBox
		Me._label2_13 = New System.Windows.Forms.TextBox
		Me._label2_14 = New System.Windows.Forms.TextBox
		Me._fileptr_14 = New System.Windows.Forms.Button
		Me._fileptr_13 = New System.Windows.Forms.Button
		Me._fileptr_12 = New System.Windows.Forms.Button
		Me._fileptr_11 = New System.Windows.Forms.Button
		Me._fileptr_10 = New System.Windows.Forms.Button
		Me._fileptr_9 = New System.Windows.Forms.Button
		Me._fileptr_8 = New System.Windows.Forms.Button
		Me._fileptr_7 = New System.Windows.Forms.Button
		Me._fileptr_6 = New System.Windows.Forms.Button
		Me._fileptr_5 = New System.Windows.Forms.Button
		Me._fileptr_4 = New System.Windows.Forms.Button
		Me._fileptr_3 = New System.Windows.Forms.Button
		Me._fileptr_2 = New System.Windows.Forms.Button
		Me._fileptr_1 = New System.Windows.Forms.Button
		Me._fileptr_0 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me._mcnames_14 = New System.Windows.Forms.TextBox
		Me._mcnames_13 = New System.Windows.Forms.TextBox
		Me._mcnames_12 = New System.Windows.Forms.TextBox
		Me._mcnames_11 = New System.Windows.Forms.TextBox
		Me._mcnames_10 = New System.Windows.Forms.TextBox
		Me._mcnames_9 = New System.Windows.Forms.TextBox
		Me._mcnames_8 = New System.Windows.Forms.TextBox
		Me._mcnames_7 = New System.Windows.Forms.TextBox
		Me._mcnames_6 = New System.Windows.Forms.TextBox
		Me._mcnames_5 = New System.Windows.Forms.TextBox
		Me._mcnames_4 = New System.Windows.Forms.TextBox
		Me._mcnames_3 = New System.Windows.Forms.TextBox
		Me._mcnames_2 = New System.Windows.Forms.TextBox
		Me._mcnames_1 = New System.Windows.Forms.TextBox
		Me._mcnames_0 = New System.Windows.Forms.TextBox
		Me.fileptr = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.mcnames = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.fileptr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mcnames, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me._mcnames_24.AcceptsReturn = True
		Me._mcnames_24.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_24.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_24, CType(24, Short))
		Me._mcnames_24.Location = New System.Drawing.Point(72, 424)
		Me._mcnames_24.MaxLength = 0
		Me._mcnames_24.Name = "_mcnames_24"
		Me._mcnames_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_24.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_24.TabIndex = 85
		Me._mcnames_24.Text = "Text1"
		Me._fileptr_24.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_24, CType(24, Short))
		Me._fileptr_24.Location = New System.Drawing.Point(376, 424)
		Me._fileptr_24.Name = "_fileptr_24"
		Me._fileptr_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_24.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_24.TabIndex = 84
		Me._fileptr_24.Text = "S"
		Me._fileptr_24.UseVisualStyleBackColor = False
		Me._label2_24.AcceptsReturn = True
		Me._label2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_24.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_24.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_24.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_24, CType(24, Short))
		Me._label2_24.Location = New System.Drawing.Point(24, 424)
		Me._label2_24.MaxLength = 80
		Me._label2_24.Name = "_label2_24"
		Me._label2_24.ReadOnly = True
		Me._label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_24.Size = New System.Drawing.Size(33, 17)
		Me._label2_24.TabIndex = 83
		Me._label2_24.TabStop = False
		Me._label2_24.Text = "25"
		Me._label2_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_23.AcceptsReturn = True
		Me._mcnames_23.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_23.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_23, CType(23, Short))
		Me._mcnames_23.Location = New System.Drawing.Point(72, 408)
		Me._mcnames_23.MaxLength = 0
		Me._mcnames_23.Name = "_mcnames_23"
		Me._mcnames_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_23.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_23.TabIndex = 82
		Me._mcnames_23.Text = "Text1"
		Me._fileptr_23.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_23, CType(23, Short))
		Me._fileptr_23.Location = New System.Drawing.Point(376, 408)
		Me._fileptr_23.Name = "_fileptr_23"
		Me._fileptr_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_23.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_23.TabIndex = 81
		Me._fileptr_23.Text = "S"
		Me._fileptr_23.UseVisualStyleBackColor = False
		Me._label2_23.AcceptsReturn = True
		Me._label2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_23.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_23.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_23.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_23, CType(23, Short))
		Me._label2_23.Location = New System.Drawing.Point(24, 408)
		Me._label2_23.MaxLength = 80
		Me._label2_23.Name = "_label2_23"
		Me._label2_23.ReadOnly = True
		Me._label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_23.Size = New System.Drawing.Size(33, 17)
		Me._label2_23.TabIndex = 80
		Me._label2_23.TabStop = False
		Me._label2_23.Text = "24"
		Me._label2_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_22.AcceptsReturn = True
		Me._mcnames_22.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_22.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_22, CType(22, Short))
		Me._mcnames_22.Location = New System.Drawing.Point(72, 392)
		Me._mcnames_22.MaxLength = 0
		Me._mcnames_22.Name = "_mcnames_22"
		Me._mcnames_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_22.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_22.TabIndex = 79
		Me._mcnames_22.Text = "Text1"
		Me._fileptr_22.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_22, CType(22, Short))
		Me._fileptr_22.Location = New System.Drawing.Point(376, 392)
		Me._fileptr_22.Name = "_fileptr_22"
		Me._fileptr_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_22.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_22.TabIndex = 78
		Me._fileptr_22.Text = "S"
		Me._fileptr_22.UseVisualStyleBackColor = False
		Me._label2_22.AcceptsReturn = True
		Me._label2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_22.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_22.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_22.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_22, CType(22, Short))
		Me._label2_22.Location = New System.Drawing.Point(24, 392)
		Me._label2_22.MaxLength = 80
		Me._label2_22.Name = "_label2_22"
		Me._label2_22.ReadOnly = True
		Me._label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_22.Size = New System.Drawing.Size(33, 17)
		Me._label2_22.TabIndex = 77
		Me._label2_22.TabStop = False
		Me._label2_22.Text = "23"
		Me._label2_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_21.AcceptsReturn = True
		Me._mcnames_21.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_21.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_21, CType(21, Short))
		Me._mcnames_21.Location = New System.Drawing.Point(72, 376)
		Me._mcnames_21.MaxLength = 0
		Me._mcnames_21.Name = "_mcnames_21"
		Me._mcnames_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_21.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_21.TabIndex = 76
		Me._mcnames_21.Text = "Text1"
		Me._fileptr_21.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_21, CType(21, Short))
		Me._fileptr_21.Location = New System.Drawing.Point(376, 376)
		Me._fileptr_21.Name = "_fileptr_21"
		Me._fileptr_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_21.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_21.TabIndex = 75
		Me._fileptr_21.Text = "S"
		Me._fileptr_21.UseVisualStyleBackColor = False
		Me._label2_21.AcceptsReturn = True
		Me._label2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_21.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_21.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_21.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_21, CType(21, Short))
		Me._label2_21.Location = New System.Drawing.Point(24, 376)
		Me._label2_21.MaxLength = 80
		Me._label2_21.Name = "_label2_21"
		Me._label2_21.ReadOnly = True
		Me._label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_21.Size = New System.Drawing.Size(33, 17)
		Me._label2_21.TabIndex = 74
		Me._label2_21.TabStop = False
		Me._label2_21.Text = "22"
		Me._label2_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_20.AcceptsReturn = True
		Me._mcnames_20.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_20.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_20, CType(20, Short))
		Me._mcnames_20.Location = New System.Drawing.Point(72, 360)
		Me._mcnames_20.MaxLength = 0
		Me._mcnames_20.Name = "_mcnames_20"
		Me._mcnames_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_20.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_20.TabIndex = 73
		Me._mcnames_20.Text = "Text1"
		Me._fileptr_20.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_20, CType(20, Short))
		Me._fileptr_20.Location = New System.Drawing.Point(376, 360)
		Me._fileptr_20.Name = "_fileptr_20"
		Me._fileptr_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_20.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_20.TabIndex = 72
		Me._fileptr_20.Text = "S"
		Me._fileptr_20.UseVisualStyleBackColor = False
		Me._label2_20.AcceptsReturn = True
		Me._label2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_20.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_20.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_20.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_20, CType(20, Short))
		Me._label2_20.Location = New System.Drawing.Point(24, 360)
		Me._label2_20.MaxLength = 80
		Me._label2_20.Name = "_label2_20"
		Me._label2_20.ReadOnly = True
		Me._label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_20.Size = New System.Drawing.Size(33, 17)
		Me._label2_20.TabIndex = 71
		Me._label2_20.TabStop = False
		Me._label2_20.Text = "21"
		Me._label2_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_19.AcceptsReturn = True
		Me._mcnames_19.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_19.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_19, CType(19, Short))
		Me._mcnames_19.Location = New System.Drawing.Point(72, 344)
		Me._mcnames_19.MaxLength = 0
		Me._mcnames_19.Name = "_mcnames_19"
		Me._mcnames_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_19.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_19.TabIndex = 70
		Me._mcnames_19.Text = "Text1"
		Me._fileptr_19.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_19, CType(19, Short))
		Me._fileptr_19.Location = New System.Drawing.Point(376, 344)
		Me._fileptr_19.Name = "_fileptr_19"
		Me._fileptr_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_19.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_19.TabIndex = 69
		Me._fileptr_19.Text = "S"
		Me._fileptr_19.UseVisualStyleBackColor = False
		Me._label2_19.AcceptsReturn = True
		Me._label2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_19.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_19, CType(19, Short))
		Me._label2_19.Location = New System.Drawing.Point(24, 344)
		Me._label2_19.MaxLength = 80
		Me._label2_19.Name = "_label2_19"
		Me._label2_19.ReadOnly = True
		Me._label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_19.Size = New System.Drawing.Size(33, 17)
		Me._label2_19.TabIndex = 68
		Me._label2_19.TabStop = False
		Me._label2_19.Text = "20"
		Me._label2_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_18.AcceptsReturn = True
		Me._mcnames_18.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_18.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_18, CType(18, Short))
		Me._mcnames_18.Location = New System.Drawing.Point(72, 328)
		Me._mcnames_18.MaxLength = 0
		Me._mcnames_18.Name = "_mcnames_18"
		Me._mcnames_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_18.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_18.TabIndex = 67
		Me._mcnames_18.Text = "Text1"
		Me._fileptr_18.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_18, CType(18, Short))
		Me._fileptr_18.Location = New System.Drawing.Point(376, 328)
		Me._fileptr_18.Name = "_fileptr_18"
		Me._fileptr_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_18.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_18.TabIndex = 66
		Me._fileptr_18.Text = "S"
		Me._fileptr_18.UseVisualStyleBackColor = False
		Me._label2_18.AcceptsReturn = True
		Me._label2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_18.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_18, CType(18, Short))
		Me._label2_18.Location = New System.Drawing.Point(24, 328)
		Me._label2_18.MaxLength = 80
		Me._label2_18.Name = "_label2_18"
		Me._label2_18.ReadOnly = True
		Me._label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_18.Size = New System.Drawing.Size(33, 17)
		Me._label2_18.TabIndex = 65
		Me._label2_18.TabStop = False
		Me._label2_18.Text = "19"
		Me._label2_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_17.AcceptsReturn = True
		Me._mcnames_17.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_17.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_17, CType(17, Short))
		Me._mcnames_17.Location = New System.Drawing.Point(72, 312)
		Me._mcnames_17.MaxLength = 0
		Me._mcnames_17.Name = "_mcnames_17"
		Me._mcnames_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_17.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_17.TabIndex = 64
		Me._mcnames_17.Text = "Text1"
		Me._fileptr_17.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_17, CType(17, Short))
		Me._fileptr_17.Location = New System.Drawing.Point(376, 312)
		Me._fileptr_17.Name = "_fileptr_17"
		Me._fileptr_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_17.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_17.TabIndex = 63
		Me._fileptr_17.Text = "S"
		Me._fileptr_17.UseVisualStyleBackColor = False
		Me._label2_17.AcceptsReturn = True
		Me._label2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_17.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_17, CType(17, Short))
		Me._label2_17.Location = New System.Drawing.Point(24, 312)
		Me._label2_17.MaxLength = 80
		Me._label2_17.Name = "_label2_17"
		Me._label2_17.ReadOnly = True
		Me._label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_17.Size = New System.Drawing.Size(33, 17)
		Me._label2_17.TabIndex = 62
		Me._label2_17.TabStop = False
		Me._label2_17.Text = "18"
		Me._label2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_16.AcceptsReturn = True
		Me._mcnames_16.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_16.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_16, CType(16, Short))
		Me._mcnames_16.Location = New System.Drawing.Point(72, 296)
		Me._mcnames_16.MaxLength = 0
		Me._mcnames_16.Name = "_mcnames_16"
		Me._mcnames_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_16.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_16.TabIndex = 61
		Me._mcnames_16.Text = "Text1"
		Me._fileptr_16.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_16, CType(16, Short))
		Me._fileptr_16.Location = New System.Drawing.Point(376, 296)
		Me._fileptr_16.Name = "_fileptr_16"
		Me._fileptr_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_16.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_16.TabIndex = 60
		Me._fileptr_16.Text = "S"
		Me._fileptr_16.UseVisualStyleBackColor = False
		Me._label2_16.AcceptsReturn = True
		Me._label2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_16.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_16, CType(16, Short))
		Me._label2_16.Location = New System.Drawing.Point(24, 296)
		Me._label2_16.MaxLength = 80
		Me._label2_16.Name = "_label2_16"
		Me._label2_16.ReadOnly = True
		Me._label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_16.Size = New System.Drawing.Size(33, 17)
		Me._label2_16.TabIndex = 59
		Me._label2_16.TabStop = False
		Me._label2_16.Text = "17"
		Me._label2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._mcnames_15.AcceptsReturn = True
		Me._mcnames_15.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_15.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_15, CType(15, Short))
		Me._mcnames_15.Location = New System.Drawing.Point(72, 280)
		Me._mcnames_15.MaxLength = 0
		Me._mcnames_15.Name = "_mcnames_15"
		Me._mcnames_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_15.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_15.TabIndex = 58
		Me._mcnames_15.Text = "Text1"
		Me._fileptr_15.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_15, CType(15, Short))
		Me._fileptr_15.Location = New System.Drawing.Point(376, 280)
		Me._fileptr_15.Name = "_fileptr_15"
		Me._fileptr_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_15.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_15.TabIndex = 57
		Me._fileptr_15.Text = "S"
		Me._fileptr_15.UseVisualStyleBackColor = False
		Me._label2_15.AcceptsReturn = True
		Me._label2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_15.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_15, CType(15, Short))
		Me._label2_15.Location = New System.Drawing.Point(24, 280)
		Me._label2_15.MaxLength = 80
		Me._label2_15.Name = "_label2_15"
		Me._label2_15.ReadOnly = True
		Me._label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_15.Size = New System.Drawing.Size(33, 17)
		Me._label2_15.TabIndex = 56
		Me._label2_15.TabStop = False
		Me._label2_15.Text = "16"
		Me._label2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.label1.AcceptsReturn = True
		Me.label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.label1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.label1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label1.ForeColor = System.Drawing.Color.Black
		Me.label1.Location = New System.Drawing.Point(48, 8)
		Me.label1.MaxLength = 80
		Me.label1.Name = "label1"
		Me.label1.ReadOnly = True
		Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label1.Size = New System.Drawing.Size(433, 17)
		Me.label1.TabIndex = 0
		Me.label1.TabStop = False
		Me.label1.Text = "Enter up to 25 Configuration Files for Multiple Runs"
		Me._label2_0.AcceptsReturn = True
		Me._label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_0.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_0, CType(0, Short))
		Me._label2_0.Location = New System.Drawing.Point(24, 40)
		Me._label2_0.MaxLength = 80
		Me._label2_0.Name = "_label2_0"
		Me._label2_0.ReadOnly = True
		Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_0.Size = New System.Drawing.Size(33, 17)
		Me._label2_0.TabIndex = 55
		Me._label2_0.TabStop = False
		Me._label2_0.Text = "1"
		Me._label2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_1.AcceptsReturn = True
		Me._label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_1.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_1, CType(1, Short))
		Me._label2_1.Location = New System.Drawing.Point(24, 56)
		Me._label2_1.MaxLength = 80
		Me._label2_1.Name = "_label2_1"
		Me._label2_1.ReadOnly = True
		Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_1.Size = New System.Drawing.Size(33, 17)
		Me._label2_1.TabIndex = 54
		Me._label2_1.TabStop = False
		Me._label2_1.Text = "2"
		Me._label2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_2.AcceptsReturn = True
		Me._label2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_2.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_2, CType(2, Short))
		Me._label2_2.Location = New System.Drawing.Point(24, 72)
		Me._label2_2.MaxLength = 80
		Me._label2_2.Name = "_label2_2"
		Me._label2_2.ReadOnly = True
		Me._label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_2.Size = New System.Drawing.Size(33, 17)
		Me._label2_2.TabIndex = 53
		Me._label2_2.TabStop = False
		Me._label2_2.Text = "3"
		Me._label2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_3.AcceptsReturn = True
		Me._label2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_3.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_3, CType(3, Short))
		Me._label2_3.Location = New System.Drawing.Point(24, 88)
		Me._label2_3.MaxLength = 80
		Me._label2_3.Name = "_label2_3"
		Me._label2_3.ReadOnly = True
		Me._label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_3.Size = New System.Drawing.Size(33, 17)
		Me._label2_3.TabIndex = 52
		Me._label2_3.TabStop = False
		Me._label2_3.Text = "4"
		Me._label2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_4.AcceptsReturn = True
		Me._label2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_4.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_4, CType(4, Short))
		Me._label2_4.Location = New System.Drawing.Point(24, 104)
		Me._label2_4.MaxLength = 80
		Me._label2_4.Name = "_label2_4"
		Me._label2_4.ReadOnly = True
		Me._label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_4.Size = New System.Drawing.Size(33, 17)
		Me._label2_4.TabIndex = 51
		Me._label2_4.TabStop = False
		Me._label2_4.Text = "5"
		Me._label2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_5.AcceptsReturn = True
		Me._label2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_5.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_5, CType(5, Short))
		Me._label2_5.Location = New System.Drawing.Point(24, 120)
		Me._label2_5.MaxLength = 80
		Me._label2_5.Name = "_label2_5"
		Me._label2_5.ReadOnly = True
		Me._label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_5.Size = New System.Drawing.Size(33, 17)
		Me._label2_5.TabIndex = 50
		Me._label2_5.TabStop = False
		Me._label2_5.Text = "6"
		Me._label2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_6.AcceptsReturn = True
		Me._label2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_6.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_6, CType(6, Short))
		Me._label2_6.Location = New System.Drawing.Point(24, 136)
		Me._label2_6.MaxLength = 80
		Me._label2_6.Name = "_label2_6"
		Me._label2_6.ReadOnly = True
		Me._label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_6.Size = New System.Drawing.Size(33, 17)
		Me._label2_6.TabIndex = 49
		Me._label2_6.TabStop = False
		Me._label2_6.Text = "7"
		Me._label2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_7.AcceptsReturn = True
		Me._label2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_7.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_7, CType(7, Short))
		Me._label2_7.Location = New System.Drawing.Point(24, 152)
		Me._label2_7.MaxLength = 80
		Me._label2_7.Name = "_label2_7"
		Me._label2_7.ReadOnly = True
		Me._label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_7.Size = New System.Drawing.Size(33, 17)
		Me._label2_7.TabIndex = 48
		Me._label2_7.TabStop = False
		Me._label2_7.Text = "8"
		Me._label2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_8.AcceptsReturn = True
		Me._label2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_8.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_8, CType(8, Short))
		Me._label2_8.Location = New System.Drawing.Point(24, 168)
		Me._label2_8.MaxLength = 80
		Me._label2_8.Name = "_label2_8"
		Me._label2_8.ReadOnly = True
		Me._label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_8.Size = New System.Drawing.Size(33, 17)
		Me._label2_8.TabIndex = 47
		Me._label2_8.TabStop = False
		Me._label2_8.Text = "9"
		Me._label2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_9.AcceptsReturn = True
		Me._label2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_9.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_9, CType(9, Short))
		Me._label2_9.Location = New System.Drawing.Point(24, 184)
		Me._label2_9.MaxLength = 80
		Me._label2_9.Name = "_label2_9"
		Me._label2_9.ReadOnly = True
		Me._label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_9.Size = New System.Drawing.Size(33, 17)
		Me._label2_9.TabIndex = 46
		Me._label2_9.TabStop = False
		Me._label2_9.Text = "10"
		Me._label2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_10.AcceptsReturn = True
		Me._label2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_10.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_10, CType(10, Short))
		Me._label2_10.Location = New System.Drawing.Point(24, 200)
		Me._label2_10.MaxLength = 80
		Me._label2_10.Name = "_label2_10"
		Me._label2_10.ReadOnly = True
		Me._label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_10.Size = New System.Drawing.Size(33, 17)
		Me._label2_10.TabIndex = 45
		Me._label2_10.TabStop = False
		Me._label2_10.Text = "11"
		Me._label2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_11.AcceptsReturn = True
		Me._label2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_11.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_11, CType(11, Short))
		Me._label2_11.Location = New System.Drawing.Point(24, 216)
		Me._label2_11.MaxLength = 80
		Me._label2_11.Name = "_label2_11"
		Me._label2_11.ReadOnly = True
		Me._label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_11.Size = New System.Drawing.Size(33, 17)
		Me._label2_11.TabIndex = 44
		Me._label2_11.TabStop = False
		Me._label2_11.Text = "12"
		Me._label2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_12.AcceptsReturn = True
		Me._label2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_12.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_12, CType(12, Short))
		Me._label2_12.Location = New System.Drawing.Point(24, 232)
		Me._label2_12.MaxLength = 80
		Me._label2_12.Name = "_label2_12"
		Me._label2_12.ReadOnly = True
		Me._label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_12.Size = New System.Drawing.Size(33, 17)
		Me._label2_12.TabIndex = 43
		Me._label2_12.TabStop = False
		Me._label2_12.Text = "13"
		Me._label2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_13.AcceptsReturn = True
		Me._label2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_13.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_13, CType(13, Short))
		Me._label2_13.Location = New System.Drawing.Point(24, 248)
		Me._label2_13.MaxLength = 80
		Me._label2_13.Name = "_label2_13"
		Me._label2_13.ReadOnly = True
		Me._label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_13.Size = New System.Drawing.Size(33, 17)
		Me._label2_13.TabIndex = 42
		Me._label2_13.TabStop = False
		Me._label2_13.Text = "14"
		Me._label2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label2_14.AcceptsReturn = True
		Me._label2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label2_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_14.ForeColor = System.Drawing.Color.Black
		Me.label2.SetIndex(_label2_14, CType(14, Short))
		Me._label2_14.Location = New System.Drawing.Point(24, 264)
		Me._label2_14.MaxLength = 80
		Me._label2_14.Name = "_label2_14"
		Me._label2_14.ReadOnly = True
		Me._label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_14.Size = New System.Drawing.Size(33, 17)
		Me._label2_14.TabIndex = 41
		Me._label2_14.TabStop = False
		Me._label2_14.Text = "15"
		Me._label2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._fileptr_14.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_14, CType(14, Short))
		Me._fileptr_14.Location = New System.Drawing.Point(376, 264)
		Me._fileptr_14.Name = "_fileptr_14"
		Me._fileptr_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_14.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_14.TabIndex = 40
		Me._fileptr_14.Text = "S"
		Me._fileptr_14.UseVisualStyleBackColor = False
		Me._fileptr_13.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_13, CType(13, Short))
		Me._fileptr_13.Location = New System.Drawing.Point(376, 248)
		Me._fileptr_13.Name = "_fileptr_13"
		Me._fileptr_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_13.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_13.TabIndex = 39
		Me._fileptr_13.Text = "S"
		Me._fileptr_13.UseVisualStyleBackColor = False
		Me._fileptr_12.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_12, CType(12, Short))
		Me._fileptr_12.Location = New System.Drawing.Point(376, 232)
		Me._fileptr_12.Name = "_fileptr_12"
		Me._fileptr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_12.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_12.TabIndex = 38
		Me._fileptr_12.Text = "S"
		Me._fileptr_12.UseVisualStyleBackColor = False
		Me._fileptr_11.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_11, CType(11, Short))
		Me._fileptr_11.Location = New System.Drawing.Point(376, 216)
		Me._fileptr_11.Name = "_fileptr_11"
		Me._fileptr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_11.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_11.TabIndex = 37
		Me._fileptr_11.Text = "S"
		Me._fileptr_11.UseVisualStyleBackColor = False
		Me._fileptr_10.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_10, CType(10, Short))
		Me._fileptr_10.Location = New System.Drawing.Point(376, 200)
		Me._fileptr_10.Name = "_fileptr_10"
		Me._fileptr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_10.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_10.TabIndex = 36
		Me._fileptr_10.Text = "S"
		Me._fileptr_10.UseVisualStyleBackColor = False
		Me._fileptr_9.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_9, CType(9, Short))
		Me._fileptr_9.Location = New System.Drawing.Point(376, 184)
		Me._fileptr_9.Name = "_fileptr_9"
		Me._fileptr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_9.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_9.TabIndex = 35
		Me._fileptr_9.Text = "S"
		Me._fileptr_9.UseVisualStyleBackColor = False
		Me._fileptr_8.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_8, CType(8, Short))
		Me._fileptr_8.Location = New System.Drawing.Point(376, 168)
		Me._fileptr_8.Name = "_fileptr_8"
		Me._fileptr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_8.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_8.TabIndex = 34
		Me._fileptr_8.Text = "S"
		Me._fileptr_8.UseVisualStyleBackColor = False
		Me._fileptr_7.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_7, CType(7, Short))
		Me._fileptr_7.Location = New System.Drawing.Point(376, 152)
		Me._fileptr_7.Name = "_fileptr_7"
		Me._fileptr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_7.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_7.TabIndex = 33
		Me._fileptr_7.Text = "S"
		Me._fileptr_7.UseVisualStyleBackColor = False
		Me._fileptr_6.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_6, CType(6, Short))
		Me._fileptr_6.Location = New System.Drawing.Point(376, 136)
		Me._fileptr_6.Name = "_fileptr_6"
		Me._fileptr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_6.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_6.TabIndex = 32
		Me._fileptr_6.Text = "S"
		Me._fileptr_6.UseVisualStyleBackColor = False
		Me._fileptr_5.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_5, CType(5, Short))
		Me._fileptr_5.Location = New System.Drawing.Point(376, 120)
		Me._fileptr_5.Name = "_fileptr_5"
		Me._fileptr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_5.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_5.TabIndex = 31
		Me._fileptr_5.Text = "S"
		Me._fileptr_5.UseVisualStyleBackColor = False
		Me._fileptr_4.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_4, CType(4, Short))
		Me._fileptr_4.Location = New System.Drawing.Point(376, 104)
		Me._fileptr_4.Name = "_fileptr_4"
		Me._fileptr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_4.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_4.TabIndex = 30
		Me._fileptr_4.Text = "S"
		Me._fileptr_4.UseVisualStyleBackColor = False
		Me._fileptr_3.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_3, CType(3, Short))
		Me._fileptr_3.Location = New System.Drawing.Point(376, 88)
		Me._fileptr_3.Name = "_fileptr_3"
		Me._fileptr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_3.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_3.TabIndex = 29
		Me._fileptr_3.Text = "S"
		Me._fileptr_3.UseVisualStyleBackColor = False
		Me._fileptr_2.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_2, CType(2, Short))
		Me._fileptr_2.Location = New System.Drawing.Point(376, 72)
		Me._fileptr_2.Name = "_fileptr_2"
		Me._fileptr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_2.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_2.TabIndex = 28
		Me._fileptr_2.Text = "S"
		Me._fileptr_2.UseVisualStyleBackColor = False
		Me._fileptr_1.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_1, CType(1, Short))
		Me._fileptr_1.Location = New System.Drawing.Point(376, 56)
		Me._fileptr_1.Name = "_fileptr_1"
		Me._fileptr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_1.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_1.TabIndex = 27
		Me._fileptr_1.Text = "S"
		Me._fileptr_1.UseVisualStyleBackColor = False
		Me._fileptr_0.BackColor = System.Drawing.SystemColors.Control
		Me._fileptr_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._fileptr_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fileptr_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fileptr.SetIndex(_fileptr_0, CType(0, Short))
		Me._fileptr_0.Location = New System.Drawing.Point(376, 40)
		Me._fileptr_0.Name = "_fileptr_0"
		Me._fileptr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fileptr_0.Size = New System.Drawing.Size(17, 17)
		Me._fileptr_0.TabIndex = 26
		Me._fileptr_0.Text = "S"
		Me._fileptr_0.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(400, 480)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(73, 25)
		Me.Command2.TabIndex = 25
		Me.Command2.Text = "Cancel"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(288, 480)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.TabIndex = 24
		Me.Command1.Text = "Run"
		Me.Command1.UseVisualStyleBackColor = False
		Me._mcnames_14.AcceptsReturn = True
		Me._mcnames_14.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_14.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_14, CType(14, Short))
		Me._mcnames_14.Location = New System.Drawing.Point(72, 264)
		Me._mcnames_14.MaxLength = 0
		Me._mcnames_14.Name = "_mcnames_14"
		Me._mcnames_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_14.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_14.TabIndex = 23
		Me._mcnames_14.Text = "Text1"
		Me._mcnames_13.AcceptsReturn = True
		Me._mcnames_13.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_13.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_13, CType(13, Short))
		Me._mcnames_13.Location = New System.Drawing.Point(72, 248)
		Me._mcnames_13.MaxLength = 0
		Me._mcnames_13.Name = "_mcnames_13"
		Me._mcnames_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_13.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_13.TabIndex = 22
		Me._mcnames_13.Text = "Text1"
		Me._mcnames_12.AcceptsReturn = True
		Me._mcnames_12.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_12.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_12, CType(12, Short))
		Me._mcnames_12.Location = New System.Drawing.Point(72, 232)
		Me._mcnames_12.MaxLength = 0
		Me._mcnames_12.Name = "_mcnames_12"
		Me._mcnames_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_12.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_12.TabIndex = 21
		Me._mcnames_12.Text = "Text1"
		Me._mcnames_11.AcceptsReturn = True
		Me._mcnames_11.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_11.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_11, CType(11, Short))
		Me._mcnames_11.Location = New System.Drawing.Point(72, 216)
		Me._mcnames_11.MaxLength = 0
		Me._mcnames_11.Name = "_mcnames_11"
		Me._mcnames_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_11.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_11.TabIndex = 20
		Me._mcnames_11.Text = "Text1"
		Me._mcnames_10.AcceptsReturn = True
		Me._mcnames_10.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_10.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_10, CType(10, Short))
		Me._mcnames_10.Location = New System.Drawing.Point(72, 200)
		Me._mcnames_10.MaxLength = 0
		Me._mcnames_10.Name = "_mcnames_10"
		Me._mcnames_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_10.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_10.TabIndex = 19
		Me._mcnames_10.Text = "Text1"
		Me._mcnames_9.AcceptsReturn = True
		Me._mcnames_9.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_9.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_9, CType(9, Short))
		Me._mcnames_9.Location = New System.Drawing.Point(72, 184)
		Me._mcnames_9.MaxLength = 0
		Me._mcnames_9.Name = "_mcnames_9"
		Me._mcnames_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_9.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_9.TabIndex = 18
		Me._mcnames_9.Text = "Text1"
		Me._mcnames_8.AcceptsReturn = True
		Me._mcnames_8.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_8.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_8, CType(8, Short))
		Me._mcnames_8.Location = New System.Drawing.Point(72, 168)
		Me._mcnames_8.MaxLength = 0
		Me._mcnames_8.Name = "_mcnames_8"
		Me._mcnames_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_8.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_8.TabIndex = 17
		Me._mcnames_8.Text = "Text1"
		Me._mcnames_7.AcceptsReturn = True
		Me._mcnames_7.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_7.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_7, CType(7, Short))
		Me._mcnames_7.Location = New System.Drawing.Point(72, 152)
		Me._mcnames_7.MaxLength = 0
		Me._mcnames_7.Name = "_mcnames_7"
		Me._mcnames_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_7.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_7.TabIndex = 16
		Me._mcnames_7.Text = "Text1"
		Me._mcnames_6.AcceptsReturn = True
		Me._mcnames_6.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_6.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_6, CType(6, Short))
		Me._mcnames_6.Location = New System.Drawing.Point(72, 136)
		Me._mcnames_6.MaxLength = 0
		Me._mcnames_6.Name = "_mcnames_6"
		Me._mcnames_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_6.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_6.TabIndex = 15
		Me._mcnames_6.Text = "Text1"
		Me._mcnames_5.AcceptsReturn = True
		Me._mcnames_5.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_5.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_5, CType(5, Short))
		Me._mcnames_5.Location = New System.Drawing.Point(72, 120)
		Me._mcnames_5.MaxLength = 0
		Me._mcnames_5.Name = "_mcnames_5"
		Me._mcnames_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_5.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_5.TabIndex = 14
		Me._mcnames_5.Text = "Text1"
		Me._mcnames_4.AcceptsReturn = True
		Me._mcnames_4.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_4.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_4, CType(4, Short))
		Me._mcnames_4.Location = New System.Drawing.Point(72, 104)
		Me._mcnames_4.MaxLength = 0
		Me._mcnames_4.Name = "_mcnames_4"
		Me._mcnames_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_4.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_4.TabIndex = 13
		Me._mcnames_4.Text = "Text1"
		Me._mcnames_3.AcceptsReturn = True
		Me._mcnames_3.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_3.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_3, CType(3, Short))
		Me._mcnames_3.Location = New System.Drawing.Point(72, 88)
		Me._mcnames_3.MaxLength = 0
		Me._mcnames_3.Name = "_mcnames_3"
		Me._mcnames_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_3.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_3.TabIndex = 12
		Me._mcnames_3.Text = "Text1"
		Me._mcnames_2.AcceptsReturn = True
		Me._mcnames_2.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_2.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_2, CType(2, Short))
		Me._mcnames_2.Location = New System.Drawing.Point(72, 72)
		Me._mcnames_2.MaxLength = 0
		Me._mcnames_2.Name = "_mcnames_2"
		Me._mcnames_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_2.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_2.TabIndex = 11
		Me._mcnames_2.Text = "Text1"
		Me._mcnames_1.AcceptsReturn = True
		Me._mcnames_1.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_1.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_1, CType(1, Short))
		Me._mcnames_1.Location = New System.Drawing.Point(72, 56)
		Me._mcnames_1.MaxLength = 0
		Me._mcnames_1.Name = "_mcnames_1"
		Me._mcnames_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_1.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_1.TabIndex = 10
		Me._mcnames_1.Text = "Text1"
		Me._mcnames_0.AcceptsReturn = True
		Me._mcnames_0.BackColor = System.Drawing.SystemColors.Window
		Me._mcnames_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._mcnames_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mcnames_0.ForeColor = System.Drawing.Color.Blue
		Me.mcnames.SetIndex(_mcnames_0, CType(0, Short))
		Me._mcnames_0.Location = New System.Drawing.Point(72, 40)
		Me._mcnames_0.MaxLength = 0
		Me._mcnames_0.Name = "_mcnames_0"
		Me._mcnames_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mcnames_0.Size = New System.Drawing.Size(305, 19)
		Me._mcnames_0.TabIndex = 9
		Me._mcnames_0.Text = "Text1"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(807, 588)
		Me.Controls.Add(_mcnames_24)
		Me.Controls.Add(_fileptr_24)
		Me.Controls.Add(_label2_24)
		Me.Controls.Add(_mcnames_23)
		Me.Controls.Add(_fileptr_23)
		Me.Controls.Add(_label2_23)
		Me.Controls.Add(_mcnames_22)
		Me.Controls.Add(_fileptr_22)
		Me.Controls.Add(_label2_22)
		Me.Controls.Add(_mcnames_21)
		Me.Controls.Add(_fileptr_21)
		Me.Controls.Add(_label2_21)
		Me.Controls.Add(_mcnames_20)
		Me.Controls.Add(_fileptr_20)
		Me.Controls.Add(_label2_20)
		Me.Controls.Add(_mcnames_19)
		Me.Controls.Add(_fileptr_19)
		Me.Controls.Add(_label2_19)
		Me.Controls.Add(_mcnames_18)
		Me.Controls.Add(_fileptr_18)
		Me.Controls.Add(_label2_18)
		Me.Controls.Add(_mcnames_17)
		Me.Controls.Add(_fileptr_17)
		Me.Controls.Add(_label2_17)
		Me.Controls.Add(_mcnames_16)
		Me.Controls.Add(_fileptr_16)
		Me.Controls.Add(_label2_16)
		Me.Controls.Add(_mcnames_15)
		Me.Controls.Add(_fileptr_15)
		Me.Controls.Add(_label2_15)
		Me.Controls.Add(label1)
		Me.Controls.Add(_label2_0)
		Me.Controls.Add(_label2_1)
		Me.Controls.Add(_label2_2)
		Me.Controls.Add(_label2_3)
		Me.Controls.Add(_label2_4)
		Me.Controls.Add(_label2_5)
		Me.Controls.Add(_label2_6)
		Me.Controls.Add(_label2_7)
		Me.Controls.Add(_label2_8)
		Me.Controls.Add(_label2_9)
		Me.Controls.Add(_label2_10)
		Me.Controls.Add(_label2_11)
		Me.Controls.Add(_label2_12)
		Me.Controls.Add(_label2_13)
		Me.Controls.Add(_label2_14)
		Me.Controls.Add(_fileptr_14)
		Me.Controls.Add(_fileptr_13)
		Me.Controls.Add(_fileptr_12)
		Me.Controls.Add(_fileptr_11)
		Me.Controls.Add(_fileptr_10)
		Me.Controls.Add(_fileptr_9)
		Me.Controls.Add(_fileptr_8)
		Me.Controls.Add(_fileptr_7)
		Me.Controls.Add(_fileptr_6)
		Me.Controls.Add(_fileptr_5)
		Me.Controls.Add(_fileptr_4)
		Me.Controls.Add(_fileptr_3)
		Me.Controls.Add(_fileptr_2)
		Me.Controls.Add(_fileptr_1)
		Me.Controls.Add(_fileptr_0)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(_mcnames_14)
		Me.Controls.Add(_mcnames_13)
		Me.Controls.Add(_mcnames_12)
		Me.Controls.Add(_mcnames_11)
		Me.Controls.Add(_mcnames_10)
		Me.Controls.Add(_mcnames_9)
		Me.Controls.Add(_mcnames_8)
		Me.Controls.Add(_mcnames_7)
		Me.Controls.Add(_mcnames_6)
		Me.Controls.Add(_mcnames_5)
		Me.Controls.Add(_mcnames_4)
		Me.Controls.Add(_mcnames_3)
		Me.Controls.Add(_mcnames_2)
		Me.Controls.Add(_mcnames_1)
		Me.Controls.Add(_mcnames_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(5, 26)
		Me.Name = "smultiru"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Multiple Run Screen"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.fileptr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mcnames, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
