' Stand-in for the VB6 compatibility library's control arrays (Microsoft.VisualBasic.Compatibility.VB6),
' which can't be had on this machine: only the members the program's forms call.
' Each array keeps its controls by index and raises their events with the control as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' The arrays raise only Click, Enter, Leave, TextChanged, CheckedChanged, CheckStateChanged
    ''' and the three key events, while the library's control arrays also raise others such as
    ''' DoubleClick and the mouse events. A handler for any of those compiles against the library
    ''' but never runs against this stub.
    ''' </summary>
    Public MustInherit Class BaseControlArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly items As New SortedDictionary(Of Short, Object)
        Private ReadOnly indices As New Dictionary(Of Object, Short)

        Public Event Click As EventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event TextChanged As EventHandler
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler


        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Object, ByVal index As Short)
            If indices.ContainsKey(o) Then items.Remove(indices(o)) Else Hook(o)
            items(index) = o
            indices(o) = index
        End Sub

        Public Function GetIndex(ByVal o As Object) As Short
            Return indices(o)
        End Function

        Protected Function GetItem(ByVal index As Short) As Object
            Return items(index)
        End Function

        Private Sub Hook(ByVal o As Object)
            If TypeOf o Is Control Then
                Dim c As Control = DirectCast(o, Control)
                AddHandler c.Click, Sub(s, e) RaiseEvent Click(s, e)
                AddHandler c.Enter, Sub(s, e) RaiseEvent Enter(s, e)
                AddHandler c.Leave, Sub(s, e) RaiseEvent Leave(s, e)
                AddHandler c.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
                AddHandler c.KeyDown, Sub(s, e) RaiseEvent KeyDown(s, e)
                AddHandler c.KeyUp, Sub(s, e) RaiseEvent KeyUp(s, e)
                AddHandler c.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
            End If
            If TypeOf o Is RadioButton Then
                AddHandler DirectCast(o, RadioButton).CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(s, e)
            ElseIf TypeOf o Is CheckBox Then
                AddHandler DirectCast(o, CheckBox).CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(s, e)
            ElseIf TypeOf o Is ToolStripMenuItem Then
                AddHandler DirectCast(o, ToolStripMenuItem).Click, Sub(s, e) RaiseEvent Click(s, e)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The arrays of one kind of control: their default indexer gives that kind.
    Public MustInherit Class BaseControlArray(Of T)
        Inherits BaseControlArray
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return DirectCast(GetItem(index), T)
            End Get
        End Property
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits BaseControlArray(Of Panel)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ToolStripMenuItemArray
        Inherits BaseControlArray(Of ToolStripMenuItem)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
