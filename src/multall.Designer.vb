<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class multall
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
    Public WithEvents cancel As System.Windows.Forms.Button
    Public WithEvents OK1 As System.Windows.Forms.Button
    Public WithEvents multfactor As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(multall))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.label1 = New System.Windows.Forms.TextBox()
        Me.cancel = New System.Windows.Forms.Button()
        Me.OK1 = New System.Windows.Forms.Button()
        Me.multfactor = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Text = "Multiplier"
        Me.ClientSize = New System.Drawing.Size(363, 117)
        Me.Location = New System.Drawing.Point(262, 261)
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
        Me.Name = "multall"
        Me.label1.AutoSize = False
        Me.label1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Size = New System.Drawing.Size(265, 25)
        Me.label1.Location = New System.Drawing.Point(48, 8)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Enter Multiplication Factor for Entire Model"
        Me.label1.AcceptsReturn = True
        Me.label1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.label1.BackColor = System.Drawing.SystemColors.Window
        Me.label1.CausesValidation = True
        Me.label1.Enabled = True
        Me.label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.label1.HideSelection = True
        Me.label1.ReadOnly = False
        Me.label1.Maxlength = 0
        Me.label1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.label1.MultiLine = False
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.label1.TabStop = True
        Me.label1.Visible = True
        Me.label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.label1.Name = "label1"
        Me.cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cancel.Text = "Cancel"
        Me.cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel.Size = New System.Drawing.Size(65, 25)
        Me.cancel.Location = New System.Drawing.Point(192, 80)
        Me.cancel.TabIndex = 3
        Me.cancel.BackColor = System.Drawing.SystemColors.Control
        Me.cancel.CausesValidation = True
        Me.cancel.Enabled = True
        Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancel.TabStop = True
        Me.cancel.Name = "cancel"
        Me.OK1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OK1.Text = "OK"
        Me.AcceptButton = Me.OK1
        Me.OK1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK1.Size = New System.Drawing.Size(65, 25)
        Me.OK1.Location = New System.Drawing.Point(80, 80)
        Me.OK1.TabIndex = 2
        Me.OK1.BackColor = System.Drawing.SystemColors.Control
        Me.OK1.CausesValidation = True
        Me.OK1.Enabled = True
        Me.OK1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK1.TabStop = True
        Me.OK1.Name = "OK1"
        Me.multfactor.AutoSize = False
        Me.multfactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.multfactor.BackColor = System.Drawing.Color.FromARGB(224, 224, 224)
        Me.multfactor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.multfactor.ForeColor = System.Drawing.Color.Black
        Me.multfactor.Size = New System.Drawing.Size(97, 25)
        Me.multfactor.Location = New System.Drawing.Point(120, 40)
        Me.multfactor.Maxlength = 8
        Me.multfactor.MultiLine = True
        Me.multfactor.TabIndex = 1
        Me.multfactor.Text = "1.00"
        Me.multfactor.AcceptsReturn = True
        Me.multfactor.CausesValidation = True
        Me.multfactor.Enabled = True
        Me.multfactor.HideSelection = True
        Me.multfactor.ReadOnly = False
        Me.multfactor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.multfactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.multfactor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.multfactor.TabStop = True
        Me.multfactor.Visible = True
        Me.multfactor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.multfactor.Name = "multfactor"
        Me.Controls.Add(label1)
        Me.Controls.Add(cancel)
        Me.Controls.Add(OK1)
        Me.Controls.Add(multfactor)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
