' Edits a paged table of per-row parameters held in shared module arrays, fifteen rows per page,
' along with a few global CPU values shown above the table. Load sets tab stops, shows the row
' counter and fills page one with sfillzmilpar; sfillzmilpar copies array entries starting at a
' given 1-based index into the row controls and hides unused rows. sgetzmilpar walks back through
' the visible rows and writes their text into the same array slots, so it must run before any
' refill or close that should keep the user's edits. sizeIt scales and reorders controls once,
' before Load marks the form initialized.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class zmilpar
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing value for procnum; Load writes it into procnum as text via Str.
    ''' </summary>
    Public Property indexv() As Integer
        Get
            Return indexI
        End Get
        Set(ByVal Value As Integer)
            indexI = Value
        End Set
    End Property

    ''' <summary>
    ''' When True at Load time, procnum is made visible; a False value leaves its designer
    ''' visibility unchanged.
    ''' </summary>
    Public Property showProcV() As Boolean
        Get
            Return showProcI
        End Get
        Set(ByVal Value As Boolean)
            showProcI = Value
        End Set
    End Property

    Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click
        Dim startno As Short

        ' Saves the current page first, so edits survive even when the move back is refused below.
        sgetzmilpar()
        ' LPNUM(0) holds the array index of the first visible row, for example 16 on the second
        ' page, which gives 16 - 15 = 1.
        startno = CInt(LPNUM(0).Text)
        startno = startno - 15
        ' The first page has start 1, which gives -14 here, so the request is rejected with a beep
        ' and the page stays as it is.
        If startno < 1 Then
            Beep()
            Exit Sub
        End If

        sfillzmilpar(startno)

    End Sub

    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click

        ' Sets the shared cancel flag, then closes this form along with milpar and the run form,
        ' and clears the flag that records the run form as shown.
        cancelsw = 1

        Me.Close()
        milpar.Close()
        srunfrm2_Form.Close()
        flagRunSimFormShown = 0

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' Commits the visible page into the arrays before closing; closing does not save anything
        ' by itself.
        sgetzmilpar()

        Me.Close()

    End Sub

    Sub sgetzmilpar()
        ' Non-numeric text in this box or in any row field below makes CDbl or CInt throw a
        ' conversion error, which stops the save partway.
        zDLPAROH = CDbl(lpohper.Text)

        Dim i As Integer
        Dim lastindex As Integer
        ' Array slot for row 0 is read back from its displayed number, so rows map to zdlpname(i),
        ' zdlpname(i+1) and so on.
        i = CInt(LPNUM(0).Text)

        For lastindex = 1 To 15

            ' sfillzmilpar hides rows past the last entry, so the first hidden LPNUM marks the end
            ' of the data on this page.
            If LPNUM(lastindex - 1).Visible = False Then Exit For

            'save back to arrays
            zdlpname(i) = lpnm(lastindex - 1).Text

            zdlcpu(i) = CDbl(LCPUNUM(lastindex - 1).Text)
            'check for # cpus > n.cpu
            If zdlcpu(i) > zncpu Then

                zdlcpu(i) = zncpu
                LCPUNUM(lastindex - 1).Text = Str(zncpu)

            End If


            zdlpwt(i) = CDbl(lpwt(lastindex - 1).Text)
            zdlpmips(i) = CDbl(LPMIPS(lastindex - 1).Text)

            ' Option1 selected stores "Y" and anything else stores "N"; sfillzmilpar reads this
            ' back and treats only "Y" as Option1.
            If Option1(lastindex - 1).Checked = True Then
                zdlpcap(i) = "Y"
            Else
                zdlpcap(i) = "N"
            End If

            ' Option5 maps to 1 and Option6 to 0, the same encoding sfillzmilpar checks when it
            ' sets the pair.
            If Option5(lastindex - 1).Checked = True Then
                dlpzhonor(i) = 1
            Else
                dlpzhonor(i) = 0
            End If

            i = i + 1

        Next

    End Sub

    Sub sizeIt()

        Dim i As Short

        ' initialized is set at the end of Load, so scaling only takes effect if this runs before
        ' Load finishes; later calls return without rescaling already scaled controls.
        If initialized Then Exit Sub

        ' Each control's position and size are multiplied by the horizontal or vertical screen
        ' factor, and its font is resized to fsize.
        For i = 0 To 10

            label1(i).Left = label1(i).Left * scrxa
            label1(i).Top = label1(i).Top * scrya
            label1(i).Height = label1(i).Height * scrya
            label1(i).Width = label1(i).Width * scrxa
            label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
        Next i

        procnum.Left = procnum.Left * scrxa
        procnum.Top = procnum.Top * scrya
        procnum.Height = procnum.Height * scrya
        procnum.Width = procnum.Width * scrxa
        procnum.Font = VB6.FontChangeSize(procnum.Font, fsize)

        Me.lpohper.Left = lpohper.Left * scrxa
        Me.lpohper.Top = lpohper.Top * scrya
        Me.lpohper.Height = lpohper.Height * scrya
        Me.lpohper.Width = lpohper.Width * scrxa
        Me.lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)

        Me.lcpunm.Left = lcpunm.Left * scrxa
        Me.lcpunm.Top = lcpunm.Top * scrya
        Me.lcpunm.Height = lcpunm.Height * scrya
        Me.lcpunm.Width = lcpunm.Width * scrxa
        Me.lcpunm.Font = VB6.FontChangeSize(lcpunm.Font, fsize)

        Me.lcpspeed.Left = lcpspeed.Left * scrxa
        Me.lcpspeed.Top = lcpspeed.Top * scrya
        Me.lcpspeed.Height = lcpspeed.Height * scrya
        Me.lcpspeed.Width = lcpspeed.Width * scrxa
        Me.lcpspeed.Font = VB6.FontChangeSize(lcpspeed.Font, fsize)

        Me.lcpnums.Left = lcpnums.Left * scrxa
        Me.lcpnums.Top = lcpnums.Top * scrya
        Me.lcpnums.Height = lcpnums.Height * scrya
        Me.lcpnums.Width = lcpnums.Width * scrxa
        Me.lcpnums.Font = VB6.FontChangeSize(lcpnums.Font, fsize)

        Me.Command1.Left = Command1.Left * scrxa
        Me.Command1.Top = Command1.Top * scrya
        Me.Command1.Height = Command1.Height * scrya
        Me.Command1.Width = Command1.Width * scrxa
        Me.Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)

        Me.help.Left = help.Left * scrxa
        Me.help.Top = help.Top * scrya
        Me.help.Height = help.Height * scrya
        Me.help.Width = help.Width * scrxa
        Me.help.Font = VB6.FontChangeSize(help.Font, fsize)

        Me.Cancel.Left = Cancel.Left * scrxa
        Me.Cancel.Top = Cancel.Top * scrya
        Me.Cancel.Height = Cancel.Height * scrya
        Me.Cancel.Width = Cancel.Width * scrxa
        Me.Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)

        Dim ind As Short
        ' Tab order starts at 17, and each row takes nine consecutive indices in column order, so
        ' row 0 gets 17 to 25 and row 1 gets 26 to 34; Picture1 and Picture3 get none.
        ind = 16
        For i = 0 To 14
            Me.LPNUM(i).Left = LPNUM(i).Left * scrxa
            Me.LPNUM(i).Top = LPNUM(i).Top * scrya
            Me.LPNUM(i).Height = LPNUM(i).Height * scrya
            Me.LPNUM(i).Width = LPNUM(i).Width * scrxa
            Me.LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)

            ind = ind + 1
            Me.LPNUM(i).TabIndex = ind

            Me.lpnm(i).Left = lpnm(i).Left * scrxa
            Me.lpnm(i).Top = lpnm(i).Top * scrya
            Me.lpnm(i).Height = lpnm(i).Height * scrya
            Me.lpnm(i).Width = lpnm(i).Width * scrxa
            Me.lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)

            ind = ind + 1
            Me.lpnm(i).TabIndex = ind

            Me.LCPUNUM(i).Left = LCPUNUM(i).Left * scrxa
            Me.LCPUNUM(i).Top = LCPUNUM(i).Top * scrya
            Me.LCPUNUM(i).Height = LCPUNUM(i).Height * scrya
            Me.LCPUNUM(i).Width = LCPUNUM(i).Width * scrxa
            Me.LCPUNUM(i).Font = VB6.FontChangeSize(LCPUNUM(i).Font, fsize)
            ind = ind + 1
            Me.LCPUNUM(i).TabIndex = ind

            Me.lpwt(i).Left = lpwt(i).Left * scrxa
            Me.lpwt(i).Top = lpwt(i).Top * scrya
            Me.lpwt(i).Height = lpwt(i).Height * scrya
            Me.lpwt(i).Width = lpwt(i).Width * scrxa
            Me.lpwt(i).Font = VB6.FontChangeSize(lpwt(i).Font, fsize)

            ind = ind + 1
            Me.lpwt(i).TabIndex = ind

            Me.LPMIPS(i).Left = LPMIPS(i).Left * scrxa
            Me.LPMIPS(i).Top = LPMIPS(i).Top * scrya
            Me.LPMIPS(i).Height = LPMIPS(i).Height * scrya
            Me.LPMIPS(i).Width = LPMIPS(i).Width * scrxa
            Me.LPMIPS(i).Font = VB6.FontChangeSize(LPMIPS(i).Font, fsize)

            ind = ind + 1
            Me.LPMIPS(i).TabIndex = ind

            Me.Picture1(i).Left = Picture1(i).Left * scrxa
            Me.Picture1(i).Top = Picture1(i).Top * scrya
            Me.Picture1(i).Height = Picture1(i).Height * scrya
            Me.Picture1(i).Width = Picture1(i).Width * scrxa
            Me.Picture1(i).Font = VB6.FontChangeSize(Picture1(i).Font, fsize)


            ' Option buttons and the paging buttons are scaled through a round trip from pixels to
            ' twips and back, rather than by multiplying the pixel value directly.
            Me.Option1(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Left) * scrxa)
            Me.Option1(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Top) * scrya)
            Me.Option1(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Height) * scrya)
            Me.Option1(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Width) * scrxa)
            Me.Option1(i).Font = VB6.FontChangeSize(Option1(i).Font, fsize)

            ind = ind + 1
            Me.Option1(i).TabIndex = ind

            Me.Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
            Me.Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
            Me.Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
            Me.Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
            Me.Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)

            ind = ind + 1
            Me.Option2(i).TabIndex = ind

            Me.Picture3(i).Left = Picture3(i).Left * scrxa
            Me.Picture3(i).Top = Picture3(i).Top * scrya
            Me.Picture3(i).Height = Picture3(i).Height * scrya
            Me.Picture3(i).Width = Picture3(i).Width * scrxa
            Me.Picture3(i).Font = VB6.FontChangeSize(Picture3(i).Font, fsize)


            Me.Option5(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(i).Left) * scrxa)
            Me.Option5(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(i).Top) * scrya)
            Me.Option5(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(i).Height) * scrya)
            Me.Option5(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(i).Width) * scrxa)
            Me.Option5(i).Font = VB6.FontChangeSize(Option5(i).Font, fsize)

            ind = ind + 1
            Me.Option5(i).TabIndex = ind

            Me.Option6(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(i).Left) * scrxa)
            Me.Option6(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(i).Top) * scrya)
            Me.Option6(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(i).Height) * scrya)
            Me.Option6(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(i).Width) * scrxa)
            Me.Option6(i).Font = VB6.FontChangeSize(Option6(i).Font, fsize)

            ind = ind + 1
            Me.Option6(i).TabIndex = ind
        Next i

        Me.Next_Renamed.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Left) * scrxa)
        Me.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Top) * scrya)
        Me.Next_Renamed.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Height) * scrya)
        Me.Next_Renamed.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Width) * scrxa)
        Me.Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, fsize)

        Me.back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Left) * scrxa)
        Me.back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Top) * scrya)
        Me.back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Height) * scrya)
        Me.back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Width) * scrxa)
        Me.back.Font = VB6.FontChangeSize(back.Font, fsize)


    End Sub

    Private Sub zmilpar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' tabswi chooses whether labels, row-number boxes, name boxes and the CPU info boxes take
        ' part in tab navigation at all; their tab order comes from sizeIt.
        If tabswi = 0 Then
            For i = 0 To 10
                label1(i).TabStop = False
            Next i

            For i = 0 To 14
                LPNUM(i).TabStop = False
                lpnm(i).TabStop = False
            Next i

            lcpunm.TabStop = False
            lcpspeed.TabStop = False
            lcpnums.TabStop = False
            procnum.TabStop = False
        Else
            For i = 0 To 10
                label1(i).TabStop = True
            Next i

            For i = 0 To 14
                LPNUM(i).TabStop = True
                lpnm(i).TabStop = True
            Next i

            lcpunm.TabStop = True
            lcpspeed.TabStop = True
            lcpnums.TabStop = True
            procnum.TabStop = True
        End If


        procnum.Text = Str(indexv)
        If showProcV = True Then
            procnum.Visible = True
        End If

        ' The first display always starts at array index 1.
        sfillzmilpar(1)

        ' Set after the first fill; sizeIt checks it to avoid scaling twice.
        initialized = True

    End Sub

    ''' <summary>
    ''' startw is the 1-based array index shown in row 0; the list length comes from zmlpars.
    ''' </summary>
    Sub sfillzmilpar(ByRef startw As Integer)
        Dim lastindex As Integer
        Dim listindex As Integer
        Dim i As Integer

        lcpunm.Text = ZCPU
        lcpspeed.Text = VB6.Format(zfmips, "####.#0")
        lcpnums.Text = CStr(zncpu)
        lpohper.Text = CStr(zDLPAROH)

        ' An empty list is treated as one entry, so at least one row is always shown and editable.
        If zmlpars = 0 Then

            zmlpars = 1
        End If
        listindex = startw - 1

        For lastindex = 1 To 15

            listindex = listindex + 1
            ' With zmlpars = 20 and startw = 16, slots 0 to 4 show entries 16 to 20, and the loop
            ' exits with lastindex = 6.
            If listindex > zmlpars Then Exit For
            LPNUM(lastindex - 1).Text = Trim(Str(listindex))

            lpnm(lastindex - 1).Text = zdlpname(listindex)

            ' Only the display is clamped to zncpu here; the stored array value keeps its original
            ' value until sgetzmilpar saves it.
            If zncpu < zdlcpu(listindex) Then
                LCPUNUM(lastindex - 1).Text = VB6.Format(zncpu, "#0.00")
            Else
                LCPUNUM(lastindex - 1).Text = VB6.Format(zdlcpu(listindex), "#0.00")
            End If

            lpwt(lastindex - 1).Text = VB6.Format(zdlpwt(listindex), "####0.0")
            LPMIPS(lastindex - 1).Text = VB6.Format(zdlpmips(listindex), "####0.00")

            If zdlpcap(listindex) = "Y" Then
                Option1(lastindex - 1).Checked = True
                Option2(lastindex - 1).Checked = False

            Else
                Option1(lastindex - 1).Checked = False
                Option2(lastindex - 1).Checked = True
            End If

            If dlpzhonor(listindex) = 1 Then
                Option5(lastindex - 1).Checked = True
                Option6(lastindex - 1).Checked = False

            Else
                Option5(lastindex - 1).Checked = False
                Option6(lastindex - 1).Checked = True
            End If

            LPNUM(lastindex - 1).Visible = True
            lpnm(lastindex - 1).Visible = True
            LCPUNUM(lastindex - 1).Visible = True
            lpwt(lastindex - 1).Visible = True
            LPMIPS(lastindex - 1).Visible = True
            Picture1(lastindex - 1).Visible = True
            Option1(lastindex - 1).Visible = True
            Option2(lastindex - 1).Visible = True
            Picture3(lastindex - 1).Visible = True
            Option5(lastindex - 1).Visible = True
            Option6(lastindex - 1).Visible = True

            ' The Option5/Option6 pair is disabled for entries whose index is beyond numimages.
            If listindex > numimages Then
                Option5(lastindex - 1).Enabled = False
                Option6(lastindex - 1).Enabled = False
            Else
                Option5(lastindex - 1).Enabled = True
                Option6(lastindex - 1).Enabled = True
            End If

        Next lastindex

        ' Continues from where the fill loop stopped, hiding the leftover slots; when all 15 rows
        ' were filled, lastindex is 16 and nothing is hidden.
        For lastindex = lastindex To 15

            LPNUM(lastindex - 1).Visible = False
            LCPUNUM(lastindex - 1).Visible = False
            lpnm(lastindex - 1).Visible = False
            lpwt(lastindex - 1).Visible = False
            LPMIPS(lastindex - 1).Visible = False
            Picture1(lastindex - 1).Visible = False
            Option1(lastindex - 1).Visible = False
            Option2(lastindex - 1).Visible = False
            Picture3(lastindex - 1).Visible = False
            Option5(lastindex - 1).Visible = False
            Option6(lastindex - 1).Visible = False

        Next lastindex

        ' Paging buttons appear only when there are more than fifteen entries.
        If zmlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False

        Else
            ' i is the number of rows on this page, capped at 15; with 20 entries and startw 16 it
            ' is 5, so both buttons sit just below the name box in row index 4.
            i = zmlpars - startw + 1
            If i > 15 Then i = 15
            Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
            back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(i - 1).Top) + VB6.PixelsToTwipsY(lpnm(i - 1).Height))
            Next_Renamed.Visible = True
            back.Visible = True
            ' The first page can only move forward; a page where startw + 14 reaches or passes
            ' zmlpars is treated as the last page and can only move back; any other page allows
            ' both directions.
            If startw = 1 Then
                Next_Renamed.Enabled = True
                back.Enabled = False
            ElseIf startw + 14 >= zmlpars Then
                Next_Renamed.Enabled = False
                back.Enabled = True
            Else
                Next_Renamed.Enabled = True
                back.Enabled = True
            End If

        End If


    End Sub

    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click

        Dim msg As String

        ' The topic string is passed to cathelp, which selects the help shown for this screen.
        msg = "ZAAP MUL"
        cathelp(msg)

    End Sub

    Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData keeps the modifier keys above the low 16 bits, so integer division by &H10000
        ' isolates them.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim msg As String

        ' F1 shows the field help for the CPU count in a modal dialog.
        If KeyCode = Keys.F1 Then

            ' Three lines are added to the help list in order: the field name with its allowed
            ' range, a blank spacer, and the description.
            msg = "Field Name =># OF CPUs" & " (1-" & 141 & ")"
            fieldhlp.helpbox.Items.Add(msg)
            msg = " "
            fieldhlp.helpbox.Items.Add(msg)
            msg = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(msg)

            fieldhlp.ShowDialog()

        End If


    End Sub

End Class
