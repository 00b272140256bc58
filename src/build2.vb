' Holds the form where a user sets up a CPU model: processor description, engine count,
' single-engine MIPS, a HiperDispatch yes/no choice, and the report files to read. Every entered
' value lives in a Shared field behind an instance property, so it outlives any one form instance,
' and build2_Load copies those fields back into the controls on each load. Buttons open a
' report-file picker (getFile), a processor table, a date/time picker fed from the CPU report
' file, and option dialogs. selwkl_Click checks the numbers, opens the workload screen, copies the
' choices into shared result variables and hides the form. Option Strict Off lets the many
' implicit narrowing conversions below, such as Double products stored into Integer sizes,
' compile.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Color
Imports System.Drawing.ColorTranslator
Friend Class build2
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each Shared backing field is one value for the whole program, not one per form instance; its
    ''' property reads and writes that field, so a value set through any build2 instance is what the
    ''' next build2_Load shows.
    ''' </summary>
    Private Shared cpudescrI As String
    Public Property cpudescrV() As String
        Get
            Return cpudescrI
        End Get
        Set(ByVal value As String)
            cpudescrI = value
        End Set
    End Property
    Private Shared numcpusI As String
    Public Property numcpusV() As String
        Get
            Return numcpusI
        End Get
        Set(ByVal value As String)
            numcpusI = value
        End Set
    End Property
    Private Shared cpuspeedI As String
    Public Property cpuspeedV() As String
        Get
            Return cpuspeedI
        End Get
        Set(ByVal value As String)
            cpuspeedI = value
        End Set
    End Property
    ''' <summary>
    ''' build2_Load treats only the exact string "Y" as yes; any other value, Nothing included,
    ''' checks HiperN.
    ''' </summary>
    Private Shared hiperI As String
    Public Property hiperV() As String
        Get
            Return hiperI
        End Get
        Set(ByVal value As String)
            hiperI = value
        End Set
    End Property
    Private Shared cpuTextI As String
    Public Property cpuTextV() As String
        Get
            Return cpuTextI
        End Get
        Set(ByVal value As String)
            cpuTextI = value
        End Set
    End Property
    Private Shared zaapTextI As String
    Public Property zaapTextV() As String
        Get
            Return zaapTextI
        End Get
        Set(ByVal value As String)
            zaapTextI = value
        End Set
    End Property
    Private Shared ziipTextI As String
    Public Property ziipTextV() As String
        Get
            Return ziipTextI
        End Get
        Set(ByVal value As String)
            ziipTextI = value
        End Set
    End Property
    Private Shared wklTextI As String
    Public Property wklTextV() As String
        Get
            Return wklTextI
        End Get
        Set(ByVal value As String)
            wklTextI = value
        End Set
    End Property
    ''' <summary>
    ''' build2_Load applies this flag to both zaaptext and its caption label1(9); the ziip flag
    ''' below does the same for ziiptext and label1(10).
    ''' </summary>
    Private Shared zaapEnabledI As Boolean
    Public Property zaapEnabled() As Boolean
        Get
            Return zaapEnabledI
        End Get
        Set(ByVal value As Boolean)
            zaapEnabledI = value
        End Set
    End Property
    Private Shared ziipEnabledI As Boolean
    Public Property ziipEnabled() As Boolean
        Get
            Return ziipEnabledI
        End Get
        Set(ByVal value As Boolean)
            ziipEnabledI = value
        End Set
    End Property
    Private Shared driveI As String
    Public Property driveV() As String
        Get
            Return driveI
        End Get
        Set(ByVal value As String)
            driveI = value
        End Set
    End Property
    Private Shared pathI As String
    Public Property pathV() As String
        Get
            Return pathI
        End Get
        Set(ByVal value As String)
            pathI = value
        End Set
    End Property
    ''' <summary>
    ''' build2_Load resets this flag and ziipInitializedI to False on every load.
    ''' </summary>
    Private Shared zaapInitializedI As Boolean
    Public Property zaapInitialized() As Boolean
        Get
            Return zaapInitializedI
        End Get
        Set(ByVal value As Boolean)
            zaapInitializedI = value
        End Set
    End Property
    Private Shared ziipInitializedI As Boolean
    Public Property ziipInitialized() As Boolean
        Get
            Return ziipInitializedI
        End Get
        Set(ByVal value As Boolean)
            ziipInitializedI = value
        End Set
    End Property
	
    ''' <summary>
    ''' FileClose with no arguments closes every file opened through FileOpen, including file number
    ''' 1 that seldatim_Click leaves open. Hide keeps this instance and its control values alive for
    ''' the next Show.
    ''' </summary>
    Private Sub cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
        FileSystem.FileClose()

        Me.Hide()
        screen1s_Form.Show()
	End Sub
	
	Private Sub cpu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpu.Click
		Dim msgresult As Short
		' The result is not read; the box is only an instruction to the user.
		msgresult = MsgBox("Manually Select or Fill in CPU Model, MIPS per CPU, and # of CPUs", MsgBoxStyle.OkOnly, "CPU Select")
	End Sub
	
    Private Sub cpudescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.TextChanged
        ' Only the first 18 characters, trimmed, are the lookup key. This handler only enables one
        ' of the two buttons and never disables or checks either; it also runs when build2_Load or
        ' sel_Click assign cpudescr.Text.
        Dim temp_descr As String = Strings.Left(cpudescr.Text, 18).Trim
        If CPUData_inst.HiperDispatch(temp_descr) = "Y" Then
            HiperY.Enabled = True
        Else
            HiperN.Enabled = True
        End If
	End Sub
	
	Private Sub cpudescr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Enter
		' FromOle reads the value as an OLE BGR color, so 255 shows the field in red while it has
		' focus; the Leave handler's 16711680 (&HFF0000 in BGR) turns it back to blue. The other
		' Enter/Leave pairs in this form repeat that scheme.
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub cpudescr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cpudescr.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 moves the modifier flags (Shift, Ctrl, Alt) of KeyData down
		' to the low bits.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		' F1 appends the lines to the shared fieldhlp list box and shows that form modally, so
		' typing pauses until it closes.
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => CPU DESCRIPTION"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => Description of CPU being modeled"
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUDESCR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpudescr.Leave
		cpudescr.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
    Private Sub cpureport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cpureport.Click
        ' getFile also writes nam itself, so this assignment stores the same value; an empty
        ' result, from a cancelled dialog, leaves the text box unchanged.
        nam = getFile("*.RPT", cputext.Text, "Select CPU Report File")
        If nam <> "" Then
            cputext.Text = nam
        End If
	End Sub

    ''' <summary>
    ''' Shows an Open dialog for report files and returns the chosen path with a default ".RPT"
    ''' extension added, or "" when the user cancels. Besides its return value it changes shared
    ''' state: dirpath and dirsw remember the chosen folder, namsave takes the previous nam, nam
    ''' takes the result, and ChDir can change the working directory.
    ''' </summary>
    Public Function getFile(ByVal mask As String, ByVal startWith As String, ByRef title As String) As String
        Dim filename As String = ""
        Dim o As New OpenFileDialog
        Dim length As Integer
        Dim ix As Integer
        Dim jx As Integer
        ' With no starting name the dialog opens in the current directory, or, once an earlier
        ' pick has set dirsw to 1, in the remembered folder, which ChDir also makes the working
        ' directory.
        If startWith = "" Then
            o.InitialDirectory = CurDir()
            If dirsw = 1 Then
                ChDir(dirpath)
                o.InitialDirectory = dirpath
            End If
        Else
            ' A starting name is split at its last backslash: "C:\rpt\cpu.rpt" opens in "C:\rpt"
            ' with "cpu.rpt" preselected. With no backslash, length is -1, no folder is set, and
            ' Substring(0) preselects the whole string.
            length = startWith.LastIndexOf("\")
            If length >= 0 Then
                o.InitialDirectory = startWith.Substring(0, length)
            End If
            o.FileName = startWith.Substring(length + 1)
        End If

        o.Title = title
        o.Filter = "*.RPT Files|*.rpt|All Files|*.*"
        o.FilterIndex = 1
        ' RestoreDirectory puts the working directory back after the dialog closes, so browsing
        ' here does not move it.
        o.RestoreDirectory = True

        Dim response As DialogResult
        response = o.ShowDialog()

        ' If response is cancel or the o.filename is "" get out
        If response = DialogResult.Cancel Or o.FileName = "" Then
            Return filename
        End If

        ' Remembers the chosen folder without its trailing separator, for the next call with an
        ' empty startWith. For example, "C:\rpt\cpu.rpt" gives "C:\rpt".
        dirpath = o.FileName
        length = dirpath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
        dirpath = Strings.Left(dirpath, length)
        dirsw = 1

        ' The previous nam is kept so it can be restored when the chosen name turns out to be all
        ' blanks.
        namsave = nam
        nam = o.FileName

        ' nam is name of the file
        ' find length
        length = Len(nam)
        ' find the last non-blank character
        For ix = length To 1 Step -1
            If Mid(nam, ix, 1) <> " " Then
                ' The scan for a dot starts at the last non-blank character and runs over the
                ' whole path, folder names included. With a dot, the text up to ix is kept,
                ' dropping trailing blanks: "C:\rpt\cpu.dat  " gives "C:\rpt\cpu.dat". Without
                ' one, ".RPT" is appended: "C:\rpt\cpu" gives "C:\rpt\cpu.RPT". "C:\a.b\cpu" has a
                ' dot in its folder, so it keeps its name unchanged.
                For jx = ix To 1 Step -1
                    If Mid(nam, jx, 1) = "." Then
                        nam = Strings.Left(nam, ix)
                        GoTo NameDone
                    End If
                Next jx
                nam = Strings.Left(nam, ix) & ".RPT"
                GoTo NameDone
            End If
        Next ix
        ' Reached only when every character is a blank; the earlier nam is returned instead.
        nam = namsave
NameDone:
        filename = nam
        Return filename
    End Function

	Private Sub CPUSPEED_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Enter
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub CPUSPEED_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles CPUSPEED.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => CPU SPEED (mips)"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => MIPS rating (Millions of Instructions Per Second) for the CPU (Single CP MIPS)"
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub CPUSPEED_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPUSPEED.Leave
		CPUSPEED.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub cputext_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cputext.Enter
		cputext.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub cputext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cputext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => CPU Report File Name"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The name of the CPU Report File. This is the file produced"
			fieldhlp.helpbox.Items.Add((temp))
			temp = "by the RMF/CMF CPU Extract program."
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub cputext_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cputext.Leave
		cputext.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub datlab_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles datlab.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => Date"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The Date chosen for modeling"
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	''' <summary>
	''' Scales the form and its controls by the shared factors scrxa (horizontal) and scrya
	''' (vertical), sets the listed fonts to size fsize, and fills numcpus with the CPU counts. Each
	''' call multiplies the current sizes again and appends another set of list items, so one call
	''' per instance gives the intended layout. It leaves the wait cursor set; build2_Load sets the
	''' default cursor.
	''' </summary>
	Sub sizeIt()
		Dim i As Short
		' The form size goes from pixels to twips, is scaled, and goes back to pixels, which on
		' one screen equals scaling the pixels directly: 400 px high with scrya 1.5 gives 600 px.
		' Most controls below multiply their pixel values directly, and the Double result is
		' rounded when stored back.
		Me.Height = Compatibility.VB6.TwipsToPixelsY(Compatibility.VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = Compatibility.VB6.TwipsToPixelsX(Compatibility.VB6.PixelsToTwipsX(Me.Width) * scrxa)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		' label1 elements 0 to 11 are scaled here, while build2_Load sets tab stops on elements 0
		' to 10 only.
		For i = 0 To 11
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = Compatibility.VB6.FontChangeSize(label1(i).Font, fsize)
		Next i
		Picture1.Left = Picture1.Left * scrxa
		Picture1.Top = Picture1.Top * scrya
		Picture1.Height = Picture1.Height * scrya
		Picture1.Width = Picture1.Width * scrxa
		Picture1.Font = Compatibility.VB6.FontChangeSize(Picture1.Font, fsize)
		' The two HiperDispatch buttons take the same twips round trip as the form itself.
		HiperY.Left = Compatibility.VB6.TwipsToPixelsX(Compatibility.VB6.PixelsToTwipsX(HiperY.Left) * scrxa)
		HiperY.Top = Compatibility.VB6.TwipsToPixelsY(Compatibility.VB6.PixelsToTwipsY(HiperY.Top) * scrya)
		HiperY.Height = Compatibility.VB6.TwipsToPixelsY(Compatibility.VB6.PixelsToTwipsY(HiperY.Height) * scrya)
		HiperY.Width = Compatibility.VB6.TwipsToPixelsX(Compatibility.VB6.PixelsToTwipsX(HiperY.Width) * scrxa)
		HiperY.Font = Compatibility.VB6.FontChangeSize(HiperY.Font, fsize)
		HiperN.Left = Compatibility.VB6.TwipsToPixelsX(Compatibility.VB6.PixelsToTwipsX(HiperN.Left) * scrxa)
		HiperN.Top = Compatibility.VB6.TwipsToPixelsY(Compatibility.VB6.PixelsToTwipsY(HiperN.Top) * scrya)
		HiperN.Height = Compatibility.VB6.TwipsToPixelsY(Compatibility.VB6.PixelsToTwipsY(HiperN.Height) * scrya)
		HiperN.Width = Compatibility.VB6.TwipsToPixelsX(Compatibility.VB6.PixelsToTwipsX(HiperN.Width) * scrxa)
		HiperN.Font = Compatibility.VB6.FontChangeSize(HiperN.Font, fsize)
		sel.Left = sel.Left * scrxa
		sel.Top = sel.Top * scrya
		sel.Height = sel.Height * scrya
		sel.Width = sel.Width * scrxa
		sel.Font = Compatibility.VB6.FontChangeSize(sel.Font, fsize)
		cancel.Left = cancel.Left * scrxa
		cancel.Top = cancel.Top * scrya
		cancel.Height = cancel.Height * scrya
		cancel.Width = cancel.Width * scrxa
		cancel.Font = Compatibility.VB6.FontChangeSize(cancel.Font, fsize)
		help.Left = help.Left * scrxa
		help.Top = help.Top * scrya
		help.Height = help.Height * scrya
		help.Width = help.Width * scrxa
		help.Font = Compatibility.VB6.FontChangeSize(help.Font, fsize)
		selwkl.Left = selwkl.Left * scrxa
		selwkl.Top = selwkl.Top * scrya
		selwkl.Height = selwkl.Height * scrya
		selwkl.Width = selwkl.Width * scrxa
		selwkl.Font = Compatibility.VB6.FontChangeSize(selwkl.Font, fsize)
		seldatim.Left = seldatim.Left * scrxa
		seldatim.Top = seldatim.Top * scrya
		seldatim.Height = seldatim.Height * scrya
		seldatim.Width = seldatim.Width * scrxa
		seldatim.Font = Compatibility.VB6.FontChangeSize(seldatim.Font, fsize)
		wklreport.Left = wklreport.Left * scrxa
		wklreport.Top = wklreport.Top * scrya
		wklreport.Height = wklreport.Height * scrya
		wklreport.Width = wklreport.Width * scrxa
		wklreport.Font = Compatibility.VB6.FontChangeSize(wklreport.Font, fsize)
		cpureport.Left = cpureport.Left * scrxa
		cpureport.Top = cpureport.Top * scrya
		cpureport.Height = cpureport.Height * scrya
		cpureport.Width = cpureport.Width * scrxa
		cpureport.Font = Compatibility.VB6.FontChangeSize(cpureport.Font, fsize)
		zreport.Left = zreport.Left * scrxa
		zreport.Top = zreport.Top * scrya
		zreport.Height = zreport.Height * scrya
		zreport.Width = zreport.Width * scrxa
		zreport.Font = Compatibility.VB6.FontChangeSize(zreport.Font, fsize)
		ireport.Left = ireport.Left * scrxa
		ireport.Top = ireport.Top * scrya
		ireport.Height = ireport.Height * scrya
		ireport.Width = ireport.Width * scrxa
		ireport.Font = Compatibility.VB6.FontChangeSize(ireport.Font, fsize)
		cpu.Left = cpu.Left * scrxa
		cpu.Top = cpu.Top * scrya
		cpu.Height = cpu.Height * scrya
		cpu.Width = cpu.Width * scrxa
		cpu.Font = Compatibility.VB6.FontChangeSize(cpu.Font, fsize)
		wkltext.Left = wkltext.Left * scrxa
		wkltext.Top = wkltext.Top * scrya
		wkltext.Height = wkltext.Height * scrya
		wkltext.Width = wkltext.Width * scrxa
		wkltext.Font = Compatibility.VB6.FontChangeSize(wkltext.Font, fsize)
		cputext.Left = cputext.Left * scrxa
		cputext.Top = cputext.Top * scrya
		cputext.Height = cputext.Height * scrya
		cputext.Width = cputext.Width * scrxa
		cputext.Font = Compatibility.VB6.FontChangeSize(cputext.Font, fsize)
		zaaptext.Left = zaaptext.Left * scrxa
		zaaptext.Top = zaaptext.Top * scrya
		zaaptext.Height = zaaptext.Height * scrya
		zaaptext.Width = zaaptext.Width * scrxa
		zaaptext.Font = Compatibility.VB6.FontChangeSize(zaaptext.Font, fsize)
		ziiptext.Left = ziiptext.Left * scrxa
		ziiptext.Top = ziiptext.Top * scrya
		ziiptext.Height = ziiptext.Height * scrya
		ziiptext.Width = ziiptext.Width * scrxa
		ziiptext.Font = Compatibility.VB6.FontChangeSize(ziiptext.Font, fsize)
		lpnlab.Left = lpnlab.Left * scrxa
		lpnlab.Top = lpnlab.Top * scrya
		lpnlab.Height = lpnlab.Height * scrya
		lpnlab.Width = lpnlab.Width * scrxa
		lpnlab.Font = Compatibility.VB6.FontChangeSize(lpnlab.Font, fsize)
		datlab.Left = datlab.Left * scrxa
		datlab.Top = datlab.Top * scrya
		datlab.Height = datlab.Height * scrya
		datlab.Width = datlab.Width * scrxa
		datlab.Font = Compatibility.VB6.FontChangeSize(datlab.Font, fsize)
		timlab.Left = timlab.Left * scrxa
		timlab.Top = timlab.Top * scrya
		timlab.Height = timlab.Height * scrya
		timlab.Width = timlab.Width * scrxa
		timlab.Font = Compatibility.VB6.FontChangeSize(timlab.Font, fsize)
		cpudescr.Left = cpudescr.Left * scrxa
		cpudescr.Top = cpudescr.Top * scrya
		cpudescr.Height = cpudescr.Height * scrya
		cpudescr.Width = cpudescr.Width * scrxa
		cpudescr.Font = Compatibility.VB6.FontChangeSize(cpudescr.Font, fsize)
		CPUSPEED.Left = CPUSPEED.Left * scrxa
		CPUSPEED.Top = CPUSPEED.Top * scrya
		CPUSPEED.Height = CPUSPEED.Height * scrya
		CPUSPEED.Width = CPUSPEED.Width * scrxa
		CPUSPEED.Font = Compatibility.VB6.FontChangeSize(CPUSPEED.Font, fsize)
		' numcpus gets its position, width and font scaled but not its height; Label2 to Label9
		' keep their heights and fonts.
		numcpus.Left = numcpus.Left * scrxa
		numcpus.Top = numcpus.Top * scrya
		numcpus.Width = numcpus.Width * scrxa
		numcpus.Font = Compatibility.VB6.FontChangeSize(numcpus.Font, fsize)
		Label2.Left = Label2.Left * scrxa
		Label2.Top = Label2.Top * scrya
		Label2.Width = Label2.Width * scrxa
		Label3.Left = Label3.Left * scrxa
		Label3.Top = Label3.Top * scrya
		Label3.Width = Label3.Width * scrxa
		Label4.Left = Label4.Left * scrxa
		Label4.Top = Label4.Top * scrya
		Label4.Width = Label4.Width * scrxa
		Label5.Left = Label5.Left * scrxa
		Label5.Top = Label5.Top * scrya
		Label5.Width = Label5.Width * scrxa
		Label6.Left = Label6.Left * scrxa
		Label6.Top = Label6.Top * scrya
		Label6.Width = Label6.Width * scrxa
		Label7.Left = Label7.Left * scrxa
		Label7.Top = Label7.Top * scrya
		Label7.Width = Label7.Width * scrxa
		Label8.Left = Label8.Left * scrxa
		Label8.Top = Label8.Top * scrya
		Label8.Width = Label8.Width * scrxa
		Label9.Left = Label9.Left * scrxa
		Label9.Top = Label9.Top * scrya
		Label9.Width = Label9.Width * scrxa
		Dim icnt As Short
		' The "#0" format gives plain integers without leading zeros, so the list offers "1"
		' through "141" as text.
		For icnt = 1 To 141
			numcpus.Items.Add((Compatibility.VB6.Format(icnt, "#0")))
		Next icnt
	End Sub
	
	
    ''' <summary>
    ''' Restores the form from the shared fields each time it loads. rowmatch is set to 1, and
    ''' tabswi decides whether the caption labels take part in the tab order: 0 leaves them out, any
    ''' other value puts them in.
    ''' </summary>
    Private Sub build2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Dim index As Short
		rowmatch = 1
		If tabswi = 0 Then
			For index = 0 To 10
				label1(index).TabStop = False
			Next index
			lpnlab.TabStop = False
			datlab.TabStop = False
			timlab.TabStop = False
		Else
			For index = 0 To 10
				label1(index).TabStop = True
			Next index
			lpnlab.TabStop = True
			datlab.TabStop = True
			timlab.TabStop = True
		End If
		' The zaap and ziip fields start disabled and zaapsw and ziipsw are cleared; the shared
		' enabled flags below then set the final state.
		label1(9).Enabled = False
		zaaptext.Enabled = False
		label1(10).Enabled = False
		ziiptext.Enabled = False
		zaapsw = 0
		ziipsw = 0

        ' When the text differs, this assignment fires cpudescr_TextChanged, which enables one
        ' HiperDispatch button from the CPU table before the checked state is set from hiperI
        ' below.
        cpudescr.Text = cpudescrI
        numcpus.Text = numcpusI
        CPUSPEED.Text = cpuspeedI
        If hiperI = "Y" Then
            HiperY.Checked = True
        Else
            HiperN.Checked = True
        End If
        cputext.Text = cpuTextI
        zaaptext.Text = zaapTextI
        ziiptext.Text = ziipTextI
        wkltext.Text = wklTextI
        zaaptext.Enabled = zaapEnabledI
        label1(9).Enabled = zaapEnabledI
        ziiptext.Enabled = ziipEnabledI
        label1(10).Enabled = ziipEnabledI

		' Clears any wait cursor left by sizeIt.
		Me.Cursor = System.Windows.Forms.Cursors.Default
        zaapInitialized = False
        ziipInitialized = False

	End Sub
	
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		' Opens the help topic under this key.
		Call cathelp("Build Fu")
	End Sub
	
	Private Sub lpnlab_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lpnlab.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => LPAR"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The name of the LPAR chosen for modeling"
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub NUMCPUS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Enter
		numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub NUMCPUS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles numcpus.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => # OF CPUs (1-20)"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The # of CPUs being modeled. For a 5 way MP, the # would be 5."
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub NUMCPUS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numcpus.Leave
		numcpus.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
    ''' <summary>
    ''' Opens the processor table for "GCP" engines, positioned at the current description. On OK
    ''' the description, engine count and single-engine MIPS all come from CPUData_inst at the
    ''' chosen index, and setting cpudescr.Text also runs cpudescr_TextChanged.
    ''' </summary>
    Private Sub sel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sel.Click
        Dim selform As New CPUSelect("GCP")
        selform.startingCPU = cpudescr.Text
        If selform.ShowDialog() = DialogResult.OK Then
            cpudescr.Text = CPUData_inst.processor("GCP", selform.cpuIndex)
            numcpus.Text = CPUData_inst.engines("GCP", selform.cpuIndex)
            CPUSPEED.Text = CPUData_inst.OneEngineMIPS("GCP", selform.cpuIndex)
            ' The new description is looked up again: one not found (-1) defaults to HiperDispatch
            ' yes; when found, a HiperDispatch value of "H" checks HiperY and any other value
            ' checks HiperN. Both buttons are set explicitly so exactly one ends up checked.
            If CPUData_inst.getIndex("GCP", cpudescr.Text) <> -1 Then
                If CPUData_inst.HiperDispatch(cpudescr.Text) = "H" Then
                    HiperY.Checked = True
                    HiperN.Checked = False

                Else
                    HiperN.Checked = True
                    HiperY.Checked = False

                End If
            Else
                HiperY.Checked = True
                HiperN.Checked = False
            End If
        End If
    End Sub

	
	Private Sub sel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles sel.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => Select Pushbutton"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => Click or press enter to display processor selection table"
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
    ''' <summary>
    ''' Opens the CPU report file as file number 1 for input and shows the date/time picker. After
    ''' On Error, any failure, such as a missing file, a bad path or a fault while building the
    ''' picker, jumps to DONEBAD. On success nothing here closes file number 1; cancel_Click's
    ''' FileClose does.
    ''' </summary>
    Private Sub seldatim_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles seldatim.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        On Error GoTo DONEBAD
        FileOpen(1, cputext.Text, OpenMode.Input)
        Dim frm As New datimsel
        frm.sizeIt()
        frm.Show()
        ' Show is not modal, so these labels take the shared selection values as they stand when
        ' Show returns.
        lpnlab.Text = lpselnm
        datlab.Text = seldate
        timlab.Text = seltime
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
DONEBAD:
        MsgBox("Error Reading CPU Report File..Press OK to Continue", , "File Error")
        ' Resume DONEOK clears the error state and continues below, where On Error GoTo 0 turns
        ' the handler off and FileClose closes every open file, including number 1 if it was
        ' opened.
        Resume DONEOK
DONEOK:
        On Error GoTo 0
        FileClose()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

	
    ''' <summary>
    ''' Checks that speed and CPU count are numeric, builds and fills the workload screen, copies
    ''' this form's choices into shared result variables, then hides the form.
    ''' </summary>
    Private Sub selwkl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles selwkl.Click
        ' Both texts, read from build2_Form, must parse as numbers: "12.5" passes, "12a" or ""
        ' fails and nothing else runs. Or evaluates both tests.
        If Not IsNumeric(build2_Form.CPUSPEED.Text) Or Not IsNumeric(build2_Form.numcpus.Text) Then
            MsgBox("Enter a numeric CPU Speed and # of CPUs", MsgBoxStyle.OkOnly, "Input Error")
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        WKLDSEL_Form = New WKLDSEL()
        WKLDSEL_Form.sizeIt()
        ' The workload screen becomes visible only when errsw is 0 after readwkls.
        WKLDSEL_Form.readwkls()

        Me.Cursor = System.Windows.Forms.Cursors.Default
        If errsw = 0 Then
            WKLDSEL_Form.dtsel.Text = seldate
            WKLDSEL_Form.tmsel.Text = seltime
            WKLDSEL_Form.lcpbsy.Text = Compatibility.VB6.Format(sellpbsy, "##0.00")
            WKLDSEL_Form.tcpbsy.Text = Compatibility.VB6.Format(seltotbsy, "##0.00")
            WKLDSEL_Form.Text = "Workload Selection Screen for " & lpselnm & " LPAR"
            WKLDSEL_Form.Visible = True
        End If

        ' The results are stored and the form hidden whether or not the workload screen was shown.
        build2_Result_cpu = cpudescr.Text
        ' CPU speed and CPU count hold numbers here, as checked at the top.
        build2_Result_fmips = CDbl(build2_Form.CPUSPEED.Text)
        ' CInt rounds to nearest with ties to even: "4.4" gives 4, "4.5" gives 4, "5.5" gives 6.
        build2_Result_NCPU = CInt(CDbl(build2_Form.numcpus.Text))
        build2_Result_HiperY = HiperY.Checked
        build2_Result_LparFile = cputext.Text
        build2_result_zaapFile = zaaptext.Text
        build2_result_ziipFile = ziiptext.Text

        Me.Hide()
    End Sub
	
    Private Sub timlab_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles timlab.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim temp As String
        If (KeyCode = System.Windows.Forms.Keys.F1) Then
            temp = "Field Name => Time"
            fieldhlp.helpbox.Items.Add((temp))
            temp = " "
            fieldhlp.helpbox.Items.Add((temp))
            temp = "Description => The Time chosen for modeling"
            fieldhlp.helpbox.Items.Add((temp))
            fieldhlp.ShowDialog()
        End If
    End Sub
	
    Private Sub wklreport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wklreport.Click
        ' Works like cpureport_Click, with the workload file text box as the starting name.
        nam = getFile("*.RPT", wkltext.Text, "Select Workload Report File")
        If nam <> "" Then
            wkltext.Text = nam
        End If
    End Sub
	
	Private Sub wkltext_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wkltext.Enter
		wkltext.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub wkltext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles wkltext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => Workload Report File Name"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The name of the Workload Report File. This is the file produced"
			fieldhlp.helpbox.Items.Add((temp))
			temp = "by the RMF/CMF Workload Extract program."
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
    Private Sub wkltext_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wkltext.Leave
        wkltext.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
    End Sub
	
	Private Sub zaaptext_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zaaptext.Enter
		zaaptext.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
	End Sub
	
	Private Sub zaaptext_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles zaaptext.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim temp As String
		If (KeyCode = System.Windows.Forms.Keys.F1) Then
			temp = "Field Name => ZAAP Report File Name"
			fieldhlp.helpbox.Items.Add((temp))
			temp = " "
			fieldhlp.helpbox.Items.Add((temp))
			temp = "Description => The name of the ZAAP Report File. This is the file produced"
			fieldhlp.helpbox.Items.Add((temp))
			temp = "by the RMF/CMF CPU Extract program."
			fieldhlp.helpbox.Items.Add((temp))
			fieldhlp.ShowDialog()
		End If
	End Sub
	
	Private Sub zaaptext_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zaaptext.Leave
		zaaptext.ForeColor = System.Drawing.ColorTranslator.FromOle(16711680)
	End Sub
	
	Private Sub zreport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles zreport.Click
        ' Each click builds a new option dialog, scales it once through its sizeIt and shows it
        ' modally; ireport_Click below does the same with ziipopt.
        Dim frm As New zaapopt
        frm.sizeIt()
        frm.ShowDialog()
	End Sub
	
	Private Sub ireport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ireport.Click
        Dim frm As New ziipopt
        frm.sizeIt()
        frm.ShowDialog()
	End Sub
End Class
