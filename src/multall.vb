' Asks for a factor and multiplies the workloads' load by it: rows typed "B" or "b" get their
' terminal count scaled, and all other rows their arrival rate. Clicking OK copies the screen
' pages into the model arrays, scales the arrays and calls growwklds(99). It then refills the
' pages and reports on screen1s any change to FINTER or nas. Pressing Enter in the factor box
' instead scales only the fields on the screen2s page shown. A factor of zero or less hides the
' dialog with nothing changed, and non-numeric text leaves it open.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class multall
	Inherits System.Windows.Forms.Form
	
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Converts each position and size to twips, multiplies by scrxa across or scrya down, then
	''' converts back, e.g. a 1600-twip width with scrxa 1.25 becomes 2000 twips. It scales the
	''' current values, so a second call compounds the scaling; fonts are set to fsize rather than
	''' scaled.
	''' </summary>
	Sub sizeIt()
		
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		
		label1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Left) * scrxa)
		label1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Top) * scrya)
		Me.label1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.label1.Height) * scrya)
		label1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Width) * scrxa)
		label1.Font = VB6.FontChangeSize(label1.Font, fsize)
		
		OK1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(OK1.Left) * scrxa)
		OK1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(OK1.Top) * scrya)
		OK1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(OK1.Height) * scrya)
		OK1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(OK1.Width) * scrxa)
		OK1.Font = VB6.FontChangeSize(OK1.Font, fsize)
		
		cancel.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(cancel.Left) * scrxa)
		cancel.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(cancel.Top) * scrya)
		cancel.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(cancel.Height) * scrya)
		cancel.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(cancel.Width) * scrxa)
		cancel.Font = VB6.FontChangeSize(cancel.Font, fsize)
		
		multfactor.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(multfactor.Left) * scrxa)
		multfactor.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(multfactor.Top) * scrya)
		multfactor.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(multfactor.Height) * scrya)
		multfactor.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(multfactor.Width) * scrxa)
		multfactor.Font = VB6.FontChangeSize(multfactor.Font, fsize)

	End Sub
	
	Private Sub multall_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' "###.00" shows two decimals, e.g. 1.5 shows as "1.50".
		multfactor.Text = VB6.Format(multvalue, "###.00")
		If tabswi = 0 Then
			label1.TabStop = False
		Else
			label1.TabStop = True
		End If
	End Sub
	
	Private Sub multfactor_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles multfactor.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim msge As String
		' F1 adds three help lines to fieldhlp's list and shows it modally.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			msge = "Field Name => Multiplication Factor"
			fieldhlp.helpbox.Items.Add((msge))
			msge = " "
			fieldhlp.helpbox.Items.Add((msge))
			msge = "Description => Multiplication Factor to be applied to each workload in model LPAR"
			fieldhlp.helpbox.Items.Add((msge))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub multfactor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles multfactor.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim ixx As Short
		Dim index As Short
		' Escape is swallowed without closing the dialog; on Enter, non-numeric text is swallowed
		' too and the dialog stays open.
		If KeyAscii = 27 Then
			KeyAscii = 0
		ElseIf KeyAscii = 13 Then 
			If Not IsNumeric(multfactor.Text) Then
				KeyAscii = 0
				GoTo EventExitSub
			End If
			multvalue = CDbl(multfactor.Text)
			KeyAscii = 0
			If multvalue <= 0 Then
				Me.Hide()
				GoTo EventExitSub
			End If
			For ixx = 1 To Math.Min(nas, 20)
				' Enter edits the screen2s fields directly, the 20 rows of the page shown. A "B" or
				' "b" row scales its terminal count and any other row its arrival rate, e.g. 1.5
				' times 2.00 gives "3.00". The model arrays, interval and workload count are left
				' alone.
				If screen2s_Form.type(ixx - 1).Text = "B" Or screen2s_Form.type(ixx - 1).Text = "b" Then
					screen2s_Form.numterm(ixx - 1).Text = VB6.Format(multvalue * CDbl(screen2s_Form.numterm(ixx - 1).Text), "##0.00")
				Else
					screen2s_Form.arriv(ixx - 1).Text = VB6.Format(multvalue * CDbl(screen2s_Form.arriv(ixx - 1).Text), "####0.00")
				End If
			Next ixx
		Else
			' Other keys pass through unchanged so the factor can be typed.
			GoTo EventExitSub
		End If
		Me.Hide()
EventExitSub: 
		eventArgs.KeyChar = Chr(KeyAscii)
		' A KeyAscii of 0 marks the key handled so the text box does not receive it.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub OK1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK1.Click
		
		Dim xinterval As Double
		Dim i, j, index As Short
		If Not IsNumeric(multfactor.Text) Then
			Exit Sub
		End If
		multvalue = CDbl(multfactor.Text)
		If multvalue <= 0 Then
			Me.Hide()
			Exit Sub
		End If
		Call sgetscreen2()
		Call sgetzworkl()
		Call sgetiworkl()
		' xinterval and j keep FINTER and nas as they were, so the end of the method can tell
		' whether the scaling or growwklds changed them.
		xinterval = FINTER
		j = nas
		For i = 1 To nas
			If MS(i) = "B" Or MS(i) = "b" Then
				' Terminal counts go to both fterms and ftermx, e.g. a factor of 1.5 on 4
				' terminals gives 6 in each.
				fterms(i) = multvalue * fterms(i)
				ftermx(i) = fterms(i)
			Else
				FARRIV(i) = multvalue * FARRIV(i)
			End If
		Next i
		Call growwklds(99)
		' Refilling from the workload number in the first row keeps the same page on screen.
		Call sfillscr2(CInt(screen2s_Form.wklnum(0).Text))
		Call sfillzwrk(CInt(screen2s_Form.wklnum(0).Text))
		Call sfilliwrk(CInt(screen2s_Form.wklnum(0).Text))
		Me.Hide()
		If xinterval <> FINTER Then
			screen1s_Form.INTERVAL.Text = VB6.Format(FINTER, "0.0000")
			ans = MsgBox("This Operation changed the Simulation Time Interval from " & VB6.Format(xinterval, "0.0000") & " to " & VB6.Format(FINTER, "0.0000") & " seconds", MsgBoxStyle.Information, "Warning")
		End If
		' The workload count field is rewritten only when nas changed.
		If j <> nas Then
			screen1s_Form.numwkl.Text = VB6.Format(nas, "#0")
		End If
	End Sub
End Class
