<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class merge
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _mcnames_49 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_49 As System.Windows.Forms.Button
    Public WithEvents _label2_49 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_48 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_48 As System.Windows.Forms.Button
    Public WithEvents _label2_48 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_47 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_47 As System.Windows.Forms.Button
    Public WithEvents _label2_47 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_46 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_46 As System.Windows.Forms.Button
    Public WithEvents _label2_46 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_45 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_45 As System.Windows.Forms.Button
    Public WithEvents _label2_45 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_44 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_44 As System.Windows.Forms.Button
    Public WithEvents _label2_44 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_43 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_43 As System.Windows.Forms.Button
    Public WithEvents _label2_43 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_42 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_42 As System.Windows.Forms.Button
    Public WithEvents _label2_42 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_41 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_41 As System.Windows.Forms.Button
    Public WithEvents _label2_41 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_40 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_40 As System.Windows.Forms.Button
    Public WithEvents _label2_40 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_39 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_39 As System.Windows.Forms.Button
    Public WithEvents _label2_39 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_38 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_38 As System.Windows.Forms.Button
    Public WithEvents _label2_38 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_37 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_37 As System.Windows.Forms.Button
    Public WithEvents _label2_37 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_36 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_36 As System.Windows.Forms.Button
    Public WithEvents _label2_36 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_35 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_35 As System.Windows.Forms.Button
    Public WithEvents _label2_35 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_34 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_34 As System.Windows.Forms.Button
    Public WithEvents _label2_34 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_33 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_33 As System.Windows.Forms.Button
    Public WithEvents _label2_33 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_32 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_32 As System.Windows.Forms.Button
    Public WithEvents _label2_32 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_31 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_31 As System.Windows.Forms.Button
    Public WithEvents _label2_31 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_30 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_30 As System.Windows.Forms.Button
    Public WithEvents _label2_30 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_29 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_29 As System.Windows.Forms.Button
    Public WithEvents _label2_29 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_28 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_28 As System.Windows.Forms.Button
    Public WithEvents _label2_28 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_27 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_27 As System.Windows.Forms.Button
    Public WithEvents _label2_27 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_26 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_26 As System.Windows.Forms.Button
    Public WithEvents _label2_26 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_25 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_25 As System.Windows.Forms.Button
    Public WithEvents _label2_25 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_24 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_24 As System.Windows.Forms.Button
    Public WithEvents _label2_24 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_23 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_23 As System.Windows.Forms.Button
    Public WithEvents _label2_23 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_22 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_22 As System.Windows.Forms.Button
    Public WithEvents _label2_22 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_21 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_21 As System.Windows.Forms.Button
    Public WithEvents _label2_21 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_20 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_20 As System.Windows.Forms.Button
    Public WithEvents _label2_20 As System.Windows.Forms.TextBox
    Public WithEvents _label2_19 As System.Windows.Forms.TextBox
    Public WithEvents _label2_18 As System.Windows.Forms.TextBox
    Public WithEvents _label2_17 As System.Windows.Forms.TextBox
    Public WithEvents _label2_16 As System.Windows.Forms.TextBox
    Public WithEvents _label2_15 As System.Windows.Forms.TextBox
    Public WithEvents _label2_14 As System.Windows.Forms.TextBox
    Public WithEvents _label2_13 As System.Windows.Forms.TextBox
    Public WithEvents _label2_12 As System.Windows.Forms.TextBox
    Public WithEvents _label2_11 As System.Windows.Forms.TextBox
    Public WithEvents _label2_10 As System.Windows.Forms.TextBox
    Public WithEvents _label2_9 As System.Windows.Forms.TextBox
    Public WithEvents _label2_8 As System.Windows.Forms.TextBox
    Public WithEvents _label2_7 As System.Windows.Forms.TextBox
    Public WithEvents _label2_6 As System.Windows.Forms.TextBox
    Public WithEvents _label2_5 As System.Windows.Forms.TextBox
    Public WithEvents _label2_4 As System.Windows.Forms.TextBox
    Public WithEvents _label2_3 As System.Windows.Forms.TextBox
    Public WithEvents _label2_2 As System.Windows.Forms.TextBox
    Public WithEvents _label2_1 As System.Windows.Forms.TextBox
    Public WithEvents _label2_0 As System.Windows.Forms.TextBox
    Public WithEvents label3 As System.Windows.Forms.TextBox
    Public WithEvents label1 As System.Windows.Forms.TextBox
    Public WithEvents Help As System.Windows.Forms.Button
    Public WithEvents outptr As System.Windows.Forms.Button
    Public WithEvents mcout As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_19 As System.Windows.Forms.Button
    Public WithEvents _fileptr_18 As System.Windows.Forms.Button
    Public WithEvents _fileptr_17 As System.Windows.Forms.Button
    Public WithEvents _fileptr_16 As System.Windows.Forms.Button
    Public WithEvents _fileptr_15 As System.Windows.Forms.Button
    Public WithEvents _mcnames_19 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_18 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_17 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_16 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_15 As System.Windows.Forms.TextBox
    Public WithEvents _fileptr_14 As System.Windows.Forms.Button
    Public WithEvents _fileptr_13 As System.Windows.Forms.Button
    Public WithEvents _fileptr_12 As System.Windows.Forms.Button
    Public WithEvents _fileptr_11 As System.Windows.Forms.Button
    Public WithEvents _fileptr_10 As System.Windows.Forms.Button
    Public WithEvents _fileptr_9 As System.Windows.Forms.Button
    Public WithEvents _fileptr_8 As System.Windows.Forms.Button
    Public WithEvents _fileptr_7 As System.Windows.Forms.Button
    Public WithEvents _fileptr_6 As System.Windows.Forms.Button
    Public WithEvents _fileptr_5 As System.Windows.Forms.Button
    Public WithEvents _fileptr_4 As System.Windows.Forms.Button
    Public WithEvents _fileptr_3 As System.Windows.Forms.Button
    Public WithEvents _fileptr_2 As System.Windows.Forms.Button
    Public WithEvents _fileptr_1 As System.Windows.Forms.Button
    Public WithEvents _fileptr_0 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _mcnames_14 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_13 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_12 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_11 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_10 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_9 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_8 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_7 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_6 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_5 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_4 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_3 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_2 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_1 As System.Windows.Forms.TextBox
    Public WithEvents _mcnames_0 As System.Windows.Forms.TextBox
    Public WithEvents fileptr As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents mcnames As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
