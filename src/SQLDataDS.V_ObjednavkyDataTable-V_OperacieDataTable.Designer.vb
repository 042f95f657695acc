Option Strict Off
Option Explicit On

Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ObjednavkyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ObjednavkyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ObjednavkyRow(ByVal CisloZak As String, ByVal Cislo As String, ByVal SText As String, ByVal Datum As Date, ByVal DatOd As Date, ByVal DatDo As Date, ByVal DatDod As Date, ByVal RefAD As Long, ByVal Firma As String, ByVal Pdoklad As String, ByVal Pozn As String, ByVal Pozn2 As String, ByVal Kc0 As Decimal, ByVal Kc1 As Decimal, ByVal KcDPH1 As Decimal, ByVal Kc2 As Decimal, ByVal KcDPH2 As Decimal, ByVal Kc3 As Decimal, ByVal KcDPH3 As Decimal, ByVal Vyrizeno As Boolean, ByVal BDodano As Boolean, ByVal DatSave As Date, ByVal DatStorn As Date, ByVal RelTPObj As Integer, ByVal TypObj As String, ByVal DruhObj As Integer, ByVal DruhPopis As String, ByVal DruhObjDPopis As String, ByVal SpoluSDph As Decimal, ByVal SpoluDph As Decimal, ByVal SpoluBezDPH As Decimal, ByVal DatumRokMes As String, ByVal DatumRok As Integer, ByVal DatumRokTyzd As String, ByVal DatumRokQ As String, ByVal Mesiac As String, ByVal Rok As Integer, ByVal Pocet As Integer, ByVal SpolSkratka As String, ByVal SpolCelyNazov As String, ByVal Spol As Integer, ByVal ZakazkaOdkial As Integer, ByVal ZakOdkial As String, ByVal VPrMJ As Decimal, ByVal VPrHMZ As Decimal, ByVal ID As Long, ByVal KodObj As Long, ByVal RokPohoda As Integer, ByVal CisloZakTPV As String, ByVal OjbDAga As String, ByVal ObjVnaAGA As String) As V_ObjednavkyRow
            Dim rowV_ObjednavkyRow As V_ObjednavkyRow = CType(Me.NewRow,V_ObjednavkyRow)
            Dim columnValuesArray() As Object = New Object() {CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, Pdoklad, Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, DatStorn, RelTPObj, TypObj, DruhObj, DruhPopis, DruhObjDPopis, SpoluSDph, SpoluDph, SpoluBezDPH, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Mesiac, Rok, Pocet, SpolSkratka, SpolCelyNazov, Spol, ZakazkaOdkial, ZakOdkial, VPrMJ, VPrHMZ, ID, KodObj, RokPohoda, CisloZakTPV, OjbDAga, ObjVnaAGA}
            rowV_ObjednavkyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ObjednavkyRow)
            Return rowV_ObjednavkyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKodObj(ByVal KodObj As Long) As V_ObjednavkyRow
            Return CType(Me.Rows.Find(New Object() {KodObj}),V_ObjednavkyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ObjednavkyDataTable = CType(MyBase.Clone,V_ObjednavkyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ObjednavkyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCisloZak = MyBase.Columns("CisloZak")
            Me.columnCislo = MyBase.Columns("Cislo")
            Me.columnSText = MyBase.Columns("SText")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatOd = MyBase.Columns("DatOd")
            Me.columnDatDo = MyBase.Columns("DatDo")
            Me.columnDatDod = MyBase.Columns("DatDod")
            Me.columnRefAD = MyBase.Columns("RefAD")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnPdoklad = MyBase.Columns("Pdoklad")
            Me.columnPozn = MyBase.Columns("Pozn")
            Me.columnPozn2 = MyBase.Columns("Pozn2")
            Me.columnKc0 = MyBase.Columns("Kc0")
            Me.columnKc1 = MyBase.Columns("Kc1")
            Me.columnKcDPH1 = MyBase.Columns("KcDPH1")
            Me.columnKc2 = MyBase.Columns("Kc2")
            Me.columnKcDPH2 = MyBase.Columns("KcDPH2")
            Me.columnKc3 = MyBase.Columns("Kc3")
            Me.columnKcDPH3 = MyBase.Columns("KcDPH3")
            Me.columnVyrizeno = MyBase.Columns("Vyrizeno")
            Me.columnBDodano = MyBase.Columns("BDodano")
            Me.columnDatSave = MyBase.Columns("DatSave")
            Me.columnDatStorn = MyBase.Columns("DatStorn")
            Me.columnRelTPObj = MyBase.Columns("RelTPObj")
            Me.columnTypObj = MyBase.Columns("TypObj")
            Me.columnDruhObj = MyBase.Columns("DruhObj")
            Me.columnDruhPopis = MyBase.Columns("DruhPopis")
            Me.columnDruhObjDPopis = MyBase.Columns("DruhObjDPopis")
            Me.columnSpoluSDph = MyBase.Columns("SpoluSDph")
            Me.columnSpoluDph = MyBase.Columns("SpoluDph")
            Me.columnSpoluBezDPH = MyBase.Columns("SpoluBezDPH")
            Me.columnDatumRokMes = MyBase.Columns("DatumRokMes")
            Me.columnDatumRok = MyBase.Columns("DatumRok")
            Me.columnDatumRokTyzd = MyBase.Columns("DatumRokTyzd")
            Me.columnDatumRokQ = MyBase.Columns("DatumRokQ")
            Me.columnMesiac = MyBase.Columns("Mesiac")
            Me.columnRok = MyBase.Columns("Rok")
            Me.columnPocet = MyBase.Columns("Pocet")
            Me.columnSpolSkratka = MyBase.Columns("SpolSkratka")
            Me.columnSpolCelyNazov = MyBase.Columns("SpolCelyNazov")
            Me.columnSpol = MyBase.Columns("Spol")
            Me.columnZakazkaOdkial = MyBase.Columns("ZakazkaOdkial")
            Me.columnZakOdkial = MyBase.Columns("ZakOdkial")
            Me.columnVPrMJ = MyBase.Columns("VPrMJ")
            Me.columnVPrHMZ = MyBase.Columns("VPrHMZ")
            Me.columnID = MyBase.Columns("ID")
            Me.columnKodObj = MyBase.Columns("KodObj")
            Me.columnRokPohoda = MyBase.Columns("RokPohoda")
            Me.columnCisloZakTPV = MyBase.Columns("CisloZakTPV")
            Me.columnOjbDAga = MyBase.Columns("OjbDAga")
            Me.columnObjVnaAGA = MyBase.Columns("ObjVnaAGA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCisloZak = New Global.System.Data.DataColumn("CisloZak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZak)
            Me.columnCislo = New Global.System.Data.DataColumn("Cislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCislo)
            Me.columnSText = New Global.System.Data.DataColumn("SText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSText)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatOd = New Global.System.Data.DataColumn("DatOd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOd)
            Me.columnDatDo = New Global.System.Data.DataColumn("DatDo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDo)
            Me.columnDatDod = New Global.System.Data.DataColumn("DatDod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDod)
            Me.columnRefAD = New Global.System.Data.DataColumn("RefAD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefAD)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnPdoklad = New Global.System.Data.DataColumn("Pdoklad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdoklad)
            Me.columnPozn = New Global.System.Data.DataColumn("Pozn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn)
            Me.columnPozn2 = New Global.System.Data.DataColumn("Pozn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozn2)
            Me.columnKc0 = New Global.System.Data.DataColumn("Kc0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc0)
            Me.columnKc1 = New Global.System.Data.DataColumn("Kc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc1)
            Me.columnKcDPH1 = New Global.System.Data.DataColumn("KcDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH1)
            Me.columnKc2 = New Global.System.Data.DataColumn("Kc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc2)
            Me.columnKcDPH2 = New Global.System.Data.DataColumn("KcDPH2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH2)
            Me.columnKc3 = New Global.System.Data.DataColumn("Kc3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKc3)
            Me.columnKcDPH3 = New Global.System.Data.DataColumn("KcDPH3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcDPH3)
            Me.columnVyrizeno = New Global.System.Data.DataColumn("Vyrizeno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVyrizeno)
            Me.columnBDodano = New Global.System.Data.DataColumn("BDodano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDodano)
            Me.columnDatSave = New Global.System.Data.DataColumn("DatSave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSave)
            Me.columnDatStorn = New Global.System.Data.DataColumn("DatStorn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatStorn)
            Me.columnRelTPObj = New Global.System.Data.DataColumn("RelTPObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelTPObj)
            Me.columnTypObj = New Global.System.Data.DataColumn("TypObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypObj)
            Me.columnDruhObj = New Global.System.Data.DataColumn("DruhObj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObj)
            Me.columnDruhPopis = New Global.System.Data.DataColumn("DruhPopis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhPopis)
            Me.columnDruhObjDPopis = New Global.System.Data.DataColumn("DruhObjDPopis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhObjDPopis)
            Me.columnSpoluSDph = New Global.System.Data.DataColumn("SpoluSDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluSDph)
            Me.columnSpoluDph = New Global.System.Data.DataColumn("SpoluDph", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluDph)
            Me.columnSpoluBezDPH = New Global.System.Data.DataColumn("SpoluBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpoluBezDPH)
            Me.columnDatumRokMes = New Global.System.Data.DataColumn("DatumRokMes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokMes)
            Me.columnDatumRok = New Global.System.Data.DataColumn("DatumRok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRok)
            Me.columnDatumRokTyzd = New Global.System.Data.DataColumn("DatumRokTyzd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokTyzd)
            Me.columnDatumRokQ = New Global.System.Data.DataColumn("DatumRokQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumRokQ)
            Me.columnMesiac = New Global.System.Data.DataColumn("Mesiac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiac)
            Me.columnRok = New Global.System.Data.DataColumn("Rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRok)
            Me.columnPocet = New Global.System.Data.DataColumn("Pocet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocet)
            Me.columnSpolSkratka = New Global.System.Data.DataColumn("SpolSkratka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolSkratka)
            Me.columnSpolCelyNazov = New Global.System.Data.DataColumn("SpolCelyNazov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpolCelyNazov)
            Me.columnSpol = New Global.System.Data.DataColumn("Spol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpol)
            Me.columnZakazkaOdkial = New Global.System.Data.DataColumn("ZakazkaOdkial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZakazkaOdkial)
            Me.columnZakOdkial = New Global.System.Data.DataColumn("ZakOdkial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZakOdkial)
            Me.columnVPrMJ = New Global.System.Data.DataColumn("VPrMJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrMJ)
            Me.columnVPrHMZ = New Global.System.Data.DataColumn("VPrHMZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPrHMZ)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKodObj = New Global.System.Data.DataColumn("KodObj", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodObj)
            Me.columnRokPohoda = New Global.System.Data.DataColumn("RokPohoda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRokPohoda)
            Me.columnCisloZakTPV = New Global.System.Data.DataColumn("CisloZakTPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloZakTPV)
            Me.columnOjbDAga = New Global.System.Data.DataColumn("OjbDAga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOjbDAga)
            Me.columnObjVnaAGA = New Global.System.Data.DataColumn("ObjVnaAGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjVnaAGA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKodObj}, true))
            Me.columnCisloZak.MaxLength = 50
            Me.columnCislo.MaxLength = 50
            Me.columnSText.MaxLength = 250
            Me.columnFirma.MaxLength = 255
            Me.columnPdoklad.MaxLength = 50
            Me.columnPozn.MaxLength = 2147483647
            Me.columnPozn2.MaxLength = 2147483647
            Me.columnTypObj.MaxLength = 50
            Me.columnDruhPopis.MaxLength = 50
            Me.columnDruhObjDPopis.MaxLength = 50
            Me.columnDatumRokMes.ReadOnly = true
            Me.columnDatumRokMes.MaxLength = 7
            Me.columnDatumRok.ReadOnly = true
            Me.columnDatumRokTyzd.ReadOnly = true
            Me.columnDatumRokTyzd.MaxLength = 8
            Me.columnDatumRokQ.ReadOnly = true
            Me.columnDatumRokQ.MaxLength = 7
            Me.columnMesiac.ReadOnly = true
            Me.columnMesiac.MaxLength = 6
            Me.columnRok.ReadOnly = true
            Me.columnPocet.ReadOnly = true
            Me.columnSpolSkratka.MaxLength = 50
            Me.columnSpolCelyNazov.MaxLength = 100
            Me.columnZakOdkial.MaxLength = 50
            Me.columnKodObj.AllowDBNull = false
            Me.columnKodObj.Unique = true
            Me.columnCisloZakTPV.MaxLength = 10
            Me.columnOjbDAga.MaxLength = 50
            Me.columnObjVnaAGA.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ObjednavkyRow() As V_ObjednavkyRow
            Return CType(Me.NewRow,V_ObjednavkyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ObjednavkyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ObjednavkyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ObjednavkyRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ObjednavkyRowChanged(Me, New V_ObjednavkyRowChangeEvent(CType(e.Row,V_ObjednavkyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ObjednavkyRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ObjednavkyRowChanging(Me, New V_ObjednavkyRowChangeEvent(CType(e.Row,V_ObjednavkyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ObjednavkyRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ObjednavkyRowDeleted(Me, New V_ObjednavkyRowChangeEvent(CType(e.Row,V_ObjednavkyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ObjednavkyRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ObjednavkyRowDeleting(Me, New V_ObjednavkyRowChangeEvent(CType(e.Row,V_ObjednavkyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ObjednavkyRow(ByVal row As V_ObjednavkyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SQLDataDS = New SQLDataDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_ObjednavkyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_OperacieDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_OperacieRow)
        
        Private columnKodOper As Global.System.Data.DataColumn
        
        Private columnPrimary_id As Global.System.Data.DataColumn
        
        Private columnPrikaz As Global.System.Data.DataColumn
        
        Private columnip As Global.System.Data.DataColumn
        
        Private columnCo As Global.System.Data.DataColumn
        
        Private columnDop As Global.System.Data.DataColumn
        
        Private columnStr As Global.System.Data.DataColumn
        
        Private columnTym As Global.System.Data.DataColumn
        
        Private columnTt As Global.System.Data.DataColumn
        
        Private columnCasN As Global.System.Data.DataColumn
        
        Private columnMzdyN As Global.System.Data.DataColumn
        
        Private columnCasS As Global.System.Data.DataColumn
        
        Private columnMzdyS As Global.System.Data.DataColumn
        
        Private columnNaz As Global.System.Data.DataColumn
        
        Private columnUkon As Global.System.Data.DataColumn
        
        Private columnPozn As Global.System.Data.DataColumn
        
        Private columnKh As Global.System.Data.DataColumn
        
        Private columnTac As Global.System.Data.DataColumn
        
        Private columnTbc As Global.System.Data.DataColumn
        
        Private columnMac As Global.System.Data.DataColumn
        
        Private columnMbc As Global.System.Data.DataColumn
        
        Private columnTp As Global.System.Data.DataColumn
        
        Private columnPr As Global.System.Data.DataColumn
        
        Private columnNazovPracoviska As Global.System.Data.DataColumn
        
        Private columnPostupKs As Global.System.Data.DataColumn
        
        Private columnPostupNaz As Global.System.Data.DataColumn
        
        Private columnPostupCv As Global.System.Data.DataColumn
        
        Private columnPostupCasN As Global.System.Data.DataColumn
        
        Private columnPostupCasS As Global.System.Data.DataColumn
        
        Private columnPostupRoz As Global.System.Data.DataColumn
        
        Private columnPostupHot As Global.System.Data.DataColumn
        
        Private columnPostupKsh As Global.System.Data.DataColumn
        
        Private columnPrikazUcet As Global.System.Data.DataColumn
        
        Private columnPrikazTermin As Global.System.Data.DataColumn
        
        Private columnPrikazDatV As Global.System.Data.DataColumn
        
        Private columnPrikazDatK As Global.System.Data.DataColumn
        
        Private columnPrikazSchv As Global.System.Data.DataColumn
        
        Private columnPrikazHod As Global.System.Data.DataColumn
        
        Private columnPrikazHods As Global.System.Data.DataColumn
        
        Private columnPrikazRoz As Global.System.Data.DataColumn
        
        Private columnPrikazPop As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Operacie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieRowChanging As V_OperacieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieRowChanged As V_OperacieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieRowDeleting As V_OperacieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_OperacieRowDeleted As V_OperacieRowChangeEventHandler
        
    End Class
    
End Class
