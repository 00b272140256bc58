' Holds the designer-managed half of the lparscr form. The constructor builds the controls through
' InitializeComponent, the fields keep references to a tooltip, two buttons and nineteen text
' boxes, and Dispose releases the component container before the base form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class lparscr
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' The base form is constructed first, so InitializeComponent has a form to add controls
		' to.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Components are released only on an explicit dispose, not when Disposing is False.
		If Disposing Then
			' components stays Nothing when no container-held component was created, so this check
			' avoids a null reference.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs whether or not Disposing is True, so the base form still releases its own
		' resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets handlers bind to these buttons through Handles clauses.
	''' </summary>
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	''' <summary>
	''' The fifteen _lpnm boxes are numbered 0 through 14 with no gaps.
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
	Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
	Public WithEvents _lpwt_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Unlike its neighbours, this suffix starts at 1 rather than 0.
	''' </summary>
	Public WithEvents _LPMIPS_1 As System.Windows.Forms.TextBox
#End Region
End Class
