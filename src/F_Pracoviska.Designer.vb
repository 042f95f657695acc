<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Pracoviska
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Pracoviska))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grPracoviska = New DevExpress.XtraGrid.GridControl()
        Me.BS_pracoviska = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwPracoviska = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCisloPracKalk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovPracoviska = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnazov = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grPracoviska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_pracoviska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwPracoviska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.grPracoviska)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1277, 766)
        Me.LayoutControl1.TabIndex = 24
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grPracoviska
        '
        Me.grPracoviska.DataSource = Me.BS_pracoviska
        Me.grPracoviska.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grPracoviska.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grPracoviska.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grPracoviska.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grPracoviska.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grPracoviska.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grPracoviska.Location = New System.Drawing.Point(12, 62)
        Me.grPracoviska.MainView = Me.gwPracoviska
        Me.grPracoviska.Name = "grPracoviska"
        Me.grPracoviska.Size = New System.Drawing.Size(1253, 692)
        Me.grPracoviska.TabIndex = 16
        Me.grPracoviska.UseEmbeddedNavigator = True
        Me.grPracoviska.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwPracoviska})
        '
        'BS_pracoviska
        '
        Me.BS_pracoviska.DataMember = "V_Pracoviska"
        Me.BS_pracoviska.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwPracoviska
        '
        Me.gwPracoviska.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCisloPracKalk, Me.colNazovPracoviska, Me.colpr, Me.colnazov, Me.colpor, Me.coltp})
        Me.gwPracoviska.GridControl = Me.grPracoviska
        Me.gwPracoviska.Name = "gwPracoviska"
        Me.gwPracoviska.OptionsBehavior.Editable = False
        Me.gwPracoviska.OptionsBehavior.ReadOnly = True
        Me.gwPracoviska.OptionsSelection.MultiSelect = True
        Me.gwPracoviska.OptionsView.ColumnAutoWidth = False
        Me.gwPracoviska.OptionsView.ShowAutoFilterRow = True
        Me.gwPracoviska.OptionsView.ShowFooter = True
        '
        'colCisloPracKalk
        '
        Me.colCisloPracKalk.Caption = "Číslo prac. v Kalku"
        Me.colCisloPracKalk.FieldName = "CisloPracKalk"
        Me.colCisloPracKalk.Name = "colCisloPracKalk"
        Me.colCisloPracKalk.Visible = True
        Me.colCisloPracKalk.VisibleIndex = 0
        Me.colCisloPracKalk.Width = 131
        '
        'colNazovPracoviska
        '
        Me.colNazovPracoviska.Caption = "Názov pracoviska"
        Me.colNazovPracoviska.FieldName = "NazovPracoviska"
        Me.colNazovPracoviska.Name = "colNazovPracoviska"
        Me.colNazovPracoviska.Visible = True
        Me.colNazovPracoviska.VisibleIndex = 1
        Me.colNazovPracoviska.Width = 243
        '
        'colpr
        '
        Me.colpr.Caption = "Pr v Kalku"
        Me.colpr.FieldName = "pr"
        Me.colpr.Name = "colpr"
        Me.colpr.Width = 124
        '
        'colnazov
        '
        Me.colnazov.Caption = "Názov prac. v Kalku"
        Me.colnazov.FieldName = "nazov"
        Me.colnazov.Name = "colnazov"
        Me.colnazov.Visible = True
        Me.colnazov.VisibleIndex = 2
        Me.colnazov.Width = 214
        '
        'colpor
        '
        Me.colpor.Caption = "Por. v Kalku"
        Me.colpor.FieldName = "por"
        Me.colpor.Name = "colpor"
        Me.colpor.Width = 100
        '
        'coltp
        '
        Me.coltp.Caption = "Tp v Kalku"
        Me.coltp.FieldName = "tp"
        Me.coltp.Name = "coltp"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnPridat)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1253, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'btnPridat
        '
        Me.btnPridat.Image = CType(resources.GetObject("btnPridat.Image"), System.Drawing.Image)
        Me.btnPridat.Location = New System.Drawing.Point(17, 11)
        Me.btnPridat.Name = "btnPridat"
        Me.btnPridat.Size = New System.Drawing.Size(75, 23)
        Me.btnPridat.TabIndex = 36
        Me.btnPridat.Text = "Pridať"
        '
        'btnExportXls
        '
        Me.btnExportXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportXls.Image = CType(resources.GetObject("btnExportXls.Image"), System.Drawing.Image)
        Me.btnExportXls.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportXls.Location = New System.Drawing.Point(1107, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(27, 23)
        Me.btnExportXls.TabIndex = 8
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1173, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        ToolTipItem1.Text = "Obnoví údaje zo servera."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BT_obnovit.SuperTip = SuperToolTip1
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1277, 766)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1257, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grPracoviska
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1257, 696)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'F_Pracoviska
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1277, 766)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_Pracoviska"
        Me.Text = "F_Pracoviska"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grPracoviska, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_pracoviska, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwPracoviska, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grPracoviska As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPracoviska As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents BS_pracoviska As BindingSource
    Friend WithEvents colCisloPracKalk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovPracoviska As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPridat As DevExpress.XtraEditors.SimpleButton
End Class
