' Job 18: a control file (ZTPM.CTL) read by Bridge.process feeds Build, Run Wizard and Multi Image
' Run Wizard.
Public Class ControlFileTests

    <Fact>
    Public Sub ProcessReadsTheThreeSections()
        Dim folder As String = UseFolder("ctl/ZTPM.CTL")
        Dim br As New Bridge
        br.process(Path.Combine(folder, "ZTPM.CTL"))

        Assert.True(br.buildValid)
        Assert.Equal("2827-704", br.build_cpuDescr)
        Assert.Equal(5460.0, br.build_cpuSpeed)
        Assert.Equal(4, br.build_numCpus)
        Assert.Equal("Y", br.build_zaapAvailable)
        Assert.Equal("N", br.build_ziipAvailable)
        Assert.Equal("WKLD.RPT", br.build_workloadFileName)

        Assert.True(br.rwValid)
        Assert.Equal(2, br.rw_numProcessors)
        Assert.Equal("2827-703", br.rw_cpuDescr(1))
        Assert.Equal(4200.0, br.rw_cpuspeed(1))
        Assert.Equal("Y", br.rw_zaapOnZiip(1))
        Assert.Equal({"PROD", "TEST"}, br.rw_cpLparName(0))
        Assert.Equal("Y", br.rw_zaapLparHp(0)(0))
        Assert.Equal(0, br.rw_numberOfZiipLpars(0))
        Assert.Equal("PROD", br.rw_ziipLparName(1)(0))

        Assert.True(br.miValid)
        Assert.Equal({"IMAGE1.SIM", "IMAGE2.SIM"}, br.mi_imagesFiles)
        Assert.Equal(1, br.mi_numProcessors)
        Assert.Equal(7860.0, br.mi_cpuSpeed(0))
        Assert.Equal(2, br.mi_ziipNumCpu(0))
        Assert.Equal(3144.0, br.mi_cpLparMips(0)(1))
        Assert.Equal("Y", br.mi_ziipLparHp(0)(0))
    End Sub

    ' A Build section whose first label is wrong is refused; its other lines are skipped, not
    ' taken as values or as a section, and the sections after it are still read.
    <Fact>
    Public Sub BuildSectionWithWrongFirstLabelIsRefused()
        Dim folder As String = UseFolder("ctl/ZTPM.CTL")
        Dim ctl As String = Path.Combine(folder, "ZTPM.CTL")
        File.WriteAllText(ctl, File.ReadAllText(ctl).Replace("General Purpose CPU Description", "CPU"))
        Dim br As New Bridge
        br.process(ctl)

        Assert.False(br.buildValid)
        Assert.Null(br.build_cpuDescr)
        Assert.Equal(0.0, br.build_cpuSpeed)
        Assert.True(br.rwValid)
        Assert.True(br.miValid)
    End Sub

End Class
