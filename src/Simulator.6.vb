' Saves the model's current inputs to file number 1 and runs one time step of CPU allocation for a
' single index in each of three parallel sets: the plain names, the z-prefixed names and the
' i-prefixed names. writeout writes a fixed sequence of comma-delimited records and then closes
' the file, so the caller must already have opened file 1. The three proc routines use the same
' formula. Each one takes demand from its own set's remaining-capacity counter and adds it to
' running totals, so the order in which callers step through the indexes decides which index is
' served first when capacity runs short.
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.PowerPacks

Partial Module Simulator
    Sub writeout()
        Dim j As Integer
        PrintLine(1, "Version 03")
        WriteLine(1, title, cpu, FTOTIM, FINTER, FRPINT, fmips, NCPU, nas, FPFSRV, FESRV, nlpars)

        For j = 1 To nas
            WriteLine(1, wkl(j), fprty(j), FPATH(j), FARRIV(j), FIOR(j), FPFR(j), FIOSRV(j), FERATE(j), ftermx(j), MS(j))
        Next

        For j = 1 To mlpars
            WriteLine(1, lpname(j), NLCPU(j), NWTS(j), FLMIPS(j), capsw(j))
        Next

        WriteLine(1, FLPAROH)
        WriteLine(1, zaapsw, ZCPU, zfmips, zncpu, znlpars)
        WriteLine(1, zcross, zhonor)
        ' The count is raised to at least 1, so one row is written even when znlpars is 0. This
        ' keeps the record count for this block from dropping to zero.
        zmlpars = znlpars
        If zmlpars = 0 Then zmlpars = 1
        For j = 1 To nas
            WriteLine(1, zfpath(j))
        Next

        For j = 1 To zmlpars
            WriteLine(1, zlpname(j), zNLCPU(j), zNWTS(j), zFLMIPS(j), zcapsw(j))
        Next

        WriteLine(1, zFLPAROH)
        WriteLine(1, ziipsw, ICPU, ifmips, incpu, inlpars)
        WriteLine(1, ihonor)
        imlpars = inlpars
        If imlpars = 0 Then imlpars = 1
        For j = 1 To nas
            WriteLine(1, ifpath(j))
        Next

        For j = 1 To imlpars
            WriteLine(1, ilpname(j), iNLCPU(j), iNWTS(j), iFLMIPS(j), icapsw(j))
        Next

        WriteLine(1, iFLPAROH)
        WriteLine(1, hypthr, zAAPonzIIP)
        FileClose(1)
        ' CHGSW is cleared only after every record has been written and the file has been closed.
        CHGSW = 0
    End Sub

    Sub proclpar(ByRef lparindex As Integer)
        Dim cpudem, ratio As Double
        ' A zero target gets no CPU. Returning here also prevents a division by zero in the ratio
        ' below.
        If FLMIPS(lparindex) = 0.0# Then
            Return
        End If
        ' On the first step there is no history, and FTIME - 1 would be zero, so demand is just
        ' the target divided by adjfmips.
        If FTIME = 1.0# Then
            cpudem = FLMIPS(lparindex) / adjfmips
        Else
            If capsw(lparindex) = "Y" Then
                If lpcounter > 1.0# Then
                    ' A capped index skips this step when its average share so far is more than
                    ' 0.01 above lpfwt. For example, with NCPU=4, FTIME=11 and flcputot=12, the
                    ' share is 12/40=0.3, which is greater than 0.25+0.01, so nothing is added.
                    If flcputot(lparindex) / (NCPU * (FTIME - 1.0#)) > lpfwt(lparindex) + 0.01 Then
                        Exit Sub
                    End If
                End If
            End If
            ' The ratio is delivered CPU against target. With FLMIPS=100, adjfmips=50, FTIME=3 and
            ' flcputot=4, the ratio is 1 and demand is 2. With flcputot=2, the ratio is 0.5 and
            ' demand is 4, so an index that is behind asks for more. A ratio of 0 or less falls
            ' back to the base demand.
            ratio = flcputot(lparindex) * adjfmips / (FTIME - 1.0#) / FLMIPS(lparindex)
            If ratio <= 0.0# Then
                cpudem = FLMIPS(lparindex) / adjfmips
            Else
                cpudem = FLMIPS(lparindex) / (adjfmips * ratio)
            End If
            If cpudem < 0.0# Then cpudem = 0.0#
        End If

        ' Demand is limited first by the index's own NLCPU and then by the capacity left in the
        ' pool, so the pool is never overdrawn.
        If cpudem > NLCPU(lparindex) Then cpudem = NLCPU(lparindex)
        If cpudem > FCPULEFT Then cpudem = FCPULEFT
        fcputot += cpudem
        flcputot(lparindex) = flcputot(lparindex) + cpudem
        FCPULEFT -= cpudem
        If FCPULEFT < 0.0# Then FCPULEFT = 0.0#
    End Sub


    ''' <summary>
    ''' Same logic for the z set. It uses zNCPU, adjzfmips and zFCPULEFT, but shares FTIME and
    ''' lpcounter with the plain set.
    ''' </summary>
    Sub zproclpar(ByRef zlparindex As Integer)
        Dim zcpudem, zratio As Double
        If zFLMIPS(zlparindex) = 0.0# Then
            Return
        End If
        If FTIME = 1.0# Then
            zcpudem = zFLMIPS(zlparindex) / adjzfmips
        Else
            If zcapsw(zlparindex) = "Y" Then
                If lpcounter > 1.0# Then
                    If zflcputot(zlparindex) / (zNCPU * (FTIME - 1.0#)) > zlpfwt(zlparindex) + 0.01 Then
                        Exit Sub
                    End If
                End If
            End If
            zratio = zflcputot(zlparindex) * adjzfmips / (FTIME - 1.0#) / zFLMIPS(zlparindex)
            If zratio <= 0.0# Then
                zcpudem = zFLMIPS(zlparindex) / adjzfmips
            Else
                zcpudem = zFLMIPS(zlparindex) / (adjzfmips * zratio)
            End If
            If zcpudem < 0.0# Then zcpudem = 0
        End If
        If zcpudem > zNLCPU(zlparindex) Then zcpudem = zNLCPU(zlparindex)
        If zcpudem > zFCPULEFT Then zcpudem = zFCPULEFT
        zfcputot += zcpudem
        zflcputot(zlparindex) = zflcputot(zlparindex) + zcpudem
        zFCPULEFT = zFCPULEFT - zcpudem
        If zFCPULEFT < 0.0# Then zFCPULEFT = 0.0#
    End Sub

    ''' <summary>
    ''' Same logic for the i set. Its cap test divides by incpu, and it draws from iFCPULEFT.
    ''' </summary>
    Sub iproclpar(ByRef ilparindex As Integer)
        Dim icpudem, iratio As Double
        If iFLMIPS(ilparindex) = 0.0# Then
            Return
        End If
        If FTIME = 1.0# Then
            icpudem = iFLMIPS(ilparindex) / adjifmips
        Else
            If icapsw(ilparindex) = "Y" Then
                If lpcounter > 1.0# Then
                    If iflcputot(ilparindex) / (incpu * (FTIME - 1.0#)) > ilpfwt(ilparindex) + 0.01 Then
                        Exit Sub
                    End If
                End If
            End If
            iratio = iflcputot(ilparindex) * adjifmips / (FTIME - 1.0#) / iFLMIPS(ilparindex)
            If iratio <= 0.0# Then
                icpudem = iFLMIPS(ilparindex) / adjifmips
            Else
                icpudem = iFLMIPS(ilparindex) / (adjifmips * iratio)
            End If
            If icpudem < 0.0# Then icpudem = 0.0#
        End If
        If icpudem > iNLCPU(ilparindex) Then icpudem = iNLCPU(ilparindex)
        If icpudem > iFCPULEFT Then icpudem = iFCPULEFT
        ifcputot += icpudem
        iflcputot(ilparindex) = iflcputot(ilparindex) + icpudem
        iFCPULEFT = iFCPULEFT - icpudem
        If iFCPULEFT < 0.0# Then iFCPULEFT = 0.0#
    End Sub

End Module
