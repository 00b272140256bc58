' Dialog that lists up to 60 LPARs of one image, one row each, and lets the user mark which ones
' to include, with the first row always left without a choice. The caller fills the properties
' before showing the form, the Load handler builds the rows from them, and sizeIt rescales every
' control by the global factors scrxa, scrya and fsize. The form is closed rather than disposed,
' so the caller can read Option1 and Option2 afterwards to learn each row's choice.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math

Partial Friend Class incllpar
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Plain pass-through to a backing field; Load reads it to decide how many of the 60 rows to
	''' fill, so it must lie between 0 and 60 and be set before the form is shown.
	''' </summary>
	Public Property numLpars() As Integer
		Get
			Return numLparsI
		End Get
		Set(ByVal Value As Integer)
			numLparsI = value
		End Set
	End Property
	''' <summary>
	''' Load compares entries 1 through the global numsel against each row's name, so element 0 is
	''' never read and the array must hold at least numsel + 1 entries.
	''' </summary>
	Public Property selectedLpars() As String()
		Get
			Return selectedLparsI
		End Get
		Set(ByVal Value() As String)
			selectedLparsI = value
		End Set
	End Property
	''' <summary>
	''' Load reads entries 1 through numLpars, one per row, leaving element 0 unused.
	''' </summary>
	Public Property allLpars() As String()
		Get
			Return allLparsI
		End Get
		Set(ByVal Value() As String)
			allLparsI = value
		End Set
	End Property
	''' <summary>
	''' Load shows this through the "#0" format, so a numeric string such as "7" appears as 7 in the
	''' title.
	''' </summary>
	Public Property imageName() As String
		Get
			Return imageNameI
		End Get
		Set(ByVal Value As String)
			imageNameI = value
		End Set
	End Property
	''' <summary>
	''' Load copies this into the proctype label, which it colours blue.
	''' </summary>
	Public Property procTypeText() As String
		Get
			Return procTypeTextI
		End Get
		Set(ByVal Value As String)
			procTypeTextI = value
		End Set
	End Property

	''' <summary>
	''' Closing ends ShowDialog without disposing the form, so the checked state of its option
	''' buttons stays readable after the user dismisses it; on Mono, ending it with Hide would
	''' leave the other windows disabled.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub


	' Sizes forms and their objects to reflect differing screen resolutions
	Public Sub sizeIt()
		' Each call multiplies the current geometry again, so calling sizeIt twice compounds the
		' scaling; it should run once per form instance.
		Me.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Left) * scrxa)
		Me.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Top) * scrya)
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
		Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)
		Dim i As Short
		Dim j As Short
		Dim k As Short
		For i = 0 To 9
			label1(i).Left = label1(i).Left * scrxa
			label1(i).Top = label1(i).Top * scrya
			label1(i).Height = label1(i).Height * scrya
			label1(i).Width = label1(i).Width * scrxa
			label1(i).Font = VB6.FontChangeSize(label1(i).Font, fsize)
		Next i
		title.Left = title.Left * scrxa
		title.Top = title.Top * scrya
		title.Height = title.Height * scrya
		title.Width = title.Width * scrxa
		title.Font = VB6.FontChangeSize(title.Font, fsize)
		proctype.Left = proctype.Left * scrxa
		proctype.Top = proctype.Top * scrya
		proctype.Height = proctype.Height * scrya
		proctype.Width = proctype.Width * scrxa
		proctype.Font = VB6.FontChangeSize(proctype.Font, fsize)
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
		' Tab order is renumbered here, row by row, starting at 12 because k is raised before each
		' use: row i gets 12 + 4i for LPNUM, then lpnm, Option1 and Option2. For example, row 0
		' gets 12 to 15 and row 59 ends at 251; Picture1 gets no tab index.
		k = 11
		For i = 0 To 59
			LPNUM(i).Left = LPNUM(i).Left * scrxa
			LPNUM(i).Top = LPNUM(i).Top * scrya
			LPNUM(i).Height = LPNUM(i).Height * scrya
			LPNUM(i).Width = LPNUM(i).Width * scrxa
			LPNUM(i).Font = VB6.FontChangeSize(LPNUM(i).Font, fsize)
			k = k + 1
			LPNUM(i).TabIndex = k
			lpnm(i).Left = lpnm(i).Left * scrxa
			lpnm(i).Top = lpnm(i).Top * scrya
			lpnm(i).Height = lpnm(i).Height * scrya
			lpnm(i).Width = lpnm(i).Width * scrxa
			lpnm(i).Font = VB6.FontChangeSize(lpnm(i).Font, fsize)
			k = k + 1
			lpnm(i).TabIndex = k
			' The option buttons are scaled through a twips round trip, unlike the labels above,
			' which are scaled directly in pixels.
			Option1(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Left) * scrxa)
			Option1(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Top) * scrya)
			Option1(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1(i).Height) * scrya)
			Option1(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1(i).Width) * scrxa)
			Option1(i).Font = VB6.FontChangeSize(Option1(i).Font, fsize)
			k = k + 1
			Option1(i).TabIndex = k
			Option2(i).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Left) * scrxa)
			Option2(i).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Top) * scrya)
			Option2(i).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2(i).Height) * scrya)
			Option2(i).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2(i).Width) * scrxa)
			Option2(i).Font = VB6.FontChangeSize(Option2(i).Font, fsize)
			k = k + 1
			Option2(i).TabIndex = k
			Picture1(i).Left = Picture1(i).Left * scrxa
			Picture1(i).Top = Picture1(i).Top * scrya
			Picture1(i).Height = Picture1(i).Height * scrya
			Picture1(i).Width = Picture1(i).Width * scrxa
			Picture1(i).Font = VB6.FontChangeSize(Picture1(i).Font, fsize)
		Next i
	End Sub

	Private Sub incllpar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
            Dim i As Integer
            Dim j As Integer

            ' The global tabswi decides whether the read-only labels take part in keyboard
            ' tabbing; when it is 0, focus moves only through the rows' name and option controls.
            If tabswi = 0 Then
                For i = 0 To 9
                    label1(i).TabStop = False
                Next i
                For i = 0 To 59
                    LPNUM(i).TabStop = False
                Next i
                title.TabStop = False
                proctype.TabStop = False
            Else
                For i = 0 To 9
                    label1(i).TabStop = True
                Next i
                For i = 0 To 59
                    LPNUM(i).TabStop = True
                Next i
                title.TabStop = True
                proctype.TabStop = True
            End If

            ' Row i - 1 shows LPAR number i, which Str renders with a leading space, and the name
            ' from the 1-based allLpars.
            For i = 1 To numLpars
                LPNUM(i - 1).Text = Str(i)
                lpnm(i - 1).Text = Me.allLpars(i)
                LPNUM(i - 1).Visible = True
                lpnm(i - 1).Visible = True
                ' A name found in selectedLpars checks Option2; otherwise the loop finishes and
                ' Option1 is checked. The GoTo skips that default so a match is not overwritten.
                For j = 1 To numsel
                    If lpnm(i - 1).Text = selectedLpars(j) Then
                        Option1(i - 1).Checked = False
                        Option2(i - 1).Checked = True
                        GoTo 21677
                    End If
                Next j
                Option1(i - 1).Checked = True
                Option2(i - 1).Checked = False
21677:
                ' The first LPAR gets no picture or option buttons, so the user cannot change its
                ' choice; it stays at whatever the match above set.
                If i = 1 Then
                    Picture1(i - 1).Visible = False
                    Option1(i - 1).Visible = False
                    Option2(i - 1).Visible = False
                Else
                    Picture1(i - 1).Visible = True
                    Option1(i - 1).Visible = True
                    Option2(i - 1).Visible = True
                End If
            Next i
            ' Rows past numLpars are hidden; when numLpars is 60 this loop does not run.
            For i = numLpars + 1 To 60 ' make remainder invisible
                LPNUM(i - 1).Visible = False
                lpnm(i - 1).Visible = False
                Picture1(i - 1).Visible = False
                Option1(i - 1).Visible = False
                Option2(i - 1).Visible = False
            Next i

            title.Text = "Choose additional LPARs from Image # " _
                & VB6.Format(Me.imageName, "#0") _
                & " to be included in Target Configurations for "
            proctype.Text = Me.procTypeText
            ' FromOle reads the value as BGR, so &HFF0000 gives blue, not red.
            proctype.ForeColor = ColorTranslator.FromOle(&HFF0000)

            Call setlabels(Me.numLpars)
	End Sub
	Private Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
            ' The string is passed to the shared help routine as this dialog's topic key, trailing
            ' space included.
            Call cathelp("Include ")
	End Sub
    ''' <summary>
    ''' Shows header labels 1 and 2, plus two more for each further block of 15 LPARs; for example,
    ''' 20 LPARs fall in 16 To 30, so labels 1 to 4 show. A count of 0 or above 60 matches no case
    ''' and leaves the labels as they were, and labels 0 and 9 are never touched here.
    ''' </summary>
    Sub setlabels(ByRef nmlpars As Integer)
            Select Case nmlpars
                Case 1 To 15
                    label1(1).Visible = True
                    label1(2).Visible = True
                    label1(3).Visible = False
                    label1(4).Visible = False
                    label1(5).Visible = False
                    label1(6).Visible = False
                    label1(7).Visible = False
                    label1(8).Visible = False
                Case 16 To 30
                    label1(1).Visible = True
                    label1(2).Visible = True
                    label1(3).Visible = True
                    label1(4).Visible = True
                    label1(5).Visible = False
                    label1(6).Visible = False
                    label1(7).Visible = False
                    label1(8).Visible = False
                Case 31 To 45
                    label1(1).Visible = True
                    label1(2).Visible = True
                    label1(3).Visible = True
                    label1(4).Visible = True
                    label1(5).Visible = True
                    label1(6).Visible = True
                    label1(7).Visible = False
                    label1(8).Visible = False
                Case 46 To 60
                    label1(1).Visible = True
                    label1(2).Visible = True
                    label1(3).Visible = True
                    label1(4).Visible = True
                    label1(5).Visible = True
                    label1(6).Visible = True
                    label1(7).Visible = True
                    label1(8).Visible = True
            End Select
    End Sub

End Class
