<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Cis_Ini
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Cis_Ini))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.eAutoRok2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.T_Cis_IniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.RunAutoImportCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.btnAdrKalk = New DevExpress.XtraEditors.SimpleButton()
        Me.eKalkAdr = New DevExpress.XtraEditors.TextEdit()
        Me.AutoImportHodinaTextEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AutoImportMinutaTextEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.eAutoRok1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T_Cis_IniTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Cis_IniTableAdapter()
        Me.TableAdapterManager = New ObdeBex.SQLDataDSTableAdapters.TableAdapterManager()
        Me.btnUlozit = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.RootAdresarTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.eAutoRok2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Cis_IniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RunAutoImportCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eKalkAdr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoImportHodinaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoImportMinutaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eAutoRok1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RootAdresarTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutControl1.Controls.Add(Me.RootAdresarTextEdit)
        Me.LayoutControl1.Controls.Add(Me.eAutoRok2)
        Me.LayoutControl1.Controls.Add(Me.RunAutoImportCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.btnAdrKalk)
        Me.LayoutControl1.Controls.Add(Me.eKalkAdr)
        Me.LayoutControl1.Controls.Add(Me.AutoImportHodinaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.AutoImportMinutaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.eAutoRok1)
        Me.LayoutControl1.Location = New System.Drawing.Point(-1, -1)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1214, 128, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(659, 394)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'eAutoRok2
        '
        Me.eAutoRok2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "AutoImportRok2", True))
        Me.eAutoRok2.Location = New System.Drawing.Point(159, 188)
        Me.eAutoRok2.Name = "eAutoRok2"
        Me.eAutoRok2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eAutoRok2.Size = New System.Drawing.Size(106, 20)
        Me.eAutoRok2.StyleController = Me.LayoutControl1
        Me.eAutoRok2.TabIndex = 8
        '
        'T_Cis_IniBindingSource
        '
        Me.T_Cis_IniBindingSource.DataMember = "T_Cis_Ini"
        Me.T_Cis_IniBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RunAutoImportCheckEdit
        '
        Me.RunAutoImportCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "RunAutoImport", True))
        Me.RunAutoImportCheckEdit.Location = New System.Drawing.Point(159, 117)
        Me.RunAutoImportCheckEdit.Name = "RunAutoImportCheckEdit"
        Me.RunAutoImportCheckEdit.Properties.Caption = ""
        Me.RunAutoImportCheckEdit.Size = New System.Drawing.Size(476, 19)
        Me.RunAutoImportCheckEdit.StyleController = Me.LayoutControl1
        Me.RunAutoImportCheckEdit.TabIndex = 8
        '
        'btnAdrKalk
        '
        Me.btnAdrKalk.Image = CType(resources.GetObject("btnAdrKalk.Image"), System.Drawing.Image)
        Me.btnAdrKalk.Location = New System.Drawing.Point(609, 48)
        Me.btnAdrKalk.Name = "btnAdrKalk"
        Me.btnAdrKalk.Size = New System.Drawing.Size(26, 22)
        Me.btnAdrKalk.StyleController = Me.LayoutControl1
        Me.btnAdrKalk.TabIndex = 6
        '
        'eKalkAdr
        '
        Me.eKalkAdr.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "KalkAdr", True))
        Me.eKalkAdr.Location = New System.Drawing.Point(159, 48)
        Me.eKalkAdr.Name = "eKalkAdr"
        Me.eKalkAdr.Size = New System.Drawing.Size(446, 20)
        Me.eKalkAdr.StyleController = Me.LayoutControl1
        Me.eKalkAdr.TabIndex = 5
        '
        'AutoImportHodinaTextEdit
        '
        Me.AutoImportHodinaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "AutoImportHodina", True))
        Me.AutoImportHodinaTextEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AutoImportHodinaTextEdit.Location = New System.Drawing.Point(159, 140)
        Me.AutoImportHodinaTextEdit.Name = "AutoImportHodinaTextEdit"
        Me.AutoImportHodinaTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AutoImportHodinaTextEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.AutoImportHodinaTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.AutoImportHodinaTextEdit.Properties.MaxValue = New Decimal(New Integer() {23, 0, 0, 0})
        Me.AutoImportHodinaTextEdit.Size = New System.Drawing.Size(32, 20)
        Me.AutoImportHodinaTextEdit.StyleController = Me.LayoutControl1
        Me.AutoImportHodinaTextEdit.TabIndex = 9
        '
        'AutoImportMinutaTextEdit
        '
        Me.AutoImportMinutaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "AutoImportMinuta", True))
        Me.AutoImportMinutaTextEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AutoImportMinutaTextEdit.Location = New System.Drawing.Point(195, 140)
        Me.AutoImportMinutaTextEdit.Name = "AutoImportMinutaTextEdit"
        Me.AutoImportMinutaTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AutoImportMinutaTextEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.AutoImportMinutaTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.AutoImportMinutaTextEdit.Properties.MaxValue = New Decimal(New Integer() {59, 0, 0, 0})
        Me.AutoImportMinutaTextEdit.Size = New System.Drawing.Size(70, 20)
        Me.AutoImportMinutaTextEdit.StyleController = Me.LayoutControl1
        Me.AutoImportMinutaTextEdit.TabIndex = 10
        '
        'eAutoRok1
        '
        Me.eAutoRok1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "AutoImportRok1", True))
        Me.eAutoRok1.Location = New System.Drawing.Point(159, 164)
        Me.eAutoRok1.Name = "eAutoRok1"
        Me.eAutoRok1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eAutoRok1.Size = New System.Drawing.Size(106, 20)
        Me.eAutoRok1.StyleController = Me.LayoutControl1
        Me.eAutoRok1.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(659, 394)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 212)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(639, 162)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Automatický import"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem7, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(639, 138)
        Me.LayoutControlGroup2.Text = "Automatický import"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.RunAutoImportCheckEdit
        Me.LayoutControlItem3.CustomizationFormText = "Spustiť auto import"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(615, 23)
        Me.LayoutControlItem3.Text = "Spustiť auto import"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(132, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.AutoImportMinutaTextEdit
        Me.LayoutControlItem7.CustomizationFormText = ":"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(171, 23)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(74, 24)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(74, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(74, 24)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = ":"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.AutoImportHodinaTextEdit
        Me.LayoutControlItem6.CustomizationFormText = "Kedy HH:MM"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(171, 24)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(171, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(171, 24)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "Kedy HH:MM"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(132, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(245, 23)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(370, 72)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.eAutoRok1
        Me.LayoutControlItem4.CustomizationFormText = "Default Rok Import:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(245, 24)
        Me.LayoutControlItem4.Text = "Rok 1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(132, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.eAutoRok2
        Me.LayoutControlItem5.CustomizationFormText = "Rok 2"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(245, 24)
        Me.LayoutControlItem5.Text = "Rok 2"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(132, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem9})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(639, 74)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.eKalkAdr
        Me.LayoutControlItem2.CustomizationFormText = "Kalk adresár:"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(585, 26)
        Me.LayoutControlItem2.Text = "Kalk adresár:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(132, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnAdrKalk
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(585, 24)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'T_Cis_IniTableAdapter
        '
        Me.T_Cis_IniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T_CasAktualizacieTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_AgendyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyFaTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_CisRadyTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhObjDTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_DruhyPristTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_IniTableAdapter = Me.T_Cis_IniTableAdapter
        Me.TableAdapterManager.T_Cis_ModulTypSuborTableAdapter = Nothing
        Me.TableAdapterManager.T_Cis_ModulyTableAdapter = Nothing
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
        Me.TableAdapterManager.T_FaTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_KontaktyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_OsobyTableAdapter = Nothing
        Me.TableAdapterManager.T_Firmy_TypFirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_FirmyTableAdapter = Nothing
        Me.TableAdapterManager.T_Kalk_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_KoefZavOdPriemVykonovTableAdapter = Nothing
        Me.TableAdapterManager.T_ObjTableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieOdpisTableAdapter = Nothing
        Me.TableAdapterManager.T_OperacieTableAdapter = Nothing
        Me.TableAdapterManager.T_PostupyTableAdapter = Nothing
        Me.TableAdapterManager.T_Pracoviska_Plan_RocnyTableAdapter = Nothing
        Me.TableAdapterManager.T_PracoviskaTableAdapter = Nothing
        Me.TableAdapterManager.T_PridHodnPlanTableAdapter = Nothing
        Me.TableAdapterManager.T_PrikazyTableAdapter = Nothing
        Me.TableAdapterManager.T_SuboryTableAdapter = Nothing
        Me.TableAdapterManager.T_UctDennikTableAdapter = Nothing
        Me.TableAdapterManager.T_UzivateliaTableAdapter = Nothing
        Me.TableAdapterManager.T_VykVyrMesPracTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ObdeBex.SQLDataDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnUlozit
        '
        Me.btnUlozit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUlozit.Image = CType(resources.GetObject("btnUlozit.Image"), System.Drawing.Image)
        Me.btnUlozit.Location = New System.Drawing.Point(693, 12)
        Me.btnUlozit.Name = "btnUlozit"
        Me.btnUlozit.Size = New System.Drawing.Size(72, 23)
        Me.btnUlozit.TabIndex = 6
        Me.btnUlozit.Text = "Uložiť"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'RootAdresarTextEdit
        '
        Me.RootAdresarTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_Cis_IniBindingSource, "RootAdresar", True))
        Me.RootAdresarTextEdit.Location = New System.Drawing.Point(159, 24)
        Me.RootAdresarTextEdit.Name = "RootAdresarTextEdit"
        Me.RootAdresarTextEdit.Size = New System.Drawing.Size(476, 20)
        Me.RootAdresarTextEdit.StyleController = Me.LayoutControl1
        Me.RootAdresarTextEdit.TabIndex = 12
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.RootAdresarTextEdit
        Me.LayoutControlItem9.CustomizationFormText = "Hlavný adresár pre súbory:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(615, 24)
        Me.LayoutControlItem9.Text = "Hlavný adresár pre súbory:"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(132, 13)
        '
        'F_Cis_Ini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 431)
        Me.Controls.Add(Me.btnUlozit)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_Cis_Ini"
        Me.Text = "F_Cis_Ini"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.eAutoRok2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Cis_IniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RunAutoImportCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eKalkAdr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoImportHodinaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoImportMinutaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eAutoRok1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RootAdresarTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_Cis_IniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Cis_IniTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Cis_IniTableAdapter
    Friend WithEvents TableAdapterManager As ObdeBex.SQLDataDSTableAdapters.TableAdapterManager
    Friend WithEvents eKalkAdr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnAdrKalk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnUlozit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RunAutoImportCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents AutoImportHodinaTextEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AutoImportMinutaTextEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents eAutoRok1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents eAutoRok2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RootAdresarTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
End Class
