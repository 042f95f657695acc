Partial Class F_Firma
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BT_storno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_FirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FirmyTableAdapter As SQLDataDSTableAdapters.T_FirmyTableAdapter
    Friend WithEvents TableAdapterManager As SQLDataDSTableAdapters.TableAdapterManager
    Friend WithEvents DatVytTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodVytGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents KodVytGridLookUpEditView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ZdrojFirmyLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IcDPHTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IcoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PscTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodStatLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MestoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UlicaCisloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NazovFirmyTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodFirmyTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grOsoby As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwOsoby As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grKontakty As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwKontakty As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents T_Firmy_OsobyTableAdapter As SQLDataDSTableAdapters.T_Firmy_OsobyTableAdapter
    Friend WithEvents BS_T_Firmy_Osoby As System.Windows.Forms.BindingSource
    Friend WithEvents colKODosoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKODfirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodTitulPred As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodTitulZa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriezvisko As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlneMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlneMenoMF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFunkcia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPoznamka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKODosl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVymazane As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodVymazal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVymazaneDna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnZobrKont As DevExpress.XtraEditors.SimpleButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl()
        Me.KodFirmyTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NeplatnaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.NazovFirmyTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UlicaCisloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MestoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PscTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KodStatLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IcoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IcDPHTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ZdrojFirmyLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.WwwTextEdit = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.KodVytGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.KodVytGridLookUpEditView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DatVytTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PoznamkaMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.GR_typ_firmy = New DevExpress.XtraGrid.GridControl()
        Me.GW_typy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grOsoby = New DevExpress.XtraGrid.GridControl()
        Me.gwOsoby = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKODosoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKODfirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTitulPred = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriezvisko = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTitulZa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlneMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlneMenoMF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFunkcia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoznamka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKODosl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVymazane = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVymazal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVymazaneDna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciTitlPred = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ciTitlZa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ciEmailOsoba = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnPridatKont = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZobrKont = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVymazatKont = New DevExpress.XtraEditors.SimpleButton()
        Me.btnObnovitKont = New DevExpress.XtraEditors.SimpleButton()
        Me.grKontakty = New DevExpress.XtraGrid.GridControl()
        Me.gwKontakty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodKont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTypKont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodFirmy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodOsoby1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVyt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciTypKont = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ciKontaktOsoby = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ciVytKont = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPridSubor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtvSubor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtvorZaznSubor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStiahnutSub = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCopyClip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZmazatSub = New DevExpress.XtraEditors.SimpleButton()
        Me.grSubory = New DevExpress.XtraGrid.GridControl()
        Me.gwSubory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodSubor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodModul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovSuboru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCesta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytINI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModulSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTypSubor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypSubSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BT_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_storno = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.T_FirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BS_T_Firmy_Osoby = New System.Windows.Forms.BindingSource(Me.components)
        Me.TFirmyKontaktyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VSuboryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BS_typ_firma = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FirmyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_FirmyTableAdapter()
        Me.T_Firmy_OsobyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Firmy_OsobyTableAdapter()
        Me.T_Firmy_KontaktyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Firmy_KontaktyTableAdapter()
        Me.T_Firmy_TypFirmyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Firmy_TypFirmyTableAdapter()
        Me.V_SuboryTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_SuboryTableAdapter()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmVyberPodlaStlpcaOsoba = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrazitOsobu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridatOsobu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazatOsobu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmVyberPodlaStlpcaKont = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridatKont = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrKont = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazatKont = New DevExpress.XtraBars.BarButtonItem()
        Me.MenuR_Osoby = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.MenuR_Kontakty = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeplatnaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NazovFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UlicaCisloTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PscTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodStatLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IcDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZdrojFirmyLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WwwTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodVytGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodVytGridLookUpEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatVytTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoznamkaMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GR_typ_firmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GW_typy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grOsoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwOsoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciTitlPred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciTitlZa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciEmailOsoba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciTypKont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciKontaktOsoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciVytKont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_FirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_T_Firmy_Osoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFirmyKontaktyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_typ_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR_Osoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR_Kontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1000, 600)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(994, 572)
        Me.XtraTabPage1.Text = "Firma"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(994, 572)
        Me.XtraTabPage2.Text = "Kontakty"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl6)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(994, 572)
        Me.XtraTabPage3.Text = "Súbory"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.KodFirmyTextEdit)
        Me.LayoutControl1.Controls.Add(Me.NeplatnaCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.NazovFirmyTextEdit)
        Me.LayoutControl1.Controls.Add(Me.UlicaCisloTextEdit)
        Me.LayoutControl1.Controls.Add(Me.MestoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PscTextEdit)
        Me.LayoutControl1.Controls.Add(Me.KodStatLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.IcoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IcDPHTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ZdrojFirmyLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.WwwTextEdit)
        Me.LayoutControl1.Controls.Add(Me.KodVytGridLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.DatVytTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PoznamkaMemoEdit)
        Me.LayoutControl1.Controls.Add(Me.GR_typ_firmy)
        Me.LayoutControl1.Controls.Add(Me.grOsoby)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(994, 572)
        Me.LayoutControl1.TabIndex = 0
        '
        'KodFirmyTextEdit
        '
        Me.KodFirmyTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "KodFirmy", True))
        Me.KodFirmyTextEdit.Location = New System.Drawing.Point(125, 30)
        Me.KodFirmyTextEdit.Name = "KodFirmyTextEdit"
        Me.KodFirmyTextEdit.Properties.ReadOnly = True
        Me.KodFirmyTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.KodFirmyTextEdit.StyleController = Me.LayoutControl1
        Me.KodFirmyTextEdit.TabIndex = 0
        '
        'NeplatnaCheckEdit
        '
        Me.NeplatnaCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Vymazane", True))
        Me.NeplatnaCheckEdit.Location = New System.Drawing.Point(245, 30)
        Me.NeplatnaCheckEdit.Name = "NeplatnaCheckEdit"
        Me.NeplatnaCheckEdit.Properties.Caption = "Neplatná"
        Me.NeplatnaCheckEdit.Size = New System.Drawing.Size(150, 19)
        Me.NeplatnaCheckEdit.StyleController = Me.LayoutControl1
        Me.NeplatnaCheckEdit.TabIndex = 1
        '
        'NazovFirmyTextEdit
        '
        Me.NazovFirmyTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "NazovFirmy", True))
        Me.NazovFirmyTextEdit.Location = New System.Drawing.Point(125, 56)
        Me.NazovFirmyTextEdit.Name = "NazovFirmyTextEdit"
        Me.NazovFirmyTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.NazovFirmyTextEdit.StyleController = Me.LayoutControl1
        Me.NazovFirmyTextEdit.TabIndex = 2
        '
        'UlicaCisloTextEdit
        '
        Me.UlicaCisloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "UlicaCislo", True))
        Me.UlicaCisloTextEdit.Location = New System.Drawing.Point(125, 82)
        Me.UlicaCisloTextEdit.Name = "UlicaCisloTextEdit"
        Me.UlicaCisloTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.UlicaCisloTextEdit.StyleController = Me.LayoutControl1
        Me.UlicaCisloTextEdit.TabIndex = 3
        '
        'MestoTextEdit
        '
        Me.MestoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Mesto", True))
        Me.MestoTextEdit.Location = New System.Drawing.Point(125, 108)
        Me.MestoTextEdit.Name = "MestoTextEdit"
        Me.MestoTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.MestoTextEdit.StyleController = Me.LayoutControl1
        Me.MestoTextEdit.TabIndex = 4
        '
        'PscTextEdit
        '
        Me.PscTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Psc", True))
        Me.PscTextEdit.Location = New System.Drawing.Point(125, 134)
        Me.PscTextEdit.Name = "PscTextEdit"
        Me.PscTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.PscTextEdit.StyleController = Me.LayoutControl1
        Me.PscTextEdit.TabIndex = 5
        '
        'KodStatLookUpEdit
        '
        Me.KodStatLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "KodStat", True))
        Me.KodStatLookUpEdit.Location = New System.Drawing.Point(125, 160)
        Me.KodStatLookUpEdit.Name = "KodStatLookUpEdit"
        Me.KodStatLookUpEdit.Properties.NullText = ""
        Me.KodStatLookUpEdit.Size = New System.Drawing.Size(330, 20)
        Me.KodStatLookUpEdit.StyleController = Me.LayoutControl1
        Me.KodStatLookUpEdit.TabIndex = 6
        '
        'IcoTextEdit
        '
        Me.IcoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Ico", True))
        Me.IcoTextEdit.Location = New System.Drawing.Point(125, 186)
        Me.IcoTextEdit.Name = "IcoTextEdit"
        Me.IcoTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.IcoTextEdit.StyleController = Me.LayoutControl1
        Me.IcoTextEdit.TabIndex = 7
        '
        'IcDPHTextEdit
        '
        Me.IcDPHTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "IcDPH", True))
        Me.IcDPHTextEdit.Location = New System.Drawing.Point(125, 212)
        Me.IcDPHTextEdit.Name = "IcDPHTextEdit"
        Me.IcDPHTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.IcDPHTextEdit.StyleController = Me.LayoutControl1
        Me.IcDPHTextEdit.TabIndex = 8
        '
        'ZdrojFirmyLookUpEdit
        '
        Me.ZdrojFirmyLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "KodZdrojFirmy", True))
        Me.ZdrojFirmyLookUpEdit.Location = New System.Drawing.Point(125, 238)
        Me.ZdrojFirmyLookUpEdit.Name = "ZdrojFirmyLookUpEdit"
        Me.ZdrojFirmyLookUpEdit.Properties.NullText = ""
        Me.ZdrojFirmyLookUpEdit.Size = New System.Drawing.Size(330, 20)
        Me.ZdrojFirmyLookUpEdit.StyleController = Me.LayoutControl1
        Me.ZdrojFirmyLookUpEdit.TabIndex = 9
        '
        'WwwTextEdit
        '
        Me.WwwTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Www", True))
        Me.WwwTextEdit.Location = New System.Drawing.Point(125, 264)
        Me.WwwTextEdit.Name = "WwwTextEdit"
        Me.WwwTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.WwwTextEdit.StyleController = Me.LayoutControl1
        Me.WwwTextEdit.TabIndex = 10
        '
        'KodVytGridLookUpEdit
        '
        Me.KodVytGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "KodVyt", True))
        Me.KodVytGridLookUpEdit.Location = New System.Drawing.Point(125, 290)
        Me.KodVytGridLookUpEdit.Name = "KodVytGridLookUpEdit"
        Me.KodVytGridLookUpEdit.Properties.NullText = ""
        Me.KodVytGridLookUpEdit.Properties.ReadOnly = True
        Me.KodVytGridLookUpEdit.Properties.View = Me.KodVytGridLookUpEditView
        Me.KodVytGridLookUpEdit.Size = New System.Drawing.Size(330, 20)
        Me.KodVytGridLookUpEdit.StyleController = Me.LayoutControl1
        Me.KodVytGridLookUpEdit.TabIndex = 11
        '
        'DatVytTextEdit
        '
        Me.DatVytTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "DatVyt", True))
        Me.DatVytTextEdit.Location = New System.Drawing.Point(125, 316)
        Me.DatVytTextEdit.Name = "DatVytTextEdit"
        Me.DatVytTextEdit.Properties.ReadOnly = True
        Me.DatVytTextEdit.Size = New System.Drawing.Size(330, 20)
        Me.DatVytTextEdit.StyleController = Me.LayoutControl1
        Me.DatVytTextEdit.TabIndex = 12
        '
        'KodVytGridLookUpEditView
        '
        Me.KodVytGridLookUpEditView.Name = "KodVytGridLookUpEditView"
        Me.KodVytGridLookUpEditView.OptionsView.ShowGroupPanel = False
        '
        'PoznamkaMemoEdit
        '
        Me.PoznamkaMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_FirmyBindingSource, "Poznamka", True))
        Me.PoznamkaMemoEdit.Location = New System.Drawing.Point(590, 30)
        Me.PoznamkaMemoEdit.Name = "PoznamkaMemoEdit"
        Me.PoznamkaMemoEdit.Size = New System.Drawing.Size(380, 100)
        Me.PoznamkaMemoEdit.StyleController = Me.LayoutControl1
        Me.PoznamkaMemoEdit.TabIndex = 13
        '
        'GR_typ_firmy
        '
        Me.GR_typ_firmy.DataSource = Me.BS_typ_firma
        Me.GR_typ_firmy.Location = New System.Drawing.Point(590, 166)
        Me.GR_typ_firmy.MainView = Me.GW_typy
        Me.GR_typ_firmy.Name = "GR_typ_firmy"
        Me.GR_typ_firmy.Size = New System.Drawing.Size(380, 160)
        Me.GR_typ_firmy.TabIndex = 14
        Me.GR_typ_firmy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GW_typy})
        '
        'GW_typy
        '
        Me.GW_typy.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.GW_typy.GridControl = Me.GR_typ_firmy
        Me.GW_typy.Name = "GW_typy"
        Me.GW_typy.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Označ"
        Me.GridColumn15.FieldName = "Oznac"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Typ firmy"
        Me.GridColumn16.FieldName = "TypFirmy"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Kód typu"
        Me.GridColumn17.FieldName = "KodTypFirmy"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'grOsoby
        '
        Me.grOsoby.DataSource = Me.BS_T_Firmy_Osoby
        Me.grOsoby.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grOsoby.Location = New System.Drawing.Point(10, 372)
        Me.grOsoby.MainView = Me.gwOsoby
        Me.grOsoby.Name = "grOsoby"
        Me.grOsoby.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciTitlPred, Me.ciTitlZa, Me.ciEmailOsoba})
        Me.grOsoby.Size = New System.Drawing.Size(960, 190)
        Me.grOsoby.TabIndex = 15
        Me.grOsoby.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwOsoby})
        '
        'gwOsoby
        '
        Me.gwOsoby.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKODosoby, Me.colKODfirmy, Me.colKodTitulPred, Me.colMeno, Me.colPriezvisko, Me.colKodTitulZa, Me.colPlneMeno, Me.colPlneMenoMF, Me.colFunkcia, Me.colTelefon, Me.colMobil, Me.colEmail, Me.colSkype, Me.colPoznamka, Me.colKODosl, Me.colVymazane, Me.colKodVymazal, Me.colVymazaneDna, Me.colKodVyt, Me.colDatVyt})
        Me.gwOsoby.GridControl = Me.grOsoby
        Me.gwOsoby.Name = "gwOsoby"
        Me.gwOsoby.OptionsSelection.MultiSelect = True
        Me.gwOsoby.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gwOsoby.OptionsView.ShowGroupPanel = False
        '
        'colKODosoby
        '
        Me.colKODosoby.Caption = "Kód"
        Me.colKODosoby.FieldName = "KODosoby"
        Me.colKODosoby.Name = "colKODosoby"
        '
        'colKODfirmy
        '
        Me.colKODfirmy.Caption = "Kód firmy"
        Me.colKODfirmy.FieldName = "KODfirmy"
        Me.colKODfirmy.Name = "colKODfirmy"
        '
        'colKodTitulPred
        '
        Me.colKodTitulPred.Caption = "Titul pred"
        Me.colKodTitulPred.ColumnEdit = Me.ciTitlPred
        Me.colKodTitulPred.FieldName = "KodTitulPred"
        Me.colKodTitulPred.Name = "colKodTitulPred"
        Me.colKodTitulPred.Visible = True
        Me.colKodTitulPred.VisibleIndex = 0
        '
        'colMeno
        '
        Me.colMeno.Caption = "Meno"
        Me.colMeno.FieldName = "Meno"
        Me.colMeno.Name = "colMeno"
        Me.colMeno.Visible = True
        Me.colMeno.VisibleIndex = 1
        '
        'colPriezvisko
        '
        Me.colPriezvisko.Caption = "Priezvisko"
        Me.colPriezvisko.FieldName = "Priezvisko"
        Me.colPriezvisko.Name = "colPriezvisko"
        Me.colPriezvisko.Visible = True
        Me.colPriezvisko.VisibleIndex = 2
        '
        'colKodTitulZa
        '
        Me.colKodTitulZa.Caption = "Titul za"
        Me.colKodTitulZa.ColumnEdit = Me.ciTitlZa
        Me.colKodTitulZa.FieldName = "KodTitulZa"
        Me.colKodTitulZa.Name = "colKodTitulZa"
        Me.colKodTitulZa.Visible = True
        Me.colKodTitulZa.VisibleIndex = 3
        '
        'colPlneMeno
        '
        Me.colPlneMeno.Caption = "Plné meno"
        Me.colPlneMeno.FieldName = "PlneMeno"
        Me.colPlneMeno.Name = "colPlneMeno"
        '
        'colPlneMenoMF
        '
        Me.colPlneMenoMF.Caption = "Plné meno MF"
        Me.colPlneMenoMF.FieldName = "PlneMenoMF"
        Me.colPlneMenoMF.Name = "colPlneMenoMF"
        '
        'colFunkcia
        '
        Me.colFunkcia.Caption = "Funkcia"
        Me.colFunkcia.FieldName = "Funkcia"
        Me.colFunkcia.Name = "colFunkcia"
        Me.colFunkcia.Visible = True
        Me.colFunkcia.VisibleIndex = 4
        '
        'colTelefon
        '
        Me.colTelefon.Caption = "Telefón"
        Me.colTelefon.FieldName = "Telefon"
        Me.colTelefon.Name = "colTelefon"
        Me.colTelefon.Visible = True
        Me.colTelefon.VisibleIndex = 5
        '
        'colMobil
        '
        Me.colMobil.Caption = "Mobil"
        Me.colMobil.FieldName = "Mobil"
        Me.colMobil.Name = "colMobil"
        Me.colMobil.Visible = True
        Me.colMobil.VisibleIndex = 6
        '
        'colEmail
        '
        Me.colEmail.Caption = "Email"
        Me.colEmail.ColumnEdit = Me.ciEmailOsoba
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 7
        '
        'colSkype
        '
        Me.colSkype.Caption = "Skype"
        Me.colSkype.FieldName = "Skype"
        Me.colSkype.Name = "colSkype"
        Me.colSkype.Visible = True
        Me.colSkype.VisibleIndex = 8
        '
        'colPoznamka
        '
        Me.colPoznamka.Caption = "Poznámka"
        Me.colPoznamka.FieldName = "Poznamka"
        Me.colPoznamka.Name = "colPoznamka"
        Me.colPoznamka.Visible = True
        Me.colPoznamka.VisibleIndex = 9
        '
        'colKODosl
        '
        Me.colKODosl.Caption = "Oslovenie"
        Me.colKODosl.FieldName = "KODosl"
        Me.colKODosl.Name = "colKODosl"
        '
        'colVymazane
        '
        Me.colVymazane.Caption = "Vymazané"
        Me.colVymazane.FieldName = "Vymazane"
        Me.colVymazane.Name = "colVymazane"
        '
        'colKodVymazal
        '
        Me.colKodVymazal.Caption = "Kód vymazal"
        Me.colKodVymazal.FieldName = "KodVymazal"
        Me.colKodVymazal.Name = "colKodVymazal"
        '
        'colVymazaneDna
        '
        Me.colVymazaneDna.Caption = "Vymazané dňa"
        Me.colVymazaneDna.FieldName = "VymazaneDna"
        Me.colVymazaneDna.Name = "colVymazaneDna"
        '
        'colKodVyt
        '
        Me.colKodVyt.Caption = "Kód vytv."
        Me.colKodVyt.FieldName = "KodVyt"
        Me.colKodVyt.Name = "colKodVyt"
        '
        'colDatVyt
        '
        Me.colDatVyt.Caption = "Dát. vytv."
        Me.colDatVyt.FieldName = "DatVyt"
        Me.colDatVyt.Name = "colDatVyt"
        '
        'ciTitlPred
        '
        Me.ciTitlPred.AutoHeight = False
        Me.ciTitlPred.Name = "ciTitlPred"
        Me.ciTitlPred.NullText = ""
        '
        'ciTitlZa
        '
        Me.ciTitlZa.AutoHeight = False
        Me.ciTitlZa.Name = "ciTitlZa"
        Me.ciTitlZa.NullText = ""
        '
        'ciEmailOsoba
        '
        Me.ciEmailOsoba.AutoHeight = False
        Me.ciEmailOsoba.Name = "ciEmailOsoba"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.PanelControl1)
        Me.LayoutControl2.Controls.Add(Me.grKontakty)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Size = New System.Drawing.Size(994, 572)
        Me.LayoutControl2.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnPridatKont)
        Me.PanelControl1.Controls.Add(Me.btnZobrKont)
        Me.PanelControl1.Controls.Add(Me.btnVymazatKont)
        Me.PanelControl1.Controls.Add(Me.btnObnovitKont)
        Me.PanelControl1.Location = New System.Drawing.Point(10, 10)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(960, 34)
        Me.PanelControl1.TabIndex = 0
        '
        'btnPridatKont
        '
        Me.btnPridatKont.Location = New System.Drawing.Point(5, 5)
        Me.btnPridatKont.Name = "btnPridatKont"
        Me.btnPridatKont.Size = New System.Drawing.Size(115, 23)
        Me.btnPridatKont.TabIndex = 0
        Me.btnPridatKont.Text = "Pridať kontakt"
        '
        'btnZobrKont
        '
        Me.btnZobrKont.Location = New System.Drawing.Point(126, 5)
        Me.btnZobrKont.Name = "btnZobrKont"
        Me.btnZobrKont.Size = New System.Drawing.Size(115, 23)
        Me.btnZobrKont.TabIndex = 1
        Me.btnZobrKont.Text = "Zobraziť kontakt"
        '
        'btnVymazatKont
        '
        Me.btnVymazatKont.Location = New System.Drawing.Point(247, 5)
        Me.btnVymazatKont.Name = "btnVymazatKont"
        Me.btnVymazatKont.Size = New System.Drawing.Size(115, 23)
        Me.btnVymazatKont.TabIndex = 2
        Me.btnVymazatKont.Text = "Zmazať kontakt"
        '
        'btnObnovitKont
        '
        Me.btnObnovitKont.Location = New System.Drawing.Point(368, 5)
        Me.btnObnovitKont.Name = "btnObnovitKont"
        Me.btnObnovitKont.Size = New System.Drawing.Size(115, 23)
        Me.btnObnovitKont.TabIndex = 3
        Me.btnObnovitKont.Text = "Obnoviť"
        '
        'grKontakty
        '
        Me.grKontakty.DataSource = Me.TFirmyKontaktyBindingSource
        Me.grKontakty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grKontakty.Location = New System.Drawing.Point(10, 50)
        Me.grKontakty.MainView = Me.gwKontakty
        Me.grKontakty.Name = "grKontakty"
        Me.grKontakty.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciTypKont, Me.ciKontaktOsoby, Me.ciVytKont})
        Me.grKontakty.Size = New System.Drawing.Size(960, 510)
        Me.grKontakty.TabIndex = 1
        Me.grKontakty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwKontakty})
        '
        'gwKontakty
        '
        Me.gwKontakty.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodKont, Me.colKodTypKont, Me.colKodFirmy1, Me.colKodOsoby1, Me.colDatum, Me.colPopis, Me.colMiesto, Me.colKodVyt1, Me.colDatVyt1})
        Me.gwKontakty.GridControl = Me.grKontakty
        Me.gwKontakty.Name = "gwKontakty"
        Me.gwKontakty.OptionsBehavior.Editable = False
        Me.gwKontakty.OptionsSelection.MultiSelect = True
        Me.gwKontakty.OptionsView.ShowGroupPanel = False
        Me.gwKontakty.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatum, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colKodKont
        '
        Me.colKodKont.Caption = "Kód"
        Me.colKodKont.FieldName = "KodKont"
        Me.colKodKont.Name = "colKodKont"
        '
        'colKodTypKont
        '
        Me.colKodTypKont.Caption = "Typ kontaktu"
        Me.colKodTypKont.ColumnEdit = Me.ciTypKont
        Me.colKodTypKont.FieldName = "KodTypKont"
        Me.colKodTypKont.Name = "colKodTypKont"
        Me.colKodTypKont.Visible = True
        Me.colKodTypKont.VisibleIndex = 1
        '
        'colKodFirmy1
        '
        Me.colKodFirmy1.Caption = "Kód firmy"
        Me.colKodFirmy1.FieldName = "KodFirmy"
        Me.colKodFirmy1.Name = "colKodFirmy1"
        '
        'colKodOsoby1
        '
        Me.colKodOsoby1.Caption = "Osoba"
        Me.colKodOsoby1.ColumnEdit = Me.ciKontaktOsoby
        Me.colKodOsoby1.FieldName = "KodOsoby"
        Me.colKodOsoby1.Name = "colKodOsoby1"
        Me.colKodOsoby1.Visible = True
        Me.colKodOsoby1.VisibleIndex = 2
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 0
        '
        'colPopis
        '
        Me.colPopis.Caption = "Popis"
        Me.colPopis.FieldName = "Popis"
        Me.colPopis.Name = "colPopis"
        Me.colPopis.Visible = True
        Me.colPopis.VisibleIndex = 3
        Me.colPopis.Width = 300
        '
        'colMiesto
        '
        Me.colMiesto.Caption = "Miesto"
        Me.colMiesto.FieldName = "Miesto"
        Me.colMiesto.Name = "colMiesto"
        Me.colMiesto.Visible = True
        Me.colMiesto.VisibleIndex = 4
        '
        'colKodVyt1
        '
        Me.colKodVyt1.Caption = "Vytvoril"
        Me.colKodVyt1.ColumnEdit = Me.ciVytKont
        Me.colKodVyt1.FieldName = "KodVyt"
        Me.colKodVyt1.Name = "colKodVyt1"
        Me.colKodVyt1.Visible = True
        Me.colKodVyt1.VisibleIndex = 5
        '
        'colDatVyt1
        '
        Me.colDatVyt1.Caption = "Dát. vytv."
        Me.colDatVyt1.FieldName = "DatVyt"
        Me.colDatVyt1.Name = "colDatVyt1"
        Me.colDatVyt1.Visible = True
        Me.colDatVyt1.VisibleIndex = 6
        '
        'ciTypKont
        '
        Me.ciTypKont.AutoHeight = False
        Me.ciTypKont.Name = "ciTypKont"
        Me.ciTypKont.NullText = ""
        '
        'ciKontaktOsoby
        '
        Me.ciKontaktOsoby.AutoHeight = False
        Me.ciKontaktOsoby.Name = "ciKontaktOsoby"
        Me.ciKontaktOsoby.NullText = ""
        Me.ciKontaktOsoby.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'ciVytKont
        '
        Me.ciVytKont.AutoHeight = False
        Me.ciVytKont.Name = "ciVytKont"
        Me.ciVytKont.NullText = ""
        Me.ciVytKont.View = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'LayoutControl6
        '
        Me.LayoutControl6.Controls.Add(Me.btnPridSubor)
        Me.LayoutControl6.Controls.Add(Me.btnOtvSubor)
        Me.LayoutControl6.Controls.Add(Me.btnOtvorZaznSubor)
        Me.LayoutControl6.Controls.Add(Me.btnStiahnutSub)
        Me.LayoutControl6.Controls.Add(Me.btnCopyClip)
        Me.LayoutControl6.Controls.Add(Me.btnZmazatSub)
        Me.LayoutControl6.Controls.Add(Me.grSubory)
        Me.LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl6.Name = "LayoutControl6"
        Me.LayoutControl6.Size = New System.Drawing.Size(994, 572)
        Me.LayoutControl6.TabIndex = 0
        '
        'btnPridSubor
        '
        Me.btnPridSubor.Location = New System.Drawing.Point(10, 12)
        Me.btnPridSubor.Name = "btnPridSubor"
        Me.btnPridSubor.Size = New System.Drawing.Size(115, 23)
        Me.btnPridSubor.TabIndex = 0
        Me.btnPridSubor.Text = "Pridať súbor"
        '
        'btnOtvSubor
        '
        Me.btnOtvSubor.Location = New System.Drawing.Point(131, 12)
        Me.btnOtvSubor.Name = "btnOtvSubor"
        Me.btnOtvSubor.Size = New System.Drawing.Size(115, 23)
        Me.btnOtvSubor.TabIndex = 1
        Me.btnOtvSubor.Text = "Otvoriť záznam"
        '
        'btnOtvorZaznSubor
        '
        Me.btnOtvorZaznSubor.Location = New System.Drawing.Point(252, 12)
        Me.btnOtvorZaznSubor.Name = "btnOtvorZaznSubor"
        Me.btnOtvorZaznSubor.Size = New System.Drawing.Size(115, 23)
        Me.btnOtvorZaznSubor.TabIndex = 2
        Me.btnOtvorZaznSubor.Text = "Záznam súboru"
        '
        'btnStiahnutSub
        '
        Me.btnStiahnutSub.Location = New System.Drawing.Point(373, 12)
        Me.btnStiahnutSub.Name = "btnStiahnutSub"
        Me.btnStiahnutSub.Size = New System.Drawing.Size(115, 23)
        Me.btnStiahnutSub.TabIndex = 3
        Me.btnStiahnutSub.Text = "Stiahnuť"
        '
        'btnCopyClip
        '
        Me.btnCopyClip.Location = New System.Drawing.Point(494, 12)
        Me.btnCopyClip.Name = "btnCopyClip"
        Me.btnCopyClip.Size = New System.Drawing.Size(115, 23)
        Me.btnCopyClip.TabIndex = 4
        Me.btnCopyClip.Text = "Do schránky"
        '
        'btnZmazatSub
        '
        Me.btnZmazatSub.Location = New System.Drawing.Point(615, 12)
        Me.btnZmazatSub.Name = "btnZmazatSub"
        Me.btnZmazatSub.Size = New System.Drawing.Size(115, 23)
        Me.btnZmazatSub.TabIndex = 5
        Me.btnZmazatSub.Text = "Zmazať súbor"
        '
        'grSubory
        '
        Me.grSubory.AllowDrop = True
        Me.grSubory.DataSource = Me.VSuboryBindingSource
        Me.grSubory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grSubory.Location = New System.Drawing.Point(10, 44)
        Me.grSubory.MainView = Me.gwSubory
        Me.grSubory.Name = "grSubory"
        Me.grSubory.Size = New System.Drawing.Size(960, 516)
        Me.grSubory.TabIndex = 6
        Me.grSubory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwSubory})
        '
        'gwSubory
        '
        Me.gwSubory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodSubor, Me.colKodModul, Me.colNazovSuboru, Me.GridColumn18, Me.colTypSub, Me.colCesta, Me.colVyt1, Me.GridColumn19, Me.colVytMeno, Me.colVytINI, Me.colModulSkratka, Me.colModul, Me.colKodTypSubor, Me.colTypSubSkratka})
        Me.gwSubory.GridControl = Me.grSubory
        Me.gwSubory.Name = "gwSubory"
        Me.gwSubory.OptionsBehavior.Editable = False
        Me.gwSubory.OptionsSelection.MultiSelect = True
        Me.gwSubory.OptionsView.ShowGroupPanel = False
        '
        'colKodSubor
        '
        Me.colKodSubor.Caption = "Kód"
        Me.colKodSubor.FieldName = "KodSubor"
        Me.colKodSubor.Name = "colKodSubor"
        '
        'colKodModul
        '
        Me.colKodModul.Caption = "Kód modulu"
        Me.colKodModul.FieldName = "KodModul"
        Me.colKodModul.Name = "colKodModul"
        '
        'colNazovSuboru
        '
        Me.colNazovSuboru.Caption = "Názov súboru"
        Me.colNazovSuboru.FieldName = "NazovSuboru"
        Me.colNazovSuboru.Name = "colNazovSuboru"
        Me.colNazovSuboru.Visible = True
        Me.colNazovSuboru.VisibleIndex = 0
        Me.colNazovSuboru.Width = 250
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Popis"
        Me.GridColumn18.FieldName = "Popis"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn18.Width = 250
        '
        'colTypSub
        '
        Me.colTypSub.Caption = "Typ súboru"
        Me.colTypSub.FieldName = "TypSub"
        Me.colTypSub.Name = "colTypSub"
        Me.colTypSub.Visible = True
        Me.colTypSub.VisibleIndex = 2
        '
        'colCesta
        '
        Me.colCesta.Caption = "Cesta"
        Me.colCesta.FieldName = "Cesta"
        Me.colCesta.Name = "colCesta"
        '
        'colVyt1
        '
        Me.colVyt1.Caption = "Kód vytv."
        Me.colVyt1.FieldName = "Vyt"
        Me.colVyt1.Name = "colVyt1"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Dát. vytv."
        Me.GridColumn19.FieldName = "DatVyt"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'colVytMeno
        '
        Me.colVytMeno.Caption = "Vytvoril"
        Me.colVytMeno.FieldName = "VytMeno"
        Me.colVytMeno.Name = "colVytMeno"
        Me.colVytMeno.Visible = True
        Me.colVytMeno.VisibleIndex = 4
        '
        'colVytINI
        '
        Me.colVytINI.Caption = "Vytv. INI"
        Me.colVytINI.FieldName = "VytIni"
        Me.colVytINI.Name = "colVytINI"
        '
        'colModulSkratka
        '
        Me.colModulSkratka.Caption = "Modul skratka"
        Me.colModulSkratka.FieldName = "ModulSkratka"
        Me.colModulSkratka.Name = "colModulSkratka"
        '
        'colModul
        '
        Me.colModul.Caption = "Modul"
        Me.colModul.FieldName = "Modul"
        Me.colModul.Name = "colModul"
        '
        'colKodTypSubor
        '
        Me.colKodTypSubor.Caption = "Kód typ. súboru"
        Me.colKodTypSubor.FieldName = "KodTypSubor"
        Me.colKodTypSubor.Name = "colKodTypSubor"
        '
        'colTypSubSkratka
        '
        Me.colTypSubSkratka.Caption = "Typ súb. skratka"
        Me.colTypSubSkratka.FieldName = "TypSubSkratka"
        Me.colTypSubSkratka.Name = "colTypSubSkratka"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup8, Me.LayoutControlGroup4})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem18})
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Text = "Firma"
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Text = "Typ firmy"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19})
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Text = "Osoby"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.KodFirmyTextEdit
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "Kód firmy"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.NazovFirmyTextEdit
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "Názov firmy"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.UlicaCisloTextEdit
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "Ulica, číslo"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.MestoTextEdit
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "Mesto"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.PscTextEdit
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "PSČ"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.KodStatLookUpEdit
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "Štát"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.IcoTextEdit
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Text = "IČO"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.IcDPHTextEdit
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Text = "IČ DPH"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ZdrojFirmyLookUpEdit
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Text = "Zdroj firmy"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.WwwTextEdit
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "www"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.KodVytGridLookUpEdit
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Text = "Vytvoril"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.DatVytTextEdit
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Text = "Dátum vytv."
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.PoznamkaMemoEdit
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Text = "Poznámka"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.NeplatnaCheckEdit
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GR_typ_firmy
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.grOsoby
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.TextVisible = False
        '
        'BT_ok
        '
        Me.BT_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_ok.Location = New System.Drawing.Point(832, 608)
        Me.BT_ok.Name = "BT_ok"
        Me.BT_ok.Size = New System.Drawing.Size(75, 23)
        Me.BT_ok.TabIndex = 1
        Me.BT_ok.Text = "OK"
        '
        'BT_storno
        '
        Me.BT_storno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_storno.Location = New System.Drawing.Point(913, 608)
        Me.BT_storno.Name = "BT_storno"
        Me.BT_storno.Size = New System.Drawing.Size(75, 23)
        Me.BT_storno.TabIndex = 2
        Me.BT_storno.Text = "Storno"
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_FirmyBindingSource
        '
        Me.T_FirmyBindingSource.DataMember = "T_Firmy"
        Me.T_FirmyBindingSource.DataSource = Me.SQLDataDS
        '
        'BS_T_Firmy_Osoby
        '
        Me.BS_T_Firmy_Osoby.DataMember = "T_Firmy_Osoby"
        Me.BS_T_Firmy_Osoby.DataSource = Me.SQLDataDS
        '
        'TFirmyKontaktyBindingSource
        '
        Me.TFirmyKontaktyBindingSource.DataMember = "T_Firmy_Kontakty"
        Me.TFirmyKontaktyBindingSource.DataSource = Me.SQLDataDS
        '
        'VSuboryBindingSource
        '
        Me.VSuboryBindingSource.DataMember = "V_Subory"
        Me.VSuboryBindingSource.DataSource = Me.SQLDataDS
        '
        'T_FirmyTableAdapter
        '
        Me.T_FirmyTableAdapter.ClearBeforeFill = True
        '
        'T_Firmy_OsobyTableAdapter
        '
        Me.T_Firmy_OsobyTableAdapter.ClearBeforeFill = True
        '
        'T_Firmy_KontaktyTableAdapter
        '
        Me.T_Firmy_KontaktyTableAdapter.ClearBeforeFill = True
        '
        'T_Firmy_TypFirmyTableAdapter
        '
        Me.T_Firmy_TypFirmyTableAdapter.ClearBeforeFill = True
        '
        'V_SuboryTableAdapter
        '
        Me.V_SuboryTableAdapter.ClearBeforeFill = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmVyberPodlaStlpcaOsoba, Me.btmZobrazitOsobu, Me.btmPridatOsobu, Me.btmZmazatOsobu, Me.btmVyberPodlaStlpcaKont, Me.btmPridatKont, Me.btmZobrKont, Me.btmZmazatKont})
        Me.BarManager1.MaxItemId = 8
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1000, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 640)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1000, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 640)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1000, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 640)
        '
        'btmVyberPodlaStlpcaOsoba
        '
        Me.btmVyberPodlaStlpcaOsoba.Caption = "Výber podľa stĺpca"
        Me.btmVyberPodlaStlpcaOsoba.Id = 0
        Me.btmVyberPodlaStlpcaOsoba.Name = "btmVyberPodlaStlpcaOsoba"
        '
        'btmZobrazitOsobu
        '
        Me.btmZobrazitOsobu.Caption = "Zobraziť osobu"
        Me.btmZobrazitOsobu.Id = 1
        Me.btmZobrazitOsobu.Name = "btmZobrazitOsobu"
        '
        'btmPridatOsobu
        '
        Me.btmPridatOsobu.Caption = "Pridať osobu"
        Me.btmPridatOsobu.Id = 2
        Me.btmPridatOsobu.Name = "btmPridatOsobu"
        '
        'btmZmazatOsobu
        '
        Me.btmZmazatOsobu.Caption = "Zmazať osobu"
        Me.btmZmazatOsobu.Id = 3
        Me.btmZmazatOsobu.Name = "btmZmazatOsobu"
        '
        'btmVyberPodlaStlpcaKont
        '
        Me.btmVyberPodlaStlpcaKont.Caption = "Výber podľa stĺpca"
        Me.btmVyberPodlaStlpcaKont.Id = 4
        Me.btmVyberPodlaStlpcaKont.Name = "btmVyberPodlaStlpcaKont"
        '
        'btmPridatKont
        '
        Me.btmPridatKont.Caption = "Pridať kontakt"
        Me.btmPridatKont.Id = 5
        Me.btmPridatKont.Name = "btmPridatKont"
        '
        'btmZobrKont
        '
        Me.btmZobrKont.Caption = "Zobraziť kontakt"
        Me.btmZobrKont.Id = 6
        Me.btmZobrKont.Name = "btmZobrKont"
        '
        'btmZmazatKont
        '
        Me.btmZmazatKont.Caption = "Zmazať kontakt"
        Me.btmZmazatKont.Id = 7
        Me.btmZmazatKont.Name = "btmZmazatKont"
        '
        'MenuR_Osoby
        '
        Me.MenuR_Osoby.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmVyberPodlaStlpcaOsoba), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazatOsobu, True)})
        Me.MenuR_Osoby.Manager = Me.BarManager1
        Me.MenuR_Osoby.Name = "MenuR_Osoby"
        '
        'MenuR_Kontakty
        '
        Me.MenuR_Kontakty.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmVyberPodlaStlpcaKont), New DevExpress.XtraBars.LinkPersistInfo(Me.btmPridatKont, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrKont), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazatKont)})
        Me.MenuR_Kontakty.Manager = Me.BarManager1
        Me.MenuR_Kontakty.Name = "MenuR_Kontakty"
        '
        'F_Firma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BT_ok)
        Me.Controls.Add(Me.BT_storno)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_Firma"
        Me.Text = "Firma"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeplatnaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NazovFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UlicaCisloTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PscTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodStatLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IcDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZdrojFirmyLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WwwTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodVytGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodVytGridLookUpEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatVytTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoznamkaMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GR_typ_firmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GW_typy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grOsoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwOsoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciTitlPred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciTitlZa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciEmailOsoba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciTypKont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciKontaktOsoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciVytKont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_FirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_T_Firmy_Osoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFirmyKontaktyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_typ_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR_Osoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR_Kontakty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
