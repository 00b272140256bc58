' Declares the control fields of a Windows Forms dialog as one part of a partial class, so the
' form's layout, handlers and logic live in other parts of the same class. Most fields are
' TextBoxes grouped by a shared trailing number, so one row of the form is reached through
' same-numbered fields such as _LCPUNUM_3, _lpwt_3, _LPMIPS_3 and _LPNUM_3. Five numbered sets of
' two RadioButtons and a Panel follow the same numbering. The fields only hold references and stay
' Nothing until controls are created and assigned to them.
Partial Friend Class zblparscr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here is Public WithEvents, so any code holding the form can read or replace a
    ''' control. A Handles clause on one of these names follows whichever control is currently
    ''' assigned to the field.
    ''' </summary>
    Public WithEvents lpohper As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The _LCPUNUM_ and _lpwt_ groups run from 1 to 14, while _LPNUM_ runs from 0 to 14. Code that
    ''' walks rows by number has to map each group's own range rather than use one index for all of
    ''' them.
    ''' </summary>
    Public WithEvents _LCPUNUM_1 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_2 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_3 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_4 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_5 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_1 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_2 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_3 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_4 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_5 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_2 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_3 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_4 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _LPMIPS_0 is declared after _LPMIPS_5. The order of field declarations has no effect on
    ''' placement or tab order, which come from the properties set on each control.
    ''' </summary>
    Public WithEvents _LPMIPS_0 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_6 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_6 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_6 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_7 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_7 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_7 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_8 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_8 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_8 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_9 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_9 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_9 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_10 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_10 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_10 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_11 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_11 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_11 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_12 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_12 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_12 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_13 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_13 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_13 As System.Windows.Forms.TextBox
    Public WithEvents _LPMIPS_14 As System.Windows.Forms.TextBox
    Public WithEvents _lpwt_14 As System.Windows.Forms.TextBox
    Public WithEvents _LCPUNUM_14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The _label1_ fields are TextBoxes, not Labels, so they expose the same Text property and
    ''' events as the value boxes around them. Their numbers (0, 1, 3, 4, 5) do not line up with any
    ''' of the row groups.
    ''' </summary>
    Public WithEvents _label1_0 As System.Windows.Forms.TextBox
    Public WithEvents _label1_3 As System.Windows.Forms.TextBox
    Public WithEvents _label1_4 As System.Windows.Forms.TextBox
    Public WithEvents _label1_5 As System.Windows.Forms.TextBox
    Public WithEvents _label1_1 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_0 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_1 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_2 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_3 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_4 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_5 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_6 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_7 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_8 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_9 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_10 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_11 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_12 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_13 As System.Windows.Forms.TextBox
    Public WithEvents _LPNUM_14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButtons are mutually exclusive only with siblings in the same parent control. Whether
    ''' _Option1_n and _Option2_n act as a pair therefore depends on which container, such as the
    ''' _Picture1_ panel of the same number, they are added to.
    ''' </summary>
    Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Option2_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_0 As System.Windows.Forms.Panel
    Public WithEvents _Option2_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_1 As System.Windows.Forms.Panel
    Public WithEvents _Option2_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_2 As System.Windows.Forms.Panel
    Public WithEvents _Option2_3 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_3 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_3 As System.Windows.Forms.Panel
    Public WithEvents _Option2_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Picture1_4 As System.Windows.Forms.Panel
End Class
