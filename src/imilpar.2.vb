' Lets the user view and edit LP entries fifteen rows at a time, copying between the row controls
' and the shared idlpname, idlcpu, idlpwt, idlpmips, idlpcap and dlpihonor arrays. On load it can
' merge the z arrays into these arrays, then fills the rows from entry 1 through sfillimilpar.
' sgetimilpar writes the visible rows back, and the back, OK and cancel handlers call it before
' paging or closing. sizeIt scales the layout once and is skipped after Load sets initialized.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class imilpar
	Inherits System.Windows.Forms.Form
	'this form allow the user to add a LP to the system

	Public Property indexv() As Integer
		Get
			indexv = indexI
		End Get
		Set
			indexI = Value
		End Set
	End Property

	''' <summary>
	''' Wraps showProcI; when True, Load makes procnum and its caption label visible.
	''' </summary>
	Public Property showProcV() As Boolean
		Get
			showProcV = showProcI
		End Get
		Set
			showProcI = Value
		End Set
	End Property

	''' <summary>
	''' Wraps zAAPonzIIPCheckedI; when True, Load merges the z arrays into the i arrays before
	''' filling the rows.
	''' </summary>
	Public Property zAAPonzIIPCheckedV() As Boolean
		Get
			zAAPonzIIPCheckedV = zAAPonzIIPCheckedI
		End Get
		Set
			zAAPonzIIPCheckedI = Value
		End Set
	End Property

	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		Dim n As Integer
		Dim i As Integer
		' The current page is saved first, so edits are not lost whether or not the page moves
		' back.
		sgetimilpar(zAAPonzIIPCB.Checked)

		'check counter
		n = LPNUM(0).Text

		' LPNUM(0) holds the entry number of the first row, so going back one page subtracts 15.
		' If the first row shows 16, this gives 1 and the rows refill from entry 1. If it shows 1,
		' this gives -14, so the form beeps and stays on the first page.
		n = n - 15
		If n < 1 Then
			Beep()
		Else
			sfillimilpar((n))
		End If
	End Sub

	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
		' Sets the cancel flag and closes this form along with milpar and srunfrm2_Form. It also
		' clears flagRunSimFormShown. The rows are not saved.
		cancelsw = 1
		Me.Close()
		milpar.Close()
		srunfrm2_Form.Close()
		flagRunSimFormShown = 0
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Saves the shown rows before closing.
		sgetimilpar(zAAPonzIIPCB.Checked)
		Me.Close()
	End Sub

	Public Sub sgetimilpar(ByVal isChecked As Boolean)
		Dim k As Integer
		Dim j As Integer
		Dim i As Integer
		Dim n As Integer

		' Option Strict Off lets these text and CheckState values convert implicitly into the
		' stored fields.
		iDLPAROH = lpohper.Text
		zAAPonzIIP = zAAPonzIIPCB.CheckState

		' Row r (zero-based) is written to entry n + r, where n is the number in the first row. If
		' the first row shows 16, row 2 goes to entry 18.
		n = LPNUM(0).Text
		For i = 1 To 15
			' Hidden rows mark the end of the list, so saving stops at the first hidden row.
			If LPNUM(i - 1).Visible = False Then Exit Sub
			idlpname(n) = lpnm(i - 1).Text
			idlcpu(n) = LCPUNUM(i - 1).Text
			' The LCPU count is capped at incpu, and the text box is rewritten so the user sees
			' the capped value.
			If idlcpu(n) > incpu Then
				idlcpu(n) = incpu
				LCPUNUM(i - 1).Text = Str(incpu)
			End If
			idlpwt(n) = lpwt(i - 1).Text
			idlpmips(n) = LPMIPS(i - 1).Text
			' Option1 stores "Y" in idlpcap and any other choice stores "N". Option5 likewise
			' stores 1 or 0 in dlpihonor.
			If Option1(i - 1).Checked Then
				idlpcap(n) = "Y"
			Else
				idlpcap(n) = "N"
			End If

			If Option5(i - 1).Checked Then
				dlpihonor(n) = 1
			Else
				dlpihonor(n) = 0
			End If
			n = n + 1
		Next

	End Sub

	Public Sub sizeIt()

		' Each call multiplies the current sizes, so a second run would scale twice. The
		' initialized guard keeps it to one.
		If initialized = True Then Exit Sub
		Dim i As Integer
		Dim j As Integer
		Dim n As Integer
		For i = 0 To 10
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next
		procnum.Left = procnum.Left * scrxa
		procnum.Top = procnum.Top * scrya
		procnum.Height = procnum.Height * scrya
		procnum.Width = procnum.Width * scrxa
		procnum.Font = VB6.FontChangeSize(procnum.Font, fsize)
		lpohper.Left = lpohper.Left * scrxa
		lpohper.Top = lpohper.Top * scrya
		lpohper.Height = lpohper.Height * scrya
		lpohper.Width = lpohper.Width * scrxa
		lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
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
		Cancel.Left = Cancel.Left * scrxa
		Cancel.Top = Cancel.Top * scrya
		Cancel.Height = Cancel.Height * scrya
		Cancel.Width = Cancel.Width * scrxa
		Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)

		zAAPonzIIPCB.Left = zAAPonzIIPCB.Left * scrxa
		zAAPonzIIPCB.Top = zAAPonzIIPCB.Top * scrya
		zAAPonzIIPCB.Height = zAAPonzIIPCB.Height * scrya
		zAAPonzIIPCB.Width = zAAPonzIIPCB.Width * scrxa
		zAAPonzIIPCB.Font = VB6.FontChangeSize(zAAPonzIIPCB.Font, fsize)

		' Tab order is numbered from 17, with nine controls per row: LPNUM, lpnm, LCPUNUM, lpwt,
		' LPMIPS, Option1, Option2, Option5 and Option6. Row 0 gets 17 to 25 and row 1 starts at
		' 26. The Picture containers get no tab index.
		n = 16
		For i = 0 To 14
			LPNUM(i).Left = LPNUM(i).Left * scrxa
			LPNUM(i).Top = LPNUM(i).Top * scrya
			LPNUM(i).Height = LPNUM(i).Height * scrya
			LPNUM(i).Width = LPNUM(i).Width * scrxa
			LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
			n = n + 1
			LPNUM(i).TabIndex = n
			lpnm(i).Left = lpnm(i).Left * scrxa
			lpnm(i).Top = lpnm(i).Top * scrya
			lpnm(i).Height = lpnm(i).Height * scrya
			lpnm(i).Width = lpnm(i).Width * scrxa
			lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
			n = n + 1
			lpnm(i).TabIndex = n
			LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
			LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
			LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
			LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
			LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, fsize)
			n = n + 1
			LCPUNUM(i).TabIndex = n
			lpwt(i).Left = lpwt(i).Left * scrxa
			lpwt(i).Top = lpwt(i).Top * scrya
			lpwt(i).Height = lpwt(i).Height * scrya
			lpwt(i).Width = lpwt(i).Width * scrxa
			lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, fsize)
			n = n + 1
			lpwt(i).TabIndex = n
			LPMIPS(i).Left = LPMIPS(i).Left * scrxa
			LPMIPS(i).Top = LPMIPS(i).Top * scrya
			LPMIPS(i).Height = LPMIPS(i).Height * scrya
			LPMIPS(i).Width = LPMIPS(i).Width * scrxa
			LPMIPS(i).Font = VB6.FontChangeSize(LPMIPS(i).Font, fsize)
			n = n + 1
			LPMIPS(i).TabIndex = n
			Picture1(i).Left = Picture1(i).Left * scrxa
			Picture1(i).Top = Picture1(i).Top * scrya
			Picture1(i).Height = Picture1(i).Height * scrya
			Picture1(i).Width = Picture1(i).Width * scrxa
			Picture1(i).Font = VB6.FontChangeSize(Picture1(i).Font, fsize)
			' Option buttons are converted to twips, scaled and then converted back to pixels.
			Option1(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Left) * scrxa)
			Option1(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Top) * scrya)
			Option1(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Height) * scrya)
			Option1(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Width) * scrxa)
			Option1(i).Font = VB6.FontChangeSize(Option1(i).Font, fsize)
			n = n + 1
			Option1(i).TabIndex = n
			Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
			Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
			Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
			Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
			Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
			n = n + 1
			Option2(i).TabIndex = n
			Picture3(i).Left = Picture3(i).Left * scrxa
			Picture3(i).Top = Picture3(i).Top * scrya
			Picture3(i).Height = Picture3(i).Height * scrya
			Picture3(i).Width = Picture3(i).Width * scrxa
			Picture3(i).Font = VB6.FontChangeSize(Picture3(i).Font, fsize)
			Option5(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(i).Left) * scrxa)
			Option5(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(i).Top) * scrya)
			Option5(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(i).Height) * scrya)
			Option5(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(i).Width) * scrxa)
			Option5(i).Font = VB6.FontChangeSize(Option5(i).Font, fsize)
			n = n + 1
			Option5(i).TabIndex = n
			Option6(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(i).Left) * scrxa)
			Option6(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(i).Top) * scrya)
			Option6(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(i).Height) * scrya)
			Option6(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(i).Width) * scrxa)
			Option6(i).Font = VB6.FontChangeSize(Option6(i).Font, fsize)
			n = n + 1
			Option6(i).TabIndex = n
		Next

		' Next_Renamed and back are scaled in the same twips round trip as the option buttons.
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
	End Sub


	Private Sub imilpar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim j As Integer
		Dim i As Integer
		' When tabswi is 0, the labels and the number and name columns are skipped by Tab. Any
		' other value makes them tab stops.
		If tabswi = 0 Then
			For i = 0 To 10
				label1(i).TabStop = False
			Next
			For i = 0 To 14
				LPNUM(i).TabStop = False
				lpnm(i).TabStop = False
			Next
			lcpunm.TabStop = False
			lcpspeed.TabStop = False
			lcpnums.TabStop = False
			procnum.TabStop = False
		Else
			For i = 0 To 10
				label1(i).TabStop = True
			Next
			For i = 0 To 14
				LPNUM(i).TabStop = True
				lpnm(i).TabStop = True
			Next
			lcpunm.TabStop = True
			lcpspeed.TabStop = True
			lcpnums.TabStop = True
			procnum.TabStop = True
		End If

		If zAAPonzIIPCheckedV = True Then
			' Each z entry is matched by name against the i entries. On a match, its MIPS are
			' added to that entry.
			For j = 1 To zmlpars
				For i = 1 To imlpars
					If idlpname(i) = zdlpname(j) Then
						idlpmips(i) = idlpmips(i) + zdlpmips(j)
						Exit For
					End If
				Next i
				' If no name matched, the loop ends with i = imlpars + 1, so the z entry is
				' appended there and imlpars grows. For example, with imlpars = 3 and no match,
				' the entry becomes entry 4 and imlpars becomes 4.
				If i > imlpars Then
					imlpars = i
					idlpname(i) = zdlpname(j)
					idlcpu(i) = zdlcpu(j)
					idlpwt(i) = zdlpwt(j)
					dlpihonor(i) = dlpzhonor(j)
					idlpcap(i) = zdlpcap(j)
					idlpmips(i) = zdlpmips(j)
				End If
			Next j
		End If

		procnum.Text = Str(indexv)
		' The processor label and number are only made visible here and are never hidden.
		If showProcV = True Then
			label1(1).Visible = True
			procnum.Visible = True
		End If
		'next section sets info about the individual LP but if no record start from scratch
		sfillimilpar(1)
		' Once this is set, sizeIt returns without scaling.
		initialized = True
	End Sub
End Class
