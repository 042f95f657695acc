<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_Import
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Import))
        Me.vpRok = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btmImpUctDennik = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnImportTrzby = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportObj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportVsetko = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportKalk = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vpRok
        '
        Me.vpRok.EditValue = ""
        Me.vpRok.Location = New System.Drawing.Point(46, 35)
        Me.vpRok.Name = "vpRok"
        Me.vpRok.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.vpRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vpRok.Properties.PopupSizeable = True
        Me.vpRok.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.vpRok.Size = New System.Drawing.Size(161, 20)
        Me.vpRok.TabIndex = 32
        '
        'btmImpUctDennik
        '
        Me.btmImpUctDennik.Image = CType(resources.GetObject("btmImpUctDennik.Image"), System.Drawing.Image)
        Me.btmImpUctDennik.Location = New System.Drawing.Point(46, 174)
        Me.btmImpUctDennik.Name = "btmImpUctDennik"
        Me.btmImpUctDennik.Size = New System.Drawing.Size(161, 23)
        Me.btmImpUctDennik.TabIndex = 31
        Me.btmImpUctDennik.Text = "Importuj ÚČ. DENNÍK"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(49, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "ROK"
        '
        'btnImportTrzby
        '
        Me.btnImportTrzby.Image = CType(resources.GetObject("btnImportTrzby.Image"), System.Drawing.Image)
        Me.btnImportTrzby.Location = New System.Drawing.Point(46, 145)
        Me.btnImportTrzby.Name = "btnImportTrzby"
        Me.btnImportTrzby.Size = New System.Drawing.Size(161, 23)
        Me.btnImportTrzby.TabIndex = 34
        Me.btnImportTrzby.Text = "Importuj TRŽBY"
        '
        'btnImportObj
        '
        Me.btnImportObj.Image = CType(resources.GetObject("btnImportObj.Image"), System.Drawing.Image)
        Me.btnImportObj.Location = New System.Drawing.Point(46, 116)
        Me.btnImportObj.Name = "btnImportObj"
        Me.btnImportObj.Size = New System.Drawing.Size(161, 23)
        Me.btnImportObj.TabIndex = 35
        Me.btnImportObj.Text = "Importuj OBJEDNÁVKY"
        '
        'btnImportVsetko
        '
        Me.btnImportVsetko.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnImportVsetko.Appearance.Options.UseFont = True
        Me.btnImportVsetko.Image = CType(resources.GetObject("btnImportVsetko.Image"), System.Drawing.Image)
        Me.btnImportVsetko.Location = New System.Drawing.Point(46, 246)
        Me.btnImportVsetko.Name = "btnImportVsetko"
        Me.btnImportVsetko.Size = New System.Drawing.Size(161, 36)
        Me.btnImportVsetko.TabIndex = 37
        Me.btnImportVsetko.Text = "Importuj VŠETKO"
        '
        'btnImportKalk
        '
        Me.btnImportKalk.Image = CType(resources.GetObject("btnImportKalk.Image"), System.Drawing.Image)
        Me.btnImportKalk.Location = New System.Drawing.Point(46, 87)
        Me.btnImportKalk.Name = "btnImportKalk"
        Me.btnImportKalk.Size = New System.Drawing.Size(161, 23)
        Me.btnImportKalk.TabIndex = 36
        Me.btnImportKalk.Text = "Importuj Výroba"
        '
        'F_Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(245, 305)
        Me.Controls.Add(Me.btnImportVsetko)
        Me.Controls.Add(Me.btnImportKalk)
        Me.Controls.Add(Me.btnImportObj)
        Me.Controls.Add(Me.btnImportTrzby)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.vpRok)
        Me.Controls.Add(Me.btmImpUctDennik)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Import"
        Me.Text = "Import"
        CType(Me.vpRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents vpRok As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btmImpUctDennik As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImportTrzby As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportObj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportVsetko As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportKalk As DevExpress.XtraEditors.SimpleButton
End Class
