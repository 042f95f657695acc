<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_ObjSkutocnost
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ObjSkutocnost))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.eTypGrafu = New DevExpress.XtraEditors.RadioGroup()
        Me.btnGrafToXls = New DevExpress.XtraEditors.SimpleButton()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.grObj = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.VObjednavkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.fieldSpolSkratka = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSpoluSDph = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSpoluBezDPH = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatum = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCisloZak = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatumRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatumRokMes = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatumRokQ = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDatumRokTyzd = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPocet = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFirma = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMesiac = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eVybObdobia = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grObj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VObjednavkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eVybObdobia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.grObj)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1443, 392, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1307, 779)
        Me.LayoutControl1.TabIndex = 25
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.eTypGrafu)
        Me.PanelControl2.Controls.Add(Me.btnGrafToXls)
        Me.PanelControl2.Location = New System.Drawing.Point(142, 502)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1153, 28)
        Me.PanelControl2.TabIndex = 27
        '
        'eTypGrafu
        '
        Me.eTypGrafu.EditValue = CType(1S, Short)
        Me.eTypGrafu.Location = New System.Drawing.Point(5, 3)
        Me.eTypGrafu.Name = "eTypGrafu"
        Me.eTypGrafu.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.eTypGrafu.Properties.Appearance.Options.UseBackColor = True
        Me.eTypGrafu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.eTypGrafu.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Stĺpcový"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Čiarový")})
        Me.eTypGrafu.Size = New System.Drawing.Size(162, 23)
        Me.eTypGrafu.TabIndex = 11
        '
        'btnGrafToXls
        '
        Me.btnGrafToXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrafToXls.Image = CType(resources.GetObject("btnGrafToXls.Image"), System.Drawing.Image)
        Me.btnGrafToXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGrafToXls.Location = New System.Drawing.Point(1121, 2)
        Me.btnGrafToXls.Name = "btnGrafToXls"
        Me.btnGrafToXls.Size = New System.Drawing.Size(27, 23)
        Me.btnGrafToXls.TabIndex = 9
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.grObj
        XyDiagram1.AxisX.Title.Text = "Mesiac"
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Label.NumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
        XyDiagram1.AxisY.Label.NumericOptions.Precision = 0
        XyDiagram1.AxisY.Title.Text = "Spolu bez DPH Počet"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Legend.MaxHorizontalPercentage = 30.0R
        Me.ChartControl1.Location = New System.Drawing.Point(142, 534)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "Series"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Auto
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ChartControl1.Size = New System.Drawing.Size(1153, 233)
        Me.ChartControl1.TabIndex = 26
        '
        'grObj
        '
        Me.grObj.DataSource = Me.VObjednavkyBindingSource
        Me.grObj.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldSpolSkratka, Me.fieldSpoluSDph, Me.fieldSpoluBezDPH, Me.fieldDatum, Me.fieldCisloZak, Me.fieldDatumRok, Me.fieldDatumRokMes, Me.fieldDatumRokQ, Me.fieldDatumRokTyzd, Me.fieldPocet, Me.fieldFirma, Me.fieldMesiac, Me.fieldRok})
        Me.grObj.Location = New System.Drawing.Point(142, 62)
        Me.grObj.Name = "grObj"
        Me.grObj.OptionsDataField.RowHeaderWidth = 197
        Me.grObj.Size = New System.Drawing.Size(1153, 431)
        Me.grObj.TabIndex = 10
        '
        'VObjednavkyBindingSource
        '
        Me.VObjednavkyBindingSource.DataMember = "V_Objednavky"
        Me.VObjednavkyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldSpolSkratka
        '
        Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldSpolSkratka.AreaIndex = 0
        Me.fieldSpolSkratka.Caption = "Spoločnosť"
        Me.fieldSpolSkratka.FieldName = "SpolSkratka"
        Me.fieldSpolSkratka.Name = "fieldSpolSkratka"
        Me.fieldSpolSkratka.Width = 189
        '
        'fieldSpoluSDph
        '
        Me.fieldSpoluSDph.AreaIndex = 3
        Me.fieldSpoluSDph.Caption = "Spolu s DPH"
        Me.fieldSpoluSDph.FieldName = "SpoluSDph"
        Me.fieldSpoluSDph.Name = "fieldSpoluSDph"
        '
        'fieldSpoluBezDPH
        '
        Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldSpoluBezDPH.AreaIndex = 0
        Me.fieldSpoluBezDPH.Caption = "Spolu bez DPH"
        Me.fieldSpoluBezDPH.FieldName = "SpoluBezDPH"
        Me.fieldSpoluBezDPH.Name = "fieldSpoluBezDPH"
        Me.fieldSpoluBezDPH.Width = 89
        '
        'fieldDatum
        '
        Me.fieldDatum.AreaIndex = 2
        Me.fieldDatum.Caption = "Dátum"
        Me.fieldDatum.FieldName = "Datum"
        Me.fieldDatum.Name = "fieldDatum"
        '
        'fieldCisloZak
        '
        Me.fieldCisloZak.AreaIndex = 5
        Me.fieldCisloZak.Caption = "Zákazka"
        Me.fieldCisloZak.FieldName = "CisloZak"
        Me.fieldCisloZak.Name = "fieldCisloZak"
        '
        'fieldDatumRok
        '
        Me.fieldDatumRok.AreaIndex = 0
        Me.fieldDatumRok.Caption = "Rok"
        Me.fieldDatumRok.FieldName = "DatumRok"
        Me.fieldDatumRok.Name = "fieldDatumRok"
        '
        'fieldDatumRokMes
        '
        Me.fieldDatumRokMes.AreaIndex = 6
        Me.fieldDatumRokMes.Caption = "Mesiac"
        Me.fieldDatumRokMes.FieldName = "DatumRokMes"
        Me.fieldDatumRokMes.Name = "fieldDatumRokMes"
        Me.fieldDatumRokMes.Width = 152
        '
        'fieldDatumRokQ
        '
        Me.fieldDatumRokQ.AreaIndex = 1
        Me.fieldDatumRokQ.Caption = "Q."
        Me.fieldDatumRokQ.FieldName = "DatumRokQ"
        Me.fieldDatumRokQ.Name = "fieldDatumRokQ"
        '
        'fieldDatumRokTyzd
        '
        Me.fieldDatumRokTyzd.AreaIndex = 4
        Me.fieldDatumRokTyzd.Caption = "Týždeň"
        Me.fieldDatumRokTyzd.FieldName = "DatumRokTyzd"
        Me.fieldDatumRokTyzd.Name = "fieldDatumRokTyzd"
        '
        'fieldPocet
        '
        Me.fieldPocet.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPocet.AreaIndex = 1
        Me.fieldPocet.Caption = "Počet"
        Me.fieldPocet.FieldName = "Pocet"
        Me.fieldPocet.Name = "fieldPocet"
        Me.fieldPocet.Width = 90
        '
        'fieldFirma
        '
        Me.fieldFirma.AreaIndex = 7
        Me.fieldFirma.Caption = "Odberateľ"
        Me.fieldFirma.FieldName = "Firma"
        Me.fieldFirma.Name = "fieldFirma"
        '
        'fieldMesiac
        '
        Me.fieldMesiac.AreaIndex = 9
        Me.fieldMesiac.FieldName = "Mesiac"
        Me.fieldMesiac.Name = "fieldMesiac"
        '
        'fieldRok
        '
        Me.fieldRok.AreaIndex = 8
        Me.fieldRok.FieldName = "Rok"
        Me.fieldRok.Name = "fieldRok"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eVybObdobia)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(126, 705)
        Me.PanelControl1.TabIndex = 25
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(95, 53)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem1.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 20
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(95, 30)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem2.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 19
        '
        'eVybObdobia
        '
        Me.eVybObdobia.EditValue = CType(2S, Short)
        Me.eVybObdobia.Location = New System.Drawing.Point(10, 105)
        Me.eVybObdobia.Name = "eVybObdobia"
        Me.eVybObdobia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Po týždňoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Po mesiacoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3S, Short), "Po štvrťrokoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4S, Short), "Po rokoch")})
        Me.eVybObdobia.Size = New System.Drawing.Size(105, 112)
        Me.eVybObdobia.TabIndex = 18
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Dátum Od - Do:"
        '
        'eDo
        '
        Me.eDo.EditValue = Nothing
        Me.eDo.Location = New System.Drawing.Point(5, 56)
        Me.eDo.Name = "eDo"
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.eDo.Size = New System.Drawing.Size(88, 20)
        Me.eDo.TabIndex = 9
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(5, 30)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.eOd.Size = New System.Drawing.Size(88, 20)
        Me.eOd.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1283, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(992, 13)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 17
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(906, 16)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1149, 10)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(14, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(96, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Popis výberu."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1203, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem3.Text = "Obnoví údaje zo servera."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BT_obnovit.SuperTip = SuperToolTip3
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem3, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.SplitterItem1, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1307, 779)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1287, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(130, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(130, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(130, 709)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grObj
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(130, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1157, 435)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ChartControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(130, 522)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1157, 237)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.CustomizationFormText = "SplitterItem1"
        Me.SplitterItem1.Location = New System.Drawing.Point(130, 485)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(1157, 5)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PanelControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(130, 490)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(104, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1157, 32)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'F_ObjSkutocnost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1307, 779)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_ObjSkutocnost"
        Me.Text = "F_DosleObjPoObd"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grObj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VObjednavkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eVybObdobia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grObj As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As SQLDataDS
    Friend WithEvents VObjednavkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fieldSpolSkratka As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSpoluSDph As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSpoluBezDPH As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatum As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCisloZak As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatumRok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatumRokMes As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatumRokQ As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDatumRokTyzd As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPocet As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnGrafToXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitterItem1 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eTypGrafu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fieldFirma As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMesiac As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents eVybObdobia As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
End Class
