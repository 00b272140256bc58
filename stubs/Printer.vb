' Stand-in for the PowerPacks VB6 Printer (Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6),
' which can't be had on this machine. The printer is a device: this plain stand-in puts what is
' printed into the text file PRINTER.TXT in the current folder, a form feed between pages.
Imports System.Drawing
Imports System.Drawing.Text
Imports System.IO
Imports System.Text

Namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Class Printer

        Public Const OutputFile As String = "PRINTER.TXT"

        Private ReadOnly page As New StringBuilder
        Private line As New StringBuilder
        Private fontValue As Font = New Font(FontFamily.GenericMonospace, 10)

        Public Property Font() As Font
            Get
                Return fontValue
            End Get
            Set(ByVal value As Font)
                fontValue = value
            End Set
        End Property

        Public Property FontName() As String
            Get
                Return fontValue.Name
            End Get
            Set(ByVal value As String)
                fontValue = New Font(value, fontValue.Size, fontValue.Style)
            End Set
        End Property

        Public Property FontSize() As Single
            Get
                Return fontValue.Size
            End Get
            Set(ByVal value As Single)
                fontValue = New Font(fontValue.FontFamily, value, fontValue.Style)
            End Set
        End Property

        ' The installed fonts, listed once: the program walks them by index.
        Private fontList As String()

        Private Function FontNames() As String()
            If fontList Is Nothing Then
                Using fonts As New InstalledFontCollection
                    fontList = Array.ConvertAll(fonts.Families, Function(f) f.Name)
                End Using
            End If
            Return fontList
        End Function

        Public ReadOnly Property FontCount() As Integer
            Get
                Return FontNames().Length
            End Get
        End Property

        Public ReadOnly Property Fonts(ByVal index As Integer) As String
            Get
                Return FontNames()(index)
            End Get
        End Property

        ' Writes the items on the current line; TAB(n) moves to column n.
        Public Sub Write(ByVal ParamArray args() As Object)
            For Each a As Object In args
                If TypeOf a Is TabInfo Then
                    Dim column As Integer = DirectCast(a, TabInfo).Column
                    If line.Length > column - 1 Then
                        page.AppendLine(line.ToString())
                        line = New StringBuilder
                    End If
                    line.Append(" "c, column - 1 - line.Length)
                Else
                    line.Append(Convert.ToString(a))
                End If
            Next
        End Sub

        ' Writes the items and ends the line.
        Public Sub Print(ByVal ParamArray args() As Object)
            Write(args)
            page.AppendLine(line.ToString())
            line = New StringBuilder
        End Sub

        Public Sub NewPage()
            If line.Length > 0 Then Print()
            page.Append(ControlChars.FormFeed).AppendLine()
        End Sub

        Public Sub EndDoc()
            If line.Length > 0 Then Print()
            File.AppendAllText(Path.Combine(Directory.GetCurrentDirectory(), OutputFile), page.ToString())
            page.Clear()
        End Sub

    End Class

End Namespace
