' Shows five string values in a small dialog and closes when OK is clicked. The values are kept in
' shared fields behind five properties, so a caller can set them before the form is shown, and
' they persist after it closes. On load, each value is copied into its own text control, and tab
' stops are switched on or off from tabswi. sizeIt separately rescales the form and its controls
' by scrxa and scrya and sets their font size from fsize.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class lpnote
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Shared, so every instance of the form reads and writes the same five values.
	''' </summary>
	Private Shared gcpsI As String
	Private Shared icfsI As String
	Private Shared iflsI As String
	Private Shared zaapsI As String
	Private Shared ziipsI As String
	
	Public Property gcps() As String
		Get
			gcps = gcpsI
		End Get
		Set(ByVal Value As String)
			gcpsI = Value
		End Set
	End Property
	
	Public Property icfs() As String
		Get
			icfs = icfsI
		End Get
		Set(ByVal Value As String)
			icfsI = Value
		End Set
	End Property
	
	Public Property ifls() As String
		Get
			ifls = iflsI
		End Get
		Set(ByVal Value As String)
			iflsI = Value
		End Set
	End Property
	
	Public Property zaaps() As String
		Get
			zaaps = zaapsI
		End Get
		Set(ByVal Value As String)
			zaapsI = Value
		End Set
	End Property
	
	Public Property ziips() As String
		Get
			ziips = ziipsI
		End Get
		Set(ByVal Value As String)
			ziipsI = Value
		End Set
	End Property
	
	Sub sizeIt()
		Dim q As Integer
		' The form is converted from pixels to twips, scaled and converted back, while the
		' controls below are scaled directly in pixels. For example, with scrxa 1.5, a Left of 100
		' becomes 150; each further call multiplies again.
		Me.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Left) * scrxa)
		Me.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Top) * scrya)
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		' Assumes label1 holds nine elements, indexed 0 through 8.
		For q = 0 To 8
			label1(q).Left = (label1(q).Left * scrxa)
			label1(q).Top = (label1(q).Top * scrya)
			label1(q).Height = (label1(q).Height * scrya)
			label1(q).Width = (label1(q).Width * scrxa)
			' The font is set to the absolute size fsize rather than scaled.
			label1(q).Font = VB6.FontChangeSize(label1(q).Font, fsize)
		Next q
		gnum.Left = (gnum.Left * scrxa)
		gnum.Top = (gnum.Top * scrya)
		gnum.Height = (gnum.Height * scrya)
		gnum.Width = (gnum.Width * scrxa)
		gnum.Font = VB6.FontChangeSize(gnum.Font, fsize)
		znum.Left = (znum.Left * scrxa)
		znum.Top = (znum.Top * scrya)
		znum.Height = (znum.Height * scrya)
		znum.Width = (znum.Width * scrxa)
		znum.Font = VB6.FontChangeSize(znum.Font, fsize)
		inum.Left = (inum.Left * scrxa)
		inum.Top = (inum.Top * scrya)
		inum.Height = (inum.Height * scrya)
		inum.Width = (inum.Width * scrxa)
		inum.Font = VB6.FontChangeSize(inum.Font, fsize)
		fnum.Left = (fnum.Left * scrxa)
		fnum.Top = (fnum.Top * scrya)
		fnum.Height = (fnum.Height * scrya)
		fnum.Width = (fnum.Width * scrxa)
		fnum.Font = VB6.FontChangeSize(fnum.Font, fsize)
		cnum.Left = (cnum.Left * scrxa)
		cnum.Top = (cnum.Top * scrya)
		cnum.Height = (cnum.Height * scrya)
		cnum.Width = (cnum.Width * scrxa)
		cnum.Font = VB6.FontChangeSize(cnum.Font, fsize)
		OK.Left = (OK.Left * scrxa)
		OK.Top = (OK.Top * scrya)
		OK.Height = (OK.Height * scrya)
		OK.Width = (OK.Width * scrxa)
		OK.Font = VB6.FontChangeSize(OK.Font, fsize)
	End Sub
	
	Private Sub lpnote_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim ctlp As Integer
		Dim i As Integer
		' A tabswi of 0 removes the labels and the five text controls from tab order, and any
		' other value includes them; the OK button is left unchanged.
		If tabswi = 0 Then
			For ctlp = 0 To 8
				label1(ctlp).TabStop = False
			Next ctlp
			gnum.TabStop = False
			znum.TabStop = False
			inum.TabStop = False
			fnum.TabStop = False
			cnum.TabStop = False
		Else
			For ctlp = 0 To 8
				label1(ctlp).TabStop = True
			Next ctlp
			gnum.TabStop = True
			znum.TabStop = True
			inum.TabStop = True
			fnum.TabStop = True
			cnum.TabStop = True
		End If
		' Mapping of values to controls: gcps to gnum, zaaps to znum, ziips to inum, icfs to cnum,
		' ifls to fnum.
		gnum.Text = gcps
		znum.Text = zaaps
		inum.Text = ziips
		cnum.Text = icfs
		fnum.Text = ifls
	End Sub
	
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Me.Close()
	End Sub
End Class
