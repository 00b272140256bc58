' Shows a paged list of entries, fifteen rows per page, filled from the shared arrays lpname,
' NLCPU, NWTS and capsw, with header fields copied from shared values. Load sets mlpars, may
' recompute NLCPU, sets tab stops from tabswi, fills the first page through sfilllpwiz(1), and
' checks one option in each of the two option pairs. sizeIt rescales every control by scrxa and
' scrya, sets the font size to fsize and fixes the tab order. Back reads the first shown entry
' number and refills from fifteen earlier. mlpars is shared by Load, sfilllpwiz and paging.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class lparwiz
	Inherits System.Windows.Forms.Form

	Public WithEvents NextButton As System.Windows.Forms.Button

	''' <summary>
	''' Wraps basezaapI, which Load reads: 1 checks opt1, any other value checks opt2.
	''' </summary>
	Public Property basezaap() As Integer
		Get
			Return basezaapI
		End Get
		Set(value As Integer)
			basezaapI = value
		End Set
	End Property
	''' <summary>
	''' Wraps baseziipI, which Load reads: 1 checks opt3, any other value checks opt4.
	''' </summary>
	Public Property baseziip() As Integer
		Get
			Return baseziipI
		End Get
		Set(value As Integer)
			baseziipI = value
		End Set
	End Property

	''' <summary>
	''' sgetlpwiz runs before the page changes, so it sees the rows as currently shown.
	''' </summary>
	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		sgetlpwiz()
		Dim i As Short
		' Row 0 always holds the first entry of the page, so its number text gives the page start.
		i = LPNUM(0).Text
		' A page starting at 16 goes back to 1; a page starting at 1 gives -14, so it beeps and
		' stays put.
		i = i - 15 'up 15
		If i < 1 Then
			Beep()
			Return
		End If
		'sID Is BACK
		sfilllpwiz(i)

	End Sub

	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
		' wizswi is cleared before closing.
		wizswi = 0
		Me.Close()
	End Sub
	''' <summary>
	''' Every control's left and width are multiplied by scrxa, its top and height by scrya, and its
	''' font is set to size fsize, so calling this twice scales twice.
	''' </summary>
	Public Sub sizeIt()
		Dim i, xc As Short
		For i = 0 To 10
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next i
		lcpu.Left = lcpu.Left * scrxa
		lcpu.Top = lcpu.Top * scrya
		lcpu.Height = lcpu.Height * scrya
		lcpu.Width = lcpu.Width * scrxa
		lcpu.Font = VB6.FontChangeSize(lcpu.Font, fsize)
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
		pict1.Left = pict1.Left * scrxa
		pict1.Top = pict1.Top * scrya
		pict1.Height = pict1.Height * scrya
		pict1.Width = pict1.Width * scrxa
		pict1.Font = VB6.FontChangeSize(pict1.Font, fsize)
		' These controls are scaled through twips and back; the conversion is linear, so the
		' result matches direct pixel scaling apart from rounding.
		opt1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt1.Left) * scrxa)
		opt1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt1.Top) * scrya)
		opt1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt1.Height) * scrya)
		opt1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt1.Width) * scrxa)
		opt1.Font = VB6.FontChangeSize(opt1.Font, fsize)
		opt2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt2.Left) * scrxa)
		opt2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt2.Top) * scrya)
		opt2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt2.Height) * scrya)
		opt2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt2.Width) * scrxa)
		opt2.Font = VB6.FontChangeSize(opt2.Font, fsize)
		pict2.Left = pict2.Left * scrxa
		pict2.Top = pict2.Top * scrya
		pict2.Height = pict2.Height * scrya
		pict2.Width = pict2.Width * scrxa
		pict2.Font = VB6.FontChangeSize(pict2.Font, fsize)
		opt3.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt3.Left) * scrxa)
		opt3.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt3.Top) * scrya)
		opt3.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt3.Height) * scrya)
		opt3.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt3.Width) * scrxa)
		opt3.Font = VB6.FontChangeSize(opt3.Font, fsize)
		opt4.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt4.Left) * scrxa)
		opt4.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt4.Top) * scrya)
		opt4.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(opt4.Height) * scrya)
		opt4.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(opt4.Width) * scrxa)
		opt4.Font = VB6.FontChangeSize(opt4.Font, fsize)
		lcpunm.Left = lcpunm.Left * scrxa
		lcpunm.Top = lcpunm.Top * scrya
		lcpunm.Height = lcpunm.Height * scrya
		lcpunm.Width = lcpunm.Width * scrxa
		lcpunm.Font = VB6.FontChangeSize(lcpunm.Font, fsize)
		lcpspeed.Left = lcpspeed.Left * scrxa
		lcpspeed.Top = lcpspeed.Top * scrya
		lcpspeed.Height = lcpspeed.Height * scrya
		lcpspeed.Width = lcpspeed.Width * scrxa
		lcpspeed.Font = VB6.FontChangeSize(lcpspeed.Font, fsize)
		lcpnums.Left = lcpnums.Left * scrxa
		lcpnums.Top = lcpnums.Top * scrya
		lcpnums.Height = lcpnums.Height * scrya
		lcpnums.Width = lcpnums.Width * scrxa
		lcpnums.Font = VB6.FontChangeSize(lcpnums.Font, fsize)
		OK.Left = OK.Left * scrxa
		OK.Top = OK.Top * scrya
		OK.Height = OK.Height * scrya
		OK.Width = OK.Width * scrxa
		OK.Font = VB6.FontChangeSize(OK.Font, fsize)
		Cancel.Left = Cancel.Left * scrxa
		Cancel.Top = Cancel.Top * scrya
		Cancel.Height = Cancel.Height * scrya
		Cancel.Width = Cancel.Width * scrxa
		Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)
		help.Left = help.Left * scrxa
		help.Top = help.Top * scrya
		help.Height = help.Height * scrya
		help.Width = help.Width * scrxa
		help.Font = VB6.FontChangeSize(help.Font, fsize)
		NextButton.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(NextButton.Left) * scrxa)
		NextButton.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(NextButton.Top) * scrya)
		NextButton.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(NextButton.Height) * scrya)
		NextButton.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(NextButton.Width) * scrxa)
		NextButton.Font = VB6.FontChangeSize(NextButton.Font, fsize)
		back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Left) * scrxa)
		back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Top) * scrya)
		back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Height) * scrya)
		back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Width) * scrxa)
		back.Font = VB6.FontChangeSize(back.Font, fsize)
		' Each row takes six tab indexes in the order LPNUM, lpnm, LCPUNUM, lpwt, Option1,
		' Option2: row 0 gets 20 to 25, row 1 gets 26 to 31, row 14 gets 104 to 109. Picture1 gets
		' none.
		xc = 19
		'NOTE:::::TAB SETTINGS must keep tjaese assignments
		For i = 0 To 14
			LPNUM(i).Left = LPNUM(i).Left * scrxa
			LPNUM(i).Top = LPNUM(i).Top * scrya
			LPNUM(i).Height = LPNUM(i).Height * scrya
			LPNUM(i).Width = LPNUM(i).Width * scrxa
			LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
			xc = xc + 1
			LPNUM(i).TabIndex = xc
			lpnm(i).Left = lpnm(i).Left * scrxa
			lpnm(i).Top = lpnm(i).Top * scrya
			lpnm(i).Height = lpnm(i).Height * scrya
			lpnm(i).Width = lpnm(i).Width * scrxa
			lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
			xc = xc + 1
			lpnm(i).TabIndex = xc
			LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
			LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
			LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
			LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
			LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, fsize)
			xc = xc + 1
			LCPUNUM(i).TabIndex = xc
			lpwt(i).Left = lpwt(i).Left * scrxa
			lpwt(i).Top = lpwt(i).Top * scrya
			lpwt(i).Height = lpwt(i).Height * scrya
			lpwt(i).Width = lpwt(i).Width * scrxa
			lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, fsize)
			xc = xc + 1
			lpwt(i).TabIndex = xc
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
			xc = xc + 1
			Option1(i).TabIndex = xc
			Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
			Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
			Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
			Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
			Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
			xc = xc + 1
			Option2(i).TabIndex = xc
		Next i
	End Sub
	Private Sub lparwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Integer
		lcpunm.Text = cpu
		lcpspeed.Text = CStr(fmips)
		lcpnums.Text = CStr(NCPU)
		lcpu.Text = Str(icpuz)
		' Forcing at least 1 means sfilllpwiz shows one row even when nlpars is zero.
		mlpars = nlpars
		If mlpars = 0 Then mlpars = 1
		lpohper.Text = VB6.Format(FLPAROH, "##0") 'fmt percent
		'-set sequence so lpar cpu # is filled down on lpar reporting order
		If Not (zCPbr.rwValid And ans = MsgBoxResult.Yes) Then
			For i = 1 To mlpars
				NLCPU(i) = NCPU * lpadjust(i)
				If NLCPU(i) > NCPU Then NLCPU(i) = NCPU
			Next i
		End If
		' With tabswi 0, the header labels, row number fields and header value fields are left out
		' of the tab order.
		If tabswi = 0 Then
			For i = 0 To 9
				label1(i).TabStop = False
			Next i
			For i = 0 To 14
				LPNUM(i).TabStop = False
			Next i
			lcpu.TabStop = False
			lcpunm.TabStop = False
			lcpspeed.TabStop = False
			lcpnums.TabStop = False
		Else
			For i = 0 To 9
				label1(i).TabStop = True
			Next i
			For i = 0 To 14
				LPNUM(i).TabStop = True
			Next i
			lcpu.TabStop = True
			lcpunm.TabStop = True
			lcpspeed.TabStop = True
			lcpnums.TabStop = True
		End If
		sfilllpwiz(1) 'fills 15 lines of lpar info
		' Both members of each pair are set, so exactly one is checked whatever the designer
		' state.
		If basezaapI = 1 Then ' this sequence prevents two getting requested
			opt1.Checked = True
			opt2.Checked = False
		Else
			opt1.Checked = False
			opt2.Checked = True
		End If
		If baseziipI = 1 Then ' this sequence prevents two getting requested
			opt3.Checked = True
			opt4.Checked = False
		Else
			opt3.Checked = False
			opt4.Checked = True
		End If
		' initialized becomes True only after the rows and options are filled.
		initialized = True
	End Sub
	''' <summary>
	''' startw is the 1-based entry number for row 0; rows 0 to 14 show entries startw to startw+14,
	''' stopping after mlpars.
	''' </summary>
	Public Sub sfilllpwiz(ByRef startw As Integer)
		Dim i, nrow, j As Integer
		If mlpars = 0 Then mlpars = 1
		j = startw - 1
		For i = 1 To 15
			j = j + 1
			If j > mlpars Then Exit For
			LPNUM(i - 1).Text = Trim(Str(j))
			lpnm(i - 1).Text = lpname(j)
			LCPUNUM(i - 1).Text = VB6.Format(NLCPU(j), "#0.00")
			lpwt(i - 1).Text = VB6.Format(NWTS(j), "####0.0")
			' "Y" checks Option1; any other value, including empty, checks Option2.
			If capsw(j) = "Y" Then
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
		' i continues from the fill loop: with mlpars 20 and startw 16, entries 16 to 20 fill rows
		' 0 to 4, Exit For leaves i at 6, and rows 5 to 14 are hidden. If all fifteen rows were
		' filled, i is 16 and nothing is hidden.
		For i = i To 15
			LPNUM(i - 1).Visible = False
			LCPUNUM(i - 1).Visible = False
			lpnm(i - 1).Visible = False
			lpwt(i - 1).Visible = False
			Picture1(i - 1).Visible = False
			Option1(i - 1).Visible = False
			Option2(i - 1).Visible = False
		Next i
		' With 15 or fewer entries everything fits on one page, so both paging buttons are hidden.
		If mlpars < 16 Then
			NextButton.Visible = False
			back.Visible = False
		Else
			' nrow counts the rows on this page, so the buttons sit just under the last shown name
			' field: mlpars 20 and startw 16 give nrow 5, placing them under lpnm(4).
			nrow = mlpars - startw + 1
			If nrow > 15 Then nrow = 15
			NextButton.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(nrow - 1).Top) + VB6.PixelsToTwipsY(lpnm(nrow - 1).Height))
			back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(nrow - 1).Top) + VB6.PixelsToTwipsY(lpnm(nrow - 1).Height))
			NextButton.Visible = True
			back.Visible = True
			' The first page disables Back; a page whose last row reaches mlpars disables Next, as
			' 16+14 = 30 >= 20 does.
			If startw = 1 Then
				NextButton.Enabled = True
				back.Enabled = False
			ElseIf startw + 14 >= mlpars Then
				NextButton.Enabled = False
				back.Enabled = True
			Else
				NextButton.Enabled = True
				back.Enabled = True
			End If
		End If
	End Sub
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		' Opens help under the key "WIZ LPAR".
		cathelp("WIZ LPAR")
	End Sub
	Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
		Dim tempstring As String
		Dim KeyCode As Short = eventArgs.KeyCode
		' Dividing KeyData by &H10000 leaves the modifier bits: Shift 1, Ctrl 2, Alt 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		' F1 adds a field name, a blank line and a description to fieldhlp.helpbox, then shows
		' fieldhlp modally.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			tempstring = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
			fieldhlp.helpbox.Items.Add(tempstring)

			tempstring = " "
			fieldhlp.helpbox.Items.Add(tempstring)
			tempstring = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add(tempstring)

			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
		Dim tempstring As String
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		' Same F1 help pattern, for the speed field.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			tempstring = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add(tempstring)

			tempstring = " "
			fieldhlp.helpbox.Items.Add(tempstring)
			tempstring = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add(tempstring)

			fieldhlp.ShowDialog()
		End If
	End Sub
	Private Sub lcpu_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpu.KeyDown
		Dim tempstring As String
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		' Same F1 help pattern, for the CPU number field.
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			tempstring = "Field Name =>CPU #"
			fieldhlp.helpbox.Items.Add(tempstring)

			tempstring = " "
			fieldhlp.helpbox.Items.Add(tempstring)
			tempstring = "Description => The # assigned to this processor"
			fieldhlp.helpbox.Items.Add(tempstring)

			fieldhlp.ShowDialog()
		End If
	End Sub
End Class
