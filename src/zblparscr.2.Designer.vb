Partial Class zblparscr
    Inherits System.Windows.Forms.Form

    Public WithEvents _Option2_5 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_5 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_5 As System.Windows.Forms.Panel
    Public WithEvents _Option2_6 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_6 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_6 As System.Windows.Forms.Panel
    Public WithEvents _Option2_7 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_7 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_7 As System.Windows.Forms.Panel
    Public WithEvents _Option2_8 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_8 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_8 As System.Windows.Forms.Panel
    Public WithEvents _Option2_9 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_9 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_9 As System.Windows.Forms.Panel
    Public WithEvents _Option2_10 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_10 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_10 As System.Windows.Forms.Panel
    Public WithEvents _Option2_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_11 As System.Windows.Forms.Panel
    Public WithEvents _Option2_12 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_12 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_12 As System.Windows.Forms.Panel
    Public WithEvents _Option2_13 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_13 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_13 As System.Windows.Forms.Panel
    Public WithEvents _Option2_14 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_14 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_14 As System.Windows.Forms.Panel
    Public WithEvents help As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents LCPUNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPMIPS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpnm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpwt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
