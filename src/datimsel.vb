' Loads a comma-separated table from the file already open as file number 1 into a grid and lets
' the user pick one numeric cell. The first line gives the column headers. Each later line becomes
' a row whose first three cells are frozen and grey, and whose other cells show numbers to two
' decimals. sizeIt rescales the form by the shared factors scrxa, scrya and fsize. Picking a cell
' fills shared selection variables and build2_Form labels, then hands over to that form; the
' initialized flag keeps this from happening before Load has finished.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class datimsel
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set True only at the end of Load; SelectionChanged does nothing until then, so selection
	''' events raised while rows are being added are ignored.
	''' </summary>
	Dim initialized As Boolean = False
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	Public Sub sizeIt()
		' Each size is converted from pixels to twips, multiplied by the shared factor and
		' converted back, so with scrxa = 1.5 a width of 400 px becomes about 600 px; fonts take
		' the absolute size fsize instead of being scaled.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		
		label1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Left) * scrxa)
		label1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Top) * scrya)
		label1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1.Height) * scrya)
		label1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1.Width) * scrxa)
		label1.Font = VB6.FontChangeSize(label1.Font, fsize)
		
		Command2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Left) * scrxa)
		Command2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Top) * scrya)
		Command2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Height) * scrya)
		Command2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Width) * scrxa)
		Command2.Font = VB6.FontChangeSize(Command2.Font, fsize)
		
		Help.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Help.Left) * scrxa)
		Help.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Help.Top) * scrya)
		Help.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Help.Height) * scrya)
		Help.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Help.Width) * scrxa)
		Help.Font = VB6.FontChangeSize(Help.Font, fsize)
		
        DataGridView1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(DataGridView1.Left) * scrxa)
        DataGridView1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(DataGridView1.Top) * scrya)
        DataGridView1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(DataGridView1.Height) * scrya)
        DataGridView1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(DataGridView1.Width) * scrxa)
        DataGridView1.Font = VB6.FontChangeName(DataGridView1.Font, "Arial")
        DataGridView1.Font = VB6.FontChangeBold(DataGridView1.Font, False)
        DataGridView1.Font = VB6.FontChangeSize(DataGridView1.Font, fsize)
    End Sub
    ''' <summary>
    ''' Field count of the header line; grid columns run from 0 to numfmax - 1.
    ''' </summary>
    Dim numfmax As Integer
    Dim myDates() As String
    Dim myTimes() As String
    Private Sub datimsel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim LPARX, i As Integer
        Dim col, row As Integer
        Dim letra, a As String
        Dim wday As String
        Dim fontwid As Integer
        Dim colwid As Integer
        Static charwid As Integer
        If tabswi = 0 Then
            label1.TabStop = False
        Else
            label1.TabStop = True
        End If
        ' flds is 1-based and shared; only its first 30 slots are cleared here.
        numflds = 1

        For i = 1 To 30
            flds(i) = ""
        Next i
        ' With no header line the code jumps straight to closing the file, leaving the grid empty.
        If EOF(1) Then GoTo 2
        wday = LineInput(1)
        ' Double quotes are dropped and every comma starts a new field, even inside quotes, so
        ' "A","B,C" yields A, B and C.
        For LPARX = 1 To Len(wday)
            letra = Mid(wday, LPARX, 1)
            If Asc(letra) = 34 Then
            ElseIf letra = "," Then
                numflds = numflds + 1
            Else
                flds(numflds) = flds(numflds) & letra

            End If
        Next LPARX
        numfmax = numflds
        charwid = colwid / 8
        Dim rightAlignCellStyle As New DataGridViewCellStyle()
        rightAlignCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        fontwid = 0

        ' Column col takes its header from flds(col + 1) because flds starts at 1; columns are
        ' created only if the designer did not supply them.
        For col = 0 To 2
            If col >= DataGridView1.Columns.Count Then
                Dim newColumn As New DataGridViewTextBoxColumn
                DataGridView1.Columns.Insert(col, newColumn)
            End If
            DataGridView1.Columns(col).HeaderText = flds(col + 1).Trim()
            DataGridView1.Columns(col).Frozen = True
        Next

        ' Right-aligned numeric columns from index 3 to the last header field.
        For col = 3 To numfmax - 1
            If col >= DataGridView1.Columns.Count Then
                Dim newColumn As New DataGridViewTextBoxColumn
                DataGridView1.Columns.Insert(col, newColumn)
            End If
            DataGridView1.Columns(col).HeaderText = flds(col + 1).Trim()
            DataGridView1.Columns(col).DefaultCellStyle = rightAlignCellStyle
        Next
        Do
            numflds = 1
            ' Only the slots the header defined are cleared for each data line.
            For col = 1 To numfmax
                flds(col) = ""
            Next
            If EOF(1) Then Exit Do
            a = LineInput(1)
            ' Lines under four characters are skipped by jumping to the Loop statement.
            If Len(a) < 4 Then GoTo 1
                For LPARX = 1 To Len(a)
                letra = Mid(a, LPARX, 1)
                If Asc(letra) = 34 Then
                ElseIf letra = "," Then
                    numflds = numflds + 1
                Else
                    flds(numflds) = flds(numflds) & letra
                End If
            Next LPARX
            ' Without the placeholder new row, Rows.Add returns the real data index and RowCount
            ' counts only data rows.
            DataGridView1.AllowUserToAddRows = False
            row = DataGridView1.Rows.Add()
            For col = 0 To 2
                DataGridView1.Rows(row).Cells(col).Value = flds(col + 1)
                DataGridView1.Item(col, row).Style.BackColor = Color.LightGray
            Next
            For col = 3 To numfmax - 1
                ' Val reads the leading numeric part, so "12.5" shows as 12.50 and text shows as
                ' 0.00.
                DataGridView1.Rows(row).Cells(col).Value = VB6.Format(Val(flds(col + 1)), "##0.00")
            Next
1:      Loop
2:      FileClose()
        ' Dates and times are copied in row order so a selection can later be mapped back to its
        ' row position.
        Dim datelist() As String = New String(DataGridView1.RowCount - 1) {}
        Dim timelist() As String = New String(DataGridView1.RowCount - 1) {}
        For i = 0 To datelist.Length - 1
            datelist(i) = DataGridView1.Rows(i).Cells(1).Value
            timelist(i) = DataGridView1.Rows(i).Cells(2).Value
        Next
        myDates = datelist
        myTimes = timelist
        fontwid = fontwid + (325 * scrxa)

        DataGridView1.ReadOnly = True
        DataGridView1.ClearSelection()
        initialized = True
        Me.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click
        Call cathelp("Date/Tim")
    End Sub
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' ClearSelection raises this event with nothing selected, and that case returns here.
        If DataGridView1.SelectedCells.Count = 0 Then Return
        If Not initialized Then Exit Sub
        selcol = DataGridView1.SelectedCells(0).ColumnIndex
        ' Only columns 3 through numfmax - 2 can be picked; the frozen columns and the last
        ' column, which is read as seltotbsy, just clear the selection.
        If selcol < 3 Or selcol = numfmax - 1 Then
            DataGridView1.ClearSelection()
            Exit Sub
        End If
        Dim selrowx As Integer = DataGridView1.SelectedCells(0).RowIndex
        lpselnm = DataGridView1.Columns(selcol).HeaderText
        ' With numfmax = 8 the pickable columns are 3 to 6, so snumlpars is 4 and picking column 3
        ' gives lpselnum = 1.
        snumlpars = numfmax - 4
        lpselnum = selcol - 2
        Dim cidx As Integer
        For cidx = 1 To snumlpars
            sellpname(cidx) = DataGridView1.Columns(cidx + 2).HeaderText.Trim
        Next
        selsysid = DataGridView1.Rows(selrowx).Cells(0).Value
        seldate = DataGridView1.Rows(selrowx).Cells(1).Value
        seltime = DataGridView1.Rows(selrowx).Cells(2).Value
        Dim rowx As Integer
        ' selrow becomes the first row whose date and time both match; if none matches, selrow
        ' keeps its previous value.
        For rowx = 0 To myDates.Length - 1
            If seldate = myDates(rowx) And seltime = myTimes(rowx) Then
                selrow = rowx
                Exit For
            End If
        Next
        sellpbsy = DataGridView1.Rows(selrowx).Cells(selcol).Value
        seltotbsy = DataGridView1.Rows(selrowx).Cells(numfmax - 1).Value

        build2_Form.lpnlab.Text = lpselnm
        build2_Form.datlab.Text = seldate
        build2_Form.timlab.Text = seltime

        ' All pickable values in the row are copied, not just the picked one, so build2_Form gets
        ' the whole row.
        For cidx = 1 To snumlpars
            sellparbsy(cidx) = DataGridView1.Rows(selrowx).Cells(cidx + 2).Value
        Next
        ' This form closes before build2_Form is shown, so only one of the two stays open.
        Me.Close()
        build2_Form.Show()

    End Sub
End Class
