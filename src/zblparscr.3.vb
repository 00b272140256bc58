' Copies each form row, stopping at the first hidden LPNUM box, into parallel arrays indexed from
' the first LPNUM value, capping CPU counts at zncpu.
Partial Friend Class zblparscr
    Inherits System.Windows.Forms.Form

	Sub sgetzblpscr()
		
		Dim j As Integer
		Dim Kntr As Integer
		Dim N As Integer
		' Saved and restored at the end, undoing any change to CHGSW made while the routine runs.
		j = CHGSW
		
		zFLPAROH = CDbl(lpohper.Text)
		Kntr = CInt(LPNUM(0).Text)
		For N = 1 To 15
			If LPNUM(N - 1).Visible = False Then Exit For
			zNLCPU(Kntr) = CDbl(LCPUNUM(N - 1).Text)
			
			If zNLCPU(Kntr) > zncpu Then
				zNLCPU(Kntr) = zncpu
				LCPUNUM(N - 1).Text = Str(zncpu)
			End If
			zNWTS(Kntr) = CInt(lpwt(N - 1).Text)
			
			zFLMIPS(Kntr) = CDbl(LPMIPS(N - 1).Text)
			
			If Option1(N - 1).Checked = True Then
				zcapsw(Kntr) = "Y"
			Else
				zcapsw(Kntr) = "N"
			End If
			
			zlpname(Kntr) = lpnm(N - 1).Text
			Kntr = Kntr + 1
		Next N
		
		CHGSW = j
		
	End Sub
End Class
