<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printquest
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
    Public WithEvents label1 As System.Windows.Forms.TextBox
    Public CommonDialog1Print As System.Windows.Forms.PrintDialog
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _proption_3 As System.Windows.Forms.RadioButton
    Public WithEvents fnnumeric As System.Windows.Forms.TextBox
    Public WithEvents _proption_2 As System.Windows.Forms.RadioButton
    Public WithEvents fntext As System.Windows.Forms.TextBox
    Public WithEvents _proption_1 As System.Windows.Forms.RadioButton
    Public WithEvents _proption_0 As System.Windows.Forms.RadioButton
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents proption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> private sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(printquest))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.label1 = New System.Windows.Forms.TextBox
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.CommonDialog1Print.PrinterSettings = New System.Drawing.Printing.PrinterSettings
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Picture1 = New System.Windows.Forms.Panel
        Me._proption_3 = New System.Windows.Forms.RadioButton
        Me.fnnumeric = New System.Windows.Forms.TextBox
        Me._proption_2 = New System.Windows.Forms.RadioButton
        Me.fntext = New System.Windows.Forms.TextBox
        Me._proption_1 = New System.Windows.Forms.RadioButton
        Me._proption_0 = New System.Windows.Forms.RadioButton
        Me.proption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.Picture1.SuspendLayout()
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.proption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Text = "Print Option Screen"
        Me.ClientSize = New System.Drawing.Size(584, 376)
        Me.Location = New System.Drawing.Point(83, 106)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "printquest"
        Me.label1.AutoSize = False
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Size = New System.Drawing.Size(353, 20)
        Me.label1.Location = New System.Drawing.Point(128, 48)
        Me.label1.ReadOnly = True
        Me.label1.MaxLength = 80
        Me.label1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.label1.TabIndex = 0
        Me.label1.TabStop = False
        Me.label1.Text = "Select Print Destination: Printer or File Name"
        Me.label1.AcceptsReturn = True
        Me.label1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.label1.CausesValidation = True
        Me.label1.Enabled = True
        Me.label1.HideSelection = True
        Me.label1.Multiline = False
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.label1.Visible = True
        Me.label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.label1.Name = "label1"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.Text = "Cancel"
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.Size = New System.Drawing.Size(81, 33)
        Me.Command2.Location = New System.Drawing.Point(336, 280)
        Me.Command2.TabIndex = 8
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "OK"
        Me.AcceptButton = Me.Command1
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.Size = New System.Drawing.Size(81, 33)
        Me.Command1.Location = New System.Drawing.Point(192, 280)
        Me.Command1.TabIndex = 7
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        Me.Picture1.Size = New System.Drawing.Size(513, 145)
        Me.Picture1.Location = New System.Drawing.Point(40, 112)
        Me.Picture1.TabIndex = 9
        Me.Picture1.TabStop = False
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.Dock = System.Windows.Forms.DockStyle.None
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.CausesValidation = True
        Me.Picture1.Enabled = True
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Visible = True
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Name = "Picture1"
        Me._proption_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_3.Text = "Disk File (text && numeric)"
        Me._proption_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._proption_3.Size = New System.Drawing.Size(177, 17)
        Me._proption_3.Location = New System.Drawing.Point(16, 112)
        Me._proption_3.TabIndex = 6
        Me._proption_3.Checked = True
        Me._proption_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_3.BackColor = System.Drawing.SystemColors.Control
        Me._proption_3.CausesValidation = True
        Me._proption_3.Enabled = True
        Me._proption_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._proption_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._proption_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._proption_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._proption_3.TabStop = True
        Me._proption_3.Visible = True
        Me._proption_3.Name = "_proption_3"
        Me.fnnumeric.AutoSize = False
        Me.fnnumeric.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fnnumeric.Size = New System.Drawing.Size(329, 25)
        Me.fnnumeric.Location = New System.Drawing.Point(152, 72)
        Me.fnnumeric.TabIndex = 5
        Me.fnnumeric.Text = "SIM.NUM"
        Me.fnnumeric.AcceptsReturn = True
        Me.fnnumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.fnnumeric.BackColor = System.Drawing.SystemColors.Window
        Me.fnnumeric.CausesValidation = True
        Me.fnnumeric.Enabled = True
        Me.fnnumeric.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fnnumeric.HideSelection = True
        Me.fnnumeric.ReadOnly = False
        Me.fnnumeric.MaxLength = 0
        Me.fnnumeric.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fnnumeric.Multiline = False
        Me.fnnumeric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fnnumeric.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fnnumeric.TabStop = True
        Me.fnnumeric.Visible = True
        Me.fnnumeric.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fnnumeric.Name = "fnnumeric"
        Me._proption_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_2.Text = "Disk File (numeric)"
        Me._proption_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._proption_2.Size = New System.Drawing.Size(129, 13)
        Me._proption_2.Location = New System.Drawing.Point(16, 80)
        Me._proption_2.TabIndex = 4
        Me._proption_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_2.BackColor = System.Drawing.SystemColors.Control
        Me._proption_2.CausesValidation = True
        Me._proption_2.Enabled = True
        Me._proption_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._proption_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._proption_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._proption_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._proption_2.TabStop = True
        Me._proption_2.Checked = False
        Me._proption_2.Visible = True
        Me._proption_2.Name = "_proption_2"
        Me.fntext.AutoSize = False
        Me.fntext.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fntext.Size = New System.Drawing.Size(329, 25)
        Me.fntext.Location = New System.Drawing.Point(152, 32)
        Me.fntext.TabIndex = 3
        Me.fntext.Text = "SIM.PRT"
        Me.fntext.AcceptsReturn = True
        Me.fntext.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.fntext.BackColor = System.Drawing.SystemColors.Window
        Me.fntext.CausesValidation = True
        Me.fntext.Enabled = True
        Me.fntext.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fntext.HideSelection = True
        Me.fntext.ReadOnly = False
        Me.fntext.MaxLength = 0
        Me.fntext.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fntext.Multiline = False
        Me.fntext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fntext.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fntext.TabStop = True
        Me.fntext.Visible = True
        Me.fntext.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fntext.Name = "fntext"
        Me._proption_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_1.Text = "Disk File (text)"
        Me._proption_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._proption_1.Size = New System.Drawing.Size(129, 17)
        Me._proption_1.Location = New System.Drawing.Point(16, 40)
        Me._proption_1.TabIndex = 2
        Me._proption_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_1.BackColor = System.Drawing.SystemColors.Control
        Me._proption_1.CausesValidation = True
        Me._proption_1.Enabled = True
        Me._proption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._proption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._proption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._proption_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._proption_1.TabStop = True
        Me._proption_1.Checked = False
        Me._proption_1.Visible = True
        Me._proption_1.Name = "_proption_1"
        Me._proption_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_0.Text = "Printer"
        Me._proption_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._proption_0.Size = New System.Drawing.Size(169, 17)
        Me._proption_0.Location = New System.Drawing.Point(16, 8)
        Me._proption_0.TabIndex = 1
        Me._proption_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._proption_0.BackColor = System.Drawing.SystemColors.Control
        Me._proption_0.CausesValidation = True
        Me._proption_0.Enabled = True
        Me._proption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._proption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._proption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._proption_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._proption_0.TabStop = True
        Me._proption_0.Checked = False
        Me._proption_0.Visible = True
        Me._proption_0.Name = "_proption_0"
        Me.Controls.Add(label1)
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command1)
        Me.Controls.Add(Picture1)
        Me.Picture1.Controls.Add(_proption_3)
        Me.Picture1.Controls.Add(fnnumeric)
        Me.Picture1.Controls.Add(_proption_2)
        Me.Picture1.Controls.Add(fntext)
        Me.Picture1.Controls.Add(_proption_1)
        Me.Picture1.Controls.Add(_proption_0)
        Me.proption.SetIndex(Me._proption_3, CType(3, Short))
        Me.proption.SetIndex(Me._proption_2, CType(2, Short))
        Me.proption.SetIndex(Me._proption_1, CType(1, Short))
        Me.proption.SetIndex(Me._proption_0, CType(0, Short))
        CType(Me.proption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Picture1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
