Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class imilpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Each new form starts with initialized set to False. The Shared fields below are not reset
	''' here, so values left by an earlier instance of the form carry over into this one.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' Clearing the flag before InitializeComponent means any code that tests it while the
		' designer code sets control values sees the form as not ready yet. Nothing in this file
		' ever sets it to True.
		initialized = False
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region

	''' <summary>
	''' These are Shared, so one copy serves every instance of the form for the life of the process.
	''' Closing the form and opening a new one keeps their values. Two open copies would read and
	''' write the same fields.
	''' </summary>
	Private Shared indexI As Integer
	Private Shared showProcI As Boolean
	Private Shared zAAPonzIIPCheckedI As Boolean

	''' <summary>
	''' Unlike the Shared fields above, this flag belongs to each instance and starts False for
	''' every new form.
	''' </summary>
	Private initialized As Boolean
End Class
