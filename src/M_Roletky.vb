' Configures DevExpress dropdown editors so each one picks rows from a table in a shared DataSet:
' LookUpEdit and GridLookUpEdit controls, and their repository-item forms used as editors inside
' grids. Each procedure wraps one named table in a new BindingSource and binds it to the editor.
' It sets a key column as ValueMember and a text column as DisplayMember, then rebuilds the
' dropdown's columns from scratch so the key is hidden and the text is shown. Some procedures take
' an integer switch or a filter string that narrows the rows, through either BindingSource.Filter
' or a column filter on the popup grid view. If the named table is missing, setting DataMember
' throws; every procedure reports exceptions through zobr_chybu and does not rethrow them, so the
' caller gets no error back.
Imports System.Reflection
Imports DevExpress.XtraEditors.Repository

Module M_Roletky

    ''' <summary>
    ''' Fills a GridLookUpEdit with users from T_Uzivatelia. C receives the binding and the key and
    ''' display members, while G, the GridView passed alongside it, receives the columns and view
    ''' options. DS is taken ByRef but never reassigned here, so the caller's reference is
    ''' unchanged.
    ''' </summary>
    Public Sub GridLookUpUzivatelia(ByRef DS As DataSet, ByVal C As DevExpress.XtraEditors.GridLookUpEdit, ByVal G As DevExpress.XtraGrid.Views.Grid.GridView, ByVal IbaPlat As Integer)
        Try
            ' A fresh BindingSource on each call gives this editor its own current-row position,
            ' so choosing a row here does not move the position of other bindings over the same
            ' table.
            Dim bs As New BindingSource
            bs.DataSource = DS
            bs.DataMember = "T_Uzivatelia"

            C.Properties.DataSource = bs
            ' ValueMember decides what EditValue holds. For example, picking the row with KodUziv
            ' 7 stores 7 in EditValue, while the box shows that row's Meno.
            C.Properties.ValueMember = "KodUziv"
            C.Properties.DisplayMember = "Meno"
            ' An empty NullText makes a null EditValue show as a blank box rather than placeholder
            ' text.
            C.Properties.NullText = ""

            ' Clearing first makes the call repeatable on the same view. A second call rebuilds
            ' the two columns instead of appending duplicates, and it also removes any Aktiv
            ' filter column that an earlier call added.
            G.Columns.Clear()

            Dim KodUziv As New DevExpress.XtraGrid.Columns.GridColumn
            KodUziv.FieldName = "KodUziv"
            KodUziv.Caption = "KodUziv"
            G.Columns.Add(KodUziv)
            ' The key column is present but hidden, so the popup lists names only.
            G.Columns("KodUziv").Visible = False

            'meno
            Dim Meno As New DevExpress.XtraGrid.Columns.GridColumn
            Meno.FieldName = "Meno"
            Meno.Caption = "Meno"
            ' Sorting on Meno orders the popup by name, whatever the row order in the table.
            Meno.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            G.Columns.Add(Meno)
            G.Columns("Meno").Visible = True

            ' With the filter panel never shown, the user has no panel in which to see or remove
            ' the Aktiv filter set below.
            G.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            G.OptionsView.ShowFooter = False
            G.OptionsView.ShowColumnHeaders = False
            ' Only IbaPlat = 1 sets a filter, [Aktiv] = True, on a hidden column added to G for
            ' the Aktiv field. Any other value, including 0, leaves the list unfiltered.
            If IbaPlat = 1 Then G.Columns.AddField("Aktiv").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Aktiv] = True")
            G.OptionsView.ColumnAutoWidth = True
            ' Best fit runs last, after all columns and options are in place, so the widths are
            ' measured on the final layout; with ColumnAutoWidth on, the columns also fill the
            ' view's width.
            G.BestFitColumns()
        Catch ex As Exception
            ' The message holds the method name from reflection, two line breaks and the full
            ' exception text. Because the exception is swallowed, the editor keeps whatever
            ' settings were applied before the failing step.
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Binds V_Moduly_TypySuborov to a LookUpEdit, storing KodTypSub and showing TypSub. Rows can
    ''' be narrowed by a filter expression that is applied to the BindingSource after binding.
    ''' </summary>
    Public Sub LookUpEdit_ModulTypSubor(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit, filter As String)
        Try
            ' Removing the old columns first keeps repeated calls from stacking duplicate column
            ' definitions.
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "V_Moduly_TypySuborov"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodTypSub"
            G.Properties.DisplayMember = "TypSub"

            'kod
            Dim KodTypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTypSub.FieldName = "KodTypSub"
            KodTypSub.Caption = "Kód"
            G.Properties.Columns.Add(KodTypSub)
            G.Properties.Columns("KodTypSub").Visible = False

            'kod modulu
            Dim KodModul As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodModul.FieldName = "KodModul"
            KodModul.Caption = "Kód modul"
            G.Properties.Columns.Add(KodModul)
            ' Hidden columns still belong to the bound rows, so the filter expression can test
            ' KodModul even though the user never sees it.
            G.Properties.Columns("KodModul").Visible = False

            'Typ
            Dim TypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            TypSub.FieldName = "TypSub"
            TypSub.Caption = "Typ"
            G.Properties.Columns.Add(TypSub)
            G.Properties.Columns("TypSub").Visible = True
            ' Ascending sort on TypSub orders the dropdown alphabetically by type.
            G.Properties.Columns("TypSub").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            ' The filter is applied only when prazdna returns False for it; otherwise every row is
            ' shown. It uses BindingSource filter syntax over the view's columns. For example,
            ' "KodModul = 3" keeps only the rows whose KodModul is 3, and the editor updates at
            ' once because it is already bound to bs.
            If prazdna(filter) = False Then bs.Filter = filter

            G.Properties.NullText = ""
            ' Header row hidden, since only one column is visible.
            G.Properties.ShowHeader = False

        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' LookUpEdit s modulmi
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub LookUpEdit_Modul(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_Moduly, storing KodModul and showing Modul. It follows the same pattern as
        ' LookUpEdit_ModulTypSubor but takes no filter.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_Moduly"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodModul"
            G.Properties.DisplayMember = "Modul"

            'kod
            Dim KodModul As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodModul.FieldName = "KodModul"
            KodModul.Caption = "Kód"
            G.Properties.Columns.Add(KodModul)
            G.Properties.Columns("KodModul").Visible = False

            'Modul
            Dim Modul As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            Modul.FieldName = "Modul"
            Modul.Caption = "Modul"
            G.Properties.Columns.Add(Modul)
            G.Properties.Columns("Modul").Visible = True
            ' Sorting on Modul orders the module names in the dropdown.
            G.Properties.Columns("Modul").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' LookUpEdit s typmi suborov
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub ci_LookUpEdit_TypSubor(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
        ' Repository-item form: columns, data source and members are set on the item itself rather
        ' than on Properties, so every grid cell that uses this item shares one configuration.
        Try
            G.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            ' Uses the same table and members as LookUpEdit_TypSub, so a value picked in a grid
            ' cell matches the standalone editor.
            bs.DataMember = "T_Cis_TypSubor"

            G.DataSource = bs
            G.ValueMember = "KodTypSub"
            G.DisplayMember = "TypSub"

            'kod
            Dim KodTypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTypSub.FieldName = "KodTypSub"
            KodTypSub.Caption = "Kód"
            G.Columns.Add(KodTypSub)
            G.Columns("KodTypSub").Visible = False

            'Typ sub
            Dim TypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            TypSub.FieldName = "TypSub"
            TypSub.Caption = "Typ"
            G.Columns.Add(TypSub)
            G.Columns("TypSub").Visible = True
            G.Columns("TypSub").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.NullText = ""
            G.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Repository-item counterpart of GridLookUpUzivatelia. Instead of a separate GridView
    ''' argument, the popup columns and options are set on g.View, which belongs to the item.
    ''' </summary>
    Public Sub ciGridLookUpUzivatelia(ByRef DS As DataSet, ByVal g As RepositoryItemGridLookUpEdit, ByVal IbaPlat As Integer)
        Try
            Dim bs As New BindingSource
            bs.DataSource = DS
            bs.DataMember = "T_Uzivatelia"

            g.DataSource = bs
            g.ValueMember = "KodUziv"
            g.DisplayMember = "Meno"
            g.NullText = ""

            ' Clearing g.View before adding columns keeps repeated calls from duplicating columns,
            ' and it also drops an Aktiv filter column left over from an earlier call.
            g.View.Columns.Clear()

            Dim KodUziv As New DevExpress.XtraGrid.Columns.GridColumn
            KodUziv.FieldName = "KodUziv"
            KodUziv.Caption = "KodUziv"
            g.View.Columns.Add(KodUziv)
            g.View.Columns("KodUziv").Visible = False

            'meno
            Dim Meno As New DevExpress.XtraGrid.Columns.GridColumn
            Meno.FieldName = "Meno"
            Meno.Caption = "Meno"
            Meno.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            g.View.Columns.Add(Meno)
            g.View.Columns("Meno").Visible = True

            g.View.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            g.View.OptionsView.ShowFooter = False
            g.View.OptionsView.ShowColumnHeaders = False

            ' Same rule as the standalone picker: only IbaPlat = 1 sets the [Aktiv] = True filter,
            ' on a hidden column added to the view for Aktiv. Any other value shows every user.
            If IbaPlat = 1 Then g.View.Columns.AddField("Aktiv").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Aktiv] = True")
            g.View.OptionsView.ColumnAutoWidth = True
            ' Best fit on the item's view sizes the popup columns to the user names it holds.
            g.View.BestFitColumns()
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a GridLookUpEdit with T_Firmy_Osoby rows, storing KODosoby and showing PlneMeno, with
    ''' the columns set on the GridView G passed alongside it.
    ''' </summary>
    Public Sub GridLookUpFirmyOsoby(ByRef DS As DataSet, ByVal C As DevExpress.XtraEditors.GridLookUpEdit, ByVal G As DevExpress.XtraGrid.Views.Grid.GridView, ByVal IbaPlat As Integer)
        Try
            Dim bs As New BindingSource
            bs.DataSource = DS
            bs.DataMember = "T_Firmy_Osoby"

            C.Properties.DataSource = bs
            C.Properties.ValueMember = "KODosoby"
            C.Properties.DisplayMember = "PlneMeno"
            C.Properties.NullText = ""

            ' Rebuilding the columns from an empty collection makes the method safe to call again
            ' on the same view.
            G.Columns.Clear()

            Dim KODosoby As New DevExpress.XtraGrid.Columns.GridColumn
            KODosoby.FieldName = "KODosoby"
            KODosoby.Caption = "KODosoby"
            G.Columns.Add(KODosoby)
            G.Columns("KODosoby").Visible = False

            'plne meno
            Dim PlneMeno As New DevExpress.XtraGrid.Columns.GridColumn
            PlneMeno.FieldName = "PlneMeno"
            PlneMeno.Caption = "PlneMeno"
            ' The popup is ordered by PlneMeno in ascending order.
            PlneMeno.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            G.Columns.Add(PlneMeno)
            G.Columns("PlneMeno").Visible = True

            G.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            G.OptionsView.ShowFooter = False
            G.OptionsView.ShowColumnHeaders = False

            ' Only IbaPlat = 1 adds a hidden Aktiv column whose filter keeps rows where Aktiv is
            ' True. The repository-item version, ciGridLookUpFirmyOsoby, filters on Vymazane
            ' instead, so the two can list different rows for the same data.
            If IbaPlat = 1 Then G.Columns.AddField("Aktiv").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Aktiv] = True")
            G.OptionsView.ColumnAutoWidth = True
            G.BestFitColumns()
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Fills a GridLookUpEdit from T_Firmy, storing KodFirmy and showing NazovFirmy. The IbaPlat
    ''' argument does not affect the result: no filter is set, so every row in T_Firmy is listed.
    ''' </summary>
    Public Sub GridLookUpFirmy(ByRef DS1 As DataSet, ByVal C As DevExpress.XtraEditors.GridLookUpEdit, ByVal G As DevExpress.XtraGrid.Views.Grid.GridView, ByVal IbaPlat As Integer)
        Try
            Dim bs As New BindingSource
            bs.DataSource = DS1
            bs.DataMember = "T_Firmy"

            C.Properties.DataSource = bs
            C.Properties.ValueMember = "KodFirmy"
            C.Properties.DisplayMember = "NazovFirmy"
            C.Properties.NullText = ""

            G.Columns.Clear()

            Dim KodFirmy As New DevExpress.XtraGrid.Columns.GridColumn
            KodFirmy.FieldName = "KodFirmy"
            KodFirmy.Caption = "KodFirmy"
            G.Columns.Add(KodFirmy)
            G.Columns("KodFirmy").Visible = False

            Dim NazovFirmy As New DevExpress.XtraGrid.Columns.GridColumn
            NazovFirmy.FieldName = "NazovFirmy"
            NazovFirmy.Caption = "NazovFirmy"
            ' Companies are listed sorted by NazovFirmy.
            NazovFirmy.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            G.Columns.Add(NazovFirmy)
            G.Columns("NazovFirmy").Visible = True

            G.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            G.OptionsView.ShowFooter = False
            ' Unlike the other grid pickers here, this popup shows its column headers, and no best
            ' fit is applied.
            G.OptionsView.ShowColumnHeaders = True
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Repository-item picker over T_Pracoviska that always stores KodPrac. CoVystup only chooses
    ''' which text appears in the edit box once a row is chosen.
    ''' </summary>
    Public Sub ciGridLookUpNazovPracoviska(ByRef DS As DataSet, ByVal G As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, Optional ByVal CoVystup As Integer = 1)
        Try
            Dim bs As New BindingSource
            bs.DataSource = DS
            bs.DataMember = "T_Pracoviska"

            G.DataSource = bs
            G.ValueMember = "KodPrac"

            ' CoVystup 1, the default, shows NazovPracoviska; any other value, such as 0 or 2,
            ' shows CisloPracKalk. The stored KodPrac is the same in both cases.
            If CoVystup = 1 Then
                G.DisplayMember = "NazovPracoviska"
            Else
                G.DisplayMember = "CisloPracKalk"
            End If

            G.NullText = ""

            G.View.Columns.Clear()

            Dim KodPrac As New DevExpress.XtraGrid.Columns.GridColumn
            KodPrac.FieldName = "KodPrac"
            KodPrac.Caption = "KodPrac"
            G.View.Columns.Add(KodPrac)
            G.View.Columns("KodPrac").Visible = False

            ' Both CisloPracKalk and NazovPracoviska are visible in the popup, so the user sees
            ' the number and the name whichever one the box displays.
            Dim CisloPracKalk As New DevExpress.XtraGrid.Columns.GridColumn
            CisloPracKalk.FieldName = "CisloPracKalk"
            CisloPracKalk.Caption = "Číslo prac. Kalk"
            G.View.Columns.Add(CisloPracKalk)
            G.View.Columns("CisloPracKalk").Visible = True

            Dim NazovPracoviska As New DevExpress.XtraGrid.Columns.GridColumn
            NazovPracoviska.FieldName = "NazovPracoviska"
            NazovPracoviska.Caption = "Názov pracoviska"
            G.View.Columns.Add(NazovPracoviska)
            ' No sort order or filter is set, so rows appear in the order the BindingSource
            ' supplies them.
            G.View.Columns("NazovPracoviska").Visible = True

            G.View.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            G.View.OptionsView.ShowFooter = False
            ' Headers are hidden even though two columns are visible.
            G.View.OptionsView.ShowColumnHeaders = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Vypln GridLookUpEditu pre firmy
    ''' </summary>
    ''' <param name="DS">Dataset kam sa napulania tabulka s firmami T_Firmy_Osoby</param>
    ''' <param name="C">Nazov GridLookUpEditu do ktoreho sa napulania firmy</param>
    ''' <param name="IbaPlat">0 - zobrazi vsetky aj vymazane 1 =zobrazit iba nevymazane</param>
    ''' <remarks></remarks>
    Public Sub ciGridLookUpFirmyOsoby(ByRef DS As DataSet, ByVal C As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, ByVal IbaPlat As Integer)
        Try
            ' Same table and members as GridLookUpFirmyOsoby, but here the data source and the
            ' popup view belong to the repository item C.
            Dim bs As New BindingSource
            bs.DataSource = DS
            bs.DataMember = "T_Firmy_Osoby"

            C.DataSource = bs
            C.ValueMember = "KODosoby"
            C.DisplayMember = "PlneMeno"
            C.NullText = ""

            ' Clearing C.View first keeps repeated calls from duplicating columns, and it also
            ' removes an earlier Vymazane filter column.
            C.View.Columns.Clear()

            Dim KODosoby As New DevExpress.XtraGrid.Columns.GridColumn
            KODosoby.FieldName = "KODosoby"
            KODosoby.Caption = "KODosoby"
            C.View.Columns.Add(KODosoby)
            C.View.Columns("KODosoby").Visible = False

            'plne meno
            Dim PlneMeno As New DevExpress.XtraGrid.Columns.GridColumn
            PlneMeno.FieldName = "PlneMeno"
            PlneMeno.Caption = "PlneMeno"
            PlneMeno.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            C.View.Columns.Add(PlneMeno)
            C.View.Columns("PlneMeno").Visible = True

            C.View.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            C.View.OptionsView.ShowFooter = False
            ' The filter panel and headers are hidden so the popup shows only the name list.
            C.View.OptionsView.ShowColumnHeaders = False

            ' Only IbaPlat = 1 hides rows whose Vymazane is True. Any other value, not just 0,
            ' shows all rows, deleted ones included. The filter goes on a hidden column added to
            ' the view for Vymazane.
            If IbaPlat = 1 Then C.View.Columns.AddField("Vymazane").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Vymazane] = False")
            C.View.OptionsView.ColumnAutoWidth = True
            ' Column widths are fitted after any Vymazane filter is in place.
            C.View.BestFitColumns()
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    Public Sub LookUpEdit_PravnaForma(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_PravFormy to a LookUpEdit, storing KodPravForma and showing PravForma,
        ' sorted by name with no header row.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_PravFormy"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodPravForma"
            G.Properties.DisplayMember = "PravForma"

            'kod
            Dim KodPravForma As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodPravForma.FieldName = "KodPravForma"
            KodPravForma.Caption = "Kód"
            G.Properties.Columns.Add(KodPravForma)
            ' The key is kept as a hidden column, while EditValue still receives it through
            ' ValueMember.
            G.Properties.Columns("KodPravForma").Visible = False

            'Pravna forma
            Dim PravForma As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            PravForma.FieldName = "PravForma"
            PravForma.Caption = "Právna forma"
            G.Properties.Columns.Add(PravForma)
            G.Properties.Columns("PravForma").Visible = True
            G.Properties.Columns("PravForma").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    Public Sub LookUpEdit_TypKont(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_TypyKont, storing KodTypKont and showing TypKont. ciLookUpEdit_TypKont
        ' builds the same list on a repository item.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_TypyKont"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodTypKont"
            G.Properties.DisplayMember = "TypKont"

            'kod
            Dim KodTypKont As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTypKont.FieldName = "KodTypKont"
            KodTypKont.Caption = "Kód"
            G.Properties.Columns.Add(KodTypKont)
            G.Properties.Columns("KodTypKont").Visible = False

            'Typ kont
            Dim TypKont As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            TypKont.FieldName = "TypKont"
            TypKont.Caption = "Typ kont."
            G.Properties.Columns.Add(TypKont)
            G.Properties.Columns("TypKont").Visible = True
            ' Contact types are sorted by their text.
            G.Properties.Columns("TypKont").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    Public Sub LookUpEdit_TypSub(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Standalone counterpart of ci_LookUpEdit_TypSubor over T_Cis_TypSubor; only the caption
        ' of the visible column differs.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_TypSubor"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodTypSub"
            G.Properties.DisplayMember = "TypSub"

            'kod
            Dim KodTypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTypSub.FieldName = "KodTypSub"
            KodTypSub.Caption = "Kód"
            G.Properties.Columns.Add(KodTypSub)
            G.Properties.Columns("KodTypSub").Visible = False

            'Typ sub
            Dim TypSub As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            TypSub.FieldName = "TypSub"
            TypSub.Caption = "Typ súboru."
            G.Properties.Columns.Add(TypSub)
            G.Properties.Columns("TypSub").Visible = True
            ' Ascending sort on TypSub orders the file types alphabetically.
            G.Properties.Columns("TypSub").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' LookUps prida sa tam zdroj firmy s kodmi.
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub LookUpEdit_ZdrojFirmy(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_ZdrojeFirmy, storing KodZdrojFirmy and showing ZdrojFirmy in a single sorted
        ' column.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_ZdrojeFirmy"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodZdrojFirmy"
            G.Properties.DisplayMember = "ZdrojFirmy"

            'kod
            Dim KodZdrojFirmy As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodZdrojFirmy.FieldName = "KodZdrojFirmy"
            KodZdrojFirmy.Caption = "Kód"
            G.Properties.Columns.Add(KodZdrojFirmy)
            G.Properties.Columns("KodZdrojFirmy").Visible = False

            'Zdroj firmy
            Dim ZdrojFirmy As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            ZdrojFirmy.FieldName = "ZdrojFirmy"
            ZdrojFirmy.Caption = "Zdroj firmy"
            G.Properties.Columns.Add(ZdrojFirmy)
            G.Properties.Columns("ZdrojFirmy").Visible = True
            ' The dropdown is ordered by the source name, not by its code.
            G.Properties.Columns("ZdrojFirmy").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    Public Sub LookUpEdit_Spolocnost(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_Spolocnosti and displays SpolCelyNazov. For the same KodSpol,
        ' ciLookUpEdit_Spolocnost displays SpolSkratka instead, so the two editors show different
        ' text for one stored value.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_Spolocnosti"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodSpol"
            G.Properties.DisplayMember = "SpolCelyNazov"

            'kod
            Dim KodSpol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodSpol.FieldName = "KodSpol"
            KodSpol.Caption = "Kód"
            G.Properties.Columns.Add(KodSpol)
            G.Properties.Columns("KodSpol").Visible = False

            'Cely nazov
            Dim SpolCelyNazov As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            SpolCelyNazov.FieldName = "SpolCelyNazov"
            SpolCelyNazov.Caption = "Spoločnosť"
            G.Properties.Columns.Add(SpolCelyNazov)
            G.Properties.Columns("SpolCelyNazov").Visible = True
            ' Sorting on the full name orders the list as the user reads it.
            G.Properties.Columns("SpolCelyNazov").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sem sa vypisu v roletke Staty.
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub LookUpEdit_Staty(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.LookUpEdit)
        ' Binds T_Cis_Staty, storing KodStat and showing Stat, sorted by name with no header row.
        Try
            G.Properties.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_Staty"

            G.Properties.DataSource = bs
            G.Properties.ValueMember = "KodStat"
            G.Properties.DisplayMember = "Stat"

            'kod
            Dim KodStat As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodStat.FieldName = "KodStat"
            KodStat.Caption = "Kód"
            G.Properties.Columns.Add(KodStat)
            ' The code column stays in the list but hidden; only the state name is visible.
            G.Properties.Columns("KodStat").Visible = False

            'Stat
            Dim Stat As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            Stat.FieldName = "Stat"
            Stat.Caption = "Štát"
            G.Properties.Columns.Add(Stat)
            G.Properties.Columns("Stat").Visible = True
            G.Properties.Columns("Stat").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.Properties.NullText = ""
            G.Properties.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' LookUpEdit pre Titul
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub ciLookUpEdit_TitulOsoba(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit, Optional ByVal fi As Integer = 0)
        ' Binds T_Cis_Tituly to a repository item, storing KodTitul and showing Titul. fi picks
        ' which titles are offered before binding.
        Try
            G.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_Tituly"

            ' fi 0 adds no filter. fi 1 keeps rows where PredZa is 1, and fi 2 keeps rows where
            ' PredZa is 2. Any other value matches no Case and there is no Case Else, so it also
            ' leaves the list unfiltered. For example, fi = 2 lists only titles whose PredZa is 2.
            Select Case fi
                Case 0 ' bez filtra 
                Case 1 ' Pred
                    bs.Filter = "PredZa=1"
                Case 2 ' Za
                    bs.Filter = "PredZa=2"
            End Select


            ' The filter is already set on bs before binding, so the editor receives the narrowed
            ' list from the start.
            G.DataSource = bs
            G.ValueMember = "KodTitul"
            G.DisplayMember = "Titul"

            'kod
            Dim KodTitul As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTitul.FieldName = "KodTitul"
            KodTitul.Caption = "Kód"
            G.Columns.Add(KodTitul)
            G.Columns("KodTitul").Visible = False

            'Titul
            Dim Titul As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            Titul.FieldName = "Titul"
            Titul.Caption = "Titul"
            G.Columns.Add(Titul)
            G.Columns("Titul").Visible = True
            G.Columns("Titul").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.NullText = ""
            ' This picker hides the footer and does not set ShowHeader, so its header row keeps
            ' the repository item's existing setting.
            G.ShowFooter = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' LookUpEdit s typmi kontaktov
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub ciLookUpEdit_TypKont(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit, Optional ByVal fi As Integer = 0)
        Try
            ' Repository-item counterpart of LookUpEdit_TypKont over T_Cis_TypyKont. The fi
            ' argument does not change the list, so every contact type is offered.
            G.Columns.Clear()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_TypyKont"

            G.DataSource = bs
            G.ValueMember = "KodTypKont"
            G.DisplayMember = "TypKont"

            'kod
            Dim KodTypKont As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodTypKont.FieldName = "KodTypKont"
            KodTypKont.Caption = "Kód"
            G.Columns.Add(KodTypKont)
            G.Columns("KodTypKont").Visible = False

            'Typ kont
            Dim TypKont As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            TypKont.FieldName = "TypKont"
            TypKont.Caption = "Typ kont."
            G.Columns.Add(TypKont)
            G.Columns("TypKont").Visible = True
            ' Sorting on TypKont orders the contact types alphabetically.
            G.Columns("TypKont").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.NullText = ""
            G.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' LookUpEdit pre spolocnosti
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="G"></param>
    ''' <remarks></remarks>
    Public Sub ciLookUpEdit_Spolocnost(ByVal ds As DataSet, ByVal G As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
        Try
            G.Columns.Clear()
            ' Repository item over T_Cis_Spolocnosti that stores KodSpol, like
            ' LookUpEdit_Spolocnost.
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "T_Cis_Spolocnosti"

            G.DataSource = bs
            G.ValueMember = "KodSpol"
            ' The short name SpolSkratka is displayed, which keeps grid cells narrow. The stored
            ' KodSpol is the same one the standalone editor uses.
            G.DisplayMember = "SpolSkratka"

            'kod
            Dim KodSpol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            KodSpol.FieldName = "KodSpol"
            KodSpol.Caption = "Kód"
            G.Columns.Add(KodSpol)
            G.Columns("KodSpol").Visible = False

            'Skratka
            Dim SpolSkratka As New DevExpress.XtraEditors.Controls.LookUpColumnInfo
            SpolSkratka.FieldName = "SpolSkratka"
            SpolSkratka.Caption = "Spoločnosť"
            G.Columns.Add(SpolSkratka)
            G.Columns("SpolSkratka").Visible = True
            ' The visible short-name column sets the sort order of the dropdown.
            G.Columns("SpolSkratka").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            G.NullText = ""
            G.ShowHeader = False
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

End Module
