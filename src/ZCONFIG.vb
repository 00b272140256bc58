' Edits the zAAP processor settings: a description, a single-engine speed, an engine count, an
' LPAR count and the zhonor choice. The edits go into shared globals, and the shared CHGSW flag is
' raised whenever a field changes after the form has loaded. Option1 and Option2 switch the whole
' group on or off and keep zaapsw and the zAAPonzIIP setting on iconfig_Form consistent with each
' other. sizeIt scales the layout and fills the two combo lists, and Load sets label tab stops and
' then arms the change tracking. Each input turns red while focused and blue when left, and F1 on
' an input opens a three-line help dialog.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Friend Class zconfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stays False until the end of Load, so events raised while controls are populated or adjusted
    ''' before then neither set CHGSW nor write any globals.
    ''' </summary>
    Dim initialized As Boolean = False
	
	''' <summary>
	''' Any edit after loading marks the configuration as changed through CHGSW; every input field
	''' on the form follows this same pattern.
	''' </summary>
	Private Sub cpudescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.TextChanged
		If initialized Then
			CHGSW = 1
		End If
	End Sub
    ''' <summary>
    ''' FromOle reads &amp;HFF as an OLE BGR value, which is pure red and marks the focused field;
    ''' the Leave handler sets &amp;HFF0000, which is blue.
    ''' </summary>
    Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim lineii As String '* 80

        ' Each field's KeyDown adds its own three help lines to
        ' fieldhlp.helpbox before showing it modally.
        If KeyCode = Keys.F1 Then
            lineii = "Field Name =>ZAAP CPU DESCRIPTION"
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = " "
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add((lineii))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	Private Sub CPUSPEED_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.TextChanged
		If initialized Then
			CHGSW = 1
		End If
	End Sub
    Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim lineii As String '* 80

        If KeyCode = Keys.F1 Then
            lineii = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = " "
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add((lineii))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    ''' <summary>
    ''' Scales every control by scrxa horizontally and scrya vertically, and sets each font to
    ''' fsize. The scaling multiplies the current values and the combo lists are appended to rather
    ''' than replaced, so a second call would scale the layout again and add duplicate entries.
    ''' </summary>
    Sub sizeIt()
        Dim ix As Integer
        For ix = 0 To 5
            ' Example: with scrxa = 1.25, a label whose Left is 80 moves to 100 and one 40 wide
            ' becomes 50 wide.
            label1(ix).Left = label1(ix).Left * scrxa
            label1(ix).Top = label1(ix).Top * scrya
            label1(ix).Height = label1(ix).Height * scrya
            label1(ix).Width = label1(ix).Width * scrxa
            label1(ix).Font = VB6.FontChangeSize(label1(ix).Font, CSng(fsize))
        Next ix
        Picture1.Left = Picture1.Left * scrxa
        Picture1.Top = Picture1.Top * scrya
        Picture1.Height = Picture1.Height * scrya
        Picture1.Width = Picture1.Width * scrxa
        Picture1.Font = VB6.FontChangeSize(Picture1.Font, CSng(fsize))
        ' The option buttons go through twips: pixels are converted to twips, multiplied, and
        ' converted back, which matches scaling the pixels directly apart from rounding.
        Option1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Left) * scrxa)
        Option1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Top) * scrya)
        Option1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Height) * scrya)
        Option1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Width) * scrxa)
        Option1.Font = VB6.FontChangeSize(Option1.Font, CSng(fsize))
        Option2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Left) * scrxa)
        Option2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Top) * scrya)
        Option2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Height) * scrya)
        Option2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Width) * scrxa)
        Option2.Font = VB6.FontChangeSize(Option2.Font, CSng(fsize))

        Picture3.Left = Picture3.Left * scrxa
        Picture3.Top = Picture3.Top * scrya
        Picture3.Height = Picture3.Height * scrya
        Picture3.Width = Picture3.Width * scrxa
        Picture3.Font = VB6.FontChangeSize(Picture3.Font, CSng(fsize))
        Option5.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5.Left) * scrxa)
        Option5.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5.Top) * scrya)
        Option5.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5.Height) * scrya)
        Option5.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5.Width) * scrxa)
        Option5.Font = VB6.FontChangeSize(Option5.Font, CSng(fsize))
        Option6.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6.Left) * scrxa)
        Option6.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6.Top) * scrya)
        Option6.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6.Height) * scrya)
        Option6.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6.Width) * scrxa)
        Option6.Font = VB6.FontChangeSize(Option6.Font, CSng(fsize))

        cpudescr.Left = cpudescr.Left * scrxa
        cpudescr.Top = cpudescr.Top * scrya
        cpudescr.Height = cpudescr.Height * scrya
        cpudescr.Width = cpudescr.Width * scrxa
        cpudescr.Font = VB6.FontChangeSize(cpudescr.Font, CSng(fsize))

        sel.Left = sel.Left * scrxa
        sel.Top = sel.Top * scrya
        sel.Height = sel.Height * scrya
        sel.Width = sel.Width * scrxa
        sel.Font = VB6.FontChangeSize(sel.Font, CSng(fsize))

        CPUSPEED.Left = CPUSPEED.Left * scrxa
        CPUSPEED.Top = CPUSPEED.Top * scrya
        CPUSPEED.Height = CPUSPEED.Height * scrya
        CPUSPEED.Width = CPUSPEED.Width * scrxa
        CPUSPEED.Font = VB6.FontChangeSize(CPUSPEED.Font, CSng(fsize))

        numlpars.Left = numlpars.Left * scrxa
        numlpars.Top = numlpars.Top * scrya
        numlpars.Width = numlpars.Width * scrxa
        numlpars.Font = VB6.FontChangeSize(numlpars.Font, CSng(fsize))
        ' Adds 61 entries, 0 to 60, the same range the F1 help gives; per that help, 0 means no
        ' LPAR modeling.
        For ix = 0 To 60
            numlpars.Items.Add((VB6.Format(ix, "#0")))
        Next ix

        numcpus.Left = numcpus.Left * scrxa
        numcpus.Top = numcpus.Top * scrya
        numcpus.Width = numcpus.Width * scrxa
        numcpus.Font = VB6.FontChangeSize(numcpus.Font, CSng(fsize))
        ' Adds 141 entries, 1 to 141, the same upper bound that NUMCPUS_Leave enforces and that
        ' its F1 help shows.
        For ix = 1 To 141
            numcpus.Items.Add((VB6.Format(ix, "#0")))
        Next ix

    End Sub
	''' <summary>
	''' tabswi decides whether the six labels take part in Tab navigation. Setting initialized last
	''' keeps everything done during loading from counting as a user change.
	''' </summary>
	Private Sub zconfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ix As Integer
        If tabswi = 0 Then
            For ix = 0 To 5
                label1(ix).TabStop = False
            Next ix
        Else
            For ix = 0 To 5
                label1(ix).TabStop = True
            Next ix
        End If
initialized = True
	End Sub
	Private Sub NUMCPUS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.TextChanged
		If initialized Then
			CHGSW = 1
		End If
	End Sub
    Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Enter
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcpus.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim lineii As String '* 80

        If KeyCode = Keys.F1 Then
            ' The bound is built from the same 141 that the clamp in NUMCPUS_Leave uses, so the
            ' help and the check agree.
            lineii = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = " "
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add((lineii))
            fieldhlp.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Forces the engine count into 1 to 141, then caps every LPAR's engine count at the new total
    ''' and refreshes the LPAR screen if any cap took effect.
    ''' </summary>
    Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Leave
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
        Dim I As Integer
        Dim J As Integer
        ' Examples: "abc" becomes " 1", "200" becomes 141, and "0" or "0.5" become " 1". A
        ' fractional value inside the range, such as "2.5", is left as typed.
        If Not IsNumeric(numcpus.Text) Then
            numcpus.Text = " 1"
        End If
        If CDbl(numcpus.Text) > 141 Then
            numcpus.Text = CStr(141)
        End If
        If CDbl(numcpus.Text) < 1 Then
            numcpus.Text = " 1"
        End If
        ' J records whether any LPAR asked for more engines than the new total. Example: with
        ' numcpus 4 and zNLCPU(2) = 6, zNLCPU(2) is cut to 4 and J becomes 1.
        J = 0
        ' zNLCPU is used from index 1 to zmlpars; with zmlpars = 0 the loop does nothing and no
        ' refresh follows.
        For I = 1 To zmlpars
            If zNLCPU(I) > CDbl(numcpus.Text) Then
                zNLCPU(I) = CDbl(numcpus.Text)
                J = 1
            End If
        Next I
        If J = 1 Then
            ' The refresh passes 1 when the first LPNUM field reads 1 or there are fewer than 16
            ' LPARs, and 16 otherwise. Or evaluates both sides, so CInt always runs and LPNUM(0)
            ' must hold numeric text.
            If CInt(zlparscr_Form.LPNUM(0).Text) = 1 Or zmlpars < 16 Then
                zlparscr_Form.sfillzlp((1))
            Else
                zlparscr_Form.sfillzlp((16))
            End If
        End If
        J = 0
    End Sub
	Private Sub NUMLPARS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numlpars.TextChanged
		If initialized Then
			CHGSW = 1
		End If
	End Sub
    Private Sub NUMLPARS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numlpars.Enter
        numlpars.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub NUMLPARS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numlpars.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim lineii As String '* 80

        If KeyCode = Keys.F1 Then
            lineii = "Field Name =># OF LPARS (0-60)"
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = " "
            fieldhlp.helpbox.Items.Add((lineii))
            lineii = "Description => The # of LPARS to be modeled. A value of 0 means no LPAR modeling."
            fieldhlp.helpbox.Items.Add((lineii))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub NUMLPARS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numlpars.Leave
        numlpars.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	''' <summary>
	''' Selecting Option1 turns the zAAP group on. It enables labels 1 to 5 but leaves label1(0) as
	''' it is, and enables the inputs, the selector button and the Option5/Option6 pair.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        Dim I As Integer
		' Radio buttons raise CheckedChanged on both the button losing the check and the one
		' gaining it; testing Checked lets only the newly selected button act.
		If initialized Then
			'UPGRADE_WARNING: Couldn't resolve default property of object eventSender.Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If eventSender.Checked Then
                For I = 1 To 5
                    label1(I).Enabled = True
                Next I
                cpudescr.Enabled = True
                numcpus.Enabled = True
                cpudescr.Enabled = True
                CPUSPEED.Enabled = True
                numlpars.Enabled = True
                sel.Enabled = True
                Picture3.Enabled = True
                Option5.Enabled = True
                Option6.Enabled = True
                zaapsw = 1
                ' zaapsw = 1 and zAAPonzIIP = 1 are not allowed together, so the latter is forced
                ' off and its checkbox on iconfig_Form is unchecked and locked.
                If zAAPonzIIP = 1 Then
                    zAAPonzIIP = 0
                    iconfig_Form.zAAPonzIIPCB.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
                iconfig_Form.zAAPonzIIPCB.Enabled = False
                CHGSW = 1
            End If
		End If
	End Sub
	''' <summary>
	''' Reverses Option1: disables the same controls, sets zaapsw to 0 and unlocks the zAAPonzIIP
	''' checkbox. The checkbox's value is left as Option1 set it, so zAAPonzIIP stays 0 until the
	''' user ticks it again.
	''' </summary>
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        Dim I As Integer
		If initialized Then
			'UPGRADE_WARNING: Couldn't resolve default property of object eventSender.Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If eventSender.Checked Then
                For I = 1 To 5
                    label1(I).Enabled = False
                Next I
                cpudescr.Enabled = False
                numcpus.Enabled = False
                cpudescr.Enabled = False
                CPUSPEED.Enabled = False
                numlpars.Enabled = False
                sel.Enabled = False
                Picture3.Enabled = False
                Option5.Enabled = False
                Option6.Enabled = False
                iconfig_Form.zAAPonzIIPCB.Enabled = True
                zaapsw = 0
                CHGSW = 1
            End If
		End If
	End Sub
	''' <summary>
	''' Option5 and Option6 form a pair that stores 1 or 0 in zhonor; as with the other pair, only
	''' the button becoming checked writes the value.
	''' </summary>
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		If initialized Then
			'UPGRADE_WARNING: Couldn't resolve default property of object eventSender.Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If eventSender.Checked Then
                zhonor = 1
                CHGSW = 1
            End If
		End If
	End Sub
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If initialized Then
            'UPGRADE_WARNING: Couldn't resolve default property of object eventSender.Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If eventSender.Checked Then
                zhonor = 0
                CHGSW = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the CPU picker on the zAAP list, starting from the current description. On OK, the
    ''' three fields are overwritten from CPUData_inst at the chosen index.
    ''' </summary>
    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        Dim fcpua As New CPUSelect("zAAP")
        fcpua.startingCPU = Me.cpudescr.Text
        Dim selectResult As DialogResult = fcpua.ShowDialog()

        ' On cancel, all three fields are left untouched.
        If (selectResult = Windows.Forms.DialogResult.OK) Then
            ' These assignments raise TextChanged and so set CHGSW, but they do not run
            ' NUMCPUS_Leave. The 1 to 141 clamp and the zNLCPU cap apply only when the engine
            ' count field is next entered and left.
            Me.cpudescr.Text = CPUData_inst.processor("zAAP", fcpua.cpuIndex)
            Me.numcpus.Text = CPUData_inst.engines("zAAP", fcpua.cpuIndex)
            Me.CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zAAP", fcpua.cpuIndex)
        End If


    End Sub
End Class
