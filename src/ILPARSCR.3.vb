' Handles the events of the LPAR definition screen. F1 on a field adds help lines to the shared
' fieldhlp list and shows it modally, focus changes recolor fields, and edits set CHGSW once the
' form is initialized. The repeat button inserts a copy of an LPAR into the parallel arrays
' iNLCPU, ilpname, iNWTS, iFLMIPS and icapsw: it calls sgetilpscr first, then shifts the arrays,
' then redraws with sfillilp. The Next button pages forward in the same way. The multiply button
' passes its row to the multlpar form through lpmipsptr.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ilparscr
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support"
#End Region

	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim tmpstr As String
		' F1 shows help text for this field.
		If KeyCode = Keys.F1 Then
			tmpstr = "Field Name => LPAR OVERHEAD (%)"
			' Lines are appended to whatever helpbox already holds; nothing here clears it before
			' the dialog is shown.
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = " "
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add((tmpstr))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		' In OLE color order (&HBBGGRR), &HFF0000 is blue.
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub lprep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lprep.Click
		Dim index As Short = lprep.GetIndex(eventSender)
		' Once the count reaches 60, no more LPARs can be added, so the click only beeps.
		If imlpars = 60 Then
			Beep()
			Exit Sub
		End If
		
		' sgetilpscr runs before any array is touched, and the redraw by sfillilp at the end reads
		' the shifted arrays.
		Call sgetilpscr()
		' numrep is the LPAR number printed on the clicked row, so repeat works on the right entry
		' on any page, not just the first.
		Dim numrep As Integer = LPNUM(index).Text
		' The shift runs from the top down so that no entry is overwritten before it has moved.
		' For example, with imlpars = 5 and numrep = 3, slot 6 takes 5, then slot 5 takes 4.
		For j As Integer = (imlpars + 1) To (numrep + 2) Step -1
			iNLCPU(j) = iNLCPU(j - 1)
			ilpname(j) = ilpname(j - 1)
			iNWTS(j) = iNWTS(j - 1)
			iFLMIPS(j) = iFLMIPS(j - 1)
			icapsw(j) = icapsw(j - 1)
		Next 
		' Slot numrep+1 is now free and receives a copy of numrep, so with the example above,
		' entries 3 and 4 end up equal.
		iNLCPU(numrep + 1) = iNLCPU(numrep)
		ilpname(numrep + 1) = ilpname(numrep)
		iNWTS(numrep + 1) = iNWTS(numrep)
		iFLMIPS(numrep + 1) = iFLMIPS(numrep)
		icapsw(numrep + 1) = icapsw(numrep)
		imlpars = imlpars + 1
		iconfig_Form.numlpars.Text = VB6.Format(imlpars, "#0")
		' The redraw starts from the same first LPAR, so the page stays in place and the new copy
		' appears right after its source.
		Call sfillilp((LPNUM(0).Text))
		
	End Sub
	Private Sub lprep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lprep.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim tmpstr As String
		Dim i As Short = lprep.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			tmpstr = "Field Name => Repeat Pushbutton - (LPAR #" & Str(i + 1) & ")"
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = " "
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Description => Click or press enter to replicate this LPAR"
			fieldhlp.helpbox.Items.Add((tmpstr))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		If Not initialized Then
			Exit Sub
		End If
		Dim index As Short = lpwt.GetIndex(eventSender)
		' CHGSW = 1 marks the screen as changed. It is only set after initialization, so filling
		' the fields in code does not count as an edit.
		CHGSW = 1
	End Sub
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim index As Short = lpwt.GetIndex(eventSender)
		' &HFF is red in OLE color order; the leave handler sets the field back to blue.
		lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		' Entering the weight of the first row does not mark a change; entering any other row
		' does.
		If index = 0 Then
		Else 
			CHGSW = 1
		End If
	End Sub
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Dim tmpstr As String
		Dim i As Short = lpwt.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			tmpstr = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(i + 1) & ")"
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = " "
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add((tmpstr))
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = lpwt.GetIndex(eventSender)
		' Enter is turned into character 0 and marked handled, so it never reaches the text box.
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
	
	Private Sub mult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mult.Click
		Dim index As Short = mult.GetIndex(eventSender)
		' lpmipsptr is how the multlpar form knows which row to work on.
		lpmipsptr = index
		Dim sForm1 As New multlpar
		sForm1.sizeIt()
		' The form is shown modeless, and CHGSW is set straight away, whether or not a factor is
		' applied there.
		sForm1.Show()
		sForm1.multfactor.Text = VB6.Format(multvalue, "###.00")
		sForm1.Text = "MIPS Multiplication Factor for LPAR # " & Str(index + 1)
		sForm1.multfactor.Focus()
		CHGSW = 1
	End Sub
	Private Sub mult_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mult.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Dim tmpstr As String
		Dim i As Short = mult.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			tmpstr = "Field Name => Multiply Pushbutton - (LPAR #" & Str(i + 1) & ")"
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = " "
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Description => Click or press enter to display multiplication screen for this LPAR"
			fieldhlp.helpbox.Items.Add((tmpstr))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Call sgetilpscr()
		Dim iv As Integer = LPNUM(0).Text
		' The page moves forward 15 LPARs. For example, with LPAR 1 on top and imlpars = 20, iv =
		' 16, so the page starts at 16; with imlpars = 15, 16 > 15 and the click only beeps.
		iv = iv + 15
		If iv > imlpars Then
			Beep()
			Exit Sub
		End If
		Call sfillilp(iv)
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If Not initialized Then
			Exit Sub
		End If
		' Switching a radio button raises this event for the button being cleared too; only the
		' newly checked button marks a change.
		If eventSender.Checked Then
			Dim index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If Not initialized Then
			Exit Sub
		End If
		If eventSender.Checked Then
			Dim index As Short = Option2.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
End Class
