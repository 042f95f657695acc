Partial Class F_ObjD
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ObjD))
        Me.BTOk = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DatSaveDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.V_ObjD_VyhodnotenieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.eZiskKalk = New DevExpress.XtraEditors.TextEdit()
        Me.DatDodDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DatDoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DatOdDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DatumDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FaSpoluBezDPHTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VPrHMZTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VPrMJTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DatDodFaktDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.SumaOperTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SumaVydMatTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SpoluSDphTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SpoluBezDPHTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ObjVnaAGATextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.OjbDAgaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VyrizenoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BDodanoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.DatStornDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DruhObjDPopisTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CisloZakTPVTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CisloZakTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CisloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SpolCelyNazovTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.VPohodaPrijemkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gwPrij = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefAg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefSKz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMnozstvi1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcJedn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCislo3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colKc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZAK1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreator = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSText1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TPV2000OdvOperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colzakid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colklic_vp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid_vp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcislo_operace = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpopis_operace = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colklic_pracoviste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcislo_pracoviste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnazev_pracoviste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhod_naklady = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmnozstvi_dokoncene = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcas_odvodu_hod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcena_oper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCislo1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colklic_pracovnika = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coljmeno_pracovnika = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_tran = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcreatedate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.grFaktury = New DevExpress.XtraGrid.GridControl()
        Me.VFaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gwFaktury = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVarSym = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStext = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatUcP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSplat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatStorn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatLikv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatZdPln = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcZaloha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcCelkem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcLikv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefADDod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatCreate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPozn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhAgendy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAgenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCislo = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colSpoluDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluSDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVylucitZFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokMes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokTyzd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokQ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPocet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolCelyNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.TPV2000VydMatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colzakid1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colklic_vp1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid_vp1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colklic_polozky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcislo_polozky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnazev_polozky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmnozstvi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCislo2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colzkratka_mj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcena_mj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vyd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_ObjD_VyhodnotenieTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ObjD_VyhodnotenieTableAdapter()
        Me.TableAdapterManager = New ObdeBex.SQLDataDSTableAdapters.TableAdapterManager()
        Me.TPV2000_OdvOperTableAdapter = New ObdeBex.SQLDataDSTableAdapters.TPV2000_OdvOperTableAdapter()
        Me.TPV2000_VydMatTableAdapter = New ObdeBex.SQLDataDSTableAdapters.TPV2000_VydMatTableAdapter()
        Me.V_FaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_FaTableAdapter()
        Me.V_Pohoda_PrijemkyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_Pohoda_PrijemkyTableAdapter()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.DatSaveDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatSaveDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_ObjD_VyhodnotenieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eZiskKalk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDodDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDodDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDoDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDoDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatOdDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatOdDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaSpoluBezDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPrHMZTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPrMJTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDodFaktDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatDodFaktDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SumaOperTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SumaVydMatTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpoluSDphTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpoluBezDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObjVnaAGATextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OjbDAgaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VyrizenoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDodanoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatStornDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatStornDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DruhObjDPopisTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CisloZakTPVTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CisloZakTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CisloTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpolCelyNazovTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPohodaPrijemkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPrij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCislo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPV2000OdvOperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCislo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.grFaktury, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwFaktury, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCislo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPV2000VydMatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCislo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTOk
        '
        Me.BTOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTOk.Image = CType(resources.GetObject("BTOk.Image"), System.Drawing.Image)
        Me.BTOk.Location = New System.Drawing.Point(875, 12)
        Me.BTOk.Name = "BTOk"
        Me.BTOk.Size = New System.Drawing.Size(75, 23)
        Me.BTOk.TabIndex = 16
        Me.BTOk.Text = "OK"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 6)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(853, 680)
        Me.XtraTabControl1.TabIndex = 17
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage1.Text = "Objednávka"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.DatSaveDateEdit)
        Me.LayoutControl1.Controls.Add(Me.eZiskKalk)
        Me.LayoutControl1.Controls.Add(Me.DatDodDateEdit)
        Me.LayoutControl1.Controls.Add(Me.DatDoDateEdit)
        Me.LayoutControl1.Controls.Add(Me.DatOdDateEdit)
        Me.LayoutControl1.Controls.Add(Me.DatumDateEdit)
        Me.LayoutControl1.Controls.Add(Me.FaSpoluBezDPHTextEdit)
        Me.LayoutControl1.Controls.Add(Me.VPrHMZTextEdit)
        Me.LayoutControl1.Controls.Add(Me.VPrMJTextEdit)
        Me.LayoutControl1.Controls.Add(Me.DatDodFaktDateEdit)
        Me.LayoutControl1.Controls.Add(Me.SumaOperTextEdit)
        Me.LayoutControl1.Controls.Add(Me.SumaVydMatTextEdit)
        Me.LayoutControl1.Controls.Add(Me.SpoluSDphTextEdit)
        Me.LayoutControl1.Controls.Add(Me.SpoluBezDPHTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ObjVnaAGATextEdit)
        Me.LayoutControl1.Controls.Add(Me.OjbDAgaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.VyrizenoCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.BDodanoCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.DatStornDateEdit)
        Me.LayoutControl1.Controls.Add(Me.DruhObjDPopisTextEdit)
        Me.LayoutControl1.Controls.Add(Me.FirmaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CisloZakTPVTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CisloZakTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CisloTextEdit)
        Me.LayoutControl1.Controls.Add(Me.SpolCelyNazovTextEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DatSaveDateEdit
        '
        Me.DatSaveDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatSave", True))
        Me.DatSaveDateEdit.EditValue = Nothing
        Me.DatSaveDateEdit.Location = New System.Drawing.Point(529, 397)
        Me.DatSaveDateEdit.Name = "DatSaveDateEdit"
        Me.DatSaveDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatSaveDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatSaveDateEdit.Properties.ReadOnly = True
        Me.DatSaveDateEdit.Size = New System.Drawing.Size(294, 20)
        Me.DatSaveDateEdit.StyleController = Me.LayoutControl1
        Me.DatSaveDateEdit.TabIndex = 30
        '
        'V_ObjD_VyhodnotenieBindingSource
        '
        Me.V_ObjD_VyhodnotenieBindingSource.DataMember = "V_ObjD_Vyhodnotenie"
        Me.V_ObjD_VyhodnotenieBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'eZiskKalk
        '
        Me.eZiskKalk.Location = New System.Drawing.Point(129, 608)
        Me.eZiskKalk.Name = "eZiskKalk"
        Me.eZiskKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.eZiskKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.eZiskKalk.Properties.EditFormat.FormatString = "n2"
        Me.eZiskKalk.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.eZiskKalk.Properties.ReadOnly = True
        Me.eZiskKalk.Size = New System.Drawing.Size(694, 20)
        Me.eZiskKalk.StyleController = Me.LayoutControl1
        Me.eZiskKalk.TabIndex = 29
        '
        'DatDodDateEdit
        '
        Me.DatDodDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatDod", True))
        Me.DatDodDateEdit.EditValue = Nothing
        Me.DatDodDateEdit.Location = New System.Drawing.Point(129, 230)
        Me.DatDodDateEdit.Name = "DatDodDateEdit"
        Me.DatDodDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDodDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDodDateEdit.Properties.ReadOnly = True
        Me.DatDodDateEdit.Size = New System.Drawing.Size(291, 20)
        Me.DatDodDateEdit.StyleController = Me.LayoutControl1
        Me.DatDodDateEdit.TabIndex = 28
        '
        'DatDoDateEdit
        '
        Me.DatDoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatDo", True))
        Me.DatDoDateEdit.EditValue = Nothing
        Me.DatDoDateEdit.Location = New System.Drawing.Point(529, 254)
        Me.DatDoDateEdit.Name = "DatDoDateEdit"
        Me.DatDoDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDoDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDoDateEdit.Properties.ReadOnly = True
        Me.DatDoDateEdit.Size = New System.Drawing.Size(294, 20)
        Me.DatDoDateEdit.StyleController = Me.LayoutControl1
        Me.DatDoDateEdit.TabIndex = 26
        '
        'DatOdDateEdit
        '
        Me.DatOdDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatOd", True))
        Me.DatOdDateEdit.EditValue = Nothing
        Me.DatOdDateEdit.Location = New System.Drawing.Point(129, 254)
        Me.DatOdDateEdit.Name = "DatOdDateEdit"
        Me.DatOdDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatOdDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatOdDateEdit.Properties.ReadOnly = True
        Me.DatOdDateEdit.Size = New System.Drawing.Size(291, 20)
        Me.DatOdDateEdit.StyleController = Me.LayoutControl1
        Me.DatOdDateEdit.TabIndex = 25
        '
        'DatumDateEdit
        '
        Me.DatumDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "Datum", True))
        Me.DatumDateEdit.EditValue = Nothing
        Me.DatumDateEdit.Location = New System.Drawing.Point(129, 278)
        Me.DatumDateEdit.Name = "DatumDateEdit"
        Me.DatumDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatumDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatumDateEdit.Properties.ReadOnly = True
        Me.DatumDateEdit.Size = New System.Drawing.Size(694, 20)
        Me.DatumDateEdit.StyleController = Me.LayoutControl1
        Me.DatumDateEdit.TabIndex = 24
        '
        'FaSpoluBezDPHTextEdit
        '
        Me.FaSpoluBezDPHTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "FaSpoluBezDPH", True))
        Me.FaSpoluBezDPHTextEdit.Location = New System.Drawing.Point(129, 488)
        Me.FaSpoluBezDPHTextEdit.Name = "FaSpoluBezDPHTextEdit"
        Me.FaSpoluBezDPHTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.FaSpoluBezDPHTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FaSpoluBezDPHTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.FaSpoluBezDPHTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FaSpoluBezDPHTextEdit.Properties.ReadOnly = True
        Me.FaSpoluBezDPHTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.FaSpoluBezDPHTextEdit.StyleController = Me.LayoutControl1
        Me.FaSpoluBezDPHTextEdit.TabIndex = 23
        '
        'VPrHMZTextEdit
        '
        Me.VPrHMZTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "VPrHMZ", True))
        Me.VPrHMZTextEdit.Location = New System.Drawing.Point(129, 560)
        Me.VPrHMZTextEdit.Name = "VPrHMZTextEdit"
        Me.VPrHMZTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.VPrHMZTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPrHMZTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.VPrHMZTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPrHMZTextEdit.Properties.ReadOnly = True
        Me.VPrHMZTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.VPrHMZTextEdit.StyleController = Me.LayoutControl1
        Me.VPrHMZTextEdit.TabIndex = 22
        '
        'VPrMJTextEdit
        '
        Me.VPrMJTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "VPrMJ", True))
        Me.VPrMJTextEdit.Location = New System.Drawing.Point(129, 584)
        Me.VPrMJTextEdit.Name = "VPrMJTextEdit"
        Me.VPrMJTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.VPrMJTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPrMJTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.VPrMJTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPrMJTextEdit.Properties.ReadOnly = True
        Me.VPrMJTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.VPrMJTextEdit.StyleController = Me.LayoutControl1
        Me.VPrMJTextEdit.TabIndex = 21
        '
        'DatDodFaktDateEdit
        '
        Me.DatDodFaktDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatDodFakt", True))
        Me.DatDodFaktDateEdit.EditValue = Nothing
        Me.DatDodFaktDateEdit.Location = New System.Drawing.Point(129, 397)
        Me.DatDodFaktDateEdit.Name = "DatDodFaktDateEdit"
        Me.DatDodFaktDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDodFaktDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatDodFaktDateEdit.Properties.ReadOnly = True
        Me.DatDodFaktDateEdit.Size = New System.Drawing.Size(291, 20)
        Me.DatDodFaktDateEdit.StyleController = Me.LayoutControl1
        Me.DatDodFaktDateEdit.TabIndex = 20
        '
        'SumaOperTextEdit
        '
        Me.SumaOperTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "SumaOper", True))
        Me.SumaOperTextEdit.Location = New System.Drawing.Point(129, 536)
        Me.SumaOperTextEdit.Name = "SumaOperTextEdit"
        Me.SumaOperTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.SumaOperTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SumaOperTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.SumaOperTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SumaOperTextEdit.Properties.ReadOnly = True
        Me.SumaOperTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.SumaOperTextEdit.StyleController = Me.LayoutControl1
        Me.SumaOperTextEdit.TabIndex = 19
        '
        'SumaVydMatTextEdit
        '
        Me.SumaVydMatTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "SumaVydMat", True))
        Me.SumaVydMatTextEdit.Location = New System.Drawing.Point(129, 512)
        Me.SumaVydMatTextEdit.Name = "SumaVydMatTextEdit"
        Me.SumaVydMatTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.SumaVydMatTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SumaVydMatTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.SumaVydMatTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SumaVydMatTextEdit.Properties.ReadOnly = True
        Me.SumaVydMatTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.SumaVydMatTextEdit.StyleController = Me.LayoutControl1
        Me.SumaVydMatTextEdit.TabIndex = 18
        '
        'SpoluSDphTextEdit
        '
        Me.SpoluSDphTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "SpoluSDph", True))
        Me.SpoluSDphTextEdit.Location = New System.Drawing.Point(529, 464)
        Me.SpoluSDphTextEdit.Name = "SpoluSDphTextEdit"
        Me.SpoluSDphTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.SpoluSDphTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpoluSDphTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.SpoluSDphTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpoluSDphTextEdit.Properties.ReadOnly = True
        Me.SpoluSDphTextEdit.Size = New System.Drawing.Size(294, 20)
        Me.SpoluSDphTextEdit.StyleController = Me.LayoutControl1
        Me.SpoluSDphTextEdit.TabIndex = 17
        '
        'SpoluBezDPHTextEdit
        '
        Me.SpoluBezDPHTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "SpoluBezDPH", True))
        Me.SpoluBezDPHTextEdit.Location = New System.Drawing.Point(129, 464)
        Me.SpoluBezDPHTextEdit.Name = "SpoluBezDPHTextEdit"
        Me.SpoluBezDPHTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.SpoluBezDPHTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpoluBezDPHTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.SpoluBezDPHTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpoluBezDPHTextEdit.Properties.ReadOnly = True
        Me.SpoluBezDPHTextEdit.Size = New System.Drawing.Size(291, 20)
        Me.SpoluBezDPHTextEdit.StyleController = Me.LayoutControl1
        Me.SpoluBezDPHTextEdit.TabIndex = 16
        '
        'ObjVnaAGATextEdit
        '
        Me.ObjVnaAGATextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "ObjVnaAGA", True))
        Me.ObjVnaAGATextEdit.Location = New System.Drawing.Point(498, 91)
        Me.ObjVnaAGATextEdit.Name = "ObjVnaAGATextEdit"
        Me.ObjVnaAGATextEdit.Properties.ReadOnly = True
        Me.ObjVnaAGATextEdit.Size = New System.Drawing.Size(325, 20)
        Me.ObjVnaAGATextEdit.StyleController = Me.LayoutControl1
        Me.ObjVnaAGATextEdit.TabIndex = 15
        '
        'OjbDAgaTextEdit
        '
        Me.OjbDAgaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "OjbDAga", True))
        Me.OjbDAgaTextEdit.Location = New System.Drawing.Point(129, 91)
        Me.OjbDAgaTextEdit.Name = "OjbDAgaTextEdit"
        Me.OjbDAgaTextEdit.Properties.ReadOnly = True
        Me.OjbDAgaTextEdit.Size = New System.Drawing.Size(260, 20)
        Me.OjbDAgaTextEdit.StyleController = Me.LayoutControl1
        Me.OjbDAgaTextEdit.TabIndex = 14
        '
        'VyrizenoCheckEdit
        '
        Me.VyrizenoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "Vyrizeno", True))
        Me.VyrizenoCheckEdit.Location = New System.Drawing.Point(721, 163)
        Me.VyrizenoCheckEdit.Name = "VyrizenoCheckEdit"
        Me.VyrizenoCheckEdit.Properties.Caption = "Vybavené"
        Me.VyrizenoCheckEdit.Properties.ReadOnly = True
        Me.VyrizenoCheckEdit.Size = New System.Drawing.Size(102, 19)
        Me.VyrizenoCheckEdit.StyleController = Me.LayoutControl1
        Me.VyrizenoCheckEdit.TabIndex = 13
        '
        'BDodanoCheckEdit
        '
        Me.BDodanoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "BDodano", True))
        Me.BDodanoCheckEdit.Location = New System.Drawing.Point(609, 163)
        Me.BDodanoCheckEdit.Name = "BDodanoCheckEdit"
        Me.BDodanoCheckEdit.Properties.Caption = "Dodané"
        Me.BDodanoCheckEdit.Properties.ReadOnly = True
        Me.BDodanoCheckEdit.Size = New System.Drawing.Size(108, 19)
        Me.BDodanoCheckEdit.StyleController = Me.LayoutControl1
        Me.BDodanoCheckEdit.TabIndex = 12
        '
        'DatStornDateEdit
        '
        Me.DatStornDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DatStorn", True))
        Me.DatStornDateEdit.EditValue = Nothing
        Me.DatStornDateEdit.Location = New System.Drawing.Point(529, 230)
        Me.DatStornDateEdit.Name = "DatStornDateEdit"
        Me.DatStornDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatStornDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatStornDateEdit.Properties.ReadOnly = True
        Me.DatStornDateEdit.Size = New System.Drawing.Size(294, 20)
        Me.DatStornDateEdit.StyleController = Me.LayoutControl1
        Me.DatStornDateEdit.TabIndex = 11
        '
        'DruhObjDPopisTextEdit
        '
        Me.DruhObjDPopisTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "DruhObjDPopis", True))
        Me.DruhObjDPopisTextEdit.Location = New System.Drawing.Point(129, 139)
        Me.DruhObjDPopisTextEdit.Name = "DruhObjDPopisTextEdit"
        Me.DruhObjDPopisTextEdit.Properties.ReadOnly = True
        Me.DruhObjDPopisTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.DruhObjDPopisTextEdit.StyleController = Me.LayoutControl1
        Me.DruhObjDPopisTextEdit.TabIndex = 10
        '
        'FirmaTextEdit
        '
        Me.FirmaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "Firma", True))
        Me.FirmaTextEdit.Location = New System.Drawing.Point(129, 67)
        Me.FirmaTextEdit.Name = "FirmaTextEdit"
        Me.FirmaTextEdit.Properties.ReadOnly = True
        Me.FirmaTextEdit.Size = New System.Drawing.Size(694, 20)
        Me.FirmaTextEdit.StyleController = Me.LayoutControl1
        Me.FirmaTextEdit.TabIndex = 9
        '
        'CisloZakTPVTextEdit
        '
        Me.CisloZakTPVTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "CisloZakTPV", True))
        Me.CisloZakTPVTextEdit.Location = New System.Drawing.Point(498, 115)
        Me.CisloZakTPVTextEdit.Name = "CisloZakTPVTextEdit"
        Me.CisloZakTPVTextEdit.Properties.ReadOnly = True
        Me.CisloZakTPVTextEdit.Size = New System.Drawing.Size(325, 20)
        Me.CisloZakTPVTextEdit.StyleController = Me.LayoutControl1
        Me.CisloZakTPVTextEdit.TabIndex = 8
        '
        'CisloZakTextEdit
        '
        Me.CisloZakTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "CisloZak", True))
        Me.CisloZakTextEdit.Location = New System.Drawing.Point(129, 115)
        Me.CisloZakTextEdit.Name = "CisloZakTextEdit"
        Me.CisloZakTextEdit.Properties.ReadOnly = True
        Me.CisloZakTextEdit.Size = New System.Drawing.Size(260, 20)
        Me.CisloZakTextEdit.StyleController = Me.LayoutControl1
        Me.CisloZakTextEdit.TabIndex = 7
        '
        'CisloTextEdit
        '
        Me.CisloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "Cislo", True))
        Me.CisloTextEdit.Location = New System.Drawing.Point(129, 43)
        Me.CisloTextEdit.Name = "CisloTextEdit"
        Me.CisloTextEdit.Properties.ReadOnly = True
        Me.CisloTextEdit.Size = New System.Drawing.Size(260, 20)
        Me.CisloTextEdit.StyleController = Me.LayoutControl1
        Me.CisloTextEdit.TabIndex = 6
        '
        'SpolCelyNazovTextEdit
        '
        Me.SpolCelyNazovTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.V_ObjD_VyhodnotenieBindingSource, "SpolCelyNazov", True))
        Me.SpolCelyNazovTextEdit.Location = New System.Drawing.Point(498, 43)
        Me.SpolCelyNazovTextEdit.Name = "SpolCelyNazovTextEdit"
        Me.SpolCelyNazovTextEdit.Properties.ReadOnly = True
        Me.SpolCelyNazovTextEdit.Size = New System.Drawing.Size(325, 20)
        Me.SpolCelyNazovTextEdit.StyleController = Me.LayoutControl1
        Me.SpolCelyNazovTextEdit.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Základné údaje"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem6, Me.LayoutControlItem11, Me.LayoutControlItem12})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(827, 187)
        Me.LayoutControlGroup2.Text = "Základné údaje"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.BDodanoCheckEdit
        Me.LayoutControlItem9.CustomizationFormText = "BDodano:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(585, 120)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "BDodano:"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.VyrizenoCheckEdit
        Me.LayoutControlItem10.CustomizationFormText = "Vyrizeno:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(697, 120)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(106, 23)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(106, 23)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(106, 24)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "Vyrizeno:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.DruhObjDPopisTextEdit
        Me.LayoutControlItem7.CustomizationFormText = "Druh"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem7.Text = "Druh"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CisloZakTPVTextEdit
        Me.LayoutControlItem5.CustomizationFormText = "Zákazka v TPV"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(369, 72)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(434, 24)
        Me.LayoutControlItem5.Text = "Zákazka v TPV"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SpolCelyNazovTextEdit
        Me.LayoutControlItem2.CustomizationFormText = "Spoločnosť"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(369, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(434, 24)
        Me.LayoutControlItem2.Text = "Spoločnosť"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CisloTextEdit
        Me.LayoutControlItem3.CustomizationFormText = "Číslo"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(369, 24)
        Me.LayoutControlItem3.Text = "Číslo"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CisloZakTextEdit
        Me.LayoutControlItem4.CustomizationFormText = "Zákazka"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(369, 24)
        Me.LayoutControlItem4.Text = "Zákazka"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(102, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 120)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(585, 24)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.FirmaTextEdit
        Me.LayoutControlItem6.CustomizationFormText = "Firma"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem6.Text = "Firma"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.OjbDAgaTextEdit
        Me.LayoutControlItem11.CustomizationFormText = "Obj. došlá AGA"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(369, 24)
        Me.LayoutControlItem11.Text = "Obj. došlá AGA"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ObjVnaAGATextEdit
        Me.LayoutControlItem12.CustomizationFormText = "Obj. vyšlá TRX."
        Me.LayoutControlItem12.Location = New System.Drawing.Point(369, 48)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(434, 24)
        Me.LayoutControlItem12.Text = "Obj. vyšlá TRX."
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Dátumy"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem25, Me.LayoutControlItem22, Me.LayoutControlItem21, Me.LayoutControlItem8, Me.LayoutControlItem23, Me.LayoutControlItem17, Me.EmptySpaceItem2, Me.LayoutControlItem26})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 187)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(827, 234)
        Me.LayoutControlGroup3.Text = "Dátumy"
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.DatDodDateEdit
        Me.LayoutControlItem25.CustomizationFormText = "Dát. dodania"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(400, 24)
        Me.LayoutControlItem25.Text = "Dát. dodania"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.DatOdDateEdit
        Me.LayoutControlItem22.CustomizationFormText = "Dátum od"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(400, 24)
        Me.LayoutControlItem22.Text = "Dátum od"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.DatumDateEdit
        Me.LayoutControlItem21.CustomizationFormText = "Dátum"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem21.Text = "Dátum"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.DatStornDateEdit
        Me.LayoutControlItem8.CustomizationFormText = "Dátum storno"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(400, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(403, 24)
        Me.LayoutControlItem8.Text = "Dátum storno"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.DatDoDateEdit
        Me.LayoutControlItem23.CustomizationFormText = "Dátum do"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(400, 24)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(403, 24)
        Me.LayoutControlItem23.Text = "Dátum do"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.DatDodFaktDateEdit
        Me.LayoutControlItem17.CustomizationFormText = "Dátum dod. z FA"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 167)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(400, 24)
        Me.LayoutControlItem17.Text = "Dátum dod. z FA"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(102, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 72)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(803, 95)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.DatSaveDateEdit
        Me.LayoutControlItem26.CustomizationFormText = "Dátum uloženia"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(400, 167)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(403, 24)
        Me.LayoutControlItem26.Text = "Dátum uloženia"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Sumy"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem20, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem19, Me.LayoutControlItem18, Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 421)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(827, 211)
        Me.LayoutControlGroup4.Text = "Sumy"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.SpoluBezDPHTextEdit
        Me.LayoutControlItem13.CustomizationFormText = "Spolu bez DPH"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(400, 24)
        Me.LayoutControlItem13.Text = "Spolu bez DPH"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.SpoluSDphTextEdit
        Me.LayoutControlItem14.CustomizationFormText = "Spolu s DPH"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(400, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(403, 24)
        Me.LayoutControlItem14.Text = "Spolu s DPH"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.FaSpoluBezDPHTextEdit
        Me.LayoutControlItem20.CustomizationFormText = "Spolu FA bez DPH"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem20.Text = "Spolu FA bez DPH"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.SumaVydMatTextEdit
        Me.LayoutControlItem15.CustomizationFormText = "Suma vyd. MAT"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem15.Text = "Suma vyd. MAT"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.SumaOperTextEdit
        Me.LayoutControlItem16.CustomizationFormText = "Suma OPER"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem16.Text = "Suma OPER"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.VPrHMZTextEdit
        Me.LayoutControlItem19.CustomizationFormText = "Suma prij. MAT z OBJ"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem19.Text = "Suma prij. MAT z OBJ"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.VPrMJTextEdit
        Me.LayoutControlItem18.CustomizationFormText = "Suma OPER z Obj"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem18.Text = "Suma OPER z Obj"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.eZiskKalk
        Me.LayoutControlItem1.CustomizationFormText = "Zisk KALK"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(803, 24)
        Me.LayoutControlItem1.Text = "Zisk KALK"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(102, 13)
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage5.Text = "Položky objednávky"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.LayoutControl5)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage6.Text = "Prijatý materiál"
        '
        'LayoutControl5
        '
        Me.LayoutControl5.Controls.Add(Me.GridControl3)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup8
        Me.LayoutControl5.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControl5.TabIndex = 1
        Me.LayoutControl5.Text = "LayoutControl5"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.VPohodaPrijemkyBindingSource
        Me.GridControl3.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControl3.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl3.Location = New System.Drawing.Point(12, 12)
        Me.GridControl3.MainView = Me.gwPrij
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciCislo3})
        Me.GridControl3.Size = New System.Drawing.Size(823, 628)
        Me.GridControl3.TabIndex = 4
        Me.GridControl3.UseEmbeddedNavigator = True
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPrij})
        '
        'VPohodaPrijemkyBindingSource
        '
        Me.VPohodaPrijemkyBindingSource.DataMember = "V_Pohoda_Prijemky"
        Me.VPohodaPrijemkyBindingSource.DataSource = Me.SQLDataDS
        '
        'gwPrij
        '
        Me.gwPrij.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid1, Me.colRefAg, Me.colRefSKz, Me.colMnozstvi1, Me.colKcJedn, Me.colKc, Me.colKcDPH, Me.colCisloZAK1, Me.colCislo1, Me.colCreator, Me.colSText1, Me.colkod, Me.colrok, Me.colSpol1})
        Me.gwPrij.GridControl = Me.GridControl3
        Me.gwPrij.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kc", Me.colKc, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KcDPH", Me.colKcDPH, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Mnozstvi", Me.colMnozstvi1, "")})
        Me.gwPrij.Name = "gwPrij"
        Me.gwPrij.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwPrij.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwPrij.OptionsBehavior.AutoPopulateColumns = False
        Me.gwPrij.OptionsBehavior.Editable = False
        Me.gwPrij.OptionsBehavior.ReadOnly = True
        Me.gwPrij.OptionsView.ColumnAutoWidth = False
        Me.gwPrij.OptionsView.ShowFooter = True
        '
        'colid1
        '
        Me.colid1.Caption = "ID"
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.Visible = True
        Me.colid1.VisibleIndex = 0
        Me.colid1.Width = 31
        '
        'colRefAg
        '
        Me.colRefAg.Caption = "RefAg"
        Me.colRefAg.FieldName = "RefAg"
        Me.colRefAg.Name = "colRefAg"
        '
        'colRefSKz
        '
        Me.colRefSKz.Caption = "RefSKz"
        Me.colRefSKz.FieldName = "RefSKz"
        Me.colRefSKz.Name = "colRefSKz"
        '
        'colMnozstvi1
        '
        Me.colMnozstvi1.Caption = "Mn"
        Me.colMnozstvi1.FieldName = "Mnozstvi"
        Me.colMnozstvi1.Name = "colMnozstvi1"
        Me.colMnozstvi1.Visible = True
        Me.colMnozstvi1.VisibleIndex = 4
        Me.colMnozstvi1.Width = 56
        '
        'colKcJedn
        '
        Me.colKcJedn.Caption = "Suma za MJ [Eur]"
        Me.colKcJedn.ColumnEdit = Me.ciCislo3
        Me.colKcJedn.FieldName = "KcJedn"
        Me.colKcJedn.Name = "colKcJedn"
        Me.colKcJedn.Visible = True
        Me.colKcJedn.VisibleIndex = 5
        Me.colKcJedn.Width = 96
        '
        'ciCislo3
        '
        Me.ciCislo3.AutoHeight = False
        Me.ciCislo3.DisplayFormat.FormatString = "n2"
        Me.ciCislo3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo3.EditFormat.FormatString = "n2"
        Me.ciCislo3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo3.Name = "ciCislo3"
        '
        'colKc
        '
        Me.colKc.Caption = "Suma spolu [Eur]"
        Me.colKc.ColumnEdit = Me.ciCislo3
        Me.colKc.FieldName = "Kc"
        Me.colKc.Name = "colKc"
        Me.colKc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kc", "{0:n2}")})
        Me.colKc.Visible = True
        Me.colKc.VisibleIndex = 6
        Me.colKc.Width = 109
        '
        'colKcDPH
        '
        Me.colKcDPH.Caption = "Suma spolu s DPH [Eur]"
        Me.colKcDPH.ColumnEdit = Me.ciCislo3
        Me.colKcDPH.FieldName = "KcDPH"
        Me.colKcDPH.Name = "colKcDPH"
        Me.colKcDPH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KcDPH", "{0:n2}")})
        Me.colKcDPH.Visible = True
        Me.colKcDPH.VisibleIndex = 7
        Me.colKcDPH.Width = 113
        '
        'colCisloZAK1
        '
        Me.colCisloZAK1.Caption = "Číslo zák."
        Me.colCisloZAK1.FieldName = "CisloZAK"
        Me.colCisloZAK1.Name = "colCisloZAK1"
        '
        'colCislo1
        '
        Me.colCislo1.Caption = "Číslo"
        Me.colCislo1.FieldName = "Cislo"
        Me.colCislo1.Name = "colCislo1"
        Me.colCislo1.Visible = True
        Me.colCislo1.VisibleIndex = 1
        Me.colCislo1.Width = 62
        '
        'colCreator
        '
        Me.colCreator.Caption = "Vytv."
        Me.colCreator.FieldName = "Creator"
        Me.colCreator.Name = "colCreator"
        '
        'colSText1
        '
        Me.colSText1.Caption = "Text"
        Me.colSText1.FieldName = "SText"
        Me.colSText1.Name = "colSText1"
        Me.colSText1.Visible = True
        Me.colSText1.VisibleIndex = 3
        Me.colSText1.Width = 177
        '
        'colkod
        '
        Me.colkod.Caption = "Kód mat."
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        Me.colkod.Visible = True
        Me.colkod.VisibleIndex = 2
        Me.colkod.Width = 56
        '
        'colrok
        '
        Me.colrok.Caption = "Rok"
        Me.colrok.FieldName = "rok"
        Me.colrok.Name = "colrok"
        '
        'colSpol1
        '
        Me.colSpol1.Caption = "Spol"
        Me.colSpol1.FieldName = "Spol"
        Me.colSpol1.Name = "colSpol1"
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup8.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup8.GroupBordersVisible = False
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem29})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControlGroup8.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup8.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.GridControl3
        Me.LayoutControlItem29.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem29.Name = "LayoutControlItem24"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(827, 632)
        Me.LayoutControlItem29.Text = "LayoutControlItem24"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage3.Text = "Odvedené operácie"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.GridControl1)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup5
        Me.LayoutControl2.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TPV2000OdvOperBindingSource
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciCislo1})
        Me.GridControl1.Size = New System.Drawing.Size(823, 628)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'TPV2000OdvOperBindingSource
        '
        Me.TPV2000OdvOperBindingSource.DataMember = "TPV2000_OdvOper"
        Me.TPV2000OdvOperBindingSource.DataSource = Me.SQLDataDS
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colzakid, Me.colklic_vp, Me.colid_vp, Me.colcislo_operace, Me.colpopis_operace, Me.colklic_pracoviste, Me.colcislo_pracoviste, Me.colnazev_pracoviste, Me.colhod_naklady, Me.colmnozstvi_dokoncene, Me.colcas_odvodu_hod, Me.colcena_oper, Me.colklic_pracovnika, Me.coljmeno_pracovnika, Me.coldatum_tran, Me.colcreatedate})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cena_oper", Me.colcena_oper, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cas_odvodu_hod", Me.colcas_odvodu_hod, "")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AutoPopulateColumns = False
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colzakid
        '
        Me.colzakid.FieldName = "zakid"
        Me.colzakid.Name = "colzakid"
        '
        'colklic_vp
        '
        Me.colklic_vp.Caption = "Výr. príkaz kód"
        Me.colklic_vp.FieldName = "klic_vp"
        Me.colklic_vp.Name = "colklic_vp"
        Me.colklic_vp.Visible = True
        Me.colklic_vp.VisibleIndex = 9
        Me.colklic_vp.Width = 188
        '
        'colid_vp
        '
        Me.colid_vp.Caption = "Výr. príkaz"
        Me.colid_vp.FieldName = "id_vp"
        Me.colid_vp.Name = "colid_vp"
        Me.colid_vp.Visible = True
        Me.colid_vp.VisibleIndex = 2
        Me.colid_vp.Width = 82
        '
        'colcislo_operace
        '
        Me.colcislo_operace.Caption = "Číslo operácie"
        Me.colcislo_operace.FieldName = "cislo_operace"
        Me.colcislo_operace.Name = "colcislo_operace"
        Me.colcislo_operace.Visible = True
        Me.colcislo_operace.VisibleIndex = 11
        Me.colcislo_operace.Width = 96
        '
        'colpopis_operace
        '
        Me.colpopis_operace.Caption = "Popis operácie"
        Me.colpopis_operace.FieldName = "popis_operace"
        Me.colpopis_operace.Name = "colpopis_operace"
        Me.colpopis_operace.Visible = True
        Me.colpopis_operace.VisibleIndex = 4
        Me.colpopis_operace.Width = 116
        '
        'colklic_pracoviste
        '
        Me.colklic_pracoviste.Caption = "Pracovisko kód"
        Me.colklic_pracoviste.FieldName = "klic_pracoviste"
        Me.colklic_pracoviste.Name = "colklic_pracoviste"
        Me.colklic_pracoviste.Visible = True
        Me.colklic_pracoviste.VisibleIndex = 13
        Me.colklic_pracoviste.Width = 85
        '
        'colcislo_pracoviste
        '
        Me.colcislo_pracoviste.Caption = "Číslo pracoviska"
        Me.colcislo_pracoviste.FieldName = "cislo_pracoviste"
        Me.colcislo_pracoviste.Name = "colcislo_pracoviste"
        Me.colcislo_pracoviste.Visible = True
        Me.colcislo_pracoviste.VisibleIndex = 12
        Me.colcislo_pracoviste.Width = 111
        '
        'colnazev_pracoviste
        '
        Me.colnazev_pracoviste.Caption = "Názov pracoviska"
        Me.colnazev_pracoviste.FieldName = "nazev_pracoviste"
        Me.colnazev_pracoviste.Name = "colnazev_pracoviste"
        Me.colnazev_pracoviste.Visible = True
        Me.colnazev_pracoviste.VisibleIndex = 3
        Me.colnazev_pracoviste.Width = 111
        '
        'colhod_naklady
        '
        Me.colhod_naklady.Caption = "Hod. náklady"
        Me.colhod_naklady.FieldName = "hod_naklady"
        Me.colhod_naklady.Name = "colhod_naklady"
        Me.colhod_naklady.Visible = True
        Me.colhod_naklady.VisibleIndex = 10
        Me.colhod_naklady.Width = 111
        '
        'colmnozstvi_dokoncene
        '
        Me.colmnozstvi_dokoncene.Caption = "Mn. dokončené"
        Me.colmnozstvi_dokoncene.FieldName = "mnozstvi_dokoncene"
        Me.colmnozstvi_dokoncene.Name = "colmnozstvi_dokoncene"
        Me.colmnozstvi_dokoncene.Visible = True
        Me.colmnozstvi_dokoncene.VisibleIndex = 7
        Me.colmnozstvi_dokoncene.Width = 111
        '
        'colcas_odvodu_hod
        '
        Me.colcas_odvodu_hod.Caption = "Hod."
        Me.colcas_odvodu_hod.FieldName = "cas_odvodu_hod"
        Me.colcas_odvodu_hod.Name = "colcas_odvodu_hod"
        Me.colcas_odvodu_hod.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cas_odvodu_hod", "{0:n2}")})
        Me.colcas_odvodu_hod.Visible = True
        Me.colcas_odvodu_hod.VisibleIndex = 5
        Me.colcas_odvodu_hod.Width = 111
        '
        'colcena_oper
        '
        Me.colcena_oper.Caption = "Výkon operácie"
        Me.colcena_oper.ColumnEdit = Me.ciCislo1
        Me.colcena_oper.FieldName = "cena_oper"
        Me.colcena_oper.Name = "colcena_oper"
        Me.colcena_oper.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cena_oper", "{0:n2}")})
        Me.colcena_oper.Visible = True
        Me.colcena_oper.VisibleIndex = 6
        Me.colcena_oper.Width = 111
        '
        'ciCislo1
        '
        Me.ciCislo1.AutoHeight = False
        Me.ciCislo1.DisplayFormat.FormatString = "n2"
        Me.ciCislo1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo1.EditFormat.FormatString = "n2"
        Me.ciCislo1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo1.Name = "ciCislo1"
        '
        'colklic_pracovnika
        '
        Me.colklic_pracovnika.Caption = "Pracovník kód"
        Me.colklic_pracovnika.FieldName = "klic_pracovnika"
        Me.colklic_pracovnika.Name = "colklic_pracovnika"
        Me.colklic_pracovnika.Visible = True
        Me.colklic_pracovnika.VisibleIndex = 8
        Me.colklic_pracovnika.Width = 111
        '
        'coljmeno_pracovnika
        '
        Me.coljmeno_pracovnika.Caption = "Pracovník"
        Me.coljmeno_pracovnika.FieldName = "jmeno_pracovnika"
        Me.coljmeno_pracovnika.Name = "coljmeno_pracovnika"
        Me.coljmeno_pracovnika.Visible = True
        Me.coljmeno_pracovnika.VisibleIndex = 1
        Me.coljmeno_pracovnika.Width = 126
        '
        'coldatum_tran
        '
        Me.coldatum_tran.Caption = "Dátum"
        Me.coldatum_tran.FieldName = "datum_tran"
        Me.coldatum_tran.Name = "coldatum_tran"
        Me.coldatum_tran.Visible = True
        Me.coldatum_tran.VisibleIndex = 0
        Me.coldatum_tran.Width = 71
        '
        'colcreatedate
        '
        Me.colcreatedate.Caption = "Vytv."
        Me.colcreatedate.FieldName = "createdate"
        Me.colcreatedate.Name = "colcreatedate"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.GridControl1
        Me.LayoutControlItem24.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(827, 632)
        Me.LayoutControlItem24.Text = "LayoutControlItem24"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextToControlDistance = 0
        Me.LayoutControlItem24.TextVisible = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage4.Text = "Vyšlé faktúry"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.grFaktury)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup7
        Me.LayoutControl4.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControl4.TabIndex = 1
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'grFaktury
        '
        Me.grFaktury.DataSource = Me.VFaBindingSource
        Me.grFaktury.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grFaktury.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grFaktury.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grFaktury.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grFaktury.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grFaktury.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grFaktury.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grFaktury.Location = New System.Drawing.Point(12, 12)
        Me.grFaktury.MainView = Me.gwFaktury
        Me.grFaktury.Name = "grFaktury"
        Me.grFaktury.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciCislo})
        Me.grFaktury.Size = New System.Drawing.Size(823, 628)
        Me.grFaktury.TabIndex = 4
        Me.grFaktury.UseEmbeddedNavigator = True
        Me.grFaktury.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwFaktury})
        '
        'VFaBindingSource
        '
        Me.VFaBindingSource.DataMember = "V_Fa"
        Me.VFaBindingSource.DataSource = Me.SQLDataDS
        '
        'gwFaktury
        '
        Me.gwFaktury.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodFa, Me.colID, Me.colCisloZak, Me.colCislo, Me.colVarSym, Me.colStext, Me.colDatum, Me.colDatUcP, Me.colDatSplat, Me.colDatStorn, Me.colDatLikv, Me.colDatZdPln, Me.colKc0, Me.colKc1, Me.colKcDPH1, Me.colKc2, Me.colKcDPH2, Me.colKc3, Me.colKcDPH3, Me.colKcZaloha, Me.colKcCelkem, Me.colKcLikv, Me.colCisloObj, Me.colRefAD, Me.colRefADDod, Me.colFirma, Me.colDatCreate, Me.colDatSave, Me.colPozn, Me.colDruhAgendy, Me.colAgenda, Me.colSpoluBezDPH, Me.colSpoluDph, Me.colSpoluSDph, Me.colVylucitZFa, Me.colDatumRokMes, Me.colDatumRok, Me.colDatumRokTyzd, Me.colDatumRokQ, Me.colPocet, Me.colMesiac, Me.colSpolSkratka, Me.colSpolCelyNazov, Me.colSpol})
        Me.gwFaktury.GridControl = Me.grFaktury
        Me.gwFaktury.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", Me.colSpoluBezDPH, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluSDph", Me.colSpoluSDph, "{0:n2}")})
        Me.gwFaktury.Name = "gwFaktury"
        Me.gwFaktury.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwFaktury.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwFaktury.OptionsBehavior.AutoPopulateColumns = False
        Me.gwFaktury.OptionsBehavior.Editable = False
        Me.gwFaktury.OptionsBehavior.ReadOnly = True
        Me.gwFaktury.OptionsView.ColumnAutoWidth = False
        Me.gwFaktury.OptionsView.ShowFooter = True
        '
        'colKodFa
        '
        Me.colKodFa.Caption = "Kód FA"
        Me.colKodFa.FieldName = "KodFa"
        Me.colKodFa.Name = "colKodFa"
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colCisloZak
        '
        Me.colCisloZak.Caption = "Zákazka"
        Me.colCisloZak.FieldName = "CisloZak"
        Me.colCisloZak.Name = "colCisloZak"
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        Me.colCislo.Visible = True
        Me.colCislo.VisibleIndex = 0
        Me.colCislo.Width = 76
        '
        'colVarSym
        '
        Me.colVarSym.Caption = "Var. symbol"
        Me.colVarSym.FieldName = "VarSym"
        Me.colVarSym.Name = "colVarSym"
        '
        'colStext
        '
        Me.colStext.Caption = "Text"
        Me.colStext.FieldName = "Stext"
        Me.colStext.Name = "colStext"
        Me.colStext.Visible = True
        Me.colStext.VisibleIndex = 8
        Me.colStext.Width = 220
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 1
        '
        'colDatUcP
        '
        Me.colDatUcP.Caption = "Dát. účt. pol."
        Me.colDatUcP.FieldName = "DatUcP"
        Me.colDatUcP.Name = "colDatUcP"
        '
        'colDatSplat
        '
        Me.colDatSplat.Caption = "Dát. spl."
        Me.colDatSplat.FieldName = "DatSplat"
        Me.colDatSplat.Name = "colDatSplat"
        Me.colDatSplat.Visible = True
        Me.colDatSplat.VisibleIndex = 3
        '
        'colDatStorn
        '
        Me.colDatStorn.Caption = "Dát. storno"
        Me.colDatStorn.FieldName = "DatStorn"
        Me.colDatStorn.Name = "colDatStorn"
        Me.colDatStorn.Visible = True
        Me.colDatStorn.VisibleIndex = 6
        '
        'colDatLikv
        '
        Me.colDatLikv.Caption = "Dát. likv."
        Me.colDatLikv.FieldName = "DatLikv"
        Me.colDatLikv.Name = "colDatLikv"
        Me.colDatLikv.Visible = True
        Me.colDatLikv.VisibleIndex = 7
        '
        'colDatZdPln
        '
        Me.colDatZdPln.Caption = "Dát. zdaň. plnenie"
        Me.colDatZdPln.FieldName = "DatZdPln"
        Me.colDatZdPln.Name = "colDatZdPln"
        Me.colDatZdPln.Visible = True
        Me.colDatZdPln.VisibleIndex = 2
        Me.colDatZdPln.Width = 102
        '
        'colKc0
        '
        Me.colKc0.FieldName = "Kc0"
        Me.colKc0.Name = "colKc0"
        '
        'colKc1
        '
        Me.colKc1.FieldName = "Kc1"
        Me.colKc1.Name = "colKc1"
        '
        'colKcDPH1
        '
        Me.colKcDPH1.FieldName = "KcDPH1"
        Me.colKcDPH1.Name = "colKcDPH1"
        '
        'colKc2
        '
        Me.colKc2.FieldName = "Kc2"
        Me.colKc2.Name = "colKc2"
        '
        'colKcDPH2
        '
        Me.colKcDPH2.FieldName = "KcDPH2"
        Me.colKcDPH2.Name = "colKcDPH2"
        '
        'colKc3
        '
        Me.colKc3.FieldName = "Kc3"
        Me.colKc3.Name = "colKc3"
        '
        'colKcDPH3
        '
        Me.colKcDPH3.FieldName = "KcDPH3"
        Me.colKcDPH3.Name = "colKcDPH3"
        '
        'colKcZaloha
        '
        Me.colKcZaloha.FieldName = "KcZaloha"
        Me.colKcZaloha.Name = "colKcZaloha"
        '
        'colKcCelkem
        '
        Me.colKcCelkem.FieldName = "KcCelkem"
        Me.colKcCelkem.Name = "colKcCelkem"
        '
        'colKcLikv
        '
        Me.colKcLikv.FieldName = "KcLikv"
        Me.colKcLikv.Name = "colKcLikv"
        '
        'colCisloObj
        '
        Me.colCisloObj.FieldName = "CisloObj"
        Me.colCisloObj.Name = "colCisloObj"
        '
        'colRefAD
        '
        Me.colRefAD.FieldName = "RefAD"
        Me.colRefAD.Name = "colRefAD"
        '
        'colRefADDod
        '
        Me.colRefADDod.FieldName = "RefADDod"
        Me.colRefADDod.Name = "colRefADDod"
        '
        'colFirma
        '
        Me.colFirma.FieldName = "Firma"
        Me.colFirma.Name = "colFirma"
        Me.colFirma.Visible = True
        Me.colFirma.VisibleIndex = 12
        Me.colFirma.Width = 240
        '
        'colDatCreate
        '
        Me.colDatCreate.Caption = "Dát. vytv."
        Me.colDatCreate.FieldName = "DatCreate"
        Me.colDatCreate.Name = "colDatCreate"
        Me.colDatCreate.Visible = True
        Me.colDatCreate.VisibleIndex = 10
        '
        'colDatSave
        '
        Me.colDatSave.Caption = "Dát. uloženia"
        Me.colDatSave.FieldName = "DatSave"
        Me.colDatSave.Name = "colDatSave"
        Me.colDatSave.Visible = True
        Me.colDatSave.VisibleIndex = 11
        '
        'colPozn
        '
        Me.colPozn.FieldName = "Pozn"
        Me.colPozn.Name = "colPozn"
        Me.colPozn.Visible = True
        Me.colPozn.VisibleIndex = 9
        Me.colPozn.Width = 215
        '
        'colDruhAgendy
        '
        Me.colDruhAgendy.FieldName = "DruhAgendy"
        Me.colDruhAgendy.Name = "colDruhAgendy"
        '
        'colAgenda
        '
        Me.colAgenda.FieldName = "Agenda"
        Me.colAgenda.Name = "colAgenda"
        '
        'colSpoluBezDPH
        '
        Me.colSpoluBezDPH.Caption = "Spolu bez DPH"
        Me.colSpoluBezDPH.ColumnEdit = Me.ciCislo
        Me.colSpoluBezDPH.FieldName = "SpoluBezDPH"
        Me.colSpoluBezDPH.Name = "colSpoluBezDPH"
        Me.colSpoluBezDPH.OptionsColumn.ReadOnly = True
        Me.colSpoluBezDPH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", "{0:n2}")})
        Me.colSpoluBezDPH.Visible = True
        Me.colSpoluBezDPH.VisibleIndex = 4
        Me.colSpoluBezDPH.Width = 105
        '
        'ciCislo
        '
        Me.ciCislo.AutoHeight = False
        Me.ciCislo.DisplayFormat.FormatString = "n2"
        Me.ciCislo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo.EditFormat.FormatString = "n2"
        Me.ciCislo.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo.Name = "ciCislo"
        '
        'colSpoluDph
        '
        Me.colSpoluDph.FieldName = "SpoluDph"
        Me.colSpoluDph.Name = "colSpoluDph"
        Me.colSpoluDph.OptionsColumn.ReadOnly = True
        '
        'colSpoluSDph
        '
        Me.colSpoluSDph.Caption = "Spolu s DPH"
        Me.colSpoluSDph.ColumnEdit = Me.ciCislo
        Me.colSpoluSDph.FieldName = "SpoluSDph"
        Me.colSpoluSDph.Name = "colSpoluSDph"
        Me.colSpoluSDph.OptionsColumn.ReadOnly = True
        Me.colSpoluSDph.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluSDph", "{0:n2}")})
        Me.colSpoluSDph.Visible = True
        Me.colSpoluSDph.VisibleIndex = 5
        Me.colSpoluSDph.Width = 107
        '
        'colVylucitZFa
        '
        Me.colVylucitZFa.FieldName = "VylucitZFa"
        Me.colVylucitZFa.Name = "colVylucitZFa"
        '
        'colDatumRokMes
        '
        Me.colDatumRokMes.FieldName = "DatumRokMes"
        Me.colDatumRokMes.Name = "colDatumRokMes"
        Me.colDatumRokMes.OptionsColumn.ReadOnly = True
        '
        'colDatumRok
        '
        Me.colDatumRok.FieldName = "DatumRok"
        Me.colDatumRok.Name = "colDatumRok"
        Me.colDatumRok.OptionsColumn.ReadOnly = True
        '
        'colDatumRokTyzd
        '
        Me.colDatumRokTyzd.FieldName = "DatumRokTyzd"
        Me.colDatumRokTyzd.Name = "colDatumRokTyzd"
        Me.colDatumRokTyzd.OptionsColumn.ReadOnly = True
        '
        'colDatumRokQ
        '
        Me.colDatumRokQ.FieldName = "DatumRokQ"
        Me.colDatumRokQ.Name = "colDatumRokQ"
        Me.colDatumRokQ.OptionsColumn.ReadOnly = True
        '
        'colPocet
        '
        Me.colPocet.FieldName = "Pocet"
        Me.colPocet.Name = "colPocet"
        Me.colPocet.OptionsColumn.ReadOnly = True
        '
        'colMesiac
        '
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        Me.colMesiac.OptionsColumn.ReadOnly = True
        '
        'colSpolSkratka
        '
        Me.colSpolSkratka.FieldName = "SpolSkratka"
        Me.colSpolSkratka.Name = "colSpolSkratka"
        '
        'colSpolCelyNazov
        '
        Me.colSpolCelyNazov.FieldName = "SpolCelyNazov"
        Me.colSpolCelyNazov.Name = "colSpolCelyNazov"
        '
        'colSpol
        '
        Me.colSpol.FieldName = "Spol"
        Me.colSpol.Name = "colSpol"
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup7.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup7.GroupBordersVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControlGroup7.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.grFaktury
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem28.Name = "LayoutControlItem24"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(827, 632)
        Me.LayoutControlItem28.Text = "LayoutControlItem24"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextToControlDistance = 0
        Me.LayoutControlItem28.TextVisible = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(847, 652)
        Me.XtraTabPage2.Text = "Vydaný materiál"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.GridControl2)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup6
        Me.LayoutControl3.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControl3.TabIndex = 1
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.TPV2000VydMatBindingSource
        Me.GridControl2.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl2.Location = New System.Drawing.Point(12, 12)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciCislo2})
        Me.GridControl2.Size = New System.Drawing.Size(823, 628)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'TPV2000VydMatBindingSource
        '
        Me.TPV2000VydMatBindingSource.DataMember = "TPV2000_VydMat"
        Me.TPV2000VydMatBindingSource.DataSource = Me.SQLDataDS
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colzakid1, Me.colklic_vp1, Me.colid_vp1, Me.colklic_polozky, Me.colcislo_polozky, Me.colnazev_polozky, Me.colmnozstvi, Me.colzkratka_mj, Me.colcena_mj, Me.colcena, Me.coldatum_vyd})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cena", Me.colcena, "{0:n2}")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AutoPopulateColumns = False
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'colzakid1
        '
        Me.colzakid1.Caption = "Zákazka"
        Me.colzakid1.FieldName = "zakid"
        Me.colzakid1.Name = "colzakid1"
        '
        'colklic_vp1
        '
        Me.colklic_vp1.Caption = "Výr. príkaz ID"
        Me.colklic_vp1.FieldName = "klic_vp"
        Me.colklic_vp1.Name = "colklic_vp1"
        '
        'colid_vp1
        '
        Me.colid_vp1.Caption = "Výr. príkaz"
        Me.colid_vp1.FieldName = "id_vp"
        Me.colid_vp1.Name = "colid_vp1"
        Me.colid_vp1.Visible = True
        Me.colid_vp1.VisibleIndex = 7
        '
        'colklic_polozky
        '
        Me.colklic_polozky.Caption = "Položka ID"
        Me.colklic_polozky.FieldName = "klic_polozky"
        Me.colklic_polozky.Name = "colklic_polozky"
        '
        'colcislo_polozky
        '
        Me.colcislo_polozky.Caption = "Číslo položky"
        Me.colcislo_polozky.FieldName = "cislo_polozky"
        Me.colcislo_polozky.Name = "colcislo_polozky"
        Me.colcislo_polozky.Visible = True
        Me.colcislo_polozky.VisibleIndex = 1
        '
        'colnazev_polozky
        '
        Me.colnazev_polozky.Caption = "Názov položky"
        Me.colnazev_polozky.FieldName = "nazev_polozky"
        Me.colnazev_polozky.Name = "colnazev_polozky"
        Me.colnazev_polozky.Visible = True
        Me.colnazev_polozky.VisibleIndex = 2
        Me.colnazev_polozky.Width = 175
        '
        'colmnozstvi
        '
        Me.colmnozstvi.Caption = "Mn."
        Me.colmnozstvi.ColumnEdit = Me.ciCislo2
        Me.colmnozstvi.FieldName = "mnozstvi"
        Me.colmnozstvi.Name = "colmnozstvi"
        Me.colmnozstvi.Visible = True
        Me.colmnozstvi.VisibleIndex = 3
        '
        'ciCislo2
        '
        Me.ciCislo2.AutoHeight = False
        Me.ciCislo2.DisplayFormat.FormatString = "n2"
        Me.ciCislo2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo2.EditFormat.FormatString = "n2"
        Me.ciCislo2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCislo2.Name = "ciCislo2"
        '
        'colzkratka_mj
        '
        Me.colzkratka_mj.Caption = "Mj"
        Me.colzkratka_mj.FieldName = "zkratka_mj"
        Me.colzkratka_mj.Name = "colzkratka_mj"
        Me.colzkratka_mj.Visible = True
        Me.colzkratka_mj.VisibleIndex = 4
        '
        'colcena_mj
        '
        Me.colcena_mj.Caption = "Eur za MJ"
        Me.colcena_mj.ColumnEdit = Me.ciCislo2
        Me.colcena_mj.FieldName = "cena_mj"
        Me.colcena_mj.Name = "colcena_mj"
        Me.colcena_mj.Visible = True
        Me.colcena_mj.VisibleIndex = 5
        '
        'colcena
        '
        Me.colcena.Caption = "Cena v EUR"
        Me.colcena.ColumnEdit = Me.ciCislo2
        Me.colcena.FieldName = "cena"
        Me.colcena.Name = "colcena"
        Me.colcena.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cena", "{0:n2}")})
        Me.colcena.Visible = True
        Me.colcena.VisibleIndex = 6
        '
        'coldatum_vyd
        '
        Me.coldatum_vyd.Caption = "Dát. výdaj"
        Me.coldatum_vyd.FieldName = "datum_vyd"
        Me.coldatum_vyd.Name = "coldatum_vyd"
        Me.coldatum_vyd.Visible = True
        Me.coldatum_vyd.VisibleIndex = 0
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem27})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(847, 652)
        Me.LayoutControlGroup6.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup6.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.GridControl2
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem24"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(827, 632)
        Me.LayoutControlItem27.Text = "LayoutControlItem24"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'V_ObjD_VyhodnotenieTableAdapter
        '
        Me.V_ObjD_VyhodnotenieTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.T_CasAktualizacieTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_AgendyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyFaTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhObjDTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhyPristTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_IniTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ModulTypSuborTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ModulyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ObjD_ZakOdkialTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_PravFormyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_PripRetTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_RokyMesiaceTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_RokyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_SpolDruhObjDTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_SpolocnostiTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_StatyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TitulyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypObjTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypSuborTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypyFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypyKontTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_VznikFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ZdrojeFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_FaTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_KontaktyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_OsobyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_TypFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_FirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Kalk_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_KoefZavOdPriemVykonovTableAdapter = Nothing
        Me.TableAdapterManager.T_Obj_PohodaTableAdapter = Nothing
        Me.TableAdapterManager.T_Obj_PohodaZlucTableAdapter = Nothing
        Me.TableAdapterManager.T_ObjTableAdapter = Nothing
        Me.TableAdapterManager.T_Operacie_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieOdpis_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieOdpisTableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieTableAdapter = Nothing
        Me.TableAdapterManager.T_Postupy_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_PostupyTableAdapter = Nothing
        Me.TableAdapterManager.T_Pracoviska_Plan_RocnyTableAdapter = Nothing
        Me.TableAdapterManager.T_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_PridHodnPlanTableAdapter = Nothing
        Me.TableAdapterManager.T_Prikazy_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_PrikazyTableAdapter = Nothing
        Me.TableAdapterManager.T_SuboryTableAdapter = Nothing
        Me.TableAdapterManager.T_TPV2000_OdvOper_FullTableAdapter = Nothing
        Me.TableAdapterManager.T_TPV2000_VydMat_FullTableAdapter = Nothing
        Me.TableAdapterManager.T_UctDennikTableAdapter = Nothing
        Me.TableAdapterManager.T_UzivateliaTableAdapter = Nothing
        Me.TableAdapterManager.T_VykVyrMesPracTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ObdeBex.SQLDataDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TPV2000_OdvOperTableAdapter
        '
        Me.TPV2000_OdvOperTableAdapter.ClearBeforeFill = True
        '
        'TPV2000_VydMatTableAdapter
        '
        Me.TPV2000_VydMatTableAdapter.ClearBeforeFill = True
        '
        'V_FaTableAdapter
        '
        Me.V_FaTableAdapter.ClearBeforeFill = True
        '
        'V_Pohoda_PrijemkyTableAdapter
        '
        Me.V_Pohoda_PrijemkyTableAdapter.ClearBeforeFill = True
        '
        'F_ObjD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BTOk)
        Me.Name = "F_ObjD"
        Me.Text = "Došlá objednávka"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.DatSaveDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatSaveDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_ObjD_VyhodnotenieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eZiskKalk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDodDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDodDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDoDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDoDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatOdDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatOdDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaSpoluBezDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPrHMZTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPrMJTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDodFaktDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatDodFaktDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SumaOperTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SumaVydMatTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpoluSDphTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpoluBezDPHTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObjVnaAGATextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OjbDAgaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VyrizenoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDodanoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatStornDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatStornDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DruhObjDPopisTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CisloZakTPVTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CisloZakTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CisloTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpolCelyNazovTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPohodaPrijemkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPrij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCislo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPV2000OdvOperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCislo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.grFaktury, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwFaktury, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCislo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPV2000VydMatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCislo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
