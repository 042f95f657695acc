<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_DatovaZostava_PocetnostVyroby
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_DatovaZostava_PocetnostVyroby))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTlacGraf = New DevExpress.XtraEditors.SimpleButton()
        Me.eZobrTrend = New DevExpress.XtraEditors.CheckEdit()
        Me.eZobrLabel = New DevExpress.XtraEditors.RadioGroup()
        Me.eTypGrafu = New DevExpress.XtraEditors.RadioGroup()
        Me.btnGrafToXls = New DevExpress.XtraEditors.SimpleButton()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.V_ZvarackyZaznamyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ZvarackyZaznamyTableAdapter()
        Me.grZvarackyZaznamy = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.VZvarackyZaznamyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.fieldCasZvarania1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVyrobenyDielec1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPracovnik1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Rok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Mesiac = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldden1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatum = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSpotrebakWhod = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.smenaField = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldZapnutie = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVypnutie = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDobaChoduStroja = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDobaChoduStrojaMin = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDobaChoduStrojaHod = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCasZvaraniaHod = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCasZvaraniaMin = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVypnutieChyba = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVypnutieNormal = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb16711 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb16712 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb99999 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb11124 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb11216 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocetChyb382 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTyzden = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDobaVUdrzbeMin = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDobaVChybeMin = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldChybaPrerusenieUzivatelom = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.vpTyp = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.vpDatumDo = New DevExpress.XtraEditors.DateEdit()
        Me.vpDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.vpZariadenie = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.eZobrTrend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eZobrLabel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grZvarackyZaznamy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZvarackyZaznamyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.vpTyp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.ChartControl1)
        Me.LayoutControl1.Controls.Add(Me.grZvarackyZaznamy)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1443, 392, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1643, 1016)
        Me.LayoutControl1.TabIndex = 28
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnTlacGraf)
        Me.PanelControl2.Controls.Add(Me.eZobrTrend)
        Me.PanelControl2.Controls.Add(Me.eZobrLabel)
        Me.PanelControl2.Controls.Add(Me.eTypGrafu)
        Me.PanelControl2.Controls.Add(Me.btnGrafToXls)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 627)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1619, 32)
        Me.PanelControl2.TabIndex = 27
        '
        'btnTlacGraf
        '
        Me.btnTlacGraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlacGraf.Image = CType(resources.GetObject("btnTlacGraf.Image"), System.Drawing.Image)
        Me.btnTlacGraf.Location = New System.Drawing.Point(1539, 4)
        Me.btnTlacGraf.Name = "btnTlacGraf"
        Me.btnTlacGraf.Size = New System.Drawing.Size(75, 23)
        Me.btnTlacGraf.TabIndex = 52
        Me.btnTlacGraf.Text = "Tlač graf"
        '
        'eZobrTrend
        '
        Me.eZobrTrend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eZobrTrend.Location = New System.Drawing.Point(1205, 6)
        Me.eZobrTrend.Name = "eZobrTrend"
        Me.eZobrTrend.Properties.Caption = "Trend"
        Me.eZobrTrend.Size = New System.Drawing.Size(57, 19)
        Me.eZobrTrend.TabIndex = 51
        '
        'eZobrLabel
        '
        Me.eZobrLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eZobrLabel.EditValue = CType(False, Object)
        Me.eZobrLabel.Location = New System.Drawing.Point(1268, 4)
        Me.eZobrLabel.Name = "eZobrLabel"
        Me.eZobrLabel.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.eZobrLabel.Properties.Appearance.Options.UseBackColor = True
        Me.eZobrLabel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.eZobrLabel.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Zobraz hodn."), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nezobr. hodnoty")})
        Me.eZobrLabel.Size = New System.Drawing.Size(204, 23)
        Me.eZobrLabel.TabIndex = 50
        '
        'eTypGrafu
        '
        Me.eTypGrafu.EditValue = CType(1, Short)
        Me.eTypGrafu.Location = New System.Drawing.Point(5, 5)
        Me.eTypGrafu.Name = "eTypGrafu"
        Me.eTypGrafu.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.eTypGrafu.Properties.Appearance.Options.UseBackColor = True
        Me.eTypGrafu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.eTypGrafu.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Stĺpcový"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Čiarový")})
        Me.eTypGrafu.Size = New System.Drawing.Size(162, 23)
        Me.eTypGrafu.TabIndex = 10
        '
        'btnGrafToXls
        '
        Me.btnGrafToXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrafToXls.Image = CType(resources.GetObject("btnGrafToXls.Image"), System.Drawing.Image)
        Me.btnGrafToXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGrafToXls.Location = New System.Drawing.Point(1496, 4)
        Me.btnGrafToXls.Name = "btnGrafToXls"
        Me.btnGrafToXls.Size = New System.Drawing.Size(27, 23)
        Me.btnGrafToXls.TabIndex = 9
        '
        'ChartControl1
        '
        Me.ChartControl1.DataAdapter = Me.V_ZvarackyZaznamyTableAdapter
        Me.ChartControl1.DataSource = Me.grZvarackyZaznamy
        XyDiagram1.AxisX.Title.Text = "Rok Mesiac"
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Label.NumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
        XyDiagram1.AxisY.Label.NumericOptions.Precision = 0
        XyDiagram1.AxisY.Title.Text = "Vyrobených dielcov [ks]"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Legend.MaxHorizontalPercentage = 30.0R
        Me.ChartControl1.Location = New System.Drawing.Point(12, 663)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "Series"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ChartControl1.Size = New System.Drawing.Size(1619, 341)
        Me.ChartControl1.TabIndex = 26
        '
        'V_ZvarackyZaznamyTableAdapter
        '
        Me.V_ZvarackyZaznamyTableAdapter.ClearBeforeFill = True
        '
        'grZvarackyZaznamy
        '
        Me.grZvarackyZaznamy.DataSource = Me.VZvarackyZaznamyBindingSource
        Me.grZvarackyZaznamy.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCasZvarania1, Me.fieldVyrobenyDielec1, Me.fieldPracovnik1, Me.Rok, Me.Mesiac, Me.fieldden1, Me.fieldDatum, Me.fieldSpotrebakWhod, Me.smenaField, Me.fieldZapnutie, Me.fieldVypnutie, Me.fieldDobaChoduStroja, Me.fieldDobaChoduStrojaMin, Me.fieldDobaChoduStrojaHod, Me.fieldCasZvaraniaHod, Me.fieldCasZvaraniaMin, Me.fieldVypnutieChyba, Me.fieldVypnutieNormal, Me.fieldPocetChyb16711, Me.fieldPocetChyb16712, Me.fieldPocetChyb99999, Me.fieldPocetChyb11124, Me.fieldPocetChyb11216, Me.fieldPocetChyb382, Me.fieldTyzden, Me.fieldDobaVUdrzbeMin, Me.fieldDobaVChybeMin, Me.fieldChybaPrerusenieUzivatelom})
        Me.grZvarackyZaznamy.Location = New System.Drawing.Point(12, 91)
        Me.grZvarackyZaznamy.Name = "grZvarackyZaznamy"
        Me.grZvarackyZaznamy.Size = New System.Drawing.Size(1619, 527)
        Me.grZvarackyZaznamy.TabIndex = 10
        '
        'VZvarackyZaznamyBindingSource
        '
        Me.VZvarackyZaznamyBindingSource.DataMember = "V_ZvarackyZaznamy"
        Me.VZvarackyZaznamyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldCasZvarania1
        '
        Me.fieldCasZvarania1.AreaIndex = 7
        Me.fieldCasZvarania1.Caption = "Efektívny čas [sek.]"
        Me.fieldCasZvarania1.CellFormat.FormatString = "n0"
        Me.fieldCasZvarania1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCasZvarania1.FieldName = "CasZvarania"
        Me.fieldCasZvarania1.Name = "fieldCasZvarania1"
        Me.fieldCasZvarania1.Width = 136
        '
        'fieldVyrobenyDielec1
        '
        Me.fieldVyrobenyDielec1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVyrobenyDielec1.AreaIndex = 0
        Me.fieldVyrobenyDielec1.Caption = "Vyrobených dielcov [ks]"
        Me.fieldVyrobenyDielec1.FieldName = "VyrobenyDielec"
        Me.fieldVyrobenyDielec1.Name = "fieldVyrobenyDielec1"
        Me.fieldVyrobenyDielec1.Width = 129
        '
        'fieldPracovnik1
        '
        Me.fieldPracovnik1.AreaIndex = 0
        Me.fieldPracovnik1.Caption = "Pracovnik"
        Me.fieldPracovnik1.FieldName = "Pracovnik"
        Me.fieldPracovnik1.Name = "fieldPracovnik1"
        '
        'Rok
        '
        Me.Rok.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.Rok.AreaIndex = 0
        Me.Rok.Caption = "Rok"
        Me.Rok.FieldName = "rok"
        Me.Rok.Name = "Rok"
        Me.Rok.Width = 241
        '
        'Mesiac
        '
        Me.Mesiac.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.Mesiac.AreaIndex = 1
        Me.Mesiac.Caption = "Mesiac"
        Me.Mesiac.FieldName = "mesiac"
        Me.Mesiac.Name = "Mesiac"
        '
        'fieldden1
        '
        Me.fieldden1.AreaIndex = 3
        Me.fieldden1.Caption = "Deň"
        Me.fieldden1.FieldName = "den"
        Me.fieldden1.Name = "fieldden1"
        '
        'fieldDatum
        '
        Me.fieldDatum.AreaIndex = 1
        Me.fieldDatum.Caption = "Dátum"
        Me.fieldDatum.FieldName = "datum"
        Me.fieldDatum.Name = "fieldDatum"
        '
        'fieldSpotrebakWhod
        '
        Me.fieldSpotrebakWhod.AreaIndex = 6
        Me.fieldSpotrebakWhod.Caption = "Spotreba [kW/hod]"
        Me.fieldSpotrebakWhod.CellFormat.FormatString = "n2"
        Me.fieldSpotrebakWhod.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldSpotrebakWhod.FieldName = "Spotreba_kW_hod"
        Me.fieldSpotrebakWhod.Name = "fieldSpotrebakWhod"
        Me.fieldSpotrebakWhod.Width = 139
        '
        'smenaField
        '
        Me.smenaField.AreaIndex = 2
        Me.smenaField.Caption = "Zmena"
        Me.smenaField.FieldName = "Smena"
        Me.smenaField.Name = "smenaField"
        '
        'fieldZapnutie
        '
        Me.fieldZapnutie.AreaIndex = 5
        Me.fieldZapnutie.Caption = "Počet zapnutí"
        Me.fieldZapnutie.FieldName = "Zapnutie"
        Me.fieldZapnutie.Name = "fieldZapnutie"
        '
        'fieldVypnutie
        '
        Me.fieldVypnutie.AreaIndex = 4
        Me.fieldVypnutie.Caption = "Počet vypnutí"
        Me.fieldVypnutie.FieldName = "Vypnutie"
        Me.fieldVypnutie.Name = "fieldVypnutie"
        '
        'fieldDobaChoduStroja
        '
        Me.fieldDobaChoduStroja.AreaIndex = 8
        Me.fieldDobaChoduStroja.Caption = "Doba chodu stroja [sek.]"
        Me.fieldDobaChoduStroja.CellFormat.FormatString = "n0"
        Me.fieldDobaChoduStroja.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDobaChoduStroja.FieldName = "DobaChoduStroja"
        Me.fieldDobaChoduStroja.Name = "fieldDobaChoduStroja"
        '
        'fieldDobaChoduStrojaMin
        '
        Me.fieldDobaChoduStrojaMin.AreaIndex = 9
        Me.fieldDobaChoduStrojaMin.Caption = "Doba chodu stroja [min.]"
        Me.fieldDobaChoduStrojaMin.CellFormat.FormatString = "n2"
        Me.fieldDobaChoduStrojaMin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDobaChoduStrojaMin.FieldName = "DobaChoduStrojaMin"
        Me.fieldDobaChoduStrojaMin.Name = "fieldDobaChoduStrojaMin"
        '
        'fieldDobaChoduStrojaHod
        '
        Me.fieldDobaChoduStrojaHod.AreaIndex = 10
        Me.fieldDobaChoduStrojaHod.Caption = "Doba chodu stroja [hod.]"
        Me.fieldDobaChoduStrojaHod.CellFormat.FormatString = "n2"
        Me.fieldDobaChoduStrojaHod.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDobaChoduStrojaHod.FieldName = "DobaChoduStrojaHod"
        Me.fieldDobaChoduStrojaHod.Name = "fieldDobaChoduStrojaHod"
        '
        'fieldCasZvaraniaHod
        '
        Me.fieldCasZvaraniaHod.AreaIndex = 14
        Me.fieldCasZvaraniaHod.Caption = "Efektívny čas [hod.]"
        Me.fieldCasZvaraniaHod.CellFormat.FormatString = "n2"
        Me.fieldCasZvaraniaHod.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCasZvaraniaHod.FieldName = "CasZvaraniaHod"
        Me.fieldCasZvaraniaHod.Name = "fieldCasZvaraniaHod"
        '
        'fieldCasZvaraniaMin
        '
        Me.fieldCasZvaraniaMin.AreaIndex = 15
        Me.fieldCasZvaraniaMin.Caption = "Efektívny čas [min.]"
        Me.fieldCasZvaraniaMin.CellFormat.FormatString = "n2"
        Me.fieldCasZvaraniaMin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCasZvaraniaMin.FieldName = "CasZvaraniaMin"
        Me.fieldCasZvaraniaMin.Name = "fieldCasZvaraniaMin"
        '
        'fieldVypnutieChyba
        '
        Me.fieldVypnutieChyba.AreaIndex = 16
        Me.fieldVypnutieChyba.FieldName = "VypnutieChyba"
        Me.fieldVypnutieChyba.Name = "fieldVypnutieChyba"
        '
        'fieldVypnutieNormal
        '
        Me.fieldVypnutieNormal.AreaIndex = 17
        Me.fieldVypnutieNormal.FieldName = "VypnutieNormal"
        Me.fieldVypnutieNormal.Name = "fieldVypnutieNormal"
        '
        'fieldPocetChyb16711
        '
        Me.fieldPocetChyb16711.AreaIndex = 11
        Me.fieldPocetChyb16711.Caption = "Chyba 16711"
        Me.fieldPocetChyb16711.FieldName = "PocetChyb16711"
        Me.fieldPocetChyb16711.Name = "fieldPocetChyb16711"
        '
        'fieldPocetChyb16712
        '
        Me.fieldPocetChyb16712.AreaIndex = 19
        Me.fieldPocetChyb16712.Caption = "Chyba 16712"
        Me.fieldPocetChyb16712.FieldName = "PocetChyb16712"
        Me.fieldPocetChyb16712.Name = "fieldPocetChyb16712"
        '
        'fieldPocetChyb99999
        '
        Me.fieldPocetChyb99999.AreaIndex = 18
        Me.fieldPocetChyb99999.Caption = "Chyba 99999"
        Me.fieldPocetChyb99999.FieldName = "PocetChyb99999"
        Me.fieldPocetChyb99999.Name = "fieldPocetChyb99999"
        '
        'fieldPocetChyb11124
        '
        Me.fieldPocetChyb11124.AreaIndex = 20
        Me.fieldPocetChyb11124.Caption = "Chyba 11124"
        Me.fieldPocetChyb11124.FieldName = "PocetChyb11124"
        Me.fieldPocetChyb11124.Name = "fieldPocetChyb11124"
        '
        'fieldPocetChyb11216
        '
        Me.fieldPocetChyb11216.AreaIndex = 21
        Me.fieldPocetChyb11216.Caption = "Chyba 11124"
        Me.fieldPocetChyb11216.FieldName = "PocetChyb11216"
        Me.fieldPocetChyb11216.Name = "fieldPocetChyb11216"
        '
        'fieldPocetChyb382
        '
        Me.fieldPocetChyb382.AreaIndex = 22
        Me.fieldPocetChyb382.Caption = "Chyba 382"
        Me.fieldPocetChyb382.FieldName = "PocetChyb382"
        Me.fieldPocetChyb382.Name = "fieldPocetChyb382"
        '
        'fieldTyzden
        '
        Me.fieldTyzden.AreaIndex = 23
        Me.fieldTyzden.Caption = "Týždeň"
        Me.fieldTyzden.FieldName = "Tyzden"
        Me.fieldTyzden.Name = "fieldTyzden"
        '
        'fieldDobaVUdrzbeMin
        '
        Me.fieldDobaVUdrzbeMin.AreaIndex = 13
        Me.fieldDobaVUdrzbeMin.Caption = "Mimo prevádzky z iného titulu (údržba ...) [min.]"
        Me.fieldDobaVUdrzbeMin.CellFormat.FormatString = "n0"
        Me.fieldDobaVUdrzbeMin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDobaVUdrzbeMin.FieldName = "DobaVUdrzbeMin"
        Me.fieldDobaVUdrzbeMin.Name = "fieldDobaVUdrzbeMin"
        '
        'fieldDobaVChybeMin
        '
        Me.fieldDobaVChybeMin.AreaIndex = 12
        Me.fieldDobaVChybeMin.Caption = "V chybe [min.]"
        Me.fieldDobaVChybeMin.CellFormat.FormatString = "n0"
        Me.fieldDobaVChybeMin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDobaVChybeMin.FieldName = "DobaVChybeMin"
        Me.fieldDobaVChybeMin.Name = "fieldDobaVChybeMin"
        '
        'fieldChybaPrerusenieUzivatelom
        '
        Me.fieldChybaPrerusenieUzivatelom.AreaIndex = 24
        Me.fieldChybaPrerusenieUzivatelom.FieldName = "ChybaPrerusenieUzivatelom"
        Me.fieldChybaPrerusenieUzivatelom.Name = "fieldChybaPrerusenieUzivatelom"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnTlac)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.vpTyp)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.vpDatumDo)
        Me.PanelControl3.Controls.Add(Me.vpDatumOd)
        Me.PanelControl3.Controls.Add(Me.vpZariadenie)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1619, 75)
        Me.PanelControl3.TabIndex = 14
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1415, 28)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 43
        Me.btnTlac.Text = "Tlač"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1496, 28)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 42
        '
        'vpTyp
        '
        Me.vpTyp.EditValue = 1
        Me.vpTyp.Location = New System.Drawing.Point(311, 11)
        Me.vpTyp.Name = "vpTyp"
        Me.vpTyp.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.vpTyp.Properties.Appearance.Options.UseBackColor = True
        Me.vpTyp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.vpTyp.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Po zmenách"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Po dňoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Po týždňoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Po mesiacoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Po rokoch")})
        Me.vpTyp.Size = New System.Drawing.Size(274, 55)
        Me.vpTyp.TabIndex = 40
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(803, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Zariadenie - stroj"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(649, 11)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl2.TabIndex = 38
        Me.LabelControl2.Text = "Obdobie OD - DO"
        '
        'vpDatumDo
        '
        Me.vpDatumDo.EditValue = Nothing
        Me.vpDatumDo.Location = New System.Drawing.Point(697, 34)
        Me.vpDatumDo.Name = "vpDatumDo"
        Me.vpDatumDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumDo.Size = New System.Drawing.Size(100, 20)
        Me.vpDatumDo.TabIndex = 37
        '
        'vpDatumOd
        '
        Me.vpDatumOd.EditValue = Nothing
        Me.vpDatumOd.Location = New System.Drawing.Point(591, 34)
        Me.vpDatumOd.Name = "vpDatumOd"
        Me.vpDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumOd.Size = New System.Drawing.Size(100, 20)
        Me.vpDatumOd.TabIndex = 36
        '
        'vpZariadenie
        '
        Me.vpZariadenie.EditValue = "33074193"
        Me.vpZariadenie.Location = New System.Drawing.Point(803, 34)
        Me.vpZariadenie.Name = "vpZariadenie"
        Me.vpZariadenie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpZariadenie.Properties.Items.AddRange(New Object() {"33074193", "33242320", "33242321", "04180"})
        Me.vpZariadenie.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.vpZariadenie.Size = New System.Drawing.Size(137, 20)
        Me.vpZariadenie.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lPopis.Location = New System.Drawing.Point(5, 11)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(173, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "POČETNOSŤ VÝROBY"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1539, 28)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem1.Text = "Obnoví údaje zo servera."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BT_obnovit.SuperTip = SuperToolTip1
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.SplitterItem1, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1643, 1016)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PanelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 79)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(104, 79)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1623, 79)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grZvarackyZaznamy
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 79)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1623, 531)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ChartControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 651)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1623, 345)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.CustomizationFormText = "SplitterItem1"
        Me.SplitterItem1.Location = New System.Drawing.Point(0, 610)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(1623, 5)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PanelControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 615)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 36)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(104, 36)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1623, 36)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'F_DatovaZostava_PocetnostVyroby
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1643, 1016)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_DatovaZostava_PocetnostVyroby"
        Me.Text = "F_DatovaZostava_PocetnostVyroby"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.eZobrTrend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eZobrLabel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grZvarackyZaznamy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZvarackyZaznamyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.vpTyp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eTypGrafu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnGrafToXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents grZvarackyZaznamy As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitterItem1 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents V_ZvarackyZaznamyTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ZvarackyZaznamyTableAdapter
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VZvarackyZaznamyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fieldCasZvarania1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVyrobenyDielec1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPracovnik1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Rok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Mesiac As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldden1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatum As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSpotrebakWhod As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents smenaField As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldZapnutie As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents vpZariadenie As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents vpTyp As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpDatumDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents vpDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTlacGraf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eZobrTrend As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eZobrLabel As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fieldVypnutie As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDobaChoduStroja As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDobaChoduStrojaMin As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDobaChoduStrojaHod As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCasZvaraniaHod As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCasZvaraniaMin As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVypnutieChyba As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVypnutieNormal As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb16711 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb16712 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb99999 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb11124 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb11216 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocetChyb382 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTyzden As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDobaVUdrzbeMin As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDobaVChybeMin As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldChybaPrerusenieUzivatelom As DevExpress.XtraPivotGrid.PivotGridField
End Class
