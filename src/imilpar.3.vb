' Shows and edits partition settings on a form that pages through partitions 15 rows at a time.
' sfillimilpar copies the global CPU fields and the per-partition arrays, starting at partition
' startw, into the indexed row controls. It hides the rows it does not fill, then places and
' enables the Next and back buttons. The field handlers turn a box red on entry and blue on leave,
' and discard the Enter key. They show F1 help through the shared fieldhlp dialog and set CHGSW to
' 1 on edits. Next_Renamed_Click calls sgetimilpar with the checkbox state before filling the next
' page.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class imilpar
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' startw is the 1-based partition number shown in the first row, and the method never changes
	''' it. The row controls are arrays with indexes 0 to 14, one slot per visible row.
	''' </summary>
	Public Sub sfillimilpar(ByRef startw As Integer)
		Dim k, i, j As Integer
		lcpunm.Text = ICPU
		lcpspeed.Text = VB6.Format(ifmips, "####.#0")
		lcpnums.Text = CStr(incpu)
		lpohper.Text = CStr(iDLPAROH)
		' A partition count of zero is raised to one, so the fill loop always runs at least once
		' when startw is 1.
		If (imlpars = 0) Then imlpars = 1
		
		' k is the 1-based row number on the page, so every control index is k - 1.
		k = 1
		For j = startw To imlpars
			LPNUM(k - 1).Text = Trim(Str(j))
			lpnm(k - 1).Text = idlpname(j)
			' The logical CPU count shown is capped at the machine's CPU count. For example, incpu
			' 4 with idlcpu(j) 6 shows 4.00, while idlcpu(j) itself is left unchanged.
			If (incpu < idlcpu(j)) Then
				LCPUNUM(k - 1).Text = VB6.Format(incpu, "#0.00")
			Else
				LCPUNUM(k - 1).Text = VB6.Format(idlcpu(j), "#0.00")
			End If
			lpwt(k - 1).Text = VB6.Format(idlpwt(j), "####0.0")
			LPMIPS(k - 1).Text = VB6.Format(idlpmips(j), "####0.00")
			
			' Only the exact value "Y" selects Option1; any other value, including an empty
			' string, selects Option2.
			If idlpcap(j) = "Y" Then
				Option1(k - 1).Checked = True
				Option2(k - 1).Checked = False
			Else
				Option1(k - 1).Checked = False
				Option2(k - 1).Checked = True
			End If
			
			' Only a value of 1 selects Option5; every other value selects Option6.
			If dlpihonor(j) = 1 Then
				Option5(k - 1).Checked = True
				Option6(k - 1).Checked = False
			Else
				Option5(k - 1).Checked = False
				Option6(k - 1).Checked = True
			End If
			
			LPNUM(k - 1).Visible = True
			lpnm(k - 1).Visible = True
			LCPUNUM(k - 1).Visible = True
			lpwt(k - 1).Visible = True
			LPMIPS(k - 1).Visible = True
			Picture1(k - 1).Visible = True
			Option1(k - 1).Visible = True
			Option2(k - 1).Visible = True
			Picture3(k - 1).Visible = True
			Option5(k - 1).Visible = True
			Option6(k - 1).Visible = True
			
			k = k + 1
			' After the fifteenth row k is 16, which stops the loop, and the hide loop below then
			' does nothing.
			If k > 15 Then Exit For
		Next j
		
		' Hides the rows left over after the last partition. For example, imlpars 20 and startw 16
		' fill rows 1 to 5, leave k at 6 and hide rows 6 to 15.
		For k = k To 15
			LPNUM(k - 1).Visible = False
			LCPUNUM(k - 1).Visible = False
			lpnm(k - 1).Visible = False
			lpwt(k - 1).Visible = False
			LPMIPS(k - 1).Visible = False
			Picture1(k - 1).Visible = False
			Option1(k - 1).Visible = False
			Option2(k - 1).Visible = False
			Picture3(k - 1).Visible = False
			Option5(k - 1).Visible = False
			Option6(k - 1).Visible = False
		Next k
		
		' Up to 15 partitions fit on one page, so the paging buttons are hidden.
		If imlpars < 16 Then
			Next_Renamed.Visible = False
			back.Visible = False
		Else
			' i is the last filled row. With imlpars 20 it is 5 for startw 16, and it is 20 capped
			' to 15 for startw 1.
			i = imlpars - startw + 1
			If i > 15 Then i = 15
			' Both buttons are moved to sit just below the name box of the last filled row, adding
			' its top and height in twips and converting back to pixels.
			Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
			back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
			Next_Renamed.Visible = True
			back.Visible = True
			' The first page enables only Next, and a page whose 15 rows reach imlpars enables
			' only back. For example, imlpars 30 with startw 16 gives 30 >= 30, so it is the last
			' page.
			If startw = 1 Then
				Next_Renamed.Enabled = True
				back.Enabled = False
			ElseIf startw + 14 >= imlpars Then 
				Next_Renamed.Enabled = False
				back.Enabled = True
			Else
				Next_Renamed.Enabled = True
				back.Enabled = True
			End If
		End If
		' The checkbox is set from the stored value at the end of every fill.
		zAAPonzIIPCB.Checked = zAAPonzIIPCheckedV
	End Sub
	
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		Dim helps As String
		' The topic key passed to cathelp for the form-level help button.
		helps = "ZAAP MUL"
		cathelp(helps)
	End Sub
	
	Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helps As String
		' Each help line is added to the shared help list, which is then shown
		' modally.
		If KeyCode = Keys.F1 Then
			helps = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim helps As String
		If KeyCode = Keys.F1 Then
			helps = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim helps As String
		If KeyCode = Keys.F1 Then
			helps = "Field Name =>CPU DESCRIPTION"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		
		
		' Any text change marks the form as changed. Setting Text in sfillimilpar also raises this
		' event, so filling a page sets the flag too.
		CHGSW = 1
	End Sub
	
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		
		' Red while the box has focus; the Leave handler sets it back to blue.
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		Dim helps As String
		If KeyCode = Keys.F1 Then
			' LPNUM(0) holds the first partition on the page, so row index shows LPNUM(0) + index.
			helps = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(0).Text) + index) & ")"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' Enter (13) is turned into 0 and the event is marked handled, so the key is discarded;
		' all other keys pass through unchanged.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' Blue after focus leaves the box, undoing the red set on entry.
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' Keeps a partition's logical CPUs no higher than the total CPU count. Empty or
		' non-numeric text in either box is left as it is.
		If IsNumeric(LCPUNUM(index).Text) AndAlso IsNumeric(lcpnums.Text) AndAlso CDbl(LCPUNUM(index).Text) > CDbl(lcpnums.Text) Then
			LCPUNUM(index).Text = lcpnums.Text
		End If
	End Sub
	
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		
		
		' Same change marking as for the logical CPU boxes.
		CHGSW = 1
	End Sub
	
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		Dim helps As String
		If KeyCode = Keys.F1 Then
			' The partition number is worked out from the first row's number plus the row index,
			' as in the logical CPU help.
			helps = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(0).Text) + index) & ")"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => The total amount of MIPS that represent the workloads in this LPAR."
			fieldhlp.helpbox.Items.Add(helps)
			helps = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
			fieldhlp.helpbox.Items.Add(helps)
			helps = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' Enter is dropped here the same way as in the logical CPU boxes.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		' The overhead field is a single box, so no index is needed before marking the change.
		CHGSW = 1
	End Sub
	
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		' Same red-on-entry and blue-on-leave scheme as the row boxes.
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helps As String
		If KeyCode = Keys.F1 Then
			helps = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim index As Short = lpwt.GetIndex(eventSender)
		' Weight edits mark the form as changed like the other row fields.
		CHGSW = 1
	End Sub
	
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim index As Short = lpwt.GetIndex(eventSender)
		lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = lpwt.GetIndex(eventSender)
		Dim helps As String
		If KeyCode = Keys.F1 Then
			' The partition number in the title is the first row's number plus the row index.
			helps = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(0).Text) + index) & ")"
			fieldhlp.helpbox.Items.Add(helps)
			helps = " "
			fieldhlp.helpbox.Items.Add(helps)
			helps = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add(helps)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = lpwt.GetIndex(eventSender)
		' Enter is discarded so that it never reaches the weight box.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim index As Short = lpwt.GetIndex(eventSender)
		lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim i As Integer
		' sgetimilpar is called with the current checkbox state before the page's row controls are
		' refilled.
		sgetimilpar(zAAPonzIIPCB.Checked)
		' The first row's text is converted to a number implicitly under Option Strict Off. The
		' next page starts 15 partitions later, so 1 becomes 16.
		i = LPNUM(0).Text
		i = i + 15
		' When no partition exists past the current page, the handler beeps and the page stays as
		' it is.
		If i > imlpars Then
			Beep()
		Else
			sfillimilpar(i)
		End If
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires both when the option is checked and when it is unchecked; only the
		' change to checked sets CHGSW. Reading Checked on the sender relies on late binding under
		' Option Strict Off.
		If eventSender.Checked Then
			Dim index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
End Class
