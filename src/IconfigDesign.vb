' Edits a specialty-engine CPU configuration as a child window of mdistart: the CPU description,
' the single-engine MIPS, the number of CPUs and LPARs, and an on/off choice made with Option1 and
' Option2. Each field turns red while it has focus and blue when it loses it, and shows a
' three-line help list in fieldhlp when F1 is pressed. After Load sets initialized, each edit sets
' the shared CHGSW flag to 1. sizeIt scales the controls by the shared factors scrxa, scrya and
' fsize and fills both drop-down lists, so calling it twice would scale the controls again and add
' each list item a second time. Leaving the CPU count clamps it to 1–141 and lowers any larger
' per-LPAR counts in iNLCPU.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class iconfig
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Stays False until iconfig_Load ends, so changes made while the form is built or sized do not
	''' set CHGSW and do not run the option handlers.
	''' </summary>
	Dim initialized As Boolean = False
	Public Sub New()
		MyBase.New()
		
		InitializeComponent()
		' Makes the form a child of mdistart, and shows mdistart so the child has a visible
		' container.
		Me.MdiParent = mdistart
		mdistart.Show()
	End Sub
	Private Sub cpudescr_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cpudescr.TextChanged
		' This handler only ever sets CHGSW to 1; nothing in this form resets it to 0.
		If initialized = True Then
			CHGSW = 1
		End If
		
	End Sub
	
	Private Sub cpudescr_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cpudescr.Enter
		' Red marks the field that has focus; the Leave handler sets it back to blue.
		cpudescr.ForeColor = System.Drawing.Color.Red
	End Sub
	
	Private Sub cpudescr_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles cpudescr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 moves the modifier flags of KeyData down to small numbers;
		' for example Ctrl (&H20000) gives 2.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim H As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			H = "Field Name =>ZAAP CPU DESCRIPTION"
			' The lines are appended to the help list box, then ShowDialog opens the help form
			' modally and blocks until the user closes it.
			fieldhlp.helpbox.Items.Add((H))
			H = " "
			fieldhlp.helpbox.Items.Add((H))
			H = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add((H))
			
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cpudescr.Leave
		cpudescr.ForeColor = System.Drawing.Color.Blue
	End Sub
	
	Private Sub CPUSPEED_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CPUSPEED.TextChanged
		If initialized = True Then
			CHGSW = 1
		End If
		
	End Sub
	
	Private Sub CPUSPEED_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CPUSPEED.Enter
		CPUSPEED.ForeColor = System.Drawing.Color.Red
	End Sub
	
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim H As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			H = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add((H))
			H = " "
			fieldhlp.helpbox.Items.Add((H))
			H = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add((H))
			
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CPUSPEED.Leave
		CPUSPEED.ForeColor = System.Drawing.Color.Blue
	End Sub
	Sub sizeIt()
		Dim x As Short
		For x = 0 To 5
			' label1, the pictures, the text boxes and the lists scale their pixel values
			' directly; for example, a Left of 100 with scrxa 1.25 becomes 125.
			label1(x).Left = label1(x).Left * scrxa
			label1(x).Top = label1(x).Top * scrya
			label1(x).Height = label1(x).Height * scrya
			label1(x).Width = label1(x).Width * scrxa
			' FontChangeSize sets the font to the absolute size fsize rather than scaling the
			' current size.
			label1(x).Font = VB6.FontChangeSize(label1(x).Font, fsize)
		Next x
		
		Picture1.Left = Picture1.Left * scrxa
		Picture1.Top = Picture1.Top * scrya
		Picture1.Height = Picture1.Height * scrya
		Picture1.Width = Picture1.Width * scrxa
		Picture1.Font = VB6.FontChangeSize(Picture1.Font, fsize)
		
		' The option buttons are converted to twips, scaled, and converted back. At 15 twips per
		' pixel, 100 pixels becomes 1500 twips, then 1875 twips with scrxa 1.25, then 125 pixels,
		' which matches the direct scaling apart from rounding.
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
		
		zAAPonzIIPCB.Left = zAAPonzIIPCB.Left * scrxa
		zAAPonzIIPCB.Top = zAAPonzIIPCB.Top * scrya
		zAAPonzIIPCB.Height = zAAPonzIIPCB.Height * scrya
		zAAPonzIIPCB.Width = zAAPonzIIPCB.Width * scrxa
		zAAPonzIIPCB.Font = VB6.FontChangeSize(zAAPonzIIPCB.Font, fsize)
		
		' Only the position and width of the two lists are scaled; their height is left as it is.
		numlpars.Left = numlpars.Left * scrxa
		numlpars.Top = numlpars.Top * scrya
		numlpars.Width = numlpars.Width * scrxa
		numlpars.Font = VB6.FontChangeSize(numlpars.Font, fsize)
		
		' Adds the 61 choices "0" to "60". The "#0" format keeps at least one digit, so zero is
		' shown as "0".
		For i As Short = 0 To 60
			numlpars.Items.Add((VB6.Format(i, "#0")))
		Next i
		
		numcpus.Left = numcpus.Left * scrxa
		numcpus.Top = numcpus.Top * scrya
		numcpus.Width = numcpus.Width * scrxa
		numcpus.Font = VB6.FontChangeSize(numcpus.Font, fsize)
		' Adds the 141 choices "1" to "141", the same upper limit that NUMCPUS_Leave enforces and
		' the F1 help shows.
		For i As Short = 1 To 141
			numcpus.Items.Add((VB6.Format(i, "#0")))
		Next i
		
	End Sub
	
	Private Sub iconfig_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
		Dim I As Short
		' When tabswi is 0, the six labels are taken out of the tab order; any other value puts
		' them back in.
		If tabswi = 0 Then
			For I = 0 To 5
				label1(I).TabStop = False
			Next I
		Else
			For I = 0 To 5
				label1(I).TabStop = True
			Next I
			
		End If
		' Set last, so that the event handlers react only to changes made after loading.
		initialized = True
	End Sub
	
	Private Sub NUMCPUS_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numcpus.TextChanged
		
		If initialized = True Then
			CHGSW = 1
		End If
		
	End Sub
	
	Private Sub NUMCPUS_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numcpus.Enter
		numcpus.ForeColor = System.Drawing.Color.Red
	End Sub
	
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles numcpus.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim H As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			H = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
			fieldhlp.helpbox.Items.Add((H))
			H = " "
			fieldhlp.helpbox.Items.Add((H))
			H = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add((H))
			
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub NUMCPUS_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numcpus.Leave
		numcpus.ForeColor = System.Drawing.Color.Blue
		' Clamps the value from above first: for example, "150" becomes "141".
		If Val(numcpus.Text) > 141 Then numcpus.Text = CStr(141)
		' Non-numeric text or a value below 1 becomes " 1"; for example, "abc" or "0" becomes "
		' 1". CInt still reads " 1" as 1 further down.
		If Not IsNumeric(numcpus.Text) OrElse Val(numcpus.Text) < 1 Then numcpus.Text = " 1"
		' Becomes 1 only when at least one iNLCPU entry was actually lowered. The LPAR screen is
		' then refilled only when its data changed.
		Dim setlp As Short = 0
		' Example: the count drops to 4 with iNLCPU(2) = 6. iNLCPU(2) becomes 4 and setlp becomes
		' 1. An entry of 3 is left unchanged.
		For k As Short = 1 To imlpars
			If iNLCPU(k) > CInt(numcpus.Text) Then
				iNLCPU(k) = CInt(numcpus.Text)
				setlp = 1
			End If
		Next k
		If setlp = 1 Then
			' Refills the LPAR screen with sfillilp(1) when LPNUM(0) shows 1 or fewer than 16
			' LPARs exist, and with sfillilp(16) otherwise.
			If CInt(ilparscr_Form.LPNUM(0).Text) = 1 Or imlpars < 16 Then
				ilparscr_Form.sfillilp(1)
			Else
				ilparscr_Form.sfillilp(16)
			End If
		End If
		setlp = 0
	End Sub
	
	Private Sub NUMLPARS_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numlpars.TextChanged
		If initialized = True Then
			CHGSW = 1
		End If
		
	End Sub
	
	Private Sub NUMLPARS_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numlpars.Enter
		numlpars.ForeColor = System.Drawing.Color.Red
	End Sub
	
	Private Sub NUMLPARS_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles numlpars.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim H As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			H = "Field Name =># OF LPARS (0-60)"
			fieldhlp.helpbox.Items.Add((H))
			H = " "
			fieldhlp.helpbox.Items.Add((H))
			H = "Description => The # of LPARS to be modeled. A value of 0 means no LPAR modeling."
			fieldhlp.helpbox.Items.Add((H))
			
			
			fieldhlp.ShowDialog()
			
		End If
	End Sub
	
	Private Sub NUMLPARS_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles numlpars.Leave
		numlpars.ForeColor = System.Drawing.Color.Blue
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Option1.CheckedChanged
		' Ignores the changes raised while the form is built and the starting selection is set.
		If initialized = False Then Exit Sub
		
		' CheckedChanged fires both on the option being turned on and on the one being turned off,
		' so only the option that is now checked does any work.
		If eventSender.Checked Then
			For i As Short = 1 To 4
				label1(i).Enabled = True
			Next i
			cpudescr.Enabled = True
			numcpus.Enabled = True
			cpudescr.Enabled = True
			CPUSPEED.Enabled = True
			numlpars.Enabled = True
			sel.Enabled = True
			' ziipsw is 1 while this option is selected and 0 under Option2.
			ziipsw = 1
			label1(5).Enabled = True
			Picture3.Enabled = True
			Option5.Enabled = True
			Option6.Enabled = True
			
			' The checkbox is enabled only when zaapsw is 0. In both options zAAPonzIIP goes back
			' to 0 and the box is cleared.
			If zaapsw = 0 Then zAAPonzIIPCB.Enabled = True
			zAAPonzIIP = 0
			zAAPonzIIPCB.CheckState = System.Windows.Forms.CheckState.Unchecked
			CHGSW = 1
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Option2.CheckedChanged
		If initialized = False Then Exit Sub
		
		' Disables every input and sets ziipsw to 0, the mirror of Option1; the checkbox is also
		' disabled here, whatever zaapsw holds.
		If eventSender.Checked Then
			For i As Short = 1 To 4
				label1(i).Enabled = False
			Next i
			cpudescr.Enabled = False
			numcpus.Enabled = False
			cpudescr.Enabled = False
			CPUSPEED.Enabled = False
			numlpars.Enabled = False
			sel.Enabled = False
			label1(5).Enabled = False
			Picture3.Enabled = False
			Option5.Enabled = False
			Option6.Enabled = False
			ziipsw = 0
			zAAPonzIIP = 0
			zAAPonzIIPCB.CheckState = System.Windows.Forms.CheckState.Unchecked
			zAAPonzIIPCB.Enabled = False
			CHGSW = 1
		End If
	End Sub
	
	Private Sub sel_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles sel.Click
		' Opens the processor picker for "zIIP", starting at the current description; on OK its
		' cpuIndex selects the description, engine count and single-engine MIPS from CPUData_inst.
		Dim cpuDialog As CPUSelect = New CPUSelect("zIIP")
		cpuDialog.startingCPU = cpudescr.Text
		If cpuDialog.ShowDialog = DialogResult.OK Then
			' Writing these fields raises their TextChanged events, so CHGSW is set as it would be
			' for typed input.
			cpudescr.Text = CPUData_inst.processor("zIIP", cpuDialog.cpuIndex)
			numcpus.Text = CPUData_inst.engines("zIIP", cpuDialog.cpuIndex)
			CPUSPEED.Text = CPUData_inst.OneEngineMIPS("zIIP", cpuDialog.cpuIndex)
		End If
	End Sub
	
	Private Sub zAAPonzIIPCB_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles zAAPonzIIPCB.CheckStateChanged
		If initialized = False Then Exit Sub
		
		' The CheckState value is stored as a number: Unchecked gives 0, Checked gives 1, and
		' Indeterminate gives 2.
		zAAPonzIIP = CInt(zAAPonzIIPCB.CheckState)
	End Sub
End Class
