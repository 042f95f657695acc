<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PlanPridHodn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PlanPridHodn))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grPridHodnPlan = New DevExpress.XtraGrid.GridControl()
        Me.TPridanaHodnotaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPlanPridHodn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanVynosy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanMatNakl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciNazovPracoviska = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ciCisloPrac = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnUlozit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVytvAktPlan = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.vpRok = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T_PridHodnPlanTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_PridHodnPlanTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grPridHodnPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPridanaHodnotaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPlanPridHodn, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grPridHodnPlan)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1224, 702)
        Me.LayoutControl1.TabIndex = 26
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grPridHodnPlan
        '
        Me.grPridHodnPlan.DataSource = Me.TPridanaHodnotaBindingSource
        Me.grPridHodnPlan.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPridHodnPlan.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPridHodnPlan.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPridHodnPlan.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPridHodnPlan.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grPridHodnPlan.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPridHodnPlan.Location = New System.Drawing.Point(12, 62)
        Me.grPridHodnPlan.MainView = Me.gwPlanPridHodn
        Me.grPridHodnPlan.Name = "grPridHodnPlan"
        Me.grPridHodnPlan.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciNazovPracoviska, Me.ciCisloPrac})
        Me.grPridHodnPlan.Size = New System.Drawing.Size(1200, 628)
        Me.grPridHodnPlan.TabIndex = 30
        Me.grPridHodnPlan.UseEmbeddedNavigator = True
        Me.grPridHodnPlan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPlanPridHodn})
        '
        'TPridanaHodnotaBindingSource
        '
        Me.TPridanaHodnotaBindingSource.DataMember = "T_PridHodnPlan"
        Me.TPridanaHodnotaBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPlanPridHodn
        '
        Me.gwPlanPridHodn.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gwPlanPridHodn.Appearance.FooterPanel.Options.UseFont = True
        Me.gwPlanPridHodn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKod, Me.colRok, Me.colMesiac, Me.colPlanVynosy, Me.colPlanMatNakl})
        Me.gwPlanPridHodn.GridControl = Me.grPridHodnPlan
        Me.gwPlanPridHodn.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMatNakl", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanVynosy", Me.colPlanVynosy, "{0:n2}")})
        Me.gwPlanPridHodn.Name = "gwPlanPridHodn"
        Me.gwPlanPridHodn.OptionsSelection.MultiSelect = True
        Me.gwPlanPridHodn.OptionsView.ColumnAutoWidth = False
        Me.gwPlanPridHodn.OptionsView.ShowAutoFilterRow = True
        Me.gwPlanPridHodn.OptionsView.ShowFooter = True
        Me.gwPlanPridHodn.OptionsView.ShowGroupPanel = False
        '
        'colKod
        '
        Me.colKod.FieldName = "Kod"
        Me.colKod.Name = "colKod"
        '
        'colRok
        '
        Me.colRok.AppearanceCell.Options.UseTextOptions = True
        Me.colRok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRok.Caption = "Rok"
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.OptionsColumn.AllowEdit = False
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 0
        '
        'colMesiac
        '
        Me.colMesiac.AppearanceCell.Options.UseTextOptions = True
        Me.colMesiac.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMesiac.Caption = "Mesiac"
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        Me.colMesiac.OptionsColumn.AllowEdit = False
        Me.colMesiac.Visible = True
        Me.colMesiac.VisibleIndex = 1
        '
        'colPlanVynosy
        '
        Me.colPlanVynosy.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanVynosy.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanVynosy.Caption = "Plán výnosov"
        Me.colPlanVynosy.DisplayFormat.FormatString = "n2"
        Me.colPlanVynosy.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanVynosy.FieldName = "PlanVynosy"
        Me.colPlanVynosy.Name = "colPlanVynosy"
        Me.colPlanVynosy.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanVynosy", "{0:n2}")})
        Me.colPlanVynosy.Visible = True
        Me.colPlanVynosy.VisibleIndex = 2
        Me.colPlanVynosy.Width = 101
        '
        'colPlanMatNakl
        '
        Me.colPlanMatNakl.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanMatNakl.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPlanMatNakl.Caption = "Plán materiál"
        Me.colPlanMatNakl.DisplayFormat.FormatString = "n2"
        Me.colPlanMatNakl.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanMatNakl.FieldName = "PlanMatNakl"
        Me.colPlanMatNakl.Name = "colPlanMatNakl"
        Me.colPlanMatNakl.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanMatNakl", "{0:n2}")})
        Me.colPlanMatNakl.Visible = True
        Me.colPlanMatNakl.VisibleIndex = 3
        Me.colPlanMatNakl.Width = 109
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
        Me.PanelControl3.Controls.Add(Me.btnUlozit)
        Me.PanelControl3.Controls.Add(Me.btnVytvAktPlan)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Controls.Add(Me.vpRok)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1200, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'btnUlozit
        '
        Me.btnUlozit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUlozit.Image = CType(resources.GetObject("btnUlozit.Image"), System.Drawing.Image)
        Me.btnUlozit.Location = New System.Drawing.Point(1039, 11)
        Me.btnUlozit.Name = "btnUlozit"
        Me.btnUlozit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem1.Text = "Uloží zmeny. Zmeny sa tiež ukladajú priebežne pri opustení aktualizovaného záznamu" & _
    "."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnUlozit.SuperTip = SuperToolTip1
        Me.btnUlozit.TabIndex = 16
        Me.btnUlozit.Text = "Uložiť"
        '
        'btnVytvAktPlan
        '
        Me.btnVytvAktPlan.Image = CType(resources.GetObject("btnVytvAktPlan.Image"), System.Drawing.Image)
        Me.btnVytvAktPlan.Location = New System.Drawing.Point(200, 11)
        Me.btnVytvAktPlan.Name = "btnVytvAktPlan"
        Me.btnVytvAktPlan.Size = New System.Drawing.Size(167, 23)
        ToolTipItem2.Text = "Vytvorí alebo aktualizuje plán pre zvolený rok." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ak už pracovisko v dano rok" & _
    "u je tak ho preskočí, inak pridá toto pracovisko do tohoto roku."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnVytvAktPlan.SuperTip = SuperToolTip2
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
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1006, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1120, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem3.Text = "Obnoví údaje zo servera."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BT_obnovit.SuperTip = SuperToolTip3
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
        Me.vpRok.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1224, 702)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1204, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPridHodnPlan
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1204, 632)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'T_PridHodnPlanTableAdapter
        '
        Me.T_PridHodnPlanTableAdapter.ClearBeforeFill = True
        '
        'F_PlanPridHodn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1224, 702)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_PlanPridHodn"
        Me.Text = "F_PlanPridHodn"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grPridHodnPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPridanaHodnotaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPlanPridHodn, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grPridHodnPlan As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPlanPridHodn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciNazovPracoviska As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciCisloPrac As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUlozit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVytvAktPlan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents vpRok As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents TPridanaHodnotaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_PridHodnPlanTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_PridHodnPlanTableAdapter
    Friend WithEvents colKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanVynosy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanMatNakl As DevExpress.XtraGrid.Columns.GridColumn
End Class
