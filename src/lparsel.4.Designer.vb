Partial Class lparsel
    Inherits System.Windows.Forms.Form

    Public WithEvents _label2_0 As System.Windows.Forms.TextBox
    Public WithEvents _labels_2 As System.Windows.Forms.TextBox
    Public WithEvents _labels_1 As System.Windows.Forms.TextBox
    Public WithEvents _labels_0 As System.Windows.Forms.TextBox
    Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents label3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labels As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lpnames As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents numlcps As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
