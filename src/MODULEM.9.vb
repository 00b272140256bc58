' Fills ff2 to ff9 with figures derived for workload i from the shared arrays, FTIME and FINTER;
' ff9 is set only for "B" workloads, and other workloads leave it at its earlier value.
Partial Module MODULEM
	
	Private Sub sprintres_sPRSUB2(ByRef i As Integer)
		ff2 = FXRTOT(i)
		ff3 = fcpuas(i) * 100 / FTIME
		ff4 = FPFTOT(i)
		' The + 1 keeps a zero FXRTOT from dividing by zero.
		ff5 = fcpuas(i) * FINTER / (FXRTOT(i) + 1)
		ff6 = FQLEN(i) / FTIME
		Dim cpuwork As Double
		' Without a positive arrival rate there is no response, so ff7 is 0.
		ff7 = 0
		If Not (FARRIV(i) <= 0) Then
			ff7 = FRESPC(i) * FINTER / (FXRTOT(i) + NQTOT(i))
		End If
		If MS(i) = "B" Then
			cpuwork = adjfmips * FLOH * (fcpuas(i) / ftermx(i) - FEINTER(i) * FTIME)
			If zaapsw = 1 And zfpath(i) > 0 And zfcpuas(i) > 0 Then cpuwork = cpuwork + adjzfmips * zfloh * (zfcpuas(i) / ftermx(i))
			If ziipsw = 1 And ifpath(i) > 0 And ifcpuas(i) > 0 Then cpuwork = cpuwork + adjifmips * ifloh * (ifcpuas(i) / ftermx(i))
			If cpuwork = 0 Then
				ff9 = 0
			Else
				ff9 = FTIME * 100 / cpuwork
			End If
		End If
	End Sub
End Module
