' Declares the controls of a Windows Forms form and wires it into an MDI parent when it is
' created. The constructor first builds the controls through InitializeComponent, then makes the
' form a child of mdistart and shows that parent. Dispose frees the components container before
' the base form releases the rest. Each field is declared WithEvents, so any method with a
' matching Handles clause receives that control's events. The twenty-wide sets (_sel_, _wklnum_,
' _mult_) share suffixes 0 to 19, while _label1_ runs only 0 to 10.
Partial Friend Class screen2s
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' InitializeComponent must run first so the controls exist before the form is attached.
        ' Setting MdiParent throws an ArgumentException unless mdistart is an MDI container, so
        ' that form must already be configured as one.
        MdiParent = mdistart
        ' This shows only the parent. The child form still needs its own Show call before it
        ' appears inside the parent.
        mdistart.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only when Dispose is called explicitly. On the finalizer path other
        ' managed objects may already be finalized, so they are left alone.
        If Disposing Then
            ' components stays Nothing when the form holds no designer components, and calling
            ' Dispose on it would then throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is True, so the form's window handle and
        ' child controls are always released.
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Next_Renamed As System.Windows.Forms.Button
    ''' <summary>
    ''' The buttons are declared from suffix 19 down to 0, giving twenty in total. Code that loops
    ''' over them by suffix should use 0 to 19.
    ''' </summary>
    Public WithEvents _sel_19 As System.Windows.Forms.Button
    Public WithEvents _sel_18 As System.Windows.Forms.Button
    Public WithEvents _sel_17 As System.Windows.Forms.Button
    Public WithEvents _sel_16 As System.Windows.Forms.Button
    Public WithEvents _sel_15 As System.Windows.Forms.Button
    Public WithEvents _sel_14 As System.Windows.Forms.Button
    Public WithEvents _sel_13 As System.Windows.Forms.Button
    Public WithEvents _sel_12 As System.Windows.Forms.Button
    Public WithEvents _sel_11 As System.Windows.Forms.Button
    Public WithEvents _sel_10 As System.Windows.Forms.Button
    Public WithEvents _sel_9 As System.Windows.Forms.Button
    Public WithEvents _sel_8 As System.Windows.Forms.Button
    Public WithEvents _sel_7 As System.Windows.Forms.Button
    Public WithEvents _sel_6 As System.Windows.Forms.Button
    Public WithEvents _sel_5 As System.Windows.Forms.Button
    Public WithEvents _sel_4 As System.Windows.Forms.Button
    Public WithEvents _sel_3 As System.Windows.Forms.Button
    Public WithEvents _sel_2 As System.Windows.Forms.Button
    Public WithEvents _sel_1 As System.Windows.Forms.Button
    Public WithEvents _sel_0 As System.Windows.Forms.Button
    Public WithEvents _wklnum_19 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_18 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_17 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_16 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_15 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_14 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_13 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_12 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_11 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_10 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_9 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_8 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_7 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_6 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_5 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_4 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_3 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_2 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_1 As System.Windows.Forms.TextBox
    Public WithEvents _wklnum_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This set has only eleven members, suffixes 10 down to 0. A loop using the 0 to 19 bound of
    ''' the other sets would run past the end of it.
    ''' </summary>
    Public WithEvents _label1_10 As System.Windows.Forms.TextBox
    Public WithEvents _label1_9 As System.Windows.Forms.TextBox
    Public WithEvents _label1_8 As System.Windows.Forms.TextBox
    Public WithEvents _label1_7 As System.Windows.Forms.TextBox
    Public WithEvents _label1_6 As System.Windows.Forms.TextBox
    Public WithEvents _label1_5 As System.Windows.Forms.TextBox
    Public WithEvents _label1_4 As System.Windows.Forms.TextBox
    Public WithEvents _label1_3 As System.Windows.Forms.TextBox
    Public WithEvents _label1_2 As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents _label1_0 As System.Windows.Forms.TextBox
    Public WithEvents multsys As System.Windows.Forms.Button
    Public WithEvents _mult_19 As System.Windows.Forms.Button
    Public WithEvents _mult_18 As System.Windows.Forms.Button
    Public WithEvents _mult_17 As System.Windows.Forms.Button
    Public WithEvents _mult_16 As System.Windows.Forms.Button
    Public WithEvents _mult_15 As System.Windows.Forms.Button
    Public WithEvents _mult_14 As System.Windows.Forms.Button
    Public WithEvents _mult_13 As System.Windows.Forms.Button
    Public WithEvents _mult_12 As System.Windows.Forms.Button
    Public WithEvents _mult_11 As System.Windows.Forms.Button
    Public WithEvents _mult_10 As System.Windows.Forms.Button
    Public WithEvents _mult_9 As System.Windows.Forms.Button
    Public WithEvents _mult_8 As System.Windows.Forms.Button
    Public WithEvents _mult_7 As System.Windows.Forms.Button
    Public WithEvents _mult_6 As System.Windows.Forms.Button
    Public WithEvents _mult_5 As System.Windows.Forms.Button
    Public WithEvents _mult_4 As System.Windows.Forms.Button
    Public WithEvents _mult_3 As System.Windows.Forms.Button
    Public WithEvents _mult_2 As System.Windows.Forms.Button
    Public WithEvents _mult_1 As System.Windows.Forms.Button
    Public WithEvents _mult_0 As System.Windows.Forms.Button
    ''' <summary>
    ''' Only suffix 19 of _wklname_, _prty_, _del_, _rep_ and _type_ is declared here, so no lower
    ''' suffixes of these exist as fields in this declaration.
    ''' </summary>
    Public WithEvents _wklname_19 As System.Windows.Forms.TextBox
    Public WithEvents _prty_19 As System.Windows.Forms.TextBox
    Public WithEvents _del_19 As System.Windows.Forms.Button
    Public WithEvents _rep_19 As System.Windows.Forms.Button
    Public WithEvents _type_19 As System.Windows.Forms.TextBox
End Class
