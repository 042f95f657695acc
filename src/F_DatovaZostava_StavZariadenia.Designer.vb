<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_DatovaZostava_StavZariadenia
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnZvaracka21 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZvaracka20 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZvaracka93 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSustruh = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(183, 57)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(400, 23)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "STAV  ZARIADENÍ - ZAPNUTÝ / VYPNUTÝ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Location = New System.Drawing.Point(78, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(105, 23)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "ZVÁRAČKY"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Location = New System.Drawing.Point(85, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(93, 23)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "SÚSTRUH"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnZvaracka21)
        Me.PanelControl1.Controls.Add(Me.btnZvaracka20)
        Me.PanelControl1.Controls.Add(Me.btnZvaracka93)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(84, 122)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(262, 360)
        Me.PanelControl1.TabIndex = 7
        '
        'btnZvaracka21
        '
        Me.btnZvaracka21.Appearance.BackColor = System.Drawing.Color.Silver
        Me.btnZvaracka21.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnZvaracka21.Appearance.Options.UseBackColor = True
        Me.btnZvaracka21.Appearance.Options.UseFont = True
        Me.btnZvaracka21.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnZvaracka21.Location = New System.Drawing.Point(17, 253)
        Me.btnZvaracka21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnZvaracka21.Name = "btnZvaracka21"
        Me.btnZvaracka21.Size = New System.Drawing.Size(220, 78)
        Me.btnZvaracka21.TabIndex = 12
        Me.btnZvaracka21.Text = "33242321" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnZvaracka20
        '
        Me.btnZvaracka20.Appearance.BackColor = System.Drawing.Color.Silver
        Me.btnZvaracka20.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnZvaracka20.Appearance.Options.UseBackColor = True
        Me.btnZvaracka20.Appearance.Options.UseFont = True
        Me.btnZvaracka20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnZvaracka20.Location = New System.Drawing.Point(17, 152)
        Me.btnZvaracka20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnZvaracka20.Name = "btnZvaracka20"
        Me.btnZvaracka20.Size = New System.Drawing.Size(220, 78)
        Me.btnZvaracka20.TabIndex = 11
        Me.btnZvaracka20.Text = "33242320" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnZvaracka93
        '
        Me.btnZvaracka93.Appearance.BackColor = System.Drawing.Color.Silver
        Me.btnZvaracka93.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnZvaracka93.Appearance.Options.UseBackColor = True
        Me.btnZvaracka93.Appearance.Options.UseFont = True
        Me.btnZvaracka93.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnZvaracka93.Location = New System.Drawing.Point(17, 55)
        Me.btnZvaracka93.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnZvaracka93.Name = "btnZvaracka93"
        Me.btnZvaracka93.Size = New System.Drawing.Size(220, 78)
        Me.btnZvaracka93.TabIndex = 10
        Me.btnZvaracka93.Text = "33074193" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnSustruh)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Location = New System.Drawing.Point(396, 122)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(251, 360)
        Me.PanelControl2.TabIndex = 8
        '
        'btnSustruh
        '
        Me.btnSustruh.Appearance.BackColor = System.Drawing.Color.Silver
        Me.btnSustruh.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnSustruh.Appearance.Options.UseBackColor = True
        Me.btnSustruh.Appearance.Options.UseFont = True
        Me.btnSustruh.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnSustruh.Location = New System.Drawing.Point(16, 55)
        Me.btnSustruh.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSustruh.Name = "btnSustruh"
        Me.btnSustruh.Size = New System.Drawing.Size(220, 78)
        Me.btnSustruh.TabIndex = 9
        Me.btnSustruh.Text = "04180 SAB160" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 30000
        '
        'F_DatovaZostava_StavZariadenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 545)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "F_DatovaZostava_StavZariadenia"
        Me.Text = "F_DatovaZostava_StavZariadenia"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnZvaracka21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZvaracka20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZvaracka93 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSustruh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
