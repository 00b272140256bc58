' Lets the user send results to the printer, a text report file, a numeric report file, or both
' files, then opens that output and runs the matching report routine. The choice goes into the
' shared prsw flag: 0 to 3 for the four option buttons, and -1 when the form is cancelled. The two
' text boxes hold the file names. They are filled on load from shared backing fields, and picking
' an option replaces them with defaults in the current directory. Text output uses file number 2
' and numeric output uses file number 3, so sprintft and sprintfn must write to those numbers.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class printquest
  Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The backing fields are Shared, so a name set through either property on any instance is what
    ''' every later instance shows on load.
    ''' </summary>
    Private Shared fntextI As String
    Private Shared fnnumericI As String
    Public Property fntextV() As String
        Get
            Return fntextI
        End Get
        Set(ByVal Value As String)
            fntextI = Value
        End Set
    End Property
    Public Property fnnumericV() As String
        Get
            Return fnnumericI
        End Get
        Set(ByVal Value As String)
            fnnumericI = Value
        End Set
    End Property
    ''' <summary>
    ''' Stores the first checked option in prsw, and if none is checked prsw keeps its earlier
    ''' value. FileClose with no arguments closes every open file number, so numbers 2 and 3 are
    ''' free before they are reopened.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim bch As Short
        Dim response As DialogResult = System.Windows.Forms.DialogResult.OK
        FileClose()
        For bch = 0 To 3
            If proption(bch).Checked = True Then
                prsw = bch
                Exit For
            End If
        Next bch
' The error handler resumes here, so the whole Select runs again for the same prsw with the
' current box contents and reopens every file for that option.
RETRY_Renamed:
        Select Case prsw
            Case 0
                response = CommonDialog1Print.ShowDialog()
                ' Cancelling the print dialog leaves the form open with prsw already set.
                If response = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
                Printer.FontSize = 10

            Case 1
                If fntext.Text = "" Then
                    MsgBox("Error! Must Enter a File Name for This Option.", MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                outnam = fntext.Text
                On Error GoTo ERROR_Renamed
                FileOpen(2, outnam, OpenMode.Output)
                On Error GoTo 0

            Case 2
                If fnnumeric.Text = "" Then
                    MsgBox("Error! Must Enter a File Name for This Option.", MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                outnam = fnnumeric.Text
                On Error GoTo ERROR_Renamed
                FileOpen(3, outnam, OpenMode.Output)
                On Error GoTo 0

            Case 3
                If fntext.Text = "" Or fnnumeric.Text = "" Then
                    MsgBox("Error! Must Enter Both File Names for This Option.", MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                outnam = fntext.Text
                On Error GoTo ERROR_Renamed
                FileOpen(2, outnam, OpenMode.Output)
                ' outnam is switched before the second open so that a failure on file 3 puts that
                ' name in the error box title; if file 2 fails, file 3 is never tried.
                outnam = fnnumeric.Text
                FileOpen(3, outnam, OpenMode.Output)
                On Error GoTo 0
        End Select
        ' The form closes before any output is written, while prsw and the open files stay in
        ' place after it.
        Me.Close()
        ' When mrunsw is positive no report runs here, and files 2 and 3 stay open for code
        ' outside this form.
        If mrunsw > 0 Then Exit Sub
        'SCREEN PRINT
        myDateString = Nothing

        Select Case prsw
            Case 0
                ' The printer path has no FileClose because no file was opened for it.
                sprintres()
                MsgBox("Results Printed Successfully", MsgBoxStyle.OkOnly, "PRINT")
            Case 1
                sprintft()  'TEXT
                FileClose()
                MsgBox("Results Printed Successfully", MsgBoxStyle.OkOnly, "PRINT")
            Case 2
                sprintfn()  'NUMERIC
                FileClose()
                MsgBox("Results Printed Successfully", MsgBoxStyle.OkOnly, "PRINT")
            Case 3
                ' Both reports are written before the single FileClose, since each uses its own
                ' file number.
                sprintft()  'TEXT & NUMERIC
                sprintfn()
                FileClose()
                MsgBox("Results Printed Successfully", MsgBoxStyle.OkOnly, "PRINT")
        End Select
        Exit Sub
ERROR_Renamed:
        Beep()
        Dim answer As Integer = MsgBox(Str(Err.Number) & " " & ErrorToString(), MsgBoxStyle.RetryCancel, "ERROR OPENING " & outnam)
        ' 4 is the Retry result of a RetryCancel box. Retry closes all files, including one
        ' already opened in case 3, and starts the option over.
        If answer = 4 Then
            FileClose()
            Resume RETRY_Renamed
        End If
        Resume CANCEL_Renamed
' On cancel errsw is set to 1 to flag the failure, and the form stays open with nothing written.
CANCEL_Renamed:
        FileClose()
        errsw = 1
        On Error GoTo 0
        Exit Sub
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' -1 lies outside the option range 0 to 3 and marks the dialog as cancelled.
        prsw = -1
        Me.Close()
    End Sub
    Private Sub fnnumeric_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fnnumeric.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 adds three lines to the help list box and shows the help form modally; nothing here
        ' clears the list, so earlier entries stay unless the help form removes them.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Dim retstring As String
            retstring = "Field Name => Disk File Name for Numeric Report"
            fieldhlp.helpbox.Items.Add(retstring)
            retstring = " "
            fieldhlp.helpbox.Items.Add(retstring)
            retstring = "Description => Location of file that will contain the output results in Numeric Format"
            fieldhlp.helpbox.Items.Add(retstring)
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub fntext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fntext.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Same F1 help as the numeric box, worded for the text report.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Dim retstring As String
            retstring = "Field Name => Disk File Name for Text Report"
            fieldhlp.helpbox.Items.Add(retstring)
            retstring = " "
            fieldhlp.helpbox.Items.Add(retstring)
            retstring = "Description => Location of file that will contain the output results in Text Format"
            fieldhlp.helpbox.Items.Add(retstring)
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub fntext_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles fntext.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter (13) becomes 0 and is marked handled, so Enter in the text-report box inserts
        ' nothing; every other key passes through unchanged.
        If KeyAscii = 13 Then KeyAscii = 0

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Multiplies the current positions and sizes by scrxa horizontally and scrya vertically and
    ''' sets fonts to fsize. Because it scales whatever is there now, a second call scales again, so
    ''' call it once per form instance. For example, with scrxa = 1.25 a control 80 pixels wide
    ''' becomes 100.
    ''' </summary>
    Public Sub sizeIt()
        Dim xi As Integer

        ' Converting pixels to twips, scaling, and converting back gives the same ratio as scaling
        ' pixels directly, as the buttons below do, apart from rounding.
        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)

        For xi = 0 To 3
            proption(xi).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(proption(xi).Left) * scrxa)
            proption(xi).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(proption(xi).Top) * scrya)
            proption(xi).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(proption(xi).Height) * scrya)
            proption(xi).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(proption(xi).Width) * scrxa)
            proption(xi).Font = VB6.FontChangeSize(proption(xi).Font, fsize)
        Next xi

        Command1.Left = Command1.Left * scrxa
        Command1.Top = Command1.Top * scrya
        Command1.Height = Command1.Height * scrya
        Command1.Width = Command1.Width * scrxa
        Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)

        Command2.Left = Command2.Left * scrxa
        Command2.Top = Command2.Top * scrya
        Command2.Height = Command2.Height * scrya
        Command2.Width = Command2.Width * scrxa
        Command2.Font = VB6.FontChangeSize(Command2.Font, fsize)

        fnnumeric.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(fnnumeric.Left) * scrxa)
        fnnumeric.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(fnnumeric.Top) * scrya)
        fnnumeric.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(fnnumeric.Height) * scrya)
        fnnumeric.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(fnnumeric.Width) * scrxa)
        fnnumeric.Font = VB6.FontChangeSize(fnnumeric.Font, fsize)

        fntext.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(fntext.Left) * scrxa)
        fntext.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(fntext.Top) * scrya)
        fntext.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(fntext.Height) * scrya)
        fntext.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(fntext.Width) * scrxa)
        fntext.Font = VB6.FontChangeSize(fntext.Font, fsize)

        label1.Left = label1.Left * scrxa
        label1.Top = label1.Top * scrya
        label1.Height = label1.Height * scrya
        label1.Width = label1.Width * scrxa
        label1.Font = VB6.FontChangeSize(label1.Font, fsize)

        ' Picture1 is resized but its font is left unchanged.
        Picture1.Left = Picture1.Left * scrxa
        Picture1.Top = Picture1.Top * scrya
        Picture1.Height = Picture1.Height * scrya
        Picture1.Width = Picture1.Width * scrxa
    End Sub
    Private Sub printquest_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' A tabswi of 0 keeps the label out of the tab order, and any other value puts it in.
        If tabswi = 0 Then
            label1.TabStop = False
        Else
            label1.TabStop = True
        End If

        ' Restores the names last stored through fntextV and fnnumericV.
        fntext.Text = fntextI
        fnnumeric.Text = fnnumericI

    End Sub
    Private Sub proption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles proption.CheckedChanged
        ' Unchecking a button raises the same event, so only the button becoming checked is acted
        ' on.
        If (eventSender.Checked) Then
            Dim Index As Short = proption.GetIndex(eventSender)
            Select Case Index
                Case 0
                    fntext.Text = ""
                    fnnumeric.Text = ""
                Case 1
                    fntext.Focus()
                    ' Default names are built from the current directory, so a typed or restored
                    ' name is overwritten whenever the option changes, and the box the option does
                    ' not use is cleared.
                    fntext.Text = CurDir() & "\SIM.PRT"
                    fnnumeric.Text = ""
                Case 2
                    fnnumeric.Focus()
                    fntext.Text = ""
                    fnnumeric.Text = CurDir() & "\SIM.NUM"
                Case 3
                    fntext.Focus()
                    fntext.Text = CurDir() & "\SIM.PRT"
                    fnnumeric.Text = CurDir() & "\SIM.NUM"
            End Select
        End If
    End Sub
End Class
