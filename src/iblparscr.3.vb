' Event handlers for a form with indexed controls lpwt, LPNUM and Option1. Enter is swallowed in
' the lpwt boxes, and leaving one turns its text blue. Next calls sgetiblpscr, then moves the view
' 15 rows on through sfilliblp. Checking an option sets CHGSW.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class iblparscr
	Inherits System.Windows.Forms.Form

	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpwt.GetIndex(eventSender)
		' Return becomes 0, so Chr(0) is written back and the key is marked handled. Other keys
		' pass through unchanged.
		If (KeyAscii = System.Windows.Forms.Keys.Return) Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim Index As Short = lpwt.GetIndex(eventSender)
		' FromOle reads &HFF0000 in BGR order, so the colour is blue.
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim lnum As Integer
		' sgetiblpscr runs before the bounds check, so it sees the rows on screen even when the
		' page does not move.
		Call sgetiblpscr()
		lnum = LPNUM(0).Text
		' With Option Strict Off, non-numeric text throws here. If the first row shows 16, lnum is
		' 31; with imlpars at 30 it beeps.
		lnum = lnum + 15
		If lnum > imlpars Then
			Beep()
		Else
			Call sfilliblp(lnum)
		End If
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Only an option turning on sets CHGSW. Unchecking leaves the flag as it is.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
End Class
