' Converts a CMF CPU utilization report into comma-separated files, one for each processor class.
' General CPs go to channel 2, zAAP (or ICF when j is 1) to 3, zIIP to 4, IFL to 5 and ICF to 6.
' extrcmlp reads the input twice. The first pass finds the column offset, the physical processor
' counts and the partitions of each type, and lets the user choose shared partitions in lparsel
' dialogs; the second pass writes one row per interval. Every read goes through extrcmlp_READLINE,
' after which lin, sysid, tim and dat hold the current line and its context, and which ends the
' run at end of input. The passes share module-level arrays and switches such as lpname, offset
' and shrsw, so the first pass must finish before the second begins.
Option Strict Off
Option Explicit On
Partial Module Extractm

    ''' <summary>
    ''' The sub leaves through Exit Sub when a report section is missing, a dialog is cancelled or
    ''' extrcmlp_READLINE reports the end of input, and each of these paths closes the files before
    ''' leaving.
    ''' </summary>
    Public Sub extrcmlp()
        ' Process CMF CPU utilization Reports 
        Static fp(60) As Double

        Dim j As Integer
        Dim id As Integer
        Dim pnlp As String
        Dim prevdat As String
        Dim curtim As String
        Dim msglev As Integer
        Dim fr As Integer
        ' icur is passed to extrcmlp_READLINE as found. imx, igcur, igmx, izcur and izmx are
        ' passed as the general CP, zAAP, zIIP, IFL and ICF counts that it shows when the input
        ' ends.
        Dim icur As Integer
        Dim imx As Integer
        Dim igcur As Integer
        Dim igmx As Integer
        Dim izcur As Integer
        Dim izmx As Integer
        Dim numms As Integer
        Dim numgms As Integer
        Dim lpc As Integer

        Dim cpq As Double
        Dim cpui As Double
        Dim is2 As Integer
        Dim dedn As Integer
        Dim dedntyp As Integer
        Dim flaslp As Integer
        Dim cflaslp As Integer
        Dim ilaslp As Integer
        Dim lpprot As String
        Dim sp As String
        Dim cma As String
        Dim zcfshrtot As Double
        Dim tnumzcps As Integer
        Dim fzh As Double
        Dim zicfshrtot As Double
        Dim tnumicps As Double
        Dim fih As Double
        Dim dedizsw As Integer
        Dim frsttm As Integer
        Dim zfrsttm As Integer
        Dim ifrsttm As Integer
        Dim dedtprnt As Integer
        Dim zcfdedprt As Integer
        Dim dedizprtn As Integer
        Dim izdedprt As Integer
        Dim cfdedprt As Integer
        Dim zcfdedsq As Double
        Dim icfdedsq As Double
        Dim zlpar As lparsel
        Dim ilpar As lparsel
        ' shrtot sums the logical CPs of dedicated CP partitions, and nums is the physical CP
        ' count from the PHYSICAL line. Together they give the pool factor fh.
        Dim nums, shrtot As Integer
        Dim fh, dedtsq As Double


        curtim = ""
        prevdat = ""
        icur = 0
        imx = 0
        igcur = 0
        igmx = 0
        izcur = 0
        izmx = 0
        msglev = 11


        ' Only the FileOpen calls are routed to fileError. lpprot is set before each open so the
        ' message names the file that failed.
        On Error GoTo fileError

        lpprot = rmfout1f
        FileOpen(2, rmfout1f, OpenMode.Output)
        lpprot = rmfout2f
        FileOpen(3, rmfout2f, OpenMode.Output)
        lpprot = rmfout3f
        FileOpen(4, rmfout3f, OpenMode.Output)
        lpprot = rmfout4f
        FileOpen(5, rmfout4f, OpenMode.Output)
        lpprot = rmfout5f
        FileOpen(6, rmfout5f, OpenMode.Output)


        lpprot = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0
        ' The list counters start at 1 because the arrays are filled from index 1 and each counter
        ' points one past the last stored entry, so numlps - 1 is the number of partitions stored.
        numlps = 1
        znumlps = 1
        inumlps = 1
        shrtot = 0
        dedsw = 0
        shrsw = 1
        dedn = 0
        dedntyp = 0
        zshrsw = 1
        dedizsw = 0
        ilaslp = 0
        ishrsw = 1
        frsttm = 0
        zfrsttm = 0
        ifrsttm = 0


        ' find report type
        ' -----------------

        Do
            ' Reaching the end of input here closes every channel, including the five output files
            ' just created, and abandons the run.
            If EOF(1) = True Then
                MsgBox("Couldn't Find CMF REPORT", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                msglev = 0
                Exit Sub
            End If

            lin = LineInput(1)
            ' The SYSTEM ID literal may sit at column 105 or 106. The offset found here is added
            ' to every later column position so both layouts are read alike. This scan calls
            ' LineInput directly, not the wrapper.
            If Mid(lin, 105, 9) = "SYSTEM ID" Then
                offset = 0
                sysid = Mid(lin, 116, 4)
                Exit Do
            ElseIf Mid(lin, 106, 9) = "SYSTEM ID" Then
                offset = 1
                sysid = Mid(lin, 117, 4)
                Exit Do
            End If
        Loop

        ' lpar report
        ' -----------
        Do
            If EOF(1) = True Then
                MsgBox("Couldn't Find PARTITION DATA REPORT", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                msglev = 0
                Exit Sub
            End If

            ' fr is passed by reference, so it is set back to 1 before every call and each call
            ' asks for one line.
            fr = 1
            ' A result of 1 means the input ended and extrcmlp_READLINE has already closed the
            ' files and reported, so the sub only has to leave.
            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                Exit Sub
            End If

            ' When the sysid filter is on, partition sections of other systems are passed over.
            ' The first matching PARTITION DATA header moves on to the physical processor counts.
            If (Mid(lin, 56 + offset, 14) = "PARTITION DATA") Then
                If sysidsw = 1 Then
                    If sysid <> sysidfilt Then
                        GoTo db1
                    End If
                End If
                GoTo db2

            ElseIf (Mid(lin, 55 + offset, 14) = "PARTITION DATA") Then
                If sysidsw = 1 Then
                    If sysid <> sysidfilt Then
                        GoTo db1
                    End If
                End If
                GoTo db2
            End If
db1:
        Loop

        ' physical processors 
        ' --------------------

db2:
        Do
            If EOF(1) = True Then
                MsgBox("Couldn't Find PHYSICAL PROCESSOR LITERAL", MsgBoxStyle.OkOnly, "ERROR")
                FileClose()
                msglev = 0
                Exit Sub
            End If

            fr = 1
            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                Exit Sub
            End If


            ' Three layouts of the PHYSICAL line are recognized. j ends as 0 when only a CP type
            ' line is read, 1 after an ICF line or the parenthesis form, and 2 for the layouts
            ' without type lines or after a zAAP, zIIP or IFL line. It follows the last type line
            ' read, so an ICF line after a zAAP line sets it back to 1.
            If (Mid(lin, 27 + offset, 8) = "PHYSICAL") Then
                ' Mid positions are 1-based, so with offset 1 this layout's total is read from
                ' columns 61 and 62.
                nums = Val(Mid(lin, 60 + offset, 2))
                j = 2
                Exit Do
            ElseIf (Mid(lin, 25 + offset, 8) = "PHYSICAL") Then
                nums = Val(Mid(lin, 51 + offset, 2))

                ' A "(" right after the total means the general CP count and one further count sit
                ' on this same line, at 55 and 62 plus offset. The further count becomes the pool
                ' size behind fzh.
                If Mid(lin, 54 + offset, 1) = "(" Then
                    numms = Val(Mid(lin, 55 + offset, 2))
                    numgms = Val(Mid(lin, 62 + offset, 2))
                    j = 1
                    ' imx and igcur feed only the processor summary shown at end of input.
                    imx = numms
                    igcur = numgms
                    tnumzcps = numgms
                    zcfshrtot = numgms
                    Exit Do
                End If

                ' Without the parenthesis, the general CP count is on the next line. Each line
                ' after it names one processor type at column 34 with its count at 51, both plus
                ' offset.
                fr = 1
                If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                    Exit Sub
                End If

                numms = Val(Mid(lin, 51 + offset, 2))


                Do
                    fr = 1
                    If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                        Exit Sub
                    End If
                    ' A blank or short line ends the type list. Mid on a short line returns only
                    ' what is there, so testing both sides of the Or raises no error. izmx is set
                    ' only here.
                    If (lin.Length < 34 + offset + 4) Or (Mid(lin, 34 + offset, 4) = "    ") Then
                        imx = numms
                        izmx = numgms
                        GoTo db21
                    ElseIf Mid(lin, 34 + offset, 4) = "ICF " Then
                        j = 1
                        numgms = Val(Mid(lin, 51 + offset, 2))
                        tnumzcps = numgms
                        zcfshrtot = numgms
                    End If
                    If Mid(lin, 34 + offset, 4) = "ZAAP" Then
                        j = 2
                        igcur = Val(Mid(lin, 51 + offset, 2))
                        tnumzcps = igcur
                        zcfshrtot = igcur
                    End If
                    If Mid(lin, 34 + offset, 4) = "IFL " Then
                        j = 2
                        izcur = Val(Mid(lin, 51 + offset, 2))
                    End If
                    If Mid(lin, 34 + offset, 4) = "ZIIP" Then
                        j = 2
                        igmx = Val(Mid(lin, 51 + offset, 2))
                        tnumicps = igmx
                        zicfshrtot = igmx
                    End If
                Loop

            ElseIf (Mid(lin, 46 + offset, 8) = "PHYSICAL") Then
                ' This layout carries no per-type counts, so numgms is 0. j is 2, as the partition
                ' rows name their own types.
                nums = Val(Mid(lin, 70 + offset, 2))
                numgms = 0
                j = 2
                Exit Do
            End If
        Loop

db21:
        ' shared pool total
        ' -----------------

        shrtot = 0
        dedsw = 0
        shrsw = 1
        numlps = 1
        dedn = 0
        dedntyp = 0
        zshrsw = 1
        znumlps = 1
        dedizsw = 0
        ilaslp = 0
        ishrsw = 1
        inumlps = 1
        flaslp = 1
        cflaslp = 1
        ' is2 records whether the utilization column sits at 88 instead of 84 plus offset. It is
        ' decided when a % DISP heading is followed by a TOTAL line.
        is2 = 0
        Do
            If EOF(1) = True Then
                ' numlps starts at 1, so the end of input here ends the scan with whatever rows
                ' were gathered.
                If numlps > 0 Then
                    curtim = ""
                    prevdat = ""
                    Exit Do
                Else
                    MsgBox("Couldn't Find LPAR Data Information", MsgBoxStyle.OkOnly, "ERROR")
                    FileClose()
                    msglev = 0
                    Exit Sub
                End If
            End If

            fr = 1
            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                Exit Sub
            End If

            If sysidsw = 1 Then
                If sysid <> sysidfilt Then GoTo db3
            End If

            ' id stays 1 once a line containing " CPU UTILIZATION REPORT " has been met. From then
            ' on, the scan ends at a line whose tim differs from curtim or whose dat differs from
            ' prevdat.
            If InStr(lin, " CPU UTILIZATION REPORT ") > 0 Then id = 1

            If id = 1 Then
                ' curtim still holds the previous line's tim here, because it is updated only
                ' after this test. Both are cleared on exit so the second pass does not compare
                ' against values left from this scan.
                If curtim <> tim Or prevdat <> dat Then
                    curtim = ""
                    prevdat = ""
                    Exit Do
                End If
            End If

            curtim = tim

            ' skip lpar names with "TOTAL"
            If Mid(lin, 77 + offset, 5) = "TOTAL" Then GoTo db3
            If Mid(lin, 82 + offset, 5) = "TOTAL" Then GoTo db3
            ' After a % DISP heading the next line is read in its place, and a TOTAL at column 76
            ' marks the wider layout. That new line then falls through to the INA and ACT tests
            ' below instead of being skipped.
            If Mid(lin, 77 + offset, 6) = "% DISP" Then
                fr = 1
                If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                    Exit Sub
                End If

                If Mid(lin, 76 + offset, 5) = "TOTAL" Then
                    is2 = 1
                End If

            End If

            ' Inactive rows carry the type at 39 plus offset, one column left of active rows. They
            ' join the name lists so header columns and second-pass placeholders line up, but they
            ' get no DED or SHR type and add nothing to the dedicated sums.
            If Mid(lin, 12 + offset, 3) = "INA" Then
                If Mid(lin, 39 + offset, 4) = "CP  " Then
                    lpname(numlps) = Mid(lin, 1 + offset, 8)
                    ' fp is Double and Mid returns a String. Option Strict Off converts the
                    ' two-character count implicitly, so " 4" is stored as 4.
                    fp(numlps) = Mid(lin, 36 + offset, 2)
                    numlps = numlps + 1
                Else
                    ' With j = 1 only ICF rows feed the second list. Otherwise zAAP rows feed it,
                    ' zIIP rows feed the third list, and ICF and IFL rows feed the name-only lists
                    ' for channels 6 and 5.
                    If j = 1 Then
                        If Mid(lin, 39 + offset, 4) = "ICF " Then
                            zlpname(znumlps) = Mid(lin, 1 + offset, 8)
                            znumlcpu(znumlps) = Mid(lin, 36 + offset, 2)
                            znumlps = znumlps + 1
                        End If
                    ElseIf Mid(lin, 39 + offset, 4) = "ZAAP" Then
                        zlpname(znumlps) = Mid(lin, 1 + offset, 8)
                        znumlcpu(znumlps) = Mid(lin, 36 + offset, 2)
                        znumlps = znumlps + 1
                    ElseIf Mid(lin, 39 + offset, 4) = "ZIIP" Then
                        ilpname(inumlps) = Mid(lin, 1 + offset, 8)
                        inumlcpu(inumlps) = Mid(lin, 36 + offset, 2)
                        inumlps = inumlps + 1
                    ElseIf Mid(lin, 39 + offset, 4) = "ICF " Then
                        cflpname(cflaslp) = Mid(lin, 1 + offset, 8)
                        cflaslp = cflaslp + 1
                    ElseIf Mid(lin, 39 + offset, 4) = "IFL " Then
                        flpname(flaslp) = Mid(lin, 1 + offset, 8)
                        flaslp = flaslp + 1
                    End If
                End If
            ElseIf Mid(lin, 12 + offset, 3) = "ACT" Then ' real lpar

                If Mid(lin, 40 + offset, 4) = "CP  " Then
                    lpname(numlps) = Mid(lin, 1 + offset, 8)
                    fp(numlps) = Mid(lin, 36 + offset, 2)
                    ' A dedicated CP partition adds its logical CP count to shrtot and sets dedsw.
                    ' Two DED partitions with 2 and 1 CPs make shrtot 3.
                    If Mid(lin, 23 + offset, 3) = "DED" Then
                        lptype(numlps) = "DED"
                        shrtot = shrtot + Val(Mid(lin, 36 + offset, 2))
                        dedsw = 1
                    Else
                        lptype(numlps) = "SHR"
                        shrsw = 1
                    End If
                    numlps = numlps + 1
                Else
                    If j = 1 Then
                        If Mid(lin, 40 + offset, 4) = "ICF " Then
                            zlpname(znumlps) = Mid(lin, 1 + offset, 8)
                            znumlcpu(znumlps) = Mid(lin, 36 + offset, 2)
                            If Mid(lin, 23 + offset, 3) = "DED" Then
                                zlptype(znumlps) = "DED"
                                ' dedn sums the dedicated logical CPs of the second list. It is
                                ' taken from tnumzcps as the dialog's shared pool and from
                                ' zcfshrtot in fzh.
                                dedn = dedn + Val(Mid(lin, 36 + offset, 2))
                                dedntyp = 1
                            Else
                                zlptype(znumlps) = "SHR"
                                zshrsw = 1
                            End If
                            znumlps = znumlps + 1
                        End If
                    Else
                        If Mid(lin, 40 + offset, 4) = "ZAAP" Then
                            zlpname(znumlps) = Mid(lin, 1 + offset, 8)
                            znumlcpu(znumlps) = Mid(lin, 36 + offset, 2)
                            If Mid(lin, 23 + offset, 3) = "DED" Then
                                zlptype(znumlps) = "DED"
                                dedn = dedn + Val(Mid(lin, 36 + offset, 2))
                                dedntyp = 1
                            Else
                                zlptype(znumlps) = "SHR"
                                zshrsw = 1
                            End If
                            znumlps = znumlps + 1
                        ElseIf Mid(lin, 40 + offset, 4) = "ZIIP" Then
                            ilpname(inumlps) = Mid(lin, 1 + offset, 8)
                            inumlcpu(inumlps) = Mid(lin, 36 + offset, 2)
                            If Mid(lin, 23 + offset, 3) = "DED" Then
                                ilptype(inumlps) = "DED"
                                ' dedizsw sums the dedicated zIIP logical CPs. ilaslp = 1 marks
                                ' that the zIIP dialog must be shown.
                                dedizsw = dedizsw + Val(Mid(lin, 36 + offset, 2))
                                ilaslp = 1
                            Else
                                ilptype(inumlps) = "SHR"
                                ishrsw = 1
                            End If
                            inumlps = inumlps + 1
                        ElseIf Mid(lin, 40 + offset, 4) = "ICF " Then
                            ' ICF rows with j other than 1, and IFL rows, keep only their names,
                            ' because the second pass writes their values unscaled.
                            cflpname(cflaslp) = Mid(lin, 1 + offset, 8)
                            cflaslp = cflaslp + 1
                        ElseIf Mid(lin, 40 + offset, 4) = "IFL " Then
                            flpname(flaslp) = Mid(lin, 1 + offset, 8)
                            flaslp = flaslp + 1
                        End If
                    End If
                End If
            Else
            End If
db3:
        Loop

        ' The CP dialog appears only when some CP partition is dedicated. It takes its inputs from
        ' the lparsel properties and the globals shrpool and lpseltyp, and hands back lpcancel,
        ' xshrsw and xlpselect.
        If dedsw = 1 Then
            zlpar = New lparsel
            zlpar.sizeIt()
            zlpar.lpname = lpname
            zlpar.lcp = fp
            zlpar.dedshr = lptype
            ' numlps points one past the last stored row, so the dialog receives numlps - 1
            ' partitions.
            zlpar.noLpar = numlps - 1
            ' The physical CPs left for sharing. With 10 physical CPs and 3 dedicated, the pool is
            ' 7.
            shrpool = nums - shrtot
            lpseltyp = "General "
            zlpar.ShowDialog()
            If lpcancel = 1 Then
                FileClose()
                Exit Sub
            Else
                ' shrsw from the dialog decides whether channel 2 gets one column per partition
                ' (1) or only the totals from MVS CPU lines (0).
                shrsw = xshrsw
                lpselect = xlpselect
            End If
        End If

        ' fh scales shared utilization from the whole machine to the shared pool. With nums 10 and
        ' shrtot 2, fh is 10/8 = 1.25, so 40 becomes 50. When every CP is dedicated, fh is 1,
        ' which avoids dividing by zero. When dedsw is 0, shrtot is 0, so fh is also 1.
        If nums = shrtot Then
            fh = 1
        Else
            fh = nums / (nums - shrtot)
        End If

        ' select shared lpars - zaap - shared pool total
        ' -------------------

        If dedntyp = 1 Then

            ' Shown when a zAAP (or ICF with j = 1) partition is dedicated. The shared pool is
            ' tnumzcps minus dedn, so 4 - 1 = 3.
            zlpar = New lparsel
            zlpar.sizeIt()
            zlpar.lpname = zlpname
            zlpar.lcp = znumlcpu
            zlpar.dedshr = zlptype
            zlpar.noLpar = znumlps - 1
            shrpool = tnumzcps - dedn
            lpseltyp = "zAAP "
            zlpar.cpuType = "For zAAP CPs"
            zlpar.ShowDialog()

            If lpcancel = 1 Then
                FileClose()
                Exit Sub
            Else
                zshrsw = xshrsw
                zlpselect = xlpselect
            End If

            If tnumzcps = dedn Then
                fzh = 1
            Else
                fzh = zcfshrtot / (zcfshrtot - dedn)
            End If
        End If

        ' fzh is computed again without the condition so it has a value even when no dialog was
        ' shown. tnumzcps and zcfshrtot always receive the same count, so the guard also protects
        ' the division. With 4 and dedn 1, fzh is 4/3, about 1.33; with no dedicated rows, it is
        ' 1.
        If tnumzcps = dedn Then
            fzh = 1
        Else
            fzh = zcfshrtot / (zcfshrtot - dedn)
        End If

        ' select shared lpars - ziip - shared pool total
        ' -------------------

        If ilaslp = 1 Then

            ' Same dialog for zIIP partitions, with the pool taken as tnumicps minus dedizsw.
            ilpar = New lparsel
            ilpar.sizeIt()
            ilpar.lpname = ilpname
            ilpar.lcp = inumlcpu
            ilpar.dedshr = ilptype
            ilpar.noLpar = inumlps - 1
            shrpool = tnumicps - dedizsw
            lpseltyp = "zIIP "
            ilpar.cpuType = "For zIIP CPs"
            ilpar.ShowDialog()
            If lpcancel = 1 Then
                FileClose()
                Exit Sub
            Else
                ishrsw = xshrsw
                ilpselect = xlpselect
            End If

            If tnumicps = dedizsw Then
                fih = 1
            Else
                fih = zicfshrtot / (zicfshrtot - dedizsw)
            End If
        End If

        ' With 3 zIIPs and 1 dedicated, fih is 3/2 = 1.5. When no ZIIP line was read, both counts
        ' are 0 and fih is 1.
        If tnumicps = dedizsw Then
            fih = 1
        Else
            fih = zicfshrtot / (zicfshrtot - dedizsw)
        End If

        pnlp = ""


        ' close the file and open for extraction
        ' --------------------------------------
        FileClose(1)
        ' The input is reopened so the second pass starts from the top. It uses the lists, offset,
        ' switches and factors left by the first pass.
        lpprot = rmfinfn
        FileOpen(1, rmfinfn, OpenMode.Input)
        On Error GoTo 0

        ' print column headers
        ' --------------------
        sp = "" & """"
        ' sp is a single double-quote character, so every text field is written quoted, with cma
        ' between fields.
        cma = ","

        ' With frsttm = 1 the header has one CPU (%) column. Otherwise it lists Sysid, Date and
        ' Time, then each partition name when shrsw is 1, and ends with Total. This matches the
        ' order in which the second pass writes values.
        If frsttm = 1 Then

            PrintLine(2, sp & "Sysid" & sp & cma _
                               & sp & "Date" & sp & cma _
                               & sp & "Time" & sp & cma _
                               & sp & "CPU (%)" & sp)

        Else
            Print(2, sp & "Sysid" & sp & cma _
                                  & sp & "Date" & sp & cma _
                                  & sp & "Time" & sp & cma)

            If shrsw = 1 Then
                For lpc = 1 To numlps - 1
                    ' Print leaves the line open and PrintLine ends it, so all names fall on one
                    ' CSV row.
                    Print(2, sp & lpname(lpc) & sp & cma)
                Next

                PrintLine(2, sp & "Total" & sp)
            Else
                PrintLine(2, sp & "Total" & sp)
            End If
        End If

        ' WriteLine quotes its argument, adding a row that holds a quoted blank under the header.
        WriteLine(2, " ")
        ' Clearing shrtot here does not change fh, which was already computed from it.
        shrtot = 0

        ' Channel 3 gets a header only when the first pass listed a zAAP (or ICF with j = 1)
        ' partition. The second pass writes rows to it under the same znumlps > 1 test.
        If znumlps = 1 Then GoTo db5

        If zfrsttm = 1 Then

            PrintLine(3, sp & "Sysid" & sp & cma _
                               & sp & "Date" & sp & cma _
                               & sp & "Time" & sp & cma _
                               & sp & "CPU (%)" & sp)

        Else
            Print(3, sp & "Sysid" & sp & cma _
                                  & sp & "Date" & sp & cma _
                                  & sp & "Time" & sp & cma)

            If zshrsw = 1 Then
                For lpc = 1 To znumlps - 1
                    Print(3, sp & zlpname(lpc) & sp & cma)
                Next

                PrintLine(3, sp & "Total" & sp)
            Else
                PrintLine(3, sp & "Total" & sp)
            End If
        End If

        WriteLine(3, " ")


db5:

        ' Channel 4 gets a header only when zIIP partitions were listed, matching the inumlps > 1
        ' tests in the second pass.
        If inumlps = 1 Then GoTo db51

        If ifrsttm = 1 Then

            PrintLine(4, sp & "Sysid" & sp & cma _
                               & sp & "Date" & sp & cma _
                               & sp & "Time" & sp & cma _
                               & sp & "CPU (%)" & sp)

        Else
            Print(4, sp & "Sysid" & sp & cma _
                                  & sp & "Date" & sp & cma _
                                  & sp & "Time" & sp & cma)

            If ishrsw = 1 Then
                For lpc = 1 To inumlps - 1
                    Print(4, sp & ilpname(lpc) & sp & cma)
                Next

                PrintLine(4, sp & "Total" & sp)
            Else
                PrintLine(4, sp & "Total" & sp)
            End If
        End If


        WriteLine(4, " ")


db51:
        ' The IFL and ICF files have one header form and no blank row under it. They are written
        ' only when their name lists are not empty.
        If flaslp = 1 Then GoTo db52

        Print(5, sp & "Sysid" & sp & cma _
                           & sp & "Date" & sp & cma _
                           & sp & "Time" & sp & cma)

        For lpc = 1 To flaslp - 1
            Print(5, sp & flpname(lpc) & sp & cma)
        Next

        PrintLine(5, sp & "Total" & sp)

db52:
        If cflaslp = 1 Then GoTo db529

        Print(6, sp & "Sysid" & sp & cma _
                           & sp & "Date" & sp & cma _
                           & sp & "Time" & sp & cma)

        For lpc = 1 To cflaslp - 1
            Print(6, sp & cflpname(lpc) & sp & cma)
        Next

        PrintLine(6, sp & "Total" & sp)


db529:
        ' With shrsw 0 the CP file holds only the totals taken from MVS CPU lines. With shrsw 1,
        ' control goes to the per-partition pass at db6.
        shrtot = 0
        ' get data for shared lpar processor report - and print
        ' -----------------------------------------------------
        If shrsw = 1 Then GoTo db6


        ' This loop has no exit of its own. It ends when extrcmlp_READLINE reports the end of
        ' input.
        Do


            fr = 1
            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                Exit Sub
            End If

            If sysidsw = 1 Then
                If sysid <> sysidfilt Then GoTo db53
            End If


            ' Three layouts of the MVS CPU line are recognized, each with its own column for the
            ' CP value: 61, 56 or 62 plus offset.
            If ((Mid(lin, 2 + offset, 8) = "MVS  CPU")) And (Mid(lin, 35 + offset, 2) = "CP") Then
                If sysidsw = 1 Then
                    If sysid <> sysidfilt Then GoTo db53
                End If
                If timfiltsw = 1 Then
                    ' timact is minutes since midnight, so tim 14:30 gives 60 * 14 + 30 = 870. The
                    ' row is kept only if timact lies between tim1targ and tim2targ inclusive. The
                    ' minutes are a String added to a number, which Option Strict Off converts.
                    timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                    If timact < tim1targ Or timact > tim2targ Then GoTo db53
                End If

                Print(2, sp & sysid & sp & cma _
                                     & sp & dat & sp & cma _
                                     & sp & tim & sp & cma)
                PrintLine(2, Val(Mid(lin, 61 + offset, 5)))
                ' icur = 1 tells extrcmlp_READLINE that a row was written, so at end of input it
                ' shows the processor summary instead of the no-records message.
                icur = 1

            ElseIf ((Mid(lin, 11 + offset, 8) = "MVS  CPU")) Then
                If sysidsw = 1 Then
                    If sysid <> sysidfilt Then GoTo db53
                End If

                If timfiltsw = 1 Then
                    timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                    If timact < tim1targ Or timact > tim2targ Then GoTo db53
                End If

                Print(2, sp & sysid & sp & cma _
                                     & sp & dat & sp & cma _
                                     & sp & tim & sp & cma)
                PrintLine(2, Val(Mid(lin, 56 + offset, 5)))
                icur = 1

            ElseIf ((Mid(lin, 27 + offset, 8) = "MVS  CPU")) Then
                If sysidsw = 1 Then
                    If sysid <> sysidfilt Then GoTo db53
                End If

                If timfiltsw = 1 Then
                    timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                    If timact < tim1targ Or timact > tim2targ Then GoTo db53
                End If

                Print(2, sp & sysid & sp & cma _
                                     & sp & dat & sp & cma _
                                     & sp & tim & sp & cma)
                PrintLine(2, Val(Mid(lin, 62 + offset, 5)))
                icur = 1

                ' Of the three layouts, only this one carries zAAP and zIIP values, at 81 and 101
                ' plus offset. Each is written only when that type has partitions and its switch
                ' was left at 0 by its dialog.
                If znumlps > 1 Then
                    If zshrsw = 0 Then
                        Print(3, sp & sysid & sp & cma _
                                             & sp & dat & sp & cma _
                                             & sp & tim & sp & cma)

                        PrintLine(3, Val(Mid(lin, 81 + offset, 5)))
                    End If
                End If

                If inumlps > 1 Then
                    If ishrsw = 0 Then
                        Print(4, sp & sysid & sp & cma _
                                             & sp & dat & sp & cma _
                                             & sp & tim & sp & cma)

                        PrintLine(4, Val(Mid(lin, 101 + offset, 5)))
                    End If
                End If
            Else

            End If
db53:
        Loop

db6:
db63:
        ' Each PARTITION DATA header for the selected system either starts or continues an
        ' interval row. A header with the same tim and dat as the last one is a continuation page:
        ' the row is not restarted, and partition rows are read straight away at db7.
        Do
            fr = 1
            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                Exit Sub
            End If

            If sysidsw = 1 Then
                If sysid <> sysidfilt Then GoTo db63
            End If

            If ((Mid(lin, 56 + offset, 14) <> "PARTITION DATA") And _
                (Mid(lin, 55 + offset, 14) <> "PARTITION DATA")) Then GoTo db63

            If (tim = curtim) And (dat = prevdat) Then GoTo db7
            pnlp = ""
            curtim = tim
            prevdat = dat

            If timfiltsw = 1 Then
                timact = 60 * Val(Mid(tim, 1, 2)) + Mid(tim, 4, 2)
                If timact < tim1targ Or timact > tim2targ Then GoTo db63
            End If


            ' Per-interval state. The printed flags let each file's total be written only once per
            ' interval. The dedicated sums collect dedicated-row utilization to be taken off the
            ' TOTAL lines.
            dedtprnt = 0 : zcfdedprt = 0 : dedizprtn = 0 : izdedprt = 0 : cfdedprt = 0
            dedtsq = 0 : zcfdedsq = 0 : icfdedsq = 0
            icur = 1


            ' print date and time
            ' -------------------

            Print(2, sp & sysid & sp & cma _
                                 & sp & dat & sp & cma _
                                 & sp & tim & sp & cma)
            ' A file gets its row prefix only if it received a header, so every row lines up with
            ' its header.
            If znumlps > 1 Then
                Print(3, sp & sysid & sp & cma _
                                   & sp & dat & sp & cma _
                                   & sp & tim & sp & cma)
            End If

            If inumlps > 1 Then
                Print(4, sp & sysid & sp & cma _
                                   & sp & dat & sp & cma _
                                   & sp & tim & sp & cma)
            End If

            If flaslp > 1 Then
                Print(5, sp & sysid & sp & cma _
                                   & sp & dat & sp & cma _
                                   & sp & tim & sp & cma)
            End If

            If cflaslp > 1 Then
                Print(6, sp & sysid & sp & cma _
                                   & sp & dat & sp & cma _
                                   & sp & tim & sp & cma)
            End If


            pnlp = ""

db7:
            ' Rows are read until the next CPU UTILIZATION REPORT title, which returns to db63 to
            ' find the next partition header. Apart from the end of input, this loop has no other
            ' exit.
            Do

                fr = 1
                If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                    Exit Sub
                End If

                If Mid(lin, 57 + offset, 22) = "CPU UTILIZATION REPORT" Then
                    GoTo db63
                ElseIf Mid(lin, 58 + offset, 22) = "CPU UTILIZATION REPORT" Then
                    GoTo db63
                ElseIf (Mid(lin, 77 + offset, 5) = "TOTAL") Or _
                       (Mid(lin, 82 + offset, 5) = "TOTAL") Then

                    ' On a TOTAL line, pnlp still holds the type of the last partition row, which
                    ' decides the file the total belongs to. For CP, dedicated utilization is
                    ' removed before scaling: fh 1.25, total 60 and dedicated sum 20 give 1.25 *
                    ' 40 = 50. Results above 100 are capped.
                    If is2 = 0 Then cpui = Val(Mid(lin, 84 + offset, 6))
                    If is2 = 1 Then cpui = Val(Mid(lin, 88 + offset, 6))

                    If dedsw = 0 Then
                        cpq = cpui
                    Else
                        cpq = fh * (cpui - dedtsq)
                        If cpq > 100 Then cpq = 100
                    End If

                    ' zAAP (or ICF with j = 1) and zIIP totals use their own dedicated sums and
                    ' pool factors. IFL and ICF totals with j = 2 go out unscaled, like their rows.
                    If (pnlp = "IFL " Or pnlp = "ICF ") And j = 2 Then cpq = cpui
                    If (pnlp = "ZAAP" And j = 2) Or (pnlp = "ICF " And j = 1) Then
                        If dedntyp = 1 Then
                            cpq = fzh * (cpui - zcfdedsq)
                            If cpq > 100 Then cpq = 100
                        Else
                            cpq = cpui
                        End If
                    End If

                    If pnlp = "ZIIP" And j = 2 Then
                        If ilaslp = 1 Then
                            cpq = fih * (cpui - icfdedsq)
                            If cpq > 100 Then cpq = 100
                        Else
                            cpq = cpui
                        End If
                    End If

                    icur = 1


                    ' PrintLine ends that file's CSV row. The flag keeps a second TOTAL line of
                    ' the same type in the interval from ending the row again.
                    If pnlp = "CP  " Then
                        If dedtprnt = 0 Then
                            PrintLine(2, cpq)
                            dedtprnt = 1
                        End If
                    End If

                    If pnlp = "ICF " And j = 1 Then
                        If zcfdedprt = 0 Then
                            PrintLine(3, cpq)
                            zcfdedprt = 1
                        End If
                    End If

                    If pnlp = "ZAAP" And j = 2 Then
                        If zcfdedprt = 0 Then
                            PrintLine(3, cpq)
                            zcfdedprt = 1
                        End If
                    End If

                    If pnlp = "ZIIP" And j = 2 Then
                        If dedizprtn = 0 Then
                            PrintLine(4, cpq)
                            dedizprtn = 1
                        End If
                    End If

                    If pnlp = "IFL " And j = 2 Then
                        If izdedprt = 0 Then
                            PrintLine(5, cpq)
                            izdedprt = 1
                        End If
                    End If

                    If pnlp = "ICF " And j = 2 Then
                        If cfdedprt = 0 Then
                            PrintLine(6, cpq)
                            cfdedprt = 1
                        End If
                    End If

                    GoTo db8
                End If

                ' Inactive rows write 0 as a placeholder so each value stays under its partition's
                ' column. The IFL and ICF placeholders are written only when those files have
                ' headers.
                If Mid(lin, 12 + offset, 5) = "INACT" Then

                    pnlp = Mid(lin, 39 + offset, 4)
                    If pnlp = "CP  " Then
                        Print(2, 0 & cma)
                    End If
                    If pnlp = "ICF " And j = 1 Then
                        Print(3, 0 & cma)
                    End If
                    If pnlp = "ZAAP" And j = 2 Then
                        Print(3, 0 & cma)
                    End If
                    If pnlp = "ZIIP" And j = 2 Then
                        Print(4, 0 & cma)
                    End If
                    If pnlp = "IFL " And j = 2 Then
                        If flaslp > 1 Then
                            Print(5, 0 & cma)
                        End If
                    End If
                    If pnlp = "ICF " And j = 2 Then
                        If cflaslp > 1 Then
                            Print(6, 0 & cma)
                        End If
                    End If
                    GoTo db8
                End If

                ' Lines that are not active partition rows, such as headings, are skipped.
                If Mid(lin, 12 + offset, 3) <> "ACT" Then GoTo db8

                pnlp = Mid(lin, 40 + offset, 4)

                ' When the utilization column is blank, the value is on a following line, so up to
                ' two more lines are read. pnlp was already taken from the row itself.
                If Mid(lin, 23 + offset, 3) = "DED" Then
                    If Mid(lin, 84 + offset, 6) = "      " Then
                        fr = 1
                        If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                            Exit Sub
                        End If
                        If Mid(lin, 84 + offset, 6) = "      " Then
                            fr = 1
                            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                                Exit Sub
                            End If
                        End If
                    End If



                    If is2 = 0 Then cpui = Val(Mid(lin, 84 + offset, 6))
                    If is2 = 1 Then cpui = Val(Mid(lin, 88 + offset, 6))

                    ' Dedicated CP, zAAP and zIIP rows print 0 and add their utilization to the
                    ' interval's dedicated sum, which the TOTAL line subtracts. IFL and ICF (j =
                    ' 2) rows print the raw value.
                    If pnlp = "CP  " Then
                        Print(2, 0 & cma)
                        dedtsq = dedtsq + cpui
                    End If

                    If pnlp = "ICF " And j = 1 Then
                        Print(3, 0 & cma)
                        zcfdedsq = zcfdedsq + cpui
                    End If

                    If pnlp = "ZAAP" And j = 2 Then
                        Print(3, 0 & cma)
                        zcfdedsq = zcfdedsq + cpui
                    End If

                    If pnlp = "ZIIP" And j = 2 Then
                        Print(4, 0 & cma)
                        icfdedsq = icfdedsq + cpui
                    End If

                    If pnlp = "IFL " And j = 2 Then
                        Print(5, cpui & cma)
                    End If

                    If pnlp = "ICF " And j = 2 Then
                        Print(6, cpui & cma)
                    End If

                    icur = 1
                Else

                    If Mid(lin, 84 + offset, 6) = "      " Then
                        fr = 1
                        If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                            Exit Sub
                        End If
                        If Mid(lin, 84 + offset, 6) = "      " Then
                            fr = 1
                            If extrcmlp_READLINE(fr, icur, imx, igcur, igmx, izcur, izmx) = 1 Then
                                Exit Sub
                            End If
                        End If
                    End If

                    If is2 = 0 Then cpui = Val(Mid(lin, 84 + offset, 6))
                    If is2 = 1 Then cpui = Val(Mid(lin, 88 + offset, 6))


                    ' If dedsw is 0, shrtot was 0 when fh was computed, so fh is 1 and the else
                    ' branch only adds the cap at 100. The same fh scales shared rows bound for
                    ' channels 2 to 4, so fh 1.25 turns 30 into 37.5.
                    If (dedsw = 0) And (numgms = 0) Then
                        cpq = cpui
                    Else
                        cpq = fh * cpui
                        If cpq > 100 Then cpq = 100
                    End If

                    If pnlp = "CP  " Then
                        Print(2, cpq & cma)
                    End If

                    If pnlp = "ICF " And j = 1 Then
                        Print(3, cpq & cma)
                    End If

                    If pnlp = "ZAAP" And j = 2 Then
                        Print(3, cpq & cma)
                    End If

                    If pnlp = "ZIIP" And j = 2 Then
                        Print(4, cpq & cma)
                    End If

                    ' Shared IFL and ICF (j = 2) rows are written as read, without fh.
                    If pnlp = "IFL " And j = 2 Then
                        Print(5, cpui & cma)
                    End If

                    If pnlp = "ICF " And j = 2 Then
                        Print(6, cpui & cma)
                    End If

                    icur = 1
                End If

db8:
            Loop

        Loop

fileError:
        ' Reached from the FileOpen calls at the start. Resume fileExit clears the error, and then
        ' every channel is closed.
        MsgBox("Error while Opening " & lpprot & " - " & Err.Description, MsgBoxStyle.OkOnly, "ERROR")
        Resume fileExit
fileExit:
        On Error GoTo 0
        FileClose()
        msglev = 0

    End Sub

    ''' <summary>
    ''' Reads rnum lines of the CMF report as extrcmwg_READLINE does (system id, and date and time
    ''' from each ACTL line). At end of file it ends the extraction and returns 1: with found still
    ''' 0 nothing matched, otherwise all files are closed and the processor counts are shown.
    ''' </summary>
    Private Function extrcmlp_READLINE(ByRef rnum As Integer, ByRef found As Integer, ByRef gcps As Integer, ByRef zaaps As Integer, ByRef ziips As Integer, ByRef ifls As Integer, ByRef icfs As Integer) As Integer
        ' A nonzero result from extrcmwg_READLINE marks the end of input. Zero is passed back so
        ' the caller goes on with the new lin.
        If extrcmwg_READLINE(rnum) = 0 Then Return 0
        ' found is the caller's icur, which becomes 1 once any data row has been written.
        If found = 0 Then
            MsgBox("No records found that matched search criteria", MsgBoxStyle.OkOnly, "Error")
            FileClose()
            Return 1
        End If
        FileClose()
        lpnote_Form = New lpnote()
        lpnote_Form.sizeIt()
        ' The counts come from the caller's imx, igcur, igmx, izcur and izmx, filled from the
        ' physical processor section. Str puts a leading space before positive numbers, which Trim
        ' removes.
        lpnote_Form.gcps = Trim(Str(gcps))
        lpnote_Form.zaaps = Trim(Str(zaaps))
        lpnote_Form.ziips = Trim(Str(ziips))
        lpnote_Form.icfs = Trim(Str(icfs))
        lpnote_Form.ifls = Trim(Str(ifls))
        lpnote_Form.ShowDialog()
        Return 1
    End Function

End Module
