' Handles the per-row edit fields and buttons on one workload screen, where each field (priority,
' path length, page fault rate, type, name) and each button is a control array with one element
' per displayed row. Every handler first gets the row with GetIndex, and wklnum of that row holds
' the workload number shown there. Text edits set CHGSW to 1. Focus turns the text red on entry
' and blue on leave, Enter keystrokes are discarded, and F1 adds help lines to the shared fieldhlp
' list and shows it. rep_Click and sel_Click change the workload list or the selection and then
' refill the screen by passing sfillscr2 the workload number in row 0.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class screen2s
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Any change to the text sets CHGSW to 1. That includes changes made by code, because
	''' TextChanged also fires when Text is assigned.
	''' </summary>
	Private Sub pfrate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pfrate.TextChanged
		Dim Index As Short = pfrate.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		CHGSW = 1
	End Sub

	Private Sub pfrate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pfrate.Enter
		Dim Index As Short = pfrate.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' OLE colours are in BGR order, so &HFF is pure red. The field under edit shows red text
		' until the Leave handler sets it back.
		pfrate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub pfrate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles pfrate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = pfrate.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Help lines are appended to fieldhlp.helpbox without clearing it first. ShowDialog is
		' modal, so this handler does not return until the help window closes.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msg = "Field Name => Page Fault Rate - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Average # of page faults per second."
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub pfrate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pfrate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = pfrate.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Carriage return (13) is turned into 0 and marked Handled, so pressing Enter in a
		' single-line box inserts nothing. Every other key passes through unchanged.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
        ' The key is written back even when it was not changed. Only the Handled flag decides
        ' whether the box drops it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub pfrate_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pfrate.Leave
		Dim Index As Short = pfrate.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' &HFF0000 in BGR order is pure blue, the resting text colour used for fields throughout
		' this form.
		pfrate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

	Private Sub plnth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.TextChanged
		Dim Index As Short = plnth.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Same change marking as the other fields: any text change, typed or assigned, sets CHGSW
		' to 1.
		CHGSW = 1
	End Sub

	Private Sub plnth_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.Enter
		Dim Index As Short = plnth.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		plnth(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub plnth_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles plnth.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = plnth.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' The path-length help explains both meanings of the field: instructions per transaction,
		' or for batch workloads, instructions between I/O operations.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msg = "Field Name =>Path Length - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Average # of instructions (x 1 million) for a transaction."
			fieldhlp.helpbox.Items.Add((msg))
			msg = "For batch workloads, this is the average # of instructions between I/O operations."
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub plnth_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles plnth.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = plnth.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Swallows Enter the same way as the other fields, so a carriage return never enters the
		' path-length text.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub plnth_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.Leave
		Dim Index As Short = plnth.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		plnth(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

	Private Sub prty_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles prty.TextChanged
		Dim Index As Short = prty.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Priority edits mark the data as changed. The text is not checked or converted here.
		CHGSW = 1
	End Sub

	Private Sub prty_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles prty.Enter
		Dim Index As Short = prty.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		prty(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub prty_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles prty.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = prty.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' The help text states that priority 0 is the highest and larger numbers rank lower.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msg = "Field Name =>Prty - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Dispatching priority (Importance) for this workload."
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Priority is based on low to high, Prty=0 is highest priority."
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub prty_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles prty.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = prty.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub prty_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles prty.Leave
		Dim Index As Short = prty.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		prty(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

	''' <summary>
	''' Replicates the workload shown in the clicked row. It inserts a copy just after it in every
	''' per-workload array, then redraws this screen and refreshes the workload count on
	''' screen1s_Form.
	''' </summary>
	Private Sub rep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep.Click
		Dim Index As Short = rep.GetIndex(CType(eventSender, System.Windows.Forms.Button))
		Dim inx As Short
		Dim nwkl As Short
		' When the count nas has reached maxnas there is no free slot, so the click only beeps.
		' Because of this check, nas + 1 never exceeds maxnas in the loop below.
		If nas = maxnas Then
			Beep()
			Exit Sub
		End If
		' sgetscreen2 runs before any array entry is moved.
		sgetscreen2()
		' The arrays are indexed directly by workload number, so the row's displayed number is the
		' slot to duplicate.
		nwkl = CShort(CInt(wklnum(Index).Text))
		' Copies run from the top slot downward, so each entry moves before the one below
		' overwrites it. Example: nas = 5 and the row shows workload 3. The loop copies 5→6, 4→5
		' and 3→4, which leaves slots 3 and 4 holding identical data, and nas then becomes 6.
		For inx = nas To nwkl Step -1
			wkl(inx + 1) = wkl(inx)
			fprty(inx + 1) = fprty(inx)
			FPATH(inx + 1) = FPATH(inx)
			zfpath(inx + 1) = zfpath(inx)
			ifpath(inx + 1) = ifpath(inx)
			FARRIV(inx + 1) = FARRIV(inx)
			FIOR(inx + 1) = FIOR(inx)
			FPFR(inx + 1) = FPFR(inx)
			FIOSRV(inx + 1) = FIOSRV(inx)
			FERATE(inx + 1) = FERATE(inx)
			ftermx(inx + 1) = ftermx(inx)
			fterms(inx + 1) = ftermx(inx + 1)
			MS(inx + 1) = MS(inx)
			zfpath(inx + 1) = zfpath(inx)
		Next inx
		nas = nas + 1
		' Clears any selection, since after the shift the stored index may point at a different
		' workload.
		wklselected = -1
		' Redraws starting from the workload number in row 0, so the same page stays in view and
		' now shows the shifted entries.
		sfillscr2(CInt((wklnum(0).Text)))
		' Shows the new count on the first screen, formatted with at least one digit.
		screen1s_Form.numwkl.Text = VB6.Format(nas, "#0")
		' The other two workload screens are refilled from the same starting workload number, so
		' all three stay aligned.
		sfillzwrk(CInt((wklnum(0).Text)))
		sfilliwrk(CInt((wklnum(0).Text)))
	End Sub

	Private Sub rep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles rep.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = rep.GetIndex(CType(eventSender, System.Windows.Forms.Button))
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' F1 help for the repeat button. A button has no text to edit, so only KeyDown is
			' handled here.
			msg = "Field Name => Repeat Pushbutton - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Click or press enter to replicate this workload"
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	''' <summary>
	''' Toggles the selection of the clicked row's workload. wklselected holds the workload number
	''' minus one, so a row showing workload 4 stores 3, and -1 means nothing is selected.
	''' </summary>
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
		Dim Index As Short = sel.GetIndex(CType(eventSender, System.Windows.Forms.Button))
		' Clicking the row that is already selected deselects it. Every field in that row goes
		' back to the window background colour (&H80000005, the system colour entry for window
		' background) with blue text.
		If wklselected = CInt((wklnum(Index).Text)) - 1 Then
			wklname(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			wklname(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			prty(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			prty(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			plnth(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			plnth(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			arriv(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			arriv(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			iorate(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			iorate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			pfrate(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			pfrate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			dskrate(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			dskrate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			erate(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			erate(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			numterm(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			numterm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			type(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			type(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			wklselected = -1
		Else
			' A different row becomes the selection, replacing any earlier one, and sfillscr2 is
			' called with the workload number in row 0.
			wklselected = CInt((wklnum(Index).Text)) - 1
			sfillscr2(CInt((wklnum(0).Text)))
		End If
	End Sub

	Private Sub sel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles sel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = sel.GetIndex(CType(eventSender, System.Windows.Forms.Button))
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msg = "Field Name => Select Pushbutton - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Click or press enter to select this workload"
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub type_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles type.TextChanged
		Dim Index As Short = type.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		CHGSW = 1
		' Single lowercase b, s or m is replaced with uppercase. Assigning Text raises TextChanged
		' again, but the second pass finds an uppercase letter and makes no change, so the
		' recursion stops after one level. Any other text, such as a number, is left as typed.
		If type(Index).Text = "b" Then
			type(Index).Text = "B"
		End If
		If type(Index).Text = "s" Then
			type(Index).Text = "S"
		End If
		If type(Index).Text = "m" Then
			type(Index).Text = "M"
		End If
		' The normalised type is copied into the same row of zworkl_Form and iworkl_Form, so both
		' screens show the same value for each workload.
		zworkl_Form.type(Index).Text = type(Index).Text
		iworkl_Form.type(Index).Text = type(Index).Text
	End Sub

	Private Sub type_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles type.Enter
		Dim Index As Short = type.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		type(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub type_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles type.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = type.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' The type help describes S, M and B, plus numeric types that group workloads under
			' one task.
			msg = "Field Name => Trans Type (S/M/B/#) - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Trans Type refers to what kind of workload to generate. Type=S is a"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "single tasking workload and can only run on one engine at a time. Type=M"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "is a multitasking workload. Multitasking workloads can execute on "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "multiple engines concurrently. Type=B is a batch workload. Batch"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "workloads, like S workloads can only run on one engine at a time. Use"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Type=# to generate multiple workloads that run under a single task. For"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "example, if 2 workloads are defined as Type=3, then both workloads will"
			fieldhlp.helpbox.Items.Add((msg))
			msg = "run under the same task but are defined and tracked as separate workloads."
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Use this option to define multiple CICS transactions that run in the same region."
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub type_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles type.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = type.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Enter is discarded here too. Typed letters still reach the box and go through the case
		' change in type_TextChanged.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub type_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles type.Leave
		Dim Index As Short = type.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Resets the type field to the blue resting colour when focus leaves it.
		type(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

	''' <summary>
	''' Besides marking a change, every edit to the name is copied at once into the matching row of
	''' zworkl_Form and iworkl_Form, so all three screens show the same name.
	''' </summary>
	Private Sub wklname_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wklname.TextChanged
		Dim Index As Short = wklname.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		CHGSW = 1
		zworkl_Form.wklname(Index).Text = wklname(Index).Text
		iworkl_Form.wklname(Index).Text = wklname(Index).Text
	End Sub

	Private Sub wklname_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wklname.Enter
		Dim Index As Short = wklname.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		wklname(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub

	Private Sub wklname_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles wklname.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msg As String
		Dim Index As Short
		Index = wklname.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' The name help notes that the workload name is for documentation only.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msg = "Field Name =>Workload - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((msg))
			msg = " "
			fieldhlp.helpbox.Items.Add((msg))
			msg = "Description => Description of workload being modeled (documentation only)"
			fieldhlp.helpbox.Items.Add((msg))
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub wklname_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles wklname.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = wklname.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Swallows Enter so a carriage return cannot become part of the workload name or its
		' copies on the other two forms.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub wklname_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wklname.Leave
		Dim Index As Short = wklname.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
		' Resets the name field to the blue resting colour when focus leaves it.
		wklname(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
End Class
