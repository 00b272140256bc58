' Dialog that asks for a multiplication factor and scales one LPMIPS text box on screen3s_Form,
' the one at index lpmipsptr. sizeIt resizes every control by the shared scrxa, scrya and fsize
' values and fills the input from multvalue. Enter or OK checks that the input is numeric, stores
' it in multvalue and, if it is positive, multiplies the target box by it before hiding. Escape
' hides the form without applying anything, while Cancel closes it. F1 appends help lines to
' fieldhlp and shows it modally.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class multlpar
	Inherits System.Windows.Forms.Form
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		Me.Close()
	End Sub
	
    Sub sizeIt()
        
        ' Each size is converted to twips, scaled, then converted back to pixels. For example,
        ' with scrya 1.2 a 300-pixel height becomes about 360 pixels.
        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
        label1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Left) * scrxa)
        label1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Top) * scrya)
        label1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Height) * scrya)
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
        ' With the "###.00" format, a whole part of zero prints nothing, so 0.5 shows as ".50" and
        ' 2 shows as "2.00".
        multfactor.Text = VB6.Format(multvalue, "###.00")
        
    End Sub
	
	Private Sub multlpar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        ' A tabswi of zero keeps label1 out of the tab order.
        If tabswi = 0 Then
            label1.TabStop = False
        Else
            label1.TabStop = True
        End If

	End Sub
	
	Private Sub multfactor_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles multfactor.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
			
        Dim [cstr] As String	
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' Str puts a leading space before a positive number, and lpmipsptr is shown plus one.
			' An index of 2 reads "(LPAR # 3)".
			[cstr] = "Field Name => Multiplication Factor" & " - (LPAR #" & Str(lpmipsptr + 1) & ")"
			fieldhlp.helpbox.Items.Add([cstr])
			[cstr] = " "
			fieldhlp.helpbox.Items.Add([cstr])
			[cstr] = "Description => Multiplication Factor to be applied to this LPAR"
			fieldhlp.helpbox.Items.Add([cstr])
			fieldhlp.ShowDialog()
		End If
		
	End Sub
	
	Private Sub multfactor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles multfactor.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' 27 is Escape and 13 is Enter. Hide keeps this form instance, whereas Close is used by
		' Cancel.
		If KeyAscii = 27 Then
			KeyAscii = 0
			Me.Hide()
		ElseIf KeyAscii = 13 Then
			' Text that is empty or not numeric keeps the form open with a message, and the
			' key is marked as handled so no newline is inserted.
			If Not IsNumeric(multfactor.Text) Then
				MsgBox("Multiplication Factor must be numeric")
				eventArgs.Handled = True
				Exit Sub
			End If
			' The value is stored even when it is zero or negative, but then the target box is
			' left unchanged.
			multvalue = CDbl(multfactor.Text)
			KeyAscii = 0
            If multvalue > 0 Then
                ' With Option Strict Off, the box text converts to a number here. A factor of 1.5
                ' on "200" gives "300.00".
                screen3s_Form.LPMIPS(lpmipsptr).Text = VB6.Format(multvalue * screen3s_Form.LPMIPS(lpmipsptr).Text, "####0.00")
            End If
            Me.Hide()
		End If
		' A zeroed key becomes Chr(0) and is marked handled, so Escape and Enter insert nothing.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If

	End Sub

    Private Sub OK1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK1.Click
        ' This uses the same check and update as the Enter key, so both ways of accepting the
        ' value behave alike.
        If Not IsNumeric(multfactor.Text) Then
            MsgBox("Multiplication Factor must be numeric")
            Exit Sub
        End If
        multvalue = CDbl(multfactor.Text)
        If multvalue > 0 Then
            screen3s_Form.LPMIPS(lpmipsptr).Text = VB6.Format(multvalue * screen3s_Form.LPMIPS(lpmipsptr).Text, "####0.00")
        End If
        Me.Hide()
    End Sub

End Class
