<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class lparwiz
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
	Public WithEvents opt3 As System.Windows.Forms.RadioButton
	Public WithEvents opt4 As System.Windows.Forms.RadioButton
	Public WithEvents pict2 As System.Windows.Forms.Panel
	Public WithEvents _label1_10 As System.Windows.Forms.TextBox
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents _lpnm_14 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_13 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_12 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_11 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_10 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_9 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_8 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_7 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_6 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_5 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_4 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_3 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_1 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
#End Region
	Private initialized As Boolean = False
	Private Shared basezaapI As Integer
	Private Shared baseziipI As Integer
End Class
