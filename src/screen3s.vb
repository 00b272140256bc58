' Declares the controls of the screen3s form as WithEvents fields, which lets event handlers in
' the rest of the partial class bind to them with Handles clauses. Some controls are plain
' numbered text boxes and buttons, and others are VB6-compatibility control arrays. A control
' array groups text boxes, buttons, radio buttons or panels by index, so one handler can serve a
' whole group.
Option Strict Off
Option Explicit On
Partial Class screen3s
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' The _LCPUNUM_, _lpwt_, _LPMIPS_ and _mult_ families each have exactly seven members,
    ''' numbered 0 through 6, and the suffix is the only thing marking a member's position.
    ''' </summary>
    Public WithEvents _LCPUNUM_6 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_6 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_6 As System.Windows.Forms.TextBox
    Public WithEvents _mult_6 As System.Windows.Forms.Button
    Public WithEvents _mult_5 As System.Windows.Forms.Button
    Public WithEvents _mult_4 As System.Windows.Forms.Button
    Public WithEvents _mult_3 As System.Windows.Forms.Button
    Public WithEvents _mult_2 As System.Windows.Forms.Button
    Public WithEvents _mult_1 As System.Windows.Forms.Button
    Public WithEvents _mult_0 As System.Windows.Forms.Button
    Public WithEvents _LPMIPS_0 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_5 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_4 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_3 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_2 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_5 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_4 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_3 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_2 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_1 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_5 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_4 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_3 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_2 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lpohper stands alone, with no numbered siblings and no array of the same name.
    ''' </summary>
    Public WithEvents lpohper As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_1 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_0 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Handles clause on a control array catches the event for every member, and the handler
    ''' finds which member fired through the array's GetIndex method.
    ''' </summary>
    Public WithEvents LCPUNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LPMIPS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' LPNUM and lpnm are text box arrays with no numbered text box fields declared beside them
    ''' here.
    ''' </summary>
    Public WithEvents LPNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    ''' <summary>
    ''' label1 holds text boxes, not labels, so its members expose TextBox properties such as Text.
    ''' </summary>
    Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' lpdel, lprep, lpsel and mult are button arrays, and only mult has matching numbered button
    ''' fields above.
    ''' </summary>
    Public WithEvents lpdel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lpnm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lprep As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lpsel As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lpwt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents mult As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
#End Region 
End Class
