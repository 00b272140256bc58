Partial Friend Class screen3s
    Inherits System.Windows.Forms.Form

    Private initialized As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        MdiParent = mdistart
        mdistart.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents back As System.Windows.Forms.Button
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
    Public WithEvents Next_Renamed As System.Windows.Forms.Button
    Public WithEvents _lpsel_14 As System.Windows.Forms.Button
    Public WithEvents _lpsel_0 As System.Windows.Forms.Button
    Public WithEvents _lpsel_1 As System.Windows.Forms.Button
    Public WithEvents _lpsel_2 As System.Windows.Forms.Button
    Public WithEvents _lpsel_3 As System.Windows.Forms.Button
    Public WithEvents _lpsel_4 As System.Windows.Forms.Button
    Public WithEvents _lpsel_5 As System.Windows.Forms.Button
    Public WithEvents _lpsel_6 As System.Windows.Forms.Button
    Public WithEvents _lpsel_7 As System.Windows.Forms.Button
    Public WithEvents _lpsel_8 As System.Windows.Forms.Button
    Public WithEvents _lpsel_9 As System.Windows.Forms.Button
    Public WithEvents _lpsel_10 As System.Windows.Forms.Button
    Public WithEvents _lpsel_11 As System.Windows.Forms.Button
    Public WithEvents _lpsel_12 As System.Windows.Forms.Button
    Public WithEvents _lpsel_13 As System.Windows.Forms.Button
    Public WithEvents _label1_6 As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents _lpdel_14 As System.Windows.Forms.Button
    Public WithEvents _lprep_14 As System.Windows.Forms.Button
    Public WithEvents _lpdel_13 As System.Windows.Forms.Button
    Public WithEvents _lprep_13 As System.Windows.Forms.Button
    Public WithEvents _lpdel_12 As System.Windows.Forms.Button
    Public WithEvents _lprep_12 As System.Windows.Forms.Button
    Public WithEvents _lpdel_11 As System.Windows.Forms.Button
    Public WithEvents _lprep_11 As System.Windows.Forms.Button
    Public WithEvents _lpdel_10 As System.Windows.Forms.Button
    Public WithEvents _lpdel_9 As System.Windows.Forms.Button
    Public WithEvents _lpdel_8 As System.Windows.Forms.Button
    Public WithEvents _lpdel_7 As System.Windows.Forms.Button
    Public WithEvents _lpdel_6 As System.Windows.Forms.Button
    Public WithEvents _lprep_10 As System.Windows.Forms.Button
    Public WithEvents _lprep_9 As System.Windows.Forms.Button
    Public WithEvents _lprep_8 As System.Windows.Forms.Button
    Public WithEvents _lprep_7 As System.Windows.Forms.Button
    Public WithEvents _lprep_6 As System.Windows.Forms.Button
    Public WithEvents _lpdel_0 As System.Windows.Forms.Button
    Public WithEvents _lprep_0 As System.Windows.Forms.Button
    Public WithEvents _lpdel_1 As System.Windows.Forms.Button
    Public WithEvents _lprep_1 As System.Windows.Forms.Button
    Public WithEvents _lpdel_2 As System.Windows.Forms.Button
    Public WithEvents _lprep_2 As System.Windows.Forms.Button
    Public WithEvents _lpdel_3 As System.Windows.Forms.Button
    Public WithEvents _lprep_3 As System.Windows.Forms.Button
    Public WithEvents _lpdel_4 As System.Windows.Forms.Button
    Public WithEvents _lprep_4 As System.Windows.Forms.Button
    Public WithEvents _lpdel_5 As System.Windows.Forms.Button
    Public WithEvents _lprep_5 As System.Windows.Forms.Button
    Public WithEvents _Option1_14 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_14 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_14 As System.Windows.Forms.Panel
    Public WithEvents _Option1_13 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_13 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_13 As System.Windows.Forms.Panel
    Public WithEvents _Option1_12 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_12 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_12 As System.Windows.Forms.Panel
    Public WithEvents _Option1_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_11 As System.Windows.Forms.Panel
    Public WithEvents _Option1_10 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_10 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_10 As System.Windows.Forms.Panel
    Public WithEvents _Option1_9 As System.Windows.Forms.RadioButton
End Class
