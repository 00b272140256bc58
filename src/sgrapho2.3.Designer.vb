Partial Class sgrapho2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(sgrapho2))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.BZIIP = New System.Windows.Forms.Button
        Me.BZAAP = New System.Windows.Forms.Button
        Me.BGEN = New System.Windows.Forms.Button
        Me.Return1 = New System.Windows.Forms.Button
        Me._Line1_7 = New System.Windows.Forms.Label
        Me._Line1_6 = New System.Windows.Forms.Label
        Me._Line1_10 = New System.Windows.Forms.Label
        Me._Line1_9 = New System.Windows.Forms.Label
        Me._Line1_8 = New System.Windows.Forms.Label
        Me._ylabel_9 = New System.Windows.Forms.Label
        Me._ylabel_8 = New System.Windows.Forms.Label
        Me._ylabel_7 = New System.Windows.Forms.Label
        Me._ylabel_6 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._ylabel_4 = New System.Windows.Forms.Label
        Me._ylabel_5 = New System.Windows.Forms.Label
        Me._pcolor_36 = New System.Windows.Forms.Label
        Me._pcolor_35 = New System.Windows.Forms.Label
        Me._pcolor_34 = New System.Windows.Forms.Label
        Me._pcolor_33 = New System.Windows.Forms.Label
        Me._pcolor_32 = New System.Windows.Forms.Label
        Me._pcolor_28 = New System.Windows.Forms.Label
        Me._pcolor_27 = New System.Windows.Forms.Label
        Me._pcolor_26 = New System.Windows.Forms.Label
        Me._pcolor_25 = New System.Windows.Forms.Label
        Me._pcolor_24 = New System.Windows.Forms.Label
        Me._pcolor_23 = New System.Windows.Forms.Label
        Me._pcolor_22 = New System.Windows.Forms.Label
        Me._pcolor_21 = New System.Windows.Forms.Label
        Me._pcolor_20 = New System.Windows.Forms.Label
        Me._gwkl_40 = New System.Windows.Forms.Label
        Me._wcolor_40 = New System.Windows.Forms.Label
        Me._gwkl_39 = New System.Windows.Forms.Label
        Me._gwkl_38 = New System.Windows.Forms.Label
        Me._gwkl_37 = New System.Windows.Forms.Label
        Me._gwkl_36 = New System.Windows.Forms.Label
        Me._gwkl_35 = New System.Windows.Forms.Label
        Me._gwkl_34 = New System.Windows.Forms.Label
        Me._gwkl_33 = New System.Windows.Forms.Label
        Me._gwkl_32 = New System.Windows.Forms.Label
        Me._gwkl_31 = New System.Windows.Forms.Label
        Me._gwkl_30 = New System.Windows.Forms.Label
        Me._gwkl_29 = New System.Windows.Forms.Label
        Me._gwkl_28 = New System.Windows.Forms.Label
        Me._gwkl_27 = New System.Windows.Forms.Label
        Me._gwkl_26 = New System.Windows.Forms.Label
        Me._gwkl_25 = New System.Windows.Forms.Label
        Me._gwkl_24 = New System.Windows.Forms.Label
        Me._gwkl_23 = New System.Windows.Forms.Label
        Me._gwkl_22 = New System.Windows.Forms.Label
        Me._gwkl_21 = New System.Windows.Forms.Label
        Me._wcolor_39 = New System.Windows.Forms.Label
        Me._wcolor_38 = New System.Windows.Forms.Label
        Me._wcolor_37 = New System.Windows.Forms.Label
        Me._wcolor_36 = New System.Windows.Forms.Label
        Me._wcolor_35 = New System.Windows.Forms.Label
        Me._wcolor_34 = New System.Windows.Forms.Label
        Me._wcolor_33 = New System.Windows.Forms.Label
        Me._wcolor_32 = New System.Windows.Forms.Label
        Me._wcolor_31 = New System.Windows.Forms.Label
        Me._wcolor_30 = New System.Windows.Forms.Label
        Me._wcolor_29 = New System.Windows.Forms.Label
        Me._wcolor_28 = New System.Windows.Forms.Label
        Me._wcolor_27 = New System.Windows.Forms.Label
        Me._wcolor_26 = New System.Windows.Forms.Label
        Me._wcolor_25 = New System.Windows.Forms.Label
        Me._wcolor_24 = New System.Windows.Forms.Label
        Me._wcolor_23 = New System.Windows.Forms.Label
        Me._wcolor_22 = New System.Windows.Forms.Label
        Me._wcolor_21 = New System.Windows.Forms.Label
        Me._ylabel_10 = New System.Windows.Forms.Label
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me.gbox = New System.Windows.Forms.Label
        Me._pcolor_18 = New System.Windows.Forms.Label
        Me._pcolor_17 = New System.Windows.Forms.Label
        Me._pcolor_16 = New System.Windows.Forms.Label
        Me._pcolor_15 = New System.Windows.Forms.Label
        Me._pcolor_14 = New System.Windows.Forms.Label
        Me._pcolor_13 = New System.Windows.Forms.Label
        Me._pcolor_12 = New System.Windows.Forms.Label
        Me._pcolor_11 = New System.Windows.Forms.Label
        Me._pcolor_10 = New System.Windows.Forms.Label
        Me._pcolor_9 = New System.Windows.Forms.Label
        Me._pcolor_8 = New System.Windows.Forms.Label
        Me._pcolor_7 = New System.Windows.Forms.Label
        Me._pcolor_6 = New System.Windows.Forms.Label
        Me._pcolor_5 = New System.Windows.Forms.Label
        Me._pcolor_4 = New System.Windows.Forms.Label
        Me._pcolor_3 = New System.Windows.Forms.Label
        Me._pcolor_2 = New System.Windows.Forms.Label
        Me._pcolor_1 = New System.Windows.Forms.Label
        Me._pcolor_0 = New System.Windows.Forms.Label
        Me.pcolorw = New System.Windows.Forms.Label
        Me.pcoloro = New System.Windows.Forms.Label
        Me._pcolor_19 = New System.Windows.Forms.Label
        Me._ylabel_0 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.lcpulab = New System.Windows.Forms.Label
        Me._ylabel_1 = New System.Windows.Forms.Label
        Me._ylabel_2 = New System.Windows.Forms.Label
        Me._ylabel_3 = New System.Windows.Forms.Label
        Me._wcolor_20 = New System.Windows.Forms.Label
        Me._wcolor_19 = New System.Windows.Forms.Label
        Me._wcolor_18 = New System.Windows.Forms.Label
        Me._wcolor_17 = New System.Windows.Forms.Label
        Me._wcolor_16 = New System.Windows.Forms.Label
        Me._wcolor_15 = New System.Windows.Forms.Label
        Me._wcolor_14 = New System.Windows.Forms.Label
        Me._wcolor_13 = New System.Windows.Forms.Label
        Me._wcolor_12 = New System.Windows.Forms.Label
        Me._wcolor_11 = New System.Windows.Forms.Label
        Me._wcolor_10 = New System.Windows.Forms.Label
        Me._wcolor_9 = New System.Windows.Forms.Label
        Me._wcolor_8 = New System.Windows.Forms.Label
        Me._wcolor_7 = New System.Windows.Forms.Label
        Me._wcolor_6 = New System.Windows.Forms.Label
        Me._wcolor_5 = New System.Windows.Forms.Label
        Me._wcolor_4 = New System.Windows.Forms.Label
        Me._wcolor_3 = New System.Windows.Forms.Label
        Me._wcolor_2 = New System.Windows.Forms.Label
        Me._wcolor_1 = New System.Windows.Forms.Label
        Me._wcolor_0 = New System.Windows.Forms.Label
        Me._gwkl_20 = New System.Windows.Forms.Label
        Me._gwkl_19 = New System.Windows.Forms.Label
        Me._gwkl_18 = New System.Windows.Forms.Label
        Me._gwkl_17 = New System.Windows.Forms.Label
        Me._gwkl_16 = New System.Windows.Forms.Label
        Me._gwkl_15 = New System.Windows.Forms.Label
        Me._gwkl_14 = New System.Windows.Forms.Label
        Me._gwkl_13 = New System.Windows.Forms.Label
        Me._gwkl_12 = New System.Windows.Forms.Label
        Me._gwkl_11 = New System.Windows.Forms.Label
        Me._gwkl_10 = New System.Windows.Forms.Label
        Me._gwkl_9 = New System.Windows.Forms.Label
        Me._gwkl_8 = New System.Windows.Forms.Label
        Me._gwkl_7 = New System.Windows.Forms.Label
        Me._gwkl_6 = New System.Windows.Forms.Label
        Me._gwkl_5 = New System.Windows.Forms.Label
        Me._gwkl_4 = New System.Windows.Forms.Label
        Me._gwkl_3 = New System.Windows.Forms.Label
        Me._gwkl_2 = New System.Windows.Forms.Label
        Me._gwkl_1 = New System.Windows.Forms.Label
        Me.GCPU = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.getime = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._gwkl_0 = New System.Windows.Forms.Label
        Me._pcolor_37 = New System.Windows.Forms.Label
        Me._pcolor_38 = New System.Windows.Forms.Label
        Me._pcolor_39 = New System.Windows.Forms.Label
        Me._pcolor_40 = New System.Windows.Forms.Label
        Me._pcolor_29 = New System.Windows.Forms.Label
        Me._pcolor_30 = New System.Windows.Forms.Label
        Me._pcolor_31 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.gwkl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.pcolor = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.wcolor = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ylabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwkl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcolor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wcolor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ylabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.White
        Me.Text = "Processor Utilization Tracking Screen - General Purpose CP Display"
        Me.ClientSize = New System.Drawing.Size(813, 589)
        Me.Location = New System.Drawing.Point(73, 98)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("sgrapho2.Icon"), System.Drawing.Icon)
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
        Me.Name = "sgrapho2"
        Me.BZIIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BZIIP.Text = "ZIIP"
        Me.BZIIP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BZIIP.Size = New System.Drawing.Size(81, 25)
        Me.BZIIP.Location = New System.Drawing.Point(440, 520)
        Me.BZIIP.TabIndex = 145
        Me.BZIIP.BackColor = System.Drawing.SystemColors.Control
        Me.BZIIP.CausesValidation = True
        Me.BZIIP.Enabled = True
        Me.BZIIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BZIIP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BZIIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BZIIP.TabStop = True
        Me.BZIIP.Name = "BZIIP"
        Me.BZAAP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BZAAP.Text = "ZAAP"
        Me.BZAAP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BZAAP.Size = New System.Drawing.Size(81, 25)
        Me.BZAAP.Location = New System.Drawing.Point(344, 520)
        Me.BZAAP.TabIndex = 144
        Me.BZAAP.BackColor = System.Drawing.SystemColors.Control
        Me.BZAAP.CausesValidation = True
        Me.BZAAP.Enabled = True
        Me.BZAAP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BZAAP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BZAAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BZAAP.TabStop = True
        Me.BZAAP.Name = "BZAAP"
        Me.BGEN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BGEN.Text = "Gen CP"
        Me.BGEN.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BGEN.Size = New System.Drawing.Size(81, 25)
        Me.BGEN.Location = New System.Drawing.Point(248, 520)
        Me.BGEN.TabIndex = 1
        Me.BGEN.BackColor = System.Drawing.SystemColors.Control
        Me.BGEN.CausesValidation = True
        Me.BGEN.Enabled = True
        Me.BGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BGEN.Cursor = System.Windows.Forms.Cursors.Default
        Me.BGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BGEN.TabStop = True
        Me.BGEN.Name = "BGEN"
        Me.Return1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Return1.Text = "Return"
        Me.Return1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Return1.Size = New System.Drawing.Size(73, 25)
        Me.Return1.Location = New System.Drawing.Point(160, 520)
        Me.Return1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Return1, "Return to Running Screen")
        Me.Return1.BackColor = System.Drawing.SystemColors.Control
        Me.Return1.CausesValidation = True
        Me.Return1.Enabled = True
        Me.Return1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Return1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Return1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Return1.TabStop = True
        Me.Return1.Name = "Return1"
        Me._Line1_7.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_7.Visible = True
        Me._Line1_7.Location = New System.Drawing.Point(130, 90)
        Me._Line1_7.Size = New System.Drawing.Size(20, 1)
        Me._Line1_7.Name = "_Line1_7"
        Me._Line1_6.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_6.Visible = True
        Me._Line1_6.Location = New System.Drawing.Point(130, 80)
        Me._Line1_6.Size = New System.Drawing.Size(20, 1)
        Me._Line1_6.Name = "_Line1_6"
        Me._Line1_10.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_10.Visible = True
        Me._Line1_10.Location = New System.Drawing.Point(130, 120)
        Me._Line1_10.Size = New System.Drawing.Size(20, 1)
        Me._Line1_10.Name = "_Line1_10"
        Me._Line1_9.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_9.Visible = True
        Me._Line1_9.Location = New System.Drawing.Point(130, 110)
        Me._Line1_9.Size = New System.Drawing.Size(20, 1)
        Me._Line1_9.Name = "_Line1_9"
        Me._Line1_8.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_8.Visible = True
        Me._Line1_8.Location = New System.Drawing.Point(130, 100)
        Me._Line1_8.Size = New System.Drawing.Size(20, 1)
        Me._Line1_8.Name = "_Line1_8"
        Me._ylabel_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_9.BackColor = System.Drawing.Color.White
        Me._ylabel_9.Text = " 90 %"
        Me._ylabel_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_9.ForeColor = System.Drawing.Color.Black
        Me._ylabel_9.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_9.Location = New System.Drawing.Point(64, 80)
        Me._ylabel_9.TabIndex = 81
        Me._ylabel_9.Enabled = True
        Me._ylabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_9.UseMnemonic = True
        Me._ylabel_9.Visible = True
        Me._ylabel_9.AutoSize = False
        Me._ylabel_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_9.Name = "_ylabel_9"
        Me._ylabel_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_8.BackColor = System.Drawing.Color.White
        Me._ylabel_8.Text = " 80 %"
        Me._ylabel_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_8.ForeColor = System.Drawing.Color.Black
        Me._ylabel_8.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_8.Location = New System.Drawing.Point(64, 128)
        Me._ylabel_8.TabIndex = 80
        Me._ylabel_8.Enabled = True
        Me._ylabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_8.UseMnemonic = True
        Me._ylabel_8.Visible = True
        Me._ylabel_8.AutoSize = False
        Me._ylabel_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_8.Name = "_ylabel_8"
        Me._ylabel_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_7.BackColor = System.Drawing.Color.White
        Me._ylabel_7.Text = " 70 %"
        Me._ylabel_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_7.ForeColor = System.Drawing.Color.Black
        Me._ylabel_7.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_7.Location = New System.Drawing.Point(64, 176)
        Me._ylabel_7.TabIndex = 79
        Me._ylabel_7.Enabled = True
        Me._ylabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_7.UseMnemonic = True
        Me._ylabel_7.Visible = True
        Me._ylabel_7.AutoSize = False
        Me._ylabel_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_7.Name = "_ylabel_7"
        Me._ylabel_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_6.BackColor = System.Drawing.Color.White
        Me._ylabel_6.Text = " 60 %"
        Me._ylabel_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_6.ForeColor = System.Drawing.Color.Black
        Me._ylabel_6.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_6.Location = New System.Drawing.Point(64, 224)
        Me._ylabel_6.TabIndex = 78
        Me._ylabel_6.Enabled = True
        Me._ylabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_6.UseMnemonic = True
        Me._ylabel_6.Visible = True
        Me._ylabel_6.AutoSize = False
        Me._ylabel_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_6.Name = "_ylabel_6"
        Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_4.Visible = True
        Me._Line1_4.Location = New System.Drawing.Point(130, 170)
        Me._Line1_4.Size = New System.Drawing.Size(20, 1)
        Me._Line1_4.Name = "_Line1_4"
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_3.Visible = True
        Me._Line1_3.Location = New System.Drawing.Point(130, 290)
        Me._Line1_3.Size = New System.Drawing.Size(20, 1)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Visible = True
        Me._Line1_2.Location = New System.Drawing.Point(130, 410)
        Me._Line1_2.Size = New System.Drawing.Size(20, 1)
        Me._Line1_2.Name = "_Line1_2"
        Me._ylabel_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_4.BackColor = System.Drawing.Color.White
        Me._ylabel_4.Text = "40 %"
        Me._ylabel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_4.ForeColor = System.Drawing.Color.Black
        Me._ylabel_4.Size = New System.Drawing.Size(33, 17)
        Me._ylabel_4.Location = New System.Drawing.Point(72, 320)
        Me._ylabel_4.TabIndex = 49
        Me._ylabel_4.Enabled = True
        Me._ylabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_4.UseMnemonic = True
        Me._ylabel_4.Visible = True
        Me._ylabel_4.AutoSize = False
        Me._ylabel_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_4.Name = "_ylabel_4"
        Me._ylabel_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_5.BackColor = System.Drawing.Color.White
        Me._ylabel_5.Text = " 50 %"
        Me._ylabel_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_5.ForeColor = System.Drawing.Color.Black
        Me._ylabel_5.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_5.Location = New System.Drawing.Point(64, 272)
        Me._ylabel_5.TabIndex = 48
        Me._ylabel_5.Enabled = True
        Me._ylabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_5.UseMnemonic = True
        Me._ylabel_5.Visible = True
        Me._ylabel_5.AutoSize = False
        Me._ylabel_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_5.Name = "_ylabel_5"
        Me._pcolor_36.BackColor = System.Drawing.Color.Blue
        Me._pcolor_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_36.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_36.Location = New System.Drawing.Point(112, 128)
        Me._pcolor_36.TabIndex = 139
        Me._pcolor_36.Visible = False
        Me._pcolor_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_36.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_36.Enabled = True
        Me._pcolor_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_36.UseMnemonic = True
        Me._pcolor_36.AutoSize = False
        Me._pcolor_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_36.Name = "_pcolor_36"
        Me._pcolor_35.BackColor = System.Drawing.Color.Blue
        Me._pcolor_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_35.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_35.Location = New System.Drawing.Point(112, 144)
        Me._pcolor_35.TabIndex = 138
        Me._pcolor_35.Visible = False
        Me._pcolor_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_35.Enabled = True
        Me._pcolor_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_35.UseMnemonic = True
        Me._pcolor_35.AutoSize = False
        Me._pcolor_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_35.Name = "_pcolor_35"
        Me._pcolor_34.BackColor = System.Drawing.Color.Blue
        Me._pcolor_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_34.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_34.Location = New System.Drawing.Point(112, 160)
        Me._pcolor_34.TabIndex = 137
        Me._pcolor_34.Visible = False
        Me._pcolor_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_34.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_34.Enabled = True
        Me._pcolor_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_34.UseMnemonic = True
        Me._pcolor_34.AutoSize = False
        Me._pcolor_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_34.Name = "_pcolor_34"
        Me._pcolor_33.BackColor = System.Drawing.Color.Blue
        Me._pcolor_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_33.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_33.Location = New System.Drawing.Point(112, 176)
        Me._pcolor_33.TabIndex = 136
        Me._pcolor_33.Visible = False
        Me._pcolor_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_33.Enabled = True
        Me._pcolor_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_33.UseMnemonic = True
        Me._pcolor_33.AutoSize = False
        Me._pcolor_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_33.Name = "_pcolor_33"
        Me._pcolor_32.BackColor = System.Drawing.Color.Blue
        Me._pcolor_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_32.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_32.Location = New System.Drawing.Point(112, 192)
        Me._pcolor_32.TabIndex = 135
        Me._pcolor_32.Visible = False
        Me._pcolor_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_32.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_32.Enabled = True
        Me._pcolor_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_32.UseMnemonic = True
        Me._pcolor_32.AutoSize = False
        Me._pcolor_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_32.Name = "_pcolor_32"
        Me._pcolor_28.BackColor = System.Drawing.Color.Blue
        Me._pcolor_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_28.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_28.Location = New System.Drawing.Point(112, 248)
        Me._pcolor_28.TabIndex = 131
        Me._pcolor_28.Visible = False
        Me._pcolor_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_28.Enabled = True
        Me._pcolor_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_28.UseMnemonic = True
        Me._pcolor_28.AutoSize = False
        Me._pcolor_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_28.Name = "_pcolor_28"
        Me._pcolor_27.BackColor = System.Drawing.Color.Blue
        Me._pcolor_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_27.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_27.Location = New System.Drawing.Point(112, 264)
        Me._pcolor_27.TabIndex = 130
        Me._pcolor_27.Visible = False
        Me._pcolor_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_27.Enabled = True
        Me._pcolor_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_27.UseMnemonic = True
        Me._pcolor_27.AutoSize = False
        Me._pcolor_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_27.Name = "_pcolor_27"
        Me._pcolor_26.BackColor = System.Drawing.Color.Blue
        Me._pcolor_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_26.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_26.Location = New System.Drawing.Point(112, 280)
        Me._pcolor_26.TabIndex = 129
        Me._pcolor_26.Visible = False
        Me._pcolor_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_26.Enabled = True
        Me._pcolor_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_26.UseMnemonic = True
        Me._pcolor_26.AutoSize = False
        Me._pcolor_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_26.Name = "_pcolor_26"
        Me._pcolor_25.BackColor = System.Drawing.Color.Blue
        Me._pcolor_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_25.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_25.Location = New System.Drawing.Point(112, 288)
        Me._pcolor_25.TabIndex = 128
        Me._pcolor_25.Visible = False
        Me._pcolor_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_25.Enabled = True
        Me._pcolor_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_25.UseMnemonic = True
        Me._pcolor_25.AutoSize = False
        Me._pcolor_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_25.Name = "_pcolor_25"
        Me._pcolor_24.BackColor = System.Drawing.Color.Blue
        Me._pcolor_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_24.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_24.Location = New System.Drawing.Point(112, 296)
        Me._pcolor_24.TabIndex = 127
        Me._pcolor_24.Visible = False
        Me._pcolor_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_24.Enabled = True
        Me._pcolor_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_24.UseMnemonic = True
        Me._pcolor_24.AutoSize = False
        Me._pcolor_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_24.Name = "_pcolor_24"
        Me._pcolor_23.BackColor = System.Drawing.Color.Blue
        Me._pcolor_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_23.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_23.Location = New System.Drawing.Point(112, 312)
        Me._pcolor_23.TabIndex = 126
        Me._pcolor_23.Visible = False
        Me._pcolor_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_23.Enabled = True
        Me._pcolor_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_23.UseMnemonic = True
        Me._pcolor_23.AutoSize = False
        Me._pcolor_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_23.Name = "_pcolor_23"
        Me._pcolor_22.BackColor = System.Drawing.Color.Blue
        Me._pcolor_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_22.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_22.Location = New System.Drawing.Point(112, 320)
        Me._pcolor_22.TabIndex = 125
        Me._pcolor_22.Visible = False
        Me._pcolor_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_22.Enabled = True
        Me._pcolor_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_22.UseMnemonic = True
        Me._pcolor_22.AutoSize = False
        Me._pcolor_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_22.Name = "_pcolor_22"
        Me._pcolor_21.BackColor = System.Drawing.Color.Blue
        Me._pcolor_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_21.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_21.Location = New System.Drawing.Point(112, 336)
        Me._pcolor_21.TabIndex = 124
        Me._pcolor_21.Visible = False
        Me._pcolor_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_21.Enabled = True
        Me._pcolor_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_21.UseMnemonic = True
        Me._pcolor_21.AutoSize = False
        Me._pcolor_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_21.Name = "_pcolor_21"
        Me._pcolor_20.BackColor = System.Drawing.Color.Blue
        Me._pcolor_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_20.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_20.Location = New System.Drawing.Point(112, 352)
        Me._pcolor_20.TabIndex = 123
        Me._pcolor_20.Visible = False
        Me._pcolor_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_20.Enabled = True
        Me._pcolor_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_20.UseMnemonic = True
        Me._pcolor_20.AutoSize = False
        Me._pcolor_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_20.Name = "_pcolor_20"
        Me._gwkl_40.BackColor = System.Drawing.Color.White
        Me._gwkl_40.Text = "Label1"
        Me._gwkl_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_40.ForeColor = System.Drawing.Color.Black
        Me._gwkl_40.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_40.Location = New System.Drawing.Point(728, 496)
        Me._gwkl_40.TabIndex = 122
        Me._gwkl_40.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_40.Enabled = True
        Me._gwkl_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_40.UseMnemonic = True
        Me._gwkl_40.Visible = True
        Me._gwkl_40.AutoSize = False
        Me._gwkl_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_40.Name = "_gwkl_40"
        Me._wcolor_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_40.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_40.Location = New System.Drawing.Point(688, 496)
        Me._wcolor_40.TabIndex = 121
        Me._wcolor_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_40.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_40.Enabled = True
        Me._wcolor_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_40.UseMnemonic = True
        Me._wcolor_40.Visible = True
        Me._wcolor_40.AutoSize = False
        Me._wcolor_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_40.Name = "_wcolor_40"
        Me._gwkl_39.BackColor = System.Drawing.Color.White
        Me._gwkl_39.Text = "Label1"
        Me._gwkl_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_39.ForeColor = System.Drawing.Color.Black
        Me._gwkl_39.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_39.Location = New System.Drawing.Point(728, 472)
        Me._gwkl_39.TabIndex = 120
        Me._gwkl_39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_39.Enabled = True
        Me._gwkl_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_39.UseMnemonic = True
        Me._gwkl_39.Visible = True
        Me._gwkl_39.AutoSize = False
        Me._gwkl_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_39.Name = "_gwkl_39"
        Me._gwkl_38.BackColor = System.Drawing.Color.White
        Me._gwkl_38.Text = "Label1"
        Me._gwkl_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_38.ForeColor = System.Drawing.Color.Black
        Me._gwkl_38.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_38.Location = New System.Drawing.Point(728, 448)
        Me._gwkl_38.TabIndex = 119
        Me._gwkl_38.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_38.Enabled = True
        Me._gwkl_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_38.UseMnemonic = True
        Me._gwkl_38.Visible = True
        Me._gwkl_38.AutoSize = False
        Me._gwkl_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_38.Name = "_gwkl_38"
        Me._gwkl_37.BackColor = System.Drawing.Color.White
        Me._gwkl_37.Text = "Label1"
        Me._gwkl_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_37.ForeColor = System.Drawing.Color.Black
        Me._gwkl_37.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_37.Location = New System.Drawing.Point(728, 424)
        Me._gwkl_37.TabIndex = 118
        Me._gwkl_37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_37.Enabled = True
        Me._gwkl_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_37.UseMnemonic = True
        Me._gwkl_37.Visible = True
        Me._gwkl_37.AutoSize = False
        Me._gwkl_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_37.Name = "_gwkl_37"
        Me._gwkl_36.BackColor = System.Drawing.Color.White
        Me._gwkl_36.Text = "Label1"
        Me._gwkl_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_36.ForeColor = System.Drawing.Color.Black
        Me._gwkl_36.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_36.Location = New System.Drawing.Point(728, 400)
        Me._gwkl_36.TabIndex = 117
        Me._gwkl_36.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_36.Enabled = True
        Me._gwkl_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_36.UseMnemonic = True
        Me._gwkl_36.Visible = True
        Me._gwkl_36.AutoSize = False
        Me._gwkl_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_36.Name = "_gwkl_36"
        Me._gwkl_35.BackColor = System.Drawing.Color.White
        Me._gwkl_35.Text = "Label1"
        Me._gwkl_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_35.ForeColor = System.Drawing.Color.Black
        Me._gwkl_35.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_35.Location = New System.Drawing.Point(728, 376)
        Me._gwkl_35.TabIndex = 116
        Me._gwkl_35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_35.Enabled = True
        Me._gwkl_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_35.UseMnemonic = True
        Me._gwkl_35.Visible = True
        Me._gwkl_35.AutoSize = False
        Me._gwkl_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_35.Name = "_gwkl_35"
        Me._gwkl_34.BackColor = System.Drawing.Color.White
        Me._gwkl_34.Text = "Label1"
        Me._gwkl_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_34.ForeColor = System.Drawing.Color.Black
        Me._gwkl_34.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_34.Location = New System.Drawing.Point(728, 352)
        Me._gwkl_34.TabIndex = 115
        Me._gwkl_34.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_34.Enabled = True
        Me._gwkl_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_34.UseMnemonic = True
        Me._gwkl_34.Visible = True
        Me._gwkl_34.AutoSize = False
        Me._gwkl_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_34.Name = "_gwkl_34"
        Me._gwkl_33.BackColor = System.Drawing.Color.White
        Me._gwkl_33.Text = "Label1"
        Me._gwkl_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_33.ForeColor = System.Drawing.Color.Black
        Me._gwkl_33.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_33.Location = New System.Drawing.Point(728, 328)
        Me._gwkl_33.TabIndex = 114
        Me._gwkl_33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_33.Enabled = True
        Me._gwkl_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_33.UseMnemonic = True
        Me._gwkl_33.Visible = True
        Me._gwkl_33.AutoSize = False
        Me._gwkl_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_33.Name = "_gwkl_33"
        Me._gwkl_32.BackColor = System.Drawing.Color.White
        Me._gwkl_32.Text = "Label1"
        Me._gwkl_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_32.ForeColor = System.Drawing.Color.Black
        Me._gwkl_32.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_32.Location = New System.Drawing.Point(728, 304)
        Me._gwkl_32.TabIndex = 113
        Me._gwkl_32.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_32.Enabled = True
        Me._gwkl_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_32.UseMnemonic = True
        Me._gwkl_32.Visible = True
        Me._gwkl_32.AutoSize = False
        Me._gwkl_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_32.Name = "_gwkl_32"
        Me._gwkl_31.BackColor = System.Drawing.Color.White
        Me._gwkl_31.Text = "Label1"
        Me._gwkl_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_31.ForeColor = System.Drawing.Color.Black
        Me._gwkl_31.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_31.Location = New System.Drawing.Point(728, 280)
        Me._gwkl_31.TabIndex = 112
        Me._gwkl_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_31.Enabled = True
        Me._gwkl_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_31.UseMnemonic = True
        Me._gwkl_31.Visible = True
        Me._gwkl_31.AutoSize = False
        Me._gwkl_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_31.Name = "_gwkl_31"
        Me._gwkl_30.BackColor = System.Drawing.Color.White
        Me._gwkl_30.Text = "Label1"
        Me._gwkl_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_30.ForeColor = System.Drawing.Color.Black
        Me._gwkl_30.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_30.Location = New System.Drawing.Point(728, 256)
        Me._gwkl_30.TabIndex = 111
        Me._gwkl_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_30.Enabled = True
        Me._gwkl_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_30.UseMnemonic = True
        Me._gwkl_30.Visible = True
        Me._gwkl_30.AutoSize = False
        Me._gwkl_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_30.Name = "_gwkl_30"
        Me._gwkl_29.BackColor = System.Drawing.Color.White
        Me._gwkl_29.Text = "Label1"
        Me._gwkl_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_29.ForeColor = System.Drawing.Color.Black
        Me._gwkl_29.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_29.Location = New System.Drawing.Point(728, 232)
        Me._gwkl_29.TabIndex = 110
        Me._gwkl_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_29.Enabled = True
        Me._gwkl_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_29.UseMnemonic = True
        Me._gwkl_29.Visible = True
        Me._gwkl_29.AutoSize = False
        Me._gwkl_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_29.Name = "_gwkl_29"
        Me._gwkl_28.BackColor = System.Drawing.Color.White
        Me._gwkl_28.Text = "Label1"
        Me._gwkl_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_28.ForeColor = System.Drawing.Color.Black
        Me._gwkl_28.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_28.Location = New System.Drawing.Point(728, 208)
        Me._gwkl_28.TabIndex = 109
        Me._gwkl_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_28.Enabled = True
        Me._gwkl_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_28.UseMnemonic = True
        Me._gwkl_28.Visible = True
        Me._gwkl_28.AutoSize = False
        Me._gwkl_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_28.Name = "_gwkl_28"
        Me._gwkl_27.BackColor = System.Drawing.Color.White
        Me._gwkl_27.Text = "Label1"
        Me._gwkl_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_27.ForeColor = System.Drawing.Color.Black
        Me._gwkl_27.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_27.Location = New System.Drawing.Point(728, 184)
        Me._gwkl_27.TabIndex = 108
        Me._gwkl_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_27.Enabled = True
        Me._gwkl_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_27.UseMnemonic = True
        Me._gwkl_27.Visible = True
        Me._gwkl_27.AutoSize = False
        Me._gwkl_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_27.Name = "_gwkl_27"
        Me._gwkl_26.BackColor = System.Drawing.Color.White
        Me._gwkl_26.Text = "Label1"
        Me._gwkl_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_26.ForeColor = System.Drawing.Color.Black
        Me._gwkl_26.Size = New System.Drawing.Size(88, 17)
        Me._gwkl_26.Location = New System.Drawing.Point(728, 160)
        Me._gwkl_26.TabIndex = 107
        Me._gwkl_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_26.Enabled = True
        Me._gwkl_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_26.UseMnemonic = True
        Me._gwkl_26.Visible = True
        Me._gwkl_26.AutoSize = False
        Me._gwkl_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_26.Name = "_gwkl_26"
        Me._gwkl_25.BackColor = System.Drawing.Color.White
        Me._gwkl_25.Text = "Label1"
        Me._gwkl_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_25.ForeColor = System.Drawing.Color.Black
        Me._gwkl_25.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_25.Location = New System.Drawing.Point(728, 136)
        Me._gwkl_25.TabIndex = 106
        Me._gwkl_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_25.Enabled = True
        Me._gwkl_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_25.UseMnemonic = True
        Me._gwkl_25.Visible = True
        Me._gwkl_25.AutoSize = False
        Me._gwkl_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_25.Name = "_gwkl_25"
        Me._gwkl_24.BackColor = System.Drawing.Color.White
        Me._gwkl_24.Text = "Label1"
        Me._gwkl_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_24.ForeColor = System.Drawing.Color.Black
        Me._gwkl_24.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_24.Location = New System.Drawing.Point(728, 112)
        Me._gwkl_24.TabIndex = 105
        Me._gwkl_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_24.Enabled = True
        Me._gwkl_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_24.UseMnemonic = True
        Me._gwkl_24.Visible = True
        Me._gwkl_24.AutoSize = False
        Me._gwkl_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_24.Name = "_gwkl_24"
        Me._gwkl_23.BackColor = System.Drawing.Color.White
        Me._gwkl_23.Text = "Label1"
        Me._gwkl_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_23.ForeColor = System.Drawing.Color.Black
        Me._gwkl_23.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_23.Location = New System.Drawing.Point(728, 88)
        Me._gwkl_23.TabIndex = 104
        Me._gwkl_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_23.Enabled = True
        Me._gwkl_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_23.UseMnemonic = True
        Me._gwkl_23.Visible = True
        Me._gwkl_23.AutoSize = False
        Me._gwkl_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_23.Name = "_gwkl_23"
        Me._gwkl_22.BackColor = System.Drawing.Color.White
        Me._gwkl_22.Text = "Label1"
        Me._gwkl_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_22.ForeColor = System.Drawing.Color.Black
        Me._gwkl_22.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_22.Location = New System.Drawing.Point(728, 64)
        Me._gwkl_22.TabIndex = 103
        Me._gwkl_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_22.Enabled = True
        Me._gwkl_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_22.UseMnemonic = True
        Me._gwkl_22.Visible = True
        Me._gwkl_22.AutoSize = False
        Me._gwkl_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_22.Name = "_gwkl_22"
        Me._gwkl_21.BackColor = System.Drawing.Color.White
        Me._gwkl_21.Text = "Label1"
        Me._gwkl_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_21.ForeColor = System.Drawing.Color.Black
        Me._gwkl_21.Size = New System.Drawing.Size(84, 17)
        Me._gwkl_21.Location = New System.Drawing.Point(728, 40)
        Me._gwkl_21.TabIndex = 102
        Me._gwkl_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_21.Enabled = True
        Me._gwkl_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_21.UseMnemonic = True
        Me._gwkl_21.Visible = True
        Me._gwkl_21.AutoSize = False
        Me._gwkl_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_21.Name = "_gwkl_21"
        Me._wcolor_39.BackColor = System.Drawing.Color.Cyan
        Me._wcolor_39.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_39.Location = New System.Drawing.Point(688, 472)
        Me._wcolor_39.TabIndex = 101
        Me._wcolor_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_39.Enabled = True
        Me._wcolor_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_39.UseMnemonic = True
        Me._wcolor_39.Visible = True
        Me._wcolor_39.AutoSize = False
        Me._wcolor_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_39.Name = "_wcolor_39"
        Me._wcolor_38.BackColor = System.Drawing.Color.Blue
        Me._wcolor_38.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_38.Location = New System.Drawing.Point(688, 448)
        Me._wcolor_38.TabIndex = 100
        Me._wcolor_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_38.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_38.Enabled = True
        Me._wcolor_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_38.UseMnemonic = True
        Me._wcolor_38.Visible = True
        Me._wcolor_38.AutoSize = False
        Me._wcolor_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_38.Name = "_wcolor_38"
        Me._wcolor_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_37.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_37.Location = New System.Drawing.Point(688, 424)
        Me._wcolor_37.TabIndex = 99
        Me._wcolor_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_37.Enabled = True
        Me._wcolor_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_37.UseMnemonic = True
        Me._wcolor_37.Visible = True
        Me._wcolor_37.AutoSize = False
        Me._wcolor_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_37.Name = "_wcolor_37"
        Me._wcolor_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_36.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_36.Location = New System.Drawing.Point(688, 400)
        Me._wcolor_36.TabIndex = 98
        Me._wcolor_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_36.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_36.Enabled = True
        Me._wcolor_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_36.UseMnemonic = True
        Me._wcolor_36.Visible = True
        Me._wcolor_36.AutoSize = False
        Me._wcolor_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_36.Name = "_wcolor_36"
        Me._wcolor_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_35.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_35.Location = New System.Drawing.Point(688, 376)
        Me._wcolor_35.TabIndex = 97
        Me._wcolor_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_35.Enabled = True
        Me._wcolor_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_35.UseMnemonic = True
        Me._wcolor_35.Visible = True
        Me._wcolor_35.AutoSize = False
        Me._wcolor_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_35.Name = "_wcolor_35"
        Me._wcolor_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_34.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_34.Location = New System.Drawing.Point(688, 352)
        Me._wcolor_34.TabIndex = 96
        Me._wcolor_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_34.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_34.Enabled = True
        Me._wcolor_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_34.UseMnemonic = True
        Me._wcolor_34.Visible = True
        Me._wcolor_34.AutoSize = False
        Me._wcolor_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_34.Name = "_wcolor_34"
        Me._wcolor_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_33.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_33.Location = New System.Drawing.Point(688, 328)
        Me._wcolor_33.TabIndex = 95
        Me._wcolor_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_33.Enabled = True
        Me._wcolor_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_33.UseMnemonic = True
        Me._wcolor_33.Visible = True
        Me._wcolor_33.AutoSize = False
        Me._wcolor_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_33.Name = "_wcolor_33"
        Me._wcolor_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_32.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_32.Location = New System.Drawing.Point(688, 304)
        Me._wcolor_32.TabIndex = 94
        Me._wcolor_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_32.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_32.Enabled = True
        Me._wcolor_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_32.UseMnemonic = True
        Me._wcolor_32.Visible = True
        Me._wcolor_32.AutoSize = False
        Me._wcolor_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_32.Name = "_wcolor_32"
        Me._wcolor_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_31.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_31.Location = New System.Drawing.Point(688, 280)
        Me._wcolor_31.TabIndex = 93
        Me._wcolor_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_31.Enabled = True
        Me._wcolor_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_31.UseMnemonic = True
        Me._wcolor_31.Visible = True
        Me._wcolor_31.AutoSize = False
        Me._wcolor_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_31.Name = "_wcolor_31"
        Me._wcolor_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_30.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_30.Location = New System.Drawing.Point(688, 256)
        Me._wcolor_30.TabIndex = 92
        Me._wcolor_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_30.Enabled = True
        Me._wcolor_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_30.UseMnemonic = True
        Me._wcolor_30.Visible = True
        Me._wcolor_30.AutoSize = False
        Me._wcolor_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_30.Name = "_wcolor_30"
        Me._wcolor_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_29.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_29.Location = New System.Drawing.Point(688, 232)
        Me._wcolor_29.TabIndex = 91
        Me._wcolor_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_29.Enabled = True
        Me._wcolor_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_29.UseMnemonic = True
        Me._wcolor_29.Visible = True
        Me._wcolor_29.AutoSize = False
        Me._wcolor_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_29.Name = "_wcolor_29"
        Me._wcolor_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_28.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_28.Location = New System.Drawing.Point(688, 208)
        Me._wcolor_28.TabIndex = 90
        Me._wcolor_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_28.Enabled = True
        Me._wcolor_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_28.UseMnemonic = True
        Me._wcolor_28.Visible = True
        Me._wcolor_28.AutoSize = False
        Me._wcolor_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_28.Name = "_wcolor_28"
        Me._wcolor_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_27.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_27.Location = New System.Drawing.Point(688, 184)
        Me._wcolor_27.TabIndex = 89
        Me._wcolor_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_27.Enabled = True
        Me._wcolor_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_27.UseMnemonic = True
        Me._wcolor_27.Visible = True
        Me._wcolor_27.AutoSize = False
        Me._wcolor_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_27.Name = "_wcolor_27"
        Me._wcolor_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._wcolor_26.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_26.Location = New System.Drawing.Point(688, 160)
        Me._wcolor_26.TabIndex = 88
        Me._wcolor_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_26.Enabled = True
        Me._wcolor_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_26.UseMnemonic = True
        Me._wcolor_26.Visible = True
        Me._wcolor_26.AutoSize = False
        Me._wcolor_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_26.Name = "_wcolor_26"
        Me._wcolor_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_25.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_25.Location = New System.Drawing.Point(688, 136)
        Me._wcolor_25.TabIndex = 87
        Me._wcolor_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_25.Enabled = True
        Me._wcolor_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_25.UseMnemonic = True
        Me._wcolor_25.Visible = True
        Me._wcolor_25.AutoSize = False
        Me._wcolor_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_25.Name = "_wcolor_25"
        Me._wcolor_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._wcolor_24.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_24.Location = New System.Drawing.Point(688, 112)
        Me._wcolor_24.TabIndex = 86
        Me._wcolor_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_24.Enabled = True
        Me._wcolor_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_24.UseMnemonic = True
        Me._wcolor_24.Visible = True
        Me._wcolor_24.AutoSize = False
        Me._wcolor_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_24.Name = "_wcolor_24"
        Me._wcolor_23.BackColor = System.Drawing.Color.Green
        Me._wcolor_23.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_23.Location = New System.Drawing.Point(688, 88)
        Me._wcolor_23.TabIndex = 85
        Me._wcolor_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_23.Enabled = True
        Me._wcolor_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_23.UseMnemonic = True
        Me._wcolor_23.Visible = True
        Me._wcolor_23.AutoSize = False
        Me._wcolor_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_23.Name = "_wcolor_23"
        Me._wcolor_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_22.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_22.Location = New System.Drawing.Point(688, 64)
        Me._wcolor_22.TabIndex = 84
        Me._wcolor_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_22.Enabled = True
        Me._wcolor_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_22.UseMnemonic = True
        Me._wcolor_22.Visible = True
        Me._wcolor_22.AutoSize = False
        Me._wcolor_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_22.Name = "_wcolor_22"
        Me._wcolor_21.BackColor = System.Drawing.Color.Black
        Me._wcolor_21.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_21.Location = New System.Drawing.Point(688, 40)
        Me._wcolor_21.TabIndex = 83
        Me._wcolor_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_21.Enabled = True
        Me._wcolor_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_21.UseMnemonic = True
        Me._wcolor_21.Visible = True
        Me._wcolor_21.AutoSize = False
        Me._wcolor_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._wcolor_21.Name = "_wcolor_21"
        Me._ylabel_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_10.BackColor = System.Drawing.Color.White
        Me._ylabel_10.Text = "100 %"
        Me._ylabel_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_10.ForeColor = System.Drawing.Color.Black
        Me._ylabel_10.Size = New System.Drawing.Size(41, 17)
        Me._ylabel_10.Location = New System.Drawing.Point(64, 32)
        Me._ylabel_10.TabIndex = 82
        Me._ylabel_10.Enabled = True
        Me._ylabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_10.UseMnemonic = True
        Me._ylabel_10.Visible = True
        Me._ylabel_10.AutoSize = False
        Me._ylabel_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_10.Name = "_ylabel_10"
        Me._Line1_5.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_5.Visible = True
        Me._Line1_5.Location = New System.Drawing.Point(130, 50)
        Me._Line1_5.Size = New System.Drawing.Size(20, 1)
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Visible = True
        Me._Line1_1.Location = New System.Drawing.Point(130, 530)
        Me._Line1_1.Size = New System.Drawing.Size(20, 1)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Visible = True
        Me._Line1_0.Location = New System.Drawing.Point(130, 650)
        Me._Line1_0.Size = New System.Drawing.Size(20, 1)
        Me._Line1_0.Name = "_Line1_0"
        Me.gbox.BackColor = System.Drawing.Color.Transparent
        Me.gbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gbox.Size = New System.Drawing.Size(320, 481)
        Me.gbox.Location = New System.Drawing.Point(112, 40)
        Me.gbox.TabIndex = 77
        Me.gbox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbox.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.gbox.Enabled = True
        Me.gbox.Cursor = System.Windows.Forms.Cursors.Default
        Me.gbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbox.UseMnemonic = True
        Me.gbox.Visible = True
        Me.gbox.AutoSize = False
        Me.gbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gbox.Name = "gbox"
        Me._pcolor_18.BackColor = System.Drawing.Color.Blue
        Me._pcolor_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_18.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_18.Location = New System.Drawing.Point(112, 352)
        Me._pcolor_18.TabIndex = 76
        Me._pcolor_18.Visible = False
        Me._pcolor_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_18.Enabled = True
        Me._pcolor_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_18.UseMnemonic = True
        Me._pcolor_18.AutoSize = False
        Me._pcolor_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_18.Name = "_pcolor_18"
        Me._pcolor_17.BackColor = System.Drawing.Color.Blue
        Me._pcolor_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_17.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_17.Location = New System.Drawing.Point(112, 336)
        Me._pcolor_17.TabIndex = 75
        Me._pcolor_17.Visible = False
        Me._pcolor_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_17.Enabled = True
        Me._pcolor_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_17.UseMnemonic = True
        Me._pcolor_17.AutoSize = False
        Me._pcolor_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_17.Name = "_pcolor_17"
        Me._pcolor_16.BackColor = System.Drawing.Color.Blue
        Me._pcolor_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_16.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_16.Location = New System.Drawing.Point(112, 320)
        Me._pcolor_16.TabIndex = 74
        Me._pcolor_16.Visible = False
        Me._pcolor_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_16.Enabled = True
        Me._pcolor_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_16.UseMnemonic = True
        Me._pcolor_16.AutoSize = False
        Me._pcolor_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_16.Name = "_pcolor_16"
        Me._pcolor_15.BackColor = System.Drawing.Color.Blue
        Me._pcolor_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_15.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_15.Location = New System.Drawing.Point(112, 312)
        Me._pcolor_15.TabIndex = 73
        Me._pcolor_15.Visible = False
        Me._pcolor_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_15.Enabled = True
        Me._pcolor_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_15.UseMnemonic = True
        Me._pcolor_15.AutoSize = False
        Me._pcolor_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_15.Name = "_pcolor_15"
        Me._pcolor_14.BackColor = System.Drawing.Color.Blue
        Me._pcolor_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_14.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_14.Location = New System.Drawing.Point(112, 296)
        Me._pcolor_14.TabIndex = 72
        Me._pcolor_14.Visible = False
        Me._pcolor_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_14.Enabled = True
        Me._pcolor_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_14.UseMnemonic = True
        Me._pcolor_14.AutoSize = False
        Me._pcolor_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_14.Name = "_pcolor_14"
        Me._pcolor_13.BackColor = System.Drawing.Color.Blue
        Me._pcolor_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_13.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_13.Location = New System.Drawing.Point(112, 288)
        Me._pcolor_13.TabIndex = 71
        Me._pcolor_13.Visible = False
        Me._pcolor_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_13.Enabled = True
        Me._pcolor_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_13.UseMnemonic = True
        Me._pcolor_13.AutoSize = False
        Me._pcolor_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_13.Name = "_pcolor_13"
        Me._pcolor_12.BackColor = System.Drawing.Color.Blue
        Me._pcolor_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_12.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_12.Location = New System.Drawing.Point(112, 280)
        Me._pcolor_12.TabIndex = 70
        Me._pcolor_12.Visible = False
        Me._pcolor_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_12.Enabled = True
        Me._pcolor_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_12.UseMnemonic = True
        Me._pcolor_12.AutoSize = False
        Me._pcolor_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_12.Name = "_pcolor_12"
        Me._pcolor_11.BackColor = System.Drawing.Color.Blue
        Me._pcolor_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_11.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_11.Location = New System.Drawing.Point(112, 264)
        Me._pcolor_11.TabIndex = 69
        Me._pcolor_11.Visible = False
        Me._pcolor_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_11.Enabled = True
        Me._pcolor_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_11.UseMnemonic = True
        Me._pcolor_11.AutoSize = False
        Me._pcolor_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_11.Name = "_pcolor_11"
        Me._pcolor_10.BackColor = System.Drawing.Color.Blue
        Me._pcolor_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_10.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_10.Location = New System.Drawing.Point(112, 248)
        Me._pcolor_10.TabIndex = 68
        Me._pcolor_10.Visible = False
        Me._pcolor_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_10.Enabled = True
        Me._pcolor_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_10.UseMnemonic = True
        Me._pcolor_10.AutoSize = False
        Me._pcolor_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_10.Name = "_pcolor_10"
        Me._pcolor_9.BackColor = System.Drawing.Color.Blue
        Me._pcolor_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_9.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_9.Location = New System.Drawing.Point(112, 272)
        Me._pcolor_9.TabIndex = 67
        Me._pcolor_9.Visible = False
        Me._pcolor_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_9.Enabled = True
        Me._pcolor_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_9.UseMnemonic = True
        Me._pcolor_9.AutoSize = False
        Me._pcolor_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_9.Name = "_pcolor_9"
        Me._pcolor_8.BackColor = System.Drawing.Color.Blue
        Me._pcolor_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_8.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_8.Location = New System.Drawing.Point(112, 224)
        Me._pcolor_8.TabIndex = 66
        Me._pcolor_8.Visible = False
        Me._pcolor_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_8.Enabled = True
        Me._pcolor_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_8.UseMnemonic = True
        Me._pcolor_8.AutoSize = False
        Me._pcolor_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_8.Name = "_pcolor_8"
        Me._pcolor_7.BackColor = System.Drawing.Color.Blue
        Me._pcolor_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_7.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_7.Location = New System.Drawing.Point(112, 208)
        Me._pcolor_7.TabIndex = 65
        Me._pcolor_7.Visible = False
        Me._pcolor_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_7.Enabled = True
        Me._pcolor_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_7.UseMnemonic = True
        Me._pcolor_7.AutoSize = False
        Me._pcolor_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_7.Name = "_pcolor_7"
        Me._pcolor_6.BackColor = System.Drawing.Color.Blue
        Me._pcolor_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_6.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_6.Location = New System.Drawing.Point(112, 192)
        Me._pcolor_6.TabIndex = 64
        Me._pcolor_6.Visible = False
        Me._pcolor_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_6.Enabled = True
        Me._pcolor_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_6.UseMnemonic = True
        Me._pcolor_6.AutoSize = False
        Me._pcolor_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_6.Name = "_pcolor_6"
        Me._pcolor_5.BackColor = System.Drawing.Color.Blue
        Me._pcolor_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_5.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_5.Location = New System.Drawing.Point(112, 176)
        Me._pcolor_5.TabIndex = 63
        Me._pcolor_5.Visible = False
        Me._pcolor_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_5.Enabled = True
        Me._pcolor_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_5.UseMnemonic = True
        Me._pcolor_5.AutoSize = False
        Me._pcolor_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_5.Name = "_pcolor_5"
        Me._pcolor_4.BackColor = System.Drawing.Color.Blue
        Me._pcolor_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_4.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_4.Location = New System.Drawing.Point(112, 160)
        Me._pcolor_4.TabIndex = 62
        Me._pcolor_4.Visible = False
        Me._pcolor_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_4.Enabled = True
        Me._pcolor_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_4.UseMnemonic = True
        Me._pcolor_4.AutoSize = False
        Me._pcolor_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_4.Name = "_pcolor_4"
        Me._pcolor_3.BackColor = System.Drawing.Color.Blue
        Me._pcolor_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_3.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_3.Location = New System.Drawing.Point(112, 144)
        Me._pcolor_3.TabIndex = 61
        Me._pcolor_3.Visible = False
        Me._pcolor_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_3.Enabled = True
        Me._pcolor_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_3.UseMnemonic = True
        Me._pcolor_3.AutoSize = False
        Me._pcolor_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_3.Name = "_pcolor_3"
        Me._pcolor_2.BackColor = System.Drawing.Color.Blue
        Me._pcolor_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_2.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_2.Location = New System.Drawing.Point(112, 128)
        Me._pcolor_2.TabIndex = 60
        Me._pcolor_2.Visible = False
        Me._pcolor_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_2.Enabled = True
        Me._pcolor_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_2.UseMnemonic = True
        Me._pcolor_2.AutoSize = False
        Me._pcolor_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_2.Name = "_pcolor_2"
        Me._pcolor_1.BackColor = System.Drawing.Color.Blue
        Me._pcolor_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_1.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_1.Location = New System.Drawing.Point(112, 120)
        Me._pcolor_1.TabIndex = 59
        Me._pcolor_1.Visible = False
        Me._pcolor_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_1.Enabled = True
        Me._pcolor_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_1.UseMnemonic = True
        Me._pcolor_1.AutoSize = False
        Me._pcolor_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_1.Name = "_pcolor_1"
        Me._pcolor_0.BackColor = System.Drawing.Color.Blue
        Me._pcolor_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_0.Size = New System.Drawing.Size(320, 17)
        Me._pcolor_0.Location = New System.Drawing.Point(112, 104)
        Me._pcolor_0.TabIndex = 58
        Me._pcolor_0.Visible = False
        Me._pcolor_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_0.Enabled = True
        Me._pcolor_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_0.UseMnemonic = True
        Me._pcolor_0.AutoSize = False
        Me._pcolor_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_0.Name = "_pcolor_0"
        Me.pcolorw.BackColor = System.Drawing.SystemColors.Window
        Me.pcolorw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pcolorw.Size = New System.Drawing.Size(321, 17)
        Me.pcolorw.Location = New System.Drawing.Point(112, 48)
        Me.pcolorw.TabIndex = 57
        Me.pcolorw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcolorw.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.pcolorw.Enabled = True
        Me.pcolorw.Cursor = System.Windows.Forms.Cursors.Default
        Me.pcolorw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcolorw.UseMnemonic = True
        Me.pcolorw.Visible = True
        Me.pcolorw.AutoSize = False
        Me.pcolorw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.pcolorw.Name = "pcolorw"
        Me.pcoloro.BackColor = System.Drawing.Color.Yellow
        Me.pcoloro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pcoloro.Size = New System.Drawing.Size(321, 17)
        Me.pcoloro.Location = New System.Drawing.Point(112, 456)
        Me.pcoloro.TabIndex = 56
        Me.pcoloro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcoloro.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.pcoloro.Enabled = True
        Me.pcoloro.Cursor = System.Windows.Forms.Cursors.Default
        Me.pcoloro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcoloro.UseMnemonic = True
        Me.pcoloro.Visible = True
        Me.pcoloro.AutoSize = False
        Me.pcoloro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.pcoloro.Name = "pcoloro"
        Me._pcolor_19.BackColor = System.Drawing.Color.Blue
        Me._pcolor_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_19.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_19.Location = New System.Drawing.Point(112, 360)
        Me._pcolor_19.TabIndex = 55
        Me._pcolor_19.Visible = False
        Me._pcolor_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_19.Enabled = True
        Me._pcolor_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_19.UseMnemonic = True
        Me._pcolor_19.AutoSize = False
        Me._pcolor_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_19.Name = "_pcolor_19"
        Me._ylabel_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_0.BackColor = System.Drawing.Color.White
        Me._ylabel_0.Text = "  0 %"
        Me._ylabel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_0.ForeColor = System.Drawing.Color.Black
        Me._ylabel_0.Size = New System.Drawing.Size(33, 17)
        Me._ylabel_0.Location = New System.Drawing.Point(72, 512)
        Me._ylabel_0.TabIndex = 54
        Me._ylabel_0.Enabled = True
        Me._ylabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_0.UseMnemonic = True
        Me._ylabel_0.Visible = True
        Me._ylabel_0.AutoSize = False
        Me._ylabel_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_0.Name = "_ylabel_0"
        Me.Line5.BackColor = System.Drawing.Color.Blue
        Me.Line5.Visible = True
        Me.Line5.Location = New System.Drawing.Point(540, 130)
        Me.Line5.Size = New System.Drawing.Size(40, 1)
        Me.Line5.Name = "Line5"
        Me.lcpulab.BackColor = System.Drawing.Color.White
        Me.lcpulab.Text = "Logical Capacity"
        Me.lcpulab.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcpulab.ForeColor = System.Drawing.Color.Blue
        Me.lcpulab.Size = New System.Drawing.Size(57, 41)
        Me.lcpulab.Location = New System.Drawing.Point(472, 96)
        Me.lcpulab.TabIndex = 53
        Me.lcpulab.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lcpulab.Enabled = True
        Me.lcpulab.Cursor = System.Windows.Forms.Cursors.Default
        Me.lcpulab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lcpulab.UseMnemonic = True
        Me.lcpulab.Visible = True
        Me.lcpulab.AutoSize = False
        Me.lcpulab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lcpulab.Name = "lcpulab"
        Me._ylabel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_1.BackColor = System.Drawing.Color.White
        Me._ylabel_1.Text = "10 %"
        Me._ylabel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_1.ForeColor = System.Drawing.Color.Black
        Me._ylabel_1.Size = New System.Drawing.Size(33, 17)
        Me._ylabel_1.Location = New System.Drawing.Point(72, 464)
        Me._ylabel_1.TabIndex = 52
        Me._ylabel_1.Enabled = True
        Me._ylabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_1.UseMnemonic = True
        Me._ylabel_1.Visible = True
        Me._ylabel_1.AutoSize = False
        Me._ylabel_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_1.Name = "_ylabel_1"
        Me._ylabel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_2.BackColor = System.Drawing.Color.White
        Me._ylabel_2.Text = " 20 %"
        Me._ylabel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_2.ForeColor = System.Drawing.Color.Black
        Me._ylabel_2.Size = New System.Drawing.Size(33, 17)
        Me._ylabel_2.Location = New System.Drawing.Point(72, 416)
        Me._ylabel_2.TabIndex = 51
        Me._ylabel_2.Enabled = True
        Me._ylabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_2.UseMnemonic = True
        Me._ylabel_2.Visible = True
        Me._ylabel_2.AutoSize = False
        Me._ylabel_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_2.Name = "_ylabel_2"
        Me._ylabel_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._ylabel_3.BackColor = System.Drawing.Color.White
        Me._ylabel_3.Text = " 30 %"
        Me._ylabel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ylabel_3.ForeColor = System.Drawing.Color.Black
        Me._ylabel_3.Size = New System.Drawing.Size(33, 17)
        Me._ylabel_3.Location = New System.Drawing.Point(72, 368)
        Me._ylabel_3.TabIndex = 50
        Me._ylabel_3.Enabled = True
        Me._ylabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ylabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ylabel_3.UseMnemonic = True
        Me._ylabel_3.Visible = True
        Me._ylabel_3.AutoSize = False
        Me._ylabel_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._ylabel_3.Name = "_ylabel_3"
        Me._wcolor_20.BackColor = System.Drawing.Color.Black
        Me._wcolor_20.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_20.Location = New System.Drawing.Point(560, 520)
        Me._wcolor_20.TabIndex = 47
        Me._wcolor_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_20.Enabled = True
        Me._wcolor_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_20.UseMnemonic = True
        Me._wcolor_20.Visible = True
        Me._wcolor_20.AutoSize = False
        Me._wcolor_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._wcolor_20.Name = "_wcolor_20"
        Me._wcolor_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_19.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_19.Location = New System.Drawing.Point(560, 496)
        Me._wcolor_19.TabIndex = 46
        Me._wcolor_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_19.Enabled = True
        Me._wcolor_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_19.UseMnemonic = True
        Me._wcolor_19.Visible = True
        Me._wcolor_19.AutoSize = False
        Me._wcolor_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_19.Name = "_wcolor_19"
        Me._wcolor_18.BackColor = System.Drawing.Color.Green
        Me._wcolor_18.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_18.Location = New System.Drawing.Point(560, 472)
        Me._wcolor_18.TabIndex = 45
        Me._wcolor_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_18.Enabled = True
        Me._wcolor_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_18.UseMnemonic = True
        Me._wcolor_18.Visible = True
        Me._wcolor_18.AutoSize = False
        Me._wcolor_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_18.Name = "_wcolor_18"
        Me._wcolor_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._wcolor_17.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_17.Location = New System.Drawing.Point(560, 448)
        Me._wcolor_17.TabIndex = 44
        Me._wcolor_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_17.Enabled = True
        Me._wcolor_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_17.UseMnemonic = True
        Me._wcolor_17.Visible = True
        Me._wcolor_17.AutoSize = False
        Me._wcolor_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_17.Name = "_wcolor_17"
        Me._wcolor_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_16.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_16.Location = New System.Drawing.Point(560, 424)
        Me._wcolor_16.TabIndex = 43
        Me._wcolor_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_16.Enabled = True
        Me._wcolor_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_16.UseMnemonic = True
        Me._wcolor_16.Visible = True
        Me._wcolor_16.AutoSize = False
        Me._wcolor_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_16.Name = "_wcolor_16"
        Me._wcolor_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._wcolor_15.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_15.Location = New System.Drawing.Point(560, 400)
        Me._wcolor_15.TabIndex = 42
        Me._wcolor_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_15.Enabled = True
        Me._wcolor_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_15.UseMnemonic = True
        Me._wcolor_15.Visible = True
        Me._wcolor_15.AutoSize = False
        Me._wcolor_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_15.Name = "_wcolor_15"
        Me._wcolor_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_14.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_14.Location = New System.Drawing.Point(560, 376)
        Me._wcolor_14.TabIndex = 41
        Me._wcolor_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_14.Enabled = True
        Me._wcolor_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_14.UseMnemonic = True
        Me._wcolor_14.Visible = True
        Me._wcolor_14.AutoSize = False
        Me._wcolor_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_14.Name = "_wcolor_14"
        Me._wcolor_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_13.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_13.Location = New System.Drawing.Point(560, 352)
        Me._wcolor_13.TabIndex = 40
        Me._wcolor_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_13.Enabled = True
        Me._wcolor_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_13.UseMnemonic = True
        Me._wcolor_13.Visible = True
        Me._wcolor_13.AutoSize = False
        Me._wcolor_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_13.Name = "_wcolor_13"
        Me._wcolor_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_12.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_12.Location = New System.Drawing.Point(560, 328)
        Me._wcolor_12.TabIndex = 39
        Me._wcolor_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_12.Enabled = True
        Me._wcolor_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_12.UseMnemonic = True
        Me._wcolor_12.Visible = True
        Me._wcolor_12.AutoSize = False
        Me._wcolor_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_12.Name = "_wcolor_12"
        Me._wcolor_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_11.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_11.Location = New System.Drawing.Point(560, 304)
        Me._wcolor_11.TabIndex = 38
        Me._wcolor_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_11.Enabled = True
        Me._wcolor_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_11.UseMnemonic = True
        Me._wcolor_11.Visible = True
        Me._wcolor_11.AutoSize = False
        Me._wcolor_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_11.Name = "_wcolor_11"
        Me._wcolor_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_10.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_10.Location = New System.Drawing.Point(560, 280)
        Me._wcolor_10.TabIndex = 37
        Me._wcolor_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_10.Enabled = True
        Me._wcolor_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_10.UseMnemonic = True
        Me._wcolor_10.Visible = True
        Me._wcolor_10.AutoSize = False
        Me._wcolor_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_10.Name = "_wcolor_10"
        Me._wcolor_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_9.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_9.Location = New System.Drawing.Point(560, 256)
        Me._wcolor_9.TabIndex = 36
        Me._wcolor_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_9.Enabled = True
        Me._wcolor_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_9.UseMnemonic = True
        Me._wcolor_9.Visible = True
        Me._wcolor_9.AutoSize = False
        Me._wcolor_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_9.Name = "_wcolor_9"
        Me._wcolor_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_8.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_8.Location = New System.Drawing.Point(560, 232)
        Me._wcolor_8.TabIndex = 35
        Me._wcolor_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_8.Enabled = True
        Me._wcolor_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_8.UseMnemonic = True
        Me._wcolor_8.Visible = True
        Me._wcolor_8.AutoSize = False
        Me._wcolor_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_8.Name = "_wcolor_8"
        Me._wcolor_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._wcolor_7.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_7.Location = New System.Drawing.Point(560, 208)
        Me._wcolor_7.TabIndex = 34
        Me._wcolor_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_7.Enabled = True
        Me._wcolor_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_7.UseMnemonic = True
        Me._wcolor_7.Visible = True
        Me._wcolor_7.AutoSize = False
        Me._wcolor_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_7.Name = "_wcolor_7"
        Me._wcolor_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_6.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_6.Location = New System.Drawing.Point(560, 184)
        Me._wcolor_6.TabIndex = 33
        Me._wcolor_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_6.Enabled = True
        Me._wcolor_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_6.UseMnemonic = True
        Me._wcolor_6.Visible = True
        Me._wcolor_6.AutoSize = False
        Me._wcolor_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_6.Name = "_wcolor_6"
        Me._wcolor_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._wcolor_5.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_5.Location = New System.Drawing.Point(560, 160)
        Me._wcolor_5.TabIndex = 32
        Me._wcolor_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_5.Enabled = True
        Me._wcolor_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_5.UseMnemonic = True
        Me._wcolor_5.Visible = True
        Me._wcolor_5.AutoSize = False
        Me._wcolor_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_5.Name = "_wcolor_5"
        Me._wcolor_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_4.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_4.Location = New System.Drawing.Point(560, 136)
        Me._wcolor_4.TabIndex = 31
        Me._wcolor_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_4.Enabled = True
        Me._wcolor_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_4.UseMnemonic = True
        Me._wcolor_4.Visible = True
        Me._wcolor_4.AutoSize = False
        Me._wcolor_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_4.Name = "_wcolor_4"
        Me._wcolor_3.BackColor = System.Drawing.Color.Blue
        Me._wcolor_3.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_3.Location = New System.Drawing.Point(560, 112)
        Me._wcolor_3.TabIndex = 30
        Me._wcolor_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_3.Enabled = True
        Me._wcolor_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_3.UseMnemonic = True
        Me._wcolor_3.Visible = True
        Me._wcolor_3.AutoSize = False
        Me._wcolor_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_3.Name = "_wcolor_3"
        Me._wcolor_2.BackColor = System.Drawing.Color.Cyan
        Me._wcolor_2.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_2.Location = New System.Drawing.Point(560, 88)
        Me._wcolor_2.TabIndex = 29
        Me._wcolor_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_2.Enabled = True
        Me._wcolor_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_2.UseMnemonic = True
        Me._wcolor_2.Visible = True
        Me._wcolor_2.AutoSize = False
        Me._wcolor_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_2.Name = "_wcolor_2"
        Me._wcolor_1.BackColor = System.Drawing.Color.Red
        Me._wcolor_1.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_1.Location = New System.Drawing.Point(560, 64)
        Me._wcolor_1.TabIndex = 28
        Me._wcolor_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_1.Enabled = True
        Me._wcolor_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_1.UseMnemonic = True
        Me._wcolor_1.Visible = True
        Me._wcolor_1.AutoSize = False
        Me._wcolor_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_1.Name = "_wcolor_1"
        Me._wcolor_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._wcolor_0.Size = New System.Drawing.Size(33, 17)
        Me._wcolor_0.Location = New System.Drawing.Point(560, 40)
        Me._wcolor_0.TabIndex = 27
        Me._wcolor_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wcolor_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._wcolor_0.Enabled = True
        Me._wcolor_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._wcolor_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._wcolor_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._wcolor_0.UseMnemonic = True
        Me._wcolor_0.Visible = True
        Me._wcolor_0.AutoSize = False
        Me._wcolor_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._wcolor_0.Name = "_wcolor_0"
        Me._gwkl_20.BackColor = System.Drawing.Color.White
        Me._gwkl_20.Text = "Label1"
        Me._gwkl_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_20.ForeColor = System.Drawing.Color.Black
        Me._gwkl_20.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_20.Location = New System.Drawing.Point(600, 520)
        Me._gwkl_20.TabIndex = 26
        Me._gwkl_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_20.Enabled = True
        Me._gwkl_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_20.UseMnemonic = True
        Me._gwkl_20.Visible = True
        Me._gwkl_20.AutoSize = False
        Me._gwkl_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_20.Name = "_gwkl_20"
        Me._gwkl_19.BackColor = System.Drawing.Color.White
        Me._gwkl_19.Text = "Label1"
        Me._gwkl_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_19.ForeColor = System.Drawing.Color.Black
        Me._gwkl_19.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_19.Location = New System.Drawing.Point(600, 496)
        Me._gwkl_19.TabIndex = 25
        Me._gwkl_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_19.Enabled = True
        Me._gwkl_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_19.UseMnemonic = True
        Me._gwkl_19.Visible = True
        Me._gwkl_19.AutoSize = False
        Me._gwkl_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_19.Name = "_gwkl_19"
        Me._gwkl_18.BackColor = System.Drawing.Color.White
        Me._gwkl_18.Text = "Label1"
        Me._gwkl_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_18.ForeColor = System.Drawing.Color.Black
        Me._gwkl_18.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_18.Location = New System.Drawing.Point(600, 472)
        Me._gwkl_18.TabIndex = 24
        Me._gwkl_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_18.Enabled = True
        Me._gwkl_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_18.UseMnemonic = True
        Me._gwkl_18.Visible = True
        Me._gwkl_18.AutoSize = False
        Me._gwkl_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_18.Name = "_gwkl_18"
        Me._gwkl_17.BackColor = System.Drawing.Color.White
        Me._gwkl_17.Text = "Label1"
        Me._gwkl_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_17.ForeColor = System.Drawing.Color.Black
        Me._gwkl_17.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_17.Location = New System.Drawing.Point(600, 448)
        Me._gwkl_17.TabIndex = 23
        Me._gwkl_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_17.Enabled = True
        Me._gwkl_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_17.UseMnemonic = True
        Me._gwkl_17.Visible = True
        Me._gwkl_17.AutoSize = False
        Me._gwkl_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_17.Name = "_gwkl_17"
        Me._gwkl_16.BackColor = System.Drawing.Color.White
        Me._gwkl_16.Text = "Label1"
        Me._gwkl_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_16.ForeColor = System.Drawing.Color.Black
        Me._gwkl_16.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_16.Location = New System.Drawing.Point(600, 424)
        Me._gwkl_16.TabIndex = 22
        Me._gwkl_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_16.Enabled = True
        Me._gwkl_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_16.UseMnemonic = True
        Me._gwkl_16.Visible = True
        Me._gwkl_16.AutoSize = False
        Me._gwkl_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_16.Name = "_gwkl_16"
        Me._gwkl_15.BackColor = System.Drawing.Color.White
        Me._gwkl_15.Text = "Label1"
        Me._gwkl_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_15.ForeColor = System.Drawing.Color.Black
        Me._gwkl_15.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_15.Location = New System.Drawing.Point(600, 400)
        Me._gwkl_15.TabIndex = 21
        Me._gwkl_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_15.Enabled = True
        Me._gwkl_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_15.UseMnemonic = True
        Me._gwkl_15.Visible = True
        Me._gwkl_15.AutoSize = False
        Me._gwkl_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_15.Name = "_gwkl_15"
        Me._gwkl_14.BackColor = System.Drawing.Color.White
        Me._gwkl_14.Text = "Label1"
        Me._gwkl_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_14.ForeColor = System.Drawing.Color.Black
        Me._gwkl_14.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_14.Location = New System.Drawing.Point(600, 376)
        Me._gwkl_14.TabIndex = 20
        Me._gwkl_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_14.Enabled = True
        Me._gwkl_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_14.UseMnemonic = True
        Me._gwkl_14.Visible = True
        Me._gwkl_14.AutoSize = False
        Me._gwkl_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_14.Name = "_gwkl_14"
        Me._gwkl_13.BackColor = System.Drawing.Color.White
        Me._gwkl_13.Text = "Label1"
        Me._gwkl_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_13.ForeColor = System.Drawing.Color.Black
        Me._gwkl_13.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_13.Location = New System.Drawing.Point(600, 352)
        Me._gwkl_13.TabIndex = 19
        Me._gwkl_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_13.Enabled = True
        Me._gwkl_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_13.UseMnemonic = True
        Me._gwkl_13.Visible = True
        Me._gwkl_13.AutoSize = False
        Me._gwkl_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_13.Name = "_gwkl_13"
        Me._gwkl_12.BackColor = System.Drawing.Color.White
        Me._gwkl_12.Text = "Label1"
        Me._gwkl_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_12.ForeColor = System.Drawing.Color.Black
        Me._gwkl_12.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_12.Location = New System.Drawing.Point(600, 328)
        Me._gwkl_12.TabIndex = 18
        Me._gwkl_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_12.Enabled = True
        Me._gwkl_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_12.UseMnemonic = True
        Me._gwkl_12.Visible = True
        Me._gwkl_12.AutoSize = False
        Me._gwkl_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_12.Name = "_gwkl_12"
        Me._gwkl_11.BackColor = System.Drawing.Color.White
        Me._gwkl_11.Text = "Label1"
        Me._gwkl_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_11.ForeColor = System.Drawing.Color.Black
        Me._gwkl_11.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_11.Location = New System.Drawing.Point(600, 304)
        Me._gwkl_11.TabIndex = 17
        Me._gwkl_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_11.Enabled = True
        Me._gwkl_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_11.UseMnemonic = True
        Me._gwkl_11.Visible = True
        Me._gwkl_11.AutoSize = False
        Me._gwkl_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_11.Name = "_gwkl_11"
        Me._gwkl_10.BackColor = System.Drawing.Color.White
        Me._gwkl_10.Text = "Label1"
        Me._gwkl_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_10.ForeColor = System.Drawing.Color.Black
        Me._gwkl_10.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_10.Location = New System.Drawing.Point(600, 280)
        Me._gwkl_10.TabIndex = 16
        Me._gwkl_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_10.Enabled = True
        Me._gwkl_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_10.UseMnemonic = True
        Me._gwkl_10.Visible = True
        Me._gwkl_10.AutoSize = False
        Me._gwkl_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_10.Name = "_gwkl_10"
        Me._gwkl_9.BackColor = System.Drawing.Color.White
        Me._gwkl_9.Text = "Label1"
        Me._gwkl_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_9.ForeColor = System.Drawing.Color.Black
        Me._gwkl_9.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_9.Location = New System.Drawing.Point(600, 256)
        Me._gwkl_9.TabIndex = 15
        Me._gwkl_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_9.Enabled = True
        Me._gwkl_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_9.UseMnemonic = True
        Me._gwkl_9.Visible = True
        Me._gwkl_9.AutoSize = False
        Me._gwkl_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_9.Name = "_gwkl_9"
        Me._gwkl_8.BackColor = System.Drawing.Color.White
        Me._gwkl_8.Text = "Label1"
        Me._gwkl_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_8.ForeColor = System.Drawing.Color.Black
        Me._gwkl_8.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_8.Location = New System.Drawing.Point(600, 232)
        Me._gwkl_8.TabIndex = 14
        Me._gwkl_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_8.Enabled = True
        Me._gwkl_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_8.UseMnemonic = True
        Me._gwkl_8.Visible = True
        Me._gwkl_8.AutoSize = False
        Me._gwkl_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_8.Name = "_gwkl_8"
        Me._gwkl_7.BackColor = System.Drawing.Color.White
        Me._gwkl_7.Text = "Label1"
        Me._gwkl_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_7.ForeColor = System.Drawing.Color.Black
        Me._gwkl_7.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_7.Location = New System.Drawing.Point(600, 208)
        Me._gwkl_7.TabIndex = 13
        Me._gwkl_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_7.Enabled = True
        Me._gwkl_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_7.UseMnemonic = True
        Me._gwkl_7.Visible = True
        Me._gwkl_7.AutoSize = False
        Me._gwkl_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_7.Name = "_gwkl_7"
        Me._gwkl_6.BackColor = System.Drawing.Color.White
        Me._gwkl_6.Text = "Label1"
        Me._gwkl_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_6.ForeColor = System.Drawing.Color.Black
        Me._gwkl_6.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_6.Location = New System.Drawing.Point(600, 184)
        Me._gwkl_6.TabIndex = 12
        Me._gwkl_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_6.Enabled = True
        Me._gwkl_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_6.UseMnemonic = True
        Me._gwkl_6.Visible = True
        Me._gwkl_6.AutoSize = False
        Me._gwkl_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_6.Name = "_gwkl_6"
        Me._gwkl_5.BackColor = System.Drawing.Color.White
        Me._gwkl_5.Text = "Label1"
        Me._gwkl_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_5.ForeColor = System.Drawing.Color.Black
        Me._gwkl_5.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_5.Location = New System.Drawing.Point(600, 160)
        Me._gwkl_5.TabIndex = 11
        Me._gwkl_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_5.Enabled = True
        Me._gwkl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_5.UseMnemonic = True
        Me._gwkl_5.Visible = True
        Me._gwkl_5.AutoSize = False
        Me._gwkl_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_5.Name = "_gwkl_5"
        Me._gwkl_4.BackColor = System.Drawing.Color.White
        Me._gwkl_4.Text = "Label1"
        Me._gwkl_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_4.ForeColor = System.Drawing.Color.Black
        Me._gwkl_4.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_4.Location = New System.Drawing.Point(600, 136)
        Me._gwkl_4.TabIndex = 10
        Me._gwkl_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_4.Enabled = True
        Me._gwkl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_4.UseMnemonic = True
        Me._gwkl_4.Visible = True
        Me._gwkl_4.AutoSize = False
        Me._gwkl_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_4.Name = "_gwkl_4"
        Me._gwkl_3.BackColor = System.Drawing.Color.White
        Me._gwkl_3.Text = "Label1"
        Me._gwkl_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_3.ForeColor = System.Drawing.Color.Black
        Me._gwkl_3.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_3.Location = New System.Drawing.Point(600, 112)
        Me._gwkl_3.TabIndex = 9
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
        Me._gwkl_2.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_2.Location = New System.Drawing.Point(600, 88)
        Me._gwkl_2.TabIndex = 8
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
        Me._gwkl_1.Size = New System.Drawing.Size(80, 17)
        Me._gwkl_1.Location = New System.Drawing.Point(600, 64)
        Me._gwkl_1.TabIndex = 7
        Me._gwkl_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_1.Enabled = True
        Me._gwkl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_1.UseMnemonic = True
        Me._gwkl_1.Visible = True
        Me._gwkl_1.AutoSize = False
        Me._gwkl_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_1.Name = "_gwkl_1"
        Me.GCPU.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.GCPU.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GCPU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCPU.Size = New System.Drawing.Size(89, 17)
        Me.GCPU.Location = New System.Drawing.Point(464, 8)
        Me.GCPU.TabIndex = 6
        Me.GCPU.Enabled = True
        Me.GCPU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GCPU.Cursor = System.Windows.Forms.Cursors.Default
        Me.GCPU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GCPU.UseMnemonic = True
        Me.GCPU.Visible = True
        Me.GCPU.AutoSize = False
        Me.GCPU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GCPU.Name = "GCPU"
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_1.Text = "CPU % Busy:"
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label1_1.Size = New System.Drawing.Size(81, 17)
        Me._Label1_1.Location = New System.Drawing.Point(376, 8)
        Me._Label1_1.TabIndex = 5
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_1.Enabled = True
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.UseMnemonic = True
        Me._Label1_1.Visible = True
        Me._Label1_1.AutoSize = False
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_1.Name = "_Label1_1"
        Me.getime.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.getime.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.getime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getime.Size = New System.Drawing.Size(89, 17)
        Me.getime.Location = New System.Drawing.Point(232, 8)
        Me.getime.TabIndex = 4
        Me.getime.Enabled = True
        Me.getime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.getime.Cursor = System.Windows.Forms.Cursors.Default
        Me.getime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.getime.UseMnemonic = True
        Me.getime.Visible = True
        Me.getime.AutoSize = False
        Me.getime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.getime.Name = "getime"
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_0.Text = "Elapsed Time (sec):"
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label1_0.Size = New System.Drawing.Size(121, 17)
        Me._Label1_0.Location = New System.Drawing.Point(104, 8)
        Me._Label1_0.TabIndex = 3
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_0.Enabled = True
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.UseMnemonic = True
        Me._Label1_0.Visible = True
        Me._Label1_0.AutoSize = False
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_0.Name = "_Label1_0"
        Me._gwkl_0.BackColor = System.Drawing.Color.White
        Me._gwkl_0.Text = "Label1"
        Me._gwkl_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gwkl_0.ForeColor = System.Drawing.Color.Black
        Me._gwkl_0.Size = New System.Drawing.Size(76, 17)
        Me._gwkl_0.Location = New System.Drawing.Point(600, 40)
        Me._gwkl_0.TabIndex = 2
        Me._gwkl_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._gwkl_0.Enabled = True
        Me._gwkl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._gwkl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._gwkl_0.UseMnemonic = True
        Me._gwkl_0.Visible = True
        Me._gwkl_0.AutoSize = False
        Me._gwkl_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._gwkl_0.Name = "_gwkl_0"
        Me._pcolor_37.BackColor = System.Drawing.Color.Blue
        Me._pcolor_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_37.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_37.Location = New System.Drawing.Point(112, 120)
        Me._pcolor_37.TabIndex = 140
        Me._pcolor_37.Visible = False
        Me._pcolor_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_37.Enabled = True
        Me._pcolor_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_37.UseMnemonic = True
        Me._pcolor_37.AutoSize = False
        Me._pcolor_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_37.Name = "_pcolor_37"
        Me._pcolor_38.BackColor = System.Drawing.Color.Blue
        Me._pcolor_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_38.Size = New System.Drawing.Size(320, 17)
        Me._pcolor_38.Location = New System.Drawing.Point(112, 104)
        Me._pcolor_38.TabIndex = 141
        Me._pcolor_38.Visible = False
        Me._pcolor_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_38.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_38.Enabled = True
        Me._pcolor_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_38.UseMnemonic = True
        Me._pcolor_38.AutoSize = False
        Me._pcolor_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_38.Name = "_pcolor_38"
        Me._pcolor_39.BackColor = System.Drawing.Color.Blue
        Me._pcolor_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_39.Size = New System.Drawing.Size(320, 17)
        Me._pcolor_39.Location = New System.Drawing.Point(112, 112)
        Me._pcolor_39.TabIndex = 142
        Me._pcolor_39.Visible = False
        Me._pcolor_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_39.Enabled = True
        Me._pcolor_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_39.UseMnemonic = True
        Me._pcolor_39.AutoSize = False
        Me._pcolor_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_39.Name = "_pcolor_39"
        Me._pcolor_40.BackColor = System.Drawing.Color.Blue
        Me._pcolor_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_40.Size = New System.Drawing.Size(320, 17)
        Me._pcolor_40.Location = New System.Drawing.Point(112, 72)
        Me._pcolor_40.TabIndex = 143
        Me._pcolor_40.Visible = False
        Me._pcolor_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_40.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_40.Enabled = True
        Me._pcolor_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_40.UseMnemonic = True
        Me._pcolor_40.AutoSize = False
        Me._pcolor_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_40.Name = "_pcolor_40"
        Me._pcolor_29.BackColor = System.Drawing.Color.Blue
        Me._pcolor_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_29.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_29.Location = New System.Drawing.Point(112, 272)
        Me._pcolor_29.TabIndex = 132
        Me._pcolor_29.Visible = False
        Me._pcolor_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_29.Enabled = True
        Me._pcolor_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_29.UseMnemonic = True
        Me._pcolor_29.AutoSize = False
        Me._pcolor_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_29.Name = "_pcolor_29"
        Me._pcolor_30.BackColor = System.Drawing.Color.Blue
        Me._pcolor_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_30.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_30.Location = New System.Drawing.Point(112, 224)
        Me._pcolor_30.TabIndex = 133
        Me._pcolor_30.Visible = False
        Me._pcolor_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_30.Enabled = True
        Me._pcolor_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_30.UseMnemonic = True
        Me._pcolor_30.AutoSize = False
        Me._pcolor_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_30.Name = "_pcolor_30"
        Me._pcolor_31.BackColor = System.Drawing.Color.Blue
        Me._pcolor_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._pcolor_31.Size = New System.Drawing.Size(319, 17)
        Me._pcolor_31.Location = New System.Drawing.Point(112, 208)
        Me._pcolor_31.TabIndex = 134
        Me._pcolor_31.Visible = False
        Me._pcolor_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pcolor_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._pcolor_31.Enabled = True
        Me._pcolor_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._pcolor_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._pcolor_31.UseMnemonic = True
        Me._pcolor_31.AutoSize = False
        Me._pcolor_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._pcolor_31.Name = "_pcolor_31"
        Me.Controls.Add(BZIIP)
        Me.Controls.Add(BZAAP)
        Me.Controls.Add(BGEN)
        Me.Controls.Add(Return1)
        Me.Controls.Add(_Line1_7)
        Me.Controls.Add(_Line1_6)
        Me.Controls.Add(_Line1_10)
        Me.Controls.Add(_Line1_9)
        Me.Controls.Add(_Line1_8)
        Me.Controls.Add(_ylabel_9)
        Me.Controls.Add(_ylabel_8)
        Me.Controls.Add(_ylabel_7)
        Me.Controls.Add(_ylabel_6)
        Me.Controls.Add(_Line1_4)
        Me.Controls.Add(_Line1_3)
        Me.Controls.Add(_Line1_2)
        Me.Controls.Add(_ylabel_4)
        Me.Controls.Add(_ylabel_5)
        Me.Controls.Add(_pcolor_36)
        Me.Controls.Add(_pcolor_35)
        Me.Controls.Add(_pcolor_34)
        Me.Controls.Add(_pcolor_33)
        Me.Controls.Add(_pcolor_32)
        Me.Controls.Add(_pcolor_28)
        Me.Controls.Add(_pcolor_27)
        Me.Controls.Add(_pcolor_26)
        Me.Controls.Add(_pcolor_25)
        Me.Controls.Add(_pcolor_24)
        Me.Controls.Add(_pcolor_23)
        Me.Controls.Add(_pcolor_22)
        Me.Controls.Add(_pcolor_21)
        Me.Controls.Add(_pcolor_20)
        Me.Controls.Add(_gwkl_40)
        Me.Controls.Add(_wcolor_40)
        Me.Controls.Add(_gwkl_39)
        Me.Controls.Add(_gwkl_38)
        Me.Controls.Add(_gwkl_37)
        Me.Controls.Add(_gwkl_36)
        Me.Controls.Add(_gwkl_35)
        Me.Controls.Add(_gwkl_34)
        Me.Controls.Add(_gwkl_33)
        Me.Controls.Add(_gwkl_32)
        Me.Controls.Add(_gwkl_31)
        Me.Controls.Add(_gwkl_30)
        Me.Controls.Add(_gwkl_29)
        Me.Controls.Add(_gwkl_28)
        Me.Controls.Add(_gwkl_27)
        Me.Controls.Add(_gwkl_26)
        Me.Controls.Add(_gwkl_25)
        Me.Controls.Add(_gwkl_24)
        Me.Controls.Add(_gwkl_23)
        Me.Controls.Add(_gwkl_22)
        Me.Controls.Add(_gwkl_21)
        Me.Controls.Add(_wcolor_39)
        Me.Controls.Add(_wcolor_38)
        Me.Controls.Add(_wcolor_37)
        Me.Controls.Add(_wcolor_36)
        Me.Controls.Add(_wcolor_35)
        Me.Controls.Add(_wcolor_34)
        Me.Controls.Add(_wcolor_33)
        Me.Controls.Add(_wcolor_32)
        Me.Controls.Add(_wcolor_31)
        Me.Controls.Add(_wcolor_30)
        Me.Controls.Add(_wcolor_29)
        Me.Controls.Add(_wcolor_28)
        Me.Controls.Add(_wcolor_27)
        Me.Controls.Add(_wcolor_26)
        Me.Controls.Add(_wcolor_25)
        Me.Controls.Add(_wcolor_24)
        Me.Controls.Add(_wcolor_23)
        Me.Controls.Add(_wcolor_22)
        Me.Controls.Add(_wcolor_21)
        Me.Controls.Add(_ylabel_10)
        Me.Controls.Add(_Line1_5)
        Me.Controls.Add(_Line1_1)
        Me.Controls.Add(_Line1_0)
        Me.Controls.Add(gbox)
        Me.Controls.Add(_pcolor_18)
        Me.Controls.Add(_pcolor_17)
        Me.Controls.Add(_pcolor_16)
        Me.Controls.Add(_pcolor_15)
        Me.Controls.Add(_pcolor_14)
        Me.Controls.Add(_pcolor_13)
        Me.Controls.Add(_pcolor_12)
        Me.Controls.Add(_pcolor_11)
        Me.Controls.Add(_pcolor_10)
        Me.Controls.Add(_pcolor_9)
        Me.Controls.Add(_pcolor_8)
        Me.Controls.Add(_pcolor_7)
        Me.Controls.Add(_pcolor_6)
        Me.Controls.Add(_pcolor_5)
        Me.Controls.Add(_pcolor_4)
        Me.Controls.Add(_pcolor_3)
        Me.Controls.Add(_pcolor_2)
        Me.Controls.Add(_pcolor_1)
        Me.Controls.Add(_pcolor_0)
        Me.Controls.Add(pcolorw)
        Me.Controls.Add(pcoloro)
        Me.Controls.Add(_pcolor_19)
        Me.Controls.Add(_ylabel_0)
        Me.Controls.Add(Line5)
        Me.Controls.Add(lcpulab)
        Me.Controls.Add(_ylabel_1)
        Me.Controls.Add(_ylabel_2)
        Me.Controls.Add(_ylabel_3)
        Me.Controls.Add(_wcolor_20)
        Me.Controls.Add(_wcolor_19)
        Me.Controls.Add(_wcolor_18)
        Me.Controls.Add(_wcolor_17)
        Me.Controls.Add(_wcolor_16)
        Me.Controls.Add(_wcolor_15)
        Me.Controls.Add(_wcolor_14)
        Me.Controls.Add(_wcolor_13)
        Me.Controls.Add(_wcolor_12)
        Me.Controls.Add(_wcolor_11)
        Me.Controls.Add(_wcolor_10)
        Me.Controls.Add(_wcolor_9)
        Me.Controls.Add(_wcolor_8)
        Me.Controls.Add(_wcolor_7)
        Me.Controls.Add(_wcolor_6)
        Me.Controls.Add(_wcolor_5)
        Me.Controls.Add(_wcolor_4)
        Me.Controls.Add(_wcolor_3)
        Me.Controls.Add(_wcolor_2)
        Me.Controls.Add(_wcolor_1)
        Me.Controls.Add(_wcolor_0)
        Me.Controls.Add(_gwkl_20)
        Me.Controls.Add(_gwkl_19)
        Me.Controls.Add(_gwkl_18)
        Me.Controls.Add(_gwkl_17)
        Me.Controls.Add(_gwkl_16)
        Me.Controls.Add(_gwkl_15)
        Me.Controls.Add(_gwkl_14)
        Me.Controls.Add(_gwkl_13)
        Me.Controls.Add(_gwkl_12)
        Me.Controls.Add(_gwkl_11)
        Me.Controls.Add(_gwkl_10)
        Me.Controls.Add(_gwkl_9)
        Me.Controls.Add(_gwkl_8)
        Me.Controls.Add(_gwkl_7)
        Me.Controls.Add(_gwkl_6)
        Me.Controls.Add(_gwkl_5)
        Me.Controls.Add(_gwkl_4)
        Me.Controls.Add(_gwkl_3)
        Me.Controls.Add(_gwkl_2)
        Me.Controls.Add(_gwkl_1)
        Me.Controls.Add(GCPU)
        Me.Controls.Add(_Label1_1)
        Me.Controls.Add(getime)
        Me.Controls.Add(_Label1_0)
        Me.Controls.Add(_gwkl_0)
        Me.Controls.Add(_pcolor_37)
        Me.Controls.Add(_pcolor_38)
        Me.Controls.Add(_pcolor_39)
        Me.Controls.Add(_pcolor_40)
        Me.Controls.Add(_pcolor_29)
        Me.Controls.Add(_pcolor_30)
        Me.Controls.Add(_pcolor_31)
        Me.Label1.SetIndex(_Label1_1, CType(1, Short))
        Me.Label1.SetIndex(_Label1_0, CType(0, Short))
        Me.Line1.SetIndex(_Line1_7, CType(7, Short))
        Me.Line1.SetIndex(_Line1_6, CType(6, Short))
        Me.Line1.SetIndex(_Line1_10, CType(10, Short))
        Me.Line1.SetIndex(_Line1_9, CType(9, Short))
        Me.Line1.SetIndex(_Line1_8, CType(8, Short))
        Me.Line1.SetIndex(_Line1_4, CType(4, Short))
        Me.Line1.SetIndex(_Line1_3, CType(3, Short))
        Me.Line1.SetIndex(_Line1_2, CType(2, Short))
        Me.Line1.SetIndex(_Line1_5, CType(5, Short))
        Me.Line1.SetIndex(_Line1_1, CType(1, Short))
        Me.Line1.SetIndex(_Line1_0, CType(0, Short))
        Me.gwkl.SetIndex(_gwkl_40, CType(40, Short))
        Me.gwkl.SetIndex(_gwkl_39, CType(39, Short))
        Me.gwkl.SetIndex(_gwkl_38, CType(38, Short))
        Me.gwkl.SetIndex(_gwkl_37, CType(37, Short))
        Me.gwkl.SetIndex(_gwkl_36, CType(36, Short))
        Me.gwkl.SetIndex(_gwkl_35, CType(35, Short))
        Me.gwkl.SetIndex(_gwkl_34, CType(34, Short))
        Me.gwkl.SetIndex(_gwkl_33, CType(33, Short))
        Me.gwkl.SetIndex(_gwkl_32, CType(32, Short))
        Me.gwkl.SetIndex(_gwkl_31, CType(31, Short))
        Me.gwkl.SetIndex(_gwkl_30, CType(30, Short))
        Me.gwkl.SetIndex(_gwkl_29, CType(29, Short))
        Me.gwkl.SetIndex(_gwkl_28, CType(28, Short))
        Me.gwkl.SetIndex(_gwkl_27, CType(27, Short))
        Me.gwkl.SetIndex(_gwkl_26, CType(26, Short))
        Me.gwkl.SetIndex(_gwkl_25, CType(25, Short))
        Me.gwkl.SetIndex(_gwkl_24, CType(24, Short))
        Me.gwkl.SetIndex(_gwkl_23, CType(23, Short))
        Me.gwkl.SetIndex(_gwkl_22, CType(22, Short))
        Me.gwkl.SetIndex(_gwkl_21, CType(21, Short))
        Me.gwkl.SetIndex(_gwkl_20, CType(20, Short))
        Me.gwkl.SetIndex(_gwkl_19, CType(19, Short))
        Me.gwkl.SetIndex(_gwkl_18, CType(18, Short))
        Me.gwkl.SetIndex(_gwkl_17, CType(17, Short))
        Me.gwkl.SetIndex(_gwkl_16, CType(16, Short))
        Me.gwkl.SetIndex(_gwkl_15, CType(15, Short))
        Me.gwkl.SetIndex(_gwkl_14, CType(14, Short))
        Me.gwkl.SetIndex(_gwkl_13, CType(13, Short))
        Me.gwkl.SetIndex(_gwkl_12, CType(12, Short))
        Me.gwkl.SetIndex(_gwkl_11, CType(11, Short))
        Me.gwkl.SetIndex(_gwkl_10, CType(10, Short))
        Me.gwkl.SetIndex(_gwkl_9, CType(9, Short))
        Me.gwkl.SetIndex(_gwkl_8, CType(8, Short))
        Me.gwkl.SetIndex(_gwkl_7, CType(7, Short))
        Me.gwkl.SetIndex(_gwkl_6, CType(6, Short))
        Me.gwkl.SetIndex(_gwkl_5, CType(5, Short))
        Me.gwkl.SetIndex(_gwkl_4, CType(4, Short))
        Me.gwkl.SetIndex(_gwkl_3, CType(3, Short))
        Me.gwkl.SetIndex(_gwkl_2, CType(2, Short))
        Me.gwkl.SetIndex(_gwkl_1, CType(1, Short))
        Me.gwkl.SetIndex(_gwkl_0, CType(0, Short))
        Me.pcolor.SetIndex(_pcolor_36, CType(36, Short))
        Me.pcolor.SetIndex(_pcolor_35, CType(35, Short))
        Me.pcolor.SetIndex(_pcolor_34, CType(34, Short))
        Me.pcolor.SetIndex(_pcolor_33, CType(33, Short))
        Me.pcolor.SetIndex(_pcolor_32, CType(32, Short))
        Me.pcolor.SetIndex(_pcolor_28, CType(28, Short))
        Me.pcolor.SetIndex(_pcolor_27, CType(27, Short))
        Me.pcolor.SetIndex(_pcolor_26, CType(26, Short))
        Me.pcolor.SetIndex(_pcolor_25, CType(25, Short))
        Me.pcolor.SetIndex(_pcolor_24, CType(24, Short))
        Me.pcolor.SetIndex(_pcolor_23, CType(23, Short))
        Me.pcolor.SetIndex(_pcolor_22, CType(22, Short))
        Me.pcolor.SetIndex(_pcolor_21, CType(21, Short))
        Me.pcolor.SetIndex(_pcolor_20, CType(20, Short))
        Me.pcolor.SetIndex(_pcolor_18, CType(18, Short))
        Me.pcolor.SetIndex(_pcolor_17, CType(17, Short))
        Me.pcolor.SetIndex(_pcolor_16, CType(16, Short))
        Me.pcolor.SetIndex(_pcolor_15, CType(15, Short))
        Me.pcolor.SetIndex(_pcolor_14, CType(14, Short))
        Me.pcolor.SetIndex(_pcolor_13, CType(13, Short))
        Me.pcolor.SetIndex(_pcolor_12, CType(12, Short))
        Me.pcolor.SetIndex(_pcolor_11, CType(11, Short))
        Me.pcolor.SetIndex(_pcolor_10, CType(10, Short))
        Me.pcolor.SetIndex(_pcolor_9, CType(9, Short))
        Me.pcolor.SetIndex(_pcolor_8, CType(8, Short))
        Me.pcolor.SetIndex(_pcolor_7, CType(7, Short))
        Me.pcolor.SetIndex(_pcolor_6, CType(6, Short))
        Me.pcolor.SetIndex(_pcolor_5, CType(5, Short))
        Me.pcolor.SetIndex(_pcolor_4, CType(4, Short))
        Me.pcolor.SetIndex(_pcolor_3, CType(3, Short))
        Me.pcolor.SetIndex(_pcolor_2, CType(2, Short))
        Me.pcolor.SetIndex(_pcolor_1, CType(1, Short))
        Me.pcolor.SetIndex(_pcolor_0, CType(0, Short))
        Me.pcolor.SetIndex(_pcolor_19, CType(19, Short))
        Me.pcolor.SetIndex(_pcolor_37, CType(37, Short))
        Me.pcolor.SetIndex(_pcolor_38, CType(38, Short))
        Me.pcolor.SetIndex(_pcolor_39, CType(39, Short))
        Me.pcolor.SetIndex(_pcolor_40, CType(40, Short))
        Me.pcolor.SetIndex(_pcolor_29, CType(29, Short))
        Me.pcolor.SetIndex(_pcolor_30, CType(30, Short))
        Me.pcolor.SetIndex(_pcolor_31, CType(31, Short))
        Me.wcolor.SetIndex(_wcolor_40, CType(40, Short))
        Me.wcolor.SetIndex(_wcolor_39, CType(39, Short))
        Me.wcolor.SetIndex(_wcolor_38, CType(38, Short))
        Me.wcolor.SetIndex(_wcolor_37, CType(37, Short))
        Me.wcolor.SetIndex(_wcolor_36, CType(36, Short))
        Me.wcolor.SetIndex(_wcolor_35, CType(35, Short))
        Me.wcolor.SetIndex(_wcolor_34, CType(34, Short))
        Me.wcolor.SetIndex(_wcolor_33, CType(33, Short))
        Me.wcolor.SetIndex(_wcolor_32, CType(32, Short))
        Me.wcolor.SetIndex(_wcolor_31, CType(31, Short))
        Me.wcolor.SetIndex(_wcolor_30, CType(30, Short))
        Me.wcolor.SetIndex(_wcolor_29, CType(29, Short))
        Me.wcolor.SetIndex(_wcolor_28, CType(28, Short))
        Me.wcolor.SetIndex(_wcolor_27, CType(27, Short))
        Me.wcolor.SetIndex(_wcolor_26, CType(26, Short))
        Me.wcolor.SetIndex(_wcolor_25, CType(25, Short))
        Me.wcolor.SetIndex(_wcolor_24, CType(24, Short))
        Me.wcolor.SetIndex(_wcolor_23, CType(23, Short))
        Me.wcolor.SetIndex(_wcolor_22, CType(22, Short))
        Me.wcolor.SetIndex(_wcolor_21, CType(21, Short))
        Me.wcolor.SetIndex(_wcolor_20, CType(20, Short))
        Me.wcolor.SetIndex(_wcolor_19, CType(19, Short))
        Me.wcolor.SetIndex(_wcolor_18, CType(18, Short))
        Me.wcolor.SetIndex(_wcolor_17, CType(17, Short))
        Me.wcolor.SetIndex(_wcolor_16, CType(16, Short))
        Me.wcolor.SetIndex(_wcolor_15, CType(15, Short))
        Me.wcolor.SetIndex(_wcolor_14, CType(14, Short))
        Me.wcolor.SetIndex(_wcolor_13, CType(13, Short))
        Me.wcolor.SetIndex(_wcolor_12, CType(12, Short))
        Me.wcolor.SetIndex(_wcolor_11, CType(11, Short))
        Me.wcolor.SetIndex(_wcolor_10, CType(10, Short))
        Me.wcolor.SetIndex(_wcolor_9, CType(9, Short))
        Me.wcolor.SetIndex(_wcolor_8, CType(8, Short))
        Me.wcolor.SetIndex(_wcolor_7, CType(7, Short))
        Me.wcolor.SetIndex(_wcolor_6, CType(6, Short))
        Me.wcolor.SetIndex(_wcolor_5, CType(5, Short))
        Me.wcolor.SetIndex(_wcolor_4, CType(4, Short))
        Me.wcolor.SetIndex(_wcolor_3, CType(3, Short))
        Me.wcolor.SetIndex(_wcolor_2, CType(2, Short))
        Me.wcolor.SetIndex(_wcolor_1, CType(1, Short))
        Me.wcolor.SetIndex(_wcolor_0, CType(0, Short))
        Me.ylabel.SetIndex(_ylabel_9, CType(9, Short))
        Me.ylabel.SetIndex(_ylabel_8, CType(8, Short))
        Me.ylabel.SetIndex(_ylabel_7, CType(7, Short))
        Me.ylabel.SetIndex(_ylabel_6, CType(6, Short))
        Me.ylabel.SetIndex(_ylabel_4, CType(4, Short))
        Me.ylabel.SetIndex(_ylabel_5, CType(5, Short))
        Me.ylabel.SetIndex(_ylabel_10, CType(10, Short))
        Me.ylabel.SetIndex(_ylabel_0, CType(0, Short))
        Me.ylabel.SetIndex(_ylabel_1, CType(1, Short))
        Me.ylabel.SetIndex(_ylabel_2, CType(2, Short))
        Me.ylabel.SetIndex(_ylabel_3, CType(3, Short))
        CType(Me.ylabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wcolor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcolor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwkl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
