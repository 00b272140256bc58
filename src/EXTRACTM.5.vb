' Turns a workload activity report into two comma-separated files of per-interval figures. Two
' definition files are parsed first: one gives a priority number and a description for each PGN
' and period, and the other gives RPGN descriptions. Report records whose PGN appears in the first
' table go to WTEMP.TXT with that priority and description. All other records go to RTEMP.TXT with
' the RPGN description. The distinct PGN/period pairs of each kind are kept in shared tables. Each
' temp file is then copied to its final output, and after every date/time interval a zero-filled
' row is added for each remembered pair missing from that interval.
Option Strict Off
Option Explicit On
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Partial Module Extractm

    Public Sub extrcmwk()
        ' Static arrays keep their contents between calls; only pgnist is cleared below, and the
        ' others are overwritten as entries are parsed. Index 0 is unused, which allows up to 300
        ' PGN entries with periods 1 to 10.
        Static pgnary(300) As Integer
        Static pryary(300, 10) As Integer
        Static pgdary(300, 10) As String
        Static pgnist(300) As Integer
        Static rpgnary(300) As Integer
        Static descary(300) As String
        Static pgncntst(300) As Integer
        Static piexst(300) As Integer
        Static pgntab(300) As Integer
        Static pertab(300) As Integer
        Dim pthruput As Double
        Dim pageinw As Double
        Dim ec As String
        Dim c As String
        Dim ind As String
        Dim wkl As String
        Dim apg As String
        Dim dt As String
        Dim chr1 As String
        Dim prty As String
        Dim d As String
        Dim t1 As Integer
        Dim opfile As String
        Dim cmfsw As Integer
        Dim i As Integer
        Dim icsfl As String
        Dim pgncnst As Integer
        Dim ipsfl As String
        Dim j As Integer
        Dim crlen As Integer
        Dim procsw As Integer
        Dim ind2 As Integer
        Dim k As Integer
        Dim percnt As Integer
        Dim pgncnt As Integer
        Dim reccnt As Integer
        Dim ix As Integer
        Dim apgr As String
        Dim rmf As String
        Dim rptyp As Integer
        Dim rmf2 As String
        Dim trans As String
        Dim t As Integer
        Dim tind As String
        Dim x As String
        Dim ind1 As Integer
        Dim ind3 As Integer
        Dim rms As String
        Dim trnos As String
        Dim pgn, pery, fin As Integer
        Dim jbmpl As Double
        Dim extrmode As String
        procsw = 11
        ipsfl = ipsname
        icsfl = icsname
        rmf = rmfinfn
        rms = rmfout1f
        rmf2 = rmfout2f
        trnos = "WTEMP.TXT"
        trans = "RTEMP.TXT"
        extrmode = "ALL"
        For i = 1 To 300
            pgnist(i) = 0
        Next
        ' Before each open, the file name is stored in opfile so the handler at ERROROPEN1 can
        ' report which file failed.
        On Error GoTo ERROROPEN1
        opfile = rmf
        FileOpen(1, rmf, OpenMode.Input)
        opfile = ipsfl
        FileOpen(2, ipsfl, OpenMode.Input)
        opfile = icsfl
        FileOpen(3, icsfl, OpenMode.Input)
        opfile = trnos
        FileOpen(4, trnos, OpenMode.Output)
        opfile = trans
        FileOpen(5, trans, OpenMode.Output)
        On Error GoTo 0
FINDREPORT:
        If EOF(1) = True Then
            MsgBox("Couldn't Find WORKLOAD ACTIVITY REPORT", , "ERROR")
            procsw = 0
            FileClose()
            Exit Sub
        End If
        lin = LineInput(1)
        ' Looks for the report heading at column 60 or 61. The line after it sets offset: a BOOLE
        ' or BMC marker in column 1 gives 0, and in column 2 gives 1. Every later column read from
        ' the report is shifted by offset.
        If Mid(lin, 60, 17) = "WORKLOAD ACTIVITY" Then
            lin = LineInput(1)
            If Mid(lin, 1, 5) = "BOOLE" Then
                offset = 0
                GoTo ENDOFFY
            End If
            If Mid(lin, 2, 5) = "BOOLE" Then
                offset = 1
                GoTo ENDOFFY
            End If
            If Mid(lin, 1, 3) = "BMC" Then
                offset = 0
                GoTo ENDOFFY
            End If
            If Mid(lin, 2, 3) = "BMC" Then
                offset = 1
                GoTo ENDOFFY
            End If
        End If
        If Mid(lin, 61, 17) = "WORKLOAD ACTIVITY" Then
            lin = LineInput(1)
            If Mid(lin, 1, 5) = "BOOLE" Then
                offset = 0
                GoTo ENDOFFY
            End If
            If Mid(lin, 2, 5) = "BOOLE" Then
                offset = 1
                GoTo ENDOFFY
            End If
            If Mid(lin, 1, 3) = "BMC" Then
                offset = 0
                GoTo ENDOFFY
            End If
            If Mid(lin, 2, 3) = "BMC" Then
                offset = 1
                GoTo ENDOFFY
            End If
        End If
        GoTo FINDREPORT
ENDOFFY:
        ' Reopening file 1 rewinds it, so the record scan starts again from the top of the report.
        FileClose(1)
        opfile = rmf
        On Error GoTo ERROROPEN1
        FileOpen(1, rmf, OpenMode.Input)
        On Error GoTo 0
        ' WriteLine writes quoted comma-separated fields. The second phase skips exactly these two
        ' header lines before reading records back with Input.
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "RPGN", "Period", "CPU (%)", "Total (%)", "MPL", "Xact/Sec")
        WriteLine(5, " ")
        WriteLine(4, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity")
        WriteLine(4, " ")
        pgncnt = 1
        percnt = 1
        ' Entry 1 is preset as PGN 0, with one period of priority 255 and the description "Highest
        ' Priority", so parsed PGNs start at entry 2.
        pgnary(1) = 0
        pryary(1, 1) = 255
        pgdary(1, 1) = "Highest Priority"
        pgnist(1) = 1
        apgr = ""
        apg = ""
        Do Until EOF(2)
            lin = LineInput(2)
            crlen = Len(lin)
            CHECKDESC(lin, crlen, apg)
            For i = 1 To crlen - 3
                If Mid(lin, i, 2) = "/*" Then Exit For
                If Mid(lin, i, 4) = "PGN=" Then GoTo GETPGN
                If Mid(lin, i, 5) = "PGN =" Then GoTo GETPGN
            Next
            i = 1
            GoTo FINDDP
GETPGN:
            x = ""
            t = 0
            ' Starting four characters past the match lands after "PGN=" or on the "=" of "PGN =".
            ' Characters with codes 48 to 59 count as digits. The first other character after the
            ' digits opens a new PGN entry and resets its period count.
            For i = i + 4 To crlen
                k = Asc(Mid(lin, i, 1))
                If k > 47 And k < 60 Then
                    t = 1
                    x = x + Mid(lin, i, 1)
                Else
                    If t = 1 Then
                        pgncnt = pgncnt + 1
                        percnt = 0
                        pgnary(pgncnt) = Val(x)
                        ' apgr keeps the description in force when this PGN was read, as a
                        ' fallback for its periods.
                        apgr = apg
                        Exit For
                    End If
                End If
            Next
FINDDP:
            ' Each DP= found, on this line or on later lines, adds one period to the current PGN,
            ' and pgnist holds the count.
            For i = i + 1 To crlen - 2
                If Mid(lin, i, 3) = "DP=" Then GoTo GETDP
            Next
            GoTo NEXTIPS
GETDP:
            percnt = percnt + 1
            pgnist(pgncnt) = percnt
            dt = ""
            d = ""
            t1 = 0
            ' The scan starts at the "P" of DP=. The last M or F seen before the digit run ends
            ' decides which formula applies.
            For i = i + 1 To crlen
                c = Mid(lin, i, 1)
                If c = "m" Or c = "M" Then
                    d = "M"
                Else
                    If c = "f" Or c = "F" Then
                        d = "F"
                    End If
                End If
                k = Asc(c)
                If k > 47 And k < 60 Then
                    t1 = 1
                    dt = dt + Mid(lin, i, 1)
                Else
                    If t1 = 1 Then GoTo SETPRTY
                End If
            Next
            GoTo NEXTIPS
SETPRTY:
            ' Priority is 16 times the first digit plus a suffix. F with one digit adds 10; F with
            ' two digits adds 11 to 15 for a second digit of 0 to 4; M adds 5. For example, DP=F42
            ' gives 16*4+13=77 and DP=M3 gives 53.
            If d = "F" Then
                If Len(dt) = 1 Then pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 10
                If Len(dt) = 2 Then
                    chr1 = Right(dt, 1)
                    Select Case chr1
                        Case "0"
                            pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 11
                        Case "1"
                            pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 12
                        Case "2"
                            pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 13
                        Case "3"
                            pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 14
                        Case "4"
                            pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 15
                    End Select
                End If
            End If
            If d = "M" Then
                pryary(pgncnt, percnt) = 16 * Val(Left(dt, 1)) + 5
            End If
            ' The description falls back to apgr, then to a generated name. Str pads positive
            ' numbers with a leading space, so PGN 2 period 1 becomes "PGN 2 PER 1".
            If apg = "" Then apg = apgr
            If apg = "" Then
                pgdary(pgncnt, percnt) = "PGN" + Str(pgnary(pgncnt)) + " PER" + Str(percnt)
            Else
                pgdary(pgncnt, percnt) = apg
            End If
            GoTo FINDDP
NEXTIPS:
        Loop

        reccnt = 0
        Do Until EOF(3)
            lin = LineInput(3)
            crlen = Len(lin)
            For i = 1 To crlen - 4
                If Mid(lin, i, 5) = "RPGN=" Then GoTo GETRPGN
            Next
            GoTo NEXTICS
GETRPGN:
            x = ""
            t = 0
            ' Starting at i+4 lands on the "=" of "RPGN=", a non-digit, so the number begins after
            ' it.
            For i = i + 4 To crlen
                k = Asc(Mid(lin, i, 1))
                If k > 47 And k < 60 Then
                    t = 1
                    x = x + Mid(lin, i, 1)
                Else
                    If t = 1 Then
                        reccnt = reccnt + 1
                        rpgnary(reccnt) = Val(x)
                        GoTo GETDESC
                    End If
                End If
            Next
            GoTo NEXTICS
GETDESC:
            apg = ""
            For i = i + 1 To crlen - 1
                If Mid(lin, i, 2) = "/*" Then Exit For
            Next
            For i = i + 2 To crlen - 1
                ec = Mid(lin, i, 2)
                If Mid(lin, i, 2) = "*/" Then Exit For
                ec = Mid(lin, i, 1)
                ' Double quotes become spaces because WriteLine encloses strings in quotes, and an
                ' embedded quote would break the later Input reads.
                If Asc(ec) = 34 Then ec = " "
                apg = apg + ec
            Next
            descary(reccnt) = apg
NEXTICS:
        Loop

        pgncnst = 0
        ind = ""
        tind = ""
        ind3 = 0
        ind1 = 0
        ind2 = 0
        numtabw = 0
        numtabr = 0
        Do
            rptyp = 1
            ' A return of 1 from extrcmwk_READLINE ends the scan. The filters below use the sysid
            ' and tim values it leaves behind.
            If extrcmwk_READLINE(rptyp) = 1 Then Exit Do

            ' SYSID FILTER CHECK
            If sysidsw = 1 Then
                If sysid <> sysidfilt Then Continue Do
            End If

            ' TIME FILTER CHECK
            If timfiltsw = 1 Then
                ' Computes minutes since midnight from characters 1–2 and 4–5 of tim. For example,
                ' "08.30" gives 480+30=510. The record is kept only if this falls between tim1targ
                ' and tim2targ inclusive.
                timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                If timact < tim1targ Or timact > tim2targ Then Continue Do
            End If
            ' Only lines with "  **" in columns 9–12 (plus offset) start a record. The PGN sits in
            ' columns 1–4 and the period in columns 5–8.
            If Mid(lin, 9 + offset, 4) <> "  **" Then Continue Do

            ' extract the pgn and period
            pgn = Val(Mid(lin, 1 + offset, 4))
            pery = Val(Mid(lin, 5 + offset, 4))

            ' A record spans three more lines, read in this order; reaching the end partway
            ' through drops the partial record. Column 106 feeds Velocity, 35 feeds MPL, 77 feeds
            ' Xact/Sec and 120 feeds CPU.
            rptyp = 1
            If extrcmwk_READLINE(rptyp) = 1 Then Exit Do
            jbmpl = Val(Mid(lin, 106 + offset, 6))
            rptyp = 2
            If extrcmwk_READLINE(rptyp) = 1 Then Exit Do
            fmpl = Val(Mid(lin, 35 + offset, 7))
            pageinw = Val(Mid(lin, 77 + offset, 7))
            rptyp = 1
            If extrcmwk_READLINE(rptyp) = 1 Then Exit Do
            fcpu = Val(Mid(lin, 120 + offset, 6))

            ' find descriptor values
            For i = 1 To pgncnt
                ' PGNs from the first definition file go to WTEMP.TXT. Others go to RTEMP.TXT with
                ' the first 20 characters of the matching RPGN description, or blank if there is
                ' none.
                If pgn = pgnary(i) Then GoTo FOUNDPGN
            Next
            apg = ""
            For i = 1 To reccnt
                If pgn = rpgnary(i) Then
                    apg = Left(descary(i), 20)
                    Exit For
                End If
            Next
            WriteLine(5, sysid, dat, tim, apg, pgn, pery, fcpu, fcpu / numofcps, fmpl, pageinw)
            ' rpgnt, rpert and rdescrt hold each distinct PGN/period once, in first-seen order.
            ' Continue Do inside the For jumps straight to the next report record.
            For i = 1 To numtabr
                If pgn = rpgnt(i) And pery = rpert(i) Then Continue Do
            Next
            numtabr = numtabr + 1
            rdescrt(numtabr) = apg
            rpgnt(numtabr) = pgn
            rpert(numtabr) = pery
            Continue Do
FOUNDPGN:
            ix = i
            ' Cumulative is written as 0. Priority and description come from this PGN's entry,
            ' indexed by the report's period number.
            WriteLine(4, sysid, dat, tim, Left(pgdary(ix, pery), 20), pgn, pery, pryary(ix, pery), fcpu, fcpu / numofcps, 0, fmpl, pageinw, jbmpl)
            ' cmfsw is set only on this path. A run whose records all went to RTEMP.TXT therefore
            ' stops at the warning below and writes neither output file.
            cmfsw = 1
            For i = 1 To numtabw
                If pgn = pgnt(i) And pery = pert(i) Then Continue Do
            Next
            numtabw = numtabw + 1
            descrt(numtabw) = Left(pgdary(ix, pery), 20)
            pgnt(numtabw) = pgn
            pert(numtabw) = pery
            prtyt(numtabw) = pryary(ix, pery)
        Loop

        FileClose()

        If cmfsw = 0 Then
            MsgBox("No records found that matched search criteria!", , "Warning")
            Exit Sub
        End If

        'SORT THE FIRST TRANSACTION FILE
        opfile = trnos
        On Error GoTo ERROROPEN1
        FileOpen(4, trnos, OpenMode.Input)
        On Error GoTo 0
        ' Skips the header line and the blank line written at the start.
        lin = LineInput(4)
        lin = LineInput(4)
        opfile = rms
        On Error GoTo ERROROPEN1
        FileOpen(5, rms, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "PGN", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xact/Sec", "Velocity", "Key")
        WriteLine(5, " ")

        ind = ""
        tind = ""
        ind1 = 0
        ind2 = 0
        Do
            wkl = ""
            prty = ""
            fin = 0
            If EOF(4) = True Then fin = 1 : GoTo ENDFILETWO
            ' Fields are read back in the same order WriteLine wrote them.
            Input(4, sysid)
            Input(4, dat)
            Input(4, tim)
            Input(4, wkl)
            Input(4, pgn)
            Input(4, pery)
            Input(4, prty)
            Input(4, fcpu)
            Input(4, fcputot)
            Input(4, pthruput)
            Input(4, fmpl)
            Input(4, pageinw)
            Input(4, jbmpl)
            ' The first date/time seen starts interval 1. From the second distinct value on, ind2
            ' stays above 1, so every later change jumps to ENDFILETWO. pgntab and pertab list the
            ' pairs present in the current interval, and ind1 counts them.
            If dat <> ind Or tim <> tind Then
                ind2 = ind2 + 1
                If ind2 > 1 Then GoTo ENDFILETWO
                ind = dat
                tind = tim
                ind1 = 1
            Else
                ind1 = ind1 + 1
            End If
            pgntab(ind1) = pgn
            pertab(ind1) = pery

            ' The key sorts as text by descending priority, then PGN, then period. For example,
            ' priority 255, PGN 2, period 1 gives "A001000021".
            srtkey = "A" + VB6.Format(256 - prty, "000") + VB6.Format(pgn, "00000") + VB6.Format(pery, "0")
            WriteLine(5, sysid, dat, tim, wkl, pgn, pery, prty, fcpu, fcputot, pthruput, fmpl, pageinw, jbmpl, srtkey)
            Continue Do
ENDFILETWO:
            'PERFORM INTERNALS SORT
            For i = 1 To numtabw
                For j = 1 To ind1
                    If pgnt(i) = pgntab(j) And pert(i) = pertab(j) Then GoTo NEXTTAB
                Next
                srtkey = "A" + VB6.Format(256 - prtyt(i), "000") + VB6.Format(pgnt(i), "00000") + VB6.Format(pert(i), "0")
                WriteLine(5, sysid, ind, tind, descrt(i), pgnt(i), pert(i), prtyt(i), 0, 0, 0, 0, 0, 0, srtkey)
NEXTTAB:
            Next
            ' At end of file fin is 1, so the loop above fills in the last interval before the
            ' files are closed.
            If fin = 1 Then
                FileClose()
                Exit Do
            End If
            srtkey = "A" + VB6.Format(256 - prty, "000") + VB6.Format(pgn, "00000") + VB6.Format(pery, "0")
            WriteLine(5, sysid, dat, tim, wkl, pgn, pery, prty, fcpu, fcputot, pthruput, fmpl, pageinw, jbmpl, srtkey)
            ind = dat
            tind = tim
            ind1 = 1
            pgntab(ind1) = pgn
            pertab(ind1) = pery
        Loop

        FileClose()

        opfile = trans
        On Error GoTo ERROROPEN1
        FileOpen(4, trans, OpenMode.Input)
        On Error GoTo 0
        lin = LineInput(4)
        lin = LineInput(4)
        opfile = rmf2
        On Error GoTo ERROROPEN1
        FileOpen(5, rmf2, OpenMode.Output)
        On Error GoTo 0

        ' The RTEMP.TXT copy works the same way, but without priority, cumulative, velocity or key
        ' columns.
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "RPGN", "Period", "CPU (%)", "Total (%)", "MPL", "Xact/Sec")
        WriteLine(5, " ")

        ind = ""
        tind = ""
        ind1 = 0
        ind2 = 0
        Do
            fin = 0
            If EOF(4) = True Then fin = 1 : GoTo ENDFILETWOA
            Input(4, sysid)
            Input(4, dat)
            Input(4, tim)
            Input(4, wkl)
            Input(4, pgn)
            Input(4, pery)
            Input(4, fcpu)
            Input(4, fcputot)
            Input(4, fmpl)
            Input(4, pageinw)
            If dat <> ind Or tim <> tind Then
                ind2 = ind2 + 1
                If ind2 > 1 Then GoTo ENDFILETWOA
                ind = dat
                tind = tim
                ind1 = 1
            Else
                ind1 = ind1 + 1
            End If
            pgntab(ind1) = pgn
            pertab(ind1) = pery
            WriteLine(5, sysid, dat, tim, wkl, pgn, pery, fcpu, fcputot, fmpl, pageinw)
            Continue Do
ENDFILETWOA:
            'PERFORM INTERNALS SORT
            For i = 1 To numtabr
                For j = 1 To ind1
                    If rpgnt(i) = pgntab(j) And rpert(i) = pertab(j) Then GoTo NEXTTABA
                Next
                WriteLine(5, sysid, ind, tind, rdescrt(i), rpgnt(i), rpert(i), 0, 0, 0, 0)
NEXTTABA:
            Next
            If fin = 1 Then
                MsgBox("Processing Completed", , "")
                FileClose()
                procsw = 0
                Exit Sub
            End If
            WriteLine(5, sysid, dat, tim, wkl, pgn, pery, fcpu, fcputot, fmpl, pageinw)
            ind1 = 1
            ind = dat
            tind = tim
            pgntab(ind1) = pgn
            pertab(ind1) = pery
        Loop
        Exit Sub

' Reports the file named in opfile. Resume clears the error state before all open files are
' closed.
ERROROPEN1:
        MsgBox("Error while Opening " + opfile + " - " + Err.Description, , "ERROR")
        Resume CLOSEALL
CLOSEALL:
        On Error GoTo 0
        FileClose()
        procsw = 0
    End Sub
End Module
