<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VykonyPoPracMes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_VykonyPoPracMes))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grPlanVykon = New DevExpress.XtraGrid.GridControl()
        Me.VPlanVykonMesPracStlpec_DoplnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPlanVykon = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodPlanPrac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPrac = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colSkutHod01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonPlan12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonSkut12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovPracoviska = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanHodSpolu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHodSpolu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykPlanSpolu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykSkutSpolu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCoJeVyluc = New DevExpress.XtraEditors.SimpleButton()
        Me.eVyluc = New DevExpress.XtraEditors.CheckEdit()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpRok = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_PlanVykonMesPracTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_PlanVykonMesPracStlpec_DoplnTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grPlanVykon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPlanVykonMesPracStlpec_DoplnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPlanVykon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grPlanVykon)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1477, 828)
        Me.LayoutControl1.TabIndex = 26
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grPlanVykon
        '
        Me.grPlanVykon.DataSource = Me.VPlanVykonMesPracStlpec_DoplnBindingSource
        '
        '
        '
        Me.grPlanVykon.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPlanVykon.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPlanVykon.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPlanVykon.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPlanVykon.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grPlanVykon.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPlanVykon.Location = New System.Drawing.Point(12, 62)
        Me.grPlanVykon.MainView = Me.gwPlanVykon
        Me.grPlanVykon.Name = "grPlanVykon"
        Me.grPlanVykon.Size = New System.Drawing.Size(1453, 754)
        Me.grPlanVykon.TabIndex = 27
        Me.grPlanVykon.UseEmbeddedNavigator = True
        Me.grPlanVykon.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPlanVykon})
        '
        'VPlanVykonMesPracStlpec_DoplnBindingSource
        '
        Me.VPlanVykonMesPracStlpec_DoplnBindingSource.DataMember = "V_PlanVykonMesPracStlpec_Dopln"
        Me.VPlanVykonMesPracStlpec_DoplnBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPlanVykon
        '
        Me.gwPlanVykon.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodPlanPrac, Me.colRok, Me.colKodPrac, Me.colSadzba, Me.colPriemPlanHodin, Me.colPlanMes01, Me.colPlanMes02, Me.colPlanMes03, Me.colPlanMes04, Me.colPlanMes05, Me.colPlanMes06, Me.colPlanMes07, Me.colPlanMes08, Me.colPlanMes09, Me.colPlanMes10, Me.colPlanMes11, Me.colPlanMes12, Me.colSkutHod01, Me.colSkutHod02, Me.colSkutHod03, Me.colSkutHod04, Me.colSkutHod05, Me.colSkutHod06, Me.colSkutHod07, Me.colSkutHod08, Me.colSkutHod09, Me.colSkutHod10, Me.colSkutHod11, Me.colSkutHod12, Me.colVykonPlan01, Me.colVykonPlan02, Me.colVykonPlan03, Me.colVykonPlan04, Me.colVykonPlan05, Me.colVykonPlan06, Me.colVykonPlan07, Me.colVykonPlan08, Me.colVykonPlan09, Me.colVykonPlan10, Me.colVykonPlan11, Me.colVykonPlan12, Me.colVykonSkut01, Me.colVykonSkut02, Me.colVykonSkut03, Me.colVykonSkut04, Me.colVykonSkut05, Me.colVykonSkut06, Me.colVykonSkut07, Me.colVykonSkut08, Me.colVykonSkut09, Me.colVykonSkut10, Me.colVykonSkut11, Me.colVykonSkut12, Me.colNazovPracoviska, Me.colPlanHodSpolu, Me.colSkutHodSpolu, Me.colVykPlanSpolu, Me.colVykSkutSpolu})
        Me.gwPlanVykon.GridControl = Me.grPlanVykon
        Me.gwPlanVykon.Name = "gwPlanVykon"
        Me.gwPlanVykon.OptionsBehavior.Editable = False
        Me.gwPlanVykon.OptionsBehavior.ReadOnly = True
        Me.gwPlanVykon.OptionsSelection.MultiSelect = True
        Me.gwPlanVykon.OptionsView.ColumnAutoWidth = False
        Me.gwPlanVykon.OptionsView.ShowAutoFilterRow = True
        Me.gwPlanVykon.OptionsView.ShowFooter = True
        Me.gwPlanVykon.OptionsView.ShowGroupPanel = False
        Me.gwPlanVykon.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPriemPlanHodin, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colKodPlanPrac
        '
        Me.colKodPlanPrac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPlanPrac.AppearanceHeader.Options.UseFont = True
        Me.colKodPlanPrac.AppearanceHeader.Options.UseTextOptions = True
        Me.colKodPlanPrac.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colKodPlanPrac.FieldName = "KodPlanPrac"
        Me.colKodPlanPrac.Name = "colKodPlanPrac"
        Me.colKodPlanPrac.OptionsColumn.AllowMove = False
        '
        'colRok
        '
        Me.colRok.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRok.AppearanceHeader.Options.UseFont = True
        Me.colRok.AppearanceHeader.Options.UseTextOptions = True
        Me.colRok.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.OptionsColumn.AllowMove = False
        '
        'colKodPrac
        '
        Me.colKodPrac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKodPrac.AppearanceHeader.Options.UseFont = True
        Me.colKodPrac.AppearanceHeader.Options.UseTextOptions = True
        Me.colKodPrac.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colKodPrac.FieldName = "KodPrac"
        Me.colKodPrac.Name = "colKodPrac"
        Me.colKodPrac.OptionsColumn.AllowMove = False
        '
        'colSadzba
        '
        Me.colSadzba.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSadzba.AppearanceHeader.Options.UseFont = True
        Me.colSadzba.AppearanceHeader.Options.UseTextOptions = True
        Me.colSadzba.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSadzba.DisplayFormat.FormatString = "N2"
        Me.colSadzba.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSadzba.FieldName = "Sadzba"
        Me.colSadzba.Name = "colSadzba"
        Me.colSadzba.OptionsColumn.AllowMove = False
        Me.colSadzba.Visible = True
        Me.colSadzba.VisibleIndex = 1
        Me.colSadzba.Width = 80
        '
        'colPriemPlanHodin
        '
        Me.colPriemPlanHodin.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPriemPlanHodin.AppearanceHeader.Options.UseFont = True
        Me.colPriemPlanHodin.AppearanceHeader.Options.UseTextOptions = True
        Me.colPriemPlanHodin.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPriemPlanHodin.DisplayFormat.FormatString = "n2"
        Me.colPriemPlanHodin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPriemPlanHodin.FieldName = "PriemPlanHodin"
        Me.colPriemPlanHodin.Name = "colPriemPlanHodin"
        Me.colPriemPlanHodin.OptionsColumn.AllowMove = False
        '
        'colPlanMes01
        '
        Me.colPlanMes01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes01.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes01.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes01.Caption = "01 Plán Hod."
        Me.colPlanMes01.DisplayFormat.FormatString = "n2"
        Me.colPlanMes01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes01.FieldName = "PlanMes01"
        Me.colPlanMes01.Name = "colPlanMes01"
        Me.colPlanMes01.OptionsColumn.AllowMove = False
        Me.colPlanMes01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes01", "{0:N2}")})
        Me.colPlanMes01.Visible = True
        Me.colPlanMes01.VisibleIndex = 2
        Me.colPlanMes01.Width = 69
        '
        'colPlanMes02
        '
        Me.colPlanMes02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes02.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes02.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes02.Caption = "02 Plan Hod."
        Me.colPlanMes02.DisplayFormat.FormatString = "n2"
        Me.colPlanMes02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes02.FieldName = "PlanMes02"
        Me.colPlanMes02.Name = "colPlanMes02"
        Me.colPlanMes02.OptionsColumn.AllowMove = False
        Me.colPlanMes02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes02", "{0:N2}")})
        Me.colPlanMes02.Visible = True
        Me.colPlanMes02.VisibleIndex = 6
        Me.colPlanMes02.Width = 80
        '
        'colPlanMes03
        '
        Me.colPlanMes03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes03.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes03.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes03.Caption = "03 Plan Hod."
        Me.colPlanMes03.DisplayFormat.FormatString = "n2"
        Me.colPlanMes03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes03.FieldName = "PlanMes03"
        Me.colPlanMes03.Name = "colPlanMes03"
        Me.colPlanMes03.OptionsColumn.AllowMove = False
        Me.colPlanMes03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes03", "{0:N2}")})
        Me.colPlanMes03.Visible = True
        Me.colPlanMes03.VisibleIndex = 10
        '
        'colPlanMes04
        '
        Me.colPlanMes04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes04.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes04.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes04.Caption = "04 Plan Hod."
        Me.colPlanMes04.DisplayFormat.FormatString = "n2"
        Me.colPlanMes04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes04.FieldName = "PlanMes04"
        Me.colPlanMes04.Name = "colPlanMes04"
        Me.colPlanMes04.OptionsColumn.AllowMove = False
        Me.colPlanMes04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes04", "{0:N2}")})
        Me.colPlanMes04.Visible = True
        Me.colPlanMes04.VisibleIndex = 14
        '
        'colPlanMes05
        '
        Me.colPlanMes05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes05.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes05.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes05.Caption = "05  Plan Hod."
        Me.colPlanMes05.DisplayFormat.FormatString = "n2"
        Me.colPlanMes05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes05.FieldName = "PlanMes05"
        Me.colPlanMes05.Name = "colPlanMes05"
        Me.colPlanMes05.OptionsColumn.AllowMove = False
        Me.colPlanMes05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes05", "{0:N2}")})
        Me.colPlanMes05.Visible = True
        Me.colPlanMes05.VisibleIndex = 18
        '
        'colPlanMes06
        '
        Me.colPlanMes06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes06.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes06.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes06.Caption = "06 Plan Hod."
        Me.colPlanMes06.DisplayFormat.FormatString = "n2"
        Me.colPlanMes06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes06.FieldName = "PlanMes06"
        Me.colPlanMes06.Name = "colPlanMes06"
        Me.colPlanMes06.OptionsColumn.AllowMove = False
        Me.colPlanMes06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes06", "{0:N2}")})
        Me.colPlanMes06.Visible = True
        Me.colPlanMes06.VisibleIndex = 22
        '
        'colPlanMes07
        '
        Me.colPlanMes07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes07.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes07.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes07.Caption = "07 Plan Hod."
        Me.colPlanMes07.DisplayFormat.FormatString = "n2"
        Me.colPlanMes07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes07.FieldName = "PlanMes07"
        Me.colPlanMes07.Name = "colPlanMes07"
        Me.colPlanMes07.OptionsColumn.AllowMove = False
        Me.colPlanMes07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes07", "{0:N2}")})
        Me.colPlanMes07.Visible = True
        Me.colPlanMes07.VisibleIndex = 26
        '
        'colPlanMes08
        '
        Me.colPlanMes08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes08.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes08.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes08.Caption = "08 Plan Hod."
        Me.colPlanMes08.DisplayFormat.FormatString = "n2"
        Me.colPlanMes08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes08.FieldName = "PlanMes08"
        Me.colPlanMes08.Name = "colPlanMes08"
        Me.colPlanMes08.OptionsColumn.AllowMove = False
        Me.colPlanMes08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes08", "{0:N2}")})
        Me.colPlanMes08.Visible = True
        Me.colPlanMes08.VisibleIndex = 30
        '
        'colPlanMes09
        '
        Me.colPlanMes09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes09.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes09.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes09.Caption = "09 Plan Hod."
        Me.colPlanMes09.DisplayFormat.FormatString = "n2"
        Me.colPlanMes09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes09.FieldName = "PlanMes09"
        Me.colPlanMes09.Name = "colPlanMes09"
        Me.colPlanMes09.OptionsColumn.AllowMove = False
        Me.colPlanMes09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes09", "{0:N2}")})
        Me.colPlanMes09.Visible = True
        Me.colPlanMes09.VisibleIndex = 34
        '
        'colPlanMes10
        '
        Me.colPlanMes10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes10.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes10.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes10.Caption = "10 Plan Hod."
        Me.colPlanMes10.DisplayFormat.FormatString = "n2"
        Me.colPlanMes10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes10.FieldName = "PlanMes10"
        Me.colPlanMes10.Name = "colPlanMes10"
        Me.colPlanMes10.OptionsColumn.AllowMove = False
        Me.colPlanMes10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes10", "{0:N2}")})
        Me.colPlanMes10.Visible = True
        Me.colPlanMes10.VisibleIndex = 38
        '
        'colPlanMes11
        '
        Me.colPlanMes11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes11.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes11.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes11.Caption = "11 Plan Hod."
        Me.colPlanMes11.DisplayFormat.FormatString = "n2"
        Me.colPlanMes11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes11.FieldName = "PlanMes11"
        Me.colPlanMes11.Name = "colPlanMes11"
        Me.colPlanMes11.OptionsColumn.AllowMove = False
        Me.colPlanMes11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes11", "{0:N2}")})
        Me.colPlanMes11.Visible = True
        Me.colPlanMes11.VisibleIndex = 42
        '
        'colPlanMes12
        '
        Me.colPlanMes12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanMes12.AppearanceHeader.Options.UseFont = True
        Me.colPlanMes12.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMes12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPlanMes12.Caption = "12 Plan Hod."
        Me.colPlanMes12.DisplayFormat.FormatString = "n2"
        Me.colPlanMes12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMes12.FieldName = "PlanMes12"
        Me.colPlanMes12.Name = "colPlanMes12"
        Me.colPlanMes12.OptionsColumn.AllowMove = False
        Me.colPlanMes12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMes12", "{0:N2}")})
        Me.colPlanMes12.Visible = True
        Me.colPlanMes12.VisibleIndex = 46
        '
        'colSkutHod01
        '
        Me.colSkutHod01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod01.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod01.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod01.Caption = "01 Skut. Hod."
        Me.colSkutHod01.DisplayFormat.FormatString = "n2"
        Me.colSkutHod01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod01.FieldName = "SkutHod01"
        Me.colSkutHod01.Name = "colSkutHod01"
        Me.colSkutHod01.OptionsColumn.AllowMove = False
        Me.colSkutHod01.OptionsColumn.ReadOnly = True
        Me.colSkutHod01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod01", "{0:N2}")})
        Me.colSkutHod01.Visible = True
        Me.colSkutHod01.VisibleIndex = 3
        '
        'colSkutHod02
        '
        Me.colSkutHod02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod02.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod02.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod02.Caption = "02 Skut. Hod."
        Me.colSkutHod02.DisplayFormat.FormatString = "n2"
        Me.colSkutHod02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod02.FieldName = "SkutHod02"
        Me.colSkutHod02.Name = "colSkutHod02"
        Me.colSkutHod02.OptionsColumn.AllowMove = False
        Me.colSkutHod02.OptionsColumn.ReadOnly = True
        Me.colSkutHod02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod02", "{0:N2}")})
        Me.colSkutHod02.Visible = True
        Me.colSkutHod02.VisibleIndex = 7
        '
        'colSkutHod03
        '
        Me.colSkutHod03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod03.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod03.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod03.Caption = "03 Skut. Hod."
        Me.colSkutHod03.DisplayFormat.FormatString = "n2"
        Me.colSkutHod03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod03.FieldName = "SkutHod03"
        Me.colSkutHod03.Name = "colSkutHod03"
        Me.colSkutHod03.OptionsColumn.AllowMove = False
        Me.colSkutHod03.OptionsColumn.ReadOnly = True
        Me.colSkutHod03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod03", "{0:N2}")})
        Me.colSkutHod03.Visible = True
        Me.colSkutHod03.VisibleIndex = 11
        '
        'colSkutHod04
        '
        Me.colSkutHod04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod04.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod04.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod04.Caption = "04 Skut. Hod."
        Me.colSkutHod04.DisplayFormat.FormatString = "n2"
        Me.colSkutHod04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod04.FieldName = "SkutHod04"
        Me.colSkutHod04.Name = "colSkutHod04"
        Me.colSkutHod04.OptionsColumn.AllowMove = False
        Me.colSkutHod04.OptionsColumn.ReadOnly = True
        Me.colSkutHod04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod04", "{0:N2}")})
        Me.colSkutHod04.Visible = True
        Me.colSkutHod04.VisibleIndex = 15
        '
        'colSkutHod05
        '
        Me.colSkutHod05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod05.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod05.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod05.Caption = "05 Skut. Hod."
        Me.colSkutHod05.DisplayFormat.FormatString = "n2"
        Me.colSkutHod05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod05.FieldName = "SkutHod05"
        Me.colSkutHod05.Name = "colSkutHod05"
        Me.colSkutHod05.OptionsColumn.AllowMove = False
        Me.colSkutHod05.OptionsColumn.ReadOnly = True
        Me.colSkutHod05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod05", "{0:N2}")})
        Me.colSkutHod05.Visible = True
        Me.colSkutHod05.VisibleIndex = 19
        '
        'colSkutHod06
        '
        Me.colSkutHod06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod06.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod06.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod06.Caption = "06 Skut. Hod."
        Me.colSkutHod06.DisplayFormat.FormatString = "n2"
        Me.colSkutHod06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod06.FieldName = "SkutHod06"
        Me.colSkutHod06.Name = "colSkutHod06"
        Me.colSkutHod06.OptionsColumn.AllowMove = False
        Me.colSkutHod06.OptionsColumn.ReadOnly = True
        Me.colSkutHod06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod06", "{0:N2}")})
        Me.colSkutHod06.Visible = True
        Me.colSkutHod06.VisibleIndex = 23
        '
        'colSkutHod07
        '
        Me.colSkutHod07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod07.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod07.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod07.Caption = "07 Skut. Hod."
        Me.colSkutHod07.DisplayFormat.FormatString = "n2"
        Me.colSkutHod07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod07.FieldName = "SkutHod07"
        Me.colSkutHod07.Name = "colSkutHod07"
        Me.colSkutHod07.OptionsColumn.AllowMove = False
        Me.colSkutHod07.OptionsColumn.ReadOnly = True
        Me.colSkutHod07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod07", "{0:N2}")})
        Me.colSkutHod07.Visible = True
        Me.colSkutHod07.VisibleIndex = 27
        '
        'colSkutHod08
        '
        Me.colSkutHod08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod08.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod08.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod08.Caption = "08 Skut. Hod."
        Me.colSkutHod08.DisplayFormat.FormatString = "n2"
        Me.colSkutHod08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod08.FieldName = "SkutHod08"
        Me.colSkutHod08.Name = "colSkutHod08"
        Me.colSkutHod08.OptionsColumn.AllowMove = False
        Me.colSkutHod08.OptionsColumn.ReadOnly = True
        Me.colSkutHod08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod08", "{0:N2}")})
        Me.colSkutHod08.Visible = True
        Me.colSkutHod08.VisibleIndex = 31
        '
        'colSkutHod09
        '
        Me.colSkutHod09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod09.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod09.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod09.Caption = "09 Skut. Hod."
        Me.colSkutHod09.DisplayFormat.FormatString = "n2"
        Me.colSkutHod09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod09.FieldName = "SkutHod09"
        Me.colSkutHod09.Name = "colSkutHod09"
        Me.colSkutHod09.OptionsColumn.AllowMove = False
        Me.colSkutHod09.OptionsColumn.ReadOnly = True
        Me.colSkutHod09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod09", "{0:N2}")})
        Me.colSkutHod09.Visible = True
        Me.colSkutHod09.VisibleIndex = 35
        '
        'colSkutHod10
        '
        Me.colSkutHod10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod10.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod10.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod10.Caption = "10 Skut. Hod."
        Me.colSkutHod10.DisplayFormat.FormatString = "n2"
        Me.colSkutHod10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod10.FieldName = "SkutHod10"
        Me.colSkutHod10.Name = "colSkutHod10"
        Me.colSkutHod10.OptionsColumn.AllowMove = False
        Me.colSkutHod10.OptionsColumn.ReadOnly = True
        Me.colSkutHod10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod10", "{0:N2}")})
        Me.colSkutHod10.Visible = True
        Me.colSkutHod10.VisibleIndex = 39
        '
        'colSkutHod11
        '
        Me.colSkutHod11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod11.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod11.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod11.Caption = "11 Skut. Hod."
        Me.colSkutHod11.DisplayFormat.FormatString = "n2"
        Me.colSkutHod11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod11.FieldName = "SkutHod11"
        Me.colSkutHod11.Name = "colSkutHod11"
        Me.colSkutHod11.OptionsColumn.AllowMove = False
        Me.colSkutHod11.OptionsColumn.ReadOnly = True
        Me.colSkutHod11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod11", "{0:N2}")})
        Me.colSkutHod11.Visible = True
        Me.colSkutHod11.VisibleIndex = 43
        '
        'colSkutHod12
        '
        Me.colSkutHod12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod12.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod12.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSkutHod12.Caption = "12 Skut. Hod."
        Me.colSkutHod12.DisplayFormat.FormatString = "n2"
        Me.colSkutHod12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod12.FieldName = "SkutHod12"
        Me.colSkutHod12.Name = "colSkutHod12"
        Me.colSkutHod12.OptionsColumn.AllowMove = False
        Me.colSkutHod12.OptionsColumn.ReadOnly = True
        Me.colSkutHod12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod12", "{0:N2}")})
        Me.colSkutHod12.Visible = True
        Me.colSkutHod12.VisibleIndex = 47
        '
        'colVykonPlan01
        '
        Me.colVykonPlan01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan01.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan01.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan01.Caption = "01 Vyk. Plan"
        Me.colVykonPlan01.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan01.FieldName = "VykonPlan01"
        Me.colVykonPlan01.Name = "colVykonPlan01"
        Me.colVykonPlan01.OptionsColumn.AllowMove = False
        Me.colVykonPlan01.OptionsColumn.ReadOnly = True
        Me.colVykonPlan01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan01", "{0:N2}")})
        Me.colVykonPlan01.Visible = True
        Me.colVykonPlan01.VisibleIndex = 4
        '
        'colVykonPlan02
        '
        Me.colVykonPlan02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan02.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan02.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan02.Caption = "02 Vyk. Plan"
        Me.colVykonPlan02.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan02.FieldName = "VykonPlan02"
        Me.colVykonPlan02.Name = "colVykonPlan02"
        Me.colVykonPlan02.OptionsColumn.AllowMove = False
        Me.colVykonPlan02.OptionsColumn.ReadOnly = True
        Me.colVykonPlan02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan02", "{0:N2}")})
        Me.colVykonPlan02.Visible = True
        Me.colVykonPlan02.VisibleIndex = 8
        '
        'colVykonPlan03
        '
        Me.colVykonPlan03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan03.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan03.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan03.Caption = "03 Vyk. Plan"
        Me.colVykonPlan03.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan03.FieldName = "VykonPlan03"
        Me.colVykonPlan03.Name = "colVykonPlan03"
        Me.colVykonPlan03.OptionsColumn.AllowMove = False
        Me.colVykonPlan03.OptionsColumn.ReadOnly = True
        Me.colVykonPlan03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan03", "{0:N2}")})
        Me.colVykonPlan03.Visible = True
        Me.colVykonPlan03.VisibleIndex = 12
        '
        'colVykonPlan04
        '
        Me.colVykonPlan04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan04.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan04.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan04.Caption = "04 Vyk. Plan"
        Me.colVykonPlan04.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan04.FieldName = "VykonPlan04"
        Me.colVykonPlan04.Name = "colVykonPlan04"
        Me.colVykonPlan04.OptionsColumn.AllowMove = False
        Me.colVykonPlan04.OptionsColumn.ReadOnly = True
        Me.colVykonPlan04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan04", "{0:N2}")})
        Me.colVykonPlan04.Visible = True
        Me.colVykonPlan04.VisibleIndex = 16
        '
        'colVykonPlan05
        '
        Me.colVykonPlan05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan05.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan05.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan05.Caption = "05 Vyk. Plan"
        Me.colVykonPlan05.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan05.FieldName = "VykonPlan05"
        Me.colVykonPlan05.Name = "colVykonPlan05"
        Me.colVykonPlan05.OptionsColumn.AllowMove = False
        Me.colVykonPlan05.OptionsColumn.ReadOnly = True
        Me.colVykonPlan05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan05", "{0:N2}")})
        Me.colVykonPlan05.Visible = True
        Me.colVykonPlan05.VisibleIndex = 20
        '
        'colVykonPlan06
        '
        Me.colVykonPlan06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan06.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan06.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan06.Caption = "06 Vyk. Plan"
        Me.colVykonPlan06.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan06.FieldName = "VykonPlan06"
        Me.colVykonPlan06.Name = "colVykonPlan06"
        Me.colVykonPlan06.OptionsColumn.AllowMove = False
        Me.colVykonPlan06.OptionsColumn.ReadOnly = True
        Me.colVykonPlan06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan06", "{0:N2}")})
        Me.colVykonPlan06.Visible = True
        Me.colVykonPlan06.VisibleIndex = 24
        '
        'colVykonPlan07
        '
        Me.colVykonPlan07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan07.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan07.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan07.Caption = "07 Vyk. Plan"
        Me.colVykonPlan07.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan07.FieldName = "VykonPlan07"
        Me.colVykonPlan07.Name = "colVykonPlan07"
        Me.colVykonPlan07.OptionsColumn.AllowMove = False
        Me.colVykonPlan07.OptionsColumn.ReadOnly = True
        Me.colVykonPlan07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan07", "{0:N2}")})
        Me.colVykonPlan07.Visible = True
        Me.colVykonPlan07.VisibleIndex = 28
        '
        'colVykonPlan08
        '
        Me.colVykonPlan08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan08.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan08.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan08.Caption = "08 Vyk. Plan"
        Me.colVykonPlan08.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan08.FieldName = "VykonPlan08"
        Me.colVykonPlan08.Name = "colVykonPlan08"
        Me.colVykonPlan08.OptionsColumn.AllowMove = False
        Me.colVykonPlan08.OptionsColumn.ReadOnly = True
        Me.colVykonPlan08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan08", "{0:N2}")})
        Me.colVykonPlan08.Visible = True
        Me.colVykonPlan08.VisibleIndex = 32
        '
        'colVykonPlan09
        '
        Me.colVykonPlan09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan09.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan09.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan09.Caption = "09 Vyk. Plan"
        Me.colVykonPlan09.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan09.FieldName = "VykonPlan09"
        Me.colVykonPlan09.Name = "colVykonPlan09"
        Me.colVykonPlan09.OptionsColumn.AllowMove = False
        Me.colVykonPlan09.OptionsColumn.ReadOnly = True
        Me.colVykonPlan09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan09", "{0:N2}")})
        Me.colVykonPlan09.Visible = True
        Me.colVykonPlan09.VisibleIndex = 36
        '
        'colVykonPlan10
        '
        Me.colVykonPlan10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan10.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan10.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan10.Caption = "10 Vyk. Plan"
        Me.colVykonPlan10.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan10.FieldName = "VykonPlan10"
        Me.colVykonPlan10.Name = "colVykonPlan10"
        Me.colVykonPlan10.OptionsColumn.AllowMove = False
        Me.colVykonPlan10.OptionsColumn.ReadOnly = True
        Me.colVykonPlan10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan10", "{0:N2}")})
        Me.colVykonPlan10.Visible = True
        Me.colVykonPlan10.VisibleIndex = 40
        '
        'colVykonPlan11
        '
        Me.colVykonPlan11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan11.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan11.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan11.Caption = "11 Vyk. Plan"
        Me.colVykonPlan11.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan11.FieldName = "VykonPlan11"
        Me.colVykonPlan11.Name = "colVykonPlan11"
        Me.colVykonPlan11.OptionsColumn.AllowMove = False
        Me.colVykonPlan11.OptionsColumn.ReadOnly = True
        Me.colVykonPlan11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan11", "{0:N2}")})
        Me.colVykonPlan11.Visible = True
        Me.colVykonPlan11.VisibleIndex = 44
        '
        'colVykonPlan12
        '
        Me.colVykonPlan12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonPlan12.AppearanceHeader.Options.UseFont = True
        Me.colVykonPlan12.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonPlan12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonPlan12.Caption = "12  Vyk. Plan"
        Me.colVykonPlan12.DisplayFormat.FormatString = "n2"
        Me.colVykonPlan12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonPlan12.FieldName = "VykonPlan12"
        Me.colVykonPlan12.Name = "colVykonPlan12"
        Me.colVykonPlan12.OptionsColumn.AllowMove = False
        Me.colVykonPlan12.OptionsColumn.ReadOnly = True
        Me.colVykonPlan12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonPlan12", "{0:N2}")})
        Me.colVykonPlan12.Visible = True
        Me.colVykonPlan12.VisibleIndex = 48
        '
        'colVykonSkut01
        '
        Me.colVykonSkut01.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut01.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut01.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut01.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut01.Caption = "01 Vyk. Skut."
        Me.colVykonSkut01.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut01.FieldName = "VykonSkut01"
        Me.colVykonSkut01.Name = "colVykonSkut01"
        Me.colVykonSkut01.OptionsColumn.AllowMove = False
        Me.colVykonSkut01.OptionsColumn.ReadOnly = True
        Me.colVykonSkut01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut01", "{0:N2}")})
        Me.colVykonSkut01.Visible = True
        Me.colVykonSkut01.VisibleIndex = 5
        Me.colVykonSkut01.Width = 84
        '
        'colVykonSkut02
        '
        Me.colVykonSkut02.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut02.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut02.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut02.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut02.Caption = "02 Vyk. Skut."
        Me.colVykonSkut02.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut02.FieldName = "VykonSkut02"
        Me.colVykonSkut02.Name = "colVykonSkut02"
        Me.colVykonSkut02.OptionsColumn.AllowMove = False
        Me.colVykonSkut02.OptionsColumn.ReadOnly = True
        Me.colVykonSkut02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut02", "{0:N2}")})
        Me.colVykonSkut02.Visible = True
        Me.colVykonSkut02.VisibleIndex = 9
        '
        'colVykonSkut03
        '
        Me.colVykonSkut03.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut03.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut03.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut03.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut03.Caption = "03 Vyk. Skut."
        Me.colVykonSkut03.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut03.FieldName = "VykonSkut03"
        Me.colVykonSkut03.Name = "colVykonSkut03"
        Me.colVykonSkut03.OptionsColumn.AllowMove = False
        Me.colVykonSkut03.OptionsColumn.ReadOnly = True
        Me.colVykonSkut03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut03", "{0:N2}")})
        Me.colVykonSkut03.Visible = True
        Me.colVykonSkut03.VisibleIndex = 13
        '
        'colVykonSkut04
        '
        Me.colVykonSkut04.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut04.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut04.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut04.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut04.Caption = "04 Vyk. Skut."
        Me.colVykonSkut04.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut04.FieldName = "VykonSkut04"
        Me.colVykonSkut04.Name = "colVykonSkut04"
        Me.colVykonSkut04.OptionsColumn.AllowMove = False
        Me.colVykonSkut04.OptionsColumn.ReadOnly = True
        Me.colVykonSkut04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut04", "{0:N2}")})
        Me.colVykonSkut04.Visible = True
        Me.colVykonSkut04.VisibleIndex = 17
        '
        'colVykonSkut05
        '
        Me.colVykonSkut05.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut05.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut05.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut05.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut05.Caption = "05 Vyk. Skut."
        Me.colVykonSkut05.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut05.FieldName = "VykonSkut05"
        Me.colVykonSkut05.Name = "colVykonSkut05"
        Me.colVykonSkut05.OptionsColumn.AllowMove = False
        Me.colVykonSkut05.OptionsColumn.ReadOnly = True
        Me.colVykonSkut05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut05", "{0:N2}")})
        Me.colVykonSkut05.Visible = True
        Me.colVykonSkut05.VisibleIndex = 21
        '
        'colVykonSkut06
        '
        Me.colVykonSkut06.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut06.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut06.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut06.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut06.Caption = "06 Vyk. Skut."
        Me.colVykonSkut06.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut06.FieldName = "VykonSkut06"
        Me.colVykonSkut06.Name = "colVykonSkut06"
        Me.colVykonSkut06.OptionsColumn.AllowMove = False
        Me.colVykonSkut06.OptionsColumn.ReadOnly = True
        Me.colVykonSkut06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut06", "{0:N2}")})
        Me.colVykonSkut06.Visible = True
        Me.colVykonSkut06.VisibleIndex = 25
        '
        'colVykonSkut07
        '
        Me.colVykonSkut07.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut07.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut07.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut07.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut07.Caption = "07 Vyk. Skut."
        Me.colVykonSkut07.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut07.FieldName = "VykonSkut07"
        Me.colVykonSkut07.Name = "colVykonSkut07"
        Me.colVykonSkut07.OptionsColumn.AllowMove = False
        Me.colVykonSkut07.OptionsColumn.ReadOnly = True
        Me.colVykonSkut07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut07", "{0:N2}")})
        Me.colVykonSkut07.Visible = True
        Me.colVykonSkut07.VisibleIndex = 29
        '
        'colVykonSkut08
        '
        Me.colVykonSkut08.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut08.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut08.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut08.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut08.Caption = "08 Vyk. Skut."
        Me.colVykonSkut08.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut08.FieldName = "VykonSkut08"
        Me.colVykonSkut08.Name = "colVykonSkut08"
        Me.colVykonSkut08.OptionsColumn.AllowMove = False
        Me.colVykonSkut08.OptionsColumn.ReadOnly = True
        Me.colVykonSkut08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut08", "{0:N2}")})
        Me.colVykonSkut08.Visible = True
        Me.colVykonSkut08.VisibleIndex = 33
        '
        'colVykonSkut09
        '
        Me.colVykonSkut09.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut09.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut09.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut09.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut09.Caption = "09 Vyk. Skut."
        Me.colVykonSkut09.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut09.FieldName = "VykonSkut09"
        Me.colVykonSkut09.Name = "colVykonSkut09"
        Me.colVykonSkut09.OptionsColumn.AllowMove = False
        Me.colVykonSkut09.OptionsColumn.ReadOnly = True
        Me.colVykonSkut09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut09", "{0:N2}")})
        Me.colVykonSkut09.Visible = True
        Me.colVykonSkut09.VisibleIndex = 37
        '
        'colVykonSkut10
        '
        Me.colVykonSkut10.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut10.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut10.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut10.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut10.Caption = "10 Vyk. Skut."
        Me.colVykonSkut10.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut10.FieldName = "VykonSkut10"
        Me.colVykonSkut10.Name = "colVykonSkut10"
        Me.colVykonSkut10.OptionsColumn.AllowMove = False
        Me.colVykonSkut10.OptionsColumn.ReadOnly = True
        Me.colVykonSkut10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut10", "{0:N2}")})
        Me.colVykonSkut10.Visible = True
        Me.colVykonSkut10.VisibleIndex = 41
        '
        'colVykonSkut11
        '
        Me.colVykonSkut11.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut11.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut11.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut11.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut11.Caption = "11 Vyk. Skut."
        Me.colVykonSkut11.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut11.FieldName = "VykonSkut11"
        Me.colVykonSkut11.Name = "colVykonSkut11"
        Me.colVykonSkut11.OptionsColumn.AllowMove = False
        Me.colVykonSkut11.OptionsColumn.ReadOnly = True
        Me.colVykonSkut11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut11", "{0:N2}")})
        Me.colVykonSkut11.Visible = True
        Me.colVykonSkut11.VisibleIndex = 45
        '
        'colVykonSkut12
        '
        Me.colVykonSkut12.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colVykonSkut12.AppearanceCell.Options.UseBackColor = True
        Me.colVykonSkut12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykonSkut12.AppearanceHeader.Options.UseFont = True
        Me.colVykonSkut12.AppearanceHeader.Options.UseTextOptions = True
        Me.colVykonSkut12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVykonSkut12.Caption = "12 Vyk. Skut."
        Me.colVykonSkut12.DisplayFormat.FormatString = "n2"
        Me.colVykonSkut12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykonSkut12.FieldName = "VykonSkut12"
        Me.colVykonSkut12.Name = "colVykonSkut12"
        Me.colVykonSkut12.OptionsColumn.AllowMove = False
        Me.colVykonSkut12.OptionsColumn.ReadOnly = True
        Me.colVykonSkut12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VykonSkut12", "{0:N2}")})
        Me.colVykonSkut12.Visible = True
        Me.colVykonSkut12.VisibleIndex = 49
        '
        'colNazovPracoviska
        '
        Me.colNazovPracoviska.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colNazovPracoviska.AppearanceHeader.Options.UseFont = True
        Me.colNazovPracoviska.AppearanceHeader.Options.UseTextOptions = True
        Me.colNazovPracoviska.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNazovPracoviska.Caption = "Pracovisko"
        Me.colNazovPracoviska.FieldName = "NazovPracoviska"
        Me.colNazovPracoviska.Name = "colNazovPracoviska"
        Me.colNazovPracoviska.OptionsColumn.AllowMove = False
        Me.colNazovPracoviska.Visible = True
        Me.colNazovPracoviska.VisibleIndex = 0
        Me.colNazovPracoviska.Width = 219
        '
        'colPlanHodSpolu
        '
        Me.colPlanHodSpolu.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.colPlanHodSpolu.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanHodSpolu.AppearanceCell.Options.UseBackColor = True
        Me.colPlanHodSpolu.AppearanceCell.Options.UseFont = True
        Me.colPlanHodSpolu.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanHodSpolu.AppearanceHeader.Options.UseFont = True
        Me.colPlanHodSpolu.Caption = "Plán Hod. Spolu"
        Me.colPlanHodSpolu.DisplayFormat.FormatString = "N2"
        Me.colPlanHodSpolu.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanHodSpolu.FieldName = "PlanHodSpolu"
        Me.colPlanHodSpolu.Name = "colPlanHodSpolu"
        Me.colPlanHodSpolu.Visible = True
        Me.colPlanHodSpolu.VisibleIndex = 50
        '
        'colSkutHodSpolu
        '
        Me.colSkutHodSpolu.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.colSkutHodSpolu.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHodSpolu.AppearanceCell.Options.UseBackColor = True
        Me.colSkutHodSpolu.AppearanceCell.Options.UseFont = True
        Me.colSkutHodSpolu.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHodSpolu.AppearanceHeader.Options.UseFont = True
        Me.colSkutHodSpolu.Caption = "Skut. Hod. Spolu"
        Me.colSkutHodSpolu.DisplayFormat.FormatString = "N2"
        Me.colSkutHodSpolu.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHodSpolu.FieldName = "SkutHodSpolu"
        Me.colSkutHodSpolu.Name = "colSkutHodSpolu"
        Me.colSkutHodSpolu.Visible = True
        Me.colSkutHodSpolu.VisibleIndex = 51
        '
        'colVykPlanSpolu
        '
        Me.colVykPlanSpolu.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.colVykPlanSpolu.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykPlanSpolu.AppearanceCell.Options.UseBackColor = True
        Me.colVykPlanSpolu.AppearanceCell.Options.UseFont = True
        Me.colVykPlanSpolu.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykPlanSpolu.AppearanceHeader.Options.UseFont = True
        Me.colVykPlanSpolu.Caption = "Vyk. Plán Spolu"
        Me.colVykPlanSpolu.DisplayFormat.FormatString = "N2"
        Me.colVykPlanSpolu.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykPlanSpolu.FieldName = "VykPlanSpolu"
        Me.colVykPlanSpolu.Name = "colVykPlanSpolu"
        Me.colVykPlanSpolu.Visible = True
        Me.colVykPlanSpolu.VisibleIndex = 52
        '
        'colVykSkutSpolu
        '
        Me.colVykSkutSpolu.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.colVykSkutSpolu.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykSkutSpolu.AppearanceCell.Options.UseBackColor = True
        Me.colVykSkutSpolu.AppearanceCell.Options.UseFont = True
        Me.colVykSkutSpolu.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVykSkutSpolu.AppearanceHeader.Options.UseFont = True
        Me.colVykSkutSpolu.Caption = "Vyk. Skut. Spolu"
        Me.colVykSkutSpolu.DisplayFormat.FormatString = "N2"
        Me.colVykSkutSpolu.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVykSkutSpolu.FieldName = "VykSkutSpolu"
        Me.colVykSkutSpolu.Name = "colVykSkutSpolu"
        Me.colVykSkutSpolu.Visible = True
        Me.colVykSkutSpolu.VisibleIndex = 53
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCoJeVyluc)
        Me.PanelControl3.Controls.Add(Me.eVyluc)
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.vpRok)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1453, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCoJeVyluc
        '
        Me.eCoJeVyluc.Location = New System.Drawing.Point(697, 12)
        Me.eCoJeVyluc.Name = "eCoJeVyluc"
        Me.eCoJeVyluc.Size = New System.Drawing.Size(112, 23)
        Me.eCoJeVyluc.TabIndex = 28
        Me.eCoJeVyluc.Text = "Čo je vylúčené"
        '
        'eVyluc
        '
        Me.eVyluc.EditValue = True
        Me.eVyluc.Location = New System.Drawing.Point(573, 14)
        Me.eVyluc.Name = "eVyluc"
        Me.eVyluc.Properties.Caption = "Vylúčiť réžie ..."
        Me.eVyluc.Size = New System.Drawing.Size(118, 19)
        Me.eVyluc.TabIndex = 27
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1147, 14)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1061, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Rok:"
        '
        'vpRok
        '
        Me.vpRok.EditValue = ""
        Me.vpRok.Location = New System.Drawing.Point(79, 14)
        Me.vpRok.Name = "vpRok"
        Me.vpRok.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.vpRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpRok.Properties.PopupSizeable = True
        Me.vpRok.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.vpRok.Size = New System.Drawing.Size(100, 20)
        Me.vpRok.TabIndex = 11
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnExportXls.Location = New System.Drawing.Point(1319, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(31, 23)
        ToolTipTitleItem1.Text = "Exportne údaje do súboru v formáte Excel 2007 a viac."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.btnExportXls.SuperTip = SuperToolTip1
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1356, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(87, 23)
        ToolTipTitleItem2.Text = "Obnoví údaje zo servera."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.BT_obnovit.SuperTip = SuperToolTip2
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1477, 828)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1457, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPlanVykon
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1457, 758)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'V_PlanVykonMesPracTableAdapter
        '
        Me.V_PlanVykonMesPracTableAdapter.ClearBeforeFill = True
        '
        'F_VykonyPoPracMes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1477, 828)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_VykonyPoPracMes"
        Me.Text = "F_VykonyVyroby"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grPlanVykon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPlanVykonMesPracStlpec_DoplnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPlanVykon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grPlanVykon As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPlanVykon As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VPlanVykonMesPracStlpec_DoplnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_PlanVykonMesPracTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_PlanVykonMesPracStlpec_DoplnTableAdapter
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
    Friend WithEvents colSkutHod01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonPlan12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonSkut12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovPracoviska As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpRok As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPlanHodSpolu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHodSpolu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykPlanSpolu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykSkutSpolu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eCoJeVyluc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eVyluc As DevExpress.XtraEditors.CheckEdit
End Class
