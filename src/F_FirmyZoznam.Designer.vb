<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FirmyZoznam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_FirmyZoznam))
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
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.B_pridat = New DevExpress.XtraEditors.SimpleButton()
        Me.B_zobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.grFirmy = New DevExpress.XtraGrid.GridControl()
        Me.VFirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwFirmy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNazovFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPravForma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlicaCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodStat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPsc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIcDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWww = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZdrojFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytIni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodZdrojFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoznamka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodVymazal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVymazane = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVymazaneDna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPohodaZalteza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPohodaJoch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVznik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVznikText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypyFirmyText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatPoslKont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExistSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciExistSub = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colPocetRovnakeIco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPocetRovnakyNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RI_zakaznik = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RI_dopravca = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.CI_stop = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciVyradene = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ciKreditEUR = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ciPercKredit = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.vpDuplicitaIco = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmVyberPodlaStlpca = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridatFirmu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazatFirmu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrazitFirmu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObnovit = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZneplatnitFirmu = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZplatnitFirmu = New DevExpress.XtraBars.BarButtonItem()
        Me.vpDuplicitaNazov = New DevExpress.XtraEditors.CheckEdit()
        Me.btnTypyFiriem = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.vpTypFirmy = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.TCisTypyFirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnImportPohoda = New DevExpress.XtraEditors.SimpleButton()
        Me.eIbaPlatne = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.EC_fulltext = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.C_poc_zazn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.B_zrus_filter = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SQLDataDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.T_Cis_TypyFirmyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Cis_TypyFirmyTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.grFirmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwFirmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciExistSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RI_zakaznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RI_dopravca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CI_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciVyradene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciKreditEUR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciPercKredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.vpDuplicitaIco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDuplicitaNazov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpTypFirmy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCisTypyFirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eIbaPlatne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EC_fulltext.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_poc_zazn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Controls.Add(Me.grFirmy)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(-491, 327, 250, 350)
        Me.LayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup3
        Me.LayoutControl1.Size = New System.Drawing.Size(1499, 873)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnTlac)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.B_pridat)
        Me.PanelControl3.Controls.Add(Me.B_zobrazit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1475, 32)
        Me.PanelControl3.TabIndex = 1
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1361, 4)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 36
        Me.btnTlac.Text = "Tlač"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1442, 4)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 35
        '
        'B_pridat
        '
        Me.B_pridat.Image = CType(resources.GetObject("B_pridat.Image"), System.Drawing.Image)
        Me.B_pridat.Location = New System.Drawing.Point(8, 4)
        Me.B_pridat.Name = "B_pridat"
        Me.B_pridat.Size = New System.Drawing.Size(75, 23)
        ToolTipItem1.Text = "Pridá novú firmu."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.B_pridat.SuperTip = SuperToolTip1
        Me.B_pridat.TabIndex = 0
        Me.B_pridat.Text = "Pridať"
        '
        'B_zobrazit
        '
        Me.B_zobrazit.Image = CType(resources.GetObject("B_zobrazit.Image"), System.Drawing.Image)
        Me.B_zobrazit.Location = New System.Drawing.Point(84, 4)
        Me.B_zobrazit.Name = "B_zobrazit"
        Me.B_zobrazit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem2.Text = "Zobrazí označenú firmu."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.B_zobrazit.SuperTip = SuperToolTip2
        Me.B_zobrazit.TabIndex = 1
        Me.B_zobrazit.Text = "Zobraziť"
        '
        'grFirmy
        '
        Me.grFirmy.DataSource = Me.VFirmyBindingSource
        Me.grFirmy.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grFirmy.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grFirmy.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grFirmy.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grFirmy.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grFirmy.EmbeddedNavigator.TextStringFormat = "Riadok {0} of {1}"
        Me.grFirmy.Location = New System.Drawing.Point(12, 98)
        Me.grFirmy.MainView = Me.gwFirmy
        Me.grFirmy.Name = "grFirmy"
        Me.grFirmy.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RI_zakaznik, Me.RI_dopravca, Me.CI_stop, Me.ciVyradene, Me.ciKreditEUR, Me.ciPercKredit, Me.ciExistSub})
        Me.grFirmy.Size = New System.Drawing.Size(1475, 763)
        Me.grFirmy.TabIndex = 2
        Me.grFirmy.UseEmbeddedNavigator = True
        Me.grFirmy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwFirmy})
        '
        'VFirmyBindingSource
        '
        Me.VFirmyBindingSource.DataMember = "V_Firmy"
        Me.VFirmyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwFirmy
        '
        Me.gwFirmy.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gwFirmy.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gwFirmy.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gwFirmy.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gwFirmy.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gwFirmy.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gwFirmy.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gwFirmy.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gwFirmy.Appearance.FixedLine.Options.UseBackColor = True
        Me.gwFirmy.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gwFirmy.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gwFirmy.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwFirmy.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.GroupButton.Options.UseBackColor = True
        Me.gwFirmy.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.GroupButton.Options.UseForeColor = True
        Me.gwFirmy.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwFirmy.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwFirmy.Appearance.GroupFooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gwFirmy.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gwFirmy.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gwFirmy.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwFirmy.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gwFirmy.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gwFirmy.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gwFirmy.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gwFirmy.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gwFirmy.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwFirmy.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwFirmy.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gwFirmy.Appearance.Preview.Options.UseFont = True
        Me.gwFirmy.Appearance.Row.Options.UseTextOptions = True
        Me.gwFirmy.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwFirmy.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwFirmy.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gwFirmy.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gwFirmy.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNazovFirmy, Me.colKodPravForma, Me.colKodFirmy, Me.colUlicaCislo, Me.colMesto, Me.colKodStat, Me.colPsc, Me.colIco, Me.colIcDPH, Me.colWww, Me.colZdrojFirmy, Me.colDatVyt, Me.colStat, Me.colVytMeno, Me.colVytIni, Me.colKodVyt, Me.colKodZdrojFirmy, Me.colPoznamka, Me.colKodVymazal, Me.colVymazane, Me.colVymazaneDna, Me.colKodPohodaZalteza, Me.colKodPohodaJoch, Me.colVznik, Me.colVznikText, Me.colTypyFirmyText, Me.colDatPoslKont, Me.colExistSub, Me.colPocetRovnakeIco, Me.colPocetRovnakyNazov})
        Me.gwFirmy.GridControl = Me.grFirmy
        Me.gwFirmy.Name = "gwFirmy"
        Me.gwFirmy.OptionsBehavior.AutoPopulateColumns = False
        Me.gwFirmy.OptionsBehavior.Editable = False
        Me.gwFirmy.OptionsDetail.EnableMasterViewMode = False
        Me.gwFirmy.OptionsDetail.ShowDetailTabs = False
        Me.gwFirmy.OptionsSelection.MultiSelect = True
        Me.gwFirmy.OptionsView.ColumnAutoWidth = False
        Me.gwFirmy.OptionsView.EnableAppearanceEvenRow = True
        Me.gwFirmy.OptionsView.EnableAppearanceOddRow = True
        Me.gwFirmy.OptionsView.ShowAutoFilterRow = True
        Me.gwFirmy.OptionsView.ShowDetailButtons = False
        Me.gwFirmy.OptionsView.ShowFooter = True
        Me.gwFirmy.OptionsView.ShowGroupPanel = False
        Me.gwFirmy.PaintStyleName = "Skin"
        Me.gwFirmy.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatPoslKont, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colNazovFirmy
        '
        Me.colNazovFirmy.AppearanceCell.Options.UseTextOptions = True
        Me.colNazovFirmy.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNazovFirmy.Caption = "Názov firmy"
        Me.colNazovFirmy.FieldName = "NazovFirmy"
        Me.colNazovFirmy.Name = "colNazovFirmy"
        Me.colNazovFirmy.Visible = True
        Me.colNazovFirmy.VisibleIndex = 1
        Me.colNazovFirmy.Width = 163
        '
        'colKodPravForma
        '
        Me.colKodPravForma.FieldName = "KodPravForma"
        Me.colKodPravForma.Name = "colKodPravForma"
        '
        'colKodFirmy
        '
        Me.colKodFirmy.Caption = "Kód"
        Me.colKodFirmy.FieldName = "KodFirmy"
        Me.colKodFirmy.Name = "colKodFirmy"
        '
        'colUlicaCislo
        '
        Me.colUlicaCislo.AppearanceCell.Options.UseTextOptions = True
        Me.colUlicaCislo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUlicaCislo.Caption = "Ulica, číslo"
        Me.colUlicaCislo.FieldName = "UlicaCislo"
        Me.colUlicaCislo.Name = "colUlicaCislo"
        Me.colUlicaCislo.Visible = True
        Me.colUlicaCislo.VisibleIndex = 3
        Me.colUlicaCislo.Width = 206
        '
        'colMesto
        '
        Me.colMesto.AppearanceCell.Options.UseTextOptions = True
        Me.colMesto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMesto.Caption = "Mesto"
        Me.colMesto.FieldName = "Mesto"
        Me.colMesto.Name = "colMesto"
        Me.colMesto.Visible = True
        Me.colMesto.VisibleIndex = 4
        Me.colMesto.Width = 179
        '
        'colKodStat
        '
        Me.colKodStat.FieldName = "KodStat"
        Me.colKodStat.Name = "colKodStat"
        '
        'colPsc
        '
        Me.colPsc.Caption = "Psč"
        Me.colPsc.FieldName = "Psc"
        Me.colPsc.Name = "colPsc"
        Me.colPsc.Visible = True
        Me.colPsc.VisibleIndex = 5
        Me.colPsc.Width = 94
        '
        'colIco
        '
        Me.colIco.Caption = "Ičo"
        Me.colIco.FieldName = "Ico"
        Me.colIco.Name = "colIco"
        Me.colIco.Visible = True
        Me.colIco.VisibleIndex = 7
        '
        'colIcDPH
        '
        Me.colIcDPH.Caption = "Ič DPH"
        Me.colIcDPH.FieldName = "IcDPH"
        Me.colIcDPH.Name = "colIcDPH"
        Me.colIcDPH.Visible = True
        Me.colIcDPH.VisibleIndex = 8
        Me.colIcDPH.Width = 95
        '
        'colWww
        '
        Me.colWww.FieldName = "Www"
        Me.colWww.Name = "colWww"
        Me.colWww.Visible = True
        Me.colWww.VisibleIndex = 9
        '
        'colZdrojFirmy
        '
        Me.colZdrojFirmy.Caption = "Zdroj firmy"
        Me.colZdrojFirmy.FieldName = "ZdrojFirmy"
        Me.colZdrojFirmy.Name = "colZdrojFirmy"
        Me.colZdrojFirmy.Visible = True
        Me.colZdrojFirmy.VisibleIndex = 10
        Me.colZdrojFirmy.Width = 91
        '
        'colDatVyt
        '
        Me.colDatVyt.Caption = "Dát. zápisu"
        Me.colDatVyt.FieldName = "DatVyt"
        Me.colDatVyt.Name = "colDatVyt"
        Me.colDatVyt.Width = 110
        '
        'colStat
        '
        Me.colStat.Caption = "Štát"
        Me.colStat.FieldName = "Stat"
        Me.colStat.Name = "colStat"
        Me.colStat.Visible = True
        Me.colStat.VisibleIndex = 6
        '
        'colVytMeno
        '
        Me.colVytMeno.Caption = "Vytvoril"
        Me.colVytMeno.FieldName = "VytMeno"
        Me.colVytMeno.Name = "colVytMeno"
        '
        'colVytIni
        '
        Me.colVytIni.FieldName = "VytIni"
        Me.colVytIni.Name = "colVytIni"
        '
        'colKodVyt
        '
        Me.colKodVyt.FieldName = "KodVyt"
        Me.colKodVyt.Name = "colKodVyt"
        '
        'colKodZdrojFirmy
        '
        Me.colKodZdrojFirmy.FieldName = "KodZdrojFirmy"
        Me.colKodZdrojFirmy.Name = "colKodZdrojFirmy"
        '
        'colPoznamka
        '
        Me.colPoznamka.FieldName = "Poznamka"
        Me.colPoznamka.Name = "colPoznamka"
        '
        'colKodVymazal
        '
        Me.colKodVymazal.Caption = "Kód vymazal"
        Me.colKodVymazal.FieldName = "KodVymazal"
        Me.colKodVymazal.Name = "colKodVymazal"
        '
        'colVymazane
        '
        Me.colVymazane.Caption = "Neaktívna"
        Me.colVymazane.FieldName = "Vymazane"
        Me.colVymazane.Name = "colVymazane"
        '
        'colVymazaneDna
        '
        Me.colVymazaneDna.Caption = "Deaktivovaná dňa"
        Me.colVymazaneDna.FieldName = "VymazaneDna"
        Me.colVymazaneDna.Name = "colVymazaneDna"
        '
        'colKodPohodaZalteza
        '
        Me.colKodPohodaZalteza.Caption = "Kód v Pohode ZALTEZA"
        Me.colKodPohodaZalteza.FieldName = "KodPohodaZalteza"
        Me.colKodPohodaZalteza.Name = "colKodPohodaZalteza"
        Me.colKodPohodaZalteza.Width = 130
        '
        'colKodPohodaJoch
        '
        Me.colKodPohodaJoch.Caption = "Kód v Pohode Bravelix"
        Me.colKodPohodaJoch.FieldName = "KodPohodaJoch"
        Me.colKodPohodaJoch.Name = "colKodPohodaJoch"
        Me.colKodPohodaJoch.Width = 131
        '
        'colVznik
        '
        Me.colVznik.Caption = "Kód vznik"
        Me.colVznik.FieldName = "Vznik"
        Me.colVznik.Name = "colVznik"
        '
        'colVznikText
        '
        Me.colVznikText.Caption = "Vznik"
        Me.colVznikText.FieldName = "VznikText"
        Me.colVznikText.Name = "colVznikText"
        Me.colVznikText.Visible = True
        Me.colVznikText.VisibleIndex = 12
        '
        'colTypyFirmyText
        '
        Me.colTypyFirmyText.Caption = "Typ"
        Me.colTypyFirmyText.FieldName = "TypyFirmyText"
        Me.colTypyFirmyText.Name = "colTypyFirmyText"
        Me.colTypyFirmyText.Visible = True
        Me.colTypyFirmyText.VisibleIndex = 2
        Me.colTypyFirmyText.Width = 161
        '
        'colDatPoslKont
        '
        Me.colDatPoslKont.Caption = "Dát. posl. kont."
        Me.colDatPoslKont.FieldName = "DatPoslKont"
        Me.colDatPoslKont.Name = "colDatPoslKont"
        Me.colDatPoslKont.Visible = True
        Me.colDatPoslKont.VisibleIndex = 11
        Me.colDatPoslKont.Width = 130
        '
        'colExistSub
        '
        Me.colExistSub.Caption = "Sub."
        Me.colExistSub.ColumnEdit = Me.ciExistSub
        Me.colExistSub.FieldName = "ExistSub"
        Me.colExistSub.Name = "colExistSub"
        Me.colExistSub.ToolTip = "Existuje súbor?"
        Me.colExistSub.Visible = True
        Me.colExistSub.VisibleIndex = 0
        Me.colExistSub.Width = 45
        '
        'ciExistSub
        '
        Me.ciExistSub.AutoHeight = False
        Me.ciExistSub.Caption = "Check"
        Me.ciExistSub.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ciExistSub.Name = "ciExistSub"
        Me.ciExistSub.PictureChecked = CType(resources.GetObject("ciExistSub.PictureChecked"), System.Drawing.Image)
        '
        'colPocetRovnakeIco
        '
        Me.colPocetRovnakeIco.Caption = "Počet rovnaké IČO"
        Me.colPocetRovnakeIco.FieldName = "PocetRovnakeIco"
        Me.colPocetRovnakeIco.Name = "colPocetRovnakeIco"
        '
        'colPocetRovnakyNazov
        '
        Me.colPocetRovnakyNazov.Caption = "Počet rovnaký názov"
        Me.colPocetRovnakyNazov.FieldName = "PocetRovnakyNazov"
        Me.colPocetRovnakyNazov.Name = "colPocetRovnakyNazov"
        '
        'RI_zakaznik
        '
        Me.RI_zakaznik.AutoHeight = False
        Me.RI_zakaznik.Caption = "Check"
        Me.RI_zakaznik.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.RI_zakaznik.Name = "RI_zakaznik"
        '
        'RI_dopravca
        '
        Me.RI_dopravca.AutoHeight = False
        Me.RI_dopravca.Caption = "Check"
        Me.RI_dopravca.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.RI_dopravca.Name = "RI_dopravca"
        '
        'CI_stop
        '
        Me.CI_stop.AutoHeight = False
        Me.CI_stop.Caption = "Check"
        Me.CI_stop.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.CI_stop.Name = "CI_stop"
        '
        'ciVyradene
        '
        Me.ciVyradene.AutoHeight = False
        Me.ciVyradene.Caption = "Check"
        Me.ciVyradene.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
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
        Me.PanelControl2.Controls.Add(Me.vpDuplicitaIco)
        Me.PanelControl2.Controls.Add(Me.vpDuplicitaNazov)
        Me.PanelControl2.Controls.Add(Me.btnTypyFiriem)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.vpTypFirmy)
        Me.PanelControl2.Controls.Add(Me.btnImportPohoda)
        Me.PanelControl2.Controls.Add(Me.eIbaPlatne)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.BT_obnovit)
        Me.PanelControl2.Controls.Add(Me.EC_fulltext)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.C_poc_zazn)
        Me.PanelControl2.Controls.Add(Me.B_zrus_filter)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1475, 46)
        Me.PanelControl2.TabIndex = 0
        '
        'vpDuplicitaIco
        '
        Me.vpDuplicitaIco.EditValue = Nothing
        Me.vpDuplicitaIco.Location = New System.Drawing.Point(846, 20)
        Me.vpDuplicitaIco.MenuManager = Me.BarManager1
        Me.vpDuplicitaIco.Name = "vpDuplicitaIco"
        Me.vpDuplicitaIco.Properties.Caption = "Duplicita IČO"
        Me.vpDuplicitaIco.Size = New System.Drawing.Size(100, 19)
        Me.vpDuplicitaIco.TabIndex = 11
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmVyberPodlaStlpca, Me.btmPridatFirmu, Me.btmZmazatFirmu, Me.btmZobrazitFirmu, Me.btmObnovit, Me.btmZneplatnitFirmu, Me.btmZplatnitFirmu})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1499, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 873)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1499, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 873)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1499, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 873)
        '
        'btmVyberPodlaStlpca
        '
        Me.btmVyberPodlaStlpca.Caption = "Výber podľa stĺpca"
        Me.btmVyberPodlaStlpca.Glyph = CType(resources.GetObject("btmVyberPodlaStlpca.Glyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Id = 0
        Me.btmVyberPodlaStlpca.LargeGlyph = CType(resources.GetObject("btmVyberPodlaStlpca.LargeGlyph"), System.Drawing.Image)
        Me.btmVyberPodlaStlpca.Name = "btmVyberPodlaStlpca"
        '
        'btmPridatFirmu
        '
        Me.btmPridatFirmu.Caption = "Pridať firmu"
        Me.btmPridatFirmu.Glyph = CType(resources.GetObject("btmPridatFirmu.Glyph"), System.Drawing.Image)
        Me.btmPridatFirmu.Id = 1
        Me.btmPridatFirmu.LargeGlyph = CType(resources.GetObject("btmPridatFirmu.LargeGlyph"), System.Drawing.Image)
        Me.btmPridatFirmu.Name = "btmPridatFirmu"
        '
        'btmZmazatFirmu
        '
        Me.btmZmazatFirmu.Caption = "Zmazať firmu"
        Me.btmZmazatFirmu.Glyph = CType(resources.GetObject("btmZmazatFirmu.Glyph"), System.Drawing.Image)
        Me.btmZmazatFirmu.Id = 2
        Me.btmZmazatFirmu.LargeGlyph = CType(resources.GetObject("btmZmazatFirmu.LargeGlyph"), System.Drawing.Image)
        Me.btmZmazatFirmu.Name = "btmZmazatFirmu"
        '
        'btmZobrazitFirmu
        '
        Me.btmZobrazitFirmu.Caption = "Zobraziť firmu"
        Me.btmZobrazitFirmu.Glyph = CType(resources.GetObject("btmZobrazitFirmu.Glyph"), System.Drawing.Image)
        Me.btmZobrazitFirmu.Id = 3
        Me.btmZobrazitFirmu.LargeGlyph = CType(resources.GetObject("btmZobrazitFirmu.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrazitFirmu.Name = "btmZobrazitFirmu"
        '
        'btmObnovit
        '
        Me.btmObnovit.Caption = "Obnoviť"
        Me.btmObnovit.Glyph = CType(resources.GetObject("btmObnovit.Glyph"), System.Drawing.Image)
        Me.btmObnovit.Id = 4
        Me.btmObnovit.LargeGlyph = CType(resources.GetObject("btmObnovit.LargeGlyph"), System.Drawing.Image)
        Me.btmObnovit.Name = "btmObnovit"
        '
        'btmZneplatnitFirmu
        '
        Me.btmZneplatnitFirmu.Caption = "Deaktivovať firmu"
        Me.btmZneplatnitFirmu.Glyph = CType(resources.GetObject("btmZneplatnitFirmu.Glyph"), System.Drawing.Image)
        Me.btmZneplatnitFirmu.Id = 5
        Me.btmZneplatnitFirmu.LargeGlyph = CType(resources.GetObject("btmZneplatnitFirmu.LargeGlyph"), System.Drawing.Image)
        Me.btmZneplatnitFirmu.Name = "btmZneplatnitFirmu"
        '
        'btmZplatnitFirmu
        '
        Me.btmZplatnitFirmu.Caption = "Aktivovať firmu"
        Me.btmZplatnitFirmu.Glyph = CType(resources.GetObject("btmZplatnitFirmu.Glyph"), System.Drawing.Image)
        Me.btmZplatnitFirmu.Id = 6
        Me.btmZplatnitFirmu.LargeGlyph = CType(resources.GetObject("btmZplatnitFirmu.LargeGlyph"), System.Drawing.Image)
        Me.btmZplatnitFirmu.Name = "btmZplatnitFirmu"
        '
        'vpDuplicitaNazov
        '
        Me.vpDuplicitaNazov.EditValue = Nothing
        Me.vpDuplicitaNazov.Location = New System.Drawing.Point(740, 20)
        Me.vpDuplicitaNazov.MenuManager = Me.BarManager1
        Me.vpDuplicitaNazov.Name = "vpDuplicitaNazov"
        Me.vpDuplicitaNazov.Properties.Caption = "Duplicita názov"
        Me.vpDuplicitaNazov.Size = New System.Drawing.Size(100, 19)
        Me.vpDuplicitaNazov.TabIndex = 10
        '
        'btnTypyFiriem
        '
        Me.btnTypyFiriem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTypyFiriem.Image = CType(resources.GetObject("btnTypyFiriem.Image"), System.Drawing.Image)
        Me.btnTypyFiriem.Location = New System.Drawing.Point(1067, 16)
        Me.btnTypyFiriem.Name = "btnTypyFiriem"
        Me.btnTypyFiriem.Size = New System.Drawing.Size(111, 23)
        ToolTipItem3.Text = "Obnoví záznamy zo servera."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnTypyFiriem.SuperTip = SuperToolTip3
        Me.btnTypyFiriem.TabIndex = 9
        Me.btnTypyFiriem.Text = "Typy firiem"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(436, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Typ firmy"
        '
        'vpTypFirmy
        '
        Me.vpTypFirmy.Location = New System.Drawing.Point(436, 19)
        Me.vpTypFirmy.MenuManager = Me.BarManager1
        Me.vpTypFirmy.Name = "vpTypFirmy"
        Me.vpTypFirmy.Properties.AllowMultiSelect = True
        Me.vpTypFirmy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpTypFirmy.Properties.DataSource = Me.TCisTypyFirmyBindingSource
        Me.vpTypFirmy.Properties.DisplayMember = "TypFirmy"
        Me.vpTypFirmy.Properties.DropDownRows = 10
        Me.vpTypFirmy.Properties.SelectAllItemVisible = False
        Me.vpTypFirmy.Properties.ValueMember = "KodTypFirmy"
        Me.vpTypFirmy.Size = New System.Drawing.Size(192, 20)
        Me.vpTypFirmy.TabIndex = 7
        '
        'TCisTypyFirmyBindingSource
        '
        Me.TCisTypyFirmyBindingSource.DataMember = "T_Cis_TypyFirmy"
        Me.TCisTypyFirmyBindingSource.DataSource = Me.SQLDataDS
        '
        'btnImportPohoda
        '
        Me.btnImportPohoda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportPohoda.Image = CType(resources.GetObject("btnImportPohoda.Image"), System.Drawing.Image)
        Me.btnImportPohoda.Location = New System.Drawing.Point(1184, 17)
        Me.btnImportPohoda.Name = "btnImportPohoda"
        Me.btnImportPohoda.Size = New System.Drawing.Size(111, 23)
        ToolTipItem4.Text = "Obnoví záznamy zo servera."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnImportPohoda.SuperTip = SuperToolTip4
        Me.btnImportPohoda.TabIndex = 6
        Me.btnImportPohoda.Text = "Import z Pohody"
        '
        'eIbaPlatne
        '
        Me.eIbaPlatne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eIbaPlatne.EditValue = True
        Me.eIbaPlatne.Location = New System.Drawing.Point(1301, 21)
        Me.eIbaPlatne.Name = "eIbaPlatne"
        Me.eIbaPlatne.Properties.Caption = "Iba aktívne"
        Me.eIbaPlatne.Size = New System.Drawing.Size(88, 19)
        ToolTipItem5.Text = "Vypne alebo zapne zobrazovanie iba aktívnych firiem."
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.eIbaPlatne.SuperTip = SuperToolTip5
        Me.eIbaPlatne.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(20, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Fulltextové vyhľadávanie"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1395, 18)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem6.Text = "Obnoví záznamy zo servera."
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.BT_obnovit.SuperTip = SuperToolTip6
        Me.BT_obnovit.TabIndex = 5
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'EC_fulltext
        '
        Me.EC_fulltext.Location = New System.Drawing.Point(18, 19)
        Me.EC_fulltext.Name = "EC_fulltext"
        Me.EC_fulltext.Size = New System.Drawing.Size(412, 20)
        ToolTipItem7.Text = "Vyhľadá zadaný text v NÁZVE FIRMY, MESTE,ULICE A ČÍSLE, IČ firmy a IČ DPH." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nájdené firmy zobrazí."
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.EC_fulltext.SuperTip = SuperToolTip7
        Me.EC_fulltext.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(634, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Počet riadkov"
        '
        'C_poc_zazn
        '
        Me.C_poc_zazn.Location = New System.Drawing.Point(634, 19)
        Me.C_poc_zazn.Name = "C_poc_zazn"
        Me.C_poc_zazn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_poc_zazn.Properties.Items.AddRange(New Object() {"500", "1 000", "5 000", "10 000", "50 000", "100 000", "1 000 000"})
        Me.C_poc_zazn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_poc_zazn.Size = New System.Drawing.Size(100, 20)
        ToolTipItem8.Text = "Zobrazí iba prvé X riadkov z celkovo nájdených firiem."
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.C_poc_zazn.SuperTip = SuperToolTip8
        Me.C_poc_zazn.TabIndex = 1
        '
        'B_zrus_filter
        '
        Me.B_zrus_filter.Image = CType(resources.GetObject("B_zrus_filter.Image"), System.Drawing.Image)
        Me.B_zrus_filter.Location = New System.Drawing.Point(952, 18)
        Me.B_zrus_filter.Name = "B_zrus_filter"
        Me.B_zrus_filter.Size = New System.Drawing.Size(24, 23)
        ToolTipItem9.Text = "Vypne všetky nastavené filtre."
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.B_zrus_filter.SuperTip = SuperToolTip9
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
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1499, 873)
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
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1479, 50)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grFirmy
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 86)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1479, 767)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1479, 36)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'SQLDataDSBindingSource
        '
        Me.SQLDataDSBindingSource.DataSource = Me.SQLDataDS
        Me.SQLDataDSBindingSource.Position = 0
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmVyberPodlaStlpca), New DevExpress.XtraBars.LinkPersistInfo(Me.btmPridatFirmu), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrazitFirmu), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazatFirmu), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZneplatnitFirmu, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZplatnitFirmu), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObnovit, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'T_Cis_TypyFirmyTableAdapter
        '
        Me.T_Cis_TypyFirmyTableAdapter.ClearBeforeFill = True
        '
        'F_FirmyZoznam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1499, 873)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_FirmyZoznam"
        Me.Text = "F_FirmyZoznam"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.grFirmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwFirmy, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.vpDuplicitaIco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDuplicitaNazov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpTypFirmy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCisTypyFirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eIbaPlatne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EC_fulltext.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_poc_zazn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents B_pridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_zobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grFirmy As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwFirmy As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RI_zakaznik As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RI_dopravca As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents CI_stop As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciVyradene As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ciKreditEUR As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ciPercKredit As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eIbaPlatne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EC_fulltext As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents C_poc_zazn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_zrus_filter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VFirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colNazovFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodPravForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUlicaCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodStat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPsc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIcDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWww As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZdrojFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytIni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btmVyberPodlaStlpca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colKodZdrojFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPoznamka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btmPridatFirmu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZmazatFirmu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZobrazitFirmu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObnovit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZneplatnitFirmu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZplatnitFirmu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colKodVymazal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVymazane As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVymazaneDna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportPohoda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colKodPohodaZalteza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodPohodaJoch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVznik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVznikText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vpTypFirmy As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents SQLDataDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCisTypyFirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Cis_TypyFirmyTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Cis_TypyFirmyTableAdapter
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTypyFirmyText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatPoslKont As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTypyFiriem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colExistSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciExistSub As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents vpDuplicitaIco As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents vpDuplicitaNazov As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colPocetRovnakeIco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPocetRovnakyNazov As DevExpress.XtraGrid.Columns.GridColumn
End Class
