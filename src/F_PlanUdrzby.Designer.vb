<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PlanUdrzby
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PlanUdrzby))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnZmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.grPlanUdrzby = New DevExpress.XtraGrid.GridControl()
        Me.TDatovaZostavaPlanUdrzbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPlanUdrzby = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZariadenie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUdrzba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDniOdPoslednej = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlanDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVykonaneDna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDlzkaDni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaslDatUdrzby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnUloz = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.vpDatumDo = New DevExpress.XtraEditors.DateEdit()
        Me.vpDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.btnTlac = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpZariadenie = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T_DatovaZostavaPlanUdrzbyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_DatovaZostavaPlanUdrzbyTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.grPlanUdrzby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDatovaZostavaPlanUdrzbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPlanUdrzby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.vpDatumDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grPlanUdrzby)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1443, 392, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1299, 641)
        Me.LayoutControl1.TabIndex = 29
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnZmazat)
        Me.PanelControl1.Controls.Add(Me.btnPridat)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 91)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1275, 34)
        Me.PanelControl1.TabIndex = 31
        '
        'btnZmazat
        '
        Me.btnZmazat.Image = CType(resources.GetObject("btnZmazat.Image"), System.Drawing.Image)
        Me.btnZmazat.Location = New System.Drawing.Point(90, 5)
        Me.btnZmazat.Name = "btnZmazat"
        Me.btnZmazat.Size = New System.Drawing.Size(75, 23)
        Me.btnZmazat.TabIndex = 50
        Me.btnZmazat.Text = "Zmazať"
        '
        'btnPridat
        '
        Me.btnPridat.Image = CType(resources.GetObject("btnPridat.Image"), System.Drawing.Image)
        Me.btnPridat.Location = New System.Drawing.Point(9, 5)
        Me.btnPridat.Name = "btnPridat"
        Me.btnPridat.Size = New System.Drawing.Size(75, 23)
        Me.btnPridat.TabIndex = 49
        Me.btnPridat.Text = "Pridať"
        '
        'grPlanUdrzby
        '
        Me.grPlanUdrzby.DataSource = Me.TDatovaZostavaPlanUdrzbyBindingSource
        '
        '
        '
        Me.grPlanUdrzby.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPlanUdrzby.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPlanUdrzby.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPlanUdrzby.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPlanUdrzby.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grPlanUdrzby.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPlanUdrzby.Location = New System.Drawing.Point(12, 129)
        Me.grPlanUdrzby.MainView = Me.gwPlanUdrzby
        Me.grPlanUdrzby.Name = "grPlanUdrzby"
        Me.grPlanUdrzby.Size = New System.Drawing.Size(1275, 500)
        Me.grPlanUdrzby.TabIndex = 30
        Me.grPlanUdrzby.UseEmbeddedNavigator = True
        Me.grPlanUdrzby.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPlanUdrzby})
        '
        'TDatovaZostavaPlanUdrzbyBindingSource
        '
        Me.TDatovaZostavaPlanUdrzbyBindingSource.DataMember = "T_DatovaZostavaPlanUdrzby"
        Me.TDatovaZostavaPlanUdrzbyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPlanUdrzby
        '
        Me.gwPlanUdrzby.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKod, Me.colZariadenie, Me.colUdrzba, Me.colDniOdPoslednej, Me.colPlanDatum, Me.colVykonaneDna, Me.colDlzkaDni, Me.colNaslDatUdrzby})
        Me.gwPlanUdrzby.GridControl = Me.grPlanUdrzby
        Me.gwPlanUdrzby.Name = "gwPlanUdrzby"
        Me.gwPlanUdrzby.OptionsBehavior.AutoPopulateColumns = False
        Me.gwPlanUdrzby.OptionsSelection.MultiSelect = True
        Me.gwPlanUdrzby.OptionsView.ColumnAutoWidth = False
        Me.gwPlanUdrzby.OptionsView.ShowAutoFilterRow = True
        Me.gwPlanUdrzby.OptionsView.ShowFooter = True
        '
        'colKod
        '
        Me.colKod.FieldName = "Kod"
        Me.colKod.Name = "colKod"
        '
        'colZariadenie
        '
        Me.colZariadenie.FieldName = "Zariadenie"
        Me.colZariadenie.Name = "colZariadenie"
        Me.colZariadenie.OptionsColumn.AllowEdit = False
        Me.colZariadenie.Visible = True
        Me.colZariadenie.VisibleIndex = 0
        Me.colZariadenie.Width = 107
        '
        'colUdrzba
        '
        Me.colUdrzba.Caption = "Typ údržby"
        Me.colUdrzba.FieldName = "Udrzba"
        Me.colUdrzba.Name = "colUdrzba"
        Me.colUdrzba.Visible = True
        Me.colUdrzba.VisibleIndex = 1
        Me.colUdrzba.Width = 258
        '
        'colDniOdPoslednej
        '
        Me.colDniOdPoslednej.FieldName = "DniOdPoslednej"
        Me.colDniOdPoslednej.Name = "colDniOdPoslednej"
        Me.colDniOdPoslednej.Width = 140
        '
        'colPlanDatum
        '
        Me.colPlanDatum.Caption = "Plánovaný dátum údržby"
        Me.colPlanDatum.FieldName = "PlanDatum"
        Me.colPlanDatum.Name = "colPlanDatum"
        Me.colPlanDatum.Visible = True
        Me.colPlanDatum.VisibleIndex = 2
        Me.colPlanDatum.Width = 172
        '
        'colVykonaneDna
        '
        Me.colVykonaneDna.Caption = "Vykonané dňa"
        Me.colVykonaneDna.FieldName = "VykonaneDna"
        Me.colVykonaneDna.Name = "colVykonaneDna"
        Me.colVykonaneDna.Visible = True
        Me.colVykonaneDna.VisibleIndex = 3
        Me.colVykonaneDna.Width = 178
        '
        'colDlzkaDni
        '
        Me.colDlzkaDni.Caption = "Plánovaná dĺžka údržby [hod.]"
        Me.colDlzkaDni.FieldName = "DlzkaDni"
        Me.colDlzkaDni.Name = "colDlzkaDni"
        Me.colDlzkaDni.Width = 200
        '
        'colNaslDatUdrzby
        '
        Me.colNaslDatUdrzby.Caption = "Nasl. dátum údržby"
        Me.colNaslDatUdrzby.FieldName = "NaslDatUdrzby"
        Me.colNaslDatUdrzby.Name = "colNaslDatUdrzby"
        Me.colNaslDatUdrzby.Visible = True
        Me.colNaslDatUdrzby.VisibleIndex = 4
        Me.colNaslDatUdrzby.Width = 163
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnUloz)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.vpDatumDo)
        Me.PanelControl3.Controls.Add(Me.vpDatumOd)
        Me.PanelControl3.Controls.Add(Me.btnTlac)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.vpZariadenie)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1275, 75)
        Me.PanelControl3.TabIndex = 14
        '
        'btnUloz
        '
        Me.btnUloz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUloz.Image = CType(resources.GetObject("btnUloz.Image"), System.Drawing.Image)
        Me.btnUloz.Location = New System.Drawing.Point(996, 28)
        Me.btnUloz.Name = "btnUloz"
        Me.btnUloz.Size = New System.Drawing.Size(75, 23)
        Me.btnUloz.TabIndex = 48
        Me.btnUloz.Text = "Ulož"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(317, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl2.TabIndex = 47
        Me.LabelControl2.Text = "Plánovaný dátum OD - DO"
        '
        'vpDatumDo
        '
        Me.vpDatumDo.EditValue = Nothing
        Me.vpDatumDo.Location = New System.Drawing.Point(381, 31)
        Me.vpDatumDo.Name = "vpDatumDo"
        Me.vpDatumDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumDo.Size = New System.Drawing.Size(100, 20)
        Me.vpDatumDo.TabIndex = 46
        '
        'vpDatumOd
        '
        Me.vpDatumOd.EditValue = Nothing
        Me.vpDatumOd.Location = New System.Drawing.Point(275, 31)
        Me.vpDatumOd.Name = "vpDatumOd"
        Me.vpDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpDatumOd.Size = New System.Drawing.Size(100, 20)
        Me.vpDatumOd.TabIndex = 45
        '
        'btnTlac
        '
        Me.btnTlac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTlac.Image = CType(resources.GetObject("btnTlac.Image"), System.Drawing.Image)
        Me.btnTlac.Location = New System.Drawing.Point(1077, 28)
        Me.btnTlac.Name = "btnTlac"
        Me.btnTlac.Size = New System.Drawing.Size(75, 23)
        Me.btnTlac.TabIndex = 43
        Me.btnTlac.Text = "Tlač"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.Location = New System.Drawing.Point(1158, 28)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(25, 23)
        Me.btnExportXls.TabIndex = 42
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(524, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Zariadenie"
        '
        'vpZariadenie
        '
        Me.vpZariadenie.EditValue = "33074193"
        Me.vpZariadenie.Location = New System.Drawing.Point(487, 31)
        Me.vpZariadenie.Name = "vpZariadenie"
        Me.vpZariadenie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpZariadenie.Properties.Items.AddRange(New Object() {"33074193", "33242320", "33242321", "04180", "Iperjet", "UZ30"})
        Me.vpZariadenie.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.vpZariadenie.Size = New System.Drawing.Size(137, 20)
        Me.vpZariadenie.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lPopis.Location = New System.Drawing.Point(9, 32)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(244, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "PLÁN PREDIKTÍVNEJ ÚDRŽBY"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1195, 28)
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1299, 641)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1279, 79)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPlanUdrzby
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 117)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1279, 504)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 79)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 38)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(104, 38)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1279, 38)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'T_DatovaZostavaPlanUdrzbyTableAdapter
        '
        Me.T_DatovaZostavaPlanUdrzbyTableAdapter.ClearBeforeFill = True
        '
        'F_PlanUdrzby
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1299, 641)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_PlanUdrzby"
        Me.Text = "F_PlanUdrzby"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.grPlanUdrzby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDatovaZostavaPlanUdrzbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPlanUdrzby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.vpDatumDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnTlac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpZariadenie As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grPlanUdrzby As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPlanUdrzby As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents TDatovaZostavaPlanUdrzbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZariadenie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUdrzba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDniOdPoslednej As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlanDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVykonaneDna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDlzkaDni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpDatumDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents vpDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents T_DatovaZostavaPlanUdrzbyTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_DatovaZostavaPlanUdrzbyTableAdapter
    Friend WithEvents btnUloz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnZmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colNaslDatUdrzby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
