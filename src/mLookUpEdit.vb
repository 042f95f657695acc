''' <summary>
''' Binds a LookUpEdit to one named table of a loaded DataSet through its own BindingSource, as the
''' routines of M_Roletky do, with the choices passed in. Errors go to zobr_chybu.
''' </summary>
Module mLookUpEdit

    ''' <summary>
    ''' filter and sort are BindingSource expressions (Nothing for none). columns lists the fields
    ''' shown in the popup; Nothing shows displayMember alone, with columnWidth as its width.
    ''' </summary>
    Public Sub ConfigureLookUpEdit(ByVal edit As DevExpress.XtraEditors.LookUpEdit, ByVal ds As DataSet, ByVal tableName As String,
                                   ByVal valueMember As String, ByVal displayMember As String, ByVal filter As String, ByVal sort As String,
                                   ByVal columns As String(), ByVal allowNull As Boolean, ByVal nullText As String,
                                   ByVal columnWidth As Integer, ByVal showHeader As Boolean)
        Try
            ' The view takes the sort as written, "[col] DESC" included.
            Dim bs As New BindingSource
            bs.DataSource = New DataView(ds.Tables(tableName), filter, sort, DataViewRowState.CurrentRows)

            edit.Properties.DataSource = bs
            edit.Properties.ValueMember = valueMember
            edit.Properties.DisplayMember = displayMember
            edit.Properties.NullText = nullText
            edit.Properties.AllowNullInput = IIf(allowNull, DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)

            edit.Properties.Columns.Clear()
            If columns Is Nothing Then
                edit.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(displayMember, displayMember, columnWidth, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default))
            Else
                For Each c As String In columns
                    edit.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(c, c))
                Next
            End If
            edit.Properties.ShowHeader = showHeader
            edit.Properties.ShowFooter = False
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

End Module
