<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_OdvedeneOperacie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_OdvedeneOperacie))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grOdvOper = New DevExpress.XtraGrid.GridControl()
        Me.BS_Tab = New System.Windows.Forms.BindingSource(Me.components)
        Me.gwOdvOper = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRokDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRokHore = New DevExpress.XtraEditors.SimpleButton()
        Me.eSkupiny = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eDo = New DevExpress.XtraEditors.DateEdit()
        Me.eCasSkup = New DevExpress.XtraEditors.RadioGroup()
        Me.eSkupZdroj = New DevExpress.XtraEditors.RadioGroup()
        Me.eOd = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCoJeVyluc = New DevExpress.XtraEditors.SimpleButton()
        Me.eVyluc = New DevExpress.XtraEditors.CheckEdit()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SQLDataDS = New Global.ObdeBex.SQLDataDS()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grOdvOper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Tab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwOdvOper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.eSkupiny.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCasSkup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eSkupZdroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grOdvOper)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1539, 958)
        Me.LayoutControl1.TabIndex = 23
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grOdvOper
        '
        Me.grOdvOper.DataSource = Me.BS_Tab
        '
        '
        '
        Me.grOdvOper.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grOdvOper.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grOdvOper.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grOdvOper.Location = New System.Drawing.Point(137, 81)
        Me.grOdvOper.MainView = Me.gwOdvOper
        Me.grOdvOper.Name = "grOdvOper"
        Me.grOdvOper.Size = New System.Drawing.Size(1390, 865)
        Me.grOdvOper.TabIndex = 16
        Me.grOdvOper.UseEmbeddedNavigator = True
        Me.grOdvOper.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwOdvOper})
        '
        'BS_Tab
        '
        '
        'gwOdvOper
        '
        Me.gwOdvOper.GridControl = Me.grOdvOper
        Me.gwOdvOper.Name = "gwOdvOper"
        Me.gwOdvOper.OptionsBehavior.ReadOnly = True
        Me.gwOdvOper.OptionsSelection.MultiSelect = True
        Me.gwOdvOper.OptionsView.ColumnAutoWidth = False
        Me.gwOdvOper.OptionsView.ShowAutoFilterRow = True
        Me.gwOdvOper.OptionsView.ShowFooter = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRokDole)
        Me.PanelControl1.Controls.Add(Me.btnRokHore)
        Me.PanelControl1.Controls.Add(Me.eSkupiny)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.eDo)
        Me.PanelControl1.Controls.Add(Me.eCasSkup)
        Me.PanelControl1.Controls.Add(Me.eSkupZdroj)
        Me.PanelControl1.Controls.Add(Me.eOd)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 81)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(121, 865)
        Me.PanelControl1.TabIndex = 15
        '
        'btnRokDole
        '
        Me.btnRokDole.Image = CType(resources.GetObject("btnRokDole.Image"), System.Drawing.Image)
        Me.btnRokDole.Location = New System.Drawing.Point(93, 53)
        Me.btnRokDole.Name = "btnRokDole"
        Me.btnRokDole.Size = New System.Drawing.Size(25, 23)
        ToolTipItem1.Text = "Zníži rok pre dátumy Od - Do o jeden rok."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRokDole.SuperTip = SuperToolTip1
        Me.btnRokDole.TabIndex = 19
        '
        'btnRokHore
        '
        Me.btnRokHore.Image = CType(resources.GetObject("btnRokHore.Image"), System.Drawing.Image)
        Me.btnRokHore.Location = New System.Drawing.Point(93, 30)
        Me.btnRokHore.Name = "btnRokHore"
        Me.btnRokHore.Size = New System.Drawing.Size(25, 23)
        ToolTipItem2.Text = "Zvýši rok pre dátumy Od - Do o jeden rok."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnRokHore.SuperTip = SuperToolTip2
        Me.btnRokHore.TabIndex = 18
        '
        'eSkupiny
        '
        Me.eSkupiny.Location = New System.Drawing.Point(5, 114)
        Me.eSkupiny.Name = "eSkupiny"
        Me.eSkupiny.Properties.Caption = "Skupiny"
        Me.eSkupiny.Size = New System.Drawing.Size(75, 19)
        Me.eSkupiny.TabIndex = 13
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(7, 11)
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
        Me.eDo.Size = New System.Drawing.Size(87, 20)
        Me.eDo.TabIndex = 9
        '
        'eCasSkup
        '
        Me.eCasSkup.EditValue = CType(1S, Short)
        Me.eCasSkup.Location = New System.Drawing.Point(5, 139)
        Me.eCasSkup.Name = "eCasSkup"
        Me.eCasSkup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Po dňoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Po mesiacoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3S, Short), "Po rokoch")})
        Me.eCasSkup.Size = New System.Drawing.Size(111, 86)
        Me.eCasSkup.TabIndex = 11
        Me.eCasSkup.Visible = False
        '
        'eSkupZdroj
        '
        Me.eSkupZdroj.EditValue = CType(1S, Short)
        Me.eSkupZdroj.Location = New System.Drawing.Point(5, 231)
        Me.eSkupZdroj.Name = "eSkupZdroj"
        Me.eSkupZdroj.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Po pracovníkoch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Po pracoviskách"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4S, Short), "Po príkazoch")})
        Me.eSkupZdroj.Size = New System.Drawing.Size(111, 91)
        Me.eSkupZdroj.TabIndex = 12
        Me.eSkupZdroj.Visible = False
        '
        'eOd
        '
        Me.eOd.EditValue = Nothing
        Me.eOd.Location = New System.Drawing.Point(5, 30)
        Me.eOd.Name = "eOd"
        Me.eOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eOd.Size = New System.Drawing.Size(87, 20)
        Me.eOd.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.eCoJeVyluc)
        Me.PanelControl3.Controls.Add(Me.eVyluc)
        Me.PanelControl3.Controls.Add(Me.eCasAktualizacie)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.lPopis)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1515, 65)
        Me.PanelControl3.TabIndex = 14
        '
        'eCoJeVyluc
        '
        Me.eCoJeVyluc.Location = New System.Drawing.Point(809, 33)
        Me.eCoJeVyluc.Name = "eCoJeVyluc"
        Me.eCoJeVyluc.Size = New System.Drawing.Size(112, 23)
        Me.eCoJeVyluc.TabIndex = 27
        Me.eCoJeVyluc.Text = "Čo je vylúčené"
        '
        'eVyluc
        '
        Me.eVyluc.EditValue = True
        Me.eVyluc.Location = New System.Drawing.Point(807, 10)
        Me.eVyluc.Name = "eVyluc"
        Me.eVyluc.Properties.Caption = "Vylúčiť réžie ..."
        Me.eVyluc.Size = New System.Drawing.Size(118, 19)
        Me.eVyluc.TabIndex = 26
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1212, 21)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1126, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Čas akt. údajov:"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1369, 18)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(14, 18)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(96, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Popis výberu."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1435, 18)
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem2, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1539, 958)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PanelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 69)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(104, 69)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1519, 69)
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
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 69)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(125, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(125, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(125, 869)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grOdvOper
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(125, 69)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1394, 869)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F_OdvedeneOperacie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1539, 958)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_OdvedeneOperacie"
        Me.Text = "Odvedené operácie ZDROJ"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grOdvOper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Tab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwOdvOper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.eSkupiny.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCasSkup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eSkupZdroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eVyluc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As Global.ObdeBex.SQLDataDS
    Friend WithEvents eSkupZdroj As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents eCasSkup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents eDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eSkupiny As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grOdvOper As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwOdvOper As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_Tab As System.Windows.Forms.BindingSource
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRokDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRokHore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eVyluc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eCoJeVyluc As DevExpress.XtraEditors.SimpleButton

End Class
