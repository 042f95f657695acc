<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_DatovaZostava_Nahratie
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNahrajZvarackyDoGridu = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vpZariadenie = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(290, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(906, 899)
        Me.GridControl1.TabIndex = 12
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'btnNahrajZvarackyDoGridu
        '
        Me.btnNahrajZvarackyDoGridu.Location = New System.Drawing.Point(12, 64)
        Me.btnNahrajZvarackyDoGridu.Name = "btnNahrajZvarackyDoGridu"
        Me.btnNahrajZvarackyDoGridu.Size = New System.Drawing.Size(257, 66)
        Me.btnNahrajZvarackyDoGridu.TabIndex = 13
        Me.btnNahrajZvarackyDoGridu.Text = "Nahraj zváračky do gridu"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "Zariadenie - stroj"
        '
        'vpZariadenie
        '
        Me.vpZariadenie.EditValue = "33074193"
        Me.vpZariadenie.Location = New System.Drawing.Point(12, 38)
        Me.vpZariadenie.Name = "vpZariadenie"
        Me.vpZariadenie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpZariadenie.Properties.Items.AddRange(New Object() {"33074193", "33242320", "33242321", "04180"})
        Me.vpZariadenie.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.vpZariadenie.Size = New System.Drawing.Size(257, 20)
        Me.vpZariadenie.TabIndex = 40
        '
        'F_DatovaZostava_Nahratie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1208, 923)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.vpZariadenie)
        Me.Controls.Add(Me.btnNahrajZvarackyDoGridu)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "F_DatovaZostava_Nahratie"
        Me.Text = "F_DatovaZostava_Nahratie"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vpZariadenie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNahrajZvarackyDoGridu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vpZariadenie As DevExpress.XtraEditors.ComboBoxEdit
End Class
