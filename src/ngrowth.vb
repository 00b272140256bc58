Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class ngrowth
	Inherits System.Windows.Forms.Form

	' The rates being edited, by LPAR and growth rate #, in percent. They go into lpgrowth only on
	' OK, so Cancel leaves the model's rates as they were.
	Private grwork(60, 12) As Double
	Private growswI As Integer
	Private numgrowthI As Integer

	Public Property growswV() As Integer
		Get
			Return growswI
		End Get
		Set(value As Integer)
			growswI = value
		End Set
	End Property
	''' <summary>
	''' The number of growth rate columns shown, 0 to 12. Set it before the form loads.
	''' </summary>
	Public Property numgrowthV() As Integer
		Get
			Return numgrowthI
		End Get
		Set(value As Integer)
			numgrowthI = value
		End Set
	End Property

	''' <summary>
	''' Positions and sizes are multiplied in place, so each further call scales them again. Call it
	''' once per form instance.
	''' </summary>
	Public Sub sizeIt()
		Dim i, k As Short
		Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Height) * scrya)
		Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Width) * scrxa)
		' The wait cursor set here is reset at the end of Load.
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		For i = 0 To 2
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next i
		For k = 0 To 11
			grhead(k).Left = grhead(k).Left * scrxa
			grhead(k).Top = grhead(k).Top * scrya
			grhead(k).Height = grhead(k).Height * scrya
			grhead(k).Width = grhead(k).Width * scrxa
			grhead(k).Font = VB6.FontChangeSize(grhead(k).Font, fsize)
		Next k
		' Row i holds LPNUM(i), lpnm(i) and the twelve rate boxes grate(i * 12) to grate(i * 12 + 11).
		For i = 0 To 14
			LPNUM(i).Left = LPNUM(i).Left * scrxa
			LPNUM(i).Top = LPNUM(i).Top * scrya
			LPNUM(i).Height = LPNUM(i).Height * scrya
			LPNUM(i).Width = LPNUM(i).Width * scrxa
			LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
			lpnm(i).Left = lpnm(i).Left * scrxa
			lpnm(i).Top = lpnm(i).Top * scrya
			lpnm(i).Height = lpnm(i).Height * scrya
			lpnm(i).Width = lpnm(i).Width * scrxa
			lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
			For k = 0 To 11
				grate(i * 12 + k).Left = grate(i * 12 + k).Left * scrxa
				grate(i * 12 + k).Top = grate(i * 12 + k).Top * scrya
				grate(i * 12 + k).Height = grate(i * 12 + k).Height * scrya
				grate(i * 12 + k).Width = grate(i * 12 + k).Width * scrxa
				grate(i * 12 + k).Font = VB6.FontChangeSize(grate(i * 12 + k).Font, fsize)
			Next k
		Next i
		OK.Left = OK.Left * scrxa
		OK.Top = OK.Top * scrya
		OK.Height = OK.Height * scrya
		OK.Width = OK.Width * scrxa
		OK.Font = VB6.FontChangeSize(OK.Font, fsize)
		cancel.Left = cancel.Left * scrxa
		cancel.Top = cancel.Top * scrya
		cancel.Height = cancel.Height * scrya
		cancel.Width = cancel.Width * scrxa
		cancel.Font = VB6.FontChangeSize(cancel.Font, fsize)
		NextButton.Left = NextButton.Left * scrxa
		NextButton.Top = NextButton.Top * scrya
		NextButton.Height = NextButton.Height * scrya
		NextButton.Width = NextButton.Width * scrxa
		NextButton.Font = VB6.FontChangeSize(NextButton.Font, fsize)
		back.Left = back.Left * scrxa
		back.Top = back.Top * scrya
		back.Height = back.Height * scrya
		back.Width = back.Width * scrxa
		back.Font = VB6.FontChangeSize(back.Font, fsize)
	End Sub

	Private Sub ngrowth_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i, k As Integer
		For i = 1 To mlpars
			For k = 1 To 12
				grwork(i, k) = lpgrowth(i, k)
			Next k
		Next i
		' One column per growth rate being modeled; with numgrowthV 0 no column shows.
		For k = 1 To 12
			grhead(k - 1).Visible = k <= numgrowthI
		Next k
		' With tabswi 0 the caption boxes and LPAR numbers leave the tab order.
		If tabswi = 0 Then
			For i = 0 To 2
				label1(i).TabStop = False
			Next i
			For i = 0 To 14
				LPNUM(i).TabStop = False
			Next i
		Else
			For i = 0 To 2
				label1(i).TabStop = True
			Next i
			For i = 0 To 14
				LPNUM(i).TabStop = True
			Next i
		End If
		sfillgrowth(startw) 'fills 15 lines of lpar growth rates
		Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	''' <summary>
	''' Shows LPARs startw to startw + 14 (as far as mlpars) and their rates for growth rates 1 to
	''' numgrowthV; rows and columns past those are hidden.
	''' </summary>
	Sub sfillgrowth(ByRef startw As Integer)
		Dim i, j, k As Integer
		j = startw - 1
		For i = 1 To 15
			j = j + 1
			If j > mlpars Then Exit For
			LPNUM(i - 1).Text = Trim(Str(j))
			lpnm(i - 1).Text = lpname(j)
			LPNUM(i - 1).Visible = True
			lpnm(i - 1).Visible = True
			For k = 1 To 12
				grate((i - 1) * 12 + k - 1).Text = VB6.Format(grwork(j, k), "##0.00")
				grate((i - 1) * 12 + k - 1).Visible = k <= numgrowthI
			Next k
		Next i
		' After an Exit For, i is the first unfilled row, so it and the rows below are hidden.
		For i = i To 15
			LPNUM(i - 1).Visible = False
			lpnm(i - 1).Visible = False
			For k = 1 To 12
				grate((i - 1) * 12 + k - 1).Visible = False
			Next k
		Next i
		' Paging appears only past 15 LPARs, which is one full page.
		If mlpars < 16 Then
			NextButton.Visible = False
			back.Visible = False
		Else
			NextButton.Visible = True
			back.Visible = True
		End If
	End Sub

	''' <summary>
	''' Copies the rates of the page shown back into the working rates. Row 0's LPAR number gives
	''' the first LPAR of the page.
	''' </summary>
	Sub sgetgrowth()
		Dim i, j, k As Integer
		j = CInt(LPNUM(0).Text)
		For i = 1 To 15
			If j > mlpars Then Exit Sub
			For k = 1 To numgrowthI
				grwork(j, k) = Val(grate((i - 1) * 12 + k - 1).Text)
			Next k
			j = j + 1
		Next i
	End Sub

	Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
		sgetgrowth()
		Dim j As Integer = CInt(LPNUM(0).Text) - 15
		If j < 1 Then
			Beep()
			Exit Sub
		End If
		sfillgrowth(j)
	End Sub

	Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
		sgetgrowth()
		Dim j As Integer = CInt(LPNUM(0).Text) + 15
		If j > mlpars Then
			Beep()
			Exit Sub
		End If
		sfillgrowth(j)
	End Sub

	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Dim j, k As Integer
		sgetgrowth()
		For j = 1 To mlpars
			For k = 1 To numgrowthI
				lpgrowth(j, k) = grwork(j, k)
			Next k
		Next j
		' Closing ends ShowDialog without disposing the form; on Mono, ending it with Hide would
		' leave the other windows disabled.
		Me.Close()
	End Sub

	Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		Me.Close()
	End Sub
End Class
