<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class runwizard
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
	Public WithEvents _HiperY_7 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_7 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_7 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_6 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_6 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_6 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_5 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_5 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_5 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_4 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_4 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_4 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_3 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_3 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_3 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_2 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_2 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_2 As System.Windows.Forms.Panel
	Public WithEvents _HiperY_1 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperN_1 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_1 As System.Windows.Forms.Panel
	Public WithEvents _HiperN_0 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperY_0 As System.Windows.Forms.RadioButton
	Public WithEvents _HiperRB_0 As System.Windows.Forms.Panel
	Public WithEvents _label1_13 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_7 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_6 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_5 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_4 As System.Windows.Forms.TextBox
	Public WithEvents _cpunum_3 As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
#End Region
	Private initialized As Boolean = False
End Class
