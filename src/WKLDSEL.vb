' Lists the workload rows of one measured interval from a workload activity report, lets the user
' mark which rows become model workloads, and turns the marks into the model's workloads and
' LPARs. readwkls fills shared arrays and totals from the ZAAP and ZIIP report files named on
' build2_Form and from the workload file. It keeps the rows dated seldate within 30 seconds of
' seltime and sorts them by a priority key. The Load handler relies on those arrays, on title_flds
' and on the nextfld, totifa and totiip properties to fill the grid, with row 0 holding uncaptured
' time so that grid row i shows array entry i. Double-clicking toggles a row's "X" mark;
' Command1_Click then groups the rows, scales busy by the capture ratio, reads any .LPR files and
' opens the LPAR screens before showing screen1s_Form.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class WKLDSEL
	Inherits System.Windows.Forms.Form

#Region "Properties"
    ''' <summary>
    ''' The backing fields are Shared, so a value that readwkls sets through WKLDSEL_Form is the one
    ''' any instance of the form reads later. columns is set from the header's field count less 4.
    ''' </summary>
    Private Shared columnsI As Integer
    Public Property columns() As Integer
        Get
            Return columnsI
        End Get
        Set(ByVal value As Integer)
            columnsI = value
        End Set
    End Property

    ''' <summary>
    ''' Holds wpos, the first field number after the fixed columns: 13 without IFA columns, 15 with
    ''' IFA only, 17 with both IFA and IIP. Load subtracts it to find each extra field's entry in
    ''' brestf.
    ''' </summary>
    Private Shared nextfldI As Integer
    Public Property nextfld() As Integer
        Get
            Return nextfldI
        End Get
        Set(ByVal value As Integer)
            nextfldI = value
        End Set
    End Property

    ''' <summary>
    ''' Sum of the IFA busy of the matched rows, counted only when the workload file has IFA columns
    ''' and ZAAPs are defined. Command1_Click divides the ZAAP partition busy by it to get zscale.
    ''' </summary>
    Private Shared totifaI As Double
    Public Property totifa() As Double
        Get
            Return totifaI
        End Get
        Set(ByVal value As Double)
            totifaI = value
        End Set
    End Property

    ''' <summary>
    ''' The same total for IIP busy, used for iscale and for the grid's Total row.
    ''' </summary>
    Private Shared totiipI As Double
    Public Property totiip() As Double
        Get
            Return totiipI
        End Get
        Set(ByVal value As Double)
            totiipI = value
        End Set
    End Property
#End Region

#Region "Local Variables"

    ''' <summary>
    ''' Set at the end of Load; the double-click handler does nothing until then.
    ''' </summary>
    Private initialized As Boolean = False
#End Region

#Region "Routines"
	
	''' <summary>
	''' Rewrites a priority in place: 0 becomes 800, 255 or more becomes 0, and anything else
	''' becomes 400 minus it, so 10 becomes 390. Command1_Click calls it only when goalswi is 0.
	''' </summary>
	Private Sub chprty(ByRef oprty As Integer)
		
		If oprty = 0 Then
			oprty = 800
		ElseIf oprty >= 255 Then 
			oprty = 0
		Else
			oprty = 400 - oprty
		End If
	End Sub
	
	''' <summary>
	''' Sets selsw to 1 when row iwkl has the same priority as any of the first seltot marked rows
	''' in selnum, including rows after it, and to 0 otherwise. With seltot 0 the loop is empty and
	''' selsw ends 0.
	''' </summary>
	Private Sub checksel(ByRef seltot As Integer, ByRef iwkl As Integer, ByRef selnum() As Integer, ByRef selsw As Integer)
		Dim iplp As Integer
		
		For iplp = 1 To seltot 
			If BPRTY(iwkl) = BPRTY(selnum(iplp)) Then
				selsw = 1
				Exit Sub
			End If 
		Next iplp
		selsw = 0
	End Sub
	
	''' <summary>
	''' Returns 1 after an error box when the workload count passes maxnas, and returns 0 otherwise.
	''' It restores the default cursor because Command1_Click set the wait cursor before calling it.
	''' </summary>
	Private Function checkmax(ByRef nummod As Integer) As Integer
		checkmax = 0
		If nummod > maxnas Then
			MsgBox("Too Many Workloads...Reduce # of Selected Workloads", MsgBoxStyle.OKOnly, "ERROR")
			Cursor = System.Windows.Forms.Cursors.Default
			checkmax = 1
			Exit Function
		End If 
	End Function

    ''' <summary>
    ''' Reads the .LPR file the extract writes beside a report (CPU.RPT gives CPU.LPR): three
    ''' columns per partition, LCPs, weight and capping, in the order of the report's partition
    ''' columns. Fills lpcps, lpwts and lpcaps from the line of the selected system, date and time
    ''' and returns 1; returns 0 when there is no such file or line.
    ''' </summary>
    Private Function readlpr(ByVal rptfile As String, ByRef lpcps() As Double, ByRef lpwts() As Double, ByRef lpcaps() As String) As Integer
        Dim bdstr As String
        Dim wrkchr As String
        Dim ilp As Integer

        readlpr = 0
        ' The extension test is case-sensitive, so a name ending ".rpt" returns 0 without looking
        ' for a file.
        If Microsoft.VisualBasic.Right(rptfile, 4) <> ".RPT" Then Exit Function
        ' A missing file or a read failure jumps to lprdone with the result still 0.
        On Error GoTo lprdone
        ' Only the last three characters are replaced, so CPU.RPT is opened as CPU.LPR with the
        ' dot kept.
        FileOpen(2, Microsoft.VisualBasic.Left(rptfile, Len(rptfile) - 3) & "LPR", OpenMode.Input)
        Do While Not EOF(2)
            bdstr = LineInput(2)
            ' Fields are split on every comma and double quotes (character 34) are dropped, so a
            ' comma inside quotes still splits here, unlike the quote-aware splitting in readwkls.
            numflds = 1
            flds(1) = ""
            For ilp = 1 To Len(bdstr)
                wrkchr = Mid(bdstr, ilp, 1)
                If Asc(wrkchr) = 34 Then Continue For
                If wrkchr = "," Then
                    numflds = numflds + 1
                    flds(numflds) = ""
                Else
                    flds(numflds) = flds(numflds) & wrkchr
                End If
            Next ilp
            ' The first matching line is used and the search stops there. Date and time must match
            ' exactly, with no 30-second window as readwkls allows.
            If flds(1) = selsysid And flds(2) = seldate And flds(3) = seltime Then
                ' A dedicated partition shows DED as its weight, which Val reads as 0.
                For ilp = 1 To (numflds - 4) \ 3
                    lpcps(ilp) = Val(flds(3 * ilp + 1))
                    lpwts(ilp) = Val(flds(3 * ilp + 2))
                    ' Any capping text not starting with upper-case Y, including an empty field,
                    ' becomes "N".
                    If Microsoft.VisualBasic.Left(flds(3 * ilp + 3), 1) = "Y" Then
                        lpcaps(ilp) = "Y"
                    Else
                        lpcaps(ilp) = "N"
                    End If
                Next ilp
                readlpr = 1
                Exit Do
            End If
        Loop
' Reached both after a normal read and after an error, so file 2 is closed on each path.
lprdone:
        On Error GoTo 0
        FileClose(2)
    End Function
#End Region

    ''' <summary>
    ''' Builds the model from the rows marked on the grid. Each marked row becomes a workload with
    ''' the name and type given in seltype. An unmarked row joins the marked workload of its
    ''' priority; rows of a priority with no marked workload make one "OTHER" workload per
    ''' priority. Busy figures are raised by the capture ratio, so the workloads add up to the
    ''' partition busy, and turned into MIPS on the processor chosen in build2. The selected
    ''' partition becomes LPAR 1, followed by the other partitions of the reports. The build LPAR
    ''' screens then show the LPARs to be checked before they go on the model screens.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim iwkl As Integer
        Dim n As Integer
        Dim k As Integer
        Dim ilp As Integer
        Dim seltot As Integer
        Dim selsw As Integer
        Dim nummod As Integer
        Dim selnum(200) As Integer
        Dim wklmod(200) As Integer
        Dim othsw(40) As Integer
        Dim fxrate(40) As Double
        Dim fmpl(40) As Double
        Dim zbusy(40) As Double
        Dim ibusy(40) As Double
        Dim fscale As Double
        Dim zscale As Double
        Dim iscale As Double
        Dim fcps As Double
        Dim ival As String
        Dim lprsw As Integer
        Dim lpcps(60) As Double
        Dim lpwts(60) As Double
        Dim lpcaps(60) As String
        Dim lparscrObj As lparscr
        Dim zblparscrObj As zblparscr
        Dim iblparscrObj As iblparscr

        ' The wait cursor stays until the screens are filled; checkmax restores it on its early
        ' exit.
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Marked rows show "X" in column 0.
        seltot = 0
        ' Grid row 0 is the Uncaptured Time row that Load adds first, so grid row iwkl shows
        ' workload array entry iwkl and both can share one index. selnum holds at most 200
        ' entries.
        For iwkl = 1 To wcount - 1
            ival = dgvWklds.Rows(iwkl).Cells(0).Value
            If Microsoft.VisualBasic.Left(ival, 1) = "X" Then
                seltot = seltot + 1
                selnum(seltot) = iwkl
            End If
        Next iwkl

        ' Rows are sorted by priority, so the rows of one priority with no marked workload follow
        ' each other and join the OTHER workload opened by the first of them.
        nummod = 0
        For iwkl = 1 To wcount - 1
            wklmod(iwkl) = 0
            ' selsw tells whether this row's priority has a marked row anywhere in the grid. An
            ' unmarked row with such a mate is left at 0 here and joins a marked workload in the
            ' next pass.
            Call checksel(seltot, iwkl, selnum, selsw)
            If Microsoft.VisualBasic.Left(dgvWklds.Rows(iwkl).Cells(0).Value, 1) = "X" Then
                nummod = nummod + 1
                ' bptr and othsw keep only 40 entries; nummod still counts past that, so checkmax
                ' sees the full number.
                If nummod <= 40 Then
                    bptr(nummod) = iwkl
                    othsw(nummod) = 0
                End If
                ' wklmod maps each row to its model workload number. bptr maps each workload back
                ' to the row that opened it, whose priority, name and type the workload takes.
                wklmod(iwkl) = nummod
            ElseIf selsw = 0 Then
                ' An unmarked row joins the latest workload only when that is an OTHER workload of
                ' the same priority. For example, unmarked rows of priority 5, 5 and 3 go to OTHER
                ' workloads 1, 1 and 2.
                If nummod > 0 And nummod <= 40 Then
                    If othsw(nummod) = 1 And BPRTY(bptr(nummod)) = BPRTY(iwkl) Then
                        wklmod(iwkl) = nummod
                    End If
                End If
                If wklmod(iwkl) = 0 Then
                    nummod = nummod + 1
                    If nummod <= 40 Then
                        bptr(nummod) = iwkl
                        othsw(nummod) = 1
                    End If
                    wklmod(iwkl) = nummod
                End If
            End If
        Next iwkl
        ' An over-large count ends the build here and leaves this form open so fewer rows can be
        ' marked.
        If checkmax(nummod) = 1 Then Exit Sub

        ' An unmarked row sharing its priority with a marked one joins the first such workload.
        For iwkl = 1 To wcount - 1
            If wklmod(iwkl) = 0 Then
                For k = 1 To seltot
                    ' When several marked rows share the priority, the first one in grid order
                    ' wins.
                    If BPRTY(selnum(k)) = BPRTY(iwkl) Then
                        wklmod(iwkl) = wklmod(selnum(k))
                        Exit For
                    End If
                Next k
            End If
        Next iwkl

        For n = 1 To nummod
            mtarget(n) = 0
            fxrate(n) = 0
            fmpl(n) = 0
            zbusy(n) = 0
            ibusy(n) = 0
        Next n
        ' After the two passes every row has a workload number, so n is never 0 here. Marked rows,
        ' unmarked rows without a marked priority-mate and unmarked rows with one are each
        ' assigned.
        For iwkl = 1 To wcount - 1
            n = wklmod(iwkl)
            mtarget(n) = mtarget(n) + BTOT(iwkl)
            fxrate(n) = fxrate(n) + bxper(iwkl)
            fmpl(n) = fmpl(n) + bmpl(iwkl)
            ' IFA and IIP busy are summed only when the workload file has those columns; otherwise
            ' zbusy and ibusy stay 0.
            If ifasw = 1 Then zbusy(n) = zbusy(n) + BIFA(iwkl)
            If iipsw = 1 Then ibusy(n) = ibusy(n) + BIIP(iwkl)
        Next iwkl

        ' The uncaptured time is spread over the workloads in proportion to their busy. With 46
        ' captured of 50 busy, each workload grows by 50/46.
        fscale = 1
        ' The CPU scale is sellpbsy / totcpu. With no captured busy it stays 1 instead of dividing
        ' by zero.
        If totcpu > 0 Then fscale = sellpbsy / totcpu
        zscale = 1
        ' totifa here is the shared property that readwkls filled from its local total, so zscale
        ' uses the same figure as the grid's Total row.
        If totifa > 0 Then zscale = zplpbsy / totifa
        iscale = 1
        If totiip > 0 Then iscale = iplpbsy / totiip

        ''CONFIGURATION
        title = lpselnm & " LPAR on " & seldate & " at " & seltime
        ' The processor model, MIPS per CPU and CPU count come from the build2 results, and hypthr
        ' becomes "Y" or "N" from HiperY.
        cpu = build2_Result_cpu
        fmips = build2_Result_fmips
        NCPU = build2_Result_NCPU
        If build2_Result_HiperY Then
            hypthr = "Y"
        Else
            hypthr = "N"
        End If
        ' The ZAAP and ZIIP processor settings are copied only when those engines are defined;
        ' otherwise their globals keep the values they already held.
        zaapsw = bzaapsw
        If bzaapsw = 1 Then
            ZCPU = bzcpu
            zfmips = bzfmips
            zncpu = bzncpu
            zhonor = bzhonor
        End If
        ziipsw = bziipsw
        If bziipsw = 1 Then
            ICPU = bicpu
            ifmips = bifmips
            incpu = bincpu
            ihonor = bihonor
        End If
        zAAPonzIIP = 0

        ''WORKLOADS
        ' Path lengths are MIPS used over transactions per second. A workload with no transactions
        ' is given one per second.
        nas = nummod
        ' Each workload takes its priority, name and type from the row that bptr points to, which
        ' is the row that opened it.
        For n = 1 To nas
            iwkl = bptr(n)
            ' Busy is scaled in place: 20 with fscale 50/46 becomes about 21.74.
            mtarget(n) = mtarget(n) * fscale
            fprty(n) = BPRTY(iwkl)
            ' Under goalswi 0 the report priority is rewritten by chprty before it enters the
            ' model; under goalswi 1 it is used as read.
            If goalswi = 0 Then Call chprty(fprty(n))
            If othsw(n) = 1 Then
                ' Str puts a leading space before a positive number, hence the Trim: priority 7
                ' gives "OTHER7".
                wkl(n) = "OTHER" & Trim(Str(BPRTY(iwkl)))
                MS(n) = "M"
            Else
                If goalswi = 0 Then
                    ' Names are cut to 8 characters. They come from the description under goalswi
                    ' 0 and from the service class otherwise.
                    wkl(n) = Microsoft.VisualBasic.Left(BDESC(iwkl), 8)
                Else
                    wkl(n) = Microsoft.VisualBasic.Left(BSERVCL(iwkl), 8)
                End If
                ' Marked workloads take the row's BTYPE, which the double-click set to "M" before
                ' opening seltype.
                MS(n) = BTYPE(iwkl)
            End If
            If fxrate(n) <= 0 Then fxrate(n) = 1
            ' fcps is the busy expressed as a number of CPUs: 25 on 4 CPUs is 1.0. With fmips 500
            ' and 10 transactions a second, FPATH is 1.0 × 500 / 10 = 50.
            fcps = mtarget(n) / 100 * NCPU
            FPATH(n) = fcps * fmips / fxrate(n)
            ' ZAAP and ZIIP paths use their own scale, CPU count and MIPS. A workload with zbusy
            ' or ibusy 0 gets a path of 0.
            zfpath(n) = zbusy(n) * zscale / 100 * zncpu * zfmips / fxrate(n)
            ifpath(n) = ibusy(n) * iscale / 100 * incpu * ifmips / fxrate(n)
            FIOR(n) = 0
            FPFR(n) = 0
            FERATE(n) = 0
            ' A batch workload runs its MPL as jobs, each job using FPATH and then waiting the
            ' rest of its turn, so that the jobs end at the measured rate.
            If MS(n) = "B" Then
                FARRIV(n) = 0
                fterms(n) = fmpl(n)
                ' With an MPL of 3, fcps 1 and 0.5 ends a second, the wait is (3 − 1) / 0.5 = 4
                ' seconds. Busy above the MPL would give a negative wait, so it is held at 0.
                FIOSRV(n) = (fmpl(n) - fcps) / fxrate(n)
                If FIOSRV(n) < 0 Then FIOSRV(n) = 0
            Else
                ' Non-batch workloads are driven by arrivals at the measured rate and have no
                ' terminals.
                FARRIV(n) = fxrate(n)
                fterms(n) = 0
                FIOSRV(n) = 0
            End If
            ftermx(n) = fterms(n)
        Next n

        ''LPARS
        ' The selected partition is LPAR 1 and the others follow in report order. MIPS are the
        ' partition's busy share of the box; LCPs, weight and capping come from the .LPR file
        ' beside the report, or default to all CPUs, 100 and uncapped.
        nlpars = snumlpars
        mlpars = nlpars
        If mlpars = 0 Then mlpars = 1
        ' lprsw is 1 only when an .LPR line for this system, date and time was found.
        lprsw = readlpr(build2_Result_LparFile, lpcps, lpwts, lpcaps)
        ' k hands out slots 2, 3, and so on to the other partitions in report order. With 4
        ' partitions and lpselnum 3, report positions 1, 2, 3 and 4 go to slots 2, 3, 1 and 4.
        k = 1
        For ilp = 1 To snumlpars
            n = 1
            If ilp <> lpselnum Then
                k = k + 1
                n = k
            End If
            lpname(n) = sellpname(ilp)
            ' A busy of 30 on 4 CPUs at 500 MIPS each gives 0.30 × 4 × 500 = 600 MIPS.
            FLMIPS(n) = sellparbsy(ilp) / 100 * NCPU * fmips
            NLCPU(n) = NCPU
            NWTS(n) = 100
            capsw(n) = "N"
            ' The .LPR arrays are indexed by report position ilp, while the model arrays use slot
            ' n.
            If lprsw = 1 Then
                NLCPU(n) = lpcps(ilp)
                NWTS(n) = lpwts(ilp)
                capsw(n) = lpcaps(ilp)
            End If
        Next ilp

        ' The ZAAP LPARs follow the same scheme. numzlp is the selected partition's position in
        ' the ZAAP report, and zlpbusy holds each partition's busy.
        If bzaapsw = 1 Then
            zmlpars = znlpars
            ' A count of 0 is raised to 1, so at least one ZAAP LPAR is built.
            If zmlpars = 0 Then zmlpars = 1
            znlpars = zmlpars
            lprsw = readlpr(build2_result_zaapFile, lpcps, lpwts, lpcaps)
            k = 1
            For ilp = 1 To znlpars
                n = 1
                If ilp <> numzlp Then
                    k = k + 1
                    n = k
                End If
                zlpname(n) = zlpnms(ilp)
                zFLMIPS(n) = zlpbusy(ilp) / 100 * zncpu * zfmips
                zNLCPU(n) = zncpu
                zNWTS(n) = 100
                zcapsw(n) = "N"
                If lprsw = 1 Then
                    zNLCPU(n) = lpcps(ilp)
                    zNWTS(n) = lpwts(ilp)
                    zcapsw(n) = lpcaps(ilp)
                End If
            Next ilp
        End If

        ' Same scheme for ZIIP, with numilp and ilpbusy.
        If bziipsw = 1 Then
            imlpars = inlpars
            If imlpars = 0 Then imlpars = 1
            inlpars = imlpars
            lprsw = readlpr(build2_result_ziipFile, lpcps, lpwts, lpcaps)
            k = 1
            For ilp = 1 To inlpars
                n = 1
                If ilp <> numilp Then
                    k = k + 1
                    n = k
                End If
                ilpname(n) = ilpnms(ilp)
                iFLMIPS(n) = ilpbusy(ilp) / 100 * incpu * ifmips
                iNLCPU(n) = incpu
                iNWTS(n) = 100
                icapsw(n) = "N"
                If lprsw = 1 Then
                    iNLCPU(n) = lpcps(ilp)
                    iNWTS(n) = lpwts(ilp)
                    icapsw(n) = lpcaps(ilp)
                End If
            Next ilp
        End If

        ' The built model has no file yet; saving it writes a file named after the LPAR.
        nam = CurDir() & "\" & Trim(lpselnm) & ".SIM"
        ' A value of -1 leaves no workload or LPAR selected on the model screens.
        wklselected = -1
        lpselected = -1
        sfillscr1()
        n = 1
        sfillscr2(n)
        n = 1
        sfillscr3(n)
        sfillzpscr()
        sfillipscr()
        ' The cursor is restored before the modal dialogs. They run one after another: LPARs
        ' first, then ZAAP LPARs and ZIIP LPARs when those engines are defined.
        Cursor = System.Windows.Forms.Cursors.Default

        lparscrObj = New lparscr
        lparscrObj.sizeIt()
        lparscrObj.ShowDialog()
        If bzaapsw = 1 Then
            zblparscrObj = New zblparscr
            zblparscrObj.sizeIt()
            zblparscrObj.ShowDialog()
        End If
        If bziipsw = 1 Then
            iblparscrObj = New iblparscr
            iblparscrObj.sizeIt()
            iblparscrObj.ShowDialog()
        End If

        ' CHGSW is set to 1 before this form closes and screen1s_Form is shown.
        CHGSW = 1
        Close()
        screen1s_Form.Show()
    End Sub

	''' <summary>
	''' Goes back to build2_Form without building anything.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close()
		build2_Form.Show()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Opens the print question dialog modally, with WKL.NUM in the current directory as the
		' default numeric file name.
		Wprintquest_Form = New wprintquest
		Wprintquest_Form.sizeIt()
		Wprintquest_Form.fnnumeric.Text = CurDir() & "\WKL.NUM"
        Wprintquest_Form.ShowDialog()
	End Sub
	
	''' <summary>
	''' Scales the form and each control by scrxa across and scrya down, converting pixels to twips
	''' and back, and sets each font to fsize. Each call multiplies the current sizes again, so a
	''' second call scales twice.
	''' </summary>
	Public Sub sizeIt()
		
		Dim wi As Integer
		
		Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Height) * scrya)
		Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Width) * scrxa)
		For wi = 0 To 4
			label2(wi).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label2(wi).Left) * scrxa)
			label2(wi).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label2(wi).Top) * scrya)
			label2(wi).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label2(wi).Height) * scrya)
			label2(wi).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label2(wi).Width) * scrxa)
			label2(wi).Font = VB6.FontChangeSize(label2(wi).Font, fsize)
		Next wi
		Command1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command1.Left) * scrxa)
		Command1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command1.Top) * scrya)
		Command1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command1.Height) * scrya)
		Command1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command1.Width) * scrxa)
		Command1.Font = VB6.FontChangeSize(Command1.Font, fsize)
		Command2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Left) * scrxa)
		Command2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Top) * scrya)
		Command2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command2.Height) * scrya)
		Command2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command2.Width) * scrxa)
		Command2.Font = VB6.FontChangeSize(Command2.Font, fsize)
		Command3.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command3.Left) * scrxa)
		Command3.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command3.Top) * scrya)
		Command3.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Command3.Height) * scrya)
		Command3.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Command3.Width) * scrxa)
		Command3.Font = VB6.FontChangeSize(Command3.Font, fsize)
		Help.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Help.Left) * scrxa)
		Help.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Help.Top) * scrya)
		Help.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Help.Height) * scrya)
		Help.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Help.Width) * scrxa)
		Help.Font = VB6.FontChangeSize(Help.Font, fsize)
		
		dtsel.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(dtsel.Left) * scrxa)
		dtsel.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(dtsel.Top) * scrya)
		dtsel.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(dtsel.Height) * scrya)
		dtsel.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(dtsel.Width) * scrxa)
		dtsel.Font = VB6.FontChangeSize(dtsel.Font, fsize)
		
		lcpbsy.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(lcpbsy.Left) * scrxa)
		lcpbsy.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lcpbsy.Top) * scrya)
		lcpbsy.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(lcpbsy.Height) * scrya)
		lcpbsy.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(lcpbsy.Width) * scrxa)
		lcpbsy.Font = VB6.FontChangeSize(lcpbsy.Font, fsize)
		
		tmsel.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(tmsel.Left) * scrxa)
		tmsel.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(tmsel.Top) * scrya)
		tmsel.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(tmsel.Height) * scrya)
		tmsel.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(tmsel.Width) * scrxa)
		tmsel.Font = VB6.FontChangeSize(tmsel.Font, fsize)
		
		tcpbsy.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(tcpbsy.Left) * scrxa)
		tcpbsy.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(tcpbsy.Top) * scrya)
		tcpbsy.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(tcpbsy.Height) * scrya)
		tcpbsy.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(tcpbsy.Width) * scrxa)
		tcpbsy.Font = VB6.FontChangeSize(tcpbsy.Font, fsize)
		
		dgvWklds.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(dgvWklds.Left) * scrxa)
		dgvWklds.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(dgvWklds.Top) * scrya)
		dgvWklds.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(dgvWklds.Height) * scrya)
		' The grid width is set to 1850 pixels rather than scaled.
		dgvWklds.Width = 1850
		' The grid font becomes regular Arial at fsize.
		dgvWklds.Font = VB6.FontChangeName(dgvWklds.Font, "Arial")
		dgvWklds.Font = VB6.FontChangeBold(dgvWklds.Font, False)
		dgvWklds.Font = VB6.FontChangeSize(dgvWklds.Font, fsize)
		
	End Sub
	
	Private Sub WKLDSEL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim ilp As Integer
		Dim jlp As Integer
		Dim klp As Integer
		Dim mlp As Integer
		Dim row As Integer

        Dim cellStyleRight As System.Windows.Forms.DataGridViewCellStyle

        Dim cellStyleLeft As System.Windows.Forms.DataGridViewCellStyle

        Dim cellStyleCenter As System.Windows.Forms.DataGridViewCellStyle

        Dim Column As System.Windows.Forms.DataGridViewTextBoxColumn

        Dim rsind As Integer

        ' With tabswi 0, the grid, dtsel, lcpbsy, tmsel, tcpbsy and the five label2 entries leave
        ' the tab order; any other value puts them in it.
        If tabswi = 0 Then
            dgvWklds.TabStop = False
            dtsel.TabStop = False
            lcpbsy.TabStop = False
            tmsel.TabStop = False
            tcpbsy.TabStop = False
            For ilp = 0 To 4
                label2(ilp).TabStop = False
            Next ilp
        Else
            dgvWklds.TabStop = True
            dtsel.TabStop = True
            lcpbsy.TabStop = True
            tmsel.TabStop = True
            tcpbsy.TabStop = True
            For ilp = 0 To 4
                label2(ilp).TabStop = True
            Next ilp
        End If

        cellStyleRight = New System.Windows.Forms.DataGridViewCellStyle
        cellStyleRight.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight

        cellStyleLeft = New System.Windows.Forms.DataGridViewCellStyle
        cellStyleLeft.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft

        cellStyleCenter = New System.Windows.Forms.DataGridViewCellStyle
        cellStyleCenter.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter


        ' Adds text columns until the grid has indexes 0 to numfmax − 4. Column 0 holds the mark,
        ' and column c shows report field c + 3, skipping system, date and time; 20 fields give 17
        ' columns.
        For ilp = 0 To numfmax - 4
            If ilp >= dgvWklds.Columns.Count Then
                Column = New System.Windows.Forms.DataGridViewTextBoxColumn
                dgvWklds.Columns.Insert(ilp, Column)
            End If
        Next ilp

        For ilp = 0 To 2
            dgvWklds.Columns(ilp).Frozen = True
        Next ilp

        dgvWklds.Columns(0).HeaderText = "Sel"
        ' goalswi is set again here from the fifth heading, with the same test readwkls uses.
        If Microsoft.VisualBasic.Left$(title_flds(5), 1) = "S" Or Microsoft.VisualBasic.Left$(title_flds(5), 1) = "s" Then
            goalswi = 1
            dgvWklds.Columns(0).DefaultCellStyle = cellStyleLeft
        Else
            dgvWklds.Columns(0).DefaultCellStyle = cellStyleRight
            goalswi = 0
        End If


        For ilp = 1 To numfmax - 4
            ' Headings come from title_flds shifted by 3. Columns 1 and 2 are left-aligned text
            ' and the rest are right-aligned numbers.
            dgvWklds.Columns(ilp).HeaderText = title_flds(ilp + 3)
            If ilp < 3 Then
                dgvWklds.Columns(ilp).DefaultCellStyle = cellStyleLeft
            Else
                dgvWklds.Columns(ilp).DefaultCellStyle = cellStyleRight
            End If

            ' rsind records which grid column is headed "Resp" so its values get four decimals.
            If title_flds(ilp + 3) = "Resp" Then
                rsind = ilp
            End If

        Next ilp
        dgvWklds.AllowUserToAddRows = False

        ' Row 0 is the Uncaptured Time row. It keeps grid row i lined up with array entry i for
        ' Command1_Click and the double-click handler.
        row = dgvWklds.Rows.Add()
        For ilp = 0 To 2
            dgvWklds.Item(ilp, row).Style.BackColor = Color.LightGray
        Next ilp
        dgvWklds.Rows(row).Cells(1).Value = "Uncaptured Time"

        ' Column 6 is the total busy column. The ZAAP uncaptured figure goes in column 8 when IFA
        ' columns exist; the ZIIP one goes in column 10, or in column 8 without IFA columns.
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(uncapt, "###.00")
        If ifasw = 1 Then
            dgvWklds.Rows(row).Cells(8).Value = VB6.Format(zuncapt, "###.00")
            If iipsw = 1 Then
                dgvWklds.Rows(row).Cells(10).Value = VB6.Format(iuncapt, "###.00")
            End If
        Else
            If iipsw = 1 Then
                dgvWklds.Rows(row).Cells(8).Value = VB6.Format(iuncapt, "###.00")
            End If
        End If


        For ilp = 1 To wcount - 1
            row = dgvWklds.Rows.Add()
            For jlp = 0 To 2
                dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
            Next jlp
            ' An empty string, unlike the Nothing left in summary rows, lets the double-click
            ' handler treat the row as markable.
            dgvWklds.Rows(row).Cells(0).Value = ""
            dgvWklds.Rows(row).Cells(1).Value = bdesc(ilp)
            If goalswi = 0 Then
                ' Column 2 shows the group number under goalswi 0 and the service class under
                ' goalswi 1.
                dgvWklds.Rows(row).Cells(2).Value = CStr(bpgn(ilp))
            Else
                dgvWklds.Rows(row).Cells(2).Value = bservcl(ilp)
            End If
            dgvWklds.Rows(row).Cells(3).Value = CStr(bper(ilp))
            dgvWklds.Rows(row).Cells(4).Value = CStr(bprty(ilp))
            dgvWklds.Rows(row).Cells(5).Value = VB6.Format(bcpu(ilp), "###.00")
            dgvWklds.Rows(row).Cells(6).Value = VB6.Format(btot(ilp), "###.00")
            ' jlp moves past the IFA and IIP columns so that cumulative busy, MPL and rate land
            ' after them: cells 7–9 without IFA, cells 11–13 with both IFA and IIP.
            jlp = 7
            If ifasw = 1 Then
                dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(bifacpu(ilp), "###.00")
                jlp = jlp + 1
                dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(bifa(ilp), "###.00")
                jlp = jlp + 1
                If iipsw = 1 Then
                    dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(biipcpu(ilp), "###.00")
                    jlp = jlp + 1
                    dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(biip(ilp), "###.00")
                    jlp = jlp + 1
                End If
            End If
            dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(bcum(ilp), "###.00")
            jlp = jlp + 1
            dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(bmpl(ilp), "###.00")
            jlp = jlp + 1
            dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(bxper(ilp), "###.00")
            ' Extra fields come next. Field klp shows in grid column klp − 3 and is read from
            ' brestf entry klp − nextfld + 1; without IFA columns, field 13 goes to column 10 from
            ' entry 1. numflds here is the field count of the last line readwkls parsed.
            For klp = jlp + 4 To numflds - 1
                jlp = jlp + 1

                If klp - 3 = rsind Then
                    ' The Resp column shows four decimals and the others show two.
                    dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(brestf(ilp, klp - nextfld + 1), "###.0000")
                Else
                    dgvWklds.Rows(row).Cells(jlp).Value = VB6.Format(brestf(ilp, klp - nextfld + 1), "####.00")
                End If
            Next klp
        Next ilp

        ' A blank row separates the workloads from the totals rows below.
        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp
        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp
        dgvWklds.Rows(row).Cells(5).Value = "Total"
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(totcpu, "###.00")
        ' mlp is the ZIIP column: 10 when IFA columns exist and 8 otherwise.
        If ifasw = 1 Then
            mlp = 10
        Else
            mlp = 8
        End If

        ' ZAAP and ZIIP figures appear in the totals only when the report has those columns and
        ' the engines are defined.
        If ifasw = 1 And bzaapsw = 1 Then
            dgvWklds.Rows(row).Cells(8).Value = VB6.Format(totifa, "###.00")
        End If

        If iipsw = 1 And bziipsw = 1 Then
            dgvWklds.Rows(row).Cells(mlp).Value = VB6.Format(totiip, "###.00")
        End If


        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp
        dgvWklds.Rows(row).Cells(5).Value = "Actual"
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(sellpbsy, "###.00")
        If ifasw = 1 And bzaapsw = 1 Then
            dgvWklds.Rows(row).Cells(8).Value = VB6.Format(zplpbsy, "###.00")
        End If

        If iipsw = 1 And bziipsw = 1 Then
            dgvWklds.Rows(row).Cells(mlp).Value = VB6.Format(iplpbsy, "###.00")
        End If

        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp
        dgvWklds.Rows(row).Cells(5).Value = "Uncaptured"
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(uncapt, "###.00")
        If ifasw = 1 And bzaapsw = 1 Then
            dgvWklds.Rows(row).Cells(8).Value = VB6.Format(zuncapt, "###.00")
        End If
        If iipsw = 1 And bziipsw = 1 Then
            dgvWklds.Rows(row).Cells(mlp).Value = VB6.Format(iuncapt, "###.00")
        End If

        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp
        dgvWklds.Rows(row).Cells(5).Value = "C.R. (%)"
        ' The capture ratio is in percent: 46 captured of 50 busy gives 92.00. A ZAAP or ZIIP
        ' partition busy of 0 shows 0.00 instead of being divided.
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(totcpu * 100 / sellpbsy, "###.00")
        If ifasw = 1 And bzaapsw = 1 Then
            If zplpbsy = 0 Then
                dgvWklds.Rows(row).Cells(8).Value = "  0.00"
            Else
                dgvWklds.Rows(row).Cells(8).Value = VB6.Format(totifa * 100 / zplpbsy, "###.00")
            End If
        End If

        If iipsw = 1 And bziipsw = 1 Then
            If iplpbsy = 0 Then
                dgvWklds.Rows(row).Cells(mlp).Value = "  0.00"
            Else
                dgvWklds.Rows(row).Cells(mlp).Value = VB6.Format(totiip * 100 / iplpbsy, "###.00")
            End If
        End If


        ' A blank row comes before the All LPARs row.
        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp


        row = dgvWklds.Rows.Add()
        For jlp = 0 To 2
            dgvWklds.Item(jlp, row).Style.BackColor = Color.LightGray
        Next jlp

        dgvWklds.Rows(row).Cells(5).Value = "All LPARs"
        dgvWklds.Rows(row).Cells(6).Value = VB6.Format(seltotbsy, "###.00")
        If ifasw = 1 And bzaapsw = 1 Then
            dgvWklds.Rows(row).Cells(8).Value = VB6.Format(zptotbsy, "###.00")
        End If

        If iipsw = 1 And bziipsw = 1 Then
            dgvWklds.Rows(row).Cells(mlp).Value = VB6.Format(iptotbsy, "###.00")
        End If

        ' The grid is read-only, so marks change only through the double-click handler.
        dgvWklds.ReadOnly = True
        dgvWklds.ClearSelection()
        initialized = True
    End Sub

    ''' <summary>
    ''' Passes the topic "Workload" to cathelp.
    ''' </summary>
    Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help.Click
        Dim catno As String

        catno = "Workload"

        Call cathelp(catno)
    End Sub


    Private Sub dgvWklds_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWklds.CellDoubleClick
        Dim rowindex As Integer

        Dim ival As String

        Dim seltypeObj As seltype

        Dim dblclick As Integer

        If Not initialized Then Exit Sub

        rowindex = e.RowIndex
        ' Header cells report row -1.
        If rowindex < 0 Then Exit Sub

        ival = dgvWklds.Rows(rowindex).Cells(0).Value
        ' Summary rows never had column 0 set, so their value is Nothing and they can't be marked.
        If ival Is Nothing Then Exit Sub

        ' A row whose mark starts with "X" is unmarked; any other row is marked.
        If ival.Length <> 0 AndAlso ival.Substring(0, 1) = "X" Then
            dblclick = 0
        Else
            dblclick = 1
        End If

        If dblclick Then
            ' rowindex doubles as the workload array index because of the Uncaptured Time row at
            ' grid row 0. A newly marked row starts as type "M" before seltype opens for it.
            BTYPE(rowindex) = "M"
            dgvWklds.Rows(rowindex).Cells(0).Value = "X"

            seltypeObj = New seltype(rowindex)
            seltypeObj.sizeIt()
            seltypeObj.ShowDialog()
            seltypeObj.Dispose()
        Else
            ' A space, not "X", so Command1_Click no longer counts the row.
            dgvWklds.Rows(rowindex).Cells(0).Value = " "
        End If
    End Sub

    ''' <summary>
    ''' Reads the ZAAP report, then the ZIIP report, then the workload file named on build2_Form.
    ''' Any failure shows a message and leaves errsw at 1. Success leaves errsw 0 and workloads 1 to
    ''' wcount − 1 sorted, with totals and uncaptured figures set.
    ''' </summary>
    Sub readwkls()

        ''Read Info in From Files
        Dim i As Integer, bdstr As String, ilp As Integer, jlp As Integer, klp As Integer
        Dim wrkchr As String, mp As Integer, cs As Integer, ics As Integer

        ' These local totals shadow the form properties of the same name and are copied into
        ' WKLDSEL_Form at the end.
        Dim totifa As Double

        Dim totiip As Double

        Dim wpos As Integer

        Dim zplpsw As Integer
        Dim iplpsw As Integer

        Dim wklmatch As Integer

        mdate(0) = Space(10)
        mtime(0) = Space(8)

        Dim lpseq As Integer


        ''READ ZAAP REPORT FILE 

        errsw = 0
        BCOUNT = 0
        zplpsw = 0
        For i = 1 To 33
            flds(i) = ""
        Next i

        numflds = 1

        ' Without ZAAPs the ZAAP report is skipped and its busy globals are left alone.
        If bzaapsw = 0 Then GoTo readziip

        ' An open or read error goes to zaaperror, which reports it and resumes at the shared
        ' cleanup.
        On Error GoTo zaaperror
        FileOpen(2, build2_Form.zaaptext.Text, OpenMode.Input)
        ' An empty file falls through to zaaplp2, whose end-of-file test reports no matches.
        If EOF(2) Then GoTo zaaplp2

        bdstr = LineInput(2)

        For ilp = 1 To Len(bdstr)

            wrkchr = Mid(bdstr, ilp, 1)
            If Asc(wrkchr) = 34 Then Continue For
            If wrkchr = "," Then
                numflds = numflds + 1
            Else
                flds(numflds) = flds(numflds) & wrkchr
            End If
        Next ilp

        ' A 4-field header is a total-only report whose fourth heading must start with "Total".
        ' zplpsw 1 then makes the busy come from the last field.
        If numflds = 4 Then

            If Not Microsoft.VisualBasic.Left(flds(4), 5) = "Total" Then
                MsgBox("ZAAP Report File is Wrong Format!", MsgBoxStyle.OKOnly, "Error")
                GoTo ziaperror
            End If

            zplpsw = 1
            znlpars = 2

        Else
            ' Otherwise the headings from field 4 on are partition names and the last is the
            ' total. System, date, time, LPA, LPB and Total give numflds 6 and znlpars 2.
            For ilp = 4 To numflds
                zlpnms(ilp - 3) = RTrim(flds(ilp))
            Next ilp

            znlpars = numflds - 4
            For ilp = 4 To numflds
                If RTrim(flds(ilp)) = lpselnm Then
                    ' numzlp is the partition's position among the partitions and lpseq is its
                    ' field number: LPB is position 2 in field 5.
                    numzlp = ilp - 3
                    lpseq = ilp
                    zplpsw = 0
                    GoTo zaaplp2
                End If

            Next ilp
            MsgBox("Selected LPAR " & lpselnm & " not found in ZAAP Report File!", MsgBoxStyle.OKOnly, "Error")
            GoTo ziaperror

        End If

' Lines are read until one has the selected date and a time within 30 seconds; every non-matching
' line jumps back here.
zaaplp2:

        If EOF(2) Then
            MsgBox("No Matches Found in ZAAP Report File!", MsgBoxStyle.OKOnly, "Error")
            GoTo ziaperror
        End If

        For i = 1 To 33
            flds(i) = ""
        Next i

        numflds = 1

        bdstr = LineInput(2)

        ' Lines shorter than 4 characters are skipped.
        If Len(bdstr) < 4 Then GoTo zaaplp2

        ' mp flips on each double quote, so a comma inside quotes stays part of the field; the
        ' quotes themselves are dropped.
        mp = 0
        For ilp = 1 To Len(bdstr)
            wrkchr = Mid(bdstr, ilp, 1)
            If Asc(wrkchr) = 34 Then
                If mp = 0 Then
                    mp = 1
                Else
                    mp = 0
                End If
            Else
                If wrkchr = "," And mp = 0 Then
                    numflds = numflds + 1
                Else

                    flds(numflds) = flds(numflds) & wrkchr

                End If
            End If
        Next ilp

        '' Check date and corresponding time against selected time

        If Not seldate = flds(2) Then GoTo zaaplp2

        ''CHECK THAT TIME IS WHAT IS SELECTED OR WITHIN 30 SECONDS
        BSEC = Val(Mid(flds(3), 1, 2)) * 3600# + Val(Mid(flds(3), 4, 2)) * 60# + Val(Mid(flds(3), 7, 2))
        ' Times are read as hh:mm:ss from positions 1, 4 and 7: 10:15:30 gives 36000 + 900 + 30 =
        ' 36930 seconds.
        SELSEC = Val(Mid(seltime, 1, 2)) * 3600# + Val(Mid(seltime, 4, 2)) * 60# + Val(Mid(seltime, 7, 2))

        ' A difference of exactly 30 seconds still matches, and the first line that fits is used.
        If Math.Abs(BSEC - SELSEC) > 30 Then GoTo zaaplp2

        ''USE INFO IN FLDS TO READ ONE LINE OF INTEREST

        If zplpsw = 0 Then
            ' zlpbusy holds each partition's busy by report position, zplpbsy holds the selected
            ' partition's busy and zptotbsy holds the total field.
            For ilp = 1 To znlpars
                zlpbusy(ilp) = Val(flds(ilp + 3))
            Next ilp
            zplpbsy = Val(flds(lpseq))
            zptotbsy = Val(flds(numflds))
        Else
            ' A total-only report uses its last field as both the partition busy and the total
            ' busy.
            zplpbsy = Val(flds(numflds))
            zptotbsy = Val(flds(numflds))
        End If


' Reached with or without a ZAAP read. FileClose with no argument closes every open file.
readziip:
        FileClose()
        ''READ ZIIP REPORT FILE 

        numflds = 1
        flds(1) = ""
        ' Without ZIIPs this read is skipped the same way.
        If bziipsw = 0 Then GoTo readargs

        On Error GoTo ziiperror
        FileOpen(2, build2_Form.ziiptext.Text, OpenMode.Input)
        If EOF(2) Then GoTo ziiplp2

        bdstr = LineInput(2)

        For ilp = 1 To Len(bdstr)

            wrkchr = Mid(bdstr, ilp, 1)
            If Asc(wrkchr) = 34 Then Continue For
            If wrkchr = "," Then
                numflds = numflds + 1
                flds(numflds) = ""
            Else
                flds(numflds) = flds(numflds) & wrkchr
            End If
        Next ilp

        ' ZIIP headers follow the same rules as ZAAP ones, filling ilpnms, inlpars and numilp.
        If numflds = 4 Then

            If Not Microsoft.VisualBasic.Left(flds(4), 5) = "Total" Then
                MsgBox("ZIIP Report File is Wrong Format!", MsgBoxStyle.OKOnly, "Error")
                GoTo ziaperror
            End If

            iplpsw = 1
            inlpars = 2

        Else
            For ilp = 4 To numflds
                ilpnms(ilp - 3) = RTrim(flds(ilp))
            Next ilp

            inlpars = numflds - 4
            For ilp = 4 To numflds
                If RTrim(flds(ilp)) = lpselnm Then
                    numilp = ilp - 3
                    lpseq = ilp
                    iplpsw = 0
                    GoTo ziiplp2
                End If
            Next ilp

            MsgBox("Selected LPAR " & lpselnm & " not found in ZIIP Report File!", MsgBoxStyle.OKOnly, "Error")
            GoTo ziaperror

        End If


ziiplp2:

        ' The same search as zaaplp2, run against the ZIIP report.
        If EOF(2) Then
            MsgBox("No Matches Found in ZIIP Report File!", MsgBoxStyle.OKOnly, "Error")
            GoTo ziaperror
        End If

        For i = 1 To 33
            flds(i) = ""
        Next i

        numflds = 1
        bdstr = LineInput(2)
        ''CHECK TO MAKE SURE LINE HAS AT LEAST 4 CHARACTERS
        If Len(bdstr) < 4 Then GoTo ziiplp2


        mp = 0

        For ilp = 1 To Len(bdstr)
            wrkchr = Mid(bdstr, ilp, 1)
            If Asc(wrkchr) = 34 Then
                If mp = 0 Then
                    mp = 1
                Else
                    mp = 0
                End If
            Else
                If wrkchr = "," And mp = 0 Then
                    numflds = numflds + 1
                Else

                    flds(numflds) = flds(numflds) & wrkchr

                End If
            End If
        Next ilp

        '' Check date and corresponding time against selected time

        If Not seldate = flds(2) Then GoTo ziiplp2

        ''CHECK THAT TIME IS WHAT IS SELECTED OR WITHIN 30 SECONDS
        BSEC = Val(Mid(flds(3), 1, 2)) * 3600# + Val(Mid(flds(3), 4, 2)) * 60# + Val(Mid(flds(3), 7, 2))
        SELSEC = Val(Mid(seltime, 1, 2)) * 3600# + Val(Mid(seltime, 4, 2)) * 60# + Val(Mid(seltime, 7, 2))

        If Math.Abs(BSEC - SELSEC) > 30 Then GoTo ziiplp2

        ''USE INFO IN FLDS TO READ ONE LINE OF INTEREST

        If iplpsw = 0 Then
            For ilp = 1 To inlpars
                ilpbusy(ilp) = Val(flds(ilp + 3))
            Next ilp
            iplpbsy = Val(flds(lpseq))
            iptotbsy = Val(flds(numflds))
        Else
            iplpbsy = Val(flds(numflds))
            iptotbsy = Val(flds(numflds))

        End If

readargs:
        FileClose()
        errsw = 0
        BCOUNT = 0
        For i = 1 To 22
            flds(i) = ""
        Next i

        numflds = 1

        ''NOW READ IN WORKLOADS
        On Error GoTo wrkloaderror
        ' An error while reading the workload file goes to wrkloaderror.
        FileOpen(2, build2_Form.wkltext.Text, OpenMode.Input)
        If EOF(2) Then GoTo badread


        Array.Clear(title_flds, 0, title_flds.Length - 1)
        bdstr = LineInput(2)

        ' Headings go into title_flds, and numflds counts them.
        For ilp = 1 To Len(bdstr)

            wrkchr = Mid(bdstr, ilp, 1)
            If Asc(wrkchr) = 34 Then Continue For
            If wrkchr = "," Then
                numflds = numflds + 1
            Else
                title_flds(numflds) = title_flds(numflds) & wrkchr
            End If
        Next ilp


        ' A trailing heading starting with "Key" is left out of the count.
        If Microsoft.VisualBasic.Left(title_flds(numflds), 3) = "Key" Then
            numflds = numflds - 1
        End If
        cs = 0
        ics = 0

        ' cs and ics are the field numbers of the SSCHRT and Resp headings, or 0 when absent. If a
        ' heading appears twice, the last one wins.
        For ilp = 1 To numflds
            If Microsoft.VisualBasic.Left(title_flds(ilp), 6) = "SSCHRT" Then
                cs = ilp
            End If
            If Microsoft.VisualBasic.Left(title_flds(ilp), 4) = "Resp" Then
                ics = ilp
            End If
        Next ilp
        ' IFA columns exist when heading 10 starts with IFA or AAP. IIP columns exist when heading
        ' 12 starts with IIP.
        If Microsoft.VisualBasic.Left(title_flds(10), 3) = "IFA" Or Microsoft.VisualBasic.Left(title_flds(10), 3) = "AAP" Then
            ifasw = 1
        Else
            ifasw = 0
        End If
        If Microsoft.VisualBasic.Left(title_flds(12), 3) = "IIP" Then
            iipsw = 1
        Else
            iipsw = 0
        End If

        numfmax = numflds


        ' Headers of fewer than 9 fields are rejected.
        If numfmax - 2 < 7 Then
            MsgBox("Workload File is Wrong Format!", MsgBoxStyle.OKOnly, "Error")
            FileClose()
            errsw = 1
            Exit Sub
        End If

        WKLDSEL_Form.columns = numfmax - 4

        If Microsoft.VisualBasic.Left(title_flds(5), 1) = "S" Or Microsoft.VisualBasic.Left(title_flds(5), 1) = "s" Then
            goalswi = 1
        Else
            goalswi = 0
        End If

        wklmatch = 0
        ''''' Read in the workload report
        wcount = 1
        totcpu = 0
        totifacpu = 0
        totifa = 0
        totiipcpu = 0
        totiip = 0


        ' The selected time is worked out once in seconds and compared with every line.
        SELSEC = Val(Mid(seltime, 1, 2)) * 3600# + Val(Mid(seltime, 4, 2)) * 60# + Val(Mid(seltime, 7, 2))
        Do While EOF(2) = False

            For ilp = 1 To numfmax
                flds(ilp) = ""
            Next ilp
            numflds = 1

            bdstr = LineInput(2)
            ''CHECK TO MAKE SURE LINE HAS AT LEAST 4 CHARACTERS
            If Len(bdstr) < 4 Then GoTo nextr
            mp = 0

            For ilp = 1 To Len(bdstr)
                wrkchr = Mid(bdstr, ilp, 1)
                If Asc(wrkchr) = 34 Then
                    If mp = 0 Then
                        mp = 1
                    Else
                        mp = 0
                    End If
                Else
                    If wrkchr = "," And mp = 0 Then
                        numflds = numflds + 1
                    Else

                        flds(numflds) = flds(numflds) & wrkchr

                    End If
                End If
            Next ilp


            ' numfmax follows each line's own field count. After the loop it holds the count of
            ' the last line parsed, which the sort and Load then use.
            numfmax = numflds

            ' Every line is stored at slot wcount, but wcount only advances on a match, so a
            ' non-matching line is overwritten by the next one.
            bsysid(wcount) = flds(1)
            bdate(wcount) = flds(2)
            btime(wcount) = flds(3)
            bdesc(wcount) = flds(4)

            If goalswi = 0 Then
                bpgn(wcount) = Val(flds(5))
            Else
                bservcl(wcount) = flds(5)

            End If
            bper(wcount) = Val(flds(6))
            bprty(wcount) = Val(flds(7))
            bcpu(wcount) = Val(flds(8))
            btot(wcount) = Val(flds(9))

            ' With IFA columns, fields 10–11 are IFA figures and fields 12–13 are IIP figures when
            ' present. Cumulative busy, MPL and rate follow, and wpos ends on the first extra
            ' field.
            If ifasw = 1 Then
                bifacpu(wcount) = Val(flds(10))
                bifa(wcount) = Val(flds(11))

                ' A row with IFA busy while no ZAAPs are defined stops the read with errsw 1.
                If bzaapsw = 0 And bifa(wcount) > 0 Then
                    MsgBox("No ZAAPs defined while Workloads show IFA/AAP Busy!", MsgBoxStyle.OKOnly, "Error")
                    FileClose()
                    errsw = 1
                    Exit Sub
                End If

                wpos = 12
                If iipsw = 1 Then
                    biipcpu(wcount) = Val(flds(12))
                    biip(wcount) = Val(flds(13))

                    If bziipsw = 0 And biip(wcount) > 0 Then
                        MsgBox("No ZIIPs defined while Workloads show IIP Busy!", MsgBoxStyle.OKOnly, "Error")
                        FileClose()
                        errsw = 1
                        Exit Sub
                    End If
                    wpos = 14
                End If
                bcum(wcount) = Val(flds(wpos))
                bmpl(wcount) = Val(flds(wpos + 1))
                bxper(wcount) = Val(flds(wpos + 2))
                wpos = wpos + 3
            Else
                bcum(wcount) = Val(flds(10))
                bmpl(wcount) = Val(flds(11))
                bxper(wcount) = Val(flds(12))
                wpos = 13
            End If

            ' Extra fields are kept in brestf starting at entry 1.
            For i = wpos To numfmax
                brestf(wcount, i - wpos + 1) = Val(flds(i))
            Next i
            If cs = 0 Then
                bsschrt(wcount) = 0
            Else
                bsschrt(wcount) = Val(flds(cs))
            End If
            If ics = 0 Then
                bdresp(wcount) = 0
            Else
                bdresp(wcount) = Val(flds(ics))
            End If

            BSEC = Val(Mid(btime(wcount), 1, 2)) * 3600# + Val(Mid(btime(wcount), 4, 2)) * 60# + Val(Mid(btime(wcount), 7, 2))
            ' A match needs the selected date and a time less than 31 seconds away, the same
            ' window the report files use.
            If bdate(wcount) = seldate And Math.Abs(BSEC - SELSEC) < 31 Then
                ' A matching row with total busy 0 is skipped and does not count as a match.
                If btot(wcount) = 0 Then
                    GoTo nextr
                End If
                wklmatch = 1
                BTYPE(wcount) = "M"
                '' Assign new sort key...All same priority workloads - then all same period workloads

                If goalswi = 0 Then
                    ' Sort keys compare as strings. Under goalswi 0, priority 10, group 3 and
                    ' period 1 give "0246" & " 3" & " 1", so higher priorities sort first. Under
                    ' goalswi 1, priority 2, class BATCH and period 1 give "0002BATCH   0001", so
                    ' lower priorities sort first.
                    SORTK(wcount) = VB6.Format(256 - bprty(wcount), "0000") & Microsoft.VisualBasic.Right(Str(bpgn(wcount)), 4) & Microsoft.VisualBasic.Right(Str(bper(wcount)), 4)
                Else
                    SORTK(wcount) = bprty(wcount).ToString("D4") & Microsoft.VisualBasic.Left(bservcl(wcount) & "       ", 8) & bper(wcount).ToString("D4")
                End If

                totcpu = totcpu + btot(wcount)
                totifacpu = totifacpu + bifacpu(wcount)
                totiipcpu = totiipcpu + biipcpu(wcount)
                If ifasw = 1 And bzaapsw = 1 Then totifa = totifa + bifa(wcount)
                If iipsw = 1 And bziipsw = 1 Then totiip = totiip + biip(wcount)
                wcount = wcount + 1
                ' The read stops once wcount + 8 passes 300, leaving room for the eight
                ' non-workload rows that Load adds.
                If wcount + 8 > 300 Then
                    MsgBox("# of Workloads Exceeds Size of Grid!", MsgBoxStyle.OKOnly, "Error")
                    GoTo ziaperror
                End If
            Else
                ' The first non-matching line after a match ends the read, so only one run of
                ' consecutive matching lines is taken.
                If wklmatch = 1 Then
                    Exit Do
                End If
            End If

nextr:
        Loop
badread:

        FileClose()

        If wklmatch = 0 Then
            MsgBox("No Matches Found in Workload Report File!", MsgBoxStyle.OKOnly, "Error")
            errsw = 1
            Exit Sub
        End If

        ''Post Sort Cleanup
        '' First calculate uncaptured time
        uncapt = sellpbsy - totcpu
        zuncapt = zplpbsy - totifa

        iuncapt = iplpbsy - totiip

        ' BCUM(0) starts the running total at the uncaptured time.
        BCUM(0) = uncapt


        ' An exchange sort on SORTK that swaps each per-row array in step so a row's figures stay
        ' together. A new per-row array must be swapped here too to stay with its row.
        For ilp = 1 To wcount - 1
            For klp = ilp + 1 To wcount - 1
                If SORTK(klp) < SORTK(ilp) Then
                    ''switch
                    saveits = SORTK(klp)
                    SORTK(klp) = SORTK(ilp)
                    SORTK(ilp) = saveits

                    saveits = bdesc(klp)
                    bdesc(klp) = bdesc(ilp)
                    bdesc(ilp) = saveits

                    saveits = bdresp(klp)
                    bdresp(klp) = bdresp(ilp)
                    bdresp(ilp) = saveits

                    saveits = bsschrt(klp)
                    bsschrt(klp) = bsschrt(ilp)
                    bsschrt(ilp) = saveits


                    If goalswi = 0 Then
                        SAVEITN = bpgn(klp)
                        bpgn(klp) = bpgn(ilp)
                        bpgn(ilp) = SAVEITN
                    Else
                        saveits = bservcl(klp)
                        bservcl(klp) = bservcl(ilp)
                        bservcl(ilp) = saveits
                    End If

                    SAVEITN = bper(klp)
                    bper(klp) = bper(ilp)
                    bper(ilp) = SAVEITN

                    SAVEITN = bprty(klp)
                    bprty(klp) = bprty(ilp)
                    bprty(ilp) = SAVEITN

                    SAVEITN = bcpu(klp)
                    bcpu(klp) = bcpu(ilp)
                    bcpu(ilp) = SAVEITN

                    SAVEITN = btot(klp)
                    btot(klp) = btot(ilp)
                    btot(ilp) = SAVEITN

                    SAVEITN = bifacpu(klp)
                    bifacpu(klp) = bifacpu(ilp)
                    bifacpu(ilp) = SAVEITN

                    SAVEITN = bifa(klp)
                    bifa(klp) = bifa(ilp)
                    bifa(ilp) = SAVEITN

                    SAVEITN = biipcpu(klp)
                    biipcpu(klp) = biipcpu(ilp)
                    biipcpu(ilp) = SAVEITN

                    SAVEITN = biip(klp)
                    biip(klp) = biip(ilp)
                    biip(ilp) = SAVEITN

                    SAVEITN = bcum(klp)
                    bcum(klp) = bcum(ilp)
                    bcum(ilp) = SAVEITN

                    SAVEITN = bmpl(klp)
                    bmpl(klp) = bmpl(ilp)
                    bmpl(ilp) = SAVEITN

                    SAVEITN = bxper(klp)
                    bxper(klp) = bxper(ilp)
                    bxper(ilp) = SAVEITN

                    ' wpos and numfmax here are the values from the last line read.
                    For jlp = wpos To numfmax
                        SAVEITN = brestf(klp, jlp - wpos + 1)
                        brestf(klp, jlp - wpos + 1) = brestf(ilp, jlp - wpos + 1)
                        brestf(ilp, jlp - wpos + 1) = SAVEITN
                    Next jlp
                End If
            Next klp
            ' Once position ilp is final, bcum becomes the running sum including uncaptured time:
            ' 4 uncaptured with totals of 10 and 6 gives 14 and 20.
            bcum(ilp) = btot(ilp) + bcum(ilp - 1)
        Next ilp

        ' The shared properties carry these values to the Load handler and to Command1_Click.
        WKLDSEL_Form.nextfld = wpos
        WKLDSEL_Form.totifa = totifa
        WKLDSEL_Form.totiip = totiip


        ' Skips the error handlers on success.
        Exit Sub
        ''errors
zaaperror:
        ' Each handler reports which file failed and resumes at ziaperror, which is also the jump
        ' target for format and match failures.
        MsgBox("Error Reading ZAAP Report File..Press OK to Continue", MsgBoxStyle.OKOnly, "File Error")
        errsw = 1
        Resume ziaperror
ziiperror:
        MsgBox("Error Reading ZIIP Report File..Press OK to Continue", MsgBoxStyle.OKOnly, "File Error")
        errsw = 1
        Resume ziaperror
wrkloaderror:
        MsgBox("Error Reading Workload Activity Report File..Press OK to Continue", MsgBoxStyle.OKOnly, "File Error")
        errsw = 1
        Resume ziaperror
ziaperror:
        ' Cleanup for every failure path: turns off error trapping, closes all open files and
        ' leaves errsw at 1.
        On Error GoTo 0
        FileClose()
        errsw = 1
    End Sub
End Class
