Option Strict Off
Option Explicit On
Partial Module Extractm
    Private Function extrcmwg_READLINE(ByRef rnum As Integer) As Integer
        Dim count As Integer
        Dim pee As String
        Dim pecd As String
        Dim monthp As String
        For count = 1 To rnum
            ' Checked before each read, so 1 can come back before rnum lines are read.
            If EOF(1) Then Return 1
            lin = LineInput(1)
            If Mid(lin, 105 + offset, 9) = "SYSTEM ID" Then sysid = UCase(Mid(lin, 116 + offset, 4))
            If Mid(lin, 1 + offset, 4) = "ACTL" Then
                monthp = Mid(lin, 9 + offset, 3)
                pee = Mid(lin, 6 + offset, 2)
                pecd = Mid(lin, 13 + offset, 2)
                Select Case monthp
                    Case "JAN" : monthp = "01"
                    Case "FEB" : monthp = "02"
                    Case "MAR" : monthp = "03"
                    Case "APR" : monthp = "04"
                    Case "MAY" : monthp = "05"
                    Case "JUN" : monthp = "06"
                    Case "JUL" : monthp = "07"
                    Case "AUG" : monthp = "08"
                    Case "SEP" : monthp = "09"
                    Case "OCT" : monthp = "10"
                    Case "NOV" : monthp = "11"
                    Case "DEC" : monthp = "12"
                End Select
                ' Day 05, MAR, year 24 becomes "03/05/24"; an unmatched month keeps its three
                ' letters.
                dat = monthp & "/" & pee & "/" & pecd
                tim = Mid(lin, 16 + offset, 8)
                ' The date and time persist across calls, so the counter resets only when a later
                ' header carries a different timestamp, not on every header.
                If dat <> dato Or tim <> timo Then
                    wcount = 0
                    dato = dat
                    timo = tim
                End If
            End If
        Next count
        Return 0
    End Function
    ''' <summary>
    ''' Extracts the goal mode CMF workload activity report. A class line carries the class name in
    ''' columns 1-8, its period in 9-12 and "  **" (service class period) or "  RC" (report class)
    ''' in 13-16; a service class line also holds its workload in 18-25, importance in 28 and goal
    ''' in 31-36. The line after it holds velocity (106) and PI (113), two lines further on MPL
    ''' (35) and END/S (77), and the next one the AAP (106), IIP (113) and CP (120) percentages.
    ''' The rows go to the same temp files as extrwgl, and extrwgl_SORT writes the output files.
    ''' </summary>
    Public Sub extrcmwg()
        ' wcount restarts at 0 with each interval, so only the service class periods already met in
        ' this interval are compared.
        Static z(500) As String
        Static ad(500) As Integer
        Dim ip, at, df, cls, pft, l, m0, out As String
        Dim ja, jh, t, xx, dox, rptyp As Integer
        Dim by, jo, ax As Double
        pft = rmfinfn
        l = "WTEMP.TXT"
        m0 = "RTEMP.TXT"
        dox = 0
        On Error GoTo errors
        out = pft
        FileOpen(1, pft, OpenMode.Input)
        out = l
        FileOpen(4, l, OpenMode.Output)
        out = m0
        FileOpen(5, m0, OpenMode.Output)
        On Error GoTo 0
        ' As for the compatibility report, the vendor tag under the title sets offset.
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find WORKLOAD ACTIVITY REPORT", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 60, 17) = "WORKLOAD ACTIVITY" Or Mid(lin, 61, 17) = "WORKLOAD ACTIVITY" Then
                lin = LineInput(1)
                If Mid(lin, 1, 5) = "BOOLE" Or Mid(lin, 1, 3) = "BMC" Then
                    offset = 0
                    Exit Do
                End If
                If Mid(lin, 2, 5) = "BOOLE" Or Mid(lin, 2, 3) = "BMC" Then
                    offset = 1
                    Exit Do
                End If
            End If
        Loop
        FileClose(1)
        On Error GoTo errors
        out = pft
        FileOpen(1, pft, OpenMode.Input)
        On Error GoTo 0
        WriteLine(4, "Sysid", "Date", "Time", "Workload", "Serv Class", "Period", "Priority", "CPU (%)", "Total (%)", "IFA CPU (%)", "IFA Total (%)", "IIP CPU (%)", "IIP Total (%)", "Cumulative", "MPL", "Xrate", "Velocity", "PI", "Goal", "Resp")
        WriteLine(4, " ")
        WriteLine(5, "Sysid", "Date", "Time", "Report Class", "CPU (%)", "Total (%)", "IFA CPU (%)", "IFA Total (%)", "IIP CPU (%)", "IIP Total (%)", "MPL", "Xrate")
        WriteLine(5, " ")
        wcount = 0
        dato = ""
        timo = ""
        numtabw = 0
        numtabr = 0
        Do
            rptyp = 1
            If extrcmwg_READLINE(rptyp) = 1 Then Exit Do
            If Mid(lin, 13 + offset, 4) <> "  **" And Mid(lin, 13 + offset, 4) <> "  RC" Then Continue Do
            If sysidsw = 1 Then
                If sysid <> sysidfilt Then Continue Do
            End If
            If chktim() = 0 Then Continue Do
            cls = Mid(lin, 13 + offset, 4)
            at = Mid(lin, 1 + offset, 8)
            ja = Val(Mid(lin, 9 + offset, 4))
            ip = Mid(lin, 18 + offset, 8)
            df = Mid(lin, 28 + offset, 1)
            by = Val(Mid(lin, 31 + offset, 6))
            ' The reads must stay in this order; each following line supplies fixed columns.
            rptyp = 1
            If extrcmwg_READLINE(rptyp) = 1 Then Exit Do
            jo = Val(Mid(lin, 106 + offset, 6))
            ax = Val(Mid(lin, 113 + offset, 5))
            rptyp = 2
            If extrcmwg_READLINE(rptyp) = 1 Then Exit Do
            fmpl = Val(Mid(lin, 35 + offset, 7))
            fxrate = Val(Mid(lin, 77 + offset, 7))
            rptyp = 1
            If extrcmwg_READLINE(rptyp) = 1 Then Exit Do
            fifacpu = Val(Mid(lin, 106 + offset, 6))
            fziipcpu = Val(Mid(lin, 113 + offset, 6))
            fcpu = Val(Mid(lin, 120 + offset, 6))
            fcputot = fcpu / numofcps
            fifa = 0
            fziip = 0
            If numofzaaps > 0 Then fifa = fifacpu / numofzaaps
            If numofziips > 0 Then fziip = fziipcpu / numofziips
            If cls = "  RC" Then
                WriteLine(5, sysid, dat, tim, at, fcpu, fcputot, fifacpu, fifa, fziipcpu, fziip, fmpl, fxrate)
                For t = 1 To numtabr
                    If at = rept(t) Then Continue Do
                Next
                numtabr = numtabr + 1
                rept(numtabr) = at
                Continue Do
            End If
            ' A service class period already written in this interval is skipped.
            For xx = 1 To wcount
                If at = z(xx) And ja = ad(xx) Then Continue Do
            Next
            wcount = wcount + 1
            z(wcount) = at
            ad(wcount) = ja
            ' Importance D (discretionary) counts as 6. Importance 2 with a goal of 40 gives priority
            ' 260, and no goal gives 200.
            If df = "D" Then
                jh = 6
            Else
                jh = Val(df)
            End If
            If Left(at, 3) = "SYS" Then jh = 0
            If by = 0 Then
                jh = jh * 100
            Else
                jh = jh * 100 + (100 - by)
            End If
            WriteLine(4, sysid, dat, tim, ip, at, ja, jh, fcpu, fcputot, fifacpu, fifa, fziipcpu, fziip, 0, fmpl, fxrate, jo, ax, by, 0)
            dox = 1
            For t = 1 To numtabw
                If at = srvt(t) And ja = pert(t) Then Continue Do
            Next
            numtabw = numtabw + 1
            srvt(numtabw) = at
            pert(numtabw) = ja
            importt(numtabw) = jh
        Loop
        FileClose()
        If dox = 0 Then
            MsgBox("No records found that matched search criteria!", MsgBoxStyle.OkOnly, "Warning")
            Exit Sub
        End If
        Call extrwgl_SORT(l, m0)
        Exit Sub
errors:
        MsgBox("Error while Opening " & out & " - " & Err.Description, MsgBoxStyle.OkOnly, "ERROR")
        Resume errlabl
errlabl:
        On Error GoTo 0
        FileClose()
    End Sub
End Module
