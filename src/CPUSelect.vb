Option Explicit On

Public Class CPUSelect
    Dim selectedCPUI As String = Nothing
    Dim cpuIndexI As Integer = -1
    Dim listType As String
    Dim dispCpuTable As DataTable
    Dim initialized As Boolean = False
    Sub New(ByVal type As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.listType = type

    End Sub

    ''' <summary>
    ''' Set before showing the form, so the grid scrolls to this processor when it becomes visible.
    ''' </summary>
    Public WriteOnly Property startingCPU() As String
        Set(ByVal value As String)
            selectedCPUI = value
        End Set
    End Property

    Public ReadOnly Property cpuIndex() As Integer
        Get
            Return cpuIndexI
        End Get
    End Property

    ''' <summary>
    ''' Sorting is disabled so that a grid row index stays equal to the row position used by CPUData
    ''' lookups.
    ''' </summary>
    Private Sub CPUSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        DataGridView1.DataSource = cpuData_inst.DataSet
        DataGridView1.DataMember = cpuData_inst(listType)
        initialized = True
        ' Disable sorting.
        Dim colNdx As Integer
        For colNdx = 0 To Me.DataGridView1.ColumnCount - 1
            DataGridView1.Columns(colNdx).SortMode = DataGridViewColumnSortMode.NotSortable
        Next colNdx
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Ignores selection changes raised while the grid is bound in Load.
        If Not initialized Then Return
        If DataGridView1.SelectedRows.Count = 0 Then
            Return
        End If
        ' A blank or null first cell is deselected and the dialog stays open.
        If DataGridView1.SelectedRows(0).Cells(0).Value Is DBNull.Value Then
            DataGridView1.SelectedRows(0).Selected = False
            Return
        End If
        If (DataGridView1.SelectedRows(0).Cells(0).Value).trim() = "" Then
            DataGridView1.SelectedRows(0).Selected = False
            Return
        End If
        ' The first valid row selected ends the dialog with OK. Callers read cpuIndex after the
        ' dialog closes.
        selectedCPUI = DataGridView1.SelectedRows(0).Cells(0).Value
        cpuIndexI = DataGridView1.SelectedRows(0).Index
        ' Return selected value to parent.
        DialogResult = Windows.Forms.DialogResult.OK
        Return
    End Sub

    Private Sub CPUSelect_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Return if hiding.
        If Not Visible Then Return
        ' Locate selected row.
        If selectedCPUI = Nothing Then Return
        ' Lookup the index to set the correct line.
        Dim selectedIndex As Integer
        ' If there is no exact match, the first row of the same family is used. If neither
        ' matches, the grid is left unscrolled.
        selectedIndex = cpuData_inst.getIndex(listType, selectedCPUI)
        ' 2721 temp fix
        If selectedIndex = -1 Then selectedIndex = _
            cpuData_inst.getIndexForFamily(listType, selectedCPUI)
        If Not selectedIndex = -1 Then
            DataGridView1.FirstDisplayedScrollingRowIndex = selectedIndex
        End If
    End Sub

End Class
