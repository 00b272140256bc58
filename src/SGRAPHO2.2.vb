' Lays out a chart of full-width colour bars, one per wkl entry, with a legend of workload names,
' after rescaling every control to the current screen. The load handler does four things in order:
' it sets up the plot rectangle, takes a palette from the designer colours of the wcolor swatches,
' paints each bar and legend row, and positions the lcpulab marker. The three buttons set zoutsw
' and then call Sprform. grsw is 2 while the form is loaded, and every exit path sets it back to
' 0, re-shows srunfrm2_Form and sets flagRunSimFormShown.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class sgrapho2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
	''' <summary>
	''' Each button stores its view number (0, 1 or 2) in zoutsw before calling Sprform, so the
	''' redraw sees the new choice.
	''' </summary>
	Private Sub BGEN_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles BGEN.Click
		zoutsw = 0

		Call Sprform()
	End Sub
	Private Sub BZAAP_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles BZAAP.Click
		zoutsw = 1
		Call Sprform()
	End Sub
	Private Sub BZIIP_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles BZIIP.Click
		zoutsw = 2
		Call Sprform()

	End Sub

	''' <summary>
	''' Losing focus ends the graph the same way as Return1 and closing the form do.
	''' </summary>
	Private Sub sgrapho2_Deactivate(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Deactivate

		grsw = 0
		Me.Hide()
		Me.Close()
		srunfrm2_Form.Show()
		flagRunSimFormShown = 1
	End Sub

	Private Sub sgrapho2_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
		' Static, so kz keeps its 41 names between loads; slot 0 is blank and slots 1 to i hold
		' the legend names in order.
		Static kz(40) As String
				
		Dim j As Integer
		Dim i As Integer
		Dim t As Integer
		Dim x As Integer
		Dim y As Double
		Dim yrng As Double
		
		' Designer positions and sizes are multiplied by scrxa horizontally and scrya vertically,
		' and the font is set to fsize; the same pattern repeats for each control below.
		Return1.Left = Return1.Left * scrxa
		Return1.Top = Return1.Top * scrya
		Return1.Height = Return1.Height * scrya
		Return1.Width = Return1.Width * scrxa
		Return1.Font = VB6.FontChangeSize(Return1.Font, fsize)


		BGEN.Left = BGEN.Left * scrxa
		BGEN.Top = BGEN.Top * scrya
		BGEN.Height = BGEN.Height * scrya
		BGEN.Width = BGEN.Width * scrxa
		BGEN.Font = VB6.FontChangeSize(BGEN.Font, fsize)

		BZIIP.Left = BZIIP.Left * scrxa
		BZIIP.Top = BZIIP.Top * scrya
		BZIIP.Height = BZIIP.Height * scrya
		BZIIP.Width = BZIIP.Width * scrxa
		BZIIP.Font = VB6.FontChangeSize(BZIIP.Font, fsize)

		BZAAP.Left = BZAAP.Left * scrxa
		BZAAP.Top = BZAAP.Top * scrya
		BZAAP.Height = BZAAP.Height * scrya
		BZAAP.Width = BZAAP.Width * scrxa
		BZAAP.Font = VB6.FontChangeSize(BZAAP.Font, fsize)
		' The BZAAP and BZIIP views can only be chosen when zaapsw or ziipsw is nonzero.
		If zaapsw = 0 Then
			BZAAP.Enabled = False
		Else
			BZAAP.Enabled = True
		End If

		If ziipsw = 0 Then
			BZIIP.Enabled = False
		Else
			BZIIP.Enabled = True
		End If
		
		getime.Left = getime.Left * scrxa
		getime.Top = getime.Top * scrya
		getime.Height = getime.Height * scrya
		getime.Width = getime.Width * scrxa
		getime.Font = VB6.FontChangeSize(getime.Font, fsize)

		GCPU.Left = GCPU.Left * scrxa
		GCPU.Top = GCPU.Top * scrya
		GCPU.Height = GCPU.Height * scrya
		GCPU.Width = GCPU.Width * scrxa
		GCPU.Font = VB6.FontChangeSize(GCPU.Font, fsize)

		' Plot corners in pixels, scaled by linxa and linya; at a factor of 1 the plot spans x 140
		' to 540 and y 50 to 650.
		g2x1 = 140 * linxa
		g2x2 = 540 * linxa
		g2y1 = 50 * linya
		g2y2 = 650 * linya
		
		' One tenth of the frame height: with the unscaled corners, (650 - 50 + 3) / 10 = 60.3, so
		' label 3 sits at 650 - 9 - 3 * 60.3 = 460.1.
		yrng = (g2y2 - g2y1 + 3) / 10

		For x = 0 To 10
			ylabel(x).Left = ylabel(x).Left * scrxa
			ylabel(x).Top = g2y2 - 9 - x * yrng
			ylabel(x).Height = ylabel(x).Height * scrya
			ylabel(x).Width = ylabel(x).Width * scrxa
			ylabel(x).Font = VB6.FontChangeSize(ylabel(x).Font, fsize)
		Next x

		' The end labels are pinned to fixed offsets from the frame's bottom and top edges instead
		' of the computed steps.
		ylabel(0).Top = g2y2 - 9
		ylabel(10).Top = g2y1 - 11
		For x = 0 To 1
			Label1(x).Left = Label1(x).Left * scrxa
			Label1(x).Top = Label1(x).Top * scrya
			Label1(x).Height = Label1(x).Height * scrya
			Label1(x).Width = Label1(x).Width * scrxa
			Label1(x).Font = VB6.FontChangeSize(Label1(x).Font, fsize)
		Next x
		For x = 0 To 40
			gwkl(x).Left = gwkl(x).Left * scrxa
			gwkl(x).Top = gwkl(x).Top * scrya
			gwkl(x).Height = gwkl(x).Height * scrya
			gwkl(x).Width = gwkl(x).Width * scrxa
			gwkl(x).Font = VB6.FontChangeSize(gwkl(x).Font, fsize)
		Next x
		
		For i = 0 To 40
			wcolor(i).Left = wcolor(i).Left * scrxa
			wcolor(i).Top = wcolor(i).Top * scrya
			wcolor(i).Height = wcolor(i).Height * scrya
			wcolor(i).Width = wcolor(i).Width * scrxa
			wcolor(i).Font = VB6.FontChangeSize(wcolor(i).Font, fsize)


			' Each bar starts full width with zero height, just under the plot's bottom edge.
			pcolor(i).Left = g2x1
			pcolor(i).Top = g2y2 + 1
			pcolor(i).Height = 0
			pcolor(i).Width = g2x2 - g2x1 + 1
			pcolor(i).Font = VB6.FontChangeSize(pcolor(i).Font, fsize)
			' The palette is read from the swatches here, before the loop below recolours those
			' same swatches.
			g2col(i) = System.Drawing.ColorTranslator.ToOle(wcolor(i).BackColor)
		Next i

		pcoloro.Left = g2x1
		pcoloro.Top = g2y2 + 1
		pcoloro.Height = 0
		pcoloro.Width = g2x2 - g2x1 + 1
		pcoloro.Font = VB6.FontChangeSize(pcoloro.Font, fsize)
		' The bars are drawn in front of the plot's frame gbox, which would hide them.
		pcoloro.BringToFront()

		pcolorw.Left = g2x1
		pcolorw.Top = g2y2 + 1
		pcolorw.Height = 0
		pcolorw.Width = g2x2 - g2x1 + 1
		pcolorw.Font = VB6.FontChangeSize(pcolorw.Font, fsize)
		
		' Fill entries are drawn black, and the closing "Other LPARs" legend row is yellow.
		g2colf = RGB(0, 0, 0)
		g2colo = RGB(255, 255, 0)
		
		grsw = 2

		' x counts bars, i counts legend rows and j counts palette colours used; only non-Fill
		' names advance j, so Fill entries use no palette colour.
		x = 0
		j = 0
		i = 0

		kz(0) = ""

		' Example, with wkl(0) differing from A and wkl(1..4) = A, A, Fill1, B: bars 0 and 1 get
		' g2col(0), bar 2 is black and bar 3 gets g2col(1). The legend then reads A, Fill1, B,
		' which leaves i = 3 for the "Other LPARs" row.
		For t = 1 To nas
			x = x + 1
			' VB.Left is the string function; plain Left would mean the form's position property.
			If VB.Left(wkl(t), 4) = "Fill" Then
				pcolor(x - 1).BackColor = System.Drawing.ColorTranslator.FromOle(g2colf)
				' A run of equal consecutive names shares one legend row, and each entry is
				' compared with the one before it, so wkl(0) counts as the name preceding the
				' first entry.
				If wkl(t) = wkl(t - 1) Then
				Else
					i = i + 1
					kz(i) = wkl(t)
					wcolor(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(g2colf)

					gwkl(i - 1).Text = kz(i)
				End If
			Else
				If wkl(t) = wkl(t - 1) Then
					pcolor(x - 1).BackColor = System.Drawing.ColorTranslator.FromOle(g2col(j - 1))
				Else
					j = j + 1

					i = i + 1
					kz(i) = wkl(t)
					gwkl(i - 1).Text = wkl(t)
					pcolor(x - 1).BackColor = System.Drawing.ColorTranslator.FromOle(g2col(j - 1))
					wcolor(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(g2col(j - 1))


				End If
			End If
			pcolor(x - 1).Visible = True
			pcolor(x - 1).BringToFront()
			wcolor(i - 1).Visible = True
			gwkl(i - 1).Visible = True
		Next 
		' The row right after the last name is used for the remaining LPARs.
		gwkl(i).Text = "Other LPARs"
		wcolor(i).BackColor = System.Drawing.ColorTranslator.FromOle(g2colo)

		' Unused legend rows, and bars for entries past nas up to maxnas, are hidden.
		For t = i + 1 To 40
			wcolor(t).Visible = False
			gwkl(t).Visible = False
		Next t

		For t = nas + 1 To maxnas
			pcolor(t - 1).Visible = False
		Next 
		
		' The frame lies one pixel outside the plot on each side.
		gbox.Left = g2x1 - 1
		gbox.Top = g2y1 - 1
		gbox.Height = g2y2 - g2y1 + 3
		gbox.Width = g2x2 - g2x1 + 3
		' zoutsw selects which processor counts place the marker: with NLCPU(1) = 4 and NCPU = 8
		' on the unscaled plot, y = 650 - 600 * 0.5 = 350.
		If zoutsw = 0 Then
			y = g2y2 - (g2y2 - g2y1) * (NLCPU(1) / NCPU)
		Else
			y = g2y2 - (g2y2 - g2y1) * (zNLCPU(1) / zncpu)
		End If

		lcpulab.Left = lcpulab.Left * scrxa
		' The label's top sits 10 scaled pixels above the computed y.
		lcpulab.Top = y - (10 * scrya)
		lcpulab.Height = lcpulab.Height * scrya
		lcpulab.Width = lcpulab.Width * scrxa
		lcpulab.Font = VB6.FontChangeSize(lcpulab.Font, fsize)
	End Sub

	''' <summary>
	''' This is the same exit path as Deactivate and Return1.
	''' </summary>
	Private Sub sgrapho2_FormClosed(ByVal eventSender As Object, ByVal eventArgs As FormClosedEventArgs) Handles Me.FormClosed
		grsw = 0
		Me.Hide()
		Me.Close()
		srunfrm2_Form.Show()
		flagRunSimFormShown = 1
	End Sub


	Private Sub Return1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Return1.Click
		grsw = 0
		Me.Hide()
		Me.Close()
		srunfrm2_Form.Show()
		flagRunSimFormShown = 1
	End Sub
End Class
