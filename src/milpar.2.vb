' Edits the per-LPAR settings of the modeled machine fifteen rows at a time, copying between the
' global arrays dlpname, dlcpu, dlpwt, dlpmips and dlpcap and arrays of row controls. sfillmilpar
' writes one page from the arrays, starting at a given LPAR number. sgetmilpar reads the visible
' rows back, using LPNUM(0) as the page's first LPAR number, so a page must be saved with
' sgetmilpar before another page is filled or its edits are lost. Load fills page one, back saves
' and then steps fifteen LPARs down, Command1 saves and closes, and Cancel closes without saving
' the page shown. F1 on several boxes shows field help through fieldhlp.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class milpar
	Inherits System.Windows.Forms.Form

	Public WithEvents Cancel As System.Windows.Forms.Button
	''' <summary>
	''' The three processor boxes show targcpu, targmips and targnumcpu; of these, only lcpnums is
	''' read in this class, as the cap in LCPUNUM_Leave.
	''' </summary>
	Public WithEvents lcpunm As System.Windows.Forms.TextBox
	Public WithEvents lcpspeed As System.Windows.Forms.TextBox
	Public WithEvents lcpnums As System.Windows.Forms.TextBox
	Public WithEvents lpohper As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim Shared makes both values common to every milpar instance, so setting them through one
    ''' instance's properties affects the others, and they persist after the form closes.
    ''' </summary>
    Dim Shared indexI As Integer
    Dim Shared showProcI As Boolean 'show process # (true or false)


    ''' <summary>
    ''' Read only in milpar_Load, where it is copied into procnum, so it must be set before the form
    ''' loads.
    ''' </summary>
    Public Property indexv() As Integer
        Set(ByVal Value As Integer)
            indexI = Value
        End Set
        Get
            indexv = indexI
        End Get
    End Property

    ''' <summary>
    ''' Checked only in milpar_Load; False leaves label1(9) and procnum as designed and does not
    ''' hide them.
    ''' </summary>
    Public Property showProcV() As Boolean
        Set(ByVal Value As Boolean)
            showProcI = Value
        End Set
        Get
            showProcV = showProcI
        End Get
    End Property

    ''' <summary>
    ''' Saves the current page first so its edits reach the arrays, then moves back fifteen LPARs.
    ''' With LPNUM(0) at 16, lpFirst becomes 1 and page one is filled; at 1 it becomes -14, so the
    ''' form only beeps and the page stays.
    ''' </summary>
    Private Sub back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles back.Click

        Dim lpFirst As Short

        sgetmilpar()
        lpFirst = CInt(LPNUM(0).Text)
        lpFirst = lpFirst - 15
        If lpFirst < 1 Then
            Beep()
        Else
            sfillmilpar(lpFirst)
        End If
    End Sub

    ''' <summary>
    ''' Sets the global cancelsw to 1, closes srunfrm2_Form along with this form, and clears
    ''' flagRunSimFormShown. sgetmilpar is not called, so edits on the page shown are not written to
    ''' the arrays.
    ''' </summary>
    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click

        cancelsw = 1
        Me.Close()
        srunfrm2_Form.Close()
        flagRunSimFormShown = 0
    End Sub

    ''' <summary>
    ''' Writes the visible page to the arrays and closes; no other page is read here.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        sgetmilpar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the visible rows into the arrays at LPAR numbers LPNUM(0), LPNUM(0)+1 and so on,
    ''' stopping at the first hidden row, which sfillmilpar marks as past the last LPAR. Non-numeric
    ''' text in a number box makes CInt or CDbl throw, and rows before it are already stored by
    ''' then.
    ''' </summary>
    Public Sub sgetmilpar()
        Dim ilp As Integer
        Dim ilpar As Integer
        Dim ilpnum As Integer
        Dim xx As Integer
        Dim dresp As String
        Dim iresp As Integer

        ' sfillmilpar shows the stored DLPAROH in this box on every page fill. DLPAROH therefore gets whatever
        ' the box holds the last time this runs.
        DLPAROH = CDbl(lpohper.Text)
        targnumlpars = mlpars 'set # lpars
        ilpnum = CInt(LPNUM(0).Text)
        For ilpar = 1 To 15
            If Not LPNUM((ilpar - 1)).Visible Then RETURN
            dlpname(ilpnum) = lpnm(ilpar - 1).Text
            dlcpu(ilpnum) = CInt((LCPUNUM(ilpar - 1).Text))

            ' A CPU count above targnumcpu is cut to targnumcpu in both the array and the box; for
            ' 8 with targnumcpu 6, both become 6, and the box shows Str's leading space as " 6".
            If dlcpu(ilpnum) > targnumcpu Then
                dlcpu(ilpnum) = targnumcpu
                LCPUNUM(ilpar - 1).Text = Str(targnumcpu)
            End If

            dlpwt(ilpnum) = CDbl(lpwt(ilpar - 1).Text)
            ' The MIPS box of LPAR 1 is never read back, so dlpmips(1) keeps the value it had;
            ' every other LPAR takes its box's value.
            If ilpnum > 1 Then dlpmips(ilpnum) = CDbl(LPMIPS(ilpar - 1).Text)
            ' Option1 checked stores "Y"; anything else, including neither button checked, stores
            ' "N".
            If Option1(ilpar - 1).Checked Then
                dlpcap(ilpnum) = "Y"
            Else
                dlpcap(ilpnum) = "N"
            End If
            ilpnum = ilpnum + 1
        Next
    End Sub

    ''' <summary>
    ''' Scales each control's position and size by scrxa horizontally and scrya vertically, and sets
    ''' its font size to fsize. It multiplies the current values, so a second call would scale them
    ''' again.
    ''' </summary>
    Public Sub sizeIt()

        Dim index As Short
        Dim i As Short

        For index = 0 To 9
            label1(index).Left = label1(index).Left * scrxa
            label1(index).Top = label1(index).Top * scrya
            label1(index).Height = label1(index).Height * scrya
            label1(index).Width = label1(index).Width * scrxa
            label1(index).Font = VB6.FontChangeSize(label1(index).Font, fsize)
        Next index
        procnum.Left = procnum.Left * scrxa
        procnum.Top = procnum.Top * scrya
        procnum.Height = procnum.Height * scrya
        procnum.Width = procnum.Width * scrxa
        procnum.Font = VB6.FontChangeSize(procnum.Font, fsize)
        lpohper.Left = lpohper.Left * scrxa
        lpohper.Top = lpohper.Top * scrya
        lpohper.Height = lpohper.Height * scrya
        lpohper.Width = lpohper.Width * scrxa
        lpohper.Font = VB6.FontChangeSize(lpohper.Font, fsize)
        lcpunm.Left = lcpunm.Left * scrxa
        lcpunm.Top = lcpunm.Top * scrya
        lcpunm.Height = lcpunm.Height * scrya
        lcpunm.Width = lcpunm.Width * scrxa
        lcpunm.Font = VB6.FontChangeSize(lcpunm.Font, fsize)
        lcpspeed.Left = lcpspeed.Left * scrxa
        lcpspeed.Top = lcpspeed.Top * scrya
        lcpspeed.Height = lcpspeed.Height * scrya
        lcpspeed.Width = lcpspeed.Width * scrxa
        lcpspeed.Font = VB6.FontChangeSize(lcpspeed.Font, fsize)
        lcpnums.Left = lcpnums.Left * scrxa
        lcpnums.Top = lcpnums.Top * scrya
        lcpnums.Height = lcpnums.Height * scrya
        lcpnums.Width = lcpnums.Width * scrxa
        lcpnums.Font = VB6.FontChangeSize(lcpnums.Font, fsize)
        Command1.Left = Command1.Left * scrxa
        Command1.Top = Command1.Top * scrya
        Command1.Height = Command1.Height * scrya
        Command1.Width = Command1.Width * scrxa
        Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)
        help.Left = help.Left * scrxa
        help.Top = help.Top * scrya
        help.Height = help.Height * scrya
        help.Width = help.Width * scrxa
        help.Font = VB6.FontChangeSize(help.Font, fsize)
        Cancel.Left = Cancel.Left * scrxa
        Cancel.Top = Cancel.Top * scrya
        Cancel.Height = Cancel.Height * scrya
        Cancel.Width = Cancel.Width * scrxa
        Cancel.Font = VB6.FontChangeSize(Cancel.Font, fsize)

        ' These controls go through a twips round trip, which gives the same ratio as the direct
        ' multiply apart from rounding.
        Next_Renamed.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Left) * scrxa)
        Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Top) * scrya)
        Next_Renamed.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Next_Renamed.Height) * scrya)
        Next_Renamed.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Next_Renamed.Width) * scrxa)
        Next_Renamed.Font = VB6.FontChangeSize(Next_Renamed.Font, fsize)
        back.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Left) * scrxa)
        back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Top) * scrya)
        back.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(back.Height) * scrya)
        back.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(back.Width) * scrxa)
        back.Font = VB6.FontChangeSize(back.Font, fsize)

        Dim r As Short
        ' r starts at 14 and is raised before each use, so each row gets seven consecutive
        ' TabIndex values in the order number, name, CPUs, weight, MIPS, Option1, Option2: row 0
        ' gets 15 to 21, row 1 gets 22 to 28, and row 14 gets 113 to 119. Picture1 gets none.
        r = 14
        For index = 0 To 14
            LPNUM(index).Left = LPNUM(index).Left * scrxa
            LPNUM(index).Top = LPNUM(index).Top * scrya
            LPNUM(index).Height = LPNUM(index).Height * scrya
            LPNUM(index).Width = LPNUM(index).Width * scrxa
            LPNUM(index).Font = VB6.FontChangeSize(LPNUM(index).Font, fsize)
            r = r + 1
            LPNUM(index).TabIndex = r
            lpnm(index).Left = lpnm(index).Left * scrxa
            lpnm(index).Top = lpnm(index).Top * scrya
            lpnm(index).Height = lpnm(index).Height * scrya
            lpnm(index).Width = lpnm(index).Width * scrxa
            lpnm(index).Font = VB6.FontChangeSize(lpnm(index).Font, fsize)
            r = r + 1
            lpnm(index).TabIndex = r
            LCPUNUM(index).Left = LCPUNUM(index).Left * scrxa
            LCPUNUM(index).Top = LCPUNUM(index).Top * scrya
            LCPUNUM(index).Height = LCPUNUM(index).Height * scrya
            LCPUNUM(index).Width = LCPUNUM(index).Width * scrxa
            LCPUNUM(index).Font = VB6.FontChangeSize(LCPUNUM(index).Font, fsize)
            r = r + 1
            LCPUNUM(index).TabIndex = r
            lpwt(index).Left = lpwt(index).Left * scrxa
            lpwt(index).Top = lpwt(index).Top * scrya
            lpwt(index).Height = lpwt(index).Height * scrya
            lpwt(index).Width = lpwt(index).Width * scrxa
            lpwt(index).Font = VB6.FontChangeSize(lpwt(index).Font, fsize)
            r = r + 1
            lpwt(index).TabIndex = r
            LPMIPS(index).Left = LPMIPS(index).Left * scrxa
            LPMIPS(index).Top = LPMIPS(index).Top * scrya
            LPMIPS(index).Height = LPMIPS(index).Height * scrya
            LPMIPS(index).Width = LPMIPS(index).Width * scrxa
            LPMIPS(index).Font = VB6.FontChangeSize(LPMIPS(index).Font, fsize)
            r = r + 1
            LPMIPS(index).TabIndex = r
            Picture1(index).Left = Picture1(index).Left * scrxa
            Picture1(index).Top = Picture1(index).Top * scrya
            Picture1(index).Height = Picture1(index).Height * scrya
            Picture1(index).Width = Picture1(index).Width * scrxa
            Picture1(index).Font = VB6.FontChangeSize(Picture1(index).Font, fsize)
            Option1(index).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(index).Left) * scrxa)
            Option1(index).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(index).Top) * scrya)
            Option1(index).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(index).Height) * scrya)
            Option1(index).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(index).Width) * scrxa)
            Option1(index).Font = VB6.FontChangeSize(Option1(index).Font, fsize)
            r = r + 1
            Option1(index).TabIndex = r
            Option2(index).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(index).Left) * scrxa)
            Option2(index).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(index).Top) * scrya)
            Option2(index).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(index).Height) * scrya)
            Option2(index).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(index).Width) * scrxa)
            Option2(index).Font = VB6.FontChangeSize(Option2(index).Font, fsize)
            r = r + 1
            Option2(index).TabIndex = r
        Next index

    End Sub

	''' <summary>
	''' Sets TabStop from tabswi before filling page one. A value of 0 takes the labels, the LPAR
	''' number and name boxes, the three CPU header boxes and procnum out of the tab order; any
	''' other value puts them back. The integers convert to Boolean because Option Strict is off.
	''' </summary>
	Private Sub milpar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim xx As Integer
        Dim xxx As Integer
        Dim ans As String

        If tabswi = 0 Then
            For xx = 0 To 9
                label1(xx).TabStop = 0
            Next xx
            For xx = 0 To 14
                LPNUM(xx).TabStop = 0
                lpnm(xx).TabStop = 0
            Next xx
            lcpunm.TabStop = 0
            lcpspeed.TabStop = 0
            lcpnums.TabStop = 0
            procnum.TabStop = 0
        Else
            For xx = 0 To 9
                label1(xx).TabStop = 1
            Next xx
            For xx = 0 To 14
                LPNUM(xx).TabStop = 1
                lpnm(xx).TabStop = 1
            Next xx
            lcpunm.TabStop = 1
            lcpspeed.TabStop = 1
            lcpnums.TabStop = 1
            procnum.TabStop = 1
        End If
        ' Str puts a leading space before a non-negative number, so 3 shows as " 3".
        procnum.Text = Str(indexv)
        If showProcV = True Then
            label1(9).Visible = True
            procnum.Visible = True
        End If
        sfillmilpar(1)
    End Sub

	''' <summary>
	''' Writes one page: the header boxes from the target CPU globals, then rows for LPARs startw
	''' through startw+14 or up to mlpars, whichever is smaller, then hides the remaining rows and
	''' sets up the paging buttons.
	''' </summary>
	Sub sfillmilpar(ByRef startw As Integer)

        Dim lp As Integer
        Dim pnum As Integer
        Dim numlpars As Integer
        Dim xx As Integer
        Dim ans As String

        lcpunm.Text = targcpu
        lcpspeed.Text = VB6.Format(targmips, "####.#0")
        lcpnums.Text = CStr(targnumcpu)
        lpohper.Text = CStr(DLPAROH)
        ' An mlpars of 0 is raised to 1, so at least one row appears.
        If mlpars = 0 Then mlpars = 1
        pnum = startw - 1
        For lp = 1 To 15
            pnum = pnum + 1
            If pnum > mlpars Then
                Exit For
            End If
            LPNUM(lp - 1).Text = Trim(Str(pnum))
            lpnm(lp - 1).Text = dlpname(pnum)
            ' The CPU column shows the smaller of the stored count and targnumcpu without changing
            ' dlcpu; sgetmilpar later applies the same cap to the array.
            If targnumcpu < dlcpu(pnum) Then
                LCPUNUM(lp - 1).Text = VB6.Format(targnumcpu, "#0.00")
            Else
                LCPUNUM(lp - 1).Text = VB6.Format(dlcpu(pnum), "#0.00")
            End If
            lpwt(lp - 1).Text = VB6.Format(dlpwt(pnum), "####0.0")

            LPMIPS(lp - 1).Text = VB6.Format(dlpmips(pnum), "####0.00")
            ' Anything but "Y", including an empty value, checks Option2.
            If dlpcap(pnum) = "Y" Then
                Option1(lp - 1).Checked = True
            Else
                Option2(lp - 1).Checked = True
            End If

            LPNUM(lp - 1).Visible = True
            lpnm(lp - 1).Visible = True
            lpnm(lp - 1).ReadOnly = True
            LCPUNUM(lp - 1).Visible = True
            lpwt(lp - 1).Visible = True
            LPMIPS(lp - 1).Visible = True
            Picture1(lp - 1).Visible = True
            Option1(lp - 1).Visible = True
            Option2(lp - 1).Visible = True
        Next lp

        ' When Exit For ran, lp is the first row with no LPAR, so rows from there to 15 are
        ' hidden; after a full loop lp is 16 and nothing is hidden. For mlpars 20 and startw 16,
        ' rows 1 to 5 show LPARs 16 to 20 and rows 6 to 15 are hidden.
        For lp = lp To 15
            LPNUM(lp - 1).Visible = False
            LCPUNUM(lp - 1).Visible = False
            lpnm(lp - 1).Visible = False
            lpwt(lp - 1).Visible = False
            LPMIPS(lp - 1).Visible = False
            Picture1(lp - 1).Visible = False
            Option1(lp - 1).Visible = False
            Option2(lp - 1).Visible = False
        Next
        ' With 15 or fewer LPARs everything fits on one page, so both paging buttons are hidden.
        If mlpars < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
        Else
            ' numlpars counts the rows on this page so that both buttons sit just below the last
            ' filled name box: for mlpars 20 and startw 16 it is 5, placing them under lpnm(4).
            numlpars = mlpars - startw + 1 'lp
            If numlpars > 15 Then numlpars = 15
            Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(numlpars - 1).Top) + VB6.PixelsToTwipsY(lpnm(numlpars - 1).Height))
            back.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lpnm(numlpars - 1).Top) + VB6.PixelsToTwipsY(lpnm(numlpars - 1).Height))
            Next_Renamed.Visible = True
            back.Visible = True
            If startw = 1 Then
                Next_Renamed.Enabled = True
                back.Enabled = False
            Else
                ' The last page is reached when its fifteen rows cover mlpars: startw 16 with
                ' mlpars 30 gives 30, so Next is off; with mlpars 31 it stays on.
                If (startw + 14) >= mlpars Then
                    Next_Renamed.Enabled = False
                    back.Enabled = True
                Else
                    Next_Renamed.Enabled = True
                    back.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes the topic key "LPAR INP" to cathelp.
    ''' </summary>
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click

        Dim filnam As String

        filnam = "LPAR INP"
        cathelp(filnam)

    End Sub

	''' <summary>
	''' F1 adds three lines (name, blank and description) to fieldhlp's list and shows it modally;
	''' other keys do nothing here. The name line builds its range text from the constant 141.
	''' </summary>
	Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim foundsw As Short
		Dim filnam As String
		If KeyCode = Keys.F1 Then
			filnam = "Field Name =># OF CPUs (1-" & CStr(141) & ")"
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = " "
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add(filnam)
			fieldhlp.ShowDialog()
		End If
	End Sub

	''' <summary>
	''' Same F1 pattern as lcpnums, with the speed field's text.
	''' </summary>
	Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim foundsw As Short
		Dim filnam As String
		If KeyCode = Keys.F1 Then
			filnam = "Field Name =>CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = " "
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add(filnam)
			fieldhlp.ShowDialog()
		End If
	End Sub

	Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim foundsw As Short
		Dim filnam As String
		If KeyCode = Keys.F1 Then
			filnam = "Field Name =>CPU DESCRIPTION"
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = " "
			fieldhlp.helpbox.Items.Add(filnam)
			filnam = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add(filnam)
			fieldhlp.ShowDialog()
		End If
	End Sub

    ''' <summary>
    ''' Any change sets the global CHGSW to 1. This includes text written by sfillmilpar, since a
    ''' changed Text raises TextChanged whether it was typed or assigned.
    ''' </summary>
    Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        CHGSW = 1
    End Sub

    ''' <summary>
    ''' FromOle reads &amp;HFF as BGR, so the focused box's text turns red; LCPUNUM_Leave sets it to
    ''' blue with &amp;HFF0000.
    ''' </summary>
    Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)

    End Sub

    Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        Dim ans As String
        If KeyCode = Keys.F1 Then
            ' LPNUM(0) holds the first LPAR on the page, so row Index shows LPAR LPNUM(0) + Index.
            ans = "Field Name => # OF LCPUs - (LPAR #" & Str(CInt(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add(ans)
            ans = " "
            fieldhlp.helpbox.Items.Add(ans)
            ans = "Description => # of logical CPUs allocated to this LPAR"
            fieldhlp.helpbox.Items.Add(ans)
            fieldhlp.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Enter (13) is turned into 0 and marked handled, so it never reaches the box; all other keys
    ''' pass through unchanged.
    ''' </summary>
    Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' This cap uses lcpnums as it stands in the box, while sgetmilpar caps at targnumcpu; the two
    ''' agree only while the box still shows targnumcpu.
    ''' </summary>
    Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)

        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
        ' The check runs only when both boxes hold numeric text. A value above the machine's CPU count
        ' is replaced by that count.
        If IsNumeric(LCPUNUM(Index).Text) AndAlso IsNumeric(lcpnums.Text) AndAlso CInt(LCPUNUM(Index).Text) > CInt(lcpnums.Text) Then
            LCPUNUM(Index).Text = lcpnums.Text
        End If


    End Sub

    ''' <summary>
    ''' Sets CHGSW in the same way as LCPUNUM_TextChanged, for the MIPS column.
    ''' </summary>
    Private Sub LPMIPS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.TextChanged
        Dim Index As Short = LPMIPS.GetIndex(eventSender)
        CHGSW = 1
    End Sub

    ''' <summary>
    ''' Same red focus colouring as LCPUNUM_Enter.
    ''' </summary>
    Private Sub LPMIPS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LPMIPS.Enter
        Dim Index As Short = LPMIPS.GetIndex(eventSender)
        LPMIPS(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)

    End Sub
End Class
