<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class cputablwiz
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
    Public WithEvents _label1_6 As System.Windows.Forms.TextBox
    Public WithEvents _HiperY_0 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperN_0 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_0 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_1 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_1 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_1 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_2 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_2 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_2 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_3 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_3 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_3 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_4 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_4 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_4 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_5 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_5 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_5 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_6 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_6 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_6 As System.Windows.Forms.Panel
    Public WithEvents _HiperN_7 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperY_7 As System.Windows.Forms.RadioButton
    Public WithEvents _HiperRB_7 As System.Windows.Forms.Panel
    Public WithEvents OK As System.Windows.Forms.Button
    Public WithEvents _cpunum_7 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_6 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_5 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_4 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_3 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_2 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_1 As System.Windows.Forms.TextBox
    Public WithEvents _cpunum_0 As System.Windows.Forms.TextBox
    Public WithEvents _label1_2 As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents _label1_0 As System.Windows.Forms.TextBox
    Public WithEvents _label1_5 As System.Windows.Forms.TextBox
    Public WithEvents _sel_7 As System.Windows.Forms.Button
    Public WithEvents _del_7 As System.Windows.Forms.Button
    Public WithEvents _rep_7 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_7 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_7 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_7 As System.Windows.Forms.TextBox
    Public WithEvents _sel_6 As System.Windows.Forms.Button
    Public WithEvents _del_6 As System.Windows.Forms.Button
    Public WithEvents _rep_6 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_6 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_6 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_6 As System.Windows.Forms.TextBox
    Public WithEvents _sel_5 As System.Windows.Forms.Button
    Public WithEvents _del_5 As System.Windows.Forms.Button
    Public WithEvents _rep_5 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_5 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_5 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_5 As System.Windows.Forms.TextBox
    Public WithEvents _sel_4 As System.Windows.Forms.Button
    Public WithEvents _del_4 As System.Windows.Forms.Button
    Public WithEvents _rep_4 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_4 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_4 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_4 As System.Windows.Forms.TextBox
    Public WithEvents _sel_3 As System.Windows.Forms.Button
    Public WithEvents _del_3 As System.Windows.Forms.Button
    Public WithEvents _rep_3 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_3 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_3 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_3 As System.Windows.Forms.TextBox
    Public WithEvents _sel_2 As System.Windows.Forms.Button
    Public WithEvents _del_2 As System.Windows.Forms.Button
    Public WithEvents _rep_2 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_2 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_2 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_2 As System.Windows.Forms.TextBox
    Public WithEvents _sel_1 As System.Windows.Forms.Button
    Public WithEvents _del_1 As System.Windows.Forms.Button
    Public WithEvents _rep_1 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_1 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_1 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_1 As System.Windows.Forms.TextBox
    Public WithEvents _sel_0 As System.Windows.Forms.Button
    Public WithEvents _del_0 As System.Windows.Forms.Button
    Public WithEvents _rep_0 As System.Windows.Forms.Button
    Public WithEvents _NUMCPUS_0 As System.Windows.Forms.TextBox
    Public WithEvents _CPUSPEED_0 As System.Windows.Forms.TextBox
    Public WithEvents _CPUDESCR_0 As System.Windows.Forms.TextBox
    Public WithEvents _label1_3 As System.Windows.Forms.TextBox
    Public WithEvents _label1_4 As System.Windows.Forms.TextBox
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
#End Region
End Class
