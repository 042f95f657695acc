' Stand-in for the Office Excel interop types that ObdeBex calls (F_DatovaZostava_Nahratie), written for ObdeBex.
' There is no Excel here: the workbook file is read with ExcelDataReader and its cells are handed out as Excel would.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(Filename As String) As Workbook
            Using stream = IO.File.Open(Filename, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Using reader = Global.ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                    Dim data As New DataSet()
                    Do
                        Dim table = data.Tables.Add()
                        For c = 1 To reader.FieldCount
                            table.Columns.Add("", GetType(Object))
                        Next
                        While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            reader.GetValues(values)
                            table.Rows.Add(values)
                        End While
                    Loop While reader.NextResult()
                    Return New Workbook(data)
                End Using
            End Using
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _data As DataSet

        Friend Sub New(data As DataSet)
            _data = data
        End Sub

        ' Sheets are numbered from 1, as in Excel.
        Public ReadOnly Property Sheets(index As Integer) As Worksheet
            Get
                Return New Worksheet(_data.Tables(index - 1))
            End Get
        End Property

        Public Sub Close()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly _table As DataTable

        Friend Sub New(table As DataTable)
            _table = table
        End Sub

        ' Rows and columns are numbered from 1; a cell outside the used range is empty.
        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Dim value As Object = Nothing
                If row >= 1 AndAlso row <= _table.Rows.Count AndAlso column >= 1 AndAlso column <= _table.Columns.Count Then
                    value = _table.Rows(row - 1)(column - 1)
                    If value Is DBNull.Value Then value = Nothing
                End If
                Return New Range(value, row)
            End Get
        End Property

        ' The rows from the first to the last that hold a value; an empty sheet uses its first row.
        Public ReadOnly Property UsedRange As Range
            Get
                Dim first = 0, last = 0
                For r = 1 To _table.Rows.Count
                    For Each v In _table.Rows(r - 1).ItemArray
                        If v IsNot DBNull.Value AndAlso v IsNot Nothing Then
                            If first = 0 Then first = r
                            last = r
                        End If
                    Next
                Next
                If first = 0 Then Return New Range(Nothing, 1, 1)
                Return New Range(Nothing, first, last - first + 1)
            End Get
        End Property
    End Class

    Public Class Range
        Public ReadOnly Property Value As Object
        ' The first row of the range and how many rows it spans.
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Count As Integer

        Friend Sub New(value As Object, Optional row As Integer = 0, Optional count As Integer = 1)
            Me.Value = value
            Me.Row = row
            Me.Count = count
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Nothing, Row, Count)
            End Get
        End Property
    End Class
End Namespace
