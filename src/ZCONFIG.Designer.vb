<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zconfig
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = mdistart
		mdistart.Show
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
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Picture3 As System.Windows.Forms.Panel
	Public WithEvents CPUSPEED As System.Windows.Forms.TextBox
	Public WithEvents cpudescr As System.Windows.Forms.TextBox
	Public WithEvents sel As System.Windows.Forms.Button
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents numcpus As System.Windows.Forms.ComboBox
	Public WithEvents numlpars As System.Windows.Forms.ComboBox
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.sel = New System.Windows.Forms.Button
Me._label1_5 = New System.Windows.Forms.TextBox
Me._label1_4 = New System.Windows.Forms.TextBox
Me.Picture3 = New System.Windows.Forms.Panel
Me.Option6 = New System.Windows.Forms.RadioButton
Me.Option5 = New System.Windows.Forms.RadioButton
Me.CPUSPEED = New System.Windows.Forms.TextBox
Me.cpudescr = New System.Windows.Forms.TextBox
Me._label1_1 = New System.Windows.Forms.TextBox
Me._label1_2 = New System.Windows.Forms.TextBox
Me._label1_3 = New System.Windows.Forms.TextBox
Me.Picture1 = New System.Windows.Forms.Panel
Me.Option2 = New System.Windows.Forms.RadioButton
Me.Option1 = New System.Windows.Forms.RadioButton
Me._label1_0 = New System.Windows.Forms.TextBox
Me.numcpus = New System.Windows.Forms.ComboBox
Me.numlpars = New System.Windows.Forms.ComboBox
Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
Me.Picture3.SuspendLayout()
Me.Picture1.SuspendLayout()
CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'sel
'
Me.sel.BackColor = System.Drawing.SystemColors.Control
Me.sel.Cursor = System.Windows.Forms.Cursors.Default
Me.sel.Enabled = False
Me.sel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.sel.ForeColor = System.Drawing.SystemColors.ControlText
Me.sel.Location = New System.Drawing.Point(536, 128)
Me.sel.Name = "sel"
Me.sel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.sel.Size = New System.Drawing.Size(17, 25)
Me.sel.TabIndex = 5
Me.sel.Text = "S"
Me.ToolTip1.SetToolTip(Me.sel, "Click or press Enter to Select Processor from selection table")
Me.sel.UseVisualStyleBackColor = False
'
'_label1_5
'
Me._label1_5.AcceptsReturn = True
Me._label1_5.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_5.Enabled = False
Me._label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_5.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_5, CType(5, Short))
Me._label1_5.Location = New System.Drawing.Point(72, 208)
Me._label1_5.MaxLength = 80
Me._label1_5.Name = "_label1_5"
Me._label1_5.ReadOnly = True
Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_5.Size = New System.Drawing.Size(145, 14)
Me._label1_5.TabIndex = 10
Me._label1_5.TabStop = False
Me._label1_5.Text = "# Of LPARS (0-60):"
'
'_label1_4
'
Me._label1_4.AcceptsReturn = True
Me._label1_4.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_4.Enabled = False
Me._label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_4.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_4, CType(4, Short))
Me._label1_4.Location = New System.Drawing.Point(104, 271)
Me._label1_4.MaxLength = 80
Me._label1_4.Name = "_label1_4"
Me._label1_4.ReadOnly = True
Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_4.Size = New System.Drawing.Size(113, 14)
Me._label1_4.TabIndex = 15
Me._label1_4.TabStop = False
Me._label1_4.Text = "IFAHonorPriority ="
'
'Picture3
'
Me.Picture3.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Picture3.Controls.Add(Me.Option6)
Me.Picture3.Controls.Add(Me.Option5)
Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
Me.Picture3.Enabled = False
Me.Picture3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Picture3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Picture3.Location = New System.Drawing.Point(224, 263)
Me.Picture3.Name = "Picture3"
Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Picture3.Size = New System.Drawing.Size(97, 33)
Me.Picture3.TabIndex = 20
'
'Option6
'
Me.Option6.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
Me.Option6.Enabled = False
Me.Option6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option6.Location = New System.Drawing.Point(48, 8)
Me.Option6.Name = "Option6"
Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option6.Size = New System.Drawing.Size(33, 13)
Me.Option6.TabIndex = 17
Me.Option6.TabStop = True
Me.Option6.Text = "N"
Me.Option6.UseVisualStyleBackColor = False
'
'Option5
'
Me.Option5.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Option5.Checked = True
Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
Me.Option5.Enabled = False
Me.Option5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option5.Location = New System.Drawing.Point(16, 8)
Me.Option5.Name = "Option5"
Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option5.Size = New System.Drawing.Size(25, 13)
Me.Option5.TabIndex = 16
Me.Option5.TabStop = True
Me.Option5.Text = "Y"
Me.Option5.UseVisualStyleBackColor = False
'
'CPUSPEED
'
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
Me.CPUSPEED.TabIndex = 7
Me.CPUSPEED.Text = "Text1"
Me.CPUSPEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'cpudescr
'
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
Me.cpudescr.Size = New System.Drawing.Size(313, 21)
Me.cpudescr.TabIndex = 4
Me.cpudescr.Text = "Text1"
'
'_label1_1
'
Me._label1_1.AcceptsReturn = True
Me._label1_1.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_1.Enabled = False
Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_1.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_1, CType(1, Short))
Me._label1_1.Location = New System.Drawing.Point(72, 128)
Me._label1_1.MaxLength = 80
Me._label1_1.Name = "_label1_1"
Me._label1_1.ReadOnly = True
Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_1.Size = New System.Drawing.Size(145, 14)
Me._label1_1.TabIndex = 3
Me._label1_1.TabStop = False
Me._label1_1.Text = "ZAAP CPU Description:"
'
'_label1_2
'
Me._label1_2.AcceptsReturn = True
Me._label1_2.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_2.Enabled = False
Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_2.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_2, CType(2, Short))
Me._label1_2.Location = New System.Drawing.Point(72, 168)
Me._label1_2.MaxLength = 80
Me._label1_2.Name = "_label1_2"
Me._label1_2.ReadOnly = True
Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_2.Size = New System.Drawing.Size(137, 14)
Me._label1_2.TabIndex = 6
Me._label1_2.TabStop = False
Me._label1_2.Text = "CPU Speed (mips):"
'
'_label1_3
'
Me._label1_3.AcceptsReturn = True
Me._label1_3.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_3.Enabled = False
Me._label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_3.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_3, CType(3, Short))
Me._label1_3.Location = New System.Drawing.Point(392, 168)
Me._label1_3.MaxLength = 80
Me._label1_3.Name = "_label1_3"
Me._label1_3.ReadOnly = True
Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_3.Size = New System.Drawing.Size(121, 14)
Me._label1_3.TabIndex = 8
Me._label1_3.TabStop = False
Me._label1_3.Text = "# Of CPUs (1-101):"
'
'Picture1
'
Me.Picture1.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
Me.Picture1.TabIndex = 18
'
'Option2
'
Me.Option2.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Option2.Checked = True
Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
Me.Option2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option2.Location = New System.Drawing.Point(48, 8)
Me.Option2.Name = "Option2"
Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option2.Size = New System.Drawing.Size(33, 13)
Me.Option2.TabIndex = 2
Me.Option2.TabStop = True
Me.Option2.Text = "N"
Me.Option2.UseVisualStyleBackColor = False
'
'Option1
'
Me.Option1.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
Me.Option1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option1.Location = New System.Drawing.Point(16, 8)
Me.Option1.Name = "Option1"
Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option1.Size = New System.Drawing.Size(25, 13)
Me.Option1.TabIndex = 1
Me.Option1.TabStop = True
Me.Option1.Text = "Y"
Me.Option1.UseVisualStyleBackColor = False
'
'_label1_0
'
Me._label1_0.AcceptsReturn = True
Me._label1_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
Me._label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._label1_0.ForeColor = System.Drawing.Color.Black
Me.label1.SetIndex(Me._label1_0, CType(0, Short))
Me._label1_0.Location = New System.Drawing.Point(72, 56)
Me._label1_0.MaxLength = 80
Me._label1_0.Name = "_label1_0"
Me._label1_0.ReadOnly = True
Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._label1_0.Size = New System.Drawing.Size(145, 14)
Me._label1_0.TabIndex = 0
Me._label1_0.TabStop = False
Me._label1_0.Text = "ZAAP CPs are available"
'
'numcpus
'
Me.numcpus.BackColor = System.Drawing.Color.White
Me.numcpus.Cursor = System.Windows.Forms.Cursors.Default
Me.numcpus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.numcpus.ForeColor = System.Drawing.Color.Blue
Me.numcpus.Location = New System.Drawing.Point(520, 168)
Me.numcpus.Name = "numcpus"
Me.numcpus.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.numcpus.Size = New System.Drawing.Size(33, 22)
Me.numcpus.TabIndex = 9
Me.numcpus.Text = "Combo1"
'
'numlpars
'
Me.numlpars.BackColor = System.Drawing.Color.White
Me.numlpars.Cursor = System.Windows.Forms.Cursors.Default
Me.numlpars.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.numlpars.ForeColor = System.Drawing.Color.Blue
Me.numlpars.Location = New System.Drawing.Point(224, 208)
Me.numlpars.Name = "numlpars"
Me.numlpars.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.numlpars.Size = New System.Drawing.Size(33, 22)
Me.numlpars.TabIndex = 11
Me.numlpars.Text = "Combo1"
'
'zconfig
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromARGB(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(813, 588)
Me.Controls.Add(Me._label1_5)
Me.Controls.Add(Me._label1_4)
Me.Controls.Add(Me.Picture3)
Me.Controls.Add(Me.CPUSPEED)
Me.Controls.Add(Me.cpudescr)
Me.Controls.Add(Me.sel)
Me.Controls.Add(Me._label1_1)
Me.Controls.Add(Me._label1_2)
Me.Controls.Add(Me._label1_3)
Me.Controls.Add(Me.Picture1)
Me.Controls.Add(Me._label1_0)
Me.Controls.Add(Me.numcpus)
Me.Controls.Add(Me.numlpars)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ForeColor = System.Drawing.SystemColors.WindowText
Me.Location = New System.Drawing.Point(9, 22)
Me.Name = "zconfig"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
Me.Text = "ZAAP Configuration Screen"
Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
Me.Picture3.ResumeLayout(False)
Me.Picture1.ResumeLayout(False)
CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region 
End Class
