' Reads up to rnum lines from file number 1 and, from recognised lines, sets the module-level
' fields lin, sysid, dat and tim, with every column position shifted by the shared offset. It
' returns 1 if the file ends first and 0 otherwise, so later lines overwrite values taken from
' earlier ones.
Option Strict Off
Option Explicit On
Partial Module Extractm
    Private Function extrcmwk_READLINE(ByRef rnum As Integer) As Integer
        Dim rc As Integer
        Dim ma As String
        Dim mo As String
        Dim da As String
        Dim loopto As Integer
        ' The loop runs rnum times; zero or a negative count reads nothing and returns 0.
        loopto = rnum
        For rc = 1 To loopto
            ' Reaching end of file early returns 1, keeping whatever earlier lines already set.
            If EOF(1) = True Then
                extrcmwk_READLINE = 1
                Exit Function
            End If
            lin = LineInput(1)
            If Mid(lin, 105 + offset, 9) = "SYSTEM ID" Then sysid = UCase(Mid(lin, 116 + offset, 4))
            If Mid(lin, 1 + offset, 4) = "ACTL" Then
                ma = Mid(lin, 9 + offset, 3)
                mo = Mid(lin, 6 + offset, 2)
                da = Mid(lin, 13 + offset, 2)
                ' Any text other than JAN to DEC stays as its three letters in dat.
                Select Case ma
                    Case "JAN"
                        ma = "01"
                    Case "FEB"
                        ma = "02"
                    Case "MAR"
                        ma = "03"
                    Case "APR"
                        ma = "04"
                    Case "MAY"
                        ma = "05"
                    Case "JUN"
                        ma = "06"
                    Case "JUL"
                        ma = "07"
                    Case "AUG"
                        ma = "08"
                    Case "SEP"
                        ma = "09"
                    Case "OCT"
                        ma = "10"
                    Case "NOV"
                        ma = "11"
                    Case "DEC"
                        ma = "12"
                End Select
                ' With offset 0, "MAR" at column 9, "12" at column 6 and "05" at column 13 give
                ' dat "03/12/05".
                dat = ma & "/" & mo & "/" & da
                tim = Mid(lin, 16 + offset, 8)
            End If
        Next
        extrcmwk_READLINE = 0
    End Function
End Module
