' Stand-in for the VB6 compatibility library's Support module (Microsoft.VisualBasic.Compatibility.VB6),
' which can't be had on this machine: only the members the program calls.
Imports System.Drawing

Namespace Microsoft.VisualBasic.Compatibility.VB6

    <HideModuleName()>
    Public Module Support

        ' Read once: the twips conversions are called for every control the forms scale.
        Private ReadOnly dpi As SizeF = ReadDpi()

        Private Function ReadDpi() As SizeF
            Using b As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(b)
                Return New SizeF(g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function TwipsPerPixelX() As Single
            Return 1440 / dpi.Width
        End Function

        Public Function TwipsPerPixelY() As Single
            Return 1440 / dpi.Height
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x / TwipsPerPixelX()
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y / TwipsPerPixelY()
        End Function

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerPixelX()
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * TwipsPerPixelY()
        End Function

        Public Function FontChangeSize(ByVal font As Font, ByVal size As Single) As Font
            Return New Font(font.FontFamily, size, font.Style, font.Unit)
        End Function

        Public Function FontChangeName(ByVal font As Font, ByVal name As String) As Font
            Return New Font(name, font.Size, font.Style, font.Unit)
        End Function

        Public Function FontChangeBold(ByVal font As Font, ByVal bold As Boolean) As Font
            Dim style As FontStyle = If(bold, font.Style Or FontStyle.Bold, font.Style And Not FontStyle.Bold)
            Return New Font(font, style)
        End Function

        Public Sub SetDefault(ByVal button As Button, ByVal isDefault As Boolean)
            Dim form As Form = button.FindForm()
            If form Is Nothing Then Return
            If isDefault Then
                form.AcceptButton = button
            ElseIf form.AcceptButton Is button Then
                form.AcceptButton = Nothing
            End If
        End Sub

        ' VB6's Format: "@" placeholders right-align the text in as many columns; a numeric
        ' text is formatted as the number it holds; the rest is Strings.Format's.
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            If style <> "" AndAlso style.Trim("@"c) = "" Then
                Dim text As String = If(expression Is Nothing, "", expression.ToString())
                Return text.PadLeft(style.Length)
            End If
            If TypeOf expression Is String AndAlso style <> "" AndAlso IsNumeric(expression) Then
                expression = CDbl(expression)
            End If
            Return Strings.Format(expression, style)
        End Function

    End Module

End Namespace
