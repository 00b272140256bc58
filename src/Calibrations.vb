' Declares a Windows Forms dialog whose fields are text boxes paired by numeric suffix, _wklnam_N
' with _wklnum_N, running from 19 down to 3, plus a ToolTip and a components container. Building
' the form runs InitializeComponent once, and Dispose releases the container before the base form
' cleans up. The controls are Public, so other code can read or set them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class calibrat
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call; on the finalizer path it is False,
        ' and managed objects must not be touched then.
        If Disposing Then
            ' components can be Nothing, so the check avoids a null reference during disposal.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own resources are released even when
        ' Disposing is False.
        MyBase.Dispose(Disposing)
    End Sub
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses attach event handlers to these boxes.
	''' </summary>
	Public WithEvents _wklnam_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_19 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_18 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_17 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_17 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_16 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_16 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_15 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_15 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_14 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_14 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_13 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_13 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_12 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_12 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_11 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_11 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_10 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_10 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_9 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_9 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_8 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_8 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_7 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_7 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_6 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_6 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_5 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_5 As System.Windows.Forms.TextBox
	Public WithEvents _wklnam_4 As System.Windows.Forms.TextBox
	Public WithEvents _wklnum_4 As System.Windows.Forms.TextBox
	''' <summary>
	''' Suffix 3 has only this _wklnam_ box; no _wklnum_3 field is declared.
	''' </summary>
	Public WithEvents _wklnam_3 As System.Windows.Forms.TextBox
#End Region
End Class
