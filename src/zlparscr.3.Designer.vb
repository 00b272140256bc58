Friend Partial Class zlparscr
    Inherits System.Windows.Forms.Form

    Public WithEvents _LCPUNUM_4 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_3 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_2 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_1 As System.Windows.Forms.TextBox
    Public WithEvents lpohper As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_1 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_0 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
    Public WithEvents LCPUNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPMIPS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpdel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lpnm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lprep As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lpwt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents mult As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
End Class
