' Part of a Windows Forms form class that declares the form's controls and manages its setup and
' teardown. The constructor clears the shared `initialized` flag and then builds the controls
' through `InitializeComponent`, so the flag is already False while the controls are being
' created. `Dispose` releases the `components` container first and then lets the base form release
' everything else. The control fields are Public and WithEvents, so other code can reach them
' directly, and event handlers declared with Handles clauses get attached as each field is
' assigned.
Partial Friend Class zmilpar
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' This assignment runs before `InitializeComponent`, so any code that reads `initialized`
        ' while the controls are being built and their properties set sees False. Moving it after
        ' that call would change what that code sees.
        initialized = False
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' `Disposing` is True only on an explicit Dispose call. On the finalizer path other
        ' managed objects may already have been collected, so `components` is left alone there.
        If Disposing Then
            ' `components` stays Nothing when no designer component needed a container, so this
            ' check prevents a null reference on that path.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call always runs, on both paths, so the form's window handle and child controls
        ' are released even when `components` is Nothing.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Assigning a WithEvents field re-hooks any Handles-clause handlers to the new control.
    ''' Replacing one of these controls at run time therefore moves its event wiring along with it.
    ''' </summary>
    Public WithEvents back As System.Windows.Forms.Button
    Public WithEvents Next_Renamed As System.Windows.Forms.Button
    Public WithEvents procnum As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox

    Public WithEvents _label1_2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' `_lpnm_0` through `_lpnm_14` make fifteen text boxes, one for each index also used by the
    ''' option and panel fields below.
    ''' </summary>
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

    ''' <summary>
    ''' For every index from 0 to 14 there is one `_Option5_n` radio button, one `_Option6_n` radio
    ''' button and one `_Picture3_n` panel. Adding or removing an index means changing all three
    ''' fields together.
    ''' </summary>
    Public WithEvents _Option5_14 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_14 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_14 As System.Windows.Forms.Panel

    Public WithEvents _Option5_13 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_13 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_13 As System.Windows.Forms.Panel

    Public WithEvents _Option6_12 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_12 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_12 As System.Windows.Forms.Panel

    Public WithEvents _Option5_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Option6_11 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture3_11 As System.Windows.Forms.Panel

    Public WithEvents _Option5_10 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_10 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_10 As System.Windows.Forms.Panel

    Public WithEvents _Option5_9 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_9 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_9 As System.Windows.Forms.Panel

    Public WithEvents _Option6_8 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_8 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_8 As System.Windows.Forms.Panel

    Public WithEvents _Option5_7 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_7 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_7 As System.Windows.Forms.Panel

    Public WithEvents _Option5_6 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_6 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_6 As System.Windows.Forms.Panel

    Public WithEvents _Option5_5 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_5 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_5 As System.Windows.Forms.Panel

    Public WithEvents _Option6_4 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_4 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_4 As System.Windows.Forms.Panel

    Public WithEvents _Option6_3 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_3 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_3 As System.Windows.Forms.Panel

    Public WithEvents _Option6_2 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_2 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_2 As System.Windows.Forms.Panel

    Public WithEvents _Option6_1 As System.Windows.Forms.RadioButton

    Public WithEvents _Option5_1 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_1 As System.Windows.Forms.Panel

    Public WithEvents _Option5_0 As System.Windows.Forms.RadioButton

    Public WithEvents _Option6_0 As System.Windows.Forms.RadioButton

    Public WithEvents _Picture3_0 As System.Windows.Forms.Panel

    Public WithEvents _label1_10 As System.Windows.Forms.TextBox

    Public WithEvents Cancel As System.Windows.Forms.Button

    Public WithEvents _label1_9 As System.Windows.Forms.TextBox

    Public WithEvents _label1_8 As System.Windows.Forms.TextBox

    Public WithEvents _label1_7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These text boxes are declared apart from the indexed groups. `_LCPUNUM_0` carries an index
    ''' suffix even though no other field in its series appears here.
    ''' </summary>
    Public WithEvents lcpunm As System.Windows.Forms.TextBox
    Public WithEvents lcpspeed As System.Windows.Forms.TextBox
    Public WithEvents lcpnums As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_0 As System.Windows.Forms.TextBox
End Class
