<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class extract
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' InitializeComponent has to run here, before anything touches the controls below, because
    ''' until then every control field is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' VB requires the base Form constructor to be the first statement, so that the window is
        ' set up before the designer adds controls to it.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when the call comes from the finalizer, and other managed objects may
        ' already be gone then, so the container is disposed only on an explicit Dispose.
        If Disposing Then
            ' The components field can still be Nothing if the designer never created the
            ' container, so it is checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base Form dispose must always run, whatever the flag, and after our own cleanup, so
        ' that the window handle is released last.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 has no WithEvents, so no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The class is Friend, so these Public fields are no more visible outside the assembly than
    ''' the Friend ones below. Assigning a new control to a WithEvents field moves its Handles
    ''' wiring from the old control to the new one.
    ''' </summary>
    Public WithEvents rep5out As System.Windows.Forms.Button
    Public WithEvents rep4out As System.Windows.Forms.Button
    Public WithEvents out5name As System.Windows.Forms.TextBox
    Public WithEvents out4name As System.Windows.Forms.TextBox
    Public WithEvents out5lab As System.Windows.Forms.TextBox
    Public WithEvents out4lab As System.Windows.Forms.TextBox
    Public WithEvents dat2yy As System.Windows.Forms.TextBox
    Public WithEvents dat1yy As System.Windows.Forms.TextBox
    Public WithEvents _datlab_5 As System.Windows.Forms.TextBox
    Public WithEvents _datlab_3 As System.Windows.Forms.TextBox
    Public WithEvents _Option6_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Option6_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Option4_1 As System.Windows.Forms.RadioButton
    Public WithEvents Picture5 As System.Windows.Forms.Panel
    Public WithEvents dat1mm As System.Windows.Forms.TextBox
    Public WithEvents dat1dd As System.Windows.Forms.TextBox
    Public WithEvents dat2mm As System.Windows.Forms.TextBox
    Public WithEvents dat2dd As System.Windows.Forms.TextBox
    Public WithEvents _label1_6 As System.Windows.Forms.TextBox
    Public WithEvents _datlab_0 As System.Windows.Forms.TextBox
    Public WithEvents _datlab_1 As System.Windows.Forms.TextBox
    Public WithEvents _datlab_2 As System.Windows.Forms.TextBox
    Public WithEvents _datlab_4 As System.Windows.Forms.TextBox
    Public WithEvents numziiplab As System.Windows.Forms.TextBox
    Public WithEvents numziiptext As System.Windows.Forms.ComboBox
    Public WithEvents out3name As System.Windows.Forms.TextBox
    Public WithEvents rep3out As System.Windows.Forms.Button
    Public WithEvents out3lab As System.Windows.Forms.TextBox
    Public WithEvents numzaaptext As System.Windows.Forms.ComboBox
    Public WithEvents numcptext As System.Windows.Forms.ComboBox
    Public WithEvents numzaaplab As System.Windows.Forms.TextBox
    Public WithEvents _timlab_3 As System.Windows.Forms.TextBox
    Public WithEvents _timlab_2 As System.Windows.Forms.TextBox
#End Region

	' start up display application after input of input parameters
	Dim extrsw As Integer = 0 'extract display application switch

	' work file adds the name of the LPARs for the monitor files at the end of record when read in
	' datalab is retained as a file label because the files are entered early in the program before
	' LPAR names are read remaining labels are determined in the descriptions of the arrays
	' The description of each array is temporary in datlab so work file reads can use the actual description minus
	' the <label>
	Dim lparNameSave As String
	Dim zaapNameSave As String
	Dim ziipNameSave As String
	Dim iflNameSave As String
	Dim icfNameSave As String
	Dim wklSave As String
	Dim wklRptSave As String
	Dim wglSave As String
	Dim wglRptSave As String
	Dim formsw As Integer
End Class
