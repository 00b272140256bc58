' Drives a simulation setup screen where the user enters run-wide values: title, run time, time
' interval, report interval, CPU description and speed, page and E-Stor response times, and counts
' of CPUs, LPARs and workloads. Text and key handlers set the shared CHGSW flag to 1 when the user
' edits a field. The initialized flag keeps TextChanged events from setting it before Load has
' run. Each field turns red on Enter and blue on Leave, and F1 fills the shared fieldhlp dialog
' with that field's help. On Leave the three count combos are clamped to the ranges that sizeIt
' loads into their lists, and the CPU count clamp can lower per-LPAR values and redraw screen3s
' through sfillscr3.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class screen1s
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stays False until screen1s_Load sets it. Until then, TextChanged events raised while the
    ''' controls are set up do not mark the model as changed.
    ''' </summary>
    Dim initialized As Boolean = False
	''' <summary>
	''' Runs whenever the description text changes, including when sel_Click writes a processor
	''' name. It looks the text up in the GCP table to preset the HiperDispatch radio buttons.
	''' </summary>
	Private Sub cpudescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.TextChanged
		Dim index As Integer
        If initialized Then
            CHGSW = 1
            ' Only the first 18 characters are used as the lookup key, and they are stored in the
            ' shared cpu variable, not in a local.
            cpu = Strings.Left(cpudescr.Text, 18)
            index = CPUData_inst.getIndex("GCP", cpu)
            ' getIndex returns -1 when the description is not in the GCP table. A typed, unknown
            ' description therefore falls through to the default of HiperY.
            If index <> -1 Then
                ' A known processor whose HiperDispatch value is "Y" selects HiperY. Any other
                ' value selects HiperN.
                If CPUData_inst.HiperDispatch(cpu) = "Y" Then
                    HiperY.Checked = True
                Else
                    HiperN.Checked = True
                End If
            Else
                HiperY.Checked = True
            End If
        End If
	End Sub
	
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
		' OLE colours are BGR, so &HFF is pure red and marks the field that has focus. The
		' matching Leave handler restores blue with &HFF0000.
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' The upper word of KeyData carries the modifier-key bits, so integer division by &H10000
		' moves them down into Shift.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>CPU DESCRIPTION"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUSPEED_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CPUSPEED.KeyPress
		' The same KeyPress pattern is used by every editable field here. Enter (13) is turned
		' into character 0 and marked handled, so it neither inserts anything nor beeps.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
        ' CHGSW is set on every character key, Enter included, even when the key leaves the text
        ' unchanged.
        CHGSW = 1
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub ESRESP_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ESRESP.Enter
		ESRESP.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub ESRESP_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles ESRESP.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>E-STOR RESP. TIME"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The average time (sec) to move a page (4K block) between E-Stor and C-Stor"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub ESRESP_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ESRESP.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
        CHGSW = 1
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub ESRESP_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ESRESP.Leave
		ESRESP.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub screen1s_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
		' While this screen has focus, the edit menu of the mdistart window is disabled.
		mdistart.mnedit.Enabled = False
	End Sub
	
	''' <summary>
	''' Scales every control by the shared factors scrxa and scrya and applies font size fsize. It
	''' also loads the three count combo lists, so those lists are empty until it is called.
	''' </summary>
	Public Sub sizeIt()
		Dim j As Integer
		
		'RESIZE FORM COMPONENTS
		
		For j = 1 To 12
			' The label1 array and the two radio buttons are converted from pixels to twips,
			' scaled, and converted back. The other controls multiply their pixel values directly.
			' Either way a Left of 100 with scrxa = 1.5 becomes 150.
			label1(j).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1(j).Left) * scrxa)
			label1(j).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1(j).Top) * scrya)
			label1(j).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1(j).Height) * scrya)
			label1(j).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1(j).Width) * scrxa)
			label1(j).Font = VB6.FontChangeSize(label1(j).Font, fsize)
		Next 
		TITLE.Left = TITLE.Left * scrxa
		TITLE.Top = TITLE.Top * scrya
		TITLE.Height = TITLE.Height * scrya
		TITLE.Width = TITLE.Width * scrxa
		TITLE.Font = VB6.FontChangeSize(TITLE.Font, fsize)
		sel.Left = sel.Left * scrxa
		sel.Top = sel.Top * scrya
		sel.Height = sel.Height * scrya
		sel.Width = sel.Width * scrxa
		sel.Font = VB6.FontChangeSize(sel.Font, fsize)
		
		TOTIME.Left = TOTIME.Left * scrxa
		TOTIME.Top = TOTIME.Top * scrya
		TOTIME.Height = TOTIME.Height * scrya
		TOTIME.Width = TOTIME.Width * scrxa
		TOTIME.Font = VB6.FontChangeSize(TOTIME.Font, fsize)
		INTERVAL.Left = INTERVAL.Left * scrxa
		INTERVAL.Top = INTERVAL.Top * scrya
		INTERVAL.Height = INTERVAL.Height * scrya
		INTERVAL.Width = INTERVAL.Width * scrxa
		INTERVAL.Font = VB6.FontChangeSize(INTERVAL.Font, fsize)
		REPINTERV.Left = REPINTERV.Left * scrxa
		REPINTERV.Top = REPINTERV.Top * scrya
		REPINTERV.Height = REPINTERV.Height * scrya
		REPINTERV.Width = REPINTERV.Width * scrxa
		REPINTERV.Font = VB6.FontChangeSize(REPINTERV.Font, fsize)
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
		PGRESP.Left = PGRESP.Left * scrxa
		PGRESP.Top = PGRESP.Top * scrya
		PGRESP.Height = PGRESP.Height * scrya
		PGRESP.Width = PGRESP.Width * scrxa
		PGRESP.Font = VB6.FontChangeSize(PGRESP.Font, fsize)
		' The combos get no Height change, because a combo's height follows its font.
		numwkl.Left = numwkl.Left * scrxa
		numwkl.Top = numwkl.Top * scrya
		numwkl.Width = numwkl.Width * scrxa
		numwkl.Font = VB6.FontChangeSize(numwkl.Font, fsize)
		Dim wrkla As Integer
		' Workload choices 1 to 40, formatted with "#0" so 7 shows as "7". NUMWKL_Leave clamps
		' typed values to the same range.
		For wrkla = 1 To 40
			' Items are appended, not replaced, so each call to sizeIt adds another full copy of
			' every list.
			numwkl.Items.Add(VB6.Format(wrkla, "#0"))
		Next 
		numlpars.Left = numlpars.Left * scrxa
		numlpars.Top = numlpars.Top * scrya
		numlpars.Width = numlpars.Width * scrxa
		numlpars.Font = VB6.FontChangeSize(numlpars.Font, fsize)
		Picture1.Left = Picture1.Left * scrxa
		Picture1.Top = Picture1.Top * scrya
		Picture1.Height = Picture1.Height * scrya
		Picture1.Width = Picture1.Width * scrxa
		Picture1.Font = VB6.FontChangeSize(Picture1.Font, fsize)
		HiperY.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY.Left) * scrxa)
		HiperY.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY.Top) * scrya)
		HiperY.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY.Height) * scrya)
		HiperY.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY.Width) * scrxa)
		HiperY.Font = VB6.FontChangeSize(HiperY.Font, fsize)
		HiperN.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN.Left) * scrxa)
		HiperN.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN.Top) * scrya)
		HiperN.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN.Height) * scrya)
		HiperN.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN.Width) * scrxa)
		HiperN.Font = VB6.FontChangeSize(HiperN.Font, fsize)
		Dim wrkl As Integer
		' LPAR choices start at 0, because the help text says 0 means no LPAR modeling. The upper
		' limit of 60 matches NUMLPARS_Leave.
		For wrkl = 0 To 60
			numlpars.Items.Add(VB6.Format(wrkl, "#0"))
		Next 
		numcpus.Left = numcpus.Left * scrxa
		numcpus.Top = numcpus.Top * scrya
		numcpus.Width = numcpus.Width * scrxa
		numcpus.Font = VB6.FontChangeSize(numcpus.Font, fsize)
		Dim wrklb As Integer
		' CPU choices 1 to 141. The same limit appears in the F1 help and in the NUMCPUS_Leave
		' clamp.
		For wrklb = 1 To 141
			numcpus.Items.Add(VB6.Format(wrklb, "#0"))
		Next 
		ESRESP.Left = ESRESP.Left * scrxa
		ESRESP.Top = ESRESP.Top * scrya
		ESRESP.Height = ESRESP.Height * scrya
		ESRESP.Width = ESRESP.Width * scrxa
		ESRESP.Font = VB6.FontChangeSize(ESRESP.Font, fsize)
	End Sub
	
	Private Sub screen1s_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Set last, after the designer has filled the controls, so that only later edits raise
        ' CHGSW.
        initialized = True

	End Sub
	
	''' <summary>
	''' Closing this screen ends the whole application: End stops the process at once. When the main
	''' window closes, its own FormClosing asks to save and ends the program.
	''' </summary>
	Private Sub screen1s_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		' For any close reason other than the MDI parent closing, End stops the process
		' immediately. When the parent is closing, the close is cancelled, so this form is never
		' disposed on its own.
		If UnloadMode <> System.Windows.Forms.CloseReason.MdiFormClosing Then End
		eventArgs.Cancel = True
	End Sub
	
	Private Sub Form_Terminate_Renamed()
		End
	End Sub
	
	Private Sub INTERVAL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles INTERVAL.TextChanged
		
        ' Edits before Load are ignored, as described for the initialized field. Later edits mark
        ' the model as changed.
        If initialized Then
            CHGSW = 1
        End If
		
	End Sub
	
	Private Sub INTERVAL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles INTERVAL.Enter
		INTERVAL.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub INTERVAL_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles INTERVAL.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>TIME INTERVAL"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The smallest increment of time used by the simulator"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub INTERVAL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles INTERVAL.KeyPress
		' Unlike some other fields, this KeyPress does not set CHGSW. Changes to the interval are
		' recorded only by INTERVAL_TextChanged.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub INTERVAL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles INTERVAL.Leave
		INTERVAL.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Enter
		numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcpus.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' 141 matches the list that sizeIt fills and the clamp in NUMCPUS_Leave.
			chelp1 = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub NUMCPUS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles numcpus.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
        CHGSW = 1
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Clamps the CPU count into 1 to 141 when the user leaves the field. It then lowers any NLCPU
	''' entry that now exceeds the count and, if one was lowered, repaints screen3s.
	''' </summary>
	Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Leave
		Dim changesw As Integer
		Dim cpu As Integer
		
		numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' Val reads text that is not a number as 0, so these clamps do not throw.
		If Val(numcpus.Text) > 141 Then
			numcpus.Text = CStr(141)
		End If
		' A value below 1, and empty or non-numeric text, becomes " 1".
		If Not IsNumeric(numcpus.Text) OrElse Val(numcpus.Text) < 1 Then
            numcpus.Text = " 1"
		End If
        changesw = 0
        ' Walks entries 1 to mlpars of NLCPU and caps each at the new CPU count. For example, with
        ' numcpus " 4" an entry of 6 is set to " 4". With mlpars = 0 the loop does not run.
        For cpu = 1 To mlpars
            If NLCPU(cpu) > numcpus.Text Then
                NLCPU(cpu) = numcpus.Text
                changesw = 1
            End If
        Next
        If changesw = 1 Then
            ' Chooses the argument for sfillscr3. It is 1 when screen3s's first LPNUM box shows 1
            ' or fewer than 16 entries exist, otherwise 16. For example, mlpars = 20 with LPNUM(0)
            ' showing 17 gives sfillscr3(16). Or evaluates both sides, so CInt always reads that
            ' text box.
            If CInt(screen3s_Form.LPNUM(0).Text) = 1 Or mlpars < 16 Then
                Call sfillscr3(1)
            Else
                Call sfillscr3(16)
            End If
        End If
        ' Clearing the local here has no effect beyond this call, because changesw is reset at the
        ' start of each Leave.
        changesw = 0
	End Sub
	
	Private Sub NUMLPARS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numlpars.Enter
		numlpars.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub NUMLPARS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numlpars.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =># OF LPARS (0-60)"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The # of LPARS to be modeled. A value of 0 means no LPAR modeling."
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub NUMLPARS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles numlpars.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
        CHGSW = 1
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Clamps the LPAR count into 0 to 60. "75" becomes "60", and non-numeric or negative text
	''' becomes "00". This handler does not touch NLCPU or screen3s.
	''' </summary>
	Private Sub NUMLPARS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numlpars.Leave
		numlpars.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		If Val(numlpars.Text) > 60 Then
            numlpars.Text = "60"
		End If
		' Text such as "abc" passes the first test because Val gives 0, then fails IsNumeric here
		' and is replaced by "00".
		If Not IsNumeric(numlpars.Text) OrElse Val(numlpars.Text) < 0 Then
            numlpars.Text = "00"
		End If
	End Sub
	
	Private Sub NUMWKL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numwkl.Enter
		numwkl.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub NUMWKL_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numwkl.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =># OF WORKLOADS"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The # of workloads that will be modeled"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub NUMWKL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles numwkl.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
        CHGSW = 1
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Clamps the workload count into 1 to 40. "55" becomes "40", and "0", empty or non-numeric
	''' text becomes "01".
	''' </summary>
	Private Sub NUMWKL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numwkl.Leave
		Dim k As Integer
		
		numwkl.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		k = nas
		
		If Val(numwkl.Text) > 40 Then
            numwkl.Text = "40"
		End If
		If Not IsNumeric(numwkl.Text) OrElse Val(numwkl.Text) < 1 Then
            numwkl.Text = "01"
		End If
	End Sub
	
	Private Sub PGRESP_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PGRESP.TextChanged
		
        ' Same guard as the other TextChanged handlers: before Load, changes are not recorded in
        ' CHGSW.
        If initialized Then
            CHGSW = 1
        End If
		
	End Sub
	
	Private Sub PGRESP_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PGRESP.Enter
		PGRESP.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub PGRESP_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles PGRESP.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>PAGE PACK RESP. TIME"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The average response time (sec) to resolve a page fault from dasd"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub PGRESP_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PGRESP.KeyPress
		' Enter is swallowed as in the other fields. Changes to this field are recorded only
		' through PGRESP_TextChanged.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub PGRESP_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PGRESP.Leave
		PGRESP.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub REPINTERV_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles REPINTERV.TextChanged
		
        ' Marks the model as changed once Load has run. REPINTERV_KeyPress does not set CHGSW, so
        ' this is the only place that records an edit to this field.
        If initialized Then
            CHGSW = 1
        End If
		
	End Sub
	
	Private Sub REPINTERV_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles REPINTERV.Enter
		REPINTERV.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub REPINTERV_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles REPINTERV.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =># OF SECONDS PER REPORT"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => # of simulated seconds before the status report is updated"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub REPINTERV_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles REPINTERV.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub REPINTERV_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles REPINTERV.Leave
		REPINTERV.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	''' <summary>
	''' Opens a modal GCP processor picker that starts on the current description. On OK it fills
	''' the description, engine count and single-engine MIPS from the chosen table row, then sets
	''' the HiperDispatch radios.
	''' </summary>
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
		Dim cpuPicker As CPUSelect = New CPUSelect("GCP")
        cpuPicker.startingCPU = cpudescr.Text
		
		If (cpuPicker.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
			' Writing cpudescr.Text fires cpudescr_TextChanged synchronously, which sets CHGSW and
			' its own radio choice. The radio settings below run afterwards, so they decide the
			' final state.
			cpudescr.Text = CPUData_inst.processor("GCP", cpuPicker.cpuIndex)
			' Setting the text in code does not raise NUMCPUS_Leave, so the engine count from the
			' table is not clamped to 1 to 141 here.
			numcpus.Text = CStr(CPUData_inst.engines("GCP", cpuPicker.cpuIndex))
			CPUSPEED.Text = CStr(CPUData_inst.OneEngineMIPS("GCP", cpuPicker.cpuIndex))
			
			' The lookup uses the full description text, not the 18-character cut made in
			' cpudescr_TextChanged.
			Dim index As Integer = CPUData_inst.getIndex("GCP", cpudescr.Text)
			If index <> -1 Then
				' Here a HiperDispatch value of "H" selects HiperY, and both radios are set
				' explicitly so exactly one is checked. A description missing from the table
				' (index -1) defaults to HiperY.
				If CPUData_inst.HiperDispatch(cpudescr.Text) = "H" Then
					HiperY.Checked = True
					HiperN.Checked = False
				Else
					HiperN.Checked = True
					HiperY.Checked = False
				End If
			Else
				HiperY.Checked = True
				HiperN.Checked = False
			End If
		End If
		' The picker is disposed whatever the dialog result, since ShowDialog does not dispose the
		' form it shows.
		cpuPicker.Dispose()
	End Sub
	
	Private Sub sel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles sel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name => Select Pushbutton"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => Click or press enter to display processor selection table"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub TITLE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TITLE.TextChanged
		
        ' Title edits count as a model change only after Load. TITLE_KeyPress itself does not set
        ' CHGSW.
        If initialized Then
            CHGSW = 1
        End If
		
	End Sub
	
	Private Sub TITLE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TITLE.Enter
		TITLE.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub TITLE_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TITLE.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>TITLE FOR THIS RUN"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => Descriptive Title for this Model"
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub TITLE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TITLE.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TITLE_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TITLE.Leave
		TITLE.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	
	Private Sub TOTIME_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TOTIME.TextChanged
		
        ' Run-time edits are recorded here once initialized is True. TOTIME_KeyPress also sets
        ' CHGSW on every key press.
        If initialized Then
            CHGSW = 1
        End If
		
	End Sub
	
	Private Sub TOTIME_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TOTIME.Enter
		TOTIME.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	
	Private Sub TOTIME_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TOTIME.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim chelp1 As String
		'ALLOWS HELP DOWN AT FIELD LEVEL
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			chelp1 = "Field Name =>TOTAL RUN TIME"
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = " "
            fieldhlp.helpbox.Items.Add(chelp1)
			chelp1 = "Description => The total amount of time in seconds that will be simulated."
            fieldhlp.helpbox.Items.Add(chelp1)
            fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub TOTIME_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TOTIME.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then KeyAscii = 0
        ' CHGSW is set even for Enter, which is then swallowed and leaves the text unchanged.
        CHGSW = 1
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub
	
	Private Sub TOTIME_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TOTIME.Leave
		' Restores the blue unfocused colour. Unlike the count fields, no range check is made on
		' the run time when the field is left.
		TOTIME.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub

    Private Sub _label1_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _label1_10.TextChanged

    End Sub
End Class
