' Turns accumulated CPU time into busy percentages and sets up the share state for three processor
' pools: general, zAAP and zIIP. It also orders workloads into priority groups, picks the pool for
' each unit of work, and draws random service and arrival values. Everything is exchanged through
' module-level fields. mipsadjust must run before the service-time functions, because they divide
' by the overhead factors it sets (FLOH, zfloh, ifloh). Calcbusy reads totals that are accumulated
' elsewhere.
Partial Module Simulator

  Public Sub Calcbusy()

    ' Guards the divisions below; when FTIME is 0, all pool busy values keep their previous
    ' contents.
    If FTIME = 0 Then Exit Sub
    ' Example: fcputot=150, NCPU=2, FTIME=100 gives 75%. Logical busy then rescales by the
    ' physical-to-logical count, e.g. 60*2/4 = 30%.
    FPCPU = 100 * fcputot / (NCPU * FTIME)
    If FPCPU > 100 Then FPCPU = 100
    FMPCPU = 100 * fcputotm / (NCPU * FTIME)
    If FMPCPU > 100 Then FMPCPU = 100
    FLOGCPU = FMPCPU * NCPU / NLCPU1
    If FLOGCPU > 100 Then FLOGCPU = 100

    GTBUSY = FPCPU : GMBUSY = FMPCPU : GMLBUSY = FLOGCPU

    ' FPCPU, FMPCPU and FLOGCPU are scratch values, so after the call they hold the last pool
    ' computed.
    If zaapsw = 0 Then GoTo ziipcb
    FPCPU = 100 * zfcputot / (zncpu * FTIME)
    If FPCPU > 100 Then FPCPU = 100
    FMPCPU = 100 * zfcputotm / (zncpu * FTIME)
    If FMPCPU > 100 Then FMPCPU = 100
    FLOGCPU = FMPCPU * zncpu / zNLCPU1
    If FLOGCPU > 100 Then FLOGCPU = 100

    ZTBUSY = FPCPU : ZMBUSY = FMPCPU : ZMLBUSY = FLOGCPU

ziipcb:
    If ziipsw = 0 Then Exit Sub
    FPCPU = 100 * ifcputot / (incpu * FTIME)
    If FPCPU > 100 Then FPCPU = 100
    FMPCPU = 100 * ifcputotm / (incpu * FTIME)
    If FMPCPU > 100 Then FMPCPU = 100
    FLOGCPU = FMPCPU * incpu / iNLCPU1
    If FLOGCPU > 100 Then FLOGCPU = 100

    ITBUSY = FPCPU : IMBUSY = FMPCPU : IMLBUSY = FLOGCPU

  End Sub
  ''' <summary>
  ''' Prepares each enabled pool's partition share figures in turn. An out-of-range zAAP or zIIP CPU
  ''' count sets errsw to 9 and returns before any later pool is processed.
  ''' </summary>
  Private Sub mipsadjust()

    Dim j As Integer, i As Integer

    runsw = 0 : Dim ratio As Double = 1 : LASSIGN = 0 : fshro = 0

    Dim bmips As Double = adjfmips

    ' With no partitions, the whole pool belongs to the workload and no overhead is applied.
    If nlpars < 1 Then
      fshrmod = 1 : FLOH = 1 : fshro = 0 : flmax = NCPU * adjfmips
    Else
      ' normalize weights
      FSHRMT = 0
      For j = 1 To nlpars
        FSHRMT = FSHRMT + NWTS(j)
      Next

      For j = 1 To nlpars
        lpfwt(j) = NWTS(j) / FSHRMT
      Next

      ' Example: FLPAROH=10 gives FLOH=0.9, so each CPU delivers 90% of adjfmips.
      FLOH = 1 - FLPAROH / 100
      bmips = adjfmips * FLOH
      flmax = NCPU * bmips

      ratio = 0
      ' Partitions from 2 upward compete for the pool, and partition 1 takes what remains. Usable
      ' capacity is the smallest of logical CPUs times per-CPU speed, FLMIPS, and the weight share
      ' when capped. Example: flmax=400, 2 logical CPUs at 100 gives 200; FLMIPS 150 gives 150;
      ' capped at weight 25% gives 100, so lpfmips=0.25.
      For j = 2 To nlpars
        FLLMIPS(j) = NLCPU(j) * bmips
        If FLLMIPS(j) > FLMIPS(j) Then FLLMIPS(j) = FLMIPS(j)

        If capsw(j) = "Y" Then If FLLMIPS(j) > flmax * NWTS(j) / FSHRMT Then FLLMIPS(j) = flmax * NWTS(j) / FSHRMT

        lpfmips(j) = FLLMIPS(j) / flmax
        ratio = ratio + FLLMIPS(j)
        fshro = ratio / flmax
      Next

      ' Weight a partition cannot use is handed in 0.01 steps to partitions whose weight is below
      ' their usable fraction. diff also drops by 0.01 on each outer pass, so the loop ends even
      ' when no partition can receive.
      For j = 2 To nlpars
        If lpfwt(j) > lpfmips(j) Then
          diff = lpfwt(j) - lpfmips(j)
          Do
            diff = diff - 0.01
            If diff <= 0 Then Exit Do
            For i = 2 To nlpars
              If lpfwt(i) < lpfmips(i) Then lpfwt(i) = lpfwt(i) + 0.01 : diff = diff - 0.01
              If diff <= 0 Then Exit For
            Next
          Loop
        End If
      Next
      ' adjust shares for unused
      fshrlp = 0
      ' Each partition counts at the smaller of its weight and its usable fraction. Whatever is
      ' left, fshrmod, goes to partition 1.
      For j = 2 To nlpars
        If lpfwt(j) < lpfmips(j) Then
          fshrlp = fshrlp + lpfwt(j)
        Else
          fshrlp = fshrlp + lpfmips(j)
        End If
      Next
      fshrmod = 1 - fshrlp

      ' When hypthr is "N", NLCPUx is not re-estimated and keeps its current value.
      If hypthr = "N" Then GoTo coo
      If FTIME = 0 Then GoTo xzz
      FLOGCPU = 0
      For j = 1 To NCPU
        FLOGCPU = FLOGCPU + fcput(j)
      Next

      ' Estimates the logical CPUs partition 1 keeps busy as the whole part of qq plus one, plus
      ' one more when qq exceeds 0.85, capped at NLCPU(1). Example: qq=0.5 gives 1, and qq=1.9
      ' gives 3.
      Dim qq As Double = FLOGCPU / (NLCPU(1) * FTIME)
      Dim ii As Integer = CInt(Int(qq) + 1)
      If qq > 0.85 Then ii = ii + 1
      If ii > NLCPU(1) Then ii = NLCPU(1)
      NLCPUx = ii
xzz:
coo:
      ' FSHRMT is reused here as partition 1's own weight fraction, which serves as the floor for
      ' fshrmod.
      FSHRMT = NWTS(1) / FSHRMT
      If fshrmod < FSHRMT Then fshrmod = FSHRMT
      ' Example: FINTER=0.001 gives 10.
      NUMLINTA = CInt(0.01 / FINTER)
      LASSIGN = 0
      LASSCNT = 0

      ' Example: fshrmod 0.5 on 4 CPUs spread over NLCPUx=2 gives 1.
      FLOGPCPU = (fshrmod * NCPU) / NLCPUx

      flogncpu = FLOGPCPU
    End If

    ' Z part --------------------------------------------

    If zaapsw = 0 Then zcpratio = 1 : decsw = 0 : GoTo zbb

    decsw = 1
    ' Any count from 1 to 141 is accepted. Outside that range, the config form is shown and the
    ' whole routine stops.
    If zncpu < 1 Or zncpu > 141 Then Beep() : zconfig_Form.WindowState = FormWindowState.Maximized : MsgBox("Number Of zAAP CPUs Must Be Between 1-" & 141, MsgBoxStyle.OkOnly, "zAAP CONFIG SCREEN ERROR") : errsw = 9 : Exit Sub
    ' Overrides the decsw=1 set just above.
    If zcross = 0 Then decsw = 1 Else decsw = 0 ' decid routine, 0=zAAPs, 1=CPs

    Dim gg As Double = 1
    zLASSIGN = 0
    Dim bzmips As Double = adjzfmips

    zfshro = 0
    ' Relates general CPU speed to zAAP speed. It is recomputed after overhead is applied, once
    ' partitions exist.
    zcpratio = bmips / bzmips

    If znlpars < 1 Then
      zfshrmod = 1 : zfloh = 1 : zfshro = 0 : zflmax = zncpu * adjzfmips
    Else
      zFSHRMT = 0
      For j = 1 To znlpars
        zFSHRMT = zFSHRMT + zNWTS(j)
      Next

      ' A zero weight total is replaced by 1 so the normalization below cannot divide by zero.
      If zFSHRMT = 0 Then zFSHRMT = 1

      For j = 1 To znlpars
        zlpfwt(j) = zNWTS(j) / zFSHRMT
      Next

      zfloh = 1 - zFLPAROH / 100
      bzmips = adjzfmips * zfloh
      zcpratio = bmips / bzmips

      zflmax = zncpu * bzmips

      gg = 0
      For j = 2 To znlpars
        zfllmips(j) = zNLCPU(j) * bzmips
        If zfllmips(j) > zFLMIPS(j) Then zfllmips(j) = zFLMIPS(j)

        If zcapsw(j) = "Y" Then If zfllmips(j) > zflmax * zNWTS(j) / zFSHRMT Then zfllmips(j) = zflmax * zNWTS(j) / zFSHRMT

        zlpfmips(j) = zfllmips(j) / zflmax
        gg = gg + zfllmips(j)
        zfshro = gg / zflmax
      Next

      For j = 2 To znlpars
        If zlpfwt(j) > zlpfmips(j) Then
          zdiff = zlpfwt(j) - zlpfmips(j)
          Do
            zdiff = zdiff - 0.01
            If zdiff <= 0 Then Exit Do
            For i = 2 To znlpars
              If zlpfwt(i) < zlpfmips(i) Then zlpfwt(i) = zlpfwt(i) + 0.01 : zdiff = zdiff - 0.01
              If zdiff <= 0 Then Exit For
            Next
          Loop
        End If
      Next

      ' adjust shares for unused
      zfshrlp = 0
      For j = 2 To znlpars
        If zlpfwt(j) < zlpfmips(j) Then
          zfshrlp = zfshrlp + zlpfwt(j)
        Else
          zfshrlp = zfshrlp + zlpfmips(j)
        End If
      Next
      zfshrmod = 1 - zfshrlp

      If hypthr = "N" Then GoTo yy00

      If FTIME = 0 Then GoTo zyy

      FLOGCPU = 0
      For j = 1 To zncpu
        FLOGCPU = FLOGCPU + zfcput(j)
      Next

      Dim qq As Double = FLOGCPU / (zNLCPU(1) * FTIME)
      Dim ii As Integer = CInt(Int(qq) + 1)
      If qq > 0.85 Then ii = ii + 1
      If ii > zNLCPU(1) Then ii = zNLCPU(1)
      zNLCPUx = ii
zyy:
yy00:
      zFSHRMT = zNWTS(1) / zFSHRMT
      If zfshrmod < zFSHRMT Then zfshrmod = zFSHRMT
      zNUMLINTA = CInt(0.01 / FINTER)

      zLASSIGN = 0

      ' Avoids a meaningless per-CPU share when partition 1 has no logical CPUs.
      If zNLCPU(1) <= 0 Then
        zFLOGPCPU = 0
      Else
        zFLOGPCPU = (zfshrmod * zncpu) / zNLCPUx
      End If

      zflogncpu = zFLOGPCPU
    End If

zbb:


    If ziipsw = 0 Then icpratio = 1
    If ziipsw = 0 Then GoTo iBB

    ' The zIIP pool follows the same steps as the general and zAAP pools, using its own i-prefixed
    ' fields.
    If incpu < 1 Or incpu > 141 Then Beep() : iconfig_Form.WindowState = FormWindowState.Maximized : MsgBox("Number Of zIIP CPUs Must Be Between 1-" & 141, MsgBoxStyle.OkOnly, "zIIP CONFIG SCREEN ERROR") : errsw = 9 : Exit Sub

    gg = 1
    iLASSIGN = 0
    Dim bimips As Double = adjifmips

    ifshro = 0
    icpratio = bmips / bimips

    If inlpars < 1 Then
      ifshrmod = 1 : ifloh = 1 : ifshro = 0
      iflmax = incpu * adjifmips
    Else
      iFSHRMT = 0
      For j = 1 To inlpars
        iFSHRMT = iFSHRMT + iNWTS(j)
      Next

      If iFSHRMT = 0 Then iFSHRMT = 1

      For j = 1 To inlpars
        ilpfwt(j) = iNWTS(j) / iFSHRMT
      Next

      ifloh = 1 - iFLPAROH / 100
      bimips = adjifmips * ifloh
      icpratio = bmips / bimips
      iflmax = incpu * bimips

      gg = 0
      For j = 2 To inlpars
        ifllmips(j) = iNLCPU(j) * bimips
        If ifllmips(j) > iFLMIPS(j) Then ifllmips(j) = iFLMIPS(j)

        If icapsw(j) = "Y" Then If ifllmips(j) > iflmax * iNWTS(j) / iFSHRMT Then ifllmips(j) = iflmax * iNWTS(j) / iFSHRMT

        ilpfmips(j) = ifllmips(j) / iflmax
        gg = gg + ifllmips(j)
        ifshro = gg / iflmax
      Next

      For j = 2 To inlpars
        If ilpfwt(j) > ilpfmips(j) Then
          idiff = ilpfwt(j) - ilpfmips(j)
          Do
            idiff = idiff - 0.01
            If idiff <= 0 Then Exit Do
            For i = 2 To inlpars
              If ilpfwt(i) < ilpfmips(i) Then ilpfwt(i) = ilpfwt(i) + 0.01 : idiff = idiff - 0.01
              If idiff <= 0 Then Exit For
            Next
          Loop
        End If
      Next
      '   adjust shares for unused
      ifshrlp = 0
      For j = 2 To inlpars
        If ilpfwt(j) < ilpfmips(j) Then
          ifshrlp = ifshrlp + ilpfwt(j)
        Else
          ifshrlp = ifshrlp + ilpfmips(j)
        End If
      Next
      ifshrmod = 1 - ifshrlp

      If hypthr = "N" Then GoTo iyy00

      If FTIME = 0 Then GoTo iiZYY

      FLOGCPU = 0
      For j = 1 To incpu
        FLOGCPU = FLOGCPU + ifcput(j)
      Next

      Dim qq As Double = FLOGCPU / (iNLCPU(1) * FTIME)
      Dim ii As Integer = CInt(Int(qq) + 1)
      If qq > 0.85 Then ii = ii + 1
      If ii > iNLCPU(1) Then ii = iNLCPU(1)
      iNLCPUx = ii
iiZYY:
iyy00:
      iFSHRMT = iNWTS(1) / iFSHRMT
      If ifshrmod < iFSHRMT Then ifshrmod = iFSHRMT
      iNUMLINTA = CInt(0.01 / FINTER)

      iLASSIGN = 0

      If iNLCPU(1) <= 0 Then
        iFLOGPCPU = 0
      Else
        iFLOGPCPU = (ifshrmod * incpu) / iNLCPUx
      End If

      iflogncpu = iFLOGPCPU
    End If

iBB:
  End Sub
  ''' <summary>
  ''' Sorts the prtyptr indexes ascending by the efprty values from the previous call. It then
  ''' recomputes efprty: values below 100 are kept; a value equal to the prior sorted entry copies
  ''' that entry's efprty; any other value becomes its hundreds part plus a random fraction of its
  ''' remainder. Example: 305 gives 300 + Rnd*5, and 300 gives 300 + Rnd*10.
  ''' </summary>
  Private Sub sortwkl(ByRef ngrp As Integer) ' Organize the Uniform Assignment Probabilities
    Dim i, j, jj, itemp, k As Integer
    ' First Sort The LPARs Based On Relative (i.e, the EMIPs are compared, not the Absolute Priorities)
    For i = 1 To nas : prtyptr(i) = i : Next i

    For i = 1 To nas - 1
      For j = i + 1 To nas
        If efprty(prtyptr(j)) < efprty(prtyptr(i)) Then
          itemp = prtyptr(j) : prtyptr(j) = prtyptr(i) : prtyptr(i) = itemp
        End If
      Next j
    Next i

    ' Find (relative) Priority Groups
    For i = 1 To nas
      If fprty(prtyptr(i)) < 100 Then
        efprty(prtyptr(i)) = fprty(prtyptr(i))
      ElseIf i > 1 And fprty(prtyptr(i)) = fprty(prtyptr(i - 1)) Then
        efprty(prtyptr(i)) = efprty(prtyptr(i - 1))
      Else
        itemp = Int(fprty(prtyptr(i)) / 100)
        k = fprty(prtyptr(i)) - itemp * 100
        If k = 0 Then k = 10
        efprty(prtyptr(i)) = itemp * 100 + Rnd() * k
      End If
    Next i
    ' Records runs of equal efprty as groups from NFIRST to NLAST. A single-member run is
    ' overwritten, so ngrp counts only runs of two or more. Example: efprty 1,2,2,3 gives one
    ' group, 2..3; when nas=1, ngrp=0.
    jj = 1
    i = 0
    NFIRST(1) = 1
    Do
      i = i + 1 : j = i + 1
      If j > nas Then Exit Do
      If efprty(prtyptr(j)) = efprty(prtyptr(i)) Then Continue Do
      NLAST(jj) = i
      If NLAST(jj) = NFIRST(jj) Then Else jj = jj + 1
      NFIRST(jj) = j
    Loop
    NLAST(jj) = i
    If NLAST(jj) = NFIRST(jj) Then jj = jj - 1
    ngrp = jj
  End Sub ' sortwkl
  ''' <summary>
  ''' When honoring is on, steers work so that the fraction sent to general CPs tracks ztogtarget.
  ''' Example: deczg=3 and decz=1 give 0.75; above a 0.5 target, the work goes to zAAP and the ratio
  ''' becomes 3/5 = 0.6.
  ''' </summary>
  Private Sub zorgselect(ByRef decsw As Integer, ByRef zneedhlp As Integer, ByRef zcpuavsw As Integer, ByRef j As Integer) ' 0 Means No zAAP, 1 Means zAAP
    If zaapsw = 0 Or zNLCPU1 <= 0 Then decsw = 0 : Exit Sub
    If zhonor = 0 Then decsw = 1 : Exit Sub
    If ratgz(j) > ztogtarget Then
      decsw = 1
      decz(j) += 1
    Else
      decsw = 0
      deczg(j) += 1
    End If
    ratgz(j) = deczg(j) / (deczg(j) + decz(j)) ' fraction on general CPs
  End Sub
  ''' <summary>
  ''' Mirrors zorgselect for zIIP, using the i-prefixed counters and target.
  ''' </summary>
  Private Sub iorgselect(ByRef decsw As Integer, ByRef ineedhlp As Integer, ByRef icpuavsw As Integer, ByRef j As Integer) ' 0 Means No zIIP, 1 Means zIIP
    If ziipsw = 0 Or iNLCPU1 <= 0 Then decsw = 0 : Exit Sub
    If ihonor = 0 Then decsw = 1 : Exit Sub
    If ratgi(j) > itogtarget Then
      decsw = 1
      deci(j) += 1
    Else
      decsw = 0
      decig(j) += 1
    End If
    ratgi(j) = decig(j) / (decig(j) + deci(j)) ' fraction on general CPs
  End Sub
  ''' <summary>
  ''' Draws one of 100 FDMY entries at random and scales it by FCORRECT(j,2) and FPATH(j). It adds
  ''' the raw amount to totpl before dividing by effective speed times FINTER, which gives a
  ''' duration in intervals.
  ''' </summary>
  Function newserv(ByRef j As Integer) As Double
    Dim ran As Double = FDMY(Int(Rnd() * 100) + 1)
    ran = ran * FCORRECT(j, 2) * FPATH(j)
    totnew(j) += 1
    totpl(j) += ran
    ran = ran / (FLOH * adjfmips * FINTER)
    Return ran
  End Function
  ''' <summary>
  ''' Same draw as newserv, but scaled and converted with zAAP factors and tallied in the z totals.
  ''' </summary>
  Function znewserv(ByRef j As Integer) As Double
    Dim ran As Double = FDMY(Int(Rnd() * 100) + 1)
    ran = ran * zfcorrect(j) * zfpath(j)
    ztotnew(j) += 1
    ztotpl(j) += ran
    ran = ran / (zfloh * adjzfmips * FINTER)
    Return ran
  End Function
  ''' <summary>
  ''' Same draw as newserv, but scaled and converted with zIIP factors and tallied in the i totals.
  ''' </summary>
  Function inewserv(ByRef j As Integer) As Double
    Dim ran As Double = FDMY(Int(Rnd() * 100) + 1)
    ran = ran * ifcorrect(j) * ifpath(j)
    itotnew(j) += 1
    itotpl(j) += ran
    ran = ran / (ifloh * adjifmips * FINTER)
    Return ran
  End Function
  ''' <summary>
  ''' Uses the same table draw, scaled by FCORRECT(j,1) and FK2(j). It keeps no tally and does no
  ''' speed conversion.
  ''' </summary>
  Function newarriv(ByRef j As Integer) As Double
    Dim ran As Double = FDMY(Int(Rnd() * 100) + 1)
    ran = ran * FCORRECT(j, 1) * FK2(j)
    Return ran
  End Function
End Module 'Simulator
