<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WKLDSEL
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		AddHandler Command1.Click, AddressOf Command1_Click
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
    Public WithEvents tcpbsy As System.Windows.Forms.TextBox
    Public WithEvents tmsel As System.Windows.Forms.TextBox
    Public WithEvents lcpbsy As System.Windows.Forms.TextBox
    Public WithEvents dtsel As System.Windows.Forms.TextBox
    Public WithEvents _label2_4 As System.Windows.Forms.TextBox
    Public WithEvents _label2_3 As System.Windows.Forms.TextBox
    Public WithEvents _label2_2 As System.Windows.Forms.TextBox
    Public WithEvents _label2_1 As System.Windows.Forms.TextBox
    Public WithEvents _label2_0 As System.Windows.Forms.TextBox
    Public WithEvents Help As System.Windows.Forms.Button
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CommonDialog1Font As System.Windows.Forms.FontDialog
	Public CommonDialog1Color As System.Windows.Forms.ColorDialog
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.tcpbsy = New System.Windows.Forms.TextBox
        Me.tmsel = New System.Windows.Forms.TextBox
        Me.lcpbsy = New System.Windows.Forms.TextBox
        Me.dtsel = New System.Windows.Forms.TextBox
        Me._label2_4 = New System.Windows.Forms.TextBox
        Me._label2_3 = New System.Windows.Forms.TextBox
        Me._label2_2 = New System.Windows.Forms.TextBox
        Me._label2_1 = New System.Windows.Forms.TextBox
        Me._label2_0 = New System.Windows.Forms.TextBox
        Me.Help = New System.Windows.Forms.Button
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.dgvWklds = New System.Windows.Forms.DataGridView
        CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWklds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(264, 512)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(65, 33)
        Me.Command3.TabIndex = 11
        Me.Command3.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.Command3, "Print a copy of this Workload Analysis form to Printer or Disk")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(376, 512)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(65, 33)
        Me.Command2.TabIndex = 12
        Me.Command2.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Command2, "Return to Primary Build Screen")
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(152, 512)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(65, 33)
        Me.Command1.TabIndex = 10
        Me.Command1.Text = "Build"
        Me.ToolTip1.SetToolTip(Me.Command1, "Builds the Model from Selected Workloads")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'tcpbsy
        '
        Me.tcpbsy.AcceptsReturn = True
        Me.tcpbsy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tcpbsy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tcpbsy.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcpbsy.ForeColor = System.Drawing.Color.Blue
        Me.tcpbsy.Location = New System.Drawing.Point(544, 32)
        Me.tcpbsy.MaxLength = 0
        Me.tcpbsy.Name = "tcpbsy"
        Me.tcpbsy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tcpbsy.Size = New System.Drawing.Size(113, 19)
        Me.tcpbsy.TabIndex = 7
        Me.tcpbsy.TabStop = False
        Me.tcpbsy.Text = "Text1"
        '
        'tmsel
        '
        Me.tmsel.AcceptsReturn = True
        Me.tmsel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tmsel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tmsel.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmsel.ForeColor = System.Drawing.Color.Blue
        Me.tmsel.Location = New System.Drawing.Point(544, 8)
        Me.tmsel.MaxLength = 0
        Me.tmsel.Name = "tmsel"
        Me.tmsel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tmsel.Size = New System.Drawing.Size(113, 19)
        Me.tmsel.TabIndex = 3
        Me.tmsel.TabStop = False
        Me.tmsel.Text = "Text1"
        '
        'lcpbsy
        '
        Me.lcpbsy.AcceptsReturn = True
        Me.lcpbsy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lcpbsy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lcpbsy.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcpbsy.ForeColor = System.Drawing.Color.Blue
        Me.lcpbsy.Location = New System.Drawing.Point(176, 32)
        Me.lcpbsy.MaxLength = 0
        Me.lcpbsy.Name = "lcpbsy"
        Me.lcpbsy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lcpbsy.Size = New System.Drawing.Size(113, 19)
        Me.lcpbsy.TabIndex = 5
        Me.lcpbsy.TabStop = False
        Me.lcpbsy.Text = "Text1"
        '
        'dtsel
        '
        Me.dtsel.AcceptsReturn = True
        Me.dtsel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtsel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtsel.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtsel.ForeColor = System.Drawing.Color.Blue
        Me.dtsel.Location = New System.Drawing.Point(176, 8)
        Me.dtsel.MaxLength = 0
        Me.dtsel.Name = "dtsel"
        Me.dtsel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtsel.Size = New System.Drawing.Size(113, 19)
        Me.dtsel.TabIndex = 1
        Me.dtsel.TabStop = False
        Me.dtsel.Text = "Text1"
        '
        '_label2_4
        '
        Me._label2_4.AcceptsReturn = True
        Me._label2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label2_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label2_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2_4.ForeColor = System.Drawing.Color.Red
        Me.label2.SetIndex(Me._label2_4, CType(4, Short))
        Me._label2_4.Location = New System.Drawing.Point(120, 64)
        Me._label2_4.MaxLength = 100
        Me._label2_4.Name = "_label2_4"
        Me._label2_4.ReadOnly = True
        Me._label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_4.Size = New System.Drawing.Size(873, 17)
        Me._label2_4.TabIndex = 8
        Me._label2_4.TabStop = False
        Me._label2_4.Text = "Double click anywhere on row to select Workloads to Model...After all Workloads s" & _
            "elected, click on Build."
        '
        '_label2_3
        '
        Me._label2_3.AcceptsReturn = True
        Me._label2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label2_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label2_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2_3.ForeColor = System.Drawing.Color.Black
        Me.label2.SetIndex(Me._label2_3, CType(3, Short))
        Me._label2_3.Location = New System.Drawing.Point(368, 32)
        Me._label2_3.MaxLength = 80
        Me._label2_3.Name = "_label2_3"
        Me._label2_3.ReadOnly = True
        Me._label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_3.Size = New System.Drawing.Size(169, 17)
        Me._label2_3.TabIndex = 6
        Me._label2_3.TabStop = False
        Me._label2_3.Text = "Total Processor % Busy"
        '
        '_label2_2
        '
        Me._label2_2.AcceptsReturn = True
        Me._label2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label2_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label2_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2_2.ForeColor = System.Drawing.Color.Black
        Me.label2.SetIndex(Me._label2_2, CType(2, Short))
        Me._label2_2.Location = New System.Drawing.Point(368, 8)
        Me._label2_2.MaxLength = 80
        Me._label2_2.Name = "_label2_2"
        Me._label2_2.ReadOnly = True
        Me._label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_2.Size = New System.Drawing.Size(113, 17)
        Me._label2_2.TabIndex = 2
        Me._label2_2.TabStop = False
        Me._label2_2.Text = "Time Selected"
        '
        '_label2_1
        '
        Me._label2_1.AcceptsReturn = True
        Me._label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label2_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label2_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2_1.ForeColor = System.Drawing.Color.Black
        Me.label2.SetIndex(Me._label2_1, CType(1, Short))
        Me._label2_1.Location = New System.Drawing.Point(8, 32)
        Me._label2_1.MaxLength = 80
        Me._label2_1.Name = "_label2_1"
        Me._label2_1.ReadOnly = True
        Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_1.Size = New System.Drawing.Size(161, 17)
        Me._label2_1.TabIndex = 4
        Me._label2_1.TabStop = False
        Me._label2_1.Text = "CPU % Busy this Image"
        '
        '_label2_0
        '
        Me._label2_0.AcceptsReturn = True
        Me._label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._label2_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._label2_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2_0.ForeColor = System.Drawing.Color.Black
        Me.label2.SetIndex(Me._label2_0, CType(0, Short))
        Me._label2_0.Location = New System.Drawing.Point(8, 8)
        Me._label2_0.MaxLength = 80
        Me._label2_0.Name = "_label2_0"
        Me._label2_0.ReadOnly = True
        Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_0.Size = New System.Drawing.Size(113, 17)
        Me._label2_0.TabIndex = 0
        Me._label2_0.TabStop = False
        Me._label2_0.Text = "Date Selected"
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.SystemColors.Control
        Me.Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help.Location = New System.Drawing.Point(488, 512)
        Me.Help.Name = "Help"
        Me.Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Help.Size = New System.Drawing.Size(73, 33)
        Me.Help.TabIndex = 13
        Me.Help.Text = "Help"
        Me.Help.UseVisualStyleBackColor = False
        '
        'dgvWklds
        '
        Me.dgvWklds.AllowUserToAddRows = False
        Me.dgvWklds.AllowUserToDeleteRows = False
        Me.dgvWklds.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvWklds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWklds.Location = New System.Drawing.Point(12, 91)
        Me.dgvWklds.Name = "dgvWklds"
        Me.dgvWklds.ReadOnly = True
        Me.dgvWklds.RowHeadersVisible = False
        Me.dgvWklds.RowTemplate.Height = 24
        Me.dgvWklds.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWklds.Size = New System.Drawing.Size(955, 389)
        Me.dgvWklds.TabIndex = 14
        '
        'WKLDSEL
        '
        Me.AcceptButton = Me.Command3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1054, 579)
        Me.Controls.Add(Me.dgvWklds)
        Me.Controls.Add(Me.tcpbsy)
        Me.Controls.Add(Me.tmsel)
        Me.Controls.Add(Me.lcpbsy)
        Me.Controls.Add(Me.dtsel)
        Me.Controls.Add(Me._label2_4)
        Me.Controls.Add(Me._label2_3)
        Me.Controls.Add(Me._label2_2)
        Me.Controls.Add(Me._label2_1)
        Me.Controls.Add(Me._label2_0)
        Me.Controls.Add(Me.Help)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Name = "WKLDSEL"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Workload Selection Screen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWklds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
    Friend WithEvents dgvWklds As System.Windows.Forms.DataGridView
#End Region 
End Class
