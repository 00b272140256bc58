' Loads the zIIP LPAR table from MODULEM and merges the zAAP LPARs into a combined table, then
' shows either table in this wizard for editing, fifteen rows per page. ilparwiz_Load fills the
' ziip, zaap and comb arrays. It then calls sfillilpwiz to draw the first page and sets the engine
' fields. sfillilpwiz copies a page from the arrays into the row controls, and sgetilpwiz copies
' the visible rows back. The paging and view-toggle handlers always call sgetilpwiz before
' sfillilpwiz, so edits on the old page are kept. The per-field handlers set MODULEM.CHGSW, colour
' the focused box and add F1 help text.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ilparwiz
    Inherits System.Windows.Forms.Form

    '   zaap variables

    'combined arrays


    Private Sub ilparwiz_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The combined table starts as a copy of the zIIP table, so the combined count starts at
        ' the zIIP count and grows only when a zAAP LPAR has no zIIP match.
        ziipLparNo = MODULEM.imlpars
        combLparNo = ziipLparNo            'lpars with either zaaps or ziips

        Dim noz, lz As Integer
        ' Arrays are used from index 1; row lz of each ziip array and of each comb array describes
        ' the same LPAR until zAAP rows are appended after them.
        For lz = 1 To ziipLparNo
            ziipLpar(lz) = MODULEM.ilpname(lz)
            combLpar(lz) = ziipLpar(lz)
            ziipLCPUNum(lz) = MODULEM.iNLCPU(lz)
            combLCPUNum(lz) = ziipLCPUNum(lz)
            ziipWeight(lz) = MODULEM.iNWTS(lz)
            combWeight(lz) = ziipWeight(lz)
            ziipCap(lz) = MODULEM.icapsw(lz)
            combCap(lz) = ziipCap(lz)
            ziipMips(lz) = CStr(MODULEM.iFLMIPS(lz))
            combMips(lz) = ziipMips(lz)
        Next lz

        ' Each zAAP LPAR is matched to a combined row by exact name comparison.
        zaapLparNo = MODULEM.zmlpars
        For lz = 1 To zaapLparNo
            zaapLpar(lz) = MODULEM.zlpname(lz)
            zaapLCPUNum(lz) = MODULEM.zNLCPU(lz)
            zaapWeight(lz) = MODULEM.zNWTS(lz)
            zaapCap(lz) = MODULEM.zcapsw(lz)
            zaapMips(lz) = MODULEM.zFLMIPS(lz)
            'find index in comb arrays 
            For noz = 1 To combLparNo
                If combLpar(noz) = MODULEM.zlpname(lz) Then
                    ' On a name match only the MIPS are summed into the combined row; its logical
                    ' CPU count, weight and cap flag keep the zIIP values.
                    combMips(noz) = combMips(noz) + zaapMips(lz)
                    Exit For
                End If
            Next noz
            ' no zAAP lpar found in the ILP table, so add it to the end of the CILP array 
            If noz > combLparNo Then
                ' When the search finds no match, the For loop leaves noz at combLparNo + 1, so
                ' the new row goes straight after the last one. For example, with 3 combined rows
                ' and no match, noz is 4 and becomes the new count.
                combLparNo = noz
                combLpar(noz) = MODULEM.zlpname(lz)
                combLCPUNum(noz) = MODULEM.zNLCPU(lz)
                combWeight(noz) = MODULEM.zNWTS(lz)
                combCap(noz) = MODULEM.zcapsw(lz)
                combMips(noz) = zaapMips(lz)
            End If
        Next lz

        ' A tabswi of 0 removes the row labels, LPAR numbers and header CPU boxes from the tab
        ' order, so Tab moves only through the editable fields.
        If MODULEM.tabswi = 0 Then          ' disable tab key if data is filled in
            For lz = 0 To 11
                label1(lz).TabStop = False
            Next lz
            For lz = 0 To 11
                LPNUM(lz).TabStop = False
            Next lz
            lcpunm.TabStop = False
            lcpu.TabStop = False
            lcpspeed.TabStop = False
            lcpnums.TabStop = False
        Else
            For lz = 0 To 12
                label1(lz).TabStop = True
            Next lz
            For lz = 0 To 12
                LPNUM(lz).TabStop = True
            Next lz
            lcpunm.TabStop = True
            lcpu.TabStop = True
            lcpspeed.TabStop = True
            lcpnums.TabStop = True
        End If

        Dim startw As Integer
        startw = 1
        ' The page starts at LPAR 1. sfillilpwiz also writes the engine fields from MODULEM, so
        ' the branch below can override what it set.
        Call sfillilpwiz((startw))

        ' Saved processor data is used only when it is valid and the earlier answer was Yes.
        ' Otherwise a catalogue lookup is done only when icpuz is not 1 or the CPU name differs
        ' from the main screen's description.
        If MODULEM.zCPbr.rwValid And MODULEM.ans = vbYes Then
            ' The zCPbr arrays are read at icpuz - 1, so an icpuz of 1 reads entry 0.
            cpudescr.Text = MODULEM.zCPbr.rw_ziipCpuDescr(MODULEM.icpuz - 1)
            CPUSPEED.Text = MODULEM.zCPbr.rw_ziipCpuSpeed(MODULEM.icpuz - 1).ToString("#####.00")
            NUMCPUS.Text = CStr(MODULEM.zCPbr.rw_ziipNumCpu(MODULEM.icpuz - 1))
            ' Setting the check box here raises zAAPonzIIPCB_CheckedChanged. That handler does
            ' nothing because initialized is still False.
            zAAPonzIIPCB.CheckState = System.Windows.Forms.CheckState.Unchecked
            If (MODULEM.zCPbr.rw_zaapOnZiip(MODULEM.icpuz - 1) = "Y") Then
                zAAPonzIIPCB.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            ' Only the first character of the stored flag is tested: "N" selects Opt6, and any
            ' other value selects Opt5.
            If (MODULEM.zCPbr.rw_ziipLparHp(MODULEM.icpuz - 1)(0) = "N") Then
                Opt5.Checked = False
                Opt6.Checked = True
            Else
                Opt5.Checked = True
                Opt6.Checked = False
            End If

        ElseIf MODULEM.icpuz <> 1 Or MODULEM.cpu <> MODULEM.screen1s_Form.cpudescr.Text Then
            Dim cpu As Integer
            ' The engine fields are refilled from the zIIP family entry found for MODULEM.cpu.
            cpu = MODULEM.CPUData_inst.getIndexForFamily("zIIP", MODULEM.cpu)
            cpudescr.Text = MODULEM.CPUData_inst.processor("zIIP", cpu)
            CPUSPEED.Text = CStr(MODULEM.CPUData_inst.OneEngineMIPS("zIIP", cpu))
            NUMCPUS.Text = CStr(MODULEM.CPUData_inst.engines("zIIP", cpu))
        End If

        ' Set last so that the check box handler only reacts to changes the user makes after
        ' loading.
        initialized = True

    End Sub
    ''' <summary>
    ''' Shows up to fifteen LPARs from position startw of the combined table when the check box is
    ''' ticked, or of the zIIP table otherwise. It hides the unused rows, places and enables the
    ''' paging buttons, and rewrites the header and engine boxes from MODULEM.
    ''' </summary>
    Sub sfillilpwiz(ByRef startw As Integer)
        ' enable on first entry        
        Option1(0).Enabled = True
        Option2(0).Enabled = True

        ' A zero zIIP LPAR count is stored as 1; ziipLparNo was copied earlier and is not changed
        ' by this.
        If MODULEM.imlpars = 0 Then MODULEM.imlpars = 1
        Dim k, n, k1 As Integer
        ' k is the screen row (1 to 15) and k1 is the LPAR position it shows, so row 1 shows LPAR
        ' startw.
        k1 = startw - 1
        For k = 1 To 15
            k1 = k1 + 1
            ' The check box is read on every row, so one page never mixes the two tables.
            If zAAPonzIIPCB.Checked = True Then
                If k1 > combLparNo Then Exit For
                ' LPNUM holds the real LPAR number. sgetilpwiz, the paging handler and the F1 help
                ' all work out positions from the number in row 0.
                LPNUM(k - 1).Text = Trim(Str(k1))
                lpnm(k - 1).Text = combLpar(k1)     'this name is final until (shift)f2 is used
                LCPUNUM(k - 1).Text = VB6.Format(combLCPUNum(k1), "#0.00")
                lpwt(k - 1).Text = VB6.Format(combWeight(k1), "####0.0")
                If combCap(k1) = "Y" Then
                    ' The two option buttons in a row are a pair: Option1 means capped ("Y") and
                    ' Option2 means not capped.
                    Option1(k - 1).Checked = True
                Else
                    Option2(k - 1).Checked = True
                End If
            Else
                If k1 > ziipLparNo Then Exit For
                LPNUM(k - 1).Text = Trim(Str(k1))
                lpnm(k - 1).Text = ziipLpar(k1)     'this name is final until (shift)f2 is used
                LCPUNUM(k - 1).Text = VB6.Format(ziipLCPUNum(k1), "#0.00")
                lpwt(k - 1).Text = VB6.Format(ziipWeight(k1), "####0.0")
                If ziipCap(k1) = "Y" Then
                    Option1(k - 1).Checked = True
                Else
                    Option2(k - 1).Checked = True
                End If
            End If
            LPNUM(k - 1).Visible = True
            lpnm(k - 1).Visible = True
            LCPUNUM(k - 1).Visible = True
            lpwt(k - 1).Visible = True
            Picture1(k - 1).Visible = True
            Option1(k - 1).Visible = True
            Option2(k - 1).Visible = True

        Next k
        ' After Exit For, k is the first row with no LPAR. If all fifteen rows were filled, k is
        ' 16 and this loop does not run. For example, startw 16 with 20 LPARs fills rows 1 to 5
        ' and hides rows 6 to 15.
        For k = k To 15
            LPNUM(k - 1).Visible = False
            LCPUNUM(k - 1).Visible = False
            lpnm(k - 1).Visible = False
            lpwt(k - 1).Visible = False
            Picture1(k - 1).Visible = False
            Option1(k - 1).Visible = False
            Option2(k - 1).Visible = False
        Next k

        ' The paging buttons depend on the LPAR count of the view shown: combLparNo in the combined
        ' view and imlpars, the zIIP LPAR count, otherwise.
        Dim lparCount As Integer
        If zAAPonzIIPCB.Checked = True Then lparCount = combLparNo Else lparCount = MODULEM.imlpars
        If lparCount < 16 Then
            Next_Renamed.Visible = False
            back.Visible = False
        Else
            ' n is the number of rows on this page, at most 15; e.g. lparCount 20 with startw 16
            ' gives n 5, so the buttons sit just under row 5.
            n = lparCount - startw + 1
            If n > 15 Then n = 15
            ' The row's Top and Height are converted to twips, added and converted back, which
            ' places both buttons directly under the name box of the last filled row.
            Next_Renamed.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(CInt(lpnm(n - 1).Top)) + VB6.PixelsToTwipsY(CInt(lpnm(n - 1).Height))))
            back.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(CInt(lpnm(n - 1).Top)) + VB6.PixelsToTwipsY(CInt(lpnm(n - 1).Height))))
            Next_Renamed.Visible = True
            back.Visible = True

            ' startw 1 is the first page; startw + 14 reaching lparCount is the last, e.g. 16 + 14 =
            ' 30 >= 20.
            If startw = 1 Then
                Next_Renamed.Enabled = True
                back.Enabled = False
            ElseIf (startw + 14) >= lparCount Then
                Next_Renamed.Enabled = False
                back.Enabled = True
            Else
                Next_Renamed.Enabled = True
                back.Enabled = True
            End If
        End If

        If MODULEM.imlpars = 0 Then MODULEM.imlpars = 1
        ' These boxes are rewritten from MODULEM on every call, so a caller that wants to keep
        ' typed engine values must store them in MODULEM first, as zAAPonzIIPCB_CheckedChanged
        ' does.
        lcpunm.Text = MODULEM.cpu
        lcpspeed.Text = CStr(MODULEM.fmips)
        lcpnums.Text = CStr(MODULEM.NCPU)
        lcpu.Text = Str(MODULEM.icpuz)
        lpohper.Text = VB6.Format(MODULEM.iFLPAROH, "##0")
        cpudescr.Text = MODULEM.spcfix(MODULEM.ICPU)
        CPUSPEED.Text = MODULEM.ifmips.ToString("###0.00")
        NUMCPUS.Text = VB6.Format(MODULEM.incpu, "#####0")

    End Sub
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click

        Dim hlpstr As String
        hlpstr = "WIZZLPAR"
        Call MODULEM.cathelp(hlpstr)

    End Sub
    Private Sub lcpnums_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpnums.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' The modifier bits sit above the low 16 bits of KeyData, so dividing by &H10000 leaves
        ' just the Shift, Ctrl and Alt flags.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        ' Each F1 press adds three lines to the shared help list and then
        ' shows it modally.
        If KeyCode = Keys.F1 Then
            Fld = "Field Name =># OF CPUs (1-" & 141 & ")"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub lcpspeed_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpspeed.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        If KeyCode = Keys.F1 Then
            Fld = "Field Name =>CPU SPEED (mips)"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub lcpunm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lcpunm.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        If KeyCode = Keys.F1 Then
            Fld = "Field Name =>CPU DESCRIPTION"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description => Description of CPU being modeled"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub LCPUNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.TextChanged
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' Any text change sets the shared change flag; it is never cleared here.
        MODULEM.CHGSW = 1
    End Sub
    Private Sub LCPUNUM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Enter
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' OLE colours are stored as blue-green-red, so &HFF is red for the box that has focus;
        ' Leave sets &HFF0000, which is blue.
        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub LCPUNUM_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles LCPUNUM.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        If KeyCode = Keys.F1 Then
            ' The LPAR number is the number shown in row 0 plus the row index. For example, a page
            ' starting at LPAR 16 and row index 2 gives LPAR 18.
            Fld = "Field Name => # OF LCPUs - (LPAR #" & Str(CDbl(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description => # of logical CPUs allocated to this LPAR"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub LCPUNUM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LCPUNUM.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        ' An Enter key press becomes character 0 and is marked handled, so the key is dropped
        ' instead of being typed into the box.
        If KeyAscii = 13 Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub LCPUNUM_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCPUNUM.Leave
        Dim Index As Short = LCPUNUM.GetIndex(eventSender)
        LCPUNUM(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
        ' A numeric entry above the number of engines in NUMCPUS is lowered to it. For example, 8
        ' with NUMCPUS 4 becomes "4.00". Text that is not numeric is left as typed.
        If IsNumeric(LCPUNUM(Index).Text) AndAlso CDbl(LCPUNUM(Index).Text) > CDbl(NUMCPUS.Text) Then
            LCPUNUM(Index).Text = VB6.Format(CDbl(NUMCPUS.Text), "#0.00")
        End If
    End Sub
    Private Sub lpnm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.TextChanged
        Dim Index As Short = lpnm.GetIndex(eventSender)
        MODULEM.CHGSW = 1
    End Sub
    Private Sub lpnm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Enter
        Dim Index As Short = lpnm.GetIndex(eventSender)
        lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub lpnm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpnm.Leave
        Dim Index As Short = lpnm.GetIndex(eventSender)
        lpnm(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Private Sub lpohper_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.TextChanged
        MODULEM.CHGSW = 1
    End Sub
    Private Sub lpohper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Enter
        lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub lpohper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpohper.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        If KeyCode = Keys.F1 Then
            Fld = "Field Name => LPAR OVERHEAD (%)"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            ' The help text is split over two list lines because each item is one line in the help
            ' box.
            Fld = "Description => The % overhead due to running LPAR mode. The MIPS specified on the"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Configuration Definition Screen will be reduced by this % when the simulator starts."
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub lpohper_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpohper.Leave
        lpohper.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Private Sub lpwt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.TextChanged
        Dim Index As Short = lpwt.GetIndex(eventSender)
        MODULEM.CHGSW = 1
    End Sub
    Private Sub lpwt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Enter
        Dim Index As Short = lpwt.GetIndex(eventSender)
        lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub lpwt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpwt.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        Dim Index As Short = lpwt.GetIndex(eventSender)
        If KeyCode = Keys.F1 Then
            Fld = "Field Name => WEIGHTING FACTOR - (LPAR #" & Str(CDbl(LPNUM(0).Text) + Index) & ")"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description => The Weighting Factor for this LPAR"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub lpwt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lpwt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = lpwt.GetIndex(eventSender)
        If KeyAscii = 13 Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub lpwt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lpwt.Leave
        Dim Index As Short = lpwt.GetIndex(eventSender)
        lpwt(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Private Sub Next_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Next_Renamed.Click
        Dim startw As Integer

        ' The visible rows are saved into the table being shown before the page changes, so edits
        ' on this page are kept.
        Call sgetilpwiz(zAAPonzIIPCB.Checked)
        ' The next page starts 15 LPARs after the one in row 0, for example 1 becomes 16.
        startw = CDbl(LPNUM(0).Text)
        startw = startw + 15
        ' Beeps and stays on this page when the new start is greater than the LPAR count of the view shown.
        If startw > If(zAAPonzIIPCB.Checked, combLparNo, MODULEM.imlpars) Then
            Beep()
        Else
            Call sfillilpwiz((startw))
        End If


    End Sub
    Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Enter
        NUMCPUS.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
    End Sub
    Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NUMCPUS.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Fld As String
        If KeyCode = Keys.F1 Then
            Fld = "Field Name =># OF CPUs (1-" & 141 & ")"
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = " "
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            Fld = "Description =>The # of CPUs being modeled. For a 5 way MP, the # would be 5."
            fieldhlp.helpbox.Items.Add(((CObj(Fld))))
            fieldhlp.ShowDialog()
        End If
    End Sub
    Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NUMCPUS.Leave
        NUMCPUS.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' Only the button that became checked sets the flag, so switching a pair counts as one
        ' change.
        If eventSender.Checked Then
            Dim Index As Short = Option1.GetIndex(eventSender)
            MODULEM.CHGSW = 1
        End If
    End Sub
    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        ' The selector opens on the zIIP family with the current description preselected. On OK
        ' the three engine fields are filled from the catalogue entry at the chosen index.
        Dim cpuz As New CPUSelect("zIIP")

        cpuz.startingCPU = cpudescr.Text.Trim()
        If cpuz.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            cpudescr.Text = MODULEM.CPUData_inst.processor("zIIP", cpuz.cpuIndex)
            NUMCPUS.Text = CStr(MODULEM.CPUData_inst.engines("zIIP", cpuz.cpuIndex))
            CPUSPEED.Text = CStr(MODULEM.CPUData_inst.OneEngineMIPS("zIIP", cpuz.cpuIndex))
        End If
    End Sub

    ' reads the displayed LPAR values back into the combined or zIIP arrays
    Sub sgetilpwiz(ByVal isChecked As Boolean)
        Dim pard As Integer
        Dim newp As Integer

        ' pard is the LPAR position shown in row 0 and goes up by one for each visible row.
        pard = CDbl(LPNUM(0).Text)
        For newp = 1 To 15
            ' Quit when there is no value
            If LPNUM(newp - 1).Visible = False Then Exit Sub
            If isChecked Then  ' if zAAPon
                ' In the combined view only the comb arrays are updated; the ziip arrays are left
                ' alone, and the other branch does the reverse.
                combLCPUNum(pard) = CDbl(LCPUNUM(newp - 1).Text)
                ' validate number of lcpus
                If combLCPUNum(pard) > MODULEM.incpu Then
                    ' The logical CPU count is capped at MODULEM.incpu, and the capped value is
                    ' also written back to the box.
                    combLCPUNum(pard) = MODULEM.incpu
                    LCPUNUM(newp - 1).Text = Str(MODULEM.incpu)
                End If
                combWeight(pard) = CDbl(lpwt(newp - 1).Text)
                ' The cap flag is stored as "Y" when Option1 is checked and "N" otherwise.
                If Option1(newp - 1).Checked = True Then
                    combCap(pard) = "Y"
                Else
                    combCap(pard) = "N"
                End If
            Else
                ziipLCPUNum(pard) = CDbl(LCPUNUM(newp - 1).Text)
                ' validate number of lcpus
                If ziipLCPUNum(pard) > MODULEM.incpu Then
                    ziipLCPUNum(pard) = MODULEM.incpu
                    LCPUNUM(newp - 1).Text = Str(MODULEM.incpu)
                End If
                ziipWeight(pard) = CDbl(lpwt(newp - 1).Text)
                If Option1(newp - 1).Checked = True Then
                    ziipCap(pard) = "Y"
                Else
                    ziipCap(pard) = "N"
                End If
            End If
            pard = pard + 1
        Next newp

    End Sub
    ''' <summary>
    ''' Swaps between the zIIP view and the combined view while keeping the user's edits and engine
    ''' values.
    ''' </summary>
    Private Sub zAAPonzIIPCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zAAPonzIIPCB.CheckedChanged
        If Me.initialized Then
            'false indicates value been sent from zIIP processor
            Me.sgetilpwiz(Not zAAPonzIIPCB.Checked)
            ' When this runs, Checked already holds the new state while the rows still show the
            ' old view. That is why sgetilpwiz above is given Not Checked, which saves into the
            ' table the rows came from.
            Dim pard As Integer
            pard = CDbl(LPNUM(0).Text)
            ' The engine fields are stored in MODULEM first, because sfillilpwiz rewrites them
            ' from there.
            MODULEM.ICPU = cpudescr.Text
            MODULEM.ifmips = CDbl(CPUSPEED.Text)
            MODULEM.incpu = CInt(NUMCPUS.Text)

            CPUSPEED.Text = MODULEM.ifmips.ToString("###0.00")
            ' A page past the LPAR count of the view now shown goes back to the first page.
            If pard > If(zAAPonzIIPCB.Checked, combLparNo, MODULEM.imlpars) Then pard = 1
            ' The same page start is kept unless the new view has fewer LPARs. For example, a
            ' combined page at 16 switched to a zIIP view of 10 LPARs starts again at 1.
            sfillilpwiz(pard)
        End If

    End Sub

End Class
