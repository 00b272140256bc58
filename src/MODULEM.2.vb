' Holds the program's help, batch-run, report-reading, save and busy-percentage routines, all
' working on module-level state rather than parameters. The two help routines scan the loaded help
' lines in hlparray (1 to numlines) and fill a new helpform's list. mrunprog loads and runs each
' batch config in turn through readsim, smrunall and runsim, then prints according to prsw. saveas
' and saveit both collect the screens with sgetscreens before writeout writes file 1 to nam.
' Calcbusy turns accumulated CPU times and FTIME into percentages capped at 100 for the base, zAAP
' and zIIP pools.
Option Strict Off
Option Explicit On
Imports CP3K

Partial Module MODULEM
	'Options
	
	
    Public Sub cathelp(ByRef helpcat As String)
        ' A value of 1 in hlpsw means no help text was loaded, so nothing is searched.
        If hlpsw = 1 Then
            ans = MsgBox("HELP File not found!", MsgBoxStyle.OkOnly, "HELP")
            Exit Sub
        End If
        itemnum = 0
        Dim i, j As Integer
        j = 1
NEXTCAT:
        ' Scans forward from j for the next "<cat" marker; the category name is expected on the
        ' line right after it.
        For i = j To numlines
            If Left(hlparray(i), 4) = "<cat" Then GoTo FOUNDCAT
        Next i
        ans = MsgBox("HELP not found for this category.", MsgBoxStyle.OkOnly, "HELP")
        Exit Sub
FOUNDCAT:
        i = i + 1
        ' Only the first 8 characters are compared, so helpcat must match them exactly, padding
        ' included; on a mismatch the search resumes just past the name line.
        If Left(hlparray(i), 8) <> helpcat Then
            j = i + 1
            GoTo NEXTCAT
        End If
        'Found it, print heading
        helpform_Form = New helpform
        helpform_Form.helpbox.Items.Insert(itemnum, hlparray(i))
        itemnum = itemnum + 1
        helpform_Form.helpbox.Items.Insert(itemnum, " ")
        i = i + 1
        ' Copies every line up to the next category marker. An "<item" marker line is not shown;
        ' the line after it is shown between two blank entries, so it stands out as a sub-heading.
        For j = i To numlines
            If Left(hlparray(j), 4) = "<cat" Then Exit For
            itemnum = itemnum + 1
            If Left(hlparray(j), 5) = "<item" Then
                helpform_Form.helpbox.Items.Insert(itemnum, " ")
                itemnum = itemnum + 1
                j = j + 1
                helpform_Form.helpbox.Items.Insert(itemnum, hlparray(j))
                itemnum = itemnum + 1
                helpform_Form.helpbox.Items.Insert(itemnum, " ")
            Else
                helpform_Form.helpbox.Items.Insert(itemnum, hlparray(j))
            End If
        Next j
        ' If Show fails, the handler opens the form with ShowDialog instead and then resumes at
        ' SHOWN, which turns error handling back off.
        On Error GoTo NOMODAL
        helpform_Form.Show()
SHOWN:
        On Error GoTo 0
        Exit Sub
NOMODAL:
        helpform_Form.ShowDialog()
        Resume SHOWN

    End Sub

    Public Sub fieldhelp(ByRef id As Short)
        Dim i, j As Integer
        itemnum = 0
        j = 1
NEXTITEM:
        For i = j To numlines
            If Left(hlparray(i), 5) = "<item" Then GoTo FOUNDITEM
        Next i
        ans = MsgBox("HELP not found for this category.", MsgBoxStyle.OkOnly, "HELP")
        Exit Sub
FOUNDITEM:
        ' The item number is read from characters 8 to 11 of the marker line, so a marker like
        ' "<item  12" would match id 12.
        If Val(Mid(hlparray(i), 8, 4)) <> id Then
            ' On a mismatch the scan restarts from the next start position.
            j = j + 1
            GoTo NEXTITEM
        End If
        'Found it, print heading
        helpform_Form = New helpform
        ' The two lines after the marker are shown as the heading and a first line, with a blank
        ' entry between them.
        i = i + 1
        helpform_Form.helpbox.Items.Insert(itemnum, hlparray(i))
        itemnum = itemnum + 1
        helpform_Form.helpbox.Items.Insert(itemnum, " ")
        i = i + 1
        itemnum = itemnum + 1
        helpform_Form.helpbox.Items.Insert(itemnum, hlparray(i))
        j = i + 1
        ' The body runs until the next category or item marker, whichever comes first.
        For i = j To numlines
            If Left(hlparray(i), 4) = "<cat" Then Exit For
            If Left(hlparray(i), 5) = "<item" Then Exit For
            itemnum = itemnum + 1
            helpform_Form.helpbox.Items.Insert(itemnum, hlparray(i))
        Next i
        On Error GoTo NOMODAL
        helpform_Form.Show()
SHOWN:
        On Error GoTo 0
        Exit Sub
NOMODAL:
        helpform_Form.ShowDialog()
        Resume SHOWN
    End Sub

    Public Sub mrunprog()
        Dim i, j As Integer
        Dim k, jotr As Integer
        Dim resp As Integer

        ' mrunnam is zero-based while the run counter starts at 1, so run j uses entry j-1 for
        ' both its config name and its zAAP/zIIP setting.
        For j = 1 To nruns
            nam = mrunnam(j - 1)
            Call readsim()
            ' A failed load ends the batch at once, skipping the closing messages and the cleanup.
            If errsw = 1 Then Exit Sub
            zAAPonzIIP = mrunzAAPonzIIP(j - 1)
            Call smrunall()
            runsw = 0
            Call runsim()
            ' An errsw of 9 from runsim, or a stop request in mstop, ends the batch early; both
            ' flags are cleared so the next batch starts clean.
            If errsw = 9 Then
                errsw = 0
                GoTo MULTIRUNDONE
            End If
            If mstop = 1 Then
                mstop = 0
                GoTo MULTIRUNDONE
            End If
            myDateString = Nothing
            ' prsw chooses the printout: 0 prints results only, 1 and 2 print one report each, and
            ' 3 prints both.
            Select Case prsw
                Case 0
                    Call sprintres()
                Case 1
                    Call sprintft()
                Case 2
                    Call sprintfn()
                Case 3
                    Call sprintft()
                    Call sprintfn()
            End Select
        Next j
        FileClose()
        ' With mrunsw above 1 the configs are temporary files, so the user is offered their
        ' deletion. Otherwise control falls through to MULTIRUNDONE, where the same test is false
        ' and the routine simply exits.
        If mrunsw > 1 Then
            minrun = 0
            srunfrm2_Form.Show()
			flagRunSimFormShown = 1
            Beep()
            resp = MsgBox("Processing Completed, Delete Temporary Config Files?", MsgBoxStyle.YesNo, "End Of Processing")
            If resp = vbYes Then
                ' Any failed delete jumps to NOKILL1, so the remaining files in the list are left
                ' in place.
                On Error GoTo KILLERR1
                For i = 1 To nruns
                    Kill(mrunnam(i - 1))
                Next i
NOKILL1:
                On Error GoTo 0
                ' The deletions are followed by reloading the configuration named in namwiz.
                nam = namwiz
                Call readsim()
            End If
            Exit Sub
        Else
            Beep()
            minrun = 0
            srunfrm2_Form.Show()
            flagRunSimFormShown = 1
            MsgBox("Processing Completed, Press OK to Continue.", MsgBoxStyle.OkOnly, "End Of Processing")
        End If
MULTIRUNDONE:
        ' A stopped batch closes the print files too, so what was printed so far is written out.
        FileClose()
        If mrunsw > 1 Then
            srunfrm2_Form.Show()
            flagRunSimFormShown = 1
            minrun = 0
            resp = MsgBox("Processing Stopped, Delete Temporary Config Files?", MsgBoxStyle.YesNo, "End Of Processing")
            If resp = vbYes Then
                On Error GoTo KILLERR2
                For i = 1 To nruns
                    Kill(mrunnam(i - 1))
                Next i
NOKILL2:
                On Error GoTo KILLERR3
                ' jotr is a local with no assignment here, so this nested delete loop depends on
                ' that value.
                For k = 1 To jotr
                    For j = 1 To numimages
                        Kill(basename(j, k))
                    Next j
                Next k
DELETETFILES:
                On Error GoTo 0
                nam = namwiz
                Call readsim()
                minrun = 0
            End If
        End If
        Exit Sub
KILLERR1:
        Resume NOKILL1
KILLERR2:
        Resume NOKILL2
KILLERR3:
        Resume DELETETFILES

    End Sub

    Public Sub readrpt()
        Dim i As String
        Dim tline As String
        ' Every error, including those raised while reading records, goes to nfile, which offers a
        ' retry.
        On Error GoTo nfile
L2000:
        errsw = 0

        FileOpen(1, nam, OpenMode.Input)
        ' Blank padding in slot 0 makes the first record's date and time differ from it, so that
        ' record opens group 1.
        mdate(0) = Space(10)
        mtime(0) = Space(8)
        BCOUNT = 0
        ' The first two lines of the file are skipped as headers.
        tline = LineInput(1)
        tline = LineInput(1)
        ' Each record has 14 fields, and each one overwrites slot 1 of its array, so only the last
        ' record's values remain afterwards. A new group is counted only when the date or time
        ' differs from the one just before it: the times A, A, B give a BCOUNT of 2, while A, B, A
        ' give 3.
        Do While Not EOF(1)
            Input(1, bsysid(1))
            Input(1, bdate(1))
            Input(1, btime(1))
            Input(1, BDESC(1))
            Input(1, BPGN(1))
            Input(1, BPER(1))
            Input(1, BPRTY(1))
            Input(1, BCPU(1))
            Input(1, BTOT(1))
            Input(1, BIFACPU(1))
            Input(1, BIFA(1))
            Input(1, BCUM(1))
            Input(1, bmpl(1))
            Input(1, bxper(1))
            If bdate(1) <> mdate(BCOUNT) Or btime(1) <> mtime(BCOUNT) Then
                BCOUNT = BCOUNT + 1
                mdate(BCOUNT) = bdate(1)
                mtime(BCOUNT) = btime(1)
            End If
        Loop

        FileClose(1)
        Exit Sub

nfile:
        Beep()
        i = MsgBox(Str(Err.Number) & " " & ErrorToString(), MsgBoxStyle.RetryCancel, "ERROR OPENING " & nam)
        ' A result of 4 is Retry, which reopens the file from the start. Cancel sets errsw to 1
        ' for the caller.
        If i = 4 Then
            FileClose(1)
            Resume L2000
        End If
        Resume NOFILE
NOFILE:
        FileClose()
        errsw = 1
        On Error GoTo 0
        Exit Sub
    End Sub


    Public Sub changelog()
	End Sub
	
    Public Sub saveas()
        Dim i As Integer
        Dim retval As String
        Dim outfile As New SaveFileDialog
        Call chkchg()
        On Error GoTo PROBLEM

        ' The dialog starts in cp3kdir when zCPbr has a valid build, otherwise in the last used
        ' directory, if one has been recorded.
        If zCPbr.buildValid = True Then
            ChDir(cp3kdir)
            outfile.InitialDirectory = cp3kdir
        Else
            If dirsw = 1 Then
                ChDir(dirpath)
                outfile.InitialDirectory = dirpath
            End If
        End If

        retval = nam

        outfile.Filter = "*.SIM Files|*.SIM"
        outfile.FileName = nam
        outfile.AddExtension = True

        ' Cancelling the dialog leaves nam unchanged and writes nothing.
        If System.Windows.Forms.DialogResult.OK <> outfile.ShowDialog() Then Exit Sub
        nam = outfile.FileName
        ' The directory remembered for the next save is the process's current directory, read
        ' after the dialog closes.
        dirpath = CurDir()
        dirsw = 1
        Call sgetscreens()
        ' If sgetscreens reports errors, the save is abandoned before the output file is opened.
        If errsw > 0 Then
            FileClose()
            Exit Sub
        End If
        FileClose(1)
        On Error GoTo PROBLEM

        FileOpen(1, nam, OpenMode.Output)
        writeout()
        i = Len(nam)
        Do While i >= 1
            If Mid(nam, i, 1) <> " " Then Exit Do
            i = i - 1
        Loop
        ' A bare default.sim is expanded to the application folder, so the recent-file list and
        ' the window titles show the full path.
        If nam = "default.sim" Then nam = My.Application.Info.DirectoryPath & "\" & nam

        'We should gray the newly saved file, but don't Display the dormant files
        For i = 1 To opfcount
            ' If the name is already among the first opfcount menu entries, the menu is left as it
            ' is.
            If RENVOVO.mdistart.mnfname((i - 1)).Text = nam Then GoTo FNAMESET
        Next i

        'Here we are about to add a new item to the menu
        opfcount = opfcount + 1
        ' The list holds at most 4 names; when full, the oldest is dropped by the shift below.
        If opfcount > 4 Then opfcount = 4

        'Shift the last 3 down one
        For i = 3 To 1 Step -1
            RENVOVO.mdistart.mnfname(i).Text = RENVOVO.mdistart.mnfname(i - 1).Text
        Next i
        RENVOVO.mdistart.mnfname(0).Text = nam
        RENVOVO.mdistart.mnfname(0).Visible = True
        RENVOVO.mdistart.mnfname(0).Checked = True
        For i = 1 To 3
            RENVOVO.mdistart.mnfname(i).Checked = False
            ' Entries are shown only up to opfcount. Going from 2 to 3 names, for example, shows
            ' entries 1 and 2 and hides entry 3.
            If i + 1 <= opfcount Then
                RENVOVO.mdistart.mnfname(i).Visible = True
            Else
                RENVOVO.mdistart.mnfname(i).Visible = False
            End If
        Next i

FNAMESET:
        ans = MsgBox("Model Successfully Saved as " + nam, MsgBoxStyle.OkOnly, "Save Model")
        ' The saved name is put into every configuration window title so they all show the current
        ' file.
        screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " & nam
        screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " & nam
        screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " & nam
        zconfig_Form.Text = "ZAAP Configuration Screen  Config Filename = " & nam
        zworkl_Form.Text = "ZAAP Workload Screen  Config Filename = " & nam
        zlparscr_Form.Text = "ZAAP LPAR Screen  Config Filename = " & nam
        iconfig_Form.Text = "ZIIP Configuration Screen  Config Filename = " & nam
        iworkl_Form.Text = "ZIIP Workload Screen  Config Filename = " & nam
        ilparscr_Form.Text = "ZIIP LPAR Screen  Config Filename = " & nam
        Exit Sub
' Any error while saving jumps here, closes the file and reports the error.
PROBLEM:
        FileClose(1)
        MsgBox(Str(Err.Number) & " " & ErrorToString(), MsgBoxStyle.OkOnly, "ERROR SAVING " & nam)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Saves to the current nam without a dialog, an error handler, a recent-file update or a title
    ''' update.
    ''' </summary>
    Public Sub saveit()
        Call chkchg()
        Call sgetscreens()
        If errsw > 0 Then
            FileClose()
            Exit Sub
        End If
        FileClose(1)
        FileOpen(1, nam, OpenMode.Output)
        writeout()
        ans = MsgBox("Model Successfully Saved as " + nam, MsgBoxStyle.OkOnly, "Save Model")
    End Sub

    Public Sub Calcbusy()

        ' A zero simulated time would make every division fail, so all busy values keep their
        ' previous contents.
        If FTIME = 0 Then Exit Sub
        ' For example, fcputot 30 on NCPU 4 over FTIME 10 gives 100*30/40 = 75 percent.
        FPCPU = 100 * fcputot / (NCPU * FTIME)
        If FPCPU > 100 Then FPCPU = 100
        FMPCPU = 100 * fcputotm / (NCPU * FTIME)
        If FMPCPU > 100 Then FMPCPU = 100

        'The following is a kludge in case the Minimum CPU is higher than PLC
        If NLCPU1 > 0 Then
            ' The busy share of all engines is rescaled to the smaller logical count: 50 percent
            ' on 4 engines with NLCPU1 of 2 gives 100, the cap.
            FLOGCPU = FMPCPU * NCPU / NLCPU1
        Else
            FLOGCPU = 0
        End If

        If FLOGCPU > 100 Then FLOGCPU = 100
        GTBUSY = FPCPU
        GMBUSY = FMPCPU
        GMLBUSY = FLOGCPU

        ' The zAAP and zIIP pools are computed only when their switches are on. They reuse the
        ' same working variables, so each result is copied out before the next pool overwrites it.
        If zaapsw = 0 Then GoTo SKIPZAP
        FPCPU = 100 * zfcputot / (zncpu * FTIME)
        If FPCPU > 100 Then FPCPU = 100
        FMPCPU = 100 * zfcputotm / (zncpu * FTIME)
        If FMPCPU > 100 Then FMPCPU = 100

        'The following is a kludge in case the Minimum CPU is higher than PLC
        If zNLCPU1 > 0 Then
            FLOGCPU = FMPCPU * zncpu / zNLCPU1
        Else
            FLOGCPU = 0
        End If

        If FLOGCPU > 100 Then FLOGCPU = 100
        ZTBUSY = FPCPU
        ZMBUSY = FMPCPU
        ZMLBUSY = FLOGCPU
SKIPZAP:

        If ziipsw = 0 Then Exit Sub
        FPCPU = 100 * ifcputot / (incpu * FTIME)
        If FPCPU > 100 Then FPCPU = 100
        FMPCPU = 100 * ifcputotm / (incpu * FTIME)
        If FMPCPU > 100 Then FMPCPU = 100

        'The following is a kludge in case the Minimum CPU is higher than PLC
        If iNLCPU1 > 0 Then
            FLOGCPU = FMPCPU * incpu / iNLCPU1
        Else
            FLOGCPU = 0
        End If

        If FLOGCPU > 100 Then FLOGCPU = 100
        ITBUSY = FPCPU
        IMBUSY = FMPCPU
        IMLBUSY = FLOGCPU


    End Sub
    Public Sub CalcbusyOld()
        Dim i, j, o As Integer

        ' A zero simulated time would make every division fail, so all busy values keep their
        ' previous contents.
        If FTIME = 0 Then Exit Sub
        FLOGCPU = 0

        ' Sums the per-engine busy times. fshro is added as a fraction before scaling: a sum of 20
        ' on 4 engines over FTIME 10, with fshro 0.1, gives 100*(0.5+0.1) = 60.
        For i = 1 To NCPU
            FLOGCPU = FLOGCPU + fcput(i)
        Next i
        FPCPU = 100 * (FLOGCPU / (NCPU * FTIME) + fshro)
        If FPCPU > 100 Then FPCPU = 100

        ' With the same sum of 20 and NLCPU1 of 2, the logical busy is 100*20/20 = 100, and the
        ' engine busy becomes 100*2/4 = 50.
        FLOGCPU = 100 * FLOGCPU / (NLCPU1 * FTIME)
        If FLOGCPU > 100 Then FLOGCPU = 100

        FMPCPU = FLOGCPU * NLCPU1 / NCPU
        If FMPCPU > 100 Then FMPCPU = 100

        GTBUSY = FPCPU
        GMBUSY = FMPCPU
        GMLBUSY = FLOGCPU
        If zaapsw <> 1 Then GoTo SKIPZAP
        FLOGCPU = 0
        For j = 1 To zncpu
            FLOGCPU = FLOGCPU + zfcput(j)
        Next j
        zFPCPU = 100 * (FLOGCPU / (zncpu * FTIME) + zfshro)
        If zFPCPU > 100 Then zFPCPU = 100

        ' A zero or negative logical count gives zero logical busy for this pool instead of a
        ' division.
        If zNLCPU1 <= 0 Then
            FLOGCPU = 0
        Else
            FLOGCPU = 100 * FLOGCPU / (zNLCPU1 * FTIME)
        End If

        If FLOGCPU > 100 Then FLOGCPU = 100

        FMPCPU = FLOGCPU * zNLCPU1 / zncpu
        If FMPCPU > 100 Then FMPCPU = 100

        ZTBUSY = zFPCPU
        ZMBUSY = FMPCPU
        ZMLBUSY = FLOGCPU
SKIPZAP:

        If ziipsw <> 1 Then GoTo SKIPIIP
        FLOGCPU = 0
        For o = 1 To incpu
            FLOGCPU = FLOGCPU + ifcput(o)
        Next o
        iFPCPU = 100 * (FLOGCPU / (incpu * FTIME) + ifshro)
        If iFPCPU > 100 Then iFPCPU = 100

        If iNLCPU1 <= 0 Then
            FLOGCPU = 0
        Else
            FLOGCPU = 100 * FLOGCPU / (iNLCPU1 * FTIME)
        End If

        If FLOGCPU > 100 Then FLOGCPU = 100

        FMPCPU = FLOGCPU * iNLCPU1 / incpu
        If FMPCPU > 100 Then FMPCPU = 100

        ITBUSY = iFPCPU
        IMBUSY = FMPCPU
        IMLBUSY = FLOGCPU
SKIPIIP:

    End Sub

End Module
