<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Main))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.bntOdpisOper = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.eTema = New DevExpress.XtraBars.BarEditItem()
        Me.eRTema = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.eCopyCell = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.eUser = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFirmyVyber = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFirmyOsoby = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFirmyKontakty = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUzivatelia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNomenklatury = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.eProgress = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.btnNastavenia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVysleFaVsetky = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOperacie = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObjednavkyZdroj = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObjPoObd = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTrzbyPoDruhoch = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnTrzbyPorPoRokoch = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnObjPorRokov = New DevExpress.XtraBars.BarButtonItem()
        Me.ObjDVyhodnotenie = New DevExpress.XtraBars.BarButtonItem()
        Me.btmObjDVyhTabulka = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOPrograme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZmenaHesla = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPracoviska = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPracoviskaPlan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVykonyVyroby = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVykMesacne = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVykMesKum = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUctDenZdroj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVykMesTlac = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPridanaHodnota = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPlanPridHodn = New DevExpress.XtraBars.BarButtonItem()
        Me.eZalozkyHore = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.btmZoznamFiriem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOsoby = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKontakty = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btmSubory = New DevExpress.XtraBars.BarButtonItem()
        Me.btmDatovaZostavaZvaracka = New DevExpress.XtraBars.BarButtonItem()
        Me.btmVykonyPoOperaciach = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.btZariadenia = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbVyroba = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgVykonyVyroby = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgObj = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgTrzby = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eRTema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.bntOdpisOper, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.eTema, Me.eCopyCell, Me.eUser, Me.btnFirmyVyber, Me.btnFirmyOsoby, Me.btnFirmyKontakty, Me.btnUzivatelia, Me.btnNomenklatury, Me.BarButtonItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.eProgress, Me.btnNastavenia, Me.btnVysleFaVsetky, Me.btnImport, Me.btnOperacie, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.btmObjednavkyZdroj, Me.btmObjPoObd, Me.btnTrzbyPoDruhoch, Me.BarButtonItem2, Me.BarSubItem1, Me.BarSubItem2, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarSubItem3, Me.BarSubItem4, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.btnOPrograme, Me.btnZmenaHesla, Me.BarButtonItem25, Me.btnObjPorRokov, Me.btnTrzbyPorPoRokoch, Me.btnPracoviska, Me.btnPracoviskaPlan, Me.btnVykonyVyroby, Me.btnVykMesacne, Me.btnVykMesKum, Me.btnUctDenZdroj, Me.btnVykMesTlac, Me.btnPridanaHodnota, Me.btnPlanPridHodn, Me.eZalozkyHore, Me.BarButtonItem27, Me.btmZoznamFiriem, Me.btnOsoby, Me.btnKontakty, Me.BarStaticItem1, Me.btmSubory, Me.ObjDVyhodnotenie, Me.btmObjDVyhTabulka, Me.btmDatovaZostavaZvaracka, Me.btmVykonyPoOperaciach, Me.BarButtonItem26, Me.btZariadenia})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 103
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.rbVyroba, Me.RibbonPage4, Me.RibbonPage2, Me.RibbonPage8, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.eRTema, Me.RepositoryItemCheckEdit1, Me.RepositoryItemProgressBar1, Me.RepositoryItemCheckEdit2})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1378, 144)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'bntOdpisOper
        '
        Me.bntOdpisOper.Caption = "Výkony výroby zdroj"
        Me.bntOdpisOper.Glyph = CType(resources.GetObject("bntOdpisOper.Glyph"), System.Drawing.Image)
        Me.bntOdpisOper.Id = 1
        Me.bntOdpisOper.LargeGlyph = CType(resources.GetObject("bntOdpisOper.LargeGlyph"), System.Drawing.Image)
        Me.bntOdpisOper.Name = "bntOdpisOper"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Zoznam zmlúv"
        Me.BarButtonItem3.Glyph = CType(resources.GetObject("BarButtonItem3.Glyph"), System.Drawing.Image)
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.LargeGlyph = CType(resources.GetObject("BarButtonItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Zoznam položie zmlúv"
        Me.BarButtonItem4.Glyph = CType(resources.GetObject("BarButtonItem4.Glyph"), System.Drawing.Image)
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.LargeGlyph = CType(resources.GetObject("BarButtonItem4.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Výrobné dávky"
        Me.BarButtonItem5.Glyph = CType(resources.GetObject("BarButtonItem5.Glyph"), System.Drawing.Image)
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.LargeGlyph = CType(resources.GetObject("BarButtonItem5.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'eTema
        '
        Me.eTema.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.eTema.Caption = "Téma"
        Me.eTema.Edit = Me.eRTema
        Me.eTema.Id = 6
        Me.eTema.Name = "eTema"
        Me.eTema.Width = 150
        '
        'eRTema
        '
        Me.eRTema.AutoHeight = False
        Me.eRTema.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eRTema.Name = "eRTema"
        '
        'eCopyCell
        '
        Me.eCopyCell.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.eCopyCell.Caption = "Kopírovať iba bunku"
        Me.eCopyCell.Edit = Me.RepositoryItemCheckEdit1
        Me.eCopyCell.Id = 8
        Me.eCopyCell.Name = "eCopyCell"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Check"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'eUser
        '
        Me.eUser.Caption = "Užívateľ"
        Me.eUser.Glyph = CType(resources.GetObject("eUser.Glyph"), System.Drawing.Image)
        Me.eUser.Id = 9
        Me.eUser.LargeGlyph = CType(resources.GetObject("eUser.LargeGlyph"), System.Drawing.Image)
        Me.eUser.Name = "eUser"
        '
        'btnFirmyVyber
        '
        Me.btnFirmyVyber.Caption = "Firmy"
        Me.btnFirmyVyber.Glyph = CType(resources.GetObject("btnFirmyVyber.Glyph"), System.Drawing.Image)
        Me.btnFirmyVyber.Id = 10
        Me.btnFirmyVyber.LargeGlyph = CType(resources.GetObject("btnFirmyVyber.LargeGlyph"), System.Drawing.Image)
        Me.btnFirmyVyber.Name = "btnFirmyVyber"
        '
        'btnFirmyOsoby
        '
        Me.btnFirmyOsoby.Caption = "Osoby"
        Me.btnFirmyOsoby.Glyph = CType(resources.GetObject("btnFirmyOsoby.Glyph"), System.Drawing.Image)
        Me.btnFirmyOsoby.Id = 11
        Me.btnFirmyOsoby.LargeGlyph = CType(resources.GetObject("btnFirmyOsoby.LargeGlyph"), System.Drawing.Image)
        Me.btnFirmyOsoby.Name = "btnFirmyOsoby"
        '
        'btnFirmyKontakty
        '
        Me.btnFirmyKontakty.Caption = "Kontakty"
        Me.btnFirmyKontakty.Glyph = CType(resources.GetObject("btnFirmyKontakty.Glyph"), System.Drawing.Image)
        Me.btnFirmyKontakty.Id = 12
        Me.btnFirmyKontakty.LargeGlyph = CType(resources.GetObject("btnFirmyKontakty.LargeGlyph"), System.Drawing.Image)
        Me.btnFirmyKontakty.Name = "btnFirmyKontakty"
        '
        'btnUzivatelia
        '
        Me.btnUzivatelia.Caption = "Užívatelia"
        Me.btnUzivatelia.Glyph = CType(resources.GetObject("btnUzivatelia.Glyph"), System.Drawing.Image)
        Me.btnUzivatelia.Id = 13
        Me.btnUzivatelia.LargeGlyph = CType(resources.GetObject("btnUzivatelia.LargeGlyph"), System.Drawing.Image)
        Me.btnUzivatelia.Name = "btnUzivatelia"
        '
        'btnNomenklatury
        '
        Me.btnNomenklatury.Caption = "Nomenklatúry"
        Me.btnNomenklatury.Glyph = CType(resources.GetObject("btnNomenklatury.Glyph"), System.Drawing.Image)
        Me.btnNomenklatury.Id = 14
        Me.btnNomenklatury.LargeGlyph = CType(resources.GetObject("btnNomenklatury.LargeGlyph"), System.Drawing.Image)
        Me.btnNomenklatury.Name = "btnNomenklatury"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Príjemky"
        Me.BarButtonItem1.Glyph = CType(resources.GetObject("BarButtonItem1.Glyph"), System.Drawing.Image)
        Me.BarButtonItem1.Id = 15
        Me.BarButtonItem1.LargeGlyph = CType(resources.GetObject("BarButtonItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Položky príjemok"
        Me.BarButtonItem6.Glyph = CType(resources.GetObject("BarButtonItem6.Glyph"), System.Drawing.Image)
        Me.BarButtonItem6.Id = 16
        Me.BarButtonItem6.LargeGlyph = CType(resources.GetObject("BarButtonItem6.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Výdajky"
        Me.BarButtonItem7.Glyph = CType(resources.GetObject("BarButtonItem7.Glyph"), System.Drawing.Image)
        Me.BarButtonItem7.Id = 17
        Me.BarButtonItem7.LargeGlyph = CType(resources.GetObject("BarButtonItem7.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Položky výdajok"
        Me.BarButtonItem8.Glyph = CType(resources.GetObject("BarButtonItem8.Glyph"), System.Drawing.Image)
        Me.BarButtonItem8.Id = 18
        Me.BarButtonItem8.LargeGlyph = CType(resources.GetObject("BarButtonItem8.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Vyšlé objednávky"
        Me.BarButtonItem9.Glyph = CType(resources.GetObject("BarButtonItem9.Glyph"), System.Drawing.Image)
        Me.BarButtonItem9.Id = 19
        Me.BarButtonItem9.LargeGlyph = CType(resources.GetObject("BarButtonItem9.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Položky VO"
        Me.BarButtonItem10.Glyph = CType(resources.GetObject("BarButtonItem10.Glyph"), System.Drawing.Image)
        Me.BarButtonItem10.Id = 20
        Me.BarButtonItem10.LargeGlyph = CType(resources.GetObject("BarButtonItem10.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Došlé objednávky"
        Me.BarButtonItem11.Glyph = CType(resources.GetObject("BarButtonItem11.Glyph"), System.Drawing.Image)
        Me.BarButtonItem11.Id = 21
        Me.BarButtonItem11.LargeGlyph = CType(resources.GetObject("BarButtonItem11.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Položky DO"
        Me.BarButtonItem12.Glyph = CType(resources.GetObject("BarButtonItem12.Glyph"), System.Drawing.Image)
        Me.BarButtonItem12.Id = 22
        Me.BarButtonItem12.LargeGlyph = CType(resources.GetObject("BarButtonItem12.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Príkazky na fakturáciu"
        Me.BarButtonItem13.Glyph = CType(resources.GetObject("BarButtonItem13.Glyph"), System.Drawing.Image)
        Me.BarButtonItem13.Id = 23
        Me.BarButtonItem13.LargeGlyph = CType(resources.GetObject("BarButtonItem13.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Dodacie listy"
        Me.BarButtonItem14.Glyph = CType(resources.GetObject("BarButtonItem14.Glyph"), System.Drawing.Image)
        Me.BarButtonItem14.Id = 24
        Me.BarButtonItem14.LargeGlyph = CType(resources.GetObject("BarButtonItem14.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Položky DL"
        Me.BarButtonItem15.Glyph = CType(resources.GetObject("BarButtonItem15.Glyph"), System.Drawing.Image)
        Me.BarButtonItem15.Id = 25
        Me.BarButtonItem15.LargeGlyph = CType(resources.GetObject("BarButtonItem15.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Vyšlé faktúry výroba"
        Me.BarButtonItem16.Glyph = CType(resources.GetObject("BarButtonItem16.Glyph"), System.Drawing.Image)
        Me.BarButtonItem16.Id = 26
        Me.BarButtonItem16.LargeGlyph = CType(resources.GetObject("BarButtonItem16.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'eProgress
        '
        Me.eProgress.Caption = "BarEditItem3"
        Me.eProgress.Edit = Me.RepositoryItemProgressBar1
        Me.eProgress.Id = 33
        Me.eProgress.Name = "eProgress"
        Me.eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.eProgress.Width = 300
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'btnNastavenia
        '
        Me.btnNastavenia.Caption = "Nastavenia"
        Me.btnNastavenia.Glyph = CType(resources.GetObject("btnNastavenia.Glyph"), System.Drawing.Image)
        Me.btnNastavenia.Id = 39
        Me.btnNastavenia.LargeGlyph = CType(resources.GetObject("btnNastavenia.LargeGlyph"), System.Drawing.Image)
        Me.btnNastavenia.Name = "btnNastavenia"
        '
        'btnVysleFaVsetky
        '
        Me.btnVysleFaVsetky.Caption = "Tržby po obdobiach"
        Me.btnVysleFaVsetky.Glyph = CType(resources.GetObject("btnVysleFaVsetky.Glyph"), System.Drawing.Image)
        Me.btnVysleFaVsetky.Id = 41
        Me.btnVysleFaVsetky.LargeGlyph = CType(resources.GetObject("btnVysleFaVsetky.LargeGlyph"), System.Drawing.Image)
        Me.btnVysleFaVsetky.Name = "btnVysleFaVsetky"
        '
        'btnImport
        '
        Me.btnImport.Caption = "Importy"
        Me.btnImport.Glyph = CType(resources.GetObject("btnImport.Glyph"), System.Drawing.Image)
        Me.btnImport.Id = 42
        Me.btnImport.LargeGlyph = CType(resources.GetObject("btnImport.LargeGlyph"), System.Drawing.Image)
        Me.btnImport.Name = "btnImport"
        '
        'btnOperacie
        '
        Me.btnOperacie.Caption = "Operácie"
        Me.btnOperacie.Glyph = CType(resources.GetObject("btnOperacie.Glyph"), System.Drawing.Image)
        Me.btnOperacie.Id = 43
        Me.btnOperacie.LargeGlyph = CType(resources.GetObject("btnOperacie.LargeGlyph"), System.Drawing.Image)
        Me.btnOperacie.Name = "btnOperacie"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem17.Id = 45
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem18.Id = 46
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem19.Id = 47
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'btmObjednavkyZdroj
        '
        Me.btmObjednavkyZdroj.Caption = "Objednávky zdroj"
        Me.btmObjednavkyZdroj.Glyph = CType(resources.GetObject("btmObjednavkyZdroj.Glyph"), System.Drawing.Image)
        Me.btmObjednavkyZdroj.Id = 50
        Me.btmObjednavkyZdroj.Name = "btmObjednavkyZdroj"
        Me.btmObjednavkyZdroj.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btmObjPoObd
        '
        Me.btmObjPoObd.Caption = "Objednávky po obdobiach"
        Me.btmObjPoObd.Glyph = CType(resources.GetObject("btmObjPoObd.Glyph"), System.Drawing.Image)
        Me.btmObjPoObd.Id = 51
        Me.btmObjPoObd.Name = "btmObjPoObd"
        Me.btmObjPoObd.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnTrzbyPoDruhoch
        '
        Me.btnTrzbyPoDruhoch.Caption = "Tržby po druhoch"
        Me.btnTrzbyPoDruhoch.Glyph = CType(resources.GetObject("btnTrzbyPoDruhoch.Glyph"), System.Drawing.Image)
        Me.btnTrzbyPoDruhoch.Id = 53
        Me.btnTrzbyPoDruhoch.LargeGlyph = CType(resources.GetObject("btnTrzbyPoDruhoch.LargeGlyph"), System.Drawing.Image)
        Me.btnTrzbyPoDruhoch.Name = "btnTrzbyPoDruhoch"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Tržby po odberateľoch"
        Me.BarButtonItem2.Glyph = CType(resources.GetObject("BarButtonItem2.Glyph"), System.Drawing.Image)
        Me.BarButtonItem2.Id = 54
        Me.BarButtonItem2.LargeGlyph = CType(resources.GetObject("BarButtonItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Tržby skutočnosť"
        Me.BarSubItem1.Glyph = CType(resources.GetObject("BarSubItem1.Glyph"), System.Drawing.Image)
        Me.BarSubItem1.Id = 55
        Me.BarSubItem1.LargeGlyph = CType(resources.GetObject("BarSubItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVysleFaVsetky), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTrzbyPoDruhoch), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTrzbyPorPoRokoch)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'btnTrzbyPorPoRokoch
        '
        Me.btnTrzbyPorPoRokoch.Caption = "Tržby porovnanie po rokoch"
        Me.btnTrzbyPorPoRokoch.Glyph = CType(resources.GetObject("btnTrzbyPorPoRokoch.Glyph"), System.Drawing.Image)
        Me.btnTrzbyPorPoRokoch.Id = 69
        Me.btnTrzbyPorPoRokoch.LargeGlyph = CType(resources.GetObject("btnTrzbyPorPoRokoch.LargeGlyph"), System.Drawing.Image)
        Me.btnTrzbyPorPoRokoch.Name = "btnTrzbyPorPoRokoch"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Tržby plán"
        Me.BarSubItem2.Glyph = CType(resources.GetObject("BarSubItem2.Glyph"), System.Drawing.Image)
        Me.BarSubItem2.Id = 56
        Me.BarSubItem2.LargeGlyph = CType(resources.GetObject("BarSubItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Zadávanie plánu tržieb"
        Me.BarButtonItem20.Enabled = False
        Me.BarButtonItem20.Glyph = CType(resources.GetObject("BarButtonItem20.Glyph"), System.Drawing.Image)
        Me.BarButtonItem20.Id = 57
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Tržby plán - skutočnosť"
        Me.BarButtonItem21.Enabled = False
        Me.BarButtonItem21.Glyph = CType(resources.GetObject("BarButtonItem21.Glyph"), System.Drawing.Image)
        Me.BarButtonItem21.Id = 58
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Objednávky skutočnosť"
        Me.BarSubItem3.Glyph = CType(resources.GetObject("BarSubItem3.Glyph"), System.Drawing.Image)
        Me.BarSubItem3.Id = 59
        Me.BarSubItem3.LargeGlyph = CType(resources.GetObject("BarSubItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btmObjPoObd), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem22), New DevExpress.XtraBars.LinkPersistInfo(Me.btnObjPorRokov), New DevExpress.XtraBars.LinkPersistInfo(Me.ObjDVyhodnotenie), New DevExpress.XtraBars.LinkPersistInfo(Me.btmObjDVyhTabulka)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Objednávky po odberateľoch"
        Me.BarButtonItem22.Glyph = CType(resources.GetObject("BarButtonItem22.Glyph"), System.Drawing.Image)
        Me.BarButtonItem22.Id = 61
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'btnObjPorRokov
        '
        Me.btnObjPorRokov.Caption = "Objednávky porovnanie rokov"
        Me.btnObjPorRokov.Glyph = CType(resources.GetObject("btnObjPorRokov.Glyph"), System.Drawing.Image)
        Me.btnObjPorRokov.Id = 68
        Me.btnObjPorRokov.LargeGlyph = CType(resources.GetObject("btnObjPorRokov.LargeGlyph"), System.Drawing.Image)
        Me.btnObjPorRokov.Name = "btnObjPorRokov"
        '
        'ObjDVyhodnotenie
        '
        Me.ObjDVyhodnotenie.Caption = "Objednávky Došlé vyhodnotenie"
        Me.ObjDVyhodnotenie.Glyph = CType(resources.GetObject("ObjDVyhodnotenie.Glyph"), System.Drawing.Image)
        Me.ObjDVyhodnotenie.Id = 96
        Me.ObjDVyhodnotenie.Name = "ObjDVyhodnotenie"
        '
        'btmObjDVyhTabulka
        '
        Me.btmObjDVyhTabulka.Caption = "Objednávky Došlé tabuľkové vyhodnotenie"
        Me.btmObjDVyhTabulka.Glyph = CType(resources.GetObject("btmObjDVyhTabulka.Glyph"), System.Drawing.Image)
        Me.btmObjDVyhTabulka.Id = 97
        Me.btmObjDVyhTabulka.LargeGlyph = CType(resources.GetObject("btmObjDVyhTabulka.LargeGlyph"), System.Drawing.Image)
        Me.btmObjDVyhTabulka.Name = "btmObjDVyhTabulka"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Objednávky plán"
        Me.BarSubItem4.Glyph = CType(resources.GetObject("BarSubItem4.Glyph"), System.Drawing.Image)
        Me.BarSubItem4.Id = 60
        Me.BarSubItem4.LargeGlyph = CType(resources.GetObject("BarSubItem4.LargeGlyph"), System.Drawing.Image)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem23), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem24)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Zadávanie plánu objednávok"
        Me.BarButtonItem23.Enabled = False
        Me.BarButtonItem23.Glyph = CType(resources.GetObject("BarButtonItem23.Glyph"), System.Drawing.Image)
        Me.BarButtonItem23.Id = 62
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Objednávky plán - skutočnosť"
        Me.BarButtonItem24.Enabled = False
        Me.BarButtonItem24.Glyph = CType(resources.GetObject("BarButtonItem24.Glyph"), System.Drawing.Image)
        Me.BarButtonItem24.Id = 63
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'btnOPrograme
        '
        Me.btnOPrograme.Caption = "O programe"
        Me.btnOPrograme.Glyph = CType(resources.GetObject("btnOPrograme.Glyph"), System.Drawing.Image)
        Me.btnOPrograme.Id = 64
        Me.btnOPrograme.LargeGlyph = CType(resources.GetObject("btnOPrograme.LargeGlyph"), System.Drawing.Image)
        Me.btnOPrograme.Name = "btnOPrograme"
        '
        'btnZmenaHesla
        '
        Me.btnZmenaHesla.Caption = "Zmena hesla"
        Me.btnZmenaHesla.Glyph = CType(resources.GetObject("btnZmenaHesla.Glyph"), System.Drawing.Image)
        Me.btnZmenaHesla.Id = 65
        Me.btnZmenaHesla.LargeGlyph = CType(resources.GetObject("btnZmenaHesla.LargeGlyph"), System.Drawing.Image)
        Me.btnZmenaHesla.Name = "btnZmenaHesla"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Tržby zdroj"
        Me.BarButtonItem25.Glyph = CType(resources.GetObject("BarButtonItem25.Glyph"), System.Drawing.Image)
        Me.BarButtonItem25.Id = 66
        Me.BarButtonItem25.LargeGlyph = CType(resources.GetObject("BarButtonItem25.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'btnPracoviska
        '
        Me.btnPracoviska.Caption = "Pracoviská"
        Me.btnPracoviska.Glyph = CType(resources.GetObject("btnPracoviska.Glyph"), System.Drawing.Image)
        Me.btnPracoviska.Id = 70
        Me.btnPracoviska.LargeGlyph = CType(resources.GetObject("btnPracoviska.LargeGlyph"), System.Drawing.Image)
        Me.btnPracoviska.Name = "btnPracoviska"
        '
        'btnPracoviskaPlan
        '
        Me.btnPracoviskaPlan.Caption = "Pracoviská plán"
        Me.btnPracoviskaPlan.Glyph = CType(resources.GetObject("btnPracoviskaPlan.Glyph"), System.Drawing.Image)
        Me.btnPracoviskaPlan.Id = 71
        Me.btnPracoviskaPlan.LargeGlyph = CType(resources.GetObject("btnPracoviskaPlan.LargeGlyph"), System.Drawing.Image)
        Me.btnPracoviskaPlan.Name = "btnPracoviskaPlan"
        '
        'btnVykonyVyroby
        '
        Me.btnVykonyVyroby.Caption = "Výkony po pracoviskách mesačné"
        Me.btnVykonyVyroby.Glyph = CType(resources.GetObject("btnVykonyVyroby.Glyph"), System.Drawing.Image)
        Me.btnVykonyVyroby.Id = 72
        Me.btnVykonyVyroby.LargeGlyph = CType(resources.GetObject("btnVykonyVyroby.LargeGlyph"), System.Drawing.Image)
        Me.btnVykonyVyroby.Name = "btnVykonyVyroby"
        '
        'btnVykMesacne
        '
        Me.btnVykMesacne.Caption = "Výkony mesačné"
        Me.btnVykMesacne.Glyph = CType(resources.GetObject("btnVykMesacne.Glyph"), System.Drawing.Image)
        Me.btnVykMesacne.Id = 73
        Me.btnVykMesacne.LargeGlyph = CType(resources.GetObject("btnVykMesacne.LargeGlyph"), System.Drawing.Image)
        Me.btnVykMesacne.Name = "btnVykMesacne"
        '
        'btnVykMesKum
        '
        Me.btnVykMesKum.Caption = "Výkony mesačné kumulatív"
        Me.btnVykMesKum.Glyph = CType(resources.GetObject("btnVykMesKum.Glyph"), System.Drawing.Image)
        Me.btnVykMesKum.Id = 74
        Me.btnVykMesKum.LargeGlyph = CType(resources.GetObject("btnVykMesKum.LargeGlyph"), System.Drawing.Image)
        Me.btnVykMesKum.Name = "btnVykMesKum"
        '
        'btnUctDenZdroj
        '
        Me.btnUctDenZdroj.Caption = "Účt. denník zdroj"
        Me.btnUctDenZdroj.Glyph = CType(resources.GetObject("btnUctDenZdroj.Glyph"), System.Drawing.Image)
        Me.btnUctDenZdroj.Id = 77
        Me.btnUctDenZdroj.LargeGlyph = CType(resources.GetObject("btnUctDenZdroj.LargeGlyph"), System.Drawing.Image)
        Me.btnUctDenZdroj.Name = "btnUctDenZdroj"
        '
        'btnVykMesTlac
        '
        Me.btnVykMesTlac.Caption = "Výkony mesačné Tlač"
        Me.btnVykMesTlac.Glyph = CType(resources.GetObject("btnVykMesTlac.Glyph"), System.Drawing.Image)
        Me.btnVykMesTlac.Id = 79
        Me.btnVykMesTlac.LargeGlyph = CType(resources.GetObject("btnVykMesTlac.LargeGlyph"), System.Drawing.Image)
        Me.btnVykMesTlac.Name = "btnVykMesTlac"
        '
        'btnPridanaHodnota
        '
        Me.btnPridanaHodnota.Caption = "Skutočná pridaná hodnota"
        Me.btnPridanaHodnota.Glyph = CType(resources.GetObject("btnPridanaHodnota.Glyph"), System.Drawing.Image)
        Me.btnPridanaHodnota.Id = 80
        Me.btnPridanaHodnota.LargeGlyph = CType(resources.GetObject("btnPridanaHodnota.LargeGlyph"), System.Drawing.Image)
        Me.btnPridanaHodnota.Name = "btnPridanaHodnota"
        '
        'btnPlanPridHodn
        '
        Me.btnPlanPridHodn.Caption = "Plán prid. hodnoty"
        Me.btnPlanPridHodn.Glyph = CType(resources.GetObject("btnPlanPridHodn.Glyph"), System.Drawing.Image)
        Me.btnPlanPridHodn.Id = 81
        Me.btnPlanPridHodn.LargeGlyph = CType(resources.GetObject("btnPlanPridHodn.LargeGlyph"), System.Drawing.Image)
        Me.btnPlanPridHodn.Name = "btnPlanPridHodn"
        '
        'eZalozkyHore
        '
        Me.eZalozkyHore.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.eZalozkyHore.Caption = "Záložky hore"
        Me.eZalozkyHore.Edit = Me.RepositoryItemCheckEdit2
        Me.eZalozkyHore.Id = 85
        Me.eZalozkyHore.Name = "eZalozkyHore"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = "Check"
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem27.Id = 86
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'btmZoznamFiriem
        '
        Me.btmZoznamFiriem.Caption = "Zoznam firiem"
        Me.btmZoznamFiriem.Glyph = CType(resources.GetObject("btmZoznamFiriem.Glyph"), System.Drawing.Image)
        Me.btmZoznamFiriem.Id = 87
        Me.btmZoznamFiriem.LargeGlyph = CType(resources.GetObject("btmZoznamFiriem.LargeGlyph"), System.Drawing.Image)
        Me.btmZoznamFiriem.Name = "btmZoznamFiriem"
        '
        'btnOsoby
        '
        Me.btnOsoby.Caption = "Osoby"
        Me.btnOsoby.Glyph = CType(resources.GetObject("btnOsoby.Glyph"), System.Drawing.Image)
        Me.btnOsoby.Id = 88
        Me.btnOsoby.LargeGlyph = CType(resources.GetObject("btnOsoby.LargeGlyph"), System.Drawing.Image)
        Me.btnOsoby.Name = "btnOsoby"
        '
        'btnKontakty
        '
        Me.btnKontakty.Caption = "Kontakty a návštevy"
        Me.btnKontakty.Glyph = CType(resources.GetObject("btnKontakty.Glyph"), System.Drawing.Image)
        Me.btnKontakty.Id = 89
        Me.btnKontakty.LargeGlyph = CType(resources.GetObject("btnKontakty.LargeGlyph"), System.Drawing.Image)
        Me.btnKontakty.Name = "btnKontakty"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem1.Id = 94
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btmSubory
        '
        Me.btmSubory.Caption = "Súbory"
        Me.btmSubory.Glyph = CType(resources.GetObject("btmSubory.Glyph"), System.Drawing.Image)
        Me.btmSubory.Id = 95
        Me.btmSubory.LargeGlyph = CType(resources.GetObject("btmSubory.LargeGlyph"), System.Drawing.Image)
        Me.btmSubory.Name = "btmSubory"
        '
        'btmDatovaZostavaZvaracka
        '
        Me.btmDatovaZostavaZvaracka.Caption = "Dátová zostava"
        Me.btmDatovaZostavaZvaracka.Glyph = CType(resources.GetObject("btmDatovaZostavaZvaracka.Glyph"), System.Drawing.Image)
        Me.btmDatovaZostavaZvaracka.Id = 98
        Me.btmDatovaZostavaZvaracka.LargeGlyph = CType(resources.GetObject("btmDatovaZostavaZvaracka.LargeGlyph"), System.Drawing.Image)
        Me.btmDatovaZostavaZvaracka.Name = "btmDatovaZostavaZvaracka"
        '
        'btmVykonyPoOperaciach
        '
        Me.btmVykonyPoOperaciach.Caption = "Výkony po operáciách"
        Me.btmVykonyPoOperaciach.Glyph = CType(resources.GetObject("btmVykonyPoOperaciach.Glyph"), System.Drawing.Image)
        Me.btmVykonyPoOperaciach.Id = 99
        Me.btmVykonyPoOperaciach.LargeGlyph = CType(resources.GetObject("btmVykonyPoOperaciach.LargeGlyph"), System.Drawing.Image)
        Me.btmVykonyPoOperaciach.Name = "btmVykonyPoOperaciach"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Nahratie"
        Me.BarButtonItem26.Glyph = CType(resources.GetObject("BarButtonItem26.Glyph"), System.Drawing.Image)
        Me.BarButtonItem26.Id = 101
        Me.BarButtonItem26.LargeGlyph = CType(resources.GetObject("BarButtonItem26.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'btZariadenia
        '
        Me.btZariadenia.Caption = "Zariadenia"
        Me.btZariadenia.Glyph = CType(resources.GetObject("btZariadenia.Glyph"), System.Drawing.Image)
        Me.btZariadenia.Id = 102
        Me.btZariadenia.LargeGlyph = CType(resources.GetObject("btZariadenia.LargeGlyph"), System.Drawing.Image)
        Me.btZariadenia.Name = "btZariadenia"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "CRM"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btmZoznamFiriem)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnOsoby)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnKontakty)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btmSubory)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Firmy"
        '
        'rbVyroba
        '
        Me.rbVyroba.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgVykonyVyroby, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.rbVyroba.Name = "rbVyroba"
        Me.rbVyroba.Text = "Výroba"
        '
        'rpgVykonyVyroby
        '
        Me.rpgVykonyVyroby.ItemLinks.Add(Me.bntOdpisOper)
        Me.rpgVykonyVyroby.ItemLinks.Add(Me.btnOperacie)
        Me.rpgVykonyVyroby.Name = "rpgVykonyVyroby"
        Me.rpgVykonyVyroby.Text = "Zdrojové údaje"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPracoviska)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPracoviskaPlan)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Pracoviská"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btmVykonyPoOperaciach)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVykonyVyroby)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVykMesacne)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVykMesKum)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVykMesTlac)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Výkony výroby"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Zariadenia"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btZariadenia)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Zariadenia"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgObj, Me.rpgTrzby, Me.RibbonPageGroup7})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Financie"
        '
        'rpgObj
        '
        Me.rpgObj.ItemLinks.Add(Me.btmObjednavkyZdroj)
        Me.rpgObj.ItemLinks.Add(Me.BarSubItem3)
        Me.rpgObj.ItemLinks.Add(Me.BarSubItem4)
        Me.rpgObj.Name = "rpgObj"
        Me.rpgObj.Text = "Objednávky"
        '
        'rpgTrzby
        '
        Me.rpgTrzby.ItemLinks.Add(Me.BarButtonItem25)
        Me.rpgTrzby.ItemLinks.Add(Me.BarSubItem1)
        Me.rpgTrzby.ItemLinks.Add(Me.BarSubItem2)
        Me.rpgTrzby.Name = "rpgTrzby"
        Me.rpgTrzby.Text = "Tržby"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnUctDenZdroj)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPlanPridHodn)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPridanaHodnota)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Účtovný denník"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "Nastavenia"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnUzivatelia, True)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnImport)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnNastavenia)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnOPrograme)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Dátové zostavy"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btmDatovaZostavaZvaracka)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Dátové zostavy zváračky"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.eZalozkyHore)
        Me.RibbonStatusBar.ItemLinks.Add(Me.eCopyCell)
        Me.RibbonStatusBar.ItemLinks.Add(Me.eTema)
        Me.RibbonStatusBar.ItemLinks.Add(Me.eUser)
        Me.RibbonStatusBar.ItemLinks.Add(Me.btnZmenaHesla)
        Me.RibbonStatusBar.ItemLinks.Add(Me.eProgress)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 807)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1378, 31)
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        Me.XtraTabbedMdiManager1.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.FloatOnDrag = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.FloatPageDragMode = DevExpress.XtraTabbedMdi.FloatPageDragMode.Preview
        Me.XtraTabbedMdiManager1.HeaderButtons = CType((((DevExpress.XtraTab.TabButtons.Prev Or DevExpress.XtraTab.TabButtons.[Next]) _
                        Or DevExpress.XtraTab.TabButtons.Close) _
                        Or DevExpress.XtraTab.TabButtons.[Default]), DevExpress.XtraTab.TabButtons)
        Me.XtraTabbedMdiManager1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.XtraTabbedMdiManager1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabbedMdiManager1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabbedMdiManager1.MdiParent = Me
        Me.XtraTabbedMdiManager1.PinPageButtonShowMode = DevExpress.XtraTab.PinPageButtonShowMode.InActiveTabPageHeader
        Me.XtraTabbedMdiManager1.ShowFloatingDropHint = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.UseDocumentSelector = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.UseFormIconAsPageImage = DevExpress.Utils.DefaultBoolean.[False]
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "Téma"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 33
        Me.BarEditItem1.Name = "BarEditItem1"
        ToolTipItem38.Text = "Zmení vzhľadovú tému programu."
        SuperToolTip1.Items.Add(ToolTipItem38)
        Me.BarEditItem1.SuperTip = SuperToolTip1
        Me.BarEditItem1.Width = 150
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem2.Caption = "Téma"
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 33
        Me.BarEditItem2.Name = "BarEditItem2"
        ToolTipItem39.Text = "Zmení vzhľadovú tému programu."
        SuperToolTip9.Items.Add(ToolTipItem39)
        Me.BarEditItem2.SuperTip = SuperToolTip9
        Me.BarEditItem2.Width = 150
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'F_Main
        '
        Me.AllowMdiBar = True
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1378, 838)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "F_Main"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "ObdeBex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eRTema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rbVyroba As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgVykonyVyroby As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents bntOdpisOper As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents eTema As DevExpress.XtraBars.BarEditItem
    Friend WithEvents eRTema As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents eCopyCell As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents eUser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents btnFirmyVyber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFirmyOsoby As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFirmyKontakty As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUzivatelia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNomenklatury As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents eProgress As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents rpgObj As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNastavenia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVysleFaVsetky As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOperacie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObjednavkyZdroj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObjPoObd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgTrzby As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTrzbyPoDruhoch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOPrograme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnZmenaHesla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnObjPorRokov As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTrzbyPorPoRokoch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPracoviska As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPracoviskaPlan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVykonyVyroby As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVykMesacne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVykMesKum As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUctDenZdroj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVykMesTlac As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPridanaHodnota As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPlanPridHodn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents eZalozkyHore As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmZoznamFiriem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOsoby As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKontakty As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btmSubory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ObjDVyhodnotenie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmObjDVyhTabulka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btmDatovaZostavaZvaracka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btmVykonyPoOperaciach As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btZariadenia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
