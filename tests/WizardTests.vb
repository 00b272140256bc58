' Run > Run Wizard and Run > Multi Image Run Wizard, from their menu items to the .SIM files they
' write, on two small image models. The wizards' dialogs are answered as they open; the print
' dialog is left with Cancel, so the written models are not run.
Public Class WizardTests

    ' Each step waits for a shown modal form of its type and then acts on it.
    Private ReadOnly steps As New Queue(Of Tuple(Of Type, Action(Of Form)))
    Private WithEvents answerer As New Timer With {.Interval = 50}

    Private Sub Answer(Of T As Form)(ByVal act As Action(Of T))
        steps.Enqueue(Tuple.Create(Of Type, Action(Of Form))(GetType(T), Sub(f) act(DirectCast(f, T))))
        answerer.Start()
    End Sub

    Private Sub answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        If steps.Count = 0 Then
            answerer.Stop()
            Return
        End If
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Modal AndAlso f.GetType() Is steps.Peek().Item1 Then
                steps.Dequeue().Item2.Invoke(f)
                Return
            End If
        Next
    End Sub

    <Fact>
    Public Sub RunWizardWritesBaseAndGrowthModels()
        Dim main As mdistart = StartProgram()
        Dim folder As String = UseFolder("wizard/IMGA.SIM")
        MODULEM.nam = Path.Combine(folder, "IMGA.SIM")
        Simulator.readsim()
        MODULEM.CHGSW = 0

        main.mnuwiz.PerformClick()
        Dim wiz As runwizard = MODULEM.runwizard_Form
        Assert.Equal("2094-702", wiz.CPUDESCR(0).Text)
        wiz.numgr.Text = "1"
        wiz.numyr.Text = "2"
        wiz.wruntime.Text = "20"

        ' The growth table: 10% for LPAR 1 (the workloads) and 50% for LPAR 2.
        Answer(Of ngrowth)(Sub(g)
                               Assert.Equal("SYSB", g.lpnm(1).Text)
                               Assert.False(g.grate(1).Visible)
                               g.grate(0).Text = "10"
                               g.grate(12).Text = "50"
                               g.OK.PerformClick()
                           End Sub)
        wiz.tabldspl.PerformClick()
        Assert.Equal(10.0, MODULEM.lpgrowth(1, 1))
        Assert.Equal(50.0, MODULEM.lpgrowth(2, 1))

        Answer(Of lparwiz)(Sub(l) l.OK.PerformClick())
        Answer(Of printquest)(Sub(p) p.Command2.PerformClick())
        wiz.Run.PerformClick()
        Assert.Equal(0, steps.Count)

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
        Dim main As mdistart = StartProgram()
        Dim folder As String = UseFolder("wizard/IMGA.SIM", "wizard/IMGB.SIM")
        MODULEM.nam = Path.Combine(folder, "IMGA.SIM")
        Simulator.readsim()
        MODULEM.CHGSW = 0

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

        Answer(Of incllpar)(Sub(d) d.Command1.PerformClick())
        Answer(Of incllpar)(Sub(d) d.Command1.PerformClick())
        Answer(Of ngrowth)(Sub(g)
                               Assert.Equal("SYSB", g.lpnm(1).Text)
                               g.grate(12).Text = "5"
                               g.OK.PerformClick()
                           End Sub)
        Answer(Of milpar)(Sub(d) d.Command1.PerformClick())
        Answer(Of printquest)(Sub(p) p.Command2.PerformClick())
        wiz.Run.PerformClick()
        Assert.Equal(0, steps.Count)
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

End Class
