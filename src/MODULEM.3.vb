' Refreshes the simulator's live displays from the running totals. Sprform writes run time,
' calibration progress and processor utilization for the processor class chosen by zoutsw (0
' general purpose, 1 zAAP, 2 zIIP), rebuilds the per-workload grid, and then, depending on grsw,
' updates one of two graph windows. Per-workload figures come from Sprform_PRSUB, which stores
' them in shared module fields ff2 through ff9. Each caller reads those fields straight after the
' call, so PRSUB must run for a workload before its figures are used. sprform_sprgr2 draws stacked
' utilization bars, sprform_sprgraph extends a time trend of up to four chosen workloads, and
' sfillzwrk pages workload definitions into a twenty-row form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module MODULEM
	' collapsed queueing algorithm (cpf) with
	' ibm zaap/ziip processor module
	' serial re-entrant code version 2 : 12/16/07

	' glob for form:
	' glob for form:

	'sngl data for calculated line outputs utilization
	'

    Public Sub Sprform()
        ' The simulated time shown is FTIME scaled by FINTER, the same factor PRSUB uses to turn
        ' per-interval CPU and response sums into times.
        srunfrm2_Form.simulationTime.Text = VB6.Format(FTIME * FINTER, f82)

        ' After a stop (runstopsw = 1) the frozen endtime is shown; otherwise it shows wall-clock
        ' seconds since fstimex, taken from the Timer seconds-since-midnight count.
        If runstopsw = 1 Then
            srunfrm2_Form.realTimeUsed.Text = VB6.Format(endtime, f82)
        Else
            srunfrm2_Form.realTimeUsed.Text = VB6.Format(VB.DateAndTime.Timer - fstimex, f82)
        End If

        ' The calibration fields are filled only when cswi is exactly 1, and the miss figure comes
        ' from the same processor class that zoutsw selects below.
        If cswi = 1 Then
            srunfrm2_Form.noCalibration.Text = Str(numcals)
            Select Case zoutsw
                Case 0
                    srunfrm2_Form.maxPctMiss.Text = VB6.Format(fdiffmax, "#####.00")

                Case 1
                    srunfrm2_Form.maxPctMiss.Text = VB6.Format(zfdiffmax, "#####.00")

                Case 2
                    srunfrm2_Form.maxPctMiss.Text = VB6.Format(ifdiffmax, "#####.00")
            End Select
        End If

        Select Case zoutsw
            Case 0
                srunfrm2_Form.Text = "Simulator Running  -  General Purpose CP Display"
                ' Utilization is summed busy time over capacity (NCPU processors times FTIME) as a
                ' percentage capped at 100; FMPCPU does the same with the fcputotm sum.
                FPCPU = 100 * fcputot / (NCPU * FTIME)
                If FPCPU > 100 Then FPCPU = 100

                FMPCPU = 100 * fcputotm / (NCPU * FTIME)
                If FMPCPU > 100 Then FMPCPU = 100

                ' Spreads model utilization over the logical processor count; for example FMPCPU
                ' 40 with NCPU 4 and NLCPU1 2 gives 80, capped at 100.
                FLOGCPU = FMPCPU * NCPU / NLCPU1
                If FLOGCPU > 100 Then FLOGCPU = 100

            Case 1
                srunfrm2_Form.Text = "Simulator Running  -  ZAAP CP Display"
                FPCPU = 100 * zfcputot / (zncpu * FTIME)
                If FPCPU > 100 Then FPCPU = 100

                FMPCPU = 100 * zfcputotm / (zncpu * FTIME)
                If FMPCPU > 100 Then FMPCPU = 100

                FLOGCPU = FMPCPU * zncpu / zNLCPU1
                If FLOGCPU > 100 Then FLOGCPU = 100

            Case 2
                srunfrm2_Form.Text = "Simulator Running  -  ZIIP CP Display"
                FPCPU = 100 * ifcputot / (incpu * FTIME)
                If FPCPU > 100 Then FPCPU = 100

                FMPCPU = 100 * ifcputotm / (incpu * FTIME)
                If FMPCPU > 100 Then FMPCPU = 100

                ' Only the zIIP branch checks its logical count, and it shows 0 when that count is
                ' not positive.
                If iNLCPU1 > 0 Then
                    FLOGCPU = FMPCPU * incpu / iNLCPU1
                Else
                    FLOGCPU = 0
                End If
                If FLOGCPU > 100 Then FLOGCPU = 100
        End Select


        srunfrm2_Form.physicalCPU.Text = VB6.Format(FPCPU, f62)
        srunfrm2_Form.modelLCPU.Text = VB6.Format(FLOGCPU, f62)
        srunfrm2_Form.modelPCPU.Text = VB6.Format(FMPCPU, f62)

        Dim j As Integer
        Dim pcpb As Integer
        j = 1
        ' Rows run from workload 1 through nas, so after the clear below, workload no lands at
        ' grid row no - 1.
        pcpb = nas

        ' Clearing and refilling on each call keeps the grid equal to the current totals, and the
        ' font and colours are reapplied each time.
        srunfrm2_Form.grid.Rows.Clear()
        Dim cs1 As Font
        Dim cs2 As DataGridViewCellStyle
        cs1 = srunfrm2_Form.grid.Font
        cs1 = New Font(cs1.FontFamily, 10, FontStyle.Regular)
        srunfrm2_Form.grid.DefaultCellStyle.Font = cs1
        srunfrm2_Form.grid.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        srunfrm2_Form.grid.ColumnHeadersDefaultCellStyle.Font = cs1
        ' While calibrating, rows default to red, and uncalibrated workloads are marked for blue.
        ' The run window is reused, so other runs set the plain colour back.
        If cswi <> 0 Then
            srunfrm2_Form.grid.DefaultCellStyle.ForeColor = Color.Red
        Else
            srunfrm2_Form.grid.DefaultCellStyle.ForeColor = SystemColors.ControlText
        End If
        ' cs2 overrides the red default for rows flagged by ich.
        cs2 = New DataGridViewCellStyle
        cs2.ForeColor = Color.Blue
        Dim ich As Boolean

        Dim no As Integer

        For no = j To pcpb
            ich = False

            ' When not calibrating, ich stays False; otherwise it reads the calibration switch
            ' array for the displayed class (calibsw, zcalibsw or icalibsw), and a 0 entry marks
            ' the row.
            If cswi = 0 Then GoTo L3949

            If zoutsw = 1 Then GoTo L20398
            If zoutsw = 2 Then GoTo L20401

            'new code
            If calibsw(no) = 0 Then
                ich = True
            Else
                ich = False
            End If
            GoTo L3949

L20398:

            'new code
            If zcalibsw(no) = 0 Then
                ich = True
            Else
                ich = False
            End If
            GoTo L3949

L20401:

            'new code
            If icalibsw(no) = 0 Then
                ich = True
            Else
                ich = False
            End If

L3949:

            ' Must come before the cells are built, since it refreshes ff2 to ff9 for this
            ' workload.
            Sprform_PRSUB(no)

            ' Columns are number, name, ff2, class utilization percent, ff4, class CPU per
            ' transaction, queued count, then either queue length and response or the elongation
            ' label and factor.
            Dim data() As String = New String(9) {}
            data(0) = VB6.Format(no, F2) ' cpu
            data(1) = wkl(no)
            data(2) = VB6.Format(ff2, f6)
            Select Case zoutsw
                Case 0
                    data(3) = VB6.Format(ff3, f62) ' c4; avg util by processor
                    data(5) = VB6.Format(ff5, f64) ' c6; avg tran cpu
                    Exit Select
                Case 1
                    data(3) = VB6.Format(ff3z, f62) ' c4; avg util by processor
                    data(5) = VB6.Format(ff5z, f64) ' c6; avg tran cpu
                    Exit Select
                Case 2
                    data(3) = VB6.Format(ff3i, f62) ' c4; avg util by processor
                    data(5) = VB6.Format(ff5i, f64) ' c6; avg tran cpu
                    Exit Select
            End Select
            data(4) = VB6.Format(ff4, f6) ' c5; avg in cpu q

            ' Shows one less than NQTOT, never below zero: NQTOT 3 shows 2, while 0 or 1 show 0.
            If NQTOT(no) > 1 Then
                data(6) = VB6.Format(NQTOT(no) - 1, f6)
            Else
                data(6) = VB6.Format(0, f6)
            End If

            ' For "B" workloads PRSUB sets ff9 and the response columns are replaced; for other
            ' types ff9 may still hold an earlier workload's value and is not shown.
            If MS(no) = "B" Then
                data(7) = "Elongation="
                data(8) = VB6.Format(ff9, f63)
            Else
                If ff6 > 999 Then
                    data(7) = VB6.Format(ff6, f6)    ' forcing int?? response msgl????????????????
                Else
                    data(7) = VB6.Format(ff6, f62)
                End If

                data(8) = VB6.Format(ff7, f63)
            End If ' code has bug: if blds =b then get rrtm etc; fixed 1/21.04

            srunfrm2_Form.grid.Rows.Add(data)
            If ich = True Then
                ' Row index no - 1 matches the row just added because rows were cleared and added
                ' in workload order.
                srunfrm2_Form.grid.Rows(no - 1).DefaultCellStyle = cs2
            End If

        Next no
        ' Set after filling so the name column reads left-aligned while the numbers stay
        ' right-aligned.
        srunfrm2_Form.grid.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        ' grsw 0 leaves both graphs untouched.
        Select Case grsw
            Case 0

            Case 1
                sprform_sprgraph()
            Case 2
                sprform_sprgr2()
        End Select
    End Sub
    ''' <summary>
    ''' Stacks one bar per workload from the bottom of the graph, each bar's height being that
    ''' workload's share of the class's total processor capacity, then adds an fshro-based bar and a
    ''' final pcolorw bar up to full scale.
    ''' </summary>
    Private Sub sprform_sprgr2()

        Dim YTOP As Double
        Dim YL As Double
        Dim YHNT As Double
        Dim YFULL As Double
        Select Case zoutsw
            Case 0
                sgrapho2.Text = "Processor Utilization Tracking Screen - General Purpose CP Display"
            Case 1
                sgrapho2.Text = "Processor Utilization Tracking Screen - ZAAP CP Display"
            Case 2
                sgrapho2.Text = "Processor Utilization Tracking Screen - ZIIP CP Display" ' was sys/370 display?
        End Select

        ' Graph bounds are in pixels, scaled by linxa and linya, as sgrapho2's Load places them.
        g2x1 = 140 * linxa
        g2x2 = 540 * linxa
        g2y1 = 50 * linya
        g2y2 = 650 * linya

        Dim ytotal As Double
        Dim hnth As Double

        Select Case zoutsw
            Case 0
                ytotal = g2y2 - (g2y2 - g2y1) * (NLCPU(1) / NCPU)

            Case 1
                ytotal = g2y2 - (g2y2 - g2y1) * (zNLCPU(1) / zncpu)

            Case 2
                ytotal = g2y2 - (g2y2 - g2y1) * (iNLCPU(1) / incpu)
        End Select

        ' GCPU reuses FPCPU as Sprform set it for the displayed class just before calling here.
        sgrapho2.getime.Text = VB6.Format(FTIME * FINTER, f82)
        sgrapho2.GCPU.Text = VB6.Format(FPCPU, f62)
        Dim jb As Double
        jb = 0

        hnth = g2y2
        ' Pixel height of the full scale, counted inclusively.
        YFULL = g2y2 - g2y1 + 1
        Dim no As Integer

        For no = 1 To nas
            Sprform_PRSUB(no)

            Select Case zoutsw
                Case 0
                    ' ff3 is a percent of one processor, so dividing by 100 times the processor
                    ' count gives a fraction of capacity, and adding jb makes it cumulative.
                    YL = ff3 / (100 * NCPU) + jb
                Case 1
                    YL = ff3z / (100 * zncpu) + jb
                Case 2
                    YL = ff3i / (100 * incpu) + jb
            End Select


            ' Worked example with linya 1: YFULL is 601, and a first workload with ff3 60 on 2
            ' processors gives YL 0.3, YTOP 650 - 180.3 = 469.7 and height 650 - 469.7 + 1 =
            ' 181.3.
            YTOP = g2y2 - YL * YFULL

            ' Clamping holds an overfull stack at the top edge of the graph.
            If YTOP < g2y1 Then YTOP = g2y1

            YHNT = hnth - YTOP + 1

            sgrapho2.pcolor((no - 1)).Top = YTOP
            sgrapho2.pcolor((no - 1)).Height = YHNT

            ' The next bar's bottom edge is set from this bar's top, so the bars touch.
            jb = YL
            hnth = YTOP + 1

        Next no

        ' If the workloads already reach the top, the fshro and pcolorw bars are left as they
        ' were.
        If YTOP = g2y1 Then GoTo L8931

        Select Case zoutsw
            Case 0
                ' Adds the fshro share for the displayed class on top of the workload stack.
                YL = fshro + jb
            Case 1
                YL = zfshro + jb
            Case 2
                YL = ifshro + jb
        End Select

        YTOP = g2y2 - YL * YFULL

        If YTOP < g2y1 Then YTOP = g2y1

        YHNT = hnth - YTOP + 1

        sgrapho2.pcoloro.Top = YTOP
        sgrapho2.pcoloro.Height = YHNT

        jb = YL
        hnth = YTOP + 1

        ' pcolorw fills the rest of the column up to YL 1, the top of the scale.
        YL = 1

        YTOP = g2y2 - YL * YFULL

        If YTOP < g2y1 Then YTOP = g2y1

        YHNT = hnth - YTOP + 1

        sgrapho2.pcolorw.Top = YTOP
        sgrapho2.pcolorw.Height = YHNT

L8931:
    End Sub
    ''' <summary>
    ''' Adds one segment per selected workload to a running trend plot on sgraphou and shows current
    ''' utilization of each processor class, counting the fshro shares as part of it.
    ''' </summary>
    Private Sub sprform_sprgraph()
        Dim resunt As Double
        ' output 1 throughput and utilization
        sgraphou.getime.Text = VB6.Format(FTIME * FINTER, f82)
        ' FLOGCPU and FPCPU serve as scratch here; the labels on the main form were filled
        ' before this runs.
        FLOGCPU = fcputot
        ' Busy fraction of NCPU processors over FTIME, plus fshro, as a percent capped at 100; the
        ' zAAP and zIIP figures follow the same form only when their switches are on, and
        ' otherwise show 0.
        FPCPU = 100 * (FLOGCPU / (NCPU * FTIME) + fshro)

        If FPCPU > 100 Then FPCPU = 100
        sgraphou.GCPU.Text = VB6.Format(FPCPU, f62)

        If zaapsw = 1 Then
            FLOGCPU = zfcputot
            FPCPU = 100 * (FLOGCPU / (zncpu * FTIME) + zfshro)

            If FPCPU > 100 Then FPCPU = 100
            sgraphou.ZCPU.Text = VB6.Format(FPCPU, f62)
        Else
            sgraphou.ZCPU.Text = VB6.Format(0, f62)
        End If


        If ziipsw = 1 Then
            FLOGCPU = ifcputot
            FPCPU = 100 * (FLOGCPU / (incpu * FTIME) + ifshro)

            If FPCPU > 100 Then FPCPU = 100
            sgraphou.ICPU.Text = VB6.Format(FPCPU, f62)
        Else
            sgraphou.ICPU.Text = VB6.Format(0, f62)
        End If


        Dim jcnt As Integer

        For jcnt = 1 To 4
            Dim no As Integer
            ' gsel holds up to four chosen workload numbers; a 0 slot is skipped and its last
            ' point is kept.
            no = gsel(jcnt)
            If no = 0 Then GoTo L262
            Sprform_PRSUB(no)
            ' "B" workloads plot ff3 divided by 100 times ftermx, their processor fraction per
            ' terminal; other types plot ff7, the average response.
            If MS(no) = "B" Then
                resunt = ff3 / (100 * ftermx(no))
            Else
                resunt = ff7
            End If

            sgraphou.gresp((jcnt - 1)).Text = VB6.Format(resunt, f82)

            ' Maps the value to a screen y above the fg1 baseline, scaled by fg2 / fscale.
            fgpy = fg1 - fg2 * resunt / fscale

            ' The workload's line runs from its last point to this one, in its legend colour.
            Using g As Graphics = sgraphou.CreateGraphics(), p As New Pen(ColorTranslator.FromOle(gcol(jcnt)))
                ' Drawn with CreateGraphics straight onto the window, from x fgpx at the previous
                ' y fgplast(jcnt) to one step gint to the right at the new y.
                g.DrawLine(p, CSng(fgpx), CSng(fgplast(jcnt)), CSng(fgpx + gint), CSng(fgpy))
            End Using

            fgplast(jcnt) = fgpy

L262:   Next jcnt

        ' Advancing after the loop gives all four workloads the same x step.
        fgpx = fgpx + gint

        ' Once x reaches gpend it goes back to 90 * linxa, so new segments start again at the
        ' left.
        If fgpx >= gpend Then GoTo L266
        GoTo L920
L266:   fgpx = 90 * linxa
L920:
    End Sub
    ''' <summary>
    ''' Computes display figures for workload i into shared fields: ff3, ff5 and ff6 use
    ''' general-purpose totals, the z and i variants use zAAP and zIIP ones, and ff9 is set only for
    ''' type "B".
    ''' </summary>
    Private Sub Sprform_PRSUB(ByRef i As Integer)

        ff2 = FXRTOT(i)

        ' For example, fcpuas 30 over FTIME 100 gives ff3 of 30 percent of one processor.
        ff3 = fcpuas(i) * 100 / FTIME
        ff4 = FPFTOT(i)
        ' Adding 1 to the transaction count keeps the division defined when none have completed;
        ' with ff3's example, FXRTOT 9 and FINTER 0.5 give 30 * 0.5 / 10 = 1.5.
        ff5 = fcpuas(i) * FINTER / (FXRTOT(i) + 1)
        ' Time-averaged queue length: the FQLEN sum over the FTIME intervals.
        ff6 = FQLEN(i) / FTIME
        ff3z = zfcpuas(i) * 100 / FTIME
        ff5z = zfcpuas(i) * FINTER / (FXRTOT(i) + 1)
        ff3i = ifcpuas(i) * 100 / FTIME
        ff5i = ifcpuas(i) * FINTER / (FXRTOT(i) + 1)
        ' check

        If FARRIV(i) <= 0 Then GoTo L898

        ' Both guards send ff7 to 0, for no arrivals or for nothing completed or queued, which
        ' would divide by zero.
        If FXRTOT(i) + NQTOT(i) = 0 Then GoTo L898

        ' The response sum, converted by FINTER, is averaged over finished plus queued
        ' transactions.
        ff7 = FRESPC(i) * FINTER / (FXRTOT(i) + NQTOT(i))
        GoTo L899

L898:
        ff7 = 0

L899:
        ' expected busy elongation factor

        If MS(i) = "B" Then

            ' The elongation time sums general-purpose processor work per terminal less FEINTER(i)
            ' times FTIME, weighted by adjfmips and FLOH; zAAP and zIIP terms are added only when
            ' that class is on and the workload has path and busy time there.
            Dim eltime As Double
            'mainframe
            eltime = adjfmips * FLOH * (fcpuas(i) / ftermx(i) - FEINTER(i) * FTIME)
            'zaap
            If zaapsw = 1 And zfpath(i) > 0 And zfcpuas(i) > 0 Then
                eltime = eltime + adjzfmips * zfloh * (zfcpuas(i) / ftermx(i))
            End If
            'ziip
            If ziipsw = 1 And ifpath(i) > 0 And ifcpuas(i) > 0 Then
                eltime = eltime + adjifmips * ifloh * (ifcpuas(i) / ftermx(i))
            End If

            ' A zero eltime yields 0 rather than dividing; otherwise ff9 is FTIME as a percent of
            ' eltime.
            If eltime = 0 Then
                ff9 = 0
            Else
                ff9 = FTIME * 100 / (eltime)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills up to twenty form rows with workloads startw onward and hides the rest; the button
    ''' shows Next on the first page and Back otherwise.
    ''' </summary>
    Public Sub sfillzwrk(ByRef startw As Integer)
        Dim rw As Integer
        Dim i As Integer
        i = startw - 1
        For rw = 1 To 20
            ' Row rw shows workload startw + rw - 1.
            i = i + 1
            'base 1 subscript
            If i > nas Then GoTo L406
            zworkl_Form.wklnum(rw - 1).Text = VB6.Format(i, F2)
            zworkl_Form.wklname(rw - 1).Text = (spcfix(wkl(i)))
            zworkl_Form.plnth(rw - 1).Text = VB6.Format(zfpath(i), "####0.000000")
            zworkl_Form.arriv(rw - 1).Text = VB6.Format(FARRIV(i), f72)
            zworkl_Form.iorate(rw - 1).Text = VB6.Format(FIOR(i), F61)
            ' type "S" has decimal according to adsp
            If MS(i) = "B" Then
                zworkl_Form.numterm(rw - 1).Text = VB6.Format(ftermx(i), "####.00")
            Else
                zworkl_Form.numterm(rw - 1).Text = VB6.Format(ftermx(i), f5)
            End If
            zworkl_Form.type(rw - 1).Text = (spcfix(MS(i)))
            zworkl_Form.wklnum(rw - 1).Visible = True
            zworkl_Form.wklname(rw - 1).Visible = True
            zworkl_Form.plnth(rw - 1).Visible = True
            zworkl_Form.arriv(rw - 1).Visible = True
            zworkl_Form.iorate(rw - 1).Visible = True
            zworkl_Form.numterm(rw - 1).Visible = True
            zworkl_Form.type(rw - 1).Visible = True

        Next rw
        GoTo L408
L406:
        ' Reached only when the workloads run out, and starts at the row where they ran out,
        ' hiding it and every row below.
        For rw = rw To 20
            zworkl_Form.wklnum(rw - 1).Visible = False
            zworkl_Form.wklname(rw - 1).Visible = False
            zworkl_Form.plnth(rw - 1).Visible = False
            zworkl_Form.arriv(rw - 1).Visible = False
            zworkl_Form.iorate(rw - 1).Visible = False
            zworkl_Form.numterm(rw - 1).Visible = False
            zworkl_Form.type(rw - 1).Visible = False

        Next rw

L408:
        ' All workloads fit on one page, so there is no paging button.
        If nas < 21 Then
            zworkl_Form.Next_Renamed.Visible = False
            GoTo L409
        End If
        If startw = 1 Then
            If nas < 21 Then
                zworkl_Form.Next_Renamed.Visible = False
                Exit Sub
            End If

            ' Places the button just under row 20 by adding that row's height to its top,
            ' converting through twips and back to pixels.
            zworkl_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(zworkl_Form.wklname(19).Top) + VB6.PixelsToTwipsY(zworkl_Form.wklname(19).Height))
            zworkl_Form.Next_Renamed.Text = "Next"
            zworkl_Form.Next_Renamed.Visible = True
            Exit Sub
        End If
        zworkl_Form.Next_Renamed.Text = "Back"
        ' Puts Back just under the last filled row; for example, nas 25 with startw 21 fills rows
        ' 0 to 4, and nas - 21 is 4.
        zworkl_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(zworkl_Form.wklname(nas - 21).Top) + VB6.PixelsToTwipsY(zworkl_Form.wklname(nas - 21).Height))
        zworkl_Form.Next_Renamed.Visible = True
L409:
    End Sub
End Module
