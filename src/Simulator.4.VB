Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks.Vs

Module Simulator
    Public Sub shflprty(ByRef ngrp As Integer)
        Dim kount, i, n, ngrpm, nbk1, nbk2, ipp, j, ihelp As Integer
        Dim ntyp As String
        Static wt(40) As Double, cumwt(40) As Double
        ngrpm = ngrp
        For ihelp = 1 To ngrpm
            kount = 0
            nbk1 = NFIRST(ihelp)
            nbk2 = NLAST(ihelp)
            For i = nbk1 To nbk2
                ipp = prtyptr(i)
                cumwt(ipp) = 0.0#
                ntyp = MS(ipp)
                If ntyp = "B" Then
                    cumwt(ipp) = bmplnow(ipp)
                    kount = kount + 1
                ElseIf ntyp = "M" Or ntyp = "S" Then
                    For j = 1 To NQTOT(ipp)
                        If NSTATEMT(ipp, j) < 2 Or NSTATEMT(ipp, j) > 4 Then
                            cumwt(ipp) = cumwt(ipp) + 1.0#
                            kount = kount + 1
                        End If
                    Next
                End If
            Next
            If kount <> 0 Then
                For i = nbk1 To nbk2
                    ipp = prtyptr(i)
                    wt(ipp) = cumwt(ipp) * 100.0# / kount
                    wt(ipp) = Int(Rnd() * wt(ipp)) + 1.0#
                Next
                For i = nbk1 To nbk2 - 1
                    For j = i + 1 To nbk2
                        If wt(prtyptr(j)) > wt(prtyptr(i)) Then
                            n = prtyptr(i)
                            prtyptr(i) = prtyptr(j)
                            prtyptr(j) = n
                        End If
                    Next
                Next
            End If
        Next
    End Sub
End Module
