<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_DatovaZostava_HistorickeZaznamy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_DatovaZostava_HistorickeZaznamy))
        Dim ChartControl1_XYDiagram As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.eTypGrafu = New DevExpress.XtraEditors.RadioGroup()
        Me.btnGrafToXls = New DevExpress.XtraEditors.SimpleButton()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.grZvarackyZaznamy = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.VZvarackyZaznamyPoDnochBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_ZvarackyZaznamyPoDnochTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ZvarackyZaznamyPoDnochTableAdapter()
        Me.fieldDatum1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldZvaracka1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVyrobenychDielcov1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCasZapnutiaStroja1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCasVypnutiaStroja1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldRok1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMesiac1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldden1 = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ChartControl1_XYDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grZvarackyZaznamy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZvarackyZaznamyPoDnochBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Size = New System.Drawing.Size(1625, 998)
        Me.LayoutControl1.TabIndex = 29
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.eTypGrafu)
        Me.PanelControl2.Controls.Add(Me.btnGrafToXls)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 580)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1601, 32)
        Me.PanelControl2.TabIndex = 27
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
        Me.btnGrafToXls.Location = New System.Drawing.Point(1569, 5)
        Me.btnGrafToXls.Name = "btnGrafToXls"
        Me.btnGrafToXls.Size = New System.Drawing.Size(27, 23)
        Me.btnGrafToXls.TabIndex = 9
        '
        'ChartControl1
        '
        Me.ChartControl1.DataAdapter = Me.V_ZvarackyZaznamyPoDnochTableAdapter
        Me.ChartControl1.DataSource = Me.grZvarackyZaznamy
        ChartControl1_XYDiagram.AxisX.Title.Text = "Rok Mesiac den Cas Zapnutia Stroja Cas Vypnutia Stroja Vyrobenych Dielcov"
        ChartControl1_XYDiagram.AxisX.VisibleInPanesSerializable = "-1"
        ChartControl1_XYDiagram.AxisY.Label.NumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
        ChartControl1_XYDiagram.AxisY.Label.NumericOptions.Precision = 0
        ChartControl1_XYDiagram.AxisY.Title.Text = "Čas zvárania [sekúnd]"
        ChartControl1_XYDiagram.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = ChartControl1_XYDiagram
        Me.ChartControl1.Legend.MaxHorizontalPercentage = 30.0R
        Me.ChartControl1.Location = New System.Drawing.Point(12, 616)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "Series"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ChartControl1.Size = New System.Drawing.Size(1601, 370)
        Me.ChartControl1.TabIndex = 26
        '
        'grZvarackyZaznamy
        '
        Me.grZvarackyZaznamy.DataSource = Me.VZvarackyZaznamyPoDnochBindingSource
        Me.grZvarackyZaznamy.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldDatum1, Me.fieldZvaracka1, Me.fieldVyrobenychDielcov1, Me.fieldCasZapnutiaStroja1, Me.fieldCasVypnutiaStroja1, Me.fieldRok1, Me.fieldMesiac1, Me.fieldden1})
        Me.grZvarackyZaznamy.Location = New System.Drawing.Point(12, 62)
        Me.grZvarackyZaznamy.Name = "grZvarackyZaznamy"
        Me.grZvarackyZaznamy.Size = New System.Drawing.Size(1601, 509)
        Me.grZvarackyZaznamy.TabIndex = 10
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1601, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(14, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(170, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "HISTORICKÉ ZÁZNAMY"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1521, 11)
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1625, 998)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1605, 50)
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
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1605, 513)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ChartControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 604)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1605, 374)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.CustomizationFormText = "SplitterItem1"
        Me.SplitterItem1.Location = New System.Drawing.Point(0, 563)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(1605, 5)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PanelControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 568)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 36)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(104, 36)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1605, 36)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VZvarackyZaznamyPoDnochBindingSource
        '
        Me.VZvarackyZaznamyPoDnochBindingSource.DataMember = "V_ZvarackyZaznamyPoDnoch"
        Me.VZvarackyZaznamyPoDnochBindingSource.DataSource = Me.SQLDataDS
        '
        'V_ZvarackyZaznamyPoDnochTableAdapter
        '
        Me.V_ZvarackyZaznamyPoDnochTableAdapter.ClearBeforeFill = True
        '
        'fieldDatum1
        '
        Me.fieldDatum1.AreaIndex = 0
        Me.fieldDatum1.Caption = "Datum"
        Me.fieldDatum1.FieldName = "Datum"
        Me.fieldDatum1.Name = "fieldDatum1"
        '
        'fieldZvaracka1
        '
        Me.fieldZvaracka1.AreaIndex = 1
        Me.fieldZvaracka1.Caption = "Zvaracka"
        Me.fieldZvaracka1.FieldName = "Zvaracka"
        Me.fieldZvaracka1.Name = "fieldZvaracka1"
        '
        'fieldVyrobenychDielcov1
        '
        Me.fieldVyrobenychDielcov1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldVyrobenychDielcov1.AreaIndex = 5
        Me.fieldVyrobenychDielcov1.Caption = "Vyrobenych Dielcov"
        Me.fieldVyrobenychDielcov1.FieldName = "VyrobenychDielcov"
        Me.fieldVyrobenychDielcov1.Name = "fieldVyrobenychDielcov1"
        '
        'fieldCasZapnutiaStroja1
        '
        Me.fieldCasZapnutiaStroja1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldCasZapnutiaStroja1.AreaIndex = 3
        Me.fieldCasZapnutiaStroja1.Caption = "Cas Zapnutia Stroja"
        Me.fieldCasZapnutiaStroja1.FieldName = "CasZapnutiaStroja"
        Me.fieldCasZapnutiaStroja1.Name = "fieldCasZapnutiaStroja1"
        '
        'fieldCasVypnutiaStroja1
        '
        Me.fieldCasVypnutiaStroja1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldCasVypnutiaStroja1.AreaIndex = 4
        Me.fieldCasVypnutiaStroja1.Caption = "Cas Vypnutia Stroja"
        Me.fieldCasVypnutiaStroja1.FieldName = "CasVypnutiaStroja"
        Me.fieldCasVypnutiaStroja1.Name = "fieldCasVypnutiaStroja1"
        '
        'fieldRok1
        '
        Me.fieldRok1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldRok1.AreaIndex = 0
        Me.fieldRok1.Caption = "Rok"
        Me.fieldRok1.FieldName = "Rok"
        Me.fieldRok1.Name = "fieldRok1"
        '
        'fieldMesiac1
        '
        Me.fieldMesiac1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMesiac1.AreaIndex = 1
        Me.fieldMesiac1.Caption = "Mesiac"
        Me.fieldMesiac1.FieldName = "Mesiac"
        Me.fieldMesiac1.Name = "fieldMesiac1"
        '
        'fieldden1
        '
        Me.fieldden1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldden1.AreaIndex = 2
        Me.fieldden1.Caption = "den"
        Me.fieldden1.FieldName = "den"
        Me.fieldden1.Name = "fieldden1"
        '
        'F_DatovaZostava_HistorickeZaznamy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1625, 998)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_DatovaZostava_HistorickeZaznamy"
        Me.Text = "F_DatovaZostava_HistorickeZaznamy"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.eTypGrafu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ChartControl1_XYDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grZvarackyZaznamy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZvarackyZaznamyPoDnochBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eTypGrafu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnGrafToXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents V_ZvarackyZaznamyPoDnochTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ZvarackyZaznamyPoDnochTableAdapter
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
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VZvarackyZaznamyPoDnochBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fieldDatum1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldZvaracka1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVyrobenychDielcov1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCasZapnutiaStroja1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCasVypnutiaStroja1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRok1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMesiac1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldden1 As DevExpress.XtraPivotGrid.PivotGridField
End Class
