<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FakturyVsetky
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_FakturyVsetky))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.vpVsetky = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eZobrVyl = New DevExpress.XtraEditors.CheckEdit()
        Me.eIbaOdFa = New DevExpress.XtraEditors.CheckEdit()
        Me.eStornovane = New DevExpress.XtraEditors.CheckEdit()
        Me.eMedziSpol = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.grFa = New DevExpress.XtraGrid.GridControl()
        Me.VFaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwFa = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVarSym = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStext = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatUcP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSplat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatStorn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatLikv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatZdPln = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcZaloha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcCelkem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcLikv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefADDod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatCreate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPozn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhAgendy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAgenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluSDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVylucitZFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokMes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokQ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokTyzd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.V_FaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_FaTableAdapter()
        Me.MenuR = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.vpVsetky.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eZobrVyl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eIbaOdFa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eStornovane.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMedziSpol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grFa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwFa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grFa)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1574, 958)
        Me.LayoutControl1.TabIndex = 25
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.vpVsetky)
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eZobrVyl)
        Me.PanelControl1.Controls.Add(Me.eIbaOdFa)
        Me.PanelControl1.Controls.Add(Me.eStornovane)
        Me.PanelControl1.Controls.Add(Me.eMedziSpol)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(132, 884)
        Me.PanelControl1.TabIndex = 25
        '
        'vpVsetky
        '
        Me.vpVsetky.Location = New System.Drawing.Point(10, 240)
        Me.vpVsetky.Name = "vpVsetky"
        Me.vpVsetky.Properties.Caption = "Zobr. všetky"
        Me.vpVsetky.Size = New System.Drawing.Size(117, 19)
        Me.vpVsetky.TabIndex = 18
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(100, 66)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem1.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 17
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(100, 43)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem2.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 16
        '
        'eZobrVyl
        '
        Me.eZobrVyl.Location = New System.Drawing.Point(9, 183)
        Me.eZobrVyl.Name = "eZobrVyl"
        Me.eZobrVyl.Properties.Caption = "Zobr. vylúčené"
        Me.eZobrVyl.Size = New System.Drawing.Size(117, 19)
        Me.eZobrVyl.TabIndex = 15
        '
        'eIbaOdFa
        '
        Me.eIbaOdFa.EditValue = True
        Me.eIbaOdFa.Location = New System.Drawing.Point(8, 158)
        Me.eIbaOdFa.Name = "eIbaOdFa"
        Me.eIbaOdFa.Properties.Caption = "Iba odosl. Fa"
        Me.eIbaOdFa.Size = New System.Drawing.Size(117, 19)
        Me.eIbaOdFa.TabIndex = 14
        '
        'eStornovane
        '
        Me.eStornovane.Location = New System.Drawing.Point(8, 133)
        Me.eStornovane.Name = "eStornovane"
        Me.eStornovane.Properties.Caption = "Stornované"
        Me.eStornovane.Size = New System.Drawing.Size(117, 19)
        Me.eStornovane.TabIndex = 13
        '
        'eMedziSpol
        '
        Me.eMedziSpol.Location = New System.Drawing.Point(7, 108)
        Me.eMedziSpol.Name = "eMedziSpol"
        Me.eMedziSpol.Properties.Caption = "Aj medzi spol."
        Me.eMedziSpol.Size = New System.Drawing.Size(117, 19)
        Me.eMedziSpol.TabIndex = 10
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(24, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 26)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Dátum zdan. pl. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Od - Do:"
        '
        'eDo
        '
        Me.eDo.EditValue = Nothing
        Me.eDo.Location = New System.Drawing.Point(15, 69)
        Me.eDo.Name = "eDo"
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Size = New System.Drawing.Size(85, 20)
        Me.eDo.TabIndex = 9
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(15, 43)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(85, 20)
        Me.eOd.TabIndex = 0
        '
        'grFa
        '
        Me.grFa.DataSource = Me.VFaBindingSource
        Me.grFa.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grFa.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grFa.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grFa.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grFa.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grFa.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grFa.Location = New System.Drawing.Point(148, 62)
        Me.grFa.MainView = Me.gwFa
        Me.grFa.Name = "grFa"
        Me.grFa.Size = New System.Drawing.Size(1414, 884)
        Me.grFa.TabIndex = 0
        Me.grFa.UseEmbeddedNavigator = True
        Me.grFa.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwFa})
        '
        'VFaBindingSource
        '
        Me.VFaBindingSource.DataMember = "V_Fa"
        Me.VFaBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwFa
        '
        Me.gwFa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodFa, Me.colID, Me.colCisloZak, Me.colCislo, Me.colVarSym, Me.colStext, Me.colDatum, Me.colDatUcP, Me.colDatSplat, Me.colDatStorn, Me.colDatLikv, Me.colDatZdPln, Me.colKc0, Me.colKc1, Me.colKcDPH1, Me.colKc2, Me.colKcDPH2, Me.colKc3, Me.colKcDPH3, Me.colKcZaloha, Me.colKcCelkem, Me.colKcLikv, Me.colCisloObj, Me.colRefAD, Me.colRefADDod, Me.colFirma, Me.colDatCreate, Me.colDatSave, Me.colPozn, Me.colSpolSkratka, Me.colDruhAgendy, Me.colAgenda, Me.colSpoluBezDPH, Me.colSpoluDph, Me.colSpoluSDph, Me.colVylucitZFa, Me.colDatumRok, Me.colDatumRokMes, Me.colDatumRokQ, Me.colDatumRokTyzd})
        Me.gwFa.GridControl = Me.grFa
        Me.gwFa.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", Me.colSpoluBezDPH, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", Nothing, "Spolu bez DPH: {0:n2} EUR")})
        Me.gwFa.Name = "gwFa"
        Me.gwFa.OptionsBehavior.AutoPopulateColumns = False
        Me.gwFa.OptionsBehavior.ReadOnly = True
        Me.gwFa.OptionsSelection.MultiSelect = True
        Me.gwFa.OptionsView.ColumnAutoWidth = False
        Me.gwFa.OptionsView.ShowAutoFilterRow = True
        Me.gwFa.OptionsView.ShowFooter = True
        '
        'colKodFa
        '
        Me.colKodFa.Caption = "Kód Fa"
        Me.colKodFa.FieldName = "KodFa"
        Me.colKodFa.Name = "colKodFa"
        Me.colKodFa.OptionsColumn.ReadOnly = True
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 57
        '
        'colCisloZak
        '
        Me.colCisloZak.Caption = "Zákazka"
        Me.colCisloZak.FieldName = "CisloZak"
        Me.colCisloZak.Name = "colCisloZak"
        Me.colCisloZak.Visible = True
        Me.colCisloZak.VisibleIndex = 6
        Me.colCisloZak.Width = 69
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        Me.colCislo.Visible = True
        Me.colCislo.VisibleIndex = 5
        Me.colCislo.Width = 68
        '
        'colVarSym
        '
        Me.colVarSym.Caption = "Var. symbol"
        Me.colVarSym.FieldName = "VarSym"
        Me.colVarSym.Name = "colVarSym"
        Me.colVarSym.Visible = True
        Me.colVarSym.VisibleIndex = 13
        Me.colVarSym.Width = 80
        '
        'colStext
        '
        Me.colStext.Caption = "S Text"
        Me.colStext.FieldName = "Stext"
        Me.colStext.Name = "colStext"
        Me.colStext.Visible = True
        Me.colStext.VisibleIndex = 14
        Me.colStext.Width = 97
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 11
        Me.colDatum.Width = 71
        '
        'colDatUcP
        '
        Me.colDatUcP.Caption = "Dát. účt. poh."
        Me.colDatUcP.FieldName = "DatUcP"
        Me.colDatUcP.Name = "colDatUcP"
        Me.colDatUcP.Visible = True
        Me.colDatUcP.VisibleIndex = 9
        Me.colDatUcP.Width = 81
        '
        'colDatSplat
        '
        Me.colDatSplat.Caption = "Dátum splat."
        Me.colDatSplat.FieldName = "DatSplat"
        Me.colDatSplat.Name = "colDatSplat"
        Me.colDatSplat.Visible = True
        Me.colDatSplat.VisibleIndex = 10
        Me.colDatSplat.Width = 70
        '
        'colDatStorn
        '
        Me.colDatStorn.Caption = "Dát. storno"
        Me.colDatStorn.FieldName = "DatStorn"
        Me.colDatStorn.Name = "colDatStorn"
        Me.colDatStorn.Visible = True
        Me.colDatStorn.VisibleIndex = 12
        Me.colDatStorn.Width = 68
        '
        'colDatLikv
        '
        Me.colDatLikv.Caption = "Dát. likv."
        Me.colDatLikv.FieldName = "DatLikv"
        Me.colDatLikv.Name = "colDatLikv"
        Me.colDatLikv.Visible = True
        Me.colDatLikv.VisibleIndex = 16
        Me.colDatLikv.Width = 67
        '
        'colDatZdPln
        '
        Me.colDatZdPln.Caption = "Dát. zdaň. pl."
        Me.colDatZdPln.FieldName = "DatZdPln"
        Me.colDatZdPln.Name = "colDatZdPln"
        Me.colDatZdPln.Visible = True
        Me.colDatZdPln.VisibleIndex = 8
        Me.colDatZdPln.Width = 68
        '
        'colKc0
        '
        Me.colKc0.Caption = "Kc0"
        Me.colKc0.DisplayFormat.FormatString = "n2"
        Me.colKc0.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKc0.FieldName = "Kc0"
        Me.colKc0.Name = "colKc0"
        '
        'colKc1
        '
        Me.colKc1.Caption = "Kc1"
        Me.colKc1.DisplayFormat.FormatString = "n2"
        Me.colKc1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKc1.FieldName = "Kc1"
        Me.colKc1.Name = "colKc1"
        '
        'colKcDPH1
        '
        Me.colKcDPH1.Caption = "KcDPH1"
        Me.colKcDPH1.DisplayFormat.FormatString = "n2"
        Me.colKcDPH1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcDPH1.FieldName = "KcDPH1"
        Me.colKcDPH1.Name = "colKcDPH1"
        '
        'colKc2
        '
        Me.colKc2.Caption = "Kc2"
        Me.colKc2.DisplayFormat.FormatString = "n2"
        Me.colKc2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKc2.FieldName = "Kc2"
        Me.colKc2.Name = "colKc2"
        '
        'colKcDPH2
        '
        Me.colKcDPH2.Caption = "KcDPH2"
        Me.colKcDPH2.DisplayFormat.FormatString = "n2"
        Me.colKcDPH2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcDPH2.FieldName = "KcDPH2"
        Me.colKcDPH2.Name = "colKcDPH2"
        '
        'colKc3
        '
        Me.colKc3.Caption = "Kc3"
        Me.colKc3.DisplayFormat.FormatString = "n2"
        Me.colKc3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKc3.FieldName = "Kc3"
        Me.colKc3.Name = "colKc3"
        '
        'colKcDPH3
        '
        Me.colKcDPH3.Caption = "KcDPH3"
        Me.colKcDPH3.DisplayFormat.FormatString = "n2"
        Me.colKcDPH3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcDPH3.FieldName = "KcDPH3"
        Me.colKcDPH3.Name = "colKcDPH3"
        '
        'colKcZaloha
        '
        Me.colKcZaloha.Caption = "Záloha"
        Me.colKcZaloha.DisplayFormat.FormatString = "n2"
        Me.colKcZaloha.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcZaloha.FieldName = "KcZaloha"
        Me.colKcZaloha.Name = "colKcZaloha"
        Me.colKcZaloha.Visible = True
        Me.colKcZaloha.VisibleIndex = 17
        Me.colKcZaloha.Width = 71
        '
        'colKcCelkem
        '
        Me.colKcCelkem.Caption = "Kc spolu"
        Me.colKcCelkem.DisplayFormat.FormatString = "n2"
        Me.colKcCelkem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcCelkem.FieldName = "KcCelkem"
        Me.colKcCelkem.Name = "colKcCelkem"
        '
        'colKcLikv
        '
        Me.colKcLikv.Caption = "Kc Likv"
        Me.colKcLikv.DisplayFormat.FormatString = "n2"
        Me.colKcLikv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKcLikv.FieldName = "KcLikv"
        Me.colKcLikv.Name = "colKcLikv"
        '
        'colCisloObj
        '
        Me.colCisloObj.Caption = "Číslo odb. obj."
        Me.colCisloObj.FieldName = "CisloObj"
        Me.colCisloObj.Name = "colCisloObj"
        Me.colCisloObj.Visible = True
        Me.colCisloObj.VisibleIndex = 18
        Me.colCisloObj.Width = 103
        '
        'colRefAD
        '
        Me.colRefAD.Caption = "Ref. AD"
        Me.colRefAD.FieldName = "RefAD"
        Me.colRefAD.Name = "colRefAD"
        '
        'colRefADDod
        '
        Me.colRefADDod.Caption = "Ref AD Dod"
        Me.colRefADDod.FieldName = "RefADDod"
        Me.colRefADDod.Name = "colRefADDod"
        '
        'colFirma
        '
        Me.colFirma.Caption = "Firma"
        Me.colFirma.FieldName = "Firma"
        Me.colFirma.Name = "colFirma"
        Me.colFirma.Visible = True
        Me.colFirma.VisibleIndex = 3
        Me.colFirma.Width = 215
        '
        'colDatCreate
        '
        Me.colDatCreate.Caption = "Dát. vytv."
        Me.colDatCreate.FieldName = "DatCreate"
        Me.colDatCreate.Name = "colDatCreate"
        '
        'colDatSave
        '
        Me.colDatSave.Caption = "Dát. ulož."
        Me.colDatSave.FieldName = "DatSave"
        Me.colDatSave.Name = "colDatSave"
        Me.colDatSave.Visible = True
        Me.colDatSave.VisibleIndex = 19
        '
        'colPozn
        '
        Me.colPozn.Caption = "Poznámka"
        Me.colPozn.FieldName = "Pozn"
        Me.colPozn.Name = "colPozn"
        Me.colPozn.Visible = True
        Me.colPozn.VisibleIndex = 15
        '
        'colSpolSkratka
        '
        Me.colSpolSkratka.Caption = "Spoločnosť"
        Me.colSpolSkratka.FieldName = "SpolSkratka"
        Me.colSpolSkratka.Name = "colSpolSkratka"
        Me.colSpolSkratka.Visible = True
        Me.colSpolSkratka.VisibleIndex = 1
        Me.colSpolSkratka.Width = 49
        '
        'colDruhAgendy
        '
        Me.colDruhAgendy.Caption = "Druh Agendy"
        Me.colDruhAgendy.FieldName = "DruhAgendy"
        Me.colDruhAgendy.Name = "colDruhAgendy"
        Me.colDruhAgendy.Visible = True
        Me.colDruhAgendy.VisibleIndex = 2
        Me.colDruhAgendy.Width = 112
        '
        'colAgenda
        '
        Me.colAgenda.Caption = "Agenda"
        Me.colAgenda.FieldName = "Agenda"
        Me.colAgenda.Name = "colAgenda"
        Me.colAgenda.Visible = True
        Me.colAgenda.VisibleIndex = 4
        Me.colAgenda.Width = 46
        '
        'colSpoluBezDPH
        '
        Me.colSpoluBezDPH.Caption = "Spolu bez DPH"
        Me.colSpoluBezDPH.DisplayFormat.FormatString = "n2"
        Me.colSpoluBezDPH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSpoluBezDPH.FieldName = "SpoluBezDPH"
        Me.colSpoluBezDPH.Name = "colSpoluBezDPH"
        Me.colSpoluBezDPH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SpoluBezDPH", "{0:n2}")})
        Me.colSpoluBezDPH.Visible = True
        Me.colSpoluBezDPH.VisibleIndex = 7
        '
        'colSpoluDph
        '
        Me.colSpoluDph.Caption = "DPH spolu"
        Me.colSpoluDph.DisplayFormat.FormatString = "n2"
        Me.colSpoluDph.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSpoluDph.FieldName = "SpoluDph"
        Me.colSpoluDph.Name = "colSpoluDph"
        Me.colSpoluDph.Visible = True
        Me.colSpoluDph.VisibleIndex = 20
        Me.colSpoluDph.Width = 73
        '
        'colSpoluSDph
        '
        Me.colSpoluSDph.Caption = "Spolu s DPH"
        Me.colSpoluSDph.DisplayFormat.FormatString = "n2"
        Me.colSpoluSDph.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSpoluSDph.FieldName = "SpoluSDph"
        Me.colSpoluSDph.Name = "colSpoluSDph"
        Me.colSpoluSDph.Visible = True
        Me.colSpoluSDph.VisibleIndex = 21
        '
        'colVylucitZFa
        '
        Me.colVylucitZFa.Caption = "Vylúčené"
        Me.colVylucitZFa.FieldName = "VylucitZFa"
        Me.colVylucitZFa.Name = "colVylucitZFa"
        Me.colVylucitZFa.Visible = True
        Me.colVylucitZFa.VisibleIndex = 22
        '
        'colDatumRok
        '
        Me.colDatumRok.Caption = "Zd. pln. Rok"
        Me.colDatumRok.FieldName = "DatumRok"
        Me.colDatumRok.Name = "colDatumRok"
        Me.colDatumRok.Visible = True
        Me.colDatumRok.VisibleIndex = 23
        '
        'colDatumRokMes
        '
        Me.colDatumRokMes.Caption = "Zd. pln. Mesiac"
        Me.colDatumRokMes.FieldName = "DatumRokMes"
        Me.colDatumRokMes.Name = "colDatumRokMes"
        Me.colDatumRokMes.Visible = True
        Me.colDatumRokMes.VisibleIndex = 24
        '
        'colDatumRokQ
        '
        Me.colDatumRokQ.Caption = "Zd. pln. Q"
        Me.colDatumRokQ.FieldName = "DatumRokQ"
        Me.colDatumRokQ.Name = "colDatumRokQ"
        Me.colDatumRokQ.Visible = True
        Me.colDatumRokQ.VisibleIndex = 25
        '
        'colDatumRokTyzd
        '
        Me.colDatumRokTyzd.Caption = "Zd. pln. Týžd."
        Me.colDatumRokTyzd.FieldName = "DatumRokTyzd"
        Me.colDatumRokTyzd.Name = "colDatumRokTyzd"
        Me.colDatumRokTyzd.Visible = True
        Me.colDatumRokTyzd.VisibleIndex = 26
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
        Me.PanelControl3.Size = New System.Drawing.Size(1550, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1280, 13)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 17
        Me.eCasAktualizacie.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1194, 16)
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
        Me.btnExportXls.Location = New System.Drawing.Point(1437, 10)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(14, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(107, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Zoznam faktúr."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1470, 11)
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
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1574, 958)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1554, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grFa
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(136, 50)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1418, 888)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(136, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(136, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(136, 888)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_FaTableAdapter
        '
        Me.V_FaTableAdapter.ClearBeforeFill = True
        '
        'MenuR
        '
        Me.MenuR.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3, True)})
        Me.MenuR.Manager = Me.BarManager1
        Me.MenuR.Name = "MenuR"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Vylúč Fa"
        Me.BarButtonItem1.Glyph = CType(resources.GetObject("BarButtonItem1.Glyph"), System.Drawing.Image)
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.LargeGlyph = CType(resources.GetObject("BarButtonItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Zruš vylúčenie Fa"
        Me.BarButtonItem2.Glyph = CType(resources.GetObject("BarButtonItem2.Glyph"), System.Drawing.Image)
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.LargeGlyph = CType(resources.GetObject("BarButtonItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Obnoviť"
        Me.BarButtonItem3.Glyph = CType(resources.GetObject("BarButtonItem3.Glyph"), System.Drawing.Image)
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.LargeGlyph = CType(resources.GetObject("BarButtonItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1574, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 958)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1574, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 958)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1574, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 958)
        '
        'F_FakturyVsetky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1574, 958)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "F_FakturyVsetky"
        Me.Text = "Faktúry"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.vpVsetky.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eZobrVyl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eIbaOdFa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eStornovane.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMedziSpol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grFa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwFa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eStornovane As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eMedziSpol As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents grFa As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwFa As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VFaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_FaTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_FaTableAdapter
    Friend WithEvents colKodFa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZak As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVarSym As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStext As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatUcP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatSplat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatStorn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatLikv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatZdPln As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc0 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcZaloha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcCelkem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcLikv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefADDod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatCreate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatSave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPozn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhAgendy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAgenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluBezDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluSDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eIbaOdFa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eZobrVyl As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colVylucitZFa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuR As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colDatumRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokMes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokTyzd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents vpVsetky As DevExpress.XtraEditors.CheckEdit
End Class
