Partial Class incllpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Picture1_59 = New System.Windows.Forms.Panel
		Me._Option2_59 = New System.Windows.Forms.RadioButton
		Me._Option1_59 = New System.Windows.Forms.RadioButton
		Me._lpnm_59 = New System.Windows.Forms.TextBox
		Me._LPNUM_59 = New System.Windows.Forms.TextBox
		Me._Picture1_58 = New System.Windows.Forms.Panel
		Me._Option2_58 = New System.Windows.Forms.RadioButton
		Me._Option1_58 = New System.Windows.Forms.RadioButton
		Me._lpnm_58 = New System.Windows.Forms.TextBox
		Me._LPNUM_58 = New System.Windows.Forms.TextBox
		Me._Picture1_57 = New System.Windows.Forms.Panel
		Me._Option2_57 = New System.Windows.Forms.RadioButton
		Me._Option1_57 = New System.Windows.Forms.RadioButton
		Me._lpnm_57 = New System.Windows.Forms.TextBox
		Me._LPNUM_57 = New System.Windows.Forms.TextBox
		Me._Picture1_56 = New System.Windows.Forms.Panel
		Me._Option2_56 = New System.Windows.Forms.RadioButton
		Me._Option1_56 = New System.Windows.Forms.RadioButton
		Me._lpnm_56 = New System.Windows.Forms.TextBox
		Me._LPNUM_56 = New System.Windows.Forms.TextBox
		Me._Picture1_55 = New System.Windows.Forms.Panel
		Me._Option2_55 = New System.Windows.Forms.RadioButton
		Me._Option1_55 = New System.Windows.Forms.RadioButton
		Me._lpnm_55 = New System.Windows.Forms.TextBox
		Me._LPNUM_55 = New System.Windows.Forms.TextBox
		Me._Picture1_54 = New System.Windows.Forms.Panel
		Me._Option2_54 = New System.Windows.Forms.RadioButton
		Me._Option1_54 = New System.Windows.Forms.RadioButton
		Me._lpnm_54 = New System.Windows.Forms.TextBox
		Me._LPNUM_54 = New System.Windows.Forms.TextBox
		Me._Picture1_53 = New System.Windows.Forms.Panel
		Me._Option2_53 = New System.Windows.Forms.RadioButton
		Me._Option1_53 = New System.Windows.Forms.RadioButton
		Me._lpnm_53 = New System.Windows.Forms.TextBox
		Me._LPNUM_53 = New System.Windows.Forms.TextBox
		Me._Picture1_52 = New System.Windows.Forms.Panel
		Me._Option2_52 = New System.Windows.Forms.RadioButton
		Me._Option1_52 = New System.Windows.Forms.RadioButton
		Me._lpnm_52 = New System.Windows.Forms.TextBox
		Me._LPNUM_52 = New System.Windows.Forms.TextBox
		Me._Picture1_51 = New System.Windows.Forms.Panel
		Me._Option1_51 = New System.Windows.Forms.RadioButton
		Me._Option2_51 = New System.Windows.Forms.RadioButton
		Me._lpnm_51 = New System.Windows.Forms.TextBox
		Me._LPNUM_51 = New System.Windows.Forms.TextBox
		Me._Picture1_50 = New System.Windows.Forms.Panel
		Me._Option1_50 = New System.Windows.Forms.RadioButton
		Me._Option2_50 = New System.Windows.Forms.RadioButton
		Me._lpnm_50 = New System.Windows.Forms.TextBox
		Me._LPNUM_50 = New System.Windows.Forms.TextBox
		Me._Picture1_49 = New System.Windows.Forms.Panel
		Me._Option1_49 = New System.Windows.Forms.RadioButton
		Me._Option2_49 = New System.Windows.Forms.RadioButton
		Me._lpnm_49 = New System.Windows.Forms.TextBox
		Me._LPNUM_49 = New System.Windows.Forms.TextBox
		Me._Picture1_48 = New System.Windows.Forms.Panel
		Me._Option1_48 = New System.Windows.Forms.RadioButton
		Me._Option2_48 = New System.Windows.Forms.RadioButton
		Me._lpnm_48 = New System.Windows.Forms.TextBox
		Me._LPNUM_48 = New System.Windows.Forms.TextBox
		Me._LPNUM_47 = New System.Windows.Forms.TextBox
		Me._LPNUM_46 = New System.Windows.Forms.TextBox
		Me._LPNUM_45 = New System.Windows.Forms.TextBox
		Me._LPNUM_44 = New System.Windows.Forms.TextBox
		Me._LPNUM_43 = New System.Windows.Forms.TextBox
		Me._LPNUM_42 = New System.Windows.Forms.TextBox
		Me._LPNUM_41 = New System.Windows.Forms.TextBox
		Me._LPNUM_40 = New System.Windows.Forms.TextBox
		Me._LPNUM_39 = New System.Windows.Forms.TextBox
		Me._LPNUM_38 = New System.Windows.Forms.TextBox
		Me._LPNUM_37 = New System.Windows.Forms.TextBox
		Me._lpnm_47 = New System.Windows.Forms.TextBox
		Me._lpnm_46 = New System.Windows.Forms.TextBox
		Me._lpnm_45 = New System.Windows.Forms.TextBox
		Me._lpnm_44 = New System.Windows.Forms.TextBox
		Me._lpnm_43 = New System.Windows.Forms.TextBox
		Me._lpnm_42 = New System.Windows.Forms.TextBox
		Me._lpnm_41 = New System.Windows.Forms.TextBox
		Me._lpnm_40 = New System.Windows.Forms.TextBox
		Me._lpnm_39 = New System.Windows.Forms.TextBox
		Me._lpnm_38 = New System.Windows.Forms.TextBox
		Me._lpnm_37 = New System.Windows.Forms.TextBox
		Me._Picture1_47 = New System.Windows.Forms.Panel
		Me._Option2_47 = New System.Windows.Forms.RadioButton
		Me._Option1_47 = New System.Windows.Forms.RadioButton
		Me._Picture1_46 = New System.Windows.Forms.Panel
		Me._Option1_46 = New System.Windows.Forms.RadioButton
		Me._Option2_46 = New System.Windows.Forms.RadioButton
		Me._Picture1_45 = New System.Windows.Forms.Panel
		Me._Option1_45 = New System.Windows.Forms.RadioButton
		Me._Option2_45 = New System.Windows.Forms.RadioButton
		Me._Picture1_44 = New System.Windows.Forms.Panel
		Me._Option1_44 = New System.Windows.Forms.RadioButton
		Me._Option2_44 = New System.Windows.Forms.RadioButton
		Me._Picture1_43 = New System.Windows.Forms.Panel
		Me._Option1_43 = New System.Windows.Forms.RadioButton
		Me._Option2_43 = New System.Windows.Forms.RadioButton
		Me._Picture1_42 = New System.Windows.Forms.Panel
		Me._Option2_42 = New System.Windows.Forms.RadioButton
		Me._Option1_42 = New System.Windows.Forms.RadioButton
		Me._Picture1_41 = New System.Windows.Forms.Panel
		Me._Option2_41 = New System.Windows.Forms.RadioButton
		Me._Option1_41 = New System.Windows.Forms.RadioButton
		Me._Picture1_40 = New System.Windows.Forms.Panel
		Me._Option2_40 = New System.Windows.Forms.RadioButton
		Me._Option1_40 = New System.Windows.Forms.RadioButton
		Me._Picture1_39 = New System.Windows.Forms.Panel
		Me._Option1_39 = New System.Windows.Forms.RadioButton
		Me._Option2_39 = New System.Windows.Forms.RadioButton
		Me._Picture1_38 = New System.Windows.Forms.Panel
		Me._Option2_38 = New System.Windows.Forms.RadioButton
		Me._Option1_38 = New System.Windows.Forms.RadioButton
		Me._Picture1_37 = New System.Windows.Forms.Panel
		Me._Option2_37 = New System.Windows.Forms.RadioButton
		Me._Option1_37 = New System.Windows.Forms.RadioButton
		Me._LPNUM_36 = New System.Windows.Forms.TextBox
		Me._lpnm_36 = New System.Windows.Forms.TextBox
		Me._Picture1_36 = New System.Windows.Forms.Panel
		Me._Option2_36 = New System.Windows.Forms.RadioButton
		Me._Option1_36 = New System.Windows.Forms.RadioButton
		Me._LPNUM_35 = New System.Windows.Forms.TextBox
		Me._LPNUM_34 = New System.Windows.Forms.TextBox
		Me._LPNUM_33 = New System.Windows.Forms.TextBox
		Me._LPNUM_32 = New System.Windows.Forms.TextBox
		Me._LPNUM_31 = New System.Windows.Forms.TextBox
		Me._LPNUM_30 = New System.Windows.Forms.TextBox
		Me._LPNUM_29 = New System.Windows.Forms.TextBox
		Me._LPNUM_28 = New System.Windows.Forms.TextBox
		Me._LPNUM_27 = New System.Windows.Forms.TextBox
		Me._LPNUM_26 = New System.Windows.Forms.TextBox
		Me._LPNUM_25 = New System.Windows.Forms.TextBox
		Me._lpnm_35 = New System.Windows.Forms.TextBox
		Me._lpnm_34 = New System.Windows.Forms.TextBox
		Me._lpnm_33 = New System.Windows.Forms.TextBox
		Me._lpnm_32 = New System.Windows.Forms.TextBox
		Me._lpnm_31 = New System.Windows.Forms.TextBox
		Me._lpnm_30 = New System.Windows.Forms.TextBox
		Me._lpnm_29 = New System.Windows.Forms.TextBox
		Me._lpnm_28 = New System.Windows.Forms.TextBox
		Me._lpnm_27 = New System.Windows.Forms.TextBox
		Me._lpnm_26 = New System.Windows.Forms.TextBox
		Me._lpnm_25 = New System.Windows.Forms.TextBox
		Me._Picture1_35 = New System.Windows.Forms.Panel
		Me._Option2_35 = New System.Windows.Forms.RadioButton
		Me._Option1_35 = New System.Windows.Forms.RadioButton
		Me._Picture1_34 = New System.Windows.Forms.Panel
		Me._Option1_34 = New System.Windows.Forms.RadioButton
		Me._Option2_34 = New System.Windows.Forms.RadioButton
		Me._Picture1_33 = New System.Windows.Forms.Panel
		Me._Option1_33 = New System.Windows.Forms.RadioButton
		Me._Option2_33 = New System.Windows.Forms.RadioButton
		Me._Picture1_32 = New System.Windows.Forms.Panel
		Me._Option1_32 = New System.Windows.Forms.RadioButton
		Me._Option2_32 = New System.Windows.Forms.RadioButton
		Me._Picture1_31 = New System.Windows.Forms.Panel
		Me._Option1_31 = New System.Windows.Forms.RadioButton
		Me._Option2_31 = New System.Windows.Forms.RadioButton
		Me._Picture1_30 = New System.Windows.Forms.Panel
		Me._Option2_30 = New System.Windows.Forms.RadioButton
		Me._Option1_30 = New System.Windows.Forms.RadioButton
		Me._Picture1_29 = New System.Windows.Forms.Panel
		Me._Option2_29 = New System.Windows.Forms.RadioButton
		Me._Option1_29 = New System.Windows.Forms.RadioButton
		Me._Picture1_28 = New System.Windows.Forms.Panel
		Me._Option2_28 = New System.Windows.Forms.RadioButton
		Me._Option1_28 = New System.Windows.Forms.RadioButton
		Me._Picture1_27 = New System.Windows.Forms.Panel
		Me._Option1_27 = New System.Windows.Forms.RadioButton
		Me._Option2_27 = New System.Windows.Forms.RadioButton
		Me._Picture1_26 = New System.Windows.Forms.Panel
		Me._Option2_26 = New System.Windows.Forms.RadioButton
		Me._Option1_26 = New System.Windows.Forms.RadioButton
		Me._Picture1_25 = New System.Windows.Forms.Panel
		Me._Option2_25 = New System.Windows.Forms.RadioButton
		Me._Option1_25 = New System.Windows.Forms.RadioButton
		Me._LPNUM_24 = New System.Windows.Forms.TextBox
		Me._lpnm_24 = New System.Windows.Forms.TextBox
		Me._Picture1_24 = New System.Windows.Forms.Panel
		Me._Option2_24 = New System.Windows.Forms.RadioButton
		Me._Option1_24 = New System.Windows.Forms.RadioButton
		Me._LPNUM_23 = New System.Windows.Forms.TextBox
		Me._LPNUM_22 = New System.Windows.Forms.TextBox
		Me._LPNUM_21 = New System.Windows.Forms.TextBox
		Me._LPNUM_20 = New System.Windows.Forms.TextBox
		Me._LPNUM_19 = New System.Windows.Forms.TextBox
		Me._LPNUM_18 = New System.Windows.Forms.TextBox
		Me._LPNUM_17 = New System.Windows.Forms.TextBox
		Me._LPNUM_16 = New System.Windows.Forms.TextBox
		Me._LPNUM_15 = New System.Windows.Forms.TextBox
		Me._LPNUM_14 = New System.Windows.Forms.TextBox
		Me._LPNUM_13 = New System.Windows.Forms.TextBox
		Me._lpnm_23 = New System.Windows.Forms.TextBox
		Me._lpnm_22 = New System.Windows.Forms.TextBox
		Me._lpnm_21 = New System.Windows.Forms.TextBox
		Me._lpnm_20 = New System.Windows.Forms.TextBox
		Me._lpnm_19 = New System.Windows.Forms.TextBox
		Me._lpnm_18 = New System.Windows.Forms.TextBox
		Me._lpnm_17 = New System.Windows.Forms.TextBox
		Me._lpnm_16 = New System.Windows.Forms.TextBox
		Me._lpnm_15 = New System.Windows.Forms.TextBox
		Me._lpnm_14 = New System.Windows.Forms.TextBox
		Me._lpnm_13 = New System.Windows.Forms.TextBox
		Me._Picture1_23 = New System.Windows.Forms.Panel
		Me._Option1_23 = New System.Windows.Forms.RadioButton
		Me._Option2_23 = New System.Windows.Forms.RadioButton
		Me._Picture1_22 = New System.Windows.Forms.Panel
		Me._Option2_22 = New System.Windows.Forms.RadioButton
		Me._Option1_22 = New System.Windows.Forms.RadioButton
		Me._Picture1_21 = New System.Windows.Forms.Panel
		Me._Option2_21 = New System.Windows.Forms.RadioButton
		Me._Option1_21 = New System.Windows.Forms.RadioButton
		Me._Picture1_20 = New System.Windows.Forms.Panel
		Me._Option2_20 = New System.Windows.Forms.RadioButton
		Me._Option1_20 = New System.Windows.Forms.RadioButton
		Me._Picture1_19 = New System.Windows.Forms.Panel
		Me._Option2_19 = New System.Windows.Forms.RadioButton
		Me._Option1_19 = New System.Windows.Forms.RadioButton
		Me._Picture1_18 = New System.Windows.Forms.Panel
		Me._Option1_18 = New System.Windows.Forms.RadioButton
		Me._Option2_18 = New System.Windows.Forms.RadioButton
		Me._Picture1_17 = New System.Windows.Forms.Panel
		Me._Option1_17 = New System.Windows.Forms.RadioButton
		Me._Option2_17 = New System.Windows.Forms.RadioButton
		Me._Picture1_16 = New System.Windows.Forms.Panel
		Me._Option1_16 = New System.Windows.Forms.RadioButton
		Me._Option2_16 = New System.Windows.Forms.RadioButton
		Me._Picture1_15 = New System.Windows.Forms.Panel
		Me._Option2_15 = New System.Windows.Forms.RadioButton
		Me._Option1_15 = New System.Windows.Forms.RadioButton
		Me._Picture1_14 = New System.Windows.Forms.Panel
		Me._Option1_14 = New System.Windows.Forms.RadioButton
		Me._Option2_14 = New System.Windows.Forms.RadioButton
		Me._Picture1_13 = New System.Windows.Forms.Panel
		Me._Option1_13 = New System.Windows.Forms.RadioButton
		Me._Option2_13 = New System.Windows.Forms.RadioButton
		Me._LPNUM_12 = New System.Windows.Forms.TextBox
		Me._lpnm_12 = New System.Windows.Forms.TextBox
		Me._Picture1_12 = New System.Windows.Forms.Panel
		Me._Option1_12 = New System.Windows.Forms.RadioButton
		Me._Option2_12 = New System.Windows.Forms.RadioButton
		Me._Picture1_11 = New System.Windows.Forms.Panel
		Me._Option2_11 = New System.Windows.Forms.RadioButton
		Me._Option1_11 = New System.Windows.Forms.RadioButton
		Me._Picture1_10 = New System.Windows.Forms.Panel
		Me._Option2_10 = New System.Windows.Forms.RadioButton
		Me._Option1_10 = New System.Windows.Forms.RadioButton
		Me._Picture1_9 = New System.Windows.Forms.Panel
		Me._Option1_9 = New System.Windows.Forms.RadioButton
		Me._Option2_9 = New System.Windows.Forms.RadioButton
		Me._Picture1_8 = New System.Windows.Forms.Panel
		Me._Option2_8 = New System.Windows.Forms.RadioButton
		Me._Option1_8 = New System.Windows.Forms.RadioButton
		Me._Picture1_7 = New System.Windows.Forms.Panel
		Me._Option2_7 = New System.Windows.Forms.RadioButton
		Me._Option1_7 = New System.Windows.Forms.RadioButton
		Me._Picture1_6 = New System.Windows.Forms.Panel
		Me._Option2_6 = New System.Windows.Forms.RadioButton
		Me._Option1_6 = New System.Windows.Forms.RadioButton
		Me._Picture1_5 = New System.Windows.Forms.Panel
		Me._Option1_5 = New System.Windows.Forms.RadioButton
		Me._Option2_5 = New System.Windows.Forms.RadioButton
		Me._Picture1_4 = New System.Windows.Forms.Panel
		Me._Option1_4 = New System.Windows.Forms.RadioButton
		Me._Option2_4 = New System.Windows.Forms.RadioButton
		Me._Picture1_3 = New System.Windows.Forms.Panel
		Me._Option1_3 = New System.Windows.Forms.RadioButton
		Me._Option2_3 = New System.Windows.Forms.RadioButton
		Me._Picture1_2 = New System.Windows.Forms.Panel
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._Option2_2 = New System.Windows.Forms.RadioButton
		Me._label1_7 = New System.Windows.Forms.TextBox
		Me._label1_8 = New System.Windows.Forms.TextBox
		Me._label1_5 = New System.Windows.Forms.TextBox
		Me._label1_6 = New System.Windows.Forms.TextBox
		Me._label1_9 = New System.Windows.Forms.TextBox
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._Picture1_0 = New System.Windows.Forms.Panel
		Me._Option2_0 = New System.Windows.Forms.RadioButton
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me._Picture1_1 = New System.Windows.Forms.Panel
		Me._Option2_1 = New System.Windows.Forms.RadioButton
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me.proctype = New System.Windows.Forms.TextBox
		Me._label1_4 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._label1_3 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._lpnm_0 = New System.Windows.Forms.TextBox
		Me._lpnm_1 = New System.Windows.Forms.TextBox
		Me._lpnm_2 = New System.Windows.Forms.TextBox
		Me._lpnm_3 = New System.Windows.Forms.TextBox
		Me._lpnm_4 = New System.Windows.Forms.TextBox
		Me._lpnm_5 = New System.Windows.Forms.TextBox
		Me._lpnm_6 = New System.Windows.Forms.TextBox
		Me._lpnm_7 = New System.Windows.Forms.TextBox
		Me._lpnm_8 = New System.Windows.Forms.TextBox
		Me._lpnm_9 = New System.Windows.Forms.TextBox
		Me._lpnm_10 = New System.Windows.Forms.TextBox
		Me._lpnm_11 = New System.Windows.Forms.TextBox
		Me.title = New System.Windows.Forms.TextBox
		Me._LPNUM_0 = New System.Windows.Forms.TextBox
		Me._LPNUM_1 = New System.Windows.Forms.TextBox
		Me._LPNUM_2 = New System.Windows.Forms.TextBox
		Me._LPNUM_3 = New System.Windows.Forms.TextBox
		Me._LPNUM_4 = New System.Windows.Forms.TextBox
		Me._LPNUM_5 = New System.Windows.Forms.TextBox
		Me._LPNUM_6 = New System.Windows.Forms.TextBox
		Me._LPNUM_7 = New System.Windows.Forms.TextBox
		Me._LPNUM_8 = New System.Windows.Forms.TextBox
		Me._LPNUM_9 = New System.Windows.Forms.TextBox
		Me._LPNUM_10 = New System.Windows.Forms.TextBox
		Me._LPNUM_11 = New System.Windows.Forms.TextBox
		Me.help = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.LPNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me._Picture1_59.SuspendLayout()
		Me._Picture1_58.SuspendLayout()
		Me._Picture1_57.SuspendLayout()
		Me._Picture1_56.SuspendLayout()
		Me._Picture1_55.SuspendLayout()
		Me._Picture1_54.SuspendLayout()
		Me._Picture1_53.SuspendLayout()
		Me._Picture1_52.SuspendLayout()
		Me._Picture1_51.SuspendLayout()
		Me._Picture1_50.SuspendLayout()
		Me._Picture1_49.SuspendLayout()
		Me._Picture1_48.SuspendLayout()
		Me._Picture1_47.SuspendLayout()
		Me._Picture1_46.SuspendLayout()
		Me._Picture1_45.SuspendLayout()
		Me._Picture1_44.SuspendLayout()
		Me._Picture1_43.SuspendLayout()
		Me._Picture1_42.SuspendLayout()
		Me._Picture1_41.SuspendLayout()
		Me._Picture1_40.SuspendLayout()
		Me._Picture1_39.SuspendLayout()
		Me._Picture1_38.SuspendLayout()
		Me._Picture1_37.SuspendLayout()
		Me._Picture1_36.SuspendLayout()
		Me._Picture1_35.SuspendLayout()
		Me._Picture1_34.SuspendLayout()
		Me._Picture1_33.SuspendLayout()
		Me._Picture1_32.SuspendLayout()
		Me._Picture1_31.SuspendLayout()
		Me._Picture1_30.SuspendLayout()
		Me._Picture1_29.SuspendLayout()
		Me._Picture1_28.SuspendLayout()
		Me._Picture1_27.SuspendLayout()
		Me._Picture1_26.SuspendLayout()
		Me._Picture1_25.SuspendLayout()
		Me._Picture1_24.SuspendLayout()
		Me._Picture1_23.SuspendLayout()
		Me._Picture1_22.SuspendLayout()
		Me._Picture1_21.SuspendLayout()
		Me._Picture1_20.SuspendLayout()
		Me._Picture1_19.SuspendLayout()
		Me._Picture1_18.SuspendLayout()
		Me._Picture1_17.SuspendLayout()
		Me._Picture1_16.SuspendLayout()
		Me._Picture1_15.SuspendLayout()
		Me._Picture1_14.SuspendLayout()
		Me._Picture1_13.SuspendLayout()
		Me._Picture1_12.SuspendLayout()
		Me._Picture1_11.SuspendLayout()
		Me._Picture1_10.SuspendLayout()
		Me._Picture1_9.SuspendLayout()
		Me._Picture1_8.SuspendLayout()
		Me._Picture1_7.SuspendLayout()
		Me._Picture1_6.SuspendLayout()
		Me._Picture1_5.SuspendLayout()
		Me._Picture1_4.SuspendLayout()
		Me._Picture1_3.SuspendLayout()
		Me._Picture1_2.SuspendLayout()
		Me._Picture1_0.SuspendLayout()
		Me._Picture1_1.SuspendLayout()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Picture1_59
		'
		Me._Picture1_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_59.Controls.Add(Me._Option2_59)
		Me._Picture1_59.Controls.Add(Me._Option1_59)
		Me._Picture1_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_59.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_59, CType(59, Short))
		Me._Picture1_59.Location = New System.Drawing.Point(720, 440)
		Me._Picture1_59.Name = "_Picture1_59"
		Me._Picture1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_59.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_59.TabIndex = 311
		'
		'_Option2_59
		'
		Me._Option2_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_59.Checked = True
		Me._Option2_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_59.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_59, CType(59, Short))
		Me._Option2_59.Location = New System.Drawing.Point(32, 8)
		Me._Option2_59.Name = "_Option2_59"
		Me._Option2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_59.Size = New System.Drawing.Size(33, 13)
		Me._Option2_59.TabIndex = 313
		Me._Option2_59.TabStop = True
		Me._Option2_59.Text = "N"
		Me._Option2_59.UseVisualStyleBackColor = False
		'
		'_Option1_59
		'
		Me._Option1_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_59.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_59, CType(59, Short))
		Me._Option1_59.Location = New System.Drawing.Point(0, 8)
		Me._Option1_59.Name = "_Option1_59"
		Me._Option1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_59.Size = New System.Drawing.Size(25, 13)
		Me._Option1_59.TabIndex = 312
		Me._Option1_59.TabStop = True
		Me._Option1_59.Text = "Y"
		Me._Option1_59.UseVisualStyleBackColor = False
		'
		'_lpnm_59
		'
		Me._lpnm_59.AcceptsReturn = True
		Me._lpnm_59.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_59.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_59.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_59.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_59, CType(59, Short))
		Me._lpnm_59.Location = New System.Drawing.Point(632, 440)
		Me._lpnm_59.MaxLength = 16
		Me._lpnm_59.Name = "_lpnm_59"
		Me._lpnm_59.ReadOnly = True
		Me._lpnm_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_59.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_59.TabIndex = 310
		Me._lpnm_59.Text = "lparnm"
		'
		'_LPNUM_59
		'
		Me._LPNUM_59.AcceptsReturn = True
		Me._LPNUM_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_59.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_59.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_59.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_59.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_59, CType(59, Short))
		Me._LPNUM_59.Location = New System.Drawing.Point(600, 448)
		Me._LPNUM_59.MaxLength = 80
		Me._LPNUM_59.Name = "_LPNUM_59"
		Me._LPNUM_59.ReadOnly = True
		Me._LPNUM_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_59.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_59.TabIndex = 309
		Me._LPNUM_59.TabStop = False
		Me._LPNUM_59.Text = "# 12"
		Me._LPNUM_59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_58
		'
		Me._Picture1_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_58.Controls.Add(Me._Option2_58)
		Me._Picture1_58.Controls.Add(Me._Option1_58)
		Me._Picture1_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_58.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_58, CType(58, Short))
		Me._Picture1_58.Location = New System.Drawing.Point(720, 416)
		Me._Picture1_58.Name = "_Picture1_58"
		Me._Picture1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_58.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_58.TabIndex = 306
		'
		'_Option2_58
		'
		Me._Option2_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_58.Checked = True
		Me._Option2_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_58.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_58, CType(58, Short))
		Me._Option2_58.Location = New System.Drawing.Point(32, 8)
		Me._Option2_58.Name = "_Option2_58"
		Me._Option2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_58.Size = New System.Drawing.Size(33, 13)
		Me._Option2_58.TabIndex = 308
		Me._Option2_58.TabStop = True
		Me._Option2_58.Text = "N"
		Me._Option2_58.UseVisualStyleBackColor = False
		'
		'_Option1_58
		'
		Me._Option1_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_58.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_58, CType(58, Short))
		Me._Option1_58.Location = New System.Drawing.Point(0, 8)
		Me._Option1_58.Name = "_Option1_58"
		Me._Option1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_58.Size = New System.Drawing.Size(25, 13)
		Me._Option1_58.TabIndex = 307
		Me._Option1_58.TabStop = True
		Me._Option1_58.Text = "Y"
		Me._Option1_58.UseVisualStyleBackColor = False
		'
		'_lpnm_58
		'
		Me._lpnm_58.AcceptsReturn = True
		Me._lpnm_58.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_58.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_58.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_58.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_58, CType(58, Short))
		Me._lpnm_58.Location = New System.Drawing.Point(632, 416)
		Me._lpnm_58.MaxLength = 16
		Me._lpnm_58.Name = "_lpnm_58"
		Me._lpnm_58.ReadOnly = True
		Me._lpnm_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_58.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_58.TabIndex = 305
		Me._lpnm_58.Text = "lparnm"
		'
		'_LPNUM_58
		'
		Me._LPNUM_58.AcceptsReturn = True
		Me._LPNUM_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_58.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_58.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_58.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_58.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_58, CType(58, Short))
		Me._LPNUM_58.Location = New System.Drawing.Point(600, 424)
		Me._LPNUM_58.MaxLength = 80
		Me._LPNUM_58.Name = "_LPNUM_58"
		Me._LPNUM_58.ReadOnly = True
		Me._LPNUM_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_58.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_58.TabIndex = 304
		Me._LPNUM_58.TabStop = False
		Me._LPNUM_58.Text = "# 12"
		Me._LPNUM_58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_57
		'
		Me._Picture1_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_57.Controls.Add(Me._Option2_57)
		Me._Picture1_57.Controls.Add(Me._Option1_57)
		Me._Picture1_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_57.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_57, CType(57, Short))
		Me._Picture1_57.Location = New System.Drawing.Point(720, 392)
		Me._Picture1_57.Name = "_Picture1_57"
		Me._Picture1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_57.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_57.TabIndex = 301
		'
		'_Option2_57
		'
		Me._Option2_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_57.Checked = True
		Me._Option2_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_57.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_57, CType(57, Short))
		Me._Option2_57.Location = New System.Drawing.Point(32, 8)
		Me._Option2_57.Name = "_Option2_57"
		Me._Option2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_57.Size = New System.Drawing.Size(33, 13)
		Me._Option2_57.TabIndex = 303
		Me._Option2_57.TabStop = True
		Me._Option2_57.Text = "N"
		Me._Option2_57.UseVisualStyleBackColor = False
		'
		'_Option1_57
		'
		Me._Option1_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_57.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_57, CType(57, Short))
		Me._Option1_57.Location = New System.Drawing.Point(0, 8)
		Me._Option1_57.Name = "_Option1_57"
		Me._Option1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_57.Size = New System.Drawing.Size(25, 13)
		Me._Option1_57.TabIndex = 302
		Me._Option1_57.TabStop = True
		Me._Option1_57.Text = "Y"
		Me._Option1_57.UseVisualStyleBackColor = False
		'
		'_lpnm_57
		'
		Me._lpnm_57.AcceptsReturn = True
		Me._lpnm_57.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_57.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_57.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_57.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_57, CType(57, Short))
		Me._lpnm_57.Location = New System.Drawing.Point(632, 392)
		Me._lpnm_57.MaxLength = 16
		Me._lpnm_57.Name = "_lpnm_57"
		Me._lpnm_57.ReadOnly = True
		Me._lpnm_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_57.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_57.TabIndex = 300
		Me._lpnm_57.Text = "lparnm"
		'
		'_LPNUM_57
		'
		Me._LPNUM_57.AcceptsReturn = True
		Me._LPNUM_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_57.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_57.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_57.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_57.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_57, CType(57, Short))
		Me._LPNUM_57.Location = New System.Drawing.Point(600, 400)
		Me._LPNUM_57.MaxLength = 80
		Me._LPNUM_57.Name = "_LPNUM_57"
		Me._LPNUM_57.ReadOnly = True
		Me._LPNUM_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_57.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_57.TabIndex = 299
		Me._LPNUM_57.TabStop = False
		Me._LPNUM_57.Text = "# 12"
		Me._LPNUM_57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_56
		'
		Me._Picture1_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_56.Controls.Add(Me._Option2_56)
		Me._Picture1_56.Controls.Add(Me._Option1_56)
		Me._Picture1_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_56.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_56, CType(56, Short))
		Me._Picture1_56.Location = New System.Drawing.Point(720, 368)
		Me._Picture1_56.Name = "_Picture1_56"
		Me._Picture1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_56.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_56.TabIndex = 296
		'
		'_Option2_56
		'
		Me._Option2_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_56.Checked = True
		Me._Option2_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_56.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_56, CType(56, Short))
		Me._Option2_56.Location = New System.Drawing.Point(32, 8)
		Me._Option2_56.Name = "_Option2_56"
		Me._Option2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_56.Size = New System.Drawing.Size(33, 13)
		Me._Option2_56.TabIndex = 298
		Me._Option2_56.TabStop = True
		Me._Option2_56.Text = "N"
		Me._Option2_56.UseVisualStyleBackColor = False
		'
		'_Option1_56
		'
		Me._Option1_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_56.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_56, CType(56, Short))
		Me._Option1_56.Location = New System.Drawing.Point(0, 8)
		Me._Option1_56.Name = "_Option1_56"
		Me._Option1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_56.Size = New System.Drawing.Size(25, 13)
		Me._Option1_56.TabIndex = 297
		Me._Option1_56.TabStop = True
		Me._Option1_56.Text = "Y"
		Me._Option1_56.UseVisualStyleBackColor = False
		'
		'_lpnm_56
		'
		Me._lpnm_56.AcceptsReturn = True
		Me._lpnm_56.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_56.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_56.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_56.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_56, CType(56, Short))
		Me._lpnm_56.Location = New System.Drawing.Point(632, 368)
		Me._lpnm_56.MaxLength = 16
		Me._lpnm_56.Name = "_lpnm_56"
		Me._lpnm_56.ReadOnly = True
		Me._lpnm_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_56.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_56.TabIndex = 295
		Me._lpnm_56.Text = "lparnm"
		'
		'_LPNUM_56
		'
		Me._LPNUM_56.AcceptsReturn = True
		Me._LPNUM_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_56.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_56.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_56.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_56.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_56, CType(56, Short))
		Me._LPNUM_56.Location = New System.Drawing.Point(600, 376)
		Me._LPNUM_56.MaxLength = 80
		Me._LPNUM_56.Name = "_LPNUM_56"
		Me._LPNUM_56.ReadOnly = True
		Me._LPNUM_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_56.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_56.TabIndex = 294
		Me._LPNUM_56.TabStop = False
		Me._LPNUM_56.Text = "# 12"
		Me._LPNUM_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_55
		'
		Me._Picture1_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_55.Controls.Add(Me._Option2_55)
		Me._Picture1_55.Controls.Add(Me._Option1_55)
		Me._Picture1_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_55.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_55, CType(55, Short))
		Me._Picture1_55.Location = New System.Drawing.Point(720, 344)
		Me._Picture1_55.Name = "_Picture1_55"
		Me._Picture1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_55.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_55.TabIndex = 291
		'
		'_Option2_55
		'
		Me._Option2_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_55.Checked = True
		Me._Option2_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_55.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_55, CType(55, Short))
		Me._Option2_55.Location = New System.Drawing.Point(32, 8)
		Me._Option2_55.Name = "_Option2_55"
		Me._Option2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_55.Size = New System.Drawing.Size(33, 13)
		Me._Option2_55.TabIndex = 293
		Me._Option2_55.TabStop = True
		Me._Option2_55.Text = "N"
		Me._Option2_55.UseVisualStyleBackColor = False
		'
		'_Option1_55
		'
		Me._Option1_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_55.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_55, CType(55, Short))
		Me._Option1_55.Location = New System.Drawing.Point(0, 8)
		Me._Option1_55.Name = "_Option1_55"
		Me._Option1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_55.Size = New System.Drawing.Size(25, 13)
		Me._Option1_55.TabIndex = 292
		Me._Option1_55.TabStop = True
		Me._Option1_55.Text = "Y"
		Me._Option1_55.UseVisualStyleBackColor = False
		'
		'_lpnm_55
		'
		Me._lpnm_55.AcceptsReturn = True
		Me._lpnm_55.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_55.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_55.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_55.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_55, CType(55, Short))
		Me._lpnm_55.Location = New System.Drawing.Point(632, 344)
		Me._lpnm_55.MaxLength = 16
		Me._lpnm_55.Name = "_lpnm_55"
		Me._lpnm_55.ReadOnly = True
		Me._lpnm_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_55.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_55.TabIndex = 290
		Me._lpnm_55.Text = "lparnm"
		'
		'_LPNUM_55
		'
		Me._LPNUM_55.AcceptsReturn = True
		Me._LPNUM_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_55.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_55.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_55.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_55.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_55, CType(55, Short))
		Me._LPNUM_55.Location = New System.Drawing.Point(600, 352)
		Me._LPNUM_55.MaxLength = 80
		Me._LPNUM_55.Name = "_LPNUM_55"
		Me._LPNUM_55.ReadOnly = True
		Me._LPNUM_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_55.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_55.TabIndex = 289
		Me._LPNUM_55.TabStop = False
		Me._LPNUM_55.Text = "# 12"
		Me._LPNUM_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_54
		'
		Me._Picture1_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_54.Controls.Add(Me._Option2_54)
		Me._Picture1_54.Controls.Add(Me._Option1_54)
		Me._Picture1_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_54.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_54, CType(54, Short))
		Me._Picture1_54.Location = New System.Drawing.Point(720, 320)
		Me._Picture1_54.Name = "_Picture1_54"
		Me._Picture1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_54.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_54.TabIndex = 286
		'
		'_Option2_54
		'
		Me._Option2_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_54.Checked = True
		Me._Option2_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_54.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_54, CType(54, Short))
		Me._Option2_54.Location = New System.Drawing.Point(32, 8)
		Me._Option2_54.Name = "_Option2_54"
		Me._Option2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_54.Size = New System.Drawing.Size(33, 13)
		Me._Option2_54.TabIndex = 288
		Me._Option2_54.TabStop = True
		Me._Option2_54.Text = "N"
		Me._Option2_54.UseVisualStyleBackColor = False
		'
		'_Option1_54
		'
		Me._Option1_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_54.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_54, CType(54, Short))
		Me._Option1_54.Location = New System.Drawing.Point(0, 8)
		Me._Option1_54.Name = "_Option1_54"
		Me._Option1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_54.Size = New System.Drawing.Size(25, 13)
		Me._Option1_54.TabIndex = 287
		Me._Option1_54.TabStop = True
		Me._Option1_54.Text = "Y"
		Me._Option1_54.UseVisualStyleBackColor = False
		'
		'_lpnm_54
		'
		Me._lpnm_54.AcceptsReturn = True
		Me._lpnm_54.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_54.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_54.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_54.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_54, CType(54, Short))
		Me._lpnm_54.Location = New System.Drawing.Point(632, 320)
		Me._lpnm_54.MaxLength = 16
		Me._lpnm_54.Name = "_lpnm_54"
		Me._lpnm_54.ReadOnly = True
		Me._lpnm_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_54.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_54.TabIndex = 285
		Me._lpnm_54.Text = "lparnm"
		'
		'_LPNUM_54
		'
		Me._LPNUM_54.AcceptsReturn = True
		Me._LPNUM_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_54.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_54.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_54.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_54.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_54, CType(54, Short))
		Me._LPNUM_54.Location = New System.Drawing.Point(600, 328)
		Me._LPNUM_54.MaxLength = 80
		Me._LPNUM_54.Name = "_LPNUM_54"
		Me._LPNUM_54.ReadOnly = True
		Me._LPNUM_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_54.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_54.TabIndex = 284
		Me._LPNUM_54.TabStop = False
		Me._LPNUM_54.Text = "# 12"
		Me._LPNUM_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_53
		'
		Me._Picture1_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_53.Controls.Add(Me._Option2_53)
		Me._Picture1_53.Controls.Add(Me._Option1_53)
		Me._Picture1_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture1_53.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture1_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.SetIndex(Me._Picture1_53, CType(53, Short))
		Me._Picture1_53.Location = New System.Drawing.Point(720, 296)
		Me._Picture1_53.Name = "_Picture1_53"
		Me._Picture1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture1_53.Size = New System.Drawing.Size(65, 25)
		Me._Picture1_53.TabIndex = 281
		'
		'_Option2_53
		'
		Me._Option2_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option2_53.Checked = True
		Me._Option2_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_53.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option2_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_53, CType(53, Short))
		Me._Option2_53.Location = New System.Drawing.Point(32, 8)
		Me._Option2_53.Name = "_Option2_53"
		Me._Option2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_53.Size = New System.Drawing.Size(33, 13)
		Me._Option2_53.TabIndex = 283
		Me._Option2_53.TabStop = True
		Me._Option2_53.Text = "N"
		Me._Option2_53.UseVisualStyleBackColor = False
		'
		'_Option1_53
		'
		Me._Option1_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Option1_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_53.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Option1_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_53, CType(53, Short))
		Me._Option1_53.Location = New System.Drawing.Point(0, 8)
		Me._Option1_53.Name = "_Option1_53"
		Me._Option1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_53.Size = New System.Drawing.Size(25, 13)
		Me._Option1_53.TabIndex = 282
		Me._Option1_53.TabStop = True
		Me._Option1_53.Text = "Y"
		Me._Option1_53.UseVisualStyleBackColor = False
		'
		'_lpnm_53
		'
		Me._lpnm_53.AcceptsReturn = True
		Me._lpnm_53.BackColor = System.Drawing.SystemColors.Window
		Me._lpnm_53.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._lpnm_53.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_53.ForeColor = System.Drawing.Color.Blue
		Me.lpnm.SetIndex(Me._lpnm_53, CType(53, Short))
		Me._lpnm_53.Location = New System.Drawing.Point(632, 296)
		Me._lpnm_53.MaxLength = 16
		Me._lpnm_53.Name = "_lpnm_53"
		Me._lpnm_53.ReadOnly = True
		Me._lpnm_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lpnm_53.Size = New System.Drawing.Size(81, 25)
		Me._lpnm_53.TabIndex = 280
		Me._lpnm_53.Text = "lparnm"
		'
		'_LPNUM_53
		'
		Me._LPNUM_53.AcceptsReturn = True
		Me._LPNUM_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_53.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LPNUM_53.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._LPNUM_53.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_53.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_53, CType(53, Short))
		Me._LPNUM_53.Location = New System.Drawing.Point(600, 304)
		Me._LPNUM_53.MaxLength = 80
		Me._LPNUM_53.Name = "_LPNUM_53"
		Me._LPNUM_53.ReadOnly = True
		Me._LPNUM_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LPNUM_53.Size = New System.Drawing.Size(25, 21)
		Me._LPNUM_53.TabIndex = 279
		Me._LPNUM_53.TabStop = False
		Me._LPNUM_53.Text = "# 12"
		Me._LPNUM_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Picture1_52
		'
		Me._Picture1_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture1_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture1_52.Controls.Add(Me._Option2_52)
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
	End Sub
#End Region
End Class
