<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Uzivatelia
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Uzivatelia))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eIbaPlatne = New DevExpress.XtraEditors.CheckEdit()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.B_pridat = New DevExpress.XtraEditors.SimpleButton()
        Me.B_zobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.grUzivatelia = New DevExpress.XtraGrid.GridControl()
        Me.VUzivateliaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwUzivatelia = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodUziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInicialy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFunkciaSK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFunkciaEn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatVyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPristProgram = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPristObjText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPristTrzbyText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPristUctDennikText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPristVyrobaText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_UzivateliaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_UzivateliaTableAdapter()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btmPridat = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZobrazit = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZmazat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObnovit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.colAutoImport = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eIbaPlatne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grUzivatelia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VUzivateliaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwUzivatelia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Controls.Add(Me.grUzivatelia)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1255, 757)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eIbaPlatne)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Controls.Add(Me.B_pridat)
        Me.PanelControl3.Controls.Add(Me.B_zobrazit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1231, 32)
        Me.PanelControl3.TabIndex = 1
        '
        'eIbaPlatne
        '
        Me.eIbaPlatne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eIbaPlatne.EditValue = True
        Me.eIbaPlatne.Location = New System.Drawing.Point(1071, 8)
        Me.eIbaPlatne.Name = "eIbaPlatne"
        Me.eIbaPlatne.Properties.Caption = "Iba platné"
        Me.eIbaPlatne.Size = New System.Drawing.Size(74, 19)
        ToolTipItem1.Text = "Vypne alebo zapne zobrazovanie iba platných firiem."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.eIbaPlatne.SuperTip = SuperToolTip1
        Me.eIbaPlatne.TabIndex = 4
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1151, 4)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem2.Text = "Obnoví údaje z servera."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BT_obnovit.SuperTip = SuperToolTip2
        Me.BT_obnovit.TabIndex = 5
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'B_pridat
        '
        Me.B_pridat.Image = CType(resources.GetObject("B_pridat.Image"), System.Drawing.Image)
        Me.B_pridat.Location = New System.Drawing.Point(8, 4)
        Me.B_pridat.Name = "B_pridat"
        Me.B_pridat.Size = New System.Drawing.Size(75, 23)
        ToolTipItem3.Text = "Pridá nového pracovníka."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.B_pridat.SuperTip = SuperToolTip3
        Me.B_pridat.TabIndex = 0
        Me.B_pridat.Text = "Pridať"
        '
        'B_zobrazit
        '
        Me.B_zobrazit.Image = CType(resources.GetObject("B_zobrazit.Image"), System.Drawing.Image)
        Me.B_zobrazit.Location = New System.Drawing.Point(84, 4)
        Me.B_zobrazit.Name = "B_zobrazit"
        Me.B_zobrazit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem4.Text = "Zobrazí pracovníka."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.B_zobrazit.SuperTip = SuperToolTip4
        Me.B_zobrazit.TabIndex = 1
        Me.B_zobrazit.Text = "Zobraziť"
        '
        'grUzivatelia
        '
        Me.grUzivatelia.DataSource = Me.VUzivateliaBindingSource
        Me.grUzivatelia.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grUzivatelia.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grUzivatelia.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grUzivatelia.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grUzivatelia.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grUzivatelia.EmbeddedNavigator.TextStringFormat = "Riadok {0} of {1}"
        Me.grUzivatelia.Location = New System.Drawing.Point(12, 48)
        Me.grUzivatelia.MainView = Me.gwUzivatelia
        Me.grUzivatelia.Name = "grUzivatelia"
        Me.grUzivatelia.Size = New System.Drawing.Size(1231, 697)
        Me.grUzivatelia.TabIndex = 2
        Me.grUzivatelia.UseEmbeddedNavigator = True
        Me.grUzivatelia.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwUzivatelia})
        '
        'VUzivateliaBindingSource
        '
        Me.VUzivateliaBindingSource.DataMember = "V_Uzivatelia"
        Me.VUzivateliaBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwUzivatelia
        '
        Me.gwUzivatelia.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gwUzivatelia.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gwUzivatelia.Appearance.FixedLine.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupButton.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.GroupButton.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupFooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gwUzivatelia.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gwUzivatelia.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gwUzivatelia.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gwUzivatelia.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gwUzivatelia.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gwUzivatelia.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gwUzivatelia.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwUzivatelia.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwUzivatelia.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gwUzivatelia.Appearance.Preview.Options.UseFont = True
        Me.gwUzivatelia.Appearance.Row.Options.UseTextOptions = True
        Me.gwUzivatelia.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gwUzivatelia.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gwUzivatelia.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gwUzivatelia.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gwUzivatelia.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodUziv, Me.colAktiv, Me.colLogin, Me.colMeno, Me.colInicialy, Me.colTel, Me.colMobil, Me.colEmail, Me.colFunkciaSK, Me.colFunkciaEn, Me.colVyt, Me.colDatVyt, Me.colPristProgram, Me.colAdmin, Me.colPristObjText, Me.colPristTrzbyText, Me.colPristUctDennikText, Me.colPristVyrobaText, Me.colAutoImport})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Expression = "[KODFirmy] == 3"
        StyleFormatCondition1.Value1 = ""
        StyleFormatCondition1.Value2 = ""
        Me.gwUzivatelia.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.gwUzivatelia.GridControl = Me.grUzivatelia
        Me.gwUzivatelia.Name = "gwUzivatelia"
        Me.gwUzivatelia.OptionsBehavior.AutoPopulateColumns = False
        Me.gwUzivatelia.OptionsBehavior.Editable = False
        Me.gwUzivatelia.OptionsDetail.EnableMasterViewMode = False
        Me.gwUzivatelia.OptionsDetail.ShowDetailTabs = False
        Me.gwUzivatelia.OptionsSelection.MultiSelect = True
        Me.gwUzivatelia.OptionsView.ColumnAutoWidth = False
        Me.gwUzivatelia.OptionsView.EnableAppearanceEvenRow = True
        Me.gwUzivatelia.OptionsView.EnableAppearanceOddRow = True
        Me.gwUzivatelia.OptionsView.ShowAutoFilterRow = True
        Me.gwUzivatelia.OptionsView.ShowDetailButtons = False
        Me.gwUzivatelia.OptionsView.ShowFooter = True
        Me.gwUzivatelia.OptionsView.ShowGroupPanel = False
        Me.gwUzivatelia.PaintStyleName = "Skin"
        Me.gwUzivatelia.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMeno, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colKodUziv
        '
        Me.colKodUziv.Caption = "Kód užív."
        Me.colKodUziv.FieldName = "KodUziv"
        Me.colKodUziv.Name = "colKodUziv"
        '
        'colAktiv
        '
        Me.colAktiv.Caption = "Aktív."
        Me.colAktiv.FieldName = "Aktiv"
        Me.colAktiv.Name = "colAktiv"
        Me.colAktiv.Visible = True
        Me.colAktiv.VisibleIndex = 0
        '
        'colLogin
        '
        Me.colLogin.Caption = "Login"
        Me.colLogin.FieldName = "Login"
        Me.colLogin.Name = "colLogin"
        Me.colLogin.Visible = True
        Me.colLogin.VisibleIndex = 1
        Me.colLogin.Width = 131
        '
        'colMeno
        '
        Me.colMeno.Caption = "Meno"
        Me.colMeno.FieldName = "Meno"
        Me.colMeno.Name = "colMeno"
        Me.colMeno.Visible = True
        Me.colMeno.VisibleIndex = 2
        Me.colMeno.Width = 151
        '
        'colInicialy
        '
        Me.colInicialy.Caption = "Iniciály"
        Me.colInicialy.FieldName = "Inicialy"
        Me.colInicialy.Name = "colInicialy"
        Me.colInicialy.Visible = True
        Me.colInicialy.VisibleIndex = 3
        '
        'colTel
        '
        Me.colTel.Caption = "Tel."
        Me.colTel.FieldName = "Tel"
        Me.colTel.Name = "colTel"
        Me.colTel.Visible = True
        Me.colTel.VisibleIndex = 4
        '
        'colMobil
        '
        Me.colMobil.Caption = "Mobil"
        Me.colMobil.FieldName = "Mobil"
        Me.colMobil.Name = "colMobil"
        Me.colMobil.Visible = True
        Me.colMobil.VisibleIndex = 5
        '
        'colEmail
        '
        Me.colEmail.Caption = "Email"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 6
        '
        'colFunkciaSK
        '
        Me.colFunkciaSK.Caption = "Funkcia SK"
        Me.colFunkciaSK.FieldName = "FunkciaSK"
        Me.colFunkciaSK.Name = "colFunkciaSK"
        Me.colFunkciaSK.Visible = True
        Me.colFunkciaSK.VisibleIndex = 7
        '
        'colFunkciaEn
        '
        Me.colFunkciaEn.Caption = "Funkcia EN"
        Me.colFunkciaEn.FieldName = "FunkciaEn"
        Me.colFunkciaEn.Name = "colFunkciaEn"
        Me.colFunkciaEn.Visible = True
        Me.colFunkciaEn.VisibleIndex = 8
        '
        'colVyt
        '
        Me.colVyt.Caption = "Kod Vytv."
        Me.colVyt.FieldName = "Vyt"
        Me.colVyt.Name = "colVyt"
        '
        'colDatVyt
        '
        Me.colDatVyt.Caption = "Čas vytv."
        Me.colDatVyt.FieldName = "DatVyt"
        Me.colDatVyt.Name = "colDatVyt"
        '
        'colPristProgram
        '
        Me.colPristProgram.Caption = "Príst. do programu"
        Me.colPristProgram.FieldName = "PristProgram"
        Me.colPristProgram.Name = "colPristProgram"
        Me.colPristProgram.Visible = True
        Me.colPristProgram.VisibleIndex = 9
        Me.colPristProgram.Width = 80
        '
        'colAdmin
        '
        Me.colAdmin.Caption = "Admin"
        Me.colAdmin.FieldName = "Admin"
        Me.colAdmin.Name = "colAdmin"
        Me.colAdmin.Visible = True
        Me.colAdmin.VisibleIndex = 10
        '
        'colPristObjText
        '
        Me.colPristObjText.Caption = "Príst. Obj."
        Me.colPristObjText.FieldName = "PristObjText"
        Me.colPristObjText.Name = "colPristObjText"
        Me.colPristObjText.Visible = True
        Me.colPristObjText.VisibleIndex = 11
        '
        'colPristTrzbyText
        '
        Me.colPristTrzbyText.Caption = "Príst. tržby"
        Me.colPristTrzbyText.FieldName = "PristTrzbyText"
        Me.colPristTrzbyText.Name = "colPristTrzbyText"
        Me.colPristTrzbyText.Visible = True
        Me.colPristTrzbyText.VisibleIndex = 12
        '
        'colPristUctDennikText
        '
        Me.colPristUctDennikText.Caption = "Príst. účt. denník"
        Me.colPristUctDennikText.FieldName = "PristUctDennikText"
        Me.colPristUctDennikText.Name = "colPristUctDennikText"
        Me.colPristUctDennikText.Visible = True
        Me.colPristUctDennikText.VisibleIndex = 13
        '
        'colPristVyrobaText
        '
        Me.colPristVyrobaText.Caption = "Príst. výroba"
        Me.colPristVyrobaText.FieldName = "PristVyrobaText"
        Me.colPristVyrobaText.Name = "colPristVyrobaText"
        Me.colPristVyrobaText.Visible = True
        Me.colPristVyrobaText.VisibleIndex = 14
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1255, 757)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grUzivatelia
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 36)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1235, 701)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl3
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 36)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(104, 36)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1235, 36)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_UzivateliaTableAdapter
        '
        Me.V_UzivateliaTableAdapter.ClearBeforeFill = True
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btmPridat, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btmZobrazit), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btmZmazat, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObnovit, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Filter podľa stĺpca"
        Me.BarButtonItem1.Glyph = CType(resources.GetObject("BarButtonItem1.Glyph"), System.Drawing.Image)
        Me.BarButtonItem1.Id = 36
        Me.BarButtonItem1.LargeGlyph = CType(resources.GetObject("BarButtonItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btmPridat
        '
        Me.btmPridat.Caption = "Pridať"
        Me.btmPridat.Glyph = CType(resources.GetObject("btmPridat.Glyph"), System.Drawing.Image)
        Me.btmPridat.Id = 30
        Me.btmPridat.LargeGlyph = CType(resources.GetObject("btmPridat.LargeGlyph"), System.Drawing.Image)
        Me.btmPridat.Name = "btmPridat"
        '
        'btmZobrazit
        '
        Me.btmZobrazit.Caption = "Zobraziť"
        Me.btmZobrazit.Glyph = CType(resources.GetObject("btmZobrazit.Glyph"), System.Drawing.Image)
        Me.btmZobrazit.Id = 31
        Me.btmZobrazit.LargeGlyph = CType(resources.GetObject("btmZobrazit.LargeGlyph"), System.Drawing.Image)
        Me.btmZobrazit.Name = "btmZobrazit"
        '
        'btmZmazat
        '
        Me.btmZmazat.Caption = "Zmazať"
        Me.btmZmazat.Glyph = CType(resources.GetObject("btmZmazat.Glyph"), System.Drawing.Image)
        Me.btmZmazat.Id = 32
        Me.btmZmazat.LargeGlyph = CType(resources.GetObject("btmZmazat.LargeGlyph"), System.Drawing.Image)
        Me.btmZmazat.Name = "btmZmazat"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Zmena hesla"
        Me.BarButtonItem2.Glyph = CType(resources.GetObject("BarButtonItem2.Glyph"), System.Drawing.Image)
        Me.BarButtonItem2.Id = 37
        Me.BarButtonItem2.LargeGlyph = CType(resources.GetObject("BarButtonItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btmObnovit
        '
        Me.btmObnovit.Caption = "Obnoviť"
        Me.btmObnovit.Glyph = CType(resources.GetObject("btmObnovit.Glyph"), System.Drawing.Image)
        Me.btmObnovit.Id = 35
        Me.btmObnovit.LargeGlyph = CType(resources.GetObject("btmObnovit.LargeGlyph"), System.Drawing.Image)
        Me.btmObnovit.Name = "btmObnovit"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmPridat, Me.btmZobrazit, Me.btmZmazat, Me.btmObnovit, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BarManager1.MaxItemId = 38
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1255, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 757)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1255, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 757)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1255, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 757)
        '
        'colAutoImport
        '
        Me.colAutoImport.Caption = "Spúšťa auto import"
        Me.colAutoImport.FieldName = "AutoImport"
        Me.colAutoImport.Name = "colAutoImport"
        Me.colAutoImport.Visible = True
        Me.colAutoImport.VisibleIndex = 15
        '
        'F_Uzivatelia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1255, 757)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Uzivatelia"
        Me.Text = "F_Uzivatelia"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.eIbaPlatne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grUzivatelia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VUzivateliaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwUzivatelia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eIbaPlatne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_pridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_zobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grUzivatelia As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwUzivatelia As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VUzivateliaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_UzivateliaTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_UzivateliaTableAdapter
    Friend WithEvents colKodUziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInicialy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFunkciaSK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFunkciaEn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatVyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPristProgram As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmPridat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZobrazit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZmazat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObnovit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPristObjText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPristTrzbyText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPristUctDennikText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPristVyrobaText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutoImport As DevExpress.XtraGrid.Columns.GridColumn
End Class
