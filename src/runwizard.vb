' Event handlers for a form that edits a baseline configuration file name and a list of up to
' eight processor rows. Each row holds a description, a speed, a count and a HiperDispatch choice.
' The form's fields share several conventions: a field turns red while it has focus and blue when
' focus leaves, and F1 adds three lines to the fieldhlp list box and shows that form modally. The
' row count is kept in numcpsel, and the file name chosen for the baseline is kept in nam, which
' other code reads after this form closes.
Option Strict Off
Option Explicit On
Partial Friend Class runwizard
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region 
	
	Private Sub basename_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles basename.Enter
		
		' OLE colors are stored in BGR order, so 255 (&H0000FF) gives pure red.
		basename.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
		
	End Sub
	
	Private Sub basename_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles basename.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' The modifier flags sit above the key code in KeyData, so dividing by &H10000 isolates
		' them. For example, Shift+F1 is &H10070, which gives 1.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helpmsg As String
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			helpmsg = "Field Name => Configuration File for Baseline Model"
			' Lines are added without clearing the list, and ShowDialog blocks until the help form
			' is closed.
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = " "
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = "Description => Name of Configuration File to be used as Baseline Model"
			fieldhlp.helpbox.Items.Add((helpmsg))
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub basename_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles basename.Leave
		
		' 16711680 is &HFF0000, which is pure blue in BGR order.
		basename.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		
		
		
		' With no arguments, FileClose closes every file opened through FileOpen.
		FileClose()
		savcpsel = numcpsel
		Hide()
		' nam is set back from namwiz before readsim runs and before the next screen is shown.
		nam = namwiz
		
		readsim()
		
		screen1s_Form.Show()
		
	End Sub
	
	Private Sub cpudescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.TextChanged
		Dim index As Short = CPUDESCR.GetIndex(eventSender)
		Dim cpuid As String
		
		If initialized Then
			' The first 18 characters of the description are the lookup key for HiperDispatch
			' support.
			cpuid = Microsoft.VisualBasic.Left(CPUDESCR(index).Text, 18)
			
			' Changes are ignored until initialized is set, which keeps lookups from running while
			' the form's fields are being filled. Only one of the two buttons is enabled here, and
			' neither is disabled.
			If CPUData_inst.HiperDispatch(cpuid) = "Y" Then
				HiperY(index).Enabled = True
			Else
				HiperN(index).Enabled = True
			End If
			
		End If
	End Sub
	
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Enter
		Dim index As Short = CPUDESCR.GetIndex(eventSender)
		CPUDESCR(index).ForeColor = System.Drawing.ColorTranslator.FromOle(255)
		
	End Sub
	
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUDESCR.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index1 As Short
		Dim helpmsg As String
		
		index1 = CPUDESCR.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			helpmsg = "Field Name =>CPU DESCRIPTION - (Processor #" & Str(index1 + 1) & ")"
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = " "
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add((helpmsg))
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Leave
		Dim index As Short = CPUDESCR.GetIndex(eventSender)
		
		CPUDESCR(index).ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		Dim index As Short = CPUSPEED.GetIndex(eventSender)
		CPUSPEED(index).ForeColor = System.Drawing.ColorTranslator.FromOle(255)
		
	End Sub
	
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index1 As Short
		Dim helpmsg As String
		
		index1 = CPUSPEED.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			helpmsg = "Field Name =>CPU SPEED (mips)  - (Processor #" & Str(index1 + 1) & ")"
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = " "
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add((helpmsg))
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		Dim index As Short = CPUSPEED.GetIndex(eventSender)
		
		CPUSPEED(index).ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub del_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles del.Click
		Dim index As Short
		index = del.GetIndex(eventSender)
		
		Dim i As Integer
		
		' Rows 0 to numcpsel-1 are taken to be visible. The first hidden count field from row 1
		' onward marks the row count. For example, if NUMCPUS(4) is the first hidden field,
		' numcpsel is 4; if none is hidden, numcpsel is 8.
		For i = 1 To 7
			If NUMCPUS(i).Visible = False Then
				numcpsel = i
				GoTo cpcount
			End If
		Next i
		numcpsel = 8
cpcount: 
		
		' At least one processor row always remains.
		If numcpsel = 1 Then Exit Sub
		
		' Deleting the last visible row needs no shifting; only that row is hidden.
		If index = numcpsel - 1 Then
			i = index
		Else
			
			' Every later row moves up one place. For example, with numcpsel 4 and index 1, rows 2
			' and 3 are copied into rows 1 and 2, row 3 is hidden, and numcpsel becomes 3.
			For i = index To numcpsel - 2
				
				CPUDESCR(i).Text = CPUDESCR(i + 1).Text
				CPUSPEED(i).Text = CPUSPEED(i + 1).Text
				NUMCPUS(i).Text = NUMCPUS(i + 1).Text
				HiperY(i).Checked = HiperY(i + 1).Checked
				HiperN(i).Checked = HiperN(i + 1).Checked
			Next i
			i = numcpsel - 1
			
		End If
		CPUDESCR(i).Visible = False
		CPUSPEED(i).Visible = False
		NUMCPUS(i).Visible = False
		'UPGRADE_WARNING: Couldn't resolve default property of object del(i).Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		del(i).Visible = False
		'UPGRADE_WARNING: Couldn't resolve default property of object rep(i).Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		rep(i).Visible = False
		'UPGRADE_WARNING: Couldn't resolve default property of object cpunum(i).Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		cpunum(i).Visible = False
		'UPGRADE_WARNING: Couldn't resolve default property of object sel(i).Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		sel(i).Visible = False
		HiperRB(i).Visible = False
		' numcpsel is left equal to the new number of visible rows.
		numcpsel = numcpsel - 1
	End Sub
	
	Private Sub del_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles del.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short
		Dim helpmsg As String
		
		index = del.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			helpmsg = "Field Name => Delete Pushbutton - (Processor #" & Str(index + 1) & ")"
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = " "
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = "Description => Click or press Enter to delete this processor"
			fieldhlp.helpbox.Items.Add((helpmsg))
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	
	Private Sub fileptr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fileptr.Click
		Dim FileDlg As New OpenFileDialog
		Dim i As Integer
		Dim j As Integer
		Dim k As Integer
		' The dialog is seeded from the current text. If the text contains a backslash, it is
		' split into a starting folder and a file name.
		i = basename.Text.LastIndexOf("\")
		
		If i = -1 Then
			FileDlg.FileName = basename.Text
		Else
			FileDlg.InitialDirectory = basename.Text.Substring(0, i)
			FileDlg.FileName = basename.Text.Substring(i + 1)
		End If
		FileDlg.Filter = "*.SIM Files|*.sim|All Files|*.*"
		FileDlg.FilterIndex = 1
		
		FileDlg.RestoreDirectory = True
		Dim dr As DialogResult
		dr = FileDlg.ShowDialog()
		
		'If error or cancel pressed then exit

		If dr = System.Windows.Forms.DialogResult.Cancel Or FileDlg.FileName = "" Then
			Exit Sub
		End If
		
		dirpath = FileDlg.FileName
		' Keep the folder without its trailing separator. For example, "C:\runs\base.sim" has its
		' separator at index 7, so Left gives "C:\runs".
		i = dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
		dirpath = Microsoft.VisualBasic.Left(dirpath, i)
		
		' nam is kept in namsave so it can be restored if the chosen name turns out to be all
		' spaces.
		dirsw = 1
		namsave = nam
		nam = FileDlg.FileName
		i = Len(nam)
		' This loop finds the last character that is not a space, so trailing blanks are dropped.
		For i = i To 1 Step -1
			If Mid(nam, i, 1) <> " " Then
				
				j = i
				' The backward search covers the whole path, so a dot anywhere in it, even in a
				' folder name, counts as an extension.
				For k = j To 1 Step -1
					If Mid(nam, k, 1) = "." Then
						nam = Microsoft.VisualBasic.Left(nam, j)
						GoTo name1
					End If
				Next k
				' When there is no dot, ".SIM" is appended. For example, "C:\runs\base" becomes
				' "C:\runs\base.SIM".
				nam = Microsoft.VisualBasic.Left(nam, j) & ".SIM"
				GoTo name1
			End If
		Next i
		' Reached only when every character is a space, in which case the previous name is kept.
		nam = namsave
name1: 
		basename.Text = nam
	End Sub
	
	Private Sub fileptr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fileptr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim helpmsg As String
		' Pressing F1 on the select button explains that it opens the file chooser.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			helpmsg = "Field Name => Select Pushbutton"
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = " "
			fieldhlp.helpbox.Items.Add((helpmsg))
			helpmsg = "Description => Click or press enter to display processor selection table"
			fieldhlp.helpbox.Items.Add((helpmsg))
			fieldhlp.ShowDialog()
			
		End If
	End Sub
End Class
