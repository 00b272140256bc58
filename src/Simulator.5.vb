' Loads the simulation file named by nam into the module's shared arrays and settings, choosing
' one of four parsers from the file's first line, then refreshes the input screens and the
' recent-file menu. Files without a version header, Version 01 and Version 02 files, and any file
' whose zIIP section fails to read are reopened for output and passed to writeout once parsed,
' while a complete Version 03 file is only closed. A missing zAAP or zIIP section falls back to a
' fixed single-partition setup copied from the general partition 1 values already read, so the
' general sections must always be read first. errsw is cleared on entry and set to 1 only by the
' errhand path.
Partial Module Simulator

    Public Sub readsim()
        ' Errors while opening the file or reading the general sections land in errhand; later
        ' sections install their own handlers, and each parser path switches handling off before
        ' it reaches readsimexit.
        On Error GoTo errhand
        errsw = 0
        Dim simfile%
        ' The same file number is reused for the reopen, for the output pass and for every later
        ' close.
        simfile = FreeFile()
        FileOpen(simfile, nam, OpenMode.Input)
        Dim version$, k%, li%, j%
        ' The first line is read whole so its first ten characters can be matched; in a versioned
        ' file the Input calls below continue from the second line.
        version = LineInput(simfile)
        ' Only Version 03 files hold the zAAP on zIIP flag; the older ones leave it off.
        zAAPonzIIP = 0
        If Left(version, 10) = "Version 01" Then
            GoTo fileversion01
        ElseIf Left(version, 10) = "Version 02" Then
            GoTo fileversion02
        ElseIf Left(version, 10) = "Version 03" Then
            GoTo fileversion03
        End If
        ' Pre-Version-01 Input
        FileClose(simfile)

        ' A file without a recognised version header starts directly with the title, so it is
        ' closed and reopened to read its first field again.
        FileOpen(simfile, nam, OpenMode.Input)
        Input(simfile, title)
        Input(simfile, cpu)
        Input(simfile, FTOTIM)
        Input(simfile, FINTER)
        Input(simfile, FRPINT)
        Input(simfile, fmips)
        Input(simfile, NCPU)
        Input(simfile, nas)
        Input(simfile, FPFSRV)
        Input(simfile, FESRV)
        Input(simfile, nlpars)
        ' FRPINTC holds FRPINT as a fraction of FINTER, for example 5 over 20 gives 0.25, so both
        ' must be read before this line.
        FRPINTC = FRPINT / FINTER
        ' Capping nas keeps every workload array index below within maxnas.
        If nas > maxnas Then nas = maxnas
        ' Titles are padded to exactly 60 characters, for example 45 characters gain 15 spaces;
        ' longer titles are kept as they are.
        If title = "" Then
            title = Space(60)
        ElseIf Len(title) < 60 Then
            title = title & Space(60 - Len(title))
        End If
        ' mlpars is at least 1, so a file with zero partitions still reads one partition record
        ' and fills slot 1, which the defaults later copy.
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        k = 1
        Do While k <= nas
            ' Each workload record is ten fields in this fixed order; a missing or mistyped field
            ' sends control to errhand.
            Input(simfile, wkl(k))
            Input(simfile, fprty(k)) ' FORTRAN SAYS POSS CHAR
            Input(simfile, FPATH(k))
            Input(simfile, FARRIV(k))
            Input(simfile, FIOR(k))
            Input(simfile, FPFR(k))
            Input(simfile, FIOSRV(k))
            Input(simfile, FERATE(k))
            Input(simfile, fterms(k))
            Input(simfile, MS(k))     ' FORTRAN SAYS POSS CHAR
            ' ftermx starts as a copy of the terminal count just read.
            ftermx(k) = fterms(k)
            ' Only this parser pads workload names to 8 characters, for example a 5-character name
            ' gains 3 spaces.
            wkl(k) = wkl(k) & Space(8 - Len(wkl(k)))
            k = k + 1
        Loop

        k = 1
        Do While k <= mlpars
            Input(simfile, NLCPU(k))
            Input(simfile, NWTS(k))
            Input(simfile, FLMIPS(k))
            ' This layout stores no partition names, so they are generated, for example "LPAR #3"
            ' for the third.
            lpname(k) = "LPAR #" & Trim(Str(k))
            k = k + 1
        Loop

        ' One overhead value follows all partition records.
        Input(simfile, FLPAROH)

        ' Here the capping switches form a separate block after the overhead, one per partition,
        ' while versioned files end each partition record with its own switch.
        k = 1
        Do While k <= mlpars
            Input(simfile, capsw(k))
            k = k + 1
        Loop
        ' From here a failed read means the file ends before the zAAP section; control resumes at
        ' readsimdefault1 instead of reporting an error.
        On Error GoTo readsimerror1
        ' *** Read in AAP parameters.
        Input(simfile, zaapsw)
        Input(simfile, ZCPU)
        Input(simfile, zfmips)
        Input(simfile, zncpu)
        Input(simfile, znlpars)
        Input(simfile, zcross)
        Input(simfile, zhonor)
        ' As with mlpars, at least one zAAP partition record is always read.
        zmlpars = znlpars
        If zmlpars = 0 Then zmlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, zfpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= zmlpars
            Input(simfile, zNLCPU(k))
            Input(simfile, zNWTS(k))
            Input(simfile, zFLMIPS(k))
            Input(simfile, zcapsw(k))
            zlpname(k) = "ZLPAR #" & Trim(Str(k))
            k = k + 1
        Loop
        Input(simfile, zFLPAROH)

        ' A full read jumps past both default blocks straight to the rewrite.
        GoTo readsimcontinue1

readsimerror1:
        ' Resume clears the error state so the default assignments and the file calls after them
        ' run normally.
        Resume readsimdefault1
readsimdefault1:
        ' The default zAAP setup is one partition mirroring general partition 1: its processor
        ' count, weight and capping switch, with a "Z" prefix cut to 8 characters, for example
        ' "ZLPAR #1".
        znlpars = 1
        zmlpars = 1
        zNLCPU(1) = NCPU
        zNWTS(1) = NWTS(1)
        zcapsw(1) = capsw(1)
        zlpname(1) = Left("Z" & lpname(1), 8)
        ZCPU = "2084-301"
        zfmips = 447.6
        zncpu = 1
        znlpars = 1
        zmlpars = 1
        zcross = 0
        zhonor = 0
        k = 1
        Do While k <= nas
            zfpath(k) = 0
            k = k + 1
        Loop
        ' The zAAP default ends with zaapsw cleared and every zfpath zero.
        zaapsw = 0
' Versioned files whose zIIP section fails resume here, so only the zIIP defaults are applied and
' the zAAP values already read are kept.
readsimdefault2:
        inlpars = 1
        imlpars = 1
        iNLCPU(1) = NCPU
        iNWTS(1) = NWTS(1)
        icapsw(1) = capsw(1)
        ' The name gains an "I" prefix and is cut to 8 characters, for example "LPAR #1" becomes
        ' "ILPAR #1".
        ilpname(1) = Left("I" & lpname(1), 8)
        ICPU = "2094-701"
        ifmips = 602
        incpu = 1
        inlpars = 1
        imlpars = 1
        ihonor = 0
        k = 1
        Do While k <= nas
            ifpath(k) = 0
            k = k + 1
        Loop
        iaapsw = 0
        ' hypthr becomes "N" on every path except a complete Version 03 read, which takes it from
        ' the file.
        hypthr = "N"

readsimcontinue1:
        ' Both default blocks fall through here; OpenMode.Output empties the file before writeout
        ' runs.
        On Error GoTo 0
        FileClose(simfile)
        FileOpen(simfile, nam, OpenMode.Output)
        writeout()
        ' readsimexit closes the file number again and refreshes the screens.
        GoTo readsimexit

' Version 01 differs from the headerless layout: each partition record starts with its name and
' ends with its capping switch, zAAP records carry names, and a zIIP section without an honor
' field follows.
fileversion01:
        Input(simfile, title)
        Input(simfile, cpu)
        Input(simfile, FTOTIM)
        Input(simfile, FINTER)
        Input(simfile, FRPINT)
        Input(simfile, fmips)
        Input(simfile, NCPU)
        Input(simfile, nas)
        Input(simfile, FPFSRV)
        Input(simfile, FESRV)
        Input(simfile, nlpars)
        FRPINTC = FRPINT / FINTER
        If nas > maxnas Then nas = maxnas
        If title = "" Then
            title = Space(60)
        ElseIf Len(title) < 60 Then
            title = title & Space(60 - Len(title))
        End If
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        k = 1
        Do While k <= nas
            ' Workload names are taken as stored, without padding.
            Input(simfile, wkl(k))
            Input(simfile, fprty(k)) ' FORTRAN SAYS POSS CHAR
            Input(simfile, FPATH(k))
            Input(simfile, FARRIV(k))
            Input(simfile, FIOR(k))
            Input(simfile, FPFR(k))
            Input(simfile, FIOSRV(k))
            Input(simfile, FERATE(k))
            Input(simfile, fterms(k))
            Input(simfile, MS(k))     ' FORTRAN SAYS POSS CHAR
            ftermx(k) = fterms(k)
            k = k + 1
        Loop

        k = 1
        Do While k <= mlpars
            Input(simfile, lpname(k))
            Input(simfile, NLCPU(k))
            Input(simfile, NWTS(k))
            Input(simfile, FLMIPS(k))
            Input(simfile, capsw(k))
            k = k + 1
        Loop

        Input(simfile, FLPAROH)

        ' *** Read in AAP parameters.
        Input(simfile, zaapsw)
        Input(simfile, ZCPU)
        Input(simfile, zfmips)
        Input(simfile, zncpu)
        Input(simfile, znlpars)
        Input(simfile, zcross)
        Input(simfile, zhonor)
        zmlpars = znlpars
        If zmlpars = 0 Then zmlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, zfpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= zmlpars
            Input(simfile, zlpname(k))
            Input(simfile, zNLCPU(k))
            Input(simfile, zNWTS(k))
            Input(simfile, zFLMIPS(k))
            Input(simfile, zcapsw(k))
            k = k + 1
        Loop
        Input(simfile, zFLPAROH)

        ' A file that ends before or inside the zIIP section resumes at readsimdefault2, which
        ' fills the zIIP defaults and then rewrites the file.
        On Error GoTo readsimerror
        Input(simfile, ziipsw)
        Input(simfile, ICPU)
        Input(simfile, ifmips)
        Input(simfile, incpu)
        Input(simfile, inlpars)
        ' Version 01 has no honor field, so a full read leaves ihonor at 1, while the default path
        ' sets it to 0.
        ihonor = 1
        imlpars = inlpars
        If imlpars = 0 Then imlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, ifpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= imlpars
            Input(simfile, ilpname(k))
            Input(simfile, iNLCPU(k))
            Input(simfile, iNWTS(k))
            Input(simfile, iFLMIPS(k))
            Input(simfile, icapsw(k))
            k = k + 1
        Loop
        Input(simfile, iFLPAROH)
        hypthr = "N"
        On Error GoTo 0
        FileClose(simfile)
        FileOpen(simfile, nam, OpenMode.Output)
        writeout()
        GoTo readsimexit

' Version 02 matches Version 01 but stores the zIIP honor value after the partition count.
fileversion02:
        Input(simfile, title)
        Input(simfile, cpu)
        Input(simfile, FTOTIM)
        Input(simfile, FINTER)
        Input(simfile, FRPINT)
        Input(simfile, fmips)
        Input(simfile, NCPU)
        Input(simfile, nas)
        Input(simfile, FPFSRV)
        Input(simfile, FESRV)
        Input(simfile, nlpars)
        FRPINTC = FRPINT / FINTER
        If nas > maxnas Then nas = maxnas
        If title = "" Then
            title = Space(60)
        ElseIf Len(title) < 60 Then
            title = title & Space(60 - Len(title))
        End If
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, wkl(k))
            Input(simfile, fprty(k)) ' FORTRAN SAYS POSS CHAR
            Input(simfile, FPATH(k))
            Input(simfile, FARRIV(k))
            Input(simfile, FIOR(k))
            Input(simfile, FPFR(k))
            Input(simfile, FIOSRV(k))
            Input(simfile, FERATE(k))
            Input(simfile, fterms(k))
            Input(simfile, MS(k))     ' FORTRAN SAYS POSS CHAR
            ftermx(k) = fterms(k)
            k = k + 1
        Loop

        k = 1
        Do While k <= mlpars
            Input(simfile, lpname(k))
            Input(simfile, NLCPU(k))
            Input(simfile, NWTS(k))
            Input(simfile, FLMIPS(k))
            Input(simfile, capsw(k))
            k = k + 1
        Loop

        Input(simfile, FLPAROH)

        ' *** Read in AAP parameters.
        Input(simfile, zaapsw)
        Input(simfile, ZCPU)
        Input(simfile, zfmips)
        Input(simfile, zncpu)
        Input(simfile, znlpars)
        Input(simfile, zcross)
        Input(simfile, zhonor)
        zmlpars = znlpars
        If zmlpars = 0 Then zmlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, zfpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= zmlpars
            Input(simfile, zlpname(k))
            Input(simfile, zNLCPU(k))
            Input(simfile, zNWTS(k))
            Input(simfile, zFLMIPS(k))
            Input(simfile, zcapsw(k))
            k = k + 1
        Loop
        Input(simfile, zFLPAROH)

        On Error GoTo readsimerror
        Input(simfile, ziipsw)
        Input(simfile, ICPU)
        Input(simfile, ifmips)
        Input(simfile, incpu)
        Input(simfile, inlpars)
        ' The preset 1 is overwritten by the next read; if that read fails the default block sets
        ' ihonor to 0, so the preset never survives.
        ihonor = 1
        Input(simfile, ihonor)
        imlpars = inlpars
        If imlpars = 0 Then imlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, ifpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= imlpars
            Input(simfile, ilpname(k))

            Input(simfile, iNLCPU(k))
            Input(simfile, iNWTS(k))
            Input(simfile, iFLMIPS(k))
            Input(simfile, icapsw(k))
            k = k + 1
        Loop
        Input(simfile, iFLPAROH)
        hypthr = "N"
        On Error GoTo 0
        FileClose(simfile)
        FileOpen(simfile, nam, OpenMode.Output)
        writeout()
        GoTo readsimexit

' Version 03 adds hypthr after the zIIP overhead and an optional final zAAP-on-zIIP flag; a
' complete read of this layout does not rewrite the file.
fileversion03:
        Input(simfile, title)
        Input(simfile, cpu)
        Input(simfile, FTOTIM)
        Input(simfile, FINTER)
        Input(simfile, FRPINT)
        Input(simfile, fmips)
        Input(simfile, NCPU)
        Input(simfile, nas)
        Input(simfile, FPFSRV)
        Input(simfile, FESRV)
        Input(simfile, nlpars)
        FRPINTC = FRPINT / FINTER
        If nas > maxnas Then nas = maxnas
        If title = "" Then
            title = Space(60)
        ElseIf Len(title) < 60 Then
            title = title & Space(60 - Len(title))
        End If
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, wkl(k))
            Input(simfile, fprty(k)) ' FORTRAN SAYS POSS CHAR
            Input(simfile, FPATH(k))
            Input(simfile, FARRIV(k))
            Input(simfile, FIOR(k))
            Input(simfile, FPFR(k))
            Input(simfile, FIOSRV(k))
            Input(simfile, FERATE(k))
            Input(simfile, fterms(k))
            Input(simfile, MS(k))     ' FORTRAN SAYS POSS CHAR
            ftermx(k) = fterms(k)
            k = k + 1
        Loop

        k = 1
        Do While k <= mlpars
            Input(simfile, lpname(k))
            Input(simfile, NLCPU(k))
            Input(simfile, NWTS(k))
            Input(simfile, FLMIPS(k))
            Input(simfile, capsw(k))
            k = k + 1
        Loop

        Input(simfile, FLPAROH)

        ' *** Read in AAP parameters.
        Input(simfile, zaapsw)
        Input(simfile, ZCPU)
        Input(simfile, zfmips)
        Input(simfile, zncpu)
        Input(simfile, znlpars)
        Input(simfile, zcross)
        Input(simfile, zhonor)
        zmlpars = znlpars
        If zmlpars = 0 Then zmlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, zfpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= zmlpars
            Input(simfile, zlpname(k))
            Input(simfile, zNLCPU(k))
            Input(simfile, zNWTS(k))
            Input(simfile, zFLMIPS(k))
            Input(simfile, zcapsw(k))
            k = k + 1
        Loop
        Input(simfile, zFLPAROH)

        On Error GoTo readsimerror
        Input(simfile, ziipsw)
        Input(simfile, ICPU)
        Input(simfile, ifmips)
        Input(simfile, incpu)
        Input(simfile, inlpars)
        ihonor = 1
        Input(simfile, ihonor)
        imlpars = inlpars
        If imlpars = 0 Then imlpars = 1
        k = 1
        Do While k <= nas
            Input(simfile, ifpath(k))
            k = k + 1
        Loop
        k = 1
        Do While k <= imlpars
            Input(simfile, ilpname(k))
            Input(simfile, iNLCPU(k))
            Input(simfile, iNWTS(k))
            Input(simfile, iFLMIPS(k))
            Input(simfile, icapsw(k))
            k = k + 1
        Loop
        Input(simfile, iFLPAROH)
        Input(simfile, hypthr)
        zAAPonzIIP = 0
        ' The trailing flag may be absent: a failed read jumps straight to readsimclose3 with the
        ' flag still 0.
        On Error GoTo readsimclose3
        Input(simfile, zAAPonzIIP)
readsimclose3:
        On Error GoTo 0
        ' No writeout call on this path, so the file on disk is left unchanged.
        FileClose(simfile)
        GoTo readsimexit

' Shared by the Version 01, 02 and 03 parsers for failures in the zIIP section.
readsimerror:
        Resume readsimdefault2

readsimexit:

        ' The selected workload row is repainted with fixed colours; indices above 19 drop by 20,
        ' for example 23 repaints row 3.
        If wklselected > 0 Then
            k = wklselected
            If k > 19 Then k = k - 20
            screen2s_Form.wklname(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.wklname(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.prty(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.prty(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.plnth(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.plnth(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.arriv(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.arriv(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.iorate(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.iorate(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.pfrate(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.pfrate(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.dskrate(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.dskrate(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.erate(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.erate(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.numterm(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.numterm(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen2s_Form.type(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen2s_Form.type(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
        End If
        ' The selected partition row is reduced modulo 15, for example 17 repaints row 2 and 15
        ' repaints row 0.
        If lpselected > 0 Then
            k = lpselected
            k = k Mod 15
            screen3s_Form.lpnm(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen3s_Form.lpnm(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen3s_Form.LCPUNUM(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen3s_Form.LCPUNUM(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen3s_Form.lpwt(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen3s_Form.lpwt(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            screen3s_Form.LPMIPS(k).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
            screen3s_Form.LPMIPS(k).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
        End If
        On Error GoTo 0
        FileClose(simfile)
        ' Both selections are cleared so the repaint above is not repeated on the next load.
        wklselected = -1
        lpselected = -1
        ' The screens are refilled from the newly loaded values; sfillscr2 and sfillscr3 each get
        ' li set to 1.
        sfillscr1()
        li = 1
        sfillscr2(li)
        li = 1
        sfillscr3(li)

        sfillzpscr()
        sfillipscr()
        ' CHGSW is cleared once the load completes.
        CHGSW = 0
        ' With opfswi at 1 the recent-file menu is left untouched.
        If opfswi = 1 Then Exit Sub
        ' The default file gets a full path under the application directory so its menu entry
        ' compares equal on later loads.
        If nam = "default.sim" Then
            nam = My.Application.Info.DirectoryPath & "\" & nam
        End If
        k = 1
        ' A name already among the first opfcount entries leaves the menu order unchanged.
        Do While k <= opfcount
            If mdistart.mnfname(k - 1).Text = nam Then
                Exit Sub
            End If
            k = k + 1
        Loop
        ' The count stops at 4, matching the four entries mnfname(0) to mnfname(3).
        opfcount = opfcount + 1
        If opfcount > 4 Then opfcount = 4
        ' Entries shift down one place, so the oldest in slot 3 is dropped and slot 0 is free for
        ' the new name.
        j = 3
        Do While j >= 1
            mdistart.mnfname(j).Text = mdistart.mnfname(j - 1).Text
            j = j - 1
        Loop
        mdistart.mnfname(0).Text = nam
        mdistart.mnfname(0).Visible = True
        mdistart.mnfname(0).Checked = True
        ' Only the new entry stays checked; with opfcount now 3, entries 1 and 2 are shown and
        ' entry 3 is hidden.
        j = 1
        Do While j <= 3
            mdistart.mnfname(j).Checked = False
            If j + 1 <= opfcount Then
                mdistart.mnfname(j).Visible = True
            Else
                mdistart.mnfname(j).Visible = False
            End If
            j = j + 1
        Loop
        Exit Sub
' Reached when the open or a general-section read fails; two message boxes show the error, then
' Resume errclose clears it.
errhand:
        Beep()
        MsgBox(ErrorToString(Err().Number), , "ERROR OPENING <" & nam & ">")
        MsgBox(ErrorToString(Err().Number), , Err().Description)
        Resume errclose
errclose:
        FileClose(simfile)
        ' errsw 1 tells the caller the load failed; the screens and the recent-file menu are not
        ' touched on this path.
        errsw = 1
        On Error GoTo 0
    End Sub
End Module
