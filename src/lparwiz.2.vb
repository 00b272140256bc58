' Handles events on a paged LPAR entry form with up to 15 rows, plus the zAAP and zIIP radio
' buttons. Focus turns a field red and leaving it turns it blue, any edit sets CHGSW, F1 fills
' fieldhlp.helpbox and shows it, and Enter is swallowed. sgetlpwiz copies the visible rows into
' NLCPU, NWTS and capsw, starting at the LPAR number in LPNUM(0). Paging and OK both call
' sgetlpwiz first, and OK then runs the zAAP and zIIP wizards in turn.
Option Strict Off
Option Explicit On
Partial Friend Class lparwiz
	Inherits System.Windows.Forms.Form
	
	Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Keys.Shift, Control and Alt are &H10000, &H20000 and &H40000, so integer division by
		' &H10000 leaves the modifier flags as 1, 2 and 4; Shift+Alt gives 5.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helpstr As String
		
		' Each help line is added to fieldhlp.helpbox before the dialog is
		' shown.
		If KeyCode = Keys.F1 Then
			helpstr = "Field Name =>CPU DESCRIPTION"
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = " "
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add(helpstr)
			fieldhlp.ShowDialog()
		End If
	End Sub


	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' CHGSW records that some field was edited, whichever row changed.
		CHGSW = 1
	End Sub
	
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' OLE colours are BGR, so &HFF is red while the field has focus; Leave sets &HFF0000,
		' which is blue.
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub

	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		Dim helpstr As String

		If KeyCode = Keys.F1 Then
			' The shown LPAR number is the page's first number plus the row index: with LPNUM(0) =
			' 16 and index 2 it reads "(LPAR # 18)", since Str pads positive numbers with a space.
			helpstr = "Field Name => # OF LCPUs - (LPAR #" & Str(CDbl(LPNUM(0).Text) + index) & ")"
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = " "
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add(helpstr)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' Enter (13) becomes 0 and is marked handled, so the text box never receives it.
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
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' AndAlso skips CDbl on non-numeric text, which is left untouched. A larger value is cut
		' to lcpnums: typing 6 with lcpnums 4 gives "4.00".
		If IsNumeric(LCPUNUM(index).Text) AndAlso CDbl(LCPUNUM(index).Text) > CDbl(lcpnums.Text) Then
			LCPUNUM(index).Text = Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(lcpnums.Text), "#0.00")
		End If
    End Sub

	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
		Dim index As Short = lpnm.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim index As Short = lpnm.GetIndex(eventSender)
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim index As Short = lpnm.GetIndex(eventSender)
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helpstr As String

		If KeyCode = Keys.F1 Then
			helpstr = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = " "
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add(helpstr)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub


	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim index As Short = lpwt.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim index As Short = lpwt.GetIndex(eventSender)
		lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = lpwt.GetIndex(eventSender)
		Dim helpstr As String

		If KeyCode = Keys.F1 Then
			' The LPAR number is worked out as in the LCPUNUM help: page start plus row index.
			helpstr = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CDbl(LPNUM(0).Text) + index) & ")"
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = " "
			fieldhlp.helpbox.Items.Add(helpstr)
			helpstr = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add(helpstr)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = lpwt.GetIndex(eventSender)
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
	
	Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
		' The current page is saved before paging, or its edits would be lost when sfilllpwiz
		' refills the rows.
		sgetlpwiz()
		Dim j As Short = CShort(CDbl(LPNUM(0).Text))
		' A page holds 15 LPARs. With mlpars = 20, a page starting at 1 moves to 16, while one
		' starting at 16 would need 31, so it beeps and stays put.
		j = j + 15
		If j > mlpars Then
			Beep()
			Exit Sub
		End If
		' The extra parentheses pass j by value, so sfilllpwiz cannot change it.
		sfilllpwiz((j))
	End Sub
	
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		sgetlpwiz()
		Dim j As Short
		For j = 1 To mlpars
			' lpadjust is the share of physical CPUs each LPAR's logical CPUs make up, set only
			' when iyrz is 0 and icpuz is 1: NLCPU 2 with NCPU 8 gives 0.25.
			If (iyrz = 0) And (icpuz = 1) Then
				lpadjust(j) = NLCPU(j) / NCPU
			End If
		Next j
		' zaapsw and ziipsw are set again from the radio buttons so they match what is shown when
		' the wizards run.
		If opt1.Checked = True Then
			zaapsw = 1
		Else
			zaapsw = 0
		End If
		If opt3.Checked = True Then
			ziipsw = 1
		Else
			ziipsw = 0
		End If
		wizswi = 1
		Dim ik As String
		ik = ""
		' Only when rwValid and ans equals vbYes, the specialty
		' partitions are loaded from zCPbr. Its lists are 0-based and are copied into 1-based
		' arrays.
		If (zCPbr.rwValid And ans = vbYes) Then
			' Index icpuz - 1 picks the selected CPU's entry from zCPbr's 0-based lists. If it
			' reports 3 zAAP LPARs, slots 1 to 3 are filled and higher slots keep their old
			' values.
			zmlpars = zCPbr.rw_numberOfZaapLpars(icpuz - 1)
			For j = 0 To zmlpars - 1
				zlpname(j + 1) = zCPbr.rw_zaapLparName(icpuz - 1)(j)
				zNLCPU(j + 1) = zCPbr.rw_zaapLparLcp(icpuz - 1)(j)
				zNWTS(j + 1) = zCPbr.rw_zaapLparWeight(icpuz - 1)(j)
				zcapsw(j + 1) = zCPbr.rw_zaapLparCap(icpuz - 1)(j)
			Next j
			imlpars = zCPbr.rw_numberOfZiipLpars(icpuz - 1)
			For j = 0 To imlpars - 1
				ilpname(j + 1) = zCPbr.rw_ziipLparName(icpuz - 1)(j)
				iNLCPU(j + 1) = zCPbr.rw_ziipLparLcp(icpuz - 1)(j)
				iNWTS(j + 1) = zCPbr.rw_ziipLparWeight(icpuz - 1)(j)
				icapsw(j + 1) = zCPbr.rw_ziipLparCap(icpuz - 1)(j)
			Next j
		End If
		' The zAAP wizard runs before the zIIP one. If cancelsw is 1 after either dialog, it is
		' reset and the method returns, so later wizards are skipped and this form stays open.
		If zaapsw = 1 Then
			Dim zwiz As New zlparwiz
			zwiz.sizeIt()
			zwiz.ShowDialog()
			If cancelsw = 1 Then
				cancelsw = 0
				Exit Sub
			End If
		End If
		If ziipsw = 1 Then
			Dim iwiz As New ilparwiz
			iwiz.sizeIt()
			iwiz.ShowDialog()
			If cancelsw = 1 Then
				cancelsw = 0
				Exit Sub
			End If
		End If
		Me.Close()
	End Sub
	
	Private Sub opt1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1.CheckedChanged
		' The initialized guard ignores changes made while the form loads. Defaults are seeded
		' only when zaapsw turns on, so existing zAAP settings survive re-clicking the option.
		If initialized And eventSender.Checked Then
			If zaapsw = 1 Then Exit Sub
			zaapsw = 1
			zFLPAROH = 0
			ZCPU = "2094-701"
			zfmips = 602
			zncpu = 1
			zmlpars = 1
			zhonor = 0
			zcross = 0
			Dim j As Short
			' With zmlpars set to 1 this runs once, giving the single zAAP LPAR one CPU, LPAR 1's
			' weight, 50 MIPS and no cap.
			For j = 1 To zmlpars
				zNLCPU(j) = zncpu
				zNWTS(j) = NWTS(j)
				zFLMIPS(j) = 50
				zcapsw(j) = "N"
			Next j
		End If
	End Sub
	Private Sub opt2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2.CheckedChanged
		If initialized And eventSender.Checked Then
			' Choosing the other option only clears the flag, so the zAAP values stay in their
			' arrays.
			zaapsw = 0
		End If
	End Sub
	Private Sub Opt3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3.CheckedChanged
		If initialized And eventSender.Checked Then
			' This mirrors the zAAP branch, and also keeps any existing zIIP settings. The loop
			' runs once because imlpars is 1.
			If ziipsw = 1 Then Exit Sub
			ziipsw = 1
			iFLPAROH = 0
			ICPU = "2094-701"
			ifmips = 602
			incpu = 1
			imlpars = 1
			Dim j As Short
			For j = 1 To imlpars
				iNLCPU(j) = incpu
				iNWTS(j) = NWTS(j)
				iFLMIPS(j) = 50
				icapsw(j) = "N"
			Next j
		End If
	End Sub
	
	Private Sub Opt4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4.CheckedChanged
		If initialized And eventSender.Checked Then
			' Only the flag is cleared, so the zIIP values stay in their arrays.
			ziipsw = 0
		End If
	End Sub
	
	Sub sgetlpwiz()
		' The overhead percentage is stored as typed, converted implicitly because Option Strict
		' is Off.
		FLPAROH = lpohper.Text
		Dim k, j As Integer
		' Array slot j follows the LPAR number, so page rows 0 to 14 map to LPARs LPNUM(0) through
		' LPNUM(0) + 14.
		j = CInt(CDbl(LPNUM(0).Text))
		For k = 1 To 15
			' The loop ends at the first hidden row, so a partly filled last page stores only its
			' visible LPARs.
			If Not LPNUM(k - 1).Visible Then Exit Sub
			NLCPU(j) = LCPUNUM(k - 1).Text
			' Logical CPUs are capped at NCPU, and the capped value is written back so the text
			' box matches the stored value.
			If NLCPU(j) > NCPU Then
				NLCPU(j) = NCPU
				LCPUNUM(k - 1).Text = Str(NCPU)
			End If
			NWTS(j) = lpwt(k - 1).Text
			' An LPAR is stored as capped ("Y") when its Option1 button is checked, and as "N"
			' otherwise.
			If Option1(k - 1).Checked Then
                capsw(j) = "Y"
            Else
                capsw(j) = "N"
            End If
            j = j + 1
        Next k
	End Sub
End Class
