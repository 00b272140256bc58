' Reads a given number of lines from file 1, copying the system id, date and time from any DATE
' header line it passes into shared fields.
Partial Module Extractm
    ''' <summary>
    ''' Returns 1 if the file ends early, otherwise 0; an rnum of zero or less reads nothing.
    ''' </summary>
    Private Function extmixwkl_READLINE(ByRef rnum As Integer) As Integer
        Dim i As Integer

        For i = 1 To rnum
            If EOF(1) Then
                Return (1)
            End If
            lin = LineInput(1)
            If Mid(lin, 62, 4) = "DATE" Then
                sysid = UCase(Mid(lin, 47, 4))
                dat = Mid(lin, 67, 10)
                If EOF(1) Then
                    Return (1)
                End If
                ' This time line is read without counting toward rnum.
                lin = LineInput(1)
                tim = Mid(lin, 67, 8)
            End If
        Next i

        Return (0)
    End Function

End Module
