Partial Friend Class runwizard
    Inherits System.Windows.Forms.Form

    Public WithEvents CPUDESCR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents CPUSPEED As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents HiperN As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents HiperRB As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents HiperY As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NUMCPUS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents cpunum As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents del As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents rep As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents sel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
End Class
