' Job 1: the program's start creates the nine screens and fills them from default.sim.
Public Class StartTests

    <Fact>
    Public Sub StartFillsTheNineScreensFromDefaultSim()
        StartProgram()
        Assert.EndsWith("default.sim", MODULEM.nam)
        Assert.Equal(0, MODULEM.errsw)
        Dim screens As Form() = {MODULEM.screen1s_Form, MODULEM.screen2s_Form, MODULEM.screen3s_Form,
            MODULEM.zconfig_Form, MODULEM.zworkl_Form, MODULEM.zlparscr_Form,
            MODULEM.iconfig_Form, MODULEM.iworkl_Form, MODULEM.ilparscr_Form}
        For Each screen As Form In screens
            Assert.True(screen.Visible, screen.Name)
            Assert.Contains("default.sim", screen.Text)
        Next
        Assert.Equal("2094-701", Trim(MODULEM.screen1s_Form.cpudescr.Text))
        Assert.Equal("400", Trim(MODULEM.screen1s_Form.TOTIME.Text))
        Assert.Equal("High", Trim(MODULEM.screen2s_Form.wklname(0).Text))
        Assert.Equal("2084-301", Trim(MODULEM.zconfig_Form.cpudescr.Text))
        ' Configuration stands in front of the ZIIP LPAR screen, the last screen the start shows.
        Dim client As Control.ControlCollection = MODULEM.screen1s_Form.Parent.Controls
        Assert.True(client.GetChildIndex(MODULEM.screen1s_Form) < client.GetChildIndex(MODULEM.ilparscr_Form))
    End Sub

    ' A screen menu brings its screen up as the active child, filling the main window.
    <Fact>
    Public Sub LparMenuShowsItsScreenFillingTheMainWindow()
        Dim main As mdistart = StartProgram()
        main.mnscr3.PerformClick()
        Application.DoEvents()
        Dim client As MdiClient = main.Controls.OfType(Of MdiClient)().Single()
        Assert.Same(MODULEM.screen3s_Form, main.ActiveMdiChild)
        Assert.True(MODULEM.screen3s_Form.Bounds.Contains(client.ClientRectangle), MODULEM.screen3s_Form.Bounds.ToString())
    End Sub

End Class
