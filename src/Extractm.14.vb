' Converts a text report into a CSV file with one row per report interval. A first pass over the
' input finds where the CPU activity section starts, which gives a column offset of 0 or 1. It
' also records whether interval headers use START or DATE. When a partition section exists, the
' first pass collects the partition names and types and the number of lines between their rows.
' The second pass reopens the input and uses those line counts to jump straight to each row.
' extmixlpar_READLINE does all second-pass reading and keeps sysid, dat and tim current while it
' skips lines, using the offset and DATSWI set by the first pass.
Partial Module Extractm
    Public Sub extmixlpar()
        Static d As Integer
        Static t() As String
        Dim infn As String
        Static aq(20) As Integer
        Dim numrl As Integer
        Static eu, ey As Integer
        Dim bd, i, zz As Integer
        Static fc As Integer
        Dim j As Integer
        Static fg, fk As Double
        Dim di, e As String
        numrl = 0
        j = 11
        ' Errors in either FileOpen jump to L5. infn is set before each open, so the message names
        ' the file that failed.
        On Error GoTo L5
        infn = rmfout1f
        FileOpen(2, rmfout1f, OpenMode.Output)
        infn = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        numlps = 1
        bd = 0
        ' The title found at column 53 or at column 54 sets offset to 0 or 1, and every later Mid
        ' position adds offset.
        While True
            If EOF(1) Then
                MsgBox("Couldn't Find CPU REPORT", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                j = 0
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 53, 14) = "C P U    A C T" Then
                bd = 1
                offset = 0
                Exit While
            ElseIf Mid(lin, 54, 14) = "C P U    A C T" Then
                bd = 1
                offset = 1
                Exit While
            End If
        End While
        ' DATSWI is 0 for START headers, where date and time share one line, and 1 for DATE
        ' headers, where the time is on the next line.
        While True
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE Literal", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                j = 0
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 61 + offset, 5) = "START" Then
                DATSWI = 0
                Exit While
            ElseIf Mid(lin, 61 + offset, 4) = "DATE" Then
                DATSWI = 1
                Exit While
            End If
        End While
        ' Reaching end of file here leaves bd at 1, meaning there is no partition section, and the
        ' run takes the plain CPU total path.
        While True
            If EOF(1) Then GoTo L12
            lin = LineInput(1)
            If Mid(lin, 52 + offset, 7) = "P A R T" Then
                bd = 2
                Exit While
            End If
        End While
        While True
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE Literal", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                j = 0
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 61 + offset, 5) = "START" Then
                DATSWI = 0
                sysid = UCase(Mid(lin, 46 + offset, 4))
                dat = Mid(lin, 71 + offset, 10)
                tim = Mid(lin, 82 + offset, 8)
                Exit While
            ElseIf Mid(lin, 61 + offset, 4) = "DATE" Then
                DATSWI = 1
                sysid = UCase(Mid(lin, 46 + offset, 4))
                dat = Mid(lin, 66 + offset, 10)
                lin = LineInput(1)
                tim = Mid(lin, 66 + offset, 8)
                Exit While
            End If
        End While
L12:    If bd = 1 Then GoTo L2
        ' Partition counts are 1-based, so aq(0) is not cleared or used.
        For i = 1 To UBound(aq) Step 1
            aq(i) = 0
        Next i
L1:     numrl = 1
        If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
        If Mid(lin, 2 + offset, 18) <> "NUMBER OF PHYSICAL" Then GoTo L1
        If sysidsw = 1 Then
            If sysid <> sysidfilt Then GoTo L1
        End If
        ' ey is the two-digit value at column 35 of the NUMBER OF PHYSICAL line; it is used only
        ' to compute fg.
        ey = Val(Mid(lin, 35 + offset, 2))
L3:     If EOF(1) Then
            MsgBox("Couldn't Find LPAR REPORT", MsgBoxStyle.OkOnly, "ERROR")
            FileClose()
            j = 0
            Exit Sub
        End If
        lin = LineInput(1)
        If Mid(lin, 11 + offset, 14) <> "PARTITION DATA" Then GoTo L3
        eu = 0
        dedsw = 0
        shrsw = 1
        lin = LineInput(1)
        ' This column header line sets where the numbers sit. NUMBER puts the per-partition count
        ' at fc=43 and the output value at i=125, while PROCESSOR shifts both one column left.
        If Mid(lin, 39 + offset, 6) = "NUMBER" Then
            fc = 43
            i = 125
        ElseIf Mid(lin, 39 + offset, 9) = "PROCESSOR" Then
            fc = 42
            i = 124
        Else
            MsgBox("Couldn't Find NUMBER or PROCESSOR literal", MsgBoxStyle.OkOnly, "ERROR")
            FileClose()
            j = 0
            Exit Sub
        End If
        ' aq(k) counts the lines read since the previous partition row, including row k itself.
        ' From the PARTITION DATA line, a header line, one other line and then the first row give
        ' aq(1)=3. aq(numlps) ends as the distance to the TOTAL line.
        aq(numlps) = aq(numlps) + 1
L4:     If EOF(1) Then
            MsgBox("Couldn't Find TOTAL Line", MsgBoxStyle.OkOnly, "ERROR")
            FileClose()
            j = 0
            Exit Sub
        End If
        lin = LineInput(1)
        aq(numlps) = aq(numlps) + 1
        If Mid(lin, 3 + offset, 5) = "TOTAL" Then GoTo L0 '* DET OVER
        ' Only rows with "A " at column 14 become partitions, but other rows still add to the gaps
        ' in aq. aq has 20 slots.
        If Mid(lin, 14 + offset, 2) = "A " Then
            If Mid(lin, 22 + offset, 3) = "DED" Then
                lptype(numlps) = "DED"
                ' eu totals the column-fc counts of DED partitions, and dedsw records that at
                ' least one was found.
                eu = eu + Val(Mid(lin, fc + offset, 2))
                dedsw = 1
            Else
                lptype(numlps) = "SHR"
            End If
            lpname(numlps) = Mid(lin, 2 + offset, 8)
            numlps = numlps + 1
        End If
        GoTo L4
' Without DED partitions, shared values are written unscaled. With them, lparsel is shown modally
' and shrsw is tested again when it closes.
L0:     If dedsw = 0 Then GoTo L2
        lparsel.ShowDialog()
        If shrsw = 0 Then GoTo L2
        ' fg scales shared figures to the processors not held by DED partitions. For example,
        ' ey=10 and eu=2 give fg=10/8=1.25.
        fg = ey / (ey - eu)
L2:
        '**  Position Input file to the the first sydate
        FileClose(1)
        ' The second pass starts again from the top of the input, while output file 2 stays open.
        infn = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0

        di = """"
        e = ","
        If bd = 1 Then '* HEADER NO LPAR
            PrintLine(2, di + "Sysid" + di + e + di + "Date" + di + e + di + "Time" + di + e + di + "CPU (%)" + di)
            GoTo L8
        End If
        Print(2, di + "Sysid" + di + e + di + "Date" + di + e + di + "Time" + di + e)
        If shrsw = 1 Then
            For zz = 1 To numlps - 1 Step 1 '* HEADER WITH LPARS
                Print(2, (di + lpname(zz) + di + e))
            Next zz
            PrintLine(2, di + "Total" + di)
        Else
            PrintLine(2, di + lpselect + di)
        End If
L8:     WriteLine(2, " ")
        ' The plain CPU path is used when there is no partition section or shrsw is 0.
        If bd = 1 Or shrsw = 0 Then GoTo L6 '** NO GO PARTITIONED LPAR SELECTED
        eu = 0
' Each interval's PARTITION DATA line anchors the line counts in aq, and intervals from other
' systems are skipped when filtering is on.
L11:    numrl = 1
        If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
        If Mid(lin, 11 + offset, 9) <> "PARTITION" Then GoTo L11
        If sysidsw = 1 Then
            If sysid <> sysidfilt Then GoTo L11
        End If
        If shrsw <> 1 Then
            '* DO SELECTED LPAR
L10:        numrl = 1
            If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
            If Mid(lin, 2 + offset, 8) <> lpselect Then GoTo L10
            Print(2, di + sysid + di + e + di + dat + di + e + di + tim + di + e)
            PrintLine(2, Val(Mid(lin, 92 + offset, 7)))
            GoTo L11
        Else
            fk = 0
            Print(2, di + sysid + di + e + di + dat + di + e + di + tim + di + e)
            For zz = 1 To numlps - 1 Step 1
                ' Reading aq(zz) lines lands on partition zz's row only if every interval has the
                ' same layout as the first one.
                numrl = aq(zz)
L20:            If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
                If Mid(lin, 22 + offset, 3) = "DED" Then
                    ' DED rows are written as 0, and their column-i value goes into fk so it can
                    ' be removed from the total.
                    fk = fk + Val(Mid(lin, i + offset, 6))
                    Print(2, 0 & e)
                Else
                    If dedsw = 0 Then
                        Print(2, Val(Mid(lin, i + offset, 7)) & e)
                    Else
                        Print(2, fg * Val(Mid(lin, i + offset, 6)) & e)
                    End If
                End If
            Next zz
            numrl = aq(numlps)
L21:        If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
            If dedsw = 0 Then
                PrintLine(2, Val(Mid(lin, i + offset, 7)))
            Else
                ' Example: a total of 60 with fk=20 and fg=1.25 writes (60-20)*1.25=50.
                PrintLine(2, (fg * (Val(Mid(lin, i + offset, 6)) - fk)))
            End If
            GoTo L11
        End If
' For each CPU activity section, the TOTAL/AVERAGE row supplies the 6-character value at column
' 47.
L6:     numrl = 1
        If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo L6
        If sysidsw = 1 Then
            If sysid <> sysidfilt Then GoTo L6
        End If
L9:     numrl = 1
        If extmixlpar_READLINE(numrl) = 1 Then Exit Sub
        If Mid(lin, 1 + offset, 13) <> "TOTAL/AVERAGE" Then GoTo L9
        PrintLine(2, di + sysid + di + e + di + dat + di + e + di + tim + di + e _
        & Val(Mid(lin, 47 + offset, 6)))
        GoTo L6
L5:
        MsgBox("Error while Opening " & infn, MsgBoxStyle.OkOnly, "ERROR")
        ' Resume L7 clears the error state before all files are closed.
        Resume L7
L7:
        On Error GoTo 0
        FileClose()
        j = 0
        Exit Sub
    End Sub
    ''' <summary>
    ''' Reads rnum lines and updates sysid, dat and tim whenever a header passes. End of file is the
    ''' normal finish: it reports completion, closes every file and returns 1 so the caller exits. A
    ''' count of 0 or less reads nothing and returns 0.
    ''' </summary>
    Private Function extmixlpar_READLINE(ByRef rnum As Integer) As Integer
        Dim n As Integer
        For n = 1 To rnum Step 1
            If EOF(1) Then
                MsgBox("Processing Completed", , "")
                FileClose()
                Return (1)
            End If
            If DATSWI = 0 Then
                lin = LineInput(1)
                ' In START mode this reader checks columns 65 and 48, not the 61 and 46 used by
                ' the first pass.
                If Mid(lin, 65 + offset, 5) = "START" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 71 + offset, 10)
                    tim = Mid(lin, 82 + offset, 8)
                End If
            Else
                lin = LineInput(1)
                If Mid(lin, 61 + offset, 4) = "DATE" Then
                    sysid = UCase(Mid(lin, 46 + offset, 4))
                    dat = Mid(lin, 66 + offset, 10)
                    ' In DATE mode the time line is read here, and it does not count toward rnum.
                    If Not EOF(1) Then lin = LineInput(1)
                    tim = Mid(lin, 66 + offset, 8)
                End If
            End If
        Next n
        Return (0)
    End Function
End Module
