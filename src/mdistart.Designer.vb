<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class mdistart
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            Static fTerminateCalled As Boolean
            If Not fTerminateCalled Then
                MDIForm_Terminate_Renamed()
                fTerminateCalled = True
			End If
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public WithEvents dialog1 As System.Windows.Forms.Panel
    Public WithEvents mnIWklds As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnfname As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnilpars As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnzaaps As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnziips As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnziipshlp As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents mnopen As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnsave As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnas As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnrecent As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnfname_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnfname_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnfname_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnfname_3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnsrun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnmrun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnucalib As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuwiz As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnmiwiz As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnrun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnscr1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnscr2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnscr3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnzConfig As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnZWklds As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnZLPARs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnzaaps_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnIconfig As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnIWklds_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnilpars_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnziips_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mncopy As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mncut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mninsert As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnedit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnextract As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnbuild As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnmerge As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mntab As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnview As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnquit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnabout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuh1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuh2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuh3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnzhelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnziipshlp_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnehlp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnurhelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnehelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnubuild As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuview As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuhr As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuhelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mdistart))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dialog1 = New System.Windows.Forms.Panel()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.mnIWklds = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnIWklds_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnfname = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnfname_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnfname_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnfname_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnfname_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnilpars = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnilpars_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnzaaps = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnzaaps_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnzConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnZWklds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnZLPARs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnziips = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnziips_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnIconfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnziipshlp = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me._mnziipshlp_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnopen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnrecent = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnrun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsrun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnmrun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnucalib = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuwiz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnmiwiz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnscr1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnscr2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnscr3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnedit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mncopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mncut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mninsert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnextract = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnbuild = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnmerge = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mntab = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnquit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuhelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnabout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuh1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuh2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuh3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnzhelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnehlp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnurhelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnehelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnubuild = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuhr = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.mnIWklds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnfname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnilpars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnzaaps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnziips, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnziipshlp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dialog1
        '
        Me.dialog1.BackColor = System.Drawing.SystemColors.Window
        Me.dialog1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dialog1.Cursor = System.Windows.Forms.Cursors.Default
        Me.dialog1.Dock = System.Windows.Forms.DockStyle.Top
        Me.dialog1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dialog1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dialog1.Location = New System.Drawing.Point(0, 24)
        Me.dialog1.Name = "dialog1"
        Me.dialog1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dialog1.Size = New System.Drawing.Size(813, 65)
        Me.dialog1.TabIndex = 0
        Me.dialog1.TabStop = True
        Me.dialog1.Visible = False
        '
        'mnIWklds
        '
        Me.mnIWklds.SetIndex(Me._mnIWklds_0, CType(0, Short))
        Me._mnIWklds_0.Name = "_mnIWklds_0"
        Me._mnIWklds_0.Size = New System.Drawing.Size(133, 22)
        Me._mnIWklds_0.Text = "&IWorkloads"
        '
        'mnfname
        '
        Me.mnfname.SetIndex(Me._mnfname_0, CType(0, Short))
        Me._mnfname_0.Name = "_mnfname_0"
        Me._mnfname_0.Size = New System.Drawing.Size(154, 22)
        Me._mnfname_0.Text = "file1"
        Me._mnfname_0.Visible = False
        Me.mnfname.SetIndex(Me._mnfname_1, CType(1, Short))
        Me._mnfname_1.Name = "_mnfname_1"
        Me._mnfname_1.Size = New System.Drawing.Size(154, 22)
        Me._mnfname_1.Text = "file2"
        Me._mnfname_1.Visible = False
        Me.mnfname.SetIndex(Me._mnfname_2, CType(2, Short))
        Me._mnfname_2.Name = "_mnfname_2"
        Me._mnfname_2.Size = New System.Drawing.Size(154, 22)
        Me._mnfname_2.Text = "file3"
        Me._mnfname_2.Visible = False
        Me.mnfname.SetIndex(Me._mnfname_3, CType(3, Short))
        Me._mnfname_3.Name = "_mnfname_3"
        Me._mnfname_3.Size = New System.Drawing.Size(154, 22)
        Me._mnfname_3.Text = "file4"
        Me._mnfname_3.Visible = False
        '
        'mnilpars
        '
        Me.mnilpars.SetIndex(Me._mnilpars_0, CType(0, Short))
        Me._mnilpars_0.Name = "_mnilpars_0"
        Me._mnilpars_0.Size = New System.Drawing.Size(133, 22)
        Me._mnilpars_0.Text = "ILPARs"
        '
        '_mnzaaps_0
        '
        Me._mnzaaps_0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnzConfig, Me.mnZWklds, Me.mnZLPARs})
        Me.mnzaaps.SetIndex(Me._mnzaaps_0, CType(0, Short))
        Me._mnzaaps_0.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me._mnzaaps_0.Name = "_mnzaaps_0"
        Me._mnzaaps_0.Size = New System.Drawing.Size(45, 20)
        Me._mnzaaps_0.Text = "&ZAAPs"
        '
        'mnzConfig
        '
        Me.mnzConfig.Name = "mnzConfig"
        Me.mnzConfig.Size = New System.Drawing.Size(136, 22)
        Me.mnzConfig.Text = "&ZConfiguration"
        '
        'mnZWklds
        '
        Me.mnZWklds.Name = "mnZWklds"
        Me.mnZWklds.Size = New System.Drawing.Size(136, 22)
        Me.mnZWklds.Text = "&ZWorkloads"
        '
        'mnZLPARs
        '
        Me.mnZLPARs.Name = "mnZLPARs"
        Me.mnZLPARs.Size = New System.Drawing.Size(136, 22)
        Me.mnZLPARs.Text = "ZLPARs"
        '
        '_mnziips_0
        '
        Me._mnziips_0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnIconfig, Me._mnIWklds_0, Me._mnilpars_0})
        Me.mnziips.SetIndex(Me._mnziips_0, CType(0, Short))
        Me._mnziips_0.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me._mnziips_0.Name = "_mnziips_0"
        Me._mnziips_0.Size = New System.Drawing.Size(40, 20)
        Me._mnziips_0.Text = "&ZIIPS"
        '
        'mnIconfig
        '
        Me.mnIconfig.Name = "mnIconfig"
        Me.mnIconfig.Size = New System.Drawing.Size(133, 22)
        Me.mnIconfig.Text = "&IConfiguration"
        '
        'mnziipshlp
        '
        Me.mnziipshlp.SetIndex(Me._mnziipshlp_0, CType(0, Short))
        Me._mnziipshlp_0.Name = "_mnziipshlp_0"
        Me._mnziipshlp_0.Size = New System.Drawing.Size(153, 22)
        Me._mnziipshlp_0.Text = "ZIIPs Help"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnfile, Me.mnrun, Me.mnscr1, Me.mnscr2, Me.mnscr3, Me._mnzaaps_0, Me._mnziips_0, Me.mnedit, Me.mnextract, Me.mnbuild, Me.mnmerge, Me.mnview, Me.mnquit, Me.mnuhelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(813, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnfile
        '
        Me.mnfile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnopen, Me.mnsave, Me.mnas, Me.mnrecent, Me._mnfname_0, Me._mnfname_1, Me._mnfname_2, Me._mnfname_3})
        Me.mnfile.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnfile.Name = "mnfile"
        Me.mnfile.Size = New System.Drawing.Size(31, 20)
        Me.mnfile.Text = "&File"
        '
        'mnopen
        '
        Me.mnopen.Name = "mnopen"
        Me.mnopen.Size = New System.Drawing.Size(154, 22)
        Me.mnopen.Text = "&Open"
        '
        'mnsave
        '
        Me.mnsave.Name = "mnsave"
        Me.mnsave.Size = New System.Drawing.Size(154, 22)
        Me.mnsave.Text = "&Save"
        '
        'mnas
        '
        Me.mnas.Name = "mnas"
        Me.mnas.Size = New System.Drawing.Size(154, 22)
        Me.mnas.Text = "Save &As"
        '
        'mnrecent
        '
        Me.mnrecent.Name = "mnrecent"
        Me.mnrecent.Size = New System.Drawing.Size(154, 22)
        Me.mnrecent.Text = "_____________________"
        '
        'mnrun
        '
        Me.mnrun.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsrun, Me.mnmrun, Me.mnucalib, Me.mnuwiz, Me.mnmiwiz})
        Me.mnrun.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnrun.Name = "mnrun"
        Me.mnrun.Size = New System.Drawing.Size(35, 20)
        Me.mnrun.Text = "&Run"
        '
        'mnsrun
        '
        Me.mnsrun.Name = "mnsrun"
        Me.mnsrun.Size = New System.Drawing.Size(177, 22)
        Me.mnsrun.Text = "&Single Run"
        '
        'mnmrun
        '
        Me.mnmrun.Name = "mnmrun"
        Me.mnmrun.Size = New System.Drawing.Size(177, 22)
        Me.mnmrun.Text = "&Multiple Run"
        '
        'mnucalib
        '
        Me.mnucalib.Name = "mnucalib"
        Me.mnucalib.Size = New System.Drawing.Size(177, 22)
        Me.mnucalib.Text = "&Calibration Run"
        '
        'mnuwiz
        '
        Me.mnuwiz.Name = "mnuwiz"
        Me.mnuwiz.Size = New System.Drawing.Size(177, 22)
        Me.mnuwiz.Text = "&Run Wizard"
        '
        'mnmiwiz
        '
        Me.mnmiwiz.Name = "mnmiwiz"
        Me.mnmiwiz.Size = New System.Drawing.Size(177, 22)
        Me.mnmiwiz.Text = "Multi Image Run Wizard"
        '
        'mnscr1
        '
        Me.mnscr1.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnscr1.Name = "mnscr1"
        Me.mnscr1.Size = New System.Drawing.Size(77, 20)
        Me.mnscr1.Text = "&Configuration"
        '
        'mnscr2
        '
        Me.mnscr2.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnscr2.Name = "mnscr2"
        Me.mnscr2.Size = New System.Drawing.Size(63, 20)
        Me.mnscr2.Text = "&Workloads"
        '
        'mnscr3
        '
        Me.mnscr3.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnscr3.Name = "mnscr3"
        Me.mnscr3.Size = New System.Drawing.Size(40, 20)
        Me.mnscr3.Text = "&LPAR"
        '
        'mnedit
        '
        Me.mnedit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mncopy, Me.mncut, Me.mninsert})
        Me.mnedit.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnedit.Name = "mnedit"
        Me.mnedit.Size = New System.Drawing.Size(33, 20)
        Me.mnedit.Text = "&Edit"
        '
        'mncopy
        '
        Me.mncopy.Name = "mncopy"
        Me.mncopy.Size = New System.Drawing.Size(94, 22)
        Me.mncopy.Text = "Copy"
        '
        'mncut
        '
        Me.mncut.Name = "mncut"
        Me.mncut.Size = New System.Drawing.Size(94, 22)
        Me.mncut.Text = "Cut"
        '
        'mninsert
        '
        Me.mninsert.Name = "mninsert"
        Me.mninsert.Size = New System.Drawing.Size(94, 22)
        Me.mninsert.Text = "Insert"
        '
        'mnextract
        '
        Me.mnextract.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnextract.Name = "mnextract"
        Me.mnextract.Size = New System.Drawing.Size(46, 20)
        Me.mnextract.Text = "&Extract"
        '
        'mnbuild
        '
        Me.mnbuild.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnbuild.Name = "mnbuild"
        Me.mnbuild.Size = New System.Drawing.Size(39, 20)
        Me.mnbuild.Text = "&Build"
        '
        'mnmerge
        '
        Me.mnmerge.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnmerge.Name = "mnmerge"
        Me.mnmerge.Size = New System.Drawing.Size(45, 20)
        Me.mnmerge.Text = "&Merge"
        '
        'mnview
        '
        Me.mnview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mntab})
        Me.mnview.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnview.Name = "mnview"
        Me.mnview.Size = New System.Drawing.Size(37, 20)
        Me.mnview.Text = "&View"
        '
        'mntab
        '
        Me.mntab.Name = "mntab"
        Me.mntab.Size = New System.Drawing.Size(133, 22)
        Me.mntab.Text = "&Expanded Tab"
        '
        'mnquit
        '
        Me.mnquit.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnquit.Name = "mnquit"
        Me.mnquit.Size = New System.Drawing.Size(36, 20)
        Me.mnquit.Text = "&Quit"
        '
        'mnuhelp
        '
        Me.mnuhelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnabout, Me.mnuh1, Me.mnuh2, Me.mnuh3, Me.mnzhelp, Me._mnziipshlp_0, Me.mnehlp, Me.mnurhelp, Me.mnehelp, Me.mnubuild, Me.mnuview, Me.mnuhr})
        Me.mnuhelp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuhelp.Name = "mnuhelp"
        Me.mnuhelp.Size = New System.Drawing.Size(37, 20)
        Me.mnuhelp.Text = "&Help"
        '
        'mnabout
        '
        Me.mnabout.Name = "mnabout"
        Me.mnabout.Size = New System.Drawing.Size(153, 22)
        Me.mnabout.Text = "About zTPM"
        '
        'mnuh1
        '
        Me.mnuh1.Name = "mnuh1"
        Me.mnuh1.Size = New System.Drawing.Size(153, 22)
        Me.mnuh1.Text = "Configuration Help"
        '
        'mnuh2
        '
        Me.mnuh2.Name = "mnuh2"
        Me.mnuh2.Size = New System.Drawing.Size(153, 22)
        Me.mnuh2.Text = "Workloads Help"
        '
        'mnuh3
        '
        Me.mnuh3.Name = "mnuh3"
        Me.mnuh3.Size = New System.Drawing.Size(153, 22)
        Me.mnuh3.Text = "LPAR Help"
        '
        'mnzhelp
        '
        Me.mnzhelp.Name = "mnzhelp"
        Me.mnzhelp.Size = New System.Drawing.Size(153, 22)
        Me.mnzhelp.Text = "ZAAPs Help"
        '
        'mnehlp
        '
        Me.mnehlp.Name = "mnehlp"
        Me.mnehlp.Size = New System.Drawing.Size(153, 22)
        Me.mnehlp.Text = "Edit Help"
        '
        'mnurhelp
        '
        Me.mnurhelp.Name = "mnurhelp"
        Me.mnurhelp.Size = New System.Drawing.Size(153, 22)
        Me.mnurhelp.Text = "Run Options Help"
        '
        'mnehelp
        '
        Me.mnehelp.Name = "mnehelp"
        Me.mnehelp.Size = New System.Drawing.Size(153, 22)
        Me.mnehelp.Text = "Extract Help"
        '
        'mnubuild
        '
        Me.mnubuild.Name = "mnubuild"
        Me.mnubuild.Size = New System.Drawing.Size(153, 22)
        Me.mnubuild.Text = "Build Help"
        '
        'mnuview
        '
        Me.mnuview.Name = "mnuview"
        Me.mnuview.Size = New System.Drawing.Size(153, 22)
        Me.mnuview.Text = "View Help"
        '
        'mnuhr
        '
        Me.mnuhr.Name = "mnuhr"
        Me.mnuhr.Size = New System.Drawing.Size(153, 22)
        Me.mnuhr.Text = "Output Help"
        '
        'mdistart
        '
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(813, 445)
        Me.Controls.Add(Me.dialog1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(73, 117)
        Me.Name = "mdistart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IBM Taltavel Performance Modeler for z/OS V2.3.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.mnIWklds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnfname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnilpars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnzaaps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnziips, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnziipshlp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
