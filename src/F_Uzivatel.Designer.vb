<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Uzivatel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Uzivatel))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.AutoImportCheckEdit = New DevExpress.XtraEditors.CheckEdit
        Me.T_UzivateliaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS
        Me.ePristUctDenik = New DevExpress.XtraEditors.LookUpEdit
        Me.PristProgramCheckEdit = New DevExpress.XtraEditors.CheckEdit
        Me.PristObjLookUpEdit = New DevExpress.XtraEditors.LookUpEdit
        Me.eLogin = New DevExpress.XtraEditors.TextEdit
        Me.PristTrzbyLookUpEdit = New DevExpress.XtraEditors.LookUpEdit
        Me.PristVyrobaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit
        Me.eAdmin = New DevExpress.XtraEditors.CheckEdit
        Me.eFunkciaEn = New DevExpress.XtraEditors.TextEdit
        Me.eFunkciaSK = New DevExpress.XtraEditors.TextEdit
        Me.eEmail = New DevExpress.XtraEditors.TextEdit
        Me.eMobil = New DevExpress.XtraEditors.TextEdit
        Me.eTel = New DevExpress.XtraEditors.TextEdit
        Me.eInicialy = New DevExpress.XtraEditors.TextEdit
        Me.eMeno = New DevExpress.XtraEditors.TextEdit
        Me.eAktiv = New DevExpress.XtraEditors.CheckEdit
        Me.eKodUziv = New DevExpress.XtraEditors.TextEdit
        Me.eVyt = New DevExpress.XtraEditors.GridLookUpEdit
        Me.gwVyt = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.eDatVyt = New DevExpress.XtraEditors.TextEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
        Me.BT_storno = New DevExpress.XtraEditors.SimpleButton
        Me.BT_ok = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.T_UzivateliaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_UzivateliaTableAdapter
        Me.TableAdapterManager = New ObdeBex.SQLDataDSTableAdapters.TableAdapterManager
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.AutoImportCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_UzivateliaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePristUctDenik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PristProgramCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PristObjLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eLogin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PristTrzbyLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PristVyrobaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eAdmin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eFunkciaEn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eFunkciaSK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMobil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eInicialy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eAktiv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eKodUziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eVyt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwVyt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDatVyt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AutoImportCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.ePristUctDenik)
        Me.LayoutControl1.Controls.Add(Me.PristProgramCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.PristObjLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.eLogin)
        Me.LayoutControl1.Controls.Add(Me.PristTrzbyLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.PristVyrobaLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.eAdmin)
        Me.LayoutControl1.Controls.Add(Me.eFunkciaEn)
        Me.LayoutControl1.Controls.Add(Me.eFunkciaSK)
        Me.LayoutControl1.Controls.Add(Me.eEmail)
        Me.LayoutControl1.Controls.Add(Me.eMobil)
        Me.LayoutControl1.Controls.Add(Me.eTel)
        Me.LayoutControl1.Controls.Add(Me.eInicialy)
        Me.LayoutControl1.Controls.Add(Me.eMeno)
        Me.LayoutControl1.Controls.Add(Me.eAktiv)
        Me.LayoutControl1.Controls.Add(Me.eKodUziv)
        Me.LayoutControl1.Controls.Add(Me.eVyt)
        Me.LayoutControl1.Controls.Add(Me.eDatVyt)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1070, 147, 340, 508)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(624, 454)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AutoImportCheckEdit
        '
        Me.AutoImportCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "AutoImport", True))
        Me.AutoImportCheckEdit.Location = New System.Drawing.Point(314, 312)
        Me.AutoImportCheckEdit.Name = "AutoImportCheckEdit"
        Me.AutoImportCheckEdit.Properties.Caption = "Spúšťa auto import"
        Me.AutoImportCheckEdit.Size = New System.Drawing.Size(286, 19)
        Me.AutoImportCheckEdit.StyleController = Me.LayoutControl1
        Me.AutoImportCheckEdit.TabIndex = 8
        '
        'T_UzivateliaBindingSource
        '
        Me.T_UzivateliaBindingSource.DataMember = "T_Uzivatelia"
        Me.T_UzivateliaBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ePristUctDenik
        '
        Me.ePristUctDenik.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "PristUctDennik", True))
        Me.ePristUctDenik.Location = New System.Drawing.Point(112, 407)
        Me.ePristUctDenik.Name = "ePristUctDenik"
        Me.ePristUctDenik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ePristUctDenik.Properties.NullText = ""
        Me.ePristUctDenik.Size = New System.Drawing.Size(488, 20)
        Me.ePristUctDenik.StyleController = Me.LayoutControl1
        Me.ePristUctDenik.TabIndex = 22
        '
        'PristProgramCheckEdit
        '
        Me.PristProgramCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "PristProgram", True))
        Me.PristProgramCheckEdit.Location = New System.Drawing.Point(458, 24)
        Me.PristProgramCheckEdit.Name = "PristProgramCheckEdit"
        Me.PristProgramCheckEdit.Properties.Caption = "Prístup do programu"
        Me.PristProgramCheckEdit.Size = New System.Drawing.Size(142, 19)
        Me.PristProgramCheckEdit.StyleController = Me.LayoutControl1
        Me.PristProgramCheckEdit.TabIndex = 22
        '
        'PristObjLookUpEdit
        '
        Me.PristObjLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "PristObj", True))
        Me.PristObjLookUpEdit.Location = New System.Drawing.Point(112, 383)
        Me.PristObjLookUpEdit.Name = "PristObjLookUpEdit"
        Me.PristObjLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PristObjLookUpEdit.Properties.NullText = ""
        Me.PristObjLookUpEdit.Size = New System.Drawing.Size(488, 20)
        Me.PristObjLookUpEdit.StyleController = Me.LayoutControl1
        Me.PristObjLookUpEdit.TabIndex = 21
        '
        'eLogin
        '
        Me.eLogin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Login", True))
        Me.eLogin.Location = New System.Drawing.Point(112, 48)
        Me.eLogin.Name = "eLogin"
        Me.eLogin.Size = New System.Drawing.Size(488, 20)
        Me.eLogin.StyleController = Me.LayoutControl1
        Me.eLogin.TabIndex = 20
        '
        'PristTrzbyLookUpEdit
        '
        Me.PristTrzbyLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "PristTrzby", True))
        Me.PristTrzbyLookUpEdit.Location = New System.Drawing.Point(112, 359)
        Me.PristTrzbyLookUpEdit.Name = "PristTrzbyLookUpEdit"
        Me.PristTrzbyLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PristTrzbyLookUpEdit.Properties.NullText = ""
        Me.PristTrzbyLookUpEdit.Size = New System.Drawing.Size(488, 20)
        Me.PristTrzbyLookUpEdit.StyleController = Me.LayoutControl1
        Me.PristTrzbyLookUpEdit.TabIndex = 19
        '
        'PristVyrobaLookUpEdit
        '
        Me.PristVyrobaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "PristVyroba", True))
        Me.PristVyrobaLookUpEdit.Location = New System.Drawing.Point(112, 335)
        Me.PristVyrobaLookUpEdit.Name = "PristVyrobaLookUpEdit"
        Me.PristVyrobaLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PristVyrobaLookUpEdit.Properties.NullText = ""
        Me.PristVyrobaLookUpEdit.Size = New System.Drawing.Size(488, 20)
        Me.PristVyrobaLookUpEdit.StyleController = Me.LayoutControl1
        Me.PristVyrobaLookUpEdit.TabIndex = 18
        '
        'eAdmin
        '
        Me.eAdmin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Admin", True))
        Me.eAdmin.Location = New System.Drawing.Point(112, 312)
        Me.eAdmin.Name = "eAdmin"
        Me.eAdmin.Properties.Caption = "Administrátor"
        Me.eAdmin.Size = New System.Drawing.Size(198, 19)
        Me.eAdmin.StyleController = Me.LayoutControl1
        Me.eAdmin.TabIndex = 17
        '
        'eFunkciaEn
        '
        Me.eFunkciaEn.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "FunkciaEn", True))
        Me.eFunkciaEn.Location = New System.Drawing.Point(112, 240)
        Me.eFunkciaEn.Name = "eFunkciaEn"
        Me.eFunkciaEn.Size = New System.Drawing.Size(488, 20)
        Me.eFunkciaEn.StyleController = Me.LayoutControl1
        Me.eFunkciaEn.TabIndex = 14
        '
        'eFunkciaSK
        '
        Me.eFunkciaSK.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "FunkciaSK", True))
        Me.eFunkciaSK.Location = New System.Drawing.Point(112, 216)
        Me.eFunkciaSK.Name = "eFunkciaSK"
        Me.eFunkciaSK.Size = New System.Drawing.Size(488, 20)
        Me.eFunkciaSK.StyleController = Me.LayoutControl1
        Me.eFunkciaSK.TabIndex = 13
        '
        'eEmail
        '
        Me.eEmail.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Email", True))
        Me.eEmail.Location = New System.Drawing.Point(112, 192)
        Me.eEmail.Name = "eEmail"
        Me.eEmail.Size = New System.Drawing.Size(488, 20)
        Me.eEmail.StyleController = Me.LayoutControl1
        Me.eEmail.TabIndex = 12
        '
        'eMobil
        '
        Me.eMobil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Mobil", True))
        Me.eMobil.Location = New System.Drawing.Point(112, 168)
        Me.eMobil.Name = "eMobil"
        Me.eMobil.Size = New System.Drawing.Size(488, 20)
        Me.eMobil.StyleController = Me.LayoutControl1
        Me.eMobil.TabIndex = 11
        '
        'eTel
        '
        Me.eTel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Tel", True))
        Me.eTel.Location = New System.Drawing.Point(112, 144)
        Me.eTel.Name = "eTel"
        Me.eTel.Size = New System.Drawing.Size(488, 20)
        Me.eTel.StyleController = Me.LayoutControl1
        Me.eTel.TabIndex = 10
        '
        'eInicialy
        '
        Me.eInicialy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Inicialy", True))
        Me.eInicialy.Location = New System.Drawing.Point(112, 120)
        Me.eInicialy.Name = "eInicialy"
        Me.eInicialy.Size = New System.Drawing.Size(488, 20)
        Me.eInicialy.StyleController = Me.LayoutControl1
        Me.eInicialy.TabIndex = 9
        '
        'eMeno
        '
        Me.eMeno.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Meno", True))
        Me.eMeno.Location = New System.Drawing.Point(112, 96)
        Me.eMeno.Name = "eMeno"
        Me.eMeno.Size = New System.Drawing.Size(488, 20)
        Me.eMeno.StyleController = Me.LayoutControl1
        Me.eMeno.TabIndex = 7
        '
        'eAktiv
        '
        Me.eAktiv.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Aktiv", True))
        Me.eAktiv.Location = New System.Drawing.Point(314, 24)
        Me.eAktiv.Name = "eAktiv"
        Me.eAktiv.Properties.Caption = "Aktívny užívateľ"
        Me.eAktiv.Size = New System.Drawing.Size(140, 19)
        Me.eAktiv.StyleController = Me.LayoutControl1
        Me.eAktiv.TabIndex = 6
        '
        'eKodUziv
        '
        Me.eKodUziv.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "KodUziv", True))
        Me.eKodUziv.Location = New System.Drawing.Point(112, 24)
        Me.eKodUziv.Name = "eKodUziv"
        Me.eKodUziv.Properties.ReadOnly = True
        Me.eKodUziv.Size = New System.Drawing.Size(198, 20)
        Me.eKodUziv.StyleController = Me.LayoutControl1
        Me.eKodUziv.TabIndex = 5
        '
        'eVyt
        '
        Me.eVyt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "Vyt", True))
        Me.eVyt.Location = New System.Drawing.Point(112, 264)
        Me.eVyt.Name = "eVyt"
        Me.eVyt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eVyt.Properties.NullText = ""
        Me.eVyt.Properties.ReadOnly = True
        Me.eVyt.Properties.View = Me.gwVyt
        Me.eVyt.Size = New System.Drawing.Size(198, 20)
        Me.eVyt.StyleController = Me.LayoutControl1
        Me.eVyt.TabIndex = 15
        '
        'gwVyt
        '
        Me.gwVyt.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gwVyt.Name = "gwVyt"
        Me.gwVyt.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gwVyt.OptionsView.ShowGroupPanel = False
        '
        'eDatVyt
        '
        Me.eDatVyt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_UzivateliaBindingSource, "DatVyt", True))
        Me.eDatVyt.Location = New System.Drawing.Point(402, 264)
        Me.eDatVyt.Name = "eDatVyt"
        Me.eDatVyt.Properties.Mask.EditMask = "d"
        Me.eDatVyt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.eDatVyt.Properties.ReadOnly = True
        Me.eDatVyt.Size = New System.Drawing.Size(198, 20)
        Me.eDatVyt.StyleController = Me.LayoutControl1
        Me.eDatVyt.TabIndex = 16
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3, Me.LayoutControlGroup4, Me.LayoutControlGroup5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(624, 454)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem10, Me.LayoutControlItem9, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(604, 216)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.eFunkciaEn
        Me.LayoutControlItem11.CustomizationFormText = "Funkcia En:"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem11.Text = "Funkcia En:"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.eFunkciaSK
        Me.LayoutControlItem10.CustomizationFormText = "Funkcia SK:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem10.Text = "Funkcia SK:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.eEmail
        Me.LayoutControlItem9.CustomizationFormText = "Email:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem9.Text = "Email:"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.eMobil
        Me.LayoutControlItem8.CustomizationFormText = "Mobil:"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem8.Text = "Mobil:"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.eTel
        Me.LayoutControlItem7.CustomizationFormText = "Tel:"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem7.Text = "Tel:"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.eMeno
        Me.LayoutControlItem5.CustomizationFormText = "Meno:"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem5.Text = "Meno:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.eVyt
        Me.LayoutControlItem12.CustomizationFormText = "Vytvoril:"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(290, 24)
        Me.LayoutControlItem12.Text = "Vytvoril:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.eDatVyt
        Me.LayoutControlItem13.CustomizationFormText = "Dat Vyt:"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(290, 168)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(290, 24)
        Me.LayoutControlItem13.Text = "Dat Vyt:"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.eInicialy
        Me.LayoutControlItem6.CustomizationFormText = "Iniciály:"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem6.Text = "Iniciály:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem16})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(604, 72)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.eKodUziv
        Me.LayoutControlItem2.CustomizationFormText = "Kod Uziv:"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(290, 24)
        Me.LayoutControlItem2.Text = "Kód:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.eAktiv
        Me.LayoutControlItem3.CustomizationFormText = "Aktiv:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(290, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(144, 24)
        Me.LayoutControlItem3.Text = "Aktívny užívateľ"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.eLogin
        Me.LayoutControlItem4.CustomizationFormText = "Login:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem4.Text = "Login:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.PristProgramCheckEdit
        Me.LayoutControlItem16.CustomizationFormText = "Príst. do programu"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(434, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(146, 24)
        Me.LayoutControlItem16.Text = "Príst. do programu"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem15, Me.LayoutControlItem19, Me.LayoutControlItem20})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 288)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(604, 146)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.eAdmin
        Me.LayoutControlItem14.CustomizationFormText = "Admin:"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(290, 23)
        Me.LayoutControlItem14.Text = "Admin:"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.PristVyrobaLookUpEdit
        Me.LayoutControlItem17.CustomizationFormText = "Prist Vyroba:"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem17.Text = "Prist Vyroba:"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.PristTrzbyLookUpEdit
        Me.LayoutControlItem18.CustomizationFormText = "Prist Trzby:"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem18.Text = "Prist Trzby:"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.PristObjLookUpEdit
        Me.LayoutControlItem15.CustomizationFormText = "Prist Obj:"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(580, 24)
        Me.LayoutControlItem15.Text = "Prist Obj:"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.ePristUctDenik
        Me.LayoutControlItem19.CustomizationFormText = "Príst. účt. denník:"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 95)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(580, 27)
        Me.LayoutControlItem19.Text = "Príst. účt. denník:"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(85, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.AutoImportCheckEdit
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(290, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(290, 23)
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'BT_storno
        '
        Me.BT_storno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_storno.Image = CType(resources.GetObject("BT_storno.Image"), System.Drawing.Image)
        Me.BT_storno.Location = New System.Drawing.Point(657, 39)
        Me.BT_storno.Name = "BT_storno"
        Me.BT_storno.Size = New System.Drawing.Size(72, 23)
        Me.BT_storno.TabIndex = 6
        Me.BT_storno.Text = "Storno"
        '
        'BT_ok
        '
        Me.BT_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_ok.Image = CType(resources.GetObject("BT_ok.Image"), System.Drawing.Image)
        Me.BT_ok.Location = New System.Drawing.Point(657, 14)
        Me.BT_ok.Name = "BT_ok"
        Me.BT_ok.Size = New System.Drawing.Size(72, 23)
        Me.BT_ok.TabIndex = 5
        Me.BT_ok.Text = "OK"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 5)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(630, 482)
        Me.XtraTabControl1.TabIndex = 7
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(624, 454)
        Me.XtraTabPage1.Text = "Základné údaje"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'T_UzivateliaTableAdapter
        '
        Me.T_UzivateliaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager._1_9_2022___31_12_2022TableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MachineAlarmsTable_052023TableAdapter = Nothing
        Me.TableAdapterManager.MachineAlarmsTableTableAdapter = Nothing
        Me.TableAdapterManager.MachineState_052023TableAdapter = Nothing
        Me.TableAdapterManager.MachineStateTableAdapter = Nothing
        Me.TableAdapterManager.nemecky_hovoriaceTableAdapter = Nothing
        Me.TableAdapterManager.ProgramRuntimesTable_052023TableAdapter = Nothing
        Me.TableAdapterManager.ProgramRuntimesTableTableAdapter = Nothing
        Me.TableAdapterManager.T_CasAktualizacieTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_AgendyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyFaTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhObjDTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhyPristTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_IniTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ModulTypSuborTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ModulyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ObjD_ZakOdkialTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_PravFormyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_PripRetTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_RokyMesiaceTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_RokyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_SpolDruhObjDTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_SpolocnostiTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_StatyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TitulyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypObjTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypSuborTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypyFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_TypyKontTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_VznikFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ZdrojeFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_DatovaZostavaPlanUdrzbyTableAdapter = Nothing
        Me.TableAdapterManager.T_FaTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_KontaktyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_OsobyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_TypFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_FirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Kalk_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_KoefZavOdPriemVykonovTableAdapter = Nothing
        Me.TableAdapterManager.T_Obj_PohodaTableAdapter = Nothing
        Me.TableAdapterManager.T_Obj_PohodaZlucTableAdapter = Nothing
        Me.TableAdapterManager.T_ObjTableAdapter = Nothing
        Me.TableAdapterManager.T_Operacie_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieOdpis_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieOdpisTableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieTableAdapter = Nothing
        Me.TableAdapterManager.T_Postupy_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_PostupyTableAdapter = Nothing
        Me.TableAdapterManager.T_Pracoviska_Plan_RocnyTableAdapter = Nothing
        Me.TableAdapterManager.T_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_PridHodnPlanTableAdapter = Nothing
        Me.TableAdapterManager.T_Prikazy_2017TableAdapter = Nothing
        Me.TableAdapterManager.T_PrikazyTableAdapter = Nothing
        Me.TableAdapterManager.T_SuboryTableAdapter = Nothing
        Me.TableAdapterManager.T_TPV2000_OdvOper_FullTableAdapter = Nothing
        Me.TableAdapterManager.T_TPV2000_VydMat_FullTableAdapter = Nothing
        Me.TableAdapterManager.T_UctDennikTableAdapter = Nothing
        Me.TableAdapterManager.T_UzivateliaTableAdapter = Me.T_UzivateliaTableAdapter
        Me.TableAdapterManager.T_VykVyrMesPracTableAdapter = Nothing
        Me.TableAdapterManager.T_ZvarackyZaznamyPoDnochTableAdapter = Nothing
        Me.TableAdapterManager.T_ZvarackyZaznamyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ObdeBex.SQLDataDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ePristUctDenik
        Me.LayoutControlItem1.CustomizationFormText = "Prist Obj:"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControlItem1.Name = "LayoutControlItem15"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(559, 70)
        Me.LayoutControlItem1.Text = "Prist Obj:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(62, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'F_Uzivatel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 490)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BT_storno)
        Me.Controls.Add(Me.BT_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(736, 311)
        Me.Name = "F_Uzivatel"
        Me.Text = "Užívateľ"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.AutoImportCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_UzivateliaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ePristUctDenik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PristProgramCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PristObjLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eLogin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PristTrzbyLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PristVyrobaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eAdmin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eFunkciaEn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eFunkciaSK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMobil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eInicialy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eAktiv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eKodUziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eVyt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwVyt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDatVyt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BT_storno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eAktiv As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eKodUziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents eAdmin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eFunkciaEn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eFunkciaSK As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eMobil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eInicialy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eMeno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eVyt As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gwVyt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents eDatVyt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_UzivateliaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PristTrzbyLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PristVyrobaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents eLogin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents T_UzivateliaTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_UzivateliaTableAdapter
    Friend WithEvents TableAdapterManager As ObdeBex.SQLDataDSTableAdapters.TableAdapterManager
    Friend WithEvents PristObjLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PristProgramCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ePristUctDenik As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AutoImportCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
End Class
