<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class icputablwiz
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
    Public WithEvents _zAAPonzIIPCB_7 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_6 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_5 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_4 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_3 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_2 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_1 As System.Windows.Forms.CheckBox
    Public WithEvents _zAAPonzIIPCB_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Option2_7 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_7 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_7 As System.Windows.Forms.Panel
    Public WithEvents _Option1_6 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_6 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_6 As System.Windows.Forms.Panel
    Public WithEvents _Option2_5 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_5 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_5 As System.Windows.Forms.Panel
    Public WithEvents _Option1_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_4 As System.Windows.Forms.Panel
    Public WithEvents _Option2_3 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_3 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_3 As System.Windows.Forms.Panel
    Public WithEvents _Option1_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_2 As System.Windows.Forms.Panel
    Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_1 As System.Windows.Forms.Panel
    Public WithEvents _label1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Option2_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_0 As System.Windows.Forms.Panel
    Public WithEvents _cpunum_7 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_6 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_5 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_4 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_3 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_2 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_1 As System.Windows.Forms.TextBox
#End Region
End Class
