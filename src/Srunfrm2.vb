Option Strict Off
Option Explicit On
Friend Class Srunfrm2
	Inherits System.Windows.Forms.Form
	'Srunfrm2.frm : the window a simulation run reports into. runsim is started by the callers
	' (smnurun, mrunprog, the wizards), never from this form's Load or Shown; Sprform fills it.

	Private Sub stopButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles stopButton.Click
		' runsim ends at its next interval on runsw; mrunprog and the wizards end the batch on
		' mstop.
		runsw = 1
		mstop = 1
	End Sub

	Private Sub restart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles restart.Click
		' The model is read again from the screens and run from the start.
		smnurun()
	End Sub

	Private Sub PrintButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintButton.Click
		'** print question form
		printquest_Form = New printquest()
		printquest_Form.sizeIt()
		printquest_Form.fntextV = CurDir() & "\SIM.PRT" ' preset file name for print
		printquest_Form.fnnumericV = CurDir() & "\SIM.NUM" ' preset file name for print
		printquest_Form.ShowDialog()
	End Sub

	Private Sub returnButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles returnButton.Click
		' Hidden, not closed: the graph windows and mrunprog show this same form again.
		Me.Hide()
		flagRunSimFormShown = 0
	End Sub

	Private Sub Srunfrm2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' The X box (and Close from the wizards' Cancel) hides the form like Return, so
		' srunfrm2_Form stays usable.
		If eventArgs.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
			eventArgs.Cancel = True
			Me.Hide()
			flagRunSimFormShown = 0
		End If
	End Sub

	Private Sub zAAPButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zAAPButton.Click
		' 0 is general, 1 zAAP, 2 zIIP; a second press goes back to the general display.
		If zoutsw = 1 Then
			zoutsw = 0
		Else
			zoutsw = 1
		End If
		srefresh()
	End Sub

	Private Sub zIIPButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zIIPButton.Click
		If zoutsw = 2 Then
			zoutsw = 0
		Else
			zoutsw = 2
		End If
		srefresh()
	End Sub

	Private Sub srefresh()
		' While running, runsim redraws at its next interval; once the run has ended (Stop
		' disabled) the grid is redrawn here.
		If stopButton.Enabled Then
			refrsw = 1
		Else
			Sprform()
		End If
	End Sub

	Private Sub graphButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles graphButton.Click
		Dim i As Integer
		' One row per workload; sgraphin's Graph button opens the tracking graph sgraphou.
		For i = 1 To 40
			sgraphin.Check1(i - 1).CheckState = System.Windows.Forms.CheckState.Unchecked
			If i <= nas Then
				sgraphin.wklname(i - 1).Text = wkl(i)
				sgraphin.wklnum(i - 1).Visible = True
				sgraphin.wklname(i - 1).Visible = True
				sgraphin.Check1(i - 1).Visible = True
			Else
				sgraphin.wklnum(i - 1).Visible = False
				sgraphin.wklname(i - 1).Visible = False
				sgraphin.Check1(i - 1).Visible = False
			End If
		Next i
		graphnum = 0
		sgraphin.Show()
	End Sub

	Private Sub utilButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles utilButton.Click
		' sgrapho2's Load sets grsw to 2, so Sprform draws its bars; its Return shows this form
		' again.
		Me.Hide()
		sgrapho2.Show()
		Sprform()
	End Sub
End Class
