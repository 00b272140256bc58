' Edits per-partition settings for up to 15 partitions at a time. sfillzblp copies the global
' arrays (name, logical CPU count, weight, MIPS and a Y/other flag) into fifteen indexed row
' controls, starting at a given partition number, and hides the rows it does not use. Next and
' back page by 15 from the number shown in the first row, and each calls sgetzblpscr before
' repainting. Command1 also calls sgetzblpscr, then sfillzpscr, then closes the form. The edit
' handlers set the shared CHGSW flag, colour the focused box, swallow Enter and show field help on
' F1, while sizeIt scales the layout by scrxa, scrya and fsize and assigns the tab order.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class zblparscr
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Moves one page back: the new start is the partition number shown in the first row minus 15.
	''' A page starting at 16 goes to 1, while a page starting at 1 gives -14, which beeps and
	''' leaves the page as it is. sgetzblpscr runs before the refill, so it still sees the rows of
	''' the page being left.
	''' </summary>
	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		Dim wrksw As Integer
		Dim i As Integer
		Call sgetzblpscr()
		wrksw = CInt(LPNUM(0).Text)
		wrksw = wrksw - 15
		If wrksw < 1 Then
			Beep()
		Else
			' The extra parentheses pass a copy, so the ByRef startw parameter cannot change
			' wrksw.
			Call sfillzblp((wrksw))
		End If
	End Sub
	
	''' <summary>
	''' Order matters: sgetzblpscr runs while the current rows are still on the form, then
	''' sfillzpscr runs, and only then does the form close.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call sgetzblpscr()
		Call sfillzpscr()
		Me.Close()
	End Sub
	
	''' <summary>
	''' Each control is scaled from its current position, size and font, so every call compounds the
	''' scaling. The buttons and option controls go through a pixels-to-twips-and-back round trip,
	''' which keeps the same proportion up to pixel rounding.
	''' </summary>
	Public Sub sizeIt()
		Dim ic As Integer
		Dim ir As Integer
		
		For ic = 0 To 5
			label1(ic).Left = label1(ic).Left * scrxa
			label1(ic).Top = label1(ic).Top * scrya
			label1(ic).Height = label1(ic).Height * scrya
			label1(ic).Width = label1(ic).Width * scrxa
			label1(ic).Font = VB6.FontChangeSize(label1(ic).Font, fsize)
		Next ic
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
		Command1.Left = Command1.Left * scrxa
		Command1.Top = Command1.Top * scrya
		Command1.Height = Command1.Height * scrya
		Command1.Width = Command1.Width * scrxa
		Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)
		help.Left = help.Left * scrxa
		help.Top = help.Top * scrya
		help.Height = help.Height * scrya
		help.Width = help.Width * scrxa
		help.Font = VB6.FontChangeSize(help.Font, fsize)
		Next_Renamed.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Left) * scrxa)
		Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Top) * scrya)
		Next_Renamed.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Height) * scrya)
		Next_Renamed.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Width) * scrxa)
		Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, fsize)
		back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Left) * scrxa)
		back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Top) * scrya)
		back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Height) * scrya)
		back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Width) * scrxa)
		back.Font = VB6.FontChangeSize(back.Font, fsize)
		' The tab counter starts at 6, and each row takes seven indices in the order number, name,
		' LCPU count, weight, MIPS, Option1, Option2. Row 0 gets 7 to 13, row 1 gets 14 to 20 and
		' row 14 ends at 111; Picture1 gets no tab index.
		Dim ui_pic As Integer
		ui_pic = 6
		For ic = 0 To 14
			LPNUM(ic).Left = LPNUM(ic).Left * scrxa
			LPNUM(ic).Top = LPNUM(ic).Top * scrya
			LPNUM(ic).Height = LPNUM(ic).Height * scrya
			LPNUM(ic).Width = LPNUM(ic).Width * scrxa
			LPNUM(ic).Font = VB6.FontChangeSize(LPNUM(ic).Font, fsize)
			ui_pic = ui_pic + 1
			LPNUM(ic).TabIndex = ui_pic
			
			lpnm(ic).Left = lpnm(ic).Left * scrxa
			lpnm(ic).Top = lpnm(ic).Top * scrya
			lpnm(ic).Height = lpnm(ic).Height * scrya
			lpnm(ic).Width = lpnm(ic).Width * scrxa
			lpnm(ic).Font = VB6.FontChangeSize(lpnm(ic).Font, fsize)
			ui_pic = ui_pic + 1
			lpnm(ic).TabIndex = ui_pic
			
			LCPUNUM(ic).Left = LCPUNUM(ic).Left * scrxa
			LCPUNUM(ic).Top = LCPUNUM(ic).Top * scrya
			LCPUNUM(ic).Height = LCPUNUM(ic).Height * scrya
			LCPUNUM(ic).Width = LCPUNUM(ic).Width * scrxa
			LCPUNUM(ic).Font = VB6.FontChangeSize(LCPUNUM(ic).Font, fsize)
			ui_pic = ui_pic + 1
			LCPUNUM(ic).TabIndex = ui_pic
			
			lpwt(ic).Left = lpwt(ic).Left * scrxa
			lpwt(ic).Top = lpwt(ic).Top * scrya
			lpwt(ic).Height = lpwt(ic).Height * scrya
			lpwt(ic).Width = lpwt(ic).Width * scrxa
			lpwt(ic).Font = VB6.FontChangeSize(lpwt(ic).Font, fsize)
			ui_pic = ui_pic + 1
			lpwt(ic).TabIndex = ui_pic
			
			LPMIPS(ic).Left = LPMIPS(ic).Left * scrxa
			LPMIPS(ic).Top = LPMIPS(ic).Top * scrya
			LPMIPS(ic).Height = LPMIPS(ic).Height * scrya
			LPMIPS(ic).Width = LPMIPS(ic).Width * scrxa
			LPMIPS(ic).Font = VB6.FontChangeSize(LPMIPS(ic).Font, fsize)
			ui_pic = ui_pic + 1
			LPMIPS(ic).TabIndex = ui_pic
			
			Picture1(ic).Left = Picture1(ic).Left * scrxa
			Picture1(ic).Top = Picture1(ic).Top * scrya
			Picture1(ic).Height = Picture1(ic).Height * scrya
			Picture1(ic).Width = Picture1(ic).Width * scrxa
			Picture1(ic).Font = VB6.FontChangeSize(Picture1(ic).Font, fsize)
			
			Option1(ic).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(ic).Left) * scrxa)
			Option1(ic).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(ic).Top) * scrya)
			Option1(ic).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(ic).Height) * scrya)
			Option1(ic).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(ic).Width) * scrxa)
			Option1(ic).Font = VB6.FontChangeSize(Option1(ic).Font, fsize)
			ui_pic = ui_pic + 1
			Option1(ic).TabIndex = ui_pic
			
			Option2(ic).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(ic).Left) * scrxa)
			Option2(ic).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(ic).Top) * scrya)
			Option2(ic).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(ic).Height) * scrya)
			Option2(ic).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(ic).Width) * scrxa)
			Option2(ic).Font = VB6.FontChangeSize(Option2(ic).Font, fsize)
			ui_pic = ui_pic + 1
			Option2(ic).TabIndex = ui_pic
		Next ic
	End Sub
	
	''' <summary>
	''' A partition count of 0 is raised to 1, so the first page always shows partition 1, and then
	''' the first page is drawn. tabswi decides whether the headings and the partition-number boxes
	''' join the tab order, with 0 keeping them out.
	''' </summary>
	Private Sub zblparscr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim ic As Integer
		Dim i As Integer
		If zmlpars = 0 Then
			zmlpars = 1
		End If
		Call sfillzblp((1))
		If tabswi = 0 Then
			For ic = 0 To 5
				label1(ic).TabStop = False
			Next ic
			For ic = 0 To 14
				LPNUM(ic).TabStop = False
			Next ic
		Else
			For ic = 0 To 5
				label1(ic).TabStop = True
			Next ic
			For ic = 0 To 14
				LPNUM(ic).TabStop = True
			Next ic
		End If
	End Sub
	''' <summary>
	''' Fills the 15 row slots with partitions startw, startw+1 and onward, up to zmlpars; slot ic-1
	''' holds partition wrk. Setting Text and Checked here raises the TextChanged and CheckedChanged
	''' handlers whenever the value actually changes, and those handlers set CHGSW to 1.
	''' </summary>
	Public Sub sfillzblp(ByRef startw As Integer)
		Dim i As Integer
		Dim ic As Integer
		Dim wrk As Integer
		
		lpohper.Text = VB6.Format(zFLPAROH, "##0")
		If zmlpars = 0 Then
			zmlpars = 1
		End If
		wrk = startw - 1
		' Exit For leaves ic at the first slot that has no partition; if all 15 slots are filled,
		' ic ends at 16. For example, startw 31 with zmlpars 40 fills slots 1 to 10 with
		' partitions 31 to 40 and exits with ic = 11.
		For ic = 1 To 15
			wrk = wrk + 1
			If wrk > zmlpars Then
				Exit For
			End If
			LPNUM(ic - 1).Text = Trim(Str(wrk))
			lpnm(ic - 1).Text = zlpname(wrk)
			LCPUNUM(ic - 1).Text = VB6.Format(zNLCPU(wrk), "#0.00")
			lpwt(ic - 1).Text = VB6.Format(zNWTS(wrk), "#####.0")
			LPMIPS(ic - 1).Text = VB6.Format(zFLMIPS(wrk), "####0.00")
			' Only the exact string "Y" checks Option1; any other value, including an empty
			' string, checks Option2.
			If zcapsw(wrk) = "Y" Then
				Option1(ic - 1).Checked = True
			Else
				Option2(ic - 1).Checked = True
			End If
			
			LPNUM(ic - 1).Visible = True
			lpnm(ic - 1).Visible = True
			LCPUNUM(ic - 1).Visible = True
			lpwt(ic - 1).Visible = True
			' This test is on the partition number wrk, not on the slot position ic, so only
			' partition 1 hides its MIPS box.
			If wrk = 1 Then
				LPMIPS(ic - 1).Visible = False
			Else
				LPMIPS(ic - 1).Visible = True
			End If
			Picture1(ic - 1).Visible = True
			Option1(ic - 1).Visible = True
			Option2(ic - 1).Visible = True
		Next ic
		' Hides slots ic through 15, and when ic is 16 this loop does not run. In the example
		' above it hides slots 11 to 15.
		For i = ic To 15
			LPNUM(i - 1).Visible = False
			LCPUNUM(i - 1).Visible = False
			lpnm(i - 1).Visible = False
			lpwt(i - 1).Visible = False
			LPMIPS(i - 1).Visible = False
			Picture1(i - 1).Visible = False
			Option1(i - 1).Visible = False
			Option2(i - 1).Visible = False
		Next i
		' Up to 15 partitions fit on one page, so the paging buttons are hidden and their
		' placement is skipped.
		If zmlpars < 16 Then
			Next_Renamed.Visible = False
			back.Visible = False
			Exit Sub
		End If
		' i is the number of rows shown on this page, capped at 15; zmlpars 40 with startw 31
		' gives 10. Both buttons are then placed directly below the name box of that last shown
		' row.
		i = zmlpars - startw + 1
		If i > 15 Then i = 15

		Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
		back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))

		Next_Renamed.Visible = True
		back.Visible = True
		' The first page enables only Next. A page whose last slot (startw+14) reaches zmlpars is
		' the last page and enables only back: for startw 31 and zmlpars 40, 45 ≥ 40. Any other
		' page enables both buttons.
		If startw = 1 Then
			Next_Renamed.Enabled = True
			back.Enabled = False
		Else
			If startw + 14 >= zmlpars Then
				
				Next_Renamed.Enabled = False
				back.Enabled = True
			Else
				Next_Renamed.Enabled = True
				back.Enabled = True
			End If
		End If
	End Sub
	
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		Dim i As String
		i = "LPAR INP"
		' The double parentheses pass a copy of the key "LPAR INP" to cathelp.
		Call cathelp((i))
	End Sub
	
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' The TextChanged handlers only raise the change flag; the text itself is not checked
		' here.
		CHGSW = 1
	End Sub
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' ColorTranslator.FromOle reads the value as 0x00BBGGRR, so &HFF turns the box red while
		' it has focus, and &HFF0000, used on Leave, turns it blue.
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim i As String
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' The help lines are added to fieldhlp.helpbox before it is shown as a
		' dialog.
		If KeyCode = Keys.F1 Then
			' Str puts a leading space before a non-negative number, so partition 3 reads "(LPAR #
			' 3)". CInt needs the row's number box to hold numeric text.
			i = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((i))
			i = " "
			fieldhlp.helpbox.Items.Add((i))
			i = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add((i))
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		' Enter (code 13) is replaced by character 0 and marked handled, so the box ignores it;
		' every other key passes through unchanged.
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim Index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' Empty or non-numeric text is left as it is. A larger value is cut back to bzncpu.
		If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > bzncpu Then
			' For example, with bzncpu at 8, leaving the box with 12 rewrites it to "8", while 6
			' is kept.
			LCPUNUM(Index).Text = CStr(bzncpu)
		End If
	End Sub
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim i As String
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			' The MIPS help says partition 1 takes no MIPS entry, which matches sfillzblp hiding
			' the MIPS box for partition 1.
			i = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((i))
			i = " "
			fieldhlp.helpbox.Items.Add((i))
			i = "Description => The total amount of MIPS that represent the workloads in this LPAR."
			fieldhlp.helpbox.Items.Add((i))
			i = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
			fieldhlp.helpbox.Items.Add((i))
			i = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
			fieldhlp.helpbox.Items.Add((i))
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim Index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
		Dim Index As Short = lpnm.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim Index As Short = lpnm.GetIndex(eventSender)
		lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		CHGSW = 1
	End Sub
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	''' <summary>
	''' The overhead box is a single control rather than an indexed row, so its help carries no
	''' partition number.
	''' </summary>
	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim i As String
		If KeyCode = Keys.F1 Then
			i = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add((i))
			i = " "
			fieldhlp.helpbox.Items.Add((i))
			i = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add((i))
			i = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add((i))
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim Index As Short = lpwt.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim Index As Short = lpwt.GetIndex(eventSender)
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim i As String
		Dim Index As Short = lpwt.GetIndex(eventSender)
		If KeyCode = Keys.F1 Then
			i = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
			fieldhlp.helpbox.Items.Add((i))
			i = " "
			fieldhlp.helpbox.Items.Add((i))
			i = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add((i))
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = lpwt.GetIndex(eventSender)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
		Dim Index As Short = lpwt.GetIndex(eventSender)
		lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Moves one page forward: the new start is the first row's partition number plus 15, and it
	''' beeps when that passes zmlpars. With zmlpars 40, a page starting at 16 goes to 31, and from
	''' 31 the result of 46 beeps.
	''' </summary>
	Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
		Dim wrksw As Integer
		Dim i As Integer
		Call sgetzblpscr()
		wrksw = CInt(LPNUM(0).Text)
		wrksw = wrksw + 15
		If wrksw > zmlpars Then
			Beep()
		Else
			Call sfillzblp((wrksw))
		End If
	End Sub
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Unchecking also raises CheckedChanged, but only the change to checked sets CHGSW.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			CHGSW = 1
		End If
	End Sub
End Class
