<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VykonyPoOperPoSprac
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_VykonyPoOperPoSprac))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grOdvOper = New DevExpress.XtraGrid.GridControl()
        Me.VOperacieOdpisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwOdvOper = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKODOdpisOper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrikaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKdy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMzda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_Naz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_Ukon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_Pozn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_CasN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_MzdyN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_CasS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_MzdyS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPost_Naz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOper_pr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPracoviska_nazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKdyMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKdyRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKdyMesiacRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKodPrac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyluc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciVylucit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eCoJeVyluc = New DevExpress.XtraEditors.SimpleButton()
        Me.eVyluc = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_OperacieOdpisTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_OperacieOdpisTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grOdvOper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VOperacieOdpisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwOdvOper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciVylucit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grOdvOper)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1476, 896)
        Me.LayoutControl1.TabIndex = 24
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grOdvOper
        '
        Me.grOdvOper.DataSource = Me.VOperacieOdpisBindingSource
        Me.grOdvOper.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grOdvOper.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grOdvOper.Location = New System.Drawing.Point(12, 86)
        Me.grOdvOper.MainView = Me.gwOdvOper
        Me.grOdvOper.Name = "grOdvOper"
        Me.grOdvOper.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciVylucit})
        Me.grOdvOper.Size = New System.Drawing.Size(1452, 798)
        Me.grOdvOper.TabIndex = 16
        Me.grOdvOper.UseEmbeddedNavigator = True
        Me.grOdvOper.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwOdvOper})
        '
        'VOperacieOdpisBindingSource
        '
        Me.VOperacieOdpisBindingSource.DataMember = "V_OperacieOdpis"
        Me.VOperacieOdpisBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwOdvOper
        '
        Me.gwOdvOper.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKODOdpisOper, Me.colPrikaz, Me.colIp, Me.colCo, Me.colPr, Me.colPrac, Me.colTts, Me.colCas, Me.colKss, Me.colKdy, Me.colKon, Me.colMzda, Me.colPor, Me.colCislo, Me.colOper_Naz, Me.colOper_Ukon, Me.colOper_Pozn, Me.colOper_CasN, Me.colOper_MzdyN, Me.colOper_CasS, Me.colOper_MzdyS, Me.colPost_Naz, Me.colOper_pr, Me.colPracoviska_nazov, Me.colKdyMesiac, Me.colKdyRok, Me.colKdyMesiacRok, Me.colKodPrac, Me.colVyluc})
        Me.gwOdvOper.GridControl = Me.grOdvOper
        Me.gwOdvOper.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cas", Me.colCas, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cas", Nothing, "Suma hod.: {0:n2}")})
        Me.gwOdvOper.Name = "gwOdvOper"
        Me.gwOdvOper.OptionsBehavior.ReadOnly = True
        Me.gwOdvOper.OptionsSelection.MultiSelect = True
        Me.gwOdvOper.OptionsView.ColumnAutoWidth = False
        Me.gwOdvOper.OptionsView.ShowAutoFilterRow = True
        Me.gwOdvOper.OptionsView.ShowFooter = True
        '
        'colKODOdpisOper
        '
        Me.colKODOdpisOper.FieldName = "KODOdpisOper"
        Me.colKODOdpisOper.Name = "colKODOdpisOper"
        '
        'colPrikaz
        '
        Me.colPrikaz.Caption = "Príkaz"
        Me.colPrikaz.FieldName = "Prikaz"
        Me.colPrikaz.Name = "colPrikaz"
        Me.colPrikaz.Visible = True
        Me.colPrikaz.VisibleIndex = 1
        '
        'colIp
        '
        Me.colIp.Caption = "Postup"
        Me.colIp.FieldName = "Ip"
        Me.colIp.Name = "colIp"
        '
        'colCo
        '
        Me.colCo.Caption = "Čo"
        Me.colCo.FieldName = "Co"
        Me.colCo.Name = "colCo"
        '
        'colPr
        '
        Me.colPr.FieldName = "Pr"
        Me.colPr.Name = "colPr"
        '
        'colPrac
        '
        Me.colPrac.Caption = "Pracovník"
        Me.colPrac.FieldName = "Prac"
        Me.colPrac.Name = "colPrac"
        Me.colPrac.Visible = True
        Me.colPrac.VisibleIndex = 2
        '
        'colTts
        '
        Me.colTts.FieldName = "Tts"
        Me.colTts.Name = "colTts"
        '
        'colCas
        '
        Me.colCas.Caption = "Čas hod."
        Me.colCas.FieldName = "Cas"
        Me.colCas.Name = "colCas"
        Me.colCas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cas", "{0:n2}")})
        Me.colCas.Visible = True
        Me.colCas.VisibleIndex = 3
        '
        'colKss
        '
        Me.colKss.FieldName = "Kss"
        Me.colKss.Name = "colKss"
        '
        'colKdy
        '
        Me.colKdy.Caption = "Dátum"
        Me.colKdy.FieldName = "Kdy"
        Me.colKdy.Name = "colKdy"
        Me.colKdy.Visible = True
        Me.colKdy.VisibleIndex = 4
        '
        'colKon
        '
        Me.colKon.FieldName = "Kon"
        Me.colKon.Name = "colKon"
        '
        'colMzda
        '
        Me.colMzda.FieldName = "Mzda"
        Me.colMzda.Name = "colMzda"
        '
        'colPor
        '
        Me.colPor.FieldName = "Por"
        Me.colPor.Name = "colPor"
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        '
        'colOper_Naz
        '
        Me.colOper_Naz.Caption = "Názov operácie"
        Me.colOper_Naz.FieldName = "Oper_Naz"
        Me.colOper_Naz.Name = "colOper_Naz"
        '
        'colOper_Ukon
        '
        Me.colOper_Ukon.Caption = "Ukonč."
        Me.colOper_Ukon.FieldName = "Oper_Ukon"
        Me.colOper_Ukon.Name = "colOper_Ukon"
        '
        'colOper_Pozn
        '
        Me.colOper_Pozn.Caption = "Poznámka oper."
        Me.colOper_Pozn.FieldName = "Oper_Pozn"
        Me.colOper_Pozn.Name = "colOper_Pozn"
        '
        'colOper_CasN
        '
        Me.colOper_CasN.Caption = "Čas norm."
        Me.colOper_CasN.FieldName = "Oper_CasN"
        Me.colOper_CasN.Name = "colOper_CasN"
        '
        'colOper_MzdyN
        '
        Me.colOper_MzdyN.FieldName = "Oper_MzdyN"
        Me.colOper_MzdyN.Name = "colOper_MzdyN"
        '
        'colOper_CasS
        '
        Me.colOper_CasS.Caption = "Čas skut."
        Me.colOper_CasS.FieldName = "Oper_CasS"
        Me.colOper_CasS.Name = "colOper_CasS"
        '
        'colOper_MzdyS
        '
        Me.colOper_MzdyS.FieldName = "Oper_MzdyS"
        Me.colOper_MzdyS.Name = "colOper_MzdyS"
        '
        'colPost_Naz
        '
        Me.colPost_Naz.Caption = "Postup názov"
        Me.colPost_Naz.FieldName = "Post_Naz"
        Me.colPost_Naz.Name = "colPost_Naz"
        '
        'colOper_pr
        '
        Me.colOper_pr.FieldName = "Oper_pr"
        Me.colOper_pr.Name = "colOper_pr"
        '
        'colPracoviska_nazov
        '
        Me.colPracoviska_nazov.Caption = "Názov pracoviska"
        Me.colPracoviska_nazov.FieldName = "Pracoviska_nazov"
        Me.colPracoviska_nazov.Name = "colPracoviska_nazov"
        Me.colPracoviska_nazov.Visible = True
        Me.colPracoviska_nazov.VisibleIndex = 5
        Me.colPracoviska_nazov.Width = 204
        '
        'colKdyMesiac
        '
        Me.colKdyMesiac.Caption = "Mesiac"
        Me.colKdyMesiac.FieldName = "KdyMesiac"
        Me.colKdyMesiac.Name = "colKdyMesiac"
        Me.colKdyMesiac.OptionsColumn.ReadOnly = True
        Me.colKdyMesiac.Visible = True
        Me.colKdyMesiac.VisibleIndex = 6
        Me.colKdyMesiac.Width = 93
        '
        'colKdyRok
        '
        Me.colKdyRok.Caption = "Rok"
        Me.colKdyRok.FieldName = "KdyRok"
        Me.colKdyRok.Name = "colKdyRok"
        Me.colKdyRok.OptionsColumn.ReadOnly = True
        Me.colKdyRok.Visible = True
        Me.colKdyRok.VisibleIndex = 7
        Me.colKdyRok.Width = 93
        '
        'colKdyMesiacRok
        '
        Me.colKdyMesiacRok.Caption = "Mesiac/Rok"
        Me.colKdyMesiacRok.FieldName = "KdyMesiacRok"
        Me.colKdyMesiacRok.Name = "colKdyMesiacRok"
        Me.colKdyMesiacRok.OptionsColumn.ReadOnly = True
        Me.colKdyMesiacRok.Visible = True
        Me.colKdyMesiacRok.VisibleIndex = 8
        Me.colKdyMesiacRok.Width = 105
        '
        'colKodPrac
        '
        Me.colKodPrac.FieldName = "KodPrac"
        Me.colKodPrac.Name = "colKodPrac"
        '
        'colVyluc
        '
        Me.colVyluc.Caption = "Vylúčiť"
        Me.colVyluc.ColumnEdit = Me.ciVylucit
        Me.colVyluc.FieldName = "Vyluc"
        Me.colVyluc.Name = "colVyluc"
        Me.colVyluc.Visible = True
        Me.colVyluc.VisibleIndex = 0
        Me.colVyluc.Width = 47
        '
        'ciVylucit
        '
        Me.ciVylucit.AutoHeight = False
        Me.ciVylucit.Caption = "Check"
        Me.ciVylucit.Name = "ciVylucit"
        Me.ciVylucit.ValueChecked = 1
        Me.ciVylucit.ValueUnchecked = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnRokDole)
        Me.PanelControl3.Controls.Add(Me.btnRokHore)
        Me.PanelControl3.Controls.Add(Me.eCoJeVyluc)
        Me.PanelControl3.Controls.Add(Me.eVyluc)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.eDo)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.eOd)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1452, 70)
        Me.PanelControl3.TabIndex = 14
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(149, 29)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem3.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem3)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 28
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(149, 6)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem4.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem4)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 27
        '
        'eCoJeVyluc
        '
        Me.eCoJeVyluc.Location = New System.Drawing.Point(195, 32)
        Me.eCoJeVyluc.Name = "eCoJeVyluc"
        Me.eCoJeVyluc.Size = New System.Drawing.Size(112, 23)
        Me.eCoJeVyluc.TabIndex = 26
        Me.eCoJeVyluc.Text = "Čo je vylúčené"
        '
        'eVyluc
        '
        Me.eVyluc.EditValue = True
        Me.eVyluc.Location = New System.Drawing.Point(193, 8)
        Me.eVyluc.Name = "eVyluc"
        Me.eVyluc.Properties.Caption = "Vylúčiť réžie ..."
        Me.eVyluc.Size = New System.Drawing.Size(118, 19)
        Me.eVyluc.TabIndex = 25
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Od - Do:"
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1149, 20)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'eDo
        '
        Me.eDo.EditValue = Nothing
        Me.eDo.Location = New System.Drawing.Point(57, 31)
        Me.eDo.Name = "eDo"
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Size = New System.Drawing.Size(90, 20)
        Me.eDo.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1063, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(57, 8)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(90, 20)
        Me.eOd.TabIndex = 7
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1306, 19)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1372, 19)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem5.Text = "Obnoví údaje zo servera."
        SuperToolTip3.Items.Add(ToolTipItem5)
        Me.BT_obnovit.SuperTip = SuperToolTip3
        Me.BT_obnovit.TabIndex = 6
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1476, 896)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PanelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1456, 74)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grOdvOper
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1456, 802)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'V_OperacieOdpisTableAdapter
        '
        Me.V_OperacieOdpisTableAdapter.ClearBeforeFill = True
        '
        'F_VykonyPoOperPoSprac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1476, 896)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_VykonyPoOperPoSprac"
        Me.Text = "Výkony po operáciách"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grOdvOper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VOperacieOdpisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwOdvOper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciVylucit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grOdvOper As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwOdvOper As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VOperacieOdpisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_OperacieOdpisTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_OperacieOdpisTableAdapter
    Friend WithEvents colKODOdpisOper As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrikaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKdy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMzda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_Naz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_Ukon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_Pozn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_CasN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_MzdyN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_CasS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_MzdyS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPost_Naz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOper_pr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPracoviska_nazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKdyMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKdyRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKdyMesiacRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodPrac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eVyluc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eCoJeVyluc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colVyluc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciVylucit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
End Class
