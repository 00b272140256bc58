Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Class smultiru
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim response As Integer
		Dim snam As Integer
		Dim k As Integer
		' MsgBox returns 2 for Cancel. Answering No clears the changed flag without
		' saving.
		If CHGSW = 1 Then
			response = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
			If response = 2 Then Exit Sub ' Cancel
			If response = vbYes Then saveas()
			CHGSW = 0
		End If
		mrunsw = 1 ' go thru multiple run process
		k = 0
		Do 
			' The first blank box ends the list, so names typed below a gap are never run.
			If mcnames(k).Text = "" Then Exit Do
			mrunnam(k) = mcnames(k).Text ' move the names of the m runs back to the
			' Scans back from the last non-space character. Only a three-letter extension is
			' recognised, so "RUN1" and "A.B" become "RUN1.SIM" and "A.B.SIM", while "ABC.SIM" is
			' kept. Trailing spaces are dropped only when ".SIM" is appended.
			For snam = Len(mrunnam(k)) To 1 Step -1
				If Mid(mrunnam(k), snam, 1) <> " " Then
					If snam <= 4 Then
						mrunnam(k) = Strings.Left(mrunnam(k), snam) & ".SIM"
					ElseIf Mid(mrunnam(k), snam - 3, 1) <> "." Then 
						mrunnam(k) = Strings.Left(mrunnam(k), snam) & ".SIM"
					End If
					Exit For
				End If
			Next snam
			k = k + 1
		Loop While k <= 24
		nruns = k
		If nruns > 25 Then nruns = 25
		' The list form is closed before the print and numeric file dialog is shown over it;
		' Close, not Hide, ends its modal loop so that the other windows are enabled again.
		Me.Close()
		'** print question form
		printquest_Form = New printquest()
		printquest_Form.sizeIt()
		printquest_Form.fntextV = CurDir & "\SIM.PRT" ' preset file name for print
		printquest_Form.fnnumericV = CurDir & "\SIM.NUM" ' preset file name for print
		printquest_Form.ShowDialog()
		SetDefault(printquest_Form.Command1, True)
		mrunprog()
		srunfrm2_Form.Hide()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Closes through the same path as the window's close box.
		Close() ' make believe doing it thru x box
	End Sub
	
	Private Sub fileptr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fileptr.Click
		Dim Index As Short = fileptr.GetIndex(eventSender)
		Dim i As Integer
		Dim n As Integer
		Dim j As Integer
		Dim openfile As New System.Windows.Forms.OpenFileDialog
		Dim result As System.Windows.Forms.DialogResult
		If mcnames(Index).Text = "" Then
			openfile.InitialDirectory = dirpath
		Else 
			' When there is no backslash, j is -1, so the whole text becomes the file name and
			' InitialDirectory is left unset.
			j = mcnames(Index).Text.LastIndexOf("\") ' get last backslash
			If j >= 0 Then openfile.InitialDirectory = mcnames(Index).Text.Substring(0, j)
			openfile.FileName = mcnames(Index).Text.Substring(j + 1) 'get file name
		End If
		openfile.Filter = "*.SIM Files|*.SIM|All Files|*.*" 
		' adds an index into the array of names in Filter, To specify the filtername that appears As the default - 1 default
		openfile.FilterIndex = 1 ' 
		openfile.RestoreDirectory = True

		result = openfile.ShowDialog
		If result = System.Windows.Forms.DialogResult.Cancel Or openfile.FileName = "" Then
		Else
			dirpath = openfile.FileName
			j = dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar) ' get last separator
			' Keeps the chosen folder, without its trailing separator, as the start folder for the
			' next pick.
			dirpath = Strings.Left(dirpath, j)
			' close file and read the replaced model when job is completed
			dirsw = 1
			' The global nam is overwritten by this pick and only restored when the chosen name is
			' all blanks.
			namsave = nam ' save nam in case something goes wrong
			nam = openfile.FileName ' put name and path in as nam
			'do a bunch of tests to be sure we have the right name
			For n = Len(nam) To 1 Step -1
				If Mid(nam, n, 1) <> " " Then
					j = n
					' Looks for a dot anywhere in the full path, including folder names. If one is
					' found, the name is kept unchanged.
					For i = j To 1 Step -1
						If Mid(nam, i, 1) = "." Then
							nam = Strings.Left(nam, j)
							GoTo 100
						End If
					Next i
					nam = Strings.Left(nam, j) & ".SIM" ' keep same name, but set extension to SIM
					GoTo 100
				End If
			Next n
			nam = namsave
100:
			mcnames(Index).Text = nam
		End If
	End Sub
	
	Private Sub fileptr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fileptr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = fileptr.GetIndex(eventSender)
		Dim buff As String
		If KeyCode <> System.Windows.Forms.Keys.F1 Then Exit Sub ' help
		buff = "Field Name => Select Pushbutton - (Config #" & Str(Index + 1) & ")"
		fieldhlp.helpbox.Items.Add(buff) ' common block fieldhlp.frm
		buff = " "
		fieldhlp.helpbox.Items.Add(buff)
		buff = "Description => Click or press enter to display configuration files for this entry"
		fieldhlp.helpbox.Items.Add(buff)
		fieldhlp.ShowDialog()
	End Sub

	Public Sub sizeIt()
        ' Form size is scaled in twips, while child controls are scaled directly in pixels.
        Me.Height = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(Me.Width) * scrxa)
        label1.Left = label1.Left * RENVOVO.MODULEM.scrxa
        label1.Top = label1.Top * RENVOVO.MODULEM.scrya
        label1.Height = label1.Height * RENVOVO.MODULEM.scrya
        label1.Width = label1.Width * RENVOVO.MODULEM.scrxa
        label1.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(label1.Font, RENVOVO.MODULEM.fsize)
        Command1.Left = Command1.Left * RENVOVO.MODULEM.scrxa
        Command1.Top = Command1.Top * RENVOVO.MODULEM.scrya
        Command1.Height = Command1.Height * RENVOVO.MODULEM.scrya
        Command1.Width = Command1.Width * RENVOVO.MODULEM.scrxa
        Command1.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(Command1.Font, RENVOVO.MODULEM.fsize)
        Command2.Left = Command2.Left * RENVOVO.MODULEM.scrxa
        Command2.Top = Command2.Top * RENVOVO.MODULEM.scrya
        Command2.Height = Command2.Height * RENVOVO.MODULEM.scrya
        Command2.Width = Command2.Width * RENVOVO.MODULEM.scrxa
        Command2.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(Command2.Font, RENVOVO.MODULEM.fsize)
        ' Tab order runs label, name box, button per row, starting after 8: row 0 gets 9, 10, 11
        ' and row 24 gets 81, 82, 83.
        Dim ico As Integer = 8
        Dim ic As Integer
        For ic = 0 To 24
            label2(ic).Left = label2(ic).Left * RENVOVO.MODULEM.scrxa
            label2(ic).Top = label2(ic).Top * RENVOVO.MODULEM.scrya
            label2(ic).Height = label2(ic).Height * RENVOVO.MODULEM.scrya
            label2(ic).Width = label2(ic).Width * RENVOVO.MODULEM.scrxa
            label2(ic).Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(label2(ic).Font, RENVOVO.MODULEM.fsize)
            ico = ico + 1
            label2(ic).TabIndex = ico
            mcnames(ic).Left = mcnames(ic).Left * RENVOVO.MODULEM.scrxa
            mcnames(ic).Top = mcnames(ic).Top * RENVOVO.MODULEM.scrya
            mcnames(ic).Height = mcnames(ic).Height * RENVOVO.MODULEM.scrya
            mcnames(ic).Width = mcnames(ic).Width * RENVOVO.MODULEM.scrxa
            mcnames(ic).Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(mcnames(ic).Font, RENVOVO.MODULEM.fsize)
            ' Clears the designer's "Text1" placeholder. Command1_Click would otherwise read every
            ' box as a file name, so sizeIt must run before the form is used.
            mcnames(ic).Text = ""
            ico = ico + 1
            mcnames(ic).TabIndex = ico
            fileptr(ic).Left = fileptr(ic).Left * RENVOVO.MODULEM.scrxa
            fileptr(ic).Top = fileptr(ic).Top * RENVOVO.MODULEM.scrya
            fileptr(ic).Height = fileptr(ic).Height * RENVOVO.MODULEM.scrya
            fileptr(ic).Width = fileptr(ic).Width * RENVOVO.MODULEM.scrxa
            fileptr(ic).Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(fileptr(ic).Font, RENVOVO.MODULEM.fsize)
            ToolTip1.SetToolTip(fileptr(ic), "Select or press the Enter Key to display Configuration Files for Run #" & Str(ic + 1))
            ico = ico + 1
            fileptr(ic).TabIndex = ico
        Next ic

	End Sub
	
	Private Sub smultiru_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Integer
		' When tabswi is 0, the row number labels are skipped by Tab, and Enter runs the batch
		' through Command1.
		If tabswi = 0 Then ' no tabs
			label1.TabStop = False
			For i = 0 To 24
				label2(i).TabStop = False
			Next i
		Else 
			label1.TabStop = True
			For i = 0 To 24
				label2(i).TabStop = True
			Next i
		End If
		If tabswi = 0 Then
			SetDefault(Command1, True)
		End If
		flcount = 0
	End Sub
	
	Private Sub mcnames_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mcnames.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = mcnames.GetIndex(eventSender)
		Dim buff As String
		If KeyCode <> System.Windows.Forms.Keys.F1 Then Exit Sub ' help
		buff = "Field Name => Configuration File Name - (File #" & Str(Index + 1) & ")"
		fieldhlp.helpbox.Items.Add(buff) ' common block fieldhlp.frm
		buff = " "
		fieldhlp.helpbox.Items.Add(buff)
		buff = "Description => Name of Configuration File chosen for modeling"
		fieldhlp.helpbox.Items.Add(buff)
		fieldhlp.ShowDialog()
	End Sub
	
	Private Sub mcnames_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles mcnames.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = mcnames.GetIndex(eventSender)
		' Enter is swallowed, so it neither inserts a line nor triggers other handling in the box.
		If KeyAscii = 13 Then KeyAscii = 0 ' suppress CR
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
End Class
