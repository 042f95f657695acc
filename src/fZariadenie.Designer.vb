<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fZariadenie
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eTyp = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.eSerioveCislo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.eKategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.eStav = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.eZakaznik = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.eMiesto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.eDatumOsadenia = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.eDatumZaniku = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ePohonTyp = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ePohonSerioveCislo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ePrevodovkaTyp = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ePrevodovkaSerioveCislo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ePoznamka = New DevExpress.XtraEditors.MemoEdit()
        Me.gwZakaznik = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BT_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_storno = New DevExpress.XtraEditors.SimpleButton()
        Me.SQLDataDS = New ObdeBex.SQLDataDS()
        Me.T_ZariadeniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ZariadeniaTableAdapter = New ObdeBex.SQLDataDSTableAdapters.T_ZariadeniaTableAdapter()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ZariadeniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Typ zariadenia"
        '
        'eTyp
        '
        Me.eTyp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "typZariadenia", True))
        Me.eTyp.Location = New System.Drawing.Point(160, 12)
        Me.eTyp.Name = "eTyp"
        Me.eTyp.Size = New System.Drawing.Size(300, 20)
        Me.eTyp.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Sériové číslo"
        '
        'eSerioveCislo
        '
        Me.eSerioveCislo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "serioveCislo", True))
        Me.eSerioveCislo.Location = New System.Drawing.Point(160, 38)
        Me.eSerioveCislo.Name = "eSerioveCislo"
        Me.eSerioveCislo.Size = New System.Drawing.Size(300, 20)
        Me.eSerioveCislo.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 67)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Kategória"
        '
        'eKategoria
        '
        Me.eKategoria.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "kodKategoriaZariadenia", True))
        Me.eKategoria.Location = New System.Drawing.Point(160, 64)
        Me.eKategoria.Name = "eKategoria"
        Me.eKategoria.Size = New System.Drawing.Size(300, 20)
        Me.eKategoria.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 93)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Stav"
        '
        'eStav
        '
        Me.eStav.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "kodStavZariadenia", True))
        Me.eStav.Location = New System.Drawing.Point(160, 90)
        Me.eStav.Name = "eStav"
        Me.eStav.Size = New System.Drawing.Size(300, 20)
        Me.eStav.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(12, 119)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Zákazník"
        '
        'eZakaznik
        '
        Me.eZakaznik.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "kodZakaznik", True))
        Me.eZakaznik.Location = New System.Drawing.Point(160, 116)
        Me.eZakaznik.Name = "eZakaznik"
        Me.eZakaznik.Properties.NullText = ""
        Me.eZakaznik.Properties.View = Me.gwZakaznik
        Me.eZakaznik.Size = New System.Drawing.Size(300, 20)
        Me.eZakaznik.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(12, 145)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Miesto zariadenia"
        '
        'eMiesto
        '
        Me.eMiesto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "miestoZariadenia", True))
        Me.eMiesto.Location = New System.Drawing.Point(160, 142)
        Me.eMiesto.Name = "eMiesto"
        Me.eMiesto.Size = New System.Drawing.Size(300, 20)
        Me.eMiesto.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 171)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Dátum osadenia"
        '
        'eDatumOsadenia
        '
        Me.eDatumOsadenia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "datumOsadenia", True))
        Me.eDatumOsadenia.Location = New System.Drawing.Point(160, 168)
        Me.eDatumOsadenia.Name = "eDatumOsadenia"
        Me.eDatumOsadenia.Size = New System.Drawing.Size(300, 20)
        Me.eDatumOsadenia.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(12, 197)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Dátum zániku"
        '
        'eDatumZaniku
        '
        Me.eDatumZaniku.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "datumZaniku", True))
        Me.eDatumZaniku.Location = New System.Drawing.Point(160, 194)
        Me.eDatumZaniku.Name = "eDatumZaniku"
        Me.eDatumZaniku.Size = New System.Drawing.Size(300, 20)
        Me.eDatumZaniku.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(12, 223)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Pohon typ"
        '
        'ePohonTyp
        '
        Me.ePohonTyp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "pohonTypNazov", True))
        Me.ePohonTyp.Location = New System.Drawing.Point(160, 220)
        Me.ePohonTyp.Name = "ePohonTyp"
        Me.ePohonTyp.Size = New System.Drawing.Size(300, 20)
        Me.ePohonTyp.TabIndex = 8
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(12, 249)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Pohon sériové číslo"
        '
        'ePohonSerioveCislo
        '
        Me.ePohonSerioveCislo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "pohonSerioveCislo", True))
        Me.ePohonSerioveCislo.Location = New System.Drawing.Point(160, 246)
        Me.ePohonSerioveCislo.Name = "ePohonSerioveCislo"
        Me.ePohonSerioveCislo.Size = New System.Drawing.Size(300, 20)
        Me.ePohonSerioveCislo.TabIndex = 9
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(12, 275)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "Prevodovka typ"
        '
        'ePrevodovkaTyp
        '
        Me.ePrevodovkaTyp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "prevodovkaTypNazov", True))
        Me.ePrevodovkaTyp.Location = New System.Drawing.Point(160, 272)
        Me.ePrevodovkaTyp.Name = "ePrevodovkaTyp"
        Me.ePrevodovkaTyp.Size = New System.Drawing.Size(300, 20)
        Me.ePrevodovkaTyp.TabIndex = 10
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(12, 301)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Prevodovka sériové číslo"
        '
        'ePrevodovkaSerioveCislo
        '
        Me.ePrevodovkaSerioveCislo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "prevodovkaSerioveCislo", True))
        Me.ePrevodovkaSerioveCislo.Location = New System.Drawing.Point(160, 298)
        Me.ePrevodovkaSerioveCislo.Name = "ePrevodovkaSerioveCislo"
        Me.ePrevodovkaSerioveCislo.Size = New System.Drawing.Size(300, 20)
        Me.ePrevodovkaSerioveCislo.TabIndex = 11
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(12, 327)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Poznámka"
        '
        'ePoznamka
        '
        Me.ePoznamka.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.T_ZariadeniaBindingSource, "poznamka", True))
        Me.ePoznamka.Location = New System.Drawing.Point(160, 324)
        Me.ePoznamka.Name = "ePoznamka"
        Me.ePoznamka.Size = New System.Drawing.Size(300, 80)
        Me.ePoznamka.TabIndex = 12
        '
        'gwZakaznik
        '
        Me.gwZakaznik.Name = "gwZakaznik"
        Me.gwZakaznik.OptionsView.ShowGroupPanel = False
        '
        'BT_ok
        '
        Me.BT_ok.Location = New System.Drawing.Point(304, 416)
        Me.BT_ok.Name = "BT_ok"
        Me.BT_ok.Size = New System.Drawing.Size(75, 23)
        Me.BT_ok.TabIndex = 13
        Me.BT_ok.Text = "OK"
        '
        'BT_storno
        '
        Me.BT_storno.Location = New System.Drawing.Point(385, 416)
        Me.BT_storno.Name = "BT_storno"
        Me.BT_storno.Size = New System.Drawing.Size(75, 23)
        Me.BT_storno.TabIndex = 14
        Me.BT_storno.Text = "Storno"
        '
        'SQLDataDS
        '
        Me.SQLDataDS.DataSetName = "SQLDataDS"
        Me.SQLDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_ZariadeniaBindingSource
        '
        Me.T_ZariadeniaBindingSource.DataMember = "T_Zariadenia"
        Me.T_ZariadeniaBindingSource.DataSource = Me.SQLDataDS
        '
        'T_ZariadeniaTableAdapter
        '
        Me.T_ZariadeniaTableAdapter.ClearBeforeFill = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'fZariadenie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 451)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.eTyp)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.eSerioveCislo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.eKategoria)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.eStav)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.eZakaznik)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.eMiesto)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.eDatumOsadenia)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.eDatumZaniku)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.ePohonTyp)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.ePohonSerioveCislo)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.ePrevodovkaTyp)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.ePrevodovkaSerioveCislo)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.ePoznamka)
        Me.Controls.Add(Me.BT_ok)
        Me.Controls.Add(Me.BT_storno)
        Me.Name = "fZariadenie"
        Me.Text = "Zariadenie"
        CType(Me.SQLDataDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ZariadeniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eTyp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eSerioveCislo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eKategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eStav As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eZakaznik As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eMiesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDatumOsadenia As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eDatumZaniku As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ePohonTyp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ePohonSerioveCislo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ePrevodovkaTyp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ePrevodovkaSerioveCislo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ePoznamka As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents gwZakaznik As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BT_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_storno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SQLDataDS As ObdeBex.SQLDataDS
    Friend WithEvents T_ZariadeniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ZariadeniaTableAdapter As ObdeBex.SQLDataDSTableAdapters.T_ZariadeniaTableAdapter
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
End Class
