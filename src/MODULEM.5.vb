' Moves LPAR and workload settings between the configuration forms and module-level arrays, and
' shortens the simulation interval so selected workloads can grow. The LPAR screens show 15 rows
' per page. sfillscr3 writes one page from the arrays. sgetscreen3, sgetzlpscr and sgetilpscr read
' the visible rows back into the array slots numbered by each row's LPAR number box. chkchg and
' sgetscreens read counts and fields from screen1 and the z and i config forms, and chkchg reads
' each current page back before refilling it so edits are kept. growwklds and growwklds_stype
' halve FINTER until a workload's arrival rate fits under 0.85/FINTER.
Imports Microsoft.VisualBasic.Compatibility

Partial Module MODULEM

    ''' <summary>
    ''' startw is the LPAR number put in the first row, and row i-1 shows LPAR startw+i-1. Rows past
    ''' mlpars are hidden; for example, mlpars = 20 and startw = 16 show LPARs 16 to 20 in rows 0 to
    ''' 4 and hide rows 5 to 14.
    ''' </summary>
    Public Sub sfillscr3(ByRef startw As Integer)
        'fills screen3 with LPAR information starting with LPARNUM or startw 
        'used in scroll down of information (Next option)
        'needed due to we have 60 LPARS but we only see 15 at a time on the screen

        screen3s_Form.lpohper.Text = VB6.Format(FLPAROH, f3)

        Dim ijk, ii, i As Integer

        ' A zero LPAR count is raised to 1 in the global itself, so the first row is still drawn.
        If mlpars = 0 Then mlpars = 1
        ijk = startw - 1
        For i = 1 To 15
            ijk = ijk + 1
            If ijk > mlpars Then Exit For
            screen3s_Form.LPNUM(i - 1).Text = Trim(Str(ijk))

            screen3s_Form.lpnm(i - 1).Text = lpname(ijk)

            screen3s_Form.LCPUNUM(i - 1).Text = VB6.Format(NLCPU(ijk), "#0.00")

            screen3s_Form.lpwt(i - 1).Text = VB6.Format(NWTS(ijk), "####0.0")

            screen3s_Form.LPMIPS(i - 1).Text = VB6.Format(FLMIPS(ijk), f82)

            ' capsw "Y" checks Option1; any other value checks Option2.
            If capsw(ijk) = "Y" Then screen3s_Form.Option1(i - 1).Checked = True _
             Else screen3s_Form.Option2(i - 1).Checked = True
            ' lpselected is compared with the row's LPAR number minus one, so it holds a
            ' zero-based index. The selected row gets the two colours swapped relative to other
            ' rows. Every shown row is recoloured on each fill, so no highlight is left over from
            ' an earlier page.
            If lpselected = CInt(screen3s_Form.LPNUM(i - 1).Text) - 1 Then
                screen3s_Form.lpnm(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.lpnm(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.LCPUNUM(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.LCPUNUM(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.lpwt(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.lpwt(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.LPMIPS(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.LPMIPS(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            Else
                screen3s_Form.lpnm(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.lpnm(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.LCPUNUM(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.LCPUNUM(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.lpwt(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.lpwt(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                screen3s_Form.LPMIPS(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                screen3s_Form.LPMIPS(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            End If
            screen3s_Form.LPNUM(i - 1).Visible = True
            screen3s_Form.lpnm(i - 1).Visible = True
            screen3s_Form.LCPUNUM(i - 1).Visible = True
            screen3s_Form.lpwt(i - 1).Visible = True
            ' The MIPS box and its mult control are hidden for LPAR 1 only.
            If ijk = 1 Then
                screen3s_Form.LPMIPS(i - 1).Visible = False
                screen3s_Form.mult(i - 1).Visible = False
            Else
                screen3s_Form.LPMIPS(i - 1).Visible = True
                screen3s_Form.mult(i - 1).Visible = True
            End If
            screen3s_Form.Picture1(i - 1).Visible = True
            screen3s_Form.Option1(i - 1).Visible = True
            screen3s_Form.Option2(i - 1).Visible = True
            screen3s_Form.lprep(i - 1).Visible = True
            screen3s_Form.lpdel(i - 1).Visible = True
            screen3s_Form.lpsel(i - 1).Visible = True
        Next i
        ' After the first loop i is the first unused row: the row where Exit For fired, or 16 when
        ' all 15 rows were filled, in which case this loop does not run.
        For ii = i To 15
            screen3s_Form.LPNUM(ii - 1).Visible = False
            screen3s_Form.LCPUNUM(ii - 1).Visible = False
            screen3s_Form.lpnm(ii - 1).Visible = False
            screen3s_Form.lpwt(ii - 1).Visible = False
            screen3s_Form.LPMIPS(ii - 1).Visible = False
            screen3s_Form.Picture1(ii - 1).Visible = False
            screen3s_Form.Option1(ii - 1).Visible = False
            screen3s_Form.Option2(ii - 1).Visible = False
            screen3s_Form.lprep(ii - 1).Visible = False
            screen3s_Form.mult(ii - 1).Visible = False
            screen3s_Form.lpdel(ii - 1).Visible = False
            screen3s_Form.lpsel(ii - 1).Visible = False
        Next ii

        ' With 15 or fewer LPARs everything fits on one page, so both paging buttons are hidden.
        If mlpars < 16 Then
            screen3s_Form.Next_Renamed.Visible = False
            screen3s_Form.back.Visible = False
            Exit Sub
        End If
        ' i becomes the number of rows on this page, capped at 15; mlpars 20 with startw 16 gives
        ' 5. Both buttons are moved to just below that last shown name box, using its top plus its
        ' height.
        i = mlpars - startw + 1
        If i > 15 Then i = 15
        screen3s_Form.Next_Renamed.Top = CInt(VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(screen3s_Form.lpnm(i - 1).Top) + VB6.PixelsToTwipsY(screen3s_Form.lpnm(i - 1).Height)))
        screen3s_Form.back.Top = CInt(VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(screen3s_Form.lpnm(i - 1).Top) + VB6.PixelsToTwipsY(screen3s_Form.lpnm(i - 1).Height)))
        screen3s_Form.Next_Renamed.Visible = True
        screen3s_Form.back.Visible = True

        ' startw+14 is the LPAR in the last row, so once it reaches mlpars there is no next page.
        ' Example: startw 16, mlpars 20 gives 30 >= 20, so Next is disabled and back enabled.
        If startw = 1 Then
            screen3s_Form.Next_Renamed.Enabled = True
            screen3s_Form.back.Enabled = False
        ElseIf startw + 14 >= mlpars Then
            screen3s_Form.Next_Renamed.Enabled = False
            screen3s_Form.back.Enabled = True
        Else
            screen3s_Form.Next_Renamed.Enabled = True
            screen3s_Form.back.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Four blocks run in turn, joined by GoTo labels: workloads, screen3 LPARs (label 1), z LPARs
    ''' (label 2) and i LPARs (label 3). Each block is skipped when its count has not changed.
    ''' </summary>
    Public Sub chkchg()

        'called when numbers entered on screen1 change
        'checks to see if changes affect screen2 or screen3

        Dim i As Integer
        Dim j As Integer
        j = nas
        ' The new workload count is clamped to 1..maxnas and written back formatted before it is
        ' compared with the old count held in j.
        nas = CInt(screen1s_Form.numwkl.Text)
        If nas > maxnas Then nas = maxnas
        If nas < 1 Then nas = 1
        screen1s_Form.numwkl.Text = VB6.Format(nas, F2)
        If nas = j Then GoTo 1

        ' The current pages are read into the arrays before the refills below, so values typed on
        ' the visible rows survive.
        sgetscreen2()
        sgetzlpscr()
        sgetilpscr()
        ' On growth each new slot copies the one before it, in ascending order, so every new
        ' workload repeats workload j's values; j = 3, nas = 5 copies 3 into 4, then 4 into 5.
        ' Growth keeps the page shown on screen2, while shrinking goes back to the first page.
        If nas > j Then
            For i = j To nas - 1
                wkl(i + 1) = wkl(i)
                fprty(i + 1) = fprty(i)
                FPATH(i + 1) = FPATH(i)
                zfpath(i + 1) = zfpath(i)
                ifpath(i + 1) = ifpath(i)
                FARRIV(i + 1) = FARRIV(i)
                FIOR(i + 1) = FIOR(i)
                FPFR(i + 1) = FPFR(i)
                FIOSRV(i + 1) = FIOSRV(i)
                FERATE(i + 1) = FERATE(i)
                ftermx(i + 1) = ftermx(i)
                fterms(i + 1) = ftermx(i)
                MS(i + 1) = MS(i)
            Next i
            startw = CInt(screen2s_Form.wklnum(0).Text)
        Else
            startw = 1
        End If
        sfillscr2(startw)
        sfillzwrk(startw)
        sfilliwrk(startw)

1:

        ' A previous count of 0 is treated as 1. The unchanged test runs before the cap, so an
        ' entry above the maximum still reaches the cap and the refill.
        mlpold = mlpars
        If mlpold = 0 Then mlpold = 1
        mlpars = CInt(screen1s_Form.numlpars.Text)
        If mlpars = 0 Then mlpars = 1
        If mlpold = mlpars Then GoTo 2
        If mlpars > MAX_LPARS_ON_BOX Then
            mlpars = MAX_LPARS_ON_BOX
            screen1s_Form.numlpars.Text = "60"
        End If

        ' The visible rows are saved into the arrays before mlpars changes what sfillscr3 draws.
        sgetscreen3()
        ' New LPARs mlpold+1 to mlpars each copy the LPAR before them, so all of them repeat LPAR
        ' mlpold's settings.
        If mlpars > mlpold Then
            For i = mlpold + 1 To mlpars
                NLCPU(i) = NLCPU(i - 1)
                lpname(i) = lpname(i - 1)
                NWTS(i) = NWTS(i - 1)
                FLMIPS(i) = FLMIPS(i - 1)
                capsw(i) = capsw(i - 1)
            Next i
            startw = CInt(screen3s_Form.LPNUM(0).Text)
        Else
            startw = 1
        End If
        sfillscr3(startw)

2:
        ' The z LPAR counterpart: k holds the old z count, and the page is redrawn by sfillzlp on
        ' zlparscr_Form.
        Dim k As Integer
        k = zmlpars
        If k = 0 Then k = 1
        zmlpars = CInt(zconfig_Form.numlpars.Text)
        If zmlpars = 0 Then zmlpars = 1
        If k = zmlpars Then GoTo 3
        If zmlpars > MAX_LPARS_ON_BOX Then
            zmlpars = MAX_LPARS_ON_BOX
            zconfig_Form.numlpars.Text = "60"
        End If
        sgetzlpscr()
        If zmlpars > k Then
            For i = k + 1 To zmlpars
                zNLCPU(i) = zNLCPU(i - 1)
                zlpname(i) = zlpname(i - 1)
                zNWTS(i) = zNWTS(i - 1)
                zFLMIPS(i) = zFLMIPS(i - 1)
                zcapsw(i) = zcapsw(i - 1)
            Next i
            startw = CInt(zlparscr_Form.LPNUM(0).Text)
        Else
            startw = 1
        End If
        zlparscr_Form.sfillzlp(startw)

3:
        ' The i LPAR counterpart, with ii as the old count and sfillilp redrawing the page.
        Dim ii As Integer
        ii = imlpars
        If ii = 0 Then ii = 1
        imlpars = CInt(iconfig_Form.numlpars.Text)
        If imlpars = 0 Then imlpars = 1
        If ii = imlpars Then GoTo 4
        If imlpars > MAX_LPARS_ON_BOX Then
            imlpars = MAX_LPARS_ON_BOX
            iconfig_Form.numlpars.Text = "60"
        End If
        sgetilpscr()
        If imlpars > ii Then
            For i = ii + 1 To imlpars
                iNLCPU(i) = iNLCPU(i - 1)
                ilpname(i) = ilpname(i - 1)
                iNWTS(i) = iNWTS(i - 1)
                iFLMIPS(i) = iFLMIPS(i - 1)
                icapsw(i) = icapsw(i - 1)
            Next i
            startw = CInt(ilparscr_Form.LPNUM(0).Text)
        Else
            startw = 1
        End If
        ilparscr_Form.sfillilp(startw)
4:
    End Sub

    ''' <summary>
    ''' Reads rows downward until the first hidden one, storing each in the slot for row 0's LPAR
    ''' number plus the row offset; a page starting at 16 puts row 2 into index 18. CHGSW is
    ''' restored at the end, so whatever sets it during the read is undone.
    ''' </summary>
    Public Sub sgetscreen3()
        'this procedure gets LPAR data from SCREEN3 for number of LPARS (MLPARS)
        Dim ii, i As Integer
        Dim k As Integer

        'To save memory, array-variables that store LPARs info on screen3
        'are dimensioned for 60 (MAX_LPARS_ON_BOX). However, there is room on
        'screen3 for only 15. Therefore, the array-variable you access depends
        'on the number of LPARs entered on screen3 and the number of LPARs already
        'scrolled. If the user enters 20 LPARs and scrolls down by 15, the next
        'LPAR is 16+15 which is LPARs(31).

        k = CHGSW
        FLPAROH = CDbl(screen3s_Form.lpohper.Text)
        ii = CInt(screen3s_Form.LPNUM(0).Text)
        For i = 1 To 15
            If screen3s_Form.LPNUM(i - 1).Visible = False Then Exit For
            NLCPU(ii) = CDbl(screen3s_Form.LCPUNUM(i - 1).Text)
            ' A logical CPU count above NCPU is cut to NCPU and the box rewritten, so NCPU must
            ' hold the current value before this runs.
            If NLCPU(ii) > NCPU Then NLCPU(ii) = NCPU : screen3s_Form.LCPUNUM(i - 1).Text = Str$(NCPU)
            NWTS(ii) = CDbl(screen3s_Form.lpwt(i - 1).Text)
            FLMIPS(ii) = CDbl(screen3s_Form.LPMIPS(i - 1).Text)
            If screen3s_Form.Option1(i - 1).Checked = True Then capsw(ii) = "Y" Else capsw(ii) = "N"
            lpname(ii) = screen3s_Form.lpnm(i - 1).Text
            ii = ii + 1
        Next i
        CHGSW = k
    End Sub

    ''' <summary>
    ''' Works like sgetscreen3 for the i LPAR screen, but weights pass through CInt and so are
    ''' rounded to whole numbers, names are trimmed, and CPUs are capped at incpu.
    ''' </summary>
    Public Sub sgetilpscr()
        'this procedure gets LPAR data from the i LPAR screen for number of LPARS (IMLPARS)
        Dim ii, i As Integer
        Dim k As Integer
        k = CHGSW
        iFLPAROH = CDbl(ilparscr_Form.lpohper.Text)
        ii = CInt(ilparscr_Form.LPNUM(0).Text)
        For i = 1 To 15
            If ilparscr_Form.LPNUM(i - 1).Visible = False Then Exit For
            iNLCPU(ii) = CDbl(ilparscr_Form.LCPUNUM(i - 1).Text)
            If iNLCPU(ii) > incpu Then iNLCPU(ii) = incpu : ilparscr_Form.LCPUNUM(i - 1).Text = Str$(incpu)
            iNWTS(ii) = CInt(ilparscr_Form.lpwt(i - 1).Text)
            iFLMIPS(ii) = CDbl(ilparscr_Form.LPMIPS(i - 1).Text)
            If ilparscr_Form.Option1(i - 1).Checked = True Then icapsw(ii) = "Y" Else icapsw(ii) = "N"
            ilpname(ii) = ilparscr_Form.lpnm(i - 1).Text.Trim
            ii = ii + 1
        Next i
        CHGSW = k
    End Sub

    ''' <summary>
    ''' Works like sgetilpscr for the z LPAR screen, with CPUs capped at zncpu.
    ''' </summary>
    Public Sub sgetzlpscr()
        'this procedure gets LPAR data from the z LPAR screen for number of LPARS (ZMLPARS)
        Dim ii, i As Integer
        Dim k As Integer
        k = CHGSW
        zFLPAROH = CDbl(zlparscr_Form.lpohper.Text)
        ii = CInt(zlparscr_Form.LPNUM(0).Text)
        For i = 1 To 15
            If zlparscr_Form.LPNUM(i - 1).Visible = False Then Exit For
            zNLCPU(ii) = CDbl(zlparscr_Form.LCPUNUM(i - 1).Text)
            If zNLCPU(ii) > zncpu Then zNLCPU(ii) = zncpu : zlparscr_Form.LCPUNUM(i - 1).Text = Str$(zncpu)
            zNWTS(ii) = CInt(zlparscr_Form.lpwt(i - 1).Text)
            zFLMIPS(ii) = CDbl(zlparscr_Form.LPMIPS(i - 1).Text)
            If zlparscr_Form.Option1(i - 1).Checked = True Then zcapsw(ii) = "Y" Else zcapsw(ii) = "N"
            zlpname(ii) = zlparscr_Form.lpnm(i - 1).Text.Trim
            ii = ii + 1
        Next i
        CHGSW = k
    End Sub

    ''' <summary>
    ''' Reads every input form into globals. errsw starts at 0. The first invalid screen1 value
    ''' beeps, maximises screen1, shows a message, sets errsw to 9 and returns, leaving later fields
    ''' unread, so callers must test errsw.
    ''' </summary>
    Public Sub sgetscreens()
        Dim ii As Integer
        Dim k As Integer
        errsw = 0
        k = CHGSW
        config = nam
        title = screen1s_Form.TITLE.Text
        FTOTIM = CDbl(screen1s_Form.TOTIME.Text)
        If FTOTIM <= 0 Then
            Beep()
            screen1s_Form.WindowState = Windows.Forms.FormWindowState.Maximized
            MsgBox("Total Run Time must be a positive number", , "SCREEN 1 ERROR")
            errsw = 9 : Exit Sub
        End If
        FINTER = CDbl(screen1s_Form.INTERVAL.Text)
        If FINTER <= 0 Then
            Beep()
            screen1s_Form.WindowState = Windows.Forms.FormWindowState.Maximized
            MsgBox("Simulation Time Interval must be a positive number", , "SCREEN 1 ERROR")
            errsw = 9 : Exit Sub
        End If
        If FINTER > 0.01 Then
            Beep()
            screen1s_Form.WindowState = Windows.Forms.FormWindowState.Maximized
            MsgBox("Simulation Time Interval Cannot Be Greater Than .01 Seconds", , "SCREEN 1 ERROR")
            errsw = 9 : Exit Sub
        End If
        FRPINT = CDbl(screen1s_Form.REPINTERV.Text)
        If FRPINT <= 0 Then
            Beep()
            screen1s_Form.WindowState = Windows.Forms.FormWindowState.Maximized
            MsgBox("Report Interval must be a positive number", , "SCREEN 1 ERROR")
            errsw = 9 : Exit Sub
        End If
        ' FRPINTC is the report interval counted in simulation steps; FRPINT 1 with FINTER 0.01
        ' gives 100.
        FRPINTC = FRPINT / FINTER
        ' The CPU description keeps only its first 18 characters.
        cpu = Left$(screen1s_Form.cpudescr.Text, 18)
        fmips = CDbl(screen1s_Form.CPUSPEED.Text)
        NCPU = CDbl(screen1s_Form.numcpus.Text)
        ' This single-line If runs all of the joined statements, including Exit Sub, only when the
        ' CPU count is out of range.
        If NCPU < 1 Or NCPU > MAX_GCPS_ON_BOX Then _
        Beep() : _
        screen1s_Form.WindowState = Windows.Forms.FormWindowState.Maximized : _
        MsgBox("Number Of CPUs Must Be Between 1-" & MAX_GCPS_ON_BOX, , "SCREEN 1 ERROR") : _
        errsw = 9 : Exit Sub
        FPFSRV = CDbl(screen1s_Form.PGRESP.Text)
        FESRV = CDbl(screen1s_Form.ESRESP.Text)

        ' Only the upper bound on the workload count is applied here.
        nas = CInt(screen1s_Form.numwkl.Text)
        If nas > maxnas Then
            nas = maxnas
            screen1s_Form.numwkl.Text = VB6.Format(nas, F2)
        End If
        ' mlpold keeps the old LPAR count and nlpars keeps the raw entry, while mlpars gets 0
        ' raised to 1 and the cap.
        mlpold = mlpars
        nlpars = CInt(screen1s_Form.numlpars.Text)
        If mlpold = 0 Then mlpold = 1
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        If mlpars > MAX_LPARS_ON_BOX Then
            mlpars = MAX_LPARS_ON_BOX
            screen1s_Form.numlpars.Text = "60"
        End If
        If screen1s_Form.HiperN.Checked = True Then hypthr = "N" Else hypthr = "Y"

        '*********sgetscreens() calls sgetscreen2() and sgetscreen3()**************

        sgetscreen2()
        ' NCPU was set above, as sgetscreen3 needs it to clamp logical CPUs.
        sgetscreen3()

'getting z/config data

        ZCPU = Left$(zconfig_Form.cpudescr.Text, 18)
        ' zncpu is read before sgetzlpscr for the same clamp. The z and i config values are not
        ' range-checked and never set errsw.
        zfmips = CDbl(zconfig_Form.CPUSPEED.Text)
        zncpu = CDbl(zconfig_Form.numcpus.Text)
        zmlpars = CDbl(zconfig_Form.numlpars.Text)
        znlpars = zmlpars
        If zconfig_Form.Option1.Checked = True Then zaapsw = 1 Else zaapsw = 0
        If zconfig_Form.Option5.Checked = True Then zhonor = 1 Else zhonor = 0
        zFLPAROH = CDbl(zlparscr_Form.lpohper.Text)

        ' The shown rows are read into the workload numbers they show, so the page from 21 fills
        ' zfpath(21) up. Text that does not parse stores 0.
        For ii = 1 To 20
            If zworkl_Form.wklnum(ii - 1).Visible = False Then Exit For
            Double.TryParse(zworkl_Form.plnth(ii - 1).Text, zfpath(CInt(zworkl_Form.wklnum(ii - 1).Text)))
        Next ii


        sgetzlpscr()

'getting i/config data

        ICPU = Left$(iconfig_Form.cpudescr.Text, 18)
        ifmips = CDbl(iconfig_Form.CPUSPEED.Text)
        incpu = CDbl(iconfig_Form.numcpus.Text)
        imlpars = CDbl(iconfig_Form.numlpars.Text)
        inlpars = imlpars
        If iconfig_Form.Option1.Checked = True Then ziipsw = 1 Else ziipsw = 0
        If iconfig_Form.Option5.Checked = True Then ihonor = 1 Else ihonor = 0
        iFLPAROH = CDbl(ilparscr_Form.lpohper.Text)

        ' As in the z loop, each visible row's path length goes into ifpath at that row's workload
        ' number.
        For ii = 1 To 20
            If iworkl_Form.wklnum(ii - 1).Visible = False Then Exit For
            Double.TryParse(iworkl_Form.plnth(ii - 1).Text, ifpath(CInt(iworkl_Form.wklnum(ii - 1).Text)))
        Next ii

        sgetilpscr()

        CHGSW = k
    End Sub

    ''' <summary>
    ''' gopt 99 processes every workload. Any other value processes only workload gopt+1 and returns
    ''' after it.
    ''' </summary>
    Public Sub growwklds(ByRef gopt As Integer)
        'gopt meanings are as follows:
        'via marketing they asked that growth is possible in groper (EST)
        '   growth is possible if gopt < 99 else not possible

        'to make sure that growth is possible we alter "interval" on input
        'screen1 only if the FPATHs would be infinite otherwise
        'the changes to the "interval" are regained via estimation
        'if the marketing people are convinced that they nolonger are of
        'the FPATH values that would cause infinite pathlength, then when
        'groper is used they will let us know and we will remove the
        'FINTER changes

        Dim maxxrate As Double
        Dim i As Integer
        Dim j As String

        ' maxxrate is the highest arrival rate the current interval allows, 0.85 arrivals per
        ' step; FINTER 0.01 gives 85.
        maxxrate = 0.85 / FINTER

        If gopt = 99 Then i = 1 Else i = gopt + 1
        ' The loop ends only through an explicit exit. MS values "S", "s" or starting with a digit
        ' (ASCII codes 48 to 57) take the S path. With gopt 99 it walks workloads 1..nas, then
        ' resets i to 1 so the For loop below scans them all again.
        While 1
            j = MS(i)
            If UCase(j) = "S" Then
                growwklds_stype(i, maxxrate)
                If gopt < 99 Then Exit Sub
            End If
            If Asc(j) > 47 And Asc(j) < 58 Then
                growwklds_stype(i, maxxrate)
                If gopt < 99 Then Exit Sub
            End If
            If gopt < 99 Then Exit While
            i = i + 1
            If i > nas Then
                i = 1
                Exit While
            End If
        End While

        ' With a single workload this runs once, for workload i, then returns. With gopt 99 it
        ' passes every workload and calls growwklds_mtype for MS "M" or "m".
        For i = i To nas
            j = MS(i)
            If UCase(j) = "M" Then growwklds_mtype(i, maxxrate)
            If gopt < 99 Then Exit Sub
        Next i

    End Sub
    ''' <summary>
    ''' Halves FINTER until FARRIV(nn) is at most 0.85/FINTER. Example: FARRIV 200 and FINTER 0.01
    ''' give a limit of 85; 0.005 gives 170, then 0.0025 gives 340 and the loop stops. maxxrate is
    ''' ByRef, so later workloads are tested against the new limit. A rate already within the limit
    ''' leaves FINTER unchanged.
    ''' </summary>
    Public Sub growwklds_stype(ByRef nn As Integer, ByRef maxxrate As Double)
        While FARRIV(nn) > maxxrate
            FINTER = FINTER / 2
            maxxrate = 0.85 / FINTER
        End While
    End Sub

End Module
