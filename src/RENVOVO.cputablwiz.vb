' Edits a table of up to eight processor rows, each with a description, a speed, a CPU count and a
' Y/N hiper choice, held in indexed control arrays. The Load handler fills the visible rows from
' the module-level cputablwiz_* arrays, or from zCPbr when its miValid flag is set and ans is
' vbYes, and hides the rows from cputablwiz_number upward. Deleting a row shifts the later rows up
' on this form and on the companion forms zcputablwiz and icputablwiz, then hides the freed last
' row. OK_Click counts the visible rows and writes their text back to the module arrays before
' closing. sizeIt leaves a wait cursor that the Load handler resets.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class cputablwiz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the first 18 characters of the description as the key for CPUData_inst.HiperDispatch;
    ''' VB.Left returns the whole text when it is shorter, so "ABC" is looked up as "ABC". A "Y"
    ''' result enables HiperY and any other result enables HiperN. The handler only sets Enabled to
    ''' True; it does not check either button or disable the other.
    ''' </summary>
    Private Sub cpudescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.TextChanged
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        Dim cpudesc As String

        cpudesc = VB.Left(CPUDESCR(Index).Text, 18)

        If CPUData_inst.HiperDispatch(cpudesc) = "Y" Then
            HiperY(Index).Enabled = True
        Else
            HiperN(Index).Enabled = True
        End If

    End Sub

    Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Enter
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        ' An OLE colour is stored as &H00BBGGRR, so &HFF& is pure red and marks the field that has
        ' focus.
        CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
    End Sub

    Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUDESCR.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        Dim myhelpstring As String

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Str adds a leading space for a non-negative number, so the row at Index 0 is shown
            ' as "Processor # 1".
            myhelpstring = "Field Name =>CPU DESCRIPTION - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = " "
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            ' The three lines above are appended to helpbox in order (name, blank spacer,
            ' description), and the help form is shown modally, so the key event finishes only
            ' after it is closed.
            fieldhlp.ShowDialog()
        End If

    End Sub

    Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUDESCR.Leave
        Dim Index As Short = CPUDESCR.GetIndex(eventSender)
        ' &HFF0000 in OLE byte order is pure blue, the colour a field returns to once it loses
        ' focus.
        CPUDESCR(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
        Dim Index As Short = CPUSPEED.GetIndex(eventSender)
        CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
    End Sub

    Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = CPUSPEED.GetIndex(eventSender)
        Dim myhelpstring As String

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Numbering follows the control-array index, so it matches the label of the row the
            ' user pressed F1 in.
            myhelpstring = "Field Name =>CPU SPEED (mips)  - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = " "
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            fieldhlp.ShowDialog()
        End If

    End Sub

    Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
        Dim Index As Short = CPUSPEED.GetIndex(eventSender)
        CPUSPEED(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    ''' <summary>
    ''' Removes one processor row by moving every later row up one place and hiding the row left
    ''' empty at the end. The count lives in MODULEM.cputablwiz_number, and the same row positions
    ''' are kept in step on zcputablwiz (Option1/Option2 track HiperY/HiperN) and on icputablwiz.
    ''' The module arrays cputablwiz_cpudescr and the others are not changed here; OK_Click reads
    ''' the shifted text back into them.
    ''' </summary>
    Private Sub del_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles del.Click
        Dim Index As Short = del.GetIndex(eventSender)
        Dim zz As Short
        Dim zzi As Short

        ' With a single row nothing happens, so the table can never be emptied through this
        ' button.
        If (MODULEM.cputablwiz_number = 1) Then
        Else
            ' When the last visible row is deleted there is nothing after it to move, so that row
            ' is simply hidden.
            If (Index = (MODULEM.cputablwiz_number - 1)) Then
                zzi = Index
            Else
                zzi = Index
                ' Copies row zz+1 into row zz. Example: with 4 rows and Index 1, zz runs 1 to 2,
                ' copying row 2 into 1 and row 3 into 2. Row 3, now a duplicate, is the one hidden
                ' afterwards.
                For zz = zzi To MODULEM.cputablwiz_number - 2
                    CPUDESCR(zz).Text = CPUDESCR(zz + 1).Text
                    CPUSPEED(zz).Text = CPUSPEED(zz + 1).Text
                    NUMCPUS(zz).Text = NUMCPUS(zz + 1).Text
                    HiperY(zz).Checked = HiperY(zz + 1).Checked
                    HiperN(zz).Checked = HiperN(zz + 1).Checked

                    zcputablwiz.CPUDESCR(zz).Text = zcputablwiz.CPUDESCR(zz + 1).Text
                    zcputablwiz.CPUSPEED(zz).Text = zcputablwiz.CPUSPEED(zz + 1).Text
                    zcputablwiz.NUMCPUS(zz).Text = zcputablwiz.NUMCPUS(zz + 1).Text
                    zcputablwiz.Option1(zz).Checked = zcputablwiz.Option1(zz + 1).Checked
                    zcputablwiz.Option2(zz).Checked = zcputablwiz.Option2(zz + 1).Checked

                    icputablwiz.CPUDESCR(zz).Text = icputablwiz.CPUDESCR(zz + 1).Text
                    icputablwiz.CPUSPEED(zz).Text = icputablwiz.CPUSPEED(zz + 1).Text
                    icputablwiz.NUMCPUS(zz).Text = icputablwiz.NUMCPUS(zz + 1).Text
                    icputablwiz.Option1(zz).Checked = icputablwiz.Option1(zz + 1).Checked
                    icputablwiz.Option2(zz).Checked = icputablwiz.Option2(zz + 1).Checked

                Next zz
                ' After the shift the row to hide is always the old last row, not the one that was
                ' clicked.
                zzi = MODULEM.cputablwiz_number - 1
            End If

            ' Hiding CPUDESCR is what drops the row from the table, because OK_Click counts rows
            ' by stopping at the first hidden description box.
            CPUDESCR(zzi).Visible = False
            CPUSPEED(zzi).Visible = False
            NUMCPUS(zzi).Visible = False
            HiperRB(zzi).Visible = False
            del(zzi).Visible = False
            rep(zzi).Visible = False
            cpunum(zzi).Visible = False
            sel(zzi).Visible = False

            zcputablwiz.CPUDESCR(zzi).Visible = False
            zcputablwiz.CPUSPEED(zzi).Visible = False
            zcputablwiz.NUMCPUS(zzi).Visible = False
            zcputablwiz.cpunum(zzi).Visible = False
            zcputablwiz.sel(zzi).Visible = False
            zcputablwiz.Picture1(zzi).Visible = False
            zcputablwiz.Option1(zzi).Visible = False
            zcputablwiz.Option2(zzi).Visible = False

            ' Lowering the count keeps later deletes and the next Load working on the shorter
            ' table.
            MODULEM.cputablwiz_number = MODULEM.cputablwiz_number - 1
        End If

    End Sub

    Private Sub del_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles del.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = del.GetIndex(eventSender)
        Dim myhelpstring As String

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            myhelpstring = "Field Name => Delete Pushbutton - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = " "
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = "Description => Click or press Enter to delete this processor"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            fieldhlp.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Scales the form and all of its controls by the factors scrxa (width, left) and scrya
    ''' (height, top), and sets each font to size fsize. The form size is taken to twips,
    ''' multiplied, and converted back to pixels, so a factor of 1.25 turns an 800-pixel width into
    ''' 1000. Each product is rounded to whole units when it is assigned.
    ''' </summary>
    Public Sub sizeIt()
        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Dim S As Short
        ' Only label1 indexes 0 to 6 are scaled here.
        For S = 0 To 6
            label1(S).Left = label1(S).Left * scrxa
            label1(S).Top = label1(S).Top * scrya
            label1(S).Height = label1(S).Height * scrya
            label1(S).Width = label1(S).Width * scrxa
            label1(S).Font = VB6.FontChangeSize(label1(S).Font, fsize)
        Next S
        OK.Left = OK.Left * scrxa
        OK.Top = OK.Top * scrya
        OK.Height = OK.Height * scrya
        OK.Width = OK.Width * scrxa
        OK.Font = VB6.FontChangeSize(OK.Font, fsize)
        Dim tlc As Short
        ' Tab order is numbered from 6. Each of the eight rows takes nine consecutive indexes in
        ' this order: del, rep, cpunum, CPUDESCR, sel, CPUSPEED, NUMCPUS, HiperY, HiperN. Row 0
        ' gets 6 to 14, row 1 gets 15 to 23, and row 7 ends at 77. HiperRB gets no tab index of
        ' its own.
        tlc = 5
        For S = 0 To 7
            del(S).Left = del(S).Left * scrxa
            del(S).Top = del(S).Top * scrya
            del(S).Height = del(S).Height * scrya
            del(S).Width = del(S).Width * scrxa
            del(S).Font = VB6.FontChangeSize(del(S).Font, fsize)
            ToolTip1.SetToolTip(Me.del(S), "Select or press the Enter Key to Delete Processor #" & Str(S + 1))
            tlc = tlc + 1
            del(S).TabIndex = tlc
            rep(S).Left = rep(S).Left * scrxa
            rep(S).Top = rep(S).Top * scrya
            rep(S).Height = rep(S).Height * scrya
            rep(S).Width = rep(S).Width * scrxa
            rep(S).Font = VB6.FontChangeSize(rep(S).Font, fsize)
            ToolTip1.SetToolTip(Me.rep(S), "Select or press the Enter Key to Repeat Processor #" & Str(S + 1))
            tlc = tlc + 1
            rep(S).TabIndex = tlc
            cpunum(S).Left = cpunum(S).Left * scrxa
            cpunum(S).Top = cpunum(S).Top * scrya
            cpunum(S).Height = cpunum(S).Height * scrya
            cpunum(S).Width = cpunum(S).Width * scrxa
            cpunum(S).Font = VB6.FontChangeSize(cpunum(S).Font, fsize)
            tlc = tlc + 1
            cpunum(S).TabIndex = tlc
            CPUDESCR(S).Left = CPUDESCR(S).Left * scrxa
            CPUDESCR(S).Top = CPUDESCR(S).Top * scrya
            CPUDESCR(S).Height = CPUDESCR(S).Height * scrya
            CPUDESCR(S).Width = CPUDESCR(S).Width * scrxa
            CPUDESCR(S).Font = VB6.FontChangeSize(CPUDESCR(S).Font, fsize)
            tlc = tlc + 1
            CPUDESCR(S).TabIndex = tlc
            sel(S).Left = sel(S).Left * scrxa
            sel(S).Top = sel(S).Top * scrya
            sel(S).Height = sel(S).Height * scrya
            sel(S).Width = sel(S).Width * scrxa
            sel(S).Font = VB6.FontChangeSize(sel(S).Font, fsize)
            ToolTip1.SetToolTip(Me.sel(S), "Select or press the Enter Key to Display Processor Table for Processor #" & Str(S + 1))
            tlc = tlc + 1
            sel(S).TabIndex = tlc
            CPUSPEED(S).Left = CPUSPEED(S).Left * scrxa
            CPUSPEED(S).Top = CPUSPEED(S).Top * scrya
            CPUSPEED(S).Height = CPUSPEED(S).Height * scrya
            CPUSPEED(S).Width = CPUSPEED(S).Width * scrxa
            CPUSPEED(S).Font = VB6.FontChangeSize(CPUSPEED(S).Font, fsize)
            tlc = tlc + 1
            CPUSPEED(S).TabIndex = tlc
            NUMCPUS(S).Left = NUMCPUS(S).Left * scrxa
            NUMCPUS(S).Top = NUMCPUS(S).Top * scrya
            NUMCPUS(S).Height = NUMCPUS(S).Height * scrya
            NUMCPUS(S).Width = NUMCPUS(S).Width * scrxa
            NUMCPUS(S).Font = VB6.FontChangeSize(NUMCPUS(S).Font, fsize)
            tlc = tlc + 1
            NUMCPUS(S).TabIndex = tlc
            ' HiperRB is scaled in pixels, while the HiperY and HiperN buttons below go through
            ' the same twips round trip as the form size.
            HiperRB(S).Left = HiperRB(S).Left * scrxa
            HiperRB(S).Top = HiperRB(S).Top * scrya
            HiperRB(S).Height = HiperRB(S).Height * scrya
            HiperRB(S).Width = HiperRB(S).Width * scrxa
            HiperY(S).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY(S).Left) * scrxa)
            HiperY(S).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY(S).Top) * scrya)
            HiperY(S).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperY(S).Height) * scrya)
            HiperY(S).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperY(S).Width) * scrxa)
            HiperY(S).Font = VB6.FontChangeSize(HiperY(S).Font, fsize)
            tlc = tlc + 1
            HiperY(S).TabIndex = tlc
            HiperN(S).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN(S).Left) * scrxa)
            HiperN(S).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN(S).Top) * scrya)
            HiperN(S).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(HiperN(S).Height) * scrya)
            HiperN(S).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(HiperN(S).Width) * scrxa)
            HiperN(S).Font = VB6.FontChangeSize(HiperN(S).Font, fsize)
            tlc = tlc + 1
            HiperN(S).TabIndex = tlc
        Next S

    End Sub

    ''' <summary>
    ''' Shows the first cputablwiz_number rows and hides the rest, with the To 7 loops treating the
    ''' arrays as eight rows, indexes 0 to 7. It then loads values from the module arrays, and from
    ''' zCPbr when that applies. It also ends the wait cursor set by sizeIt.
    ''' </summary>
    Private Sub cputablwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim tloop As Integer
        Dim tcnt As Integer

        For tloop = 0 To cputablwiz_number - 1
            rep(tloop).Visible = True
            del(tloop).Visible = True
            sel(tloop).Visible = True
            cpunum(tloop).Visible = True
            CPUDESCR(tloop).Visible = True
            CPUSPEED(tloop).Visible = True
            NUMCPUS(tloop).Visible = True
        Next tloop
        For tloop = cputablwiz_number To 7
            rep(tloop).Visible = False
            del(tloop).Visible = False
            sel(tloop).Visible = False
            cpunum(tloop).Visible = False
            CPUDESCR(tloop).Visible = False
            CPUSPEED(tloop).Visible = False
            NUMCPUS(tloop).Visible = False
        Next tloop

        ' A tabswi of 0 takes labels 0 to 5 and every row-number box out of the tab order; any
        ' other value puts them back in.
        If (tabswi = 0) Then
            For tloop = 0 To 5
                label1(tloop).TabStop = False
            Next tloop
            For tloop = 0 To 7
                cpunum(tloop).TabStop = False
            Next tloop
        Else
            For tloop = 0 To 5
                label1(tloop).TabStop = True
            Next tloop
            For tloop = 0 To 7
                cpunum(tloop).TabStop = True
            Next tloop
        End If


        ' This second pass also shows the HiperRB group and fills each row from the module arrays.
        ' A hiper value of "Y" checks HiperY; anything else, including an empty entry, checks
        ' HiperN.
        For tloop = 0 To cputablwiz_number - 1
            rep(tloop).Visible = True
            del(tloop).Visible = True
            sel(tloop).Visible = True
            cpunum(tloop).Visible = True
            CPUDESCR(tloop).Visible = True
            CPUSPEED(tloop).Visible = True
            NUMCPUS(tloop).Visible = True
            HiperRB(tloop).Visible = True

            CPUDESCR(tloop).Text = cputablwiz_cpudescr(tloop)
            CPUSPEED(tloop).Text = cputablwiz_cpuspeed(tloop)
            NUMCPUS(tloop).Text = cputablwiz_numcpus(tloop)

            If cputablwiz_hiper(tloop) = "Y" Then
                HiperY(tloop).Checked = True
            Else
                HiperN(tloop).Checked = True
            End If

        Next tloop
        For tloop = cputablwiz_number To 7
            rep(tloop).Visible = False
            del(tloop).Visible = False
            sel(tloop).Visible = False
            cpunum(tloop).Visible = False
            CPUDESCR(tloop).Visible = False
            CPUSPEED(tloop).Visible = False
            NUMCPUS(tloop).Visible = False
            HiperRB(tloop).Visible = False
        Next tloop


        ' When zCPbr holds valid data and the earlier answer was Yes, its values replace both the
        ' module arrays and the row text. The later lines therefore win over the values loaded
        ' just above.
        If (zCPbr.miValid = True And ans = vbYes) Then
            For tloop = 1 To cputablwiz_number
                rep(tloop - 1).Visible = True
                del(tloop - 1).Visible = True
                sel(tloop - 1).Visible = True
                cpunum(tloop - 1).Visible = True
                CPUDESCR(tloop - 1).Visible = True
                CPUSPEED(tloop - 1).Visible = True
                NUMCPUS(tloop - 1).Visible = True
                HiperRB(tloop - 1).Visible = True
                cputablwiz_cpudescr(tloop - 1) = zCPbr.mi_cpuDescr(tloop - 1)
                CPUDESCR(tloop - 1).Text = cputablwiz_cpudescr(tloop - 1)
                ' Speed is stored as text with exactly two decimals and no leading zero, so 3.5
                ' becomes "3.50", 1234.567 becomes "1234.57" and 0.5 becomes ".50".
                cputablwiz_cpuspeed(tloop - 1) = VB6.Format(zCPbr.mi_cpuSpeed(tloop - 1), "#####.00")
                CPUSPEED(tloop - 1).Text = cputablwiz_cpuspeed(tloop - 1)
                cputablwiz_numcpus(tloop - 1) = CStr(zCPbr.mi_numCpus(tloop - 1))
                NUMCPUS(tloop - 1).Text = cputablwiz_numcpus(tloop - 1)
                cputablwiz_hiper(tloop - 1) = zCPbr.mi_hypthr(tloop - 1)
                If cputablwiz_hiper(tloop - 1) = "Y" Then
                    HiperY(tloop - 1).Checked = True
                Else
                    HiperN(tloop - 1).Checked = True
                End If

            Next tloop

            ' Hides the rows past the count again after the copy from zCPbr, using 1-based tcnt,
            ' so it covers indexes cputablwiz_number to 7.
            For tcnt = cputablwiz_number + 1 To 8
                CPUDESCR(tcnt - 1).Visible = False
                CPUSPEED(tcnt - 1).Visible = False
                NUMCPUS(tcnt - 1).Visible = False
                del(tcnt - 1).Visible = False
                rep(tcnt - 1).Visible = False
                cpunum(tcnt - 1).Visible = False
                sel(tcnt - 1).Visible = False
            Next tcnt
        End If

        ' Restores the normal pointer after the wait cursor that sizeIt switches on.
        Me.Cursor = System.Windows.Forms.Cursors.Default ' default cursor

    End Sub


    Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
        Dim Index As Short = NUMCPUS.GetIndex(eventSender)
        NUMCPUS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
    End Sub

    Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = NUMCPUS.GetIndex(eventSender)
        Dim myhelpstring As String

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The number is joined into the text, so the help line reads "(1-141)".
            myhelpstring = "Field Name =># OF CPUs (1-" & 141 & ")  - (Processor #" & Str(Index + 1) & ")"
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = " "
            fieldhlp.helpbox.Items.Add(myhelpstring)
            myhelpstring = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(myhelpstring)
            fieldhlp.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the module arrays from the rows still showing, so deletes made on this form take
    ''' effect only here. The values are copied as typed, with no checking or formatting.
    ''' </summary>
    Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
        Dim zz As Integer
        Dim zzi As Integer

        ' Stops at the first hidden description box, so zz ends up as the number of leading
        ' visible rows. Example: rows 0 to 2 visible and row 3 hidden gives 3. When all eight are
        ' visible the loop runs out and zz is 8.
        For zz = 0 To 7
            If CPUDESCR(zz).Visible = False Then Exit For
        Next zz

        cputablwiz_number = zz

        For zzi = 0 To cputablwiz_number - 1
            cputablwiz_cpudescr(zzi) = CPUDESCR(zzi).Text
            cputablwiz_cpuspeed(zzi) = CPUSPEED(zzi).Text
            cputablwiz_numcpus(zzi) = NUMCPUS(zzi).Text
            ' Defaults to "Y" and changes to "N" only when HiperN is checked, so a row with
            ' neither button checked is saved as "Y".
            cputablwiz_hiper(zzi) = "Y"
            If HiperN(zzi).Checked = True Then
                cputablwiz_hiper(zzi) = "N"
            End If
        Next zzi
        Me.Close()
    End Sub

End Class
