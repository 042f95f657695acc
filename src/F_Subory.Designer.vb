<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Subory
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Subory))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCopyClip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStiahnut = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtvSub = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZobrZaznSub = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.grSubory = New DevExpress.XtraGrid.GridControl()
        Me.VSuboryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwSubory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodSubor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodModul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCesta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovSuboru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVytIni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModulSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodTypSubor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypSubSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodKontakt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.vpTypSub = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.vpFulltext = New DevExpress.XtraEditors.TextEdit()
        Me.B_zrus_filter = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_SuboryTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_SuboryTableAdapter()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmZobrZaznam = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazat = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObnovit = New DevExpress.XtraBars.BarButtonItem()
        Me.btmOtvSubor = New DevExpress.XtraBars.BarButtonItem()
        Me.btmUlozitSubor = New DevExpress.XtraBars.BarButtonItem()
        Me.btmUlozitDoSchranky = New DevExpress.XtraBars.BarButtonItem()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.vpTypSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpFulltext.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.grSubory)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1207, 477, 250, 350)
        Me.LayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1274, 763)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnTlac)
        Me.PanelControl2.Controls.Add(Me.btnCopyClip)
        Me.PanelControl2.Controls.Add(Me.btnStiahnut)
        Me.PanelControl2.Controls.Add(Me.btnOtvSub)
        Me.PanelControl2.Controls.Add(Me.btnZobrZaznSub)
        Me.PanelControl2.Controls.Add(Me.btnExportXls)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 65)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1250, 39)
        Me.PanelControl2.TabIndex = 1
        '
        'btnCopyClip
        '
        Me.btnCopyClip.Image = CType(resources.GetObject("btnCopyClip.Image"), System.Drawing.Image)
        Me.btnCopyClip.Location = New System.Drawing.Point(427, 8)
        Me.btnCopyClip.Name = "btnCopyClip"
        Me.btnCopyClip.Size = New System.Drawing.Size(131, 22)
        Me.btnCopyClip.StyleController = Me.LayoutControl1
        ToolTipItem1.Text = "Kopírovať súbory do schránky." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Následne možné použiť CTRL+ V" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Napr. v Outlooku."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCopyClip.SuperTip = SuperToolTip1
        Me.btnCopyClip.TabIndex = 35
        Me.btnCopyClip.TabStop = False
        Me.btnCopyClip.Text = "Uložiť do schránky"
        '
        'btnStiahnut
        '
        Me.btnStiahnut.Image = CType(resources.GetObject("btnStiahnut.Image"), System.Drawing.Image)
        Me.btnStiahnut.Location = New System.Drawing.Point(313, 8)
        Me.btnStiahnut.Name = "btnStiahnut"
        Me.btnStiahnut.Size = New System.Drawing.Size(108, 22)
        Me.btnStiahnut.StyleController = Me.LayoutControl1
        ToolTipItem2.Text = "Uložiť súbor."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnStiahnut.SuperTip = SuperToolTip2
        Me.btnStiahnut.TabIndex = 34
        Me.btnStiahnut.TabStop = False
        Me.btnStiahnut.Text = "Uložiť súbor"
        '
        'btnOtvSub
        '
        Me.btnOtvSub.Image = CType(resources.GetObject("btnOtvSub.Image"), System.Drawing.Image)
        Me.btnOtvSub.Location = New System.Drawing.Point(189, 8)
        Me.btnOtvSub.Name = "btnOtvSub"
        Me.btnOtvSub.Size = New System.Drawing.Size(118, 23)
        ToolTipItem3.Text = "Zobrazí sprievodnú dokumentáciu."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnOtvSub.SuperTip = SuperToolTip3
        Me.btnOtvSub.TabIndex = 33
        Me.btnOtvSub.Text = "Otvoriť súbor"
        '
        'btnZobrZaznSub
        '
        Me.btnZobrZaznSub.Image = CType(resources.GetObject("btnZobrZaznSub.Image"), System.Drawing.Image)
        Me.btnZobrZaznSub.Location = New System.Drawing.Point(7, 8)
        Me.btnZobrZaznSub.Name = "btnZobrZaznSub"
        Me.btnZobrZaznSub.Size = New System.Drawing.Size(151, 23)
        ToolTipItem4.Text = "Zobrazí sprievodnú dokumentáciu."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnZobrZaznSub.SuperTip = SuperToolTip4
        Me.btnZobrZaznSub.TabIndex = 32
        Me.btnZobrZaznSub.Text = "Zobraziť záznam súboru"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1219, 8)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 31
        '
        'grSubory
        '
        Me.grSubory.DataSource = Me.VSuboryBindingSource
        Me.grSubory.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grSubory.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grSubory.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grSubory.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grSubory.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grSubory.EmbeddedNavigator.TextStringFormat = "Riadok {0} of {1}"
        Me.grSubory.Location = New System.Drawing.Point(12, 108)
        Me.grSubory.MainView = Me.gwSubory
        Me.grSubory.Name = "grSubory"
        Me.grSubory.Size = New System.Drawing.Size(1250, 643)
        Me.grSubory.TabIndex = 2
        Me.grSubory.UseEmbeddedNavigator = True
        Me.grSubory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwSubory})
        '
        'VSuboryBindingSource
        '
        Me.VSuboryBindingSource.DataMember = "V_Subory"
        Me.VSuboryBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwSubory
        '
        Me.gwSubory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodSubor, Me.colKodModul, Me.colPopis, Me.colCesta, Me.colNazovSuboru, Me.colVyt, Me.colDatVyt, Me.colVytMeno, Me.colVytIni, Me.colModulSkratka, Me.colModul, Me.colKodTypSubor, Me.colTypSubSkratka, Me.colTypSub, Me.colKodFirmy, Me.colKodKontakt})
        Me.gwSubory.GridControl = Me.grSubory
        Me.gwSubory.Name = "gwSubory"
        Me.gwSubory.OptionsBehavior.AutoPopulateColumns = False
        Me.gwSubory.OptionsBehavior.Editable = False
        Me.gwSubory.OptionsBehavior.ReadOnly = True
        Me.gwSubory.OptionsCustomization.AllowRowSizing = True
        Me.gwSubory.OptionsFilter.ShowAllTableValuesInFilterPopup = True
        Me.gwSubory.OptionsSelection.MultiSelect = True
        Me.gwSubory.OptionsView.ColumnAutoWidth = False
        Me.gwSubory.OptionsView.ShowAutoFilterRow = True
        Me.gwSubory.OptionsView.ShowFooter = True
        Me.gwSubory.OptionsView.ShowGroupPanel = False
        Me.gwSubory.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatVyt, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colKodSubor
        '
        Me.colKodSubor.Caption = "Kód"
        Me.colKodSubor.FieldName = "KodSubor"
        Me.colKodSubor.Name = "colKodSubor"
        Me.colKodSubor.Width = 58
        '
        'colKodModul
        '
        Me.colKodModul.FieldName = "KodModul"
        Me.colKodModul.Name = "colKodModul"
        '
        'colPopis
        '
        Me.colPopis.FieldName = "Popis"
        Me.colPopis.Name = "colPopis"
        Me.colPopis.Visible = True
        Me.colPopis.VisibleIndex = 1
        Me.colPopis.Width = 282
        '
        'colCesta
        '
        Me.colCesta.FieldName = "Cesta"
        Me.colCesta.Name = "colCesta"
        '
        'colNazovSuboru
        '
        Me.colNazovSuboru.Caption = "Názov súboru"
        Me.colNazovSuboru.FieldName = "NazovSuboru"
        Me.colNazovSuboru.Name = "colNazovSuboru"
        Me.colNazovSuboru.Visible = True
        Me.colNazovSuboru.VisibleIndex = 0
        Me.colNazovSuboru.Width = 235
        '
        'colVyt
        '
        Me.colVyt.Caption = "Kód vytv."
        Me.colVyt.FieldName = "Vyt"
        Me.colVyt.Name = "colVyt"
        '
        'colDatVyt
        '
        Me.colDatVyt.Caption = "Dát. vytv."
        Me.colDatVyt.FieldName = "DatVyt"
        Me.colDatVyt.Name = "colDatVyt"
        Me.colDatVyt.Visible = True
        Me.colDatVyt.VisibleIndex = 3
        Me.colDatVyt.Width = 145
        '
        'colVytMeno
        '
        Me.colVytMeno.Caption = "Vytv. meno"
        Me.colVytMeno.FieldName = "VytMeno"
        Me.colVytMeno.Name = "colVytMeno"
        Me.colVytMeno.Visible = True
        Me.colVytMeno.VisibleIndex = 4
        Me.colVytMeno.Width = 222
        '
        'colVytIni
        '
        Me.colVytIni.Caption = "Vytv. INI"
        Me.colVytIni.FieldName = "VytIni"
        Me.colVytIni.Name = "colVytIni"
        '
        'colModulSkratka
        '
        Me.colModulSkratka.Caption = "Modul skratka"
        Me.colModulSkratka.FieldName = "ModulSkratka"
        Me.colModulSkratka.Name = "colModulSkratka"
        '
        'colModul
        '
        Me.colModul.FieldName = "Modul"
        Me.colModul.Name = "colModul"
        Me.colModul.Visible = True
        Me.colModul.VisibleIndex = 5
        Me.colModul.Width = 125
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
        'colTypSub
        '
        Me.colTypSub.Caption = "Typ súboru"
        Me.colTypSub.FieldName = "TypSub"
        Me.colTypSub.Name = "colTypSub"
        Me.colTypSub.Visible = True
        Me.colTypSub.VisibleIndex = 2
        Me.colTypSub.Width = 114
        '
        'colKodFirmy
        '
        Me.colKodFirmy.FieldName = "KodFirmy"
        Me.colKodFirmy.Name = "colKodFirmy"
        '
        'colKodKontakt
        '
        Me.colKodKontakt.FieldName = "KodKontakt"
        Me.colKodKontakt.Name = "colKodKontakt"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.vpTypSub)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.vpFulltext)
        Me.PanelControl1.Controls.Add(Me.B_zrus_filter)
        Me.PanelControl1.Controls.Add(Me.BT_obnovit)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1250, 49)
        Me.PanelControl1.TabIndex = 0
        '
        'vpTypSub
        '
        Me.vpTypSub.Location = New System.Drawing.Point(300, 24)
        Me.vpTypSub.Name = "vpTypSub"
        Me.vpTypSub.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpTypSub.Properties.NullText = ""
        Me.vpTypSub.Size = New System.Drawing.Size(134, 20)
        Me.vpTypSub.StyleController = Me.LayoutControl1
        Me.vpTypSub.TabIndex = 17
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(300, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "Typ kontaktu"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(11, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Fulltextové vyhľadávanie"
        '
        'vpFulltext
        '
        Me.vpFulltext.Location = New System.Drawing.Point(9, 24)
        Me.vpFulltext.Name = "vpFulltext"
        Me.vpFulltext.Size = New System.Drawing.Size(285, 20)
        ToolTipItem5.Text = "Vyhľadá zadaný text v názve súboru a v popise." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nájdené súbory zobrazí."
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.vpFulltext.SuperTip = SuperToolTip5
        Me.vpFulltext.TabIndex = 13
        '
        'B_zrus_filter
        '
        Me.B_zrus_filter.Image = CType(resources.GetObject("B_zrus_filter.Image"), System.Drawing.Image)
        Me.B_zrus_filter.Location = New System.Drawing.Point(440, 21)
        Me.B_zrus_filter.Name = "B_zrus_filter"
        Me.B_zrus_filter.Size = New System.Drawing.Size(24, 23)
        ToolTipItem6.Text = "Vypne všetky nastavené filtre."
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.B_zrus_filter.SuperTip = SuperToolTip6
        Me.B_zrus_filter.TabIndex = 14
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1169, 14)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem7.Text = "Obnoví záznamy zo servera."
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.BT_obnovit.SuperTip = SuperToolTip7
        Me.BT_obnovit.TabIndex = 11
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1274, 763)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grSubory
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1254, 647)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 53)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 53)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1254, 53)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl2
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 53)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 43)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(104, 43)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1254, 43)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_SuboryTableAdapter
        '
        Me.V_SuboryTableAdapter.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmZobrZaznam, Me.btmZmazat, Me.btmObnovit, Me.btmOtvSubor, Me.btmUlozitSubor, Me.btmUlozitDoSchranky})
        Me.BarManager1.MaxItemId = 7
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1274, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 763)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1274, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 763)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1274, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 763)
        '
        'btmZobrZaznam
        '
        Me.btmZobrZaznam.Caption = "Zobraziť záznam súboru"
        Me.btmZobrZaznam.Glyph = CType(resources.GetObject("btmZobrZaznam.Glyph"), System.Drawing.Image)
        Me.btmZobrZaznam.Id = 1
        Me.btmZobrZaznam.LargeGlyph = CType(resources.GetObject("btmZobrZaznam.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrZaznam.Name = "btmZobrZaznam"
        '
        'btmZmazat
        '
        Me.btmZmazat.Caption = "Zmazať súbor"
        Me.btmZmazat.Glyph = CType(resources.GetObject("btmZmazat.Glyph"), System.Drawing.Image)
        Me.btmZmazat.Id = 2
        Me.btmZmazat.LargeGlyph = CType(resources.GetObject("btmZmazat.LargeGlyph"), System.Drawing.Image)
        Me.btmZmazat.Name = "btmZmazat"
        '
        'btmObnovit
        '
        Me.btmObnovit.Caption = "Obnoviť"
        Me.btmObnovit.Glyph = CType(resources.GetObject("btmObnovit.Glyph"), System.Drawing.Image)
        Me.btmObnovit.Id = 3
        Me.btmObnovit.LargeGlyph = CType(resources.GetObject("btmObnovit.LargeGlyph"), System.Drawing.Image)
        Me.btmObnovit.Name = "btmObnovit"
        '
        'btmOtvSubor
        '
        Me.btmOtvSubor.Caption = "Otvoriť súbor"
        Me.btmOtvSubor.Glyph = CType(resources.GetObject("btmOtvSubor.Glyph"), System.Drawing.Image)
        Me.btmOtvSubor.Id = 4
        Me.btmOtvSubor.LargeGlyph = CType(resources.GetObject("btmOtvSubor.LargeGlyph"), System.Drawing.Image)
        Me.btmOtvSubor.Name = "btmOtvSubor"
        '
        'btmUlozitSubor
        '
        Me.btmUlozitSubor.Caption = "Uložiť súbor"
        Me.btmUlozitSubor.Glyph = CType(resources.GetObject("btmUlozitSubor.Glyph"), System.Drawing.Image)
        Me.btmUlozitSubor.Id = 5
        Me.btmUlozitSubor.LargeGlyph = CType(resources.GetObject("btmUlozitSubor.LargeGlyph"), System.Drawing.Image)
        Me.btmUlozitSubor.Name = "btmUlozitSubor"
        '
        'btmUlozitDoSchranky
        '
        Me.btmUlozitDoSchranky.Caption = "Uložiť do schránky"
        Me.btmUlozitDoSchranky.Glyph = CType(resources.GetObject("btmUlozitDoSchranky.Glyph"), System.Drawing.Image)
        Me.btmUlozitDoSchranky.Id = 6
        Me.btmUlozitDoSchranky.LargeGlyph = CType(resources.GetObject("btmUlozitDoSchranky.LargeGlyph"), System.Drawing.Image)
        Me.btmUlozitDoSchranky.Name = "btmUlozitDoSchranky"
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrZaznam), New DevExpress.XtraBars.LinkPersistInfo(Me.btmOtvSubor), New DevExpress.XtraBars.LinkPersistInfo(Me.btmUlozitSubor), New DevExpress.XtraBars.LinkPersistInfo(Me.btmUlozitDoSchranky), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZmazat), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObnovit, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1138, 8)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 37
        Me.btnTlac.Text = "Tlač"
        '
        'F_Subory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 763)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_Subory"
        Me.Text = "F_Subory"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.grSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSuboryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwSubory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.vpTypSub.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpFulltext.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtvSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZobrZaznSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grSubory As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwSubory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKodSubor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodModul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCesta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovSuboru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytIni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModulSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodTypSubor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypSubSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VSuboryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SuboryTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_SuboryTableAdapter
    Friend WithEvents colKodKontakt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btmZobrZaznam As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZmazat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObnovit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmOtvSubor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnStiahnut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyClip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btmUlozitSubor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmUlozitDoSchranky As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpFulltext As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_zrus_filter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpTypSub As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
End Class
