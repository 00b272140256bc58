' Edits the per-LPAR table: up to 15 LPARs per page, taken from shared 1-based arrays indexed by
' LPAR number (zlpname, zNLCPU, zNWTS, zFLMIPS, zcapsw) with zmlpars as the count. sfillzlp fills
' and pages the rows. back_Click and lpdel_Click call sgetzlpscr before they read row state, then
' redraw through sfillzlp. sizeIt scales every control by the shared factors scrxa, scrya and
' fsize. Field handlers share one pattern: CHGSW is set on edits once Load has set initialized,
' the text turns red on focus and blue on leave, F1 fills the fieldhlp list and shows it, and
' Enter keystrokes are swallowed.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class zlparscr
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Goes back one page by starting the redraw 15 LPARs before the LPAR shown in the first row.
	''' For example, a page that starts at 16 goes back to 1, while a page that starts at 1 gives
	''' -14, so it beeps and stays.
	''' </summary>
	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		Call sgetzlpscr()
		Dim renter As Short
		renter = CInt(LPNUM(0).Text)
		renter = renter - 15
		If renter < 1 Then
			Beep()
			Exit Sub
		End If
		Call sfillzlp(renter)
	End Sub
	''' <summary>
	''' Must run only once per form instance, because each call multiplies the current sizes again.
	''' </summary>
	Sub sizeIt()
		Dim iter As Short
		Dim lpos As Short
		' Scales the seven headings by the same factors as the rows below them.
		For iter = 0 To 6
			label1(iter).Left = label1(iter).Left * scrxa
			label1(iter).Top = label1(iter).Top * scrya
			label1(iter).Height = label1(iter).Height * scrya
			label1(iter).Width = label1(iter).Width * scrxa
			label1(iter).Font = VB6.FontChangeSize(label1(iter).Font, fsize)
		Next iter
		' Tab order starts at 8 and takes ten stops per row (delete, repeat, number, name, LCPUs,
		' weight, multiply, MIPS, then the two cap options), so row 0 gets 8 to 17 and row 14 gets
		' 148 to 157; Picture1 gets no tab stop.
		lpos = 7
		For iter = 0 To 14
			lpdel(iter).Left = lpdel(iter).Left * scrxa
			lpdel(iter).Top = lpdel(iter).Top * scrya
			lpdel(iter).Height = lpdel(iter).Height * scrya
			lpdel(iter).Width = lpdel(iter).Width * scrxa
			lpdel(iter).Font = VB6.FontChangeSize(lpdel(iter).Font, fsize)
			ToolTip1.SetToolTip(lpdel(iter), "Select or press the Enter Key" & " to Delete LPAR #" & Str(iter + 1))
			lpos = lpos + 1
			lpdel(iter).TabIndex = lpos
			lprep(iter).Left = lprep(iter).Left * scrxa
			lprep(iter).Top = lprep(iter).Top * scrya
			lprep(iter).Height = lprep(iter).Height * scrya
			lprep(iter).Width = lprep(iter).Width * scrxa
			lprep(iter).Font = VB6.FontChangeSize(lprep(iter).Font, fsize)
			ToolTip1.SetToolTip(lprep(iter), "Select or press the Enter Key " & "to Repeat LPAR #" & Str(iter + 1))
			lpos = lpos + 1
			lprep(iter).TabIndex = lpos
			LPNUM(iter).Left = LPNUM(iter).Left * scrxa
			LPNUM(iter).Top = LPNUM(iter).Top * scrya
			LPNUM(iter).Height = LPNUM(iter).Height * scrya
			LPNUM(iter).Width = LPNUM(iter).Width * scrxa
			LPNUM(iter).Font = VB6.FontChangeSize(LPNUM(iter).Font, fsize)
			lpos = lpos + 1
			LPNUM(iter).TabIndex = lpos
			lpnm(iter).Left = lpnm(iter).Left * scrxa
			lpnm(iter).Top = lpnm(iter).Top * scrya
			lpnm(iter).Height = lpnm(iter).Height * scrya
			lpnm(iter).Width = lpnm(iter).Width * scrxa
			lpnm(iter).Font = VB6.FontChangeSize(lpnm(iter).Font, fsize)
			lpos = lpos + 1
			lpnm(iter).TabIndex = lpos
			LCPUNUM(iter).Left = LCPUNUM(iter).Left * scrxa
			LCPUNUM(iter).Top = LCPUNUM(iter).Top * scrya
			LCPUNUM(iter).Height = LCPUNUM(iter).Height * scrya
			LCPUNUM(iter).Width = LCPUNUM(iter).Width * scrxa
			LCPUNUM(iter).Font = VB6.FontChangeSize(LCPUNUM(iter).Font, fsize)
			lpos = lpos + 1
			LCPUNUM(iter).TabIndex = lpos
			lpwt(iter).Left = lpwt(iter).Left * scrxa
			lpwt(iter).Top = lpwt(iter).Top * scrya
			lpwt(iter).Height = lpwt(iter).Height * scrya
			lpwt(iter).Width = lpwt(iter).Width * scrxa
			lpwt(iter).Font = VB6.FontChangeSize(lpwt(iter).Font, fsize)
			lpos = lpos + 1
			lpwt(iter).TabIndex = lpos
			mult(iter).Left = mult(iter).Left * scrxa
			mult(iter).Top = mult(iter).Top * scrya
			mult(iter).Height = mult(iter).Height * scrya
			mult(iter).Width = mult(iter).Width * scrxa
			mult(iter).Font = VB6.FontChangeSize(mult(iter).Font, fsize)
			ToolTip1.SetToolTip(mult(iter), "Select or press the Enter Key " & "to Display Multiplication Screen for LPAR #" & Str(iter + 1))
			lpos = lpos + 1
			mult(iter).TabIndex = lpos
			LPMIPS(iter).Left = LPMIPS(iter).Left * scrxa
			LPMIPS(iter).Top = LPMIPS(iter).Top * scrya
			LPMIPS(iter).Height = LPMIPS(iter).Height * scrya
			LPMIPS(iter).Width = LPMIPS(iter).Width * scrxa
			LPMIPS(iter).Font = VB6.FontChangeSize(LPMIPS(iter).Font, fsize)
			lpos = lpos + 1
			LPMIPS(iter).TabIndex = lpos
			Picture1(iter).Left = Picture1(iter).Left * scrxa
			Picture1(iter).Top = Picture1(iter).Top * scrya
			Picture1(iter).Height = Picture1(iter).Height * scrya
			Picture1(iter).Width = Picture1(iter).Width * scrxa
			Picture1(iter).Font = VB6.FontChangeSize(Picture1(iter).Font, fsize)
			' The option buttons are converted from pixels to twips, scaled, and converted back,
			' while the other controls are multiplied directly.
			Option1(iter).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(iter).Left) * scrxa)
			Option1(iter).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(iter).Top) * scrya)
			Option1(iter).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(iter).Height) * scrya)
			Option1(iter).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(iter).Width) * scrxa)
			Option1(iter).Font = VB6.FontChangeSize(Option1(iter).Font, fsize)
			lpos = lpos + 1
			Option1(iter).TabIndex = lpos
			Option2(iter).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(iter).Left) * scrxa)
			Option2(iter).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(iter).Top) * scrya)
			Option2(iter).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(iter).Height) * scrya)
			Option2(iter).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(iter).Width) * scrxa)
			Option2(iter).Font = VB6.FontChangeSize(Option2(iter).Font, fsize)
			lpos = lpos + 1
			Option2(iter).TabIndex = lpos
		Next iter
		' The overhead field and the two paging buttons are single controls, so they are scaled
		' once, outside the row loop.
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
		Next_Renamed.Left = Next_Renamed.Left * scrxa
		Next_Renamed.Top = Next_Renamed.Top * scrya
		Next_Renamed.Height = Next_Renamed.Height * scrya
		Next_Renamed.Width = Next_Renamed.Width * scrxa
		Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, fsize)
		back.Left = back.Left * scrxa
		back.Top = back.Top * scrya
		back.Height = back.Height * scrya
		back.Width = back.Width * scrxa
		back.Font = VB6.FontChangeSize(back.Font, fsize)
	End Sub
	Private Sub zlparscr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Until this flag is set, the TextChanged handlers do not set CHGSW.
		initialized = True
	End Sub
	''' <summary>
	''' startw is the 1-based LPAR number shown in row 0; rows are filled from it until 15 rows are
	''' used or zmlpars is passed.
	''' </summary>
	Sub sfillzlp(ByRef startw As Integer)
		lpohper.Text = VB6.Format(zFLPAROH, "##0")
		Dim iter As Integer
		Dim zzi As Integer
		Dim twx As Integer
		' A zero count is raised to 1, so LPAR 1 is always listed.
		If zmlpars = 0 Then
			zmlpars = 1
		End If
		twx = startw - 1
		'twx starting lpar to display on screen this page.
		For iter = 1 To 15
			twx = twx + 1
			' On Exit For, iter holds the first unused row. For example, with zmlpars = 20 and
			' startw = 16, rows 1 to 5 show LPARs 16 to 20 and the loop exits with iter = 6.
			If twx > zmlpars Then Exit For
			'  keep from displaying non existant LPARS
			LPNUM(iter - 1).Text = Trim(Str(twx))
			lpnm(iter - 1).Text = zlpname(twx)
			LCPUNUM(iter - 1).Text = VB6.Format(zNLCPU(twx), "#0.00")
			lpwt(iter - 1).Text = VB6.Format(zNWTS(twx), "####0.0")
			LPMIPS(iter - 1).Text = VB6.Format(zFLMIPS(twx), "####0.00")
			' Only "Y" selects Option1; any other value, including empty, selects Option2.
			If zcapsw(twx) = "Y" Then
				Option1(iter - 1).Checked = True
			Else
				Option2(iter - 1).Checked = True
			End If
			LPNUM(iter - 1).Visible = True
			lpnm(iter - 1).Visible = True
			LCPUNUM(iter - 1).Visible = True
			lpwt(iter - 1).Visible = True
			' LPAR 1's MIPS field and multiply button are hidden; per its F1 help, its MIPS are
			' calculated by the model.
			If twx = 1 Then
				LPMIPS(iter - 1).Visible = False
				mult(iter - 1).Visible = False
			Else
				LPMIPS(iter - 1).Visible = True
				mult(iter - 1).Visible = True
			End If
			Picture1(iter - 1).Visible = True
			Option1(iter - 1).Visible = True
			Option2(iter - 1).Visible = True
			lprep(iter - 1).Visible = True
			lpdel(iter - 1).Visible = True
		Next iter
		' Continues from the row where filling stopped and hides the rest. After a full page iter
		' is 16, so this loop does nothing.
		For iter = iter To 15
			LPNUM(iter - 1).Visible = False
			LCPUNUM(iter - 1).Visible = False
			lpnm(iter - 1).Visible = False
			lpwt(iter - 1).Visible = False
			LPMIPS(iter - 1).Visible = False
			Picture1(iter - 1).Visible = False
			Option1(iter - 1).Visible = False
			Option2(iter - 1).Visible = False
			lprep(iter - 1).Visible = False
			mult(iter - 1).Visible = False
			lpdel(iter - 1).Visible = False
		Next iter
		' With 15 or fewer LPARs everything fits on one page, so both paging buttons are hidden.
		If zmlpars < 16 Then
			Next_Renamed.Visible = False
			back.Visible = False
		Else
			' zzi is the number of rows used on this page, so the buttons can be placed just below
			' the last name shown. For 20 LPARs starting at 16, zzi = 5 and the buttons sit under
			' lpnm(4).
			zzi = zmlpars - startw + 1
			'num last lpar on screen this page
			If zzi > 15 Then zzi = 15
			Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(zzi - 1).Top) + VB6.PixelsToTwipsY(lpnm(zzi - 1).Height))
			back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(zzi - 1).Top) + VB6.PixelsToTwipsY(lpnm(zzi - 1).Height))
			Next_Renamed.Visible = True
			back.Visible = True
			' On the first page only Next is enabled. On a page that reaches the last LPAR (startw
			' + 14 >= zmlpars, e.g. 16 + 14 = 30 >= 20) only Back is enabled. Otherwise both are.
			If startw = 1 Then
				Next_Renamed.Enabled = True
				back.Enabled = False
			ElseIf startw + 14 >= zmlpars Then
				Next_Renamed.Enabled = False
				back.Enabled = True
			Else
				Next_Renamed.Enabled = True
				back.Enabled = True
			End If
		End If
	End Sub

    Private Sub zlparscr_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' End stops the whole program when the form is closed for any reason except the MDI parent
        ' closing; in that one case this form's close is cancelled.
        If UnloadMode <> System.Windows.Forms.CloseReason.MdiFormClosing Then End
        eventArgs.Cancel = True
    End Sub

	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		' Any edit after Load marks the data as changed through the shared CHGSW flag.
		If initialized Then
			Dim Index As Short = LCPUNUM.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' OLE colours are BGR, so &HFF is red; Leave sets &HFF0000, which is blue.
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		' Turns on the parent window's edit menu item while an LCPU field has focus.
		mdistart.mnedit.Enabled = True
	End Sub
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim work As String
		Dim Index_Renamed As Short = LCPUNUM.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			' The heading shows the LPAR number read from the row's number field, not the row
			' index, so it is still correct on later pages.
			work = "Field Name => # OF LCPUs" & " - (LPAR #" & Str(CInt(LPNUM(Index_Renamed).Text)) & ")"
			fieldhlp.helpbox.Items.Add(work)
			work = " "
			fieldhlp.helpbox.Items.Add(work)
			work = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add(work)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' Enter becomes Chr(0) and is marked handled, so the key never reaches the text box.
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' A number above the CPU count on the configuration form is cut down to that count. Text
		' that is not numeric is left as it is.
		If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(zconfig_Form.numcpus.Text) Then
			LCPUNUM(Index).Text = VB6.Format(CDbl(zconfig_Form.numcpus.Text), "##.#0")
		End If
	End Sub
	Private Sub lpdel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpdel.Click
		Dim Index As Short = lpdel.GetIndex(eventSender)
		Dim ip As Short
		Dim cc As Short
		' The only LPAR cannot be deleted; the user just hears a beep.
		If zmlpars = 1 Then
			Beep()
			Exit Sub
		End If
		Call sgetzlpscr()
		' cc is the LPAR number of the clicked row, which is read after sgetzlpscr has run.
		cc = CInt(LPNUM(Index).Text)
		' Each later LPAR moves down one slot over the deleted one. The old last slot is not
		' cleared, but lies beyond the reduced count.
		For ip = cc To zmlpars - 1
			'shift all the lpars down
			zNLCPU(ip) = zNLCPU(ip + 1)
			zlpname(ip) = zlpname(ip + 1)
			zNWTS(ip) = zNWTS(ip + 1)
			zFLMIPS(ip) = zFLMIPS(ip + 1)
			zcapsw(ip) = zcapsw(ip + 1)
		Next ip
		zmlpars = zmlpars - 1
		' Keeps the LPAR count on the configuration form in step with zmlpars.
		zconfig_Form.numlpars.Text = VB6.Format(zmlpars, "#0")
		' Redraws from the same first LPAR. If the deletion emptied the last page, it steps back
		' 15. For example, with 16 LPARs, deleting 16 from the page that starts at 16 gives
		' zmlpars = 15, and the redraw starts at 1.
		cc = CInt(LPNUM(0).Text)
		If cc > zmlpars Then
			cc = cc - 15
		End If
		Call sfillzlp(cc)
	End Sub
	Private Sub lpdel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpdel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim work As String
		Dim Index_Renamed As Short = lpdel.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			work = "Field Name => Delete Pushbutton" & " - (LPAR #" & Str(CInt(LPNUM(Index_Renamed).Text)) & ")"
			fieldhlp.helpbox.Items.Add(work)
			work = " "
			fieldhlp.helpbox.Items.Add(work)
			work = "Description => Click or press enter to delete this LPAR"
			fieldhlp.helpbox.Items.Add(work)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		If initialized Then
			Dim Index As Short = LPMIPS.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		' Row 0 sets nothing on focus; any other row sets CHGSW as soon as it is entered, even
		' before an edit.
		If Index = 0 Then
		Else
			CHGSW = 1
		End If
	End Sub
    Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim work As String
        Dim Index_Renamed As Short = LPMIPS.GetIndex(eventSender)
        If KeyCode = Keys.F1 Then
            work = "Field Name => MIPS" & " - (LPAR #" & Str(CInt(LPNUM(Index_Renamed).Text)) & ")"
            fieldhlp.helpbox.Items.Add(work)
            work = " "
            fieldhlp.helpbox.Items.Add(work)
            work = "Description => The total amount of MIPS that represent the workloads " & _
                   "in this LPAR."
            fieldhlp.helpbox.Items.Add(work)
            ' This help text matches sfillzlp, which hides the MIPS field for LPAR 1.
            work = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
            fieldhlp.helpbox.Items.Add(work)
            work = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
            fieldhlp.helpbox.Items.Add(work)
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		' Enter is swallowed here in the same way as in LCPUNUM_KeyPress.
		If KeyAscii = 13 Then KeyAscii = 0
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
		If initialized Then
			Dim Index As Short = lpnm.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' This single overhead field, shown through sfillzlp as a whole-number percentage, sets the
	''' same CHGSW flag as the row fields.
	''' </summary>
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		If initialized Then
			CHGSW = 1
		End If
	End Sub
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim work As String
		If KeyCode = Keys.F1 Then
			work = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add(work)
			work = " "
			fieldhlp.helpbox.Items.Add(work)
			' Per this help text, the overhead percentage lowers the configuration MIPS when the
			' simulator starts.
			work = "Description => The % overhead due to running LPAR mode. " & "The MIPS specified on the"
			fieldhlp.helpbox.Items.Add(work)
			work = "Configuration Definition Screen will be reduced by this % " & "when the simulator starts."
			fieldhlp.helpbox.Items.Add(work)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
End Class
