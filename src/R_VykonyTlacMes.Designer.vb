<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class R_VykonyTlacMes
  Inherits DevExpress.XtraReports.UI.XtraReport

  'XtraReport overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the XtraReport designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the XtraReport designer
  'It can be modified using the XtraReport designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand
    Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
    Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
    Me.rMesiac = New DevExpress.XtraReports.UI.XRTableCell
    Me.rPlanHod = New DevExpress.XtraReports.UI.XRTableCell
    Me.rSkutHod = New DevExpress.XtraReports.UI.XRTableCell
    Me.rKritHod = New DevExpress.XtraReports.UI.XRTableCell
    Me.rPlanVyk = New DevExpress.XtraReports.UI.XRTableCell
    Me.rSkutVyk = New DevExpress.XtraReports.UI.XRTableCell
    Me.rKritVyk = New DevExpress.XtraReports.UI.XRTableCell
    Me.rPercVyk = New DevExpress.XtraReports.UI.XRTableCell
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
    Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
    Me.SqlDataDS = New ObdeBex.SQLDataDS
    Me.Rok = New DevExpress.XtraReports.Parameters.Parameter
    Me.Mesiac = New DevExpress.XtraReports.Parameters.Parameter
    Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
    Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
    Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
    Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SqlDataDS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
    Me.Detail.Dpi = 254.0!
    Me.Detail.HeightF = 47.625!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrTable1
    '
    Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable1.Dpi = 254.0!
    Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrTable1.Name = "XrTable1"
    Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 15, 0, 0, 254.0!)
    Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
    Me.XrTable1.SizeF = New System.Drawing.SizeF(1355.053!, 47.625!)
    Me.XrTable1.StylePriority.UseBorders = False
    Me.XrTable1.StylePriority.UseFont = False
    Me.XrTable1.StylePriority.UsePadding = False
    Me.XrTable1.StylePriority.UseTextAlignment = False
    Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrTableRow1
    '
    Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.rMesiac, Me.rPlanHod, Me.rSkutHod, Me.rKritHod, Me.rPlanVyk, Me.rSkutVyk, Me.rKritVyk, Me.rPercVyk})
    Me.XrTableRow1.Dpi = 254.0!
    Me.XrTableRow1.Name = "XrTableRow1"
    Me.XrTableRow1.Weight = 1.0R
    '
    'rMesiac
    '
    Me.rMesiac.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.Mesiac")})
    Me.rMesiac.Dpi = 254.0!
    Me.rMesiac.Name = "rMesiac"
    Me.rMesiac.StylePriority.UseTextAlignment = False
    Me.rMesiac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.rMesiac.Weight = 0.32287572380793758R
    '
    'rPlanHod
    '
    Me.rPlanHod.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.PlanHod", "{0:#.00}")})
    Me.rPlanHod.Dpi = 254.0!
    Me.rPlanHod.Name = "rPlanHod"
    Me.rPlanHod.Weight = 0.36604596050721455R
    '
    'rSkutHod
    '
    Me.rSkutHod.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.SkutHod", "{0:#.00}")})
    Me.rSkutHod.Dpi = 254.0!
    Me.rSkutHod.Name = "rSkutHod"
    Me.rSkutHod.Weight = 0.38433829153326393R
    '
    'rKritHod
    '
    Me.rKritHod.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.KritHod", "{0:#.00}")})
    Me.rKritHod.Dpi = 254.0!
    Me.rKritHod.Name = "rKritHod"
    Me.rKritHod.Weight = 0.3782411927599416R
    '
    'rPlanVyk
    '
    Me.rPlanVyk.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.PlanVyk", "{0:#.00}")})
    Me.rPlanVyk.Dpi = 254.0!
    Me.rPlanVyk.Name = "rPlanVyk"
    Me.rPlanVyk.Weight = 0.43311899907649409R
    '
    'rSkutVyk
    '
    Me.rSkutVyk.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.SkutVyk", "{0:#.00}")})
    Me.rSkutVyk.Dpi = 254.0!
    Me.rSkutVyk.Name = "rSkutVyk"
    Me.rSkutVyk.Weight = 0.44531360969261141R
    '
    'rKritVyk
    '
    Me.rKritVyk.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.KritVyk", "{0:#.00}")})
    Me.rKritVyk.Dpi = 254.0!
    Me.rKritVyk.Name = "rKritVyk"
    Me.rKritVyk.Weight = 0.45141195572617991R
    '
    'rPercVyk
    '
    Me.rPercVyk.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "V_VykVyrMes_DoplT.PercVyk")})
    Me.rPercVyk.Dpi = 254.0!
    Me.rPercVyk.Name = "rPercVyk"
    Me.rPercVyk.Weight = 0.3414957229617392R
    '
    'TopMargin
    '
    Me.TopMargin.Dpi = 254.0!
    Me.TopMargin.HeightF = 0.0!
    Me.TopMargin.Name = "TopMargin"
    Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'BottomMargin
    '
    Me.BottomMargin.Dpi = 254.0!
    Me.BottomMargin.HeightF = 0.0!
    Me.BottomMargin.Name = "BottomMargin"
    Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'ReportHeader
    '
    Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrLabel1})
    Me.ReportHeader.Dpi = 254.0!
    Me.ReportHeader.HeightF = 227.5417!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'XrLabel1
    '
    Me.XrLabel1.Dpi = 254.0!
    Me.XrLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.00001!)
    Me.XrLabel1.Name = "XrLabel1"
    Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel1.SizeF = New System.Drawing.SizeF(1352.407!, 66.14584!)
    Me.XrLabel1.StylePriority.UseFont = False
    Me.XrLabel1.Text = """Výkony výroby mesačné , rok: "" & vpRok.EditValue & "" , mesiac: "" & v" & _
        "pMesiac.EditValue"
    '
    'SqlDataDS
    '
    Me.SqlDataDS.DataSetName = "SQLDataDS"
    Me.SqlDataDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Rok
    '
    Me.Rok.Description = "Parameter1"
    Me.Rok.Name = "Rok"
    Me.Rok.Type = GetType(Short)
    Me.Rok.ValueInfo = "0"
    Me.Rok.Visible = False
    '
    'Mesiac
    '
    Me.Mesiac.Description = "Parameter1"
    Me.Mesiac.Name = "Mesiac"
    Me.Mesiac.Type = GetType(Short)
    Me.Mesiac.ValueInfo = "0"
    Me.Mesiac.Visible = False
    '
    'XrTable2
    '
    Me.XrTable2.BackColor = System.Drawing.Color.Gainsboro
    Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable2.Dpi = 254.0!
    Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 111.125!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(1352.407!, 116.4167!)
    Me.XrTable2.StylePriority.UseBackColor = False
    Me.XrTable2.StylePriority.UseBorders = False
    Me.XrTable2.StylePriority.UseFont = False
    Me.XrTable2.StylePriority.UseTextAlignment = False
    Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell1})
    Me.XrTableRow2.Dpi = 254.0!
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.Weight = 1.0R
    '
    'XrTableCell2
    '
    Me.XrTableCell2.Dpi = 254.0!
    Me.XrTableCell2.Name = "XrTableCell2"
    Me.XrTableCell2.Text = "Mesiac"
    Me.XrTableCell2.Weight = 0.31661553577208723R
    '
    'XrTableCell3
    '
    Me.XrTableCell3.Dpi = 254.0!
    Me.XrTableCell3.Name = "XrTableCell3"
    Me.XrTableCell3.Text = "Plán. hod. [hod]"
    Me.XrTableCell3.Weight = 0.35894872525287336R
    '
    'XrTableCell4
    '
    Me.XrTableCell4.Dpi = 254.0!
    Me.XrTableCell4.Name = "XrTableCell4"
    Me.XrTableCell4.Text = "Skut. hod. [hod]"
    Me.XrTableCell4.Weight = 0.37688650248563255R
    '
    'XrTableCell5
    '
    Me.XrTableCell5.Dpi = 254.0!
    Me.XrTableCell5.Name = "XrTableCell5"
    Me.XrTableCell5.Text = "Krit. hod. [hod]"
    Me.XrTableCell5.Weight = 0.3709073724300619R
    '
    'XrTableCell6
    '
    Me.XrTableCell6.Dpi = 254.0!
    Me.XrTableCell6.Name = "XrTableCell6"
    Me.XrTableCell6.Text = "Plán výkon [EUR]"
    Me.XrTableCell6.Weight = 0.42472132403060736R
    '
    'XrTableCell7
    '
    Me.XrTableCell7.Dpi = 254.0!
    Me.XrTableCell7.Name = "XrTableCell7"
    Me.XrTableCell7.Text = "Skut. výkon [EUR]"
    Me.XrTableCell7.Weight = 0.43667980144378143R
    '
    'XrTableCell8
    '
    Me.XrTableCell8.Dpi = 254.0!
    Me.XrTableCell8.Name = "XrTableCell8"
    Me.XrTableCell8.Text = "Krit. výkon. [EUR]"
    Me.XrTableCell8.Weight = 0.4426596327868966R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Dpi = 254.0!
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.Text = "Skut. / Plán [%]"
    Me.XrTableCell1.Weight = 0.32889504264938063R
    '
    'R_VykonyTlacMes
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
    Me.DataMember = "T_CasAktualizacie"
    Me.DataSource = Me.SqlDataDS
    Me.Dpi = 254.0!
    Me.Margins = New System.Drawing.Printing.Margins(0, 37, 0, 0)
    Me.PageHeight = 2794
    Me.PageWidth = 2159
    Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Rok, Me.Mesiac})
    Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Version = "13.2"
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SqlDataDS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
  Friend WithEvents SqlDataDS As ObdeBex.SQLDataDS
  Friend WithEvents Rok As DevExpress.XtraReports.Parameters.Parameter
  Friend WithEvents Mesiac As DevExpress.XtraReports.Parameters.Parameter
  Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents rMesiac As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rPlanHod As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rSkutHod As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rKritHod As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rPlanVyk As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rSkutVyk As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rKritVyk As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents rPercVyk As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
End Class
