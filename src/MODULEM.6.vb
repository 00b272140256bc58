Partial Module MODULEM
    '
    ' GLOBAL VARIABLES
    '
    ' System
    '

    ' GLOBAL VARIABLES
    '
    ' System
    '
    '
    ' printer format fields
    '
    '
    ' calibration variables
    '
    ' in v4-50 multiple zAAP / zIIP pools allow to lower it to 10 (from 20)
    ' && reserve 10 work-loads for possible filler workloads.
    '  (there may be reasons to increase it ... my memory is currently failing me)
    ' header lines of the model output (priting)
    '   (setting of terminal inputs to be more or less than averages)
    ' public set indicador that Form Srunfrm2 was shown or not (hidden by user action or output directly to the printer)
    ' global DateString, so that we can also print the event time to the printer

    '
    ' replace global variables with unbounded arrays
    '
    '  computed in CFP or in computeARM4 variables + defined constants (Sub sia)
    '  defined by user and overwritten by ARM (Sub unloadscreen2)

    ' the following Int arrays are defined in old SUB sgetscreens & marked as no longer needed
    ' following is already defined in array declarations
    ' Z consultant put this (apparently) up-to-date LPAR name for ALL models in arrays, preserving
    ' thus also old deleted variables (for now, deleted in index 4), but if saving the files without
    ' running the model in v4, they are now back in v5 standard (since it is simpler coding).

    '  Current LPAR name for ALL models:
    '  new arrays (V4)
    '

    ''' <summary>
    ''' Splits a group whose arrival rate exceeds maxxrate into copies that keep the same total
    ''' arrival rate. nn and maxxrate are ByRef: on return nn points at the last copy, so the caller
    ''' skips the new rows, and maxxrate may have been raised.
    ''' </summary>
    Sub growwklds_mtype(ByRef nn As Integer, ByRef maxxrate As Double)
        ' needed for arrivals that are more than 85% of total CPU BW
        Dim n, i, isv As Integer
        Dim ztc As Double
        ' Filler groups are matched on the first four letters, case-insensitive, and are never
        ' split. Halving the arrival rate while doubling every path length keeps the CPU demand
        ' unchanged.
        If UCase(Left(wkl(nn), 4)) = "FILL" Then
            Do While FARRIV(nn) > maxxrate
                FARRIV(nn) = 0.5 * FARRIV(nn)
                FPATH(nn) = 2 * FPATH(nn) '  name changed ...
                zfpath(nn) = 2 * zfpath(nn)
                ifpath(nn) = 2 * ifpath(nn)
            Loop
            Return
        End If
        If FARRIV(nn) <= maxxrate Then Return
        ' With no free group slots, FINTER is halved instead until the rate fits. Each halving
        ' doubles maxxrate (0.85 / FINTER).
        If nas = maxnas Then
            Do While FARRIV(nn) > maxxrate
                FINTER = FINTER / 2
                maxxrate = 0.85 / FINTER
            Loop
            Return
        End If
        ' i counts this group plus the rows right after it that have the same name, i.e. copies
        ' made by an earlier split.
        i = 1
        For isv = nn + 1 To nas
            If wkl(isv) <> wkl(nn) Then Exit For
            i = i + 1
        Next
        If FARRIV(nn) <= maxxrate Then Return
        ' ztc is the number of extra copies needed so that each row gets at most maxxrate.
        ' Example: i = 2, FARRIV = 3, maxxrate = 1 gives ztc = 4, and six rows of 1.0 keep the old
        ' total of 6.
        ztc = i * (FARRIV(nn) / maxxrate - 1)
        ' Rounds up, so 2.2 copies become 3.
        If ztc > Int(ztc) Then ztc = Int(ztc) + 1
        ' This check keeps nas at or below maxnas, so the arrays need room only up to index
        ' maxnas.
        If nas + ztc > maxnas Then
            Do While FARRIV(nn) > maxxrate
                FINTER = FINTER / 2
                maxxrate = 0.85 / FINTER
            Loop
            Return
        End If
        FARRIV(nn) = FARRIV(nn) * i / (i + ztc)
        For j As Integer = nn + 1 To nn + i - 1
            FARRIV(j) = FARRIV(nn)
        Next
        For n = 1 To ztc
            ' Moves rows down by one, working from the bottom so no row is overwritten before it
            ' is copied. This duplicates row nn into nn + 1, and it runs once per extra copy.
            For j As Integer = nas + 1 To nn + 1 Step -1
                wkl(j) = wkl(j - 1)
                fprty(j) = fprty(j - 1)
                FPATH(j) = FPATH(j - 1)
                zfpath(j) = zfpath(j - 1)
                ifpath(j) = ifpath(j - 1)
                FARRIV(j) = FARRIV(j - 1)
                FIOR(j) = FIOR(j - 1)
                FPFR(j) = FPFR(j - 1)
                FIOSRV(j) = FIOSRV(j - 1)
                FERATE(j) = FERATE(j - 1)
                fterms(j) = fterms(j - 1)
                ftermx(j) = ftermx(j - 1)
                MS(j) = MS(j - 1)
            Next
            nas = nas + 1
        Next
        nn = nn + i + ztc - 1
    End Sub

    Sub sgetzworkl()
        For i As Integer = 1 To 20
            ' Reads rows until the first hidden one, at most 20. The row's wklnum text is the
            ' group index. CInt and CDbl throw on text that is not a number.
            If zworkl_Form.wklnum(i - 1).Visible = False Then Exit For
            Dim msi As Integer = CInt(zworkl_Form.wklnum(i - 1).Text)
            '  has been changed, as in Visual Basic 6.0 we used a REALLY LONG [;;;]
            zfpath(msi) = CDbl(zworkl_Form.plnth(i - 1).Text)
        Next
    End Sub

    Sub sgetiworkl()
        For i As Integer = 1 To 20
            If iworkl_Form.wklnum(i - 1).Visible = False Then Exit For
            Dim msi As Integer = CInt(iworkl_Form.wklnum(i - 1).Text)
            '  has been changed, as in Visual Basic 6.0 we used a REALLY LONG [;;;]
            ifpath(msi) = CDbl(iworkl_Form.plnth(i - 1).Text)
        Next
    End Sub

    Sub sgetscreen2()
        ' criteria-based loading requested on 10/4/06.
        For i As Integer = 1 To 20
            If screen2s_Form.wklnum(i - 1).Visible = False Then Exit For
            ' This text is converted to an Integer implicitly, so a non-numeric entry throws here.
            Dim msi As Integer = screen2s_Form.wklnum(i - 1).Text
            wkl(msi) = screen2s_Form.wklname(i - 1).Text
            fprty(msi) = CInt(screen2s_Form.prty(i - 1).Text)
            '  has been changed, as in Visual Basic 6.0 we used a REALLY LONG [;;;]
            FPATH(msi) = CDbl(screen2s_Form.plnth(i - 1).Text)
            FARRIV(msi) = CDbl(screen2s_Form.arriv(i - 1).Text)
            FIOR(msi) = CDbl(screen2s_Form.iorate(i - 1).Text)
            FPFR(msi) = CDbl(screen2s_Form.pfrate(i - 1).Text)
            FIOSRV(msi) = CDbl(screen2s_Form.dskrate(i - 1).Text)
            FERATE(msi) = CDbl(screen2s_Form.erate(i - 1).Text)
            ftermx(msi) = CDbl(screen2s_Form.numterm(i - 1).Text)
            ' The terminal count is reset from the entry screen on every load.
            fterms(msi) = ftermx(msi)
            MS(msi) = screen2s_Form.type(i - 1).Text
            ' Asc throws on an empty type field. Only a leading b, m or s causes the whole field
            ' to be upper-cased. Later code compares against "B", so any other value is kept as
            ' typed.
            Select Case Asc(MS(msi))
                Case &H62, &H6D, &H73, 98, 109, 115   '  lower-case 'b' & 'm' & 's'
                    MS(msi) = UCase(MS(msi))
                Case Else
            End Select
        Next
    End Sub

    Sub smnurun()
        If IsNothing(srunfrm2_Form) Then
            srunfrm2_Form = New Srunfrm2
        End If
        flagRunSimFormShown = 0
        ' If loading the screens sets errsw, the run form is left untouched and the simulation
        ' does not start.
        sgetscreens()
        If errsw > 0 Then
            Exit Sub
        End If

        '
        ' nav: I hope there is a more elegant way to communicate changes from
        '      module to form, but for now, do it the hard way !!
        '
        srunfrm2_Form.realTimeUsed.Text = ""
        srunfrm2_Form.simulationTime.Text = ""
        srunfrm2_Form.physicalCPU.Text = ""
        srunfrm2_Form.modelLCPU.Text = ""
        srunfrm2_Form.modelPCPU.Text = ""

        ' Shows only the part after the last backslash. With no backslash, LastIndexOf gives -1
        ' and the whole name is shown.
        srunfrm2_Form.fileName.Text = nam.Substring(nam.LastIndexOf("\") + 1)

        srunfrm2_Form.stopButton.Enabled = True
        srunfrm2_Form.restart.Enabled = False  ' <-- should be false
        srunfrm2_Form.PrintButton.Enabled = False ' <-- should be false
        srunfrm2_Form.returnButton.Enabled = False
        If cswi = 0 Then   ' no calibration
            srunfrm2_Form.Label8.Visible = False
            srunfrm2_Form.noCalibration.Visible = False
            srunfrm2_Form.Label7.Visible = False
            srunfrm2_Form.maxPctMiss.Visible = False
        Else
            srunfrm2_Form.Label7.Visible = True
            srunfrm2_Form.noCalibration.Text = "0"
            srunfrm2_Form.noCalibration.Visible = True
            srunfrm2_Form.Label8.Visible = True
            srunfrm2_Form.maxPctMiss.Visible = True
            srunfrm2_Form.maxPctMiss.Text = ""
        End If
        '  The following it has been moved to Srunfrm2 (method : ".Shown")
        '    still not sure it is a good idea to start at the same time the simulation
        '    starts, and the form with event time displays is shown ...
        runsw = 0

        Simulator.runsim()
        '
        ' running now on a form not modal, so ... Srunfrm2.Show mode vbModal
    End Sub

    Sub smrunall()
        '
        If IsNothing(srunfrm2_Form) Then
            srunfrm2_Form = New Srunfrm2
        End If
        flagRunSimFormShown = 0
        '
        ' nav: I hope there is a more elegant way to communicate changes from
        '      module to form, but for now, do it the hard way !!
        '
        srunfrm2_Form.realTimeUsed.Text = ""
        srunfrm2_Form.simulationTime.Text = ""
        srunfrm2_Form.physicalCPU.Text = ""
        srunfrm2_Form.modelLCPU.Text = ""
        srunfrm2_Form.modelPCPU.Text = ""

        srunfrm2_Form.fileName.Text = nam.Substring(nam.LastIndexOf("\") + 1)

        srunfrm2_Form.stopButton.Enabled = True
        srunfrm2_Form.restart.Enabled = False  ' <-- should be false
        srunfrm2_Form.PrintButton.Enabled = False ' <-- should be false
        srunfrm2_Form.returnButton.Enabled = False
        If cswi = 0 Then   ' no calibration
            srunfrm2_Form.Label8.Visible = False
            srunfrm2_Form.noCalibration.Visible = False
            srunfrm2_Form.Label7.Visible = False
            srunfrm2_Form.maxPctMiss.Visible = False
        Else
            srunfrm2_Form.Label7.Visible = True
            srunfrm2_Form.noCalibration.Text = "0"
            srunfrm2_Form.noCalibration.Visible = True
            srunfrm2_Form.Label8.Visible = True
            srunfrm2_Form.maxPctMiss.Visible = True
            srunfrm2_Form.maxPctMiss.Text = ""
        End If
        '  The following it has been moved to Srunfrm2 (method : ".Shown")
        '    still not sure it is a good idea to start at the same time the simulation
        '    starts, and the form with event time displays is shown ...
        If minrun = 0 Then   '  if not set to run in background ;-)
            If flagRunSimFormShown = 0 Then
                srunfrm2_Form.Show()
                flagRunSimFormShown = 1
            End If
        End If

        '
        ' running now on a form not modal, so ... Srunfrm2.Show mode vbModal
    End Sub
    ''' <summary>
    ''' Strips trailing spaces only (not tabs). Example: "AB  " gives "AB". Empty or all-space input
    ''' gives "".
    ''' </summary>
    Function spcfix(ByRef spcparm As String) As String
        Dim ij As Integer
        For ij = Len(spcparm) To 1 Step -1
            If Mid(spcparm, ij, 1) = " " Then
            Else
                Exit For
            End If
        Next
        spcfix = Left(spcparm, ij)
    End Function

    Sub sprintfn()
        Dim i As Integer
        Dim alldata() As Object
        ' Date and time are taken once, so every later report carries the same stamp.
        If myDateString = Nothing Then
            myDateString = DateString
            myTimeString = TimeString
        End If
        ' In this mode an LPAR heading is written only when lpname(1) differs from the last one
        ' printed.
        If mrunsw = 3 Then
            If lpname(1) <> testlp1 Then
                ReDim alldata(0)
                alldata(0) = "Following results for LPAR " & lpname(1)
                WriteLine(3, alldata)
                ReDim alldata(0)
                alldata(0) = " "
                WriteLine(3, alldata)
                testlp1 = lpname(1)
            End If
        End If
        ReDim alldata(1)
        alldata(0) = myDateString
        alldata(1) = myTimeString
        WriteLine(3, alldata)
        ReDim alldata(0)
        alldata(0) = " "
        WriteLine(3, alldata)
        ReDim alldata(1)
        alldata(0) = " ACTIVE CONFIGURATION: "
        alldata(1) = nam
        WriteLine(3, alldata)
        ReDim alldata(4)
        alldata(0) = "Run Title"
        alldata(1) = "Total MIPS"
        alldata(2) = "MIPS per CP"
        alldata(3) = "Total CEC"
        alldata(4) = "Model CEC"
        ' Write keeps adding columns to the same record. The header row ends only at the WriteLine
        ' below, after the optional ZAAP/ZIIP columns and one column per group.
        Write(3, alldata)
        If zaapsw = 1 Then
            ReDim alldata(1)
            alldata(0) = "Total ZAAP"
            alldata(1) = "Model ZAAP"
            Write(3, alldata)
        End If
        If ziipsw = 1 Then
            ReDim alldata(1)
            alldata(0) = "Total ZIIP"
            alldata(1) = "Model ZIIP"
            Write(3, alldata)
        End If

        ' Blank sentinel, so group 1 never matches a previous row.
        wkl(0) = ""
        For i = 1 To nas
            ' Here only an exact trimmed "FILL" is skipped. Rows matching the previous name and
            ' priority are the split copies and get one column. The value loop below must use the
            ' same skip rules, or columns shift.
            If UCase(Trim(wkl(i))) = "FILL" Then GoTo 10
            If UCase(Trim(wkl(i))) = UCase(Trim(wkl(i - 1))) And fprty(i) = fprty(i - 1) Then
                GoTo 10
            End If
            ReDim alldata(0)
            alldata(0) = wkl(i)
            Write(3, alldata)
10:     Next i

        '
        Call Calcbusy()
        '
        '
        ReDim alldata(0)
        alldata(0) = " "
        WriteLine(3, alldata)
        ReDim alldata(4)
        alldata(0) = title
        alldata(1) = fmips * NCPU
        alldata(2) = fmips
        alldata(3) = GTBUSY
        alldata(4) = GMBUSY
        Write(3, alldata)
        If zaapsw = 1 Then
            ReDim alldata(1)
            alldata(0) = ZTBUSY
            alldata(1) = ZMBUSY
            Write(3, alldata)
        End If
        If ziipsw = 1 Then
            ReDim alldata(1)
            alldata(0) = ITBUSY
            alldata(1) = IMBUSY
            Write(3, alldata)
        End If
        For i = 1 To nas
            If UCase(Trim(wkl(i))) = "FILL" Then GoTo 2
            If UCase(Trim(wkl(i))) = UCase(Trim(wkl(i - 1))) And fprty(i) = fprty(i - 1) Then
                GoTo 2
            End If
            '
            sprintfn_nPRSUB3(i)
            '
            If MS(i) = "B" Then
                ' Batch groups report ff9 from the helper; all other types report ff7.
                ff2 = ff9
            Else
                ff2 = ff7
            End If

            ReDim alldata(0)
            alldata(0) = ff2
            Write(3, alldata)
2:      Next i
        ReDim alldata(0)
        alldata(0) = " "
        WriteLine(3, alldata)
        ReDim alldata(0)
        alldata(0) = " "
        WriteLine(3, alldata)

    End Sub

    Private Sub sprintfn_nPRSUB3(ByRef i As Integer)
        Dim ztc As Double

        ff2 = FXRTOT(i)
        ' File number 3 must already be open for output.
        ff3 = fcpuas(i) * 100 / FTIME
        ' This intruduced a problem at very low arrival rates (values like FARRIV = 0.001 FPATH = 0.1 and Fterms =15) as the FRESPC(i) ends with very high values.
        ' therefore a test ensuring that the arrival rates is more than 0.
        If FARRIV(i) <= 0 Then
            ff7 = 0
        Else
            ' This is Double division, so a zero denominator gives Infinity or NaN rather than an
            ' exception.
            ff7 = FRESPC(i) * FINTER / (FXRTOT(i) + NQTOT(i))
        End If
        If MS(i) = "B" Then
            ' For batch rows, ztc adds up the CPU work per terminal: general CPU, minus the
            ' FEINTER share, scaled by the adjusted MIPS and overhead. A zero ftermx(i) gives
            ' Infinity or NaN here.
            ztc = adjfmips * FLOH * (fcpuas(i) / ftermx(i) - FEINTER(i) * FTIME)
            ' The specialty pools are added only when their switch is on and the group has both a
            ' path length and time used on that pool.
            If zaapsw = 1 And zfpath(i) > 0 And zfcpuas(i) > 0 Then
                ztc = ztc + adjzfmips * zfloh * (zfcpuas(i) / ftermx(i))
            End If
            If ziipsw = 1 And ifpath(i) > 0 And ifcpuas(i) > 0 Then
                ztc = ztc + adjifmips * ifloh * (ifcpuas(i) / ftermx(i))
            End If
            ' Guards against division by zero. A batch group with no CPU work reports 0.
            If ztc = 0 Then
                ff9 = 0
            Else
                ff9 = FTIME * 100 / ztc
            End If
        End If
    End Sub


End Module
