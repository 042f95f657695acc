<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FirmyOsobyZoznam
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.B_zobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_obnovit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportXls = New DevExpress.XtraEditors.SimpleButton()
        Me.grOsoby = New DevExpress.XtraGrid.GridControl()
        Me.VFirmyOsobyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.gwOsoby = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKODosoby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKODfirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitulPredText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriezvisko = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitulZaText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFunkcia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNazovFirmy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoznamka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVymazane = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.V_Firmy_OsobyTableAdapter = New ObdeBex.SQLDataDSTableAdapters.V_Firmy_OsobyTableAdapter()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.grOsoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFirmyOsobyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gwOsoby, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.B_zobrazit)
        Me.PanelControl3.Controls.Add(Me.BT_obnovit)
        Me.PanelControl3.Controls.Add(Me.btnExportXls)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1184, 32)
        Me.PanelControl3.TabIndex = 0
        '
        'B_zobrazit
        '
        Me.B_zobrazit.Location = New System.Drawing.Point(8, 4)
        Me.B_zobrazit.Name = "B_zobrazit"
        Me.B_zobrazit.Size = New System.Drawing.Size(126, 23)
        Me.B_zobrazit.TabIndex = 0
        Me.B_zobrazit.Text = "Zobraziť firmu"
        '
        'BT_obnovit
        '
        Me.BT_obnovit.Location = New System.Drawing.Point(140, 4)
        Me.BT_obnovit.Name = "BT_obnovit"
        Me.BT_obnovit.Size = New System.Drawing.Size(75, 23)
        Me.BT_obnovit.TabIndex = 1
        Me.BT_obnovit.Text = "Obnoviť"
        '
        'btnExportXls
        '
        Me.btnExportXls.Location = New System.Drawing.Point(221, 4)
        Me.btnExportXls.Name = "btnExportXls"
        Me.btnExportXls.Size = New System.Drawing.Size(75, 23)
        Me.btnExportXls.TabIndex = 2
        Me.btnExportXls.Text = "Excel"
        '
        'grOsoby
        '
        Me.grOsoby.DataSource = Me.VFirmyOsobyBindingSource
        Me.grOsoby.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grOsoby.Location = New System.Drawing.Point(0, 32)
        Me.grOsoby.MainView = Me.gwOsoby
        Me.grOsoby.Name = "grOsoby"
        Me.grOsoby.Size = New System.Drawing.Size(1184, 629)
        Me.grOsoby.TabIndex = 1
        Me.grOsoby.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gwOsoby})
        '
        'VFirmyOsobyBindingSource
        '
        Me.VFirmyOsobyBindingSource.DataMember = "V_Firmy_Osoby"
        Me.VFirmyOsobyBindingSource.DataSource = Me.SQLDataDS
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gwOsoby
        '
        Me.gwOsoby.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKODosoby, Me.colKODfirmy, Me.colTitulPredText, Me.colMeno, Me.colPriezvisko, Me.colTitulZaText, Me.colFunkcia, Me.colNazovFirmy, Me.colMesto, Me.colTelefon, Me.colMobil, Me.colEmail, Me.colPoznamka, Me.colVymazane})
        Me.gwOsoby.GridControl = Me.grOsoby
        Me.gwOsoby.Name = "gwOsoby"
        Me.gwOsoby.OptionsBehavior.Editable = False
        Me.gwOsoby.OptionsSelection.MultiSelect = True
        Me.gwOsoby.OptionsView.ShowAutoFilterRow = True
        Me.gwOsoby.OptionsView.ShowFooter = True
        Me.gwOsoby.OptionsView.ShowGroupPanel = False
        '
        'colKODosoby
        '
        Me.colKODosoby.Caption = "Kód osoby"
        Me.colKODosoby.FieldName = "KODosoby"
        Me.colKODosoby.Name = "colKODosoby"
        '
        'colKODfirmy
        '
        Me.colKODfirmy.Caption = "Kód firmy"
        Me.colKODfirmy.FieldName = "KODfirmy"
        Me.colKODfirmy.Name = "colKODfirmy"
        '
        'colTitulPredText
        '
        Me.colTitulPredText.Caption = "Titul pred"
        Me.colTitulPredText.FieldName = "TitulPredText"
        Me.colTitulPredText.Name = "colTitulPredText"
        Me.colTitulPredText.Visible = True
        Me.colTitulPredText.VisibleIndex = 0
        '
        'colMeno
        '
        Me.colMeno.Caption = "Meno"
        Me.colMeno.FieldName = "Meno"
        Me.colMeno.Name = "colMeno"
        Me.colMeno.Visible = True
        Me.colMeno.VisibleIndex = 1
        '
        'colPriezvisko
        '
        Me.colPriezvisko.Caption = "Priezvisko"
        Me.colPriezvisko.FieldName = "Priezvisko"
        Me.colPriezvisko.Name = "colPriezvisko"
        Me.colPriezvisko.Visible = True
        Me.colPriezvisko.VisibleIndex = 2
        '
        'colTitulZaText
        '
        Me.colTitulZaText.Caption = "Titul za"
        Me.colTitulZaText.FieldName = "TitulZaText"
        Me.colTitulZaText.Name = "colTitulZaText"
        Me.colTitulZaText.Visible = True
        Me.colTitulZaText.VisibleIndex = 3
        '
        'colFunkcia
        '
        Me.colFunkcia.Caption = "Funkcia"
        Me.colFunkcia.FieldName = "Funkcia"
        Me.colFunkcia.Name = "colFunkcia"
        Me.colFunkcia.Visible = True
        Me.colFunkcia.VisibleIndex = 4
        '
        'colNazovFirmy
        '
        Me.colNazovFirmy.Caption = "Firma"
        Me.colNazovFirmy.FieldName = "NazovFirmy"
        Me.colNazovFirmy.Name = "colNazovFirmy"
        Me.colNazovFirmy.Visible = True
        Me.colNazovFirmy.VisibleIndex = 5
        Me.colNazovFirmy.Width = 200
        '
        'colMesto
        '
        Me.colMesto.Caption = "Mesto"
        Me.colMesto.FieldName = "Mesto"
        Me.colMesto.Name = "colMesto"
        Me.colMesto.Visible = True
        Me.colMesto.VisibleIndex = 6
        '
        'colTelefon
        '
        Me.colTelefon.Caption = "Telefón"
        Me.colTelefon.FieldName = "Telefon"
        Me.colTelefon.Name = "colTelefon"
        Me.colTelefon.Visible = True
        Me.colTelefon.VisibleIndex = 7
        '
        'colMobil
        '
        Me.colMobil.Caption = "Mobil"
        Me.colMobil.FieldName = "Mobil"
        Me.colMobil.Name = "colMobil"
        Me.colMobil.Visible = True
        Me.colMobil.VisibleIndex = 8
        '
        'colEmail
        '
        Me.colEmail.Caption = "Email"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 9
        '
        'colPoznamka
        '
        Me.colPoznamka.Caption = "Poznámka"
        Me.colPoznamka.FieldName = "Poznamka"
        Me.colPoznamka.Name = "colPoznamka"
        Me.colPoznamka.Visible = True
        Me.colPoznamka.VisibleIndex = 10
        Me.colPoznamka.Width = 200
        '
        'colVymazane
        '
        Me.colVymazane.Caption = "Vymazané"
        Me.colVymazane.FieldName = "Vymazane"
        Me.colVymazane.Name = "colVymazane"
        Me.colVymazane.Visible = True
        Me.colVymazane.VisibleIndex = 11
        '
        'V_Firmy_OsobyTableAdapter
        '
        Me.V_Firmy_OsobyTableAdapter.ClearBeforeFill = True
        '
        'F_FirmyOsobyZoznam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.grOsoby)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "F_FirmyOsobyZoznam"
        Me.Text = "Osoby zoznam"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.grOsoby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFirmyOsobyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gwOsoby, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents B_zobrazit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_obnovit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportXls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grOsoby As DevExpress.XtraGrid.GridControl
    Friend WithEvents VFirmyOsobyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents gwOsoby As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKODosoby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKODfirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitulPredText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriezvisko As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitulZaText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFunkcia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovFirmy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPoznamka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVymazane As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents V_Firmy_OsobyTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_Firmy_OsobyTableAdapter
End Class
