<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_ObjZdroj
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ObjZdroj))
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eStornovane = New DevExpress.XtraEditors.CheckEdit()
        Me.eVysleObj = New DevExpress.XtraEditors.CheckEdit()
        Me.eDosleObj = New DevExpress.XtraEditors.CheckEdit()
        Me.eMedziZav = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.grObjednavky = New DevExpress.XtraGrid.GridControl()
        Me.VObjednavkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwObjednavky = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolSkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZak = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCislo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatOd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatStorno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPdoklad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPozn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPozn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKc3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKcDPH3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyrizeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBDodano = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatSave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRelTPObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhObj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhObjDPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDruhPopis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpoluSDph = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokMes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokQ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumRokTyzd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObjVnaAGA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOjbDAga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZakazkaOdkial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZakOdkial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCisloZakTPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDodFakt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFaSpoluBezDPH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHodinyOper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpolCelyNazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumaOper = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumaVydMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumPrijemky = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.V_ObjednavkyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ObjednavkyTableAdapter()
        Me.V_ObjD_VyhodnotenieTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_ObjD_VyhodnotenieTableAdapter()
        Me.colRokPohoda = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eStornovane.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eVysleObj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDosleObj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMedziZav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grObjednavky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VObjednavkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwObjednavky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.grObjednavky)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(564, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1356, 805)
        Me.LayoutControl1.TabIndex = 24
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eStornovane)
        Me.PanelControl1.Controls.Add(Me.eVysleObj)
        Me.PanelControl1.Controls.Add(Me.eDosleObj)
        Me.PanelControl1.Controls.Add(Me.eMedziZav)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(129, 731)
        Me.PanelControl1.TabIndex = 25
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(98, 53)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        Me.btnRokDole.SuperTip = SuperToolTip4
        ToolTipItem11.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip4.Items.Add(ToolTipItem11)
        Me.btnRokDole.TabIndex = 19
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(98, 30)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        Me.btnRokHore.SuperTip = SuperToolTip5
        ToolTipItem12.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip5.Items.Add(ToolTipItem12)
        Me.btnRokHore.TabIndex = 18
        '
        'eStornovane
        '
        Me.eStornovane.Location = New System.Drawing.Point(5, 170)
        Me.eStornovane.Name = "eStornovane"
        Me.eStornovane.Properties.Caption = "Stornované"
        Me.eStornovane.Size = New System.Drawing.Size(117, 19)
        Me.eStornovane.TabIndex = 13
        '
        'eVysleObj
        '
        Me.eVysleObj.Location = New System.Drawing.Point(5, 145)
        Me.eVysleObj.Name = "eVysleObj"
        Me.eVysleObj.Properties.Caption = "Vyšlé objednávky"
        Me.eVysleObj.Size = New System.Drawing.Size(117, 19)
        Me.eVysleObj.TabIndex = 12
        '
        'eDosleObj
        '
        Me.eDosleObj.EditValue = True
        Me.eDosleObj.Location = New System.Drawing.Point(5, 120)
        Me.eDosleObj.Name = "eDosleObj"
        Me.eDosleObj.Properties.Caption = "Došlé objednávky"
        Me.eDosleObj.Size = New System.Drawing.Size(117, 19)
        Me.eDosleObj.TabIndex = 11
        '
        'eMedziZav
        '
        Me.eMedziZav.Location = New System.Drawing.Point(5, 95)
        Me.eMedziZav.Name = "eMedziZav"
        Me.eMedziZav.Properties.Caption = "Aj medzi spoloč."
        Me.eMedziZav.Size = New System.Drawing.Size(117, 19)
        Me.eMedziZav.TabIndex = 10
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 11)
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
        Me.eDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eDo.Size = New System.Drawing.Size(90, 20)
        Me.eDo.TabIndex = 9
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(5, 30)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(90, 20)
        Me.eOd.TabIndex = 7
        '
        'grObjednavky
        '
        Me.grObjednavky.DataSource = Me.VObjednavkyBindingSource
        '
        '
        '
        Me.grObjednavky.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grObjednavky.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grObjednavky.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grObjednavky.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grObjednavky.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grObjednavky.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grObjednavky.Location = New System.Drawing.Point(145, 62)
        Me.grObjednavky.MainView = Me.gwObjednavky
        Me.grObjednavky.Name = "grObjednavky"
        Me.grObjednavky.Size = New System.Drawing.Size(1199, 731)
        Me.grObjednavky.TabIndex = 16
        Me.grObjednavky.UseEmbeddedNavigator = True
        Me.grObjednavky.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwObjednavky})
        '
        'VObjednavkyBindingSource
        '
        Me.VObjednavkyBindingSource.DataMember = "V_ObjD_Vyhodnotenie"
        Me.VObjednavkyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwObjednavky
        '
        Me.gwObjednavky.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodObj, Me.colTypObj, Me.colSpol, Me.colSpolSkratka, Me.colID, Me.colCisloZak, Me.colCislo, Me.colSText, Me.colDatum, Me.colDatOd, Me.colDatDo, Me.colDatDod, Me.colRefAD, Me.colFirma, Me.colDatStorno, Me.colPdoklad, Me.colPozn, Me.colPozn2, Me.colKc0, Me.colKc1, Me.colKcDPH1, Me.colKc2, Me.colKcDPH2, Me.colKc3, Me.colKcDPH3, Me.colVyrizeno, Me.colBDodano, Me.colDatSave, Me.colRelTPObj, Me.colDruhObj, Me.colDruhObjDPopis, Me.colDruhPopis, Me.colSpoluBezDPH, Me.colSpoluDph, Me.colSpoluSDph, Me.colDatumRok, Me.colDatumRokMes, Me.colDatumRokQ, Me.colDatumRokTyzd, Me.colObjVnaAGA, Me.colOjbDAga, Me.colZakazkaOdkial, Me.colZakOdkial, Me.colCisloZakTPV, Me.colDatDodFakt, Me.colFaSpoluBezDPH, Me.colHodinyOper, Me.colRok, Me.colSpolCelyNazov, Me.colSumaOper, Me.colSumaVydMat, Me.colSumPrijemky, Me.colRokPohoda})
        Me.gwObjednavky.GridControl = Me.grObjednavky
        Me.gwObjednavky.Name = "gwObjednavky"
        Me.gwObjednavky.OptionsBehavior.AutoPopulateColumns = False
        Me.gwObjednavky.OptionsBehavior.ReadOnly = True
        Me.gwObjednavky.OptionsSelection.MultiSelect = True
        Me.gwObjednavky.OptionsView.ColumnAutoWidth = False
        Me.gwObjednavky.OptionsView.ShowAutoFilterRow = True
        Me.gwObjednavky.OptionsView.ShowFooter = True
        '
        'colKodObj
        '
        Me.colKodObj.Caption = "Kód obj."
        Me.colKodObj.FieldName = "KodObj"
        Me.colKodObj.Name = "colKodObj"
        Me.colKodObj.OptionsColumn.ReadOnly = True
        '
        'colTypObj
        '
        Me.colTypObj.Caption = "Typ obj."
        Me.colTypObj.FieldName = "TypObj"
        Me.colTypObj.Name = "colTypObj"
        Me.colTypObj.Visible = True
        Me.colTypObj.VisibleIndex = 0
        '
        'colSpol
        '
        Me.colSpol.Caption = "Spol. kód."
        Me.colSpol.FieldName = "Spol"
        Me.colSpol.Name = "colSpol"
        '
        'colSpolSkratka
        '
        Me.colSpolSkratka.Caption = "Spol"
        Me.colSpolSkratka.FieldName = "SpolSkratka"
        Me.colSpolSkratka.Name = "colSpolSkratka"
        Me.colSpolSkratka.Visible = True
        Me.colSpolSkratka.VisibleIndex = 1
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colCisloZak
        '
        Me.colCisloZak.Caption = "Číslo zák."
        Me.colCisloZak.FieldName = "CisloZak"
        Me.colCisloZak.Name = "colCisloZak"
        Me.colCisloZak.Visible = True
        Me.colCisloZak.VisibleIndex = 2
        '
        'colCislo
        '
        Me.colCislo.Caption = "Číslo"
        Me.colCislo.FieldName = "Cislo"
        Me.colCislo.Name = "colCislo"
        Me.colCislo.Visible = True
        Me.colCislo.VisibleIndex = 4
        '
        'colSText
        '
        Me.colSText.Caption = "Text"
        Me.colSText.FieldName = "SText"
        Me.colSText.Name = "colSText"
        Me.colSText.Visible = True
        Me.colSText.VisibleIndex = 7
        '
        'colDatum
        '
        Me.colDatum.Caption = "Dátum"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 8
        '
        'colDatOd
        '
        Me.colDatOd.Caption = "Dát. od"
        Me.colDatOd.FieldName = "DatOd"
        Me.colDatOd.Name = "colDatOd"
        Me.colDatOd.Visible = True
        Me.colDatOd.VisibleIndex = 9
        '
        'colDatDo
        '
        Me.colDatDo.Caption = "Dátum do"
        Me.colDatDo.FieldName = "DatDo"
        Me.colDatDo.Name = "colDatDo"
        Me.colDatDo.Visible = True
        Me.colDatDo.VisibleIndex = 10
        '
        'colDatDod
        '
        Me.colDatDod.Caption = "Dát. dod."
        Me.colDatDod.FieldName = "DatDod"
        Me.colDatDod.Name = "colDatDod"
        '
        'colRefAD
        '
        Me.colRefAD.Caption = "RefAD firmy"
        Me.colRefAD.FieldName = "RefAD"
        Me.colRefAD.Name = "colRefAD"
        '
        'colFirma
        '
        Me.colFirma.Caption = "Firma"
        Me.colFirma.FieldName = "Firma"
        Me.colFirma.Name = "colFirma"
        Me.colFirma.Visible = True
        Me.colFirma.VisibleIndex = 11
        '
        'colDatStorno
        '
        Me.colDatStorno.Caption = "Dátum storno"
        Me.colDatStorno.FieldName = "DatStorn"
        Me.colDatStorno.Name = "colDatStorno"
        Me.colDatStorno.Visible = True
        Me.colDatStorno.VisibleIndex = 12
        '
        'colPdoklad
        '
        Me.colPdoklad.Caption = "Doklad"
        Me.colPdoklad.FieldName = "Pdoklad"
        Me.colPdoklad.Name = "colPdoklad"
        Me.colPdoklad.Visible = True
        Me.colPdoklad.VisibleIndex = 13
        '
        'colPozn
        '
        Me.colPozn.Caption = "Poznámka"
        Me.colPozn.FieldName = "Pozn"
        Me.colPozn.Name = "colPozn"
        Me.colPozn.Visible = True
        Me.colPozn.VisibleIndex = 14
        '
        'colPozn2
        '
        Me.colPozn2.Caption = "Poznámka 2"
        Me.colPozn2.FieldName = "Pozn2"
        Me.colPozn2.Name = "colPozn2"
        '
        'colKc0
        '
        Me.colKc0.Caption = "Kc0"
        Me.colKc0.FieldName = "Kc0"
        Me.colKc0.Name = "colKc0"
        '
        'colKc1
        '
        Me.colKc1.Caption = "Kc1"
        Me.colKc1.FieldName = "Kc1"
        Me.colKc1.Name = "colKc1"
        '
        'colKcDPH1
        '
        Me.colKcDPH1.Caption = "KcDPH1"
        Me.colKcDPH1.FieldName = "KcDPH1"
        Me.colKcDPH1.Name = "colKcDPH1"
        '
        'colKc2
        '
        Me.colKc2.Caption = "Kc2"
        Me.colKc2.FieldName = "Kc2"
        Me.colKc2.Name = "colKc2"
        '
        'colKcDPH2
        '
        Me.colKcDPH2.Caption = "KcDPH2"
        Me.colKcDPH2.FieldName = "KcDPH2"
        Me.colKcDPH2.Name = "colKcDPH2"
        '
        'colKc3
        '
        Me.colKc3.Caption = "Kc3"
        Me.colKc3.FieldName = "Kc3"
        Me.colKc3.Name = "colKc3"
        '
        'colKcDPH3
        '
        Me.colKcDPH3.Caption = "KcDPH3"
        Me.colKcDPH3.FieldName = "KcDPH3"
        Me.colKcDPH3.Name = "colKcDPH3"
        '
        'colVyrizeno
        '
        Me.colVyrizeno.Caption = "Vybavené"
        Me.colVyrizeno.FieldName = "Vyrizeno"
        Me.colVyrizeno.Name = "colVyrizeno"
        Me.colVyrizeno.Visible = True
        Me.colVyrizeno.VisibleIndex = 15
        '
        'colBDodano
        '
        Me.colBDodano.Caption = "Dodané"
        Me.colBDodano.FieldName = "BDodano"
        Me.colBDodano.Name = "colBDodano"
        Me.colBDodano.Visible = True
        Me.colBDodano.VisibleIndex = 16
        '
        'colDatSave
        '
        Me.colDatSave.Caption = "Čas uloženia"
        Me.colDatSave.FieldName = "DatSave"
        Me.colDatSave.Name = "colDatSave"
        Me.colDatSave.Visible = True
        Me.colDatSave.VisibleIndex = 17
        '
        'colRelTPObj
        '
        Me.colRelTPObj.Caption = "Kod typ obj."
        Me.colRelTPObj.FieldName = "RelTPObj"
        Me.colRelTPObj.Name = "colRelTPObj"
        '
        'colDruhObj
        '
        Me.colDruhObj.FieldName = "DruhObj"
        Me.colDruhObj.Name = "colDruhObj"
        '
        'colDruhObjDPopis
        '
        Me.colDruhObjDPopis.FieldName = "DruhObjDPopis"
        Me.colDruhObjDPopis.Name = "colDruhObjDPopis"
        '
        'colDruhPopis
        '
        Me.colDruhPopis.FieldName = "DruhPopis"
        Me.colDruhPopis.Name = "colDruhPopis"
        Me.colDruhPopis.Visible = True
        Me.colDruhPopis.VisibleIndex = 18
        '
        'colSpoluBezDPH
        '
        Me.colSpoluBezDPH.Caption = "Bez DPH"
        Me.colSpoluBezDPH.FieldName = "SpoluBezDPH"
        Me.colSpoluBezDPH.Name = "colSpoluBezDPH"
        Me.colSpoluBezDPH.Visible = True
        Me.colSpoluBezDPH.VisibleIndex = 19
        '
        'colSpoluDph
        '
        Me.colSpoluDph.Caption = "DPH"
        Me.colSpoluDph.FieldName = "SpoluDph"
        Me.colSpoluDph.Name = "colSpoluDph"
        Me.colSpoluDph.Visible = True
        Me.colSpoluDph.VisibleIndex = 20
        '
        'colSpoluSDph
        '
        Me.colSpoluSDph.Caption = "S DPH"
        Me.colSpoluSDph.FieldName = "SpoluSDph"
        Me.colSpoluSDph.Name = "colSpoluSDph"
        Me.colSpoluSDph.Visible = True
        Me.colSpoluSDph.VisibleIndex = 21
        '
        'colDatumRok
        '
        Me.colDatumRok.Caption = "Rok"
        Me.colDatumRok.FieldName = "DatumRok"
        Me.colDatumRok.Name = "colDatumRok"
        Me.colDatumRok.Visible = True
        Me.colDatumRok.VisibleIndex = 22
        '
        'colDatumRokMes
        '
        Me.colDatumRokMes.Caption = "Mesiac"
        Me.colDatumRokMes.FieldName = "DatumRokMes"
        Me.colDatumRokMes.Name = "colDatumRokMes"
        Me.colDatumRokMes.Visible = True
        Me.colDatumRokMes.VisibleIndex = 23
        '
        'colDatumRokQ
        '
        Me.colDatumRokQ.Caption = "Q."
        Me.colDatumRokQ.FieldName = "DatumRokQ"
        Me.colDatumRokQ.Name = "colDatumRokQ"
        Me.colDatumRokQ.Visible = True
        Me.colDatumRokQ.VisibleIndex = 24
        '
        'colDatumRokTyzd
        '
        Me.colDatumRokTyzd.Caption = "Týždeň"
        Me.colDatumRokTyzd.FieldName = "DatumRokTyzd"
        Me.colDatumRokTyzd.Name = "colDatumRokTyzd"
        Me.colDatumRokTyzd.Visible = True
        Me.colDatumRokTyzd.VisibleIndex = 25
        '
        'colObjVnaAGA
        '
        Me.colObjVnaAGA.Caption = "ObjV na AGA"
        Me.colObjVnaAGA.FieldName = "ObjVnaAGA"
        Me.colObjVnaAGA.Name = "colObjVnaAGA"
        Me.colObjVnaAGA.Visible = True
        Me.colObjVnaAGA.VisibleIndex = 5
        '
        'colOjbDAga
        '
        Me.colOjbDAga.Caption = "ObjD AGA"
        Me.colOjbDAga.FieldName = "OjbDAga"
        Me.colOjbDAga.Name = "colOjbDAga"
        Me.colOjbDAga.Visible = True
        Me.colOjbDAga.VisibleIndex = 6
        '
        'colZakazkaOdkial
        '
        Me.colZakazkaOdkial.Caption = "Zak odkiaľ"
        Me.colZakazkaOdkial.FieldName = "ZakazkaOdkial"
        Me.colZakazkaOdkial.Name = "colZakazkaOdkial"
        Me.colZakazkaOdkial.Visible = True
        Me.colZakazkaOdkial.VisibleIndex = 26
        '
        'colZakOdkial
        '
        Me.colZakOdkial.FieldName = "ZakOdkial"
        Me.colZakOdkial.Name = "colZakOdkial"
        '
        'colCisloZakTPV
        '
        Me.colCisloZakTPV.Caption = "Číslo zák. TPV2000"
        Me.colCisloZakTPV.FieldName = "CisloZakTPV"
        Me.colCisloZakTPV.Name = "colCisloZakTPV"
        Me.colCisloZakTPV.Visible = True
        Me.colCisloZakTPV.VisibleIndex = 3
        Me.colCisloZakTPV.Width = 102
        '
        'colDatDodFakt
        '
        Me.colDatDodFakt.FieldName = "DatDodFakt"
        Me.colDatDodFakt.Name = "colDatDodFakt"
        Me.colDatDodFakt.Visible = True
        Me.colDatDodFakt.VisibleIndex = 27
        '
        'colFaSpoluBezDPH
        '
        Me.colFaSpoluBezDPH.FieldName = "FaSpoluBezDPH"
        Me.colFaSpoluBezDPH.Name = "colFaSpoluBezDPH"
        Me.colFaSpoluBezDPH.Visible = True
        Me.colFaSpoluBezDPH.VisibleIndex = 28
        '
        'colHodinyOper
        '
        Me.colHodinyOper.FieldName = "HodinyOper"
        Me.colHodinyOper.Name = "colHodinyOper"
        Me.colHodinyOper.Visible = True
        Me.colHodinyOper.VisibleIndex = 29
        '
        'colRok
        '
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 30
        '
        'colSpolCelyNazov
        '
        Me.colSpolCelyNazov.FieldName = "SpolCelyNazov"
        Me.colSpolCelyNazov.Name = "colSpolCelyNazov"
        Me.colSpolCelyNazov.Visible = True
        Me.colSpolCelyNazov.VisibleIndex = 31
        '
        'colSumaOper
        '
        Me.colSumaOper.FieldName = "SumaOper"
        Me.colSumaOper.Name = "colSumaOper"
        Me.colSumaOper.Visible = True
        Me.colSumaOper.VisibleIndex = 32
        '
        'colSumaVydMat
        '
        Me.colSumaVydMat.FieldName = "SumaVydMat"
        Me.colSumaVydMat.Name = "colSumaVydMat"
        Me.colSumaVydMat.Visible = True
        Me.colSumaVydMat.VisibleIndex = 33
        '
        'colSumPrijemky
        '
        Me.colSumPrijemky.FieldName = "SumPrijemky"
        Me.colSumPrijemky.Name = "colSumPrijemky"
        Me.colSumPrijemky.Visible = True
        Me.colSumPrijemky.VisibleIndex = 34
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
        Me.PanelControl3.Size = New System.Drawing.Size(1332, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1022, 14)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 19
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(936, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1204, 11)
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
        Me.BT_obnovit.Location = New System.Drawing.Point(1252, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        Me.BT_obnovit.SuperTip = SuperToolTip6
        ToolTipItem13.Text = "Obnoví údaje zo servera."
        SuperToolTip6.Items.Add(ToolTipItem13)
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1356, 805)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1336, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grObjednavky
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(133, 50)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1203, 735)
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
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(133, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(133, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(133, 735)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'V_ObjednavkyTableAdapter
        '
        Me.V_ObjednavkyTableAdapter.ClearBeforeFill = True
        '
        'V_ObjD_VyhodnotenieTableAdapter
        '
        Me.V_ObjD_VyhodnotenieTableAdapter.ClearBeforeFill = True
        '
        'colRokPohoda
        '
        Me.colRokPohoda.FieldName = "RokPohoda"
        Me.colRokPohoda.Name = "colRokPohoda"
        Me.colRokPohoda.Visible = True
        Me.colRokPohoda.VisibleIndex = 35
        '
        'F_ObjZdroj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 805)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_ObjZdroj"
        Me.Text = "Objednávky"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eStornovane.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eVysleObj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDosleObj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMedziZav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grObjednavky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VObjednavkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwObjednavky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grObjednavky As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwObjednavky As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents VObjednavkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ObjednavkyTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ObjednavkyTableAdapter
    Friend WithEvents colKodObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZak As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatOd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatStorno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPdoklad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPozn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPozn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc0 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyrizeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBDodano As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatSave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRelTPObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhObj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhObjDPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDruhPopis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents eVysleObj As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eDosleObj As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eMedziZav As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eStornovane As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colSpoluBezDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpoluSDph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokMes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokTyzd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colObjVnaAGA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOjbDAga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZakazkaOdkial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZakOdkial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZakTPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents V_ObjD_VyhodnotenieTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_ObjD_VyhodnotenieTableAdapter
    Friend WithEvents colDatDodFakt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFaSpoluBezDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHodinyOper As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolCelyNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSumaOper As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSumaVydMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSumPrijemky As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRokPohoda As DevExpress.XtraGrid.Columns.GridColumn

End Class
