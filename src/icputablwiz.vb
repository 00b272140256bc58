' Runs a table of up to eight processor slots. Each slot holds a CPU description, a MIPS speed, an
' engine count and a zAAP-on-zIIP check box, and a pair of option buttons switches the slot on or
' off. sizeIt scales the layout by the shared scrxa/scrya factors, numbers the tab order and seeds
' every slot from screen1s_Form. The Load handler shows the first cputablwiz_number slots and
' fills them from zCPbr's availability flags or from the icputablwiz_ arrays, then clears the wait
' cursor that sizeIt set. The sel buttons fetch values through a CPUSelect dialog and
' CPUData_inst, and OK writes the visible slots back into the icputablwiz_ arrays.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class icputablwiz
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' FromOle reads its argument as BGR, so &amp;HFF paints the focused field red; the Leave
	''' handler sets &amp;HFF0000, which is blue.
	''' </summary>
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Enter
		Dim Index As Short = CPUDESCR.GetIndex(eventSender)
		CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	''' <summary>
	''' Only F1 is handled: three lines go into fieldhlp's list, which is then shown modally. Str
	''' gives positive numbers a leading space, so slot index 0 reads "Processor # 1".
	''' </summary>
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUDESCR.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp_str As String
		Dim Index As Short = CPUDESCR.GetIndex(eventSender)
		
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				temp_str = "Field Name =>CPU DESCRIPTION - (Processor #" & Str(Index + 1) & ")"
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = " "
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = "Description => Description of CPU being modeled"
				fieldhlp.helpbox.Items.Add((temp_str))
				fieldhlp.ShowDialog()
		End Select
		
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Leave
		Dim Index As Short = CPUDESCR.GetIndex(eventSender)
		CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	''' <summary>
	''' Same F1 help pattern as the description field, with the MIPS wording.
	''' </summary>
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp_str As String
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				temp_str = "Field Name =>CPU SPEED (mips)  - (Processor #" & Str(Index + 1) & ")"
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = " "
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
				fieldhlp.helpbox.Items.Add((temp_str))
				fieldhlp.ShowDialog()
		End Select
		
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Scales every control by the shared screen factors, sets tab order and preloads all eight
	''' slots; it ends with a wait cursor that only the Load handler resets.
	''' </summary>
	Sub sizeIt()
		Dim counter As Integer
		Dim idx As Integer
		
		' Form size goes pixels to twips, is scaled, then goes back to pixels.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Me.Height)) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Me.Width)) * scrxa)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		For idx = 0 To 5
			' Most controls are scaled directly in pixels, e.g. Left 100 with scrxa 1.25 becomes
			' 125. Fractional results are rounded on assignment, since Option Strict is off.
			label1(idx).Left = label1(idx).Left * scrxa
			label1(idx).Top = label1(idx).Top * scrya
			label1(idx).Height = label1(idx).Height * scrya
			label1(idx).Width = label1(idx).Width * scrxa
			label1(idx).Font = VB6.FontChangeSize(label1(idx).Font, fsize)
		Next idx
		OK.Left = OK.Left * scrxa
		OK.Top = OK.Top * scrya
		OK.Height = OK.Height * scrya
		OK.Width = OK.Width * scrxa
		OK.Font = VB6.FontChangeSize(OK.Font, fsize)
		' counter is incremented before each assignment, so slot 0 gets TabIndex 6 to 13 (Option1,
		' Option2, cpunum, CPUDESCR, sel, CPUSPEED, NUMCPUS, zAAPonzIIPCB), slot 1 gets 14 to 21,
		' and slot 7 ends at 69. Picture1 gets no tab index.
		counter = 5
		
		For idx = 0 To 7
			Picture1(idx).Left = Picture1(idx).Left * scrxa
			Picture1(idx).Top = Picture1(idx).Top * scrya
			Picture1(idx).Height = Picture1(idx).Height * scrya
			Picture1(idx).Width = Picture1(idx).Width * scrxa
			Picture1(idx).Font = VB6.FontChangeSize(Picture1(idx).Font, fsize)
			' The option buttons go through a twips round trip instead of direct pixel scaling.
			Option1(idx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Option1(idx).Left)) * scrxa)
			Option1(idx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Option1(idx).Top)) * scrya)
			Option1(idx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Option1(idx).Height)) * scrya)
			Option1(idx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Option1(idx).Width)) * scrxa)
			Option1(idx).Font = VB6.FontChangeSize(Option1(idx).Font, fsize)
			counter = counter + 1
			Option1(idx).TabIndex = counter
			Option2(idx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Option2(idx).Left)) * scrxa)
			Option2(idx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Option2(idx).Top)) * scrya)
			Option2(idx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Option2(idx).Height)) * scrya)
			Option2(idx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Option2(idx).Width)) * scrxa)
			Option2(idx).Font = VB6.FontChangeSize(Option2(idx).Font, fsize)
			counter = counter + 1
			Option2(idx).TabIndex = counter
			cpunum(idx).Left = cpunum(idx).Left * scrxa
			cpunum(idx).Top = cpunum(idx).Top * scrya
			cpunum(idx).Height = cpunum(idx).Height * scrya
			cpunum(idx).Width = cpunum(idx).Width * scrxa
			cpunum(idx).Font = VB6.FontChangeSize(cpunum(idx).Font, fsize)
			counter = counter + 1
			cpunum(idx).TabIndex = counter
			CPUDESCR(idx).Left = CPUDESCR(idx).Left * scrxa
			CPUDESCR(idx).Top = CPUDESCR(idx).Top * scrya
			CPUDESCR(idx).Height = CPUDESCR(idx).Height * scrya
			CPUDESCR(idx).Width = CPUDESCR(idx).Width * scrxa
			CPUDESCR(idx).Font = VB6.FontChangeSize(CPUDESCR(idx).Font, fsize)
			counter = counter + 1
			CPUDESCR(idx).TabIndex = counter
			sel(idx).Left = sel(idx).Left * scrxa
			sel(idx).Top = sel(idx).Top * scrya
			sel(idx).Height = sel(idx).Height * scrya
			sel(idx).Width = sel(idx).Width * scrxa
			sel(idx).Font = VB6.FontChangeSize(sel(idx).Font, fsize)
			ToolTip1.SetToolTip(sel(idx), "Select or press the Enter Key to Display Processor Table for Processor #" & Str(idx + 1))
			counter = counter + 1
			sel(idx).TabIndex = counter
			CPUSPEED(idx).Left = CPUSPEED(idx).Left * scrxa
			CPUSPEED(idx).Top = CPUSPEED(idx).Top * scrya
			CPUSPEED(idx).Height = CPUSPEED(idx).Height * scrya
			CPUSPEED(idx).Width = CPUSPEED(idx).Width * scrxa
			CPUSPEED(idx).Font = VB6.FontChangeSize(CPUSPEED(idx).Font, fsize)
			counter = counter + 1
			CPUSPEED(idx).TabIndex = counter
			NUMCPUS(idx).Left = NUMCPUS(idx).Left * scrxa
			NUMCPUS(idx).Top = NUMCPUS(idx).Top * scrya
			NUMCPUS(idx).Height = NUMCPUS(idx).Height * scrya
			NUMCPUS(idx).Width = NUMCPUS(idx).Width * scrxa
			NUMCPUS(idx).Font = VB6.FontChangeSize(NUMCPUS(idx).Font, fsize)
			counter = counter + 1
			NUMCPUS(idx).TabIndex = counter
			zAAPonzIIPCB(idx).Left = zAAPonzIIPCB(idx).Left * scrxa
			zAAPonzIIPCB(idx).Top = zAAPonzIIPCB(idx).Top * scrya
			zAAPonzIIPCB(idx).Height = zAAPonzIIPCB(idx).Height * scrya
			zAAPonzIIPCB(idx).Width = zAAPonzIIPCB(idx).Width * scrxa
			zAAPonzIIPCB(idx).Font = VB6.FontChangeSize(zAAPonzIIPCB(idx).Font, fsize)
			counter = counter + 1
			zAAPonzIIPCB(idx).TabIndex = counter
			' Every slot, hidden ones included, is seeded from screen1s_Form's single set of
			' fields. Load overwrites this only for the slots it fills from stored values.
			CPUDESCR(idx).Text = screen1s_Form.cpudescr.Text
			CPUSPEED(idx).Text = screen1s_Form.CPUSPEED.Text
			NUMCPUS(idx).Text = screen1s_Form.numcpus.Text
		Next idx
	End Sub
	Private Sub icputablwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Integer
		Dim idx As Integer
		
		' Assumes cputablwiz_number is 0 to 8, because the control arrays stop at index 7. A value
		' of 0 hides every slot.
		For idx = 0 To cputablwiz_number - 1
			sel(idx).Visible = True
			cpunum(idx).Visible = True
			CPUDESCR(idx).Visible = True
			CPUSPEED(idx).Visible = True
			NUMCPUS(idx).Visible = True
			Picture1(idx).Visible = True
			Option1(idx).Visible = True
			Option2(idx).Visible = True
		Next idx
		
		For idx = cputablwiz_number To 7
			sel(idx).Visible = False
			cpunum(idx).Visible = False
			CPUDESCR(idx).Visible = False
			CPUSPEED(idx).Visible = False
			NUMCPUS(idx).Visible = False
			Picture1(idx).Visible = False
			Option1(idx).Visible = False
			Option2(idx).Visible = False
		Next idx
		
		' A tabswi of 0 takes the labels and the cpunum controls out of the tab order; any other
		' value puts them back.
		If tabswi = 0 Then
			For idx = 0 To 5
				label1(idx).TabStop = False
			Next idx
			For idx = 0 To 7
				cpunum(idx).TabStop = False
			Next idx
		Else
			For idx = 0 To 5
				label1(idx).TabStop = True
			Next idx
			For idx = 0 To 7
				cpunum(idx).TabStop = True
			Next idx
		End If
		
		' Same show/hide pass as above, with zAAPonzIIPCB included this time.
		For idx = 0 To cputablwiz_number - 1
			sel(idx).Visible = True
			cpunum(idx).Visible = True
			CPUDESCR(idx).Visible = True
			CPUSPEED(idx).Visible = True
			NUMCPUS(idx).Visible = True
			Picture1(idx).Visible = True
			Option1(idx).Visible = True
			Option2(idx).Visible = True
			zAAPonzIIPCB(idx).Visible = True
		Next idx
		
		
		For idx = cputablwiz_number To 7
			sel(idx).Visible = False
			cpunum(idx).Visible = False
			CPUDESCR(idx).Visible = False
			CPUSPEED(idx).Visible = False
			NUMCPUS(idx).Visible = False
			Picture1(idx).Visible = False
			Option1(idx).Visible = False
			Option2(idx).Visible = False
			zAAPonzIIPCB(idx).Visible = False
		Next idx
		
		
		' Only when zCPbr.miValid is true and ans equals vbYes is each slot's state taken from zCPbr's
		' availability flags. Otherwise it comes from the stored icputablwiz_ arrays.
		If zCPbr.miValid And ans = vbYes Then
			
			' i counts from 1, so each control index is i - 1.
			For i = 1 To cputablwiz_number
				sel(i - 1).Visible = True
				cpunum(i - 1).Visible = True
				CPUDESCR(i - 1).Visible = True
				CPUSPEED(i - 1).Visible = True
				NUMCPUS(i - 1).Visible = True
				Picture1(i - 1).Visible = True
				Option1(i - 1).Visible = True
				Option2(i - 1).Visible = True
				zAAPonzIIPCB(i - 1).Visible = True
				' A slot whose zIIP flag is "N" is forced to Option2, and all its inputs, the
				' check box included, are disabled. Checking Option2 also raises
				' Option2_CheckedChanged, which sets ziipwiz to 0. The slot's text fields keep
				' whatever they already held.
				If zCPbr.mi_ziipAvailable(i - 1) = "N" Then
					Option1(i - 1).Checked = False
					Option2(i - 1).Checked = True
					cpunum(i - 1).Enabled = False
					sel(i - 1).Enabled = False
					CPUDESCR(i - 1).Enabled = False
					CPUSPEED(i - 1).Enabled = False
					NUMCPUS(i - 1).Enabled = False
					zAAPonzIIPCB(i - 1).Enabled = False
				Else
					CPUDESCR((i - 1)).Text = icputablwiz_cpudescr(i - 1)
					CPUSPEED((i - 1)).Text = icputablwiz_cpuspeed(i - 1)
					NUMCPUS((i - 1)).Text = icputablwiz_numcpus(i - 1)
					
					' Only a stored 1 checks the box; any other value unchecks it.
					If icputablwiz_zAAPonzIIP(i - 1) = 1 Then
						zAAPonzIIPCB((i - 1)).CheckState = System.Windows.Forms.CheckState.Checked
					Else
						zAAPonzIIPCB((i - 1)).CheckState = System.Windows.Forms.CheckState.Unchecked
					End If
					
					' Checking Option1 raises its CheckedChanged handler, which sets ziipwiz for
					' this slot to 1.
					Option1(i - 1).Checked = True
					Option2(i - 1).Checked = False
					cpunum(i - 1).Enabled = True
					sel(i - 1).Enabled = True
					CPUDESCR(i - 1).Enabled = True
					CPUSPEED(i - 1).Enabled = True
					NUMCPUS(i - 1).Enabled = True
					
					' The zAAP-on-zIIP box can be changed only when zAAP is not available for the
					' slot.
					If zCPbr.mi_zaapAvailable(i - 1) = "N" Then
						zAAPonzIIPCB(i - 1).Enabled = True
					Else
						zAAPonzIIPCB(i - 1).Enabled = False
					End If
					
				End If
			Next i
			
			
			' Slots above the count lose their inputs here; Picture1 and the option buttons were
			' already hidden by the earlier passes.
			For i = cputablwiz_number + 1 To 8
				CPUDESCR(i - 1).Visible = False
				CPUSPEED(i - 1).Visible = False
				NUMCPUS(i - 1).Visible = False
				zAAPonzIIPCB(i - 1).Visible = False
				cpunum(i - 1).Visible = False
				sel(i - 1).Visible = False
			Next i
			
		Else
			For idx = 0 To cputablwiz_number - 1
				' Any stored value other than "Y", including an empty one, selects Option2.
				If Not icputablwiz_option(idx) = "Y" Then
					Option1(idx).Checked = False
					Option2(idx).Checked = True
				Else
					Option1(idx).Checked = True
					Option2(idx).Checked = False
				End If
				CPUDESCR(idx).Text = icputablwiz_cpudescr(idx)
				CPUSPEED(idx).Text = icputablwiz_cpuspeed(idx)
				NUMCPUS(idx).Text = icputablwiz_numcpus(idx)
				' The stored integer is cast to CheckState (0 unchecked, 1 checked, 2
				' indeterminate), the same number OK_Click saves.
				zAAPonzIIPCB(idx).CheckState = icputablwiz_zAAPonzIIP(idx)
			Next idx
			
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp_str As String
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				' The range shown in the help text is the literal 1 to 141.
				temp_str = "Field Name =># OF CPUs (1-" & 141 & ")  - (Processor #" & Str(Index + 1) & ")"
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = " "
				fieldhlp.helpbox.Items.Add((temp_str))
				temp_str = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
				fieldhlp.helpbox.Items.Add((temp_str))
				fieldhlp.ShowDialog()
		End Select
		
	End Sub
	
	Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Leave
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	
	''' <summary>
	''' Saves only the first cputablwiz_number slots, so values stored for higher slots stay
	''' unchanged.
	''' </summary>
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Dim number As Integer
		Dim idx As Integer
		
		number = cputablwiz_number
		For idx = 0 To number - 1
			' Defaults to "N", so a slot ends as "Y" only when Option1 is checked.
			icputablwiz_option(idx) = "N"
			If Option1(idx).Checked Then
				icputablwiz_option(idx) = "Y"
			End If
			' Text is stored exactly as typed, with no range or format check.
			icputablwiz_cpudescr(idx) = CPUDESCR(idx).Text
			icputablwiz_cpuspeed(idx) = CPUSPEED(idx).Text
			icputablwiz_numcpus(idx) = NUMCPUS(idx).Text
			' CheckState is stored as its integer value, which Load later casts back.
			icputablwiz_zAAPonzIIP(idx) = zAAPonzIIPCB(idx).CheckState
		Next idx
		Me.Close()
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires for the button that loses the check as well as the one that gains
		' it, so the test limits the work to the newly checked one. The zAAP-on-zIIP box is not
		' touched here.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			ziipwiz(Index) = 1
			CPUDESCR(Index).Enabled = True
			cpunum(Index).Enabled = True
			CPUSPEED(Index).Enabled = True
			NUMCPUS(Index).Enabled = True
			sel(Index).Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Mirror of Option1_CheckedChanged: sets ziipwiz to 0 and disables the slot's inputs except
	''' the check box.
	''' </summary>
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = Option2.GetIndex(eventSender)
			ziipwiz(Index) = 0
			CPUDESCR(Index).Enabled = False
			cpunum(Index).Enabled = False
			CPUSPEED(Index).Enabled = False
			NUMCPUS(Index).Enabled = False
			sel(Index).Enabled = False
		End If
	End Sub
	
	
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
		Dim Index As Short = sel.GetIndex(eventSender)

		' cptr is shared state set to the slot being edited before the dialog opens.
		cptr = Index
		Dim dialog As New CPUSelect("zIIP")
		' The dialog starts from the stored description, not the text box, so an edit made since
		' Load does not change its starting CPU.
		dialog.startingCPU = icputablwiz_cpudescr(Index)
		' On Cancel the fields stay as they are. Even on OK only the text boxes change; the arrays
		' are updated only by OK_Click.
		If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			CPUDESCR(Index).Text = CPUData_inst.processor("zIIP", dialog.cpuIndex)
			NUMCPUS(Index).Text = CPUData_inst.engines("zIIP", dialog.cpuIndex)
			CPUSPEED(Index).Text = CPUData_inst.OneEngineMIPS("zIIP", dialog.cpuIndex)
		End If
	End Sub
End Class
