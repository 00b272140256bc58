' Event handlers for a screen of up to 15 LPAR rows. F1 on a field appends help lines to
' fieldhlp.helpbox and shows that dialog. Entering a weighting box colours it red and leaving
' restores blue. Edits set CHGSW to 1. Next saves the visible rows through sgetlparscr before
' moving the window 15 LPARs on, so edits are not lost when paging.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class lparscr
	Inherits System.Windows.Forms.Form

	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tstr As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
            tstr = "Field Name => LPAR OVERHEAD (%)"
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            tstr = " "
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            tstr = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            tstr = "Configuration Definition Screen will be reduced by this % when the simulator starts."
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            fieldhlp.ShowDialog()
        End If
	End Sub

	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		' OLE colours are BGR, so &HFF0000 is blue, matching the colour lpwt_Leave restores.
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim Index As Short = lpwt.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim Index As Short = lpwt.GetIndex(eventSender)
		' &HFF in OLE BGR order is red, marking the box being edited until lpwt_Leave resets it.
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = lpwt.GetIndex(eventSender)
		Dim tstr As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The LPAR number comes from the LPNUM label in the same row, so the help names the
            ' partition the box belongs to.
            tstr = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            tstr = " "
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            tstr = "Description => The Weighting Factor for this LPAR"
            fieldhlp.helpbox.Items.Add(CType(tstr, Object))
            fieldhlp.ShowDialog()
        End If
	End Sub
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpwt.GetIndex(eventSender)
		' Enter (13) is turned into 0 and marked handled, so pressing it in a weighting box does
		' nothing.
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim Index As Short = lpwt.GetIndex(eventSender)
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		' Saving first stores the current rows in the arrays before the screen is reloaded.
		Call sgetlparscr()
		Dim nextlp As Short = CShort(CInt(LPNUM(0).Text))
		' Pages move in steps of 15 from the first row's number, e.g. LPNUM(0)=1 gives 16; if
		' mlpars is 10, 16 > 10 beeps and the page stays.
		nextlp = CShort(nextlp + 15)
		If nextlp > mlpars Then
			Beep()
		Else
			Dim lpstart As Integer = nextlp
			Call sfilllparscr(lpstart)
		End If
	End Sub
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If Not eventSender.Checked Then Return
		Dim Index As Short = Option1.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	''' <summary>
	''' Copies the visible rows into the arrays indexed by LPAR number, starting at LPNUM(0).
	''' Non-numeric text in any field makes CDbl or CInt throw.
	''' </summary>
	Public Sub sgetlparscr()
		FLPAROH = CDbl(lpohper.Text)
		Dim lnum As Integer = CInt(LPNUM(0).Text)
		Dim I As Integer
		For I = 1 To 15
			' Rows are filled top down, so the first hidden row ends the page.
			If Not LPNUM(CShort(I - 1)).Visible Then Exit For
			NLCPU(lnum) = CDbl(LCPUNUM(CShort(I - 1)).Text)
			' A logical CPU count above NCPU is clamped, and the box is rewritten so the screen
			' shows the stored value.
			If NLCPU(lnum) > NCPU Then
				NLCPU(lnum) = NCPU
				LCPUNUM(CShort(I - 1)).Text = Str(NCPU)
			End If
			NWTS(lnum) = CDbl(lpwt(CShort(I - 1)).Text)
			FLMIPS(lnum) = CDbl(LPMIPS(CShort(I - 1)).Text)
			' A checked Option1 in the row is stored as "Y" and an unchecked one as "N".
			If Option1(CShort(I - 1)).Checked Then
                capsw(lnum) = "Y"
            Else
                capsw(lnum) = "N"
            End If
			lpname(lnum) = lpnm(CShort(I - 1)).Text
			lnum = lnum + 1
		Next
        screen1s_Form.numlpars.Text = VB6.Format(mlpars, "#0")
    End Sub

End Class
