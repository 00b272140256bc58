' Runs a wizard that builds and simulates a set of models for one or more input images on each
' target processor listed in the cputablwiz tables. After checking the run settings, it gets LPAR
' lists either from zCPbr (when miValid is set and ans is vbYes) or by running each image as a
' base model and collecting its overhead. For each target processor it shows the LPAR dialogs and
' writes one base .SIM file per image. It then steps through processor, growth rate and interval,
' writing grown copies and re-running them until busy figures across images agree within the
' Maximum Miss Busy %. Control moves by labels, and data passes almost entirely through shared
' globals that are set before each openit, smnurun or writeout call.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class mirunwiz1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each validation failure, Cancel or No answer leaves through Exit Sub at that point, so
    ''' shared globals already set earlier in the click (such as incfgnam, mrunsw or the LPAR lists)
    ''' keep the values they had reached.
    ''' </summary>
    Private Sub run_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Run.Click

        ' Per-image busy and overhead results are indexed by image number, and the arrays are
        ' sized 0 to 10. Because they are Static, they keep their values across clicks, and slots
        ' past the current numimages can still hold figures from an earlier run.
        Static guseoh2(10), gdmbsy(10), gzuseoh2(10), gzdmbsy(10), giuseoh2(10), gidmbsy(10) As Double
        Static gdtmips(10), gcpuoh2(10), gzdtmips(10), gzcpuoh2(10), gidtmips(10), giipoh2(10) As Double
        ' Lists of LPAR names already chosen for the general, z and i sides. The first numimages
        ' slots hold each image's own LPAR, and dialog picks are appended after them; ndx is
        ' handed to incllpar as selectedLpars.
        Static ndx(60), zndx(60), indx(60) As String

        Dim errans, maxans, ascv As Integer
        Dim cpuname As String
        Dim A, baseimg As Integer
        Dim maxbsy As Double
        Dim I As Integer
        Dim imaxbsy, iminbsy As Double
        Dim inumsel As Integer
        Dim icpudesc(8) As String
        Dim icpuspeed(8) As Double
        Dim ilpcnt As Integer
        Dim ibaseoh As Double
        Dim P, Q, growidx, cpuidx, intvidx As Integer
        Dim minbsy As Double
        Dim K As Integer
        Dim maxmissv, growmult As Double
        Dim zcpusw(8) As Integer
        Dim icpusw(8) As Integer
        Dim ngrowthForm As ngrowth
        Dim lpmult As Double
        Dim J, passno, N, cpux As Integer
        Dim wizmsg, prtdir As String
        Dim contans, skipfirst As Integer
        Dim hiper, tmpcap As String
        Dim tmplcpu, tmpmips As Double
        Dim tmpstr As String
        Dim tmpwt As Integer
        Dim ifirstlp, firstlp As String
        Dim sum2, baseoh As Double
        Dim svcpu As String
        Dim svfmips As Double
        Dim svicpu As String
        Dim svifmips As Double
        Dim svincpu, svncpu, svnlpars, svzaapsw As Integer
        Dim svzcpu As String
        Dim svzfmips As Double
        Dim svziipsw, svzncpu As Integer
        Dim zfirstlp As String
        Dim adjmips As Double
        Dim nxt, runtime, numintv As Integer
        Dim growstr As String
        Dim zmaxbsy, zminbsy As Double
        Dim znumsel As Integer
        Dim zcpudesc(8) As String
        Dim zcpuspeed(8) As Double
        Dim zlpcnt As Integer
        Dim sumz2, zbaseoh, sumi2 As Double
        Dim anyzaapwiz, anyziipwiz As Boolean
        Dim incllparForm As incllpar
        Dim zfound As Boolean
        Dim zp As Integer
        Dim ifound As Boolean
        Dim ip As Integer
        Dim imilparForm As imilpar
        Dim milparForm As milpar
        Dim zmilparForm As zmilpar
        Dim lpfound As Boolean

        wizmsg = ""
        My.Forms.cputablwiz.Visible = False
        My.Forms.zcputablwiz.Visible = False
        My.Forms.icputablwiz.Visible = False

        ' The accepted range is 10 to 10,000 inclusive, so for example 5 or 20000 stops the run
        ' with a message.
        runtime = CInt(wruntime.Text)
        If runtime < 10 Or runtime > 10000 Then
            MsgBox("Model Run Time must be between 10 and 10,000..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        maxmissv = CDbl(maxmiss.Text)
        If maxmissv < 1 Or maxmissv > 100 Then
            MsgBox("Maximum Miss Busy % must be between 1 and 100..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        ' Growth-rate input passes three checks in turn: IsNumeric, then the code of the first
        ' non-blank character, then the 0 to 12 range after conversion.
        If Not IsNumeric(numgr.Text) Then
            MsgBox("# of Growth Rates must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        ' Text whose first non-blank character has a code outside 48 to 60 is rejected before
        ' CInt, so input with a leading sign such as "-2" fails here.
        ascv = Asc(Trim(numgr.Text))
        If ascv < 48 Or ascv > 60 Then
            MsgBox("# of Growth Rates must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        ' CInt rounds fractional text, so "3.5" passes the checks above and becomes 4.
        numgrowv = CInt(numgr.Text)
        If numgrowv < 0 Or numgrowv > 12 Then
            MsgBox("# of Growth Rates must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        If Not IsNumeric(numyr.Text) Then
            MsgBox("Number Of Intervals must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        ascv = Asc(Trim(numyr.Text))
        If ascv < 48 Or ascv > 60 Then
            MsgBox("Number Of Intervals must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        numintv = CInt(numyr.Text)
        If numintv < 0 Or numintv > 12 Then
            MsgBox("Number Of Intervals must be between 0 and 12..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
            Exit Sub
        End If
        ' A growth rate with no intervals, or intervals with no growth rate, is allowed but first
        ' needs confirmation.
        If numgrowv > 0 And numintv = 0 Then
            contans = MsgBox("You selected at least 1 Growth Rate but 0 Time Intervals, Continue Processing?", MsgBoxStyle.YesNo, "??")
            ' Only a No answer stops the run.
            If contans = vbNo Then
                Exit Sub
            End If
        End If
        If numgrowv = 0 And numintv > 0 Then
            contans = MsgBox("You selected at least 1 Time Interval but 0 Growth Rates, Continue Processing?", MsgBoxStyle.YesNo, "??")
            If contans = vbNo Then
                Exit Sub
            End If
        End If

        ' Each image name is normalised by nameconv into incfgnam(1..numimages). On errsw = 1, nam
        ' is restored from namsave and the run stops.
        For baseimg = 1 To numimages
            nam = inpimage(baseimg - 1).Text
            nameconv(errsw)
            If errsw = 1 Then
                MsgBox("Bad File Name for Input Image #" & Str(baseimg), MsgBoxStyle.OkOnly, "Error")
                nam = namsave
                Exit Sub
            End If
            incfgnam(baseimg) = nam
        Next baseimg

        ' The progress form is created once and reused; later steps Show and Hide this same
        ' instance.
        If IsNothing(srunfrm2_Form) Then
            srunfrm2_Form = New Srunfrm2
        End If

        ' Picks where the LPAR definitions come from. The zfindex path copies them from zCPbr,
        ' using its validity flag and the shared ans. The aarespec path builds them by running
        ' each image as a base model.
        If Not IsNothing(zCPbr) AndAlso zCPbr.miValid And ans = vbYes Then
            GoTo zfindex
        Else
            GoTo aarespec
        End If
' Reached only from the per-processor loop, when an LPAR name from zCPbr has no matching entry in
' milpname.
cp3kerr:
        errans = MsgBox("Error occured while reading CP3K control file", MsgBoxStyle.OkOnly, "Error!")
        Exit Sub
zfindex:
        ' Sets up the switches for the first 8 table rows: row I-1 of each 0-based wizard table
        ' maps to 1-based slot I, and it is on when its option is "Y".
        For I = 1 To 8
            If zcputablwiz_option(I - 1) <> "Y" Then
                zcpusw(I) = 0
            Else
                zcpusw(I) = 1
                zcpudesc(I) = zcputablwiz_cpudescr(I - 1)
            End If
            If icputablwiz_option(I - 1) <> "Y" Then
                icpusw(I) = 0
            Else
                icpusw(I) = 1
                icpudesc(I) = icputablwiz_cpudescr(I - 1)
            End If
        Next I

        ' Takes the general, zAAP and zIIP LPAR names and counts from the first zCPbr
        ' configuration (index 0) and stores them in the 1-based m*pname lists.
        totlpars = zCPbr.mi_numberOfCPLpars(0)
        mlpars = totlpars
        For I = 1 To totlpars
            milpname(I) = zCPbr.mi_cpLparName(0)(I - 1)
        Next I
        zlpcnt = zCPbr.mi_numberOfZaapLpars(0)
        zmlpars = zlpcnt
        For I = 1 To zlpcnt
            zmilpname(I) = zCPbr.mi_zaapLparName(0)(I - 1)
        Next I
        ilpcnt = zCPbr.mi_numberOfZiipLpars(0)
        imlpars = ilpcnt
        For I = 1 To ilpcnt
            imilpname(I) = zCPbr.mi_ziipLparName(0)(I - 1)
        Next I

        ' Opens each image only to capture its zhonor and ihonor flags into dlpzhonor and
        ' dlpihonor.
        mrunsw = 1
        For baseimg = 1 To numimages
            nam = incfgnam(baseimg)
            openit()
            dlpzhonor(baseimg) = zhonor
            dlpihonor(baseimg) = ihonor
        Next baseimg

        GoTo aabbrespec

' Builds the LPAR lists from the images themselves. The overhead totals start at zero because they
' only add up the extra LPARs picked below.
aarespec:
        baseoh = 0
        zbaseoh = 0
        ibaseoh = 0

        For baseimg = 1 To numimages
            nam = inpimage(baseimg - 1).Text
            nameconv(errsw)
            If errsw = 1 Then
                MsgBox("Bad File Name for Input Image #" & Str(baseimg), MsgBoxStyle.OkOnly, "Error")
                nam = namsave
                Exit Sub
            End If
            incfgnam(baseimg) = nam
        Next baseimg

        ' The base models use the first row of the general-processor table as their target.
        targcpu = cputablwiz_cpudescr(0)
        targmips = CDbl(cputablwiz_cpuspeed(0))
        targnumcpu = CInt(cputablwiz_numcpus(0))

        ' Selected zAAP and zIIP rows load their description, speed and CPU count. Rows that are
        ' not selected get speed 0.
        For I = 1 To 8
            If zcputablwiz_option(I - 1) <> "Y" Then
                zcpuspeed(I) = 0
            Else
                zcpudesc(I) = zcputablwiz_cpudescr(I - 1)
                zcpuspeed(I) = CDbl(zcputablwiz_cpuspeed(I - 1))
                ZTARGNUMCPU(I) = CInt(zcputablwiz_numcpus(I - 1))
            End If
            If icputablwiz_option(I - 1) <> "Y" Then
                icpuspeed(I) = 0
            Else
                icpudesc(I) = icputablwiz_cpudescr(I - 1)
                icpuspeed(I) = CDbl(icputablwiz_cpuspeed(I - 1))
                iTARGNUMCPU(I) = CInt(icputablwiz_numcpus(I - 1))
            End If
        Next I

        ' Each image contributes exactly one LPAR of its own, so all counts start at numimages and
        ' extra picks are appended after that slot.
        totlpars = numimages
        zlpcnt = numimages
        ilpcnt = numimages

        baseoh = 0
        zbaseoh = 0
        ibaseoh = 0

        numsel = numimages
        znumsel = numimages
        inumsel = numimages

        ' After openit, lpname(1) is read as that image's own LPAR name, which seeds the
        ' selected-name lists before any dialog is shown.
        For baseimg = 1 To numimages
            nam = incfgnam(baseimg)
            openit()
            ndx(baseimg) = lpname(1)
            zndx(baseimg) = lpname(1)
            indx(baseimg) = lpname(1)
        Next baseimg

        For baseimg = 1 To numimages
            nam = incfgnam(baseimg)
            openit()
            milpname(baseimg) = lpname(1)
            zmilpname(baseimg) = lpname(1)
            imilpname(baseimg) = lpname(1)
            dlpzhonor(baseimg) = zhonor
            dlpihonor(baseimg) = ihonor

            ' The base model for each image is run with a time of 50, kept in both FTOTIM and the
            ' screen field.
            FTOTIM = 50
            screen1s_Form.TOTIME.Text = "50"

            ' The dialog lists the opened image's LPARs, with the names already chosen passed in,
            ' so the user can tick extra LPARs to carry into the combined model.
            incllparForm = New incllpar
            incllparForm.selectedLpars = ndx
            incllparForm.numLpars = mlpars
            incllparForm.allLpars = lpname
            incllparForm.imageName = CStr(baseimg)
            incllparForm.procTypeText = "General Purpose CPs"
            incllparForm.sizeIt()
            incllparForm.ShowDialog()

            ' J starts at 2 because entry 1 is the image's own LPAR. A ticked box converts to -1.
            ' Each tick appends the LPAR to milpname and mimips and adds its FLMIPS to baseoh. For
            ' example, with 2 images and 2 ticks on image 1, totlpars goes from 2 to 4.
            For J = 2 To mlpars
                ans = CInt(incllparForm.Option1(J - 1).Checked)
                If ans = -1 Then
                    totlpars = totlpars + 1
                    baseoh = baseoh + FLMIPS(J)
                    milpname(totlpars) = lpname(J)
                    mimips(totlpars) = FLMIPS(J)
                    numsel = numsel + 1
                    ndx(numsel) = lpname(J)
                    ' At 60 LPARs, Yes jumps to skpbsin and skips the zAAP and zIIP matching for
                    ' this image; No ends the run.
                    If totlpars = 60 Then
                        maxans = MsgBox("Maximum # of LPARs are defined (max=60), Continue?", MsgBoxStyle.YesNo, "Max LPARs")
                        If maxans = vbYes Then
                            GoTo skpbsin
                        End If
                        Exit Sub
                    End If
                End If
            Next J

            anyzaapwiz = False
            anyziipwiz = False
            ' Recomputes the switches for every table row, noting whether any zAAP or zIIP row is
            ' selected at all.
            For I = 1 To cputablwiz_number
                If zcputablwiz_option(I - 1) <> "Y" Then
                    zcpusw(I) = 0
                Else
                    zcpusw(I) = 1
                    anyzaapwiz = True
                End If
                If icputablwiz_option(I - 1) <> "Y" Then
                    icpusw(I) = 0
                Else
                    icpusw(I) = 1
                    anyziipwiz = True
                End If
            Next I

            ' A zAAP LPAR of the image is carried over only when the same name is already in the
            ' general list. The inner loop finds its slot zp, and if there is none, zp ends at
            ' zlpcnt + 1 and the entry is appended; for example, zlpcnt = 2 with no match gives zp
            ' = 3 and zlpcnt = 3.
            For J = 2 To zmlpars
                zfound = False
                For P = 1 To totlpars
                    If milpname(P) = zlpname(J) Then
                        zfound = True
                        Exit For
                    End If
                Next P
                If zfound Then
                    For zp = 1 To zlpcnt
                        If zmilpname(zp) = zlpname(J) Then
                            Exit For
                        End If
                    Next zp
                    If zp > zlpcnt Then
                        zlpcnt = zp
                    End If
                    zmilpname(zp) = zlpname(J)
                    zmimips(zp) = zFLMIPS(J)
                    zbaseoh = zbaseoh + zFLMIPS(J)
                    znumsel = znumsel + 1
                    zndx(znumsel) = zlpname(J)
                    ' Here Yes leaves only the zAAP loop, so the zIIP matching below still runs
                    ' for this image.
                    If zlpcnt = 60 Then
                        maxans = MsgBox("Maximum # of LPARs are defined (max=60), Continue?", MsgBoxStyle.YesNo, "Max LPARs")
                        If maxans = vbYes Then
                            Exit For
                        End If
                        Exit Sub
                    End If
                End If
            Next J

            ' zIIP LPARs follow the same matching and append rule as zAAP, but only when some zIIP
            ' row is selected.
            If anyziipwiz Then
                For J = 2 To imlpars
                    ifound = False
                    For P = 1 To totlpars
                        If milpname(P) = ilpname(J) Then
                            ifound = True
                            Exit For
                        End If
                    Next P
                    If ifound Then
                        For ip = 1 To ilpcnt
                            If imilpname(ip) = ilpname(J) Then
                                Exit For
                            End If
                        Next ip
                        If ip > ilpcnt Then
                            ilpcnt = ip
                        End If
                        imilpname(ip) = ilpname(J)
                        ibaseoh = ibaseoh + iFLMIPS(J)
                        imimips(ip) = iFLMIPS(J)
                        inumsel = inumsel + 1
                        indx(inumsel) = ilpname(J)
                        If ilpcnt = 60 Then
                            maxans = MsgBox("Maximum # of LPARs are defined (max=60), Continue?", MsgBoxStyle.YesNo, "Max LPARs")
                            If maxans = vbYes Then
                                Exit For
                            End If
                            Exit Sub
                        End If
                    End If
                Next J
            End If
skpbsin:
            My.Forms.incllpar.Close()
            cswi = 0
            mrunsw = 1
            smnurun()           ' GO RUN THE BASE MODEL FOR BASE CP FROM BEGIN TO END
            If mstop = 1 Then
                Exit Sub
            End If
            ' The busy routines store results in slot baseimg, and dmbsy and dtmips are saved
            ' beside them. When a side is off, its slots are zeroed so the sums below treat it as
            ' zero.
            gcalcbsy(gcpuoh2, guseoh2, baseimg)
            gdmbsy(baseimg) = dmbsy
            gdtmips(baseimg) = dtmips
            If zaapsw = 1 Then
                zcalcbsy(gzcpuoh2, gzuseoh2, baseimg)
            Else
                gzcpuoh2(baseimg) = 0
                gzuseoh2(baseimg) = 0
            End If
            If ziipsw = 1 Then
                Icalcbsy(giipoh2, giuseoh2, baseimg)
            Else
                giipoh2(baseimg) = 0
                giuseoh2(baseimg) = 0
            End If
        Next baseimg

        ' Each count is incremented, and an "Other" LPAR with 0 MIPS is written only if the new
        ' count is below 59. For example, 58 becomes 59 with no name stored.
        totlpars = totlpars + 1
        If totlpars < 59 Then
            milpname(totlpars) = "Other"
            mimips(totlpars) = 0.0#
        End If
        zlpcnt = zlpcnt + 1
        If zlpcnt < 59 Then
            zmilpname(zlpcnt) = "Other"
            zmimips(zlpcnt) = 0.0#
        End If
        ilpcnt = ilpcnt + 1
        If ilpcnt < 59 Then
            imilpname(ilpcnt) = "Other"
            imimips(ilpcnt) = 0.0#
        End If

        ' Each total is every image's measured overhead plus the extra LPARs' MIPS, and it divides
        ' the weights below.
        sum2 = 0     'total mips available to other processors
        sumz2 = 0
        sumi2 = 0
        For I = 1 To numimages                    'number of images
            sum2 = sum2 + gcpuoh2(I)
            sumz2 = sumz2 + gzcpuoh2(I)
            sumi2 = sumi2 + giipoh2(I)
        Next I

        sum2 = sum2 + baseoh
        sumz2 = sumz2 + zbaseoh
        sumi2 = sumi2 + ibaseoh

        ' LPAR weights are percentages of sum2. For example, images with 300 and 100 and one extra
        ' of 100 give sum2 = 500 and weights 60, 20 and 20. Image rows use measured overhead, and
        ' extra rows use mimips.
        For I = 1 To numimages                    'number of images
            dlpname(I) = milpname(I)
            dlpwt(I) = gcpuoh2(I) * 100 / sum2
            dlpmips(I) = gcpuoh2(I)
            dlpcap(I) = "N"
        Next I
        For I = numimages + 1 To totlpars
            dlpname(I) = milpname(I)
            dlpwt(I) = mimips(I) * 100 / sum2
            dlpmips(I) = mimips(I)
            dlpcap(I) = "N"
        Next I
        mlpars = totlpars

        ' Every LPAR's logical CPU count defaults to the first row of its processor table.
        For K = 1 To totlpars
            dlcpu(K) = CDbl(cputablwiz_numcpus(0))
        Next K

        For K = 1 To zlpcnt
            zdlcpu(K) = CDbl(zcputablwiz_numcpus(0))
        Next K

        For K = 1 To ilpcnt
            idlcpu(K) = CDbl(icputablwiz_numcpus(0))
        Next K

' Both paths meet here, and lpname is reloaded from the combined milpname list before the growth
' dialog.
aabbrespec:
        startw = 1
        mlpars = totlpars

        For I = 1 To totlpars
            lpname(I) = milpname(I)
        Next I

        wizind = 2

        ' After the dialog closes, numgrowv is read again from numgr.Text and checked against 12
        ' and against numintv once more.
        ngrowthForm = New ngrowth
        ngrowthForm.growswV = 1
        ngrowthForm.numgrowthV = numgrowv
        ngrowthForm.sizeIt()
        ngrowthForm.ShowDialog()

        numgrowv = CInt(numgr.Text)
        If numgrowv > 12 Then
            MsgBox("Error! You cannot specify more than 12 Growth Rates.", MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End If
        ' A No answer at this stage also hides the progress form, clears its shown flag and shows
        ' this form again.
        If numgrowv > 0 And numintv = 0 Then
            contans = MsgBox("You selected at least 1 Growth Rate but 0 Time Intervals, Continue Processing?", MsgBoxStyle.YesNo, "??")
            If contans = vbNo Then
                srunfrm2_Form.Hide()
                flagRunSimFormShown = 0
                Me.Show()
                Exit Sub
            End If
        End If
        If numgrowv = 0 And numintv > 0 Then
            contans = MsgBox("You selected at least 1 Time Interval but 0 Growth Rates, Continue Processing?", MsgBoxStyle.YesNo, "??")
            If contans = vbNo Then
                srunfrm2_Form.Hide()
                flagRunSimFormShown = 0
                Me.Show()
                Exit Sub
            End If
        End If

        ' lpgrowth is indexed by LPAR and growth rate, and each rate used must lie between -500
        ' and 500 percent.
        For I = 1 To numgrowv
            For P = 1 To mlpars
                If lpgrowth(P, I) < -500 Or lpgrowth(P, I) > 500 Then
                    MsgBox("Model Growth % must be between -500 and 500..Press OK to Continue", MsgBoxStyle.OkOnly, "Value Error")
                    Exit Sub
                End If
            Next P
        Next I

        tmpstr = ""
        tmpcap = ""

        ' One pass per target processor row (0-based cpux). These globals become the processor
        ' written into every image's base file below.
        For cpux = 0 To cputablwiz_number - 1
            targcpu = cputablwiz_cpudescr(cpux)
            targmips = CDbl(cputablwiz_cpuspeed(cpux))
            targnumcpu = CInt(cputablwiz_numcpus(cpux))
            hiper = cputablwiz_hiper(cpux)

            ' On the zCPbr path, configuration cpux's general LPARs are copied into dlp* at the
            ' position of the same name in milpname, and any name without a match goes to cp3kerr.
            If zCPbr.miValid And ans = vbYes Then
                totlpars = zCPbr.mi_numberOfCPLpars(cpux)
                For I = 1 To totlpars
                    lpfound = False
                    For P = 1 To totlpars
                        If milpname(P) = zCPbr.mi_cpLparName(cpux)(I - 1) Then
                            dlpname(P) = zCPbr.mi_cpLparName(cpux)(I - 1)
                            dlcpu(P) = zCPbr.mi_cpLparLcp(cpux)(I - 1)
                            dlpwt(P) = zCPbr.mi_cpLparWeight(cpux)(I - 1)
                            dlpmips(P) = zCPbr.mi_cpLparMips(cpux)(I - 1)
                            dlpcap(P) = zCPbr.mi_cpLparCap(cpux)(I - 1)
                            lpfound = True
                        End If
                    Next P
                    If Not lpfound Then
                        GoTo cp3kerr
                    End If
                Next I

                ' zAAP LPARs are copied in zCPbr order, with a "Y" honor value stored as 1. Any
                ' zAAP LPAR turns on zcpusw for this processor.
                zlpcnt = zCPbr.mi_numberOfZaapLpars(cpux)
                zmlpars = zlpcnt
                For I = 1 To zlpcnt
                    zdlpname(I) = zCPbr.mi_zaapLparName(cpux)(I - 1)
                    zdlcpu(I) = zCPbr.mi_zaapLparLcp(cpux)(I - 1)
                    zdlpwt(I) = zCPbr.mi_zaaplparWeight(cpux)(I - 1)
                    zdlpmips(I) = zCPbr.mi_zaaplparMips(cpux)(I - 1)
                    zdlpcap(I) = zCPbr.mi_zaapLparCap(cpux)(I - 1)
                    If zCPbr.mi_zaapLparHp(cpux)(I - 1) = "Y" Then
                        dlpzhonor(I) = 1
                    Else
                        dlpzhonor(I) = 0
                    End If
                    zmilpname(I) = zdlpname(I)
                    zcpusw(cpux + 1) = 1
                Next I
                If zlpcnt > 0 And dlpname(1) <> zdlpname(1) Then
                    For I = 1 To zlpcnt
                        If dlpname(1) = zdlpname(I) Then
                            Exit For
                        End If
                    Next I
                    If I <= zlpcnt Then
                        tmpcap = zdlpcap(I)
                        tmplcpu = zdlcpu(I)
                        tmpwt = CInt(zdlpwt(I))
                        tmpmips = zdlpmips(I)
                        zdlpname(I) = zdlpname(1)
                        zdlpcap(I) = zdlpcap(1)
                        zdlcpu(I) = zdlcpu(1)
                        zdlpwt(I) = zdlpwt(1)
                        zdlpmips(I) = zdlpmips(1)
                        zdlpname(1) = dlpname(1)
                        zdlpcap(1) = tmpcap
                        zdlcpu(1) = tmplcpu
                        zdlpwt(1) = tmpwt
                        zdlpmips(1) = tmpmips
                        zmilpname(I) = zmilpname(1)
                        zmilpname(1) = dlpname(1)
                    End If
                End If

                ' zIIP LPARs follow the same copy-and-swap rule as the zAAP ones above.
                ilpcnt = zCPbr.mi_numberOfZiipLpars(cpux)
                imlpars = ilpcnt
                For I = 1 To ilpcnt
                    idlpname(I) = zCPbr.mi_ziipLparName(cpux)(I - 1)
                    idlcpu(I) = zCPbr.mi_ziipLparLcp(cpux)(I - 1)
                    idlpwt(I) = zCPbr.mi_ziipLparWeight(cpux)(I - 1)
                    idlpmips(I) = zCPbr.mi_ziipLparMips(cpux)(I - 1)
                    idlpcap(I) = zCPbr.mi_ziipLparCap(cpux)(I - 1)
                    If zCPbr.mi_ziipLparHp(cpux)(I - 1) = "Y" Then
                        dlpihonor(I) = 1
                    Else
                        dlpihonor(I) = 0
                    End If
                    imilpname(I) = idlpname(I)
                    icpusw(cpux + 1) = 1
                Next I
                If ilpcnt > 0 And dlpname(1) <> idlpname(1) Then
                    For I = 1 To ilpcnt
                        If dlpname(1) = idlpname(I) Then
                            Exit For
                        End If
                    Next I
                    If I <= ilpcnt Then
                        tmpcap = idlpcap(I)
                        tmplcpu = idlcpu(I)
                        tmpwt = CInt(idlpwt(I))
                        tmpmips = idlpmips(I)
                        idlpname(I) = idlpname(1)
                        idlpcap(I) = idlpcap(1)
                        idlcpu(I) = idlcpu(1)
                        idlpwt(I) = idlpwt(1)
                        idlpmips(I) = idlpmips(1)
                        idlpname(1) = dlpname(1)
                        idlpcap(1) = tmpcap
                        idlcpu(1) = tmplcpu
                        idlpwt(1) = tmpwt
                        idlpmips(1) = tmpmips
                        imilpname(I) = imilpname(1)
                        imilpname(1) = dlpname(1)
                    End If
                End If
                On Error GoTo 0
            End If
            On Error GoTo 0

            ' The dialog can set cancelsw to 1 to end the run. After it closes, totlpars takes
            ' whatever mlpars holds.
            cancelsw = 0
            milparForm = New milpar
            milparForm.sizeIt()
            milparForm.indexv = cpux + 1
            milparForm.showProcV = True
            milparForm.ShowDialog()
            If cancelsw = 1 Then
                Exit Sub
            End If
            totlpars = mlpars

            zcpudesc(cpux + 1) = zcputablwiz_cpudescr(cpux)
            zcpuspeed(cpux + 1) = CDbl(zcputablwiz_cpuspeed(cpux))
            ZTARGNUMCPU(cpux + 1) = CInt(zcputablwiz_numcpus(cpux))
            ' Without zCPbr data, zAAP weights come from the base overhead. A zero sumz2 becomes
            ' 1, so a processor with no zAAP overhead gets weights of 0 instead of a division by
            ' zero.
            If Not (zCPbr.miValid And ans = vbYes) Then
                If sumz2 = 0 Then
                    sumz2 = 1
                End If
                For I = 1 To numimages
                    zdlpwt(I) = gzcpuoh2(I) * 100 / sumz2
                Next I
                For I = numimages + 1 To zlpcnt
                    zdlpwt(I) = zmimips(I) * 100 / sumz2
                Next I
                zmlpars = zlpcnt
                For I = 1 To numimages
                    zdlpname(I) = zmilpname(I)
                    zdlpwt(I) = gzcpuoh2(I) * 100 / sumz2
                    zdlpmips(I) = gzcpuoh2(I)
                Next I
                For I = numimages + 1 To zlpcnt
                    zdlpname(I) = zmilpname(I)
                    zdlpwt(I) = zmimips(I) * 100 / sumz2
                    zdlpmips(I) = zmimips(I)
                Next I
            End If

            ' The zAAP dialog is shown only for processors with zAAP selected, and zlpcnt takes
            ' zmlpars from it afterwards.
            If zcpusw(cpux + 1) <> 0 Then
                zFLPAROH = CDbl("0")
                ZCPU = zcpudesc(cpux + 1)
                zfmips = zcpuspeed(cpux + 1)
                zncpu = ZTARGNUMCPU(cpux + 1)
                zmilparForm = New zmilpar
                zmilparForm.sizeIt()
                zmilparForm.indexv = cpux + 1
                zmilparForm.showProcV = True
                zmilparForm.ShowDialog()
                zlpcnt = zmlpars
            End If

            ' The zIIP weights follow the same rule as zAAP. The zAAPonzIIP flag for this row is
            ' passed into the dialog and read back after it closes.
            If icpusw(cpux + 1) <> 0 Then
                icpudesc(cpux + 1) = icputablwiz_cpudescr(cpux)
                icpuspeed(cpux + 1) = CDbl(icputablwiz_cpuspeed(cpux))
                iTARGNUMCPU(cpux + 1) = CInt(icputablwiz_numcpus(cpux))
                If Not (zCPbr.miValid And ans = vbYes) Then
                    If sumi2 = 0 Then
                        sumi2 = 1
                    End If
                    For I = 1 To numimages
                        idlpwt(I) = giipoh2(I) * 100 / sumi2
                    Next I
                    For I = numimages + 1 To ilpcnt
                        idlpwt(I) = imimips(I) * 100 / sumi2
                    Next I
                    imlpars = ilpcnt
                    For I = 1 To numimages
                        idlpname(I) = imilpname(I)
                        idlpwt(I) = giipoh2(I) * 100 / sumi2
                        idlpmips(I) = giipoh2(I)
                    Next I
                    For I = numimages + 1 To ilpcnt
                        idlpname(I) = imilpname(I)
                        idlpwt(I) = imimips(I) * 100 / sumi2
                        idlpmips(I) = imimips(I)
                    Next I
                End If
                iFLPAROH = CDbl("0")
                ICPU = icpudesc(cpux + 1)
                ifmips = icpuspeed(cpux + 1)
                incpu = iTARGNUMCPU(cpux + 1)
                imilparForm = New imilpar
                imilparForm.sizeIt()
                imilparForm.indexv = cpux + 1
                imilparForm.showProcV = True
                If icputablwiz_zAAPonzIIP(cpux) = 1 Then
                    imilparForm.zAAPonzIIPCheckedV = True
                Else
                    imilparForm.zAAPonzIIPCheckedV = False
                End If
                imilparForm.ShowDialog()
                If cancelsw = 1 Then
                    Exit Sub
                End If
                ilpcnt = imlpars
                If imilparForm.zAAPonzIIPCheckedV Then
                    icputablwiz_zAAPonzIIP(cpux) = 1
                Else
                    icputablwiz_zAAPonzIIP(cpux) = 0
                End If
            End If

            ' Each image's input is reopened and rewritten for this processor. Its own LPAR must
            ' sit in slot 1, so slot 1 gets row baseimg and slot baseimg gets row 1. For example,
            ' for image 3, slot 1 gets row 3 and slot 3 gets row 1.
            For baseimg = 1 To numimages
                nam = incfgnam(baseimg)
                openit()
                FTOTIM = runtime
                cpu = targcpu
                fmips = targmips
                NCPU = targnumcpu
                hypthr = hiper
                mlpars = totlpars
                nlpars = mlpars
                FLPAROH = DLPAROH
                For P = 1 To totlpars
                    If P = 1 Then
                        NLCPU(P) = dlcpu(baseimg)
                        NWTS(P) = dlpwt(baseimg)
                        capsw(P) = dlpcap(baseimg)
                        FLMIPS(P) = dlpmips(baseimg)
                        lpname(P) = dlpname(baseimg)
                    ElseIf P = baseimg Then
                        NLCPU(P) = dlcpu(1)
                        NWTS(P) = dlpwt(1)
                        capsw(P) = dlpcap(1)
                        FLMIPS(P) = dlpmips(1)
                        lpname(P) = dlpname(1)
                    Else
                        NLCPU(P) = dlcpu(P)
                        NWTS(P) = dlpwt(P)
                        capsw(P) = dlpcap(P)
                        FLMIPS(P) = dlpmips(P)
                        lpname(P) = dlpname(P)
                    End If
                Next P

                ' Puts the zAAP entry named like lpname(1) in slot 1, or a zero entry if none
                ' matches, then appends the others that have CPUs from slot 2. For example, A, B,
                ' C with lpname(1) = B and C at 0 CPUs gives B, A and zmlpars = 2.
                zaapsw = zcpusw(cpux + 1)
                If zcpusw(cpux + 1) = 1 Then
                    ZCPU = zcpudesc(cpux + 1)
                    zfmips = zcpuspeed(cpux + 1)
                    zncpu = ZTARGNUMCPU(cpux + 1)
                    zaapsw = 1
                    zmlpars = zlpcnt
                    znlpars = zmlpars
                    zFLPAROH = zDLPAROH
                    For P = 1 To zmlpars
                        If lpname(1) = zdlpname(P) Then
                            Exit For
                        End If
                    Next P
                    If P > zmlpars Then
                        zlpname(1) = lpname(1)
                        zNLCPU(1) = 0
                        zNWTS(1) = 0
                        zcapsw(1) = "N"
                        zFLMIPS(1) = 0
                        zdhonor(1) = 0
                    Else
                        zlpname(1) = zdlpname(P)
                        zNLCPU(1) = zdlcpu(P)
                        zNWTS(1) = zdlpwt(P)
                        zcapsw(1) = zdlpcap(P)
                        zFLMIPS(1) = zdlpmips(P)
                        zdhonor(1) = dlpzhonor(P)
                    End If
                    nxt = 2
                    For Q = 1 To zmlpars
                        If Q <> P And zdlcpu(Q) > 0 Then
                            zlpname(nxt) = zdlpname(Q)
                            zNLCPU(nxt) = zdlcpu(Q)
                            zNWTS(nxt) = zdlpwt(Q)
                            zcapsw(nxt) = zdlpcap(Q)
                            zFLMIPS(nxt) = zdlpmips(Q)
                            zdhonor(nxt) = dlpzhonor(Q)
                            nxt = nxt + 1
                        End If
                    Next Q
                    zmlpars = nxt - 1
                ElseIf icputablwiz_zAAPonzIIP(cpux) = 1 Then
                    For Q = 1 To zmlpars
                        zFLMIPS(Q) = 0
                    Next Q
                End If
                zhonor = zdhonor(1)
                sfillzpscr()

                ' zIIP entries are rebuilt with the same slot-1 rule as zAAP.
                ziipsw = icpusw(cpux + 1)
                If icpusw(cpux + 1) = 1 Then
                    ICPU = icpudesc(cpux + 1)
                    ifmips = icpuspeed(cpux + 1)
                    incpu = iTARGNUMCPU(cpux + 1)
                    ziipsw = 1
                    imlpars = ilpcnt
                    inlpars = imlpars
                    iFLPAROH = iDLPAROH
                    For P = 1 To imlpars
                        If lpname(1) = idlpname(P) Then
                            Exit For
                        End If
                    Next P
                    If P > imlpars Then
                        ilpname(1) = lpname(1)
                        iNLCPU(1) = 0
                        iNWTS(1) = 0
                        icapsw(1) = "N"
                        iFLMIPS(1) = 0
                        idhonor(1) = 0
                    Else
                        ilpname(1) = idlpname(P)
                        iNLCPU(1) = idlcpu(P)
                        iNWTS(1) = idlpwt(P)
                        icapsw(1) = idlpcap(P)
                        iFLMIPS(1) = idlpmips(P)
                        idhonor(1) = dlpihonor(P)
                    End If
                    nxt = 2
                    For Q = 1 To imlpars
                        If Q <> P And idlcpu(Q) > 0 Then
                            ilpname(nxt) = idlpname(Q)
                            iNLCPU(nxt) = idlcpu(Q)
                            iNWTS(nxt) = idlpwt(Q)
                            icapsw(nxt) = idlpcap(Q)
                            iFLMIPS(nxt) = idlpmips(Q)
                            idhonor(nxt) = dlpihonor(Q)
                            nxt = nxt + 1
                        End If
                    Next Q
                    imlpars = nxt - 1
                End If
                sfillipscr()
                sfillscr1()
                sfillscr3(1)
                sgetscreens()
                If errsw > 0 Then
                    Exit Sub
                End If
                ' The base file name is the input name minus its last 4 characters plus
                ' ".BASE<image>.<cpu>#<row>.SIM". For example, "PROD.SIM", image 2, cpu "X" and
                ' row 1 give "PROD.BASE2.X#1.SIM". basename keeps it for the loop below and for
                ' deletion.
                basename(baseimg, cpux + 1) = VB.Left(incfgnam(baseimg), Len(incfgnam(baseimg)) - 4) & ".BASE" & Trim(Str(baseimg)) & "." & Trim(cpu) & "#" & Trim(Str(cpux + 1)) & ".SIM"
                FileOpen(1, basename(baseimg, cpux + 1), OpenMode.Output)
                Simulator.writeout()
            Next baseimg
        Next cpux

        ' Checks whether the first target processor repeats the baseline. Every image's input,
        ' then the first base file, must match the first image's processor settings. One extra
        ' LPAR with 0 MIPS counts as a match, which covers the appended "Other". Any difference
        ' jumps to chkdone with skipfirst = 0.
        If Not (zCPbr.miValid And ans = vbYes) Then
            skipfirst = 0
            nam = incfgnam(1)
            openit()
            svcpu = cpu
            svfmips = fmips
            svncpu = NCPU
            svnlpars = nlpars
            svzaapsw = zaapsw
            svzcpu = ZCPU
            svzfmips = zfmips
            svzncpu = zncpu
            svziipsw = ziipsw
            svicpu = ICPU
            svifmips = ifmips
            svincpu = incpu
            For baseimg = 2 To numimages
                nam = incfgnam(baseimg)
                openit()
                If svcpu <> cpu Then GoTo chkdone
                If svfmips <> fmips Then GoTo chkdone
                If svncpu <> NCPU Then GoTo chkdone
                If nlpars = svnlpars + 1 Then
                    If FLMIPS(nlpars) <> 0 Then GoTo chkdone
                Else
                    If svnlpars <> nlpars Then GoTo chkdone
                End If
                If svzaapsw <> zaapsw Then GoTo chkdone
                If svzaapsw = 1 Then
                    If svzcpu <> ZCPU Then GoTo chkdone
                    If svzfmips <> zfmips Then GoTo chkdone
                    If svzncpu <> zncpu Then GoTo chkdone
                End If
                If svziipsw <> ziipsw Then GoTo chkdone
                If svziipsw = 1 Then
                    If svicpu <> ICPU Then GoTo chkdone
                    If svifmips <> ifmips Then GoTo chkdone
                    If svincpu <> incpu Then GoTo chkdone
                End If
            Next baseimg
            nam = basename(1, 1)
            openit()
            If svcpu <> cpu Then GoTo chkdone
            If svfmips <> fmips Then GoTo chkdone
            If svncpu <> NCPU Then GoTo chkdone
            If nlpars = svnlpars + 1 Then
                If FLMIPS(nlpars) <> 0 Then GoTo chkdone
            Else
                If svnlpars <> nlpars Then GoTo chkdone
            End If
            If svzaapsw <> zaapsw Then GoTo chkdone
            If svzaapsw = 1 Then
                If svzcpu <> ZCPU Then GoTo chkdone
                If svzfmips <> zfmips Then GoTo chkdone
                If svzncpu <> zncpu Then GoTo chkdone
            End If
            If svziipsw <> ziipsw Then GoTo chkdone
            If svziipsw = 1 Then
                If svicpu <> ICPU Then GoTo chkdone
                If svifmips <> ifmips Then GoTo chkdone
                If svincpu <> incpu Then GoTo chkdone
            End If
            If icputablwiz_zAAPonzIIP(0) = 1 Then GoTo chkdone
            ans = MsgBox("Looks like the first Processor to be modeled is the same as the Baseline Processor, Do you want to skip the first interval for the first Processor? This may prevent a duplicate Model being run.", MsgBoxStyle.YesNo, "Warning")
            If ans = vbYes Then
                skipfirst = 1
            End If
        End If
' Output defaults to the current directory unless dirpath is set. prsw = -1 from the print dialog
' ends the run.
chkdone:
        prtdir = CurDir()
        If Not (dirpath = Nothing Or dirpath = "") Then
            prtdir = dirpath
        End If
        printquest_Form = New printquest
        printquest_Form.sizeIt()
        printquest_Form.fntextV = prtdir & "\SIM.PRT"
        printquest_Form.fnnumericV = prtdir & "\SIM.NUM"
        printquest_Form.ShowDialog()
        VB6.SetDefault(printquest_Form.Command1, True)
        If prsw = -1 Then
            Exit Sub
        End If

        ' Steps through (processor, growth, interval) tuples, where interval 0 is the ungrown
        ' model. For example, with 2 rates and 2 intervals the order is (1,1,0), (1,1,1), (1,1,2),
        ' (1,2,1), (1,2,2), (2,1,0). The Do ends once cpuidx passes cputablwiz_number.
        cpuidx = 1
        growidx = 1
        intvidx = -1
        Do
            growstr = ""
            cpuname = ""
            intvidx = intvidx + 1
            If intvidx <> 0 Then
                If intvidx > numintv Then
                    intvidx = 1
                    growidx = growidx + 1
                    If growidx > numgrowv Then
                        growidx = 1
                        intvidx = 0
                        cpuidx = cpuidx + 1
                        If cpuidx > cputablwiz_number Then
                            Exit Do
                        End If
                    End If
                End If
            End If
            ' Continue Do goes back to the advance step, so the skipped interval-0 model for
            ' processor 1 is never written.
            If skipfirst = 1 Then
                If cpuidx = 1 And intvidx = 0 Then
                    Continue Do
                End If
            End If

            ' Each image's base file for this processor is reopened, and after getname, nam names
            ' the grown model that is written and recorded in outcfgnam.
            For baseimg = 1 To numimages
                nam = basename(baseimg, cpuidx)
                openit()
                getname(cpuidx, baseimg, intvidx, growstr, growidx, cpuname)
                If growidx = 0 Then
                    growmult = 1
                    lpmult = 1
                Else
                    ' Growth compounds per interval, (100 + rate) / 100 raised to intvidx. For
                    ' example, a 10% rate at interval 2 gives 1.1^2 = 1.21, and interval 0 gives
                    ' 1.
                    growmult = (100 + lpgrowth(baseimg, growidx)) / 100
                    growmult = growmult ^ intvidx
                End If
                ' Workloads flagged "B" or "b" have fterms scaled and copied to ftermx; all others
                ' have their arrival rate scaled.
                For I = 1 To nas
                    If MS(I) = "B" Or MS(I) = "b" Then
                        fterms(I) = growmult * fterms(I)
                        ftermx(I) = fterms(I)
                    Else
                        FARRIV(I) = growmult * FARRIV(I)
                    End If
                Next I
                ' Extra LPARs after the images grow at their own rate in lpgrowth.
                For I = numimages + 1 To mlpars
                    lpmult = (100 + lpgrowth(I, growidx)) / 100
                    lpmult = lpmult ^ intvidx
                    FLMIPS(I) = lpmult * FLMIPS(I)
                Next I
                ' Each zAAP entry grows at the rate of the general LPAR with the same name. The
                ' search starts at slot 2, so a name with no match leaves P = mlpars + 1 and that
                ' row of lpgrowth is used.
                For I = 1 To zmlpars
                    For P = 2 To mlpars
                        If zlpname(I) = lpname(P) Then
                            Exit For
                        End If
                    Next P
                    lpmult = (100 + lpgrowth(P, growidx)) / 100
                    lpmult = lpmult ^ intvidx
                    zFLMIPS(I) = lpmult * zFLMIPS(I)
                Next I
                For I = 1 To imlpars
                    For P = 2 To mlpars
                        If ilpname(I) = lpname(P) Then
                            Exit For
                        End If
                    Next P
                    lpmult = (100 + lpgrowth(P, growidx)) / 100
                    lpmult = lpmult ^ intvidx
                    iFLMIPS(I) = lpmult * iFLMIPS(I)
                Next I
                growwklds(99)
                title = "Wiz Created for Image #" & Trim(Str(baseimg)) & " on " & Trim(cpuname) & "-" & growstr
                FileOpen(1, nam, OpenMode.Output)
                Simulator.writeout()
                outcfgnam(baseimg) = nam
            Next baseimg

            ' Balancing: each image's model is run, and its measured overhead is written into
            ' every other image's file as that LPAR's fixed load. Two passes are always made, and
            ' more follow while the busy spread exceeds maxmissv.
            passno = 1
repass:
            For baseimg = 1 To numimages
                nam = outcfgnam(baseimg)
                openit()
                mrunsw = 2
                zAAPonzIIP = icputablwiz_zAAPonzIIP(cpuidx - 1)
                smnurun()
                ' On a stop request, this step's grown files are deleted, the progress form is
                ' hidden, minrun is reset and namwiz is read back before leaving.
                If mstop = 1 Then
                    For A = 1 To numimages
                        Kill(outcfgnam(A))
                    Next A
                    If Not IsNothing(srunfrm2_Form) Then
                        srunfrm2_Form.Hide()
                    End If
                    minrun = 0
                    nam = namwiz
                    Simulator.readsim()
                    Exit Sub
                End If
                firstlp = lpname(1)
                zfirstlp = zlpname(1)
                ifirstlp = ilpname(1)
                gcalcbsy(gcpuoh2, guseoh2, baseimg)
                If zaapsw = 1 Then
                    zcalcbsy(gzcpuoh2, gzuseoh2, baseimg)
                Else
                    gzcpuoh2(baseimg) = 0
                    gzuseoh2(baseimg) = 0
                End If
                If ziipsw = 1 Then
                    Icalcbsy(giipoh2, giuseoh2, baseimg)
                Else
                    giipoh2(baseimg) = 0
                    giuseoh2(baseimg) = 0
                End If
                ' zAAP and zIIP overhead is subtracted from the general MIPS only when the
                ' processor lacks that engine and the LPAR appears in that list.
                For N = 1 To numimages
                    If N <> baseimg Then
                        nam = outcfgnam(N)
                        openit()
                        adjmips = gcpuoh2(baseimg)
                        If zcpusw(cpuidx) = 0 Then
                            For I = 1 To zmlpars
                                If lpname(N) = zlpname(I) Then
                                    adjmips = adjmips - gzcpuoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                        End If
                        If icpusw(cpuidx) = 0 Then
                            For I = 1 To imlpars
                                If lpname(N) = ilpname(I) Then
                                    adjmips = adjmips - giipoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                        End If
                        ' Because of the slot swap above, image 1's LPAR sits at slot N in file N,
                        ' while any other image's LPAR stays at its own slot. For example, with
                        ' baseimg = 1 and N = 3, slot 3 is updated.
                        If baseimg = 1 Then
                            FLMIPS(N) = adjmips
                            For I = 1 To zmlpars
                                If lpname(N) = zlpname(I) Then
                                    zFLMIPS(I) = gzcpuoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                            For I = 1 To imlpars
                                If lpname(N) = ilpname(I) Then
                                    iFLMIPS(I) = giipoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                        Else
                            FLMIPS(baseimg) = adjmips
                            For I = 1 To zmlpars
                                If lpname(baseimg) = zlpname(I) Then
                                    zFLMIPS(I) = gzcpuoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                            For I = 1 To imlpars
                                If lpname(baseimg) = ilpname(I) Then
                                    iFLMIPS(I) = giipoh2(baseimg)
                                    Exit For
                                End If
                            Next I
                        End If
                        FileOpen(1, nam, OpenMode.Output)
                        Simulator.writeout()
                    End If
                Next N
            Next baseimg
            ' The first pass always forces a second, because each file received the others' loads
            ' only after it was run.
            If passno = 1 Then
                passno = 2
                GoTo repass
            End If

            ' Finds the spread of busy values across images. zAAP and zIIP values count only when
            ' that engine is on. If none qualify, max stays 0 and min stays 100, so the max >= min
            ' test skips the check.
            maxbsy = 0
            minbsy = 100
            zmaxbsy = 0
            zminbsy = 100
            imaxbsy = 0
            iminbsy = 100
            For baseimg = 1 To numimages
                If guseoh2(baseimg) < minbsy Then
                    minbsy = guseoh2(baseimg)
                End If
                If guseoh2(baseimg) > maxbsy Then
                    maxbsy = guseoh2(baseimg)
                End If
                If zcpusw(cpuidx) = 1 And gzuseoh2(baseimg) > 0 Then
                    If gzuseoh2(baseimg) < zminbsy Then
                        zminbsy = gzuseoh2(baseimg)
                    End If
                    If gzuseoh2(baseimg) > zmaxbsy Then
                        zmaxbsy = gzuseoh2(baseimg)
                    End If
                End If
                If icpusw(cpuidx) = 1 And giuseoh2(baseimg) Then
                    If giuseoh2(baseimg) < iminbsy Then
                        iminbsy = giuseoh2(baseimg)
                    End If
                    If giuseoh2(baseimg) > imaxbsy Then
                        imaxbsy = giuseoh2(baseimg)
                    End If
                End If
            Next baseimg
            ' For example, with maxmissv 5, busy values of 62 and 70 give a spread of 8 and
            ' another pass. passno is already 2, so passes repeat only until all spreads fit.
            If Math.Abs(maxbsy - minbsy) > maxmissv Then
                GoTo repass
            End If
            If zmaxbsy >= zminbsy And zcpusw(cpuidx) = 1 And Math.Abs(zmaxbsy - zminbsy) > maxmissv Then
                GoTo repass
            End If
            If imaxbsy >= iminbsy And icpusw(cpuidx) = 1 And Math.Abs(imaxbsy - iminbsy) > maxmissv Then
                GoTo repass
            End If
            ' The progress form is shown once, after the first completed step.
            If flagRunSimFormShown = 0 Then
                flagRunSimFormShown = 1
                srunfrm2_Form.Show()
            End If
        Loop

        ' Builds the run list with mrunsw = 3. Each image gets a ".BaseRun.SIM" copy of its input
        ' with the full run time, plus one entry per processor's interval-0 model and per growth
        ' rate and interval. For example, 2 processors, 2 rates and 3 intervals give 1 + 2 + 12 =
        ' 15 entries per image.
        mrunsw = 3
        cswi = 0
        nruns = 0
        testlp1 = ""
        For baseimg = 1 To numimages
            nam = inpimage(baseimg - 1).Text
            openit()
            nam = VB.Left(nam, Len(nam) - 4) & ".BaseRun.SIM"
            FTOTIM = runtime
            FileOpen(1, nam, OpenMode.Output)
            Simulator.writeout()
            nruns = nruns + 1
            mrunnam(nruns - 1) = nam
            mrunzAAPonzIIP(nruns - 1) = 0
            For cpuidx = 1 To cputablwiz_number
                intvidx = 0
                growidx = 0
                ' Matches the skip in the model loop, so a skipped first-processor base model gets
                ' no entry.
                If skipfirst = 0 Or cpuidx > 1 Then
                    cpu = cputablwiz_cpudescr(cpuidx - 1)
                    getname(cpuidx, baseimg, intvidx, growstr, growidx, cpuname)
                    nruns = nruns + 1
                    mrunnam(nruns - 1) = nam
                    mrunzAAPonzIIP(nruns - 1) = icputablwiz_zAAPonzIIP(cpuidx - 1)
                End If
                For growidx = 1 To numgrowv
                    For intvidx = 1 To numintv
                        getname(cpuidx, baseimg, intvidx, growstr, growidx, cpuname)
                        nruns = nruns + 1
                        mrunnam(nruns - 1) = nam
                        mrunzAAPonzIIP(nruns - 1) = icputablwiz_zAAPonzIIP(cpuidx - 1)
                    Next intvidx
                Next growidx
            Next cpuidx
        Next baseimg

        ' Deletes the per-processor base files. Any failed Kill resumes at killdone, so the
        ' remaining deletions are not attempted.
        On Error GoTo killerr
        For cpux = 1 To cputablwiz_number
            For baseimg = 1 To numimages
                Kill(basename(baseimg, cpux))
            Next baseimg
        Next cpux
killdone:
        On Error GoTo 0
        ' mrunprog is called once nruns, mrunnam and mrunzAAPonzIIP are filled, then the progress
        ' form is hidden.
        Me.Hide()
        My.Forms.ngrowth.Hide()
        mrunprog()
        srunfrm2_Form.Hide()
        Exit Sub
killerr:
        Resume killdone
    End Sub

End Class
