' Designer half of the sgrapho2 form: the constructor builds the controls through
' InitializeComponent, Dispose releases the designer's component container before the base form,
' and the fields hold one tooltip, four buttons and nine labels.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class sgrapho2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit dispose, when Disposing is True, and
		' not during finalization.
		If Disposing Then
			' The guard avoids a null reference when no component container was ever created.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form dispose runs in both cases, so its own resources are always released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses bind directly to these buttons' events.
	''' </summary>
	Public WithEvents BZIIP As System.Windows.Forms.Button
	Public WithEvents BZAAP As System.Windows.Forms.Button
	Public WithEvents BGEN As System.Windows.Forms.Button
	Public WithEvents Return1 As System.Windows.Forms.Button
	Public WithEvents _Line1_7 As System.Windows.Forms.Label
	Public WithEvents _Line1_6 As System.Windows.Forms.Label
	Public WithEvents _Line1_10 As System.Windows.Forms.Label
	Public WithEvents _Line1_9 As System.Windows.Forms.Label
	Public WithEvents _Line1_8 As System.Windows.Forms.Label
	Public WithEvents _ylabel_9 As System.Windows.Forms.Label
	Public WithEvents _ylabel_8 As System.Windows.Forms.Label
	Public WithEvents _ylabel_7 As System.Windows.Forms.Label
	Public WithEvents _ylabel_6 As System.Windows.Forms.Label
#End Region
End Class
