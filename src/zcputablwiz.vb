' Shows an editing grid of up to eight processor rows, each with a description, speed, count, a
' select button and a pair of option buttons that turn the row on or off. Load shows only the
' first cputablwiz_number rows. It fills them either from zCPbr (when zCPbr.miValid is True and
' ans is vbYes) or from the shared zcputablwiz_* arrays. sizeIt scales every control by scrxa,
' scrya and fsize, sets the tab order, and seeds each row's text from screen1s_Form. OK copies the
' visible rows back into the zcputablwiz_* arrays, while sel fills a row from a CPUSelect dialog
' and the shared CPUData_inst.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class zcputablwiz
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' OLE colors are stored as &amp;HBBGGRR, so &amp;HFF turns the focused field red and
    ''' &amp;HFF0000 in the Leave handler turns it back to blue.
    ''' </summary>
    Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Enter
        ' GetIndex returns the control's position in its array, and the same index selects the
        ' matching control in every other array of that row.
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUDESCR.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        Dim fieldname As String
        ' Only F1 does anything here. The three help lines are added to fieldhlp.helpbox and
        ' nothing in this handler clears the list first. Str adds a leading space to a positive
        ' number, so row 0 shows "Processor # 1".
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            fieldname = "Field Name =>CPU DESCRIPTION - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(fieldname)
            fieldname = " "
            fieldhlp.helpbox.Items.Add(fieldname)
            fieldname = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add(fieldname)
            fieldhlp.ShowDialog()
        End If

    End Sub
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Leave
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		Dim fieldname As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			fieldname = "Field Name =>CPU SPEED (mips)  - (Processor #" & Str(Index + 1) & ")"
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldname = " "
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldname = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		Dim Index As Short = CPUSPEED.GetIndex(eventSender)
		CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Rescales geometry and fonts. Most controls multiply pixel values directly, while Option1 and
	''' Option2 go through twips and back; both ways apply the same factor, apart from rounding.
	''' </summary>
	Sub sizeIt()
		Dim i As Short
		' With scrxa = 1.25, a form 400 pixels wide becomes 500.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		For i = 0 To 5
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next 
		OK.Left = OK.Left * scrxa
		OK.Top = OK.Top * scrya
		OK.Height = OK.Height * scrya
		OK.Width = OK.Width * scrxa
		OK.Font = VB6.FontChangeSize(OK.Font, fsize)
		Dim i1 As Short
		' Each row takes seven consecutive tab indices in the order Option1, Option2, cpunum,
		' CPUDESCR, sel, CPUSPEED, NUMCPUS. Starting from 5, row 0 gets 6 to 12, row 1 gets 13 to
		' 19 and row 7 gets 55 to 61.
		i1 = 5
		For i = 0 To 7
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
			i1 = i1 + 1
			Option1(i).TabIndex = i1
			Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
			Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
			Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
			Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
			Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
			i1 = i1 + 1
			Option2(i).TabIndex = i1
			cpunum(i).Left = cpunum(i).Left * scrxa
			cpunum(i).Top = cpunum(i).Top * scrya
			cpunum(i).Height = cpunum(i).Height * scrya
			cpunum(i).Width = cpunum(i).Width * scrxa
			cpunum(i).Font = VB6.FontChangeSize(cpunum(i).Font, fsize)
			i1 = i1 + 1
			cpunum(i).TabIndex = i1
			CPUDESCR(i).Left = CPUDESCR(i).Left * scrxa
			CPUDESCR(i).Top = CPUDESCR(i).Top * scrya
			CPUDESCR(i).Height = CPUDESCR(i).Height * scrya
			CPUDESCR(i).Width = CPUDESCR(i).Width * scrxa
			CPUDESCR(i).Font = VB6.FontChangeSize(CPUDESCR(i).Font, fsize)
			i1 = i1 + 1
			CPUDESCR(i).TabIndex = i1
			sel(i).Left = sel(i).Left * scrxa
			sel(i).Top = sel(i).Top * scrya
			sel(i).Height = sel(i).Height * scrya
			sel(i).Width = sel(i).Width * scrxa
			sel(i).Font = VB6.FontChangeSize(sel(i).Font, fsize)
			ToolTip1.SetToolTip(sel(i), "Select or press the Enter Key to Display Processor Table for Processor #" & Str(i + 1))
			i1 = i1 + 1
			sel(i).TabIndex = i1
			CPUSPEED(i).Left = CPUSPEED(i).Left * scrxa
			CPUSPEED(i).Top = CPUSPEED(i).Top * scrya
			CPUSPEED(i).Height = CPUSPEED(i).Height * scrya
			CPUSPEED(i).Width = CPUSPEED(i).Width * scrxa
			CPUSPEED(i).Font = VB6.FontChangeSize(CPUSPEED(i).Font, fsize)
			i1 = i1 + 1
			CPUSPEED(i).TabIndex = i1
			NUMCPUS(i).Left = NUMCPUS(i).Left * scrxa
			NUMCPUS(i).Top = NUMCPUS(i).Top * scrya
			NUMCPUS(i).Height = NUMCPUS(i).Height * scrya
			NUMCPUS(i).Width = NUMCPUS(i).Width * scrxa
			NUMCPUS(i).Font = VB6.FontChangeSize(NUMCPUS(i).Font, fsize)
			i1 = i1 + 1
			NUMCPUS(i).TabIndex = i1
			' All eight rows are seeded with the same single set of values from screen1s_Form, so
			' they match until Load or sel replaces the text.
			CPUDESCR(i).Text = screen1s_Form.cpudescr.Text
			CPUSPEED(i).Text = screen1s_Form.CPUSPEED.Text
			NUMCPUS(i).Text = screen1s_Form.numcpus.Text
		Next 
	End Sub
	Private Sub zcputablwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim l1 As Short
		' Shows rows 0 to cputablwiz_number - 1 and hides the rest. When the count is 8 the hiding
		' loop runs zero times (8 To 7), and when it is 0 every row is hidden.
		For l1 = 0 To cputablwiz_number - 1 Step 1
			sel(l1).Visible = True
			cpunum(l1).Visible = True
			CPUDESCR(l1).Visible = True
			CPUSPEED(l1).Visible = True
			NUMCPUS(l1).Visible = True
			Picture1(l1).Visible = True
			Option1(l1).Visible = True
			Option2(l1).Visible = True
		Next 
		For l1 = cputablwiz_number To 7 Step 1
			sel(l1).Visible = False
			cpunum(l1).Visible = False
			CPUDESCR(l1).Visible = False
			CPUSPEED(l1).Visible = False
			NUMCPUS(l1).Visible = False
			Picture1(l1).Visible = False
			Option1(l1).Visible = False
			Option2(l1).Visible = False
		Next 
		' A tabswi of 0 takes the labels and the cpunum controls out of the tab cycle, and any
		' other value puts them back.
		If tabswi = 0 Then
			For l1 = 0 To 5
				label1(l1).TabStop = False
			Next 
			For l1 = 0 To 7
				cpunum(l1).TabStop = False
			Next 
		Else
			For l1 = 0 To 5
				label1(l1).TabStop = True
			Next 
			For l1 = 0 To 7
				cpunum(l1).TabStop = True
			Next 
		End If
		For l1 = 0 To cputablwiz_number - 1
			sel(l1).Visible = True
			cpunum(l1).Visible = True
			CPUDESCR(l1).Visible = True
			CPUSPEED(l1).Visible = True
			NUMCPUS(l1).Visible = True
			Picture1(l1).Visible = True
			Option1(l1).Visible = True
			Option2(l1).Visible = True
		Next 
		For l1 = cputablwiz_number To 7
			sel(l1).Visible = False
			cpunum(l1).Visible = False
			CPUDESCR(l1).Visible = False
			CPUSPEED(l1).Visible = False
			NUMCPUS(l1).Visible = False
			Picture1(l1).Visible = False
			Option1(l1).Visible = False
			Option2(l1).Visible = False
		Next 
		' Setting Checked here raises Option1_CheckedChanged or Option2_CheckedChanged for a
		' button that changes state. That handler also updates zaapwiz and the row's Enabled
		' flags.
		If zCPbr.miValid = True And ans = vbYes Then
			Dim l2 As Short
			For l2 = 1 To cputablwiz_number
				sel(l2 - 1).Visible = True
				cpunum(l2 - 1).Visible = True
				CPUDESCR(l2 - 1).Visible = True
				CPUSPEED(l2 - 1).Visible = True
				NUMCPUS(l2 - 1).Visible = True
				Picture1(l2 - 1).Visible = True
				Option1(l2 - 1).Visible = True
				Option2(l2 - 1).Visible = True
				' A row marked "N" in zCPbr.mi_zaapAvailable is disabled and keeps whatever text
				' it already had. Any other value loads the stored zcputablwiz_* text and enables
				' the row.
				If zCPbr.mi_zaapAvailable(l2 - 1) = "N" Then
					Option1(l2 - 1).Checked = False
					Option2(l2 - 1).Checked = True
					cpunum(l2 - 1).Enabled = False
					sel(l2 - 1).Enabled = False
					CPUDESCR(l2 - 1).Enabled = False
					CPUSPEED(l2 - 1).Enabled = False
					NUMCPUS(l2 - 1).Enabled = False
				Else
					CPUDESCR(l2 - 1).Text = zcputablwiz_cpudescr(l2 - 1)
					CPUSPEED(l2 - 1).Text = zcputablwiz_cpuspeed(l2 - 1)
					NUMCPUS(l2 - 1).Text = zcputablwiz_numcpus(l2 - 1)
					Option1(l2 - 1).Checked = True
					Option2(l2 - 1).Checked = False
					cpunum(l2 - 1).Enabled = True
					sel(l2 - 1).Enabled = True
					CPUDESCR(l2 - 1).Enabled = True
					CPUSPEED(l2 - 1).Enabled = True
					NUMCPUS(l2 - 1).Enabled = True
				End If
			Next l2
			' Hides only the five data controls of the unused rows. Picture1, Option1 and Option2
			' for those rows keep the hidden state set by the earlier loops.
			For l2 = cputablwiz_number + 1 To 8 Step 1
				CPUDESCR(l2 - 1).Visible = False
				CPUSPEED(l2 - 1).Visible = False
				NUMCPUS(l2 - 1).Visible = False
				cpunum(l2 - 1).Visible = False
				sel(l2 - 1).Visible = False
			Next 
		Else
			' Only an exact "Y" selects Option1; any other stored value, including an empty one,
			' selects Option2.
			Dim l As Short
			For l = 0 To cputablwiz_number - 1 Step 1
				If zcputablwiz_option(l) <> "Y" Then
					Option1(l).Checked = False
					Option2(l).Checked = True
				Else
					Option1(l).Checked = True
					Option2(l).Checked = False
				End If
				CPUDESCR(l).Text = zcputablwiz_cpudescr(l)
				CPUSPEED(l).Text = zcputablwiz_cpuspeed(l)
				NUMCPUS(l).Text = zcputablwiz_numcpus(l)
			Next 
		End If
		' Restores the cursor that sizeIt sets to WaitCursor.
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
	End Sub
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		Dim fieldname As String
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			fieldname = "Field Name =># OF CPUs (1-" & CStr(141) & ")  - (Processor #" & Str(Index + 1) & ")"
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldname = " "
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldname = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add(fieldname)
			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Leave
		Dim Index As Short = NUMCPUS.GetIndex(eventSender)
		NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
	End Sub
	''' <summary>
	''' Saves only the first cputablwiz_number rows, so entries beyond that count keep their old
	''' values. Each option is stored as "Y" when Option1 is checked and "N" otherwise. Text is
	''' saved for disabled rows too.
	''' </summary>
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Dim l, t1 As Short
		t1 = cputablwiz_number
		For l = 0 To t1 - 1
			zcputablwiz_option(l) = "N"
			If Option1(l).Checked = True Then
				zcputablwiz_option(l) = "Y"
			End If
			zcputablwiz_cpudescr(l) = CPUDESCR(l).Text
			zcputablwiz_cpuspeed(l) = CPUSPEED(l).Text
			zcputablwiz_numcpus(l) = NUMCPUS(l).Text
		Next 
		Me.Close()
	End Sub
	''' <summary>
	''' CheckedChanged fires both for the button being selected and for the one being cleared, so
	''' the Checked test limits the work to the newly selected button. With Option Strict Off,
	''' eventSender.Checked is resolved at run time.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			' A zaapwiz value of 1 records the row as active and enables all of its input
			' controls.
			zaapwiz(Index) = 1
			CPUDESCR(Index).Enabled = True
			cpunum(Index).Enabled = True
			CPUSPEED(Index).Enabled = True
			NUMCPUS(Index).Enabled = True
			sel(Index).Enabled = True
		End If
	End Sub
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = Option2.GetIndex(eventSender)
			' Mirror of Option1: a zaapwiz value of 0 marks the row inactive, and the row's
			' inputs, including its select button, are disabled.
			zaapwiz(Index) = 0
			CPUDESCR(Index).Enabled = False
			cpunum(Index).Enabled = False
			CPUSPEED(Index).Enabled = False
			NUMCPUS(Index).Enabled = False
			sel(Index).Enabled = False
		End If
	End Sub
	''' <summary>
	''' Opens CPUSelect for the row whose button was pressed, and cptr is set to that row before the
	''' dialog opens.
	''' </summary>
	Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        Dim Index As Short = sel.GetIndex(eventSender)
        Dim cf As CPUSelect
        cptr = Index
        cf = New CPUSelect("zAAP")
        ' The dialog starts at the description stored in cputablwiz_cpudescr for this row, not at
        ' the text currently typed in the box.
        cf.startingCPU = cputablwiz_cpudescr(Index)
        ' Only an OK result changes the row. Description, engine count and single-engine MIPS are
        ' then read from CPUData_inst at cf.cpuIndex into CPUDESCR, NUMCPUS and CPUSPEED. Any
        ' other result leaves the row as it was.
        If cf.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CPUDESCR(Index).Text = CPUData_inst.processor("zAAP", cf.cpuIndex)
            NUMCPUS(Index).Text = CPUData_inst.engines("zAAP", cf.cpuIndex)
            CPUSPEED(Index).Text = CPUData_inst.OneEngineMIPS("zAAP", cf.cpuIndex)
        End If
    End Sub
End Class
