' Edits per-LPAR settings in pages of 15 rows: logical CPU count, weight and a capping Y/N choice
' for each LPAR, along with the modeled CPU and the LPAR overhead percentage. The data lives in
' arrays indexed by LPAR number from 1 to zmlpars: zlpname, zNLCPU, zNWTS and zcapsw. sfillzlpwiz
' copies one page of those arrays into the row controls and sets up paging, and sgetzlpwiz copies
' the visible rows back. A page must be saved with sgetzlpwiz before it is refilled, because
' filling overwrites every row, and Next_Renamed_Click keeps that order. Edit handlers set the
' shared CHGSW flag and recolor fields on focus, and F1 lists field help in the modal fieldhlp
' dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing

Partial Friend Class zlparwiz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills up to 15 rows starting at LPAR number startw, hides the rows left over, and then
    ''' places and enables the Next and back buttons for the page. It also copies the CPU fields
    ''' from runwizard_Form's row for CPU icpuz and the overhead value zFLPAROH into their boxes.
    ''' </summary>
    Sub sfillzlpwiz(ByRef startw As Integer)
        Option1(0).Enabled = True
        Option2(0).Enabled = True
        Dim j As Integer
        Dim i As Integer
        Dim n As Integer
        ' Treating zero LPARs as one keeps at least row 1 filled and keeps n below at one or more,
        ' so lpnm(n - 1) is a valid index.
        If zmlpars = 0 Then zmlpars = 1
        j = startw - 1
        ' Row i shows LPAR startw + i - 1. For example, with startw = 16 and zmlpars = 20, rows 1
        ' to 5 hold LPARs 16 to 20, and Exit For leaves i = 6 for the hiding loop below.
        For i = 1 To 15
            j = j + 1
            If j > zmlpars Then Exit For
            LPNUM(i - 1).Text = Trim(Str(j))
            lpnm(i - 1).Text = zlpname(j)
            LCPUNUM(i - 1).Text = VB6.Format(zNLCPU(j), "#0.00")
            lpwt(i - 1).Text = VB6.Format(zNWTS(j), "####0.0")
            ' Only "Y" checks Option1. Any other value, including an empty one, checks Option2.
            If zcapsw(j) = "Y" Then
                Option1(i - 1).Checked = True
            Else
                Option2(i - 1).Checked = True
            End If

            LPNUM(i - 1).Visible = True
            lpnm(i - 1).Visible = True
            LCPUNUM(i - 1).Visible = True
            lpwt(i - 1).Visible = True
            Picture1(i - 1).Visible = True
            Option1(i - 1).Visible = True
            Option2(i - 1).Visible = True

        Next i
        'set the HON/NOHON VALUES
        If zhonor = 1 Then
            Opt5.Checked = True
            Opt6.Checked = False
        Else
            Opt5.Checked = False
            Opt6.Checked = True
        End If

        ' This loop starts at the first row the fill loop did not use. When all 15 rows were
        ' filled, i is 16 and the loop does not run.
        For i = i To 15
            LPNUM(i - 1).Visible = False
            LCPUNUM(i - 1).Visible = False
            lpnm(i - 1).Visible = False
            lpwt(i - 1).Visible = False
            Picture1(i - 1).Visible = False
            Option1(i - 1).Visible = False
            Option2(i - 1).Visible = False

        Next i

        ' Fifteen or fewer LPARs fit on one page, so both paging buttons are hidden.
        If zmlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
        Else
            ' n is the number of rows on this page. With zmlpars = 20 and startw = 16, n = 5. On a
            ' full page n is capped at 15.
            n = zmlpars - startw + 1
            If n > 15 Then n = 15

            ' Adding the top and height of the last visible name box places both buttons directly
            ' under it. The twips round trip leaves the value in pixels.
            Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(n - 1).Top) + VB6.PixelsToTwipsY(lpnm(n - 1).Height))
            back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(n - 1).Top) + VB6.PixelsToTwipsY(lpnm(n - 1).Height))

            Next_Renamed.Visible = True
            back.Visible = True
            ' startw + 14 is the last LPAR this page could hold. For example, with zmlpars = 20,
            ' startw = 16 gives 30 >= 20, so it is the last page and Next is disabled; startw = 1
            ' always takes the first-page branch.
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
        End If
        If zmlpars = 0 Then zmlpars = 1
        ' icpuz is 1-based and the runwizard_Form arrays are 0-based. Str gives a positive number
        ' a leading space, so lcpu holds " 3" for icpuz = 3.
        lcpunm.Text = runwizard_Form.CPUDESCR(icpuz - 1).Text
        lcpspeed.Text = runwizard_Form.CPUSPEED(icpuz - 1).Text
        lcpnums.Text = runwizard_Form.NUMCPUS(icpuz - 1).Text
        lcpu.Text = Str(icpuz)
        lpohper.Text = VB6.Format(zFLPAROH, "##0")
        cpudescr.Text = spcfix(ZCPU)

        CPUSPEED.Text = zfmips.ToString("###0.00")
        NUMCPUS.Text = VB6.Format(zncpu, "#####0")

    End Sub

    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
        cathelp("WIZZLPAR")
    End Sub


    Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim stitle As String
        ' Each field's F1 handler lists its help lines in fieldhlp and shows
        ' that dialog modally.
        If KeyCode = Keys.F1 Then
            stitle = "Field Name =># OF CPUs (1-" & 141 & ")"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(stitle)
            fieldhlp.ShowDialog()
        End If
    End Sub


    Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim stitle As String
        If KeyCode = Keys.F1 Then
            stitle = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()

        End If
    End Sub


    Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim stitle As String
        If KeyCode = Keys.F1 Then
            stitle = "Field Name =>CPU DESCRIPTION"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()

        End If
    End Sub

    Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
        ' Any edit to a row sets the shared CHGSW flag to 1. Nothing in this form resets it.
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        CHGSW = 1
    End Sub


    Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' An OLE color is 0x00BBGGRR, so &HFF shows the focused field in red, and the Leave
        ' handlers' &HFF0000 turns it back to blue.
        LCPUNUM(Index).ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        Dim stitle As String
        If KeyCode = Keys.F1 Then
            ' LPNUM(0) holds the page's first LPAR number, so this row shows LPAR LPNUM(0) + Index.
            stitle = "Field Name => # OF LCPUs" & " - (LPAR #" & Str(CDbl(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description => # of logical CPUs allocated to this LPAR"
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()

        End If
    End Sub


    Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' Enter is turned into character 0 and marked Handled, so the box ignores it instead of
        ' taking it as input.
        If KeyAscii = 13 Then
            KeyAscii = 0
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        LCPUNUM(Index).ForeColor = ColorTranslator.FromOle(&HFF0000)
        ' Leaving the box caps the logical CPU count at the CPU count in NUMCPUS. Empty or
        ' non-numeric text in the LCPU box is left as it is.
        If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(NUMCPUS.Text) Then LCPUNUM(Index).Text = VB6.Format(CDbl(NUMCPUS.Text), "#0.00")

    End Sub

    Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
        Dim Index As Short = lpnm.GetIndex(eventSender)
        CHGSW = 1
    End Sub


    Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
        Dim Index As Short = lpnm.GetIndex(eventSender)
        lpnm(Index).ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
        Dim Index As Short = lpnm.GetIndex(eventSender)
        lpnm(Index).ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
        CHGSW = 1
    End Sub


    Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
        lpohper.ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim stitle As String

        If KeyCode = Keys.F1 Then
            stitle = "Field Name => LPAR OVERHEAD (%)"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Configuration Definition Screen will be reduced by this % when the simulator starts."
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()
        End If

    End Sub


    Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
        lpohper.ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub


    Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
        Dim Index As Short = lpwt.GetIndex(eventSender)
        CHGSW = 1
    End Sub


    Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
        Dim Index As Short = lpwt.GetIndex(eventSender)

        lpwt(Index).ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = lpwt.GetIndex(eventSender)
        Dim stitle As String
        If KeyCode = Keys.F1 Then
            stitle = "Field Name => WEIGHTING FACTOR" & " - (LPAR #" & Str(CDbl(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description => The Weighting Factor for this LPAR"
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()

        End If
    End Sub


    Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = lpwt.GetIndex(eventSender)
        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
        Dim Index As Short = lpwt.GetIndex(eventSender)
        lpwt(Index).ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub


    ''' <summary>
    ''' Moves forward 15 LPARs after saving the current page into the arrays.
    ''' </summary>
    Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click


        Dim startw As Integer
        ' Saving must come first, because sfillzlpwiz overwrites every row and any unsaved edits
        ' would be lost.
        Call sgetzlpwiz()
        ' With Option Strict Off, the Double from CDbl is implicitly converted to Integer.
        ' LPNUM(0) holds the page's first LPAR number.
        startw = CDbl(LPNUM(0).Text)


        startw = startw + 15
        ' For example, with LPNUM(0) = 16 and zmlpars = 20, startw becomes 31, which is more than
        ' 20, so it only beeps. sfillzlpwiz also disables Next on the last page.
        If startw > zmlpars Then
            Beep()
        Else
            sfillzlpwiz((startw))
        End If
    End Sub


    Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
        NUMCPUS.ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim stitle As String
        If KeyCode = Keys.F1 Then
            stitle = "Field Name =># OF CPUs (1-" & 141 & ")"
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = " "
            fieldhlp.helpbox.Items.Add(stitle)
            stitle = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(stitle)

            fieldhlp.ShowDialog()
        End If


    End Sub


    Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Leave
        NUMCPUS.ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub


    ''' <summary>
    ''' Checking this option sets zcross to 1 and re-enables the two honor options.
    ''' eventSender.Checked is late-bound, which Option Strict Off permits.
    ''' </summary>
    Private Sub Opt3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            zcross = 1
            Opt5.Enabled = True
            Opt6.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Only sets zcross to 0. The enabled state of Opt5 and Opt6 is left as it was.
    ''' </summary>
    Private Sub Opt4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            zcross = 0
        End If
    End Sub


    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' The handler also fires when the option is unchecked, but only a change to checked sets
        ' CHGSW.
        If eventSender.Checked Then
            Dim Index As Short = Option1.GetIndex(eventSender)
            CHGSW = 1
        End If
    End Sub


    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        ' The selector is opened for the "zAAP" engine type, with the current trimmed CPU
        ' description as its starting point.
        Dim cpuSelector As CPUSelect = New CPUSelect("zAAP")

        cpuSelector.startingCPU = cpudescr.Text.Trim

        ' Only OK copies the chosen CPU's processor name, engine count and single-engine MIPS into
        ' the three CPU fields. Any other result leaves them unchanged.
        If cpuSelector.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cpudescr.Text = CPUData_inst.processor("zAAP", cpuSelector.cpuIndex)
            NUMCPUS.Text = CPUData_inst.engines("zAAP", cpuSelector.cpuIndex)
            CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zAAP", cpuSelector.cpuIndex)
        End If
    End Sub


    ''' <summary>
    ''' Writes the visible rows back into the arrays. Row i maps to LPAR LPNUM(0) + i - 1, which
    ''' mirrors sfillzlpwiz, and the method then sets zhonor from the honor options.
    ''' </summary>
    Sub sgetzlpwiz()

        Dim lparnum As Integer


        lparnum = CDbl(LPNUM(0).Text)

        For i As Integer = 1 To 15
            ' The copy stops at the first hidden row, because sfillzlpwiz hides every row past the
            ' last LPAR.
            If Not LPNUM(i - 1).Visible Then Exit For
            zNLCPU(lparnum) = CDbl(LCPUNUM(i - 1).Text)

            ' The logical CPU count is capped at zncpu. For example, with zncpu = 4 and an entry
            ' of 6, both the array and the box become 4, and the box shows " 4" because of Str.
            If zNLCPU(lparnum) > zncpu Then
                zNLCPU(lparnum) = zncpu
                LCPUNUM(i - 1).Text = Str(zncpu)

            End If

            zNWTS(lparnum) = CDbl(lpwt(i - 1).Text)
            If Option1(i - 1).Checked Then
                ' The capping choice is stored as "Y" when Option1 is checked and as "N"
                ' otherwise, which is the reverse of the test in sfillzlpwiz.
                zcapsw(lparnum) = "Y"
            Else
                zcapsw(lparnum) = "N"
            End If

            lparnum = lparnum + 1
        Next

        ' zhonor is 1 when Opt5 is checked and 0 otherwise. sfillzlpwiz reads it back, checking
        ' Opt5 only for 1.
        If Opt5.Checked Then
            zhonor = 1
        Else
            zhonor = 0
        End If

    End Sub
End Class
