' Sends the workload analysis table in WKLDSEL_Form.dgvWklds to a printer, to a text report file,
' to a comma-delimited numeric file, or to both files. Command1_Click copies the index of the
' checked proption button into prsw and checks the matching file-name boxes. It then opens channel
' 2 for text and channel 3 for numeric output and calls PRINTWKLD, wprintft or wprintfn. All three
' writers walk the grid in the same fixed row layout: row 0 holds uncaptured time, rows 1 to
' Count-8 the detail rows, rows Count-6 to Count-3 four summary lines, and the last row a final
' total. proption_CheckedChanged fills in default file names, so the empty-name checks in
' Command1_Click only test the boxes the chosen option uses.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Imports System.IO
Imports System.Drawing.Printing
Friend Class wprintquest
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' VB6-style printer object. PRINTWKLD writes the page to it line by line and EndDoc sends the
    ''' job.
    ''' </summary>
    Public Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
	
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Closes every open channel first, so channels 2 and 3 can be opened again.
        FileClose()
        Dim idx As Integer
        ' prsw is assigned only when a checked button is found, so with none checked it keeps its
        ' earlier value.
        For idx = 0 To 3
            If proption(idx).Checked Then
                prsw = idx
                Exit For
            End If
        Next idx
' Retry in the error handler resumes here and runs the same case again, with prsw and the text
' boxes unchanged.
L0:
        Select Case prsw
            Case 0
                ' Cancelling the print dialog leaves the form open and prints nothing.
                If CommonDialog1Print.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                Printer.FontSize = 10
                Me.Cursor = Cursors.WaitCursor
                PRINTWKLD()
                Me.Cursor = Cursors.Default
            Case 1
                If fntext.Text = "" Then
                    MsgBox("Error! Must Enter a File Name for This Option.", , "Error")
                    Exit Sub
                End If
                outnam = fntext.Text
                ' Only FileOpen is guarded. Errors raised inside the writers do not go to L1.
                On Error GoTo L1
                FileOpen(2, outnam, OpenMode.Output)
                On Error GoTo 0
                Me.Cursor = Cursors.WaitCursor
                wprintft()
                MsgBox("Workload Analysis Table Printed Successfully", , "PRINT")
                Me.Cursor = Cursors.Default
            Case 2
                If fnnumeric.Text = "" Then
                    MsgBox("Error! Must Enter a File Name for This Option.", , "Error")
                    Exit Sub
                End If
                outnam = fnnumeric.Text
                On Error GoTo L1
                FileOpen(3, outnam, OpenMode.Output)
                On Error GoTo 0
                Me.Cursor = Cursors.WaitCursor
                wprintfn()
                MsgBox("Workload Analysis Table Printed Successfully", , "PRINT")
                Me.Cursor = Cursors.Default
            Case 3
                If fntext.Text = "" Or fnnumeric.Text = "" Then
                    MsgBox("Error! Must Enter Both File Names for This Option.", , "Error")
                    Exit Sub
                End If
                outnam = fntext.Text
                ' One handler covers both opens. If the numeric file fails after the text file
                ' opened, L1 still closes both before any retry.
                On Error GoTo L1
                FileOpen(2, outnam, OpenMode.Output)
                outnam = fnnumeric.Text
                FileOpen(3, outnam, OpenMode.Output)
                On Error GoTo 0
                Me.Cursor = Cursors.WaitCursor
                ' wprintft closes channel 2 and wprintfn closes channel 3 when each is done.
                wprintft()
                wprintfn()
                MsgBox("Workload Analysis Table Printed Successfully", , "PRINT")
                Me.Cursor = Cursors.Default
        End Select
        ' The form closes only on the success path. The FileClose after it closes any channel
        ' still open.
        Me.Close()
        FileClose()
        Exit Sub
L1:
        Beep()
        ' Shows the runtime error number and text, titled with outnam. In case 3, outnam already
        ' holds the numeric name when the second open fails.
        Dim i As Integer = MsgBox(Str(Err.Number) & " " & ErrorToString(), MsgBoxStyle.RetryCancel, "ERROR OPENING " & outnam)
        If i = MsgBoxResult.Retry Then
            FileClose()
            Resume L0
        End If
        ' Cancel goes to L2, which closes all files and sets the global errsw to 1, leaving the
        ' form open.
        Resume L2
L2:
        FileClose()
        errsw = 1
        On Error GoTo 0
	End Sub
	
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub
	
    ''' <summary>
    ''' F1 adds a field name and description for the numeric-file box to the shared fieldhlp list,
    ''' then shows that form modally.
    ''' </summary>
    Private Sub fnnumeric_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fnnumeric.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Dim helpR As String
            helpR = "Field Name => Disk File Name for Numeric Report"
            fieldhlp.helpbox.Items.Add(CStr(helpR))
            helpR = " "
            fieldhlp.helpbox.Items.Add(CStr(helpR))
            helpR = "Description => Location of file that will contain the output results in Numeric Format"
            fieldhlp.helpbox.Items.Add(CStr(helpR))

            fieldhlp.ShowDialog()
        End If
    End Sub
	
    ''' <summary>
    ''' Same F1 help as the numeric box, worded for the text-report box.
    ''' </summary>
    Private Sub fntext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles fntext.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Dim helpR As String
            helpR = "Field Name => Disk File Name for Text Report"
            fieldhlp.helpbox.Items.Add(CStr(helpR))
            helpR = " "
            fieldhlp.helpbox.Items.Add(CStr(helpR))
            helpR = "Description => Location of file that will contain the output results in Text Format"
            fieldhlp.helpbox.Items.Add(CStr(helpR))

            fieldhlp.ShowDialog()
        End If
    End Sub
	
    ''' <summary>
    ''' Turns Enter (13) into a null character and marks it handled, so Enter adds nothing to the
    ''' box.
    ''' </summary>
    Private Sub fntext_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles fntext.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
	
    ''' <summary>
    ''' Rescales the form and its controls by the global factors scrxa and scrya, and sets the fonts
    ''' of the options, buttons, boxes and label to fsize. The twips round trip multiplies the pixel
    ''' value by the factor: a 200-pixel width with scrxa 1.25 becomes 250. Command1, Command2,
    ''' label1 and Picture1 are multiplied on pixels directly, with the same result up to rounding.
    ''' </summary>
    Sub sizeIt()

        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
        Dim vbidx As Integer
        For vbidx = 0 To 3
            proption(vbidx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(proption(vbidx).Left) * scrxa)
            proption(vbidx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(proption(vbidx).Top) * scrya)
            proption(vbidx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(proption(vbidx).Height) * scrya)
            proption(vbidx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(proption(vbidx).Width) * scrxa)
            proption(vbidx).Font = VB6.FontChangeSize(proption(vbidx).Font, fsize)
        Next vbidx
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
        Picture1.Left = Picture1.Left * scrxa
        Picture1.Top = Picture1.Top * scrya
        Picture1.Height = Picture1.Height * scrya
        Picture1.Width = Picture1.Width * scrxa

    End Sub
    Private Sub wprintquest_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' label1 gets a tab stop only when the global tabswi is nonzero.
        If tabswi = 0 Then
            label1.TabStop = False
        Else
            label1.TabStop = True
        End If
        'set default disk file names
        fnnumeric.Text = CurDir() & "\WKL.NUM"
    End Sub
	
    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being set, so only the
    ''' newly checked one acts.
    ''' </summary>
    Private Sub proption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles proption.CheckedChanged
        If eventSender.Checked Then
            ' The control-array index is the same 0-3 value that Command1_Click stores in prsw.
            Dim Index As Short = proption.GetIndex(eventSender)
            Select Case Index
                Case 0
                    ' Each case blanks the box its option does not use and fills the used box with
                    ' a default name in the current directory.
                    fntext.Text = ""
                    fnnumeric.Text = ""
                Case 1
                    fntext.Focus()
                    fntext.Text = CurDir() & "\WKL.PRT"
                    fnnumeric.Text = ""
                Case 2
                    fnnumeric.Focus()
                    fntext.Text = ""
                    fnnumeric.Text = CurDir() & "\WKL.NUM"
                Case 3
                    fntext.Focus()
                    fntext.Text = CurDir() & "\WKL.PRT"
                    fnnumeric.Text = CurDir() & "\WKL.NUM"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Writes the numeric report to channel 3. Write and WriteLine separate fields with commas and
    ''' put quotes around strings. Write keeps the record open and WriteLine ends it, so each grid
    ''' row becomes one record.
    ''' </summary>
    Sub wprintfn()

        Dim NumCol As Integer = 3
        Dim idx As Integer
        WriteLine(3, "Workload Analysis Report for " & lpselnm & " LPAR on " & _
            seldate & " at " & seltime)
        WriteLine(3, " ")

        ' The loop stops one column early. After Next, idx is Count-1, so the WriteLine below
        ' writes the last header and ends the record. With 9 columns the loop writes headers 1 to
        ' 7 and the WriteLine writes header 8. Column 0 is never written.
        For idx = 1 To WKLDSEL_Form.dgvWklds.Columns.Count - 2
            Write(3, WKLDSEL_Form.dgvWklds.Columns(idx).HeaderText)
        Next idx
        WriteLine(3, WKLDSEL_Form.dgvWklds.Columns(idx).HeaderText)

        'Write Report Detail Output File #3 - Numeric Data            
        WriteLine(3, " ", " ", " ", " ", " ", " ", " ", " ", " ", " ", Val(WKLDSEL_Form.dgvWklds.Rows(0).Cells(6).Value))

        ' Detail rows run from 1 to Count-8. With 20 rows that is rows 1 to 12.
        For idx = 1 To WKLDSEL_Form.dgvWklds.Rows.Count - 8
            Write(3, WKLDSEL_Form.dgvWklds.Rows(idx).Cells(1).Value)
            ' When goalswi is 1, cell 2 is written as it is. Otherwise Val turns it into a number,
            ' and text that does not start with a number gives 0.
            If goalswi = 1 Then
                Write(3, WKLDSEL_Form.dgvWklds.Rows(idx).Cells(2).Value)
            Else
                Write(3, Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(2).Value))
            End If

            ' Same stop-one-early trick as the header: after this loop NumCol points at the last
            ' cell, which the WriteLine writes before ending the record.
            For NumCol = 3 To WKLDSEL_Form.dgvWklds.Rows(idx).Cells.Count - 2
                Write(3, Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(NumCol).Value))
            Next
            WriteLine(3, Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(NumCol).Value))
        Next idx

        WriteLine(3, " ")
        ' Writes the four summary rows, Count-6 to Count-3 (rows 14 to 17 of 20). Rows Count-7 and
        ' Count-2 are skipped. Each record starts with four blank fields, then the label from cell
        ' 5 and the value from cell 6.
        For idx = WKLDSEL_Form.dgvWklds.Rows.Count - 6 To WKLDSEL_Form.dgvWklds.Rows.Count - 3
            Write(3, " ", " ", " ", " ", WKLDSEL_Form.dgvWklds.Rows(idx).Cells(5).Value)
            Write(3, Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(6).Value))
            ' Cell 8 is added only when ifasw is 1, and cell 10 only when iipsw is also 1, so
            ' these records can have different field counts.
            If ifasw = 1 Then
                Write(3, " ", Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(8).Value))
                If iipsw = 1 Then
                    Write(3, " ", Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(10).Value))
                End If
            End If
            WriteLine(3, " ")
        Next idx
        WriteLine(3, " ")


        ' The last row holds the final total. It is written after a blank record, with the same
        ' cell layout as the summary rows.
        idx = WKLDSEL_Form.dgvWklds.Rows.Count - 1

        Write(3, " ", " ", " ", " ", WKLDSEL_Form.dgvWklds.Rows(idx).Cells(5).Value)
        Write(3, Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(6).Value))
        If ifasw = 1 Then
            Write(3, " ", Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(8).Value))
            If iipsw = 1 Then
                Write(3, " ", Val(WKLDSEL_Form.dgvWklds.Rows(idx).Cells(10).Value))
            End If
        End If
        WriteLine(3, " ")

        FileClose(3)

    End Sub

    ''' <summary>
    ''' Writes the text report to channel 2 with Print and PrintLine at fixed Tab columns. Print
    ''' keeps the line open and PrintLine ends it, so each row is a series of Print calls ended by
    ''' one PrintLine.
    ''' </summary>
    Sub wprintft()
        Dim iw As Integer
        PrintLine(2, Tab(2), "Workload Analysis Report for " & lpselnm & " LPAR")
        PrintLine(2, " ")
        Print(2, Tab(2), "Date Selected:", Tab(26), seldate)
        PrintLine(2, Tab(50), "Time Selected:", Tab(76), seltime)
        Print(2, Tab(2), "CPU % Busy this Image", Tab(26), VB6.Format(sellpbsy, "##0.00"))
        PrintLine(2, Tab(50), "Total Processor % Busy", Tab(76), VB6.Format(seltotbsy, "##0.00"))
        PrintLine(2, " ")

        Print(2, Tab(2), WKLDSEL_Form.dgvWklds.Columns(1).HeaderText)
        ' Column 2 starts at position 18 when goalswi is 1, otherwise at 22. The detail rows make
        ' the same choice, so headers and values line up.
        If goalswi = 1 Then
            Print(2, Tab(18), WKLDSEL_Form.dgvWklds.Columns(2).HeaderText)
        Else
            Print(2, Tab(22), WKLDSEL_Form.dgvWklds.Columns(2).HeaderText)
        End If

        Print(2, Tab(32), WKLDSEL_Form.dgvWklds.Columns(3).HeaderText)
        Print(2, Tab(42), WKLDSEL_Form.dgvWklds.Columns(4).HeaderText)
        Print(2, Tab(52), WKLDSEL_Form.dgvWklds.Columns(5).HeaderText)
        Print(2, Tab(62), WKLDSEL_Form.dgvWklds.Columns(6).HeaderText)
        Print(2, Tab(72), WKLDSEL_Form.dgvWklds.Columns(7).HeaderText)
        PrintLine(2, Tab(86), WKLDSEL_Form.dgvWklds.Columns(8).HeaderText)

        'Print Uncaptured Time
        Print(2, Tab(62), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(0).Cells(6).Value), "###.00"), "@@@@@@"))

        ' The uncaptured value above was printed without ending its line. The Tab(2) on the first
        ' detail row moves to a new line because the print position is already past column 2.
        For iw = 1 To WKLDSEL_Form.dgvWklds.Rows.Count - 8

            Print(2, Tab(2), WKLDSEL_Form.dgvWklds.Rows(iw).Cells(1).Value)
            If goalswi = 1 Then
                Print(2, Tab(18), WKLDSEL_Form.dgvWklds.Rows(iw).Cells(2).Value)
            Else
                Print(2, Tab(22), WKLDSEL_Form.dgvWklds.Rows(iw).Cells(2).Value)
            End If

            ' Each number is formatted twice. The numeric pattern sets the digits, then the @
            ' placeholders right-align that text in a fixed width. For example, 5.5 becomes "5.50"
            ' under ###.00, then "  5.50" under @@@@@@.
            Print(2, Tab(32), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(3).Value), "####"), "@@@@"))
            Print(2, Tab(42), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(4).Value), "###0"), "@@@@"))
            Print(2, Tab(52), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(5).Value), "###.00"), "@@@@@@"))
            Print(2, Tab(62), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(6).Value), "###.00"), "@@@@@@"))
            Print(2, Tab(72), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(7).Value), "###.00"), "@@@@@@"))
            PrintLine(2, Tab(84), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(8).Value), "###.00"), "@@@@@@"))

        Next iw
        PrintLine(2, " ")
        ' Summary rows put the label from cell 5 at position 48 and the value from cell 6 at 62,
        ' the same column as the cell 6 values above.
        For iw = WKLDSEL_Form.dgvWklds.Rows.Count - 6 To WKLDSEL_Form.dgvWklds.Rows.Count - 3
            Print(2, Tab(48), WKLDSEL_Form.dgvWklds.Rows(iw).Cells(5).Value)
            PrintLine(2, Tab(62), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(iw).Cells(6).Value), "###.00"), "@@@@@@"))
        Next iw
        PrintLine(2, " ")
        Print(2, Tab(48), WKLDSEL_Form.dgvWklds.Rows(WKLDSEL_Form.dgvWklds.Rows.Count - 1).Cells(5).Value)
        PrintLine(2, Tab(62), VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(WKLDSEL_Form.dgvWklds.Rows.Count - 1).Cells(6).Value), "###.00"), "@@@@@@"))

        '-Close printer file
        FileClose(2)

    End Sub
    ''' <summary>
    ''' Prints the same table on Printer. Each table line is one string padded to fixed widths by
    ''' leftJustify and rightJustify. The columns line up only because Courier New is monospaced.
    ''' </summary>
    Sub PRINTWKLD()

        ' If setting the font fails, L1 resumes at L0, so printing goes on in the Printer's
        ' current font.
        On Error GoTo L1

        Printer.Font = New System.Drawing.Font("Courier New", 10)

        On Error GoTo 0
L0:

        Printer.Print()
        Printer.Print(Tab(2), "Workload Analysis Report for " & lpselnm & " LPAR")
        Printer.Print()
        Printer.Print(Tab(2), "Date Selected:", Tab(26), seldate, Tab(50), _
                        "Time Selected:", Tab(76), seltime)
        Printer.Print(Tab(2), "CPU % Busy this Image", Tab(26), _
        VB6.Format(sellpbsy, "##0.00"), Tab(50), "Total Processor % Busy", _
        Tab(76), VB6.Format(seltotbsy, "##0.00"))
        Printer.Print()

        Dim clmhdg As String
        ' Heading widths are one space, then 12, 12, 10 and five columns of 12. So the column 6
        ' heading ends at character 71 and the column 8 heading at 95.
        clmhdg = " " & leftJustify(WKLDSEL_Form.dgvWklds.Columns(1).HeaderText.Trim, 12) & _
                 leftJustify(WKLDSEL_Form.dgvWklds.Columns(2).HeaderText.Trim, 12) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(3).HeaderText.Trim, 10) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(4).HeaderText.Trim, 12) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(5).HeaderText.Trim, 12) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(6).HeaderText.Trim, 12) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(7).HeaderText.Trim, 12) & _
                 rightJustify(WKLDSEL_Form.dgvWklds.Columns(8).HeaderText.Trim, 12)
        Printer.Print(clmhdg)

        ' 1 + 58 + 12 ends the cell 6 value at character 71, under the column 6 heading. Adding 24
        ' ends the cell 8 value at 95, under column 8.
        clmhdg = " " & leftJustify("Uncaptured Time", 58) & rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(0).Cells(6).Value), "###.00"), "@@@@@@"), 12) & rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(0).Cells(8).Value), "###.00"), "@@@@@@"), 24)
        Printer.Print(clmhdg)

        Dim jj As Integer
        For jj = 1 To WKLDSEL_Form.dgvWklds.Rows.Count - 8
            ' Uses the same widths as the heading. rightJustify trims the @-padding that Format
            ' added and pads again to the column width.
            clmhdg = " " & leftJustify(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(1).Value.trim, 12) & _
                      leftJustify(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(2).Value.trim, 12) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(3).Value), "####"), "@@@@"), 10) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(4).Value), "###0"), "@@@@"), 12) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(5).Value), "###.00"), "@@@@@@"), 12) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(6).Value), "###.00"), "@@@@@@"), 12) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(7).Value), "###.00"), "@@@@@@"), 12) & _
                    rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(8).Value), "###.00"), "@@@@@@"), 12)
            Printer.Print(clmhdg)
        Next

        Printer.Print()

        For jj = WKLDSEL_Form.dgvWklds.Rows.Count - 6 To WKLDSEL_Form.dgvWklds.Rows.Count - 3
            ' 35 + 24 + 12 ends each summary value at character 71, under the column 6 values.
            clmhdg = leftJustify(" ", 35) & leftJustify(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(5).Value, 24) & rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(jj).Cells(6).Value), "###.00"), "@@@@@@"), 12)
            Printer.Print(clmhdg)
        Next
        Printer.Print()
        clmhdg = leftJustify(" ", 35) & leftJustify(WKLDSEL_Form.dgvWklds.Rows(WKLDSEL_Form.dgvWklds.Rows.Count - 1).Cells(5).Value, 24) & rightJustify(VB6.Format(VB6.Format(Val(WKLDSEL_Form.dgvWklds.Rows(WKLDSEL_Form.dgvWklds.Rows.Count - 1).Cells(6).Value), "###.00"), "@@@@@@"), 12)
        Printer.Print(clmhdg)

        ' EndDoc ends the page and sends the print job.
        Printer.EndDoc()

        MsgBox("Workload Analysis Table Printed Successfully", , "PRINT")
        Exit Sub

L1:

        Resume L0

    End Sub
    ''' <summary>
    ''' Trims p1 and adds spaces up to p2 characters, e.g. ("ABC", 6) gives "ABC   ". If the trimmed
    ''' text is longer than p2, or p2 is longer than the space literal, Substring gets an
    ''' out-of-range length and throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Function leftJustify(ByVal p1 As String, ByVal p2 As Integer) As String

        Return p1.Trim & "                                                                     ".Substring(0, p2 - p1.Trim.Length)

    End Function
    ''' <summary>
    ''' Puts spaces in front of the trimmed text, e.g. ("  5.50", 8) gives "    5.50". It throws for
    ''' the same out-of-range lengths as leftJustify.
    ''' </summary>
    Private Function rightJustify(ByVal p1 As String, ByVal p2 As Integer) As String

        Return ("                                       ".Substring(0, p2 - p1.Trim.Length)) & p1.Trim

    End Function
End Class
