' Runs the LPAR input form, which shows up to fifteen LPAR rows at a time from the shared arrays
' lpname, NLCPU, NWTS, FLMIPS and capsw, indexed from 1 to mlpars. The Load handler sets tab stops
' and calls sfilllparscr for the first page, and back_Click pages backward using the LPAR number
' in the first LPNUM box. Command1_Click reads the screen through sgetlparscr, applies the FLPAROH
' percentage to the workload arrays, calls sfillscr2 and sfillscr3, closes the form and recolors
' the selected row on screen2s_Form. Field handlers set CHGSW on any edit, color a field red while
' it has focus and blue after, and show field help on F1.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class lparscr
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Moves back one page of fifteen rows. sgetlparscr runs first, so edits on the current page
    ''' are read before the rows are refilled.
    ''' </summary>
    Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
        Dim start As Short

        Call sgetlparscr()

        ' LPNUM(0) holds the LPAR number of the top visible row. For example, a page starting at
        ' 16 gives start 1, and sfilllparscr(1) then shows LPARs 1 to 15.
        start = CInt(LPNUM(0).Text)
        start = start - 15

        ' On the first page, start becomes 1 - 15 = -14. No page exists there, so the form only
        ' beeps.
        If start < 1 Then
            Beep()
        Else

            Call sfilllparscr((start))

        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Accepts the form. The steps run in a fixed order: read the screen, apply the overhead
    ''' percentage, refill the other screens, close this form, then clear the row highlight on
    ''' screen2s_Form.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim j As Short
        Dim i As Short, k As Short
        Dim curr As Integer
        Call sgetlparscr()
        ' Each of the nas workloads is scaled down by FLPAROH percent. FPATH is scaled when MS(j)
        ' is "B", and FARRIV otherwise. For example, FLPAROH 10 and FARRIV 200 give 200 * (1 -
        ' 0.1) = 180. A zero or negative percentage leaves both arrays unchanged and skips
        ' sfillscr2.
        If FLPAROH > 0 Then
            For j = 1 To nas
                If MS(j) = "B" Then
                    FPATH(j) = FPATH(j) * (1 - FLPAROH / 100)
                Else
                    FARRIV(j) = FARRIV(j) * (1 - FLPAROH / 100)

                End If
            Next j
            curr = 1
            Call sfillscr2((curr))
        End If
        ' mlpars is forced to at least 1 before sfillscr3 runs, which matches the floor used in
        ' Load and sfilllparscr.
        If mlpars = 0 Then mlpars = 1
        ' sfillscr3 is passed the LPAR number at the top of the page currently shown.
        curr = CInt(LPNUM(0).Text)
        Call sfillscr3((curr))

        Me.Close()
        ' A wklselected of -1 means no row is selected. Values above 19 are reduced by 20, so
        ' selection 23 maps to row 3 of the twenty-row control arrays.
        If wklselected >= 0 Then
            i = wklselected

            If i > 19 Then
                i = i - 20
            End If
            ' Each field of that row gets the system window-background color (&H80000005) as its
            ' back color. Its fore color is &HFF0000, which is blue in the BGR order of OLE
            ' colors.
            screen2s_Form.wklname(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.wklname(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.prty(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.prty(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.plnth(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.plnth(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.arriv(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.arriv(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.iorate(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.iorate(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.pfrate(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.pfrate(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.dskrate(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.dskrate(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.erate(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.erate(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.numterm(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.numterm(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.type(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.type(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

        End If
        ' The selection is cleared so a later call does not recolor the same row again.
        wklselected = -1


        Exit Sub
    End Sub

    ''' <summary>
    ''' Scales every control by the screen factors scrxa (horizontal) and scrya (vertical) and sets
    ''' each font size to fsize. This must run only once per form instance, because each call
    ''' multiplies the current geometry again.
    ''' </summary>
    Sub sizeIt()
	
	Dim i As Integer
	
	Dim xst As Short
	Dim j As Short
	For i = 0 To 5
		label1(i).Left = label1(i).Left * scrxa
		label1(i).Top = label1(i).Top * scrya
		label1(i).Height = label1(i).Height * scrya
		label1(i).Width = label1(i).Width * scrxa
		label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
	Next 
	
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
	
	' The Next and back buttons and the option buttons are converted to twips, scaled, and
	' converted back to pixels. The other controls are scaled directly in pixels.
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

    ' Tab order begins at 7 and counts up across each row in this order: LPNUM, lpnm, LCPUNUM,
    ' lpwt, LPMIPS, Option1, Option2. Row 0 gets 7 to 13, row 1 gets 14 to 20, and row 14 ends at
    ' 111. Picture1 is given no tab index.
    xst = 6

    For i = 0 To 14
        LPNUM(i).Left = LPNUM(i).Left * scrxa
        LPNUM(i).Top = LPNUM(i).Top * scrya
        LPNUM(i).Height = LPNUM(i).Height * scrya
        LPNUM(i).Width = LPNUM(i).Width * scrxa
        LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
        xst = xst + 1 : LPNUM(i).TabIndex = xst

        lpnm(i).Left = lpnm(i).Left * scrxa
        lpnm(i).Top = lpnm(i).Top * scrya
        lpnm(i).Height = lpnm(i).Height * scrya
        lpnm(i).Width = lpnm(i).Width * scrxa
        lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
        xst = xst + 1 : lpnm(i).TabIndex = xst

        LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
        LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
        LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
        LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
        LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, fsize)
        xst = xst + 1 : LCPUNUM(i).TabIndex = xst

        lpwt(i).Left = lpwt(i).Left * scrxa
        lpwt(i).Top = lpwt(i).Top * scrya
        lpwt(i).Height = lpwt(i).Height * scrya
        lpwt(i).Width = lpwt(i).Width * scrxa
        lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, fsize)
        xst = xst + 1 : lpwt(i).TabIndex = xst

        LPMIPS(i).Left = LPMIPS(i).Left * scrxa
        LPMIPS(i).Top = LPMIPS(i).Top * scrya
        LPMIPS(i).Height = LPMIPS(i).Height * scrya
        LPMIPS(i).Width = LPMIPS(i).Width * scrxa
        LPMIPS(i).Font = VB6.FontChangeSize(LPMIPS(i).Font, fsize)
        xst = xst + 1 : LPMIPS(i).TabIndex = xst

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
        xst = xst + 1 : Option1(i).TabIndex = xst

        Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
        Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
        Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
        Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
        Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
        xst = xst + 1 : Option2(i).TabIndex = xst

    Next i

    Return

    End Sub

    ''' <summary>
    ''' Prepares the form before it is first shown. It ensures at least one LPAR exists, sets tab
    ''' stops from tabswi, and shows the page that starts at LPAR 1.
    ''' </summary>
    Private Sub lparscr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim j, i As Integer


            If mlpars = 0 Then mlpars = 1

            ' When tabswi is 0, the labels and the read-only-style LPNUM boxes are removed from
            ' tab order, so Tab moves only between editable fields.
            If tabswi = 0 Then
                For j = 0 To 5
                    label1(j).TabStop = False
                Next j

                For j = 0 To 14
                    LPNUM(j).TabStop = False
                Next j

            Else
                For j = 0 To 5
                    label1(j).TabStop = True
                Next j

                For j = 0 To 14
                    LPNUM(j).TabStop = True
                Next j

            End If

            Call sfilllparscr((1))

            Return

       
    End Sub

    ''' <summary>
    ''' Fills the fifteen visible rows with LPARs startw through startw+14, hides the rows left
    ''' over, and places and enables the paging buttons. startw is 1-based and is expected to be no
    ''' greater than mlpars.
    ''' </summary>
    Sub sfilllparscr(ByRef startw As Integer)

        Dim curr As Integer, i As Integer, k As Integer
        ' The "##0" format shows the overhead percentage as a whole number.
        lpohper.Text = VB6.Format(FLPAROH, "##0")
        If mlpars = 0 Then mlpars = 1
        k = startw - 1

        For curr = 1 To 15
            k = k + 1
            ' This exit leaves curr on the first row that has no LPAR. If all fifteen rows are
            ' filled, the loop ends with curr at 16.
            If k > mlpars Then Exit For
            LPNUM(curr - 1).Text = Trim(Str(k))
            lpnm(curr - 1).Text = lpname(k)
            LCPUNUM(curr - 1).Text = VB6.Format(NLCPU(k), "#0.00")
            lpwt(curr - 1).Text = VB6.Format(NWTS(k), "####0.0")
            LPMIPS(curr - 1).Text = VB6.Format(FLMIPS(k), "####0.00")
            ' capsw(k) of "Y" checks Option1, and any other value checks Option2. Because the two
            ' buttons share a Picture1 container, one of them is always selected.
            If capsw(k) = "Y" Then
                Option1(curr - 1).Checked = True
            Else
                Option2(curr - 1).Checked = True
            End If
            LPNUM(curr - 1).Visible = True
            lpnm(curr - 1).Visible = True
            LCPUNUM(curr - 1).Visible = True
            lpwt(curr - 1).Visible = True
            ' MIPS cannot be entered for LPAR 1, so its box is hidden. The F1 help text states
            ' that the model always runs as LPAR 1 and its MIPS are calculated.
            If k = 1 Then
                LPMIPS(curr - 1).Visible = False
            Else
                LPMIPS(curr - 1).Visible = True
            End If

            Picture1(curr - 1).Visible = True
            Option1(curr - 1).Visible = True
            Option2(curr - 1).Visible = True
        Next curr

        ' Hides the rows from where filling stopped through row 15. For example, with mlpars 4 and
        ' startw 1, rows 5 to 15 are hidden. When curr is 16, this loop does nothing.
        For curr = curr To 15
            LPNUM(curr - 1).Visible = False
            LCPUNUM(curr - 1).Visible = False
            lpnm(curr - 1).Visible = False
            lpwt(curr - 1).Visible = False
            LPMIPS(curr - 1).Visible = False
            Picture1(curr - 1).Visible = False
            Option1(curr - 1).Visible = False
            Option2(curr - 1).Visible = False
        Next curr
        ' Paging is needed only when there are more than fifteen LPARs.
        If mlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
        Else
            ' i is the number of rows shown on this page, capped at 15. For example, mlpars 20 and
            ' startw 16 give i = 5, so the buttons sit just below the fifth row's lpnm box.
            i = mlpars - startw + 1
            If i > 15 Then i = 15

            Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
            back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))

            'if needed, turn on scroll buttons
            Next_Renamed.Visible = True
            back.Visible = True
            'if at start, disable back
            If startw = 1 Then

                Next_Renamed.Enabled = True
                back.Enabled = False

                ' if at end, disable next
            ElseIf startw + 14 >= mlpars Then

                Next_Renamed.Enabled = False
                back.Enabled = True
            Else
                'else enable both scroll buttons
                Next_Renamed.Enabled = True
                back.Enabled = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the help topic keyed "LPAR INP" through cathelp.
    ''' </summary>
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
        
        Call cathelp(("LPAR INP"))
        
	
    End Sub

    ''' <summary>
    ''' CHGSW is set on any edit, including text written by sfilllparscr itself. The LPMIPS, lpnm
    ''' and lpohper handlers set it the same way.
    ''' </summary>
    Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        CHGSW = 1

    End Sub
    ''' <summary>
    ''' &amp;HFF is red in OLE color order. It marks the field with focus, and the Leave handler
    ''' restores blue (&amp;HFF0000).
    ''' </summary>
    Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        Dim st As String

        ' F1 adds the field's name and description to the help list box and
        ' shows it modally.
        If KeyCode = Keys.F1 Then
            ' The LPAR number comes from this row's LPNUM box, so the help refers to the LPAR
            ' actually shown and not to the row index.
            st = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
            fieldhlp.helpbox.Items.Add((st))
            st = " "
            fieldhlp.helpbox.Items.Add((st))
            st = "Description => # of logical CPUs allocated to this LPAR"
            fieldhlp.helpbox.Items.Add((st))

            ' Each help line is appended to fieldhlp.helpbox before the dialog opens modally.
            ' Nothing here clears the list box.
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' Enter (ASCII 13) is changed to character 0 and marked handled, so pressing Enter in the
        ' box is suppressed and adds no character.
        If KeyAscii = 13 Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' On leaving, the field returns to blue.
    ''' </summary>
    Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

        ' Empty or non-numeric text is left as it is.
        If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(build2_Form.numcpus.Text) Then
            LCPUNUM(Index).Text = screen1s_Form.numcpus.Text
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
        Dim Index As Short = LPMIPS.GetIndex(eventSender)

        Dim st As String

        ' The help text explains that MIPS apply only to LPARs 2 through 15 and are calculated for
        ' LPAR 1.
        If KeyCode = Keys.F1 Then
            st = "Field Name => MIPS - (LPAR #" & Str(CInt(LPNUM(Index).Text)) & ")"
            fieldhlp.helpbox.Items.Add((st))
            st = " "
            fieldhlp.helpbox.Items.Add((st))
            st = "Description => The total amount of MIPS that represent the workloads in this LPAR."
            fieldhlp.helpbox.Items.Add((st))
            st = "MIPS can only be entered for LPARS # 2 thru 15. The model always runs as"
            fieldhlp.helpbox.Items.Add((st))
            st = "LPAR # 1. The MIPS consumed by the model is dynamically calculated by the model."

            fieldhlp.helpbox.Items.Add((st))

            fieldhlp.ShowDialog()
        End If

    End Sub
    Private Sub LPMIPS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LPMIPS.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = LPMIPS.GetIndex(eventSender)
        ' The MIPS box swallows Enter the same way as the LCPU box.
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
    ''' <summary>
    ''' Editing the overhead percentage also sets the changed flag. The value takes effect only when
    ''' Command1_Click reads FLPAROH back through sgetlparscr.
    ''' </summary>
    Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
        CHGSW = 1
    End Sub
    ''' <summary>
    ''' The overhead box turns red when it gets focus.
    ''' </summary>
    Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
        lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
End Class
