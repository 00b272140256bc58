' Prints a run report to the default printer. It starts with a header holding the run date and
' time, the configuration and the processor descriptions. Next come a table of workload
' definitions, the general, zAAP and zIIP LPAR definition tables, then utilization figures and one
' results row per workload. A running line count in i is checked against the page limit in y (50),
' and a new page is started when the next section would not fit. Calcbusy is called just before
' the utilization figures are printed, and sprintres_sPRSUB2 is called for each workload before
' that workload's ff values are printed.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module MODULEM
    Public Sub sprintres()
        Dim e, i As Integer
        Dim nout As Integer
        Dim as_Renamed, j, y As Integer
        ' The timestamp is captured only when it is not already set, so later calls to this
        ' routine reuse the first date and time.
        If myDateString = Nothing Then
            myDateString = DateString
            myTimeString = TimeString
        End If
        ' Looks for an installed Courier New font so that the TAB column positions line up in a
        ' fixed-width face; the first match jumps straight to L1.
        For e = 0 To Printer.FontCount - 1
            If Left(UCase(Printer.Fonts(e)), 11) = "COURIER NEW" Then
                Printer.FontName = Printer.Fonts(e)
                Printer.FontSize = 10
                GoTo L1
            End If
        Next e
        ' If no Courier New was found, the routine falls back to "courier". If that assignment
        ' raises an error, L2 resumes at L1, and printing goes on in whatever font is current.
        On Error GoTo L2
        Printer.FontName = "courier"
L1:
        On Error GoTo 0
        y = 50
        j = 26 + nas + nlpars + znlpars
        as_Renamed = 10 + nas
        'this figures out where line 77 is - where the results section starts
        Printer.FontSize = 10
        Printer.Print()
        Printer.Print(" " & myDateString, TAB(40), myTimeString)
        Printer.Print()
        Printer.Print(" ACTIVE CONFIGURATION: " & nam)
        Printer.Print(" TITLE FOR THIS RUN: " & title)
        Printer.Print(" TOTAL RUN TIME (sec): " & FTOTIM & "    TIME INTERVAL (sec): " & FINTER)
        Printer.Print(" CPU DESCRIPTION: " & cpu)
        Printer.Print(" CPU SPEED (mips): " & fmips & "       # OF CPUs: " & NCPU & "    HiperDispatch=" & hypthr)
        ' i counts the lines printed on the current page; the header so far is 7 lines.
        i = 7   'number of lines so far
        If zaapsw = 1 Then
            Printer.Print(" ZAAP DESCRIPTION: " & ZCPU)
            Printer.Print(" ZAAP SPEED (mips): " & zfmips & "       # OF CPUs: " & zncpu)
            i += 2  'if zaap, 2 more lines
        End If
        If ziipsw = 1 Then
            Printer.Print(" ZIIP DESCRIPTION: " & ICPU)
            Dim q As String = ""
            If zAAPonzIIP = 1 Then
                q = "       zAAP on zIIP"
            End If
            Printer.Print(" ZIIP SPEED (mips): " & ifmips & "       # OF CPUs:" & incpu & q)
            i += 2  'if AAP or IIP, 2 more lines
        End If
        ' Write leaves the print position on the same line, so both response times share one line,
        ' which the following Print then ends.
        Printer.Write(" PAGE PACK RESP. TIME (sec): " & VB6.Format(FPFSRV, f54))
        Printer.Print("       E-STOR RESP. TIME (sec): " & VB6.Format(FESRV, f76))
        Printer.Print(" # OF WORKLOADS: " & nas & "       # OF LPARS: " & nlpars)

        Printer.Print()
        Printer.Print("                 PATH LEN   ZAAP       ARRIV  I/O   PF    DISK  ESTOR # OF  TRANS" &
                      " TYPE")
        Printer.Print("   WORKLOAD PRTY    (x 1M)  PATH LEN   RATE   RATE  RATE  RESP  RATE USERS  S/M/B/#")

        i += 5  ' 4 lines plus Print() line above

        For e = 1 To nas
            ' Each workload row is built from several Write calls and finished by the Print in the
            ' If below. The inner Format applies a numeric pattern, and the outer "@" mask
            ' right-aligns the result in a fixed-width field. For example, a priority of 5 becomes
            ' "05" and then " 05".
            Printer.Write(VB6.Format(e, F2), TAB(4), wkl(e), TAB(13), VB6.Format(VB6.Format(fprty(e), "#00"), "@@@"), TAB(17), VB6.Format(VB6.Format(FPATH(e), f94), "@@@@@@@@@"))  'removed comma
            Printer.Write(TAB(2), VB6.Format(VB6.Format(zfpath(e), f94), "@@@@@@@@@"))
            Printer.Write(TAB(3), VB6.Format(VB6.Format(FARRIV(e), f62), "@@@@@@"))
            Printer.Write(TAB(2), VB6.Format(VB6.Format(FIOR(e), f4), "@@@@"), TAB(7), VB6.Format(VB6.Format(FPFR(e), ""), "@@@@@"), TAB(14), VB6.Format(VB6.Format(FIOSRV(e), f64), "@@@@@@"))
            Printer.Write(TAB(2), VB6.Format(VB6.Format(FERATE(e), f5), "@@@@@"))
            ' Rows of type "B" format ftermx with f62 in a 6-wide field; all other types use f5 in
            ' a 5-wide field.
            If MS(e) = "B" Then     'b3
                Printer.Print(TAB(3), VB6.Format(VB6.Format(ftermx(e), f62), "@@@@@@"), TAB(11), MS(e))    '"B"
            Else
                Printer.Print(TAB(3), VB6.Format(VB6.Format(ftermx(e), f5), "@@@@@"), TAB(11), MS(e))
            End If
        Next e
        i += nas        'line for each workload
        ' Reserves room for the 10 fixed lines plus one line per general and zAAP LPAR. For
        ' example, i=30, nlpars=5 and znlpars=3 gives 48, which fits within 50. With nlpars=8 the
        ' total is 51, so a new page starts and i resets to 1.
        If i + 10 + nlpars + znlpars > y Then
            Printer.NewPage()
            i = 1
        End If

        Printer.Print()
        Printer.Print(TAB(26), "GENERAL CP LPAR DEFINITIONS")
        Printer.Print(TAB(20), "# LCPUS     WEIGHT    TOTAL")
        Printer.Print(TAB(32), "FACTOR    MIPS   CAPPED (Y/N)")

        i += 4      'number of lines just printed

        For e = 1 To nlpars
            ' The first LPAR row leaves the total MIPS column blank; every later row prints FLMIPS
            ' at column 39.
            If e = 1 Then
                Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), lpname(e), TAB(21), VB6.Format(VB6.Format(NLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(NWTS(e), f62), "@@@@@@"), TAB(54), capsw(e))
            Else
                Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), lpname(e), TAB(21), VB6.Format(VB6.Format(NLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(NWTS(e), f62), "@@@@@@"), TAB(39), VB6.Format(VB6.Format(FLMIPS(e), f82), "@@@@@@@@"), TAB(54), capsw(e))

            End If
        Next e

        Printer.Print(" ")
        Printer.Print(TAB(2), "LPAR OVERHEAD (%)", TAB(21), VB6.Format(FLPAROH, f62))
        i += nlpars + 1    'number of lines just printed

        If zaapsw = 1 Then   'print the zaap defns for lpars if zaapsw is on
            Printer.Print()
            Printer.Print(TAB(26), "ZAAP CP LPAR DEFINITIONS")
            Printer.Print(TAB(20), "# LCPUS     WEIGHT    TOTAL")
            Printer.Print(TAB(32), "FACTOR    MIPS   CAPPED (Y/N)")
            ' Same layout as the general LPAR table, but driven by the z-prefixed arrays and the
            ' znlpars count.
            For e = 1 To znlpars
                If e = 1 Then
                    Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), zlpname(e), TAB(21), VB6.Format(VB6.Format(zNLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(zNWTS(e), f62), "@@@@@@"), TAB(54), zcapsw(e))
                Else
                    Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), zlpname(e), TAB(21), VB6.Format(VB6.Format(zNLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(zNWTS(e), f62), "@@@@@@"), TAB(39), VB6.Format(VB6.Format(zFLMIPS(e), f82), "@@@@@@@@"), TAB(54), zcapsw(e))
                End If
            Next e
            Printer.Print(" ")
            Printer.Print(TAB(2), "LPAR OVERHEAD (%)", TAB(21), VB6.Format(zFLPAROH, f62))
            i += znlpars + 7    '7 more lines since printing just zAAP defns
        End If

        ' This check uses nas as the size estimate for the upcoming results rows. When no page
        ' break is needed, a blank line is printed instead.
        If i + 10 + nas > y Then
            Printer.NewPage()
            i = 1
        Else
            Printer.Print(" ")
        End If

        If ziipsw = 1 Then   'print the zIIP defns for lpars if ziipsw is on
            Printer.Print()
            Printer.Print(TAB(26), "ZIIP CP LPAR DEFINITIONS")
            Printer.Print(TAB(20), "# LCPUS     WEIGHT    TOTAL")
            Printer.Print(TAB(32), "FACTOR    MIPS   CAPPED (Y/N)")
            ' Same layout again, this time for zIIP LPARs from the i-prefixed arrays and the
            ' inlpars count.
            For e = 1 To inlpars
                If e = 1 Then
                    Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), ilpname(e), TAB(21), VB6.Format(VB6.Format(iNLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(iNWTS(e), f62), "@@@@@@"), TAB(54), icapsw(e))
                Else
                    Printer.Print(TAB(1), VB6.Format(VB6.Format(e, F2), "@@"), TAB(4), ilpname(e), TAB(21), VB6.Format(VB6.Format(iNLCPU(e), f62), "@@@@@@"), TAB(32), VB6.Format(VB6.Format(iNWTS(e), f62), "@@@@@@"), TAB(39), VB6.Format(VB6.Format(iFLMIPS(e), f82), "@@@@@@@@"), TAB(54), icapsw(e))
                End If
            Next e
            Printer.Print(" ")
            Printer.Print(TAB(2), "LPAR OVERHEAD (%)", TAB(21), VB6.Format(iFLPAROH, f62))
            i += inlpars + 7    '7 more lines since printing just zIIP defns
        End If

        ' Adds 3 to the count for each enabled engine type before the page check below.
        If zaapsw = 1 Then i += 3 'the 3 blank lines below for zAAP output
        If ziipsw = 1 Then i += 3 'the 3 blank lines below for zIIP
        If i + 10 + nas > y Then
            Printer.NewPage()
            i = 1
        Else
            Printer.Print(" ")
        End If
        ' Called immediately before the busy percentages are printed, which keeps it ahead of the
        ' GTBUSY/ZTBUSY/ITBUSY output.
        Calcbusy()
        Printer.Print(TAB(26), "******** RESULTS ********")
        ' Simulation time and real time are read as text from controls on srunfrm2_Form and
        ' reformatted with f82.
        Printer.Write(" SIMULATION TIME USED (sec): " & VB6.Format(srunfrm2_Form.simulationTime.Text, f82))
        Printer.Print("  REAL TIME USED (sec): " & VB6.Format(srunfrm2_Form.realTimeUsed.Text, f82))
        Printer.Print(" ")
        Printer.Print(" GENERAL CP PROCESSOR UTILIZATION")
        Printer.Write(" PHYSICAL CPU BUSY = " & VB6.Format(GTBUSY, f62))
        Printer.Write("  MODEL LCPU BUSY = " & VB6.Format(GMLBUSY, f62))
        Printer.Print("  MODEL PCPU BUSY = " & VB6.Format(GMBUSY, f62))

        Printer.Print(" ")
        If zaapsw = 1 Then
            Printer.Print(" ZAAP PROCESSOR UTILIZATION")
            Printer.Write(" PHYSICAL CPU BUSY = " & VB6.Format(ZTBUSY, f62))
            Printer.Write("  MODEL LCPU BUSY = " & VB6.Format(ZMLBUSY, f62))
            Printer.Print("  MODEL PCPU BUSY = " & VB6.Format(ZMBUSY, f62))
            Printer.Print(" ")
        End If

        If ziipsw = 1 Then
            Printer.Print(" ZIIP PROCESSOR UTILIZATION")
            Printer.Write(" PHYSICAL CPU BUSY = " & VB6.Format(ITBUSY, f62))
            Printer.Write("  MODEL LCPU BUSY = " & VB6.Format(IMLBUSY, f62))
            Printer.Print("  MODEL PCPU BUSY = " & VB6.Format(IMBUSY, f62))
            Printer.Print(" ")
        End If

        Printer.Print("Workload     X Count   CPU (%)  Page Flts   CPUR  NQ  AQLEN     Resp")

        For e = 1 To nas
            ' Called once per workload before the ff2 to ff9 values are used for that row.
            sprintres_sPRSUB2(e)
            Printer.Write(VB6.Format(VB6.Format(e, "0#"), "@@"), TAB(4), wkl(e), TAB(14), VB6.Format(VB6.Format(ff2, f7), "@@@@@@"), TAB(24), VB6.Format(VB6.Format(ff3, f62), "@@@@@@"), TAB(34), VB6.Format(VB6.Format(ff4, f6), "@@@@@@"))
            ' The NQ column shows NQTOT minus one, floored at zero. For example, NQTOT 4 prints 3,
            ' and NQTOT 1 or 0 prints 0.
            If NQTOT(e) > 1 Then
                nout = NQTOT(e) - 1
            Else
                nout = 0
            End If
            Printer.Write(TAB(4), VB6.Format(VB6.Format(ff5, f64), "@@@@@@"), TAB(10), VB6.Format(VB6.Format(nout, f4), "@@@@"))
            ' A "B" workload with positive fcpuas ends its row with an elongation figure instead
            ' of the AQLEN and Resp columns.
            If MS(e) = "B" And fcpuas(e) > 0 Then     '4
                Printer.Print(TAB(4), "ELONGATION= " & VB6.Format(ff9, f62))
            Else

                ' Those two columns are printed only when the workload has a positive arrival
                ' rate; otherwise the row is simply ended.
                If FARRIV(e) > 0 Then
                    Printer.Print(TAB(2), VB6.Format(VB6.Format(ff6, f62), "@@@@@@"), TAB(11), VB6.Format(VB6.Format(ff7, f62), "@@@@@@"))
                Else
                    Printer.Print()

                End If
            End If
        Next e

        ' EndDoc finishes the print job, and Exit Sub keeps normal flow from falling into the L2
        ' handler.
        Printer.EndDoc()
        Exit Sub
' Reached only through the On Error set before the fallback font assignment; it resumes at L1 and
' skips the failed assignment.
L2:
        Resume L1
    End Sub
End Module
