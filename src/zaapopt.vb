' Lets the user switch zAAP engine modeling on or off and, when it is on, set the processor
' description, single-engine MIPS, engine count, honor choice (Option5/Option6) and a report file
' name. sizeIt scales the form's controls and seeds default values. The Load handler then fills
' the fields from one of three sources: the build record zCPbr when cp_Build_Read is set, the
' shared bz* variables on later visits, or CPUData_inst on the first visit. The option handlers
' keep bzaapsw and bzhonor in step with the radio buttons, and OK_Click copies the fields back
' into the bz* variables and build2_Form before returning to it. The initialized flag ties these
' together: sizeIt works only until the first Load completes, and the option handlers ignore the
' buttons Load sets.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class zaapopt
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Starts False and becomes True only at the end of zaapopt_Load. While it is False the
    ''' CheckedChanged handlers do nothing, and once it is True sizeIt returns at once.
    ''' </summary>
    Dim initialized As Boolean = False
    Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
        ' OLE colors are stored as blue-green-red, so &HFF is red. A field turns red while it has
        ' focus and goes back to blue (&HFF0000) in its Leave handler.
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier keys occupy the bits above the low 16 bits of KeyData, so integer division by
        ' &H10000 drops the key code and shifts them down; Shift alone gives 1, Control 2 and Alt
        ' 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim fieldname As String
        ' F1 fills the shared help list and shows it modally.
        If KeyCode = Keys.F1 Then
            fieldname = "Field Name =>ZAAP DESCRIPTION"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = " "
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = "Description => Description of ZAAP being modeled"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim fieldname As String
        If KeyCode = Keys.F1 Then
            fieldname = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = " "
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    ''' <summary>
    ''' Multiplies each control's Left and Width by scrxa and its Top and Height by scrya, so a Left
    ''' of 100 with scrxa 1.5 becomes 150. Because of the guard below, the scaling and the 141 list
    ''' entries are applied at most once per form instance. A caller wanting them must call this
    ''' before Load finishes.
    ''' </summary>
    Public Sub sizeIt()
        Dim index As Integer
        If initialized = True Then Exit Sub
        For index = 0 To 6
            label1(index).Left = label1(index).Left * scrxa
            label1(index).Top = label1(index).Top * scrya
            label1(index).Height = label1(index).Height * scrya

            label1(index).Width = label1(index).Width * scrxa

            ' FontChangeSize sets the size to fsize rather than scaling it, so every control
            ' handled here ends with the same font size.
            label1(index).Font = VB6.FontChangeSize(label1(index).Font, fsize)
        Next index
        Picture1.Left = Picture1.Left * scrxa
        Picture1.Top = Picture1.Top * scrya
        Picture1.Height = Picture1.Height * scrya

        Picture1.Width = Picture1.Width * scrxa

        Picture1.Font = VB6.FontChangeSize(Picture1.Font, fsize)

        ' The option buttons have their pixel values converted to twips, scaled and converted
        ' back, so the stored value stays in pixels. The other controls are multiplied directly.
        Option1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Left) * scrxa)
        Option1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Top) * scrya)
        Option1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Height) * scrya)

        Option1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Width) * scrxa)
        Option1.Font = VB6.FontChangeSize(Option1.Font, fsize)


        Option2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Left) * scrxa)
        Option2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Top) * scrya)
        Option2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Height) * scrya)

        Option2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Width) * scrxa)
        Option2.Font = VB6.FontChangeSize(Option2.Font, fsize)

        Picture3.Left = Picture3.Left * scrxa
        Picture3.Top = Picture3.Top * scrya
        Picture3.Height = Picture3.Height * scrya

        Picture3.Width = Picture3.Width * scrxa

        Picture3.Font = VB6.FontChangeSize(Picture3.Font, fsize)

        Option5.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5.Left) * scrxa)
        Option5.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5.Top) * scrya)
        Option5.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5.Height) * scrya)

        Option5.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5.Width) * scrxa)
        Option5.Font = VB6.FontChangeSize(Option5.Font, fsize)


        Option6.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6.Left) * scrxa)
        Option6.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6.Top) * scrya)
        Option6.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6.Height) * scrya)

        Option6.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6.Width) * scrxa)
        Option6.Font = VB6.FontChangeSize(Option6.Font, fsize)

        cpudescr.Left = cpudescr.Left * scrxa
        cpudescr.Top = cpudescr.Top * scrya
        cpudescr.Height = cpudescr.Height * scrya

        cpudescr.Width = cpudescr.Width * scrxa

        cpudescr.Font = VB6.FontChangeSize(cpudescr.Font, fsize)

        sel.Left = sel.Left * scrxa
        sel.Top = sel.Top * scrya
        sel.Height = sel.Height * scrya

        sel.Width = sel.Width * scrxa

        sel.Font = VB6.FontChangeSize(sel.Font, fsize)

        CPUSPEED.Left = CPUSPEED.Left * scrxa
        CPUSPEED.Top = CPUSPEED.Top * scrya
        CPUSPEED.Height = CPUSPEED.Height * scrya

        CPUSPEED.Width = CPUSPEED.Width * scrxa

        CPUSPEED.Font = VB6.FontChangeSize(CPUSPEED.Font, fsize)

        numcpus.Left = numcpus.Left * scrxa
        numcpus.Top = numcpus.Top * scrya
        numcpus.Width = numcpus.Width * scrxa
        numcpus.Font = VB6.FontChangeSize(numcpus.Font, fsize)
        ' Adds the strings "1" through "141" to the engine list; the "#0" format adds no padding,
        ' so 7 appears as "7". The upper bound matches the range quoted in this field's F1 help.
        For index = 1 To 141
            numcpus.Items.Add(VB6.Format(index, "#0"))
        Next index
        zreport.Left = zreport.Left * scrxa
        zreport.Top = zreport.Top * scrya
        zreport.Height = zreport.Height * scrya

        zreport.Width = zreport.Width * scrxa

        zreport.Font = VB6.FontChangeSize(zreport.Font, fsize)

        zaaptext.Left = zaaptext.Left * scrxa
        zaaptext.Top = zaaptext.Top * scrya
        zaaptext.Height = zaaptext.Height * scrya

        zaaptext.Width = zaaptext.Width * scrxa

        zaaptext.Font = VB6.FontChangeSize(zaaptext.Font, fsize)

        ' Default values that zaapopt_Load may overwrite. The "###0.00" format shows zfmips 448 as
        ' "448.00", and zncpu shows as "1".
        ZCPU = "2084-301"
        zfmips = 448.0#
        zncpu = 1
        cpudescr.Text = spcfix(ZCPU)

        CPUSPEED.Text = VB6.Format(zfmips, "###0.00")
        numcpus.Text = VB6.Format(zncpu, "#####0")
        OK.Left = OK.Left * scrxa
        OK.Top = OK.Top * scrya
        OK.Height = OK.Height * scrya

        OK.Width = OK.Width * scrxa

        OK.Font = VB6.FontChangeSize(OK.Font, fsize)

        help.Left = help.Left * scrxa
        help.Top = help.Top * scrya
        help.Height = help.Height * scrya

        help.Width = help.Width * scrxa

        help.Font = VB6.FontChangeSize(help.Font, fsize)
    End Sub
    ''' <summary>
    ''' Chooses where the field values come from. When cp_Build_Read is set they come from the build
    ''' record zCPbr. When build2_Form has already opened this form they come from the shared bz*
    ''' variables. Otherwise they come from the CPUData_inst entry for the processor chosen on
    ''' build2_Form. Radio buttons are set before initialized becomes True, so their handlers leave
    ''' bzaapsw and bzhonor alone during loading.
    ''' </summary>
    Private Sub zaapopt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim index As Integer
        ' With tabswi 0 the seven labels are skipped by the Tab key; any other value includes
        ' them.
        If tabswi = 0 Then
            For index = 0 To 6
                label1(index).TabStop = False
            Next index
        Else
            For index = 0 To 6
                label1(index).TabStop = True
            Next index
        End If

        If cp_Build_Read Then
            ' An "N" in the first entry of build_zaapAvailable turns zAAP off and disables the
            ' zAAP inputs. The on/off buttons, OK and help stay usable.
            If zCPbr.build_zaapAvailable(0) = "N" Then
                bzaapsw = 0
                Option2.Checked = True
                Option1.Checked = False
                For index = 2 To 6
                    label1(index).Enabled = False
                Next index
                Picture3.Enabled = False
                Option5.Enabled = False
                Option6.Enabled = False
                numcpus.Enabled = False
                cpudescr.Enabled = False
                CPUSPEED.Enabled = False
                sel.Enabled = False
                zreport.Enabled = False
                zaaptext.Enabled = False
            Else
                bzaapsw = 1
                Option2.Checked = False
                Option1.Checked = True
                For index = 2 To 6
                    label1(index).Enabled = True
                Next index
                Picture3.Enabled = True
                Option5.Enabled = True
                Option6.Enabled = True
                cpudescr.Enabled = True
                cpudescr.Text = zCPbr.build_zaapCpuDescr
                numcpus.Enabled = True
                numcpus.Text = zCPbr.build_zaapNum
                CPUSPEED.Enabled = True
                ' The "#####.00" format always shows two decimals, so a speed of 448 becomes
                ' "448.00".
                CPUSPEED.Text = VB6.Format(zCPbr.build_zaapSpeed, "#####.00")
                sel.Enabled = True
                zreport.Enabled = True
                zaaptext.Enabled = True
                zaaptext.Text = zCPbr.build_zaapFileName
                ' Only "N" selects Option6; any other value selects Option5. bzhonor is not
                ' changed here, because OK_Click sets it from Option5 when zAAP is on.
                If zCPbr.build_zaapHonor = "N" Then
                    Option5.Checked = False
                    Option6.Checked = True
                Else
                    Option5.Checked = True
                    Option6.Checked = False
                End If
            End If
        Else
            ' zaapInitialized on build2_Form records that this form was opened before, so the
            ' values OK_Click saved in the bz* variables and in build2_Form.zaaptext are shown
            ' again.
            If build2_Form.zaapInitialized = True Then
                If bzaapsw = 0 Then
                    Option2.Checked = True
                    Option1.Checked = False
                Else
                    Option2.Checked = False
                    Option1.Checked = True
                    For index = 2 To 6
                        label1(index).Enabled = True
                    Next index
                    Picture3.Enabled = True
                    Option5.Enabled = True
                    Option6.Enabled = True
                    cpudescr.Enabled = True
                    numcpus.Enabled = True
                    CPUSPEED.Enabled = True
                    sel.Enabled = True
                    zreport.Enabled = True
                    zaaptext.Enabled = True
                End If
                cpudescr.Text = bzcpu
                ' CStr gives no fixed decimals, so a bzfmips of 448 shows as "448" here rather
                ' than "448.00".
                CPUSPEED.Text = CStr(bzfmips)
                numcpus.Text = CStr(bzncpu)
                zaaptext.Text = build2_Form.zaaptext.Text
                If bzhonor = 0 Then
                    Option5.Checked = False
                    Option6.Checked = True
                Else
                    Option5.Checked = True
                    Option6.Checked = False
                End If
            Else
                ' Set first, so that the next Load takes the restore branch above.
                build2_Form.zaapInitialized = True
                ' A String compares equal to Nothing in VB when it is Nothing or empty, so this
                ' branch runs when no processor has been saved yet. It sets bzaapsw to 0 and fills
                ' the fields from the CPUData_inst index that getIndexForFamily returns for the
                ' zAAP family and build2_Form's processor text.
                If bzcpu = Nothing Then
                    'get the index for the currently selected processor (build screen 2)
                    bzaapsw = 0
                    Dim idx As Integer
                    idx = CPUData_inst.getIndexForFamily("zAAP", build2_Form.cpudescr.Text)
                    cpudescr.Text = CPUData_inst.processor("zAAP", idx)
                    CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zAAP", idx)
                    numcpus.Text = CPUData_inst.engines("zAAP", idx)
                Else
                    If bzaapsw = 0 Then
                        Option2.Checked = True
                        Option1.Checked = False
                    Else
                        Option2.Checked = False
                        Option1.Checked = True
                        For index = 2 To 6
                            label1(index).Enabled = True
                        Next index
                        Picture3.Enabled = True
                        Option5.Enabled = True
                        Option6.Enabled = True
                        cpudescr.Enabled = True
                        numcpus.Enabled = True
                        CPUSPEED.Enabled = True
                        sel.Enabled = True
                        zreport.Enabled = True
                        zaaptext.Enabled = True
                    End If
                    cpudescr.Text = bzcpu
                    CPUSPEED.Text = CStr(bzfmips)
                    numcpus.Text = CStr(bzncpu)
                    zaaptext.Text = build2_Form.zaaptext.Text
                    If bzhonor = 0 Then
                        Option5.Checked = False
                        Option6.Checked = True
                    Else
                        Option5.Checked = True
                        Option6.Checked = False
                    End If
                End If
            End If
        End If
        ' Set last so that the CheckedChanged events raised by the assignments above are ignored
        ' and later calls to sizeIt do nothing.
        initialized = True
    End Sub
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
        ' Opens the help topic keyed "ZAAP OPT" through cathelp.
        Call cathelp("ZAAP OPT")
    End Sub
    Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Enter
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcpus.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim fieldname As String
        If KeyCode = Keys.F1 Then
            fieldname = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = " "
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Leave
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    ''' <summary>
    ''' Saves the form only when bzaapsw is 1. It parses the numbers into bzncpu and bzfmips, stores
    ''' the honor choice in bzhonor (1 for Option5, 0 otherwise), and pushes the file name and
    ''' enabled state to build2_Form. When zAAP is off, the bz* values are kept and only
    ''' build2_Form's report field is cleared and disabled. Either way this form closes and
    ''' build2_Form is shown again.
    ''' </summary>
    Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
        If bzaapsw = 1 Then
            ' CInt and CDbl throw on text that is not numeric, such as an empty field, so such
            ' input is rejected and the form stays open.
            If Not IsNumeric(numcpus.Text) Or Not IsNumeric(CPUSPEED.Text) Then
                MsgBox("Please enter numeric values for # of CPUs and CPU speed.")
                Exit Sub
            End If
            bzcpu = cpudescr.Text
            ' CInt rounds to the nearest whole number with ties going to even, so "2.5" stores 2
            ' and "3.5" stores 4.
            bzncpu = CInt(numcpus.Text)
            bzfmips = CDbl(CPUSPEED.Text)
            If Option5.Checked Then
                bzhonor = 1
            Else
                bzhonor = 0
            End If
            build2_Form.zaaptext.Text = zaaptext.Text
            build2_Form.label1(9).Enabled = True
            build2_Form.zaaptext.Enabled = True
        Else
            build2_Form.label1(9).Enabled = False
            build2_Form.zaaptext.Enabled = False
            build2_Form.zaaptext.Text = ""
        End If
        Me.Close()
        build2_Form.Show()
    End Sub
    ''' <summary>
    ''' The late-bound eventSender.Checked compiles because Option Strict is Off. Code runs only
    ''' when this button becomes checked after loading: it enables the zAAP inputs and sets bzaapsw
    ''' to 1, which OK_Click reads to decide whether to save. zmlpars is also set from mlpars.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        Dim i As Integer
        If initialized And eventSender.Checked Then
            For i = 2 To 6
                label1(i).Enabled = True
            Next i
            Picture3.Enabled = True
            Option5.Enabled = True
            Option6.Enabled = True
            cpudescr.Enabled = True
            numcpus.Enabled = True
            cpudescr.Enabled = True
            CPUSPEED.Enabled = True
            sel.Enabled = True
            zreport.Enabled = True
            zaaptext.Enabled = True
            bzaapsw = 1
            zmlpars = mlpars
        End If
    End Sub
    ''' <summary>
    ''' Mirror of Option1: when checked after loading it disables the zAAP inputs and sets bzaapsw
    ''' to 0, so OK_Click clears build2_Form's report field instead of saving. Values already in the
    ''' disabled fields stay as they were.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        Dim i As Integer
        If initialized And eventSender.Checked Then
            For i = 2 To 6
                label1(i).Enabled = False
            Next i
            Picture3.Enabled = False
            Option5.Enabled = False
            Option6.Enabled = False
            numcpus.Enabled = False
            cpudescr.Enabled = False
            CPUSPEED.Enabled = False
            sel.Enabled = False
            zreport.Enabled = False
            zaaptext.Enabled = False
            bzaapsw = 0
        End If
    End Sub
    ''' <summary>
    ''' Option5 and Option6 map to bzhonor 1 and 0, the same coding zaapopt_Load reads back when
    ''' choosing which button to check.
    ''' </summary>
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If initialized And eventSender.Checked Then
            bzhonor = 1
        End If
    End Sub
    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If initialized And eventSender.Checked Then
            bzhonor = 0
        End If
    End Sub
    ''' <summary>
    ''' Opens the processor picker for the zAAP family, passing the current description as
    ''' startingCPU. Only an OK result replaces the description, engine count and single-engine MIPS
    ''' with that CPUData_inst row; any other result leaves the fields as they are.
    ''' </summary>
    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        Dim box As CPUSelect = New CPUSelect("zAAP")
        box.startingCPU = cpudescr.Text
        Dim res As System.Windows.Forms.DialogResult = box.ShowDialog()
        If res = System.Windows.Forms.DialogResult.OK Then
            cpudescr.Text = CPUData_inst.processor("zAAP", box.cpuIndex)
            numcpus.Text = CPUData_inst.engines("zAAP", box.cpuIndex)
            CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zAAP", box.cpuIndex)
        End If
    End Sub
    Sub zaaptext_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zaaptext.Enter
        zaaptext.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Sub zaaptext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles zaaptext.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim fieldname As String
        If KeyCode = Keys.F1 Then
            fieldname = "Field Name => ZAAP Report File Name"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = " "
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = "Description => The name of the ZAAP Report File. This is the file produced"
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldname = "by the RMF/CMF CPU Extract program."
            fieldhlp.helpbox.Items.Add((fieldname))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Sub zaaptext_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zaaptext.Leave
        zaaptext.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Private Sub zreport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zreport.Click
        ' Asks build2.getFile for a file matching *.RPT, offering the current name; an empty
        ' result leaves zaaptext unchanged.
        nam = build2.getFile("*.RPT", zaaptext.Text, "Select ZAAP Report File")
        If nam = "" Then Exit Sub
        zaaptext.Text = nam
    End Sub
End Class
