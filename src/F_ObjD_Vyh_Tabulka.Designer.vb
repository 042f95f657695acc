<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_ObjD_Vyh_Tabulka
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ObjD_Vyh_Tabulka))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.B_zobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.grObjD = New DevExpress.XtraGrid.GridControl()
        Me.VObjDVyhodnotenieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwObjD = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPdoklad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatOd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatStorn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumaOper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCeny = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colFaSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZakTPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyrizeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBDodano = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolCelyNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluSDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhObjDPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrubaMarza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPrHMZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPrMJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObjVnaZALTEZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOjbDZalteza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumaVydMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHodinyOper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriemHodSadzba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiacDodFakt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumPrijemky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRokPohoda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRelTPObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ePriemHodSadzba = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.vpMesDodFa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.vpIbaDodane = New DevExpress.XtraEditors.CheckEdit()
        Me.vpAjMedziSpol = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.vpRokZapis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.vpRokDodania = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpSpolocnost = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_ObjD_VyhodnotenieTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ObjD_VyhodnotenieTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grObjD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VObjDVyhodnotenieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwObjD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCeny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ePriemHodSadzba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpMesDodFa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpIbaDodane.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpAjMedziSpol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpRokZapis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpRokDodania.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpSpolocnost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grObjD)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(435, 301, 441, 539)
        Me.LayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup3
        Me.LayoutControl1.Size = New System.Drawing.Size(1825, 965)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.B_zobrazit)
        Me.PanelControl1.Controls.Add(Me.btnTlac)
        Me.PanelControl1.Controls.Add(Me.BT_obnovit)
        Me.PanelControl1.Controls.Add(Me.btnExportXls)
        Me.PanelControl1.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 71)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1801, 38)
        Me.PanelControl1.TabIndex = 4
        '
        'B_zobrazit
        '
        Me.B_zobrazit.Image = CType(resources.GetObject("B_zobrazit.Image"), System.Drawing.Image)
        Me.B_zobrazit.Location = New System.Drawing.Point(25, 8)
        Me.B_zobrazit.Name = "B_zobrazit"
        Me.B_zobrazit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem1.Text = "Zobraziť box"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.B_zobrazit.SuperTip = SuperToolTip1
        Me.B_zobrazit.TabIndex = 1
        Me.B_zobrazit.Text = "Zobraziť"
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1637, 8)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 36
        Me.btnTlac.Text = "Tlač"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1718, 8)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem2.Text = "Obnoví záznamy zo servera."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BT_obnovit.SuperTip = SuperToolTip2
        Me.BT_obnovit.TabIndex = 5
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1606, 8)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 35
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1449, 11)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 40
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(1363, 15)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl3.TabIndex = 41
        Me.LabelControl3.Text = "Čas akt. údajov:"
        '
        'grObjD
        '
        Me.grObjD.DataSource = Me.VObjDVyhodnotenieBindingSource
        Me.grObjD.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grObjD.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grObjD.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grObjD.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grObjD.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grObjD.EmbeddedNavigator.TextStringFormat = "Riadok {0} of {1}"
        Me.grObjD.Location = New System.Drawing.Point(12, 113)
        Me.grObjD.MainView = Me.gwObjD
        Me.grObjD.Name = "grObjD"
        Me.grObjD.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciCeny})
        Me.grObjD.Size = New System.Drawing.Size(1801, 840)
        Me.grObjD.TabIndex = 2
        Me.grObjD.UseEmbeddedNavigator = True
        Me.grObjD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwObjD})
        '
        'VObjDVyhodnotenieBindingSource
        '
        Me.VObjDVyhodnotenieBindingSource.DataMember = "V_ObjD_Vyhodnotenie"
        Me.VObjDVyhodnotenieBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwObjD
        '
        Me.gwObjD.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gwObjD.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gwObjD.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gwObjD.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gwObjD.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gwObjD.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gwObjD.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gwObjD.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gwObjD.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gwObjD.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gwObjD.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gwObjD.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gwObjD.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gwObjD.Appearance.FixedLine.Options.UseBackColor = True
        Me.gwObjD.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwObjD.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.GroupButton.Options.UseBackColor = True
        Me.gwObjD.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gwObjD.Appearance.GroupButton.Options.UseForeColor = True
        Me.gwObjD.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwObjD.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gwObjD.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gwObjD.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gwObjD.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gwObjD.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gwObjD.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwObjD.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwObjD.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gwObjD.Appearance.Preview.Options.UseFont = True
        Me.gwObjD.Appearance.Row.Options.UseTextOptions = True
        Me.gwObjD.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwObjD.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwObjD.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gwObjD.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gwObjD.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPdoklad, Me.colDatum, Me.colCislo, Me.colDatOd, Me.colDatDo, Me.colFirma, Me.colSText, Me.colCisloZak, Me.colDatStorn, Me.colSumaOper, Me.colFaSpoluBezDPH, Me.colCisloZakTPV, Me.colTypObj, Me.colVyrizeno, Me.colDatDod, Me.colBDodano, Me.colRok, Me.colMesiac, Me.colSpol, Me.colSpolCelyNazov, Me.colSpoluSDph, Me.colSpoluDph, Me.colSpoluBezDPH, Me.colDruhObjDPopis, Me.colDruhPopis, Me.colHrubaMarza, Me.colDruhObj, Me.colVPrHMZ, Me.colVPrMJ, Me.colKodObj, Me.colObjVnaZALTEZA, Me.colOjbDZalteza, Me.colSumaVydMat, Me.colHodinyOper, Me.colPriemHodSadzba, Me.colMesiacDodFakt, Me.colSumPrijemky, Me.colRokPohoda, Me.colRelTPObj})
        Me.gwObjD.GridControl = Me.grObjD
        Me.gwObjD.GroupPanelText = "Potiahnite stĺpec na toto miesto a vytvorte tak skupinu podľa tohoto stĺpca."
        Me.gwObjD.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumaOper", Me.colSumaOper, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "HrubaMarza", Me.colHrubaMarza, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumaOper", Me.colSumaOper, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FaSpoluBezDPH", Me.colFaSpoluBezDPH, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "PriemHodSadzba", Me.colPriemHodSadzba, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumaVydMat", Me.colSumaVydMat, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "HodinyOper", Me.colHodinyOper, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPrHMZ", Me.colVPrHMZ, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPrMJ", Me.colVPrMJ, "{0:n2}")})
        Me.gwObjD.Name = "gwObjD"
        Me.gwObjD.OptionsBehavior.AutoPopulateColumns = False
        Me.gwObjD.OptionsBehavior.Editable = False
        Me.gwObjD.OptionsDetail.EnableMasterViewMode = False
        Me.gwObjD.OptionsDetail.ShowDetailTabs = False
        Me.gwObjD.OptionsSelection.MultiSelect = True
        Me.gwObjD.OptionsView.ColumnAutoWidth = False
        Me.gwObjD.OptionsView.EnableAppearanceEvenRow = True
        Me.gwObjD.OptionsView.EnableAppearanceOddRow = True
        Me.gwObjD.OptionsView.ShowAutoFilterRow = True
        Me.gwObjD.OptionsView.ShowDetailButtons = False
        Me.gwObjD.OptionsView.ShowFooter = True
        Me.gwObjD.PaintStyleName = "Skin"
        '
        'colPdoklad
        '
        Me.colPdoklad.AppearanceCell.Options.UseTextOptions = True
        Me.colPdoklad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPdoklad.Caption = "Doklad"
        Me.colPdoklad.FieldName = "Pdoklad"
        Me.colPdoklad.Name = "colPdoklad"
        Me.colPdoklad.Visible = True
        Me.colPdoklad.VisibleIndex = 2
        Me.colPdoklad.Width = 128
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        Me.colCislo.Visible = True
        Me.colCislo.VisibleIndex = 0
        Me.colCislo.Width = 81
        '
        'colDatOd
        '
        Me.colDatOd.Caption = "Od"
        Me.colDatOd.FieldName = "DatOd"
        Me.colDatOd.Name = "colDatOd"
        Me.colDatOd.Visible = True
        Me.colDatOd.VisibleIndex = 6
        Me.colDatOd.Width = 81
        '
        'colDatDo
        '
        Me.colDatDo.Caption = "Do"
        Me.colDatDo.FieldName = "DatDo"
        Me.colDatDo.Name = "colDatDo"
        Me.colDatDo.Visible = True
        Me.colDatDo.VisibleIndex = 7
        Me.colDatDo.Width = 81
        '
        'colFirma
        '
        Me.colFirma.AppearanceCell.Options.UseTextOptions = True
        Me.colFirma.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colFirma.Caption = "Firma"
        Me.colFirma.FieldName = "Firma"
        Me.colFirma.Name = "colFirma"
        Me.colFirma.Visible = True
        Me.colFirma.VisibleIndex = 5
        Me.colFirma.Width = 211
        '
        'colSText
        '
        Me.colSText.AppearanceCell.Options.UseTextOptions = True
        Me.colSText.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSText.Caption = "Text"
        Me.colSText.FieldName = "SText"
        Me.colSText.Name = "colSText"
        Me.colSText.Visible = True
        Me.colSText.VisibleIndex = 10
        Me.colSText.Width = 143
        '
        'colCisloZak
        '
        Me.colCisloZak.Caption = "Zákazka"
        Me.colCisloZak.FieldName = "CisloZak"
        Me.colCisloZak.Name = "colCisloZak"
        Me.colCisloZak.Visible = True
        Me.colCisloZak.VisibleIndex = 3
        Me.colCisloZak.Width = 83
        '
        'colDatStorn
        '
        Me.colDatStorn.Caption = "Dát. storno"
        Me.colDatStorn.FieldName = "DatStorn"
        Me.colDatStorn.Name = "colDatStorn"
        Me.colDatStorn.Width = 79
        '
        'colSumaOper
        '
        Me.colSumaOper.Caption = "Výkony T [Eur]"
        Me.colSumaOper.ColumnEdit = Me.ciCeny
        Me.colSumaOper.FieldName = "SumaOper"
        Me.colSumaOper.Name = "colSumaOper"
        Me.colSumaOper.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumaOper", "{0:n2}")})
        Me.colSumaOper.ToolTip = "Suma práce v EUR, je získavaná z TPV 2000 a je to súčet výkonov , kt. boli odvedené" & _
    " na túto objednávku."
        Me.colSumaOper.Visible = True
        Me.colSumaOper.VisibleIndex = 11
        Me.colSumaOper.Width = 109
        '
        'ciCeny
        '
        Me.ciCeny.AutoHeight = False
        Me.ciCeny.DisplayFormat.FormatString = "n2"
        Me.ciCeny.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCeny.EditFormat.FormatString = "n2"
        Me.ciCeny.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciCeny.Name = "ciCeny"
        '
        'colFaSpoluBezDPH
        '
        Me.colFaSpoluBezDPH.Caption = "Suma Fa bez DPH [EUR]"
        Me.colFaSpoluBezDPH.ColumnEdit = Me.ciCeny
        Me.colFaSpoluBezDPH.FieldName = "FaSpoluBezDPH"
        Me.colFaSpoluBezDPH.Name = "colFaSpoluBezDPH"
        Me.colFaSpoluBezDPH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FaSpoluBezDPH", "{0:n2}")})
        Me.colFaSpoluBezDPH.Visible = True
        Me.colFaSpoluBezDPH.VisibleIndex = 13
        Me.colFaSpoluBezDPH.Width = 130
        '
        'colCisloZakTPV
        '
        Me.colCisloZakTPV.Caption = "Zákazka v TPV"
        Me.colCisloZakTPV.FieldName = "CisloZakTPV"
        Me.colCisloZakTPV.Name = "colCisloZakTPV"
        Me.colCisloZakTPV.Visible = True
        Me.colCisloZakTPV.VisibleIndex = 4
        Me.colCisloZakTPV.Width = 86
        '
        'colTypObj
        '
        Me.colTypObj.Caption = "Typ ObjD"
        Me.colTypObj.FieldName = "TypObj"
        Me.colTypObj.Name = "colTypObj"
        '
        'colVyrizeno
        '
        Me.colVyrizeno.Caption = "Vybav."
        Me.colVyrizeno.FieldName = "Vyrizeno"
        Me.colVyrizeno.Name = "colVyrizeno"
        Me.colVyrizeno.Visible = True
        Me.colVyrizeno.VisibleIndex = 17
        '
        'colDatDod
        '
        Me.colDatDod.Caption = "Dát. dod."
        Me.colDatDod.FieldName = "DatDodFakt"
        Me.colDatDod.Name = "colDatDod"
        Me.colDatDod.Visible = True
        Me.colDatDod.VisibleIndex = 18
        '
        'colBDodano
        '
        Me.colBDodano.Caption = "Dod."
        Me.colBDodano.FieldName = "BDodano"
        Me.colBDodano.Name = "colBDodano"
        Me.colBDodano.Visible = True
        Me.colBDodano.VisibleIndex = 19
        '
        'colRok
        '
        Me.colRok.Caption = "Rok"
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        '
        'colMesiac
        '
        Me.colMesiac.Caption = "Mesiac"
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        '
        'colSpol
        '
        Me.colSpol.Caption = "Kod Spol."
        Me.colSpol.FieldName = "Spol"
        Me.colSpol.Name = "colSpol"
        '
        'colSpolCelyNazov
        '
        Me.colSpolCelyNazov.Caption = "Spoločnosť"
        Me.colSpolCelyNazov.FieldName = "SpolCelyNazov"
        Me.colSpolCelyNazov.Name = "colSpolCelyNazov"
        Me.colSpolCelyNazov.Visible = True
        Me.colSpolCelyNazov.VisibleIndex = 20
        Me.colSpolCelyNazov.Width = 91
        '
        'colSpoluSDph
        '
        Me.colSpoluSDph.Caption = "Spolu s DPH"
        Me.colSpoluSDph.ColumnEdit = Me.ciCeny
        Me.colSpoluSDph.FieldName = "SpoluSDph"
        Me.colSpoluSDph.Name = "colSpoluSDph"
        Me.colSpoluSDph.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluSDph", "{0:n2}")})
        Me.colSpoluSDph.Visible = True
        Me.colSpoluSDph.VisibleIndex = 9
        Me.colSpoluSDph.Width = 85
        '
        'colSpoluDph
        '
        Me.colSpoluDph.Caption = "DPH"
        Me.colSpoluDph.ColumnEdit = Me.ciCeny
        Me.colSpoluDph.FieldName = "SpoluDph"
        Me.colSpoluDph.Name = "colSpoluDph"
        Me.colSpoluDph.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluDph", "{0:n2}")})
        '
        'colSpoluBezDPH
        '
        Me.colSpoluBezDPH.Caption = "Spolu bez DPH"
        Me.colSpoluBezDPH.ColumnEdit = Me.ciCeny
        Me.colSpoluBezDPH.FieldName = "SpoluBezDPH"
        Me.colSpoluBezDPH.Name = "colSpoluBezDPH"
        Me.colSpoluBezDPH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", "{0:n2}")})
        Me.colSpoluBezDPH.Visible = True
        Me.colSpoluBezDPH.VisibleIndex = 8
        Me.colSpoluBezDPH.Width = 96
        '
        'colDruhObjDPopis
        '
        Me.colDruhObjDPopis.Caption = "Druh ObjD"
        Me.colDruhObjDPopis.FieldName = "DruhObjDPopis"
        Me.colDruhObjDPopis.Name = "colDruhObjDPopis"
        '
        'colDruhPopis
        '
        Me.colDruhPopis.Caption = "Druh"
        Me.colDruhPopis.FieldName = "DruhPopis"
        Me.colDruhPopis.Name = "colDruhPopis"
        Me.colDruhPopis.Visible = True
        Me.colDruhPopis.VisibleIndex = 1
        Me.colDruhPopis.Width = 102
        '
        'colHrubaMarza
        '
        Me.colHrubaMarza.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colHrubaMarza.AppearanceCell.Options.UseFont = True
        Me.colHrubaMarza.Caption = "Hrubá marža [Eur]"
        Me.colHrubaMarza.ColumnEdit = Me.ciCeny
        Me.colHrubaMarza.FieldName = "HrubaMarza"
        Me.colHrubaMarza.Name = "colHrubaMarza"
        Me.colHrubaMarza.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "HrubaMarza", "{0:n2}")})
        Me.colHrubaMarza.Visible = True
        Me.colHrubaMarza.VisibleIndex = 14
        Me.colHrubaMarza.Width = 91
        '
        'colDruhObj
        '
        Me.colDruhObj.FieldName = "DruhObj"
        Me.colDruhObj.Name = "colDruhObj"
        Me.colDruhObj.Width = 110
        '
        'colVPrHMZ
        '
        Me.colVPrHMZ.Caption = "Sum mat. P [Eur]"
        Me.colVPrHMZ.ColumnEdit = Me.ciCeny
        Me.colVPrHMZ.FieldName = "VPrHMZ"
        Me.colVPrHMZ.Name = "colVPrHMZ"
        Me.colVPrHMZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPrHMZ", "{0:n2}")})
        Me.colVPrHMZ.ToolTip = resources.GetString("colVPrHMZ.ToolTip")
        Me.colVPrHMZ.Width = 108
        '
        'colVPrMJ
        '
        Me.colVPrMJ.Caption = "Výkony P [Eur]"
        Me.colVPrMJ.ColumnEdit = Me.ciCeny
        Me.colVPrMJ.FieldName = "VPrMJ"
        Me.colVPrMJ.Name = "colVPrMJ"
        Me.colVPrMJ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPrMJ", "{0:n2}")})
        Me.colVPrMJ.ToolTip = "Suma práce v EUR, je načítaná z Pohody, kde je ručne zapisovaná. Toto majú iba obj" & _
    "ednávky ZALTEZA. Do objednávom Bravelix sa načítavajú z pridruženej objednávky ZALTEZA."
        Me.colVPrMJ.Width = 111
        '
        'colKodObj
        '
        Me.colKodObj.Caption = "Kód ObjD"
        Me.colKodObj.FieldName = "KodObj"
        Me.colKodObj.Name = "colKodObj"
        '
        'colObjVnaZALTEZA
        '
        Me.colObjVnaZALTEZA.Caption = "Vyšlá obj. na ZALTEZA"
        Me.colObjVnaZALTEZA.FieldName = "ObjVnaZALTEZA"
        Me.colObjVnaZALTEZA.Name = "colObjVnaZALTEZA"
        Me.colObjVnaZALTEZA.Visible = True
        Me.colObjVnaZALTEZA.VisibleIndex = 21
        '
        'colOjbDZalteza
        '
        Me.colOjbDZalteza.Caption = "Došlá obj. v ZALTEZA"
        Me.colOjbDZalteza.FieldName = "OjbDZalteza"
        Me.colOjbDZalteza.Name = "colOjbDZalteza"
        Me.colOjbDZalteza.Visible = True
        Me.colOjbDZalteza.VisibleIndex = 22
        '
        'colSumaVydMat
        '
        Me.colSumaVydMat.Caption = "Vyd. mat. T [Eur]"
        Me.colSumaVydMat.ColumnEdit = Me.ciCeny
        Me.colSumaVydMat.FieldName = "SumaVydMat"
        Me.colSumaVydMat.Name = "colSumaVydMat"
        Me.colSumaVydMat.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumaVydMat", "{0:n2}")})
        Me.colSumaVydMat.ToolTip = "Suma vydaného materiálu v EUR, je získaná z TPV2000,"
        Me.colSumaVydMat.Width = 99
        '
        'colHodinyOper
        '
        Me.colHodinyOper.Caption = "Suma hodín [hod.]"
        Me.colHodinyOper.ColumnEdit = Me.ciCeny
        Me.colHodinyOper.FieldName = "HodinyOper"
        Me.colHodinyOper.Name = "colHodinyOper"
        Me.colHodinyOper.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "HodinyOper", "{0:n2}")})
        Me.colHodinyOper.ToolTip = "Suma hodín spolu, z TPV 2000"
        Me.colHodinyOper.Visible = True
        Me.colHodinyOper.VisibleIndex = 15
        Me.colHodinyOper.Width = 108
        '
        'colPriemHodSadzba
        '
        Me.colPriemHodSadzba.Caption = "Priem. hod. sadzba T [Eur]"
        Me.colPriemHodSadzba.ColumnEdit = Me.ciCeny
        Me.colPriemHodSadzba.FieldName = "PriemHodSadzba"
        Me.colPriemHodSadzba.Name = "colPriemHodSadzba"
        Me.colPriemHodSadzba.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "PriemHodSadzba", "{0:n2}")})
        Me.colPriemHodSadzba.ToolTip = "Suma všetkých výkonov / suma všetkých hodín k objednávke"
        Me.colPriemHodSadzba.Visible = True
        Me.colPriemHodSadzba.VisibleIndex = 16
        Me.colPriemHodSadzba.Width = 108
        '
        'colMesiacDodFakt
        '
        Me.colMesiacDodFakt.Caption = "Mes. dod. Fakt."
        Me.colMesiacDodFakt.FieldName = "MesiacDodFakt"
        Me.colMesiacDodFakt.Name = "colMesiacDodFakt"
        Me.colMesiacDodFakt.ToolTip = "Mesiac dodania, podľa poslednej FA v Pohode."
        Me.colMesiacDodFakt.Visible = True
        Me.colMesiacDodFakt.VisibleIndex = 23
        '
        'colSumPrijemky
        '
        Me.colSumPrijemky.Caption = "Mat. príjem [Eur]"
        Me.colSumPrijemky.ColumnEdit = Me.ciCeny
        Me.colSumPrijemky.FieldName = "SumPrijemky"
        Me.colSumPrijemky.Name = "colSumPrijemky"
        Me.colSumPrijemky.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumPrijemky", "{0:n2}")})
        Me.colSumPrijemky.ToolTip = "Suma príjemok prijatých na túto objednávku získané z Pohody."
        Me.colSumPrijemky.Visible = True
        Me.colSumPrijemky.VisibleIndex = 12
        Me.colSumPrijemky.Width = 109
        '
        'colRokPohoda
        '
        Me.colRokPohoda.FieldName = "RokPohoda"
        Me.colRokPohoda.Name = "colRokPohoda"
        Me.colRokPohoda.Visible = True
        Me.colRokPohoda.VisibleIndex = 24
        '
        'colRelTPObj
        '
        Me.colRelTPObj.FieldName = "RelTPObj"
        Me.colRelTPObj.Name = "colRelTPObj"
        Me.colRelTPObj.Visible = True
        Me.colRelTPObj.VisibleIndex = 25
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ePriemHodSadzba)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.vpMesDodFa)
        Me.PanelControl2.Controls.Add(Me.vpIbaDodane)
        Me.PanelControl2.Controls.Add(Me.vpAjMedziSpol)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.vpRokZapis)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.vpRokDodania)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.vpSpolocnost)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1801, 55)
        Me.PanelControl2.TabIndex = 0
        '
        'ePriemHodSadzba
        '
        Me.ePriemHodSadzba.Location = New System.Drawing.Point(810, 22)
        Me.ePriemHodSadzba.Name = "ePriemHodSadzba"
        Me.ePriemHodSadzba.Size = New System.Drawing.Size(100, 20)
        Me.ePriemHodSadzba.TabIndex = 54
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(322, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl5.TabIndex = 53
        Me.LabelControl5.Text = "Mesiac dodania"
        '
        'vpMesDodFa
        '
        Me.vpMesDodFa.Location = New System.Drawing.Point(322, 25)
        Me.vpMesDodFa.Name = "vpMesDodFa"
        Me.vpMesDodFa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpMesDodFa.Properties.DropDownRows = 12
        Me.vpMesDodFa.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.vpMesDodFa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.vpMesDodFa.Size = New System.Drawing.Size(100, 20)
        Me.vpMesDodFa.TabIndex = 52
        '
        'vpIbaDodane
        '
        Me.vpIbaDodane.EditValue = True
        Me.vpIbaDodane.Location = New System.Drawing.Point(539, 24)
        Me.vpIbaDodane.Name = "vpIbaDodane"
        Me.vpIbaDodane.Properties.Caption = "iba dodané"
        Me.vpIbaDodane.Size = New System.Drawing.Size(75, 19)
        Me.vpIbaDodane.TabIndex = 51
        '
        'vpAjMedziSpol
        '
        Me.vpAjMedziSpol.Location = New System.Drawing.Point(620, 23)
        Me.vpAjMedziSpol.Name = "vpAjMedziSpol"
        Me.vpAjMedziSpol.Properties.Caption = "aj medzi spoločnosťami"
        Me.vpAjMedziSpol.Size = New System.Drawing.Size(184, 19)
        Me.vpAjMedziSpol.TabIndex = 50
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(428, 8)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl4.TabIndex = 49
        Me.LabelControl4.Text = "Rok zápisu"
        '
        'vpRokZapis
        '
        Me.vpRokZapis.Location = New System.Drawing.Point(428, 24)
        Me.vpRokZapis.Name = "vpRokZapis"
        Me.vpRokZapis.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpRokZapis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpRokZapis.Size = New System.Drawing.Size(105, 20)
        Me.vpRokZapis.TabIndex = 48
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(211, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl2.TabIndex = 47
        Me.LabelControl2.Text = "Rok dodania"
        '
        'vpRokDodania
        '
        Me.vpRokDodania.Location = New System.Drawing.Point(211, 25)
        Me.vpRokDodania.Name = "vpRokDodania"
        Me.vpRokDodania.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpRokDodania.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpRokDodania.Size = New System.Drawing.Size(105, 20)
        Me.vpRokDodania.TabIndex = 46
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(25, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl1.TabIndex = 45
        Me.LabelControl1.Text = "Spoločnosť"
        '
        'vpSpolocnost
        '
        Me.vpSpolocnost.Location = New System.Drawing.Point(25, 26)
        Me.vpSpolocnost.Name = "vpSpolocnost"
        Me.vpSpolocnost.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpSpolocnost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpSpolocnost.Properties.NullText = ""
        Me.vpSpolocnost.Size = New System.Drawing.Size(180, 20)
        Me.vpSpolocnost.TabIndex = 44
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem2})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1825, 965)
        Me.LayoutControlGroup3.Text = "Root"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl2
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 59)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 59)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1805, 59)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grObjD
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 101)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1805, 844)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 59)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 42)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(203, 42)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1805, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'V_ObjD_VyhodnotenieTableAdapter
        '
        Me.V_ObjD_VyhodnotenieTableAdapter.ClearBeforeFill = True
        '
        'F_ObjD_Vyh_Tabulka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1825, 965)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_ObjD_Vyh_Tabulka"
        Me.Text = "F_ObjD_Vyh_Tabulka"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grObjD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VObjDVyhodnotenieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwObjD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCeny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ePriemHodSadzba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpMesDodFa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpIbaDodane.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpAjMedziSpol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpRokZapis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpRokDodania.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpSpolocnost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grObjD As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwObjD As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VObjDVyhodnotenieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ObjD_VyhodnotenieTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ObjD_VyhodnotenieTableAdapter
    Friend WithEvents colPdoklad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatOd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZak As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatStorn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSumaOper As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFaSpoluBezDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCisloZakTPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyrizeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBDodano As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolCelyNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluSDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluBezDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhObjDPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciCeny As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colHrubaMarza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPrHMZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPrMJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpSpolocnost As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpRokDodania As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpRokZapis As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents B_zobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colKodObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObjVnaZALTEZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOjbDZalteza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vpAjMedziSpol As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colSumaVydMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHodinyOper As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriemHodSadzba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vpIbaDodane As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colMesiacDodFakt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpMesDodFa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colSumPrijemky As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ePriemHodSadzba As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colRokPohoda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRelTPObj As DevExpress.XtraGrid.Columns.GridColumn
End Class
