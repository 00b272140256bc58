Partial Class lparwiz
    Inherits System.Windows.Forms.Form

    Public WithEvents _LPNUM_10 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_11 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_12 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_13 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_14 As System.Windows.Forms.TextBox
    Public WithEvents _label1_8 As System.Windows.Forms.TextBox
    Public WithEvents _label1_7 As System.Windows.Forms.TextBox
    Public WithEvents _label1_5 As System.Windows.Forms.TextBox
    Public WithEvents _label1_4 As System.Windows.Forms.TextBox
    Public WithEvents _label1_3 As System.Windows.Forms.TextBox
    Public WithEvents _label1_2 As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents help As System.Windows.Forms.Button
    Public WithEvents _LCPUNUM_14 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_13 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_12 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_11 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_10 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_9 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_8 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_7 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_6 As System.Windows.Forms.TextBox
    Public WithEvents lpohper As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents OK As System.Windows.Forms.Button
    Public WithEvents _LCPUNUM_5 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_4 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_3 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_2 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_1 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_0 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
    Public WithEvents LCPUNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpnm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpwt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
