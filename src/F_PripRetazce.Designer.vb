<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PripRetazce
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PripRetazce))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BT_ulozit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.grPripRet = New DevExpress.XtraGrid.GridControl()
        Me.TCisPripRetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPripRet = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodPripRet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPripRetazec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAktual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T_Cis_PripRetTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_Cis_PripRetTableAdapter()
        Me.ciSpol = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grPripRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCisPripRetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPripRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciSpol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.grPripRet)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1251, 397, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1306, 769)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BT_ulozit)
        Me.PanelControl2.Controls.Add(Me.btnPridat)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1282, 30)
        Me.PanelControl2.TabIndex = 7
        '
        'BT_ulozit
        '
        Me.BT_ulozit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_ulozit.Image = CType(resources.GetObject("BT_ulozit.Image"), System.Drawing.Image)
        Me.BT_ulozit.Location = New System.Drawing.Point(1202, 4)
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
        'grPripRet
        '
        Me.grPripRet.DataSource = Me.TCisPripRetBindingSource
        '
        '
        '
        '
        '
        '
        Me.grPripRet.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPripRet.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPripRet.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPripRet.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPripRet.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPripRet.Location = New System.Drawing.Point(12, 46)
        Me.grPripRet.MainView = Me.gwPripRet
        Me.grPripRet.Name = "grPripRet"
        Me.grPripRet.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciSpol})
        Me.grPripRet.Size = New System.Drawing.Size(1282, 711)
        Me.grPripRet.TabIndex = 4
        Me.grPripRet.UseEmbeddedNavigator = True
        Me.grPripRet.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPripRet})
        '
        'TCisPripRetBindingSource
        '
        Me.TCisPripRetBindingSource.DataMember = "T_Cis_PripRet"
        Me.TCisPripRetBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPripRet
        '
        Me.gwPripRet.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKodPripRet, Me.colSpol, Me.colRok, Me.colPripRetazec, Me.colAktual})
        Me.gwPripRet.GridControl = Me.grPripRet
        Me.gwPripRet.Name = "gwPripRet"
        Me.gwPripRet.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwPripRet.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwPripRet.OptionsDetail.EnableMasterViewMode = False
        Me.gwPripRet.OptionsDetail.ShowDetailTabs = False
        Me.gwPripRet.OptionsView.ColumnAutoWidth = False
        Me.gwPripRet.OptionsView.ShowAutoFilterRow = True
        Me.gwPripRet.OptionsView.ShowDetailButtons = False
        Me.gwPripRet.OptionsView.ShowGroupPanel = False
        Me.gwPripRet.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSpol, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRok, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colKodPripRet
        '
        Me.colKodPripRet.FieldName = "KodPripRet"
        Me.colKodPripRet.Name = "colKodPripRet"
        Me.colKodPripRet.OptionsColumn.AllowEdit = False
        Me.colKodPripRet.OptionsColumn.ReadOnly = True
        '
        'colSpol
        '
        Me.colSpol.Caption = "Spoločnosť"
        Me.colSpol.ColumnEdit = Me.ciSpol
        Me.colSpol.FieldName = "Spol"
        Me.colSpol.Name = "colSpol"
        Me.colSpol.Visible = True
        Me.colSpol.VisibleIndex = 0
        '
        'colRok
        '
        Me.colRok.FieldName = "Rok"
        Me.colRok.Name = "colRok"
        Me.colRok.Visible = True
        Me.colRok.VisibleIndex = 1
        Me.colRok.Width = 88
        '
        'colPripRetazec
        '
        Me.colPripRetazec.Caption = "Pripojovací reťazec"
        Me.colPripRetazec.FieldName = "PripRetazec"
        Me.colPripRetazec.Name = "colPripRetazec"
        Me.colPripRetazec.Visible = True
        Me.colPripRetazec.VisibleIndex = 2
        Me.colPripRetazec.Width = 760
        '
        'colAktual
        '
        Me.colAktual.FieldName = "Aktual"
        Me.colAktual.Name = "colAktual"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1306, 769)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPripRet
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1286, 715)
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
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1286, 34)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'T_Cis_PripRetTableAdapter
        '
        Me.T_Cis_PripRetTableAdapter.ClearBeforeFill = True
        '
        'ciSpol
        '
        Me.ciSpol.AutoHeight = False
        Me.ciSpol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ciSpol.Name = "ciSpol"
        '
        'F_PripRetazce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1306, 769)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_PripRetazce"
        Me.Text = "Pripojovacie reťazce"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.grPripRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCisPripRetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPripRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciSpol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BT_ulozit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grPripRet As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPripRet As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents TCisPripRetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Cis_PripRetTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_Cis_PripRetTableAdapter
    Friend WithEvents colKodPripRet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPripRetazec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAktual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ciSpol As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
