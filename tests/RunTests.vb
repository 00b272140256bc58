' Jobs 7 to 10: Run > Single Run, the run window's Print, Run > Multiple Run and Run > Calibration
' Run, into the run window Srunfrm2. A run that completes and a print that succeeds each close with
' a message box, so every run here is ended with the run window's Stop as its last report comes in
' (the simulation is complete by then), and Print's own dialog is left with Cancel.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class RunTests

    Private ReadOnly dialogs As New DialogAnswers

    ' The run window as the Run menu items make it: created once, then reused.
    Private Shared Function RunWindow() As Srunfrm2
        If MODULEM.srunfrm2_Form Is Nothing Then MODULEM.srunfrm2_Form = New Srunfrm2
        Return MODULEM.srunfrm2_Form
    End Function

    ' Runs act with Stop pressed when box first shows text for the nth time.
    Private Shared Sub WithStopAt(ByVal box As TextBox, ByVal text As String, ByVal nth As Integer, ByVal act As Action)
        Dim seen As Integer = 0
        Dim h As EventHandler = Sub(s, e)
                                    If box.Text <> text Then Return
                                    seen += 1
                                    If seen <> nth Then Return
                                    Assert.True(MODULEM.srunfrm2_Form.stopButton.CanSelect)
                                    MODULEM.srunfrm2_Form.stopButton.PerformClick()
                                End Sub
        AddHandler box.TextChanged, h
        Try
            act()
        Finally
            RemoveHandler box.TextChanged, h
        End Try
        Assert.Equal(nth, seen)
    End Sub

    ' Starts the program and opens the first named model of tests/data/run as File > Open does,
    ' with the others copied beside it; returns their folder.
    Private Shared Function OpenModel(ByVal ParamArray models() As String) As String
        StartProgram()
        Dim folder As String = UseFolder(Array.ConvertAll(models, Function(m) "run/" & m))
        MODULEM.nam = folder & "\" & models(0)
        Simulator.readsim()
        Return folder
    End Function

    ' Run > Single Run on the two-workload model, or another of tests/data/run (20 s at 0.01 s,
    ' reports every 5 s).
    Private Shared Function SingleRun(Optional ByVal model As String = "two.sim") As Srunfrm2
        OpenModel(model)
        Dim main As mdistart = StartProgram()
        Dim f As Srunfrm2 = RunWindow()
        WithStopAt(f.simulationTime, "20.00", 1, Sub() main.mnsrun.PerformClick())
        Return f
    End Function

    ' Single Run on three.sim (three workloads, two LPARs, zAAP and zIIP parts) with the run
    ' window's Workload Graph opened on the first workload at the first report, the tracking
    ' screen sized to the screen as a user would; atLastReport sees it as the last report comes
    ' in. The tracking screen hides the run window and its Stop, so the run goes to its end, whose
    ' message box is closed; the end closes the tracking screen, which is returned as it was then.
    Private Shared Function TrackedRun(Optional ByVal atLastReport As Action(Of sgraphou) = Nothing) As sgraphou
        OpenModel("three.sim")
        Dim main As mdistart = StartProgram()
        Dim f As Srunfrm2 = RunWindow()
        Dim g As sgraphou = Nothing
        Dim track As EventHandler = Sub(s, e)
                                        If f.simulationTime.Text = "5.00" Then
                                            f.graphButton.PerformClick()
                                            Dim sel As sgraphin = Global.RENVOVO.My.MyProject.Forms.sgraphin
                                            sel.Check1(0).CheckState = CheckState.Checked
                                            sel.Command2.PerformClick()
                                            g = Global.RENVOVO.My.MyProject.Forms.sgraphou
                                            g.Bounds = Screen.PrimaryScreen.WorkingArea
                                        ElseIf f.simulationTime.Text = "20.00" AndAlso atLastReport IsNot Nothing Then
                                            atLastReport(g)
                                        End If
                                    End Sub
        AddHandler f.simulationTime.TextChanged, track
        Try
            ClosingModalWindows(Sub() main.mnsrun.PerformClick())
        Finally
            RemoveHandler f.simulationTime.TextChanged, track
        End Try
        Return g
    End Function

    <Fact>
    Public Sub SingleRunShowsTheGridAndTimesRunsimComputed()
        Dim f As Srunfrm2 = SingleRun()
        Assert.True(f.Visible)
        Assert.Equal("two.sim", f.fileName.Text)
        Assert.Equal("20.00", f.simulationTime.Text)
        Assert.Equal(VB6.Format(MODULEM.endtime, MODULEM.f82), f.realTimeUsed.Text)
        Assert.Equal(2000, f.progress.Maximum)
        Assert.Equal(2000, f.progress.Value)
        ' 50 arrivals a second for 20 s; the batch job runs all the time.
        Assert.InRange(MODULEM.FXRTOT(1), 900, 1100)
        Assert.Equal(2, f.grid.Rows.Count)
        For i As Integer = 1 To 2
            Dim row As DataGridViewRow = f.grid.Rows(i - 1)
            Assert.Equal(MODULEM.wkl(i), row.Cells(1).Value)
            Assert.Equal(VB6.Format(MODULEM.FXRTOT(i), MODULEM.f6), row.Cells(2).Value)
            Assert.Equal(VB6.Format(MODULEM.fcpuas(i) * 100 / MODULEM.FTIME, MODULEM.f62), row.Cells(3).Value)
        Next
        Assert.Equal("Elongation=", f.grid.Rows(1).Cells(7).Value)
        Assert.False(f.stopButton.Enabled)
        Assert.True(f.restart.Enabled And f.PrintButton.Enabled And f.returnButton.Enabled)

        ' Return hides the window, kept for the next run.
        f.returnButton.PerformClick()
        Assert.False(f.Visible)
        Assert.Equal(0, MODULEM.flagRunSimFormShown)
    End Sub

    <Fact>
    Public Sub PrintOffersSimPrtAndSimNumAndPrintsTheRun()
        Dim f As Srunfrm2 = SingleRun()
        Dim prt As String = Nothing, num As String = Nothing
        dialogs.Answer(Of printquest)(Sub(p)
                                  prt = p.fntext.Text
                                  num = p.fnnumeric.Text
                                  p.Command2.PerformClick()
                              End Sub)
        f.PrintButton.PerformClick()
        Assert.Equal(0, dialogs.Pending)
        Assert.Equal(CurDir() & "\SIM.PRT", prt)
        Assert.Equal(CurDir() & "\SIM.NUM", num)
        Assert.Equal(-1, MODULEM.prsw)

        ' printquest's OK prints and closes with a message box, so its Printer choice is taken
        ' from there: sprintres, which reads the run window's times, into the printer stand-in.
        ' (Multiple Run below goes through OK to SIM.PRT and SIM.NUM.)
        MODULEM.myDateString = Nothing
        MODULEM.sprintres()
        Dim text As String = File.ReadAllText("PRINTER.TXT")
        Assert.Contains("ACTIVE CONFIGURATION: " & MODULEM.nam, text)
        Assert.Contains("SIMULATION TIME USED (sec): 20.00  REAL TIME USED (sec): " & f.realTimeUsed.Text, text)
        Assert.Contains("ONLINE", text)
    End Sub

    <Fact>
    Public Sub TrackingScreenShowsTheRunWindowsBusyFigures()
        Dim g As sgraphou = TrackedRun()
        Dim f As Srunfrm2 = MODULEM.srunfrm2_Form
        ' The run window's general, zAAP and zIIP views in turn.
        Assert.NotEqual("0.00", g.GCPU.Text)
        Assert.Equal(f.physicalCPU.Text, g.GCPU.Text)
        f.zAAPButton.PerformClick()
        Assert.NotEqual("0.00", g.ZCPU.Text)
        Assert.Equal(f.physicalCPU.Text, g.ZCPU.Text)
        f.zIIPButton.PerformClick()
        Assert.NotEqual("0.00", g.ICPU.Text)
        Assert.Equal(f.physicalCPU.Text, g.ICPU.Text)
        f.zIIPButton.PerformClick()
        Assert.Equal(0, MODULEM.zoutsw)
    End Sub

    <Fact>
    Public Sub TrackingScreenDrawsTheTrackedWorkloadsLine()
        Dim blue As Integer = 0
        TrackedRun(Sub(g)
                       ' The screen as shown: the lines drawn at 10 and 15 s, after its first
                       ' paint, run from x 100 to 120 (times linxa), in the first legend colour,
                       ' between the axis labels.
                       Dim area As New System.Drawing.Rectangle(g.PointToScreen(System.Drawing.Point.Empty), g.ClientSize)
                       Using shot As New System.Drawing.Bitmap(area.Width, area.Height)
                           Using gr As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(shot)
                               gr.CopyFromScreen(area.Location, System.Drawing.Point.Empty, area.Size)
                           End Using
                           For x As Integer = CInt(100 * MODULEM.linxa) To CInt(120 * MODULEM.linxa)
                               For y As Integer = g.ylabel(5).Top To g.ylabel(0).Bottom
                                   If shot.GetPixel(x, y).ToArgb() = g.Line8(0).BackColor.ToArgb() Then blue += 1
                               Next
                           Next
                       End Using
                   End Sub)
        Assert.InRange(blue, CInt(10 * MODULEM.linxa), Integer.MaxValue)
    End Sub

    <Fact>
    Public Sub UtilizationGraphStacksTheBarsInsideThePlot()
        Dim f As Srunfrm2 = SingleRun("three.sim")
        f.utilButton.PerformClick()
        Dim b As sgrapho2 = Global.RENVOVO.My.MyProject.Forms.sgrapho2
        ' Each workload's bar, in front of the plot's frame, tops the one below by its busy share of
        ' the plot's full height.
        Dim full As Double = MODULEM.g2y2 - MODULEM.g2y1 + 1
        Dim share As Double = 0
        For no As Integer = 1 To 3
            share += MODULEM.fcpuas(no) / (MODULEM.FTIME * MODULEM.NCPU)
            Assert.InRange(b.pcolor(no - 1).Top, CInt(MODULEM.g2y2 - share * full) - 1, CInt(MODULEM.g2y2 - share * full) + 1)
            Assert.InRange(b.Controls.GetChildIndex(b.pcolor(no - 1)), 0, b.Controls.GetChildIndex(b.gbox))
        Next
        ' The remaining bar fills the rest, up to the plot's top.
        Assert.Equal(CInt(MODULEM.g2y1), b.pcolorw.Top)
        b.Return1.PerformClick()
    End Sub

    <Fact>
    Public Sub PrinterShowsEachWorkloadsOwnPageFaultsCpurAndAqlen()
        Dim f As Srunfrm2 = SingleRun("three.sim")
        MODULEM.myDateString = Nothing
        MODULEM.sprintres()
        Dim text As String = File.ReadAllText("PRINTER.TXT")
        ' Each workload's row shows the Page Flts, CPUR, NQ and AQLEN (or the batch elongation's
        ' label) of its row in the run window.
        For no As Integer = 1 To 3
            Dim row As DataGridViewRow = f.grid.Rows(no - 1)
            Dim printed As String() = text.Substring(text.IndexOf(VB6.Format(no, "0#") & " " & row.Cells(1).Value)).Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            For column As Integer = 4 To 7
                Assert.Equal(row.Cells(column).Value.ToString(), printed(column), ignoreCase:=True)
            Next
        Next
    End Sub

    <Fact>
    Public Sub NumericResultsGiveAGroupWithoutArrivalsNoResponse()
        Dim f As Srunfrm2 = SingleRun("idle.sim")
        ' Print's numeric results to SIM.NUM, whose closing message box is closed: the last group
        ' column is IDLE's response, with no arrivals 0, not the response of ONLINE before it.
        dialogs.Answer(Of printquest)(Sub(p)
                                  p.proption(2).Checked = True
                                  ClosingModalWindows(Sub() p.Command1.PerformClick())
                              End Sub)
        f.PrintButton.PerformClick()
        Assert.Equal(0, dialogs.Pending)
        Dim values As String() = File.ReadAllLines("SIM.NUM").Last(Function(l) l.StartsWith("""IDLE WORKLOAD""")).Split(","c)
        Assert.NotEqual(0.0, MODULEM.FRESPC(1))
        Assert.Equal("0", values(values.Length - 2))
    End Sub

    <Fact>
    Public Sub MultipleRunGoesOnPastAMissingFirstModel()
        Dim folder As String = OpenModel("two.sim")
        Dim main As mdistart = StartProgram()
        MODULEM.CHGSW = 0
        ' As at the program's start: no run has made the run window yet.
        MODULEM.srunfrm2_Form = Nothing
        Dim failure As Exception = Nothing
        ' The print question and the program's "ERROR OPENING" and "File not found." messages
        ' are closed as they show.
        dialogs.Answer(Of smultiru)(Sub(m)
                                m.mcnames(0).Text = folder & "\missing.sim"
                                m.mcnames(1).Text = folder & "\two.sim"
                                ClosingModalWindows(Sub()
                                                        Try
                                                            m.Command1.PerformClick()
                                                        Catch ex As Exception
                                                            failure = ex
                                                        End Try
                                                    End Sub)
                            End Sub)
        main.mnmrun.PerformClick()
        Assert.Equal(0, dialogs.Pending)
        Assert.Null(failure)
        Assert.Equal(1, MODULEM.errsw)
        Assert.False(MODULEM.srunfrm2_Form.Visible)
    End Sub

    <Fact>
    Public Sub MultipleRunPrintsEachModel()
        Dim folder As String = OpenModel("two.sim", "one.sim")
        Dim main As mdistart = StartProgram()
        MODULEM.CHGSW = 0
        Dim f As Srunfrm2 = RunWindow()

        dialogs.Answer(Of smultiru)(Sub(m)
                                m.mcnames(0).Text = folder & "\two.sim"
                                m.mcnames(1).Text = folder & "\one.sim"
                                m.mcnames(2).Text = folder & "\two.sim"
                                m.Command1.PerformClick()
                            End Sub)
        dialogs.Answer(Of printquest)(Sub(p)
                                  p.proption(3).Checked = True
                                  p.Command1.PerformClick()
                              End Sub)
        ' A batch that runs to its end closes with a message box: the third run is stopped as
        ' it ends, so the first two are printed.
        WithStopAt(f.simulationTime, "20.00", 2, Sub() main.mnmrun.PerformClick())
        Assert.Equal(0, dialogs.Pending)

        Dim text As String = File.ReadAllText("SIM.PRT")
        Assert.Contains(" ACTIVE CONFIGURATION: " & folder & "\two.sim", text)
        Assert.Contains(" SIMULATION TIME USED (sec): 20.00", text)
        Assert.Contains(" ACTIVE CONFIGURATION: " & folder & "\one.sim", text)
        Assert.Contains(" SIMULATION TIME USED (sec): 10.00", text)
        Assert.Contains("01 TSO", text)
        Dim num As String = File.ReadAllText("SIM.NUM")
        Assert.Contains("""TWO WORKLOADS", num)
        Assert.Contains("""ONE WORKLOAD", num)
    End Sub

    <Fact>
    Public Sub CalibrationRunRescalesPathLengths()
        Dim folder As String = OpenModel("two.sim")
        Dim main As mdistart = StartProgram()
        MODULEM.CHGSW = 0
        Dim f As Srunfrm2 = RunWindow()
        MODULEM.mrunsw = 1 ' as a Multiple Run leaves it

        main.mnucalib.PerformClick()
        Dim c As calibrat = Nothing
        For Each o As Form In Application.OpenForms
            If TypeOf o Is calibrat Then c = DirectCast(o, calibrat)
        Next
        Assert.Equal("20.00", c.ctarg(0).Text)
        c.numint.Text = "5"
        ' The first check finds ONLINE at about 8 % against its target of 20 %: its path length is
        ' scaled by 20 / 8 and the next pass starts. Stop ends that pass at its first report.
        WithStopAt(f.noCalibration, " 1", 1, Sub() c.Command2.PerformClick())
        Assert.True(f.Label7.Visible And f.noCalibration.Visible And f.maxPctMiss.Visible)
        ' A calibration run prints from the run window (printquest prints only when mrunsw is 0).
        Assert.Equal(0, MODULEM.mrunsw)
        Assert.True(f.PrintButton.Enabled)
        Assert.Equal(0, MODULEM.calibsw(1))
        Assert.InRange(MODULEM.FPATH(1), 2.0, 3.0)
        Assert.Equal(Strings.Format(MODULEM.FPATH(1), "#####.000000"), MODULEM.screen2s_Form.plnth(0).Text)

        ' The window is reused: a single run after it shows its rows in the plain colour again.
        Assert.Equal(System.Drawing.Color.Red, f.grid.DefaultCellStyle.ForeColor)
        WithStopAt(f.simulationTime, "20.00", 1, Sub() main.mnsrun.PerformClick())
        Assert.NotEqual(System.Drawing.Color.Red, f.grid.DefaultCellStyle.ForeColor)
    End Sub

End Class
