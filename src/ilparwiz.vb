' Declares a Windows Forms dialog's controls plus three groups of fields, each group being a
' counter and five arrays. The constructor builds the controls through InitializeComponent, and
' Dispose releases the component container before the base form cleans up. Option Strict Off lets
' values be converted implicitly between the String and Double arrays.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class ilparwiz
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose, because they may already be
		' finalized when Disposing is False.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs in both cases, so the form always releases its own window resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents zAAPonzIIPCB As System.Windows.Forms.CheckBox
	Public WithEvents _label1_12 As System.Windows.Forms.TextBox
	Public WithEvents Opt6 As System.Windows.Forms.RadioButton
	Public WithEvents Opt5 As System.Windows.Forms.RadioButton
	Public WithEvents Pict3 As System.Windows.Forms.Panel
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_0 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_1 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_3 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_4 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_5 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_6 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_7 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_8 As System.Windows.Forms.TextBox
#End Region
	
	Dim initialized As Boolean = False
	
	
	Private ziipLparNo As Integer
	''' <summary>
	''' A VB bound of 60 gives 61 slots, indices 0 through 60. Every array in these three groups
	''' uses this bound.
	''' </summary>
	Private ziipLpar(60) As String
	Private ziipLCPUNum(60) As Double
	Private ziipWeight(60) As Double
	Private ziipCap(60) As String
	''' <summary>
	''' Typed String, unlike zaapMips and combMips, which hold Double.
	''' </summary>
	Private ziipMips(60) As String
	
	Private zaapLparNo As Integer
	Private zaapLpar(60) As String
	Private zaapLCPUNum(60) As Double
	Private zaapWeight(60) As Double
	Private zaapCap(60) As String
	Private zaapMips(60) As Double
	
	
	Private combLparNo As Integer
	Private combLpar(60) As String
	Private combLCPUNum(60) As Double
	Private combWeight(60) As Double
	Private combCap(60) As String
	Private combMips(60) As Double
	
End Class
