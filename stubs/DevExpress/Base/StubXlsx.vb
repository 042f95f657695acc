' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' The xlsx writer behind the ExportToXlsx methods: the served MiniExcel package writes the file.

Namespace DevExpress.Utils

    Public NotInheritable Class StubXlsx
        Private Sub New()
        End Sub

        ''' <summary>Writes the table as a worksheet: a header row of the column captions, then the rows with their own types.</summary>
        Public Shared Sub Save(path As String, table As DataTable)
            Dim names As New List(Of String)
            For Each col As DataColumn In table.Columns
                Dim name = If(String.IsNullOrEmpty(col.Caption), col.ColumnName, col.Caption)
                If names.Contains(name) Then name = col.ColumnName
                names.Add(name)
            Next
            Dim rows As New List(Of Dictionary(Of String, Object))
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim values As New Dictionary(Of String, Object)
                For i = 0 To names.Count - 1
                    values(names(i)) = If(row.IsNull(i), Nothing, row(i))
                Next
                rows.Add(values)
            Next
            If rows.Count = 0 Then rows.Add(names.ToDictionary(Function(n) n, Function(n) CObj(Nothing)))
            If IO.File.Exists(path) Then IO.File.Delete(path)
            MiniExcelLibs.MiniExcel.SaveAs(path, rows)
        End Sub
    End Class

End Namespace
