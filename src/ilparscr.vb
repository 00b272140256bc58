Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class ilparscr
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Runs each time a new instance of this screen is created, and attaches it to the main window
	''' before it is ever shown.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        ' The form assigned here must have IsMdiContainer set, or Windows Forms throws
        ' ArgumentException on this assignment. It must also come after InitializeComponent, which
        ' builds the controls this screen shows inside that window.
        Me.MdiParent = mdistart
        ' The parent is shown here too, so creating this child does not leave an MDI parent that
        ' is still hidden.
        mdistart.Show()
    End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False only when called from the finalizer. Other managed objects must not
		' be touched then, so the component container is released only on an explicit Dispose.
		If Disposing Then
			If Not components Is Nothing Then
				' Releases the non-visual components held in the container. The controls
				' themselves are released by the base form through its Controls collection.
				components.Dispose()
			End If
		End If
		' Must run on both paths, or the window handle and child controls are never released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Shared by the whole form rather than one per control; each control's tip text is set against
	''' this single instance.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Next is a reserved word in Visual Basic, so the field carries a suffix. Code that looks the
    ''' button up by name must use Next_Renamed.
    ''' </summary>
    Public WithEvents Next_Renamed As System.Windows.Forms.Button
    Public WithEvents back As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite the label1 name, every element of this array is a TextBox, not a Label. Code that
    ''' treats them as labels, for example by casting, fails.
    ''' </summary>
    Public WithEvents _label1_2 As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Private to this form and False for every new instance. It is not part of the designer
    ''' region, so regenerating the designer code does not reset it.
    ''' </summary>
    Dim initialized As Boolean = False
End Class
