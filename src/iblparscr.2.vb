' Edits per-LPAR settings held in shared arrays (name, logical CPU count, weight, MIPS, and a Y/N
' flag in icapsw) plus the overhead percentage iFLPAROH. It shows at most 15 of the imlpars LPARs
' per page. sfilliblp copies one page, starting at a given LPAR number, from the arrays into the
' 15 row control arrays, and hides unused rows and the paging buttons. sgetiblpscr copies the
' visible rows back, using the number in the first row's LPNUM box as the array start. The back
' and Command1 handlers therefore save the current page before refilling or closing. Field edits
' set the shared CHGSW flag, and sizeIt rescales the controls by scrxa, scrya and fsize.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class iblparscr
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the page on screen, then shows the previous page of 15. The new start comes from the
    ''' first row's LPAR number, so a page starting at 16 goes back to 1. On the first page the
    ''' start would be -14, which only beeps and leaves the page as shown, already saved.
    ''' </summary>
    Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click

        Dim startw As Integer
        sgetiblpscr()
        startw = CInt(Me.LPNUM(0).Text)
        startw = startw - 15
        If startw < 1 Then
            Beep()
        Else
            sfilliblp(startw)
        End If

    End Sub
	
	
    ''' <summary>
    ''' Stores the current page into the arrays before sfillipscr runs and the form closes, so edits
    ''' on the page being shown are kept.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        sgetiblpscr()
        sfillipscr()
        Me.Close()

    End Sub
	
    ''' <summary>
    ''' Reads the visible rows back into the arrays at indexes LPNUM(0), LPNUM(0)+1 and so on, and
    ''' stops at the first hidden row, so a partial last page writes only its own LPARs. It relies
    ''' on sfilliblp having set the row visibility and LPNUM(0) for the page being read.
    ''' </summary>
    Public Sub sgetiblpscr()

        Dim stctr As Integer
        Dim lpctr As Integer
        Dim savechgsw As Integer

        ' CHGSW is saved and restored because rewriting an LCPUNUM box below fires its TextChanged
        ' handler, which would set CHGSW to 1 even when the user changed nothing.
        savechgsw = CHGSW
        iFLPAROH = CDbl(Me.lpohper.Text)
        stctr = CInt(Me.LPNUM(0).Text)
        For lpctr = 1 To 15
            If Not Me.LPNUM(lpctr - 1).Visible Then Exit For
            iNLCPU(stctr) = CInt(Me.LCPUNUM(lpctr - 1).Text)
            ' A logical CPU count above incpu is cut to incpu in both the array and the box. For
            ' example, 12 with incpu = 8 stores 8 and shows " 8", because Str adds a leading
            ' space.
            If iNLCPU(stctr) > incpu Then
                iNLCPU(stctr) = incpu
                LCPUNUM(lpctr - 1).Text = Str(incpu)
            End If
            iNWTS(stctr) = CInt(Me.lpwt(lpctr - 1).Text)
            iFLMIPS(stctr) = CDbl(Me.LPMIPS(lpctr - 1).Text)
            ' Option1 checked stores "Y"; anything else, including neither button checked, stores
            ' "N".
            If Option1(lpctr - 1).Checked Then
                icapsw(stctr) = "Y"
            Else
                icapsw(stctr) = "N"
            End If
            ilpname(stctr) = Me.lpnm(lpctr - 1).Text
            stctr = stctr + 1
        Next lpctr
        CHGSW = savechgsw

    End Sub

    ''' <summary>
    ''' Scales the position, size and font of each control by the shared factors scrxa, scrya and
    ''' fsize. It multiplies the current values, so each call scales again on top of the last.
    ''' </summary>
    Public Sub sizeIt()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To 5
            label1(i).Left = label1(i).Left * scrxa
            label1(i).Top = label1(i).Top * scrya
            label1(i).Height = label1(i).Height * scrya
            label1(i).Width = label1(i).Width * scrxa
            label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)

        Next i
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
        ' Next_Renamed, back, Option1 and Option2 go through a pixels-to-twips-and-back round
        ' trip, which gives the same pixel value times the factor, up to rounding.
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
        ' Tab order runs row by row from 7. Each row takes seven indexes in the order LPAR number,
        ' name, LCPUs, weight, MIPS, Option1, Option2, so row 0 gets 7 to 13 and row 14 gets 105
        ' to 111. Picture1 gets none.
        j = 6
        For i = 0 To 14
            LPNUM(i).Left = LPNUM(i).Left * scrxa
            LPNUM(i).Top = LPNUM(i).Top * scrya
            LPNUM(i).Height = LPNUM(i).Height * scrya
            LPNUM(i).Width = LPNUM(i).Width * scrxa
            LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
            j = j + 1
            LPNUM.Item(i).TabIndex = j
            lpnm(i).Left = lpnm(i).Left * scrxa
            lpnm(i).Top = lpnm(i).Top * scrya
            lpnm(i).Height = lpnm(i).Height * scrya
            lpnm(i).Width = lpnm(i).Width * scrxa
            lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
            j = j + 1
            lpnm.Item(i).TabIndex = j
            LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
            LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
            LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
            LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
            LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, fsize)
            j = j + 1
            LCPUNUM.Item(i).TabIndex = j
            lpwt(i).Left = lpwt(i).Left * scrxa
            lpwt(i).Top = lpwt(i).Top * scrya
            lpwt(i).Height = lpwt(i).Height * scrya
            lpwt(i).Width = lpwt(i).Width * scrxa
            lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, fsize)
            j = j + 1
            lpwt.Item(i).TabIndex = j
            LPMIPS(i).Left = LPMIPS(i).Left * scrxa
            LPMIPS(i).Top = LPMIPS(i).Top * scrya
            LPMIPS(i).Height = LPMIPS(i).Height * scrya
            LPMIPS(i).Width = LPMIPS(i).Width * scrxa
            LPMIPS(i).Font = VB6.FontChangeSize(LPMIPS(i).Font, fsize)
            j = j + 1
            LPMIPS.Item(i).TabIndex = j
            Picture1(i).Left = Picture1(i).Left * scrxa
            Picture1(i).Top = Picture1(i).Top * scrya
            Picture1(i).Height = Picture1(i).Height * scrya
            Picture1(i).Width = Picture1(i).Width * scrxa
            Picture1(i).Font = VB6.FontChangeSize(Picture1(i).Font, fsize)
            Option1(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Left) * scrxa)
            Option1(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Top) * scrya)
            Option1(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Height) * scrya)
            Option1(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Width) * scrxa)
            Option1(i).Font = VB6.FontChangeSize(Option1(i).Font, fsize)
            j = j + 1
            Option1.Item(i).TabIndex = j
            Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
            Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
            Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
            Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
            Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
            j = j + 1
            Option2.Item(i).TabIndex = j
        Next i

    End Sub
	''' <summary>
	''' Fills page one, then makes the labels and LPAR number boxes tab stops only when tabswi is
	''' nonzero.
	''' </summary>
	Private Sub iblparscr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        If imlpars = 0 Then imlpars = 1

        sfilliblp(1)

        If tabswi = 0 Then
            For i = 0 To 5
                label1(i).TabStop = False
            Next i
            For i = 0 To 14
                LPNUM.Item(i).TabStop = False
            Next i
        Else
            For i = 0 To 5
                label1(i).TabStop = True
            Next i
            For i = 0 To 14
                LPNUM.Item(i).TabStop = True
            Next i
        End If

        sfilliblp(1)

    End Sub

    ''' <summary>
    ''' Shows LPARs startw to startw+14, capped at imlpars, in rows 0 to 14 and hides the rest. It
    ''' then places and enables the Next and back buttons. startw is read but never assigned,
    ''' despite ByRef.
    ''' </summary>
    Public Sub sfilliblp(ByRef startw As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim icheckbox As String


        ' Values use fixed formats: overhead as a whole number, LCPUs with two decimals, weight
        ' with one and MIPS with two.
        lpohper.Text = VB6.Format(iFLPAROH, "##0")
        ' An LPAR count of 0 is raised to 1 so that at least one row is shown.
        If imlpars = 0 Then imlpars = 1

        ' k is the LPAR number for row i-1. The loop exits as soon as k passes imlpars, leaving i
        ' at the first unused row. For example, startw = 16 with imlpars = 20 fills rows for LPARs
        ' 16 to 20 and exits with i = 6.
        k = startw - 1
        For i = 1 To 15
            k = k + 1
            If k > imlpars Then Exit For
            LPNUM.Item(i - 1).Text = Trim(Str(k))
            lpnm(i - 1).Text = ilpname(k)
            LCPUNUM(i - 1).Text = VB6.Format(iNLCPU(k), "#0.00")
            lpwt(i - 1).Text = VB6.Format(iNWTS(k), "#####.0")
            LPMIPS(i - 1).Text = VB6.Format(iFLMIPS(k), "####0.00")
            ' Only "Y" checks Option1; any other stored value checks Option2.
            icheckbox = icapsw(k)
            If icheckbox = "Y" Then
                Option1(i - 1).Checked = True
            Else
                Option2(i - 1).Checked = True
            End If
            LPNUM.Item(i - 1).Visible = True
            lpnm(i - 1).Visible = True
            LCPUNUM(i - 1).Visible = True
            lpwt(i - 1).Visible = True
            ' LPAR 1 has its MIPS box hidden. sgetiblpscr still reads that
            ' box back, so the value filled here is the one that gets stored.
            If k = 1 Then
                LPMIPS.Item(i - 1).Visible = False
            Else
                LPMIPS.Item(i - 1).Visible = True
            End If
            Picture1(i - 1).Visible = True
            Option1(i - 1).Visible = True
            Option2(i - 1).Visible = True
        Next i

        ' turn remainders OFF

        For i = i To 15
            ' Starting from the i left by the fill loop, rows i-1 through 14 are hidden. After a
            ' full page i is 16, so nothing is hidden.
            LPNUM.Item(i - 1).Visible = False
            LCPUNUM(i - 1).Visible = False
            lpnm(i - 1).Visible = False
            lpwt(i - 1).Visible = False
            LPMIPS(i - 1).Visible = False
            Picture1(i - 1).Visible = False
            Option1(i - 1).Visible = False
            Option2(i - 1).Visible = False
        Next i

        ' With 15 LPARs or fewer everything fits on one page, so both paging buttons are hidden
        ' and the positioning below is skipped.
        If imlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
            Exit Sub
        End If


        ' j is the number of rows shown on this page, capped at 15, and both buttons move to just
        ' below that row's name box. With imlpars = 20, startw 1 gives j = 15, and startw 16 gives
        ' j = 5, placing the buttons under row index 4.
        j = imlpars - startw + 1
        If j > 15 Then j = 15
        Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(j - 1).Top) + VB6.PixelsToTwipsY(lpnm(j - 1).Height))
        back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(j - 1).Top) + VB6.PixelsToTwipsY(lpnm(j - 1).Height))


        Next_Renamed.Visible = True
        back.Visible = True
        ' On the first page there is nothing to go back to, so only Next is enabled.
        If startw = 1 Then
            Next_Renamed.Enabled = True
            back.Enabled = False
            Exit Sub
        End If

        ' k is the last LPAR this page could show, and once it reaches imlpars there is no later
        ' page. For example, startw 16 gives k = 30, which is at least 20, so Next is disabled.
        k = startw + 14
        If k >= imlpars Then
            Next_Renamed.Enabled = False
            back.Enabled = True
        Else
            Next_Renamed.Enabled = True
            back.Enabled = True
        End If

    End Sub

	
	
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
	cathelp("LPAR INP") 
	End Sub
	
	''' <summary>
	''' Any edit to an LCPU box sets the shared change flag CHGSW; the name, weight, MIPS and
	''' overhead boxes do the same below.
	''' </summary>
	Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	''' <summary>
	''' A focused field is drawn in red (OLE colour &amp;HFF) and turned blue (&amp;HFF0000) when it
	''' loses focus, as the other edit fields' Enter and Leave pairs also do.
	''' </summary>
	Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	''' <summary>
	''' F1 adds lines to the shared fieldhlp list and shows it modally. The title carries the
	''' absolute LPAR number, so row index 2 on the page starting at 16 shows LPAR #18.
	''' </summary>
	Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmsg As String
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		' create list box for help
		'    ********************
		If KeyCode = Keys.F1 Then
			' The LPAR number is taken from the row's LPAR number field.
			hmsg = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = " "
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "Description => # of logical CPUs allocated to this LPAR"
			fieldhlp.helpbox.Items.Add(hmsg)
			fieldhlp.ShowDialog()
			Exit Sub
		End If
	End Sub
	''' <summary>
	''' An Enter key (13) becomes 0 and is marked handled, so it is swallowed; every other key
	''' passes through unchanged.
	''' </summary>
	Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
		Dim index As Short = LCPUNUM.GetIndex(eventSender)
		LCPUNUM(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' Numeric text above bincpu is replaced by bincpu when focus leaves, which fires
		' TextChanged and sets CHGSW. Non-numeric text is left as typed, and sgetiblpscr later
		' applies its own cap of incpu.
		If IsNumeric(LCPUNUM(index).Text) AndAlso LCPUNUM(index).Text > bincpu Then LCPUNUM(index).Text = bincpu
	End Sub
	
	Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub LPMIPS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LPMIPS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmsg As String
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' create list box for help
		'    ********************
		If KeyCode = Keys.F1 Then
			' Same F1 pattern as the LCPU field, with extra lines on the MIPS field and the LPAR
			' #1 case.
			hmsg = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = " "
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "Description => The total amount of MIPS that represent the workloads in this LPAR."
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."
			fieldhlp.helpbox.Items.Add(hmsg)
			fieldhlp.ShowDialog()
			Exit Sub
		End If
	End Sub
	Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		' Swallows Enter the same way as LCPUNUM_KeyPress.
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	Private Sub LPMIPS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Leave
		Dim index As Short = LPMIPS.GetIndex(eventSender)
		LPMIPS(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	
	Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
		Dim index As Short = lpnm.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
		Dim index As Short = lpnm.GetIndex(eventSender)
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
		Dim index As Short = lpnm.GetIndex(eventSender)
		lpnm(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' The overhead box is a single control rather than a per-row array, so its handlers take no
	''' index.
	''' </summary>
	Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
		CHGSW = 1
	End Sub
	Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmsg As String
		' create list box for help
		'    ********************
		If KeyCode = Keys.F1 Then
			' F1 help for the overhead field, built and shown like the per-row help.
			hmsg = "Field Name => LPAR OVERHEAD (%)"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = " "
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "Configuration Definition Screen will be reduced by this % when the simulator starts."
			fieldhlp.helpbox.Items.Add(hmsg)
			fieldhlp.ShowDialog()
			Exit Sub
		End If
	End Sub
	Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
		lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' Weight edits mark CHGSW like the other fields.
	''' </summary>
	Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
		Dim index As Short = lpwt.GetIndex(eventSender)
		CHGSW = 1
	End Sub
	Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
		Dim index As Short = lpwt.GetIndex(eventSender)
		lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim hmsg As String
		Dim index As Short = lpwt.GetIndex(eventSender)
		' create list box for help
		'    ********************
		If KeyCode = Keys.F1 Then
			' F1 help for the weight field, with the row's LPAR number taken from its LPNUM box as
			' in the LCPU help.
			hmsg = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = " "
			fieldhlp.helpbox.Items.Add(hmsg)
			hmsg = "Description => The Weighting Factor for this LPAR"
			fieldhlp.helpbox.Items.Add(hmsg)
			fieldhlp.ShowDialog()
			Exit Sub
		End If
	End Sub
End Class
