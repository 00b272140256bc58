' Sizes and fills a form holding up to eight processor rows, then keeps its growth-rate count in
' range. sizeIt scales each control by the shared factors scrxa and scrya, sets fonts to fsize,
' fills the interval, interval-count and growth-rate lists, and sets the tab order. runwizard_Load
' then copies row 0 from screen1s_Form and either restores rows from zCPbr or shows only the first
' row. Load ends by setting initialized, which the numgr handlers check before touching numgrowv.
' F1 on several fields writes help lines into fieldhlp and shows it modally.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class runwizard
	Inherits System.Windows.Forms.Form
	
	Sub sizeIt()
		' The form's pixel size goes to twips, is scaled, and comes back to pixels, so the result
		' matches direct pixel scaling apart from conversion rounding. Most child controls below
		' multiply their pixel values directly; with Option Strict Off each fractional product is
		' rounded into the Integer property, e.g. Left 100 with scrxa 1.25 becomes 125.
		Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Height) * scrya)
		width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(width) * scrxa)
		' This wait cursor is put back to Default only at the end of runwizard_Load.
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		Dim i As Integer
		Dim j As Integer
		For i = 0 To 13
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next 
		
		Run.Left = Run.Left * scrxa
		Run.Top = Run.Top * scrya
		Run.Height = Run.Height * scrya
		Run.Width = Run.Width * scrxa
		Run.Font = VB6.FontChangeSize(Run.Font, fsize)
		
		tabldspl.Left = tabldspl.Left * scrxa
		tabldspl.Top = tabldspl.Top * scrya
		tabldspl.Height = tabldspl.Height * scrya
		tabldspl.Width = tabldspl.Width * scrxa
		tabldspl.Font = VB6.FontChangeSize(tabldspl.Font, fsize)
		
		wruntime.Left = wruntime.Left * scrxa
		wruntime.Top = wruntime.Top * scrya
		wruntime.Height = wruntime.Height * scrya
		wruntime.Width = wruntime.Width * scrxa
		wruntime.Font = VB6.FontChangeSize(wruntime.Font, fsize)
		
		cancel.Left = cancel.Left * scrxa
		cancel.Top = cancel.Top * scrya
		cancel.Height = cancel.Height * scrya
		cancel.Width = cancel.Width * scrxa
		cancel.Font = VB6.FontChangeSize(cancel.Font, fsize)
		
		Help.Left = Help.Left * scrxa
		Help.Top = Help.Top * scrya
		Help.Height = Help.Height * scrya
		Help.Width = Help.Width * scrxa
		Help.Font = VB6.FontChangeSize(Help.Font, fsize)
		
		period.Left = period.Left * scrxa
		period.Top = period.Top * scrya
		period.Width = period.Width * scrxa
		period.Font = VB6.FontChangeSize(period.Font, fsize)
		
		' Adds to the lists without clearing them first, so each call of sizeIt adds another copy
		' of these entries.
		period.Items.Add("3 Mons")
		period.Items.Add("6 Mons")
		period.Items.Add("Yearly")
		period.Text = "Yearly"
		
		numyr.Left = numyr.Left * scrxa
		numyr.Top = numyr.Top * scrya
		numyr.Width = numyr.Width * scrxa
		numyr.Font = VB6.FontChangeSize(numyr.Font, fsize)
		
		For i = 0 To 12
			' Str puts a leading space before non-negative numbers; Trim removes it, so the
			' entries read "0" through "12".
			numyr.Items.Add(Trim(Str(i)))
		Next 
		startw = 1
		
		numyr.Text = "0"
		
		
		
		numgr.Left = numgr.Left * scrxa
		numgr.Top = numgr.Top * scrya
		numgr.Width = numgr.Width * scrxa
		numgr.Font = VB6.FontChangeSize(numgr.Font, fsize)
		
		For i = 0 To 12
			' These entries come from the same Trim(Str(i)) pattern, so CInt in
			' numgr_SelectedIndexChanged always gets a plain number from 0 to 12.
			numgr.Items.Add(Trim(Str(i)))
		Next 
		
		
		basename.Left = basename.Left * scrxa
		basename.Top = basename.Top * scrya
		basename.Height = basename.Height * scrya
		basename.Width = basename.Width * scrxa
		basename.Font = VB6.FontChangeSize(basename.Font, fsize)
		basename.Text = nam
		
		fileptr.Left = fileptr.Left * scrxa
		fileptr.Top = fileptr.Top * scrya
		fileptr.Height = fileptr.Height * scrya
		fileptr.Width = fileptr.Width * scrxa
		fileptr.Font = VB6.FontChangeSize(fileptr.Font, fsize)
		
		' Tab indexes start after 25 and each row takes nine in a row: delete, repeat, number,
		' description, select, speed, CPU count, Y, N. Row 0 gets 26 to 34, row 1 gets 35 to 43,
		' and row 7 ends at 97.
		j = 25
		For i = 0 To 7
			del(i).Left = del(i).Left * scrxa
			del(i).Top = del(i).Top * scrya
			del(i).Height = del(i).Height * scrya
			del(i).Width = del(i).Width * scrxa
			del(i).Font = VB6.FontChangeSize(del(i).Font, fsize)
			ToolTip1.SetToolTip(del(i), "Select or press the Enter Key to Delete Processor #" & Str(i + 1))
			j = j + 1
			del(i).TabIndex = j
			
			rep(i).Left = rep(i).Left * scrxa
			rep(i).Top = rep(i).Top * scrya
			rep(i).Height = rep(i).Height * scrya
			rep(i).Width = rep(i).Width * scrxa
			rep(i).Font = VB6.FontChangeSize(rep(i).Font, fsize)
			ToolTip1.SetToolTip(rep(i), "Select or press the Enter Key to Repeat Processor #" & Str(i + 1))
			j = j + 1
			rep(i).TabIndex = j
			
			cpunum(i).Left = cpunum(i).Left * scrxa
			cpunum(i).Top = cpunum(i).Top * scrya
			cpunum(i).Height = cpunum(i).Height * scrya
			cpunum(i).Width = cpunum(i).Width * scrxa
			cpunum(i).Font = VB6.FontChangeSize(cpunum(i).Font, fsize)
			j = j + 1
			cpunum(i).TabIndex = j
			
			CPUDESCR(i).Left = CPUDESCR(i).Left * scrxa
			CPUDESCR(i).Top = CPUDESCR(i).Top * scrya
			CPUDESCR(i).Height = CPUDESCR(i).Height * scrya
			CPUDESCR(i).Width = CPUDESCR(i).Width * scrxa
			CPUDESCR(i).Font = VB6.FontChangeSize(CPUDESCR(i).Font, fsize)
			j = j + 1
			CPUDESCR(i).TabIndex = j
			
			sel(i).Left = sel(i).Left * scrxa
			sel(i).Top = sel(i).Top * scrya
			sel(i).Height = sel(i).Height * scrya
			sel(i).Width = sel(i).Width * scrxa
			sel(i).Font = VB6.FontChangeSize(sel(i).Font, fsize)
			ToolTip1.SetToolTip(sel(i), "Select or press the Enter Key to Display Processor Table for Processor #" & Str(i + 1))
			j = j + 1
			sel(i).TabIndex = j
			
			CPUSPEED(i).Left = CPUSPEED(i).Left * scrxa
			CPUSPEED(i).Top = CPUSPEED(i).Top * scrya
			CPUSPEED(i).Height = CPUSPEED(i).Height * scrya
			CPUSPEED(i).Width = CPUSPEED(i).Width * scrxa
			CPUSPEED(i).Font = VB6.FontChangeSize(CPUSPEED(i).Font, fsize)
			j = j + 1
			CPUSPEED(i).TabIndex = j
			
			NUMCPUS(i).Left = NUMCPUS(i).Left * scrxa
			NUMCPUS(i).Top = NUMCPUS(i).Top * scrya
			NUMCPUS(i).Height = NUMCPUS(i).Height * scrya
			NUMCPUS(i).Width = NUMCPUS(i).Width * scrxa
			NUMCPUS(i).Font = VB6.FontChangeSize(NUMCPUS(i).Font, fsize)
			j = j + 1
			NUMCPUS(i).TabIndex = j
			
			HiperRB(i).Left = HiperRB(i).Left * scrxa
			HiperRB(i).Top = HiperRB(i).Top * scrya
			HiperRB(i).Height = HiperRB(i).Height * scrya
			HiperRB(i).Width = HiperRB(i).Width * scrxa
			
			' HiperY and HiperN are scaled through a twips round trip, unlike the controls above,
			' which scale pixels directly.
			HiperY(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY(i).Left) * scrxa)
			HiperY(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY(i).Top) * scrya)
			HiperY(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY(i).Height) * scrya)
			HiperY(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY(i).Width) * scrxa)
			HiperY(i).Font = VB6.FontChangeSize(HiperY(i).Font, fsize)
			j = j + 1
			HiperY(i).TabIndex = j
			
			HiperN(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN(i).Left) * scrxa)
			HiperN(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN(i).Top) * scrya)
			HiperN(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN(i).Height) * scrya)
			HiperN(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN(i).Width) * scrxa)
			HiperN(i).Font = VB6.FontChangeSize(HiperN(i).Font, fsize)
			j = j + 1
			HiperN(i).TabIndex = j
		Next i
		
		Label2.Left = Label2.Left * scrxa
		Label2.Top = Label2.Top * scrya
		Label2.Width = Label2.Width * scrxa
		
		Label3.Left = Label3.Left * scrxa
		Label3.Top = Label3.Top * scrya
		Label3.Width = Label3.Width * scrxa
		
		Label4.Left = Label4.Left * scrxa
		Label4.Top = Label4.Top * scrya
		Label4.Width = Label4.Width * scrxa
		
		Label5.Left = Label5.Left * scrxa
		Label5.Top = Label5.Top * scrya
		Label5.Width = Label5.Width * scrxa
		
	End Sub
	
	Private Sub runwizard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i, j As Integer
		
		' initialized is set only at the end of Load, so the numgr handlers skip this change;
		' numgrowv is therefore set directly on the next line.
		numgr.Text = "0"
		numgrowv = 0
		
		
		' Zeroes the 60 by 12 block of lpgrowth that starts at index 1 in both dimensions.
		For j = 1 To 60
			For i = 1 To 12
				lpgrowth(j, i) = 0
			Next 
		Next 
		
		' Row 0 always starts from the values currently on screen1s_Form, before any saved rows
		' can replace them.
		CPUDESCR(0).Text = screen1s_Form.cpudescr.Text
		CPUSPEED(0).Text = screen1s_Form.CPUSPEED.Text
		NUMCPUS(0).Text = screen1s_Form.numcpus.Text
		HiperY(0).Checked = screen1s_Form.HiperY.Checked
		HiperN(0).Checked = screen1s_Form.HiperN.Checked
		
		' Rows 1 to 7 are hidden here; the restore branch below shows them again when saved data
		' is used.
		For i = 1 To 7
			rep(i).Visible = False
			del(i).Visible = False
			sel(i).Visible = False
			cpunum(i).Visible = False
			CPUDESCR(i).Visible = False
			CPUSPEED(i).Visible = False
			NUMCPUS(i).Visible = False
			HiperRB(i).Visible = False
		Next 
		
		' Unless the saved wizard data is valid and ans is
		' Yes, start with one processor row.
		If zCPbr.rwValid = False Or ans <> vbYes Then
			numcpsel = 1
		End If
		' Keeps numcpsel in the 1 to 8 range of the control arrays, whatever value it carried in.
		If numcpsel < 1 Or numcpsel > 8 Then
			numcpsel = 1
		End If
		
		' With tabswi 0, the labels and row-number boxes are left out of tab order; any other
		' value puts them back in.
		If tabswi = 0 Then
			For i = 0 To 12
				label1(i).TabStop = False
			Next 
			For i = 0 To 7
				cpunum(i).TabStop = False
			Next 
		Else
			For i = 0 To 12
				label1(i).TabStop = True
			Next 
			For i = 0 To 7
				cpunum(i).TabStop = True
			Next 
		End If
		' When the saved data is invalid, savcpsel replaces the 1 set above and is clamped the
		' same way. When it is valid, basename is reset to nam, even if ans was not Yes.
		If zCPbr.rwValid = False Then
			numcpsel = savcpsel
			If numcpsel < 1 Or numcpsel > 8 Then
				numcpsel = 1
			End If
		Else
			basename.Text = nam
		End If
		' Delete and repeat start enabled on every row; the restore loop then disables them on
		' each restored row.
		For i = 1 To 8
			del(i - 1).Enabled = True
			rep(i - 1).Enabled = True
		Next 
		
		
		
		' Example: with valid data, ans Yes and numcpsel 3, rows 0 to 2 are filled and shown, and
		' rows 3 to 7 are hidden.
		If zCPbr.rwValid = True And ans = vbYes Then
			For i = 1 To numcpsel
				CPUDESCR(i - 1).Text = zCPbr.rw_cpuDescr(i - 1)
				CPUDESCR(i - 1).Visible = True
				' With this format, 1200 shows as "1200.00" and 0.5 as ".50", because # gives no
				' leading zero.
				CPUSPEED(i - 1).Text = VB6.Format(zCPbr.rw_cpuspeed(i - 1), "#####.00")
				CPUSPEED(i - 1).Visible = True
				NUMCPUS(i - 1).Text = zCPbr.rw_numCpus(i - 1)
				NUMCPUS(i - 1).Visible = True
				cpunum(i - 1).Text = Str(i)
				cpunum(i - 1).Visible = True
				del(i - 1).Visible = True
				del(i - 1).Enabled = False
				rep(i - 1).Visible = True
				rep(i - 1).Enabled = False
				sel(i - 1).Visible = True
				' Only an exact "Y" checks HiperY; any other stored value checks HiperN.
				If zCPbr.rw_hypthr(i - 1) = "Y" Then
					HiperY(i - 1).Checked = True
				Else
					HiperN(i - 1).Checked = True
				End If
				HiperRB(i - 1).Visible = True
			Next 
			For i = numcpsel + 1 To 8
				CPUDESCR(i - 1).Visible = False
				CPUSPEED(i - 1).Visible = False
				NUMCPUS(i - 1).Visible = False
				del(i - 1).Visible = False
				rep(i - 1).Visible = False
				cpunum(i - 1).Visible = False
				sel(i - 1).Visible = False
				HiperRB(i - 1).Visible = False
			Next 
		End If
		' From here on, the numgr handlers act on user changes.
		initialized = True
		Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click
        ' Passes a fixed help index to fieldhelp instead of using a per-field key handler.
        Dim Index As Short = 2900
        fieldhelp(Index)
    End Sub
	
    Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
        ' GetIndex maps the sender back to its position in the control array, so one handler
        ' serves all eight rows.
        Dim Index As Short = NUMCPUS.GetIndex(eventSender)
        ' OLE colors are BGR, so &HFF is red while the box has focus; Leave sets &HFF0000, which
        ' is blue.
        NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub

    Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
        Dim helptext As String
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = NUMCPUS.GetIndex(eventSender)
        ' &H70 is the F1 key code. The dialog gets three lines: the field name, a blank line, and
        ' a description.
        If KeyCode = &H70 Then


            ' Index + 1 turns the 0-based array position into the processor number the user sees.
            helptext = "Field Name =># OF CPUs (1-" & CStr(141) & ")  - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()


        End If
    End Sub
	
	Private Sub numgr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numgr.SelectedIndexChanged
		If initialized Then
            ' numgr_TextChanged also updates numgrowv; this handler covers picks from the list.
            numgrowv = CInt(numgr.Text)
        End If
	End Sub
	
    Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Leave
        Dim Index As Short = NUMCPUS.GetIndex(eventSender)
        NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub numgr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numgr.TextChanged
        Dim varnum As Integer
        If initialized Then
            ' The bounds check comes before CInt so that numbers too large for an Integer fall to
            ' -1 instead of overflowing. Text that is not numeric also gives -1.
            If IsNumeric(numgr.Text) AndAlso CDbl(numgr.Text) > Integer.MinValue AndAlso CDbl(numgr.Text) < Integer.MaxValue Then
                varnum = CInt(numgr.Text)
            Else
                varnum = -1
            End If
            ' Example: typing "15" or "abc" beeps and puts back the last good value. Str gives it
            ' a leading space, such as " 3", and that text is valid, so the TextChanged that this
            ' assignment fires accepts it and goes no further.
            If varnum < 0 Or varnum > 12 Then
                Beep()
                numgr.Text = Str(numgrowv)

            Else

                ' Only values from 0 to 12 reach numgrowv, so it always holds the last accepted
                ' count.
                numgrowv = CInt(numgr.Text)
            End If
        End If

    End Sub

    Private Sub numgr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numgr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' F1 shows help for the growth-rate count, using the same three-line layout as the other
        ' fields.
        If KeyCode = &H70 Then


            helptext = "Field Name => # of Growth Rates"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The # of different growth rates to be modeled"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()


        End If
    End Sub

    Private Sub numyr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numyr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' F1 shows help for the interval-count list filled in sizeIt.
        If KeyCode = &H70 Then


            helptext = "Field Name => # of time intervals"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The # of time intervals that will be modeled"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()


        End If
    End Sub

    Private Sub period_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles period.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' F1 shows help for the interval-type list, whose entries sizeIt adds.
        If KeyCode = &H70 Then


            helptext = "Field Name => Interval Type"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The type of time interval between growth projections"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()


        End If
    End Sub
End Class
