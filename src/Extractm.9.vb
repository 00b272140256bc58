' Reads rnum lines from file 1, takes sysid, date and time from header lines whose layout DATSWI
' selects, and zeroes wcount whenever that stamp changes; returns 1 if the file ends early,
' otherwise 0.
Partial Module Extractm

    Private Function extmixwgl_READLINE(ByRef rnum As Integer, ByRef wcount As Integer) As Integer
        Dim rcount As Integer
        For rcount = 1 To rnum
            If EOF(1) = True Then Return 1
            If DATSWI = 0 Then
                lin = LineInput(1)
                If Mid(lin, (60 + offset), 5) = "START" Then
                    sysid = UCase(Mid(lin, (48 + offset), 4))
                    dat = Mid(lin, (66 + offset), 9)
                    tim = Mid(lin, (77 + offset), 8)
                End If
            Else
                lin = LineInput(1)
                If Mid(lin, (61 + offset), 4) = "DATE" Then
                    dat = (Mid(lin, (66 + offset), 9))
                    If Not EOF(1) Then lin = LineInput(1)
                    tim = (Mid(lin, (66 + offset), 8))
                End If
            End If
            ' Because dato and timo persist across calls, only a new date or time restarts the
            ' count.
            If dat <> dato Or tim <> timo Then
                wcount = 0
                dato = dat
                timo = tim
            End If
        Next
        Return 0
    End Function

End Module
