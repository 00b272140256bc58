' Lets the user list up to eight candidate processors, then writes one simulation file per
' processor plus one per growth rate and time interval, and starts the multi-run. Each Repeat
' button duplicates its processor row into the next slot. Each Select button fills a row from the
' shared CPUData_inst catalogue. run_Click validates the run settings and resolves the base file
' name into nmx. For each visible row it rereads that base file, overrides processor and LPAR
' values, and asks lparwiz for settings. It then writes a base file, rereads it for each growth
' rate, compounds growth per interval and writes a file each time. Every file name goes into
' mrunnam before printquest and mrunprog run.
Partial Friend Class runwizard
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region

    Private Sub rep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rep.Click
        ' icpux is the 0-based row whose Repeat button was pressed.
        Dim icpux As Short = rep.GetIndex(eventSender)

        ' Row 0 is taken as always shown, so the scan starts at 1; numcpsel becomes the first
        ' hidden row, i.e. the count of rows in use.
        Dim irx As Integer
        irx = 1
        Do While irx <= 7
            If NUMCPUS(irx).Visible = False Then
                numcpsel = irx
                GoTo exitD
            End If
            irx = irx + 1
        Loop
        ' Rows 1 to 7 are all visible, so all eight slots are full and the click does nothing.
        numcpsel = 8
exitD:
        ' Rows are shifted down from the first free slot to icpux+1, copying each from the row
        ' above. Example: rows 0-2 used, rep(1) clicked: numcpsel=3, row 3 gets row 2, row 2 gets
        ' row 1, so row 1 now appears twice and numcpsel becomes 4.
        If numcpsel <> 8 Then
            For irx = numcpsel To icpux + 1 Step -1
                CPUDESCR(irx).Text = CPUDESCR(irx - 1).Text
                CPUDESCR(irx).Visible = True
                CPUSPEED(irx).Text = CPUSPEED(irx - 1).Text
                CPUSPEED(irx).Visible = True
                NUMCPUS(irx).Text = NUMCPUS(irx - 1).Text
                NUMCPUS(irx).Visible = True
                HiperY(irx).Checked = HiperY(irx - 1).Checked
                HiperN(irx).Checked = HiperN(irx - 1).Checked
                HiperRB(irx).Visible = True
                HiperRB(irx).Enabled = HiperRB(irx - 1).Enabled
                del(irx).Visible = True
                rep(irx).Visible = True
                cpunum(irx).Visible = True
                sel(irx).Visible = True
            Next irx
            numcpsel = numcpsel + 1
        End If
    End Sub

    Private Sub rep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles rep.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = rep.GetIndex(eventSender)
        Dim helpin As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Str pads a leading space; Index+1 shows the 1-based processor number.
            helpin = "Field Name => Repeat Pushbutton - (Processor #" & Str(Index + 1) & ")"
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            helpin = " "
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            helpin = "Description => Click or press Enter to replicate this processor"
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            My.Forms.fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub run_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Run.Click
        ' Static, so the izAAPonzIIP value kept per row number survives between clicks.
        Static kw(8) As Integer

        Dim iq, ikix, irx As Integer
        ' Same row count as in rep_Click; numcpsel sets how many processors are run.
        For irx = 1 To 7
            If NUMCPUS(irx).Visible = False Then
                numcpsel = irx
                GoTo exitB
            End If
        Next irx
        numcpsel = 8
exitB:
        ' CDbl then CInt rounds a decimal entry to an Integer; text that is not numeric raises an
        ' error here.
        Dim um As Integer = CInt(CDbl(wruntime.Text))
        Dim zim, numyrv, ja, ia, mry, igr As Integer
        Dim nmx, bnm, runlbl As String
        Dim grn As Double

        If um < 10 Or um > 10000 Then
            MsgBox("Model Run Time must be between 10 and 10,000..Press OK to Continue", , "Value Error")
            Exit Sub
        End If
        numgrowv = CInt(numgr.Text)
        If numgrowv < 0 Or numgrowv > 12 Then
            MsgBox("# of Growth Rates must be between 0 and 12..Press OK to Continue", , "Value Error")
            Exit Sub
        End If

        If Not IsNumeric(numyr.Text) Then
            MsgBox("Number Of Intervals must be between 0 and 12..Press OK to Continue", , "Value Error")
            Exit Sub
        End If
        ' The first character's code and the value are checked here.
        zim = Asc(numyr.Text)
        numyrv = CInt(numyr.Text)
        ' A leading sign fails the character check ("-3" starts with code 45), so a negative
        ' interval count is refused even though CInt would accept it.
        If zim < 48 Or zim > 60 Or numyrv > 12 Then
            MsgBox("Number Of Intervals must be between 0 and 12..Press OK to Continue", , "Value Error")
            Exit Sub
        End If

        If numgrowv > 0 And numyrv = 0 Then
            mry = MsgBox("You selected at least 1 Growth Rate but 0 Time Intervals, Continue Processing?", MsgBoxStyle.YesNo, "??")
            If mry = MsgBoxResult.No Then Exit Sub
        End If
        If numgrowv = 0 And numyrv > 0 Then
            mry = MsgBox("You selected at least 1 Time Interval but 0 Growth Rates, Continue Processing?", MsgBoxStyle.YesNo, "??")
            If mry = MsgBoxResult.No Then Exit Sub
        End If


        nam = CStr(basename.Text)
        ' Scans from the right past trailing spaces; at the last non-space character it keeps any
        ' extension found anywhere to its left, or else adds one. Example: "PROD  " gives
        ' "PROD.SIM", "PROD.DAT" stays "PROD.DAT".
        For irx = Len(nam) To 1 Step -1
            If Mid(nam, irx, 1) = " " Then GoTo aa
            iq = irx
            For ikix = iq To 1 Step -1
                If Mid(nam, ikix, 1) = "." Then
                    nam = Strings.Left(nam, iq)
                    GoTo bb
                End If
            Next ikix
            nam = Strings.Left(nam, iq) & ".SIM"
            GoTo bb
aa:
        Next irx
        ' Reached only for an empty or all-space name, so the previous name namsave is used.
        nam = namsave
bb:
        ' nmx keeps the resolved base name; nam is overwritten by every file built below.
        nmx = nam
        readsim()
        ' readsim reports failure through errsw=1; nam is put back so later reads use the earlier
        ' name.
        If errsw = 1 Then
            nam = namsave
            MsgBox("Error Reading " & nmx & " ..Press OK to Continue", , "File Error")
            Exit Sub
        End If
        ' With the switch off, the counts are set to 1, and entry 1 of each list takes the first
        ' LPAR's name.
        If zaapsw = 0 Then
            znlpars = 1
            zmlpars = 1
        End If
        zlpname(1) = lpname(1)
        If ziipsw = 0 Then
            inlpars = 1
            imlpars = 1
        End If
        ilpname(1) = lpname(1)

        ' Every growth rate is checked before any file is written, so a bad value stops the run
        ' with nothing created.
        For irx = 1 To mlpars
            For ikix = 1 To numgrowv
                If lpgrowth(irx, ikix) < -500 Or lpgrowth(irx, ikix) > 500 Then
                    MsgBox("Invalid LPAR Growth, LPAR Growth % must be between -500 and 500..Press OK to Continue", , "Value Error")
                    Exit Sub
                End If
            Next ikix
        Next irx

        nruns = 0
        bnm = ""
        runlbl = ""
        ' The base file is reread for each processor, so values changed by the previous row's
        ' growth passes do not carry over.
        For icpuz = 1 To numcpsel
            nam = nmx
            readsim()
            ja = zaapsw
            ia = ziipsw
            ' lpadjust uses the file's NCPU, before NCPU is replaced by this row's engine count.
            For irx = 1 To mlpars
                lpadjust(irx) = NLCPU(irx) / NCPU
            Next irx
            ' Form controls are 0-based while icpuz counts from 1.
            cpu = CPUDESCR(icpuz - 1).Text
            fmips = CDbl(CPUSPEED(icpuz - 1).Text)
            NCPU = CInt(NUMCPUS(icpuz - 1).Text)
            If HiperY(icpuz - 1).Checked Then
                hypthr = "Y"
            Else
                hypthr = "N"
            End If
            ' Only when zCPbr holds valid data and ans is Yes do its per-row availability flags
            ' and LPAR tables replace those read from the file.
            If zCPbr.rwValid And ans = vbYes Then
                If zCPbr.rw_zaapAvailable(icpuz - 1) = "Y" Then
                    ja = 1
                Else : ja = 0
                End If
                If zCPbr.rw_ziipAvailable(icpuz - 1) = "Y" Then
                    ia = 1
                Else : ia = 0
                End If
            End If
            If zCPbr.rwValid And ans = vbYes Then ' override
                nlpars = zCPbr.rw_numberofCPLpars(icpuz - 1)
                For irx = 0 To nlpars - 1
                    lpname(irx + 1) = zCPbr.rw_cpLparName(icpuz - 1)(irx)
                    NLCPU(irx + 1) = zCPbr.rw_cpLparLcp(icpuz - 1)(irx)
                    NWTS(irx + 1) = zCPbr.rw_cpLparWeight(icpuz - 1)(irx)
                    capsw(irx + 1) = zCPbr.rw_cpLparCap(icpuz - 1)(irx)
                Next irx
            End If
            Dim kxx As New lparwiz()
            kxx.sizeIt()
            kxx.basezaap = ja
            kxx.baseziip = ia
            kxx.ShowDialog()
            ' wizswi=0 means lparwiz was cancelled; the run stops, and files already written for
            ' earlier rows stay.
            If wizswi = 0 Then Exit Sub
            kw(icpuz) = izAAPonzIIP
            If UCase(Strings.Right(nam, 4)) = ".SIM" Then
                nam = Strings.Left(nam, Len(nam) - 4)
            End If
            ' Trim(Str()) drops Str's leading space. Example: nmx "PROD.SIM", cpu "2964/701", row
            ' 1 gives "PROD.CPU#1.2964-701#1.Base.SIM"; slashes become dashes.
            nam = nam & ".CPU#" & Trim(Str(icpuz))
            runlbl = "Base"
            bnm = Trim(cpu)
            For irx = 1 To Len(bnm)
                If Mid(bnm, irx, 1) = "/" Or Mid(bnm, irx, 1) = "\" Then Mid(bnm, irx, 1) = "-"
            Next irx
            bnm = bnm & "#" & Trim(Str(icpuz))
            nam = nam & "." & Trim(bnm) & "." & runlbl & ".SIM"
            ' For the first row title is left as it stands after readsim.
            If icpuz = 1 Then
            Else
                title = "Wiz Created " & Trim(cpu) & "-" & runlbl
            End If
            ' cpnam keeps this row's base file name so each growth rate below can restart from it.
            cpnam(icpuz) = nam
            FTOTIM = um
            ' File 1 is closed first so an earlier open handle does not block the new open; an
            ' open failure jumps to 456.
            On Error GoTo 456
            FileClose({1})
            FileOpen(1, nam, OpenMode.Output)
            On Error GoTo 0
            GoTo 789
456:
            MsgBox("Error Opening " & nam & " ..Press OK to Continue", , "File Error")
            On Error GoTo 0
            Exit Sub
789:
            writeout()
            ' nruns counts files written; mrunnam and mrunzAAPonzIIP are filled from index 0.
            nruns = nruns + 1
            mrunnam(nruns - 1) = nam
            mrunzAAPonzIIP(nruns - 1) = izAAPonzIIP
            ' Each growth rate rereads this row's base file, so rates never compound on one
            ' another.
            For igr = 1 To numgrowv
                nam = cpnam(icpuz)
                readsim()
                If errsw = 1 Then
                    nam = namsave
                    MsgBox("Error Reading " & cpnam(icpuz) & " ..Press OK to Continue", , "File Error")
                    Exit Sub
                End If
                ' Intervals compound because values are not reread between them: 10% gives 1.1,
                ' 1.21, then 1.331 times the base. Rate 1 scales the workloads.
                For iyrz = 1 To numyrv
                    grn = (100 + lpgrowth(1, igr)) / 100
                    For irx = 1 To nas
                        ' Workloads of type B or b have fterms scaled and copied to ftermx; others
                        ' have their arrival rate scaled.
                        If MS(irx) = "B" Or MS(irx) = "b" Then
                            fterms(irx) = grn * fterms(irx)
                            ftermx(irx) = fterms(irx)
                        Else
                            FARRIV(irx) = grn * FARRIV(irx)
                        End If
                    Next irx
                    For irx = 2 To mlpars
                        Dim grw As Double = (100 + lpgrowth(irx, igr)) / 100
                        FLMIPS(irx) = grw * FLMIPS(irx)
                    Next irx
                    ' Entries are matched to LPARs by name. When no name matches, the For leaves
                    ' ikix at mlpars+1, so the entry is not scaled.
                    For irx = 2 To zmlpars
                        For ikix = 2 To mlpars
                            If zlpname(irx) = lpname(ikix) Then GoTo lpfound
                        Next ikix
lpfound:
                        If ikix <= mlpars Then
                            grn = (100 + lpgrowth(ikix, igr)) / 100
                            zFLMIPS(irx) = grn * zFLMIPS(irx)
                        End If
                    Next irx
                    For irx = 2 To imlpars
                        For ikix = 2 To mlpars
                            If ilpname(irx) = lpname(ikix) Then GoTo lpfound2
                        Next ikix
lpfound2:
                        If ikix <= mlpars Then
                            grn = (100 + lpgrowth(ikix, igr)) / 100
                            iFLMIPS(irx) = grn * iFLMIPS(irx)
                        End If
                    Next irx

                    Call growwklds(99)

                    ' Interval files are named from nmx, not from the row's base file name.
                    nam = Trim(nmx)
                    If UCase(Strings.Right(nam, 4)) = ".SIM" Then
                        nam = Strings.Left(nam, Len(nam) - 4)
                    End If
                    nam = nam & ".CPU#" & Trim(Str(icpuz))

                    ' Example: period "Year", interval 2, rate 10, growth #1 gives
                    ' "Year2@10%-Growth #1".
                    runlbl = period.Text & Trim(Str(iyrz)) & "@" & Trim(Str(lpgrowth(1, igr))) & "%-Growth #" & Trim(Str(igr))
                    bnm = Trim(cpu)
                    For irx = 1 To Len(bnm)
                        If Mid(bnm, irx, 1) = "/" Or Mid(bnm, irx, 1) = "\" Then Mid(bnm, irx, 1) = "-"
                    Next irx
                    bnm = bnm & "#" & Trim(Str(icpuz))
                    nam = nam & "." & Trim(bnm) & "." & runlbl & ".SIM"
                    title = "Wiz Created " & Trim(bnm) & "-" & runlbl

                    FileOpen(1, nam, OpenMode.Output)
                    writeout()
                    nruns = nruns + 1
                    mrunnam(nruns - 1) = nam
                    mrunzAAPonzIIP(nruns - 1) = izAAPonzIIP
                Next iyrz
            Next igr
        Next icpuz
        ' After every row, the form closes and printquest is shown with output files in the
        ' current directory.
        FileClose({2})
        mrunsw = 2
        cswi = 0
        Me.Close()
        printquest_Form = New printquest()
        printquest_Form.sizeIt()
        printquest_Form.fntextV = CurDir() & "\SIM.PRT"
        printquest_Form.fnnumericV = CurDir() & "\SIM.NUM"
        printquest_Form.ShowDialog()
        Microsoft.VisualBasic.Compatibility.VB6.Support.SetDefault(printquest_Form.Command1, True)
        ' prsw=-1 stops here, so mrunprog does not start.
        If prsw = -1 Then Exit Sub
        mrunprog()
        srunfrm2_Form.Hide()

    End Sub


    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        Dim Index As Short = sel.GetIndex(eventSender)

        ' cptr records which row is being selected.
        cptr = Index
        Dim NewCPUP As New CPUSelect("GCP")
        NewCPUP.startingCPU = CPUDESCR(Index).Text

        If NewCPUP.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The catalogue fills the description, engine count and single-engine speed for the
            ' chosen entry.
            CPUDESCR(Index).Text = CPUData_inst.processor("GCP", NewCPUP.cpuIndex)
            NUMCPUS(Index).Text = CPUData_inst.engines("GCP", NewCPUP.cpuIndex)
            CPUSPEED(Index).Text = CPUData_inst.OneEngineMIPS("GCP", NewCPUP.cpuIndex)
            Dim aat As Integer = CPUData_inst.getIndex("GCP", CPUDESCR(Index).Text)
            ' A processor not in the catalogue (getIndex -1) defaults to Hiper Yes.
            If aat <> -1 Then
                If CPUData_inst.HiperDispatch(CPUDESCR(Index).Text) = "H" Then
                    HiperY(Index).Checked = True
                    HiperN(Index).Checked = False
                Else : HiperN(Index).Checked = True
                    HiperY(Index).Checked = False
                End If
            Else
                HiperY(Index).Checked = True
                HiperN(Index).Checked = False
            End If
        End If
    End Sub


    Private Sub sel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles sel.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = sel.GetIndex(eventSender)
        Dim helpin As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            helpin = "Field Name => Select Pushbutton - (Processor #" & Str(Index + 1) & ")"
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            helpin = " "
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            helpin = "Description => Click or press Enter to display processor selection table"
            My.Forms.fieldhlp.helpbox.Items.Add(helpin)
            My.Forms.fieldhlp.ShowDialog()

        End If
    End Sub

    Private Sub tabldspl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabldspl.Click
        ' Unlike run_Click, the name is read exactly as typed, and numgr is used without its 0-12
        ' check.
        nam = basename.Text
        readsim()
        numgrowv = CInt(numgr.Text)
        startw = 1
        wizind = 1
        Dim NewgTable As New ngrowth
        NewgTable.growswV = 1
        NewgTable.numgrowthV = numgrowv
        NewgTable.sizeIt()
        NewgTable.ShowDialog()
    End Sub


    Private Sub wruntime_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Enter
        ' FromOle reads &HFF as red, since OLE colours store blue in the high byte.
        wruntime.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub


    Private Sub wruntime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wruntime.Leave
        ' &HFF0000 is blue in OLE order, so the field reverts when focus leaves.
        wruntime.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
End Class
