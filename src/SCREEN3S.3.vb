' Event handlers for one page of LPAR rows, where each control array index is a row and
' LPNUM(Index) holds that row's LPAR number. Select toggles a row's selection through the shared
' lpselected and redraws the page, Next moves the page forward, and Multiply opens a separate
' factor form. Edits mark the screen changed through CHGSW, but only once initialized is True. F1
' on a row's button or weight box fills the shared fieldhlp list with three lines and shows it
' modally.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class screen3s
	Inherits System.Windows.Forms.Form
	
	Private Sub lprep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lprep.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = lprep.GetIndex(eventSender)
		Dim myString As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' Str() adds a leading space for positive numbers, so LPAR 3 reads "(LPAR # 3)".
			myString = "Field Name => Repeat Pushbutton - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(myString)
			myString = " "
			fieldhlp.helpbox.Items.Add(myString)
			myString = "Description => Click or press enter to replicate this LPAR"
			fieldhlp.helpbox.Items.Add(myString)
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub lpsel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpsel.Click
		Dim Index As Short = lpsel.GetIndex(eventSender)
		
		' lpselected is zero-based while LPNUM shows one-based numbers, so clicking the row for
		' LPAR 4 compares against 3.
		If lpselected = CInt(LPNUM(Index).Text) - 1 Then
			' When the selected row is clicked again, selection is cleared by resetting its four
			' cells to the plain colours and setting lpselected to -1.
			lpnm(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			
			LCPUNUM(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			
			lpwt(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			
			LPMIPS(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			lpselected = -1
		Else
			' Otherwise the row becomes selected and the page is redrawn from the LPAR number in
			' row 0, so the page stays where it is.
			lpselected = CInt(LPNUM(Index).Text) - 1
			sfillscr3(CInt(LPNUM(CShort(0)).Text))
		End If
	End Sub
	
	
	Private Sub lpsel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpsel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = lpsel.GetIndex(eventSender)
		Dim myString As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			myString = "Field Name => Select Pushbutton - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(myString)
			myString = " "
			fieldhlp.helpbox.Items.Add(myString)
			myString = "Description => Click or press enter to select this LPAR"
			fieldhlp.helpbox.Items.Add(myString)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		' Skipped until initialized is True, so filling the boxes from code does not flag the
		' screen as changed.
		If initialized = True Then
			Dim Index As Short = lpwt.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
	
	
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim Index As Short = lpwt.GetIndex(eventSender)
		With lpwt(Index)
			.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		End With
		' Entering row 0's weight box only highlights it, while entering any other row also flags
		' a change.
		If Index = 0 Then
		Else
			CHGSW = 1
		End If
	End Sub
	
	
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = lpwt.GetIndex(eventSender)
		Dim myString As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			myString = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(myString)
			myString = " "
			fieldhlp.helpbox.Items.Add(myString)
			myString = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add(myString)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpwt.GetIndex(eventSender)
		' Enter is turned into character 0 and marked handled, so pressing it inserts nothing into
		' the weight box.
		If KeyAscii = CShort(System.Windows.Forms.Keys.Enter) Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim Index As Short = lpwt.GetIndex(eventSender)
		With lpwt(Index)
			' Restores the foreground that lpwt_Enter changed, the same colour lpsel_Click uses
			' for unselected cells.
			.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		End With
	End Sub
	
	
	Private Sub mult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mult.Click
		Dim Index As Short = mult.GetIndex(eventSender)
		' lpmipsptr records which row the multlpar form is working on, so it must be set before
		' the form opens.
		lpmipsptr = Index
		Dim mymultform As RENVOVO.multlpar = New RENVOVO.multlpar
		mymultform.sizeIt()
		' Show is modeless, so this handler returns while the factor form stays open.
		mymultform.Show()
		With mymultform
			' "###.00" always prints two decimals, so 1.5 becomes "1.50" and 0.5 becomes ".50".
			.multfactor.Text = VB6.Format(multvalue, "###.00")
			.Text = "MIPS Multiplication Factor for LPAR # " & Str(CInt(LPNUM(Index).Text))
			.multfactor.Focus()
		End With
	End Sub
	
	
	Private Sub mult_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mult.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = mult.GetIndex(eventSender)
		Dim myString As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			myString = "Field Name => Multiply Pushbutton - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(myString)
			myString = " "
			fieldhlp.helpbox.Items.Add(myString)
			myString = "Description => Click or press enter to display multiplication screen for this LPAR"
			fieldhlp.helpbox.Items.Add(myString)
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim first As Short
		Dim last As Short
		
		' sgetscreen3 is called before the page changes.
		sgetscreen3()
		first = CShort(CInt(LPNUM(CShort(0)).Text))
		' sfillscr3 takes the row 0 LPAR number, as in lpsel_Click, so the next page starts 15
		' higher. For example, row 0 at 1 gives 16, and when mlpars is below 16 the handler beeps
		' and stays on the page.
		last = CShort(first + 15)
		If last > mlpars Then
			Beep()
			Exit Sub
		End If
		sfillscr3(last)
	End Sub
	
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If initialized = True Then
			' CheckedChanged fires for the button being cleared as well, so only the newly checked
			' one counts.
			If eventSender.Checked Then
				Dim Index As Short = Option1.GetIndex(eventSender)
				CHGSW = 1
			End If
		End If
	End Sub
	
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		Dim Index As Short
		If initialized = True Then
			If eventSender.Checked Then
				Index = Option2.GetIndex(eventSender)
				CHGSW = 1
				' Row 0's choice is copied to zlparscr_Form so that form's first Option2 button
				' matches it.
				If Index = 0 Then
					zlparscr_Form.Option2(CShort(0)).Checked = Option2(CShort(0)).Checked
				End If
			End If
		End If
	End Sub
End Class
