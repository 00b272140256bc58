<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class lpnote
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
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents cnum As System.Windows.Forms.TextBox
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents fnum As System.Windows.Forms.TextBox
	Public WithEvents inum As System.Windows.Forms.TextBox
	Public WithEvents znum As System.Windows.Forms.TextBox
	Public WithEvents gnum As System.Windows.Forms.TextBox
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(lpnote))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me.cnum = New System.Windows.Forms.TextBox
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me.fnum = New System.Windows.Forms.TextBox
		Me.inum = New System.Windows.Forms.TextBox
		Me.znum = New System.Windows.Forms.TextBox
		Me.gnum = New System.Windows.Forms.TextBox
		Me.OK = New System.Windows.Forms.Button
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me.Text = "Note"
		Me.ClientSize = New System.Drawing.Size(703, 423)
		Me.Location = New System.Drawing.Point(84, 90)
		Me.ControlBox = False
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Visible = False
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "lpnote"
		Me._label1_8.AutoSize = False
		Me._label1_8.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_8.ForeColor = System.Drawing.Color.Black
		Me._label1_8.Size = New System.Drawing.Size(145, 19)
		Me._label1_8.Location = New System.Drawing.Point(56, 288)
		Me._label1_8.ReadOnly = True
		Me._label1_8.MaxLength = 150
		Me._label1_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_8.TabIndex = 12
		Me._label1_8.TabStop = False
		Me._label1_8.Text = "Number of ICF CPs"
		Me._label1_8.AcceptsReturn = True
		Me._label1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_8.CausesValidation = True
		Me._label1_8.Enabled = True
		Me._label1_8.HideSelection = True
		Me._label1_8.Multiline = False
		Me._label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_8.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_8.Visible = True
		Me._label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_8.Name = "_label1_8"
		Me.cnum.AutoSize = False
		Me.cnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cnum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cnum.Size = New System.Drawing.Size(33, 19)
		Me.cnum.Location = New System.Drawing.Point(208, 288)
		Me.cnum.ReadOnly = True
		Me.cnum.TabIndex = 13
		Me.cnum.Text = "Text1"
		Me.cnum.AcceptsReturn = True
		Me.cnum.BackColor = System.Drawing.SystemColors.Window
		Me.cnum.CausesValidation = True
		Me.cnum.Enabled = True
		Me.cnum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnum.HideSelection = True
		Me.cnum.MaxLength = 0
		Me.cnum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnum.MultiLine = False
		Me.cnum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.cnum.TabStop = True
		Me.cnum.Visible = True
		Me.cnum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cnum.Name = "cnum"
		Me._label1_7.AutoSize = False
		Me._label1_7.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_7.ForeColor = System.Drawing.Color.Black
		Me._label1_7.Size = New System.Drawing.Size(145, 19)
		Me._label1_7.Location = New System.Drawing.Point(56, 264)
		Me._label1_7.ReadOnly = True
		Me._label1_7.MaxLength = 150
		Me._label1_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_7.TabIndex = 10
		Me._label1_7.TabStop = False
		Me._label1_7.Text = "Number of IFL CPs"
		Me._label1_7.AcceptsReturn = True
		Me._label1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_7.CausesValidation = True
		Me._label1_7.Enabled = True
		Me._label1_7.HideSelection = True
		Me._label1_7.Multiline = False
		Me._label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_7.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_7.Visible = True
		Me._label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_7.Name = "_label1_7"
		Me.fnum.AutoSize = False
		Me.fnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.fnum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fnum.Size = New System.Drawing.Size(33, 19)
		Me.fnum.Location = New System.Drawing.Point(208, 264)
		Me.fnum.ReadOnly = True
		Me.fnum.TabIndex = 11
		Me.fnum.Text = "Text1"
		Me.fnum.AcceptsReturn = True
		Me.fnum.BackColor = System.Drawing.SystemColors.Window
		Me.fnum.CausesValidation = True
		Me.fnum.Enabled = True
		Me.fnum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fnum.HideSelection = True
		Me.fnum.MaxLength = 0
		Me.fnum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fnum.MultiLine = False
		Me.fnum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fnum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.fnum.TabStop = True
		Me.fnum.Visible = True
		Me.fnum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.fnum.Name = "fnum"
		Me.inum.AutoSize = False
		Me.inum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.inum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.inum.Size = New System.Drawing.Size(33, 19)
		Me.inum.Location = New System.Drawing.Point(208, 240)
		Me.inum.ReadOnly = True
		Me.inum.TabIndex = 9
		Me.inum.Text = "Text1"
		Me.inum.AcceptsReturn = True
		Me.inum.BackColor = System.Drawing.SystemColors.Window
		Me.inum.CausesValidation = True
		Me.inum.Enabled = True
		Me.inum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.inum.HideSelection = True
		Me.inum.MaxLength = 0
		Me.inum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.inum.MultiLine = False
		Me.inum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.inum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.inum.TabStop = True
		Me.inum.Visible = True
		Me.inum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.inum.Name = "inum"
		Me.znum.AutoSize = False
		Me.znum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.znum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.znum.Size = New System.Drawing.Size(33, 19)
		Me.znum.Location = New System.Drawing.Point(208, 216)
		Me.znum.ReadOnly = True
		Me.znum.TabIndex = 7
		Me.znum.Text = "Text1"
		Me.znum.AcceptsReturn = True
		Me.znum.BackColor = System.Drawing.SystemColors.Window
		Me.znum.CausesValidation = True
		Me.znum.Enabled = True
		Me.znum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.znum.HideSelection = True
		Me.znum.MaxLength = 0
		Me.znum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.znum.MultiLine = False
		Me.znum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.znum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.znum.TabStop = True
		Me.znum.Visible = True
		Me.znum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.znum.Name = "znum"
		Me.gnum.AutoSize = False
		Me.gnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.gnum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.gnum.Size = New System.Drawing.Size(33, 19)
		Me.gnum.Location = New System.Drawing.Point(208, 192)
		Me.gnum.ReadOnly = True
		Me.gnum.TabIndex = 5
		Me.gnum.Text = "Text1"
		Me.gnum.AcceptsReturn = True
		Me.gnum.BackColor = System.Drawing.SystemColors.Window
		Me.gnum.CausesValidation = True
		Me.gnum.Enabled = True
		Me.gnum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gnum.HideSelection = True
		Me.gnum.MaxLength = 0
		Me.gnum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gnum.MultiLine = False
		Me.gnum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gnum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.gnum.TabStop = True
		Me.gnum.Visible = True
		Me.gnum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.gnum.Name = "gnum"
		Me.OK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.OK.Text = "OK"
		Me.OK.Size = New System.Drawing.Size(49, 33)
		Me.OK.Location = New System.Drawing.Point(272, 320)
		Me.OK.TabIndex = 14
		Me.OK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OK.BackColor = System.Drawing.SystemColors.Control
		Me.OK.CausesValidation = True
		Me.OK.Enabled = True
		Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OK.TabStop = True
		Me.OK.Name = "OK"
		Me._label1_6.AutoSize = False
		Me._label1_6.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me._label1_6.Size = New System.Drawing.Size(145, 19)
		Me._label1_6.Location = New System.Drawing.Point(56, 240)
		Me._label1_6.ReadOnly = True
		Me._label1_6.MaxLength = 150
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.TabIndex = 8
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Number of zIIP CPs"
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_6.CausesValidation = True
		Me._label1_6.Enabled = True
		Me._label1_6.HideSelection = True
		Me._label1_6.Multiline = False
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_6.Visible = True
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Name = "_label1_6"
		Me._label1_5.AutoSize = False
		Me._label1_5.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Black
		Me._label1_5.Size = New System.Drawing.Size(145, 19)
		Me._label1_5.Location = New System.Drawing.Point(56, 216)
		Me._label1_5.ReadOnly = True
		Me._label1_5.MaxLength = 150
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.TabIndex = 6
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "Number of zAAP CPs"
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_5.CausesValidation = True
		Me._label1_5.Enabled = True
		Me._label1_5.HideSelection = True
		Me._label1_5.Multiline = False
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_5.Visible = True
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Name = "_label1_5"
		Me._label1_4.AutoSize = False
		Me._label1_4.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Black
		Me._label1_4.Size = New System.Drawing.Size(145, 19)
		Me._label1_4.Location = New System.Drawing.Point(56, 192)
		Me._label1_4.ReadOnly = True
		Me._label1_4.MaxLength = 150
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.TabIndex = 4
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "Number of General CPs"
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_4.CausesValidation = True
		Me._label1_4.Enabled = True
		Me._label1_4.HideSelection = True
		Me._label1_4.Multiline = False
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_4.Visible = True
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Name = "_label1_4"
		Me._label1_3.AutoSize = False
		Me._label1_3.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Black
		Me._label1_3.Size = New System.Drawing.Size(153, 19)
		Me._label1_3.Location = New System.Drawing.Point(224, 24)
		Me._label1_3.ReadOnly = True
		Me._label1_3.MaxLength = 150
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.TabIndex = 0
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "< Processing Completed >"
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_3.CausesValidation = True
		Me._label1_3.Enabled = True
		Me._label1_3.HideSelection = True
		Me._label1_3.Multiline = False
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_3.Visible = True
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Name = "_label1_3"
		Me._label1_2.AutoSize = False
		Me._label1_2.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Red
		Me._label1_2.Size = New System.Drawing.Size(409, 19)
		Me._label1_2.Location = New System.Drawing.Point(56, 144)
		Me._label1_2.ReadOnly = True
		Me._label1_2.MaxLength = 150
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.TabIndex = 3
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "running on this Logical CEC."
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_2.CausesValidation = True
		Me._label1_2.Enabled = True
		Me._label1_2.HideSelection = True
		Me._label1_2.Multiline = False
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_2.Visible = True
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Name = "_label1_2"
		Me._label1_1.AutoSize = False
		Me._label1_1.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Red
		Me._label1_1.Size = New System.Drawing.Size(521, 19)
		Me._label1_1.Location = New System.Drawing.Point(56, 120)
		Me._label1_1.ReadOnly = True
		Me._label1_1.MaxLength = 150
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.TabIndex = 2
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "Use these CP counts when running the Workload Extract function against LPARs"
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_1.CausesValidation = True
		Me._label1_1.Enabled = True
		Me._label1_1.HideSelection = True
		Me._label1_1.Multiline = False
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_1.Visible = True
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Name = "_label1_1"
		Me._label1_0.AutoSize = False
		Me._label1_0.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
		Me._label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Red
		Me._label1_0.Size = New System.Drawing.Size(529, 19)
		Me._label1_0.Location = New System.Drawing.Point(56, 96)
		Me._label1_0.ReadOnly = True
		Me._label1_0.MaxLength = 150
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.TabIndex = 1
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "LPAR Extract found the following information regarding the number of physical CP" & _
		"s. "
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._label1_0.CausesValidation = True
		Me._label1_0.Enabled = True
		Me._label1_0.HideSelection = True
		Me._label1_0.Multiline = False
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._label1_0.Visible = True
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Name = "_label1_0"
		Me.Controls.Add(_label1_8)
		Me.Controls.Add(cnum)
		Me.Controls.Add(_label1_7)
		Me.Controls.Add(fnum)
		Me.Controls.Add(inum)
		Me.Controls.Add(znum)
		Me.Controls.Add(gnum)
		Me.Controls.Add(OK)
		Me.Controls.Add(_label1_6)
		Me.Controls.Add(_label1_5)
		Me.Controls.Add(_label1_4)
		Me.Controls.Add(_label1_3)
		Me.Controls.Add(_label1_2)
		Me.Controls.Add(_label1_1)
		Me.Controls.Add(_label1_0)
		Me.label1.SetIndex(_label1_8, CType(8, Short))
		Me.label1.SetIndex(_label1_7, CType(7, Short))
		Me.label1.SetIndex(_label1_6, CType(6, Short))
		Me.label1.SetIndex(_label1_5, CType(5, Short))
		Me.label1.SetIndex(_label1_4, CType(4, Short))
		Me.label1.SetIndex(_label1_3, CType(3, Short))
		Me.label1.SetIndex(_label1_2, CType(2, Short))
		Me.label1.SetIndex(_label1_1, CType(1, Short))
		Me.label1.SetIndex(_label1_0, CType(0, Short))
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
