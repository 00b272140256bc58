' Writes a plain-text report of one simulation run to file number 2, which must already be open.
' sprintft prints the run settings, the workload table, the general, zAAP and zIIP LPAR tables,
' processor utilization and a per-workload results table, in that order. For each workload,
' sprintft_sPRSUB3 computes the shared module fields ff2 through ff9, and sprintft reads them
' right after the call. zAAP and zIIP sections appear only when zaapsw or ziipsw is 1.
Imports RENVOVO.MODULEC
Imports System.Math
Partial Module MODULEM
    'for results printout
    'for results printout

#Region "Sprint Module"
    Public Sub sprintft()
        Dim crossoverFlag, honorFlag As String
        Dim j, queuedCount As Integer
        Dim zaapOnZiipText As String
        Dim workloadFields, firstLparFields, lparFields, firstZaapLparFields, zaapLparFields, firstZiipLparFields, ziipLparFields As Object()
        Dim resultFields As String()

        ' The date and time are captured only when myDateString is not yet set, so later reports
        ' reuse the same stamp.
        If myDateString = Nothing Then
            myDateString = DateString
            myTimeString = TimeString
        End If
        PrintLine(2, " " & myDateString, TAB(20), myTimeString)
        PrintLine(2, " ")
        PrintLine(2, " ACTIVE CONFIGURATION: " & nam)
        PrintLine(2, " TITLE FOR THIS RUN: " & title)
        ' Print does not end the line, so the run time and the time interval share one output
        ' line.
        Print(2, " TOTAL RUN TIME (sec): " & CStr(FTOTIM))
        PrintLine(2, "   TIME INTERVAL (sec): " & FINTER.ToString("0.000#", us))
        PrintLine(2, " CPU DESCRIPTION: " & cpu)
        PrintLine(2, " CPU SPEED (mips): " & fmips.ToString("#####.00", us), TAB(34), "# OF CPUs: " & CStr(NCPU), TAB(59), "HiperDispatch=" & hypthr)
        If zaapsw = 0 Then
            PrintLine(2, " ZAAP DESCRIPTION: None")
            PrintLine(2, " ZAAP SPEED (mips): N/A", TAB(34), "# OF CPUs: N/A")
        Else
            PrintLine(2, " ZAAP DESCRIPTION: " & ZCPU)
            PrintLine(2, " ZAAP SPEED (mips):" & zfmips.ToString("#####.00", us), TAB(34), "# OF CPUs: " & CStr(zncpu))
            ' Any nonzero zcross or zhonor prints as Y and zero prints as N.
            If zcross = 0 Then
                crossoverFlag = "N"
            Else
                crossoverFlag = "Y"
            End If
            If zhonor = 0 Then
                honorFlag = "N"
            Else
                honorFlag = "Y"
            End If
            PrintLine(2, " IFACrossover=" & crossoverFlag & "     IFAHonorPriority=" & honorFlag)
        End If
        If ziipsw = 0 Then
            PrintLine(2, " ZIIP DESCRIPTION: None")
            PrintLine(2, " ZIIP SPEED (mips): N/A", TAB(34), "# OF CPUs: N/A")
        Else
            PrintLine(2, " ZIIP DESCRIPTION: " & ICPU)
            zaapOnZiipText = ""
            ' The zAAP-on-zIIP note appears at column 59 only when zAAPonzIIP is exactly 1;
            ' otherwise that slot prints nothing.
            If zAAPonzIIP = 1 Then zaapOnZiipText = "zAAP on zIIP"
            PrintLine(2, " ZIIP SPEED (mips):" & ifmips.ToString("#####.00", us), TAB(34), "# OF CPUs: " & CStr(incpu), TAB(59), zaapOnZiipText)
        End If
        ' Print and the TAB(42) in the next PrintLine put both response times on one line.
        Print(2, " PAGE PACK RESP. TIME (sec): " & FPFSRV.ToString(f54, us))
        PrintLine(2, TAB(42), "E-STOR RESP. TIME (sec): " & FESRV.ToString(f76, us))
        PrintLine(2, " # OF WORKLOADS: " & CStr(nas), TAB(30), "# OF LPARS: " & CStr(nlpars))
        PrintLine(2, " ")
        PrintLine(2, TAB(18), "PATH LEN   ZAAP       ZIIP        ARRIV  I/O   PF    DISK  ESTOR # OF  TRANS TYPE")
        PrintLine(2, TAB(4), "WORKLOAD PRTY    (x 1M)  PATH LEN   PATH LEN    RATE   RATE  RATE  RESP  RATE USERS  S/M/B/#")
        ' Workload arrays are read from index 1 through nas, so nothing is printed when nas is 0.
        For j = 1 To nas
            ' The format string below uses slots 0 through 12, one per column of the two header
            ' lines above.
            workloadFields = New Object(13) {}
            workloadFields(0) = j.ToString(F2, us)
            workloadFields(1) = wkl(j)
            workloadFields(2) = fprty(j).ToString("#00", us)
            workloadFields(3) = FPATH(j).ToString(f94, us)
            workloadFields(4) = zfpath(j).ToString(f94, us)
            workloadFields(5) = ifpath(j).ToString(f94, us)
            workloadFields(6) = FARRIV(j).ToString(f62, us)
            workloadFields(7) = FIOR(j).ToString(f4, us)
            workloadFields(8) = FPFR(j).ToString("", us)
            workloadFields(9) = FIOSRV(j).ToString(f64, us)
            workloadFields(10) = FERATE(j).ToString(f5, us)
            ' Batch workloads ("B") format ftermx with f62, while every other type uses f5.
            If MS(j) = "B" Then
                workloadFields(11) = ftermx(j).ToString(f62, us)
            Else
                workloadFields(11) = ftermx(j).ToString(f5, us)
            End If
            workloadFields(12) = MS(j)
            PrintLine(2, String.Format("{0,-2} {1,-8} {2,3} {3,9} {4,9}  {5,9}    {6,6}  {7,4}{8,5}  {9,6}{10,5}{11,7}    {12,1}", workloadFields))
        Next j
        PrintLine(2, " ")
        PrintLine(2, TAB(26), "GENERAL CP LPAR DEFINITIONS")
        PrintLine(2, TAB(18), "# LCPUS     WEIGHT      TOTAL")
        PrintLine(2, TAB(30), "FACTOR      MIPS   CAPPED (Y/N)")
        For j = 1 To nlpars
            ' The first LPAR row has no total MIPS value, and its format leaves that column blank.
            ' Every later row prints FLMIPS in it.
            If j = 1 Then
                firstLparFields = New Object(4) {}
                firstLparFields(0) = lpname(j)
                firstLparFields(1) = NLCPU(j).ToString(f62, us)
                firstLparFields(2) = NWTS(j).ToString(f82, us)
                firstLparFields(3) = capsw(j)
                PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}                 {3,1}", firstLparFields))
            Else
                lparFields = New Object(5) {}
                lparFields(0) = lpname(j)
                lparFields(1) = NLCPU(j).ToString(f62, us)
                lparFields(2) = NWTS(j).ToString(f82, us)
                lparFields(3) = FLMIPS(j).ToString(f82, us)
                lparFields(4) = capsw(j)
                PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}  {3,8}       {4,1}", lparFields))
            End If
        Next j
        PrintLine(2, " ")
        ' The general CP overhead prints once after all LPAR rows.
        PrintLine(2, TAB(2), "LPAR OVERHEAD (%)", TAB(21), FLPAROH.ToString(f62, us))
        If zaapsw = 1 Then
            PrintLine(2, " ")
            PrintLine(2, TAB(26), "ZAAP CP LPAR DEFINITIONS")
            PrintLine(2, TAB(18), "# LCPUS     WEIGHT      TOTAL")
            PrintLine(2, TAB(30), "FACTOR      MIPS   CAPPED (Y/N)")
            ' The zAAP table follows the same layout as the general CP table but reads the
            ' z-prefixed arrays and counts znlpars rows.
            For j = 1 To znlpars
                If j = 1 Then
                    firstZaapLparFields = New Object(4) {}
                    firstZaapLparFields(0) = zlpname(j)
                    firstZaapLparFields(1) = zNLCPU(j).ToString(f62, us)
                    firstZaapLparFields(2) = zNWTS(j).ToString(f82, us)
                    firstZaapLparFields(3) = zcapsw(j)
                    PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}                 {3,1}", firstZaapLparFields))
                Else
                    zaapLparFields = New Object(5) {}
                    zaapLparFields(0) = zlpname(j)
                    zaapLparFields(1) = zNLCPU(j).ToString(f62, us)
                    zaapLparFields(2) = zNWTS(j).ToString(f82, us)
                    zaapLparFields(3) = zFLMIPS(j).ToString(f82, us)
                    zaapLparFields(4) = zcapsw(j)
                    PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}  {3,8}       {4,1}", zaapLparFields))
                End If
            Next j
            PrintLine(2, " ")
            PrintLine(2, TAB(2), "LPAR OVERHEAD (%)", TAB(21), zFLPAROH.ToString(f62, us))
        End If
        If ziipsw = 1 Then
            PrintLine(2, " ")
            PrintLine(2, TAB(26), "ZIIP CP LPAR DEFINITIONS")
            PrintLine(2, TAB(18), "# LCPUS     WEIGHT      TOTAL")
            PrintLine(2, TAB(30), "FACTOR      MIPS   CAPPED (Y/N)")
            ' The zIIP table reads the i-prefixed arrays and counts inlpars rows.
            For j = 1 To inlpars
                If j = 1 Then
                    firstZiipLparFields = New Object(4) {}
                    firstZiipLparFields(0) = ilpname(j)
                    firstZiipLparFields(1) = iNLCPU(j).ToString(f62, us)
                    firstZiipLparFields(2) = iNWTS(j).ToString(f82, us)
                    firstZiipLparFields(3) = icapsw(j)
                    PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}                 {3,1}", firstZiipLparFields))
                Else
                    ziipLparFields = New Object(5) {}
                    ziipLparFields(0) = ilpname(j)
                    ziipLparFields(1) = iNLCPU(j).ToString(f62, us)
                    ziipLparFields(2) = iNWTS(j).ToString(f82, us)
                    ziipLparFields(3) = iFLMIPS(j).ToString(f82, us)
                    ziipLparFields(4) = icapsw(j)
                    PrintLine(2, String.Format(" {0,-8}           {1,6}  {2,8}  {3,8}       {4,1}", ziipLparFields))
                End If
            Next j
            PrintLine(2, " ")
            PrintLine(2, TAB(2), "LPAR OVERHEAD (%)", TAB(21), iFLPAROH.ToString(f62, us))
        End If
        PrintLine(2, " ")
        PrintLine(2, TAB(26), "******** RESULTS ********")
        ' Simulation and real time come from the text of the run form's fields, so those fields
        ' must hold numeric text when the report is written.
        Print(2, " SIMULATION TIME USED (sec): " & CDbl(srunfrm2_Form.simulationTime.Text).ToString(f82, us))
        PrintLine(2, "  REAL TIME USED (sec): " & CDbl(srunfrm2_Form.realTimeUsed.Text).ToString(f82, us))
        ' Calcbusy runs before GTBUSY, ZTBUSY, ITBUSY and their model counterparts are printed
        ' below.
        Calcbusy()
        PrintLine(2, " ")
        PrintLine(2, " GENERAL CP PROCESSOR UTILIZATION")
        Print(2, " PHYSICAL CPU BUSY = " & GTBUSY.ToString(f62, us))
        Print(2, "  MODEL LCPU BUSY = " & GMLBUSY.ToString(f62, us))
        PrintLine(2, "  MODEL PCPU BUSY = " & GMBUSY.ToString(f62, us))
        PrintLine(2, " ")
        If zaapsw = 1 Then
            PrintLine(2, " ZAAP PROCESSOR UTILIZATION")
            Print(2, " PHYSICAL CPU BUSY = " & ZTBUSY.ToString(f62, us))
            Print(2, "  MODEL LCPU BUSY = " & ZMLBUSY.ToString(f62, us))
            PrintLine(2, "  MODEL PCPU BUSY = " & ZMBUSY.ToString(f62, us))
            PrintLine(2, " ")
        End If
        If ziipsw = 1 Then
            PrintLine(2, " ZIIP PROCESSOR UTILIZATION")
            Print(2, " PHYSICAL CPU BUSY = " & ITBUSY.ToString(f62, us))
            Print(2, "  MODEL LCPU BUSY = " & IMLBUSY.ToString(f62, us))
            PrintLine(2, "  MODEL PCPU BUSY = " & IMBUSY.ToString(f62, us))
            PrintLine(2, " ")
        End If
        PrintLine(2, "Workload     X Count   CPU (%)   zAAP(%)   zIIP(%) Page Flts   CPUR  NQ  AQLEN     Resp")
        For j = 1 To nas
            ' This call must come first, because it refreshes ff2 through ff9 for workload j.
            ' Without it, the row would show the previous workload's values.
            sprintft_sPRSUB3(j)
            resultFields = New String(13) {}
            resultFields(0) = j.ToString("0#", us)
            resultFields(1) = wkl(j)
            resultFields(2) = ff2.ToString(f7, us)
            resultFields(3) = ff3.ToString(f62, us)
            resultFields(4) = ff4.ToString(f6, us)
            resultFields(5) = ff5.ToString(f64, us)
            ' NQTOT is reduced by one and floored at zero. For example, NQTOT 3 prints 2, and
            ' NQTOT 1 or 0 prints 0.
            If NQTOT(j) > 1 Then
                queuedCount = NQTOT(j) - 1
            Else
                queuedCount = 0
            End If
            resultFields(6) = queuedCount.ToString(f4, us)
            ' Slots 9 and 10 hold zAAP and zIIP percent. The format strings place them right after
            ' CPU percent, so the column order is count, CPU, zAAP, zIIP, page faults, CPUR, NQ,
            ' AQLEN, Resp.
            resultFields(9) = ff3z.ToString(f62, us)
            resultFields(10) = ff3i.ToString(f62, us)
            ' For batch workloads, the AQLEN and Resp columns are replaced by the label
            ' ELONGATION= and the ff9 value.
            If MS(j) = "B" Then
                resultFields(7) = "ELONGATION="
                resultFields(8) = ff9.ToString(f62, us)
                PrintLine(2, String.Format("{0,-2} {1,-8} {2,7}    {3,6}    {9,6}    {10,6}   {4,6}   {5,6}{6,4}   {7,11} {8,-9}", resultFields))
            Else
                resultFields(7) = ff6.ToString(f62, us)
                resultFields(8) = ff7.ToString(f62, us)
                PrintLine(2, String.Format("{0,-2} {1,-8} {2,7}    {3,6}    {9,6}    {10,6}   {4,6}   {5,6}{6,4} {7,6}   {8,6}", resultFields))
            End If
        Next j
        PrintLine(2, " ")
    End Sub

    ''' <summary>
    ''' Derives one workload's report figures from its run totals and stores them in module-level
    ''' fields for sprintft to read.
    ''' </summary>
    Private Sub sprintft_sPRSUB3(ByRef i As Integer)
        ff2 = FXRTOT(i)
        ' CPU percent is CPU time over run time times 100. For example, fcpuas 30 and FTIME 120
        ' give 25.
        ff3 = fcpuas(i) * 100 / FTIME
        ' The response divisor adds completed and queued counts, so the result is undefined only
        ' when both are zero.
        ff7 = FRESPC(i) * FINTER / (FXRTOT(i) + NQTOT(i))
        ff4 = FPFTOT(i)
        ' Per-transaction CPU divides by FXRTOT + 1, which keeps the divisor positive when no
        ' transactions completed.
        ff5 = fcpuas(i) * FINTER / (FXRTOT(i) + 1)
        ' Average queue length is the accumulated queue total divided by run time.
        ff6 = FQLEN(i) / FTIME
        ff3z = zfcpuas(i) * 100 / FTIME
        ' ff5z and ff5i use the same per-transaction formula as ff5, applied to zAAP and zIIP
        ' time.
        ff5z = zfcpuas(i) * FINTER / (FXRTOT(i) + 1)
        ff3i = ifcpuas(i) * 100 / FTIME
        ff5i = ifcpuas(i) * FINTER / (FXRTOT(i) + 1)
        Dim cpuDemand As Double
        ' Only batch workloads set ff9. Other workloads leave ff9 as it was, but sprintft prints
        ' it only for batch.
        If MS(i) = "B" Then
            ' The general CP term scales CPU per terminal by adjfmips and FLOH, then subtracts
            ' FEINTER(i) times run time.
            cpuDemand = adjfmips * FLOH * (fcpuas(i) / ftermx(i) - FEINTER(i) * FTIME)
            ' The zAAP term is added only when zAAPs are enabled and this workload both has a zAAP
            ' path length and used zAAP time. The zIIP term on the next line follows the same
            ' rule.
            If zaapsw = 1 And zfpath(i) > 0 And zfcpuas(i) > 0 Then cpuDemand += adjzfmips * zfloh * (zfcpuas(i) / ftermx(i))
            If ziipsw = 1 And ifpath(i) > 0 And ifcpuas(i) > 0 Then cpuDemand += adjifmips * ifloh * (ifcpuas(i) / ftermx(i))
            ' A zero demand yields an elongation of 0 instead of dividing by zero.
            If cpuDemand = 0 Then
                ff9 = 0
            Else
                ' Elongation is run time over CPU demand, as a percent. For example, FTIME 100 and
                ' cpuDemand 80 give 125.
                ff9 = FTIME * 100 / cpuDemand
            End If
        End If
    End Sub
#End Region

End Module
