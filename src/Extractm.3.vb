' Turns a fixed-column report read through file 1 into two comma-delimited tables, using two
' definition files to label rows. File 2 supplies PGN groups with their DP periods and
' descriptions, and file 3 supplies RPGN descriptions. extmixwkl first parses both definition
' files into static arrays. It then walks the report in fixed line steps, writing rows whose PGN
' is a defined group to TEMP.TXT and all other rows straight to the ccout file. A second pass
' copies TEMP.TXT into the ipsout file, padding each timestamp block with zero rows for every
' PGN/period pair seen in any block.
Partial Module Extractm

    Private Sub CHECKDESC(ByRef lin As String, ByRef LENLIN As Integer, ByRef desc As String)
        Dim newdesc As String
        Dim i, idash As Integer
        desc = ""
        For idash = 1 To LENLIN - 1
            If Mid(lin, idash, 2) = "/*" Then Exit For
        Next
        For i = idash + 2 To LENLIN - 1
            newdesc = Mid(lin, i, 2)
            If Mid(lin, i, 2) = "*/" Then Exit For
            newdesc = Mid(lin, i, 1)
            If Asc(newdesc) = 34 Then newdesc = " " 'nested double quote in DP DESC
            desc = desc & newdesc
        Next
    End Sub
    ''' <summary>
    ''' Reads rnum lines from file 1 and returns 1 as soon as end of file is hit, otherwise 0.
    ''' Header lines it passes over update sysid, dat and tim. With DATSWI zero the header is a
    ''' START line carrying all three; otherwise a DATE line carries sysid and date, and the time
    ''' sits on the next line, which is read without counting toward rnum.
    ''' </summary>
    Private Function extrwkl_READLINE(ByRef rnum As Integer) As Integer 'gets next line with DATE or START
        Dim x As Integer
        For x = 1 To rnum
            If EOF(1) Then Return 1
            If DATSWI = 0 Then
                lin = LineInput(1)
                If Mid(lin, 65 + offset, 5) = "START" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 71 + offset, 10)
                    tim = Mid(lin, 82 + offset, 8)
                End If
            Else
                lin = LineInput(1)
                If Mid(lin, 65 + offset, 4) = "DATE" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 70 + offset, 10)
                    If EOF(1) Then Return 1
                    lin = LineInput(1)
                    tim = Mid(lin, 70 + offset, 8)

                End If

            End If
        Next
        Return 0
    End Function
    Public Sub extmixwkl()
        ' Static arrays keep their contents between calls; entries are overwritten as the
        ' definition files and report are parsed.
        Static fz(1200) As Integer
        Static gc(1200, 10) As Integer
        Static gj(1200, 10) As String
        Static gq(1200) As Integer
        Static gx(1200) As Integer
        Static ha(1200) As String
        Static hh(1200) As Integer
        Static hk(1200) As Integer
        Static hr(1200) As Integer
        Static hu(1200) As Integer
        Dim desc As String
        Dim i, j, k, m, tempi, tempj, tempk, tempm, len1 As Integer
        Dim s4, desc1, pgnstr, dpstr As String
        Dim s2 As String
        Dim outfl As Integer = 0
        Dim s1 As String
        Dim offset As Integer
        Dim len2 As Integer
        Dim psid, pcpu, pwkl, wpred As String
        Dim wc, wk, nrpgn, linlen, ichr, pgnsw, dpsw, grp, nrep, ncur, tscnt As Integer
        Dim wi, fmplx, rmpl As Double
        Dim iu, ix As Integer
        Dim jl As Double
        Dim ii As String
        offset = 11
        s4 = ipsname
        s1 = icsname
        Dim wp, wd1, rfn, ipsout, ccout As String
        rfn = rmfinfn
        ipsout = rmfout1f
        ccout = rmfout2f
        wp = "TEMP.TXT"
        ii = "ALL"
        For i = 1 To 600
            gq(i) = 0
        Next
        ' s2 is set to each file name before its open so the openerr handler can name the file
        ' that failed.
        On Error GoTo openerr
        s2 = rfn
        FileOpen(1, rfn, OpenMode.Input)
        s2 = s4
        FileOpen(2, s4, OpenMode.Input)
        s2 = s1
        FileOpen(3, s1, OpenMode.Input)
        s2 = wp
        FileOpen(4, wp, OpenMode.Output)
        s2 = ccout
        FileOpen(5, ccout, OpenMode.Output)
        On Error GoTo 0
        tempi = 7
        tempj = 12
        tempk = 17
        len1 = 28
        len2 = 95
        k = 95
        ' Closing and reopening file 1 rewinds it to the start.
        FileClose(1)
        s2 = rfn
        On Error GoTo openerr
        FileOpen(1, rfn, OpenMode.Input)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "RPGN", "Period", "CPU (%)", "Total (%)", "MPL", "Xact/Sec")
        WriteLine(5, " ")
        WriteLine(4, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity", "Resp")
        WriteLine(4, " ")
        wc = 1
        wk = 1
        ' Group 1 is a built-in entry for PGN 0 whose period 1 has priority 255; groups from file
        ' 2 start at index 2.
        fz(1) = 0
        gc(1, 1) = 255
        gj(1, 1) = "Highest Priority"
        gq(1) = 1
        wd1 = ""
        While EOF(2) = False
            wd1 = LineInput(2) 'read next record
            linlen = Len(wd1)
            For i = 1 To linlen - 3
                If Mid(wd1, i, 2) = "/*" Then Exit For
                If Mid(wd1, i, 4) = "PGN=" Then GoTo agpgn
            Next
            i = 1
            GoTo agdp
agpgn:
            pgnstr = ""
            pgnsw = 0
            For i = i + 4 To linlen
                ichr = Asc(Mid(wd1, i, 1))
                ' Collects the run of characters with codes 48 to 59; the group is created only
                ' when a following character ends the run, so a number ending the line adds no
                ' group.
                If ichr > 47 And ichr < 60 Then
                    pgnsw = 1  'digits
                    pgnstr = pgnstr & Mid(wd1, i, 1)
                Else
                    If pgnsw = 1 Then
                        wc = wc + 1
                        ' wk restarts at 0 so the group's first DP= becomes period 1.
                        wk = 0
                        fz(wc) = Val(pgnstr)
                        Exit For
                    End If
                End If
            Next
agdp:
            For i = i + 1 To linlen - 2
                If Mid(wd1, i, 3) = "DP=" Then GoTo agpri
            Next
            GoTo looprd2
' Each DP= adds the next period of the current group; gc and gj are indexed by group then period,
' matching the period number read later from the report.
agpri:      wk = wk + 1
            gq(wc) = wk
            dpstr = ""
            dpsw = 0
            For i = i + 1 To linlen
                ichr = Asc(Mid(wd1, i, 1))
                If ichr > 47 And ichr < 60 Then
                    dpsw = 1  'digits
                    dpstr = dpstr & Mid(wd1, i, 1)
                Else
                    If dpsw = 1 Then GoTo agpri1
                End If
            Next
            GoTo looprd2
agpri1:
            ' Two characters give first*15+second, e.g. "25" gives 2*15+5 = 35; one character "3"
            ' gives 3*15 = 45.
            If Len(dpstr) = 2 Then    'convert to fullword value
                gc(wc, wk) = Val(Left(dpstr, 1)) * 15 + Val(Right(dpstr, 1))
            Else
                gc(wc, wk) = Val(Left(dpstr, 1)) * 15
            End If
            desc1 = ""
            For i = i + 1 To linlen - 1
                If Mid(wd1, i, 2) = "/*" Then Exit For
            Next
            For i = i + 2 To linlen - 1
                desc = Mid(wd1, i, 2)
                If Mid(wd1, i, 2) = "*/" Then Exit For
                desc = Mid(wd1, i, 1)
                If Asc(desc) = 34 Then desc = " " 'nested double quote in DP DESC
                desc1 = desc1 & desc
            Next
            gj(wc, wk) = desc1
looprd2:
        End While


        nrpgn = 0
        While EOF(3) = False
            wd1 = LineInput(3) 'read next record
            linlen = Len(wd1)
            ' Each RPGN= line adds one entry: its number goes to gx and its comment text to ha at
            ' the same index, later used to label rows whose PGN is not a workload group.
            For i = 1 To linlen - 4
                If Mid(wd1, i, 5) = "RPGN=" Then GoTo agrpgn
            Next
            GoTo looprd3
agrpgn:          'get RPGN
            pgnstr = ""
            pgnsw = 0
            ' i+4 lands on the equals sign, which is passed over because it is not a digit.
            For i = i + 4 To linlen
                ichr = Asc(Mid(wd1, i, 1))
                If ichr > 47 And ichr < 60 Then
                    pgnsw = 1  'digits
                    pgnstr = pgnstr & Mid(wd1, i, 1)
                Else
                    If pgnsw = 1 Then
                        nrpgn = nrpgn + 1
                        gx(nrpgn) = Val(pgnstr)
                        GoTo agpri2
                    End If
                End If
            Next
            GoTo looprd3
agpri2:
            desc1 = ""
            For i = i + 1 To linlen - 1
                If Mid(wd1, i, 2) = "/*" Then Exit For
            Next
            For i = i + 2 To linlen - 1
                desc = Mid(wd1, i, 2)
                If Mid(wd1, i, 2) = "*/" Then Exit For
                desc = Mid(wd1, i, 1)
                If Asc(desc) = 34 Then desc = " " 'nested double quote in DP DESC
                desc1 = desc1 & desc
            Next
            ha(nrpgn) = desc1
looprd3:
        End While

        tempm = 0
        psid = ""
        pcpu = ""
        nrep = 0
        ncur = 0
        tscnt = 0
        Dim cpsw As Integer
' Each IOC record spans a fixed run of lines read with step counts 1, 1, 2, 4 and 1 in that order;
' changing one step shifts every later field.
nextrec:
        cpsw = 1
        If extmixwkl_READLINE(cpsw) = 1 Then GoTo seefx
        wd1 = lin
        If sysidsw = 1 Then
            If sysid <> sysidfilt Then GoTo nextrec
        End If
        ' Only lines with IOC at column 71 start a record; iu is the PGN taken from columns 2 to
        ' 5.
        If Mid(wd1, 71, 3) <> "IOC" Then GoTo nextrec
        iu = Val(Mid(wd1, 2, 4))
        If iu < 0 Or iu > 9999 Then GoTo nextrec
        Dim fwt1, fwt2, fwt3 As String
        fwt1 = Mid(wd1, 7, 3)
        fwt2 = Mid(wd1, 12, 3)
        fwt3 = Mid(wd1, 17, 3)
        ' Rows with ALL in any of the three-character fields at columns 7, 12 and 17 are skipped;
        ' the first field gives the period number ix.
        If fwt1 = ii Then GoTo nextrec
        If fwt2 = ii Then GoTo nextrec
        If fwt3 = ii Then GoTo nextrec
        ix = Val(fwt1)

        cpsw = 1
        If extmixwkl_READLINE(cpsw) = 1 Then GoTo seefx
        wd1 = lin
        fmpl = Val(Mid(wd1, 29, 6))
        ' Dividing by 1000 gives seconds, e.g. 1500 becomes 1.5.
        rmpl = Val(Mid(wd1, 64, 5)) / 1000 'avg resp (secs)

        cpsw = 2
        If extmixwkl_READLINE(cpsw) = 1 Then GoTo seefx
        wd1 = lin
        fmplx = Val(Mid(wd1, 29, 6))

        cpsw = 4
        If extmixwkl_READLINE(cpsw) = 1 Then GoTo seefx
        wd1 = lin
        fcpu = Val(Mid(wd1, 95, 5))

        cpsw = 1
        If extmixwkl_READLINE(cpsw) = 1 Then GoTo seefx
        wd1 = lin
        jl = Val(Mid(wd1, 95, 5))

        ' A PGN found in fz takes the workload path with i as its group index; since fz(1) is 0,
        ' PGN 0 maps to the built-in group.
        For i = 1 To wc
            If iu = fz(i) Then GoTo wrwkl
        Next
        ' Other PGNs go straight to the ccout file, labelled with the first matching RPGN
        ' description or left blank, with CPU divided by numofcps for the total column.
        desc1 = ""
        For i = 1 To nrpgn
            If iu = gx(i) Then
                desc1 = Left(ha(i), 20)
                Exit For
            End If
        Next
        WriteLine(5, sysid, dat, tim, desc1, iu, ix, fcpu, fcpu / numofcps, fmpl, fmplx)
        GoTo nextrec

wrwkl:
        grp = i
        ' Workload rows go to TEMP.TXT with Cumulative fixed at 0; gc(grp, ix) is the converted
        ' priority of that group's period ix.
        WriteLine(4, sysid, dat, tim, Left(gj(grp, ix), 20), iu, ix, gc(grp, ix), fcpu, fcpu / numofcps, 0, fmpl, fmplx, jl, rmpl)
        outfl = 1

        ' psid and pcpu hold the previous date and time. Pairs from the first timestamp fill
        ' hh/hk; pairs from later timestamps collect in hr/hu until the timestamp changes.
        If dat <> psid Or tim <> pcpu Then
            psid = dat
            pcpu = tim
            tscnt = tscnt + 1
            If tscnt > 1 Then GoTo newwt
            nrep = 1
            hh(nrep) = iu
            hk(nrep) = ix
        Else
            If tscnt = 1 Then
                nrep = nrep + 1
                hh(nrep) = iu
                hk(nrep) = ix
            Else
                ncur = ncur + 1
                hr(ncur) = iu
                hu(ncur) = ix
            End If
        End If
        GoTo nextrec
' Adds each pair of the finished timestamp to hh/hk unless already there, so hh/hk become the
' union of all pairs; T1 with (5,1),(5,2) and T2 with (5,1),(7,1) give (5,1),(5,2),(7,1).
newwt:  '***********  new timestamp processing
        For i = 1 To ncur
            'test for combination already reported for prev period
            For j = 1 To nrep
                If hr(i) = hh(j) And hu(i) = hk(j) Then GoTo getn
            Next
            nrep = nrep + 1
            hh(nrep) = hr(i)
            hk(nrep) = hu(i)
getn:   Next
        ' then a store for next timestamp
        ncur = 1
        ' The record that opened the new timestamp starts the next hr/hu list.
        hr(ncur) = iu
        hu(ncur) = ix
        GoTo nextrec

seefx:
        ' At end of input the last timestamp's pairs are merged the same way; j passing nrep means
        ' no match was found.
        For i = 1 To ncur
            For j = 1 To nrep
                If hr(i) = hh(j) And hu(i) = hk(j) Then Exit For
            Next
            If j > nrep Then
                nrep = nrep + 1
                hh(nrep) = hr(i)
                hk(nrep) = hu(i)
            End If
        Next
        FileClose()
        ' outfl is set only on the workload path, so the second pass runs only when TEMP.TXT holds
        ' data rows.
        If outfl = 0 Then
            MsgBox("No records found that matched search criteria!", 0, "Warning")
            Exit Sub
        End If
        '*******************************************************
        s2 = wp
        On Error GoTo openerr
        FileOpen(4, wp, OpenMode.Input)
        On Error GoTo 0
        ' Skips the header and blank line written earlier.
        wd1 = LineInput(4) 'read heading line
        wd1 = LineInput(4)
        s2 = ipsout
        On Error GoTo openerr
        FileOpen(5, ipsout, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity", "Resp")
        WriteLine(5, " ")
        psid = ""
        pcpu = ""
        ncur = 0
        tscnt = 0
getrec1:
        pwkl = ""
        wpred = ""
        If EOF(4) Then GoTo seerep1
        ' Fields are read back in the order WriteLine wrote them to TEMP.TXT.
        Input(4, sysid) 'next record
        Input(4, dat)
        Input(4, tim)
        Input(4, pwkl)
        Input(4, iu)
        Input(4, ix)
        Input(4, wpred)
        Input(4, fcpu)
        Input(4, fcputot)
        Input(4, wi)
        Input(4, fmpl)
        Input(4, fmplx)
        Input(4, jl)
        Input(4, rmpl)

        ' Rows of the first timestamp are copied as they arrive; the first record of any later
        ' timestamp jumps to seerep1 before being written, and tscnt stays above 1 from then on.
        If dat <> psid Or tim <> pcpu Then
            tscnt = tscnt + 1
            If tscnt > 1 Then GoTo seerep1
            psid = dat
            pcpu = tim
            ncur = 1
        Else
            ncur = ncur + 1
        End If
        hr(ncur) = iu
        hu(ncur) = ix
        WriteLine(5, sysid, dat, tim, pwkl, iu, ix, wpred, fcpu, fcputot, wi, fmpl, fmplx, jl, rmpl)

        GoTo getrec1

seerep1:
        ' Writes a zero row for every union pair absent from the block just finished; in the T1/T2
        ' example, T1 gains (7,1) and T2 gains (5,2). Pairs in hh come only from the workload
        ' path, so the m loop finds the group whose priority is written.
        For i = 1 To nrep 'all rep entries
            For j = 1 To ncur 'next pd
                If hh(i) = hr(j) And hk(i) = hu(j) Then GoTo getn1
            Next
            For m = 1 To wc
                If hh(i) = fz(m) Then Exit For
            Next
            WriteLine(5, sysid, psid, pcpu, " ", hh(i), hk(i), gc(m, hk(i)), 0, 0, 0, 0, 0, 0, 0)
getn1:  Next
        ' Processing ends when input is exhausted and the last record read belongs to the block
        ' just padded; otherwise the pending record that began the new timestamp is written and
        ' starts the next block.
        If EOF(4) And dat = psid And tim = pcpu Then
            MsgBox("Processing Completed", 0, "")
            FileClose()
            offset = 0
            Exit Sub
        End If
        WriteLine(5, sysid, dat, tim, pwkl, iu, ix, wpred, fcpu, fcputot, wi, fmpl, fmplx, jl, rmpl)
        psid = dat
        pcpu = tim
        ncur = 1
        hr(ncur) = iu
        hu(ncur) = ix
        GoTo getrec1
openerr:
        ' Any failed open reports the file name held in s2, then all files are closed.
        MsgBox("Error while Opening " & s2, 0, "ERROR")
        Resume finish
finish:
        On Error GoTo 0
        FileClose()
        offset = 0
    End Sub
End Module
