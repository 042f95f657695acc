<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Subor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Subor))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnCopyClip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStiahnut = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridSubor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdrSubor = New DevExpress.XtraEditors.SimpleButton()
        Me.eNazovSuboru = New DevExpress.XtraEditors.TextEdit()
        Me.T_SuboryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataDS = New ObdeBex.SQLDataDS()
        Me.KodONTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KodFirmyTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.eVyt = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gwVyt = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DatVytDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.KodSuborTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PopisTextEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.eModul = New DevExpress.XtraEditors.LookUpEdit()
        Me.eTypSub = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btStorno = New DevExpress.XtraEditors.SimpleButton()
        Me.BTOk = New DevExpress.XtraEditors.SimpleButton()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.T_SuboryTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_SuboryTableAdapter()
        Me.TableAdapterManager = New ObdeBex.SQLDataDSTableAdapters.TableAdapterManager()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.eNazovSuboru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_SuboryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SqlDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodONTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eVyt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwVyt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatVytDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatVytDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodSuborTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopisTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eModul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eTypSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutControl1.Controls.Add(Me.btnCopyClip)
        Me.LayoutControl1.Controls.Add(Me.btnStiahnut)
        Me.LayoutControl1.Controls.Add(Me.btnZmazat)
        Me.LayoutControl1.Controls.Add(Me.btnPridSubor)
        Me.LayoutControl1.Controls.Add(Me.btnAdrSubor)
        Me.LayoutControl1.Controls.Add(Me.eNazovSuboru)
        Me.LayoutControl1.Controls.Add(Me.KodONTextEdit)
        Me.LayoutControl1.Controls.Add(Me.KodFirmyTextEdit)
        Me.LayoutControl1.Controls.Add(Me.eVyt)
        Me.LayoutControl1.Controls.Add(Me.DatVytDateEdit)
        Me.LayoutControl1.Controls.Add(Me.KodSuborTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PopisTextEdit)
        Me.LayoutControl1.Controls.Add(Me.eModul)
        Me.LayoutControl1.Controls.Add(Me.eTypSub)
        Me.LayoutControl1.Location = New System.Drawing.Point(-3, -4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(716, 264, 636, 627)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(531, 457)
        Me.LayoutControl1.TabIndex = 11
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnCopyClip
        '
        Me.btnCopyClip.Image = CType(resources.GetObject("btnCopyClip.Image"), System.Drawing.Image)
        Me.btnCopyClip.Location = New System.Drawing.Point(481, 192)
        Me.btnCopyClip.Name = "btnCopyClip"
        Me.btnCopyClip.Size = New System.Drawing.Size(26, 22)
        Me.btnCopyClip.StyleController = Me.LayoutControl1
        ToolTipItem1.Text = "Kopírovať súbory do schránky." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Následne možné použiť CTRL" & _
            "+ V" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Napr. v Outlooku."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCopyClip.SuperTip = SuperToolTip1
        Me.btnCopyClip.TabIndex = 26
        Me.btnCopyClip.TabStop = False
        '
        'btnStiahnut
        '
        Me.btnStiahnut.Image = CType(resources.GetObject("btnStiahnut.Image"), System.Drawing.Image)
        Me.btnStiahnut.Location = New System.Drawing.Point(451, 192)
        Me.btnStiahnut.Name = "btnStiahnut"
        Me.btnStiahnut.Size = New System.Drawing.Size(26, 22)
        Me.btnStiahnut.StyleController = Me.LayoutControl1
        ToolTipItem2.Text = "Uložiť súbor."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnStiahnut.SuperTip = SuperToolTip2
        Me.btnStiahnut.TabIndex = 25
        Me.btnStiahnut.TabStop = False
        '
        'btnZmazat
        '
        Me.btnZmazat.Image = CType(resources.GetObject("btnZmazat.Image"), System.Drawing.Image)
        Me.btnZmazat.Location = New System.Drawing.Point(421, 192)
        Me.btnZmazat.Name = "btnZmazat"
        Me.btnZmazat.Size = New System.Drawing.Size(26, 22)
        Me.btnZmazat.StyleController = Me.LayoutControl1
        ToolTipItem3.Text = "Zmazať súbor."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnZmazat.SuperTip = SuperToolTip3
        Me.btnZmazat.TabIndex = 27
        Me.btnZmazat.TabStop = False
        '
        'btnPridSubor
        '
        Me.btnPridSubor.Image = CType(resources.GetObject("btnPridSubor.Image"), System.Drawing.Image)
        Me.btnPridSubor.Location = New System.Drawing.Point(391, 192)
        Me.btnPridSubor.Name = "btnPridSubor"
        Me.btnPridSubor.Size = New System.Drawing.Size(26, 22)
        Me.btnPridSubor.StyleController = Me.LayoutControl1
        ToolTipItem4.Text = "Pridať súbory."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPridSubor.SuperTip = SuperToolTip4
        Me.btnPridSubor.TabIndex = 24
        Me.btnPridSubor.TabStop = False
        '
        'btnAdrSubor
        '
        Me.btnAdrSubor.Image = CType(resources.GetObject("btnAdrSubor.Image"), System.Drawing.Image)
        Me.btnAdrSubor.Location = New System.Drawing.Point(361, 192)
        Me.btnAdrSubor.Name = "btnAdrSubor"
        Me.btnAdrSubor.Size = New System.Drawing.Size(26, 22)
        Me.btnAdrSubor.StyleController = Me.LayoutControl1
        Me.btnAdrSubor.TabIndex = 11
        '
        'eNazovSuboru
        '
        Me.eNazovSuboru.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "NazovSuboru", True))
        Me.eNazovSuboru.Location = New System.Drawing.Point(81, 192)
        Me.eNazovSuboru.Name = "eNazovSuboru"
        Me.eNazovSuboru.Properties.ReadOnly = True
        Me.eNazovSuboru.Size = New System.Drawing.Size(276, 20)
        Me.eNazovSuboru.StyleController = Me.LayoutControl1
        Me.eNazovSuboru.TabIndex = 15
        '
        'T_SuboryBindingSource
        '
        Me.T_SuboryBindingSource.DataMember = "T_Subory"
        Me.T_SuboryBindingSource.DataSource = Me.SqlDataDS
        '
        'SqlDataDS
        '
        Me.SqlDataDS.DataSetName = "SQLDataDS"
        Me.SqlDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KodONTextEdit
        '
        Me.KodONTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "KodKontakt", True))
        Me.KodONTextEdit.Location = New System.Drawing.Point(81, 144)
        Me.KodONTextEdit.Name = "KodONTextEdit"
        Me.KodONTextEdit.Properties.ReadOnly = True
        Me.KodONTextEdit.Size = New System.Drawing.Size(426, 20)
        Me.KodONTextEdit.StyleController = Me.LayoutControl1
        Me.KodONTextEdit.TabIndex = 13
        '
        'KodFirmyTextEdit
        '
        Me.KodFirmyTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "KodFirmy", True))
        Me.KodFirmyTextEdit.Location = New System.Drawing.Point(81, 120)
        Me.KodFirmyTextEdit.Name = "KodFirmyTextEdit"
        Me.KodFirmyTextEdit.Properties.ReadOnly = True
        Me.KodFirmyTextEdit.Size = New System.Drawing.Size(426, 20)
        Me.KodFirmyTextEdit.StyleController = Me.LayoutControl1
        Me.KodFirmyTextEdit.TabIndex = 11
        '
        'eVyt
        '
        Me.eVyt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "Vyt", True))
        Me.eVyt.Location = New System.Drawing.Point(81, 413)
        Me.eVyt.Name = "eVyt"
        Me.eVyt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eVyt.Properties.ReadOnly = True
        Me.eVyt.Properties.View = Me.gwVyt
        Me.eVyt.Size = New System.Drawing.Size(426, 20)
        Me.eVyt.StyleController = Me.LayoutControl1
        Me.eVyt.TabIndex = 8
        '
        'gwVyt
        '
        Me.gwVyt.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gwVyt.Name = "gwVyt"
        Me.gwVyt.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gwVyt.OptionsView.ShowGroupPanel = False
        '
        'DatVytDateEdit
        '
        Me.DatVytDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "DatVyt", True))
        Me.DatVytDateEdit.EditValue = Nothing
        Me.DatVytDateEdit.Location = New System.Drawing.Point(81, 389)
        Me.DatVytDateEdit.Name = "DatVytDateEdit"
        Me.DatVytDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatVytDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatVytDateEdit.Properties.ReadOnly = True
        Me.DatVytDateEdit.Size = New System.Drawing.Size(426, 20)
        Me.DatVytDateEdit.StyleController = Me.LayoutControl1
        Me.DatVytDateEdit.TabIndex = 7
        '
        'KodSuborTextEdit
        '
        Me.KodSuborTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "KodSubor", True))
        Me.KodSuborTextEdit.Location = New System.Drawing.Point(81, 24)
        Me.KodSuborTextEdit.Name = "KodSuborTextEdit"
        Me.KodSuborTextEdit.Properties.ReadOnly = True
        Me.KodSuborTextEdit.Size = New System.Drawing.Size(426, 20)
        Me.KodSuborTextEdit.StyleController = Me.LayoutControl1
        Me.KodSuborTextEdit.TabIndex = 5
        '
        'PopisTextEdit
        '
        Me.PopisTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "Popis", True))
        Me.PopisTextEdit.Location = New System.Drawing.Point(81, 218)
        Me.PopisTextEdit.Name = "PopisTextEdit"
        Me.PopisTextEdit.Size = New System.Drawing.Size(426, 143)
        Me.PopisTextEdit.StyleController = Me.LayoutControl1
        Me.PopisTextEdit.TabIndex = 14
        Me.PopisTextEdit.UseOptimizedRendering = True
        '
        'eModul
        '
        Me.eModul.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "KodModul", True))
        Me.eModul.Location = New System.Drawing.Point(81, 48)
        Me.eModul.Name = "eModul"
        Me.eModul.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eModul.Properties.NullText = ""
        Me.eModul.Properties.ReadOnly = True
        Me.eModul.Size = New System.Drawing.Size(426, 20)
        Me.eModul.StyleController = Me.LayoutControl1
        Me.eModul.TabIndex = 9
        '
        'eTypSub
        '
        Me.eTypSub.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_SuboryBindingSource, "KodTypSubor", True))
        Me.eTypSub.Location = New System.Drawing.Point(81, 72)
        Me.eTypSub.Name = "eTypSub"
        Me.eTypSub.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eTypSub.Properties.NullText = ""
        Me.eTypSub.Size = New System.Drawing.Size(426, 20)
        Me.eTypSub.StyleController = Me.LayoutControl1
        Me.eTypSub.TabIndex = 10
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup4, Me.LayoutControlGroup5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(531, 457)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 365)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(511, 72)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.eVyt
        Me.LayoutControlItem3.CustomizationFormText = "Vyt:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem3.Text = "Vytvoril"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.DatVytDateEdit
        Me.LayoutControlItem4.CustomizationFormText = "Dat Vyt:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem4.Text = "Dát. vytv."
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(511, 96)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.KodSuborTextEdit
        Me.LayoutControlItem7.CustomizationFormText = "Kod Subor:"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem7.Text = "Kód"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.eModul
        Me.LayoutControlItem8.CustomizationFormText = "Modul"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem8.Text = "Modul"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.eTypSub
        Me.LayoutControlItem6.CustomizationFormText = "Typ"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem6.Text = "Typ súboru"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(511, 72)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.KodFirmyTextEdit
        Me.LayoutControlItem5.CustomizationFormText = "Kód zmluvy"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem5.Text = "Kód firmy"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.KodONTextEdit
        Me.LayoutControlItem1.CustomizationFormText = "Kód ON"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(487, 24)
        Me.LayoutControlItem1.Text = "Kód kont."
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem9, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(511, 197)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.PopisTextEdit
        Me.LayoutControlItem10.CustomizationFormText = "Popis"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(487, 147)
        Me.LayoutControlItem10.Text = "Popis"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.eNazovSuboru
        Me.LayoutControlItem11.CustomizationFormText = "Súbor"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(337, 26)
        Me.LayoutControlItem11.Text = "Súbor"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnAdrSubor
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(337, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnPridSubor
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(367, 0)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnZmazat
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(397, 0)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnStiahnut
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(427, 0)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnCopyClip
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(457, 0)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'btStorno
        '
        Me.btStorno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btStorno.Image = CType(resources.GetObject("btStorno.Image"), System.Drawing.Image)
        Me.btStorno.Location = New System.Drawing.Point(528, 38)
        Me.btStorno.Name = "btStorno"
        Me.btStorno.Size = New System.Drawing.Size(75, 23)
        ToolTipItem5.Text = "Zatvorí formulár bez uloženia údajov."
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btStorno.SuperTip = SuperToolTip5
        Me.btStorno.TabIndex = 13
        Me.btStorno.Text = "Storno"
        '
        'BTOk
        '
        Me.BTOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTOk.Image = CType(resources.GetObject("BTOk.Image"), System.Drawing.Image)
        Me.BTOk.Location = New System.Drawing.Point(528, 11)
        Me.BTOk.Name = "BTOk"
        Me.BTOk.Size = New System.Drawing.Size(75, 23)
        ToolTipItem6.Text = "Skontroluje zadané údaje, údaje uloží a zatvorí formulár."
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.BTOk.SuperTip = SuperToolTip6
        Me.BTOk.TabIndex = 12
        Me.BTOk.Text = "OK"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'T_SuboryTableAdapter
        '
        Me.T_SuboryTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T_Cis_IniTableAdapter = Nothing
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
        Me.TableAdapterManager.T_SuboryTableAdapter = Me.T_SuboryTableAdapter
        Me.TableAdapterManager.T_UctDennikTableAdapter = Nothing
        Me.TableAdapterManager.T_UzivateliaTableAdapter = Nothing
        Me.TableAdapterManager.T_VykVyrMesPracTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ObdeBex.SQLDataDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'F_Subor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.btStorno)
        Me.Controls.Add(Me.BTOk)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_Subor"
        Me.Text = "Súbor"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.eNazovSuboru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_SuboryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SqlDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodONTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodFirmyTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eVyt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwVyt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatVytDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatVytDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodSuborTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopisTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eModul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eTypSub.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnCopyClip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStiahnut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdrSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eNazovSuboru As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodONTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KodFirmyTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents eVyt As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gwVyt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DatVytDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents KodSuborTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PopisTextEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents eModul As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents eTypSub As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btStorno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents SqlDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_SuboryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SuboryTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_SuboryTableAdapter
    Friend WithEvents TableAdapterManager As ObdeBex.SQLDataDSTableAdapters.TableAdapterManager
End Class
