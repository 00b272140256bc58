' Model files and the nine screens: open (and the recent-file entries), save, screen edits, Edit >
' Copy/Cut/Insert on a workload row, View > Expanded Tab. MODEL3.SIM is a Version 03 model with 3
' workloads and 2 LPARs; OLD02.SIM is the same model written as Version 02.
Public Class ModelTests

    ' Starts the program and opens MODEL3.SIM from a fresh folder as File > Open does.
    Private Function OpenModel3(ByVal main As mdistart) As String
        Dim folder As String = UseFolder("model/MODEL3.SIM", "model/OLD02.SIM")
        MODULEM.opfswi = 0
        MODULEM.nam = Path.Combine(folder, "MODEL3.SIM")
        Simulator.readsim()
        Assert.Equal(0, MODULEM.errsw)
        Return folder
    End Function

    ' File > Save; a timer closes the "Model Successfully Saved" box that saveit ends with.
    Private Sub SaveModel()
        ClosingModalWindows(Sub() StartProgram().mnsave.PerformClick())
        Assert.Equal(0, MODULEM.errsw)
    End Sub

    <Fact>
    Public Sub OpenFillsTheScreensRewritesAnOlderVersionAndReopensFromTheRecentList()
        Dim main As mdistart = StartProgram()
        Dim folder As String = OpenModel3(main)
        Assert.Equal("MODEL THREE", MODULEM.screen1s_Form.TITLE.Text)
        Assert.Equal("3", MODULEM.screen1s_Form.numwkl.Text)
        Assert.Equal("BATCHA", MODULEM.screen2s_Form.wklname(1).Text)
        Assert.Equal("3.00", MODULEM.screen2s_Form.numterm(1).Text)
        Assert.Equal("TEST", MODULEM.screen3s_Form.lpnm(1).Text)
        Assert.Equal("ITEST", MODULEM.ilparscr_Form.lpnm(1).Text)
        Assert.EndsWith("MODEL3.SIM", MODULEM.iworkl_Form.Text)

        MODULEM.nam = Path.Combine(folder, "OLD02.SIM")
        Simulator.readsim()
        Assert.Equal(0, MODULEM.errsw)
        Assert.Equal("OLD MODEL", MODULEM.screen1s_Form.TITLE.Text)
        Dim lines As String() = File.ReadAllLines(MODULEM.nam)
        Assert.Equal("Version 03", lines(0))
        Assert.Equal("""N"",0", lines(lines.Length - 1))
        Assert.Equal(MODULEM.nam, main.mnfname(0).Text)

        ' File > recent 2 is MODEL3.SIM.
        main.mnfname(1).PerformClick()
        Assert.Equal(0, MODULEM.errsw)
        Assert.Equal("MODEL THREE", MODULEM.screen1s_Form.TITLE.Text)
        Assert.True(main.mnfname(1).Checked)
        Assert.EndsWith("MODEL3.SIM", MODULEM.screen3s_Form.Text)
        MODULEM.opfswi = 0
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditedScreenValues()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        MODULEM.screen2s_Form.plnth(1).Text = "4.5"
        MODULEM.screen3s_Form.lpnm(1).Text = "TESTB"
        MODULEM.screen1s_Form.numwkl.Text = "4"
        SaveModel()
        Assert.Equal(4.5, MODULEM.FPATH(2))
        Assert.Equal("TESTB", MODULEM.lpname(2))
        Assert.Equal(4, MODULEM.nas)
        Assert.Equal("TSO", MODULEM.wkl(4))
        Dim saved As String = File.ReadAllText(MODULEM.nam)
        Assert.Contains("""TESTB"",", saved)
        Assert.Contains("""TSO"",", saved)
        Assert.Contains(",4.5,", saved)
    End Sub

    Private ReadOnly dialogs As New DialogAnswers

    <Fact>
    Public Sub ScreenEditsSelectACpuReplicateAWorkloadAndMultiplyAllArrivalRates()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        ' The processor table CPUSelect, shown modally by the Select button, is answered with row 5.
        dialogs.Answer(Of CPUSelect)(Sub(c)
                                          c.DataGridView1.ClearSelection()
                                          c.DataGridView1.Rows(5).Selected = True
                                      End Sub)
        MODULEM.screen1s_Form.sel.PerformClick()
        Assert.Equal(MODULEM.CPUData_inst.processor("GCP", 5), MODULEM.screen1s_Form.cpudescr.Text)
        Assert.Equal(CStr(MODULEM.CPUData_inst.engines("GCP", 5)), MODULEM.screen1s_Form.numcpus.Text)

        MODULEM.screen2s_Form.rep(0).PerformClick()
        Assert.Equal(4, MODULEM.nas)
        Assert.Equal("ONLINE", MODULEM.screen2s_Form.wklname(1).Text)
        Assert.Equal("4", MODULEM.screen1s_Form.numwkl.Text)

        Dim f As New multall
        f.Show()
        f.multfactor.Text = "2"
        f.OK1.PerformClick()
        Assert.Equal(20.0, MODULEM.FARRIV(1))
        Assert.Equal(6.0, MODULEM.ftermx(3))
        Assert.Equal("10.00", MODULEM.screen2s_Form.arriv(3).Text)
        Assert.Equal(1, MODULEM.CHGSW)
        f.Close()
        MODULEM.multvalue = 1
    End Sub

    <Fact>
    Public Sub EditCopyCutInsertMoveAWorkloadRow()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        ' Workloads, then a click on that screen.
        main.mnscr2.PerformClick()
        MODULEM.screen2s_Form.Activate()
        Assert.Same(MODULEM.screen2s_Form, main.ActiveMdiChild)

        ' Copy workload 1 and insert it after workload 3.
        MODULEM.screen2s_Form.sel(0).PerformClick()
        main.mncopy.PerformClick()
        MODULEM.screen2s_Form.sel(2).PerformClick()
        main.mninsert.PerformClick()
        Assert.Equal(4, MODULEM.nas)
        Assert.Equal("ONLINE", MODULEM.screen2s_Form.wklname(3).Text)

        ' Cut workload 1: the rest move up, on the zIIP workload screen too.
        MODULEM.CHGSW = 0
        MODULEM.screen2s_Form.sel(0).PerformClick()
        main.mncut.PerformClick()
        Assert.Equal(3, MODULEM.nas)
        Assert.Equal("BATCHA", MODULEM.screen2s_Form.wklname(0).Text)
        Assert.Equal(0.125, CDbl(MODULEM.iworkl_Form.plnth(0).Text))
        Assert.Equal(1, MODULEM.CHGSW)
        SaveModel()
        Assert.Equal(0.125, MODULEM.ifpath(1))
        Assert.Equal(0.75, MODULEM.ifpath(3))
        Assert.Equal(0.5, MODULEM.zfpath(3))
    End Sub

    <Fact>
    Public Sub ExpandedTabPutsTheCaptionBoxesInTheTabOrderAndTakesThemOut()
        Dim main As mdistart = StartProgram()
        ' View > Expanded Tab without its message box, as mntab_Click turns it on and off.
        main.mntab.Checked = True
        MODULEM.tabswi = 1
        MODULEM.tabon()
        Assert.True(MODULEM.screen1s_Form.label1(1).TabStop)
        Assert.True(MODULEM.screen3s_Form.LPNUM(14).TabStop)
        Assert.True(MODULEM.iworkl_Form.wklnum(0).TabStop)
        Assert.True(MODULEM.ilparscr_Form.label1(6).TabStop)
        main.mntab.Checked = False
        MODULEM.tabswi = 0
        MODULEM.taboff()
        Assert.False(MODULEM.screen1s_Form.label1(1).TabStop)
        Assert.False(MODULEM.screen3s_Form.LPNUM(14).TabStop)
        Assert.False(MODULEM.iworkl_Form.wklnum(0).TabStop)
        Assert.False(MODULEM.ilparscr_Form.label1(6).TabStop)
    End Sub

    ' The zIIP LPAR screen shows and saves the zIIP LPAR overhead, not the general one.
    <Fact>
    Public Sub ZiipLparOverheadShowsAndSavesItsOwnValue()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        Assert.Equal("3", MODULEM.ilparscr_Form.lpohper.Text)
        SaveModel()
        Assert.Equal(3.0, MODULEM.iFLPAROH)
        Assert.Equal(5.0, MODULEM.FLPAROH)
    End Sub

    ' Opening a model while an LPAR on the second page (16 or higher) is selected.
    <Fact>
    Public Sub OpenWithLpar17Selected()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        MODULEM.screen1s_Form.numlpars.Text = "17"
        MODULEM.chkchg()
        MODULEM.screen3s_Form.Next_Renamed.PerformClick()
        Assert.Equal("16", MODULEM.screen3s_Form.LPNUM(0).Text)
        MODULEM.screen3s_Form.lpsel(1).PerformClick()
        Assert.Equal(16, MODULEM.lpselected)
        Simulator.readsim()
        Assert.Equal(-1, MODULEM.lpselected)
        Assert.Equal(2, MODULEM.mlpars)
        Assert.Equal("1", MODULEM.screen3s_Form.LPNUM(0).Text)
    End Sub

    ' Leaving the zIIP number of CPUs caps the zIIP LPARs' logical CPUs, not the zAAP ones.
    <Fact>
    Public Sub ZiipNumberOfCpusCapsTheZiipLpars()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        Dim ic As iconfig = MODULEM.iconfig_Form
        ic.ActiveControl = ic.numcpus
        ic.numcpus.Text = "1"
        ic.ActiveControl = ic.CPUSPEED
        Assert.Equal(2.0, MODULEM.zNLCPU(1))
        Assert.Equal("2.00", MODULEM.zlparscr_Form.LCPUNUM(0).Text)
        Assert.Equal(1.0, MODULEM.iNLCPU(1))
        Assert.Equal("1.00", MODULEM.ilparscr_Form.LCPUNUM(0).Text)
    End Sub

    ' Saving while the workload screens show the page from workload 21 keeps the zIIP path
    ' lengths of workloads 1 to 20.
    <Fact>
    Public Sub SaveFromTheSecondWorkloadPageKeepsTheZiipPathLengths()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        MODULEM.screen1s_Form.numwkl.Text = "22"
        MODULEM.chkchg()
        MODULEM.screen2s_Form.Next_Renamed.PerformClick()
        Assert.Equal("21", MODULEM.iworkl_Form.wklnum(0).Text)
        SaveModel()
        Assert.Equal(22, MODULEM.nas)
        Assert.Equal(0.75, MODULEM.ifpath(1))
        Assert.Equal(0.125, MODULEM.ifpath(2))
    End Sub

    ' The workload multiplier on the page from workload 21 scales the workload on that row.
    <Fact>
    Public Sub WorkloadMultiplierOnTheSecondPageScalesWorkload21()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        MODULEM.screen1s_Form.numwkl.Text = "22"
        MODULEM.chkchg()
        MODULEM.screen2s_Form.Next_Renamed.PerformClick()
        MODULEM.screen2s_Form.mult(0).PerformClick()
        Dim f As multplier = Nothing
        For Each o As Form In Application.OpenForms
            If o.Visible AndAlso TypeOf o Is multplier Then f = DirectCast(o, multplier)
        Next
        f.multfactor.Text = "2"
        f.OK1.PerformClick()
        Assert.Equal(10.0, MODULEM.FARRIV(21))
        Assert.Equal(10.0, MODULEM.FARRIV(1))
        Assert.Equal("10.00", MODULEM.screen2s_Form.arriv(0).Text)
        f.Close()
        MODULEM.multvalue = 1
    End Sub

    ' Enter in the multiply-all factor box with more workloads than the page shows.
    <Fact>
    Public Sub MultiplyAllWithEnterOn22Workloads()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        MODULEM.screen1s_Form.numwkl.Text = "22"
        MODULEM.chkchg()
        Dim f As New multall
        f.Show()
        f.multfactor.Text = "2"
        ' The box's KeyPress handler, as an Enter key press raises it.
        f.GetType().GetMethod("multfactor_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.multfactor, New KeyPressEventArgs(Chr(13))})
        Assert.Equal("20.00", MODULEM.screen2s_Form.arriv(0).Text)
        Assert.Equal("10.00", MODULEM.screen2s_Form.arriv(19).Text)
        Assert.False(f.Visible)
        f.Close()
        MODULEM.multvalue = 1
    End Sub

    ' An older version has no zAAP on zIIP flag: opening one after a model that has it on
    ' leaves it off.
    <Fact>
    Public Sub OpeningAnOlderVersionLeavesZaapOnZiipOff()
        Dim main As mdistart = StartProgram()
        Dim folder As String = OpenModel3(main)
        MODULEM.iconfig_Form.zAAPonzIIPCB.CheckState = CheckState.Checked
        Assert.Equal(1, MODULEM.zAAPonzIIP)
        MODULEM.nam = Path.Combine(folder, "OLD02.SIM")
        Simulator.readsim()
        Assert.Equal(0, MODULEM.zAAPonzIIP)
        Assert.Equal(CheckState.Unchecked, MODULEM.iconfig_Form.zAAPonzIIPCB.CheckState)
    End Sub

    ' Boxes cleared and left: the Configuration screen's number of LPARs, the LPAR screen's
    ' logical CPUs and the zIIP number of CPUs; then OK on an empty multiply-all factor.
    <Fact>
    Public Sub ClearedBoxesAreLeftWithoutAnError()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        Dim s1 As screen1s = MODULEM.screen1s_Form
        s1.ActiveControl = s1.numlpars
        s1.numlpars.Text = ""
        s1.ActiveControl = s1.numwkl
        Assert.Equal("00", s1.numlpars.Text)
        MODULEM.chkchg()
        Assert.Equal(1, MODULEM.mlpars)

        Dim s3 As screen3s = MODULEM.screen3s_Form
        s3.ActiveControl = s3.LCPUNUM(0)
        s3.LCPUNUM(0).Text = ""
        s3.ActiveControl = s3.lpwt(0)
        Assert.Equal("", s3.LCPUNUM(0).Text)

        Dim ic As iconfig = MODULEM.iconfig_Form
        ic.ActiveControl = ic.numcpus
        ic.numcpus.Text = ""
        ic.ActiveControl = ic.CPUSPEED
        Assert.Equal(" 1", ic.numcpus.Text)

        Dim f As New multall
        f.Show()
        f.multfactor.Text = ""
        f.OK1.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal(10.0, MODULEM.FARRIV(1))
        f.Close()
    End Sub

    ' S on the Configuration screen, then a mouse click on the 2827-704 row of the processor table;
    ' the grid goes on handling the click after the dialog has taken the row.
    <Fact>
    Public Sub SelectButtonTakesTheClickedProcessorRow()
        Dim main As mdistart = StartProgram()
        OpenModel3(main)
        Dim clickError As Exception = Nothing
        dialogs.Answer(Of CPUSelect)(Sub(c)
                                          Dim cell As Drawing.Rectangle = c.DataGridView1.GetCellDisplayRectangle(0, MODULEM.CPUData_inst.getIndex("GCP", "2827-704"), False)
                                          Try
                                              GetType(DataGridView).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                  .Invoke(c.DataGridView1, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)})
                                          Catch ex As Reflection.TargetInvocationException
                                              clickError = ex.InnerException
                                          End Try
                                      End Sub)
        MODULEM.screen1s_Form.sel.PerformClick()
        Assert.Null(clickError)
        Assert.Equal("2827-704", MODULEM.screen1s_Form.cpudescr.Text)
        Assert.Equal("4", MODULEM.screen1s_Form.numcpus.Text)
        Assert.Equal("1365", MODULEM.screen1s_Form.CPUSPEED.Text)
    End Sub

End Class
