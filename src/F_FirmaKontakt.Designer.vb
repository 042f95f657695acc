Partial Class F_FirmaKontakt
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BT_storno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_Firmy_KontaktyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Firmy_KontaktyTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Firmy_KontaktyTableAdapter
    Friend WithEvents TableAdapterManager As ObdeBex.SQLDataDSTableAdapters.TableAdapterManager
    Friend WithEvents KodVytGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents KodVytGridLookUpEditView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DatVytTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodOsobyGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents KodOsobyGridLookUpEditView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MiestoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DatumDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents KodTypKontLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PopisPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PopisRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents PopisToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents cbPopisFont As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cbPopisVelkost As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnPopisBold As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPopisItalic As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPopisUnderline As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPopisColor As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPopisBullets As System.Windows.Forms.ToolStripButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KodFirmyTextEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents eKodFirmy As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gwKodFirmy As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PripominatCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CasKontaktuTimeEdit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents PredstihComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents KontaktKtoGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents KontaktKtoGridLookUpEditView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents UkonceneCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl()
        Me.eKodFirmy = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gwKodFirmy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.KodOsobyGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.KodOsobyGridLookUpEditView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.KodTypKontLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DatumDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CasKontaktuTimeEdit = New DevExpress.XtraEditors.TimeEdit()
        Me.MiestoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PopisPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PopisToolStrip = New System.Windows.Forms.ToolStrip()
        Me.cbPopisFont = New System.Windows.Forms.ToolStripComboBox()
        Me.cbPopisVelkost = New System.Windows.Forms.ToolStripComboBox()
        Me.btnPopisBold = New System.Windows.Forms.ToolStripButton()
        Me.btnPopisItalic = New System.Windows.Forms.ToolStripButton()
        Me.btnPopisUnderline = New System.Windows.Forms.ToolStripButton()
        Me.btnPopisColor = New System.Windows.Forms.ToolStripButton()
        Me.btnPopisBullets = New System.Windows.Forms.ToolStripButton()
        Me.PopisRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.PripominatCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PredstihComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.KontaktKtoGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.KontaktKtoGridLookUpEditView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.UkonceneCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.KodVytGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.KodVytGridLookUpEditView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DatVytTextEdit = New DevExpress.XtraEditors.TextEdit()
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
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.T_Firmy_KontaktyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VSuboryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Firmy_KontaktyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Firmy_KontaktyTableAdapter()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eKodFirmy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwKodFirmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodOsobyGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodOsobyGridLookUpEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodTypKontLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CasKontaktuTimeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopisPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PripominatCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PredstihComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaktKtoGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaktKtoGridLookUpEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UkonceneCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodVytGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodVytGridLookUpEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatVytTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Firmy_KontaktyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 600)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(754, 572)
        Me.XtraTabPage1.Text = "Kontakt"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl6)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(754, 572)
        Me.XtraTabPage2.Text = "Súbory"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.eKodFirmy)
        Me.LayoutControl1.Controls.Add(Me.KodOsobyGridLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.KodTypKontLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.DatumDateEdit)
        Me.LayoutControl1.Controls.Add(Me.CasKontaktuTimeEdit)
        Me.LayoutControl1.Controls.Add(Me.MiestoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PopisPanel)
        Me.LayoutControl1.Controls.Add(Me.PripominatCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.PredstihComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.KontaktKtoGridLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.UkonceneCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.KodVytGridLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.DatVytTextEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(754, 572)
        Me.LayoutControl1.TabIndex = 0
        '
        'eKodFirmy
        '
        Me.eKodFirmy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "KodFirmy", True))
        Me.eKodFirmy.Location = New System.Drawing.Point(125, 30)
        Me.eKodFirmy.Name = "eKodFirmy"
        Me.eKodFirmy.Properties.NullText = ""
        Me.eKodFirmy.Properties.View = Me.gwKodFirmy
        Me.eKodFirmy.Size = New System.Drawing.Size(380, 20)
        Me.eKodFirmy.StyleController = Me.LayoutControl1
        Me.eKodFirmy.TabIndex = 0
        '
        'KodOsobyGridLookUpEdit
        '
        Me.KodOsobyGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "KodOsoby", True))
        Me.KodOsobyGridLookUpEdit.Location = New System.Drawing.Point(125, 56)
        Me.KodOsobyGridLookUpEdit.Name = "KodOsobyGridLookUpEdit"
        Me.KodOsobyGridLookUpEdit.Properties.NullText = ""
        Me.KodOsobyGridLookUpEdit.Properties.View = Me.KodOsobyGridLookUpEditView
        Me.KodOsobyGridLookUpEdit.Size = New System.Drawing.Size(380, 20)
        Me.KodOsobyGridLookUpEdit.StyleController = Me.LayoutControl1
        Me.KodOsobyGridLookUpEdit.TabIndex = 1
        '
        'KodTypKontLookUpEdit
        '
        Me.KodTypKontLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "KodTypKont", True))
        Me.KodTypKontLookUpEdit.Location = New System.Drawing.Point(125, 82)
        Me.KodTypKontLookUpEdit.Name = "KodTypKontLookUpEdit"
        Me.KodTypKontLookUpEdit.Properties.NullText = ""
        Me.KodTypKontLookUpEdit.Size = New System.Drawing.Size(380, 20)
        Me.KodTypKontLookUpEdit.StyleController = Me.LayoutControl1
        Me.KodTypKontLookUpEdit.TabIndex = 2
        '
        'DatumDateEdit
        '
        Me.DatumDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "Datum", True))
        Me.DatumDateEdit.Location = New System.Drawing.Point(125, 108)
        Me.DatumDateEdit.Name = "DatumDateEdit"
        Me.DatumDateEdit.Size = New System.Drawing.Size(150, 20)
        Me.DatumDateEdit.StyleController = Me.LayoutControl1
        Me.DatumDateEdit.TabIndex = 3
        '
        'CasKontaktuTimeEdit
        '
        Me.CasKontaktuTimeEdit.Location = New System.Drawing.Point(380, 108)
        Me.CasKontaktuTimeEdit.Name = "CasKontaktuTimeEdit"
        Me.CasKontaktuTimeEdit.Size = New System.Drawing.Size(125, 20)
        Me.CasKontaktuTimeEdit.StyleController = Me.LayoutControl1
        Me.CasKontaktuTimeEdit.TabIndex = 4
        '
        'MiestoTextEdit
        '
        Me.MiestoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "Miesto", True))
        Me.MiestoTextEdit.Location = New System.Drawing.Point(125, 134)
        Me.MiestoTextEdit.Name = "MiestoTextEdit"
        Me.MiestoTextEdit.Size = New System.Drawing.Size(380, 20)
        Me.MiestoTextEdit.StyleController = Me.LayoutControl1
        Me.MiestoTextEdit.TabIndex = 5
        '
        'PopisPanel
        '
        Me.PopisPanel.Controls.Add(Me.PopisRichTextBox)
        Me.PopisPanel.Controls.Add(Me.PopisToolStrip)
        Me.PopisPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopisPanel.Location = New System.Drawing.Point(125, 160)
        Me.PopisPanel.Name = "PopisPanel"
        Me.PopisPanel.Size = New System.Drawing.Size(600, 220)
        Me.PopisPanel.TabIndex = 6
        '
        'PopisToolStrip
        '
        Me.PopisToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbPopisFont, Me.cbPopisVelkost, Me.btnPopisBold, Me.btnPopisItalic, Me.btnPopisUnderline, Me.btnPopisColor, Me.btnPopisBullets})
        Me.PopisToolStrip.Name = "PopisToolStrip"
        Me.PopisToolStrip.TabIndex = 0
        '
        'cbPopisFont
        '
        Me.cbPopisFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPopisFont.Name = "cbPopisFont"
        Me.cbPopisFont.Size = New System.Drawing.Size(160, 25)
        '
        'cbPopisVelkost
        '
        Me.cbPopisVelkost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPopisVelkost.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24"})
        Me.cbPopisVelkost.Name = "cbPopisVelkost"
        Me.cbPopisVelkost.Size = New System.Drawing.Size(50, 25)
        '
        'btnPopisBold
        '
        Me.btnPopisBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPopisBold.Name = "btnPopisBold"
        Me.btnPopisBold.Text = "B"
        Me.btnPopisBold.ToolTipText = "Tučné"
        '
        'btnPopisItalic
        '
        Me.btnPopisItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPopisItalic.Name = "btnPopisItalic"
        Me.btnPopisItalic.Text = "I"
        Me.btnPopisItalic.ToolTipText = "Kurzíva"
        '
        'btnPopisUnderline
        '
        Me.btnPopisUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPopisUnderline.Name = "btnPopisUnderline"
        Me.btnPopisUnderline.Text = "U"
        Me.btnPopisUnderline.ToolTipText = "Podčiarknuté"
        '
        'btnPopisColor
        '
        Me.btnPopisColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPopisColor.Name = "btnPopisColor"
        Me.btnPopisColor.Text = "Farba"
        Me.btnPopisColor.ToolTipText = "Farba písma"
        '
        'btnPopisBullets
        '
        Me.btnPopisBullets.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPopisBullets.Name = "btnPopisBullets"
        Me.btnPopisBullets.Text = "•"
        Me.btnPopisBullets.ToolTipText = "Odrážky"
        '
        'PopisRichTextBox
        '
        Me.PopisRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PopisRichTextBox.Name = "PopisRichTextBox"
        Me.PopisRichTextBox.TabIndex = 1
        Me.PopisRichTextBox.Text = ""
        '
        'PripominatCheckEdit
        '
        Me.PripominatCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "Pripominat", True))
        Me.PripominatCheckEdit.Location = New System.Drawing.Point(125, 430)
        Me.PripominatCheckEdit.Name = "PripominatCheckEdit"
        Me.PripominatCheckEdit.Properties.Caption = "Pripomínať"
        Me.PripominatCheckEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PripominatCheckEdit.Size = New System.Drawing.Size(120, 19)
        Me.PripominatCheckEdit.StyleController = Me.LayoutControl1
        Me.PripominatCheckEdit.TabIndex = 7
        '
        'PredstihComboBoxEdit
        '
        Me.PredstihComboBoxEdit.Location = New System.Drawing.Point(380, 430)
        Me.PredstihComboBoxEdit.Name = "PredstihComboBoxEdit"
        Me.PredstihComboBoxEdit.Properties.Items.AddRange(New Object() {"1 hodinu vopred", "2 hodiny vopred", "4 hodiny vopred", "1 deň vopred"})
        Me.PredstihComboBoxEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.PredstihComboBoxEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PredstihComboBoxEdit.Size = New System.Drawing.Size(125, 20)
        Me.PredstihComboBoxEdit.StyleController = Me.LayoutControl1
        Me.PredstihComboBoxEdit.TabIndex = 8
        '
        'KontaktKtoGridLookUpEdit
        '
        Me.KontaktKtoGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "KontaktKto", True))
        Me.KontaktKtoGridLookUpEdit.Location = New System.Drawing.Point(125, 456)
        Me.KontaktKtoGridLookUpEdit.Name = "KontaktKtoGridLookUpEdit"
        Me.KontaktKtoGridLookUpEdit.Properties.NullText = ""
        Me.KontaktKtoGridLookUpEdit.Properties.View = Me.KontaktKtoGridLookUpEditView
        Me.KontaktKtoGridLookUpEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KontaktKtoGridLookUpEdit.Size = New System.Drawing.Size(380, 20)
        Me.KontaktKtoGridLookUpEdit.StyleController = Me.LayoutControl1
        Me.KontaktKtoGridLookUpEdit.TabIndex = 9
        '
        'UkonceneCheckEdit
        '
        Me.UkonceneCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "Ukoncene", True))
        Me.UkonceneCheckEdit.Location = New System.Drawing.Point(125, 482)
        Me.UkonceneCheckEdit.Name = "UkonceneCheckEdit"
        Me.UkonceneCheckEdit.Properties.Caption = "Ukončené"
        Me.UkonceneCheckEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UkonceneCheckEdit.Size = New System.Drawing.Size(120, 19)
        Me.UkonceneCheckEdit.StyleController = Me.LayoutControl1
        Me.UkonceneCheckEdit.TabIndex = 10
        '
        'KodVytGridLookUpEdit
        '
        Me.KodVytGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "KodVyt", True))
        Me.KodVytGridLookUpEdit.Location = New System.Drawing.Point(125, 508)
        Me.KodVytGridLookUpEdit.Name = "KodVytGridLookUpEdit"
        Me.KodVytGridLookUpEdit.Properties.NullText = ""
        Me.KodVytGridLookUpEdit.Properties.View = Me.KodVytGridLookUpEditView
        Me.KodVytGridLookUpEdit.Properties.ReadOnly = True
        Me.KodVytGridLookUpEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KodVytGridLookUpEdit.Size = New System.Drawing.Size(200, 20)
        Me.KodVytGridLookUpEdit.StyleController = Me.LayoutControl1
        Me.KodVytGridLookUpEdit.TabIndex = 11
        '
        'DatVytTextEdit
        '
        Me.DatVytTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Firmy_KontaktyBindingSource, "DatVyt", True))
        Me.DatVytTextEdit.Location = New System.Drawing.Point(445, 508)
        Me.DatVytTextEdit.Name = "DatVytTextEdit"
        Me.DatVytTextEdit.Properties.ReadOnly = True
        Me.DatVytTextEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DatVytTextEdit.Size = New System.Drawing.Size(160, 20)
        Me.DatVytTextEdit.StyleController = Me.LayoutControl1
        Me.DatVytTextEdit.TabIndex = 12
        '
        'gwKodFirmy
        '
        Me.gwKodFirmy.Name = "gwKodFirmy"
        Me.gwKodFirmy.OptionsView.ShowGroupPanel = False
        '
        'KodOsobyGridLookUpEditView
        '
        Me.KodOsobyGridLookUpEditView.Name = "KodOsobyGridLookUpEditView"
        Me.KodOsobyGridLookUpEditView.OptionsView.ShowGroupPanel = False
        '
        'KontaktKtoGridLookUpEditView
        '
        Me.KontaktKtoGridLookUpEditView.Name = "KontaktKtoGridLookUpEditView"
        Me.KontaktKtoGridLookUpEditView.OptionsView.ShowGroupPanel = False
        '
        'KodVytGridLookUpEditView
        '
        Me.KodVytGridLookUpEditView.Name = "KodVytGridLookUpEditView"
        Me.KodVytGridLookUpEditView.OptionsView.ShowGroupPanel = False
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
        Me.LayoutControl6.Size = New System.Drawing.Size(754, 572)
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
        Me.btnOtvSubor.Text = "Otvoriť súbor"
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
        Me.grSubory.Size = New System.Drawing.Size(730, 516)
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7})
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Text = "Kontakt"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Text = "Pripomienka"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.eKodFirmy
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "Firma"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.KodOsobyGridLookUpEdit
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "Osoba"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.KodTypKontLookUpEdit
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "Typ kontaktu"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.DatumDateEdit
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "Dátum"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CasKontaktuTimeEdit
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "Čas"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.MiestoTextEdit
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "Miesto"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PopisPanel
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "Popis"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.PripominatCheckEdit
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.PredstihComboBoxEdit
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Text = "Predstih"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.KontaktKtoGridLookUpEdit
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "Pripomenúť komu"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.UkonceneCheckEdit
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.KodVytGridLookUpEdit
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Text = "Vytvoril"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.DatVytTextEdit
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Text = "Dátum vytv."
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(100, 13)
        '
        'BT_ok
        '
        Me.BT_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_ok.Location = New System.Drawing.Point(592, 608)
        Me.BT_ok.Name = "BT_ok"
        Me.BT_ok.Size = New System.Drawing.Size(75, 23)
        Me.BT_ok.TabIndex = 1
        Me.BT_ok.Text = "OK"
        '
        'BT_storno
        '
        Me.BT_storno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_storno.Location = New System.Drawing.Point(673, 608)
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
        'T_Firmy_KontaktyBindingSource
        '
        Me.T_Firmy_KontaktyBindingSource.DataMember = "T_Firmy_Kontakty"
        Me.T_Firmy_KontaktyBindingSource.DataSource = Me.SQLDataDS
        '
        'VSuboryBindingSource
        '
        Me.VSuboryBindingSource.DataMember = "V_Subory"
        Me.VSuboryBindingSource.DataSource = Me.SQLDataDS
        '
        'T_Firmy_KontaktyTableAdapter
        '
        Me.T_Firmy_KontaktyTableAdapter.ClearBeforeFill = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'F_FirmaKontakt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 640)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BT_ok)
        Me.Controls.Add(Me.BT_storno)
        Me.Name = "F_FirmaKontakt"
        Me.Text = "Kontakt"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eKodFirmy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwKodFirmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodOsobyGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodOsobyGridLookUpEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodTypKontLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CasKontaktuTimeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopisPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PripominatCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PredstihComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaktKtoGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaktKtoGridLookUpEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UkonceneCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodVytGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodVytGridLookUpEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatVytTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Firmy_KontaktyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
