' Edits a paged list of LPAR definitions. Each page shows 15 rows, and row values are kept in
' arrays (NLCPU, lpname, NWTS, FLMIPS, capsw) indexed by LPAR number, with mlpars as the current
' count. Paging, delete and repeat handlers follow the same order: they call sgetscreen3, then
' change the arrays or count, then call sfillscr3 with the LPAR number of the first row to show.
' The shared initialized flag gates the TextChanged handlers, which set the shared chgsw flag to 1
' once sizeIt has run. Focus handlers recolour each field, and F1 fills fieldhlp.helpbox with help
' lines and shows it modally.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class screen3s
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Pages back one screen of 15 rows. LPNUM(0) holds the LPAR number shown on the first row, and
	''' its text converts implicitly to Short because Option Strict is off.
	''' </summary>
	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		Dim tlp As Short
		sgetscreen3()
		tlp = LPNUM(0).Text
		' With 16 on the first row, tlp becomes 1 and the first page is redrawn. With 1 on the
		' first row, tlp becomes -14, so the handler only beeps.
		tlp = tlp - 15
		If tlp < 1 Then
			Beep()
		Else
			sfillscr3(tlp)
		End If
	End Sub
	''' <summary>
	''' Scales the layout from its current geometry by scrxa horizontally and scrya vertically, and
	''' sets fonts to fsize. A second call would scale the already scaled values again.
	''' </summary>
	Public Sub sizeIt()
		' This is set before any scaling, so every TextChanged event after this point marks the
		' screen as changed through chgsw.
		initialized = True
		Dim entry, l As Short
		For entry = 0 To 6
			label1(entry).Left = label1(entry).Left * scrxa
			label1(entry).Top = label1(entry).Top * scrya
			label1(entry).Height = label1(entry).Height * scrya
			label1(entry).Width = label1(entry).Width * scrxa
			label1(entry).Font = VB6.FontChangeSize(label1(entry).Font, fsize)
		Next entry
		' Tab order starts after the seven labels. Each row takes 11 consecutive indices, from
		' lpdel to Option2, so row 0 uses 8 to 18 and row 1 uses 19 to 29.
		l = 7
		For entry = 0 To 14
			lpdel(entry).Left = lpdel(entry).Left * scrxa
			lpdel(entry).Top = lpdel(entry).Top * scrya
			lpdel(entry).Height = lpdel(entry).Height * scrya
			lpdel(entry).Width = lpdel(entry).Width * scrxa
			lpdel(entry).Font = VB6.FontChangeSize(lpdel(entry).Font, fsize)
			ToolTip1.SetToolTip(lpdel(entry), "Select or press the Enter Key to Delete LPAR #" & Str(entry + 1))
			l = l + 1
			lpdel(entry).TabIndex = l
			lprep(entry).Left = lprep(entry).Left * scrxa
			lprep(entry).Top = lprep(entry).Top * scrya
			lprep(entry).Height = lprep(entry).Height * scrya
			lprep(entry).Width = lprep(entry).Width * scrxa
			lprep(entry).Font = VB6.FontChangeSize(lprep(entry).Font, fsize)
			ToolTip1.SetToolTip(lprep(entry), "Select or press the Enter Key to Repeat LPAR #" & Str(entry + 1))
			l = l + 1
			lprep(entry).TabIndex = l
			lpsel(entry).Left = lpsel(entry).Left * scrxa
			lpsel(entry).Top = lpsel(entry).Top * scrya
			lpsel(entry).Height = lpsel(entry).Height * scrya
			lpsel(entry).Width = lpsel(entry).Width * scrxa
			lpsel(entry).Font = VB6.FontChangeSize(lpsel(entry).Font, fsize)
			ToolTip1.SetToolTip(lpsel(entry), "Select or press the Enter Key to Select LPAR #" & Str(entry + 1))
			l = l + 1
			lpsel(entry).TabIndex = l
			LPNUM(entry).Left = LPNUM(entry).Left * scrxa
			LPNUM(entry).Top = LPNUM(entry).Top * scrya
			LPNUM(entry).Height = LPNUM(entry).Height * scrya
			LPNUM(entry).Width = LPNUM(entry).Width * scrxa
			LPNUM(entry).Font = VB6.FontChangeSize(LPNUM(entry).Font, fsize)
			l = l + 1
			LPNUM(entry).TabIndex = l
			lpnm(entry).Left = lpnm(entry).Left * scrxa
			lpnm(entry).Top = lpnm(entry).Top * scrya
			lpnm(entry).Height = lpnm(entry).Height * scrya
			lpnm(entry).Width = lpnm(entry).Width * scrxa
			lpnm(entry).Font = VB6.FontChangeSize(lpnm(entry).Font, fsize)
			l = l + 1
			lpnm(entry).TabIndex = l
			LCPUNUM(entry).Left = LCPUNUM(entry).Left * scrxa
			LCPUNUM(entry).Top = LCPUNUM(entry).Top * scrya
			LCPUNUM(entry).Height = LCPUNUM(entry).Height * scrya
			LCPUNUM(entry).Width = LCPUNUM(entry).Width * scrxa
			LCPUNUM(entry).Font = VB6.FontChangeSize(LCPUNUM(entry).Font, fsize)
			l = l + 1
			LCPUNUM(entry).TabIndex = l
			lpwt(entry).Left = lpwt(entry).Left * scrxa
			lpwt(entry).Top = lpwt(entry).Top * scrya
			lpwt(entry).Height = lpwt(entry).Height * scrya
			lpwt(entry).Width = lpwt(entry).Width * scrxa
			lpwt(entry).Font = VB6.FontChangeSize(lpwt(entry).Font, fsize)
			l = l + 1
			lpwt(entry).TabIndex = l
			mult(entry).Left = mult(entry).Left * scrxa
			mult(entry).Top = mult(entry).Top * scrya
			mult(entry).Height = mult(entry).Height * scrya
			mult(entry).Width = mult(entry).Width * scrxa
			mult(entry).Font = VB6.FontChangeSize(mult(entry).Font, fsize)
			ToolTip1.SetToolTip(mult(entry), "Select or press the Enter Key to Display Multiplication Screen for LPAR #" & Str(entry + 1))
			l = l + 1
			mult(entry).TabIndex = l
			LPMIPS(entry).Left = LPMIPS(entry).Left * scrxa
			LPMIPS(entry).Top = LPMIPS(entry).Top * scrya
			LPMIPS(entry).Height = LPMIPS(entry).Height * scrya
			LPMIPS(entry).Width = LPMIPS(entry).Width * scrxa
			LPMIPS(entry).Font = VB6.FontChangeSize(LPMIPS(entry).Font, fsize)
			l = l + 1
			LPMIPS(entry).TabIndex = l
			' Picture1 is scaled like the other row controls but gets no TabIndex here, so l does
			' not advance for it.
			Picture1(entry).Left = Picture1(entry).Left * scrxa
			Picture1(entry).Top = Picture1(entry).Top * scrya
			Picture1(entry).Height = Picture1(entry).Height * scrya
			Picture1(entry).Width = Picture1(entry).Width * scrxa
			Picture1(entry).Font = VB6.FontChangeSize(Picture1(entry).Font, fsize)
			' Option1, Option2, back and Next_Renamed have their pixel geometry converted to
			' twips, scaled, then converted back to pixels. The other controls are multiplied
			' directly.
			Option1(entry).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(entry).Left) * scrxa)
			Option1(entry).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(entry).Top) * scrya)
			Option1(entry).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(entry).Height) * scrya)
			Option1(entry).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(entry).Width) * scrxa)
			Option1(entry).Font = VB6.FontChangeSize(Option1(entry).Font, fsize)
			l = l + 1
			Option1(entry).TabIndex = l
			Option2(entry).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(entry).Left) * scrxa)
			Option2(entry).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(entry).Top) * scrya)
			Option2(entry).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(entry).Height) * scrya)
			Option2(entry).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(entry).Width) * scrxa)
			Option2(entry).Font = VB6.FontChangeSize(Option2(entry).Font, fsize)
			l = l + 1
			Option2(entry).TabIndex = l
		Next entry
		' lpohper is a single control, not an indexed array, so it is scaled once outside the row
		' loop.
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
		back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Left) * scrxa)
		back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Top) * scrya)
		back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Height) * scrya)
		back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Width) * scrxa)
		back.Font = VB6.FontChangeSize(back.Font, fsize)
		Next_Renamed.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Left) * scrxa)
		Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Top) * scrya)
		Next_Renamed.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Height) * scrya)
		Next_Renamed.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Width) * scrxa)
		Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, fsize)
	End Sub
	Private Sub screen3s_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	End Sub
	''' <summary>
	''' For any close reason except the MDI parent closing, End stops the whole application. When
	''' the parent is closing, this form's own close is cancelled instead.
	''' </summary>
	Private Sub screen3s_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		If UnloadMode <> System.Windows.Forms.CloseReason.MdiFormClosing Then End
		eventArgs.Cancel = True
	End Sub
	''' <summary>
	''' The Index value is not used; the event only sets the shared chgsw flag.
	''' </summary>
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		If initialized = False Then
			Exit Sub
		End If
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		chgsw = 1
	End Sub
	''' <summary>
	''' FromOle reads colours as BGR, so &amp;HFF&amp; is red while the field has focus. The Leave
	''' handler sets &amp;HFF0000, which is blue.
	''' </summary>
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
		' Only the logical CPU field enables the parent's mnedit menu item on entry, and nothing
		' in this form disables it again.
		mdistart.mnedit.Enabled = True
	End Sub
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tMsg As String
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' The help lines are added to fieldhlp.helpbox and the dialog is shown
		' modally.
		If KeyCode = Keys.F1 Then
			' Str puts a leading space before a positive number, so LPAR 3 appears as "LPAR # 3".
			tMsg = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = " "
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add(tMsg)
			fieldhlp.ShowDialog()
		End If
	End Sub
	''' <summary>
	''' Enter (13) is turned into character 0 and marked Handled, so it never reaches the text box.
	''' Every other key is passed back unchanged.
	''' </summary>
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' Caps the logical CPU count at the CPU count on screen1s_Form, formatted as "##.#0" (8
		' shows as "8.00"). A blank or non-numeric entry here is left as it is. CDbl raises an
		' error if the CPU count box on screen1s_Form is blank or not numeric.
		If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(screen1s_Form.numcpus.Text) Then
			LCPUNUM(Index).Text = VB6.Format(CDbl(screen1s_Form.numcpus.Text), "##.#0")
		End If
	End Sub
	''' <summary>
	''' Removes the LPAR on the clicked row by shifting later entries down one place in all five
	''' arrays, then redraws the screen.
	''' </summary>
	Private Sub lpdel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpdel.Click
		Dim Index As Short = lpdel.GetIndex(eventSender)
		Dim lll As Short
		Dim tlp As Short
		Dim lpc As Short
		' At least one LPAR must remain, so deleting the only one just beeps.
		If mlpars = 1 Then
			Beep()
			Exit Sub
		End If
		sgetscreen3()
		lpc = LPNUM(Index).Text
		' With mlpars = 5 and LPAR 3 deleted, slot 3 takes slot 4 and slot 4 takes slot 5, then
		' mlpars becomes 4. Slot 5 keeps its old values. Deleting the last LPAR skips the loop and
		' only lowers the count.
		For lll = lpc To mlpars - 1
			NLCPU(lll) = NLCPU(lll + 1)
			lpname(lll) = lpname(lll + 1)
			NWTS(lll) = NWTS(lll + 1)
			FLMIPS(lll) = FLMIPS(lll + 1)
			capsw(lll) = capsw(lll + 1)
		Next lll
		mlpars = mlpars - 1
		' The count on screen1s_Form is kept in step with mlpars after every delete or repeat.
		screen1s_Form.numlpars.Text = VB6.Format(mlpars, "#0")
		' If the page now starts past the last LPAR, it moves back 15. For example, a page
		' starting at 16 with mlpars dropping from 16 to 15 redraws from 1.
		tlp = LPNUM(0).Text
		If tlp > mlpars Then
			tlp = tlp - 15
		End If
		sfillscr3(tlp)
	End Sub
	Private Sub lpdel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpdel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tMsg As String
		Dim Index As Short = lpdel.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			tMsg = "Field Name => Delete Pushbutton - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = " "
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Description => Click or press enter to delete this LPAR"
			fieldhlp.helpbox.Items.Add(tMsg)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		If initialized = False Then
			Exit Sub
		End If
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		chgsw = 1
	End Sub
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
		If Index = 0 Then
		Else
		End If
	End Sub
	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tMsg As String
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			tMsg = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = " "
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Description => The total amount of MIPS that represent the workloads in this LPAR."
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "MIPS can only be entered for LPARS # 2 thru 30. The model always runs as"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
			fieldhlp.helpbox.Items.Add(tMsg)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
		If initialized = False Then
			Exit Sub
		End If
		Dim Index As Short = lpnm.GetIndex(eventSender)
		chgsw = 1
	End Sub
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	Private Sub lpnm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpnm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tMsg As String
		Dim Index As Short = lpnm.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			' Unlike the other help titles, this one uses the LPNUM text as it is, with no Str or
			' CInt conversion, so no leading space is added.
			tMsg = "Field Name =>LPAR Name - (LPAR #" & LPNUM(Index).Text & ")"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = " "
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Description => Name Assigned to this LPAR"
			fieldhlp.helpbox.Items.Add(tMsg)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpnm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpnm.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpnm.GetIndex(eventSender)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' lpohper is not indexed, so any change goes straight to the shared chgsw flag once
	''' initialized is set.
	''' </summary>
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		If initialized = False Then
			Exit Sub
		End If
		chgsw = 1
	End Sub
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim tMsg As String
		If KeyCode = Keys.F1 Then
			tMsg = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = " "
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add(tMsg)
			tMsg = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add(tMsg)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Inserts a copy of the clicked row's LPAR directly after it, moving all later LPARs up one
	''' place.
	''' </summary>
	Private Sub lprep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lprep.Click
		Dim Index As Short = lprep.GetIndex(eventSender)
		Dim tlp, i, fr As Short
		Dim lll As Integer
		' The count is capped at 60. Below that cap the copy can write up to index mlpars + 1, so
		' the arrays must reach index 60.
		If mlpars = 60 Then
			Beep()
			Exit Sub
		End If
		sgetscreen3()
		tlp = LPNUM(Index).Text
		fr = mlpars + 1
		' The loop runs from the top down so no entry is overwritten before it is moved. With
		' mlpars = 4 and LPAR 2 repeated, fr = 5: slot 5 takes slot 4 and slot 4 takes slot 3. The
		' loop is empty when the last LPAR is repeated.
		For i = fr To tlp + 2 Step -1
			NLCPU(i) = NLCPU(i - 1)
			lpname(i) = lpname(i - 1)
			NWTS(i) = NWTS(i - 1)
			FLMIPS(i) = FLMIPS(i - 1)
			capsw(i) = capsw(i - 1)
		Next i
		' Slot tlp + 1 is freed by the shift and receives the duplicate. In the example, slot 3
		' becomes a copy of slot 2.
		NLCPU(tlp + 1) = NLCPU(tlp)
		lpname(tlp + 1) = lpname(tlp)
		NWTS(tlp + 1) = NWTS(tlp)
		FLMIPS(tlp + 1) = FLMIPS(tlp)
		capsw(tlp + 1) = capsw(tlp)
		mlpars = mlpars + 1
		screen1s_Form.numlpars.Text = VB6.Format(mlpars, "#0")
		' The same page is redrawn from its current first row, so the new copy appears right after
		' its source when both are on the page.
		lll = LPNUM(0).Text
		sfillscr3(lll)
	End Sub
End Class
