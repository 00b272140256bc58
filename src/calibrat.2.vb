' Lets the user edit each workload's calibration target and maximum difference for three CP types.
' Each type has its own pair of arrays: fctarg/fmaxd for general purpose, zfctarg/zfmaxd for ZAAP
' and ifctarg/ifmaxd for ZIIP. The shared switch gpzpsw (1, 2 or 3) records which pair the 20-row
' grid currently shows. Each row's wklnum text holds the workload number that indexes those
' arrays. The GPZP, ZAAP and ZIIP buttons and sNext all first write the grid back into the current
' type's arrays, then reload the grid, so unsaved edits survive switching type or page.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class calibrat
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shows general-purpose values. The caption changes even when gpzpsw is already 1, but then
	''' the handler returns without touching the grid or moving focus.
	''' </summary>
	Private Sub GPZP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GPZP.Click
		Me.Text = "Calibration Screen for General Purpose CPs"
		Dim ix As Short
		Select Case gpzpsw
			Case 1
				Return
			Case 2
				For ix = 1 To 20
					' Only rows with a target entered are saved and reloaded. A blank max
					' difference leaves the stored value alone, but the cell is still overwritten
					' from the newly selected arrays.
					If ctarg(ix - 1).Text <> "" Then
						' The workload number text, for example " 23" from Str, passes through
						' CDbl and then CInt to become an array index, so that row writes element
						' 23.
						zfctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then zfmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(fctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(fmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
			Case 3
				For ix = 1 To 20
					If ctarg(ix - 1).Text <> "" Then
						ifctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then ifmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(fctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(fmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
		End Select
		' This is set only after the save and reload, so later switches and sNext read from and
		' write to the arrays the grid now reflects.
		gpzpsw = 1
		ctarg(0).Focus()
		
	End Sub
	
	''' <summary>
	''' Every case except the one already selected saves into the current type's arrays and loads
	''' the GP arrays.
	''' </summary>
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		Call fieldhelp(3000)
	End Sub
	
	
	''' <summary>
	''' OLE colors are BGR, so 255 turns the focused field red. Leave restores &amp;HFF0000, which
	''' is blue.
	''' </summary>
	Private Sub maxd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maxd.Enter
		Dim Index As Short = maxd.GetIndex(eventSender)
		maxd(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	''' <summary>
	''' On F1, lines describing this row's field, tagged with its workload number, are added to the
	''' help list, and the help form is shown modally.
	''' </summary>
	Private Sub maxd_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles maxd.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = maxd.GetIndex(eventSender)
		Dim helpstr As String
		If KeyCode = Keys.F1 Then
			helpstr = "Field Name => Max % Difference - (Workload #" & wklnum(Index).Text & ")"""
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = " "
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "Description => This is the maximum difference that will be allowed when comparing"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "the Single CPU % Busy Target against the actual Busy achieved during the Calibration Run."
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub maxd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maxd.Leave
		Dim Index As Short = maxd.GetIndex(eventSender)
		maxd(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub numint_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numint.Enter
		numint.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	''' <summary>
	''' Adds an F1 description for the seconds-per-calibration field to the help list, then shows it
	''' modally.
	''' </summary>
	Private Sub numint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numint.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helpstr As String
		If KeyCode = Keys.F1 Then
			helpstr = "Field Name => Number of Simulated Seconds per Calibration"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = " "
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "Description => This is the number of seconds that must be simulated before"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "the Performance Modeler checks the Single CPU % Busy Target against the"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "actual busy. If the difference between these values is greater than the"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "Max % Difference, the Path Length is adjusted and the Calibration Run"
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			helpstr = "begins again. This test is made for each Batch Workload defined to the model."
			fieldhlp.helpbox.Items.Add(CType(helpstr, Object))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub numint_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numint.Leave
		numint.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' Saves the visible rows into the arrays of the current CP type, then toggles between
	''' workloads 1–20 and 21–nas. While the button reads "Next", the first page is showing.
	''' </summary>
	Private Sub sNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sNext.Click
		Dim ix, ij, ip As Short
		
		
		For ix = 1 To 20
			' Only visible rows are saved. Rows hidden because the second page is short still hold
			' old text, and that text must not be written back.
			If ctarg(ix - 1).Visible Then
				Select Case gpzpsw
					Case 1
						If ctarg(ix - 1).Text <> "" Then fctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then fmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
					Case 2
						If ctarg(ix - 1).Text <> "" Then zfctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then zfmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
					Case 3
						If ctarg(ix - 1).Text <> "" Then ifctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then ifmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
				End Select
			End If 
		Next ix
		
		If sNext.Text = "Next" Then
			sNext.Text = "Back"
			' Puts the button just below the last filled row. Workload nas lands in row nas-21;
			' for example, nas=25 fills rows 0–4 with workloads 21–25, and the button goes under
			' row 4.
			sNext.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(wklnam(nas - 21).Top) + VB6.PixelsToTwipsY(wklnam(nas - 21).Height))
			ij = 21
			ip = CShort(nas)
		Else
			sNext.Text = "Next"
			sNext.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(wklnam(19).Top) + VB6.PixelsToTwipsY(wklnam(19).Height))
			ij = 1
			ip = 20
		End If
		' ix counts the rows filled, so after the loop it equals the number shown, for example 5
		' for workloads 21–25.
		ix = 0
		Dim dd As Short
		For dd = ij To ip
			ix = ix + 1
			wklnum(ix - 1).Text = Str(dd)
			wklnam(ix - 1).Text = wkl(dd)
			wklnum(ix - 1).Visible = True
			wklnam(ix - 1).Visible = True
			' Each row is filled from the arrays of whichever CP type gpzpsw currently selects, so
			' paging never mixes types.
			Select Case gpzpsw
				Case 1
					ctarg(ix - 1).Text = VB6.Format(fctarg(dd), "####.#0")
					maxd(ix - 1).Text = VB6.Format(fmaxd(dd), "####.#0")
				Case 2
					ctarg(ix - 1).Text = VB6.Format(zfctarg(dd), "####.#0")
					maxd(ix - 1).Text = VB6.Format(zfmaxd(dd), "####.#0")
				Case 3
					ctarg(ix - 1).Text = VB6.Format(ifctarg(dd), "####.#0")
					maxd(ix - 1).Text = VB6.Format(ifmaxd(dd), "####.#0")
			End Select
			ctarg(ix - 1).Visible = True
			maxd(ix - 1).Visible = True
		Next dd
		' Hides the rows past the last one filled. On the first page ix ends at 20, so nothing is
		' hidden, and the loop above re-shows rows a shorter second page had hidden.
		For dd = ix + 1 To 20
			wklnum(dd - 1).Visible = False
			wklnam(dd - 1).Visible = False
			ctarg(dd - 1).Visible = False
			maxd(dd - 1).Visible = False
		Next dd
	End Sub
	
	
	''' <summary>
	''' Shows ZAAP values. The caption changes even when gpzpsw is already 2, but then the handler
	''' returns early with no save, reload or focus change.
	''' </summary>
	Private Sub ZAAP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ZAAP.Click
		Me.Text = "Calibration Screen for ZAAP CPs"
		Dim ix As Short
		Select Case gpzpsw
			Case 1
				For ix = 1 To 20
					If ctarg(ix - 1).Text <> "" Then
						fctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then fmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(zfctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(zfmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
			Case 2
				Return
			Case 3
				For ix = 1 To 20
					' The GP or ZIIP edits are stored first, then the same workload's ZAAP values
					' replace the cell text.
					If ctarg(ix - 1).Text <> "" Then
						ifctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then ifmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(zfctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(zfmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
		End Select
		' Marks ZAAP as shown, so sNext and the next type switch save the grid into zfctarg and
		' zfmaxd.
		gpzpsw = 2
		ctarg(0).Focus()
	End Sub
	
	
	''' <summary>
	''' Shows ZIIP values in the same way, saving GP or ZAAP edits first. The handler returns early
	''' when gpzpsw is already 3.
	''' </summary>
	Private Sub ZIIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ZIIP.Click
		Me.Text = "Calibration Screen for ZIIP CPs"
		Dim ix As Short
		Select Case gpzpsw
			Case 1
				For ix = 1 To 20
					If ctarg(ix - 1).Text <> "" Then
						fctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then fmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(ifctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(ifmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
			Case 2
				For ix = 1 To 20
					If ctarg(ix - 1).Text <> "" Then
						zfctarg(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(ctarg(ix - 1).Text)
						If maxd(ix - 1).Text <> "" Then zfmaxd(CInt(CDbl(wklnum(ix - 1).Text))) = CDbl(maxd(ix - 1).Text)
						ctarg(ix - 1).Text = VB6.Format(ifctarg(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
						maxd(ix - 1).Text = VB6.Format(ifmaxd(CInt(CDbl(wklnum(ix - 1).Text))), "####.#0")
					End If 
				Next ix
			Case 3
				Return
		End Select
		' Marks ZIIP as shown, so later saves go to ifctarg and ifmaxd.
		gpzpsw = 3
		ctarg(0).Focus()
	End Sub
End Class
