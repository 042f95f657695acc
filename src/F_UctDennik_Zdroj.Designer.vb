<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_UctDennik_Zdroj
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_UctDennik_Zdroj))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eMedziSpol = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.grUctDennik = New DevExpress.XtraGrid.GridControl()
        Me.VUctDennikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwUctDennik = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodPohyb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatZdPln = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUMD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParSym = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParSym2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParICO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatCreate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedziSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_UctDennikTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_UctDennikTableAdapter()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eMedziSpol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grUctDennik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VUctDennikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwUctDennik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grUctDennik)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1711, 974)
        Me.LayoutControl1.TabIndex = 25
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eMedziSpol)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(126, 900)
        Me.PanelControl1.TabIndex = 25
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(95, 53)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem1.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 19
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(95, 30)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem2.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 18
        '
        'eMedziSpol
        '
        Me.eMedziSpol.Location = New System.Drawing.Point(3, 94)
        Me.eMedziSpol.Name = "eMedziSpol"
        Me.eMedziSpol.Properties.Caption = "Aj medzi spoloč."
        Me.eMedziSpol.Size = New System.Drawing.Size(117, 19)
        Me.eMedziSpol.TabIndex = 10
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Dátum Od - Do:"
        '
        'eDo
        '
        Me.eDo.EditValue = Nothing
        Me.eDo.Location = New System.Drawing.Point(5, 56)
        Me.eDo.Name = "eDo"
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Size = New System.Drawing.Size(88, 20)
        Me.eDo.TabIndex = 9
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(5, 30)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(88, 20)
        Me.eOd.TabIndex = 7
        '
        'grUctDennik
        '
        Me.grUctDennik.DataSource = Me.VUctDennikBindingSource
        Me.grUctDennik.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grUctDennik.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grUctDennik.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grUctDennik.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grUctDennik.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grUctDennik.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grUctDennik.Location = New System.Drawing.Point(142, 62)
        Me.grUctDennik.MainView = Me.gwUctDennik
        Me.grUctDennik.Name = "grUctDennik"
        Me.grUctDennik.Size = New System.Drawing.Size(1557, 900)
        Me.grUctDennik.TabIndex = 16
        Me.grUctDennik.UseEmbeddedNavigator = True
        Me.grUctDennik.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwUctDennik})
        '
        'VUctDennikBindingSource
        '
        Me.VUctDennikBindingSource.DataMember = "V_UctDennik"
        Me.VUctDennikBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwUctDennik
        '
        Me.gwUctDennik.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodPohyb, Me.colSpolSkratka, Me.colID, Me.colDatum, Me.colDatZdPln, Me.colCislo, Me.colSText, Me.colUMD, Me.colUD, Me.colKc, Me.colCisloZAK, Me.colParSym, Me.colParSym2, Me.colRefAD, Me.colFirma, Me.colParICO, Me.colDatCreate, Me.colDatSave, Me.colMedziSpol, Me.colRok, Me.colMesiac})
        Me.gwUctDennik.GridControl = Me.grUctDennik
        Me.gwUctDennik.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kc", Me.colKc, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kc", Nothing, "{0:n2} Eur")})
        Me.gwUctDennik.Name = "gwUctDennik"
        Me.gwUctDennik.OptionsBehavior.AutoPopulateColumns = False
        Me.gwUctDennik.OptionsBehavior.Editable = False
        Me.gwUctDennik.OptionsBehavior.ReadOnly = True
        Me.gwUctDennik.OptionsSelection.MultiSelect = True
        Me.gwUctDennik.OptionsView.ColumnAutoWidth = False
        Me.gwUctDennik.OptionsView.ShowAutoFilterRow = True
        Me.gwUctDennik.OptionsView.ShowFooter = True
        '
        'colKodPohyb
        '
        Me.colKodPohyb.Caption = "Kód"
        Me.colKodPohyb.FieldName = "KodPohyb"
        Me.colKodPohyb.Name = "colKodPohyb"
        Me.colKodPohyb.OptionsColumn.ReadOnly = True
        '
        'colSpolSkratka
        '
        Me.colSpolSkratka.Caption = "Spol."
        Me.colSpolSkratka.FieldName = "SpolSkratka"
        Me.colSpolSkratka.Name = "colSpolSkratka"
        Me.colSpolSkratka.Visible = True
        Me.colSpolSkratka.VisibleIndex = 0
        Me.colSpolSkratka.Width = 65
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 1
        Me.colID.Width = 50
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 2
        Me.colDatum.Width = 67
        '
        'colDatZdPln
        '
        Me.colDatZdPln.Caption = "Dát. zdaň. pl."
        Me.colDatZdPln.FieldName = "DatZdPln"
        Me.colDatZdPln.Name = "colDatZdPln"
        Me.colDatZdPln.Visible = True
        Me.colDatZdPln.VisibleIndex = 3
        Me.colDatZdPln.Width = 72
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        Me.colCislo.Visible = True
        Me.colCislo.VisibleIndex = 4
        Me.colCislo.Width = 68
        '
        'colSText
        '
        Me.colSText.Caption = "SText"
        Me.colSText.FieldName = "SText"
        Me.colSText.Name = "colSText"
        Me.colSText.Visible = True
        Me.colSText.VisibleIndex = 10
        '
        'colUMD
        '
        Me.colUMD.Caption = "UMD"
        Me.colUMD.FieldName = "UMD"
        Me.colUMD.Name = "colUMD"
        Me.colUMD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colUMD.Visible = True
        Me.colUMD.VisibleIndex = 6
        Me.colUMD.Width = 67
        '
        'colUD
        '
        Me.colUD.Caption = "UD"
        Me.colUD.FieldName = "UD"
        Me.colUD.Name = "colUD"
        Me.colUD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colUD.Visible = True
        Me.colUD.VisibleIndex = 7
        Me.colUD.Width = 59
        '
        'colKc
        '
        Me.colKc.Caption = "Suma [EUR]"
        Me.colKc.FieldName = "Kc"
        Me.colKc.Name = "colKc"
        Me.colKc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kc", "{0:n2}")})
        Me.colKc.Visible = True
        Me.colKc.VisibleIndex = 8
        Me.colKc.Width = 72
        '
        'colCisloZAK
        '
        Me.colCisloZAK.Caption = "Číslo zák."
        Me.colCisloZAK.FieldName = "CisloZAK"
        Me.colCisloZAK.Name = "colCisloZAK"
        Me.colCisloZAK.Visible = True
        Me.colCisloZAK.VisibleIndex = 9
        '
        'colParSym
        '
        Me.colParSym.Caption = "Pár. symbol"
        Me.colParSym.FieldName = "ParSym"
        Me.colParSym.Name = "colParSym"
        Me.colParSym.Visible = True
        Me.colParSym.VisibleIndex = 11
        '
        'colParSym2
        '
        Me.colParSym2.Caption = "Pár. symbol 2"
        Me.colParSym2.FieldName = "ParSym2"
        Me.colParSym2.Name = "colParSym2"
        Me.colParSym2.Visible = True
        Me.colParSym2.VisibleIndex = 12
        '
        'colRefAD
        '
        Me.colRefAD.Caption = "RefAD"
        Me.colRefAD.FieldName = "RefAD"
        Me.colRefAD.Name = "colRefAD"
        Me.colRefAD.Visible = True
        Me.colRefAD.VisibleIndex = 13
        Me.colRefAD.Width = 64
        '
        'colFirma
        '
        Me.colFirma.Caption = "Firma"
        Me.colFirma.FieldName = "Firma"
        Me.colFirma.Name = "colFirma"
        Me.colFirma.Visible = True
        Me.colFirma.VisibleIndex = 5
        Me.colFirma.Width = 152
        '
        'colParICO
        '
        Me.colParICO.Caption = "Pár. IČO"
        Me.colParICO.FieldName = "ParICO"
        Me.colParICO.Name = "colParICO"
        Me.colParICO.Visible = True
        Me.colParICO.VisibleIndex = 14
        '
        'colDatCreate
        '
        Me.colDatCreate.Caption = "Čas vytv."
        Me.colDatCreate.FieldName = "DatCreate"
        Me.colDatCreate.Name = "colDatCreate"
        Me.colDatCreate.Visible = True
        Me.colDatCreate.VisibleIndex = 15
        '
        'colDatSave
        '
        Me.colDatSave.Caption = "Čas uloženia"
        Me.colDatSave.FieldName = "DatSave"
        Me.colDatSave.Name = "colDatSave"
        Me.colDatSave.Visible = True
        Me.colDatSave.VisibleIndex = 16
        '
        'colMedziSpol
        '
        Me.colMedziSpol.Caption = "Medzi spol."
        Me.colMedziSpol.FieldName = "MedziSpol"
        Me.colMedziSpol.Name = "colMedziSpol"
        Me.colMedziSpol.Visible = True
        Me.colMedziSpol.VisibleIndex = 17
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1687, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1377, 14)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 19
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1291, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnExportXls.Location = New System.Drawing.Point(1559, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(14, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(96, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Popis výberu."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1607, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem3.Text = "Obnoví údaje zo servera."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BT_obnovit.SuperTip = SuperToolTip3
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1711, 974)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PanelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(104, 50)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1691, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grUctDennik
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(130, 50)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1561, 904)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(130, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(130, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(130, 904)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_UctDennikTableAdapter
        '
        Me.V_UctDennikTableAdapter.ClearBeforeFill = True
        '
        'colRok
        '
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 18
        '
        'colMesiac
        '
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        Me.colMesiac.Visible = True
        Me.colMesiac.VisibleIndex = 19
        '
        'F_UctDennik_Zdroj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1711, 974)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_UctDennik_Zdroj"
        Me.Text = "F_UctDennik_Zdroj"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eMedziSpol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grUctDennik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VUctDennikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwUctDennik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eMedziSpol As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents grUctDennik As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwUctDennik As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VUctDennikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_UctDennikTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_UctDennikTableAdapter
    Friend WithEvents colKodPohyb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatZdPln As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUMD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZAK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParSym As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParSym2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParICO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatCreate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatSave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMedziSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
End Class
