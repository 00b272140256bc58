' The Build menu: build2, datimsel, the zAAP and zIIP options, WKLDSEL with seltype, and the build
' LPAR screens turn extracted .RPT files into a model on the screens; WKLDSEL's Print writes the
' workload analysis.
Imports System.Reflection

Public Class BuildTests

    ' Answers the modal dialogs the build opens, as a person would, while their ShowDialog runs.
    Private WithEvents dialogTimer As New Timer With {.Interval = 50}
    Private wklName As String
    Private wklType As Integer

    Private Sub dialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles dialogTimer.Tick
        For Each f As Form In Application.OpenForms
            If Not f.Visible Then Continue For
            If TypeOf f Is zaapopt Then
                Dim z As zaapopt = DirectCast(f, zaapopt)
                z.Option1.Checked = True
                z.cpudescr.Text = "2827-704" : z.CPUSPEED.Text = "100" : z.numcpus.Text = "1"
                z.zaaptext.Text = "ZAAP.RPT"
                z.OK.PerformClick()
            ElseIf TypeOf f Is ziipopt Then
                Dim z As ziipopt = DirectCast(f, ziipopt)
                z.Option1.Checked = True
                z.cpudescr.Text = "2827-704" : z.CPUSPEED.Text = "100" : z.numcpus.Text = "2"
                z.ziiptext.Text = "ZIIP.RPT"
                z.OK.PerformClick()
            ElseIf TypeOf f Is seltype Then
                Dim s As seltype = DirectCast(f, seltype)
                s.swklname.Text = wklName
                If wklType = 3 Then s.Option3.Checked = True Else s.Option1.Checked = True
                s.Command1.PerformClick()
            ElseIf TypeOf f Is lparscr Then
                Dim l As lparscr = DirectCast(f, lparscr)
                l.lpwt(0).Text = "70"
                l.Command1.PerformClick()
            ElseIf TypeOf f Is zblparscr Then
                DirectCast(f, zblparscr).Command1.PerformClick()
            ElseIf TypeOf f Is iblparscr Then
                DirectCast(f, iblparscr).Command1.PerformClick()
            ElseIf TypeOf f Is wprintquest Then
                ' Its OK asks for a printer first, so the Printer choice is taken from there:
                ' PRINTWKLD into the printer stand-in, its message box closed, then Cancel.
                Dim w As wprintquest = DirectCast(f, wprintquest)
                w.proption(0).Checked = True
                ClosingModalWindows(AddressOf w.PRINTWKLD)
                w.Command2.PerformClick()
            Else
                Continue For
            End If
            Exit For
        Next
    End Sub

    ' Double-clicks the grid row of the named workload and answers seltype with a name and type.
    Private Sub MarkWorkload(ByVal grid As DataGridView, ByVal desc As String, ByVal name As String, ByVal type As Integer)
        Dim row As Integer
        For row = 1 To grid.Rows.Count - 1
            If CStr(grid.Rows(row).Cells(1).Value) = desc Then Exit For
        Next
        wklName = name : wklType = type
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grid, New Object() {New DataGridViewCellEventArgs(1, row)})
    End Sub

    ' From the Build menu to the workload selection screen for LPAR PROD at 10.15.00.
    Private Function OpenWorkloadSelection() As WKLDSEL
        Dim main As mdistart = StartProgram()
        UseFolder("build/CPU.RPT", "build/CPU.LPR", "build/WKL.RPT", "build/ZAAP.RPT", "build/ZIIP.RPT")
        MODULEM.CHGSW = 0
        dialogTimer.Start()
        main.mnbuild.PerformClick()
        Dim b2 As build2 = MODULEM.build2_Form
        b2.cpudescr.Text = "2827-704" : b2.CPUSPEED.Text = "1000" : b2.numcpus.Text = "4"
        b2.cputext.Text = "CPU.RPT" : b2.wkltext.Text = "WKL.RPT"
        b2.zreport.PerformClick()
        b2.ireport.PerformClick()

        b2.seldatim.PerformClick()
        Dim ds As datimsel = Application.OpenForms.OfType(Of datimsel)().First()
        ds.DataGridView1.CurrentCell = ds.DataGridView1.Rows(1).Cells(3)
        Assert.Equal("PROD", MODULEM.lpselnm)

        b2.selwkl.PerformClick()
        Assert.Equal(0, MODULEM.errsw)
        Return MODULEM.WKLDSEL_Form
    End Function

    <Fact>
    Public Sub BuildMakesTheModelOfTheSelectedWorkloadsAndLpars()
        Dim ws As WKLDSEL = OpenWorkloadSelection()
        MarkWorkload(ws.dgvWklds, "CICSPROD", "CICS", 1)
        MarkWorkload(ws.dgvWklds, "BATCH", "BATCH", 3)
        ws.Command1.PerformClick()
        dialogTimer.Stop()

        Assert.Equal("2827-704", MODULEM.cpu)
        Assert.Equal(1000.0, MODULEM.fmips)
        Assert.Equal(4, MODULEM.NCPU)
        Assert.Equal("2827-704", MODULEM.screen1s_Form.cpudescr.Text.Trim())

        ' DB2 has CICS's priority and joins it; TSO's priority has no marked workload. The 46%
        ' captured is raised to the LPAR's 50%, so CICS's 20% + 10% is 32.6% of 4 x 1000 MIPS
        ' over 40 transactions a second.
        Assert.Equal(3, MODULEM.nas)
        Assert.Equal({"CICS", "BATCH", "OTHER150"}, {MODULEM.wkl(1), MODULEM.wkl(2), MODULEM.wkl(3)})
        Assert.Equal({"M", "B", "M"}, {MODULEM.MS(1), MODULEM.MS(2), MODULEM.MS(3)})
        Assert.Equal({150, 200, 250}, {MODULEM.fprty(1), MODULEM.fprty(2), MODULEM.fprty(3)})
        Assert.Equal(40.0, MODULEM.FARRIV(1))
        Assert.Equal(30 * 50 / 46 / 100 * 4000 / 40, MODULEM.FPATH(1), 6)
        Assert.Equal(3.0, MODULEM.ftermx(2))
        Assert.Equal(12 * 50 / 46 / 100 * 4000 / 0.5, MODULEM.FPATH(2), 6)
        Assert.Equal(0.15, MODULEM.zfpath(1), 6)
        Assert.Equal(0.6, MODULEM.ifpath(1), 6)
        Assert.Equal("CICS", MODULEM.screen2s_Form.wklname(0).Text.Trim())
        Assert.Equal("OTHER150", MODULEM.screen2s_Form.wklname(2).Text.Trim())

        ' The selected LPAR comes first, with the LCPs, weight and capping of CPU.LPR at 10.15.00;
        ' the LPAR screen's edited weight reaches the model. ZAAP.RPT has no .LPR beside it.
        Assert.Equal(3, MODULEM.nlpars)
        Assert.Equal({"PROD", "TEST", "DEV"}, {MODULEM.lpname(1), MODULEM.lpname(2), MODULEM.lpname(3)})
        Assert.Equal(880.0, MODULEM.FLMIPS(2), 6)
        Assert.Equal({4.0, 2.0, 1.0}, {MODULEM.NLCPU(1), MODULEM.NLCPU(2), MODULEM.NLCPU(3)})
        Assert.Equal({70.0, 30.0, 10.0}, {MODULEM.NWTS(1), MODULEM.NWTS(2), MODULEM.NWTS(3)})
        Assert.Equal({"N", "N", "Y"}, {MODULEM.capsw(1), MODULEM.capsw(2), MODULEM.capsw(3)})
        Assert.Equal("TEST", MODULEM.screen3s_Form.lpnm(1).Text)
        Assert.Equal("70.0", MODULEM.screen3s_Form.lpwt(0).Text.Trim())
        Assert.Equal(1, MODULEM.zaapsw)
        Assert.Equal({"PROD", "TEST"}, {MODULEM.zlpname(1), MODULEM.zlpname(2)})
        Assert.Equal(2.0, MODULEM.zFLMIPS(2), 6)
        Assert.Equal(1.0, MODULEM.zNLCPU(2))
        Assert.Equal(1, MODULEM.ziipsw)
        Assert.Equal({"PROD", "TEST"}, {MODULEM.ilpname(1), MODULEM.ilpname(2)})
        Assert.Equal(6.0, MODULEM.iFLMIPS(2), 6)
        Assert.Equal("TEST", MODULEM.zlparscr_Form.lpnm(1).Text.Trim())
    End Sub

    <Fact>
    Public Sub WorkloadAnalysisPrintPrintsTheGrid()
        Dim ws As WKLDSEL = OpenWorkloadSelection()
        ws.Command3.PerformClick()
        dialogTimer.Stop()

        Dim text As String = File.ReadAllText("PRINTER.TXT")
        Assert.Contains("Workload Analysis Report for PROD LPAR", text)
        Assert.Matches("CICSPROD +10 +1 +250 +80\.00 +20\.00", text)
        Assert.Matches("TSO +30 +1 +150 +16\.00 +4\.00", text)
        Assert.Matches("Uncaptured +4\.00", text)
    End Sub

    ' Past 15 LPARs the zAAP and zIIP LPAR screens page on: only LPAR 1 hides its MIPS box, so
    ' LPAR 16 at the top of the second page shows its one; a cleared # of LCPUs box is left as is.
    <Fact>
    Public Sub ZaapAndZiipLparScreensPageOnWithMipsBoxes()
        StartProgram()
        Dim leave As MethodInfo = GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim zm As Integer = MODULEM.zmlpars, im As Integer = MODULEM.imlpars
        MODULEM.zmlpars = 20 : MODULEM.imlpars = 20
        Dim z As New zblparscr, i As New iblparscr
        Try
            z.Show() : z.sfillzblp(16)
            i.Show() : i.sfilliblp(16)
            Assert.Equal({"16", "16"}, {z.LPNUM(0).Text, i.LPNUM(0).Text})
            Assert.True(z.LPMIPS(0).Visible)
            Assert.True(i.LPMIPS(0).Visible)
            z.LCPUNUM(0).Text = "" : leave.Invoke(z.LCPUNUM(0), New Object() {EventArgs.Empty})
            i.LCPUNUM(0).Text = "" : leave.Invoke(i.LCPUNUM(0), New Object() {EventArgs.Empty})
            Assert.Equal({"", ""}, {z.LCPUNUM(0).Text, i.LCPUNUM(0).Text})
        Finally
            z.Close() : i.Close()
            MODULEM.zmlpars = zm : MODULEM.imlpars = im
        End Try
    End Sub

End Class
