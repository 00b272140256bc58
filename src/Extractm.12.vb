' Reads a record file open as file number 1 line by line and pulls a system id, date and time out
' of fixed columns, with every column shifted right by offset. chkfilters then tests those values
' against the system-id, time-window and date filters. extrlpar_READLINE advances the file by a
' given number of lines, applying the same header parsing as getfilt. All routines share
' module-level state: lin, sysid, dat, tim, offset and DATSWI.
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Partial Module Extractm
    Private Sub getfilt()
        ' With DATSWI 0, one START line holds the system id, the date at column 71 and the time at
        ' column 82; otherwise a DATE line holds the id and date, and the time sits on the
        ' following line.
        If DATSWI = 0 Then
            If Mid(lin, 65 + offset, 5) = "START" Then
                sysid = UCase(Mid(lin, 48 + offset, 4))
                dat = Mid(lin, 71 + offset, 10)
                tim = Mid(lin, 82 + offset, 8)
            End If
        Else
            If Mid(lin, 65 + offset, 4) = "DATE" Then
                sysid = UCase(Mid(lin, 48 + offset, 4))
                dat = Mid(lin, 70 + offset, 10)
                ' This consumes the next line into lin; at end of file the time is instead read
                ' from the DATE line itself.
                If Not EOF(1) Then lin = LineInput(1)
                tim = Mid(lin, 70 + offset, 8)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Arrays are 1-based here, and only the first lpcntx entries are reset; a count of zero or
    ''' less changes nothing.
    ''' </summary>
    Private Sub clearlp(ByRef lpcntx As Integer)
        Dim j As Integer
        For j = 1 To lpcntx
            lpbusy(j) = 0
            plcp(j) = 1
            pwt(j) = 0
            pcap(j) = "NO"
        Next j
    End Sub
    Private Function chkfilters() As Integer
        Dim ok_to_process As Integer
        ok_to_process = 1
        If sysidsw = 1 Then
            ' A missing system id passes at once, so the time and date filters are skipped too.
            If IsNothing(sysid) Then Return ok_to_process
            If sysid <> sysidfilt Then
                ok_to_process = 0
                Return ok_to_process
            End If
        End If
        If timfiltsw = 1 And Not IsNothing(tim) Then
            ' Time becomes minutes after midnight, e.g. "14:30:00" gives 60*14+30 = 870.
            timact = 60 * Val(Mid(tim, 1, 2)) + CDbl(Mid(tim, 4, 2))
            ' A start later than the end means the window wraps midnight: with 1320 and 120, times
            ' 121 to 1319 are rejected.
            If tim1targ > tim2targ Then
                If timact < tim1targ And timact > tim2targ Then
                    ok_to_process = 0
                    Return ok_to_process
                End If
            Else
                If timact < tim1targ Or timact > tim2targ Then
                    ok_to_process = 0
                    Return ok_to_process
                End If
            End If
        End If
        If datfiltsw = 1 And Not IsNothing(dat) Then
            If chkdat() = 0 Then
                ok_to_process = 0
            Else    'date falls w/in target date limits
            End If
        Else    'no date availble to test
        End If
        chkfilters = ok_to_process
    End Function
    ''' <summary>
    ''' Returns 1 if end of file is hit before rnum lines are read, otherwise 0.
    ''' </summary>
    Private Function extrlpar_READLINE(ByRef rnum As Integer, ByRef pass As Integer, ByRef found1 As Integer, ByRef eofgcp As Integer, ByRef eofzcp As Integer, ByRef eoficp As Integer, ByRef eoffcp As Integer, ByRef eofccp As Integer) As Integer
        Dim reccntr As Integer
        For reccntr = 1 To rnum
            If EOF(1) = True Then
                extrlpar_READLINE = 1
                ' Reaching the end with nothing matched closes the file and sets extrlpar_errsw.
                If found1 = 0 Then
                    MsgBox("No records found that matched search criteria", MsgBoxStyle.OkOnly, "Error")
                    FileClose()
                    extrlpar_errsw = 1
                    Exit Function
                End If
                If pass = 6 Then
                    FileClose()
                    lpnote_Form = New lpnote()
                    lpnote_Form.sizeIt()
                    lpnote_Form.gcps = Trim(Str(eofgcp))
                    lpnote_Form.zaaps = Trim(Str(eofzcp))
                    lpnote_Form.ziips = Trim(Str(eoficp))
                    lpnote_Form.icfs = Trim(Str(eofccp))
                    lpnote_Form.ifls = Trim(Str(eoffcp))
                    lpnote_Form.ShowDialog()
                End If
                Exit Function
            End If
            lin = LineInput(1)
            If Len(lin) > 27 + offset Then
                ' A character code 3 at column 28+offset gets "xxx" inserted before it, moving
                ' every later column right by three.
                If Asc(Mid(lin, 28 + offset, 1)) = 3 Then lin = Left(lin, 27 + offset) + "xxx" + Mid(lin, 28 + offset, Len(lin) - 27 - offset)
            End If
            If DATSWI = 0 Then
                If Mid(lin, 65 + offset, 5) = "START" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 71 + offset, 10)
                    tim = Mid(lin, 82 + offset, 8)
                End If
            Else
                If Mid(lin, 65 + offset, 4) = "DATE" Then
                    sysid = UCase(Mid(lin, 48 + offset, 4))
                    dat = Mid(lin, 70 + offset, 10)
                    If Not EOF(1) Then lin = LineInput(1)
                    tim = Mid(lin, 70 + offset, 8)
                End If
            End If
        Next reccntr
        extrlpar_READLINE = 0
    End Function
End Module
