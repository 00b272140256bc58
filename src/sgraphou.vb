' Shows a results form whose six axis labels follow a shared vertical scale, fscale, which the
' user can double or halve. On load, every label and button is resized to the screen using the
' shared factors scrxa, scrya and linya, and its font is set to fsize. A third button, or closing
' the form, sets grsw to 0, hides this form, shows srunfrm2_Form and sets flagRunSimFormShown to
' 1. These shared variables need values before Load and the click handlers run.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class sgraphou
	Inherits System.Windows.Forms.Form
	'sgraphou.frm
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Command1 is a control array, and the index of the clicked button picks the action.
		Dim Index As Short = Command1.GetIndex(CType(eventSender, System.Windows.Forms.Button))
		Dim i As Integer
		Select Case Index
			Case 0
				' Doubling fscale from 1.5 to 3 turns the axis labels into 0.00, 3.00 and so on up
				' to 15.00.
				fscale = fscale * 2
			Case 1
				fscale = fscale * 0.5
			Case 2
				grsw = 0
				Me.Hide()
                srunfrm2_Form.Show()
				flagRunSimFormShown = 1
				' Leaving here skips the relabelling and the fgpx reset, since the form is already
				' hidden.
				Exit Sub
			' Any other index changes nothing, but the labels are still rewritten and fgpx is
			' still reset.
			Case Else
		End Select
		For i = 0 To 5
			' Label i shows fscale times i, so the top label reads five times the scale.
			ylabel(i).Text = VB6.Format(fscale * i, "####0.00")
		Next 
		' fgpx is reset to 90 times linxa after every change of scale.
		fgpx = 90 * linxa
	End Sub

    Private Sub sgraphou_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Integer
        For i = 0 To 5
            ' Positions and heights from the designer are multiplied by the screen ratios, scrxa
            ' horizontally and scrya vertically.
            LABEL1(i).Left = LABEL1(i).Left * scrxa
            LABEL1(i).Top = LABEL1(i).Top * scrya
            LABEL1(i).Height = LABEL1(i).Height * scrya
            LABEL1(i).Width = LABEL1(i).Width * scrxa
            LABEL1(i).Font = VB6.FontChangeSize(LABEL1(i).Font, fsize)
        Next i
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
        ZCPU.Left = ZCPU.Left * scrxa
        ZCPU.Top = ZCPU.Top * scrya
        ZCPU.Height = ZCPU.Height * scrya
        ZCPU.Width = ZCPU.Width * scrxa
        ZCPU.Font = VB6.FontChangeSize(ZCPU.Font, fsize)
        ICPU.Left = ICPU.Left * scrxa
        ICPU.Top = ICPU.Top * scrya
        ICPU.Height = ICPU.Height * scrya
        ICPU.Width = ICPU.Width * scrxa
        ICPU.Font = VB6.FontChangeSize(ICPU.Font, fsize)

        For i = 0 To 5
        Next i

        For i = 0 To 3
            gwkl(i).Left = gwkl(i).Left * scrxa
            ' The tops are not taken from the designer but spaced 72 units apart and scaled by
            ' linya: gwkl tops fall at 80, 152, 224 and 296, with each gresp 24 units lower.
            gwkl(i).Top = (80 + i * 72) * linya
            gwkl(i).Height = (16.8) * linya
            gwkl(i).Width = gwkl(i).Width * scrxa
            gwkl(i).Font = VB6.FontChangeSize(gwkl(i).Font, fsize)
            gresp(i).Left = gresp(i).Left * scrxa
            gresp(i).Top = (104 + i * 72) * linya
            gresp(i).Height = (17) * linya
            gresp(i).Width = gresp(i).Width * scrxa
            gresp(i).Font = VB6.FontChangeSize(gresp(i).Font, fsize)
        Next i
        For i = 0 To 5
            ylabel(i).Left = ylabel(i).Left * scrxa
            ' The tops step up by 125 units, from 645 for label 0 to 20 for label 5, so label 0
            ' sits lowest.
            ylabel(i).Top = (645 - 125 * i) * linya
            ylabel(i).Height = 37 * linya
            ylabel(i).Width = ylabel(i).Width * scrxa
            ylabel(i).Font = VB6.FontChangeSize(ylabel(i).Font, fsize)
        Next i

        For i = 0 To 2
            Command1(i).Left = Command1(i).Left * scrxa
            Command1(i).Top = Command1(i).Top * scrya
            Command1(i).Height = Command1(i).Height * scrya
            Command1(i).Width = Command1(i).Width * scrxa
            Command1(i).Font = VB6.FontChangeSize(Command1(i).Font, fsize)
        Next i
	End Sub
	
	
	''' <summary>
	''' Closing the window returns to srunfrm2_Form just as button 2 does.
	''' </summary>
	Private Sub sgraphou_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		grsw = 0
		Me.Hide()
        srunfrm2_Form.Show()
		flagRunSimFormShown = 1
	End Sub
    
End Class
