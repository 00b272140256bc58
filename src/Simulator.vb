' Holds module-level state that is private to this module, with no logic of its own.
Partial Module Simulator

    ''' <summary>
    ''' A declared bound of 60 gives each array 61 elements, indexed 0 through 60.
    ''' </summary>
    Dim deci(60), decig(60), ratgi(60) As Double
    Dim decz(60), deczg(60), ratgz(60) As Double
    Dim FSHRMT, fshrlp, fshrmod, NLCPUx, zcpratio, flogncpu, icpratio As Double
    Dim decsw, zLASSIGN, iLASSIGN, zNUMLINTA, iNUMLINTA As Integer
    Dim zfshrmod, ifshrmod, ifshrlp, zFSHRMT, iFSHRMT, zfshrlp, zNLCPUx, iNLCPUx As Double
    Dim iFLOGPCPU, zFLOGPCPU, iflogncpu, zflogncpu, itogtarget, ztogtarget, lpcounter As Double
End Module
