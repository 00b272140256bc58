Partial Friend Class cputablwiz
	Inherits System.Windows.Forms.Form
	
	
	Private Sub rep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep.Click
		Dim Index As Short = rep.GetIndex(eventSender)
		Dim i As Short
		
		' The table holds at most eight processors; a copy request when full is ignored.
		If cputablwiz_number = 8 Then Exit Sub
		' Walk from the new last slot back toward the clicked row, so each row is copied down
		' before it is overwritten. With 3 rows and row 1 clicked, slot 3 takes row 2, then slot 2
		' takes row 1, leaving rows 1 and 2 identical.
		For i = cputablwiz_number To Index + 1 Step -1
			CPUDESCR(i).Text = CPUDESCR(i - 1).Text
			CPUDESCR(i).Visible = True
			CPUSPEED(i).Text = CPUSPEED(i - 1).Text
			CPUSPEED(i).Visible = True
			NUMCPUS(i).Text = NUMCPUS(i - 1).Text
			NUMCPUS(i).Visible = True
			' Both radio buttons are copied so the new row keeps the same Hiper Dispatch choice.
			HiperY(i).Checked = HiperY(i - 1).Checked
			HiperN(i).Checked = HiperN(i - 1).Checked
			HiperRB(i).Visible = True
			del(i).Visible = True
			rep(i).Visible = True
			cpunum(i).Visible = True
			sel(i).Visible = True
			
			'Copy same values to the zcputablwiz form.
			zcputablwiz.CPUDESCR(i).Text = zcputablwiz.CPUDESCR(i - 1).Text
			zcputablwiz.CPUDESCR(i).Visible = True
			zcputablwiz.CPUSPEED(i).Text = zcputablwiz.CPUSPEED(i - 1).Text
			zcputablwiz.CPUSPEED(i).Visible = True
			zcputablwiz.NUMCPUS(i).Text = zcputablwiz.NUMCPUS(i - 1).Text
			zcputablwiz.NUMCPUS(i).Visible = True
			
			zcputablwiz.cpunum(i).Visible = True
			zcputablwiz.sel(i).Visible = True
			zcputablwiz.Picture1(i).Visible = True
			zcputablwiz.Option1(i).Visible = True
			zcputablwiz.Option2(i).Visible = True
			
			'Copy same values to the icputablwiz form.
			icputablwiz.CPUDESCR(i).Text = icputablwiz.CPUDESCR(i - 1).Text
			icputablwiz.CPUDESCR(i).Visible = True
			icputablwiz.CPUSPEED(i).Text = icputablwiz.CPUSPEED(i - 1).Text
			icputablwiz.CPUSPEED(i).Visible = True
			icputablwiz.NUMCPUS(i).Text = icputablwiz.NUMCPUS(i - 1).Text
			icputablwiz.NUMCPUS(i).Visible = True
			
			icputablwiz.cpunum(i).Visible = True
			icputablwiz.sel(i).Visible = True
			icputablwiz.Picture1(i).Visible = True
			icputablwiz.Option1(i).Visible = True
			icputablwiz.Option2(i).Visible = True
		Next i 
		' Count the added row only after all three forms have been shifted, since the loop starts
		' from the old count.
		cputablwiz_number = cputablwiz_number + 1
	End Sub
	
	Private Sub rep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles rep.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = rep.GetIndex(eventSender)
		Dim fieldhelpstring As String
		
		If KeyCode <> System.Windows.Forms.Keys.F1 Then Exit Sub
		
		' Str adds a leading space before a positive number, so row 0 shows as "Processor # 1".
		fieldhelpstring = "Field Name => Repeat Pushbutton - (Processor #" & Str(Index + 1) & ")"
		fieldhlp.helpbox.Items.Add((fieldhelpstring))
		
		' Blank line separating the field name from its description.
		fieldhelpstring = " "
		fieldhlp.helpbox.Items.Add((fieldhelpstring))
		
		fieldhelpstring = "Description => Click or press Enter to replicate this processor"
		fieldhlp.helpbox.Items.Add((fieldhelpstring))
		
		fieldhlp.ShowDialog()
	End Sub
	
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
		Dim Index As Short = sel.GetIndex(eventSender)
		cptr = Index
		
		' Create a new CPUSelect form
		Dim selectForm As New CPUSelect("GCP")
		' set the beginning value in the popup
		selectForm.startingCPU = CPUDESCR(Index).Text
		If selectForm.ShowDialog() = DialogResult.OK Then
			' The catalogue entry picked in the popup fills in the description, engine count and
			' per-engine speed.
			CPUDESCR(Index).Text = CPUData_inst.processor("GCP", selectForm.cpuIndex)
			' Reset the 'Number of CPUs' and 'Speed per Engine'
			NUMCPUS(Index).Text = CPUData_inst.engines("GCP", selectForm.cpuIndex)
			CPUSPEED(Index).Text = CPUData_inst.OneEngineMIPS("GCP", selectForm.cpuIndex)
			
			' Reset the 'Hiper Dispatch' box and radio buttons
			Dim cpuIndex As Integer = CPUData_inst.getIndex("GCP", CPUDESCR(Index).Text)
			If cpuIndex <> -1 Then
				' if this processor was found in the database reset the
				' 'Hiper Dispatch' options
				If CPUData_inst.HiperDispatch(CPUDESCR(Index).Text) = "H" Then
					' if this is set to 'H' in the database turn the Hiper Dispatch 'Yes' on.
					HiperY(Index).Checked = True
					HiperN(Index).Checked = False
				Else
					HiperN(Index).Checked = True
					HiperY(Index).Checked = False
				End If
			Else
				' if this processor wasn't found in the database turn the
				' Hiper Dispatch 'Yes' on
				HiperY(Index).Checked = True
				HiperN(Index).Checked = False
			End If
		End If
		selectForm.Close()
		selectForm = Nothing
	End Sub
	
End Class
