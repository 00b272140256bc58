' Shows a popup list of up to 60 LPAR rows, each with a name, a marker that may be "SHR", and a
' numeric count, and reports the user's choice back through MODULEM variables. The caller fills
' lpname, dedshr, lcp, noLpar and optionally cpuType before the form loads. Load then fills one
' row per LPAR and hides the unused rows. sizeIt scales every control by MODULEM's screen ratios
' and sets tab order. Clicking a name, pressing Enter on it, or pressing Cancel closes the form
' after setting different MODULEM flags, and F1 on a name opens the field help form.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class lparsel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load reads elements 1 through noLpar of this array, so element 0 is never shown; the same
    ''' holds for dedshr and lcp.
    ''' </summary>
    Public Property lpname() As String()
        Get
            Return lpnameI
        End Get
        Set(ByVal value As String())
            lpnameI = value
        End Set
    End Property ' for array!

    Public Property dedshr() As String()
        Get
            Return dedshrI
        End Get
        Set(ByVal value As String())
            dedshrI = value
        End Set
    End Property ' for array!

    Public Property lcp() As Double()
        Get
            Return lcpI
        End Get
        Set(ByVal value As Double())
            lcpI = value
        End Set
    End Property ' for array!

    ''' <summary>
    ''' Sets how many rows Load fills and shows. Load expects a value from 0 to 60, matching the 60
    ''' rows of controls.
    ''' </summary>
    Public Property noLpar() As Integer
        Get
            Return noLparI
        End Get
        Set(ByVal value As Integer)
            noLparI = value
        End Set
    End Property

    ''' <summary>
    ''' If this is left unset, labels(5) keeps its designed text.
    ''' </summary>
    Public Property cpuType() As String
        Get
            Return cpuTypeI
        End Get
        Set(ByVal value As String)
            cpuTypeI = value
        End Set
    End Property

    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        ' Only Cancel sets lpcancel, so the caller can tell a cancel apart from a selection.
        MODULEM.lpcancel = 1
        Close()
    End Sub

    Public Sub sizeIt()
        ' The height is converted to twips, scaled by scrya, then converted back to pixels; for
        ' example, 400 px with scrya 1.5 becomes 600 px.
        Me.Height = CInt(VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * MODULEM.scrya))
        Me.Width = CInt(VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * MODULEM.scrxa))
        Dim idx As Integer
        Dim tabIdx As Integer
        For idx = 0 To 7
            labels(idx).Left = CInt(labels(idx).Left * MODULEM.scrxa)
            labels(idx).Top = CInt(labels(idx).Top * MODULEM.scrya)
            labels(idx).Height = CInt(labels(idx).Height * MODULEM.scrya)
            labels(idx).Width = CInt(labels(idx).Width * MODULEM.scrxa)
            labels(idx).Font = VB6.FontChangeSize(labels(idx).Font, MODULEM.fsize)
        Next idx
        ' Tab order starts after the eight heading labels. Each row then takes four consecutive
        ' indexes in the order label2, lpnames, label3, numlcps, so row 0 gets 8 to 11 and row 59
        ' ends at 247.
        tabIdx = 7
        For idx = 0 To 59
            label2(idx).Left = CInt(label2(idx).Left * MODULEM.scrxa)
            label2(idx).Top = CInt(label2(idx).Top * MODULEM.scrya)
            label2(idx).Height = CInt(label2(idx).Height * MODULEM.scrya)
            label2(idx).Width = CInt(label2(idx).Width * MODULEM.scrxa)
            label2(idx).Font = VB6.FontChangeSize(label2(idx).Font, MODULEM.fsize)
            tabIdx = tabIdx + 1
            label2(idx).TabIndex = tabIdx
            lpnames(idx).Left = CInt(lpnames(idx).Left * MODULEM.scrxa)
            lpnames(idx).Top = CInt(lpnames(idx).Top * MODULEM.scrya)
            lpnames(idx).Height = CInt(lpnames(idx).Height * MODULEM.scrya)
            lpnames(idx).Width = CInt(lpnames(idx).Width * MODULEM.scrxa)
            lpnames(idx).Font = VB6.FontChangeSize(lpnames(idx).Font, MODULEM.fsize)
            tabIdx = tabIdx + 1
            lpnames(idx).TabIndex = tabIdx
            label3(idx).Left = CInt(label3(idx).Left * MODULEM.scrxa)
            label3(idx).Top = CInt(label3(idx).Top * MODULEM.scrya)
            label3(idx).Height = CInt(label3(idx).Height * MODULEM.scrya)
            label3(idx).Width = CInt(label3(idx).Width * MODULEM.scrxa)
            label3(idx).Font = VB6.FontChangeSize(label3(idx).Font, MODULEM.fsize)
            tabIdx = tabIdx + 1
            label3(idx).TabIndex = tabIdx
            numlcps(idx).Left = CInt(numlcps(idx).Left * MODULEM.scrxa)
            numlcps(idx).Top = CInt(numlcps(idx).Top * MODULEM.scrya)
            numlcps(idx).Height = CInt(numlcps(idx).Height * MODULEM.scrya)
            numlcps(idx).Width = CInt(numlcps(idx).Width * MODULEM.scrxa)
            numlcps(idx).Font = VB6.FontChangeSize(numlcps(idx).Font, MODULEM.fsize)
            tabIdx = tabIdx + 1
            numlcps(idx).TabIndex = tabIdx
        Next idx
        Cancel.Left = CInt(Cancel.Left * MODULEM.scrxa)
        Cancel.Top = CInt(Cancel.Top * MODULEM.scrya)
        Cancel.Height = CInt(Cancel.Height * MODULEM.scrya)
        Cancel.Width = CInt(Cancel.Width * MODULEM.scrxa)
        Cancel.Font = VB6.FontChangeSize(Cancel.Font, MODULEM.fsize)
    End Sub

    Private Sub lparsel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim idx As Integer
        ' When tabswi is 0, every label and row control is removed from Tab navigation; otherwise
        ' all of them are included.
        If MODULEM.tabswi = 0 Then
            For idx = 0 To 7
                labels(idx).TabStop = False
            Next idx
            For idx = 0 To 59
                label2(idx).TabStop = False
                lpnames(idx).TabStop = False
                label3(idx).TabStop = False
                numlcps(idx).TabStop = False
            Next idx
        Else
            For idx = 0 To 7
                labels(idx).TabStop = True
            Next idx
            For idx = 0 To 59
                label2(idx).TabStop = True
                lpnames(idx).TabStop = True
                label3(idx).TabStop = True
                numlcps(idx).TabStop = True
            Next idx
        End If
        ' The 1-based arrays map onto the 0-based control rows, so LPAR 1 fills row 0.
        For idx = 1 To noLpar
            lpnames(idx - 1).Text = lpname(idx)
            label3(idx - 1).Text = dedshr(idx)
            numlcps(idx - 1).Text = CStr(lcp(idx))
            label2(idx - 1).Visible = True
            lpnames(idx - 1).Visible = True
            label3(idx - 1).Visible = True
            numlcps(idx - 1).Visible = True
        Next idx
        ' When noLpar is 60, this loop does not run and every row stays visible.
        For idx = noLpar + 1 To 60
            label2(idx - 1).Visible = False
            lpnames(idx - 1).Visible = False
            label3(idx - 1).Visible = False
            numlcps(idx - 1).Visible = False
        Next idx
        ' The extra heading labels 3, 4 and 7 appear only when there are 30 or more LPARs.
        If noLpar < 30 Then
            labels(3).Visible = False
            labels(4).Visible = False
            labels(7).Visible = False
        Else
            labels(3).Visible = True
            labels(4).Visible = True
            labels(7).Visible = True
        End If
        ' VB treats Nothing as an empty string in this comparison, so an empty cpuType also leaves
        ' the label unchanged.
        If cpuType <> Nothing Then labels(5).Text = cpuType
    End Sub

    Private Sub lpnames_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnames.Click
        ' Index is the row of the clicked name within the control array.
        Dim Index As Short = lpnames.GetIndex(eventSender)
        ' A shared row records only the flag and takes its count from shrpool; a dedicated row
        ' also stores its name and its own count.
        If label3(Index).Text = "SHR" Then
            MODULEM.xshrsw = 1
            MODULEM.eofcp = MODULEM.shrpool
        Else
            MODULEM.xshrsw = 0
            MODULEM.xlpselect = lpnames(Index).Text
            ' CInt rounds the displayed count, so a value of "2.5" becomes 2 by banker's rounding.
            MODULEM.eofcp = CInt(numlcps(Index).Text)
        End If
        Close()
    End Sub

    Private Sub lpnames_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpnames.KeyDown
        Dim helpText As String
        Dim Index As Short
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Dividing by 65536 moves the modifier bits down to VB6-style Shift flags: Shift is 1,
        ' Ctrl is 2 and Alt is 4, so Shift+Ctrl gives 3.
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Index = lpnames.GetIndex(eventSender)
        ' Str puts a leading space before a positive number, so row 3 reads "(LPAR #
        ' 3)".
        If KeyCode = Keys.F1 Then
            helpText = "Field Name => LPAR Name - (LPAR #" & Str(Index + 1) & ")"
            My.Forms.fieldhlp.helpbox.Items.Add(helpText)
            ' This blank entry separates the title line from the description line in the help
            ' list.
            helpText = " "
            My.Forms.fieldhlp.helpbox.Items.Add(helpText)
            helpText = "Description => The name of the LPAR"
            My.Forms.fieldhlp.helpbox.Items.Add(helpText)
            My.Forms.fieldhlp.ShowDialog()
        End If
    End Sub

    Private Sub lpnames_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpnames.KeyUp
        Dim Index As Short
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Index = lpnames.GetIndex(eventSender)
        ' Key code 13 is Enter. Unlike a click, Enter sets shrsw and lpselect instead of the
        ' x-prefixed variables, and it leaves eofcp unchanged.
        If KeyCode = 13 Then
            If label3(Index).Text = "SHR" Then
                MODULEM.shrsw = 1
            Else
                MODULEM.shrsw = 0
                MODULEM.lpselect = lpnames(Index).Text
            End If
            ' The wait cursor is set before closing, so it is visible while the caller processes
            ' the selection.
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Close()
        End If
    End Sub
End Class
