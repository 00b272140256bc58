' Designer-side half of a form, holding a tooltip plus Shared fields whose single copy every
' instance of the form reads and writes.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class incllpar
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Private Shared numLparsI As Integer
	''' <summary>
	''' Both arrays stay Nothing until assigned elsewhere.
	''' </summary>
	Private Shared selectedLparsI() As String
	Private Shared allLparsI() As String
	Private Shared imageNameI As String
	Private Shared procTypeTextI As String
End Class
