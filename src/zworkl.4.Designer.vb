Partial Class zworkl
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Next_Renamed = New System.Windows.Forms.Button
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._wklname_19 = New System.Windows.Forms.TextBox
		Me._plnth_19 = New System.Windows.Forms.TextBox
		Me._arriv_19 = New System.Windows.Forms.TextBox
		Me._iorate_19 = New System.Windows.Forms.TextBox
		Me._numterm_19 = New System.Windows.Forms.TextBox
		Me._type_19 = New System.Windows.Forms.TextBox
		Me._wklnum_19 = New System.Windows.Forms.TextBox
		Me._wklname_18 = New System.Windows.Forms.TextBox
		Me._plnth_18 = New System.Windows.Forms.TextBox
		Me._arriv_18 = New System.Windows.Forms.TextBox
		Me._iorate_18 = New System.Windows.Forms.TextBox
		Me._numterm_18 = New System.Windows.Forms.TextBox
		Me._type_18 = New System.Windows.Forms.TextBox
		Me._wklnum_18 = New System.Windows.Forms.TextBox
		Me._wklname_17 = New System.Windows.Forms.TextBox
		Me._plnth_17 = New System.Windows.Forms.TextBox
		Me._arriv_17 = New System.Windows.Forms.TextBox
		Me._iorate_17 = New System.Windows.Forms.TextBox
		Me._numterm_17 = New System.Windows.Forms.TextBox
		Me._type_17 = New System.Windows.Forms.TextBox
		Me._wklnum_17 = New System.Windows.Forms.TextBox
		Me._wklname_16 = New System.Windows.Forms.TextBox
		Me._plnth_16 = New System.Windows.Forms.TextBox
		Me._arriv_16 = New System.Windows.Forms.TextBox
		Me._iorate_16 = New System.Windows.Forms.TextBox
		Me._numterm_16 = New System.Windows.Forms.TextBox
		Me._type_16 = New System.Windows.Forms.TextBox
		Me._wklnum_16 = New System.Windows.Forms.TextBox
		Me._wklname_15 = New System.Windows.Forms.TextBox
		Me._plnth_15 = New System.Windows.Forms.TextBox
		Me._arriv_15 = New System.Windows.Forms.TextBox
		Me._iorate_15 = New System.Windows.Forms.TextBox
		Me._numterm_15 = New System.Windows.Forms.TextBox
		Me._type_15 = New System.Windows.Forms.TextBox
		Me._wklnum_15 = New System.Windows.Forms.TextBox
		Me._wklname_14 = New System.Windows.Forms.TextBox
		Me._plnth_14 = New System.Windows.Forms.TextBox
		Me._arriv_14 = New System.Windows.Forms.TextBox
		Me._iorate_14 = New System.Windows.Forms.TextBox
		Me._numterm_14 = New System.Windows.Forms.TextBox
		Me._type_14 = New System.Windows.Forms.TextBox
		Me._wklnum_14 = New System.Windows.Forms.TextBox
		Me._wklname_13 = New System.Windows.Forms.TextBox
		Me._plnth_13 = New System.Windows.Forms.TextBox
		Me._arriv_13 = New System.Windows.Forms.TextBox
		Me._iorate_13 = New System.Windows.Forms.TextBox
		Me._numterm_13 = New System.Windows.Forms.TextBox
		Me._type_13 = New System.Windows.Forms.TextBox
		Me._wklnum_13 = New System.Windows.Forms.TextBox
		Me._wklname_12 = New System.Windows.Forms.TextBox
		Me._plnth_12 = New System.Windows.Forms.TextBox
		Me._arriv_12 = New System.Windows.Forms.TextBox
		Me._iorate_12 = New System.Windows.Forms.TextBox
		Me._numterm_12 = New System.Windows.Forms.TextBox
		Me._type_12 = New System.Windows.Forms.TextBox
		Me._wklnum_12 = New System.Windows.Forms.TextBox
		Me._wklname_11 = New System.Windows.Forms.TextBox
		Me._plnth_11 = New System.Windows.Forms.TextBox
		Me._arriv_11 = New System.Windows.Forms.TextBox
		Me._iorate_11 = New System.Windows.Forms.TextBox
		Me._numterm_11 = New System.Windows.Forms.TextBox
		Me._type_11 = New System.Windows.Forms.TextBox
		Me._wklnum_11 = New System.Windows.Forms.TextBox
		Me._wklname_10 = New System.Windows.Forms.TextBox
		Me._plnth_10 = New System.Windows.Forms.TextBox
		Me._arriv_10 = New System.Windows.Forms.TextBox
		Me._iorate_10 = New System.Windows.Forms.TextBox
		Me._numterm_10 = New System.Windows.Forms.TextBox
		Me._type_10 = New System.Windows.Forms.TextBox
		Me._wklnum_10 = New System.Windows.Forms.TextBox
		Me._wklname_9 = New System.Windows.Forms.TextBox
		Me._plnth_9 = New System.Windows.Forms.TextBox
		Me._arriv_9 = New System.Windows.Forms.TextBox
		Me._iorate_9 = New System.Windows.Forms.TextBox
		Me._numterm_9 = New System.Windows.Forms.TextBox
		Me._type_9 = New System.Windows.Forms.TextBox
		Me._wklnum_9 = New System.Windows.Forms.TextBox
		Me._wklname_8 = New System.Windows.Forms.TextBox
		Me._plnth_8 = New System.Windows.Forms.TextBox
		Me._arriv_8 = New System.Windows.Forms.TextBox
		Me._iorate_8 = New System.Windows.Forms.TextBox
		Me._numterm_8 = New System.Windows.Forms.TextBox
		Me._type_8 = New System.Windows.Forms.TextBox
		Me._wklnum_8 = New System.Windows.Forms.TextBox
		Me._wklname_7 = New System.Windows.Forms.TextBox
		Me._plnth_7 = New System.Windows.Forms.TextBox
		Me._arriv_7 = New System.Windows.Forms.TextBox
		Me._iorate_7 = New System.Windows.Forms.TextBox
		Me._numterm_7 = New System.Windows.Forms.TextBox
		Me._type_7 = New System.Windows.Forms.TextBox
		Me._wklnum_7 = New System.Windows.Forms.TextBox
		Me._wklname_6 = New System.Windows.Forms.TextBox
		Me._plnth_6 = New System.Windows.Forms.TextBox
		Me._arriv_6 = New System.Windows.Forms.TextBox
		Me._iorate_6 = New System.Windows.Forms.TextBox
		Me._numterm_6 = New System.Windows.Forms.TextBox
		Me._type_6 = New System.Windows.Forms.TextBox
		Me._wklnum_6 = New System.Windows.Forms.TextBox
		Me._wklname_5 = New System.Windows.Forms.TextBox
		Me._plnth_5 = New System.Windows.Forms.TextBox
		Me._arriv_5 = New System.Windows.Forms.TextBox
		Me._iorate_5 = New System.Windows.Forms.TextBox
		Me._numterm_5 = New System.Windows.Forms.TextBox
		Me._type_5 = New System.Windows.Forms.TextBox
		Me._wklnum_5 = New System.Windows.Forms.TextBox
		Me._wklname_4 = New System.Windows.Forms.TextBox
		Me._plnth_4 = New System.Windows.Forms.TextBox
		Me._arriv_4 = New System.Windows.Forms.TextBox
		Me._iorate_4 = New System.Windows.Forms.TextBox
		Me._numterm_4 = New System.Windows.Forms.TextBox
		Me._type_4 = New System.Windows.Forms.TextBox
		Me._wklnum_4 = New System.Windows.Forms.TextBox
		Me._wklname_3 = New System.Windows.Forms.TextBox
		Me._plnth_3 = New System.Windows.Forms.TextBox
		Me._arriv_3 = New System.Windows.Forms.TextBox
		Me._iorate_3 = New System.Windows.Forms.TextBox
		Me._numterm_3 = New System.Windows.Forms.TextBox
		Me._type_3 = New System.Windows.Forms.TextBox
		Me._wklnum_3 = New System.Windows.Forms.TextBox
		Me._wklname_2 = New System.Windows.Forms.TextBox
		Me._plnth_2 = New System.Windows.Forms.TextBox
		Me._arriv_2 = New System.Windows.Forms.TextBox
		Me._iorate_2 = New System.Windows.Forms.TextBox
		Me._numterm_2 = New System.Windows.Forms.TextBox
		Me._type_2 = New System.Windows.Forms.TextBox
		Me._wklnum_2 = New System.Windows.Forms.TextBox
		Me._wklname_1 = New System.Windows.Forms.TextBox
		Me._plnth_1 = New System.Windows.Forms.TextBox
		Me._arriv_1 = New System.Windows.Forms.TextBox
		Me._iorate_1 = New System.Windows.Forms.TextBox
		Me._numterm_1 = New System.Windows.Forms.TextBox
		Me._type_1 = New System.Windows.Forms.TextBox
		Me._wklnum_1 = New System.Windows.Forms.TextBox
		Me._wklnum_0 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._type_0 = New System.Windows.Forms.TextBox
		Me._numterm_0 = New System.Windows.Forms.TextBox
		Me._iorate_0 = New System.Windows.Forms.TextBox
		Me._arriv_0 = New System.Windows.Forms.TextBox
		Me._plnth_0 = New System.Windows.Forms.TextBox
		Me._wklname_0 = New System.Windows.Forms.TextBox
		Me.arriv = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.iorate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.numterm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.plnth = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.type = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklname = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.wklnum = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.arriv, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.iorate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numterm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.plnth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.type, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklname, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.wklnum, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Next_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Next_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Next_Renamed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Next_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Next_Renamed.Location = New System.Drawing.Point(96, 528)
		Me.Next_Renamed.Name = "Next_Renamed"
		Me.Next_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Next_Renamed.Size = New System.Drawing.Size(57, 17)
		Me.Next_Renamed.TabIndex = 45
		Me.Next_Renamed.Text = "Next"
		Me.Next_Renamed.UseVisualStyleBackColor = False
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(192, 464)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(409, 25)
		Me._label1_2.TabIndex = 0
		Me._label1_2.Text = "Only the Path Length can be changed on this screen"
		Me._wklname_19.AcceptsReturn = True
		Me._wklname_19.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_19.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_19, CType(19, Short))
		Me._wklname_19.Location = New System.Drawing.Point(96, 504)
		Me._wklname_19.MaxLength = 8
		Me._wklname_19.Name = "_wklname_19"
		Me._wklname_19.ReadOnly = True
		Me._wklname_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_19.Size = New System.Drawing.Size(97, 23)
		Me._wklname_19.TabIndex = 43
		Me._wklname_19.Text = "Text1"
		Me._wklname_19.Visible = False
		Me._plnth_19.AcceptsReturn = True
		Me._plnth_19.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_19.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_19, CType(19, Short))
		Me._plnth_19.Location = New System.Drawing.Point(208, 504)
		Me._plnth_19.MaxLength = 9
		Me._plnth_19.Multiline = True
		Me._plnth_19.Name = "_plnth_19"
		Me._plnth_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_19.Size = New System.Drawing.Size(81, 25)
		Me._plnth_19.TabIndex = 44
		Me._plnth_19.Text = "text"
		Me._plnth_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_19.Visible = False
		Me._arriv_19.AcceptsReturn = True
		Me._arriv_19.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_19.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_19, CType(19, Short))
		Me._arriv_19.Location = New System.Drawing.Point(304, 504)
		Me._arriv_19.MaxLength = 7
		Me._arriv_19.Multiline = True
		Me._arriv_19.Name = "_arriv_19"
		Me._arriv_19.ReadOnly = True
		Me._arriv_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_19.Size = New System.Drawing.Size(65, 25)
		Me._arriv_19.TabIndex = 147
		Me._arriv_19.Text = "Text56"
		Me._arriv_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_19.Visible = False
		Me._iorate_19.AcceptsReturn = True
		Me._iorate_19.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_19.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_19, CType(19, Short))
		Me._iorate_19.Location = New System.Drawing.Point(384, 504)
		Me._iorate_19.MaxLength = 6
		Me._iorate_19.Multiline = True
		Me._iorate_19.Name = "_iorate_19"
		Me._iorate_19.ReadOnly = True
		Me._iorate_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_19.Size = New System.Drawing.Size(49, 25)
		Me._iorate_19.TabIndex = 146
		Me._iorate_19.Text = "Text"
		Me._iorate_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_19.Visible = False
		Me._numterm_19.AcceptsReturn = True
		Me._numterm_19.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_19.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_19, CType(19, Short))
		Me._numterm_19.Location = New System.Drawing.Point(448, 504)
		Me._numterm_19.MaxLength = 6
		Me._numterm_19.Multiline = True
		Me._numterm_19.Name = "_numterm_19"
		Me._numterm_19.ReadOnly = True
		Me._numterm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_19.Size = New System.Drawing.Size(57, 25)
		Me._numterm_19.TabIndex = 145
		Me._numterm_19.Text = "Text7"
		Me._numterm_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_19.Visible = False
		Me._type_19.AcceptsReturn = True
		Me._type_19.BackColor = System.Drawing.SystemColors.Window
		Me._type_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_19.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_19, CType(19, Short))
		Me._type_19.Location = New System.Drawing.Point(520, 504)
		Me._type_19.MaxLength = 1
		Me._type_19.Name = "_type_19"
		Me._type_19.ReadOnly = True
		Me._type_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_19.Size = New System.Drawing.Size(25, 25)
		Me._type_19.TabIndex = 144
		Me._type_19.Text = "T"
		Me._type_19.Visible = False
		Me._wklnum_19.AcceptsReturn = True
		Me._wklnum_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_19.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_19.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_19, CType(19, Short))
		Me._wklnum_19.Location = New System.Drawing.Point(64, 512)
		Me._wklnum_19.MaxLength = 80
		Me._wklnum_19.Name = "_wklnum_19"
		Me._wklnum_19.ReadOnly = True
		Me._wklnum_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_19.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_19.TabIndex = 143
		Me._wklnum_19.TabStop = False
		Me._wklnum_19.Text = "1"
		Me._wklnum_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_18.AcceptsReturn = True
		Me._wklname_18.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_18.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_18, CType(18, Short))
		Me._wklname_18.Location = New System.Drawing.Point(96, 480)
		Me._wklname_18.MaxLength = 8
		Me._wklname_18.Name = "_wklname_18"
		Me._wklname_18.ReadOnly = True
		Me._wklname_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_18.Size = New System.Drawing.Size(97, 23)
		Me._wklname_18.TabIndex = 41
		Me._wklname_18.Text = "Text1"
		Me._wklname_18.Visible = False
		Me._plnth_18.AcceptsReturn = True
		Me._plnth_18.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_18.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_18, CType(18, Short))
		Me._plnth_18.Location = New System.Drawing.Point(208, 480)
		Me._plnth_18.MaxLength = 9
		Me._plnth_18.Multiline = True
		Me._plnth_18.Name = "_plnth_18"
		Me._plnth_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_18.Size = New System.Drawing.Size(81, 25)
		Me._plnth_18.TabIndex = 42
		Me._plnth_18.Text = "text"
		Me._plnth_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_18.Visible = False
		Me._arriv_18.AcceptsReturn = True
		Me._arriv_18.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_18.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_18, CType(18, Short))
		Me._arriv_18.Location = New System.Drawing.Point(304, 480)
		Me._arriv_18.MaxLength = 7
		Me._arriv_18.Multiline = True
		Me._arriv_18.Name = "_arriv_18"
		Me._arriv_18.ReadOnly = True
		Me._arriv_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_18.Size = New System.Drawing.Size(65, 25)
		Me._arriv_18.TabIndex = 142
		Me._arriv_18.Text = "Text56"
		Me._arriv_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_18.Visible = False
		Me._iorate_18.AcceptsReturn = True
		Me._iorate_18.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_18.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_18, CType(18, Short))
		Me._iorate_18.Location = New System.Drawing.Point(384, 480)
		Me._iorate_18.MaxLength = 6
		Me._iorate_18.Multiline = True
		Me._iorate_18.Name = "_iorate_18"
		Me._iorate_18.ReadOnly = True
		Me._iorate_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_18.Size = New System.Drawing.Size(49, 25)
		Me._iorate_18.TabIndex = 141
		Me._iorate_18.Text = "Text"
		Me._iorate_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_18.Visible = False
		Me._numterm_18.AcceptsReturn = True
		Me._numterm_18.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_18.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_18, CType(18, Short))
		Me._numterm_18.Location = New System.Drawing.Point(448, 480)
		Me._numterm_18.MaxLength = 6
		Me._numterm_18.Multiline = True
		Me._numterm_18.Name = "_numterm_18"
		Me._numterm_18.ReadOnly = True
		Me._numterm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_18.Size = New System.Drawing.Size(57, 25)
		Me._numterm_18.TabIndex = 140
		Me._numterm_18.Text = "Text7"
		Me._numterm_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_18.Visible = False
		Me._type_18.AcceptsReturn = True
		Me._type_18.BackColor = System.Drawing.SystemColors.Window
		Me._type_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_18.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_18, CType(18, Short))
		Me._type_18.Location = New System.Drawing.Point(520, 480)
		Me._type_18.MaxLength = 1
		Me._type_18.Name = "_type_18"
		Me._type_18.ReadOnly = True
		Me._type_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_18.Size = New System.Drawing.Size(25, 25)
		Me._type_18.TabIndex = 139
		Me._type_18.Text = "T"
		Me._type_18.Visible = False
		Me._wklnum_18.AcceptsReturn = True
		Me._wklnum_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_18.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_18, CType(18, Short))
		Me._wklnum_18.Location = New System.Drawing.Point(64, 488)
		Me._wklnum_18.MaxLength = 80
		Me._wklnum_18.Name = "_wklnum_18"
		Me._wklnum_18.ReadOnly = True
		Me._wklnum_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_18.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_18.TabIndex = 138
		Me._wklnum_18.TabStop = False
		Me._wklnum_18.Text = "1"
		Me._wklnum_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_17.AcceptsReturn = True
		Me._wklname_17.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_17.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_17, CType(17, Short))
		Me._wklname_17.Location = New System.Drawing.Point(96, 456)
		Me._wklname_17.MaxLength = 8
		Me._wklname_17.Name = "_wklname_17"
		Me._wklname_17.ReadOnly = True
		Me._wklname_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_17.Size = New System.Drawing.Size(97, 23)
		Me._wklname_17.TabIndex = 137
		Me._wklname_17.Text = "Text1"
		Me._wklname_17.Visible = False
		Me._plnth_17.AcceptsReturn = True
		Me._plnth_17.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_17.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_17, CType(17, Short))
		Me._plnth_17.Location = New System.Drawing.Point(208, 456)
		Me._plnth_17.MaxLength = 9
		Me._plnth_17.Multiline = True
		Me._plnth_17.Name = "_plnth_17"
		Me._plnth_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_17.Size = New System.Drawing.Size(81, 25)
		Me._plnth_17.TabIndex = 136
		Me._plnth_17.Text = "text"
		Me._plnth_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_17.Visible = False
		Me._arriv_17.AcceptsReturn = True
		Me._arriv_17.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_17.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_17, CType(17, Short))
		Me._arriv_17.Location = New System.Drawing.Point(304, 456)
		Me._arriv_17.MaxLength = 7
		Me._arriv_17.Multiline = True
		Me._arriv_17.Name = "_arriv_17"
		Me._arriv_17.ReadOnly = True
		Me._arriv_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_17.Size = New System.Drawing.Size(65, 25)
		Me._arriv_17.TabIndex = 135
		Me._arriv_17.Text = "Text56"
		Me._arriv_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_17.Visible = False
		Me._iorate_17.AcceptsReturn = True
		Me._iorate_17.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_17.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_17, CType(17, Short))
		Me._iorate_17.Location = New System.Drawing.Point(384, 456)
		Me._iorate_17.MaxLength = 6
		Me._iorate_17.Multiline = True
		Me._iorate_17.Name = "_iorate_17"
		Me._iorate_17.ReadOnly = True
		Me._iorate_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_17.Size = New System.Drawing.Size(49, 25)
		Me._iorate_17.TabIndex = 134
		Me._iorate_17.Text = "Text"
		Me._iorate_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_17.Visible = False
		Me._numterm_17.AcceptsReturn = True
		Me._numterm_17.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_17.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_17, CType(17, Short))
		Me._numterm_17.Location = New System.Drawing.Point(448, 456)
		Me._numterm_17.MaxLength = 6
		Me._numterm_17.Multiline = True
		Me._numterm_17.Name = "_numterm_17"
		Me._numterm_17.ReadOnly = True
		Me._numterm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_17.Size = New System.Drawing.Size(57, 25)
		Me._numterm_17.TabIndex = 133
		Me._numterm_17.Text = "Text7"
		Me._numterm_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_17.Visible = False
		Me._type_17.AcceptsReturn = True
		Me._type_17.BackColor = System.Drawing.SystemColors.Window
		Me._type_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_17.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_17, CType(17, Short))
		Me._type_17.Location = New System.Drawing.Point(520, 456)
		Me._type_17.MaxLength = 1
		Me._type_17.Name = "_type_17"
		Me._type_17.ReadOnly = True
		Me._type_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_17.Size = New System.Drawing.Size(25, 25)
		Me._type_17.TabIndex = 132
		Me._type_17.Text = "T"
		Me._type_17.Visible = False
		Me._wklnum_17.AcceptsReturn = True
		Me._wklnum_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_17.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_17.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_17, CType(17, Short))
		Me._wklnum_17.Location = New System.Drawing.Point(64, 464)
		Me._wklnum_17.MaxLength = 80
		Me._wklnum_17.Name = "_wklnum_17"
		Me._wklnum_17.ReadOnly = True
		Me._wklnum_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_17.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_17.TabIndex = 131
		Me._wklnum_17.TabStop = False
		Me._wklnum_17.Text = "1"
		Me._wklnum_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_16.AcceptsReturn = True
		Me._wklname_16.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_16.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_16, CType(16, Short))
		Me._wklname_16.Location = New System.Drawing.Point(96, 432)
		Me._wklname_16.MaxLength = 8
		Me._wklname_16.Name = "_wklname_16"
		Me._wklname_16.ReadOnly = True
		Me._wklname_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_16.Size = New System.Drawing.Size(97, 23)
		Me._wklname_16.TabIndex = 39
		Me._wklname_16.Text = "Text1"
		Me._wklname_16.Visible = False
		Me._plnth_16.AcceptsReturn = True
		Me._plnth_16.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_16.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_16, CType(16, Short))
		Me._plnth_16.Location = New System.Drawing.Point(208, 432)
		Me._plnth_16.MaxLength = 9
		Me._plnth_16.Multiline = True
		Me._plnth_16.Name = "_plnth_16"
		Me._plnth_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_16.Size = New System.Drawing.Size(81, 25)
		Me._plnth_16.TabIndex = 40
		Me._plnth_16.Text = "text"
		Me._plnth_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_16.Visible = False
		Me._arriv_16.AcceptsReturn = True
		Me._arriv_16.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_16.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_16, CType(16, Short))
		Me._arriv_16.Location = New System.Drawing.Point(304, 432)
		Me._arriv_16.MaxLength = 7
		Me._arriv_16.Multiline = True
		Me._arriv_16.Name = "_arriv_16"
		Me._arriv_16.ReadOnly = True
		Me._arriv_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_16.Size = New System.Drawing.Size(65, 25)
		Me._arriv_16.TabIndex = 130
		Me._arriv_16.Text = "Text56"
		Me._arriv_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_16.Visible = False
		Me._iorate_16.AcceptsReturn = True
		Me._iorate_16.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_16.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_16, CType(16, Short))
		Me._iorate_16.Location = New System.Drawing.Point(384, 432)
		Me._iorate_16.MaxLength = 6
		Me._iorate_16.Multiline = True
		Me._iorate_16.Name = "_iorate_16"
		Me._iorate_16.ReadOnly = True
		Me._iorate_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_16.Size = New System.Drawing.Size(49, 25)
		Me._iorate_16.TabIndex = 129
		Me._iorate_16.Text = "Text"
		Me._iorate_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_16.Visible = False
		Me._numterm_16.AcceptsReturn = True
		Me._numterm_16.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_16.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_16, CType(16, Short))
		Me._numterm_16.Location = New System.Drawing.Point(448, 432)
		Me._numterm_16.MaxLength = 6
		Me._numterm_16.Multiline = True
		Me._numterm_16.Name = "_numterm_16"
		Me._numterm_16.ReadOnly = True
		Me._numterm_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_16.Size = New System.Drawing.Size(57, 25)
		Me._numterm_16.TabIndex = 128
		Me._numterm_16.Text = "Text7"
		Me._numterm_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_16.Visible = False
		Me._type_16.AcceptsReturn = True
		Me._type_16.BackColor = System.Drawing.SystemColors.Window
		Me._type_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_16.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_16, CType(16, Short))
		Me._type_16.Location = New System.Drawing.Point(520, 432)
		Me._type_16.MaxLength = 1
		Me._type_16.Name = "_type_16"
		Me._type_16.ReadOnly = True
		Me._type_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_16.Size = New System.Drawing.Size(25, 25)
		Me._type_16.TabIndex = 127
		Me._type_16.Text = "T"
		Me._type_16.Visible = False
		Me._wklnum_16.AcceptsReturn = True
		Me._wklnum_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_16.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_16, CType(16, Short))
		Me._wklnum_16.Location = New System.Drawing.Point(64, 440)
		Me._wklnum_16.MaxLength = 80
		Me._wklnum_16.Name = "_wklnum_16"
		Me._wklnum_16.ReadOnly = True
		Me._wklnum_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_16.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_16.TabIndex = 126
		Me._wklnum_16.TabStop = False
		Me._wklnum_16.Text = "1"
		Me._wklnum_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_15.AcceptsReturn = True
		Me._wklname_15.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_15.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_15, CType(15, Short))
		Me._wklname_15.Location = New System.Drawing.Point(96, 408)
		Me._wklname_15.MaxLength = 8
		Me._wklname_15.Name = "_wklname_15"
		Me._wklname_15.ReadOnly = True
		Me._wklname_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_15.Size = New System.Drawing.Size(97, 23)
		Me._wklname_15.TabIndex = 37
		Me._wklname_15.Text = "Text1"
		Me._wklname_15.Visible = False
		Me._plnth_15.AcceptsReturn = True
		Me._plnth_15.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_15.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_15, CType(15, Short))
		Me._plnth_15.Location = New System.Drawing.Point(208, 408)
		Me._plnth_15.MaxLength = 9
		Me._plnth_15.Multiline = True
		Me._plnth_15.Name = "_plnth_15"
		Me._plnth_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_15.Size = New System.Drawing.Size(81, 25)
		Me._plnth_15.TabIndex = 38
		Me._plnth_15.Text = "text"
		Me._plnth_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_15.Visible = False
		Me._arriv_15.AcceptsReturn = True
		Me._arriv_15.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_15.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_15, CType(15, Short))
		Me._arriv_15.Location = New System.Drawing.Point(304, 408)
		Me._arriv_15.MaxLength = 7
		Me._arriv_15.Multiline = True
		Me._arriv_15.Name = "_arriv_15"
		Me._arriv_15.ReadOnly = True
		Me._arriv_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_15.Size = New System.Drawing.Size(65, 25)
		Me._arriv_15.TabIndex = 125
		Me._arriv_15.Text = "Text56"
		Me._arriv_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_15.Visible = False
		Me._iorate_15.AcceptsReturn = True
		Me._iorate_15.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_15.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_15, CType(15, Short))
		Me._iorate_15.Location = New System.Drawing.Point(384, 408)
		Me._iorate_15.MaxLength = 6
		Me._iorate_15.Multiline = True
		Me._iorate_15.Name = "_iorate_15"
		Me._iorate_15.ReadOnly = True
		Me._iorate_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_15.Size = New System.Drawing.Size(49, 25)
		Me._iorate_15.TabIndex = 124
		Me._iorate_15.Text = "Text"
		Me._iorate_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_15.Visible = False
		Me._numterm_15.AcceptsReturn = True
		Me._numterm_15.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_15.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_15, CType(15, Short))
		Me._numterm_15.Location = New System.Drawing.Point(448, 408)
		Me._numterm_15.MaxLength = 6
		Me._numterm_15.Multiline = True
		Me._numterm_15.Name = "_numterm_15"
		Me._numterm_15.ReadOnly = True
		Me._numterm_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_15.Size = New System.Drawing.Size(57, 25)
		Me._numterm_15.TabIndex = 123
		Me._numterm_15.Text = "Text7"
		Me._numterm_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_15.Visible = False
		Me._type_15.AcceptsReturn = True
		Me._type_15.BackColor = System.Drawing.SystemColors.Window
		Me._type_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_15.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_15, CType(15, Short))
		Me._type_15.Location = New System.Drawing.Point(520, 408)
		Me._type_15.MaxLength = 1
		Me._type_15.Name = "_type_15"
		Me._type_15.ReadOnly = True
		Me._type_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_15.Size = New System.Drawing.Size(25, 25)
		Me._type_15.TabIndex = 122
		Me._type_15.Text = "T"
		Me._type_15.Visible = False
		Me._wklnum_15.AcceptsReturn = True
		Me._wklnum_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_15.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_15.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_15, CType(15, Short))
		Me._wklnum_15.Location = New System.Drawing.Point(64, 416)
		Me._wklnum_15.MaxLength = 80
		Me._wklnum_15.Name = "_wklnum_15"
		Me._wklnum_15.ReadOnly = True
		Me._wklnum_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_15.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_15.TabIndex = 121
		Me._wklnum_15.TabStop = False
		Me._wklnum_15.Text = "1"
		Me._wklnum_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_14.AcceptsReturn = True
		Me._wklname_14.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_14.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_14, CType(14, Short))
		Me._wklname_14.Location = New System.Drawing.Point(96, 384)
		Me._wklname_14.MaxLength = 8
		Me._wklname_14.Name = "_wklname_14"
		Me._wklname_14.ReadOnly = True
		Me._wklname_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_14.Size = New System.Drawing.Size(97, 23)
		Me._wklname_14.TabIndex = 35
		Me._wklname_14.Text = "Text1"
		Me._wklname_14.Visible = False
		Me._plnth_14.AcceptsReturn = True
		Me._plnth_14.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_14.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_14, CType(14, Short))
		Me._plnth_14.Location = New System.Drawing.Point(208, 384)
		Me._plnth_14.MaxLength = 9
		Me._plnth_14.Multiline = True
		Me._plnth_14.Name = "_plnth_14"
		Me._plnth_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_14.Size = New System.Drawing.Size(81, 25)
		Me._plnth_14.TabIndex = 36
		Me._plnth_14.Text = "text"
		Me._plnth_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_14.Visible = False
		Me._arriv_14.AcceptsReturn = True
		Me._arriv_14.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_14.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_14, CType(14, Short))
		Me._arriv_14.Location = New System.Drawing.Point(304, 384)
		Me._arriv_14.MaxLength = 7
		Me._arriv_14.Multiline = True
		Me._arriv_14.Name = "_arriv_14"
		Me._arriv_14.ReadOnly = True
		Me._arriv_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_14.Size = New System.Drawing.Size(65, 25)
		Me._arriv_14.TabIndex = 120
		Me._arriv_14.Text = "Text56"
		Me._arriv_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_14.Visible = False
		Me._iorate_14.AcceptsReturn = True
		Me._iorate_14.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_14.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_14, CType(14, Short))
		Me._iorate_14.Location = New System.Drawing.Point(384, 384)
		Me._iorate_14.MaxLength = 6
		Me._iorate_14.Multiline = True
		Me._iorate_14.Name = "_iorate_14"
		Me._iorate_14.ReadOnly = True
		Me._iorate_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_14.Size = New System.Drawing.Size(49, 25)
		Me._iorate_14.TabIndex = 119
		Me._iorate_14.Text = "Text"
		Me._iorate_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_14.Visible = False
		Me._numterm_14.AcceptsReturn = True
		Me._numterm_14.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_14.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_14, CType(14, Short))
		Me._numterm_14.Location = New System.Drawing.Point(448, 384)
		Me._numterm_14.MaxLength = 6
		Me._numterm_14.Multiline = True
		Me._numterm_14.Name = "_numterm_14"
		Me._numterm_14.ReadOnly = True
		Me._numterm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_14.Size = New System.Drawing.Size(57, 25)
		Me._numterm_14.TabIndex = 118
		Me._numterm_14.Text = "Text7"
		Me._numterm_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_14.Visible = False
		Me._type_14.AcceptsReturn = True
		Me._type_14.BackColor = System.Drawing.SystemColors.Window
		Me._type_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_14.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_14, CType(14, Short))
		Me._type_14.Location = New System.Drawing.Point(520, 384)
		Me._type_14.MaxLength = 1
		Me._type_14.Name = "_type_14"
		Me._type_14.ReadOnly = True
		Me._type_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_14.Size = New System.Drawing.Size(25, 25)
		Me._type_14.TabIndex = 117
		Me._type_14.Text = "T"
		Me._type_14.Visible = False
		Me._wklnum_14.AcceptsReturn = True
		Me._wklnum_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_14.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_14, CType(14, Short))
		Me._wklnum_14.Location = New System.Drawing.Point(64, 392)
		Me._wklnum_14.MaxLength = 80
		Me._wklnum_14.Name = "_wklnum_14"
		Me._wklnum_14.ReadOnly = True
		Me._wklnum_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_14.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_14.TabIndex = 116
		Me._wklnum_14.TabStop = False
		Me._wklnum_14.Text = "1"
		Me._wklnum_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_13.AcceptsReturn = True
		Me._wklname_13.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_13.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_13, CType(13, Short))
		Me._wklname_13.Location = New System.Drawing.Point(96, 360)
		Me._wklname_13.MaxLength = 8
		Me._wklname_13.Name = "_wklname_13"
		Me._wklname_13.ReadOnly = True
		Me._wklname_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_13.Size = New System.Drawing.Size(97, 23)
		Me._wklname_13.TabIndex = 33
		Me._wklname_13.Text = "Text1"
		Me._wklname_13.Visible = False
		Me._plnth_13.AcceptsReturn = True
		Me._plnth_13.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_13.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_13, CType(13, Short))
		Me._plnth_13.Location = New System.Drawing.Point(208, 360)
		Me._plnth_13.MaxLength = 9
		Me._plnth_13.Multiline = True
		Me._plnth_13.Name = "_plnth_13"
		Me._plnth_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_13.Size = New System.Drawing.Size(81, 25)
		Me._plnth_13.TabIndex = 34
		Me._plnth_13.Text = "text"
		Me._plnth_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_13.Visible = False
		Me._arriv_13.AcceptsReturn = True
		Me._arriv_13.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_13.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_13, CType(13, Short))
		Me._arriv_13.Location = New System.Drawing.Point(304, 360)
		Me._arriv_13.MaxLength = 7
		Me._arriv_13.Multiline = True
		Me._arriv_13.Name = "_arriv_13"
		Me._arriv_13.ReadOnly = True
		Me._arriv_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_13.Size = New System.Drawing.Size(65, 25)
		Me._arriv_13.TabIndex = 115
		Me._arriv_13.Text = "Text56"
		Me._arriv_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_13.Visible = False
		Me._iorate_13.AcceptsReturn = True
		Me._iorate_13.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_13.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_13, CType(13, Short))
		Me._iorate_13.Location = New System.Drawing.Point(384, 360)
		Me._iorate_13.MaxLength = 6
		Me._iorate_13.Multiline = True
		Me._iorate_13.Name = "_iorate_13"
		Me._iorate_13.ReadOnly = True
		Me._iorate_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_13.Size = New System.Drawing.Size(49, 25)
		Me._iorate_13.TabIndex = 114
		Me._iorate_13.Text = "Text"
		Me._iorate_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_13.Visible = False
		Me._numterm_13.AcceptsReturn = True
		Me._numterm_13.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_13.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_13, CType(13, Short))
		Me._numterm_13.Location = New System.Drawing.Point(448, 360)
		Me._numterm_13.MaxLength = 6
		Me._numterm_13.Multiline = True
		Me._numterm_13.Name = "_numterm_13"
		Me._numterm_13.ReadOnly = True
		Me._numterm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_13.Size = New System.Drawing.Size(57, 25)
		Me._numterm_13.TabIndex = 113
		Me._numterm_13.Text = "Text7"
		Me._numterm_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_13.Visible = False
		Me._type_13.AcceptsReturn = True
		Me._type_13.BackColor = System.Drawing.SystemColors.Window
		Me._type_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_13.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_13, CType(13, Short))
		Me._type_13.Location = New System.Drawing.Point(520, 360)
		Me._type_13.MaxLength = 1
		Me._type_13.Name = "_type_13"
		Me._type_13.ReadOnly = True
		Me._type_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_13.Size = New System.Drawing.Size(25, 25)
		Me._type_13.TabIndex = 112
		Me._type_13.Text = "T"
		Me._type_13.Visible = False
		Me._wklnum_13.AcceptsReturn = True
		Me._wklnum_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_13.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_13.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_13, CType(13, Short))
		Me._wklnum_13.Location = New System.Drawing.Point(64, 368)
		Me._wklnum_13.MaxLength = 80
		Me._wklnum_13.Name = "_wklnum_13"
		Me._wklnum_13.ReadOnly = True
		Me._wklnum_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_13.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_13.TabIndex = 111
		Me._wklnum_13.TabStop = False
		Me._wklnum_13.Text = "1"
		Me._wklnum_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_12.AcceptsReturn = True
		Me._wklname_12.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_12.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_12, CType(12, Short))
		Me._wklname_12.Location = New System.Drawing.Point(96, 336)
		Me._wklname_12.MaxLength = 8
		Me._wklname_12.Name = "_wklname_12"
		Me._wklname_12.ReadOnly = True
		Me._wklname_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_12.Size = New System.Drawing.Size(97, 23)
		Me._wklname_12.TabIndex = 31
		Me._wklname_12.Text = "Text1"
		Me._wklname_12.Visible = False
		Me._plnth_12.AcceptsReturn = True
		Me._plnth_12.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_12.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_12, CType(12, Short))
		Me._plnth_12.Location = New System.Drawing.Point(208, 336)
		Me._plnth_12.MaxLength = 9
		Me._plnth_12.Multiline = True
		Me._plnth_12.Name = "_plnth_12"
		Me._plnth_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_12.Size = New System.Drawing.Size(81, 25)
		Me._plnth_12.TabIndex = 32
		Me._plnth_12.Text = "text"
		Me._plnth_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_12.Visible = False
		Me._arriv_12.AcceptsReturn = True
		Me._arriv_12.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_12.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_12, CType(12, Short))
		Me._arriv_12.Location = New System.Drawing.Point(304, 336)
		Me._arriv_12.MaxLength = 7
		Me._arriv_12.Multiline = True
		Me._arriv_12.Name = "_arriv_12"
		Me._arriv_12.ReadOnly = True
		Me._arriv_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_12.Size = New System.Drawing.Size(65, 25)
		Me._arriv_12.TabIndex = 110
		Me._arriv_12.Text = "Text56"
		Me._arriv_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_12.Visible = False
		Me._iorate_12.AcceptsReturn = True
		Me._iorate_12.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_12.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_12, CType(12, Short))
		Me._iorate_12.Location = New System.Drawing.Point(384, 336)
		Me._iorate_12.MaxLength = 6
		Me._iorate_12.Multiline = True
		Me._iorate_12.Name = "_iorate_12"
		Me._iorate_12.ReadOnly = True
		Me._iorate_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_12.Size = New System.Drawing.Size(49, 25)
		Me._iorate_12.TabIndex = 109
		Me._iorate_12.Text = "Text"
		Me._iorate_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_12.Visible = False
		Me._numterm_12.AcceptsReturn = True
		Me._numterm_12.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_12.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_12, CType(12, Short))
		Me._numterm_12.Location = New System.Drawing.Point(448, 336)
		Me._numterm_12.MaxLength = 6
		Me._numterm_12.Multiline = True
		Me._numterm_12.Name = "_numterm_12"
		Me._numterm_12.ReadOnly = True
		Me._numterm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_12.Size = New System.Drawing.Size(57, 25)
		Me._numterm_12.TabIndex = 108
		Me._numterm_12.Text = "Text7"
		Me._numterm_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_12.Visible = False
		Me._type_12.AcceptsReturn = True
		Me._type_12.BackColor = System.Drawing.SystemColors.Window
		Me._type_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_12.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_12, CType(12, Short))
		Me._type_12.Location = New System.Drawing.Point(520, 336)
		Me._type_12.MaxLength = 1
		Me._type_12.Name = "_type_12"
		Me._type_12.ReadOnly = True
		Me._type_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_12.Size = New System.Drawing.Size(25, 25)
		Me._type_12.TabIndex = 107
		Me._type_12.Text = "T"
		Me._type_12.Visible = False
		Me._wklnum_12.AcceptsReturn = True
		Me._wklnum_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_12.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_12, CType(12, Short))
		Me._wklnum_12.Location = New System.Drawing.Point(64, 344)
		Me._wklnum_12.MaxLength = 80
		Me._wklnum_12.Name = "_wklnum_12"
		Me._wklnum_12.ReadOnly = True
		Me._wklnum_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_12.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_12.TabIndex = 106
		Me._wklnum_12.TabStop = False
		Me._wklnum_12.Text = "1"
		Me._wklnum_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_11.AcceptsReturn = True
		Me._wklname_11.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_11.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_11, CType(11, Short))
		Me._wklname_11.Location = New System.Drawing.Point(96, 312)
		Me._wklname_11.MaxLength = 8
		Me._wklname_11.Name = "_wklname_11"
		Me._wklname_11.ReadOnly = True
		Me._wklname_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_11.Size = New System.Drawing.Size(97, 23)
		Me._wklname_11.TabIndex = 29
		Me._wklname_11.Text = "Text1"
		Me._wklname_11.Visible = False
		Me._plnth_11.AcceptsReturn = True
		Me._plnth_11.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_11.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_11, CType(11, Short))
		Me._plnth_11.Location = New System.Drawing.Point(208, 312)
		Me._plnth_11.MaxLength = 9
		Me._plnth_11.Multiline = True
		Me._plnth_11.Name = "_plnth_11"
		Me._plnth_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_11.Size = New System.Drawing.Size(81, 25)
		Me._plnth_11.TabIndex = 30
		Me._plnth_11.Text = "text"
		Me._plnth_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_11.Visible = False
		Me._arriv_11.AcceptsReturn = True
		Me._arriv_11.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_11.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_11, CType(11, Short))
		Me._arriv_11.Location = New System.Drawing.Point(304, 312)
		Me._arriv_11.MaxLength = 7
		Me._arriv_11.Multiline = True
		Me._arriv_11.Name = "_arriv_11"
		Me._arriv_11.ReadOnly = True
		Me._arriv_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_11.Size = New System.Drawing.Size(65, 25)
		Me._arriv_11.TabIndex = 105
		Me._arriv_11.Text = "Text56"
		Me._arriv_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_11.Visible = False
		Me._iorate_11.AcceptsReturn = True
		Me._iorate_11.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_11.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_11, CType(11, Short))
		Me._iorate_11.Location = New System.Drawing.Point(384, 312)
		Me._iorate_11.MaxLength = 6
		Me._iorate_11.Multiline = True
		Me._iorate_11.Name = "_iorate_11"
		Me._iorate_11.ReadOnly = True
		Me._iorate_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_11.Size = New System.Drawing.Size(49, 25)
		Me._iorate_11.TabIndex = 104
		Me._iorate_11.Text = "Text"
		Me._iorate_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_11.Visible = False
		Me._numterm_11.AcceptsReturn = True
		Me._numterm_11.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_11.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_11, CType(11, Short))
		Me._numterm_11.Location = New System.Drawing.Point(448, 312)
		Me._numterm_11.MaxLength = 6
		Me._numterm_11.Multiline = True
		Me._numterm_11.Name = "_numterm_11"
		Me._numterm_11.ReadOnly = True
		Me._numterm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_11.Size = New System.Drawing.Size(57, 25)
		Me._numterm_11.TabIndex = 103
		Me._numterm_11.Text = "Text7"
		Me._numterm_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_11.Visible = False
		Me._type_11.AcceptsReturn = True
		Me._type_11.BackColor = System.Drawing.SystemColors.Window
		Me._type_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_11.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_11, CType(11, Short))
		Me._type_11.Location = New System.Drawing.Point(520, 312)
		Me._type_11.MaxLength = 1
		Me._type_11.Name = "_type_11"
		Me._type_11.ReadOnly = True
		Me._type_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_11.Size = New System.Drawing.Size(25, 25)
		Me._type_11.TabIndex = 102
		Me._type_11.Text = "T"
		Me._type_11.Visible = False
		Me._wklnum_11.AcceptsReturn = True
		Me._wklnum_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_11.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_11, CType(11, Short))
		Me._wklnum_11.Location = New System.Drawing.Point(64, 320)
		Me._wklnum_11.MaxLength = 80
		Me._wklnum_11.Name = "_wklnum_11"
		Me._wklnum_11.ReadOnly = True
		Me._wklnum_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_11.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_11.TabIndex = 101
		Me._wklnum_11.TabStop = False
		Me._wklnum_11.Text = "1"
		Me._wklnum_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_10.AcceptsReturn = True
		Me._wklname_10.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_10.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_10, CType(10, Short))
		Me._wklname_10.Location = New System.Drawing.Point(96, 288)
		Me._wklname_10.MaxLength = 8
		Me._wklname_10.Name = "_wklname_10"
		Me._wklname_10.ReadOnly = True
		Me._wklname_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_10.Size = New System.Drawing.Size(97, 28)
		Me._wklname_10.TabIndex = 27
		Me._wklname_10.Text = "Text1"
		Me._wklname_10.Visible = False
		Me._plnth_10.AcceptsReturn = True
		Me._plnth_10.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_10.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_10, CType(10, Short))
		Me._plnth_10.Location = New System.Drawing.Point(208, 288)
		Me._plnth_10.MaxLength = 9
		Me._plnth_10.Multiline = True
		Me._plnth_10.Name = "_plnth_10"
		Me._plnth_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_10.Size = New System.Drawing.Size(81, 25)
		Me._plnth_10.TabIndex = 28
		Me._plnth_10.Text = "text"
		Me._plnth_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_10.Visible = False
		Me._arriv_10.AcceptsReturn = True
		Me._arriv_10.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_10.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_10, CType(10, Short))
		Me._arriv_10.Location = New System.Drawing.Point(304, 288)
		Me._arriv_10.MaxLength = 7
		Me._arriv_10.Multiline = True
		Me._arriv_10.Name = "_arriv_10"
		Me._arriv_10.ReadOnly = True
		Me._arriv_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_10.Size = New System.Drawing.Size(65, 25)
		Me._arriv_10.TabIndex = 100
		Me._arriv_10.Text = "Text56"
		Me._arriv_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_10.Visible = False
		Me._iorate_10.AcceptsReturn = True
		Me._iorate_10.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_10.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_10, CType(10, Short))
		Me._iorate_10.Location = New System.Drawing.Point(384, 288)
		Me._iorate_10.MaxLength = 6
		Me._iorate_10.Multiline = True
		Me._iorate_10.Name = "_iorate_10"
		Me._iorate_10.ReadOnly = True
		Me._iorate_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_10.Size = New System.Drawing.Size(49, 25)
		Me._iorate_10.TabIndex = 99
		Me._iorate_10.Text = "Text"
		Me._iorate_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_10.Visible = False
		Me._numterm_10.AcceptsReturn = True
		Me._numterm_10.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_10.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_10, CType(10, Short))
		Me._numterm_10.Location = New System.Drawing.Point(448, 288)
		Me._numterm_10.MaxLength = 6
		Me._numterm_10.Multiline = True
		Me._numterm_10.Name = "_numterm_10"
		Me._numterm_10.ReadOnly = True
		Me._numterm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_10.Size = New System.Drawing.Size(57, 25)
		Me._numterm_10.TabIndex = 98
		Me._numterm_10.Text = "Text7"
		Me._numterm_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_10.Visible = False
		Me._type_10.AcceptsReturn = True
		Me._type_10.BackColor = System.Drawing.SystemColors.Window
		Me._type_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_10.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_10, CType(10, Short))
		Me._type_10.Location = New System.Drawing.Point(520, 288)
		Me._type_10.MaxLength = 1
		Me._type_10.Name = "_type_10"
		Me._type_10.ReadOnly = True
		Me._type_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_10.Size = New System.Drawing.Size(25, 25)
		Me._type_10.TabIndex = 97
		Me._type_10.Text = "T"
		Me._type_10.Visible = False
		Me._wklnum_10.AcceptsReturn = True
		Me._wklnum_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_10.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_10, CType(10, Short))
		Me._wklnum_10.Location = New System.Drawing.Point(64, 296)
		Me._wklnum_10.MaxLength = 80
		Me._wklnum_10.Name = "_wklnum_10"
		Me._wklnum_10.ReadOnly = True
		Me._wklnum_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_10.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_10.TabIndex = 96
		Me._wklnum_10.TabStop = False
		Me._wklnum_10.Text = "1"
		Me._wklnum_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_9.AcceptsReturn = True
		Me._wklname_9.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_9.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_9, CType(9, Short))
		Me._wklname_9.Location = New System.Drawing.Point(96, 264)
		Me._wklname_9.MaxLength = 8
		Me._wklname_9.Name = "_wklname_9"
		Me._wklname_9.ReadOnly = True
		Me._wklname_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_9.Size = New System.Drawing.Size(97, 23)
		Me._wklname_9.TabIndex = 25
		Me._wklname_9.Text = "Text1"
		Me._wklname_9.Visible = False
		Me._plnth_9.AcceptsReturn = True
		Me._plnth_9.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_9.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_9, CType(9, Short))
		Me._plnth_9.Location = New System.Drawing.Point(208, 264)
		Me._plnth_9.MaxLength = 9
		Me._plnth_9.Multiline = True
		Me._plnth_9.Name = "_plnth_9"
		Me._plnth_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_9.Size = New System.Drawing.Size(81, 25)
		Me._plnth_9.TabIndex = 26
		Me._plnth_9.Text = "text"
		Me._plnth_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_9.Visible = False
		Me._arriv_9.AcceptsReturn = True
		Me._arriv_9.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_9.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_9, CType(9, Short))
		Me._arriv_9.Location = New System.Drawing.Point(304, 264)
		Me._arriv_9.MaxLength = 7
		Me._arriv_9.Multiline = True
		Me._arriv_9.Name = "_arriv_9"
		Me._arriv_9.ReadOnly = True
		Me._arriv_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_9.Size = New System.Drawing.Size(65, 25)
		Me._arriv_9.TabIndex = 95
		Me._arriv_9.Text = "Text56"
		Me._arriv_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_9.Visible = False
		Me._iorate_9.AcceptsReturn = True
		Me._iorate_9.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_9.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_9, CType(9, Short))
		Me._iorate_9.Location = New System.Drawing.Point(384, 264)
		Me._iorate_9.MaxLength = 6
		Me._iorate_9.Multiline = True
		Me._iorate_9.Name = "_iorate_9"
		Me._iorate_9.ReadOnly = True
		Me._iorate_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_9.Size = New System.Drawing.Size(49, 25)
		Me._iorate_9.TabIndex = 94
		Me._iorate_9.Text = "Text"
		Me._iorate_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_9.Visible = False
		Me._numterm_9.AcceptsReturn = True
		Me._numterm_9.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_9.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_9, CType(9, Short))
		Me._numterm_9.Location = New System.Drawing.Point(448, 264)
		Me._numterm_9.MaxLength = 6
		Me._numterm_9.Multiline = True
		Me._numterm_9.Name = "_numterm_9"
		Me._numterm_9.ReadOnly = True
		Me._numterm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_9.Size = New System.Drawing.Size(57, 25)
		Me._numterm_9.TabIndex = 93
		Me._numterm_9.Text = "Text7"
		Me._numterm_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_9.Visible = False
		Me._type_9.AcceptsReturn = True
		Me._type_9.BackColor = System.Drawing.SystemColors.Window
		Me._type_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_9.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_9, CType(9, Short))
		Me._type_9.Location = New System.Drawing.Point(520, 264)
		Me._type_9.MaxLength = 1
		Me._type_9.Name = "_type_9"
		Me._type_9.ReadOnly = True
		Me._type_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_9.Size = New System.Drawing.Size(25, 25)
		Me._type_9.TabIndex = 92
		Me._type_9.Text = "T"
		Me._type_9.Visible = False
		Me._wklnum_9.AcceptsReturn = True
		Me._wklnum_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_9.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_9, CType(9, Short))
		Me._wklnum_9.Location = New System.Drawing.Point(64, 272)
		Me._wklnum_9.MaxLength = 80
		Me._wklnum_9.Name = "_wklnum_9"
		Me._wklnum_9.ReadOnly = True
		Me._wklnum_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_9.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_9.TabIndex = 91
		Me._wklnum_9.TabStop = False
		Me._wklnum_9.Text = "1"
		Me._wklnum_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_8.AcceptsReturn = True
		Me._wklname_8.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_8.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_8, CType(8, Short))
		Me._wklname_8.Location = New System.Drawing.Point(96, 240)
		Me._wklname_8.MaxLength = 8
		Me._wklname_8.Name = "_wklname_8"
		Me._wklname_8.ReadOnly = True
		Me._wklname_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_8.Size = New System.Drawing.Size(97, 23)
		Me._wklname_8.TabIndex = 23
		Me._wklname_8.Text = "Text1"
		Me._wklname_8.Visible = False
		Me._plnth_8.AcceptsReturn = True
		Me._plnth_8.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_8.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_8, CType(8, Short))
		Me._plnth_8.Location = New System.Drawing.Point(208, 240)
		Me._plnth_8.MaxLength = 9
		Me._plnth_8.Multiline = True
		Me._plnth_8.Name = "_plnth_8"
		Me._plnth_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_8.Size = New System.Drawing.Size(81, 25)
		Me._plnth_8.TabIndex = 24
		Me._plnth_8.Text = "text"
		Me._plnth_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_8.Visible = False
		Me._arriv_8.AcceptsReturn = True
		Me._arriv_8.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_8.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_8, CType(8, Short))
		Me._arriv_8.Location = New System.Drawing.Point(304, 240)
		Me._arriv_8.MaxLength = 7
		Me._arriv_8.Multiline = True
		Me._arriv_8.Name = "_arriv_8"
		Me._arriv_8.ReadOnly = True
		Me._arriv_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_8.Size = New System.Drawing.Size(65, 25)
		Me._arriv_8.TabIndex = 90
		Me._arriv_8.Text = "Text56"
		Me._arriv_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_8.Visible = False
		Me._iorate_8.AcceptsReturn = True
		Me._iorate_8.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_8.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_8, CType(8, Short))
		Me._iorate_8.Location = New System.Drawing.Point(384, 240)
		Me._iorate_8.MaxLength = 6
		Me._iorate_8.Multiline = True
		Me._iorate_8.Name = "_iorate_8"
		Me._iorate_8.ReadOnly = True
		Me._iorate_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_8.Size = New System.Drawing.Size(49, 25)
		Me._iorate_8.TabIndex = 89
		Me._iorate_8.Text = "Text"
		Me._iorate_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_8.Visible = False
		Me._numterm_8.AcceptsReturn = True
		Me._numterm_8.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_8.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_8, CType(8, Short))
		Me._numterm_8.Location = New System.Drawing.Point(448, 240)
		Me._numterm_8.MaxLength = 6
		Me._numterm_8.Multiline = True
		Me._numterm_8.Name = "_numterm_8"
		Me._numterm_8.ReadOnly = True
		Me._numterm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_8.Size = New System.Drawing.Size(57, 25)
		Me._numterm_8.TabIndex = 88
		Me._numterm_8.Text = "Text7"
		Me._numterm_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_8.Visible = False
		Me._type_8.AcceptsReturn = True
		Me._type_8.BackColor = System.Drawing.SystemColors.Window
		Me._type_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_8.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_8, CType(8, Short))
		Me._type_8.Location = New System.Drawing.Point(520, 240)
		Me._type_8.MaxLength = 1
		Me._type_8.Name = "_type_8"
		Me._type_8.ReadOnly = True
		Me._type_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_8.Size = New System.Drawing.Size(25, 25)
		Me._type_8.TabIndex = 87
		Me._type_8.Text = "T"
		Me._type_8.Visible = False
		Me._wklnum_8.AcceptsReturn = True
		Me._wklnum_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_8.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_8, CType(8, Short))
		Me._wklnum_8.Location = New System.Drawing.Point(64, 248)
		Me._wklnum_8.MaxLength = 80
		Me._wklnum_8.Name = "_wklnum_8"
		Me._wklnum_8.ReadOnly = True
		Me._wklnum_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_8.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_8.TabIndex = 86
		Me._wklnum_8.TabStop = False
		Me._wklnum_8.Text = "1"
		Me._wklnum_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_7.AcceptsReturn = True
		Me._wklname_7.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_7.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_7, CType(7, Short))
		Me._wklname_7.Location = New System.Drawing.Point(96, 216)
		Me._wklname_7.MaxLength = 8
		Me._wklname_7.Name = "_wklname_7"
		Me._wklname_7.ReadOnly = True
		Me._wklname_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_7.Size = New System.Drawing.Size(97, 23)
		Me._wklname_7.TabIndex = 21
		Me._wklname_7.Text = "Text1"
		Me._wklname_7.Visible = False
		Me._plnth_7.AcceptsReturn = True
		Me._plnth_7.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_7.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_7, CType(7, Short))
		Me._plnth_7.Location = New System.Drawing.Point(208, 216)
		Me._plnth_7.MaxLength = 9
		Me._plnth_7.Multiline = True
		Me._plnth_7.Name = "_plnth_7"
		Me._plnth_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_7.Size = New System.Drawing.Size(81, 25)
		Me._plnth_7.TabIndex = 22
		Me._plnth_7.Text = "text"
		Me._plnth_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_7.Visible = False
		Me._arriv_7.AcceptsReturn = True
		Me._arriv_7.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_7.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_7, CType(7, Short))
		Me._arriv_7.Location = New System.Drawing.Point(304, 216)
		Me._arriv_7.MaxLength = 7
		Me._arriv_7.Multiline = True
		Me._arriv_7.Name = "_arriv_7"
		Me._arriv_7.ReadOnly = True
		Me._arriv_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_7.Size = New System.Drawing.Size(65, 25)
		Me._arriv_7.TabIndex = 85
		Me._arriv_7.Text = "Text56"
		Me._arriv_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_7.Visible = False
		Me._iorate_7.AcceptsReturn = True
		Me._iorate_7.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_7.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_7, CType(7, Short))
		Me._iorate_7.Location = New System.Drawing.Point(384, 216)
		Me._iorate_7.MaxLength = 6
		Me._iorate_7.Multiline = True
		Me._iorate_7.Name = "_iorate_7"
		Me._iorate_7.ReadOnly = True
		Me._iorate_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_7.Size = New System.Drawing.Size(49, 25)
		Me._iorate_7.TabIndex = 84
		Me._iorate_7.Text = "Text"
		Me._iorate_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_7.Visible = False
		Me._numterm_7.AcceptsReturn = True
		Me._numterm_7.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_7.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_7, CType(7, Short))
		Me._numterm_7.Location = New System.Drawing.Point(448, 216)
		Me._numterm_7.MaxLength = 6
		Me._numterm_7.Multiline = True
		Me._numterm_7.Name = "_numterm_7"
		Me._numterm_7.ReadOnly = True
		Me._numterm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_7.Size = New System.Drawing.Size(57, 25)
		Me._numterm_7.TabIndex = 83
		Me._numterm_7.Text = "Text7"
		Me._numterm_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_7.Visible = False
		Me._type_7.AcceptsReturn = True
		Me._type_7.BackColor = System.Drawing.SystemColors.Window
		Me._type_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_7.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_7, CType(7, Short))
		Me._type_7.Location = New System.Drawing.Point(520, 216)
		Me._type_7.MaxLength = 1
		Me._type_7.Name = "_type_7"
		Me._type_7.ReadOnly = True
		Me._type_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_7.Size = New System.Drawing.Size(25, 25)
		Me._type_7.TabIndex = 82
		Me._type_7.Text = "T"
		Me._type_7.Visible = False
		Me._wklnum_7.AcceptsReturn = True
		Me._wklnum_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_7.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_7, CType(7, Short))
		Me._wklnum_7.Location = New System.Drawing.Point(64, 224)
		Me._wklnum_7.MaxLength = 80
		Me._wklnum_7.Name = "_wklnum_7"
		Me._wklnum_7.ReadOnly = True
		Me._wklnum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_7.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_7.TabIndex = 81
		Me._wklnum_7.TabStop = False
		Me._wklnum_7.Text = "1"
		Me._wklnum_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_6.AcceptsReturn = True
		Me._wklname_6.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_6.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_6, CType(6, Short))
		Me._wklname_6.Location = New System.Drawing.Point(96, 192)
		Me._wklname_6.MaxLength = 8
		Me._wklname_6.Name = "_wklname_6"
		Me._wklname_6.ReadOnly = True
		Me._wklname_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_6.Size = New System.Drawing.Size(97, 23)
		Me._wklname_6.TabIndex = 19
		Me._wklname_6.Text = "Text1"
		Me._wklname_6.Visible = False
		Me._plnth_6.AcceptsReturn = True
		Me._plnth_6.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_6.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_6, CType(6, Short))
		Me._plnth_6.Location = New System.Drawing.Point(208, 192)
		Me._plnth_6.MaxLength = 9
		Me._plnth_6.Multiline = True
		Me._plnth_6.Name = "_plnth_6"
		Me._plnth_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_6.Size = New System.Drawing.Size(81, 25)
		Me._plnth_6.TabIndex = 20
		Me._plnth_6.Text = "text"
		Me._plnth_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_6.Visible = False
		Me._arriv_6.AcceptsReturn = True
		Me._arriv_6.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_6.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_6, CType(6, Short))
		Me._arriv_6.Location = New System.Drawing.Point(304, 192)
		Me._arriv_6.MaxLength = 7
		Me._arriv_6.Multiline = True
		Me._arriv_6.Name = "_arriv_6"
		Me._arriv_6.ReadOnly = True
		Me._arriv_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_6.Size = New System.Drawing.Size(65, 25)
		Me._arriv_6.TabIndex = 80
		Me._arriv_6.Text = "Text56"
		Me._arriv_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_6.Visible = False
		Me._iorate_6.AcceptsReturn = True
		Me._iorate_6.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_6.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_6, CType(6, Short))
		Me._iorate_6.Location = New System.Drawing.Point(384, 192)
		Me._iorate_6.MaxLength = 6
		Me._iorate_6.Multiline = True
		Me._iorate_6.Name = "_iorate_6"
		Me._iorate_6.ReadOnly = True
		Me._iorate_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_6.Size = New System.Drawing.Size(49, 25)
		Me._iorate_6.TabIndex = 79
		Me._iorate_6.Text = "Text"
		Me._iorate_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_6.Visible = False
		Me._numterm_6.AcceptsReturn = True
		Me._numterm_6.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_6.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_6, CType(6, Short))
		Me._numterm_6.Location = New System.Drawing.Point(448, 192)
		Me._numterm_6.MaxLength = 6
		Me._numterm_6.Multiline = True
		Me._numterm_6.Name = "_numterm_6"
		Me._numterm_6.ReadOnly = True
		Me._numterm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_6.Size = New System.Drawing.Size(57, 25)
		Me._numterm_6.TabIndex = 78
		Me._numterm_6.Text = "Text7"
		Me._numterm_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_6.Visible = False
		Me._type_6.AcceptsReturn = True
		Me._type_6.BackColor = System.Drawing.SystemColors.Window
		Me._type_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_6.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_6, CType(6, Short))
		Me._type_6.Location = New System.Drawing.Point(520, 192)
		Me._type_6.MaxLength = 1
		Me._type_6.Name = "_type_6"
		Me._type_6.ReadOnly = True
		Me._type_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_6.Size = New System.Drawing.Size(25, 25)
		Me._type_6.TabIndex = 77
		Me._type_6.Text = "T"
		Me._type_6.Visible = False
		Me._wklnum_6.AcceptsReturn = True
		Me._wklnum_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_6.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_6, CType(6, Short))
		Me._wklnum_6.Location = New System.Drawing.Point(64, 200)
		Me._wklnum_6.MaxLength = 80
		Me._wklnum_6.Name = "_wklnum_6"
		Me._wklnum_6.ReadOnly = True
		Me._wklnum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_6.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_6.TabIndex = 76
		Me._wklnum_6.TabStop = False
		Me._wklnum_6.Text = "1"
		Me._wklnum_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_5.AcceptsReturn = True
		Me._wklname_5.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_5.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_5, CType(5, Short))
		Me._wklname_5.Location = New System.Drawing.Point(96, 168)
		Me._wklname_5.MaxLength = 8
		Me._wklname_5.Name = "_wklname_5"
		Me._wklname_5.ReadOnly = True
		Me._wklname_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_5.Size = New System.Drawing.Size(97, 23)
		Me._wklname_5.TabIndex = 17
		Me._wklname_5.Text = "Text1"
		Me._wklname_5.Visible = False
		Me._plnth_5.AcceptsReturn = True
		Me._plnth_5.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_5.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_5, CType(5, Short))
		Me._plnth_5.Location = New System.Drawing.Point(208, 168)
		Me._plnth_5.MaxLength = 9
		Me._plnth_5.Multiline = True
		Me._plnth_5.Name = "_plnth_5"
		Me._plnth_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_5.Size = New System.Drawing.Size(81, 25)
		Me._plnth_5.TabIndex = 18
		Me._plnth_5.Text = "text"
		Me._plnth_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_5.Visible = False
		Me._arriv_5.AcceptsReturn = True
		Me._arriv_5.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_5.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_5, CType(5, Short))
		Me._arriv_5.Location = New System.Drawing.Point(304, 168)
		Me._arriv_5.MaxLength = 7
		Me._arriv_5.Multiline = True
		Me._arriv_5.Name = "_arriv_5"
		Me._arriv_5.ReadOnly = True
		Me._arriv_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_5.Size = New System.Drawing.Size(65, 25)
		Me._arriv_5.TabIndex = 75
		Me._arriv_5.Text = "Text56"
		Me._arriv_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_5.Visible = False
		Me._iorate_5.AcceptsReturn = True
		Me._iorate_5.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_5.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_5, CType(5, Short))
		Me._iorate_5.Location = New System.Drawing.Point(384, 168)
		Me._iorate_5.MaxLength = 6
		Me._iorate_5.Multiline = True
		Me._iorate_5.Name = "_iorate_5"
		Me._iorate_5.ReadOnly = True
		Me._iorate_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_5.Size = New System.Drawing.Size(49, 25)
		Me._iorate_5.TabIndex = 74
		Me._iorate_5.Text = "Text"
		Me._iorate_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_5.Visible = False
		Me._numterm_5.AcceptsReturn = True
		Me._numterm_5.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_5.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_5, CType(5, Short))
		Me._numterm_5.Location = New System.Drawing.Point(448, 168)
		Me._numterm_5.MaxLength = 6
		Me._numterm_5.Multiline = True
		Me._numterm_5.Name = "_numterm_5"
		Me._numterm_5.ReadOnly = True
		Me._numterm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_5.Size = New System.Drawing.Size(57, 25)
		Me._numterm_5.TabIndex = 73
		Me._numterm_5.Text = "Text7"
		Me._numterm_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_5.Visible = False
		Me._type_5.AcceptsReturn = True
		Me._type_5.BackColor = System.Drawing.SystemColors.Window
		Me._type_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_5.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_5, CType(5, Short))
		Me._type_5.Location = New System.Drawing.Point(520, 168)
		Me._type_5.MaxLength = 1
		Me._type_5.Name = "_type_5"
		Me._type_5.ReadOnly = True
		Me._type_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_5.Size = New System.Drawing.Size(25, 25)
		Me._type_5.TabIndex = 72
		Me._type_5.Text = "T"
		Me._type_5.Visible = False
		Me._wklnum_5.AcceptsReturn = True
		Me._wklnum_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_5.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_5, CType(5, Short))
		Me._wklnum_5.Location = New System.Drawing.Point(64, 176)
		Me._wklnum_5.MaxLength = 80
		Me._wklnum_5.Name = "_wklnum_5"
		Me._wklnum_5.ReadOnly = True
		Me._wklnum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_5.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_5.TabIndex = 71
		Me._wklnum_5.TabStop = False
		Me._wklnum_5.Text = "1"
		Me._wklnum_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_4.AcceptsReturn = True
		Me._wklname_4.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_4.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_4, CType(4, Short))
		Me._wklname_4.Location = New System.Drawing.Point(96, 144)
		Me._wklname_4.MaxLength = 8
		Me._wklname_4.Name = "_wklname_4"
		Me._wklname_4.ReadOnly = True
		Me._wklname_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_4.Size = New System.Drawing.Size(97, 23)
		Me._wklname_4.TabIndex = 15
		Me._wklname_4.Text = "Text1"
		Me._wklname_4.Visible = False
		Me._plnth_4.AcceptsReturn = True
		Me._plnth_4.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_4.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_4, CType(4, Short))
		Me._plnth_4.Location = New System.Drawing.Point(208, 144)
		Me._plnth_4.MaxLength = 9
		Me._plnth_4.Multiline = True
		Me._plnth_4.Name = "_plnth_4"
		Me._plnth_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_4.Size = New System.Drawing.Size(81, 25)
		Me._plnth_4.TabIndex = 16
		Me._plnth_4.Text = "text"
		Me._plnth_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_4.Visible = False
		Me._arriv_4.AcceptsReturn = True
		Me._arriv_4.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_4.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_4, CType(4, Short))
		Me._arriv_4.Location = New System.Drawing.Point(304, 144)
		Me._arriv_4.MaxLength = 7
		Me._arriv_4.Multiline = True
		Me._arriv_4.Name = "_arriv_4"
		Me._arriv_4.ReadOnly = True
		Me._arriv_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_4.Size = New System.Drawing.Size(65, 25)
		Me._arriv_4.TabIndex = 70
		Me._arriv_4.Text = "Text56"
		Me._arriv_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_4.Visible = False
		Me._iorate_4.AcceptsReturn = True
		Me._iorate_4.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_4.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_4, CType(4, Short))
		Me._iorate_4.Location = New System.Drawing.Point(384, 144)
		Me._iorate_4.MaxLength = 6
		Me._iorate_4.Multiline = True
		Me._iorate_4.Name = "_iorate_4"
		Me._iorate_4.ReadOnly = True
		Me._iorate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_4.Size = New System.Drawing.Size(49, 25)
		Me._iorate_4.TabIndex = 69
		Me._iorate_4.Text = "Text"
		Me._iorate_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_4.Visible = False
		Me._numterm_4.AcceptsReturn = True
		Me._numterm_4.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_4.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_4, CType(4, Short))
		Me._numterm_4.Location = New System.Drawing.Point(448, 144)
		Me._numterm_4.MaxLength = 6
		Me._numterm_4.Multiline = True
		Me._numterm_4.Name = "_numterm_4"
		Me._numterm_4.ReadOnly = True
		Me._numterm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_4.Size = New System.Drawing.Size(57, 25)
		Me._numterm_4.TabIndex = 68
		Me._numterm_4.Text = "Text7"
		Me._numterm_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_4.Visible = False
		Me._type_4.AcceptsReturn = True
		Me._type_4.BackColor = System.Drawing.SystemColors.Window
		Me._type_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_4.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_4, CType(4, Short))
		Me._type_4.Location = New System.Drawing.Point(520, 144)
		Me._type_4.MaxLength = 1
		Me._type_4.Name = "_type_4"
		Me._type_4.ReadOnly = True
		Me._type_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_4.Size = New System.Drawing.Size(25, 25)
		Me._type_4.TabIndex = 67
		Me._type_4.Text = "T"
		Me._type_4.Visible = False
		Me._wklnum_4.AcceptsReturn = True
		Me._wklnum_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_4.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_4, CType(4, Short))
		Me._wklnum_4.Location = New System.Drawing.Point(64, 152)
		Me._wklnum_4.MaxLength = 80
		Me._wklnum_4.Name = "_wklnum_4"
		Me._wklnum_4.ReadOnly = True
		Me._wklnum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_4.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_4.TabIndex = 66
		Me._wklnum_4.TabStop = False
		Me._wklnum_4.Text = "1"
		Me._wklnum_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_3.AcceptsReturn = True
		Me._wklname_3.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_3.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_3, CType(3, Short))
		Me._wklname_3.Location = New System.Drawing.Point(96, 120)
		Me._wklname_3.MaxLength = 8
		Me._wklname_3.Name = "_wklname_3"
		Me._wklname_3.ReadOnly = True
		Me._wklname_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_3.Size = New System.Drawing.Size(97, 23)
		Me._wklname_3.TabIndex = 13
		Me._wklname_3.Text = "Text1"
		Me._wklname_3.Visible = False
		Me._plnth_3.AcceptsReturn = True
		Me._plnth_3.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_3.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_3, CType(3, Short))
		Me._plnth_3.Location = New System.Drawing.Point(208, 120)
		Me._plnth_3.MaxLength = 9
		Me._plnth_3.Multiline = True
		Me._plnth_3.Name = "_plnth_3"
		Me._plnth_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_3.Size = New System.Drawing.Size(81, 25)
		Me._plnth_3.TabIndex = 14
		Me._plnth_3.Text = "text"
		Me._plnth_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_3.Visible = False
		Me._arriv_3.AcceptsReturn = True
		Me._arriv_3.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_3.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_3, CType(3, Short))
		Me._arriv_3.Location = New System.Drawing.Point(304, 120)
		Me._arriv_3.MaxLength = 7
		Me._arriv_3.Multiline = True
		Me._arriv_3.Name = "_arriv_3"
		Me._arriv_3.ReadOnly = True
		Me._arriv_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_3.Size = New System.Drawing.Size(65, 25)
		Me._arriv_3.TabIndex = 65
		Me._arriv_3.Text = "Text56"
		Me._arriv_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_3.Visible = False
		Me._iorate_3.AcceptsReturn = True
		Me._iorate_3.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_3.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_3, CType(3, Short))
		Me._iorate_3.Location = New System.Drawing.Point(384, 120)
		Me._iorate_3.MaxLength = 6
		Me._iorate_3.Multiline = True
		Me._iorate_3.Name = "_iorate_3"
		Me._iorate_3.ReadOnly = True
		Me._iorate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_3.Size = New System.Drawing.Size(49, 25)
		Me._iorate_3.TabIndex = 64
		Me._iorate_3.Text = "Text"
		Me._iorate_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_3.Visible = False
		Me._numterm_3.AcceptsReturn = True
		Me._numterm_3.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_3.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_3, CType(3, Short))
		Me._numterm_3.Location = New System.Drawing.Point(448, 120)
		Me._numterm_3.MaxLength = 6
		Me._numterm_3.Multiline = True
		Me._numterm_3.Name = "_numterm_3"
		Me._numterm_3.ReadOnly = True
		Me._numterm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_3.Size = New System.Drawing.Size(57, 25)
		Me._numterm_3.TabIndex = 63
		Me._numterm_3.Text = "Text7"
		Me._numterm_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_3.Visible = False
		Me._type_3.AcceptsReturn = True
		Me._type_3.BackColor = System.Drawing.SystemColors.Window
		Me._type_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_3.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_3, CType(3, Short))
		Me._type_3.Location = New System.Drawing.Point(520, 120)
		Me._type_3.MaxLength = 1
		Me._type_3.Name = "_type_3"
		Me._type_3.ReadOnly = True
		Me._type_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_3.Size = New System.Drawing.Size(25, 25)
		Me._type_3.TabIndex = 62
		Me._type_3.Text = "T"
		Me._type_3.Visible = False
		Me._wklnum_3.AcceptsReturn = True
		Me._wklnum_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_3.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_3, CType(3, Short))
		Me._wklnum_3.Location = New System.Drawing.Point(64, 128)
		Me._wklnum_3.MaxLength = 80
		Me._wklnum_3.Name = "_wklnum_3"
		Me._wklnum_3.ReadOnly = True
		Me._wklnum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_3.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_3.TabIndex = 61
		Me._wklnum_3.TabStop = False
		Me._wklnum_3.Text = "1"
		Me._wklnum_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_2.AcceptsReturn = True
		Me._wklname_2.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_2.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_2, CType(2, Short))
		Me._wklname_2.Location = New System.Drawing.Point(96, 96)
		Me._wklname_2.MaxLength = 8
		Me._wklname_2.Name = "_wklname_2"
		Me._wklname_2.ReadOnly = True
		Me._wklname_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_2.Size = New System.Drawing.Size(97, 23)
		Me._wklname_2.TabIndex = 11
		Me._wklname_2.Text = "Text1"
		Me._wklname_2.Visible = False
		Me._plnth_2.AcceptsReturn = True
		Me._plnth_2.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_2.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_2, CType(2, Short))
		Me._plnth_2.Location = New System.Drawing.Point(208, 96)
		Me._plnth_2.MaxLength = 9
		Me._plnth_2.Multiline = True
		Me._plnth_2.Name = "_plnth_2"
		Me._plnth_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_2.Size = New System.Drawing.Size(81, 25)
		Me._plnth_2.TabIndex = 12
		Me._plnth_2.Text = "text"
		Me._plnth_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_2.Visible = False
		Me._arriv_2.AcceptsReturn = True
		Me._arriv_2.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_2.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_2, CType(2, Short))
		Me._arriv_2.Location = New System.Drawing.Point(304, 96)
		Me._arriv_2.MaxLength = 7
		Me._arriv_2.Multiline = True
		Me._arriv_2.Name = "_arriv_2"
		Me._arriv_2.ReadOnly = True
		Me._arriv_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_2.Size = New System.Drawing.Size(65, 25)
		Me._arriv_2.TabIndex = 60
		Me._arriv_2.Text = "Text56"
		Me._arriv_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_2.Visible = False
		Me._iorate_2.AcceptsReturn = True
		Me._iorate_2.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_2.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_2, CType(2, Short))
		Me._iorate_2.Location = New System.Drawing.Point(384, 96)
		Me._iorate_2.MaxLength = 6
		Me._iorate_2.Multiline = True
		Me._iorate_2.Name = "_iorate_2"
		Me._iorate_2.ReadOnly = True
		Me._iorate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_2.Size = New System.Drawing.Size(49, 25)
		Me._iorate_2.TabIndex = 59
		Me._iorate_2.Text = "Text"
		Me._iorate_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_2.Visible = False
		Me._numterm_2.AcceptsReturn = True
		Me._numterm_2.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_2.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_2, CType(2, Short))
		Me._numterm_2.Location = New System.Drawing.Point(448, 96)
		Me._numterm_2.MaxLength = 6
		Me._numterm_2.Multiline = True
		Me._numterm_2.Name = "_numterm_2"
		Me._numterm_2.ReadOnly = True
		Me._numterm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_2.Size = New System.Drawing.Size(57, 25)
		Me._numterm_2.TabIndex = 58
		Me._numterm_2.Text = "Text7"
		Me._numterm_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_2.Visible = False
		Me._type_2.AcceptsReturn = True
		Me._type_2.BackColor = System.Drawing.SystemColors.Window
		Me._type_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_2.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_2, CType(2, Short))
		Me._type_2.Location = New System.Drawing.Point(520, 96)
		Me._type_2.MaxLength = 1
		Me._type_2.Name = "_type_2"
		Me._type_2.ReadOnly = True
		Me._type_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_2.Size = New System.Drawing.Size(25, 25)
		Me._type_2.TabIndex = 57
		Me._type_2.Text = "T"
		Me._type_2.Visible = False
		Me._wklnum_2.AcceptsReturn = True
		Me._wklnum_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_2.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_2, CType(2, Short))
		Me._wklnum_2.Location = New System.Drawing.Point(64, 104)
		Me._wklnum_2.MaxLength = 80
		Me._wklnum_2.Name = "_wklnum_2"
		Me._wklnum_2.ReadOnly = True
		Me._wklnum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_2.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_2.TabIndex = 56
		Me._wklnum_2.TabStop = False
		Me._wklnum_2.Text = "1"
		Me._wklnum_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklname_1.AcceptsReturn = True
		Me._wklname_1.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_1.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_1, CType(1, Short))
		Me._wklname_1.Location = New System.Drawing.Point(96, 72)
		Me._wklname_1.MaxLength = 8
		Me._wklname_1.Name = "_wklname_1"
		Me._wklname_1.ReadOnly = True
		Me._wklname_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_1.Size = New System.Drawing.Size(97, 23)
		Me._wklname_1.TabIndex = 5
		Me._wklname_1.Text = "Text1"
		Me._wklname_1.Visible = False
		Me._plnth_1.AcceptsReturn = True
		Me._plnth_1.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_1.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_1, CType(1, Short))
		Me._plnth_1.Location = New System.Drawing.Point(208, 72)
		Me._plnth_1.MaxLength = 9
		Me._plnth_1.Multiline = True
		Me._plnth_1.Name = "_plnth_1"
		Me._plnth_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_1.Size = New System.Drawing.Size(81, 25)
		Me._plnth_1.TabIndex = 7
		Me._plnth_1.Text = "text"
		Me._plnth_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_1.Visible = False
		Me._arriv_1.AcceptsReturn = True
		Me._arriv_1.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_1.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_1, CType(1, Short))
		Me._arriv_1.Location = New System.Drawing.Point(304, 72)
		Me._arriv_1.MaxLength = 7
		Me._arriv_1.Multiline = True
		Me._arriv_1.Name = "_arriv_1"
		Me._arriv_1.ReadOnly = True
		Me._arriv_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_1.Size = New System.Drawing.Size(65, 25)
		Me._arriv_1.TabIndex = 55
		Me._arriv_1.Text = "Text56"
		Me._arriv_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_1.Visible = False
		Me._iorate_1.AcceptsReturn = True
		Me._iorate_1.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_1.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_1, CType(1, Short))
		Me._iorate_1.Location = New System.Drawing.Point(384, 72)
		Me._iorate_1.MaxLength = 6
		Me._iorate_1.Multiline = True
		Me._iorate_1.Name = "_iorate_1"
		Me._iorate_1.ReadOnly = True
		Me._iorate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_1.Size = New System.Drawing.Size(49, 25)
		Me._iorate_1.TabIndex = 54
		Me._iorate_1.Text = "Text"
		Me._iorate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_1.Visible = False
		Me._numterm_1.AcceptsReturn = True
		Me._numterm_1.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_1.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_1, CType(1, Short))
		Me._numterm_1.Location = New System.Drawing.Point(448, 72)
		Me._numterm_1.MaxLength = 6
		Me._numterm_1.Multiline = True
		Me._numterm_1.Name = "_numterm_1"
		Me._numterm_1.ReadOnly = True
		Me._numterm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_1.Size = New System.Drawing.Size(57, 25)
		Me._numterm_1.TabIndex = 53
		Me._numterm_1.Text = "Text7"
		Me._numterm_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_1.Visible = False
		Me._type_1.AcceptsReturn = True
		Me._type_1.BackColor = System.Drawing.SystemColors.Window
		Me._type_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_1.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_1, CType(1, Short))
		Me._type_1.Location = New System.Drawing.Point(520, 72)
		Me._type_1.MaxLength = 1
		Me._type_1.Name = "_type_1"
		Me._type_1.ReadOnly = True
		Me._type_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_1.Size = New System.Drawing.Size(25, 25)
		Me._type_1.TabIndex = 52
		Me._type_1.Text = "T"
		Me._type_1.Visible = False
		Me._wklnum_1.AcceptsReturn = True
		Me._wklnum_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_1.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_1, CType(1, Short))
		Me._wklnum_1.Location = New System.Drawing.Point(64, 80)
		Me._wklnum_1.MaxLength = 80
		Me._wklnum_1.Name = "_wklnum_1"
		Me._wklnum_1.ReadOnly = True
		Me._wklnum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_1.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_1.TabIndex = 51
		Me._wklnum_1.TabStop = False
		Me._wklnum_1.Text = "1"
		Me._wklnum_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._wklnum_0.AcceptsReturn = True
		Me._wklnum_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._wklnum_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._wklnum_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._wklnum_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklnum_0.ForeColor = System.Drawing.Color.Black
		Me.wklnum.SetIndex(Me._wklnum_0, CType(0, Short))
		Me._wklnum_0.Location = New System.Drawing.Point(64, 56)
		Me._wklnum_0.MaxLength = 80
		Me._wklnum_0.Name = "_wklnum_0"
		Me._wklnum_0.ReadOnly = True
		Me._wklnum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklnum_0.Size = New System.Drawing.Size(25, 17)
		Me._wklnum_0.TabIndex = 50
		Me._wklnum_0.TabStop = False
		Me._wklnum_0.Text = "1"
		Me._wklnum_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._label1_5.AcceptsReturn = True
		Me._label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_5.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_5, CType(5, Short))
		Me._label1_5.Location = New System.Drawing.Point(512, 8)
		Me._label1_5.MaxLength = 80
		Me._label1_5.Multiline = True
		Me._label1_5.Name = "_label1_5"
		Me._label1_5.ReadOnly = True
		Me._label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_5.Size = New System.Drawing.Size(89, 43)
		Me._label1_5.TabIndex = 10
		Me._label1_5.TabStop = False
		Me._label1_5.Text = "Trans Type" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "(S/M/B/#)" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._label1_4.AcceptsReturn = True
		Me._label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_4.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_4, CType(4, Short))
		Me._label1_4.Location = New System.Drawing.Point(448, 8)
		Me._label1_4.MaxLength = 80
		Me._label1_4.Multiline = True
		Me._label1_4.Name = "_label1_4"
		Me._label1_4.ReadOnly = True
		Me._label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_4.Size = New System.Drawing.Size(49, 43)
		Me._label1_4.TabIndex = 9
		Me._label1_4.TabStop = False
		Me._label1_4.Text = "# of" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Users" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._label1_3.AcceptsReturn = True
		Me._label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_3.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_3, CType(3, Short))
		Me._label1_3.Location = New System.Drawing.Point(392, 8)
		Me._label1_3.MaxLength = 80
		Me._label1_3.Multiline = True
		Me._label1_3.Name = "_label1_3"
		Me._label1_3.ReadOnly = True
		Me._label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_3.Size = New System.Drawing.Size(41, 43)
		Me._label1_3.TabIndex = 8
		Me._label1_3.TabStop = False
		Me._label1_3.Text = "I/O" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Rate" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._label1_6.AcceptsReturn = True
		Me._label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_6.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_6, CType(6, Short))
		Me._label1_6.Location = New System.Drawing.Point(312, 8)
		Me._label1_6.MaxLength = 80
		Me._label1_6.Multiline = True
		Me._label1_6.Name = "_label1_6"
		Me._label1_6.ReadOnly = True
		Me._label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_6.Size = New System.Drawing.Size(65, 43)
		Me._label1_6.TabIndex = 6
		Me._label1_6.TabStop = False
		Me._label1_6.Text = "Arrival" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Rate" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(208, 8)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Multiline = True
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(89, 43)
		Me._label1_1.TabIndex = 2
		Me._label1_1.Text = "Path Length" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "   (x 1M)" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Black
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(112, 8)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Multiline = True
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(73, 43)
		Me._label1_0.TabIndex = 1
		Me._label1_0.Text = " " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Workload" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
		Me._type_0.AcceptsReturn = True
		Me._type_0.BackColor = System.Drawing.SystemColors.Window
		Me._type_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._type_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._type_0.ForeColor = System.Drawing.Color.Blue
		Me.type.SetIndex(Me._type_0, CType(0, Short))
		Me._type_0.Location = New System.Drawing.Point(520, 48)
		Me._type_0.MaxLength = 1
		Me._type_0.Name = "_type_0"
		Me._type_0.ReadOnly = True
		Me._type_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._type_0.Size = New System.Drawing.Size(25, 25)
		Me._type_0.TabIndex = 49
		Me._type_0.Text = "T"
		Me._type_0.Visible = False
		Me._numterm_0.AcceptsReturn = True
		Me._numterm_0.BackColor = System.Drawing.SystemColors.Window
		Me._numterm_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._numterm_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._numterm_0.ForeColor = System.Drawing.Color.Blue
		Me.numterm.SetIndex(Me._numterm_0, CType(0, Short))
		Me._numterm_0.Location = New System.Drawing.Point(448, 48)
		Me._numterm_0.MaxLength = 6
		Me._numterm_0.Multiline = True
		Me._numterm_0.Name = "_numterm_0"
		Me._numterm_0.ReadOnly = True
		Me._numterm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._numterm_0.Size = New System.Drawing.Size(57, 25)
		Me._numterm_0.TabIndex = 48
		Me._numterm_0.Text = "Text7"
		Me._numterm_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._numterm_0.Visible = False
		Me._iorate_0.AcceptsReturn = True
		Me._iorate_0.BackColor = System.Drawing.SystemColors.Window
		Me._iorate_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._iorate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._iorate_0.ForeColor = System.Drawing.Color.Blue
		Me.iorate.SetIndex(Me._iorate_0, CType(0, Short))
		Me._iorate_0.Location = New System.Drawing.Point(384, 48)
		Me._iorate_0.MaxLength = 6
		Me._iorate_0.Multiline = True
		Me._iorate_0.Name = "_iorate_0"
		Me._iorate_0.ReadOnly = True
		Me._iorate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._iorate_0.Size = New System.Drawing.Size(49, 25)
		Me._iorate_0.TabIndex = 47
		Me._iorate_0.Text = "Text"
		Me._iorate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._iorate_0.Visible = False
		Me._arriv_0.AcceptsReturn = True
		Me._arriv_0.BackColor = System.Drawing.SystemColors.Window
		Me._arriv_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._arriv_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._arriv_0.ForeColor = System.Drawing.Color.Blue
		Me.arriv.SetIndex(Me._arriv_0, CType(0, Short))
		Me._arriv_0.Location = New System.Drawing.Point(304, 48)
		Me._arriv_0.MaxLength = 7
		Me._arriv_0.Multiline = True
		Me._arriv_0.Name = "_arriv_0"
		Me._arriv_0.ReadOnly = True
		Me._arriv_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._arriv_0.Size = New System.Drawing.Size(65, 25)
		Me._arriv_0.TabIndex = 46
		Me._arriv_0.Text = "Text56"
		Me._arriv_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._arriv_0.Visible = False
		Me._plnth_0.AcceptsReturn = True
		Me._plnth_0.BackColor = System.Drawing.SystemColors.Window
		Me._plnth_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._plnth_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._plnth_0.ForeColor = System.Drawing.Color.Blue
		Me.plnth.SetIndex(Me._plnth_0, CType(0, Short))
		Me._plnth_0.Location = New System.Drawing.Point(208, 48)
		Me._plnth_0.MaxLength = 9
		Me._plnth_0.Multiline = True
		Me._plnth_0.Name = "_plnth_0"
		Me._plnth_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._plnth_0.Size = New System.Drawing.Size(81, 25)
		Me._plnth_0.TabIndex = 4
		Me._plnth_0.Text = "text"
		Me._plnth_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._plnth_0.Visible = False
		Me._wklname_0.AcceptsReturn = True
		Me._wklname_0.BackColor = System.Drawing.SystemColors.Window
		Me._wklname_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._wklname_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._wklname_0.ForeColor = System.Drawing.Color.Blue
		Me.wklname.SetIndex(Me._wklname_0, CType(0, Short))
		Me._wklname_0.Location = New System.Drawing.Point(96, 48)
		Me._wklname_0.MaxLength = 8
		Me._wklname_0.Name = "_wklname_0"
		Me._wklname_0.ReadOnly = True
		Me._wklname_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._wklname_0.Size = New System.Drawing.Size(97, 28)
		Me._wklname_0.TabIndex = 3
		Me._wklname_0.Text = "Text1"
		Me._wklname_0.Visible = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(813, 584)
		Me.Controls.Add(Me.Next_Renamed)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._wklname_19)
		Me.Controls.Add(Me._plnth_19)
		Me.Controls.Add(Me._arriv_19)
		Me.Controls.Add(Me._iorate_19)
		Me.Controls.Add(Me._numterm_19)
		Me.Controls.Add(Me._type_19)
		Me.Controls.Add(Me._wklnum_19)
		Me.Controls.Add(Me._wklname_18)
		Me.Controls.Add(Me._plnth_18)
		Me.Controls.Add(Me._arriv_18)
		Me.Controls.Add(Me._iorate_18)
		Me.Controls.Add(Me._numterm_18)
		Me.Controls.Add(Me._type_18)
		Me.Controls.Add(Me._wklnum_18)
		Me.Controls.Add(Me._wklname_17)
		Me.Controls.Add(Me._plnth_17)
		Me.Controls.Add(Me._arriv_17)
		Me.Controls.Add(Me._iorate_17)
		Me.Controls.Add(Me._numterm_17)
		Me.Controls.Add(Me._type_17)
		Me.Controls.Add(Me._wklnum_17)
		Me.Controls.Add(Me._wklname_16)
		Me.Controls.Add(Me._plnth_16)
		Me.Controls.Add(Me._arriv_16)
		Me.Controls.Add(Me._iorate_16)
		Me.Controls.Add(Me._numterm_16)
		Me.Controls.Add(Me._type_16)
		Me.Controls.Add(Me._wklnum_16)
		Me.Controls.Add(Me._wklname_15)
		Me.Controls.Add(Me._plnth_15)
		Me.Controls.Add(Me._arriv_15)
		Me.Controls.Add(Me._iorate_15)
		Me.Controls.Add(Me._numterm_15)
		Me.Controls.Add(Me._type_15)
		Me.Controls.Add(Me._wklnum_15)
		Me.Controls.Add(Me._wklname_14)
		Me.Controls.Add(Me._plnth_14)
		Me.Controls.Add(Me._arriv_14)
		Me.Controls.Add(Me._iorate_14)
		Me.Controls.Add(Me._numterm_14)
		Me.Controls.Add(Me._type_14)
		Me.Controls.Add(Me._wklnum_14)
		Me.Controls.Add(Me._wklname_13)
		Me.Controls.Add(Me._plnth_13)
		Me.Controls.Add(Me._arriv_13)
		Me.Controls.Add(Me._iorate_13)
		Me.Controls.Add(Me._numterm_13)
		Me.Controls.Add(Me._type_13)
		Me.Controls.Add(Me._wklnum_13)
		Me.Controls.Add(Me._wklname_12)
		Me.Controls.Add(Me._plnth_12)
		Me.Controls.Add(Me._arriv_12)
		Me.Controls.Add(Me._iorate_12)
		Me.Controls.Add(Me._numterm_12)
		Me.Controls.Add(Me._type_12)
		Me.Controls.Add(Me._wklnum_12)
		Me.Controls.Add(Me._wklname_11)
		Me.Controls.Add(Me._plnth_11)
		Me.Controls.Add(Me._arriv_11)
		Me.Controls.Add(Me._iorate_11)
		Me.Controls.Add(Me._numterm_11)
		Me.Controls.Add(Me._type_11)
		Me.Controls.Add(Me._wklnum_11)
		Me.Controls.Add(Me._wklname_10)
		Me.Controls.Add(Me._plnth_10)
		Me.Controls.Add(Me._arriv_10)
		Me.Controls.Add(Me._iorate_10)
		Me.Controls.Add(Me._numterm_10)
		Me.Controls.Add(Me._type_10)
		Me.Controls.Add(Me._wklnum_10)
		Me.Controls.Add(Me._wklname_9)
		Me.Controls.Add(Me._plnth_9)
		Me.Controls.Add(Me._arriv_9)
		Me.Controls.Add(Me._iorate_9)
		Me.Controls.Add(Me._numterm_9)
		Me.Controls.Add(Me._type_9)
		Me.Controls.Add(Me._wklnum_9)
		Me.Controls.Add(Me._wklname_8)
		Me.Controls.Add(Me._plnth_8)
		Me.Controls.Add(Me._arriv_8)
		Me.Controls.Add(Me._iorate_8)
		Me.Controls.Add(Me._numterm_8)
		Me.Controls.Add(Me._type_8)
		Me.Controls.Add(Me._wklnum_8)
		Me.Controls.Add(Me._wklname_7)
		Me.Controls.Add(Me._plnth_7)
		Me.Controls.Add(Me._arriv_7)
		Me.Controls.Add(Me._iorate_7)
		Me.Controls.Add(Me._numterm_7)
		Me.Controls.Add(Me._type_7)
		Me.Controls.Add(Me._wklnum_7)
		Me.Controls.Add(Me._wklname_6)
		Me.Controls.Add(Me._plnth_6)
		Me.Controls.Add(Me._arriv_6)
		Me.Controls.Add(Me._iorate_6)
		Me.Controls.Add(Me._numterm_6)
		Me.Controls.Add(Me._type_6)
		Me.Controls.Add(Me._wklnum_6)
		Me.Controls.Add(Me._wklname_5)
		Me.Controls.Add(Me._plnth_5)
		Me.Controls.Add(Me._arriv_5)
		Me.Controls.Add(Me._iorate_5)
		Me.Controls.Add(Me._numterm_5)
		Me.Controls.Add(Me._type_5)
		Me.Controls.Add(Me._wklnum_5)
		Me.Controls.Add(Me._wklname_4)
		Me.Controls.Add(Me._plnth_4)
		Me.Controls.Add(Me._arriv_4)
		Me.Controls.Add(Me._iorate_4)
		Me.Controls.Add(Me._numterm_4)
		Me.Controls.Add(Me._type_4)
		Me.Controls.Add(Me._wklnum_4)
		Me.Controls.Add(Me._wklname_3)
		Me.Controls.Add(Me._plnth_3)
		Me.Controls.Add(Me._arriv_3)
		Me.Controls.Add(Me._iorate_3)
		Me.Controls.Add(Me._numterm_3)
		Me.Controls.Add(Me._type_3)
		Me.Controls.Add(Me._wklnum_3)
		Me.Controls.Add(Me._wklname_2)
		Me.Controls.Add(Me._plnth_2)
		Me.Controls.Add(Me._arriv_2)
		Me.Controls.Add(Me._iorate_2)
		Me.Controls.Add(Me._numterm_2)
		Me.Controls.Add(Me._type_2)
		Me.Controls.Add(Me._wklnum_2)
		Me.Controls.Add(Me._wklname_1)
		Me.Controls.Add(Me._plnth_1)
		Me.Controls.Add(Me._arriv_1)
		Me.Controls.Add(Me._iorate_1)
		Me.Controls.Add(Me._numterm_1)
		Me.Controls.Add(Me._type_1)
		Me.Controls.Add(Me._wklnum_1)
		Me.Controls.Add(Me._wklnum_0)
		Me.Controls.Add(Me._label1_5)
		Me.Controls.Add(Me._label1_4)
		Me.Controls.Add(Me._label1_3)
		Me.Controls.Add(Me._label1_6)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me._type_0)
		Me.Controls.Add(Me._numterm_0)
		Me.Controls.Add(Me._iorate_0)
		Me.Controls.Add(Me._arriv_0)
		Me.Controls.Add(Me._plnth_0)
		Me.Controls.Add(Me._wklname_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.Color.Blue
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(88, 72)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "zworkl"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "ZAAP Workload Definition Screen"
		Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		CType(Me.arriv, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.iorate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numterm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.plnth, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.type, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.wklname, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.wklnum, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
