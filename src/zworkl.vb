' Scales and lays out the zAAP workload screen's 20 rows, records edits to each row's path length
' field, and moves the screens between pages of 20 workloads. The shared flag initialized ties the
' parts together: Load sets it, after which sizeIt does nothing and text changes count as edits.
' Only the workload number, name and path length fields take part in tabbing; the other columns
' are disabled. Leaving a path length box stores its text in zfpath at the row's workload number.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class zworkl
    Inherits System.Windows.Forms.Form

    Public Sub sizeIt()

        ' The form is scaled only until Load has run once, so scaling is not applied twice to a
        ' reused form.
        If initialized Then
            Exit Sub
        End If
        Dim j, i As Integer
        Dim u, it As Integer
        'reize by code
        For j = 0 To 6
            label1(j).Left = label1(j).Left * MODULEM.scrxa
            label1(j).Top = label1(j).Top * MODULEM.scrya
            label1(j).Height = label1(j).Height * MODULEM.scrya
            label1(j).Width = label1(j).Width * MODULEM.scrxa
            label1(j).Font = VB6.FontChangeSize(label1(j).Font, MODULEM.fsize)

        Next j

        ' Tab indexes start after 2, so row j gets 3j+3, 3j+4 and 3j+5, and Next gets 63 after the
        ' loop.
        i = 2

        ' Rows are placed on a fixed 20-unit pitch scaled by scrya from the first row's scaled
        ' top, rather than by scaling each control's own top; with scrya 1.5 row 3 sits at u + 90.
        it = 20 * MODULEM.scrya

        u = wklname(0).Top * MODULEM.scrya
        For j = 0 To 19


            wklnum(j).Left = wklnum(j).Left * MODULEM.scrxa
            wklnum(j).Top = u + j * it
            wklnum(j).Height = it
            wklnum(j).Width = wklnum(j).Width * MODULEM.scrxa
            wklnum(j).Font = VB6.FontChangeSize(wklnum(j).Font, MODULEM.fsize)

            i = i + 1
            wklnum(j).TabIndex = i


            wklname(j).Left = wklname(j).Left * MODULEM.scrxa
            wklname(j).Top = u + j * it
            wklname(j).Height = it
            wklname(j).Width = wklname(j).Width * MODULEM.scrxa
            wklname(j).Font = VB6.FontChangeSize(wklname(j).Font, MODULEM.fsize)

            i = i + 1
            wklname(j).TabIndex = i
            plnth(j).Left = plnth(j).Left * MODULEM.scrxa
            plnth(j).Top = u + j * it
            plnth(j).Height = it
            plnth(j).Width = plnth(j).Width * MODULEM.scrxa
            plnth(j).Font = VB6.FontChangeSize(plnth(j).Font, MODULEM.fsize)

            i = i + 1
            plnth(j).TabIndex = i
            arriv(j).Left = arriv(j).Left * MODULEM.scrxa
            arriv(j).Top = u + j * it
            arriv(j).Height = it
            arriv(j).Width = arriv(j).Width * MODULEM.scrxa
            arriv(j).Font = VB6.FontChangeSize(arriv(j).Font, MODULEM.fsize)
            ' The arrival, I/O rate, terminal and type columns are display only and get no tab
            ' index.
            arriv(j).Enabled = False

            iorate(j).Left = iorate(j).Left * MODULEM.scrxa
            iorate(j).Top = u + j * it
            iorate(j).Height = it
            iorate(j).Width = iorate(j).Width * MODULEM.scrxa
            iorate(j).Font = VB6.FontChangeSize(iorate(j).Font, MODULEM.fsize)
            iorate(j).Enabled = False

            numterm(j).Left = numterm(j).Left * MODULEM.scrxa
            numterm(j).Top = u + j * it
            numterm(j).Height = it
            numterm(j).Width = numterm(j).Width * MODULEM.scrxa
            numterm(j).Font = VB6.FontChangeSize(numterm(j).Font, MODULEM.fsize)
            numterm(j).Enabled = False

            [type](j).Left = [type](j).Left * MODULEM.scrxa
            [type](j).Top = u + j * it
            [type](j).Height = it
            [type](j).Width = [type](j).Width * MODULEM.scrxa
            [type](j).Font = VB6.FontChangeSize([type](j).Font, MODULEM.fsize)
            [type](j).Enabled = False

        Next

        Next_Renamed.Left = Next_Renamed.Left * MODULEM.scrxa
        ' Next sits one row pitch below the last row, at u + 20 * it.
        Next_Renamed.Top = u + 20 * it

        Next_Renamed.Height = Next_Renamed.Height * MODULEM.scrya
        Next_Renamed.Width = Next_Renamed.Width * MODULEM.scrxa
        Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, MODULEM.fsize)
        i = i + 1
        Next_Renamed.TabIndex = i
        Next_Renamed.Visible = True

    End Sub

    Private Sub zworkl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        Dim lastwlist As Integer
        If MODULEM.tabswi = 0 Then
            For lastwlist = 0 To 2
                label1(lastwlist).TabStop = False
            Next
        Else
            For lastwlist = 0 To 2
                label1(lastwlist).TabStop = True
            Next
        End If
        ' From here on, sizeIt returns at once and plnth_TextChanged treats text changes as edits.
        initialized = True


    End Sub

    Private Sub zworkl_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' Any close other than the MDI parent closing ends the whole program with End; when the
        ' parent closes, this close is cancelled.
        If UnloadMode <> System.Windows.Forms.CloseReason.MdiFormClosing Then End
        eventArgs.Cancel = True
    End Sub
    Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click

        ' The three screens are read back into the model before any of them is refilled.
        MODULEM.sgetscreen2()
        MODULEM.sgetiworkl()
        MODULEM.sgetzworkl()

        ' Next toggles between two pages: if screen2s_Form's first row shows workload 1, the
        ' screens move to workload 21, otherwise back to workload 1.
        If CInt(screen2s_Form.wklnum(0).Text) = 1 Then
            MODULEM.sfillzwrk(21)
            MODULEM.sfilliwrk(21)
            MODULEM.sfillscr2(21)
        Else
            MODULEM.sfillzwrk(1)
            MODULEM.sfilliwrk(1)
            MODULEM.sfillscr2(1)
        End If

    End Sub


    Private Sub plnth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.TextChanged
        ' Text set while the form loads is ignored, so only later edits set CHGSW.
        If Not initialized Then
            Return
        End If
        Dim Index As Short = plnth.GetIndex(eventSender)
        MODULEM.CHGSW = 1
    End Sub
    Private Sub plnth_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.Enter
        Dim Index As Short = plnth.GetIndex(eventSender)
        ' The focused path length box is drawn in OLE colour &HFF (red); Leave sets it to &HFF0000
        ' (blue).
        plnth(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
    End Sub
	Private Sub plnth_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles plnth.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = plnth.GetIndex(eventSender)
		Dim hold_string As String

		' The lines go into fieldhlp's default instance and are shown modally; its FormClosed
		' empties the list for the next F1.
		If KeyCode = Keys.F1 Then
			hold_string = "Field Name =>Path Length - (Workload #" & wklnum(Index).Text & ")"
			fieldhlp.helpbox.Items.Add((hold_string))
            hold_string = " "
            fieldhlp.helpbox.Items.Add((hold_string))
            hold_string = "Description => Average # of instructions (x 1 million) for a transaction."
            fieldhlp.helpbox.Items.Add((hold_string))
            hold_string = "For batch workloads, this is the average # of instructions between I/O operations."
            fieldhlp.helpbox.Items.Add((hold_string))
            fieldhlp.ShowDialog()
        End If


    End Sub
	Private Sub plnth_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles plnth.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = plnth.GetIndex(eventSender)

		' Enter is turned into character 0 and marked handled, so the box never receives it.
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If

	End Sub
	Private Sub plnth_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plnth.Leave
		Dim Index As Short = plnth.GetIndex(eventSender)
		plnth(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		' The value is stored at the workload number shown in the row's wklnum box, not at the row
		' index, so a row showing workload 21 writes zfpath(21).
		zfpath((wklnum(Index).Text)) = plnth(Index).Text

	End Sub
End Class
