<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Cis_TypyFirmy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Cis_TypyFirmy))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btmZmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_ulozit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.grTypyFirmy = New DevExpress.XtraGrid.GridControl()
        Me.TCisTypyFirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwTypyFirmy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodTypFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypFirmySkratka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciSpol = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T_Cis_TypyFirmyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Cis_TypyFirmyTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grTypyFirmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCisTypyFirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwTypyFirmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciSpol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.grTypyFirmy)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1251, 397, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(986, 605)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btmZmazat)
        Me.PanelControl2.Controls.Add(Me.BT_ulozit)
        Me.PanelControl2.Controls.Add(Me.btnPridat)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(962, 30)
        Me.PanelControl2.TabIndex = 7
        '
        'btmZmazat
        '
        Me.btmZmazat.Image = CType(resources.GetObject("btmZmazat.Image"), System.Drawing.Image)
        Me.btmZmazat.Location = New System.Drawing.Point(87, 4)
        Me.btmZmazat.Name = "btmZmazat"
        Me.btmZmazat.Size = New System.Drawing.Size(75, 23)
        Me.btmZmazat.TabIndex = 11
        Me.btmZmazat.Text = "Zmazať"
        '
        'BT_ulozit
        '
        Me.BT_ulozit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_ulozit.Image = CType(resources.GetObject("BT_ulozit.Image"), System.Drawing.Image)
        Me.BT_ulozit.Location = New System.Drawing.Point(882, 4)
        Me.BT_ulozit.Name = "BT_ulozit"
        Me.BT_ulozit.Size = New System.Drawing.Size(75, 23)
        Me.BT_ulozit.TabIndex = 10
        Me.BT_ulozit.Text = "Uložiť"
        '
        'btnPridat
        '
        Me.btnPridat.Image = CType(resources.GetObject("btnPridat.Image"), System.Drawing.Image)
        Me.btnPridat.Location = New System.Drawing.Point(6, 4)
        Me.btnPridat.Name = "btnPridat"
        Me.btnPridat.Size = New System.Drawing.Size(75, 23)
        Me.btnPridat.TabIndex = 7
        Me.btnPridat.Text = "Pridať"
        '
        'grTypyFirmy
        '
        Me.grTypyFirmy.DataSource = Me.TCisTypyFirmyBindingSource
        Me.grTypyFirmy.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grTypyFirmy.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grTypyFirmy.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grTypyFirmy.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grTypyFirmy.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grTypyFirmy.Location = New System.Drawing.Point(12, 46)
        Me.grTypyFirmy.MainView = Me.gwTypyFirmy
        Me.grTypyFirmy.Name = "grTypyFirmy"
        Me.grTypyFirmy.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciSpol})
        Me.grTypyFirmy.Size = New System.Drawing.Size(962, 547)
        Me.grTypyFirmy.TabIndex = 4
        Me.grTypyFirmy.UseEmbeddedNavigator = True
        Me.grTypyFirmy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwTypyFirmy})
        '
        'TCisTypyFirmyBindingSource
        '
        Me.TCisTypyFirmyBindingSource.DataMember = "T_Cis_TypyFirmy"
        Me.TCisTypyFirmyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwTypyFirmy
        '
        Me.gwTypyFirmy.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodTypFirmy, Me.colTypFirmy, Me.colTypFirmySkratka})
        Me.gwTypyFirmy.GridControl = Me.grTypyFirmy
        Me.gwTypyFirmy.Name = "gwTypyFirmy"
        Me.gwTypyFirmy.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gwTypyFirmy.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gwTypyFirmy.OptionsDetail.EnableMasterViewMode = False
        Me.gwTypyFirmy.OptionsDetail.ShowDetailTabs = False
        Me.gwTypyFirmy.OptionsView.ColumnAutoWidth = False
        Me.gwTypyFirmy.OptionsView.ShowAutoFilterRow = True
        Me.gwTypyFirmy.OptionsView.ShowDetailButtons = False
        Me.gwTypyFirmy.OptionsView.ShowGroupPanel = False
        '
        'colKodTypFirmy
        '
        Me.colKodTypFirmy.FieldName = "KodTypFirmy"
        Me.colKodTypFirmy.Name = "colKodTypFirmy"
        '
        'colTypFirmy
        '
        Me.colTypFirmy.Caption = "Typ firmy"
        Me.colTypFirmy.FieldName = "TypFirmy"
        Me.colTypFirmy.Name = "colTypFirmy"
        Me.colTypFirmy.Visible = True
        Me.colTypFirmy.VisibleIndex = 0
        Me.colTypFirmy.Width = 233
        '
        'colTypFirmySkratka
        '
        Me.colTypFirmySkratka.Caption = "Typ firmy skratka"
        Me.colTypFirmySkratka.FieldName = "TypFirmySkratka"
        Me.colTypFirmySkratka.Name = "colTypFirmySkratka"
        Me.colTypFirmySkratka.Visible = True
        Me.colTypFirmySkratka.VisibleIndex = 1
        Me.colTypFirmySkratka.Width = 100
        '
        'ciSpol
        '
        Me.ciSpol.AutoHeight = False
        Me.ciSpol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ciSpol.Name = "ciSpol"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(986, 605)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grTypyFirmy
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(966, 551)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 34)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(204, 34)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(966, 34)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'T_Cis_TypyFirmyTableAdapter
        '
        Me.T_Cis_TypyFirmyTableAdapter.ClearBeforeFill = True
        '
        'F_Cis_TypyFirmy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 605)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_Cis_TypyFirmy"
        Me.Text = "Číselník typov firmy"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.grTypyFirmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCisTypyFirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwTypyFirmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciSpol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BT_ulozit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grTypyFirmy As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwTypyFirmy As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciSpol As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents TCisTypyFirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Cis_TypyFirmyTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Cis_TypyFirmyTableAdapter
    Friend WithEvents colKodTypFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypFirmySkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btmZmazat As DevExpress.XtraEditors.SimpleButton
End Class
