' Event handlers for a paged grid of LPAR rows on this form. Each row's controls are control
' arrays indexed by row, and LPNUM holds the LPAR number shown in each row. Repeat and Next call
' sgetzlpscr before changing the z arrays or paging, then call sfillzlp with an LPAR number to
' redraw the rows. Edits set CHGSW, and F1 on a control fills fieldhlp's list and shows it
' modally.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class zlparscr
    Inherits System.Windows.Forms.Form

    Private Sub lprep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lprep.Click
        Dim index As Short = lprep.GetIndex(eventSender)


        Dim i, j As Short

        ' At 60 LPARs no row can be added, so the click only beeps.
        If zmlpars = 60 Then
            Beep()
            Exit Sub
        End If

        sgetzlpscr()
        ' The LPAR number in the clicked row is used directly as the index into the z arrays.
        i = CInt(LPNUM(index).Text)

        ' Entries i+1 through zmlpars move up one slot, walking downward so each is copied before
        ' it is overwritten. For example, with zmlpars=5 and i=2, j runs 6, 5, 4: slot 6 takes 5,
        ' slot 5 takes 4, and slot 4 takes 3.
        For j = zmlpars + 1 To i + 2 Step -1
            zNLCPU(j) = zNLCPU(j - 1)
            zlpname(j) = zlpname(j - 1)
            zNWTS(j) = zNWTS(j - 1)
            zFLMIPS(j) = zFLMIPS(j - 1)
            zcapsw(j) = zcapsw(j - 1)
        Next j

        '               dupe lpar = first lpar, etc.
        zNLCPU(i + 1) = zNLCPU(i)
        ' With the NLCPU copy above, the freed slot i+1 becomes an exact duplicate of LPAR i.
        zlpname(i + 1) = zlpname(i)
        zNWTS(i + 1) = zNWTS(i)
        zFLMIPS(i + 1) = zFLMIPS(i)
        zcapsw(i + 1) = zcapsw(i)

        zmlpars = zmlpars + 1
        ' The new count is also shown on the configuration form.
        zconfig_Form.numlpars.Text = VB6.Format(zmlpars, "#0")

        ' The page is redrawn from the LPAR number of its first row, so the view stays on the same
        ' page.
        sfillzlp(CInt(LPNUM(0).Text))

    End Sub

    Private Sub lprep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lprep.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim index As Short = lprep.GetIndex(eventSender)


        Dim inst As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' The help title names the LPAR number of the row, not its control index.
            inst = "Field Name => Repeat Pushbutton - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
            fieldhlp.helpbox.Items.Add((inst))
            inst = " "
            fieldhlp.helpbox.Items.Add((inst))
            inst = "Description => Click or press enter to replicate this LPAR"
            fieldhlp.helpbox.Items.Add((inst))
            fieldhlp.ShowDialog()
        End If


    End Sub

    Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
        ' Text changes made while initialized is false do not set the change flag.
        If initialized Then
            Dim index As Short = lpwt.GetIndex(eventSender)
            CHGSW = 1
        End If

    End Sub

    Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
        Dim index As Short = lpwt.GetIndex(eventSender)

        ' OLE colours are BGR, so &HFF is red while the field has focus and &HFF0000 is blue after
        ' it loses focus.
        lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)

        ' Entering the first row's field does not set CHGSW; entering any other row's field does.
        If index = 0 Then
            'guideline in this case where you don't want them to repeat thru everything
        Else
            CHGSW = 1
        End If

    End Sub

    Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim index As Short = lpwt.GetIndex(eventSender)


        Dim inst As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            inst = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
            fieldhlp.helpbox.Items.Add((inst))
            inst = " "
            fieldhlp.helpbox.Items.Add((inst))
            inst = "Description => The Weighting Factor for this LPAR"
            fieldhlp.helpbox.Items.Add((inst))
            fieldhlp.ShowDialog()
        End If


    End Sub

    Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = lpwt.GetIndex(eventSender)
        ' Enter is turned into character 0 and marked handled, so the text box never receives it.
        If KeyAscii = 13 Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
        Dim index As Short = lpwt.GetIndex(eventSender)

        lpwt(index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

    End Sub

    Private Sub mult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mult.Click
        Dim index As Short = mult.GetIndex(eventSender)


        ' The clicked row index is stored in lpmipsptr before the multiplication form opens.
        lpmipsptr = index
        Dim multForm As New multlpar()
        multForm.sizeIt()
        ' Show is modeless, so the rest of this handler runs at once, and CHGSW is set whether or
        ' not a factor is later entered.
        multForm.Show()
        multForm.multfactor.Text = VB6.Format(multvalue, "###.00")
        multForm.Text = "MIPS Multiplication Factor for LPAR # " & Str(CInt(LPNUM(index).Text))
        multForm.multfactor.Focus()

        CHGSW = 1

    End Sub

    Private Sub mult_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles mult.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim index As Short = mult.GetIndex(eventSender)


        Dim inst As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            inst = "Field Name => Multiply Pushbutton - (LPAR #" & Str(CInt(LPNUM(index).Text)) & ")"
            fieldhlp.helpbox.Items.Add((inst))
            inst = " "
            fieldhlp.helpbox.Items.Add((inst))
            inst = "Description => Click or press enter to display multiplication screen for this LPAR"
            fieldhlp.helpbox.Items.Add((inst))
            fieldhlp.ShowDialog()
        End If


    End Sub

    Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
        Dim last As Short
        Dim i As Short

        sgetzlpscr()
        last = CInt(LPNUM(0).Text)
        ' Pages hold 15 rows. For example, if the first row shows 16 and zmlpars is 30, then i is
        ' 31, so the click beeps and the page stays the same.
        i = last + 15
        If i > zmlpars Then
            Beep()
        Else
            sfillzlp(CInt(i))
        End If

    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If initialized Then
            ' CheckedChanged also fires on the button being cleared, and only the newly checked
            ' button sets the flag.
            If eventSender.Checked Then
                Dim index As Short = Option1.GetIndex(eventSender)
                CHGSW = 1
            End If
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If initialized Then
            If eventSender.Checked Then
                Dim index As Short = Option2.GetIndex(eventSender)
                CHGSW = 1
            End If
        End If
    End Sub

End Class
