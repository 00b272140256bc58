' Shared set-up for the tests: the program keeps its model in modules and opens files by
' relative name, so tests run one at a time, each in a fresh folder of its own.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("RENVOVO.Tests.StartTestsFirst", "RENVOVO.Tests")>

' The program starts once a test process, so the start's own test runs before the others.
Public Class StartTestsFirst
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal testCollections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return testCollections.OrderBy(Function(c) If(c.DisplayName.EndsWith(".StartTests"), 0, 1))
    End Function
End Class

Friend Module TestSupport

    ' The folder the test binaries (and the program's data files) are in.
    Public ReadOnly Property BinFolder() As String
        Get
            Return Path.GetDirectoryName(New Uri(GetType(TestSupport).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    ' Makes a new empty folder the current one, with the program's data files and the named
    ' files of tests/data copied in; returns its path.
    Public Function UseFolder(ByVal ParamArray dataFiles() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "renvovo-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each f As String In {"CPUMIPSZ.XML", "RENVOVO.HLP", "default.sim"}
            If File.Exists(Path.Combine(BinFolder, f)) Then File.Copy(Path.Combine(BinFolder, f), Path.Combine(folder, f))
        Next
        For Each f As String In dataFiles
            File.Copy(Path.Combine(BinFolder, "data", f), Path.Combine(folder, Path.GetFileName(f)))
        Next
        Directory.SetCurrentDirectory(folder)
        Return folder
    End Function

    ' Starts the program as RENVOVO.exe does: the main window mdistart, whose Load creates the
    ' nine screens and reads default.sim from the program folder.
    Public Function StartProgram() As mdistart
        Dim main As mdistart = Global.RENVOVO.My.MyProject.Forms.mdistart
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' Runs act while a timer closes each modal window that it opens, message boxes included.
    Public Sub ClosingModalWindows(ByVal act As Action)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
        act()
        closer.Stop()
    End Sub

End Module

' Answers the program's modal dialogs in turn: each step waits for a shown modal form of its
' type and then acts on it, outside the timer's Tick, so the timer goes on ticking in the dialogs
' that the act opens.
Friend Class DialogAnswers
    Private ReadOnly steps As New Queue(Of Tuple(Of Type, Action(Of Form)))
    Private WithEvents answerer As New Timer With {.Interval = 50}
    ' The form last acted on. A closed dialog can stay visible for a tick or two, and it must not
    ' take the next step, so it is passed over until it has been hidden.
    Private answered As Form

    Public Sub Answer(Of T As Form)(ByVal act As Action(Of T))
        steps.Enqueue(Tuple.Create(Of Type, Action(Of Form))(GetType(T), Sub(f) act(DirectCast(f, T))))
        answerer.Start()
    End Sub

    ' The steps whose dialog has not been shown yet.
    Public ReadOnly Property Pending() As Integer
        Get
            Return steps.Count
        End Get
    End Property

    Private Sub answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        If steps.Count = 0 Then
            answerer.Stop()
            Return
        End If
        If answered IsNot Nothing AndAlso Not answered.Visible Then answered = Nothing
        For Each f As Form In Application.OpenForms
            If f IsNot answered AndAlso f.Visible AndAlso f.Modal AndAlso f.GetType() Is steps.Peek().Item1 Then
                Dim act As Action(Of Form) = steps.Dequeue().Item2
                answered = f
                AddHandler f.VisibleChanged, Sub(o, a) If Not f.Visible AndAlso f Is answered Then answered = Nothing
                f.BeginInvoke(Sub() act(f))
                Return
            End If
        Next
    End Sub
End Class
