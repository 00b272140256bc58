' A modal dialog for one workload row, whose index is passed to the constructor. On load it shows
' either the row's BDESC or its BSERVCL, cut to 8 characters, depending on goalswi. The three
' option buttons write "M", "S" or "B" into BTYPE for that row as soon as they are checked. OK
' writes the edited name back to the array and to the WKLDSEL_Form grid, then marks the row.
' sizeIt is public and only rescales the controls when a caller invokes it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class seltype
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Shared, so every instance of the form reads and writes this one index; constructing a second
	''' dialog changes the row the first one works on.
	''' </summary>
	Private Shared selectedRowI As Integer

	Public Property selectedRow() As Integer
		Get
			selectedRow = selectedRowI
		End Get
		Set(ByVal Value As Integer)
			selectedRowI = Value
		End Set

	End Property

	Public Sub New(ByVal selrow As Integer)
		MyBase.New()
		' Set before InitializeComponent so that any CheckedChanged event fired while the controls
		' are built writes BTYPE for the intended row.
		selectedRow = selrow
		InitializeComponent()
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' goalswi chooses the field being edited: 0 means the description, shown in grid column 1;
		' any other value means the service class, shown in column 2.
		If goalswi = 0 Then
			BDESC(selectedRow) = swklname.Text
			WKLDSEL_Form.dgvWklds.Rows(selectedRow).Cells(1).Value = swklname.Text
		Else
			BSERVCL(selectedRow) = swklname.Text
			WKLDSEL_Form.dgvWklds.Rows(selectedRow).Cells(2).Value = swklname.Text
		End If

		' A "B" row fails when its MPL per CPU is below BTOT as a fraction. For example, bmpl 2 on
		' 4 CPUs gives 0.5; with BTOT 60 that is compared with 0.6, so the warning shows.
		If (BTYPE(selectedRow) = "B") And (((bmpl(selectedRow) / CInt(build2_Form.numcpus.Text)) < BTOT(selectedRow) / 100)) Then
			' On this path the name has already been saved, but the column 0 marker keeps its
			' previous value.
			MsgBox("The CPU consumed is greater than would be possible with a " + BTYPE(selectedRow) + " workload with an MPL of " + CStr(bmpl(selectedRow)) + ". Such a workload will not calibrate")
			Close()
		Else
			' Column 0 shows "X" followed by the chosen type, marking the row as selected.
			WKLDSEL_Form.dgvWklds.Rows(selectedRow).Cells(0).Value = "X " + BTYPE(selectedRow)
		End If
		Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Cancel only blanks the marker; any BTYPE value already written by an option button stays
		' in the array.
		WKLDSEL_Form.dgvWklds.Rows(selectedRow).Cells(0).Value = " "
		Close()
	End Sub

	Public Sub sizeIt()
		Dim ctr As Integer

		' Each size or position goes to twips, is multiplied by the screen factor, and comes back
		' to pixels. For example, 200 px with scrya 1.5 becomes 300 px, apart from rounding.
		Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Height) * scrya)
		Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Width) * scrxa)

		' label2 is treated as a two-element control array, with indexes 0 and 1.
		For ctr = 0 To 1

			label2(ctr).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label2(ctr).Left) * scrxa)

			label2(ctr).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label2(ctr).Top) * scrya)

			label2(ctr).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(label2(ctr).Height) * scrya)

			label2(ctr).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(label2(ctr).Width) * scrxa)

			' Fonts take the absolute size fsize rather than being scaled by the ratio.
			label2(ctr).Font = VB6.FontChangeSize(label2(ctr).Font, fsize)

		Next ctr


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


		Option1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Left) * scrxa)

		Option1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Top) * scrya)

		Option1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option1.Height) * scrya)

		Option1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option1.Width) * scrxa)

		Option1.Font = VB6.FontChangeSize(Option1.Font, fsize)


		Option2.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Left) * scrxa)

		Option2.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Top) * scrya)

		Option2.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option2.Height) * scrya)

		Option2.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option2.Width) * scrxa)

		Option2.Font = VB6.FontChangeSize(Option2.Font, fsize)


		Option3.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option3.Left) * scrxa)

		Option3.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option3.Top) * scrya)

		Option3.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option3.Height) * scrya)

		Option3.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option3.Width) * scrxa)

		Option3.Font = VB6.FontChangeSize(Option3.Font, fsize)


		swklname.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(swklname.Left) * scrxa)

		swklname.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(swklname.Top) * scrya)

		swklname.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(swklname.Height) * scrya)

		swklname.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(swklname.Width) * scrxa)

		swklname.Font = VB6.FontChangeSize(swklname.Font, fsize)


		Picture1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Picture1.Left) * scrxa)

		Picture1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Picture1.Top) * scrya)

		Picture1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Picture1.Height) * scrya)

		Picture1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Picture1.Width) * scrxa)

		Picture1.Font = VB6.FontChangeSize(Picture1.Font, fsize)

	End Sub

	Private Sub seltype_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim index As Integer
		If goalswi = 0 Then
			' Strings.Left returns the whole string when it is shorter than 8 characters, so short
			' names pass through unchanged.
			swklname.Text = Strings.Left(BDESC(selectedRow), 8)
		Else
			swklname.Text = Strings.Left(BSERVCL(selectedRow), 8)
		End If

		' tabswi 0 keeps the labels out of the tab order; any other value puts them in it.
		If tabswi = 0 Then
			For index = 0 To 1
				label2(index).TabStop = False
			Next index
		Else
			For index = 0 To 1
				label2(index).TabStop = True
			Next index
		End If

	End Sub

	'UPGRADE_WARNING: Event Option1.CheckedChanged may fire when form is initialized.
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Each handler changes BTYPE only for the button that became checked; the unchecking event
		' of the previous button does nothing.
		If eventSender.Checked Then
			BTYPE(selectedRow) = "M"
		End If

	End Sub

	'UPGRADE_WARNING: Event Option2.CheckedChanged may fire when form is initialized.
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			BTYPE(selectedRow) = "S"
		End If
	End Sub

	'UPGRADE_WARNING: Event Option3.CheckedChanged may fire when form is initialized.
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			BTYPE(selectedRow) = "B"
		End If
	End Sub

	Private Sub swklname_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles swklname.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps its modifier flags in the upper 16 bits, so integer division by &H10000
		' shifts them down.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.F1 Then

			Dim xmsg As String = "Field Name =>Workload Name"
			' The lines are added to fieldhlp's helpbox list before the help form is shown
			' modally.
			fieldhlp.helpbox.Items.Add(xmsg)
			xmsg = " "
			fieldhlp.helpbox.Items.Add(xmsg)
			xmsg = "Description => Name of Workload chosen for modeling"

			fieldhlp.helpbox.Items.Add(xmsg)

			fieldhlp.ShowDialog()
		End If
	End Sub
End Class
