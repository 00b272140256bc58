' Dialog for the zIIP options of a build: whether zIIP processing is on, which processor, how many
' engines at what single-engine MIPS, a yes/no honor setting held in bihonor, and a report file.
' sizeIt scales every control by the shared factors scrxa, scrya and fsize and loads default
' values. It must run before the Load handler, because Load sets initialized and sizeIt then
' returns at once. Load fills the fields from a build record read earlier, from shared values
' saved by an earlier OK, or from the processor catalog. The radio-button handlers and OK write
' the choices into shared variables such as bziipsw, bihonor, bicpu, bincpu and bifmips and into
' build2_Form, which is shown again when this dialog closes.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class ziipopt
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Stays False until Load has finished. It stops a second sizeIt pass and keeps the radio
	''' handlers from acting on the Checked values that Load sets in code.
	''' </summary>
	Private initialized As Boolean = False
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
        ' OLE colors are BGR, so &HFF is red. A field turns red while it has focus and blue
        ' (&HFF0000) when it loses focus, as the Leave handlers do.
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
        ' KeyCode has the modifier bits stripped, so F1 opens the help even with Shift or Ctrl
        ' held.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim fname As String
        ' The three lines are added to the shared help list box before it is
        ' shown.
        If KeyCode = Keys.F1 Then
            fname = "Field Name =>ZAAP DESCRIPTION"
            fieldhlp.helpbox.Items.Add(fname)
            fname = " "
            fieldhlp.helpbox.Items.Add(fname)
            fname = "Description => Description of ZAAP being modeled"
            fieldhlp.helpbox.Items.Add(fname)
            fieldhlp.ShowDialog()
        End If
    End Sub
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
        cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
	''' <summary>
	''' F1 help for the speed field, built the same way as the description help: three lines in the
	''' shared list box, then a modal dialog.
	''' </summary>
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim fname As String
		If KeyCode = Keys.F1 Then
			fname = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add(fname)
			fname = " "
			fieldhlp.helpbox.Items.Add(fname)
			fname = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add(fname)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
        CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	''' <summary>
	''' Scales each control once, by scrxa horizontally and scrya vertically, and sets its font size
	''' to fsize. For example, with scrxa = 1.25 a label at Left 80 moves to 100. After Load has run
	''' it returns at once, so the single pass must happen before the form is shown.
	''' </summary>
	Public Sub sizeIt()
		
		Dim int1, icount As Integer
		
		If initialized = True Then Exit Sub
		
		For icount = 0 To 6
			' CInt rounds halves to the even integer, so a width of 10 at scale 1.25 (12.5)
			' becomes 12, not 13.
			label1(icount).Left = CInt((label1(icount).Left * scrxa))
			label1(icount).Top = CInt((label1(icount).Top * scrya))
			label1(icount).Height = CInt((label1(icount).Height * scrya))
			label1(icount).Width = CInt((label1(icount).Width * scrxa))
			label1(icount).Font = VB6.FontChangeSize((label1(icount).Font),fsize)
		Next 
        Picture1.Left = CInt((Picture1.Left * scrxa))
        Picture1.Top = CInt((Picture1.Top * scrya))
        Picture1.Height = CInt((Picture1.Height * scrya))
        Picture1.Width = CInt((Picture1.Width * scrxa))
        Picture1.Font = VB6.FontChangeSize((Picture1.Font), fsize)
        ' The radio buttons are converted from pixels to twips, scaled, then converted back to
        ' pixels. The result matches direct scaling apart from rounding in the two conversions.
        Option1.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option1.Left) * scrxa))
        Option1.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option1.Top) * scrya))
        Option1.Height = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option1.Height) * scrya))
        Option1.Width = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option1.Width) * scrxa))
        Option1.Font = VB6.FontChangeSize((Option1.Font), fsize)
        Option2.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option2.Left) * scrxa))
        Option2.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option2.Top) * scrya))
        Option2.Height = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option2.Height) * scrya))
        Option2.Width = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option2.Width) * scrxa))
        Option2.Font = VB6.FontChangeSize((Option2.Font), fsize)
        Picture3.Left = CInt((Picture3.Left * scrxa))
        Picture3.Top = CInt((Picture3.Top * scrya))
        Picture3.Height = CInt((Picture3.Height * scrya))
        Picture3.Width = CInt((Picture3.Width * scrxa))
        Picture3.Font = VB6.FontChangeSize((Picture3.Font), fsize)
        Option5.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option5.Left) * scrxa))
        Option5.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option5.Top) * scrya))
        Option5.Height = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option5.Height) * scrya))
        Option5.Width = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option5.Width) * scrxa))
        Option5.Font = VB6.FontChangeSize((Option5.Font), fsize)
        Option6.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option6.Left) * scrxa))
        Option6.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option6.Top) * scrya))
        Option6.Height = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Option6.Height) * scrya))
        Option6.Width = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Option6.Width) * scrxa))
        Option6.Font = VB6.FontChangeSize((Option6.Font), fsize)
        cpudescr.Left = CInt((cpudescr.Left * scrxa))
        cpudescr.Top = CInt((cpudescr.Top * scrya))
        cpudescr.Height = CInt((cpudescr.Height * scrya))
        cpudescr.Width = CInt((cpudescr.Width * scrxa))
        cpudescr.Font = VB6.FontChangeSize((cpudescr.Font), fsize)
        sel.Left = CInt((sel.Left * scrxa))
        sel.Top = CInt((sel.Top * scrya))
        sel.Height = CInt((sel.Height * scrya))
        sel.Width = CInt((sel.Width * scrxa))
        sel.Font = VB6.FontChangeSize((sel.Font), fsize)
        CPUSPEED.Left = CInt((CPUSPEED.Left * scrxa))
        CPUSPEED.Top = CInt((CPUSPEED.Top * scrya))
        CPUSPEED.Height = CInt((CPUSPEED.Height * scrya))
        CPUSPEED.Width = CInt((CPUSPEED.Width * scrxa))
        CPUSPEED.Font = VB6.FontChangeSize((CPUSPEED.Font), fsize)
        ' Only the position, width and font of the engine-count list are scaled. Its height is
        ' left as designed.
        numcpus.Left = CInt((numcpus.Left * scrxa))
        numcpus.Top = CInt((numcpus.Top * scrya))
        numcpus.Width = CInt((numcpus.Width * scrxa))
		numcpus.Font = VB6.FontChangeSize((numcpus.Font),fsize)
		' Fills the engine-count list with "1" through "141", the same upper bound quoted in its
		' F1 help. The list is not cleared first, so each run before Load adds another 141
		' entries.
		For int1 = 1 To 141
			numcpus.Items.Add(VB6.Format((int1), "#0"))
		Next int1
        zreport.Left = CInt((zreport.Left * scrxa))
        zreport.Top = CInt((zreport.Top * scrya))
        zreport.Height = CInt((zreport.Height * scrya))
        zreport.Width = CInt((zreport.Width * scrxa))
        zreport.Font = VB6.FontChangeSize((zreport.Font), fsize)
        ziiptext.Left = CInt((ziiptext.Left * scrxa))
        ziiptext.Top = CInt((ziiptext.Top * scrya))
        ziiptext.Height = CInt((ziiptext.Height * scrya))
        ziiptext.Width = CInt((ziiptext.Width * scrxa))
        ziiptext.Font = VB6.FontChangeSize((ziiptext.Font), fsize)
		' Writes the default processor, single-engine MIPS and engine count to shared variables.
		' With the formats below, the fields read "602.00" and "1". Load may overwrite all three
		' fields afterward.
		ICPU = "2094-701"
		ifmips = 602
		incpu = 1
		cpudescr.Text = spcfix(ICPU)
		CPUSPEED.Text = VB6.Format((ifmips), "###0.00")
		numcpus.Text = VB6.Format((incpu), "#####0")
        OK.Left = CInt((OK.Left * scrxa))
        OK.Top = CInt((OK.Top * scrya))
        OK.Height = CInt((OK.Height * scrya))
        OK.Width = CInt((OK.Width * scrxa))
        OK.Font = VB6.FontChangeSize((OK.Font), fsize)
        help.Left = CInt((help.Left * scrxa))
        help.Top = CInt((help.Top * scrya))
        help.Height = CInt((help.Height * scrya))
        help.Width = CInt((help.Width * scrxa))
        help.Font = VB6.FontChangeSize((help.Font), fsize)
		
	End Sub
	Private Sub ziipopt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		
		Dim icount As Integer
		
    ' When tabswi is 0, the seven caption labels are skipped by the Tab key. Any other value lets
    ' them take focus.
    If tabswi = 0 Then
      For icount = 0 To 6
        label1(icount).TabStop = False
      Next icount
    Else
      For icount = 0 To 6
        label1(icount).TabStop = True
      Next
    End If
    ' First source: the build record in zCPbr. It is used only when cp_Build_Read is set and the
    ' stored answer in ans is Yes.
    If cp_Build_Read And (ans = MsgBoxResult.Yes) Then
      '
      '       if cpbr.ziip available "N" turn ziip processing OFF
      '
      If zCPbr.build_ziipAvailable = "N" Then
        ' The Checked changes below do not run the radio handlers' enable and disable code,
        ' because initialized is still False. This branch therefore disables labels 2 to 6 and the
        ' zIIP fields itself.
        bziipsw = 0
        Option1.Checked = False
        Option2.Checked = True
        For icount = 2 To 6
          label1(icount).Enabled = False
        Next icount
        Picture3.Enabled = False
        Option5.Enabled = False
        Option6.Enabled = False
        numcpus.Enabled = False
        cpudescr.Enabled = False
        CPUSPEED.Enabled = False
        sel.Enabled = False
        zreport.Enabled = False
        ziiptext.Enabled = False
      Else
        bziipsw = 1
        Option2.Checked = False
        Option1.Checked = True
        For icount = 2 To 6
          label1(icount).Enabled = True
        Next icount
        Picture3.Enabled = True
        Option5.Enabled = True
        Option6.Enabled = True
        cpudescr.Enabled = True
        cpudescr.Text = zCPbr.build_ziipCpuDescr
        numcpus.Enabled = True
        numcpus.Text = zCPbr.build_ziipNum
        CPUSPEED.Enabled = True
        ' "#####.00" drops a leading zero, so 0.5 shows as ".50" and 12.5 as "12.50".
        CPUSPEED.Text = VB6.Format((zCPbr.build_ziipSpeed), "#####.00")
        sel.Enabled = True
        zreport.Enabled = True
        ziiptext.Enabled = True
        ziiptext.Text = zCPbr.build_ziipFileName
        ' Any value other than "N" selects Option5, which corresponds to bihonor = 1.
        If zCPbr.build_ziipHonor = "N" Then
          Option5.Checked = False
          Option6.Checked = True
        Else
          Option5.Checked = True
          Option6.Checked = False
        End If
      End If
    Else
      ' Second source: the dialog has been opened before, so the values saved by OK in bicpu,
      ' bifmips, bincpu and bihonor are shown again.
      If build2_Form.ziipInitialized = True Then
        ' When bziipsw is 0, only the radio buttons change here, and the enabled state of the
        ' other fields is left as it is.
        If bziipsw = 0 Then
          Option2.Checked = True
          Option1.Checked = False
        Else
          Option2.Checked = False
          Option1.Checked = True
          For icount = 2 To 6
            label1(icount).Enabled = True
          Next icount
          Picture3.Enabled = True
          Option5.Enabled = True
          Option6.Enabled = True
          cpudescr.Enabled = True
          CPUSPEED.Enabled = True
          numcpus.Enabled = True
          sel.Enabled = True
          zreport.Enabled = True
          ziiptext.Enabled = True
        End If
        '
        '  use screen information
        '
        cpudescr.Text = bicpu
        CPUSPEED.Text = bifmips
        numcpus.Text = bincpu
        ziiptext.Text = build2_Form.ziiptext.Text

        If bihonor = 0 Then
          Option5.Checked = False
          Option6.Checked = True
        Else
          Option5.Checked = True
          Option6.Checked = False
        End If
      Else
        ' Third source: the first opening. The flag is set now so that later openings take the
        ' branch above.
        build2_Form.ziipInitialized = True
        If bicpu = Nothing Then
          bziipsw = 0
          ' Looks up the zIIP catalog entry for the family of the processor shown on build2_Form.
          ' The three fields are filled from that entry, and zIIP processing is left off.
          Dim cpIndex As Integer = CPUData_inst.getIndexForFamily("zIIP", build2_Form.cpudescr.Text)
          cpudescr.Text = CPUData_inst.processor("zIIP", cpIndex)
          Me.CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zIIP", cpIndex)
          Me.numcpus.Text = CPUData_inst.engines("zIIP", cpIndex)
        Else
          ' bicpu already holds a value, so the saved values are restored exactly as in the branch
          ' above.
          If bziipsw = 0 Then
            Option2.Checked = True
            Option1.Checked = False
          Else
            Option2.Checked = False
            Option1.Checked = True
            For icount = 2 To 6
              label1(icount).Enabled = True
            Next icount
            Picture3.Enabled = True
            Option5.Enabled = True
            Option6.Enabled = True
            cpudescr.Enabled = True
            CPUSPEED.Enabled = True
            numcpus.Enabled = True
            sel.Enabled = True
            zreport.Enabled = True
            ziiptext.Enabled = True
          End If
          '
          '  use screen information
          '
          cpudescr.Text = bicpu
          CPUSPEED.Text = bifmips
          numcpus.Text = bincpu
          ziiptext.Text = build2_Form.ziiptext.Text

          If bihonor = 0 Then
            Option5.Checked = False
            Option6.Checked = True
          Else
            Option5.Checked = True
            Option6.Checked = False
          End If
        End If 'if bicpu = nothing then
      End If
    End If

    ' Set last, so the radio handlers start acting only on user clicks and any later sizeIt call
    ' does nothing.
    initialized = True
  End Sub
	''' <summary>
	''' Opens the topic help for this screen under the key "ZIIP OPT".
	''' </summary>
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		Dim helpstr As String
		helpstr = "ZIIP OPT"
		cathelp(helpstr)
	End Sub
	Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Enter
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcpus.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim fname As String
		If KeyCode = Keys.F1 Then
			' 141 matches the upper bound of the list filled in sizeIt.
			fname = "Field Name =># OF CPUs (1-" & 141 & ")"
			fieldhlp.helpbox.Items.Add(fname)
			fname = " "
			fieldhlp.helpbox.Items.Add(fname)
			fname = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add(fname)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Leave
        numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
  ''' <summary>
  ''' When zIIP is on, both the count and the speed must pass IsNumeric before anything is saved.
  ''' Otherwise a message is shown and the dialog stays open. The field texts are copied into the
  ''' shared variables that Load reads back on the next opening.
  ''' </summary>
  Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
    If bziipsw = 1 Then
      If Not IsNumeric(numcpus.Text) Or Not IsNumeric(CPUSPEED.Text) Then
        MsgBox("Please enter numeric values for # of CPUs and CPU speed.")
        Exit Sub
      End If
      bicpu = cpudescr.Text
      bincpu = numcpus.Text
      bifmips = CPUSPEED.Text

      ' Sets bihonor again from Option5, matching what the Option5 and Option6 handlers already
      ' stored.
      If Option5.Checked Then
        bihonor = 1
      Else
        bihonor = 0
      End If
      '
      '      fill in screen values from the advanced options screen
      '
      build2_Form.ziiptext.Text = ziiptext.Text

      ' Label 10 and the report-file box on build2_Form are enabled only while zIIP is on. When
      ' zIIP is off they are disabled and the file name is cleared, but bicpu and the other saved
      ' values keep their last contents.
      build2_Form.label1(10).Enabled = True
      build2_Form.ziiptext.Enabled = True
    Else
      build2_Form.label1(10).Enabled = False
      build2_Form.ziiptext.Enabled = False
      build2_Form.ziiptext.Text = ""
    End If
    ' The dialog closes first, and then the build form is shown again.
    Me.Close()
    build2_Form.Show()
  End Sub
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		Dim icount As Integer
		
        ' initialized keeps Load's own Checked changes out. eventSender.Checked is tested because
        ' CheckedChanged also fires for the button that is being cleared. With Option Strict Off,
        ' Checked is read through late binding.
        If initialized And eventSender.Checked Then
            For icount = 2 To 6
                label1(icount).Enabled = True
            Next icount
            Picture3.Enabled = True
            Option5.Enabled = True
            Option6.Enabled = True
            cpudescr.Enabled = True
            numcpus.Enabled = True
            cpudescr.Enabled = True
            CPUSPEED.Enabled = True
            sel.Enabled = True
            zreport.Enabled = True
            ziiptext.Enabled = True
            bziipsw = 1
            imlpars = mlpars
        End If
	End Sub
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		
		Dim icount As Integer
		
        ' Mirror of Option1: disables the zIIP fields and sets bziipsw to 0, which OK then uses to
        ' disable and clear the file box on build2_Form.
        If initialized And eventSender.Checked Then
            For icount = 2 To 6
                label1(icount).Enabled = False
            Next icount
            Picture3.Enabled = False
            Option5.Enabled = False
            Option6.Enabled = False
            numcpus.Enabled = False
            cpudescr.Enabled = False
            CPUSPEED.Enabled = False
            sel.Enabled = False
            zreport.Enabled = False
            ziiptext.Enabled = False
            bziipsw = 0

        End If
	End Sub
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        ' Keeps bihonor in step with the pair of buttons: Option5 gives 1 and Option6 gives 0.
        If initialized And eventSender.Checked Then
            bihonor = 1
        End If
	End Sub
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If initialized And eventSender.Checked Then
            bihonor = 0
        End If
	End Sub
	''' <summary>
	''' Opens the processor picker for the "zAAP" list, starting at the current description. Only
	''' when it returns OK are the description, engine count and single-engine MIPS replaced from
	''' the entry at the chosen index.
	''' </summary>
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
		Dim cpForm As CPUSelect = New CPUSelect("zAAP")
		cpForm.startingCPU = Me.cpudescr.Text
		If cpForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			Me.cpudescr.Text = CPUData_inst.processor("zAAP", cpForm.cpuIndex)
            Me.numcpus.Text = CPUData_inst.engines("zAAP", cpForm.cpuIndex)
            Me.CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zAAP", cpForm.cpuIndex)
		End If
    End Sub
    Private Sub zreport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zreport.Click
        
        ' Asks for a .RPT file, starting from the current name. An empty result leaves the current
        ' file name unchanged.
        nam = build2.getFile("*.RPT", ziiptext.Text, "Select ZIIP Report File")
        If nam = "" Then Exit Sub
        ziiptext.Text = nam

    End Sub
End Class
