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
                Return New Range(value)
            End Get
        End Property
    End Class

    Public Class Range
        Public ReadOnly Property Value As Object

        Friend Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class
End Namespace
