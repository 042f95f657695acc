<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fZariadenia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fZariadenia))
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFarbyHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.btPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.btZobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.btZmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.grZariadenia = New DevExpress.XtraGrid.GridControl()
        Me.VZariadeniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwZariadenia = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colkodZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltypZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colserioveCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatumOsadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatumZaniku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodKategoriaZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodStavZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpohonTypNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpohonSerioveCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprevodovkaTypNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodZakaznik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprevodovkaSerioveCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiestoZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkategoriaZariadeniaSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkategoriaZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstavZariadeniaSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstavZariadenia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvytMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpoznamka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciExistSub = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciHodiny = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.ciVysledokCP = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ciExistProjekt = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciExistRevizia = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.vpVyhladavanie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.vpMiestoZariadenia = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.vpSerioveCisloPrevodovky = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.vpSerioveCisloPohonu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.vpSerioveCisloZariadenia = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpDefaultFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.vpNazovPartnera = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.vpPocZaznamov = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.vpKategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.vpStav = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_ZariadeniaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ZariadeniaTableAdapter()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmVyberPodlaStlpca = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridatZariadenie = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazatZariadenie = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrazitZariadenie = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObnovit = New DevExpress.XtraBars.BarButtonItem()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.grZariadenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZariadeniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwZariadenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciExistSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciHodiny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciVysledokCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciExistProjekt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciExistRevizia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.vpVyhladavanie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpMiestoZariadenia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpSerioveCisloPrevodovky.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpSerioveCisloPohonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpSerioveCisloZariadenia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpNazovPartnera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpPocZaznamov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpKategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpStav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grZariadenia)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1614, 878)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnFarbyHelp)
        Me.PanelControl1.Controls.Add(Me.btnTlac)
        Me.PanelControl1.Controls.Add(Me.btPridat)
        Me.PanelControl1.Controls.Add(Me.btnExportXls)
        Me.PanelControl1.Controls.Add(Me.btZobrazit)
        Me.PanelControl1.Controls.Add(Me.btZmazat)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1590, 35)
        Me.PanelControl1.TabIndex = 38
        '
        'btnFarbyHelp
        '
        Me.btnFarbyHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFarbyHelp.Image = CType(resources.GetObject("btnFarbyHelp.Image"), System.Drawing.Image)
        Me.btnFarbyHelp.Location = New System.Drawing.Point(1560, 7)
        Me.btnFarbyHelp.Name = "btnFarbyHelp"
        Me.btnFarbyHelp.Size = New System.Drawing.Size(25, 23)
        ToolTipItem28.Text = "Zobrazí nápovedu k farebnému označeniu dopytov."
        SuperToolTip19.Items.Add(ToolTipItem28)
        Me.btnFarbyHelp.SuperTip = SuperToolTip19
        Me.btnFarbyHelp.TabIndex = 112
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1498, 7)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(25, 23)
        ToolTipItem29.Text = "Zobrazí tlačovú zostavu tabuľky."
        SuperToolTip20.Items.Add(ToolTipItem29)
        Me.btnTlac.SuperTip = SuperToolTip20
        Me.btnTlac.TabIndex = 34
        '
        'btPridat
        '
        Me.btPridat.Image = CType(resources.GetObject("btPridat.Image"), System.Drawing.Image)
        Me.btPridat.Location = New System.Drawing.Point(8, 7)
        Me.btPridat.Name = "btPridat"
        Me.btPridat.Size = New System.Drawing.Size(97, 23)
        ToolTipItem30.Text = "Pridá nové zariadenie."
        SuperToolTip21.Items.Add(ToolTipItem30)
        Me.btPridat.SuperTip = SuperToolTip21
        Me.btPridat.TabIndex = 35
        Me.btPridat.Text = "Pridať"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1529, 7)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        ToolTipItem31.Text = "Uloží údaje z tabuľky do excel formátu."
        SuperToolTip22.Items.Add(ToolTipItem31)
        Me.btnExportXls.SuperTip = SuperToolTip22
        Me.btnExportXls.TabIndex = 33
        '
        'btZobrazit
        '
        Me.btZobrazit.Image = CType(resources.GetObject("btZobrazit.Image"), System.Drawing.Image)
        Me.btZobrazit.Location = New System.Drawing.Point(111, 7)
        Me.btZobrazit.Name = "btZobrazit"
        Me.btZobrazit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem32.Text = "Zobrazí vybrané zariadenie."
        SuperToolTip23.Items.Add(ToolTipItem32)
        Me.btZobrazit.SuperTip = SuperToolTip23
        Me.btZobrazit.TabIndex = 1
        Me.btZobrazit.Text = "Zobraziť"
        '
        'btZmazat
        '
        Me.btZmazat.Image = CType(resources.GetObject("btZmazat.Image"), System.Drawing.Image)
        Me.btZmazat.Location = New System.Drawing.Point(192, 7)
        Me.btZmazat.Name = "btZmazat"
        Me.btZmazat.Size = New System.Drawing.Size(85, 23)
        Me.btZmazat.TabIndex = 113
        Me.btZmazat.Text = "Zmazať"
        Me.btZmazat.ToolTip = "Zmaže vybrané zariadenie po potvrdení."
        '
        'grZariadenia
        '
        Me.grZariadenia.DataSource = Me.VZariadeniaBindingSource
        Me.grZariadenia.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.grZariadenia.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grZariadenia.EmbeddedNavigator.TextStringFormat = "Záznam {0} z {1}"
        Me.grZariadenia.Location = New System.Drawing.Point(12, 101)
        Me.grZariadenia.MainView = Me.gwZariadenia
        Me.grZariadenia.Name = "grZariadenia"
        Me.grZariadenia.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciExistSub, Me.ciHodiny, Me.ciVysledokCP, Me.ciExistProjekt, Me.ciExistRevizia, Me.RepositoryItemMemoEdit1})
        Me.grZariadenia.Size = New System.Drawing.Size(1590, 765)
        Me.grZariadenia.TabIndex = 37
        Me.grZariadenia.UseEmbeddedNavigator = True
        Me.grZariadenia.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwZariadenia})
        '
        'VZariadeniaBindingSource
        '
        Me.VZariadeniaBindingSource.DataMember = "V_Zariadenia"
        Me.VZariadeniaBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwZariadenia
        '
        Me.gwZariadenia.ColumnPanelRowHeight = 40
        Me.gwZariadenia.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colkodZariadenia, Me.coltypZariadenia, Me.colserioveCislo, Me.coldatumOsadenia, Me.coldatumZaniku, Me.colkodKategoriaZariadenia, Me.colkodStavZariadenia, Me.colpohonTypNazov, Me.colpohonSerioveCislo, Me.colprevodovkaTypNazov, Me.colkodZakaznik, Me.colprevodovkaSerioveCislo, Me.colmiestoZariadenia, Me.colkodVyt, Me.coldatVyt, Me.colkategoriaZariadeniaSkratka, Me.colkategoriaZariadenia, Me.colstavZariadeniaSkratka, Me.colstavZariadenia, Me.colvytMeno, Me.colpoznamka, Me.colNazovFirmy, Me.colMesto, Me.colStat})
        Me.gwZariadenia.GridControl = Me.grZariadenia
        Me.gwZariadenia.Name = "gwZariadenia"
        Me.gwZariadenia.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwZariadenia.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwZariadenia.OptionsBehavior.AutoPopulateColumns = False
        Me.gwZariadenia.OptionsBehavior.Editable = False
        Me.gwZariadenia.OptionsView.ColumnAutoWidth = False
        Me.gwZariadenia.OptionsView.ShowAutoFilterRow = True
        Me.gwZariadenia.OptionsView.ShowFooter = True
        Me.gwZariadenia.OptionsView.ShowGroupPanel = False
        Me.gwZariadenia.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colkodZariadenia, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colkodZariadenia
        '
        Me.colkodZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colkodZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkodZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkodZariadenia.Caption = "Kód"
        Me.colkodZariadenia.FieldName = "kodZariadenia"
        Me.colkodZariadenia.Name = "colkodZariadenia"
        '
        'coltypZariadenia
        '
        Me.coltypZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.coltypZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltypZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltypZariadenia.Caption = "Typ zariadenia"
        Me.coltypZariadenia.FieldName = "typZariadenia"
        Me.coltypZariadenia.Name = "coltypZariadenia"
        Me.coltypZariadenia.Visible = True
        Me.coltypZariadenia.VisibleIndex = 0
        Me.coltypZariadenia.Width = 107
        '
        'colserioveCislo
        '
        Me.colserioveCislo.AppearanceHeader.Options.UseTextOptions = True
        Me.colserioveCislo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colserioveCislo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colserioveCislo.Caption = "Sériové číslo"
        Me.colserioveCislo.FieldName = "serioveCislo"
        Me.colserioveCislo.Name = "colserioveCislo"
        Me.colserioveCislo.Visible = True
        Me.colserioveCislo.VisibleIndex = 1
        Me.colserioveCislo.Width = 128
        '
        'coldatumOsadenia
        '
        Me.coldatumOsadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatumOsadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatumOsadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatumOsadenia.Caption = "Dátum osadenia"
        Me.coldatumOsadenia.FieldName = "datumOsadenia"
        Me.coldatumOsadenia.Name = "coldatumOsadenia"
        Me.coldatumOsadenia.Visible = True
        Me.coldatumOsadenia.VisibleIndex = 5
        '
        'coldatumZaniku
        '
        Me.coldatumZaniku.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatumZaniku.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatumZaniku.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatumZaniku.Caption = "Dátum zániku"
        Me.coldatumZaniku.FieldName = "datumZaniku"
        Me.coldatumZaniku.Name = "coldatumZaniku"
        Me.coldatumZaniku.Visible = True
        Me.coldatumZaniku.VisibleIndex = 6
        Me.coldatumZaniku.Width = 86
        '
        'colkodKategoriaZariadenia
        '
        Me.colkodKategoriaZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colkodKategoriaZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkodKategoriaZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkodKategoriaZariadenia.Caption = "Kód kategórie"
        Me.colkodKategoriaZariadenia.FieldName = "kodKategoriaZariadenia"
        Me.colkodKategoriaZariadenia.Name = "colkodKategoriaZariadenia"
        Me.colkodKategoriaZariadenia.Width = 117
        '
        'colkodStavZariadenia
        '
        Me.colkodStavZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colkodStavZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkodStavZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkodStavZariadenia.Caption = "Kód stav zariadenia"
        Me.colkodStavZariadenia.FieldName = "kodStavZariadenia"
        Me.colkodStavZariadenia.Name = "colkodStavZariadenia"
        '
        'colpohonTypNazov
        '
        Me.colpohonTypNazov.AppearanceHeader.Options.UseTextOptions = True
        Me.colpohonTypNazov.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpohonTypNazov.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpohonTypNazov.Caption = "Typ pohonu"
        Me.colpohonTypNazov.FieldName = "pohonTypNazov"
        Me.colpohonTypNazov.Name = "colpohonTypNazov"
        Me.colpohonTypNazov.Visible = True
        Me.colpohonTypNazov.VisibleIndex = 7
        '
        'colpohonSerioveCislo
        '
        Me.colpohonSerioveCislo.AppearanceHeader.Options.UseTextOptions = True
        Me.colpohonSerioveCislo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpohonSerioveCislo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpohonSerioveCislo.Caption = "Sériové číslo pohonu"
        Me.colpohonSerioveCislo.FieldName = "pohonSerioveCislo"
        Me.colpohonSerioveCislo.Name = "colpohonSerioveCislo"
        Me.colpohonSerioveCislo.Visible = True
        Me.colpohonSerioveCislo.VisibleIndex = 8
        Me.colpohonSerioveCislo.Width = 99
        '
        'colprevodovkaTypNazov
        '
        Me.colprevodovkaTypNazov.AppearanceHeader.Options.UseTextOptions = True
        Me.colprevodovkaTypNazov.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprevodovkaTypNazov.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprevodovkaTypNazov.Caption = "Typ prevodovky"
        Me.colprevodovkaTypNazov.FieldName = "prevodovkaTypNazov"
        Me.colprevodovkaTypNazov.Name = "colprevodovkaTypNazov"
        Me.colprevodovkaTypNazov.Visible = True
        Me.colprevodovkaTypNazov.VisibleIndex = 9
        Me.colprevodovkaTypNazov.Width = 99
        '
        'colkodZakaznik
        '
        Me.colkodZakaznik.AppearanceHeader.Options.UseTextOptions = True
        Me.colkodZakaznik.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkodZakaznik.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkodZakaznik.Caption = "Kód zákazníka"
        Me.colkodZakaznik.FieldName = "kodZakaznik"
        Me.colkodZakaznik.Name = "colkodZakaznik"
        '
        'colprevodovkaSerioveCislo
        '
        Me.colprevodovkaSerioveCislo.AppearanceHeader.Options.UseTextOptions = True
        Me.colprevodovkaSerioveCislo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprevodovkaSerioveCislo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprevodovkaSerioveCislo.Caption = "Sériové číslo prevodovky"
        Me.colprevodovkaSerioveCislo.FieldName = "prevodovkaSerioveCislo"
        Me.colprevodovkaSerioveCislo.Name = "colprevodovkaSerioveCislo"
        Me.colprevodovkaSerioveCislo.Visible = True
        Me.colprevodovkaSerioveCislo.VisibleIndex = 10
        Me.colprevodovkaSerioveCislo.Width = 123
        '
        'colmiestoZariadenia
        '
        Me.colmiestoZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colmiestoZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmiestoZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmiestoZariadenia.Caption = "Miesto zariadenia"
        Me.colmiestoZariadenia.FieldName = "miestoZariadenia"
        Me.colmiestoZariadenia.Name = "colmiestoZariadenia"
        Me.colmiestoZariadenia.Visible = True
        Me.colmiestoZariadenia.VisibleIndex = 11
        Me.colmiestoZariadenia.Width = 102
        '
        'colkodVyt
        '
        Me.colkodVyt.AppearanceHeader.Options.UseTextOptions = True
        Me.colkodVyt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkodVyt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkodVyt.Caption = "Kód vytv."
        Me.colkodVyt.FieldName = "kodVyt"
        Me.colkodVyt.Name = "colkodVyt"
        '
        'coldatVyt
        '
        Me.coldatVyt.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatVyt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatVyt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatVyt.Caption = "Kedy vytv."
        Me.coldatVyt.FieldName = "datVyt"
        Me.coldatVyt.Name = "coldatVyt"
        '
        'colkategoriaZariadeniaSkratka
        '
        Me.colkategoriaZariadeniaSkratka.AppearanceHeader.Options.UseTextOptions = True
        Me.colkategoriaZariadeniaSkratka.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkategoriaZariadeniaSkratka.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkategoriaZariadeniaSkratka.Caption = "Kat. zar. skratka"
        Me.colkategoriaZariadeniaSkratka.FieldName = "kategoriaZariadeniaSkratka"
        Me.colkategoriaZariadeniaSkratka.Name = "colkategoriaZariadeniaSkratka"
        '
        'colkategoriaZariadenia
        '
        Me.colkategoriaZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colkategoriaZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colkategoriaZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colkategoriaZariadenia.Caption = "Kategória zariadenia"
        Me.colkategoriaZariadenia.FieldName = "kategoriaZariadenia"
        Me.colkategoriaZariadenia.Name = "colkategoriaZariadenia"
        Me.colkategoriaZariadenia.Visible = True
        Me.colkategoriaZariadenia.VisibleIndex = 12
        Me.colkategoriaZariadenia.Width = 109
        '
        'colstavZariadeniaSkratka
        '
        Me.colstavZariadeniaSkratka.AppearanceHeader.Options.UseTextOptions = True
        Me.colstavZariadeniaSkratka.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstavZariadeniaSkratka.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colstavZariadeniaSkratka.Caption = "Stav zariadenia skratka"
        Me.colstavZariadeniaSkratka.FieldName = "stavZariadeniaSkratka"
        Me.colstavZariadeniaSkratka.Name = "colstavZariadeniaSkratka"
        Me.colstavZariadeniaSkratka.Width = 97
        '
        'colstavZariadenia
        '
        Me.colstavZariadenia.AppearanceHeader.Options.UseTextOptions = True
        Me.colstavZariadenia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstavZariadenia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colstavZariadenia.Caption = "Stav zariadenia"
        Me.colstavZariadenia.FieldName = "stavZariadenia"
        Me.colstavZariadenia.Name = "colstavZariadenia"
        Me.colstavZariadenia.Visible = True
        Me.colstavZariadenia.VisibleIndex = 13
        Me.colstavZariadenia.Width = 122
        '
        'colvytMeno
        '
        Me.colvytMeno.AppearanceHeader.Options.UseTextOptions = True
        Me.colvytMeno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvytMeno.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvytMeno.Caption = "Kto vytv."
        Me.colvytMeno.FieldName = "vytMeno"
        Me.colvytMeno.Name = "colvytMeno"
        '
        'colpoznamka
        '
        Me.colpoznamka.AppearanceHeader.Options.UseTextOptions = True
        Me.colpoznamka.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpoznamka.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpoznamka.Caption = "Poznámka"
        Me.colpoznamka.FieldName = "poznamka"
        Me.colpoznamka.Name = "colpoznamka"
        '
        'colNazovFirmy
        '
        Me.colNazovFirmy.AppearanceHeader.Options.UseTextOptions = True
        Me.colNazovFirmy.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNazovFirmy.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNazovFirmy.Caption = "Zákazník"
        Me.colNazovFirmy.FieldName = "NazovFirmy"
        Me.colNazovFirmy.Name = "colNazovFirmy"
        Me.colNazovFirmy.Visible = True
        Me.colNazovFirmy.VisibleIndex = 2
        Me.colNazovFirmy.Width = 141
        '
        'colMesto
        '
        Me.colMesto.AppearanceHeader.Options.UseTextOptions = True
        Me.colMesto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMesto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMesto.Caption = "Mesto zákazník"
        Me.colMesto.FieldName = "Mesto"
        Me.colMesto.Name = "colMesto"
        Me.colMesto.Visible = True
        Me.colMesto.VisibleIndex = 3
        Me.colMesto.Width = 105
        '
        'colStat
        '
        Me.colStat.AppearanceHeader.Options.UseTextOptions = True
        Me.colStat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStat.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colStat.Caption = "Štát zákazník"
        Me.colStat.FieldName = "Stat"
        Me.colStat.Name = "colStat"
        Me.colStat.Visible = True
        Me.colStat.VisibleIndex = 4
        Me.colStat.Width = 108
        '
        'ciExistSub
        '
        Me.ciExistSub.AutoHeight = False
        Me.ciExistSub.Caption = "Check"
        Me.ciExistSub.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ciExistSub.Name = "ciExistSub"
        Me.ciExistSub.PictureChecked = CType(resources.GetObject("ciExistSub.PictureChecked"), System.Drawing.Image)
        '
        'ciHodiny
        '
        Me.ciHodiny.AllowFocused = False
        Me.ciHodiny.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ciHodiny.Appearance.ForeColor2 = System.Drawing.Color.Black
        Me.ciHodiny.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ciHodiny.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.ciHodiny.AutoHeight = True
        Me.ciHodiny.EndColor = System.Drawing.Color.YellowGreen
        Me.ciHodiny.LookAndFeel.SkinName = "Darkroom"
        Me.ciHodiny.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ciHodiny.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ciHodiny.Name = "ciHodiny"
        Me.ciHodiny.PercentView = False
        Me.ciHodiny.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.ciHodiny.ShowTitle = True
        Me.ciHodiny.StartColor = System.Drawing.Color.SeaShell
        Me.ciHodiny.Step = 1
        '
        'ciVysledokCP
        '
        Me.ciVysledokCP.AutoHeight = False
        Me.ciVysledokCP.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ciVysledokCP.Name = "ciVysledokCP"
        '
        'ciExistProjekt
        '
        Me.ciExistProjekt.AutoHeight = False
        Me.ciExistProjekt.Caption = "Check"
        Me.ciExistProjekt.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ciExistProjekt.Name = "ciExistProjekt"
        Me.ciExistProjekt.PictureChecked = CType(resources.GetObject("ciExistProjekt.PictureChecked"), System.Drawing.Image)
        Me.ciExistProjekt.ValueChecked = 1
        Me.ciExistProjekt.ValueUnchecked = 0
        '
        'ciExistRevizia
        '
        Me.ciExistRevizia.AutoHeight = False
        Me.ciExistRevizia.Caption = "Check"
        Me.ciExistRevizia.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ciExistRevizia.Name = "ciExistRevizia"
        Me.ciExistRevizia.PictureChecked = CType(resources.GetObject("ciExistRevizia.PictureChecked"), System.Drawing.Image)
        Me.ciExistRevizia.ValueChecked = 1
        Me.ciExistRevizia.ValueUnchecked = 0
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.vpVyhladavanie)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.vpMiestoZariadenia)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.vpSerioveCisloPrevodovky)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.vpSerioveCisloPohonu)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.vpSerioveCisloZariadenia)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.vpDefaultFilter)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.vpNazovPartnera)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.vpPocZaznamov)
        Me.PanelControl2.Controls.Add(Me.BT_obnovit)
        Me.PanelControl2.Controls.Add(Me.vpKategoria)
        Me.PanelControl2.Controls.Add(Me.vpStav)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1590, 46)
        Me.PanelControl2.TabIndex = 2
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(798, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl8.TabIndex = 127
        Me.LabelControl8.Text = "Fulltextové vyhľadávanie"
        '
        'vpVyhladavanie
        '
        Me.vpVyhladavanie.Location = New System.Drawing.Point(798, 21)
        Me.vpVyhladavanie.Name = "vpVyhladavanie"
        Me.vpVyhladavanie.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpVyhladavanie.Properties.NullValuePrompt = "kód, typ, sériové čísla, zákazník, mesto, miesto"
        Me.vpVyhladavanie.Properties.NullValuePromptShowForEmptyValue = True
        Me.vpVyhladavanie.Size = New System.Drawing.Size(300, 20)
        Me.vpVyhladavanie.TabIndex = 125
        Me.vpVyhladavanie.ToolTip = "Prehľadá kód, typ, sériové čísla, zákazníka, mesto a miesto zariadenia. Hľadať mô" & _
            "žete klávesom Enter."
        Me.vpVyhladavanie.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(1104, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl9.TabIndex = 128
        Me.LabelControl9.Text = "Miesto zariadenia"
        '
        'vpMiestoZariadenia
        '
        Me.vpMiestoZariadenia.Location = New System.Drawing.Point(1104, 21)
        Me.vpMiestoZariadenia.Name = "vpMiestoZariadenia"
        Me.vpMiestoZariadenia.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpMiestoZariadenia.Size = New System.Drawing.Size(170, 20)
        Me.vpMiestoZariadenia.TabIndex = 126
        Me.vpMiestoZariadenia.ToolTip = "Samostatný serverový filter podľa miesta zariadenia. Hľadať môžete klávesom Ente" & _
            "r."
        Me.vpMiestoZariadenia.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(114, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl7.TabIndex = 123
        Me.LabelControl7.Text = "Kategória"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(480, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(119, 13)
        Me.LabelControl6.TabIndex = 122
        Me.LabelControl6.Text = "Sériové číslo prevodovky"
        '
        'vpSerioveCisloPrevodovky
        '
        Me.vpSerioveCisloPrevodovky.Location = New System.Drawing.Point(480, 21)
        Me.vpSerioveCisloPrevodovky.Name = "vpSerioveCisloPrevodovky"
        Me.vpSerioveCisloPrevodovky.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpSerioveCisloPrevodovky.Size = New System.Drawing.Size(123, 20)
        ToolTipItem34.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip25.Items.Add(ToolTipItem34)
        Me.vpSerioveCisloPrevodovky.SuperTip = SuperToolTip25
        Me.vpSerioveCisloPrevodovky.TabIndex = 121
        Me.vpSerioveCisloPrevodovky.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(351, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl3.TabIndex = 120
        Me.LabelControl3.Text = "Sériové číslo pohonu"
        '
        'vpSerioveCisloPohonu
        '
        Me.vpSerioveCisloPohonu.Location = New System.Drawing.Point(351, 21)
        Me.vpSerioveCisloPohonu.Name = "vpSerioveCisloPohonu"
        Me.vpSerioveCisloPohonu.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpSerioveCisloPohonu.Size = New System.Drawing.Size(123, 20)
        ToolTipItem35.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip26.Items.Add(ToolTipItem35)
        Me.vpSerioveCisloPohonu.SuperTip = SuperToolTip26
        Me.vpSerioveCisloPohonu.TabIndex = 119
        Me.vpSerioveCisloPohonu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(218, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 13)
        Me.LabelControl2.TabIndex = 118
        Me.LabelControl2.Text = "Sériové číslo zariadenia"
        '
        'vpSerioveCisloZariadenia
        '
        Me.vpSerioveCisloZariadenia.Location = New System.Drawing.Point(218, 21)
        Me.vpSerioveCisloZariadenia.Name = "vpSerioveCisloZariadenia"
        Me.vpSerioveCisloZariadenia.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpSerioveCisloZariadenia.Size = New System.Drawing.Size(127, 20)
        ToolTipItem1.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.vpSerioveCisloZariadenia.SuperTip = SuperToolTip1
        Me.vpSerioveCisloZariadenia.TabIndex = 117
        Me.vpSerioveCisloZariadenia.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(609, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 116
        Me.LabelControl1.Text = "Partner"
        '
        'vpDefaultFilter
        '
        Me.vpDefaultFilter.Image = CType(resources.GetObject("vpDefaultFilter.Image"), System.Drawing.Image)
        Me.vpDefaultFilter.Location = New System.Drawing.Point(1280, 18)
        Me.vpDefaultFilter.Name = "vpDefaultFilter"
        Me.vpDefaultFilter.Size = New System.Drawing.Size(24, 23)
        ToolTipItem2.Text = "Nastaví filtre do pôvodného (default) nastavenia."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.vpDefaultFilter.SuperTip = SuperToolTip2
        Me.vpDefaultFilter.TabIndex = 114
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(8, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 113
        Me.LabelControl4.Text = "Stav"
        '
        'vpNazovPartnera
        '
        Me.vpNazovPartnera.Location = New System.Drawing.Point(609, 21)
        Me.vpNazovPartnera.Name = "vpNazovPartnera"
        Me.vpNazovPartnera.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpNazovPartnera.Size = New System.Drawing.Size(183, 20)
        ToolTipItem3.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.vpNazovPartnera.SuperTip = SuperToolTip3
        Me.vpNazovPartnera.TabIndex = 112
        Me.vpNazovPartnera.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(1335, 18)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl5.TabIndex = 110
        Me.LabelControl5.Text = "Počet riadkov"
        '
        'vpPocZaznamov
        '
        Me.vpPocZaznamov.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vpPocZaznamov.Location = New System.Drawing.Point(1403, 14)
        Me.vpPocZaznamov.Name = "vpPocZaznamov"
        Me.vpPocZaznamov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpPocZaznamov.Properties.Items.AddRange(New Object() {"500", "1 000", "5 000", "10 000", "50 000", "100 000", "1 000 000"})
        Me.vpPocZaznamov.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.vpPocZaznamov.Size = New System.Drawing.Size(100, 20)
        ToolTipItem4.Text = "Zobrazí iba prvých X riadkov z celkovo nájdených záznamov."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.vpPocZaznamov.SuperTip = SuperToolTip4
        Me.vpPocZaznamov.TabIndex = 111
        Me.vpPocZaznamov.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1509, 12)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(76, 23)
        ToolTipItem5.Text = "Obnoví záznamy zo servera."
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BT_obnovit.SuperTip = SuperToolTip5
        Me.BT_obnovit.TabIndex = 7
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'vpKategoria
        '
        Me.vpKategoria.Location = New System.Drawing.Point(111, 21)
        Me.vpKategoria.Name = "vpKategoria"
        Me.vpKategoria.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpKategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpKategoria.Properties.NullText = ""
        Me.vpKategoria.Properties.PopupSizeable = False
        Me.vpKategoria.Size = New System.Drawing.Size(100, 20)
        ToolTipItem6.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.vpKategoria.SuperTip = SuperToolTip6
        Me.vpKategoria.TabIndex = 124
        Me.vpKategoria.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'vpStav
        '
        Me.vpStav.Location = New System.Drawing.Point(5, 21)
        Me.vpStav.Name = "vpStav"
        Me.vpStav.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpStav.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpStav.Properties.NullText = ""
        Me.vpStav.Properties.PopupSizeable = False
        Me.vpStav.Size = New System.Drawing.Size(100, 20)
        ToolTipItem7.Text = "Pole pre zadanie výberovej podmienky."
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.vpStav.SuperTip = SuperToolTip7
        Me.vpStav.TabIndex = 115
        Me.vpStav.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1614, 878)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl2
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1594, 50)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grZariadenia
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 89)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1594, 769)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 39)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(203, 39)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1594, 39)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_ZariadeniaTableAdapter
        '
        Me.V_ZariadeniaTableAdapter.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmVyberPodlaStlpca, Me.btmPridatZariadenie, Me.btmZmazatZariadenie, Me.btmZobrazitZariadenie, Me.btmObnovit})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1614, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 878)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1614, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 878)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1614, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 878)
        '
        'btmVyberPodlaStlpca
        '
        Me.btmVyberPodlaStlpca.Caption = "Výber podľa stĺpca"
        Me.btmVyberPodlaStlpca.Glyph = CType(resources.GetObject("btmVyberPodlaStlpca.Glyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Id = 0
        Me.btmVyberPodlaStlpca.LargeGlyph = CType(resources.GetObject("btmVyberPodlaStlpca.LargeGlyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Name = "btmVyberPodlaStlpca"
        '
        'btmPridatZariadenie
        '
        Me.btmPridatZariadenie.Caption = "Pridať zariadenie"
        Me.btmPridatZariadenie.Glyph = CType(resources.GetObject("btmPridatZariadenie.Glyph"), System.Drawing.Image)
        Me.btmPridatZariadenie.Id = 1
        Me.btmPridatZariadenie.LargeGlyph = CType(resources.GetObject("btmPridatZariadenie.LargeGlyph"), System.Drawing.Image)
        Me.btmPridatZariadenie.Name = "btmPridatZariadenie"
        '
        'btmZmazatZariadenie
        '
        Me.btmZmazatZariadenie.Caption = "Zmazať zariadenie"
        Me.btmZmazatZariadenie.Glyph = CType(resources.GetObject("btmZmazatZariadenie.Glyph"), System.Drawing.Image)
        Me.btmZmazatZariadenie.Id = 2
        Me.btmZmazatZariadenie.LargeGlyph = CType(resources.GetObject("btmZmazatZariadenie.LargeGlyph"), System.Drawing.Image)
        Me.btmZmazatZariadenie.Name = "btmZmazatZariadenie"
        '
        'btmZobrazitZariadenie
        '
        Me.btmZobrazitZariadenie.Caption = "Zobraziť zariadenie"
        Me.btmZobrazitZariadenie.Glyph = CType(resources.GetObject("btmZobrazitZariadenie.Glyph"), System.Drawing.Image)
        Me.btmZobrazitZariadenie.Id = 3
        Me.btmZobrazitZariadenie.LargeGlyph = CType(resources.GetObject("btmZobrazitZariadenie.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrazitZariadenie.Name = "btmZobrazitZariadenie"
        '
        'btmObnovit
        '
        Me.btmObnovit.Caption = "Obnoviť"
        Me.btmObnovit.Glyph = CType(resources.GetObject("btmObnovit.Glyph"), System.Drawing.Image)
        Me.btmObnovit.Id = 4
        Me.btmObnovit.LargeGlyph = CType(resources.GetObject("btmObnovit.LargeGlyph"), System.Drawing.Image)
        Me.btmObnovit.Name = "btmObnovit"
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmVyberPodlaStlpca), New DevExpress.XtraBars.LinkPersistInfo(Me.btmPridatZariadenie), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrazitZariadenie), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazatZariadenie), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObnovit, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'fZariadenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1614, 878)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "fZariadenia"
        Me.Text = "fZariadenia"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.grZariadenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZariadeniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwZariadenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciExistSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciHodiny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciVysledokCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciExistProjekt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciExistRevizia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.vpVyhladavanie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpMiestoZariadenia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpSerioveCisloPrevodovky.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpSerioveCisloPohonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpSerioveCisloZariadenia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpNazovPartnera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpPocZaznamov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpKategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpStav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnFarbyHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btPridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btZobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btZmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grZariadenia As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwZariadenia As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciExistSub As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciHodiny As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents ciVysledokCP As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ciExistProjekt As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciExistRevizia As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpVyhladavanie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpMiestoZariadenia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpSerioveCisloZariadenia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents vpDefaultFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpPocZaznamov As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VZariadeniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ZariadeniaTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ZariadeniaTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpNazovPartnera As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btmVyberPodlaStlpca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmPridatZariadenie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZmazatZariadenie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZobrazitZariadenie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObnovit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colkodZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltypZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colserioveCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatumOsadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatumZaniku As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodKategoriaZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodStavZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpohonTypNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpohonSerioveCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprevodovkaTypNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodZakaznik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprevodovkaSerioveCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiestoZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkategoriaZariadeniaSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkategoriaZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstavZariadeniaSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstavZariadenia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvytMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpoznamka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpSerioveCisloPrevodovky As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpSerioveCisloPohonu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpKategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents vpStav As DevExpress.XtraEditors.LookUpEdit
End Class
