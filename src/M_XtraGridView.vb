' Helpers that adjust DevExpress grid behaviour, each meant to be called from a grid or view event
' handler the form wires up. The popup handler renames English menu captions to Slovak, the row
' style handler colours the auto filter row, and the key handler copies the focused cell's display
' text. Two user actions filter the focused column by the focused cell's value and export the view
' to an xlsx file. Errors from the filter and export actions go through zobr_chybu, while copy
' errors are dropped.
Imports DevExpress.XtraGrid

Module M_XtraGridView

    'zmena popupmenu gridview do slovenciny
    Public Sub gridview_PopupMenuShowing(g As DevExpress.XtraGrid.Views.Grid.GridView, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        ' Each item's caption is compared by exact, case-sensitive equality against every English
        ' caption, so an unmatched caption stays English. A renamed caption matches no later
        ' check, so one item is never renamed twice.
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Column Then
            Dim xsubmenu As DevExpress.XtraGrid.Menu.GridViewColumnMenu = e.Menu
            For Each xpolozka As DevExpress.Utils.Menu.DXMenuItem In xsubmenu.Items
                If xpolozka.Caption = "Sort Ascending" Then
                    xpolozka.Caption = "Zoradiť A - Z"
                End If
                If xpolozka.Caption = "Sort Descending" Then
                    xpolozka.Caption = "Zoradiť Z - A"
                End If
                If xpolozka.Caption = "Clear Sorting" Then
                    xpolozka.Caption = "Zruš radenie"
                End If
                If xpolozka.Caption = "Group By This Column" Then
                    xpolozka.Caption = "Vytvor skupinu podľa tohto stĺpca"
                End If
                If xpolozka.Caption = "Hide Group By Box" Then
                    xpolozka.Caption = "Skry riadok skupín"
                End If
                If xpolozka.Caption = "Show Group By Box" Then
                    xpolozka.Caption = "Zobraz riadok skupín"
                End If
                If xpolozka.Caption = "Split" Then
                    xpolozka.Caption = "Rozdeľ okno"
                End If
                If xpolozka.Caption = "Remove Split" Then
                    xpolozka.Caption = "Zruš rozdelenie okna"
                End If
                If xpolozka.Caption = "Remove This Column" Then
                    xpolozka.Caption = "Skry tento stĺpec"
                End If
                If xpolozka.Caption = "Column Chooser" Then
                    xpolozka.Caption = "Výber stĺpcov"
                End If
                If xpolozka.Caption = "Best Fit" Then
                    xpolozka.Caption = "Napasuj stĺpec"
                End If
                If xpolozka.Caption = "Best Fit (all columns)" Then
                    xpolozka.Caption = "Napasuj všetky stĺpce"
                End If
                If xpolozka.Caption = "Filter Editor..." Then
                    xpolozka.Caption = "Tvorba a editácia filtra"
                End If
                If xpolozka.Caption = "Show Find Panel" Then
                    xpolozka.Caption = "Zobraziť riadok hľadania"
                End If
                If xpolozka.Caption = "Hide Find Panel" Then
                    xpolozka.Caption = "Skryť riadok hľadania"
                End If
                If xpolozka.Caption = "Hide Auto Filter Row" Then
                    xpolozka.Caption = "Skryť automatický filter stĺpcov"
                End If
                If xpolozka.Caption = "Show Auto Filter Row" Then
                    xpolozka.Caption = "Zobraziť automatický filter stĺpcov"
                End If
                If xpolozka.Caption = "Column/Band Chooser" Then
                    xpolozka.Caption = "Výber stĺpcov/Skupín "
                End If
            Next
        End If
        ' The group panel menu repeats the Split, Remove Split and Hide Group By Box translations
        ' from the column menu, so edit both branches together to keep the wording consistent.
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Group Then
            Dim xsubmenu As DevExpress.XtraGrid.Menu.GridViewGroupPanelMenu = e.Menu
            For Each xpolozka As DevExpress.Utils.Menu.DXMenuItem In xsubmenu.Items
                If xpolozka.Caption = "Full Expand" Then
                    xpolozka.Caption = "Rozbaľ všetko"
                End If
                If xpolozka.Caption = "Full Collapse" Then
                    xpolozka.Caption = "Zbaľ všetko"
                End If
                If xpolozka.Caption = "Clear Grouping" Then
                    xpolozka.Caption = "Zruš skupiny"
                End If
                If xpolozka.Caption = "Split" Then
                    xpolozka.Caption = "Rozdeľ okno"
                End If
                If xpolozka.Caption = "Remove Split" Then
                    xpolozka.Caption = "Zruš rozdelenie okna"
                End If
                If xpolozka.Caption = "Hide Group By Box" Then
                    xpolozka.Caption = "Skry riadok skupín"
                End If
            Next
        End If
    End Sub

    Public Sub ZmenaStyluAutoFind(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        'aby sa zmenila farba pozadia vyhľadávacieho riadku
        Dim farba As Color
        ' Only the auto filter row gets the new background; every other row keeps its appearance.
        ' The colour is read from the FarbaVyhl setting on each call, so a changed setting shows
        ' on the next repaint.
        If e.RowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
            e.Appearance.BackColor = My.Settings("FarbaVyhl")
        End If
    End Sub

    Public Sub grid_KeyDown(gr As GridControl, e As System.Windows.Forms.KeyEventArgs)
        Try
            ' Copying needs both Ctrl+C and the copycell setting. It copies the formatted display
            ' text, so a date shows as formatted in the grid rather than as the raw value.
            If (e.Control AndAlso e.KeyCode = Keys.C) AndAlso My.Settings.copycell Then
                Dim View As DevExpress.XtraGrid.Views.Grid.GridView = gr.FocusedView
                Clipboard.SetText(View.GetFocusedDisplayText())
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub VybPodmPodlaSlpca(gw As DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            ' The auto filter row is shown so the user can see and edit the condition applied
            ' below.
            gw.OptionsView.ShowAutoFilterRow = True
            Dim filterCriteriaString As String = gw.FocusedColumn.FieldName & " = '" & gw.GetFocusedRowCellValue(gw.FocusedColumn) & "'"
            ' The filter keeps only rows whose value in the focused column equals the focused
            ' cell's value. For example, focusing "Nitra" in column Mesto leaves only the Nitra
            ' rows. It replaces any earlier filter on that column.
            Dim filterInfo As New DevExpress.XtraGrid.Columns.ColumnFilterInfo(gw.GetFocusedRowCellValue(gw.FocusedColumn))
            gw.FocusedColumn.FilterInfo = filterInfo
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Public Sub ExportGridToXls(g As DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            Dim s As String
            Dim sfd As New SaveFileDialog()
            Dim domain_name = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            ' The Documents folder and the xlsx filter are set only when prazdna returns false for
            ' the path and the folder exists; otherwise the dialog opens with its defaults and no
            ' filter.
            If Not prazdna(domain_name) AndAlso IO.Directory.Exists(domain_name) Then
                sfd.InitialDirectory = domain_name
                sfd.Filter = "Excel súbory|*.xlsx"
            End If
            If sfd.ShowDialog() = DialogResult.OK Then
                s = sfd.FileName
            Else
                ' Cancelling the dialog leaves without exporting anything.
                Exit Sub
            End If
            g.ExportToXlsx(s)
            ' The exported file is opened with its associated application. A failure in either
            ' step is reported through zobr_chybu with the method name.
            Process.Start(s)
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

End Module
