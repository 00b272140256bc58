' These are the event handlers for part of a form that edits LPAR parameters: MIPS, weighting
' factor, overhead percent, names and an option group. Every text edit and option selection sets
' the shared flag CHGSW to 1. Entering a field colours its text red and leaving it colours it
' blue. Pressing F1 appends help lines to fieldhlp.helpbox and shows that dialog modally. Next
' calls sgetmilpar, then moves the page forward by 15 LPARs through sfillmilpar, or beeps when
' that would pass mlpars.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class milpar
	Inherits System.Windows.Forms.Form

	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim iKeyCode As Short = eventArgs.KeyCode
		' Modifier keys sit above the low 16 bits of KeyData, so integer division by &H10000
		' shifts them down; for example, Shift (&H10000) gives 1.
		Dim iShift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		Dim hlpstrng As String
		If iKeyCode = System.Windows.Forms.Keys.F1 Then
			' Str puts a leading space before a positive number, giving "LPAR # 3".
			hlpstrng = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			' Lines are appended in display order. ShowDialog is modal, so this handler waits
			' until the help window closes.
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = " "
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "Description => The total amount of MIPS that represent the workloads in this LPAR."
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
			fieldhlp.helpbox.Items.Add((hlpstrng))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		' Enter (13) becomes Chr(0) and is marked handled, so the text box never receives a
		' carriage return. Every other key passes through unchanged.
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub


	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		' OLE colours are stored as BGR, so &HFF0000 is blue here and the &HFF used by the Enter
		' handlers is red. This marks which field has focus.
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub


	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
		Dim Index As Short = lpnm.GetIndex(eventSender)
		' The flag is only set here and never cleared, so any edit in any name box leaves CHGSW at
		' 1.
		CHGSW = 1
	End Sub


	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		CHGSW = 1
	End Sub


	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		' lpohper is a single control rather than an indexed array, so no GetIndex lookup is
		' needed.
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub


	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim iKeyCode As Short = eventArgs.KeyCode
		Dim iShift As Short = eventArgs.KeyData \ &H10000
		Dim hlpstrng As String
		If iKeyCode = System.Windows.Forms.Keys.F1 Then
			hlpstrng = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = " "
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add((hlpstrng))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub


	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim Index As Short = lpwt.GetIndex(eventSender)
		CHGSW = 1
	End Sub


	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim Index As Short = lpwt.GetIndex(eventSender)
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub


	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim iKeyCode As Short = eventArgs.KeyCode
		Dim iShift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = lpwt.GetIndex(eventSender)
		Dim hlpstrng As String
		If iKeyCode = System.Windows.Forms.Keys.F1 Then
			' CInt is applied to LPNUM(Index).Text, so the label at the same index must hold
			' integer text.
			hlpstrng = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = " "
			fieldhlp.helpbox.Items.Add((hlpstrng))
			hlpstrng = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add((hlpstrng))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpwt.GetIndex(eventSender)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub


	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim Index As Short = lpwt.GetIndex(eventSender)
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub


	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim Lparct As Short
		' The current page is passed to sgetmilpar before the bounds test, so this call still
		' happens when there is no next page.
		Call sgetmilpar()
		Lparct = CInt(LPNUM(0).Text)
		' LPNUM(0) is the first LPAR number shown. For example, if the page starts at 1, Lparct
		' becomes 16. With mlpars = 20, sfillmilpar(16) runs; with mlpars = 15, the form beeps and
		' stays put.
		Lparct = Lparct + 15
		If Lparct > mlpars Then
			Beep()
			Exit Sub
		End If
		Call sfillmilpar(Lparct)
	End Sub


	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires both on the button being cleared and on the one being chosen.
		' Testing Checked counts only the newly selected button. Checked is resolved late-bound
		' because Option Strict is Off.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
End Class
