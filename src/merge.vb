' Lets the user pick up to 50 input text files and one output file, then copies the inputs line by
' line into the output in row order. Each row's picker button and the output button open file
' dialogs, normalize the chosen path and put it in the matching text box. The chosen folder is
' kept in MODULEM.dirpath with dirsw so the next dialog opens there. sizeIt scales the form's
' controls by MODULEM's factors and clears the name boxes, and the load handler sets tab stops and
' makes the merge button the default. F1 on each field fills the shared fieldhlp list and shows it
' modally.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class merge
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Copies each non-empty input row, top to bottom, into the output through two file channels:
	''' channel 2 stays open for the output while channel 1 is reopened for each input. Blank rows
	''' are skipped, so names in rows 3 and 7 give the content of row 3 followed by row 7. LineInput
	''' strips each line ending and PrintLine writes a new one, so an input whose last line has no
	''' terminator still ends with one in the output.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

		Dim mergefile As String
		Dim mcnumm, mccode, i As Integer
		
		' Checked before the input scan, so an empty output name is reported even when no inputs
		' are set.
		If mcout.Text = "" Then
			MsgBox("Error! No Output File Selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
			Exit Sub
		End If
		
		' The scan stops at the first non-empty name, so mccode is its row. When all 50 are
		' empty, the loop exits with mccode = 50.
		For mccode = 0 To 49
			If mcnames(CShort(mccode)).Text <> "" Then Exit For
		Next mccode
		
		If mccode = 50 Then
			MsgBox("Error! No Input Files Selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
			Exit Sub
		End If
		
		' Set only after both checks pass; the success path and err_control both restore the
		' default cursor.
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		' Output mode replaces any existing file. On Error is set first, so a failure here
		' goes to err_control.
		On Error GoTo err_control
		FileOpen(2, mcout.Text, OpenMode.Output)
		
		' Starts at the first non-empty row found above, counted one higher because the body
		' indexes rows with mcnumm - 1. For example, a first name in row 4 gives mccode 4, and
		' mcnumm runs 5 to 50, reading rows 4 to 49.
		For mcnumm = mccode + 1 To 50
			If mcnames(CShort(mcnumm - 1)).Text = "" Then Continue For
			' Channel 1 must be closed before the next row reuses it; a file that cannot be opened
			' raises an error here that jumps to err_control.
			FileOpen(1, mcnames(CShort(mcnumm - 1)).Text, OpenMode.Input)
			Do Until EOF(1)
				mergefile = LineInput(1)
				PrintLine(2, mergefile)
			Loop 
			FileClose(1)
		Next mcnumm 
		' Closes the output channel, flushing what PrintLine wrote, before the success message
		' appears.
		FileClose()
		
		Me.Cursor = System.Windows.Forms.Cursors.Default
		MsgBox("Merge Successfully Completed", MsgBoxStyle.OkOnly, "Merge")
		
		On Error GoTo 0
		Exit Sub
		
err_control: 
		Me.Cursor = System.Windows.Forms.Cursors.Default
		' mcnumm - 1 is the row being read when the error happened. FileClose() with no argument
		' closes both channels, so the output keeps whatever was written before the error.
		' mcnumm is still 0 when the output file could not be opened.
		If mcnumm = 0 Then
			MsgBox("Error while processing " & mcout.Text, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
		Else
			MsgBox("Error while processing " & mcnames.Item(mcnumm - 1).Text, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
		End If
		FileClose()
		
		On Error GoTo 0
		
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

		Me.Close()
		
	End Sub

	Private Sub fileptr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fileptr.Click
		' Index is the clicked button's position in the fileptr control array and selects which
		' mcnames box receives the name.
		Dim Index As Short = fileptr.GetIndex(eventSender)

		Dim OpenFileDialog1 As New OpenFileDialog()
		Dim dialogue As Object
		Dim i, j, k, result As Integer

		' The dialog opens in the process's current folder unless an earlier pick stored one; in
		' that case the process directory is also changed to it.
		OpenFileDialog1.InitialDirectory = CurDir()

		If MODULEM.dirsw = 1 Then
			ChDir(MODULEM.dirpath)
			OpenFileDialog1.InitialDirectory = MODULEM.dirpath
		End If

		OpenFileDialog1.Filter = "*.txt Files|*.txt|All Files|*.*"
		OpenFileDialog1.FilterIndex = 1
		OpenFileDialog1.RestoreDirectory = True

		' Cancel or an empty name leaves the row's text and the MODULEM values unchanged.
		If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Or OpenFileDialog1.FileName = "" Then
		Else
			MODULEM.dirpath = OpenFileDialog1.FileName
			' LastIndexOf is zero-based, so it equals the length of the folder part without the
			' final separator. For example, "C:\data\a.txt" gives 7 and Left gives "C:\data".
			j = MODULEM.dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
			MODULEM.dirpath = Microsoft.VisualBasic.Left(MODULEM.dirpath, j)
			MODULEM.dirsw = 1

			' The previous name is kept so it can be restored if the new one is all spaces.
			MODULEM.namsave = MODULEM.nam
			MODULEM.nam = OpenFileDialog1.FileName

			j = Len(MODULEM.nam)

			' Scans from the end for the last non-space character j, then looks left from there
			' for a dot. Any dot in the path counts, including one in a folder name. With a dot,
			' the name is cut to j characters; without one, ".txt" is appended, so "C:\data\report
			' " becomes "C:\data\report.txt".
			For i = j To 1 Step -1
				If Mid(MODULEM.nam, i, 1) = " " Then
				Else
					j = i
					For k = j To 1 Step -1
						If Mid(MODULEM.nam, k, 1) = "." Then
							MODULEM.nam = Microsoft.VisualBasic.Left(MODULEM.nam, j)
							GoTo 1000
						End If
					Next
					MODULEM.nam = Microsoft.VisualBasic.Left(MODULEM.nam, j) & ".txt"
					GoTo 1000
				End If
			Next

			' Reached only when every character of the name is a space.
			MODULEM.nam = MODULEM.namsave
1000:
			' mcptr records the row that was last filled; outptr_Click sets it to 99 instead.
			MODULEM.mcptr = CShort(Index)
			mcnames(CShort(MODULEM.mcptr)).Text = MODULEM.nam
		End If

	End Sub

	Private Sub fileptr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fileptr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = fileptr.GetIndex(eventSender)

		Dim text As String

		' F1 shows three help lines with the 1-based file number; Str puts a leading space before
		' it, so row 0 reads "(File # 1)".
		If KeyCode = Keys.F1 Then
			text = "Field Name => Select Pushbutton - (File #" & Str(Index + 1) & ")"
			fieldhlp.helpbox.Items.Add((text))
			text = " "
			fieldhlp.helpbox.Items.Add((text))
			text = "Description => Click or press Enter to Display Input File List"
			fieldhlp.helpbox.Items.Add((text))
			fieldhlp.ShowDialog()
		End If

	End Sub

	''' <summary>
	''' Multiplies the current size and position of the form and its controls by MODULEM.scrxa
	''' horizontally and scrya vertically, and sets their font size to fsize. The factors apply to
	''' current values, so a second call scales everything again. It also numbers the 50 row labels,
	''' clears every input name and assigns the picker tooltips.
	''' </summary>
	Public Sub sizeIt()

		Dim Frame As System.Windows.Forms.Control
		Dim ctl As System.Windows.Forms.Control
		Dim position As Integer

		Dim i, j As Integer

		' The form size is converted to twips, scaled and converted back; the controls below are
		' scaled directly in their pixel values.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * MODULEM.scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * MODULEM.scrxa)

		Me.label1.Left = CInt(label1.Left * MODULEM.scrxa)
		Me.label1.Top = CInt(label1.Top * MODULEM.scrya)
		Me.label1.Height = CInt(label1.Height * MODULEM.scrya)
		Me.label1.Width = CInt(label1.Width * MODULEM.scrxa)
		Me.label1.Font = VB6.FontChangeSize(label1.Font, MODULEM.fsize)

		Me.label3.Left = CInt(label3.Left * MODULEM.scrxa)
		Me.label3.Top = CInt(label3.Top * MODULEM.scrya)
		Me.label3.Height = CInt(label3.Height * MODULEM.scrya)
		Me.label3.Width = CInt(label3.Width * MODULEM.scrxa)
		Me.label3.Font = VB6.FontChangeSize(label3.Font, MODULEM.fsize)

		Me.mcout.Left = CInt(mcout.Left * MODULEM.scrxa)
		Me.mcout.Top = CInt(mcout.Top * MODULEM.scrya)
		Me.mcout.Height = CInt(mcout.Height * MODULEM.scrya)
		Me.mcout.Width = CInt(mcout.Width * MODULEM.scrxa)
		Me.mcout.Font = VB6.FontChangeSize(mcout.Font, MODULEM.fsize)

		Me.outptr.Left = CInt(outptr.Left * MODULEM.scrxa)
		Me.outptr.Top = CInt(outptr.Top * MODULEM.scrya)
		Me.outptr.Height = CInt(outptr.Height * MODULEM.scrya)
		Me.outptr.Width = CInt(outptr.Width * MODULEM.scrxa)
		Me.outptr.Font = VB6.FontChangeSize(outptr.Font, MODULEM.fsize)

		Me.Command1.Left = CInt(Command1.Left * MODULEM.scrxa)
		Me.Command1.Top = CInt(Command1.Top * MODULEM.scrya)
		Me.Command1.Height = CInt(Command1.Height * MODULEM.scrya)
		Me.Command1.Width = CInt(Command1.Width * MODULEM.scrxa)
		Me.Command1.Font = VB6.FontChangeSize(Command1.Font, MODULEM.fsize)

		Me.Command2.Left = CInt(Command2.Left * MODULEM.scrxa)
		Me.Command2.Top = CInt(Command2.Top * MODULEM.scrya)
		Me.Command2.Height = CInt(Command2.Height * MODULEM.scrya)
		Me.Command2.Width = CInt(Command2.Width * MODULEM.scrxa)
		Me.Command2.Font = VB6.FontChangeSize(Command2.Font, MODULEM.fsize)

		Me.Help.Left = CInt(Help.Left * MODULEM.scrxa)
		Me.Help.Top = CInt(Help.Top * MODULEM.scrya)
		Me.Help.Height = CInt(Help.Height * MODULEM.scrya)
		Me.Help.Width = CInt(Help.Width * MODULEM.scrxa)
		Me.Help.Font = VB6.FontChangeSize(Help.Font, MODULEM.fsize)

		' j numbers TabIndex across the label, name box and picker of each row, giving 1 to 150,
		' so Tab moves through one row's three controls before the next row.
		j = 0
		For i = 0 To 49
			Me.label2.Item(CShort(i)).Left = label2.Item(CShort(i)).Left * MODULEM.scrxa
			Me.label2.Item(CShort(i)).Top = label2.Item(CShort(i)).Top * MODULEM.scrya
			Me.label2.Item(CShort(i)).Height = label2.Item(CShort(i)).Height * MODULEM.scrya
			Me.label2.Item(CShort(i)).Width = label2.Item(CShort(i)).Width * MODULEM.scrxa
			Me.label2.Item(CShort(i)).Font = VB6.FontChangeSize(label2.Item(CShort(i)).Font, MODULEM.fsize)
			label2.Item(CShort(i)).Text = Str(i + 1)
			j = j + 1
			label2.Item(CShort(i)).TabIndex = j

			Me.mcnames.Item(CShort(i)).Left = mcnames.Item(CShort(i)).Left * MODULEM.scrxa
			Me.mcnames.Item(CShort(i)).Top = mcnames.Item(CShort(i)).Top * MODULEM.scrya
			Me.mcnames.Item(CShort(i)).Height = mcnames.Item(CShort(i)).Height * MODULEM.scrya
			Me.mcnames.Item(CShort(i)).Width = mcnames.Item(CShort(i)).Width * MODULEM.scrxa
			Me.mcnames.Item(CShort(i)).Font = VB6.FontChangeSize(mcnames.Item(CShort(i)).Font, MODULEM.fsize)
			' Clearing here means a call to sizeIt also discards any names already entered.
			mcnames.Item(CShort(i)).Text = ""
			j = j + 1
			mcnames.Item(CShort(i)).TabIndex = j


			Me.fileptr.Item(CShort(i)).Left = fileptr.Item(CShort(i)).Left * MODULEM.scrxa
			Me.fileptr.Item(CShort(i)).Top = fileptr.Item(CShort(i)).Top * MODULEM.scrya
			Me.fileptr.Item(CShort(i)).Height = fileptr.Item(CShort(i)).Height * MODULEM.scrya
			Me.fileptr.Item(CShort(i)).Width = fileptr.Item(CShort(i)).Width * MODULEM.scrxa
			Me.fileptr.Item(CShort(i)).Font = VB6.FontChangeSize(fileptr.Item(CShort(i)).Font, MODULEM.fsize)
			ToolTip1.SetToolTip(fileptr.Item(CShort(i)), "Click or press Enter to Display Input File List for File #" & Str(i + 1))
			j = j + 1
			fileptr.Item(CShort(i)).TabIndex = j
		Next i

	End Sub

	Private Sub merge_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Dim i As Integer

		mcout.Text = ""

		' With MODULEM.tabswi at 0, Tab skips the labels; otherwise they are included in the tab
		' order.
		If MODULEM.tabswi = 0 Then
			For i = 0 To 49
				Me.label2.Item(CShort(i)).TabStop = False
			Next i
			label1.TabStop = False
			label3.TabStop = False
		Else
			For i = 0 To 49
				Me.label2.Item(CShort(i)).TabStop = True
			Next i
			label1.TabStop = True
			label3.TabStop = True
		End If
		' Makes the merge button the form's default, so Enter triggers Command1_Click.
		VB6.SetDefault(Command1, True)
		' MODULEM.flcount is reset to 0 each time the form loads.
		MODULEM.flcount = 0

	End Sub

	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click


		Call MODULEM.cathelp("Merge Fi")

	End Sub

	Private Sub mcnames_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mcnames.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = mcnames.GetIndex(eventSender)

		Dim text As String

		If KeyCode = Keys.F1 Then
			text = "Field Name => Input File Name - (File #" & Str(Index + 1) & ")"
			fieldhlp.helpbox.Items.Add((text))
			text = " "
			fieldhlp.helpbox.Items.Add((text))
			text = "Description => Name of Input File for Merge Operation"
			fieldhlp.helpbox.Items.Add((text))
			fieldhlp.ShowDialog()
		End If

	End Sub

	Private Sub mcnames_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles mcnames.KeyPress
		' Enter (13) becomes character 0 and is marked handled, so the name box never receives it;
		' every other key is written back through Asc and Chr.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = mcnames.GetIndex(eventSender)
		
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If

	End Sub

	Private Sub mcout_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mcout.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Dim text As String

		If KeyCode = Keys.F1 Then
			text = "Field Name => Output File Name"
			fieldhlp.helpbox.Items.Add((text))
			text = " "
			fieldhlp.helpbox.Items.Add((text))
			text = "Description => Name of Output File for Merge Operation"
			fieldhlp.helpbox.Items.Add((text))
			fieldhlp.ShowDialog()
		End If

	End Sub

	Private Sub outptr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles outptr.Click

		' Set before the dialog opens, so it changes even when the user cancels.
		MODULEM.mcptr = 99

		Dim SaveFileDialog1 As New SaveFileDialog()
		Dim dialogue As Object
		Dim j, k, result As Integer
		Dim i As Integer

		SaveFileDialog1.InitialDirectory = CurDir()

		If MODULEM.dirsw = 1 Then
			ChDir(MODULEM.dirpath)
			SaveFileDialog1.InitialDirectory = MODULEM.dirpath
		End If

		SaveFileDialog1.Filter = "*.txt Files|*.txt|All Files|*.*"
		SaveFileDialog1.FilterIndex = 1
		SaveFileDialog1.RestoreDirectory = True

		' Same handling as fileptr_Click: the folder is remembered, and the name is trimmed of
		' trailing spaces and gets ".txt" when it contains no dot. Here the result goes to mcout.
		If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Or SaveFileDialog1.FileName = "" Then
		Else
			MODULEM.dirpath = SaveFileDialog1.FileName
			j = MODULEM.dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
			MODULEM.dirpath = Microsoft.VisualBasic.Left(MODULEM.dirpath, j)
			MODULEM.dirsw = 1

			MODULEM.namsave = MODULEM.nam
			MODULEM.nam = SaveFileDialog1.FileName

			j = Len(MODULEM.nam)

			For i = j To 1 Step -1
				If Mid(MODULEM.nam, i, 1) = " " Then
				Else
					j = i
					For k = j To 1 Step -1
						If Mid(MODULEM.nam, k, 1) = "." Then
							MODULEM.nam = Microsoft.VisualBasic.Left(MODULEM.nam, j)
							GoTo 1000
						End If
					Next
					MODULEM.nam = Microsoft.VisualBasic.Left(MODULEM.nam, j) & ".txt"
					GoTo 1000
				End If
			Next

			MODULEM.nam = MODULEM.namsave
1000:
			mcout.Text = MODULEM.nam

		End If

	End Sub

	Private Sub outptr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles outptr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Dim text As String

		' Same three-line help layout as the other F1 handlers, without a file number.
		If KeyCode = Keys.F1 Then
			text = "Field Name => Select Pushbutton"
			fieldhlp.helpbox.Items.Add((text))
			text = " "
			fieldhlp.helpbox.Items.Add((text))
			text = "Description => Click or press Enter to Display Output File List"
			fieldhlp.helpbox.Items.Add((text))
			fieldhlp.ShowDialog()
		End If

	End Sub

End Class
