Imports Microsoft.VisualBasic.Compatibility.VB6
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sgraphou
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
    Public WithEvents _Command1_2 As System.Windows.Forms.Button
    Public WithEvents _Command1_1 As System.Windows.Forms.Button
    Public WithEvents _Command1_0 As System.Windows.Forms.Button
    Public WithEvents ICPU As System.Windows.Forms.Label
    Public WithEvents _LABEL1_4 As System.Windows.Forms.Label
    Public WithEvents ZCPU As System.Windows.Forms.Label
    Public WithEvents _LABEL1_3 As System.Windows.Forms.Label
    Public WithEvents _line1_5 As System.Windows.Forms.Label
    Public WithEvents line2 As System.Windows.Forms.Label
    Public WithEvents GCPU As System.Windows.Forms.Label
    Public WithEvents _LABEL1_2 As System.Windows.Forms.Label
    Public WithEvents _LABEL1_5 As System.Windows.Forms.Label
    Public WithEvents _gresp_3 As System.Windows.Forms.Label
    Public WithEvents _gresp_2 As System.Windows.Forms.Label
    Public WithEvents _gresp_1 As System.Windows.Forms.Label
    Public WithEvents _gresp_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL1_0 As System.Windows.Forms.Label
    Public WithEvents getime As System.Windows.Forms.Label
    Public WithEvents _LABEL1_1 As System.Windows.Forms.Label
    Public WithEvents _Line8_3 As System.Windows.Forms.Label
    Public WithEvents _Line8_2 As System.Windows.Forms.Label
    Public WithEvents _Line8_1 As System.Windows.Forms.Label
    Public WithEvents _Line8_0 As System.Windows.Forms.Label
    Public WithEvents _gwkl_3 As System.Windows.Forms.Label
    Public WithEvents _gwkl_2 As System.Windows.Forms.Label
    Public WithEvents _gwkl_1 As System.Windows.Forms.Label
    Public WithEvents _gwkl_0 As System.Windows.Forms.Label
    Public WithEvents _ylabel_5 As System.Windows.Forms.Label
    Public WithEvents _ylabel_4 As System.Windows.Forms.Label
    Public WithEvents _ylabel_3 As System.Windows.Forms.Label
    Public WithEvents _ylabel_2 As System.Windows.Forms.Label
    Public WithEvents _ylabel_1 As System.Windows.Forms.Label
    Public WithEvents _ylabel_0 As System.Windows.Forms.Label
    Public WithEvents _line1_4 As System.Windows.Forms.Label
    Public WithEvents _line1_3 As System.Windows.Forms.Label
    Public WithEvents _line1_2 As System.Windows.Forms.Label
    Public WithEvents _line1_1 As System.Windows.Forms.Label
    Public WithEvents _line1_0 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents LABEL1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents gresp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents gwkl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ylabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(sgraphou))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._Command1_2 = New System.Windows.Forms.Button
        Me._Command1_1 = New System.Windows.Forms.Button
        Me._Command1_0 = New System.Windows.Forms.Button
        Me.ICPU = New System.Windows.Forms.Label
        Me._LABEL1_4 = New System.Windows.Forms.Label
        Me.ZCPU = New System.Windows.Forms.Label
        Me._LABEL1_3 = New System.Windows.Forms.Label
        Me._line1_5 = New System.Windows.Forms.Label
        Me.line2 = New System.Windows.Forms.Label
        Me.GCPU = New System.Windows.Forms.Label
        Me._LABEL1_2 = New System.Windows.Forms.Label
        Me._LABEL1_5 = New System.Windows.Forms.Label
        Me._gresp_3 = New System.Windows.Forms.Label
        Me._gresp_2 = New System.Windows.Forms.Label
        Me._gresp_1 = New System.Windows.Forms.Label
        Me._gresp_0 = New System.Windows.Forms.Label
        Me._LABEL1_0 = New System.Windows.Forms.Label
        Me.getime = New System.Windows.Forms.Label
        Me._LABEL1_1 = New System.Windows.Forms.Label
        Me._Line8_3 = New System.Windows.Forms.Label
        Me._Line8_2 = New System.Windows.Forms.Label
        Me._Line8_1 = New System.Windows.Forms.Label
        Me._Line8_0 = New System.Windows.Forms.Label
        Me._gwkl_3 = New System.Windows.Forms.Label
        Me._gwkl_2 = New System.Windows.Forms.Label
        Me._gwkl_1 = New System.Windows.Forms.Label
        Me._gwkl_0 = New System.Windows.Forms.Label
        Me._ylabel_5 = New System.Windows.Forms.Label
        Me._ylabel_4 = New System.Windows.Forms.Label
        Me._ylabel_3 = New System.Windows.Forms.Label
        Me._ylabel_2 = New System.Windows.Forms.Label
        Me._ylabel_1 = New System.Windows.Forms.Label
        Me._ylabel_0 = New System.Windows.Forms.Label
        Me._line1_4 = New System.Windows.Forms.Label
        Me._line1_3 = New System.Windows.Forms.Label
        Me._line1_2 = New System.Windows.Forms.Label
        Me._line1_1 = New System.Windows.Forms.Label
        Me._line1_0 = New System.Windows.Forms.Label
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
        Me.LABEL1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Line8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.gresp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.gwkl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.ylabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gresp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwkl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ylabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.White
        Me.Text = "Performance Tracking Screen"
        Me.ClientSize = New System.Drawing.Size(804, 589)
        Me.Location = New System.Drawing.Point(73, 98)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("sgraphou.Icon"), System.Drawing.Icon)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.Name = "sgraphou"
        Me._Command1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_2.Text = "Return"
        Me._Command1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_2.Size = New System.Drawing.Size(73, 25)
        Me._Command1_2.Location = New System.Drawing.Point(512, 512)
        Me._Command1_2.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me._Command1_2, "Return to Running Screen")
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.CausesValidation = True
        Me._Command1_2.Enabled = True
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.TabStop = True
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_1.Text = "- Scale"
        Me._Command1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_1.Size = New System.Drawing.Size(73, 25)
        Me._Command1_1.Location = New System.Drawing.Point(344, 512)
        Me._Command1_1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me._Command1_1, "Halves the Scale")
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.CausesValidation = True
        Me._Command1_1.Enabled = True
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.TabStop = True
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_0.Text = "+ Scale"
        Me._Command1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_0.Size = New System.Drawing.Size(73, 25)
        Me._Command1_0.Location = New System.Drawing.Point(168, 512)
        Me._Command1_0.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me._Command1_0, "Doubles the Scale")
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.CausesValidation = True
        Me._Command1_0.Enabled = True
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.TabStop = True
        Me._Command1_0.Name = "_Command1_0"
        Me.ICPU.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ICPU.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.ICPU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICPU.Size = New System.Drawing.Size(57, 17)
        Me.ICPU.Location = New System.Drawing.Point(704, 0)
        Me.ICPU.TabIndex = 7
        Me.ICPU.Enabled = True
        Me.ICPU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ICPU.Cursor = System.Windows.Forms.Cursors.Default
        Me.ICPU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICPU.UseMnemonic = True
        Me.ICPU.Visible = True
        Me.ICPU.AutoSize = False
        Me.ICPU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ICPU.Name = "ICPU"
        Me._LABEL1_4.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_4.Text = "ZIIP CPU % Busy:"
        Me._LABEL1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_4.Size = New System.Drawing.Size(97, 17)
        Me._LABEL1_4.Location = New System.Drawing.Point(608, 0)
        Me._LABEL1_4.TabIndex = 6
        Me._LABEL1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_4.Enabled = True
        Me._LABEL1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_4.UseMnemonic = True
        Me._LABEL1_4.Visible = True
        Me._LABEL1_4.AutoSize = False
        Me._LABEL1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_4.Name = "_LABEL1_4"
        Me.ZCPU.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ZCPU.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.ZCPU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZCPU.Size = New System.Drawing.Size(57, 17)
        Me.ZCPU.Location = New System.Drawing.Point(536, 0)
        Me.ZCPU.TabIndex = 5
        Me.ZCPU.Enabled = True
        Me.ZCPU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZCPU.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZCPU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZCPU.UseMnemonic = True
        Me.ZCPU.Visible = True
        Me.ZCPU.AutoSize = False
        Me.ZCPU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZCPU.Name = "ZCPU"
        Me._LABEL1_3.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_3.Text = "ZAAP CPU % Busy:"
        Me._LABEL1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_3.Size = New System.Drawing.Size(97, 17)
        Me._LABEL1_3.Location = New System.Drawing.Point(432, 0)
        Me._LABEL1_3.TabIndex = 4
        Me._LABEL1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_3.Enabled = True
        Me._LABEL1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_3.UseMnemonic = True
        Me._LABEL1_3.Visible = True
        Me._LABEL1_3.AutoSize = False
        Me._LABEL1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_3.Name = "_LABEL1_3"
        Me._line1_5.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_5.Visible = True
        Me._line1_5.Location = New System.Drawing.Point(90, 40)
        Me._line1_5.Size = New System.Drawing.Size(700, 1)
        Me._line1_5.Name = "_line1_5"
        Me.line2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me.line2.Visible = True
        Me.line2.Location = New System.Drawing.Point(90, 40)
        Me.line2.Size = New System.Drawing.Size(1, 630)
        Me.line2.Name = "line2"
        Me.GCPU.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.GCPU.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.GCPU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCPU.Size = New System.Drawing.Size(57, 17)
        Me.GCPU.Location = New System.Drawing.Point(360, 0)
        Me.GCPU.TabIndex = 3
        Me.GCPU.Enabled = True
        Me.GCPU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GCPU.Cursor = System.Windows.Forms.Cursors.Default
        Me.GCPU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GCPU.UseMnemonic = True
        Me.GCPU.Visible = True
        Me.GCPU.AutoSize = False
        Me.GCPU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GCPU.Name = "GCPU"
        Me._LABEL1_2.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_2.Text = "Gen CPU % Busy:"
        Me._LABEL1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_2.Size = New System.Drawing.Size(97, 17)
        Me._LABEL1_2.Location = New System.Drawing.Point(264, 0)
        Me._LABEL1_2.TabIndex = 2
        Me._LABEL1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_2.Enabled = True
        Me._LABEL1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_2.UseMnemonic = True
        Me._LABEL1_2.Visible = True
        Me._LABEL1_2.AutoSize = False
        Me._LABEL1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_2.Name = "_LABEL1_2"
        Me._LABEL1_5.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_5.Text = "CPU Busy"
        Me._LABEL1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_5.Size = New System.Drawing.Size(65, 17)
        Me._LABEL1_5.Location = New System.Drawing.Point(0, 88)
        Me._LABEL1_5.TabIndex = 26
        Me._LABEL1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_5.Enabled = True
        Me._LABEL1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_5.UseMnemonic = True
        Me._LABEL1_5.Visible = True
        Me._LABEL1_5.AutoSize = False
        Me._LABEL1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_5.Name = "_LABEL1_5"
        Me._gresp_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._gresp_3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._gresp_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gresp_3.Size = New System.Drawing.Size(73, 17)
        Me._gresp_3.Location = New System.Drawing.Point(712, 320)
        Me._gresp_3.TabIndex = 25
        Me._gresp_3.Enabled = True
        Me._gresp_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._gresp_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._gresp_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gresp_3.UseMnemonic = True
        Me._gresp_3.Visible = True
        Me._gresp_3.AutoSize = False
        Me._gresp_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._gresp_3.Name = "_gresp_3"
        Me._gresp_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._gresp_2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._gresp_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gresp_2.Size = New System.Drawing.Size(73, 17)
        Me._gresp_2.Location = New System.Drawing.Point(712, 248)
        Me._gresp_2.TabIndex = 24
        Me._gresp_2.Enabled = True
        Me._gresp_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._gresp_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._gresp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gresp_2.UseMnemonic = True
        Me._gresp_2.Visible = True
        Me._gresp_2.AutoSize = False
        Me._gresp_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._gresp_2.Name = "_gresp_2"
        Me._gresp_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._gresp_1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._gresp_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gresp_1.Size = New System.Drawing.Size(73, 17)
        Me._gresp_1.Location = New System.Drawing.Point(712, 176)
        Me._gresp_1.TabIndex = 23
        Me._gresp_1.Enabled = True
        Me._gresp_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._gresp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._gresp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gresp_1.UseMnemonic = True
        Me._gresp_1.Visible = True
        Me._gresp_1.AutoSize = False
        Me._gresp_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._gresp_1.Name = "_gresp_1"
        Me._gresp_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._gresp_0.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._gresp_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gresp_0.Size = New System.Drawing.Size(73, 17)
        Me._gresp_0.Location = New System.Drawing.Point(712, 104)
        Me._gresp_0.TabIndex = 22
        Me._gresp_0.Enabled = True
        Me._gresp_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._gresp_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._gresp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gresp_0.UseMnemonic = True
        Me._gresp_0.Visible = True
        Me._gresp_0.AutoSize = False
        Me._gresp_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._gresp_0.Name = "_gresp_0"
        Me._LABEL1_0.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_0.Text = "Resp or "
        Me._LABEL1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_0.Size = New System.Drawing.Size(65, 17)
        Me._LABEL1_0.Location = New System.Drawing.Point(0, 64)
        Me._LABEL1_0.TabIndex = 21
        Me._LABEL1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_0.Enabled = True
        Me._LABEL1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_0.UseMnemonic = True
        Me._LABEL1_0.Visible = True
        Me._LABEL1_0.AutoSize = False
        Me._LABEL1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_0.Name = "_LABEL1_0"
        Me.getime.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.getime.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.getime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getime.Size = New System.Drawing.Size(57, 17)
        Me.getime.Location = New System.Drawing.Point(192, 0)
        Me.getime.TabIndex = 1
        Me.getime.Enabled = True
        Me.getime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.getime.Cursor = System.Windows.Forms.Cursors.Default
        Me.getime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.getime.UseMnemonic = True
        Me.getime.Visible = True
        Me.getime.AutoSize = False
        Me.getime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.getime.Name = "getime"
        Me._LABEL1_1.BackColor = System.Drawing.SystemColors.Window
        Me._LABEL1_1.Text = "Elapsed Time (sec):"
        Me._LABEL1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LABEL1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._LABEL1_1.Size = New System.Drawing.Size(113, 17)
        Me._LABEL1_1.Location = New System.Drawing.Point(72, 0)
        Me._LABEL1_1.TabIndex = 0
        Me._LABEL1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._LABEL1_1.Enabled = True
        Me._LABEL1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL1_1.UseMnemonic = True
        Me._LABEL1_1.Visible = True
        Me._LABEL1_1.AutoSize = False
        Me._LABEL1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._LABEL1_1.Name = "_LABEL1_1"
        Me._Line8_3.BackColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me._Line8_3.Visible = True
        Me._Line8_3.Location = New System.Drawing.Point(830, 410)
        Me._Line8_3.Size = New System.Drawing.Size(40, 1)
        Me._Line8_3.Name = "_Line8_3"
        Me._Line8_2.BackColor = System.Drawing.Color.FromArgb(0, 128, 0)
        Me._Line8_2.Visible = True
        Me._Line8_2.Location = New System.Drawing.Point(830, 320)
        Me._Line8_2.Size = New System.Drawing.Size(40, 1)
        Me._Line8_2.Name = "_Line8_2"
        Me._Line8_1.BackColor = System.Drawing.Color.Red
        Me._Line8_1.Visible = True
        Me._Line8_1.Location = New System.Drawing.Point(830, 230)
        Me._Line8_1.Size = New System.Drawing.Size(40, 1)
        Me._Line8_1.Name = "_Line8_1"
        Me._Line8_0.BackColor = System.Drawing.Color.Blue
        Me._Line8_0.Visible = True
        Me._Line8_0.Location = New System.Drawing.Point(830, 140)
        Me._Line8_0.Size = New System.Drawing.Size(40, 1)
        Me._Line8_0.Name = "_Line8_0"
        Me._gwkl_3.BackColor = System.Drawing.Color.White
        Me._gwkl_3.Text = "Label1"
        Me._gwkl_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_3.ForeColor = System.Drawing.Color.Black
        Me._gwkl_3.Size = New System.Drawing.Size(92, 17)
        Me._gwkl_3.Location = New System.Drawing.Point(712, 296)
        Me._gwkl_3.TabIndex = 17
        Me._gwkl_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_3.Enabled = True
        Me._gwkl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_3.UseMnemonic = True
        Me._gwkl_3.Visible = True
        Me._gwkl_3.AutoSize = False
        Me._gwkl_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_3.Name = "_gwkl_3"
        Me._gwkl_2.BackColor = System.Drawing.Color.White
        Me._gwkl_2.Text = "Label1"
        Me._gwkl_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_2.ForeColor = System.Drawing.Color.Black
        Me._gwkl_2.Size = New System.Drawing.Size(100, 17)
        Me._gwkl_2.Location = New System.Drawing.Point(712, 229)
        Me._gwkl_2.TabIndex = 19
        Me._gwkl_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_2.Enabled = True
        Me._gwkl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_2.UseMnemonic = True
        Me._gwkl_2.Visible = True
        Me._gwkl_2.AutoSize = False
        Me._gwkl_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_2.Name = "_gwkl_2"
        Me._gwkl_1.BackColor = System.Drawing.Color.White
        Me._gwkl_1.Text = "Label1"
        Me._gwkl_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_1.ForeColor = System.Drawing.Color.Black
        Me._gwkl_1.Size = New System.Drawing.Size(100, 17)
        Me._gwkl_1.Location = New System.Drawing.Point(712, 156)
        Me._gwkl_1.TabIndex = 20
        Me._gwkl_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_1.Enabled = True
        Me._gwkl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_1.UseMnemonic = True
        Me._gwkl_1.Visible = True
        Me._gwkl_1.AutoSize = False
        Me._gwkl_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_1.Name = "_gwkl_1"
        Me._gwkl_0.BackColor = System.Drawing.Color.White
        Me._gwkl_0.Text = "Label1"
        Me._gwkl_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_0.ForeColor = System.Drawing.Color.Black
        Me._gwkl_0.Size = New System.Drawing.Size(100, 17)
        Me._gwkl_0.Location = New System.Drawing.Point(712, 80)
        Me._gwkl_0.TabIndex = 18
        Me._gwkl_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_0.Enabled = True
        Me._gwkl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_0.UseMnemonic = True
        Me._gwkl_0.Visible = True
        Me._gwkl_0.AutoSize = False
        Me._gwkl_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_0.Name = "_gwkl_0"
        Me._ylabel_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_5.BackColor = System.Drawing.Color.White
        Me._ylabel_5.Text = "1.25"
        Me._ylabel_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_5.ForeColor = System.Drawing.Color.Black
        Me._ylabel_5.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_5.Location = New System.Drawing.Point(8, 20)
        Me._ylabel_5.TabIndex = 16
        Me._ylabel_5.Enabled = True
        Me._ylabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_5.UseMnemonic = True
        Me._ylabel_5.Visible = True
        Me._ylabel_5.AutoSize = False
        Me._ylabel_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_5.Name = "_ylabel_5"
        Me._ylabel_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_4.BackColor = System.Drawing.Color.White
        Me._ylabel_4.Text = "1.00"
        Me._ylabel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_4.ForeColor = System.Drawing.Color.Black
        Me._ylabel_4.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_4.Location = New System.Drawing.Point(8, 120)
        Me._ylabel_4.TabIndex = 15
        Me._ylabel_4.Enabled = True
        Me._ylabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_4.UseMnemonic = True
        Me._ylabel_4.Visible = True
        Me._ylabel_4.AutoSize = False
        Me._ylabel_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_4.Name = "_ylabel_4"
        Me._ylabel_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_3.BackColor = System.Drawing.Color.White
        Me._ylabel_3.Text = ".75"
        Me._ylabel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_3.ForeColor = System.Drawing.Color.Black
        Me._ylabel_3.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_3.Location = New System.Drawing.Point(8, 220)
        Me._ylabel_3.TabIndex = 14
        Me._ylabel_3.Enabled = True
        Me._ylabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_3.UseMnemonic = True
        Me._ylabel_3.Visible = True
        Me._ylabel_3.AutoSize = False
        Me._ylabel_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_3.Name = "_ylabel_3"
        Me._ylabel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_2.BackColor = System.Drawing.Color.White
        Me._ylabel_2.Text = ".50"
        Me._ylabel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_2.ForeColor = System.Drawing.Color.Black
        Me._ylabel_2.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_2.Location = New System.Drawing.Point(8, 320)
        Me._ylabel_2.TabIndex = 13
        Me._ylabel_2.Enabled = True
        Me._ylabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_2.UseMnemonic = True
        Me._ylabel_2.Visible = True
        Me._ylabel_2.AutoSize = False
        Me._ylabel_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_2.Name = "_ylabel_2"
        Me._ylabel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_1.BackColor = System.Drawing.Color.White
        Me._ylabel_1.Text = ".25"
        Me._ylabel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_1.ForeColor = System.Drawing.Color.Black
        Me._ylabel_1.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_1.Location = New System.Drawing.Point(8, 420)
        Me._ylabel_1.TabIndex = 12
        Me._ylabel_1.Enabled = True
        Me._ylabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_1.UseMnemonic = True
        Me._ylabel_1.Visible = True
        Me._ylabel_1.AutoSize = False
        Me._ylabel_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_1.Name = "_ylabel_1"
        Me._ylabel_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_0.BackColor = System.Drawing.Color.White
        Me._ylabel_0.Text = "0"
        Me._ylabel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_0.ForeColor = System.Drawing.Color.Black
        Me._ylabel_0.Size = New System.Drawing.Size(57, 17)
        Me._ylabel_0.Location = New System.Drawing.Point(8, 520)
        Me._ylabel_0.TabIndex = 11
        Me._ylabel_0.Enabled = True
        Me._ylabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_0.UseMnemonic = True
        Me._ylabel_0.Visible = True
        Me._ylabel_0.AutoSize = False
        Me._ylabel_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_0.Name = "_ylabel_0"
        Me._line1_4.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_4.Visible = True
        Me._line1_4.Location = New System.Drawing.Point(90, 170)
        Me._line1_4.Size = New System.Drawing.Size(700, 1)
        Me._line1_4.Name = "_line1_4"
        Me._line1_3.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_3.Visible = True
        Me._line1_3.Location = New System.Drawing.Point(90, 290)
        Me._line1_3.Size = New System.Drawing.Size(690, 1)
        Me._line1_3.Name = "_line1_3"
        Me._line1_2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_2.Visible = True
        Me._line1_2.Location = New System.Drawing.Point(90, 420)
        Me._line1_2.Size = New System.Drawing.Size(700, 1)
        Me._line1_2.Name = "_line1_2"
        Me._line1_1.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_1.Visible = True
        Me._line1_1.Location = New System.Drawing.Point(90, 540)
        Me._line1_1.Size = New System.Drawing.Size(710, 1)
        Me._line1_1.Name = "_line1_1"
        Me._line1_0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._line1_0.Visible = True
        Me._line1_0.Location = New System.Drawing.Point(90, 670)
        Me._line1_0.Size = New System.Drawing.Size(717, 1)
        Me._line1_0.Name = "_line1_0"
        Me.Controls.Add(_Command1_2)
        Me.Controls.Add(_Command1_1)
        Me.Controls.Add(_Command1_0)
        Me.Controls.Add(ICPU)
        Me.Controls.Add(_LABEL1_4)
        Me.Controls.Add(ZCPU)
        Me.Controls.Add(_LABEL1_3)
        Me.Controls.Add(_line1_5)
        Me.Controls.Add(line2)
        Me.Controls.Add(GCPU)
        Me.Controls.Add(_LABEL1_2)
        Me.Controls.Add(_LABEL1_5)
        Me.Controls.Add(_gresp_3)
        Me.Controls.Add(_gresp_2)
        Me.Controls.Add(_gresp_1)
        Me.Controls.Add(_gresp_0)
        Me.Controls.Add(_LABEL1_0)
        Me.Controls.Add(getime)
        Me.Controls.Add(_LABEL1_1)
        Me.Controls.Add(_Line8_3)
        Me.Controls.Add(_Line8_2)
        Me.Controls.Add(_Line8_1)
        Me.Controls.Add(_Line8_0)
        Me.Controls.Add(_gwkl_3)
        Me.Controls.Add(_gwkl_2)
        Me.Controls.Add(_gwkl_1)
        Me.Controls.Add(_gwkl_0)
        Me.Controls.Add(_ylabel_5)
        Me.Controls.Add(_ylabel_4)
        Me.Controls.Add(_ylabel_3)
        Me.Controls.Add(_ylabel_2)
        Me.Controls.Add(_ylabel_1)
        Me.Controls.Add(_ylabel_0)
        Me.Controls.Add(_line1_4)
        Me.Controls.Add(_line1_3)
        Me.Controls.Add(_line1_2)
        Me.Controls.Add(_line1_1)
        Me.Controls.Add(_line1_0)
        Command1.SetIndex(_Command1_2, CType(2, Short))
        Command1.SetIndex(_Command1_1, CType(1, Short))
        Command1.SetIndex(_Command1_0, CType(0, Short))
        LABEL1.SetIndex(_LABEL1_4, CType(4, Short))
        LABEL1.SetIndex(_LABEL1_3, CType(3, Short))
        LABEL1.SetIndex(_LABEL1_2, CType(2, Short))
        LABEL1.SetIndex(_LABEL1_5, CType(5, Short))
        LABEL1.SetIndex(_LABEL1_0, CType(0, Short))
        LABEL1.SetIndex(_LABEL1_1, CType(1, Short))
        Line8.SetIndex(_Line8_3, CType(3, Short))
        Line8.SetIndex(_Line8_2, CType(2, Short))
        Line8.SetIndex(_Line8_1, CType(1, Short))
        Line8.SetIndex(_Line8_0, CType(0, Short))
        gresp.SetIndex(_gresp_3, CType(3, Short))
        gresp.SetIndex(_gresp_2, CType(2, Short))
        gresp.SetIndex(_gresp_1, CType(1, Short))
        gresp.SetIndex(_gresp_0, CType(0, Short))
        gwkl.SetIndex(_gwkl_3, CType(3, Short))
        gwkl.SetIndex(_gwkl_2, CType(2, Short))
        gwkl.SetIndex(_gwkl_1, CType(1, Short))
        gwkl.SetIndex(_gwkl_0, CType(0, Short))
        line1.SetIndex(_line1_5, CType(5, Short))
        line1.SetIndex(_line1_4, CType(4, Short))
        line1.SetIndex(_line1_3, CType(3, Short))
        line1.SetIndex(_line1_2, CType(2, Short))
        line1.SetIndex(_line1_1, CType(1, Short))
        line1.SetIndex(_line1_0, CType(0, Short))
        ylabel.SetIndex(_ylabel_5, CType(5, Short))
        ylabel.SetIndex(_ylabel_4, CType(4, Short))
        ylabel.SetIndex(_ylabel_3, CType(3, Short))
        ylabel.SetIndex(_ylabel_2, CType(2, Short))
        ylabel.SetIndex(_ylabel_1, CType(1, Short))
        ylabel.SetIndex(_ylabel_0, CType(0, Short))
        CType(Me.ylabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwkl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gresp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
