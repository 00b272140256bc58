Partial Class lparsel
    Inherits System.Windows.Forms.Form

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
    Public WithEvents _numlcps_59 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_58 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_57 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_56 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_55 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_54 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_53 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_52 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_51 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_50 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_49 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_48 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_47 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_46 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_45 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_44 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_43 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_42 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_41 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_40 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_39 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_38 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_37 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_36 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_35 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_34 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_33 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_32 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_31 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_30 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_29 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_28 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_27 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_26 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_25 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_24 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_23 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_22 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_21 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_20 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_19 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_18 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_17 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_16 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_15 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_14 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_13 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_12 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_11 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_10 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_9 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_8 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_7 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_6 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_5 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_4 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_3 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_2 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_1 As System.Windows.Forms.TextBox
    Public WithEvents _numlcps_0 As System.Windows.Forms.TextBox
    Public WithEvents _labels_7 As System.Windows.Forms.TextBox
    Public WithEvents _labels_6 As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents _lpnames_59 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_58 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_57 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_56 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_55 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_54 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_53 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_52 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_51 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_50 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_49 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_48 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_47 As System.Windows.Forms.TextBox
    Public WithEvents _lpnames_46 As System.Windows.Forms.TextBox
End Class
