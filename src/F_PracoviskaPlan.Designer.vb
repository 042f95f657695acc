<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PracoviskaPlan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PracoviskaPlan))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grPlanPrac = New DevExpress.XtraGrid.GridControl()
        Me.BS_PracPlan = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPlanPrac = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodPlanPrac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPrac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciNazovPracoviska = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSadzba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriemPlanHodin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMes12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPrac1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciCisloPrac = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnVypPlanHodinPriem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUlozit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVytvAktPlan = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.vpRok = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btmZmenaPriemPlanHod = New DevExpress.XtraBars.BarButtonItem()
        Me.T_Pracoviska_Plan_RocnyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Pracoviska_Plan_RocnyTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grPlanPrac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_PracPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPlanPrac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciNazovPracoviska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciCisloPrac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grPlanPrac)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1326, 719)
        Me.LayoutControl1.TabIndex = 25
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grPlanPrac
        '
        Me.grPlanPrac.DataSource = Me.BS_PracPlan
        Me.grPlanPrac.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPlanPrac.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPlanPrac.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPlanPrac.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPlanPrac.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grPlanPrac.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPlanPrac.Location = New System.Drawing.Point(12, 62)
        Me.grPlanPrac.MainView = Me.gwPlanPrac
        Me.grPlanPrac.Name = "grPlanPrac"
        Me.grPlanPrac.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciNazovPracoviska, Me.ciCisloPrac})
        Me.grPlanPrac.Size = New System.Drawing.Size(1302, 645)
        Me.grPlanPrac.TabIndex = 30
        Me.grPlanPrac.UseEmbeddedNavigator = True
        Me.grPlanPrac.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPlanPrac})
        '
        'BS_PracPlan
        '
        Me.BS_PracPlan.DataMember = "T_Pracoviska_Plan_Rocny"
        Me.BS_PracPlan.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPlanPrac
        '
        Me.gwPlanPrac.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gwPlanPrac.Appearance.FooterPanel.Options.UseFont = True
        Me.gwPlanPrac.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodPlanPrac, Me.colRok, Me.colKodPrac, Me.colSadzba, Me.colPriemPlanHodin, Me.colPlanMes01, Me.colPlanMes02, Me.colPlanMes03, Me.colPlanMes04, Me.colPlanMes05, Me.colPlanMes06, Me.colPlanMes07, Me.colPlanMes08, Me.colPlanMes09, Me.colPlanMes10, Me.colPlanMes11, Me.colPlanMes12, Me.colPlanRok, Me.colKodPrac1})
        Me.gwPlanPrac.GridControl = Me.grPlanPrac
        Me.gwPlanPrac.Name = "gwPlanPrac"
        Me.gwPlanPrac.OptionsSelection.MultiSelect = True
        Me.gwPlanPrac.OptionsView.ColumnAutoWidth = False
        Me.gwPlanPrac.OptionsView.ShowAutoFilterRow = True
        Me.gwPlanPrac.OptionsView.ShowFooter = True
        Me.gwPlanPrac.OptionsView.ShowGroupPanel = False
        '
        'colKodPlanPrac
        '
        Me.colKodPlanPrac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPlanPrac.AppearanceHeader.Options.UseFont = True
        Me.colKodPlanPrac.FieldName = "KodPlanPrac"
        Me.colKodPlanPrac.Name = "colKodPlanPrac"
        Me.colKodPlanPrac.OptionsColumn.AllowEdit = False
        Me.colKodPlanPrac.OptionsColumn.ReadOnly = True
        '
        'colRok
        '
        Me.colRok.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRok.AppearanceCell.Options.UseFont = True
        Me.colRok.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRok.AppearanceHeader.Options.UseFont = True
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.OptionsColumn.AllowEdit = False
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 0
        Me.colRok.Width = 51
        '
        'colKodPrac
        '
        Me.colKodPrac.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPrac.AppearanceCell.Options.UseFont = True
        Me.colKodPrac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPrac.AppearanceHeader.Options.UseFont = True
        Me.colKodPrac.Caption = "Pracovisko"
        Me.colKodPrac.ColumnEdit = Me.ciNazovPracoviska
        Me.colKodPrac.FieldName = "KodPrac"
        Me.colKodPrac.Name = "colKodPrac"
        Me.colKodPrac.OptionsColumn.AllowEdit = False
        Me.colKodPrac.Visible = True
        Me.colKodPrac.VisibleIndex = 2
        Me.colKodPrac.Width = 293
        '
        'ciNazovPracoviska
        '
        Me.ciNazovPracoviska.AutoHeight = False
        Me.ciNazovPracoviska.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ciNazovPracoviska.Name = "ciNazovPracoviska"
        Me.ciNazovPracoviska.NullText = ""
        Me.ciNazovPracoviska.View = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colSadzba
        '
        Me.colSadzba.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colSadzba.AppearanceCell.Options.UseBackColor = True
        Me.colSadzba.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSadzba.AppearanceHeader.Options.UseFont = True
        Me.colSadzba.AppearanceHeader.Options.UseTextOptions = True
        Me.colSadzba.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSadzba.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSadzba.FieldName = "Sadzba"
        Me.colSadzba.Name = "colSadzba"
        Me.colSadzba.Visible = True
        Me.colSadzba.VisibleIndex = 3
        Me.colSadzba.Width = 64
        '
        'colPriemPlanHodin
        '
        Me.colPriemPlanHodin.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colPriemPlanHodin.AppearanceCell.Options.UseBackColor = True
        Me.colPriemPlanHodin.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPriemPlanHodin.AppearanceHeader.Options.UseFont = True
        Me.colPriemPlanHodin.AppearanceHeader.Options.UseTextOptions = True
        Me.colPriemPlanHodin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPriemPlanHodin.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPriemPlanHodin.FieldName = "PriemPlanHodin"
        Me.colPriemPlanHodin.Name = "colPriemPlanHodin"
        Me.colPriemPlanHodin.Visible = True
        Me.colPriemPlanHodin.VisibleIndex = 4
        '
        'colPlanMes01
        '
        Me.colPlanMes01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes01.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes01.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes01.Caption = "Jan"
        Me.colPlanMes01.FieldName = "PlanMes01"
        Me.colPlanMes01.Name = "colPlanMes01"
        Me.colPlanMes01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes01", "{0:N2}")})
        Me.colPlanMes01.Visible = True
        Me.colPlanMes01.VisibleIndex = 5
        Me.colPlanMes01.Width = 66
        '
        'colPlanMes02
        '
        Me.colPlanMes02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes02.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes02.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes02.Caption = "Feb"
        Me.colPlanMes02.FieldName = "PlanMes02"
        Me.colPlanMes02.Name = "colPlanMes02"
        Me.colPlanMes02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes02", "{0:N2}")})
        Me.colPlanMes02.Visible = True
        Me.colPlanMes02.VisibleIndex = 6
        Me.colPlanMes02.Width = 66
        '
        'colPlanMes03
        '
        Me.colPlanMes03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes03.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes03.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes03.Caption = "Mar"
        Me.colPlanMes03.FieldName = "PlanMes03"
        Me.colPlanMes03.Name = "colPlanMes03"
        Me.colPlanMes03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes03", "{0:N2}")})
        Me.colPlanMes03.Visible = True
        Me.colPlanMes03.VisibleIndex = 7
        Me.colPlanMes03.Width = 66
        '
        'colPlanMes04
        '
        Me.colPlanMes04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes04.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes04.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes04.Caption = "Apr"
        Me.colPlanMes04.FieldName = "PlanMes04"
        Me.colPlanMes04.Name = "colPlanMes04"
        Me.colPlanMes04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes04", "{0:N2}")})
        Me.colPlanMes04.Visible = True
        Me.colPlanMes04.VisibleIndex = 8
        Me.colPlanMes04.Width = 66
        '
        'colPlanMes05
        '
        Me.colPlanMes05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes05.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes05.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes05.Caption = "Máj"
        Me.colPlanMes05.FieldName = "PlanMes05"
        Me.colPlanMes05.Name = "colPlanMes05"
        Me.colPlanMes05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes05", "{0:N2}")})
        Me.colPlanMes05.Visible = True
        Me.colPlanMes05.VisibleIndex = 9
        Me.colPlanMes05.Width = 66
        '
        'colPlanMes06
        '
        Me.colPlanMes06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes06.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes06.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes06.Caption = "Jún"
        Me.colPlanMes06.FieldName = "PlanMes06"
        Me.colPlanMes06.Name = "colPlanMes06"
        Me.colPlanMes06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes06", "{0:N2}")})
        Me.colPlanMes06.Visible = True
        Me.colPlanMes06.VisibleIndex = 10
        Me.colPlanMes06.Width = 66
        '
        'colPlanMes07
        '
        Me.colPlanMes07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes07.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes07.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes07.Caption = "Júl"
        Me.colPlanMes07.FieldName = "PlanMes07"
        Me.colPlanMes07.Name = "colPlanMes07"
        Me.colPlanMes07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes07", "{0:N2}")})
        Me.colPlanMes07.Visible = True
        Me.colPlanMes07.VisibleIndex = 11
        Me.colPlanMes07.Width = 66
        '
        'colPlanMes08
        '
        Me.colPlanMes08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes08.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes08.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes08.Caption = "Aug"
        Me.colPlanMes08.FieldName = "PlanMes08"
        Me.colPlanMes08.Name = "colPlanMes08"
        Me.colPlanMes08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes08", "{0:N2}")})
        Me.colPlanMes08.Visible = True
        Me.colPlanMes08.VisibleIndex = 12
        Me.colPlanMes08.Width = 66
        '
        'colPlanMes09
        '
        Me.colPlanMes09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes09.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes09.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes09.Caption = "Sept"
        Me.colPlanMes09.FieldName = "PlanMes09"
        Me.colPlanMes09.Name = "colPlanMes09"
        Me.colPlanMes09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes09", "{0:N2}")})
        Me.colPlanMes09.Visible = True
        Me.colPlanMes09.VisibleIndex = 13
        Me.colPlanMes09.Width = 66
        '
        'colPlanMes10
        '
        Me.colPlanMes10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes10.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes10.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes10.Caption = "Okt"
        Me.colPlanMes10.FieldName = "PlanMes10"
        Me.colPlanMes10.Name = "colPlanMes10"
        Me.colPlanMes10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes10", "{0:N2}")})
        Me.colPlanMes10.Visible = True
        Me.colPlanMes10.VisibleIndex = 14
        Me.colPlanMes10.Width = 66
        '
        'colPlanMes11
        '
        Me.colPlanMes11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes11.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes11.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes11.Caption = "Nov"
        Me.colPlanMes11.FieldName = "PlanMes11"
        Me.colPlanMes11.Name = "colPlanMes11"
        Me.colPlanMes11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes11", "{0:N2}")})
        Me.colPlanMes11.Visible = True
        Me.colPlanMes11.VisibleIndex = 15
        Me.colPlanMes11.Width = 66
        '
        'colPlanMes12
        '
        Me.colPlanMes12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes12.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes12.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMes12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes12.Caption = "Dec"
        Me.colPlanMes12.FieldName = "PlanMes12"
        Me.colPlanMes12.Name = "colPlanMes12"
        Me.colPlanMes12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes12", "{0:N2}")})
        Me.colPlanMes12.Visible = True
        Me.colPlanMes12.VisibleIndex = 16
        Me.colPlanMes12.Width = 66
        '
        'colPlanRok
        '
        Me.colPlanRok.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colPlanRok.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanRok.AppearanceCell.Options.UseBackColor = True
        Me.colPlanRok.AppearanceCell.Options.UseFont = True
        Me.colPlanRok.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanRok.AppearanceHeader.Options.UseFont = True
        Me.colPlanRok.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanRok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanRok.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanRok.Caption = "Spolu"
        Me.colPlanRok.FieldName = "PlanRok"
        Me.colPlanRok.Name = "colPlanRok"
        Me.colPlanRok.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanRok", "{0:N2}")})
        Me.colPlanRok.Visible = True
        Me.colPlanRok.VisibleIndex = 17
        Me.colPlanRok.Width = 66
        '
        'colKodPrac1
        '
        Me.colKodPrac1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPrac1.AppearanceCell.Options.UseFont = True
        Me.colKodPrac1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPrac1.AppearanceHeader.Options.UseFont = True
        Me.colKodPrac1.Caption = "Číslo prac."
        Me.colKodPrac1.ColumnEdit = Me.ciCisloPrac
        Me.colKodPrac1.FieldName = "KodPrac"
        Me.colKodPrac1.Name = "colKodPrac1"
        Me.colKodPrac1.OptionsColumn.AllowEdit = False
        Me.colKodPrac1.Visible = True
        Me.colKodPrac1.VisibleIndex = 1
        Me.colKodPrac1.Width = 65
        '
        'ciCisloPrac
        '
        Me.ciCisloPrac.AutoHeight = False
        Me.ciCisloPrac.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ciCisloPrac.Name = "ciCisloPrac"
        Me.ciCisloPrac.NullText = ""
        Me.ciCisloPrac.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnVypPlanHodinPriem)
        Me.PanelControl3.Controls.Add(Me.btnUlozit)
        Me.PanelControl3.Controls.Add(Me.btnVytvAktPlan)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Controls.Add(Me.vpRok)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1302, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'btnVypPlanHodinPriem
        '
        Me.btnVypPlanHodinPriem.Image = CType(resources.GetObject("btnVypPlanHodinPriem.Image"), System.Drawing.Image)
        Me.btnVypPlanHodinPriem.Location = New System.Drawing.Point(373, 11)
        Me.btnVypPlanHodinPriem.Name = "btnVypPlanHodinPriem"
        Me.btnVypPlanHodinPriem.Size = New System.Drawing.Size(209, 23)
        ToolTipItem1.Text = "Vytvorí alebo aktualizuje plán pre zvolený rok." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ak už pracovisko v dano roku je tak ho preskočí, inak pridá toto pracovisko do tohoto " & _
    "roku."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnVypPlanHodinPriem.SuperTip = SuperToolTip1
        Me.btnVypPlanHodinPriem.TabIndex = 17
        Me.btnVypPlanHodinPriem.Text = "Výpočet plán. hodín z priemeru"
        '
        'btnUlozit
        '
        Me.btnUlozit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUlozit.Image = CType(resources.GetObject("btnUlozit.Image"), System.Drawing.Image)
        Me.btnUlozit.Location = New System.Drawing.Point(1141, 11)
        Me.btnUlozit.Name = "btnUlozit"
        Me.btnUlozit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem2.Text = "Uloží zmeny. Zmeny sa tiež ukladajú priebežne pri opustení aktualizovaného záznamu" & _
    "."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnUlozit.SuperTip = SuperToolTip2
        Me.btnUlozit.TabIndex = 16
        Me.btnUlozit.Text = "Uložiť"
        '
        'btnVytvAktPlan
        '
        Me.btnVytvAktPlan.Image = CType(resources.GetObject("btnVytvAktPlan.Image"), System.Drawing.Image)
        Me.btnVytvAktPlan.Location = New System.Drawing.Point(200, 11)
        Me.btnVytvAktPlan.Name = "btnVytvAktPlan"
        Me.btnVytvAktPlan.Size = New System.Drawing.Size(167, 23)
        ToolTipItem3.Text = "Vytvorí alebo aktualizuje plán pre zvolený rok." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ak už pracovisko v dano roku je tak ho preskočí, inak pridá toto pracovisko do tohoto " & _
    "roku."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnVytvAktPlan.SuperTip = SuperToolTip3
        Me.btnVytvAktPlan.TabIndex = 11
        Me.btnVytvAktPlan.Text = "Vytvor / aktualizuj plán"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Rok plánu:"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1108, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1222, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem4.Text = "Obnoví údaje zo servera."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.BT_obnovit.SuperTip = SuperToolTip4
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'vpRok
        '
        Me.vpRok.EditValue = ""
        Me.vpRok.Location = New System.Drawing.Point(72, 14)
        Me.vpRok.Name = "vpRok"
        Me.vpRok.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vpRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpRok.Properties.PopupSizeable = True
        Me.vpRok.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.vpRok.Size = New System.Drawing.Size(100, 20)
        Me.vpRok.TabIndex = 9
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1326, 719)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1306, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPlanPrac
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1306, 649)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'MenuR
        '
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btmZmenaPriemPlanHod})
        Me.BarManager1.MaxItemId = 1
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1326, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 719)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1326, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 719)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1326, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 719)
        '
        'btmZmenaPriemPlanHod
        '
        Me.btmZmenaPriemPlanHod.Caption = "Zmeniť priem. plán. hodn."
        Me.btmZmenaPriemPlanHod.Glyph = CType(resources.GetObject("btmZmenaPriemPlanHod.Glyph"), System.Drawing.Image)
        Me.btmZmenaPriemPlanHod.Id = 0
        Me.btmZmenaPriemPlanHod.LargeGlyph = CType(resources.GetObject("btmZmenaPriemPlanHod.LargeGlyph"), System.Drawing.Image)
        Me.btmZmenaPriemPlanHod.Name = "btmZmenaPriemPlanHod"
        '
        'T_Pracoviska_Plan_RocnyTableAdapter
        '
        Me.T_Pracoviska_Plan_RocnyTableAdapter.ClearBeforeFill = True
        '
        'F_PracoviskaPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1326, 719)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_PracoviskaPlan"
        Me.Text = "F_PracoviskaPlan"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grPlanPrac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_PracPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPlanPrac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciNazovPracoviska, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciCisloPrac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents vpRok As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnVytvAktPlan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUlozit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVypPlanHodinPriem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btmZmenaPriemPlanHod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents grPlanPrac As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPlanPrac As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_PracPlan As System.Windows.Forms.BindingSource
    Friend WithEvents T_Pracoviska_Plan_RocnyTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Pracoviska_Plan_RocnyTableAdapter
    Friend WithEvents colKodPlanPrac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodPrac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSadzba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriemPlanHodin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMes12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciNazovPracoviska As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPlanRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodPrac1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciCisloPrac As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
