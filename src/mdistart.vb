' Serves as the application's main parent window. On load it derives screen scaling factors, picks
' the window title from the executable name, optionally reads a control file named on the command
' line, loads help text into memory, builds a lookup table, creates every input child form, and
' fills them from default.sim or from built-in defaults. Nearly all state lives in fields of
' MODULEM, which the menu handlers read and write: CHGSW marks unsaved edits and drives the save
' prompts, the C-prefixed fields act as a one-row clipboard for workload and LPAR cut, copy and
' insert, and zCPbr holds the parsed control file. Handlers that act on the whole model call
' chkchg first; where they also call sgetscreens, they stop when errsw comes back above zero.
' Child forms created during load are kept in MODULEM and later only activated, while wizard,
' build and calibration forms are created on demand.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' The handlers shown keep their state in MODULEM rather than on this form, so the order in which
''' menu actions run is what carries state between them.
''' </summary>
Friend Class mdistart
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	''' <summary>
	''' Startup runs in a fixed order: scaling factors, then title and limits, then the control
	''' file, help text and lookup table, then creation of the child forms. Only after the forms
	''' exist are the model read and the screens filled. The working folder moves to the control
	''' file's folder last, after default.sim has been read from the executable's folder.
	''' </summary>
	Private Sub mdistart_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim fVar, xvar, y1 As Double
		Dim i As Integer
        Dim xend As Integer
        ' xstart does double duty: first it holds the working-area width, and later it is the
        ' index of the lookup-table loops.
        Dim xstart As Double
        Dim yint As Double
        Dim prgName As String
        Dim cpbuildfilename As String
        Dim DEFAULT_FILE As String ' variable  to hold the filename "RENVOVO.HLP" - for help

        MODULEM.tabswi = 0


		'get Y resolution of screen
        y1 = Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height) / Microsoft.VisualBasic.Compatibility.VB6.TwipsPerPixelY()
        ' Converting pixels to twips and dividing by twips per pixel gives back pixels, so y1 and
        ' xstart are the working-area height and width in pixels. A 1280 by 984 working area gives
        ' xstart 1280 and y1 984.
        xstart = Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width) / Microsoft.VisualBasic.Compatibility.VB6.TwipsPerPixelX()

        'set scrya depending on screen resolution
        yint = Microsoft.VisualBasic.Compatibility.VB6.TwipsPerPixelY / 15
        ' A working area exactly 1920 pixels wide forces yint to 1 whatever the twips per pixel.
        If xstart = 1920 Then yint = 1
        ' With a 1280 by 984 working area and yint 1: linxa is 1280/1024 = 1.25, linya is 984/768
        ' = 1.28125, scrxa is 1.5625, scrya is 1.6015625, and fsize is 9 × 1.6015625 ≈ 14.41. All
        ' five are stored in MODULEM before any child form is created below.
        MODULEM.linxa = xstart / 1024
        MODULEM.linya = y1 / 768
        MODULEM.scrxa = 1.25 * yint * MODULEM.linxa
        MODULEM.scrya = 1.25 * yint * MODULEM.linya
        MODULEM.fsize = 9 * MODULEM.scrya

        ' The name is upper-cased, cut after the last backslash, then stripped of ".EXE" and then
        ' ".VSHOST". For example "C:\APP\CPFPM.vshost.exe" becomes "CPFPM.VSHOST.EXE", then
        ' "CPFPM.VSHOST", then "CPFPM".
        prgName = Diagnostics.Process.GetCurrentProcess.MainModule.FileName.ToUpper
        prgName = prgName.Substring(prgName.LastIndexOf("\") + 1)
        If prgName.EndsWith(".EXE") Then prgName = prgName.Substring(0, prgName.Length - 4)
        If prgName.EndsWith(".VSHOST") Then prgName = prgName.Substring(0, prgName.Length - 7)
        ' Only the exact base name CPFPM selects vers 1 and the first title pair; any other
        ' executable name gets vers 0. helpcap is the text mnabout_Click shows.
        If prgName = "CPFPM" Then
            MODULEM.vers = 1
            Me.Text = "IBM Taltavel Performance Modeler for z/OS V2.3.0"
            MODULEM.helpcap = "IBM Taltavel Performance Modeler for z/OS V2.3.0 Fix Pack 20" & System.Environment.NewLine & "(c) Copyright IBM Corporation 2002, 2016. All rights reserved."
        Else
            MODULEM.vers = 0
            Me.Text = "IBM Taltavel Performance Modeler for z/OS V3.2.65"
            MODULEM.helpcap = "IBM Taltavel Performance Modeler for z/OS Version 3.2.65 Build Date 07/12/13" & System.Environment.NewLine & "(c) Copyright IBM Corporation 2002, 2013. All rights reserved."
        End If
        ' maxnas is the workload limit that mninsert_Click enforces, and the full screen width in
        ' twips decides it. At 15 twips per pixel, any width above 533 pixels exceeds 8000 twips
        ' and allows 40 workloads; narrower screens allow 15.
        If Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) > 8000 Then
            MODULEM.maxnas = 40
        Else
            MODULEM.maxnas = 15
        End If

		' These are start values only: mnuwiz_Click may replace numcpsel with the control file's
		' processor count, and mnmiwiz_Click may replace cputablwiz_number with its multi-image
		' processor count.
		MODULEM.numcpsel = 1
		MODULEM.cputablwiz_number = 1

        '****  Read CP3K Control File if it exists

        cpbuildfilename = Command()
        ' The whole command line must end in ZTPM.CTL, in any case. The path runs from just after
        ' the first "-F" (case-sensitive) to the end, so it must follow -F with no space. A leading
        ' drive letter and colon become cp3kdrive; without one cp3kdrive stays empty and ChDrive
        ' does nothing. cp3kdir drops the last 8 characters, the file name, and keeps the trailing
        ' separator. Example: "-FC:\MODELS\ZTPM.CTL" gives drive "C" and dir "C:\MODELS\".
        If Len(cpbuildfilename) >= 9 Then
            If UCase(Strings.Right(cpbuildfilename, 8)) = "ZTPM.CTL" Then
                For i = 1 To Len(cpbuildfilename)
                    If Mid(cpbuildfilename, i, 2) = "-F" Then
                        ' The length argument runs past the end of the string; Mid simply stops at
                        ' the last character, so cp_flname is everything after "-F".
                        MODULEM.cp_flname = Mid(cpbuildfilename, i + 2, Len(cpbuildfilename) - i + 1)
                        If Mid(MODULEM.cp_flname, 2, 1) = ":" Then MODULEM.cp3kdrive = Strings.Left(MODULEM.cp_flname, 1)
                        MODULEM.cp3kdir = Strings.Left(MODULEM.cp_flname, Len(MODULEM.cp_flname) - 8)
                        ' zCPbr parses the file. Its buildValid, rwValid and miValid flags are
                        ' read at the end of load and by the Build, Run Wizard and Multi Image
                        ' Wizard menus to decide whether to offer the file's values.
                        MODULEM.zCPbr.process(MODULEM.cp_flname)
                        ' Only the first "-F" is used.
                        Exit For
                    End If
                Next
            End If
        End If

        '*******************************************************************

        MODULEM.copyflag = 0
		MODULEM.multvalue = 1
		' With copyflag set to 0 just above, the workload clipboard starts empty and
		' mninsert_Click refuses to paste. wklselected -1 means no workload row is selected, which
		' the cut, copy and insert handlers check before touching the arrays.
		MODULEM.wklselected = - 1
        'prepare help file
        On Error GoTo L_40
        ' The help file is first looked for by its bare name, so relative to the current folder;
        ' the fallback below uses a fixed full path.
        DEFAULT_FILE = "RENVOVO.HLP"
        ' File number 3 is reserved for the help file; the loop below reads it with EOF(3) and
        ' LineInput(3).
        FileOpen(3, DEFAULT_FILE, OpenMode.Input) 'make the file available for reading
        ' A successful first open skips the fallback open and goes straight to reading.
        GoTo L_65
L_6:
        ' The second open has its own handler, so a failure there reports the error instead of
        ' returning to L_40.
        On Error GoTo L_5
        DEFAULT_FILE = "C:\GARTEVIO\RENVOVO.HLP"
        FileOpen(3, DEFAULT_FILE, OpenMode.Input) 'make the file available for reading
L_65:
        'read the HLP file
        MODULEM.numlines = 0
        ' Lines are stored from hlparray index 1 upward, and numlines ends as the count of lines
        ' read; an empty file leaves it at 0.
        Do While Not EOF(3)
            MODULEM.numlines = MODULEM.numlines + 1
            ' Store values in an array
            MODULEM.hlparray(MODULEM.numlines) = LineInput(3)
        Loop
        ' hlpsw 0 records that the help text is loaded; the error path at L_5 sets it to 1
        ' instead.
        MODULEM.hlpsw = 0
        FileClose(3) ' close the help file
        On Error GoTo 0
        GoTo L_75
L_40: 'file not found on current dir, try C:\GARTEVIO
        ' Resume clears the pending error before the retry. An error raised while a handler is
        ' still active would not be trapped by the new On Error statement at L_6.
        Resume L_6
L_5: 'file not found on C:\GARTEVIO - Issue error
        MODULEM.hlpsw = 1
        ' DEFAULT_FILE still holds the fallback path here, so the message names the second
        ' location tried.
        MsgBox(ErrorToString(Err.Number), , "ERROR OPENING <" & DEFAULT_FILE & ">")
        ' Resume L_75 clears the error and continues startup without help text.
        Resume L_75
L_75:
        ' Error trapping is switched off so that later startup errors are not routed to these
        ' labels.
        On Error GoTo 0

        ' The table maps each index k from 1 to 100 to the first f on a 0.02 grid at which 100 ×
        ' FNFVAR(f, 1), rounded to an Integer, reaches k. For f = 0.02 the product is 1.98,
        ' rounding to 2, so FDMY(1) and FDMY(2) get 0.02. For f = 0.04 it is 3.92, rounding to 4,
        ' so FDMY(3) and FDMY(4) get 0.04.
        xvar = 0
		For fVar = 0.02 To 10 Step 0.02
            xend = 100 * FNFVAR(fVar, 1)
            ' When the rounded value does not grow between two steps, xvar + 1 exceeds xend and
            ' this loop runs zero times.
            For xstart = xvar + 1 To xend
				MODULEM.FDMY(xstart) = fVar
			Next 
			' xvar carries the highest index filled so far into the next step, so no slot is
			' written twice.
			xvar = xend
		Next 
		' This fills any indices above the last xend. Well before f reaches 10 the product rounds
		' to 100, so xend is 100 here and the loop does not run.
		For xstart = xend + 1 To 100
			MODULEM.FDMY(xstart) = fVar
		Next 
		
		' Each child form is created once, sized, shown and kept in MODULEM. Menu handlers later
		' only activate these instances, and the sfill calls and title updates below need them to
		' exist.
		MODULEM.screen1s_Form = New screen1s
		MODULEM.screen1s_Form.sizeIt()
		MODULEM.screen1s_Form.Show()
		
		MODULEM.zworkl_Form = New zworkl
		MODULEM.zworkl_Form.sizeIt()
		
		MODULEM.zworkl_Form.Show()

        MODULEM.iworkl_Form = New iworkl
        MODULEM.iworkl_Form.sizeIt()

        MODULEM.iworkl_Form.Show()

        MODULEM.screen2s_Form = New screen2s
		MODULEM.screen2s_Form.sizeIt()
		MODULEM.screen2s_Form.Show()
		
		MODULEM.screen3s_Form = New screen3s
		MODULEM.screen3s_Form.sizeIt()
		MODULEM.screen3s_Form.Show()

		MODULEM.zconfig_Form = New zconfig
		MODULEM.zconfig_Form.sizeIt()
		MODULEM.zconfig_Form.Show()

        MODULEM.zlparscr_Form = New zlparscr
        MODULEM.zlparscr_Form.sizeIt()
        MODULEM.zlparscr_Form.Show()

        MODULEM.iconfig_Form = New iconfig
        MODULEM.iconfig_Form.sizeIt()
        MODULEM.iconfig_Form.Show()

        MODULEM.ilparscr_Form = New ilparscr
        MODULEM.ilparscr_Form.sizeIt()
        MODULEM.ilparscr_Form.Show()

        MODULEM.opfcount = 0
		' Switching to the executable's folder makes nam point at default.sim beside the program,
		' whatever folder the program was started from.
		ChDir(My.Application.Info.DirectoryPath & "\")
		MODULEM.nam = CurDir() & "\default.sim"
        ' readsim is called after nam is set and leaves errsw behind. mnopen_Click treats errsw 1
        ' as a failed read, and so does the block below.
        Simulator.readsim()


        ' The built-in model has one workload and one LPAR, with zaapsw and ziipsw both 0.
        If MODULEM.errsw = 1 Then
            MODULEM.title = "DEFAULT"
            MODULEM.cpu = "2094-701"
            MODULEM.FTOTIM = 400
            MODULEM.FINTER = 0.01
            MODULEM.FRPINT = 10
            MODULEM.fmips = 602
            MODULEM.NCPU = 1
            MODULEM.nas = 1
            MODULEM.FPFSRV = 0.003
            MODULEM.FESRV = 0
            MODULEM.nlpars = 0
            MODULEM.mlpars = 1
            MODULEM.wkl(1) = "High"
            MODULEM.fprty(1) = 1
            MODULEM.FPATH(1) = 1
            MODULEM.FARRIV(1) = 20
            MODULEM.FIOR(1) = 0
            MODULEM.FPFR(1) = 0
            MODULEM.FIOSRV(1) = 0.003
            MODULEM.FERATE(1) = 0
            MODULEM.fterms(1) = 0
            MODULEM.MS(1) = "M"
            MODULEM.NLCPU(1) = 1
            MODULEM.NWTS(1) = 100
            MODULEM.FLMIPS(1) = 20
            MODULEM.FLPAROH = 0.05

            'ZAAP section
            MODULEM.ZCPU = "2084-301"
            MODULEM.zfmips = 447.6
            MODULEM.zncpu = 1
            MODULEM.znlpars = 1
            MODULEM.zmlpars = 1
            MODULEM.zcross = 0
            MODULEM.zhonor = 1
            MODULEM.zfpath(1) = 0
            MODULEM.zaapsw = 0

            'ZIIP section
            MODULEM.ICPU = "2094-701"
            MODULEM.ifmips = 602
            MODULEM.incpu = 1
            MODULEM.inlpars = 1
            MODULEM.imlpars = 1
            MODULEM.ifpath(1) = 0
            MODULEM.ziipsw = 0
        End If 'test errsw = 1 - defaults

        ' Every screen is filled from the arrays just loaded. sfillscr2 and sfillscr3 are given 1
        ' so the workload and LPAR screens start at their first row, the same kind of start-row
        ' number that cut and insert pass later.
        MODULEM.sfillscr1()
		
        MODULEM.sfillscr2(1)
		MODULEM.sfillscr3(1)

        MODULEM.sfillzpscr() 'call to fill ZAAP screens
        MODULEM.sfillipscr() 'call to fill ZIIP screens

        ' CHGSW 0 keeps a freshly loaded model from being seen as changed. dirsw 0 makes the Open
        ' dialog start from the current folder until a file has been opened.
        MODULEM.CHGSW = 0
		MODULEM.dirsw = 0
        MODULEM.screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " & MODULEM.nam

        MODULEM.screen1s_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized
        MODULEM.screen1s_Form.BringToFront()


        ' When any part of the control file was valid, the working drive and folder move to the
        ' file's location. This happens after default.sim was read from the executable's folder.
        If MODULEM.zCPbr.buildValid Or MODULEM.zCPbr.rwValid Or MODULEM.zCPbr.miValid Then

            ChDrive(MODULEM.cp3kdrive)
            ChDir(MODULEM.cp3kdir)

        End If

    End Sub
	
	''' <summary>
	''' The close is always cancelled. mnquit_Click either ends the process with End or returns when
	''' the user picks Cancel, and in that case the window stays open.
	''' </summary>
	Private Sub mdistart_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

		Call mnquit_Click(mnquit, New System.EventArgs())
		Cancel = True
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' End stops the process at once.
	''' </summary>
	Private Sub MDIForm_Terminate_Renamed()
        End
    End Sub
	
	''' <summary>
	''' helpcap was set in mdistart_Load from the executable name.
	''' </summary>
	Sub mnabout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnabout.Click
        MsgBox(MODULEM.helpcap)
    End Sub
	
	''' <summary>
	''' chkchg runs before saveas, the same first step most model menu handlers take.
	''' </summary>
	Sub mnas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnas.Click
        MODULEM.chkchg()
		MODULEM.saveas()
	End Sub
	
	
	''' <summary>
	''' The build form starts with the current model's processor values. When the control file has a
	''' valid build section and the user accepts it, those are replaced by the file's values and its
	''' drive and folder become current. Either way all open files are closed and the form is shown.
	''' </summary>
	Sub mnbuild_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnbuild.Click

        Dim ans As Integer

        ' Cancel abandons the build, Yes saves first, and No goes on without saving; in both of
        ' the latter cases CHGSW is cleared.
        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If
        MODULEM.chkchg()
        MODULEM.sgetscreens()
        ' sgetscreens reports problems through errsw; any value above zero stops the build before
        ' the form is touched.
        If MODULEM.errsw > 0 Then
            Exit Sub
        End If
        ' The build form is created once and reused, so a later Build shows the same instance,
        ' refreshed with the values below.
        If MODULEM.build2_Form Is Nothing Then ' build 2 form not yet initialized
            MODULEM.build2_Form = New build2
            MODULEM.build2_Form.sizeIt()
        End If
        MODULEM.build2_Form.cpudescrV = MODULEM.cpu
        MODULEM.build2_Form.cpuspeedV = CStr(MODULEM.fmips)
        MODULEM.build2_Form.numcpusV = CStr(MODULEM.NCPU)
        MODULEM.build2_Form.hiperV = MODULEM.hypthr
        If MODULEM.zCPbr.buildValid Then
            MODULEM.ans = MsgBox("Use the CP3K Control File for this Build?", MsgBoxStyle.YesNo, "CP3K")
            ' Declining, or having no valid build section, jumps past every control-file step
            ' straight to L_8012.
            If MODULEM.ans <> MsgBoxResult.Yes Then GoTo L_8012
        Else
            GoTo L_8012
        End If

        ChDrive(MODULEM.cp3kdrive)
        ChDir(MODULEM.cp3kdir)

        MODULEM.build2_Form.cpudescrV = MODULEM.zCPbr.build_cpuDescr
        MODULEM.build2_Form.cpuspeedV = CStr(MODULEM.zCPbr.build_cpuSpeed)
        MODULEM.build2_Form.numcpusV = CStr(MODULEM.zCPbr.build_numCpus)
        MODULEM.build2_Form.hiperV = (MODULEM.zCPbr.build_hypthr)
        MODULEM.build2_Form.cpuTextV = MODULEM.zCPbr.build_cpuFileName

        MODULEM.build2_Form.zaapTextV = MODULEM.zCPbr.build_zaapFileName
        ' Only "N" turns the zaap part off. Any other value, including an empty one, turns it on
        ' and copies the file's zaap processor settings into the bz fields, and zmlpars is set to
        ' the general LPAR count.
        If MODULEM.zCPbr.build_zaapAvailable = "N" Then
            MODULEM.bzaapsw = 0
            MODULEM.build2_Form.zaapEnabled = False
        Else
            MODULEM.bzaapsw = 1
            MODULEM.zmlpars = MODULEM.mlpars
            ' Only "Y" sets bzhonor to 1.
            If MODULEM.zCPbr.build_zaapHonor = "Y" Then
                MODULEM.bzhonor = 1
            Else
                MODULEM.bzhonor = 0
            End If
            MODULEM.build2_Form.zaapEnabled = True
            MODULEM.bzcpu = MODULEM.zCPbr.build_zaapCpuDescr
            MODULEM.bzncpu = MODULEM.zCPbr.build_zaapNum
            MODULEM.bzfmips = MODULEM.zCPbr.build_zaapSpeed
        End If

        MODULEM.build2_Form.ziipTextV = MODULEM.zCPbr.build_ziipFileName
        ' The ziip part follows the same rules as the zaap part above: "N" alone disables it, and
        ' "Y" alone sets bihonor to 1.
        If MODULEM.zCPbr.build_ziipAvailable = "N" Then
            MODULEM.bziipsw = 0
            MODULEM.build2_Form.ziipEnabled = False

        Else
            MODULEM.bziipsw = 1

            MODULEM.imlpars = MODULEM.mlpars
            If MODULEM.zCPbr.build_ziipHonor = "Y" Then
                MODULEM.bihonor = 1
            Else
                MODULEM.bihonor = 0
            End If
            MODULEM.bicpu = MODULEM.zCPbr.build_ziipCpuDescr
            MODULEM.bincpu = MODULEM.zCPbr.build_ziipNum
            MODULEM.bifmips = RENVOVO.MODULEM.zCPbr.build_ziipSpeed
            MODULEM.build2_Form.ziipEnabled = True

        End If

        MODULEM.build2_Form.wklTextV = MODULEM.zCPbr.build_workloadFileName
        MODULEM.build2_Form.driveV = MODULEM.cp3kdrive
        MODULEM.build2_Form.pathV = CurDir()
        ' cp_Build_Read becomes True only on this control-file path.
        MODULEM.cp_Build_Read = True

L_8012:
        ' FileClose with no arguments closes every file opened with FileOpen.
        FileClose()

        MODULEM.build2_Form.Show()

    End Sub
	
	''' <summary>
	''' The active child's Name picks the target: screen1s is refused, screen2s copies the selected
	''' workload, and any other child is handled as the LPAR screen. Copying fills the MODULEM
	''' clipboard fields and sets a flag, leaving the arrays unchanged.
	''' </summary>
	Sub mncopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mncopy.Click

        Dim Formname As String
        Dim wRecnum As Integer

        Formname = Me.ActiveMdiChild.Name

        If Formname = "screen1s" Then
            MsgBox("Edit Function only Valid for Workload and LPAR Screens", , "Invalid Function")
            Exit Sub
        End If

        If Formname = "screen2s" Then
            ' wklselected is a zero-based row, with -1 for none. The arrays are one-based, so row
            ' 0 is record 1, as wRecnum below shows.
            If MODULEM.wklselected = -1 Then
                MsgBox("One Workload must be Selected to use Edit Function", , "Invalid Function")
                Exit Sub
            End If
            MODULEM.sgetscreen2()
            wRecnum = MODULEM.wklselected + 1
            MODULEM.Cwkl = MODULEM.wkl(wRecnum)
            MODULEM.Cprty = MODULEM.fprty(wRecnum)
            MODULEM.CFPATH = MODULEM.FPATH(wRecnum)
            MODULEM.CFARRIV = MODULEM.FARRIV(wRecnum)
            MODULEM.CFIOR = MODULEM.FIOR(wRecnum)
            MODULEM.CFPFR = MODULEM.FPFR(wRecnum)
            MODULEM.CFIOSRV = MODULEM.FIOSRV(wRecnum)
            MODULEM.CFERATE = MODULEM.FERATE(wRecnum)
            ' fterms is not copied; mninsert_Click sets both ftermx and fterms from Cftermx.
            MODULEM.Cftermx = MODULEM.ftermx(wRecnum)
            MODULEM.CMS = MODULEM.MS(wRecnum)

            MODULEM.czfpath = MODULEM.zfpath(wRecnum)
            MODULEM.cifpath = MODULEM.ifpath(wRecnum)

            ' copyflag 1 lets mninsert_Click paste this record. The LPAR clipboard uses lcopyflag,
            ' so both clipboards can hold a row at once.
            MODULEM.copyflag = 1
            Exit Sub
        End If


        ' lpselected is zero-based like wklselected: -1 means none, and 0 is the first LPAR, which
        ' can be neither copied nor cut.
        If MODULEM.lpselected = -1 Then
            MsgBox("One LPAR must be Selected to use Edit Function", , "Invalid Function")
            Exit Sub
        End If

        If MODULEM.lpselected = 0 Then
            MsgBox("Cannot Cut/Copy LPAR # 1", , "Invalid")
            Exit Sub
        End If
        MODULEM.sgetscreen3()

        ' For example, lpselected 2 gives record 3.
        wRecnum = MODULEM.lpselected + 1
        MODULEM.clpname = MODULEM.lpname(wRecnum)
        MODULEM.clcpunum = MODULEM.NLCPU(wRecnum)
        MODULEM.clpwt = MODULEM.NWTS(wRecnum)
        MODULEM.clpmips = MODULEM.FLMIPS(wRecnum)
        MODULEM.ccapsw = MODULEM.capsw(wRecnum)
        MODULEM.lcopyflag = 1

    End Sub
	
	''' <summary>
	''' Cut copies the selected row into the clipboard exactly as mncopy_Click does. It then closes
	''' the gap by moving every later row down one, lowers the count, and refills the screens at
	''' their current scroll position.
	''' </summary>
	Sub mncut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mncut.Click

        Dim Formname As String
        Dim wRecnum As Integer

        Dim zz As Integer
        Dim repfrstpnt As Integer

        Formname = Me.ActiveMdiChild.Name

        If Formname = "screen1s" Then
            MsgBox("Edit Function only Valid for Workload and LPAR Screens", , "Invalid Function")
            Exit Sub
        End If

        If Formname = "screen2s" Then
            If MODULEM.wklselected = -1 Then
                MsgBox("One Workload must be Selected to use Edit Function", , "Invalid Function")
                Exit Sub
            End If
            'only delete if >1 workload
            If MODULEM.nas = 1 Then
                MsgBox("Cannot Cut last remaining Workload", , "Invalid")
                Beep()
                Exit Sub
            End If
            MODULEM.sgetscreen2()
            wRecnum = MODULEM.wklselected + 1
            MODULEM.Cwkl = MODULEM.wkl(wRecnum)
            MODULEM.Cprty = MODULEM.fprty(wRecnum)
            MODULEM.CFPATH = MODULEM.FPATH(wRecnum)
            MODULEM.CFARRIV = MODULEM.FARRIV(wRecnum)
            MODULEM.CFIOR = MODULEM.FIOR(wRecnum)
            MODULEM.CFPFR = MODULEM.FPFR(wRecnum)
            MODULEM.CFIOSRV = MODULEM.FIOSRV(wRecnum)
            MODULEM.CFERATE = MODULEM.FERATE(wRecnum)
            MODULEM.Cftermx = MODULEM.ftermx(wRecnum)
            MODULEM.CMS = MODULEM.MS(wRecnum)

            MODULEM.czfpath = MODULEM.zfpath(wRecnum)
            MODULEM.cifpath = MODULEM.ifpath(wRecnum)

            MODULEM.copyflag = 1

            ' Example: nas 4 and wklselected 1 give wRecnum 2; rows 3 and 4 move to 2 and 3, and
            ' nas becomes 3. Row 4 keeps its old values but lies beyond the count. When the last
            ' row is cut, the loop runs zero times and only the count drops.
            For zz = wRecnum To MODULEM.nas - 1
                MODULEM.wkl(zz) = MODULEM.wkl(zz + 1)
                MODULEM.fprty(zz) = MODULEM.fprty(zz + 1)
                MODULEM.FPATH(zz) = MODULEM.FPATH(zz + 1)
                MODULEM.zfpath(zz) = MODULEM.zfpath(zz + 1)
                MODULEM.FARRIV(zz) = MODULEM.FARRIV(zz + 1)
                MODULEM.FIOR(zz) = MODULEM.FIOR(zz + 1)
                MODULEM.FPFR(zz) = MODULEM.FPFR(zz + 1)
                MODULEM.FIOSRV(zz) = MODULEM.FIOSRV(zz + 1)
                MODULEM.FERATE(zz) = MODULEM.FERATE(zz + 1)
                MODULEM.ftermx(zz) = MODULEM.ftermx(zz + 1)
                ' fterms is reset from the ftermx value just moved, so the two stay equal for
                ' shifted rows.
                MODULEM.fterms(zz) = MODULEM.ftermx(zz)
                MODULEM.zfpath(zz) = MODULEM.zfpath(zz + 1)
                MODULEM.ifpath(zz) = MODULEM.ifpath(zz + 1)
                MODULEM.MS(zz) = MODULEM.MS(zz + 1)
            Next zz

            MODULEM.nas = MODULEM.nas - 1
            ' The selection is cleared because the row it pointed to is gone.
            MODULEM.wklselected = -1
            ' The number in the first workload row of screen2s is the first record on display, so
            ' refilling from it keeps the scroll position.
            repfrstpnt = CInt(MODULEM.screen2s_Form.wklnum(0).Text)
            MODULEM.sfillscr2((repfrstpnt))
            MODULEM.screen1s_Form.numwkl.Text = VB6.Format(MODULEM.nas, "#0")
            ' The first row number is read again after sfillscr2, so the zaap and ziip workload
            ' screens use what that refill left on screen.
            repfrstpnt = CInt(MODULEM.screen2s_Form.wklnum(0).Text)
            MODULEM.sfillzwrk((repfrstpnt))
            MODULEM.sfilliwrk(repfrstpnt)

            ' CHGSW 1 makes Open, Build, Quit and the wizards ask to save first.
            MODULEM.CHGSW = 1
            Exit Sub
        End If

        If MODULEM.lpselected = -1 Then
            MsgBox("One LPAR must be Selected to use Edit Function", , "Invalid Function")
            Exit Sub
        End If

        If MODULEM.lpselected = 0 Then
            MsgBox("Cannot Cut/Copy LPAR # 1", , "Invalid")
            Exit Sub
        End If
        MODULEM.sgetscreen3()

        wRecnum = MODULEM.lpselected + 1
        MODULEM.clpname = MODULEM.lpname(wRecnum)
        MODULEM.clcpunum = MODULEM.NLCPU(wRecnum)
        MODULEM.clpwt = MODULEM.NWTS(wRecnum)
        MODULEM.clpmips = MODULEM.FLMIPS(wRecnum)
        MODULEM.ccapsw = MODULEM.capsw(wRecnum)
        MODULEM.lcopyflag = 1

        ' The same downward shift is applied to the five LPAR arrays; mlpars is the LPAR count.
        For zz = wRecnum To MODULEM.mlpars - 1
            'remove the selected row by copying the next and so on
            MODULEM.NLCPU(zz) = MODULEM.NLCPU(zz + 1)
            MODULEM.lpname(zz) = MODULEM.lpname(zz + 1)
            MODULEM.NWTS(zz) = MODULEM.NWTS(zz + 1)
            MODULEM.FLMIPS(zz) = MODULEM.FLMIPS(zz + 1)
            MODULEM.capsw(zz) = MODULEM.capsw(zz + 1)
        Next zz
        MODULEM.mlpars = MODULEM.mlpars - 1
        MODULEM.screen1s_Form.numlpars.Text = VB6.Format(MODULEM.mlpars, "#0")
        repfrstpnt = CInt(MODULEM.screen3s_Form.LPNUM(0).Text)
        ' If the first displayed LPAR number now lies beyond the count, the display moves back 15
        ' rows. Example: with 16 LPARs and row 16 on top, cutting one leaves 15, and 16 - 15 = 1
        ' becomes the first row shown.
        If repfrstpnt > MODULEM.mlpars Then repfrstpnt = repfrstpnt - 15
        MODULEM.sfillscr3((repfrstpnt))
        MODULEM.CHGSW = 1
        MODULEM.lpselected = -1

    End Sub
	
	''' <summary>
	''' cathelp receives a topic key. Every key passed from this form is eight characters long, as
	''' the trailing space in "Extract " shows.
	''' </summary>
	Sub mnehelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnehelp.Click
		Call MODULEM.cathelp("Extract ")
	End Sub
	
	Sub mnehlp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnehlp.Click
        MODULEM.cathelp("Edit Hel")
    End Sub
	
	''' <summary>
	''' A new extract form is created each time the menu is used.
	''' </summary>
	Sub mnextract_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnextract.Click
		MODULEM.extract_Form = New extract
		MODULEM.extract_Form.sizeIt()
		MODULEM.extract_Form.Show()
	End Sub
	
	''' <summary>
	''' Activating the form and setting an option button can run that form's event handlers. ziipsw
	''' and CHGSW are saved first and written back afterwards, so opening this screen leaves both
	''' switches as they were.
	''' </summary>
	Sub mnIconfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnIconfig.Click

        Dim holdsw, saveswico As Integer


        holdsw = MODULEM.ziipsw
        saveswico = MODULEM.CHGSW

        MODULEM.iconfig_Form.Activate()
        MODULEM.iconfig_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized


        ' ziipsw 1 checks Option1; any other value checks Option2.
        If holdsw = 1 Then
            MODULEM.iconfig_Form.Option1.Checked = True
        Else
            MODULEM.iconfig_Form.Option2.Checked = True

        End If

        'Restore Switches
        MODULEM.ziipsw = holdsw
        MODULEM.CHGSW = saveswico

        MODULEM.iconfig_Form.Visible = True
        MODULEM.iconfig_Form.Text = "ZIIP Configuration Screen  Config Filename = " & MODULEM.nam

        MODULEM.iconfig_Form.Show()

    End Sub
    ''' <summary>
    ''' Like the other screen menus, this runs chkchg, then brings the existing form up maximised
    ''' with the current file name in its title.
    ''' </summary>
    Sub mnilpars_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnilpars.Click
        Dim Index As Short = mnilpars.GetIndex(eventSender)
        MODULEM.chkchg()

        MODULEM.ilparscr_Form.Activate()
        MODULEM.ilparscr_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized

        MODULEM.ilparscr_Form.Text = "ZIIP LPAR Screen  Config Filename = " & MODULEM.nam
        MODULEM.ilparscr_Form.Show()

    End Sub
    ''' <summary>
    ''' Pastes the clipboard row after the selected row. The workload path needs a selection, a
    ''' count below maxnas and a copied workload; the LPAR path needs a selection, fewer than 60
    ''' LPARs and a copied LPAR. The clipboard flags are not cleared, so the same row can be pasted
    ''' again.
    ''' </summary>
    Sub mninsert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mninsert.Click

        Dim Formname As String
        Dim zz As Integer
        Dim zy As Integer
        Dim zx As Integer
        Dim wRecnum As Integer

        Dim repfrstpnt As Integer

        Formname = Me.ActiveMdiChild.Name

        If Formname = "screen1s" Then
            MsgBox("Edit Function only Valid for Workload and LPAR Screens", , "Invalid Function")
            Exit Sub
        End If

        If Formname = "screen2s" Then


            If MODULEM.wklselected = -1 Then
                MsgBox("One Workload must be Selected to use Edit Function", , "Invalid Function")
                Exit Sub
            End If
            If MODULEM.nas = MODULEM.maxnas Then
                MsgBox("Workload count at maximum, cannot add another Workload", , "Invalid")
                Beep()
                Exit Sub
            End If
            If MODULEM.copyflag = 0 Then
                MsgBox("No Workloads copied to Clipboard", , "Invalid")
                Beep()
                Exit Sub
            End If
            'shift everybody up.....
            'start with the last and work your way up

            MODULEM.sgetscreen2()

            ' zx is the record just after the selection: wklselected 0, which is record 1, gives
            ' zx 2.
            zx = MODULEM.wklselected + 2

            ' Rows move up starting from the last one, so each row is copied before it is
            ' overwritten. Example: nas 3 and zx 2 move row 3 to 4, then row 2 to 3; the clipboard
            ' then goes into row 2 and nas becomes 4.
            For zz = MODULEM.nas To zx Step -1
                MODULEM.wkl(zz + 1) = MODULEM.wkl(zz)
                MODULEM.fprty(zz + 1) = MODULEM.fprty(zz)
                MODULEM.FPATH(zz + 1) = MODULEM.FPATH(zz)
                MODULEM.FARRIV(zz + 1) = MODULEM.FARRIV(zz)
                MODULEM.FIOR(zz + 1) = MODULEM.FIOR(zz)
                MODULEM.FPFR(zz + 1) = MODULEM.FPFR(zz)
                MODULEM.FIOSRV(zz + 1) = MODULEM.FIOSRV(zz)
                MODULEM.FERATE(zz + 1) = MODULEM.FERATE(zz)
                MODULEM.ftermx(zz + 1) = MODULEM.ftermx(zz)
                ' fterms takes the ftermx value just moved into the same row.
                MODULEM.fterms(zz + 1) = MODULEM.ftermx(zz + 1)
                MODULEM.MS(zz + 1) = MODULEM.MS(zz)
                MODULEM.zfpath(zz + 1) = MODULEM.zfpath(zz)
                MODULEM.ifpath(zz + 1) = MODULEM.ifpath(zz)
            Next zz


            wRecnum = zx

            MODULEM.wkl(wRecnum) = MODULEM.Cwkl
            MODULEM.fprty(wRecnum) = MODULEM.Cprty
            MODULEM.FPATH(wRecnum) = MODULEM.CFPATH
            MODULEM.FARRIV(wRecnum) = MODULEM.CFARRIV
            MODULEM.FIOR(wRecnum) = MODULEM.CFIOR
            MODULEM.FPFR(wRecnum) = MODULEM.CFPFR
            MODULEM.FIOSRV(wRecnum) = MODULEM.CFIOSRV
            MODULEM.FERATE(wRecnum) = MODULEM.CFERATE
            MODULEM.ftermx(wRecnum) = MODULEM.Cftermx
            MODULEM.fterms(wRecnum) = MODULEM.Cftermx
            MODULEM.MS(wRecnum) = MODULEM.CMS

            MODULEM.zfpath(wRecnum) = MODULEM.czfpath
            MODULEM.ifpath(wRecnum) = MODULEM.cifpath

            MODULEM.nas = MODULEM.nas + 1
            MODULEM.wklselected = -1
            ' These are the same refill steps as in mncut_Click, keeping the current scroll
            ' position.
            repfrstpnt = CInt(MODULEM.screen2s_Form.wklnum(0).Text)
            MODULEM.sfillscr2((repfrstpnt))

            MODULEM.screen1s_Form.numwkl.Text = VB6.Format(MODULEM.nas, "#0")
            repfrstpnt = CInt(MODULEM.screen2s_Form.wklnum(0).Text)
            MODULEM.sfillzwrk(repfrstpnt)
            repfrstpnt = CInt(MODULEM.screen2s_Form.wklnum(0).Text)
            MODULEM.sfilliwrk(repfrstpnt)

            MODULEM.CHGSW = 1
            Exit Sub
        End If

        'else LPAR screen

        If MODULEM.lpselected = -1 Then
            MsgBox("One LPAR must be Selected to use Edit Function", , "Invalid Function")
            Exit Sub
        End If

        ' The LPAR limit is the fixed value 60, unlike the workload limit maxnas chosen at load.
        If MODULEM.mlpars = 60 Then
            MsgBox("LPAR count at maximum, cannot add another LPAR", , "Invalid")
            Beep()
            Exit Sub
        End If

        If MODULEM.lcopyflag = 0 Then
            MsgBox("No LPARs copied to Clipboard", , "Invalid")
            Beep()
            Exit Sub
        End If


        'shift everybody up.....
        'start with the last and work your way up

        MODULEM.sgetscreen3()

        zy = MODULEM.mlpars
        ' The upward shift and insertion point match the workload path: lpselected 0 puts the
        ' pasted LPAR at record 2.
        zx = MODULEM.lpselected + 2

        For zz = zy To zx Step -1
            'just like the ZWLOAD screens - take the lpar structure in descending order and move them
            'up a row in order to add the row back in
            MODULEM.NLCPU(zz + 1) = MODULEM.NLCPU(zz)
            MODULEM.lpname(zz + 1) = MODULEM.lpname(zz)
            MODULEM.NWTS(zz + 1) = MODULEM.NWTS(zz)
            MODULEM.FLMIPS(zz + 1) = MODULEM.FLMIPS(zz)
            MODULEM.capsw(zz + 1) = MODULEM.capsw(zz)
        Next zz

        wRecnum = zx

        MODULEM.lpname(wRecnum) = MODULEM.clpname
        MODULEM.NLCPU(wRecnum) = MODULEM.clcpunum
        MODULEM.NWTS(wRecnum) = MODULEM.clpwt
        MODULEM.FLMIPS(wRecnum) = MODULEM.clpmips
        MODULEM.capsw(wRecnum) = MODULEM.ccapsw
        MODULEM.mlpars = MODULEM.mlpars + 1
        MODULEM.screen1s_Form.numlpars.Text = VB6.Format(MODULEM.mlpars, "#0")
        repfrstpnt = CInt(MODULEM.screen3s_Form.LPNUM(0).Text)
        ' Unlike mncut_Click, there is no step back of 15 rows here.
        MODULEM.sfillscr3((repfrstpnt))

        MODULEM.lpselected = -1
        MODULEM.CHGSW = 1
    End Sub
	
	''' <summary>
	''' Follows the same pattern as the ziip LPAR menu.
	''' </summary>
	Sub mnIWklds_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnIWklds.Click
        Dim Index As Short = mnIWklds.GetIndex(eventSender)

        MODULEM.chkchg()
        MODULEM.iworkl_Form.Activate()
        MODULEM.iworkl_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized

        MODULEM.iworkl_Form.Text = "ZIIP Workload Screen  Config Filename = " & MODULEM.nam

        MODULEM.iworkl_Form.Show()

    End Sub
    ''' <summary>
    ''' Each use creates a new merge form held only in this local variable.
    ''' </summary>
    Sub mnmerge_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnmerge.Click
        Dim mergeForm As merge = New merge
        mergeForm.sizeIt()
        mergeForm.Show()
    End Sub
	
	''' <summary>
	''' Runs the save prompt, resets run state and the 60 by 5 lpgrowth table, builds a fresh wizard
	''' form, and sets tab stops from tabswi. When the control file has a valid multi-image section
	''' that the user accepts, it fills the image list and processor tables from it. Every path past
	''' the prompt shows the wizard.
	''' </summary>
	Sub mnmiwiz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnmiwiz.Click
        Dim wkld, lpar As Integer
        Dim i, j As Integer

        MODULEM.chkchg()

        Dim ans As Integer

        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If

        ' cswi, minrun and FileClose reset run state before a new wizard starts, as the run menus
        ' also do.
        MODULEM.cswi = 0

        MODULEM.minrun = 0  'start from scratch
        FileClose()

        MODULEM.namwiz = MODULEM.nam

        For lpar = 1 To 60
            For wkld = 1 To 5
                MODULEM.lpgrowth(lpar, wkld) = 0
            Next wkld
        Next lpar
        MODULEM.mirunwiz1_Form = New mirunwiz1

        MODULEM.mirunwiz1_Form.sizeIt()

        ' tabswi 0 takes labels and image numbers out of the tab order, and any other value puts
        ' them in. label1 index 8 is left as it is in both cases.
        If MODULEM.tabswi = 0 Then

            'fwd

            For i = 0 To 12
                If Not i = 8 Then
                    MODULEM.mirunwiz1_Form.label1(i).TabStop = False
                End If
            Next
            For j = 0 To 9
                MODULEM.mirunwiz1_Form.imnum(j).TabStop = False
            Next j
        Else
            'fwd

            For i = 0 To 12
                If Not i = 8 Then
                    MODULEM.mirunwiz1_Form.label1(i).TabStop = True
                End If
            Next
            For j = 0 To 9
                MODULEM.mirunwiz1_Form.imnum(j).TabStop = True
            Next j
        End If

        ' Rows 0 to 7 of the rep and del controls on cputablwiz are enabled at each start.
        For lpar = 1 To 8
            cputablwiz.rep(lpar - 1).Enabled = True
            cputablwiz.del(lpar - 1).Enabled = True
        Next lpar


        If MODULEM.zCPbr.miValid Then

            MODULEM.ans = MsgBox("Use the CP3K Control File for this Multi Image Run Wizard?", MsgBoxStyle.YesNo, "CP3K")
            If MODULEM.ans <> MsgBoxResult.Yes Then GoTo L_8012
        Else
            GoTo L_8012
        End If

        ChDrive(MODULEM.cp3kdrive)
        ChDir(MODULEM.cp3kdir)

        ' Image slots 0 to numImages - 1 get a file name and are shown, and slots numImages to 9
        ' are hidden; the loops cover slots 0 to 9. For example, 3 images shows slots 0 to 2 and
        ' hides 3 to 9.
        MODULEM.numimages = MODULEM.zCPbr.mi_numImages
        For j = 0 To MODULEM.zCPbr.mi_numImages - 1
            MODULEM.mirunwiz1_Form.inpimage(j).Text = MODULEM.zCPbr.mi_imagesFiles(j)
            MODULEM.mirunwiz1_Form.inpimage(j).Visible = True
            MODULEM.mirunwiz1_Form.imdel(j).Visible = True
            MODULEM.mirunwiz1_Form.imrep(j).Visible = True
            MODULEM.mirunwiz1_Form.imnum(j).Visible = True
            MODULEM.mirunwiz1_Form.infptr(j).Visible = True
        Next j
        For j = MODULEM.zCPbr.mi_numImages To 9
            MODULEM.mirunwiz1_Form.inpimage(j).Visible = False
            MODULEM.mirunwiz1_Form.imdel(j).Visible = False
            MODULEM.mirunwiz1_Form.imrep(j).Visible = False
            MODULEM.mirunwiz1_Form.imnum(j).Visible = False
            MODULEM.mirunwiz1_Form.infptr(j).Visible = False
        Next j

        If MODULEM.minrun = 0 Then ' if a run wizard there is no cpu table

            Dim cpuspeedtemp As String = ""
            ' For processor i, the file's entries go to index i - 1 of the wizard tables. Speeds
            ' are formatted with "#####.00", so 602 becomes "602.00" and 447.6 becomes "447.60".
            MODULEM.cputablwiz_number = MODULEM.zCPbr.mi_numProcessors
            For i = 1 To MODULEM.zCPbr.mi_numProcessors
                MODULEM.cputablwiz_cpudescr(i - 1) = MODULEM.zCPbr.mi_cpuDescr(i - 1)
                MODULEM.cputablwiz_cpuspeed(i - 1) = VB6.Format(MODULEM.zCPbr.mi_cpuSpeed(i - 1), "#####.00")
                MODULEM.cputablwiz_numcpus(i - 1) = MODULEM.zCPbr.mi_numCpus(i - 1)
                MODULEM.cputablwiz_hiper(i - 1) = MODULEM.zCPbr.mi_hypthr(i - 1)

                MODULEM.zcputablwiz_option(i - 1) = MODULEM.zCPbr.mi_zaapAvailable(i - 1)
                MODULEM.zcputablwiz_cpudescr(i - 1) = MODULEM.zCPbr.mi_zaapCpuDescr(i - 1)
                MODULEM.zcputablwiz_cpuspeed(i - 1) = VB6.Format(MODULEM.zCPbr.mi_zaapCpuSpeed(i - 1), "#####.00")
                MODULEM.zcputablwiz_numcpus(i - 1) = MODULEM.zCPbr.mi_zaapNumCpu(i - 1)


                MODULEM.icputablwiz_option(i - 1) = MODULEM.zCPbr.mi_ziipAvailable(i - 1)
                MODULEM.icputablwiz_cpudescr(i - 1) = MODULEM.zCPbr.mi_ziipCpuDescr(i - 1)
                MODULEM.icputablwiz_cpuspeed(i - 1) = VB6.Format(MODULEM.zCPbr.mi_ziipCpuSpeed(i - 1), "#####.00")
                MODULEM.icputablwiz_numcpus(i - 1) = MODULEM.zCPbr.mi_ziipNumCpu(i - 1)

                ' Only "Y" gives 1.
                If MODULEM.zCPbr.mi_zaapOnZiip(i - 1) = "Y" Then
                    MODULEM.icputablwiz_zAAPonzIIP(i - 1) = 1
                Else
                    MODULEM.icputablwiz_zAAPonzIIP(i - 1) = 0
                End If


            Next i

        End If

L_8012:
        On Error GoTo 0
        MODULEM.mirunwiz1_Form.Show()

    End Sub
	''' <summary>
	''' Resets run state and makes sure the shared srunfrm2 form exists. It then shows a new
	''' multi-run form modally, so this handler waits until that form closes.
	''' </summary>
	Sub mnmrun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnmrun.Click

        MODULEM.chkchg()

        MODULEM.cswi = 0

        MODULEM.minrun = 0  'start from scratch
        FileClose()
        If IsNothing(MODULEM.srunfrm2_Form) Then
            MODULEM.srunfrm2_Form = New Srunfrm2
        End If

        Dim multiRunForm As smultiru = New smultiru
        multiRunForm.sizeIt()
        multiRunForm.ShowDialog()

    End Sub

	''' <summary>
	''' Asks to save a changed model and lets the user pick a file, remembering its folder in
	''' dirpath for later dialogs. The name's extension is then normalised and the file read, and a
	''' failed read puts the previous name back. Any run-time error after the dialog is set up jumps
	''' to L_13550 and ends the handler with no message.
	''' </summary>
	Sub mnopen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnopen.Click

        Dim i, j, z As Integer
        Dim openFileDialog1 As OpenFileDialog

        Dim ans As Integer

        MODULEM.chkchg()

        ' opfswi 0 marks an open through this dialog; mnfname_Click sets 1.
        MODULEM.opfswi = 0 'set switch for open
        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If

        openFileDialog1 = New OpenFileDialog()

        openFileDialog1.InitialDirectory = CurDir()
        ' Once a file has been opened, dirsw 1 makes both the dialog and the current folder start
        ' at that file's folder.
        If MODULEM.dirsw = 1 Then
            ChDir(MODULEM.dirpath)
            openFileDialog1.InitialDirectory = MODULEM.dirpath
        End If
        On Error GoTo L_13550

        openFileDialog1.Filter = "*.SIM Files|*.SIM|All files (*.*)|*.*"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        Dim dret As DialogResult = openFileDialog1.ShowDialog()

        If dret = System.Windows.Forms.DialogResult.Cancel Then Exit Sub

        If openFileDialog1.FileName = "" Then ' no file selected
            Exit Sub
        End If

        MODULEM.dirpath = openFileDialog1.FileName
        ' dirpath keeps the folder without its trailing separator. In "C:\MODELS\A.SIM" the last
        ' "\" is at index 9, and Left takes 9 characters, giving "C:\MODELS".
        i = MODULEM.dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
        MODULEM.dirpath = Strings.Left(MODULEM.dirpath, i)
        MODULEM.dirsw = 1 'set to save default directory path

        ' namsave keeps the old name so it can be restored if no usable name is left or the read
        ' fails.
        MODULEM.namsave = MODULEM.nam

        MODULEM.nam = openFileDialog1.FileName

        ''''''''''''
        '-->  CHECK end of nam for filetype if none default to sim filetype...
        '''''''''''''''''''''''

        For i = Len(MODULEM.nam) To 1 Step -1

            If MODULEM.nam.Substring(i - 1, 1) = " " Then

            Else
                z = i
                For j = z To 1 Step -1
                    If MODULEM.nam.Substring(j - 1, 1) = "." Then

                        MODULEM.nam = Strings.Left(MODULEM.nam, z)

                        GoTo filefound
                    End If
                Next j
                'probably ends in directory name, ie c:\gartevio or is completely null.
                ' then just append the filename and be done with it
                MODULEM.nam = Strings.Left(MODULEM.nam, z) & ".SIM"
                GoTo filefound

            End If

        Next i
        ' This is reached only when the name is empty or all spaces, and the previous name is
        ' restored.
        MODULEM.nam = MODULEM.namsave
        'error condition
filefound:

        Simulator.readsim()

        ' errsw 1 from readsim puts the previous name back, so the titles below show it.
        If MODULEM.errsw = 1 Then
            MODULEM.nam = MODULEM.namsave  'filename was in error
        End If
        MODULEM.screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen1s_Form.Show()

L_14140:
        ' CHGSW 0 marks the newly read model as unchanged.
        MODULEM.CHGSW = 0
        Exit Sub

' Errors land here and leave the handler without a message and without clearing CHGSW.
L_13550:

    End Sub


	''' <summary>
	''' Opens one of four recent-file menu items, indices 0 to 3, by its text, using the same
	''' extension rule as mnopen_Click. Unlike mnopen_Click, it does not call chkchg, does not
	''' change dirpath, and does not clear CHGSW after reading. It does update the titles of all
	''' nine child forms.
	''' </summary>
	Sub mnfname_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnfname.Click
        Dim Index As Short = mnfname.GetIndex(eventSender)

        Dim ans, x, y As Integer

        ' opfswi 1 marks an open from the recent-file list.
        MODULEM.opfswi = 1
        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If

        MODULEM.namsave = MODULEM.nam
        MODULEM.nam = mnfname(Index).Text ' save name of file just selected

        '''''''''''''
        '-->  CHECK end of nam for filetype if none default to sim filetype...
        '''''''''''''''''''''''

        For x = Len(MODULEM.nam) To 1 Step -1

            If MODULEM.nam.Substring(x - 1, 1) = " " Then
            Else
                For y = x To 1 Step -1
                    If MODULEM.nam.Substring(y - 1, 1) = "." Then
                        MODULEM.nam = Strings.Left(MODULEM.nam, x)
                        GoTo filefoundf
                    End If
                Next y
                'probably ends in directory name, ie c:\gartevio or is completely null.
                ' then just append the filename and be done with it
                MODULEM.nam = Strings.Left(MODULEM.nam, x) & ".SIM"
                GoTo filefoundf

            End If

        Next x
        MODULEM.nam = MODULEM.namsave
        'error condition
filefoundf:

        Simulator.readsim()

        ' Only the chosen item keeps its check mark.
        For x = 0 To 3
            mnfname(x).Checked = False
        Next

        mnfname(Index).Checked = True ' put check next to the one selected

        If MODULEM.errsw = 1 Then
            MODULEM.nam = MODULEM.namsave  'filename was in error
        End If

        MODULEM.screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " & MODULEM.nam
        MODULEM.zconfig_Form.Text = "ZAAP Configuration Screen  Config Filename = " & MODULEM.nam
        MODULEM.zworkl_Form.Text = "ZAAP Workload Screen  Config Filename = " & MODULEM.nam
        MODULEM.zlparscr_Form.Text = "ZAAP LPAR Screen  Config Filename = " & MODULEM.nam
        MODULEM.iconfig_Form.Text = "ZIIP Configuration Screen  Config Filename = " & MODULEM.nam
        MODULEM.iworkl_Form.Text = "ZIIP Workload Screen  Config Filename = " & MODULEM.nam
        MODULEM.ilparscr_Form.Text = "ZIIP LPAR Screen  Config Filename = " & MODULEM.nam

        MODULEM.screen1s_Form.Show()

        Exit Sub


    End Sub


	''' <summary>
	''' Yes saves and No skips saving; both then reach End, which stops the process. Cancel returns
	''' instead, and mdistart_FormClosing then keeps the window open.
	''' </summary>
	Sub mnquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnquit.Click
        Dim ans As Integer

        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Quit Program")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If
        End
    End Sub
	
	''' <summary>
	''' saveit is used here and saveas for the Save As menu; both follow chkchg.
	''' </summary>
	Sub mnsave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnsave.Click
        MODULEM.chkchg()
        MODULEM.saveit()
    End Sub
	
	Sub mnscr1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnscr1.Click
		MODULEM.screen1s_Form.Activate()
		MODULEM.screen1s_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub
	
	Sub mnscr2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnscr2.Click

        MODULEM.chkchg()

        ' A model with 0 LPARs is raised to 1 before the workload screen is shown.
        If MODULEM.mlpars = 0 Then   'if resave with 0 lpars
            MODULEM.mlpars = 1
        End If

        MODULEM.screen2s_Form.Activate()
        MODULEM.screen2s_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub
	
	Sub mnscr3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnscr3.Click
		MODULEM.chkchg()
		MODULEM.screen3s_Form.Activate()
		MODULEM.screen3s_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub
	
	''' <summary>
	''' Clears minrun, cswi and mrunsw, closes all files, and makes sure the shared srunfrm2 form
	''' exists before handing over to smnurun.
	''' </summary>
	Sub mnsrun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnsrun.Click

        'single run form
        MODULEM.chkchg()

        MODULEM.minrun = 0  'start from scratch
        MODULEM.cswi = 0
        MODULEM.mrunsw = 0
        FileClose()
        If IsNothing(MODULEM.srunfrm2_Form) Then
            MODULEM.srunfrm2_Form = New Srunfrm2
        End If
        MODULEM.smnurun()
    End Sub
	''' <summary>
	''' The check mark and tabswi always change together, and mnmiwiz_Click reads tabswi to set its
	''' tab stops.
	''' </summary>
	Sub mntab_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mntab.Click

        If mntab.Checked Then
            mntab.Checked = False
            MODULEM.tabswi = 0
            MODULEM.taboff()
            MsgBox("Expanded Tab Function Turned Off", , "Tab Key")
        Else
            mntab.Checked = True
            MODULEM.tabswi = 1
            MODULEM.tabon()
            MsgBox("Expanded Tab Function Turned On", , "Tab Key")
        End If

    End Sub
	
	Sub mnubuild_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnubuild.Click
		Call MODULEM.cathelp("Build Fu")
	End Sub
	
	''' <summary>
	''' After chkchg and sgetscreens, stopping when errsw is above zero, each workload gets a target
	''' of 20 and a maximum of 2 and has its calibration switches cleared. zaap targets are set only
	''' when zaapsw is nonzero. A new calibration form then lists at most 20 workloads.
	''' </summary>
	Sub mnucalib_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucalib.Click

        Dim lpars_max As Integer
        Dim i, j As Integer
        Dim calibForm As calibrat

        MODULEM.chkchg()
        FileClose()
        MODULEM.sgetscreens()
        If MODULEM.errsw > 0 Then
            Exit Sub
        End If

        MODULEM.minrun = 0
        For j = 1 To MODULEM.nas
            MODULEM.calibsw(j) = 0

            MODULEM.zcalibsw(j) = 0

            MODULEM.fctarg(j) = 20
            MODULEM.fmaxd(j) = 2
        Next

        ''''''' zaap section

        If MODULEM.zaapsw = 0 Then GoTo halfway
        For j = 1 To MODULEM.nas
            MODULEM.zcalibsw(j) = 0
            MODULEM.zfctarg(j) = 20
            MODULEM.zfmaxd(j) = 2
        Next

halfway:

        calibForm = New calibrat
        calibForm.numint.Text = "100"
        calibForm.interval.Text = ".005"

        ' Example: 25 workloads show rows 1 to 20 with sNext visible; 7 workloads show rows 1 to
        ' 7, and rows 8 to 20 are hidden and emptied.
        lpars_max = MODULEM.nas
        If lpars_max > 20 Then
            lpars_max = 20
            calibForm.sNext.Visible = True
        Else
            calibForm.sNext.Visible = False
        End If
        For i = 1 To lpars_max
            ' Str puts a leading space before positive numbers, so row 3 shows " 3". Workload
            ' names come from the first 20 name boxes on screen2s.
            calibForm.wklnum(i - 1).Text = Str(i)
            calibForm.wklnam(i - 1).Text = MODULEM.screen2s_Form.wklname(i - 1).Text
            calibForm.wklnum(i - 1).Visible = True
            calibForm.wklnam(i - 1).Visible = True
            calibForm.ctarg(i - 1).Text = "20.00"
            calibForm.maxd(i - 1).Text = "2.00"
            calibForm.ctarg(i - 1).Visible = True
            calibForm.maxd(i - 1).Visible = True
        Next i

        'invisible the rest
        For i = lpars_max + 1 To 20
            calibForm.wklnum(i - 1).Visible = False
            calibForm.wklnam(i - 1).Visible = False
            calibForm.ctarg(i - 1).Visible = False
            calibForm.maxd(i - 1).Visible = False
            calibForm.ctarg(i - 1).Text = ""
            calibForm.maxd(i - 1).Text = ""
        Next i
        calibForm.Show()

    End Sub
    Sub mnuh1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuh1.Click
		Call MODULEM.cathelp("CONFIGUR")
	End Sub
	
	Sub mnuh2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuh2.Click
		Call MODULEM.cathelp("WORKLOAD")
	End Sub
	
	Sub mnuh3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuh3.Click
		Call MODULEM.cathelp("LPAR INP")
	End Sub
	
	Sub mnuhr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhr.Click
		Call MODULEM.cathelp("OUTPUT R")
	End Sub
	
	Sub mnurhelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurhelp.Click
		Call MODULEM.cathelp("RUN MENU")
	End Sub
	
	Sub mnuview_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuview.Click
		Call MODULEM.cathelp("View Opt")
	End Sub
	
	''' <summary>
	''' Runs the save prompt, reads the screens (stopping when errsw is above zero), clears lpgrowth
	''' and records the model name in namwiz. If accepted, a valid run-wizard section of the control
	''' file sets numcpsel and moves to the file's folder; otherwise the folder of the last opened
	''' file is used when dirsw is 1. A new run wizard form is then shown.
	''' </summary>
	Sub mnuwiz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuwiz.Click

        Dim i, j As Integer

        MODULEM.chkchg()

        Dim ans As Integer

        If MODULEM.CHGSW = 1 Then
            ans = MsgBox("Model has changed. Save Model first? ", MsgBoxStyle.YesNoCancel, "Open New Model")
            If ans = MsgBoxResult.Cancel Then Exit Sub
            If ans = MsgBoxResult.Yes Then MODULEM.saveas()
            MODULEM.CHGSW = 0
        End If


        MODULEM.minrun = 0  'start from scratch
        MODULEM.sgetscreens()
        If MODULEM.errsw > 0 Then
            Exit Sub
        End If

        MODULEM.namwiz = MODULEM.nam

        For i = 1 To 60
            For j = 1 To 5
                MODULEM.lpgrowth(i, j) = 0
            Next j
        Next i

        If MODULEM.zCPbr.rwValid Then
            MODULEM.ans = MsgBox("Use the CP3K Control File for this Run Wizard?", MsgBoxStyle.YesNo, "CP3K")
            If MODULEM.ans <> MsgBoxResult.Yes Then GoTo read_3k_data
        Else
            GoTo read_3k_data
        End If

        ChDrive(MODULEM.cp3kdrive)
        ChDir(MODULEM.cp3kdir)

        MODULEM.numcpsel = MODULEM.zCPbr.rw_numProcessors

        GoTo objdone

read_3k_data:

        If MODULEM.dirsw = 1 Then  'if default directory exists, use it
            ChDir(MODULEM.dirpath)
        End If


objdone:

        MODULEM.runwizard_Form = New runwizard
        MODULEM.runwizard_Form.sizeIt()
        MODULEM.runwizard_Form.Show()

    End Sub
    ''' <summary>
    ''' Saves and restores the switches exactly as mnIconfig_Click does, here for zaapsw and the
    ''' zaap configuration form.
    ''' </summary>
    Sub mnzConfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnzConfig.Click

        Dim holdsw, saveswico As Integer


        holdsw = MODULEM.zaapsw
        saveswico = MODULEM.CHGSW

        MODULEM.zconfig_Form.Activate()
        MODULEM.zconfig_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized

        If holdsw = 1 Then
            MODULEM.zconfig_Form.Option1.Checked = True
        Else
            MODULEM.zconfig_Form.Option2.Checked = True

        End If

        'Restore Switches
        MODULEM.zaapsw = holdsw
        MODULEM.CHGSW = saveswico

        MODULEM.zconfig_Form.Visible = True
        MODULEM.zconfig_Form.Text = "ZAAP Configuration Screen  Config Filename = " & MODULEM.nam

        MODULEM.zconfig_Form.Show()
    End Sub
    Sub mnzhelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnzhelp.Click
        Call MODULEM.cathelp("ZAAPs In")
    End Sub
    Sub mnziipshlp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnziipshlp.Click
        Dim Index As Short = mnziipshlp.GetIndex(eventSender)
        Call MODULEM.cathelp("ZIIPs In")
    End Sub


    Sub mnZLPARs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnZLPARs.Click

        MODULEM.chkchg()
        MODULEM.zlparscr_Form.Activate()
        MODULEM.zlparscr_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized
        MODULEM.zlparscr_Form.Text = "ZAAP LPAR Screen  Config Filename = " & MODULEM.nam
        MODULEM.zlparscr_Form.Show()


    End Sub
    Sub mnZWklds_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnZWklds.Click

        MODULEM.chkchg()

        MODULEM.zworkl_Form.Activate()
        MODULEM.zworkl_Form.WindowState = System.Windows.Forms.FormWindowState.Maximized
        MODULEM.zworkl_Form.Text = "ZAAP Workload Screen  Config Filename = " & MODULEM.nam

        MODULEM.zworkl_Form.Show()

    End Sub

    ''' <summary>
    ''' Returns 1 - 2.718282^(-fVar / fet). With fet 1, fVar 0.02 gives about 0.0198 and fVar 1
    ''' gives about 0.632. Neither argument is changed despite ByRef.
    ''' </summary>
    Function FNFVAR(ByRef fVar As Double, ByRef fet As Double) As Double

        FNFVAR = 1 - (2.718282 ^ (-(fVar) / (fet)))

    End Function

End Class
