Partial Class imilpar
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
	Public WithEvents zAAPonzIIPCB As System.Windows.Forms.CheckBox
	Public WithEvents _label1_10 As System.Windows.Forms.TextBox
	Public WithEvents _Option6_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_0 As System.Windows.Forms.Panel
	Public WithEvents _Option5_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_1 As System.Windows.Forms.Panel
	Public WithEvents _Option5_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_2 As System.Windows.Forms.Panel
	Public WithEvents _Option5_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_3 As System.Windows.Forms.Panel
	Public WithEvents _Option5_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_4 As System.Windows.Forms.Panel
	Public WithEvents _Option6_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_5 As System.Windows.Forms.Panel
	Public WithEvents _Option6_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_6 As System.Windows.Forms.Panel
	Public WithEvents _Option6_7 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_7 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_7 As System.Windows.Forms.Panel
	Public WithEvents _Option5_8 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_8 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_8 As System.Windows.Forms.Panel
	Public WithEvents _Option6_9 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_9 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_9 As System.Windows.Forms.Panel
	Public WithEvents _Option6_10 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_10 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_10 As System.Windows.Forms.Panel
	Public WithEvents _Option6_11 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_11 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_11 As System.Windows.Forms.Panel
	Public WithEvents _Option5_12 As System.Windows.Forms.RadioButton
	Public WithEvents _Option6_12 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_12 As System.Windows.Forms.Panel
	Public WithEvents _Option6_13 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_13 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_13 As System.Windows.Forms.Panel
	Public WithEvents _Option6_14 As System.Windows.Forms.RadioButton
	Public WithEvents _Option5_14 As System.Windows.Forms.RadioButton
	Public WithEvents _Picture3_14 As System.Windows.Forms.Panel
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents Next_Renamed As System.Windows.Forms.Button
    Public WithEvents procnum As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents _label1_2 As System.Windows.Forms.TextBox
    Public WithEvents _lpnm_14 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_13 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_12 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_11 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_10 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_9 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_8 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_7 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_6 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_5 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_4 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_3 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_1 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_0 As System.Windows.Forms.TextBox
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents _label1_9 As System.Windows.Forms.TextBox
	Public WithEvents _label1_8 As System.Windows.Forms.TextBox
	Public WithEvents _label1_7 As System.Windows.Forms.TextBox
	Public WithEvents lcpunm As System.Windows.Forms.TextBox
	Public WithEvents lcpspeed As System.Windows.Forms.TextBox
	Public WithEvents lcpnums As System.Windows.Forms.TextBox
	Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
	Public WithEvents _lpwt_0 As System.Windows.Forms.TextBox
	Public WithEvents _LPMIPS_1 As System.Windows.Forms.TextBox
#End Region 
End Class
