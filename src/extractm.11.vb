' Reads a fixed-column text performance report from rmfinfn several times over and writes
' comma-separated busy figures for each partition and interval. General CP partitions go to file
' 2, the second processor pool (AAP, IFA or ICF, chosen by COMMONPROC) to file 3, IIP partitions
' to file 4, IFL to file 8, separate ICF to file 9 and SMT mode and factor to file 11; the .LPR
' companions on files 5 to 7 get LCP, weight and capping columns. A discovery phase first finds
' headings that fix the column offset, busy columns, report layout and partition lists, and may
' show the lparsel dialog for each pool so the user can pick partitions. Before each output pass
' file 1 is closed and reopened to rewind it and rectyp is set, and lines are read through
' extrlpar_READLINE, skipping those that chkfilters rejects. Module-level state such as lin,
' offset, sysid, dat and tim is shared by every step, so the phases must run in their written
' order.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module Extractm
    Public Sub extrlpar()
        ' Static arrays of 61 slots (0 to 60) keep their contents between calls. Partition slots
        ' are numbered from 1, so numlcpu(n) holds the logical CP count of general partition n,
        ' and the array itself is handed to the selection dialog as lcp.
        Static numcpu() As Integer = New Integer(60) {}
        Static numlcpu() As Double = New Double(60) {}
        Dim misspctd, icfpos As Integer
        Dim xfact3 As Double
        Dim idptsw, iorig, icpusw, DUPLPAR As Integer
        Dim mixd As Boolean
        Dim rectyp As Integer
        Dim xfact2 As Double
        Dim zdptsw, zorig, zcpusw As Integer
        ' Cleared on entry. It is tested after the counting scan and again after the general pass,
        ' and the method returns at once when it reads 1.
        extrlpar_errsw = 0
        Dim mixdn0, mixdn2 As String
        Dim j, cpucnt, GOODF As Integer
        Dim naflpar As String
        Dim rx As Integer
        Dim ERRLOC, rmfout3fS As String
        Dim id, ifv3 As Integer
        Dim reading As Integer = 0
        Dim fa, PHYSCPX, es As Integer
        Dim holdded, pctcaptr, totdedcp, xfact As Double
        Dim holdfna As String
        ' Date, time, the date-layout switch and the column offset are module-level values that
        ' may remain from an earlier run, so they are reset before the report is scanned.
        tim = vbNullString
        dat = vbNullString
        DATSWI = 0
        offset = 0
        ' Closes every open file so that the fixed file numbers 1 to 9 and 11 used below are free.
        FileClose()

        ' While this handler is active, any failed open jumps to errtrap1, which reports ERRLOC.
        ' That is why ERRLOC is set to a readable name just before each open.
        On Error GoTo errtrap1
        ERRLOC = "LPAR Report File"
        FileOpen(2, rmfout1f, OpenMode.Output)
        ERRLOC = "ZAAP Report File"
        FileOpen(3, rmfout2f, OpenMode.Output)
        ERRLOC = "ZIIP Report File"
        FileOpen(4, rmfout3f, OpenMode.Output)
        Dim n, GOODF_3, wshft3 As Integer
        Dim icptype As String
        Dim m, reclen, hfv3 As Integer
        Dim newlpar As String
        Dim CDatasSW As Integer
        Dim curlpar As String
        Dim dupbusy, pctchg, totbusn As Double
        Dim mixdn1 As String
        ' For example, "CPU.RPT" gives a companion file "CPU.LPR" on file 5, which holds LCP,
        ' weight and capping columns. Another name gets ".LPR" added, as "CPU.CSV.LPR".
        If Right(rmfout1f, 4) = ".RPT" Then
            Dim rptlprpt = Left(rmfout1f, Len(rmfout1f) - 3) & "LPR"
            ERRLOC = rptlprpt
            FileOpen(5, rptlprpt, OpenMode.Output)
        Else
            ERRLOC = rmfout1f & ".LPR"
            FileOpen(5, rmfout1f & ".LPR", OpenMode.Output)
        End If
        If Right(rmfout2f, 4) = ".RPT" Then
            Dim zrptlprpt = Left(rmfout2f, Len(rmfout2f) - 3) & "LPR"
            ERRLOC = zrptlprpt
            FileOpen(6, zrptlprpt, OpenMode.Output)
        Else
            ERRLOC = rmfout2f & ".LPR"
            FileOpen(6, rmfout2f & ".LPR", OpenMode.Output)
        End If
        If Right(rmfout3f, 4) = ".RPT" Then
            Dim irptlprpt = Left(rmfout3f, Len(rmfout3f) - 3) & "LPR"
            ERRLOC = irptlprpt
            FileOpen(7, irptlprpt, OpenMode.Output)
        Else
            ERRLOC = rmfout3f & ".LPR"
            FileOpen(7, rmfout3f & ".LPR", OpenMode.Output)
        End If
        ERRLOC = "IFL Report File"
        FileOpen(8, rmfout4f, OpenMode.Output)
        ERRLOC = "ICF Report File"
        FileOpen(9, rmfout5f, OpenMode.Output)
        ERRLOC = "SMT Report File for zIIPs"
        ' The SMT file name comes from the general report name, not from rmfout3f. The last four
        ' characters are dropped, so "CPU.RPT" and "CPU.CSV" both give "CPU.SMT.RPT".
        rmfout3fS = Left(rmfout1f, Len(rmfout1f) - 4) & ".SMT.RPT"
        FileOpen(11, rmfout3fS, OpenMode.Output)
        ERRLOC = "RMF Input File"
        FileOpen(1, rmfinfn, OpenMode.Input)
        ' Error trapping stops once every file is open, so later failures do not reach errtrap1.
        On Error GoTo 0

        Dim readmode As Integer
        Dim smtfact As Single
        Dim smtmode, xpt1, COMMONPROC, GOODF_2, wshft2 As Integer
        Dim zcptype As String = ""
        icptype = ""
        eofgcp = 0
        eofzcp = 0
        eoficp = 0
        eoffcp = 0
        eofccp = 0
        ' The counters numlps, znumlps, inumlps, id and j each hold the next free 1-based slot, so
        ' each list's length is its counter minus 1.
        znumlps = 1
        inumlps = 1
        id = 1
        j = 1
        numlps = 1
        CDatasSW = 0
        COMMONPROC = 0
        ' First scan: finds the CPU activity heading. A start in column 56 sets offset to 0 and
        ' column 57 sets it to 1, and offset is added to most later column lookups. CDatasSW = 1
        ' records that CPU activity data exists; it becomes 2 only if partition data is found
        ' later.
        While 1 = 1
            If EOF(1) Then
                MsgBox("Couldn't Find CPU REPORT", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            lin = LineInput(1)
            If Mid(lin, 56, 12) = "C P U  A C T" Then
                CDatasSW = 1
                offset = 0
                Exit While
            End If
            If Mid(lin, 57, 12) = "C P U  A C T" Then
                CDatasSW = 1
                offset = 1
                Exit While
            End If
        End While
        ' Continues from the same position to the MVS BUSY heading, whose column picks the report
        ' layout. MVSBUSYP and LPBUSYP become the start columns later read for the MVS busy and
        ' LPAR busy values; for example, a heading at 48 or 49 gives 47 and 31.
        While 1 = 1
            If EOF(1) Then
                MsgBox("Couldn't Find MVS BUSY LITERAL", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            readmode = 1
            lin = LineInput(1)
            If Mid(lin, 38, 8) = "MVS BUSY" Then
                MVSBUSYP = 36
                LPBUSYP = 23
                Exit While
            End If
            If Mid(lin, 37, 8) = "MVS BUSY" Then
                MVSBUSYP = 36
                LPBUSYP = 23
                Exit While
            End If
            If Mid(lin, 48, 8) = "MVS BUSY" Then
                MVSBUSYP = 47
                LPBUSYP = 31
                Exit While
            End If
            If Mid(lin, 49, 8) = "MVS BUSY" Then
                MVSBUSYP = 47
                LPBUSYP = 31
                Exit While
            End If
            If Mid(lin, 39, 8) = "MVS BUSY" Then
                MVSBUSYP = 38
                LPBUSYP = 22
                Exit While
            End If
            If Mid(lin, 40, 8) = "MVS BUSY" Then
                MVSBUSYP = 38
                LPBUSYP = 22
                Exit While
            End If
            If Mid(lin, 42, 8) = "MVS BUSY" Then
                MVSBUSYP = 41
                LPBUSYP = 25
                Exit While
            End If
            If Mid(lin, 43, 8) = "MVS BUSY" Then
                MVSBUSYP = 41
                LPBUSYP = 25
                Exit While
            End If
        End While
        Dim lpselwin, zlpselwin, ilpselwin As lparsel
        ' Reopening file 1 is how the input is rewound, because sequential input cannot seek back.
        FileClose(1)
        ERRLOC = "RMF Input File"
        FileOpen(1, rmfinfn, OpenMode.Input)
        ' For the two layouts with MVSBUSYP 38 or 47, counts filtered lines up to the first TOTAL
        ' line and stores two fewer in eofgcp, so a TOTAL on the 10th counted line gives 8. It
        ' then jumps to label 6, skipping the processor-type counting below.
        If MVSBUSYP = 38 Or MVSBUSYP = 47 Then
            GOODF = 0
            While 1 = 1
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 6
                If chkfilters() = 0 Then Continue While
                GOODF += 1
                If Mid(lin, 1, 5) = "TOTAL" Or Mid(lin, 2, 5) = "TOTAL" Or Mid(lin, 6, 5) = "TOTAL" Or Mid(lin, 7, 5) = "TOTAL" Then
                    eofgcp = GOODF - 2
                    GoTo 6
                End If
            End While
        End If
        ' The other layouts make the same count but leave only this loop, so the lines after TOTAL
        ' can still be checked for AAP, IFA and IIP rows.
        GOODF = 0
        While 1 = 1
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 6
            If chkfilters() = 0 Then Continue While
            GOODF += 1
            If Mid(lin, 6, 5) = "TOTAL" Or Mid(lin, 7, 5) = "TOTAL" Or Mid(lin, 1, 5) = "TOTAL" Or Mid(lin, 2, 5) = "TOTAL" Then
                eofgcp = GOODF - 2
                Exit While
            End If
        End While

        ' Counts the second-pool rows that follow the general TOTAL. A first IFA row starts a
        ' count that is stored in eofzcp at an AVERAGE or TOTAL line, and a non-IFA row inside
        ' that run jumps to label 5 to look for IIP rows. An AAP row skips ahead to its AVERAGE or
        ' TOTAL line and then falls into label 5.
        GOODF_2 = 0
        While 1 = 1
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) <> 1 Then
                If chkfilters() = 0 Then Continue While
                If Mid(lin, 6, 3) = "IFA" Or Mid(lin, 7, 3) = "IFA" Or Mid(lin, 7, 3) = "IFA" Or Mid(lin, 8, 3) = "IFA" Then
                    GOODF_2 += 1
                    While 1 = 1
                        readmode = 1
                        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 6
                        If chkfilters() = 0 Then Continue While
                        ' Reaching the IFA summary line goes straight to label 6, so in this case
                        ' no IIP count is made.
                        If Mid(lin, 6, 7) = "AVERAGE" Or Mid(lin, 7, 7) = "AVERAGE" Or Mid(lin, 6, 5) = "TOTAL" Or Mid(lin, 7, 5) = "TOTAL" Or Mid(lin, 1, 5) = "TOTAL" Or Mid(lin, 2, 5) = "TOTAL" Then
                            eofzcp = GOODF_2
                            GoTo 6
                        End If
                        If Mid(lin, 6, 3) = "IFA" Or Mid(lin, 7, 3) = "IFA" Or Mid(lin, 7, 3) = "IFA" Or Mid(lin, 8, 3) = "IFA" Then
                            GOODF_2 += 1
                        Else
                            GoTo 5
                        End If
                    End While
                End If
                If Mid(lin, 6, 3) = "AAP" Or Mid(lin, 7, 3) = "AAP" Or Mid(lin, 8, 3) = "AAP" Then
                    GOODF_2 += 1
                    While 1 = 1
                        readmode = 1
                        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 6
                        If chkfilters() = 0 Then Continue While
                        If Mid(lin, 6, 7) = "AVERAGE" Or Mid(lin, 7, 7) = "AVERAGE" Or Mid(lin, 6, 5) = "TOTAL" Or Mid(lin, 7, 5) = "TOTAL" Or Mid(lin, 1, 5) = "TOTAL" Or Mid(lin, 2, 5) = "TOTAL" Then
                            eofzcp = GOODF_2
                            Exit While
                        End If
                    End While
                End If
5:
                ' Checks the next filtered line for an IIP run. Its count goes into eoficp when an
                ' AVERAGE or TOTAL line closes it, and a non-IIP line ends the scan at label 6
                ' with eoficp unchanged.
                GOODF_3 = 0
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Exit While
                If chkfilters() = 0 Then GoTo 5
                If Mid(lin, 6, 3) = "IIP" Or Mid(lin, 7, 3) = "IIP" Or Mid(lin, 8, 3) = "IIP" Then
                    GOODF_3 += 1
                    While 1 = 1
                        readmode = 1
                        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 6
                        If chkfilters() = 0 Then Continue While
                        If Mid(lin, 6, 7) = "AVERAGE" Or Mid(lin, 7, 7) = "AVERAGE" Or Mid(lin, 6, 5) = "TOTAL" Or Mid(lin, 7, 5) = "TOTAL" Or Mid(lin, 1, 5) = "TOTAL" Or Mid(lin, 2, 5) = "TOTAL" Then
                            eoficp = GOODF_3
                            GoTo 6
                        End If
                        If Mid(lin, 6, 3) = "IIP" Or Mid(lin, 7, 3) = "IIP" Or Mid(lin, 8, 3) = "IIP" Then
                            GOODF_3 += 1
                        Else
                            GoTo 6
                        End If
                    End While
                End If
            End If
            Exit While
        End While
6:
        If extrlpar_errsw = 1 Then
            Return
        End If
        FileClose(1)
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        ' From the top of the file, finds the first START or DATE heading, which fixes DATSWI and
        ' offset. START means date and time share one line, DATE means the time is on the line
        ' after the date, and column 66 instead of 65 sets offset to 1.
        While 1 = 1
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            lin = LineInput(1)
            If Mid(lin, 65, 5) = "START" Then
                DATSWI = 0
                offset = 0
                Exit While
            End If
            If Mid(lin, 66, 5) = "START" Then
                DATSWI = 0
                offset = 1
                Exit While
            End If
            If Mid(lin, 65, 4) = "DATE" Then
                DATSWI = 1
                offset = 0
                Exit While
            End If
            If Mid(lin, 66, 4) = "DATE" Then
                DATSWI = 1
                offset = 1
                Exit While
            End If
        End While
        ' Rewinds again so that the partition-data search starts at the top.
        FileClose(1)
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0

        ' Looks for the partition data heading; finding it sets CDatasSW to 2. At end of file
        ' control goes to label 19 with CDatasSW still 1, which leads on to the CPU activity
        ' passes.
        While 1 = 1
            If EOF(1) Then GoTo 19
            lin = LineInput(1)
            If Mid(lin, 47, 7) = "P A R T" Then
                CDatasSW = 2
                Exit While
            End If
            If Mid(lin, 48, 7) = "P A R T" Then
                CDatasSW = 2
                Exit While
            End If
        End While
        ' Reads the interval header after the partition heading. sysid is four upper-cased
        ' characters at column 48+offset. With START, the date (10 characters at 71) and time (8
        ' at 82) are on one line; with DATE, the date is at 70 and the time comes from column 70
        ' of the following line.
        While 1 = 1
            DUPLPAR = 0
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            lin = LineInput(1)
            If Mid(lin, 65 + offset, 5) = "START" Then
                DATSWI = 0
                sysid = UCase(Mid(lin, 48 + offset, 4))
                dat = Mid(lin, 71 + offset, 10)
                tim = Mid(lin, 82 + offset, 8)
                Exit While
            End If
            If Mid(lin, 65 + offset, 4) = "DATE" Then
                DATSWI = 1
                sysid = UCase(Mid(lin, 48 + offset, 4))
                dat = Mid(lin, 70 + offset, 10)
                lin = LineInput(1)
                tim = Mid(lin, 70 + offset, 8)
                Exit While
            End If
        End While
19:
        ' Without partition data, the physical count, the type counts and the partition lists are
        ' all skipped.
        If CDatasSW = 1 Then GoTo 33
        ' Finds the physical processor count line. Three layouts label it NUMBER OF PHYSICAL at
        ' column 1, 65 or 51, with the count at 41, 105 or 90. PHYS PROC NUM at 51 sets mixd and
        ' gives a three-digit count at 67; mixd later selects type column 53 and the count at
        ' fa+offset instead of 51 and fa+offset-2. mixd is reset on each line, so only the matched
        ' line's layout counts.
        While 1 = 1
            ' Without this line, processing falls back to the CPU activity reports alone: the file
            ' is rewound and CDatasSW is set to 1 before jumping to label 33.
            If EOF(1) Then
                MsgBox("Couldn't Find NUMBER OF PHYSICAL Literal", MsgBoxStyle.OkOnly, "ERROR")
                MsgBox("Processing Continues Using CPU Activity Reports", MsgBoxStyle.OkOnly, "ERROR")
                FileClose(1)
                ERRLOC = rmfinfn
                FileOpen(1, rmfinfn, OpenMode.Input)
                On Error GoTo 0
                CDatasSW = 1
                GoTo 33
            End If
            mixd = False
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
            If Mid(lin, 1 + offset, 18) = "NUMBER OF PHYSICAL" Then
                If chkfilters() = 0 Then Continue While
                PHYSCPX = Val(Mid(lin, 41 + offset, 2))
                Exit While
            End If
            If Mid(lin, 65 + offset, 18) = "NUMBER OF PHYSICAL" Then
                If chkfilters() = 0 Then Continue While
                PHYSCPX = Val(Mid(lin, 105 + offset, 2))
                Exit While
            End If
            If Mid(lin, 51 + offset, 18) = "NUMBER OF PHYSICAL" Then
                If chkfilters() = 0 Then Continue While
                PHYSCPX = Val(Mid(lin, 90 + offset, 2))
                Exit While
            End If
            If Mid(lin, 51 + offset, 13) = "PHYS PROC NUM" Then
                If chkfilters() = 0 Then Continue While
                mixd = True
                PHYSCPX = Val(Mid(lin, 67 + offset, 3))
                Exit While
            End If
        End While
        ' The next line lists the processor types. With CP at column 20, only the CP count at 41
        ' is taken and zcpusw stays 0.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
        If Mid(lin, 20 + offset, 3) = "CP " Then
            PHYSCPX = Val(Mid(lin, 41 + offset, 2))
            zcpusw = 0
        Else
            ' Column-84 layout, read as a fixed sequence of lines. The line after CP gives ICF,
            ' IFA or AAP, with its count at 105; IFA sets COMMONPROC to 1. AAP sets it to 2 and
            ' then expects IFL, ICF and IIP lines in that order, consuming each line whether or
            ' not its label matches. A missing IIP line ends the extraction.
            If Mid(lin, 84 + offset, 3) = "CP " Then
                PHYSCPX = Val(Mid(lin, 105 + offset, 2))
                zcpusw = 0
                icpusw = 0
                COMMONPROC = 0
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                If Mid(lin, 84 + offset, 3) = "ICF" Then
                    zcpusw = Val(Mid(lin, 105 + offset, 2))
                End If
                If Mid(lin, 84 + offset, 3) = "IFA" Then
                    zcpusw = Val(Mid(lin, 105 + offset, 2))
                    COMMONPROC = 1
                End If
                If Mid(lin, 84 + offset, 3) = "AAP" Then
                    zcpusw = Val(Mid(lin, 105 + offset, 2))
                    COMMONPROC = 2
                    readmode = 1
                    If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    If Mid(lin, 84 + offset, 3) <> "IFL" Then
                        eoffcp = 0
                    Else
                        eoffcp = Val(Mid(lin, 105 + offset, 2))
                    End If
                    readmode = 1
                    If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    If Mid(lin, 84 + offset, 3) <> "ICF" Then
                        eofccp = 0
                    Else
                        eofccp = Val(Mid(lin, 105 + offset, 2))
                    End If
                    readmode = 1
                    If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    If Mid(lin, 84 + offset, 3) <> "IIP" Then
                        MsgBox("Could not find IIP Literal in column 85", MsgBoxStyle.OkOnly, "ERROR")
                        FileClose()
                        Return
                    End If
                    icpusw = Val(Mid(lin, 105 + offset, 2))
                End If
            End If
            ' Column-61 layout: type rows are read until the type column is blank. Counts come
            ' from column 67 (three digits) when mixd is set, otherwise from 90 (two digits). IFA
            ' or AAP counts go to zcpusw, IFL to eoffcp, ICF to eofccp and IIP to icpusw, and IIP
            ' also sets COMMONPROC to 2.
            If Mid(lin, 61 + offset, 3) = "CP " Then
                If mixd Then
                    PHYSCPX = Val(Mid(lin, 67 + offset, 3))
                    zcpusw = 0
                    COMMONPROC = 0
                    readmode = 1
                    If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    Do While Not (Mid(lin, 61 + offset, 3) = "   " Or Mid(lin, 61 + offset, 3) = "")
                        If Mid(lin, 61 + offset, 3) = "IFA" Then
                            zcpusw = Val(Mid(lin, 67 + offset, 3))
                            COMMONPROC = 1
                        End If
                        If Mid(lin, 61 + offset, 3) = "AAP" Then
                            zcpusw = Val(Mid(lin, 67 + offset, 3))
                            COMMONPROC = 2
                        End If
                        If Mid(lin, 61 + offset, 3) = "IFL" Then eoffcp = Val(Mid(lin, 67 + offset, 3))
                        If Mid(lin, 61 + offset, 3) = "ICF" Then eofccp = Val(Mid(lin, 67 + offset, 3))
                        If Mid(lin, 61 + offset, 3) = "IIP" Then
                            icpusw = Val(Mid(lin, 67 + offset, 3))
                            COMMONPROC = 2
                        End If
                        readmode = 1
                        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    Loop
                    ' With no IFA, AAP or IIP, ICF becomes the second pool. For CP 10 and ICF 2,
                    ' zcpusw becomes 2, eofccp becomes 0 and zcptype becomes "ICF".
                    If COMMONPROC = 0 Then
                        zcpusw = eofccp
                        eofccp = 0
                    End If
                Else
                    PHYSCPX = Val(Mid(lin, 90 + offset, 2))
                    zcpusw = 0
                    COMMONPROC = 0
                    readmode = 1
                    If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    Do While Not (Mid(lin, 61 + offset, 3) = "   " Or Mid(lin, 61 + offset, 3) = "")
                        If Mid(lin, 61 + offset, 3) = "IFA" Then
                            zcpusw = Val(Mid(lin, 90 + offset, 2))
                            COMMONPROC = 1
                        End If
                        If Mid(lin, 61 + offset, 3) = "AAP" Then
                            zcpusw = Val(Mid(lin, 90 + offset, 2))
                            COMMONPROC = 2
                        End If
                        If Mid(lin, 61 + offset, 3) = "IFL" Then eoffcp = Val(Mid(lin, 90 + offset, 2))
                        If Mid(lin, 61 + offset, 3) = "ICF" Then eofccp = Val(Mid(lin, 90 + offset, 2))
                        If Mid(lin, 61 + offset, 3) = "IIP" Then
                            icpusw = Val(Mid(lin, 90 + offset, 2))
                            COMMONPROC = 2
                        End If
                        readmode = 1
                        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 35
                    Loop
                    If COMMONPROC = 0 Then
                        zcpusw = eofccp
                        eofccp = 0
                    End If
                End If
            End If
            ' COMMONPROC picks the type code the second-pool pass filters on: 0 gives ICF, 1 gives
            ' IFA and 2 gives AAP. The third pool's code is IIP.
            Select Case COMMONPROC
                Case 0
                    zcptype = "ICF"
                Case 1
                    zcptype = "IFA"
                Case 2
                    zcptype = "AAP"
            End Select
            icptype = "IIP"
        End If
20:
        ' Label 20 skips lines until the PARTITION DATA heading at column 11 or 12 (+offset). A
        ' heading line shorter than 131 characters is treated as a truncated file and stops the
        ' run.
        If EOF(1) Then
            MsgBox("Couldn't Find LPAR REPORT", MsgBoxStyle.OkOnly, "ERROR")
            FileClose()
            Return
        End If
        lin = LineInput(1)
        If Not Mid(lin, 11 + offset, 14) = "PARTITION DATA" And Not Mid(lin, 12 + offset, 14) = "PARTITION DATA" Then GoTo 20
        If Len(lin) < 131 Then
            MsgBox("RMF Report has the wrong record length (less than 131 chars)! File may be truncated.", MsgBoxStyle.Critical, "File Error")
            FileClose()
            Return
        End If
        ' Per-pool accumulators. es, wshft2 and wshft3 sum the logical CPs of dedicated partitions
        ' in the general, second and IIP pools; dedsw, zdptsw and idptsw flag that a dedicated
        ' partition was seen. The share switches stay 1 unless a dialog sets them otherwise.
        es = 0
        dedsw = 0
        shrsw = 1
        wshft2 = 0
        zdptsw = 0
        zshrsw = 1
        wshft3 = 0
        idptsw = 0
        ishrsw = 1
        xpt1 = 0
        ' Finds the column heading that fixes fa, the column the logical CP count is read from
        ' (fa+offset-2, or fa+offset when mixd). After a NUM heading, lines are skipped until one
        ' is longer than 85+offset (or 84+offset) characters, with fa briefly holding that length
        ' test: a 130-character line at offset 0 gives 45 and passes, after which fa is set to 46,
        ' 47 or 48. xpt1 marks the two layouts whose DED flag sits one column further left.
        While 1 = 1
            If EOF(1) Then
                MsgBox("Couldn't Find NUMBER or PROCESSOR literal", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            lin = LineInput(1)
            If Mid(lin, 39 + offset, 6) = "NUMBER" Then
                fa = 45
                rx = 124
                lin = LineInput(1)
                Exit While
            End If
            If Mid(lin, 39 + offset, 9) = "PROCESSOR" Then
                fa = 40
                rx = 124
                lin = LineInput(1)
                Exit While
            End If
            If Mid(lin, 45 + offset, 4) = "NUM " Then
1:
                lin = LineInput(1)
                reclen = Len(lin)
                fa = reclen - 85 - offset
                If fa < 1 Then GoTo 1
                fa = 46
                Exit While
            End If
            If Mid(lin, 46 + offset, 4) = "NUM " Then
                xpt1 = 1
9:
                lin = LineInput(1)
                reclen = Len(lin)
                fa = reclen - 84 - offset
                If fa < 1 Then GoTo 9
                fa = 47
                Exit While
            End If
            If Mid(lin, 48 + offset, 4) = "NUM " Then
                xpt1 = 1
7:
                lin = LineInput(1)
                reclen = Len(lin)
                fa = reclen - 84 - offset
                If fa < 1 Then GoTo 7
                fa = 48
                Exit While
            End If
        End While
25:
        ' Labels 25 and 31 read partition rows until the next CPU activity heading or end of file.
        ' A row marker " A " at column 13 is the layout where every partition goes into the
        ' general list, with the flag at 21 or ICF at 44. A marker at column 11 sends rows to
        ' dispatch by processor type, with the flag at misspctd 15 or 16; weight and capping are
        ' later read relative to misspctd.
        icfpos = 1
31:
        If EOF(1) Or Mid(lin, 56, 12) = "C P U  A C T" Or Mid(lin, 57, 12) = "C P U  A C T" Then GoTo 24
        If Mid(lin, 13 + offset, 3) = " A " Then
            misspctd = 21
            icfpos = 44
        ElseIf Mid(lin, 11 + offset, 3) = " A " Then
            If xpt1 = 1 Then
                misspctd = 15
            Else
                misspctd = 16
            End If
            icfpos = 9
            If mixd Then GoTo 13
            GoTo 8
        Else
            ' Lines without a row marker are skipped; running out of file here ends the
            ' extraction.
            If EOF(1) Then
                MsgBox("Couldn't Find TOTAL Line", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Return
            End If
            lin = LineInput(1)
            GoTo 31
        End If
        ' Column-13 layout: a DED flag or an ICF type counts the partition as dedicated and adds
        ' its logical CPs to es.
        If Mid(lin, misspctd + offset, 3) = "DED" Or Mid(lin, icfpos + offset, 3) = "ICF" Then
            lptype(numlps) = "DED"
            es += Val(Mid(lin, fa + offset - 2, 4))
            dedsw = 1
        Else
            lptype(numlps) = "SHR"
        End If
        lpname(numlps) = Mid(lin, 1 + offset, 8)
        numlcpu(numlps) = Val(Mid(lin, fa + offset - 2, 4))
        ' A dedicated partition listed on two consecutive rows under the same name sets DUPLPAR,
        ' which later sends output through the path at label 83. totdedcp sums both rows' CPs (2
        ' and 3 give 5), and holdfna keeps the name.
        If numlps > 1 Then
            If lptype(numlps - 1) = "DED" And lpname(numlps - 1) = lpname(numlps) Then
                DUPLPAR = 1
                totdedcp = numlcpu(numlps - 1) + numlcpu(numlps)
                holdfna = lpname(numlps)
            End If
        End If
        numlps += 1
        lin = LineInput(1)
        GoTo 25
8:
        ' The type code at column 51 sends the row to its pool's list. ICF joins the separate ICF
        ' list only when COMMONPROC is 2; otherwise it goes to the second pool, matching zcptype
        ' "ICF". With no Case Else, any other code runs on into label 12.
        naflpar = Mid(lin, 51 + offset, 3)
        Select Case naflpar
            Case "CP "
                GoTo 12
            Case "AAP"
                GoTo 11
            Case "IIP"
                GoTo 10
            Case "IFL"
                GoTo 30
            Case "ICF"
                If COMMONPROC = 2 Then
                    GoTo 32
                Else
                    GoTo 11
                End If
        End Select
12:
        ' General CP row: DED at column 16 or 15 (+offset) marks a dedicated partition and adds
        ' its logical CPs to es.
        If Mid(lin, 16 + offset, 3) = "DED" Then
            lptype(numlps) = "DED"
            es += Val(Mid(lin, fa + offset - 2, 4))
            dedsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            lptype(numlps) = "DED"
            es += Val(Mid(lin, fa + offset - 2, 4))
            dedsw = 1
        Else
            lptype(numlps) = "SHR"
        End If
        lpname(numlps) = Mid(lin, 1 + offset, 8)
        numlcpu(numlps) = Val(Mid(lin, fa + offset - 2, 4))
        If numlps > 1 Then
            If lptype(numlps - 1) = "DED" And lpname(numlps - 1) = lpname(numlps) Then
                DUPLPAR = 1
                totdedcp = numlcpu(numlps - 1) + numlcpu(numlps)
                holdfna = lpname(numlps)
            End If
        End If
        numlps += 1
        lin = LineInput(1)
        GoTo 31
11:
        ' Second-pool row: dedicated logical CPs add to wshft2, which is later subtracted from
        ' zcpusw to size the shared pool.
        If Mid(lin, 16 + offset, 3) = "DED" Then
            zlptype(znumlps) = "DED"
            wshft2 = wshft2 + Val(Mid(lin, fa + offset - 2, 4))
            zdptsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            zlptype(znumlps) = "DED"
            wshft2 = wshft2 + Val(Mid(lin, fa + offset - 2, 4))
            zdptsw = 1
        Else
            zlptype(znumlps) = "SHR"
        End If
        zlpname(znumlps) = Mid(lin, 1 + offset, 8)
        znumlcpu(znumlps) = Val(Mid(lin, fa + offset - 2, 4))
        znumlps += 1
        lin = LineInput(1)
        GoTo 31
10:
        ' IIP row: handled like the second pool, but using wshft3, idptsw and the i-prefixed
        ' lists.
        If Mid(lin, 16 + offset, 3) = "DED" Then
            ilptype(inumlps) = "DED"
            wshft3 = wshft3 + Val(Mid(lin, fa + offset - 2, 4))
            idptsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            ilptype(inumlps) = "DED"
            wshft3 = wshft3 + Val(Mid(lin, fa + offset - 2, 4))
            idptsw = 1
        Else
            ilptype(inumlps) = "SHR"
        End If
        ilpname(inumlps) = Mid(lin, 1 + offset, 8)
        inumlcpu(inumlps) = Val(Mid(lin, fa + offset - 2, 4))
        inumlps += 1
        lin = LineInput(1)
        GoTo 31
30:
        ' IFL rows, and ICF rows kept apart, store only the partition name; their counters id and
        ' j stay one past the last name.
        flpname(id) = Mid(lin, 1 + offset, 8)
        id += 1
        lin = LineInput(1)
        GoTo 31
32:
        cflpname(j) = Mid(lin, 1 + offset, 8)
        j += 1
        lin = LineInput(1)
        GoTo 31
13:
        ' The same dispatch for the mixd layout, with the type at column 53 and counts read at
        ' fa+offset without the -2 shift. Duplicate dedicated rows are not checked on this path.
        naflpar = Mid(lin, 53 + offset, 3)
        Select Case naflpar
            Case "CP "
                GoTo 15
            Case "AAP"
                GoTo 14
            Case "IIP"
                GoTo 16
            Case "IFL"
                GoTo 30
            Case "ICF"
                If COMMONPROC = 2 Then
                    GoTo 32
                Else
                    GoTo 14
                End If
        End Select
15:
        If Mid(lin, 16 + offset, 3) = "DED" Then
            lptype(numlps) = "DED"
            es += Val(Mid(lin, fa + offset, 4))
            dedsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            lptype(numlps) = "DED"
            es += Val(Mid(lin, fa + offset, 4))
            dedsw = 1
        Else
            lptype(numlps) = "SHR"
        End If
        lpname(numlps) = Mid(lin, 1 + offset, 8)
        numlcpu(numlps) = Val(Mid(lin, fa + offset, 4))
        numlps += 1
        lin = LineInput(1)
        GoTo 31
14:
        If Mid(lin, 16 + offset, 3) = "DED" Then
            zlptype(znumlps) = "DED"
            wshft2 = wshft2 + Val(Mid(lin, fa + offset, 4))
            zdptsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            zlptype(znumlps) = "DED"
            wshft2 = wshft2 + Val(Mid(lin, fa + offset, 4))
            zdptsw = 1
        Else
            zlptype(znumlps) = "SHR"
        End If
        zlpname(znumlps) = Mid(lin, 1 + offset, 8)
        znumlcpu(znumlps) = Val(Mid(lin, fa + offset, 4))
        znumlps += 1
        lin = LineInput(1)
        GoTo 31
16:
        If Mid(lin, 16 + offset, 3) = "DED" Then
            ilptype(inumlps) = "DED"
            wshft3 = wshft3 + Val(Mid(lin, fa + offset, 4))
            idptsw = 1
        ElseIf Mid(lin, 15 + offset, 3) = "DED" Then
            ilptype(inumlps) = "DED"
            wshft3 = wshft3 + Val(Mid(lin, fa + offset, 4))
            idptsw = 1
        Else
            ilptype(inumlps) = "SHR"
        End If
        ilpname(inumlps) = Mid(lin, 1 + offset, 8)
        inumlcpu(inumlps) = Val(Mid(lin, fa + offset, 4))
        inumlps += 1
        lin = LineInput(1)
        GoTo 31
24:
        ' Label 24 runs after the first partition section. The duplicate path skips every dialog
        ' and every scale factor.
        If DUPLPAR = 1 Then GoTo 33
        ' When any general partition is dedicated, the lparsel dialog gets the lists and shrpool
        ' (physical CPs minus dedicated ones). Through module values it returns the cancel flag,
        ' the share switch, the selected partition and eofcp. Cancel closes every file and
        ' returns.
        If dedsw = 1 Then
            lpselwin = New lparsel
            lpselwin.sizeIt()
            lpcancel = 0
            lpselwin.lpname = lpname
            lpselwin.lcp = numlcpu
            lpselwin.dedshr = lptype
            lpselwin.noLpar = numlps - 1
            shrpool = PHYSCPX - es
            lpseltyp = "General "
            lpselwin.ShowDialog()
            If lpcancel = 1 Then
                FileClose()
                Return
            End If
            shrsw = xshrsw
            lpselect = xlpselect
            eofgcp = eofcp
            ' xfact scales shared busy percentages from the shared pool up to the whole machine.
            ' With 10 physical CPs and 2 dedicated it is 10 / 8 = 1.25, so 40.00 becomes 50.00.
            ' When every CP is dedicated the factor is 1, which avoids dividing by zero.
            If PHYSCPX = es Then
                xfact = 1
            Else
                xfact = PHYSCPX / (PHYSCPX - es)
            End If
        Else
            ' With no dedicated general partition, eofgcp takes the physical count.
            eofgcp = PHYSCPX
        End If
        ' With no second-pool partitions the second dialog is skipped. When the second pool is
        ' ICF, the dialog runs only if some ICF partition also has a general CP row; otherwise
        ' xfact2 is 1.
        If znumlps < 2 Then GoTo 26
        If COMMONPROC = 0 Then
            For n = 1 To znumlps - 1
                For m = 1 To numlps - 1
                    If zlpname(n) = lpname(m) Then GoTo 27
                Next
            Next
            xfact2 = 1
            GoTo 26
        End If
27:
        ' Second pool: shrpool is zcpusw minus the dedicated CPs. A share switch of 0 or a pool
        ' size of 0 skips the factor; otherwise xfact2 is zcpusw / (zcpusw - wshft2), so 4 CPs
        ' with 1 dedicated give about 1.33.
        If zdptsw = 1 Then
            lpcancel = 0
            zlpselwin = New lparsel
            zlpselwin.sizeIt()
            zlpselwin.lpname = zlpname
            zlpselwin.lcp = znumlcpu
            zlpselwin.dedshr = zlptype
            zlpselwin.noLpar = znumlps - 1
            shrpool = zcpusw - wshft2
            lpseltyp = "zAAP "
            zlpselwin.cpuType = "For zAAP CPs"
            zlpselwin.ShowDialog()
            If lpcancel = 1 Then
                FileClose()
                Return
            End If
            zshrsw = xshrsw
            zlpselect = xlpselect
            eofzcp = eofcp
            If zshrsw = 0 Then GoTo 26
            If zcpusw = 0 Then GoTo 26
            If zcpusw = wshft2 Then
                xfact2 = 1
            Else
                xfact2 = zcpusw / (zcpusw - wshft2)
            End If
        Else
            eofzcp = zcpusw
        End If
26:
        ' IIP pool: the same steps using icpusw, wshft3 and xfact3.
        If inumlps < 2 Then GoTo 33
        If idptsw = 1 Then
            lpcancel = 0
            ilpselwin = New lparsel
            ilpselwin.sizeIt()
            ilpselwin.lpname = ilpname
            ilpselwin.lcp = inumlcpu
            ilpselwin.dedshr = ilptype
            ilpselwin.noLpar = inumlps - 1
            shrpool = icpusw - wshft3
            lpseltyp = "zIIP "
            ilpselwin.cpuType = "For zIIP CPs"
            ilpselwin.ShowDialog()
            If lpcancel = 1 Then
                FileClose()
                Return
            End If
            ishrsw = xshrsw
            ilpselect = xlpselect
            eoficp = eofcp
            If ishrsw = 0 Then GoTo 33
            If icpusw = 0 Then GoTo 33
            If icpusw = wshft3 Then
                xfact3 = 1
            Else
                xfact3 = icpusw / (icpusw - wshft3)
            End If
        Else
            eoficp = icpusw
        End If
33:
        ' Label 33: with partition data, scans the rest of the file so that partitions appearing
        ' only in later intervals are added to the name lists. Only names are appended, not types
        ' or counts. getfilt runs on every line before chkfilters is consulted.
        If CDatasSW = 1 Then GoTo 35
        While 1 = 1
            If EOF(1) Then Exit While
            lin = LineInput(1)
            getfilt()
            If Len(lin) < 54 Then Continue While
            ' Unlike the later passes, this scan also accepts a row marker with an asterisk, and
            ' it reads the type at column 51 even in the mixd layout.
            If Mid(lin, 13 + offset, 3) = " A " Or Mid(lin, 13 + offset, 3) = " A*" Then
                naflpar = Mid(lin, 44 + offset, 3)
            ElseIf Mid(lin, 11 + offset, 3) = " A " Or Mid(lin, 11 + offset, 3) = " A*" Then
                naflpar = Mid(lin, 51 + offset, 3)
            Else
                Continue While
            End If
            Select Case naflpar
                Case "CP "
                    If chkfilters() = 0 Then Continue While
                    newlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To numlps - 1
                        ' Continue While inside the For leaves both loops and reads the next line,
                        ' so a known name is never added twice.
                        If newlpar = lpname(n) Then Continue While
                    Next
                    numlps += 1
                    lpname(numlps - 1) = newlpar
                Case "AAP", "ICF"
                    If chkfilters() = 0 Then Continue While
                    ' AAP rows, and ICF rows when ICF is the second pool, go to zlpname; ICF rows
                    ' with COMMONPROC 2 go to the separate ICF list.
                    If naflpar = "AAP" Or COMMONPROC <> 2 Then
                        newlpar = Mid(lin, 1 + offset, 8)
                        For n = 1 To znumlps - 1
                            If newlpar = zlpname(n) Then Continue While
                        Next
                        znumlps += 1
                        zlpname(znumlps - 1) = newlpar
                    Else
                        newlpar = Mid(lin, 1 + offset, 8)
                        For n = 1 To j - 1
                            If newlpar = cflpname(n) Then Continue While
                        Next
                        j += 1
                        cflpname(j - 1) = newlpar
                    End If
                Case "IIP"
                    If chkfilters() = 0 Then Continue While
                    newlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To inumlps - 1
                        If newlpar = ilpname(n) Then Continue While
                    Next
                    inumlps += 1
                    ilpname(inumlps - 1) = newlpar
                Case "IFL"
                    If chkfilters() = 0 Then Continue While
                    newlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To id - 1
                        If newlpar = flpname(n) Then Continue While
                    Next
                    id += 1
                    flpname(id - 1) = newlpar
            End Select
        End While
35:
        ' Label 35 starts the general pass (rectyp 1): the file is rewound and clearlp receives
        ' the general partition count. mixdn2 is the comma that separates every output field.
        FileClose(1)
        clearlp(numlps - 1)
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        rectyp = 1
        mixdn1 = Chr(34)
        mixdn2 = ","
        mixdn0 = " "
        ' Headers. Output with CPU activity only has Sysid, Date, Time and Total. With partition
        ' data and shrsw 1, file 2 gets one column per partition and file 5 three (LCPs, WGT,
        ' CAP); a name equal to the one before is skipped, so a split duplicate partition appears
        ' once. With shrsw 0, only the partition chosen in the dialog is named.
        If CDatasSW = 1 Then
            PrintLine(2, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
        Else
            Print(2, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            Print(5, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            If shrsw = 1 Then
                For n = 1 To numlps - 1
                    If Not (n > 1 And lpname(n) = lpname(n - 1)) Then
                        Print(2, Chr(34) & lpname(n) & Chr(34) & mixdn2)
                        Print(5, Chr(34) & lpname(n) & " LCPs" & Chr(34) & mixdn2 & Chr(34) & lpname(n) & " WGT" & Chr(34) & mixdn2 & Chr(34) & lpname(n) & " CAP" & Chr(34) & mixdn2)
                    End If
                Next
                PrintLine(2, Chr(34) & "Total" & Chr(34))
                PrintLine(5, Chr(34) & "Total" & Chr(34))
            Else
                PrintLine(2, Chr(34) & lpselect & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
                PrintLine(5, Chr(34) & lpselect & " LCPs" & Chr(34) & mixdn2 & Chr(34) & lpselect & " WGT" & Chr(34) & mixdn2 & Chr(34) & lpselect & " CAP" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
            End If
        End If
        ' WriteLine quotes its string, so each header is followed by a line holding a quoted
        ' space.
        WriteLine(2, " ")
        WriteLine(5, " ")
        es = 0
        ' Duplicate-partition reports take label 83, which ends at the IFL pass at label 89, so on
        ' that path the second-pool and IIP files get no header and no rows.
        If DUPLPAR = 1 Then GoTo 83
        ' Data with CPU activity only, or a single partition chosen in the dialog, is written from
        ' the CPU activity totals at label 45 instead of from partition rows.
        If CDatasSW = 1 Or shrsw = 0 Then
            cpucnt = 0
            GoTo 45
        End If
        ' hfv3 counts the partition rows gathered for the current interval and holdded sums the
        ' busy of dedicated partitions; both are reset after each written row.
        hfv3 = 0
        holdded = 0
39:
        ' Label 39 loop. A TOTAL row at column 3 closes an interval only after at least one
        ' partition row was gathered, and then falls through to label 43 to write the row. Any
        ' other row must be at least 54 characters long, carry a row marker and have type CP.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 48
        If chkfilters() = 0 Then GoTo 39
        lin = RTrim(lin)
        If Len(lin) < 10 Then GoTo 39
        If Mid(lin, 3 + offset, 5) = "TOTAL" Then
            If hfv3 = 0 Then GoTo 39
        Else
            If Len(lin) < 54 Then GoTo 39
            If Mid(lin, 13 + offset, 3) = " A " Then
                naflpar = Mid(lin, 44 + offset, 3)
            ElseIf Mid(lin, 11 + offset, 3) = " A " Then
                If mixd Then
                    naflpar = Mid(lin, 53 + offset, 3)
                Else
                    naflpar = Mid(lin, 51 + offset, 3)
                End If
            Else
                GoTo 39
            End If
            If naflpar <> "CP " Then GoTo 39
            ' The partition must already be in lpname; an unknown name ends the extraction through
            ' label 110. Leaving the For by GoTo keeps n at the matching slot.
            curlpar = Mid(lin, 1 + offset, 8)
            For n = 1 To numlps - 1
                If curlpar = lpname(n) Then GoTo 41
            Next
            GoTo 110
41:
            ' rx + offset equals Len - 5, so the busy value is the last six characters of the
            ' trimmed row; a 120-character row gives columns 115 to 120.
            reading = 1
            hfv3 = hfv3 + 1
            rx = Len(lin) - 5 - offset
            ' A dedicated partition's busy goes into holdded, and its own column shows 0 busy,
            ' weight 0 and no capping.
            If Mid(lin, misspctd + offset, 3) = "DED" Or Mid(lin, icfpos + offset, 3) = "ICF" Then
                holdded += Val(Mid(lin, rx + offset, 6))
                lpbusy(n) = 0
                plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                pwt(n) = 0
                pcap(n) = "NO"
            Else
                ' Shared busy is rescaled by xfact when dedicated partitions exist. Formatting to
                ' two decimals and then Val rounds the value, so 1.25 × 33.37 = 41.7125 gives
                ' 41.71.
                If dedsw = 0 Then
                    lpbusy(n) = Val(Mid(lin, rx + offset, 6))
                Else
                    lpbusy(n) = Val(VB6.Format(xfact * Val(Mid(lin, rx + offset, 6)), "###.00"))
                End If
                ' Weight is read as five characters starting two columns before the flag column.
                ' For mixd, capping is a single Y or N 18 columns past the flag and becomes YES or
                ' NO; otherwise the three-character text 17 columns past the flag is kept as it
                ' is.
                pwt(n) = Val(Mid(lin, misspctd + offset - 2, 5))
                If mixd Then
                    plcp(n) = Val(Mid(lin, fa + offset, 4))
                    If Mid(lin, misspctd + offset + 18, 1) = "Y" Then
                        pcap(n) = "YES"
                    Else
                        pcap(n) = "NO"
                    End If
                Else
                    plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                    pcap(n) = Mid(lin, misspctd + offset + 17, 3)
                End If
            End If
            GoTo 39
        End If
43:
        ' Label 43: the total is the last six characters of the TOTAL row. With dedicated
        ' partitions, their busy is removed and the rest is scaled, so a total of 60.00 with 20.00
        ' dedicated and xfact 1.25 gives 50.00.
        ifv3 = 1
        rx = Len(lin) - 5 - offset
        If dedsw = 0 Then
            totbusn = Val(Mid(lin, rx + offset, 6))
        Else
            totbusn = Val(VB6.Format(xfact * (Val(Mid(lin, rx + offset, 6)) - holdded), "###.00"))
        End If
        ' Writes one row per interval: the stamp, one value per partition in header order, then
        ' the total; file 5 ends its row with X.
        Print(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
        Print(5, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
        For n = 1 To numlps - 1
            If Not (n > 1 And lpname(n) = lpname(n - 1)) Then
                Print(2, lpbusy(n) & mixdn2)
                Print(5, plcp(n) & mixdn2 & pwt(n) & mixdn2 & pcap(n) & mixdn2)
            End If
        Next
        PrintLine(2, totbusn)
        PrintLine(5, "X")
        clearlp(numlps - 1)
        hfv3 = 0
        holdded = 0
        GoTo 39
45:
        ' Label 45 skips to each CPU activity heading at column 56 or 57 (+offset); cpucnt counts
        ' every line read on the way.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 48
        cpucnt += 1
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then
            If Mid(lin, 57 + offset, 12) <> "C P U  A C T" Then GoTo 45
        End If
47:
        ' Label 47 works inside a section. The first TOTAL/AVERAGE line of at most 100 characters,
        ' or the first CP   TOTAL/ line, supplies the MVS busy value at MVSBUSYP. Each write jumps
        ' back to label 45, so one row is written per section. With partition data the value is
        ' written twice, once for the selected partition column and once for Total.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 48
        If Mid(lin, 1 + offset, 13) = "TOTAL/AVERAGE" Then
            If Len(lin) > 100 Then GoTo 45
            If chkfilters() = 0 Then GoTo 45
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            Else
                PrintLine(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 45
        End If
        If Mid(lin, 1 + offset, 11) = "CP   TOTAL/" Then
            If chkfilters() = 0 Then GoTo 45
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                ' File 5 gets the logical CP count in slot 1 with DED and NO, filling the LCPs,
                ' WGT and CAP columns of the selected partition.
                PrintLine(5, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, numlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 45
        End If
        GoTo 47
48:
        ' Label 48 starts the second-pool pass (rectyp 2), after the same error-switch check made
        ' after the counting scan.
        If extrlpar_errsw = 1 Then
            Return
        End If
        FileClose(1)
        clearlp(znumlps - 1)
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        rectyp = 2
        mixdn1 = Chr(34)
        mixdn2 = ","
        If CDatasSW = 1 Then
            PrintLine(3, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
        Else
            ' Every general partition missing from the second-pool list is appended, so the file
            ' has the same partition columns as file 2. zorig marks where the appended names
            ' start, and their values are zeroed on every row. For zlpname {A} and lpname {A, B,
            ' C}, B and C are added and zorig is 1.
            zorig = znumlps - 1
            For n = 1 To numlps - 1
                For m = 1 To znumlps - 1
                    If lpname(n) = zlpname(m) Then GoTo 52
                Next
                zlpname(znumlps) = lpname(n)
                znumlps += 1
52:
            Next
            Print(3, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            Print(6, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            If zshrsw = 1 Then
                For n = 1 To znumlps - 1
                    If Not (n > 1 And zlpname(n) = zlpname(n - 1)) Then
                        Print(3, Chr(34) & zlpname(n) & Chr(34) & mixdn2)
                        Print(6, Chr(34) & zlpname(n) & " LCPs" & Chr(34) & mixdn2 & Chr(34) & zlpname(n) & " WGT" & Chr(34) & mixdn2 & Chr(34) & zlpname(n) & " CAP" & Chr(34) & mixdn2)
                    End If
                Next
                PrintLine(3, Chr(34) & "Total" & Chr(34))
                PrintLine(6, Chr(34) & "Total" & Chr(34))
            Else
                PrintLine(3, Chr(34) & zlpselect & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
                PrintLine(6, Chr(34) & zlpselect & " LCPs" & Chr(34) & mixdn2 & Chr(34) & zlpselect & " WGT" & Chr(34) & mixdn2 & Chr(34) & zlpselect & " CAP" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
            End If
        End If
        WriteLine(3, " ")
        WriteLine(6, " ")
        es = 0
        ' Same loop as the general pass, but filtered on zcptype and scaled by xfact2 when zdptsw
        ' is set.
        If Not (CDatasSW = 1 Or zshrsw = 0) Then
            hfv3 = 0
            holdded = 0
            While 1 = 1
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 65
                If chkfilters() = 0 Then Continue While
                lin = RTrim(lin)
                If Len(lin) < 10 Then Continue While
                If Mid(lin, 3 + offset, 5) = "TOTAL" Then
                    If hfv3 = 0 Then Continue While
                Else
                    If Len(lin) < 54 Then Continue While
                    If Mid(lin, 13 + offset, 3) = " A " Then
                        naflpar = Mid(lin, 44 + offset, 3)
                    ElseIf Mid(lin, 11 + offset, 3) = " A " Then
                        If mixd Then
                            naflpar = Mid(lin, 53 + offset, 3)
                        Else
                            naflpar = Mid(lin, 51 + offset, 3)
                        End If
                    Else
                        Continue While
                    End If
                    If naflpar <> zcptype Then Continue While
                    curlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To znumlps - 1
                        If curlpar = zlpname(n) Then GoTo 58
                    Next
                    GoTo 110
58:
                    reading = 1
                    hfv3 = hfv3 + 1
                    rx = Len(lin) - 5 - offset
                    ' Unlike the general pass, the dedicated branch here also chooses the LCP
                    ' column by mixd.
                    If Mid(lin, misspctd + offset, 3) = "DED" Or Mid(lin, icfpos + offset, 3) = "ICF" Then
                        holdded += Val(Mid(lin, rx + offset, 6))
                        lpbusy(n) = 0
                        If mixd Then
                            plcp(n) = Val(Mid(lin, fa + offset, 4))
                        Else
                            plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                        End If
                        pwt(n) = 0
                        pcap(n) = "NO"
                    Else
                        If zdptsw = 0 Then
                            lpbusy(n) = Val(Mid(lin, rx + offset, 6))
                        Else
                            lpbusy(n) = Val(VB6.Format(xfact2 * Val(Mid(lin, rx + offset, 6)), "###.00"))
                        End If
                        pwt(n) = Val(Mid(lin, misspctd + offset - 2, 5))
                        If mixd Then
                            plcp(n) = Val(Mid(lin, fa + offset, 4))
                            If Mid(lin, misspctd + offset + 18, 1) = "Y" Then
                                pcap(n) = "YES"
                            Else
                                pcap(n) = "NO"
                            End If
                        Else
                            plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                            pcap(n) = Mid(lin, misspctd + offset + 17, 3)
                        End If
                    End If
                    Continue While
                End If
                ifv3 = 1
                rx = Len(lin) - 5 - offset
                If zdptsw = 0 Then
                    totbusn = Val(Mid(lin, rx + offset, 6))
                Else
                    totbusn = Val(VB6.Format(xfact2 * (Val(Mid(lin, rx + offset, 6)) - holdded), "###.00"))
                End If
                Print(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
                Print(6, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
                For n = zorig + 1 To znumlps - 1
                    lpbusy(n) = 0
                    plcp(n) = 0
                    pwt(n) = 0
                    pcap(n) = "NO "
                Next
                For n = 1 To znumlps - 1
                    If Not (n > 1 And zlpname(n) = zlpname(n - 1)) Then
                        Print(3, lpbusy(n) & mixdn2)
                        Print(6, plcp(n) & mixdn2 & pwt(n) & mixdn2 & pcap(n) & mixdn2)
                    End If
                Next
                PrintLine(3, totbusn)
                PrintLine(6, "X")
                clearlp(znumlps - 1)
                hfv3 = 0
                holdded = 0
            End While
        End If
63:
        ' Label 63: the CPU activity fallback writes one row per section from the second-pool
        ' summary line. That line is an AAP or IFA AVERAGE line of at most 50 characters, an AAP
        ' TOTAL/ line, or the TOTAL/AVERAGE line that follows an AAP row at column 7. Only column
        ' 56 is checked for the heading here.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 65
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo 63
64:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 65
        If Mid(lin, 1 + offset, 11) = "AAP  AVERAG" Then
            If Len(lin) > 50 Then GoTo 63
            If chkfilters() = 0 Then GoTo 63
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(6, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, znumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 63
        End If
        If Mid(lin, 7 + offset, 3) = "AAP" Then
66:
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 65
            If Mid(lin, 1 + offset, 13) <> "TOTAL/AVERAGE" Then GoTo 66
            If chkfilters() = 0 Then GoTo 63
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(6, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, znumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 63
        End If
        If Mid(lin, 1 + offset, 11) = "AAP  TOTAL/" Then
            If chkfilters() = 0 Then GoTo 63
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(6, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, znumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 63
        End If
        If Mid(lin, 1 + offset, 11) = "IFA  AVERAG" Then
            If Len(lin) > 50 Then GoTo 63
            If chkfilters() = 0 Then GoTo 63
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(6, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, znumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(3, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 63
        End If
        GoTo 64
65:
        ' Label 65 starts the IIP pass (rectyp 3), which mirrors the second-pool pass using iorig,
        ' xfact3, idptsw and the IIP type code.
        FileClose(1)
        clearlp(inumlps - 1)
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        rectyp = 3
        mixdn1 = Chr(34)
        mixdn2 = ","
        If CDatasSW = 1 Then
            PrintLine(4, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
        Else
            iorig = inumlps - 1
            For n = 1 To numlps - 1
                For m = 1 To inumlps - 1
                    If lpname(n) = ilpname(m) Then GoTo 70
                Next
                ilpname(inumlps) = lpname(n)
                inumlps += 1
70:
            Next
            Print(4, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            Print(7, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            If ishrsw = 1 Then
                For n = 1 To inumlps - 1
                    If Not (n > 1 And ilpname(n) = ilpname(n - 1)) Then
                        Print(4, Chr(34) & ilpname(n) & Chr(34) & mixdn2)
                        Print(7, Chr(34) & ilpname(n) & " LCPs" & Chr(34) & mixdn2 & Chr(34) & ilpname(n) & " WGT" & Chr(34) & mixdn2 & Chr(34) & ilpname(n) & " CAP" & Chr(34) & mixdn2)
                    End If
                Next
                PrintLine(4, Chr(34) & "Total" & Chr(34))
                PrintLine(7, Chr(34) & "Total" & Chr(34))
            Else
                PrintLine(4, Chr(34) & ilpselect & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
                PrintLine(7, Chr(34) & ilpselect & " LCPs" & Chr(34) & mixdn2 & Chr(34) & ilpselect & " WGT" & Chr(34) & mixdn2 & Chr(34) & ilpselect & " CAP" & Chr(34) & mixdn2 & Chr(34) & "Total" & Chr(34))
            End If
        End If
        WriteLine(4, " ")
        WriteLine(7, " ")
        es = 0
        If Not (CDatasSW = 1 Or ishrsw = 0) Then
            hfv3 = 0
            holdded = 0
            While 1 = 1
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
                If chkfilters() = 0 Then Continue While
                lin = RTrim(lin)
                If Len(lin) < 10 Then Continue While
                If Mid(lin, 3 + offset, 5) = "TOTAL" Then
                    If hfv3 = 0 Then Continue While
                Else
                    If Len(lin) < 54 Then Continue While
                    If Mid(lin, 13 + offset, 3) = " A " Then
                        naflpar = Mid(lin, 44 + offset, 3)
                    ElseIf Mid(lin, 11 + offset, 3) = " A " Then
                        If mixd Then
                            naflpar = Mid(lin, 53 + offset, 3)
                        Else
                            naflpar = Mid(lin, 51 + offset, 3)
                        End If
                    Else
                        Continue While
                    End If
                    If naflpar <> "IIP" Then Continue While
                    curlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To inumlps - 1
                        If curlpar = ilpname(n) Then GoTo 75
                    Next
                    GoTo 110
75:
                    reading = 1
                    hfv3 = hfv3 + 1
                    rx = Len(lin) - 5 - offset
                    If Mid(lin, misspctd + offset, 3) = "DED" Or Mid(lin, icfpos + offset, 3) = "ICF" Then
                        holdded += Val(Mid(lin, rx + offset, 6))
                        lpbusy(n) = 0
                        plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                        pwt(n) = 0
                        pcap(n) = "NO"
                    Else
                        If idptsw = 0 Then
                            lpbusy(n) = Val(Mid(lin, rx + offset, 6))
                        Else
                            lpbusy(n) = Val(VB6.Format(xfact3 * Val(Mid(lin, rx + offset, 6)), "###.00"))
                        End If
                        pwt(n) = Val(Mid(lin, misspctd + offset - 2, 5))
                        If mixd Then
                            plcp(n) = Val(Mid(lin, fa + offset, 4))
                            If Mid(lin, misspctd + offset + 18, 1) = "Y" Then
                                pcap(n) = "YES"
                            Else
                                pcap(n) = "NO"
                            End If
                        Else
                            plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                            pcap(n) = Mid(lin, misspctd + offset + 17, 3)
                        End If
                    End If
                    Continue While
                End If
                ifv3 = 1
                rx = Len(lin) - 5 - offset
                If idptsw = 0 Then
                    totbusn = Val(Mid(lin, rx + offset, 6))
                Else
                    totbusn = Val(VB6.Format(xfact3 * (Val(Mid(lin, rx + offset, 6)) - holdded), "###.00"))
                End If
                Print(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
                Print(7, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
                For n = iorig + 1 To inumlps - 1
                    lpbusy(n) = 0
                    plcp(n) = 0
                    pwt(n) = 0
                    pcap(n) = "NO "
                Next
                For n = 1 To inumlps - 1
                    If Not (n > 1 And ilpname(n) = ilpname(n - 1)) Then
                        Print(4, lpbusy(n) & mixdn2)
                        Print(7, plcp(n) & mixdn2 & pwt(n) & mixdn2 & pcap(n) & mixdn2)
                    End If
                Next
                PrintLine(4, totbusn)
                PrintLine(7, "X")
                clearlp(inumlps - 1)
                hfv3 = 0
                holdded = 0
            End While
        End If
80:
        ' Label 80: the CPU activity fallback for IIP, using the IIP summary lines in the same way
        ' the second-pool fallback uses its own.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo 80
71:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        If Mid(lin, 1 + offset, 11) = "IIP  AVERAG" Then
            If Len(lin) > 50 Then GoTo 80
            If chkfilters() = 0 Then GoTo 80
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(7, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, inumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 80
        End If
        If Mid(lin, 7 + offset, 3) = "IIP" Then
153:
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
            If Mid(lin, 1 + offset, 13) <> "TOTAL/AVERAGE" Then GoTo 153
            If chkfilters() = 0 Then GoTo 80
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(7, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, inumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 80
        End If
        If Mid(lin, 1 + offset, 11) = "IIP  TOTAL/" Then
            If chkfilters() = 0 Then GoTo 80
            reading = 1
            If CDatasSW = 2 Then
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
                PrintLine(7, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2, inumlcpu(1) & mixdn2 & Chr(34) & "DED" & Chr(34) & mixdn2 & Chr(34) & "NO" & Chr(34))
            Else
                PrintLine(4, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & Val(Mid(lin, MVSBUSYP + offset, 6)))
            End If
            GoTo 80
        End If
        GoTo 71
83:
        ' Label 83: the duplicate-partition path, which writes file 2 only. For each CPU activity
        ' section it takes the first total line whose eight columns from 53+offset are blank, then
        ' the partition section that follows.
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo 83
        dupbusy = 0
85:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        If Mid(lin, 1 + offset, 13) = "TOTAL/AVERAGE" Then
            If Mid(lin, 53 + offset, 8) <> "        " Then GoTo 83
            If chkfilters() = 0 Then GoTo 83
            ' MVS busy and LPAR busy are converted to the split partition's share of the machine,
            ' and the smaller is kept when the MVS figure is positive. MVS 50, LPAR 60, totdedcp 4
            ' and PHYSCPX 8 give 25 and 30, so pctcaptr is 25.
            pctchg = Val(Mid(lin, MVSBUSYP + offset, 6)) * totdedcp / PHYSCPX
            pctcaptr = Val(Mid(lin, LPBUSYP + offset, 6)) * totdedcp / PHYSCPX
            If pctchg > 0 And pctchg < pctcaptr Then pctcaptr = pctchg
            GoTo 84
        End If
        If Mid(lin, 1 + offset, 11) = "CP   TOTAL/" Then
            If Mid(lin, 53 + offset, 8) <> "        " Then GoTo 83
            If chkfilters() = 0 Then GoTo 83
            pctchg = Val(Mid(lin, MVSBUSYP + offset, 6)) * totdedcp / PHYSCPX
            pctcaptr = Val(Mid(lin, LPBUSYP + offset, 6)) * totdedcp / PHYSCPX
            If pctchg > 0 And pctchg < pctcaptr Then pctcaptr = pctchg
            GoTo 84
        End If
        GoTo 85
84:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        ' Only column 11 is checked here. From here on hfv3 is the index of the next expected
        ' partition in lpname, not a row count.
        If Mid(lin, 11 + offset, 14) <> "PARTITION DATA" Then GoTo 84
        If chkfilters() = 0 Then GoTo 83
        hfv3 = 1
86:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
        lin = RTrim(lin)
        If Len(lin) < 10 Then GoTo 86
        If Mid(lin, 3 + offset, 5) = "TOTAL" Then
            ' A TOTAL line while hfv3 is still 1 means no partition row was matched in this
            ' section, so the search moves on to the next PARTITION DATA heading. Otherwise a
            ' 0 is written for every partition not yet seen, and the row is finished with the
            ' running total.
            If hfv3 = 1 Then GoTo 84
            For n = hfv3 To numlps - 1
                Print(2, 0 & mixdn2)
            Next
            PrintLine(2, dupbusy)
            GoTo 83
        End If
94:
        ' Rows are matched against lpname in order. Before the first match, unrelated rows are
        ' skipped. After it, a mismatching row writes 0 for the expected partition, advances the
        ' index and reads the next row.
        If Mid(lin, 1 + offset, 8) <> lpname(hfv3) Then
            If hfv3 > 1 Then
                Print(2, 0 & mixdn2)
                hfv3 += 1
                If hfv3 = numlps Then GoTo 87
                GoTo 86
            End If
        Else
            rx = Len(lin) - 5 - offset
            ' The first matched partition starts the row with the stamp. A repeat of the previous
            ' name writes nothing, and the split partition writes pctcaptr in place of its own
            ' busy; every written value is added to dupbusy.
            If hfv3 = 1 Then
                Print(2, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
            End If
            If Not (hfv3 > 1 And lpname(hfv3) = lpname(hfv3 - 1)) Then
                If Mid(lin, 1 + offset, 8) = holdfna Then
                    Print(2, pctcaptr & mixdn2)
                    reading = 1
                    dupbusy += pctcaptr
                Else
                    Print(2, Val(Mid(lin, rx + offset, 6)) & mixdn2)
                    reading = 1
                    dupbusy += Val(Mid(lin, rx + offset, 6))
                End If
            End If
            hfv3 += 1
            ' After the last partition, rows are read until *PHYSICAL*. Its value at rx + offset,
            ' with rx kept from the last matched row, is added before the total ends the row.
            If hfv3 = numlps Then GoTo 88
        End If
        GoTo 86
88:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then GoTo 89
87:
        If Mid(lin, 1 + offset, 10) <> "*PHYSICAL*" Then GoTo 88
        dupbusy += Val(Mid(lin, rx + offset, 6))
        PrintLine(2, dupbusy)
        reading = 1
        GoTo 83
89:
        ' Label 89: the IFL pass (rectyp 4) runs only when at least one IFL partition was listed.
        ' Busy values are written as read, with no scaling, one column per IFL name.
        FileClose(1)
        rectyp = 4
        If id >= 2 Then
            clearlp(id - 1)
            ' Error trapping is turned on again only for this reopen, so an open failure is
            ' reported through errtrap1.
            On Error GoTo errtrap1
            ERRLOC = rmfinfn
            FileOpen(1, rmfinfn, OpenMode.Input)
            On Error GoTo 0
            mixdn1 = Chr(34)
            mixdn2 = ","
            Print(8, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
            For n = 1 To id - 1
                Print(8, Chr(34) & flpname(n) & Chr(34) & mixdn2)
            Next
            PrintLine(8, Chr(34) & "Total" & Chr(34))
            WriteLine(8, " ")
            hfv3 = 0
            While 1 = 1
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Exit While
                If chkfilters() = 0 Then Continue While
                lin = RTrim(lin)
                If Len(lin) < 10 Then Continue While
                If Mid(lin, 3 + offset, 5) = "TOTAL" Then
                    If hfv3 = 0 Then Continue While
                Else
                    If Len(lin) < 54 Then Continue While
                    If Mid(lin, 13 + offset, 3) = " A " Then
                        naflpar = Mid(lin, 44 + offset, 3)
                    ElseIf Mid(lin, 11 + offset, 3) = " A " Then
                        If mixd Then
                            naflpar = Mid(lin, 53 + offset, 3)
                        Else
                            naflpar = Mid(lin, 51 + offset, 3)
                        End If
                    Else
                        Continue While
                    End If
                    If naflpar <> "IFL" Then Continue While
                    curlpar = Mid(lin, 1 + offset, 8)
                    For n = 1 To id - 1
                        If curlpar = flpname(n) Then GoTo 92
                    Next
                    GoTo 110
92:
                    reading = 1
                    hfv3 += 1
                    rx = Len(lin) - 5 - offset
                    lpbusy(n) = Val(Mid(lin, rx + offset, 6))
                    pwt(n) = Val(Mid(lin, misspctd + offset - 2, 5))
                    If mixd Then
                        plcp(n) = Val(Mid(lin, fa + offset, 4))
                        If Mid(lin, misspctd + offset + 18, 1) = "Y" Then
                            pcap(n) = "YES"
                        Else
                            pcap(n) = "NO"
                        End If
                    Else
                        plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                        pcap(n) = Mid(lin, misspctd + offset + 17, 3)
                    End If
                    Continue While
                End If
                ifv3 = 1
                rx = Len(lin) - 5 - offset
                totbusn = Val(Mid(lin, rx + offset, 6))
                Print(8, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
                For n = 1 To id - 1
                    Print(8, lpbusy(n) & mixdn2)
                Next
                PrintLine(8, totbusn)
                clearlp(id - 1)
                hfv3 = 0
            End While
        End If
        ' The ICF pass (rectyp 5) into file 9 runs whatever the count. With no ICF names, the
        ' header has only Sysid, Date, Time and Total, and TOTAL rows are skipped because hfv3
        ' stays 0.
        FileClose(1)
        rectyp = 5
        clearlp(j - 1)
        On Error GoTo errtrap1
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        mixdn1 = Chr(34)
        mixdn2 = ","
        Print(9, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2)
        For n = 1 To j - 1
            Print(9, Chr(34) & cflpname(n) & Chr(34) & mixdn2)
        Next
        PrintLine(9, Chr(34) & "Total" & Chr(34))
        WriteLine(9, " ")
        hfv3 = 0
        While 1 = 1
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Exit While
            If chkfilters() = 0 Then Continue While
            lin = RTrim(lin)
            If Len(lin) < 10 Then Continue While
            If Mid(lin, 3 + offset, 5) = "TOTAL" Then
                If hfv3 = 0 Then Continue While
            Else
                If Len(lin) < 54 Then Continue While
                If Mid(lin, 13 + offset, 3) = " A " Then
                    naflpar = Mid(lin, 44 + offset, 3)
                ElseIf Mid(lin, 11 + offset, 3) = " A " Then
                    If mixd Then
                        naflpar = Mid(lin, 53 + offset, 3)
                    Else
                        naflpar = Mid(lin, 51 + offset, 3)
                    End If
                Else
                    Continue While
                End If
                If naflpar <> "ICF" Then Continue While
                curlpar = Mid(lin, 1 + offset, 8)
                For n = 1 To j - 1
                    If curlpar = cflpname(n) Then GoTo 101
                Next
                GoTo 110
101:
                reading = 1
                hfv3 += 1
                rx = Len(lin) - 5 - offset
                lpbusy(n) = Val(Mid(lin, rx + offset, 6))
                pwt(n) = Val(Mid(lin, misspctd + offset - 2, 5))
                If mixd Then
                    plcp(n) = Val(Mid(lin, fa + offset, 4))
                    If Mid(lin, misspctd + offset + 18, 1) = "Y" Then
                        pcap(n) = "YES"
                    Else
                        pcap(n) = "NO"
                    End If
                Else
                    plcp(n) = Val(Mid(lin, fa + offset - 2, 4))
                    pcap(n) = Mid(lin, misspctd + offset + 17, 3)
                End If
                Continue While
            End If
            ifv3 = 1
            rx = Len(lin) - 5 - offset
            totbusn = Val(Mid(lin, rx + offset, 6))
            Print(9, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2)
            For n = 1 To j - 1
                Print(9, lpbusy(n) & mixdn2)
            Next
            PrintLine(9, totbusn)
            clearlp(j - 1)
            hfv3 = 0
        End While
        FileClose(1)
        On Error GoTo errtrap1
        ERRLOC = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        ' The SMT pass has no exit from its loop except the Return taken when
        ' extrlpar_READLINE reports 1, which has closed every file by then. That is why control
        ' never falls through into errtrap1 below. A new CPU activity header goes back to label
        ' 106, so each section is filtered again.
        rectyp = 6
        PrintLine(11, Chr(34) & "Sysid" & Chr(34) & mixdn2 & Chr(34) & "Date" & Chr(34) & mixdn2 & Chr(34) & "Time" & Chr(34) & mixdn2 & Chr(34) & "SMT Mode" & Chr(34) & mixdn2 & Chr(34) & "SMT Max Factor" & Chr(34))
        WriteLine(11, " ")
104:
        readmode = 1
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Return
106:
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo 104
        ' The read right after the heading uses readmode 2, and chkfilters then decides whether
        ' the section is used.
        readmode = 2
        If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Return
        If chkfilters() = 0 Then GoTo 104
        While 1 = 1
            readmode = 1
            If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Return
            If Mid(lin, 56 + offset, 12) = "C P U  A C T" Then GoTo 106
            ' In a used section, a MULTI-THREADING heading leads to the first IIP row at column 7.
            ' Its mode (one digit at 17) and factor (five characters at 24) are written, so only
            ' the first IIP row after each heading produces output.
            If Mid(lin, 14 + offset, 15) = "MULTI-THREADING" Then
105:
                readmode = 1
                If extrlpar_READLINE(readmode, rectyp, reading, eofgcp, eofzcp, eoficp, eoffcp, eofccp) = 1 Then Return
                If Mid(lin, 56 + offset, 12) = "C P U  A C T" Then GoTo 106
                If Mid(lin, 7 + offset, 3) <> "IIP" Then GoTo 105
                smtmode = CInt(Val(Mid(lin, 17 + offset, 1)))
                smtfact = CSng(Val(Mid(lin, 24 + offset, 5)))
                PrintLine(11, Chr(34) & sysid & Chr(34) & mixdn2 & Chr(34) & dat & Chr(34) & mixdn2 & Chr(34) & tim & Chr(34) & mixdn2 & smtmode & mixdn2 & smtfact)
            End If
        End While
' Reached from a trapped open failure. Resume clears the error state before all files are closed.
errtrap1:
        MsgBox("Error while Opening " & ERRLOC & " - " & Err.Description, MsgBoxStyle.OkOnly, "ERROR")
        Resume errexit
errexit:
        On Error GoTo 0
        FileClose()
        Return
110:
        ' Label 110 handles a partition row whose name is in no list. ERRLOC still holds the input
        ' file name at this point, and every file is closed.
        MsgBox("Unexpected LPAR found - " & ERRLOC & " - While Extracting LPAR Data", MsgBoxStyle.OkOnly, "ERROR")
        FileClose()
    End Sub
End Module
