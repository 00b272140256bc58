' Handles the editing events of a form where partition settings are entered: logical CPU count,
' MIPS and weighting factor sit in control arrays with one box per partition on the page, beside
' single CPU speed, CPU description and overhead fields. Each box turns red on entry and blue on
' leaving, any edit sets the shared CHGSW flag to 1, F1 fills fieldhlp.helpbox and shows it
' modally, and the Enter key is swallowed. A control's array index plus the number in LPNUM(0)
' gives its partition number. Next_Renamed_Click saves the page with sgetzmilpar before loading
' the following page of 15 partitions with sfillzmilpar.
Partial Friend Class zmilpar
	Inherits System.Windows.Forms.Form

	Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier bits above the key code, so dividing by &H10000 leaves them
        ' as small flags: Shift gives 1, Control 2 and Alt 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim temp As String
        ' On F1 the field name, a blank spacer and the description are appended to the help list,
        ' then ShowDialog blocks until the help window closes.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            temp = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
	Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim temp As String
        ' The help lines follow the same pattern as the CPU speed field: name, blank line,
        ' description, then a modal show.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            temp = "Field Name =>CPU DESCRIPTION"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
	
	''' <summary>
	''' CHGSW = 1 records an unsaved edit. TextChanged also fires when code assigns Text, so the cap
	''' applied in LCPUNUM_Leave sets the flag too.
	''' </summary>
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		
		CHGSW = 1
	End Sub
	
    Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
        ' GetIndex maps the sending box to its slot in the control array, and that slot selects
        ' which box is recoloured.
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        ' OLE colours are laid out as 0x00BBGGRR, so &HFF is red and marks the box being edited.
        ' The Leave handler resets it to &HFF0000, which is blue.
        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
    Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        Dim temp As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Str puts a leading space before a non-negative number. Index is zero-based and LPNUM(0)
            ' holds the first partition on the page, so control 0 on the page starting at 16 reads "LPAR # 16".
            temp = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => # of logical CPUs allocated to this LPAR"
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' Carriage return (13) is replaced by character 0 and marked Handled, so the box never
		' receives the Enter key. All other keys pass through unchanged.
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

		' This restores blue before the value check, so the colour resets even when the text is
		' not numeric.
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' The cap applies only when both boxes hold numbers, so a blank or non-numeric entry is
		' left as typed. Example: 8 typed with 6 in lcpnums becomes 6.
		If IsNumeric(LCPUNUM(Index).Text) AndAlso IsNumeric(lcpnums.Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(lcpnums.Text) Then
			' Because this assigns Text, it fires LCPUNUM_TextChanged and sets CHGSW.
			LCPUNUM(Index).Text = lcpnums.Text
		End If
	End Sub
	
	
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		
		
		' MIPS edits mark the page as changed in the same way as the other per-partition boxes.
		CHGSW = 1
	End Sub
	
    Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
        Dim Index As Short = LPMIPS.GetIndex(eventSender)
        ' The MIPS box for the partition being edited turns red while it has focus.
        LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
    Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = LPMIPS.GetIndex(eventSender)
        Dim temp As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The partition number shown in the help comes from LPNUM(0) plus the box's index.
            ' CInt throws if LPNUM(0) does not hold a number.
            temp = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => The total amount of MIPS that represent the workloads in this LPAR."
            fieldhlp.helpbox.Items.Add((temp))
            ' The help text describes which partitions accept MIPS, but none of these handlers
            ' enforces that range.
            temp = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
            fieldhlp.helpbox.Items.Add((temp))
            temp = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
    Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		' The Enter key is suppressed in the same way as in the logical CPU boxes.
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
		
		' Unlike the logical CPU count, a MIPS value is not checked or capped when the box loses
		' focus.
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	
	''' <summary>
	''' lpohper is a single control, not an array, so its handlers have no index to look up.
	''' </summary>
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		
		CHGSW = 1
	End Sub
	
    Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
        lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
    Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim temp As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            temp = "Field Name => LPAR OVERHEAD (%)"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            ' The help lines explain that this percentage reduces the configured MIPS when the
            ' simulator starts.
            temp = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Configuration Definition Screen will be reduced by this % when the simulator starts."
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
	End Sub
	
    Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
        lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	
    Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
        Dim Index As Short = lpwt.GetIndex(eventSender)

        ' A change to a weighting factor marks the page as changed, like the other fields.
        CHGSW = 1
    End Sub

    Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
        Dim Index As Short = lpwt.GetIndex(eventSender)

        lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub

    Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = lpwt.GetIndex(eventSender)
        Dim temp As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The label uses the same partition numbering as the other arrays. For example, box 2
            ' on a page whose LPNUM(0) is 16 reads "LPAR # 18".
            temp = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => The Weighting Factor for this LPAR"
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = lpwt.GetIndex(eventSender)
        ' Enter is swallowed here as in the other per-partition boxes.
        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
        Dim Index As Short = lpwt.GetIndex(eventSender)

        ' The weighting factor box returns to blue on leaving. Its value is not checked here.
        lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim index As Short
		
		' The current page's values must be read back before sfillzmilpar overwrites the controls,
		' or the edits on this page would be lost.
		sgetzmilpar()
		index = CShort(CInt(LPNUM(0).Text))
		' Pages hold 15 partitions, so the next page starts 15 above the current first one. For
		' example, a page starting at 1 leads to 16; if zmlpars is 15, then 16 > 15, the form
		' beeps and the page stays as it is.
		index = index + 15
		If index > zmlpars Then
			Beep()
		Else
			sfillzmilpar(index)
		End If
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires both for the option being cleared and the one being selected.
		' Testing Checked means only the newly selected option sets the flag. eventSender is typed
		' as Object, so the Checked lookup is late-bound.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
		
	End Sub
End Class
