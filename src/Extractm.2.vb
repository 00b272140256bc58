' Converts an RMF workload activity report into two comma-separated report files, one for
' performance groups and one for reporting groups. The RMF input is probed first to fix a
' one-column offset and a column layout, then reopened; the IPS file supplies each performance
' group's periods, priorities and labels, and the ICS file supplies reporting-group descriptions.
' Each RMF group block that passes the filters becomes one record in WTEMP.TXT when its number is
' a known performance group, otherwise in RTEMP.TXT, while module-level tables collect each
' distinct group and period pair. Each temp file is then reread in order, and at every change of
' date or time the finished interval is padded with zero rows for pairs absent from it, the
' workload file also gaining a priority sort key. File open failures go to one handler that names
' the file being opened and closes all files.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module Extractm
    ''' <summary>
    ''' File numbers 4 and 5 are reused: first as the two temp outputs, then as temp input and final
    ''' output in each copy phase, so the workload copy must finish and close its files before the
    ''' reporting group copy opens them again.
    ''' </summary>
    Sub extrwkl()
        ' Static arrays keep their contents between calls. rpgn holds the performance group
        ' numbers from the IPS file, indexed by k; frppr and frppl hold each group's priority code
        ' and label per period; rppg holds the number of periods counted for each group.
        Static rpgn(1200) As Integer
        Static frppr(1200, 30) As Integer
        Static frppl(1200, 30) As String
        Static rppg(1200) As Integer
        ' rmw and rmdesc pair each RPGN number from the ICS file with its comment text; rmw1
        ' counts the pairs.
        Static rmw(1200) As Integer
        Static rmdesc(1200) As String
        Static rprsp(1200) As Integer
        Static rpswap(1200) As Integer
        ' zrpgn and zrprd list the group and period pairs already written for the interval being
        ' copied; zpointer is the list length.
        Static zrpgn(1200) As Integer
        Static zrprd(1200) As Integer
        Static dsdm(1200, 30) As Integer
        Static dpdm(1200, 30) As Double
        Static eidm(1200, 30) As Double
        Static avidm(1200, 30) As Double
        Static cvidm(1200, 30) As Double
        Dim resp, cum, xacr, sschrt As Double
        Dim ds, ii As String
        Dim sysidcol, datcol, timcol, cpubasecol As Integer
        Dim zdat, wkdesc, replacetxt, pri, wsc, prty, beg As String
        Dim prisw As Integer
        Dim xreffn As String
        Dim recfnd As Integer = 0
        Dim j As Integer
        Dim gtot, icol As Integer
        Dim jj, x, fin As Integer
        Dim processstatus As Integer = 11
        Dim ipsfn As String = ipsname
        Dim icsfn As String = icsname
        Dim applbasecol, m, zpointer2, ifd, l, k, rmw1 As Integer
        Dim sys, redat, retim As String
        Dim kp As Integer
        Dim dss As String
        Dim rmfinf As String = rmfinfn
        Dim rmfbeg As Integer
        Dim xreadsw As Integer
        Dim ztim, pgl As String
        Dim zpointer, zcnt As Integer
        Dim rmfout1 As String = rmfout1f
        Dim rmfout2 As String = rmfout2f
        ' WTEMP.TXT collects performance group records and RTEMP.TXT reporting group records; both
        ' are reread after the RMF scan.
        Dim targfl As String = "WTEMP.TXT"
        Dim draw1 As String = "RTEMP.TXT"
        Dim rpgnum, Perdes As Integer
        Dim exv As Double
        Dim disseltemp As String

        ' RMF lines whose period, date or time field reads ALL are skipped in the main scan.
        disseltemp = "ALL"
        ' Because rppg is Static, entries 1 to 600 are reset here so counts from a previous call
        ' do not remain.
        For j = 1 To 600
            rppg(j) = 0
        Next j

        ' Each open first stores a file name in xreffn so the L13 handler can name it; trapping is
        ' switched off again once the opens succeed.
        On Error GoTo L13
        xreffn = "RMF Input File"
        FileOpen(1, rmfinf, OpenMode.Input)
        xreffn = "IPS File"
        FileOpen(2, ipsfn, OpenMode.Input)
        xreffn = "ICS File"
        FileOpen(3, icsfn, OpenMode.Input)
        xreffn = targfl
        FileOpen(4, targfl, OpenMode.Output)
        xreffn = draw1
        FileOpen(5, draw1, OpenMode.Output)
        On Error GoTo 0

        ' The header position shows whether the report is shifted one column right; offset, 0 or
        ' 1, is added to every column read afterward.
        Do
            If EOF(1) = True Then
                MsgBox("Couldn't Find REPORT BY PERFORMANCE GROUP", , "ERROR")
                processstatus = 0
                FileClose()
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 47, 27) = "REPORT BY PERFORMANCE GROUP" Then
                offset = 0
                Exit Do
            End If
            If Mid(lin, 48, 27) = "REPORT BY PERFORMANCE GROUP" Then
                offset = 1
                Exit Do
            End If
        Loop
        Do
            If EOF(1) = True Then
                MsgBox("Couldn't Find START or DATE", , "ERROR")
                processstatus = 0
                FileClose()
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 65 + offset, 5) = "START" Then
                DATSWI = 0
                Exit Do
            End If
            If Mid(lin, 65 + offset, 4) = "DATE" Then
                DATSWI = 1
                Exit Do
            End If
        Loop
        ' The first IOC line picks one of two layouts: IOC at column 23 puts date, time, MPL-line
        ' and CPU-line values at columns 11, 16, 107 and 52; IOC at column 70 puts them at 10, 14,
        ' 25 and 93, each plus offset.
        Do
            If EOF(1) = True Then
                MsgBox("Couldn't Find IOC Field", , "ERROR")
                processstatus = 0
                FileClose()
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 23 + offset, 3) = "IOC" Then
                sysidcol = 6
                datcol = 11
                timcol = 16
                icol = 23
                applbasecol = 107
                cpubasecol = 52
                Exit Do
            End If
            If Mid(lin, 70 + offset, 3) = "IOC" Then
                sysidcol = 6
                datcol = 10
                timcol = 14
                icol = 70
                applbasecol = 25
                cpubasecol = 93
                Exit Do
            End If
        Loop
        ' Reopening rewinds the RMF file, since the probing loops consumed lines the main scan
        ' must read from the top.
        FileClose(1)
        xreffn = "RMF Input File"
        On Error GoTo L13
        FileOpen(1, rmfinf, OpenMode.Input)
        On Error GoTo 0
        'Write work trans  and reporting group files
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "RPGN", "Period", "CPU (%)", "Total (%)", "MPL", "Xact/Sec")
        WriteLine(5, " ")
        WriteLine(4, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity", "SSCH", "Resp")
        WriteLine(4, " ")
        ' Group 1 is seeded as group number 0 with one period, priority 255 and the label Highest
        ' Priority, so RMF blocks for group 0 are always taken as performance groups.
        k = 1
        l = 1
        rpgn(1) = 0
        frppr(1, 1) = 255
        frppl(1, 1) = "Highest Priority"
        rppg(1) = 1
        m = 0
        ' replacetxt is cleared only here, so its value carries across IPS lines and groups.
        replacetxt = ""
        Do Until EOF(2) = True
            lin = LineInput(2)
            x = Len(lin)

            For j = 1 To x - 3
                If Mid(lin, j, 2) = "/*" Then Exit For
                If Mid(lin, j, 4) = "PGN=" Then GoTo pgngot
                If Mid(lin, j, 5) = "PGN =" Then GoTo pgngot
            Next j
            j = 1
            GoTo nopgngot
pgngot:
            Call CHECKDESC(lin, x, replacetxt)
            pgl = ""
            xreadsw = 0
            ' Collects the run of characters with codes 48 to 59 (digits plus : and ;) from four
            ' columns past the match, so for PGN = the equals sign is passed over first. At the
            ' first character after the run, a new group k opens with its period count l reset to
            ' 0.
            For j = j + 4 To x
                ifd = Asc(Mid(lin, j, 1))
                If ifd > 47 And ifd < 60 Then
                    xreadsw = 1
                    pgl = pgl & Mid(lin, j, 1)
                Else
                    If xreadsw = 1 Then
                        k = k + 1
                        l = 0
                        rpgn(k) = CInt(Val(pgl))
                        dss = replacetxt
                        Exit For
                    End If
                End If
            Next j
nopgngot:
            ' The DP= search continues after the PGN number, and after each DP= value, on the same
            ' line. A line without PGN= is searched from column 2.
            For j = j + 1 To x - 2
                If Mid(lin, j, 3) = "DP=" Then GoTo dpgot
            Next j
            GoTo nodpgot
dpgot:
            ' Each DP= adds one period to group k, so rppg(k) ends as that group's period count.
            l = l + 1
            rppg(k) = l
            pri = ""
            beg = ""
            prisw = 0
            ' Any M or F seen sets the period type, digits build pri, and the first non-digit
            ' after them ends the value; a value running to the end of the line leaves this
            ' period's priority and label unset.
            For j = j + 1 To x
                ii = Mid(lin, j, 1)
                If ii = "m" Or ii = "M" Then
                    beg = "M"
                ElseIf ii = "f" Or ii = "F" Then
                    beg = "F"
                End If
                ifd = Asc(ii)
                If ifd > 47 And ifd < 60 Then
                    prisw = 1
                    pri = pri & Mid(lin, j, 1)
                Else
                    If prisw = 1 Then
                        GoTo endpri
                    End If
                End If
            Next j
            GoTo nodpgot
endpri:
            ' Priority is 16 times the first digit plus a type offset: F alone adds 10, F with a
            ' second digit 0 to 4 adds 11 to 15, M adds 5. So DP=F32 gives 16*3+13 = 61, DP=F5
            ' gives 90, DP=M4 gives 69; a second digit above 4 assigns nothing.
            If beg = "F" Then
                If Len(pri) = 1 Then
                    frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 10)
                End If
                If Len(pri) = 2 Then
                    wsc = Right(pri, 1)
                    Select Case wsc
                        Case "0"
                            frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 11)
                        Case "1"
                            frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 12)
                        Case "2"
                            frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 13)
                        Case "3"
                            frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 14)
                        Case "4"
                            frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 15)
                    End Select
                End If
            End If
            If beg = "M" Then
                frppr(k, l) = CInt(16 * Val(Left(pri, 1)) + 5)
            End If

            ' With no description carried over, CHECKDESC is tried on this line; if it still
            ' yields nothing, a label such as PGN 5 PER 2 is built, Str supplying the spaces
            ' before each number.
            If replacetxt = "" Then
                Call CHECKDESC(lin, x, replacetxt)
                If replacetxt = "" Then
                    frppl(k, l) = "PGN" & Str(rpgn(k)) & " PER" & Str(l)
                End If
            Else
                frppl(k, l) = replacetxt
            End If
            ' Returns to search the rest of the same line for another DP=, starting after this
            ' value.
            GoTo nopgngot
nodpgot:
        Loop

        rmw1 = 0
        Do Until EOF(3) = True
            lin = LineInput(3)
            x = Len(lin)

            For j = 1 To x - 4
                If Mid(lin, j, 5) = "RPGN=" Then GoTo rpggot
            Next j
            GoTo norpggot
rpggot:
            pgl = ""
            xreadsw = 0
            ' Same digit collection as for PGN=, starting at the equals sign of RPGN=; each number
            ' found adds one rmw entry.
            For j = j + 4 To x
                ifd = Asc(Mid(lin, j, 1))
                If ifd > 47 And ifd < 60 Then
                    xreadsw = 1
                    pgl = pgl & Mid(lin, j, 1)
                Else
                    If xreadsw = 1 Then
                        rmw1 = rmw1 + 1
                        rmw(rmw1) = CInt(Val(pgl))
                        GoTo endrpg
                    End If
                End If
            Next j
            GoTo norpggot
endrpg:
            replacetxt = ""
            For j = j + 1 To x - 1
                If Mid(lin, j, 2) = "/*" Then Exit For
            Next j
            For j = j + 2 To x - 1
                ds = Mid(lin, j, 2)
                If Mid(lin, j, 2) = "*/" Then Exit For
                ds = Mid(lin, j, 1)
                If Asc(ds) = 34 Then
                    ds = " "
                End If
                replacetxt = replacetxt & ds
            Next j
            rmdesc(rmw1) = replacetxt
norpggot:
        Loop
        ' numtabw and numtabr count the distinct pairs stored in the module tables that later
        ' supply the zero rows.
        gtot = 0
        zdat = ""
        ztim = ""
        zcnt = 0
        zpointer = 0
        numtabw = 0
        numtabr = 0
ONEBEG:
        ' Each pass reads one group block: a line with IOC at the detected column starts it, then
        ' MPL, END/S, APPL and EX V lines are sought in that order. extrwkl_READLINE returning 1
        ' ends the scan, and an end reached mid-block drops that block.
        Do 'Get next RMF Record
            rmfbeg = 1
            If extrwkl_READLINE(rmfbeg) = 1 Then Exit Do
            If Mid(lin, icol + offset, 3) <> "IOC" Then
                GoTo ONEBEG
            End If
            If sysidsw = 1 Then
                If sysid <> sysidfilt Then
                    GoTo ONEBEG
                End If
            End If
            If timfiltsw = 1 Then
                ' Hours come from columns 1-2 of tim and minutes from 4-5, so 08.30 gives 510
                ' minutes, which must lie within tim1targ to tim2targ inclusive.
                timact = 60 * Val(Mid(tim, 1, 2)) + CDbl(Mid(tim, 4, 2))
                If timact < tim1targ Or timact > tim2targ Then
                    GoTo ONEBEG
                End If
            End If

            ' Val gives 0 for non-numeric text, so such a line is taken as group 0.
            rpgnum = CInt(Val(Mid(lin, 1 + offset, 4)))
            If rpgnum < 0 Or rpgnum > 9999 Then
                GoTo ONEBEG
            End If
            sys = Mid(lin, sysidcol + offset, 3)
            redat = Mid(lin, datcol + offset, 3)
            retim = Mid(lin, timcol + offset, 3)

            If sys = disseltemp Then GoTo ONEBEG
            If redat = disseltemp Then GoTo ONEBEG
            If retim = disseltemp Then GoTo ONEBEG

            ' The period number is the value of the three characters at sysidcol.
            Perdes = CInt(Val(sys))
            If Mid(lin, 56 + offset, 6) = "SSCHRT" Then
                sschrt = Val(Mid(lin, 63 + offset, 5))
            Else
                sschrt = 0
            End If
            Do 'Get next RMF Record
                rmfbeg = 1
                If extrwkl_READLINE(rmfbeg) = 1 Then GoTo rmfend
                ' The MPL label may sit 6 or 8 columns left of the value, so both positions are
                ' checked; the same two-position test is used for each label below.
                If Mid(lin, applbasecol + offset - 6, 3) = "MPL" Then
                    fmpl = Val(Mid(lin, applbasecol + offset, 6))
                    Exit Do
                End If
                If Mid(lin, applbasecol + offset - 8, 3) = "MPL" Then
                    fmpl = Val(Mid(lin, applbasecol + offset, 6))
                    Exit Do
                End If
            Loop
            ' RESP is read from the MPL line; values above 0.1 are divided by 1000, so 250 becomes
            ' 0.25 while 0.05 stays.
            If Mid(lin, 56 + offset, 4) = "RESP" Then
                resp = Val(Mid(lin, 63 + offset, 5))
                If resp > 0.1 Then
                    resp = resp / 1000
                End If
            Else
                resp = 0
            End If
            Do 'Get next RMF Record
                rmfbeg = 1
                If extrwkl_READLINE(rmfbeg) = 1 Then GoTo rmfend
                If Mid(lin, applbasecol + offset - 6, 5) = "END/S" Then
                    xacr = Val(Mid(lin, applbasecol + offset, 6))
                    Exit Do
                End If
                If Mid(lin, applbasecol + offset - 8, 5) = "END/S" Then
                    xacr = Val(Mid(lin, applbasecol + offset, 6))
                    Exit Do
                End If
            Loop
            Do 'Get next RMF Record
                rmfbeg = 1
                If extrwkl_READLINE(rmfbeg) = 1 Then GoTo rmfend
                If Mid(lin, cpubasecol + offset - 8, 4) = "APPL" Then
                    fcpu = Val(Mid(lin, cpubasecol + offset, 6))
                    Exit Do
                End If
                If Mid(lin, cpubasecol + offset - 11, 4) = "APPL" Then
                    fcpu = Val(Mid(lin, cpubasecol + offset, 6))
                    Exit Do
                End If
            Loop
            Do 'Get next RMF Record
                rmfbeg = 1
                If extrwkl_READLINE(rmfbeg) = 1 Then GoTo rmfend
                If Mid(lin, cpubasecol + offset - 8, 4) = "EX V" Then
                    exv = Val(Mid(lin, cpubasecol + offset, 6))
                    Exit Do
                End If
                If Mid(lin, cpubasecol + offset - 11, 4) = "EX V" Then
                    exv = Val(Mid(lin, cpubasecol + offset, 6))
                    Exit Do
                End If
            Loop
            ' A group number found in rpgn makes the block a performance group record; otherwise
            ' it is a reporting group record described from the ICS table.
            For j = 1 To k
                If rpgnum = rpgn(j) Then GoTo pergot
            Next j

            replacetxt = ""
            For j = 1 To rmw1
                If rpgnum = rmw(j) Then
                    ' The first matching RPGN entry supplies the description, cut to 20
                    ' characters; no match leaves it empty.
                    replacetxt = Left(rmdesc(j), 20)
                    Exit For
                End If
            Next j

            WriteLine(5, sysid, dat, tim, replacetxt, rpgnum, Perdes, fcpu, fcpu / numofcps, fmpl, xacr)

            ' Each group and period pair enters the reporting table once, keeping the description
            ' from its first block.
            For j = 1 To numtabr
                If rpgnum = rpgnt(j) And Perdes = rpert(j) Then GoTo ONEBEG
            Next j
            numtabr = numtabr + 1
            rdescrt(numtabr) = replacetxt
            rpgnt(numtabr) = rpgnum
            rpert(numtabr) = Perdes
            GoTo ONEBEG
pergot:
            ' Perdes indexes frppl and frppr directly, so an RMF period the IPS file did not
            ' define gets whatever those entries hold. Cumulative is written as 0.
            kp = j
            WriteLine(4, sysid, dat, tim, Left(frppl(kp, Perdes), 20), rpgnum, Perdes, frppr(kp, Perdes), fcpu, fcpu / numofcps, 0, fmpl, xacr, exv, sschrt, resp)
            ' recfnd is set only for performance groups, so a run with only reporting group blocks
            ' ends with the warning below.
            recfnd = 1
            For j = 1 To numtabw
                If rpgnum = pgnt(j) And Perdes = pert(j) Then GoTo ONEBEG
            Next j
            numtabw = numtabw + 1
            descrt(numtabw) = Left(frppl(kp, Perdes), 20)
            pgnt(numtabw) = rpgnum
            pert(numtabw) = Perdes
            prtyt(numtabw) = frppr(kp, Perdes)
        Loop
rmfend:
        FileClose()

        If recfnd = 0 Then
            MsgBox("No records found that matched search criteria!", , "Warning")
            Exit Sub
        End If

        xreffn = targfl
        On Error GoTo L13
        ' WTEMP is reread from the top; the two LineInput calls skip its header and blank line.
        FileOpen(4, targfl, OpenMode.Input)
        On Error GoTo 0
        lin = LineInput(4)
        lin = LineInput(4)
        xreffn = "Workload Report File"
        On Error GoTo L13
        FileOpen(5, rmfout1, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity", "SSCHRT", "Resp", "Key")
        WriteLine(5, " ")
        zdat = ""
        ztim = ""
        zpointer = 0
        zpointer2 = 0
        'Do a sort for the Transaction classes
        Do
            wkdesc = ""
            prty = ""
            fin = 0
            If EOF(4) = True Then 'Bit Bucket
                fin = 1
            Else
                Input(4, sysid)
                Input(4, dat)
                Input(4, tim)
                Input(4, wkdesc)
                Input(4, rpgnum)
                Input(4, Perdes)
                Input(4, prty)
                Input(4, fcpu)
                Input(4, fcputot)
                Input(4, cum)
                Input(4, fmpl)
                Input(4, xacr)
                Input(4, exv)
                Input(4, sschrt)
                Input(4, resp)
                ' zpointer2 counts intervals; only the first interval skips padding, since no
                ' earlier interval exists.
                If dat <> zdat Or tim <> ztim Then
                    zpointer2 = zpointer2 + 1
                    If zpointer2 > 1 Then
                        GoTo addwtrns
                    End If
                    zdat = dat
                    ztim = tim
                    zpointer = 1
                Else
                    zpointer = zpointer + 1
                End If
                zrpgn(zpointer) = rpgnum
                zrprd(zpointer) = Perdes

                ' Text order of the key puts higher priority first, then group, then period:
                ' priority 61, group 12, period 2 gives A195000122, and priority 255 gives the
                ' prefix A001.
                srtkey = "A" & VB6.Format(256 - CDbl(prty), "000") & VB6.Format(rpgnum, "00000") & VB6.Format(Perdes, "0")
                WriteLine(5, sysid, dat, tim, wkdesc, rpgnum, Perdes, prty, fcpu, fcputot, cum, fmpl, xacr, exv, sschrt, resp, srtkey)
                Continue Do
            End If
addwtrns:
            'Now add in the work classes with no records
            For j = 1 To numtabw
                For jj = 1 To zpointer
                    If pgnt(j) = zrpgn(jj) And pert(j) = zrprd(jj) Then GoTo zgot
                Next jj

                srtkey = "A" & VB6.Format(256 - prtyt(j), "000") & VB6.Format(pgnt(j), "00000") & VB6.Format(pert(j), "0")
                WriteLine(5, sysid, zdat, ztim, descrt(j), pgnt(j), pert(j), prtyt(j), 0, 0, 0, 0, 0, 0, 0, 0, srtkey)
zgot:
            Next j
            If fin = 1 Then
                FileClose()
                Exit Do
            End If
            ' The record that began the new interval is written after the padding, so it follows
            ' the old interval's rows.
            srtkey = "A" & VB6.Format(256 - CDbl(prty), "000") & VB6.Format(rpgnum, "00000") & VB6.Format(Perdes, "0")
            WriteLine(5, sysid, dat, tim, wkdesc, rpgnum, Perdes, prty, fcpu, fcputot, cum, fmpl, xacr, exv, sschrt, resp, srtkey)

            zpointer = 1
            zrpgn(zpointer) = rpgnum
            zrprd(zpointer) = Perdes
            zdat = dat
            ztim = tim
        Loop
        FileClose()
        'Start Reporting Groups File transformation
        xreffn = draw1
        On Error GoTo L13
        ' RTEMP is reread the same way, skipping its header and blank line.
        FileOpen(4, draw1, OpenMode.Input)
        On Error GoTo 0
        lin = LineInput(4)
        lin = LineInput(4)
        xreffn = "Reporting Group File"
        On Error GoTo L13
        FileOpen(5, rmfout2, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "RPGN", "Period", "CPU (%)", "Total (%)", "MPL", "Xact/Sec")
        WriteLine(5, " ")
        zdat = ""
        ztim = ""
        zpointer = 0
        zpointer2 = 0
        'Do a sort for the Reporting Groups
        Do
            fin = 0
            If EOF(4) = True Then
                fin = 1
            Else
                Input(4, sysid)
                Input(4, dat)
                Input(4, tim)
                Input(4, wkdesc)
                Input(4, rpgnum)
                Input(4, Perdes)
                Input(4, fcpu)
                Input(4, fcputot)
                Input(4, fmpl)
                Input(4, xacr)
                ' Same interval tracking as the workload copy, without priority or sort key.
                If dat <> zdat Or tim <> ztim Then
                    zpointer2 = zpointer2 + 1
                    If zpointer2 > 1 Then
                        GoTo addrepgs
                    End If
                    zdat = dat
                    ztim = tim
                    zpointer = 1
                Else
                    zpointer = zpointer + 1
                End If
                zrpgn(zpointer) = rpgnum
                zrprd(zpointer) = Perdes
                WriteLine(5, sysid, dat, tim, wkdesc, rpgnum, Perdes, fcpu, fcputot, fmpl, xacr)
                Continue Do
            End If
addrepgs:
            'Now add in the repgss with no records
            For j = 1 To numtabr
                For jj = 1 To zpointer
                    If rpgnt(j) = zrpgn(jj) And rpert(j) = zrprd(jj) Then GoTo zrgot
                Next jj

                WriteLine(5, sysid, zdat, ztim, rdescrt(j), rpgnt(j), rpert(j), 0, 0, 0, 0)
zrgot:
            Next j
            ' Normal completion leaves through Exit Sub here, so the L13 handler below is reached
            ' only from a trapped open failure.
            If fin = 1 Then
                MsgBox("Processing Completed", , "")
                FileClose()
                processstatus = 0
                Exit Sub
            End If
            WriteLine(5, sysid, dat, tim, wkdesc, rpgnum, Perdes, fcpu, fcputot, fmpl, xacr)
            zpointer = 1
            zrpgn(zpointer) = rpgnum
            zrprd(zpointer) = Perdes
            zdat = dat
            ztim = tim
        Loop
L13:
        MsgBox("Error while Opening " & xreffn & " - " & Err.Description, , "ERROR")
        ' Resume L14 clears the error state before all files are closed.
        Resume L14
L14:
        On Error GoTo 0
        FileClose()
        processstatus = 0
    End Sub
End Module
