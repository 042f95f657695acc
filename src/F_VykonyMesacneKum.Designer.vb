<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VykonyMesacneKum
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
        Dim Range1 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim Range2 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim Range3 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_VykonyMesacneKum))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleNeedleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.ArcScaleSpindleCapComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent()
        Me.grVykonyMes = New DevExpress.XtraGrid.GridControl()
        Me.VVykVyrMes_Kumul_DoplBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwVykonyMes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanHod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanVyk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutHod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkutVyk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercVyk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKritVyk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKritHod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpRok = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grVykonyMes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VVykVyrMes_Kumul_DoplBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwVykonyMes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.GaugeControl1)
        Me.LayoutControl1.Controls.Add(Me.grVykonyMes)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(-1280, 300, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1339, 773)
        Me.LayoutControl1.TabIndex = 28
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Location = New System.Drawing.Point(834, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(493, 39)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Location = New System.Drawing.Point(16, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(267, 23)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "AKTUÁLNY VÝKON VÝROBY"
        '
        'GaugeControl1
        '
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge1})
        Me.GaugeControl1.Location = New System.Drawing.Point(834, 105)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(493, 656)
        Me.GaugeControl1.TabIndex = 28
        '
        'CircularGauge1
        '
        Me.CircularGauge1.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.ArcScaleBackgroundLayerComponent1})
        Me.CircularGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 481, 644)
        Me.CircularGauge1.Name = "CircularGauge1"
        Me.CircularGauge1.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent1})
        Me.CircularGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent1})
        Me.CircularGauge1.SpindleCaps.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent() {Me.ArcScaleSpindleCapComponent1})
        '
        'ArcScaleBackgroundLayerComponent1
        '
        Me.ArcScaleBackgroundLayerComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleBackgroundLayerComponent1.Name = "bg"
        Me.ArcScaleBackgroundLayerComponent1.ScaleCenterPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.695!)
        Me.ArcScaleBackgroundLayerComponent1.ShapeType = CType(((CType((DevExpress.XtraGauges.Core.Model.ArcShapeType.[Default] Or DevExpress.XtraGauges.Core.Model.ArcShapeType.Thick), DevExpress.XtraGauges.Core.Model.ArcShapeType) _
            Or DevExpress.XtraGauges.Core.Model.ArcShapeType.Rounded) _
            Or DevExpress.XtraGauges.Core.Model.ArcShapeType.Half), DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType)
        Me.ArcScaleBackgroundLayerComponent1.Size = New System.Drawing.SizeF(250.0!, 179.0!)
        Me.ArcScaleBackgroundLayerComponent1.ZOrder = 1000
        '
        'ArcScaleComponent1
        '
        Me.ArcScaleComponent1.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ArcScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 165.0!)
        Me.ArcScaleComponent1.EndAngle = 0.0!
        Me.ArcScaleComponent1.MajorTickCount = 6
        Me.ArcScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent1.MajorTickmark.ShapeOffset = -13.0!
        Me.ArcScaleComponent1.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Circular4
        Me.ArcScaleComponent1.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.Centripetal
        Me.ArcScaleComponent1.MaxValue = 150.0!
        Me.ArcScaleComponent1.MinorTickCount = 4
        Me.ArcScaleComponent1.MinorTickmark.ShapeOffset = -9.0!
        Me.ArcScaleComponent1.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Circular5
        Me.ArcScaleComponent1.Name = "scale1"
        Me.ArcScaleComponent1.RadiusX = 98.0!
        Me.ArcScaleComponent1.RadiusY = 98.0!
        Range1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Range1.EndThickness = 14.0!
        Range1.EndValue = 70.0!
        Range1.Name = "Range0"
        Range1.ShapeOffset = 0.0!
        Range1.StartThickness = 14.0!
        Range2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Yellow")
        Range2.EndThickness = 14.0!
        Range2.EndValue = 100.0!
        Range2.Name = "Range1"
        Range2.ShapeOffset = 0.0!
        Range2.StartThickness = 14.0!
        Range2.StartValue = 70.0!
        Range3.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Lime")
        Range3.EndThickness = 14.0!
        Range3.EndValue = 150.0!
        Range3.Name = "Range2"
        Range3.ShapeOffset = 0.0!
        Range3.StartThickness = 14.0!
        Range3.StartValue = 100.0!
        Me.ArcScaleComponent1.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {Range1, Range2, Range3})
        Me.ArcScaleComponent1.StartAngle = -180.0!
        Me.ArcScaleComponent1.Value = 22.0!
        '
        'ArcScaleNeedleComponent1
        '
        Me.ArcScaleNeedleComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleNeedleComponent1.EndOffset = 3.0!
        Me.ArcScaleNeedleComponent1.Name = "needle"
        Me.ArcScaleNeedleComponent1.ShapeType = CType(((CType(CType((DevExpress.XtraGauges.Core.Model.ArcNeedleShapeType.Medium Or DevExpress.XtraGauges.Core.Model.ArcNeedleShapeType.Spindle), DevExpress.XtraGauges.Core.Model.ArcNeedleShapeType), DevExpress.XtraGauges.Core.Model.NeedleShapeType) _
            Or DevExpress.XtraGauges.Core.Model.NeedleShapeType.CircleBase) _
            Or DevExpress.XtraGauges.Core.Model.NeedleShapeType.CircleBase1), DevExpress.XtraGauges.Core.Model.NeedleShapeType)
        Me.ArcScaleNeedleComponent1.ZOrder = -50
        '
        'ArcScaleSpindleCapComponent1
        '
        Me.ArcScaleSpindleCapComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleSpindleCapComponent1.Name = "circularGauge1_SpindleCap1"
        Me.ArcScaleSpindleCapComponent1.ShapeType = CType((DevExpress.XtraGauges.Core.Model.SpindleCapShapeType.ArcScale Or DevExpress.XtraGauges.Core.Model.SpindleCapShapeType.Small), DevExpress.XtraGauges.Core.Model.SpindleCapShapeType)
        Me.ArcScaleSpindleCapComponent1.Size = New System.Drawing.SizeF(25.0!, 25.0!)
        Me.ArcScaleSpindleCapComponent1.ZOrder = -100
        '
        'grVykonyMes
        '
        Me.grVykonyMes.DataSource = Me.VVykVyrMes_Kumul_DoplBindingSource
        '
        'grVykonyMes.EmbeddedNavigator
        '
        Me.grVykonyMes.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grVykonyMes.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grVykonyMes.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grVykonyMes.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grVykonyMes.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grVykonyMes.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grVykonyMes.Location = New System.Drawing.Point(12, 62)
        Me.grVykonyMes.MainView = Me.gwVykonyMes
        Me.grVykonyMes.Name = "grVykonyMes"
        Me.grVykonyMes.Size = New System.Drawing.Size(818, 699)
        Me.grVykonyMes.TabIndex = 27
        Me.grVykonyMes.UseEmbeddedNavigator = True
        Me.grVykonyMes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwVykonyMes})
        '
        'VVykVyrMes_Kumul_DoplBindingSource
        '
        Me.VVykVyrMes_Kumul_DoplBindingSource.DataMember = "V_VykVyrMes_Kumul_Dopl"
        Me.VVykVyrMes_Kumul_DoplBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwVykonyMes
        '
        Me.gwVykonyMes.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gwVykonyMes.Appearance.FooterPanel.Options.UseFont = True
        Me.gwVykonyMes.ColumnPanelRowHeight = 50
        Me.gwVykonyMes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRok, Me.colMesiac, Me.colPlanHod, Me.colPlanVyk, Me.colSkutHod, Me.colSkutVyk, Me.colPercVyk, Me.colKritVyk, Me.colKritHod})
        Me.gwVykonyMes.GridControl = Me.grVykonyMes
        Me.gwVykonyMes.Name = "gwVykonyMes"
        Me.gwVykonyMes.OptionsBehavior.Editable = False
        Me.gwVykonyMes.OptionsBehavior.ReadOnly = True
        Me.gwVykonyMes.OptionsSelection.MultiSelect = True
        Me.gwVykonyMes.OptionsView.ColumnAutoWidth = False
        Me.gwVykonyMes.OptionsView.ShowAutoFilterRow = True
        Me.gwVykonyMes.OptionsView.ShowFooter = True
        Me.gwVykonyMes.OptionsView.ShowGroupPanel = False
        '
        'colRok
        '
        Me.colRok.AppearanceCell.Options.UseTextOptions = True
        Me.colRok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRok.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRok.AppearanceHeader.Options.UseFont = True
        Me.colRok.AppearanceHeader.Options.UseTextOptions = True
        Me.colRok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 0
        Me.colRok.Width = 55
        '
        'colMesiac
        '
        Me.colMesiac.AppearanceCell.Options.UseTextOptions = True
        Me.colMesiac.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMesiac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMesiac.AppearanceHeader.Options.UseFont = True
        Me.colMesiac.AppearanceHeader.Options.UseTextOptions = True
        Me.colMesiac.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        Me.colMesiac.Visible = True
        Me.colMesiac.VisibleIndex = 1
        Me.colMesiac.Width = 59
        '
        'colPlanHod
        '
        Me.colPlanHod.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanHod.AppearanceHeader.Options.UseFont = True
        Me.colPlanHod.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanHod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPlanHod.Caption = "Plán hod."
        Me.colPlanHod.DisplayFormat.FormatString = "N2"
        Me.colPlanHod.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanHod.FieldName = "PlanHod"
        Me.colPlanHod.Name = "colPlanHod"
        Me.colPlanHod.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanHod", "{0:N2}")})
        Me.colPlanHod.Visible = True
        Me.colPlanHod.VisibleIndex = 2
        Me.colPlanHod.Width = 95
        '
        'colPlanVyk
        '
        Me.colPlanVyk.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPlanVyk.AppearanceHeader.Options.UseFont = True
        Me.colPlanVyk.AppearanceHeader.Options.UseTextOptions = True
        Me.colPlanVyk.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPlanVyk.Caption = "Plán výkon"
        Me.colPlanVyk.DisplayFormat.FormatString = "N2"
        Me.colPlanVyk.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPlanVyk.FieldName = "PlanVyk"
        Me.colPlanVyk.Name = "colPlanVyk"
        Me.colPlanVyk.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PlanVyk", "{0:N2}")})
        Me.colPlanVyk.Visible = True
        Me.colPlanVyk.VisibleIndex = 5
        Me.colPlanVyk.Width = 95
        '
        'colSkutHod
        '
        Me.colSkutHod.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutHod.AppearanceHeader.Options.UseFont = True
        Me.colSkutHod.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutHod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSkutHod.Caption = "Skut. hod."
        Me.colSkutHod.DisplayFormat.FormatString = "N2"
        Me.colSkutHod.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutHod.FieldName = "SkutHod"
        Me.colSkutHod.Name = "colSkutHod"
        Me.colSkutHod.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutHod", "{0:N2}")})
        Me.colSkutHod.Visible = True
        Me.colSkutHod.VisibleIndex = 3
        Me.colSkutHod.Width = 95
        '
        'colSkutVyk
        '
        Me.colSkutVyk.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSkutVyk.AppearanceHeader.Options.UseFont = True
        Me.colSkutVyk.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkutVyk.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSkutVyk.Caption = "Skut. výkon"
        Me.colSkutVyk.DisplayFormat.FormatString = "N2"
        Me.colSkutVyk.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSkutVyk.FieldName = "SkutVyk"
        Me.colSkutVyk.Name = "colSkutVyk"
        Me.colSkutVyk.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SkutVyk", "{0:N2}")})
        Me.colSkutVyk.Visible = True
        Me.colSkutVyk.VisibleIndex = 6
        Me.colSkutVyk.Width = 95
        '
        'colPercVyk
        '
        Me.colPercVyk.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPercVyk.AppearanceHeader.Options.UseFont = True
        Me.colPercVyk.AppearanceHeader.Options.UseTextOptions = True
        Me.colPercVyk.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPercVyk.Caption = "Skut. / Plán [%]"
        Me.colPercVyk.DisplayFormat.FormatString = "N2"
        Me.colPercVyk.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercVyk.FieldName = "PercVyk"
        Me.colPercVyk.Name = "colPercVyk"
        Me.colPercVyk.OptionsColumn.ReadOnly = True
        Me.colPercVyk.Visible = True
        Me.colPercVyk.VisibleIndex = 8
        Me.colPercVyk.Width = 100
        '
        'colKritVyk
        '
        Me.colKritVyk.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKritVyk.AppearanceHeader.Options.UseFont = True
        Me.colKritVyk.AppearanceHeader.Options.UseTextOptions = True
        Me.colKritVyk.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKritVyk.Caption = "Kritický výkon"
        Me.colKritVyk.DisplayFormat.FormatString = "N2"
        Me.colKritVyk.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKritVyk.FieldName = "KritVyk"
        Me.colKritVyk.Name = "colKritVyk"
        Me.colKritVyk.OptionsColumn.ReadOnly = True
        Me.colKritVyk.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KritVyk", "{0:N2}")})
        Me.colKritVyk.Visible = True
        Me.colKritVyk.VisibleIndex = 7
        Me.colKritVyk.Width = 95
        '
        'colKritHod
        '
        Me.colKritHod.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colKritHod.AppearanceHeader.Options.UseFont = True
        Me.colKritHod.AppearanceHeader.Options.UseTextOptions = True
        Me.colKritHod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKritHod.Caption = "Krit. hod."
        Me.colKritHod.DisplayFormat.FormatString = "n2"
        Me.colKritHod.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKritHod.FieldName = "KritHod"
        Me.colKritHod.Name = "colKritHod"
        Me.colKritHod.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KritHod", "{0:N2}")})
        Me.colKritHod.Visible = True
        Me.colKritHod.VisibleIndex = 4
        Me.colKritHod.Width = 95
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.vpRok)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1315, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1009, 14)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(923, 17)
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
        Me.vpRok.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1181, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(31, 23)
        ToolTipItem1.Text = "Exportne údaje do súboru v formáte Excel 2007 a viac."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnExportXls.SuperTip = SuperToolTip1
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1218, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(87, 23)
        ToolTipItem2.Text = "Obnoví údaje zo servera."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BT_obnovit.SuperTip = SuperToolTip2
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1339, 773)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1319, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grVykonyMes
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(822, 703)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GaugeControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(822, 93)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(497, 660)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(822, 50)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 43)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(104, 43)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(497, 43)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'F_VykonyMesacneKum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1339, 773)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_VykonyMesacneKum"
        Me.Text = "F_VykonyMesacneKum"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grVykonyMes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VVykVyrMes_Kumul_DoplBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwVykonyMes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grVykonyMes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwVykonyMes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanHod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanVyk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutHod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkutVyk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercVyk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKritVyk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpRok As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VVykVyrMes_Kumul_DoplBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge1 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Private WithEvents ArcScaleBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent
    Private WithEvents ArcScaleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Private WithEvents ArcScaleSpindleCapComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colKritHod As DevExpress.XtraGrid.Columns.GridColumn
End Class
