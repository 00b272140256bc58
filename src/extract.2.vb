Option Strict Off
Option Explicit On
Partial Friend Class extract
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Cancel closes every open file before the form goes, so no file is left open once the main
	''' screen is back.
	''' </summary>
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		' With no argument, FileClose closes all files opened through FileOpen, not just one.
		Call FileClose()
		Me.Close()
		screen1s_Form.Show()
	End Sub
	
	Private Sub dat1dd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1dd.Enter
		' OLE colours are stored as 0x00BBGGRR, so &HFF& sets red to 255 and gives pure red.
		dat1dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat1dd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1dd.Leave
		' In the same 0x00BBGGRR layout, &HFF0000 sets blue to 255, so leaving a field always
		' turns it back to blue.
		dat1dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub dat1mm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1mm.Enter
		dat1mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat1mm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1mm.Leave
		dat1mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub dat1yy_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1yy.Enter
		dat1yy.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat1yy_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1yy.Leave
		dat1yy.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub dat2dd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2dd.Enter
		dat2dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat2dd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2dd.Leave
		dat2dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub dat2mm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2mm.Enter
		dat2mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat2mm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2mm.Leave
		dat2mm.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub dat2yy_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2yy.Enter
		dat2yy.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat2yy_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat2yy.Leave
		dat2yy.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
End Class
