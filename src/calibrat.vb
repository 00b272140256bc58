' Lets the user edit calibration values for up to 20 workload rows, each showing a workload
' number, a name, a target (ctarg) and a second value (maxd). Load sets gpzpsw to 1, enables the
' ZAAP and ZIIP buttons from zaapsw and ziipsw, and chooses which columns Tab visits. sizeIt
' rescales every control by scrxa and scrya and rebuilds the row grid and tab order. Command2
' copies the visible rows into one of three global array pairs chosen by gpzpsw, clears the
' calibsw, zcalibsw and icalibsw flags, closes the form and calls sfillscr1, sfillzpscr,
' sfillipscr and smnurun. Cancel only sets ccan and cswi and closes.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class calibrat
    Inherits System.Windows.Forms.Form

    Public WithEvents interval As System.Windows.Forms.TextBox
    Public WithEvents interval_label As System.Windows.Forms.TextBox
    Public WithEvents ZIIP As System.Windows.Forms.Button
    Public WithEvents ZAAP As System.Windows.Forms.Button
    Public WithEvents GPZP As System.Windows.Forms.Button
    Public WithEvents sNext As System.Windows.Forms.Button

    ''' <summary>
    ''' Sets ccan to 1 and cswi to 0, the reverse of the pair Command2_Click sets, and closes
    ''' without copying any typed value into the target arrays or touching the calibration flags.
    ''' </summary>
    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click

        ccan = 1
        cswi = 0
        Me.Close()

    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim e, i As Short
        Dim j, o, S As Short

        minrun = 0
        ccan = 0
        cswi = 1
        ' One model, printed from the run window, whatever run came before.
        mrunsw = 0

        ' CDbl throws on empty or non-numeric numint text, and that happens before any row is
        ' stored or any flag is changed.
        fcint = CDbl(numint.Text)
        FINTER = interval.Text
        ' e runs 1 to 20 but the control arrays are indexed 0 to 19, hence e - 1; hidden rows are
        ' skipped, so the values stored for them stay as they were.
        For e = 1 To 20
            If ctarg(e - 1).Visible = True Then
                ' gpzpsw picks the array pair: 1 writes fctarg and fmaxd, 2 writes zfctarg and
                ' zfmaxd, 3 writes ifctarg and ifmaxd; any other value stores nothing.
                Select Case gpzpsw
                    Case 1
                        ' Rows are stored under the workload number typed in wklnum, not by row
                        ' position. Option Strict Off converts the texts implicitly, so a
                        ' non-numeric entry throws here. An emptied box keeps the stored value.
                        If ctarg(e - 1).Text <> "" Then fctarg(wklnum(e - 1).Text) = ctarg(e - 1).Text
                        If maxd(e - 1).Text <> "" Then fmaxd(wklnum(e - 1).Text) = maxd(e - 1).Text
                    Case 2
                        If ctarg(e - 1).Text <> "" Then zfctarg(wklnum(e - 1).Text) = ctarg(e - 1).Text
                        If maxd(e - 1).Text <> "" Then zfmaxd(wklnum(e - 1).Text) = maxd(e - 1).Text
                    Case 3
                        If ctarg(e - 1).Text <> "" Then ifctarg(wklnum(e - 1).Text) = ctarg(e - 1).Text
                        If maxd(e - 1).Text <> "" Then ifmaxd(wklnum(e - 1).Text) = maxd(e - 1).Text
                End Select
            End If
        Next e
        ' All three flag arrays are zeroed for entries 1 to nas whatever gpzpsw is; if nas is 0 or
        ' less the loop does not run.
        For e = 1 To nas
            calibsw(e) = 0
            zcalibsw(e) = 0
            icalibsw(e) = 0
        Next e
        ' Close comes before the screen refills, and the rest of this handler still runs after it
        ' returns.
        Me.Close()
        sfillscr1()
        sfillzpscr()
        sfillipscr()
        ' The run form is created only when none exists, so an existing instance and its state are
        ' reused.
        If IsNothing(srunfrm2_Form) Then
            srunfrm2_Form = New Srunfrm2()
        End If
        smnurun()
        ' build2_Form is closed and its reference cleared, so a later IsNothing check treats it as
        ' gone.
        If Not IsNothing(build2_Form) Then
            build2_Form.Close()
            build2_Form = Nothing
        End If
    End Sub
    ''' <summary>
    ''' ColorTranslator.FromOle reads OLE colors in BGR order, so 255 is red: the target box with
    ''' focus shows its text in red.
    ''' </summary>
    Private Sub ctarg_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ctarg.Enter
        Dim e As Short = ctarg.GetIndex(eventSender)
        ctarg(e).ForeColor = System.Drawing.ColorTranslator.FromOle(255)
    End Sub
    ''' <summary>
    ''' F1 on a target box builds help text naming that row's workload number from wklnum at the
    ''' same index, appends the lines to fieldhlp.helpbox and shows fieldhlp modally; other keys do
    ''' nothing here.
    ''' </summary>
    Private Sub ctarg_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles ctarg.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = ctarg.GetIndex(eventSender)
        Dim lit As String
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            lit = "Field Name => Single CPU % Busy Target - (Workload #" & wklnum(Index).Text & ")"""
            fieldhlp.helpbox.Items.Add((lit))
            lit = " "
            fieldhlp.helpbox.Items.Add((lit))
            lit = "Description => Target Single CPU % Busy for this Batch Workload. During the"
            fieldhlp.helpbox.Items.Add((lit))
            lit = "Calibration, the Performance Modeler will adjust the Average Path"
            fieldhlp.helpbox.Items.Add((lit))
            lit = "Length until this target is met."
            fieldhlp.helpbox.Items.Add((lit))
            fieldhlp.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' &amp;HFF0000 in OLE BGR order is blue, the color a target box's text returns to when focus
    ''' leaves.
    ''' </summary>
    Private Sub ctarg_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ctarg.Leave
        Dim e As Short = ctarg.GetIndex(eventSender)
        ctarg(e).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    ''' <summary>
    ''' Converts each control's pixels to twips, multiplies by scrxa horizontally or scrya
    ''' vertically, converts back, and sets every font to fsize. The factors are applied to the
    ''' current geometry, so each further call scales everything again by the same factors.
    ''' </summary>
    Public Sub sizeIt()
        Dim e As Short
        Dim i As Short
        Dim j, o, p As Short
        Dim S, loc_top As Short

        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
        '* Set left and top position of labels.
        For e = 0 To 3
            label1(e).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1(e).Left) * scrxa)
            label1(e).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1(e).Top) * scrya)
            label1(e).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label1(e).Height) * scrya)
            label1(e).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label1(e).Width) * scrxa)
            label1(e).Font = VB6.FontChangeSize(label1(e).Font, fsize)
        Next e
        interval_label.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(interval_label.Left) * scrxa)
        interval_label.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(interval_label.Top) * scrya)
        interval_label.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(interval_label.Height) * scrya)
        interval_label.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(interval_label.Width) * scrxa)
        interval_label.Font = VB6.FontChangeSize(interval_label.Font, fsize)
        ' j starts at 3 and is bumped before each assignment, so row e gets tab indices 4e+4
        ' (wklnum) through 4e+7 (maxd): row 0 uses 4 to 7, and row 19 uses 80 to 83.
        j = 3
        ' Row pitch in twips. Assigning it to a Short rounds it: with scrya 1.25 it becomes 425,
        ' and row e then sits at loc_top + 425*e.
        S = 340 * scrya
        ' Every row is placed from the scaled top of row 0 rather than by scaling each row's own
        ' top. This spaces the rows exactly S apart and makes each row exactly S tall.
        loc_top = VB6.PixelsToTwipsY(wklnum(0).Top) * scrya
        For e = 0 To 19
            wklnum(e).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(wklnum(e).Left) * scrxa)
            wklnum(e).Top = VB6.TwipsToPixelsY(loc_top + S * e)
            wklnum(e).Height = VB6.TwipsToPixelsY(S)
            wklnum(e).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(wklnum(e).Width) * scrxa)
            wklnum(e).Font = VB6.FontChangeSize(wklnum(e).Font, fsize)
            j = j + 1
            wklnum(e).TabIndex = j
            wklnam(e).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(wklnam(e).Left) * scrxa)
            wklnam(e).Top = VB6.TwipsToPixelsY(loc_top + S * e)
            wklnam(e).Height = VB6.TwipsToPixelsY(S)
            wklnam(e).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(wklnam(e).Width) * scrxa)
            wklnam(e).Font = VB6.FontChangeSize(wklnam(e).Font, fsize)
            j = j + 1
            wklnam(e).TabIndex = j
            ctarg(e).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ctarg(e).Left) * scrxa)
            ctarg(e).Top = VB6.TwipsToPixelsY(loc_top + S * e)
            ctarg(e).Height = VB6.TwipsToPixelsY(S)
            ctarg(e).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ctarg(e).Width) * scrxa)
            ctarg(e).Font = VB6.FontChangeSize(ctarg(e).Font, fsize)
            j = j + 1
            ctarg(e).TabIndex = j
            maxd(e).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(maxd(e).Left) * scrxa)
            maxd(e).Top = VB6.TwipsToPixelsY(loc_top + S * e)
            maxd(e).Height = VB6.TwipsToPixelsY(S)
            maxd(e).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(maxd(e).Width) * scrxa)
            maxd(e).Font = VB6.FontChangeSize(maxd(e).Font, fsize)
            j = j + 1
            maxd(e).TabIndex = j
        Next e
        ' numint and interval line up with the top of row 0 and take the row height S.
        numint.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(numint.Left) * scrxa)
        numint.Top = VB6.TwipsToPixelsY(loc_top)
        numint.Height = VB6.TwipsToPixelsY(S)
        numint.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(numint.Width) * scrxa)
        numint.Font = VB6.FontChangeSize(numint.Font, fsize)
        numint.TabIndex = 8
        interval.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(interval.Left) * scrxa)
        interval.Top = VB6.TwipsToPixelsY(loc_top)
        interval.Height = VB6.TwipsToPixelsY(S)
        interval.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(interval.Width) * scrxa)
        interval.Font = VB6.FontChangeSize(interval.Font, fsize)
        interval.TabIndex = 9
        Cancel.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Cancel.Left) * scrxa)
        Cancel.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Cancel.Top) * scrya)
        Cancel.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Cancel.Height) * scrya)
        Cancel.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Cancel.Width) * scrxa)
        Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)
        help.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(help.Left) * scrxa)
        help.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(help.Top) * scrya)
        help.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(help.Height) * scrya)
        help.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(help.Width) * scrxa)
        help.Font = VB6.FontChangeSize(help.Font, fsize)
        Command2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Left) * scrxa)
        Command2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Top) * scrya)
        Command2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Height) * scrya)
        Command2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Width) * scrxa)
        Command2.Font = VB6.FontChangeSize(Command2.Font, fsize)
        ' Makes Command2 the form's default button, so pressing Enter runs Command2_Click.
        VB6.SetDefault(Command2, True)
        GPZP.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(GPZP.Left) * scrxa)
        GPZP.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(GPZP.Top) * scrya)
        GPZP.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(GPZP.Height) * scrya)
        GPZP.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(GPZP.Width) * scrxa)
        GPZP.Font = VB6.FontChangeSize(GPZP.Font, fsize)
        ZAAP.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ZAAP.Left) * scrxa)
        ZAAP.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(ZAAP.Top) * scrya)
        ZAAP.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(ZAAP.Height) * scrya)
        ZAAP.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ZAAP.Width) * scrxa)
        ZAAP.Font = VB6.FontChangeSize(ZAAP.Font, fsize)
        ZIIP.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ZIIP.Left) * scrxa)
        ZIIP.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(ZIIP.Top) * scrya)
        ZIIP.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(ZIIP.Height) * scrya)
        ZIIP.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(ZIIP.Width) * scrxa)
        ZIIP.Font = VB6.FontChangeSize(ZIIP.Font, fsize)
        sNext.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(sNext.Left) * scrxa)
        ' sNext goes directly under the last row, at the top of wklnam(19) plus its height, and is
        ' hidden. Its top is not multiplied by scrya again because wklnam(19) is already scaled.
        sNext.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(wklnam(19).Top) + VB6.PixelsToTwipsY(wklnam(19).Height))
        sNext.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(sNext.Height) * scrya)
        sNext.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(sNext.Width) * scrxa)
        sNext.Font = VB6.FontChangeSize(sNext.Font, fsize)
        sNext.Visible = False
    End Sub
    ''' <summary>
    ''' Each load resets gpzpsw to 1 and the title to the general-purpose text, whatever was chosen
    ''' on an earlier showing.
    ''' </summary>
    Private Sub calibrat_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        Me.Text = "Calibration Screen for General Purpose CPs"
        gpzpsw = 1
        ' ZAAP and ZIIP are enabled only when zaapsw or ziipsw, respectively, is nonzero.
        If zaapsw = 0 Then
            ZAAP.Enabled = False
        Else
            ZAAP.Enabled = True
        End If
        If ziipsw = 0 Then
            ZIIP.Enabled = False
        Else
            ZIIP.Enabled = True
        End If
        ' With tabswi 0, the label, workload number and name boxes are taken out of the Tab order,
        ' leaving ctarg, maxd and the other controls. Any other value puts them back.
        If tabswi = 0 Then
            For i = 0 To 3
                label1(i).TabStop = False
            Next i
            For i = 0 To 19
                wklnum(i).TabStop = False
                wklnam(i).TabStop = False
            Next i

        Else
            For i = 0 To 3
                label1(i).TabStop = True
            Next i
            For i = 0 To 19
                wklnum(i).TabStop = True
                wklnam(i).TabStop = True
            Next i

        End If
    End Sub
End Class
