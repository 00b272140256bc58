' Converts an RMF-style text report into a CSV of CPU busy percentages, reading from file 1 and
' writing to file 2. extmixlparX first scans the report to learn its layout: the column offset,
' whether intervals are headed by START or DATE lines, and, when partition data exists, the
' partition names, dedicated processors and line counts. It then reopens the input and makes a
' second pass that writes one row per interval. Each row holds either per-partition values with a
' total, or a single CPU activity figure. Both READLINE helpers advance the shared line buffer lin
' and keep sysid, dat and tim current, so they depend on offset and DATSWI having been set by the
' first pass.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Exception
Partial Module Extractm

    '*******************************************************************************
    '*******************************************************************************
    '    
    '       extmixwg - extract CPU % data from IBM mainframe.
    '   
    '       CPU % by LPAR in a table format with SHR, DED, and
    '       individual LPARs
    '   
    '       Capacity Planning/Forecasting/Modeling Tool
    '       
    '*******************************************************************************
    '*******************************************************************************

    Private Function extmixwglX_READLINE(ByRef rnum As Integer) As Integer
        ' Reads rnum lines into lin and returns 1 as soon as the input is exhausted before a read,
        ' otherwise 0. A count of 0 reads nothing and returns 0.
        Dim i As Integer
        For i = 1 To rnum
            If EOF(1) Then extmixwglX_READLINE = 1 : Exit Function
            If DATSWI = 0 Then
                lin = LineInput(1)
                ' START layout: the system id, the 9-character date and the time all come from the
                ' same line.
                If Mid(lin, 60 + offset, 5) = "START" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 66 + offset, 9)
                    tim = Mid(lin, 77 + offset, 8)
                End If
            Else
                lin = LineInput(1)
                ' DATE layout: the time is on the following line, so a second read is needed,
                ' guarded by its own EOF check.
                If Mid(lin, 61 + offset, 4) = "DATE" Then
                    dat = Mid(lin, 66 + offset, 9)
                    If EOF(1) Then extmixwglX_READLINE = 1 : Exit Function
                    lin = LineInput(1)
                    tim = Mid(lin, 66 + offset, 8)
                End If
            End If
            ' dato and timo remember the last interval seen, so wcount restarts only when the date
            ' or time actually changes.
            If dat <> dato Or tim <> timo Then
                wcount = 0
                dato = dat
                timo = tim
            End If
        Next i
        extmixwglX_READLINE = 0

    End Function

    '******************************************************************************************************************
    '******************************************************************************************************************
    Public Sub extmixlparX()
        ' Statics keep their values between calls. For each partition index, numt counts the
        ' report lines read while that index was current. The entry for the final index therefore
        ' covers the lines after the last CP partition through the TOTAL line.
        Static numt(20) As Integer
        Static pertot As Integer
        Static extlp As Integer
        Static dedb As Integer
        Static rfact As Double
        Static tavg As Double
        Dim dedbv As Integer
        Dim ch As String
        Dim ii As String
        Dim ch1 As String
        Dim parloop As Integer
        Dim pnt As Integer
        Dim rc As Integer = 11
        ' The handler covers only the two opens; ii records which file is being opened so the
        ' message can name it.
        On Error GoTo errorhand
        ii = rmfout1f
        FileOpen(2, rmfout1f, OpenMode.Output)
        ii = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0


        '       Find the first line that contains 'CPU ACT (consecutive 'C P U    A C T'
        numlps = 1
        ' pnt becomes 1 once the CPU activity report is found and 2 if a partition report follows;
        ' 1 selects the CPU-only output.
        pnt = 0
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find CPU REPORT", , "ERROR")
                FileClose()
                rc = 0
                Exit Sub
            End If
            lin = LineInput(1)
            ' The title may start in column 53 or 54; offset stores that one-column shift for
            ' every later Mid position.
            If Mid(lin, 53, 14) = "C P U    A C T" Then pnt = 1 : offset = 0 : Exit Do
            If Mid(lin, 54, 14) = "C P U    A C T" Then pnt = 1 : offset = 1 : Exit Do
        Loop
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE Literal", , "ERROR")
                FileClose()
                rc = 0
                Exit Sub
            End If
            lin = LineInput(1)
            ' DATSWI records the interval header layout (0 for START, 1 for DATE) that the
            ' READLINE helpers use to track interval changes.
            If Mid(lin, 61 + offset, 5) = "START" Then DATSWI = 0 : Exit Do
            If Mid(lin, 61 + offset, 4) = "DATE" Then DATSWI = 1 : Exit Do
        Loop
        Do
            ' Reaching the end without a partition report is not an error; pnt stays 1 and the
            ' CPU-only output is produced.
            If EOF(1) Then GoTo zxto
            lin = LineInput(1)
            If Mid(lin, 52 + offset, 7) = "P A R T" Then pnt = 2 : Exit Do
        Loop
        Do
            If EOF(1) Then
                MsgBox("Couldn't Find START or DATE Literal", , "ERROR")
                FileClose()
                rc = 0
                Exit Sub
            End If
            lin = LineInput(1)
            If Mid(lin, 61 + offset, 5) = "START" Then DATSWI = 0 : sysid = UCase(Mid(lin, 46 + offset, 4)) : dat = Mid(lin, 71 + offset, 10) : tim = Mid(lin, 82 + offset, 8) : GoTo zxto
            If Mid(lin, 61 + offset, 4) = "DATE" Then DATSWI = 1 : sysid = UCase(Mid(lin, 46 + offset, 4)) : dat = Mid(lin, 66 + offset, 10) : lin = LineInput(1) : tim = Mid(lin, 66 + offset, 8) : GoTo zxto
        Loop
zxto:
        If pnt = 1 Then GoTo wlast
        parloop = 1
100:
        ' Clears the per-partition line counts for indexes 1 to 16 before counting.
        numt(parloop) = 0
        parloop = parloop + 1
        If parloop <= 16 Then GoTo 100
wgetm26:
        If extmixwglX_READLINE(1) = 1 Then Exit Sub
        If Mid(lin, 2 + offset, 18) <> "NUMBER OF PHYSICAL" Then GoTo wgetm26
        ' When the system filter is on, reports from other systems are skipped.
        If sysidsw = 1 Then If sysid <> sysidfilt Then GoTo wgetm26
        ' Physical processor count, used later as the numerator of the scaling factor.
        extlp = Val(Mid(lin, 35 + offset, 2))
wgetm1:
        If EOF(1) Then MsgBox("Couldn't Find LPAR REPORT", , "ERROR") : FileClose() : rc = 0 : Exit Sub
        lin = LineInput(1)
        If Mid(lin, 12 + offset, 14) <> "PARTITION DATA" Then GoTo wgetm1
        pertot = 0
        dedsw = 0
        shrsw = 1
        lin = LineInput(1)
        ' The column header wording decides where the dedicated processor count (dedb) and the
        ' total busy value (dedbv) sit on partition lines.
        If Mid(lin, 46 + offset, 3) = "NUM" Then dedb = 48 : dedbv = 125 : GoTo nodwgt
        If Mid(lin, 46 + offset, 9) = "PROCESSOR" Then dedb = 42 : dedbv = 124 : GoTo nodwgt
        MsgBox("Couldn't Find NUMBER or PROCESSOR literal", , "ERROR") : FileClose() : rc = 0 : Exit Sub

nodwgt:
        numt(numlps) = numt(numlps) + 1
wgetm3:
        If EOF(1) Then MsgBox("Couldn't Find TOTAL Line", , "ERROR") : FileClose() : rc = 0 : Exit Sub
        lin = LineInput(1)
        numt(numlps) = numt(numlps) + 1
        If Mid(lin, 3 + offset, 5) = "TOTAL" Then GoTo wgetm6
        ' Only lines with "A " in either position are classified, and a DED line adds its
        ' processor count to pertot. A partition becomes an output column only if it shows CP,
        ' which advances numlps, so numlps ends one past the last kept partition.
        If Mid(lin, 12 + offset, 2) = "A " Or Mid(lin, 14 + offset, 2) = "A " Then
            If Mid(lin, 15 + offset, 3) = "DED" Then lptype(numlps) = "DED" : pertot = pertot + Val(Mid(lin, dedb + offset, 2)) : dedsw = 1 Else lptype(numlps) = "SHR"
            If Mid(lin, 53, 2) = "CP" Or Mid(lin, 45, 2) = "CP" Then
                lpname(numlps) = Mid(lin, 2 + offset, 8)
                numlps = numlps + 1
            End If
        End If
        GoTo wgetm3
wgetm6:
        ' When dedicated partitions exist, the lparsel dialog runs modally and may change shrsw;
        ' without any, no scaling is needed.
        If dedsw = 1 Then lparsel.ShowDialog() Else GoTo wlast
        If shrsw = 0 Then GoTo wlast
        ' rfact spreads shared busy over the processors that are not dedicated: 10 physical with 2
        ' dedicated gives 10 / 8 = 1.25.
        rfact = extlp / (extlp - pertot)
wlast:
        ' Reopens the input so the output pass starts again from the first line.
        FileClose(1)
        ii = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0

        ch1 = """"
        ch = ","
        If pnt = 1 Then
            PrintLine(2, ch1 & "Sysid" & ch1 & ch & ch1 & "Date" & ch1 & ch & ch1 & "Time" & ch1 & ch & ch1 & "CPU (%)" & ch1)
        Else
            Print(2, ch1 & "Sysid" & ch1 & ch & ch1 & "Date" & ch1 & ch & ch1 & "Time" & ch1 & ch)
            ' With shrsw = 1 there is one column per kept partition plus Total; otherwise a single
            ' column for lpselect.
            If shrsw = 1 Then
                For parloop = 1 To numlps - 1
                    Print(2, ch1 & lpname(parloop) & ch1 & ch)
                Next
                PrintLine(2, ch1 & "Total" & ch1)
            Else
                PrintLine(2, ch1 & lpselect & ch1)
            End If
        End If
        WriteLine(2, " ")
        ' CPU-only mode, or shrsw = 0, goes to the CPU activity extraction.
        If pnt = 1 Or shrsw = 0 Then GoTo wozel
        pertot = 0
wgetm20:
        ' Unlike extmixwglX_READLINE, this helper shows the completion message and closes the
        ' files at end of input.
        If extmixlparX_READLINE(1) = 1 Then Exit Sub
        If Mid(lin, 12 + offset, 9) <> "PARTITION" Then GoTo wgetm20
        If sysidsw = 1 Then If sysid <> sysidfilt Then GoTo wgetm20
        If shrsw = 1 Then GoTo nosel
wgetm21:
        If extmixwglX_READLINE(1) = 1 Then Exit Sub
        If Mid(lin, 2 + offset, 8) <> lpselect Then GoTo wgetm21
        Print(2, ch1 & sysid & ch1 & "," & ch1 & dat & ch1 & "," & ch1 & tim & ch1 & ",")
        PrintLine(2, Val(Mid(lin, 92 + offset, 7)))
        GoTo wgetm20

nosel:
        tavg = 0
        ' One row per interval: sysid, date and time, then one value per kept partition, read from
        ' consecutive lines.
        Print(2, ch1 & sysid & ch1 & "," & ch1 & dat & ch1 & "," & ch1 & tim & ch1 & ",")
        For parloop = 1 To numlps - 1
            If extmixwglX_READLINE(1) = 1 Then Exit Sub
            ' Dedicated partitions print 0, and their busy value is summed into tavg so it can be
            ' taken out of the total.
            If Mid(lin, 15 + offset, 3) = "DED" Then tavg = tavg + Val(Mid(lin, dedbv + offset, 6)) : Print(2, 0 & ",") : GoTo nits
            ' Without dedicated partitions the value is the last six characters of the line. With
            ' them, the column at 128 is scaled by rfact, so 40 with rfact 1.25 prints 50.
            If dedsw = 0 Then Print(2, Val(Mid(lin, Len(lin) - 5, 6)) & ",") Else Print(2, (rfact * Val(Mid(lin, 128, 6))) & ",")
nits:
        Next
        ' Skips the counted lines to land on the TOTAL line.
        If extmixwglX_READLINE(numt(numlps)) = 1 Then Exit Sub
        ' Dedicated busy is removed before scaling: a total of 60 with 20 dedicated and rfact 1.25
        ' prints 50.
        If dedsw = 0 Then PrintLine(2, Val(Mid(lin, Len(lin) - 5, 6))) Else PrintLine(2, (rfact * (Val(Mid(lin, dedbv + offset, 6)) - tavg)))
        GoTo wgetm20
wozel:
wgetm30:
        If extmixlparX_READLINE(1) = 1 Then Exit Sub
        ' Each CPU activity report that passes the filter is followed to its TOTAL/AVERAGE line,
        ' whose busy value becomes one row.
        If Mid(lin, 56 + offset, 12) <> "C P U  A C T" Then GoTo wgetm30
        If sysidsw = 1 Then If sysid <> sysidfilt Then GoTo wgetm30
wgetm31:
        If extmixwglX_READLINE(1) = 1 Then Exit Sub
        If Mid(lin, 1 + offset, 13) <> "TOTAL/AVERAGE" Then GoTo wgetm31
        PrintLine(2, ch1 & sysid & ch1 & "," & ch1 & dat & ch1 & "," & ch1 & tim & ch1 & "," & Val(Mid(lin, 47 + offset, 6)))
        GoTo wgetm30

errorhand:
        ' Reached only from a failed open; every open file is closed.
        MsgBox("Error while Opening " & ii, , "ERROR")
        Resume errclose
errclose:
        On Error GoTo 0
        FileClose()
        rc = 0

    End Sub

    ''' <summary>
    ''' Same line-skipping contract as extmixwglX_READLINE, with three differences. It looks for
    ''' START from column 65 and takes a 10-character date. It also takes the system id from DATE
    ''' headers. At end of input it shows "Processing Completed" and closes all files before
    ''' returning 1.
    ''' </summary>
    Private Function extmixlparX_READLINE(ByRef rnum As Integer) As Integer
        Dim i As Integer
        For i = 1 To rnum
            If EOF(1) Then MsgBox("Processing Completed", , "") : FileClose() : extmixlparX_READLINE = 1 : Exit Function
            If DATSWI = 0 Then
                lin = LineInput(1)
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
                    If EOF(1) Then MsgBox("Processing Completed", , "") : FileClose() : extmixlparX_READLINE = 1 : Exit Function
                    lin = LineInput(1)
                    tim = Mid(lin, 66 + offset, 8)
                End If
            End If
        Next i
        extmixlparX_READLINE = 0

    End Function

End Module
