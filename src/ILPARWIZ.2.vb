' A form that pages through a table of 15 rows and collects CPU settings. The back button saves
' the visible rows through sgetilpwiz and redraws an earlier page through sfillilpwiz. The OK
' button reads the CPU fields into shared variables. It then copies either the comb* or the ziip*
' row arrays into the shared i* arrays, depending on zAAPonzIIPCB, and closes. Cancel only raises
' cancelsw and closes. sizeIt rescales every control by scrxa, scrya and fsize, and it does so
' only while initialized is not True.
Option Strict Off
Option Explicit On
imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ilparwiz
	Inherits System.Windows.Forms.Form

	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
        ' Runs before the page number is checked, so the rows now on screen are written back even
        ' when the page does not move.
        sgetilpwiz(zAAPonzIIPCB.Checked)
        'fill array and move back a 'page'

        Dim x As Integer
        ' LPNUM(0) shows the number of the first row on the page, and each page has 15 rows (LPNUM
        ' 0 to 14). If the top row is 16, x becomes 1 and sfillilpwiz(1) redraws rows 1 to 15. If
        ' the top row is 1, x becomes -14, so the form beeps and stays put. Under Option Strict
        ' Off the text is converted implicitly, and text that is not numeric raises an error.
        x = LPNUM(0).Text
        x = x - 15
        If x < 1 Then
            Beep()
            Exit Sub
        End If
        sfillilpwiz(x)
    

    End Sub
	
	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        ' This is the only handler here that sets cancelsw; the OK path closes the form without
        ' touching it.
        cancelsw = 1
        Me.Close()
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' CDbl and CInt raise an error on empty or non-numeric text, so these four fields must
        ' hold numbers before OK can finish and close the form.
        iFLPAROH = CDbl(lpohper.Text)
        ICPU = cpudescr.Text
        ifmips = CDbl(CPUSPEED.Text)
        incpu = CInt(NUMCPUS.Text)

        ' ihonor holds only 1 (Opt5 selected) or 0 (anything else).
        If Opt5.Checked = True Then ihonor = 1 Else ihonor = 0

        ' CheckState is stored as its integer value: 0 unchecked, 1 checked, 2 indeterminate.
        izAAPonzIIP = zAAPonzIIPCB.CheckState
        ' Saves the page on screen into the row arrays before they are copied below; otherwise
        ' edits on the last page viewed would be lost.
        sgetilpwiz(zAAPonzIIPCB.Checked)

        ' Both imlpars and inlpars receive the chosen row count. Copies run from index 1, so index
        ' 0 is never written. Entries in the i* arrays past the count keep whatever they held
        ' before.
        If zAAPonzIIPCB.Checked = True Then
            imlpars = combLparNo
            inlpars = combLparNo
            Dim i As Integer
            For i = 1 To combLparNo
                ilpname(i) = combLpar(i)
                iNLCPU(i) = combLCPUNum(i)
                iNWTS(i) = combWeight(i)
                icapsw(i) = combCap(i)
                iFLMIPS(i) = combMips(i)
            Next i
            ' zFLMIPS entries 1 through zmlpars are zeroed only when the comb* set is chosen; the
            ' ziip* branch leaves them as they were.
            For i = 1 To zmlpars
                zFLMIPS(i) = 0.0#
            Next i
        Else
            imlpars = ziipLparNo
            inlpars = ziipLparNo
            Dim i As Integer
            For i = 1 To ziipLparNo
                ilpname(i) = ziipLpar(i)
                iNLCPU(i) = ziipLCPUNum(i)
                iNWTS(i) = ziipWeight(i)
                icapsw(i) = ziipCap(i)
                iFLMIPS(i) = ziipMips(i)
            Next i

        End If


        Me.Close()
	End Sub
	
	
	
	
    Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
        ' OLE colours are stored as BGR, so &HFF is red: the field turns red while it has focus.
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
	
	
    Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim a As String
        ' F1 shows field help through the fieldhlp dialog.
        If KeyCode = Keys.F1 Then
            a = "Field Name =>ZAAP CPU DESCRIPTION"
            ' Each help line is appended to fieldhlp's list box. ShowDialog then blocks until that
            ' dialog is closed.
            fieldhlp.helpbox.Items.Add((a))
            a = " "
            fieldhlp.helpbox.Items.Add((a))
            a = "Description => Description of ZAAP being modeled"
            fieldhlp.helpbox.Items.Add((a))
            fieldhlp.ShowDialog()
        End If

    End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
        ' &HFF0000 in OLE BGR order is blue, the colour the field returns to when focus leaves.
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

	End Sub

    Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
        ' Same focus colouring as cpudescr: red on entry.
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
	
	
    Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim a As String
        ' F1 shows the same three-line field help layout as cpudescr, here for the single-CP MIPS
        ' value.
        If KeyCode = Keys.F1 Then
            a = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add((a))
            a = " "
            fieldhlp.helpbox.Items.Add((a))
            a = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add((a))
            fieldhlp.ShowDialog()
        End If

    End Sub


    Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
        ' Back to blue when focus leaves.
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

    End Sub
	
	''' <summary>
	''' Each control's position and size is multiplied by the current factors, so calling this twice
	''' would compound them. For example, a Left of 100 with scrxa 1.25 becomes 125, then 156 on a
	''' second pass. That is why it returns at once when initialized is True.
	''' </summary>
	Public Sub sizeIt()
		
		Dim i As Integer
		Dim gl As Integer
		
		If initialized = True Then
			Exit Sub
		End If
		
		' label1 holds 13 labels, index 0 to 12.
		For gl = 0 To 12
			label1(gl).Left = label1(gl).Left * scrxa
			label1(gl).Top = label1(gl).Top * scrya
			label1(gl).Height = label1(gl).Height * scrya
			label1(gl).Width = label1(gl).Width * scrxa
            ' FontChangeSize sets the font size to fsize outright rather than scaling the existing
            ' size.
            label1(gl).Font = VB6.FontChangeSize(label1(gl).Font, fsize)
		Next 
		lcpu.Left = lcpu.Left * scrxa
		lcpu.Top = lcpu.Top * scrya
		lcpu.Height = lcpu.Height * scrya
		lcpu.Width = lcpu.Width * scrxa
        lcpu.Font = VB6.FontChangeSize(lcpu.Font, fsize)


        lpohper.Left = lpohper.Left * scrxa
        lpohper.Top = lpohper.Top * scrya
        lpohper.Height = lpohper.Height * scrya
        lpohper.Width = lpohper.Width * scrxa
        lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)


        sel.Left = sel.Left * scrxa
        sel.Top = sel.Top * scrya
        sel.Height = sel.Height * scrya
        sel.Width = sel.Width * scrxa
        sel.Font = VB6.FontChangeSize(sel.Font, fsize)


		cpudescr.Left = cpudescr.Left * scrxa
		cpudescr.Top = cpudescr.Top * scrya
		cpudescr.Height = cpudescr.Height * scrya
		cpudescr.Width = cpudescr.Width * scrxa
        cpudescr.Font = VB6.FontChangeSize(cpudescr.Font, fsize)


		CPUSPEED.Left = CPUSPEED.Left * scrxa
		CPUSPEED.Top = CPUSPEED.Top * scrya
		CPUSPEED.Height = CPUSPEED.Height * scrya
		CPUSPEED.Width = CPUSPEED.Width * scrxa
        CPUSPEED.Font = VB6.FontChangeSize(CPUSPEED.Font, fsize)


		NUMCPUS.Left = NUMCPUS.Left * scrxa
		NUMCPUS.Top = NUMCPUS.Top * scrya
		NUMCPUS.Height = NUMCPUS.Height * scrya
		NUMCPUS.Width = NUMCPUS.Width * scrxa
        NUMCPUS.Font = VB6.FontChangeSize(NUMCPUS.Font, fsize)


		zAAPonzIIPCB.Left = zAAPonzIIPCB.Left * scrxa
		zAAPonzIIPCB.Top = zAAPonzIIPCB.Top * scrya
		zAAPonzIIPCB.Height = zAAPonzIIPCB.Height * scrya
		zAAPonzIIPCB.Width = zAAPonzIIPCB.Width * scrxa
        zAAPonzIIPCB.Font = VB6.FontChangeSize(zAAPonzIIPCB.Font, fsize)


        lcpunm.Left = lcpunm.Left * scrxa
        lcpunm.Top = lcpunm.Top * scrya
        lcpunm.Height = lcpunm.Height * scrya
        lcpunm.Width = lcpunm.Width * scrxa
        lcpunm.Font = VB6.FontChangeSize(lcpunm.Font, fsize)


        lcpspeed.Left = lcpspeed.Left * scrxa
        lcpspeed.Top = lcpspeed.Top * scrya
        lcpspeed.Height = lcpspeed.Height * scrya
        lcpspeed.Width = lcpspeed.Width * scrxa
        lcpspeed.Font = VB6.FontChangeSize(lcpspeed.Font, fsize)


        lcpnums.Left = lcpnums.Left * scrxa
        lcpnums.Top = lcpnums.Top * scrya
        lcpnums.Height = lcpnums.Height * scrya
        lcpnums.Width = lcpnums.Width * scrxa
        lcpnums.Font = VB6.FontChangeSize(lcpnums.Font, fsize)


		Pict3.Left = Pict3.Left * scrxa
		Pict3.Top = Pict3.Top * scrya
		Pict3.Height = Pict3.Height * scrya
		Pict3.Width = Pict3.Width * scrxa
        Pict3.Font = VB6.FontChangeSize(Pict3.Font, fsize)


        ' These option and button controls are converted from pixels to twips, scaled, then
        ' converted back to pixels. The other controls are scaled directly in pixels.
        Opt5.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Opt5.Left) * scrxa)
        Opt5.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Opt5.Top) * scrya)
        Opt5.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Opt5.Height) * scrya)
        Opt5.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Opt5.Width) * scrxa)
        Opt5.Font = VB6.FontChangeSize(Opt5.Font, fsize)


        Opt6.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Opt6.Left) * scrxa)
        Opt6.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Opt6.Top) * scrya)
        Opt6.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Opt6.Height) * scrya)
        Opt6.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Opt6.Width) * scrxa)
        Opt6.Font = VB6.FontChangeSize(Opt6.Font, fsize)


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


        Cancel.Left = Cancel.Left * scrxa
        Cancel.Top = Cancel.Top * scrya
        Cancel.Height = Cancel.Height * scrya
        Cancel.Width = Cancel.Width * scrxa
        Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)


        ' Tab order is numbered from here. Each of the 15 rows takes six stops in the order LPNUM,
        ' lpnm, LCPUNUM, lpwt, Option1, Option2. Row gl therefore starts at 20 + 6*gl: row 0 gets
        ' 20 to 25 and row 14 gets 104 to 109.
        i = 19

        ' Fifteen rows, matching the 15-row step that back_Click uses when paging.
        For gl = 0 To 14
            LPNUM(gl).Left = LPNUM(gl).Left * scrxa
            LPNUM(gl).Top = LPNUM(gl).Top * scrya
            LPNUM(gl).Height = LPNUM(gl).Height * scrya
            LPNUM(gl).Width = LPNUM(gl).Width * scrxa
            LPNUM(gl).Font = VB6.FontChangeSize(LPNUM(gl).Font, fsize)
            i = i + 1
            LPNUM(gl).TabIndex = i

            lpnm(gl).Left = lpnm(gl).Left * scrxa
            lpnm(gl).Top = lpnm(gl).Top * scrya
            lpnm(gl).Height = lpnm(gl).Height * scrya
            lpnm(gl).Width = lpnm(gl).Width * scrxa
            lpnm(gl).Font = VB6.FontChangeSize(lpnm(gl).Font, fsize)
            i = i + 1
            lpnm(gl).TabIndex = i

            LCPUNUM(gl).Left = LCPUNUM(gl).Left * scrxa
            LCPUNUM(gl).Top = LCPUNUM(gl).Top * scrya
            LCPUNUM(gl).Height = LCPUNUM(gl).Height * scrya
            LCPUNUM(gl).Width = LCPUNUM(gl).Width * scrxa
            LCPUNUM(gl).Font = VB6.FontChangeSize(LCPUNUM(gl).Font, fsize)
            i = i + 1
            LCPUNUM(gl).TabIndex = i

            lpwt(gl).Left = lpwt(gl).Left * scrxa
            lpwt(gl).Top = lpwt(gl).Top * scrya
            lpwt(gl).Height = lpwt(gl).Height * scrya
            lpwt(gl).Width = lpwt(gl).Width * scrxa
            lpwt(gl).Font = VB6.FontChangeSize(lpwt(gl).Font, fsize)
            i = i + 1
            lpwt(gl).TabIndex = i


            ' Picture1 is resized but given no tab index, so it does not use up a number in the
            ' sequence.
            Picture1(gl).Left = Picture1(gl).Left * scrxa
            Picture1(gl).Top = Picture1(gl).Top * scrya
            Picture1(gl).Height = Picture1(gl).Height * scrya
            Picture1(gl).Width = Picture1(gl).Width * scrxa
            Picture1(gl).Font = VB6.FontChangeSize(Picture1(gl).Font, fsize)

            Option1(gl).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(gl).Left) * scrxa)
            Option1(gl).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(gl).Top) * scrya)
            Option1(gl).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(gl).Height) * scrya)
            Option1(gl).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(gl).Width) * scrxa)
            Option1(gl).Font = VB6.FontChangeSize(Option1(gl).Font, fsize)
            i = i + 1
            Option1(gl).TabIndex = i

            Option2(gl).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(gl).Left) * scrxa)
            Option2(gl).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(gl).Top) * scrya)
            Option2(gl).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(gl).Height) * scrya)
            Option2(gl).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(gl).Width) * scrxa)
            Option2(gl).Font = VB6.FontChangeSize(Option2(gl).Font, fsize)
            i = i + 1
            Option2(gl).TabIndex = i

        Next

        ' After the 90 row stops end at 109, Command1 gets 110, Cancel 111 and help 112.
        i = i + 1
        Command1.TabIndex = i

        i = i + 1
        Cancel.TabIndex = i

        i = i + 1
        help.TabIndex = i


	End Sub


End Class
