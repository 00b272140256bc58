' Sets up and runs one page of a wizard that edits a paged grid of 15 numbered rows, plus one
' processor's description, speed, engine count and a two-way option choice. sgetzlpwiz saves the
' visible rows, and sfillzlpwiz(n) refills them starting at entry n. Back and OK both save before
' the page is refilled or closed. On Load, tab stops are set, the grid is filled from entry 1, and
' the processor fields come from either a branch record or a CPUData_inst lookup. Load then sets
' the shared initialized flag, which turns sizeIt into a no-op. OK publishes the processor fields
' to shared globals, and Cancel only raises cancelsw.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class zlparwiz
	Inherits System.Windows.Forms.Form
	' variable to indicate that the sizing code has executed

	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		' Save the visible rows first, because sfillzlpwiz overwrites every row control.
		sgetzlpwiz()
		Dim i As Integer
		' LPNUM(0) shows the number of the top row, so subtracting 15 gives the start of the
		' previous page. For example, a top row of 16 gives 1, which is refilled. A top row of 1
		' gives -14, so the page beeps and stays put.
		i = CDbl(LPNUM(0).Text)
		i = i - 15
		If i < 1 Then
			Beep()
			Exit Sub
		End If
		sfillzlpwiz(i)
	End Sub
	
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
		' Closes without calling sgetzlpwiz or copying the processor fields, so nothing edited on
		' this page is stored.
		cancelsw = 1
		Me.Close()
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Copies the processor fields into shared globals before saving the grid. The speed and
		' count must be numeric text, because CDbl and CInt throw otherwise.
		zFLPAROH = lpohper.Text
		ZCPU = cpudescr.Text
		zfmips = CDbl(CPUSPEED.Text)
		zncpu = CInt(NUMCPUS.Text)
		' zhonor becomes 1 when Opt5 is checked and 0 otherwise, so Opt6 is read only by its
		' absence.
		If Opt5.Checked = True Then zhonor = 1 Else zhonor = 0
		sgetzlpwiz()
		Me.Close()
	End Sub
	
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
		' OLE colours are stored as blue-green-red, so &HFF is pure red. The field turns red while
		' it has focus.
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmessage As String
		' Each F1 press adds three more lines to fieldhlp.helpbox before
		' showing it modally.
		If KeyCode = Keys.F1 Then
			hmessage = "Field Name =>ZAAP CPU DESCRIPTION"
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			hmessage = " "
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			hmessage = "Description => Description of ZAAP being modeled"
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
		' &HFF0000 in OLE order is pure blue, which restores the colour used when the field is not
		' focused.
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		' Same red-on-focus, blue-on-leave scheme as the description field.
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmessage As String
		If KeyCode = Keys.F1 Then
			' Adds the same three-line help pattern as the description field, with speed-specific
			' text.
			hmessage = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			hmessage = " "
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			hmessage = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add((CStr(hmessage)))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Multiplies every control's position and size by scrxa or scrya and sets its font to fsize.
	''' Because the multiplication is not idempotent, the initialized guard ensures the scaling is
	''' applied at most once. The method also rebuilds the tab order in the same pass.
	''' </summary>
	Public Sub sizeIt()
		' PURPOSE: To dynamically set the location, width, height and font size
		'          of the objects on the form.
		If initialized Then Exit Sub
		
		Dim i As Integer
		Dim idx As Integer
		Dim test As Boolean
		For i = 0 To 12
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, CSng(fsize))
		Next 
		lcpu.Left = lcpu.Left * scrxa
		lcpu.Top = lcpu.Top * scrya
		lcpu.Height = lcpu.Height * scrya
		lcpu.Width = lcpu.Width * scrxa
		lcpu.Font = VB6.FontChangeSize(lcpu.Font, CSng(fsize))
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, CSng(fsize))
		sel.Left = sel.Left * scrxa
		sel.Top = sel.Top * scrya
		sel.Height = sel.Height * scrya
		sel.Width = sel.Width * scrxa
		sel.Font = VB6.FontChangeSize(sel.Font, CSng(fsize))
		cpudescr.Left = cpudescr.Left * scrxa
		cpudescr.Top = cpudescr.Top * scrya
		cpudescr.Height = cpudescr.Height * scrya
		cpudescr.Width = cpudescr.Width * scrxa
		cpudescr.Font = VB6.FontChangeSize(cpudescr.Font, CSng(fsize))
		CPUSPEED.Left = CPUSPEED.Left * scrxa
		CPUSPEED.Top = CPUSPEED.Top * scrya
		CPUSPEED.Height = CPUSPEED.Height * scrya
		CPUSPEED.Width = CPUSPEED.Width * scrxa
		CPUSPEED.Font = VB6.FontChangeSize(CPUSPEED.Font, CSng(fsize))
		NUMCPUS.Left = NUMCPUS.Left * scrxa
		NUMCPUS.Top = NUMCPUS.Top * scrya
		NUMCPUS.Height = NUMCPUS.Height * scrya
		NUMCPUS.Width = NUMCPUS.Width * scrxa
		NUMCPUS.Font = VB6.FontChangeSize(NUMCPUS.Font, CSng(fsize))
		lcpunm.Left = lcpunm.Left * scrxa
		lcpunm.Top = lcpunm.Top * scrya
		lcpunm.Height = lcpunm.Height * scrya
		lcpunm.Width = lcpunm.Width * scrxa
		lcpunm.Font = VB6.FontChangeSize(lcpunm.Font, CSng(fsize))
		lcpspeed.Left = lcpspeed.Left * scrxa
		lcpspeed.Top = lcpspeed.Top * scrya
		lcpspeed.Height = lcpspeed.Height * scrya
		lcpspeed.Width = lcpspeed.Width * scrxa
		lcpspeed.Font = VB6.FontChangeSize(lcpspeed.Font, CSng(fsize))
		lcpnums.Left = lcpnums.Left * scrxa
		lcpnums.Top = lcpnums.Top * scrya
		lcpnums.Height = lcpnums.Height * scrya
		lcpnums.Width = lcpnums.Width * scrxa
		lcpnums.Font = VB6.FontChangeSize(lcpnums.Font, CSng(fsize))
		Pict3.Left = Pict3.Left * scrxa
		Pict3.Top = Pict3.Top * scrya
		Pict3.Height = Pict3.Height * scrya
		Pict3.Width = Pict3.Width * scrxa
		Pict3.Font = VB6.FontChangeSize(Pict3.Font, CSng(fsize))
		' These controls are scaled through a pixel-to-twips-to-pixel round trip with the VB6
		' helpers, while the others above are multiplied directly.
		Opt5.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Opt5.Left)) * scrxa)
		Opt5.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Opt5.Top)) * scrya)
		Opt5.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Opt5.Height)) * scrya)
		Opt5.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Opt5.Width)) * scrxa)
		Opt5.Font = VB6.FontChangeSize(Opt5.Font, CSng(fsize))
		Opt6.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Opt6.Left)) * scrxa)
		Opt6.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Opt6.Top)) * scrya)
		Opt6.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Opt6.Height)) * scrya)
		Opt6.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Opt6.Width)) * scrxa)
		Opt6.Font = VB6.FontChangeSize(Opt6.Font, CSng(fsize))
		Next_Renamed.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Next_Renamed.Left)) * scrxa)
		Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Next_Renamed.Top)) * scrya)
		Next_Renamed.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Next_Renamed.Height)) * scrya)
		Next_Renamed.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Next_Renamed.Width)) * scrxa)
		Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, CSng(fsize))
		back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(back.Left)) * scrxa)
		back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(back.Top)) * scrya)
		back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(back.Height)) * scrya)
		back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(back.Width)) * scrxa)
		back.Font = VB6.FontChangeSize(back.Font, CSng(fsize))
		Command1.Left = Command1.Left * scrxa
		Command1.Top = Command1.Top * scrya
		Command1.Height = Command1.Height * scrya
		Command1.Width = Command1.Width * scrxa
		Command1.Font = VB6.FontChangeSize(Command1.Font, CSng(fsize))
		help.Left = help.Left * scrxa
		help.Top = help.Top * scrya
		help.Height = help.Height * scrya
		help.Width = help.Width * scrxa
		help.Font = VB6.FontChangeSize(help.Font, CSng(fsize))
		Cancel.Left = Cancel.Left * scrxa
		Cancel.Top = Cancel.Top * scrya
		Cancel.Height = Cancel.Height * scrya
		Cancel.Width = Cancel.Width * scrxa
		Cancel.Font = VB6.FontChangeSize(Cancel.Font, CSng(fsize))
		' Tab indexes are handed out consecutively from 23, six per row: LPNUM, lpnm, LCPUNUM,
		' lpwt, Option1 and Option2. Picture1 gets none. Row 0 uses 23 to 28, then skips 29 and 30
		' so that Opt5 gets 31 and Opt6 gets 32. Rows 1 to 14 continue from 33 up to 116.
		idx = 22
		For i = 0 To 14
			LPNUM(i).Left = LPNUM(i).Left * scrxa
			LPNUM(i).Top = LPNUM(i).Top * scrya
			LPNUM(i).Height = LPNUM(i).Height * scrya
			LPNUM(i).Width = LPNUM(i).Width * scrxa
			LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, CSng(fsize))
			idx = idx + 1
			LPNUM(i).TabIndex = idx
			lpnm(i).Left = lpnm(i).Left * scrxa
			lpnm(i).Top = lpnm(i).Top * scrya
			lpnm(i).Height = lpnm(i).Height * scrya
			lpnm(i).Width = lpnm(i).Width * scrxa
			lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, CSng(fsize))
			idx = idx + 1
			lpnm(i).TabIndex = idx
			LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
			LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
			LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
			LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
			LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, CSng(fsize))
			idx = idx + 1
			LCPUNUM(i).TabIndex = idx
			lpwt(i).Left = lpwt(i).Left * scrxa
			lpwt(i).Top = lpwt(i).Top * scrya
			lpwt(i).Height = lpwt(i).Height * scrya
			lpwt(i).Width = lpwt(i).Width * scrxa
			lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, CSng(fsize))
			idx = idx + 1
			lpwt(i).TabIndex = idx
			Picture1(i).Left = Picture1(i).Left * scrxa
			Picture1(i).Top = Picture1(i).Top * scrya
			Picture1(i).Height = Picture1(i).Height * scrya
			Picture1(i).Width = Picture1(i).Width * scrxa
			Picture1(i).Font = VB6.FontChangeSize(Picture1(i).Font, CSng(fsize))
			Option1(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Option1(i).Left)) * scrxa)
			Option1(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Option1(i).Top)) * scrya)
			Option1(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Option1(i).Height)) * scrya)
			Option1(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Option1(i).Width)) * scrxa)
			Option1(i).Font = VB6.FontChangeSize(Option1(i).Font, CSng(fsize))
			idx = idx + 1
			Option1(i).TabIndex = idx
			Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Option2(i).Left)) * scrxa)
			Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Option2(i).Top)) * scrya)
			Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CDbl(Option2(i).Height)) * scrya)
			Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(CDbl(Option2(i).Width)) * scrxa)
			Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, CSng(fsize))
			idx = idx + 1
			Option2(i).TabIndex = idx
			' Only after the first row do the Opt5 and Opt6 tab indexes get slotted in, which
			' places them between row 0 and row 1 in tab order.
			test = i = 0
			If test Then
				idx = idx + 1
				idx = idx + 1
				idx = idx + 1
				Opt5.TabIndex = idx
				idx = idx + 1
				Opt6.TabIndex = idx
			End If
		Next 
		' With 15 rows, the buttons end up at Command1 117, Cancel 118 and help 119.
		idx = idx + 1
		Command1.TabIndex = idx
		idx = idx + 1
		Cancel.TabIndex = idx
		idx = idx + 1
		help.TabIndex = idx
	End Sub
	
	Private Sub zlparwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i, test As Integer
		'Determine Active Tabs
		If tabswi = 0 Then
			For i = 0 To 12
				label1(i).TabStop = False
			Next 
			' Only LPNUM indexes 0 to 12 are switched, so LPNUM(13) and LPNUM(14) keep their
			' designer TabStop setting.
			For i = 0 To 12
				LPNUM(i).TabStop = False
			Next 
			lcpunm.TabStop = False
			lcpu.TabStop = False
			lcpspeed.TabStop = False
			lcpnums.TabStop = False
		Else
			For i = 0 To 12
				label1(i).TabStop = True
			Next 
			For i = 0 To 12
				LPNUM(i).TabStop = True
			Next 
			lcpunm.TabStop = True
			lcpu.TabStop = True
			lcpspeed.TabStop = True
			lcpnums.TabStop = True
		End If
		
		' The grid always opens at entry 1, whichever branch below fills the processor fields.
		sfillzlpwiz(1)
		'If Branch is valid then read in data
		If zCPbr.rwValid = True And ans = vbYes Then
			cpudescr.Text = zCPbr.rw_zaapCpuDescr(icpuz - 1)
			' "#####.00" always shows two decimals, so a speed of 12.5 appears as "12.50".
			CPUSPEED.Text = CStr(zCPbr.rw_zaapCpuSpeed(icpuz - 1).ToString("#####.00"))
			NUMCPUS.Text = CStr(zCPbr.rw_zaapNumCpu(icpuz - 1))
			' Only a leading "N" selects Opt6. Any other first character, "Y" included, selects
			' Opt5.
			If zCPbr.rw_zaapLparHp(icpuz - 1)(0) = "N" Then
				Opt5.Checked = False
				Opt6.Checked = True
			Else
				Opt5.Checked = True
				Opt6.Checked = False
			End If
			'If New LPAR or IBM specfied then read in data from cpu list screen
		ElseIf icpuz <> 1 Or CStr(cpu) <> CStr(screen1s_Form.cpudescr.Text) Then 
			' getIndexForFamily returns the row for cpu within the "zAAP" family, and that row is
			' then used for the description, the single-engine MIPS and the engine count.
			test = CPUData_inst.getIndexForFamily("zAAP", CStr(cpu))
			cpudescr.Text = CPUData_inst.processor("zAAP", test)
			CPUSPEED.Text = CStr(CPUData_inst.OneEngineMIPS("zAAP", test))
			NUMCPUS.Text = CStr(CPUData_inst.engines("zAAP", test))
		End If
		' Set last so that any later sizeIt call returns at once instead of scaling the
		' already-laid-out controls again.
		initialized = True
	End Sub
End Class
