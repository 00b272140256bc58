<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class mirunwiz1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents maxmiss As System.Windows.Forms.TextBox
	Public WithEvents _label1_11 As System.Windows.Forms.TextBox
	Public WithEvents iprocdspl As System.Windows.Forms.Button
	Public WithEvents _label1_10 As System.Windows.Forms.TextBox
	Public WithEvents _label1_9 As System.Windows.Forms.TextBox
	Public WithEvents zprocdspl As System.Windows.Forms.Button
	Public WithEvents procdspl As System.Windows.Forms.Button
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents _infptr_9 As System.Windows.Forms.Button
	Public WithEvents _infptr_8 As System.Windows.Forms.Button
	Public WithEvents _infptr_7 As System.Windows.Forms.Button
	Public WithEvents _infptr_6 As System.Windows.Forms.Button
	Public WithEvents _infptr_5 As System.Windows.Forms.Button
	Public WithEvents _infptr_4 As System.Windows.Forms.Button
	Public WithEvents _infptr_3 As System.Windows.Forms.Button
	Public WithEvents _infptr_2 As System.Windows.Forms.Button
	Public WithEvents _infptr_1 As System.Windows.Forms.Button
	Public WithEvents _inpimage_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_6 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_0 As System.Windows.Forms.Button
	Public WithEvents _imrep_0 As System.Windows.Forms.Button
	Public WithEvents _imnum_0 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_1 As System.Windows.Forms.Button
	Public WithEvents _imrep_1 As System.Windows.Forms.Button
	Public WithEvents _imnum_1 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_2 As System.Windows.Forms.Button
	Public WithEvents _imrep_2 As System.Windows.Forms.Button
	Public WithEvents _imnum_2 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_3 As System.Windows.Forms.Button
	Public WithEvents _imrep_3 As System.Windows.Forms.Button
	Public WithEvents _imnum_3 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_4 As System.Windows.Forms.Button
	Public WithEvents _imrep_4 As System.Windows.Forms.Button
	Public WithEvents _imnum_4 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_5 As System.Windows.Forms.Button
	Public WithEvents _imrep_5 As System.Windows.Forms.Button
	Public WithEvents _imnum_5 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_6 As System.Windows.Forms.Button
	Public WithEvents _imrep_6 As System.Windows.Forms.Button
	Public WithEvents _imnum_6 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_7 As System.Windows.Forms.Button
	Public WithEvents _imrep_7 As System.Windows.Forms.Button
	Public WithEvents _imnum_7 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_8 As System.Windows.Forms.Button
	Public WithEvents _imrep_8 As System.Windows.Forms.Button
	Public WithEvents _imnum_8 As System.Windows.Forms.TextBox
	Public WithEvents _imdel_9 As System.Windows.Forms.Button
	Public WithEvents _imrep_9 As System.Windows.Forms.Button
	Public WithEvents _imnum_9 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_1 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_2 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_3 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_4 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_5 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_6 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_7 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_8 As System.Windows.Forms.TextBox
	Public WithEvents _inpimage_9 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents Help As System.Windows.Forms.Button
	Public WithEvents numgr As System.Windows.Forms.ComboBox
	Public WithEvents numyr As System.Windows.Forms.ComboBox
	Public WithEvents period As System.Windows.Forms.ComboBox
	Public WithEvents _infptr_0 As System.Windows.Forms.Button
	Public WithEvents Run As System.Windows.Forms.Button
	Public WithEvents cancel As System.Windows.Forms.Button
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents wruntime As System.Windows.Forms.TextBox
	Public WithEvents imdel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents imnum As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents imrep As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents infptr As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents inpimage As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
#End Region
End Class
