<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class zworkl
	Inherits System.Windows.Forms.Form

	Dim initialized As Boolean = False

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
		Me.MdiParent = My.Forms.mdistart
		My.Forms.mdistart.Show()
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
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_19 As System.Windows.Forms.TextBox
	Public WithEvents _plnth_19 As System.Windows.Forms.TextBox
	Public WithEvents _arriv_19 As System.Windows.Forms.TextBox
	Public WithEvents _iorate_19 As System.Windows.Forms.TextBox
	Public WithEvents _numterm_19 As System.Windows.Forms.TextBox
	Public WithEvents _type_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_18 As System.Windows.Forms.TextBox
	Public WithEvents _plnth_18 As System.Windows.Forms.TextBox
	Public WithEvents _arriv_18 As System.Windows.Forms.TextBox
	Public WithEvents _iorate_18 As System.Windows.Forms.TextBox
	Public WithEvents _numterm_18 As System.Windows.Forms.TextBox
	Public WithEvents _type_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklname_17 As System.Windows.Forms.TextBox
#End Region 
End Class
