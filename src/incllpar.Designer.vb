Partial Class incllpar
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
	Public WithEvents _Option2_59 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_59 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_59 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_59 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_59 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_58 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_58 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_58 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_58 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_58 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_57 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_57 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_57 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_57 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_57 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_56 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_56 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_56 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_56 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_56 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_55 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_55 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_55 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_55 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_55 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_54 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_54 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_54 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_54 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_54 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_53 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_53 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_53 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_53 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_53 As System.Windows.Forms.TextBox
	Public WithEvents _Option2_52 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_52 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_52 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_52 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_52 As System.Windows.Forms.TextBox
	Public WithEvents _Option1_51 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_51 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_51 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_51 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_51 As System.Windows.Forms.TextBox
	Public WithEvents _Option1_50 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_50 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_50 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_50 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_50 As System.Windows.Forms.TextBox
	Public WithEvents _Option1_49 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_49 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_49 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_49 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_49 As System.Windows.Forms.TextBox
	Public WithEvents _Option1_48 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_48 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture1_48 As System.Windows.Forms.Panel
	Public WithEvents _lpnm_48 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_48 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_47 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_46 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_45 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_44 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_43 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_42 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_41 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_40 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_39 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_38 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_37 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_47 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_46 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_45 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_44 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_43 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_42 As System.Windows.Forms.TextBox
#End Region
End Class
