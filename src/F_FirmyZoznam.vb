' Shows companies from the V_Firmy view in a grid, filtered by search text, checked company types,
' an only-valid switch and duplicate-name or duplicate-ICO flags, with a user-chosen row cap.
' filtruj builds the query and refills SQLDataDS.V_Firmy; Obnovit wraps it and restores the
' focused row. The parameterless constructor turns on selection mode: double-click or the main
' button stores the focused KodFirmy and closes with DialogResult OK. The other constructor keeps
' browsing mode, with add, show, deactivate, delete, export, print and import, and passes its
' progress-bar items to the importer. Load attaches the change handlers only after the first load,
' so setting defaults does not trigger extra reloads.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars

Public Class F_FirmyZoznam
    ''' <summary>
    ''' Set only by the two-argument constructor. In selection mode they stay Nothing, but the
    ''' import button that uses them is hidden there.
    ''' </summary>
    Dim eProgBar As DevExpress.XtraBars.BarEditItem
    Dim RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar

    ''' <summary>
    ''' True only after the parameterless constructor. It routes double-click and the main button to
    ''' VybratFirmu, suppresses the right-click menu and keeps single-select in Obnovit.
    ''' </summary>
    Private _rezimVyberu As Boolean
    ''' <summary>
    ''' In selection mode a caller may preset this so NastavRezimVyberu focuses that company. After
    ''' VybratFirmu it holds the chosen code.
    ''' </summary>
    Private _kodFirmy As Object

    Public Property KodFirmy() As Object
        Get
            Return _kodFirmy
        End Get
        Set(ByVal value As Object)
            _kodFirmy = value
        End Set
    End Property
    ''' <summary>
    ''' The two handlers are detached before the row cap gets its default, so that assignment does
    ''' not run filtruj. LoadData then runs the single initial query, and the handlers are attached
    ''' again at the end.
    ''' </summary>
    Private Sub F_FirmyZoznam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            T_Cis_TypyFirmyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            RemoveHandler C_poc_zazn.EditValueChanged, AddressOf poc_zazn_zmena
            RemoveHandler vpTypFirmy.EditValueChanged, AddressOf vpTypFirmy_EditValueChanged

            ' The space is a thousands separator for display. filtruj removes spaces before CLng,
            ' so this becomes TOP 5000.
            C_poc_zazn.EditValue = "5 000"

            LoadData()

            If _rezimVyberu Then
                'toto sa robi po loaddate ale pred vlozenim do ostatnych handlerov
                NastavRezimVyberu()
            End If

            AddHandler C_poc_zazn.EditValueChanged, AddressOf poc_zazn_zmena
            AddHandler vpTypFirmy.EditValueChanged, AddressOf vpTypFirmy_EditValueChanged
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub LoadData()
        Try
            ' Fills the company-type lookup table before the company query runs.
            Me.T_Cis_TypyFirmyTableAdapter.Fill(Me.SQLDataDS.T_Cis_TypyFirmy)

            filtruj()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Hit-tests the current mouse position, so double-clicks on headers, empty space or the
    ''' auto-filter row do nothing. In selection mode a double-click picks the company; otherwise it
    ''' opens it.
    ''' </summary>
    Private Sub GW_Adr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gwFirmy.DoubleClick
        Try
            Dim view As GridView = CType(sender, GridView)
            Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(pt)

            If info.InRowCell And Not view.IsFilterRow(info.RowHandle) Then
                If _rezimVyberu Then
                    VybratFirmu()
                Else
                    zobrazit_firmu()
                End If
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The context menu appears only outside selection mode, and only on a right-click over a data
    ''' cell.
    ''' </summary>
    Private Sub gwFirmy_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gwFirmy.RowClick
        Try
            If _rezimVyberu Then Return

            Dim view As GridView = gwFirmy
            Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(pt)

            If info.InRowCell And Not view.IsFilterRow(info.RowHandle) And e.Button = MouseButtons.Right Then
                MenuR.ShowPopup(Control.MousePosition)
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens F_Firma without blocking, with n = 0, for the focused row's company code. nova_firma
    ''' uses n = 1 and ShowDialog instead. Nothing opens when the focused row has no code, for
    ''' example when the grid is empty.
    ''' </summary>
    Private Sub zobrazit_firmu()
        Try
            Me.Cursor = Cursors.WaitCursor

            If Not prazdna(gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colKodFirmy)) Then
                Dim f_firma As New F_Firma(Me)
                f_firma.Kodfirmy = CType(gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colKodFirmy), Integer)
                f_firma.StartPosition = FormStartPosition.CenterParent
                f_firma.n = 0
                f_firma.Show()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Every filter fragment starts with " and" so it can follow the "where 1=1" base in any
    ''' combination. Search text and type codes go in as SQL parameters. The row cap and the
    ''' validity and duplicate conditions are literal text.
    ''' </summary>
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim riad, ibaplatne, fulltext, platnost, TypyFirmyFiltraTop, TypFirmyPodmienky, DuplNazovPodmienka, DuplIcoPodmienka As String
            Dim fulltextparam As String = Nothing
            Dim typyParam As New List(Of Object)

            'FULLTEXT
            riad = ""
            ibaplatne = ""
            TypFirmyPodmienky = ""
            TypyFirmyFiltraTop = ""

            DuplNazovPodmienka = ""
            DuplIcoPodmienka = ""

            If Not prazdna(EC_fulltext.EditValue) Then
                ' Example: "  Bratislava " becomes the parameter "%Bratislava%", which is matched
                ' with LIKE against six columns under one shared @FullText name.
                fulltextparam = "%" & EC_fulltext.EditValue.ToString.Trim & "%"
                riad = " and (NazovFirmy like @FullText or Mesto like @FullText or UlicaCislo like @FullText or IcDPH like @FullText or Ico like @FullText or Poznamka like @FullText) "
            End If

            ' Hides companies flagged as deleted (deactivated) when the only-valid switch is on.
            If eIbaPlatne.EditValue = True Then
                ibaplatne = " and Vymazane = 'False'"
            End If

            'TYPFIRMY
            'ak nie je nastaveny filter neupravujem string
            If Not prazdna(vpTypFirmy.EditValue) Then
                ' Example: if checked items have values 3 and 7, the fragment becomes " and (
                ' KodTypFirmy = @Typ0 or KodTypFirmy = @Typ1)" and typyParam becomes {3, 7}. The
                ' suffix is taken from typyParam.Count before Add, so the names match the loop
                ' that binds them below.
                TypFirmyPodmienky = " and ("

                For Each item As CheckedListBoxItem In vpTypFirmy.Properties.Items
                    If item.CheckState = CheckState.Checked Then
                        If TypFirmyPodmienky = " and (" Then
                            TypFirmyPodmienky = TypFirmyPodmienky & " KodTypFirmy = @Typ" & typyParam.Count
                        Else
                            TypFirmyPodmienky = TypFirmyPodmienky & " or KodTypFirmy = @Typ" & typyParam.Count
                        End If
                        typyParam.Add(item.Value)
                    End If
                Next

                TypFirmyPodmienky = TypFirmyPodmienky & ")"
            End If

            ' These conditions use count columns of the view, so only companies sharing a name or
            ' ICO with another row remain.
            If vpDuplicitaNazov.Checked Then DuplNazovPodmienka = " and PocetRovnakyNazov > 1 "

            If vpDuplicitaIco.Checked Then DuplIcoPodmienka = " and PocetRovnakeIco > 1 "

            'aplikovanie filtra
            platnost = riad & ibaplatne

            'ziskavanie udajov
            Using DBConnection As New SqlClient.SqlConnection(My.Settings.ConnString)

                ' Fill adds rows to an existing table, so clearing it first leaves only this
                ' query's results.
                SQLDataDS.V_Firmy.Clear()

                ' A cap that is not numeric makes CLng throw. The error goes to zobr_chybu, and
                ' because the table was already cleared, the grid is left empty.
                TypyFirmyFiltraTop = "SELECT distinct top " & CLng(C_poc_zazn.EditValue.ToString.Replace(" ", "")).ToString
                TypyFirmyFiltraTop = TypyFirmyFiltraTop & " datposlkont,TypyFirmyText,[NazovFirmy], [KodPravForma], [KodFirmy], [UlicaCislo], [Mesto], [KodStat], [Psc], [Ico], [IcDPH], [Www], [DatVyt], [Stat], [VytMeno], [VytIni], [KodVyt], [Poznamka], [ZdrojFirmy], [KodZdrojFirmy], [KodVymazal], [VymazaneDna], [Vymazane], [KodPohodaJoch], [KodPohodaZalteza], [Vznik], [VznikText], ExistSub "
                TypyFirmyFiltraTop = TypyFirmyFiltraTop & " from V_Firmy where 1=1 " & TypFirmyPodmienky & DuplNazovPodmienka & DuplIcoPodmienka

                DBConnection.Open()
                ' The search and validity conditions are appended after the type and duplicate
                ' conditions. All are joined with "and", so the order does not change the result.
                Dim SQLDataDA As New SqlClient.SqlDataAdapter(TypyFirmyFiltraTop & platnost, DBConnection)

                If Not fulltextparam Is Nothing Then
                    ' Uses an explicit NVarChar(4000) type for the search pattern.
                    SQLDataDA.SelectCommand.Parameters.Add("@FullText", SqlDbType.NVarChar, 4000).Value = fulltextparam
                End If

                For i As Integer = 0 To typyParam.Count - 1
                    SQLDataDA.SelectCommand.Parameters.AddWithValue("@Typ" & i, typyParam(i))
                Next

                SQLDataDA.Fill(SQLDataDS, "V_Firmy")

                DBConnection.Close()

            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub poc_zazn_zmena(ByVal sender As Object, ByVal e As System.EventArgs)
        filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Obnovit()
    End Sub

    ''' <summary>
    ''' Remembers the focused row handle before reloading. If KF is given, it looks up the row with
    ''' that company code instead. LocateByValue returns Int32.MinValue when there is no match, and
    ''' focus is then left alone. A remembered handle is a position, so after the reload it may
    ''' point to a different company.
    ''' </summary>
    Public Sub Obnovit(Optional ByVal KF As Object = Nothing)
        Try
            Dim Row As Integer

            Row = gwFirmy.FocusedRowHandle

            filtruj()

            If Not KF Is Nothing Then
                Row = gwFirmy.LocateByValue("KodFirmy", KF)
            End If

            If Not Row = System.Int32.MinValue Then
                gwFirmy.FocusedRowHandle = Row
                ' Turning multi-select off and, outside selection mode, back on drops the earlier
                ' selection, so only the refocused row stays selected.
                gwFirmy.OptionsSelection.MultiSelect = False
                gwFirmy.OptionsSelection.MultiSelect = Not _rezimVyberu
                gwFirmy.Focus()
                gwFirmy.SelectRow(gwFirmy.FocusedRowHandle)
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub gwMat_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwFirmy.PopupMenuShowing
        gridview_PopupMenuShowing(CType(sender, GridView), e)
    End Sub

    Private Sub ZmenaStyluGW(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwFirmy.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grFirmy.KeyDown
        grid_KeyDown(CType(sender, GridControl), e)
    End Sub

    Private Sub btmVyberPodlaStlpca_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVyberPodlaStlpca.ItemClick
        VybPodmPodlaSlpca(gwFirmy)
    End Sub

    ''' <summary>
    ''' Companies flagged Vymazane are painted silver with black text.
    ''' </summary>
    Private Sub gw_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwFirmy.RowCellStyle
        Dim aView As GridView

        Try
            aView = CType(sender, GridView)

            ' The auto-filter row has no data row. The focused row keeps its normal highlight so
            ' focus stays visible.
            If (e.RowHandle <> GridControl.AutoFilterRowHandle) And (aView.GetRowCellValue(e.RowHandle, colVymazane) = True) Then
                If e.RowHandle <> aView.FocusedRowHandle Then
                    e.Appearance.BackColor = Color.Silver
                    e.Appearance.ForeColor = Color.Black
                End If
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub B_pridat_Click(sender As Object, e As EventArgs) Handles B_pridat.Click
        nova_firma()
    End Sub

    ''' <summary>
    ''' Opens F_Firma modally with n = 1 for a new company. The cursor resets only after the dialog
    ''' closes.
    ''' </summary>
    Private Sub nova_firma()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim f_firma As New F_Firma(Me)
            f_firma.n = 1
            f_firma.StartPosition = FormStartPosition.CenterParent
            f_firma.ShowDialog()
            f_firma = Nothing

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub B_zobrazit_Click(sender As Object, e As EventArgs) Handles B_zobrazit.Click
        If _rezimVyberu Then
            VybratFirmu()
        Else
            zobrazit_firmu()
        End If
    End Sub

    ''' <summary>
    ''' Hides the actions that do not apply to picking, moves the main button to the left edge and
    ''' relabels it. It runs after the data load, so a preset company code can be found and focused.
    ''' </summary>
    Private Sub NastavRezimVyberu()
        Dim row As Integer
        Me.Text = "Výber partnera"

        gwFirmy.OptionsSelection.MultiSelect = False

        B_pridat.Visible = False

        B_zobrazit.Location = New System.Drawing.Point(8, 4)
        B_zobrazit.Size = New System.Drawing.Size(125, 23)

        B_zobrazit.Text = "Vybrať partnera"

        btnTlac.Visible = False
        btnExportXls.Visible = False
        btnTypyFiriem.Visible = False
        btnImportPohoda.Visible = False

        If Not prazdna(_kodFirmy) Then
            row = gwFirmy.LocateByValue("KodFirmy", _kodFirmy)

            If Not row = System.Int32.MinValue Then
                gwFirmy.FocusedRowHandle = row
                gwFirmy.SelectRow(row)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing, leaving the form open, when the focused row has no company code. Otherwise it
    ''' stores the code for the KodFirmy property and closes with OK.
    ''' </summary>
    Private Sub VybratFirmu()
        Dim r As Object

        r = gwFirmy.GetFocusedRowCellValue(colKodFirmy)

        If prazdna(r) Then Return

        _kodFirmy = r

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both keys trigger a new query right away, not only on the next reload.
    ''' </summary>
    Private Sub EC_fulltext_KeyDown(sender As Object, e As KeyEventArgs) Handles EC_fulltext.KeyDown
        Try
            ' Enter reruns the search. Delete clears the whole search text, not one character,
            ' then reloads.
            If e.KeyCode = Keys.Enter Then
                filtruj()
            End If

            If e.KeyCode = Keys.Delete Then
                sender.editvalue = Nothing
                filtruj()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Unchecking a checked duplicate box raises its CheckedChanged, which calls Obnovit. So the
    ''' list may reload more than once before the final filtruj. The only-valid switch is not reset.
    ''' </summary>
    Private Sub B_zrus_filter_Click(sender As Object, e As EventArgs) Handles B_zrus_filter.Click
        Try
            EC_fulltext.EditValue = Nothing
            vpDuplicitaIco.Checked = False
            vpDuplicitaNazov.Checked = False
            VynulujvpTypFirmy()

            filtruj()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' stav True deactivates and False reactivates the focused company. It reads the row's current
    ''' Vymazane flag first, so it skips the update and shows a notice when nothing would change. It
    ''' asks for confirmation and runs the UPDATE, then writes the new flag into the grid row.
    ''' Obnovit runs at the end in every case, including when the user declines.
    ''' </summary>
    Private Sub VypnutFirmu(ByVal stav As Boolean)
        Try
            If Not prazdna(gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colKodFirmy)) Then

                If stav = True Then
                    ' Same steps as the activation branch below, with opposite flag values and
                    ' message text.
                    If gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colVymazane) = False Then
                        If DevExpress.XtraEditors.XtraMessageBox.Show("Chcete skutočne deaktivovať firmu?", "Deaktivácia firmy", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                            Dim DBConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                            Dim DBCommand As New SqlClient.SqlCommand
                            DBCommand.Connection = DBConnection
                            DBCommand.CommandText = "update T_Firmy set Vymazane = 'true' where KODFirmy=@KODFirmy"

                            DBCommand.Parameters.AddWithValue("@KODFirmy", gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colKodFirmy))
                            Try
                                DBConnection.Open()
                                DBCommand.ExecuteNonQuery()
                            Finally
                                DBCommand.Dispose()
                                DBConnection.Close()
                                DBConnection.Dispose()
                            End Try

                            gwFirmy.SetRowCellValue(gwFirmy.FocusedRowHandle, colVymazane, True)
                        End If
                    Else
                        DevExpress.XtraEditors.XtraMessageBox.Show("Firma už je neaktívna.", "Informácia", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If

                If stav = False Then
                    If gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colVymazane) = True Then
                        If DevExpress.XtraEditors.XtraMessageBox.Show("Chcete skutočne aktivovať firmu?", "Aktivácia firmy", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                            Dim DBConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                            Dim DBCommand As New SqlClient.SqlCommand
                            DBCommand.Connection = DBConnection
                            DBCommand.CommandText = "update T_Firmy set Vymazane = 'false' where KODFirmy=@KODFirmy"

                            DBCommand.Parameters.AddWithValue("@KODFirmy", gwFirmy.GetRowCellValue(gwFirmy.FocusedRowHandle, colKodFirmy))
                            Try
                                DBConnection.Open()
                                DBCommand.ExecuteNonQuery()
                            Finally
                                DBCommand.Dispose()
                                DBConnection.Close()
                                DBConnection.Dispose()
                            End Try

                            gwFirmy.SetRowCellValue(gwFirmy.FocusedRowHandle, colVymazane, False)
                        End If
                    Else
                        DevExpress.XtraEditors.XtraMessageBox.Show("Firma už je aktívna.", "Informácia", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If

            Obnovit()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub btmObnovit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObnovit.ItemClick
        Obnovit()
    End Sub

    Private Sub btmPridatFirmu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmPridatFirmu.ItemClick
        nova_firma()
    End Sub

    Private Sub btmZobrazitFirmu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrazitFirmu.ItemClick
        zobrazit_firmu()
    End Sub

    Private Sub btmZmazatFirmu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazatFirmu.ItemClick
        DelFirma()
    End Sub

    ''' <summary>
    ''' After one confirmation, deletes each selected row separately with its own connection. Rows
    ''' without a company code are skipped.
    ''' </summary>
    Private Sub DelFirma()
        Try
            Dim row As Integer
            Dim kodFirmy As Object
            Dim povodNazovFirmy As String
            Dim sprava As String

            If DevExpress.XtraEditors.XtraMessageBox.Show("Chcete zmazať firmy? Zmazanie je nevratné.", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                For Each row In gwFirmy.GetSelectedRows

                    If Not prazdna(gwFirmy.GetRowCellValue(row, colKodFirmy)) Then

                        kodFirmy = gwFirmy.GetRowCellValue(row, colKodFirmy)

                        Try
                            Using dbConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                                Using dbCommand As New SqlClient.SqlCommand("delete T_Firmy where KODFirmy=@KODFirmy", dbConnection)
                                    dbCommand.Parameters.AddWithValue("@KODFirmy", kodFirmy)
                                    dbConnection.Open()
                                    dbCommand.ExecuteNonQuery()
                                End Using
                            End Using
                        Catch ex As SqlClient.SqlException When ex.Number = 547
                            povodNazovFirmy = Convert.ToString(gwFirmy.GetRowCellValue(row, colNazovFirmy))

                            sprava = "Firmu " & povodNazovFirmy & " nie je možné natrvalo zmazať, pretože obsahuje naviazané údaje " & _
                            "(napríklad kontakty, osoby, súbory alebo zariadenia)." & vbCrLf & vbCrLf & _
                            "Môžete ju deaktivovať. Prestane sa zobrazovať medzi aktívnymi firmami, ale jej údaje a história zostanú zachované." & vbCrLf & vbCrLf & _
                            "Chcete firmu teraz deaktivovať?"

                            If DevExpress.XtraEditors.XtraMessageBox.Show(sprava, "Firmu nie je možné zmazať", MessageBoxButtons.YesNo, _
                                                                          MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                NastavFirmuAkoNeaktivnu(kodFirmy)

                                ' Updates the grid row at once. Obnovit after the loop reloads
                                ' everything anyway.
                                gwFirmy.SetRowCellValue(row, colVymazane, True)
                            End If
                        End Try
                    End If
                Next

                Obnovit()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same UPDATE as deactivation in VypnutFirmu, but with no prompt or status check.
    ''' Exceptions are not caught here, so in DelFirma they reach its outer Catch.
    ''' </summary>
    Private Sub NastavFirmuAkoNeaktivnu(ByVal kodFirmy As Object)
        Using dbConnection As New SqlClient.SqlConnection(My.Settings.ConnString)

            Using dbCommand As New SqlClient.SqlCommand("update T_Firmy set Vymazane = 'true' where KODFirmy=@KODFirmy", dbConnection)
                dbCommand.Parameters.AddWithValue("@KODFirmy", kodFirmy)
                dbConnection.Open()
                dbCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub btmZneplatnitFirmu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZneplatnitFirmu.ItemClick
        VypnutFirmu(True)
    End Sub

    Private Sub btmZplatnitFirmu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZplatnitFirmu.ItemClick
        VypnutFirmu(False)
    End Sub

    Private Sub eIbaPlatne_CheckedChanged(sender As Object, e As EventArgs) Handles eIbaPlatne.CheckedChanged
        filtruj()
    End Sub

    ''' <summary>
    ''' Reads the activity code from the AutoImportRok1 column of the T_Cis_Ini row where
    ''' KodCisIni=0. It then runs the import with the progress-bar items taken from the constructor.
    ''' This handler has no Try, unlike the others.
    ''' </summary>
    Private Sub btnImportPohoda_Click(sender As Object, e As EventArgs) Handles btnImportPohoda.Click
        Dim KodCinnosti As Object

        KodCinnosti = hodn_z_tab_null("T_Cis_Ini", "AutoImportRok1", "KodCisIni=0")

        Dim importer As New cImportFirmy(eProgBar, RepositoryItemProgressBar1)
        importer.StartImportFirmy(CInt(KodCinnosti))
        importer = Nothing

    End Sub

    ''' <summary>
    ''' Browsing-mode constructor. The arguments are passed ByRef but are only copied into the
    ''' fields.
    ''' </summary>
    Public Sub New(ByRef ep As DevExpress.XtraBars.BarEditItem, ByRef pb As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)

        ' This call is required by the designer.
        InitializeComponent()

        eProgBar = ep
        RepositoryItemProgressBar1 = pb

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Selection-mode constructor. A caller can set KodFirmy before showing the form to preselect a
    ''' row, then read KodFirmy after an OK result.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _rezimVyberu = True

    End Sub

    Private Sub vpTypFirmy_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub

    ''' <summary>
    ''' Any key pressed in the type editor clears all type checks instead of acting on one item.
    ''' </summary>
    Private Sub vpTypFirmy_KeyDown(sender As Object, e As KeyEventArgs) Handles vpTypFirmy.KeyDown
        VynulujvpTypFirmy()
    End Sub

    ''' <summary>
    ''' Only items that are checked are changed. Unchecked items are left as they are.
    ''' </summary>
    Private Sub VynulujvpTypFirmy()
        For Each item As CheckedListBoxItem In vpTypFirmy.Properties.Items
            If item.CheckState = CheckState.Checked Then
                item.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwFirmy)
    End Sub

    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        gwFirmy.ShowPrintPreview()
    End Sub

    Private Sub btnTypyFiriem_Click(sender As Object, e As EventArgs) Handles btnTypyFiriem.Click
        Dim F_typFirmy As New F_Cis_TypyFirmy()

        F_typFirmy.StartPosition = FormStartPosition.CenterParent
        F_typFirmy.Show()
    End Sub

    ''' <summary>
    ''' The duplicate checkboxes reload through Obnovit, which restores focus. The only-valid switch
    ''' calls filtruj directly.
    ''' </summary>
    Private Sub vpDuplicitaNazov_CheckedChanged(sender As Object, e As EventArgs) Handles vpDuplicitaNazov.CheckedChanged
        Obnovit()
    End Sub

    Private Sub vpDuplicitaIco_CheckedChanged(sender As Object, e As EventArgs) Handles vpDuplicitaIco.CheckedChanged
        Obnovit()
    End Sub
End Class
