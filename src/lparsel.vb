<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class lparsel
    Inherits System.Windows.Forms.Form
    'TSHeader revstamp : 01.05
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The Windows Forms designer rewrites this region, so hand edits here can be lost the next
    ''' time the form is saved in the designer.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
    ''' <summary>
    ''' This array is declared without bounds, so it is Nothing until something ReDims it. Indexing
    ''' it or reading its Length before then throws NullReferenceException.
    ''' </summary>
    Private lpnameI() As String ' lpar name
    ''' <summary>
    ''' This starts as Nothing, just like lpnameI. It holds free text, so the type accepts any
    ''' value, not just the two words in the comment.
    ''' </summary>
    Private dedshrI() As String ' dedicated shared
    ''' <summary>
    ''' This is Double rather than Integer, so the type does not reject a fractional processor
    ''' count. Like the two arrays above, it is Nothing until allocated.
    ''' </summary>
    Private lcpI() As Double ' lcps
    ''' <summary>
    ''' This starts at 0. Nothing shown ties it to the length of the three arrays above, so a loop
    ''' bounded by this count throws IndexOutOfRangeException once it passes their upper bound. The
    ''' form only has name and count boxes for suffixes 0 to 59, so a count above 60 leaves
    ''' partitions with no row to show in.
    ''' </summary>
    Private noLparI As Integer ' number of lpars
    ''' <summary>
    ''' This is Nothing until assigned, so calling a String member on it first throws
    ''' NullReferenceException.
    ''' </summary>
    Private cpuTypeI As String
End Class
