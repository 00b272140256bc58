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
End Module
