<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class seltype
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
	Public WithEvents _label2_1 As System.Windows.Forms.TextBox
	Public WithEvents _label2_0 As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents swklname As System.Windows.Forms.TextBox
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(seltype))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._label2_1 = New System.Windows.Forms.TextBox
		Me._label2_0 = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.swklname = New System.Windows.Forms.TextBox
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Option3 = New System.Windows.Forms.RadioButton
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
		Me.Text = "Select Workload Type"
		Me.ClientSize = New System.Drawing.Size(575, 166)
		Me.Location = New System.Drawing.Point(190, 261)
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
		Me.Name = "seltype"
		Me._label2_1.AutoSize = False
		Me._label2_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
		Me._label2_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_1.ForeColor = System.Drawing.Color.Black
		Me._label2_1.Size = New System.Drawing.Size(297, 20)
		Me._label2_1.Location = New System.Drawing.Point(240, 16)
		Me._label2_1.ReadOnly = True
		Me._label2_1.MaxLength = 80
		Me._label2_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_1.TabIndex = 2
		Me._label2_1.TabStop = False
		Me._label2_1.Text = "Select Workload Type from Following Options"
		Me._label2_1.Visible = False
		Me._label2_1.AcceptsReturn = True
		Me._label2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label2_1.CausesValidation = True
		Me._label2_1.Enabled = True
		Me._label2_1.HideSelection = True
		Me._label2_1.Multiline = False
		Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_1.Name = "_label2_1"
		Me._label2_0.AutoSize = False
		Me._label2_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
		Me._label2_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label2_0.ForeColor = System.Drawing.Color.Black
		Me._label2_0.Size = New System.Drawing.Size(145, 20)
		Me._label2_0.Location = New System.Drawing.Point(24, 16)
		Me._label2_0.ReadOnly = True
		Me._label2_0.MaxLength = 80
		Me._label2_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label2_0.TabIndex = 0
		Me._label2_0.TabStop = False
		Me._label2_0.Text = "Workload (1-8 chars)"
		Me._label2_0.Visible = False
		Me._label2_0.AcceptsReturn = True
		Me._label2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label2_0.CausesValidation = True
		Me._label2_0.Enabled = True
		Me._label2_0.HideSelection = True
		Me._label2_0.Multiline = False
		Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label2_0.Name = "_label2_0"
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command2.Text = "Cancel"
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.Size = New System.Drawing.Size(57, 33)
		Me.Command2.Location = New System.Drawing.Point(112, 88)
		Me.Command2.TabIndex = 8
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.CausesValidation = True
		Me.Command2.Enabled = True
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.TabStop = True
		Me.Command2.Name = "Command2"
		Me.swklname.AutoSize = False
		Me.swklname.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.swklname.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
		Me.swklname.Size = New System.Drawing.Size(129, 20)
		Me.swklname.Location = New System.Drawing.Point(24, 40)
		Me.swklname.MaxLength = 8
		Me.swklname.TabIndex = 1
		Me.swklname.Text = "Text1"
		Me.swklname.AcceptsReturn = True
		Me.swklname.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.swklname.BackColor = System.Drawing.SystemColors.Window
		Me.swklname.CausesValidation = True
		Me.swklname.Enabled = True
		Me.swklname.HideSelection = True
		Me.swklname.ReadOnly = False
		Me.swklname.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.swklname.MultiLine = False
		Me.swklname.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.swklname.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.swklname.TabStop = True
		Me.swklname.Visible = True
		Me.swklname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.swklname.Name = "swklname"
		Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.Option1.Text = "(M) - Multi Tasking Workload"
		Me.Option1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option1.ForeColor = System.Drawing.Color.Red
		Me.Option1.Size = New System.Drawing.Size(201, 17)
		Me.Option1.Location = New System.Drawing.Point(264, 64)
		Me.Option1.TabIndex = 3
		Me.Option1.Checked = True
		Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option1.CausesValidation = True
		Me.Option1.Enabled = True
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option1.TabStop = True
		Me.Option1.Visible = True
		Me.Option1.Name = "Option1"
		Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.Option3.Text = "(B) - Batch Workload"
		Me.Option3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option3.ForeColor = System.Drawing.Color.Red
		Me.Option3.Size = New System.Drawing.Size(201, 17)
		Me.Option3.Location = New System.Drawing.Point(264, 128)
		Me.Option3.TabIndex = 5
		Me.Option3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option3.CausesValidation = True
		Me.Option3.Enabled = True
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option3.TabStop = True
		Me.Option3.Checked = False
		Me.Option3.Visible = True
		Me.Option3.Name = "Option3"
		Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.Option2.Text = "(S) - Single Tasking Workload"
		Me.Option2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option2.ForeColor = System.Drawing.Color.Red
		Me.Option2.Size = New System.Drawing.Size(209, 17)
		Me.Option2.Location = New System.Drawing.Point(264, 96)
		Me.Option2.TabIndex = 4
		Me.Option2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option2.CausesValidation = True
		Me.Option2.Enabled = True
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option2.TabStop = True
		Me.Option2.Checked = False
		Me.Option2.Visible = True
		Me.Option2.Name = "Option2"
		Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.Picture1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.Color.Red
		Me.Picture1.Size = New System.Drawing.Size(249, 97)
		Me.Picture1.Location = New System.Drawing.Point(248, 56)
		Me.Picture1.TabIndex = 7
		Me.Picture1.TabStop = False
		Me.Picture1.Dock = System.Windows.Forms.DockStyle.None
		Me.Picture1.CausesValidation = True
		Me.Picture1.Enabled = True
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Visible = True
		Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Name = "Picture1"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "OK"
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.Size = New System.Drawing.Size(57, 33)
		Me.Command1.Location = New System.Drawing.Point(24, 88)
		Me.Command1.TabIndex = 6
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.Controls.Add(_label2_1)
		Me.Controls.Add(_label2_0)
		Me.Controls.Add(Command2)
		Me.Controls.Add(swklname)
		Me.Controls.Add(Option1)
		Me.Controls.Add(Option3)
		Me.Controls.Add(Option2)
		Me.Controls.Add(Picture1)
		Me.Controls.Add(Command1)
		Me.label2.SetIndex(_label2_1, CType(1, Short))
		Me.label2.SetIndex(_label2_0, CType(0, Short))
		CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
