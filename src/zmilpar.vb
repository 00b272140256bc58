' Declares a Windows Form's tooltip component and three state fields, two of them shared by every
' form instance.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class zmilpar
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
	''' <summary>
	''' Shared, so all open instances read and write one value.
	''' </summary>
	Private Shared indexI As Integer
	Private Shared showProcI As Boolean
	''' <summary>
	''' Per-instance flag that starts False.
	''' </summary>
	Private initialized As Boolean

End Class
