<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VypPlanHodZPriemVyk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_VypPlanHodZPriemVyk))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.grKoef = New DevExpress.XtraGrid.GridControl()
        Me.TKoefZavOdPriemVykonovBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwKoef = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMesiac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKoeficient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ciHod = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.T_KoefZavOdPriemVykonovTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_KoefZavOdPriemVykonovTableAdapter()
        Me.btnVypocitaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKoefZavOdPriemVykonovBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ciHod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grKoef
        '
        Me.grKoef.DataSource = Me.TKoefZavOdPriemVykonovBindingSource
        '
        '
        '
        Me.grKoef.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grKoef.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grKoef.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grKoef.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grKoef.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grKoef.EmbeddedNavigator.TextStringFormat = "Riadok {0} z {1}"
        Me.grKoef.Location = New System.Drawing.Point(12, 12)
        Me.grKoef.MainView = Me.gwKoef
        Me.grKoef.Name = "grKoef"
        Me.grKoef.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ciHod})
        Me.grKoef.Size = New System.Drawing.Size(254, 321)
        Me.grKoef.TabIndex = 17
        Me.grKoef.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwKoef})
        '
        'TKoefZavOdPriemVykonovBindingSource
        '
        Me.TKoefZavOdPriemVykonovBindingSource.DataMember = "T_KoefZavOdPriemVykonov"
        Me.TKoefZavOdPriemVykonovBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwKoef
        '
        Me.gwKoef.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMesiac, Me.colKoeficient})
        Me.gwKoef.GridControl = Me.grKoef
        Me.gwKoef.Name = "gwKoef"
        Me.gwKoef.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gwKoef.OptionsSelection.MultiSelect = True
        Me.gwKoef.OptionsView.ColumnAutoWidth = False
        Me.gwKoef.OptionsView.ShowGroupPanel = False
        '
        'colMesiac
        '
        Me.colMesiac.Caption = "Mesiac"
        Me.colMesiac.FieldName = "Mesiac"
        Me.colMesiac.Name = "colMesiac"
        Me.colMesiac.OptionsColumn.AllowEdit = False
        Me.colMesiac.Visible = True
        Me.colMesiac.VisibleIndex = 0
        '
        'colKoeficient
        '
        Me.colKoeficient.Caption = "Koeficient"
        Me.colKoeficient.FieldName = "Koeficient"
        Me.colKoeficient.Name = "colKoeficient"
        Me.colKoeficient.Visible = True
        Me.colKoeficient.VisibleIndex = 1
        Me.colKoeficient.Width = 87
        '
        'ciHod
        '
        Me.ciHod.AutoHeight = False
        Me.ciHod.DisplayFormat.FormatString = "N0"
        Me.ciHod.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciHod.EditFormat.FormatString = "N0"
        Me.ciHod.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ciHod.Name = "ciHod"
        '
        'T_KoefZavOdPriemVykonovTableAdapter
        '
        Me.T_KoefZavOdPriemVykonovTableAdapter.ClearBeforeFill = True
        '
        'btnVypocitaj
        '
        Me.btnVypocitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVypocitaj.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnVypocitaj.Appearance.Options.UseFont = True
        Me.btnVypocitaj.Image = CType(resources.GetObject("btnVypocitaj.Image"), System.Drawing.Image)
        Me.btnVypocitaj.Location = New System.Drawing.Point(12, 339)
        Me.btnVypocitaj.Name = "btnVypocitaj"
        Me.btnVypocitaj.Size = New System.Drawing.Size(254, 36)
        ToolTipItem1.Text = "Prevedie výpočet plánovaných hodín po pracoviskách z priemeru plánovyných hodín." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pozor prepíše hodnoty, ktoré boli zadané."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnVypocitaj.SuperTip = SuperToolTip1
        Me.btnVypocitaj.TabIndex = 18
        Me.btnVypocitaj.Text = "Vypočítať plán. hodiny"
        '
        'F_VypPlanHodZPriemVyk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 381)
        Me.Controls.Add(Me.btnVypocitaj)
        Me.Controls.Add(Me.grKoef)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_VypPlanHodZPriemVyk"
        Me.Text = "Výpočet plán. hodín z priem. plán. hodín"
        CType(Me.grKoef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKoefZavOdPriemVykonovBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwKoef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ciHod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grKoef As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwKoef As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciHod As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents TKoefZavOdPriemVykonovBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_KoefZavOdPriemVykonovTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_KoefZavOdPriemVykonovTableAdapter
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKoeficient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnVypocitaj As DevExpress.XtraEditors.SimpleButton
End Class
