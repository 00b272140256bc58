' Job 17: the Help menu shows its topic from RENVOVO.HLP in helpform, and F1 on a field shows
' that field's lines in fieldhlp.
Public Class HelpTests

    <Fact>
    Public Sub HelpMenuShowsItsTopicFromTheShippedFile()
        ' Without the file the start stops in an error box.
        Assert.True(File.Exists(Path.Combine(UseFolder(), "RENVOVO.HLP")))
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
        Dim seen As New List(Of String())
        ' ShowDialog blocks: the test reads the list once the dialog is up, then closes it.
        Dim onShown As EventHandler = Sub(s, e)
                                          seen.Add(dialog.helpbox.Items.Cast(Of String)().ToArray())
                                          dialog.Close()
                                      End Sub
        AddHandler dialog.Shown, onShown
        Dim field As TextBox = MODULEM.screen1s_Form.cpudescr
        Dim keyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        keyDown.Invoke(field, {New KeyEventArgs(Keys.F1)})
        keyDown.Invoke(field, {New KeyEventArgs(Keys.F1)})
        RemoveHandler dialog.Shown, onShown
        Assert.Equal(2, seen.Count)
        Assert.Equal({"Field Name =>CPU DESCRIPTION", " ", "Description => Description of CPU being modeled"}, seen(1))
    End Sub

End Class
