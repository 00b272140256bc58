Partial Class screen2s
    Inherits System.Windows.Forms.Form

    Public WithEvents mult As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents numterm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents pfrate As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents plnth As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents prty As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents rep As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents sel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents [type] As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents wklname As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents wklnum As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
