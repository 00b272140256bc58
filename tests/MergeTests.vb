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
        frm.Close()
        Assert.Equal({"A1", "A2", "B1"}, File.ReadAllLines("out.txt"))
    End Sub

End Class
