Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Class mirunwiz1
    Inherits System.Windows.Forms.Form
    Sub openit()
        Call readsim()
        ' The titles below show namsave when errsw is 1.
        If errsw = 1 Then nam = namsave
        screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " & nam
        screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " & nam
        screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " & nam
        zconfig_Form.Text = "ZAAP Configuration Screen  Config Filename = " & nam
        zworkl_Form.Text = "ZAAP Workload Screen  Config Filename = " & nam
        zlparscr_Form.Text = "ZAAP LPAR Screen  Config Filename = " & nam
        iconfig_Form.Text = "ZIIP Configuration Screen  Config Filename = " & nam
        iworkl_Form.Text = "ZIIP Workload Screen  Config Filename = " & nam
        ilparscr_Form.Text = "ZIIP LPAR Screen  Config Filename = " & nam
    End Sub

    Sub nameconv(ByRef errsw As Integer)
        Dim conj As Integer, kb As Integer
        ' Scans back to the last non-blank character, so trailing blanks are dropped. Any "." at
        ' or before it keeps the name as typed; otherwise ".SIM" is added, e.g. "RUN1  " becomes
        ' "RUN1.SIM". errsw ends as 1 only for an empty or all-blank name.
        For conj = Len(nam) To 1 Step -1
            If Mid(nam, conj, 1) <> " " Then
                For kb = conj To 1 Step -1
                    If Mid(nam, kb, 1) = "." Then
                        nam = VB.Left(nam, conj)
                        errsw = 0
                        Exit Sub
                    End If
                Next kb
                nam = VB.Left(nam, conj) & ".SIM"
                errsw = 0
                Exit Sub
            End If
        Next conj
        errsw = 1
    End Sub
    Sub gcalcbsy(ByRef bmmips() As Double, ByRef btbsy() As Double, ByRef di As Integer)
        ' Busy percent is CPU time over processors times interval, e.g. 90 / (2 * 60) gives 75,
        ' capped at 100.
        FPCPU = 100.0! * (fcputot / (NCPU * FTIME))
        If FPCPU > 100.0 Then FPCPU = 100.0
        FMPCPU = 100.0! * fcputotm / (NCPU * FTIME)
        If FMPCPU > 100.0 Then FMPCPU = 100.0
        FLOGCPU = FMPCPU * NCPU / NLCPU1
        If FLOGCPU > 100.0 Then FLOGCPU = 100.0
        dtbsy = FPCPU : dmbsy = FMPCPU : dobsy = dtbsy - dmbsy
        ' MIPS scales the capped percent, e.g. 75 * 2 * 500 / 100 = 750.
        dtmips = FPCPU * NCPU * adjfmips / 100.0!
        dmmips = FMPCPU * NCPU * adjfmips / 100.0!
        domips = dtmips - dmmips
        bmmips(di) = dmmips
        btbsy(di) = dtbsy
    End Sub
    Sub zcalcbsy(ByRef zbmmips() As Double, ByRef zbtbsy() As Double, ByRef di As Integer)
        Dim zdtbsy As Double, zdmbsy As Double, zdobsy As Double, zdtmips As Double, zdmmips As Double, zdomips As Double
        FPCPU = 100.0! * (zfcputot / (zncpu * FTIME))
        If FPCPU > 100.0 Then FPCPU = 100.0
        FMPCPU = 100.0! * zfcputotm / (zncpu * FTIME)
        If FMPCPU > 100.0 Then FMPCPU = 100.0
        ' When zNLCPU1 is 0 or less, FLOGCPU keeps its earlier value and is only capped.
        If zNLCPU1 > 0 Then FLOGCPU = FMPCPU * zncpu / zNLCPU1
        If FLOGCPU > 100.0 Then FLOGCPU = 100.0
        zdtbsy = FPCPU : zdmbsy = FMPCPU : zdobsy = zdtbsy - zdmbsy
        zdtmips = FPCPU * zncpu * adjzfmips / 100.0!
        zdmmips = FMPCPU * zncpu * adjzfmips / 100.0!
        zdomips = zdtmips - zdmmips
        zbmmips(di) = zdmmips
        zbtbsy(di) = zdtbsy
    End Sub
    Sub Icalcbsy(ByRef ibmmips() As Double, ByRef ibtbsy() As Double, ByRef di As Integer)
        Dim idtbsy As Double, idmbsy As Double, idobsy As Double, idtmips As Double, idmmips As Double, idomips As Double
        FPCPU = 100.0! * (ifcputot / (incpu * FTIME))
        If FPCPU > 100.0 Then FPCPU = 100.0
        FMPCPU = 100.0! * ifcputotm / (incpu * FTIME)
        If FMPCPU > 100.0 Then FMPCPU = 100.0
        If iNLCPU1 > 0 Then FLOGCPU = FMPCPU * incpu / iNLCPU1
        If FLOGCPU > 100.0 Then FLOGCPU = 100.0
        idtbsy = FPCPU : idmbsy = FMPCPU : idobsy = idtbsy - idmbsy
        idtmips = FPCPU * incpu * adjifmips / 100.0!
        idmmips = FMPCPU * incpu * adjifmips / 100.0!
        idomips = idtmips - idmmips
        ibmmips(di) = idmmips
        ibtbsy(di) = idtbsy
    End Sub
    Private Sub getname(ByRef lnumproc As Integer, ByRef di As Integer, ByRef lnumyrs As Integer, ByRef yrnam As String, ByRef lnumgr As Integer, ByRef cputemp As String)
        ''''''''''''''''''''''''''''''''''''
        ' reformats basename string
        ''''''''''''''''''''''''''''''''''''
        nam = VB.Left(basename(di, lnumproc), Len(basename(di, lnumproc)) - 11 - VB.Len(Trim(Str(di))) - VB.Len(Trim(cpu)))
        ' Trim removes the leading space that Str gives positive numbers, e.g. "Year2@10%-Growth
        ' #1".
        If lnumyrs = 0 Then yrnam = "Base" Else yrnam = period.Text & Trim(Str(lnumyrs)) & "@" & Trim(Str(lpgrowth(di, lnumgr))) & "%-Growth #" & Trim(Str(lnumgr))
        ' lnumproc counts from 1 while the description array starts at 0.
        cputemp = Trim(cputablwiz_cpudescr(lnumproc - 1)) & "#" & lnumproc
        Dim i As Integer
        For i = 1 To VB.Len(cputemp)
            ' A slash or backslash would act as a path separator in the file name.
            If Mid(cputemp, i, 1) = "/" Or Mid(cputemp, i, 1) = "\" Then Mid(cputemp, i, 1) = "-"
        Next i
        nam = nam & "Image #" & Trim(Str(di)) & "." & cputemp & "." & yrnam & ".SIM"
    End Sub
    Private Sub procdspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles procdspl.Click
        Dim frm As New cputablwiz()
        Call frm.sizeIt()
        frm.ShowDialog()
    End Sub


    Private Sub wruntime_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Enter
        Const Red As Integer = &HFF
        ' FromOle reads &HFF as red because OLE colours are stored in BGR order.
        wruntime.ForeColor = ColorTranslator.FromOle(Red)
    End Sub

    Private Sub wruntime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Leave
        Const Blue As Integer = &HFF0000
        wruntime.ForeColor = ColorTranslator.FromOle(Blue)
    End Sub

    Private Sub zprocdspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zprocdspl.Click
        Dim frm As New zcputablwiz()
        Call frm.sizeIt()
        frm.ShowDialog()
    End Sub


End Class
