''' <summary>
''' The help list. F1 on a field adds lines to the default instance's helpbox and shows it
''' modally; cathelp and fieldhelp fill a new helpform, which is this form under that name.
''' </summary>
Partial Friend Class fieldhlp
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	' A modal close only hides the default instance, so the list is emptied here for the next F1.
	Private Sub fieldhlp_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		helpbox.Items.Clear()
	End Sub
End Class
