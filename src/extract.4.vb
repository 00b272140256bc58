' A Windows Forms dialog that gathers filter settings and starts an extraction of RMF report data.
' The run button copies a SYSID filter, a time window and a date window from the form into shared
' switches and targets. It then validates the numeric fields and calls one extraction routine,
' chosen by extrsw (mode) and formsw (format). Each filter text box turns red while it has focus
' and blue when focus leaves. Pressing F1 in a text box fills fieldhlp's list with help text and
' shows it modally.
Partial Friend Class extract
	Inherits System.Windows.Forms.Form
	
	Private Sub run_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles run.Click
		
		' The wait cursor is set here, and every exit path below puts back the Default cursor
		' first, so any new early exit must do the same.
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		Dim i, j, k As Integer
		
		' The switches are written to shared variables section by section. If a later check fails
		' and exits, the switches set earlier keep their new values.
		If Option3(0).Checked Then
			
			sysidsw = 1
			' The SYSID is stored upper-cased, so "sys1" is kept as "SYS1".
			sysidfilt = UCase(sysidtext.Text)
			
		Else
			
			sysidsw = 0
			
		End If
		
		If Option5(0).Checked Then
			
			timfiltsw = 1
			' If any of the four fields is not numeric, control jumps to numerror with timfiltsw
			' already set to 1.
			If Not (IsNumeric(tim1hh.Text) And IsNumeric(tim1mm.Text) And IsNumeric(tim2hh.Text) And IsNumeric(tim2mm.Text)) Then GoTo numerror
			' Times become minutes after midnight, so 13:45 gives 13*60+45 = 825. Hours and
			' minutes have no range check, so 25:70 gives 1570.
			tim1targ = CInt(tim1hh.Text) * 60 + CInt(tim1mm.Text)
			tim2targ = CInt(tim2hh.Text) * 60 + CInt(tim2mm.Text)
			
		Else
			
			timfiltsw = 0
			
		End If
		
		If Option6(0).Checked Then
			
			datfiltsw = 1
			If Not (IsNumeric(dat1mm.Text) And IsNumeric(dat1dd.Text) And IsNumeric(dat1yy.Text) And IsNumeric(dat2mm.Text) And IsNumeric(dat2dd.Text) And IsNumeric(dat2yy.Text)) Then GoTo numerror
			dat1mmtarg = CInt(dat1mm.Text)
			dat1ddtarg = CInt(dat1dd.Text)
			dat1yytarg = CInt(dat1yy.Text)
			dat2mmtarg = CInt(dat2mm.Text)
			dat2ddtarg = CInt(dat2dd.Text)
			dat2yytarg = CInt(dat2yy.Text)
			
			' Each month must be 1–12 and each day 1–31. These checks are independent of each
			' other, and the year is not restricted. Any failure shows one message and exits.
			If dat1mmtarg < 1 Or dat1mmtarg > 12 Then
				
				GoTo datfilterror
				
			End If
			
			If dat2mmtarg < 1 Or dat2mmtarg > 12 Then
				
				GoTo datfilterror
				
			End If
			
			If dat1ddtarg < 1 Or dat1ddtarg > 31 Then
				
				GoTo datfilterror
				
			End If
			
			If dat2ddtarg < 1 Or dat2ddtarg > 31 Then
				
				GoTo datfilterror
				
			End If
			
			' This jump skips the error block when all four range checks pass.
			GoTo datfiltok
			
datfilterror: 
			
			MsgBox("Invalid Date specified in Date Filter!", MsgBoxStyle.OkOnly, "Format Error")
			
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
			
datfiltok: 
			
		Else
			
			datfiltsw = 0
			
		End If
		
		
		' The input file name is read for every mode before the dispatch.
		rmfinfn = rmfinf.Text
		
		' extrsw selects the extraction mode, and formsw selects the report format within that
		' mode.
		Select Case extrsw
			
			Case 0
				
				rmfinfn = rmfinf.Text
				rmfout1f = out1name.Text
				rmfout2f = out2name.Text
				rmfout3f = out3name.Text
				rmfout4f = out4name.Text
                rmfout5f = out5name.Text

                Select Case formsw

                    Case 0

                        Call extrlpar()

                    Case 1

                        ' In mode 0, only format 1 refuses a date filter. It is rejected before
                        ' extrcmlp runs.
                        If datfiltsw = 1 Then

                            MsgBox("Date Filtering not supported for CMF Reports!", MsgBoxStyle.OkOnly, "Unsupported Function")

                            Me.Cursor = System.Windows.Forms.Cursors.Default
                            Exit Sub

                        End If

                        Call extrcmlp()

                End Select
				
			Case 1
				
				' Mode 1 checks the CPU count first. Zero is rejected, but a negative value
				' passes.
				If Not IsNumeric(numcptext.Text) Then GoTo numerror
				numofcps = CInt(numcptext.Text)
				If numofcps = 0 Then
					
					MsgBox("Number Of General CPUs cannot be 0. ", MsgBoxStyle.OkOnly, "Error!")
					
					Me.Cursor = System.Windows.Forms.Cursors.Default
					Exit Sub
					
				End If

                ' In mode 1 the date filter is refused for both formats, after the CPU count has
                ' been accepted.
                If datfiltsw = 1 Then

                    MsgBox("Date Filtering not supported for Compat Mode Reports!", MsgBoxStyle.OkOnly, "Unsupported Function")

                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Exit Sub

                End If

                If Not (IsNumeric(numzaaptext.Text) And IsNumeric(numziiptext.Text)) Then GoTo numerror
                numofzaaps = CInt(numzaaptext.Text)
                numofziips = CInt(numziiptext.Text)
                ipsname = ipsfname.Text
                icsname = icsfname.Text
                ' The name is refused if it is empty or exactly three spaces. Left returns at most
                ' eight characters, so only a three-space name equals the compared string; a name
                ' of four spaces passes.
                If Strings.Left(ipsname, 8) = "   " Or ipsname = "" Then

                    MsgBox("IPS File Name is Invalid!", MsgBoxStyle.OkOnly, "Unsupported Function")

                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Exit Sub

                End If

                If Strings.Left(icsname, 8) = "   " Or icsname = "" Then

                    MsgBox("ICS File Name is Invalid!", MsgBoxStyle.OkOnly, "Unsupported Function")

                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Exit Sub

                End If
				' Modes 1 and 2 use only the first two output names.
				rmfout1f = out1name.Text
				rmfout2f = out2name.Text

                Select Case formsw

                    Case 0

                        Call extrwkl()

                    Case 1

                        Call extrcmwk()

                End Select

			Case 2
				
				' Mode 2 checks all three counts as numbers before the zero test. Unlike mode 1
				' and format 1 of mode 0, it allows a date filter.
				If Not (IsNumeric(numcptext.Text) And IsNumeric(numzaaptext.Text) And IsNumeric(numziiptext.Text)) Then GoTo numerror
				numofcps = CInt(numcptext.Text)
				If numofcps = 0 Then
					
					MsgBox("Number Of General CPUs cannot be 0. ", MsgBoxStyle.OkOnly, "Error!")
					
					Me.Cursor = System.Windows.Forms.Cursors.Default
					Exit Sub
					
				End If
				
				numofzaaps = CInt(numzaaptext.Text)
				numofziips = CInt(numziiptext.Text)
				
				rmfout1f = out1name.Text
				rmfout2f = out2name.Text

                If formsw = 0 Then
                    Call extrwgl()
                Else
                    Call extrcmwg()
                End If
				
		End Select
		
		Me.Cursor = System.Windows.Forms.Cursors.Default
		' This exit stops a successful run from falling through into numerror.
		Exit Sub
		
' This is the shared jump target for every non-numeric field in any mode. It reports the error and
' restores the cursor.
numerror: 
		MsgBox("Invalid number specified!", MsgBoxStyle.OkOnly, "Format Error")
		Me.Cursor = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	
	Private Sub sysidtext_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sysidtext.Enter
		
		' FromOle reads colors as BGR, so &HFF is red. The field is red while focused, and Leave
		' sets &HFF0000, which is blue.
		sysidtext.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
	End Sub
	

	Private Sub sysidtext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles sysidtext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Shift holds the modifier bits from the upper word of KeyData, but only KeyCode is
		' tested.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => Filter on SYSID"
			' Lines are appended to helpbox.Items and not cleared here. ShowDialog blocks until
			' the help window is closed.
			fieldhlp.helpbox.Items.Add((a))
			
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			
			a = "Description => If multiple system images are included in the same RMF report,"
			fieldhlp.helpbox.Items.Add((a))
			
			a = "use the Filter on SYSID option to extract data for a single system"
			fieldhlp.helpbox.Items.Add((a))
			
			a = "image. The SMFID (4 chars) must be specified when this option is chosen."
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
		
	End Sub
	
	Private Sub sysidtext_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sysidtext.Leave
		
		sysidtext.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		
	End Sub
	
	''' <summary>
	''' The same Enter, F1 and Leave pattern repeats for each of the four time fields. Only the help
	''' text differs.
	''' </summary>
	Private Sub tim1hh_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim1hh.Enter
		
		tim1hh.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
	End Sub
	
	Private Sub tim1hh_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles tim1hh.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => Filter on Time Start (HH)"
			fieldhlp.helpbox.Items.Add((a))
			
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			
			a = "Description => The Starting Time in hours (HH) for the filtered extract report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
		
	End Sub
	
	Private Sub tim1hh_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim1hh.Leave
		
		tim1hh.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		
	End Sub
	
	Private Sub tim1mm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim1mm.Enter
		
		tim1mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
	End Sub
	
	Private Sub tim1mm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles tim1mm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => Filter on Time Start (MM)"
			fieldhlp.helpbox.Items.Add((a))
			
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			
			a = "Description => The Starting Time in minutes (MM) for the filtered extract report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
		
	End Sub
	
	Private Sub tim1mm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim1mm.Leave
		
		tim1mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		
	End Sub
	
	Private Sub tim2hh_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim2hh.Enter
		
		tim2hh.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
	End Sub
	
	Private Sub tim2hh_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles tim2hh.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => Filter on Time Stop (HH)"
			fieldhlp.helpbox.Items.Add((a))
			
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			
			a = "Description => The Stopping Time in hours (HH) for the filtered extract report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
		
	End Sub
	
	Private Sub tim2hh_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim2hh.Leave
		
		tim2hh.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		
	End Sub
	
	Private Sub tim2mm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim2mm.Enter
		
		tim2mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
	End Sub
	
	Private Sub tim2mm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles tim2mm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => Filter on Time Stop (MM)"
			fieldhlp.helpbox.Items.Add((a))
			
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			
			a = "Description => The Stopping Time in minutes (MM) for the filtered extract report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
		
	End Sub
	
	''' <summary>
	''' Leaving the last time field also resets it to blue (&amp;HFF0000), matching the other
	''' fields.
	''' </summary>
	Private Sub tim2mm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tim2mm.Leave
		
		tim2mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		
	End Sub
End Class
