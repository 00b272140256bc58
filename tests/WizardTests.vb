' Run > Run Wizard and Run > Multi Image Run Wizard, from their menu items to the .SIM files they
' write, on two small image models. The wizards' dialogs are answered as they open; the print
' dialog is left with Cancel, so the written models are not run.
Public Class WizardTests

    Private ReadOnly dialogs As New DialogAnswers

    ' Starts the program with IMGA.SIM of tests/data/wizard read as the unchanged current model, and
    ' the other named files copied beside it; returns their folder.
    Private Shared Function OpenImga(ByVal ParamArray others() As String) As String
        StartProgram()
        Dim folder As String = UseFolder({"IMGA.SIM"}.Concat(others).Select(Function(m) "wizard/" & m).ToArray())
        MODULEM.nam = Path.Combine(folder, "IMGA.SIM")
        Simulator.readsim()
        MODULEM.CHGSW = 0
        Return folder
    End Function

    <Fact>
    Public Sub RunWizardWritesBaseAndGrowthModels()
        Dim folder As String = OpenImga()
        Dim main As mdistart = StartProgram()

        main.mnuwiz.PerformClick()
        Dim wiz As runwizard = MODULEM.runwizard_Form
        Assert.Equal("2094-702", wiz.CPUDESCR(0).Text)
        wiz.numgr.Text = "1"
        wiz.numyr.Text = "2"
        wiz.wruntime.Text = "20"

        ' The growth table: 10% for LPAR 1 (the workloads) and 50% for LPAR 2.
        dialogs.Answer(Of ngrowth)(Sub(g)
                               Assert.Equal("SYSB", g.lpnm(1).Text)
                               Assert.False(g.grate(1).Visible)
                               g.grate(0).Text = "10"
                               g.grate(12).Text = "50"
                               g.OK.PerformClick()
                           End Sub)
        wiz.tabldspl.PerformClick()
        Assert.Equal(10.0, MODULEM.lpgrowth(1, 1))
        Assert.Equal(50.0, MODULEM.lpgrowth(2, 1))

        dialogs.Answer(Of lparwiz)(Sub(l) l.OK.PerformClick())
        dialogs.Answer(Of printquest)(Sub(p) p.Command2.PerformClick())
        wiz.Run.PerformClick()
        Assert.Equal(0, dialogs.Pending)

        Dim stem As String = Path.Combine(folder, "IMGA.CPU#1.2094-702#1.")
        Assert.True(File.Exists(stem & "Base.SIM"))
        Assert.True(File.Exists(stem & "Yearly1@10%-Growth #1.SIM"))
        ' The second interval compounds: 20 * 1.1 * 1.1 arrivals and 300 * 1.5 * 1.5 MIPS.
        MODULEM.nam = stem & "Yearly2@10%-Growth #1.SIM"
        Simulator.readsim()
        Assert.Equal(0, MODULEM.errsw)
        Assert.Equal(24.2, MODULEM.FARRIV(1), 6)
        Assert.Equal(675.0, MODULEM.FLMIPS(2), 6)
        Assert.Equal(20.0, MODULEM.FTOTIM)
    End Sub

    <Fact>
    Public Sub MultiImageRunWizardWritesAModelPerImage()
        Dim folder As String = OpenImga("IMGB.SIM")
        Dim main As mdistart = StartProgram()

        main.mnmiwiz.PerformClick()
        Dim wiz As mirunwiz1 = MODULEM.mirunwiz1_Form
        Assert.Equal(1, MODULEM.numimages)
        Assert.Equal(MODULEM.nam, wiz.inpimage(0).Text)
        wiz.imrep(0).PerformClick()
        Assert.Equal(2, MODULEM.numimages)
        wiz.inpimage(1).Text = Path.Combine(folder, "IMGB.SIM")
        wiz.numgr.Text = "1"
        wiz.numyr.Text = "1"
        wiz.wruntime.Text = "20"

        dialogs.Answer(Of incllpar)(Sub(d) d.Command1.PerformClick())
        dialogs.Answer(Of incllpar)(Sub(d) d.Command1.PerformClick())
        dialogs.Answer(Of ngrowth)(Sub(g)
                               Assert.Equal("SYSB", g.lpnm(1).Text)
                               g.grate(12).Text = "5"
                               g.OK.PerformClick()
                           End Sub)
        dialogs.Answer(Of milpar)(Sub(d) d.Command1.PerformClick())
        dialogs.Answer(Of printquest)(Sub(p) p.Command2.PerformClick())
        wiz.Run.PerformClick()
        Assert.Equal(0, dialogs.Pending)
        Assert.Equal(5.0, MODULEM.lpgrowth(2, 1))

        ' One model per image on the processor of the configuration screen, each with its own
        ' LPAR first.
        MODULEM.nam = Path.Combine(folder, "IMGB.BASE2.2094-702#1.SIM")
        Simulator.readsim()
        Assert.Equal(0, MODULEM.errsw)
        Assert.Equal("2094-702", MODULEM.cpu.Trim())
        Assert.Equal(2, MODULEM.NCPU)
        Assert.Equal(20.0, MODULEM.FTOTIM)
        Assert.Equal("SYSB", MODULEM.lpname(1))
        Assert.Equal("SYSA", MODULEM.lpname(2))
        Assert.True(File.Exists(Path.Combine(folder, "IMGA.BASE1.2094-702#1.SIM")))
    End Sub

    ' An emptied Number Of Intervals box is refused with a message in both wizards; Run does not
    ' end in an exception and writes no model.
    <Fact>
    Public Sub WizardsRefuseAnEmptyIntervalCount()
        Dim folder As String = OpenImga()
        Dim main As mdistart = StartProgram()

        main.mnmiwiz.PerformClick()
        Dim miwiz As mirunwiz1 = MODULEM.mirunwiz1_Form
        miwiz.numyr.Text = ""
        ClosingModalWindows(Sub() miwiz.Run.PerformClick())

        main.mnuwiz.PerformClick()
        Dim wiz As runwizard = MODULEM.runwizard_Form
        wiz.numyr.Text = ""
        ClosingModalWindows(Sub() wiz.Run.PerformClick())

        Assert.Equal({"IMGA.SIM"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).Where(Function(f) f.EndsWith(".SIM")))
    End Sub

    ' The multi-image wizard's LPAR dialogs, with 16 LPARs: an overhead typed on page 1 stays
    ' through Next and OK, and a logical CPU count above the CPU count is stored as that count.
    <Fact>
    Public Sub MultiImageLparDialogsKeepOverheadAcrossPagesAndCapLogicalCpus()
        StartProgram()
        MODULEM.targnumcpu = 2 : MODULEM.mlpars = 16
        MODULEM.zncpu = 2 : MODULEM.zmlpars = 16
        MODULEM.incpu = 2 : MODULEM.imlpars = 16
        Dim m As New milpar
        m.Show()
        m.lpohper.Text = "5"
        m.Next_Renamed.PerformClick()
        m.Command1.PerformClick()
        Assert.Equal(5.0, MODULEM.DLPAROH)
        Dim z As New zmilpar
        z.Show()
        z.lpohper.Text = "5"
        z.LCPUNUM(0).Text = "3"
        z.Next_Renamed.PerformClick()
        z.Command1.PerformClick()
        Assert.Equal(5.0, MODULEM.zDLPAROH)
        Assert.Equal(2.0, MODULEM.zdlcpu(1))
        Dim i As New imilpar With {.zAAPonzIIPCheckedV = False}
        i.Show()
        i.lpohper.Text = "5"
        i.LCPUNUM(0).Text = "3"
        i.Next_Renamed.PerformClick()
        i.Command1.PerformClick()
        Assert.Equal(5.0, MODULEM.iDLPAROH)
        Assert.Equal(2.0, MODULEM.idlcpu(1))
        MODULEM.DLPAROH = 0 : MODULEM.zDLPAROH = 0 : MODULEM.iDLPAROH = 0
    End Sub

End Class
