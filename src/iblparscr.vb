' Declares the controls of a Windows Forms form as public WithEvents fields: one standalone text
' box, several families of text boxes named by a prefix and a trailing index, and five groups that
' each hold two radio buttons and a panel. Because the fields are WithEvents, methods declared
' with Handles clauses can receive their events. Because the class is Friend, these Public fields
' are reachable only within the same assembly. Each field holds Nothing until a control is
' assigned to it.
Partial Friend Class iblparscr
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Unlike the families below, lpohper has no index suffix and is a single text box.
	''' </summary>
	Public WithEvents lpohper As System.Windows.Forms.TextBox
	''' <summary>
	''' The _LCPUNUM_ and _lpwt_ families each run from index 1 through 14. Reading .Text on any of
	''' these fields before a control is assigned throws a NullReferenceException.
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
	''' <summary>
	''' The _LPMIPS_ family covers indices 0 and 2 through 14, with no index 1. Code that walks
	''' these fields by index must not assume a continuous range starting at 0.
	''' </summary>
	Public WithEvents _LPMIPS_2 As System.Windows.Forms.TextBox
	Public WithEvents _LPMIPS_3 As System.Windows.Forms.TextBox
	Public WithEvents _LPMIPS_4 As System.Windows.Forms.TextBox
	Public WithEvents _LPMIPS_5 As System.Windows.Forms.TextBox
	Public WithEvents _LPMIPS_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' From index 6 onward, each index is declared as a triple of _LPMIPS_, _lpwt_ and _LCPUNUM_,
	''' in that order.
	''' </summary>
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
	''' Despite their name, the _label1_ fields are TextBox controls rather than Label controls, so
	''' they accept typing unless made read-only. Their indices are 0, 1, 3, 4 and 5.
	''' </summary>
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_3 As System.Windows.Forms.TextBox
	Public WithEvents _label1_4 As System.Windows.Forms.TextBox
	Public WithEvents _label1_5 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _LPNUM_ family runs from 0 through 14, which makes fifteen boxes: one more than _lpwt_
	''' or _LCPUNUM_.
	''' </summary>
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
	''' Each index from 0 to 4 pairs an _Option1_ and an _Option2_ radio button with a _Picture1_
	''' panel. WinForms makes radio buttons mutually exclusive only among siblings in the same
	''' container. So if each pair is placed in its matching panel, the five pairs toggle
	''' independently of one another.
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
	''' <summary>
	''' Index 4 closes the fifth and last radio-button-and-panel group.
	''' </summary>
	Public WithEvents _Picture1_4 As System.Windows.Forms.Panel
End Class
