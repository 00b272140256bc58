Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class zlparscr
	Inherits System.Windows.Forms.Form
	Dim initialized As Boolean
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Builds the form and then attaches it to the main shell. Creating this screen therefore also
	''' makes the shell visible.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' Cleared before InitializeComponent runs, so any code that checks this flag while the
		' designer code is setting up controls reads False.
		initialized = False
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Must come after InitializeComponent. WinForms throws if the form given as MdiParent is
		' not an MDI container, so mdistart has to stay one.
		Me.MdiParent = mdistart
		' Shows the shell so this child has a visible container to appear in.
		mdistart.Show()
		'Add any initialization after the InitializeComponent() call
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' True only for an explicit Dispose call. The components are released only then, and left
		' alone on a finalizer pass.
		If Disposing Then
			' components stays Nothing when the designer created nothing that needs a container,
			' so it is tested first.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both paths so the base form always releases its window handle.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Named Next_Renamed because Next is a reserved word in Visual Basic.
	''' </summary>
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents back As System.Windows.Forms.Button
	''' <summary>
	''' Although they sit in the label1 array, these captions are TextBoxes rather than Labels.
	''' </summary>
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
#End Region
End Class
