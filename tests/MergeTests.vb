' Job 16: Merge joins the listed text files, in order, into the output file.
Public Class MergeTests

    <Fact>
    Public Sub MergeJoinsTheListedFilesIntoTheOutputFile()
        Dim main As mdistart = StartProgram()
        UseFolder("merge/a.txt", "merge/b.txt")
        main.mnmerge.PerformClick()
        Dim frm As merge = Application.OpenForms.OfType(Of merge)().Last()
        frm.mcnames(0).Text = "a.txt"
        frm.mcnames(1).Text = "b.txt"
        frm.mcout.Text = "out.txt"
        ' The "Merge Successfully Completed" box is closed as it opens.
        ClosingModalWindows(Sub() frm.Command1.PerformClick())
        ' Each row's S button fills only its own row, so the rows may have gaps.
        frm.mcnames(1).Text = "" : frm.mcnames(2).Text = "b.txt" : frm.mcout.Text = "gap.txt"
        ClosingModalWindows(Sub() frm.Command1.PerformClick())
        frm.Close()
        Assert.Equal({"A1", "A2", "B1"}, File.ReadAllLines("out.txt"))
        Assert.Equal({"A1", "A2", "B1"}, File.ReadAllLines("gap.txt"))
    End Sub

    ' A file picked with a row's S button goes into that row, and its folder is kept for the next pick.
    <Fact>
    Public Sub SButtonTakesThePickedFileAndKeepsItsFolder()
        Dim main As mdistart = StartProgram()
        Dim folder As String = UseFolder("merge/a.txt")
        main.mnmerge.PerformClick()
        Dim frm As merge = Application.OpenForms.OfType(Of merge)().Last()
        ' The file dialog is answered with a.txt through its own name box and Open button.
        Dim picker As New Timer With {.Interval = 50}
        AddHandler picker.Tick, Sub()
                                    Dim d As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                    If d Is Nothing Then Return
                                    picker.Stop()
                                    Dim fd As Object = d.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                                    Dim field = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fd)
                                    DirectCast(field("fileNameComboBox"), ComboBox).Text = Path.Combine(folder, "a.txt")
                                    DirectCast(field("openSaveButton"), Button).PerformClick()
                                End Sub
        picker.Start()
        frm.fileptr(0).PerformClick()
        frm.Close()
        Assert.Equal(Path.Combine(folder, "a.txt"), frm.mcnames(0).Text)
        Assert.Equal(folder, MODULEM.dirpath)
    End Sub

End Class
