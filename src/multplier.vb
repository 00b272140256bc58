' A dialog that multiplies one workload's arrival rate, or its terminal count when the workload's
' type is "B" or "b", by a factor the user enters. The workload is picked by arrivptr, which is
' shared with the rest of the program, and the factor is kept in multvalue. Pressing Enter in the
' text box scales only the value shown on screen2s_Form. The OK button instead scales the workload
' arrays, calls growwklds and refills the screens. It then reports any change to the interval
' (FINTER) or to the workload count (nas) on screen1s_Form.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class multplier
	Inherits System.Windows.Forms.Form
	
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		' Cancel closes the form, while every other exit path only hides it.
		Me.Close()
	End Sub
	
	Public Sub sizeIt()
		' Each size goes from pixels to twips, is scaled, and goes back to pixels. For example,
		' with scrya 1.5 a 300-pixel height becomes about 450 pixels.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		
		label1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Left) * scrxa)
		label1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Top) * scrya)
		label1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Height) * scrya)
		label1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Width) * scrxa)
		' The font is set to the absolute size fsize rather than scaled.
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
		
		' With "###.00" a factor of 2.5 shows as "2.50", and 0.5 shows as ".50".
		multfactor.Text = VB6.Format(multvalue, "###.00")
	End Sub
	
	Private Sub multplier_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If tabswi = 0 Then
			label1.TabStop = False
		Else
			label1.TabStop = True
		End If
	End Sub
	
	Private Sub multfactor_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles multfactor.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' The modifier bits are kept in the high word of KeyData, so Shift gives 1, Ctrl gives 2
		' and Alt gives 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim xxx As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' Str puts a leading space before a positive number, so arrivptr 3 gives "Workload #
			' 4".
			xxx = "Field Name => Multiplication Factor - (Workload #" & Str(arrivptr + 1) & ")"
			fieldhlp.helpbox.Items.Add((xxx))
			xxx = " "
			fieldhlp.helpbox.Items.Add((xxx))
			xxx = "Description => Multiplication Factor to be applied to this Workload"
			fieldhlp.helpbox.Items.Add((xxx))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	'UPGRADE_WARNING: Event multfactor.KeyPress may fire when form is initialized.
	Private Sub multfactor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles multfactor.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Esc hides the dialog without applying anything, and setting KeyAscii to 0 swallows the
		' key.
		If KeyAscii = 27 Then
			KeyAscii = 0
			Me.Hide()
		End If
		If KeyAscii = 13 Then
			' If Enter is pressed on non-numeric text, the key is swallowed and the dialog stays
			' open.
			If Not IsNumeric(multfactor.Text) Then
				eventArgs.Handled = True
				Exit Sub
			End If
			multvalue = CDbl(multfactor.Text)
			KeyAscii = 0
			' A zero or negative factor leaves the field unchanged, but the dialog still hides.
			If multvalue > 0 Then
				If screen2s_Form.type(arrivptr).Text = "B" Or screen2s_Form.type(arrivptr).Text = "b" Then
					' For example, numterm "10" with a factor of 2.5 becomes "25.00".
					screen2s_Form.numterm(arrivptr).Text = VB6.Format(multvalue * CDbl(screen2s_Form.numterm(arrivptr).Text), "##0.00")
				Else
					screen2s_Form.arriv(arrivptr).Text = VB6.Format(multvalue * CDbl(screen2s_Form.arriv(arrivptr).Text), "####0.00")
				End If
			End If
			Me.Hide()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		' A zero here marks Enter and Esc as handled so the text box ignores them.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub OK1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK1.Click
		Dim oldInter As Double
		Dim nasx As Integer
		' If the text is not numeric, nothing happens and the dialog stays open.
		If Not IsNumeric(multfactor.Text) Then
			Exit Sub
		End If
		multvalue = CDbl(multfactor.Text)
		If multvalue <= 0 Then
			Me.Hide()
		Else
			' arrivptr becomes the workload shown on that row less one, so the page from 21 scales
			' workload 21 up.
			arrivptr = CInt(screen2s_Form.wklnum(arrivptr).Text) - 1
			' The three get calls run before the arrays are scaled, and the fill calls run
			' afterwards.
			sgetscreen2()
			sgetzworkl() 'Get Workload Data from Z Arrays
			sgetiworkl() 'Get Workload Data from I Arrays
			' FINTER and nas are saved so that any change made by the calls below can be reported.
			oldInter = FINTER
			nasx = nas
			' The workload arrays are 1-based, so arrivptr + 1 is the workload on the row.
			If MS(arrivptr + 1) = "B" Or MS(arrivptr + 1) = "b" Then
				fterms(arrivptr + 1) = multvalue * fterms(arrivptr + 1)
				' ftermx is set to match the scaled fterms.
				ftermx(arrivptr + 1) = fterms(arrivptr + 1)
			Else
				FARRIV(arrivptr + 1) = multvalue * FARRIV(arrivptr + 1)
			End If
			Call growwklds((arrivptr))
			' The screens are refilled starting from the workload number shown on the first row.
			Call sfillscr2(CInt(screen2s_Form.wklnum(0).Text))
			Call sfillzwrk(CInt(screen2s_Form.wklnum(0).Text))
			Call sfilliwrk(CInt(screen2s_Form.wklnum(0).Text))
			Me.Hide()
			If oldInter <> FINTER Then
				screen1s_Form.INTERVAL.Text = VB6.Format(FINTER, "0.0000")
				ans = MsgBox("This Operation changed the Simulation Time Interval from " & VB6.Format(oldInter, "0.0000") & " to " & VB6.Format(FINTER, "0.0000") & " seconds", MsgBoxStyle.Information, "Warning")
			End If
			If nasx <> nas Then
				screen1s_Form.numwkl.Text = VB6.Format(nas, "#0")
			End If
		End If
	End Sub
End Class
