' Declares the controls of a Windows Forms dialog: back and next buttons, three label text boxes,
' fifteen text boxes numbered _lpnm_0 to _lpnm_14, an lcpu text box and a tooltip. The constructor
' builds the controls, and Dispose releases them before the base form's cleanup.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class zlparwiz
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Until InitializeComponent runs, every control field below is Nothing, so no code may touch
	''' them before construction finishes.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Only when Disposing is true are managed components released; a finalizer call skips
		' them.
		If Disposing Then
			' The components container is Nothing if no container-held components were created.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both paths, so the base form always does its own cleanup.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	''' <summary>
	''' WithEvents lets handlers bind to each numbered box with Handles clauses.
	''' </summary>
	Public WithEvents _lpnm_0 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_1 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_3 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_4 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_5 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_6 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_7 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_8 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_9 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_10 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_11 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_12 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_13 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_14 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents lcpu As System.Windows.Forms.TextBox
	Public WithEvents _label1_12 As System.Windows.Forms.TextBox
#End Region
#Region "Upgrade Support "
	''' <summary>
	''' Starts False for every new instance of the form.
	''' </summary>
	Private initialized As Boolean = False
#End Region
End Class
