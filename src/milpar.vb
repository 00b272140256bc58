' Declares the designer half of the Windows Forms form milpar: its control fields plus the
' construction and disposal code. The constructor runs the base Form constructor and then
' InitializeComponent. Dispose frees the components container only on an explicit dispose, then
' always passes control to the base Form. The fields make up a grid of text boxes: five series
' (_lpnm_, _LCPUNUM_, _lpwt_, _LPMIPS_, _LPNUM_), each indexed 0 through 14, plus ten _label1_
' boxes, the procnum box and two buttons. Option Strict Off allows late binding and implicit
' narrowing conversions anywhere in this file.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class milpar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The base Form constructor runs before InitializeComponent, so the form object is fully built
	''' before any control setup touches it.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call. When it comes from the finalizer,
		' other managed objects may already be finalized, so the container is left alone.
		If Disposing Then
			' The container can be Nothing, and this guard keeps Dispose from throwing a
			' NullReferenceException in that case.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether Disposing is True or False, so Form can still release its own
		' resources and child controls.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Declared without WithEvents, so Handles clauses cannot bind to this tool tip's events.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets a Sub bind to this button's Click through a Handles clause. Renaming the
	''' field breaks any such clause.
	''' </summary>
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents procnum As System.Windows.Forms.TextBox
	Public WithEvents _label1_9 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _lpnm_ series runs from 0 to 14. The number suffix, not declaration order, identifies
	''' each box.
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
	''' <summary>
	''' This box is Friend while _lpnm_0 to _lpnm_13 are Public. Because the class itself is Friend,
	''' both are reachable only inside the assembly.
	''' </summary>
	Friend WithEvents _lpnm_14 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_8 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_7 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_6 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _LCPUNUM_, _lpwt_ and _LPMIPS_ series are declared interleaved and out of order. Each
	''' series still covers indexes 0 through 14 once.
	''' </summary>
	Friend WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_0 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_1 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_1 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_2 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_3 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_4 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_5 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_1 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_2 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_3 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_4 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_5 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_2 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_3 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_4 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_5 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_0 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_6 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_6 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_6 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_7 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_7 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_7 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_8 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_8 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_8 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_9 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_9 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_9 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_10 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_10 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_10 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_11 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_11 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_11 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_12 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_12 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_12 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_13 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_13 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_13 As System.Windows.Forms.TextBox
	Friend WithEvents _LPMIPS_14 As System.Windows.Forms.TextBox
	Friend WithEvents _lpwt_14 As System.Windows.Forms.TextBox
	Friend WithEvents _LCPUNUM_14 As System.Windows.Forms.TextBox
	''' <summary>
	''' _label1_0 to _label1_9 are TextBox fields, not Label controls, even though they carry that
	''' name.
	''' </summary>
	Friend WithEvents _label1_0 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_2 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_3 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_4 As System.Windows.Forms.TextBox
	Friend WithEvents _label1_5 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _LPNUM_ series also spans 0 through 14, the same fifteen indexes as the other four
	''' series.
	''' </summary>
	Friend WithEvents _LPNUM_0 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_1 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_2 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_3 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_4 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_5 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_6 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_7 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_8 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_9 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_10 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_11 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_12 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_13 As System.Windows.Forms.TextBox
	Friend WithEvents _LPNUM_14 As System.Windows.Forms.TextBox
#End Region
End Class
