' Extracts workload activity data from a fixed-column text report into comma-separated files. The
' method first scans the input to find the column shift and the layout, then rereads it. It writes
' one row per service class period to WTEMP.TXT and one per report class to RTEMP.TXT, with
' optional time-of-day and system filters. Two later passes read those files back, group rows by
' date and time, and add zero rows for classes seen elsewhere in the report but absent from an
' interval, writing the files named by rmfout1f and rmfout2f. Module-level variables such as lin,
' offset, tim, dat and sysid carry state between this method and extmixwgl_READLINE.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module Extractm

    Sub extmixwgl()

        Dim ab As Double, by As Double, ft As Double
        ' Static arrays keep their contents between calls. Of these, z and ad hold the period keys
        ' checked for duplicates, while m/hx and r hold the classes seen in the current interval
        ' during regrouping; indexes run up to 500.
        Static gf(500, 10) As Integer
        Static gm(500, 10) As String
        Static gt(500) As Integer
        Static hd(500) As String
        Static g(500) As String
        Static m(500) As String
        Static r(500) As String
        Static z(500) As String
        Static ad(500) As String
        Static ah(500) As Integer
        Static al(500) As Integer
        Static hn(500) As Integer
        Static hx(500) As Integer

        Dim repc As Integer, perc As Integer, j As String
        Dim o As Double, out As String, di As Double
        Dim dox As Integer, t As Integer, df As String
        Dim cl As Integer, xx As Integer, k As Integer, startOffset As Integer, bqsw As Integer, docontinue As Integer
        Dim repc2 As String = ""
        Dim pft As String, inp As String, p As String, l As String, m0 As String, repclass As String
        Dim n As Integer, mcount As Integer, plus As Integer
        Dim jh As Integer, ja As Integer, at As String, ip As String, jo As Double, ax As Double, fr As String, fv As String
        dox = 0
        startOffset = 11
        pft = rmfinfn
        inp = rmfout1f
        p = rmfout2f
        l = "WTEMP.TXT"
        m0 = "RTEMP.TXT"
        ' out holds the name of the file being opened so the errors handler can name it in its
        ' message; only the FileOpen calls are covered, since handling is switched off right after
        ' each one.
        On Error GoTo errors
        out = pft
        FileOpen(1, pft, OpenMode.Input)
        out = l
        FileOpen(4, l, OpenMode.Output)
        out = m0
        FileOpen(5, m0, OpenMode.Output)
        On Error GoTo 0
        ' First pre-scan: finding the report title at column 50 or 51 decides whether every later
        ' column position is shifted by one (offset 0 or 1). Reaching end of file closes all files
        ' and leaves.
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find W O R K L O A D REPORT", MsgBoxStyle.OkOnly, "ERROR")
                startOffset = 0
                FileClose()
                Exit Sub
            Else
                lin = LineInput(1)
                If Mid(lin, 50 + 0, 15) = "W O R K L O A D" Then
                    offset = 0
                    Exit Do
                End If
                If Mid(lin, 51 + 0, 15) = "W O R K L O A D" Then
                    offset = 1
                    Exit Do
                End If
            End If
        Loop
        ' Second pre-scan: DATSWI records whether the header field reads START (0) or DATE (1),
        ' and offset is set again from where that field was found.
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE", MsgBoxStyle.OkOnly, "ERROR")
                startOffset = 0
                FileClose()
                Exit Sub
            Else
                lin = LineInput(1)
                If Mid(lin, 60 + 0, 5) = "START" Then
                    DATSWI = 0
                    offset = 0
                    Exit Do
                End If
                If Mid(lin, 61 + 0, 5) = "START" Then
                    DATSWI = 0
                    offset = 1
                    Exit Do
                End If
                If Mid(lin, 61 + 0, 4) = "DATE" Then
                    DATSWI = 1
                    offset = 0
                    Exit Do
                End If
                If Mid(lin, 62 + 0, 4) = "DATE" Then
                    DATSWI = 1
                    offset = 1
                    Exit Do
                End If
            End If
        Loop
        ' Third pre-scan picks the layout from the transaction heading. "TRANS" gives value column
        ' 11, CPU column 92 and APPL column 81, and "-TRAN" gives 12, 85 and 74; these positions
        ' are used for every MPL, END/S and APPL line below.
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find TRANS Literal", MsgBoxStyle.OkOnly, "ERROR")
                startOffset = 0
                FileClose()
                Exit Sub
            Else
                lin = LineInput(1)
                If Mid(lin, 4 + offset, 5) = "TRANS" Then
                    bqsw = 11
                    perc = 92
                    repc = 81
                    Exit Do
                End If
                If Mid(lin, 4 + offset, 5) = "-TRAN" Then
                    bqsw = 12
                    perc = 85
                    repc = 74
                    Exit Do
                End If
            End If
        Loop
        ' The input is closed and reopened so the main pass starts from the first line again,
        ' including the lines the pre-scans consumed.
        FileClose(1)
        On Error GoTo errors
        out = pft
        FileOpen(1, pft, OpenMode.Input)
        On Error GoTo 0
        ' Each temporary file gets a header row and a blank row; the regrouping passes skip
        ' exactly these two lines when reading back.
        WriteLine(4, "Sysid", "Date", "Time", "Workload", "Serv Class", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xrate", "Velocity", "PI", "Goal", "Resp")
        WriteLine(4, " ")
        WriteLine(5, "Sysid", "Date", "Time", "Report Class", "CPU (%)", "Total (%)", "MPL", "Xrate")
        WriteLine(5, " ")
        cl = 0
        j = ""
        repclass = ""
        n = 0
        plus = 0
        mcount = 0
        docontinue = 0
        fr = ""
        fv = ""
        numtabw = 0
        numtabr = 0
LL0:
        Do
            ' The loop ends when extmixwgl_READLINE returns 1. A report class header jumps to the
            ' LL8 branch, and any line that is not a period header is skipped.
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If Mid(lin, offset + 55, 13) = "REPORT CLASS=" Then
                If timfiltsw = 1 Then
                    ' Time filter: characters 1-2 of tim are hours and 4-5 minutes, so 08 and 30
                    ' give 60*8+30 = 510 minutes; entries outside tim1targ..tim2targ are skipped.
                    timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                    If timact < tim1targ Or timact > tim2targ Then
                        GoTo LL0
                    End If
                End If
                GoTo LL8
            End If
            If Not (Mid(lin, offset + 103, 7) = "PERIOD=") Then
                GoTo LL0
            End If
LL1:
            ' LL1 is also reached when a new period header appears before the APPL line of the
            ' previous one, so that earlier period is dropped and the new one processed.
            If timfiltsw = 1 Then
                timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                If timact < tim1targ Or timact > tim2targ Then
                    GoTo LL0
                End If
            End If
            ' ip, at and ja are the workload, service class and period number from the period
            ' header. A class and period pair already held in z/ad among entries 1..n is skipped.
            ip = Mid(lin, 41 + offset, 8)
            at = Mid(lin, 66 + offset, 8)
            ja = Val(Mid(lin, 110 + offset, 1))
            For xx = 1 To n
                If at = z(xx) And ja = ad(xx) Then GoTo LL0
            Next
            n = n + 1
            z(n) = at
            ad(n) = ja
            ' The importance field becomes a level jh. A single character is a digit, or "D" for
            ' 6. An eight-character blank-padded name or digit maps to 0-6, with padded DISC as 7,
            ' while a shorter name uses the second table, where DISC is 6. Any other text leaves
            ' jh as it was for the previous period.
            df = Mid(lin, 123 + offset, 8)
            If Len(df) = 1 Then
                If Left(df, 1) = "D" Then
                    jh = 6
                Else
                    jh = Val(Left(df, 1))
                End If

            Else
                If Len(df) = 8 Then
                    Select Case df
                        Case "SYSTEM  "
                            jh = 0
                        Case "HIGHEST "
                            jh = 1
                        Case "HIGH    "
                            jh = 2
                        Case "MEDIUM  "
                            jh = 3
                        Case "LOW     "
                            jh = 4
                        Case "LOWEST  "
                            jh = 5
                        Case "NONE    "
                            jh = 6
                        Case "0       "
                            jh = 0
                        Case "1       "
                            jh = 1
                        Case "2       "
                            jh = 2
                        Case "3       "
                            jh = 3
                        Case "4       "
                            jh = 4
                        Case "5       "
                            jh = 5
                        Case "6       "
                            jh = 6
                        Case "DISC    "
                            jh = 7
                    End Select
                Else
                    Select Case df
                        Case "SYSTEM"
                            jh = 0
                        Case "HIGHEST"
                            jh = 1
                        Case "HIGH"
                            jh = 2
                        Case "MEDIUM"
                            jh = 3
                        Case "LOW"
                            jh = 4
                        Case "LOWEST"
                            jh = 5
                        Case "NONE"
                            jh = 6
                        Case "DISC"
                            jh = 6
                    End Select
                End If
            End If
            ' A service class whose name starts with SYS gets level 0 regardless of its importance
            ' field.
            If Left(at, 3) = "SYS" Then
                jh = 0
            End If
LL2:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            ' "ALL DATA ZERO" abandons this period without writing a row.
            If Mid(lin, 21 + offset, 13) = "ALL DATA ZERO" Then
                GoTo LL0
            End If
            If Not (Mid(lin, 4 + offset, 3) = "MPL") Then
                GoTo LL2
            End If
            ' fmpl comes from the MPL line at the layout's value column. With the TRANS layout the
            ' response time ft is on the same line, while the -TRAN layout reads it from the
            ' EXECUTD line after END/S.
            fmpl = Val(Mid(lin, bqsw + offset, 6))
            If bqsw = 11 Then ft = Val(Mid(lin, 55 + offset, 5))
LL3:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If Not (Mid(lin, 4 + offset, 5) = "END/S") Then
                GoTo LL3
            End If
            fxrate = Val(Mid(lin, bqsw + offset, 6))
            If bqsw = 12 Then
LL4:
                If extmixwgl_READLINE(1, n) = 1 Then Exit Do
                If Not (Mid(lin, 4 + offset, 7) = "EXECUTD") Then
                    GoTo LL4
                End If
                ft = Val(Mid(lin, 48 + offset, 4))
            End If
LL5:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If (Mid(lin, 103 + offset, 7) = "PERIOD=") Then
                GoTo LL1
            End If
            If (Not (Mid(lin, repc + offset, 4) = "APPL")) Then
                GoTo LL5
            End If
            fcpu = Val(Mid(lin, perc + offset, 5))
            ' Response times above 1 are scaled down by 1000, so 2500 becomes 2.5; values of 1 or
            ' less are kept.
            If ft > 1 Then
                ft = ft / 1000
            End If
            ' The line right after APPL decides whether goal data exists. Without a GOAL line,
            ' goal, velocity and PI are 0 and sysid keeps its earlier value.
            If extmixwgl_READLINE(5, n) = 1 Then Exit Do
            If Not (Mid(lin, 4 + offset, 4) = "GOAL") Then
                by = 0
                jo = 0
                ax = 0
            Else
                by = Val(Mid(lin, 30 + offset, 5))
LL6:
                If extmixwgl_READLINE(1, n) = 1 Then Exit Do
                If Not (Mid(lin, 4 + offset, 7) = "ACTUALS") Then
                    GoTo LL6
                End If
                ' If the ACTUALS line has no value at column 32 or is too short, the values are
                ' read from the next line instead.
                If ((Mid(lin, 32 + offset, 4) = "    ") Or Len(lin) < 32 + offset + 3) Then
                    If extmixwgl_READLINE(1, n) = 1 Then Exit Do
                End If

                sysid = UCase(Mid(lin, 4 + offset, 4))
                jo = Val(Mid(lin, 32 + offset, 5))
                ax = Val(Mid(lin, 38 + offset, 5))
                o = Val(Mid(lin, 69, 5))
                di = Val(Mid(lin, 74, 5))
            End If
            If sysidsw = 1 Then
                If sysid <> sysidfilt Then
                    GoTo LL0
                End If
            End If
            ' jh becomes a combined priority of level*100 plus 100 minus the goal. Level 2 with
            ' goal 40 gives 260, and level 2 with no goal gives 200.
            If by = 0 Then
                jh = jh * 100
            Else
                jh = jh * 100 + (100 - by)
            End If
            ' Total (%) divides CPU by numofcps, and Cumulative is written as 0. dox marks that at
            ' least one service class row exists.
            WriteLine(4, sysid, dat, tim, ip, at, ja, jh, fcpu, fcpu / numofcps, 0, fmpl, fxrate, jo, ax, by, ft)
            dox = 1
            ' srvt/pert/importt collect every distinct class and period in the whole report,
            ' keeping the priority of its first occurrence; the regrouping pass uses them to fill
            ' gaps.
            For t = 1 To numtabw
                If at = srvt(t) And ja = pert(t) Then GoTo LL7
            Next
            numtabw = numtabw + 1
            srvt(numtabw) = at
            pert(numtabw) = ja
            importt(numtabw) = jh
LL7:
            GoTo LL0
LL8:
            ' Report class branch: repc2 is the class name. The same MPL, END/S, EXECUTD and APPL
            ' lines are read, but ft is not written for report classes.
            repc2 = Mid(lin, 68 + offset, 8)
LL9:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If Mid(lin, 21 + offset, 13) = "ALL DATA ZERO" Then
                GoTo LL0
            End If
            If Not (Mid(lin, 4 + offset, 3) = "MPL") Then
                GoTo LL9
            End If
            fmpl = Val(Mid(lin, bqsw + offset, 6))
            If bqsw = 11 Then
                ft = Val(Mid(lin, 55 + offset, 5))
            End If
LL10:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If Not (Mid(lin, 4 + offset, 5) = "END/S") Then
                GoTo LL10
            End If
            fxrate = Val(Mid(lin, bqsw + offset, 6))
            If bqsw = 12 Then
LL11:
                If extmixwgl_READLINE(1, n) = 1 Then Exit Do
                If Not (Mid(lin, 4 + offset, 7) = "EXECUTD") Then
                    GoTo LL11
                End If
                ft = Val(Mid(lin, 48 + offset, 4))
            End If
LL12:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If (Mid(lin, 103 + offset, 7) = "PERIOD=") Then GoTo LL1
            If Not (Mid(lin, repc + offset, 4) = "APPL") Then
                GoTo LL12
            End If
            fcpu = Val(Mid(lin, perc + offset, 5))
LL13:
            If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            If Not (Mid(lin, 4 + offset, 7) = "ACTUALS") Then
                GoTo LL13
            End If
            ' The same fallback to the following line applies when the ACTUALS line carries no
            ' values.
            If (Len(lin) < 32 + offset + 3 Or Mid(lin, 31 + offset, 4) = "    ") Then
                If extmixwgl_READLINE(1, n) = 1 Then Exit Do
            End If
            sysid = UCase(Mid(lin, 4 + offset, 4))
            jo = Val(Mid(lin, 32 + offset, 5))
            ax = Val(Mid(lin, 38 + offset, 5))
            If sysidsw = 1 Then
                If sysid <> sysidfilt Then
                    GoTo LL0
                End If
            End If
            WriteLine(5, sysid, dat, tim, repc2, fcpu, fcpu / numofcps, fmpl, fxrate)
            ' rept collects each distinct report class name for later gap filling.
            For t = 1 To numtabr
                If repc2 = rept(t) Then GoTo LL14
            Next
            numtabr = numtabr + 1
            rept(numtabr) = repc2
LL14:
        Loop
        FileClose()
        ' Only service class rows set dox, so a report holding only report class data also stops
        ' here.
        If dox = 0 Then
            MsgBox("No records found that matched search criteria!", MsgBoxStyle.OkOnly, "Warning")
            Exit Sub
        End If
        out = l
        On Error GoTo errors
        FileOpen(4, l, OpenMode.Input)
        On Error GoTo 0
        ' Skips the header and blank line written earlier.
        lin = LineInput(4)
        lin = LineInput(4)
        out = inp
        On Error GoTo errors
        FileOpen(5, inp, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Workload", "Serv Class", "Period", "Priority", "CPU (%)", "Total (%)", "Cumulative", "MPL", "Xrate", "Velocity", "PI", "Goal", "Resp", "Key")
        WriteLine(5, " ")
        j = ""
        repclass = ""
        mcount = 0
        docontinue = 0
' Rows are grouped by date and time, with j and repclass reused to hold the current interval's
' date and time. The first change starts a group, and the second exits the While with that row
' read but not yet written.
LL15:
        While Not EOF(4)
            Input(4, sysid)
            Input(4, dat)
            Input(4, tim)
            Input(4, ip)
            Input(4, at)
            Input(4, ja)
            Input(4, jh)
            Input(4, fcpu)
            Input(4, fcputot)
            Input(4, ab)
            Input(4, fmpl)
            Input(4, fxrate)
            Input(4, jo)
            Input(4, ax)
            Input(4, by)
            Input(4, ft)
            If dat <> j Or tim <> repclass Then
                docontinue = docontinue + 1
                If docontinue > 1 Then Exit While
                j = dat
                repclass = tim
                mcount = 1
            Else
                mcount = mcount + 1
            End If
            m(mcount) = at
            hx(mcount) = ja
            ' The sort key is "A", the priority as three digits, the eight-character service class
            ' and the period digit, so priority 260 and period 1 give "A260" plus the class plus
            ' "1".
            srtkey = "A" + VB6.Format(VB6.Format(jh, ""), "000") + at + VB6.Format(ja, "0")
            WriteLine(5, sysid, dat, tim, ip, at, ja, jh, fcpu, fcputot, ab, fmpl, fxrate, jo, ax, by, ft, srtkey)
        End While
        ' Each class and period from the whole report that is missing from this interval gets a
        ' zero row with the interval's date and time, its first-seen priority and the sysid of the
        ' last row read.
        For t = 1 To numtabw
            For k = 1 To mcount
                If srvt(t) = m(k) And pert(t) = hx(k) Then GoTo LL16
            Next
            srtkey = "A" + VB6.Format(VB6.Format(importt(t), ""), "000") + srvt(t) + VB6.Format(pert(t), "0")
            WriteLine(5, sysid, j, repclass, " ", srvt(t), pert(t), importt(t), 0, 0, 0, 0, 0, 0, 0, 0, 0, srtkey)
LL16:
        Next
        ' The row that ended the interval is written here and seeds the next group before the loop
        ' resumes. docontinue goes back to 1, so the next change exits again.
        If docontinue > 1 Then
            srtkey = "A" + VB6.Format(VB6.Format(jh, ""), "000") + at + VB6.Format(ja, "0")
            WriteLine(5, sysid, dat, tim, ip, at, ja, jh, fcpu, fcputot, ab, fmpl, fxrate, jo, ax, by, ft, srtkey)
            mcount = 1
            m(mcount) = at
            hx(mcount) = ja
            j = dat
            repclass = tim
            docontinue = 1
            GoTo LL15
        End If
        ' At end of file docontinue is at most 1, so the last interval has been filled and
        ' processing moves on to the report class file.
        FileClose()
        out = m0
        On Error GoTo errors
        FileOpen(4, m0, OpenMode.Input)
        On Error GoTo 0
        lin = LineInput(4)
        lin = LineInput(4)
        out = p
        On Error GoTo errors
        FileOpen(5, p, OpenMode.Output)
        On Error GoTo 0
        WriteLine(5, "Sysid", "Date", "Time", "Rep Class", "CPU (%)", "Total (%)", "MPL", "Xrate")
        WriteLine(5, " ")
        j = ""
        repclass = ""
        mcount = 0
        docontinue = 0
LL17:
        ' The same grouping and gap filling runs on RTEMP.TXT, using r for the classes seen in the
        ' interval and rept for all report classes.
        While Not EOF(4)
            Input(4, sysid)
            Input(4, dat)
            Input(4, tim)
            Input(4, repc2)
            Input(4, fcpu)
            Input(4, fcputot)
            Input(4, fmpl)
            Input(4, fxrate)
            If dat <> j Or tim <> repclass Then
                docontinue = docontinue + 1
                If docontinue > 1 Then Exit While
                j = dat
                repclass = tim
                mcount = 1
            Else
                mcount = mcount + 1
            End If
            r(mcount) = repc2
            WriteLine(5, sysid, dat, tim, repc2, fcpu, fcputot, fmpl, fxrate)
        End While
        For t = 1 To numtabr
            For k = 1 To mcount
                If rept(t) = r(k) Then GoTo LL18
            Next
            WriteLine(5, sysid, j, repclass, rept(t), 0, 0, 0, 0)
LL18:
        Next
        ' Finishing here after the last interval shows extract_Form and the completion message.
        If docontinue <= 1 Then
            extract_Form.Show()
            MsgBox("Processing Completed", MsgBoxStyle.OkOnly, "")
            FileClose()
            startOffset = 0
            Exit Sub
        End If
        ' Otherwise the pending row that ended the interval starts the next group, as in the
        ' service class pass.
        WriteLine(5, sysid, dat, tim, repc2, fcpu, fcputot, fmpl, fxrate)
        mcount = 1
        r(mcount) = repc2
        j = dat
        repclass = tim
        docontinue = 1
        GoTo LL17
' Reached only from a failed FileOpen. Resume clears the error state before all files are closed.
errors:
        MsgBox("Error while Opening " + out, MsgBoxStyle.OkOnly, "ERROR")
        Resume errlabl
errlabl:
        On Error GoTo 0
        FileClose()
        startOffset = 0
    End Sub

End Module
