' Simulates a partitioned processor complex in discrete ticks of length FINTER and records how
' much processor time each workload gets. runsim first checks the workloads and turns LPAR weights
' into shares. It then converts path lengths into CPU demand per tick and loops over ftimex. Each
' tick admits arrivals, advances page-fault and I/O waits, reorders LPARs by use against share,
' and hands out the general, z and i pool capacity to LPAR 1's workloads in priority order. In
' calibration mode (cswi=1) path lengths are rescaled toward targets and the run restarts at
' recalib1 until every workload is within tolerance. Input errors go to sim1error, which sets
' errsw=9 and mstop=1.
Partial Module Simulator
    ''' <summary>
    ''' Takes no parameters and returns nothing; every input and result lives in module-level arrays
    ''' and scalars, so callers read outcomes such as fcputot, fcpuas, FXRTOT, FRESPC, errsw and
    ''' endtime after it returns.
    ''' </summary>
    Sub runsim()
        Dim ntypes As Integer
        Dim relcpum2, relcpum As Double
        Dim numchk As Integer
        Dim errhead As String
        Dim a, b, m, i, ii, jj, xx, i1, mt As Integer
        Dim nowa, ka, prtynow, qpos, lki, li1now, lknq As Integer
        Dim jb, chkcntr, chkint, frpcntr As Integer
        Dim toosoon, ztoosoon, itoosoon As Integer
        Dim counterz, counteri, couterz, couteri, zwkldctr, iwkldctr As Integer
        Dim lpint, zzlpint, zilpint As Integer
        Dim lpnow, nowlp, nowz, nowzp, nowi, nowip, nowlp3 As Integer
        Dim incllcpumt As Integer
        Dim ftimex As Integer
        Dim flcpu(), zflcpu(), iflcpu() As Double
        Dim relcput, relcpu, irelcpu As Double
        Dim ms1, CPLAST, fint, tfxnint, lptp As Double
        Dim tcpu, tzcpu, ticpu, pcpu, zpcpu, ipcpu As Double
        Dim PTEMP2, PTEMP3 As Double
        Dim x, fr, enwayeff, enwayeffx As Double
        Dim ff4, ff5 As Double
        Dim xijk, ept, fpatht, ftim, fllcpumt, icpc2 As Double
        Dim lpitrtocentry As Double

        ' The z and i rates fall back to the general rate when their pool is off, so later
        ' divisions by adjzfmips and adjifmips stay defined and zcpratio and icpratio start at 1.
        adjfmips = fmips
        If zaapsw = 1 Then
            adjzfmips = zfmips
        Else
            adjzfmips = fmips
        End If
        If ziipsw = 1 Then
            adjifmips = ifmips
        Else
            adjifmips = fmips
        End If
        ' Overhead factors stay at 1 throughout this routine, so the per-tick demand conversions
        ' below divide by the rates alone.
        FLOH = 1.0#
        zfloh = 1.0#
        ifloh = 1.0#
        ' Validation pass over every workload; each failure sets errhead and jumps to sim1error,
        ' so nothing after this loop runs with bad input.
        For a = 1 To nas Step 1
            ' The first character of MS is the transaction type; an ASCII digit (48 to 57) marks a
            ' linked workload, which is rejected.
            numchk = Asc(MS(a))
            If numchk > 47 And numchk < 58 Then
                errhead = "Linked Workloads Are Not Supported In This Release Of Performance Modeler!"
                GoTo sim1error
            End If
            ' A workload needs demand on at least one pool; all three path lengths at zero would
            ' leave it nothing to consume.
            If (FPATH(a) = 0 And zfpath(a) = 0 And ifpath(a) = 0) Then
                errhead = "  Path Length cannot be 0!    "
                GoTo sim1error
            End If
            ' Warns when the arrival rate exceeds 0.85/FINTER; with FINTER = 0.001 the limit is
            ' 850. Cancel (MsgBox result 2) sets errsw=9 and returns without the error screen.
            If MS(a) <> "B" And FARRIV(a) > (0.85 / FINTER) Then
                screen2s.WindowState = FormWindowState.Maximized
                ans = MsgBox("Arrival Rate for Workload # " + Str(a) + " is greater than 85% of Maximum Rate Model can Achieve! Press OK to Continue or Cancel to Quit this Run.", _
                             MsgBoxStyle.OkCancel, "Warning")
                If ans = 2 Then
                    errsw = 9
                    Exit Sub
                End If
            End If
            If MS(a) = "B" Then
                ' Batch concurrency ftermx must lie in 1..399; it is split below into bmplint
                ' whole slots plus a fractional part, and slots up to bmplint+1 are used.
                If (ftermx(a) > 399) Then
                    errhead = "# of Concurrent Batch Jobs for Workload # " + Str(a) + " cannot exceed 399!"
                    GoTo sim1error
                End If
                If (ftermx(a) <= 0) Then
                    errhead = "# of Concurrent Batch Jobs for Workload # " + Str(a) + " must be greater than 0!"
                    GoTo sim1error
                End If
            Else
                ' For non-batch types fterms caps the queue length NQTOT; zero or negative means
                ' the 400 maximum.
                If (fterms(a) > 400) Then
                    errhead = "# of Terminals cannot exceed 400!"
                    GoTo sim1error
                End If
                If (fterms(a) <= 0) Then
                    fterms(a) = 400
                End If
            End If
            ' LNK is cleared, so the page-fault code for types other than M, B and S indexes
            ' FPFDELAY and PFLNK at 0.
            LNK(a) = 0
            ' 66 is "B", whose arrival rate is cleared because batch work is driven by
            ' concurrency. 77 "M" and 83 "S" are accepted, and any other leading character is
            ' rejected.
            Select Case Asc(MS(a))
                Case 66
                    FARRIV(a) = 0
                Case 77, 83
                Case 48 To 57
                    errhead = "Trans Type '" + MS(a) + "' for Workload # " + _
                              Format(a, "##") + " is no longer supported!"
                    GoTo sim1error
                Case Else
                    errhead = "Trans Type '" + MS(a) + "' for Workload # " + _
                              Format(a, "##") + " Illegal!"
                    GoTo sim1error
            End Select
        Next a
        'RULE FOR AAP ON IIP TO MOVE ALL AAP-ELIGIBLE WORK (EXCLUDING REDIRECTED WORK) ONTO IIP 
        If zAAPonzIIP = 1 Then
            ' Moves every workload's z path length onto the i pool and zeroes the z demand, so the
            ' z allocation phase is skipped for all of them.
            For ii = 0 To nas Step 1
                ifpath(ii) = ifpath(ii) + zfpath(ii)
                zfpath(ii) = 0
            Next ii

            ' For each z LPAR (from index 2), finds the i LPAR with the same name and moves its
            ' zFLMIPS there. GoTo exitloop2 leaves the inner loop with jj at the match.
            For ii = 2 To znlpars Step 1
                For jj = 2 To inlpars Step 1
                    If ilpname(jj) = zlpname(ii) Then
                        iFLMIPS(jj) = iFLMIPS(jj) + zFLMIPS(ii)
                        zFLMIPS(ii) = 0
                        GoTo exitloop2
                    End If
                Next jj
exitloop2:
                ' jj equals inlpars+1 only when the For ran to completion without a match; then
                ' the z MIPS are added to the general LPAR of the same name instead, and zFLMIPS
                ' is left as is.
                If jj = inlpars + 1 Then
                    For jj = 2 To nlpars Step 1
                        If lpname(jj) = zlpname(ii) Then
                            FLMIPS(jj) = FLMIPS(jj) + zFLMIPS(ii)
                            GoTo exitloop3
                        End If
                    Next jj
                End If
exitloop3:
            Next ii
        End If

        FSHRMT = 0.0#
        ' Normalises weights into shares that sum to 1; weights 30 and 70 give lpfwt 0.3 and 0.7.
        ' Logical CPU counts below 1 are raised to 1 first.
        For a = 1 To nlpars Step 1
            If NLCPU(a) <= 0 Then NLCPU(a) = 1
            FSHRMT = FSHRMT + NWTS(a)
        Next a
        For a = 1 To nlpars Step 1
            lpfwt(a) = NWTS(a) / FSHRMT
        Next a

        ' The same normalisation for z LPARs, done only when the z pool is on; FSHRMT is reused as
        ' the running sum.
        If zaapsw = 1 Then
            FSHRMT = 0.0#
            For a = 1 To znlpars Step 1
                FSHRMT = FSHRMT + zNWTS(a)
            Next a
            For a = 1 To znlpars Step 1
                zlpfwt(a) = zNWTS(a) / FSHRMT
            Next a
        End If

        ' The same normalisation for i LPARs when the i pool is on.
        If ziipsw = 1 Then
            FSHRMT = 0.0#
            For a = 1 To inlpars Step 1
                FSHRMT = FSHRMT + iNWTS(a)
            Next a
            For a = 1 To inlpars Step 1
                ilpfwt(a) = iNWTS(a) / FSHRMT
            Next a
        End If

        ' Index 1 is the modelled LPAR, so from 2 upward the other LPARs' MIPS are clipped to
        ' their logical CPUs times fmips and, if capped, to share × fmips × NCPU. FLMIPS 500,
        ' fmips 100 and 4 logical CPUs give 400. A cap at share 0.3 with NCPU 10 cuts this to 300.
        ' The sum relcput is added to the busy totals every tick at dontcheck.
        ReDim flcpu(60)
        ReDim zflcpu(60)
        ReDim iflcpu(60)
        relcput = 0.0#
        For a = 2 To nlpars Step 1
            flcpu(a) = FLMIPS(a)
            If flcpu(a) > (fmips * NLCPU(a)) Then flcpu(a) = fmips * NLCPU(a)
            If capsw(a) = "Y" Then
                If flcpu(a) > (lpfwt(a) * fmips * NCPU) Then flcpu(a) = lpfwt(a) * fmips * NCPU
            End If
            relcput = relcput + flcpu(a)
        Next a
        relcpu = 0.0#
        ' The same clipping for the z pool, summed into relcpu.
        For a = 2 To znlpars Step 1
            zflcpu(a) = zFLMIPS(a)
            If zflcpu(a) > (zfmips * zNLCPU(a)) Then zflcpu(a) = zfmips * zNLCPU(a)
            If zcapsw(a) = "Y" Then
                If zflcpu(a) > (zlpfwt(a) * zfmips * zncpu) Then zflcpu(a) = zlpfwt(a) * zfmips * zncpu
            End If
            relcpu = relcpu + zflcpu(a)
        Next a
        irelcpu = 0.0#
        ' The same clipping for the i pool, summed into irelcpu.
        For a = 2 To inlpars Step 1
            iflcpu(a) = iFLMIPS(a)
            If iflcpu(a) > (ifmips * iNLCPU(a)) Then iflcpu(a) = ifmips * iNLCPU(a)
            If icapsw(a) = "Y" Then
                If iflcpu(a) > (ilpfwt(a) * ifmips * incpu) Then iflcpu(a) = ilpfwt(a) * ifmips * incpu
            End If
            irelcpu = irelcpu + iflcpu(a)
        Next a

        ' NLCPUx, zNLCPUx and iNLCPUx are the logical CPUs LPAR 1 may use per tick; the
        ' hyperthreading logic below can change them.
        NLCPUx = NLCPU(1)
        zNLCPUx = zNLCPU(1)
        iNLCPUx = iNLCPU(1)

        ' efprty starts each run as a copy of the configured priorities before the workloads are
        ' sorted.
        For a = 1 To nas Step 1
            efprty(a) = fprty(a)
        Next a
        sortwkl(ntypes)

        ' NLCPU1 is the upper bound for LPAR 1's logical CPUs, raised to at least 1; with no LPARs
        ' defined the whole machine (NCPU) is used.
        NLCPU1 = NLCPU(1)
        If NLCPU1 <= 0 Then NLCPU1 = 1
        If nlpars = 0 Then NLCPU1 = NCPU
        numcals = 0

        ' The z and i bounds have no floor of 1; the busy calculations in the tick loop run only
        ' when they are above 0.
        zNLCPU1 = zNLCPU(1)
        If znlpars = 0 Then zNLCPU1 = zncpu
        zoutsw = 0

        iNLCPU1 = iNLCPU(1)
        If inlpars = 0 Then iNLCPU1 = incpu

' Calibration restarts land here, so everything below is reset on each pass while the rescaled
' path lengths and numcals carry over.
recalib1:
        For a = 1 To NCPU
            CPUSW(a) = 0
        Next a

        LASSCNT = 0
        jb = 0
        FASSIGN = 0
        ' Per-workload reset; FCORRECT columns 1 to 3 hold the arrival, path-length and page-fault
        ' correction ratios refreshed every 1000 ticks.
        For a = 1 To nas Step 1
            deci(a) = 0
            decig(a) = 0
            decz(a) = 0
            deczg(a) = 0
            zfcorrect(a) = 1.0#
            ifcorrect(a) = 1.0#
            For b = 1 To 3 Step 1
                FCORRECT(a, b) = 1.0#
            Next b
            FLAST(a) = 0
            FLASP(a) = 0
            FPFTM(a) = 0
            nq(a) = 0
            FQLEN(a) = 0
            fcpuas(a) = 0
            FXRTOT(a) = 0
            FPFTOT(a) = 0
            zfcpuas(a) = 0
            ifcpuas(a) = 0
            FRESPC(a) = 0
            'adjust for unadjusted workloads
            ms1 = FPATH(a)
            ' Turns path length into CPU ticks per transaction; a zero general path becomes 0.001
            ' so every workload has some general-phase work. FPATH 2 with adjfmips 100 gives FCPUR
            ' 0.02.
            If ms1 = 0 Then ms1 = 0.001
            FCPUR(a) = ms1 / (FLOH * adjfmips)
            ' The z and i demands are also divided by the general rate here; the pool ratios
            ' zcpratio and icpratio convert between units later.
            If zfpath(a) > 0 Then
                zfcpur(a) = zfpath(a) / (FLOH * adjfmips)
            Else
                zfcpur(a) = 0
            End If
            If ifpath(a) > 0 Then
                ifcpur(a) = ifpath(a) / (FLOH * adjfmips)
            Else
                ifcpur(a) = 0
            End If
            ' A batch workload with FERATE set spreads that external time over its concurrent
            ' jobs: FEINTER = FERATE × FESRV / ftermx.
            If (MS(a) = "B" And FERATE(a) <> 0) Then
                FEINTER(a) = (FERATE(a) * FESRV) / ftermx(a)
            Else
                'standard TP workload
                If MS(a) = "B" Then
                    ftermx(a) = ftermx(a)
                    ' Splits fractional concurrency: ftermx 2.4 gives bmplint 2 and bmplfr 40, the
                    ' percentage of ticks that run a third job.
                    bmplint(a) = Int(ftermx(a))
                    bmplfr(a) = 100 * (ftermx(a) - bmplint(a))
                End If
                FEINTER(a) = 0
                ' Workloads with no arrival rate skip FETIME; the others get FERATE × FESRV
                ' divided by their arrival rate.
                If FARRIV(a) = 0 Then
                    Continue For
                Else
                    FETIME(a) = FERATE(a) * FESRV / FARRIV(a)
                End If
            End If
        Next a

        For a = 1 To nas
            NP(a) = 0
            NQTOT(a) = 0
        Next a
        FTIME = 0
        PFSWITCH = 0
        For a = 1 To nas Step 1
            ' Converts durations to tick counts: I/O time FIOSRV/FINTER, and inverse paging and
            ' arrival rates. PFSWITCH turns on the page-fault phase when any workload has a paging
            ' rate.
            FIOTIME(a) = FIOSRV(a) / FINTER
            If FPFR(a) = 0 Then
            Else
                PFSWITCH = 1
                FK1(a) = 1 / (FPFR(a) * FINTER)
            End If
            If FARRIV(a) = 0 Then
            Else
                'K2 Formula
                FK2(a) = 1 / (FARRIV(a) * FINTER)
            End If
            ' Batch slots 1..bmplint+1 start with fresh service, full availability and state 0, so
            ' the extra fractional slot is ready when batcntr admits it.
            If MS(a) = "B" Then
                For b = 1 To bmplint(a) + 1
                    FSRUMT(a, b) = newserv(a)
                    FAVAILMT(a, b) = 1
                    NSTATEMT(a, b) = 0
                Next b
            Else
                ' For transactional types, CPLAST is ticks of CPU plus external time per
                ' transaction, and FIOCP splits it into FIOR+1 CPU bursts between I/Os. CPLAST 10
                ' with FIOR 4 gives bursts of 2.
                CPLAST = (FCPUR(a) + FETIME(a)) / FINTER
                FIOCP(a) = CPLAST / (FIOR(a) + 1)
            End If
        Next a

        grsw = 0
        ' fint is the page-fault service time in ticks, fxnint the run length in ticks, and
        ' fstimex the wall-clock start used for endtime.
        fint = FPFSRV / FINTER
        frpcntr = 0
        fxnint = FTOTIM / FINTER
        fstimex = DateAndTime.Timer
        FPCPU = 0

        fcplast = 0
        For a = 1 To zncpu
            ZCPUSW(a) = 0
            zfcput(a) = 0
        Next a

        PTEMP2 = 0
        For a = 1 To incpu
            iCPUSW(a) = 0
            ifcput(a) = 0
        Next a
        PTEMP3 = 0
        TIMINTC = 0
        ' The z and i buttons are enabled only for pools that are switched on.
        If zaapsw = 0 Then
            srunfrm2_Form.zAAPButton.Enabled = False
        Else
            srunfrm2_Form.zAAPButton.Enabled = True
        End If
        If ziipsw = 0 Then
            srunfrm2_Form.zIIPButton.Enabled = False
        Else
            srunfrm2_Form.zIIPButton.Enabled = True
        End If

        decsw = 0
        srunfrm2_Form.progress.Minimum = 0
        ' In calibration mode the loop is sized to one interval plus one tick; TIMINTC reaches
        ' tfxnint on tick tfxnint+1, so the calibration check can fire on the last pass.
        If cswi = 1 Then
            tfxnint = fcint / FINTER
            srunfrm2_Form.progress.Maximum = tfxnint
            fxnint = tfxnint + 1
        Else
            srunfrm2_Form.progress.Maximum = fxnint
        End If
        srunfrm2_Form.realTimeUsed.Text = ""
        srunfrm2_Form.simulationTime.Text = ""
        srunfrm2_Form.physicalCPU.Text = ""
        srunfrm2_Form.modelLCPU.Text = ""
        srunfrm2_Form.modelPCPU.Text = ""
        ' Shows only the file name after the last backslash of nam.
        srunfrm2_Form.fileName.Text = nam.Substring(nam.LastIndexOf("\") + 1)
        ' The run form is shown once, tracked by flagRunSimFormShown, and not in a minimised run.
        If minrun = 0 Then
            If flagRunSimFormShown = 0 Then
                srunfrm2_Form.Show()
                flagRunSimFormShown = 1
            End If
        End If


        batcntr = 0
        mstop = 0
        chkcntr = 0
        ' chkint is the number of ticks between efficiency and priority refreshes, half a time
        ' unit; FINTER 0.001 gives 500 ticks.
        chkint = 0.5 / FINTER
        '******************* PARAMETERIZE LPCOUNTER ************************
        lpcounter = 0
        ' lptp is the number of ticks between LPAR reorderings (one time unit), never below 1 so
        ' reordering happens at least every other tick.
        lptp = 1 / FINTER
        If lptp < 1 Then lptp = 1
        '******************* LINE BELOW PART OF ABOVE *****************************
        For a = 1 To nlpars Step 1
            fextramips(a) = 0
            lporder(a) = a
            flcputot(a) = 0
            flcputot(a) = 0
        Next a
        For a = 1 To znlpars Step 1
            zfextramips(a) = 0
            zlporder(a) = a
            zflcputot(a) = 0
            zflcputot(a) = 0
        Next a
        For a = 1 To inlpars Step 1
            ifextramips(a) = 0
            ilporder(a) = a
            iflcputot(a) = 0
            iflcputot(a) = 0
        Next a
        ' The busy totals come in two forms: the plain one includes other LPARs' background use,
        ' while the m form counts only what this routine hands to LPAR 1.
        fcputot = 0
        fcputotm = 0
        zfcputot = 0
        zfcputotm = 0
        ifcputot = 0
        ifcputotm = 0
        counterz = 0
        counteri = 0
        runstopsw = 0
        For a = 1 To nas Step 1
            totnew(a) = 0
            ztotnew(a) = 0
            itotnew(a) = 0
        Next a
        For a = 1 To nas Step 1
            totpl(a) = 0
            ztotpl(a) = 0
            itotpl(a) = 0
        Next a
        couterz = 0
        couteri = 0
        zwkldctr = 0
        iwkldctr = 0
        ' The ratios convert remaining service between general and specialty units and stay 1
        ' until the tick loop recomputes them.
        zcpratio = 1.0#
        icpratio = 1.0#
        tcpu = 0
        pcpu = 0
        tzcpu = 0
        zpcpu = 0
        ticpu = 0
        ipcpu = 0
        ' Main tick loop. DoEvents keeps the form responsive, and runsw = 1 ends the run at
        ' endrun.
        For ftimex = 1 To fxnint Step 1
            System.Windows.Forms.Application.DoEvents()
            If runsw = 1 Then GoTo endrun
            FTIME = FTIME + 1
            ' tcpu counts allocation passes, so pcpu is the average number of passes per tick,
            ' used by the LPAR 1 cap test.
            pcpu = tcpu / FTIME
            ' ITBUSY is the i pool's busy percent and IMLBUSY is LPAR 1's busy percent on its own
            ' logical CPUs. Both are clamped to 99.99 so 100 minus either is never 0. ITBUSY 80
            ' and IMLBUSY 90 give itogtarget 0.5/10 = 0.05.
            If ziipsw = 1 And iNLCPU1 > 0 Then
                ipcpu = ticpu / FTIME
                icpratio = adjfmips / adjifmips
                ITBUSY = 100 * ifcputot / (incpu * FTIME)
                If ITBUSY >= 100 Then ITBUSY = 99.99
                IMLBUSY = 100 * ifcputotm / (incpu * FTIME)
                IMLBUSY = IMLBUSY * incpu / iNLCPU1
                If IMLBUSY >= 100 Then IMLBUSY = 99.99
                If IMLBUSY > ITBUSY Then
                    itogtarget = 0.5 / (100 - IMLBUSY)
                Else
                    itogtarget = 0.5 / (100 - ITBUSY)
                End If
            End If
            ' The same busy figures for the z pool, with numerator 0.1; zcpratio converts
            ' general-unit service into z units.
            If zaapsw = 1 And zNLCPU1 > 0 Then
                zpcpu = tzcpu / FTIME
                zcpratio = adjfmips / adjzfmips
                ZTBUSY = 100 * zfcputot / (zncpu * FTIME)
                If ZTBUSY >= 100 Then ZTBUSY = 99.99
                ZMLBUSY = 100 * zfcputotm / (zncpu * FTIME)
                ZMLBUSY = ZMLBUSY * zncpu / zNLCPU1
                If ZMLBUSY >= 100 Then ZMLBUSY = 99.99
                If ZMLBUSY > ZTBUSY Then
                    ztogtarget = 0.1 / (100 - ZMLBUSY)
                Else
                    ztogtarget = 0.1 / (100 - ZTBUSY)
                End If
            End If
            chkcntr = chkcntr + 1
            ' Every chkint ticks the workloads are re-sorted and their priorities reshuffled, and
            ' the effective MIPS are recomputed from the busy level.
            If chkcntr > chkint Then
                chkcntr = 0
                sortwkl(ntypes)  'SORT INCLUDES: "CALL SHFLPRTY(NTYPES)'
                shflprty(ntypes)
                FPCPU = 100 * fcputot / (NCPU * FTIME)
                If FPCPU > 100 Then FPCPU = 100
                ' If the efficiency table has fewer entries than NCPU, only the overhead factor
                ' applies.
                If nwayeff.Length < NCPU Then
                    adjfmips = (FLOH * fmips)
                Else
                    enwayeff = nwayeff(NCPU)
                    ' x is the number of busy CPUs scaled to the 90% reference, and efficiency is
                    ' interpolated between nwayeff(Int x) and the next entry. NCPU 4 at 45% busy
                    ' gives x = 2 and rate fmips × eff(2)/eff(4); at x = 2.5 the rate uses eff(2)
                    ' − 0.5 × (eff(2) − eff(3)).
                    x = (NCPU * FPCPU / 90)  '90 % is reference point for efficiency estimates
                    If x < 1 Then x = 1
                    fr = x - Int(x)
                    ' Past the end of the table the last usable entry is used without
                    ' interpolation.
                    If Int(x) + 1 > nwayeff.Length Then
                        enwayeffx = nwayeff(Int(x))
                    Else
                        enwayeffx = nwayeff(Int(x)) - fr * (nwayeff(Int(x)) - nwayeff(Int(x) + 1))
                    End If
                    adjfmips = FLOH * fmips * enwayeffx / enwayeff
                End If
                ' Per-tick demands are recomputed with the new rate, so the next transactions get
                ' service sized to the current efficiency.
                For a = 1 To nas Step 1
                    ms1 = FPATH(a)
                    If ms1 = 0 Then ms1 = 0.001
                    FCPUR(a) = ms1 / adjfmips
                    zfcpur(a) = zfpath(a) / (FLOH * adjfmips)
                    ifcpur(a) = ifpath(a) / (FLOH * adjfmips)

                Next a
                ' The same efficiency scaling for the z pool, with its own CPU count and busy
                ' percent; a table shorter than zncpu leaves only the overhead factor.
                If zaapsw = 1 Then
                    PTEMP2 = 100 * zfcputot / (zncpu * FTIME)
                    If PTEMP2 > 100 Then PTEMP2 = 100
                    If zncpu > nwayeff.Length Then
                        adjzfmips = zfloh * zfmips
                    Else
                        enwayeff = nwayeff(zncpu)
                        x = zncpu * PTEMP2 / 90
                        If x < 1 Then x = 1
                        fr = x - Int(x)
                        If Int(x) + 1 > nwayeff.Length Then
                            enwayeffx = nwayeff(Int(x))
                        Else
                            enwayeffx = nwayeff(Int(x)) - fr * (nwayeff(Int(x)) - nwayeff(Int(x) + 1))
                        End If
                        adjzfmips = zfloh * zfmips * enwayeffx / enwayeff
                    End If
                Else
                    adjzfmips = adjfmips
                End If
                ' The same efficiency scaling for the i pool.
                If ziipsw = 1 Then
                    PTEMP3 = 100 * ifcputot / (incpu * FTIME)
                    If PTEMP3 > 100 Then PTEMP3 = 100
                    If incpu > nwayeff.Length Then
                        adjifmips = ifloh * ifmips
                    Else
                        enwayeff = nwayeff(incpu)
                        x = incpu * PTEMP3 / 90
                        If x < 1 Then x = 1
                        fr = x - Int(x)
                        If Int(x) + 1 > nwayeff.Length Then
                            enwayeffx = nwayeff(Int(x))
                        Else
                            enwayeffx = nwayeff(Int(x)) - fr * (nwayeff(Int(x)) - nwayeff(Int(x) + 1))
                        End If
                        adjifmips = ifloh * ifmips * enwayeffx / enwayeff
                    End If
                Else
                    adjifmips = adjfmips
                End If
            End If
            ' Each tick starts with one unit of capacity per physical CPU in each pool;
            ' allocations below draw it down.
            FCPULEFT = NCPU
            zFCPULEFT = zncpu
            iFCPULEFT = incpu

            If cswi = 0 Then GoTo nostopm

            ' Calibration checkpoint every fcint time units. Each workload's achieved CPU percent
            ' is compared with its target, in priority order.
            If (TIMINTC * FINTER >= fcint) Then
                TIMINTC = 0.0#
                fdiffmax = 0
                zfdiffmax = 0
                ifdiffmax = 0
                toosoon = 0
                ztoosoon = 0
                itoosoon = 0
                prtynow = 999
                For i = 1 To nas Step 1
                    a = prtyptr(i)
                    ' ff3 is this workload's share of elapsed ticks as a percent; a miss beyond
                    ' fmaxd clears calibsw and sets toosoon so another pass follows.
                    ff3 = (fcpuas(a) * 100 / FTIME)
                    FDIFFABS = Math.Abs(ff3 - fctarg(a))
                    If FDIFFABS > fmaxd(a) Then
                        ka = a
                        calibsw(ka) = 0
                        toosoon = 1
                        If FDIFFABS > fdiffmax Then fdiffmax = FDIFFABS

                        ' prtynow starts at 999 (none chosen), so only workloads at the priority
                        ' of the first miss are rescaled in a pass. FPATH 10 at target 20 and
                        ' achieved 25 becomes 8.
                        If fprty(a) = prtynow Or prtynow = 999 Then
                            'SCRNWKL temporary update for recalibrations Start
                            If ff3 > 0 Then
                                FPATH(a) = FPATH(a) * fctarg(a) / ff3
                            End If
                            FCPUR(a) = FPATH(a) / adjfmips
                            zfcpur(a) = zfpath(a) / adjfmips
                            ifcpur(a) = ifpath(a) / adjfmips
                            prtynow = fprty(a)

                            'SCRNWKL temporary update for recalibrations End
                            If Val(screen2s_Form.wklnum(0).Text) = 1 And a < 21 Then
                                screen2s_Form.plnth(a - 1).Text = Format(FPATH(a), "#####.000000")
                                zworkl_Form.plnth(a - 1).Text = Format(zfpath(a), "#####.000000")
                                iworkl_Form.plnth(a - 1).Text = Format(ifpath(a), "#####.000000")
                            ElseIf Val(screen2s_Form.wklnum(0).Text) = 21 And a > 20 Then
                                screen2s_Form.plnth(a - 21).Text = Format(FPATH(a), "#####.000000")
                                zworkl_Form.plnth(a - 21).Text = Format(zfpath(a), "#####.000000")
                                iworkl_Form.plnth(a - 21).Text = Format(ifpath(a), "#####.000000")
                            End If
                        End If
                    Else
                        ka = a
                        calibsw(ka) = 1
                    End If
                    If zaapsw = 0 Then GoTo next1
zaapbegin:
                    ' The same check on z-pool use, sharing prtynow with the general check, so one
                    ' priority level is adjusted across all pools.
                    ff4 = (zfcpuas(a) * 100 / FTIME)
                    FDIFFABS = Math.Abs(ff4 - zfctarg(a))
                    If FDIFFABS > zfmaxd(a) Then
                        ka = a
                        zcalibsw(ka) = 0
                        ztoosoon = 1
                        If FDIFFABS > zfdiffmax Then zfdiffmax = FDIFFABS
                        If (fprty(a) = prtynow Or prtynow = 999) Then
                            'SCRNWKL temporary update for recalibrations Start
                            If ff4 > 0 Then
                                zfpath(a) = zfpath(a) * zfctarg(a) / ff4
                            End If
                            FCPUR(a) = FPATH(a) / adjfmips
                            zfcpur(a) = zfpath(a) / adjfmips
                            ifcpur(a) = ifpath(a) / adjfmips
                            prtynow = fprty(a)

                            If Val(zworkl_Form.wklnum(0).Text) = 1 And a < 21 Then
                                zworkl_Form.plnth(a - 1).Text = Format(zfpath(a), "#####.0000")
                            ElseIf Val(zworkl_Form.wklnum(0).Text) = 21 And a > 20 Then
                                zworkl_Form.plnth(a - 21).Text = Format(zfpath(a), "#####.0000")
                            End If
                        End If
                    Else
                        ka = a
                        zcalibsw(ka) = 1
                    End If
next1:
                    If ziipsw = 0 Then GoTo next2
iaapbegin:
                    ' The same check on i-pool use.
                    ff5 = (ifcpuas(a) * 100 / FTIME)
                    FDIFFABS = Math.Abs(ff5 - ifctarg(a))
                    If FDIFFABS > ifmaxd(a) Then
                        itoosoon = 1
                        ka = a
                        icalibsw(ka) = 0
                        If FDIFFABS > ifdiffmax Then ifdiffmax = FDIFFABS
                        If (fprty(a) = prtynow Or prtynow = 999) Then
                            'SCRNWKL temporary update for recalibrations Start
                            If ff5 > 0 Then
                                ifpath(a) = ifpath(a) * ifctarg(a) / ff5
                            End If
                            FCPUR(a) = FPATH(a) / adjfmips
                            zfcpur(a) = zfpath(a) / adjfmips
                            ifcpur(a) = ifpath(a) / adjfmips
                            prtynow = fprty(a)

                            If Val(iworkl_Form.wklnum(0).Text) = 1 And a < 21 Then
                                iworkl_Form.plnth(a - 1).Text = Format(ifpath(a), "#####.0000")
                            ElseIf Val(iworkl_Form.wklnum(0).Text) = 21 And a > 20 Then
                                iworkl_Form.plnth(a - 21).Text = Format(ifpath(a), "#####.0000")
                            End If
                        End If
                    Else
                        ka = a
                        icalibsw(ka) = 1
                    End If
next2:
                Next i
                ' maxPctMiss shows the largest miss of the pool chosen by zoutsw.
                Sprform()
                srunfrm2_Form.noCalibration.Text = Str(numcals)

                Select Case zoutsw
                    Case 0
                        srunfrm2_Form.maxPctMiss.Text = Format(fdiffmax, "#####.00")
                    Case 1
                        srunfrm2_Form.maxPctMiss.Text = Format(zfdiffmax, "#####.00")
                    Case 2
                        srunfrm2_Form.maxPctMiss.Text = Format(ifdiffmax, "#####.00")
                End Select
                ' When no pool missed, the run ends here through Exit Sub, skipping endrun;
                ' otherwise numcals counts the pass and everything restarts at recalib1 with the
                ' new path lengths.
                If toosoon = 0 And ztoosoon = 0 And itoosoon = 0 Then
                    srunfrm2_Form.stopButton.Enabled = False
                    srunfrm2_Form.restart.Enabled = True
                    srunfrm2_Form.PrintButton.Enabled = True
                    srunfrm2_Form.returnButton.Enabled = True
                    srunfrm2_Form.returnButton.Focus()
                    minrun = 0
                    MsgBox("Press OK To Continue", MsgBoxStyle.OkOnly, "Calibration Ended")
                    Exit Sub
                Else
                    numcals = numcals + 1
                    GoTo recalib1
                End If
            Else
                ' TIMINTC counts ticks since the last checkpoint.
                TIMINTC = TIMINTC + 1
            End If
nostopm:
            ' LPAR 1's logical capacity for this tick is its current logical CPU count.
            FLCPULEFTM = NLCPUx
            zFLCPULEFTM = zNLCPUx
            iFLCPULEFTM = iNLCPUx
            ' Each workload gets one tick of availability. A transactional workload whose arrival
            ' timer FLAST has run out and whose queue is below fterms gains one transaction at the
            ' queue end, so at most one arrives per workload per tick.
            For a = 1 To nas Step 1
                favail(a) = 1
                If MS(a) = "B" Then
                    GoTo batchstrt
                End If
                If FARRIV(a) = 0.0# Then GoTo batchstrt
                If FLAST(a) > 0.0# Then GoTo batchstrt
                If NQTOT(a) >= fterms(a) Then GoTo batchstrt
                NQTOT(a) = NQTOT(a) + 1
                qpos = NQTOT(a)
                NSTATEMT(a, qpos) = 0
                FSRUMT(a, qpos) = newserv(a)
                If FIOR(a) > 0.0# Then FIOCPLFT(a, qpos) = FIOCP(a)
                FAVAILMT(a, qpos) = 1
                ' newarriv sets the next arrival gap; FLAST is reduced by 1 at the end of every
                ' tick.
                FLAST(a) = FLAST(a) + newarriv(a)
batchstrt:
            Next a
            ' With no paging anywhere the page-fault phase is skipped.
            If PFSWITCH = 0 Then GoTo seti4
            For xx = 1 To 10
                FPFDELAY(xx) = 0
            Next xx
            For a = 1 To nas
                If MS(a) = "M" Then
                    'Should all transactions get preferenced from FIFO-Multiclass Q
                    For m = 1 To NQTOT(a) Step 1
                        If NSTATEMT(a, m) <> 2 Then
                            GoTo brkout1
                        Else
                            Do
                                If FPFTMT(a, m) > FAVAILMT(a, m) Then
                                    FPFTMT(a, m) = FPFTMT(a, m) - FAVAILMT(a, m)
                                    GoTo brkout1
                                Else
                                    FAVAILMT(a, m) = FAVAILMT(a, m) - FPFTMT(a, m)
                                    ' do correction for max multiprogramming for PS swap-out AND PS data medium 
                                    If (FPFTOT(a) / (ftimex * FINTER)) >= FPFR(a) Then Exit Do
                                    FPFTOT(a) = FPFTOT(a) + 1
                                    FPFTMT(a, m) = fint
                                End If
                            Loop
                        End If
                        ' Reached after Exit Do, when the quota stopped further faults; the
                        ' transaction returns to state 0 and can get CPU this tick.
                        NSTATEMT(a, m) = 0
brkout1:
                    Next m
                ElseIf MS(a) = "B" Then
                    'Should all transactions get preferenced from FIFO-Multiclass Q
                    For m = 1 To bmplnow(a) Step 1
                        If NSTATEMT(a, m) <> 2 Then
                            GoTo brkout2
                        Else
                            Do
                                If FPFTMT(a, m) > FAVAILMT(a, m) Then
                                    FPFTMT(a, m) = FPFTMT(a, m) - FAVAILMT(a, m)
                                    GoTo brkout2
                                Else
                                    FAVAILMT(a, m) = FAVAILMT(a, m) - FPFTMT(a, m)
                                    ' do correction for max multiprogramming FOR PS swap-out AND PS data medium 
                                    If (FPFTOT(a) / (ftimex * FINTER)) >= FPFR(a) Then Exit Do
                                    FPFTOT(a) = FPFTOT(a) + 1
                                    FPFTMT(a, m) = fint
                                End If
                            Loop
                        End If
                        NSTATEMT(a, m) = 0
brkout2:
                    Next m
                ElseIf MS(a) = "S" Then
                    'SYSTEMS
                    FPFDELAY(a) = 0
                    If NSTATE(a) <> 2 Then GoTo setm1
                    Do
                        If FPFTM(a) > (1 - FPFDELAY(a)) Then
                            FPFTM(a) = FPFTM(a) - 1 + FPFDELAY(a)
                            FPFDELAY(a) = 1
                            GoTo setm1
                        Else
                            FPFDELAY(a) = FPFDELAY(a) + FPFTM(a)
                            favail(a) = favail(a) - FPFTM(a)
                            ' do correction for max multiprogramming FOR PS swap-out AND PS data medium 
                            If (FPFTOT(a) / (ftimex * FINTER)) >= FPFR(a) Then Exit Do
                            FPFTOT(a) = FPFTOT(a) + 1
                            FPFTM(a) = fint
                        End If
                    Loop
                    NSTATE(a) = 0
                    'CHANGE PAGE SPACE JOB ON MULTICLASS SYSTEMS
                    For m = 1 To NQTOT(a)
                        FAVAILMT(a, m) = FAVAILMT(a, m) - FPFDELAY(a)
                    Next m
                Else
                    'UPDATE PFCOUNTER NEED TO DO IT IN WHOLE
                    lki = LNK(a)
                    If (NSTATE(a) <> 2) Then GoTo setm1
                    Do
                        If FPFTM(a) > (1 - FPFDELAY(lki)) Then
                            FPFTM(a) = FPFTM(a) - 1 + FPFDELAY(lki)
                            FPFDELAY(lki) = 1
                            GoTo setm1
                        Else
                            FPFDELAY(lki) = FPFDELAY(lki) + FPFTM(a)
                            favail(a) = favail(a) - FPFTM(a)
                            ' do correction for max multiprogramming FOR PS swap-out AND PS data medium 
                            If (FPFTOT(a) / (ftimex * FINTER)) >= FPFR(a) Then Exit Do
                            FPFTOT(a) = FPFTOT(a) + 1
                            FPFTM(a) = fint
                        End If
                    Loop
                    NSTATE(a) = 0
                    PFLNK(lki) = 0
                End If
setm1:
            Next a
seti4:
            'MUST CHECK DISK UNITS BEFORE RESOURCES!!!
            For a = 1 To nas Step 1
                '      BEWARE OF  PF  JOBS ONCE ON MSQ. BEING CHECKED
                If MS(a) = "B" Then
                    For b = 1 To bmplnow(a) Step 1
                        If NSTATEMT(a, b) <> 3 Then
                            GoTo endiorcd0m
                        End If
                        If FIOLEFT(a, b) > 1 Then
                            FIOLEFT(a, b) = FIOLEFT(a, b) - 1
                            GoTo endiorcd0m
                        End If
                        FAVAILMT(a, b) = FAVAILMT(a, b) - FIOLEFT(a, b)
                        '      RESOURCE='NEWSERV' OR FIOSERV RATHER THAN FIRSERV(CD)?
                        NSTATEMT(a, b) = 0
                        ' A batch job finishing its I/O starts a new job with fresh service;
                        ' transactional work refills its next CPU burst instead.
                        FSRUMT(a, b) = newserv(a)
endiorcd0m:
                    Next b
                ElseIf FIOR(a) <> 0 Then
                    For m = 1 To NQTOT(a)
                        If NSTATEMT(a, m) <> 3 Then
                            GoTo endiorcd0
                        End If
                        If FIOLEFT(a, m) > 1 Then
                            FIOLEFT(a, m) = FIOLEFT(a, m) - 1
                            GoTo endiorcd0
                        End If
                        FAVAILMT(a, m) = FAVAILMT(a, m) - FIOLEFT(a, m)
                        NSTATEMT(a, m) = 0
                        FIOCPLFT(a, m) = FIOCP(a)
endiorcd0:
                    Next m
                End If
            Next a
            ' batcntr cycles 1..100. A batch workload runs bmplint+1 jobs while batcntr ≤ bmplfr,
            ' so bmplfr 40 gives 3 jobs for 40 ticks in 100, averaging 2.4.
            batcntr = batcntr + 1
            If batcntr = 101 Then batcntr = 1

            For mt = 1 To nas Step 1
                If MS(mt) = "B" Then
                    If batcntr > bmplfr(mt) Then
                        bmplnow(mt) = bmplint(mt)
                    Else
                        bmplnow(mt) = bmplint(mt) + 1
                    End If
                End If
            Next mt

            ' These flags block LPAR 1's general, z and i allocation for the rest of the tick; a
            ' switched-off pool starts blocked so it never stops the all-three-blocked test.
            lpint = 0
            If zaapsw = 0 Then
                zzlpint = 1
            Else
                zzlpint = 0
            End If
            If ziipsw = 0 Then
                zilpint = 1
            Else
                zilpint = 0
            End If
            '*************** PARAMETERIZE LPCOUNTER **************************************
            lpcounter = lpcounter + 1
            If (lpcounter > lptp) Then
                lpcounter = 1

                'UPDATE SCORELP VECTOR ON LPAR LEVEL
                flcputot(1) = fcputotm
                zflcputot(1) = zfcputotm
                iflcputot(1) = ifcputotm
                For mt = 1 To nlpars
                    ept = flcputot(mt) / (NCPU * FTIME)
                    ' A zero weight scores 1. Used 0.25 of the pool at weight 0.5 scores 0.5 and
                    ' goes ahead of an LPAR at 0.3 used on weight 0.3 (score 1).
                    If lpfwt(mt) = 0 Then
                        scorelp(mt) = 1
                    Else
                        scorelp(mt) = ept / lpfwt(mt)
                    End If
                Next mt
                'adjust for capped LPARs
                If (capsw(1) = "Y") Then
                    If fcputotm / (NCPU * (FTIME - 1)) > lpfwt(1) + 0.01 Then
                        scorelp(1) = 0
                    End If
                End If
                ' A selection-style swap sort puts lporder in ascending score, so the least-served
                ' LPAR is processed first.
                For mt = 1 To nlpars - 1 Step 1
                    For i = mt + 1 To nlpars Step 1
                        If scorelp(lporder(i)) < scorelp(lporder(mt)) Then
                            lpitrtocentry = lporder(mt)
                            lporder(mt) = lporder(i)
                            lporder(i) = lpitrtocentry
                        End If
                    Next i

                Next mt
                If (zaapsw = 0) Then GoTo nozcorder
                'UPDATE SCORELP VECTOR ON LPAR LEVEL
                For mt = 1 To znlpars
                    ept = zflcputot(mt) / (zncpu * FTIME)
                    If zlpfwt(mt) = 0 Then
                        scorelp(mt) = 1
                    Else
                        scorelp(mt) = ept / zlpfwt(mt)
                    End If
                Next mt
                'adjust for capped LPARs
                If (zcapsw(1) = "Y") Then
                    If zfcputotm / (zncpu * (FTIME - 1)) > zlpfwt(1) + 0.01 Then
                        scorelp(1) = 0
                    End If
                End If
                For mt = 1 To znlpars - 1 Step 1
                    For i = mt + 1 To znlpars Step 1
                        If scorelp(zlporder(i)) < scorelp(zlporder(mt)) Then
                            lpitrtocentry = zlporder(mt)
                            zlporder(mt) = zlporder(i)
                            zlporder(i) = lpitrtocentry
                        End If
                    Next i

                Next mt
nozcorder:
                If (ziipsw = 0) Then GoTo noicorder
                'UPDATE SCORELP VECTOR ON LPAR LEVEL
                For mt = 1 To inlpars
                    ept = iflcputot(mt) / (incpu * FTIME)
                    If ilpfwt(mt) = 0 Then
                        scorelp(mt) = 1
                    Else
                        scorelp(mt) = ept / ilpfwt(mt)
                    End If

                Next mt
                'adjust for capped LPARs
                If (icapsw(1) = "Y") Then
                    If ifcputotm / (incpu * (FTIME - 1)) > ilpfwt(1) + 0.01 Then
                        scorelp(1) = 0
                    End If
                End If
                For mt = 1 To inlpars - 1 Step 1
                    For i = mt + 1 To inlpars Step 1
                        If scorelp(ilporder(i)) < scorelp(ilporder(mt)) Then
                            lpitrtocentry = ilporder(mt)
                            ilporder(mt) = ilporder(i)
                            ilporder(i) = lpitrtocentry
                        End If
                    Next i
                Next mt

noicorder:
                ' With hyperthreading on and the pool at least 85% busy, LPAR 1's logical CPUs
                ' become the average busy CPUs rounded up, plus one more if that count would be
                ' over 60% used, capped at NLCPU1. An average of 2.5 gives 3, and 2.5/3 > 0.6
                ' gives 4.
                If (hypthr = "Y") Then
                    If 100 * fcputot / (NCPU * FTIME) >= 85 Then
                        fllcpumt = fcputotm / FTIME
                        incllcpumt = Int(fllcpumt) + 1
                        If fllcpumt / incllcpumt > 0.6 Then incllcpumt = incllcpumt + 1
                        NLCPUx = incllcpumt
                        If NLCPUx > NLCPU1 Then NLCPUx = NLCPU1
                    End If
                    If (zaapsw = 1) Then
                        If 100 * zfcputot / (zncpu * FTIME) >= 85 Then
                            fllcpumt = zfcputotm / FTIME
                            incllcpumt = Int(fllcpumt) + 1
                            If fllcpumt / incllcpumt > 0.6 Then
                                incllcpumt = incllcpumt + 1
                            End If
                            zNLCPUx = incllcpumt
                            If zNLCPUx > zNLCPU1 Then zNLCPUx = zNLCPU1
                        End If
                    End If
                    If (ziipsw = 1) Then
                        If 100 * ifcputot / (incpu * FTIME) >= 85 Then
                            fllcpumt = ifcputotm / FTIME
                            incllcpumt = Int(fllcpumt) + 1
                            If fllcpumt / incllcpumt > 0.6 Then incllcpumt = incllcpumt + 1
                            iNLCPUx = incllcpumt
                            If iNLCPUx > iNLCPU1 Then iNLCPUx = iNLCPU1
                        End If
                    End If
                End If
            End If

            '******************* LINE ABOVE PART OF ABOVE *****************************

            'CODE FOR LPOS=1 WITH PARTITIONS OR WITH HYPERTHREADING
            'Cycle through each LPAR, determine Model Logical CPUs and 1)Optimize CPUs for Each LPAR
            '2)look for extra MIPS and 3)distribute proportionally
            lpnow = 0
            nowz = 0
            nowi = 0
            nowlp3 = 0
            Do
                Do
                    lpnow = lpnow + 1
                    If lpnow > nlpars Then Exit Do
                    nowlp = lporder(lpnow)
                    If nowlp = 1 Then
                        ' relcpum is the average general capacity still left each tick when LPAR
                        ' 1's turn comes.
                        relcpum2 = relcpum2 + FCPULEFT
                        relcpum = relcpum2 / FTIME
                    End If
                    If nowlp <> 1 Then
                        proclpar(nowlp)
                    Else
                        Exit Do
                    End If
                Loop
                Do
                    If zaapsw = 0 Then
                        Exit Do
                    End If
                    nowz = nowz + 1
                    If nowz > znlpars Then Exit Do
                    nowzp = zlporder(nowz)
                    If nowzp = 1 Then
                        Exit Do
                    Else
                        zproclpar(nowzp)
                    End If
                Loop
                Do
                    If ziipsw = 0 Then
                        Exit Do
                    End If
                    nowi = nowi + 1
                    ' If the i list runs out before reaching entry 1, control leaves the whole
                    ' allocation at endicdf2.
                    If nowi > inlpars Then GoTo endicdf2
                    nowip = ilporder(nowi)
                    If nowip = 1 Then
                        Exit Do
                    Else
                        iproclpar(nowip)
                    End If
                Loop
                ' The second pass through this Do resumes each list after LPAR 1 to finish the
                ' remaining LPARs and then exits; nowlp3 records that LPAR 1 has had its turn.
                If nowlp3 = 1 Then Exit Do
                nowlp3 = 1
                'Check if LPs other than 1 hit LP 1 cap RELAX CAP in DIVLP when lp1 capped--probably incorrect
                If FTIME > 1 Then
                    If (capsw(1) = "Y") Then
                        If fcputotm / (NCPU * (FTIME - 1)) > lpfwt(1) + 0.01 Then
                            If (pcpu > (lpfwt(1) * NCPU / NLCPUx)) Then
                                lpint = 1 'change to lcapped
                            End If
                        End If
                    End If
                    If (zcapsw(1) = "Y") Then
                        If zfcputotm / (zncpu * (FTIME - 1)) > zlpfwt(1) + 0.01 Then
                            If (zpcpu > (zlpfwt(1) * zncpu / zNLCPUx)) Then
                                zzlpint = 1
                            End If
                        End If
                    End If
                    If (icapsw(1) = "Y") Then
                        If ifcputotm / (incpu * (FTIME - 1)) > ilpfwt(1) + 0.01 Then
                            If (ipcpu > (ilpfwt(1) * incpu / iNLCPUx)) Then
                                zilpint = 1
                            End If
                        End If
                    End If
                End If
                ' With all three pools blocked, LPAR 1 gets nothing and the loop goes on with the
                ' remaining LPARs.
                If (lpint = 1 And zzlpint = 1 And zilpint = 1) Then Continue Do
                tcpu = tcpu + 1
                tzcpu = tzcpu + 1
                ticpu = ticpu + 1
                ' Workloads are visited in priority order through prtyptr. A system workload's
                ' per-tick cap is the pool capacity left divided by logical CPUs, roughly one
                ' CPU's worth.
                For nowa = 1 To nas Step 1
                    a = prtyptr(nowa)
                    If MS(a) = "S" Then
                        FSCPU(a) = FCPULEFT / NLCPUx
                        If zaapsw = 1 Then
                            zfscpu(a) = zFCPULEFT / zNLCPUx
                        End If
                        If ziipsw = 1 Then
                            ifscpu(a) = iFCPULEFT / iNLCPUx
                        End If
                    ElseIf MS(a) = "M" Then
                        'Should all transactions get preferenced from FIFO-Multiclass Q
                        For m = 1 To NQTOT(a) Step 1
                            FSCPUMT(a, m) = 1
                            If zaapsw = 1 Then
                                zFSCPUMT(a, m) = 1
                            End If
                            If ziipsw = 1 Then
                                iFSCPUMT(a, m) = 1
                            End If
                        Next m
                        GoTo brkout3
                    ElseIf MS(a) = "B" Then
                        ' Each active batch slot may use at most one tick of general CPU.
                        For m = 1 To bmplnow(a) Step 1
                            FSCPUMT(a, m) = 1
                            If zaapsw = 1 Then
                                zFSCPUMT(a, m) = 1
                            End If
                            If ziipsw = 1 Then
                                iFSCPUMT(a, m) = 1
                            End If
                        Next m
                        GoTo brkout4
                    Else
                        GoTo setnext
                    End If
                    ' System workloads are skipped while the queue is empty or a workload-level
                    ' page fault is pending.
                    If (NQTOT(a) = 0 Or NSTATE(a) = 2) Then GoTo setnext
                    For m = 1 To NQTOT(a) Step 1
                        ' Dispatch by state: 3 is I/O wait and is skipped, 0 and 1 are in the
                        ' general phase, and 5 and 6 are in the z and i phases. For 5 and 6 the
                        ' decsw returned by zorgselect or iorgselect picks general service (0) or
                        ' the specialty pool (1).
                        Select Case NSTATEMT(a, m)
                            Case 3
                                Continue For
                            Case 0, 1
                                GoTo setm2x
                            Case 5
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x
                                    Case 1
                                        GoTo setm7x
                                End Select
                            Case 6
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x
                                    Case 1
                                        GoTo setm8x
                                End Select
                        End Select
                        Continue For
setm2x:
                        ' setm2x grants general CPU. Leaving once all pools are blocked lets the
                        ' outer Do finish the other LPARs.
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do

                        If favail(a) <= 0 Then GoTo setnext
                        ' With general capacity blocked, general-phase work waits, and
                        ' specialty-phase work moves to its pool if that pool is still open.
                        If lpint = 1 Then
                            Select Case NSTATEMT(a, m)
                                Case 0, 1
                                    Continue For
                                Case 5
                                    If zzlpint = 1 Then Continue For
                                    GoTo setm7x
                                Case 6
                                    If zilpint = 1 Then Continue For
                                    GoTo setm8x
                            End Select
                        End If
                        ' The grant is the smallest of the transaction's remaining tick, the
                        ' workload's tick, remaining service, LPAR 1 logical capacity, pool
                        ' capacity, the per-workload cap and, in the general phase with I/O, the
                        ' current burst. Values 1, 0.8, 0.3, 2, 3 and 1 give 0.3.
                        xijk = FAVAILMT(a, m)
                        If FSRUMT(a, m) <= 0 Then
                        Else
                            If xijk > favail(a) Then xijk = favail(a)
                            If xijk > FSRUMT(a, m) Then xijk = FSRUMT(a, m)
                            If xijk > FLCPULEFTM Then xijk = FLCPULEFTM
                            If xijk > FCPULEFT Then xijk = FCPULEFT
                            If xijk > FSCPU(a) Then xijk = FSCPU(a)
                            If (FIOR(a) > 0 And NSTATEMT(a, m) < 5) Then
                                If xijk > FIOCPLFT(a, m) Then xijk = FIOCPLFT(a, m)
                            End If

                            If xijk <= 0 Then Continue For
                            ' NSTATE 1 marks the workload as running so a page fault can be raised
                            ' later this tick.
                            If NSTATE(a) = 0 Then NSTATE(a) = 1
                            ' The grant is charged to the run totals and the workload, and the z
                            ' and i copies of remaining service are rescaled from the general
                            ' value.
                            fcputot = fcputot + xijk
                            fcputotm = fcputotm + xijk
                            fcpuas(a) = fcpuas(a) + xijk
                            favail(a) = favail(a) - xijk

                            FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                            FSRUMT(a, m) = FSRUMT(a, m) - xijk
                            zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                            iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                            FCPULEFT = FCPULEFT - xijk
                            ' General capacity is gone, so the rest of this pass can only use
                            ' specialty pools.
                            If FCPULEFT <= 0 Then
                                ' exit from cycling through workloads, cycle through LPARS instead
                                lpint = 1
                            End If
                            FLCPULEFTM = FLCPULEFTM - xijk
                            FSCPU(a) = FSCPU(a) - xijk
                            If FIOR(a) > 0 Then FIOCPLFT(a, m) = FIOCPLFT(a, m) - xijk
                            ' Service left means the burst may have run out; setm3x decides
                            ' between I/O and more CPU.
                            If (FSRUMT(a, m) > 0) Then GoTo setm3x
                        End If
' When the general phase is done (state below 2), the transaction moves to the z phase if it has z
' work, else to the i phase, else it completes. FSRUMT holds specialty service in general units
' (divided by the ratio) so one field tracks the remainder.
setm1x:
                        If (NSTATEMT(a, m) < 2) Then
                            If zfpath(a) > 0 Then
                                NSTATEMT(a, m) = 5
                                zFSRUMT(a, m) = znewserv(a)
                                FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x
                                    Case 1
                                        GoTo setm7x
                                End Select
                            End If
nextzserv:
                            If ifpath(a) > 0 Then
                                NSTATEMT(a, m) = 6
                                iFSRUMT(a, m) = inewserv(a)
                                FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x
                                    Case 1
                                        GoTo setm8x
                                End Select
                            Else
                                GoTo termjob10
                            End If

                        End If

                        ' Reached after a specialty phase ends: after z (state 5) the i phase is
                        ' tried, and after i (state 6) the transaction completes.
                        If NSTATEMT(a, m) = 5 Then GoTo nextzserv
                        If NSTATEMT(a, m) <> 6 Then Continue For

' State 4 marks the transaction for removal by the compaction at tick end. FRESPC adds the part of
' this tick used before finishing; 0.7 of the tick left adds 0.3.
termjob10:                  'Turn off next three lines if TERMJOB IS REMOVED
                        NSTATEMT(a, m) = 4
                        NSTATE(a) = 0
                        FXRTOT(a) = FXRTOT(a) + 1
                        FRESPC(a) = FRESPC(a) + 1.0 - FAVAILMT(a, m)
                        Continue For
' When the burst is used up, an I/O of FIOTIME ticks follows. If it fits in what is left of this
' tick, it is taken from availability and the next burst runs. Otherwise the transaction waits in
' state 3 with FIOLEFT ticks to go: FIOTIME 2 with 0.5 left gives 1.5, then 0.5, and it finishes
' the tick after.
setm3x:
                        If FIOR(a) > 0 And NSTATEMT(a, m) < 5 Then
                            If FIOCPLFT(a, m) <= 0 Then
                                FIOLEFT(a, m) = FIOTIME(a) - FAVAILMT(a, m)
                                If FIOLEFT(a, m) <= 0 Then
                                    FAVAILMT(a, m) = FAVAILMT(a, m) - FIOTIME(a)
                                    FIOCPLFT(a, m) = FIOCP(a)
                                    GoTo setm2x
                                Else
                                    NSTATEMT(a, m) = 3
                                    NSTATE(a) = 0
                                    Continue For
                                End If
                            End If
                        End If
                        GoTo setm2x
' setm7x grants z capacity. Remaining service is converted to z units, capped by z-pool limits,
' charged, and converted back to general units.
setm7x:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If favail(a) <= 0 Then GoTo setnext
                        If zzlpint = 1 Then Continue For
                        zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > favail(a) Then xijk = favail(a)
                        If xijk > zFSRUMT(a, m) Then xijk = zFSRUMT(a, m)
                        If xijk > zFLCPULEFTM Then xijk = zFLCPULEFTM
                        If xijk > zFCPULEFT Then xijk = zFCPULEFT
                        If xijk > zfscpu(a) Then xijk = zfscpu(a)
                        If xijk <= 0 Then Continue For

                        zfcputot = zfcputot + xijk
                        zfcputotm = zfcputotm + xijk
                        zfcpuas(a) = zfcpuas(a) + xijk
                        favail(a) = favail(a) - xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        zFSRUMT(a, m) = zFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                        zFLCPULEFTM = zFLCPULEFTM - xijk
                        ' couterz records that z capacity ran out for LPAR 1 or the pool.
                        If zFLCPULEFTM <= 0 Then
                            couterz = 1
                        End If
                        zFCPULEFT = zFCPULEFT - xijk
                        If zFCPULEFT <= 0 Then
                            couterz = 1
                        End If
                        zfscpu(a) = zfscpu(a) - xijk
                        ' Service left goes back to zorgselect for the next choice; a finished z
                        ' phase goes to setm1x, which in state 5 goes on to the i phase.
                        If (zFSRUMT(a, m) > 0) Then
                            Call zorgselect(decsw, counterz, zzlpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2x
                                Case 1
                                    GoTo setm7x
                            End Select
                        Else
                            GoTo setm1x
                        End If
' setm8x is the same grant logic for the i pool; finishing the i phase completes the transaction.
setm8x:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If favail(a) <= 0 Then GoTo setnext

                        If zilpint = 1 Then Continue For
                        iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > favail(a) Then xijk = favail(a)
                        If xijk > iFSRUMT(a, m) Then xijk = iFSRUMT(a, m)
                        If xijk > iFLCPULEFTM Then xijk = iFLCPULEFTM
                        If xijk > iFCPULEFT Then xijk = iFCPULEFT
                        If xijk > ifscpu(a) Then xijk = ifscpu(a)
                        If xijk <= 0 Then Continue For

                        ifcputot = ifcputot + xijk
                        ifcputotm = ifcputotm + xijk
                        ifcpuas(a) = ifcpuas(a) + xijk
                        favail(a) = favail(a) - xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        iFSRUMT(a, m) = iFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                        iFLCPULEFTM = iFLCPULEFTM - xijk
                        If iFLCPULEFTM <= 0 Then couteri = 1
                        iFCPULEFT = iFCPULEFT - xijk
                        If iFCPULEFT <= 0 Then couteri = 1
                        ifscpu(a) = ifscpu(a) - xijk
                        If (iFSRUMT(a, m) > 0) Then
                            Call iorgselect(decsw, counteri, zilpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2x
                                Case 1
                                    GoTo setm8x
                            End Select
                        Else
                            GoTo termjob10
                        End If
                    Next m
                    GoTo setnext
' Multiclass queue: skipped when empty or when NP equals NQTOT. States 2 and 3 (fault and I/O
' wait) are passed over; the rest dispatch as for system workloads.
brkout3:
                    If (NQTOT(a) = 0 Or NP(a) = NQTOT(a)) Then GoTo setnext
                    For m = 1 To NQTOT(a) Step 1
                        Select Case NSTATEMT(a, m)
                            Case 2, 3
                                Continue For
                            Case 0, 1
                                GoTo setm2x1
                            Case 5
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x1
                                    Case 1
                                        GoTo setm7x1
                                End Select
                            Case 6
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x1
                                    Case 1
                                        GoTo setm8x1
                                End Select
                        End Select
                        Continue For
setm2x1:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do

                        If lpint = 1 Then
                            Select Case NSTATEMT(a, m)
                                Case 0, 1
                                    Continue For
                                Case 5
                                    If zzlpint = 1 Then Continue For
                                    GoTo setm7x1
                                Case 6
                                    If zilpint = 1 Then Continue For
                                    GoTo setm8x1
                            End Select
                        End If
                        ' Same grant as setm2x, except the cap is the transaction's own one-tick
                        ' budget FSCPUMT rather than the workload's shared tick.
                        xijk = FAVAILMT(a, m)
                        If FSRUMT(a, m) <= 0 Then
                        Else
                            If xijk > FSRUMT(a, m) Then xijk = FSRUMT(a, m)
                            If xijk > FLCPULEFTM Then xijk = FLCPULEFTM
                            If xijk > FCPULEFT Then xijk = FCPULEFT
                            If xijk > FSCPUMT(a, m) Then xijk = FSCPUMT(a, m)
                            If (FIOR(a) > 0 And NSTATEMT(a, m) < 5) Then
                                If xijk > FIOCPLFT(a, m) Then xijk = FIOCPLFT(a, m)
                            End If

                            If xijk <= 0 Then Continue For
                            ' State 1 marks a transaction that ran this tick; only such
                            ' transactions can be given a page fault in the paging phase.
                            If NSTATEMT(a, m) = 0 Then NSTATEMT(a, m) = 1
                            fcputot = fcputot + xijk
                            fcputotm = fcputotm + xijk
                            fcpuas(a) = fcpuas(a) + xijk
                            FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                            FSRUMT(a, m) = FSRUMT(a, m) - xijk
                            zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                            iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                            FCPULEFT = FCPULEFT - xijk
                            If FCPULEFT <= 0 Then
                                lpint = 1
                            End If
                            FLCPULEFTM = FLCPULEFTM - xijk
                            ' Running out of LPAR 1's logical capacity also blocks general
                            ' allocation here.
                            If FLCPULEFTM <= 0 Then
                                lpint = 1
                            End If
                            FSCPUMT(a, m) = FSCPUMT(a, m) - xijk
                            If (FIOR(a) > 0 And NSTATEMT(a, m) < 5) Then
                                FIOCPLFT(a, m) = FIOCPLFT(a, m) - xijk
                            End If
                            If (FSRUMT(a, m) > 0) Then GoTo setm3x1
                        End If
' Phase changes match setm1x: general, then z, then i, then completion.
setm1x1:
                        If (NSTATEMT(a, m) < 2) Then
                            If zfpath(a) > 0 Then
                                NSTATEMT(a, m) = 5
                                zFSRUMT(a, m) = znewserv(a)
                                FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x1
                                    Case 1
                                        GoTo setm7x1
                                End Select
                            End If
nextzserv1:
                            If ifpath(a) > 0 Then
                                NSTATEMT(a, m) = 6
                                iFSRUMT(a, m) = inewserv(a)
                                FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2x1
                                    Case 1
                                        GoTo setm8x1
                                End Select
                            Else
                                GoTo termjob11
                            End If
                        End If
                        If NSTATEMT(a, m) = 5 Then GoTo nextzserv1
                        If NSTATEMT(a, m) <> 6 Then Continue For
' Completion marks state 4 for compaction and adds the used part of this tick to FRESPC.
termjob11:                  'Turn off next two lines if TERMJOB IS REMOVED
                        NSTATEMT(a, m) = 4
                        FXRTOT(a) = FXRTOT(a) + 1
                        FRESPC(a) = FRESPC(a) + 1.0 - FAVAILMT(a, m)
                        Continue For
' Burst ended: I/O either fits in this tick and CPU continues, or the transaction enters state 3.
setm3x1:
                        If FIOR(a) > 0 Then
                            If FIOCPLFT(a, m) <= 0 Then
                                FIOLEFT(a, m) = FIOTIME(a) - FAVAILMT(a, m)
                                If FIOLEFT(a, m) <= 0 Then
                                    FAVAILMT(a, m) = FAVAILMT(a, m) - FIOTIME(a)
                                    FIOCPLFT(a, m) = FIOCP(a)
                                    GoTo setm2x1
                                Else
                                    NSTATEMT(a, m) = 3
                                    CPUSW(mt) = 0
                                    Continue For
                                End If
                            End If
                        End If
                        GoTo setm2x1
' z grant for multiclass work; exhausting LPAR 1's z capacity or the pool also sets zzlpint so
' later z requests this tick are skipped.
setm7x1:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If zzlpint = 1 Then Continue For
                        zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > zFSRUMT(a, m) Then xijk = zFSRUMT(a, m)
                        If xijk > zFLCPULEFTM Then xijk = zFLCPULEFTM
                        If xijk > zFCPULEFT Then xijk = zFCPULEFT
                        If xijk > zFSCPUMT(a, m) Then xijk = zFSCPUMT(a, m)
                        If xijk <= 0 Then Continue For

                        zfcputot = zfcputot + xijk
                        zfcputotm = zfcputotm + xijk
                        zfcpuas(a) = zfcpuas(a) + xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        zFSRUMT(a, m) = zFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                        zFLCPULEFTM = zFLCPULEFTM - xijk

                        If zFLCPULEFTM <= 0 Then
                            zzlpint = 1
                            couterz = 1
                        End If
                        zFCPULEFT = zFCPULEFT - xijk
                        If zFCPULEFT <= 0 Then
                            zzlpint = 1
                            couterz = 1
                        End If
                        zFSCPUMT(a, m) = zFSCPUMT(a, m) - xijk
                        If (zFSRUMT(a, m) > 0) Then
                            Call zorgselect(decsw, counterz, zzlpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2x1
                                Case 1
                                    GoTo setm7x1
                            End Select
                        Else
                            GoTo setm1x1
                        End If
' i grant for multiclass work; exhaustion sets zilpint along with the counters.
setm8x1:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If zilpint = 1 Then Continue For
                        iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > iFSRUMT(a, m) Then xijk = iFSRUMT(a, m)
                        If xijk > iFLCPULEFTM Then xijk = iFLCPULEFTM
                        If xijk > iFCPULEFT Then xijk = iFCPULEFT
                        If xijk > iFSCPUMT(a, m) Then xijk = iFSCPUMT(a, m)
                        If xijk <= 0 Then Continue For

                        ifcputot = ifcputot + xijk
                        ifcputotm = ifcputotm + xijk
                        ifcpuas(a) = ifcpuas(a) + xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        iFSRUMT(a, m) = iFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                        iFLCPULEFTM = iFLCPULEFTM - xijk

                        If iFLCPULEFTM <= 0 Then
                            zilpint = 1
                            counteri = 1
                            couteri = 1
                        End If
                        iFCPULEFT = iFCPULEFT - xijk
                        If iFCPULEFT <= 0 Then
                            zilpint = 1
                            counteri = 1
                            couteri = 1
                        End If
                        iFSCPUMT(a, m) = iFSCPUMT(a, m) - xijk
                        If (iFSRUMT(a, m) > 0) Then
                            Call iorgselect(decsw, counteri, zilpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2x1
                                Case 1
                                    GoTo setm8x1
                            End Select
                        Else
                            GoTo termjob11
                        End If
                    Next m
                    GoTo setnext
' Batch: skipped when NP equals the active slot count. The z and i per-slot caps are recomputed
' for each slot as remaining pool capacity divided by pool CPUs.
brkout4:
                    If NP(a) = bmplnow(a) Then GoTo setnext

                    For m = 1 To bmplnow(a) Step 1
                        If zaapsw = 1 Then zFSCPUMT(a, m) = zFCPULEFT / zncpu
                        If ziipsw = 1 Then iFSCPUMT(a, m) = iFCPULEFT / incpu

                        Select Case NSTATEMT(a, m)
                            Case 2, 3
                                Continue For
                            Case 0, 1
                                GoTo setm2xb
                            Case 5
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2xb
                                    Case 1
                                        GoTo setm7xb
                                End Select
                            Case 6
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2xb
                                    Case 1
                                        GoTo setm8xb
                                End Select
                        End Select
                        Continue For
setm2xb:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do

                        If lpint = 1 Then
                            Select Case NSTATEMT(a, m)
                                Case 0, 1
                                    Continue For
                                Case 5
                                    If zzlpint = 1 Then Continue For
                                    GoTo setm7xb
                                Case 6
                                    If zilpint = 1 Then Continue For
                                    GoTo setm8xb
                            End Select
                        End If
                        ' Batch general grant has no I/O burst cap; leftover service loops
                        ' straight back for more CPU.
                        xijk = FAVAILMT(a, m)
                        If FSRUMT(a, m) <= 0 Then
                        Else
                            If xijk > FSRUMT(a, m) Then xijk = FSRUMT(a, m)
                            If xijk > FLCPULEFTM Then xijk = FLCPULEFTM
                            If xijk > FCPULEFT Then xijk = FCPULEFT
                            If xijk > FSCPUMT(a, m) Then xijk = FSCPUMT(a, m)
                            If xijk <= 0 Then Continue For
                            If NSTATEMT(a, m) = 0 Then NSTATEMT(a, m) = 1
                            fcputot = fcputot + xijk
                            fcputotm = fcputotm + xijk
                            fcpuas(a) = fcpuas(a) + xijk
                            FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                            FSRUMT(a, m) = FSRUMT(a, m) - xijk
                            zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                            iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                            FCPULEFT = FCPULEFT - xijk
                            If FCPULEFT <= 0 Then
                                lpint = 1
                            End If
                            FLCPULEFTM = FLCPULEFTM - xijk
                            If FLCPULEFTM <= 0 Then
                                lpint = 1
                            End If
                            FSCPUMT(a, m) = FSCPUMT(a, m) - xijk
                            If (FSRUMT(a, m) > 0) Then GoTo setm2xb
                        End If
setm1xb:
                        If (NSTATEMT(a, m) < 2) Then
                            If zfpath(a) > 0 Then
                                NSTATEMT(a, m) = 5
                                zFSRUMT(a, m) = znewserv(a)
                                FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                                Call zorgselect(decsw, counterz, zzlpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2xb
                                    Case 1
                                        GoTo setm7xb
                                End Select
                            End If
nextzservb:
                            If ifpath(a) > 0 Then
                                NSTATEMT(a, m) = 6
                                iFSRUMT(a, m) = inewserv(a)
                                FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                                Call iorgselect(decsw, counteri, zilpint, a)
                                Select Case decsw
                                    Case 0
                                        GoTo setm2xb
                                    Case 1
                                        GoTo setm8xb
                                End Select
                            Else
                                GoTo termjobb
                            End If
                        End If
                        If NSTATEMT(a, m) = 5 Then GoTo nextzservb
                        If NSTATEMT(a, m) <> 6 Then Continue For
' A batch job that completes does not leave its slot. It counts a completion and performs one I/O.
' If that fits in the tick, a new job starts at once; otherwise the slot waits in state 3 and gets
' new service when the I/O ends.
termjobb:
                        NSTATEMT(a, m) = 0
                        FXRTOT(a) = FXRTOT(a) + 1
                        FIOLEFT(a, m) = FIOTIME(a) - FAVAILMT(a, m)
                        If FIOLEFT(a, m) <= 0 Then
                            FAVAILMT(a, m) = FAVAILMT(a, m) - FIOTIME(a)
                            FSRUMT(a, m) = newserv(a)
                            GoTo setm2xb
                        End If
                        NSTATEMT(a, m) = 3
                        Continue For
' z grant for batch slots, with the same unit conversion and exhaustion flags.
setm7xb:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If zzlpint = 1 Then Continue For
                        zFSRUMT(a, m) = FSRUMT(a, m) * zcpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > zFSRUMT(a, m) Then xijk = zFSRUMT(a, m)
                        If xijk > zFLCPULEFTM Then xijk = zFLCPULEFTM
                        If xijk > zFCPULEFT Then xijk = zFCPULEFT
                        If xijk > zFSCPUMT(a, m) Then xijk = zFSCPUMT(a, m)
                        If xijk <= 0 Then Continue For

                        zfcputot = zfcputot + xijk
                        zfcputotm = zfcputotm + xijk
                        zfcpuas(a) = zfcpuas(a) + xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        zFSRUMT(a, m) = zFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = zFSRUMT(a, m) / zcpratio
                        zFLCPULEFTM = zFLCPULEFTM - xijk
                        If zFLCPULEFTM <= 0 Then
                            zzlpint = 1
                            couterz = 1
                        End If
                        zFCPULEFT = zFCPULEFT - xijk
                        If zFCPULEFT <= 0 Then
                            zzlpint = 1
                            couterz = 1
                        End If
                        zFSCPUMT(a, m) = zFSCPUMT(a, m) - xijk
                        If (zFSRUMT(a, m) > 0) Then
                            Call zorgselect(decsw, counterz, zzlpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2xb
                                Case 1
                                    GoTo setm7xb
                            End Select
                        Else
                            GoTo setm1xb
                        End If
' i grant for batch slots; a finished i phase goes to termjobb.
setm8xb:
                        If lpint = 1 And zzlpint = 1 And zilpint = 1 Then Continue Do
                        If zilpint = 1 Then Continue For
                        iFSRUMT(a, m) = FSRUMT(a, m) * icpratio
                        xijk = FAVAILMT(a, m)
                        If xijk > iFSRUMT(a, m) Then xijk = iFSRUMT(a, m)
                        If xijk > iFLCPULEFTM Then xijk = iFLCPULEFTM
                        If xijk > iFCPULEFT Then xijk = iFCPULEFT
                        If xijk > iFSCPUMT(a, m) Then xijk = iFSCPUMT(a, m)
                        If xijk <= 0 Then Continue For

                        ifcputot = ifcputot + xijk
                        ifcputotm = ifcputotm + xijk
                        ifcpuas(a) = ifcpuas(a) + xijk
                        FAVAILMT(a, m) = FAVAILMT(a, m) - xijk
                        iFSRUMT(a, m) = iFSRUMT(a, m) - xijk
                        FSRUMT(a, m) = iFSRUMT(a, m) / icpratio
                        iFLCPULEFTM = iFLCPULEFTM - xijk
                        If iFLCPULEFTM <= 0 Then
                            zilpint = 1
                            couteri = 1
                        End If
                        iFCPULEFT = iFCPULEFT - xijk
                        If iFCPULEFT <= 0 Then
                            zilpint = 1
                            couteri = 1
                        End If
                        iFSCPUMT(a, m) = iFSCPUMT(a, m) - xijk
                        If (iFSRUMT(a, m) > 0) Then
                            Call iorgselect(decsw, counteri, zilpint, a)
                            Select Case decsw
                                Case 0
                                    GoTo setm2xb
                                Case 1
                                    GoTo setm8xb
                            End Select
                        Else
                            GoTo termjobb
                        End If
                    Next m
setnext:
                Next nowa
            Loop
' Paging phase: a workload below its fault quota sends its first transaction that ran this tick
' (state 1) into a fault of fint, so at most one fault starts per workload per tick.
endicdf2:
            For a = 1 To nas Step 1
                If FPFR(a) = 0 Then
                Else
                    If FPFTOT(a) / (ftimex * FINTER) >= FPFR(a) Then GoTo setk12
                    If MS(a) = "M" Then
                        'Should all transactions get preferenced from FIFO-Multiclass Q
                        For m = 1 To NQTOT(a)
                            If NSTATEMT(a, m) <> 1 Then
                                GoTo setm4
                            Else
                                NSTATEMT(a, m) = 2
                                FPFTOT(a) = FPFTOT(a) + 1
                                FPFTMT(a, m) = fint
                                GoTo setk12
                            End If
setm4:
                        Next m
                    ElseIf MS(a) = "B" Then
                        For m = 1 To bmplnow(a) Step 1
                            If NSTATEMT(a, m) <> 1 Then
                                GoTo endfifo4m
                            End If
                            NSTATEMT(a, m) = 2
                            FPFTOT(a) = FPFTOT(a) + 1
                            FPFTMT(a, m) = fint
                            GoTo setk12
endfifo4m:
                        Next m
                    ElseIf MS(a) = "S" Then
                        'SYSTEMS
                        If NSTATE(a) <> 1 Then GoTo setk12
                        NSTATE(a) = 2   'Reset after following statement
                        FPFTOT(a) = FPFTOT(a) + 1
                        FPFTM(a) = fint
                    Else
                        'MUST CLEAN UP FOR ZERO RESPONSE TIME WORKLOADS
                        lki = LNK(a)
                        If (NSTATE(a) <> 1) Then GoTo setk12
                        FPFTOT(a) = FPFTOT(a) + 1
                        PFLNK(lki) = 2
                        FPFTM(a) = fint
                        NSTATE(a) = 2   'Reset after following statement
                    End If
                End If
setk12:
            Next a
            ' Batch slots get a full tick of availability for the next tick.
            For a = 1 To nas Step 1
                If MS(a) <> "B" Then GoTo next7
                For xx = 1 To bmplint(a) + 1
                    FAVAILMT(a, xx) = 1
                    zFAVAILMT(a, xx) = 1
                    iFAVAILMT(a, xx) = 1
                Next xx
                GoTo donewith11
next7:
                ' Removes completed (state 4) transactions by shifting the survivors forward in
                ' order and resetting their availability; states [1,4,0] become [1,0] with NQTOT
                ' 2.
                lknq = NQTOT(a)
                If lknq = 0 Then GoTo donewith11
                li1now = 1
                For i1 = 1 To lknq
                    If NSTATEMT(a, i1) = 4 Then GoTo jk12
                    If li1now = i1 Then GoTo jk13
                    NSTATEMT(a, li1now) = NSTATEMT(a, i1)
                    FIOLEFT(a, li1now) = FIOLEFT(a, i1)
                    FIOCPLFT(a, li1now) = FIOCPLFT(a, i1)
                    FPFTMT(a, li1now) = FPFTMT(a, i1)
                    FSRUMT(a, li1now) = FSRUMT(a, i1)
                    zFSRUMT(a, li1now) = zFSRUMT(a, i1)
jk13:
                    FAVAILMT(a, li1now) = 1
                    zFAVAILMT(a, li1now) = 1
                    iFAVAILMT(a, li1now) = 1
                    li1now = li1now + 1
jk12:
                Next i1
                NQTOT(a) = li1now - 1
donewith11:
            Next a
            ' Arrival timers count down one tick. Adding the queue length each tick makes FRESPC
            ' and FQLEN transaction-tick totals, from which averages follow.
            For a = 1 To nas Step 1
                FLAST(a) = FLAST(a) - 1
                FLASP(a) = FLASP(a) - 1
                FRESPC(a) = FRESPC(a) + NQTOT(a)
                FQLEN(a) = FQLEN(a) + NQTOT(a)
            Next a
            ' Every 1000 ticks the correction ratios are refreshed; ftim is elapsed simulated
            ' time.
            jb = jb + 1
            If jb < 1000 Then GoTo dontcheck
            ftim = FTIME * FINTER
            jb = 0

            For a = 1 To nas Step 1
                If FARRIV(a) = 0.0# Then GoTo ck2junk1
                If FXRTOT(a) = 0.0# Then GoTo ck2junk
                ' Completions over expected arrivals; rate 5 over 200 time units expects 1000, and
                ' 950 completions gives 0.95.
                FCORRECT(a, 1) = FXRTOT(a) / (FARRIV(a) * ftim)
ck2junk:
ck2junk1:
                ' Path-length ratio: configured path over average path per new transaction
                ' (totpl/totnew) for each pool, set to 0 when that average is 0.
                If FXRTOT(a) <> 0 Then
                    If totnew(a) > 0 Then
                        fpatht = FPATH(a)
                        ept = totpl(a) / totnew(a)
                        If ept = 0 Then
                            FCORRECT(a, 2) = 0
                        Else
                            FCORRECT(a, 2) = fpatht / ept
                        End If
                    End If
                    If ztotnew(a) > 0 Then
                        fpatht = zfpath(a)
                        ept = ztotpl(a) / ztotnew(a)
                        If ept = 0 Then
                            zfcorrect(a) = 0
                        Else
                            zfcorrect(a) = fpatht / ept
                        End If
                    End If
                    If itotnew(a) > 0 Then
                        fpatht = ifpath(a)
                        ept = itotpl(a) / itotnew(a)
                        If ept = 0 Then
                            ifcorrect(a) = 0
                        Else
                            ifcorrect(a) = fpatht / ept
                        End If
                    End If
                End If
                If FPFR(a) = 0 Then
                Else
                    If FPFTOT(a) = 0 Then
                        GoTo ck2junk2
                    End If
                    ' Page faults taken over the faults expected from FPFR.
                    FCORRECT(a, 3) = FPFTOT(a) / (FPFR(a) * ftim)
ck2junk2:
                End If
            Next a
dontcheck:
            ' Pool busy is LPAR 1's own consumption plus the other LPARs' background MIPS over
            ' elapsed ticks; relcput 300 at adjfmips 100 over 10 ticks adds 30 CPU-ticks.
            fcputot = fcputotm + relcput * ftimex / adjfmips
            If zaapsw = 0 Then GoTo nozcputot
            zfcputot = zfcputotm + relcpu * ftimex / adjzfmips
nozcputot:
            If ziipsw = 0 Then GoTo noicputot
            ifcputot = ifcputotm + irelcpu * ftimex / adjifmips
noicputot:
            ' The progress bar and display refresh every FRPINTC ticks; refrsw forces one extra
            ' refresh.
            frpcntr = frpcntr + 1
            If frpcntr >= FRPINTC Then
                srunfrm2_Form.progress.Value = ftimex
                Sprform()
                frpcntr = 0
            End If
            If refrsw = 1 Then
                Sprform()
                refrsw = 0
            End If
        Next ftimex
' endrun: any open graph output files are closed, and endtime records the wall-clock seconds of
' the run.
endrun:
        If grsw > 0 Then
            sgrapho2.Close()
            sgraphou.Close()
            grsw = 0
        End If
        endtime = DateAndTime.Timer - fstimex
        If Not IsNothing(srunfrm2_Form) Then
            Sprform()
            runstopsw = 1
            srunfrm2_Form.stopButton.Enabled = False
            srunfrm2_Form.restart.Enabled = True
            ' Printing is offered only for a single run (mrunsw = 0).
            If mrunsw = 0 Then
                srunfrm2_Form.PrintButton.Enabled = True
            Else
                srunfrm2_Form.PrintButton.Enabled = False
            End If
            srunfrm2_Form.returnButton.Enabled = True
        End If
        icpc2 = ftimex
        '====================================END SCREEN2 CODE
        If mrunsw = 0 Then
            Beep()
            If runsw = 1 Then Exit Sub
            minrun = 0
            If Not IsNothing(srunfrm2_Form) Then srunfrm2_Form.returnButton.Focus()
            MsgBox("Processing Completed, Press OK to Continue.", MsgBoxStyle.OkOnly, "End Of Processing")
        End If
        Exit Sub
' Error exit: hides the run form, maximises the input screen, shows errhead, and sets errsw=9 and
' mstop=1.
sim1error:
        Beep()
        srunfrm2_Form.Hide()
        screen2s_Form.WindowState = FormWindowState.Maximized
        MsgBox(errhead, MsgBoxStyle.OkOnly, "SCREEN 2 ERROR")
        errsw = 9
        mstop = 1
    End Sub
End Module
