' Lets the user pick up to four workloads from 40 rows and then sets up the graph form sgraphou
' for them. The check box handler keeps a running count of checked boxes in graphnum. The second
' button reads the checked boxes among the first nas rows into gsel, gives each chosen workload a
' colour, and shows sgraphou with its axis labels, legend and starting line heights. Load scales
' every control by scrxa and scrya and sets the tab order, and F1 in a name field fills and shows
' the help form.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class sgraphin
	Inherits System.Windows.Forms.Form

	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
		Dim Index As Short = Check1.GetIndex(eventSender)
		If Check1(Index).CheckState = 1 Then
			' With four already checked, the count goes to five and the box is unchecked;
			' unchecking raises this event again, which brings the count back to four, so graphnum
			' keeps matching the number of checked boxes.
			If graphnum = 4 Then
				graphnum = graphnum + 1
				Check1(Index).CheckState = 0
				Beep()
			Else
				graphnum = graphnum + 1
			End If
		Else
			graphnum = graphnum - 1
		End If
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		gpend = 808 * linxa
		gint = 10 * linxa
		Dim i, j As Integer
		' Clears all four slots so the legend loop below can stop at the first zero.
		For j = 1 To 4
			gsel(j) = 0
		Next 
		i = 0
		' Fills gsel(1..i) with the 1-based numbers of checked rows in row order; the four-box
		' limit keeps i at 4 or less. numsel is assigned only when some box is checked.
		For j = 1 To nas
			If Check1(j - 1).CheckState = 1 Then
				i = i + 1
				gsel(i) = j
				numsel = i
			End If
		Next 
		' Line colours by selection slot are blue, green, red and black, and the legend swatches
		' on sgraphou get the same colours.
		gcol(1) = RGB(0, 0, 255)
		gcol(2) = RGB(0, 255, 0)
		gcol(3) = RGB(255, 0, 0)
		gcol(4) = RGB(0, 0, 0)
		sgraphou.Line8(0).BackColor = System.Drawing.ColorTranslator.FromOle(gcol(1))
		sgraphou.Line8(1).BackColor = System.Drawing.ColorTranslator.FromOle(gcol(2))
		sgraphou.Line8(2).BackColor = System.Drawing.ColorTranslator.FromOle(gcol(3))
		sgraphou.Line8(3).BackColor = System.Drawing.ColorTranslator.FromOle(gcol(4))
		Me.Hide()
		srunfrm2_Form.Hide()
		sgraphou.Show()
		fscale = 0.25
		Dim l As Integer
		For l = 0 To 5
			' For l = 0 to 5 the axis labels read 0.00, 0.25, 0.50, 0.75, 1.00 and 1.25.
			sgraphou.ylabel(l).Text = VB6.Format(fscale * l, "####0.00")
		Next l
		fgpx = 90 * linxa
		' The lines' y for 0 is the middle of the lowest axis label's text, and each label step
		' of fscale is 125 * linya higher, as sgraphou's Load places the labels.
		fg1 = 654 * linya
		fg2 = 125 * linya
		For l = 1 To 4
			' Leaves l at the first unused slot; after a full loop l is 5.
			If gsel(l) = 0 Then Exit For
			' Each line starts from 0 at the axis.
			fgplast(l) = fg1
			sgraphou.gwkl(l - 1).Text = wkl(gsel(l))
			sgraphou.gwkl(l - 1).Visible = True
			sgraphou.Line8(l - 1).Visible = True
			sgraphou.gresp(l - 1).Visible = True
		Next 
		' Hides the legend entries from slot l onward. With two workloads chosen, l is 3, so
		' entries 2 and 3 (0-based) are hidden; with four chosen this loop does not run.
		For l = l To 4
			sgraphou.gwkl(l - 1).Visible = False
			sgraphou.Line8(l - 1).Visible = False
			sgraphou.gresp(l - 1).Visible = False
		Next 
		' grsw is set only after sgraphou has been shown and set up.
		grsw = 1
		
	End Sub

	Private Sub sgraphin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i, j As Integer
		For i = 0 To 8
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next i
		' Label indexes 6 to 8 show only when nas is 21 or more.
		If nas < 21 Then
			label1(6).Visible = False
			label1(7).Visible = False
			label1(8).Visible = False
		Else
			label1(6).Visible = True
			label1(7).Visible = True
			label1(8).Visible = True
		End If
		Command1.Left = Command1.Left * scrxa
		Command1.Top = Command1.Top * scrya
		Command1.Height = Command1.Height * scrya
		Command1.Width = Command1.Width * scrxa
		Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)
		
		Command2.Left = Command2.Left * scrxa
		Command2.Top = Command2.Top * scrya
		Command2.Height = Command2.Height * scrya
		Command2.Width = Command2.Width * scrxa
		Command2.Font = VB6.FontChangeSize(Command2.Font, fsize)
		
		Picture2.Left = Picture2.Left * scrxa
		Picture2.Top = Picture2.Top * scrya
		Picture2.Height = Picture2.Height * scrya
		Picture2.Width = Picture2.Width * scrxa
		Picture2.Font = VB6.FontChangeSize(Picture2.Font, fsize)
		
		' Each row takes three consecutive tab indexes starting at 11: row i gets 11+3i for its
		' number, 12+3i for its name and 13+3i for its check box, so row 2 gets 17, 18 and 19.
		j = 10
		For i = 0 To 39
			wklnum(i).Left = wklnum(i).Left * scrxa
			wklnum(i).Top = wklnum(i).Top * scrya
			wklnum(i).Height = wklnum(i).Height * scrya
			wklnum(i).Width = wklnum(i).Width * scrxa
			wklnum(i).Font = VB6.FontChangeSize(wklnum(i).Font, fsize)
			' Row numbers are shown as two digits, 01 to 40.
			wklnum(i).Text = VB6.Format((i + 1), "0#")
			j = j + 1
			wklnum(i).TabIndex = j
			
			wklname(i).Left = wklname(i).Left * scrxa
			wklname(i).Top = wklname(i).Top * scrya
			wklname(i).Height = wklname(i).Height * scrya
			wklname(i).Width = wklname(i).Width * scrxa
			wklname(i).Font = VB6.FontChangeSize(wklname(i).Font, fsize)
			j = j + 1
			wklname(i).TabIndex = j
			
			Check1(i).Left = Check1(i).Left * scrxa
			Check1(i).Top = Check1(i).Top * scrya
			Check1(i).Height = Check1(i).Height * scrya
			Check1(i).Width = Check1(i).Width * scrxa
			Check1(i).Font = VB6.FontChangeSize(Check1(i).Font, fsize)
			ToolTip1.SetToolTip(Check1(i), "When box is checked, Workload #" & Str((i + 1)) & " Selected for Graphing")
			j = j + 1
			Check1(i).TabIndex = j
			
		Next i
		' When tabswi is 0, the labels and both text box columns leave the tab order. The check
		' boxes keep their TabStop either way.
		If tabswi = 0 Then
			For i = 0 To 8
				label1(i).TabStop = False
			Next i
			For i = 0 To 39
				wklnum(i).TabStop = False
				wklname(i).TabStop = False
			Next i
		Else
			For i = 0 To 8
				label1(i).TabStop = True
			Next i
			For i = 0 To 39
				wklnum(i).TabStop = True
				wklname(i).TabStop = True
			Next i
		End If
	End Sub
	
	Private Sub wklname_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles wklname.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = wklname.GetIndex(eventSender)
		Dim tmpstr As String
		' F1 appends three lines to the help list (a heading with the 1-based workload number, a
		' blank line and a description) and shows it modally. Str puts a space before the number.
		If KeyCode = Keys.F1 Then
			tmpstr = "Field Name => Workload Name - (Workload #" & Str((Index + 1)) & ")"
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = " "
			fieldhlp.helpbox.Items.Add((tmpstr))
			tmpstr = "Description => Name of Workload"
			fieldhlp.helpbox.Items.Add((tmpstr))
			fieldhlp.ShowDialog()
		End If
	End Sub
End Class
