' Shows the LPAR table in pages of 15 rows, reading from and writing to the shared 1-based arrays
' iNLCPU, ilpname, iNWTS, iFLMIPS and icapsw, with imlpars as the count. sfillilp draws the page
' whose top row is a given LPAR number and sets the Next and Back buttons; back_Click and
' lpdel_Click call MODULEM.sgetilpscr first and then redraw through sfillilp. sizeIt scales the
' controls and sets tab order, and Load sets initialized. After that, text changes set the shared
' CHGSW flag. Per-field handlers colour the focused box, show F1 help through fieldhlp, and
' suppress the Enter key.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class ilparscr
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The page start is read from the LPAR number in the top row and moved back 15; for example, a
    ''' page showing LPARs 16 to 30 goes back to start 1. A result below 1 means the first page is
    ''' already shown, so it only beeps.
    ''' </summary>
    Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		Dim i As Integer
        Call MODULEM.sgetilpscr()
		i = CInt(CDbl(LPNUM(0).Text))
		i = i - 15
		If i < 1 Then
			Beep()
		Else
            Call sfillilp(i)
		End If
	End Sub
	
	''' <summary>
	''' Scales each control's position and size by scrxa and scrya and its font to fsize. It works
	''' on current values, so a second call scales again on top of the first. Tab order is set in
	''' the same pass: each row takes ten consecutive indexes in the order delete, repeat, number,
	''' name, LCPU count, weight, multiply, MIPS, Option1, Option2.
	''' </summary>
	Public Sub sizeIt()
		Dim n As Integer
		Dim setFocus As Integer
		
		For n = 0 To 6
			label1(n).Left = label1(n).Left * scrxa
			label1(n).Top = label1(n).Top * scrya
			label1(n).Height = label1(n).Height * scrya
			label1(n).Width = label1(n).Width * scrxa
			label1(n).Font = VB6.FontChangeSize(label1(n).Font, fsize)
		Next n
		
		' setFocus starts at 7 and is incremented before each assignment, so row 0 gets tab
		' indexes 8 to 17, row 1 starts at 18, and row 14 ends at 157.
		setFocus = 7
		For n = 0 To 14
			lpdel(n).Left = lpdel(n).Left * scrxa
			lpdel(n).Top = lpdel(n).Top * scrya
			lpdel(n).Height = lpdel(n).Height * scrya
			lpdel(n).Width = lpdel(n).Width * scrxa
			lpdel(n).Font = VB6.FontChangeSize(lpdel(n).Font, fsize)
			ToolTip1.SetToolTip(lpdel(n), "Select or press the Enter Key to Delete LPAR #" & Str(n + 1))
			setFocus = setFocus + 1
			lpdel(n).TabIndex = setFocus
			lprep(n).Left = lprep(n).Left * scrxa
			lprep(n).Top = lprep(n).Top * scrya
			lprep(n).Height = lprep(n).Height * scrya
			lprep(n).Width = lprep(n).Width * scrxa
			lprep(n).Font = VB6.FontChangeSize(lprep(n).Font, fsize)
			ToolTip1.SetToolTip(lprep(n), "Select or press the Enter Key to Repeat LPAR #" & Str(n + 1))
			setFocus = setFocus + 1
			lprep(n).TabIndex = setFocus
			LPNUM(n).Left = LPNUM(n).Left * scrxa
			LPNUM(n).Top = LPNUM(n).Top * scrya
			LPNUM(n).Height = LPNUM(n).Height * scrya
			LPNUM(n).Width = LPNUM(n).Width * scrxa
			LPNUM(n).Font = VB6.FontChangeSize(LPNUM(n).Font, fsize)
			setFocus = setFocus + 1
			LPNUM(n).TabIndex = setFocus
			lpnm(n).Left = lpnm(n).Left * scrxa
			lpnm(n).Top = lpnm(n).Top * scrya
			lpnm(n).Height = lpnm(n).Height * scrya
			lpnm(n).Width = lpnm(n).Width * scrxa
			lpnm(n).Font = VB6.FontChangeSize(lpnm(n).Font, fsize)
			setFocus = setFocus + 1
			lpnm(n).TabIndex = setFocus
			LCPUNUM(n).Left = LCPUNUM(n).Left * scrxa
			LCPUNUM(n).Top = LCPUNUM(n).Top * scrya
			LCPUNUM(n).Height = LCPUNUM(n).Height * scrya
			LCPUNUM(n).Width = LCPUNUM(n).Width * scrxa
			LCPUNUM(n).Font = VB6.FontChangeSize(LCPUNUM(n).Font, fsize)
			setFocus = setFocus + 1
			LCPUNUM(n).TabIndex = setFocus
			lpwt(n).Left = lpwt(n).Left * scrxa
			lpwt(n).Top = lpwt(n).Top * scrya
			lpwt(n).Height = lpwt(n).Height * scrya
			lpwt(n).Width = lpwt(n).Width * scrxa
			lpwt(n).Font = VB6.FontChangeSize(lpwt(n).Font, fsize)
			setFocus = setFocus + 1
			lpwt(n).TabIndex = setFocus
			mult(n).Left = mult(n).Left * scrxa
			mult(n).Top = mult(n).Top * scrya
			mult(n).Height = mult(n).Height * scrya
			mult(n).Width = mult(n).Width * scrxa
			mult(n).Font = VB6.FontChangeSize(mult(n).Font, fsize)
			ToolTip1.SetToolTip(mult(n), "Select or press the Enter Key to Display Multiplication Screen for LPAR #" & Str(n + 1))
			setFocus = setFocus + 1
			mult(n).TabIndex = setFocus
			LPMIPS(n).Left = LPMIPS(n).Left * scrxa
			LPMIPS(n).Top = LPMIPS(n).Top * scrya
			LPMIPS(n).Height = LPMIPS(n).Height * scrya
			LPMIPS(n).Width = LPMIPS(n).Width * scrxa
			LPMIPS(n).Font = VB6.FontChangeSize(LPMIPS(n).Font, fsize)
			setFocus = setFocus + 1
			LPMIPS(n).TabIndex = setFocus
			' Picture1 is scaled but given no tab index, so it stays out of the numbered sequence.
			Picture1(n).Left = Picture1(n).Left * scrxa
			Picture1(n).Top = Picture1(n).Top * scrya
			Picture1(n).Height = Picture1(n).Height * scrya
			Picture1(n).Width = Picture1(n).Width * scrxa
			Picture1(n).Font = VB6.FontChangeSize(Picture1(n).Font, fsize)
			' Option1 and Option2 positions are converted from pixels to twips, scaled, and
			' converted back, while the other controls are multiplied directly.
			Option1(n).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(n).Left) * scrxa)
			Option1(n).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(n).Top) * scrya)
			Option1(n).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(n).Height) * scrya)
			Option1(n).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(n).Width) * scrxa)
			Option1(n).Font = VB6.FontChangeSize(Option1(n).Font, fsize)
			setFocus = setFocus + 1
			Option1(n).TabIndex = setFocus
			Option2(n).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(n).Left) * scrxa)
			Option2(n).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(n).Top) * scrya)
			Option2(n).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(n).Height) * scrya)
			Option2(n).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(n).Width) * scrxa)
			Option2(n).Font = VB6.FontChangeSize(Option2(n).Font, fsize)
			setFocus = setFocus + 1
			Option2(n).TabIndex = setFocus
		Next n
		' lpohper, Next_Renamed and back are single controls outside the row arrays and get no tab
		' index here.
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
	
	''' <summary>
	''' initialized gates the TextChanged handlers, so text set before Load leaves CHGSW alone;
	''' after this, any text change, including one made by sfillilp, sets it.
	''' </summary>
	Private Sub ilparscr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		initialized = True
	End Sub
	
	'****************************************************************
	'* SUBROUTINE: sfillilp                                         *
	'* CHANGED:                                                     *
	'* FUCTION  : Formats and populates the MLP screen.             *
	'****************************************************************
	Public Sub sfillilp(ByRef startw As Integer)
		' startw is the LPAR number shown in the top row, and screen row i shows LPAR startw + i -
		' 1; startw itself is not changed.
		Dim i As Integer
		Dim x As Integer
		Dim y As Integer
		'Initialize the screen
		lpohper.Text = VB6.Format(iFLPAROH, "##0")
		' A count of 0 is raised to 1, so LPAR 1 is always shown and the paging arithmetic below
		' never works with zero.
		If imlpars = 0 Then imlpars = 1
		y = startw - 1
		For i = 1 To 15 'There are total of 15 scr lines to be filled
			y = y + 1
			' Stops when the LPARs run out; if all 15 rows fill, i ends at 16. Example: 20 LPARs
			' from start 16 fills rows 1 to 5 and leaves i at 6.
			If y > imlpars Then Exit For
			LPNUM(i - 1).Text = Trim(Str(y))
			lpnm(i - 1).Text = ilpname(y)
			'UPGRADE_WARNING: Format has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36F-6DDB0F5B2EEE"'
			LCPUNUM(i - 1).Text = VB6.Format(iNLCPU(y), "#0.00")
			'UPGRADE_WARNING: Format has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36F-6DDB0F5B2EEE"'
			lpwt(i - 1).Text = VB6.Format(iNWTS(y), "####0.0")
			'UPGRADE_WARNING: Format has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36F-6DDB0F5B2EEE"'
			LPMIPS(i - 1).Text = VB6.Format(iFLMIPS(y), "####0.00")
			' icapsw "Y" selects Option1; any other value, empty included, selects Option2.
			If icapsw(y) = "Y" Then
				Option1(i - 1).Checked = True
			Else
				Option2(i - 1).Checked = True
			End If
            LPNUM(i - 1).Visible = True
            lpnm(i - 1).Visible = True
            LCPUNUM(i - 1).Visible = True
            lpwt(i - 1).Visible = True
			' LPAR 1 gets no MIPS box or multiply button; its help text says the model runs as
			' LPAR 1 and calculates its own MIPS.
			If y = 1 Then
                LPMIPS(i - 1).Visible = False
                mult(i - 1).Visible = False
			Else
                LPMIPS(i - 1).Visible = True
                mult(i - 1).Visible = True
			End If
            Picture1(i - 1).Visible = True
            Option1(i - 1).Visible = True
            Option2(i - 1).Visible = True
            lprep(i - 1).Visible = True
            lpdel(i - 1).Visible = True
		Next i
		' Hides rows from the first unfilled one through 15; with i at 16 the loop does nothing.
		' In the example above, rows 6 to 15 are hidden.
		x = i
		For i = x To 15
            LPNUM(i - 1).Visible = False
            LCPUNUM(i - 1).Visible = False
            lpnm(i - 1).Visible = False
            lpwt(i - 1).Visible = False
            LPMIPS(i - 1).Visible = False
            Picture1(i - 1).Visible = False
            Option1(i - 1).Visible = False
            Option2(i - 1).Visible = False
            lprep(i - 1).Visible = False
            mult(i - 1).Visible = False
            lpdel(i - 1).Visible = False
        Next i
		' Up to 15 LPARs fit on one page, so no paging buttons are shown.
		If imlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
        Else
			' x is the number of rows on this page, capped at 15, and both buttons move to just
			' below that row's name box. For 20 LPARs from start 16, x is 5 and they sit under row
			' 5.
			x = imlpars - startw + 1
			If x > 15 Then x = 15
            Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(x - 1).Top) + VB6.PixelsToTwipsY(lpnm(x - 1).Height))
            back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(x - 1).Top) + VB6.PixelsToTwipsY(lpnm(x - 1).Height))
            Next_Renamed.Visible = True
            back.Visible = True
            ' The first page can only go forward. A page whose 15 rows reach the last LPAR (startw
            ' + 14 >= imlpars, e.g. 16 + 14 = 30 >= 20) can only go back. Any page between allows
            ' both.
            If startw = 1 Then
                Next_Renamed.Enabled = True
                back.Enabled = False
			Else
				If startw + 14 >= imlpars Then
                    Next_Renamed.Enabled = False
                    back.Enabled = True
				Else
                    Next_Renamed.Enabled = True
                    back.Enabled = True
				End If
			End If
		End If
    End Sub
	
    'UPGRADE_ISSUE: Event parameter UnLoadMode was not upgraded. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="FBCEF6E5-AAB4-475C-97B9-5FCF1F261F46"'
    Private Sub ilparscr_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Closing this screen ends the whole program with End. When the main window closes, its own
		' FormClosing asks to save and ends the program, so this screen only holds the close.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		If UnloadMode <> System.Windows.Forms.CloseReason.MdiFormClosing Then End
		eventArgs.Cancel = True
	End Sub
	
	''' <summary>
	''' After Load, a change to any LCPU count box marks the data as changed through CHGSW.
	''' </summary>
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
        If initialized Then
            Dim index As Short = LCPUNUM.GetIndex(eventSender)
            CHGSW = 1
        End If
    End Sub
	
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' OLE colour &HFF is red and &HFF0000, set on Leave, is blue, so the box being edited
		' shows red. Entering also enables mnedit on mdistart.
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
		mdistart.mnedit.Enabled = True
	End Sub
	
	''' <summary>
	''' F1 adds three lines to fieldhlp's helpbox list and shows it modally. The first line names
	''' the LPAR from this row's LPNUM text, and CInt raises an exception if that text isn't
	''' numeric.
	''' </summary>
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim fldname As String
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' Str adds a leading space to positive numbers, so the text reads
		' "LPAR # 3".
		If KeyCode = Keys.F1 Then 'Handle the Help Request
			'HELP CONTEXT ID 20015
			fldname = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((fldname))
			fldname = " "
			fieldhlp.helpbox.Items.Add((fldname))
			fldname = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add((fldname))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' Enter becomes character 0 and is marked handled, so it never reaches the box; every
		' other key passes through unchanged.
		If KeyAscii = 13 Then KeyAscii = 0 'Ignore the Enter Key
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' The CPU count is clamped to the configured number of CPUs; for example, 12 entered
		' against 8 CPUs becomes 8. A non-numeric CPU count is left as typed, and the configured
		' CPUs box must hold numeric text, because CDbl raises an exception otherwise.
		If IsNumeric(LCPUNUM(index).Text) AndAlso CDbl(LCPUNUM(index).Text) > CDbl(iconfig_Form.numcpus.Text) Then LCPUNUM(index).Text = VB6.Format(CDbl(iconfig_Form.numcpus.Text), "##.#0")
	End Sub
	
	''' <summary>
	''' Deletes this row's LPAR by shifting every later entry of the five shared arrays down one
	''' place and reducing imlpars. For example, with 5 LPARs, deleting 3 copies 4 into 3 and 5 into
	''' 4, leaving 4. The last slot keeps its old values but lies past the new count.
	''' </summary>
	Private Sub lpdel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpdel.Click
		Dim idx As Short = lpdel.GetIndex(eventSender)
		Dim e As Integer
		Dim j As Integer
        Dim u As Integer
        Dim strt As Integer
		
		' With only one LPAR left, nothing is deleted.
		If imlpars = 1 Then
			Beep()
			Exit Sub
		End If
		
        ' sgetilpscr runs before the row's LPAR number is read and the arrays are shifted, in the
        ' same order as back_Click.
        Call MODULEM.sgetilpscr()
		j = CInt(LPNUM(idx).Text)
		
		' Deleting the last LPAR (j = imlpars) runs no iterations; only the count drops.
		For e = j To imlpars - 1
			iNLCPU(e) = iNLCPU(e + 1)
			ilpname(e) = ilpname(e + 1)
			iNWTS(e) = iNWTS(e + 1)
			iFLMIPS(e) = iFLMIPS(e + 1)
			icapsw(e) = icapsw(e + 1)
		Next e
		
		imlpars = imlpars - 1
		
		' The configuration screen's LPAR count is kept in step with imlpars.
		iconfig_Form.numlpars.Text = VB6.Format(imlpars, "#0")
		
		' The current page is redrawn from its top LPAR; if that LPAR no longer exists, the view
		' goes back 15. For example, deleting LPAR 16, alone on page two of 16, leaves 15 and
		' redraws from 1.
		u = CInt(LPNUM(0).Text)
		If u > imlpars Then u = u - 15
        strt = u
        sfillilp(strt)
	End Sub
	
	''' <summary>
	''' Same F1 help pattern as LCPUNUM_KeyDown, describing the delete button for this row's LPAR.
	''' </summary>
	Private Sub lpdel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpdel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim fldname As String
		Dim index As Short = lpdel.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then 'Handle the Help Request
			'HELP CONTEXT ID 20020
			fldname = "Field Name => Delete Pushbutton - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((fldname))
			fldname = " "
			fieldhlp.helpbox.Items.Add((fldname))
			fldname = "Description => Click or press enter to delete this LPAR"
			fieldhlp.helpbox.Items.Add((fldname))
			fieldhlp.ShowDialog()
		End If
	End Sub

	''' <summary>
	''' After Load, a change to any MIPS box sets CHGSW.
	''' </summary>
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
        If initialized Then
            Dim index As Short = LPMIPS.GetIndex(eventSender)
            CHGSW = 1
        End If
    End Sub
	
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
		' index is the screen row, not the LPAR number. Entering row 0 only recolours it, while
		' any other row sets CHGSW on entry, before anything is typed.
		If index = 0 Then Exit Sub
        CHGSW = 1
    End Sub
	
	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim fldname As String
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' The five help lines include the rule that MIPS are entered only for LPARs after the
		' first.
		If KeyCode = Keys.F1 Then 'Handle the Help Request
			'HELP CONTEXT ID 20036
			fldname = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((fldname))
			fldname = " "
			fieldhlp.helpbox.Items.Add((fldname))
            fldname = "Description => The total amount of MIPS that represent the workloads in this LPAR."
            fieldhlp.helpbox.Items.Add((fldname))
            fldname = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
            fieldhlp.helpbox.Items.Add((fldname))
            fldname = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
            fieldhlp.helpbox.Items.Add((fldname))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' Same Enter suppression as LCPUNUM_KeyPress.
		If KeyAscii = 13 Then KeyAscii = 0 'Ignore the Enter Key
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' Restores blue after LPMIPS_Enter's red; unlike LCPUNUM_Leave, the value is not checked.
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' After Load, a change to any LPAR name sets CHGSW.
	''' </summary>
	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
        If initialized Then
            Dim index As Short = lpnm.GetIndex(eventSender)
            CHGSW = 1
        End If
    End Sub
	
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim index As Short = lpnm.GetIndex(eventSender)
		' Turns red on entry, and lpnm_Leave restores blue.
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
		'HELP CONTEXT ID 20025
	End Sub
	
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim index As Short = lpnm.GetIndex(eventSender)
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' lpohper holds iFLPAROH as sfillilp formats it with "##0", and edits after Load set CHGSW.
	''' </summary>
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
        If initialized Then
            CHGSW = 1
        End If
    End Sub
	
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		' Turns red on entry, like the row fields.
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
    End Sub

End Class
