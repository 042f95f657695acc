<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Vykony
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Vykony))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.BS_Tab = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.fieldCas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPracoviskanazov = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldKdyMesiacRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.kdyRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPrac = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPrikaz = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIp = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldKdy = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPostNaz = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eMimoRezie = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNazvyPost = New DevExpress.XtraEditors.CheckButton()
        Me.btnPostupy = New DevExpress.XtraEditors.CheckButton()
        Me.btnZakazky = New DevExpress.XtraEditors.CheckButton()
        Me.btnPracovnici = New DevExpress.XtraEditors.CheckButton()
        Me.btnPracoviska = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnZobPolia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Tab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eMimoRezie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PivotGridControl1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(554, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1366, 734)
        Me.LayoutControl1.TabIndex = 25
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.DataSource = Me.BS_Tab
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCas, Me.fieldPracoviskanazov, Me.fieldKdyMesiacRok, Me.kdyRok, Me.fieldPrac, Me.fieldPrikaz, Me.fieldIp, Me.fieldKdy, Me.fieldPostNaz})
        Me.PivotGridControl1.Location = New System.Drawing.Point(147, 62)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(1207, 660)
        Me.PivotGridControl1.TabIndex = 16
        Me.PivotGridControl1.ToolTipController = Me.ToolTipController1
        '
        'BS_Tab
        '
        Me.BS_Tab.DataMember = "V_OperacieOdpis"
        Me.BS_Tab.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldCas
        '
        Me.fieldCas.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldCas.Appearance.CellTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.CellTotal.Options.UseFont = True
        Me.fieldCas.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.Header.Options.UseFont = True
        Me.fieldCas.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.Value.Options.UseFont = True
        Me.fieldCas.Appearance.Value.Options.UseTextOptions = True
        Me.fieldCas.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldCas.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.ValueTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldCas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldCas.AreaIndex = 0
        Me.fieldCas.Caption = "Hod."
        Me.fieldCas.CellFormat.FormatString = "N2"
        Me.fieldCas.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCas.FieldName = "Cas"
        Me.fieldCas.Name = "fieldCas"
        Me.fieldCas.Width = 69
        '
        'fieldPracoviskanazov
        '
        Me.fieldPracoviskanazov.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldPracoviskanazov.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.Header.Options.UseFont = True
        Me.fieldPracoviskanazov.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.Value.Options.UseFont = True
        Me.fieldPracoviskanazov.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPracoviskanazov.AreaIndex = 0
        Me.fieldPracoviskanazov.Caption = "Pracovisko"
        Me.fieldPracoviskanazov.FieldName = "Pracoviska_nazov"
        Me.fieldPracoviskanazov.Name = "fieldPracoviskanazov"
        Me.fieldPracoviskanazov.Visible = False
        Me.fieldPracoviskanazov.Width = 315
        '
        'fieldKdyMesiacRok
        '
        Me.fieldKdyMesiacRok.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Lime
        Me.fieldKdyMesiacRok.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldKdyMesiacRok.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldKdyMesiacRok.Appearance.Header.Options.UseFont = True
        Me.fieldKdyMesiacRok.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldKdyMesiacRok.Appearance.Value.Options.UseFont = True
        Me.fieldKdyMesiacRok.Appearance.Value.Options.UseTextOptions = True
        Me.fieldKdyMesiacRok.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldKdyMesiacRok.Appearance.Value.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.fieldKdyMesiacRok.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Yellow
        Me.fieldKdyMesiacRok.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldKdyMesiacRok.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldKdyMesiacRok.AreaIndex = 1
        Me.fieldKdyMesiacRok.Caption = "Mesiac/Rok"
        Me.fieldKdyMesiacRok.FieldName = "KdyMesiacRok"
        Me.fieldKdyMesiacRok.Name = "fieldKdyMesiacRok"
        '
        'kdyRok
        '
        Me.kdyRok.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.kdyRok.Appearance.Header.Options.UseFont = True
        Me.kdyRok.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.kdyRok.Appearance.Value.Options.UseFont = True
        Me.kdyRok.Appearance.Value.Options.UseTextOptions = True
        Me.kdyRok.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.kdyRok.Appearance.Value.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.kdyRok.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.kdyRok.AreaIndex = 0
        Me.kdyRok.Caption = "Rok"
        Me.kdyRok.FieldName = "KdyRok"
        Me.kdyRok.Name = "kdyRok"
        '
        'fieldPrac
        '
        Me.fieldPrac.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPrac.AreaIndex = 0
        Me.fieldPrac.Caption = "Pracovník"
        Me.fieldPrac.FieldName = "Prac"
        Me.fieldPrac.Name = "fieldPrac"
        Me.fieldPrac.Width = 229
        '
        'fieldPrikaz
        '
        Me.fieldPrikaz.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPrikaz.AreaIndex = 1
        Me.fieldPrikaz.Caption = "Príkaz, zákazka"
        Me.fieldPrikaz.FieldName = "Prikaz"
        Me.fieldPrikaz.Name = "fieldPrikaz"
        Me.fieldPrikaz.Visible = False
        '
        'fieldIp
        '
        Me.fieldIp.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldIp.AreaIndex = 1
        Me.fieldIp.Caption = "Postup"
        Me.fieldIp.FieldName = "Ip"
        Me.fieldIp.Name = "fieldIp"
        Me.fieldIp.Visible = False
        '
        'fieldKdy
        '
        Me.fieldKdy.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldKdy.AreaIndex = 2
        Me.fieldKdy.Caption = "Dátum"
        Me.fieldKdy.CellFormat.FormatString = "d"
        Me.fieldKdy.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.FieldName = "Kdy"
        Me.fieldKdy.GrandTotalCellFormat.FormatString = "d"
        Me.fieldKdy.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.Name = "fieldKdy"
        Me.fieldKdy.TotalCellFormat.FormatString = "d"
        Me.fieldKdy.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.TotalValueFormat.FormatString = "d"
        Me.fieldKdy.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.ValueFormat.FormatString = "d"
        Me.fieldKdy.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.Visible = False
        '
        'fieldPostNaz
        '
        Me.fieldPostNaz.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPostNaz.Caption = "Postup názov"
        Me.fieldPostNaz.FieldName = "Post_Naz"
        Me.fieldPostNaz.Name = "fieldPostNaz"
        Me.fieldPostNaz.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eMimoRezie)
        Me.PanelControl1.Controls.Add(Me.btnNazvyPost)
        Me.PanelControl1.Controls.Add(Me.btnPostupy)
        Me.PanelControl1.Controls.Add(Me.btnZakazky)
        Me.PanelControl1.Controls.Add(Me.btnPracovnici)
        Me.PanelControl1.Controls.Add(Me.btnPracoviska)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(131, 660)
        Me.PanelControl1.TabIndex = 15
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(96, 54)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem20.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem20)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 19
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(96, 31)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem21.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem21)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 18
        '
        'eMimoRezie
        '
        Me.eMimoRezie.Location = New System.Drawing.Point(14, 93)
        Me.eMimoRezie.Name = "eMimoRezie"
        Me.eMimoRezie.Properties.Caption = "Mimo réžie"
        Me.eMimoRezie.Size = New System.Drawing.Size(89, 19)
        Me.eMimoRezie.TabIndex = 15
        '
        'btnNazvyPost
        '
        Me.btnNazvyPost.Location = New System.Drawing.Point(14, 283)
        Me.btnNazvyPost.Name = "btnNazvyPost"
        Me.btnNazvyPost.Size = New System.Drawing.Size(104, 23)
        Me.btnNazvyPost.TabIndex = 14
        Me.btnNazvyPost.Text = "Názvy postupov"
        '
        'btnPostupy
        '
        Me.btnPostupy.Location = New System.Drawing.Point(14, 254)
        Me.btnPostupy.Name = "btnPostupy"
        Me.btnPostupy.Size = New System.Drawing.Size(104, 23)
        Me.btnPostupy.TabIndex = 13
        Me.btnPostupy.Text = "Postupy"
        '
        'btnZakazky
        '
        Me.btnZakazky.Location = New System.Drawing.Point(14, 225)
        Me.btnZakazky.Name = "btnZakazky"
        Me.btnZakazky.Size = New System.Drawing.Size(104, 23)
        Me.btnZakazky.TabIndex = 12
        Me.btnZakazky.Text = "Zákazky(Príkazy)"
        '
        'btnPracovnici
        '
        Me.btnPracovnici.Checked = True
        Me.btnPracovnici.Location = New System.Drawing.Point(14, 167)
        Me.btnPracovnici.Name = "btnPracovnici"
        Me.btnPracovnici.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnPracovnici.Size = New System.Drawing.Size(104, 23)
        Me.btnPracovnici.TabIndex = 11
        Me.btnPracovnici.Text = "Pracovníci"
        '
        'btnPracoviska
        '
        Me.btnPracoviska.Location = New System.Drawing.Point(14, 196)
        Me.btnPracoviska.Name = "btnPracoviska"
        Me.btnPracoviska.Size = New System.Drawing.Size(104, 23)
        Me.btnPracoviska.TabIndex = 10
        Me.btnPracoviska.Text = "Pracoviská"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(32, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Od - Do:"
        '
        'eDo
        '
        Me.eDo.EditValue = Nothing
        Me.eDo.Location = New System.Drawing.Point(5, 56)
        Me.eDo.Name = "eDo"
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Size = New System.Drawing.Size(88, 20)
        ToolTipItem22.Text = "Dátum vykonania operácie - DO"
        SuperToolTip3.Items.Add(ToolTipItem22)
        Me.eDo.SuperTip = SuperToolTip3
        Me.eDo.TabIndex = 9
        Me.eDo.ToolTipController = Me.ToolTipController1
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(5, 30)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(88, 20)
        ToolTipItem11.Text = "Dátum vykonania operácie - OD."
        SuperToolTip4.Items.Add(ToolTipItem11)
        Me.eOd.SuperTip = SuperToolTip4
        Me.eOd.TabIndex = 7
        Me.eOd.ToolTipController = Me.ToolTipController1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.btnZobPolia)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1342, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(925, 14)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(839, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'btnZobPolia
        '
        Me.btnZobPolia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZobPolia.Image = CType(resources.GetObject("btnZobPolia.Image"), System.Drawing.Image)
        Me.btnZobPolia.Location = New System.Drawing.Point(1141, 11)
        Me.btnZobPolia.Name = "btnZobPolia"
        Me.btnZobPolia.Size = New System.Drawing.Size(98, 23)
        ToolTipItem23.Text = "Zobrazí skryté polia, kt. je možné vložiť do formulára."
        SuperToolTip5.Items.Add(ToolTipItem23)
        Me.btnZobPolia.SuperTip = SuperToolTip5
        Me.btnZobPolia.TabIndex = 10
        Me.btnZobPolia.Text = "Skryté polia"
        Me.btnZobPolia.ToolTipController = Me.ToolTipController1
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnExportXls.Location = New System.Drawing.Point(1104, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(31, 23)
        ToolTipItem24.Text = "Exportne údaje do súboru v formáte Excel 2007 a viac."
        SuperToolTip6.Items.Add(ToolTipItem24)
        Me.btnExportXls.SuperTip = SuperToolTip6
        Me.btnExportXls.TabIndex = 8
        Me.btnExportXls.ToolTipController = Me.ToolTipController1
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(16, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(96, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Popis výberu."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1245, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(87, 23)
        ToolTipItem25.Text = "Obnoví údaje zo servera."
        SuperToolTip7.Items.Add(ToolTipItem25)
        Me.BT_obnovit.SuperTip = SuperToolTip7
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        Me.BT_obnovit.ToolTipController = Me.ToolTipController1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem2, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1366, 734)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1346, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(135, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(135, 664)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PivotGridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(135, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1211, 664)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'F_Vykony
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 734)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_Vykony"
        Me.Text = "Výkony"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Tab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eMimoRezie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents fieldCas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPracoviskanazov As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldKdyMesiacRok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents kdyRok As DevExpress.XtraPivotGrid.PivotGridField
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
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_Tab As System.Windows.Forms.BindingSource
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents fieldPrac As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPrikaz As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldKdy As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPostNaz As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents btnZobPolia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents btnPracoviska As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnPracovnici As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnNazvyPost As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnPostupy As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnZakazky As DevExpress.XtraEditors.CheckButton
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eMimoRezie As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
End Class
