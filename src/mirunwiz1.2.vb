Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Class mirunwiz1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Calls readsim, then writes nam into the title bar of nine screens: the three base screens
    ''' plus the ZAAP and ZIIP configuration, workload and LPAR screens. Every title ends with the
    ''' same "Config Filename = " suffix.
    ''' </summary>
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

    ''' <summary>
    ''' Rewrites nam in place and reports the outcome through errsw. infptr_Click saves nam in
    ''' namsave before the call and restores it when errsw comes back as 1.
    ''' </summary>
    Sub nameconv(ByRef errsw As Integer)
        Dim conj As Integer, kb As Integer
        ' Scans back to the last non-blank character, so trailing blanks are dropped. Any "." at
        ' or before it keeps the name as typed; otherwise ".SIM" is added, e.g. "RUN1  " becomes
        ' "RUN1.SIM". errsw ends as 1 only for an empty or all-blank name.
        For conj = Len(nam) To 1 Step -1
            ' The first non-blank character found from the right marks the end of the name. The
            ' inner loop then searches leftward from there for a dot.
            If Mid(nam, conj, 1) <> " " Then
                For kb = conj To 1 Step -1
                    ' A dot anywhere counts, even one in a folder part of a path. So "C:\A.B\RUN1"
                    ' is kept without ".SIM" being added.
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
        ' This is reached when no non-blank character exists, including a zero-length nam, where
        ' the loop never runs. In that case nam is left untouched.
        errsw = 1
    End Sub
    ''' <summary>
    ''' Reads the module-level totals fcputot, fcputotm, NCPU, FTIME, NLCPU1 and adjfmips. It leaves
    ''' its percents and MIPS in shared fields and also stores the mapped MIPS and total busy
    ''' percent in slot di of the two arrays.
    ''' </summary>
    Sub gcalcbsy(ByRef bmmips() As Double, ByRef btbsy() As Double, ByRef di As Integer)
        ' Busy percent is CPU time over processors times interval, e.g. 90 / (2 * 60) gives 75,
        ' capped at 100.
        FPCPU = 100.0! * (fcputot / (NCPU * FTIME))
        If FPCPU > 100.0 Then FPCPU = 100.0
        ' The second busy percent uses fcputotm instead of fcputot. dobsy below is the gap between
        ' the two capped percents.
        FMPCPU = 100.0! * fcputotm / (NCPU * FTIME)
        If FMPCPU > 100.0 Then FMPCPU = 100.0
        ' Rescales the second percent from NCPU processors onto NLCPU1, e.g. 60 * 2 / 4 = 30, then
        ' caps it at 100.
        FLOGCPU = FMPCPU * NCPU / NLCPU1
        If FLOGCPU > 100.0 Then FLOGCPU = 100.0
        dtbsy = FPCPU : dmbsy = FMPCPU : dobsy = dtbsy - dmbsy
        ' MIPS scales the capped percent, e.g. 75 * 2 * 500 / 100 = 750.
        dtmips = FPCPU * NCPU * adjfmips / 100.0!
        ' Both MIPS figures come from the capped percents. So domips is 0 whenever both percents
        ' hit the 100 cap.
        dmmips = FMPCPU * NCPU * adjfmips / 100.0!
        domips = dtmips - dmmips
        ' Of all the results, only dmmips and dtbsy go into the caller's arrays. The rest stay in
        ' the shared fields until the next call.
        bmmips(di) = dmmips
        btbsy(di) = dtbsy
    End Sub
    ''' <summary>
    ''' Runs the same busy and MIPS arithmetic as gcalcbsy, using the z-prefixed totals, zncpu and
    ''' adjzfmips. Its percents and MIPS are locals, so outside this Sub only FPCPU, FMPCPU, FLOGCPU
    ''' and the two array slots at di change.
    ''' </summary>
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
    ''' <summary>
    ''' Uses the i-prefixed totals, incpu and adjifmips in the same steps as zcalcbsy, including the
    ''' guard on iNLCPU1. It writes only slot di of ibmmips and ibtbsy plus the shared FPCPU, FMPCPU
    ''' and FLOGCPU.
    ''' </summary>
    Sub Icalcbsy(ByRef ibmmips() As Double, ByRef ibtbsy() As Double, ByRef di As Integer)
        Dim idtbsy As Double, idmbsy As Double, idobsy As Double, idtmips As Double, idmmips As Double, idomips As Double
        FPCPU = 100.0! * (ifcputot / (incpu * FTIME))
        If FPCPU > 100.0 Then FPCPU = 100.0
        FMPCPU = 100.0! * ifcputotm / (incpu * FTIME)
        If FMPCPU > 100.0 Then FMPCPU = 100.0
        ' As in zcalcbsy, FLOGCPU keeps its earlier value when iNLCPU1 is 0 or less.
        If iNLCPU1 > 0 Then FLOGCPU = FMPCPU * incpu / iNLCPU1
        If FLOGCPU > 100.0 Then FLOGCPU = 100.0
        idtbsy = FPCPU : idmbsy = FMPCPU : idobsy = idtbsy - idmbsy
        idtmips = FPCPU * incpu * adjifmips / 100.0!
        idmmips = FMPCPU * incpu * adjifmips / 100.0!
        idomips = idtmips - idmmips
        ibmmips(di) = idmmips
        ibtbsy(di) = idtbsy
    End Sub
    ''' <summary>
    ''' Builds a scenario file name in nam from basename(di, lnumproc), the processor description
    ''' and the period and growth settings. yrnam and cputemp are also handed back to the caller
    ''' through ByRef.
    ''' </summary>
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
        ' Mid used as a statement replaces the character in place, so cputemp keeps its length.
        ' For example, "A/B#2" becomes "A-B#2".
        For i = 1 To VB.Len(cputemp)
            ' A slash or backslash would act as a path separator in the file name.
            If Mid(cputemp, i, 1) = "/" Or Mid(cputemp, i, 1) = "\" Then Mid(cputemp, i, 1) = "-"
        Next i
        ' For example, a trimmed base "MODEL", di 3, cputemp "CPUA#2" and yrnam "Base" give
        ' "MODELImage #3.CPUA#2.Base.SIM".
        nam = nam & "Image #" & Trim(Str(di)) & "." & cputemp & "." & yrnam & ".SIM"
    End Sub
    ''' <summary>
    ''' Each call multiplies the current bounds again and adds the list items again, so this must
    ''' run once per form instance. It sets the wait cursor, which Load resets.
    ''' </summary>
    Sub sizeIt()
        ' The size goes to twips, is scaled and comes back to pixels. A 400 pixel height with
        ' scrya 1.25 becomes 500.
        Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Height) * scrya)
        Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Width) * scrxa)
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        Dim i As Integer
        ' label1 has indexes 0 to 12 without 8.
        For i = 0 To 12
            If i <> 8 Then
                ' Positions and widths scale by scrxa, and tops and heights by scrya. The font is
                ' set to the absolute size fsize rather than scaled.
                label1(i).Left = label1(i).Left * scrxa
                label1(i).Top = label1(i).Top * scrya
                label1(i).Height = label1(i).Height * scrya
                label1(i).Width = label1(i).Width * scrxa
                label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
            End If
        Next

        ' The Run, processor display, wruntime, maxmiss, cancel and Help controls all get the same
        ' five steps as the labels.
        Run.Left = Run.Left * scrxa
        Run.Top = Run.Top * scrya
        Run.Height = Run.Height * scrya
        Run.Width = Run.Width * scrxa
        Run.Font = VB6.FontChangeSize(Run.Font, fsize)

        procdspl.Left = procdspl.Left * scrxa
        procdspl.Top = procdspl.Top * scrya
        procdspl.Height = procdspl.Height * scrya
        procdspl.Width = procdspl.Width * scrxa
        procdspl.Font = VB6.FontChangeSize(procdspl.Font, fsize)

        zprocdspl.Left = zprocdspl.Left * scrxa
        zprocdspl.Top = zprocdspl.Top * scrya
        zprocdspl.Height = zprocdspl.Height * scrya
        zprocdspl.Width = zprocdspl.Width * scrxa
        zprocdspl.Font = VB6.FontChangeSize(zprocdspl.Font, fsize)

        iprocdspl.Left = iprocdspl.Left * scrxa
        iprocdspl.Top = iprocdspl.Top * scrya
        iprocdspl.Height = iprocdspl.Height * scrya
        iprocdspl.Width = iprocdspl.Width * scrxa
        iprocdspl.Font = VB6.FontChangeSize(iprocdspl.Font, fsize)

        wruntime.Left = wruntime.Left * scrxa
        wruntime.Top = wruntime.Top * scrya
        wruntime.Height = wruntime.Height * scrya
        wruntime.Width = wruntime.Width * scrxa
        wruntime.Font = VB6.FontChangeSize(wruntime.Font, fsize)

        maxmiss.Left = maxmiss.Left * scrxa
        maxmiss.Top = maxmiss.Top * scrya
        maxmiss.Height = maxmiss.Height * scrya
        maxmiss.Width = maxmiss.Width * scrxa
        maxmiss.Font = VB6.FontChangeSize(maxmiss.Font, fsize)

        cancel.Left = cancel.Left * scrxa
        cancel.Top = cancel.Top * scrya
        cancel.Height = cancel.Height * scrya
        cancel.Width = cancel.Width * scrxa
        cancel.Font = VB6.FontChangeSize(cancel.Font, fsize)

        Help.Left = Help.Left * scrxa
        Help.Top = Help.Top * scrya
        Help.Height = Help.Height * scrya
        Help.Width = Help.Width * scrxa
        Help.Font = VB6.FontChangeSize(Help.Font, fsize)

        ' period, numyr and numgr get no Height step here, unlike the buttons and labels.
        period.Left = period.Left * scrxa
        period.Top = period.Top * scrya
        period.Width = period.Width * scrxa
        period.Font = VB6.FontChangeSize(period.Font, fsize)

        period.Items.Add("3 Mons")
        period.Items.Add("6 Mons")
        period.Items.Add("Yearly")
        ' The default period is "Yearly". Its text becomes the prefix of each non-base yrnam that
        ' getname builds.
        period.Text = "Yearly"

        numyr.Left = numyr.Left * scrxa
        numyr.Top = numyr.Top * scrya
        numyr.Width = numyr.Width * scrxa
        numyr.Font = VB6.FontChangeSize(numyr.Font, fsize)

        ' 0 to 12 time intervals and 0 to 12 growth rates, the ranges Run accepts.
        For i = 0 To 12
            numyr.Items.Add(Trim(Str(i)))
        Next
        ' A count of 0 is what makes getname label a scenario "Base".
        numyr.Text = "0"

        numgr.Left = numgr.Left * scrxa
        numgr.Top = numgr.Top * scrya
        numgr.Width = numgr.Width * scrxa
        numgr.Font = VB6.FontChangeSize(numgr.Font, fsize)

        ' numgr is filled here, but its text is set to "0" in mirunwiz1_Load.
        For i = 0 To 12
            numgr.Items.Add(Trim(Str(i)))
        Next

        ' The ten rows 0 to 9 match the limit of 10 images that imrep_Click keeps.
        For i = 0 To 9
            imdel(i).Left = imdel(i).Left * scrxa
            imdel(i).Top = imdel(i).Top * scrya
            imdel(i).Height = imdel(i).Height * scrya
            imdel(i).Width = imdel(i).Width * scrxa
            imdel(i).Font = VB6.FontChangeSize(imdel(i).Font, fsize)

            imrep(i).Left = imrep(i).Left * scrxa
            imrep(i).Top = imrep(i).Top * scrya
            imrep(i).Height = imrep(i).Height * scrya
            imrep(i).Width = imrep(i).Width * scrxa
            imrep(i).Font = VB6.FontChangeSize(imrep(i).Font, fsize)

            imnum(i).Left = imnum(i).Left * scrxa
            imnum(i).Top = imnum(i).Top * scrya
            imnum(i).Height = imnum(i).Height * scrya
            imnum(i).Width = imnum(i).Width * scrxa
            imnum(i).Font = VB6.FontChangeSize(imnum(i).Font, fsize)

            inpimage(i).Left = inpimage(i).Left * scrxa
            inpimage(i).Top = inpimage(i).Top * scrya
            inpimage(i).Height = inpimage(i).Height * scrya
            inpimage(i).Width = inpimage(i).Width * scrxa
            inpimage(i).Font = VB6.FontChangeSize(inpimage(i).Font, fsize)

            infptr(i).Left = infptr(i).Left * scrxa
            infptr(i).Top = infptr(i).Top * scrya
            infptr(i).Height = infptr(i).Height * scrya
            infptr(i).Width = infptr(i).Width * scrxa
            infptr(i).Font = VB6.FontChangeSize(infptr(i).Font, fsize)
        Next i
        ' The first image starts as the model that is open.
        inpimage(0).Text = nam

        ' Label2 to Label5 are moved and widened only, with no height or font change.
        Label2.Left = Label2.Left * scrxa
        Label2.Top = Label2.Top * scrya
        Label2.Width = Label2.Width * scrxa

        Label3.Left = Label3.Left * scrxa
        Label3.Top = Label3.Top * scrya
        Label3.Width = Label3.Width * scrxa

        Label4.Left = Label4.Left * scrxa
        Label4.Top = Label4.Top * scrya
        Label4.Width = Label4.Width * scrxa

        Label5.Left = Label5.Left * scrxa
        Label5.Top = Label5.Top * scrya
        Label5.Width = Label5.Width * scrxa
    End Sub

    Private Sub mirunwiz1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i, j As Integer

        ' The growth count starts at zero on every load.
        numgr.Text = "0"
        numgrowv = 0

        ' Clears growth rates 1 to 12 for rows 1 to 60. These are the lpgrowth(di, lnumgr) values
        ' that getname writes into file names, and row and column 0 are left as they were.
        For j = 1 To 60
            For i = 1 To 12
                lpgrowth(j, i) = 0
            Next
        Next

        ' With the control file accepted, mnmiwiz_Click has already shown its image rows, set
        ' numimages and filled the processor table. Otherwise the wizard starts with one image row,
        ' and processor 1 is the processor entered on screen1s_Form.
        If Not (zCPbr.miValid And ans = vbYes) Then
            ' Only row 0 stays visible, and sizeIt has already put nam into that row's text.
            numimages = 1
            For i = 1 To 9
                inpimage(i).Visible = False
                imdel(i).Visible = False
                imrep(i).Visible = False
                imnum(i).Visible = False
                infptr(i).Visible = False
            Next
            ' Slot 0 holds processor 1, since getname reads cputablwiz_cpudescr(lnumproc - 1).
            cputablwiz_cpudescr(0) = screen1s_Form.cpudescr.Text
            cputablwiz_cpuspeed(0) = screen1s_Form.CPUSPEED.Text
            cputablwiz_numcpus(0) = screen1s_Form.numcpus.Text
            ' The hiper flag is stored as "Y" or "N" text, taken from the HiperY option.
            If screen1s_Form.HiperY.Checked Then
                cputablwiz_hiper(0) = "Y"
            Else
                cputablwiz_hiper(0) = "N"
            End If
        End If
        ' Clears the wait cursor that sizeIt set.
        Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click
        Dim Index As Short = 2900
        ' The fixed key 2900 is passed to fieldhelp for this form's help.
        fieldhelp(Index)
    End Sub

    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
        ' With no arguments, FileClose closes every file opened with FileOpen.
        FileClose()
        ' Closes all open files and hides the wizard before the model is reloaded, so nothing the
        ' wizard opened stays open.
        Hide()
        ' nam goes back to namwiz before readsim runs and the main screen is shown.
        nam = namwiz
        readsim()
        screen1s_Form.Show()
    End Sub

    Private Sub imdel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imdel.Click
        ' GetIndex gives which row's delete button was clicked.
        Dim Index As Short = imdel.GetIndex(eventSender)
        Dim i As Integer

        ' The last remaining image can't be deleted.
        If numimages = 1 Then Exit Sub
        ' Each image below the deleted one moves up a row, and the last shown row is hidden.
        For i = Index To numimages - 2
            ' For example, with numimages 4 and row 1 deleted, rows 2 and 3 move to rows 1 and 2,
            ' row 3 is hidden, and numimages becomes 3. Deleting the last row skips the loop.
            inpimage(i).Text = inpimage(i + 1).Text
        Next i
        i = numimages - 1
        inpimage(i).Visible = False
        imdel(i).Visible = False
        imrep(i).Visible = False
        imnum(i).Visible = False
        infptr(i).Visible = False
        numimages = numimages - 1
    End Sub

    Private Sub imrep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imrep.Click
        ' GetIndex gives which row's copy button was clicked.
        Dim Index As Short = imrep.GetIndex(eventSender)
        Dim i As Integer

        ' The form holds at most 10 images.
        If numimages = 10 Then Exit Sub
        ' Copying runs bottom-up, so the row below the clicked one becomes its copy.
        For i = numimages To Index + 1 Step -1
            ' For example, with numimages 3 and row 0 clicked, row 3 takes row 2, row 2 takes row
            ' 1 and row 1 takes row 0. Every moved row is made visible and numimages becomes 4.
            inpimage(i).Text = inpimage(i - 1).Text
            inpimage(i).Visible = True
            imdel(i).Visible = True
            imrep(i).Visible = True
            imnum(i).Visible = True
            infptr(i).Visible = True
        Next i
        numimages = numimages + 1
    End Sub

    Private Sub infptr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles infptr.Click
        Dim Index As Short = infptr.GetIndex(eventSender)
        Dim FileDlg As New OpenFileDialog
        Dim i As Integer
        ' The dialog opens in the folder of the name shown, with that file preselected.
        i = inpimage(Index).Text.LastIndexOf("\")
        If i = -1 Then
            FileDlg.FileName = inpimage(Index).Text
        Else
            FileDlg.InitialDirectory = inpimage(Index).Text.Substring(0, i)
            FileDlg.FileName = inpimage(Index).Text.Substring(i + 1)
        End If
        FileDlg.Filter = "*.SIM Files|*.sim|All Files|*.*"
        FileDlg.FilterIndex = 1
        FileDlg.RestoreDirectory = True
        ' Or evaluates both sides. ShowDialog always runs first, and an empty file name is treated
        ' the same as Cancel.
        If FileDlg.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Or FileDlg.FileName = "" Then
            Exit Sub
        End If
        ' The folder of the chosen file takes the print files, as the Run Wizard's choice does.
        dirpath = System.IO.Path.GetDirectoryName(FileDlg.FileName)
        dirsw = 1
        namsave = nam
        ' nam is left holding the chosen, converted name after this handler, not the name it had
        ' before. A pick such as "D:\M\RUN1.SIM" already has a dot and is kept as is.
        nam = FileDlg.FileName
        nameconv(errsw)
        If errsw = 1 Then nam = namsave
        inpimage(Index).Text = nam
    End Sub

    Private Sub inpimage_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles inpimage.Enter
        Dim Index As Short = inpimage.GetIndex(eventSender)
        ' The field turns red while it has focus and goes back to blue in inpimage_Leave.
        inpimage(Index).ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub

    Private Sub inpimage_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles inpimage.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = inpimage.GetIndex(eventSender)
        Dim helpmsg As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The row index is shown 1-based, and Str adds a leading space, so row 0 reads "(Image
            ' # 1)".
            helpmsg = "Field Name => Input Filename - (Image #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(helpmsg)
            helpmsg = " "
            fieldhlp.helpbox.Items.Add(helpmsg)
            helpmsg = "Description => Name of Configuration File of this image in the Combined Baseline Model"
            fieldhlp.helpbox.Items.Add(helpmsg)
            ' Each F1 press adds three lines to helpbox and then shows fieldhlp modally.
            fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub inpimage_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles inpimage.Leave
        Dim Index As Short = inpimage.GetIndex(eventSender)
        inpimage(Index).ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub iprocdspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles iprocdspl.Click
        ' Each click creates a new instance that is sized, shown modally and disposed once the
        ' dialog closes.
        Dim frm As New icputablwiz()
        Call frm.sizeIt()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub maxmiss_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maxmiss.Enter
        ' The same focus colouring as inpimage: red on Enter and blue on Leave.
        maxmiss.ForeColor = ColorTranslator.FromOle(&HFF)
    End Sub

    Private Sub maxmiss_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maxmiss.Leave
        maxmiss.ForeColor = ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub numgr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numgr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' &H70 is the key code of F1, the same key as Keys.F1 in inpimage_KeyDown.
        If KeyCode = &H70 Then
            helptext = "Field Name => # of Growth Rates"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The # of different growth rates to be modeled"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub numyr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numyr.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' This uses the same F1 test and three-line help pattern as numgr_KeyDown.
        If KeyCode = &H70 Then
            helptext = "Field Name => # of time intervals"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The # of time intervals that will be modeled"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub period_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles period.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim helptext As String
        ' This uses the same F1 test and three-line help pattern as numgr_KeyDown.
        If KeyCode = &H70 Then
            helptext = "Field Name => Interval Type"
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = " "
            fieldhlp.helpbox.Items.Add(helptext)
            helptext = "Description => The type of time interval between growth projections"
            fieldhlp.helpbox.Items.Add(helptext)
            fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub procdspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles procdspl.Click
        ' Opens the base processor table on a new instance each time, like iprocdspl_Click.
        Dim frm As New cputablwiz()
        Call frm.sizeIt()
        frm.ShowDialog()
        frm.Dispose()
    End Sub


    Private Sub wruntime_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Enter
        Const Red As Integer = &HFF
        ' FromOle reads &HFF as red because OLE colours are stored in BGR order.
        wruntime.ForeColor = ColorTranslator.FromOle(Red)
    End Sub

    Private Sub wruntime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Leave
        ' &HFF0000 in BGR order is pure blue, the colour every field here returns to when it loses
        ' focus.
        Const Blue As Integer = &HFF0000
        wruntime.ForeColor = ColorTranslator.FromOle(Blue)
    End Sub

    Private Sub zprocdspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zprocdspl.Click
        ' Opens the ZAAP processor table the same way as procdspl_Click.
        Dim frm As New zcputablwiz()
        Call frm.sizeIt()
        frm.ShowDialog()
        frm.Dispose()
    End Sub


End Class
