<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FirmyKontaktyZoznam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_FirmyKontaktyZoznam))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.btmZobrFirmu = New DevExpress.XtraEditors.SimpleButton()
        Me.B_pridat = New DevExpress.XtraEditors.SimpleButton()
        Me.B_zobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.grKontakty = New DevExpress.XtraGrid.GridControl()
        Me.VFirmyKontaktyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwKontakty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodKont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTypKont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodOsoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytIni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlicaCisloFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMestoFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodStatFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriezviskoOsoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlneMenoOsoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlneMenoMFOsoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUkoncene = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPripominat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatCasPripom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontaktKto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontaktKtoMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontaktKtoIni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExistSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciExistSub = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RI_zakaznik = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RI_dopravca = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.CI_stop = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciVyradene = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciKreditEUR = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ciPercKredit = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.EC_fulltext = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.vpPripominat = New DevExpress.XtraEditors.LookUpEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmVyberPodlaStlpca = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridatKontakt = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazatKontakt = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrazitKontakt = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObnovit = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrFirmu1 = New DevExpress.XtraBars.BarButtonItem()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.vpStav = New DevExpress.XtraEditors.LookUpEdit()
        Me.lPoznamka = New DevExpress.XtraEditors.LabelControl()
        Me.vpPopis = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.vpMobil = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.vpNazovFirmy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.vpMenoPriezvisko = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.C_poc_zazn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.B_zrus_filter = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.grKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFirmyKontaktyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciExistSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RI_zakaznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RI_dopravca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CI_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciVyradene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciKreditEUR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciPercKredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.EC_fulltext.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpPripominat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpStav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpPopis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpMobil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpNazovFirmy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpMenoPriezvisko.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_poc_zazn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Controls.Add(Me.grKontakty)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(-491, 327, 250, 350)
        Me.LayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup3
        Me.LayoutControl1.Size = New System.Drawing.Size(1584, 766)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnTlac)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.btmZobrFirmu)
        Me.PanelControl3.Controls.Add(Me.B_pridat)
        Me.PanelControl3.Controls.Add(Me.B_zobrazit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1560, 32)
        Me.PanelControl3.TabIndex = 1
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1447, 4)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 34
        Me.btnTlac.Text = "Tlač"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1528, 4)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 33
        '
        'btmZobrFirmu
        '
        Me.btmZobrFirmu.Image = CType(resources.GetObject("btmZobrFirmu.Image"), System.Drawing.Image)
        Me.btmZobrFirmu.Location = New System.Drawing.Point(256, 4)
        Me.btmZobrFirmu.Name = "btmZobrFirmu"
        Me.btmZobrFirmu.Size = New System.Drawing.Size(126, 23)
        ToolTipTitleItem1.Text = "Zobrazí označenú firmu."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.btmZobrFirmu.SuperTip = SuperToolTip1
        Me.btmZobrFirmu.TabIndex = 2
        Me.btmZobrFirmu.Text = "Zobraziť firmu"
        '
        'B_pridat
        '
        Me.B_pridat.Image = CType(resources.GetObject("B_pridat.Image"), System.Drawing.Image)
        Me.B_pridat.Location = New System.Drawing.Point(8, 4)
        Me.B_pridat.Name = "B_pridat"
        Me.B_pridat.Size = New System.Drawing.Size(110, 23)
        ToolTipTitleItem2.Text = "Pridá nový kontakt alebo návštevu."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.B_pridat.SuperTip = SuperToolTip2
        Me.B_pridat.TabIndex = 0
        Me.B_pridat.Text = "Pridať kontakt"
        '
        'B_zobrazit
        '
        Me.B_zobrazit.Image = CType(resources.GetObject("B_zobrazit.Image"), System.Drawing.Image)
        Me.B_zobrazit.Location = New System.Drawing.Point(124, 4)
        Me.B_zobrazit.Name = "B_zobrazit"
        Me.B_zobrazit.Size = New System.Drawing.Size(126, 23)
        ToolTipTitleItem3.Text = "Zobrazí označenú firmu."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        Me.B_zobrazit.SuperTip = SuperToolTip3
        Me.B_zobrazit.TabIndex = 1
        Me.B_zobrazit.Text = "Zobraziť kontakt"
        '
        'grKontakty
        '
        Me.grKontakty.DataSource = Me.VFirmyKontaktyBindingSource
        Me.grKontakty.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grKontakty.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grKontakty.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grKontakty.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grKontakty.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grKontakty.EmbeddedNavigator.TextStringFormat = "Riadok {0} of {1}"
        Me.grKontakty.Location = New System.Drawing.Point(12, 98)
        Me.grKontakty.MainView = Me.gwKontakty
        Me.grKontakty.Name = "grKontakty"
        Me.grKontakty.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RI_zakaznik, Me.RI_dopravca, Me.CI_stop, Me.ciVyradene, Me.ciKreditEUR, Me.ciPercKredit, Me.ciExistSub})
        Me.grKontakty.Size = New System.Drawing.Size(1560, 656)
        Me.grKontakty.TabIndex = 2
        Me.grKontakty.UseEmbeddedNavigator = True
        Me.grKontakty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwKontakty})
        '
        'VFirmyKontaktyBindingSource
        '
        Me.VFirmyKontaktyBindingSource.DataMember = "V_Firmy_Kontakty"
        Me.VFirmyKontaktyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwKontakty
        '
        Me.gwKontakty.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gwKontakty.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gwKontakty.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gwKontakty.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gwKontakty.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gwKontakty.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gwKontakty.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gwKontakty.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gwKontakty.Appearance.FixedLine.Options.UseBackColor = True
        Me.gwKontakty.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gwKontakty.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gwKontakty.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwKontakty.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.GroupButton.Options.UseBackColor = True
        Me.gwKontakty.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.GroupButton.Options.UseForeColor = True
        Me.gwKontakty.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwKontakty.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwKontakty.Appearance.GroupFooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gwKontakty.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gwKontakty.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gwKontakty.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwKontakty.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gwKontakty.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gwKontakty.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gwKontakty.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gwKontakty.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gwKontakty.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwKontakty.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwKontakty.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gwKontakty.Appearance.Preview.Options.UseFont = True
        Me.gwKontakty.Appearance.Row.Options.UseTextOptions = True
        Me.gwKontakty.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwKontakty.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwKontakty.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gwKontakty.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gwKontakty.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodKont, Me.colKodTypKont, Me.colKodFirmy, Me.colKodOsoby, Me.colPopis, Me.colDatum, Me.colMiesto, Me.colKodVyt, Me.colDatVyt, Me.colVytMeno, Me.colVytIni, Me.colNazovFirmy, Me.colUlicaCisloFirmy, Me.colMestoFirmy, Me.colStatFirmy, Me.colKodStatFirmy, Me.colMeno, Me.colPriezviskoOsoby, Me.colPlneMenoOsoby, Me.colPlneMenoMFOsoby, Me.colUkoncene, Me.colPripominat, Me.colDatCasPripom, Me.colKontaktKto, Me.colKontaktKtoMeno, Me.colKontaktKtoIni, Me.colExistSub})
        Me.gwKontakty.GridControl = Me.grKontakty
        Me.gwKontakty.Name = "gwKontakty"
        Me.gwKontakty.OptionsBehavior.AutoPopulateColumns = False
        Me.gwKontakty.OptionsBehavior.Editable = False
        Me.gwKontakty.OptionsDetail.EnableMasterViewMode = False
        Me.gwKontakty.OptionsDetail.ShowDetailTabs = False
        Me.gwKontakty.OptionsSelection.MultiSelect = True
        Me.gwKontakty.OptionsView.ColumnAutoWidth = False
        Me.gwKontakty.OptionsView.EnableAppearanceEvenRow = True
        Me.gwKontakty.OptionsView.EnableAppearanceOddRow = True
        Me.gwKontakty.OptionsView.ShowAutoFilterRow = True
        Me.gwKontakty.OptionsView.ShowDetailButtons = False
        Me.gwKontakty.OptionsView.ShowFooter = True
        Me.gwKontakty.OptionsView.ShowGroupPanel = False
        Me.gwKontakty.PaintStyleName = "Skin"
        Me.gwKontakty.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatVyt, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colKodKont
        '
        Me.colKodKont.Caption = "Kód"
        Me.colKodKont.FieldName = "KodKont"
        Me.colKodKont.Name = "colKodKont"
        '
        'colKodTypKont
        '
        Me.colKodTypKont.Caption = "Kód typ kont."
        Me.colKodTypKont.FieldName = "KodTypKont"
        Me.colKodTypKont.Name = "colKodTypKont"
        '
        'colKodFirmy
        '
        Me.colKodFirmy.Caption = "Kód firmy"
        Me.colKodFirmy.FieldName = "KodFirmy"
        Me.colKodFirmy.Name = "colKodFirmy"
        '
        'colKodOsoby
        '
        Me.colKodOsoby.Caption = "Kód osoby"
        Me.colKodOsoby.FieldName = "KodOsoby"
        Me.colKodOsoby.Name = "colKodOsoby"
        '
        'colPopis
        '
        Me.colPopis.AppearanceCell.Options.UseTextOptions = True
        Me.colPopis.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPopis.FieldName = "Popis"
        Me.colPopis.Name = "colPopis"
        Me.colPopis.Visible = True
        Me.colPopis.VisibleIndex = 3
        Me.colPopis.Width = 290
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 2
        '
        'colMiesto
        '
        Me.colMiesto.FieldName = "Miesto"
        Me.colMiesto.Name = "colMiesto"
        Me.colMiesto.Visible = True
        Me.colMiesto.VisibleIndex = 4
        Me.colMiesto.Width = 133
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
        Me.colDatVyt.Visible = True
        Me.colDatVyt.VisibleIndex = 10
        Me.colDatVyt.Width = 78
        '
        'colVytMeno
        '
        Me.colVytMeno.Caption = "Vytvoril"
        Me.colVytMeno.FieldName = "VytMeno"
        Me.colVytMeno.Name = "colVytMeno"
        Me.colVytMeno.Visible = True
        Me.colVytMeno.VisibleIndex = 11
        '
        'colVytIni
        '
        Me.colVytIni.Caption = "Vytvoril INI"
        Me.colVytIni.FieldName = "VytIni"
        Me.colVytIni.Name = "colVytIni"
        Me.colVytIni.Width = 149
        '
        'colNazovFirmy
        '
        Me.colNazovFirmy.AppearanceCell.Options.UseTextOptions = True
        Me.colNazovFirmy.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNazovFirmy.Caption = "Názov firmy"
        Me.colNazovFirmy.FieldName = "NazovFirmy"
        Me.colNazovFirmy.Name = "colNazovFirmy"
        Me.colNazovFirmy.Visible = True
        Me.colNazovFirmy.VisibleIndex = 5
        Me.colNazovFirmy.Width = 185
        '
        'colUlicaCisloFirmy
        '
        Me.colUlicaCisloFirmy.Caption = "Ulica, číslo"
        Me.colUlicaCisloFirmy.FieldName = "UlicaCisloFirmy"
        Me.colUlicaCisloFirmy.Name = "colUlicaCisloFirmy"
        Me.colUlicaCisloFirmy.Visible = True
        Me.colUlicaCisloFirmy.VisibleIndex = 6
        Me.colUlicaCisloFirmy.Width = 142
        '
        'colMestoFirmy
        '
        Me.colMestoFirmy.Caption = "Mesto firmy"
        Me.colMestoFirmy.FieldName = "MestoFirmy"
        Me.colMestoFirmy.Name = "colMestoFirmy"
        Me.colMestoFirmy.Visible = True
        Me.colMestoFirmy.VisibleIndex = 7
        Me.colMestoFirmy.Width = 94
        '
        'colStatFirmy
        '
        Me.colStatFirmy.Caption = "Štát firmy"
        Me.colStatFirmy.FieldName = "StatFirmy"
        Me.colStatFirmy.Name = "colStatFirmy"
        Me.colStatFirmy.Visible = True
        Me.colStatFirmy.VisibleIndex = 8
        '
        'colKodStatFirmy
        '
        Me.colKodStatFirmy.Caption = "Kód štát firmy"
        Me.colKodStatFirmy.FieldName = "KodStatFirmy"
        Me.colKodStatFirmy.Name = "colKodStatFirmy"
        '
        'colMeno
        '
        Me.colMeno.Caption = "Meno osoby"
        Me.colMeno.FieldName = "Meno"
        Me.colMeno.Name = "colMeno"
        '
        'colPriezviskoOsoby
        '
        Me.colPriezviskoOsoby.Caption = "Priezvisko osoby"
        Me.colPriezviskoOsoby.FieldName = "PriezviskoOsoby"
        Me.colPriezviskoOsoby.Name = "colPriezviskoOsoby"
        '
        'colPlneMenoOsoby
        '
        Me.colPlneMenoOsoby.Caption = "Meno osoby"
        Me.colPlneMenoOsoby.FieldName = "PlneMenoOsoby"
        Me.colPlneMenoOsoby.Name = "colPlneMenoOsoby"
        Me.colPlneMenoOsoby.OptionsColumn.ReadOnly = True
        Me.colPlneMenoOsoby.Visible = True
        Me.colPlneMenoOsoby.VisibleIndex = 9
        Me.colPlneMenoOsoby.Width = 93
        '
        'colPlneMenoMFOsoby
        '
        Me.colPlneMenoMFOsoby.FieldName = "PlneMenoMFOsoby"
        Me.colPlneMenoMFOsoby.Name = "colPlneMenoMFOsoby"
        Me.colPlneMenoMFOsoby.OptionsColumn.ReadOnly = True
        Me.colPlneMenoMFOsoby.Width = 96
        '
        'colUkoncene
        '
        Me.colUkoncene.Caption = "Ukonč."
        Me.colUkoncene.FieldName = "Ukoncene"
        Me.colUkoncene.Name = "colUkoncene"
        Me.colUkoncene.Visible = True
        Me.colUkoncene.VisibleIndex = 1
        Me.colUkoncene.Width = 49
        '
        'colPripominat
        '
        Me.colPripominat.Caption = "Pripomínať"
        Me.colPripominat.FieldName = "Pripominat"
        Me.colPripominat.Name = "colPripominat"
        Me.colPripominat.Visible = True
        Me.colPripominat.VisibleIndex = 12
        '
        'colDatCasPripom
        '
        Me.colDatCasPripom.Caption = "Pripomenúť"
        Me.colDatCasPripom.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
        Me.colDatCasPripom.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDatCasPripom.FieldName = "DatCasPripom"
        Me.colDatCasPripom.Name = "colDatCasPripom"
        Me.colDatCasPripom.Visible = True
        Me.colDatCasPripom.VisibleIndex = 13
        Me.colDatCasPripom.Width = 136
        '
        'colKontaktKto
        '
        Me.colKontaktKto.FieldName = "KontaktKto"
        Me.colKontaktKto.Name = "colKontaktKto"
        '
        'colKontaktKtoMeno
        '
        Me.colKontaktKtoMeno.Caption = "Pripomenúť komu"
        Me.colKontaktKtoMeno.FieldName = "KontaktKtoMeno"
        Me.colKontaktKtoMeno.Name = "colKontaktKtoMeno"
        Me.colKontaktKtoMeno.Visible = True
        Me.colKontaktKtoMeno.VisibleIndex = 14
        Me.colKontaktKtoMeno.Width = 120
        '
        'colKontaktKtoIni
        '
        Me.colKontaktKtoIni.FieldName = "KontaktKtoIni"
        Me.colKontaktKtoIni.Name = "colKontaktKtoIni"
        '
        'colExistSub
        '
        Me.colExistSub.Caption = "Sub."
        Me.colExistSub.ColumnEdit = Me.ciExistSub
        Me.colExistSub.FieldName = "ExistSub"
        Me.colExistSub.Name = "colExistSub"
        Me.colExistSub.ToolTip = "Existujú súbory?"
        Me.colExistSub.Visible = True
        Me.colExistSub.VisibleIndex = 0
        Me.colExistSub.Width = 41
        '
        'ciExistSub
        '
        Me.ciExistSub.AutoHeight = False
        Me.ciExistSub.Caption = "Check"
        Me.ciExistSub.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.ciExistSub.Name = "ciExistSub"
        Me.ciExistSub.PictureChecked = CType(resources.GetObject("ciExistSub.PictureChecked"), System.Drawing.Image)
        '
        'RI_zakaznik
        '
        Me.RI_zakaznik.AutoHeight = False
        Me.RI_zakaznik.Caption = "Check"
        Me.RI_zakaznik.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.RI_zakaznik.Name = "RI_zakaznik"
        '
        'RI_dopravca
        '
        Me.RI_dopravca.AutoHeight = False
        Me.RI_dopravca.Caption = "Check"
        Me.RI_dopravca.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.RI_dopravca.Name = "RI_dopravca"
        '
        'CI_stop
        '
        Me.CI_stop.AutoHeight = False
        Me.CI_stop.Caption = "Check"
        Me.CI_stop.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.CI_stop.Name = "CI_stop"
        '
        'ciVyradene
        '
        Me.ciVyradene.AutoHeight = False
        Me.ciVyradene.Caption = "Check"
        Me.ciVyradene.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.ciVyradene.Name = "ciVyradene"
        '
        'ciKreditEUR
        '
        Me.ciKreditEUR.AutoHeight = False
        Me.ciKreditEUR.DisplayFormat.FormatString = "{0:N0} €"
        Me.ciKreditEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciKreditEUR.EditFormat.FormatString = "N0"
        Me.ciKreditEUR.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciKreditEUR.Name = "ciKreditEUR"
        '
        'ciPercKredit
        '
        Me.ciPercKredit.Name = "ciPercKredit"
        Me.ciPercKredit.NullText = " "
        Me.ciPercKredit.ShowTitle = True
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.EC_fulltext)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.vpPripominat)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.vpStav)
        Me.PanelControl2.Controls.Add(Me.lPoznamka)
        Me.PanelControl2.Controls.Add(Me.vpPopis)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.vpMobil)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.vpNazovFirmy)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.BT_obnovit)
        Me.PanelControl2.Controls.Add(Me.vpMenoPriezvisko)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.C_poc_zazn)
        Me.PanelControl2.Controls.Add(Me.B_zrus_filter)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1560, 46)
        Me.PanelControl2.TabIndex = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(8, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "Fulltextové vyhľadávanie"
        '
        'EC_fulltext
        '
        Me.EC_fulltext.Location = New System.Drawing.Point(8, 21)
        Me.EC_fulltext.Name = "EC_fulltext"
        Me.EC_fulltext.Size = New System.Drawing.Size(226, 20)
        Me.EC_fulltext.TabIndex = 17
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(984, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Pripomínať"
        '
        'vpPripominat
        '
        Me.vpPripominat.Location = New System.Drawing.Point(984, 21)
        Me.vpPripominat.MenuManager = Me.BarManager1
        Me.vpPripominat.Name = "vpPripominat"
        Me.vpPripominat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpPripominat.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("key", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("display", "Name2")})
        Me.vpPripominat.Properties.NullText = ""
        Me.vpPripominat.Properties.ShowFooter = False
        Me.vpPripominat.Properties.ShowHeader = False
        Me.vpPripominat.Size = New System.Drawing.Size(96, 20)
        Me.vpPripominat.TabIndex = 14
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmVyberPodlaStlpca, Me.btmPridatKontakt, Me.btmZmazatKontakt, Me.btmZobrazitKontakt, Me.btmObnovit, Me.btmZobrFirmu1})
        Me.BarManager1.MaxItemId = 9
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1584, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 766)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1584, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 766)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1584, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 766)
        '
        'btmVyberPodlaStlpca
        '
        Me.btmVyberPodlaStlpca.Caption = "Výber podľa stĺpca"
        Me.btmVyberPodlaStlpca.Glyph = CType(resources.GetObject("btmVyberPodlaStlpca.Glyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Id = 0
        Me.btmVyberPodlaStlpca.LargeGlyph = CType(resources.GetObject("btmVyberPodlaStlpca.LargeGlyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Name = "btmVyberPodlaStlpca"
        '
        'btmPridatKontakt
        '
        Me.btmPridatKontakt.Caption = "Pridať kontakt"
        Me.btmPridatKontakt.Glyph = CType(resources.GetObject("btmPridatKontakt.Glyph"), System.Drawing.Image)
        Me.btmPridatKontakt.Id = 1
        Me.btmPridatKontakt.LargeGlyph = CType(resources.GetObject("btmPridatKontakt.LargeGlyph"), System.Drawing.Image)
        Me.btmPridatKontakt.Name = "btmPridatKontakt"
        '
        'btmZmazatKontakt
        '
        Me.btmZmazatKontakt.Caption = "Zmazať kontakt"
        Me.btmZmazatKontakt.Glyph = CType(resources.GetObject("btmZmazatKontakt.Glyph"), System.Drawing.Image)
        Me.btmZmazatKontakt.Id = 2
        Me.btmZmazatKontakt.LargeGlyph = CType(resources.GetObject("btmZmazatKontakt.LargeGlyph"), System.Drawing.Image)
        Me.btmZmazatKontakt.Name = "btmZmazatKontakt"
        '
        'btmZobrazitKontakt
        '
        Me.btmZobrazitKontakt.Caption = "Zobraziť kontakt"
        Me.btmZobrazitKontakt.Glyph = CType(resources.GetObject("btmZobrazitKontakt.Glyph"), System.Drawing.Image)
        Me.btmZobrazitKontakt.Id = 3
        Me.btmZobrazitKontakt.LargeGlyph = CType(resources.GetObject("btmZobrazitKontakt.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrazitKontakt.Name = "btmZobrazitKontakt"
        '
        'btmObnovit
        '
        Me.btmObnovit.Caption = "Obnoviť"
        Me.btmObnovit.Glyph = CType(resources.GetObject("btmObnovit.Glyph"), System.Drawing.Image)
        Me.btmObnovit.Id = 4
        Me.btmObnovit.LargeGlyph = CType(resources.GetObject("btmObnovit.LargeGlyph"), System.Drawing.Image)
        Me.btmObnovit.Name = "btmObnovit"
        '
        'btmZobrFirmu1
        '
        Me.btmZobrFirmu1.Caption = "Zobraziť firmu"
        Me.btmZobrFirmu1.Glyph = CType(resources.GetObject("btmZobrFirmu1.Glyph"), System.Drawing.Image)
        Me.btmZobrFirmu1.Id = 8
        Me.btmZobrFirmu1.LargeGlyph = CType(resources.GetObject("btmZobrFirmu1.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrFirmu1.Name = "btmZobrFirmu1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(237, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Stav"
        '
        'vpStav
        '
        Me.vpStav.Location = New System.Drawing.Point(237, 21)
        Me.vpStav.MenuManager = Me.BarManager1
        Me.vpStav.Name = "vpStav"
        Me.vpStav.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpStav.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("key", "Name5", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("display", "Name6")})
        Me.vpStav.Properties.NullText = ""
        Me.vpStav.Properties.ShowFooter = False
        Me.vpStav.Properties.ShowHeader = False
        Me.vpStav.Size = New System.Drawing.Size(96, 20)
        Me.vpStav.TabIndex = 12
        '
        'lPoznamka
        '
        Me.lPoznamka.Location = New System.Drawing.Point(811, 5)
        Me.lPoznamka.Name = "lPoznamka"
        Me.lPoznamka.Size = New System.Drawing.Size(25, 13)
        Me.lPoznamka.TabIndex = 11
        Me.lPoznamka.Text = "Popis"
        '
        'vpPopis
        '
        Me.vpPopis.Location = New System.Drawing.Point(811, 21)
        Me.vpPopis.Name = "vpPopis"
        Me.vpPopis.Size = New System.Drawing.Size(167, 20)
        ToolTipTitleItem4.Text = "Vyhľadá zadaný text v NÁZVE FIRMY, MESTE,ULICE A ČÍSLE, IČ firmy a IČ DPH."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Nájdené firmy zobrazí."
        SuperToolTip5.Items.Add(ToolTipTitleItem4)
        Me.vpPopis.SuperTip = SuperToolTip5
        Me.vpPopis.TabIndex = 10
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(638, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "Mobil / Telefon / Email / Skype"
        '
        'vpMobil
        '
        Me.vpMobil.Location = New System.Drawing.Point(638, 21)
        Me.vpMobil.Name = "vpMobil"
        Me.vpMobil.Size = New System.Drawing.Size(167, 20)
        ToolTipTitleItem5.Text = "Vyhľadá zadaný text v NÁZVE FIRMY, MESTE,ULICE A ČÍSLE, IČ firmy a IČ DPH."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Nájdené firmy zobrazí."
        SuperToolTip6.Items.Add(ToolTipTitleItem5)
        Me.vpMobil.SuperTip = SuperToolTip6
        Me.vpMobil.TabIndex = 8
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(469, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Názov firmy / IČO / IČ DPH"
        '
        'vpNazovFirmy
        '
        Me.vpNazovFirmy.Location = New System.Drawing.Point(469, 21)
        Me.vpNazovFirmy.Name = "vpNazovFirmy"
        Me.vpNazovFirmy.Size = New System.Drawing.Size(163, 20)
        ToolTipTitleItem6.Text = "Vyhľadá zadaný text v NÁZVE FIRMY, MESTE,ULICE A ČÍSLE, IČ firmy a IČ DPH."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Nájdené firmy zobrazí."
        SuperToolTip7.Items.Add(ToolTipTitleItem6)
        Me.vpNazovFirmy.SuperTip = SuperToolTip7
        Me.vpNazovFirmy.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(341, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Meno / priezvisko"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1480, 18)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipTitleItem7.Text = "Obnoví záznamy zo servera."
        SuperToolTip8.Items.Add(ToolTipTitleItem7)
        Me.BT_obnovit.SuperTip = SuperToolTip8
        Me.BT_obnovit.TabIndex = 5
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'vpMenoPriezvisko
        '
        Me.vpMenoPriezvisko.Location = New System.Drawing.Point(339, 21)
        Me.vpMenoPriezvisko.Name = "vpMenoPriezvisko"
        Me.vpMenoPriezvisko.Size = New System.Drawing.Size(124, 20)
        ToolTipTitleItem8.Text = "Vyhľadá zadaný text v NÁZVE FIRMY, MESTE,ULICE A ČÍSLE, IČ firmy a IČ DPH."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Nájdené firmy zobrazí."
        SuperToolTip9.Items.Add(ToolTipTitleItem8)
        Me.vpMenoPriezvisko.SuperTip = SuperToolTip9
        Me.vpMenoPriezvisko.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(1365, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Počet riadkov"
        '
        'C_poc_zazn
        '
        Me.C_poc_zazn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C_poc_zazn.Location = New System.Drawing.Point(1365, 21)
        Me.C_poc_zazn.Name = "C_poc_zazn"
        Me.C_poc_zazn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_poc_zazn.Properties.Items.AddRange(New Object() {"500", "1 000", "5 000", "10 000", "50 000", "100 000", "1 000 000"})
        Me.C_poc_zazn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_poc_zazn.Size = New System.Drawing.Size(100, 20)
        ToolTipTitleItem9.Text = "Zobrazí iba prvé X riadkov z celkovo nájdených firiem."
        SuperToolTip4.Items.Add(ToolTipTitleItem9)
        Me.C_poc_zazn.SuperTip = SuperToolTip4
        Me.C_poc_zazn.TabIndex = 1
        '
        'B_zrus_filter
        '
        Me.B_zrus_filter.Image = CType(resources.GetObject("B_zrus_filter.Image"), System.Drawing.Image)
        Me.B_zrus_filter.Location = New System.Drawing.Point(1098, 18)
        Me.B_zrus_filter.Name = "B_zrus_filter"
        Me.B_zrus_filter.Size = New System.Drawing.Size(24, 23)
        ToolTipTitleItem10.Text = "Vypne všetky nastavené filtre."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        Me.B_zrus_filter.SuperTip = SuperToolTip10
        Me.B_zrus_filter.TabIndex = 2
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem7})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1584, 766)
        Me.LayoutControlGroup3.Text = "Root"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl2
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1564, 50)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grKontakty
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 86)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1564, 660)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PanelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 36)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(104, 36)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1564, 36)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmVyberPodlaStlpca), New DevExpress.XtraBars.LinkPersistInfo(Me.btmPridatKontakt, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazatKontakt), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrazitKontakt), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btmZobrFirmu1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObnovit, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'F_FirmyKontaktyZoznam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1584, 766)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_FirmyKontaktyZoznam"
        Me.Text = "Kontakty a návštevy"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.grKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFirmyKontaktyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciExistSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RI_zakaznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RI_dopravca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CI_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciVyradene, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciKreditEUR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciPercKredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.EC_fulltext.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpPripominat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpStav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpPopis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpMobil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpNazovFirmy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpMenoPriezvisko.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_poc_zazn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents B_pridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_zobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grKontakty As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwKontakty As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RI_zakaznik As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RI_dopravca As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents CI_stop As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciVyradene As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciKreditEUR As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ciPercKredit As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EC_fulltext As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lPoznamka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpPopis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpMobil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpNazovFirmy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents vpMenoPriezvisko As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents C_poc_zazn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_zrus_filter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VFirmyKontaktyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colKodKont As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodTypKont As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodOsoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMiesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytIni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUlicaCisloFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMestoFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodStatFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriezviskoOsoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlneMenoOsoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlneMenoMFOsoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUkoncene As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPripominat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatCasPripom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontaktKto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontaktKtoMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontaktKtoIni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btmVyberPodlaStlpca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmPridatKontakt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZmazatKontakt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZobrazitKontakt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObnovit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btmZobrFirmu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btmZobrFirmu1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpPripominat As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpStav As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colExistSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciExistSub As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
