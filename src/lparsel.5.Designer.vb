Partial Class lparsel
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(lparsel))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._numlcps_59 = New System.Windows.Forms.TextBox
        Me._numlcps_58 = New System.Windows.Forms.TextBox
        Me._numlcps_57 = New System.Windows.Forms.TextBox
        Me._numlcps_56 = New System.Windows.Forms.TextBox
        Me._numlcps_55 = New System.Windows.Forms.TextBox
        Me._numlcps_54 = New System.Windows.Forms.TextBox
        Me._numlcps_53 = New System.Windows.Forms.TextBox
        Me._numlcps_52 = New System.Windows.Forms.TextBox
        Me._numlcps_51 = New System.Windows.Forms.TextBox
        Me._numlcps_50 = New System.Windows.Forms.TextBox
        Me._numlcps_49 = New System.Windows.Forms.TextBox
        Me._numlcps_48 = New System.Windows.Forms.TextBox
        Me._numlcps_47 = New System.Windows.Forms.TextBox
        Me._numlcps_46 = New System.Windows.Forms.TextBox
        Me._numlcps_45 = New System.Windows.Forms.TextBox
        Me._numlcps_44 = New System.Windows.Forms.TextBox
        Me._numlcps_43 = New System.Windows.Forms.TextBox
        Me._numlcps_42 = New System.Windows.Forms.TextBox
        Me._numlcps_41 = New System.Windows.Forms.TextBox
        Me._numlcps_40 = New System.Windows.Forms.TextBox
        Me._numlcps_39 = New System.Windows.Forms.TextBox
        Me._numlcps_38 = New System.Windows.Forms.TextBox
        Me._numlcps_37 = New System.Windows.Forms.TextBox
        Me._numlcps_36 = New System.Windows.Forms.TextBox
        Me._numlcps_35 = New System.Windows.Forms.TextBox
        Me._numlcps_34 = New System.Windows.Forms.TextBox
        Me._numlcps_33 = New System.Windows.Forms.TextBox
        Me._numlcps_32 = New System.Windows.Forms.TextBox
        Me._numlcps_31 = New System.Windows.Forms.TextBox
        Me._numlcps_30 = New System.Windows.Forms.TextBox
        Me._numlcps_29 = New System.Windows.Forms.TextBox
        Me._numlcps_28 = New System.Windows.Forms.TextBox
        Me._numlcps_27 = New System.Windows.Forms.TextBox
        Me._numlcps_26 = New System.Windows.Forms.TextBox
        Me._numlcps_25 = New System.Windows.Forms.TextBox
        Me._numlcps_24 = New System.Windows.Forms.TextBox
        Me._numlcps_23 = New System.Windows.Forms.TextBox
        Me._numlcps_22 = New System.Windows.Forms.TextBox
        Me._numlcps_21 = New System.Windows.Forms.TextBox
        Me._numlcps_20 = New System.Windows.Forms.TextBox
        Me._numlcps_19 = New System.Windows.Forms.TextBox
        Me._numlcps_18 = New System.Windows.Forms.TextBox
        Me._numlcps_17 = New System.Windows.Forms.TextBox
        Me._numlcps_16 = New System.Windows.Forms.TextBox
        Me._numlcps_15 = New System.Windows.Forms.TextBox
        Me._numlcps_14 = New System.Windows.Forms.TextBox
        Me._numlcps_13 = New System.Windows.Forms.TextBox
        Me._numlcps_12 = New System.Windows.Forms.TextBox
        Me._numlcps_11 = New System.Windows.Forms.TextBox
        Me._numlcps_10 = New System.Windows.Forms.TextBox
        Me._numlcps_9 = New System.Windows.Forms.TextBox
        Me._numlcps_8 = New System.Windows.Forms.TextBox
        Me._numlcps_7 = New System.Windows.Forms.TextBox
        Me._numlcps_6 = New System.Windows.Forms.TextBox
        Me._numlcps_5 = New System.Windows.Forms.TextBox
        Me._numlcps_4 = New System.Windows.Forms.TextBox
        Me._numlcps_3 = New System.Windows.Forms.TextBox
        Me._numlcps_2 = New System.Windows.Forms.TextBox
        Me._numlcps_1 = New System.Windows.Forms.TextBox
        Me._numlcps_0 = New System.Windows.Forms.TextBox
        Me._labels_7 = New System.Windows.Forms.TextBox
        Me._labels_6 = New System.Windows.Forms.TextBox
        Me.Cancel = New System.Windows.Forms.Button
        Me._lpnames_59 = New System.Windows.Forms.TextBox
        Me._lpnames_58 = New System.Windows.Forms.TextBox
        Me._lpnames_57 = New System.Windows.Forms.TextBox
        Me._lpnames_56 = New System.Windows.Forms.TextBox
        Me._lpnames_55 = New System.Windows.Forms.TextBox
        Me._lpnames_54 = New System.Windows.Forms.TextBox
        Me._lpnames_53 = New System.Windows.Forms.TextBox
        Me._lpnames_52 = New System.Windows.Forms.TextBox
        Me._lpnames_51 = New System.Windows.Forms.TextBox
        Me._lpnames_50 = New System.Windows.Forms.TextBox
        Me._lpnames_49 = New System.Windows.Forms.TextBox
        Me._lpnames_48 = New System.Windows.Forms.TextBox
        Me._lpnames_47 = New System.Windows.Forms.TextBox
        Me._lpnames_46 = New System.Windows.Forms.TextBox
        Me._lpnames_45 = New System.Windows.Forms.TextBox
        Me._lpnames_44 = New System.Windows.Forms.TextBox
        Me._lpnames_43 = New System.Windows.Forms.TextBox
        Me._lpnames_42 = New System.Windows.Forms.TextBox
        Me._lpnames_41 = New System.Windows.Forms.TextBox
        Me._lpnames_40 = New System.Windows.Forms.TextBox
        Me._lpnames_39 = New System.Windows.Forms.TextBox
        Me._lpnames_38 = New System.Windows.Forms.TextBox
        Me._lpnames_37 = New System.Windows.Forms.TextBox
        Me._lpnames_36 = New System.Windows.Forms.TextBox
        Me._lpnames_35 = New System.Windows.Forms.TextBox
        Me._lpnames_34 = New System.Windows.Forms.TextBox
        Me._lpnames_33 = New System.Windows.Forms.TextBox
        Me._lpnames_32 = New System.Windows.Forms.TextBox
        Me._lpnames_31 = New System.Windows.Forms.TextBox
        Me._lpnames_30 = New System.Windows.Forms.TextBox
        Me._lpnames_29 = New System.Windows.Forms.TextBox
        Me._lpnames_28 = New System.Windows.Forms.TextBox
        Me._lpnames_27 = New System.Windows.Forms.TextBox
        Me._lpnames_26 = New System.Windows.Forms.TextBox
        Me._lpnames_25 = New System.Windows.Forms.TextBox
        Me._lpnames_24 = New System.Windows.Forms.TextBox
        Me._lpnames_23 = New System.Windows.Forms.TextBox
        Me._lpnames_22 = New System.Windows.Forms.TextBox
        Me._lpnames_21 = New System.Windows.Forms.TextBox
        Me._lpnames_20 = New System.Windows.Forms.TextBox
        Me._lpnames_19 = New System.Windows.Forms.TextBox
        Me._lpnames_18 = New System.Windows.Forms.TextBox
        Me._lpnames_17 = New System.Windows.Forms.TextBox
        Me._lpnames_16 = New System.Windows.Forms.TextBox
        Me._lpnames_15 = New System.Windows.Forms.TextBox
        Me._lpnames_14 = New System.Windows.Forms.TextBox
        Me._labels_5 = New System.Windows.Forms.TextBox
        Me._label3_59 = New System.Windows.Forms.TextBox
        Me._label2_59 = New System.Windows.Forms.TextBox
        Me._label3_58 = New System.Windows.Forms.TextBox
        Me._label2_58 = New System.Windows.Forms.TextBox
        Me._label3_57 = New System.Windows.Forms.TextBox
        Me._label2_57 = New System.Windows.Forms.TextBox
        Me._label3_56 = New System.Windows.Forms.TextBox
        Me._label2_56 = New System.Windows.Forms.TextBox
        Me._label3_55 = New System.Windows.Forms.TextBox
        Me._label2_55 = New System.Windows.Forms.TextBox
        Me._label3_54 = New System.Windows.Forms.TextBox
        Me._label2_54 = New System.Windows.Forms.TextBox
        Me._label3_53 = New System.Windows.Forms.TextBox
        Me._label2_53 = New System.Windows.Forms.TextBox
        Me._label3_52 = New System.Windows.Forms.TextBox
        Me._label2_52 = New System.Windows.Forms.TextBox
        Me._label3_51 = New System.Windows.Forms.TextBox
        Me._label2_51 = New System.Windows.Forms.TextBox
        Me._label3_50 = New System.Windows.Forms.TextBox
        Me._label2_50 = New System.Windows.Forms.TextBox
        Me._label3_49 = New System.Windows.Forms.TextBox
        Me._label2_49 = New System.Windows.Forms.TextBox
        Me._label3_48 = New System.Windows.Forms.TextBox
        Me._label2_48 = New System.Windows.Forms.TextBox
        Me._label2_47 = New System.Windows.Forms.TextBox
        Me._label3_47 = New System.Windows.Forms.TextBox
        Me._label2_46 = New System.Windows.Forms.TextBox
        Me._label3_46 = New System.Windows.Forms.TextBox
        Me._label2_45 = New System.Windows.Forms.TextBox
        Me._label3_45 = New System.Windows.Forms.TextBox
        Me._label2_44 = New System.Windows.Forms.TextBox
        Me._label3_44 = New System.Windows.Forms.TextBox
        Me._label2_43 = New System.Windows.Forms.TextBox
        Me._label3_43 = New System.Windows.Forms.TextBox
        Me._label2_42 = New System.Windows.Forms.TextBox
        Me._label3_42 = New System.Windows.Forms.TextBox
        Me._label2_41 = New System.Windows.Forms.TextBox
        Me._label3_41 = New System.Windows.Forms.TextBox
        Me._label2_40 = New System.Windows.Forms.TextBox
        Me._label3_40 = New System.Windows.Forms.TextBox
        Me._label2_39 = New System.Windows.Forms.TextBox
        Me._label3_39 = New System.Windows.Forms.TextBox
        Me._label2_38 = New System.Windows.Forms.TextBox
        Me._label3_38 = New System.Windows.Forms.TextBox
        Me._label2_37 = New System.Windows.Forms.TextBox
        Me._label3_37 = New System.Windows.Forms.TextBox
        Me._label2_36 = New System.Windows.Forms.TextBox
        Me._label3_36 = New System.Windows.Forms.TextBox
        Me._label2_35 = New System.Windows.Forms.TextBox
        Me._label3_35 = New System.Windows.Forms.TextBox
        Me._label2_34 = New System.Windows.Forms.TextBox
        Me._label3_34 = New System.Windows.Forms.TextBox
        Me._label2_33 = New System.Windows.Forms.TextBox
        Me._label3_33 = New System.Windows.Forms.TextBox
        Me._label2_32 = New System.Windows.Forms.TextBox
        Me._label3_32 = New System.Windows.Forms.TextBox
        Me._label2_31 = New System.Windows.Forms.TextBox
        Me._label3_31 = New System.Windows.Forms.TextBox
        Me._label2_30 = New System.Windows.Forms.TextBox
        Me._label3_30 = New System.Windows.Forms.TextBox
        Me._label2_29 = New System.Windows.Forms.TextBox
        Me._label3_29 = New System.Windows.Forms.TextBox
        Me._label2_28 = New System.Windows.Forms.TextBox
        Me._label3_28 = New System.Windows.Forms.TextBox
        Me._label2_27 = New System.Windows.Forms.TextBox
        Me._label3_27 = New System.Windows.Forms.TextBox
        Me._label2_26 = New System.Windows.Forms.TextBox
        Me._label3_26 = New System.Windows.Forms.TextBox
        Me._label2_25 = New System.Windows.Forms.TextBox
        Me._label3_25 = New System.Windows.Forms.TextBox
        Me._label2_24 = New System.Windows.Forms.TextBox
        Me._label3_24 = New System.Windows.Forms.TextBox
        Me._labels_4 = New System.Windows.Forms.TextBox
        Me._labels_3 = New System.Windows.Forms.TextBox
        Me._label2_23 = New System.Windows.Forms.TextBox
        Me._label3_23 = New System.Windows.Forms.TextBox
        Me._label2_22 = New System.Windows.Forms.TextBox
        Me._label3_22 = New System.Windows.Forms.TextBox
        Me._label2_21 = New System.Windows.Forms.TextBox
        Me._label3_21 = New System.Windows.Forms.TextBox
        Me._label2_20 = New System.Windows.Forms.TextBox
        Me._label3_20 = New System.Windows.Forms.TextBox
        Me._label2_19 = New System.Windows.Forms.TextBox
        Me._label3_19 = New System.Windows.Forms.TextBox
        Me._label2_18 = New System.Windows.Forms.TextBox
        Me._label3_18 = New System.Windows.Forms.TextBox
        Me._label2_17 = New System.Windows.Forms.TextBox
        Me._label3_17 = New System.Windows.Forms.TextBox
        Me._label2_16 = New System.Windows.Forms.TextBox
        Me._label3_16 = New System.Windows.Forms.TextBox
        Me._label2_15 = New System.Windows.Forms.TextBox
        Me._label3_15 = New System.Windows.Forms.TextBox
        Me._label3_14 = New System.Windows.Forms.TextBox
        Me._label3_13 = New System.Windows.Forms.TextBox
        Me._lpnames_13 = New System.Windows.Forms.TextBox
        Me._label3_12 = New System.Windows.Forms.TextBox
        Me._lpnames_12 = New System.Windows.Forms.TextBox
        Me._label3_11 = New System.Windows.Forms.TextBox
        Me._lpnames_11 = New System.Windows.Forms.TextBox
        Me._label3_10 = New System.Windows.Forms.TextBox
        Me._lpnames_10 = New System.Windows.Forms.TextBox
        Me._label3_9 = New System.Windows.Forms.TextBox
        Me._lpnames_9 = New System.Windows.Forms.TextBox
        Me._label3_8 = New System.Windows.Forms.TextBox
        Me._lpnames_8 = New System.Windows.Forms.TextBox
        Me._label3_7 = New System.Windows.Forms.TextBox
        Me._lpnames_7 = New System.Windows.Forms.TextBox
        Me._label3_6 = New System.Windows.Forms.TextBox
        Me._lpnames_6 = New System.Windows.Forms.TextBox
        Me._label3_5 = New System.Windows.Forms.TextBox
        Me._lpnames_5 = New System.Windows.Forms.TextBox
        Me._label3_4 = New System.Windows.Forms.TextBox
        Me._lpnames_4 = New System.Windows.Forms.TextBox
        Me._label3_3 = New System.Windows.Forms.TextBox
        Me._lpnames_3 = New System.Windows.Forms.TextBox
        Me._label3_2 = New System.Windows.Forms.TextBox
        Me._lpnames_2 = New System.Windows.Forms.TextBox
        Me._label3_1 = New System.Windows.Forms.TextBox
        Me._lpnames_1 = New System.Windows.Forms.TextBox
        Me._label3_0 = New System.Windows.Forms.TextBox
        Me._lpnames_0 = New System.Windows.Forms.TextBox
        Me._label2_14 = New System.Windows.Forms.TextBox
        Me._label2_13 = New System.Windows.Forms.TextBox
        Me._label2_12 = New System.Windows.Forms.TextBox
        Me._label2_11 = New System.Windows.Forms.TextBox
        Me._label2_10 = New System.Windows.Forms.TextBox
        Me._label2_9 = New System.Windows.Forms.TextBox
        Me._label2_8 = New System.Windows.Forms.TextBox
        Me._label2_7 = New System.Windows.Forms.TextBox
        Me._label2_6 = New System.Windows.Forms.TextBox
        Me._label2_5 = New System.Windows.Forms.TextBox
        Me._label2_4 = New System.Windows.Forms.TextBox
        Me._label2_3 = New System.Windows.Forms.TextBox
        Me._label2_2 = New System.Windows.Forms.TextBox
        Me._label2_1 = New System.Windows.Forms.TextBox
        Me._label2_0 = New System.Windows.Forms.TextBox
        Me._labels_2 = New System.Windows.Forms.TextBox
        Me._labels_1 = New System.Windows.Forms.TextBox
        Me._labels_0 = New System.Windows.Forms.TextBox
        Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.label3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labels = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lpnames = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.numlcps = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lpnames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlcps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ControlBox = False
        Me.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.ClientSize = New System.Drawing.Size(888, 550)
        Me.Location = New System.Drawing.Point(4, 7)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "lparsel"
        '
        '_numlcps_59
        '
        Me._numlcps_59.AutoSize = False
        Me._numlcps_59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_59.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_59.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_59.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_59.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_59.Location = New System.Drawing.Point(768, 496)
        Me._numlcps_59.ReadOnly = True
        Me._numlcps_59.MaxLength = 80
        Me._numlcps_59.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_59.TabIndex = 248
        Me._numlcps_59.TabStop = False
        Me._numlcps_59.Text = "1"
        Me._numlcps_59.AcceptsReturn = True
        Me._numlcps_59.CausesValidation = True
        Me._numlcps_59.Enabled = True
        Me._numlcps_59.HideSelection = True
        Me._numlcps_59.Multiline = False
        Me._numlcps_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_59.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_59.Visible = True
        Me._numlcps_59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_59.Name = "_numlcps_59"
        '
        '_numlcps_58
        '
        Me._numlcps_58.AutoSize = False
        Me._numlcps_58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_58.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_58.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_58.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_58.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_58.Location = New System.Drawing.Point(768, 480)
        Me._numlcps_58.ReadOnly = True
        Me._numlcps_58.MaxLength = 80
        Me._numlcps_58.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_58.TabIndex = 247
        Me._numlcps_58.TabStop = False
        Me._numlcps_58.Text = "1"
        Me._numlcps_58.AcceptsReturn = True
        Me._numlcps_58.CausesValidation = True
        Me._numlcps_58.Enabled = True
        Me._numlcps_58.HideSelection = True
        Me._numlcps_58.Multiline = False
        Me._numlcps_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_58.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_58.Visible = True
        Me._numlcps_58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_58.Name = "_numlcps_58"
        '
        '_numlcps_57
        '
        Me._numlcps_57.AutoSize = False
        Me._numlcps_57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_57.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_57.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_57.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_57.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_57.Location = New System.Drawing.Point(768, 464)
        Me._numlcps_57.ReadOnly = True
        Me._numlcps_57.MaxLength = 80
        Me._numlcps_57.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_57.TabIndex = 246
        Me._numlcps_57.TabStop = False
        Me._numlcps_57.Text = "1"
        Me._numlcps_57.AcceptsReturn = True
        Me._numlcps_57.CausesValidation = True
        Me._numlcps_57.Enabled = True
        Me._numlcps_57.HideSelection = True
        Me._numlcps_57.Multiline = False
        Me._numlcps_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_57.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_57.Visible = True
        Me._numlcps_57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_57.Name = "_numlcps_57"
        '
        '_numlcps_56
        '
        Me._numlcps_56.AutoSize = False
        Me._numlcps_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_56.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_56.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_56.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_56.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_56.Location = New System.Drawing.Point(768, 448)
        Me._numlcps_56.ReadOnly = True
        Me._numlcps_56.MaxLength = 80
        Me._numlcps_56.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_56.TabIndex = 245
        Me._numlcps_56.TabStop = False
        Me._numlcps_56.Text = "1"
        Me._numlcps_56.AcceptsReturn = True
        Me._numlcps_56.CausesValidation = True
        Me._numlcps_56.Enabled = True
        Me._numlcps_56.HideSelection = True
        Me._numlcps_56.Multiline = False
        Me._numlcps_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_56.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_56.Visible = True
        Me._numlcps_56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_56.Name = "_numlcps_56"
        '
        '_numlcps_55
        '
        Me._numlcps_55.AutoSize = False
        Me._numlcps_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_55.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_55.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_55.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_55.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_55.Location = New System.Drawing.Point(768, 432)
        Me._numlcps_55.ReadOnly = True
        Me._numlcps_55.MaxLength = 80
        Me._numlcps_55.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_55.TabIndex = 244
        Me._numlcps_55.TabStop = False
        Me._numlcps_55.Text = "1"
        Me._numlcps_55.AcceptsReturn = True
        Me._numlcps_55.CausesValidation = True
        Me._numlcps_55.Enabled = True
        Me._numlcps_55.HideSelection = True
        Me._numlcps_55.Multiline = False
        Me._numlcps_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_55.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_55.Visible = True
        Me._numlcps_55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_55.Name = "_numlcps_55"
        '
        '_numlcps_54
        '
        Me._numlcps_54.AutoSize = False
        Me._numlcps_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_54.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_54.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_54.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_54.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_54.Location = New System.Drawing.Point(768, 416)
        Me._numlcps_54.ReadOnly = True
        Me._numlcps_54.MaxLength = 80
        Me._numlcps_54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_54.TabIndex = 243
        Me._numlcps_54.TabStop = False
        Me._numlcps_54.Text = "1"
        Me._numlcps_54.AcceptsReturn = True
        Me._numlcps_54.CausesValidation = True
        Me._numlcps_54.Enabled = True
        Me._numlcps_54.HideSelection = True
        Me._numlcps_54.Multiline = False
        Me._numlcps_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_54.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_54.Visible = True
        Me._numlcps_54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_54.Name = "_numlcps_54"
        '
        '_numlcps_53
        '
        Me._numlcps_53.AutoSize = False
        Me._numlcps_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_53.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_53.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_53.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_53.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_53.Location = New System.Drawing.Point(768, 400)
        Me._numlcps_53.ReadOnly = True
        Me._numlcps_53.MaxLength = 80
        Me._numlcps_53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_53.TabIndex = 242
        Me._numlcps_53.TabStop = False
        Me._numlcps_53.Text = "1"
        Me._numlcps_53.AcceptsReturn = True
        Me._numlcps_53.CausesValidation = True
        Me._numlcps_53.Enabled = True
        Me._numlcps_53.HideSelection = True
        Me._numlcps_53.Multiline = False
        Me._numlcps_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_53.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_53.Visible = True
        Me._numlcps_53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_53.Name = "_numlcps_53"
        '
        '_numlcps_52
        '
        Me._numlcps_52.AutoSize = False
        Me._numlcps_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_52.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_52.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_52.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_52.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_52.Location = New System.Drawing.Point(768, 384)
        Me._numlcps_52.ReadOnly = True
        Me._numlcps_52.MaxLength = 80
        Me._numlcps_52.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_52.TabIndex = 241
        Me._numlcps_52.TabStop = False
        Me._numlcps_52.Text = "1"
        Me._numlcps_52.AcceptsReturn = True
        Me._numlcps_52.CausesValidation = True
        Me._numlcps_52.Enabled = True
        Me._numlcps_52.HideSelection = True
        Me._numlcps_52.Multiline = False
        Me._numlcps_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_52.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_52.Visible = True
        Me._numlcps_52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_52.Name = "_numlcps_52"
        '
        '_numlcps_51
        '
        Me._numlcps_51.AutoSize = False
        Me._numlcps_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_51.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_51.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_51.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_51.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_51.Location = New System.Drawing.Point(768, 368)
        Me._numlcps_51.ReadOnly = True
        Me._numlcps_51.MaxLength = 80
        Me._numlcps_51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_51.TabIndex = 240
        Me._numlcps_51.TabStop = False
        Me._numlcps_51.Text = "1"
        Me._numlcps_51.AcceptsReturn = True
        Me._numlcps_51.CausesValidation = True
        Me._numlcps_51.Enabled = True
        Me._numlcps_51.HideSelection = True
        Me._numlcps_51.Multiline = False
        Me._numlcps_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_51.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_51.Visible = True
        Me._numlcps_51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_51.Name = "_numlcps_51"
        '
        '_numlcps_50
        '
        Me._numlcps_50.AutoSize = False
        Me._numlcps_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_50.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_50.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_50.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_50.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_50.Location = New System.Drawing.Point(768, 352)
        Me._numlcps_50.ReadOnly = True
        Me._numlcps_50.MaxLength = 80
        Me._numlcps_50.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_50.TabIndex = 239
        Me._numlcps_50.TabStop = False
        Me._numlcps_50.Text = "1"
        Me._numlcps_50.AcceptsReturn = True
        Me._numlcps_50.CausesValidation = True
        Me._numlcps_50.Enabled = True
        Me._numlcps_50.HideSelection = True
        Me._numlcps_50.Multiline = False
        Me._numlcps_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_50.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_50.Visible = True
        Me._numlcps_50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_50.Name = "_numlcps_50"
        '
        '_numlcps_49
        '
        Me._numlcps_49.AutoSize = False
        Me._numlcps_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_49.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_49.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_49.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_49.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_49.Location = New System.Drawing.Point(768, 336)
        Me._numlcps_49.ReadOnly = True
        Me._numlcps_49.MaxLength = 80
        Me._numlcps_49.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_49.TabIndex = 238
        Me._numlcps_49.TabStop = False
        Me._numlcps_49.Text = "1"
        Me._numlcps_49.AcceptsReturn = True
        Me._numlcps_49.CausesValidation = True
        Me._numlcps_49.Enabled = True
        Me._numlcps_49.HideSelection = True
        Me._numlcps_49.Multiline = False
        Me._numlcps_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_49.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_49.Visible = True
        Me._numlcps_49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_49.Name = "_numlcps_49"
        '
        '_numlcps_48
        '
        Me._numlcps_48.AutoSize = False
        Me._numlcps_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_48.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_48.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_48.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_48.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_48.Location = New System.Drawing.Point(768, 320)
        Me._numlcps_48.ReadOnly = True
        Me._numlcps_48.MaxLength = 80
        Me._numlcps_48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_48.TabIndex = 237
        Me._numlcps_48.TabStop = False
        Me._numlcps_48.Text = "1"
        Me._numlcps_48.AcceptsReturn = True
        Me._numlcps_48.CausesValidation = True
        Me._numlcps_48.Enabled = True
        Me._numlcps_48.HideSelection = True
        Me._numlcps_48.Multiline = False
        Me._numlcps_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_48.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_48.Visible = True
        Me._numlcps_48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_48.Name = "_numlcps_48"
        '
        '_numlcps_47
        '
        Me._numlcps_47.AutoSize = False
        Me._numlcps_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_47.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_47.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_47.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_47.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_47.Location = New System.Drawing.Point(768, 304)
        Me._numlcps_47.ReadOnly = True
        Me._numlcps_47.MaxLength = 80
        Me._numlcps_47.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_47.TabIndex = 236
        Me._numlcps_47.TabStop = False
        Me._numlcps_47.Text = "1"
        Me._numlcps_47.AcceptsReturn = True
        Me._numlcps_47.CausesValidation = True
        Me._numlcps_47.Enabled = True
        Me._numlcps_47.HideSelection = True
        Me._numlcps_47.Multiline = False
        Me._numlcps_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_47.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_47.Visible = True
        Me._numlcps_47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_47.Name = "_numlcps_47"
        '
        '_numlcps_46
        '
        Me._numlcps_46.AutoSize = False
        Me._numlcps_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_46.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_46.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_46.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_46.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_46.Location = New System.Drawing.Point(768, 288)
        Me._numlcps_46.ReadOnly = True
        Me._numlcps_46.MaxLength = 80
        Me._numlcps_46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_46.TabIndex = 235
        Me._numlcps_46.TabStop = False
        Me._numlcps_46.Text = "1"
        Me._numlcps_46.AcceptsReturn = True
        Me._numlcps_46.CausesValidation = True
        Me._numlcps_46.Enabled = True
        Me._numlcps_46.HideSelection = True
        Me._numlcps_46.Multiline = False
        Me._numlcps_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_46.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_46.Visible = True
        Me._numlcps_46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_46.Name = "_numlcps_46"
        '
        '_numlcps_45
        '
        Me._numlcps_45.AutoSize = False
        Me._numlcps_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_45.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_45.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_45.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_45.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_45.Location = New System.Drawing.Point(768, 272)
        Me._numlcps_45.ReadOnly = True
        Me._numlcps_45.MaxLength = 80
        Me._numlcps_45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_45.TabIndex = 234
        Me._numlcps_45.TabStop = False
        Me._numlcps_45.Text = "1"
        Me._numlcps_45.AcceptsReturn = True
        Me._numlcps_45.CausesValidation = True
        Me._numlcps_45.Enabled = True
        Me._numlcps_45.HideSelection = True
        Me._numlcps_45.Multiline = False
        Me._numlcps_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_45.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_45.Visible = True
        Me._numlcps_45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_45.Name = "_numlcps_45"
        '
        '_numlcps_44
        '
        Me._numlcps_44.AutoSize = False
        Me._numlcps_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_44.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_44.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_44.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_44.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_44.Location = New System.Drawing.Point(768, 256)
        Me._numlcps_44.ReadOnly = True
        Me._numlcps_44.MaxLength = 80
        Me._numlcps_44.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_44.TabIndex = 233
        Me._numlcps_44.TabStop = False
        Me._numlcps_44.Text = "1"
        Me._numlcps_44.AcceptsReturn = True
        Me._numlcps_44.CausesValidation = True
        Me._numlcps_44.Enabled = True
        Me._numlcps_44.HideSelection = True
        Me._numlcps_44.Multiline = False
        Me._numlcps_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_44.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_44.Visible = True
        Me._numlcps_44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_44.Name = "_numlcps_44"
        '
        '_numlcps_43
        '
        Me._numlcps_43.AutoSize = False
        Me._numlcps_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_43.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_43.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_43.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_43.Location = New System.Drawing.Point(768, 240)
        Me._numlcps_43.ReadOnly = True
        Me._numlcps_43.MaxLength = 80
        Me._numlcps_43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_43.TabIndex = 232
        Me._numlcps_43.TabStop = False
        Me._numlcps_43.Text = "1"
        Me._numlcps_43.AcceptsReturn = True
        Me._numlcps_43.CausesValidation = True
        Me._numlcps_43.Enabled = True
        Me._numlcps_43.HideSelection = True
        Me._numlcps_43.Multiline = False
        Me._numlcps_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_43.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_43.Visible = True
        Me._numlcps_43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_43.Name = "_numlcps_43"
        '
        '_numlcps_42
        '
        Me._numlcps_42.AutoSize = False
        Me._numlcps_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_42.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_42.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_42.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_42.Location = New System.Drawing.Point(768, 224)
        Me._numlcps_42.ReadOnly = True
        Me._numlcps_42.MaxLength = 80
        Me._numlcps_42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_42.TabIndex = 231
        Me._numlcps_42.TabStop = False
        Me._numlcps_42.Text = "1"
        Me._numlcps_42.AcceptsReturn = True
        Me._numlcps_42.CausesValidation = True
        Me._numlcps_42.Enabled = True
        Me._numlcps_42.HideSelection = True
        Me._numlcps_42.Multiline = False
        Me._numlcps_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_42.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_42.Visible = True
        Me._numlcps_42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_42.Name = "_numlcps_42"
        '
        '_numlcps_41
        '
        Me._numlcps_41.AutoSize = False
        Me._numlcps_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_41.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_41.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_41.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_41.Location = New System.Drawing.Point(768, 208)
        Me._numlcps_41.ReadOnly = True
        Me._numlcps_41.MaxLength = 80
        Me._numlcps_41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_41.TabIndex = 230
        Me._numlcps_41.TabStop = False
        Me._numlcps_41.Text = "1"
        Me._numlcps_41.AcceptsReturn = True
        Me._numlcps_41.CausesValidation = True
        Me._numlcps_41.Enabled = True
        Me._numlcps_41.HideSelection = True
        Me._numlcps_41.Multiline = False
        Me._numlcps_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_41.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_41.Visible = True
        Me._numlcps_41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_41.Name = "_numlcps_41"
        '
        '_numlcps_40
        '
        Me._numlcps_40.AutoSize = False
        Me._numlcps_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_40.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_40.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_40.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_40.Location = New System.Drawing.Point(768, 192)
        Me._numlcps_40.ReadOnly = True
        Me._numlcps_40.MaxLength = 80
        Me._numlcps_40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_40.TabIndex = 229
        Me._numlcps_40.TabStop = False
        Me._numlcps_40.Text = "1"
        Me._numlcps_40.AcceptsReturn = True
        Me._numlcps_40.CausesValidation = True
        Me._numlcps_40.Enabled = True
        Me._numlcps_40.HideSelection = True
        Me._numlcps_40.Multiline = False
        Me._numlcps_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_40.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_40.Visible = True
        Me._numlcps_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_40.Name = "_numlcps_40"
        '
        '_numlcps_39
        '
        Me._numlcps_39.AutoSize = False
        Me._numlcps_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_39.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_39.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_39.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_39.Location = New System.Drawing.Point(768, 176)
        Me._numlcps_39.ReadOnly = True
        Me._numlcps_39.MaxLength = 80
        Me._numlcps_39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_39.TabIndex = 228
        Me._numlcps_39.TabStop = False
        Me._numlcps_39.Text = "1"
        Me._numlcps_39.AcceptsReturn = True
        Me._numlcps_39.CausesValidation = True
        Me._numlcps_39.Enabled = True
        Me._numlcps_39.HideSelection = True
        Me._numlcps_39.Multiline = False
        Me._numlcps_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_39.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_39.Visible = True
        Me._numlcps_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_39.Name = "_numlcps_39"
        '
        '_numlcps_38
        '
        Me._numlcps_38.AutoSize = False
        Me._numlcps_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_38.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_38.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_38.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_38.Location = New System.Drawing.Point(768, 160)
        Me._numlcps_38.ReadOnly = True
        Me._numlcps_38.MaxLength = 80
        Me._numlcps_38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_38.TabIndex = 227
        Me._numlcps_38.TabStop = False
        Me._numlcps_38.Text = "1"
        Me._numlcps_38.AcceptsReturn = True
        Me._numlcps_38.CausesValidation = True
        Me._numlcps_38.Enabled = True
        Me._numlcps_38.HideSelection = True
        Me._numlcps_38.Multiline = False
        Me._numlcps_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_38.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_38.Visible = True
        Me._numlcps_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_38.Name = "_numlcps_38"
        '
        '_numlcps_37
        '
        Me._numlcps_37.AutoSize = False
        Me._numlcps_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_37.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_37.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_37.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_37.Location = New System.Drawing.Point(768, 144)
        Me._numlcps_37.ReadOnly = True
        Me._numlcps_37.MaxLength = 80
        Me._numlcps_37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_37.TabIndex = 226
        Me._numlcps_37.TabStop = False
        Me._numlcps_37.Text = "1"
        Me._numlcps_37.AcceptsReturn = True
        Me._numlcps_37.CausesValidation = True
        Me._numlcps_37.Enabled = True
        Me._numlcps_37.HideSelection = True
        Me._numlcps_37.Multiline = False
        Me._numlcps_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_37.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_37.Visible = True
        Me._numlcps_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_37.Name = "_numlcps_37"
        '
        '_numlcps_36
        '
        Me._numlcps_36.AutoSize = False
        Me._numlcps_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_36.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_36.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_36.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_36.Location = New System.Drawing.Point(768, 128)
        Me._numlcps_36.ReadOnly = True
        Me._numlcps_36.MaxLength = 80
        Me._numlcps_36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_36.TabIndex = 225
        Me._numlcps_36.TabStop = False
        Me._numlcps_36.Text = "1"
        Me._numlcps_36.AcceptsReturn = True
        Me._numlcps_36.CausesValidation = True
        Me._numlcps_36.Enabled = True
        Me._numlcps_36.HideSelection = True
        Me._numlcps_36.Multiline = False
        Me._numlcps_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_36.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_36.Visible = True
        Me._numlcps_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_36.Name = "_numlcps_36"
        '
        '_numlcps_35
        '
        Me._numlcps_35.AutoSize = False
        Me._numlcps_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_35.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_35.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_35.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_35.Location = New System.Drawing.Point(768, 112)
        Me._numlcps_35.ReadOnly = True
        Me._numlcps_35.MaxLength = 80
        Me._numlcps_35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_35.TabIndex = 224
        Me._numlcps_35.TabStop = False
        Me._numlcps_35.Text = "1"
        Me._numlcps_35.AcceptsReturn = True
        Me._numlcps_35.CausesValidation = True
        Me._numlcps_35.Enabled = True
        Me._numlcps_35.HideSelection = True
        Me._numlcps_35.Multiline = False
        Me._numlcps_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_35.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_35.Visible = True
        Me._numlcps_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_35.Name = "_numlcps_35"
        '
        '_numlcps_34
        '
        Me._numlcps_34.AutoSize = False
        Me._numlcps_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_34.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_34.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_34.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_34.Location = New System.Drawing.Point(768, 96)
        Me._numlcps_34.ReadOnly = True
        Me._numlcps_34.MaxLength = 80
        Me._numlcps_34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_34.TabIndex = 223
        Me._numlcps_34.TabStop = False
        Me._numlcps_34.Text = "1"
        Me._numlcps_34.AcceptsReturn = True
        Me._numlcps_34.CausesValidation = True
        Me._numlcps_34.Enabled = True
        Me._numlcps_34.HideSelection = True
        Me._numlcps_34.Multiline = False
        Me._numlcps_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_34.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_34.Visible = True
        Me._numlcps_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_34.Name = "_numlcps_34"
        '
        '_numlcps_33
        '
        Me._numlcps_33.AutoSize = False
        Me._numlcps_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_33.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_33.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_33.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_33.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_33.Location = New System.Drawing.Point(768, 80)
        Me._numlcps_33.ReadOnly = True
        Me._numlcps_33.MaxLength = 80
        Me._numlcps_33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_33.TabIndex = 222
        Me._numlcps_33.TabStop = False
        Me._numlcps_33.Text = "1"
        Me._numlcps_33.AcceptsReturn = True
        Me._numlcps_33.CausesValidation = True
        Me._numlcps_33.Enabled = True
        Me._numlcps_33.HideSelection = True
        Me._numlcps_33.Multiline = False
        Me._numlcps_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_33.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_33.Visible = True
        Me._numlcps_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_33.Name = "_numlcps_33"
        '
        '_numlcps_32
        '
        Me._numlcps_32.AutoSize = False
        Me._numlcps_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_32.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_32.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_32.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_32.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_32.Location = New System.Drawing.Point(768, 64)
        Me._numlcps_32.ReadOnly = True
        Me._numlcps_32.MaxLength = 80
        Me._numlcps_32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_32.TabIndex = 221
        Me._numlcps_32.TabStop = False
        Me._numlcps_32.Text = "1"
        Me._numlcps_32.AcceptsReturn = True
        Me._numlcps_32.CausesValidation = True
        Me._numlcps_32.Enabled = True
        Me._numlcps_32.HideSelection = True
        Me._numlcps_32.Multiline = False
        Me._numlcps_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_32.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_32.Visible = True
        Me._numlcps_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_32.Name = "_numlcps_32"
        '
        '_numlcps_31
        '
        Me._numlcps_31.AutoSize = False
        Me._numlcps_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_31.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_31.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_31.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_31.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_31.Location = New System.Drawing.Point(768, 48)
        Me._numlcps_31.ReadOnly = True
        Me._numlcps_31.MaxLength = 80
        Me._numlcps_31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_31.TabIndex = 220
        Me._numlcps_31.TabStop = False
        Me._numlcps_31.Text = "1"
        Me._numlcps_31.AcceptsReturn = True
        Me._numlcps_31.CausesValidation = True
        Me._numlcps_31.Enabled = True
        Me._numlcps_31.HideSelection = True
        Me._numlcps_31.Multiline = False
        Me._numlcps_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_31.Visible = True
        Me._numlcps_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_31.Name = "_numlcps_31"
        '
        '_numlcps_30
        '
        Me._numlcps_30.AutoSize = False
        Me._numlcps_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._numlcps_30.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._numlcps_30.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._numlcps_30.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me._numlcps_30.Size = New System.Drawing.Size(33, 17)
        Me._numlcps_30.Location = New System.Drawing.Point(768, 32)
        Me._numlcps_30.ReadOnly = True
        Me._numlcps_30.MaxLength = 80
        Me._numlcps_30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._numlcps_30.TabIndex = 219
        Me._numlcps_30.TabStop = False
        Me._numlcps_30.Text = "1"
        Me._numlcps_30.AcceptsReturn = True
        Me._numlcps_30.CausesValidation = True
        Me._numlcps_30.Enabled = True
        Me._numlcps_30.HideSelection = True
        Me._numlcps_30.Multiline = False
        Me._numlcps_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._numlcps_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._numlcps_30.Visible = True
        Me._numlcps_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._numlcps_30.Name = "_numlcps_30"
        '
        '_numlcps_29
        '
        Me._numlcps_29.AutoSize = False
        Me._numlcps_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()

    End Sub
#End Region
End Class
