' Loads a processor catalog from an XML file into a DataSet and keeps its first table as the
' master list that the derived tables are built from. A type string ("", "GCP", "zAAP" or "zIIP")
' selects a derived table by name, and any other type throws. The derived table is built on first
' request by verifyTableName, which runs from the default property, getIndex and
' getIndexForFamily. processor, engines, MIPS and OneEngineMIPS do not build tables, so they
' return "" or 0 until that table exists. Row indexes from getIndex and getIndexForFamily refer to
' that derived table's row order.
Option Explicit On

Public Class CPUData
    Dim ProcessorDataSet As New DataSet
    Dim cpuTable As DataTable
    Const TableNameI As String = "DISPCPU"

    Public ReadOnly Property DataSet() As DataSet
        Get
            Return ProcessorDataSet
        End Get
    End Property

    ''' <summary>
    ''' Maps the type to its table name and makes sure that table is in the DataSet, so the returned
    ''' name can be used straight away as a binding DataMember.
    ''' </summary>
    Default Public ReadOnly Property TableName(ByVal type As String) As String
        Get
            Dim name As String = dataTableName(type)
            verifyTableName(name)
            Return name
        End Get
    End Property

    ReadOnly Property processor(ByVal type As String, ByVal cpuIndex As Integer) As String
        Get
            Dim tableName As String = dataTableName(type)
            Dim table As DataTable = Nothing
            For Each table In ProcessorDataSet.Tables
                If tableName = table.TableName Then
                    Return table.Rows(cpuIndex).Item("Processor")
                End If
            Next table
            Return ""
        End Get
    End Property

    ReadOnly Property engines(ByVal type As String, ByVal cpuIndex As Integer) As Integer
        Get
            Dim tableName As String = dataTableName(type)
            Dim table As DataTable = Nothing
            For Each table In ProcessorDataSet.Tables
                If tableName = table.TableName Then
                    Return table.Rows(cpuIndex).Item("Engines")
                End If
            Next table
            Return 0
        End Get
    End Property

    ReadOnly Property MIPS(ByVal type As String, ByVal cpuIndex As Integer) As Double
        Get
            Dim tableName As String = dataTableName(type)
            Dim table As DataTable = Nothing
            For Each table In ProcessorDataSet.Tables
                If tableName = table.TableName Then
                    Return table.Rows(cpuIndex).Item("MIPS")
                End If
            Next table
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Divides MIPS by Engines for the row and rounds more coarsely as the value grows. For
    ''' example, 256/3 = 85.333 gives 85.33, 1500/2 = 750 gives 750.0, and 2469/2 = 1234.5 gives
    ''' 1234.
    ''' </summary>
    ReadOnly Property OneEngineMIPS(ByVal type As String, ByVal cpuIndex As Integer) As Double
        Get
            Dim tableName As String = dataTableName(type)
            Dim table As DataTable = Nothing
            For Each table In ProcessorDataSet.Tables
                If tableName = table.TableName Then
                    Dim result As Double
                    result = table.Rows(cpuIndex).Item("MIPS") / table.Rows(cpuIndex).Item("Engines")
                    If result < 100 Then Return Math.Round(result, 2)
                    If result < 1000 Then Return Math.Round(result, 1)
                    Return Math.Round(result, 0)
                End If
            Next table
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Searches the master table rather than a derived one and returns "Y" when no row has this
    ''' exact processor string.
    ''' </summary>
    ReadOnly Property HiperDispatch(ByVal processor As String) As String
        Get
            Dim row As DataRow = Nothing
            For Each row In cpuTable.Rows
                If row.Item("Processor") = processor Then
                    Return row.Item("HiperDispatch")
                End If
            Next row
            Return "Y"
        End Get
    End Property

    Public Sub New()
        ' Open the new XML file.
        Dim cpuFileName As String = "CPUMIPSZ.XML"
        ' The file name is tried first relative to the current directory, and then under the fixed
        ' folder. If both reads fail, a message is shown and the second exception is rethrown, so
        ' construction fails.
        Try
            ProcessorDataSet.ReadXml(cpuFileName)
        Catch missingCPUFile As Exception
            Try
                ProcessorDataSet.ReadXml("C:\GARTEVIO" + "\" + cpuFileName)
            Catch noCPUFile As Exception
                MsgBox("Critical Configuration File: " + cpuFileName + " not found.")
                Throw noCPUFile
            End Try
        End Try
        ' The first table read from the file is the master that every derived table is copied
        ' from.
        cpuTable = ProcessorDataSet.Tables(0)
        ' get nwayeff values
        Dim row As DataRow
        Dim processor As String
        For Each row In cpuTable.Rows
            processor = row.Item("Processor")
            ' AndAlso keeps Substring from running on values of six characters or fewer, so only
            ' names longer than six that start with "2827-7" count. Each match stores MIPS per
            ' engine into nwayeff at the engine count, e.g. 4 engines and 2000 MIPS give
            ' nwayeff(4) = 500.
            If row.Item("Processor").ToString.Length > 6 AndAlso row.Item("Processor").ToString.Substring(0, 6) = "2827-7" Then
                nwayeff(row.Item("Engines")) = row.Item("MIPS") / row.Item("Engines")
            End If
        Next row
        ' If no matching two-engine row was loaded, nwayeff(2) stays zero, and the application
        ' ends after the message.
        If nwayeff(2) = 0.0 Then
            MsgBox("CPUMIPSZ.XML file is invalid." + vbCrLf + "Please check your installation.")
            End
        End If
    End Sub

    ' Ensure consistency between XML file and our internal object. This may involve some
    ' alterations. Use the dataSet for data and the table name for description
    Private Sub verifyTableName(ByVal name As String)
        Dim table As DataTable
        ' An existing table with this name is reused, so each derived table is built at most once
        ' per instance.
        For Each table In ProcessorDataSet.Tables
            If table.TableName = name Then Exit Sub
        Next table
        Select Case name
            Case TableNameI
                Dim newTable As DataTable
                newTable = cpuTable.Copy
                ' remove extra columns for engines, MIPS, zAAP
                newTable.Columns.Remove(newTable.Columns(3))
                newTable.Columns.Remove(newTable.Columns(3))
                newTable.Columns.Remove(newTable.Columns(3))
                newTable.TableName = name
                ProcessorDataSet.Tables.Add(newTable)
            Case "DISPCPUZ"
                Dim zAAPTable As DataTable
                zAAPTable = cpuTable.Copy
                ' remove rows without Z
                Dim row As DataRow
                ' Matching rows are collected first and removed afterwards, because removing rows
                ' while enumerating the same Rows collection would invalidate the enumeration.
                Dim removeList As New ArrayList
                For Each row In zAAPTable.Rows
                    If row.Item("ZAAP") <> "Z" Then
                        removeList.Add(row)
                    End If
                Next row
                For Each row In removeList
                    zAAPTable.Rows.Remove(row)
                Next row
                ' remove extra columns for engines, MIPS, and zAAP
                zAAPTable.Columns.Remove(zAAPTable.Columns(3))
                zAAPTable.Columns.Remove(zAAPTable.Columns(3))
                zAAPTable.Columns.Remove(zAAPTable.Columns(3))
                zAAPTable.TableName = name
                Debug.WriteLine("" + vbCr + zAAPTable.PrimaryKey.ToString)
                ' Committing the row removals leaves the copied table with no pending changes
                ' before it is added to the DataSet.
                zAAPTable.AcceptChanges()
                ProcessorDataSet.Tables.Add(zAAPTable)
            Case "DISPCPUI"
                Dim zIIPTable As DataTable
                zIIPTable = cpuTable.Copy
                ' remove rows without I
                Dim row As DataRow
                Dim removeList As New ArrayList
                For Each row In zIIPTable.Rows
                    If row.Item("ZIIP") <> "I" Then
                        removeList.Add(row)
                    End If
                Next row
                For Each row In removeList
                    zIIPTable.Rows.Remove(row)
                Next row
                ' remove extra columns for engines, MIPS, and zIIP
                zIIPTable.Columns.Remove(zIIPTable.Columns(3))
                zIIPTable.Columns.Remove(zIIPTable.Columns(3))
                zIIPTable.Columns.Remove(zIIPTable.Columns(3))
                zIIPTable.TableName = name
                zIIPTable.AcceptChanges()
                ProcessorDataSet.Tables.Add(zIIPTable)
        End Select

    End Sub

    ''' <summary>
    ''' types and tableNames are parallel arrays where the same index pairs a type with its table,
    ''' e.g. "zIIP" at index 3 gives "DISPCPUI".
    ''' </summary>
    Dim types() As String = {"", "GCP", "zAAP", "zIIP"}
    Dim tableNames() As String = {"", TableNameI, "DISPCPUZ", "DISPCPUI"}


    Private Function dataTableName(ByVal type As String) As String
        Dim i As Integer
        For i = types.GetLowerBound(0) To types.GetUpperBound(0)
            If types(i) = type Then
                Return tableNames(i)
            End If
        Next i
        ' Any type not in the types array is rejected here, and this also guards every property
        ' and lookup that calls this function.
        Throw New Exception("Invalid value for CPUData type")
    End Function

    ''' <summary>
    ''' Builds the table if needed and returns the position of the first row whose Processor equals
    ''' proc exactly, or -1 if none does. That position is the cpuIndex the indexed properties
    ''' expect.
    ''' </summary>
    Function getIndex(ByVal type As String, ByVal proc As String) As Integer
        Dim tableName As String = dataTableName(type)
        verifyTableName(tableName)
        Dim table As DataTable = Nothing
        For Each table In ProcessorDataSet.Tables
            If tableName = table.TableName Then
                Exit For
            End If
        Next table
        Dim i As Integer
        For i = 0 To table.Rows.Count - 1
            Dim row As DataRow = table.Rows(i)
            If row.Item("Processor") = proc Then
                Return i
            End If
        Next i
        Return -1
    End Function

    ''' <summary>
    ''' Works like getIndex but matches only the first four characters, so the first row sharing
    ''' that prefix wins. proc must have at least four characters, or Substring throws.
    ''' </summary>
    Public Function getIndexForFamily(ByVal type As String, ByVal proc As String) As Integer
        ' 2721 temp fix
        Dim tableName As String = dataTableName(type)
        verifyTableName(tableName)
        Dim table As DataTable = Nothing
        For Each table In ProcessorDataSet.Tables
            If tableName = table.TableName Then
                Exit For
            End If
        Next table
        Dim i As Integer
        For i = 0 To table.Rows.Count - 1
            Dim row As DataRow = table.Rows(i)
            If row.Item("Processor").ToString.Substring(0, 4) = proc.Substring(0, 4) Then
                Return i
            End If
        Next i
        Return -1

    End Function

End Class
