<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sgraphin
	Inherits System.Windows.Forms.Form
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
	Public WithEvents _Check1_39 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_39 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_39 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_38 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_38 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_38 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_37 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_37 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_37 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_36 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_36 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_36 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_35 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_35 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_35 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_34 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_34 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_34 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_33 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_33 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_33 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_32 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_32 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_32 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_31 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_31 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_31 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_30 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_30 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_30 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_29 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_29 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_29 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_28 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_28 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_28 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_27 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_27 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_27 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_26 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_26 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_26 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_25 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_25 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_25 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_24 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_24 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_24 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_23 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_23 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_23 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_22 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_22 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_22 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_21 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_21 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_21 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_20 As System.Windows.Forms.CheckBox
	Public WithEvents _wklnum_20 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_20 As System.Windows.Forms.TextBox
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_17 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_17 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_16 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_16 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_15 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_15 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_14 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_13 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_12 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_11 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_10 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_9 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_8 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_7 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_6 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_5 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_4 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_3 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_2 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_1 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_14 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_13 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_12 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_11 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_10 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_9 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_8 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_7 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_6 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_5 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_4 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_3 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_2 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_1 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_0 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_19 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_18 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_17 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_16 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_15 As System.Windows.Forms.CheckBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Check1_14 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_13 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_12 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_11 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_10 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Public WithEvents Picture2 As System.Windows.Forms.PictureBox
	Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents wklname As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents wklnum As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
