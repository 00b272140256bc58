' The zAAP workload and LPAR screens: a model's zAAP path lengths and zAAP LPAR rows show there,
' and come back from the screens into the saved model.
Public Class ZaapTests

    <Fact>
    Public Sub ZaapScreensShowTheModelAndSaveAnEditedPathLength()
        Dim folder As String = UseFolder("zaap/ZAAP22.SIM")
        Dim main As mdistart = StartProgram()
        MODULEM.nam = Path.Combine(folder, "ZAAP22.SIM")
        Simulator.readsim()
        Assert.Equal(0, MODULEM.errsw)

        main.mnZWklds.PerformClick()
        main.mnZLPARs.PerformClick()
        Application.DoEvents()
        Dim zw As zworkl = MODULEM.zworkl_Form
        Dim zl As zlparscr = MODULEM.zlparscr_Form
        Assert.Equal(0.25, CDbl(zw.plnth(0).Text))
        Assert.Equal("W01", zw.wklname(0).Text.Trim())
        Assert.Equal("ZOTHER", zl.lpnm(1).Text)
        Assert.Equal(150.5, CDbl(zl.LPMIPS(1).Text))
        Assert.True(zl.Option1(0).Checked)
        Assert.Equal("7", zl.lpohper.Text)

        ' The model has 22 workloads, so Next shows workloads 21 and 22 on the first two rows.
        zw.Next_Renamed.PerformClick()
        Assert.Equal(21, CInt(zw.wklnum(0).Text))
        Assert.Equal(5.25, CDbl(zw.plnth(0).Text))
        Assert.False(zw.plnth(2).Visible)
        zw.plnth(1).Text = "9.125"

        ' File > Save as far as a test can take it (see ModelTests): the screens are read into the
        ' model that writeout writes.
        MODULEM.zFLPAROH = 0 : MODULEM.zFLMIPS(2) = 0
        MODULEM.chkchg()
        MODULEM.sgetscreens()
        Assert.Equal(0, MODULEM.errsw)
        Assert.Equal(0.25, MODULEM.zfpath(1))
        Assert.Equal(5.25, MODULEM.zfpath(21))
        Assert.Equal(9.125, MODULEM.zfpath(22))
        Assert.Equal(7.0, MODULEM.zFLPAROH)
        Assert.Equal(150.5, MODULEM.zFLMIPS(2))
        Assert.Equal("Y", MODULEM.zcapsw(1))

        ' Repeat on the capped ZMAIN row: the copy below it is capped too.
        zl.lprep(0).PerformClick()
        Assert.Equal(3, MODULEM.zmlpars)
        Assert.Equal("Y", MODULEM.zcapsw(2))
        Assert.Equal("N", MODULEM.zcapsw(3))
        Assert.True(zl.Option1(1).Checked)
    End Sub

End Class
