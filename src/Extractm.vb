''' <summary>
''' Declares string, integer and double fields private to this module, starting as Nothing or zero
''' until assigned.
''' </summary>
Module Extractm
    Dim tim, sysid, dat, lin As String
    Dim offset, DATSWI As Integer

    Dim dato, timo As String
    Dim rtim, rsysid, rdat As String
    Dim REPCL As String
    Dim fifacpu, fmpl, fcpu, fcputot, fifa, fziip, fziipcpu As Double
    Dim fxrate As Double

    Dim extrlpar_errsw As Integer

End Module
