<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VykonPrikaz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_VykonPrikaz))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldCas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPracoviskanazov = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldKdyMesiacRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.kdyRok = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPrikaz = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIp = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldKdy = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPostNaz = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.eCasAktualizacie = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.lPopis = New DevExpress.XtraEditors.LabelControl()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PivotGridControl1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(610, 333, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1358, 795)
        Me.LayoutControl1.TabIndex = 26
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCas, Me.fieldPracoviskanazov, Me.fieldKdyMesiacRok, Me.kdyRok, Me.fieldPrikaz, Me.fieldIp, Me.fieldKdy, Me.fieldPostNaz})
        Me.PivotGridControl1.Location = New System.Drawing.Point(12, 62)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(1334, 721)
        Me.PivotGridControl1.TabIndex = 16
        '
        'fieldCas
        '
        Me.fieldCas.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldCas.Appearance.CellTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.CellTotal.Options.UseFont = True
        Me.fieldCas.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.Header.Options.UseFont = True
        Me.fieldCas.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldCas.Appearance.Value.Options.UseFont = True
        Me.fieldCas.Appearance.Value.Options.UseTextOptions = True
        Me.fieldCas.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldCas.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldCas.Appearance.ValueTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fieldCas.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldCas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldCas.AreaIndex = 0
        Me.fieldCas.Caption = "Hod."
        Me.fieldCas.CellFormat.FormatString = "N2"
        Me.fieldCas.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCas.FieldName = "Cas"
        Me.fieldCas.Name = "fieldCas"
        Me.fieldCas.Width = 69
        '
        'fieldPracoviskanazov
        '
        Me.fieldPracoviskanazov.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldPracoviskanazov.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.Header.Options.UseFont = True
        Me.fieldPracoviskanazov.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldPracoviskanazov.Appearance.Value.Options.UseFont = True
        Me.fieldPracoviskanazov.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPracoviskanazov.AreaIndex = 0
        Me.fieldPracoviskanazov.Caption = "Pracovisko"
        Me.fieldPracoviskanazov.FieldName = "Pracoviska_nazov"
        Me.fieldPracoviskanazov.Name = "fieldPracoviskanazov"
        Me.fieldPracoviskanazov.Visible = False
        Me.fieldPracoviskanazov.Width = 315
        '
        'fieldKdyMesiacRok
        '
        Me.fieldKdyMesiacRok.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Lime
        Me.fieldKdyMesiacRok.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldKdyMesiacRok.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldKdyMesiacRok.Appearance.Header.Options.UseFont = True
        Me.fieldKdyMesiacRok.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fieldKdyMesiacRok.Appearance.Value.Options.UseFont = True
        Me.fieldKdyMesiacRok.Appearance.Value.Options.UseTextOptions = True
        Me.fieldKdyMesiacRok.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fieldKdyMesiacRok.Appearance.Value.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.fieldKdyMesiacRok.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Yellow
        Me.fieldKdyMesiacRok.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldKdyMesiacRok.AreaIndex = 1
        Me.fieldKdyMesiacRok.Caption = "Mesiac/Rok"
        Me.fieldKdyMesiacRok.FieldName = "KdyMesiacRok"
        Me.fieldKdyMesiacRok.Name = "fieldKdyMesiacRok"
        '
        'kdyRok
        '
        Me.kdyRok.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.kdyRok.Appearance.Header.Options.UseFont = True
        Me.kdyRok.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.kdyRok.Appearance.Value.Options.UseFont = True
        Me.kdyRok.Appearance.Value.Options.UseTextOptions = True
        Me.kdyRok.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.kdyRok.Appearance.Value.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.kdyRok.AreaIndex = 0
        Me.kdyRok.Caption = "Rok"
        Me.kdyRok.FieldName = "KdyRok"
        Me.kdyRok.Name = "kdyRok"
        '
        'fieldPrikaz
        '
        Me.fieldPrikaz.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPrikaz.AreaIndex = 1
        Me.fieldPrikaz.Caption = "Príkaz, zákazka"
        Me.fieldPrikaz.FieldName = "Prikaz"
        Me.fieldPrikaz.Name = "fieldPrikaz"
        Me.fieldPrikaz.Visible = False
        '
        'fieldIp
        '
        Me.fieldIp.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldIp.AreaIndex = 1
        Me.fieldIp.Caption = "Postup"
        Me.fieldIp.FieldName = "Ip"
        Me.fieldIp.Name = "fieldIp"
        Me.fieldIp.Visible = False
        '
        'fieldKdy
        '
        Me.fieldKdy.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldKdy.AreaIndex = 2
        Me.fieldKdy.Caption = "Dátum"
        Me.fieldKdy.CellFormat.FormatString = "d"
        Me.fieldKdy.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.FieldName = "Kdy"
        Me.fieldKdy.GrandTotalCellFormat.FormatString = "d"
        Me.fieldKdy.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.Name = "fieldKdy"
        Me.fieldKdy.TotalCellFormat.FormatString = "d"
        Me.fieldKdy.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.TotalValueFormat.FormatString = "d"
        Me.fieldKdy.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.ValueFormat.FormatString = "d"
        Me.fieldKdy.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldKdy.Visible = False
        '
        'fieldPostNaz
        '
        Me.fieldPostNaz.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPostNaz.Caption = "Postup názov"
        Me.fieldPostNaz.FieldName = "Post_Naz"
        Me.fieldPostNaz.Name = "fieldPostNaz"
        Me.fieldPostNaz.Visible = False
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
        Me.PanelControl3.Size = New System.Drawing.Size(1334, 46)
        Me.PanelControl3.TabIndex = 14
        '
        'eCasAktualizacie
        '
        Me.eCasAktualizacie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eCasAktualizacie.Location = New System.Drawing.Point(1043, 13)
        Me.eCasAktualizacie.Name = "eCasAktualizacie"
        Me.eCasAktualizacie.Properties.ReadOnly = True
        Me.eCasAktualizacie.Size = New System.Drawing.Size(151, 20)
        Me.eCasAktualizacie.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(957, 16)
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
        Me.btnExportXls.Location = New System.Drawing.Point(1200, 11)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(31, 23)
        ToolTipItem1.Text = "Exportne údaje do súboru v formáte Excel 2007 a viac."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnExportXls.SuperTip = SuperToolTip1
        Me.btnExportXls.TabIndex = 8
        '
        'lPopis
        '
        Me.lPopis.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lPopis.Location = New System.Drawing.Point(16, 14)
        Me.lPopis.Name = "lPopis"
        Me.lPopis.Size = New System.Drawing.Size(96, 19)
        Me.lPopis.TabIndex = 7
        Me.lPopis.Text = "Popis výberu."
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_obnovit.Image = CType(resources.GetObject("BT_obnovit.Image"), System.Drawing.Image)
        Me.BT_obnovit.Location = New System.Drawing.Point(1237, 11)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(87, 23)
        ToolTipItem2.Text = "Obnoví údaje zo servera."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BT_obnovit.SuperTip = SuperToolTip2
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1358, 795)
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
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1338, 50)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PivotGridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1338, 725)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'F_VykonPrikaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1358, 795)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "F_VykonPrikaz"
        Me.Text = "F_VykonPrikaz"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.eCasAktualizacie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents fieldCas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPracoviskanazov As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldKdyMesiacRok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents kdyRok As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPrikaz As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldKdy As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPostNaz As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents eCasAktualizacie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lPopis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
