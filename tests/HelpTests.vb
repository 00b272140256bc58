' Job 17: the Help menu shows its topic from RENVOVO.HLP in helpform, and F1 on a field shows
' that field's lines in fieldhlp.
Public Class HelpTests

    <Fact>
    Public Sub HelpMenuShowsItsTopicFromTheShippedFile()
        UseFolder()
        Dim main As mdistart = StartProgram()
        Assert.Equal(0, MODULEM.hlpsw)
        main.mnuh1.PerformClick()
        Dim box As ListBox = MODULEM.helpform_Form.helpbox
        Assert.True(MODULEM.helpform_Form.Visible)
        Assert.StartsWith("CONFIGUR", box.Items(0))
        Assert.Contains("Title For This Run      Descriptive title for this model.", box.Items.Cast(Of String)())
        Assert.DoesNotContain("<cat", box.Items.Cast(Of String)())
        Assert.False(box.Items.Cast(Of String)().Any(Function(l) l.StartsWith("WORKLOAD")))
        MODULEM.helpform_Form.Close()
    End Sub

    <Fact>
    Public Sub F1OnAFieldShowsItsLinesInFieldhlpAndEachTimeAfresh()
        UseFolder()
        StartProgram()
        Dim dialog As fieldhlp = Global.RENVOVO.My.MyProject.Forms.fieldhlp
        Dim seen As String() = Nothing
        ' ShowDialog blocks: a timer reads the list once the dialog is up, then closes it.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub(s, e)
                                    If Not dialog.Visible Then Exit Sub
                                    closer.Stop()
                                    seen = dialog.helpbox.Items.Cast(Of String)().ToArray()
                                    dialog.Close()
                                End Sub
        closer.Start()
        Dim keyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        keyDown.Invoke(MODULEM.screen1s_Form.cpudescr, {New KeyEventArgs(Keys.F1)})
        Assert.Equal({"Field Name =>CPU DESCRIPTION", " ", "Description => Description of CPU being modeled"}, seen)
        ' The next F1 adds to an empty list.
        Assert.Equal(0, dialog.helpbox.Items.Count)
        ' On the second page of LPARs the first row shows LPAR 16, and its help names LPAR 16.
        Dim lpnum As TextBox = MODULEM.screen3s_Form.LPNUM(0)
        Dim was As String = lpnum.Text
        lpnum.Text = "16"
        closer.Start()
        keyDown.Invoke(MODULEM.screen3s_Form.LCPUNUM(0), {New KeyEventArgs(Keys.F1)})
        lpnum.Text = was
        Assert.Equal("Field Name => # OF LCPUs - (LPAR # 16)", seen(0))
    End Sub

End Class
