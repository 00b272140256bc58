<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Srunfrm2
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents fileName As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents simulationTime As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents realTimeUsed As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents physicalCPU As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents modelLCPU As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents modelPCPU As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents noCalibration As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents maxPctMiss As System.Windows.Forms.TextBox
	Public WithEvents progress As System.Windows.Forms.ProgressBar
	Public WithEvents grid As System.Windows.Forms.DataGridView
	Public WithEvents wklno As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents wklname As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents xcount As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents cpupct As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents pgflts As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents cpur As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents nq As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents aqlen As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents resp As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents stopButton As System.Windows.Forms.Button
	Public WithEvents restart As System.Windows.Forms.Button
	Public WithEvents PrintButton As System.Windows.Forms.Button
	Public WithEvents returnButton As System.Windows.Forms.Button
	Public WithEvents zAAPButton As System.Windows.Forms.Button
	Public WithEvents zIIPButton As System.Windows.Forms.Button
	Public WithEvents graphButton As System.Windows.Forms.Button
	Public WithEvents utilButton As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Label1 = New System.Windows.Forms.Label
		Me.fileName = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.simulationTime = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.realTimeUsed = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.physicalCPU = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.modelLCPU = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.modelPCPU = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.noCalibration = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.maxPctMiss = New System.Windows.Forms.TextBox
		Me.progress = New System.Windows.Forms.ProgressBar
		Me.grid = New System.Windows.Forms.DataGridView
		Me.wklno = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.wklname = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.xcount = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.cpupct = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.pgflts = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.cpur = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.nq = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.aqlen = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.resp = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.stopButton = New System.Windows.Forms.Button
		Me.restart = New System.Windows.Forms.Button
		Me.PrintButton = New System.Windows.Forms.Button
		Me.returnButton = New System.Windows.Forms.Button
		Me.zAAPButton = New System.Windows.Forms.Button
		Me.zIIPButton = New System.Windows.Forms.Button
		Me.graphButton = New System.Windows.Forms.Button
		Me.utilButton = New System.Windows.Forms.Button
		CType(Me.grid, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Text = "Simulator Running  -  General Purpose CP Display"
		Me.ClientSize = New System.Drawing.Size(760, 540)
		Me.Location = New System.Drawing.Point(40, 40)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MaximizeBox = False
		Me.MinimizeBox = True
		Me.Visible = False
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.ShowInTaskbar = True
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "Srunfrm2"
		Me.Label1.Text = "Configuration File"
		Me.Label1.Size = New System.Drawing.Size(185, 19)
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Name = "Label1"
		Me.fileName.Size = New System.Drawing.Size(360, 19)
		Me.fileName.Location = New System.Drawing.Point(208, 16)
		Me.fileName.ReadOnly = True
		Me.fileName.TabStop = False
		Me.fileName.TabIndex = 0
		Me.fileName.BackColor = System.Drawing.SystemColors.Window
		Me.fileName.Name = "fileName"
		Me.Label2.Text = "Simulation Time Used (sec)"
		Me.Label2.Size = New System.Drawing.Size(185, 19)
		Me.Label2.Location = New System.Drawing.Point(16, 44)
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Name = "Label2"
		Me.simulationTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.simulationTime.Size = New System.Drawing.Size(81, 19)
		Me.simulationTime.Location = New System.Drawing.Point(208, 44)
		Me.simulationTime.ReadOnly = True
		Me.simulationTime.TabStop = False
		Me.simulationTime.TabIndex = 1
		Me.simulationTime.BackColor = System.Drawing.SystemColors.Window
		Me.simulationTime.Name = "simulationTime"
		Me.Label3.Text = "Real Time Used (sec)"
		Me.Label3.Size = New System.Drawing.Size(185, 19)
		Me.Label3.Location = New System.Drawing.Point(16, 72)
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Name = "Label3"
		Me.realTimeUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.realTimeUsed.Size = New System.Drawing.Size(81, 19)
		Me.realTimeUsed.Location = New System.Drawing.Point(208, 72)
		Me.realTimeUsed.ReadOnly = True
		Me.realTimeUsed.TabStop = False
		Me.realTimeUsed.TabIndex = 2
		Me.realTimeUsed.BackColor = System.Drawing.SystemColors.Window
		Me.realTimeUsed.Name = "realTimeUsed"
		Me.Label4.Text = "Physical CPU % Busy"
		Me.Label4.Size = New System.Drawing.Size(169, 19)
		Me.Label4.Location = New System.Drawing.Point(320, 44)
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Name = "Label4"
		Me.physicalCPU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.physicalCPU.Size = New System.Drawing.Size(73, 19)
		Me.physicalCPU.Location = New System.Drawing.Point(496, 44)
		Me.physicalCPU.ReadOnly = True
		Me.physicalCPU.TabStop = False
		Me.physicalCPU.TabIndex = 3
		Me.physicalCPU.BackColor = System.Drawing.SystemColors.Window
		Me.physicalCPU.Name = "physicalCPU"
		Me.Label5.Text = "Model LCPU % Busy"
		Me.Label5.Size = New System.Drawing.Size(169, 19)
		Me.Label5.Location = New System.Drawing.Point(320, 72)
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label5.ForeColor = System.Drawing.Color.Black
		Me.Label5.Name = "Label5"
		Me.modelLCPU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.modelLCPU.Size = New System.Drawing.Size(73, 19)
		Me.modelLCPU.Location = New System.Drawing.Point(496, 72)
		Me.modelLCPU.ReadOnly = True
		Me.modelLCPU.TabStop = False
		Me.modelLCPU.TabIndex = 4
		Me.modelLCPU.BackColor = System.Drawing.SystemColors.Window
		Me.modelLCPU.Name = "modelLCPU"
		Me.Label6.Text = "Model PCPU % Busy"
		Me.Label6.Size = New System.Drawing.Size(169, 19)
		Me.Label6.Location = New System.Drawing.Point(320, 100)
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Name = "Label6"
		Me.modelPCPU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.modelPCPU.Size = New System.Drawing.Size(73, 19)
		Me.modelPCPU.Location = New System.Drawing.Point(496, 100)
		Me.modelPCPU.ReadOnly = True
		Me.modelPCPU.TabStop = False
		Me.modelPCPU.TabIndex = 5
		Me.modelPCPU.BackColor = System.Drawing.SystemColors.Window
		Me.modelPCPU.Name = "modelPCPU"
		Me.Label7.Text = "Number of Calibrations"
		Me.Label7.Size = New System.Drawing.Size(185, 19)
		Me.Label7.Location = New System.Drawing.Point(16, 100)
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Name = "Label7"
		Me.noCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.noCalibration.Size = New System.Drawing.Size(81, 19)
		Me.noCalibration.Location = New System.Drawing.Point(208, 100)
		Me.noCalibration.ReadOnly = True
		Me.noCalibration.TabStop = False
		Me.noCalibration.TabIndex = 6
		Me.noCalibration.BackColor = System.Drawing.SystemColors.Window
		Me.noCalibration.Name = "noCalibration"
		Me.Label8.Text = "Max % Miss"
		Me.Label8.Size = New System.Drawing.Size(97, 19)
		Me.Label8.Location = New System.Drawing.Point(592, 100)
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label8.ForeColor = System.Drawing.Color.Black
		Me.Label8.Name = "Label8"
		Me.maxPctMiss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.maxPctMiss.Size = New System.Drawing.Size(57, 19)
		Me.maxPctMiss.Location = New System.Drawing.Point(688, 100)
		Me.maxPctMiss.ReadOnly = True
		Me.maxPctMiss.TabStop = False
		Me.maxPctMiss.TabIndex = 7
		Me.maxPctMiss.BackColor = System.Drawing.SystemColors.Window
		Me.maxPctMiss.Name = "maxPctMiss"
		Me.progress.Size = New System.Drawing.Size(728, 17)
		Me.progress.Location = New System.Drawing.Point(16, 132)
		Me.progress.Minimum = 0
		Me.progress.Maximum = 100
		Me.progress.TabIndex = 8
		Me.progress.Name = "progress"
		Me.wklno.HeaderText = "#"
		Me.wklno.Width = 40
		Me.wklno.Name = "wklno"
		Me.wklname.HeaderText = "Workload"
		Me.wklname.Width = 100
		Me.wklname.Name = "wklname"
		Me.xcount.HeaderText = "X Count"
		Me.xcount.Width = 80
		Me.xcount.Name = "xcount"
		Me.cpupct.HeaderText = "CPU (%)"
		Me.cpupct.Width = 80
		Me.cpupct.Name = "cpupct"
		Me.pgflts.HeaderText = "Page Flts"
		Me.pgflts.Width = 80
		Me.pgflts.Name = "pgflts"
		Me.cpur.HeaderText = "CPUR"
		Me.cpur.Width = 80
		Me.cpur.Name = "cpur"
		Me.nq.HeaderText = "NQ"
		Me.nq.Width = 60
		Me.nq.Name = "nq"
		Me.aqlen.HeaderText = "AQLEN"
		Me.aqlen.Width = 100
		Me.aqlen.Name = "aqlen"
		Me.resp.HeaderText = "Resp"
		Me.resp.Width = 80
		Me.resp.Name = "resp"
		Me.grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.wklno, Me.wklname, Me.xcount, Me.cpupct, Me.pgflts, Me.cpur, Me.nq, Me.aqlen, Me.resp})
		Me.grid.AllowUserToAddRows = False
		Me.grid.AllowUserToDeleteRows = False
		Me.grid.ReadOnly = True
		Me.grid.RowHeadersVisible = False
		Me.grid.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.grid.Size = New System.Drawing.Size(728, 321)
		Me.grid.Location = New System.Drawing.Point(16, 160)
		Me.grid.TabIndex = 9
		Me.grid.TabStop = False
		Me.grid.Name = "grid"
		Me.stopButton.Text = "Stop"
		Me.stopButton.Size = New System.Drawing.Size(81, 33)
		Me.stopButton.Location = New System.Drawing.Point(16, 496)
		Me.stopButton.TabIndex = 10
		Me.stopButton.BackColor = System.Drawing.SystemColors.Control
		Me.stopButton.Name = "stopButton"
		Me.ToolTip1.SetToolTip(Me.stopButton, "Stop the simulation")
		Me.restart.Text = "Restart"
		Me.restart.Size = New System.Drawing.Size(81, 33)
		Me.restart.Location = New System.Drawing.Point(104, 496)
		Me.restart.TabIndex = 11
		Me.restart.BackColor = System.Drawing.SystemColors.Control
		Me.restart.Name = "restart"
		Me.ToolTip1.SetToolTip(Me.restart, "Run the same model again")
		Me.PrintButton.Text = "Print"
		Me.PrintButton.Size = New System.Drawing.Size(81, 33)
		Me.PrintButton.Location = New System.Drawing.Point(192, 496)
		Me.PrintButton.TabIndex = 12
		Me.PrintButton.BackColor = System.Drawing.SystemColors.Control
		Me.PrintButton.Name = "PrintButton"
		Me.ToolTip1.SetToolTip(Me.PrintButton, "Print the results")
		Me.returnButton.Text = "Return"
		Me.returnButton.Size = New System.Drawing.Size(81, 33)
		Me.returnButton.Location = New System.Drawing.Point(280, 496)
		Me.returnButton.TabIndex = 13
		Me.returnButton.BackColor = System.Drawing.SystemColors.Control
		Me.returnButton.Name = "returnButton"
		Me.ToolTip1.SetToolTip(Me.returnButton, "Return to the model screens")
		Me.zAAPButton.Text = "zAAP"
		Me.zAAPButton.Size = New System.Drawing.Size(65, 33)
		Me.zAAPButton.Location = New System.Drawing.Point(384, 496)
		Me.zAAPButton.TabIndex = 14
		Me.zAAPButton.BackColor = System.Drawing.SystemColors.Control
		Me.zAAPButton.Name = "zAAPButton"
		Me.ToolTip1.SetToolTip(Me.zAAPButton, "Switch between the zAAP CP and the General Purpose CP display")
		Me.zIIPButton.Text = "zIIP"
		Me.zIIPButton.Size = New System.Drawing.Size(65, 33)
		Me.zIIPButton.Location = New System.Drawing.Point(456, 496)
		Me.zIIPButton.TabIndex = 15
		Me.zIIPButton.BackColor = System.Drawing.SystemColors.Control
		Me.zIIPButton.Name = "zIIPButton"
		Me.ToolTip1.SetToolTip(Me.zIIPButton, "Switch between the zIIP CP and the General Purpose CP display")
		Me.graphButton.Text = "Workload Graph"
		Me.graphButton.Size = New System.Drawing.Size(105, 33)
		Me.graphButton.Location = New System.Drawing.Point(544, 496)
		Me.graphButton.TabIndex = 16
		Me.graphButton.BackColor = System.Drawing.SystemColors.Control
		Me.graphButton.Name = "graphButton"
		Me.ToolTip1.SetToolTip(Me.graphButton, "Track the response of selected workloads")
		Me.utilButton.Text = "Utilization"
		Me.utilButton.Size = New System.Drawing.Size(89, 33)
		Me.utilButton.Location = New System.Drawing.Point(656, 496)
		Me.utilButton.TabIndex = 17
		Me.utilButton.BackColor = System.Drawing.SystemColors.Control
		Me.utilButton.Name = "utilButton"
		Me.ToolTip1.SetToolTip(Me.utilButton, "Processor utilization by workload")
		Me.Controls.Add(Label1)
		Me.Controls.Add(fileName)
		Me.Controls.Add(Label2)
		Me.Controls.Add(simulationTime)
		Me.Controls.Add(Label3)
		Me.Controls.Add(realTimeUsed)
		Me.Controls.Add(Label4)
		Me.Controls.Add(physicalCPU)
		Me.Controls.Add(Label5)
		Me.Controls.Add(modelLCPU)
		Me.Controls.Add(Label6)
		Me.Controls.Add(modelPCPU)
		Me.Controls.Add(Label7)
		Me.Controls.Add(noCalibration)
		Me.Controls.Add(Label8)
		Me.Controls.Add(maxPctMiss)
		Me.Controls.Add(progress)
		Me.Controls.Add(grid)
		Me.Controls.Add(stopButton)
		Me.Controls.Add(restart)
		Me.Controls.Add(PrintButton)
		Me.Controls.Add(returnButton)
		Me.Controls.Add(zAAPButton)
		Me.Controls.Add(zIIPButton)
		Me.Controls.Add(graphButton)
		Me.Controls.Add(utilButton)
		CType(Me.grid, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
