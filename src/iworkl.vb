<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class iworkl
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
	Private initialized As Boolean = False
	
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' The base Form constructor must run first, because InitializeComponent sets properties on
		' the Form it sets up.
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		
		'This form is a MDI child.
		'This code simulates the VB6 functionality of automatically
		'loading and showing an MDI parent from the MDI child's Load event.
		Me.MdiParent = mdistart
		' Showing the parent from here means any code that merely constructs this form also brings
		' the main window up. Doing it after MdiParent is set keeps the child inside the parent
		' from its first appearance.
		mdistart.Show()
	End Sub
	
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when the call comes from the finalizer. Other managed objects may
		' already be finalized then, so components is released only on an explicit Dispose.
		If Disposing Then
			' components stays Nothing when the designer adds nothing that needs it, so the check
			' avoids a null reference on close.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call must run on both paths, because it releases the window handle and the
		' child controls whether or not components existed.
		MyBase.Dispose(Disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' These fields are Public, so code outside the class can refer to them by name. Renaming or
	''' removing one breaks those references, not only the designer file.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	''' <summary>
	''' The per-workload fields wklnum, type, numterm, iorate, arriv, plnth and wklname each have
	''' twenty boxes with suffixes 0 to 19, one per entry row. Changing the row count means adding
	''' or removing a box in all seven sets with matching suffixes.
	''' </summary>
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
