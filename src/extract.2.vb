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
		' Close runs first, but the handler still finishes, so the main screen is shown only after
		' this form has been asked to close.
		Me.Close()
		screen1s_Form.Show()
	End Sub
	
	''' <summary>
	''' Enter and Leave come in pairs for each field, so changing one colour without the other would
	''' leave a field red after the caret moves on.
	''' </summary>
	Private Sub dat1dd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1dd.Enter
		' OLE colours are stored as 0x00BBGGRR, so &HFF& sets red to 255 and gives pure red.
		dat1dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub dat1dd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dat1dd.Leave
		' In the same 0x00BBGGRR layout, &HFF0000 sets blue to 255, so leaving a field always
		' turns it back to blue.
		dat1dd.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' The month, day and year parts of both dates each get the same red-on-enter, blue-on-leave
	''' pair as dat1dd.
	''' </summary>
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
	
	''' <summary>
	''' Seeds the output names each report type keeps, so that out1 to out5 name five different
	''' files and switching the report type brings back the names last used for that type.
	''' </summary>
	Private Sub extract_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		' A tabswi of 0 keeps the captions out of the tab order.
		If tabswi = 0 Then
			' The loop bounds match the control arrays: label1 has indexes 0 to 6, timlab 0 to 3
			' and datlab 0 to 5, so seven, four and six captions.
			For i = 0 To 6
				label1(i).TabStop = False
			Next i
			For i = 0 To 3
				timlab(i).TabStop = False
			Next i
			For i = 0 To 5
				datlab(i).TabStop = False
			Next i
			' These captions are single controls rather than array members, so each one is taken
			' out of the tab order by its own line.
			out1lab.TabStop = False
			out2lab.TabStop = False
			out3lab.TabStop = False
			out4lab.TabStop = False
			out5lab.TabStop = False
			ipslabel.TabStop = False
			icslabel.TabStop = False
			numcplab.TabStop = False
			numzaaplab.TabStop = False
			numziiplab.TabStop = False
			sysidlab.TabStop = False
		End If
		' All nine saved names, five for the LPAR report and two for each workload report, are
		' reset on every Load, so names typed during an earlier visit to the form are replaced by
		' these defaults.
		lparNameSave = "LPAR.RPT"
		zaapNameSave = "ZAAP.RPT"
		ziipNameSave = "ZIIP.RPT"
		iflNameSave = "IFL.RPT"
		icfNameSave = "ICF.RPT"
		wklSave = "WKLD.RPT"
		wklRptSave = "RPTGRP.RPT"
		wglSave = "WKLDGOAL.RPT"
		wglRptSave = "RPTCLASS.RPT"
		' The fields start with the LPAR set. Load sets neither extrsw nor the labels, so the
		' fields match the report type only when extrsw is already 0.
		out1name.Text = lparNameSave
		out2name.Text = zaapNameSave
		out3name.Text = ziipNameSave
		out4name.Text = iflNameSave
		out5name.Text = icfNameSave
	End Sub
	
	Private Sub Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click
		Call cathelp("Extract ")
	End Sub
	
	''' <summary>
	''' Report type: 0 LPAR, 1 compatibility workload, 2 goal mode workload. The names on screen
	''' are kept for the type being left and the names of the new type are put back. Only the
	''' LPAR report writes files 3 to 5, only the workload reports need the processor counts, and
	''' only the compatibility report reads the IPS and ICS files.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires both for the button losing the check and for the one gaining it.
		' Only the newly checked button gets past this test, so names are saved and restored once
		' per switch. Checked is read late-bound, which Option Strict Off permits.
		If eventSender.Checked Then
			' The position of the checked button within Option1 becomes the new report type.
			Dim Index As Short = Option1.GetIndex(eventSender)
			' The names on screen are stored under the old extrsw before it changes. Assigning
			' extrsw first would file them under the new type and overwrite the names saved for
			' it.
			Select Case extrsw
				Case 0
					lparNameSave = out1name.Text
					zaapNameSave = out2name.Text
					ziipNameSave = out3name.Text
					iflNameSave = out4name.Text
					icfNameSave = out5name.Text
				' The workload types save only out1 and out2, because out3 to out5 are hidden
				' while they are selected.
				Case 1
					wklSave = out1name.Text
					wklRptSave = out2name.Text
				Case 2
					wglSave = out1name.Text
					wglRptSave = out2name.Text
			End Select
			' Going from LPAR to compatibility: the five names go to lparNameSave through
			' icfNameSave, extrsw becomes 1, and on a fresh load out1name and out2name then get
			' WKLD.RPT and RPTGRP.RPT.
			extrsw = Index
			' A value other than 0, 1 or 2 matches no Case, so the labels and names stay as they
			' were and only the visibility lines below act.
			Select Case extrsw
				Case 0
					out1lab.Text = "LPAR Report File Name"
					out2lab.Text = "ZAAP Report File Name"
					out1name.Text = lparNameSave
					out2name.Text = zaapNameSave
					out3name.Text = ziipNameSave
					out4name.Text = iflNameSave
					out5name.Text = icfNameSave
				' Types 1 and 2 set only the first two fields. out3name to out5name keep the LPAR
				' names, hidden but unchanged, until type 0 is chosen again.
				Case 1
					out1lab.Text = "Workload Report File Name"
					out2lab.Text = "Reporting Group File Name"
					out1name.Text = wklSave
					out2name.Text = wklRptSave
				Case 2
					out1lab.Text = "Workload Report File Name"
					out2lab.Text = "Report Class File Name"
					out1name.Text = wglSave
					out2name.Text = wglRptSave
			End Select
			' For type 2 the tests below hide outputs 3 to 5, show the three count fields and hide
			' both the IPS and the ICS inputs.
			out3lab.Visible = (extrsw = 0)
			out3name.Visible = (extrsw = 0)
			rep3out.Visible = (extrsw = 0)
			out4lab.Visible = (extrsw = 0)
			out4name.Visible = (extrsw = 0)
			rep4out.Visible = (extrsw = 0)
			out5lab.Visible = (extrsw = 0)
			out5name.Visible = (extrsw = 0)
			rep5out.Visible = (extrsw = 0)
			' The counts are shown for every type except 0, so both workload reports take them.
			numcplab.Visible = (extrsw <> 0)
			numcptext.Visible = (extrsw <> 0)
			numzaaplab.Visible = (extrsw <> 0)
			numzaaptext.Visible = (extrsw <> 0)
			numziiplab.Visible = (extrsw <> 0)
			numziiptext.Visible = (extrsw <> 0)
			' IPS and ICS fields, together with their browse buttons, show only for extrsw 1 and
			' are hidden for type 2 as well as type 0.
			ipslabel.Visible = (extrsw = 1)
			ipsfname.Visible = (extrsw = 1)
			ipsin.Visible = (extrsw = 1)
			icslabel.Visible = (extrsw = 1)
			icsfname.Visible = (extrsw = 1)
			icsin.Visible = (extrsw = 1)
		End If
	End Sub
	
	' Yes (index 0) of each filter shows the fields run_Click reads for it.
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		' Only the newly checked button acts, so the sysid fields follow whichever Option3 button
		' is now on: index 0 shows them and any other index hides them.
		If eventSender.Checked Then
			Dim Index As Short = Option3.GetIndex(eventSender)
			sysidlab.Visible = (Index = 0)
			sysidtext.Visible = (Index = 0)
		End If
	End Sub
	
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		Dim i As Short
		If eventSender.Checked Then
			Dim Index As Short = Option5.GetIndex(eventSender)
			' The four time captions and the start and end hour and minute boxes share one test,
			' so they always show or hide together.
			For i = 0 To 3
				timlab(i).Visible = (Index = 0)
			Next i
			tim1hh.Visible = (Index = 0)
			tim1mm.Visible = (Index = 0)
			tim2hh.Visible = (Index = 0)
			tim2mm.Visible = (Index = 0)
		End If
	End Sub
	
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
		Dim i As Short
		If eventSender.Checked Then
			Dim Index As Short = Option6.GetIndex(eventSender)
			' The six date captions and the month, day and year boxes of both dates follow the
			' same index-0 test.
			For i = 0 To 5
				datlab(i).Visible = (Index = 0)
			Next i
			dat1mm.Visible = (Index = 0)
			dat1dd.Visible = (Index = 0)
			dat1yy.Visible = (Index = 0)
			dat2mm.Visible = (Index = 0)
			dat2dd.Visible = (Index = 0)
			dat2yy.Visible = (Index = 0)
		End If
	End Sub
	
	' Format: 0 RMF, 1 CMF.
	Private Sub optformat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optformat.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optformat.GetIndex(eventSender)
			' formsw is simply the position of the selected format button, and nothing here checks
			' its range.
			formsw = Index
		End If
	End Sub
	
	''' <summary>
	''' The input file, IPS and ICS names and the first three output names get the same red and blue
	''' focus pair.
	''' </summary>
	Private Sub rmfinf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rmfinf.Enter
		rmfinf.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub rmfinf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rmfinf.Leave
		rmfinf.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub ipsfname_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ipsfname.Enter
		ipsfname.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub ipsfname_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ipsfname.Leave
		ipsfname.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub icsfname_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles icsfname.Enter
		icsfname.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub icsfname_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles icsfname.Leave
		icsfname.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub out1name_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out1name.Enter
		out1name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub out1name_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out1name.Leave
		out1name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub out2name_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out2name.Enter
		out2name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub out2name_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out2name.Leave
		out2name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub out3name_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out3name.Enter
		out3name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
	End Sub
	
	Private Sub out3name_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles out3name.Leave
		out3name.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub rmfinf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles rmfinf.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Dividing KeyData by &H10000 moves the Shift, Control and Alt flags down to 1, 2 and 4.
		' For Ctrl+F1, KeyData is &H20070 and the division gives 2.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		' KeyCode carries no modifier bits, so Shift+F1 or Ctrl+F1 opens the help too, and any
		' other key does nothing.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => RMF Input File Name"
			' Each Items.Add becomes one row of the help list in the order added, and the
			' single-space item gives a blank row between the name and the description.
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			a = "Description => The name of the RMF or CMF report file to extract from"
			fieldhlp.helpbox.Items.Add((a))
			
			' ShowDialog is modal, so this handler waits here until the help window is closed.
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub ipsfname_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles ipsfname.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => IPS File Name"
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			' The description is split across two items because each item is a separate row.
			a = "Description => The name of the IPS file (PGN and DP definitions) read with a"
			fieldhlp.helpbox.Items.Add((a))
			a = "Compatibility Workload Report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub icsfname_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles icsfname.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => ICS File Name"
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			a = "Description => The name of the ICS file (RPGN definitions) read with a"
			fieldhlp.helpbox.Items.Add((a))
			a = "Compatibility Workload Report"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub out1name_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles out1name.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			' The field name comes from out1lab, so the help follows the current report type and
			' reads Workload Report File Name after type 1 is chosen.
			a = "Field Name => " & out1lab.Text
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			a = "Description => The name of the first file the extract writes"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub out2name_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles out2name.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => " & out2lab.Text
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			a = "Description => The name of the second file the extract writes"
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub numcptext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcptext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => # of General CPUs"
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			' The explanation of Total (%) runs over two rows, added in reading order.
			a = "Description => The number of general CPs of the LPAR. The Total (%) column is the"
			fieldhlp.helpbox.Items.Add((a))
			a = "CPU (%) divided by it. Use the count the LPAR Extract showed."
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub numzaaptext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numzaaptext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim a As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			
			a = "Field Name => # of ZAAP CPUs"
			fieldhlp.helpbox.Items.Add((a))
			a = " "
			fieldhlp.helpbox.Items.Add((a))
			a = "Description => The number of zAAP CPs of the LPAR, as the LPAR Extract showed."
			fieldhlp.helpbox.Items.Add((a))
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	''' <summary>
	''' Shows the file dialog o and returns the name chosen, or startWith when none is chosen. The
	''' folder is kept in dirpath, where the next dialog opens.
	''' </summary>
	Private Function getFileName(ByVal o As FileDialog, ByVal startWith As String, ByVal title As String, ByVal filter As String) As String
		' CurDir is the default start folder. Once a file has been picked, dirsw is 1 and dirpath
		' replaces it.
		o.InitialDirectory = CurDir()
		If dirsw = 1 Then
			o.InitialDirectory = dirpath
		End If
		o.FileName = startWith
		o.Title = title
		o.Filter = filter
		o.FilterIndex = 1
		' RestoreDirectory puts the process current directory back after the dialog closes, so
		' browsing does not move CurDir, and dirpath alone carries the last folder forward.
		o.RestoreDirectory = True
		' Cancel, or an accepted but empty name, returns startWith, so the caller's text box keeps
		' its value. Or evaluates both sides, but ShowDialog is still called only once.
		If o.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Or o.FileName = "" Then
			Return startWith
		End If
		' Only a real choice updates the folder: picking C:\data\cpu.rpt stores C:\data in dirpath
		' and sets dirsw, so the next dialog of either kind opens there.
		dirpath = System.IO.Path.GetDirectoryName(o.FileName)
		dirsw = 1
		Return o.FileName
	End Function
	
	Private Sub rmfin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rmfin.Click
		' A new dialog is made for each click, and the current text is passed as startWith, so the
		' dialog proposes it and Cancel leaves it unchanged.
		rmfinf.Text = getFileName(New OpenFileDialog, rmfinf.Text, "Select RMF/CMF Input File", "All Files|*.*")
	End Sub
	
	Private Sub ipsin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ipsin.Click
		ipsfname.Text = getFileName(New OpenFileDialog, ipsfname.Text, "Select IPS File", "All Files|*.*")
	End Sub
	
	Private Sub icsin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles icsin.Click
		icsfname.Text = getFileName(New OpenFileDialog, icsfname.Text, "Select ICS File", "All Files|*.*")
	End Sub
	
	Private Sub rep1out_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep1out.Click
		' Output names use a SaveFileDialog. FilterIndex 1 selects the first pair, *.rpt, and the
		' title is built from the label so it names the file for the current report type.
		out1name.Text = getFileName(New SaveFileDialog, out1name.Text, "Select " & out1lab.Text, "*.RPT Files|*.rpt|All Files|*.*")
	End Sub
	
	Private Sub rep2out_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep2out.Click
		out2name.Text = getFileName(New SaveFileDialog, out2name.Text, "Select " & out2lab.Text, "*.RPT Files|*.rpt|All Files|*.*")
	End Sub
	
	Private Sub rep3out_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep3out.Click
		' Outputs 3 to 5 can be browsed only while their buttons are visible, which Option1 allows
		' for the LPAR report alone.
		out3name.Text = getFileName(New SaveFileDialog, out3name.Text, "Select " & out3lab.Text, "*.RPT Files|*.rpt|All Files|*.*")
	End Sub
	
	Private Sub rep4out_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep4out.Click
		out4name.Text = getFileName(New SaveFileDialog, out4name.Text, "Select " & out4lab.Text, "*.RPT Files|*.rpt|All Files|*.*")
	End Sub
	
	Private Sub rep5out_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep5out.Click
		out5name.Text = getFileName(New SaveFileDialog, out5name.Text, "Select " & out5lab.Text, "*.RPT Files|*.rpt|All Files|*.*")
	End Sub
End Class
